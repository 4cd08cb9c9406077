''' <summary>
''' Displays the pest-control records for the control selected in FrmAPPCC's grid and lets the user
''' sign it off with a corrective-measure text. Load filters the grid by that control's code and
''' keeps it in CodigoU, which NuevoControl later uses to find the row to update. BtnVisar's caption
''' acts as its state: Visar or Modificar Visado enables editing and becomes Guardar, and Guardar
''' validates, saves and refreshes the parent grid. BtnCancelar switches between Cancelar, which
''' discards the edit, and Cerrar, which closes.
''' </summary>
Public Class FrmViControlPlagas

    Private Sub FrmViControlPlagas_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.ControlTableAdapter.Fill(Me.AppccDataSet.Control)
        Me.ControlPlagasTableAdapter.Fill(Me.AppccDataSet.ControlPlagas)
        Me.LbResponsable.Text = ResponsableLogin
        Me.LbFecha.Text = Date.Today.Date
        ' The code from column 8 of the parent's current row is placed inside single quotes to
        ' build the filter expression.
        ControlplagasBindingSource.Filter = "codigo ='" & FrmAPPCC.DgConsulta.CurrentRow.Cells(8).Value & "'"
        CodigoU = FrmAPPCC.DgConsulta.CurrentRow.Cells(8).Value
        For i As Integer = 0 To DgControlPlagas.Rows.Count - 1
            ' Rows whose column 3 is True are painted yellow.
            If DgControlPlagas.Rows(i).Cells(3).Value = True Then
                DgControlPlagas.Rows(i).DefaultCellStyle.BackColor = Color.Yellow
            End If
        Next
        ' If the control is already signed off (column 4), the form shows its stored measure from
        ' column 7 and offers modification instead.
        If FrmAPPCC.DgConsulta.CurrentRow.Cells(4).Value = True Then
            TxMeCo.Text = FrmAPPCC.DgConsulta.CurrentRow.Cells(7).Value
            BtnVisar.Text = "&Modificar Visado"
        End If
    End Sub

    Private Sub BtnCancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCancelar.Click
        If BtnCancelar.Text = "&Cerrar" Then
            FrmAPPCC.Enabled = True
            FrmAPPCC.Focus()
            Me.Close()
        Else
            TxMeCo.Enabled = False
            BtnCancelar.Text = "&Cerrar"
            ' Discards the edit by reloading the text from the parent grid.
            TxMeCo.Text = FrmAPPCC.DgConsulta.CurrentRow.Cells(7).Value.ToString
            If FrmAPPCC.DgConsulta.CurrentRow.Cells(4).Value = True Then
                TxMeCo.Text = FrmAPPCC.DgConsulta.CurrentRow.Cells(7).Value
                BtnVisar.Text = "&Modificar Visado"
            Else
                BtnVisar.Text = "&Visar"
            End If

        End If

    End Sub
    Private Sub BtnVisar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnVisar.Click
        If BtnVisar.Text = "&Visar" Then
            BtnCancelar.Text = "&Cancelar"
            TxMeCo.Enabled = True
            BtnVisar.Text = "&Guardar"
        ElseIf BtnVisar.Text = "&Guardar" Then
            ' An unsatisfactory record (column 3 False) needs an observation, and Trim makes an
            ' entry of only spaces count as empty.
            If FrmAPPCC.DgConsulta.CurrentRow.Cells(3).Value = False And Trim(TxMeCo.Text) = "" Then
                MsgBox("El Registro no es satisfactorio, por favor escriba la respectiva observación", MsgBoxStyle.Exclamation, "Falta Observación")
                Exit Sub
            End If
            BtnCancelar.Text = "&Cerrar"
            TxMeCo.Enabled = False
            NuevoControl()
            BtnVisar.Text = "&Modificar Visado"
            ' Reloads the parent's data so it shows the save, then reselects the same control by
            ' its code.
            FrmAPPCC.ConsultaTableAdapter.Fill(FrmAPPCC.AppccDataSet.Consulta)
            FrmAPPCC.ConsultaBindingSource.Position = FrmAPPCC.ConsultaBindingSource.Find("Control_Codigo", CodigoU)
        ElseIf BtnVisar.Text = "&Modificar Visado" Then
            BtnCancelar.Text = "&Cancelar"
            TxMeCo.Enabled = True
            BtnVisar.Text = "&Guardar"
        End If

    End Sub

    Private Sub NuevoControl()
        ' Every Control row whose Codigo equals CodigoU gets the text and the Visado flag before
        ' Update writes the changes and Fill reloads the table.
        For i As Integer = 0 To AppccDataSet.Control.Rows.Count - 1
            If AppccDataSet.Control.Rows(i).Item("Codigo") = CodigoU Then
                AppccDataSet.Control.Rows(i).Item("MedidaCorrectiva") = TxMeCo.Text
                AppccDataSet.Control.Rows(i).Item("Visado") = True
            End If
        Next
        Me.ControlTableAdapter.Update(AppccDataSet.Control)
        Me.ControlTableAdapter.Fill(AppccDataSet.Control)
    End Sub

End Class
