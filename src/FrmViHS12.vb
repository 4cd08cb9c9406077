''' <summary>
''' Shows the detail rows and the approval ("visado") of the record selected in FrmAPPCC's
''' DgConsulta grid, keyed by CodigoU. Load reads the selection, and the two buttons then use their
''' captions as edit state. Saving writes the corrective measure and Visado to the Control table. It
''' then refreshes the parent's query and reselects CodigoU there.
''' </summary>
Public Class FrmViHS12

    Private Sub FrmViMS12_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' CodigoU comes from column 8 of the parent's selected row; the filter, NuevoControl and
        ' the parent's Find all depend on it.
        CodigoU = FrmAPPCC.DgConsulta.CurrentRow.Cells.Item(8).Value

        Me.HS12TableAdapter.Fill(Me.APPCCDataSet.HS12)
        Me.ControlTableAdapter.Fill(Me.APPCCDataSet.Control)

        ' Mid is 1-based, so character 16 picks the caption: a "2" there gives "Tarde Panadería",
        ' while any other character, or a shorter code, leaves the label unchanged.
        If Mid(CodigoU, 16, 1) = "1" Then Me.Label2.Text = "Mañana Panadería"
        If Mid(CodigoU, 16, 1) = "2" Then Me.Label2.Text = "Tarde Panadería"
        If Mid(CodigoU, 16, 1) = "3" Then Me.Label2.Text = "Mañana Pastelería"

        ' The colouring loop must run after this filter so it walks only the selected code's rows.
        Me.BindingSource.Filter = "codigo ='" & FrmAPPCC.DgConsulta.CurrentRow.Cells.Item(8).Value & "'"
        '============================================================
        'Pinta las celdas de color aguamarina si no fueron Satisfactorio
        '============================================================
        For i As Integer = 0 To Me.DgControlPlagas.Rows.Count - 1
            If Me.DgControlPlagas.Rows(i).Cells("SatisfactorioDataGridViewCheckBoxColumn").Value = False Then
                Me.DgControlPlagas.Rows(i).DefaultCellStyle.BackColor = Color.Aquamarine
            End If
        Next

        ' Column 4 marks an already-approved record, so its stored measure from column 7 is shown.
        If FrmAPPCC.DgConsulta.CurrentRow.Cells.Item(4).Value = True Then
            Me.TxMeCo.Text = FrmAPPCC.DgConsulta.CurrentRow.Cells.Item(7).Value.ToString
            Me.BtnVisar.Text = "&Modificar Visado"
        End If

    End Sub

    Private Sub BtnCancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCancelar.Click

        ' "&Cancelar" abandons an edit by reloading column 7's text and restoring the approve
        ' caption.
        If Me.BtnCancelar.Text = "&Cerrar" Then
            FrmAPPCC.Enabled = True
            FrmAPPCC.Focus()
            Me.Close()
        Else

            Me.TxMeCo.Enabled = False
            Me.BtnCancelar.Text = "&Cerrar"

            Me.TxMeCo.Text = FrmAPPCC.DgConsulta.CurrentRow.Cells.Item(7).Value.ToString

            If FrmAPPCC.DgConsulta.CurrentRow.Cells.Item(4).Value = True Then
                Me.TxMeCo.Text = FrmAPPCC.DgConsulta.CurrentRow.Cells.Item(7).Value.ToString
                Me.BtnVisar.Text = "&Modificar Visado"
            Else : Me.BtnVisar.Text = "&Visar"
            End If
        End If
    End Sub

    Private Sub NuevoControl()

        '================================================
        'Grabar en la tabla control
        '================================================

        For i As Integer = 0 To Me.APPCCDataSet.Control.Rows.Count - 1
            ' Every Control row with this code is updated, not just the first.
            If Me.APPCCDataSet.Control.Rows(i).Item("Codigo") = CodigoU Then
                Me.APPCCDataSet.Control.Rows(i).Item("MedidaCorrectiva") = Me.TxMeCo.Text
                Me.APPCCDataSet.Control.Rows(i).Item("Visado") = True
            End If
        Next

        Me.ControlTableAdapter.Update(Me.APPCCDataSet.Control)
        ' Refilling after Update reloads the table from the database.
        Me.ControlTableAdapter.Fill(Me.APPCCDataSet.Control)

    End Sub

    Private Sub BtnVisar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnVisar.Click
        ' Visar or Modificar Visado unlocks the text box and becomes Guardar; Guardar saves and
        ' becomes Modificar Visado.
        If Me.BtnVisar.Text = "&Visar" Then

            Me.BtnCancelar.Text = "&Cancelar"
            Me.TxMeCo.Enabled = True
            Me.BtnVisar.Text = "&Guardar"
            Exit Sub
        End If

        If Me.BtnVisar.Text = "&Guardar" Then

            ' Column 3 false means unsatisfactory, so a blank corrective measure is refused.
            If FrmAPPCC.DgConsulta.CurrentRow.Cells.Item(3).Value = False And Trim(Me.TxMeCo.Text) = "" Then
                MsgBox("El Registro no es satisfactorio, por favor escriba la respectiva observación", MsgBoxStyle.Exclamation, "Falta Observación")
                Exit Sub
            End If

            Me.BtnCancelar.Text = "&Cerrar"
            Me.TxMeCo.Enabled = False
            Call NuevoControl()
            Me.BtnVisar.Text = "&Modificar Visado"

            FrmAPPCC.ConsultaTableAdapter.Fill(FrmAPPCC.AppccDataSet.Consulta)
            FrmAPPCC.ConsultaBindingSource.Position = FrmAPPCC.ConsultaBindingSource.Find("Control_Codigo", CodigoU)

        ElseIf Me.BtnVisar.Text = "&Modificar Visado" Then

            Me.BtnCancelar.Text = "&Cancelar"
            Me.TxMeCo.Enabled = True
            Me.BtnVisar.Text = "&Guardar"
        End If
    End Sub
End Class
