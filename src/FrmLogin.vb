Imports APPCC2.APPCCDataSet1TableAdapters

''' <summary>
''' Login form that checks the typed password against the Seguridad rows loaded at startup. On a
''' match it stores the user's area and responsible person, sets the per-module permission flags and
''' opens FrmAPPCC. It closes itself after three failed attempts or when Timer1 ticks.
''' </summary>
Public Class FrmLogin
    ''' <summary>
    ''' Counts failed attempts and starts at 0. BtnAceptar_Click also uses the value 4 as a success
    ''' marker, then resets the count to 0 once the main form is shown.
    ''' </summary>
    Dim intentos As Integer
    Private Sub FrmLogin_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Loads the Seguridad table once. Every later password check scans these in-memory rows,
        ' so rows changed in the database after loading are not seen.
        Me.SeguridadTableAdapter.Fill(Me.AppccDataSet.Seguridad)


    End Sub

    Private Sub TxPassword_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TxPassword.KeyPress
        ' Enter produces KeyChar code 13, which equals Keys.Enter, so pressing Enter moves focus
        ' to the accept button without clicking it.
        If Asc(e.KeyChar) = Keys.Enter Then
            BtnAceptar.Focus()
        End If
    End Sub

    Private Sub BtnSalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSalir.Click
        Me.Close()
    End Sub

    Private Sub BtnAceptar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnAceptar.Click
        Dim pas As Boolean = False

        Dim usu As String = ""
        Dim pass As String = ""
        usu = ""
        pass = TxPassword.Text

        ' The loop does not stop at the first match, so if several rows share the password, the
        ' last matching row sets the login globals.
        For i = 0 To AppccDataSet.Seguridad.Rows.Count - 1
            If CStr(AppccDataSet.Seguridad.Rows(i)("Password")) = pass Then
                pas = True
                NivelLogin = AppccDataSet.Seguridad.Rows(i)("Area")
                ResponsableLogin = AppccDataSet.Seguridad.Rows(i)("Responsable")
                passwordactual = TxPassword.Text
                ' Stopping Timer1 keeps its Tick handler from closing the form once a password has
                ' matched.
                Timer1.Enabled = False

            End If
        Next
        ' Success forces intentos to 4 so the branch below opens the main form, while a failure
        ' only adds one. For example, the third failure moves the count from 2 to 3, which closes
        ' the form.
        If pas = True Then
            intentos = 4
        Else
            MsgBox("Password Incorrecto", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "Password")
            intentos = intentos + 1
            TxPassword.Focus()
        End If
        If intentos = 3 Then
            MsgBox("Ha excedido el número de intentos", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "Password")
            Me.Close()
        ElseIf intentos = 4 Then
            ' Niveles finds the row by TxPassword.Text again, so it must run before the text box
            ' is cleared at the end of this handler.
            Niveles()
            FrmAPPCC.Show()
            Me.Hide()
            intentos = 0
        End If
        TxPassword.Text = ""
    End Sub

    ''' <summary>
    ''' Copies the permission columns of the row matching TxPassword.Text into the shared flags,
    ''' then enables or disables FrmIngInforme and FrmAPPCC controls according to HS, MS, Cal and
    ''' Con.
    ''' </summary>
    Private Sub Niveles()

        For i = 0 To AppccDataSet.Seguridad.Rows.Count - 1
            If AppccDataSet.Seguridad.Rows(i)("Password") = TxPassword.Text Then

                HS = AppccDataSet.Seguridad.Rows(i)("HS")
                ViHS = AppccDataSet.Seguridad.Rows(i)("ViHS")
                MS = AppccDataSet.Seguridad.Rows(i)("MS")
                ViMS = AppccDataSet.Seguridad.Rows(i)("ViMS")
                Cal = AppccDataSet.Seguridad.Rows(i)("Calib")
                ViCal = AppccDataSet.Seguridad.Rows(i)("ViCalib")
                Con = AppccDataSet.Seguridad.Rows(i)("Consulta")


            End If
        Next
        ' The disable blocks here and the enable blocks below together leave each control group's
        ' Enabled equal to its flag. This overwrites settings left on these form instances by an
        ' earlier login.
        If HS = False Then
            FrmIngInforme.GroupBox1.Enabled = False
            FrmIngInforme.GroupBox2.Enabled = False
            FrmIngInforme.Button2.Enabled = False
            FrmIngInforme.BtnHS03.Enabled = False
            FrmIngInforme.Button8.Enabled = False
            FrmIngInforme.Button10.Enabled = False
            FrmIngInforme.Button1.Enabled = False
            FrmIngInforme.Button5.Enabled = False
            FrmIngInforme.Button4.Enabled = False
            FrmIngInforme.Button7.Enabled = False
        End If
        If MS = False Then
            FrmIngInforme.BtnRMHE.Enabled = False
            FrmIngInforme.BtnMS02.Enabled = False
            FrmIngInforme.BtnMS03.Enabled = False
            FrmIngInforme.BtnMS04.Enabled = False
            FrmIngInforme.BtnMS05.Enabled = False
            FrmIngInforme.BtnMS06.Enabled = False
            FrmIngInforme.BtnMS07.Enabled = False
            FrmIngInforme.BtnMs08.Enabled = False
            FrmIngInforme.BtnMS09.Enabled = False
            FrmIngInforme.BtnMS10.Enabled = False
            FrmIngInforme.BtnMS11.Enabled = False
            FrmIngInforme.BtnMS12.Enabled = False
            FrmIngInforme.BtnMS13.Enabled = False
            FrmIngInforme.BtnMS14.Enabled = False
            FrmIngInforme.BtnMS15.Enabled = False
            FrmIngInforme.BtnMS16.Enabled = False
            FrmIngInforme.BtnMS17.Enabled = False
            FrmIngInforme.BtnMS18.Enabled = False
            FrmIngInforme.BtnMS19.Enabled = False
        End If
        If Cal = False Then
            FrmIngInforme.Button9.Enabled = False
            FrmIngInforme.Button3.Enabled = False
        End If
        If Con = False Then
            FrmAPPCC.BtnConsulta.Enabled = False

        End If
        'desbloqueo
        If HS = True Then
            FrmIngInforme.GroupBox1.Enabled = True
            FrmIngInforme.GroupBox2.Enabled = True
            FrmIngInforme.Button2.Enabled = True
            FrmIngInforme.BtnHS03.Enabled = True
            FrmIngInforme.Button8.Enabled = True
            FrmIngInforme.Button10.Enabled = True
            FrmIngInforme.Button1.Enabled = True
            FrmIngInforme.Button5.Enabled = True
            FrmIngInforme.Button4.Enabled = True
            FrmIngInforme.Button7.Enabled = True
        End If
        If MS = True Then
            FrmIngInforme.BtnRMHE.Enabled = True
            FrmIngInforme.BtnMS02.Enabled = True
            FrmIngInforme.BtnMS03.Enabled = True
            FrmIngInforme.BtnMS04.Enabled = True
            FrmIngInforme.BtnMS05.Enabled = True
            FrmIngInforme.BtnMS06.Enabled = True
            FrmIngInforme.BtnMS07.Enabled = True
            FrmIngInforme.BtnMs08.Enabled = True
            FrmIngInforme.BtnMS09.Enabled = True
            FrmIngInforme.BtnMS10.Enabled = True
            FrmIngInforme.BtnMS11.Enabled = True
            FrmIngInforme.BtnMS12.Enabled = True
            FrmIngInforme.BtnMS13.Enabled = True
            FrmIngInforme.BtnMS14.Enabled = True
            FrmIngInforme.BtnMS15.Enabled = True
            FrmIngInforme.BtnMS16.Enabled = True
            FrmIngInforme.BtnMS17.Enabled = True
            FrmIngInforme.BtnMS18.Enabled = True
            FrmIngInforme.BtnMS19.Enabled = True
        End If
        If Cal = True Then
            FrmIngInforme.Button9.Enabled = True
            FrmIngInforme.Button3.Enabled = True
        End If
        If Con = True Then
            FrmAPPCC.BtnConsulta.Enabled = True

        End If
    End Sub

    ''' <summary>
    ''' Any tick while the form is open closes it, and only a matching password stops the timer
    ''' first.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Me.Close()
    End Sub
End Class
