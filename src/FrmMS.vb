''' <summary>
''' Shows and edits the single maintenance record in the MS table that the shared code CodigoU
''' identifies, and logs each save as a row in the Control table. On load the three tables are
''' filled. CodigosFill then reads the report part of CodigoU to set the captions, the task label
''' and the shared InformeU, and loads that report's "Categoría" into x. LlenarTexto copies any
''' stored record into the editors. The captions of BtnNuevo and BtnCancelar act as the form's view,
''' edit and save state. Saving replaces the MS row, flags older Control rows of the same report as
''' "Pasado", appends a Control row due x days ahead and refreshes the Consulta table on FrmAPPCC.
''' </summary>
Public Class FrmMS
    ''' <summary>
    ''' Day interval read from the matching Informes row's "Categoría"; NuevoControl adds it to
    ''' today's date to get TareaPendiente. If no Informes row matches, it keeps its previous value,
    ''' which is 0 on a new form.
    ''' </summary>
    Dim x As Double
    Private Sub FrmMS_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Informes must be filled before CodigosFill searches it for the report category. MS must
        ' be filled before LlenarTexto reads the stored record. Control is loaded here so that a
        ' later save can delete and mark its rows.
        Me.InformesTableAdapter.Fill(Me.APPCCDataSet.Informes)
        Me.ControlTableAdapter.Fill(Me.APPCCDataSet.Control)
        Me.MSTableAdapter.Fill(Me.APPCCDataSet.MS)
        LbResponsable.Text = ResponsableLogin
        LbFecha.Text = Date.Today.Date
        ' CodigosFill sets InformeU and x at load, and the save path in NuevoControl depends on
        ' both values.
        CodigosFill()
        LlenarTexto()
    End Sub

    ''' <summary>
    ''' Decodes CodigoU by fixed character positions. Characters 11–14 choose the machine report
    ''' (MS01 to MS19), which sets the caption and both description labels. For most reports
    ''' character 16 picks the task. For MS01, MS14, MS16 and MS17, character 17 picks the unit ("1"
    ''' or any other value) and character 19 picks the task. Each branch sets Label4 to the task
    ''' name and InformeU to the report code, and afterwards the Informes table is searched for that
    ''' code.
    ''' </summary>
    Private Sub CodigosFill()
        ' The local x is an Integer loop index that hides the Double field of the same name, so
        ' the field below must be reached as Me.x.
        Dim Informe As String, x As Integer
        ' Mid$ counts from 1; if CodigoU is shorter than 11 characters it returns an empty string
        ' and no case below matches.
        Informe = Mid$(CodigoU, 11, 4)
        ' There is no Case Else, so an unrecognised report or task digit leaves the designer texts
        ' in place and InformeU unchanged from its previous value.
        Select Case Informe
            Case "MS01"
                Me.Text = "Registro de Mantenimiento del Horno Electrico"
                Label21.Text = "Permite controlar la frecuencia de mantenimiento"
                Label22.Text = "del horno  eléctrico"
                ' Character 17 selects the oven: "1" gives the large one ("G" in InformeU) and
                ' anything else the small one ("C"). For example, with "1" at 17 and "2" at 19,
                ' Label4 reads "Engrase y revisión del motor" and InformeU becomes "MS - AP - 01 -
                ' G - 2".
                If Mid$(CodigoU, 17, 1) = "1" Then
                    Label22.Text = Label22.Text + " Grande"
                    Select Case Mid$(CodigoU, 19, 1)
                        Case "1"
                            Label4.Text = "Limpieza"
                            InformeU = "MS - AP - 01 - G - 1"
                        Case "2"
                            Label4.Text = "Engrase y revisión del motor"
                            InformeU = "MS - AP - 01 - G - 2"
                        Case "3"
                            Label4.Text = "Revisión de los ductos de la chimenea"
                            InformeU = "MS - AP - 01 - G - 3"
                    End Select
                Else
                    Label22.Text = Label22.Text + " Chico"
                    Select Case Mid$(CodigoU, 19, 1)
                        Case "1"
                            Label4.Text = "Limpieza"
                            InformeU = "MS - AP - 01 - C - 1"
                        Case "2"
                            Label4.Text = "Engrase y revisión del motor"
                            InformeU = "MS - AP - 01 - C - 2"
                        Case "3"
                            Label4.Text = "Revisión de los ductos de la chimenea"
                            InformeU = "MS - AP - 01 - C - 3"
                    End Select
                End If

            Case "MS02"
                Me.Text = "Registro de Mantenimiento del Horno Leña"
                Label21.Text = "Permite controlar la frecuencia de mantenimiento"
                Label22.Text = "del horno  a leña"
                ' Single-unit reports read the task from character 16 instead of 19; with "2"
                ' there, InformeU becomes "MS - AP - 02 - 2".
                Select Case Mid$(CodigoU, 16, 1)
                    Case "1"
                        Label4.Text = "Limpieza integral"
                        InformeU = "MS - AP - 02 - 1"
                    Case "2"
                        Label4.Text = "Correcciones o resanes de estructura"
                        InformeU = "MS - AP - 02 - 2"
                End Select

            Case "MS03"
                Me.Text = "Registro de Mantenimiento de la Balanza de 50 Kg"
                Label21.Text = "Permitirá tener al día el mantenimiento y calibración "
                Label22.Text = "de la balanza de 50 Kg"
                Select Case Mid$(CodigoU, 16, 1)
                    Case "1"
                        Label4.Text = "Base de plataforma"
                        InformeU = "MS - AP - 03 - 1"
                    Case "2"
                        Label4.Text = "Estado de accesorios"
                        InformeU = "MS - AP - 03 - 2"
                    Case "3"
                        Label4.Text = "Limpieza Integral"
                        InformeU = "MS - AP - 03 - 3"
                End Select

            Case "MS04"
                Me.Text = "Registro de Mantenimiento de la Compresora"
                Label21.Text = "Permite controlar la frecuencia de mantenimiento"
                Label22.Text = "de la compresora de aire"
                Select Case Mid$(CodigoU, 16, 1)
                    Case "1"
                        Label4.Text = "Presión del aire"
                        InformeU = "MS - AP - 04 - 1"
                    Case "2"
                        Label4.Text = "Estado del nivel del aceite"
                        InformeU = "MS - AP - 04 - 2"
                    Case "3"
                        Label4.Text = "Condición del motor"
                        InformeU = "MS - AP - 04 - 3"
                    Case "4"
                        Label4.Text = "Limpieza Integral"
                        InformeU = "MS - AP - 04 - 4"
                End Select

            Case "MS05"
                Me.Text = "Registro de Mantenimiento de la Bomba de Agua"
                Label21.Text = "Permite controlar la frecuencia de mantenimiento"
                Label22.Text = "de la bomba de agua"
                Select Case Mid$(CodigoU, 16, 1)
                    Case "1"
                        Label4.Text = "Estado del motor y accesorios"
                        InformeU = "MS - AP - 05 - 1"
                    Case "2"
                        Label4.Text = "Limpieza Integral"
                        InformeU = "MS - AP - 05 - 2"
                    Case "3"
                        Label4.Text = "Caudal"
                        InformeU = "MS - AP - 05 - 3"
                End Select

            Case "MS06"
                Me.Text = "Registro de Mantenimiento del Equipo de Ozono"
                Label21.Text = "Permitirá tener al día el mantenimiento del "
                Label22.Text = "equipo de Ozono"
                Select Case Mid$(CodigoU, 16, 1)
                    Case "1"
                        Label4.Text = "Toma de aire"
                        InformeU = "MS - AP - 06 - 1"
                    Case "2"
                        Label4.Text = "Lampara UV"
                        InformeU = "MS - AP - 06 - 2"
                    Case "3"
                        Label4.Text = "Estado de accesorios"
                        InformeU = "MS - AP - 06 - 3"
                    Case "4"
                        Label4.Text = "Limpieza Integral"
                        InformeU = "MS - AP - 06 - 4"
                End Select

            Case "MS07"
                Me.Text = "Registro de Mantenimiento de la Refrigeradora"
                Label21.Text = "Permitirá tener al día el mantenimiento de la"
                Label22.Text = "refrigeradora"
                Select Case Mid$(CodigoU, 16, 1)
                    Case "1"
                        Label4.Text = "Hermesidad"
                        InformeU = "MS - AP - 07 - 1"
                    Case "2"
                        Label4.Text = "Temperatura"
                        InformeU = "MS - AP - 07 - 2"
                    Case "3"
                        Label4.Text = "Estado de accesorios"
                        InformeU = "MS - AP - 07 - 3"
                    Case "4"
                        Label4.Text = "Condición del motor"
                        InformeU = "MS - AP - 07 - 4"
                    Case "5"
                        Label4.Text = "Limpieza Integral"
                        InformeU = "MS - AP - 07 - 5"
                End Select

            Case "MS08"
                Me.Text = "Registro de Mantenimiento de la Congeladora"
                Label21.Text = "Permitirá tener al día el mantenimiento de la"
                Label22.Text = "congeladora"
                Select Case Mid$(CodigoU, 16, 1)
                    Case "1"
                        Label4.Text = "Hermesidad"
                        InformeU = "MS - AP - 08 - 1"
                    Case "2"
                        Label4.Text = "Temperatura"
                        InformeU = "MS - AP - 08 - 2"
                    Case "3"
                        Label4.Text = "Estado de accesorios"
                        InformeU = "MS - AP - 08 - 3"
                    Case "4"
                        Label4.Text = "Condición del motor"
                        InformeU = "MS - AP - 08 - 4"
                    Case "5"
                        Label4.Text = "Limpieza Integral"
                        InformeU = "MS - AP - 08 - 5"
                End Select

            Case "MS09"
                Me.Text = "Registro de Mantenimiento de la Moledora de Panes"
                Label21.Text = "Permitirá tener al día el mantenimiento de la"
                Label22.Text = "Moledora de Panes"
                Select Case Mid$(CodigoU, 16, 1)
                    Case "1"
                        Label4.Text = "Estado de accesorios"
                        InformeU = "MS - AP - 09 - 1"
                    Case "2"
                        Label4.Text = "Estado del motor"
                        InformeU = "MS - AP - 09 - 2"
                    Case "3"
                        Label4.Text = "Limpieza Integral"
                        InformeU = "MS - AP - 09 - 3"
                End Select

            Case "MS10"
                Me.Text = "Registro de Mantenimiento de la Olla Eléctrica"
                Label21.Text = "Permite controlar la frecuencia de mantenimiento Olla eléctrica"
                Label22.Text = "usado para Vaporizar la cámara de fermentación"
                Select Case Mid$(CodigoU, 16, 1)
                    Case "1"
                        Label4.Text = "Limpieza"
                        InformeU = "MS - AP - 10 - 1"
                    Case "2"
                        Label4.Text = "Estado del sistema eléctrico"
                        InformeU = "MS - AP - 10 - 2"
                    Case "3"
                        Label4.Text = "Estado de accesorios"
                        InformeU = "MS - AP - 10 - 3"
                End Select

            Case "MS11"
                Me.Text = "Registro de Mantenimiento del Filtro de Agua"
                Label21.Text = "Permitirá tener al día el mantenimiento del filtro de"
                Label22.Text = "agua"
                Select Case Mid$(CodigoU, 16, 1)
                    Case "1"
                        Label4.Text = "Estado de accesorios"
                        InformeU = "MS - AP - 11 - 1"
                    Case "2"
                        Label4.Text = "Estado del filtro de carbón"
                        InformeU = "MS - AP - 11 - 2"
                    Case "3"
                        Label4.Text = "Limpieza Integral"
                        InformeU = "MS - AP - 11 - 3"
                End Select

            Case "MS12"
                Me.Text = "Mantenimiento de la Balanza Digital"
                Label21.Text = "Permitirá tener al día el mantenimiento de la "
                Label22.Text = "balanza digital"
                Select Case Mid$(CodigoU, 16, 1)
                    Case "1"
                        Label4.Text = "Base de plataforma"
                        InformeU = "MS - AP - 12 - 1"
                    Case "2"
                        Label4.Text = "Estado de accesorios"
                        InformeU = "MS - AP - 12 - 2"
                    Case "3"
                        Label4.Text = "Limpieza Integral"
                        InformeU = "MS - AP - 12 - 3"
                End Select

            Case "MS13"
                Me.Text = "Registro de Mantenimiento de la Divisora"
                Label21.Text = "Permitirá tener al día el mantenimiento de la "
                Label22.Text = "Divisora Emboladora"
                Select Case Mid$(CodigoU, 16, 1)
                    Case "1"
                        Label4.Text = "Engrase de eje de Presión"
                        InformeU = "MS - AP - 13 - 1"
                    Case "2"
                        Label4.Text = "Engrase  y revisión de la hidraúlica"
                        InformeU = "MS - AP - 13 - 2"
                    Case "3"
                        Label4.Text = "Reemplazo de rodamientos"
                        InformeU = "MS - AP - 13 - 3"
                    Case "4"
                        Label4.Text = "Chequear presición de pesos"
                        InformeU = "MS - AP - 13 - 4"
                End Select

            Case "MS14"
                Me.Text = "Registro de Mantenimiento de la Afinadora"
                Label21.Text = "Permitirá tener al día el mantenimiento de la "
                Label22.Text = "afinadora o laminadora"
                ' Uses the same two-level scheme as MS01, but the unit is numbered: "1" at
                ' character 17 gives unit 1, any other value gives unit 2, and both units list the
                ' same four tasks.
                If Mid$(CodigoU, 17, 1) = "1" Then
                    Label22.Text = Label22.Text + " 1"
                    Select Case Mid$(CodigoU, 19, 1)
                        Case "1"
                            Label4.Text = "Revisión de rodamientos"
                            InformeU = "MS - AP - 14 - 1 - 1"
                        Case "2"
                            Label4.Text = "Reemplazo de rodamientos del motor"
                            InformeU = "MS - AP - 14 - 1 - 2"
                        Case "3"
                            Label4.Text = "Estado de accesorios"
                            InformeU = "MS - AP - 14 - 1 - 3"
                        Case "4"
                            Label4.Text = "Limpieza Integral"
                            InformeU = "MS - AP - 14 - 1 - 4"
                    End Select
                Else
                    Label22.Text = Label22.Text + " 2"
                    Select Case Mid$(CodigoU, 19, 1)
                        Case "1"
                            Label4.Text = "Revisión de rodamientos"
                            InformeU = "MS - AP - 14 - 2 - 1"
                        Case "2"
                            Label4.Text = "Reemplazo de rodamientos del motor"
                            InformeU = "MS - AP - 14 - 2 - 2"
                        Case "3"
                            Label4.Text = "Estado de accesorios"
                            InformeU = "MS - AP - 14 - 2 - 3"
                        Case "4"
                            Label4.Text = "Limpieza Integral"
                            InformeU = "MS - AP - 14 - 2 - 4"
                    End Select
                End If

            Case "MS15"
                Me.Text = "Registro de Mantenimiento del Tanque Aéreo"
                Label21.Text = "Permitirá tener al día el mantenimiento del tanque "
                Label22.Text = "de agua potable"
                Select Case Mid$(CodigoU, 16, 1)
                    Case "1"
                        Label4.Text = "Estructura del reservorio"
                        InformeU = "MS - AP - 15 - 1"
                    Case "2"
                        Label4.Text = "Limpieza rutina"
                        InformeU = "MS - AP - 15 - 2"
                    Case "3"
                        Label4.Text = "Limpieza Integral"
                        InformeU = "MS - AP - 15 - 3"
                End Select

            Case "MS16"
                Me.Text = "Registro de Mantenimiento de la Amazadora"
                Label21.Text = "Permitirá tener al día el mantenimiento de la "
                Label22.Text = "Amazadora o Mezcladora"
                ' Same unit and task layout as MS14: character 17 picks unit 1 or 2 and character
                ' 19 picks one of four tasks.
                If Mid$(CodigoU, 17, 1) = "1" Then
                    Label22.Text = Label22.Text + " 1"
                    Select Case Mid$(CodigoU, 19, 1)
                        Case "1"
                            Label4.Text = "Engrase del eje"
                            InformeU = "MS - AP - 16 - 1 - 1"
                        Case "2"
                            Label4.Text = "Mantenimiento del motor"
                            InformeU = "MS - AP - 16 - 1 - 2"
                        Case "3"
                            Label4.Text = "Estado de accesorios"
                            InformeU = "MS - AP - 16 - 1 - 3"
                        Case "4"
                            Label4.Text = "Limpieza Integral"
                            InformeU = "MS - AP - 16 - 1 - 4"
                    End Select
                Else
                    Label22.Text = Label22.Text + " 2"
                    Select Case Mid$(CodigoU, 19, 1)
                        Case "1"
                            Label4.Text = "Engrase del eje"
                            InformeU = "MS - AP - 16 - 2 - 1"
                        Case "2"
                            Label4.Text = "Mantenimiento del motor"
                            InformeU = "MS - AP - 16 - 2 - 2"
                        Case "3"
                            Label4.Text = "Estado de accesorios"
                            InformeU = "MS - AP - 16 - 2 - 3"
                        Case "4"
                            Label4.Text = "Limpieza Integral"
                            InformeU = "MS - AP - 16 - 2 - 4"
                    End Select
                End If

            Case "MS17"
                Me.Text = "Registro de Mantenimiento de la Batidora"
                Label21.Text = "Permitirá tener al día el mantenimiento de la "
                Label22.Text = "Batidora"
                ' Same unit and task layout as MS14 and MS16, with the report number 17 in
                ' InformeU.
                If Mid$(CodigoU, 17, 1) = "1" Then
                    Label22.Text = Label22.Text + " 1"
                    Select Case Mid$(CodigoU, 19, 1)
                        Case "1"
                            Label4.Text = "Engrase del eje"
                            InformeU = "MS - AP - 17 - 1 - 1"
                        Case "2"
                            Label4.Text = "Mantenimiento del motor"
                            InformeU = "MS - AP - 17 - 1 - 2"
                        Case "3"
                            Label4.Text = "Estado de accesorios"
                            InformeU = "MS - AP - 17 - 1 - 3"
                        Case "4"
                            Label4.Text = "Limpieza Integral"
                            InformeU = "MS - AP - 17 - 1 - 4"
                    End Select
                Else
                    Label22.Text = Label22.Text + " 2"
                    Select Case Mid$(CodigoU, 19, 1)
                        Case "1"
                            Label4.Text = "Engrase del eje"
                            InformeU = "MS - AP - 17 - 2 - 1"
                        Case "2"
                            Label4.Text = "Mantenimiento del motor"
                            InformeU = "MS - AP - 17 - 2 - 2"
                        Case "3"
                            Label4.Text = "Estado de accesorios"
                            InformeU = "MS - AP - 17 - 2 - 3"
                        Case "4"
                            Label4.Text = "Limpieza Integral"
                            InformeU = "MS - AP - 17 - 2 - 4"
                    End Select
                End If

            Case "MS18"
                Me.Text = "Mantenimiento del Equipo Enfriador de Agua"
                Label21.Text = "Permitirá tener al día el mantenimiento del equipo"
                Label22.Text = "enfriador de agua del taller de panificación"
                Select Case Mid$(CodigoU, 16, 1)
                    Case "1"
                        Label4.Text = "Hermesidad"
                        InformeU = "MS - AP - 18 - 1"
                    Case "2"
                        Label4.Text = "Temperatura"
                        InformeU = "MS - AP - 18 - 2"
                    Case "3"
                        Label4.Text = "Limpieza Integral"
                        InformeU = "MS - AP - 18 - 3"
                End Select

            Case "MS19"
                Me.Text = "Mantenimiento de la Rebanadora de Panes"
                Label21.Text = "Permitirá tener al día el mantenimiento de la"
                Label22.Text = "rebanadora de panes"
                Select Case Mid$(CodigoU, 16, 1)
                    Case "1"
                        Label4.Text = "Accesorios"
                        InformeU = "MS - AP - 19 - 1"
                    Case "2"
                        Label4.Text = "Estado del Motor"
                        InformeU = "MS - AP - 19 - 2"
                    Case "3"
                        Label4.Text = "Limpieza Integral"
                        InformeU = "MS - AP - 19 - 3"
                End Select
        End Select
        ' Scans every Informes row. When several rows share InformeU the last one wins, and when
        ' none matches Me.x is left unchanged.
        For x = 0 To Me.APPCCDataSet.Informes.Rows.Count - 1
            If Me.APPCCDataSet.Informes(x).Item("Codigo") = InformeU Then
                ' "Categoría" must hold numeric text, or the parse fails with an exception. For
                ' example, "15" makes x = 15, so a save schedules TareaPendiente 15 days after the
                ' save date.
                Me.x = Double.Parse(Me.APPCCDataSet.Informes(x).Item("Categoría"))
            End If
        Next
    End Sub

    ''' <summary>
    ''' Copies the stored MS record for CodigoU into the editors and switches BtnNuevo to
    ''' "&amp;Modificar Registro", so the next click edits the record rather than creating one. Each
    ''' matching row overwrites the previous one, so the last match is what is shown. With no match,
    ''' the controls and the button caption are left as they were. It only fills values and never
    ''' changes ReadOnly or Enabled.
    ''' </summary>
    Private Sub LlenarTexto()
        For i = 0 To Me.APPCCDataSet.MS.Rows.Count - 1
            If Me.APPCCDataSet.MS.Rows(i).Item("Codigo") = CodigoU Then
                Me.BtnNuevo.Text = "&Modificar Registro"
                Me.TextBox1.Text = Me.APPCCDataSet.MS.Rows(i).Item("Hora")
                Me.TextBox2.Text = Me.APPCCDataSet.MS.Rows(i).Item("Observación")
                ' Satisfactorio is converted implicitly to Boolean for the check box.
                Me.CheckBox1.Checked = Me.APPCCDataSet.MS.Rows(i).Item("Satisfactorio")
            End If
        Next

    End Sub

    ''' <summary>
    ''' BtnCancelar's caption is its state: "&amp;Cerrar" closes the form, and "&amp;Cancelar"
    ''' abandons an edit started from BtnNuevo.
    ''' </summary>
    Private Sub BtnCancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCancelar.Click
        If Me.BtnCancelar.Text = "&Cerrar" Then
            ' FrmIngInforme is re-enabled and focused before this form closes, so control returns
            ' to it.
            FrmIngInforme.Enabled = True
            FrmIngInforme.Focus()
            Me.Close()
        ElseIf Me.BtnCancelar.Text = "&Cancelar" Then
            ' Restoring "&Nuevo Registro" and clearing the fields first lets LlenarTexto decide
            ' the caption. If a stored MS row exists for CodigoU, it reloads that row's values and
            ' sets "&Modificar Registro" again; otherwise the form stays blank for a new record.
            Me.BtnCancelar.Text = "&Cerrar"
            Me.BtnNuevo.Text = "&Nuevo Registro"
            Me.TextBox1.Text = ""
            Me.TextBox2.Text = ""
            Me.CheckBox1.Checked = False
            LlenarTexto()
            Me.TextBox1.ReadOnly = True
            Me.TextBox2.ReadOnly = True
            Me.CheckBox1.Enabled = False
            ' LlenarTexto above read the rows already in memory; these Fill calls then reload
            ' Control and MS from the database.
            Me.ControlTableAdapter.Fill(Me.APPCCDataSet.Control)
            Me.MSTableAdapter.Fill(Me.APPCCDataSet.MS)
        End If
    End Sub

    ''' <summary>
    ''' BtnNuevo's caption is a three-state switch. "&amp;Nuevo Registro" and "&amp;Modificar
    ''' Registro" both unlock the editors and turn the button into "&amp;Guardar", and
    ''' "&amp;Guardar" validates and saves.
    ''' </summary>
    Private Sub BtnNuevo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnNuevo.Click
        If Me.BtnNuevo.Text = "&Nuevo Registro" Then
            Me.TextBox1.ReadOnly = False
            Me.TextBox2.ReadOnly = False
            Me.CheckBox1.Enabled = True
            Me.BtnNuevo.Text = "&Guardar"
            Me.BtnCancelar.Text = "&Cancelar"
            Me.TextBox1.Focus()
        ElseIf Me.BtnNuevo.Text = "&Guardar" Then
            ' An unsatisfactory record needs an observation. Blank or whitespace-only text is
            ' rejected, and the editors stay open so the user can complete it.
            If Me.CheckBox1.Checked = False And Trim(Me.TextBox2.Text) = "" Then
                MsgBox("El registro es insatisfactorio, por favor llenar observación", MsgBoxStyle.Exclamation, "HACCP - LanlaLin")
                Exit Sub
            Else
                ' NuevoRMC leaves the new MS row only in memory; the MSTableAdapter.Update after
                ' NuevoControl writes it.
                NuevoRMC()
                Me.BtnCancelar.Text = "&Cerrar"
                Me.TextBox1.ReadOnly = True
                Me.TextBox2.ReadOnly = True
                Me.CheckBox1.Enabled = False
                Me.BtnNuevo.Text = "&Modificar Registro"
                ' NuevoControl relies on the InformeU and x set by CodigosFill at load. It also
                ' reads CheckBox1, which has just been disabled but not cleared, so it still holds
                ' the entered value.
                NuevoControl()
                ' These Update calls commit the added MS and Control rows, and the Fill calls that
                ' follow reload both tables from the database.
                Me.MSTableAdapter.Update(Me.APPCCDataSet.MS)
                Me.ControlTableAdapter.Update(Me.APPCCDataSet.Control)
                Me.ControlTableAdapter.Fill(Me.APPCCDataSet.Control)
                Me.MSTableAdapter.Fill(Me.APPCCDataSet.MS)
                ' Refreshes the Consulta table on the FrmAPPCC default instance so that it
                ' includes the new Control row.
                FrmAPPCC.ConsultaTableAdapter.Fill(FrmAPPCC.AppccDataSet.Consulta)
                ' The saved MS row now matches CodigoU, so LlenarTexto reloads the stored values
                ' into the locked editors.
                LlenarTexto()
            End If
        ElseIf Me.BtnNuevo.Text = "&Modificar Registro" Then
            ' Editing an existing record uses the same save path as a new one, which deletes the
            ' old MS row and adds a new row rather than changing it in place.
            Me.TextBox1.ReadOnly = False
            Me.TextBox2.ReadOnly = False
            Me.CheckBox1.Enabled = True
            Me.BtnNuevo.Text = "&Guardar"
            Me.BtnCancelar.Text = "&Cancelar"
            Me.TextBox1.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Replaces the MS record for CodigoU. Matching rows are deleted, the deletion is committed and
    ''' the table is reloaded, and only then is a fresh row built from the editors. The new row is
    ''' added to the DataTable but not sent to the database here; the caller's MSTableAdapter.Update
    ''' does that.
    ''' </summary>
    Private Sub NuevoRMC()
        For i = 0 To Me.APPCCDataSet.MS.Rows.Count - 1
            If Me.APPCCDataSet.MS(i).Item("Codigo") = CodigoU Then
                ' Delete marks each matching row, and the Update below sends those deletions to
                ' the database.
                Me.APPCCDataSet.MS.Rows(i).Delete()
            End If
        Next
        Me.MSTableAdapter.Update(Me.APPCCDataSet.MS)
        ' Reloading after the commit leaves the table without the deleted rows before the new one
        ' is added.
        Me.MSTableAdapter.Fill(Me.APPCCDataSet.MS)
        ' Typed row from the dataset class APPCCDataSet1; its columns are set before it joins the
        ' table.
        Dim myNewrow As APPCCDataSet1.MSRow = Me.APPCCDataSet.MS.NewMSRow

        myNewrow.Codigo = ModAPPCC.CodigoU
        myNewrow.Satisfactorio = Me.CheckBox1.Checked
        ' Hora is stored as the raw text typed in TextBox1, with no parsing or format check.
        myNewrow.Hora = Me.TextBox1.Text
        myNewrow.Observación = Me.TextBox2.Text
        Me.APPCCDataSet.MS.Rows.Add(myNewrow)

    End Sub

    ''' <summary>
    ''' Writes the audit row for this save in three committed stages. First it removes any Control
    ''' rows for CodigoU, then it marks every remaining row of the same report (InformeU) as Pasado,
    ''' and last it adds a new row. Update and Fill follow each of the first two stages, so the next
    ''' pass works on freshly loaded rows. The caller commits the new row.
    ''' </summary>
    Private Sub NuevoControl()
        For i = 0 To Me.APPCCDataSet.Control.Rows.Count - 1
            If Me.APPCCDataSet.Control(i).Item("Codigo") = CodigoU Then
                Me.APPCCDataSet.Control.Rows(i).Delete()
            End If
        Next
        Me.ControlTableAdapter.Update(Me.APPCCDataSet.Control)
        Me.ControlTableAdapter.Fill(Me.APPCCDataSet.Control)

        ' Matches on the report code rather than CodigoU, so it flags every remaining row of this
        ' report. ToString turns a DBNull value into empty text for the comparison.
        For i = 0 To Me.APPCCDataSet.Control.Rows.Count - 1
            If Me.APPCCDataSet.Control(i).Item("Informe").ToString = InformeU Then
                ' The new row is added only after this pass, so it is not flagged here.
                Me.APPCCDataSet.Control.Rows(i).Item("Pasado") = True
            End If
        Next

        Me.ControlTableAdapter.Update(Me.APPCCDataSet.Control)
        Me.ControlTableAdapter.Fill(Me.APPCCDataSet.Control)
        ' The row is built after the reload so that it joins a table holding only committed rows.
        Dim myNewrow As APPCCDataSet1.ControlRow = Me.APPCCDataSet.Control.NewControlRow
        myNewrow.Codigo = ModAPPCC.CodigoU
        myNewrow.Informe = ModAPPCC.InformeU
        myNewrow.Satisfactorio = Me.CheckBox1.Checked
        ' Fecha and TareaPendiente both use the date without a time part.
        myNewrow.Fecha = Date.Today.Date
        myNewrow.Responsable = ResponsableLogin
        ' The next due date is today plus x days; with x = 30, the task falls 30 days after
        ' today's date.
        myNewrow.TareaPendiente = DateAdd("d", x, Date.Today.Date)
        ' MedidaCorrectiva starts empty, and nothing on this form sets it.
        myNewrow.MedidaCorrectiva = ""
        ' Added in memory only; the ControlTableAdapter.Update in BtnNuevo_Click commits it.
        Me.APPCCDataSet.Control.Rows.Add(myNewrow)
End Sub
End Class
