<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmUsers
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmUsers))
        Me.Label1 = New System.Windows.Forms.Label
        Me.TxResponsable = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.TxPassword = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.TxArea = New System.Windows.Forms.TextBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.CkHS = New System.Windows.Forms.CheckBox
        Me.CkViHS = New System.Windows.Forms.CheckBox
        Me.CkMS = New System.Windows.Forms.CheckBox
        Me.CkViMS = New System.Windows.Forms.CheckBox
        Me.CkCalib = New System.Windows.Forms.CheckBox
        Me.CkViCalib = New System.Windows.Forms.CheckBox
        Me.CkConsulta = New System.Windows.Forms.CheckBox
        Me.BtnGuardar = New System.Windows.Forms.Button
        Me.BtnCancelar = New System.Windows.Forms.Button
        Me.APPCCDataSet1 = New APPCC2.APPCCDataSet1
        Me.SeguridadTableAdapter = New APPCC2.APPCCDataSet1TableAdapters.SeguridadTableAdapter
        Me.GroupBox1.SuspendLayout()
        CType(Me.APPCCDataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(69, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Responsable"
        '
        'TxResponsable
        '
        Me.TxResponsable.Location = New System.Drawing.Point(120, 12)
        Me.TxResponsable.Name = "TxResponsable"
        Me.TxResponsable.Size = New System.Drawing.Size(190, 20)
        Me.TxResponsable.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 41)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(61, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Contraseña"
        '
        'TxPassword
        '
        Me.TxPassword.Location = New System.Drawing.Point(120, 38)
        Me.TxPassword.MaxLength = 15
        Me.TxPassword.Name = "TxPassword"
        Me.TxPassword.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.TxPassword.Size = New System.Drawing.Size(120, 20)
        Me.TxPassword.TabIndex = 3
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(12, 67)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(96, 13)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Nivel de seguridad"
        '
        'TxArea
        '
        Me.TxArea.Location = New System.Drawing.Point(120, 64)
        Me.TxArea.Name = "TxArea"
        Me.TxArea.Size = New System.Drawing.Size(40, 20)
        Me.TxArea.TabIndex = 5
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.CkHS)
        Me.GroupBox1.Controls.Add(Me.CkViHS)
        Me.GroupBox1.Controls.Add(Me.CkMS)
        Me.GroupBox1.Controls.Add(Me.CkViMS)
        Me.GroupBox1.Controls.Add(Me.CkCalib)
        Me.GroupBox1.Controls.Add(Me.CkViCalib)
        Me.GroupBox1.Controls.Add(Me.CkConsulta)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 94)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(298, 128)
        Me.GroupBox1.TabIndex = 6
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Permisos"
        '
        'CkHS
        '
        Me.CkHS.AutoSize = True
        Me.CkHS.Location = New System.Drawing.Point(15, 22)
        Me.CkHS.Name = "CkHS"
        Me.CkHS.Size = New System.Drawing.Size(41, 17)
        Me.CkHS.TabIndex = 0
        Me.CkHS.Text = "HS"
        Me.CkHS.UseVisualStyleBackColor = True
        '
        'CkViHS
        '
        Me.CkViHS.AutoSize = True
        Me.CkViHS.Location = New System.Drawing.Point(150, 22)
        Me.CkViHS.Name = "CkViHS"
        Me.CkViHS.Size = New System.Drawing.Size(89, 17)
        Me.CkViHS.TabIndex = 1
        Me.CkViHS.Text = "Visado de HS"
        Me.CkViHS.UseVisualStyleBackColor = True
        '
        'CkMS
        '
        Me.CkMS.AutoSize = True
        Me.CkMS.Location = New System.Drawing.Point(15, 47)
        Me.CkMS.Name = "CkMS"
        Me.CkMS.Size = New System.Drawing.Size(42, 17)
        Me.CkMS.TabIndex = 2
        Me.CkMS.Text = "MS"
        Me.CkMS.UseVisualStyleBackColor = True
        '
        'CkViMS
        '
        Me.CkViMS.AutoSize = True
        Me.CkViMS.Location = New System.Drawing.Point(150, 47)
        Me.CkViMS.Name = "CkViMS"
        Me.CkViMS.Size = New System.Drawing.Size(90, 17)
        Me.CkViMS.TabIndex = 3
        Me.CkViMS.Text = "Visado de MS"
        Me.CkViMS.UseVisualStyleBackColor = True
        '
        'CkCalib
        '
        Me.CkCalib.AutoSize = True
        Me.CkCalib.Location = New System.Drawing.Point(15, 72)
        Me.CkCalib.Name = "CkCalib"
        Me.CkCalib.Size = New System.Drawing.Size(80, 17)
        Me.CkCalib.TabIndex = 4
        Me.CkCalib.Text = "Calibración"
        Me.CkCalib.UseVisualStyleBackColor = True
        '
        'CkViCalib
        '
        Me.CkViCalib.AutoSize = True
        Me.CkViCalib.Location = New System.Drawing.Point(150, 72)
        Me.CkViCalib.Name = "CkViCalib"
        Me.CkViCalib.Size = New System.Drawing.Size(127, 17)
        Me.CkViCalib.TabIndex = 5
        Me.CkViCalib.Text = "Visado de Calibración"
        Me.CkViCalib.UseVisualStyleBackColor = True
        '
        'CkConsulta
        '
        Me.CkConsulta.AutoSize = True
        Me.CkConsulta.Location = New System.Drawing.Point(15, 97)
        Me.CkConsulta.Name = "CkConsulta"
        Me.CkConsulta.Size = New System.Drawing.Size(67, 17)
        Me.CkConsulta.TabIndex = 6
        Me.CkConsulta.Text = "Consulta"
        Me.CkConsulta.UseVisualStyleBackColor = True
        '
        'BtnGuardar
        '
        Me.BtnGuardar.Location = New System.Drawing.Point(12, 236)
        Me.BtnGuardar.Name = "BtnGuardar"
        Me.BtnGuardar.Size = New System.Drawing.Size(145, 40)
        Me.BtnGuardar.TabIndex = 7
        Me.BtnGuardar.Text = "&Guardar"
        Me.BtnGuardar.UseVisualStyleBackColor = True
        '
        'BtnCancelar
        '
        Me.BtnCancelar.Location = New System.Drawing.Point(165, 236)
        Me.BtnCancelar.Name = "BtnCancelar"
        Me.BtnCancelar.Size = New System.Drawing.Size(145, 40)
        Me.BtnCancelar.TabIndex = 8
        Me.BtnCancelar.Text = "&Cancelar"
        Me.BtnCancelar.UseVisualStyleBackColor = True
        '
        'APPCCDataSet1
        '
        Me.APPCCDataSet1.DataSetName = "APPCCDataSet1"
        Me.APPCCDataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'SeguridadTableAdapter
        '
        Me.SeguridadTableAdapter.ClearBeforeFill = True
        '
        'FrmUsers
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(324, 288)
        Me.ControlBox = False
        Me.Controls.Add(Me.BtnCancelar)
        Me.Controls.Add(Me.BtnGuardar)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.TxArea)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.TxPassword)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TxResponsable)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "FrmUsers"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Modificar Usuario"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.APPCCDataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TxResponsable As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TxPassword As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TxArea As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents CkHS As System.Windows.Forms.CheckBox
    Friend WithEvents CkViHS As System.Windows.Forms.CheckBox
    Friend WithEvents CkMS As System.Windows.Forms.CheckBox
    Friend WithEvents CkViMS As System.Windows.Forms.CheckBox
    Friend WithEvents CkCalib As System.Windows.Forms.CheckBox
    Friend WithEvents CkViCalib As System.Windows.Forms.CheckBox
    Friend WithEvents CkConsulta As System.Windows.Forms.CheckBox
    Friend WithEvents BtnGuardar As System.Windows.Forms.Button
    Friend WithEvents BtnCancelar As System.Windows.Forms.Button
    Friend WithEvents APPCCDataSet1 As APPCC2.APPCCDataSet1
    Friend WithEvents SeguridadTableAdapter As APPCC2.APPCCDataSet1TableAdapters.SeguridadTableAdapter
End Class
