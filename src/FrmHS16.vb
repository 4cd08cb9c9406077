' Shows one day's HS16 record as nine data grids, one per tab, and lets the user create, edit and
' save it. On load, both tables are read from the database, and each grid's binding source is
' filtered to a code built from today's date plus the suffix HS16-1 to HS16-9. The captions of
' BtnNuevo and BtnCancelar act as the form's state. Nuevo Registro or Modificar Registro unlock
' the grids and switch to Guardar and Cancelar. Guardar checks observations, writes HS16 and
' Control back and returns to view mode. Cancelar reloads the tables, and Cerrar closes the form.
' ComboBox1, BtnS and BtnA only move between tabs.
Partial Public Class FrmHS16
    Inherits System.Windows.Forms.Form

    Private Sub FrmHS16_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        DataGridView1.RowTemplate.Height = 80
        DataGridView2.RowTemplate.Height = 80
        DataGridView3.RowTemplate.Height = 80
        DataGridView4.RowTemplate.Height = 80
        DataGridView5.RowTemplate.Height = 80
        DataGridView6.RowTemplate.Height = 80
        DataGridView7.RowTemplate.Height = 80
        DataGridView8.RowTemplate.Height = 80
        DataGridView9.RowTemplate.Height = 80
        ' The designer also marks each column ReadOnly. Windows ignores that while the grid is ReadOnly,
        ' Mono keeps it, so Satisfactorio and NecesitaA are cleared to follow the grid's ReadOnly.
        For Each g As DataGridView In New DataGridView() {DataGridView1, DataGridView2, DataGridView3, DataGridView4, DataGridView5, DataGridView6, DataGridView7, DataGridView8, DataGridView9}
            g.Columns(2).ReadOnly = False
            g.Columns(3).ReadOnly = False
        Next
        ' Control must be filled before the loop at the end of this method, because that loop
        ' searches it for today's first code.
        Me.HS16TableAdapter.Fill(Me.APPCCDataSet.HS16)
        Me.ControlTableAdapter.Fill(Me.APPCCDataSet.Control)

        ' Setting Text raises TextChanged, so the combo handler also selects tab 0; the next line
        ' sets it directly as well.
        ComboBox1.Text = ComboBox1.Items(0).ToString
        TabControl1.SelectedIndex = 0

        ' VB converts the date to its current-culture string and appends the suffix, so every
        ' opening on the same day builds the same nine codes and finds the same rows. On another
        ' day the codes differ, and the grids show only rows saved under the new codes.
        CodHS161 = Date.Today.Date & "HS16-1"
        CodHS162 = Date.Today.Date & "HS16-2"
        CodHS163 = Date.Today.Date & "HS16-3"
        CodHS164 = Date.Today.Date & "HS16-4"
        CodHS165 = Date.Today.Date & "HS16-5"
        CodHS166 = Date.Today.Date & "HS16-6"
        CodHS167 = Date.Today.Date & "HS16-7"
        CodHS168 = Date.Today.Date & "HS16-8"
        CodHS169 = Date.Today.Date & "HS16-9"

        ' Each grid shows only the HS16 rows whose Codigo equals its own day code; rows of other
        ' days and other sections stay in the table but are hidden.
        BindingSource1.Filter = "Codigo ='" & CodHS161 & "'"
        BindingSource2.Filter = "Codigo ='" & CodHS162 & "'"
        BindingSource3.Filter = "Codigo ='" & CodHS163 & "'"
        BindingSource4.Filter = "Codigo ='" & CodHS164 & "'"
        BindingSource5.Filter = "Codigo ='" & CodHS165 & "'"
        BindingSource6.Filter = "Codigo ='" & CodHS166 & "'"
        BindingSource7.Filter = "Codigo ='" & CodHS167 & "'"
        BindingSource8.Filter = "Codigo ='" & CodHS168 & "'"
        BindingSource9.Filter = "Codigo ='" & CodHS169 & "'"


        LbResponsable.Text = ResponsableLogin
        LbFecha.Text = Date.Today.Date

        DataGridView1.DefaultCellStyle.BackColor = Color.White
        DataGridView1.AlternatingRowsDefaultCellStyle.BackColor = Color.AliceBlue
        DataGridView2.DefaultCellStyle.BackColor = Color.White
        DataGridView2.AlternatingRowsDefaultCellStyle.BackColor = Color.AliceBlue
        DataGridView3.DefaultCellStyle.BackColor = Color.White
        DataGridView3.AlternatingRowsDefaultCellStyle.BackColor = Color.AliceBlue
        DataGridView4.DefaultCellStyle.BackColor = Color.White
        DataGridView4.AlternatingRowsDefaultCellStyle.BackColor = Color.AliceBlue
        DataGridView5.DefaultCellStyle.BackColor = Color.White
        DataGridView5.AlternatingRowsDefaultCellStyle.BackColor = Color.AliceBlue
        DataGridView6.DefaultCellStyle.BackColor = Color.White
        DataGridView6.AlternatingRowsDefaultCellStyle.BackColor = Color.AliceBlue
        DataGridView7.DefaultCellStyle.BackColor = Color.White
        DataGridView7.AlternatingRowsDefaultCellStyle.BackColor = Color.AliceBlue
        DataGridView8.DefaultCellStyle.BackColor = Color.White
        DataGridView8.AlternatingRowsDefaultCellStyle.BackColor = Color.AliceBlue
        DataGridView9.DefaultCellStyle.BackColor = Color.White
        DataGridView9.AlternatingRowsDefaultCellStyle.BackColor = Color.AliceBlue

        ' Only the first code is looked up: one Control row carrying it counts as proof that
        ' today's record exists. If nothing matches, BtnNuevo keeps the caption it was given at
        ' design time.
        For i As Integer = 0 To APPCCDataSet.Control.Rows.Count - 1
            If APPCCDataSet.Control.Rows(i).Item("Codigo").ToString = CodHS161 Then
                BtnNuevo.Text = "&Modificar Registro"
            End If
        Next
    End Sub

    ''' <summary>
    ''' Needs at least nine items, or Items(8) throws. If two items share a text, the later index
    ''' wins because every If is checked. Text typed that matches no item leaves the tab unchanged.
    ''' </summary>
    Private Sub ComboBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.TextChanged, ComboBox1.SelectedIndexChanged
        ' Item index and tab index must stay in the same order, because item n selects tab n. Mono
        ' raises only SelectedIndexChanged when an item is picked.
        If ComboBox1.Text = ComboBox1.Items(0).ToString Then
            TabControl1.SelectedIndex = 0
        End If
        If ComboBox1.Text = ComboBox1.Items(1).ToString Then
            TabControl1.SelectedIndex = 1
        End If
        If ComboBox1.Text = ComboBox1.Items(2).ToString Then
            TabControl1.SelectedIndex = 2
        End If
        If ComboBox1.Text = ComboBox1.Items(3).ToString Then
            TabControl1.SelectedIndex = 3
        End If
        If ComboBox1.Text = ComboBox1.Items(4).ToString Then
            TabControl1.SelectedIndex = 4
        End If
        If ComboBox1.Text = ComboBox1.Items(5).ToString Then
            TabControl1.SelectedIndex = 5
        End If
        If ComboBox1.Text = ComboBox1.Items(6).ToString Then
            TabControl1.SelectedIndex = 6
        End If
        If ComboBox1.Text = ComboBox1.Items(7).ToString Then
            TabControl1.SelectedIndex = 7
        End If
        If ComboBox1.Text = ComboBox1.Items(8).ToString Then
            TabControl1.SelectedIndex = 8
        End If


    End Sub

    ''' <summary>
    ''' Stops on the last tab instead of wrapping. ComboBox1 is not updated here, so it can name a
    ''' different section than the visible tab.
    ''' </summary>
    Private Sub BtnS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnS.Click
        If TabControl1.SelectedIndex < TabControl1.TabCount - 1 Then
            TabControl1.SelectedIndex = TabControl1.SelectedIndex + 1
        End If
    End Sub


    ''' <summary>
    ''' Stops on the first tab; like BtnS, it leaves ComboBox1 showing its old item.
    ''' </summary>
    Private Sub BtnA_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnA.Click

        If TabControl1.SelectedIndex > 0 Then
            TabControl1.SelectedIndex = TabControl1.SelectedIndex - 1
        End If
    End Sub


    ''' <summary>
    ''' The caption decides the action: Cerrar leaves the form, while Cancelar abandons the edit
    ''' that BtnNuevo started.
    ''' </summary>
    Private Sub BtnCancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCancelar.Click

        If BtnCancelar.Text = "&Cerrar" Then
            ' FrmIngInforme is enabled and focused before this form closes, so the user is handed
            ' back to it.
            FrmIngInforme.Enabled = True
            FrmIngInforme.Focus()
            Me.Close()
        ElseIf BtnCancelar.Text = "&Cancelar" Then 'o modificar registro
            ' Back to view mode: grids and Button1 are locked again, and the next click on this
            ' button closes the form.
            BtnCancelar.Text = "&Cerrar"

            DataGridView1.ReadOnly = True
            DataGridView2.ReadOnly = True
            DataGridView3.ReadOnly = True
            DataGridView4.ReadOnly = True
            DataGridView5.ReadOnly = True
            DataGridView6.ReadOnly = True
            DataGridView7.ReadOnly = True
            DataGridView8.ReadOnly = True
            DataGridView9.ReadOnly = True
            Button1.Enabled = False
            ' Reloads both tables from the database, so the grids show the stored rows rather than
            ' the edits just made.
            Me.ControlTableAdapter.Fill(Me.APPCCDataSet.Control)
            Me.HS16TableAdapter.Fill(Me.APPCCDataSet.HS16)

            ' Example: with Control rows X, CodHS161, Y, the first pass sets Nuevo Registro, the
            ' second sets Modificar Registro and exits. With no match, the caption ends as Nuevo
            ' Registro.
            For i As Integer = 0 To APPCCDataSet.Control.Rows.Count - 1

                If APPCCDataSet.Control.Rows(i).Item("Codigo").ToString = CodHS161 Then
                    BtnNuevo.Text = "&Modificar Registro"
                    Exit For
                Else
                    BtnNuevo.Text = "&Nuevo Registro"
                End If
            Next

            ' An empty Control table skips the loop entirely, so the caption is set here for that
            ' case.
            If APPCCDataSet.Control.Rows.Count - 1 = -1 Then
                BtnNuevo.Text = "&Nuevo Registro"
            End If

        End If
    End Sub

    ''' <summary>
    ''' Three states by caption. Nuevo Registro starts a new day's record, Guardar validates and
    ''' saves, and Modificar Registro reopens the saved record for editing.
    ''' </summary>
    Private Sub BtnNuevo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnNuevo.Click

        If BtnNuevo.Text = "&Nuevo Registro" Then
            ' NuevasFilas runs before the grids are unlocked and before the caption changes, so it
            ' is called only once per new record.
            NuevasFilas()
            DataGridView1.ReadOnly = False
            DataGridView2.ReadOnly = False
            DataGridView3.ReadOnly = False
            DataGridView4.ReadOnly = False
            DataGridView5.ReadOnly = False
            DataGridView6.ReadOnly = False
            DataGridView7.ReadOnly = False
            DataGridView8.ReadOnly = False
            DataGridView9.ReadOnly = False

            BtnNuevo.Text = "&Guardar"
            BtnCancelar.Text = "&Cancelar"
            TabControl1.SelectedIndex = 0
            DataGridView1.Focus()
            Button1.Enabled = True

        ElseIf BtnNuevo.Text = "&Guardar" Then
            ' Satisfactorio is called first, and its work is judged by faltaobservacion on the
            ' next line.
            Satisfactorio()
            ' The save goes ahead only when faltaobservacion is at least 9. Otherwise the message
            ' is shown and the form stays in edit mode with Guardar and Cancelar.
            If faltaobservacion < 9 Then
                MsgBox("Necesitan observación todas aquellas filas amarillas", MsgBoxStyle.Information, "HACCP - BrivaRia")
            Else
                ' After a save, the form is in view mode, BtnCancelar closes it and BtnNuevo
                ' offers Modificar Registro.
                BtnCancelar.Text = "&Cerrar"
                DataGridView1.ReadOnly = True
                DataGridView2.ReadOnly = True
                DataGridView3.ReadOnly = True
                DataGridView4.ReadOnly = True
                DataGridView5.ReadOnly = True
                DataGridView6.ReadOnly = True
                DataGridView7.ReadOnly = True
                DataGridView8.ReadOnly = True
                DataGridView9.ReadOnly = True
                Button1.Enabled = False
                BtnNuevo.Text = "&Modificar Registro"

                ' NuevoControl runs before the updates, so any change it makes to the Control
                ' table is written by the Update below.
                NuevoControl()
                ' EndEdit commits the cell or row still being edited into the DataTable; without
                ' it, that pending edit would be left out of the Update calls.
                Me.BindingSource1.EndEdit()
                Me.BindingSource2.EndEdit()
                Me.BindingSource3.EndEdit()
                Me.BindingSource4.EndEdit()
                Me.BindingSource5.EndEdit()
                Me.BindingSource6.EndEdit()
                Me.BindingSource7.EndEdit()
                Me.BindingSource8.EndEdit()
                Me.BindingSource9.EndEdit()
                ' Each Update writes the added, changed and deleted rows of its table. HS16 is
                ' written before Control.
                Me.HS16TableAdapter.Update(Me.APPCCDataSet.HS16)
                Me.ControlTableAdapter.Update(Me.APPCCDataSet.Control)
                ' Refilling reloads the tables from the database after the updates.
                Me.ControlTableAdapter.Fill(Me.APPCCDataSet.Control)
                Me.HS16TableAdapter.Fill(Me.APPCCDataSet.HS16)
                ' The Consulta table on FrmAPPCC is reloaded too, so that form reflects the record
                ' just saved.
                FrmAPPCC.ConsultaTableAdapter.Fill(FrmAPPCC.AppccDataSet.Consulta)

            End If
        ElseIf BtnNuevo.Text = "&Modificar Registro" Then
            ' Same unlocking as for a new record, but without NuevasFilas: the existing rows under
            ' today's codes are edited in place.
            DataGridView1.ReadOnly = False
            DataGridView2.ReadOnly = False
            DataGridView3.ReadOnly = False
            DataGridView4.ReadOnly = False
            DataGridView5.ReadOnly = False
            DataGridView6.ReadOnly = False
            DataGridView7.ReadOnly = False
            DataGridView8.ReadOnly = False
            DataGridView9.ReadOnly = False
            Button1.Enabled = True

            BtnNuevo.Text = "&Guardar"
            BtnCancelar.Text = "&Cancelar"

            TabControl1.SelectedIndex = 0
            DataGridView1.Focus()
        End If
    End Sub


    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents BtnNuevo As System.Windows.Forms.Button
    Friend WithEvents BtnCancelar As System.Windows.Forms.Button
    Friend WithEvents BindingSource1 As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' One data set holds both HS16 and Control, and both table adapters fill and update it, so the
    ''' nine binding sources all read from its HS16 table.
    ''' </summary>
    Friend WithEvents APPCCDataSet As APPCC2.APPCCDataSet1
    Friend WithEvents ControlTableAdapter As APPCC2.APPCCDataSet1TableAdapters.ControlTableAdapter
    Friend WithEvents BindingSource2 As System.Windows.Forms.BindingSource
    Friend WithEvents BindingSource3 As System.Windows.Forms.BindingSource
    Friend WithEvents BindingSource4 As System.Windows.Forms.BindingSource
    Friend WithEvents BindingSource5 As System.Windows.Forms.BindingSource
    Friend WithEvents BindingSource6 As System.Windows.Forms.BindingSource
    Friend WithEvents BindingSource7 As System.Windows.Forms.BindingSource
    Friend WithEvents BindingSource8 As System.Windows.Forms.BindingSource
    Friend WithEvents BindingSource9 As System.Windows.Forms.BindingSource
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridView2 As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridView3 As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridView4 As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridView5 As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridView6 As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridView7 As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridView8 As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridView9 As System.Windows.Forms.DataGridView
    Friend WithEvents LbResponsable As System.Windows.Forms.Label
    Friend WithEvents LbFecha As System.Windows.Forms.Label
    Friend WithEvents HS16TableAdapter As APPCC2.APPCCDataSet1TableAdapters.HS16TableAdapter
    Friend WithEvents DataGridViewTextBoxColumn18 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn5 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn19 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn20 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn21 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn22 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn6 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn23 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn24 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn25 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn26 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn7 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn27 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn28 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn29 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn30 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn8 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn31 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn32 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Button1 As System.Windows.Forms.Button
    ''' <summary>
    ''' Starts at 0 as a class field. It is read only after Satisfactorio(), and a value of at least
    ''' 9 lets Guardar save.
    ''' </summary>
    Dim faltaobservacion As Integer
End Class
