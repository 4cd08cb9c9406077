Imports System.Reflection

''' <summary>
''' Drives the maintenance and calibration forms from the hub the way a user would, then checks the
''' rows they save. Choose opens a hub button's menu with a simulated left press and clicks an item
''' by its captions. SavedControl fetches the one Consulta row of FrmAPPCC that has a given control
''' code. NewCalibration reaches FrmCalib, starts a record and fills in its instrument and company,
''' and Calibrate fills in the rest and presses BtnNuevo, which both starts and saves a record.
''' While a child form is open its caller is disabled, and the tests check this before and after
''' each child closes.
''' </summary>
Public Class MaintenanceTests

    ' Presses the hub button with the left mouse button, as a user does, and picks the item (and
    ' sub-item) of the menu that it opens.
    Private Sub Choose(button As Button, ParamArray path As String())
        ' OnMouseDown is protected, so reflection calls it on the button with a one-click left
        ' press at (5, 5). This lets the button's mouse handlers run as they would for a real
        ' press.
        GetType(Control).GetMethod("OnMouseDown", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(button, {New MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0)})
        Assert.True(button.ContextMenuStrip.Visible)
        Dim items = button.ContextMenuStrip.Items
        Dim item As ToolStripMenuItem = Nothing
        ' Each caption goes one menu level down, and Single fails when a caption is missing or
        ' repeated. For example, {"Horno Chico", "Chimenea"} finds "Horno Chico" among the top
        ' items and then "Chimenea" among its drop-down items.
        For Each caption In path
            item = items.OfType(Of ToolStripMenuItem)().Single(Function(i) i.Text = caption)
            items = item.DropDownItems
        Next
        ' Only the last item of the path is clicked.
        item.PerformClick()
        ' Closing the menu here makes the next call's Visible check prove that its own press
        ' opened the menu again.
        button.ContextMenuStrip.Close()
    End Sub

    Private Function SavedControl(codigo As String) As DataRow
        ' Single fails unless exactly one row carries the code, so a record saved twice fails
        ' here.
        Return Forms.FrmAPPCC.AppccDataSet.Consulta.Select("Control_Codigo = '" & codigo & "'").Single()
    End Function

    <Fact>
    Public Sub AMaintenanceTaskOfEachKindOfMachineIsRecordedFromTheHubMenu()
        Login()
        Forms.FrmAPPCC.BtnIngresar.PerformClick()
        Dim hub = Forms.FrmIngInforme
        hub.TabControl1.SelectedTab = hub.Tab2
        ' Each Machine and Task text must match the labels of FrmMS exactly, double spaces
        ' included. The two BtnRMHE cases reach different sub-menus of the same button.
        Dim cases = {
            New With {.Button = hub.BtnMS03, .Path = {"Base de plataforma"}, .Code = "MS03-1", .Informe = "MS - AP - 03 - 1",
                      .Machine = "de la balanza de 50 Kg", .Task = "Base de plataforma"},
            New With {.Button = hub.BtnMS14, .Path = {"Afiladora 2", "Limpieza Integral"}, .Code = "MS14-02-4", .Informe = "MS - AP - 14 - 2 - 4",
                      .Machine = "afinadora o laminadora 2", .Task = "Limpieza Integral"},
            New With {.Button = hub.BtnRMHE, .Path = {"Horno Grande", "Limpieza"}, .Code = "MS01-01-1", .Informe = "MS - AP - 01 - G - 1",
                      .Machine = "del horno  eléctrico Grande", .Task = "Limpieza"},
            New With {.Button = hub.BtnRMHE, .Path = {"Horno Chico", "Chimenea"}, .Code = "MS01-02-3", .Informe = "MS - AP - 01 - C - 3",
                      .Machine = "del horno  eléctrico Chico", .Task = "Revisión de los ductos de la chimenea"}}
        For Each c In cases
            Choose(c.Button, c.Path)
            Dim f = Forms.FrmMS
            Assert.False(hub.Enabled)
            Assert.Equal(c.Machine, f.Label22.Text)
            Assert.Equal(c.Task, f.Label4.Text)
            ' The first press of BtnNuevo starts a record and the second saves it, after which the
            ' button offers "&Modificar Registro".
            f.BtnNuevo.PerformClick()
            f.TextBox1.Text = "08:30"
            f.CheckBox1.Checked = True
            f.BtnNuevo.PerformClick()
            Assert.Equal("&Modificar Registro", f.BtnNuevo.Text)
            ' The control code is today's date in its string form followed by the case's code.
            Dim row = SavedControl(Date.Today.Date & c.Code)
            Assert.Equal(c.Informe, row("Informes_Codigo"))
            Assert.True(row("Satisfactorio"))
            ' A satisfactory check here leaves its next task pending 30 days from today.
            Assert.Equal(Date.Today.AddDays(30), row("TareaPendiente"))
            f.BtnCancelar.PerformClick()
            Assert.True(hub.Enabled)
        Next
        Assert.Empty(Messages)

        ' Choosing a task that was already recorded today opens that record ready to modify, with
        ' its hour and check as saved.
        Choose(hub.BtnMS14, "Afiladora 2", "Limpieza Integral")
        Assert.Equal("&Modificar Registro", Forms.FrmMS.BtnNuevo.Text)
        Assert.Equal("08:30", Forms.FrmMS.TextBox1.Text)
        Assert.True(Forms.FrmMS.CheckBox1.Checked)
    End Sub

    <Fact>
    Public Sub AnUnsatisfactoryMaintenanceCheckIsRefusedWithoutAnObservation()
        Login()
        Forms.FrmAPPCC.BtnIngresar.PerformClick()
        Forms.FrmIngInforme.TabControl1.SelectedTab = Forms.FrmIngInforme.Tab2
        Choose(Forms.FrmIngInforme.BtnMS04, "Nivel Aceite")
        Dim f = Forms.FrmMS
        ' With CheckBox1 left unchecked the check is unsatisfactory, and an observation of only
        ' spaces counts as none, so the save is refused.
        f.BtnNuevo.PerformClick()
        f.TextBox1.Text = "10:00"
        f.TextBox2.Text = "   "
        f.BtnNuevo.PerformClick()
        Assert.Equal({"El registro es insatisfactorio, por favor llenar observación"}, Messages)
        Assert.Equal("&Guardar", f.BtnNuevo.Text)
        ' The refused save leaves the form in its saving state and writes no control row for
        ' today's "MS04-2".
        Assert.Empty(Forms.FrmAPPCC.AppccDataSet.Consulta.Select("Control_Codigo = '" & Date.Today.Date & "MS04-2'"))
        f.TextBox2.Text = "Falta aceite"
        f.BtnNuevo.PerformClick()
        ' The accepted save adds no message to the one refusal.
        Assert.Single(Messages)
        Dim row = SavedControl(Date.Today.Date & "MS04-2")
        Assert.False(row("Satisfactorio"))
        Assert.Equal(1, f.APPCCDataSet.MS.Rows.Count)
        Dim ms = f.APPCCDataSet.MS(0)
        Assert.Equal({"10:00", "Falta aceite"}, {ms("Hora"), ms("Observación")})
    End Sub

    ' Opens the calibration form from the hub, starts a new record and adds an instrument and a
    ' company through its two "Buscar" lists.
    Private Function NewCalibration() As FrmCalib
        Login()
        Forms.FrmAPPCC.BtnIngresar.PerformClick()
        Forms.FrmIngInforme.TabControl1.SelectedTab = Forms.FrmIngInforme.TabPage3
        Forms.FrmIngInforme.Button9.PerformClick()
        Dim f = Forms.FrmCalib
        ' A record is started before the two lists are used. Button1 opens the instrument list and
        ' Button2 opens the company list, and each TypeInList call adds the name it types.
        f.BtnNuevo.PerformClick()
        f.Button1.PerformClick()
        TypeInList("Termómetro digital de horno")
        f.Button2.PerformClick()
        TypeInList("Metrología SAC")
        Return f
    End Function

    Private Sub Calibrate(f As FrmCalib, hora As String, metodo As String, observaciones As String)
        f.TextBox1.Text = hora
        f.TextBox3.Text = metodo
        f.TextBox4.Text = observaciones
        f.BtnNuevo.PerformClick()
    End Sub

    <Fact>
    Public Sub TheFirstCalibrationOfANewInstrumentAsksItsFrequencyAndIsSaved()
        Dim f = NewCalibration()
        Assert.Equal("Termómetro digital de horno", f.ComboBox1.Text)
        Assert.Equal("Metrología SAC", f.ComboBox2.Text)
        Calibrate(f, "09:00", "Comparación con patrón", "Conforme")
        ' Saving the first calibration of an instrument opens FrmDias. FrmDias names the
        ' instrument and keeps FrmCalib disabled until a day count is accepted.
        Assert.False(f.Enabled)
        Assert.Equal("Termómetro digital de horno", Forms.FrmDias.TextBox1.Text)
        Forms.FrmDias.TextBox2.Text = "90"
        Forms.FrmDias.Button1.PerformClick()
        Assert.True(f.Enabled)
        f.BtnNuevo.PerformClick()
        Assert.Empty(Messages)
        Assert.Equal(1, f.APPCCDataSet.Calib.Rows.Count)
        Dim calib = f.APPCCDataSet.Calib(0)
        Assert.Equal({"Termómetro digital de horno", "Metrología SAC", "09:00", "Comparación con patrón", "Conforme"},
                     {calib("Equipo"), calib("Empresa"), calib("Hora"), calib("Metodo"), calib("Observaciones")})
        Dim row = SavedControl(calib("Codigo"))
        ' The report title is the instrument name in capitals after a fixed prefix. The pending
        ' task falls the 90 days given in FrmDias after today.
        Assert.Equal("CALIBRACIÓN DE EQUIPOS Y/O INSTRUMENTOS: TERMÓMETRO DIGITAL DE HORNO", row("Informe"))
        Assert.Equal(Date.Today.AddDays(90), row("TareaPendiente"))
        Assert.True(row("Visado"))
        f.BtnCancelar.PerformClick()
        Assert.True(Forms.FrmIngInforme.Enabled)
    End Sub

    <Fact>
    Public Sub ACalibrationNeedsEveryFieldADayCountAndAConfirmationToReplaceTodaysOne()
        Dim f = NewCalibration()
        ' An empty hour is refused before FrmDias opens, so FrmCalib stays enabled.
        Calibrate(f, "", "Comparación con patrón", "Conforme")
        Assert.Equal({"Se debe llenar todos los cuadros"}, Messages)
        Assert.True(f.Enabled)
        Calibrate(f, "09:00", "Comparación con patrón", "Conforme")
        ' An empty day count is refused with its own message, while FrmDias stays open and
        ' FrmCalib stays disabled.
        Forms.FrmDias.Button1.PerformClick()
        Assert.Equal("La cantidad de días debe ser mayor a cero", Messages.Last())
        Assert.False(f.Enabled)
        Forms.FrmDias.TextBox2.Text = "30"
        Forms.FrmDias.Button1.PerformClick()
        f.BtnNuevo.PerformClick()
        Assert.Equal(2, Messages.Count)

        ' Answers holds the reply to the next question box. Answering No to the question about
        ' today's existing record keeps the morning's values.
        Answers.Enqueue(DialogResult.No)
        f.BtnNuevo.PerformClick()
        Calibrate(f, "15:00", "Pesas patrón", "Desviación corregida")
        Assert.StartsWith("Existe ya un registro, registrado hoy", Messages.Last())
        Assert.Equal("Conforme", f.APPCCDataSet.Calib(0)("Observaciones"))
        ' Answering Yes replaces today's record in place: there is still one Calib row, now
        ' holding the afternoon values. No new day count is given, so its pending task stays 30
        ' days out.
        Answers.Enqueue(DialogResult.Yes)
        f.BtnNuevo.PerformClick()
        Calibrate(f, "15:00", "Pesas patrón", "Desviación corregida")
        Assert.Equal(4, Messages.Count)
        Assert.Equal(1, f.APPCCDataSet.Calib.Rows.Count)
        Assert.Equal({"15:00", "Pesas patrón", "Desviación corregida"},
                     {f.APPCCDataSet.Calib(0)("Hora"), f.APPCCDataSet.Calib(0)("Metodo"), f.APPCCDataSet.Calib(0)("Observaciones")})
        Assert.Equal(Date.Today.AddDays(30), SavedControl(f.APPCCDataSet.Calib(0)("Codigo"))("TareaPendiente"))
    End Sub
End Class
