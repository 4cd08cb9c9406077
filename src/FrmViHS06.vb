''' <summary>
''' Shows the record picked in the FrmAPPCC grid and lets the user sign it off (visar) with a
''' corrective-measure note. Load takes CodigoU from column 8 of that grid's current row, and both
''' Cancelar and Guardar read that row again. BtnVisar's caption holds the state: Visar or Modificar
''' Visado opens the note for editing, and Guardar saves it. Saving writes to the Control table
''' through NuevoControl, then refreshes the parent grid. BtnCancelar's caption decides whether it
''' undoes an edit or closes the form.
''' </summary>
Public Class FrmViHS06

    Private Sub FrmViHS06_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.HS061TableAdapter.Fill(Me.AppccDataSet.HS061)
        CodigoU = FrmAPPCC.DgConsulta.CurrentRow.Cells(8).Value

        Me.ControlTableAdapter.Fill(Me.AppccDataSet.Control)
        BindingSource.Filter = "codigo ='" + CodigoU + "'"

        ' When column 4 of the selected row is True, the record is already signed off, so the
        ' saved note is shown and the button offers to modify it.
        If FrmAPPCC.DgConsulta.CurrentRow.Cells(4).Value = True Then
            TxMeCo.Text = FrmAPPCC.DgConsulta.CurrentRow.Cells(7).Value
            BtnVisar.Text = "&Modificar Visado"
        End If

        DataGridView1.DefaultCellStyle.BackColor = Color.White
        DataGridView1.AlternatingRowsDefaultCellStyle.BackColor = Color.AliceBlue
    End Sub


    Private Sub BtnVisar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnVisar.Click
        If BtnVisar.Text = "&Visar" Then
            BtnCancelar.Text = "&Cancelar"
            TxMeCo.Enabled = True
            BtnVisar.Text = "&Guardar"
        ElseIf BtnVisar.Text = "&Guardar" Then
            ' A record that is not satisfactory (column 3 False) cannot be saved while the note is
            ' empty or only spaces.
            If FrmAPPCC.DgConsulta.CurrentRow.Cells(3).Value = False And Trim(TxMeCo.Text) = "" Then
                MsgBox("El Registro no es satisfactorio, por favor escriba la respectiva observación", MsgBoxStyle.Exclamation, "Falta Observación")
            Else
                BtnCancelar.Text = "&Cerrar"
                TxMeCo.Enabled = False
                NuevoControl()
                BtnVisar.Text = "&Modificar Visado"
                ' Refilling the parent grid moves its current row, so Find puts the cursor back on
                ' the record with this CodigoU.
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
        For i = 0 To AppccDataSet.Control.Rows.Count - 1
            ' Every row whose Codigo matches gets the note and is marked signed off, not just the
            ' first.
            If AppccDataSet.Control.Rows(i)("Codigo") = CodigoU Then
                AppccDataSet.Control.Rows(i)("MedidaCorrectiva") = TxMeCo.Text
                AppccDataSet.Control.Rows(i)("Visado") = True
            End If
        Next

        ' Update sends the changes to the database, and Fill then reloads the table.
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
            ' Discards the edit by reloading the note from column 7 of the grid row, then restores
            ' the caption from column 4.
            TxMeCo.Text = FrmAPPCC.DgConsulta.CurrentRow.Cells(7).Value.ToString
            If FrmAPPCC.DgConsulta.CurrentRow.Cells(4).Value = True Then
                TxMeCo.Text = FrmAPPCC.DgConsulta.CurrentRow.Cells(7).Value
                BtnVisar.Text = "&Modificar Visado"
            Else : BtnVisar.Text = "&Visar"
            End If
        End If
    End Sub
End Class
