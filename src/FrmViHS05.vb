''' <summary>
''' Shows the HS05 rows for the record selected in the main form's query grid and lets the user
''' record a corrective measure and mark that record's Control row as visado. BtnVisar's caption
''' works as the form's state: "&amp;Visar" or "&amp;Modificar Visado" unlocks TxMeCo and becomes
''' "&amp;Guardar", and "&amp;Guardar" saves. After saving, the main form's grid is refilled and
''' re-positioned on the same code. BtnCancelar either closes the form or, while editing, discards
''' the edit.
''' </summary>
Public Class FrmViHS05

    ''' <summary>
    ''' Both tables are filled before filtering. The code from column 8 of the main grid's current
    ''' row is kept in CodigoU for saving. Rows whose column 3 is False are highlighted.
    ''' </summary>
    Private Sub FrmViHS05_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.ControlTableAdapter.Fill(Me.AppccDataSet.Control)
        Me.HS05TableAdapter.Fill(Me.AppccDataSet.HS05)
        CodigoU = FrmAPPCC.DgConsulta.CurrentRow.Cells(8).Value
        HS05BindingSource.Filter = "codigo ='" & FrmAPPCC.DgConsulta.CurrentRow.Cells(8).Value & "'"
        For i = 0 To DgHS051.Rows.Count - 1
            If DgHS051.Rows(i).Cells(3).Value = False Then
                DgHS051.Rows(i).DefaultCellStyle.BackColor = Color.Aquamarine
            End If
        Next

        ' When column 4 is True, the record is already visado, so its saved measure is shown and
        ' the button opens in modify mode.
        If FrmAPPCC.DgConsulta.CurrentRow.Cells(4).Value = True Then
            TxMeCo.Text = FrmAPPCC.DgConsulta.CurrentRow.Cells(7).Value
            BtnVisar.Text = "&Modificar Visado"
        End If

    End Sub

    Private Sub BtnVisar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnVisar.Click
        If BtnVisar.Text = "&Visar" Then
            BtnCancelar.Text = "&Cancelar"
            TxMeCo.Enabled = True
            BtnVisar.Text = "&Guardar"
        ElseIf BtnVisar.Text = "&Guardar" Then
            ' A blank observation is rejected only when column 3 is False; the form then stays in
            ' the "&Guardar" state.
            If FrmAPPCC.DgConsulta.CurrentRow.Cells(3).Value = False And Trim(TxMeCo.Text) = "" Then
                MsgBox("El Registro no es satisfactorio, por favor escriba la respectiva observación", MsgBoxStyle.Exclamation, "Falta Observación")
            Else
                BtnCancelar.Text = "&Cerrar"
                TxMeCo.Enabled = False
                NuevoControl()
                BtnVisar.Text = "&Modificar Visado"
                FrmAPPCC.ConsultaTableAdapter.Fill(FrmAPPCC.AppccDataSet.Consulta)
                FrmAPPCC.ConsultaBindingSource.Position = FrmAPPCC.ConsultaBindingSource.Find("Control_Codigo", CodigoU)
            End If

        ElseIf BtnVisar.Text = "&Modificar Visado" Then
            BtnCancelar.Text = "&Cancelar"
            TxMeCo.Enabled = True
            BtnVisar.Text = "&Guardar"
        End If
    End Sub

    Private Sub NuevoControl()

        ' Every Control row whose Codigo equals CodigoU is updated. Update writes the changes and
        ' Fill reloads the table.
        For i = 0 To AppccDataSet.Control.Rows.Count - 1
            If AppccDataSet.Control.Rows(i).Item("Codigo") = CodigoU Then
                AppccDataSet.Control.Rows(i).Item("MedidaCorrectiva") = TxMeCo.Text
                AppccDataSet.Control.Rows(i).Item("Visado") = True
            End If
        Next
        ControlTableAdapter.Update(AppccDataSet.Control)
        ControlTableAdapter.Fill(AppccDataSet.Control)

    End Sub

    Private Sub BtnCancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCancelar.Click
        If BtnCancelar.Text = "&Cerrar" Then
            FrmAPPCC.Enabled = True
            FrmAPPCC.Focus()
            Me.Close()
        Else
            TxMeCo.Enabled = False
            BtnCancelar.Text = "&Cerrar"
            ' Restores the text and button state from the main grid, which drops the unsaved edit.
            TxMeCo.Text = FrmAPPCC.DgConsulta.CurrentRow.Cells(7).Value.ToString
            If FrmAPPCC.DgConsulta.CurrentRow.Cells(4).Value = True Then
                TxMeCo.Text = FrmAPPCC.DgConsulta.CurrentRow.Cells(7).Value
                BtnVisar.Text = "&Modificar Visado"
            Else
                BtnVisar.Text = "&Visar"
            End If

        End If
    End Sub
End Class
