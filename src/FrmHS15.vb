''' <summary>
''' Records a five-item utensil checklist in the HS15 table for the code in CodigoU, and writes a
''' summary row to the Control table when the checklist is saved. The captions of BtnNuevo and
''' BtnCancelar act as the form's state: "Nuevo Registro" or "Modificar Registro" leads to
''' "Guardar", and "Cancelar" leads back to "Cerrar". Saving first runs Satisfactorio to validate
''' the grid, then NuevoControl to replace the Control row, then updates and refills both tables.
''' The field x records whether a Control row exists for CodigoU, so Cancel can restore the right
''' caption.
''' </summary>
Public Class FrmHS15

    ''' <summary>
    ''' Set by Satisfactorio and copied into the new Control row by NuevoControl, so Satisfactorio
    ''' must run first.
    ''' </summary>
    Private SatisfactorioValue As Boolean
    ''' <summary>
    ''' 1 when any grid row lacks required text; only 0 lets a save go ahead.
    ''' </summary>
    Private faltaobservacion As Integer
    ''' <summary>
    ''' 0 when a Control row exists for CodigoU (the record was saved), 1 when it does not.
    ''' </summary>
    Private x As Integer

    Private Sub FrmHS15_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ControlTableAdapter.Fill(APPCCDataSet.Control)
        HS15TableAdapter.Fill(APPCCDataSet.HS15)
        LbResponsable.Text = ResponsableLogin
        LbFecha.Text = Date.Today.Date
        ' The grid shows only the HS15 rows whose codigo equals CodigoU.
        BindingSource.Filter = "codigo ='" & CodigoU & "'"
        DgControlPlagas.RowsDefaultCellStyle.BackColor = Color.White
        DgControlPlagas.AlternatingRowsDefaultCellStyle.BackColor = Color.AliceBlue
        x = 1
        ' If any Control row already has this code, the form opens in modify mode instead of new
        ' mode.
        For i = 0 To APPCCDataSet.Control.Rows.Count - 1
            If APPCCDataSet.Control.Rows(i).Item("Codigo") = CodigoU Then
                x = 0
                BtnNuevo.Text = "&Modificar Registro"
            End If
        Next
        ' The 16th character of CodigoU (Mid is 1-based) picks the shift label. For example, "1"
        ' gives "Mañana Panadería". Any other value leaves Label2 unchanged.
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
        ' Captions are compared exactly, including the "&" mnemonic, so changing a caption text
        ' breaks these branches.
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
            ' Reloads both tables from the database so the grid shows stored rows again after a
            ' cancelled edit.
            ControlTableAdapter.Fill(APPCCDataSet.Control)
            HS15TableAdapter.Fill(APPCCDataSet.HS15)
        End If
    End Sub


    Private Sub BtnNuevo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnNuevo.Click
        If BtnNuevo.Text = "&Nuevo Registro" Then
            NuevoControlPlagas()
            DgControlPlagas.Enabled = True
            BtnNuevo.Text = "&Guardar"
            BtnCancelar.Text = "&Cancelar"
            x = 1
            DgControlPlagas.Focus()
        ElseIf BtnNuevo.Text = "&Guardar" Then
            ' Runs the validation; its results in faltaobservacion and SatisfactorioValue decide
            ' whether the save happens and what NuevoControl stores.
            Satisfactorio()
            If faltaobservacion = 0 Then
                BtnCancelar.Text = "&Cerrar"
                x = 0
                DgControlPlagas.Enabled = False
                BtnNuevo.Text = "&Modificar Registro"
                NuevoControl()
                ' Commits the grid's pending cell edit into the HS15 row, so the following Update
                ' sends it.
                BindingSource.EndEdit()
                HS15TableAdapter.Update(APPCCDataSet.HS15)
                ControlTableAdapter.Update(APPCCDataSet.Control)
                ControlTableAdapter.Fill(APPCCDataSet.Control)
                HS15TableAdapter.Fill(APPCCDataSet.HS15)
                ' Refreshes the Consulta table on FrmAPPCC so that form reflects the new Control
                ' row.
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
    ''' Adds five unchecked rows with empty observation, one for each fixed utensil name. They carry
    ''' CodigoU, so the grid filter shows them.
    ''' </summary>
    Private Sub NuevoControlPlagas()
        Dim nuevaRowDgControlPlagas As APPCCDataSet1.HS15Row = APPCCDataSet.HS15.NewHS15Row()
        nuevaRowDgControlPlagas.Codigo = CodigoU
        nuevaRowDgControlPlagas.Detalle = "Jarras"
        nuevaRowDgControlPlagas.Observacíon = ""
        nuevaRowDgControlPlagas.Satisfactorio = False
        APPCCDataSet.HS15.Rows.Add(nuevaRowDgControlPlagas)

        Dim nuevaRowDgControlPlagas2 As APPCCDataSet1.HS15Row = APPCCDataSet.HS15.NewHS15Row()
        nuevaRowDgControlPlagas2.Codigo = CodigoU
        nuevaRowDgControlPlagas2.Detalle = "Cucharones"
        nuevaRowDgControlPlagas2.Observacíon = ""
        nuevaRowDgControlPlagas2.Satisfactorio = False
        APPCCDataSet.HS15.Rows.Add(nuevaRowDgControlPlagas2)

        Dim nuevaRowDgControlPlagas3 As APPCCDataSet1.HS15Row = APPCCDataSet.HS15.NewHS15Row()
        nuevaRowDgControlPlagas3.Codigo = CodigoU
        nuevaRowDgControlPlagas3.Detalle = "Tazones"
        nuevaRowDgControlPlagas3.Observacíon = ""
        nuevaRowDgControlPlagas3.Satisfactorio = False
        APPCCDataSet.HS15.Rows.Add(nuevaRowDgControlPlagas3)

        Dim nuevaRowDgControlPlagas4 As APPCCDataSet1.HS15Row = APPCCDataSet.HS15.NewHS15Row()
        nuevaRowDgControlPlagas4.Codigo = CodigoU
        nuevaRowDgControlPlagas4.Detalle = "Cuchillos"
        nuevaRowDgControlPlagas4.Satisfactorio = False
        nuevaRowDgControlPlagas4.Observacíon = ""
        APPCCDataSet.HS15.Rows.Add(nuevaRowDgControlPlagas4)

        Dim nuevaRowDgControlPlagas5 As APPCCDataSet1.HS15Row = APPCCDataSet.HS15.NewHS15Row()
        nuevaRowDgControlPlagas5.Codigo = CodigoU
        nuevaRowDgControlPlagas5.Detalle = "Baldes"
        nuevaRowDgControlPlagas5.Satisfactorio = False
        nuevaRowDgControlPlagas5.Observacíon = ""
        APPCCDataSet.HS15.Rows.Add(nuevaRowDgControlPlagas5)
    End Sub


    ''' <summary>
    ''' Deletes and saves any Control row for CodigoU, marks every row with the same Informe as
    ''' Pasado and saves, then adds a fresh row. The fresh row is sent to the database by the
    ''' caller's later Update.
    ''' </summary>
    Private Sub NuevoControl()
        For i = 0 To APPCCDataSet.Control.Rows.Count - 1
            If APPCCDataSet.Control.Rows(i).Item("Codigo") = CodigoU Then
                APPCCDataSet.Control.Rows(i).Delete()
            End If
        Next
        ControlTableAdapter.Update(APPCCDataSet.Control)
        ControlTableAdapter.Fill(APPCCDataSet.Control)
        For i = 0 To APPCCDataSet.Control.Rows.Count - 1
            ' This also matches rows of other codes that share InformeU.
            If APPCCDataSet.Control.Rows(i).Item("Informe").ToString = InformeU Then
                APPCCDataSet.Control.Rows(i).Item("Pasado") = True
            End If
        Next
        ControlTableAdapter.Update(APPCCDataSet.Control)
        ControlTableAdapter.Fill(APPCCDataSet.Control)
        Dim nuevaRowControl As APPCCDataSet1.ControlRow = APPCCDataSet.Control.NewControlRow()
        nuevaRowControl.Codigo = CodigoU
        nuevaRowControl.Informe = InformeU
        nuevaRowControl.Satisfactorio = SatisfactorioValue
        nuevaRowControl.Responsable = ResponsableLogin
        nuevaRowControl.Fecha = Date.Today.Date
        ' A check saved today gets tomorrow as its pending date.
        nuevaRowControl.TareaPendiente = DateAdd("d", 1, Date.Today.Date)
        nuevaRowControl.MedidaCorrectiva = ""
        APPCCDataSet.Control.Rows.Add(nuevaRowControl)
    End Sub
    ''' <summary>
    ''' Column 3 must be non-blank in every row. A row whose column 4 is False makes the result
    ''' unsatisfactory and also needs non-blank column 5. For example, a single row with column 4
    ''' False and column 5 "  " gives SatisfactorioValue False and faltaobservacion 1, which blocks
    ''' the save.
    ''' </summary>
    Private Sub Satisfactorio()
        SatisfactorioValue = True
        faltaobservacion = 0
        For i = 0 To DgControlPlagas.Rows.Count - 1
            If DgControlPlagas.Rows(i).Cells(4).Value = False Then
                SatisfactorioValue = False
                ' A DBNull cell is written back as "" before Trim reads it.
                If DgControlPlagas.Rows(i).Cells(5).Value Is DBNull.Value Then
                    DgControlPlagas.Rows(i).Cells(5).Value = ""
                End If
                If Trim(DgControlPlagas.Rows(i).Cells(5).Value.ToString) = "" Then
                    faltaobservacion = 1
                End If
            End If
            If DgControlPlagas.Rows(i).Cells(3).Value Is DBNull.Value Then
                DgControlPlagas.Rows(i).Cells(3).Value = ""
            End If
            If Trim(DgControlPlagas.Rows(i).Cells(3).Value.ToString) = "" Then
                faltaobservacion = 1
            End If
        Next
    End Sub

    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.Click

    End Sub
End Class
