' Drives the sign-off of records end to end through the program's own forms, using the Support
' steps. Each test logs in on a fresh database and enters today's record through the hub. It then
' picks that record in FrmAPPCC's list by the code in column 8 and opens its review form with
' BtnVer. Clicks on BtnVisar start a sign-off, sign, or show a message box; Support records the
' box in Messages, which the tests compare in full. The list row then carries the signed flag in
' column 4, and column 7 holds either the measure or a count of unsigned items.
Imports System.Drawing

' Signing off ("visar") a record from the main list (H02, V02-V15, M20): the record is entered through the
' hub, selected in FrmAPPCC's list and opened with "Ver informe"; its review form shows it, refuses to sign an
' unsatisfactory record without a corrective measure, signs it, and the list then shows it signed.
Public Class ReviewTests
    ''' <summary>
    ''' Text of the message box shown when a sign-off is tried on an unsatisfactory record whose
    ''' measure box is empty.
    ''' </summary>
    Private Const NeedsMeasure As String = "El Registro no es satisfactorio, por favor escriba la respectiva observación"

    ' Types a value into a grid cell and leaves the row, as the user does, so that the row keeps it.
    Private Sub TypeIn(grid As DataGridView, row As Integer, column As Integer, value As Object)
        ' Moving the current cell to another row ends the edit and commits the row, so the value
        ' reaches the grid's data. Row 1 is the target when row 0 is edited, so the grid needs at
        ' least two rows.
        grid.CurrentCell = grid.Rows(row).Cells(column)
        grid.CurrentCell.Value = value
        grid.CurrentCell = grid.Rows(If(row = 0, 1, 0)).Cells(column)
    End Sub

    ' The row of the main list that shows the record with this code.
    Private Function Listed(code As String) As DataGridViewRow
        ' Single fails the test when no row, or more than one, shows the code. Callers read column
        ' 4 (signed) and column 7 (measure or count) from the result.
        Return Forms.FrmAPPCC.DgConsulta.Rows.Cast(Of DataGridViewRow)().Single(Function(r) r.Cells(8).Value = code)
    End Function

    ' Selects the record in the main list and presses "Ver informe".
    Private Sub Review(code As String)
        ' BtnVer opens the review of the current row, so the record is made current first.
        Forms.FrmAPPCC.DgConsulta.CurrentCell = Listed(code).Cells(1)
        Forms.FrmAPPCC.BtnVer.PerformClick()
    End Sub

    ' Closes the entry form with its Cerrar button, then the hub.
    Private Sub CloseEntry(cerrar As Button)
        ' While an entry form is open the hub stays disabled, as ShiftEntryTests checks, so the
        ' entry form is closed before the hub's own Cerrar.
        cerrar.PerformClick()
        Forms.FrmIngInforme.BtnCerrar.PerformClick()
    End Sub

    ' Saves today's equipment and utensil hygiene (HS09) with every item conforming except the first one of
    ' area 3, which gets an observation.
    Private Sub EnterUtensilHygiene()
        ' Leaves today's HS09-03 unsatisfactory and HS09-01 satisfactory, which the first two
        ' tests rely on.
        Forms.FrmAPPCC.BtnIngresar.PerformClick()
        Forms.FrmIngInforme.BtnHEU.PerformClick()
        Dim f = Forms.FrmHEU
        ' BtnNuevo starts the record here and, pressed again once the grid is filled, saves it.
        f.BtnNuevo.PerformClick()
        f.Button1.PerformClick()
        ' An unticked column 3 marks the item as not conforming, and column 4 holds its
        ' observation.
        TypeIn(f.DgHEU3, 0, 3, False)
        TypeIn(f.DgHEU3, 0, 4, "Restos de masa")
        f.BtnNuevo.PerformClick()
        CloseEntry(f.BtnCancelar)
    End Sub

    <Fact>
    Public Sub H02_V03toV07_AnUnsatisfactoryRecordIsSignedOnlyWithACorrectiveMeasure()
        Login()
        EnterUtensilHygiene()
        ' VB turns a midnight date into text without the time, so the code is today's date
        ' followed by the report code and area, matching the list's column 8.
        Dim code = Date.Today.Date & "HS09-03"
        Review(code)
        Dim f = Forms.FrmViHEU
        Assert.True(f.Visible)
        ' The review form disables the main list while it is open; BtnCancelar enables it again at
        ' the end.
        Assert.False(Forms.FrmAPPCC.Enabled)
        Assert.Equal("3.- AREA DE ACONDICIONAMIENTO", f.Label5.Text)
        ' Area 3 has six items. Row 0 carries the observation typed at entry and is painted
        ' aquamarine as the failed one.
        Assert.Equal(6, f.DgControlPlagas.Rows.Count)
        Assert.Equal("Restos de masa", f.DgControlPlagas.Rows(0).Cells(4).Value)
        Assert.Equal(Color.Aquamarine, f.DgControlPlagas.Rows(0).DefaultCellStyle.BackColor)
        ' Without a measure the sign-off is refused with exactly one message, and the list still
        ' shows the record unsigned.
        f.BtnVisar.PerformClick()
        f.BtnVisar.PerformClick()
        Assert.Equal({NeedsMeasure}, Messages)
        Assert.False(Listed(code).Cells(4).Value)
        f.TxMeCo.Text = "Lavar la batidora"
        ' With a measure it signs: the button turns to changing the sign-off, and the list shows
        ' the flag and the measure.
        f.BtnVisar.PerformClick()
        Assert.Equal("&Modificar Visado", f.BtnVisar.Text)
        Assert.True(Listed(code).Cells(4).Value)
        Assert.Equal("Lavar la batidora", Listed(code).Cells(7).Value)
        f.BtnCancelar.PerformClick()
        Assert.False(f.Visible)
        Assert.True(Forms.FrmAPPCC.Enabled)
    End Sub

    <Fact>
    Public Sub SatisfactoryRecordsNeedNoMeasureAndAChangedSignOffStaysOnItsRecord()
        ' Area 1 has no failed item, so it signs without a measure. The single message asserted at
        ' the end shows that neither this sign-off nor area 3's first one raised a box.
        Login()
        EnterUtensilHygiene()
        Dim area1 = Date.Today.Date & "HS09-01", area3 = Date.Today.Date & "HS09-03"
        Review(area1)
        Forms.FrmViHEU.BtnVisar.PerformClick()
        Forms.FrmViHEU.BtnVisar.PerformClick()
        Assert.True(Listed(area1).Cells(4).Value)
        Forms.FrmViHEU.BtnCancelar.PerformClick()
        Review(area3)
        Dim f = Forms.FrmViHEU
        f.BtnVisar.PerformClick()
        f.TxMeCo.Text = "Lavar la batidora"
        f.BtnVisar.PerformClick()
        ' Starting a change, typing another measure and cancelling puts the stored measure back in
        ' the box.
        f.BtnVisar.PerformClick()
        f.TxMeCo.Text = "Otra medida"
        f.BtnCancelar.PerformClick()
        Assert.Equal("Lavar la batidora", f.TxMeCo.Text)
        f.BtnVisar.PerformClick()
        ' Clearing the measure of a signed record is refused with the same message, and the list
        ' keeps the earlier measure.
        f.TxMeCo.Text = ""
        f.BtnVisar.PerformClick()
        Assert.Equal({NeedsMeasure}, Messages)
        Assert.Equal("Lavar la batidora", Listed(area3).Cells(7).Value)
    End Sub

    <Fact>
    Public Sub V08toV13_AShiftCleaningReviewMarksTheFailedZonesAndIsSigned()
        ' ToolStripMenuItem67 opens the afternoon bakery shift, whose code ends in -2; the morning
        ' one in ShiftEntryTests ends in -1.
        Login()
        Forms.FrmAPPCC.BtnIngresar.PerformClick()
        Forms.FrmIngInforme.ToolStripMenuItem67.PerformClick()
        Dim e = Forms.FrmHS10
        e.BtnNuevo.PerformClick()
        ' Every zone gets its disinfectant, but only zone 0 is ticked satisfactory. Zones 1 to 3
        ' get an observation instead, as an entry needs before it is saved.
        For i = 0 To 3
            TypeIn(e.DgControlPlagas, i, 3, "Lejía")
        Next
        TypeIn(e.DgControlPlagas, 0, 4, True)
        For i = 1 To 3
            TypeIn(e.DgControlPlagas, i, 5, "Con restos de harina")
        Next
        e.BtnNuevo.PerformClick()
        CloseEntry(e.BtnCancelar)
        Dim code = Date.Today.Date & "HS10-2"
        Review(code)
        Dim f = Forms.FrmViHS10
        Assert.Equal("Tarde Panadería", f.Label2.Text)
        ' Only the failed zones are painted; zone 0 keeps the unset Color.Empty.
        Assert.Equal({Color.Empty, Color.Aquamarine, Color.Aquamarine, Color.Aquamarine},
                     f.DgControlPlagas.Rows.Cast(Of DataGridViewRow)().Select(Function(r) r.DefaultCellStyle.BackColor))
        f.BtnVisar.PerformClick()
        f.BtnVisar.PerformClick()
        Assert.Equal({NeedsMeasure}, Messages)
        f.TxMeCo.Text = "Repasar la limpieza"
        f.BtnVisar.PerformClick()
        Assert.True(Listed(code).Cells(4).Value)
        Assert.Equal("Repasar la limpieza", Listed(code).Cells(7).Value)
    End Sub

    <Fact>
    Public Sub V02_TheChlorineReviewNeedsANewReadingInRangeAndAMeasure()
        Login()
        Forms.FrmAPPCC.BtnIngresar.PerformClick()
        Forms.FrmIngInforme.Button2.PerformClick()
        Dim e = Forms.FrmHS02
        e.BtnNuevo.PerformClick()
        e.Button1.PerformClick()
        TypeInList("Tanque elevado")
        ' The typed "08" reads back as 0.8 in the review, and "04" later is stored as 0.4.
        e.MaskedTextBox1.Text = "08"
        e.BtnNuevo.PerformClick()
        CloseEntry(e.BtnCancelar)
        ' Only the messages raised during the review are compared below.
        Messages.Clear()
        Dim code = Date.Today.Date & "HS02"
        Review(code)
        Dim f = Forms.FrmViHS02
        Assert.Equal("Tanque elevado", f.TextBox1.Text)
        Assert.Equal(0.8, CDbl(f.MaskedTextBox1.Text))
        ' The first reading of 0.8 is out of range. Before both the new reading and the measure
        ' are given, the form reports, in this order, that the reading is still out of range and
        ' that a corrective action is missing. The 0.4 reading then signs once a measure is
        ' written.
        f.BtnVisar.PerformClick()
        f.BtnVisar.PerformClick()
        f.MaskedTextBox2.Text = "04"
        f.BtnVisar.PerformClick()
        Assert.Equal({"La lectura aun esta fuera de los rangos permisivos" & vbLf & vbCr & "por favor tome las medidas requeridas y vuelva a tomar la lectura de cloro del tanque",
                      "El Registro no es satisfactorio, por favor escriba la respectiva acción correctiva"}, Messages)
        f.TxMeCo.Text = "Clorar el tanque"
        f.BtnVisar.PerformClick()
        ' The signed record keeps its single HS02 row, now with the second reading and LyD set.
        Dim reading = Assert.Single(f.APPCCDataSet.HS02.Rows.Cast(Of DataRow)())
        Assert.Equal(0.4, reading("Lectura2"))
        Assert.True(reading("LyD"))
        Assert.True(Listed(code).Cells(4).Value)
        Assert.Equal("Clorar el tanque", Listed(code).Cells(7).Value)
    End Sub

    <Fact>
    Public Sub V14_TheSelfInspectionIsSignedItemByItem()
        Login()
        Forms.FrmAPPCC.BtnIngresar.PerformClick()
        Forms.FrmIngInforme.Button7.PerformClick()
        Dim e = Forms.FrmHS16
        e.BtnNuevo.PerformClick()
        ' Each of the nine tabs is visited and its Button1 pressed before the two failures are
        ' typed on the first tab.
        For page = 0 To 8
            e.TabControl1.SelectedIndex = page
            e.Button1.PerformClick()
        Next
        e.TabControl1.SelectedIndex = 0
        TypeIn(e.DataGridView1, 0, 2, False)
        TypeIn(e.DataGridView1, 0, 3, "Baches")
        TypeIn(e.DataGridView1, 1, 2, False)
        TypeIn(e.DataGridView1, 1, 3, "Basura")
        e.BtnNuevo.PerformClick()
        CloseEntry(e.BtnCancelar)
        ' The first tab is saved under suffix -1; each tab has its own code and Control row.
        Dim code = Date.Today.Date & "HS16-1"
        Review(code)
        Dim f = Forms.FrmViHS16
        Assert.Equal("VIAS DE ACCESO, ZONA DE DESPERDICIOS Y ALREDEDORES", f.Label1.Text)
        Assert.Equal(6, f.DataGridView1.Rows.Count)
        ' Txr shows "No cumple. " followed by the observation of the current row, which is row 0
        ' on opening.
        Assert.Equal("No cumple. Baches", f.Txr.Text)
        ' Yellow marks the unsatisfactory items not yet signed.
        Assert.Equal({0, 1}, YellowRows(f.DataGridView1))
        f.BtnVisar.PerformClick()
        f.TxMeCo.Text = "Asfaltar el acceso"
        ' Signing item 0 still leaves the record unsigned in the list, where column 7 now counts
        ' the items left, and clears the yellow from row 0 only.
        f.BtnVisar.PerformClick()
        Assert.False(Listed(code).Cells(4).Value)
        Assert.Equal("Existen 1 registros insatisfactorios sin visar", Listed(code).Cells(7).Value)
        Assert.Equal({1}, YellowRows(f.DataGridView1))
        ' A row click selects the item whose observation and measure the form shows.
        ClickRow(f.DataGridView1, 1)
        Assert.Equal("No cumple. Basura", f.Txr.Text)
        f.BtnVisar.PerformClick()
        f.TxMeCo.Text = "Otra medida"
        ' Cancelling here keeps the form open and empties the box, since item 1 has no stored
        ' measure yet.
        f.BtnCancelar.PerformClick()
        Assert.True(f.Visible)
        Assert.Equal("", f.TxMeCo.Text)
        f.BtnVisar.PerformClick()
        f.TxMeCo.Text = "Retirar la basura"
        f.BtnVisar.PerformClick()
        ' With every failed item signed, the flag is set and the count reaches 0; each measure
        ' stays on its own HS16 row.
        Assert.True(Listed(code).Cells(4).Value)
        Assert.Equal("Existen 0 registros insatisfactorios sin visar", Listed(code).Cells(7).Value)
        Assert.Equal({"Asfaltar el acceso", "Retirar la basura"},
                     f.APPCCDataSet.HS16.Select("Codigo = '" & code & "' And Satisfactorio = False").Select(Function(r) r("MedidaCorrectiva")))
    End Sub

    <Fact>
    Public Sub V15_ComplaintsAreSignedOneByOneAndMonthByMonth()
        Login()
        Forms.FrmAPPCC.BtnIngresar.PerformClick()
        Forms.FrmIngInforme.TabControl1.SelectedTab = Forms.FrmIngInforme.TabPage2
        Forms.FrmIngInforme.Button1.PerformClick()
        Dim e = Forms.FrmHS21
        ' Button1 alternates between starting a complaint and saving it. The first complaint is
        ' dated a month back; the second keeps the date that a new complaint gets.
        e.Button1.PerformClick()
        e.MEFECHA.Text = Format(Date.Today.AddMonths(-1), "dd/MM/yyyy")
        e.TxCliente.Text = "Ana Ríos"
        e.TxOB.Text = "Pan duro"
        e.Button1.PerformClick()
        e.Button1.PerformClick()
        e.TxOB.Text = "Pan quemado"
        e.Button1.PerformClick()
        CloseEntry(e.BtnCancelar)
        ' Complaints share the code HS21 with no date in it, and the review opens on the current
        ' month.
        Review("HS21")
        Dim f = Forms.FrmViHS21
        Assert.Equal("Visado de Quejas de Clientes - " & StrConv(MonthName(Date.Today.Month), VbStrConv.ProperCase) & " del " & Date.Today.Year, f.Text)
        ' Only this month's complaint is listed.
        Assert.Equal(1, f.DgQuejas.Rows.Count)
        Assert.Equal("Pan quemado", f.TxOB.Text)
        f.BtnVisar.PerformClick()
        f.BtnVisar.PerformClick()
        Assert.Equal({"La queja necesita solución, por favor escriba la respectiva medida correctiva"}, Messages)
        f.TxMC.Text = "Revisar el horno"
        f.BtnVisar.PerformClick()
        ' The count spans all months, so last month's unsigned complaint keeps the record
        ' unsigned.
        Assert.False(Listed("HS21").Cells(4).Value)
        Assert.Equal("Hay 1 sin visar", Listed("HS21").Cells(7).Value)
        ' BtnAnterior moves to the previous month and shows its complaint.
        f.BtnAnterior.PerformClick()
        Assert.Equal("Pan duro", f.TxOB.Text)
        Assert.Equal("Ana Ríos", f.TxCliente.Text)
        f.BtnVisar.PerformClick()
        f.TxMC.Text = "Disculpas y reposición"
        f.BtnVisar.PerformClick()
        Assert.True(Listed("HS21").Cells(4).Value)
        Assert.Equal("Hay 0 sin visar", Listed("HS21").Cells(7).Value)
        ' A month without complaints shows an empty box. Signing there writes no measure: HS21
        ' ends with only the two measures, sorted so row order doesn't matter.
        f.BtnAnterior.PerformClick()
        Assert.Equal("", f.TxOB.Text)
        f.BtnVisar.PerformClick()
        f.TxMC.Text = "Otra medida"
        f.BtnVisar.PerformClick()
        Assert.Equal({"Disculpas y reposición", "Revisar el horno"}, f.APPCCDataSet.HS21.Rows.Cast(Of DataRow)().Select(Function(r) r("MC")).OrderBy(Function(m) m))
    End Sub

    <Fact>
    Public Sub M20_AMaintenanceCheckIsSignedWithItsMeasure()
        Login()
        Forms.FrmAPPCC.BtnIngresar.PerformClick()
        ' ToolStripMenuItem36 opens the maintenance check that is saved under suffix MS13-4.
        Forms.FrmIngInforme.ToolStripMenuItem36.PerformClick()
        Dim e = Forms.FrmMS
        e.BtnNuevo.PerformClick()
        e.TextBox1.Text = "08:00"
        e.TextBox2.Text = "Pesos desviados"
        e.BtnNuevo.PerformClick()
        CloseEntry(e.BtnCancelar)
        Dim code = Date.Today.Date & "MS13-4"
        Review(code)
        Dim f = Forms.FrmViMS
        Assert.Equal("Chequear presición de pesos", f.Label4.Text)
        Assert.Equal({"08:00", "Pesos desviados"}, {f.TextBox1.Text, f.TextBox2.Text})
        ' CheckBox2 arrives clear, and signing asks for a measure like the unsatisfactory records
        ' above.
        Assert.False(f.CheckBox2.Checked)
        f.BtnVisar.PerformClick()
        f.BtnVisar.PerformClick()
        Assert.Equal({NeedsMeasure}, Messages)
        f.TxMeCo.Text = "Calibrar la divisora"
        f.BtnVisar.PerformClick()
        Assert.True(Listed(code).Cells(4).Value)
        Assert.Equal("Calibrar la divisora", Listed(code).Cells(7).Value)
    End Sub
End Class
