''' <summary>
''' Shows the HS11 check rows of the control record selected in FrmAPPCC's consultation grid and
''' lets the user sign it off with a corrective measure. Load stores the selected row's code in
''' CodigoU, filters the grid to it and marks unsatisfactory rows. BtnVisar's caption is the form's
''' state: Visar or Modificar Visado opens editing as Guardar, and Guardar saves. BtnCancelar either
''' discards the edit or closes the form and re-enables FrmAPPCC.
''' </summary>
Public Class FrmViHS11
    Private Sub FrmViMS11_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        CodigoU = FrmAPPCC.DgConsulta.CurrentRow.Cells(8).Value

        Me.HS11TableAdapter.Fill(Me.APPCCDataSet.HS11)
        Me.ControlTableAdapter.Fill(Me.APPCCDataSet.Control)

        ' The 16th character of CodigoU picks the shift label, so a code whose 16th character is
        ' "2" shows "Tarde Panadería"; any other value leaves Label2 as designed.
        If Mid(CodigoU, 16, 1) = ("1") Then
            Me.Label2.Text = "Mañana Panadería"
        End If
        If Mid(CodigoU, 16, 1) = ("2") Then
            Me.Label2.Text = "Tarde Panadería"
        End If
        If Mid(CodigoU, 16, 1) = ("3") Then
            Me.Label2.Text = "Mañana Pastelería"
        End If

        Me.BindingSource.Filter = "codigo ='" & FrmAPPCC.DgConsulta.CurrentRow.Cells(8).Value & "'"
        ' Runs after the filter, so only this code's rows are checked; each row with Satisfactorio
        ' unchecked turns aquamarine.
        For i = 0 To DgControlPlagas.Rows.Count - 1
            If DgControlPlagas.Rows(i).Cells("SatisfactorioDataGridViewCheckBoxColumn").Value = False Then
                DgControlPlagas.Rows(i).DefaultCellStyle.BackColor = Color.Aquamarine
            End If
        Next
        ' Cells(4) true marks an already signed record, so its stored measure from Cells(7) is
        ' shown and the button offers modification.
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
            ' Cancelling an edit discards the typed text by reloading Cells(7) and restores the
            ' caption from the signed flag.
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
        ' Every Control row whose Codigo equals CodigoU gets the measure and Visado; Update must
        ' run before Fill, or the reload would drop the changes.
        For i = 0 To Me.APPCCDataSet.Control.Rows.Count - 1
            If Me.APPCCDataSet.Control.Rows(i).Item("Codigo") = CodigoU Then
                Me.APPCCDataSet.Control.Rows(i).Item("MedidaCorrectiva") = TxMeCo.Text
                Me.APPCCDataSet.Control.Rows(i).Item("Visado") = True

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
            ' Cells(3) false means the record was not satisfactory, so a blank measure is refused
            ' and the caption stays Guardar.
            If FrmAPPCC.DgConsulta.CurrentRow.Cells(3).Value = False And Trim(TxMeCo.Text) = "" Then
                MsgBox("El Registro no es satisfactorio, por favor escriba la respectiva observación", MsgBoxStyle.Exclamation, "Falta Observación")
            Else
                BtnCancelar.Text = "&Cerrar"
                TxMeCo.Enabled = False
                NuevoControl()
                BtnVisar.Text = "&Modificar Visado"
                ' Refilling Consulta shows the new sign-off, and Find moves the position back to
                ' this Control_Codigo so CurrentRow again points at it.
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
