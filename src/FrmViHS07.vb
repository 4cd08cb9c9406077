''' <summary>
''' Shows the inspection rows for the record selected in FrmAPPCC's DgConsulta grid and lets the
''' user sign that record off with a corrective-measure text. The load handler keeps the record's
''' code in CodigoU, filters the data to that code and colours the grid rows. BtnVisar's caption
''' acts as a state flag: BtnVisar_Click and BtnCancelar_Click switch it between viewing, editing
''' and saved states. Saving goes through NuevoControl, then FrmAPPCC's Consulta data is reloaded
''' and moved back to the same code. Closing re-enables FrmAPPCC.
''' </summary>
Public Class FrmViHS07


    Private Sub FrmVihs07_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ControlTableAdapter.Fill(APPCCDataSet.Control)
        Me.HS07TableAdapter.Fill(Me.APPCCDataSet.HS07)
        CodigoU = FrmAPPCC.DgConsulta.CurrentRow.Cells(8).Value
        LbResponsable.Text = ResponsableLogin
        LbFecha.Text = Date.Today.Date
        ' Single quotes in the code are doubled, so a value such as O'B gives codigo ='O''B' and
        ' stays a valid filter literal.
        BindingSource.Filter = "codigo =" & "'" & Replace(CStr(FrmAPPCC.DgConsulta.CurrentRow().Cells(8).Value), "'", "''") & "'"


        Dim fila, g, h, j, k As Integer
        ' A row turns aquamarine if any of cells 4, 5, 6 or 7 holds False. The four loops only
        ' ever set the colour and never clear it.
        For fila = 0 To DgControlPlagas.Rows.Count - 1
            If DgControlPlagas.Rows(fila).Cells(4).Value = False Then
                DgControlPlagas.Rows(fila).DefaultCellStyle.BackColor = Color.Aquamarine
            End If
        Next

        For g = 0 To DgControlPlagas.Rows.Count - 1
            If DgControlPlagas.Rows(g).Cells(7).Value = False Then
                DgControlPlagas.Rows(g).DefaultCellStyle.BackColor = Color.Aquamarine
            End If
        Next
        For h = 0 To DgControlPlagas.Rows.Count - 1
            If DgControlPlagas.Rows(h).Cells(6).Value = False Then
                DgControlPlagas.Rows(h).DefaultCellStyle.BackColor = Color.Aquamarine
            End If
        Next
        For j = 0 To DgControlPlagas.Rows.Count - 1
            If DgControlPlagas.Rows(j).Cells(5).Value = False Then
                DgControlPlagas.Rows(j).DefaultCellStyle.BackColor = Color.Aquamarine
            End If
        Next
        ' Cell 4 of the selected record marks it as already signed. In that case the stored
        ' measure from cell 7 is shown and the button offers modification.
        If FrmAPPCC.DgConsulta.CurrentRow().Cells(4).Value = True Then
            TxMeCo.Text = FrmAPPCC.DgConsulta.CurrentRow().Cells(7).Value.ToString
            BtnVisar.Text = "&Modificar Visado"
        End If
        ' Cell 1 is overwritten with a 1-based sequence number, so the third row shows 3.
        For k = 0 To DgControlPlagas.Rows.Count - 1
            DgControlPlagas.Rows(k).Cells(1).Value = k + 1
        Next k
    End Sub

    Private Sub BtnCancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCancelar.Click
        If BtnCancelar.Text = "&Cerrar" Then
            FrmAPPCC.Enabled = True
            FrmAPPCC.Focus()
            Me.Close()
        Else
            TxMeCo.Enabled = False
            BtnCancelar.Text = "&Cerrar"
            ' Cancelling an edit discards the typed text by reloading cell 7. It also restores the
            ' BtnVisar caption that matches the signed flag.
            TxMeCo.Text = FrmAPPCC.DgConsulta.CurrentRow().Cells(7).Value.ToString
            If FrmAPPCC.DgConsulta.CurrentRow().Cells(4).Value = True Then
                TxMeCo.Text = FrmAPPCC.DgConsulta.CurrentRow().Cells(7).Value.ToString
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
            ' When cell 3 is False, a blank or whitespace-only measure is rejected and the form
            ' stays in the Guardar state.
            If FrmAPPCC.DgConsulta.CurrentRow().Cells(3).Value = False And Trim(TxMeCo.Text) = "" Then
                MsgBox("El Registro no es satisfactorio, por favor escriba la respectiva observación", MsgBoxStyle.Exclamation, "Falta Observación")
                Exit Sub
            Else
                BtnCancelar.Text = "&Cerrar"
                TxMeCo.Enabled = False
                NuevoControl()
                BtnVisar.Text = "&Modificar Visado"
                FrmAPPCC.ConsultaTableAdapter.Fill(FrmAPPCC.AppccDataSet.Consulta)
                ' After the reload, Find on Control_Codigo with CodigoU moves the main form's
                ' cursor back to the edited record.
                FrmAPPCC.ConsultaBindingSource.Position = FrmAPPCC.ConsultaBindingSource.Find("Control_Codigo", CodigoU)
            End If

        ElseIf BtnVisar.Text = "&Modificar Visado" Then
            BtnCancelar.Text = "&Cancelar"
            TxMeCo.Enabled = True
            BtnVisar.Text = "&Guardar"
        End If
    End Sub
    Private Sub NuevoControl()
        Dim k As Integer
        For k = 0 To APPCCDataSet.Control.Rows.Count - 1
            ' Every Control row whose Codigo equals CodigoU is updated, not only the first one.
            If APPCCDataSet.Control.Rows(k)("Codigo") = CodigoU Then
                APPCCDataSet.Control.Rows(k)("MedidaCorrectiva") = TxMeCo.Text
                APPCCDataSet.Control.Rows(k)("Visado") = True
            End If
        Next
        ' Update writes the changed rows, and the following Fill reloads the table from the
        ' database.
        ControlTableAdapter.Update(APPCCDataSet.Control)
        ControlTableAdapter.Fill(APPCCDataSet.Control)

    End Sub
End Class
