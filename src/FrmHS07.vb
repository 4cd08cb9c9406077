''' <summary>
''' A checklist form for the hygiene items of the inspection code in ModAPPCC.CodigoHS07. It keeps
''' HS07 detail rows and a Control summary row in APPCCDataSet, and the grid shows only the rows for
''' that code. The captions of BtnNuevo and BtnCancelar act as the form's state: new, save, modify,
''' cancel and close. On save, Satisfactorio checks the grid first, then NuevoControl replaces the
''' summary row, and both tables are written to the database and reloaded. x records whether a
''' summary row exists, and Cancel reads it to restore the right caption.
''' </summary>
Public Class FrmHS07
    ''' <summary>
    ''' Set by Satisfactorio to False when any grid row has an unchecked cell in columns 4 to 7;
    ''' NuevoControl copies it into the new Control row.
    ''' </summary>
    Dim SatisfactorioValue As Boolean
    ''' <summary>
    ''' Set to 1 by Satisfactorio when a failed row has a blank observation in cell 8; saving goes
    ''' ahead only when it is 0.
    ''' </summary>
    Dim faltaobservacion As Integer
    ''' <summary>
    ''' 0 when a Control row exists for the code or is being modified, 1 when none exists yet; read
    ''' by the Cancel branch.
    ''' </summary>
    Dim x As Integer

    Private Sub FrmHS07_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.ControlTableAdapter.Fill(Me.APPCCDataSet.Control)
        Me.HS07TableAdapter.Fill(Me.APPCCDataSet.HS07)
        LbResponsable.Text = ModAPPCC.ResponsableLogin
        LbFecha.Text = Date.Today.Date
        ' Limits the bound HS07 rows to the current code, so rows of other codes stay loaded but
        ' hidden.
        Me.BindingSource.Filter = "codigo ='" & ModAPPCC.CodigoHS07 & "'"
        Me.DgControlPlagas.RowsDefaultCellStyle.BackColor = Color.White
        Me.DgControlPlagas.AlternatingRowsDefaultCellStyle.BackColor = Color.AliceBlue
        ' Starts as "no record" and switches to modify mode if any Control row matches the code;
        ' the loop does not stop at the first match.
        x = 1
        Dim fila As Integer
        For fila = 0 To Me.APPCCDataSet.Control.Rows.Count - 1
            If Me.APPCCDataSet.Control.Rows(fila)("Codigo") = ModAPPCC.CodigoHS07 Then
                x = 0
                BtnNuevo.Text = "&Modificar Registro"
            End If
        Next
        Dim j As Integer
        ' Numbers the visible rows from 1 in column 1, for display only; three rows get 1, 2 and
        ' 3.
        For j = 0 To Me.DgControlPlagas.Rows.Count - 1
            Me.DgControlPlagas.Rows(j).Cells(1).Value = j + 1
        Next
    End Sub

    Private Sub BtnCancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCancelar.Click
        If BtnCancelar.Text = "&Cerrar" Then
            ' FrmIngInforme is re-enabled and focused before this form closes.
            FrmIngInforme.Enabled = True
            FrmIngInforme.Focus()
            Me.Close()
            Exit Sub
        ElseIf BtnCancelar.Text = "&Cancelar" Then
            BtnCancelar.Text = "&Cerrar"
            Me.DgControlPlagas.Enabled = False
            If x = 0 Then
                BtnNuevo.Text = "&Modificar Registro"
            Else
                BtnNuevo.Text = "&Nuevo Registro"
            End If
            ' Reloading from the database replaces the in-memory tables, so the grid shows the
            ' stored data again instead of the edits.
            Me.ControlTableAdapter.Fill(Me.APPCCDataSet.Control)
            Me.HS07TableAdapter.Fill(Me.APPCCDataSet.HS07)
        End If
    End Sub

    Private Sub BtnNuevo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnNuevo.Click
        If BtnNuevo.Text = "&Nuevo Registro" Then
            NuevoControlPlagas()
            Me.DgControlPlagas.Enabled = True
            BtnNuevo.Text = "&Guardar"
            BtnCancelar.Text = "&Cancelar"
            x = 1

            Me.DgControlPlagas.Focus()

        ElseIf BtnNuevo.Text = "&Guardar" Then
            ' Must run before NuevoControl, which copies SatisfactorioValue into the summary row.
            Satisfactorio()
            If faltaobservacion = 0 Then
                BtnCancelar.Text = "&Cerrar"
                x = 0
                Me.DgControlPlagas.Enabled = False
                BtnNuevo.Text = "&Modificar Registro"
                NuevoControl()
                ' EndEdit commits the cell still being edited into HS07, so the following Update
                ' writes it. HS07 is written before Control, and both are then reloaded.
                Me.BindingSource.EndEdit()
                HS07TableAdapter.Update(APPCCDataSet.HS07)
                ControlTableAdapter.Update(Me.APPCCDataSet.Control)
                Me.ControlTableAdapter.Fill(Me.APPCCDataSet.Control)
                Me.HS07TableAdapter.Fill(Me.APPCCDataSet.HS07)

                ' Refreshes the query table on FrmAPPCC so the new summary appears there.
                FrmAPPCC.ConsultaTableAdapter.Fill(FrmAPPCC.AppccDataSet.Consulta)

            Else
                MsgBox("Una o más areas no son satisfactorias, por favor ingrese la respectiva observación.", MsgBoxStyle.Exclamation, "HACCP - LanlaLin")
                ' The form stays in edit mode with the Guardar caption, so the user can add
                ' observations and save again.
                Exit Sub
            End If

        ElseIf BtnNuevo.Text = "&Modificar Registro" Then

            x = 0
            Me.DgControlPlagas.Enabled = True
            BtnNuevo.Text = "&Guardar"
            BtnCancelar.Text = "&Cancelar"

            Me.DgControlPlagas.Focus()

        End If
    End Sub

    ''' <summary>
    ''' Adds twelve HS07 rows with fixed Detalle text, an empty Observación and the current code.
    ''' They stay in memory until the save branch calls Update.
    ''' </summary>
    Private Sub NuevoControlPlagas()
        Dim ControlPlagas As APPCCDataSet1.HS07Row
        ControlPlagas = APPCCDataSet.HS07.NewHS07Row
        ControlPlagas.Codigo = ModAPPCC.CodigoHS07
        ControlPlagas.Detalle = "Limpios"
        ControlPlagas.Observación = ""
        APPCCDataSet.HS07.Rows.Add(ControlPlagas)

        Dim Vestuario As APPCCDataSet1.HS07Row
        Vestuario = APPCCDataSet.HS07.NewHS07Row
        Vestuario.Codigo = ModAPPCC.CodigoHS07
        Vestuario.Detalle = "Desinfectados"
        Vestuario.Observación = ""
        APPCCDataSet.HS07.Rows.Add(Vestuario)


        Dim POT As APPCCDataSet1.HS07Row
        POT = APPCCDataSet.HS07.NewHS07Row
        POT.Codigo = ModAPPCC.CodigoHS07
        POT.Detalle = "Ordenados"
        POT.Observación = ""
        APPCCDataSet.HS07.Rows.Add(POT)


        Dim GL As APPCCDataSet1.HS07Row
        GL = APPCCDataSet.HS07.NewHS07Row
        GL.Codigo = ModAPPCC.CodigoHS07
        GL.Detalle = "Ausencia de basura"
        GL.Observación = ""
        APPCCDataSet.HS07.Rows.Add(GL)

        Dim GH As APPCCDataSet1.HS07Row
        GH = APPCCDataSet.HS07.NewHS07Row
        GH.Codigo = ModAPPCC.CodigoHS07
        GH.Detalle = "Ausencia de empozamiento de agua"
        GH.Observación = ""
        APPCCDataSet.HS07.Rows.Add(GH)

        Dim PM As APPCCDataSet1.HS07Row
        PM = APPCCDataSet.HS07.NewHS07Row
        PM.Codigo = ModAPPCC.CodigoHS07
        PM.Detalle = "Ausencia de alimentos"
        PM.Observación = ""
        APPCCDataSet.HS07.Rows.Add(PM)


        Dim TI As APPCCDataSet1.HS07Row
        TI = APPCCDataSet.HS07.NewHS07Row
        TI.Codigo = ModAPPCC.CodigoHS07
        TI.Detalle = "Cuenta con jabón líquido"
        TI.Observación = ""
        APPCCDataSet.HS07.Rows.Add(TI)


        Dim FVT As APPCCDataSet1.HS07Row
        FVT = APPCCDataSet.HS07.NewHS07Row
        FVT.Codigo = ModAPPCC.CodigoHS07
        FVT.Detalle = "Cuenta con papel toalla"
        FVT.Observación = ""
        APPCCDataSet.HS07.Rows.Add(FVT)

        Dim HADS As APPCCDataSet1.HS07Row
        HADS = APPCCDataSet.HS07.NewHS07Row
        HADS.Codigo = ModAPPCC.CodigoHS07
        HADS.Detalle = "Inodoros operativos"
        HADS.Observación = ""
        APPCCDataSet.HS07.Rows.Add(HADS)

        Dim TPBSB As APPCCDataSet1.HS07Row
        TPBSB = APPCCDataSet.HS07.NewHS07Row
        TPBSB.Codigo = ModAPPCC.CodigoHS07
        TPBSB.Detalle = "Urinarios operativos"
        TPBSB.Observación = ""
        APPCCDataSet.HS07.Rows.Add(TPBSB)


        Dim CRDS As APPCCDataSet1.HS07Row
        CRDS = APPCCDataSet.HS07.NewHS07Row
        CRDS.Codigo = ModAPPCC.CodigoHS07
        CRDS.Detalle = "Lavamanos operativos"
        CRDS.Observación = ""
        APPCCDataSet.HS07.Rows.Add(CRDS)

        Dim FVT1 As APPCCDataSet1.HS07Row
        FVT1 = APPCCDataSet.HS07.NewHS07Row
        FVT1.Codigo = ModAPPCC.CodigoHS07
        FVT1.Detalle = "Duchas operativos"
        FVT1.Observación = ""
        APPCCDataSet.HS07.Rows.Add(FVT1)

        ' Renumbers column 1 so the new rows get consecutive numbers.
        Dim j As Integer
        For j = 0 To Me.DgControlPlagas.Rows.Count - 1
            Me.DgControlPlagas.Rows(j).Cells(1).Value = j + 1
        Next
    End Sub

    ''' <summary>
    ''' Rebuilds the summary for the code in three passes, each saved and reloaded before the next.
    ''' </summary>
    Private Sub NuevoControl()
        Dim Control As APPCCDataSet1.ControlRow

        Dim fila As Integer
        ' Delete only marks loaded rows as deleted, so they stay in the collection and the forward
        ' index stays valid. The Update then removes them from the database.
        For fila = 0 To Me.APPCCDataSet.Control.Rows.Count - 1
            If Me.APPCCDataSet.Control.Rows(fila)("Codigo") = ModAPPCC.CodigoHS07 Then
                APPCCDataSet.Control.Rows(fila).Delete()
            End If
        Next
        ControlTableAdapter.Update(Me.APPCCDataSet.Control)
        Me.ControlTableAdapter.Fill(Me.APPCCDataSet.Control)

        Dim j As Integer
        ' Sets Pasado to True on every Control row of report "HS - AP - 07", for all codes and not
        ' only the current one.
        For j = 0 To Me.APPCCDataSet.Control.Rows.Count - 1
            If Me.APPCCDataSet.Control.Rows(j)("Informe").ToString = "HS - AP - 07" Then
                Me.APPCCDataSet.Control.Rows(j)("Pasado") = True
            End If
        Next
        ControlTableAdapter.Update(Me.APPCCDataSet.Control)
        Me.ControlTableAdapter.Fill(Me.APPCCDataSet.Control)

        Control = APPCCDataSet.Control.NewControlRow
        Control.Codigo = ModAPPCC.CodigoHS07
        Control.Informe = "HS - AP - 07"
        Control.Satisfactorio = SatisfactorioValue
        Control.Responsable = ModAPPCC.ResponsableLogin
        Control.Fecha = Date.Today.Date
        ' The pending-task date is three days after today; a save on the 10th gives the 13th.
        Control.TareaPendiente = DateAdd("d", 3, Date.Today.Date)
        Control.MedidaCorrectiva = ""

        ' This row is added but not saved here; the Control Update in BtnNuevo_Click writes it.
        APPCCDataSet.Control.Rows.Add(Control)
    End Sub

    ''' <summary>
    ''' Four passes check columns 4, 5, 6 and 7 in turn, and each pass applies the same observation
    ''' rule. For example, a row with column 5 unchecked and an observation of spaces gives
    ''' SatisfactorioValue False and faltaobservacion 1, so the save is refused. A row with column 6
    ''' unchecked and a real observation gives False, but the save is still allowed.
    ''' </summary>
    Private Sub Satisfactorio()
        SatisfactorioValue = True
        faltaobservacion = 0
        Dim fila As Integer
        For fila = 0 To Me.DgControlPlagas.Rows.Count - 1
            If Me.DgControlPlagas.Rows(fila).Cells(4).Value = False Then
                SatisfactorioValue = False
                ' A DBNull observation is replaced with an empty string so that Trim can compare
                ' it. This also leaves the cell holding "" rather than DBNull.
                If Me.DgControlPlagas.Rows(fila).Cells(8).Value Is DBNull.Value Then
                    Me.DgControlPlagas.Rows(fila).Cells(8).Value = ""
                End If
                If Trim(Me.DgControlPlagas.Rows(fila).Cells(8).Value) = "" Then
                    faltaobservacion = 1
                End If

            End If
        Next

        Dim j As Integer
        For j = 0 To Me.DgControlPlagas.Rows.Count - 1
            If Me.DgControlPlagas.Rows(j).Cells(5).Value = False Then
                SatisfactorioValue = False
                If Me.DgControlPlagas.Rows(j).Cells(8).Value Is DBNull.Value Then
                    Me.DgControlPlagas.Rows(j).Cells(8).Value = ""
                End If
                If Trim(Me.DgControlPlagas.Rows(j).Cells(8).Value) = "" Then
                    faltaobservacion = 1
                End If

            End If
        Next

        Dim k As Integer
        For k = 0 To Me.DgControlPlagas.Rows.Count - 1
            If Me.DgControlPlagas.Rows(k).Cells(6).Value = False Then
                SatisfactorioValue = False
                If Me.DgControlPlagas.Rows(k).Cells(8).Value Is DBNull.Value Then
                    Me.DgControlPlagas.Rows(k).Cells(8).Value = ""
                End If
                If Trim(Me.DgControlPlagas.Rows(k).Cells(8).Value) = "" Then
                    faltaobservacion = 1
                End If

            End If
        Next

        Dim l As Integer
        For l = 0 To Me.DgControlPlagas.Rows.Count - 1
            If Me.DgControlPlagas.Rows(l).Cells(7).Value = False Then
                SatisfactorioValue = False
                If Me.DgControlPlagas.Rows(l).Cells(8).Value Is DBNull.Value Then
                    Me.DgControlPlagas.Rows(l).Cells(8).Value = ""
                End If
                If Trim(Me.DgControlPlagas.Rows(l).Cells(8).Value) = "" Then
                    faltaobservacion = 1
                End If

            End If
        Next

    End Sub

    ''' <summary>
    ''' Sets data columns 3 to 6 to True on every HS07 row of the current code, the in-memory
    ''' counterpart of ticking those checks. Nothing is written to the database until the save
    ''' branch runs.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim fila As Integer
        For fila = 0 To Me.APPCCDataSet.HS07.Rows.Count - 1
            If Me.APPCCDataSet.HS07.Rows(fila)("Codigo") = ModAPPCC.CodigoHS07 Then

                Me.APPCCDataSet.HS07.Rows(fila).Item(3) = True
                Me.APPCCDataSet.HS07.Rows(fila).Item(5) = True
                Me.APPCCDataSet.HS07.Rows(fila).Item(4) = True
                Me.APPCCDataSet.HS07.Rows(fila).Item(6) = True


            End If
        Next
    End Sub

End Class
