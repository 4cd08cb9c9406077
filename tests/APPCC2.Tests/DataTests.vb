' The jobs that rest on the data layer, gone through from the login as a user goes: the pest-control sheet
' and its review, the chlorine reading, and the lists kept in Datos.
Public Class DataTests

    ' The rows of one report type in the main list (Consulta, as FrmAPPCC last filled it).
    Private Function ListRows(informe As String) As DataRow()
        ' Select filters the DataTable in memory, so it sees only what FrmAPPCC last loaded into
        ' Consulta, not the database itself.
        Return Forms.FrmAPPCC.AppccDataSet.Consulta.Select("Informes_Codigo = '" & informe & "'")
    End Function

    ' Hub, "Control de plagas", Nuevo Registro, and a pest ticked in the first zone.
    Private Sub StartPestSheet()
        ' Ingresar opens the hub, BtnHS01 the pest sheet and Nuevo a blank record; cell 3 of the
        ' first zone's row is the pest tick that makes an observation required.
        Forms.FrmAPPCC.BtnIngresar.PerformClick()
        Forms.FrmIngInforme.BtnHS01.PerformClick()
        Forms.FrmControlPlagas.BtnNuevo.PerformClick()
        Forms.FrmControlPlagas.DgControlPlagas.Rows(0).Cells(3).Value = True
    End Sub

    <Fact>
    Public Sub E01_APestNeedsAnObservationAndTheSheetJoinsTheList()
        Login()
        StartPestSheet()
        Dim f = Forms.FrmControlPlagas
        ' The button already reads Guardar after StartPestSheet, so this click tries to save; with
        ' a pest ticked and cell 4 empty it is refused and nothing reaches the list.
        f.BtnNuevo.PerformClick()
        Assert.Equal({"Una o más areas tienen plaga, por favor ingrese la respectiva observación"}, Messages)
        Assert.Equal("&Guardar", f.BtnNuevo.Text)
        Assert.Empty(ListRows("HS - AP - 01"))
        f.DgControlPlagas.Rows(0).Cells(4).Value = "Cucarachas junto al horno"
        f.BtnNuevo.PerformClick()
        Assert.Equal("&Modificar Registro", f.BtnNuevo.Text)
        Dim row = Assert.Single(ListRows("HS - AP - 01"))
        ' A sheet with a pest is saved as not satisfactory and not yet signed, and its next check
        ' falls due 30 days after today.
        Assert.Equal(CodigoControlPlagas, row("Control_Codigo"))
        Assert.False(row("Satisfactorio"))
        Assert.False(row("Visado"))
        Assert.Equal("Administrador", row("Responsable"))
        Assert.Equal(Date.Today.AddDays(30), row("TareaPendiente"))
    End Sub

    <Fact>
    Public Sub V01_ThePestSheetIsSignedWithItsCorrectiveMeasure()
        Login()
        StartPestSheet()
        Forms.FrmControlPlagas.DgControlPlagas.Rows(0).Cells(4).Value = "Cucarachas junto al horno"
        Forms.FrmControlPlagas.BtnNuevo.PerformClick()
        ' Cancelar leaves the sheet and Cerrar the hub, so the main list is back; its column 8
        ' holds the record's code, and a cell of that row must be current before Ver.
        Forms.FrmControlPlagas.BtnCancelar.PerformClick()
        Forms.FrmIngInforme.BtnCerrar.PerformClick()
        Dim list = Forms.FrmAPPCC.DgConsulta
        list.CurrentCell = list.Rows.Cast(Of DataGridViewRow)().Single(Function(r) r.Cells(8).Value = CodigoControlPlagas).Cells(1)
        Forms.FrmAPPCC.BtnVer.PerformClick()
        Dim f = Forms.FrmViControlPlagas
        Assert.Equal(Drawing.Color.Yellow, f.DgControlPlagas.Rows(0).DefaultCellStyle.BackColor)
        f.BtnVisar.PerformClick()
        ' The first Visar opens the signing and the second tries to save it; a record that is not
        ' satisfactory needs a corrective measure first.
        f.BtnVisar.PerformClick()
        Assert.Equal({"El Registro no es satisfactorio, por favor escriba la respectiva observación"}, Messages)
        f.TxMeCo.Text = "Fumigar la zona de producción"
        f.BtnVisar.PerformClick()
        Assert.Equal("&Modificar Visado", f.BtnVisar.Text)
        Dim row = Assert.Single(ListRows("HS - AP - 01"))
        Assert.True(row("Visado"))
        Assert.Equal("Fumigar la zona de producción", row("MedidaCorrectiva"))
        f.BtnCancelar.PerformClick()
        Assert.True(Forms.FrmAPPCC.Enabled)
    End Sub

    <Fact>
    Public Sub E02_AChlorineReadingNeedsASamplingPointAddedThroughBuscar()
        Login()
        ' Button2 of the hub opens the chlorine form; a reading saved without a sampling point is
        ' refused after both messages.
        Forms.FrmAPPCC.BtnIngresar.PerformClick()
        Forms.FrmIngInforme.Button2.PerformClick()
        Dim f = Forms.FrmHS02
        f.BtnNuevo.PerformClick()
        f.MaskedTextBox1.Text = "04"
        f.BtnNuevo.PerformClick()
        Assert.Equal({"El registro se guardara como satisfactorio", "Seleccione un punto de muestra"}, Messages)
        Assert.Empty(ListRows("HS - AP - 02"))
        ' Button1 is Buscar: TypeInList adds the point to the list, and closing it enables the
        ' chlorine form again with the point in Textbox1.
        f.Button1.PerformClick()
        TypeInList("Grifo de la planta")
        Assert.True(f.Enabled)
        Assert.Equal("Grifo de la planta", f.Textbox1.Text)
        f.BtnNuevo.PerformClick()
        Assert.Equal("&Modificar Registro", f.BtnNuevo.Text)
        Dim reading = Assert.Single(f.APPCCDataSet.HS02.Rows.Cast(Of DataRow)())
        Assert.Equal("Grifo de la planta", reading("PtoTM"))
        ' The masked digits 04 are stored as the reading 0.4, and the list code is today's date as
        ' text followed by HS02.
        Assert.Equal(0.4, reading("Lectura"))
        Dim row = Assert.Single(ListRows("HS - AP - 02"))
        Assert.True(row("Satisfactorio"))
        Assert.Equal(Date.Today.Date & "HS02", row("Control_Codigo"))
        ' The button reads Modificar Registro, so this edits the saved reading; the table keeps
        ' one row, now 0.5.
        f.BtnNuevo.PerformClick()
        f.MaskedTextBox1.Text = "05"
        f.BtnNuevo.PerformClick()
        Assert.Equal(0.5, Assert.Single(f.APPCCDataSet.HS02.Rows.Cast(Of DataRow)())("Lectura"))
    End Sub

    <Fact>
    Public Sub D02_AProductIsAddedRenamedAndBlankedOutOfTheDispatchList()
        Login()
        Forms.FrmAPPCC.BtnIngresar.PerformClick()
        Forms.FrmIngInforme.TabControl1.SelectedTab = Forms.FrmIngInforme.TabPage1
        Forms.FrmIngInforme.Button4.PerformClick()
        Dim f = Forms.FrmHS20
        f.BtnNuevo.PerformClick()
        f.Button1.PerformClick()
        TypeInList("Pan de molde")
        f.Button1.PerformClick()
        ' The second argument 0 types over the first row, renaming the product in place.
        TypeInList("Pan integral", 0)
        Assert.Equal({"Pan integral"}, f.ComboBox1.Items.Cast(Of String)())
        f.Button1.PerformClick()
        ' A single space over the name leaves one empty item in the combo rather than removing it.
        TypeInList(" ", 0)
        Assert.Equal({""}, f.ComboBox1.Items.Cast(Of String)())
    End Sub
End Class
