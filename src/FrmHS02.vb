''' <summary>
''' Records one chlorine reading for the current code CodigoU: a sample point taken from Datos rows
''' of type "A", plus a numeric reading that counts as satisfactory from 0.3 to 0.5. Load fills the
''' three tables and, if Control already holds a row for CodigoU, shows the saved HS02 reading in
''' modify mode. The captions of BtnNuevo and BtnCancelar act as the form's state: Nuevo or
''' Modificar Registro opens editing, Guardar saves, and Cancelar or Cerrar leave. The field y
''' records whether a saved record exists (0) or not (1), and satisfactoriovalue carries the verdict
''' into both saved rows.
''' </summary>
Public Class FrmHS02

    ''' <summary>
    ''' y is 0 once a Control row for CodigoU exists or has been saved, and 1 while none does; x
    ''' becomes 1 when Load finds a sample point.
    ''' </summary>
    Dim y As Integer, x As Integer = 0
    Dim satisfactoriovalue As Boolean
    Private Sub FrmHS02_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.DatosTableAdapter.Fill(Me.APPCCDataSet.Datos)
        Me.HS02TableAdapter.Fill(Me.APPCCDataSet.HS02)
        Me.ControlTableAdapter.Fill(Me.APPCCDataSet.Control)
        ' The Validating handler rejects text that does not parse as a number.
        Me.MaskedTextBox1.ValidatingType = GetType(Double)
        LbResponsable.Text = ResponsableLogin
        LbFecha.Text = CStr(Date.Today.Date)
        y = 1
        CodDatos = "A"
        Textbox1.Items.Clear()
        ' If no row matches, a single empty item is added so that Textbox1.Items(0) below still
        ' exists.
        For j = 0 To APPCCDataSet.Datos.Rows.Count - 1
            If APPCCDataSet.Datos.Rows(j).Item("T").ToString = CodDatos Then
                Textbox1.Items.Add(APPCCDataSet.Datos.Rows(j).Item("N").ToString)
                x = 1
            End If
        Next
        If x = 0 Then Textbox1.Items.Add("")
        ' A Control row for CodigoU means a reading was saved before, so the matching HS02 row's
        ' fields 4 and 3 refill the reading and the sample point.
        For i = 0 To APPCCDataSet.Control.Rows.Count - 1
            If APPCCDataSet.Control.Rows(i).Item("Codigo") = CodigoU Then
                y = 0
                BtnNuevo.Text = "&Modificar Registro"
                For j = 0 To APPCCDataSet.HS02.Rows.Count - 1
                    If APPCCDataSet.HS02.Rows(j).Item(1) = CodigoU Then
                        MaskedTextBox1.Text = APPCCDataSet.HS02.Rows(j).Item(4)
                        Textbox1.Text = APPCCDataSet.HS02.Rows(j).Item(3)
                    End If
                Next
            End If
        Next
        If y = 1 Then
            Textbox1.Text = Textbox1.Items.Item(0).ToString

        End If
    End Sub

    Private Sub BtnCancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCancelar.Click
        ' Cerrar re-enables FrmIngInforme and closes; Cancelar leaves editing without saving and
        ' refills Control and HS02 from the database.
        If BtnCancelar.Text = "&Cerrar" Then
            FrmIngInforme.Enabled = True
            FrmIngInforme.Focus()
            Me.Close()
        ElseIf BtnCancelar.Text = "&Cancelar" Then
            BtnCancelar.Text = "&Cerrar"
            Button1.Enabled = False
            If y = 0 Then
                BtnNuevo.Text = "&Modificar Registro"

            Else
                BtnNuevo.Text = "&Nuevo Registro"
            End If
            MaskedTextBox1.Enabled = False
            Textbox1.Enabled = False
            Me.ControlTableAdapter.Fill(Me.APPCCDataSet.Control)
            Me.HS02TableAdapter.Fill(Me.APPCCDataSet.HS02)

        End If
    End Sub

    Private Sub MaskedTextBox1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles MaskedTextBox1.KeyPress
        If Asc(e.KeyChar) = 13 Then
            BtnNuevo.Focus()
        End If
    End Sub

    Private Sub MaskedTextBox1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles MaskedTextBox1.TextChanged
        ' Val reads only "." as the decimal separator, while the mask shows the culture's ("0,4"
        ' under es-ES), so a comma is read as a point. Limits are inclusive: 0.3 and 0.5 are
        ' satisfactory, 0.2 or 0.6 are not.
        If Val(Replace(MaskedTextBox1.Text, ",", ".")) > 0.5 Or Val(Replace(MaskedTextBox1.Text, ",", ".")) < 0.3 Then
            PictureBox1.BackgroundImage = My.Resources.malo
            ' NuevoControl and NuevoRMC store this flag, not the picture.
            satisfactoriovalue = False
        Else
            PictureBox1.BackgroundImage = My.Resources.Bueno
            satisfactoriovalue = True
        End If
    End Sub

    ''' <summary>
    ''' Old Control rows for CodigoU are deleted and committed, earlier "HS - AP - 02" rows are
    ''' marked Pasado and committed, and then a new row is only added; the Update in BtnNuevo_Click
    ''' writes it.
    ''' </summary>
    Private Sub NuevoControl()

        Dim registro As APPCCDataSet1.ControlRow

        ' Delete only marks these loaded rows, so the indices stay stable in the loop. The Update
        ' and Fill then drop the rows, and the next loop needs this because reading a deleted
        ' row's column throws.
        For i = 0 To APPCCDataSet.Control.Rows.Count - 1
            If APPCCDataSet.Control.Rows(i).Item("Codigo") = CodigoU Then
                APPCCDataSet.Control.Rows(i).Delete()
            End If
        Next

        ControlTableAdapter.Update(APPCCDataSet.Control)
        ControlTableAdapter.Fill(APPCCDataSet.Control)

        For i = 0 To APPCCDataSet.Control.Rows.Count - 1
            If APPCCDataSet.Control.Rows(i).Item("Informe").ToString = "HS - AP - 02" Then
                APPCCDataSet.Control.Rows(i).Item("Pasado") = True
            End If
        Next

        ControlTableAdapter.Update(APPCCDataSet.Control)
        ControlTableAdapter.Fill(APPCCDataSet.Control)

        ' The new row gets no Pasado value, so it is the one row this method leaves unmarked.
        registro = APPCCDataSet.Control.NewControlRow()
        registro.Codigo = CodigoU
        registro.Informe = "HS - AP - 02"
        registro.Satisfactorio = satisfactoriovalue
        registro.Fecha = CDate(Date.Today.Date)
        If Me.satisfactoriovalue = False Then registro.Satisfactorio = False
        registro.Responsable = ResponsableLogin
        ' The pending task falls due 15 days after today.
        registro.TareaPendiente = DateAdd("d", 15, Date.Today.Date)
        registro.MedidaCorrectiva = ""

        APPCCDataSet.Control.Rows.Add(registro)

    End Sub

    Private Sub NuevoRMC()

        Dim registro As APPCCDataSet1.HS02Row

        ' A modified reading replaces the one saved before under CodigoU, as NuevoControl does.
        For i = 0 To APPCCDataSet.HS02.Rows.Count - 1
            If APPCCDataSet.HS02.Rows(i).Item("Codigo") = CodigoU Then APPCCDataSet.HS02.Rows(i).Delete()
        Next
        ' Lectura keeps the reading text as typed and Lectura2 is always 0;
        ' HS02TableAdapter.Update in BtnNuevo_Click saves the row.
        registro = APPCCDataSet.HS02.NewHS02Row()
        registro.Codigo = CodigoU
        registro.PtoTM = Textbox1.Text
        registro.LyD = satisfactoriovalue
        registro.Lectura = MaskedTextBox1.Text
        registro.Lectura2 = 0
        APPCCDataSet.HS02.Rows.Add(registro)

    End Sub

    Private Sub MaskedTextBox1_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MaskedTextBox1.Validating
        ' e.Cancel keeps focus here until the text is numeric; IsNumeric follows the current
        ' culture, so "0,4" passes under es-ES.
        If Not IsNumeric(MaskedTextBox1.Text) Then
            MessageBox.Show("La lectura debe ser solo números", "HACCP - LanlaLin", MessageBoxButtons.OK, MessageBoxIcon.Information)
            e.Cancel = True
        End If
    End Sub

    Private Sub BtnNuevo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnNuevo.Click
        If BtnNuevo.Text = "&Nuevo Registro" Then
            MaskedTextBox1.Enabled = True
            Textbox1.Enabled = True
            Button1.Enabled = True
            BtnNuevo.Text = "&Guardar"
            BtnCancelar.Text = "&Cancelar"
            y = 1
            Textbox1.Focus()
            ' TextChanged fires only when the text changes, so the same rule runs here. An empty
            ' box gives Val("") = 0, which is below 0.3 and therefore unsatisfactory.
            If Val(Replace(MaskedTextBox1.Text, ",", ".")) > 0.5 Or Val(Replace(MaskedTextBox1.Text, ",", ".")) < 0.3 Then
                satisfactoriovalue = False
            Else
                satisfactoriovalue = True
            End If
        ElseIf BtnNuevo.Text = "&Guardar" Then
            If satisfactoriovalue = False Then
                MsgBox("El registro se guardara como insatisfactorio", MsgBoxStyle.Exclamation, "HACCP - LanlaLin")
            Else : MsgBox("El registro se guardara como satisfactorio", MsgBoxStyle.Exclamation, "HACCP - LanlaLin")
            End If
            ' The verdict message comes first; without a sample point the method returns and stays
            ' in Guardar mode.
            If Textbox1.Text = "" Then
                MsgBox("Seleccione un punto de muestra", MsgBoxStyle.Information, "HACCP - LanlaLin")
                Exit Sub
            End If
            BtnCancelar.Text = "&Cerrar"
            y = 0
            ' The two helpers stage rows, the Updates write them, the Fills reload the saved
            ' state, and FrmAPPCC's Consulta is refreshed.
            NuevoRMC()
            MaskedTextBox1.Enabled = False
            Button1.Enabled = False
            Textbox1.Enabled = False
            BtnNuevo.Text = "&Modificar Registro"
            NuevoControl()
            Me.HS02TableAdapter.Update(Me.APPCCDataSet.HS02)
            Me.ControlTableAdapter.Update(Me.APPCCDataSet.Control)
            Me.ControlTableAdapter.Fill(Me.APPCCDataSet.Control)
            Me.HS02TableAdapter.Fill(Me.APPCCDataSet.HS02)
            FrmAPPCC.ConsultaTableAdapter.Fill(FrmAPPCC.AppccDataSet.Consulta)
        ElseIf BtnNuevo.Text = "&Modificar Registro" Then
            ' y stays 0 here, so cancelling returns to Modificar Registro.
            y = 0
            MaskedTextBox1.Enabled = True
            Textbox1.Enabled = True
            Button1.Enabled = True
            BtnNuevo.Text = "&Guardar"
            BtnCancelar.Text = "&Cancelar"
            MaskedTextBox1.Focus()
        End If
    End Sub

    Private Sub TextBox1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        If Asc(e.KeyChar) = 13 Then
            MaskedTextBox1.Focus()
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' "A" is the filter Load uses for sample points; disabling this form leaves only FrmDatos
        ' taking input.
        CodDatos = "A"
        Cod = "HS02"
        FrmDatos.Text = "Puntos de muestra para el Control del Cloro"
        FrmDatos.Show()
        Me.Enabled = False
        FrmDatos.Focus()
    End Sub
End Class
