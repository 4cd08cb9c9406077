''' <summary>
''' Shows the HS03 records for the row selected in FrmAPPCC's DgConsulta grid, matched by the code
''' in cell 8, and lets the user record a corrective measure and visa that row. Both buttons work as
''' state machines driven by their own text: BtnVisar moves between "&amp;Visar"/"&amp;Modificar
''' Visado", "&amp;Guardar" and back, while BtnCancelar switches between "&amp;Cancelar" and
''' "&amp;Cerrar". Saving goes through NuevoControl, which writes to the Control table using the
''' shared CodigoU set on load, then reloads the main form's Consulta data.
''' </summary>
Public Class FrmViHS03

    Private Sub FrmViHS03_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.HS03TableAdapter.Fill(Me.AppccDataSet.HS03)
        Me.ControlTableAdapter.Fill(Me.AppccDataSet.Control)
        ' FrmAPPCC must have a current row in DgConsulta when this form loads.
        HS03BindingSource.Filter = "codigo ='" & FrmAPPCC.DgConsulta.CurrentRow.Cells(8).Value & "'"
        CodigoU = FrmAPPCC.DgConsulta.CurrentRow.Cells(8).Value 'Pasa el codigo al módulo
        DgHS03.RowsDefaultCellStyle.BackColor = Color.White
        DgHS03.AlternatingRowsDefaultCellStyle.BackColor = Color.AliceBlue
        ' When cell 4 is True, the text from cell 7 is shown and the button offers modification.
        If FrmAPPCC.DgConsulta.CurrentRow.Cells(4).Value = True Then
            TxMeCo.Text = FrmAPPCC.DgConsulta.CurrentRow.Cells(7).Value
            BtnVisar.Text = "&Modificar Visado"
        End If
    End Sub

    Private Sub BtnCancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCancelar.Click
        ' "&Cerrar" closes the form and re-enables FrmAPPCC. Any other text discards the edit by
        ' reloading cell 7 and restoring the button label from cell 4.
        If BtnCancelar.Text = "&Cerrar" Then
            FrmAPPCC.Enabled = True
            FrmAPPCC.Focus()
            Me.Close()
        Else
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

    Private Sub NuevoControl()
        Dim vf As Integer
        ' Every Control row whose Codigo equals CodigoU is updated. If none match, Update has
        ' nothing to save.
        For vf = 0 To AppccDataSet.Control.Rows.Count - 1
            If AppccDataSet.Control.Rows(vf).Item("Codigo") = CodigoU Then 'Verifica el código para modificar el campo en el código que corresponde, si no el registro
                AppccDataSet.Control.Rows(vf).Item("MedidaCorrectiva") = TxMeCo.Text  'Modifica
                AppccDataSet.Control.Rows(vf).Item("Visado") = True  'Modifica
            End If
        Next
        ' Update must come before Fill, or the reload would discard the pending edits.
        ControlTableAdapter.Update(AppccDataSet.Control) 'Guarda el registro en la tabla
        ControlTableAdapter.Fill(AppccDataSet.Control)  'Actualiza el origen de datos
    End Sub

    Private Sub BtnVisar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnVisar.Click
        If BtnVisar.Text = "&Visar" Then
            BtnCancelar.Text = "&Cancelar"
            TxMeCo.Enabled = True
            BtnVisar.Text = "&Guardar"
        ElseIf BtnVisar.Text = "&Guardar" Then
            ' Saving is refused only when cell 3 is False and the trimmed text is empty. With cell
            ' 3 True, an empty text still saves.
            If FrmAPPCC.DgConsulta.CurrentRow.Cells(3).Value = False And Trim(TxMeCo.Text) = "" Then
                MsgBox("El Registro no es satisfactorio, por favor escriba la respectiva observación", 48, "Falta Observación")
            Else
                BtnCancelar.Text = "&Cerrar"
                TxMeCo.Enabled = False
                NuevoControl()
                BtnVisar.Text = "&Modificar Visado"
                ' Reloading Consulta resets the main grid's position, so Find moves it back to the
                ' row with Control_Codigo equal to CodigoU.
                FrmAPPCC.ConsultaTableAdapter.Fill(FrmAPPCC.AppccDataSet.Consulta)  'Actualiza el origen de datos
                FrmAPPCC.ConsultaBindingSource.Position = FrmAPPCC.ConsultaBindingSource.Find("Control_Codigo", CodigoU)
            End If
        ElseIf BtnVisar.Text = "&Modificar Visado" Then
            BtnCancelar.Text = "&Cancelar"
            TxMeCo.Enabled = True
            BtnVisar.Text = "&Guardar"
        End If
    End Sub
End Class
