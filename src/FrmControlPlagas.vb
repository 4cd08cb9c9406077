''' <summary>
''' This form records a pest-control inspection for the code held in CodigoControlPlagas, showing
''' one grid row per plant area, filtered to that code. The two buttons work as a small state
''' machine driven by their captions: Nuevo Registro creates the area rows, Modificar Registro
''' unlocks existing ones, and Guardar validates and saves. On save, Satisfactorio checks the grid,
''' NuevoControl replaces the summary row in the Control table, and both tables are written back and
''' reloaded. The field x remembers whether a summary row already existed, so Cancelar can restore
''' the right caption.
''' </summary>
Public Class FrmControlPlagas

    ''' <summary>
    ''' Starts True in Satisfactorio and becomes False as soon as any area is flagged; NuevoControl
    ''' copies it into the new summary row.
    ''' </summary>
    Dim SatisfactorioValue As Boolean
    ''' <summary>
    ''' Set to 1 by Satisfactorio when a flagged area has a blank observation; any value other than
    ''' 0 blocks the save.
    ''' </summary>
    Private faltaobservacion As Integer
    ''' <summary>
    ''' 0 means a Control row already exists for this code (edit mode), and 1 means a new record.
    ''' </summary>
    Private x As Integer

    Private Sub FrmControlPlagas_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Control must be loaded first because the loop below scans it to choose between edit and
        ' new mode.
        ControlTableAdapter.Fill(AppccDataSet.Control)

        Me.ControlPlagasTableAdapter.Fill(Me.AppccDataSet.ControlPlagas)

        'Etiquetas
        LbResponsable.Text = ResponsableLogin
        LbFecha.Text = Date.Today.Date

        'Filtro y Estilo del Datagrid
        ControlplagasBindingSource.Filter = "codigo ='" + CodigoControlPlagas + "'"
        DgControlPlagas.RowsDefaultCellStyle.BackColor = Color.White
        DgControlPlagas.AlternatingRowsDefaultCellStyle.BackColor = Color.AliceBlue

        'Verificar si es edicion o nuevo registro
        x = 1
        ' Any Control row whose Codigo matches switches to edit mode; with no match, x stays 1.
        For a As Integer = 0 To AppccDataSet.Control.Rows.Count - 1
            If AppccDataSet.Control.Rows(a).Item("Codigo") = CodigoControlPlagas Then
                x = 0
                BtnNuevo.Text = "&Modificar Registro"
            End If
        Next
    End Sub

    Private Sub BtnCancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCancelar.Click
        ' Behaviour depends on exact caption strings, including the & accelerator, so changing a
        ' caption here means changing every comparison.
        If BtnCancelar.Text = "&Cerrar" Then
            ' FrmIngInforme is re-enabled and focused before this form closes.
            FrmIngInforme.Enabled = True
            FrmIngInforme.Focus()
            Me.Close()
        ElseIf BtnCancelar.Text = "&Cancelar" Then
            BtnCancelar.Text = "&Cerrar"
            DgControlPlagas.Enabled = False
            ' x decides which caption comes back after a cancel, so an existing record stays
            ' editable instead of getting a second set of area rows.
            If x = 0 Then
                BtnNuevo.Text = "&Modificar Registro"
            Else : BtnNuevo.Text = "&Nuevo Registro"
            End If

            'Bloque para actualizar la grilla Localtable y Consulta Form1
            ControlTableAdapter.Fill(AppccDataSet.Control)
            ' Reloading both tables replaces the cancelled grid edits with what is stored in the
            ' database.
            ControlPlagasTableAdapter.Fill(AppccDataSet.ControlPlagas)
        End If
    End Sub

    Private Sub BtnNuevo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnNuevo.Click
        If BtnNuevo.Text = "&Nuevo Registro" Then
            ' Adds ten unsaved area rows to the dataset; they reach the database only when Guardar
            ' succeeds.
            NuevoControlPlagas()
            DgControlPlagas.Enabled = True
            BtnNuevo.Text = "&Guardar"
            BtnCancelar.Text = "&Cancelar"
            x = 1
            DgControlPlagas.Focus()

        ElseIf BtnNuevo.Text = "&Guardar" Then
            ' Must run first because it sets both faltaobservacion and SatisfactorioValue, which
            ' the branch below and NuevoControl read.
            Satisfactorio()
            If faltaobservacion = 0 Then
                BtnCancelar.Text = "&Cerrar"
                x = 0
                DgControlPlagas.Enabled = False
                BtnNuevo.Text = "&Modificar Registro"
                ' The new summary row has to be in the dataset before the Control update below
                ' sends it to the database.
                NuevoControl()

                'Actualizar Tablas
                ControlplagasBindingSource.EndEdit()
                ' Area rows are saved before the summary row; the refills and the FrmAPPCC
                ' Consulta reload that follow bring both forms back in line with the database.
                Me.ControlPlagasTableAdapter.Update(Me.AppccDataSet.ControlPlagas)
                Me.ControlTableAdapter.Update(Me.AppccDataSet.Control)

                'Bloque para actualizar la grilla Localtable y Consulta Form1
                ControlTableAdapter.Fill(AppccDataSet.Control)
                ControlPlagasTableAdapter.Fill(AppccDataSet.ControlPlagas)
                'Actualizar la grilla Consulta Form1
                FrmAPPCC.ConsultaTableAdapter.Fill(FrmAPPCC.AppccDataSet.Consulta)
            Else : MsgBox("Una o más areas tienen plaga, por favor ingrese la respectiva observación", MsgBoxStyle.Exclamation, "Falta Observación")
            End If

        ElseIf BtnNuevo.Text = "&Modificar Registro" Then
            ' Reopens the existing rows for editing; nothing is added, so saving updates them in
            ' place.
            x = 0
            DgControlPlagas.Enabled = True
            BtnNuevo.Text = "&Guardar"
            BtnCancelar.Text = "&Cancelar"
            DgControlPlagas.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Adds one row for each of ten fixed areas, all unflagged with an empty observation. Calling
    ''' it twice for the same code would duplicate all ten.
    ''' </summary>
    Private Sub NuevoControlPlagas()
        Dim y As APPCCDataSet1.ControlPlagasRow

        y = Me.AppccDataSet.ControlPlagas.NewControlPlagasRow
        y.codigo = CodigoControlPlagas
        y.detalle = "Zona de Producción"
        y.Plaga = False
        y.Observación = ""
        Me.AppccDataSet.ControlPlagas.Rows.Add(y)

        Dim z As APPCCDataSet1.ControlPlagasRow
        z = Me.AppccDataSet.ControlPlagas.NewControlPlagasRow
        z.codigo = CodigoControlPlagas
        z.detalle = "Zona de Fermentación"
        z.Plaga = False
        z.Observación = ""
        Me.AppccDataSet.ControlPlagas.Rows.Add(z)

        Dim y1 As APPCCDataSet1.ControlPlagasRow
        y1 = Me.AppccDataSet.ControlPlagas.NewControlPlagasRow
        y1.codigo = CodigoControlPlagas
        y1.detalle = "Zona de Oreo"
        y1.Plaga = False
        y1.Observación = ""
        Me.AppccDataSet.ControlPlagas.Rows.Add(y1)

        Dim y2 As APPCCDataSet1.ControlPlagasRow
        y2 = Me.AppccDataSet.ControlPlagas.NewControlPlagasRow
        y2.codigo = CodigoControlPlagas
        y2.detalle = "Zona de Embolsado"
        y2.Plaga = False
        y2.Observación = ""
        Me.AppccDataSet.ControlPlagas.Rows.Add(y2)

        Dim y3 As APPCCDataSet1.ControlPlagasRow
        y3 = Me.AppccDataSet.ControlPlagas.NewControlPlagasRow
        y3.codigo = CodigoControlPlagas
        y3.detalle = "Almacenes de Materias Primas"
        y3.Plaga = False
        y3.Observación = ""
        Me.AppccDataSet.ControlPlagas.Rows.Add(y3)

        Dim y4 As APPCCDataSet1.ControlPlagasRow
        y4 = Me.AppccDataSet.ControlPlagas.NewControlPlagasRow
        y4.codigo = CodigoControlPlagas
        y4.detalle = "Almacén de Productos Terminados"
        y4.Plaga = False
        y4.Observación = ""
        Me.AppccDataSet.ControlPlagas.Rows.Add(y4)

        Dim y5 As APPCCDataSet1.ControlPlagasRow
        y5 = Me.AppccDataSet.ControlPlagas.NewControlPlagasRow
        y5.codigo = CodigoControlPlagas
        y5.detalle = "Zona de Acopio de Desechos"
        y5.Plaga = False
        y5.Observación = ""
        Me.AppccDataSet.ControlPlagas.Rows.Add(y5)

        Dim y6 As APPCCDataSet1.ControlPlagasRow
        y6 = Me.AppccDataSet.ControlPlagas.NewControlPlagasRow
        y6.codigo = CodigoControlPlagas
        y6.detalle = "Servicios Higiénicos y Vestuarios"
        y6.Plaga = False
        y6.Observación = ""
        Me.AppccDataSet.ControlPlagas.Rows.Add(y6)

        Dim y7 As APPCCDataSet1.ControlPlagasRow
        y7 = Me.AppccDataSet.ControlPlagas.NewControlPlagasRow
        y7.codigo = CodigoControlPlagas
        y7.detalle = "Zona Administrativa"
        y7.Plaga = False
        y7.Observación = ""
        Me.AppccDataSet.ControlPlagas.Rows.Add(y7)

        Dim y8 As APPCCDataSet1.ControlPlagasRow
        y8 = Me.AppccDataSet.ControlPlagas.NewControlPlagasRow
        y8.codigo = CodigoControlPlagas
        y8.detalle = "Extintores"
        y8.Plaga = False
        y8.Observación = ""
        Me.AppccDataSet.ControlPlagas.Rows.Add(y8)

        Dim y9 As APPCCDataSet1.ControlPlagasRow
        y9 = Me.AppccDataSet.ControlPlagas.NewControlPlagasRow
        y9.codigo = CodigoControlPlagas
        y9.detalle = "Desagues"
        y9.Plaga = False
        y9.Observación = ""
        Me.AppccDataSet.ControlPlagas.Rows.Add(y9)
    End Sub

    ''' <summary>
    ''' Rebuilds the summary row. It deletes rows with this code and saves that, then marks every
    ''' remaining HS - AP - 01 row as Pasado and saves again, and finally adds a fresh unmarked row.
    ''' Because the new row is added last, it is the only one of that report left unmarked.
    ''' </summary>
    Private Sub NuevoControl()
        'Borrar anterior
        For x As Integer = 0 To AppccDataSet.Control.Rows.Count - 1
            If AppccDataSet.Control.Rows(x).Item("Codigo") = CodigoControlPlagas Then
                ' Delete only marks the row, so the row count and the loop indexes stay valid
                ' until Update runs.
                AppccDataSet.Control.Rows(x).Delete()
            End If
        Next
        ControlTableAdapter.Update(AppccDataSet.Control)
        ControlTableAdapter.Fill(AppccDataSet.Control)

        For x As Integer = 0 To AppccDataSet.Control.Rows.Count - 1
            If AppccDataSet.Control.Rows(x).Item("Informe").ToString = "HS - AP - 01" Then
                AppccDataSet.Control.Rows(x).Item("Pasado") = True
            End If
        Next
        ControlTableAdapter.Update(AppccDataSet.Control)
        ControlTableAdapter.Fill(AppccDataSet.Control)

        'Nuevo
        Dim com As APPCCDataSet1.ControlRow
        com = Me.AppccDataSet.Control.NewControlRow

        com.Codigo = CodigoControlPlagas
        com.Informe = "HS - AP - 01"
        com.Satisfactorio = SatisfactorioValue
        com.Responsable = ResponsableLogin
        com.Fecha = Date.Today.Date
        ' The next pending task is due 30 days after the save day.
        com.TareaPendiente = DateAdd("d", 30, Date.Today.Date)
        com.MedidaCorrectiva = ""
        Me.AppccDataSet.Control.Rows.Add(com)
    End Sub

    ''' <summary>
    ''' Cell 3 is read as the pest flag and cell 4 as its observation. For example, with two flagged
    ''' rows, one with text and one blank, SatisfactorioValue ends False and faltaobservacion ends
    ''' 1.
    ''' </summary>
    Private Sub Satisfactorio()
        SatisfactorioValue = True
        faltaobservacion = 0
        For i As Integer = 0 To DgControlPlagas.Rows.Count - 1
            If DgControlPlagas.Rows(i).Cells(3).Value = True Then
                SatisfactorioValue = False
                ' DBNull becomes an empty string so that Trim on the next line gets a string and a
                ' missing note counts as blank.
                If DgControlPlagas.Rows(i).Cells(4).Value Is DBNull.Value Then DgControlPlagas.Rows(i).Cells(4).Value = ""
                If Trim(DgControlPlagas.Rows(i).Cells(4).Value).ToString = "" Then faltaobservacion = 1
            End If
        Next
    End Sub

End Class
