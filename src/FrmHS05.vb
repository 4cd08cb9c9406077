''' <summary>
''' Loads, edits and saves a two-part checklist in table HS05, one part per code in CodigoHS051 and
''' CodigoHS052, with a summary row per part in table Control. On load, if no HS05 row has the first
''' code, a fixed set of checklist rows is created and saved at once, and x stays 0, so closing
''' before a successful save deletes them again. BtnNuevo switches between editing and saving.
''' Saving checks the grids through Satisfactorio, then NuevoControl replaces each code's Control
''' row, and both tables are written back and reloaded.
''' </summary>
Public Class FrmHS05
    ''' <summary>
    ''' Pass result of the first grid, set by Satisfactorio and copied into the first Control row by
    ''' NuevoControl; SatisfactorioValue2 does the same for the second grid.
    ''' </summary>
    Dim SatisfactorioValue As Boolean
    Dim SatisfactorioValue2 As Boolean
    ''' <summary>
    ''' Set to 1 by Satisfactorio when a failed row has a blank remark; any value other than 0
    ''' blocks saving.
    ''' </summary>
    Dim faltaobservacion As Integer
    Dim x As Integer
    '0 esta nuevo, 1 exist

    Private Sub FrmHS05_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Both tables must be filled before the scan below and before the grids bind through their
        ' binding sources.
        Me.HS05TableAdapter.Fill(Me.AppccDataSet.HS05)
        Me.ControlTableAdapter.Fill(Me.AppccDataSet.Control)

        LbResponsable.Text = ResponsableLogin
        LbFecha.Text = Date.Today.Date

        DgHS051.RowsDefaultCellStyle.BackColor = Color.White
        DgHS051.AlternatingRowsDefaultCellStyle.BackColor = Color.AliceBlue
        DgHS052.RowsDefaultCellStyle.BackColor = Color.White
        DgHS052.AlternatingRowsDefaultCellStyle.BackColor = Color.AliceBlue

        ' Each binding source shows only one code's rows, so the two grids split the same HS05
        ' table.
        HS05BindingSource1.Filter = "codigo ='" + CodigoHS051 + "'"
        HS05BindingSource2.Filter = "codigo ='" + CodigoHS052 + "'"
        x = 0
        ' Only the first code decides whether the record already exists; rows of the second code
        ' are not looked for.
        For i = 0 To AppccDataSet.HS05.Rows.Count - 1
            If AppccDataSet.HS05.Rows(i).Item("Codigo") = CodigoHS051 Then
                x = 1
                BtnNuevo.Text = "&Modificar Registro"
            End If
        Next
        ' The new rows are saved and reloaded right away, so the grids start from stored rows.
        If x = 0 Then
            NuevoHEU()
            HS05TableAdapter.Update(AppccDataSet.HS05)
            HS05TableAdapter.Fill(AppccDataSet.HS05)
        End If
    End Sub

    Private Sub BtnCancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCancelar.Click
        ' The caption doubles as the form's mode: "&Cerrar" in view mode, "&Cancelar" while
        ' editing.
        If BtnCancelar.Text = "&Cerrar" Then
            FrmIngInforme.Enabled = True
            FrmIngInforme.Focus()
            Me.Close()
            ' x is still 0 only when the rows were created on load and no save succeeded, so the
            ' checklist is removed from the database instead of being left behind.
            If x = 0 Then
                ' The rows were just filled, so Delete marks them instead of removing them, which
                ' keeps the loop's indices in step; Update then deletes them in the database.
                For i = 0 To AppccDataSet.HS05.Rows.Count - 1
                    If AppccDataSet.HS05.Rows(i).Item("Codigo") = CodigoHS051 Then
                        AppccDataSet.HS05.Rows(i).Delete()
                    End If
                Next
                HS05TableAdapter.Update(AppccDataSet.HS05)
                HS05TableAdapter.Fill(AppccDataSet.HS05)
                ' The second code is handled after a fresh Fill, so this loop walks only rows
                ' still in the table.
                For j = 0 To AppccDataSet.HS05.Rows.Count - 1
                    If AppccDataSet.HS05.Rows(j).Item("Codigo") = CodigoHS052 Then
                        AppccDataSet.HS05.Rows(j).Delete()
                    End If
                Next
                HS05TableAdapter.Update(AppccDataSet.HS05)
                HS05TableAdapter.Fill(AppccDataSet.HS05)
            End If
        ElseIf BtnCancelar.Text = "&Cancelar" Then
            BtnCancelar.Text = "&Cerrar"
            BtnNuevo.Text = "&Modificar Registro"
            Button1.Enabled = False

            DgHS051.Enabled = False
            DgHS052.Enabled = False

            Me.ControlTableAdapter.Fill(Me.AppccDataSet.Control)
            HS05TableAdapter.Fill(AppccDataSet.HS05)
        End If
    End Sub

    ''' <summary>
    ''' For each code, deletes that code's old Control rows, sets Pasado on every row of the same
    ''' report name, then adds one new row. The second new row is only added to the dataset; the
    ''' caller's Update saves it.
    ''' </summary>
    Private Sub NuevoControl()
        Dim CR As APPCCDataSet1.ControlRow
        Dim CR2 As APPCCDataSet1.ControlRow
        For i = 0 To AppccDataSet.Control.Rows.Count - 1
            If AppccDataSet.Control.Rows(i).Item("Codigo") = CodigoHS051 Then
                AppccDataSet.Control.Rows(i).Delete()
            End If
        Next
        ControlTableAdapter.Update(AppccDataSet.Control)
        ControlTableAdapter.Fill(AppccDataSet.Control)

        ' Marks every earlier row of this report as past, whatever its code; the row added below
        ' is not touched.
        For i = 0 To AppccDataSet.Control.Rows.Count - 1
            If AppccDataSet.Control.Rows(i).Item("Informe").ToString = "HS - AP - 05 - 1" Then
                AppccDataSet.Control.Rows(i).Item("Pasado") = True
            End If
        Next
        ControlTableAdapter.Update(AppccDataSet.Control)
        ControlTableAdapter.Fill(AppccDataSet.Control)

        CR = Me.AppccDataSet.Control.NewControlRow
        CR.Codigo = CodigoHS051
        CR.Informe = "HS - AP - 05 - 1"
        CR.Satisfactorio = SatisfactorioValue
        CR.Responsable = ResponsableLogin
        ' The pending task is due one day after today, so an inspection done on a Monday gives a
        ' Tuesday task.
        CR.TareaPendiente = DateAdd("d", 1, Date.Today.Date)
        CR.MedidaCorrectiva = ""
        CR.Fecha = Date.Today.Date
        Me.AppccDataSet.Control.Rows.Add(CR)

        ' The Update after this loop also writes CR, because it is still in the Added state.
        For i = 0 To AppccDataSet.Control.Rows.Count - 1
            If AppccDataSet.Control.Rows(i).Item("Codigo") = CodigoHS052 Then
                AppccDataSet.Control.Rows(i).Delete()
            End If
        Next
        ControlTableAdapter.Update(AppccDataSet.Control)
        ControlTableAdapter.Fill(AppccDataSet.Control)

        For i = 0 To AppccDataSet.Control.Rows.Count - 1
            If AppccDataSet.Control.Rows(i).Item("Informe").ToString = "HS - AP - 05 - 2" Then
                AppccDataSet.Control.Rows(i).Item("Pasado") = True
            End If
        Next
        ControlTableAdapter.Update(AppccDataSet.Control)
        ControlTableAdapter.Fill(AppccDataSet.Control)

        CR2 = Me.AppccDataSet.Control.NewControlRow
        CR2.Codigo = CodigoHS052
        CR2.Informe = "HS - AP - 05 - 2"
        CR2.Satisfactorio = SatisfactorioValue2
        CR2.Responsable = ResponsableLogin
        CR2.TareaPendiente = DateAdd("d", 1, Date.Today.Date)
        CR2.MedidaCorrectiva = ""
        CR2.Fecha = Date.Today.Date
        Me.AppccDataSet.Control.Rows.Add(CR2)
    End Sub
    ''' <summary>
    ''' Reads the grid cells directly, with column 3 as the pass flag and column 4 as the remark.
    ''' Example: the first grid has one unchecked row with the remark "roto", and the second grid is
    ''' all checked. This gives SatisfactorioValue False, SatisfactorioValue2 True and
    ''' faltaobservacion 0, so the save goes ahead.
    ''' </summary>
    Private Sub Satisfactorio()
        SatisfactorioValue = True
        SatisfactorioValue2 = True
        faltaobservacion = 0
        For i = 0 To DgHS051.Rows.Count - 1
            ' A null remark becomes an empty string so that Trim below works on text.
            If DgHS051.Rows(i).Cells(4).Value Is DBNull.Value Then
                DgHS051.Rows(i).Cells(4).Value = ""
            End If
            If DgHS051.Rows(i).Cells(3).Value = False Then
                SatisfactorioValue = False
                If Trim(DgHS051.Rows(i).Cells(4).Value) = "" Then
                    faltaobservacion = 1
                End If
            End If
        Next
        For j = 0 To DgHS052.Rows.Count - 1
            If DgHS052.Rows(j).Cells(4).Value Is DBNull.Value Then
                DgHS052.Rows(j).Cells(4).Value = ""
            End If
            If DgHS052.Rows(j).Cells(3).Value = False Then
                SatisfactorioValue2 = False
                If Trim(DgHS052.Rows(j).Cells(4).Value) = "" Then
                    faltaobservacion = 1
                End If
            End If
        Next
    End Sub
    ''' <summary>
    ''' Sets every row of both codes to satisfactory in the dataset only; it is enabled only in edit
    ''' mode and is saved by a later Guardar.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        For i = 0 To AppccDataSet.HS05.Rows.Count - 1
            If AppccDataSet.HS05.Rows(i).Item("Codigo") = CodigoHS051 Then
                AppccDataSet.HS05.Rows(i).Item("Satisfactorio") = True
            End If
            If AppccDataSet.HS05.Rows(i).Item("Codigo") = CodigoHS052 Then
                AppccDataSet.HS05.Rows(i).Item("Satisfactorio") = True
            End If
        Next
    End Sub
    ''' <summary>
    ''' Adds six items under the first code and four under the second, each unsatisfactory with an
    ''' empty remark. Nothing is saved here; the caller runs Update and Fill.
    ''' </summary>
    Private Sub NuevoHEU()
        Dim Tabla1, Tabla11, Tabla12, Tabla13 As APPCCDataSet1.HS05Row
        Dim Tabla2 As APPCCDataSet1.HS05Row
        Dim Tabla21, Tabla22, Tabla23 As APPCCDataSet1.HS05Row
        Dim TablaAux As APPCCDataSet1.HS05Row
        Dim TablaAux2 As APPCCDataSet1.HS05Row
        TablaAux = AppccDataSet.HS05.NewHS05Row
        TablaAux.Codigo = CodigoHS051
        TablaAux.Detalle = "Con bolsas"
        TablaAux.Satisfactorio = False
        TablaAux.Observacion = ""
        AppccDataSet.HS05.Rows.Add(TablaAux)

        TablaAux2 = AppccDataSet.HS05.NewHS05Row
        TablaAux2.Codigo = CodigoHS051
        TablaAux2.Detalle = "Con tapas"
        TablaAux2.Satisfactorio = False
        TablaAux2.Observacion = ""
        AppccDataSet.HS05.Rows.Add(TablaAux2)

        Tabla1 = AppccDataSet.HS05.NewHS05Row
        Tabla1.Codigo = CodigoHS051
        Tabla1.Detalle = "Limpios"
        Tabla1.Satisfactorio = False
        Tabla1.Observacion = ""
        AppccDataSet.HS05.Rows.Add(Tabla1)
        Tabla11 = AppccDataSet.HS05.NewHS05Row
        Tabla11.Codigo = CodigoHS051
        Tabla11.Detalle = "El color corresponde a la zona en que se encuentra"
        Tabla11.Satisfactorio = False
        Tabla11.Observacion = ""
        AppccDataSet.HS05.Rows.Add(Tabla11)
        Tabla12 = AppccDataSet.HS05.NewHS05Row
        Tabla12.Codigo = CodigoHS051
        Tabla12.Detalle = "Contenedor no saturado"
        Tabla12.Satisfactorio = False
        Tabla12.Observacion = ""
        AppccDataSet.HS05.Rows.Add(Tabla12)
        Tabla13 = AppccDataSet.HS05.NewHS05Row
        Tabla13.Codigo = CodigoHS051
        Tabla13.Detalle = "Vacios de basura"
        Tabla13.Satisfactorio = False
        Tabla13.Observacion = ""
        AppccDataSet.HS05.Rows.Add(Tabla13)

        Tabla2 = AppccDataSet.HS05.NewHS05Row
        Tabla2.Codigo = CodigoHS052
        Tabla2.Detalle = "Ordenada"
        Tabla2.Satisfactorio = False
        Tabla2.Observacion = ""
        AppccDataSet.HS05.Rows.Add(Tabla2)
        Tabla21 = AppccDataSet.HS05.NewHS05Row
        Tabla21.Codigo = CodigoHS052
        Tabla21.Detalle = "Limpios"
        Tabla21.Satisfactorio = False
        Tabla21.Observacion = ""
        AppccDataSet.HS05.Rows.Add(Tabla21)
        Tabla22 = AppccDataSet.HS05.NewHS05Row
        Tabla22.Codigo = CodigoHS052
        Tabla22.Detalle = "Ausencia de olores desagradables"
        Tabla22.Satisfactorio = False
        Tabla22.Observacion = ""
        AppccDataSet.HS05.Rows.Add(Tabla22)
        Tabla23 = AppccDataSet.HS05.NewHS05Row
        Tabla23.Codigo = CodigoHS052
        Tabla23.Detalle = "Contenedor no saturado"
        Tabla23.Satisfactorio = False
        Tabla23.Observacion = ""
        AppccDataSet.HS05.Rows.Add(Tabla23)
    End Sub
    ''' <summary>
    ''' The caption chooses the action: "&amp;Modificar Registro" opens the grids, and
    ''' "&amp;Guardar" checks and saves them.
    ''' </summary>
    Private Sub BtnNuevo_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnNuevo.Click
        If BtnNuevo.Text = "&Modificar Registro" Then
            DgHS051.Enabled = True
            DgHS052.Enabled = True

            BtnNuevo.Text = "&Guardar"
            BtnCancelar.Text = "&Cancelar"
            DgHS051.Focus()
            Button1.Enabled = True

        ElseIf BtnNuevo.Text = "&Guardar" Then
            ' Must run first so that faltaobservacion and both pass flags match the current grid
            ' contents.
            Satisfactorio()
            If faltaobservacion = 0 Then
                BtnCancelar.Text = "&Cerrar"
                ' Marks the record as saved, so closing no longer deletes its checklist rows.
                x = 1
                Button1.Enabled = False
                DgHS051.Enabled = False
                DgHS052.Enabled = False

                BtnNuevo.Text = "&Modificar Registro"
                NuevoControl()
                ' Commits pending grid edits into the dataset so that the Update below writes
                ' them.
                HS05BindingSource1.EndEdit()
                HS05BindingSource2.EndEdit()
                HS05TableAdapter.Update(AppccDataSet.HS05)
                ' Saves the second Control row, which NuevoControl only added to the dataset.
                ControlTableAdapter.Update(AppccDataSet.Control)
                ControlTableAdapter.Fill(AppccDataSet.Control)

                HS05TableAdapter.Fill(AppccDataSet.HS05)
                ' Reloads the query table on FrmAPPCC so that form shows the new result.
                FrmAPPCC.ConsultaTableAdapter.Fill(FrmAPPCC.AppccDataSet.Consulta)

            Else
                ' The form stays in edit mode so the missing remarks can be entered.
                MsgBox("Una o más areas no son satisfactorios, por favor ingrese la respectiva observación", MsgBoxStyle.Exclamation, "Falta Observación")
            End If
        End If
    End Sub

End Class
