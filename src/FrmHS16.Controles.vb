' Scans nine grids, DataGridView1 to DataGridView9, for rows marked not satisfactory, colours
' those rows and keeps per-grid tallies, then writes one summary row per grid into the Control
' table. Satisfactorio fills the nine SatisfactorioValue flags, the nine ob markers and the nine
' FV counters, and sets faltaobservacion from the markers. NuevoControl reads the flags and
' counters when it builds the Control rows, so it reports whatever the most recent scan left in
' them. For each report, NuevoControl deletes the row keyed by that report's CodHS16 value and
' marks the remaining rows with the same Informe text as Pasado. It then adds a fresh row, saving
' and reloading the table through ControlTableAdapter after every step.
Partial Public Class FrmHS16
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' One flag per grid, in grid order. Satisfactorio sets each to True and clears it when its
    ''' grid has any row whose column 2 compares equal to False. NuevoControl copies it into the
    ''' Satisfactorio field of that report's new Control row.
    ''' </summary>
    Private SatisfactorioValue1 As Boolean
    Private SatisfactorioValue2 As Boolean
    Private SatisfactorioValue3 As Boolean
    Private SatisfactorioValue4 As Boolean
    Private SatisfactorioValue5 As Boolean
    Private SatisfactorioValue6 As Boolean
    Private SatisfactorioValue7 As Boolean
    Private SatisfactorioValue8 As Boolean
    Private SatisfactorioValue9 As Boolean
    ''' <summary>
    ''' One marker per grid, reset to 1 by Satisfactorio and dropped to 0 when its grid has an
    ''' unsatisfactory row whose column 3 is blank after trimming. Their sum becomes
    ''' faltaobservacion, so 9 means no grid has such a row.
    ''' </summary>
    Private ob1 As Integer
    Private ob2 As Integer
    Private ob3 As Integer
    Private ob4 As Integer
    Private ob5 As Integer
    Private ob6 As Integer
    Private ob7 As Integer
    Private ob8 As Integer
    Private ob9 As Integer

    ''' <summary>
    ''' Per-grid count of unsatisfactory rows whose column 3 holds non-blank text. Each
    ''' Satisfactorio run resets it to 0, and NuevoControl writes it into the MedidaCorrectiva text
    ''' of the matching report.
    ''' </summary>
    Private FV1 As Integer
    Private FV2 As Integer
    Private FV3 As Integer
    Private FV4 As Integer
    Private FV5 As Integer
    Private FV6 As Integer
    Private FV7 As Integer
    Private FV8 As Integer
    Private FV9 As Integer
    ''' <summary>
    ''' Rebuilds the Control entries for the reports "HS - AP - 16 - 1" to "HS - AP - 16 - 9" in
    ''' that order, keyed by CodHS161 to CodHS169. Each report goes through three stages: delete,
    ''' mark older rows, insert. After every stage the table is written back with Update and
    ''' reloaded with Fill, so each stage sees the stored state left by the one before.
    ''' </summary>
    Private Sub NuevoControl()
        Dim Fila As APPCCDataSet1.ControlRow
        'Borrar el existente y poner el nuevo
        For a As Integer = 0 To Me.APPCCDataSet.Control.Rows.Count - 1
            ' Codigo is compared late-bound against CodHS161. Delete only marks a row loaded by
            ' Fill as deleted and leaves it in Rows, so the indices this loop walks stay valid.
            If Me.APPCCDataSet.Control.Rows(a)("Codigo") = CodHS161 Then
                Me.APPCCDataSet.Control.Rows(a).Delete()
            End If
        Next
        ' Saving here sends the deletions and, by accepting them, removes the deleted rows from
        ' Rows. The next loop reads Informe on every row, and that read would throw on a row still
        ' in the Deleted state.
        Me.ControlTableAdapter.Update(Me.APPCCDataSet.Control)
        Me.ControlTableAdapter.Fill(Me.APPCCDataSet.Control)

        For a As Integer = 0 To Me.APPCCDataSet.Control.Rows.Count - 1
            ' Every remaining row of this report, matched by its exact Informe text, is flagged
            ' Pasado. This runs before the new row exists, so the new row is left out of the
            ' marking.
            If Me.APPCCDataSet.Control.Rows(a)("Informe").ToString = "HS - AP - 16 - 1" Then
                Me.APPCCDataSet.Control.Rows(a)("Pasado") = True
            End If
        Next
        Me.ControlTableAdapter.Update(Me.APPCCDataSet.Control)
        Me.ControlTableAdapter.Fill(Me.APPCCDataSet.Control)


        ' NewControlRow gives a detached row, so nothing reaches the table until Rows.Add. Fecha
        ' is today with no time part, and TareaPendiente is 30 calendar days after it.
        Fila = Me.APPCCDataSet.Control.NewControlRow
        Fila.Codigo = CodHS161
        Fila.Informe = "HS - AP - 16 - 1"
        Fila.Satisfactorio = SatisfactorioValue1
        Fila.Responsable = ResponsableLogin
        Fila.Fecha = Date.Today.Date
        Fila.TareaPendiente = DateAdd("d", 30, Date.Today.Date)
        ' FV1 is concatenated as decimal text; for example, FV1 = 2 gives "Existen 2 registros
        ' insatisfactorios sin visar", and FV1 = 0 still writes a row with "Existen 0".
        Fila.MedidaCorrectiva = "Existen " & FV1 & " registros insatisfactorios sin visar"
        Me.APPCCDataSet.Control.Rows.Add(Fila)

        ' The insert for report 1 is saved before report 2's round begins, so each report's row is
        ' stored on its own.
        Me.ControlTableAdapter.Update(Me.APPCCDataSet.Control)
        Me.ControlTableAdapter.Fill(Me.APPCCDataSet.Control)

        'Borrar el existente y poner el nuevo
        For a As Integer = 0 To Me.APPCCDataSet.Control.Rows.Count - 1
            ' Second report, with the same three stages keyed by CodHS162 and fed by
            ' SatisfactorioValue2 and FV2 from DataGridView2's scan.
            If Me.APPCCDataSet.Control.Rows(a)("Codigo") = CodHS162 Then
                Me.APPCCDataSet.Control.Rows(a).Delete()
            End If
        Next
        Me.ControlTableAdapter.Update(Me.APPCCDataSet.Control)
        Me.ControlTableAdapter.Fill(Me.APPCCDataSet.Control)

        For a As Integer = 0 To Me.APPCCDataSet.Control.Rows.Count - 1
            ' The match needs the exact Informe text, spaces around the hyphens included; rows
            ' spelled differently are never marked Pasado.
            If Me.APPCCDataSet.Control.Rows(a)("Informe").ToString = "HS - AP - 16 - 2" Then
                Me.APPCCDataSet.Control.Rows(a)("Pasado") = True
            End If
        Next
        Me.ControlTableAdapter.Update(Me.APPCCDataSet.Control)
        Me.ControlTableAdapter.Fill(Me.APPCCDataSet.Control)


        ' Fila is reassigned to a new detached row; the row added for report 1 is already in the
        ' table and is not touched.
        Fila = Me.APPCCDataSet.Control.NewControlRow
        Fila.Codigo = CodHS162
        Fila.Informe = "HS - AP - 16 - 2"
        Fila.Satisfactorio = SatisfactorioValue2
        Fila.Responsable = ResponsableLogin
        Fila.Fecha = Date.Today.Date
        Fila.TareaPendiente = DateAdd("d", 30, Date.Today.Date)
        Fila.MedidaCorrectiva = "Existen " & FV2 & " registros insatisfactorios sin visar"
        Me.APPCCDataSet.Control.Rows.Add(Fila)

        Me.ControlTableAdapter.Update(Me.APPCCDataSet.Control)
        Me.ControlTableAdapter.Fill(Me.APPCCDataSet.Control)

        'Borrar el existente y poner el nuevo
        For a As Integer = 0 To Me.APPCCDataSet.Control.Rows.Count - 1
            ' Third report, keyed by CodHS163 and fed by SatisfactorioValue3 and FV3.
            If Me.APPCCDataSet.Control.Rows(a)("Codigo") = CodHS163 Then
                Me.APPCCDataSet.Control.Rows(a).Delete()
            End If
        Next
        Me.ControlTableAdapter.Update(Me.APPCCDataSet.Control)
        Me.ControlTableAdapter.Fill(Me.APPCCDataSet.Control)

        For a As Integer = 0 To Me.APPCCDataSet.Control.Rows.Count - 1
            If Me.APPCCDataSet.Control.Rows(a)("Informe").ToString = "HS - AP - 16 - 3" Then
                Me.APPCCDataSet.Control.Rows(a)("Pasado") = True
            End If
        Next
        Me.ControlTableAdapter.Update(Me.APPCCDataSet.Control)
        Me.ControlTableAdapter.Fill(Me.APPCCDataSet.Control)


        Fila = Me.APPCCDataSet.Control.NewControlRow
        Fila.Codigo = CodHS163
        Fila.Informe = "HS - AP - 16 - 3"
        Fila.Satisfactorio = SatisfactorioValue3
        Fila.Responsable = ResponsableLogin
        Fila.Fecha = Date.Today.Date
        Fila.TareaPendiente = DateAdd("d", 30, Date.Today.Date)
        Fila.MedidaCorrectiva = "Existen " & FV3 & " registros insatisfactorios sin visar"
        Me.APPCCDataSet.Control.Rows.Add(Fila)

        Me.ControlTableAdapter.Update(Me.APPCCDataSet.Control)
        Me.ControlTableAdapter.Fill(Me.APPCCDataSet.Control)

        'Borrar el existente y poner el nuevo
        For a As Integer = 0 To Me.APPCCDataSet.Control.Rows.Count - 1
            ' Fourth report. The Codigo match is the only link between this delete and the row
            ' added further down, so the delete only catches the previous run's row while CodHS164
            ' keeps the value it had then.
            If Me.APPCCDataSet.Control.Rows(a)("Codigo") = CodHS164 Then
                Me.APPCCDataSet.Control.Rows(a).Delete()
            End If
        Next
        Me.ControlTableAdapter.Update(Me.APPCCDataSet.Control)
        Me.ControlTableAdapter.Fill(Me.APPCCDataSet.Control)

        For a As Integer = 0 To Me.APPCCDataSet.Control.Rows.Count - 1
            If Me.APPCCDataSet.Control.Rows(a)("Informe").ToString = "HS - AP - 16 - 4" Then
                Me.APPCCDataSet.Control.Rows(a)("Pasado") = True
            End If
        Next
        Me.ControlTableAdapter.Update(Me.APPCCDataSet.Control)
        Me.ControlTableAdapter.Fill(Me.APPCCDataSet.Control)


        Fila = Me.APPCCDataSet.Control.NewControlRow
        Fila.Codigo = CodHS164
        Fila.Informe = "HS - AP - 16 - 4"
        Fila.Satisfactorio = SatisfactorioValue4
        Fila.Responsable = ResponsableLogin
        Fila.Fecha = Date.Today.Date
        Fila.TareaPendiente = DateAdd("d", 30, Date.Today.Date)
        Fila.MedidaCorrectiva = "Existen " & FV4 & " registros insatisfactorios sin visar"
        Me.APPCCDataSet.Control.Rows.Add(Fila)

        Me.ControlTableAdapter.Update(Me.APPCCDataSet.Control)
        Me.ControlTableAdapter.Fill(Me.APPCCDataSet.Control)


        'Borrar el existente y poner el nuevo
        For a As Integer = 0 To Me.APPCCDataSet.Control.Rows.Count - 1
            ' Fifth report, keyed by CodHS165 and fed by SatisfactorioValue5 and FV5.
            If Me.APPCCDataSet.Control.Rows(a)("Codigo") = CodHS165 Then
                Me.APPCCDataSet.Control.Rows(a).Delete()
            End If
        Next
        Me.ControlTableAdapter.Update(Me.APPCCDataSet.Control)
        Me.ControlTableAdapter.Fill(Me.APPCCDataSet.Control)

        For a As Integer = 0 To Me.APPCCDataSet.Control.Rows.Count - 1
            If Me.APPCCDataSet.Control.Rows(a)("Informe").ToString = "HS - AP - 16 - 5" Then
                Me.APPCCDataSet.Control.Rows(a)("Pasado") = True
            End If
        Next
        Me.ControlTableAdapter.Update(Me.APPCCDataSet.Control)
        Me.ControlTableAdapter.Fill(Me.APPCCDataSet.Control)


        Fila = Me.APPCCDataSet.Control.NewControlRow
        Fila.Codigo = CodHS165
        Fila.Informe = "HS - AP - 16 - 5"
        Fila.Satisfactorio = SatisfactorioValue5
        Fila.Responsable = ResponsableLogin
        Fila.Fecha = Date.Today.Date
        Fila.TareaPendiente = DateAdd("d", 30, Date.Today.Date)
        Fila.MedidaCorrectiva = "Existen " & FV5 & " registros insatisfactorios sin visar"
        Me.APPCCDataSet.Control.Rows.Add(Fila)

        Me.ControlTableAdapter.Update(Me.APPCCDataSet.Control)
        Me.ControlTableAdapter.Fill(Me.APPCCDataSet.Control)

        'Borrar el existente y poner el nuevo
        For a As Integer = 0 To Me.APPCCDataSet.Control.Rows.Count - 1
            ' Sixth report, keyed by CodHS166 and fed by SatisfactorioValue6 and FV6.
            If Me.APPCCDataSet.Control.Rows(a)("Codigo") = CodHS166 Then
                Me.APPCCDataSet.Control.Rows(a).Delete()
            End If
        Next
        Me.ControlTableAdapter.Update(Me.APPCCDataSet.Control)
        Me.ControlTableAdapter.Fill(Me.APPCCDataSet.Control)

        For a As Integer = 0 To Me.APPCCDataSet.Control.Rows.Count - 1
            If Me.APPCCDataSet.Control.Rows(a)("Informe").ToString = "HS - AP - 16 - 6" Then
                Me.APPCCDataSet.Control.Rows(a)("Pasado") = True
            End If
        Next
        Me.ControlTableAdapter.Update(Me.APPCCDataSet.Control)
        Me.ControlTableAdapter.Fill(Me.APPCCDataSet.Control)


        Fila = Me.APPCCDataSet.Control.NewControlRow
        Fila.Codigo = CodHS166
        Fila.Informe = "HS - AP - 16 - 6"
        Fila.Satisfactorio = SatisfactorioValue6
        Fila.Responsable = ResponsableLogin
        Fila.Fecha = Date.Today.Date
        Fila.TareaPendiente = DateAdd("d", 30, Date.Today.Date)
        Fila.MedidaCorrectiva = "Existen " & FV6 & " registros insatisfactorios sin visar"
        Me.APPCCDataSet.Control.Rows.Add(Fila)

        Me.ControlTableAdapter.Update(Me.APPCCDataSet.Control)
        Me.ControlTableAdapter.Fill(Me.APPCCDataSet.Control)


        'Borrar el existente y poner el nuevo
        For a As Integer = 0 To Me.APPCCDataSet.Control.Rows.Count - 1
            ' Seventh report, keyed by CodHS167 and fed by SatisfactorioValue7 and FV7.
            If Me.APPCCDataSet.Control.Rows(a)("Codigo") = CodHS167 Then
                Me.APPCCDataSet.Control.Rows(a).Delete()
            End If
        Next
        Me.ControlTableAdapter.Update(Me.APPCCDataSet.Control)
        Me.ControlTableAdapter.Fill(Me.APPCCDataSet.Control)

        For a As Integer = 0 To Me.APPCCDataSet.Control.Rows.Count - 1
            If Me.APPCCDataSet.Control.Rows(a)("Informe").ToString = "HS - AP - 16 - 7" Then
                Me.APPCCDataSet.Control.Rows(a)("Pasado") = True
            End If
        Next
        Me.ControlTableAdapter.Update(Me.APPCCDataSet.Control)
        Me.ControlTableAdapter.Fill(Me.APPCCDataSet.Control)


        Fila = Me.APPCCDataSet.Control.NewControlRow
        Fila.Codigo = CodHS167
        Fila.Informe = "HS - AP - 16 - 7"
        Fila.Satisfactorio = SatisfactorioValue7
        Fila.Responsable = ResponsableLogin
        Fila.Fecha = Date.Today.Date
        Fila.TareaPendiente = DateAdd("d", 30, Date.Today.Date)
        ' FV7 counts only the rows of DataGridView7 whose column 3 had text, not the rows left
        ' yellow for a blank note.
        Fila.MedidaCorrectiva = "Existen " & FV7 & " registros insatisfactorios sin visar"

        Me.APPCCDataSet.Control.Rows.Add(Fila)

        Me.ControlTableAdapter.Update(Me.APPCCDataSet.Control)
        Me.ControlTableAdapter.Fill(Me.APPCCDataSet.Control)

        'Borrar el existente y poner el nuevo
        For a As Integer = 0 To Me.APPCCDataSet.Control.Rows.Count - 1
            ' Eighth report, keyed by CodHS168 and fed by SatisfactorioValue8 and FV8.
            If Me.APPCCDataSet.Control.Rows(a)("Codigo") = CodHS168 Then
                Me.APPCCDataSet.Control.Rows(a).Delete()
            End If
        Next
        Me.ControlTableAdapter.Update(Me.APPCCDataSet.Control)
        Me.ControlTableAdapter.Fill(Me.APPCCDataSet.Control)

        For a As Integer = 0 To Me.APPCCDataSet.Control.Rows.Count - 1
            If Me.APPCCDataSet.Control.Rows(a)("Informe").ToString = "HS - AP - 16 - 8" Then
                Me.APPCCDataSet.Control.Rows(a)("Pasado") = True
            End If
        Next
        Me.ControlTableAdapter.Update(Me.APPCCDataSet.Control)
        Me.ControlTableAdapter.Fill(Me.APPCCDataSet.Control)


        Fila = Me.APPCCDataSet.Control.NewControlRow
        Fila.Codigo = CodHS168
        Fila.Informe = "HS - AP - 16 - 8"
        Fila.Satisfactorio = SatisfactorioValue8
        Fila.Responsable = ResponsableLogin
        Fila.Fecha = Date.Today.Date
        Fila.TareaPendiente = DateAdd("d", 30, Date.Today.Date)
        Fila.MedidaCorrectiva = "Existen " & FV8 & " registros insatisfactorios sin visar"

        Me.APPCCDataSet.Control.Rows.Add(Fila)

        Me.ControlTableAdapter.Update(Me.APPCCDataSet.Control)
        Me.ControlTableAdapter.Fill(Me.APPCCDataSet.Control)


        'Borrar el existente y poner el nuevo
        For a As Integer = 0 To Me.APPCCDataSet.Control.Rows.Count - 1
            ' Ninth and last report, keyed by CodHS169 and fed by SatisfactorioValue9 and FV9.
            If Me.APPCCDataSet.Control.Rows(a)("Codigo") = CodHS169 Then
                Me.APPCCDataSet.Control.Rows(a).Delete()
            End If
        Next
        Me.ControlTableAdapter.Update(Me.APPCCDataSet.Control)
        Me.ControlTableAdapter.Fill(Me.APPCCDataSet.Control)

        For a As Integer = 0 To Me.APPCCDataSet.Control.Rows.Count - 1
            If Me.APPCCDataSet.Control.Rows(a)("Informe").ToString = "HS - AP - 16 - 9" Then
                Me.APPCCDataSet.Control.Rows(a)("Pasado") = True
            End If
        Next
        Me.ControlTableAdapter.Update(Me.APPCCDataSet.Control)
        Me.ControlTableAdapter.Fill(Me.APPCCDataSet.Control)


        Fila = Me.APPCCDataSet.Control.NewControlRow
        Fila.Codigo = CodHS169
        Fila.Informe = "HS - AP - 16 - 9"
        Fila.Satisfactorio = SatisfactorioValue9
        Fila.Responsable = ResponsableLogin
        Fila.Fecha = Date.Today.Date
        Fila.TareaPendiente = DateAdd("d", 30, Date.Today.Date)
        Fila.MedidaCorrectiva = "Existen " & FV9 & " registros insatisfactorios sin visar"

        Me.APPCCDataSet.Control.Rows.Add(Fila)

        ' After this save and reload, rows that matched CodHS161 to CodHS169 before the run are
        ' gone, one new row per report from this run is stored, and the older rows of each report
        ' carry Pasado.
        Me.ControlTableAdapter.Update(Me.APPCCDataSet.Control)
        Me.ControlTableAdapter.Fill(Me.APPCCDataSet.Control)


    End Sub
    ''' <summary>
    ''' Recomputes every flag, marker and counter from scratch and recolours rows as it goes. Rows
    ''' whose column 2 is not False turn white. Unsatisfactory rows turn yellow when column 3 is
    ''' blank and white when it has text. Where column 3 held DBNull it is overwritten with an empty
    ''' string, so the grid cells themselves change as a side effect of the scan.
    ''' </summary>
    Private Sub Satisfactorio()
        SatisfactorioValue1 = True
        SatisfactorioValue2 = True
        SatisfactorioValue3 = True
        SatisfactorioValue4 = True
        SatisfactorioValue5 = True
        SatisfactorioValue6 = True
        SatisfactorioValue7 = True
        SatisfactorioValue8 = True
        SatisfactorioValue9 = True

        ob1 = 1
        ob2 = 1
        ob3 = 1
        ob4 = 1
        ob5 = 1
        ob6 = 1
        ob7 = 1
        ob8 = 1
        ob9 = 1


        FV1 = 0
        FV2 = 0
        FV3 = 0
        FV4 = 0
        FV5 = 0
        FV6 = 0
        FV7 = 0
        FV8 = 0
        FV9 = 0


        ' The grids are scanned in order, with TabControl1 switched to index 0 for DataGridView1,
        ' up to index 8 for DataGridView9, before each loop.
        TabControl1.SelectedIndex = 0
        For n As Integer = 0 To Me.DataGridView1.Rows.Count - 1
            ' The late-bound comparison treats a row as unsatisfactory only when column 2 equals
            ' False. A True value leaves the row white and the flag untouched. A single
            ' unsatisfactory row is enough to clear SatisfactorioValue1 for the whole grid.
            If Me.DataGridView1.Rows(n).Cells(2).Value = False Then 'no satisfactorio
                SatisfactorioValue1 = False
                ' Trim on DBNull would throw when converting it to String, so an empty string is
                ' stored first, and the cell keeps that empty string afterwards.
                If Me.DataGridView1.Rows(n).Cells(3).Value Is DBNull.Value Then
                    Me.DataGridView1.Rows(n).Cells(3).Value = ""
                End If
                ' Each row is coloured through a style of its own (Mono's rows share their template's).
                Me.DataGridView1.Rows(n).DefaultCellStyle = New DataGridViewCellStyle(Me.DataGridView1.Rows(n).DefaultCellStyle)
                ' Blank means empty once leading and trailing spaces are trimmed, so a note of
                ' only spaces still counts as missing. For example, three unsatisfactory rows, one
                ' blank and two with notes, leave SatisfactorioValue1 False, ob1 at 0 and FV1 at
                ' 2.
                If Trim(Me.DataGridView1.Rows(n).Cells(3).Value).ToString = "" Then
                    ob1 = 0
                    Me.DataGridView1.Rows(n).DefaultCellStyle.BackColor = Color.Yellow
                Else
                    Me.DataGridView1.Rows(n).DefaultCellStyle.BackColor = Color.White
                    FV1 = FV1 + 1
                End If
            Else
                ' Resetting to white matters when a row was coloured yellow by an earlier scan and
                ' is now satisfactory.
                Me.DataGridView1.Rows(n).DefaultCellStyle.BackColor = Color.White
            End If

        Next

        ' Second grid, same rules, feeding SatisfactorioValue2, ob2 and FV2.
        TabControl1.SelectedIndex = 1
        For n As Integer = 0 To Me.DataGridView2.Rows.Count - 1
            If Me.DataGridView2.Rows(n).Cells(2).Value = False Then 'no satisfactorio
                SatisfactorioValue2 = False
                If Me.DataGridView2.Rows(n).Cells(3).Value Is DBNull.Value Then
                    Me.DataGridView2.Rows(n).Cells(3).Value = ""
                End If
                Me.DataGridView2.Rows(n).DefaultCellStyle = New DataGridViewCellStyle(Me.DataGridView2.Rows(n).DefaultCellStyle)
                If Trim(Me.DataGridView2.Rows(n).Cells(3).Value).ToString = "" Then
                    ob2 = 0
                    Me.DataGridView2.Rows(n).DefaultCellStyle.BackColor = Color.Yellow
                Else
                    Me.DataGridView2.Rows(n).DefaultCellStyle.BackColor = Color.White
                    FV2 = FV2 + 1
                End If
            Else
                Me.DataGridView2.Rows(n).DefaultCellStyle.BackColor = Color.White
            End If

        Next


        ' Third grid, feeding SatisfactorioValue3, ob3 and FV3.
        TabControl1.SelectedIndex = 2


        For n As Integer = 0 To Me.DataGridView3.Rows.Count - 1
            If Me.DataGridView3.Rows(n).Cells(2).Value = False Then 'no satisfactorio
                SatisfactorioValue3 = False
                If Me.DataGridView3.Rows(n).Cells(3).Value Is DBNull.Value Then
                    Me.DataGridView3.Rows(n).Cells(3).Value = ""
                End If
                Me.DataGridView3.Rows(n).DefaultCellStyle = New DataGridViewCellStyle(Me.DataGridView3.Rows(n).DefaultCellStyle)
                If Trim(Me.DataGridView3.Rows(n).Cells(3).Value).ToString = "" Then
                    ob3 = 0
                    Me.DataGridView3.Rows(n).DefaultCellStyle.BackColor = Color.Yellow
                Else
                    Me.DataGridView3.Rows(n).DefaultCellStyle.BackColor = Color.White
                    FV3 = FV3 + 1
                End If
            Else
                Me.DataGridView3.Rows(n).DefaultCellStyle.BackColor = Color.White
            End If

        Next

        ' Fourth grid, feeding SatisfactorioValue4, ob4 and FV4.
        TabControl1.SelectedIndex = 3

        For n As Integer = 0 To Me.DataGridView4.Rows.Count - 1
            If Me.DataGridView4.Rows(n).Cells(2).Value = False Then 'no satisfactorio
                SatisfactorioValue4 = False
                If Me.DataGridView4.Rows(n).Cells(3).Value Is DBNull.Value Then
                    Me.DataGridView4.Rows(n).Cells(3).Value = ""
                End If
                Me.DataGridView4.Rows(n).DefaultCellStyle = New DataGridViewCellStyle(Me.DataGridView4.Rows(n).DefaultCellStyle)
                If Trim(Me.DataGridView4.Rows(n).Cells(3).Value).ToString = "" Then
                    ob4 = 0
                    Me.DataGridView4.Rows(n).DefaultCellStyle.BackColor = Color.Yellow
                Else
                    Me.DataGridView4.Rows(n).DefaultCellStyle.BackColor = Color.White
                    FV4 = FV4 + 1
                End If
            Else
                Me.DataGridView4.Rows(n).DefaultCellStyle.BackColor = Color.White
            End If

        Next


        ' Fifth grid, feeding SatisfactorioValue5, ob5 and FV5.
        TabControl1.SelectedIndex = 4
        For n As Integer = 0 To Me.DataGridView5.Rows.Count - 1
            If Me.DataGridView5.Rows(n).Cells(2).Value = False Then 'no satisfactorio
                SatisfactorioValue5 = False
                If Me.DataGridView5.Rows(n).Cells(3).Value Is DBNull.Value Then
                    Me.DataGridView5.Rows(n).Cells(3).Value = ""
                End If
                Me.DataGridView5.Rows(n).DefaultCellStyle = New DataGridViewCellStyle(Me.DataGridView5.Rows(n).DefaultCellStyle)
                If Trim(Me.DataGridView5.Rows(n).Cells(3).Value).ToString = "" Then
                    ob5 = 0
                    Me.DataGridView5.Rows(n).DefaultCellStyle.BackColor = Color.Yellow
                Else
                    Me.DataGridView5.Rows(n).DefaultCellStyle.BackColor = Color.White
                    FV5 = FV5 + 1
                End If
            Else
                Me.DataGridView5.Rows(n).DefaultCellStyle.BackColor = Color.White
            End If

        Next

        ' Sixth grid, feeding SatisfactorioValue6, ob6 and FV6.
        TabControl1.SelectedIndex = 5
        For n As Integer = 0 To Me.DataGridView6.Rows.Count - 1
            If Me.DataGridView6.Rows(n).Cells(2).Value = False Then 'no satisfactorio
                SatisfactorioValue6 = False
                If Me.DataGridView6.Rows(n).Cells(3).Value Is DBNull.Value Then
                    Me.DataGridView6.Rows(n).Cells(3).Value = ""
                End If
                Me.DataGridView6.Rows(n).DefaultCellStyle = New DataGridViewCellStyle(Me.DataGridView6.Rows(n).DefaultCellStyle)
                If Trim(Me.DataGridView6.Rows(n).Cells(3).Value).ToString = "" Then
                    ob6 = 0
                    Me.DataGridView6.Rows(n).DefaultCellStyle.BackColor = Color.Yellow
                Else
                    Me.DataGridView6.Rows(n).DefaultCellStyle.BackColor = Color.White
                    FV6 = FV6 + 1
                End If
            Else
                Me.DataGridView6.Rows(n).DefaultCellStyle.BackColor = Color.White
            End If

        Next
        ' Seventh grid, feeding SatisfactorioValue7, ob7 and FV7.
        TabControl1.SelectedIndex = 6
        For n As Integer = 0 To Me.DataGridView7.Rows.Count - 1
            If Me.DataGridView7.Rows(n).Cells(2).Value = False Then 'no satisfactorio
                SatisfactorioValue7 = False
                If Me.DataGridView7.Rows(n).Cells(3).Value Is DBNull.Value Then
                    Me.DataGridView7.Rows(n).Cells(3).Value = ""
                End If
                Me.DataGridView7.Rows(n).DefaultCellStyle = New DataGridViewCellStyle(Me.DataGridView7.Rows(n).DefaultCellStyle)
                If Trim(Me.DataGridView7.Rows(n).Cells(3).Value).ToString = "" Then
                    ob7 = 0
                    Me.DataGridView7.Rows(n).DefaultCellStyle.BackColor = Color.Yellow
                Else
                    Me.DataGridView7.Rows(n).DefaultCellStyle.BackColor = Color.White
                    FV7 = FV7 + 1
                End If
            Else
                Me.DataGridView7.Rows(n).DefaultCellStyle.BackColor = Color.White
            End If

        Next

        ' Eighth grid, feeding SatisfactorioValue8, ob8 and FV8.
        TabControl1.SelectedIndex = 7
        For n As Integer = 0 To Me.DataGridView8.Rows.Count - 1
            If Me.DataGridView8.Rows(n).Cells(2).Value = False Then 'no satisfactorio
                SatisfactorioValue8 = False
                If Me.DataGridView8.Rows(n).Cells(3).Value Is DBNull.Value Then
                    Me.DataGridView8.Rows(n).Cells(3).Value = ""
                End If
                Me.DataGridView8.Rows(n).DefaultCellStyle = New DataGridViewCellStyle(Me.DataGridView8.Rows(n).DefaultCellStyle)
                If Trim(Me.DataGridView8.Rows(n).Cells(3).Value).ToString = "" Then
                    ob8 = 0
                    Me.DataGridView8.Rows(n).DefaultCellStyle.BackColor = Color.Yellow
                Else
                    Me.DataGridView8.Rows(n).DefaultCellStyle.BackColor = Color.White
                    FV8 = FV8 + 1
                End If
            Else
                Me.DataGridView8.Rows(n).DefaultCellStyle.BackColor = Color.White
            End If

        Next

        ' Ninth grid, feeding SatisfactorioValue9, ob9 and FV9.
        TabControl1.SelectedIndex = 8
        For n As Integer = 0 To Me.DataGridView9.Rows.Count - 1
            If Me.DataGridView9.Rows(n).Cells(2).Value = False Then 'no satisfactorio
                SatisfactorioValue9 = False
                If Me.DataGridView9.Rows(n).Cells(3).Value Is DBNull.Value Then
                    Me.DataGridView9.Rows(n).Cells(3).Value = ""
                End If
                Me.DataGridView9.Rows(n).DefaultCellStyle = New DataGridViewCellStyle(Me.DataGridView9.Rows(n).DefaultCellStyle)
                If Trim(Me.DataGridView9.Rows(n).Cells(3).Value).ToString = "" Then
                    ob9 = 0
                    Me.DataGridView9.Rows(n).DefaultCellStyle.BackColor = Color.Yellow
                Else
                    Me.DataGridView9.Rows(n).DefaultCellStyle.BackColor = Color.White
                    FV9 = FV9 + 1
                End If
            Else
                Me.DataGridView9.Rows(n).DefaultCellStyle.BackColor = Color.White
            End If

        Next
        ' Ending on tab 0 leaves the first tab selected, whatever tab was selected before the
        ' call.
        TabControl1.SelectedIndex = 0
        ' faltaobservacion ranges from 0 to 9 and counts the grids with no blank-note
        ' unsatisfactory row. For example, blanks found only in DataGridView2 and DataGridView5
        ' give 1+0+1+1+0+1+1+1+1 = 7.
        faltaobservacion = ob1 + ob2 + ob3 + ob4 + ob5 + ob6 + ob7 + ob8 + ob9

    End Sub
End Class
