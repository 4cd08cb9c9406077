''' <summary>
''' Shows the record selected in FrmAPPCC's DgConsulta grid and lets the user sign it off with a
''' corrective measure. On load, the record code goes into the shared CodigoU, the HS13 and Control
''' tables are filled, and rows that are not satisfactory are highlighted. BtnVisar steps by its
''' caption from Visar or Modificar Visado to Guardar, and BtnCancelar, captioned Cancelar while
''' editing, puts the stored text and captions back. Saving goes through NuevoControl and then
''' refills FrmAPPCC's Consulta table, so FrmAPPCC must still have a current row.
''' </summary>
Public Class FrmViHS13

    Private Sub FrmViMS13_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        CodigoU = FrmAPPCC.DgConsulta.CurrentRow.Cells(8).Value
        Me.HS13TableAdapter.Fill(Me.APPCCDataSet.HS13)
        Me.ControlTableAdapter.Fill(Me.APPCCDataSet.Control)
        ' The 16th character of the code picks the shift label; for example "2" shows "Tarde
        ' Panadería", and any other value leaves Label2 as designed.
        If Mid(CodigoU, 16, 1) = "1" Then Label2.Text = "Mañana Panadería"
        If Mid(CodigoU, 16, 1) = "2" Then Label2.Text = "Tarde Panadería"
        If Mid(CodigoU, 16, 1) = "3" Then Label2.Text = "Mañana Pastelería"

        ' The filter is applied before the loop, so only this record's rows are counted and
        ' coloured.
        BindingSource.Filter = "codigo ='" & FrmAPPCC.DgConsulta.CurrentRow.Cells(8).Value & "'"
        For i As Integer = 0 To DgControlPlagas.Rows.Count - 1
            If DgControlPlagas.Rows(i).Cells("SatisfactorioDataGridViewCheckBoxColumn").Value = False Then
                DgControlPlagas.Rows(i).DefaultCellStyle.BackColor = Color.Aquamarine
            End If
        Next


        ' Cell 4 true marks an already signed-off record, so its saved measure from cell 7 is
        ' shown.
        If FrmAPPCC.DgConsulta.CurrentRow.Cells(4).Value = True Then
            TxMeCo.Text = FrmAPPCC.DgConsulta.CurrentRow.Cells(7).Value.ToString()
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
            ' Cancelling drops the edit by reloading the saved measure.
            TxMeCo.Text = FrmAPPCC.DgConsulta.CurrentRow.Cells(7).Value.ToString()
            If FrmAPPCC.DgConsulta.CurrentRow.Cells(4).Value = True Then
                TxMeCo.Text = FrmAPPCC.DgConsulta.CurrentRow.Cells(7).Value.ToString()
                BtnVisar.Text = "&Modificar Visado"
            Else
                BtnVisar.Text = "&Visar"
            End If
        End If
    End Sub

    Private Sub NuevoControl()

        For i As Integer = 0 To APPCCDataSet.Control.Rows.Count - 1
            ' Every Control row with this code is updated, not just the first match.
            If APPCCDataSet.Control.Rows(i)("Codigo") = CodigoU Then
                APPCCDataSet.Control.Rows(i)("MedidaCorrectiva") = TxMeCo.Text
                APPCCDataSet.Control.Rows(i)("Visado") = True
            End If
        Next

        Me.ControlTableAdapter.Update(APPCCDataSet.Control)
        ' Refilling after Update reloads the table from the database.
        Me.ControlTableAdapter.Fill(APPCCDataSet.Control)

    End Sub

    Private Sub BtnVisar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnVisar.Click

        If BtnVisar.Text = "&Visar" Then

            BtnCancelar.Text = "&Cancelar"

            TxMeCo.Enabled = True
            BtnVisar.Text = "&Guardar"

        Else
            If BtnVisar.Text = "&Guardar" Then
                ' An unsatisfactory record (cell 3 false) needs a measure; text of only spaces
                ' counts as empty.
                If FrmAPPCC.DgConsulta.CurrentRow.Cells(3).Value = False And Trim(TxMeCo.Text) = "" Then
                    MsgBox("El Registro no es satisfactorio, por favor escriba la respectiva observación", MsgBoxStyle.Exclamation, "Falta Observación")
                Else
                    BtnCancelar.Text = "&Cerrar"
                    TxMeCo.Enabled = False

                    NuevoControl()

                    BtnVisar.Text = "&Modificar Visado"
                    FrmAPPCC.ConsultaTableAdapter.Fill(FrmAPPCC.AppccDataSet.Consulta)
                    ' Moves the consultation grid back to the record just saved.
                    FrmAPPCC.ConsultaBindingSource.Position = FrmAPPCC.ConsultaBindingSource.Find("Control_Codigo", CodigoU)
                End If
            Else
                If BtnVisar.Text = "&Modificar Visado" Then
                    BtnCancelar.Text = "&Cancelar"
                    TxMeCo.Enabled = True
                    BtnVisar.Text = "&Guardar"
                End If
            End If
        End If
    End Sub

End Class
