' Slips mended in the first commit's code, each through the windows a user goes.
Public Class SlipTests

    ' Hub without its Load handler: permissions came back on the second visit.
    <Fact>
    Public Sub AUserWithoutPermissionsFindsTheHubLockedOnEveryVisit()
        Login()
        Forms.FrmAPPCC.BtnLogin.PerformClick()
        Forms.FrmModLogin.Button1.PerformClick()
        Forms.FrmUsers.TxResponsable.Text = "Operario"
        Forms.FrmUsers.TxPassword.Text = "operario"
        Forms.FrmUsers.TxArea.Text = "1"
        Forms.FrmUsers.BtnGuardar.PerformClick()
        Forms.FrmModLogin.Button3.PerformClick()
        Forms.FrmAPPCC.BtnCerrar.PerformClick()
        Forms.FrmLogin.TxPassword.Text = "operario"
        Forms.FrmLogin.BtnAceptar.PerformClick()
        Assert.Equal("Operario", ResponsableLogin)
        For visita = 1 To 2
            Forms.FrmAPPCC.BtnIngresar.PerformClick()
            Dim hub = Forms.FrmIngInforme
            Assert.False(hub.Button2.Enabled OrElse hub.BtnMS02.Enabled OrElse hub.Button9.Enabled)
            hub.BtnCerrar.PerformClick()
        Next
        Assert.Empty(Messages)
        ' The administrator logs in at the ten-minute prompt while the hub is open: the complaints button comes back.
        Forms.FrmAPPCC.BtnIngresar.PerformClick()
        Forms.FrmLogin.Show()
        Forms.FrmLogin.TxPassword.Text = AdminPassword
        Forms.FrmLogin.BtnAceptar.PerformClick()
        Assert.True(Forms.FrmIngInforme.Button1.Enabled)
    End Sub

    ' FrmHS02: reopening today's record showed the list's first point instead of the saved one.
    <Fact>
    Public Sub ReopeningTodaysChlorineRecordShowsItsSavedPoint()
        Login()
        Forms.FrmAPPCC.BtnIngresar.PerformClick()
        Forms.FrmIngInforme.Button2.PerformClick()
        Forms.FrmHS02.BtnNuevo.PerformClick()
        Forms.FrmHS02.Button1.PerformClick()
        TypeInList("Grifo cocina", cerrar:=False)
        TypeInList("Grifo almacén")
        Forms.FrmHS02.Textbox1.Text = "Grifo almacén"
        Forms.FrmHS02.MaskedTextBox1.Text = "04"
        Forms.FrmHS02.BtnNuevo.PerformClick()
        Forms.FrmHS02.BtnCancelar.PerformClick()
        Forms.FrmIngInforme.Button2.PerformClick()
        Assert.Equal("&Modificar Registro", Forms.FrmHS02.BtnNuevo.Text)
        Assert.Equal("Grifo almacén", Forms.FrmHS02.Textbox1.Text)
    End Sub

    ' FrmLogin: after a login and a logout, three wrong passwords still close the login.
    <Fact>
    Public Sub ThreeWrongPasswordsAfterALogoutCloseTheLogin()
        Login()
        Forms.FrmAPPCC.BtnCerrar.PerformClick()
        For Each wrong In {"uno", "dos", "tres"}
            Forms.FrmLogin.TxPassword.Text = wrong
            Forms.FrmLogin.BtnAceptar.PerformClick()
        Next
        Assert.Equal("Ha excedido el número de intentos", Messages.Last())
        Assert.False(Application.OpenForms.Cast(Of Form)().Any(Function(f) TypeOf f Is APPCC2.FrmLogin))
    End Sub
End Class
