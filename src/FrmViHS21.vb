' Shows one month of customer complaints from the HS21 table for review and lets the user record a
' corrective measure (MC) that marks a complaint as visado. Filtro turns the shared Año and Mes
' fields into a BindingSource filter and paints pending rows yellow. The month buttons shift those
' fields and call Filtro again. llenartexto copies the current grid row into the text boxes and
' keeps its key in id, which BtnVisar uses to find the row to save. After a save, NuevoControl
' rewrites the current user's Control row with a count of complaints still lacking MC.
Imports System.Windows

Public Class FrmViHS21
    ''' <summary>
    ''' Viewed month and year start at today's and are changed only by the two month buttons.
    ''' </summary>
    Dim Año As Integer = Date.Today.Year
    Dim Mes As Integer = Date.Today.Month
    ''' <summary>
    ''' Column-0 key of the row last loaded by llenartexto, or 0 when the month has no rows.
    ''' </summary>
    Dim id As Integer
    ''' <summary>
    ''' Number of rows painted yellow by the last highlight pass.
    ''' </summary>
    Dim x1 As Integer
    Private Sub FrmViHS21_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Both tables are filled before Filtro, so the filter and the highlight loop run over
        ' loaded rows.
        Me.ControlTableAdapter.Fill(Me.APPCCDataSet.Control)
        Me.HS21TableAdapter.Fill(Me.APPCCDataSet.HS21)

        DgQuejas.DefaultCellStyle.BackColor = Color.White
        DgQuejas.AlternatingRowsDefaultCellStyle.BackColor = Color.AliceBlue
        Filtro()
        x1 = 0
        For i = 0 To DgQuejas.Rows.Count - 1
            If Trim(DgQuejas.Rows(i).Cells(5).Value) = "" Then
                DgQuejas.Rows(i).DefaultCellStyle.BackColor = Color.Yellow
                x1 = x1 + 1
            End If
        Next
        DgQuejas.Focus()
        llenartexto()
    End Sub
    Private Sub Filtro()
        Dim AñoBi As Integer = Año Mod 4
        Dim DiaF As Byte
        Dim Strin, Strin2 As String
        Dim mesBi As Byte = Mes Mod 2
        Dim i As Integer

        ' Days in month: before August, odd months have 31 and even months 30, except February,
        ' which has 29 when Año Mod 4 is 0 and 28 otherwise. From August on, even months have 31
        ' and odd ones 30, so Mes 9 gives DiaF 30 and Mes 8 gives 31.
        If Mes < 8 Then
            If mesBi <> 0 Then
                DiaF = 31
            ElseIf Mes <> 2 Then
                DiaF = 30
            ElseIf Mes = 2 Then
                If (AñoBi = 0) Then
                    DiaF = 29
                Else
                    DiaF = 28
                End If
            End If
        Else
            If mesBi = 0 Then
                DiaF = 31
            Else
                DiaF = 30
            End If
        End If
        ' Filters Hora from day 1 to DiaF, written day/month/year, so Mes 4 gives a range from
        ' '1/4/…' to '30/4/…'.
        Strin = "(Hora >= '1/" & Mes & "/" & Año & "'"
        Strin2 = " And Hora <= '" & DiaF & "/" & Mes & "/" & Año & "')"
        Me.Text = "Visado de Quejas de Clientes - " & StrConv(MonthName(Mes), VbStrConv.ProperCase) & " del " & Año


        Me.BindingSource.Filter = Strin & Strin2
        Me.BindingSource.Sort = "Hora"

        ' Rows whose cell 5 (the value shown in TxMC) is blank are painted yellow and counted, so
        ' pending complaints stand out after every refilter.
        x1 = 0
        For i = 0 To DgQuejas.Rows.Count - 1
            If Trim(DgQuejas.Rows(i).Cells(5).Value) = "" Then
                DgQuejas.Rows(i).DefaultCellStyle.BackColor = Color.Yellow
                x1 = x1 + 1
            End If
        Next


    End Sub

    Private Sub BtnAnterior_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnAnterior.Click
        ' January wraps to December of the previous year, keeping Mes in 1 to 12.
        If Mes = 1 Then
            Mes = 12
            Año = Año - 1
        Else 
            Mes = Mes - 1
        End If
        Filtro()
        llenartexto()
    End Sub

    Private Sub BtnSiguiente_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSiguiente.Click
        ' December wraps to January of the next year.
        If Mes = 12 Then
            Mes = 1
            Año = Año + 1
        Else 
            Mes = Mes + 1
        End If
        Filtro()
        llenartexto()
    End Sub
    ''' <summary>
    ''' Scans every loaded HS21 row, not only the viewed month. It skips rows with a blank
    ''' Observación and counts those with a blank MC. With 3 observations of which 1 lacks MC, the
    ''' message reads "Hay 1 sin visar" and Visado is False; Visado stays True only when none are
    ''' pending.
    ''' </summary>
    Private Sub NuevoControl()

        Dim Pendiente As Boolean

        For i = 0 To Me.APPCCDataSet.Control.Rows.Count - 1
            Pendiente = True
            Dim x As Integer = 0
            If APPCCDataSet.Control.Rows(i).Item("Codigo") = ModAPPCC.CodigoU Then
                For N = 0 To Me.APPCCDataSet.HS21.Rows.Count - 1
                    If Trim(APPCCDataSet.HS21.Rows(N).Item("Observación").ToString) = "" Then
                        Continue For
                    ElseIf Trim(APPCCDataSet.HS21.Rows(N).Item("MC").ToString) = "" Then
                        Pendiente = False
                        x = x + 1
                    End If
                Next

                Me.APPCCDataSet.Control.Rows(i).Item("Fecha") = Date.Today.Date
                Me.APPCCDataSet.Control.Rows(i).Item("TareaPendiente") = DateAdd("d", 15, Date.Today.Date)
                Me.APPCCDataSet.Control.Rows(i).Item("MedidaCorrectiva") = "Hay " & x & " sin visar"
                Me.APPCCDataSet.Control.Rows(i).Item("Visado") = Pendiente
            End If
        Next
        Me.ControlTableAdapter.Update(Me.APPCCDataSet.Control)
        Me.ControlTableAdapter.Fill(Me.APPCCDataSet.Control)

    End Sub
    Private Sub BtnVisar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnVisar.Click
        ' The button text holds the edit state: the first press unlocks TxMC and turns the button
        ' into Guardar, and the second press saves.
        If BtnVisar.Text = "&Visar o Modificar Visado" Then
            BtnCancelar.Text = "&Cancelar"
            TxMC.ReadOnly = False
            BtnVisar.Text = "&Guardar"
        ElseIf BtnVisar.Text = "&Guardar" Then
            ' A blank measure stops the save and leaves edit mode open.
            If Trim(TxMC.Text) = "" Then
                MsgBox("La queja necesita solución, por favor escriba la respectiva medida correctiva", MsgBoxStyle.Exclamation, "Falta Observación")
                Exit Sub
            End If
            BtnVisar.Text = "&Visar o Modificar Visado"
            BtnCancelar.Text = "&Cerrar"
            TxMC.ReadOnly = 1
            ' Finds the row by the id set in llenartexto, so the save goes to the row that was
            ' current when the fields were last loaded.
            For i = 0 To APPCCDataSet.HS21.Rows.Count - 1
                If APPCCDataSet.HS21.Rows(i)(0) = id Then
                    APPCCDataSet.HS21.Rows(i).Item("MC") = Me.TxMC.Text
                    APPCCDataSet.HS21.Rows(i).Item("Visado") = True
                End If
            Next

            ' HS21 is saved and reloaded before NuevoControl, so its count sees the new MC.
            ' FrmAPPCC's Consulta table is then refilled.
            HS21TableAdapter.Update(Me.APPCCDataSet.HS21)
            HS21TableAdapter.Fill(Me.APPCCDataSet.HS21)
            Filtro()
            NuevoControl()
            ControlTableAdapter.Update(Me.APPCCDataSet.Control)
            ControlTableAdapter.Fill(Me.APPCCDataSet.Control)
            FrmAPPCC.ConsultaTableAdapter.Fill(FrmAPPCC.AppccDataSet.Consulta)
            Filtro()
        End If

    End Sub
    Private Sub llenartexto()
        ' With no rows in the month the fields and id are cleared.
        If DgQuejas.Rows.Count - 1 >= 0 Then
            ' Cell 0 becomes id, the key BtnVisar saves against.
            MEFECHA.Text = DgQuejas.CurrentRow.Cells(2).Value
            TxOB.Text = DgQuejas.CurrentRow.Cells(4).Value
            TxCliente.Text = DgQuejas.CurrentRow.Cells(3).Value
            TxMC.Text = DgQuejas.CurrentRow.Cells(5).Value
            id = DgQuejas.CurrentRow.Cells(0).Value
        Else
            MEFECHA.Text = ""
            TxOB.Text = ""
            TxCliente.Text = ""
            TxMC.Text = ""
            id = 0
        End If
    End Sub
    Private Sub BtnCancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCancelar.Click
        ' Cerrar means no edit is open, so FrmAPPCC is re-enabled and focused before this form
        ' closes.
        If BtnCancelar.Text = "&Cerrar" Then


            FrmAPPCC.Enabled = True
            FrmAPPCC.Focus()
            Me.Close()
        Else
            Me.TxMC.ReadOnly = 1
            BtnCancelar.Text = "&Cerrar"
            ' Refilling both tables from the database drops unsaved dataset changes before the
            ' buttons return to their idle text.
            Me.HS21TableAdapter.Fill(Me.APPCCDataSet.HS21)
            Me.ControlTableAdapter.Fill(Me.APPCCDataSet.Control)
            BtnVisar.Text = "&Visar o Modificar Visado"
            TxMC.ReadOnly = 1
            Filtro()
        End If
    End Sub

    Private Sub DgQuejas_CellMouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles DgQuejas.CellMouseClick
        ' Every click and key event on the grid reloads the fields, so they follow the current row
        ' as the user moves through it.
        llenartexto()
    End Sub

    Private Sub DgQuejas_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DgQuejas.KeyDown
        llenartexto()
    End Sub

    Private Sub DgQuejas_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles DgQuejas.KeyPress
        llenartexto()
    End Sub

    Private Sub DgQuejas_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DgQuejas.KeyUp
        llenartexto()
    End Sub
End Class
