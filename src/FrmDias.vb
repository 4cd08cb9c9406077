''' <summary>
''' Asks for a day count and appends an Informes row whose Codigo is "Calib - " plus the number of
''' existing rows whose Codigo starts with "Calib", storing the days in Categoría. After saving, it
''' reloads both its own table and FrmCalib's table, re-enables FrmCalib and closes.
''' </summary>
Public Class FrmDias
    Private Sub TextBox2_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox2.KeyPress
        Dim Tecla As Short
        Tecla = Asc(e.KeyChar)
        ' A return of 0 from SoloNumeros marks the key as rejected, and setting Handled drops it.
        Tecla = SoloNumeros(Tecla)
        If Tecla = 0 Then
            e.Handled = True
        End If
    End Sub

    Private Sub FrmDias_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Me.InformesTableAdapter.Fill(Me.AppccDataSet.Informes)
        TextBox1.Text = FrmCalib.ComboBox1.Text
        TextBox2.Focus()
    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        ' Val reads only a leading number, so empty or non-numeric text gives 0 and is refused.
        If Val(TextBox2.Text) = 0 Then
            MsgBox("La cantidad de días debe ser mayor a cero", MsgBoxStyle.Information, "HACCP - LanlaLin")
            TextBox2.Focus()
            Return
        End If
        Dim Ii As Integer
        Dim Hharina As APPCCDataSet1.InformesRow
        Dim Nid As Integer = 0

        Hharina = AppccDataSet.Informes.NewInformesRow

        Hharina.Informe = UCase(InformeU)

        For Ii = 0 To AppccDataSet.Informes.Rows.Count - 1
            If Mid(AppccDataSet.Informes.Rows(Ii).Item("Codigo"), 1, 5) = "Calib" Then Nid = Nid + 1
        Next

        ' For example, 3 existing "Calib" rows give "Calib - 03", and 11 give "Calib - 11".
        If Nid < 10 Then
            Hharina.Codigo = "Calib - 0" + CStr(Nid)
        Else
            Hharina.Codigo = "Calib - " + CStr(Nid)
        End If

        ' Val normalises the entry, so "007" is stored as "7".
        Hharina.Categoría = CStr(Val(TextBox2.Text))
        AppccDataSet.Informes.Rows.Add(Hharina)

        InformesTableAdapter.Update(AppccDataSet.Informes)
        InformesTableAdapter.Fill(AppccDataSet.Informes)

        FrmCalib.InformesTableAdapter.Fill(FrmCalib.APPCCDataSet.Informes)
        FrmCalib.Enabled = True
        FrmCalib.Focus()
        Me.Close()

    End Sub
End Class
