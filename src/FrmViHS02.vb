''' <summary>
''' Shows one HS02 reading, chosen by the code in cell 8 of the main form's current grid row, and
''' lets the user record a second reading and a corrective measure. BtnVisar's caption drives the
''' flow: "&amp;Visar" or "&amp;Modificar Visado" enables editing and becomes "&amp;Guardar", and
''' "&amp;Guardar" validates and saves. BtnCancelar's caption picks between reverting to read-only
''' ("&amp;Cancelar") and closing ("&amp;Cerrar"). The satisfactoriovalue field gates saving. A save
''' writes HS02, then Control, then refreshes and repositions the main form's query.
''' </summary>
Public Class FrmViHS02
    ''' <summary>
    ''' True only while MaskedTextBox2 reads between 0.3 and 0.5 inclusive; Guardar refuses to save
    ''' while it is False.
    ''' </summary>
    Private satisfactoriovalue As Boolean
    Private Sub MaskedTextBox2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles MaskedTextBox2.KeyPress
        ' Enter (character code 13) moves the cursor on to the corrective-measure box.
        If (Asc(e.KeyChar) = 13) Then
            TxMeCo.Focus()
        End If
    End Sub

    Private Sub MaskedTextBox2_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles MaskedTextBox2.TextChanged
        ' Both limits count as satisfactory. The mask shows the culture's decimal sign ("0,4" under
        ' es-ES), which Val reads only as a point: "0,4" is 0.4 (good) and "0,6" is 0.6 (out of
        ' range); blank text gives 0 and is flagged.
        If ((Val(Replace(MaskedTextBox2.Text, ",", ".")) > 0.5) Or (Val(Replace(MaskedTextBox2.Text, ",", ".")) < 0.3)) Then
            PictureBox2.BackgroundImage = My.Resources.malo
            satisfactoriovalue = False
        Else
            PictureBox2.BackgroundImage = My.Resources.Bueno
            satisfactoriovalue = True
        End If
    End Sub

    Private Sub FrmViHS02_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Both tables are filled here because this loop and NuevoControl search them in memory.
        Me.HS02TableAdapter.Fill(Me.APPCCDataSet.HS02)
        Me.ControlTableAdapter.Fill(Me.APPCCDataSet.Control)

        For FilasHS02 As Integer = 0 To APPCCDataSet.HS02.Rows.Count - 1 Step 1
            ' Column 1 of each HS02 row is compared with the code; if several rows match, the last
            ' one's values stay in the boxes.
            If APPCCDataSet.HS02.Rows(FilasHS02).Item(1) = FrmAPPCC.DgConsulta.CurrentRow.Cells(8).Value Then


                MaskedTextBox1.Text = APPCCDataSet.HS02.Rows(FilasHS02).Item(4)
                TextBox1.Text = APPCCDataSet.HS02.Rows(FilasHS02).Item(3)
                MaskedTextBox2.Text = APPCCDataSet.HS02.Rows(FilasHS02).Item(6)

            End If
        Next
        ' Cell 4 True means the record is already endorsed, so the stored corrective measure is
        ' shown and the button offers modification.
        If FrmAPPCC.DgConsulta.CurrentRow.Cells(4).Value = True Then
            TxMeCo.Text = FrmAPPCC.DgConsulta.CurrentRow.Cells(7).Value   'MEDIDA CORRECTIVA
            BtnVisar.Text = "&Modificar Visado"
        End If
        ' CodigoU is not declared in this class; it is read again by NuevoControl and when
        ' repositioning the main grid after a save.
        CodigoU = FrmAPPCC.DgConsulta.CurrentRow.Cells(8).Value
        ' Applies the same 0.3 to 0.5 rule to the first reading, but only to colour PictureBox1;
        ' it never affects saving.
        If ((Val(Replace(MaskedTextBox1.Text, ",", ".")) > 0.5) Or (Val(Replace(MaskedTextBox1.Text, ",", ".")) < 0.3)) Then
            PictureBox1.BackgroundImage = My.Resources.malo
        Else
            PictureBox1.BackgroundImage = My.Resources.Bueno

        End If

    End Sub
    Private Sub BtnCancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCancelar.Click
        If BtnCancelar.Text = "&Cerrar" Then
            FrmAPPCC.Enabled = True
            FrmAPPCC.Focus()
            Me.Close()
        Else

            ' Reverting reloads the corrective measure from the grid, discarding typed text, but
            ' leaves MaskedTextBox2's text as edited.
            TxMeCo.Enabled = False
            BtnCancelar.Text = "&Cerrar"
            MaskedTextBox2.Enabled = False
            If FrmAPPCC.DgConsulta.CurrentRow.Cells(4).Value = True Then
                TxMeCo.Text = FrmAPPCC.DgConsulta.CurrentRow.Cells(7).Value.ToString  'MEDIDA CORRECTIVA
                BtnVisar.Text = "&Modificar Visado"
            Else
                BtnVisar.Text = "&Visar"
            End If
        End If
    End Sub


    Private Sub NuevoControl()
        For fila As Integer = 0 To APPCCDataSet.Control.Rows.Count - 1 Step 1
            ' Every Control row with this code is endorsed and given the corrective measure;
            ' Update writes the changes, then Fill reloads the table.
            If APPCCDataSet.Control.Rows(fila).Item("Codigo") = CodigoU Then
                APPCCDataSet.Control.Rows(fila).Item("MedidaCorrectiva") = TxMeCo.Text  'MEDIDA CORRECTIVA
                APPCCDataSet.Control.Rows(fila).Item("Visado") = True
            End If
        Next
        Me.ControlTableAdapter.Update(APPCCDataSet.Control)
        Me.ControlTableAdapter.Fill(APPCCDataSet.Control)
    End Sub
    Private Sub BtnVisar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnVisar.Click
        If BtnVisar.Text = "&Visar" Then


            BtnCancelar.Text = "&Cancelar"
            TxMeCo.Enabled = True
            MaskedTextBox2.Enabled = True
            BtnVisar.Text = "&Guardar"
            MaskedTextBox2.Focus()
            ' Recomputes the flag from the current text on entering edit mode, so Guardar judges
            ' the value as it stands.
            If ((Val(Replace(MaskedTextBox2.Text, ",", ".")) > 0.5) Or (Val(Replace(MaskedTextBox2.Text, ",", ".")) < 0.3)) Then
                satisfactoriovalue = False
            Else
                satisfactoriovalue = True
            End If
        ElseIf BtnVisar.Text = "&Guardar" Then
            If satisfactoriovalue = False Then
                MsgBox("La lectura aun esta fuera de los rangos permisivos" + vbLf + vbCr + "por favor tome las medidas requeridas y vuelva a tomar la lectura de cloro del tanque", vbExclamation, "HACCP - Empresa Ejemplo")
                Exit Sub
            End If
            ' Cell 3 False marks an unsatisfactory record, which needs a corrective measure; Trim
            ' makes whitespace-only text count as blank.
            If FrmAPPCC.DgConsulta.CurrentRow.Cells(3).Value = False And Trim(TxMeCo.Text) = "" Then
                MsgBox("El Registro no es satisfactorio, por favor escriba la respectiva acción correctiva", vbExclamation, "HACCP - Empresa Ejemplo")
            Else
                For FilasHS02 As Integer = 0 To APPCCDataSet.HS02.Rows.Count - 1 Step 1
                    If APPCCDataSet.HS02.Rows(FilasHS02).Item(1) = FrmAPPCC.DgConsulta.CurrentRow.Cells(8).Value Then
                        ' Column 6 receives the new reading and column 5 is set True for the
                        ' matching rows.
                        APPCCDataSet.HS02.Rows(FilasHS02).Item(6) = MaskedTextBox2.Text
                        APPCCDataSet.HS02.Rows(FilasHS02).Item(5) = True
                    End If
                Next
                HS02TableAdapter.Update(APPCCDataSet.HS02)
                HS02TableAdapter.Fill(APPCCDataSet.HS02)

                BtnCancelar.Text = "&Cerrar"
                TxMeCo.Enabled = False
                NuevoControl()
                MaskedTextBox2.Enabled = False
                BtnVisar.Text = "&Modificar Visado"
                ' Refills the main form's query so its grid shows the endorsement, then moves to
                ' the row whose Control_Codigo equals CodigoU.
                FrmAPPCC.ConsultaTableAdapter.Fill(FrmAPPCC.AppccDataSet.Consulta)
                FrmAPPCC.ConsultaBindingSource.Position = FrmAPPCC.ConsultaBindingSource.Find("Control_Codigo", CodigoU)
            End If
        ElseIf BtnVisar.Text = "&Modificar Visado" Then
            ' Unlike Visar, this path keeps satisfactoriovalue as last set rather than recomputing
            ' it.
            MaskedTextBox2.Enabled = True
            BtnCancelar.Text = "&Cancelar"
            TxMeCo.Enabled = True
            BtnVisar.Text = "&Guardar"
        End If

    End Sub
End Class
