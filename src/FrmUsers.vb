''' <summary>
''' Adds a user to the Seguridad table or edits one, with the user's password, name, area and seven
''' permission flags. On load the form fills its copy of the table, and when modIfer is 1 it copies
''' the current row of FrmModLogin's DgSeguridad into the fields and keeps the old password in
''' PassAnterior. Guardar checks the required fields and rejects a password that another row already
''' holds. It then creates a new row (modIfer 0), or looks up the edited row by PassAnterior, writes
''' the fields and sends the change through the table adapter. Guardar and Cancelar both end in
''' Cerrar, which reloads the Seguridad tables of FrmModLogin and FrmLogin, re-enables FrmModLogin
''' and closes this form.
''' </summary>
Public Class FrmUsers
    ''' <summary>
    ''' Password of the row being edited. Rows are found by password, so this value serves as the
    ''' row's key, and it stays empty when a user is being added.
    ''' </summary>
    Dim PassAnterior As String = ""

    Private Sub FrmUsers_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.SeguridadTableAdapter.Fill(Me.APPCCDataSet1.Seguridad)
        If modIfer = 1 Then
            ' The grid's cells follow the order Password, Responsable, Area, then the seven flags
            ' in cells 3 to 9, assigned to the check boxes in the same order.
            PassAnterior = FrmModLogin.DgSeguridad.CurrentRow.Cells(0).Value.ToString
            TxPassword.Text = PassAnterior
            TxResponsable.Text = FrmModLogin.DgSeguridad.CurrentRow.Cells(1).Value.ToString
            TxArea.Text = FrmModLogin.DgSeguridad.CurrentRow.Cells(2).Value.ToString
            CkHS.Checked = FrmModLogin.DgSeguridad.CurrentRow.Cells(3).Value
            CkViHS.Checked = FrmModLogin.DgSeguridad.CurrentRow.Cells(4).Value
            CkMS.Checked = FrmModLogin.DgSeguridad.CurrentRow.Cells(5).Value
            CkViMS.Checked = FrmModLogin.DgSeguridad.CurrentRow.Cells(6).Value
            CkCalib.Checked = FrmModLogin.DgSeguridad.CurrentRow.Cells(7).Value
            CkViCalib.Checked = FrmModLogin.DgSeguridad.CurrentRow.Cells(8).Value
            CkConsulta.Checked = FrmModLogin.DgSeguridad.CurrentRow.Cells(9).Value
        End If
    End Sub

    Private Sub BtnGuardar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnGuardar.Click
        If TxResponsable.Text = "" Then
            MsgBox("Ingrese el nombre del Responsable", MsgBoxStyle.Information, "HACCP - LanlaLin")
            TxResponsable.Focus()
            Exit Sub
        End If
        If TxPassword.Text = "" Then
            MsgBox("Ingrese una contraseña", MsgBoxStyle.Information, "HACCP - LanlaLin")
            TxPassword.Focus()
            Exit Sub
        End If
        If TxArea.Text = "" Then
            MsgBox("Ingrese el nivel de seguridad", MsgBoxStyle.Information, "HACCP - LanlaLin")
            TxArea.Focus()
            Exit Sub
        End If
        ' A user may keep their own password. If the row being edited holds "1234" and another row
        ' holds "5678", typing 5678 is refused but leaving 1234 passes. For a new user
        ' PassAnterior is empty and the password was checked as non-empty, so any match is
        ' refused.
        For i = 0 To APPCCDataSet1.Seguridad.Rows.Count - 1
            If CStr(APPCCDataSet1.Seguridad.Rows(i)("Password")) = TxPassword.Text And TxPassword.Text <> PassAnterior Then
                MsgBox("La contraseña ya pertenece a otro usuario, ingrese otra", MsgBoxStyle.Information, "HACCP - LanlaLin")
                TxPassword.Focus()
                Exit Sub
            End If
        Next

        Dim drUsuario As APPCCDataSet1.SeguridadRow = Nothing
        If modIfer = 0 Then
            drUsuario = APPCCDataSet1.Seguridad.NewSeguridadRow
        Else
            ' There is no Exit For, so if more than one row held PassAnterior, the last one found
            ' would be edited.
            For i = 0 To APPCCDataSet1.Seguridad.Rows.Count - 1
                If CStr(APPCCDataSet1.Seguridad.Rows(i)("Password")) = PassAnterior Then
                    drUsuario = APPCCDataSet1.Seguridad.Rows(i)
                End If
            Next
        End If
        drUsuario.Password = TxPassword.Text
        drUsuario.Responsable = TxResponsable.Text
        drUsuario.Area = TxArea.Text
        drUsuario.HS = CkHS.Checked
        drUsuario.ViHS = CkViHS.Checked
        drUsuario.MS = CkMS.Checked
        drUsuario.ViMS = CkViMS.Checked
        drUsuario.Calib = CkCalib.Checked
        drUsuario.ViCalib = CkViCalib.Checked
        drUsuario.Consulta = CkConsulta.Checked
        ' A new row joins the table only after all its fields are set. An edited row is already in
        ' the table and is changed in place.
        If modIfer = 0 Then
            APPCCDataSet1.Seguridad.Rows.Add(drUsuario)
        End If
        Me.SeguridadTableAdapter.Update(Me.APPCCDataSet1.Seguridad)

        Cerrar()
    End Sub

    Private Sub BtnCancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCancelar.Click
        Cerrar()
    End Sub

    Private Sub Cerrar()
        ' Both other forms reload their Seguridad copies, on save and on cancel alike, so they
        ' show what the database now holds.
        FrmModLogin.SeguridadTableAdapter.Fill(FrmModLogin.APPCCDataSet1.Seguridad)
        FrmLogin.SeguridadTableAdapter.Fill(FrmLogin.AppccDataSet.Seguridad)
        FrmModLogin.Enabled = True
        FrmModLogin.Focus()
        Me.Close()
    End Sub

    Private Sub TxArea_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TxArea.KeyPress
        ' SoloNumeros receives the key's code, and a result of 0 marks the key to be dropped, so
        ' TxArea never receives it.
        Dim c2 As Short = Asc(e.KeyChar)
        c2 = SoloNumeros(c2)
        If c2 = 0 Then e.Handled = True
    End Sub
End Class
