''' <summary>
''' Runs a daily checklist form that records one row per facility area in the HS061 table and one
''' summary row in the Control table, all keyed by CodigoU, which is today's date followed by
''' "HS06". The caption of BtnNuevo holds the form's state: "&amp;Nuevo Registro" adds the area
''' rows, "&amp;Guardar" validates and saves, and "&amp;Modificar Registro" reopens saved rows for
''' editing. BtnCancelar's caption switches between closing the form and dropping out of edit mode.
''' verificar sets the shared veri flag, which the save branch reads right after calling it.
''' NuevoControl replaces the Control row before both tables are written back.
''' </summary>
Public Class FrmHS06
    ''' <summary>
    ''' Validation flag set by verificar: 0 when every checked cell has text, 1 when at least one is
    ''' blank.
    ''' </summary>
    Dim veri As Integer

    Private Sub FrmHS06_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        HS061TableAdapter.Fill(AppccDataSet.HS061)
        ' The key is rebuilt from the current date each time the form loads, so opening the form
        ' on a later day works on a new, separate record set.
        CodigoU = Date.Today.Date & "HS06"
        ControlTableAdapter.Fill(AppccDataSet.Control)
        DataGridView1.DefaultCellStyle.BackColor = Color.White
        DataGridView1.AlternatingRowsDefaultCellStyle.BackColor = Color.AliceBlue
        ComboBox1.Text = ComboBox1.Items(0).ToString
        LbResponsable.Text = ResponsableLogin
        LbFecha.Text = Date.Today.Date
        ' Limits the grid to today's rows, including rows added later by NuevoControlPlagas, since
        ' they get the same Codigo.
        BindingSource.Filter = "codigo ='" & CodigoU & "'"

        Dim i As Integer
        ' Finding a Control row for today means today's checklist was already saved, so the button
        ' offers editing instead of creating a second set of rows.
        For i = 0 To AppccDataSet.Control.Rows.Count - 1
            If AppccDataSet.Control.Rows(i).Item("Codigo").ToString = CodigoU Then
                BtnNuevo.Text = "&Modificar Registro"
            End If
        Next
    End Sub

    Private Sub verificar()
        ' Reset first so that an earlier failed check does not block the next save.
        veri = 0
        Dim i As Integer
        For i = 0 To DataGridView1.Rows.Count - 1
            ' Writing "" over DBNull in columns 3 to 8 gives each cell a value that Trim and
            ' ToString can test below.
            If DataGridView1.Rows(i).Cells(3).Value Is DBNull.Value Then
                DataGridView1.Rows(i).Cells(3).Value = ""
            End If
            If DataGridView1.Rows(i).Cells(4).Value Is DBNull.Value Then
                DataGridView1.Rows(i).Cells(4).Value = ""
            End If
            If DataGridView1.Rows(i).Cells(5).Value Is DBNull.Value Then
                DataGridView1.Rows(i).Cells(5).Value = ""
            End If
            If DataGridView1.Rows(i).Cells(6).Value Is DBNull.Value Then
                DataGridView1.Rows(i).Cells(6).Value = ""
            End If
            If DataGridView1.Rows(i).Cells(7).Value Is DBNull.Value Then
                DataGridView1.Rows(i).Cells(7).Value = ""
            End If
            If DataGridView1.Rows(i).Cells(8).Value Is DBNull.Value Then
                DataGridView1.Rows(i).Cells(8).Value = ""
            End If

            ' One blank cell in any row, after trimming spaces, is enough to set the flag and stop
            ' the save.
            If Trim(DataGridView1.Rows(i).Cells(3).Value.ToString) = "" Then
                veri = 1
            End If
            If Trim(DataGridView1.Rows(i).Cells(4).Value.ToString) = "" Then
                veri = 1
            End If
            If Trim(DataGridView1.Rows(i).Cells(5).Value.ToString) = "" Then
                veri = 1
            End If
            If Trim(DataGridView1.Rows(i).Cells(6).Value.ToString) = "" Then
                veri = 1
            End If
            If Trim(DataGridView1.Rows(i).Cells(7).Value.ToString) = "" Then
                veri = 1
            End If
            If Trim(DataGridView1.Rows(i).Cells(8).Value.ToString) = "" Then
                veri = 1
            End If
        Next
    End Sub

    Private Sub BtnCancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCancelar.Click
        If BtnCancelar.Text = "&Cerrar" Then
            ' FrmIngInforme is enabled again before closing, so control returns to that form.
            FrmIngInforme.Enabled = True
            FrmIngInforme.Focus()
            Me.Close()
        ElseIf BtnCancelar.Text = "&Cancelar" Then
            BtnCancelar.Text = "&Cerrar"
            DataGridView1.Enabled = True
            DataGridView1.ReadOnly = True
            Button1.Enabled = False
            TextBox1.Enabled = False
            ComboBox1.Enabled = False

            Dim i As Integer
            ' Recomputes the caption the same way Load does, so cancelling a new record goes back
            ' to "&Nuevo Registro" and cancelling an edit goes back to "&Modificar Registro".
            BtnNuevo.Text = "&Nuevo Registro"
            For i = 0 To AppccDataSet.Control.Rows.Count - 1
                If AppccDataSet.Control.Rows(i).Item("Codigo").ToString = CodigoU Then
                    BtnNuevo.Text = "&Modificar Registro"
                End If
            Next

            ' Reloading both tables from the database replaces the unsaved edits and added rows in
            ' the dataset, and FrmAPPCC's consultation table is refreshed as well.
            ControlTableAdapter.Fill(AppccDataSet.Control)
            HS061TableAdapter.Fill(AppccDataSet.HS061)
            FrmAPPCC.ConsultaTableAdapter.Fill(FrmAPPCC.AppccDataSet.Consulta)
        End If
    End Sub

    Private Sub BtnNuevo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnNuevo.Click
        If BtnNuevo.Text = "&Nuevo Registro" Then
            ' Adds the empty area rows before the grid is unlocked, so the user fills in existing
            ' rows instead of typing new ones.
            NuevoControlPlagas()
            DataGridView1.Enabled = True
            DataGridView1.ReadOnly = False
            BtnNuevo.Text = "&Guardar"
            BtnCancelar.Text = "&Cancelar"
            DataGridView1.Focus()
            Button1.Enabled = True
            TextBox1.Enabled = True
            ComboBox1.Enabled = True

        ElseIf BtnNuevo.Text = "&Guardar" Then
            ' Must run before veri is read; it also writes "" into null cells of the grid.
            verificar()
            If veri = 0 Then
                BtnCancelar.Text = "&Cerrar"
                DataGridView1.Enabled = False
                DataGridView1.ReadOnly = True
                BtnNuevo.Text = "&Modificar Registro"
                Button1.Enabled = False
                NuevoControl()
                TextBox1.Enabled = False
                ComboBox1.Enabled = False
                ' Commits any cell still being edited to the dataset; otherwise the last edit
                ' would be left out of the HS061 update.
                BindingSource.EndEdit()
                HS061TableAdapter.Update(AppccDataSet.HS061)
                ControlTableAdapter.Update(AppccDataSet.Control)
                ControlTableAdapter.Fill(AppccDataSet.Control)
                HS061TableAdapter.Fill(AppccDataSet.HS061)
                FrmAPPCC.ConsultaTableAdapter.Fill(FrmAPPCC.AppccDataSet.Consulta)
            Else
                MsgBox("Ninguna celda puede quedar vacía", MsgBoxStyle.Exclamation, "HACCP - LanlaLin")
            End If
        ElseIf BtnNuevo.Text = "&Modificar Registro" Then
            ' Editing a saved record only unlocks the grid; no rows are added, and the save path
            ' is the same "&Guardar" branch.
            DataGridView1.Enabled = True
            DataGridView1.ReadOnly = False
            Button1.Enabled = True
            TextBox1.Enabled = True
            ComboBox1.Enabled = True
            BtnNuevo.Text = "&Guardar"
            BtnCancelar.Text = "&Cancelar"
            DataGridView1.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Adds 11 HS061 rows for today, each with only Codigo and Area set; the other columns stay
    ''' empty until the user or Button1 fills them, and verificar rejects the save while any of
    ''' columns 3 to 8 is blank.
    ''' </summary>
    Private Sub NuevoControlPlagas()
        Dim nuevo As APPCCDataSet1.HS061Row
        nuevo = AppccDataSet.HS061.NewHS061Row
        nuevo.Codigo = CodigoU
        nuevo.Area = "Zona de Producción"
        AppccDataSet.HS061.Rows.Add(nuevo)

        Dim nuevo1 As APPCCDataSet1.HS061Row
        nuevo1 = AppccDataSet.HS061.NewHS061Row
        nuevo1.Codigo = CodigoU
        nuevo1.Area = "Zona de Fermentación"
        AppccDataSet.HS061.Rows.Add(nuevo1)

        Dim nuevo2 As APPCCDataSet1.HS061Row
        nuevo2 = AppccDataSet.HS061.NewHS061Row
        nuevo2.Codigo = CodigoU
        nuevo2.Area = "Zona de Oreo"
        AppccDataSet.HS061.Rows.Add(nuevo2)

        Dim nuevo3 As APPCCDataSet1.HS061Row
        nuevo3 = AppccDataSet.HS061.NewHS061Row
        nuevo3.Codigo = CodigoU
        nuevo3.Area = "Zona de Embolsado"
        AppccDataSet.HS061.Rows.Add(nuevo3)

        Dim nuevo4 As APPCCDataSet1.HS061Row
        nuevo4 = AppccDataSet.HS061.NewHS061Row
        nuevo4.Codigo = CodigoU
        nuevo4.Area = "Almacenes de Materias Primas"
        AppccDataSet.HS061.Rows.Add(nuevo4)

        Dim nuevo5 As APPCCDataSet1.HS061Row
        nuevo5 = AppccDataSet.HS061.NewHS061Row
        nuevo5.Codigo = CodigoU
        nuevo5.Area = "Almacén de Productos Terminados"
        AppccDataSet.HS061.Rows.Add(nuevo5)

        Dim nuevo6 As APPCCDataSet1.HS061Row
        nuevo6 = AppccDataSet.HS061.NewHS061Row
        nuevo6.Codigo = CodigoU
        nuevo6.Area = "Zona de Acopio de Desechos"
        AppccDataSet.HS061.Rows.Add(nuevo6)

        Dim nuevo7 As APPCCDataSet1.HS061Row
        nuevo7 = AppccDataSet.HS061.NewHS061Row
        nuevo7.Codigo = CodigoU
        nuevo7.Area = "Servicios Higiénicos y Vestuarios"
        AppccDataSet.HS061.Rows.Add(nuevo7)

        Dim nuevo8 As APPCCDataSet1.HS061Row
        nuevo8 = AppccDataSet.HS061.NewHS061Row
        nuevo8.Codigo = CodigoU
        nuevo8.Area = "Zona Administrativa"
        AppccDataSet.HS061.Rows.Add(nuevo8)

        Dim nuevo9 As APPCCDataSet1.HS061Row
        nuevo9 = AppccDataSet.HS061.NewHS061Row
        nuevo9.Codigo = CodigoU
        nuevo9.Area = "Extintores"
        AppccDataSet.HS061.Rows.Add(nuevo9)


        Dim nuevo10 As APPCCDataSet1.HS061Row
        nuevo10 = AppccDataSet.HS061.NewHS061Row
        nuevo10.Codigo = CodigoU
        nuevo10.Area = "Desagues"
        AppccDataSet.HS061.Rows.Add(nuevo10)

    End Sub
    ''' <summary>
    ''' Keeps one Control row for today: it deletes and saves away the old one, marks every earlier
    ''' "HS - AP - 06" row as past, then adds a new row that is not yet saved.
    ''' </summary>
    Private Sub NuevoControl()
        Dim j As Integer
        For j = 0 To AppccDataSet.Control.Rows.Count - 1
            If AppccDataSet.Control.Rows(j).Item("Codigo") = CodigoU Then
                ' Rows loaded by Fill are only marked as deleted and stay in the collection until
                ' saved, so the index loop stays valid.
                AppccDataSet.Control.Rows(j).Delete()
            End If
        Next
        ControlTableAdapter.Update(AppccDataSet.Control)
        ControlTableAdapter.Fill(AppccDataSet.Control)

        Dim p As Integer
        ' This runs after the old row for today was deleted and the table reloaded, so all
        ' remaining rows for this report are marked Pasado and the new row added below is not.
        For p = 0 To AppccDataSet.Control.Rows.Count - 1
            If AppccDataSet.Control.Rows(p).Item("Informe").ToString = "HS - AP - 06" Then
                AppccDataSet.Control.Rows(p).Item("Pasado") = True
            End If
        Next
        ControlTableAdapter.Update(AppccDataSet.Control)
        ControlTableAdapter.Fill(AppccDataSet.Control)

        Dim nuevo As APPCCDataSet1.ControlRow
        nuevo = AppccDataSet.Control.NewControlRow
        nuevo.Codigo = CodigoU
        nuevo.Informe = "HS - AP - 06"
        nuevo.Satisfactorio = True
        nuevo.Responsable = ResponsableLogin
        nuevo.Fecha = Date.Today.Date
        ' Sets the next pending task 120 days after today.
        nuevo.TareaPendiente = DateAdd("d", 120, Date.Today.Date)
        nuevo.MedidaCorrectiva = ""
        AppccDataSet.Control.Rows.Add(nuevo)
    End Sub
    ''' <summary>
    ''' Fills one column for all of today's rows at once: the selected ComboBox item at index n (0
    ''' to 5) chooses table column n + 3, so item 2 writes TextBox1's text into column 5.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim local As Integer
        If ComboBox1.Text = ComboBox1.Items(0).ToString Then
            local = 3
        End If
        If ComboBox1.Text = ComboBox1.Items(1).ToString Then
            local = 4
        End If
        If ComboBox1.Text = ComboBox1.Items(2).ToString Then
            local = 5
        End If
        If ComboBox1.Text = ComboBox1.Items(3).ToString Then
            local = 6
        End If
        If ComboBox1.Text = ComboBox1.Items(4).ToString Then
            local = 7
        End If
        If ComboBox1.Text = ComboBox1.Items(5).ToString Then
            local = 8
        End If
        Dim j As Integer
        For j = 0 To AppccDataSet.HS061.Rows.Count - 1
            ' Column 1 is compared with CodigoU, so rows from other days loaded by Fill are left
            ' unchanged.
            If AppccDataSet.HS061.Rows(j).Item(1).ToString = CodigoU Then
                AppccDataSet.HS061.Rows(j).Item(local) = TextBox1.Text
            End If
        Next
    End Sub
End Class
