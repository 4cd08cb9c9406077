<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmModLogin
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmModLogin))
        Me.BindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.APPCCDataSet1 = New APPCC2.APPCCDataSet1
        Me.DgSeguridad = New System.Windows.Forms.DataGridView
        Me.PasswordDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ResponsableDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.AreaDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.HSDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.ViHSDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.MSDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.ViMSDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.CalibDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.ViCalibDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.ConsultaDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.SeguridadTableAdapter = New APPCC2.APPCCDataSet1TableAdapters.SeguridadTableAdapter
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.APPCCDataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DgSeguridad, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BindingSource1
        '
        Me.BindingSource1.DataMember = "Seguridad"
        Me.BindingSource1.DataSource = Me.APPCCDataSet1
        '
        'APPCCDataSet1
        '
        Me.APPCCDataSet1.DataSetName = "APPCCDataSet1"
        Me.APPCCDataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DgSeguridad
        '
        Me.DgSeguridad.AllowUserToAddRows = False
        Me.DgSeguridad.AllowUserToDeleteRows = False
        Me.DgSeguridad.AutoGenerateColumns = False
        Me.DgSeguridad.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DgSeguridad.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DgSeguridad.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DgSeguridad.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.PasswordDataGridViewTextBoxColumn, Me.ResponsableDataGridViewTextBoxColumn, Me.AreaDataGridViewTextBoxColumn, Me.HSDataGridViewCheckBoxColumn, Me.ViHSDataGridViewCheckBoxColumn, Me.MSDataGridViewCheckBoxColumn, Me.ViMSDataGridViewCheckBoxColumn, Me.CalibDataGridViewCheckBoxColumn, Me.ViCalibDataGridViewCheckBoxColumn, Me.ConsultaDataGridViewCheckBoxColumn})
        Me.DgSeguridad.DataSource = Me.BindingSource1
        Me.DgSeguridad.Dock = System.Windows.Forms.DockStyle.Top
        Me.DgSeguridad.Location = New System.Drawing.Point(0, 0)
        Me.DgSeguridad.MultiSelect = False
        Me.DgSeguridad.Name = "DgSeguridad"
        Me.DgSeguridad.ReadOnly = True
        Me.DgSeguridad.RowHeadersWidth = 10
        Me.DgSeguridad.Size = New System.Drawing.Size(635, 255)
        Me.DgSeguridad.TabIndex = 0
        '
        'PasswordDataGridViewTextBoxColumn
        '
        Me.PasswordDataGridViewTextBoxColumn.DataPropertyName = "Password"
        Me.PasswordDataGridViewTextBoxColumn.HeaderText = "Password"
        Me.PasswordDataGridViewTextBoxColumn.Name = "PasswordDataGridViewTextBoxColumn"
        Me.PasswordDataGridViewTextBoxColumn.ReadOnly = True
        Me.PasswordDataGridViewTextBoxColumn.Visible = False
        '
        'ResponsableDataGridViewTextBoxColumn
        '
        Me.ResponsableDataGridViewTextBoxColumn.DataPropertyName = "Responsable"
        Me.ResponsableDataGridViewTextBoxColumn.HeaderText = "Responsable"
        Me.ResponsableDataGridViewTextBoxColumn.Name = "ResponsableDataGridViewTextBoxColumn"
        Me.ResponsableDataGridViewTextBoxColumn.ReadOnly = True
        '
        'AreaDataGridViewTextBoxColumn
        '
        Me.AreaDataGridViewTextBoxColumn.DataPropertyName = "Area"
        Me.AreaDataGridViewTextBoxColumn.HeaderText = "Nivel de seguridad"
        Me.AreaDataGridViewTextBoxColumn.Name = "AreaDataGridViewTextBoxColumn"
        Me.AreaDataGridViewTextBoxColumn.ReadOnly = True
        '
        'HSDataGridViewCheckBoxColumn
        '
        Me.HSDataGridViewCheckBoxColumn.DataPropertyName = "HS"
        Me.HSDataGridViewCheckBoxColumn.HeaderText = "HS"
        Me.HSDataGridViewCheckBoxColumn.Name = "HSDataGridViewCheckBoxColumn"
        Me.HSDataGridViewCheckBoxColumn.ReadOnly = True
        '
        'ViHSDataGridViewCheckBoxColumn
        '
        Me.ViHSDataGridViewCheckBoxColumn.DataPropertyName = "ViHS"
        Me.ViHSDataGridViewCheckBoxColumn.HeaderText = "Visado de HS"
        Me.ViHSDataGridViewCheckBoxColumn.Name = "ViHSDataGridViewCheckBoxColumn"
        Me.ViHSDataGridViewCheckBoxColumn.ReadOnly = True
        '
        'MSDataGridViewCheckBoxColumn
        '
        Me.MSDataGridViewCheckBoxColumn.DataPropertyName = "MS"
        Me.MSDataGridViewCheckBoxColumn.HeaderText = "MS"
        Me.MSDataGridViewCheckBoxColumn.Name = "MSDataGridViewCheckBoxColumn"
        Me.MSDataGridViewCheckBoxColumn.ReadOnly = True
        '
        'ViMSDataGridViewCheckBoxColumn
        '
        Me.ViMSDataGridViewCheckBoxColumn.DataPropertyName = "ViMS"
        Me.ViMSDataGridViewCheckBoxColumn.HeaderText = "Visado de MS"
        Me.ViMSDataGridViewCheckBoxColumn.Name = "ViMSDataGridViewCheckBoxColumn"
        Me.ViMSDataGridViewCheckBoxColumn.ReadOnly = True
        '
        'CalibDataGridViewCheckBoxColumn
        '
        Me.CalibDataGridViewCheckBoxColumn.DataPropertyName = "Calib"
        Me.CalibDataGridViewCheckBoxColumn.HeaderText = "Calibración"
        Me.CalibDataGridViewCheckBoxColumn.Name = "CalibDataGridViewCheckBoxColumn"
        Me.CalibDataGridViewCheckBoxColumn.ReadOnly = True
        '
        'ViCalibDataGridViewCheckBoxColumn
        '
        Me.ViCalibDataGridViewCheckBoxColumn.DataPropertyName = "ViCalib"
        Me.ViCalibDataGridViewCheckBoxColumn.HeaderText = "ViCalib"
        Me.ViCalibDataGridViewCheckBoxColumn.Name = "ViCalibDataGridViewCheckBoxColumn"
        Me.ViCalibDataGridViewCheckBoxColumn.ReadOnly = True
        Me.ViCalibDataGridViewCheckBoxColumn.Visible = False
        '
        'ConsultaDataGridViewCheckBoxColumn
        '
        Me.ConsultaDataGridViewCheckBoxColumn.DataPropertyName = "Consulta"
        Me.ConsultaDataGridViewCheckBoxColumn.HeaderText = "Consulta"
        Me.ConsultaDataGridViewCheckBoxColumn.Name = "ConsultaDataGridViewCheckBoxColumn"
        Me.ConsultaDataGridViewCheckBoxColumn.ReadOnly = True
        '
        'SeguridadTableAdapter
        '
        Me.SeguridadTableAdapter.ClearBeforeFill = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(25, 263)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(163, 45)
        Me.Button1.TabIndex = 1
        Me.Button1.Text = "&Nuevo Usuario"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(232, 263)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(168, 45)
        Me.Button2.TabIndex = 2
        Me.Button2.Text = "&Modificar Usuario"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(439, 262)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(168, 45)
        Me.Button3.TabIndex = 3
        Me.Button3.Text = "&Cerrar"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'FrmModLogin
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(635, 320)
        Me.ControlBox = False
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.DgSeguridad)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "FrmModLogin"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Modificar Usuarios y Contraseñas"
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.APPCCDataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DgSeguridad, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents BindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents APPCCDataSet1 As APPCC2.APPCCDataSet1
    Friend WithEvents DgSeguridad As System.Windows.Forms.DataGridView
    Friend WithEvents SeguridadTableAdapter As APPCC2.APPCCDataSet1TableAdapters.SeguridadTableAdapter
    Friend WithEvents PasswordDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ResponsableDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AreaDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents HSDataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents ViHSDataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents MSDataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents ViMSDataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents CalibDataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents ViCalibDataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents ConsultaDataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
End Class
