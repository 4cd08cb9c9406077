''' <summary>
''' Records a four-item HS10 checklist for the current code CodigoU, along with one summary row in
''' the Control table. Load fills both tables, limits the grid to CodigoU and checks whether a
''' Control row already exists. From then on, the captions of BtnNuevo and BtnCancelar act as the
''' form's state, moving between new, modify, save and close. Saving first runs Satisfactorio to
''' check the grid, and only if it passes does NuevoControl rebuild the Control row before both
''' adapters write and reload.
''' </summary>
Public Class FrmHS10
    ''' <summary>
    ''' Satisfactorio sets these two fields, BtnNuevo_Click reads faltaobservacion and NuevoControl
    ''' copies SatisfactorioValue into the new Control row.
    ''' </summary>
    Private SatisfactorioValue As Boolean
    Private faltaobservacion As Integer
    Private x As Integer
    Private Sub FrmHS10_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.ControlTableAdapter.Fill(Me.APPCCDataSet.Control)
        Me.HS10TableAdapter.Fill(Me.APPCCDataSet.HS10)
        LbResponsable.Text = ResponsableLogin
        LbFecha.Text = Date.Today.Date
        ' Only HS10 rows whose codigo equals CodigoU appear in the grid, so rows added by
        ' NuevoControlPlagas show up at once.
        BindingSource.Filter = "codigo ='" + ModAPPCC.CodigoU + "'"
        DgControlPlagas.RowsDefaultCellStyle.BackColor = Color.White
        DgControlPlagas.AlternatingRowsDefaultCellStyle.BackColor = Color.AliceBlue
        ' x starts at 1 and becomes 0 if any Control row already has CodigoU, so the first button
        ' then offers modifying instead of a new record.
        x = 1
        For i = 0 To APPCCDataSet.Control.Rows.Count - 1
            If APPCCDataSet.Control.Rows(i)("Codigo") = CodigoU Then
                x = 0
                BtnNuevo.Text = "&Modificar Registro"
            End If
        Next i
        ' Character 16 of CodigoU picks the label text; any other value leaves Label2 with its
        ' designer text.
        If Mid(CodigoU, 16, 1) = "1" Then Label2.Text = "Mañana Panadería"
        If Mid(CodigoU, 16, 1) = "2" Then Label2.Text = "Tarde Panadería"
        If Mid(CodigoU, 16, 1) = "3" Then Label2.Text = "Mañana Pastelería"
    End Sub


    Private Sub BtnCancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCancelar.Click
        If BtnCancelar.Text = "&Cerrar" Then
            FrmIngInforme.Enabled = True
            FrmIngInforme.Focus()
            Me.Close()
        ElseIf BtnCancelar.Text = "&Cancelar" Then
            BtnCancelar.Text = "&Cerrar"
            DgControlPlagas.Enabled = False
            If x = 0 Then
                BtnNuevo.Text = "&Modificar Registro"
            Else
                BtnNuevo.Text = "&Nuevo Registro"
            End If
            Me.ControlTableAdapter.Fill(Me.APPCCDataSet.Control)
            Me.HS10TableAdapter.Fill(Me.APPCCDataSet.HS10)
        End If
    End Sub

    Private Sub BtnNuevo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnNuevo.Click
        If BtnNuevo.Text = "&Nuevo Registro" Then
            ' All four added rows start with Satisfactorio False, so each must be ticked or given
            ' an observation before saving passes.
            NuevoControlPlagas()
            DgControlPlagas.Enabled = True
            BtnNuevo.Text = "&Guardar"
            BtnCancelar.Text = "&Cancelar"
            x = 1
            DgControlPlagas.Focus()
        ElseIf BtnNuevo.Text = "&Guardar" Then

            ' EndEdit pushes the grid's pending edit into the row before Satisfactorio reads the
            ' cells.
            Me.BindingSource.EndEdit()
            Call Satisfactorio()
            If faltaobservacion = 0 Then
                BtnCancelar.Text = "&Cerrar"
                x = 0
                DgControlPlagas.Enabled = False
                BtnNuevo.Text = "&Modificar Registro"
                ' The new Control row is built before both adapters write, so HS10 and Control are
                ' saved together and then reloaded.
                NuevoControl()
                Me.HS10TableAdapter.Update(Me.APPCCDataSet.HS10)
                Me.ControlTableAdapter.Update(Me.APPCCDataSet.Control)
                Me.ControlTableAdapter.Fill(Me.APPCCDataSet.Control)
                Me.HS10TableAdapter.Fill(Me.APPCCDataSet.HS10)
                ' The main form's Consulta table is refilled so it shows the saved record.
                FrmAPPCC.ConsultaTableAdapter.Fill(FrmAPPCC.AppccDataSet.Consulta)
            Else : MsgBox("Una o más areas falta observación o desinfectante usado", MsgBoxStyle.Exclamation, "Falta Observación")
            End If
        ElseIf BtnNuevo.Text = "&Modificar Registro" Then
            x = 0
            DgControlPlagas.Enabled = True
            BtnNuevo.Text = "&Guardar"
            BtnCancelar.Text = "&Cancelar"
            DgControlPlagas.Focus()
        End If
    End Sub
    Private Sub NuevoControlPlagas()
        Dim controlP1Row As APPCCDataSet1.HS10Row = APPCCDataSet.HS10.NewHS10Row
        controlP1Row.Codigo = CodigoU
        controlP1Row.Detalle = "Balanzas"
        controlP1Row.Observacíon = ""
        controlP1Row.Satisfactorio = False
        Me.APPCCDataSet.HS10.Rows.Add(controlP1Row)
        Dim controlP2Row As APPCCDataSet1.HS10Row = APPCCDataSet.HS10.NewHS10Row
        controlP2Row.Codigo = CodigoU
        controlP2Row.Detalle = "Mezcladora"
        controlP2Row.Observacíon = ""
        controlP2Row.Satisfactorio = False
        Me.APPCCDataSet.HS10.Rows.Add(controlP2Row)
        Dim controlP3Row As APPCCDataSet1.HS10Row = APPCCDataSet.HS10.NewHS10Row
        controlP3Row.Codigo = CodigoU
        controlP3Row.Detalle = "Latas"
        controlP3Row.Observacíon = ""
        controlP3Row.Satisfactorio = False
        Me.APPCCDataSet.HS10.Rows.Add(controlP3Row)
        Dim controlP5Row As APPCCDataSet1.HS10Row = APPCCDataSet.HS10.NewHS10Row
        controlP5Row.Codigo = CodigoU
        controlP5Row.Detalle = "Paredes/ Techos/ Ventanas"
        controlP5Row.Satisfactorio = False
        controlP5Row.Observacíon = ""
        Me.APPCCDataSet.HS10.Rows.Add(controlP5Row)
    End Sub
    Private Sub NuevoControl()
        ' Existing Control rows for CodigoU are deleted and saved first, so only one row per code
        ' remains once the new row is added.
        For i = 0 To APPCCDataSet.Control.Rows.Count - 1
            If APPCCDataSet.Control.Rows(i)("Codigo") = CodigoU Then
                APPCCDataSet.Control.Rows(i).Delete()
            End If
        Next i
        Me.ControlTableAdapter.Update(Me.APPCCDataSet.Control)
        Me.ControlTableAdapter.Fill(Me.APPCCDataSet.Control)
        For i = 0 To APPCCDataSet.Control.Rows.Count - 1
            ' ToString lets a DBNull Informe compare as an empty string; every row of the same
            ' report is marked Pasado.
            If APPCCDataSet.Control.Rows(i)("Informe").ToString = InformeU Then
                APPCCDataSet.Control.Rows(i)("Pasado") = True
            End If
        Next i
        Me.ControlTableAdapter.Update(Me.APPCCDataSet.Control)
        Me.ControlTableAdapter.Fill(Me.APPCCDataSet.Control)
        ' The new row stays unsaved here; BtnNuevo_Click writes it with
        ' ControlTableAdapter.Update.
        Dim ControlRow As APPCCDataSet1.ControlRow = me.APPCCDataSet.Control.NewControlRow
        ControlRow.Codigo = CodigoU
        ControlRow.Informe = InformeU
        ControlRow.Satisfactorio = SatisfactorioValue
        ControlRow.Responsable = ResponsableLogin
        ControlRow.Fecha = Date.Today.Date
        ' TareaPendiente is always one day after Fecha.
        ControlRow.TareaPendiente = DateAdd("d", 1, Date.Today.Date)
        ControlRow.MedidaCorrectiva = ""
        Me.APPCCDataSet.Control.Rows.Add(ControlRow)
    End Sub
    Private Sub Satisfactorio()
        SatisfactorioValue = True
        faltaobservacion = 0
        ' For example, one ticked row with text in cell 3 plus one unticked row with a blank cell
        ' 5 gives SatisfactorioValue False and faltaobservacion 1, which blocks the save.
        For i = 0 To DgControlPlagas.Rows.Count - 1
            If DgControlPlagas.Rows(i).Cells(4).Value = False Then
                SatisfactorioValue = False
                ' DBNull is replaced with an empty string so Trim on ToString works, and the row
                ' stores text rather than null.
                If DgControlPlagas.Rows(i).Cells(5).Value Is DBNull.Value Then DgControlPlagas.Rows(i).Cells(5).Value = ""
                If Trim(DgControlPlagas.Rows(i).Cells(5).Value.ToString) = "" Then faltaobservacion = 1
            End If
            ' Cell 3 must hold text on every row, ticked or not.
            If DgControlPlagas.Rows(i).Cells(3).Value Is DBNull.Value Then DgControlPlagas.Rows(i).Cells(3).Value = ""
            If Trim(DgControlPlagas.Rows(i).Cells(3).Value.ToString) = "" Then faltaobservacion = 1
        Next i
    End Sub
End Class
