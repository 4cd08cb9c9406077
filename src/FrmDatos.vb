''' <summary>
''' Maintains the Datos table rows of one category, whose T value is ModAPPCC.CodDatos, through a
''' grid that stays read-only until editing begins. The captions of Button1 and Button2 act as the
''' mode state. Button1 enters editing and then saves, writing the changes and removing rows whose
''' name is null or blank, while Button2 either cancels an edit or closes. On closing, the
''' category's names are reloaded into a list control of the form chosen by Cod, and that form is
''' re-enabled. TextBox1 narrows the grid by name through a LIKE filter built with EscaparLike.
''' </summary>
Public Class FrmDatos

    ''' <summary>
    ''' Each handler below declares its own local x, which hides this field within it.
    ''' </summary>
    Dim x As Integer = 0

    Private Sub FrmDatos_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' The whole Datos table is loaded, and only the BindingSource filter limits the grid to
        ' the current category.
        DatosTableAdapter.Fill(APPCCDataSet.Datos)

        BindingSource.Filter = "T=" & "'" & ModAPPCC.CodDatos & "'" 'codigo SNCB
        ' New rows start in this category, so the filter keeps them in view while they are typed.
        APPCCDataSet.Datos.Columns("T").DefaultValue = ModAPPCC.CodDatos

        DataGridView1.DefaultCellStyle.BackColor = Color.White
        DataGridView1.AlternatingRowsDefaultCellStyle.BackColor = Color.AliceBlue

    End Sub

    Private Sub DataGridView1_CellBeginEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellCancelEventArgs) Handles DataGridView1.CellBeginEdit
        ' Stamps the category into column 2 of the row being edited, so a row typed here keeps
        ' matching the T filter and is saved in this category.
        DataGridView1.CurrentRow.Cells(2).Value = ModAPPCC.CodDatos
        ' An edit in the last row leaves an empty row below it for the next name.
        If e.RowIndex = DataGridView1.Rows.Count - 1 Then APPCCDataSet.Datos.Rows.Add(Nothing, "", ModAPPCC.CodDatos)
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' The caption is the mode flag, so it must match exactly the texts set here, below and in
        ' Button2_Click, or the two branches stop alternating.
        If Button1.Text = "&Nuevo o Modificar" Then
            Button1.Text = "&Guardar"
            DataGridView1.ReadOnly = False
            ' Names are typed into an empty row of the list (the grid's new-row line loses them
            ' under Mono); the empty rows left are deleted when saving.
            APPCCDataSet.Datos.Rows.Add(Nothing, "", ModAPPCC.CodDatos)
            DataGridView1.Focus()
            ' Clearing the search text lets TextChanged reset the filter to the category with a
            ' match-all '%%' pattern, so the whole category shows while editing.
            TextBox1.Enabled = False
            TextBox1.Text = ""
            Button2.Text = "&Cancelar"
        Else
            Button2.Text = "&Cerrar"

            TextBox1.Enabled = True
            DataGridView1.ReadOnly = True
            ' Commits the cell still being typed into the data table; without it, Update would
            ' miss the last edit.
            BindingSource.EndEdit()

            Button1.Text = "&Nuevo o Modificar"

            ' Update writes the added, changed and deleted rows, and Fill then reloads the table
            ' so the clean-up passes below read what the database holds.
            DatosTableAdapter.Update(APPCCDataSet.Datos)
            DatosTableAdapter.Fill(APPCCDataSet.Datos)

            Dim x As Integer
            x = 0
            With APPCCDataSet.Datos
                Do While x <= .Rows.Count - 1
                    ' Rows with a null name are removed first, so the Trim pass below never
                    ' converts a DBNull, which would throw. The pass covers every loaded row of
                    ' every category. Each delete is written and the table refilled, after which
                    ' later rows shift down one index, so x steps back to recheck the same index.
                    ' Example: with names A, null, null, B, x=1 deletes; the refill gives A, null,
                    ' B; x=1 deletes again; then x=1 is B and the loop ends at x=2.
                    If .Rows(x)(1) Is System.DBNull.Value Then
                        .Rows(x).Delete()
                        DatosTableAdapter.Update(APPCCDataSet.Datos)
                        DatosTableAdapter.Fill(APPCCDataSet.Datos)
                        x = x - 1
                    End If
                    x = x + 1
                Loop
            End With

            'vacio
            x = 0
            With APPCCDataSet.Datos
                Do While x <= .Rows.Count - 1
                    ' Catches names that are empty or only spaces, such as the blank rows added
                    ' for typing, using the same delete, refill and step-back pattern.
                    If Trim(.Rows(x)(1)) = "" Then
                        .Rows(x).Delete()
                        DatosTableAdapter.Update(APPCCDataSet.Datos)
                        DatosTableAdapter.Fill(APPCCDataSet.Datos)
                        x = x - 1
                    End If
                    x = x + 1
                Loop
            End With


        End If
    End Sub

    ''' <summary>
    ''' Button2's caption gives the mode: "&amp;Cerrar" hands the category's names back to the
    ''' calling form and closes, while "&amp;Cancelar" abandons an edit.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        'cerrar puntos de muestra
        If Button2.Text = "&Cerrar" Then

            'actualizamos los elementos del combobox
            Dim x As Integer

            'Cerrar FrmHS02 (SNCB)
            If Cod = "HS02" Then
                ' Each list-refreshing Cod branch follows the same steps: re-enable the caller,
                ' clear its list control and refill it from the table rows whose T equals
                ' CodDatos.
                FrmHS02.Enabled = True
                FrmHS02.Focus()
                FrmHS02.Textbox1.Focus()
                FrmHS02.Textbox1.Items.Clear()
                ' The loop reads the DataTable rather than the grid, so the search filter from
                ' TextBox1 does not shorten the list.
                For x = 0 To APPCCDataSet.Datos.Rows.Count - 1
                    If APPCCDataSet.Datos.Rows(x)("T").ToString = CodDatos Then
                        FrmHS02.Textbox1.Items.Add(APPCCDataSet.Datos.Rows(x)("N").ToString) 'añadimos items
                    End If
                Next
                ' An empty category still gets one blank item, and the text is set blank.
                If FrmHS02.Textbox1.Items.Count = 0 Then
                    FrmHS02.Textbox1.Items.Add("") 'añadimos items
                    FrmHS02.Textbox1.Text = ""
                Else
                    ' The text comes from the grid's current row, column 1 (N), and from the first
                    ' item added above only when the grid shows no row.
                    FrmHS02.Textbox1.Text = TextoFilaActual(FrmHS02.Textbox1.Items(0).ToString) 'ponemos el 1º item
                End If
            End If

            'Cerrar FrmHS19 (Condiciones sanitarias de transporte)
            If Cod = "HS19" Then
                FrmHS19.Enabled = True
                FrmHS19.Focus()
                FrmHS19.ComboBox1.Focus()
                FrmHS19.ComboBox1.Items.Clear()
                For x = 0 To APPCCDataSet.Datos.Rows.Count - 1
                    If APPCCDataSet.Datos.Rows(x)("T").ToString = CodDatos Then
                        FrmHS19.ComboBox1.Items.Add(APPCCDataSet.Datos.Rows(x)("N").ToString) 'añadimos items
                    End If
                Next
                If FrmHS19.ComboBox1.Items.Count = 0 Then
                    FrmHS19.ComboBox1.Items.Add("") 'añadimos items
                    FrmHS19.ComboBox1.Text = ""
                Else
                    FrmHS19.ComboBox1.Text = TextoFilaActual(FrmHS19.ComboBox1.Items(0).ToString) 'ponemos el 1º item
                End If
            End If

            'Cerrar FrmHS20 (Actividades_seguimiento)
            If Cod = "HS201" Then
                FrmHS20.Enabled = True
                FrmHS20.Focus()
                FrmHS20.ComboBox1.Focus()
                FrmHS20.ComboBox1.Items.Clear()
                For x = 0 To APPCCDataSet.Datos.Rows.Count - 1
                    If APPCCDataSet.Datos.Rows(x)("T").ToString = CodDatos Then
                        FrmHS20.ComboBox1.Items.Add(APPCCDataSet.Datos.Rows(x)("N").ToString) 'añadimos items
                    End If
                Next
                If FrmHS20.ComboBox1.Items.Count = 0 Then
                    FrmHS20.ComboBox1.Items.Add("") 'añadimos items
                    FrmHS20.ComboBox1.Text = ""
                Else
                    FrmHS20.ComboBox1.Text = TextoFilaActual(FrmHS20.ComboBox1.Items(0).ToString) 'ponemos el 1º item
                End If
            End If

            'Cerrar FrmHS20 (Acciones_correctoras)
            If Cod = "HS202" Then
                FrmHS20.Enabled = True
                FrmHS20.Focus()
                FrmHS20.ComboBox2.Focus()
                FrmHS20.ComboBox2.Items.Clear()
                For x = 0 To APPCCDataSet.Datos.Rows.Count - 1
                    If APPCCDataSet.Datos.Rows(x)("T").ToString = CodDatos Then
                        FrmHS20.ComboBox2.Items.Add(APPCCDataSet.Datos.Rows(x)("N").ToString) 'añadimos items
                    End If
                Next
                If FrmHS20.ComboBox2.Items.Count = 0 Then
                    FrmHS20.ComboBox2.Items.Add("") 'añadimos items
                    FrmHS20.ComboBox2.Text = ""
                Else
                    FrmHS20.ComboBox2.Text = TextoFilaActual(FrmHS20.ComboBox2.Items(0).ToString) 'ponemos el 1º item
                End If
            End If

            'Cerrar FrmIngInforme
            If Cod = "Ing" Then
                ' For "Ing" the caller is only re-enabled and focused, and no list is refilled.
                FrmIngInforme.Enabled = True
                FrmIngInforme.Focus()
            End If

            'Cerrar FrmCalib (Sistemas de medición)
            If Cod = "Calib1" Then
                FrmCalib.Enabled = True
                FrmCalib.Focus()
                FrmCalib.ComboBox1.Focus()
                FrmCalib.ComboBox1.Items.Clear()
                For x = 0 To APPCCDataSet.Datos.Rows.Count - 1
                    If APPCCDataSet.Datos.Rows(x)("T").ToString = CodDatos Then
                        FrmCalib.ComboBox1.Items.Add(APPCCDataSet.Datos.Rows(x)("N").ToString) 'añadimos items
                    End If
                Next
                If FrmCalib.ComboBox1.Items.Count = 0 Then
                    FrmCalib.ComboBox1.Items.Add("") 'añadimos items
                    FrmCalib.ComboBox1.Text = ""
                Else
                    FrmCalib.ComboBox1.Text = TextoFilaActual(FrmCalib.ComboBox1.Items(0).ToString) 'ponemos el 1º item
                End If
            End If

            'Cerrar FrmCalib (Sistemas de medición)
            If Cod = "Calib2" Then
                FrmCalib.Enabled = True
                FrmCalib.Focus()
                FrmCalib.ComboBox2.Focus()
                FrmCalib.ComboBox2.Items.Clear()
                For x = 0 To APPCCDataSet.Datos.Rows.Count - 1
                    If APPCCDataSet.Datos.Rows(x)("T").ToString = CodDatos Then
                        FrmCalib.ComboBox2.Items.Add(APPCCDataSet.Datos.Rows(x)("N").ToString) 'añadimos items
                    End If
                Next
                If FrmCalib.ComboBox2.Items.Count = 0 Then
                    FrmCalib.ComboBox2.Items.Add("") 'añadimos items
                    FrmCalib.ComboBox2.Text = ""
                Else
                    FrmCalib.ComboBox2.Text = TextoFilaActual(FrmCalib.ComboBox2.Items(0).ToString) 'ponemos el 1º item
                End If
            End If

            ' Runs after whichever branch matched Cod; a Cod that matches none of them just closes
            ' the form.
            Me.Close()

        Else 'CANCELAR
            'recuperamos conf inicial
            DatosTableAdapter.Fill(APPCCDataSet.Datos)

            ' The table was reloaded from the database just above, since Cancel writes none of the
            ' typing; the grid then returns to read-only browsing.
            DataGridView1.ReadOnly = True

            TextBox1.Enabled = True

            Button2.Text = "&Cerrar"
            Button1.Text = "&Nuevo o Modificar"
        End If
    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
        ' The typed text is escaped so that its wildcard, bracket and quote characters match
        ' literally inside the quoted LIKE pattern. Example: with category K, typing 50% gives the
        ' filter T='K' and N like '%50[%]%'.
        BindingSource.Filter = "T=" & "'" & ModAPPCC.CodDatos & "'" & " and N like '%" & EscaparLike(TextBox1.Text) & "%'" 'codigo SNCB

    End Sub

    ''' <summary>
    ''' Returns the name in column 1 of the grid's current row and falls back to primero only when
    ''' no row is current; the close branches pass the first list item as that fallback.
    ''' </summary>
    Private Function TextoFilaActual(ByVal primero As String) As String
        If DataGridView1.CurrentRow Is Nothing Then Return primero
        Return DataGridView1.CurrentRow.Cells(1).Value.ToString
    End Function

    ''' <summary>
    ''' Escapes text for a DataColumn expression LIKE pattern. Because * and % are wildcards and [
    ''' and ] delimit escapes, each of these is wrapped in brackets, and a single quote is doubled
    ''' because the pattern sits inside quotes. Example: "a*b'c" becomes "a[*]b''c".
    ''' </summary>
    Friend Shared Function EscaparLike(ByVal texto As String) As String
        Dim sb As New System.Text.StringBuilder
        For Each c As Char In texto
            Select Case c
                Case "*"c, "%"c, "["c, "]"c
                    sb.Append("[").Append(c).Append("]")
                Case "'"c
                    sb.Append("''")
                Case Else
                    sb.Append(c)
            End Select
        Next
        Return sb.ToString
    End Function

End Class
