' Checks start-up and login. One test builds the application object and uses reflection to reach
' its protected main form and shutdown style, confirming that the login window is the main form
' and that closing it ends the program. The others log in through Support and check the main
' list's filter, the user and permissions, the handling of wrong passwords and the logout.
Imports System.Reflection
Imports Microsoft.VisualBasic.ApplicationServices

Public Class StartTests
    Private Const Hidden As BindingFlags = BindingFlags.NonPublic Or BindingFlags.Instance

    <Fact>
    Public Sub TheProgramStartsOnTheLoginWindowAndEndsWithIt()
        FreshStart()
        ' OnCreateMainForm is what sets MainForm at start-up, so it is invoked before MainForm is
        ' read.
        Dim app As New APPCC2.My.MyApplication()
        app.GetType().GetMethod("OnCreateMainForm", Hidden).Invoke(app, Nothing)
        Dim main = CType(GetType(WindowsFormsApplicationBase).GetProperty("MainForm", Hidden).GetValue(app), Form)
        Assert.Same(Forms.FrmLogin, main)
        Assert.Equal(ShutdownMode.AfterMainFormCloses, GetType(WindowsFormsApplicationBase).GetProperty("ShutdownStyle", Hidden).GetValue(app))
        main.Show()
        Assert.True(Forms.FrmLogin.Visible)
    End Sub

    <Fact>
    Public Sub TheAdministratorLogsInToTheListWithEveryPermission()
        Login()
        Assert.False(Forms.FrmLogin.Visible)
        Assert.True(Forms.FrmAPPCC.Visible)
        ' The list starts filtered to entries not yet past.
        Assert.Equal("(Pasado = false)", Forms.FrmAPPCC.ConsultaBindingSource.Filter)
        Assert.Equal("Administrador", ResponsableLogin)
        Assert.True(HS AndAlso ViHS AndAlso MS AndAlso ViMS AndAlso Cal AndAlso Con)
        Assert.True(Forms.FrmAPPCC.BtnConsulta.Enabled)
        Assert.Empty(Messages)
    End Sub

    <Fact>
    Public Sub AWrongPasswordStaysOnTheLoginAndTheThirdOneClosesIt()
        Login("nada")
        Assert.Equal({"Password Incorrecto"}, Messages)
        Assert.True(Forms.FrmLogin.Visible)
        Forms.FrmLogin.TxPassword.Text = "otra"
        Forms.FrmLogin.BtnAceptar.PerformClick()
        Assert.True(Forms.FrmLogin.Visible)
        Forms.FrmLogin.TxPassword.Text = "tercera"
        Forms.FrmLogin.BtnAceptar.PerformClick()
        Assert.Equal("Ha excedido el número de intentos", Messages.Last())
        ' Each wrong password reports itself, and the third also adds the closing message, four in
        ' all.
        Assert.Equal(4, Messages.Count)
        Assert.False(Application.OpenForms.Cast(Of Form)().Any(Function(f) TypeOf f Is APPCC2.FrmLogin))
    End Sub

    <Fact>
    Public Sub LoggingOutShowsTheLoginAgain()
        Login()
        Forms.FrmAPPCC.BtnCerrar.PerformClick()
        Assert.True(Forms.FrmLogin.Visible)
        Assert.False(Forms.FrmAPPCC.Visible)
    End Sub
End Class
