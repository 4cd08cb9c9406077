''' <summary>
''' Shows the checks of the control record selected in FrmAPPCC's grid and lets the user sign it off
''' with a corrective measure. Load takes the record code from cell 8 into CodigoU, filters and
''' shades the checks, and reads cells 3, 4 and 7 of the same row. The captions of BtnVisar and
''' BtnCancelar hold the form's mode: Visar or Modificar Visado leads to Guardar, which saves
''' through NuevoControl. Cancelar restores the stored values, and Cerrar closes the form and hands
''' control back to FrmAPPCC.
''' </summary>
Public Class FrmViHS10

    Private Sub FrmViMS10_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        CodigoU = FrmAPPCC.DgConsulta.CurrentRow.Cells(8).Value
        '=== Rellenar dGrif ===
        Me.HS10TableAdapter.Fill(Me.APPCCDataSet.HS10)
        '=== COMPRUEBA CONTROL ===
        Me.ControlTableAdapter.Fill(Me.APPCCDataSet.Control)
        ' The 16th character of the code picks the shift label; for example, "3" shows "Mañana
        ' Pastelería", and any other character leaves Label2 as it is.
        If Mid(CodigoU, 16, 1) = "1" Then Me.Label2.Text = "Mañana Panadería"
        If Mid(CodigoU, 16, 1) = "2" Then Me.Label2.Text = "Tarde Panadería"
        If Mid(CodigoU, 16, 1) = "3" Then Me.Label2.Text = "Mañana Pastelería"
        '=== ACTUALIZA COMPROBACIONES ===
        Me.BindingSource.Filter = "codigo ='" & FrmAPPCC.DgConsulta.CurrentRow.Cells(8).Value & "'"
        '=== PINTA ZONAS NO SATISFACTORIAS ===
        For I = 0 To Me.DgControlPlagas.Rows.Count - 1
            ' Rows whose Satisfactorio box is unticked are painted Aquamarine.
            If Me.DgControlPlagas.Rows(I).Cells("SatisfactorioDataGridViewCheckBoxColumn").Value = False Then
                Me.DgControlPlagas.Rows(I).DefaultCellStyle.BackColor = Color.Aquamarine
            End If
        Next I
        '=== POSICIONA ===
        If FrmAPPCC.DgConsulta.CurrentRow.Cells(4).Value = True Then
            ' Cell 4 true means the record is already signed off, so the stored measure from cell
            ' 7 is shown and the button offers modification.
            Me.TxMeCo.Text = FrmAPPCC.DgConsulta.CurrentRow.Cells(7).Value.ToString
            Me.BtnVisar.Text = "&Modificar Visado"
        End If
    End Sub

    Private Sub BtnCancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCancelar.Click
        ' A caption of "&Cerrar" means no edit is in progress, so the form closes.
        If Me.BtnCancelar.Text = "&Cerrar" Then
            FrmAPPCC.Enabled = True
            FrmAPPCC.Focus()
            Me.Close()
        Else
            ' Cancelling an edit locks the box and reloads the stored measure, dropping whatever
            ' was typed.
            Me.TxMeCo.Enabled = False
            Me.BtnCancelar.Text = "&Cerrar"
            Me.TxMeCo.Text = FrmAPPCC.DgConsulta.CurrentRow.Cells(7).Value.ToString
            '=== POSICIONA ===
            If FrmAPPCC.DgConsulta.CurrentRow.Cells(4).Value = True Then
                Me.TxMeCo.Text = FrmAPPCC.DgConsulta.CurrentRow.Cells(7).Value.ToString
                Me.BtnVisar.Text = "&Modificar Visado"
            Else
                Me.BtnVisar.Text = "&Visar"
            End If
        End If
    End Sub
    Private Sub NuevoControl()
        ' Every Control row whose Codigo equals CodigoU gets the measure and Visado set. Update
        ' then writes the changes, and Fill reloads the table.
        For Rows = 0 To Me.APPCCDataSet.Control.Rows.Count - 1
            If Me.APPCCDataSet.Control.Rows(Rows)("Codigo") = CodigoU Then
                Me.APPCCDataSet.Control.Rows(Rows)("MedidaCorrectiva") = Me.TxMeCo.Text
                Me.APPCCDataSet.Control.Rows(Rows)("Visado") = True
            End If
        Next
        Me.ControlTableAdapter.Update(Me.APPCCDataSet.Control)
        Me.ControlTableAdapter.Fill(Me.APPCCDataSet.Control)
    End Sub
    Private Sub BtnVisar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnVisar.Click
        If Me.BtnVisar.Text = "&Visar" Then
            Me.BtnCancelar.Text = "&Cancelar"
            Me.TxMeCo.Enabled = True
            Me.BtnVisar.Text = "&Guardar"
        ElseIf Me.BtnVisar.Text = "&Guardar" Then
            ' An unsatisfactory record (cell 3 false) needs a non-blank measure. Text with only
            ' spaces counts as blank, so the form stays in Guardar mode.
            If FrmAPPCC.DgConsulta.CurrentRow.Cells(3).Value = False And Trim(Me.TxMeCo.Text) = "" Then
                MsgBox("El Registro no es satisfactorio, por favor escriba la respectiva observación", MsgBoxStyle.Exclamation + MsgBoxStyle.ApplicationModal, "Falta Observación")
            Else
                Me.BtnCancelar.Text = "&Cerrar"
                Me.TxMeCo.Enabled = False
                '=== GUARDA CONTROL ===
                NuevoControl()
                Me.BtnVisar.Text = "&Modificar Visado"
                '=== REFRESCA DATAGRIF CONTROL ===
                FrmAPPCC.ConsultaTableAdapter.Fill(FrmAPPCC.AppccDataSet.Consulta)
                FrmAPPCC.ConsultaBindingSource.Position = FrmAPPCC.ConsultaBindingSource.Find("Control_Codigo", CodigoU)
            End If
        ElseIf Me.BtnVisar.Text = "&Modificar Visado" Then
            Me.BtnCancelar.Text = "&Cancelar"
            Me.TxMeCo.Enabled = True
            Me.BtnVisar.Text = "&Guardar"
        End If

    End Sub
End Class
