''' <summary>
''' Records a delivery entry as a row of the HS20 table, with a quantity, a product, a carrier and
''' text fields, stamped with today's date and the logged-in responsible user. Load fills the HS20
''' and Datos tables and builds the product list from Datos rows of type "P" and the carrier list
''' from rows of type "E". The captions of BtnNuevo and BtnCancelar hold the form's state:
''' "&amp;Nuevo Registro"/"&amp;Cerrar" while idle and "&amp;Guardar"/"&amp;Cancelar" while editing,
''' and each click handler branches on them. Saving validates the inputs, appends the row through
''' NuevoRMC, writes both tables back and refills them. Button1 and Button2 set the shared Cod and
''' CodDatos values, open FrmDatos and disable this form.
''' </summary>
Public Class FrmHS20
    ''' <summary>
    ''' x and y start at 0 and become 1 once Load finds a carrier or a product row; nothing here
    ''' resets them.
    ''' </summary>
    Dim x As Integer = 0
    Dim y As Integer = 0

    Private Sub FrmHS20_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.HS20TableAdapter.Fill(Me.APPCCDataSet.HS20)
        Me.DatosTableAdapter.Fill(Me.APPCCDataSet.Datos)
        LbResponsable.Text = ResponsableLogin
        LbFecha.Text = Date.Today.Date
        CodDatos = "E"
        Dim i1, i2 As Integer
        ComboBox1.Items.Clear()
        For i2 = 0 To APPCCDataSet.Datos.Rows.Count - 1 Step 1
            ' Only rows whose T column is "P" supply names for ComboBox1; a row with T = "E" goes
            ' to ComboBox2 in the second loop instead.
            If APPCCDataSet.Datos.Rows(i2).Item("T").ToString = "P" Then
                ComboBox1.Items.Add(APPCCDataSet.Datos.Rows(i2).Item("N").ToString)
                y = 1
            End If
        Next i2
        If y = 0 Then
            ComboBox1.Items.Add("")
        End If
        ComboBox1.Text = ComboBox1.Items.Item(0).ToString
        ComboBox2.Items.Clear()
        For i1 = 0 To APPCCDataSet.Datos.Rows.Count - 1 Step 1
            If APPCCDataSet.Datos.Rows(i1).Item("T").ToString = "E" Then
                ComboBox2.Items.Add(APPCCDataSet.Datos.Rows(i1).Item("N").ToString)
                x = 1
            End If
        Next i1
        If x = 0 Then
            ComboBox2.Items.Add("")
        End If
        ComboBox2.Text = ComboBox2.Items.Item(0).ToString


    End Sub
    Private Sub NuevoRMC()

        Dim drNuevo As APPCCDataSet1.HS20Row
        drNuevo = APPCCDataSet.HS20.NewHS20Row

        ' Val reads the leading number, so "12kg" gives 12 and non-numeric text gives 0.
        drNuevo.Cantidad = Val(TextBox1.Text)
        drNuevo.Fecha = Date.Today.Date
        drNuevo.Producto = ComboBox1.Text
        drNuevo.NombreT = ComboBox2.Text
        drNuevo.NPlaca = TextBox2.Text
        drNuevo.NRUC = TextBox3.Text
        drNuevo.LugarD = TextBox4.Text
        drNuevo.Observacion = TextBox5.Text
        drNuevo.Responsable = ResponsableLogin


        ' The row is only added to the in-memory table; BtnNuevo writes it to the database
        ' afterwards through Update.
        APPCCDataSet.HS20.Rows.Add(drNuevo)


    End Sub
    Private Sub BtnCancelar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnCancelar.Click
        If BtnCancelar.Text = "&Cerrar" Then

            FrmIngInforme.Enabled = True
            FrmIngInforme.Focus()
            Me.Close()
        ElseIf BtnCancelar.Text = "&Cancelar" Then


            BtnCancelar.Text = "&Cerrar"
            BtnNuevo.Text = "&Nuevo Registro"
            Button1.Enabled = False
            Button2.Enabled = False
            ComboBox2.Enabled = False
            ComboBox1.Enabled = False
            TextBox4.Enabled = False
            TextBox5.Enabled = False
            TextBox1.Enabled = False
            TextBox2.Enabled = False
            TextBox3.Enabled = False


            ' Reloads both tables from the database when an edit is abandoned, so the unsaved
            ' inputs never reach a row.
            Me.DatosTableAdapter.Fill(Me.APPCCDataSet.Datos)
            Me.HS20TableAdapter.Fill(Me.APPCCDataSet.HS20)
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button1.Click
        FrmDatos.Text = "Productos"
        ' FrmDatos reads these shared codes, and this form stays disabled until other code enables
        ' it again.
        Cod = "HS201"
        CodDatos = "P"
        FrmDatos.Show()
        Me.Enabled = False
        FrmDatos.Focus()
    End Sub

    Private Sub BtnNuevo_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnNuevo.Click
        If BtnNuevo.Text = "&Nuevo Registro" Then
            Button1.Enabled = True
            Button2.Enabled = True
            ComboBox2.Enabled = True
            ComboBox1.Enabled = True
            TextBox4.Enabled = True
            TextBox5.Enabled = True
            TextBox1.Enabled = True
            TextBox2.Enabled = True
            TextBox3.Enabled = True
            ' Items(0) always exists because Load adds a blank item when the list would be empty.
            ComboBox1.Text = ComboBox1.Items.Item(0).ToString
            TextBox1.Text = 0
            TextBox2.Text = ""
            TextBox3.Text = ""
            TextBox4.Text = ""
            TextBox5.Text = ""
            ComboBox2.Text = ComboBox2.Items.Item(0).ToString
            BtnNuevo.Text = "&Guardar"
            BtnCancelar.Text = "&Cancelar"
            TextBox1.Focus()

        ElseIf BtnNuevo.Text = "&Guardar" Then
            ' The checks run in order and each one exits while the form is still in edit mode, so
            ' the user can correct the field and press Guardar again.
            If ComboBox1.Text = "" Then
                MsgBox("Seleccione un Producto", MsgBoxStyle.Information, "HACCP - Ejemplo")
                Exit Sub
            End If
            If ComboBox2.Text = "" Then
                MsgBox("Seleccione un Transportista", MsgBoxStyle.Information, "HACCP - Ejemplo")
                Exit Sub
            End If
            If Val(TextBox1.Text) <= 0 Then
                MsgBox("La cantidad debe ser mayor a cero", MsgBoxStyle.Information, "HACCP - Ejemplo")
                Exit Sub
            End If
            BtnCancelar.Text = "&Cerrar"
            NuevoRMC()

            Button1.Enabled = False
            Button2.Enabled = False
            ComboBox2.Enabled = False
            ComboBox1.Enabled = False
            TextBox4.Enabled = False
            TextBox5.Enabled = False
            TextBox1.Enabled = False
            TextBox2.Enabled = False
            TextBox3.Enabled = False
            BtnNuevo.Text = "&Nuevo Registro"
            ' HS20 is written first, then Datos, and both are refilled so the tables match the
            ' database.
            Me.HS20TableAdapter.Update(Me.APPCCDataSet.HS20)
            Me.DatosTableAdapter.Update(Me.APPCCDataSet.Datos)
            Me.DatosTableAdapter.Fill(Me.APPCCDataSet.Datos)
            Me.HS20TableAdapter.Fill(Me.APPCCDataSet.HS20)
        End If
    End Sub

    Private Sub TextBox1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox1.KeyPress
        Dim c2 As Short = Asc(e.KeyChar)
        ' SoloNumeros returns 0 for keys it rejects, and setting Handled keeps that key out of the
        ' quantity box.
        c2 = SoloNumeros(c2)
        If c2 = 0 Then e.Handled = True
    End Sub

    Private Sub Button2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button2.Click
        FrmDatos.Text = "Transportistas"
        Cod = "HS202"
        CodDatos = "E"
        FrmDatos.Show()
        Me.Enabled = False
        FrmDatos.Focus()
    End Sub
End Class
