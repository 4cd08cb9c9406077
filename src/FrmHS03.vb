''' <summary>
''' Records a two-row inspection (physico-chemical and microbiological) for the code in CodigoHS03
''' and logs it in the Control table. Button captions act as the form's state: BtnNuevo moves from
''' "&amp;Nuevo Registro" or "&amp;Modificar Registro" to "&amp;Guardar" and back, while BtnCancelar
''' switches between "&amp;Cancelar" and "&amp;Cerrar". Field x is 0 when a Control row already
''' exists for the code and 1 otherwise, and decides which caption returns after a cancel. On save,
''' Satisfactorio checks the grid first, then NuevoControl replaces the Control entry, and both
''' tables are written back and reloaded.
''' </summary>
Public Class FrmHS03
    Dim SatisfactorioValue As Boolean
    Dim faltaobservacion As Integer
    Dim x As Integer

    Private Sub FrmHS03_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Me.HS03TableAdapter.Fill(Me.AppccDataSet.HS03)
        Me.ControlTableAdapter.Fill(Me.AppccDataSet.Control)

        LbResponsable.Text = ResponsableLogin
        LbFecha.Text = Date.Today.Date
        ' Limits the grid to the rows of the current code only.
        HS03BindingSource.Filter = "codigo ='" & CodigoHS03 & "'"
        DgHS03.RowsDefaultCellStyle.BackColor = Color.White
        DgHS03.AlternatingRowsDefaultCellStyle.BackColor = Color.AliceBlue

        ' x starts at 1 and drops to 0 if any Control row carries this code, so an existing record
        ' opens in modify mode.
        x = 1
        For numfila = 0 To Me.AppccDataSet.Control.Rows.Count - 1
            If AppccDataSet.Control.Rows(numfila).Item("Codigo") = CodigoHS03 Then
                x = 0
                BtnNuevo.Text = "&Modificar Registro"
            End If
        Next

    End Sub

    Private Sub BtnCancelar_Click(sender As System.Object, e As System.EventArgs) Handles BtnCancelar.Click

        If BtnCancelar.Text = "&Cerrar" Then
            FrmIngInforme.Enabled = True
            FrmIngInforme.Focus()
            Me.Close()
        ElseIf BtnCancelar.Text = "&Cancelar" Then
            BtnCancelar.Text = "&Cerrar"
            DgHS03.Enabled = False
            If x = 0 Then
                BtnNuevo.Text = "&Modificar Registro"
            Else
                BtnNuevo.Text = "&Nuevo Registro"
            End If
            ' Reloads both tables from the database so the grid shows stored data again instead of
            ' the abandoned edits.
            Me.ControlTableAdapter.Fill(Me.AppccDataSet.Control)
            Me.HS03TableAdapter.Fill(Me.AppccDataSet.HS03)
        End If

    End Sub

    Private Sub Satisfactorio()
        SatisfactorioValue = True          'Verifica que esten todos los campos OK.
        faltaobservacion = 0                    'Averigua si falta algun dato de observacion en registros no satisfactorios 
        For fila = 0 To DgHS03.Rows.Count - 1
            ' Column 3 holds the satisfactory flag and column 4 the observation. For example, a
            ' row with column 3 False and observation "  " trims to "", so faltaobservacion
            ' becomes 1 and the save is refused.
            If DgHS03.Rows(fila).Cells(3).Value = False Then
                SatisfactorioValue = False
                ' A null observation is turned into "" first so that Trim receives a string.
                If DgHS03.Rows(fila).Cells(4).Value Is DBNull.Value Then
                    DgHS03.Rows(fila).Cells(4).Value = ""
                End If
                If Trim(DgHS03.Rows(fila).Cells(4).Value).ToString = "" Then
                    faltaobservacion = 1
                End If
            End If
        Next

    End Sub

    Private Sub NuevoControl()
        Dim row As APPCCDataSet1.ControlRow

        'Eliminar ControlPasado
        For numfila = 0 To Me.AppccDataSet.Control.Rows.Count - 1
            If AppccDataSet.Control.Rows(numfila).Item("Codigo") = CodigoHS03 Then
                ' Delete only marks the row as deleted and keeps it in the collection until
                ' Update, so the loop's indexes stay valid.
                Me.AppccDataSet.Control.Rows(numfila).Delete()
            End If
        Next

        Me.ControlTableAdapter.Update(Me.AppccDataSet.Control)
        Me.ControlTableAdapter.Fill(Me.AppccDataSet.Control)

        'Establecer Pasado verdadero, a último control Programa PCH,  de tipo HS-AP
        For numfila = 0 To Me.AppccDataSet.Control.Rows.Count - 1
            ' Marks every earlier "HS - AP - 03" control as past before the new one is added.
            If AppccDataSet.Control.Rows(numfila).Item("Informe").ToString = "HS - AP - 03" Then
                AppccDataSet.Control.Rows(numfila).Item("Pasado") = True
            End If
        Next

        Me.ControlTableAdapter.Update(Me.AppccDataSet.Control)
        Me.ControlTableAdapter.Fill(Me.AppccDataSet.Control)

        'Insertar en Control
        row = AppccDataSet.Control.NewControlRow
        row.Codigo = CodigoHS03
        row.Informe = "HS - AP - 03"
        row.Satisfactorio = SatisfactorioValue
        row.Responsable = ResponsableLogin
        row.Fecha = Date.Today.Date
        ' The pending task falls 15 days after today; an entry made on the 1st is due on the 16th.
        row.TareaPendiente = DateAdd("d", 15, Date.Today.Date)
        row.MedidaCorrectiva = ""
        ' The row is only added in memory; the Update in BtnNuevo_Click writes it to the database.
        AppccDataSet.Control.Rows.Add(row)

    End Sub

    Private Sub NuevoControlPlagas()

        'Agrego fila para observaciones
        Dim RowRD As APPCCDataSet1.HS03Row
        ' Both new rows start unsatisfactory with an empty observation, so the user must tick them
        ' or explain them before a save is accepted.
        RowRD = AppccDataSet.HS03.NewHS03Row
        With RowRD
            .Codigo = CodigoHS03
            .Detalle = "Fisico químico"
            .Satisfactorio = False
            .Observacion = ""
        End With
        AppccDataSet.HS03.Rows.Add(RowRD)

        'Agrego fila para observaciones
        Dim RowAP As APPCCDataSet1.HS03Row
        RowAP = AppccDataSet.HS03.NewHS03Row
        With RowAP
            .Codigo = CodigoHS03
            .Detalle = "Microbiologico"
            .Satisfactorio = False
            .Observacion = ""
        End With
        AppccDataSet.HS03.Rows.Add(RowAP)

    End Sub

    Private Sub BtnNuevo_Click(sender As System.Object, e As System.EventArgs) Handles BtnNuevo.Click

        If BtnNuevo.Text = "&Nuevo Registro" Then
            NuevoControlPlagas()
            DgHS03.Enabled = True
            BtnNuevo.Text = "&Guardar"
            BtnCancelar.Text = "&Cancelar"
            x = 1
            DgHS03.Focus()

        ElseIf BtnNuevo.Text = "&Guardar" Then

            Satisfactorio()

            ' Saving goes ahead only when every unsatisfactory row has an observation.
            If faltaobservacion = 0 Then

                BtnCancelar.Text = "&Cerrar"
                x = 0
                DgHS03.Enabled = False
                BtnNuevo.Text = "&Modificar Registro"
                NuevoControl()

                Me.HS03BindingSource.EndEdit()
                Me.HS03TableAdapter.Update(Me.AppccDataSet.HS03)
                Me.ControlTableAdapter.Update(Me.AppccDataSet.Control)
                Me.ControlTableAdapter.Fill(Me.AppccDataSet.Control)
                Me.HS03TableAdapter.Fill(Me.AppccDataSet.HS03)

                ' Reloads the query table on FrmAPPCC so the main form shows the new control.
                FrmAPPCC.ConsultaTableAdapter.Fill(FrmAPPCC.AppccDataSet.Consulta)
            Else
                MsgBox("Unas o mas controles está fuera de rango,  por favor ingresa la respectiva observación", MsgBoxStyle.Exclamation, "Falta Observación")
            End If

        ElseIf BtnNuevo.Text = "&Modificar Registro" Then
            ' x = 0 so that a later cancel restores the "&Modificar Registro" caption.
            x = 0
            DgHS03.Enabled = True
            BtnNuevo.Text = "&Guardar"
            BtnCancelar.Text = "&Cancelar"
            DgHS03.Focus()


        End If
    End Sub
End Class
