''' <summary>
''' Form for a five-item hygiene checklist (HS11 rows) tied to the current code CodigoU, which also
''' writes a summary Control row when saved. Load fills both tables, filters the grid to CodigoU and
''' sets x to 0 when a Control row for that code already exists. BtnNuevo's caption works as a state
''' machine: "Nuevo Registro" adds five blank rows, "Modificar Registro" re-enables the grid, and
''' "Guardar" validates through Satisfactorio before NuevoControl rewrites the Control row and both
''' tables are saved. BtnCancelar either returns to FrmIngInforme or discards edits by refilling the
''' tables.
''' </summary>
Public Class FrmHS11

    ''' <summary>
    ''' Set by Satisfactorio and read by NuevoControl; it is True only when no grid row has column 4
    ''' unchecked.
    ''' </summary>
    Dim SatisfactorioValue As Boolean

    ''' <summary>
    ''' Satisfactorio sets this to 1 when a required text cell is blank; saving goes ahead only
    ''' while it is 0.
    ''' </summary>
    Dim faltaobservacion As Integer

    ''' <summary>
    ''' 0 when a Control row exists for CodigoU, 1 otherwise; cancelling uses it to pick BtnNuevo's
    ''' caption.
    ''' </summary>
    Dim x As Integer

    Private Sub FrmHS11_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.ControlTableAdapter.Fill(Me.APPCCDataSet.Control)
        Me.HS11TableAdapter.Fill(Me.APPCCDataSet.HS11)
        LbResponsable.Text = ResponsableLogin
        LbFecha.Text = Date.Today.Date()
        ' Limits the grid to HS11 rows whose codigo equals CodigoU.
        Me.BindingSource.Filter = "codigo ='" & CodigoU & "'"

        DgControlPlagas.RowsDefaultCellStyle.BackColor = Color.White
        DgControlPlagas.AlternatingRowsDefaultCellStyle.BackColor = Color.AliceBlue

        Dim y As Integer
        x = 1
        ' Any matching row sets x to 0, so an existing record opens in modify mode.
        For y = 0 To APPCCDataSet.Control.Rows.Count - 1
            If APPCCDataSet.Control.Rows(y)("Codigo") = CodigoU Then
                x = 0
                BtnNuevo.Text = "&Modificar Registro"
            End If
        Next

        ' The 16th character of CodigoU selects the label; any value other than 1, 2 or 3 leaves
        ' Label2 as it is.
        If Mid(CodigoU, 16, 1) = "1" Then
            Label2.Text = "Mañana Panadería"
        End If
        If Mid(CodigoU, 16, 1) = "2" Then
            Label2.Text = "Tarde Panadería"
        End If
        If Mid(CodigoU, 16, 1) = "3" Then
            Label2.Text = "Mañana Pastelería"
        End If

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
            ' Refilling from the database drops unsaved grid edits, including rows added by
            ' NuevoControlPlagas.
            Me.ControlTableAdapter.Fill(Me.APPCCDataSet.Control)
            Me.HS11TableAdapter.Fill(Me.APPCCDataSet.HS11)
        End If

    End Sub

    Private Sub BtnNuevo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnNuevo.Click
        If BtnNuevo.Text = "&Nuevo Registro" Then
            NuevoControlPlagas()
            DgControlPlagas.Enabled = True
            BtnNuevo.Text = "&Guardar"
            BtnCancelar.Text = "&Cancelar"
            ' x=1 makes a later cancel return BtnNuevo to "Nuevo Registro".
            x = 1
            DgControlPlagas.Focus()
        ElseIf BtnNuevo.Text = "&Guardar" Then

            ' Must run before NuevoControl, which stores SatisfactorioValue in the new Control
            ' row.
            Satisfactorio()
            If faltaobservacion = 0 Then
                BtnCancelar.Text = "&Cerrar"
                x = 0
                DgControlPlagas.Enabled = False
                BtnNuevo.Text = "&Modificar Registro"
                NuevoControl()

                ' Commits the cell being edited so the HS11 update includes it.
                Me.BindingSource.EndEdit()
                Me.HS11TableAdapter.Update(Me.APPCCDataSet.HS11)
                ' Saves the Control row that NuevoControl added but did not save itself.
                Me.ControlTableAdapter.Update(Me.APPCCDataSet.Control)
                Me.ControlTableAdapter.Fill(Me.APPCCDataSet.Control)
                Me.HS11TableAdapter.Fill(Me.APPCCDataSet.HS11)
                ' Refreshes FrmAPPCC's Consulta table so it shows the new record.
                FrmAPPCC.ConsultaTableAdapter.Fill(FrmAPPCC.AppccDataSet.Consulta)
            Else
                MsgBox("Una o más areas falta observación o desinfectante usado", MsgBoxStyle.Exclamation, "Falta Observación")
            End If
        ElseIf BtnNuevo.Text = "&Modificar Registro" Then
            x = 0
            DgControlPlagas.Enabled = True
            BtnNuevo.Text = "&Guardar"
            BtnCancelar.Text = "&Cancelar"
            DgControlPlagas.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Adds one row per area, each unchecked with an empty observation, so the user must fill them
    ''' before Satisfactorio lets the save go through.
    ''' </summary>
    Private Sub NuevoControlPlagas()

        Dim Row As APPCCDataSet1.HS11Row
        With APPCCDataSet
            Row = .HS11.NewHS11Row
            Row.Codigo = CodigoU
            Row.Detalle = "Bandejas"
            Row.Observacíon = ""
            Row.Satisfactorio = False
            .HS11.Rows.Add(Row)

            Dim Row2 As APPCCDataSet1.HS11Row
            Row2 = .HS11.NewHS11Row
            Row2.Codigo = CodigoU
            Row2.Detalle = "Latas"
            Row2.Observacíon = ""
            Row2.Satisfactorio = False
            .HS11.Rows.Add(Row2)

            Dim Row3 As APPCCDataSet1.HS11Row
            Row3 = .HS11.NewHS11Row
            Row3.Codigo = CodigoU
            Row3.Detalle = "Mesas"
            Row3.Observacíon = ""
            Row3.Satisfactorio = False
            .HS11.Rows.Add(Row3)

            Dim Row4 As APPCCDataSet1.HS11Row
            Row4 = .HS11.NewHS11Row
            Row4.Codigo = CodigoU
            Row4.Detalle = "Pisos"
            Row4.Satisfactorio = False
            Row4.Observacíon = ""
            .HS11.Rows.Add(Row4)

            Dim Row5 As APPCCDataSet1.HS11Row
            Row5 = .HS11.NewHS11Row
            Row5.Codigo = CodigoU
            Row5.Detalle = "Horno"
            Row5.Satisfactorio = False
            Row5.Observacíon = ""
            .HS11.Rows.Add(Row5)
        End With

    End Sub

    ''' <summary>
    ''' Runs in three saved steps: delete the Control rows for CodigoU, mark every row of report
    ''' InformeU as Pasado, then add a fresh row that the caller saves.
    ''' </summary>
    Private Sub NuevoControl()
        Dim y As Integer
        For y = 0 To APPCCDataSet.Control.Rows.Count - 1
            If APPCCDataSet.Control.Rows(y)("Codigo") = CodigoU Then
                APPCCDataSet.Control.Rows(y).Delete()
            End If
        Next
        ' Saving and refilling here sends the deletions before the next pass reads the table
        ' again.
        ControlTableAdapter.Update(APPCCDataSet.Control)
        ControlTableAdapter.Fill(APPCCDataSet.Control)

        Dim x As Integer
        For x = 0 To APPCCDataSet.Control.Rows.Count - 1
            If APPCCDataSet.Control.Rows(x)("Informe").ToString = InformeU Then
                APPCCDataSet.Control.Rows(x)("Pasado") = True
            End If
        Next
        ControlTableAdapter.Update(APPCCDataSet.Control)
        ControlTableAdapter.Fill(APPCCDataSet.Control)

        Dim Row As APPCCDataSet1.ControlRow
        With APPCCDataSet
            Row = .Control.NewControlRow
            Row.Codigo = CodigoU
            Row.Informe = InformeU
            Row.Satisfactorio = SatisfactorioValue
            Row.Responsable = ResponsableLogin
            Row.Fecha = Date.Today.Date
            ' The pending task is set one day ahead, so a check made today is due tomorrow.
            Row.TareaPendiente = DateAdd("d", 1, Date.Today.Date)
            Row.MedidaCorrectiva = ""
            .Control.Rows.Add(Row)
        End With


    End Sub

    ''' <summary>
    ''' Column 4 holds the checkbox, column 5 the observation and column 3 the other required text.
    ''' For example, an unchecked row with an empty column 5 gives SatisfactorioValue False and
    ''' faltaobservacion 1.
    ''' </summary>
    Private Sub Satisfactorio()
        SatisfactorioValue = True
        faltaobservacion = 0

        Dim X1 As Integer

        For X1 = 0 To DgControlPlagas.Rows.Count - 1
            If DgControlPlagas.Rows(X1).Cells(4).Value = False Then
                SatisfactorioValue = False
                ' DBNull becomes "" so that ToString and Trim treat it as blank.
                If DgControlPlagas.Rows(X1).Cells(5).Value Is DBNull.Value Then
                    DgControlPlagas.Rows(X1).Cells(5).Value = ""
                End If
                If Trim(DgControlPlagas.Rows(X1).Cells(5).Value.ToString) = "" Then
                    faltaobservacion = 1
                End If
            End If
            ' Column 3 is required on every row, whether or not it is checked.
            If DgControlPlagas.Rows(X1).Cells(3).Value Is DBNull.Value Then
                DgControlPlagas.Rows(X1).Cells(3).Value = ""
            End If
            If Trim(DgControlPlagas.Rows(X1).Cells(3).Value.ToString) = "" Then
                faltaobservacion = 1
            End If
        Next

    End Sub

End Class
