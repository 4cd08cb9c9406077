' Connects the form's buttons to the next step of the workflow. A left mouse press on each listed
' button pops up that button's own context menu at the cursor. Click handlers open another form,
' disable this one and move focus to the new form. The opened forms are referenced by their type
' names, so Visual Basic's default instances are used and a repeated click reuses the same window.
' Two handlers first write shared values (Cod, CodDatos, CodigoU), and they do so before the Show
' call so the values are in place when the other form appears.
Partial Public Class FrmIngInforme
    Inherits System.Windows.Forms.Form

    Private Sub Button12_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button12.MouseDown
        ' Only the left button opens the menu here, and any other button passes through this
        ' handler with no action.
        If e.Button = Windows.Forms.MouseButtons.Left Then
            ' e.X and e.Y are measured from the button's client area, and Show(control, point)
            ' reads the point relative to that same control. So a press at (10, 5) opens CMHS14 10
            ' pixels right and 5 down from the button's top-left corner, right under the cursor.
            Dim p As New Point(e.X, e.Y)
            CMHS14.Show(Button12, p)
        End If

    End Sub

    ''' <summary>
    ''' Button names and menu numbers do not line up: Button11 opens CMHS15 and Button6 opens
    ''' CMHS10. The pairing lives only in the Handles clause and the Show call, so both must change
    ''' together.
    ''' </summary>
    Private Sub Button11_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button11.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            Dim p As New Point(e.X, e.Y)
            CMHS15.Show(Button11, p)
        End If
    End Sub

    Private Sub Button6_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button6.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            Dim p As New Point(e.X, e.Y)
            CMHS10.Show(Button6, p)
        End If
    End Sub

    ''' <summary>
    ''' BtnRMHE opens CMMS01 and starts the run of handlers where each of BtnMS02 to BtnMS19 opens
    ''' the CMMS menu with its own number.
    ''' </summary>
    Private Sub BtnRMHE_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles BtnRMHE.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            Dim p As New Point(e.X, e.Y)
            CMMS01.Show(BtnRMHE, p)
        End If
    End Sub

    Private Sub BtnMS02_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles BtnMS02.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            Dim p As New Point(e.X, e.Y)
            CMMS02.Show(BtnMS02, p)
        End If
    End Sub

    Private Sub BtnMS03_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles BtnMS03.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            Dim p As New Point(e.X, e.Y)
            CMMS03.Show(BtnMS03, p)
        End If
    End Sub

    Private Sub BtnMS04_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles BtnMS04.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            Dim p As New Point(e.X, e.Y)
            CMMS04.Show(BtnMS04, p)
        End If
    End Sub

    Private Sub BtnMS05_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles BtnMS05.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            Dim p As New Point(e.X, e.Y)
            CMMS05.Show(BtnMS05, p)
        End If
    End Sub

    Private Sub BtnMS06_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles BtnMS06.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            Dim p As New Point(e.X, e.Y)
            CMMS06.Show(BtnMS06, p)
        End If
    End Sub

    Private Sub BtnMS07_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles BtnMS07.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            Dim p As New Point(e.X, e.Y)
            CMMS07.Show(BtnMS07, p)
        End If
    End Sub

    ''' <summary>
    ''' BtnMs08 is written with a lowercase s, but Visual Basic identifiers are case-insensitive, so
    ''' this follows the same pattern as its neighbours.
    ''' </summary>
    Private Sub BtnMs08_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles BtnMs08.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            Dim p As New Point(e.X, e.Y)
            CMMS08.Show(BtnMs08, p)
        End If
    End Sub

    Private Sub BtnMS09_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles BtnMS09.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            Dim p As New Point(e.X, e.Y)
            CMMS09.Show(BtnMS09, p)
        End If
    End Sub

    Private Sub BtnMS10_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles BtnMS10.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            Dim p As New Point(e.X, e.Y)
            CMMS10.Show(BtnMS10, p)
        End If
    End Sub

    Private Sub BtnMS11_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles BtnMS11.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            Dim p As New Point(e.X, e.Y)
            CMMS11.Show(BtnMS11, p)
        End If
    End Sub

    Private Sub BtnMS12_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles BtnMS12.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            Dim p As New Point(e.X, e.Y)
            CMMS12.Show(BtnMS12, p)
        End If
    End Sub

    Private Sub BtnMS13_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles BtnMS13.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            Dim p As New Point(e.X, e.Y)
            CMMS13.Show(BtnMS13, p)
        End If
    End Sub

    Private Sub BtnMS14_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles BtnMS14.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            Dim p As New Point(e.X, e.Y)
            CMMS14.Show(BtnMS14, p)
        End If
    End Sub

    Private Sub BtnMS15_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles BtnMS15.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            Dim p As New Point(e.X, e.Y)
            CMMS15.Show(BtnMS15, p)
        End If
    End Sub

    Private Sub BtnMS16_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles BtnMS16.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            Dim p As New Point(e.X, e.Y)
            CMMS16.Show(BtnMS16, p)
        End If
    End Sub

    Private Sub BtnMS17_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles BtnMS17.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            Dim p As New Point(e.X, e.Y)
            CMMS17.Show(BtnMS17, p)
        End If
    End Sub

    Private Sub BtnMS18_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles BtnMS18.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            Dim p As New Point(e.X, e.Y)
            CMMS18.Show(BtnMS18, p)
        End If
    End Sub

    Private Sub BtnMS19_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles BtnMS19.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            Dim p As New Point(e.X, e.Y)
            CMMS19.Show(BtnMS19, p)
        End If
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' Disabling this form stops it taking input while FrmHS20 is open, which acts like a modal
        ' dialog without ShowDialog. Nothing in this handler sets Enabled back to True.
        Me.Enabled = False
        FrmHS20.Show()
        ' Focus is called after Show because a form can take focus only once it is visible.
        FrmHS20.Focus()
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        ' Here Show comes before disabling this form, the reverse of Button4. Both orders end with
        ' this form disabled and the opened form focused.
        FrmHS16.Show()
        Me.Enabled = False
        FrmHS16.Focus()
    End Sub

    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        FrmHS06.Show()
        Me.Enabled = False
        FrmHS06.Focus()

    End Sub

    Private Sub BtnVCHA_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnVCHA.Click
        ' Forwards the click with the same sender and arguments to BtnVCHA_Click, so the behaviour
        ' lives in that method and this handler only ties it to the event.
        BtnVCHA_Click(sender, e)
    End Sub

    Private Sub BtnHS05_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnHS05.Click
        BtnHS05_Click(sender, e)
    End Sub

    Private Sub BtnHEU_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnHEU.Click
        BtnHEU_Click(sender, e)
    End Sub

    Private Sub BtnHS01_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnHS01.Click
        BtnHS01_Click(sender, e)
    End Sub

    Private Sub BtnHS07_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnHS07.Click
        BtnHS07_Click(sender, e)
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' Cod and CodDatos are set before FrmDatos is shown, so they hold "Ing" and "I" by the
        ' time it appears. The caption is set here so the shared FrmDatos window is labelled for
        ' this use.
        Cod = "Ing"
        CodDatos = "I"
        FrmDatos.Text = "Euipos y/o Instrumentos a Calibrar"
        FrmDatos.Show()
        Me.Enabled = False
        FrmDatos.Focus()

    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        FrmCalib.Show()
        Me.Enabled = False
        FrmCalib.Focus()

    End Sub

    Private Sub ToolStripMenuItem36_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem36.Click
        ' Concatenating a Date with a string formats the date in the current culture, so CodigoU
        ' becomes the date text followed directly by MS13-4 with no separator. Today already has a
        ' zero time, so .Date does not change the value.
        CodigoU = Date.Today.Date & "MS13-4"
        Me.Enabled = False
        FrmMS.Show()
        FrmMS.Focus()
    End Sub
End Class
