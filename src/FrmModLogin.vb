''' <summary>
''' Lists the Seguridad table in a striped grid and opens FrmUsers either to edit the selected row
''' or to create a new entry, setting modIfer to 1 or 0 beforehand. This form stays disabled while
''' FrmUsers is open, and the close button re-enables FrmAPPCC before closing this form.
''' </summary>
Public Class FrmModLogin

    Private Sub FrmModLogin_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.SeguridadTableAdapter.Fill(Me.APPCCDataSet1.Seguridad)
        Me.DgSeguridad.DefaultCellStyle.BackColor = Color.White
        Me.DgSeguridad.AlternatingRowsDefaultCellStyle.BackColor = Color.AliceBlue

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Editing is allowed without a level check when the selected row's second cell equals
        ' ResponsableLogin.
        If ResponsableLogin = DgSeguridad.CurrentRow.Cells(1).Value Then
            modIfer = 1
            FrmUsers.Show()
            Me.Enabled = False
            FrmUsers.Focus()
        Else
            ' Otherwise the row's third cell must be numerically below NivelLogin: for example,
            ' level 2 passes under NivelLogin 3, while 3 does not.
            If Val(DgSeguridad.CurrentRow.Cells(2).Value) < Val(NivelLogin) Then
                modIfer = 1
                FrmUsers.Show()
                Me.Enabled = False
                FrmUsers.Focus()
            Else
                MsgBox("Usted no cuenta con los privilegios para modificar este usuario", MsgBoxStyle.Exclamation, "HACCP - LanlaLin")
            End If
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Only NivelLogin 1 is refused here; every other value reaches FrmUsers.
        If NivelLogin = 1 Then
            MsgBox("Usted no cuenta con los privilegios para crear un usuario nuevo", MsgBoxStyle.Information, "HACCP- LanlaLin")
            Exit Sub
        End If
        modIfer = 0
        FrmUsers.Show()
        FrmUsers.Text = "Nuevo Usuario"
        Me.Enabled = False
        FrmUsers.Focus()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        FrmAPPCC.Enabled = True
        FrmAPPCC.Focus()
        Me.Close()
    End Sub
End Class
