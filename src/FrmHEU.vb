''' <summary>
''' Keeps a daily checklist of items for three codes, each built from today's date text plus a fixed
''' suffix, and shows each code's items in its own grid. On load it creates and saves the full item
''' set when the first code has no rows yet, then filters the three binding sources by code. The
''' button captions act as the form's mode switch: "&amp;Modificar Registro" unlocks the grids,
''' "&amp;Guardar" validates and saves, "&amp;Cancelar" relocks, and "&amp;Cerrar" closes. Saving
''' calls Satisfactorio, which fills the three result flags that NuevoControl writes into one
''' Control row per code. The field x records whether today's rows were saved or already existed,
''' and closing with x = 0 deletes the rows this load created.
''' </summary>
Public Class FrmHEU
    ''' <summary>
    ''' Per-grid result flags set by Satisfactorio: True only when every row of the matching grid is
    ''' checked; NuevoControl copies them into the Control rows. The other two flags cover the
    ''' second and third grids in the same way.
    ''' </summary>
    Private SatisfactorioValue As Boolean
    Private SatisfactorioValue2 As Boolean
    Private SatisfactorioValue3 As Boolean
    ''' <summary>
    ''' Set to 1 by Satisfactorio when any unchecked row has a blank observation; BtnNuevo_Click
    ''' refuses to save while it is not 0.
    ''' </summary>
    Private faltaobservacion As Integer
    ''' <summary>
    ''' 1 when rows for the first code were found on load or a save completed, 0 when this load
    ''' created the rows and nothing has been saved; BtnCancelar_Click deletes the created rows only
    ''' while it is 0.
    ''' </summary>
    Private x As Integer

    Private Sub FrmHEU_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' CStr of a date whose time is midnight gives only the short date text in the current
        ' culture, so each code is that text followed by a suffix. All three codes change daily,
        ' and a saved code no longer matches once the machine's date format changes.
        CodigoVHEU1 = CStr(Date.Today.Date()) + "HS09-01"
        CodigoVHEU2 = CStr(Date.Today.Date()) + "HS09-02"
        CodigoVHEU3 = CStr(Date.Today.Date()) + "HS09-03"

        ' Both tables must be loaded before the existence scan below and before NuevoControl
        ' searches Control.
        Me.HEUTableAdapter.Fill(Me.AppccDataSet.HEU)
        Me.ControlTableAdapter.Fill(Me.AppccDataSet.Control)

        ' ResponsableLogin is read here and is also stamped into every Control row NuevoControl
        ' creates.
        LbResponsable.Text = ResponsableLogin
        LbFecha.Text = CStr(Date.Today.Date())

        DgHEU1.RowsDefaultCellStyle.BackColor = Color.White
        DgHEU1.AlternatingRowsDefaultCellStyle.BackColor = Color.AliceBlue

        DgHEU2.RowsDefaultCellStyle.BackColor = Color.White
        DgHEU2.AlternatingRowsDefaultCellStyle.BackColor = Color.AliceBlue

        DgHEU3.RowsDefaultCellStyle.BackColor = Color.White
        DgHEU3.AlternatingRowsDefaultCellStyle.BackColor = Color.AliceBlue

        ' Only the first code is checked, because NuevoHEU always creates all three codes' rows
        ' together. Finding it puts the form in "&Modificar Registro" mode and sets x = 1, so
        ' closing keeps the rows.
        x = 0
        For i As Integer = 0 To AppccDataSet.HEU.Rows.Count() - 1
            If AppccDataSet.HEU.Rows(i).Item("CodigoHEU") = CodigoVHEU1 Then
                x = 1
                BtnNuevo.Text = "&Modificar Registro"
            End If
        Next

        ' No rows for today yet: the item set is created and written to the database straight
        ' away, so the grids have rows to edit. The rows are deleted again if the form is closed
        ' before saving.
        If x = 0 Then
            NuevoHEU()
            ' Update inserts the 36 added rows, and Fill reloads the table so it holds the stored
            ' rows before the filters are applied.
            Me.HEUTableAdapter.Update(Me.AppccDataSet.HEU)
            Me.HEUTableAdapter.Fill(Me.AppccDataSet.HEU)
        End If

        ' Each binding source shows only one code's rows. The code is wrapped in single quotes
        ' because it is a string; a quote inside it would break the filter expression.
        HEUBindingSource.Filter = "CodigoHEU = '" & CodigoVHEU1 & "'"
        HEUBindingSource2.Filter = "CodigoHEU = '" & CodigoVHEU2 & "'"
        HEUBindingSource3.Filter = "CodigoHEU = '" & CodigoVHEU3 & "'"

    End Sub

    ''' <summary>
    ''' Adds the fixed item list with Satisfactorio False and an empty Observación: 19 rows for the
    ''' first code, 11 for the second and 6 for the third, 36 in all. The rows are only added to the
    ''' DataTable, so the caller must call Update to store them.
    ''' </summary>
    Private Sub NuevoHEU()

        ' Each block creates a typed row from the table's schema, fills its four columns, and adds
        ' it. Changing an item name here changes only days whose rows have not been created yet.
        Dim NewRowHEU As APPCCDataSet1.HEURow
        NewRowHEU = Me.AppccDataSet.HEU.NewHEURow
        NewRowHEU.CodigoHEU = CodigoVHEU1
        NewRowHEU.Detalle = "Mesa de acero inoxidable"
        NewRowHEU.Satisfactorio = False
        NewRowHEU.Observación = ""
        Me.AppccDataSet.HEU.Rows.Add(NewRowHEU)


        Dim NewRowHEU1 As APPCCDataSet1.HEURow
        NewRowHEU1 = Me.AppccDataSet.HEU.NewHEURow
        NewRowHEU1.CodigoHEU = CodigoVHEU1
        NewRowHEU1.Detalle = "Espatulas plásticas"
        NewRowHEU1.Satisfactorio = False
        NewRowHEU1.Observación = ""
        Me.AppccDataSet.HEU.Rows.Add(NewRowHEU1)

        Dim NewRowHEU2 As APPCCDataSet1.HEURow
        NewRowHEU2 = Me.AppccDataSet.HEU.NewHEURow
        NewRowHEU2.CodigoHEU = CodigoVHEU1
        NewRowHEU2.Detalle = "Cucharón de Madera"
        NewRowHEU2.Satisfactorio = False
        NewRowHEU2.Observación = ""
        Me.AppccDataSet.HEU.Rows.Add(NewRowHEU2)

        Dim NewRowHEU3 As APPCCDataSet1.HEURow
        NewRowHEU3 = Me.AppccDataSet.HEU.NewHEURow
        NewRowHEU3.CodigoHEU = CodigoVHEU1
        NewRowHEU3.Detalle = "Baldes de Plástico"
        NewRowHEU3.Satisfactorio = False
        NewRowHEU3.Observación = ""
        Me.AppccDataSet.HEU.Rows.Add(NewRowHEU3)

        Dim NewRowHEU4 As APPCCDataSet1.HEURow
        NewRowHEU4 = Me.AppccDataSet.HEU.NewHEURow
        NewRowHEU4.CodigoHEU = CodigoVHEU1
        NewRowHEU4.Detalle = "Cuchillos de acero de inoxidable"
        NewRowHEU4.Satisfactorio = False
        NewRowHEU4.Observación = ""
        Me.AppccDataSet.HEU.Rows.Add(NewRowHEU4)


        Dim NewRowHEU5 As APPCCDataSet1.HEURow
        NewRowHEU5 = Me.AppccDataSet.HEU.NewHEURow
        NewRowHEU5.CodigoHEU = CodigoVHEU1
        NewRowHEU5.Detalle = "Ollas de acero inoxidable"
        NewRowHEU5.Satisfactorio = False
        NewRowHEU5.Observación = ""
        Me.AppccDataSet.HEU.Rows.Add(NewRowHEU5)

        Dim NewRowHEU6 As APPCCDataSet1.HEURow
        NewRowHEU6 = Me.AppccDataSet.HEU.NewHEURow
        NewRowHEU6.CodigoHEU = CodigoVHEU1
        NewRowHEU6.Detalle = "Cocinas semi Industrial"
        NewRowHEU6.Satisfactorio = False
        NewRowHEU6.Observación = ""
        Me.AppccDataSet.HEU.Rows.Add(NewRowHEU6)

        Dim NewRowHEU7 As APPCCDataSet1.HEURow
        NewRowHEU7 = Me.AppccDataSet.HEU.NewHEURow
        NewRowHEU7.CodigoHEU = CodigoVHEU1
        NewRowHEU7.Detalle = "Bandejas de Aluminio"
        NewRowHEU7.Satisfactorio = False
        NewRowHEU7.Observación = ""
        Me.AppccDataSet.HEU.Rows.Add(NewRowHEU7)

        Dim NewRowHEU8 As APPCCDataSet1.HEURow
        NewRowHEU8 = Me.AppccDataSet.HEU.NewHEURow
        NewRowHEU8.CodigoHEU = CodigoVHEU1
        NewRowHEU8.Detalle = "Licuadora Industrial de acero Inoxidable"
        NewRowHEU8.Satisfactorio = False
        NewRowHEU8.Observación = ""
        Me.AppccDataSet.HEU.Rows.Add(NewRowHEU8)

        Dim NewRowHEU9 As APPCCDataSet1.HEURow
        NewRowHEU9 = Me.AppccDataSet.HEU.NewHEURow
        NewRowHEU9.CodigoHEU = CodigoVHEU1
        NewRowHEU9.Detalle = "Pulpeadora de acero Inoxidable"
        NewRowHEU9.Satisfactorio = False
        NewRowHEU9.Observación = ""
        Me.AppccDataSet.HEU.Rows.Add(NewRowHEU9)

        Dim NewRowHEU10 As APPCCDataSet1.HEURow
        NewRowHEU10 = Me.AppccDataSet.HEU.NewHEURow
        NewRowHEU10.CodigoHEU = CodigoVHEU1
        NewRowHEU10.Detalle = "Dosificadora / Llenadora"
        NewRowHEU10.Satisfactorio = False
        NewRowHEU10.Observación = ""
        Me.AppccDataSet.HEU.Rows.Add(NewRowHEU10)

        Dim NewRowHEU11 As APPCCDataSet1.HEURow
        NewRowHEU11 = Me.AppccDataSet.HEU.NewHEURow
        NewRowHEU11.CodigoHEU = CodigoVHEU1
        NewRowHEU11.Detalle = "Llenadora Manual"
        NewRowHEU11.Satisfactorio = False
        NewRowHEU11.Observación = ""
        Me.AppccDataSet.HEU.Rows.Add(NewRowHEU11)

        Dim NewRowHEU12 As APPCCDataSet1.HEURow
        NewRowHEU12 = Me.AppccDataSet.HEU.NewHEURow
        NewRowHEU12.CodigoHEU = CodigoVHEU1
        NewRowHEU12.Detalle = "Llenadora de Geles de acero inoxidable"
        NewRowHEU12.Satisfactorio = False
        NewRowHEU12.Observación = ""
        Me.AppccDataSet.HEU.Rows.Add(NewRowHEU12)

        Dim NewRowHEU13 As APPCCDataSet1.HEURow
        NewRowHEU13 = Me.AppccDataSet.HEU.NewHEURow
        NewRowHEU13.CodigoHEU = CodigoVHEU1
        NewRowHEU13.Detalle = "Llenadora de Aceite de acero inoxidable"
        NewRowHEU13.Satisfactorio = False
        NewRowHEU13.Observación = ""
        Me.AppccDataSet.HEU.Rows.Add(NewRowHEU13)

        Dim NewRowHEU14 As APPCCDataSet1.HEURow
        NewRowHEU14 = Me.AppccDataSet.HEU.NewHEURow
        NewRowHEU14.CodigoHEU = CodigoVHEU1
        NewRowHEU14.Detalle = "Balanza Digital"
        NewRowHEU14.Satisfactorio = False
        NewRowHEU14.Observación = ""
        Me.AppccDataSet.HEU.Rows.Add(NewRowHEU14)

        Dim NewRowHEU15 As APPCCDataSet1.HEURow
        NewRowHEU15 = Me.AppccDataSet.HEU.NewHEURow
        NewRowHEU15.CodigoHEU = CodigoVHEU1
        NewRowHEU15.Detalle = "Balanza Analítica"
        NewRowHEU15.Satisfactorio = False
        NewRowHEU15.Observación = ""
        Me.AppccDataSet.HEU.Rows.Add(NewRowHEU15)

        Dim NewRowHEU16 As APPCCDataSet1.HEURow
        NewRowHEU16 = Me.AppccDataSet.HEU.NewHEURow
        NewRowHEU16.CodigoHEU = CodigoVHEU1
        NewRowHEU16.Detalle = "Dosificador de Alcohol"
        NewRowHEU16.Satisfactorio = False
        NewRowHEU16.Observación = ""
        Me.AppccDataSet.HEU.Rows.Add(NewRowHEU16)

        Dim NewRowHEU17 As APPCCDataSet1.HEURow
        NewRowHEU17 = Me.AppccDataSet.HEU.NewHEURow
        NewRowHEU17.CodigoHEU = CodigoVHEU1
        NewRowHEU17.Detalle = "Potenciométro"
        NewRowHEU17.Satisfactorio = False
        NewRowHEU17.Observación = ""
        Me.AppccDataSet.HEU.Rows.Add(NewRowHEU17)

        Dim NewRowHEU18 As APPCCDataSet1.HEURow
        NewRowHEU18 = Me.AppccDataSet.HEU.NewHEURow
        NewRowHEU18.CodigoHEU = CodigoVHEU1
        NewRowHEU18.Detalle = "Termómetro"
        NewRowHEU18.Satisfactorio = False
        NewRowHEU18.Observación = ""
        Me.AppccDataSet.HEU.Rows.Add(NewRowHEU18)

        ' From here on the rows belong to the second code and appear in the second grid; some item
        ' names repeat the first list, but they are separate rows under a different code.
        Dim NewRowHEU19 As APPCCDataSet1.HEURow
        NewRowHEU19 = Me.AppccDataSet.HEU.NewHEURow
        NewRowHEU19.CodigoHEU = CodigoVHEU2
        NewRowHEU19.Detalle = "Balanza Digital"
        NewRowHEU19.Satisfactorio = False
        NewRowHEU19.Observación = ""
        Me.AppccDataSet.HEU.Rows.Add(NewRowHEU19)

        Dim NewRowHEU20 As APPCCDataSet1.HEURow
        NewRowHEU20 = Me.AppccDataSet.HEU.NewHEURow
        NewRowHEU20.CodigoHEU = CodigoVHEU2
        NewRowHEU20.Detalle = "Mezcladora de pantalón"
        NewRowHEU20.Satisfactorio = False
        NewRowHEU20.Observación = ""
        Me.AppccDataSet.HEU.Rows.Add(NewRowHEU20)

        Dim NewRowHEU21 As APPCCDataSet1.HEURow
        NewRowHEU21 = Me.AppccDataSet.HEU.NewHEURow
        NewRowHEU21.CodigoHEU = CodigoVHEU2
        NewRowHEU21.Detalle = "Mesa de Trabajo"
        NewRowHEU21.Satisfactorio = False
        NewRowHEU21.Observación = ""
        Me.AppccDataSet.HEU.Rows.Add(NewRowHEU21)

        Dim NewRowHEU22 As APPCCDataSet1.HEURow
        NewRowHEU22 = Me.AppccDataSet.HEU.NewHEURow
        NewRowHEU22.CodigoHEU = CodigoVHEU2
        NewRowHEU22.Detalle = "Silla de trabajo"
        NewRowHEU22.Satisfactorio = False
        NewRowHEU22.Observación = ""
        Me.AppccDataSet.HEU.Rows.Add(NewRowHEU22)

        Dim NewRowHEU23 As APPCCDataSet1.HEURow
        NewRowHEU23 = Me.AppccDataSet.HEU.NewHEURow
        NewRowHEU23.CodigoHEU = CodigoVHEU2
        NewRowHEU23.Detalle = "Selladora manual"
        NewRowHEU23.Satisfactorio = False
        NewRowHEU23.Observación = ""
        Me.AppccDataSet.HEU.Rows.Add(NewRowHEU23)

        Dim NewRowHEU24 As APPCCDataSet1.HEURow
        NewRowHEU24 = Me.AppccDataSet.HEU.NewHEURow
        NewRowHEU24.CodigoHEU = CodigoVHEU2
        NewRowHEU24.Detalle = "Horno - Estufa por convección forzada"
        NewRowHEU24.Satisfactorio = False
        NewRowHEU24.Observación = ""
        Me.AppccDataSet.HEU.Rows.Add(NewRowHEU24)

        Dim NewRowHEU25 As APPCCDataSet1.HEURow
        NewRowHEU25 = Me.AppccDataSet.HEU.NewHEURow
        NewRowHEU25.CodigoHEU = CodigoVHEU2
        NewRowHEU25.Detalle = "Bandejas de acero inoxidable"
        NewRowHEU25.Satisfactorio = False
        NewRowHEU25.Observación = ""
        Me.AppccDataSet.HEU.Rows.Add(NewRowHEU25)


        Dim NewRowHEU26 As APPCCDataSet1.HEURow
        NewRowHEU26 = Me.AppccDataSet.HEU.NewHEURow
        NewRowHEU26.CodigoHEU = CodigoVHEU2
        NewRowHEU26.Detalle = "Dosificador de Alcohol"
        NewRowHEU26.Satisfactorio = False
        NewRowHEU26.Observación = ""
        Me.AppccDataSet.HEU.Rows.Add(NewRowHEU26)

        Dim NewRowHEU27 As APPCCDataSet1.HEURow
        NewRowHEU27 = Me.AppccDataSet.HEU.NewHEURow
        NewRowHEU27.CodigoHEU = CodigoVHEU2
        NewRowHEU27.Detalle = "Tijeras"
        NewRowHEU27.Satisfactorio = False
        NewRowHEU27.Observación = ""
        Me.AppccDataSet.HEU.Rows.Add(NewRowHEU27)

        Dim NewRowHEU28 As APPCCDataSet1.HEURow
        NewRowHEU28 = Me.AppccDataSet.HEU.NewHEURow
        NewRowHEU28.CodigoHEU = CodigoVHEU2
        NewRowHEU28.Detalle = "Engrampador"
        NewRowHEU28.Satisfactorio = False
        NewRowHEU28.Observación = ""
        Me.AppccDataSet.HEU.Rows.Add(NewRowHEU28)

        Dim NewRowHEU29 As APPCCDataSet1.HEURow
        NewRowHEU29 = Me.AppccDataSet.HEU.NewHEURow
        NewRowHEU29.CodigoHEU = CodigoVHEU2
        NewRowHEU29.Detalle = "Goma"
        NewRowHEU29.Satisfactorio = False
        NewRowHEU29.Observación = ""
        Me.AppccDataSet.HEU.Rows.Add(NewRowHEU29)

        ' The last six rows belong to the third code and the third grid.
        Dim NewRowHEU30 As APPCCDataSet1.HEURow
        NewRowHEU30 = Me.AppccDataSet.HEU.NewHEURow
        NewRowHEU30.CodigoHEU = CodigoVHEU3
        NewRowHEU30.Detalle = "Termoselladora de precinto de seguridad"
        NewRowHEU30.Satisfactorio = False
        NewRowHEU30.Observación = ""
        Me.AppccDataSet.HEU.Rows.Add(NewRowHEU30)

        Dim NewRowHEU31 As APPCCDataSet1.HEURow
        NewRowHEU31 = Me.AppccDataSet.HEU.NewHEURow
        NewRowHEU31.CodigoHEU = CodigoVHEU3
        NewRowHEU31.Detalle = "Pistolas codificadoras"
        NewRowHEU31.Satisfactorio = False
        NewRowHEU31.Observación = ""
        Me.AppccDataSet.HEU.Rows.Add(NewRowHEU31)

        Dim NewRowHEU32 As APPCCDataSet1.HEURow
        NewRowHEU32 = Me.AppccDataSet.HEU.NewHEURow
        NewRowHEU32.CodigoHEU = CodigoVHEU3
        NewRowHEU32.Detalle = "Guillotina de Papeles"
        NewRowHEU32.Satisfactorio = False
        NewRowHEU32.Observación = ""
        Me.AppccDataSet.HEU.Rows.Add(NewRowHEU32)

        Dim NewRowHEU33 As APPCCDataSet1.HEURow
        NewRowHEU33 = Me.AppccDataSet.HEU.NewHEURow
        NewRowHEU33.CodigoHEU = CodigoVHEU3
        NewRowHEU33.Detalle = "Dosificador de Alcohol"
        NewRowHEU33.Satisfactorio = False
        NewRowHEU33.Observación = ""
        Me.AppccDataSet.HEU.Rows.Add(NewRowHEU33)

        Dim NewRowHEU34 As APPCCDataSet1.HEURow
        NewRowHEU34 = Me.AppccDataSet.HEU.NewHEURow
        NewRowHEU34.CodigoHEU = CodigoVHEU3
        NewRowHEU34.Detalle = "Mesa de trabajo"
        NewRowHEU34.Satisfactorio = False
        NewRowHEU34.Observación = ""
        Me.AppccDataSet.HEU.Rows.Add(NewRowHEU34)

        Dim NewRowHEU35 As APPCCDataSet1.HEURow
        NewRowHEU35 = Me.AppccDataSet.HEU.NewHEURow
        NewRowHEU35.CodigoHEU = CodigoVHEU3
        NewRowHEU35.Detalle = "Silla de trabajo"
        NewRowHEU35.Satisfactorio = False
        NewRowHEU35.Observación = ""
        Me.AppccDataSet.HEU.Rows.Add(NewRowHEU35)

    End Sub

    ''' <summary>
    ''' The caption decides the action: "&amp;Cerrar" leaves the form, and "&amp;Cancelar" only ends
    ''' edit mode without saving.
    ''' </summary>
    Private Sub BtnCancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCancelar.Click
        If (BtnCancelar.Text = "&Cerrar") Then
            ' FrmIngInforme is re-enabled and focused before this form closes.
            FrmIngInforme.Enabled = True
            FrmIngInforme.Focus()
            Me.Close()
            ' x = 0 means today's rows were created on load and never saved through "&Guardar", so
            ' they are removed from the database. Each code's rows are marked deleted, then Update
            ' sends the deletes and Fill reloads before the next code is scanned.
            If x = 0 Then
                For i As Integer = 0 To AppccDataSet.HEU.Rows.Count() - 1
                    If AppccDataSet.HEU.Rows(i).Item("CodigoHEU") = CodigoVHEU1 Then
                        AppccDataSet.HEU.Rows(i).Delete()
                    End If
                Next
                Me.HEUTableAdapter.Update(Me.AppccDataSet.HEU)
                Me.HEUTableAdapter.Fill(Me.AppccDataSet.HEU)
                For i As Integer = 0 To AppccDataSet.HEU.Rows.Count() - 1
                    If AppccDataSet.HEU.Rows(i).Item("CodigoHEU") = CodigoVHEU2 Then
                        AppccDataSet.HEU.Rows(i).Delete()
                    End If
                Next
                Me.HEUTableAdapter.Update(Me.AppccDataSet.HEU)
                Me.HEUTableAdapter.Fill(Me.AppccDataSet.HEU)
                For i As Integer = 0 To AppccDataSet.HEU.Rows.Count() - 1
                    If AppccDataSet.HEU.Rows(i).Item("CodigoHEU") = CodigoVHEU3 Then
                        AppccDataSet.HEU.Rows(i).Delete()
                    End If
                Next
                Me.HEUTableAdapter.Update(Me.AppccDataSet.HEU)
                Me.HEUTableAdapter.Fill(Me.AppccDataSet.HEU)
            End If
        ElseIf BtnCancelar.Text = "&Cancelar" Then
            ' Returns to view mode: the captions revert, the grids and the mark-all button are
            ' locked, and both tables are reloaded from the database before the grids go
            ' read-only.
            BtnCancelar.Text = "&Cerrar"
            BtnNuevo.Text = "&Modificar Registro"
            Button1.Enabled = False
            DgHEU1.Enabled = False
            DgHEU2.Enabled = False
            DgHEU3.Enabled = False
            ' Nothing is saved in this branch. The Control reload comes first, then HEU, so both
            ' grids and lookups reflect stored data.
            Me.ControlTableAdapter.Fill(Me.AppccDataSet.Control)
            Me.HEUTableAdapter.Fill(Me.AppccDataSet.HEU)
        End If

    End Sub

    ''' <summary>
    ''' Second half of the caption state machine. "&amp;Modificar Registro" unlocks editing, and
    ''' "&amp;Guardar" validates, writes Control rows and saves both tables.
    ''' </summary>
    Private Sub BtnNuevo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnNuevo.Click
        ' Entering edit mode also changes the other button to "&Cancelar", so leaving edit mode
        ' without saving goes through BtnCancelar_Click's reload branch.
        If (BtnNuevo.Text = "&Modificar Registro") Then

            DgHEU1.Enabled = True
            DgHEU2.Enabled = True
            DgHEU3.Enabled = True
            BtnNuevo.Text = "&Guardar"
            BtnCancelar.Text = "&Cancelar"
            DgHEU1.Focus()
            Button1.Enabled = True
        ElseIf BtnNuevo.Text = "&Guardar" Then
            ' Satisfactorio must run first: it sets the three result flags NuevoControl stores and
            ' faltaobservacion, which gates the save.
            Satisfactorio()
            ' Example: one unchecked row in the second grid with an observation of only spaces
            ' leaves faltaobservacion at 1, so the message below is shown and the form stays in
            ' edit mode with nothing written.
            If faltaobservacion = 0 Then
                BtnCancelar.Text = "&Cerrar"
                ' After a save the rows count as kept, so a later close does not delete them.
                x = 1
                Button1.Enabled = False
                DgHEU1.Enabled = False
                DgHEU2.Enabled = False
                DgHEU3.Enabled = False
                BtnNuevo.Text = "&Modificar Registro"
                ' NuevoControl saves the Control table itself several times, but only Control; the
                ' HEU edits stay pending until the Update below.
                NuevoControl()

                ' EndEdit pushes any cell still being edited in each grid into the DataTable;
                ' without it, the last change would be missing from the Update.
                Me.HEUBindingSource.EndEdit()
                Me.HEUBindingSource2.EndEdit()
                Me.HEUBindingSource3.EndEdit()
                ' Update writes the grid edits to HEU. The Control Update stores the third new
                ' row, which NuevoControl adds after its last internal save.
                Me.HEUTableAdapter.Update(Me.AppccDataSet.HEU)
                Me.ControlTableAdapter.Update(Me.AppccDataSet.Control)
                Me.ControlTableAdapter.Fill(Me.AppccDataSet.Control)
                Me.HEUTableAdapter.Fill(Me.AppccDataSet.HEU)
                ' Reloads the Consulta table on the FrmAPPCC default instance so it shows the
                ' Control rows just written.
                FrmAPPCC.ConsultaTableAdapter.Fill(FrmAPPCC.AppccDataSet.Consulta)
            Else
                ' The save is blocked until every unchecked item has a non-blank observation; the
                ' user can check the item or type a reason and press "&Guardar" again.
                MsgBox("Una o más areas no son satisfactorios, por favor ingrese la respectiva observación", MsgBoxStyle.Exclamation, "Falta Observación")

            End If
        End If
    End Sub
    ''' <summary>
    ''' Marks every row of the three codes as Satisfactorio in the DataTable only. The grids show
    ''' the change through their binding sources, and nothing is stored until "&amp;Guardar".
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' The three code tests are independent, so a row is set whichever code it has. Rows of
        ' other days are left untouched.
        For j As Integer = 0 To AppccDataSet.HEU.Rows.Count() - 1
            If AppccDataSet.HEU.Rows(j).Item("CodigoHEU") = CodigoVHEU1 Then
                AppccDataSet.HEU.Rows(j).Item("Satisfactorio") = True
            End If
            If AppccDataSet.HEU.Rows(j).Item("CodigoHEU") = CodigoVHEU3 Then
                AppccDataSet.HEU.Rows(j).Item("Satisfactorio") = True
            End If
            If AppccDataSet.HEU.Rows(j).Item("CodigoHEU") = CodigoVHEU2 Then
                AppccDataSet.HEU.Rows(j).Item("Satisfactorio") = True
            End If
        Next

    End Sub

    ''' <summary>
    ''' Writes one Control row per code with the same three steps each time: delete Control rows
    ''' with that code, mark every Control row of that Informe as Pasado, then add today's row.
    ''' Because today's row is removed first, saving twice on one day replaces it instead of
    ''' duplicating it.
    ''' </summary>
    Private Sub NuevoControl()

        Dim NewRowControl As APPCCDataSet1.ControlRow
        Dim NewRowControl1 As APPCCDataSet1.ControlRow
        Dim NewRowControl2 As APPCCDataSet1.ControlRow

        ' Deleting only marks the rows, so the scan over Rows.Count stays in range; Update then
        ' sends the deletes and Fill reloads the table.
        For n As Integer = 0 To AppccDataSet.Control.Rows.Count() - 1
            If AppccDataSet.Control.Rows(n).Item("Codigo") = CodigoVHEU1 Then
                AppccDataSet.Control.Rows(n).Delete()
            End If
        Next
        Me.ControlTableAdapter.Update(Me.AppccDataSet.Control)
        Me.ControlTableAdapter.Fill(Me.AppccDataSet.Control)
        ' Marks every row with this Informe text as Pasado, including rows from earlier days. The
        ' row for today is added afterwards, so it keeps its default Pasado value.
        For x As Integer = 0 To AppccDataSet.Control.Rows.Count() - 1
            If AppccDataSet.Control.Rows(x).Item("Informe").ToString() = "HS - AP - 09 - 1" Then
                AppccDataSet.Control.Rows(x).Item("Pasado") = True
            End If
        Next
        Me.ControlTableAdapter.Update(Me.AppccDataSet.Control)
        Me.ControlTableAdapter.Fill(Me.AppccDataSet.Control)
        ' Satisfactorio comes from the first grid's flag computed in Satisfactorio, and the row is
        ' stamped with the logged-in responsible and today's date.
        NewRowControl = Me.AppccDataSet.Control.NewControlRow
        NewRowControl.Codigo = CodigoVHEU1
        NewRowControl.Informe = "HS - AP - 09 - 1"
        NewRowControl.Satisfactorio = SatisfactorioValue
        NewRowControl.Responsable = ResponsableLogin
        ' The pending task date is today plus 7 days, e.g. a save on any day sets a due date
        ' exactly one week later.
        NewRowControl.TareaPendiente = DateAdd("d", 7, Date.Today.Date())
        NewRowControl.MedidaCorrectiva = ""
        NewRowControl.Fecha = Date.Today.Date()
        Me.AppccDataSet.Control.Rows.Add(NewRowControl)


        ' Same delete, Pasado and add sequence for the second code. The first new row is stored by
        ' the Update that follows these deletes.
        For n As Integer = 0 To AppccDataSet.Control.Rows.Count() - 1
            If AppccDataSet.Control.Rows(n).Item("Codigo") = CodigoVHEU2 Then
                AppccDataSet.Control.Rows(n).Delete()
            End If
        Next
        Me.ControlTableAdapter.Update(Me.AppccDataSet.Control)
        Me.ControlTableAdapter.Fill(Me.AppccDataSet.Control)
        For y As Integer = 0 To AppccDataSet.Control.Rows.Count() - 1
            If AppccDataSet.Control.Rows(y).Item("Informe").ToString() = "HS - AP - 09 - 2" Then
                AppccDataSet.Control.Rows(y).Item("Pasado") = True
            End If
        Next
        Me.ControlTableAdapter.Update(Me.AppccDataSet.Control)
        Me.ControlTableAdapter.Fill(Me.AppccDataSet.Control)
        NewRowControl1 = Me.AppccDataSet.Control.NewControlRow
        NewRowControl1.Codigo = CodigoVHEU2
        NewRowControl1.Informe = "HS - AP - 09 - 2"
        NewRowControl1.Satisfactorio = SatisfactorioValue2
        NewRowControl1.Responsable = ResponsableLogin
        NewRowControl1.TareaPendiente = DateAdd("d", 7, Date.Today.Date())
        NewRowControl1.MedidaCorrectiva = ""
        NewRowControl1.Fecha = Date.Today.Date()
        Me.AppccDataSet.Control.Rows.Add(NewRowControl1)


        ' Same sequence for the third code. Its new row is added after the last Update here, so
        ' the caller's ControlTableAdapter.Update is what stores it.
        For n As Integer = 0 To AppccDataSet.Control.Rows.Count() - 1
            If AppccDataSet.Control.Rows(n).Item("Codigo") = CodigoVHEU3 Then

                AppccDataSet.Control.Rows(n).Delete()
            End If

        Next
        Me.ControlTableAdapter.Update(Me.AppccDataSet.Control)
        Me.ControlTableAdapter.Fill(Me.AppccDataSet.Control)

        For z As Integer = 0 To AppccDataSet.Control.Rows.Count() - 1
            If AppccDataSet.Control.Rows(z).Item("Informe").ToString() = "HS - AP - 09 - 3" Then
                AppccDataSet.Control.Rows(z).Item("Pasado") = True
            End If
        Next
        Me.ControlTableAdapter.Update(Me.AppccDataSet.Control)
        Me.ControlTableAdapter.Fill(Me.AppccDataSet.Control)

        ' Uses the third grid's flag. It is the only row of the three left unsaved when this
        ' method returns.
        NewRowControl2 = Me.AppccDataSet.Control.NewControlRow
        NewRowControl2.Codigo = CodigoVHEU3
        NewRowControl2.Informe = "HS - AP - 09 - 3"
        NewRowControl2.Satisfactorio = SatisfactorioValue3
        NewRowControl2.Responsable = ResponsableLogin
        NewRowControl2.TareaPendiente = DateAdd("d", 7, Date.Today.Date())
        NewRowControl2.Fecha = Date.Today.Date()
        NewRowControl2.MedidaCorrectiva = ""
        Me.AppccDataSet.Control.Rows.Add(NewRowControl2)

    End Sub

    ''' <summary>
    ''' Computes the three grid flags and the missing-observation flag from the grids' displayed
    ''' rows. Column 3 is read as the satisfactory check and column 4 as the observation.
    ''' </summary>
    Private Sub Satisfactorio()
        ' Flags start True and 0 and are only ever lowered in the loops, so one unchecked row is
        ' enough to make a grid unsatisfactory.
        SatisfactorioValue = True
        SatisfactorioValue2 = True
        SatisfactorioValue3 = True
        faltaobservacion = 0
        ' Scans the first grid; the second and third grids below follow the same rule with their
        ' own flags.
        For i As Integer = 0 To DgHEU1.Rows.Count() - 1
            ' Only unchecked rows need an observation; checked rows are skipped whatever their
            ' text.
            If (DgHEU1.Rows(i).Cells(3).Value = False) Then
                SatisfactorioValue = False
                ' A database null in the observation cell is replaced with an empty string in the
                ' grid, so the Trim test below works on a string.
                If DgHEU1.Rows(i).Cells(4).Value Is DBNull.Value Then
                    DgHEU1.Rows(i).Cells(4).Value = ""
                End If
                ' Whitespace-only text counts as missing; e.g. "  " trims to "" and sets the flag
                ' to 1.
                If Trim(DgHEU1.Rows(i).Cells(4).Value) = "" Then
                    faltaobservacion = 1
                End If
            End If
        Next
        ' Second grid: same check, lowering SatisfactorioValue2.
        For i As Integer = 0 To DgHEU2.Rows.Count() - 1
            If (DgHEU2.Rows(i).Cells(3).Value = False) Then
                SatisfactorioValue2 = False
                If DgHEU2.Rows(i).Cells(4).Value Is DBNull.Value Then
                    DgHEU2.Rows(i).Cells(4).Value = ""
                End If
                If Trim(DgHEU2.Rows(i).Cells(4).Value) = "" Then
                    faltaobservacion = 1
                End If

            End If

        Next

        ' Third grid: same check, lowering SatisfactorioValue3; faltaobservacion is shared by all
        ' three grids.
        For i As Integer = 0 To DgHEU3.Rows.Count() - 1
            If (DgHEU3.Rows(i).Cells(3).Value = False) Then
                SatisfactorioValue3 = False
                If DgHEU3.Rows(i).Cells(4).Value Is DBNull.Value Then
                    DgHEU3.Rows(i).Cells(4).Value = ""
                End If
                If Trim(DgHEU3.Rows(i).Cells(4).Value) = "" Then
                    faltaobservacion = 1
                End If

            End If
        Next
    End Sub
End Class
