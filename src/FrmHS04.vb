''' <summary>
''' Runs a daily inspection checklist with three groups of items, each group saved under its own
''' code made from today's date plus a fixed suffix. On load, the form looks for today's first-group
''' rows; if none exist, it creates all three checklists, saves them and filters three binding
''' sources to today's codes. The two buttons use their own captions as a state machine: Modificar
''' Registro unlocks the grids, Guardar checks them, Cancelar reloads, and Cerrar leaves. A
''' successful save writes one summary row per group to the Control table. It uses the per-group
''' flags from Satisfactorio and the pending-observation flag, which must be computed before
''' NuevoControl runs. Closing without a save on a day that started with no rows deletes the
''' checklists the load created.
''' </summary>
Public Class FrmHS04
    ''' <summary>
    ''' Per-group results set by Satisfactorio: True only when every row of that group's grid passed
    ''' the check at index 3. They are copied into the Control rows by NuevoControl.
    ''' </summary>
    Dim SatisfactorioValue As Boolean
    Dim SatisfactorioValue2 As Boolean
    Dim SatisfactorioValue3 As Boolean
    ''' <summary>
    ''' Set by Satisfactorio to 0 or 1; 1 means some failed item has a blank observation, and it
    ''' blocks the save.
    ''' </summary>
    Dim faltaobservacion As Integer
    ''' <summary>
    ''' Set to 0 on load and to 1 when today's first-group rows already exist or a save succeeds.
    ''' Closing while it is still 0 deletes today's rows.
    ''' </summary>
    Dim x As Integer
    Private Sub FrmHS04_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Each code is today's date turned into text in the current culture's format, followed by
        ' a fixed suffix, so the three codes are unique for each day and group but share the same
        ' date prefix.
        CodigoVHEU1 = Date.Today.Date & "HS04-01"
        CodigoVHEU2 = Date.Today.Date & "HS04-02"
        CodigoVHEU3 = Date.Today.Date & "HS04-03"
        Me.ControlTableAdapter.Fill(Me.AppccDataSet.Control)
        Me.HS04TableAdapter.Fill(Me.AppccDataSet.HS04)
        LbResponsable.Text = ResponsableLogin
        LbFecha.Text = Date.Today.Date
        'Formateo de los DataGrid
        DGHEU1.RowsDefaultCellStyle.BackColor = Color.White
        DGHEU1.AlternatingRowsDefaultCellStyle.BackColor = Color.AliceBlue
        DgHEU2.RowsDefaultCellStyle.BackColor = Color.White
        DgHEU2.AlternatingRowsDefaultCellStyle.BackColor = Color.AliceBlue
        DgHEU3.RowsDefaultCellStyle.BackColor = Color.White
        DgHEU3.AlternatingRowsDefaultCellStyle.BackColor = Color.AliceBlue
        'Observa si hay formato de HS04 llenado para el día de hoy
        x = 0
        ' Only the first group's code is searched; finding it is taken to mean all three groups
        ' exist, since NuevoHEU always adds the three groups together.
        For i = 0 To (AppccDataSet.HS04.Rows.Count - 1)
            If AppccDataSet.HS04.Rows(i).Item("Codigo") = CodigoVHEU1 Then x = 1 : BtnNuevo.Text = "&Modificar Registro"
        Next

        'Si no hay un control de Formatos de HS04 llenado para el día de hoy se crean 3 formatos nuevos
        If x = 0 Then
            ' New rows exist only in memory until the Update below writes them; the Fill that
            ' follows reloads the table as stored, before the filters are applied.
            NuevoHEU()
            Me.HS04TableAdapter.Update(Me.AppccDataSet.HS04)
            Me.HS04TableAdapter.Fill(Me.AppccDataSet.HS04)
            BtnNuevo.Text = "&Modificar Registro"
        End If
        ' Each filter narrows one binding source to one of today's codes, so only today's
        ' checklist rows are shown, not rows from earlier days.
        BindingSource.Filter = "Codigo = '" & CodigoVHEU1 & "'"
        BindingSource2.Filter = "Codigo = '" & CodigoVHEU2 & "'"
        BindingSource3.Filter = "Codigo= '" & CodigoVHEU3 & "'"
    End Sub

    ''' <summary>
    ''' Adds today's rows to the in-memory HS04 table and saves nothing itself; the caller runs
    ''' Update. It adds 11 items for the first code, 7 for the second and 5 for the third. Each
    ''' starts with Satisfactorio False and an empty Observación, so a fresh checklist fails the
    ''' save check until every item is marked or given a note.
    ''' </summary>
    Private Sub NuevoHEU()
        'Creacion del Heu1
        '0. Tº AMBIENTE
        Dim filaheu0 = AppccDataSet.HS04.NewHS04Row
        filaheu0.Codigo = CodigoVHEU1
        filaheu0.Detalle = "( Tº AMBIENTE )"
        filaheu0.Satisfactorio = False
        filaheu0.Observación = ""
        AppccDataSet.HS04.Rows.Add(filaheu0)
        '1. Adecuada ventilación
        Dim filaheu1 = AppccDataSet.HS04.NewHS04Row
        filaheu1.Codigo = CodigoVHEU1
        filaheu1.Detalle = "Adecuada ventilación"
        filaheu1.Satisfactorio = False
        filaheu1.Observación = ""
        AppccDataSet.HS04.Rows.Add(filaheu1)
        '2. Adecuada iluminación
        Dim filaheu2 = AppccDataSet.HS04.NewHS04Row
        filaheu2.Codigo = CodigoVHEU1
        filaheu2.Detalle = "Adecuada iluminación"
        filaheu2.Satisfactorio = False
        filaheu2.Observación = ""
        AppccDataSet.HS04.Rows.Add(filaheu2)
        '3. Se encuentra limpio y ordenado
        Dim filaheu3 = AppccDataSet.HS04.NewHS04Row
        filaheu3.Codigo = CodigoVHEU1
        filaheu3.Detalle = "Se encuentra limpio y ordenado"
        filaheu3.Satisfactorio = False
        filaheu3.Observación = ""
        AppccDataSet.HS04.Rows.Add(filaheu3)
        '4. Se respeta las distancias entre Pared y Rumas
        Dim filaheu4 = AppccDataSet.HS04.NewHS04Row
        filaheu4.Codigo = CodigoVHEU1
        filaheu4.Detalle = "Se respeta las distancias entre Pared y Ruma"
        filaheu4.Satisfactorio = False
        filaheu4.Observación = ""
        AppccDataSet.HS04.Rows.Add(filaheu4)
        '5. Se respeta las distancias entre Rumas
        Dim filaheu5 = AppccDataSet.HS04.NewHS04Row
        filaheu5.Codigo = CodigoVHEU1
        filaheu5.Detalle = "Se respeta las distancias entre Rumas"
        filaheu5.Satisfactorio = False
        filaheu5.Observación = ""
        AppccDataSet.HS04.Rows.Add(filaheu5)
        '6. Parihuelas en buen estado
        Dim filaheu6 = AppccDataSet.HS04.NewHS04Row
        filaheu6.Codigo = CodigoVHEU1
        filaheu6.Detalle = "Parihuelas en buen estado"
        filaheu6.Satisfactorio = False
        filaheu6.Observación = ""
        AppccDataSet.HS04.Rows.Add(filaheu6)
        '7. Adecuada rotación del producto (Kardex)
        Dim filaheu7 = AppccDataSet.HS04.NewHS04Row
        filaheu7.Codigo = CodigoVHEU1
        filaheu7.Detalle = "Adecuada rotación del producto (Kardex)"
        filaheu7.Satisfactorio = False
        filaheu7.Observación = ""
        AppccDataSet.HS04.Rows.Add(filaheu7)
        '8. Ausencia de productos vencidos
        Dim filaheu8 = AppccDataSet.HS04.NewHS04Row
        filaheu8.Codigo = CodigoVHEU1
        filaheu8.Detalle = "Ausencia de productos vencidos"
        filaheu8.Satisfactorio = False
        filaheu8.Observación = ""
        AppccDataSet.HS04.Rows.Add(filaheu8)
        '9. Ausencia de Plagas
        Dim filaheu9 = AppccDataSet.HS04.NewHS04Row
        filaheu9.Codigo = CodigoVHEU1
        filaheu9.Detalle = "Ausencia de Plagas"
        filaheu9.Satisfactorio = False
        filaheu9.Observación = ""
        AppccDataSet.HS04.Rows.Add(filaheu9)
        'A. Ausencia de productos no alimenticios
        Dim filaheuA = AppccDataSet.HS04.NewHS04Row
        filaheuA.Codigo = CodigoVHEU1
        filaheuA.Detalle = "Ausencia de productos no alimenticios"
        filaheuA.Satisfactorio = False
        filaheuA.Observación = ""
        AppccDataSet.HS04.Rows.Add(filaheuA)

        'Creacion del Heu2
        '0. Tº AMBIENTE
        Dim filaheuB0 = AppccDataSet.HS04.NewHS04Row
        filaheuB0.Codigo = CodigoVHEU2
        filaheuB0.Detalle = "( Tº AMBIENTE )"
        filaheuB0.Satisfactorio = False
        filaheuB0.Observación = ""
        AppccDataSet.HS04.Rows.Add(filaheuB0)
        '1. Adecuada ventilación
        Dim filaheuB1 = AppccDataSet.HS04.NewHS04Row
        filaheuB1.Codigo = CodigoVHEU2
        filaheuB1.Detalle = "Adecuada ventilación"
        filaheuB1.Satisfactorio = False
        filaheuB1.Observación = ""
        AppccDataSet.HS04.Rows.Add(filaheuB1)
        '2. Adecuada iluminación
        Dim filaheuB2 = AppccDataSet.HS04.NewHS04Row
        filaheuB2.Codigo = CodigoVHEU2
        filaheuB2.Detalle = "Adecuada iluminación"
        filaheuB2.Satisfactorio = False
        filaheuB2.Observación = ""
        AppccDataSet.HS04.Rows.Add(filaheuB2)
        '3. Se encuentra limpio y ordenado
        Dim filaheuB3 = AppccDataSet.HS04.NewHS04Row
        filaheuB3.Codigo = CodigoVHEU2
        filaheuB3.Detalle = "Se encuentra limpio y ordenado"
        filaheuB3.Satisfactorio = False
        filaheuB3.Observación = ""
        AppccDataSet.HS04.Rows.Add(filaheuB3)
        '4. Se respeta las distancias entre Pared y Rumas
        Dim filaheuB4 = AppccDataSet.HS04.NewHS04Row
        filaheuB4.Codigo = CodigoVHEU2
        filaheuB4.Detalle = "Se respeta las distancias entre Pared y Rumas"
        filaheuB4.Satisfactorio = False
        filaheuB4.Observación = ""
        AppccDataSet.HS04.Rows.Add(filaheuB4)
        '5. Se respeta las distancias entre Rumas
        Dim filaheuB5 = AppccDataSet.HS04.NewHS04Row
        filaheuB5.Codigo = CodigoVHEU2
        filaheuB5.Detalle = "Se respeta las distancias entre Rumas"
        filaheuB5.Satisfactorio = False
        filaheuB5.Observación = ""
        AppccDataSet.HS04.Rows.Add(filaheuB5)
        '6. Parihuelas en buen estado
        Dim filaheuB6 = AppccDataSet.HS04.NewHS04Row
        filaheuB6.Codigo = CodigoVHEU2
        filaheuB6.Detalle = "Parihuelas en buen estado"
        filaheuB6.Satisfactorio = False
        filaheuB6.Observación = ""
        AppccDataSet.HS04.Rows.Add(filaheuB6)

        'Creacion del Heu3
        '0. Registro de temperatura al día
        Dim filaheuC0 = AppccDataSet.HS04.NewHS04Row
        filaheuC0.Codigo = CodigoVHEU3
        filaheuC0.Detalle = "Registro de temperatura al día"
        filaheuC0.Satisfactorio = False
        filaheuC0.Observación = ""
        AppccDataSet.HS04.Rows.Add(filaheuC0)
        '1. Ausencia de productos vencidos
        Dim filaheuC1 = AppccDataSet.HS04.NewHS04Row
        filaheuC1.Codigo = CodigoVHEU3
        filaheuC1.Detalle = "Ausencia de productos vencidos"
        filaheuC1.Satisfactorio = False
        filaheuC1.Observación = ""
        AppccDataSet.HS04.Rows.Add(filaheuC1)
        '2. Ausencia de productos deteriorados
        Dim filaheuC2 = AppccDataSet.HS04.NewHS04Row
        filaheuC2.Codigo = CodigoVHEU3
        filaheuC2.Detalle = "Ausencia de productos deteriorados"
        filaheuC2.Satisfactorio = False
        filaheuC2.Observación = ""
        AppccDataSet.HS04.Rows.Add(filaheuC2)
        '3. Se encuentra limpio y ordenado
        Dim filaheuC3 = AppccDataSet.HS04.NewHS04Row
        filaheuC3.Codigo = CodigoVHEU3
        filaheuC3.Detalle = "Se encuentra limpio y ordenado"
        filaheuC3.Satisfactorio = False
        filaheuC3.Observación = ""
        AppccDataSet.HS04.Rows.Add(filaheuC3)
        '4. Ausencia de escarcha
        Dim filaheuC4 = AppccDataSet.HS04.NewHS04Row
        filaheuC4.Codigo = CodigoVHEU3
        filaheuC4.Detalle = "Ausencia de escarcha"
        filaheuC4.Satisfactorio = False
        filaheuC4.Observación = ""
        AppccDataSet.HS04.Rows.Add(filaheuC4)
    End Sub

    ''' <summary>
    ''' The same button closes or cancels, depending on its current caption, which BtnNuevo_Click
    ''' and this handler keep switching.
    ''' </summary>
    Private Sub BtnCancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCancelar.Click
        'Boton de Cerrar
        If BtnCancelar.Text = "&Cerrar" Then
            ' Re-enables the form that opened this one and gives it focus before closing.
            FrmIngInforme.Enabled = True
            FrmIngInforme.Focus()
            Me.Close()
            ' When the load created today's rows and no save has set x to 1, the close removes
            ' them again, so the database keeps no checklist for a day that was never saved.
            If x = 0 Then
                'si no existian informes para hoy, y se ingreso informes y se cierra el formulario se borra todas las filas
                For i = 0 To (AppccDataSet.HS04.Rows.Count - 1)
                    If AppccDataSet.HS04.Rows(i).Item("Codigo") = CodigoVHEU1 Then AppccDataSet.HS04.Rows(i).Delete()
                Next
                Me.HS04TableAdapter.Update(Me.AppccDataSet.HS04)
                Me.HS04TableAdapter.Fill(Me.AppccDataSet.HS04)
                For j = 0 To (AppccDataSet.HS04.Rows.Count - 1)
                    If AppccDataSet.HS04.Rows(j).Item("Codigo") = CodigoVHEU2 Then AppccDataSet.HS04.Rows(j).Delete()
                Next
                Me.HS04TableAdapter.Update(Me.AppccDataSet.HS04)
                Me.HS04TableAdapter.Fill(Me.AppccDataSet.HS04)
                For y = 0 To (AppccDataSet.HS04.Rows.Count - 1)
                    If AppccDataSet.HS04.Rows(y).Item("Codigo") = CodigoVHEU3 Then AppccDataSet.HS04.Rows(y).Delete()
                Next
                Me.HS04TableAdapter.Update(Me.AppccDataSet.HS04)
                Me.HS04TableAdapter.Fill(Me.AppccDataSet.HS04)
            End If
            'Boton de Cancelar y Cerrar
        ElseIf BtnCancelar.Text = "&Cancelar" Then
            BtnCancelar.Text = "&Cerrar"
            BtnNuevo.Text = "&Modificar Registro"
            Button1.Enabled = False
            DGHEU1.Enabled = False
            DgHEU2.Enabled = False
            DgHEU3.Enabled = False
            Me.ControlTableAdapter.Fill(Me.AppccDataSet.Control)
            Me.HS04TableAdapter.Fill(Me.AppccDataSet.HS04)
        End If
    End Sub

    ''' <summary>
    ''' In Modificar Registro mode, this unlocks the grids and the mark-all button and switches both
    ''' captions to edit mode. In Guardar mode, it validates first and saves only when validation
    ''' passes.
    ''' </summary>
    Private Sub BtnNuevo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnNuevo.Click
        If BtnNuevo.Text = "&Modificar Registro" Then
            DGHEU1.Enabled = True
            DgHEU2.Enabled = True
            DgHEU3.Enabled = True
            BtnNuevo.Text = "&Guardar"
            BtnCancelar.Text = "&Cancelar"
            DGHEU1.Focus()
            Button1.Enabled = True
        ElseIf BtnNuevo.Text = "&Guardar" Then
            ' Must run before NuevoControl, because it computes the three group flags that
            ' NuevoControl stores, and sets faltaobservacion, which is tested here.
            Satisfactorio()
            If faltaobservacion = 0 Then
                BtnCancelar.Text = "&Cerrar"
                ' Marks the day as saved, so a later Cerrar does not delete today's rows.
                x = 1
                Button1.Enabled = False
                DGHEU1.Enabled = False
                DgHEU2.Enabled = False
                DgHEU3.Enabled = False
                BtnNuevo.Text = "&Modificar Registro"
                ' NuevoControl saves its first two new Control rows itself. The third new row is
                ' written by the Control Update a few lines down.
                NuevoControl()
                ' EndEdit pushes any cell still being edited into the table rows, so the HS04
                ' Update below includes the latest grid values.
                Me.BindingSource.EndEdit()
                Me.BindingSource2.EndEdit()
                Me.BindingSource3.EndEdit()
                Me.HS04TableAdapter.Update(Me.AppccDataSet.HS04)
                Me.ControlTableAdapter.Update(Me.AppccDataSet.Control)
                Me.ControlTableAdapter.Fill(Me.AppccDataSet.Control)
                Me.HS04TableAdapter.Fill(Me.AppccDataSet.HS04)
                ' Refreshes the Consulta table on FrmAPPCC, so the main form shows the new Control
                ' rows.
                FrmAPPCC.ConsultaTableAdapter.Fill(FrmAPPCC.AppccDataSet.Consulta)
            Else
                ' Nothing is saved and the form stays in Guardar mode, so the user can add the
                ' missing notes and press again.
                MsgBox("Una o más areas no son satisfactorios, por favor ingrese la respectiva observación", MsgBoxStyle.Exclamation, "Falta Observación")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Marks every row of all three of today's groups as satisfactory. It changes the table rows,
    ''' not the grids, and scans the whole HS04 table, so only rows with one of today's codes
    ''' change.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        For i = 0 To (AppccDataSet.HS04.Rows.Count - 1)
            If AppccDataSet.HS04.Rows(i).Item("Codigo") = CodigoVHEU1 Then AppccDataSet.HS04.Rows(i).Item("Satisfactorio") = True
            If AppccDataSet.HS04.Rows(i).Item("Codigo") = CodigoVHEU3 Then AppccDataSet.HS04.Rows(i).Item("Satisfactorio") = True
            If AppccDataSet.HS04.Rows(i).Item("Codigo") = CodigoVHEU2 Then AppccDataSet.HS04.Rows(i).Item("Satisfactorio") = True
        Next
    End Sub
    ''' <summary>
    ''' For each group in turn, this deletes the Control rows that already carry that group's code
    ''' and marks every remaining row of that report name as Pasado. It then adds a fresh row for
    ''' today. Marking runs before the add, so the new row is never itself marked Pasado.
    ''' </summary>
    Private Sub NuevoControl()
        Dim filac As APPCCDataSet1.ControlRow
        Dim filac2 As APPCCDataSet1.ControlRow
        Dim filac3 As APPCCDataSet1.ControlRow

        ' The Update after this loop sends the deletions to the database, and the Fill reloads the
        ' table, so the Pasado loop sees only rows that still exist.
        For i1 = 0 To (AppccDataSet.Control.Rows.Count - 1)
            If AppccDataSet.Control.Rows(i1).Item("Codigo") = CodigoVHEU1 Then AppccDataSet.Control.Rows(i1).Delete()
        Next
        Me.ControlTableAdapter.Update(Me.AppccDataSet.Control)
        Me.ControlTableAdapter.Fill(AppccDataSet.Control)
        For i2 = 0 To AppccDataSet.Control.Rows.Count - 1
            ' Matches on the report name, not the code, so rows from every earlier day for this
            ' group are flagged.
            If AppccDataSet.Control.Rows(i2).Item("Informe").ToString = "HS - AP - 04 - 1" Then AppccDataSet.Control.Rows(i2).Item("Pasado") = True
        Next
        Me.ControlTableAdapter.Update(Me.AppccDataSet.Control)
        Me.ControlTableAdapter.Fill(AppccDataSet.Control)

        filac = AppccDataSet.Control.NewControlRow
        filac.Codigo = CodigoVHEU1
        filac.Informe = "HS - AP - 04 - 1"
        filac.Satisfactorio = SatisfactorioValue
        filac.Responsable = ResponsableLogin
        ' The pending task date is seven days after today; a save made on any day is due one week
        ' later.
        filac.TareaPendiente = DateAdd("d", 7, Date.Today.Date)
        filac.MedidaCorrectiva = ""
        filac.Fecha = Date.Today.Date
        AppccDataSet.Control.Rows.Add(filac)

        ' This Update also writes filac, added just above, to the database, together with the
        ' deletions.
        For i1 = 0 To (AppccDataSet.Control.Rows.Count - 1)
            If AppccDataSet.Control.Rows(i1).Item("Codigo") = CodigoVHEU2 Then AppccDataSet.Control.Rows(i1).Delete()
        Next
        Me.ControlTableAdapter.Update(Me.AppccDataSet.Control)
        Me.ControlTableAdapter.Fill(AppccDataSet.Control)
        For i2 = 0 To AppccDataSet.Control.Rows.Count - 1
            If AppccDataSet.Control.Rows(i2).Item("Informe").ToString = "HS - AP - 04 - 2" Then AppccDataSet.Control.Rows(i2).Item("Pasado") = True
        Next
        Me.ControlTableAdapter.Update(Me.AppccDataSet.Control)
        Me.ControlTableAdapter.Fill(AppccDataSet.Control)

        filac2 = AppccDataSet.Control.NewControlRow
        filac2.Codigo = CodigoVHEU2
        filac2.Informe = "HS - AP - 04 - 2"
        filac2.Satisfactorio = SatisfactorioValue2
        filac2.Responsable = ResponsableLogin
        filac2.TareaPendiente = DateAdd("d", 7, Date.Today.Date)
        filac2.MedidaCorrectiva = ""
        filac2.Fecha = Date.Today.Date
        AppccDataSet.Control.Rows.Add(filac2)

        ' The same delete, mark and add steps as for the first two groups. The filac3 row added at
        ' the end is not saved here; the caller saves it.
        For i1 = 0 To (AppccDataSet.Control.Rows.Count - 1)
            If AppccDataSet.Control.Rows(i1).Item("Codigo") = CodigoVHEU3 Then AppccDataSet.Control.Rows(i1).Delete()
        Next
        Me.ControlTableAdapter.Update(Me.AppccDataSet.Control)
        Me.ControlTableAdapter.Fill(AppccDataSet.Control)
        For i2 = 0 To AppccDataSet.Control.Rows.Count - 1
            If AppccDataSet.Control.Rows(i2).Item("Informe").ToString = "HS - AP - 04 - 3" Then AppccDataSet.Control.Rows(i2).Item("Pasado") = True
        Next
        Me.ControlTableAdapter.Update(Me.AppccDataSet.Control)
        Me.ControlTableAdapter.Fill(AppccDataSet.Control)

        filac3 = AppccDataSet.Control.NewControlRow
        filac3.Codigo = CodigoVHEU3
        filac3.Informe = "HS - AP - 04 - 3"
        filac3.Satisfactorio = SatisfactorioValue3
        filac3.Responsable = ResponsableLogin
        filac3.TareaPendiente = DateAdd("d", 7, Date.Today.Date)
        filac3.Fecha = Date.Today.Date
        filac3.MedidaCorrectiva = ""
        AppccDataSet.Control.Rows.Add(filac3)
    End Sub
    ''' <summary>
    ''' Recomputes all flags from scratch on each call. A row fails when its value at index 3 equals
    ''' False. A failed row then needs a non-blank value at index 4, or else faltaobservacion
    ''' becomes 1. For example, an unchecked row whose note is three spaces trims to empty and
    ''' blocks the save, while a checked row passes whatever its note says.
    ''' </summary>
    Private Sub Satisfactorio()
        SatisfactorioValue = True
        SatisfactorioValue2 = True
        SatisfactorioValue3 = True
        faltaobservacion = 0
        For i1 = 0 To (DGHEU1.Rows.Count - 1)
            If DGHEU1.Rows(i1).Cells(3).Value = False Then
                SatisfactorioValue = False
                ' A null note is replaced with an empty string, so the Trim test on the next line
                ' always receives text.
                If DGHEU1.Rows(i1).Cells(4).Value Is DBNull.Value Then DGHEU1.Rows(i1).Cells(4).Value = ""
                If Trim(DGHEU1.Rows(i1).Cells(4).Value) = "" Then faltaobservacion = 1
            End If
        Next
        For i2 = 0 To (DgHEU2.Rows.Count - 1)
            If DgHEU2.Rows(i2).Cells(3).Value = False Then
                SatisfactorioValue2 = False
                If DgHEU2.Rows(i2).Cells(4).Value Is DBNull.Value Then DgHEU2.Rows(i2).Cells(4).Value = ""
                If Trim(DgHEU2.Rows(i2).Cells(4).Value) = "" Then faltaobservacion = 1
            End If
        Next
        For i3 = 0 To (DgHEU3.Rows.Count - 1)
            If DgHEU3.Rows(i3).Cells(3).Value = False Then
                SatisfactorioValue3 = False
                If DgHEU3.Rows(i3).Cells(4).Value Is DBNull.Value Then DgHEU3.Rows(i3).Cells(4).Value = ""
                If Trim(DgHEU3.Rows(i3).Cells(4).Value) = "" Then faltaobservacion = 1
            End If
        Next
    End Sub
End Class
