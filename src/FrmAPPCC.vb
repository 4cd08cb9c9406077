''' <summary>
''' Main window of the application. It lists records loaded from the Consulta table into the
''' DgConsulta grid and lets the user narrow that list with radio-button filters or colour it by
''' state. It opens a viewing form for the selected record, choosing the form from characters 11–14
''' of the code in column 8 and checking the ViHS or ViMS flag first. Most buttons open another
''' form's default instance and then set Me.Enabled = False, and nothing in this class sets Enabled
''' back to True. The Back button only hides this window, while really closing it also closes
''' FrmLogin.
''' </summary>
Public Class FrmAPPCC

    Private Sub FrmAPPCC_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        ' Closes the FrmLogin default instance as well, so closing this window does not leave the
        ' login form open or hidden behind it. BtnCerrar_Click only hides this form, so this
        ' handler does not run on that path.
        FrmLogin.Close()
    End Sub

    Private Sub FrmAPPCC_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The grid reads the table through ConsultaBindingSource, so the table must be filled
        ' before the filter below narrows it.
        Me.ConsultaTableAdapter.Fill(Me.AppccDataSet.Consulta)
        ' Starts with the same filter as RadioButton1, which hides every row whose Pasado column
        ' is True.
        ConsultaBindingSource.Filter = "(Pasado = false)"

        ' These four panel colours are the same background colours Button1_Click paints on rows:
        ' white, yellow, green and blue.
        Panel4.BackColor = Color.White
        Panel1.BackColor = Color.Yellow
        Panel3.BackColor = Color.Green
        Panel5.BackColor = Color.Blue
    End Sub

    Private Sub FrmAPPCC_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize
        ' Keeps a fixed 230-pixel band for the other controls and gives the rest of the form's
        ' height to the grid. For example, a form 730 pixels tall gets a 500-pixel grid.
        DgConsulta.Height = Me.Height - 230
    End Sub

    Private Sub BtnCerrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCerrar.Click
        ' Hides rather than closes this form, so FormClosed does not fire and FrmLogin stays open.
        ' The same instance can be shown again later.
        FrmLogin.Show()
        Me.Hide()
    End Sub

    Private Sub BtnIngresar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnIngresar.Click
        FrmIngInforme.Show()
        ' Disables this window while the entry form is open. This class never re-enables it, so
        ' whatever runs next has to set Enabled back to True.
        Me.Enabled = False
    End Sub


    Private Sub BtnVer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnVer.Click
        ' Rows.Count - 1 >= 0 means the grid has at least one row. With an empty grid, no form
        ' opens and CodigoU keeps its previous value.
        If DgConsulta.Rows.Count - 1 >= 0 Then
            ' Copies the selected row's code into CodigoU, which is declared outside this class.
            ' This happens before the permission check, so CodigoU is set even when the user is
            ' refused.
            CodigoU = DgConsulta.CurrentRow.Cells(8).Value
            '''''''''''''''''''''''''''informes HACCP
            If Mid(DgConsulta.CurrentRow.Cells(8).Value, 11, 4) = "HS01" Then
                ' ViHS is the permission flag for every HS format. When it is False, the user only
                ' sees the message and the grid stays enabled.
                If ViHS = False Then
                    MsgBox("Usted no cuenta con los permisos para visar este formato", MsgBoxStyle.Information, "HACCP - LanlaLin")
                Else
                    ' Show is called before the labels are set, so the target form loads first.
                    ' Any text its own Load sets on LbFecha or LbResponsable is then replaced by
                    ' the lines below.
                    FrmViControlPlagas.Show()
                    ' Column 2 supplies the record date and column 6 the responsible person. Both
                    ' are appended to fixed captions.
                    FrmViControlPlagas.LbFecha.Text = "Fecha del registro " & DgConsulta.CurrentRow.Cells(2).Value
                    FrmViControlPlagas.LbResponsable.Text = "Responsable del registro " & DgConsulta.CurrentRow.Cells(6).Value
                    ' Disables the list until the viewing form is dealt with. The same pattern
                    ' repeats in every branch that opens a form.
                    Me.Enabled = False
                End If
            End If

            If Mid(DgConsulta.CurrentRow.Cells(8).Value, 11, 4) = "HS09" Then
                If ViHS = False Then
                    MsgBox("Usted no cuenta con los permisos para visar este formato", MsgBoxStyle.Information, "HACCP - LanlaLin")
                Else
                    FrmViHEU.Show()
                    FrmViHEU.LbFecha.Text = "Fecha del registro " & DgConsulta.CurrentRow.Cells(2).Value
                    FrmViHEU.LbResponsable.Text = "Responsable del registro " & DgConsulta.CurrentRow.Cells(6).Value
                    Me.Enabled = False
                    ' Character 17 of the code picks the area heading. For example, a code whose
                    ' 17th character is "2" shows the production-of-flours heading. Any other
                    ' character leaves Label5 with whatever text it already had.
                    If Mid(DgConsulta.CurrentRow.Cells(8).Value, 17, 1) = "1" Then
                        FrmViHEU.Label5.Text = "1.- ÁREA DE PRODUCCIÓN DE LIQUIDOS"
                    ElseIf Mid(DgConsulta.CurrentRow.Cells(8).Value, 17, 1) = "2" Then
                        FrmViHEU.Label5.Text = "2.- AREA DE PRODUCCIÓN DE HARINAS"
                    ElseIf Mid(DgConsulta.CurrentRow.Cells(8).Value, 17, 1) = "3" Then
                        FrmViHEU.Label5.Text = "3.- AREA DE ACONDICIONAMIENTO"
                    End If
                End If
            End If

            ' Same pattern as the HS01 block: check ViHS, show the form, fill the date and
            ' responsible labels, then disable this window.
            If Mid(DgConsulta.CurrentRow.Cells(8).Value, 11, 4) = "HS03" Then
                If ViHS = False Then
                    MsgBox("Usted no cuenta con los permisos para visar este formato", MsgBoxStyle.Information, "HACCP - LanlaLin")
                Else
                    FrmViHS03.Show()
                    FrmViHS03.LbFecha.Text = "Fecha del registro " & DgConsulta.CurrentRow.Cells(2).Value
                    FrmViHS03.LbResponsable.Text = "Responsable del registro " & DgConsulta.CurrentRow.Cells(6).Value
                    Me.Enabled = False
                End If
            End If

            If Mid(DgConsulta.CurrentRow.Cells(8).Value, 11, 4) = "HS05" Then
                If ViHS = False Then
                    MsgBox("Usted no cuenta con los permisos para visar este formato", MsgBoxStyle.Information, "HACCP - LanlaLin")
                Else
                    FrmViHS05.Show()
                    FrmViHS05.LbFecha.Text = "Fecha del registro " & DgConsulta.CurrentRow.Cells(2).Value
                    FrmViHS05.LbResponsable.Text = "Responsable del registro " & DgConsulta.CurrentRow.Cells(6).Value
                    Me.Enabled = False
                    ' Same rule as HS09 but with two areas. A code whose characters 11–14 read
                    ' "HS05" and whose 17th character is "2" opens FrmViHS05 with "B.- ZONA DE
                    ' ACOPIO". With a 17th character of "1" it shows "A.-TACHOS", and with
                    ' anything else Label5 keeps its earlier text.
                    If Mid(DgConsulta.CurrentRow.Cells(8).Value, 17, 1) = "1" Then
                        FrmViHS05.Label5.Text = "A.-TACHOS"
                    ElseIf Mid(DgConsulta.CurrentRow.Cells(8).Value, 17, 1) = "2" Then
                        FrmViHS05.Label5.Text = "B.- ZONA DE ACOPIO"
                    End If
                End If
            End If

            ' HS07, HS10 through HS15 and the blocks after them each open their own FrmViHSnn
            ' form, with no extra area label.
            If Mid(DgConsulta.CurrentRow.Cells(8).Value, 11, 4) = "HS07" Then
                If ViHS = False Then
                    MsgBox("Usted no cuenta con los permisos para visar este formato", MsgBoxStyle.Information, "HACCP - LanlaLin")
                Else
                    FrmViHS07.Show()
                    FrmViHS07.LbFecha.Text = "Fecha del registro " & DgConsulta.CurrentRow.Cells(2).Value
                    FrmViHS07.LbResponsable.Text = "Responsable del registro " & DgConsulta.CurrentRow.Cells(6).Value
                    Me.Enabled = False
                End If
            End If

            If Mid(DgConsulta.CurrentRow.Cells(8).Value, 11, 4) = "HS10" Then
                If ViHS = False Then
                    MsgBox("Usted no cuenta con los permisos para visar este formato", MsgBoxStyle.Information, "HACCP - LanlaLin")
                Else
                    FrmViHS10.Show()
                    FrmViHS10.LbFecha.Text = "Fecha del registro " & DgConsulta.CurrentRow.Cells(2).Value
                    FrmViHS10.LbResponsable.Text = "Responsable del registro " & DgConsulta.CurrentRow.Cells(6).Value
                    Me.Enabled = False

                End If
            End If

            If Mid(DgConsulta.CurrentRow.Cells(8).Value, 11, 4) = "HS11" Then
                If ViHS = False Then
                    MsgBox("Usted no cuenta con los permisos para visar este formato", MsgBoxStyle.Information, "HACCP - LanlaLin")
                Else
                    FrmViHS11.Show()
                    FrmViHS11.LbFecha.Text = "Fecha del registro " & DgConsulta.CurrentRow.Cells(2).Value
                    FrmViHS11.LbResponsable.Text = "Responsable del registro " & DgConsulta.CurrentRow.Cells(6).Value
                    Me.Enabled = False
                End If
            End If

            If Mid(DgConsulta.CurrentRow.Cells(8).Value, 11, 4) = "HS12" Then
                If ViHS = False Then
                    MsgBox("Usted no cuenta con los permisos para visar este formato", MsgBoxStyle.Information, "HACCP - LanlaLin")
                Else
                    FrmViHS12.Show()
                    FrmViHS12.LbFecha.Text = "Fecha del registro " & DgConsulta.CurrentRow.Cells(2).Value
                    FrmViHS12.LbResponsable.Text = "Responsable del registro " & DgConsulta.CurrentRow.Cells(6).Value
                    Me.Enabled = False
                End If
            End If

            If Mid(DgConsulta.CurrentRow.Cells(8).Value, 11, 4) = "HS13" Then
                If ViHS = False Then
                    MsgBox("Usted no cuenta con los permisos para visar este formato", MsgBoxStyle.Information, "HACCP - LanlaLin")
                Else
                    FrmViHS13.Show()
                    FrmViHS13.LbFecha.Text = "Fecha del registro " & DgConsulta.CurrentRow.Cells(2).Value
                    FrmViHS13.LbResponsable.Text = "Responsable del registro " & DgConsulta.CurrentRow.Cells(6).Value
                    Me.Enabled = False
                End If
            End If

            If Mid(DgConsulta.CurrentRow.Cells(8).Value, 11, 4) = "HS14" Then
                If ViHS = False Then
                    MsgBox("Usted no cuenta con los permisos para visar este formato", MsgBoxStyle.Information, "HACCP - LanlaLin")
                Else
                    FrmViHS14.Show()
                    FrmViHS14.LbFecha.Text = "Fecha del registro " & DgConsulta.CurrentRow.Cells(2).Value
                    FrmViHS14.LbResponsable.Text = "Responsable del registro " & DgConsulta.CurrentRow.Cells(6).Value
                    Me.Enabled = False
                End If
            End If

            If Mid(DgConsulta.CurrentRow.Cells(8).Value, 11, 4) = "HS15" Then
                If ViHS = False Then
                    MsgBox("Usted no cuenta con los permisos para visar este formato", MsgBoxStyle.Information, "HACCP - LanlaLin")
                Else
                    FrmViHS15.Show()
                    FrmViHS15.LbFecha.Text = "Fecha del registro " & DgConsulta.CurrentRow.Cells(2).Value
                    FrmViHS15.LbResponsable.Text = "Responsable del registro " & DgConsulta.CurrentRow.Cells(6).Value
                    Me.Enabled = False
                End If
            End If

            ' This check compares the whole value of column 8 with "HS21", not the characters
            ' 11–14 used by the other checks.
            If DgConsulta.CurrentRow.Cells(8).Value = "HS21" Then
                If ViHS = False Then
                    MsgBox("Usted no cuenta con los permisos para visar este formato", MsgBoxStyle.Information, "HACCP - LanlaLin")
                Else
                    FrmViHS21.Show()
                    FrmViHS21.LbFecha.Text = "Fecha del registro " & DgConsulta.CurrentRow.Cells(2).Value
                    FrmViHS21.LbResponsable.Text = "Responsable del registro " & DgConsulta.CurrentRow.Cells(6).Value
                    Me.Enabled = False
                End If
            End If

            ' HS02, HS16, HS04 and HS06 follow the same pattern and are checked after HS21. Their
            ' order does not matter, because no two checks can match the same code.
            If Mid(DgConsulta.CurrentRow.Cells(8).Value, 11, 4) = "HS02" Then
                If ViHS = False Then
                    MsgBox("Usted no cuenta con los permisos para visar este formato", MsgBoxStyle.Information, "HACCP - LanlaLin")
                Else
                    FrmViHS02.Show()
                    FrmViHS02.LbFecha.Text = "Fecha del registro " & DgConsulta.CurrentRow.Cells(2).Value
                    FrmViHS02.LbResponsable.Text = "Responsable del registro " & DgConsulta.CurrentRow.Cells(6).Value
                    Me.Enabled = False
                End If
            End If

            If Mid(DgConsulta.CurrentRow.Cells(8).Value, 11, 4) = "HS16" Then
                If ViHS = False Then
                    MsgBox("Usted no cuenta con los permisos para visar este formato", MsgBoxStyle.Information, "HACCP - LanlaLin")
                Else
                    FrmViHS16.Show()
                    FrmViHS16.LbFecha.Text = "Fecha del registro " & DgConsulta.CurrentRow.Cells(2).Value
                    FrmViHS16.LbResponsable.Text = "Responsable del registro " & DgConsulta.CurrentRow.Cells(6).Value
                    Me.Enabled = False
                End If
            End If

            If Mid(DgConsulta.CurrentRow.Cells(8).Value, 11, 4) = "HS04" Then
                If ViHS = False Then
                    MsgBox("Usted no cuenta con los permisos para visar este formato", MsgBoxStyle.Information, "HACCP - LanlaLin")
                Else
                    FrmViHS04.Show()
                    FrmViHS04.LbFecha.Text = "Fecha del registro " & DgConsulta.CurrentRow.Cells(2).Value
                    FrmViHS04.LbResponsable.Text = "Responsable del registro " & DgConsulta.CurrentRow.Cells(6).Value
                    Me.Enabled = False
                End If
            End If

            If Mid(DgConsulta.CurrentRow.Cells(8).Value, 11, 4) = "HS06" Then
                If ViHS = False Then
                    MsgBox("Usted no cuenta con los permisos para visar este formato", MsgBoxStyle.Information, "HACCP - LanlaLin")
                Else
                    FrmViHS06.Show()
                    FrmViHS06.LbFecha.Text = "Fecha del registro " & DgConsulta.CurrentRow.Cells(2).Value
                    FrmViHS06.LbResponsable.Text = "Responsable del registro " & DgConsulta.CurrentRow.Cells(6).Value
                    Me.Enabled = False
                End If
            End If
            '''''''''''''''''''' informes MASTER

            If Mid(DgConsulta.CurrentRow.Cells(8).Value, 11, 4) = "MS04" Then
                ' Every MS format is gated by ViMS instead of ViHS, and all of them open the same
                ' FrmViMS form. Only the date and responsible labels differ between records, so
                ' nothing on that form shows which MS code was chosen.
                If ViMS = False Then
                    MsgBox("Usted no cuenta con los permisos para visar este formato", MsgBoxStyle.Information, "HACCP - LanlaLin")
                Else
                    FrmViMS.Show()
                    FrmViMS.LbFecha.Text = "Fecha del registro " & DgConsulta.CurrentRow.Cells(2).Value
                    FrmViMS.LbResponsable.Text = "Responsable del registro " & DgConsulta.CurrentRow.Cells(6).Value
                    Me.Enabled = False
                End If
            End If

            ' MS01 through MS19 repeat the MS04 block unchanged. Adding another MS code means
            ' adding one more copy of this block with its literal.
            If Mid(DgConsulta.CurrentRow.Cells(8).Value, 11, 4) = "MS01" Then
                If ViMS = False Then
                    MsgBox("Usted no cuenta con los permisos para visar este formato", MsgBoxStyle.Information, "HACCP - LanlaLin")
                Else
                    FrmViMS.Show()
                    FrmViMS.LbFecha.Text = "Fecha del registro " & DgConsulta.CurrentRow.Cells(2).Value
                    FrmViMS.LbResponsable.Text = "Responsable del registro " & DgConsulta.CurrentRow.Cells(6).Value
                    Me.Enabled = False
                End If
            End If

            If Mid(DgConsulta.CurrentRow.Cells(8).Value, 11, 4) = "MS02" Then
                If ViMS = False Then
                    MsgBox("Usted no cuenta con los permisos para visar este formato", MsgBoxStyle.Information, "HACCP - LanlaLin")
                Else
                    FrmViMS.Show()
                    FrmViMS.LbFecha.Text = "Fecha del registro " & DgConsulta.CurrentRow.Cells(2).Value
                    FrmViMS.LbResponsable.Text = "Responsable del registro " & DgConsulta.CurrentRow.Cells(6).Value
                    Me.Enabled = False
                End If
            End If

            If Mid(DgConsulta.CurrentRow.Cells(8).Value, 11, 4) = "MS03" Then
                If ViMS = False Then
                    MsgBox("Usted no cuenta con los permisos para visar este formato", MsgBoxStyle.Information, "HACCP - LanlaLin")
                Else
                    FrmViMS.Show()
                    FrmViMS.LbFecha.Text = "Fecha del registro " & DgConsulta.CurrentRow.Cells(2).Value
                    FrmViMS.LbResponsable.Text = "Responsable del registro " & DgConsulta.CurrentRow.Cells(6).Value
                    Me.Enabled = False
                End If
            End If

            If Mid(DgConsulta.CurrentRow.Cells(8).Value, 11, 4) = "MS05" Then
                If ViMS = False Then
                    MsgBox("Usted no cuenta con los permisos para visar este formato", MsgBoxStyle.Information, "HACCP - LanlaLin")
                Else
                    FrmViMS.Show()
                    FrmViMS.LbFecha.Text = "Fecha del registro " & DgConsulta.CurrentRow.Cells(2).Value
                    FrmViMS.LbResponsable.Text = "Responsable del registro " & DgConsulta.CurrentRow.Cells(6).Value
                    Me.Enabled = False
                End If
            End If

            If Mid(DgConsulta.CurrentRow.Cells(8).Value, 11, 4) = "MS06" Then
                If ViMS = False Then
                    MsgBox("Usted no cuenta con los permisos para visar este formato", MsgBoxStyle.Information, "HACCP - LanlaLin")
                Else
                    FrmViMS.Show()
                    FrmViMS.LbFecha.Text = "Fecha del registro " & DgConsulta.CurrentRow.Cells(2).Value
                    FrmViMS.LbResponsable.Text = "Responsable del registro " & DgConsulta.CurrentRow.Cells(6).Value
                    Me.Enabled = False
                End If
            End If

            If Mid(DgConsulta.CurrentRow.Cells(8).Value, 11, 4) = "MS07" Then
                If ViMS = False Then
                    MsgBox("Usted no cuenta con los permisos para visar este formato", MsgBoxStyle.Information, "HACCP - LanlaLin")
                Else
                    FrmViMS.Show()
                    FrmViMS.LbFecha.Text = "Fecha del registro " & DgConsulta.CurrentRow.Cells(2).Value
                    FrmViMS.LbResponsable.Text = "Responsable del registro " & DgConsulta.CurrentRow.Cells(6).Value
                    Me.Enabled = False
                End If
            End If

            If Mid(DgConsulta.CurrentRow.Cells(8).Value, 11, 4) = "MS08" Then
                If ViMS = False Then
                    MsgBox("Usted no cuenta con los permisos para visar este formato", MsgBoxStyle.Information, "HACCP - LanlaLin")
                Else
                    FrmViMS.Show()
                    FrmViMS.LbFecha.Text = "Fecha del registro " & DgConsulta.CurrentRow.Cells(2).Value
                    FrmViMS.LbResponsable.Text = "Responsable del registro " & DgConsulta.CurrentRow.Cells(6).Value
                    Me.Enabled = False
                End If
            End If

            If Mid(DgConsulta.CurrentRow.Cells(8).Value, 11, 4) = "MS09" Then
                If ViMS = False Then
                    MsgBox("Usted no cuenta con los permisos para visar este formato", MsgBoxStyle.Information, "HACCP - LanlaLin")
                Else
                    FrmViMS.Show()
                    FrmViMS.LbFecha.Text = "Fecha del registro " & DgConsulta.CurrentRow.Cells(2).Value
                    FrmViMS.LbResponsable.Text = "Responsable del registro " & DgConsulta.CurrentRow.Cells(6).Value
                    Me.Enabled = False
                End If
            End If

            If Mid(DgConsulta.CurrentRow.Cells(8).Value, 11, 4) = "MS10" Then
                If ViMS = False Then
                    MsgBox("Usted no cuenta con los permisos para visar este formato", MsgBoxStyle.Information, "HACCP - LanlaLin")
                Else
                    FrmViMS.Show()
                    FrmViMS.LbFecha.Text = "Fecha del registro " & DgConsulta.CurrentRow.Cells(2).Value
                    FrmViMS.LbResponsable.Text = "Responsable del registro " & DgConsulta.CurrentRow.Cells(6).Value
                    Me.Enabled = False
                End If
            End If

            If Mid(DgConsulta.CurrentRow.Cells(8).Value, 11, 4) = "MS11" Then
                If ViMS = False Then
                    MsgBox("Usted no cuenta con los permisos para visar este formato", MsgBoxStyle.Information, "HACCP - LanlaLin")
                Else
                    FrmViMS.Show()
                    FrmViMS.LbFecha.Text = "Fecha del registro " & DgConsulta.CurrentRow.Cells(2).Value
                    FrmViMS.LbResponsable.Text = "Responsable del registro " & DgConsulta.CurrentRow.Cells(6).Value
                    Me.Enabled = False
                End If
            End If

            If Mid(DgConsulta.CurrentRow.Cells(8).Value, 11, 4) = "MS12" Then
                If ViMS = False Then
                    MsgBox("Usted no cuenta con los permisos para visar este formato", MsgBoxStyle.Information, "HACCP - LanlaLin")
                Else
                    FrmViMS.Show()
                    FrmViMS.LbFecha.Text = "Fecha del registro " & DgConsulta.CurrentRow.Cells(2).Value
                    FrmViMS.LbResponsable.Text = "Responsable del registro " & DgConsulta.CurrentRow.Cells(6).Value
                    Me.Enabled = False
                End If
            End If

            If Mid(DgConsulta.CurrentRow.Cells(8).Value, 11, 4) = "MS13" Then
                If ViMS = False Then
                    MsgBox("Usted no cuenta con los permisos para visar este formato", MsgBoxStyle.Information, "HACCP - LanlaLin")
                Else
                    FrmViMS.Show()
                    FrmViMS.LbFecha.Text = "Fecha del registro " & DgConsulta.CurrentRow.Cells(2).Value
                    FrmViMS.LbResponsable.Text = "Responsable del registro " & DgConsulta.CurrentRow.Cells(6).Value
                    Me.Enabled = False
                End If
            End If

            If Mid(DgConsulta.CurrentRow.Cells(8).Value, 11, 4) = "MS14" Then
                If ViMS = False Then
                    MsgBox("Usted no cuenta con los permisos para visar este formato", MsgBoxStyle.Information, "HACCP - LanlaLin")
                Else
                    FrmViMS.Show()
                    FrmViMS.LbFecha.Text = "Fecha del registro " & DgConsulta.CurrentRow.Cells(2).Value
                    FrmViMS.LbResponsable.Text = "Responsable del registro " & DgConsulta.CurrentRow.Cells(6).Value
                    Me.Enabled = False
                End If
            End If

            If Mid(DgConsulta.CurrentRow.Cells(8).Value, 11, 4) = "MS15" Then
                If ViMS = False Then
                    MsgBox("Usted no cuenta con los permisos para visar este formato", MsgBoxStyle.Information, "HACCP - LanlaLin")
                Else
                    FrmViMS.Show()
                    FrmViMS.LbFecha.Text = "Fecha del registro " & DgConsulta.CurrentRow.Cells(2).Value
                    FrmViMS.LbResponsable.Text = "Responsable del registro " & DgConsulta.CurrentRow.Cells(6).Value
                    Me.Enabled = False
                End If
            End If

            If Mid(DgConsulta.CurrentRow.Cells(8).Value, 11, 4) = "MS16" Then
                If ViMS = False Then
                    MsgBox("Usted no cuenta con los permisos para visar este formato", MsgBoxStyle.Information, "HACCP - LanlaLin")
                Else
                    FrmViMS.Show()
                    FrmViMS.LbFecha.Text = "Fecha del registro " & DgConsulta.CurrentRow.Cells(2).Value
                    FrmViMS.LbResponsable.Text = "Responsable del registro " & DgConsulta.CurrentRow.Cells(6).Value
                    Me.Enabled = False
                End If
            End If

            If Mid(DgConsulta.CurrentRow.Cells(8).Value, 11, 4) = "MS17" Then
                If ViMS = False Then
                    MsgBox("Usted no cuenta con los permisos para visar este formato", MsgBoxStyle.Information, "HACCP - LanlaLin")
                Else
                    FrmViMS.Show()
                    FrmViMS.LbFecha.Text = "Fecha del registro " & DgConsulta.CurrentRow.Cells(2).Value
                    FrmViMS.LbResponsable.Text = "Responsable del registro " & DgConsulta.CurrentRow.Cells(6).Value
                    Me.Enabled = False
                End If
            End If

            If Mid(DgConsulta.CurrentRow.Cells(8).Value, 11, 4) = "MS18" Then
                If ViMS = False Then
                    MsgBox("Usted no cuenta con los permisos para visar este formato", MsgBoxStyle.Information, "HACCP - LanlaLin")
                Else
                    FrmViMS.Show()
                    FrmViMS.LbFecha.Text = "Fecha del registro " & DgConsulta.CurrentRow.Cells(2).Value
                    FrmViMS.LbResponsable.Text = "Responsable del registro " & DgConsulta.CurrentRow.Cells(6).Value
                    Me.Enabled = False
                End If
            End If

            If Mid(DgConsulta.CurrentRow.Cells(8).Value, 11, 4) = "MS19" Then
                If ViMS = False Then
                    MsgBox("Usted no cuenta con los permisos para visar este formato", MsgBoxStyle.Information, "HACCP - LanlaLin")
                Else
                    FrmViMS.Show()
                    FrmViMS.LbFecha.Text = "Fecha del registro " & DgConsulta.CurrentRow.Cells(2).Value
                    FrmViMS.LbResponsable.Text = "Responsable del registro " & DgConsulta.CurrentRow.Cells(6).Value
                    Me.Enabled = False
                End If
            End If
        End If
    End Sub

    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged
        ' Each CheckedChanged handler runs both when its button becomes checked and when it
        ' becomes unchecked, because none of them reads Checked. This one restores the default
        ' filter that hides rows whose Pasado column is True.
        ConsultaBindingSource.Filter = "(Pasado = false)"
    End Sub

    Private Sub RadioButton2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.CheckedChanged
        ' Keeps rows that are due today or earlier, not Visado and not Pasado. The date is built
        ' into the filter text by concatenating Date.Today, so it is turned into text at the
        ' moment the filter is set.
        ConsultaBindingSource.Filter = "((TareaPendiente <= '" & Date.Today.Date & "') )and(Pasado = false) and (Visado = False)"
    End Sub

    Private Sub RadioButton3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton3.CheckedChanged
        ' Keeps every row still waiting to be Visado, whatever its due date, excluding rows whose
        ' Pasado column is True.
        ConsultaBindingSource.Filter = "(Visado = False) and (Pasado = false)"
    End Sub

    Private Sub RadioButton5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton5.CheckedChanged
        ' Keeps rows due in a three-day window that includes today and excludes the third day. If
        ' today is day D, rows due on D, D+1 and D+2 stay, rows due on D+3 are dropped, and rows
        ' whose Pasado column is True are also dropped. Rows whose TareaPendiente is before today
        ' do not appear here.
        ConsultaBindingSource.Filter = "((TareaPendiente >= '" & Date.Today.Date & "') and (TareaPendiente < '" & DateAdd(DateInterval.Day, 3, Date.Today.Date) & "'))and(Pasado = false) "
    End Sub

    Private Sub RadioButton4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton4.CheckedChanged
        ' The opposite of RadioButton3: keeps only rows already Visado, still excluding rows whose
        ' Pasado column is True.
        ConsultaBindingSource.Filter = "(Visado = true) and (Pasado = false)"
    End Sub

    Private Sub BtnConsulta_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnConsulta.Click
        FrmConsulta.Show()
        ' Focus brings the query form to the front, since this form is disabled right after and
        ' cannot take input.
        FrmConsulta.Focus()
        Me.Enabled = False
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        ' Colours only the rows the grid holds at the moment of the click, which depends on the
        ' current filter. Changing the filter does not call this loop again.
        For i = 0 To DgConsulta.Rows.Count - 1
            ' The Pasado column is read by name, while the other cells are read by index. Column 4
            ' holds a Boolean flag and column 5 a date.
            If DgConsulta.Rows(i).Cells("Pasado").Value = False Then


                ' The four rules below run in order and later ones overwrite earlier ones, so the
                ' last matching rule decides the colour. A row with column 4 False and a column 5
                ' date tomorrow turns yellow, then green. The same row dated yesterday turns
                ' yellow, then blue. Any row with column 4 True ends white on black, even if it
                ' was turned green first.
                If DgConsulta.Rows(i).Cells(4).Value = False Then
                    DgConsulta.Rows(i).DefaultCellStyle.BackColor = Color.Yellow
                    DgConsulta.Rows(i).DefaultCellStyle.ForeColor = Color.Black
                End If
                ' DateAdd("d", 3, today) is the same exclusive upper bound RadioButton5 uses, so
                ' the green rows are the ones due today or in the next two days.
                If ((DgConsulta.Rows(i).Cells(5).Value >= Date.Today.Date) And (DgConsulta.Rows(i).Cells(5).Value < DateAdd("d", 3, Date.Today.Date))) Then
                    DgConsulta.Rows(i).DefaultCellStyle.BackColor = Color.Green
                    DgConsulta.Rows(i).DefaultCellStyle.ForeColor = Color.White
                End If
                ' Overdue means dated before today. Rows dated today fall into the green rule
                ' instead, so blue is reserved for past dates whose column 4 is still False.
                If (DgConsulta.Rows(i).Cells(5).Value < Date.Today.Date) And (DgConsulta.Rows(i).Cells(4).Value = False) Then
                    DgConsulta.Rows(i).DefaultCellStyle.BackColor = Color.Blue
                    DgConsulta.Rows(i).DefaultCellStyle.ForeColor = Color.White
                End If
                If DgConsulta.Rows(i).Cells(4).Value = True Then
                    DgConsulta.Rows(i).DefaultCellStyle.BackColor = Color.White
                    DgConsulta.Rows(i).DefaultCellStyle.ForeColor = Color.Black
                End If
            End If
            ' For rows whose Pasado column is True, only the background is set to white. The text
            ' colour is left as the grid default or as set by an earlier click.
            If DgConsulta.Rows(i).Cells("Pasado").Value = True Then
                DgConsulta.Rows(i).DefaultCellStyle.BackColor = Color.White
            End If
        Next

    End Sub

    Private Sub BtnLogin_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnLogin.Click
        FrmModLogin.Show()
        ' Same open-and-disable pattern as the other buttons, this time for FrmModLogin.
        Me.Enabled = False
    End Sub

    Private Sub Timer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer.Tick
        ' The handler never stops this form's Timer, so while it stays enabled every tick shows
        ' and focuses FrmLogin again and re-enables FrmLogin.Timer1.
        FrmLogin.Show()
        FrmLogin.Focus()
        FrmLogin.Timer1.Enabled = True
    End Sub

    Private Sub BPMToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BPMToolStripMenuItem.Click

    End Sub

    Private Sub AyudaToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AyudaToolStripMenuItem1.Click
        ' ShowDialog opens the about box modally, which blocks this form until the dialog closes.
        ' The other forms are opened with Show plus Enabled = False instead.
        acerca_software.ShowDialog()

    End Sub

    Private Sub AcercaDeHACCPLanlaLinToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AcercaDeHACCPLanlaLinToolStripMenuItem.Click
        ' Opens the same modal about box as the help menu item above.
        acerca_software.ShowDialog()
    End Sub

End Class
