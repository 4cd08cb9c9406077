' Entry jobs of the hub (FrmIngInforme): the cleaning of an area per shift (E10-E15, HS10-HS15 share one
' path), the plant self-inspection (E16), the product dispatch (E18) and the customer complaints (E19).
Public Class ShiftEntryTests

    ' Logs in and opens the hub.
    Private Function OpenHub() As APPCC2.FrmIngInforme
        ' Login starts from a fresh database, so only the records entered in the test are stored.
        Login()
        Forms.FrmAPPCC.BtnIngresar.PerformClick()
        Return Forms.FrmIngInforme
    End Function

    ' What the database holds now.
    Private Function Stored() As APPCC2.APPCCDataSet1
        ' Fills a new dataset through the table adapters, so the asserts read what the forms wrote
        ' to the database rather than the forms' own datasets. Only these five tables are loaded.
        Dim db As New APPCC2.APPCCDataSet1
        Call New APPCC2.APPCCDataSet1TableAdapters.ControlTableAdapter().Fill(db.Control)
        Call New APPCC2.APPCCDataSet1TableAdapters.HS10TableAdapter().Fill(db.HS10)
        Call New APPCC2.APPCCDataSet1TableAdapters.HS16TableAdapter().Fill(db.HS16)
        Call New APPCC2.APPCCDataSet1TableAdapters.HS20TableAdapter().Fill(db.HS20)
        Call New APPCC2.APPCCDataSet1TableAdapters.HS21TableAdapter().Fill(db.HS21)
        Return db
    End Function

    ' The stored Control row of a code, after checking that the main list shows it.
    Private Function ControlOf(code As String) As DataRow
        ' Single fails unless exactly one Control row has the code.
        Assert.Contains(Forms.FrmAPPCC.DgConsulta.Rows.Cast(Of DataGridViewRow)(), Function(r) r.Cells(8).Value = code)
        Return Stored().Control.Select("Codigo = '" & code & "'").Single()
    End Function

    ' A cell the user changes: it has to be editable.
    Private Sub Edit(grid As DataGridView, row As Integer, column As Integer, value As Object)
        ' Unlike TypeIn in ReviewTests, the value goes straight into the cell without moving the
        ' current cell.
        Assert.False(grid.Rows(row).Cells(column).ReadOnly)
        grid.Rows(row).Cells(column).Value = value
    End Sub

    <Fact>
    Public Sub E10_E15_AShiftCleaningNeedsDisinfectantAndObservationsAndJoinsTheList()
        Dim hub = OpenHub()
        ' A left press on "Pesado y Mezclado" opens its menu; Panadería > Turno Mañana is the first shift.
        GetType(Control).GetMethod("OnMouseDown", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(hub.Button6, {New MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0)})
        Assert.True(hub.CMHS10.Visible)
        hub.ToolStripMenuItem66.PerformClick()
        ' The hub stays disabled while the entry form is open.
        Assert.False(hub.Enabled)
        Dim code = Date.Today.Date & "HS10-1"
        Dim f = Forms.FrmHS10
        Assert.Equal("Mañana Panadería", f.Label2.Text)
        ' A new record fills the grid with the shift's four items; cancelling empties it and
        ' resets the button.
        f.BtnNuevo.PerformClick()
        Dim grid = f.DgControlPlagas
        Assert.Equal({"Balanzas", "Mezcladora", "Latas", "Paredes/ Techos/ Ventanas"}, grid.Rows.Cast(Of DataGridViewRow)().Select(Function(r) r.Cells(2).Value))
        f.BtnCancelar.PerformClick()
        Assert.Equal({"&Nuevo Registro", 0}, {f.BtnNuevo.Text, grid.Rows.Count})

        ' Both refused saves give the same message: the first lacks disinfectant, the second has
        ' row 2 unsatisfactory without an observation.
        f.BtnNuevo.PerformClick()
        For Each r As DataGridViewRow In grid.Rows
            r.Cells(4).Value = True
        Next
        f.BtnNuevo.PerformClick()
        For Each r As DataGridViewRow In grid.Rows
            r.Cells(3).Value = "Lejía"
        Next
        grid.Rows(2).Cells(4).Value = False
        f.BtnNuevo.PerformClick()
        Assert.Equal({"Una o más areas falta observación o desinfectante usado", "Una o más areas falta observación o desinfectante usado"}, Messages)
        grid.Rows(2).Cells(5).Value = "Latas con grasa"
        ' This save adds no message and turns the button into a modify button.
        f.BtnNuevo.PerformClick()
        Assert.Equal(2, Messages.Count)
        Assert.Equal("&Modificar Registro", f.BtnNuevo.Text)
        ' Satisfactory rows are stored with an empty observation; the column name is spelt as in
        ' the schema.
        Assert.Equal({"Balanzas Lejía True ", "Mezcladora Lejía True ", "Latas Lejía False Latas con grasa", "Paredes/ Techos/ Ventanas Lejía True "},
                     Stored().HS10.Select("Codigo = '" & code & "'").Select(Function(r) r("Detalle") & " " & r("Desinfectante") & " " & r("Satisfactorio") & " " & r("Observacíon")))
        Dim row = ControlOf(code)
        ' The Control row takes the report name, whether all items passed, a pending task for
        ' tomorrow and the logged-in user.
        Assert.Equal({"HS - AP - 10 - MPan", False, Date.Today.AddDays(1), "Administrador"}, {row("Informe"), row("Satisfactorio"), row("TareaPendiente"), row("Responsable")})

        ' Modifying replaces the four rows rather than adding to them, and Control follows the new
        ' result.
        f.BtnNuevo.PerformClick()
        grid.Rows(2).Cells(4).Value = True
        f.BtnNuevo.PerformClick()
        Assert.Equal(4, Stored().HS10.Select("Codigo = '" & code & "'").Length)
        Assert.True(ControlOf(code)("Satisfactorio"))
        ' Cancel on a saved record disposes the form and enables the hub again.
        f.BtnCancelar.PerformClick()
        Assert.True(f.IsDisposed)
        Assert.True(hub.Enabled)
    End Sub

    <Fact>
    Public Sub E16_TheSelfInspectionGoesThroughNineTabsAndSavesNineControls()
        Dim hub = OpenHub()
        ' ComboBox1 jumps to a tab by index; BtnS and BtnA step forward and back.
        hub.Button7.PerformClick()
        Dim f = Forms.FrmHS16
        Assert.False(hub.Enabled)
        f.ComboBox1.SelectedIndex = 4
        Assert.Equal(4, f.TabControl1.SelectedIndex)
        f.BtnS.PerformClick()
        Assert.Equal(5, f.TabControl1.SelectedIndex)
        f.BtnA.PerformClick()
        Assert.Equal(4, f.TabControl1.SelectedIndex)

        ' A new inspection loads all 67 items, 6 of them on the first tab, and returns to tab 0.
        f.BtnNuevo.PerformClick()
        Assert.Equal({67, 6, 0}, {f.APPCCDataSet.HS16.Rows.Count, f.DataGridView1.Rows.Count, f.TabControl1.SelectedIndex})
        For page = 1 To 8
            f.BtnS.PerformClick()
            f.Button1.PerformClick()
        Next
        f.ComboBox1.SelectedIndex = 2
        Edit(f.DataGridView3, 1, 2, False)
        ' The save is refused while yellow rows remain: here all six of the first tab and the
        ' failed row on tab index 2.
        f.BtnNuevo.PerformClick()
        Assert.Equal({"Necesitan observación todas aquellas filas amarillas"}, Messages)
        Assert.Equal({0, 1, 2, 3, 4, 5}, YellowRows(f.DataGridView1))
        Assert.Equal({1}, YellowRows(f.DataGridView3))
        f.Button1.PerformClick()
        Edit(f.DataGridView3, 1, 3, "Pintar el techo")
        f.BtnNuevo.PerformClick()
        Assert.Single(Messages)
        Assert.Equal("&Modificar Registro", f.BtnNuevo.Text)
        ' After the save, 66 of the 67 items are satisfactory.
        Assert.Equal(66, Stored().HS16.Select("Satisfactorio = True").Length)
        ' There is one Control row per tab, codes -1 to -9, each pending for 30 days. For n = 3
        ' Satisfactorio is False and the count reads 1; for the others it is True and 0.
        For n = 1 To 9
            Dim row = ControlOf(Date.Today.Date & "HS16-" & n)
            Assert.Equal({"HS - AP - 16 - " & n, n <> 3, Date.Today.AddDays(30), "Existen " & If(n = 3, 1, 0) & " registros insatisfactorios sin visar"},
                         {row("Informe"), row("Satisfactorio"), row("TareaPendiente"), row("MedidaCorrectiva")})
        Next
        f.BtnCancelar.PerformClick()
        Assert.True(f.IsDisposed)
        Assert.True(hub.Enabled)
    End Sub

    <Fact>
    Public Sub E18_ADispatchNeedsProductCarrierAndQuantityAndIsSaved()
        Dim hub = OpenHub()
        hub.TabControl1.SelectedTab = hub.TabPage1
        hub.Button4.PerformClick()
        Dim f = Forms.FrmHS20
        ' Each refused save names the first missing field, in the order product, carrier,
        ' quantity. An empty quantity and -25 both fail the greater-than-zero check, and nothing
        ' reaches HS20.
        f.BtnNuevo.PerformClick()
        f.BtnNuevo.PerformClick()
        f.Button1.PerformClick()
        TypeInList("Pan de molde")
        f.BtnNuevo.PerformClick()
        f.Button2.PerformClick()
        TypeInList("Transportes Sur")
        f.BtnNuevo.PerformClick()
        f.TextBox1.Text = "-25"
        f.BtnNuevo.PerformClick()
        Assert.Equal({"Seleccione un Producto", "Seleccione un Transportista", "La cantidad debe ser mayor a cero", "La cantidad debe ser mayor a cero"}, Messages)
        Assert.Empty(Stored().HS20.Rows)
        f.TextBox1.Text = "25"
        f.TextBox2.Text = "ABC-123"
        f.TextBox4.Text = "Arequipa"
        ' A saved dispatch returns the button to a new record, and the row keeps today's date and
        ' the logged-in user.
        f.BtnNuevo.PerformClick()
        Assert.Equal(4, Messages.Count)
        Assert.Equal("&Nuevo Registro", f.BtnNuevo.Text)
        Dim row = Stored().HS20.Rows.Cast(Of DataRow)().Single()
        Assert.Equal({Date.Today, 25, "Pan de molde", "Transportes Sur", "ABC-123", "Arequipa", "Administrador"},
                     {row("Fecha"), row("Cantidad"), row("Producto"), row("NombreT"), row("NPlaca"), row("LugarD"), row("Responsable")})
        f.BtnCancelar.PerformClick()
        Assert.True(hub.Enabled)
    End Sub

    <Fact>
    Public Sub E19_AComplaintNeedsItsTextAndKeepsOneControlRow()
        Dim hub = OpenHub()
        hub.TabControl1.SelectedTab = hub.TabPage2
        ' Button1 first starts a complaint with today's date, then saves it; an empty complaint
        ' text is refused.
        hub.Button1.PerformClick()
        Dim f = Forms.FrmHS21
        f.Button1.PerformClick()
        Assert.Equal(CStr(Date.Today.Date), f.MEFECHA.Text)
        f.Button1.PerformClick()
        Assert.Equal({"Falta llenar la respectiva queja"}, Messages)
        f.TxOB.Text = "Pan duro"
        f.Button1.PerformClick()
        f.Button1.PerformClick()
        f.TxCliente.Text = "Bodega Sol"
        f.TxOB.Text = "Bolsa rota"
        f.Button1.PerformClick()
        Assert.Single(Messages)
        ' A complaint without a client is stored as Anonimo. Both complaints share code HS21 and
        ' an empty measure, and are read in Id order.
        Assert.Equal({"HS21 Anonimo Pan duro", "HS21 Bodega Sol Bolsa rota"}, Stored().HS21.Select("MC = ''", "Id").Select(Function(r) r("Codigo") & " " & r("Cliente") & " " & r("Observación")))
        Dim row = ControlOf("HS21")
        ' The two complaints share one Control row that counts them as unsigned, pending for 15
        ' days.
        Assert.Equal({"HS - AP - 21", False, Date.Today.AddDays(15), "Hay 2 sin visar"}, {row("Informe"), row("Satisfactorio"), row("TareaPendiente"), row("MedidaCorrectiva")})
        f.BtnCancelar.PerformClick()
        Assert.True(hub.Enabled)
    End Sub
End Class
