' Filters three record grids on this form and keeps a matching report filter in the shared
' FiltroInformeEx field. The three grids are bound to BindingSource1, CMSBindingSource and
' ConsultaBindingSource. Each grid has a month mode and a range mode. In month mode, previous and
' next buttons step a stored month and year, and the filter spans that whole month. In range mode,
' two date pickers plus text boxes or combo boxes narrow the rows. Every control change ends in
' the grid's filter method, which sets BindingSource.Filter and then calls that grid's routine to
' fill the detail fields; FiltroInformeEx holds whichever filter ran last.
Partial Public Class FrmConsulta
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Rebuilds the BindingSource1 filter and FiltroInformeEx. With RbMesEX checked, the filter
    ''' spans the whole MesEx/AñoEx month and ignores the text boxes. Otherwise it joins the two
    ''' pickers with a LIKE clause on each of five text columns. The grid string writes dates day
    ''' first in quotes, while the report string writes them month first between # marks.
    ''' LlenarTextoEx runs last, so the detail fields are refreshed after every filter change.
    ''' </summary>
    Private Sub FiltroEx()
        Dim restoAño As Integer
        Dim restoMes As Byte
        Dim dia As Byte
        Dim FiltroEnlace As String
        Dim FiltroEnlace2 As String
        Dim FiltroExpositor As String
        Dim FiltroResponsable As String
        Dim FiltroDuracion As String
        Dim FiltroLugarE As String
        Dim FiltroTemasTra As String
        If Me.RbMesEX.Checked = True Then
            ' dia starts at 30, and the branches below replace it with the last day of MesEx.
            dia = 30
            'sacar el resto del año bisiesto
            restoAño = AñoEx Mod 4

            ' The parity of the month decides between 31 and 30 days. Before month 8, odd months
            ' get 31; from month 8 on, even months do.
            restoMes = MesEx Mod 2

            ' Month 7 gives restoMes 1 and is below 8, so dia is 31. Month 9 gives restoMes 1 but
            ' is not below 8, so dia is 30.
            If MesEx < 8 Then
                If restoMes <> 0 Then
                    dia = 31
                Else
                    If MesEx = 2 Then
                        ' February gets 29 days when the year divides by 4. Year 2024 gives
                        ' restoAño 0 and dia 29; year 2023 gives 28.
                        If restoAño = 0 Then
                            dia = 29
                        Else
                            dia = 28
                        End If
                    Else
                        dia = 30
                    End If
                End If
            Else
                If restoMes = 0 Then
                    dia = 31
                ElseIf restoMes <> 0 Then
                    dia = 30
                End If
            End If
            ' Month 9 of 2024 with dia 30 yields (Fecha >= '1/9/2024' And Fecha <= '30/9/2024')
            ' for the grid.
            FiltroEnlace = "(Fecha >= '1/" & MesEx & "/" & AñoEx & "'"
            FiltroEnlace2 = " And Fecha <= '" & dia & "/" & MesEx & "/" & AñoEx & "')"
            ' Label9 shows the month name from MonthName, in the current culture and in proper
            ' case, followed by the year.
            Label9.Text = StrConv(MonthName(MesEx), VbStrConv.ProperCase) & " del " & AñoEx
            ' For the same month the report filter reads (Fecha between #9/01/2024# and
            ' #9/30/2024#). In month mode it carries no text clauses.
            FiltroInformeEx = " (Fecha between #" & MesEx & "/01/" & AñoEx & "# and #" & MesEx & "/" & dia & "/" & AñoEx & "#)"
            Me.BindingSource1.Filter = FiltroEnlace & FiltroEnlace2
        Else
            ' Every clause starts with And, so the five can follow the date span in a fixed order.
            ' Each text is escaped by FrmDatos.EscaparLike before it sits between the quote and %
            ' wildcards, giving a containment match.
            FiltroExpositor = " And (Expositor like '%" & FrmDatos.EscaparLike(Me.TxEx1.Text) & "%')"
            FiltroLugarE = " And (LugarE like '%" & FrmDatos.EscaparLike(Me.TxLugarE1.Text) & "%')"
            FiltroDuracion = " And (Duración like '%" & FrmDatos.EscaparLike(TxDur1.Text) & "%')"
            FiltroResponsable = " And (Responsable like '%" & FrmDatos.EscaparLike(TxRes1.Text) & "%')"
            FiltroTemasTra = " And (TemasTra like '%" & FrmDatos.EscaparLike(TxTT1.Text) & "%')"

            ' The lower bound is the picker's date alone, as records are dated at midnight; the
            ' report bounds keep only the date too.
            FiltroEnlace = "(Fecha >= '" & Me.DTEx1.Value.Date & "'"
            ' The upper bound keeps the second picker's full value, including its time of day.
            FiltroEnlace2 = " And Fecha <= '" & Me.DtEx2.Value & "')"
            ' Format writes each date month first without its time, as Jet reads dates inside
            ' # marks. 5 March 2024 becomes #3/5/2024#.
            FiltroInformeEx = " (Fecha between #" & Format(DTEx1.Value, "M\/d\/yyyy") & "# and #" & Format(DtEx2.Value, "M\/d\/yyyy") & "#)" & FiltroExpositor & FiltroLugarE & FiltroDuracion & FiltroResponsable & FiltroTemasTra
            ' The grid and report filters append the same five text clauses in the same order, so
            ' both select rows by the same text conditions.
            BindingSource1.Filter = FiltroEnlace & FiltroEnlace2 & FiltroExpositor & FiltroLugarE & FiltroDuracion & FiltroResponsable & FiltroTemasTra
        End If
        LlenarTextoEx()
    End Sub

    ''' <summary>
    ''' Rebuilds the CMSBindingSource filter and overwrites FiltroInformeEx, the same field FiltroEx
    ''' writes. Both modes add the same three conditions: a containment match on codigoCMS as set by
    ''' Labeles, an escaped containment match on the TextBox8 text against Informe, and a
    ''' Satisfactorio test picked by ComboBox4. Only the date span differs between the modes: either
    ''' the whole MesCMS/AñoCMS month or the DtCMS01 to DtCMS02 range. LlenarTextoMS runs after the
    ''' filter is set.
    ''' </summary>
    Private Sub FiltroCMS()
        Dim restoAño As Integer
        Dim dia As Byte
        Dim FiltroEnlace As String
        Dim FiltroEnlace2 As String
        Dim Codigo1 As String
        Dim Codigo2 As String
        Dim restoMes2 As Byte
        Dim Informe1 As String
        Dim Informe2 As String
        Dim Sat1 As String
        Dim Sat2 As String
        If RbMesCMS.Checked = True Then
            dia = 30
            'sacar el resto del año bisiesto
            restoAño = AñoCMS Mod 4
            restoMes2 = MesCMS Mod 2

            ' This uses the same month-length rule as FiltroEx. Month 12 gives restoMes2 0 and is
            ' not below 8, so dia is 31.
            If MesCMS < 8 Then
                If restoMes2 <> 0 Then
                    dia = 31
                Else
                    If MesCMS = 2 Then
                        If restoAño = 0 Then
                            dia = 29
                        Else
                            dia = 28
                        End If
                    Else
                        dia = 30
                    End If
                End If
            Else
                If restoMes2 = 0 Then
                    dia = 31
                ElseIf restoMes2 <> 0 Then
                    dia = 30
                End If
            End If

            ' For index 0, Labeles leaves codigoCMS empty, and the clause becomes like '%%'.
            ' Because the match is by containment, a code such as MS02 also matches any longer
            ' code that contains it.
            Codigo1 = " And (Codigo like '%" & codigoCMS & "%')"
            Informe1 = " And (Informe like '%" & FrmDatos.EscaparLike(TextBox8.Text) & "%')"
            Sat1 = ""
            ' Index 0 adds nothing, 1 keeps rows with Satisfactorio True and 2 keeps rows with it
            ' False. Any other index, including -1 with nothing selected, also adds nothing,
            ' because Sat1 was set empty above.
            If ComboBox4.SelectedIndex = 0 Then
                Sat1 = ""
            ElseIf ComboBox4.SelectedIndex = 1 Then
                Sat1 = " And (Satisfactorio = True)"
            ElseIf ComboBox4.SelectedIndex = 2 Then
                Sat1 = " And (Satisfactorio = false)"
            End If

            FiltroEnlace = "(Fecha >= '1/" & MesCMS & "/" & AñoCMS & "'"
            FiltroEnlace2 = " And Fecha <= '" & dia & "/" & MesCMS & "/" & AñoCMS & "')"
            ' Label41 shows the stepped month name and year, as Label9 does for the first grid.
            Label41.Text = StrConv(MonthName(MesCMS), VbStrConv.ProperCase) & " del " & AñoCMS
            ' Month 2 of 2024 with code MS01-01 gives (Fecha between #2/01/2024# and #2/29/2024#)
            ' And (Codigo like '%MS01-01%') followed by the Informe and Satisfactorio clauses.
            FiltroInformeEx = " (Fecha between #" & MesCMS & "/01/" & AñoCMS & "# and #" & MesCMS & "/" & dia & "/" & AñoCMS & "#)" & Codigo1 & Informe1 & Sat1
            CMSBindingSource.Filter = FiltroEnlace & FiltroEnlace2 & Codigo1 & Informe1 & Sat1

        Else

            ' The range branch builds the same code, Informe and Satisfactorio clauses as the
            ' month branch, so both modes narrow rows alike.
            Codigo2 = " And (Codigo like '%" & codigoCMS & "%')"
            Informe2 = " And (Informe like '%" & FrmDatos.EscaparLike(TextBox8.Text) & "%')"
            Sat2 = ""
            If ComboBox4.SelectedIndex = 0 Then
                Sat2 = ""
            ElseIf ComboBox4.SelectedIndex = 1 Then
                Sat2 = " And (Satisfactorio = True)"
            ElseIf ComboBox4.SelectedIndex = 2 Then
                Sat2 = " And (Satisfactorio = false)"
            End If

            FiltroEnlace = "(Fecha >= '" & Me.DtCMS01.Value.Date & "'"
            FiltroEnlace2 = " And Fecha <= '" & Me.DtCMS02.Value & "')"
            ' Both pickers are formatted month first without time, so a range ending on 5 March
            ' 2024 ends at #3/5/2024#.
            FiltroInformeEx = " (Fecha between #" & Format(DtCMS01.Value, "M\/d\/yyyy") & "# and #" & Format(DtCMS02.Value, "M\/d\/yyyy") & "#)" & Codigo2 & Informe2 & Sat2
            CMSBindingSource.Filter = FiltroEnlace & FiltroEnlace2 & Codigo2 & Informe2 & Sat2
        End If
        ' The detail fields are refreshed only after CMSBindingSource holds the new filter.
        LlenarTextoMS()
    End Sub

    ''' <summary>
    ''' Filters ConsultaBindingSource with either the MesCon/AñoCon month or the DtCon01 to DtCon02
    ''' range. Both modes add three conditions: an escaped containment match on Informe from
    ''' TextBox23, a Satisfactorio test from ComboBox8 and a Visado test from ComboBox9. It also
    ''' overwrites FiltroInformeEx with the matching report filter, then calls llenartextoCon.
    ''' </summary>
    Private Sub FiltroCon()
        Dim restoAño As Integer
        Dim restoMes As Byte
        Dim dia As Byte
        Dim FiltroEnlace As String
        Dim FiltroEnlace2 As String
        Dim Informe1 As String
        Dim Informe2 As String
        Dim Sat1 As String
        Dim Sat2 As String
        Dim Vis1 As String
        Dim Vis2 As String
        If RbConMes01.Checked = True Then
            dia = 30
            'sacar el resto del año bisiesto
            restoAño = AñoCon Mod 4
            restoMes = MesCon Mod 2

            ' Month 4 gives restoMes 0, is below 8 and is not 2, so dia is 30. Month 11 gives
            ' restoMes 1 and is not below 8, so dia is also 30.
            If MesCon < 8 Then
                If restoMes <> 0 Then
                    dia = 31
                Else
                    If MesCon = 2 Then
                        If restoAño = 0 Then
                            dia = 29
                        Else
                            dia = 28
                        End If
                    Else
                        dia = 30
                    End If
                End If
            Else
                If restoMes = 0 Then
                    dia = 31
                ElseIf restoMes <> 0 Then
                    dia = 30
                End If
            End If
            Informe1 = " And (Informe like '%" & FrmDatos.EscaparLike(TextBox23.Text) & "%')"
            Sat1 = ""
            If ComboBox8.SelectedIndex = 0 Then
                Sat1 = ""
            ElseIf ComboBox8.SelectedIndex = 1 Then
                Sat1 = " And (Satisfactorio = True)"
            ElseIf ComboBox8.SelectedIndex = 2 Then
                Sat1 = " And (Satisfactorio = false)"
            End If
            Vis1 = ""
            ' ComboBox9 maps like ComboBox8 does: 0 adds nothing, 1 adds Visado True and 2 adds
            ' Visado False. An unselected box also adds nothing.
            If ComboBox9.SelectedIndex = 0 Then
                Vis1 = ""
            ElseIf ComboBox9.SelectedIndex = 1 Then
                Vis1 = " And (Visado = True)"
            ElseIf ComboBox9.SelectedIndex = 2 Then
                Vis1 = " And (Visado = false)"
            End If
            FiltroEnlace = "(Fecha >= '1/" & MesCon & "/" & AñoCon & "'"
            FiltroEnlace2 = " And Fecha <= '" & dia & "/" & MesCon & "/" & AñoCon & "')"
            ' Label97 shows the stepped month name and year for this grid.
            Label97.Text = StrConv(MonthName(MesCon), VbStrConv.ProperCase) & " del " & AñoCon
            FiltroInformeEx = " (Fecha between #" & MesCon & "/01/" & AñoCon & "# and #" & MesCon & "/" & dia & "/" & AñoCon & "#)" & Informe1 & Sat1 & Vis1
            ' The grid filter and the report filter carry the same Informe, Satisfactorio and
            ' Visado clauses in the same order.
            ConsultaBindingSource.Filter = FiltroEnlace & FiltroEnlace2 & Informe1 & Sat1 & Vis1

        Else
            Informe2 = " And (Informe like '%" & FrmDatos.EscaparLike(TextBox23.Text) & "%')"
            Sat2 = ""
            If ComboBox8.SelectedIndex = 0 Then
                Sat2 = ""
            ElseIf ComboBox8.SelectedIndex = 1 Then
                Sat2 = " And (Satisfactorio = True)"
            ElseIf ComboBox8.SelectedIndex = 2 Then
                Sat2 = " And (Satisfactorio = false)"
            End If
            Vis2 = ""
            If ComboBox9.SelectedIndex = 0 Then
                Vis2 = ""
            ElseIf ComboBox9.SelectedIndex = 1 Then
                Vis2 = " And (Visado = True)"
            ElseIf ComboBox9.SelectedIndex = 2 Then
                Vis2 = " And (Visado = false)"
            End If
            FiltroEnlace = "(Fecha >= '" & Me.DtCon01.Value.Date & "'"
            FiltroEnlace2 = " And Fecha <= '" & Me.DtCon02.Value & "')"
            FiltroInformeEx = " (Fecha between #" & Format(DtCon01.Value, "M\/d\/yyyy") & "# and #" & Format(DtCon02.Value, "M\/d\/yyyy") & "#)" & Informe2 & Sat2 & Vis2
            ConsultaBindingSource.Filter = FiltroEnlace & FiltroEnlace2 & Informe2 & Sat2 & Vis2
        End If
        llenartextoCon()
    End Sub

    ''' <summary>
    ''' Steps the month back and wraps from month 1 to month 12 of the previous year, so 1/2024
    ''' becomes 12/2023. FiltroEx then applies the span, which matters only while RbMesEX is
    ''' checked.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If MesEx = 1 Then
            MesEx = 12
            AñoEx = AñoEx - 1
        Else
            MesEx = MesEx - 1
        End If
        FiltroEx()
    End Sub

    ''' <summary>
    ''' Steps the month forward and wraps from month 12 to month 1 of the next year, so 12/2024
    ''' becomes 1/2025.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        If MesEx = 12 Then
            MesEx = 1
            AñoEx = AñoEx + 1
        Else
            MesEx = MesEx + 1
        End If
        FiltroEx()
    End Sub

    ''' <summary>
    ''' Range mode enables the pickers and the five text boxes and disables month stepping;
    ''' unchecking reverses every state. The grid is refiltered at once in the new mode.
    ''' </summary>
    Private Sub RbFilEX_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RbFilEX.CheckedChanged
        If RbFilEX.Checked = True Then
            Button1.Enabled = False
            Button2.Enabled = False
            DTEx1.Enabled = True
            DtEx2.Enabled = True
            TxEx1.Enabled = True
            TxDur1.Enabled = True
            TxRes1.Enabled = True
            TxLugarE1.Enabled = True
            TxTT1.Enabled = True
        Else
            Button1.Enabled = True
            Button2.Enabled = True
            DTEx1.Enabled = False
            DtEx2.Enabled = False
            TxEx1.Enabled = False
            TxDur1.Enabled = False
            TxRes1.Enabled = False
            TxLugarE1.Enabled = False
            TxTT1.Enabled = False
        End If
        FiltroEx()
    End Sub

    ''' <summary>
    ''' Sets the same enabled states from RbFilEX as the handler above does, then refilters.
    ''' </summary>
    Private Sub RbMesEX_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RbMesEX.CheckedChanged

        If RbFilEX.Checked = True Then
            Button1.Enabled = False
            Button2.Enabled = False
            DTEx1.Enabled = True
            DtEx2.Enabled = True
            TxEx1.Enabled = True
            TxDur1.Enabled = True
            TxRes1.Enabled = True
            TxLugarE1.Enabled = True
            TxTT1.Enabled = True
        Else
            Button1.Enabled = True
            Button2.Enabled = True
            DTEx1.Enabled = False
            DtEx2.Enabled = False
            TxEx1.Enabled = False
            TxDur1.Enabled = False
            TxRes1.Enabled = False
            TxLugarE1.Enabled = False
            TxTT1.Enabled = False
        End If
        FiltroEx()
    End Sub

    Private Sub DTEx1_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DTEx1.ValueChanged
        FiltroEx()
    End Sub

    Private Sub DtEx2_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DtEx2.ValueChanged
        FiltroEx()
    End Sub

    ''' <summary>
    ''' Every picker or text change reruns FiltroEx, so the filter is reapplied on each keystroke.
    ''' </summary>
    Private Sub TxEx1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TxEx1.TextChanged
        FiltroEx()
    End Sub

    Private Sub TxTT1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TxTT1.TextChanged
        FiltroEx()
    End Sub

    Private Sub TxDur1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TxDur1.TextChanged
        FiltroEx()
    End Sub

    Private Sub TxLugarE1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TxLugarE1.TextChanged
        FiltroEx()
    End Sub

    Private Sub TxRes1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TxRes1.TextChanged
        FiltroEx()
    End Sub

    ''' <summary>
    ''' Clicks and key events on DgEx refresh the detail fields. KeyDown, KeyPress and KeyUp each
    ''' fire for one keystroke, so the fill runs more than once per key.
    ''' </summary>
    Private Sub DgEx_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles DgEx.Click
        LlenarTextoEx()
    End Sub

    Private Sub DgEx_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DgEx.KeyDown
        LlenarTextoEx()
    End Sub

    Private Sub DgEx_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles DgEx.KeyPress
        LlenarTextoEx()
    End Sub

    Private Sub DgEx_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DgEx.KeyUp
        LlenarTextoEx()
    End Sub

    ''' <summary>
    ''' LlenarTextoEx runs first. If CodigoU is still empty afterwards, nothing opens. Otherwise
    ''' FrmAsistencia is shown and this form is disabled, leaving input to the new window.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        LlenarTextoEx()
        If CodigoU = "" Then
            Exit Sub
        End If
        FrmAsistencia.Show()
        Me.Enabled = False
        FrmAsistencia.Focus() 'enfocamos el nuevo formulario
    End Sub

    ''' <summary>
    ''' FiltroEx runs first, so FiltroInformeEx holds this grid's report filter when FrmVistaEx
    ''' opens, not one last written by FiltroCMS or FiltroCon.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        FiltroEx()
        LlenarTextoEx()
        If CodigoU = "" Then
            Exit Sub
        End If
        FrmVistaEx.Show()
        Me.Enabled = False
        FrmVistaEx.Focus() 'enfocamos el nuevo formulario
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        TabControl1.SelectedIndex = 0
    End Sub

    ''' <summary>
    ''' ComboBox1 and ComboBox2 mirror each other's index. Setting a box to the index it already
    ''' holds raises no further SelectedIndexChanged, so the echo stops after one round. Labeles and
    ''' FiltroCMS therefore run once in each handler.
    ''' </summary>
    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        ComboBox2.SelectedIndex = ComboBox1.SelectedIndex
        Labeles()
        FiltroCMS()
    End Sub

    Private Sub ComboBox2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox2.SelectedIndexChanged
        ' Labeles reads ComboBox1, and this line updates ComboBox1 before Labeles runs, so the
        ' labels and code follow a change made in either box.
        ComboBox1.SelectedIndex = ComboBox2.SelectedIndex
        Labeles()
        FiltroCMS()
    End Sub

    ''' <summary>
    ''' Maps ComboBox1's index to the two description labels and to codigoCMS, which FiltroCMS
    ''' matches. Index 0 clears the code so no code narrows the grid. Indices 1 to 23 each set a
    ''' fixed code, and some pairs share labels but differ by suffix; for example, 1 and 2 give
    ''' MS01-01 and MS01-02. Any other index, such as -1, leaves the labels and codigoCMS at their
    ''' previous values.
    ''' </summary>
    Private Sub Labeles()
        If ComboBox1.SelectedIndex = 0 Then
            Label21.Text = "Registros de Mantenimiento y Sanaemiento"
            Label22.Text = ""
            codigoCMS = ""
        End If
        If ComboBox1.SelectedIndex = 1 Then
            Label21.Text = "Permite controlar la frecuencia de mantenimiento"
            Label22.Text = "del horno  eléctrico"
            codigoCMS = "MS01-01"
        End If
        If ComboBox1.SelectedIndex = 2 Then
            Label21.Text = "Permite controlar la frecuencia de mantenimiento"
            Label22.Text = "del horno  eléctrico"
            codigoCMS = "MS01-02"
        End If
        If ComboBox1.SelectedIndex = 3 Then
            Label21.Text = "Permite controlar la frecuencia de mantenimiento"
            Label22.Text = "del horno  a leña"
            codigoCMS = "MS02"
        End If
        If ComboBox1.SelectedIndex = 4 Then
            Label21.Text = "Permitirá tener al día el mantenimiento y calibración "
            Label22.Text = "de la balanza de 50 Kg"
            codigoCMS = "MS03"
        End If
        If ComboBox1.SelectedIndex = 5 Then
            Label21.Text = "Permite controlar la frecuencia de mantenimiento"
            Label22.Text = "de la compresora de aire"
            codigoCMS = "MS04"
        End If
        If ComboBox1.SelectedIndex = 6 Then
            Label21.Text = "Permite controlar la frecuencia de mantenimiento"
            Label22.Text = "de la bomba de agua"
            codigoCMS = "MS05"
        End If
        If ComboBox1.SelectedIndex = 7 Then
            Label21.Text = "Permitirá tener al día el mantenimiento del "
            Label22.Text = "equipo de Ozono"
            codigoCMS = "MS06"
        End If
        If ComboBox1.SelectedIndex = 8 Then
            Label21.Text = "Permitirá tener al día el mantenimiento de la"
            Label22.Text = "refrigeradora"
            codigoCMS = "MS07"
        End If
        If ComboBox1.SelectedIndex = 9 Then
            Label21.Text = "Permitirá tener al día el mantenimiento de la"
            Label22.Text = "congeladora"
            codigoCMS = "MS08"
        End If
        If ComboBox1.SelectedIndex = 10 Then
            Label21.Text = "Permitirá tener al día el mantenimiento de la"
            Label22.Text = "Moledora de Panes"
            codigoCMS = "MS09"
        End If
        If ComboBox1.SelectedIndex = 11 Then
            Label21.Text = "Permite controlar la frecuencia de mantenimiento Olla eléctrica"
            Label22.Text = "usado para Vaporizar la cámara de fermentación"
            codigoCMS = "MS10"
        End If
        If ComboBox1.SelectedIndex = 12 Then
            Label21.Text = "Permitirá tener al día el mantenimiento del filtro de"
            Label22.Text = "agua"
            codigoCMS = "MS11"
        End If
        If ComboBox1.SelectedIndex = 13 Then
            Label21.Text = "Permitirá tener al día el mantenimiento de la "
            Label22.Text = "balanza digital"
            codigoCMS = "MS12"
        End If
        If ComboBox1.SelectedIndex = 14 Then
            Label21.Text = "Permitirá tener al día el mantenimiento de la "
            Label22.Text = "Divisora Emboladora"
            codigoCMS = "MS13"
        End If
        ' Indices 15 and 16 show identical labels, so only the code suffix tells their records
        ' apart.
        If ComboBox1.SelectedIndex = 15 Then
            Label21.Text = "Permitirá tener al día el mantenimiento de la "
            Label22.Text = "afinadora o laminadora"
            codigoCMS = "MS14-01"
        End If
        If ComboBox1.SelectedIndex = 16 Then
            Label21.Text = "Permitirá tener al día el mantenimiento de la "
            Label22.Text = "afinadora o laminadora"
            codigoCMS = "MS14-02"
        End If
        If ComboBox1.SelectedIndex = 17 Then
            Label21.Text = "Permitirá tener al día el mantenimiento del tanque "
            Label22.Text = "de agua potable"
            codigoCMS = "MS15"
        End If
        If ComboBox1.SelectedIndex = 18 Then
            Label21.Text = "Permitirá tener al día el mantenimiento de la "
            Label22.Text = "Amazadora o Mezcladora"
            codigoCMS = "MS16-01"
        End If
        If ComboBox1.SelectedIndex = 19 Then
            Label21.Text = "Permitirá tener al día el mantenimiento de la "
            Label22.Text = "Amazadora o Mezcladora"
            codigoCMS = "MS16-02"
        End If
        If ComboBox1.SelectedIndex = 20 Then
            Label21.Text = "Permitirá tener al día el mantenimiento de la "
            Label22.Text = "Batidora"
            codigoCMS = "MS17-01"
        End If
        If ComboBox1.SelectedIndex = 21 Then
            Label21.Text = "Permitirá tener al día el mantenimiento de la "
            Label22.Text = "Batidora"
            codigoCMS = "MS17-02"
        End If
        If ComboBox1.SelectedIndex = 22 Then
            Label21.Text = "Permitirá tener al día el mantenimiento del equipo"
            Label22.Text = "enfriador de agua del taller de panificación"
            codigoCMS = "MS18"
        End If
        If ComboBox1.SelectedIndex = 23 Then
            Label21.Text = "Permitirá tener al día el mantenimiento de la"
            Label22.Text = "rebanadora de panes"
            codigoCMS = "MS19"
        End If
    End Sub

    ''' <summary>
    ''' Each change to the Informe text refilters the maintenance grid.
    ''' </summary>
    Private Sub TextBox8_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox8.TextChanged
        FiltroCMS()
    End Sub

    Private Sub ComboBox4_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox4.SelectedIndexChanged
        FiltroCMS()
    End Sub

    Private Sub DtCMS01_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DtCMS01.ValueChanged
        FiltroCMS()
    End Sub

    Private Sub DtCMS02_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DtCMS02.ValueChanged
        FiltroCMS()
    End Sub

    ''' <summary>
    ''' Month mode enables Button9 and Button8 for stepping and disables both pickers; range mode
    ''' reverses this. The code, Informe and Satisfactorio controls stay enabled, because FiltroCMS
    ''' applies them in both modes.
    ''' </summary>
    Private Sub RbMesCMS_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RbMesCMS.CheckedChanged
        If RbMesCMS.Checked = True Then
            Button9.Enabled = True
            Button8.Enabled = True
            DtCMS01.Enabled = False
            DtCMS02.Enabled = False
        Else
            Button9.Enabled = False
            Button8.Enabled = False
            DtCMS01.Enabled = True
            DtCMS02.Enabled = True
        End If
        FiltroCMS()
    End Sub

    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        TabControl1.SelectedIndex = 0
    End Sub

    ''' <summary>
    ''' Reads RbMesCMS, so it sets the same states as the handler above before refiltering.
    ''' </summary>
    Private Sub RbMesCMS2_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RbMesCMS2.CheckedChanged
        If RbMesCMS.Checked = True Then
            Button9.Enabled = True
            Button8.Enabled = True
            DtCMS01.Enabled = False
            DtCMS02.Enabled = False
        Else
            Button9.Enabled = False
            Button8.Enabled = False
            DtCMS01.Enabled = True
            DtCMS02.Enabled = True
        End If
        FiltroCMS()
    End Sub

    ''' <summary>
    ''' FiltroCMS runs first, so FiltroInformeEx holds the maintenance filter when FrmVistaMS opens.
    ''' An empty CodigoU after LlenarTextoMS stops before the form is shown.
    ''' </summary>
    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        FiltroCMS()
        LlenarTextoMS()
        If CodigoU = "" Then
            Exit Sub
        End If
        FrmVistaMS.Show()
        Me.Enabled = False
        FrmVistaMS.Focus() 'enfocamos el nuevo formulario
    End Sub

    ''' <summary>
    ''' Steps MesCMS back and wraps from 1 to 12 of the previous year, as Button1 does for the first
    ''' grid.
    ''' </summary>
    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        If MesCMS = 1 Then
            MesCMS = 12
            AñoCMS = AñoCMS - 1
        Else
            MesCMS = MesCMS - 1
        End If
        FiltroCMS()
    End Sub

    ''' <summary>
    ''' Steps MesCMS forward and wraps from 12 to 1 of the next year, then refilters.
    ''' </summary>
    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        If MesCMS = 12 Then
            MesCMS = 1
            AñoCMS = AñoCMS + 1
        Else
            MesCMS = MesCMS + 1
        End If
        FiltroCMS()
    End Sub

    ''' <summary>
    ''' Clicks and key events on DgCMS refresh the detail fields through LlenarTextoMS.
    ''' </summary>
    Private Sub DgCMS_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles DgCMS.Click
        LlenarTextoMS()
    End Sub

    Private Sub DgCMS_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DgCMS.KeyDown
        LlenarTextoMS()
    End Sub

    Private Sub DgCMS_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles DgCMS.KeyPress
        LlenarTextoMS()
    End Sub

    Private Sub DgCMS_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DgCMS.KeyUp
        LlenarTextoMS()
    End Sub
End Class
