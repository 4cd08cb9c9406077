<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmMS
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmMS))
        Me.Label21 = New System.Windows.Forms.Label
        Me.LbResponsable = New System.Windows.Forms.Label
        Me.LbFecha = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.APPCCDataSet = New APPCC2.APPCCDataSet1
        Me.MSTableAdapter = New APPCC2.APPCCDataSet1TableAdapters.MSTableAdapter
        Me.ControlBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ControlTableAdapter = New APPCC2.APPCCDataSet1TableAdapters.ControlTableAdapter
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.CheckBox1 = New System.Windows.Forms.CheckBox
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.BtnNuevo = New System.Windows.Forms.Button
        Me.BtnCancelar = New System.Windows.Forms.Button
        Me.BindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.InformesTableAdapter = New APPCC2.APPCCDataSet1TableAdapters.InformesTableAdapter
        CType(Me.BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.APPCCDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ControlBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(12, 55)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(238, 13)
        Me.Label21.TabIndex = 22
        Me.Label21.Text = "Permitirá tener al día el mantenimiento del equipo"
        '
        'LbResponsable
        '
        Me.LbResponsable.AutoSize = True
        Me.LbResponsable.Location = New System.Drawing.Point(12, 31)
        Me.LbResponsable.Name = "LbResponsable"
        Me.LbResponsable.Size = New System.Drawing.Size(39, 13)
        Me.LbResponsable.TabIndex = 21
        Me.LbResponsable.Text = "Label1"
        '
        'LbFecha
        '
        Me.LbFecha.AutoSize = True
        Me.LbFecha.Location = New System.Drawing.Point(12, 9)
        Me.LbFecha.Name = "LbFecha"
        Me.LbFecha.Size = New System.Drawing.Size(39, 13)
        Me.LbFecha.TabIndex = 20
        Me.LbFecha.Text = "Label1"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(12, 78)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(241, 13)
        Me.Label22.TabIndex = 23
        Me.Label22.Text = "Formato que permite verificar el control de plagas."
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
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(12, 134)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(30, 13)
        Me.Label3.TabIndex = 24
        Me.Label3.Text = "Hora"
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Blue
        Me.Label4.Location = New System.Drawing.Point(2, 97)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(310, 23)
        Me.Label4.TabIndex = 25
        Me.Label4.Text = "Reemplazo de rodamientos del motor"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(12, 163)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(65, 13)
        Me.Label5.TabIndex = 26
        Me.Label5.Text = "Satisfactorio"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(12, 200)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(67, 13)
        Me.Label6.TabIndex = 27
        Me.Label6.Text = "Observación"
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.TextBox1.Location = New System.Drawing.Point(88, 131)
        Me.TextBox1.MaxLength = 50
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.Size = New System.Drawing.Size(100, 20)
        Me.TextBox1.TabIndex = 28
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Enabled = False
        Me.CheckBox1.Location = New System.Drawing.Point(88, 163)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(202, 17)
        Me.CheckBox1.TabIndex = 71
        Me.CheckBox1.Text = " Lleno si es un sí y vacío si es un no."
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'TextBox2
        '
        Me.TextBox2.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.TextBox2.Location = New System.Drawing.Point(87, 196)
        Me.TextBox2.Multiline = True
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.ReadOnly = True
        Me.TextBox2.Size = New System.Drawing.Size(214, 87)
        Me.TextBox2.TabIndex = 72
        '
        'BtnNuevo
        '
        Me.BtnNuevo.Location = New System.Drawing.Point(5, 289)
        Me.BtnNuevo.Name = "BtnNuevo"
        Me.BtnNuevo.Size = New System.Drawing.Size(145, 51)
        Me.BtnNuevo.TabIndex = 73
        Me.BtnNuevo.Text = "&Nuevo Registro"
        Me.BtnNuevo.UseVisualStyleBackColor = True
        '
        'BtnCancelar
        '
        Me.BtnCancelar.Location = New System.Drawing.Point(158, 289)
        Me.BtnCancelar.Name = "BtnCancelar"
        Me.BtnCancelar.Size = New System.Drawing.Size(145, 51)
        Me.BtnCancelar.TabIndex = 74
        Me.BtnCancelar.Text = "&Cerrar"
        Me.BtnCancelar.UseVisualStyleBackColor = True
        '
        'BindingSource1
        '
        Me.BindingSource1.DataMember = "Informes"
        Me.BindingSource1.DataSource = Me.APPCCDataSet
        '
        'InformesTableAdapter
        '
        Me.InformesTableAdapter.ClearBeforeFill = True
        '
        'FrmMS
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(315, 350)
        Me.ControlBox = False
        Me.Controls.Add(Me.BtnCancelar)
        Me.Controls.Add(Me.BtnNuevo)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.CheckBox1)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.LbResponsable)
        Me.Controls.Add(Me.LbFecha)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "FrmMS"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Registro de Mantenimiento del Horno Electrico"
        CType(Me.BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.APPCCDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ControlBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents LbResponsable As System.Windows.Forms.Label
    Friend WithEvents LbFecha As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents APPCCDataSet As APPCC2.APPCCDataSet1
    Friend WithEvents MSTableAdapter As APPCC2.APPCCDataSet1TableAdapters.MSTableAdapter
    Friend WithEvents ControlBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ControlTableAdapter As APPCC2.APPCCDataSet1TableAdapters.ControlTableAdapter
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents BtnNuevo As System.Windows.Forms.Button
    Friend WithEvents BtnCancelar As System.Windows.Forms.Button
    Friend WithEvents BindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents InformesTableAdapter As APPCC2.APPCCDataSet1TableAdapters.InformesTableAdapter
End Class
