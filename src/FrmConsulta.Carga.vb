' Loads a set of typed-dataset tables into a consultation form, fills the filter combo boxes from
' the Datos table and copies the selected grid row of each section into its detail controls. Each
' LlenarTexto routine reads one grid's current row by cell position and stores that row's key cell
' in the shared CodigoU field, or blanks the controls and leaves CodigoU empty when the grid has
' no rows. Load must fill the tables before any of these routines or the Datos loops run. Resize
' keeps every grid's height tied to the form's height, and closing the form re-enables FrmAPPCC.
Partial Public Class FrmConsulta
    Inherits System.Windows.Forms.Form

    Private Sub FrmConsulta_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' FrmAPPCC is set Enabled and given focus when this form closes, so it takes input again.
        FrmAPPCC.Enabled = True
        FrmAPPCC.Focus()
    End Sub

    Private Sub FrmConsulta_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.HS20TableAdapter.Fill(Me.APPCCDataSet.HS20)
        Me.HS19TableAdapter.Fill(Me.APPCCDataSet.HS19)
        Me.ConsultaTableAdapter.Fill(Me.APPCCDataSet.Consulta)
        ' Datos has to be filled here, before the combo box loops below read its rows.
        Me.DatosTableAdapter.Fill(Me.APPCCDataSet.Datos)
        Me.CalibTableAdapter.Fill(Me.APPCCDataSet.Calib)
        Me.HS21TableAdapter.Fill(Me.APPCCDataSet.HS21)
        Me.CMSTableAdapter.Fill(Me.APPCCDataSet.CMS)
        Me.ExposicionTableAdapter.Fill(Me.APPCCDataSet.Exposicion)

        ' MonthName turns MesEx into a month name and StrConv capitalises it; MesEx = 3 gives the
        ' third month's name, then " del " and AñoEx.
        Label9.Text = StrConv(MonthName(MesEx), VbStrConv.ProperCase) & " del " & AñoEx


        FiltroEx()
        ' This runs after FiltroEx, so the detail boxes show whatever row of DgEx is current once
        ' that call returns.
        LlenarTextoEx()

        DgEx.DefaultCellStyle.BackColor = Color.White
        DgEx.AlternatingRowsDefaultCellStyle.BackColor = Color.AliceBlue

        ComboBox1.SelectedIndex = 0
        ComboBox2.SelectedIndex = 0
        ComboBox4.SelectedIndex = 0 'cms

        DgCMS.DefaultCellStyle.BackColor = Color.White
        DgCMS.AlternatingRowsDefaultCellStyle.BackColor = Color.AliceBlue

        ComboBox5.SelectedIndex = 0 'qc

        DgQC.DefaultCellStyle.BackColor = Color.White
        DgQC.AlternatingRowsDefaultCellStyle.BackColor = Color.AliceBlue

        DgCalib.DefaultCellStyle.BackColor = Color.White
        DgCalib.AlternatingRowsDefaultCellStyle.BackColor = Color.AliceBlue


        ComboBox7.Items.Clear() 'baños
        ComboBox6.Items.Clear()
        ComboBox7.Items.Add("Todos")
        ComboBox6.Items.Add("Todos")
        Dim i As Integer
        For i = 0 To APPCCDataSet.Datos.Rows.Count - 1
            ' Column T decides which list gets column N: "I" goes to ComboBox7 and "U" goes to
            ' ComboBox6. Repeated names are added again, with no de-duplication.
            If APPCCDataSet.Datos.Rows(i).Item("T").ToString = "I" Then
                ComboBox7.Items.Add(APPCCDataSet.Datos.Rows(i).Item("N").ToString)
            End If
            If APPCCDataSet.Datos.Rows(i).Item("T").ToString = "U" Then
                ComboBox6.Items.Add(APPCCDataSet.Datos.Rows(i).Item("N").ToString)
            End If
        Next
        ComboBox7.SelectedIndex = 0
        ComboBox6.SelectedIndex = 0
        llenartextoCalib()

        llenartextoCon()
        ComboBox8.SelectedIndex = 0 ' consulta
        ComboBox9.SelectedIndex = 0 'HS21


        llenartextoHS19()
        ComboBox12.Items.Clear() 'HS19
        ComboBox12.Items.Add("Todos")

        Dim j As Integer
        For j = 0 To APPCCDataSet.Datos.Rows.Count - 1
            ' Rows of type "E" are loaded here and again below for ComboBox14, so both lists hold
            ' the same names.
            If APPCCDataSet.Datos.Rows(j).Item("T").ToString = "E" Then
                ComboBox12.Items.Add(APPCCDataSet.Datos.Rows(j).Item("N").ToString)
            End If
        Next
        ComboBox12.SelectedIndex = 0

        llenartextoHS20()
        ComboBox10.Items.Clear() 'HS20 PROVEEDOR
        ComboBox10.Items.Add("Todos")
        Dim k As Integer
        For k = 0 To APPCCDataSet.Datos.Rows.Count - 1
            ' Only rows with T = "P" go into ComboBox10.
            If APPCCDataSet.Datos.Rows(k).Item("T").ToString = "P" Then
                ComboBox10.Items.Add(APPCCDataSet.Datos.Rows(k).Item("N").ToString)
            End If
        Next

        ComboBox14.Items.Clear() 'HS20 emisor
        ComboBox14.Items.Add("Todos")
        Dim l As Integer
        For l = 0 To APPCCDataSet.Datos.Rows.Count - 1
            If APPCCDataSet.Datos.Rows(l).Item("T").ToString = "E" Then
                ComboBox14.Items.Add(APPCCDataSet.Datos.Rows(l).Item("N").ToString)
            End If
        Next


        ComboBox10.SelectedIndex = 0
        ComboBox14.SelectedIndex = 0

    End Sub
    Private Sub LlenarTextoEx()
        ' CodigoU is cleared first, so an empty grid leaves no key from an earlier section in it.
        CodigoU = "" 'EXPOSICION
        ' Rows.Count - 1 < 0 is true only when the grid has zero rows.
        If DgEx.Rows.Count - 1 < 0 Then
            MeFecha.Text = ""
            TxEx.Text = ""
            TxTT.Text = ""
            TxDur.Text = ""
            TxLE.Text = ""
            TxRE.Text = ""
            Exit Sub
        End If
        ' Cells are read by position, so reordering the grid's columns changes what lands in each
        ' box. A DBNull cell becomes an empty string through ToString.
        CodigoU = DgEx.CurrentRow.Cells(0).Value.ToString
        MeFecha.Text = DgEx.CurrentRow.Cells(1).Value.ToString
        TxEx.Text = DgEx.CurrentRow.Cells(2).Value.ToString
        TxTT.Text = DgEx.CurrentRow.Cells(3).Value.ToString
        TxDur.Text = DgEx.CurrentRow.Cells(4).Value.ToString
        TxLE.Text = DgEx.CurrentRow.Cells(5).Value.ToString
        TxRE.Text = DgEx.CurrentRow.Cells(6).Value.ToString

    End Sub
    Private Sub LlenarTextoMS()
        CodigoU = "" ' INMERCIONES
        If DgCMS.Rows.Count - 1 < 0 Then
            TxCMS1.Text = ""
            TxCMS2.Text = ""
            TxCMS3.Text = ""
            TxCMS5.Checked = False
            TxCMS6.Text = ""
            Exit Sub
        End If
        CodigoU = DgCMS.CurrentRow.Cells(0).Value.ToString
        ' The cells are read out of order (5, 2, 1, 4, 6), and cell 3 is never read.
        TxCMS1.Text = DgCMS.CurrentRow.Cells(5).Value.ToString
        TxCMS2.Text = DgCMS.CurrentRow.Cells(2).Value.ToString
        TxCMS3.Text = DgCMS.CurrentRow.Cells(1).Value.ToString
        ' The cell value is converted implicitly to Boolean for the check box.
        TxCMS5.Checked = DgCMS.CurrentRow.Cells(4).Value
        TxCMS6.Text = DgCMS.CurrentRow.Cells(6).Value.ToString

    End Sub
    Private Sub llenartextoCon()
        CodigoU = "" ' CONSULTA
        If DgConsulta.Rows.Count - 1 < 0 Then
            TxCon01.Text = ""
            TxCon02.Text = ""
            CkCon03.Checked = False
            CkCon04.Checked = False
            TxCon05.Text = ""
            TxCon06.Text = ""
            Exit Sub
        End If
        ' In this grid the key comes from cell 8, not cell 0, and cell 7 is skipped.
        CodigoU = DgConsulta.CurrentRow.Cells(8).Value.ToString
        TxCon01.Text = DgConsulta.CurrentRow.Cells(1).Value.ToString
        TxCon02.Text = DgConsulta.CurrentRow.Cells(2).Value.ToString
        CkCon03.Checked = DgConsulta.CurrentRow.Cells(3).Value
        CkCon04.Checked = DgConsulta.CurrentRow.Cells(4).Value
        TxCon05.Text = DgConsulta.CurrentRow.Cells(5).Value.ToString
        TxCon06.Text = DgConsulta.CurrentRow.Cells(6).Value.ToString

    End Sub
    Private Sub llenartextoCalib()
        CodigoU = ""
        If DgCalib.Rows.Count - 1 < 0 Then
            TxCalib01.Text = ""
            TxCalib02.Text = ""
            TxCalib03.Text = ""
            TxCalib04.Text = ""
            TxCalib05.Text = ""
            TxCalib06.Text = ""
            Exit Sub
        End If
        ' Calib keeps its key in cell 1, and cell 6 is not shown.
        CodigoU = DgCalib.CurrentRow.Cells(1).Value.ToString

        TxCalib01.Text = DgCalib.CurrentRow.Cells(2).Value.ToString
        TxCalib02.Text = DgCalib.CurrentRow.Cells(3).Value.ToString
        TxCalib03.Text = DgCalib.CurrentRow.Cells(4).Value.ToString
        TxCalib04.Text = DgCalib.CurrentRow.Cells(5).Value.ToString
        TxCalib05.Text = DgCalib.CurrentRow.Cells(7).Value.ToString
        TxCalib06.Text = DgCalib.CurrentRow.Cells(8).Value.ToString

    End Sub
    Private Sub llenartextoHS19()
        CodigoU = ""
        If DgHS19.Rows.Count - 1 < 0 Then
            CkHS1901.Checked = False
            CkHs1902.Checked = False
            TxHS1901.Text = ""
            TxHS1902.Text = ""
            TxHS1903.Text = ""
            TxHS1904.Text = ""
            TxHS1905.Text = ""
            Exit Sub
        End If
        CodigoU = DgHS19.CurrentRow.Cells(0).Value.ToString
        ' The cell is turned into a string and VB then converts that string to Boolean, so the
        ' cell text must read as True or False.
        CkHS1901.Checked = DgHS19.CurrentRow.Cells(2).Value.ToString
        CkHs1902.Checked = DgHS19.CurrentRow.Cells(3).Value.ToString
        TxHS1901.Text = DgHS19.CurrentRow.Cells(1).Value.ToString
        TxHS1902.Text = DgHS19.CurrentRow.Cells(4).Value.ToString
        TxHS1903.Text = DgHS19.CurrentRow.Cells(5).Value.ToString
        TxHS1904.Text = DgHS19.CurrentRow.Cells(6).Value.ToString
        TxHS1905.Text = DgHS19.CurrentRow.Cells(7).Value.ToString
    End Sub
    Private Sub llenartextoHS20()
        CodigoU = ""
        If DgHS20.Rows.Count - 1 < 0 Then
            TxHS2001.Text = ""
            TxHS2002.Text = ""
            TxHS2003.Text = ""
            TxHS2004.Text = ""
            TxHS2005.Text = ""
            TxHS2006.Text = ""
            TxHS2007.Text = ""
            Exit Sub
        End If
        ' Cell 1 of DgHS20 is skipped, and the seven text boxes take cells 2 to 8 in order.
        CodigoU = DgHS20.CurrentRow.Cells(0).Value.ToString
        TxHS2001.Text = DgHS20.CurrentRow.Cells(2).Value.ToString
        TxHS2002.Text = DgHS20.CurrentRow.Cells(3).Value.ToString
        TxHS2003.Text = DgHS20.CurrentRow.Cells(4).Value.ToString
        TxHS2004.Text = DgHS20.CurrentRow.Cells(5).Value.ToString
        TxHS2005.Text = DgHS20.CurrentRow.Cells(6).Value.ToString
        TxHS2006.Text = DgHS20.CurrentRow.Cells(7).Value.ToString
        TxHS2007.Text = DgHS20.CurrentRow.Cells(8).Value.ToString

    End Sub



    Private Sub FrmConsulta_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize
        ' Each grid keeps a fixed offset from the form height. With a height of 800, DgEx, DgQC
        ' and DgCalib get 400, DgCMS 380, DgConsulta 425, DgHS19 406 and DgHS20 411.
        DgEx.Height = Me.Height - 400
        DgCMS.Height = Me.Height - 420
        DgConsulta.Height = Me.Height - 400 + 25
        DgQC.Height = Me.Height - 400
        DgCalib.Height = Me.Height - 400
        DgHS19.Height = Me.Height - 400 + 6
        DgHS20.Height = Me.Height - 400 + 11

    End Sub

End Class
