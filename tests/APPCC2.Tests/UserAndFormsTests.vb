' The three forms written from their callers: FrmUsers (L07, L08 and the rules of the user list), FrmHS19 (E17)
' and acerca_software (X01). Each test goes from the login through the windows that open them.
Public Class UserAndFormsTests

    ' Logs out from the main window and logs in again.
    Private Sub Relogin(password As String)
        ' Returning to the login window and typing only a password is enough to sign in, so the
        ' password alone picks the account, which the password-change test relies on.
        Forms.FrmAPPCC.BtnCerrar.PerformClick()
        Forms.FrmLogin.TxPassword.Text = password
        Forms.FrmLogin.BtnAceptar.PerformClick()
    End Sub

    ' Creates a user from the open user list.
    Private Sub NuevoUsuario(responsable As String, password As String, nivel As String)
        ' Expects the user list to be open already; Button1 opens the editor in new mode, and
        ' saving closes it and adds the row.
        Forms.FrmModLogin.Button1.PerformClick()
        Dim u = Forms.FrmUsers
        u.TxResponsable.Text = responsable
        u.TxPassword.Text = password
        u.TxArea.Text = nivel
        u.BtnGuardar.PerformClick()
    End Sub

    ' The users the list shows, and choosing one of them.
    Private Function Usuarios() As String()
        ' Column 1 of the list grid holds the person's name; names come back in grid order, so
        ' after one creation the administrator is first and the new user second.
        Return Forms.FrmModLogin.DgSeguridad.Rows.Cast(Of DataGridViewRow)().Select(Function(r) CStr(r.Cells(1).Value)).ToArray()
    End Function

    Private Sub Elegir(responsable As String)
        Dim grid = Forms.FrmModLogin.DgSeguridad
        ' Single throws when the name is missing or appears twice, so the test fails at once;
        ' setting the current cell chooses the row that Button2 then edits.
        grid.CurrentCell = grid.Rows.Cast(Of DataGridViewRow)().Single(Function(r) r.Cells(1).Value = responsable).Cells(1)
    End Sub

    <Fact>
    Public Sub L07_AUserCreatedInTheUserListLogsInWithItsOwnPermissions()
        Login()
        Forms.FrmAPPCC.BtnLogin.PerformClick()
        Dim lista = Forms.FrmModLogin
        lista.Button1.PerformClick()
        Dim u = Forms.FrmUsers
        ' A new user starts with blank fields, and the list is disabled for as long as the editor
        ' stays open.
        Assert.Equal({"Nuevo Usuario", "", ""}, {u.Text, u.TxResponsable.Text, u.TxPassword.Text})
        Assert.False(lista.Enabled)
        u.TxResponsable.Text = "Ana Quispe"
        u.TxPassword.Text = "ana1"
        u.TxArea.Text = "2"
        ' Only HS and ViHS are granted here; every other permission flag stays off, as the flag
        ' check after login shows.
        u.CkHS.Checked = True
        u.CkViHS.Checked = True
        u.BtnGuardar.PerformClick()
        Assert.True(u.IsDisposed)
        Assert.True(lista.Enabled)
        Assert.Equal({"Administrador", "Ana Quispe"}, Usuarios())
        lista.Button3.PerformClick()
        Assert.True(Forms.FrmAPPCC.Enabled)

        Relogin("ana1")
        ' No message box is raised when logging in with the new password.
        Assert.Empty(Messages)
        Assert.True(Forms.FrmAPPCC.Visible)
        Assert.Equal({"Ana Quispe", "2"}, {ResponsableLogin, NivelLogin})
        ' Flags in the order HS, ViHS, MS, ViMS, Cal, ViCal, Con; with Con off, the query button
        ' is disabled.
        Assert.Equal({True, True, False, False, False, False, False}, {HS, ViHS, MS, ViMS, Cal, ViCal, Con})
        Assert.False(Forms.FrmAPPCC.BtnConsulta.Enabled)
        Forms.FrmAPPCC.BtnIngresar.PerformClick()
        Dim hub = Forms.FrmIngInforme
        ' HS enables Button5 on the entry hub, while BtnMS02 and Button9 stay disabled.
        Assert.Equal({True, False, False}, {hub.Button5.Enabled, hub.BtnMS02.Enabled, hub.Button9.Enabled})
    End Sub

    <Fact>
    Public Sub L08_AChangedPasswordLogsInAndTheOldOneIsRefused()
        Login()
        Forms.FrmAPPCC.BtnLogin.PerformClick()
        NuevoUsuario("Ana Quispe", "ana1", "2")
        Elegir("Ana Quispe")
        Forms.FrmModLogin.Button2.PerformClick()
        Dim u = Forms.FrmUsers
        ' Modify mode loads the chosen user's stored values, password included.
        Assert.Equal({"Modificar Usuario", "Ana Quispe", "ana1", "2"}, {u.Text, u.TxResponsable.Text, u.TxPassword.Text, u.TxArea.Text})
        u.TxPassword.Text = "ana2"
        u.BtnGuardar.PerformClick()
        ' The list still has two rows, so modifying replaced the user instead of adding one.
        Assert.Equal({"Administrador", "Ana Quispe"}, Usuarios())
        Forms.FrmModLogin.Button3.PerformClick()

        Relogin("ana1")
        Assert.Equal({"Password Incorrecto"}, Messages)
        Assert.True(Forms.FrmLogin.Visible)
        Forms.FrmLogin.TxPassword.Text = "ana2"
        Forms.FrmLogin.BtnAceptar.PerformClick()
        ' The single message is the earlier refusal; the correct password raises none.
        Assert.Single(Messages)
        Assert.True(Forms.FrmAPPCC.Visible)
        Assert.Equal("Ana Quispe", ResponsableLogin)
    End Sub

    <Fact>
    Public Sub TheUserListRefusesEmptyOrTakenPasswordsOrAnEmptyLevelAndLevelOneCannotCreateOrEditItsEquals()
        Login()
        Forms.FrmAPPCC.BtnLogin.PerformClick()
        Forms.FrmModLogin.Button1.PerformClick()
        Dim u = Forms.FrmUsers
        u.TxResponsable.Text = "Luis"
        ' The three saves show the order of checks: empty password first, then empty level, then a
        ' password already held by another user.
        u.BtnGuardar.PerformClick()
        u.TxPassword.Text = AdminPassword
        u.BtnGuardar.PerformClick()
        u.TxArea.Text = "1"
        u.BtnGuardar.PerformClick()
        Assert.Equal({"Ingrese una contraseña", "Ingrese el nivel de seguridad", "La contraseña ya pertenece a otro usuario, ingrese otra"}, Messages)
        ' Each refusal keeps the editor open, so the next save reuses the same form.
        Assert.False(u.IsDisposed)
        u.TxPassword.Text = "luis1"
        u.BtnGuardar.PerformClick()
        NuevoUsuario("Rosa", "rosa1", "1")
        Forms.FrmModLogin.Button3.PerformClick()

        ' Signs in as the level-1 user just created.
        Relogin("luis1")
        Forms.FrmAPPCC.BtnLogin.PerformClick()
        Forms.FrmModLogin.Button1.PerformClick()
        Elegir("Rosa")
        Forms.FrmModLogin.Button2.PerformClick()
        ' Skip(3) drops the three validation messages from the first part of the test.
        Assert.Equal({"Usted no cuenta con los privilegios para crear un usuario nuevo",
                      "Usted no cuenta con los privilegios para modificar este usuario"}, Messages.Skip(3))
        Assert.False(Application.OpenForms.OfType(Of APPCC2.FrmUsers)().Any())
        Assert.True(Forms.FrmModLogin.Enabled)
    End Sub

    <Fact>
    Public Sub E17_ATransportCheckWithANewCarrierShowsInTheQueryTab()
        Login()
        Forms.FrmAPPCC.BtnIngresar.PerformClick()
        Dim hub = Forms.FrmIngInforme
        ' TabPage1 is selected before Button5 opens FrmHS19, which disables the hub until it
        ' closes.
        hub.TabControl1.SelectedTab = hub.TabPage1
        hub.Button5.PerformClick()
        Dim f = Forms.FrmHS19
        Assert.False(hub.Enabled)
        Assert.Equal({"Administrador", Format(Date.Today, "dd/MM/yyyy")}, {f.LbResponsable.Text, f.LbFecha.Text})
        ' BtnNuevo alternates between starting a record and saving it; saving with no carrier
        ' chosen is refused.
        f.BtnNuevo.PerformClick()
        f.BtnNuevo.PerformClick()
        Assert.Equal({"Seleccione un Transportista"}, Messages)

        ' Button1 opens the carrier list and disables FrmHS19; the name typed there returns in
        ' ComboBox1.
        f.Button1.PerformClick()
        Assert.Equal("Transportistas", Forms.FrmDatos.Text)
        Assert.False(f.Enabled)
        TypeInList("Transportes Lima")
        Assert.True(f.Enabled)
        Assert.Equal("Transportes Lima", f.ComboBox1.Text)
        f.CheckBox1.Checked = True
        f.CheckBox2.Checked = True
        f.TextBox1.Text = "ABC-123"
        f.TextBox2.Text = "Cloro"
        f.BtnNuevo.PerformClick()
        ' Saves the first record and starts the second; the carrier stays chosen, but CheckBox2
        ' has to be checked again and CheckBox1 is left off.
        f.BtnNuevo.PerformClick()
        f.CheckBox2.Checked = True
        f.TextBox1.Text = "XYZ-789"
        f.TextBox2.Text = "Cloro"
        f.TextBox3.Text = "Se lavó el piso del camión"
        f.BtnNuevo.PerformClick()
        ' Both saves succeed without any message, so only the earlier carrier refusal remains.
        Assert.Single(Messages)
        Assert.Equal("&Nuevo Registro", f.BtnNuevo.Text)
        f.BtnCancelar.PerformClick()
        Assert.True(f.IsDisposed)
        Assert.True(hub.Enabled)
        hub.BtnCerrar.PerformClick()

        Forms.FrmAPPCC.BtnConsulta.PerformClick()
        Dim c = Forms.FrmConsulta
        c.TabControl1.SelectedTab = c.TabPage4
        ' Column 5 holds the plate, with rows in the order they were saved.
        Assert.Equal({"ABC-123", "XYZ-789"}, c.DgHS19.Rows.Cast(Of DataGridViewRow)().Select(Function(r) r.Cells(5).Value))
        ClickRow(c.DgHS19, 1)
        Assert.Equal({Format(Date.Today, "dd/MM/yyyy"), "Transportes Lima", "XYZ-789", "Cloro", "Se lavó el piso del camión"},
                     {c.TxHS1901.Text, c.TxHS1902.Text, c.TxHS1903.Text, c.TxHS1904.Text, c.TxHS1905.Text})
        Assert.Equal({False, True}, {c.CkHS1901.Checked, c.CkHs1902.Checked})
        ' Column 8 holds the name of the person who was logged in.
        Assert.Equal("Administrador", c.DgHS19.Rows(1).Cells(8).Value)
    End Sub

    <Fact>
    Public Sub X01_TheAboutBoxOpensFromBothHelpItemsAndClosesWithItsOKButton()
        Login()
        Forms.FrmAPPCC.AcercaDeHACCPLanlaLinToolStripMenuItem.PerformClick()
        ' Opening the About box is recorded by form name in Dialogs.
        Assert.Equal({"acerca_software"}, Dialogs)
        Dim a = Forms.acerca_software
        Assert.Equal(DialogResult.OK, a.DialogResult)
        Assert.Equal({"Acerca de Software PHS", "Software PHS", "OBLATIX Grupo"}, {a.Text, a.LabelProductName.Text, a.LabelCompanyName.Text})
        Forms.FrmAPPCC.AyudaToolStripMenuItem1.PerformClick()
        ' The second help item opens the same About box, so there are two entries, and the main
        ' window ends up enabled again.
        Assert.Equal({"acerca_software", "acerca_software"}, Dialogs)
        Assert.True(Forms.FrmAPPCC.Enabled)
        Assert.Empty(Messages)
    End Sub
End Class
