' The print previews of FrmConsulta and FrmAsistencia: each one shows, in the report inside its FrmVista form, just
' the rows that the query's filter selects, by month and by dates. The dates are chosen so that a range written day
' first instead of month first (5-6 March read as 3 May-3 June) would show another row; the range starts at 10:30.
Public Class ReportTests

    <Fact>
    Public Sub TheRecordsPreviewPrintsTheRecordsOfTheMonthOrOfTheDates()
        Login()
        Forms.FrmAPPCC.BtnIngresar.PerformClick()
        Dim hub = Forms.FrmIngInforme
        hub.TabControl1.SelectedTab = hub.TabPage2
        hub.Button1.PerformClick()
        ' Button1 of FrmHS21 starts a complaint and, once an observation is typed, saves it.
        Forms.FrmHS21.Button1.PerformClick()
        Forms.FrmHS21.TxOB.Text = "Pan duro"
        Forms.FrmHS21.Button1.PerformClick()
        Forms.FrmHS21.BtnCancelar.PerformClick()
        ' The three checks are saved under today's date followed by MS04-1, MS04-2 and MS04-3, the
        ' codes Fechar looks up below.
        Mantenimiento(hub.PresiónToolStripMenuItem)
        Mantenimiento(hub.NivelAceiteToolStripMenuItem)
        Mantenimiento(hub.CondiciónDelMotorToolStripMenuItem)
        hub.BtnCerrar.PerformClick()
        ' Only HS21 and MS04-1 fall in March 2024; MS04-2 on 3 May is what a day-first range would
        ' catch, and MS04-3 on 29 February sits just before the month.
        Fechar("HS21", New Date(2024, 3, 5))
        Fechar(Date.Today.Date & "MS04-1", New Date(2024, 3, 7))
        Fechar(Date.Today.Date & "MS04-2", New Date(2024, 5, 3))
        Fechar(Date.Today.Date & "MS04-3", New Date(2024, 2, 29))

        Forms.FrmAPPCC.BtnConsulta.PerformClick()
        Dim c = Forms.FrmConsulta
        c.TabControl1.SelectedTab = c.TabPage5
        ' Each click of Button25 moves the month back by one, until the label reads March 2024.
        For i = 1 To MesesHastaMarzo2024()
            c.Button25.PerformClick()
        Next
        Assert.Equal("Marzo del 2024", c.Label97.Text)
        ' Button27 opens the preview and disables the query form until the preview closes.
        c.Button27.PerformClick()
        Assert.False(c.Enabled)
        Assert.Equal({"HS - AP - 21", "MS - AP - 04 - 1"}, Filas(Forms.FrmVistaCon.ReportViewer2, "Informes_Codigo"))
        Forms.FrmVistaCon.Close()
        Assert.True(c.Enabled)

        c.RbCon02.Checked = True
        ' The complaint dated at midnight of the 5th is still listed though the range starts at
        ' 10:30, so only the start's day counts; MS04-1 on the 7th lies past the end.
        c.DtCon01.Value = New Date(2024, 3, 5, 10, 30, 0)
        c.DtCon02.Value = New Date(2024, 3, 6)
        ' A look at another tab leaves that tab's filter in the one the previews share.
        c.TabControl1.SelectedTab = c.TabPage3
        ' Button1 is the training tab's Mes Anterior.
        c.Button1.PerformClick()
        c.TabControl1.SelectedTab = c.TabPage5
        c.Button27.PerformClick()
        Assert.Equal({"HS - AP - 21"}, Filas(Forms.FrmVistaCon.ReportViewer2, "Informes_Codigo"))
    End Sub

    <Fact>
    Public Sub TheTrainingPreviewPrintsTheSessionsOfTheMonthOrOfTheDates()
        Login()
        Forms.FrmAPPCC.BtnIngresar.PerformClick()
        Forms.FrmIngInforme.Button8.PerformClick()
        ' One session today and four on the dates used throughout, all with the same speaker.
        For Each fecha In {Format(Date.Today, "dd/MM/yyyy"), "05/03/2024", "07/03/2024", "03/05/2024", "29/02/2024"}
            Exposicion(fecha, "Tema del " & fecha)
        Next
        Forms.FrmHS08.BtnSalir.PerformClick()
        Forms.FrmIngInforme.BtnCerrar.PerformClick()

        Forms.FrmAPPCC.BtnConsulta.PerformClick()
        Dim c = Forms.FrmConsulta
        c.TabControl1.SelectedTab = c.TabPage3
        ' Straight after opening, the other tabs' filters were set last.
        c.Button4.PerformClick()
        ' Without moving the month, the training preview shows only the session of the current
        ' month.
        Assert.Equal({"Tema del " & Format(Date.Today, "dd/MM/yyyy")}, Filas(Forms.FrmVistaEx.ReportViewer1, "TemasTra"))
        Forms.FrmVistaEx.Close()
        For i = 1 To MesesHastaMarzo2024()
            c.Button1.PerformClick()
        Next
        Assert.Equal("Marzo del 2024", c.Label9.Text)
        c.Button4.PerformClick()
        Assert.False(c.Enabled)
        Assert.Equal({"Tema del 05/03/2024", "Tema del 07/03/2024"}, Filas(Forms.FrmVistaEx.ReportViewer1, "TemasTra"))
        Forms.FrmVistaEx.Close()
        Assert.True(c.Enabled)

        c.RbFilEX.Checked = True
        c.DTEx1.Value = New Date(2024, 3, 5, 10, 30, 0)
        c.DtEx2.Value = New Date(2024, 3, 6)
        c.Button4.PerformClick()
        Assert.Equal({"Tema del 05/03/2024"}, Filas(Forms.FrmVistaEx.ReportViewer1, "TemasTra"))
    End Sub

    <Fact>
    Public Sub TheAttendancePreviewPrintsWhoTheFilterSelectsOfTheChosenSession()
        Login()
        Forms.FrmAPPCC.BtnIngresar.PerformClick()
        Forms.FrmIngInforme.Button8.PerformClick()
        Dim hoy = Format(Date.Today, "dd/MM/yyyy")
        ' Luis, typed first, is marked as attending, and Marta is typed with Enfermo as her
        ' reason.
        Exposicion(hoy, "Higiene", "Luis", "Marta")
        Exposicion(hoy, "Plagas", "Pedro")
        Forms.FrmHS08.BtnSalir.PerformClick()
        Forms.FrmIngInforme.BtnCerrar.PerformClick()

        Forms.FrmAPPCC.BtnConsulta.PerformClick()
        Dim c = Forms.FrmConsulta
        c.TabControl1.SelectedTab = c.TabPage3
        ' Column 3 of DgEx is the topic; Button3 opens the attendance of the Higiene session only,
        ' so Pedro never appears.
        c.DgEx.CurrentCell = c.DgEx.Rows.Cast(Of DataGridViewRow)().Single(Function(r) r.Cells(3).Value = "Higiene").Cells(3)
        c.Button3.PerformClick()
        Dim a = Forms.FrmAsistencia
        Assert.False(c.Enabled)
        ' Button1 opens the attendance preview and disables FrmAsistencia until it closes.
        a.Button1.PerformClick()
        Assert.False(a.Enabled)
        Assert.Equal({"Luis", "Marta"}, Filas(Forms.FrmVistaAsis.ReportViewer1, "Nombre"))
        Forms.FrmVistaAsis.Close()
        Assert.True(a.Enabled)

        ' Index 1 of ComboBox1 keeps only those who attended.
        a.ComboBox1.SelectedIndex = 1
        a.Button1.PerformClick()
        Assert.Equal({"Luis"}, Filas(Forms.FrmVistaAsis.ReportViewer1, "Nombre"))
    End Sub

    <Fact>
    Public Sub TheComplaintsPreviewPrintsTheComplaintsOfTheMonthOrOfTheDates()
        Login()
        Forms.FrmAPPCC.BtnIngresar.PerformClick()
        Forms.FrmIngInforme.TabControl1.SelectedTab = Forms.FrmIngInforme.TabPage2
        Forms.FrmIngInforme.Button1.PerformClick()
        Dim q = Forms.FrmHS21
        ' Each complaint is started, dated by typing into MEFECHA, described and saved.
        For Each fecha In {"05/03/2024", "07/03/2024", "03/05/2024", "29/02/2024"}
            q.Button1.PerformClick()
            q.MEFECHA.Text = fecha
            q.TxOB.Text = "Queja del " & fecha
            q.Button1.PerformClick()
        Next
        q.BtnCancelar.PerformClick()
        Forms.FrmIngInforme.BtnCerrar.PerformClick()

        Forms.FrmAPPCC.BtnConsulta.PerformClick()
        Dim c = Forms.FrmConsulta
        c.TabControl1.SelectedTab = c.TabPage7
        For i = 1 To MesesHastaMarzo2024()
            c.Button15.PerformClick()
        Next
        Assert.Equal("Marzo del 2024", c.Label61.Text)
        c.Button17.PerformClick()
        Assert.False(c.Enabled)
        Assert.Equal({"Queja del 05/03/2024", "Queja del 07/03/2024"}, Filas(Forms.FrmVistaQC.ReportViewer1, "Observación"))
        Forms.FrmVistaQC.Close()
        Assert.True(c.Enabled)

        c.RbQC2.Checked = True
        c.DtQC1.Value = New Date(2024, 3, 5, 10, 30, 0)
        c.DtQC2.Value = New Date(2024, 3, 6)
        c.Button17.PerformClick()
        Assert.Equal({"Queja del 05/03/2024"}, Filas(Forms.FrmVistaQC.ReportViewer1, "Observación"))
        ' A lone [ in the search box matches no complaint, so the grid is emptied.
        c.TextBox10.Text = "["
        Assert.Equal(0, c.DgQC.Rows.Count)
    End Sub

    <Fact>
    Public Sub TheMaintenancePreviewPrintsTheChecksOfTheEquipmentInTheMonthOrTheDates()
        Login()
        Forms.FrmAPPCC.BtnIngresar.PerformClick()
        Dim hub = Forms.FrmIngInforme
        ' Five checks from the hub's menus are saved as MS04-1 to MS04-4 and MS05-1, each code
        ' prefixed by today's date.
        Mantenimiento(hub.PresiónToolStripMenuItem)
        Mantenimiento(hub.NivelAceiteToolStripMenuItem)
        Mantenimiento(hub.CondiciónDelMotorToolStripMenuItem)
        Mantenimiento(hub.LimpiezaIntegralToolStripMenuItem)
        Mantenimiento(hub.EstadoDelMotorYAccesoriosToolStripMenuItem)
        hub.BtnCerrar.PerformClick()
        Fechar(Date.Today.Date & "MS04-1", New Date(2024, 3, 5))
        Fechar(Date.Today.Date & "MS04-2", New Date(2024, 3, 7))
        Fechar(Date.Today.Date & "MS04-3", New Date(2024, 5, 3))
        Fechar(Date.Today.Date & "MS04-4", New Date(2024, 2, 29))
        Fechar(Date.Today.Date & "MS05-1", New Date(2024, 3, 5))

        Forms.FrmAPPCC.BtnConsulta.PerformClick()
        Dim c = Forms.FrmConsulta
        c.TabControl1.SelectedTab = c.TabPage2
        ' Index 5 of ComboBox2 selects MS - AP - 04 in ComboBox1, which keeps MS05-1, also dated 5
        ' March, out of both previews.
        c.ComboBox2.SelectedIndex = 5
        Assert.Equal("MS - AP - 04", c.ComboBox1.Text)
        For i = 1 To MesesHastaMarzo2024()
            c.Button9.PerformClick()
        Next
        Assert.Equal("Marzo del 2024", c.Label41.Text)
        c.Button10.PerformClick()
        Assert.False(c.Enabled)
        Assert.Equal({"MS - AP - 04 - 1", "MS - AP - 04 - 2"}, Filas(Forms.FrmVistaMS.ReportViewer1, "Informe"))
        Forms.FrmVistaMS.Close()
        Assert.True(c.Enabled)

        c.RbMesCMS2.Checked = True
        c.DtCMS01.Value = New Date(2024, 3, 5, 10, 30, 0)
        c.DtCMS02.Value = New Date(2024, 3, 6)
        c.Button10.PerformClick()
        Assert.Equal({"MS - AP - 04 - 1"}, Filas(Forms.FrmVistaMS.ReportViewer1, "Informe"))
    End Sub

    ' Records a satisfactory maintenance check from a menu of the hub's "Mantenimiento y Saneamiento" tab.
    Private Sub Mantenimiento(menu As ToolStripMenuItem)
        ' The menu opens FrmMS; the first Nuevo starts a check, a time is typed, CheckBox1 marks
        ' it satisfactory, the second Nuevo saves it and Cancelar leaves the form.
        menu.PerformClick()
        Dim m = Forms.FrmMS
        m.BtnNuevo.PerformClick()
        m.TextBox1.Text = "08:00"
        m.CheckBox1.Checked = True
        m.BtnNuevo.PerformClick()
        m.BtnCancelar.PerformClick()
    End Sub

    ' Records a training session in FrmHS08 and, when names are given, who attended it (the first one) and who did
    ' not, typed into the attendance grid.
    Private Sub Exposicion(fecha As String, tema As String, ParamArray asistentes As String())
        Dim h = Forms.FrmHS08
        h.BtnNuevoEx.PerformClick()
        h.MeFecha.Text = fecha
        h.TxEx.Text = "Ana Ruiz"
        h.TxTT.Text = tema
        h.TxDur.Text = "1 hora"
        h.TxLE.Text = "Comedor"
        h.BtnNuevoEx.PerformClick()
        ' Without attendees only the session is saved, and the attendance grid is never opened.
        If asistentes.Length = 0 Then Exit Sub
        h.BtnModAsis.PerformClick()
        For i = 0 To asistentes.Length - 1
            ' Each attendee starts at column 2 of the grid's last row. 40000001 + i is added
            ' before & joins it, so i = 1 gives the DNI 40000002. The first attendee gets a space
            ' in the fifth cell, ticking it, before Enter; the others pass that cell with Tab and
            ' put Enfermo in the next one.
            ClickCell(h.DgHS08, h.DgHS08.Rows.Count - 1, 2)
            TypeKeys(h.DgHS08, asistentes(i) & vbTab & 40000001 + i & vbTab & "Operario" & vbTab & "Panadería" & vbTab & If(i = 0, " " & vbCr, vbTab & "Enfermo" & vbCr))
        Next
        h.BtnModAsis.PerformClick()
    End Sub

    ' The forms date every record today; this moves a saved record's date so the test knows where it falls.
    Private Sub Fechar(codigo As String, fecha As Date)
        ' A fresh DataSet loads the whole Control table; Single fails the test if the code matches
        ' no row or more than one, and Update writes the changed Fecha back.
        Dim datos As New APPCC2.APPCCDataSet1
        Dim adaptador As New APPCC2.APPCCDataSet1TableAdapters.ControlTableAdapter
        adaptador.Fill(datos.Control)
        datos.Control.Select("Codigo = '" & codigo & "'").Single()("Fecha") = fecha
        adaptador.Update(datos.Control)
    End Sub

    ' How many times "Mes Anterior" goes from this month back to March 2024.
    Private Function MesesHastaMarzo2024() As Integer
        ' A today one year and three months after March 2024 gives 12 + 6 - 3 = 15 clicks; in
        ' March 2024 itself it gives none.
        Return (Date.Today.Year - 2024) * 12 + Date.Today.Month - 3
    End Function

    ' The values of one column of the table that the preview shows, sorted.
    Private Function Filas(visor As Microsoft.Reporting.WinForms.ReportViewer, columna As String) As String()
        Dim tabla = visor.Controls.OfType(Of DataGridView)().Single()
        Return tabla.Rows.Cast(Of DataGridViewRow)().Select(Function(r) r.Cells(columna).Value.ToString()).OrderBy(Function(s) s).ToArray()
    End Function
End Class
