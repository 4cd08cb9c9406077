Imports System.Drawing

' The main window FrmAPPCC (P01-P07): the list of records, its filters and colours, the review
' button, the hub, the query window and the end of the program.
Public Class MainWindowTests

    ' Saves today's waste-handling record (HS05, areas 1 and 2, all conforming) from the open hub.
    Private Sub SaveWasteHandling()
        ' Pressing Button1 between the two BtnNuevo clicks lets the save pass without
        ' observations, as in E05.
        Forms.FrmIngInforme.BtnHS05.PerformClick()
        Forms.FrmHS05.BtnNuevo.PerformClick()
        Forms.FrmHS05.Button1.PerformClick()
        Forms.FrmHS05.BtnNuevo.PerformClick()
        Forms.FrmHS05.BtnCancelar.PerformClick()
    End Sub

    ' The codes of the records the list shows, sorted.
    Private Function Shown() As String()
        ' The codes are sorted, so comparisons do not depend on the grid's order.
        Return Forms.FrmAPPCC.DgConsulta.Rows.Cast(Of DataGridViewRow)().Select(Function(r) CStr(r.Cells(8).Value)).OrderBy(Function(c) c).ToArray()
    End Function

    Private Function Record(code As String) As DataGridViewRow
        Return Forms.FrmAPPCC.DgConsulta.Rows.Cast(Of DataGridViewRow)().Single(Function(r) r.Cells(8).Value = code)
    End Function

    Private Sub SelectRecord(code As String)
        Forms.FrmAPPCC.DgConsulta.CurrentCell = Record(code).Cells(1)
    End Sub

    ' The program dates every record today; this moves one back as if it had been saved days ago.
    Private Sub SavedDaysAgo(code As String, days As Integer)
        ' The change goes straight to the database through a new adapter, without passing through
        ' any form.
        Dim db As New APPCC2.APPCCDataSet1
        Dim adapter As New APPCC2.APPCCDataSet1TableAdapters.ControlTableAdapter
        adapter.Fill(db.Control)
        Dim row = db.Control.Select("Codigo = '" & code & "'").Single()
        ' Both dates move back by the same amount, so the period is kept. HS07's 3-day record
        ' moved back 5 days fell due 2 days ago, which makes it overdue.
        row("Fecha") = CDate(row("Fecha")).AddDays(-days)
        row("TareaPendiente") = CDate(row("TareaPendiente")).AddDays(-days)
        adapter.Update(db.Control)
    End Sub

    ' Four records, one of each state: HS05-01 signed, HS05-02 due tomorrow, HS07 overdue, HS03 due
    ' in 15 days.
    Private Sub EnterRecordsOfEveryState()
        Login()
        Forms.FrmAPPCC.BtnIngresar.PerformClick()
        Forms.FrmIngInforme.BtnHS07.PerformClick()
        Forms.FrmHS07.BtnNuevo.PerformClick()
        Forms.FrmHS07.Button1.PerformClick()
        Forms.FrmHS07.BtnNuevo.PerformClick()
        Forms.FrmHS07.BtnCancelar.PerformClick()
        SavedDaysAgo(CodigoHS07, 5)
        Forms.FrmIngInforme.BtnHS03.PerformClick()
        Forms.FrmHS03.BtnNuevo.PerformClick()
        ' With both checks ticked, HS03 is satisfactory and falls due in 15 days.
        Forms.FrmHS03.DgHS03.Rows(0).Cells(3).Value = True
        Forms.FrmHS03.DgHS03.Rows(1).Cells(3).Value = True
        Forms.FrmHS03.BtnNuevo.PerformClick()
        Forms.FrmHS03.BtnCancelar.PerformClick()
        ' HS05's one-day period makes both of its records due tomorrow.
        SaveWasteHandling()
        Forms.FrmIngInforme.BtnCerrar.PerformClick()
        SelectRecord(CodigoHS051)
        Forms.FrmAPPCC.BtnVer.PerformClick()
        ' Two clicks sign the satisfactory HS05-01 without asking for a corrective measure.
        Forms.FrmViHS05.BtnVisar.PerformClick()
        Forms.FrmViHS05.BtnVisar.PerformClick()
        Forms.FrmViHS05.BtnCancelar.PerformClick()
        Assert.Empty(Messages)
    End Sub

    <Fact>
    Public Sub P01_TheListOpensOnTheRecordsThatAreNotPast()
        Login()
        Forms.FrmAPPCC.BtnIngresar.PerformClick()
        ' Yesterday's record, as saved from a hub opened yesterday, is past once today's is saved.
        Dim today = {CodigoHS051, CodigoHS052}
        ' The forms save under the shared codes CodigoHS051 and CodigoHS052. Dating them yesterday
        ' makes the first save write yesterday's codes, and restoring them makes the second save
        ' write today's.
        CodigoHS051 = Date.Today.AddDays(-1) & "HS05-01"
        CodigoHS052 = Date.Today.AddDays(-1) & "HS05-02"
        SaveWasteHandling()
        CodigoHS051 = today(0)
        CodigoHS052 = today(1)
        SaveWasteHandling()
        Forms.FrmIngInforme.BtnCerrar.PerformClick()
        ' Closing the main window and logging in again starts the program anew on the same
        ' database.
        Forms.FrmAPPCC.Close()

        ' The program starts again on the same database.
        Forms.FrmLogin.Show()
        Forms.FrmLogin.TxPassword.Text = AdminPassword
        Forms.FrmLogin.BtnAceptar.PerformClick()
        Assert.True(Forms.FrmAPPCC.RadioButton1.Checked)
        Assert.Equal(today, Shown())
    End Sub

    <Fact>
    Public Sub P02_EachFilterShowsItsRecords()
        EnterRecordsOfEveryState()
        Dim m = Forms.FrmAPPCC
        Dim all = {CodigoHS03, CodigoHS051, CodigoHS052, CodigoHS07}
        Assert.Equal(all, Shown())
        m.RadioButton2.PerformClick()
        ' Only the HS07 record is overdue.
        Assert.Equal({CodigoHS07}, Shown())
        m.RadioButton3.PerformClick()
        ' These are the three records not yet signed.
        Assert.Equal({CodigoHS03, CodigoHS052, CodigoHS07}, Shown())
        m.RadioButton5.PerformClick()
        ' These are the two records that fall due tomorrow.
        Assert.Equal({CodigoHS051, CodigoHS052}, Shown())
        m.RadioButton4.PerformClick()
        ' Only HS05-01 is signed.
        Assert.Equal({CodigoHS051}, Shown())
        m.RadioButton1.PerformClick()
        Assert.Equal(all, Shown())
    End Sub

    <Fact>
    Public Sub P03_ActualizarColoursTheRowsByState()
        EnterRecordsOfEveryState()
        Forms.FrmAPPCC.Button1.PerformClick()
        ' Blue marks the overdue record, Yellow the one due in 15 days, White the signed one, and
        ' Green the unsigned one due tomorrow.
        Assert.Equal({Color.Blue, Color.Yellow, Color.White, Color.Green},
                     {CodigoHS07, CodigoHS03, CodigoHS051, CodigoHS052}.Select(Function(c) Record(c).DefaultCellStyle.BackColor))
    End Sub

    <Fact>
    Public Sub P04_VerInformeOpensTheMatchingReviewOnlyWithThePermission()
        Login()
        Forms.FrmAPPCC.BtnIngresar.PerformClick()
        Forms.FrmIngInforme.BtnHEU.PerformClick()
        Forms.FrmHEU.BtnNuevo.PerformClick()
        Forms.FrmHEU.Button1.PerformClick()
        Forms.FrmHEU.BtnNuevo.PerformClick()
        Forms.FrmHEU.BtnCancelar.PerformClick()
        Forms.FrmIngInforme.PresiónToolStripMenuItem.PerformClick()
        Forms.FrmMS.BtnNuevo.PerformClick()
        Forms.FrmMS.CheckBox1.Checked = True
        Forms.FrmMS.BtnNuevo.PerformClick()
        Forms.FrmMS.BtnCancelar.PerformClick()
        Forms.FrmIngInforme.BtnCerrar.PerformClick()

        Dim titles = {"1.- ÁREA DE PRODUCCIÓN DE LIQUIDOS", "2.- AREA DE PRODUCCIÓN DE HARINAS", "3.- AREA DE ACONDICIONAMIENTO"}
        For area = 1 To 3
            ' Each area's code opens FrmViHEU with that area's title. CodigoU takes the selected
            ' code.
            SelectRecord(Date.Today & "HS09-0" & area)
            Forms.FrmAPPCC.BtnVer.PerformClick()
            Assert.False(Forms.FrmAPPCC.Enabled)
            Assert.Equal({titles(area - 1), "Fecha del registro " & Date.Today, Date.Today & "HS09-0" & area},
                         {Forms.FrmViHEU.Label5.Text, Forms.FrmViHEU.LbFecha.Text, CodigoU})
            Forms.FrmViHEU.BtnCancelar.PerformClick()
            Assert.True(Forms.FrmAPPCC.Enabled)
        Next
        ' The pressure record saved from FrmMS is coded date & "MS04-1".
        SelectRecord(Date.Today & "MS04-1")
        Forms.FrmAPPCC.BtnVer.PerformClick()
        Assert.True(Forms.FrmViMS.Visible)
        Forms.FrmViMS.BtnCancelar.PerformClick()

        ' With the review permissions ViHS and ViMS cleared, BtnVer refuses both kinds of record.
        ViHS = False
        ViMS = False
        SelectRecord(Date.Today & "MS04-1")
        Forms.FrmAPPCC.BtnVer.PerformClick()
        SelectRecord(Date.Today & "HS09-01")
        Forms.FrmAPPCC.BtnVer.PerformClick()
        ' Each click gives one refusal, no review form opens, and the main window stays usable.
        Assert.Equal(Enumerable.Repeat("Usted no cuenta con los permisos para visar este formato", 2), Messages)
        Assert.True(Forms.FrmAPPCC.Enabled)
        Assert.DoesNotContain(Application.OpenForms.Cast(Of Form)(), Function(f) f.Name.StartsWith("FrmVi"))
    End Sub

    <Fact>
    Public Sub P05_TheHubOpensAndGivesControlBack()
        Login()
        Forms.FrmAPPCC.BtnIngresar.PerformClick()
        Dim hub = Forms.FrmIngInforme
        Assert.True(hub.Visible)
        Assert.False(Forms.FrmAPPCC.Enabled)
        hub.BtnCerrar.PerformClick()
        ' BtnCerrar disposes the hub rather than just hiding it.
        Assert.True(hub.IsDisposed)
        Assert.True(Forms.FrmAPPCC.Enabled)
    End Sub

    <Fact>
    Public Sub P06_TheQueryWindowOpensAndGivesControlBack()
        Login()
        Forms.FrmAPPCC.BtnConsulta.PerformClick()
        Assert.True(Forms.FrmConsulta.Visible)
        Assert.False(Forms.FrmAPPCC.Enabled)
        ' Closing the query window by itself re-enables the main window.
        Forms.FrmConsulta.Close()
        Assert.True(Forms.FrmAPPCC.Enabled)
    End Sub

    <Fact>
    Public Sub P07_ClosingTheMainWindowEndsTheProgram()
        Login()
        Forms.FrmAPPCC.Close()
        ' No form stays open, the login form included.
        Assert.Empty(Application.OpenForms)
    End Sub
End Class
