''' <summary>
''' Records transport entries in the HS19 table. On load it fills the HS19 and Datos tables, lists
''' in ComboBox1 the N value of each Datos row whose T column is "E", and shows the logged-in
''' responsible and today's date. BtnNuevo and BtnCancelar work as a two-state switch driven by
''' their captions: Nuevo Registro enables the inputs, and Guardar checks the combo, adds a row
''' through NuevoRegistro, writes it with HS19TableAdapter.Update and reloads. Cerrar re-enables
''' FrmIngInforme, which stays disabled while this form is open.
''' </summary>
Public Class FrmHS19
    ''' <summary>
    ''' Set to 1 once any Datos row of type E is found, so Load can tell whether the combo received
    ''' a real entry.
    ''' </summary>
    Dim x As Integer = 0

    Private Sub FrmHS19_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.HS19TableAdapter.Fill(Me.APPCCDataSet.HS19)
        Me.DatosTableAdapter.Fill(Me.APPCCDataSet.Datos)
        LbResponsable.Text = ResponsableLogin
        LbFecha.Text = Date.Today.Date
        CodDatos = "E"
        Dim i1 As Integer
        ComboBox1.Items.Clear()
        For i1 = 0 To APPCCDataSet.Datos.Rows.Count - 1 Step 1
            If APPCCDataSet.Datos.Rows(i1).Item("T").ToString = "E" Then
                ComboBox1.Items.Add(APPCCDataSet.Datos.Rows(i1).Item("N").ToString)
                x = 1
            End If
        Next i1
        ' With no type E rows the combo gets one empty item, so Items(0) exists both below and in
        ' BtnNuevo_Click; Guardar then refuses to save because the text is empty.
        If x = 0 Then
            ComboBox1.Items.Add("")
        End If
        ComboBox1.Text = ComboBox1.Items.Item(0).ToString

    End Sub
    ''' <summary>
    ''' Adds the new row only to the in-memory HS19 table; it reaches the database when
    ''' BtnNuevo_Click calls HS19TableAdapter.Update.
    ''' </summary>
    Private Sub NuevoRegistro()

        Dim drNuevo As APPCCDataSet1.HS19Row
        drNuevo = APPCCDataSet.HS19.NewHS19Row

        drNuevo.Fecha = Date.Today.Date
        drNuevo.EstadoPiso = CheckBox1.Checked
        drNuevo.Disposicion = CheckBox2.Checked
        drNuevo.NombreDelTrans = ComboBox1.Text
        drNuevo.NPlaca = TextBox1.Text
        drNuevo.Desifectante = TextBox2.Text
        drNuevo.Accion = TextBox3.Text
        drNuevo.Responsable = ResponsableLogin

        APPCCDataSet.HS19.Rows.Add(drNuevo)

    End Sub

    Private Sub Controles(ByVal Activo As Boolean)
        Button1.Enabled = Activo
        ComboBox1.Enabled = Activo
        CheckBox1.Enabled = Activo
        CheckBox2.Enabled = Activo
        TextBox1.Enabled = Activo
        TextBox2.Enabled = Activo
        TextBox3.Enabled = Activo
    End Sub

    Private Sub BtnCancelar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnCancelar.Click
        ' The caption holds the form's mode: Cerrar while viewing, Cancelar while a new entry is
        ' being typed.
        If BtnCancelar.Text = "&Cerrar" Then

            FrmIngInforme.Enabled = True
            FrmIngInforme.Focus()
            Me.Close()
        ElseIf BtnCancelar.Text = "&Cancelar" Then

            BtnCancelar.Text = "&Cerrar"
            BtnNuevo.Text = "&Nuevo Registro"
            Controles(False)

            Me.DatosTableAdapter.Fill(Me.APPCCDataSet.Datos)
            Me.HS19TableAdapter.Fill(Me.APPCCDataSet.HS19)
        End If
    End Sub

    Private Sub BtnNuevo_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnNuevo.Click
        If BtnNuevo.Text = "&Nuevo Registro" Then
            Controles(True)
            ComboBox1.Text = ComboBox1.Items.Item(0).ToString
            CheckBox1.Checked = False
            CheckBox2.Checked = False
            TextBox1.Text = ""
            TextBox2.Text = ""
            TextBox3.Text = ""
            BtnNuevo.Text = "&Guardar"
            BtnCancelar.Text = "&Cancelar"
            ComboBox1.Focus()

        ElseIf BtnNuevo.Text = "&Guardar" Then
            If ComboBox1.Text = "" Then
                MsgBox("Seleccione un Transportista", MsgBoxStyle.Information, "HACCP - LanlaLin")
                Exit Sub
            End If
            BtnCancelar.Text = "&Cerrar"
            NuevoRegistro()

            Controles(False)
            BtnNuevo.Text = "&Nuevo Registro"
            Me.HS19TableAdapter.Update(Me.APPCCDataSet.HS19)
            Me.HS19TableAdapter.Fill(Me.APPCCDataSet.HS19)
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button1.Click
        FrmDatos.Text = "Transportistas"
        Cod = "HS19"
        CodDatos = "E"
        FrmDatos.Show()
        Me.Enabled = False
        FrmDatos.Focus()
    End Sub
End Class
