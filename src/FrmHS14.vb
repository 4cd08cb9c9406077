Public Class FrmHS14
    ''' <summary>
    ''' Set by Satisfactorio and copied into the new Control row by NuevoControl, so Satisfactorio
    ''' has to run before NuevoControl.
    ''' </summary>
    Dim SatisfactorioValue As Boolean
    ''' <summary>
    ''' Set to 0 by Satisfactorio when every grid row passes its checks, and to 1 when any row
    ''' fails; only 0 lets the save go ahead.
    ''' </summary>
    Dim faltaobservacion As Integer
    ''' <summary>
    ''' Holds 0 when a Control row for CodigoU exists or has just been saved or opened for editing,
    ''' and 1 otherwise; Cancel reads it to pick the caption BtnNuevo returns to.
    ''' </summary>
    Dim x As Integer
    Private Sub FrmHS14_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.ControlTableAdapter.Fill(Me.APPCCDataSet.Control)
        Me.HS14TableAdapter.Fill(Me.APPCCDataSet.HS14)
        LbResponsable.Text = ResponsableLogin
        LbFecha.Text = CDate(DateTime.Today.Date)
        ' The grid shows only the HS14 rows whose codigo equals CodigoU.
        BindingSource.Filter = "codigo ='" & CodigoU & "'"
        DgControlPlagas.RowsDefaultCellStyle.BackColor = Color.White
        DgControlPlagas.AlternatingRowsDefaultCellStyle.BackColor = Color.AliceBlue
        ' Starts by assuming no Control row exists; any row whose Codigo matches switches the form
        ' to modify mode.
        x = 1
        For i = 0 To APPCCDataSet.Control.Rows.Count - 1
            If APPCCDataSet.Control.Rows(i).Item("Codigo") = CodigoU Then
                x = 0
                BtnNuevo.Text = "&Modificar Registro"
            End If
        Next
        ' Mid is 1-based, so this reads the 16th character of CodigoU; a value other than 1, 2 or
        ' 3 leaves Label2 as it was.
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
        ' The button captions hold the form's state: "&Cerrar" closes the form and gives control
        ' back to FrmIngInforme, while "&Cancelar" leaves edit mode.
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
            ' Refilling from the database throws away unsaved grid edits, including the four rows
            ' added by NuevoControlPlagas.
            Me.ControlTableAdapter.Fill(Me.APPCCDataSet.Control)
            Me.HS14TableAdapter.Fill(Me.APPCCDataSet.HS14)
        End If
    End Sub

    Private Sub BtnNuevo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnNuevo.Click
        ' The caption picks the action: a new record adds the template rows and opens the grid,
        ' "&Guardar" checks and saves, and a modify opens the existing rows for editing.
        If BtnNuevo.Text = "&Nuevo Registro" Then
            NuevoControlPlagas()
            DgControlPlagas.Enabled = True
            BtnNuevo.Text = "&Guardar"
            BtnCancelar.Text = "&Cancelar"
            x = 1
            DgControlPlagas.Focus()
        ElseIf BtnNuevo.Text = "&Guardar" Then
            Satisfactorio()
            If faltaobservacion = 0 Then
                BtnCancelar.Text = "&Cerrar"
                x = 0
                DgControlPlagas.Enabled = False
                BtnNuevo.Text = "&Modificar Registro"
                NuevoControl()
                ' EndEdit pushes the grid's pending cell edit into the dataset so the HS14 Update
                ' below writes it.
                Me.BindingSource.EndEdit()
                Me.HS14TableAdapter.Update(Me.APPCCDataSet.HS14)
                Me.ControlTableAdapter.Update(Me.APPCCDataSet.Control)
                Me.ControlTableAdapter.Fill(Me.APPCCDataSet.Control)
                Me.HS14TableAdapter.Fill(Me.APPCCDataSet.HS14)
                ' Reloads the query on FrmAPPCC so that form shows the saved result.
                FrmAPPCC.ConsultaTableAdapter.Fill(FrmAPPCC.AppccDataSet.Consulta)
            Else
                MsgBox("Una o más areas falta observación o desinfectante usado", vbExclamation, "Falta Observación")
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
        ' Adds four HS14 rows for CodigoU, each marked not satisfactory with an empty observation;
        ' they live only in the dataset until the save runs Update.
        Dim Ventiladores As APPCCDataSet1.HS14Row = APPCCDataSet.HS14.NewHS14Row
        Ventiladores.Codigo = CodigoU
        Ventiladores.Detalle = "Ventiladores"
        Ventiladores.Observacíon = ""
        Ventiladores.Satisfactorio = False
        APPCCDataSet.HS14.Rows.Add(Ventiladores)
        Dim Puerta As APPCCDataSet1.HS14Row = APPCCDataSet.HS14.NewHS14Row
        Puerta.Codigo = CodigoU
        Puerta.Detalle = "Puerta"
        Puerta.Observacíon = ""
        Puerta.Satisfactorio = False
        APPCCDataSet.HS14.Rows.Add(Puerta)
        Dim Pisos As APPCCDataSet1.HS14Row = APPCCDataSet.HS14.NewHS14Row
        Pisos.Codigo = CodigoU
        Pisos.Detalle = "Pisos"
        Pisos.Observacíon = ""
        Pisos.Satisfactorio = False
        APPCCDataSet.HS14.Rows.Add(Pisos)
        Dim Paredes As APPCCDataSet1.HS14Row = APPCCDataSet.HS14.NewHS14Row
        Paredes.Codigo = CodigoU
        Paredes.Detalle = "Paredes"
        Paredes.Satisfactorio = False
        Paredes.Observacíon = ""
        APPCCDataSet.HS14.Rows.Add(Paredes)

    End Sub
    Private Sub NuevoControl()
        ' Each Update and Fill pair commits the step and reloads Control, so the next loop scans
        ' what the database now holds. The new row added at the end is saved by the caller's
        ' Update.
        For i = 0 To APPCCDataSet.Control.Rows.Count - 1
            If APPCCDataSet.Control.Rows(i).Item("Codigo") = CodigoU Then
                APPCCDataSet.Control.Rows(i).Delete()
            End If
        Next
        Me.ControlTableAdapter.Update(Me.APPCCDataSet.Control)
        Me.ControlTableAdapter.Fill(Me.APPCCDataSet.Control)
        For i = 0 To APPCCDataSet.Control.Rows.Count - 1
            ' Every Control row of the same report is marked Pasado before the new row is added.
            If APPCCDataSet.Control.Rows(i).Item("Informe").ToString = InformeU Then
                APPCCDataSet.Control.Rows(i).Item("Pasado") = True
            End If
        Next
        Me.ControlTableAdapter.Update(Me.APPCCDataSet.Control)
        Me.ControlTableAdapter.Fill(Me.APPCCDataSet.Control)
        Dim Control As APPCCDataSet1.ControlRow = APPCCDataSet.Control.NewControlRow
        Control.Codigo = CodigoU
        Control.Informe = InformeU
        Control.Satisfactorio = SatisfactorioValue
        Control.Responsable = ResponsableLogin
        Control.Fecha = CDate(DateTime.Today.Date)
        ' The pending-task date is the day after today, so a save on the 10th gives the 11th.
        Control.TareaPendiente = DateAdd("d", 1, CDate(DateTime.Today.Date))
        Control.MedidaCorrectiva = ""
        APPCCDataSet.Control.Rows.Add(Control)

    End Sub
    Private Sub Satisfactorio()
        SatisfactorioValue = True
        faltaobservacion = 0
        ' For each row, an unchecked cell 4 makes the record unsatisfactory and needs a non-blank
        ' cell 5, and cell 3 must be non-blank in every row. For example, cell 4 False with cell 5
        ' "  " gives SatisfactorioValue False and faltaobservacion 1, and the save is refused.
        For intRowCounter = 0 To (DgControlPlagas.Rows.Count - 1)
            If DgControlPlagas.Rows(intRowCounter).Cells(4).Value = False Then
                SatisfactorioValue = False
                ' A DBNull cell is replaced with "" so that the ToString and Trim check below can
                ' run on it.
                If DgControlPlagas.Rows(intRowCounter).Cells(5).Value Is DBNull.Value Then
                    DgControlPlagas.Rows(intRowCounter).Cells(5).Value = ""
                End If
                If Trim(DgControlPlagas.Rows(intRowCounter).Cells(5).Value.ToString) = "" Then
                    faltaobservacion = 1
                End If
            End If
            If DgControlPlagas.Rows(intRowCounter).Cells(3).Value Is DBNull.Value Then
                DgControlPlagas.Rows(intRowCounter).Cells(3).Value = ""
            End If
            If Trim(DgControlPlagas.Rows(intRowCounter).Cells(3).Value.ToString) = "" Then
                faltaobservacion = 1
            End If
        Next

    End Sub

End Class
