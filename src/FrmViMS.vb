''' <summary>
''' Shows one maintenance-record entry, taken from the current row of FrmAPPCC's DgConsulta grid,
''' and lets the user sign it off (visar) with a corrective-measure note. On load it fills the
''' Control and MS tables and reads the record code CodigoU from that row. It then decodes fixed
''' character positions of the code into the window title, description labels, item label and report
''' code InformeU, and copies the matching MS row into the text boxes. The two buttons form a small
''' state machine driven by their own captions: Visar or Modificar Visado unlocks TxMeCo, Guardar
''' validates and writes through NuevoControl, and Cancelar or Cerrar reverts or closes. After a
''' save the grid's Consulta data is refilled and moved back to the same code.
''' </summary>
Public Class FrmViMS
    ''' <summary>
    ''' Set by CodigosFill from the Categoría column of the Informes row whose Codigo equals
    ''' InformeU. When several rows match, the last one wins; when none matches, it keeps its
    ''' earlier value, which is 0 on first load.
    ''' </summary>
    Dim x As Double           ' Categoría en la que se encuentra el registro correspondiente
    ''' <summary>
    ''' Order matters here. Both tables are filled before LlenarTexto searches MS, and CodigoU is
    ''' read from the grid before CodigosFill and LlenarTexto, since both key on it. The grid must
    ''' have a current row: cell 8 holds the record code, cell 4 the visado flag and cell 7 the
    ''' saved corrective measure.
    ''' </summary>
    Private Sub FrmViMS_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.ControlTableAdapter.Fill(Me.APPCCDataSet.Control)
        Me.MSTableAdapter.Fill(Me.APPCCDataSet.MS)
        ' CodigoU is shared with the other methods of this form, and every lookup below compares
        ' against it, so it must be set before either helper runs.
        CodigoU = FrmAPPCC.DgConsulta.CurrentRow.Cells(8).Value
        CodigosFill()
        LlenarTexto()
        ' A record that is already signed off shows its stored corrective measure and switches the
        ' button to Modificar Visado, which BtnVisar_Click treats like Visar. Otherwise the button
        ' keeps the caption it already has.
        If FrmAPPCC.DgConsulta.CurrentRow.Cells(4).Value = True Then
            TxMeCo.Text = FrmAPPCC.DgConsulta.CurrentRow.Cells(7).Value.ToString
            BtnVisar.Text = "&Modificar Visado"
        End If
    End Sub
    ''' <summary>
    ''' Decodes CodigoU by character position, where Mid is 1-based. Characters 11 to 14 pick the
    ''' equipment and character 16 picks the checked item. For MS01, MS14, MS16 and MS17, character
    ''' 17 picks the unit and character 19 the item. Example: with characters 11-14 'MS14',
    ''' character 17 '1' and character 19 '3', Label22 ends in ' 1', Label4 becomes 'Estado de
    ''' accesorios' and InformeU becomes 'MS - AP - 14 - 1 - 3'.
    ''' </summary>
    Private Sub CodigosFill()
        Dim j As Integer
        Dim Head As String
        ' Mid returns an empty or shorter string when CodigoU is too short, so no branch matches
        ' and the labels and InformeU keep their previous values.
        Head = Mid(CodigoU, 11, 4)
        '=================================  Formulario de mantenimieno horno eléctrico =======================================================
        If Head = "MS01" Then
            Me.Text = "Registro de Mantenimiento del Horno Electrico"
            Label21.Text = "Permite controlar la frecuencia de mantenimiento"
            Label22.Text = "del horno  eléctrico"
            ' Only '1' selects the large oven; any other character at position 17, or none at all,
            ' falls through to the small one.
            If Mid(CodigoU, 17, 1) = "1" Then
                Label22.Text = Label22.Text & " Grande"
                ' An item digit outside 1 to 3 matches no case and leaves Label4 and InformeU
                ' unchanged, so the category lookup below then uses whatever InformeU already
                ' held.
                Select Case Mid(CodigoU, 19, 1)
                    Case "1"
                        Label4.Text = "Limpieza"
                        InformeU = "MS - AP - 01 - G - 1"
                    Case "2"
                        Label4.Text = "Engrase y revisión del motor"
                        InformeU = "MS - AP - 01 - G - 2"
                    Case "3"
                        Label4.Text = "Revisión de los ductos de la chimenea"
                        InformeU = "MS - AP - 01 - G - 3"
                End Select
            Else
                Label22.Text = Label22.Text & " Chico"
                Select Case Mid(CodigoU, 19, 1)
                    Case "1"
                        Label4.Text = "Limpieza"
                        InformeU = "MS - AP - 01 - C - 1"
                    Case "2"
                        Label4.Text = "Engrase y revisión del motor"
                        InformeU = "MS - AP - 01 - C - 2"
                    Case "3"
                        Label4.Text = "Revisión de los ductos de la chimenea"
                        InformeU = "MS - AP - 01 - C - 3"
                End Select
            End If
            '=================================  Formulario de mantenimieno horno a leña =======================================================
        ElseIf Head = "MS02" Then
            Me.Text = "Registro de Mantenimiento del Horno Leña"
            Label21.Text = "Permite controlar la frecuencia de mantenimiento"
            Label22.Text = "del horno  a leña"
            Select Case Mid(CodigoU, 16, 1)
                Case "1"
                    Label4.Text = "Limpieza integral"
                    InformeU = "MS - AP - 02 - 1"
                Case "2"
                    Label4.Text = "Correcciones o resanes de estructura"
                    InformeU = "MS - AP - 02 - 2"
            End Select
            '=================================  Formulario de mantenimieno balanza de 50 Kg =======================================================
        ElseIf Head = "MS03" Then
            Me.Text = "Registro de Mantenimiento de la Balanza de 50 Kg"
            Label21.Text = "Permitirá tener al día el mantenimiento y calibración "
            Label22.Text = "de la balanza de 50 Kg"
            Select Case Mid(CodigoU, 16, 1)
                Case "1"
                    Label4.Text = "Base de plataforma"
                    InformeU = "MS - AP - 03 - 1"
                Case "2"
                    Label4.Text = "Estado de accesorios"
                    InformeU = "MS - AP - 03 - 2"
                Case "3"
                    Label4.Text = "Limpieza Integral"
                    InformeU = "MS - AP - 03 - 3"
            End Select
            '=================================  Formulario de mantenimieno compresora =======================================================
        ElseIf Head = "MS04" Then
            Me.Text = "Registro de Mantenimiento de la Compresora"
            Label21.Text = "Permite controlar la frecuencia de mantenimiento"
            Label22.Text = "de la compresora de aire"
            Select Case Mid(CodigoU, 16, 1)
                Case "1"
                    Label4.Text = "Presión del aire"
                    InformeU = "MS - AP - 04 - 1"
                Case "2"
                    Label4.Text = "Estado del nivel del aceite"
                    InformeU = "MS - AP - 04 - 2"
                Case "3"
                    Label4.Text = "Condición del motor"
                    InformeU = "MS - AP - 04 - 3"
                Case "4"
                    Label4.Text = "Limpieza Integral"
                    InformeU = "MS - AP - 04 - 4"
            End Select
            '=================================  Formulario de mantenimieno bomba de agua =======================================================
        ElseIf Head = "MS05" Then
            Me.Text = "Registro de Mantenimiento de la Bomba de Agua"
            Label21.Text = "Permite controlar la frecuencia de mantenimiento"
            Label22.Text = "de la bomba de agua"
            Select Case Mid(CodigoU, 16, 1)
                Case "1"
                    Label4.Text = "Estado del motor y accesorios"
                    InformeU = "MS - AP - 05 - 1"
                Case "2"
                    Label4.Text = "Limpieza Integral"
                    InformeU = "MS - AP - 05 - 2"
                Case "3"
                    Label4.Text = "Caudal"
                    InformeU = "MS - AP - 05 - 3"
            End Select
            '=================================  Formulario de mantenimieno equipo de Ozono =======================================================
        ElseIf Head = "MS06" Then
            Me.Text = "Registro de Mantenimiento del Equipo de Ozono"
            Label21.Text = "Permitirá tener al día el mantenimiento del "
            Label22.Text = "equipo de Ozono"
            Select Case Mid(CodigoU, 16, 1)
                Case "1"
                    Label4.Text = "Toma de aire"
                    InformeU = "MS - AP - 06 - 1"
                Case "2"
                    Label4.Text = "Lampara UV"
                    InformeU = "MS - AP - 06 - 2"
                Case "3"
                    Label4.Text = "Estado de accesorios"
                    InformeU = "MS - AP - 06 - 3"
                Case "4"
                    Label4.Text = "Limpieza Integral"
                    InformeU = "MS - AP - 06 - 4"
            End Select
            '=================================  Formulario de mantenimieno refrigeradora =======================================================
        ElseIf Head = "MS07" Then
            Me.Text = "Registro de Mantenimiento de la Refrigeradora"
            Label21.Text = "Permitirá tener al día el mantenimiento de la"
            Label22.Text = "refrigeradora"
            Select Case Mid(CodigoU, 16, 1)
                Case "1"
                    Label4.Text = "Hermesidad"
                    InformeU = "MS - AP - 07 - 1"
                Case "2"
                    Label4.Text = "Temperatura"
                    InformeU = "MS - AP - 07 - 2"
                Case "3"
                    Label4.Text = "Estado de accesorios"
                    InformeU = "MS - AP - 07 - 3"
                Case "4"
                    Label4.Text = "Condición del motor"
                    InformeU = "MS - AP - 07 - 4"
                Case "5"
                    Label4.Text = "Limpieza Integral"
                    InformeU = "MS - AP - 07 - 5"
            End Select
            '=================================  Formulario de mantenimieno congeladora =======================================================
        ElseIf Head = "MS08" Then
            Me.Text = "Registro de Mantenimiento de la Congeladora"
            Label21.Text = "Permitirá tener al día el mantenimiento de la"
            Label22.Text = "congeladora"
            Select Case Mid(CodigoU, 16, 1)
                Case "1"
                    Label4.Text = "Hermesidad"
                    InformeU = "MS - AP - 08 - 1"
                Case "2"
                    Label4.Text = "Temperatura"
                    InformeU = "MS - AP - 08 - 2"
                Case "3"
                    Label4.Text = "Estado de accesorios"
                    InformeU = "MS - AP - 08 - 3"
                Case "4"
                    Label4.Text = "Condición del motor"
                    InformeU = "MS - AP - 08 - 4"
                Case "5"
                    Label4.Text = "Limpieza Integral"
                    InformeU = "MS - AP - 08 - 5"
            End Select
            '=================================  Formulario de mantenimieno moledora de panes =======================================================
        ElseIf Head = "MS09" Then
            Me.Text = "Registro de Mantenimiento de la Moledora de Panes"
            Label21.Text = "Permitirá tener al día el mantenimiento de la"
            Label22.Text = "Moledora de Panes"
            Select Case Mid(CodigoU, 16, 1)
                Case "1"
                    Label4.Text = "Estado de accesorios"
                    InformeU = "MS - AP - 09 - 1"
                Case "2"
                    Label4.Text = "Estado del motor"
                    InformeU = "MS - AP - 09 - 2"
                Case "3"
                    Label4.Text = "Limpieza Integral"
                    InformeU = "MS - AP - 09 - 3"
            End Select
            '=================================  Formulario de mantenimieno olla eléctrica =======================================================
        ElseIf Head = "MS10" Then
            Me.Text = "Registro de Mantenimiento de la Olla Eléctrica"
            Label21.Text = "Permite controlar la frecuencia de mantenimiento Olla eléctrica"
            Label22.Text = "usado para Vaporizar la cámara de fermentación"
            Select Case Mid(CodigoU, 16, 1)
                Case "1"
                    Label4.Text = "Limpieza"
                    InformeU = "MS - AP - 10 - 1"
                Case "2"
                    Label4.Text = "Estado del sistema eléctrico"
                    InformeU = "MS - AP - 10 - 2"
                Case "3"
                    Label4.Text = "Estado de accesorios"
                    InformeU = "MS - AP - 10 - 3"
            End Select
            '=================================  Formulario de mantenimieno filtro de agua =======================================================
        ElseIf Head = "MS11" Then
            Me.Text = "Registro de Mantenimiento del Filtro de Agua"
            Label21.Text = "Permitirá tener al día el mantenimiento del filtro de"
            Label22.Text = "agua"
            Select Case Mid(CodigoU, 16, 1)
                Case "1"
                    Label4.Text = "Estado de accesorios"
                    InformeU = "MS - AP - 11 - 1"
                Case "2"
                    Label4.Text = "Estado del filtro de carbón"
                    InformeU = "MS - AP - 11 - 2"
                Case "3"
                    Label4.Text = "Limpieza Integral"
                    InformeU = "MS - AP - 11 - 3"
            End Select
            '=================================  Formulario de mantenimieno balanza digital =======================================================
        ElseIf Head = "MS12" Then
            Me.Text = "Mantenimiento de la Balanza Digital"
            Label21.Text = "Permitirá tener al día el mantenimiento de la "
            Label22.Text = "balanza digital"
            Select Case Mid(CodigoU, 16, 1)
                Case "1"
                    Label4.Text = "Base de plataforma"
                    InformeU = "MS - AP - 12 - 1"
                Case "2"
                    Label4.Text = "Estado de accesorios"
                    InformeU = "MS - AP - 12 - 2"
                Case "3"
                    Label4.Text = "Limpieza Integral"
                    InformeU = "MS - AP - 12 - 3"
            End Select
            '=================================  Formulario de mantenimieno divisora emboladora =======================================================
        ElseIf Head = "MS13" Then
            Me.Text = "Registro de Mantenimiento de la Divisora"
            Label21.Text = "Permitirá tener al día el mantenimiento de la "
            Label22.Text = "Divisora Emboladora"
            Select Case Mid(CodigoU, 16, 1)
                Case "1"
                    Label4.Text = "Engrase de eje de Presión"
                    InformeU = "MS - AP - 13 - 1"
                Case "2"
                    Label4.Text = "Engrase  y revisión de la hidraúlica"
                    InformeU = "MS - AP - 13 - 2"
                Case "3"
                    Label4.Text = "Reemplazo de rodamientos"
                    InformeU = "MS - AP - 13 - 3"
                Case "4"
                    Label4.Text = "Chequear presición de pesos"
                    InformeU = "MS - AP - 13 - 4"
            End Select
            '=================================  Formulario de mantenimieno afinadora o laminadora =======================================================
        ElseIf Head = "MS14" Then
            Me.Text = "Registro de Mantenimiento de la Afinadora"
            Label21.Text = "Permitirá tener al día el mantenimiento de la "
            Label22.Text = "afinadora o laminadora"
            If Mid(CodigoU, 17, 1) = "1" Then
                Label22.Text = Label22.Text & " 1"
                Select Case Mid(CodigoU, 19, 1)
                    Case "1"
                        Label4.Text = "Revisión de rodamientos"
                        InformeU = "MS - AP - 14 - 1 - 1"
                    Case "2"
                        Label4.Text = "Reemplazo de rodamientos del motor"
                        InformeU = "MS - AP - 14 - 1 - 2"
                    Case "3"
                        Label4.Text = "Estado de accesorios"
                        InformeU = "MS - AP - 14 - 1 - 3"
                    Case "4"
                        Label4.Text = "Limpieza Integral"
                        InformeU = "MS - AP - 14 - 1 - 4"
                End Select
            Else
                Label22.Text = Label22.Text & " 2"
                Select Case Mid(CodigoU, 19, 1)
                    Case "1"
                        Label4.Text = "Revisión de rodamientos"
                        InformeU = "MS - AP - 14 - 2 - 1"
                    Case "2"
                        Label4.Text = "Reemplazo de rodamientos del motor"
                        InformeU = "MS - AP - 14 - 2 - 2"
                    Case "3"
                        Label4.Text = "Estado de accesorios"
                        InformeU = "MS - AP - 14 - 2 - 3"
                    Case "4"
                        Label4.Text = "Limpieza Integral"
                        InformeU = "MS - AP - 14 - 2 - 4"
                End Select
            End If
            '=================================  Formulario de mantenimieno tanque aéreo =======================================================
        ElseIf Head = "MS15" Then
            Me.Text = "Registro de Mantenimiento del Tanque Aéreo"
            Label21.Text = "Permitirá tener al día el mantenimiento del tanque "
            Label22.Text = "de agua potable"
            Select Case Mid(CodigoU, 16, 1)
                Case "1"
                    Label4.Text = "Estructura del reservorio"
                    InformeU = "MS - AP - 15 - 1"
                Case "2"
                    Label4.Text = "Limpieza rutina"
                    InformeU = "MS - AP - 15 - 2"
                Case "3"
                    Label4.Text = "Limpieza Integral"
                    InformeU = "MS - AP - 15 - 3"
            End Select
            '=================================  Formulario de mantenimieno amazadora o mezcladora de masa =======================================================
        ElseIf Head = "MS16" Then
            Me.Text = "Registro de Mantenimiento de la Amazadora"
            Label21.Text = "Permitirá tener al día el mantenimiento de la "
            Label22.Text = "Amazadora o Mezcladora"
            If Mid(CodigoU, 17, 1) = "1" Then
                Label22.Text = Label22.Text & " 1"
                Select Case Mid(CodigoU, 19, 1)
                    Case "1"
                        Label4.Text = "Engrase del eje"
                        InformeU = "MS - AP - 16 - 1 - 1"
                    Case "2"
                        Label4.Text = "Mantenimiento del motor"
                        InformeU = "MS - AP - 16 - 1 - 2"
                    Case "3"
                        Label4.Text = "Estado de accesorios"
                        InformeU = "MS - AP - 16 - 1 - 3"
                    Case "4"
                        Label4.Text = "Limpieza Integral"
                        InformeU = "MS - AP - 16 - 1 - 4"
                End Select
            Else
                Label22.Text = Label22.Text & " 2"
                Select Case Mid(CodigoU, 19, 1)
                    Case "1"
                        Label4.Text = "Engrase del eje"
                        InformeU = "MS - AP - 16 - 2 - 1"
                    Case "2"
                        Label4.Text = "Mantenimiento del motor"
                        InformeU = "MS - AP - 16 - 2 - 2"
                    Case "3"
                        Label4.Text = "Estado de accesorios"
                        InformeU = "MS - AP - 16 - 2 - 3"
                    Case "4"
                        Label4.Text = "Limpieza Integral"
                        InformeU = "MS - AP - 16 - 2 - 4"
                End Select
            End If
            '=================================  Formulario de mantenimieno batidora =======================================================
        ElseIf Head = "MS17" Then
            Me.Text = "Registro de Mantenimiento de la Batidora"
            Label21.Text = "Permitirá tener al día el mantenimiento de la "
            Label22.Text = "Batidora"
            If Mid(CodigoU, 17, 1) = "1" Then
                Label22.Text = Label22.Text & " 1"
                Select Case Mid(CodigoU, 19, 1)
                    Case "1"
                        Label4.Text = "Engrase del eje"
                        InformeU = "MS - AP - 17 - 1 - 1"
                    Case "2"
                        Label4.Text = "Mantenimiento del motor"
                        InformeU = "MS - AP - 17 - 1 - 2"
                    Case "3"
                        Label4.Text = "Estado de accesorios"
                        InformeU = "MS - AP - 17 - 1 - 3"
                    Case "4"
                        Label4.Text = "Limpieza Integral"
                        InformeU = "MS - AP - 17 - 1 - 4"
                End Select
            Else
                Label22.Text = Label22.Text & " 2"
                Select Case Mid(CodigoU, 19, 1)
                    Case "1"
                        Label4.Text = "Engrase del eje"
                        InformeU = "MS - AP - 17 - 2 - 1"
                    Case "2"
                        Label4.Text = "Mantenimiento del motor"
                        InformeU = "MS - AP - 17 - 2 - 2"
                    Case "3"
                        Label4.Text = "Estado de accesorios"
                        InformeU = "MS - AP - 17 - 2 - 3"
                    Case "4"
                        Label4.Text = "Limpieza Integral"
                        InformeU = "MS - AP - 17 - 2 - 4"
                End Select
            End If
            '=================================  Formulario de mantenimieno enfriador de agua =======================================================
        ElseIf Head = "MS18" Then
            Me.Text = "Mantenimiento del Equipo Enfriador de Agua"
            Label21.Text = "Permitirá tener al día el mantenimiento del equipo"
            Label22.Text = "enfriador de agua del taller de panificación"
            Select Case Mid(CodigoU, 16, 1)
                Case "1"
                    Label4.Text = "Hermesidad"
                    InformeU = "MS - AP - 18 - 1"
                Case "2"
                    Label4.Text = "Temperatura"
                    InformeU = "MS - AP - 18 - 2"
                Case "3"
                    Label4.Text = "Limpieza Integral"
                    InformeU = "MS - AP - 18 - 3"
            End Select
            '=================================  Formulario de mantenimieno rebanadora de panes =======================================================
        ElseIf Head = "MS19" Then
            Me.Text = "Mantenimiento de la Rebanadora de Panes"
            Label21.Text = "Permitirá tener al día el mantenimiento de la"
            Label22.Text = "rebanadora de panes"
            Select Case Mid(CodigoU, 16, 1)
                Case "1"
                    Label4.Text = "Accesorios"
                    InformeU = "MS - AP - 19 - 1"
                Case "2"
                    Label4.Text = "Estado del Motor"
                    InformeU = "MS - AP - 19 - 2"
                Case "3"
                    Label4.Text = "Limpieza Integral"
                    InformeU = "MS - AP - 19 - 3"
            End Select
        End If

        ' Scans Informes linearly for the report code built above. The comparison uses the exact
        ' text with its spaced hyphens, so a code written differently in the table is never found.
        ' Double.Parse receives the cell converted to text and throws FormatException if Categoría
        ' is not numeric, and a null cell cannot be converted at all.
        For j = 0 To APPCCDataSet.Informes.Rows.Count - 1
            If APPCCDataSet.Informes.Item(j).Item("Codigo") = InformeU Then
                x = Double.Parse(APPCCDataSet.Informes.Item(j).Item("Categoría"))
            End If
        Next
    End Sub

    ''' <summary>
    ''' Copies the time, observation and satisfactory flag of the MS row whose Codigo equals CodigoU
    ''' into the form. It needs the MS table filled, which FrmViMS_Load does first. If no row
    ''' matches, the controls keep their previous contents; if several match, the last one in table
    ''' order is shown.
    ''' </summary>
    Private Sub LlenarTexto()
        Dim i As Integer
        For i = 0 To APPCCDataSet.MS.Rows.Count - 1
            If APPCCDataSet.MS.Rows(i).Item("Codigo") = CodigoU Then
                TextBox1.Text = APPCCDataSet.MS.Rows(i).Item("Hora")
                TextBox2.Text = APPCCDataSet.MS.Rows(i).Item("Observación")
                ' Satisfactorio is converted to Boolean for the check box. The save rule in
                ' BtnVisar_Click reads grid cell 3, not this check box.
                CheckBox2.Checked = APPCCDataSet.MS.Rows(i).Item("Satisfactorio")
            End If
        Next
    End Sub
    ''' <summary>
    ''' The button has two roles chosen by its caption, whose ampersand marks the access key. As
    ''' Cerrar it re-enables FrmAPPCC, gives it focus and closes this form. As Cancelar it discards
    ''' the edit: it locks TxMeCo, reloads the stored measure from grid cell 7 and restores the
    ''' BtnVisar caption from the visado flag in cell 4.
    ''' </summary>
    Private Sub BtnCancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCancelar.Click
        If BtnCancelar.Text = "&Cerrar" Then
            FrmAPPCC.Enabled = True
            FrmAPPCC.Focus()
            Me.Close()
        Else
            TxMeCo.ReadOnly = True
            BtnCancelar.Text = "&Cerrar"
            TxMeCo.Text = FrmAPPCC.DgConsulta.CurrentRow.Cells(7).Value.ToString
            ' The caption must match the stored flag. A signed-off record goes back to Modificar
            ' Visado and an unsigned one to Visar; either way, the next click on BtnVisar unlocks
            ' the text box again.
            If FrmAPPCC.DgConsulta.CurrentRow.Cells(4).Value = True Then
                TxMeCo.Text = FrmAPPCC.DgConsulta.CurrentRow.Cells(7).Value.ToString
                BtnVisar.Text = "&Modificar Visado"
            Else
                BtnVisar.Text = "&Visar"
            End If
        End If
    End Sub
    ''' <summary>
    ''' Writes the signature. Every Control row whose Codigo equals CodigoU gets the text of TxMeCo
    ''' as MedidaCorrectiva and has Visado set to True. Vis is always True, so a visado can be added
    ''' or its measure changed here but never cleared. If no row matches, Update has no changes to
    ''' send.
    ''' </summary>
    Private Sub NuevoControl()
        Dim i As Integer
        Dim Vis As Boolean = True
        For i = 0 To APPCCDataSet.Control.Rows.Count - 1
            If APPCCDataSet.Control.Rows(i).Item("Codigo") = CodigoU Then
                APPCCDataSet.Control.Rows(i).Item("MedidaCorrectiva") = Me.TxMeCo.Text
                APPCCDataSet.Control.Rows(i).Item("Visado") = Vis
            End If
        Next
        ' Update runs before Fill because reloading the table first would drop the edits that were
        ' not yet sent to the database.
        Me.ControlTableAdapter.Update(APPCCDataSet.Control)
        Me.ControlTableAdapter.Fill(APPCCDataSet.Control)
    End Sub

    ''' <summary>
    ''' Three-state handler keyed on the button's own caption. Visar and Modificar Visado both enter
    ''' edit mode: TxMeCo becomes writable, BtnCancelar reads Cancelar and this button reads
    ''' Guardar. Guardar validates and saves. Any caption set elsewhere has to use these exact
    ''' strings, ampersand included, or a click matches no branch and does nothing.
    ''' </summary>
    Private Sub BtnVisar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnVisar.Click
        If BtnVisar.Text = "&Visar" Then
            BtnCancelar.Text = "&Cancelar"
            TxMeCo.ReadOnly = False
            BtnVisar.Text = "&Guardar"
        ElseIf BtnVisar.Text = "&Guardar" Then
            ' A record whose grid cell 3 is False must have a non-blank corrective measure, and
            ' Trim makes text of only spaces count as blank. For example, cell 3 False with TxMeCo
            ' '   ' shows the warning and stays in Guardar mode, while cell 3 True with empty text
            ' saves.
            If FrmAPPCC.DgConsulta.CurrentRow.Cells(3).Value = False And Trim(Me.TxMeCo.Text) = "" Then
                MsgBox("El Registro no es satisfactorio, por favor escriba la respectiva observación", MsgBoxStyle.Exclamation, "Falta Observación")
            Else
                ' The save path locks the text, writes through NuevoControl and then refreshes
                ' FrmAPPCC's Consulta data so the grid shows the new visado.
                BtnCancelar.Text = "&Cerrar"
                TxMeCo.ReadOnly = True
                NuevoControl()
                BtnVisar.Text = "&Modificar Visado"
                FrmAPPCC.ConsultaTableAdapter.Fill(FrmAPPCC.AppccDataSet.Consulta)
                ' After the refill, the grid's current row may no longer be this record. Find
                ' locates the row whose Control_Codigo equals CodigoU and makes it current again,
                ' so the cells 3, 4 and 7 read by later Cancelar and Guardar clicks refer to this
                ' record.
                FrmAPPCC.ConsultaBindingSource.Position = FrmAPPCC.ConsultaBindingSource.Find("Control_Codigo", CodigoU)
            End If
        ElseIf BtnVisar.Text = "&Modificar Visado" Then
            BtnCancelar.Text = "&Cancelar"
            TxMeCo.ReadOnly = False
            BtnVisar.Text = "&Guardar"
        End If
    End Sub
End Class
