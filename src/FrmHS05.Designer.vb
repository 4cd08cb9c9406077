<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmHS05
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.DgHS052 = New System.Windows.Forms.DataGridView()
        Me.IdDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CodigoDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DetalleDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SatisfactorioDataGridViewCheckBoxColumn1 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.ObservacionDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.HS05BindingSource2 = New System.Windows.Forms.BindingSource(Me.components)
        Me.AppccDataSet = New APPCC2.APPCCDataSet1()
        Me.DgHS051 = New System.Windows.Forms.DataGridView()
        Me.IdDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CodigoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DetalleDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SatisfactorioDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.ObservacionDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.HS05BindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.LbResponsable = New System.Windows.Forms.Label()
        Me.LbFecha = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.BtnCancelar = New System.Windows.Forms.Button()
        Me.BtnNuevo = New System.Windows.Forms.Button()
        Me.ControlBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ControlTableAdapter = New APPCC2.APPCCDataSet1TableAdapters.ControlTableAdapter()
        Me.HS05TableAdapter = New APPCC2.APPCCDataSet1TableAdapters.HS05TableAdapter()
        CType(Me.DgHS052, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HS05BindingSource2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AppccDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DgHS051, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HS05BindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ControlBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DgHS052
        '
        Me.DgHS052.AllowUserToAddRows = False
        Me.DgHS052.AllowUserToDeleteRows = False
        Me.DgHS052.AutoGenerateColumns = False
        Me.DgHS052.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DgHS052.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DgHS052.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DgHS052.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IdDataGridViewTextBoxColumn1, Me.CodigoDataGridViewTextBoxColumn1, Me.DetalleDataGridViewTextBoxColumn1, Me.SatisfactorioDataGridViewCheckBoxColumn1, Me.ObservacionDataGridViewTextBoxColumn1})
        Me.DgHS052.DataSource = Me.HS05BindingSource2
        Me.DgHS052.Enabled = False
        Me.DgHS052.Location = New System.Drawing.Point(10, 276)
        Me.DgHS052.Name = "DgHS052"
        Me.DgHS052.RowHeadersWidth = 10
        Me.DgHS052.Size = New System.Drawing.Size(421, 114)
        Me.DgHS052.TabIndex = 35
        '
        'IdDataGridViewTextBoxColumn1
        '
        Me.IdDataGridViewTextBoxColumn1.DataPropertyName = "Id"
        Me.IdDataGridViewTextBoxColumn1.HeaderText = "Id"
        Me.IdDataGridViewTextBoxColumn1.Name = "IdDataGridViewTextBoxColumn1"
        Me.IdDataGridViewTextBoxColumn1.Visible = False
        '
        'CodigoDataGridViewTextBoxColumn1
        '
        Me.CodigoDataGridViewTextBoxColumn1.DataPropertyName = "Codigo"
        Me.CodigoDataGridViewTextBoxColumn1.HeaderText = "Codigo"
        Me.CodigoDataGridViewTextBoxColumn1.Name = "CodigoDataGridViewTextBoxColumn1"
        Me.CodigoDataGridViewTextBoxColumn1.Visible = False
        '
        'DetalleDataGridViewTextBoxColumn1
        '
        Me.DetalleDataGridViewTextBoxColumn1.DataPropertyName = "Detalle"
        Me.DetalleDataGridViewTextBoxColumn1.HeaderText = "Detalle"
        Me.DetalleDataGridViewTextBoxColumn1.Name = "DetalleDataGridViewTextBoxColumn1"
        Me.DetalleDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'SatisfactorioDataGridViewCheckBoxColumn1
        '
        Me.SatisfactorioDataGridViewCheckBoxColumn1.DataPropertyName = "Satisfactorio"
        Me.SatisfactorioDataGridViewCheckBoxColumn1.HeaderText = "Satisfactorio"
        Me.SatisfactorioDataGridViewCheckBoxColumn1.Name = "SatisfactorioDataGridViewCheckBoxColumn1"
        '
        'ObservacionDataGridViewTextBoxColumn1
        '
        Me.ObservacionDataGridViewTextBoxColumn1.DataPropertyName = "Observacion"
        Me.ObservacionDataGridViewTextBoxColumn1.HeaderText = "Observación"
        Me.ObservacionDataGridViewTextBoxColumn1.Name = "ObservacionDataGridViewTextBoxColumn1"
        '
        'HS05BindingSource2
        '
        Me.HS05BindingSource2.DataMember = "HS05"
        Me.HS05BindingSource2.DataSource = Me.AppccDataSet
        '
        'AppccDataSet
        '
        Me.AppccDataSet.DataSetName = "APPCCDataSet"
        Me.AppccDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DgHS051
        '
        Me.DgHS051.AllowUserToAddRows = False
        Me.DgHS051.AllowUserToDeleteRows = False
        Me.DgHS051.AutoGenerateColumns = False
        Me.DgHS051.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DgHS051.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DgHS051.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DgHS051.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IdDataGridViewTextBoxColumn, Me.CodigoDataGridViewTextBoxColumn, Me.DetalleDataGridViewTextBoxColumn, Me.SatisfactorioDataGridViewCheckBoxColumn, Me.ObservacionDataGridViewTextBoxColumn})
        Me.DgHS051.DataSource = Me.HS05BindingSource1
        Me.DgHS051.Enabled = False
        Me.DgHS051.Location = New System.Drawing.Point(9, 117)
        Me.DgHS051.Name = "DgHS051"
        Me.DgHS051.RowHeadersWidth = 10
        Me.DgHS051.Size = New System.Drawing.Size(421, 140)
        Me.DgHS051.TabIndex = 34
        '
        'IdDataGridViewTextBoxColumn
        '
        Me.IdDataGridViewTextBoxColumn.DataPropertyName = "Id"
        Me.IdDataGridViewTextBoxColumn.HeaderText = "Id"
        Me.IdDataGridViewTextBoxColumn.Name = "IdDataGridViewTextBoxColumn"
        Me.IdDataGridViewTextBoxColumn.Visible = False
        '
        'CodigoDataGridViewTextBoxColumn
        '
        Me.CodigoDataGridViewTextBoxColumn.DataPropertyName = "Codigo"
        Me.CodigoDataGridViewTextBoxColumn.HeaderText = "Codigo"
        Me.CodigoDataGridViewTextBoxColumn.Name = "CodigoDataGridViewTextBoxColumn"
        Me.CodigoDataGridViewTextBoxColumn.Visible = False
        '
        'DetalleDataGridViewTextBoxColumn
        '
        Me.DetalleDataGridViewTextBoxColumn.DataPropertyName = "Detalle"
        Me.DetalleDataGridViewTextBoxColumn.HeaderText = "Detalle"
        Me.DetalleDataGridViewTextBoxColumn.Name = "DetalleDataGridViewTextBoxColumn"
        Me.DetalleDataGridViewTextBoxColumn.ReadOnly = True
        '
        'SatisfactorioDataGridViewCheckBoxColumn
        '
        Me.SatisfactorioDataGridViewCheckBoxColumn.DataPropertyName = "Satisfactorio"
        Me.SatisfactorioDataGridViewCheckBoxColumn.HeaderText = "Satisfactorio"
        Me.SatisfactorioDataGridViewCheckBoxColumn.Name = "SatisfactorioDataGridViewCheckBoxColumn"
        '
        'ObservacionDataGridViewTextBoxColumn
        '
        Me.ObservacionDataGridViewTextBoxColumn.DataPropertyName = "Observacion"
        Me.ObservacionDataGridViewTextBoxColumn.HeaderText = "Observación"
        Me.ObservacionDataGridViewTextBoxColumn.Name = "ObservacionDataGridViewTextBoxColumn"
        '
        'HS05BindingSource1
        '
        Me.HS05BindingSource1.DataMember = "HS05"
        Me.HS05BindingSource1.DataSource = Me.AppccDataSet
        '
        'Button1
        '
        Me.Button1.Enabled = False
        Me.Button1.Location = New System.Drawing.Point(294, 49)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(130, 38)
        Me.Button1.TabIndex = 33
        Me.Button1.Text = "&Todo Conforme"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(2, 260)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(132, 13)
        Me.Label6.TabIndex = 32
        Me.Label6.Text = "B.- ZONA DE ACOPIO"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(2, 101)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(73, 13)
        Me.Label5.TabIndex = 31
        Me.Label5.Text = "A.-TACHOS"
        '
        'LbResponsable
        '
        Me.LbResponsable.AutoSize = True
        Me.LbResponsable.Location = New System.Drawing.Point(7, 35)
        Me.LbResponsable.Name = "LbResponsable"
        Me.LbResponsable.Size = New System.Drawing.Size(39, 13)
        Me.LbResponsable.TabIndex = 30
        Me.LbResponsable.Text = "Label1"
        '
        'LbFecha
        '
        Me.LbFecha.AutoSize = True
        Me.LbFecha.Location = New System.Drawing.Point(7, 9)
        Me.LbFecha.Name = "LbFecha"
        Me.LbFecha.Size = New System.Drawing.Size(39, 13)
        Me.LbFecha.TabIndex = 29
        Me.LbFecha.Text = "Label1"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(7, 62)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(231, 13)
        Me.Label1.TabIndex = 27
        Me.Label1.Text = "Dispone a Controlar el manejo de los desechos "
        '
        'BtnCancelar
        '
        Me.BtnCancelar.Location = New System.Drawing.Point(224, 405)
        Me.BtnCancelar.Name = "BtnCancelar"
        Me.BtnCancelar.Size = New System.Drawing.Size(190, 40)
        Me.BtnCancelar.TabIndex = 37
        Me.BtnCancelar.Text = "&Cerrar"
        Me.BtnCancelar.UseVisualStyleBackColor = True
        '
        'BtnNuevo
        '
        Me.BtnNuevo.Location = New System.Drawing.Point(18, 405)
        Me.BtnNuevo.Name = "BtnNuevo"
        Me.BtnNuevo.Size = New System.Drawing.Size(185, 40)
        Me.BtnNuevo.TabIndex = 36
        Me.BtnNuevo.Text = "&Modificar Registro"
        Me.BtnNuevo.UseVisualStyleBackColor = True
        '
        'ControlBindingSource
        '
        Me.ControlBindingSource.DataMember = "Control"
        Me.ControlBindingSource.DataSource = Me.AppccDataSet
        '
        'ControlTableAdapter
        '
        Me.ControlTableAdapter.ClearBeforeFill = True
        '
        'HS05TableAdapter
        '
        Me.HS05TableAdapter.ClearBeforeFill = True
        '
        'FrmHS05
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(436, 457)
        Me.ControlBox = False
        Me.Controls.Add(Me.BtnCancelar)
        Me.Controls.Add(Me.BtnNuevo)
        Me.Controls.Add(Me.DgHS052)
        Me.Controls.Add(Me.DgHS051)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.LbResponsable)
        Me.Controls.Add(Me.LbFecha)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "FrmHS05"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Verificación del manejo y disposición de desechos"
        CType(Me.DgHS052, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HS05BindingSource2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AppccDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DgHS051, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HS05BindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ControlBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DgHS052 As System.Windows.Forms.DataGridView
    Friend WithEvents DgHS051 As System.Windows.Forms.DataGridView
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents LbResponsable As System.Windows.Forms.Label
    Friend WithEvents LbFecha As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents BtnCancelar As System.Windows.Forms.Button
    Friend WithEvents BtnNuevo As System.Windows.Forms.Button
    Friend WithEvents AppccDataSet As APPCC2.APPCCDataSet1
    Friend WithEvents ControlBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ControlTableAdapter As APPCC2.APPCCDataSet1TableAdapters.ControlTableAdapter
    Friend WithEvents HS05BindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents HS05TableAdapter As APPCC2.APPCCDataSet1TableAdapters.HS05TableAdapter
    Friend WithEvents HS05BindingSource2 As System.Windows.Forms.BindingSource
    Friend WithEvents IdDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CodigoDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DetalleDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SatisfactorioDataGridViewCheckBoxColumn1 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents ObservacionDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IdDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CodigoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DetalleDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SatisfactorioDataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents ObservacionDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
