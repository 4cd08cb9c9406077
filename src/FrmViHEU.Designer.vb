<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmViHEU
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmViHEU))
        Me.Label2 = New System.Windows.Forms.Label
        Me.TxMeCo = New System.Windows.Forms.TextBox
        Me.DgControlPlagas = New System.Windows.Forms.DataGridView
        Me.IdDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CodigoHEUDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DetalleDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SatisfactorioDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.ObservaciónDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.HEUBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.AppccDataSet = New APPCC2.APPCCDataSet1
        Me.Label1 = New System.Windows.Forms.Label
        Me.LbResponsable = New System.Windows.Forms.Label
        Me.LbFecha = New System.Windows.Forms.Label
        Me.BtnCancelar = New System.Windows.Forms.Button
        Me.BtnVisar = New System.Windows.Forms.Button
        Me.HEUTableAdapter = New APPCC2.APPCCDataSet1TableAdapters.HEUTableAdapter
        Me.ControlTableAdapter = New APPCC2.APPCCDataSet1TableAdapters.ControlTableAdapter
        Me.ControlBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label5 = New System.Windows.Forms.Label
        CType(Me.DgControlPlagas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HEUBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AppccDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ControlBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(13, 431)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(93, 13)
        Me.Label2.TabIndex = 22
        Me.Label2.Text = "Medida Correctiva"
        '
        'TxMeCo
        '
        Me.TxMeCo.Enabled = False
        Me.TxMeCo.Location = New System.Drawing.Point(12, 447)
        Me.TxMeCo.Multiline = True
        Me.TxMeCo.Name = "TxMeCo"
        Me.TxMeCo.Size = New System.Drawing.Size(391, 81)
        Me.TxMeCo.TabIndex = 21
        '
        'DgControlPlagas
        '
        Me.DgControlPlagas.AllowUserToAddRows = False
        Me.DgControlPlagas.AllowUserToDeleteRows = False
        Me.DgControlPlagas.AutoGenerateColumns = False
        Me.DgControlPlagas.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DgControlPlagas.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DgControlPlagas.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DgControlPlagas.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IdDataGridViewTextBoxColumn, Me.CodigoHEUDataGridViewTextBoxColumn, Me.DetalleDataGridViewTextBoxColumn, Me.SatisfactorioDataGridViewCheckBoxColumn, Me.ObservaciónDataGridViewTextBoxColumn})
        Me.DgControlPlagas.DataSource = Me.HEUBindingSource
        Me.DgControlPlagas.Location = New System.Drawing.Point(9, 94)
        Me.DgControlPlagas.Name = "DgControlPlagas"
        Me.DgControlPlagas.ReadOnly = True
        Me.DgControlPlagas.RowHeadersWidth = 10
        Me.DgControlPlagas.Size = New System.Drawing.Size(399, 328)
        Me.DgControlPlagas.TabIndex = 20
        '
        'IdDataGridViewTextBoxColumn
        '
        Me.IdDataGridViewTextBoxColumn.DataPropertyName = "Id"
        Me.IdDataGridViewTextBoxColumn.HeaderText = "Id"
        Me.IdDataGridViewTextBoxColumn.Name = "IdDataGridViewTextBoxColumn"
        Me.IdDataGridViewTextBoxColumn.ReadOnly = True
        Me.IdDataGridViewTextBoxColumn.Visible = False
        '
        'CodigoHEUDataGridViewTextBoxColumn
        '
        Me.CodigoHEUDataGridViewTextBoxColumn.DataPropertyName = "CodigoHEU"
        Me.CodigoHEUDataGridViewTextBoxColumn.HeaderText = "CodigoHEU"
        Me.CodigoHEUDataGridViewTextBoxColumn.Name = "CodigoHEUDataGridViewTextBoxColumn"
        Me.CodigoHEUDataGridViewTextBoxColumn.ReadOnly = True
        Me.CodigoHEUDataGridViewTextBoxColumn.Visible = False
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
        Me.SatisfactorioDataGridViewCheckBoxColumn.ReadOnly = True
        '
        'ObservaciónDataGridViewTextBoxColumn
        '
        Me.ObservaciónDataGridViewTextBoxColumn.DataPropertyName = "Observación"
        Me.ObservaciónDataGridViewTextBoxColumn.HeaderText = "Observación"
        Me.ObservaciónDataGridViewTextBoxColumn.Name = "ObservaciónDataGridViewTextBoxColumn"
        Me.ObservaciónDataGridViewTextBoxColumn.ReadOnly = True
        '
        'HEUBindingSource
        '
        Me.HEUBindingSource.DataMember = "HEU"
        Me.HEUBindingSource.DataSource = Me.AppccDataSet
        '
        'AppccDataSet
        '
        Me.AppccDataSet.DataSetName = "APPCCDataSet"
        Me.AppccDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(10, 53)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(241, 13)
        Me.Label1.TabIndex = 19
        Me.Label1.Text = "Formato que permite verificar el control de plagas."
        '
        'LbResponsable
        '
        Me.LbResponsable.AutoSize = True
        Me.LbResponsable.Location = New System.Drawing.Point(13, 26)
        Me.LbResponsable.Name = "LbResponsable"
        Me.LbResponsable.Size = New System.Drawing.Size(39, 13)
        Me.LbResponsable.TabIndex = 18
        Me.LbResponsable.Text = "Label1"
        '
        'LbFecha
        '
        Me.LbFecha.AutoSize = True
        Me.LbFecha.Location = New System.Drawing.Point(13, 5)
        Me.LbFecha.Name = "LbFecha"
        Me.LbFecha.Size = New System.Drawing.Size(39, 13)
        Me.LbFecha.TabIndex = 17
        Me.LbFecha.Text = "Label1"
        '
        'BtnCancelar
        '
        Me.BtnCancelar.Location = New System.Drawing.Point(211, 534)
        Me.BtnCancelar.Name = "BtnCancelar"
        Me.BtnCancelar.Size = New System.Drawing.Size(192, 32)
        Me.BtnCancelar.TabIndex = 16
        Me.BtnCancelar.Text = "&Cerrar"
        Me.BtnCancelar.UseVisualStyleBackColor = True
        '
        'BtnVisar
        '
        Me.BtnVisar.Location = New System.Drawing.Point(12, 534)
        Me.BtnVisar.Name = "BtnVisar"
        Me.BtnVisar.Size = New System.Drawing.Size(193, 33)
        Me.BtnVisar.TabIndex = 15
        Me.BtnVisar.Text = "&Visar"
        Me.BtnVisar.UseVisualStyleBackColor = True
        '
        'HEUTableAdapter
        '
        Me.HEUTableAdapter.ClearBeforeFill = True
        '
        'ControlTableAdapter
        '
        Me.ControlTableAdapter.ClearBeforeFill = True
        '
        'ControlBindingSource
        '
        Me.ControlBindingSource.DataMember = "Control"
        Me.ControlBindingSource.DataSource = Me.AppccDataSet
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(9, 78)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(250, 13)
        Me.Label5.TabIndex = 23
        Me.Label5.Text = "1.- ÁREA DE PRODUCCIÓN DE LIQUIDOS"
        '
        'FrmViHEU
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(416, 571)
        Me.ControlBox = False
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TxMeCo)
        Me.Controls.Add(Me.DgControlPlagas)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.LbResponsable)
        Me.Controls.Add(Me.LbFecha)
        Me.Controls.Add(Me.BtnCancelar)
        Me.Controls.Add(Me.BtnVisar)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "FrmViHEU"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Visado de Registro de Higiene de Equipos y Utensilios"
        CType(Me.DgControlPlagas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HEUBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AppccDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ControlBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TxMeCo As System.Windows.Forms.TextBox
    Friend WithEvents DgControlPlagas As System.Windows.Forms.DataGridView
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents LbResponsable As System.Windows.Forms.Label
    Friend WithEvents LbFecha As System.Windows.Forms.Label
    Friend WithEvents BtnCancelar As System.Windows.Forms.Button
    Friend WithEvents BtnVisar As System.Windows.Forms.Button
    Friend WithEvents IdDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CodigoHEUDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DetalleDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SatisfactorioDataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents ObservaciónDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents HEUBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents AppccDataSet As APPCC2.APPCCDataSet1
    Friend WithEvents HEUTableAdapter As APPCC2.APPCCDataSet1TableAdapters.HEUTableAdapter
    Friend WithEvents ControlTableAdapter As APPCC2.APPCCDataSet1TableAdapters.ControlTableAdapter
    Friend WithEvents ControlBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Label5 As System.Windows.Forms.Label
End Class
