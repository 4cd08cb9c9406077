<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmViHS07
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
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle39 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmViHS07))
        Me.HS07TableAdapter = New APPCC2.APPCCDataSet1TableAdapters.HS07TableAdapter()
        Me.DgControlPlagas = New System.Windows.Forms.DataGridView()
        Me.IdDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CodigoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DetalleDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BañoDeHombresDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.BañoDeMujeresDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.VestuarioDeHombresDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.VestuarioDeMujeresDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.ObservaciónDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.APPCCDataSet = New APPCC2.APPCCDataSet1()
        Me.ControlBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LbResponsable = New System.Windows.Forms.Label()
        Me.ControlTableAdapter = New APPCC2.APPCCDataSet1TableAdapters.ControlTableAdapter()
        Me.LbFecha = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TxMeCo = New System.Windows.Forms.TextBox()
        Me.BtnCancelar = New System.Windows.Forms.Button()
        Me.BtnVisar = New System.Windows.Forms.Button()
        CType(Me.DgControlPlagas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.APPCCDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ControlBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'HS07TableAdapter
        '
        Me.HS07TableAdapter.ClearBeforeFill = True
        '
        'DgControlPlagas
        '
        Me.DgControlPlagas.AllowUserToAddRows = False
        Me.DgControlPlagas.AllowUserToDeleteRows = False
        Me.DgControlPlagas.AutoGenerateColumns = False
        Me.DgControlPlagas.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DgControlPlagas.BorderStyle = System.Windows.Forms.BorderStyle.None
        DataGridViewCellStyle39.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle39.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle39.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle39.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle39.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle39.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle39.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DgControlPlagas.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle39
        Me.DgControlPlagas.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DgControlPlagas.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IdDataGridViewTextBoxColumn, Me.I, Me.CodigoDataGridViewTextBoxColumn, Me.DetalleDataGridViewTextBoxColumn, Me.BañoDeHombresDataGridViewCheckBoxColumn, Me.BañoDeMujeresDataGridViewCheckBoxColumn, Me.VestuarioDeHombresDataGridViewCheckBoxColumn, Me.VestuarioDeMujeresDataGridViewCheckBoxColumn, Me.ObservaciónDataGridViewTextBoxColumn})
        Me.DgControlPlagas.DataSource = Me.BindingSource
        Me.DgControlPlagas.Location = New System.Drawing.Point(3, 78)
        Me.DgControlPlagas.Name = "DgControlPlagas"
        Me.DgControlPlagas.ReadOnly = True
        Me.DgControlPlagas.RowHeadersWidth = 10
        Me.DgControlPlagas.Size = New System.Drawing.Size(614, 307)
        Me.DgControlPlagas.TabIndex = 7
        '
        'IdDataGridViewTextBoxColumn
        '
        Me.IdDataGridViewTextBoxColumn.DataPropertyName = "Id"
        Me.IdDataGridViewTextBoxColumn.HeaderText = "Id"
        Me.IdDataGridViewTextBoxColumn.Name = "IdDataGridViewTextBoxColumn"
        Me.IdDataGridViewTextBoxColumn.ReadOnly = True
        Me.IdDataGridViewTextBoxColumn.Visible = False
        '
        'I
        '
        Me.I.HeaderText = "I"
        Me.I.Name = "I"
        Me.I.ReadOnly = True
        '
        'CodigoDataGridViewTextBoxColumn
        '
        Me.CodigoDataGridViewTextBoxColumn.DataPropertyName = "Codigo"
        Me.CodigoDataGridViewTextBoxColumn.HeaderText = "Codigo"
        Me.CodigoDataGridViewTextBoxColumn.Name = "CodigoDataGridViewTextBoxColumn"
        Me.CodigoDataGridViewTextBoxColumn.ReadOnly = True
        Me.CodigoDataGridViewTextBoxColumn.Visible = False
        '
        'DetalleDataGridViewTextBoxColumn
        '
        Me.DetalleDataGridViewTextBoxColumn.DataPropertyName = "Detalle"
        Me.DetalleDataGridViewTextBoxColumn.HeaderText = "Detalle"
        Me.DetalleDataGridViewTextBoxColumn.Name = "DetalleDataGridViewTextBoxColumn"
        Me.DetalleDataGridViewTextBoxColumn.ReadOnly = True
        '
        'BañoDeHombresDataGridViewCheckBoxColumn
        '
        Me.BañoDeHombresDataGridViewCheckBoxColumn.DataPropertyName = "Baño de Hombres"
        Me.BañoDeHombresDataGridViewCheckBoxColumn.HeaderText = "Baño de Hombres"
        Me.BañoDeHombresDataGridViewCheckBoxColumn.Name = "BañoDeHombresDataGridViewCheckBoxColumn"
        Me.BañoDeHombresDataGridViewCheckBoxColumn.ReadOnly = True
        '
        'BañoDeMujeresDataGridViewCheckBoxColumn
        '
        Me.BañoDeMujeresDataGridViewCheckBoxColumn.DataPropertyName = "Baño de Mujeres"
        Me.BañoDeMujeresDataGridViewCheckBoxColumn.HeaderText = "Baño de Mujeres"
        Me.BañoDeMujeresDataGridViewCheckBoxColumn.Name = "BañoDeMujeresDataGridViewCheckBoxColumn"
        Me.BañoDeMujeresDataGridViewCheckBoxColumn.ReadOnly = True
        '
        'VestuarioDeHombresDataGridViewCheckBoxColumn
        '
        Me.VestuarioDeHombresDataGridViewCheckBoxColumn.DataPropertyName = "Vestuario de Hombres"
        Me.VestuarioDeHombresDataGridViewCheckBoxColumn.HeaderText = "Vestuario de Hombres"
        Me.VestuarioDeHombresDataGridViewCheckBoxColumn.Name = "VestuarioDeHombresDataGridViewCheckBoxColumn"
        Me.VestuarioDeHombresDataGridViewCheckBoxColumn.ReadOnly = True
        '
        'VestuarioDeMujeresDataGridViewCheckBoxColumn
        '
        Me.VestuarioDeMujeresDataGridViewCheckBoxColumn.DataPropertyName = "Vestuario de Mujeres"
        Me.VestuarioDeMujeresDataGridViewCheckBoxColumn.HeaderText = "Vestuario de Mujeres"
        Me.VestuarioDeMujeresDataGridViewCheckBoxColumn.Name = "VestuarioDeMujeresDataGridViewCheckBoxColumn"
        Me.VestuarioDeMujeresDataGridViewCheckBoxColumn.ReadOnly = True
        '
        'ObservaciónDataGridViewTextBoxColumn
        '
        Me.ObservaciónDataGridViewTextBoxColumn.DataPropertyName = "Observación"
        Me.ObservaciónDataGridViewTextBoxColumn.HeaderText = "Observación"
        Me.ObservaciónDataGridViewTextBoxColumn.Name = "ObservaciónDataGridViewTextBoxColumn"
        Me.ObservaciónDataGridViewTextBoxColumn.ReadOnly = True
        '
        'BindingSource
        '
        Me.BindingSource.DataMember = "HS07"
        Me.BindingSource.DataSource = Me.APPCCDataSet
        '
        'APPCCDataSet
        '
        Me.APPCCDataSet.DataSetName = "APPCCDataSet"
        Me.APPCCDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ControlBindingSource
        '
        Me.ControlBindingSource.DataMember = "Control"
        Me.ControlBindingSource.DataSource = Me.APPCCDataSet
        '
        'LbResponsable
        '
        Me.LbResponsable.AutoSize = True
        Me.LbResponsable.Location = New System.Drawing.Point(4, 27)
        Me.LbResponsable.Name = "LbResponsable"
        Me.LbResponsable.Size = New System.Drawing.Size(39, 13)
        Me.LbResponsable.TabIndex = 10
        Me.LbResponsable.Text = "Label1"
        '
        'ControlTableAdapter
        '
        Me.ControlTableAdapter.ClearBeforeFill = True
        '
        'LbFecha
        '
        Me.LbFecha.AutoSize = True
        Me.LbFecha.Location = New System.Drawing.Point(4, 8)
        Me.LbFecha.Name = "LbFecha"
        Me.LbFecha.Size = New System.Drawing.Size(39, 13)
        Me.LbFecha.TabIndex = 9
        Me.LbFecha.Text = "Label1"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(4, 49)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(414, 13)
        Me.Label1.TabIndex = 8
        Me.Label1.Text = "Establece los lineamientos generales para mantener los SSHH en óptimas condiciones"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(3, 395)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(93, 13)
        Me.Label2.TabIndex = 18
        Me.Label2.Text = "Medida Correctiva"
        '
        'TxMeCo
        '
        Me.TxMeCo.Enabled = False
        Me.TxMeCo.Location = New System.Drawing.Point(6, 411)
        Me.TxMeCo.Multiline = True
        Me.TxMeCo.Name = "TxMeCo"
        Me.TxMeCo.Size = New System.Drawing.Size(606, 68)
        Me.TxMeCo.TabIndex = 17
        '
        'BtnCancelar
        '
        Me.BtnCancelar.Location = New System.Drawing.Point(309, 486)
        Me.BtnCancelar.Name = "BtnCancelar"
        Me.BtnCancelar.Size = New System.Drawing.Size(303, 32)
        Me.BtnCancelar.TabIndex = 16
        Me.BtnCancelar.Text = "&Cerrar"
        Me.BtnCancelar.UseVisualStyleBackColor = True
        '
        'BtnVisar
        '
        Me.BtnVisar.Location = New System.Drawing.Point(6, 485)
        Me.BtnVisar.Name = "BtnVisar"
        Me.BtnVisar.Size = New System.Drawing.Size(297, 33)
        Me.BtnVisar.TabIndex = 15
        Me.BtnVisar.Text = "&Visar"
        Me.BtnVisar.UseVisualStyleBackColor = True
        '
        'FrmViHS07
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(621, 527)
        Me.ControlBox = False
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TxMeCo)
        Me.Controls.Add(Me.BtnCancelar)
        Me.Controls.Add(Me.BtnVisar)
        Me.Controls.Add(Me.DgControlPlagas)
        Me.Controls.Add(Me.LbResponsable)
        Me.Controls.Add(Me.LbFecha)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "FrmViHS07"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Visado Verificación de los servicios Higiénicos y Vestuarios"
        CType(Me.DgControlPlagas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.APPCCDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ControlBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents HS07TableAdapter As APPCC2.APPCCDataSet1TableAdapters.HS07TableAdapter
    Friend WithEvents DgControlPlagas As System.Windows.Forms.DataGridView
    Friend WithEvents IdDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CodigoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DetalleDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BañoDeHombresDataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents BañoDeMujeresDataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents VestuarioDeHombresDataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents VestuarioDeMujeresDataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents ObservaciónDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents APPCCDataSet As APPCC2.APPCCDataSet1
    Friend WithEvents ControlBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents LbResponsable As System.Windows.Forms.Label
    Friend WithEvents ControlTableAdapter As APPCC2.APPCCDataSet1TableAdapters.ControlTableAdapter
    Friend WithEvents LbFecha As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TxMeCo As System.Windows.Forms.TextBox
    Friend WithEvents BtnCancelar As System.Windows.Forms.Button
    Friend WithEvents BtnVisar As System.Windows.Forms.Button
End Class
