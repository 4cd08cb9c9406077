<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmViMS
    Inherits System.Windows.Forms.Form

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmViMS))
        Me.BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.APPCCDataSet = New APPCC2.APPCCDataSet1
        Me.MSTableAdapter = New APPCC2.APPCCDataSet1TableAdapters.MSTableAdapter
        Me.ControlBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ControlTableAdapter = New APPCC2.APPCCDataSet1TableAdapters.ControlTableAdapter
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.LbResponsable = New System.Windows.Forms.Label
        Me.LbFecha = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.CheckBox2 = New System.Windows.Forms.CheckBox
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.TxMeCo = New System.Windows.Forms.TextBox
        Me.BtnVisar = New System.Windows.Forms.Button
        Me.BtnCancelar = New System.Windows.Forms.Button
        CType(Me.BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.APPCCDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ControlBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BindingSource
        '
        Me.BindingSource.DataMember = "MS"
        Me.BindingSource.DataSource = Me.APPCCDataSet
        '
        'APPCCDataSet
        '
        Me.APPCCDataSet.DataSetName = "APPCCDataSet"
        Me.APPCCDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'MSTableAdapter
        '
        Me.MSTableAdapter.ClearBeforeFill = True
        '
        'ControlBindingSource
        '
        Me.ControlBindingSource.DataMember = "Control"
        Me.ControlBindingSource.DataSource = Me.APPCCDataSet
        '
        'ControlTableAdapter
        '
        Me.ControlTableAdapter.ClearBeforeFill = True
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(8, 62)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(241, 13)
        Me.Label22.TabIndex = 27
        Me.Label22.Text = "Formato que permite verificar el control de plagas."
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(8, 44)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(238, 13)
        Me.Label21.TabIndex = 26
        Me.Label21.Text = "Permitirá tener al día el mantenimiento del equipo"
        '
        'LbResponsable
        '
        Me.LbResponsable.AutoSize = True
        Me.LbResponsable.Location = New System.Drawing.Point(8, 24)
        Me.LbResponsable.Name = "LbResponsable"
        Me.LbResponsable.Size = New System.Drawing.Size(39, 13)
        Me.LbResponsable.TabIndex = 25
        Me.LbResponsable.Text = "Label1"
        '
        'LbFecha
        '
        Me.LbFecha.AutoSize = True
        Me.LbFecha.Location = New System.Drawing.Point(8, 6)
        Me.LbFecha.Name = "LbFecha"
        Me.LbFecha.Size = New System.Drawing.Size(39, 13)
        Me.LbFecha.TabIndex = 24
        Me.LbFecha.Text = "Label1"
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(-1, 83)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(310, 23)
        Me.Label4.TabIndex = 28
        Me.Label4.Text = "Label4"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox2
        '
        Me.TextBox2.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.TextBox2.Location = New System.Drawing.Point(82, 179)
        Me.TextBox2.Multiline = True
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.ReadOnly = True
        Me.TextBox2.Size = New System.Drawing.Size(214, 87)
        Me.TextBox2.TabIndex = 78
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.Enabled = False
        Me.CheckBox2.Location = New System.Drawing.Point(83, 152)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(202, 17)
        Me.CheckBox2.TabIndex = 77
        Me.CheckBox2.Text = " Lleno si es un sí y vacío si es un no."
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.TextBox1.Location = New System.Drawing.Point(83, 122)
        Me.TextBox1.MaxLength = 50
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.Size = New System.Drawing.Size(100, 20)
        Me.TextBox1.TabIndex = 76
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(7, 183)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(67, 13)
        Me.Label6.TabIndex = 75
        Me.Label6.Text = "Observación"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(7, 154)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(65, 13)
        Me.Label5.TabIndex = 74
        Me.Label5.Text = "Satisfactorio"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(7, 125)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(30, 13)
        Me.Label3.TabIndex = 73
        Me.Label3.Text = "Hora"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(8, 275)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(93, 13)
        Me.Label7.TabIndex = 79
        Me.Label7.Text = "Medida Correctiva"
        '
        'TxMeCo
        '
        Me.TxMeCo.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.TxMeCo.Location = New System.Drawing.Point(11, 296)
        Me.TxMeCo.Multiline = True
        Me.TxMeCo.Name = "TxMeCo"
        Me.TxMeCo.ReadOnly = True
        Me.TxMeCo.Size = New System.Drawing.Size(285, 85)
        Me.TxMeCo.TabIndex = 80
        '
        'BtnVisar
        '
        Me.BtnVisar.Location = New System.Drawing.Point(11, 387)
        Me.BtnVisar.Name = "BtnVisar"
        Me.BtnVisar.Size = New System.Drawing.Size(141, 43)
        Me.BtnVisar.TabIndex = 81
        Me.BtnVisar.Text = "&Visar"
        Me.BtnVisar.UseVisualStyleBackColor = True
        '
        'BtnCancelar
        '
        Me.BtnCancelar.Location = New System.Drawing.Point(158, 387)
        Me.BtnCancelar.Name = "BtnCancelar"
        Me.BtnCancelar.Size = New System.Drawing.Size(138, 43)
        Me.BtnCancelar.TabIndex = 82
        Me.BtnCancelar.Text = "&Cerrar"
        Me.BtnCancelar.UseVisualStyleBackColor = True
        '
        'FrmViMS
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(308, 434)
        Me.ControlBox = False
        Me.Controls.Add(Me.BtnCancelar)
        Me.Controls.Add(Me.BtnVisar)
        Me.Controls.Add(Me.TxMeCo)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.CheckBox2)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.LbResponsable)
        Me.Controls.Add(Me.LbFecha)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "FrmViMS"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "FrmViMS"
        CType(Me.BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.APPCCDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ControlBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents APPCCDataSet As APPCC2.APPCCDataSet1
    Friend WithEvents MSTableAdapter As APPCC2.APPCCDataSet1TableAdapters.MSTableAdapter
    Friend WithEvents ControlBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ControlTableAdapter As APPCC2.APPCCDataSet1TableAdapters.ControlTableAdapter
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents LbResponsable As System.Windows.Forms.Label
    Friend WithEvents LbFecha As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents TxMeCo As System.Windows.Forms.TextBox
    Friend WithEvents BtnVisar As System.Windows.Forms.Button
    Friend WithEvents BtnCancelar As System.Windows.Forms.Button
End Class
