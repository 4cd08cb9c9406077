' Shared steps of the tests: a fresh database and fresh forms for each test, the login, and the
' answers to the message boxes and dialogs that the program opens (nobody is there to close them).
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Friend Module Support
    Public Const AdminPassword As String = "admin"

    ' What the message boxes said, in order, and the answers still to give (OK when none is left).
    Public Messages As New List(Of String)
    Public Answers As New Queue(Of DialogResult)
    ' Names of the other modal forms that were closed through their accept button.
    Public Dialogs As New List(Of String)
    Private WithEvents Closer As Timer

    Public ReadOnly Property Forms As APPCC2.My.MyProject.MyForms
        Get
            Return APPCC2.My.MyProject.Forms
        End Get
    End Property

    ' Closes every form, deletes the database (the program creates it again from its schema) and
    ' works from the program's folder, where the previews look for the database.
    Public Sub FreshStart()
        For Each f In Application.OpenForms.Cast(Of Form)().ToList()
            f.Dispose()
        Next
        Dim folder = AppDomain.CurrentDomain.BaseDirectory
        Environment.CurrentDirectory = folder
        IO.File.Delete(IO.Path.Combine(folder, "APPCC.mdb"))
        Messages.Clear()
        Answers.Clear()
        Dialogs.Clear()
        If Closer Is Nothing Then
            Closer = New Timer With {.Interval = 50}
            Closer.Start()
        End If
    End Sub

    ' Starts as the program does and logs in.
    Public Sub Login(Optional password As String = AdminPassword)
        FreshStart()
        Forms.FrmLogin.Show()
        Forms.FrmLogin.TxPassword.Text = password
        Forms.FrmLogin.BtnAceptar.PerformClick()
    End Sub

    ' On the list that a "&Buscar" button opened (FrmDatos): "&Nuevo o Modificar", a click on a row (the
    ' last one when none is given), the name typed with Enter, "&Guardar", and "&Cerrar" unless the list
    ' is to stay open.
    Public Sub TypeInList(name As String, Optional row As Integer = -1, Optional cerrar As Boolean = True)
        Dim d = Forms.FrmDatos
        Dim grid = d.DataGridView1
        d.Button1.PerformClick()
        ClickCell(grid, If(row < 0, grid.Rows.Count - 1, row), 1)
        TypeKeys(grid, name & vbCr)
        d.Button1.PerformClick()
        If cerrar Then d.Button2.PerformClick()
    End Sub

    ' The mouse and the keyboard as the message loop hands them to a grid, which has the focus: a message
    ' goes through the control's key preprocessing, then to its window procedure.
    Private Sub Send(grid As DataGridView, msg As Integer, wParam As Integer, lParam As Integer)
        Dim m = Message.Create(grid.Handle, msg, New IntPtr(wParam), New IntPtr(lParam))
        If msg >= &H100 AndAlso msg <= &H102 AndAlso grid.PreProcessMessage(m) Then Return
        GetType(Control).GetMethod("WndProc", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(grid, {m})
    End Sub

    ' A left click in the middle of a cell.
    Public Sub ClickCell(grid As DataGridView, row As Integer, column As Integer)
        Dim r = grid.GetCellDisplayRectangle(column, row, False)
        Dim point = ((r.Top + r.Height \ 2) << 16) Or (r.Left + r.Width \ 2)
        Send(grid, &H201, 1, point)
        Send(grid, &H202, 0, point)
    End Sub

    ' Keys pressed one after another: vbTab and vbCr are the Tab and Enter keys, any other character is
    ' typed (key down, the character, key up).
    Public Sub TypeKeys(grid As DataGridView, text As String)
        For Each c In text
            Dim key = If(c = vbTab, Keys.Tab, If(c = vbCr, Keys.Enter, CType(AscW(Char.ToUpperInvariant(c)), Keys)))
            Send(grid, &H100, key, 1)
            If key <> Keys.Tab AndAlso key <> Keys.Enter Then Send(grid, &H102, AscW(c), 1)
            Send(grid, &H101, key, 1)
        Next
    End Sub

    ' Makes a row of a grid the current one and raises the grid's Click, as the forms' row clicks are handled.
    Public Sub ClickRow(grid As DataGridView, row As Integer)
        grid.CurrentCell = grid.Rows(row).Cells(1)
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(grid, {EventArgs.Empty})
    End Sub

    ' The rows of a grid painted yellow, the ones that still lack an observation or a measure.
    Public Function YellowRows(grid As DataGridView) As Integer()
        Return grid.Rows.Cast(Of DataGridViewRow)().Where(Function(r) r.DefaultCellStyle.BackColor = Drawing.Color.Yellow).Select(Function(r) r.Index).ToArray()
    End Function

    Private Sub Closer_Tick(sender As Object, e As EventArgs) Handles Closer.Tick
        For Each f In Application.OpenForms.Cast(Of Form)().ToList()
            If Not f.Modal OrElse f.IsDisposed OrElse Not f.Visible Then Continue For
            If f.GetType().Name = "MessageBoxForm" Then
                If f.DialogResult <> DialogResult.None Then Continue For
                Messages.Add(f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(f))
                f.DialogResult = If(Answers.Count > 0, Answers.Dequeue(), DialogResult.OK)
            Else
                Dialogs.Add(f.Name)
                If f.AcceptButton IsNot Nothing Then f.AcceptButton.PerformClick() Else f.Close()
            End If
        Next
    End Sub
End Module
