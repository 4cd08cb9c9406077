''' <summary>
''' Shows the record selected in FrmAPPCC's grid, identified by the code in its column 8, and lets
''' the user sign it off with a corrective-measure text that is saved to the Control table. The
''' button captions hold the form's state. BtnVisar moves from "&amp;Visar" or "&amp;Modificar
''' Visado" to "&amp;Guardar" and back to "&amp;Modificar Visado". BtnCancelar's caption
''' ("&amp;Cerrar" or "&amp;Cancelar") decides whether it closes the form or reverts the edit. Load
''' and Cancel both read FrmAPPCC's current row, so that row must stay selected while this form is
''' open.
''' </summary>
Public Class FrmViHS15

    Private Sub FrmViMS15_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim c As Integer
        CodigoU = FrmAPPCC.DgConsulta.CurrentRow.Cells(8).Value
        Me.HS15TableAdapter.Fill(Me.APPCCDataSet.HS15)
        Me.ControlTableAdapter.Fill(Me.APPCCDataSet.Control)
        ' Mid is 1-based, so the 16th character of CodigoU chooses the label; any other value
        ' leaves Label2 unchanged.
        If Mid(CodigoU, 16, 1) = "1" Then
            Label2.Text = "Mañana Panadería"
        End If
        If Mid(CodigoU, 16, 1) = "2" Then
            Label2.Text = "Tarde Panadería"
        End If
        If Mid(CodigoU, 16, 1) = "3" Then
            Label2.Text = "Mañana Pastelería"
        End If
        BindingSource.Filter = "codigo ='" & FrmAPPCC.DgConsulta.CurrentRow.Cells(8).Value & "'"
        ' This runs after the filter, so only the matching rows are checked; rows with
        ' Satisfactorio unchecked are highlighted.
        For c = 0 To Me.DgControlPlagas.Rows.Count - 1
            If Me.DgControlPlagas.Rows(c).Cells("SatisfactorioDataGridViewCheckBoxColumn").Value = False Then
                DgControlPlagas.Rows(c).DefaultCellStyle.BackColor = Color.Aquamarine
            End If
        Next

        ' When column 4 of the selected row is True, the saved text from column 7 is shown and the
        ' button starts in modify mode.
        If FrmAPPCC.DgConsulta.CurrentRow.Cells(4).Value = True Then
            TxMeCo.Text = FrmAPPCC.DgConsulta.CurrentRow.Cells(7).Value.ToString
            BtnVisar.Text = "&Modificar Visado"
        End If
    End Sub

    Private Sub BtnCancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCancelar.Click
        If BtnCancelar.Text = "&Cerrar" Then
            FrmAPPCC.Enabled = True
            FrmAPPCC.Focus()
            Me.Close()
        Else
            ' Reverting restores the text and caption from the grid row, undoing any unsaved
            ' typing.
            TxMeCo.Enabled = False
            BtnCancelar.Text = "&Cerrar"
            TxMeCo.Text = FrmAPPCC.DgConsulta.CurrentRow.Cells(7).Value.ToString

            If FrmAPPCC.DgConsulta.CurrentRow.Cells(4).Value = True Then
                TxMeCo.Text = FrmAPPCC.DgConsulta.CurrentRow.Cells(7).Value.ToString
                BtnVisar.Text = "&Modificar Visado"
            Else
                BtnVisar.Text = "&Visar"
            End If
        End If
    End Sub
    Private Sub NuevoControl()
        Dim intI As Integer
        ' Every Control row with the same code gets the text and the Visado flag. Update writes
        ' them and Fill reloads the table.
        For intI = 0 To APPCCDataSet.Control.Rows.Count - 1
            If APPCCDataSet.Control.Rows(intI).Item("Codigo") = CodigoU Then
                APPCCDataSet.Control.Rows(intI).Item("MedidaCorrectiva") = TxMeCo.Text
                APPCCDataSet.Control.Rows(intI).Item("Visado") = True
            End If
        Next
        Me.ControlTableAdapter.Update(Me.APPCCDataSet.Control)
        Me.ControlTableAdapter.Fill(Me.APPCCDataSet.Control)
    End Sub
    Private Sub BtnVisar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnVisar.Click
        If BtnVisar.Text = "&Visar" Then
            BtnCancelar.Text = "&Cancelar"
            TxMeCo.Enabled = True
            BtnVisar.Text = "&Guardar"
        ElseIf BtnVisar.Text = "&Guardar" Then
            ' If column 3 is False and the text is blank, the save is refused and the form stays
            ' in "&Guardar" mode.
            If FrmAPPCC.DgConsulta.CurrentRow.Cells(3).Value = False And Trim(TxMeCo.Text) = "" Then
                MsgBox("El Registro no es satisfactorio, por favor escriba la respectiva observación", MsgBoxStyle.Exclamation, "Falta Observación")
            Else
                BtnCancelar.Text = "&Cerrar"
                TxMeCo.Enabled = False
                NuevoControl()
                BtnVisar.Text = "&Modificar Visado"
                ' Refilling FrmAPPCC's query drops its selection, so Find moves it back to the
                ' saved record.
                FrmAPPCC.ConsultaTableAdapter.Fill(FrmAPPCC.AppccDataSet.Consulta)
                FrmAPPCC.ConsultaBindingSource.Position = FrmAPPCC.ConsultaBindingSource.Find("Control_Codigo", CodigoU)
            End If
        ElseIf BtnVisar.Text = "&Modificar Visado" Then
            BtnCancelar.Text = "&Cancelar"
            TxMeCo.Enabled = True
            BtnVisar.Text = "&Guardar"
        End If
    End Sub

End Class
