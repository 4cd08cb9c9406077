Imports System.Data.SqlClient
Public Class FrmViHS16
    ''' <summary>
    ''' Id of the row last shown in the detail boxes. Saving the corrective action writes to the row
    ''' with this Id.
    ''' </summary>
    Dim id As Integer
    ''' <summary>
    ''' Count of failed rows whose corrective action is blank. Set by Satisfactorio and used by
    ''' NuevoControl.
    ''' </summary>
    Dim fv1 As Integer
    Dim SatisfactorioValue As Boolean
    Private Sub FrmViHS16_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        DataGridView1.RowTemplate.Height = 80

        CodigoU = FrmAPPCC.DgConsulta.CurrentRow.Cells(8).Value

        Me.HS16TableAdapter.Fill(Me.APPCCDataSet.HS16)

        Me.ControlTableAdapter.Fill(Me.APPCCDataSet.Control)


        BindingSource1.Filter = "Codigo ='" + CodigoU + "'"
        ' The 16th character of the code (Mid is 1-based) picks the section title. For example,
        ' "3" gives the maintenance title. Any other character leaves the designer text in Label1.
        If Mid(CodigoU, 16, 1) = "1" Then
            Label1.Text = "VIAS DE ACCESO, ZONA DE DESPERDICIOS Y ALREDEDORES"
        End If

        If Mid(CodigoU, 16, 1) = "2" Then
            Label1.Text = "SERVICIOS HIGIÉNICOS Y VESTIDORES"
        End If

        If Mid(CodigoU, 16, 1) = "3" Then
            Label1.Text = "MANTENIMIENTO DE LAS INSTALACIONES"
        End If

        If Mid(CodigoU, 16, 1) = "4" Then
            Label1.Text = "ABASTECIMIENTO DE AGUA Y MATERIALES DE LIMPIEZA / PRODUCTOS QUÍMICOS"
        End If

        If Mid(CodigoU, 16, 1) = "5" Then
            Label1.Text = "ALMACENES"
        End If

        If Mid(CodigoU, 16, 1) = "6" Then
            Label1.Text = "PERSONAL"
        End If

        If Mid(CodigoU, 16, 1) = "7" Then
            Label1.Text = "ZONA PROCESAMIENTO: MEZCLADO Y SOBADOY DIVISORA"
        End If
        If Mid(CodigoU, 16, 1) = "8" Then
            Label1.Text = "ZONA DE PROCESAMIENTO: FERMENTO, HORNEADO, Y ENFRIADO"
        End If
        If Mid(CodigoU, 16, 1) = "9" Then
            Label1.Text = "ZONA DE PROCESAMIENTO: SELECCIÓN EMPACADO Y EMBALADO"
        End If

        DataGridView1.DefaultCellStyle.BackColor() = Color.White
        DataGridView1.AlternatingRowsDefaultCellStyle.BackColor = Color.AliceBlue

        ' This must run after the filter so the count covers only this control's rows. The lines
        ' below require at least one row to be left after filtering.
        Satisfactorio()
        TxP.Text = DataGridView1.CurrentRow.Cells(1).Value
        TxMeCo.Text = DataGridView1.CurrentRow.Cells(4).Value.ToString


        ' Cells(2) is Satisfactorio, so False marks a failed item.
        If (DataGridView1.CurrentRow.Cells(2).Value = False) Then
            Txr.Text = "No cumple. " + DataGridView1.CurrentRow.Cells(3).Value.ToString
            id = CInt(DataGridView1.CurrentRow.Cells(0).Value)
        Else
            Txr.Text = "Sí cumple. " + DataGridView1.CurrentRow.Cells(3).Value.ToString
            id = CInt(DataGridView1.CurrentRow.Cells(0).Value)
        End If

    End Sub

    Private Sub BtnCancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCancelar.Click
        ' The button caption doubles as mode state, so changing the Text in the designer breaks
        ' this comparison.
        If BtnCancelar.Text = "&Cerrar" Then
            FrmAPPCC.Enabled = True
            FrmAPPCC.Focus()
            Me.Close()
        Else
            TxMeCo.ReadOnly = True
            DataGridView1.Enabled = True
            BtnCancelar.Text = "&Cerrar"
            TxMeCo.Text = DataGridView1.CurrentRow.Cells(4).Value.ToString
            BtnVisar.Text = "&Visar o Modificar visado"
        End If
    End Sub
    Private Sub DataGridView1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGridView1.Click
        TxP.Text = DataGridView1.CurrentRow.Cells(1).Value
        TxMeCo.Text = DataGridView1.CurrentRow.Cells(4).Value.ToString

        If (DataGridView1.CurrentRow.Cells(2).Value = False) Then
            Txr.Text = "No cumple. " + DataGridView1.CurrentRow.Cells(3).Value.ToString
            id = CInt(DataGridView1.CurrentRow.Cells(0).Value)
        Else
            Txr.Text = "Sí cumple. " + DataGridView1.CurrentRow.Cells(3).Value.ToString
            id = CInt(DataGridView1.CurrentRow.Cells(0).Value)
        End If
    End Sub
    ''' <summary>
    ''' KeyDown and KeyPress still see the old row during arrow navigation. KeyUp is the one that
    ''' picks up the new current row.
    ''' </summary>
    Private Sub DataGridView1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView1.KeyDown
        TxP.Text = DataGridView1.CurrentRow.Cells(1).Value
        TxMeCo.Text = DataGridView1.CurrentRow.Cells(4).Value.ToString

        If (DataGridView1.CurrentRow.Cells(2).Value = False) Then
            Txr.Text = "No cumple. " + DataGridView1.CurrentRow.Cells(3).Value.ToString
            id = CInt(DataGridView1.CurrentRow.Cells(0).Value)
        Else
            Txr.Text = "Sí cumple. " + DataGridView1.CurrentRow.Cells(3).Value.ToString
            id = CInt(DataGridView1.CurrentRow.Cells(0).Value)
        End If
    End Sub
    Private Sub DataGridView1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles DataGridView1.KeyPress
        TxP.Text = DataGridView1.CurrentRow.Cells(1).Value
        TxMeCo.Text = DataGridView1.CurrentRow.Cells(4).Value.ToString

        If (DataGridView1.CurrentRow.Cells(2).Value = False) Then
            Txr.Text = "No cumple. " + DataGridView1.CurrentRow.Cells(3).Value.ToString
            id = CInt(DataGridView1.CurrentRow.Cells(0).Value)
        Else
            Txr.Text = "Sí cumple. " + DataGridView1.CurrentRow.Cells(3).Value.ToString
            id = CInt(DataGridView1.CurrentRow.Cells(0).Value)
        End If
    End Sub
    Private Sub DataGridView1_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView1.KeyUp
        TxP.Text = DataGridView1.CurrentRow.Cells(1).Value
        TxMeCo.Text = DataGridView1.CurrentRow.Cells(4).Value.ToString

        If (DataGridView1.CurrentRow.Cells(2).Value = False) Then
            Txr.Text = "No cumple. " + DataGridView1.CurrentRow.Cells(3).Value.ToString
            id = CInt(DataGridView1.CurrentRow.Cells(0).Value)
        Else
            Txr.Text = "Sí cumple. " + DataGridView1.CurrentRow.Cells(3).Value.ToString
            id = CInt(DataGridView1.CurrentRow.Cells(0).Value)
        End If
    End Sub

    Private Sub BtnVisar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnVisar.Click
        If BtnVisar.Text = "&Visar o Modificar visado" Then
            BtnVisar.Text = "&Guardar cambios"
            BtnCancelar.Text = "&Cancelar"
            ' The grid is locked while editing so that id cannot move to another row before
            ' saving.
            DataGridView1.Enabled = False
            TxMeCo.ReadOnly = False
        Else
            BtnVisar.Text = "&Visar o Modificar visado"
            BtnCancelar.Text = "&Cerrar"
            DataGridView1.Enabled = True
            TxMeCo.ReadOnly = True
            ' Ends the grid's edit of the shown row, which would otherwise keep the measure below
            ' from being saved.
            BindingSource1.EndEdit()
            ' Item(5) is a DataTable column index, not the grid's Cells(4), because the table's
            ' column order differs from the grid's.
            For i As Integer = 0 To APPCCDataSet.HS16.Rows.Count - 1
                If APPCCDataSet.HS16.Rows(i).Item(0) = id Then
                    APPCCDataSet.HS16.Rows(i).Item(5) = Trim(TxMeCo.Text)
                End If
            Next i

            ' Update must come before Fill, because ClearBeforeFill would discard the unsaved
            ' edit. Satisfactorio then recounts from the stored data.
            Me.HS16TableAdapter.Update(APPCCDataSet.HS16)
            Me.HS16TableAdapter.Fill(APPCCDataSet.HS16)
            Satisfactorio()

            ' This relies on fv1 and SatisfactorioValue having just been set by Satisfactorio.
            NuevoControl()

            Me.ControlTableAdapter.Update(APPCCDataSet.Control)
            Me.ControlTableAdapter.Fill(APPCCDataSet.Control)
            ' Refreshes the main form's list so it shows the new Visado and message.
            FrmAPPCC.ConsultaTableAdapter.Fill(FrmAPPCC.AppccDataSet.Consulta)
        End If
    End Sub
    Private Sub NuevoControl()
        ' For example, fv1 = 2 gives "Existen 2 registros insatisfactorios sin visar". Visado is
        ' True only when fv1 is 0.
        For i As Integer = 0 To APPCCDataSet.Control.Rows.Count - 1
            If APPCCDataSet.Control.Rows(i).Item("Codigo") = CodigoU Then
                APPCCDataSet.Control.Rows(i).Item("MedidaCorrectiva") = "Existen " + CStr(fv1) + " registros insatisfactorios sin visar"
                APPCCDataSet.Control.Rows(i).Item("Visado") = SatisfactorioValue
            End If
        Next i
        Me.ControlTableAdapter.Update(APPCCDataSet.Control)
        Me.ControlTableAdapter.Fill(APPCCDataSet.Control)
    End Sub
    ''' <summary>
    ''' Scans only the visible, filtered grid rows. A failed row with a blank or whitespace-only
    ''' measure turns yellow and is counted. A failed row with a measure turns white, which
    ''' overrides the AliceBlue alternate color.
    ''' </summary>
    Private Sub Satisfactorio()
        SatisfactorioValue = True
        fv1 = 0

        'CICLO FOR - RECORRE EL DATAGRID BUSCANDO LOS QUE TENGAN VALOR "FALSE" Y MEDIDA
        For i As Integer = 0 To DataGridView1.Rows.Count - 1
            If DataGridView1.Rows(i).Cells(2).Value = False Then

                If IsDBNull(DataGridView1.Rows(i).Cells(4).Value) = True Then
                    ' Replaces DBNull so that Trim below receives a string.
                    DataGridView1.Rows(i).Cells(4).Value = ""
                End If

                ' Each row is coloured through a style of its own (Mono's rows share their template's).
                DataGridView1.Rows(i).DefaultCellStyle = New DataGridViewCellStyle(DataGridView1.Rows(i).DefaultCellStyle)
                If Trim(DataGridView1.Rows(i).Cells(4).Value).ToString = "" Then
                    DataGridView1.Rows(i).DefaultCellStyle.BackColor = Color.Yellow
                    SatisfactorioValue = False
                    fv1 = fv1 + 1
                Else
                    DataGridView1.Rows(i).DefaultCellStyle.BackColor = Color.White
                End If
            End If
        Next
    End Sub
End Class
