' Marks the record for the currently selected tab as satisfactory in the in-memory HS16 table.
' Each tab index from 0 to 8 pairs with one code value, CodHS161 through CodHS169. The click
' handler scans every row of APPCCDataSet.HS16 and sets Satisfactorio to True wherever the row's
' Codigo text equals the code for the active tab. This handler changes the DataSet only and does
' not write anything to a database.
Partial Public Class FrmHS16
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Only the branch for TabControl1.SelectedIndex runs. An index outside 0 to 8, such as -1 when
    ''' no tab is selected, changes nothing.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If TabControl1.SelectedIndex = 0 Then
            ' The loop never exits early, so every matching row is set, not just the first. For
            ' example, if CodHS161 is "A" and the Codigo values are "A", "B", "A", then rows 0 and
            ' 2 become True and row 1 is left unchanged.
            For i = 0 To APPCCDataSet.HS16.Rows.Count - 1
                If APPCCDataSet.HS16.Rows(i).Item("Codigo").ToString = CodHS161 Then
                    ' Assigning the item marks an unchanged DataRow as Modified, so a later update
                    ' of the table would include it.
                    APPCCDataSet.HS16.Rows(i).Item("Satisfactorio") = True
                End If
            Next
        End If

        If TabControl1.SelectedIndex = 1 Then
            For i = 0 To APPCCDataSet.HS16.Rows.Count - 1
                If APPCCDataSet.HS16.Rows(i).Item("Codigo").ToString = CodHS162 Then
                    APPCCDataSet.HS16.Rows(i).Item("Satisfactorio") = True
                End If
            Next
        End If

        If TabControl1.SelectedIndex = 2 Then
            For i = 0 To APPCCDataSet.HS16.Rows.Count - 1
                If APPCCDataSet.HS16.Rows(i).Item("Codigo").ToString = CodHS163 Then
                    APPCCDataSet.HS16.Rows(i).Item("Satisfactorio") = True
                End If
            Next
        End If

        If TabControl1.SelectedIndex = 3 Then
            For i = 0 To APPCCDataSet.HS16.Rows.Count - 1
                If APPCCDataSet.HS16.Rows(i).Item("Codigo").ToString = CodHS164 Then
                    APPCCDataSet.HS16.Rows(i).Item("Satisfactorio") = True
                End If
            Next
        End If

        If TabControl1.SelectedIndex = 4 Then
            For i = 0 To APPCCDataSet.HS16.Rows.Count - 1
                If APPCCDataSet.HS16.Rows(i).Item("Codigo").ToString = CodHS165 Then
                    APPCCDataSet.HS16.Rows(i).Item("Satisfactorio") = True
                End If
            Next
        End If

        If TabControl1.SelectedIndex = 5 Then
            For i = 0 To APPCCDataSet.HS16.Rows.Count - 1
                If APPCCDataSet.HS16.Rows(i).Item("Codigo").ToString = CodHS166 Then
                    APPCCDataSet.HS16.Rows(i).Item("Satisfactorio") = True
                End If
            Next
        End If

        If TabControl1.SelectedIndex = 6 Then
            For i = 0 To APPCCDataSet.HS16.Rows.Count - 1
                If APPCCDataSet.HS16.Rows(i).Item("Codigo").ToString = CodHS167 Then
                    APPCCDataSet.HS16.Rows(i).Item("Satisfactorio") = True
                End If
            Next
        End If

        If TabControl1.SelectedIndex = 7 Then
            For i = 0 To APPCCDataSet.HS16.Rows.Count - 1
                If APPCCDataSet.HS16.Rows(i).Item("Codigo").ToString = CodHS168 Then
                    APPCCDataSet.HS16.Rows(i).Item("Satisfactorio") = True
                End If
            Next
        End If

        ' Index 8 is the last tab handled, so a tenth tab would need its own branch.
        If TabControl1.SelectedIndex = 8 Then
            For i = 0 To APPCCDataSet.HS16.Rows.Count - 1
                If APPCCDataSet.HS16.Rows(i).Item("Codigo").ToString = CodHS169 Then
                    APPCCDataSet.HS16.Rows(i).Item("Satisfactorio") = True
                End If
            Next
        End If

    End Sub
End Class
