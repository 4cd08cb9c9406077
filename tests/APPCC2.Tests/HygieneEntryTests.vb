' HS entry forms reached from the hub (FrmIngInforme): E03-E07 and H01. Each test fills one form as a
' user would and checks the detail rows, the Control row(s) and the record in the main list.
Public Class HygieneEntryTests
    ''' <summary>
    ''' The same refusal text is expected from the HS04, HS05 and HEU forms.
    ''' </summary>
    Private Const FaltaObservacion As String = "Una o más areas no son satisfactorios, por favor ingrese la respectiva observación"

    ' Logs in and opens the hub.
    Private Sub Hub()
        Login()
        Forms.FrmAPPCC.BtnIngresar.PerformClick()
    End Sub

    ' What the database holds now.
    Private Function Stored() As APPCC2.APPCCDataSet1
        ' New adapters fill a new dataset straight from the database, so the checks see only what
        ' was actually saved, not the forms' in-memory rows.
        Dim db As New APPCC2.APPCCDataSet1
        Call New APPCC2.APPCCDataSet1TableAdapters.ControlTableAdapter().Fill(db.Control)
        Call New APPCC2.APPCCDataSet1TableAdapters.HS03TableAdapter().Fill(db.HS03)
        Call New APPCC2.APPCCDataSet1TableAdapters.HS04TableAdapter().Fill(db.HS04)
        Call New APPCC2.APPCCDataSet1TableAdapters.HS05TableAdapter().Fill(db.HS05)
        Call New APPCC2.APPCCDataSet1TableAdapters.HS061TableAdapter().Fill(db.HS061)
        Call New APPCC2.APPCCDataSet1TableAdapters.HS07TableAdapter().Fill(db.HS07)
        Call New APPCC2.APPCCDataSet1TableAdapters.HEUTableAdapter().Fill(db.HEU)
        Return db
    End Function

    ' Checks the stored Control row of a code and that the main list shows it.
    Private Sub AssertControl(code As String, informe As String, satisfactorio As Boolean, days As Integer)
        ' Single fails if the code is missing or saved twice.
        Dim row = Stored().Control.Select("Codigo = '" & code & "'").Single()
        ' Both Visado and Pasado start False. TareaPendiente is today plus the form's own period
        ' in days.
        Assert.Equal({informe, satisfactorio, Date.Today, Date.Today.AddDays(days), "Administrador", False, False},
                     {row("Informe"), row("Satisfactorio"), row("Fecha"), row("TareaPendiente"), row("Responsable"), row("Visado"), row("Pasado")})
        ' Cells(8) is the code column of the main list.
        Assert.Contains(Forms.FrmAPPCC.DgConsulta.Rows.Cast(Of DataGridViewRow)(), Function(r) r.Cells(8).Value = code)
    End Sub

    ' Closes the form through its Cerrar button and checks that the hub is usable again.
    Private Sub Cerrar(form As Form, cancelar As Button)
        cancelar.PerformClick()
        ' Cancelar disposes the form, and the hub, disabled while the form is open, is usable
        ' again.
        Assert.True(form.IsDisposed)
        Assert.True(Forms.FrmIngInforme.Enabled)
    End Sub

    <Fact>
    Public Sub E03_WaterControlSavesBothChecksAndItsControl()
        Hub()
        Forms.FrmIngInforme.BtnHS03.PerformClick()
        Dim f = Forms.FrmHS03
        Assert.False(Forms.FrmIngInforme.Enabled)
        f.BtnNuevo.PerformClick()
        ' BtnNuevo fills the two checks. Cancelling before any save empties the grid and gives
        ' "&Nuevo Registro" back.
        Assert.Equal({"Fisico químico", "Microbiologico"}, f.DgHS03.Rows.Cast(Of DataGridViewRow)().Select(Function(r) r.Cells(2).Value))
        f.BtnCancelar.PerformClick()
        Assert.Equal({"&Nuevo Registro", 0}, {f.BtnNuevo.Text, f.DgHS03.Rows.Count})

        f.BtnNuevo.PerformClick()
        ' Saving with nothing ticked is refused. Row 0 is then ticked and row 1 gets an
        ' observation, which is enough for the save to pass.
        f.BtnNuevo.PerformClick()
        Assert.Equal({"Unas o mas controles está fuera de rango,  por favor ingresa la respectiva observación"}, Messages)
        f.DgHS03.Rows(0).Cells(3).Value = True
        f.DgHS03.Rows(1).Cells(4).Value = "Coliformes presentes"
        f.BtnNuevo.PerformClick()
        ' A valid save raises no message beyond the earlier refusal.
        Assert.Single(Messages)
        Assert.Equal("&Modificar Registro", f.BtnNuevo.Text)
        ' A satisfactory check keeps an empty observation, hence the trailing space in "Fisico
        ' químico True ".
        Assert.Equal({"Fisico químico True ", "Microbiologico False Coliformes presentes"},
                     Stored().HS03.Select("Codigo = '" & CodigoHS03 & "'").Select(Function(r) r("Detalle") & " " & r("Satisfactorio") & " " & r("Observacion")))
        ' One unsatisfactory check makes the whole record unsatisfactory. Water control falls due
        ' again in 15 days.
        AssertControl(CodigoHS03, "HS - AP - 03", False, 15)

        ' Edits made after a save and then cancelled are thrown away, and the saved observation
        ' comes back.
        f.BtnNuevo.PerformClick()
        f.DgHS03.Rows(1).Cells(4).Value = "otra"
        f.BtnCancelar.PerformClick()
        Assert.Equal({"&Modificar Registro", "Coliformes presentes"}, {f.BtnNuevo.Text, f.DgHS03.Rows(1).Cells(4).Value})
        Cerrar(f, f.BtnCancelar)
    End Sub

    <Fact>
    Public Sub E04_WarehouseHygieneSavesThreeAreas()
        Hub()
        Forms.FrmIngInforme.BtnVCHA.PerformClick()
        Dim f = Forms.FrmHS04
        ' All three grids are pre-filled when the form opens, with 11 + 7 + 5 = 23 items. Closing
        ' without saving stores nothing.
        Assert.Equal({11, 7, 5}, {f.DGHEU1.Rows.Count, f.DgHEU2.Rows.Count, f.DgHEU3.Rows.Count})
        Cerrar(f, f.BtnCancelar)
        Assert.Empty(Stored().HS04.Rows)

        Forms.FrmIngInforme.BtnVCHA.PerformClick()
        f = Forms.FrmHS04
        f.BtnNuevo.PerformClick()
        f.BtnNuevo.PerformClick()
        Assert.Equal({FaltaObservacion}, Messages)
        ' Button1 is pressed before the single item is set to False, and the save then passes with
        ' one observation, so the other items count as satisfactory.
        f.Button1.PerformClick()
        f.DgHEU2.Rows(0).Cells(3).Value = False
        f.DgHEU2.Rows(0).Cells(4).Value = "28 ºC"
        f.BtnNuevo.PerformClick()
        Assert.Single(Messages)
        Dim hs04 = Stored().HS04
        ' Every item of the three areas is stored: 11 + 7 + 5 = 23 rows.
        Assert.Equal(23, hs04.Rows.Count)
        ' HS04 spells its column "Observación", with an accent, unlike the other tables.
        Assert.Equal("( Tº AMBIENTE ) 28 ºC", hs04.Select("Satisfactorio = False").Select(Function(r) r("Detalle") & " " & r("Observación")).Single())
        ' Each area gets its own Control row, coded date & "HS04-0n". Only area 2 is
        ' unsatisfactory, and all three fall due in 7 days.
        AssertControl(Date.Today & "HS04-01", "HS - AP - 04 - 1", True, 7)
        AssertControl(Date.Today & "HS04-02", "HS - AP - 04 - 2", False, 7)
        AssertControl(Date.Today & "HS04-03", "HS - AP - 04 - 3", True, 7)
        Cerrar(f, f.BtnCancelar)
        ' Closing after the save neither adds nor removes rows.
        Assert.Equal(23, Stored().HS04.Rows.Count)
    End Sub

    <Fact>
    Public Sub E05_WasteHandlingSavesBothAreas()
        Hub()
        Forms.FrmIngInforme.BtnHS05.PerformClick()
        Dim f = Forms.FrmHS05
        ' The two grids hold 6 + 4 items, the 10 rows that are stored later.
        Assert.Equal({6, 4}, {f.DgHS051.Rows.Count, f.DgHS052.Rows.Count})
        Cerrar(f, f.BtnCancelar)
        Assert.Empty(Stored().HS05.Rows)

        Forms.FrmIngInforme.BtnHS05.PerformClick()
        f = Forms.FrmHS05
        f.BtnNuevo.PerformClick()
        f.BtnNuevo.PerformClick()
        Assert.Equal({FaltaObservacion}, Messages)
        f.Button1.PerformClick()
        f.DgHS051.Rows(5).Cells(3).Value = False
        f.DgHS051.Rows(5).Cells(4).Value = "Tacho lleno"
        f.BtnNuevo.PerformClick()
        Assert.Single(Messages)
        Assert.Equal("Vacios de basura Tacho lleno", Stored().HS05.Select("Satisfactorio = False").Select(Function(r) r("Detalle") & " " & r("Observacion")).Single())
        ' Only area 1 holds the full bin, so it alone is unsatisfactory. Waste handling falls due
        ' again the next day.
        AssertControl(CodigoHS051, "HS - AP - 05 - 1", False, 1)
        AssertControl(CodigoHS052, "HS - AP - 05 - 2", True, 1)

        f.BtnNuevo.PerformClick()
        f.DgHS052.Rows(0).Cells(3).Value = False
        f.BtnCancelar.PerformClick()
        ' Cancelling the edit restores the saved tick.
        Assert.Equal({"&Modificar Registro", True}, {f.BtnNuevo.Text, f.DgHS052.Rows(0).Cells(3).Value})
        Cerrar(f, f.BtnCancelar)
        Assert.Equal(10, Stored().HS05.Rows.Count)
    End Sub

    <Fact>
    Public Sub E06_RodentControlFillsEveryCellAndSaves()
        Hub()
        Forms.FrmIngInforme.Button10.PerformClick()
        Dim f = Forms.FrmHS06
        f.BtnNuevo.PerformClick()
        Assert.Equal(11, f.DataGridView1.Rows.Count)
        ' Filling the Fumigante column alone leaves other cells empty, so the save below is
        ' refused. The loop then fills every column through ComboBox1, TextBox1 and Button1.
        f.ComboBox1.Text = "Fumigante"
        f.TextBox1.Text = "Cebo"
        f.Button1.PerformClick()
        f.BtnNuevo.PerformClick()
        Assert.Equal({"Ninguna celda puede quedar vacía"}, Messages)
        For Each item As String In f.ComboBox1.Items
            f.ComboBox1.Text = item
            f.TextBox1.Text = If(item = "Fumigante", "Cebo", "x")
            f.Button1.PerformClick()
        Next
        ' A cell edited by hand after the bulk fill is stored as typed, as the last row shows.
        f.DataGridView1.Rows(10).Cells(3).Value = "10:30"
        f.BtnNuevo.PerformClick()
        Assert.Single(Messages)
        Dim rows = Stored().HS061.Select("Codigo = '" & Date.Today & "HS06'")
        Assert.Equal(11, rows.Length)
        ' Of the last stored row, from its third column on: the item, the edited time, Cebo under
        ' Fumigante, and x in each other column.
        Assert.Equal({"Desagues", "10:30", "Cebo", "x", "x", "x", "x"}, rows.Last().ItemArray.Skip(2))
        ' Rodent control falls due again in 120 days.
        AssertControl(Date.Today & "HS06", "HS - AP - 06", True, 120)
        Cerrar(f, f.BtnCancelar)
    End Sub

    ' Cancelar must give back "Modificar Registro" while today's record exists, even when other
    ' records were saved after it; "Nuevo Registro" would add a second set of rows.
    <Fact>
    Public Sub E06_CancelKeepsTodaysRodentControlWhenOtherRecordsFollow()
        Hub()
        Forms.FrmIngInforme.Button10.PerformClick()
        Dim f = Forms.FrmHS06
        f.BtnNuevo.PerformClick()
        For Each item As String In f.ComboBox1.Items
            f.ComboBox1.Text = item
            f.TextBox1.Text = "x"
            f.Button1.PerformClick()
        Next
        f.BtnNuevo.PerformClick()
        f.BtnCancelar.PerformClick()
        ' An HS07 record saved after today's rodent sheet is the later record this test needs.
        Forms.FrmIngInforme.BtnHS07.PerformClick()
        Forms.FrmHS07.BtnNuevo.PerformClick()
        Forms.FrmHS07.Button1.PerformClick()
        Forms.FrmHS07.BtnNuevo.PerformClick()
        Forms.FrmHS07.BtnCancelar.PerformClick()

        Forms.FrmIngInforme.Button10.PerformClick()
        f = Forms.FrmHS06
        f.BtnNuevo.PerformClick()
        f.BtnCancelar.PerformClick()
        Assert.Equal("&Modificar Registro", f.BtnNuevo.Text)
        Assert.Equal(11, f.DataGridView1.Rows.Count)
    End Sub

    <Fact>
    Public Sub E07_ToiletsAndChangingRoomsSaveTwelveItems()
        Hub()
        Forms.FrmIngInforme.BtnHS07.PerformClick()
        Dim f = Forms.FrmHS07
        f.BtnNuevo.PerformClick()
        ' The toilets and changing-rooms sheet lists 12 items.
        Assert.Equal(12, f.DgControlPlagas.Rows.Count)
        f.BtnNuevo.PerformClick()
        Assert.Equal({"Una o más areas no son satisfactorias, por favor ingrese la respectiva observación."}, Messages)
        f.Button1.PerformClick()
        ' In this grid, Cells(5) is the second of the item's four flags and Cells(8) its
        ' observation, matching the stored row checked below.
        f.DgControlPlagas.Rows(6).Cells(5).Value = False
        f.DgControlPlagas.Rows(6).Cells(8).Value = "Sin jabón"
        f.BtnNuevo.PerformClick()
        Assert.Single(Messages)
        Dim rows = Stored().HS07.Select("Codigo = '" & CodigoHS07 & "'")
        Assert.Equal(12, rows.Length)
        Assert.Equal({"Cuenta con jabón líquido", True, False, True, True, "Sin jabón"}, rows(6).ItemArray.Skip(2))
        ' HS07 falls due again in 3 days.
        AssertControl(CodigoHS07, "HS - AP - 07", False, 3)
        Cerrar(f, f.BtnCancelar)
    End Sub

    <Fact>
    Public Sub H01_EquipmentHygieneSavesThreeAreas()
        Hub()
        Forms.FrmIngInforme.BtnHEU.PerformClick()
        Dim f = Forms.FrmHEU
        ' The three equipment grids hold 19 + 11 + 6 = 36 items, all of which are stored on save.
        Assert.Equal({19, 11, 6}, {f.DgHEU1.Rows.Count, f.DgHEU2.Rows.Count, f.DgHEU3.Rows.Count})
        Cerrar(f, f.BtnCancelar)
        Assert.Empty(Stored().HEU.Rows)

        Forms.FrmIngInforme.BtnHEU.PerformClick()
        f = Forms.FrmHEU
        f.BtnNuevo.PerformClick()
        f.BtnNuevo.PerformClick()
        Assert.Equal({FaltaObservacion}, Messages)
        f.Button1.PerformClick()
        f.DgHEU3.Rows(0).Cells(3).Value = False
        f.DgHEU3.Rows(0).Cells(4).Value = "Oxidado"
        f.BtnNuevo.PerformClick()
        Assert.Single(Messages)
        ' Button1 is disabled once the record is saved.
        Assert.False(f.Button1.Enabled)
        Assert.Equal(36, Stored().HEU.Rows.Count)
        AssertControl(CodigoVHEU1, "HS - AP - 09 - 1", True, 7)
        AssertControl(CodigoVHEU2, "HS - AP - 09 - 2", True, 7)
        AssertControl(CodigoVHEU3, "HS - AP - 09 - 3", False, 7)
        Cerrar(f, f.BtnCancelar)
        Assert.Equal(36, Stored().HEU.Rows.Count)
    End Sub
End Class
