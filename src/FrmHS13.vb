''' <summary>
''' Form for recording a four-item checklist (fans, door, floors, walls) under the current CodigoU
''' code, with a matching summary row in the Control table. The captions of BtnNuevo and BtnCancelar
''' act as the form's state: "Nuevo Registro" or "Modificar Registro" leads to "Guardar", and
''' Cancelar switches back to "Cerrar". Saving first runs Satisfactorio to validate the grid. If
''' that passes, NuevoControl replaces the Control record, and both adapters write their changes and
''' reload. The fields x, faltaobservacion and SatisfactorioValue carry state between these
''' handlers.
''' </summary>
Public Class FrmHS13
    ''' <summary>
    ''' Set by Satisfactorio to False as soon as any row has column 4 unticked; NuevoControl stores
    ''' it in the new Control row.
    ''' </summary>
    Dim SatisfactorioValue As Boolean
    ''' <summary>
    ''' Set to 1 by Satisfactorio when a required text cell is blank; only 0 lets a save go ahead.
    ''' </summary>
    Dim faltaobservacion As Integer
    ''' <summary>
    ''' Set to 0 when a Control row already exists for CodigoU and 1 otherwise; cancelling uses it
    ''' to choose between the Nuevo and Modificar captions.
    ''' </summary>
    Dim x As Integer

    Private Sub FrmHS13_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Me.ControlTableAdapter.Fill(Me.APPCCDataSet.Control)

        Me.HS13TableAdapter.Fill(Me.APPCCDataSet.HS13)

        LbResponsable.Text = ResponsableLogin
        LbFecha.Text = Date.Today.Date
        ' Restricts the grid's binding to HS13 rows whose codigo equals CodigoU.
        BindingSource.Filter = "codigo ='" & CodigoU & "'"
        DgControlPlagas.RowsDefaultCellStyle.BackColor = Color.White

        DgControlPlagas.AlternatingRowsDefaultCellStyle.BackColor = Color.AliceBlue

        ' Starts at 1 and drops to 0 if any Control row has this code, so an existing record makes
        ' the button offer modification.
        x = 1
        For a = 0 To APPCCDataSet.Control.Rows.Count - 1
            If APPCCDataSet.Control.Rows(a)("Codigo") = CodigoU Then
                x = 0
                BtnNuevo.Text = "&Modificar Registro"
            End If
        Next

        ' The 16th character of the code picks the heading; for example, a code whose 16th
        ' character is "2" shows "Tarde Panadería". Any other character leaves Label2 unchanged.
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
        ' "&Cerrar" closes the form and re-enables FrmIngInforme. "&Cancelar" leaves edit mode
        ' instead.
        If BtnCancelar.Text = "&Cerrar" Then
            FrmIngInforme.Enabled = True
            FrmIngInforme.Focus()
            Close()
            Exit Sub
        End If

        If BtnCancelar.Text = "&Cancelar" Then
            BtnCancelar.Text = "&Cerrar"
            DgControlPlagas.Enabled = False
            If x = 0 Then
                BtnNuevo.Text = "&Modificar Registro"
            Else
                BtnNuevo.Text = "&Nuevo Registro"
            End If
            ' Reloads both tables from the database after editing is abandoned.
            ControlTableAdapter.Fill(APPCCDataSet.Control)

            HS13TableAdapter.Fill(APPCCDataSet.HS13)
        End If
    End Sub

    Private Sub BtnNuevo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnNuevo.Click
        If BtnNuevo.Text = "&Nuevo Registro" Then
            ' Adds the four blank checklist rows before the grid is enabled for input.
            NuevoControlPlagas()
            DgControlPlagas.Enabled = True
            BtnNuevo.Text = "&Guardar"
            BtnCancelar.Text = "&Cancelar"
            x = 1
            DgControlPlagas.Focus()
            Exit Sub
        End If

        If BtnNuevo.Text = "&Guardar" Then
            Satisfactorio()
            ' The database is written only when validation found no blank required cell; otherwise
            ' the form stays in edit mode.
            If faltaobservacion = 0 Then
                BtnCancelar.Text = "&Cerrar"
                x = 0
                DgControlPlagas.Enabled = False
                BtnNuevo.Text = "&Modificar Registro"
                ' NuevoControl must run before the updates, because the new Control row it adds is
                ' saved only by the ControlTableAdapter.Update call that follows.
                NuevoControl()
                Me.BindingSource.EndEdit()
                Me.HS13TableAdapter.Update(APPCCDataSet.HS13)
                Me.ControlTableAdapter.Update(APPCCDataSet.Control)
                ControlTableAdapter.Fill(APPCCDataSet.Control)
                HS13TableAdapter.Fill(APPCCDataSet.HS13)
                ' Refreshes FrmAPPCC's Consulta data so that form reflects the save.
                FrmAPPCC.ConsultaTableAdapter.Fill(FrmAPPCC.AppccDataSet.Consulta)

            Else
                MsgBox("Una o más areas falta observación o desinfectante usado", vbExclamation, "Falta Observación")
            End If

            Exit Sub
        End If
        If BtnNuevo.Text = "&Modificar Registro" Then
            x = 0
            DgControlPlagas.Enabled = True
            BtnNuevo.Text = "&Guardar"
            BtnCancelar.Text = "&Cancelar"
            DgControlPlagas.Focus()
            Exit Sub
        End If

    End Sub

    ''' <summary>
    ''' Each row gets the current code, an empty observation and an unticked Satisfactorio flag. The
    ''' rows exist only in memory until a save calls HS13TableAdapter.Update.
    ''' </summary>
    Private Sub NuevoControlPlagas()
        Dim NuevoControlPlagasRow As APPCCDataSet1.HS13Row
        NuevoControlPlagasRow = APPCCDataSet.HS13.NewHS13Row
        NuevoControlPlagasRow.Codigo = CodigoU
        NuevoControlPlagasRow.Detalle = "Ventiladores"
        NuevoControlPlagasRow.Observacíon = ""
        NuevoControlPlagasRow.Satisfactorio = False
        APPCCDataSet.HS13.Rows.Add(NuevoControlPlagasRow)


        Dim NuevoControlPlagasRow1 As APPCCDataSet1.HS13Row
        NuevoControlPlagasRow1 = APPCCDataSet.HS13.NewHS13Row
        NuevoControlPlagasRow1.Codigo = CodigoU
        NuevoControlPlagasRow1.Detalle = "Puerta"
        NuevoControlPlagasRow1.Observacíon = ""
        NuevoControlPlagasRow1.Satisfactorio = False
        APPCCDataSet.HS13.Rows.Add(NuevoControlPlagasRow1)

        Dim NuevoControlPlagasRow2 As APPCCDataSet1.HS13Row
        NuevoControlPlagasRow2 = APPCCDataSet.HS13.NewHS13Row
        NuevoControlPlagasRow2.Codigo = CodigoU
        NuevoControlPlagasRow2.Detalle = "Pisos"
        NuevoControlPlagasRow2.Observacíon = ""
        NuevoControlPlagasRow2.Satisfactorio = False
        APPCCDataSet.HS13.Rows.Add(NuevoControlPlagasRow2)

        Dim NuevoControlPlagasRow3 As APPCCDataSet1.HS13Row
        NuevoControlPlagasRow3 = APPCCDataSet.HS13.NewHS13Row
        NuevoControlPlagasRow3.Codigo = CodigoU
        NuevoControlPlagasRow3.Detalle = "Paredes"
        NuevoControlPlagasRow3.Satisfactorio = False
        NuevoControlPlagasRow3.Observacíon = ""
        APPCCDataSet.HS13.Rows.Add(NuevoControlPlagasRow3)

    End Sub
    Private Sub NuevoControl()

        ' Deletes every existing Control row for this code and commits that before building the
        ' replacement.
        For x2 = 0 To APPCCDataSet.Control.Rows.Count - 1
            If APPCCDataSet.Control.Rows(x2)("Codigo") = CodigoU Then
                APPCCDataSet.Control.Rows(x2).Delete()
            End If
        Next

        Me.ControlTableAdapter.Update(APPCCDataSet.Control)
        Me.ControlTableAdapter.Fill(APPCCDataSet.Control)

        ' Marks every Control row belonging to InformeU as Pasado and commits it.
        For x2 = 0 To APPCCDataSet.Control.Rows.Count - 1
            If (APPCCDataSet.Control.Rows(x2)("Informe").ToString() = InformeU) Then
                APPCCDataSet.Control.Rows(x2)("Pasado") = True
            End If
        Next
        Me.ControlTableAdapter.Update(APPCCDataSet.Control)
        Me.ControlTableAdapter.Fill(APPCCDataSet.Control)

        Dim NuevoControlRow As APPCCDataSet1.ControlRow
        NuevoControlRow = APPCCDataSet.Control.NewControlRow
        NuevoControlRow.Codigo = CodigoU
        NuevoControlRow.Informe = InformeU
        NuevoControlRow.Satisfactorio = SatisfactorioValue
        NuevoControlRow.Responsable = ResponsableLogin
        NuevoControlRow.Fecha = Date.Today.Date
        ' The pending task date is one day after today.
        NuevoControlRow.TareaPendiente = DateAdd("d", 1, Date.Today.Date)
        NuevoControlRow.MedidaCorrectiva = ""
        APPCCDataSet.Control.Rows.Add(NuevoControlRow)

    End Sub

    ''' <summary>
    ''' Walks every grid row and resets both flags first, so each save is validated from scratch.
    ''' </summary>
    Private Sub Satisfactorio()
        SatisfactorioValue = True
        faltaobservacion = 0
        For a = 0 To DgControlPlagas.Rows.Count - 1

            ' An unticked column 4 makes the whole record unsatisfactory and requires column 5 to
            ' hold non-blank text.
            If (DgControlPlagas.Rows(a).Cells(4).Value = False) Then
                SatisfactorioValue = False
                If (DgControlPlagas.Rows(a).Cells(5).Value Is DBNull.Value) Then
                    DgControlPlagas.Rows(a).Cells(5).Value = ""
                End If

                If Trim(DgControlPlagas.Rows(a).Cells(5).Value.ToString) = "" Then
                    faltaobservacion = 1
                End If
            End If

            ' Column 3 must be non-blank on every row, ticked or not. A DBNull value becomes ""
            ' first so the Trim check can read it.
            If (DgControlPlagas.Rows(a).Cells(3).Value Is DBNull.Value) Then
                DgControlPlagas.Rows(a).Cells(3).Value = ""
            End If

            If Trim(DgControlPlagas.Rows(a).Cells(3).Value.ToString) = "" Then
                faltaobservacion = 1
            End If

        Next
    End Sub
End Class
