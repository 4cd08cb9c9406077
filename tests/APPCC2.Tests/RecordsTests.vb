''' <summary>
''' Tests of the training form FrmHS08, of the Datos lists for sampling points and carriers, and of
''' the FrmConsulta tabs for attendance, dispatch, transport and calibration, each driven by button
''' clicks from Login onward. OpenTraining reaches FrmHS08 through the hub, and NewSession and
''' TypeAttendance then work on that same form, so it must be open first. Saved data is checked in
''' the forms' grids and DataSets, in a DataSet filled anew from the database, and in the query
''' forms, which must list each saved row and show its fields when it is chosen.
''' </summary>
Public Class RecordsTests

    ' Opens the training form from the hub and records a session with the given speaker.
    Private Function NewSession(speaker As String) As FrmHS08
        ' The first click starts a session and the second saves it once every text box is filled;
        ' the date is typed day first, as dd/MM/yyyy.
        Dim f = Forms.FrmHS08
        f.BtnNuevoEx.PerformClick()
        f.MeFecha.Text = Format(Date.Today, "dd/MM/yyyy")
        f.TxEx.Text = speaker
        f.TxTT.Text = "Buenas prácticas de manufactura"
        f.TxDur.Text = "2 horas"
        f.TxLE.Text = "Sala de reuniones"
        f.BtnNuevoEx.PerformClick()
        Return f
    End Function

    Private Sub OpenTraining()
        Forms.FrmAPPCC.BtnIngresar.PerformClick()
        Forms.FrmIngInforme.Button8.PerformClick()
    End Sub

    <Fact>
    Public Sub TrainingSessionsAreRecordedAndBrowsed()
        Login()
        OpenTraining()
        Dim f = Forms.FrmHS08
        ' With only the speaker filled, the save is refused with one message and the button still
        ' offers to save.
        f.BtnNuevoEx.PerformClick()
        f.TxEx.Text = "Ing. Pérez"
        f.BtnNuevoEx.PerformClick()
        Assert.Equal({"Se debe llenar todos los cuadros de texto"}, Messages)
        Assert.Equal("&Guardar Exposición", f.BtnNuevoEx.Text)
        ' The single message counted later shows that both full sessions are saved without raising
        ' another.
        f.BtnSalir.PerformClick()
        NewSession("Ing. Pérez")
        NewSession("Lic. Rojas")
        Assert.Single(Messages)
        Assert.Equal(2, f.APPCCDataSet.Exposicion.Rows.Count)
        ' After a save the form shows the last session; Anterior and Siguiente step through the
        ' saved ones with all their fields.
        Assert.Equal("Lic. Rojas", f.TxEx.Text)
        f.BtnAnterior.PerformClick()
        Assert.Equal("Ing. Pérez", f.TxEx.Text)
        Assert.Equal(Format(Date.Today, "dd/MM/yyyy"), f.MeFecha.Text)
        Assert.Equal("Sala de reuniones", f.TxLE.Text)
        f.BtnSiguiente.PerformClick()
        Assert.Equal("Lic. Rojas", f.TxEx.Text)
        ' Modificar pressed while a new session is being typed discards it and brings back the
        ' session shown before.
        f.BtnNuevoEx.PerformClick()
        f.TxEx.Text = "Sin guardar"
        f.BtnModEx.PerformClick()
        Assert.Equal("Lic. Rojas", f.TxEx.Text)
        f.BtnModEx.PerformClick()
        f.BtnModEx.PerformClick()
        Assert.Equal("Ing. Pérez", f.TxEx.Text)
        Assert.Equal("Ing. Pérez", Assert.Single(f.APPCCDataSet.Exposicion.Rows.Cast(Of DataRow)())("Expositor"))
    End Sub

    ' "Modificar Asistencia", the attendees typed one below the other from the last row, each line
    ' with Tab between the cells and Enter at its end, and "Guardar Asistencia".
    Private Sub TypeAttendance(f As FrmHS08, ParamArray lines As String())
        ' Modificar Asistencia unlocks the grid; each line is typed from column 2 of its last row,
        ' and the second click saves and locks the grid again.
        f.BtnModAsis.PerformClick()
        Assert.True(f.DgHS08.Enabled)
        For Each line In lines
            ClickCell(f.DgHS08, f.DgHS08.Rows.Count - 1, 2)
            TypeKeys(f.DgHS08, line & vbCr)
        Next
        f.BtnModAsis.PerformClick()
        Assert.Equal("&Modificar Asistencia", f.BtnModAsis.Text)
        Assert.False(f.DgHS08.Enabled)
    End Sub

    <Fact>
    Public Sub TheAttendanceOfASessionIsRecordedAndFilteredInTheQueries()
        Login()
        OpenTraining()
        ' The form is left on Lic. Rojas, the last one saved, so the first attendance goes to that
        ' session, and Anterior moves to Ing. Pérez for the second.
        Dim f = NewSession("Ing. Pérez")
        NewSession("Lic. Rojas")
        TypeAttendance(f, "Luis Ramos" & vbTab & "42345678", "Rosa Díaz" & vbTab & "43456789")
        f.BtnAnterior.PerformClick()
        Assert.Equal("Ing. Pérez", f.TxEx.Text)
        ' Tab moves from cell to cell; the single space ticks the check cell before the last one,
        ' marking Ana as present, as CheckBox2 shows later.
        TypeAttendance(f, "Ana Torres" & vbTab & "41234567" & vbTab & "Operaria" & vbTab & "Panadería" & vbTab & " " & vbTab & "Ninguna")
        ' A new DataSet filled by the form's adapter shows what reached the database; each
        ' attendee is joined to its session through Codigo and shown as speaker and name, sorted.
        Dim stored As New APPCC2.APPCCDataSet1
        f.HS08TableAdapter.Fill(stored.HS08)
        Assert.Equal({"Ing. Pérez Ana Torres", "Lic. Rojas Luis Ramos", "Lic. Rojas Rosa Díaz"},
                     stored.HS08.Rows.Cast(Of DataRow)().Select(Function(r) f.APPCCDataSet.Exposicion.Select("Codigo = '" & r("Codigo") & "'").Single()("Expositor") & " " & r("Nombre")).OrderBy(Function(s) s))
        f.BtnSalir.PerformClick()
        Forms.FrmIngInforme.BtnCerrar.PerformClick()

        Forms.FrmAPPCC.BtnConsulta.PerformClick()
        Dim q = Forms.FrmConsulta
        q.TabControl1.SelectedTab = q.TabPage3
        ' Column 2 of DgEx holds the speaker; Button3 opens the attendance of the current session
        ' and disables the query form until it closes.
        q.DgEx.CurrentCell = q.DgEx.Rows.Cast(Of DataGridViewRow)().Single(Function(r) r.Cells(2).Value = "Ing. Pérez").Cells(2)
        q.Button3.PerformClick()
        Assert.False(q.Enabled)
        Dim a = Forms.FrmAsistencia
        Assert.Equal(1, a.DgHS08.Rows.Count)
        Assert.Equal({"Ana Torres", "41234567", "Operaria", "Panadería", "Ninguna"},
                     {a.Txnombre.Text, a.TxDNI.Text, a.TxCargo.Text, a.TxArea.Text, a.TxRazones.Text})
        Assert.True(a.CheckBox2.Checked)
        ' Each tuple is a filter box, a text that keeps Ana's row and one that hides it: ana
        ' matches Ana Torres regardless of case and Pan matches Panadería, but the partial DNI
        ' 4123 hides the row.
        Dim checks = {(a.TextBox1, "ana", "Luis"), (a.TextBox2, "41234567", "4123"), (a.TextBox3, "Operaria", "Jefe"), (a.TextBox4, "Pan", "Past")}
        For Each check In checks
            check.Item1.Text = check.Item3
            Assert.Equal(0, a.DgHS08.Rows.Count)
            check.Item1.Text = check.Item2
            Assert.Equal(1, a.DgHS08.Rows.Count)
        Next
        a.TextBox2.Text = "41234567 x"
        Assert.Equal(1, a.DgHS08.Rows.Count)
        ' Index 2 of ComboBox1 hides Ana, who attended, and index 1 shows her again; Button2
        ' closes the form and enables the query form.
        a.ComboBox1.SelectedIndex = 2
        Assert.Equal(0, a.DgHS08.Rows.Count)
        a.ComboBox1.SelectedIndex = 1
        Assert.Equal(1, a.DgHS08.Rows.Count)
        a.Button2.PerformClick()
        Assert.True(q.Enabled)
    End Sub

    Private Function Names() As String()
        ' Column 1 of the Datos grid holds each entry's name, read as shown, so the filter in
        ' TextBox1 narrows it.
        Return Forms.FrmDatos.DataGridView1.Rows.Cast(Of DataGridViewRow).Select(Function(r) r.Cells(1).Value.ToString).ToArray()
    End Function

    <Fact>
    Public Sub SamplingPointsAndCarriersAreSearchedAddedRenamedAndDeleted()
        Login()
        Forms.FrmAPPCC.BtnIngresar.PerformClick()
        Dim hub = Forms.FrmIngInforme
        hub.Button2.PerformClick()
        Dim h = Forms.FrmHS02
        h.BtnNuevo.PerformClick()
        ' Buscar opens the Datos list and disables the chlorine form; with cerrar:=False the list
        ' stays open for a second entry, and Button2 closes it and fills Textbox1's items.
        h.Button1.PerformClick()
        Assert.False(h.Enabled)
        TypeInList("Grifo de cocina", cerrar:=False)
        TypeInList("Tanque elevado", cerrar:=False)
        Forms.FrmDatos.Button2.PerformClick()
        Assert.Equal({"Grifo de cocina", "Tanque elevado"}, h.Textbox1.Items.Cast(Of String))
        h.Button1.PerformClick()
        Dim d = Forms.FrmDatos
        d.Button1.PerformClick()
        d.Button2.PerformClick()
        Assert.Equal({"Grifo de cocina", "Tanque elevado"}, Names())
        ' The search box matches regardless of case.
        d.TextBox1.Text = "TANQUE"
        Assert.Equal({"Tanque elevado"}, Names())
        d.TextBox1.Text = ""
        ' Row 0 is renamed, and a single space over row 1 deletes that entry from the grid and
        ' from the Datos table.
        TypeInList("Grifo del lavadero", 0, False)
        TypeInList(" ", 1, False)
        Assert.Equal({"Grifo del lavadero"}, Names())
        Assert.Equal(1, d.APPCCDataSet.Datos.Rows.Count)
        d.TextBox1.Text = "Pozo"
        Assert.Empty(Names())
        d.Button2.PerformClick()
        Assert.True(h.Enabled)
        ' On closing, the chlorine form's list is refilled and the remaining point is selected.
        Assert.Equal({"Grifo del lavadero"}, h.Textbox1.Items.Cast(Of String))
        Assert.Equal("Grifo del lavadero", h.Textbox1.Text)
        h.BtnCancelar.PerformClick()
        h.BtnCancelar.PerformClick()

        hub.TabControl1.SelectedTab = hub.TabPage1
        hub.Button4.PerformClick()
        Dim t = Forms.FrmHS20
        t.BtnNuevo.PerformClick()
        ' Button2 of the dispatch form opens the carriers, whose list holds none of the sampling
        ' points entered above.
        t.Button2.PerformClick()
        TypeInList("Transportes Lima", cerrar:=False)
        Assert.Equal({"Transportes Lima"}, Names())
        Forms.FrmDatos.Button2.PerformClick()
        Assert.Equal("Transportes Lima", t.ComboBox2.Text)
        Assert.Empty(Messages)
    End Sub

    <Fact>
    Public Sub TheTransportDispatchAndCalibrationQueriesListTheSavedRowsAndShowTheChosenOne()
        Login()
        Forms.FrmAPPCC.BtnIngresar.PerformClick()
        Dim hub = Forms.FrmIngInforme
        hub.TabControl1.SelectedTab = hub.TabPage1
        hub.Button4.PerformClick()
        Dim d = Forms.FrmHS20
        d.BtnNuevo.PerformClick()
        d.Button1.PerformClick()
        TypeInList("Pan de molde")
        d.Button2.PerformClick()
        TypeInList("Transportes Lima")
        For Each cantidad In {"120", "80"}
            ' The first pass uses the record started above; later passes start one only when the
            ' button offers Nuevo Registro again.
            If d.BtnNuevo.Text = "&Nuevo Registro" Then d.BtnNuevo.PerformClick()
            d.TextBox1.Text = cantidad
            d.TextBox2.Text = "ABC-" & cantidad
            d.TextBox3.Text = "20123456789"
            d.TextBox4.Text = "Mercado central"
            d.TextBox5.Text = "Entrega de " & cantidad
            d.BtnNuevo.PerformClick()
        Next
        d.BtnCancelar.PerformClick()

        hub.Button5.PerformClick()
        Dim t = Forms.FrmHS19
        For Each placa In {"XYZ-1", "XYZ-2"}
            t.BtnNuevo.PerformClick()
            ' The carrier saved from the dispatch form is already selected in the transport form;
            ' CheckBox1 is ticked only for XYZ-2.
            Assert.Equal("Transportes Lima", t.ComboBox1.Text)
            t.CheckBox1.Checked = placa = "XYZ-2"
            t.CheckBox2.Checked = True
            t.TextBox1.Text = placa
            t.TextBox2.Text = "Hipoclorito"
            t.TextBox3.Text = "Revisión " & placa
            t.BtnNuevo.PerformClick()
        Next
        t.BtnCancelar.PerformClick()

        hub.TabControl1.SelectedTab = hub.TabPage3
        hub.Button9.PerformClick()
        Dim c = Forms.FrmCalib
        c.BtnNuevo.PerformClick()
        c.Button2.PerformClick()
        TypeInList("Metrología SAC")
        For Each equipo In {"Balanza de 50 Kg", "Termómetro de horno"}
            If c.BtnNuevo.Text = "&Nuevo Registro" Then c.BtnNuevo.PerformClick()
            c.Button1.PerformClick()
            TypeInList(equipo)
            c.ComboBox1.Text = equipo
            c.TextBox1.Text = "09:00"
            c.TextBox3.Text = "Patrón " & equipo
            c.TextBox4.Text = "Conforme"
            c.BtnNuevo.PerformClick()
            Forms.FrmDias.TextBox2.Text = "90"
            Forms.FrmDias.Button1.PerformClick()
            c.BtnNuevo.PerformClick()
        Next
        c.BtnCancelar.PerformClick()
        hub.BtnCerrar.PerformClick()
        Assert.Empty(Messages)

        Forms.FrmAPPCC.BtnConsulta.PerformClick()
        Dim q = Forms.FrmConsulta
        q.TabControl1.SelectedTab = q.TabPage8
        ' The grids list rows in the order they were saved, so row 1 is the second record of each
        ' kind, and clicking it fills the query's text boxes.
        Assert.Equal(2, q.DgHS20.Rows.Count)
        ClickRow(q.DgHS20, 1)
        Assert.Equal({"80", "Pan de molde", "Transportes Lima", "ABC-80", "20123456789", "Mercado central", "Entrega de 80"},
                     {q.TxHS2001.Text, q.TxHS2002.Text, q.TxHS2003.Text, q.TxHS2004.Text, q.TxHS2005.Text, q.TxHS2006.Text, q.TxHS2007.Text})
        q.TabControl1.SelectedTab = q.TabPage4
        Assert.Equal(2, q.DgHS19.Rows.Count)
        ClickRow(q.DgHS19, 1)
        Assert.Equal({"Transportes Lima", "XYZ-2", "Hipoclorito", "Revisión XYZ-2"},
                     {q.TxHS1902.Text, q.TxHS1903.Text, q.TxHS1904.Text, q.TxHS1905.Text})
        Assert.True(q.CkHS1901.Checked)
        Assert.True(q.CkHs1902.Checked)
        ' Row 0 is XYZ-1, saved with CheckBox1 clear, so clicking it clears CkHS1901.
        ClickRow(q.DgHS19, 0)
        Assert.False(q.CkHS1901.Checked)
        q.TabControl1.SelectedTab = q.TabPage6
        Assert.Equal(2, q.DgCalib.Rows.Count)
        ClickRow(q.DgCalib, 1)
        Assert.Equal({"09:00", "Termómetro de horno", "Metrología SAC", "Patrón Termómetro de horno", "Conforme"},
                     {q.TxCalib02.Text, q.TxCalib03.Text, q.TxCalib04.Text, q.TxCalib05.Text, q.TxCalib06.Text})
    End Sub
End Class
