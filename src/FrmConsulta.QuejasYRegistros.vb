' Filters and browses a consultation form's record grids, each in either a month mode or a
' date-range mode. For the QC grid, FiltroQC builds a filter for BindingSource2 and a second
' expression with #-delimited dates, stored in ModAPPCC.FiltroInformeEx. It then calls
' LlenarTextoQC, which copies the current row into the detail boxes and stores its code in
' ModAPPCC.CodigoU. Every filter control's change event reruns FiltroQC, as do the previous and
' next month buttons that step MesQC and AñoQC, and Button17 opens FrmVistaQC only when CodigoU is
' not empty. The second group follows the same pattern with FiltroCon, MesCon/AñoCon and
' FrmVistaCon, and the remaining grid events refill fields through their own llenartexto routines.
Partial Public Class FrmConsulta
    Inherits System.Windows.Forms.Form

#Region "CONTROLES DE QC"

    ''' <summary>
    ''' Rebuilds both QC filters from the current mode and inputs, then refreshes the detail boxes.
    ''' The grid filter writes quoted day-first dates while FiltroInformeEx writes #-delimited
    ''' month-first dates, so any condition added to one must be added to the other in its own form.
    ''' </summary>
    Private Sub FiltroQC()
        ''Filtro para la lista 
        Dim FilOb As String
        Dim FilCli As String
        Dim FilMC As String
        Dim FilVi As String


        'Filtro para el Filtro
        Dim B As String
        Dim UD As Byte 'Ultimo dia del Mes
        Dim AñoB As Integer 'Verifica si es Bisiesto
        Dim MesB As Byte 'Guarda el residuo de dividir el mes por dos
        Dim Fil1 As String

        ' Month mode: the range covers all of MesQC in AñoQC, from day 1 to UD.
        If RbQC1.Checked = True Then
            UD = 30
            AñoB = AñoQC Mod 4
            MesB = MesQC Mod 2
            ' Months 1 to 7 have 31 days when odd and months 8 to 12 when even; February gets 29
            ' when AñoQC Mod 4 is 0, else 28. For example, MesQC 9 gives MesB 1 and so UD 30,
            ' while MesQC 8 gives UD 31.
            If MesQC < 8 Then
                If MesB <> 0 Then
                    UD = 31
                ElseIf MesQC <> 2 Then
                    UD = 30
                ElseIf MesQC = 2 Then
                    If AñoB = 0 Then
                        UD = 29
                    Else
                        UD = 28
                    End If
                End If
            Else
                If MesB = 0 Then
                    UD = 31
                ElseIf MesB <> 0 Then
                    UD = 30

                End If
            End If
            ' Each text condition is always added, and an empty box still contributes its
            ' condition, with the pattern '%%'.
            FilCli = " And (Cliente like '%" & FrmDatos.EscaparLike(TextBox9.Text) & "%')"
            FilOb = " And (Observación like '%" & FrmDatos.EscaparLike(TextBox10.Text) & "%')"
            FilMC = " And (MC like '%" & FrmDatos.EscaparLike(TextBox11.Text) & "%')"


            FilVi = ""
            ' Index 0 adds no Visado condition, 1 keeps rows with Visado True, 2 rows with it
            ' false; any other index, including -1 with nothing selected, also leaves FilVi empty.
            If ComboBox5.SelectedIndex = 0 Then
                FilVi = ""
            ElseIf ComboBox5.SelectedIndex = 1 Then
                FilVi = " And (Visado = True)"
            ElseIf ComboBox5.SelectedIndex = 2 Then
                FilVi = " And (Visado = false)"
            End If

            ' The grid bounds are written day first. For example, MesQC 3 with UD 31 gives (Hora
            ' >= '1/3/Y' And Hora <= '31/3/Y'); B opens the parenthesis and Fil1 closes it, so the
            ' two must stay paired.
            B = "(Hora >= '1/" & MesQC & "/" & AñoQC & "'"
            Fil1 = " And Hora <= '" & UD & "/" & MesQC & "/" & AñoQC & "')"

            'PARA LA VISTA ..........
            Label61.Text = StrConv(MonthName(MesQC), vbProperCase) & " del " & AñoQC

            ' The same month is repeated here with month-first # dates and BETWEEN, e.g. #3/01/Y#
            ' and #3/31/Y#, followed by the same text and Visado conditions.
            ModAPPCC.FiltroInformeEx = " (Hora between #" & MesQC & "/01/" & AñoQC & "# and #" & MesQC & "/" & UD & "/" & AñoQC _
            & "#)" & FilCli & FilOb & FilVi & FilMC
            BindingSource2.Filter = B & Fil1 & FilCli & FilOb & FilVi & FilMC

        Else

            ' Range mode builds the same text and Visado conditions as the month branch, with
            ' bounds taken from DtQC1 and DtQC2 instead of MesQC and AñoQC.
            FilCli = " And (Cliente like '%" & FrmDatos.EscaparLike(TextBox9.Text) & "%')"
            FilOb = " And (Observación like '%" & FrmDatos.EscaparLike(TextBox10.Text) & "%')"
            FilMC = " And (MC like '%" & FrmDatos.EscaparLike(TextBox11.Text) & "%')"

            FilVi = ""
            If ComboBox5.SelectedIndex = 0 Then
                FilVi = ""
            ElseIf ComboBox5.SelectedIndex = 1 Then
                FilVi = " And (Visado = True)"
            ElseIf ComboBox5.SelectedIndex = 2 Then
                FilVi = " And (Visado = false)"
            End If

            'Cadena para filtrar entre fechas. Base de datos SqlServer
            B = "(Hora >= '" & DtQC1.Value.Date & "'"
            ' The grid's lower bound uses only DtQC1's date, while this upper bound keeps DtQC2's
            ' full value, including its time of day.
            Fil1 = " And Hora <= '" & DtQC2.Value & "')"
            ' Format writes each date month first without its time, as Jet reads dates inside
            ' # marks, so the time part is dropped from this expression as from the grid's lower bound.
            ModAPPCC.FiltroInformeEx = " (Hora between #" & Format(DtQC1.Value, "M\/d\/yyyy") & "# and #" & Format(DtQC2.Value, "M\/d\/yyyy") & "#)" & FilCli _
            & FilOb & FilVi & FilMC
            BindingSource2.Filter = B & Fil1 & FilCli & FilOb & FilVi & FilMC

        End If


        ' Runs after the filter is set, so CodigoU and the boxes come from whatever row is current
        ' after filtering; Button17 relies on this to tell whether any row remains.
        LlenarTextoQC()
    End Sub

    ''' <summary>
    ''' Copies the current DgQC row into the detail fields and publishes its code in
    ''' ModAPPCC.CodigoU, which the open buttons test before showing a view.
    ''' </summary>
    Private Sub LlenarTextoQC()
        ' Cleared first so that an empty grid leaves CodigoU empty instead of holding the code of
        ' a row no longer shown.
        ModAPPCC.CodigoU = ""
        ' Rows.Count - 1 < 0 holds only when the grid has no rows.
        If DgQC.Rows.Count - 1 < 0 Then Exit Sub
        ' Cells are read by position: 1 goes to CodigoU, 2 to MeFechaQC, 4 to TxClienteQC, 5 to
        ' TxObQC and 6 to TxMCQC, with cell 3 unused. Reordering the grid's columns therefore
        ' changes what lands in each box.
        ModAPPCC.CodigoU = DgQC.CurrentRow.Cells(1).Value.ToString

        MeFechaQC.Text = DgQC.CurrentRow.Cells(2).Value.ToString
        TxClienteQC.Text = DgQC.CurrentRow.Cells(4).Value.ToString
        TxObQC.Text = DgQC.CurrentRow.Cells(5).Value.ToString
        TxMCQC.Text = DgQC.CurrentRow.Cells(6).Value.ToString

    End Sub

    ''' <summary>
    ''' Changing the Visado choice, or typing in any of the three text boxes, reruns the filter
    ''' immediately, once per keystroke.
    ''' </summary>
    Private Sub ComboBox5_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox5.SelectedIndexChanged
        FiltroQC()
    End Sub

    Private Sub TextBox9_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox9.TextChanged
        FiltroQC()
    End Sub

    Private Sub TextBox10_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox10.TextChanged
        FiltroQC()
    End Sub

    Private Sub TextBox11_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox11.TextChanged
        FiltroQC()
    End Sub

    ''' <summary>
    ''' Picker changes refilter even in month mode, where the pickers are disabled and the month
    ''' branch ignores their values.
    ''' </summary>
    Private Sub DtQC1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DtQC1.ValueChanged
        FiltroQC()
    End Sub

    Private Sub DtQC2_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DtQC2.ValueChanged
        FiltroQC()
    End Sub

    ''' <summary>
    ''' Month mode enables the previous/next month buttons and disables the pickers; range mode does
    ''' the reverse. Both radio handlers test RbQC1, so a mode switch, which raises CheckedChanged
    ''' on both buttons, sets the same state and runs the filter twice.
    ''' </summary>
    Private Sub RbQC1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RbQC1.CheckedChanged
        If RbQC1.Checked = True Then
            Button15.Enabled = True
            Button14.Enabled = True
            DtQC1.Enabled = False
            DtQC2.Enabled = False
        Else
            Button15.Enabled = False
            Button14.Enabled = False
            DtQC1.Enabled = True
            DtQC2.Enabled = True
        End If
        FiltroQC()
    End Sub

    Private Sub RbQC2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RbQC2.CheckedChanged
        If RbQC1.Checked = True Then
            Button15.Enabled = True
            Button14.Enabled = True
            DtQC1.Enabled = False
            DtQC2.Enabled = False
        Else
            Button15.Enabled = False
            Button14.Enabled = False
            DtQC1.Enabled = True
            DtQC2.Enabled = True
        End If
        FiltroQC()
    End Sub

    Private Sub Button16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        TabControl1.SelectedIndex = 0
    End Sub

    ''' <summary>
    ''' Refilling on click and on all three key events keeps the boxes in step with the current row
    ''' whether it is changed by mouse or keyboard.
    ''' </summary>
    Private Sub DgQC_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles DgQC.Click
        LlenarTextoQC()
    End Sub

    Private Sub DgQC_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DgQC.KeyDown
        LlenarTextoQC()
    End Sub

    Private Sub DgQC_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles DgQC.KeyPress
        LlenarTextoQC()
    End Sub

    Private Sub DgQC_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DgQC.KeyUp
        LlenarTextoQC()
    End Sub

    ''' <summary>
    ''' Steps one month back, wrapping month 1 of year Y to month 12 of Y - 1, then refilters.
    ''' </summary>
    Private Sub Button15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button15.Click
        If MesQC = 1 Then
            MesQC = 12
            AñoQC -= 1
        Else
            MesQC -= 1
        End If
        FiltroQC()
    End Sub


    ''' <summary>
    ''' Steps one month forward, wrapping month 12 of year Y to month 1 of Y + 1.
    ''' </summary>
    Private Sub Button14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button14.Click
        If MesQC = 12 Then
            MesQC = 1
            AñoQC += 1
        Else
            MesQC += 1
        End If
        FiltroQC()
    End Sub

    ''' <summary>
    ''' Refilters first so that CodigoU reflects the filtered grid, and does not open the view when
    ''' no row is left. This form is disabled before the view is shown.
    ''' </summary>
    Private Sub Button17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button17.Click
        FiltroQC()
        If ModAPPCC.CodigoU = "" Then Exit Sub
        Me.Enabled = False
        FrmVistaQC.Show()
        FrmVistaQC.Focus()
    End Sub


#End Region

    Private Sub Button22_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)
        TabControl1.SelectedIndex = 0
    End Sub


    Private Sub Button26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        TabControl1.SelectedIndex = 0
    End Sub

#Region "CONTROLES PARA VERIFICACION DEL HS20"

    ''' <summary>
    ''' Follows the QC grid pattern: click and key events refresh the fields through llenartextoCon.
    ''' </summary>
    Private Sub DgConsulta_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DgConsulta.Click
        llenartextoCon()
    End Sub

    Private Sub DgConsulta_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DgConsulta.KeyDown
        llenartextoCon()
    End Sub

    Private Sub DgConsulta_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles DgConsulta.KeyPress
        llenartextoCon()
    End Sub

    Private Sub DgConsulta_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DgConsulta.KeyUp
        llenartextoCon()
    End Sub

    ''' <summary>
    ''' DgCalib refreshes through llenartextoCalib on the same four events.
    ''' </summary>
    Private Sub DgCalib_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DgCalib.Click
        llenartextoCalib()
    End Sub

    Private Sub DgCalib_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DgCalib.KeyDown
        llenartextoCalib()
    End Sub

    Private Sub DgCalib_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles DgCalib.KeyPress
        llenartextoCalib()
    End Sub

    Private Sub DgCalib_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DgCalib.KeyUp

        llenartextoCalib()
    End Sub

    ''' <summary>
    ''' Switches modes as the QC radios do, toggling Button25/Button24 against DtCon01/DtCon02; both
    ''' handlers test RbConMes01, so a switch runs FiltroCon twice.
    ''' </summary>
    Private Sub RbConMes01_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RbConMes01.CheckedChanged
        If RbConMes01.Checked = True Then
            Button25.Enabled = True
            Button24.Enabled = True
            DtCon01.Enabled = False
            DtCon02.Enabled = False
        Else
            Button25.Enabled = False
            Button24.Enabled = False
            DtCon01.Enabled = True
            DtCon02.Enabled = True
        End If
        FiltroCon()
    End Sub

    Private Sub RbCon02_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RbCon02.CheckedChanged
        If RbConMes01.Checked = True Then
            Button25.Enabled = True
            Button24.Enabled = True
            DtCon01.Enabled = False
            DtCon02.Enabled = False
        Else
            Button25.Enabled = False
            Button24.Enabled = False
            DtCon01.Enabled = True
            DtCon02.Enabled = True
        End If
        FiltroCon()
    End Sub

    Private Sub TextBox23_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox23.TextChanged
        FiltroCon()
    End Sub

    Private Sub ComboBox8_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox8.SelectedIndexChanged
        FiltroCon()
    End Sub

    Private Sub ComboBox9_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox9.SelectedIndexChanged
        FiltroCon()
    End Sub

    ''' <summary>
    ''' Previous month for the second group, wrapping month 1 to month 12 of the prior AñoCon.
    ''' </summary>
    Private Sub Button25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button25.Click
        If MesCon = 1 Then
            MesCon = 12
            AñoCon -= 1
        Else
            MesCon -= 1
        End If
        FiltroCon()
    End Sub

    ''' <summary>
    ''' Next month for the second group, wrapping month 12 to month 1 of the next AñoCon.
    ''' </summary>
    Private Sub Button24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button24.Click
        If MesCon = 12 Then
            MesCon = 1
            AñoCon += 1
        Else
            MesCon += 1
        End If
        FiltroCon()
    End Sub

    Private Sub DtCon01_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DtCon01.ValueChanged
        FiltroCon()
    End Sub

    Private Sub DtCon02_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DtCon02.ValueChanged
        FiltroCon()
    End Sub

    ''' <summary>
    ''' Refilters and refreshes the fields before testing ModAPPCC.CodigoU, the same shared value
    ''' LlenarTextoQC writes. Unlike Button17, this shows the view before disabling this form.
    ''' </summary>
    Private Sub Button27_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button27.Click
        FiltroCon()
        llenartextoCon()
        If ModAPPCC.CodigoU = "" Then Exit Sub
        FrmVistaCon.Show()
        Me.Enabled = False
        FrmVistaCon.Focus()
    End Sub


#End Region


    Private Sub Button33_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        TabControl1.SelectedIndex = 0

    End Sub

    Private Sub Button37_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        TabControl1.SelectedIndex = 0
    End Sub

    'HS20 19
    Private Sub DgHS20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DgHS20.Click
        ' DgHS20 and DgHS19 refresh their fields through llenartextoHS20 and llenartextoHS19 on
        ' click and on each key event.
        llenartextoHS20()
    End Sub

    Private Sub DgHS20_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DgHS20.KeyDown
        llenartextoHS20()
    End Sub

    Private Sub DgHS20_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles DgHS20.KeyPress
        llenartextoHS20()
    End Sub

    Private Sub DgHS20_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DgHS20.KeyUp
        llenartextoHS20()
    End Sub

    Private Sub DgHS19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DgHS19.Click
        llenartextoHS19()
    End Sub

    Private Sub DgHS19_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DgHS19.KeyDown
        llenartextoHS19()
    End Sub

    Private Sub DgHS19_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles DgHS19.KeyPress
        llenartextoHS19()
    End Sub

    Private Sub DgHS19_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DgHS19.KeyUp
        llenartextoHS19()
    End Sub

    Private Sub TabPage5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage5.Click

    End Sub
End Class
