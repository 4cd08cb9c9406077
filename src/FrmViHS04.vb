''' <summary>
''' Shows the record selected in FrmAPPCC's DgConsulta grid so it can be reviewed, with an optional
''' corrective note that is saved and the record marked as Visado. Load fills the Control and HS04
''' tables, filters the bound rows by the code in the selected row's column 8, highlights rows and
''' sets the heading. BtnVisar's caption acts as the form's state: &amp;Visar or &amp;Modificar
''' Visado enables editing, and &amp;Guardar saves through NuevoControl and refreshes the parent
''' grid. BtnCancelar either closes the form or restores the values from the parent grid.
''' </summary>
Public Class FrmViHS04

    Private Sub FrmViHS04_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Control must be loaded here because NuevoControl later searches these rows for CodigoU.
        Me.ControlTableAdapter.Fill(Me.AppccDataSet.Control)
        Me.HS04TableAdapter.Fill(Me.AppccDataSet.HS04)
        CodigoU = FrmAPPCC.DgConsulta.CurrentRow.Cells(8).Value
        BindingSource.Filter = "Codigo ='" & FrmAPPCC.DgConsulta.CurrentRow.Cells(8).Value & "'"
        For Fila = 0 To DGHEU1.Rows.Count - 1
            ' This runs after the filter, so only the rows being displayed are checked.
            If DGHEU1.Rows(Fila).Cells(3).Value = False Then
                DGHEU1.Rows(Fila).DefaultCellStyle.BackColor = Color.Yellow
            End If
        Next
        ' When column 4 is True, the record counts as already reviewed: its saved note from column
        ' 7 is shown and the button starts in modify mode.
        If FrmAPPCC.DgConsulta.CurrentRow.Cells(4).Value = True Then
            TxMeCo.Text = FrmAPPCC.DgConsulta.CurrentRow.Cells(7).Value
            BtnVisar.Text = "&Modificar Visado"

        End If
        ' The 17th character of the code picks the heading. Any value other than 1, 2 or 3 leaves
        ' Label3 unchanged.
        If Mid(FrmAPPCC.DgConsulta.CurrentRow.Cells(8).Value, 17, 1) = "1" Then
            Label3.Text = "ALMACEN DE MATERIA PRIMA"
        End If
        If Mid(FrmAPPCC.DgConsulta.CurrentRow.Cells(8).Value, 17, 1) = "2" Then
            Label3.Text = "ALMACEN DE PRODUCTO TERMINADO"
        End If
        If Mid(FrmAPPCC.DgConsulta.CurrentRow.Cells(8).Value, 17, 1) = "3" Then
            Label3.Text = "SISTEMA DE REFRIGERACIÓN"
        End If
    End Sub

    Private Sub BtnVisar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnVisar.Click
        If BtnVisar.Text = "&Visar" Then
            BtnCancelar.Text = "&Cancelar"
            TxMeCo.Enabled = True
            BtnVisar.Text = "&Guardar"
        ElseIf BtnVisar.Text = "&Guardar" Then
            ' Saving is refused only when column 3 is False and the note is blank or whitespace.
            ' Otherwise an empty note is still saved.
            If FrmAPPCC.DgConsulta.CurrentRow.Cells(3).Value = False And Trim(TxMeCo.Text) = "" Then
                MsgBox("El Registro no es satisfactorio, por favor escriba la respectiva observación", MsgBoxStyle.Exclamation, "Falta Observación")
            Else
                BtnCancelar.Text = "&Cerrar"
                TxMeCo.Enabled = False
                Call NuevoControl()
                BtnVisar.Text = "&Modificar Visado"

                ' Reloading Consulta and finding Control_Codigo again puts the parent grid back on
                ' the same record, so its CurrentRow stays valid.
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
        For Fila = 0 To AppccDataSet.Control.Rows.Count - 1
            ' Every row whose code matches is updated. If none matches, Update and Fill still run
            ' with nothing changed.
            If AppccDataSet.Control.Rows(Fila).Item("Codigo") = CodigoU Then
                AppccDataSet.Control.Rows(Fila).Item("MedidaCorrectiva") = TxMeCo.Text
                AppccDataSet.Control.Rows(Fila).Item("Visado") = True

            End If
        Next
        ' Update writes the edits to the database, then Fill reloads the table.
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
            ' Cancelling throws away the edits by copying the note back from column 7 and choosing
            ' the caption from column 4, as Load does.
            TxMeCo.Text = FrmAPPCC.DgConsulta.CurrentRow.Cells(7).Value.ToString
            If FrmAPPCC.DgConsulta.CurrentRow.Cells(4).Value = True Then
                TxMeCo.Text = FrmAPPCC.DgConsulta.CurrentRow.Cells(7).Value
                BtnVisar.Text = "&Modificar Visado"

            Else
                BtnVisar.Text = "&Visar"

            End If

        End If
    End Sub
End Class
