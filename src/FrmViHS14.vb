''' <summary>
''' Shows the HS14 rows for the record selected in FrmAPPCC's DgConsulta grid and lets the user sign
''' that record off with a corrective-measure text. The button captions hold the form's state:
''' BtnVisar goes from "&amp;Visar" or "&amp;Modificar Visado" to "&amp;Guardar", then saves through
''' NuevoControl. BtnCancelar switches between "&amp;Cancelar", which discards the edit, and
''' "&amp;Cerrar", which re-enables FrmAPPCC and closes. CodigoU, set on load, links the filter, the
''' save and the reposition.
''' </summary>
Public Class FrmViHS14

    Private Sub FrmViMS14_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' CodigoU comes from column 8 of the selected row, and NuevoControl later matches Control
        ' rows against it.
        CodigoU = FrmAPPCC.DgConsulta.CurrentRow.Cells(8).Value
        HS14TableAdapter.Fill(APPCCDataSet.HS14)
        ControlTableAdapter.Fill(APPCCDataSet.Control)
        ' The 16th character of the code picks the label text; any other character leaves Label2
        ' unchanged.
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
        ' Runs after the filter, so only the rows for this code are checked, and rows with
        ' Satisfactorio unchecked are highlighted.
        For i As Int32 = 0 To DgControlPlagas.Rows.Count - 1
            If DgControlPlagas.Rows(i).Cells("SatisfactorioDataGridViewCheckBoxColumn").Value = False Then
                DgControlPlagas.Rows(i).DefaultCellStyle.BackColor = Color.Aquamarine
            End If
        Next
        ' When column 4 is True, the text saved in column 7 is shown and the button offers to
        ' modify the sign-off.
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
            TxMeCo.Enabled = False
            BtnCancelar.Text = "&Cerrar"
            ' Puts back the saved text, which drops any unsaved edits.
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
        ' Every Control row whose Codigo matches gets the text and Visado set to True, then Update
        ' writes the changes and Fill reloads the table.
        For i As Int32 = 0 To APPCCDataSet.Control.Rows.Count - 1
            If APPCCDataSet.Control.Rows(i).Item("Codigo") = CodigoU Then
                APPCCDataSet.Control.Rows(i).Item("MedidaCorrectiva") = TxMeCo.Text
                APPCCDataSet.Control.Rows(i).Item("Visado") = True
            End If
        Next
        ControlTableAdapter.Update(APPCCDataSet.Control)
        ControlTableAdapter.Fill(APPCCDataSet.Control)
    End Sub
    Private Sub BtnVisar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnVisar.Click
        If BtnVisar.Text = "&Visar" Then
            BtnCancelar.Text = "&Cancelar"
            TxMeCo.Enabled = True
            BtnVisar.Text = "&Guardar"
        ElseIf BtnVisar.Text = "&Guardar" Then
            ' When column 3 is False, an observation is required, and text of only spaces counts
            ' as empty because of Trim.
            If FrmAPPCC.DgConsulta.CurrentRow.Cells(3).Value = False And Trim(TxMeCo.Text) = "" Then
                MsgBox("El Registro no es satisfactorio, por favor escriba la respectiva observación", MsgBoxStyle.Exclamation, "Falta Observación")
            Else
                BtnCancelar.Text = "&Cerrar"
                TxMeCo.Enabled = False
                NuevoControl()
                BtnVisar.Text = "&Modificar Visado"
                ' After the refill, Find on Control_Codigo moves the main grid back to the same
                ' record.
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
