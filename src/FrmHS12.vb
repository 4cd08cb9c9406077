''' <summary>
''' Records a check of two fixed items ("Divisora" and "Moldeadora") for the code in CodigoU,
''' keeping their detail rows in the HS12 table and one summary row per code in the Control table.
''' The button captions act as the form's state: BtnNuevo moves between "Nuevo Registro" or
''' "Modificar Registro" and "Guardar", and BtnCancelar between "Cancelar" and "Cerrar". The field x
''' is 0 when a Control row exists for the code and 1 otherwise, and it decides which caption is
''' restored after a cancel or save. Saving runs Satisfactorio to validate the grid, then
''' NuevoControl to replace the Control row, then writes both tables and reloads the query on
''' FrmAPPCC.
''' </summary>
Public Class FrmHS12
    Private Sub FrmHS12_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ControlTableAdapter.Fill(APPCCDataSet.Control)
        HS12TableAdapter.Fill(APPCCDataSet.HS12)


        LbResponsable.Text = ResponsableLogin
        LbFecha.Text = Date.Today.Date
        BindingSource.Filter = "codigo ='" + CodigoU + "'"
        DgControlPlagas.RowsDefaultCellStyle.BackColor = Color.White
        DgControlPlagas.AlternatingRowsDefaultCellStyle.BackColor = Color.AliceBlue
        Dim i As Integer
        ' Assume no saved record, then switch to modify mode if any Control row already carries
        ' this code.
        x = 1
        For i = 0 To APPCCDataSet.Control.Rows.Count - 1

            If APPCCDataSet.Control.Rows(i)("Codigo") = CodigoU Then
                x = 0
                BtnNuevo.Text = "&Modificar Registro"
            End If

        Next i

        ' Mid is 1-based, so the 16th character of the code picks the shift caption; any value
        ' other than 1, 2 or 3 leaves Label2 unchanged.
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
            ' Cancel locks the grid, restores the caption that matches x, and reloads both tables
            ' so the grid shows the stored data again.
            BtnCancelar.Text = "&Cerrar"
            DgControlPlagas.Enabled = False
            If x = 0 Then
                BtnNuevo.Text = "&Modificar Registro"
            Else
                BtnNuevo.Text = "&Nuevo Registro"
            End If
            ControlTableAdapter.Fill(APPCCDataSet.Control)
            HS12TableAdapter.Fill(APPCCDataSet.HS12)
        End If
    End Sub

    Private Sub BtnNuevo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnNuevo.Click
        If BtnNuevo.Text = "&Nuevo Registro" Then
            ' The two new HS12 rows stay in memory until a successful save.
            NuevoControlPlagas()
            DgControlPlagas.Enabled = True
            BtnNuevo.Text = "&Guardar"

            BtnCancelar.Text = "&Cancelar"
            x = 1
            DgControlPlagas.Focus()
        ElseIf BtnNuevo.Text = "&Guardar" Then
            Satisfactorio()
            ' Nothing is written unless Satisfactorio found every required text filled in.
            If faltaobservacion = 0 Then
                BtnCancelar.Text = "&Cerrar"
                x = 0

                DgControlPlagas.Enabled = False
                BtnNuevo.Text = "&Modificar Registro"

                ' NuevoControl saves its deletions and flag changes itself, but the new Control
                ' row it adds is only written by the Update below.
                NuevoControl()

                BindingSource.EndEdit()
                HS12TableAdapter.Update(APPCCDataSet.HS12)
                ControlTableAdapter.Update(APPCCDataSet.Control)
                ControlTableAdapter.Fill(APPCCDataSet.Control)
                HS12TableAdapter.Fill(APPCCDataSet.HS12)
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
    ''' Each item starts unticked with an empty observation, so saving without ticking it forces an
    ''' observation to be typed.
    ''' </summary>
    Sub NuevoControlPlagas()
        Dim row As APPCCDataSet1.HS12Row

        row = APPCCDataSet.HS12.NewHS12Row
        row.Codigo = CodigoU
        row.Detalle = "Divisora"
        row.Observacíon = ""
        row.Satisfactorio = False


        APPCCDataSet.HS12.Rows.Add(row)

        Dim row2 As APPCCDataSet1.HS12Row

        row2 = APPCCDataSet.HS12.NewHS12Row
        row2.Codigo = CodigoU
        row2.Detalle = "Moldeadora"
        row2.Observacíon = ""
        row2.Satisfactorio = False

        APPCCDataSet.HS12.Rows.Add(row2)

    End Sub
    ''' <summary>
    ''' The Pasado flags are saved before the replacement row is added, so the new row is not marked
    ''' by this pass.
    ''' </summary>
    Sub NuevoControl()
        Dim i As Integer
        Dim j As Integer
        Dim row As APPCCDataSet1.ControlRow

        ' Deleting unchanged rows only marks them, so the loop indexes do not shift.
        For i = 0 To APPCCDataSet.Control.Rows.Count - 1

            If APPCCDataSet.Control.Rows(i)("Codigo") = CodigoU Then
                APPCCDataSet.Control.Rows(i).Delete()

            End If
        Next i
        ControlTableAdapter.Update(APPCCDataSet.Control)
        ControlTableAdapter.Fill(APPCCDataSet.Control)

        For j = 0 To APPCCDataSet.Control.Rows.Count - 1

            ' Every row of the same report InformeU is flagged Pasado, not only rows with this
            ' code.
            If APPCCDataSet.Control.Rows(j)("Informe").ToString = InformeU Then

                APPCCDataSet.Control.Rows(j)("Pasado") = True
            End If


        Next j
        ControlTableAdapter.Update(APPCCDataSet.Control)
        ControlTableAdapter.Fill(APPCCDataSet.Control)

        row = APPCCDataSet.Control.NewControlRow
        row.Codigo = CodigoU
        row.Informe = InformeU

        row.Satisfactorio = SatisfactorioValue
        row.Responsable = ResponsableLogin
        row.Fecha = Date.Today.Date
        ' The pending task date is the next day, for example a record made on the 10th gets the
        ' 11th.
        row.TareaPendiente = DateAdd("d", 1, Date.Today.Date)

        row.MedidaCorrectiva = ""


        APPCCDataSet.Control.Rows.Add(row)
    End Sub
    Dim SatisfactorioValue As Boolean
    Dim faltaobservacion As Integer
    Dim x As Integer
    ''' <summary>
    ''' Per grid row: an unticked cell 4 makes the overall result False and then requires text in
    ''' cell 5; cell 3 must hold text in every row. A row with cell 4 ticked and cell 3 set to "A"
    ''' passes, while an unticked row whose cell 5 holds only spaces sets faltaobservacion to 1.
    ''' </summary>
    Sub Satisfactorio()
        SatisfactorioValue = True
        faltaobservacion = 0

        Dim i As Integer

        For i = 0 To DgControlPlagas.Rows.Count - 1
            If DgControlPlagas.Rows(i).Cells(4).Value = False Then
                SatisfactorioValue = False
                ' A DBNull cell is turned into "" so the Trim and ToString check below can run on
                ' it.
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


        Next i

    End Sub
End Class
