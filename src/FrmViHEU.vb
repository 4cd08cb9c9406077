''' <summary>
''' Shows the record selected in the main form's query grid and lets the user mark it as visado with
''' a corrective-measure note. The load handler fills the Control and HEU tables and keeps the
''' selected code in CodigoU, which the save step later uses to find the matching Control rows.
''' BtnVisar's caption drives the flow: Visar or Modificar Visado unlocks the note, and Guardar
''' validates and saves it. BtnCancelar's caption decides whether to close the form or discard the
''' edit.
''' </summary>
Public Class FrmViHEU

    Private Sub FrmViHEU_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.ControlTableAdapter.Fill(Me.AppccDataSet.Control)
        Me.HEUTableAdapter.Fill(Me.AppccDataSet.HEU)
        CodigoU = FrmAPPCC.DgConsulta.CurrentRow.Cells(8).Value
        ' Limits the HEU binding to rows whose codigoheu equals the selected grid row's ninth
        ' cell.
        HEUBindingSource.Filter = "codigoheu ='" & FrmAPPCC.DgConsulta.CurrentRow.Cells(8).Value & "'"
        For i As Integer = 0 To DgControlPlagas.Rows.Count - 1
            ' Rows whose fourth cell is False get an aquamarine background.
            If DgControlPlagas.Rows(i).Cells(3).Value = False Then
                DgControlPlagas.Rows(i).DefaultCellStyle.BackColor = Color.Aquamarine
            End If
        Next
        'VERIFICA SI YA HAY VISADO PREVIO
        If FrmAPPCC.DgConsulta.CurrentRow.Cells(4).Value = True Then
            ' A True fifth cell means the record is already visado, so the stored note from the
            ' eighth cell is shown.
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
            ' Discards the edit by reloading the note from the main grid and restoring BtnVisar's
            ' caption from the visado flag.
            TxMeCo.Enabled = False
            BtnCancelar.Text = "&Cerrar"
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
        'OPCION PARA VISAR REGISTROS NO VISADOS
        If BtnVisar.Text = "&Visar" Then
            BtnCancelar.Text = "&Cancelar"
            TxMeCo.Enabled = True
            BtnVisar.Text = "&Guardar"
        ElseIf BtnVisar.Text = "&Guardar" Then
            ' An unsatisfactory record, with a False fourth cell, needs a non-blank note, so a
            ' whitespace-only note stops the save and leaves editing enabled.
            If FrmAPPCC.DgConsulta.CurrentRow.Cells(3).Value = False And Trim(TxMeCo.Text) = "" Then
                MsgBox("El Registro no es satisfactorio, por favor escriba la respectiva observación", MsgBoxStyle.Exclamation, "Falta Observación")
                Exit Sub
            End If
            BtnCancelar.Text = "&Cerrar"
            TxMeCo.Enabled = False
            NuevoControl()
            BtnVisar.Text = "&Modificar Visado"
            'METODOS PARA GUARDAR VISADO---------------------
            FrmAPPCC.ConsultaTableAdapter.Fill(FrmAPPCC.AppccDataSet.Consulta)
            ' Refilling resets the binding position, so this moves it back to the row whose
            ' Control_Codigo equals CodigoU.
            FrmAPPCC.ConsultaBindingSource.Position = FrmAPPCC.ConsultaBindingSource.Find("Control_Codigo", CodigoU)
        ElseIf BtnVisar.Text = "&Modificar Visado" Then
            BtnCancelar.Text = "&Cancelar"
            TxMeCo.Enabled = True
            BtnVisar.Text = "&Guardar"
        End If
    End Sub
    ''' <summary>
    ''' Sets MedidaCorrectiva and Visado on every Control row whose Codigo equals CodigoU, then
    ''' writes the table to the database and reloads it.
    ''' </summary>
    Private Sub NuevoControl()
        Dim i As Integer
        For i = 0 To AppccDataSet.Control.Rows.Count - 1
            If AppccDataSet.Control.Rows(i).Item("Codigo") = CodigoU Then
                AppccDataSet.Control.Rows(i).Item("MedidaCorrectiva") = TxMeCo.Text
                AppccDataSet.Control.Rows(i).Item("Visado") = True
            End If
        Next
        Me.ControlTableAdapter.Update(AppccDataSet.Control)
        Me.ControlTableAdapter.Fill(AppccDataSet.Control)
    End Sub

End Class
