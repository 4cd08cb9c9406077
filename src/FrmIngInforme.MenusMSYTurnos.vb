Partial Public Class FrmIngInforme
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Every MS menu handler below follows the same steps: build CodigoU from today's date plus a
    ''' fixed suffix, disable this hub, then show and focus the shared FrmMS instance. Only the
    ''' suffix differs between these entries.
    ''' </summary>
    Private Sub ToolStripMenuItem16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem16.Click
        ' Joining a Date with & converts it through the current culture. With a zero time part
        ' only the short date is written, so the date text follows the machine's regional
        ' settings. The value is computed at click time, so a session running past midnight gets
        ' the new day here.
        CodigoU = Date.Today.Date & "MS09-2"

        ' While the hub is disabled none of its other entries can be clicked, so CodigoU cannot be
        ' replaced while FrmMS is in use.
        Me.Enabled = False
        ' FrmMS is reached through the default instance of its class, so all MS menu entries show
        ' one and the same form object; they differ only in the CodigoU value set just before this
        ' call.
        FrmMS.Show()
        FrmMS.Focus()
    End Sub

    Private Sub ToolStripMenuItem17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem17.Click
        ' Codes are plain concatenations with no separator: under a dd/MM/yyyy culture the date
        ' gives ten characters, so this value is sixteen characters long and ends in MS09-3.
        CodigoU = Date.Today.Date & "MS09-3"

        Me.Enabled = False
        FrmMS.Show()
        FrmMS.Focus()
    End Sub

    Private Sub ToolStripMenuItem18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem18.Click
        ' MS11, like the other MS families in this file without a subgroup, uses a single-level
        ' suffix whose last digit, 1 to 3, is the entry number.
        CodigoU = Date.Today.Date & "MS11-1"

        ' Disabling the hub only blocks input to it; it stays visible and stays disabled until
        ' another form turns it back on, as FrmHS19 does when its Cerrar button is pressed.
        Me.Enabled = False
        FrmMS.Show()
        FrmMS.Focus()
    End Sub

    Private Sub ToolStripMenuItem19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem19.Click
        CodigoU = Date.Today.Date & "MS11-2"

        Me.Enabled = False
        FrmMS.Show()
        FrmMS.Focus()
    End Sub

    Private Sub ToolStripMenuItem20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem20.Click
        CodigoU = Date.Today.Date & "MS11-3"

        Me.Enabled = False
        FrmMS.Show()
        FrmMS.Focus()
    End Sub


    Private Sub ToolStripMenuItem21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem21.Click
        ' The MS12 entries sit on items 21 to 23, in the same order as their suffixes.
        CodigoU = Date.Today.Date & "MS12-1"

        Me.Enabled = False
        FrmMS.Show()
        FrmMS.Focus()
    End Sub

    Private Sub ToolStripMenuItem22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem22.Click
        CodigoU = Date.Today.Date & "MS12-2"

        Me.Enabled = False
        FrmMS.Show()
        FrmMS.Focus()
    End Sub

    Private Sub ToolStripMenuItem23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem23.Click
        CodigoU = Date.Today.Date & "MS12-3"

        Me.Enabled = False
        FrmMS.Show()
        FrmMS.Focus()
    End Sub

    Private Sub ToolStripMenuItem24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem24.Click

        ' Items 24 to 26 carry MS19-1 to MS19-3 in order; the item numbers that follow switch to
        ' MS18.
        CodigoU = Date.Today.Date & "MS19-1"

        Me.Enabled = False
        FrmMS.Show()
        FrmMS.Focus()
    End Sub

    Private Sub ToolStripMenuItem25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem25.Click

        CodigoU = Date.Today.Date & "MS19-2"

        Me.Enabled = False
        FrmMS.Show()
        FrmMS.Focus()
    End Sub

    Private Sub ToolStripMenuItem26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem26.Click

        CodigoU = Date.Today.Date & "MS19-3"

        Me.Enabled = False
        FrmMS.Show()
        FrmMS.Focus()
    End Sub

    Private Sub ToolStripMenuItem27_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem27.Click
        CodigoU = Date.Today.Date & "MS18-1"

        Me.Enabled = False
        FrmMS.Show()
        FrmMS.Focus()
    End Sub

    Private Sub ToolStripMenuItem28_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem28.Click

        CodigoU = Date.Today.Date & "MS18-2"

        Me.Enabled = False
        FrmMS.Show()
        FrmMS.Focus()
    End Sub

    ''' <summary>
    ''' Menu item numbers do not follow the code order: MS18-3 sits on item 31 and MS15-1 on item
    ''' 29. Match handlers by their suffix string, not by the item name.
    ''' </summary>
    Private Sub ToolStripMenuItem31_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem31.Click
        CodigoU = Date.Today.Date & "MS18-3"

        Me.Enabled = False
        FrmMS.Show()
        FrmMS.Focus()
    End Sub

    Private Sub ToolStripMenuItem29_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem29.Click
        ' MS15-2 and MS15-3 continue on items 30 and 32.
        CodigoU = Date.Today.Date & "MS15-1"

        Me.Enabled = False
        FrmMS.Show()
        FrmMS.Focus()
    End Sub

    Private Sub ToolStripMenuItem30_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem30.Click

        CodigoU = Date.Today.Date & "MS15-2"

        Me.Enabled = False
        FrmMS.Show()
        FrmMS.Focus()
    End Sub

    Private Sub ToolStripMenuItem32_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem32.Click

        ' A new MS entry needs a menu item and a handler like this one with its own suffix; the
        ' suffix string is the only per-entry data kept here.
        CodigoU = Date.Today.Date & "MS15-3"

        Me.Enabled = False
        FrmMS.Show()
        FrmMS.Focus()
    End Sub

    ''' <summary>
    ''' This handler has no Handles clause, so it runs only if an AddHandler call attaches it to an
    ''' event. It sets no code of its own, since the HS07 code is CodigoHS07, built once in the load
    ''' handler, and it shows the form before disabling the hub, the reverse of the menu entries.
    ''' </summary>
    Private Sub BtnHS07_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        FrmHS07.Show()
        Me.Enabled = False
        FrmHS07.Focus()
    End Sub

    Private Sub ToolStripMenuItem38_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem38.Click
        ' MS14, MS16 and MS17 use a two-level suffix: subgroup 01 or 02, then entry 1 to 4, as in
        ' "MS14-02-4".
        CodigoU = Date.Today.Date & "MS14-01-1"
        Me.Enabled = False
        FrmMS.Show()
        FrmMS.Focus()
    End Sub

    Private Sub ToolStripMenuItem39_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem39.Click
        CodigoU = Date.Today.Date & "MS14-01-2"

        Me.Enabled = False
        FrmMS.Show()
        FrmMS.Focus()
    End Sub

    Private Sub ToolStripMenuItem40_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem40.Click

        CodigoU = Date.Today.Date & "MS14-01-3"

        Me.Enabled = False
        FrmMS.Show()
        FrmMS.Focus()

    End Sub

    ''' <summary>
    ''' The fourth entry of each MS14 subgroup is on a LimpiezaIntegral item rather than a numbered
    ''' ToolStripMenuItem, so a search by item number will not find it.
    ''' </summary>
    Private Sub LimpiezaIntegralToolStripMenuItem5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LimpiezaIntegralToolStripMenuItem5.Click
        CodigoU = Date.Today.Date & "MS14-01-4"

        Me.Enabled = False
        FrmMS.Show()
        FrmMS.Focus()

    End Sub

    Private Sub ToolStripMenuItem42_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem42.Click
        ' Subgroup 02 of MS14 uses items 42 to 44 plus LimpiezaIntegralToolStripMenuItem6,
        ' mirroring subgroup 01 on items 38 to 40 and LimpiezaIntegralToolStripMenuItem5.
        CodigoU = Date.Today.Date & "MS14-02-1"

        Me.Enabled = False
        FrmMS.Show()
        FrmMS.Focus()

    End Sub

    Private Sub ToolStripMenuItem43_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem43.Click

        CodigoU = Date.Today.Date & "MS14-02-2"

        Me.Enabled = False
        FrmMS.Show()
        FrmMS.Focus()
    End Sub

    Private Sub ToolStripMenuItem44_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem44.Click

        CodigoU = Date.Today.Date & "MS14-02-3"

        Me.Enabled = False
        FrmMS.Show()
        FrmMS.Focus()
    End Sub

    Private Sub LimpiezaIntegralToolStripMenuItem6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LimpiezaIntegralToolStripMenuItem6.Click
        CodigoU = Date.Today.Date & "MS14-02-4"

        Me.Enabled = False
        FrmMS.Show()
        FrmMS.Focus()
    End Sub

    Private Sub ToolStripMenuItem56_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem56.Click
        ' This MS17 entry is placed among the MS14 and MS16 handlers; the rest of MS17 subgroup 01
        ' follows on items 57 to 59 further down.
        CodigoU = Date.Today.Date & "MS17-01-1"

        Me.Enabled = False
        FrmMS.Show()
        FrmMS.Focus()

    End Sub

    Private Sub ToolStripMenuItem47_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem47.Click

        ' Items 47 to 49 carry entries 2 to 4 of MS16 subgroup 01.
        CodigoU = Date.Today.Date & "MS16-01-2"
        Me.Enabled = False
        FrmMS.Show()
        FrmMS.Focus()
    End Sub

    Private Sub ToolStripMenuItem48_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem48.Click

        CodigoU = Date.Today.Date & "MS16-01-3"

        Me.Enabled = False
        FrmMS.Show()
        FrmMS.Focus()
    End Sub

    Private Sub ToolStripMenuItem49_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem49.Click
        CodigoU = Date.Today.Date & "MS16-01-4"

        Me.Enabled = False
        FrmMS.Show()
        FrmMS.Focus()
    End Sub

    Private Sub ToolStripMenuItem51_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem51.Click
        ' MS16 subgroup 02 uses items 51 to 54 for entries 1 to 4.
        CodigoU = Date.Today.Date & "MS16-02-1"
        Me.Enabled = False
        FrmMS.Show()
        FrmMS.Focus()
    End Sub

    Private Sub ToolStripMenuItem52_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem52.Click
        CodigoU = Date.Today.Date & "MS16-02-2"

        Me.Enabled = False
        FrmMS.Show()
        FrmMS.Focus()
    End Sub

    Private Sub ToolStripMenuItem53_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem53.Click
        CodigoU = Date.Today.Date & "MS16-02-3"

        Me.Enabled = False
        FrmMS.Show()
        FrmMS.Focus()
    End Sub

    Private Sub ToolStripMenuItem54_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem54.Click
        CodigoU = Date.Today.Date & "MS16-02-4"

        Me.Enabled = False
        FrmMS.Show()
        FrmMS.Focus()
    End Sub


    ''' <summary>
    ''' MS16-01-1 is handled here, apart from the other MS16-01 entries.
    ''' </summary>
    Private Sub ToolStripMenuItem46_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem46.Click
        CodigoU = Date.Today.Date & "MS16-01-1"
        Me.Enabled = False
        FrmMS.Show()
        FrmMS.Focus()
    End Sub

    Private Sub ToolStripMenuItem57_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem57.Click
        ' MS17 follows the MS16 layout: subgroup 01 on items 56 to 59, subgroup 02 on items 61 to
        ' 64.
        CodigoU = Date.Today.Date & "MS17-01-2"

        Me.Enabled = False
        FrmMS.Show()
        FrmMS.Focus()
    End Sub

    Private Sub ToolStripMenuItem58_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem58.Click

        CodigoU = Date.Today.Date & "MS17-01-3"

        Me.Enabled = False
        FrmMS.Show()
        FrmMS.Focus()
    End Sub

    Private Sub ToolStripMenuItem59_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem59.Click

        CodigoU = Date.Today.Date & "MS17-01-4"

        Me.Enabled = False
        FrmMS.Show()
        FrmMS.Focus()
    End Sub

    Private Sub ToolStripMenuItem61_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem61.Click

        CodigoU = Date.Today.Date & "MS17-02-1"

        Me.Enabled = False
        FrmMS.Show()
        FrmMS.Focus()
    End Sub

    Private Sub ToolStripMenuItem62_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem62.Click
        CodigoU = Date.Today.Date & "MS17-02-2"

        Me.Enabled = False
        FrmMS.Show()
        FrmMS.Focus()
    End Sub

    Private Sub ToolStripMenuItem63_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem63.Click

        CodigoU = Date.Today.Date & "MS17-02-3"

        Me.Enabled = False
        FrmMS.Show()
        FrmMS.Focus()
    End Sub

    Private Sub ToolStripMenuItem64_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem64.Click
        ' Under a dd/MM/yyyy culture a two-level code such as this one is ten date characters plus
        ' nine suffix characters, nineteen in all.
        CodigoU = Date.Today.Date & "MS17-02-4"

        Me.Enabled = False
        FrmMS.Show()
        FrmMS.Focus()
    End Sub


    ''' <summary>
    ''' In the HS10 to HS15 entries the suffix and InformeU go together: -1 with MPan, -2 with TPan,
    ''' -3 with MPas. When adding or changing an entry, keep both in step.
    ''' </summary>
    Private Sub ToolStripMenuItem66_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem66.Click
        ' HS entries differ from MS ones in two ways: each group opens its own form, here FrmHS10,
        ' and each also sets InformeU. InformeU uses spaced hyphens, as in HS - AP - 10 - MPan,
        ' while the CodigoU suffix does not, so the two strings must be written out separately.
        CodigoU = Date.Today.Date & "HS10-1"
        InformeU = "HS - AP - 10 - MPan"

        Me.Enabled = False
        FrmHS10.Show()
        FrmHS10.Focus()
    End Sub

    Private Sub ToolStripMenuItem33_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem33.Click
        ' The MS13 handlers sit among the HS10 ones but behave like the other MS entries and leave
        ' InformeU as any HS10 to HS15 entry chosen earlier set it.
        CodigoU = Date.Today.Date & "MS13-1"

        Me.Enabled = False
        FrmMS.Show()
        FrmMS.Focus()
    End Sub

    Private Sub ToolStripMenuItem34_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem34.Click
        CodigoU = Date.Today.Date & "MS13-2"

        Me.Enabled = False
        FrmMS.Show()
        FrmMS.Focus()
    End Sub

    Private Sub ToolStripMenuItem35_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem35.Click
        CodigoU = Date.Today.Date & "MS13-3"

        Me.Enabled = False
        FrmMS.Show()
        FrmMS.Focus()
    End Sub

    Private Sub ToolStripMenuItem67_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem67.Click
        ' FrmHS10 is shown for all three HS10 entries, so only CodigoU and InformeU tell them
        ' apart.
        CodigoU = Date.Today.Date & "HS10-2"
        InformeU = "HS - AP - 10 - TPan"

        Me.Enabled = False
        FrmHS10.Show()
        FrmHS10.Focus()
    End Sub

    Private Sub ToolStripMenuItem71_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem71.Click
        CodigoU = Date.Today.Date & "HS10-3"
        ' HS10 uses items 66, 67 and 71, and HS11 uses 69, 72 and 74, so the item numbers of these
        ' two groups interleave.
        InformeU = "HS - AP - 10 - MPas"

        Me.Enabled = False
        FrmHS10.Show()
        FrmHS10.Focus()
    End Sub

    Private Sub ToolStripMenuItem69_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem69.Click

        ' From HS11 on, each HS group up to HS15 opens its own form, and every handler sets both
        ' CodigoU and InformeU before calling Show.
        CodigoU = Date.Today.Date & "HS11-1"
        InformeU = "HS - AP - 11 - MPan"

        Me.Enabled = False
        FrmHS11.Show()
        FrmHS11.Focus()

    End Sub

    Private Sub ToolStripMenuItem72_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem72.Click
        CodigoU = Date.Today.Date & "HS11-2"
        InformeU = "HS - AP - 11 - TPan"
        Me.Enabled = False
        FrmHS11.Show()
        FrmHS11.Focus()
    End Sub

    Private Sub ToolStripMenuItem74_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem74.Click

        CodigoU = Date.Today.Date & "HS11-3"
        InformeU = "HS - AP - 11 - MPas"
        Me.Enabled = False
        FrmHS11.Show()
        FrmHS11.Focus()

    End Sub

    Private Sub ToolStripMenuItem76_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem76.Click

        ' For HS12 to HS15 the items follow the pattern n, n+1, n+3, as here with 76, 77 and 79.
        CodigoU = Date.Today.Date & "HS12-1"
        InformeU = "HS - AP - 12 - MPan"
        Me.Enabled = False
        FrmHS12.Show()
        FrmHS12.Focus()

    End Sub

    Private Sub ToolStripMenuItem77_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem77.Click

        CodigoU = Date.Today.Date & "HS12-2"
        InformeU = "HS - AP - 12 - TPan"
        Me.Enabled = False
        FrmHS12.Show()
        FrmHS12.Focus()

    End Sub

    Private Sub ToolStripMenuItem79_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem79.Click

        CodigoU = Date.Today.Date & "HS12-3"
        InformeU = "HS - AP - 12 - MPas"
        Me.Enabled = False
        FrmHS12.Show()
        FrmHS12.Focus()

    End Sub

    Private Sub ToolStripMenuItem81_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem81.Click

        CodigoU = Date.Today.Date & "HS13-1"
        InformeU = "HS - AP - 13 - MPan"
        Me.Enabled = False
        FrmHS13.Show()
        FrmHS13.Focus()

    End Sub

    Private Sub ToolStripMenuItem82_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem82.Click

        CodigoU = Date.Today.Date & "HS13-2"
        InformeU = "HS - AP - 13 - TPan"
        Me.Enabled = False
        FrmHS13.Show()
        FrmHS13.Focus()

    End Sub

    Private Sub ToolStripMenuItem84_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem84.Click
        CodigoU = Date.Today.Date & "HS13-3"
        InformeU = "HS - AP - 13 - MPas"

        Me.Enabled = False
        FrmHS13.Show()
        FrmHS13.Focus()
    End Sub

    Private Sub ToolStripMenuItem86_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem86.Click
        CodigoU = Date.Today.Date & "HS14-1"
        InformeU = "HS - AP - 14 - MPan"

        Me.Enabled = False
        FrmHS14.Show()
        FrmHS14.Focus()
    End Sub

    Private Sub ToolStripMenuItem87_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem87.Click
        CodigoU = Date.Today.Date & "HS14-2"
        InformeU = "HS - AP - 14 - TPan"
        Me.Enabled = False
        FrmHS14.Show()
        FrmHS14.Focus()
    End Sub

    Private Sub ToolStripMenuItem89_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem89.Click
        ' Only CodigoU carries the date; InformeU is a fixed label that is the same on every day.
        CodigoU = Date.Today.Date & "HS14-3"
        InformeU = "HS - AP - 14 - MPas"
        Me.Enabled = False
        FrmHS14.Show()
        FrmHS14.Focus()
    End Sub

    Private Sub ToolStripMenuItem91_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem91.Click

        CodigoU = Date.Today.Date & "HS15-1"
        InformeU = "HS - AP - 15 - MPan"
        Me.Enabled = False
        FrmHS15.Show()
        FrmHS15.Focus()
    End Sub

    Private Sub ToolStripMenuItem92_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem92.Click
        CodigoU = Date.Today.Date & "HS15-2"
        InformeU = "HS - AP - 15 - TPan"
        Me.Enabled = False
        FrmHS15.Show()
        FrmHS15.Focus()
    End Sub

    Private Sub ToolStripMenuItem94_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem94.Click
        CodigoU = Date.Today.Date & "HS15-3"
        InformeU = "HS - AP - 15 - MPas"
        Me.Enabled = False
        FrmHS15.Show()
        FrmHS15.Focus()

    End Sub

    ''' <summary>
    ''' These codes are built once, when this handler runs, unlike the menu codes built on each
    ''' click. If the hub stays open past midnight, they still carry the earlier day.
    ''' </summary>
    Private Sub FrmIngInforme_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Each code is the date text followed by a fixed suffix with no separator, so codes built
        ' on the same day differ only in the suffix. CodigoVHEU1 to CodigoVHEU3 differ only in
        ' their last digit, and under a dd/MM/yyyy culture each is ten date characters plus seven
        ' suffix characters.
        CodigoControlPlagas = Date.Today.Date & "HS01"
        CodigoVHEU1 = Date.Today.Date & "HS09-01"
        CodigoVHEU2 = Date.Today.Date & "HS09-02"
        CodigoVHEU3 = Date.Today.Date & "HS09-03"
        CodigoHS03 = Date.Today.Date & "HS03"
        CodigoHS051 = Date.Today.Date & "HS05-01"
        CodigoHS052 = Date.Today.Date & "HS05-02"
        CodigoHS07 = Date.Today.Date & "HS07"
        ' Both are reset to empty here. After that, only handlers that assign them change them, so
        ' a button that sets neither leaves the last values in place.
        InformeU = ""
        CodigoU = ""

        ' A permission flag only has an effect when it is False, which disables the listed
        ' controls. Nothing here enables them, so with a True flag they keep their designer state.
        If HS = False Then
            ' These ten controls form the HS section: GroupBox1 and GroupBox2 plus eight buttons,
            ' among them Button2, Button5, Button8 and Button1, whose handlers below open the
            ' HS02, HS19, HS08 and HS21 forms.
            Me.GroupBox1.Enabled = False
            Me.GroupBox2.Enabled = False
            Me.Button2.Enabled = False
            Me.BtnHS03.Enabled = False
            Me.Button8.Enabled = False
            Me.Button10.Enabled = False
            Me.Button1.Enabled = False
            Me.Button5.Enabled = False
            Me.Button4.Enabled = False
            Me.Button7.Enabled = False
        End If

        ' With MS False every MS section button is disabled. The menu handlers above assign
        ' CodigoU without checking the flag themselves.
        If MS = False Then
            ' All nineteen MS section buttons, BtnRMHE and BtnMS02 to BtnMS19, are switched off
            ' together.
            Me.BtnRMHE.Enabled = False
            Me.BtnMS02.Enabled = False
            Me.BtnMS03.Enabled = False
            Me.BtnMS04.Enabled = False
            Me.BtnMS05.Enabled = False
            Me.BtnMS06.Enabled = False
            Me.BtnMS07.Enabled = False
            ' BtnMs08 differs from its neighbours only in letter case; Visual Basic names are
            ' case-insensitive, so BtnMS08 would refer to the same control.
            Me.BtnMs08.Enabled = False
            Me.BtnMS09.Enabled = False
            Me.BtnMS10.Enabled = False
            Me.BtnMS11.Enabled = False
            Me.BtnMS12.Enabled = False
            Me.BtnMS13.Enabled = False
            Me.BtnMS14.Enabled = False
            Me.BtnMS15.Enabled = False
            Me.BtnMS16.Enabled = False
            Me.BtnMS17.Enabled = False
            Me.BtnMS18.Enabled = False
            Me.BtnMS19.Enabled = False
        End If

        ' The three flags are checked independently, so any mix of sections can be off, and each
        ' control appears in only one of the three lists.
        If Cal = False Then
            Me.Button9.Enabled = False
            Me.Button3.Enabled = False
        End If

    End Sub

    Private Sub BtnVCHA_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' When Show displays FrmHS04 for the first time, it raises that form's Load event before
        ' returning. The CodigoVHEU assignments come after it, so code run during that Load still
        ' sees the previous values: the HS09 codes from this hub's load handler, or the HS04 codes
        ' from an earlier click.
        Me.Enabled = False
        FrmHS04.Show()
        FrmHS04.Focus()
        ' These overwrite the HS09 codes set on load. After this handler runs, CodigoVHEU1 to 3
        ' hold HS04 codes until the load handler runs again.
        CodigoVHEU1 = Date.Today.Date & "HS04-01"

        CodigoVHEU2 = Date.Today.Date & "HS04-02"
        CodigoVHEU3 = Date.Today.Date & "HS04-03"
    End Sub


    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        ' Button8 and Button1 belong to the HS section, so they are already off when HS is False.
        Me.Enabled = False
        FrmHS08.Show()
        FrmHS08.Focus()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Enabled = False
        ' FrmHS21 is opened with the hub disabled, and nothing in this handler sets a code for it.
        FrmHS21.Show()
        FrmHS21.Focus()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' HS02 and HS19 get a per-click code in CodigoU. Button8 and Button1 open their forms
        ' without assigning CodigoU, which keeps its previous value.
        CodigoU = Date.Today.Date & "HS02"

        Me.Enabled = False
        ' Show comes after the assignment, so FrmHS02's Load, raised during Show on first display,
        ' already sees the HS02 code.
        FrmHS02.Show()
        FrmHS02.Focus()
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        ' FrmHS19's Cerrar button re-enables and focuses this hub, which ends the disabled period
        ' that starts here.
        CodigoU = Date.Today.Date & "HS19"

        Me.Enabled = False
        FrmHS19.Show()
        FrmHS19.Focus()
    End Sub

    Private Sub Button15_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button15.MouseDown
        ' Only a left click opens the menu. The mouse position is relative to the button, and Show
        ' takes a point relative to the same control, so the menu opens where the button was
        ' pressed.
        If e.Button = Windows.Forms.MouseButtons.Left Then
            Me.CMHS11.Show(Me.Button15, New Point(e.X, e.Y))
        End If
    End Sub

    Private Sub Button14_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button14.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            ' MouseDown is handled rather than Click, so the menu opens on the press; pressing
            ' Space or Enter on the focused button raises Click but not MouseDown, so the menu
            ' cannot be opened from the keyboard.
            Me.CMHS12.Show(Me.Button14, New Point(e.X, e.Y))
        End If
    End Sub

    Private Sub Button13_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button13.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            ' Button13 opens the HS13 menu, Button14 HS12 and Button15 HS11, so the button numbers
            ' run the opposite way to the menu numbers.
            Me.CMHS13.Show(Me.Button13, New Point(e.X, e.Y))
        End If
    End Sub
End Class
