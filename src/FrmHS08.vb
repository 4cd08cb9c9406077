' Shows one Exposicion row at a time in the text boxes, chosen by the index Fila, and lists its
' attendee rows from HS08 through BindingSource2, whose filter follows the current Codigo. The
' captions of BtnNuevoEx, BtnModEx, BtnModAsis and BtnSalir act as the form's mode: each click
' reads its caption to choose between entering an edit mode and saving, deleting or cancelling.
' CodigoA is shared by every step and is the key for filtering, matching, deleting and tagging new
' attendees. Each save or cancel writes through a table adapter, refills the table and jumps to
' the last row.
Imports System.ComponentModel

Public Class FrmHS08

    ''' <summary>
    ''' Key of the session shown or being edited; LlenarTexto, the new-session branch and the modify
    ''' branch set it.
    ''' </summary>
    Dim CodigoA As String
    ''' <summary>
    ''' Index into Exposicion.Rows; it is -1 when the table is empty, and LlenarTexto then leaves
    ''' the boxes as they are.
    ''' </summary>
    Dim Fila As Integer = 0
    ''' <summary>
    ''' 0 makes Nuevafila add a row, 1 makes it overwrite the row whose Codigo equals CodigoA.
    ''' </summary>
    Dim Ay As Integer
    ''' <summary>
    ''' Set only by Verificar and read right after it.
    ''' </summary>
    Dim veri As Boolean
#Region "Capacitación de personal"
    ''' <summary>
    ''' Both tables are filled before Fila is computed, so the form opens on the last session; with
    ''' 5 rows Fila becomes 4.
    ''' </summary>
    Private Sub FrmHS08_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        HS08TableAdapter.Fill(APPCCDataSet.HS08)
        ExposicionTableAdapter.Fill(APPCCDataSet.Exposicion)
        Fila = APPCCDataSet.Exposicion.Rows.Count - 1
        LlenarTexto()
        DgHS08.DefaultCellStyle.BackColor = Color.White
        DgHS08.AlternatingRowsDefaultCellStyle.BackColor = Color.AliceBlue
        LbResponsable.Text = ResponsableLogin
        LbFecha.Text = Date.Today.Date
        ' With a Date validating type the masked box parses its text as a Date.
        MeFecha.ValidatingType = GetType(Date)

    End Sub
#Region "Exposiciones"
    ''' <summary>
    ''' Copies every field of the row at Fila into the boxes, then refilters the attendees to that
    ''' row's code, e.g. code X gives the filter "Codigo = 'X'".
    ''' </summary>
    Private Sub LlenarTexto()
        If Fila >= 0 Then
            CodigoA = APPCCDataSet.Exposicion.Rows(Fila).Item("Codigo").ToString
            MeFecha.Text = APPCCDataSet.Exposicion.Rows(Fila).Item("Fecha")
            TxEx.Text = APPCCDataSet.Exposicion.Rows(Fila).Item("Expositor").ToString
            TxTT.Text = APPCCDataSet.Exposicion.Rows(Fila).Item("TemasTra").ToString
            TxDur.Text = APPCCDataSet.Exposicion.Rows(Fila).Item("Duración").ToString
            TxLE.Text = APPCCDataSet.Exposicion.Rows(Fila).Item("LugarE").ToString
            BindingSource2.Filter = "Codigo = '" & CodigoA & "'"
        End If

    End Sub
    ''' <summary>
    ''' The first click (caption Nueva) clears and unlocks the boxes. The second (caption Guardar)
    ''' validates, locks them and saves. BtnModEx also uses the Guardar caption, so saving a
    ''' modified session runs through here with Ay = 1.
    ''' </summary>
    Private Sub BtnNuevoEx_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnNuevoEx.Click
        If BtnNuevoEx.Text = "&Nueva Exposición" Then
            BtnNuevoEx.Text = "&Guardar Exposición"
            BtnModEx.Text = "&Eliminar Exposición"
            ' Navigation and the attendee button go off while both session buttons stay on.
            EnableFalse(False, True)
            BtnSalir.Text = "&Cancelar"
            MeFecha.Focus()
            CodigoA = ""
            MeFecha.Text = ""
            TxEx.Text = ""
            TxDur.Text = ""
            TxLE.Text = ""
            TxTT.Text = ""
            MeFecha.Enabled = True
            TxEx.Enabled = True
            TxTT.Enabled = True
            TxDur.Enabled = True
            TxLE.Enabled = True
            ' Joins the date text with TimeOfDay.ToString, which carries fractional seconds when
            ' present, so two sessions made on one day get different codes.
            CodigoA = Date.Today.Date & Date.Now.TimeOfDay.ToString 'para que sea unico
            Ay = 0 'Nuevo registro para  Exposición
            MeFecha.Focus()
        Else
            ' On failure the caption is left as Guardar, so the user stays in entry mode and can
            ' finish typing.
            Verificar()
            If veri = False Then
                MsgBox("Se debe llenar todos los cuadros de texto", MsgBoxStyle.Information, "HACCP - LanlaLin")
                Exit Sub
            End If
            BtnSalir.Text = "&Salir"
            EnableFalse(True, True)
            BtnNuevoEx.Text = "&Nueva Exposición"
            BtnModEx.Text = "&Modificar Exposición"
            MeFecha.Enabled = False
            TxEx.Enabled = False
            TxTT.Enabled = False
            TxDur.Enabled = False
            TxLE.Enabled = False
            ' Actualizar
            Nuevafila(Ay)
            ' Update writes the added or changed row. Fill reloads from the database, and Fila
            ' then points at the last row, which need not be the one just saved.
            ExposicionTableAdapter.Update(APPCCDataSet.Exposicion)
            ExposicionTableAdapter.Fill(APPCCDataSet.Exposicion)

            Fila = APPCCDataSet.Exposicion.Rows.Count - 1
            LlenarTexto()

        End If
    End Sub
    ''' <summary>
    ''' valor1 drives the attendee button and valor2 the two session buttons; navigation needs both.
    ''' Browsing uses (True, True), session editing (False, True) and attendee editing (True,
    ''' False).
    ''' </summary>
    Private Sub EnableFalse(ByVal valor1 As Boolean, ByVal valor2 As Boolean)
        BtnSiguiente.Enabled = valor1 And valor2
        BtnAnterior.Enabled = valor1 And valor2
        BtnModAsis.Enabled = valor1
        BtnNuevoEx.Enabled = valor2
        BtnModEx.Enabled = valor2
    End Sub
    Private Sub BtnAnterior_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnAnterior.Click
        ' Stops at the first row, so Fila never goes below 0.
        If Fila > 0 Then
            Fila = Fila - 1
            LlenarTexto()
        End If
    End Sub
    Private Sub BtnSiguiente_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSiguiente.Click
        ' Stops at the last row; with an empty table the bound is -1 and nothing moves.
        If Fila < APPCCDataSet.Exposicion.Rows.Count - 1 Then
            Fila = Fila + 1
            LlenarTexto()
        End If

    End Sub
    ''' <summary>
    ''' Nuevo = 0 builds a typed row from the boxes. Any other value scans every row and overwrites
    ''' each one whose Codigo equals CodigoA; if none matches, nothing changes.
    ''' </summary>
    Private Sub Nuevafila(ByVal Nuevo As Integer)
        If Nuevo = 0 Then
            Dim nuevaexposicion As APPCCDataSet1.ExposicionRow
            nuevaexposicion = APPCCDataSet.Exposicion.NewExposicionRow()
            nuevaexposicion.Codigo = CodigoA
            ' The text goes through the typed Fecha setter, so it must convert to that column's
            ' type.
            nuevaexposicion.Fecha = MeFecha.Text
            nuevaexposicion.Expositor = TxEx.Text
            nuevaexposicion.Duración = TxDur.Text
            nuevaexposicion.TemasTra = TxTT.Text
            nuevaexposicion.LugarE = TxLE.Text
            nuevaexposicion.Responsable = ResponsableLogin
            ' The row stays pending in the table until ExposicionTableAdapter.Update sends it.
            APPCCDataSet.Exposicion.Rows.Add(nuevaexposicion)
        Else
            For i As Integer = 0 To APPCCDataSet.Exposicion.Rows.Count - 1
                If APPCCDataSet.Exposicion.Rows(i).Item("Codigo").ToString = CodigoA Then
                    APPCCDataSet.Exposicion.Rows(i).Item("Fecha") = MeFecha.Text
                    APPCCDataSet.Exposicion.Rows(i).Item("Expositor") = TxEx.Text
                    APPCCDataSet.Exposicion.Rows(i).Item("Duración") = TxDur.Text
                    APPCCDataSet.Exposicion.Rows(i).Item("TemasTra") = TxTT.Text
                    APPCCDataSet.Exposicion.Rows(i).Item("LugarE") = TxLE.Text
                    APPCCDataSet.Exposicion.Rows(i).Item("Responsable") = ResponsableLogin
                End If
            Next
        End If
    End Sub
    Private Sub BtnModEx_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnModEx.Click
        ' Count - 1 < 0 means the table is empty, so there is no Fila row to read.
        If APPCCDataSet.Exposicion.Rows.Count - 1 < 0 Then
            MsgBox("No existe ningun registro que se pueda modificar", MsgBoxStyle.Information, "HACCP - Lanlalin")
        Else
            If BtnModEx.Text = "&Modificar Exposición" Then

                ' Takes the key from the displayed row so Nuevafila (Ay = 1) and the delete branch
                ' act on that row.
                CodigoA = APPCCDataSet.Exposicion.Rows(Fila).Item("Codigo").ToString
                MeFecha.Focus()

                MeFecha.Enabled = True
                TxEx.Enabled = True
                TxTT.Enabled = True
                TxDur.Enabled = True
                TxLE.Enabled = True
                Ay = 1
                BtnNuevoEx.Text = "&Guardar Exposición"
                BtnModEx.Text = "&Eliminar Exposición"
                EnableFalse(False, True)
                BtnSalir.Text = "&Cancelar"
            Else
                ' Second click (caption Eliminar): locks the boxes and deletes.
                BtnSalir.Text = "&Salir"
                EnableFalse(True, True)
                BtnNuevoEx.Text = "&Nueva Exposición"
                BtnModEx.Text = "&Modificar Exposición"
                MeFecha.Enabled = False
                TxEx.Enabled = False
                TxTT.Enabled = False
                TxDur.Enabled = False
                TxLE.Enabled = False
                ' Eliminar deletes the session being edited; a new one, never saved, has no row.
                For i As Integer = 0 To APPCCDataSet.Exposicion.Rows.Count - 1
                    If APPCCDataSet.Exposicion.Rows(i).Item("Codigo").ToString = CodigoA Then APPCCDataSet.Exposicion.Rows(i).Delete()
                Next
                ' The deletion reaches the database here; the refill then shows the last remaining
                ' row.
                ExposicionTableAdapter.Update(APPCCDataSet.Exposicion)
                ExposicionTableAdapter.Fill(APPCCDataSet.Exposicion)
                Fila = APPCCDataSet.Exposicion.Rows.Count - 1
                LlenarTexto()
            End If
        End If

    End Sub
#End Region
    Private Sub BtnSalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSalir.Click
        ' Salir closes the form and hands focus back to FrmIngInforme.
        If BtnSalir.Text = "&Salir" Then
            FrmIngInforme.Enabled = True
            FrmIngInforme.Focus()
            Me.Close()
        ElseIf BtnSalir.Text = "&Cancelar" Then
            BtnSalir.Text = "&Salir"
            EnableFalse(True, True)
            BtnNuevoEx.Text = "&Nueva Exposición"
            BtnModEx.Text = "&Modificar Exposición"
            BtnModAsis.Text = "&Modificar Asistencia"
            ' Refilling both tables discards every unsaved change, including attendee rows added
            ' by BtnModAsis, before the last row is shown again.
            ExposicionTableAdapter.Fill(APPCCDataSet.Exposicion)
            HS08TableAdapter.Fill(APPCCDataSet.HS08)
            Fila = APPCCDataSet.Exposicion.Rows.Count - 1
            LlenarTexto()
            MeFecha.Enabled = False
            TxEx.Enabled = False
            TxTT.Enabled = False
            TxDur.Enabled = False
            TxLE.Enabled = False
            DgHS08.Enabled = False
        End If
    End Sub
#Region "Asistentes"
    ''' <summary>
    ''' The first click opens the grid for the current session; the second commits and saves it.
    ''' Only the attendee button stays on while the grid is open.
    ''' </summary>
    Private Sub BtnModAsis_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnModAsis.Click
        If APPCCDataSet.Exposicion.Rows.Count - 1 < 0 Then
            MsgBox("No existe ninguna exposición", MsgBoxStyle.Information, "HACCP - Lanlalin")
        Else
            If BtnModAsis.Text = "&Modificar Asistencia" Then
                EnableFalse(True, False)
                DgHS08.Enabled = True
                ' Rows added to HS08 from here on take the current session's code by default.
                APPCCDataSet.HS08.Columns("Codigo").DefaultValue = CodigoA
                ' Attendees are typed into an empty row of the session (the grid's new-row line
                ' loses them under Mono); rows left without a name are not saved.
                APPCCDataSet.HS08.Rows.Add()
                BtnModAsis.Text = "&Guardar Asistencia"
                BtnSalir.Text = "&Cancelar"
            Else
                BtnSalir.Text = "&Salir"
                EnableFalse(True, True)
                BtnNuevoEx.Text = "&Nueva Exposición"
                BtnModEx.Text = "&Modificar Exposición"
                BtnModAsis.Text = "&Modificar Asistencia"
                ' Commits the edit still pending in BindingSource2's current item before the blank
                ' rows are removed.
                BindingSource2.EndEdit()
                ' IsNull turns a null name into '' and Trim strips spaces, so null, empty and
                ' all-space names all match. Select runs over the whole HS08 table, not only the
                ' filtered session.
                For Each vacia As DataRow In APPCCDataSet.HS08.Select("Trim(IsNull(Nombre, '')) = ''")
                    vacia.Delete()
                Next
                ' Sends the inserts and deletes, then reloads so the table matches the database.
                HS08TableAdapter.Update(APPCCDataSet.HS08)
                HS08TableAdapter.Fill(APPCCDataSet.HS08)
                DgHS08.Enabled = False
            End If
        End If
    End Sub
    Private Sub DgHS08_CellBeginEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellCancelEventArgs) Handles DgHS08.CellBeginEdit
        ' Writes the session code into the cell at index 1 of the current row each time an edit
        ' starts.
        DgHS08.CurrentRow.Cells(1).Value = CodigoA
        ' An edit in the last row leaves an empty row below it for the next attendee.
        If e.RowIndex = DgHS08.Rows.Count - 1 Then APPCCDataSet.HS08.Rows.Add()
    End Sub
#End Region
    Private Sub MeFecha_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles MeFecha.KeyPress
        ' Enter (character 13) moves focus along MeFecha, TxEx, TxTT, TxDur, TxLE and then
        ' BtnNuevoEx.
        If Asc(e.KeyChar) = 13 Then
            TxEx.Focus()
        End If
    End Sub
    ''' <summary>
    ''' Stops at the first empty field and leaves veri False. The date box counts as empty when its
    ''' text equals the literal "  /  /"; the other boxes count as empty when they are blank after
    ''' Trim.
    ''' </summary>
    Private Sub Verificar()
        veri = False

        If MeFecha.Text = "  /  /" Then Exit Sub
        If Trim(TxLE.Text) = "" Then Exit Sub
        If Trim(TxEx.Text) = "" Then Exit Sub
        If Trim(TxDur.Text) = "" Then Exit Sub
        If Trim(TxTT.Text) = "" Then Exit Sub
        veri = True
    End Sub
   
    Private Sub TxEx_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TxEx.KeyPress
        If Asc(e.KeyChar) = 13 Then
            TxTT.Focus()
        End If
    End Sub

    Private Sub TxTT_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TxTT.KeyPress
        If Asc(e.KeyChar) = 13 Then
            TxDur.Focus()
        End If
    End Sub
    Private Sub TxDur_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TxDur.KeyPress
        If Asc(e.KeyChar) = 13 Then
            TxLE.Focus()
        End If
    End Sub
    Private Sub TxLE_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TxLE.KeyPress
        If Asc(e.KeyChar) = 13 Then
            BtnNuevoEx.Focus()
        End If
    End Sub
    Private Sub MeFecha_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MeFecha.Validating
        ' Text that does not parse as a date is refused (Mono's MaskedTextBox lacks ValidateText).
        ' Cancelling keeps the focus in the box.
        If Not IsDate(MeFecha.Text) Then
            MessageBox.Show("Fecha incorrecta", "HACCP - LanlaLin", MessageBoxButtons.OK, MessageBoxIcon.Information)
            e.Cancel = True
        End If
    End Sub
#End Region

End Class
