<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmHS07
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
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmHS07))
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.BtnCancelar = New System.Windows.Forms.Button()
        Me.BtnNuevo = New System.Windows.Forms.Button()
        Me.LbResponsable = New System.Windows.Forms.Label()
        Me.LbFecha = New System.Windows.Forms.Label()
        Me.HS07TableAdapter = New APPCC2.APPCCDataSet1TableAdapters.HS07TableAdapter()
        Me.ControlBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ControlTableAdapter = New APPCC2.APPCCDataSet1TableAdapters.ControlTableAdapter()
        Me.Button1 = New System.Windows.Forms.Button()
        CType(Me.DgControlPlagas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.APPCCDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ControlBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DgControlPlagas
        '
        Me.DgControlPlagas.AllowUserToAddRows = False
        Me.DgControlPlagas.AllowUserToDeleteRows = False
        Me.DgControlPlagas.AutoGenerateColumns = False
        Me.DgControlPlagas.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DgControlPlagas.BorderStyle = System.Windows.Forms.BorderStyle.None
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DgControlPlagas.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.DgControlPlagas.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DgControlPlagas.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IdDataGridViewTextBoxColumn, Me.I, Me.CodigoDataGridViewTextBoxColumn, Me.DetalleDataGridViewTextBoxColumn, Me.BañoDeHombresDataGridViewCheckBoxColumn, Me.BañoDeMujeresDataGridViewCheckBoxColumn, Me.VestuarioDeHombresDataGridViewCheckBoxColumn, Me.VestuarioDeMujeresDataGridViewCheckBoxColumn, Me.ObservaciónDataGridViewTextBoxColumn})
        Me.DgControlPlagas.DataSource = Me.BindingSource
        Me.DgControlPlagas.Enabled = False
        Me.DgControlPlagas.Location = New System.Drawing.Point(3, 79)
        Me.DgControlPlagas.Name = "DgControlPlagas"
        Me.DgControlPlagas.RowHeadersWidth = 10
        Me.DgControlPlagas.Size = New System.Drawing.Size(640, 302)
        Me.DgControlPlagas.TabIndex = 0
        '
        'IdDataGridViewTextBoxColumn
        '
        Me.IdDataGridViewTextBoxColumn.DataPropertyName = "Id"
        Me.IdDataGridViewTextBoxColumn.HeaderText = "Id"
        Me.IdDataGridViewTextBoxColumn.Name = "IdDataGridViewTextBoxColumn"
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
        '
        'BañoDeMujeresDataGridViewCheckBoxColumn
        '
        Me.BañoDeMujeresDataGridViewCheckBoxColumn.DataPropertyName = "Baño de Mujeres"
        Me.BañoDeMujeresDataGridViewCheckBoxColumn.HeaderText = "Baño de Mujeres"
        Me.BañoDeMujeresDataGridViewCheckBoxColumn.Name = "BañoDeMujeresDataGridViewCheckBoxColumn"
        '
        'VestuarioDeHombresDataGridViewCheckBoxColumn
        '
        Me.VestuarioDeHombresDataGridViewCheckBoxColumn.DataPropertyName = "Vestuario de Hombres"
        Me.VestuarioDeHombresDataGridViewCheckBoxColumn.HeaderText = "Vestuario de Hombres"
        Me.VestuarioDeHombresDataGridViewCheckBoxColumn.Name = "VestuarioDeHombresDataGridViewCheckBoxColumn"
        '
        'VestuarioDeMujeresDataGridViewCheckBoxColumn
        '
        Me.VestuarioDeMujeresDataGridViewCheckBoxColumn.DataPropertyName = "Vestuario de Mujeres"
        Me.VestuarioDeMujeresDataGridViewCheckBoxColumn.HeaderText = "Vestuario de Mujeres"
        Me.VestuarioDeMujeresDataGridViewCheckBoxColumn.Name = "VestuarioDeMujeresDataGridViewCheckBoxColumn"
        '
        'ObservaciónDataGridViewTextBoxColumn
        '
        Me.ObservaciónDataGridViewTextBoxColumn.DataPropertyName = "Observación"
        Me.ObservaciónDataGridViewTextBoxColumn.HeaderText = "Observación"
        Me.ObservaciónDataGridViewTextBoxColumn.Name = "ObservaciónDataGridViewTextBoxColumn"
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
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(10, 52)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(414, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Establece los lineamientos generales para mantener los SSHH en óptimas condiciones" & _
            ""
        '
        'BtnCancelar
        '
        Me.BtnCancelar.Location = New System.Drawing.Point(329, 387)
        Me.BtnCancelar.Name = "BtnCancelar"
        Me.BtnCancelar.Size = New System.Drawing.Size(290, 40)
        Me.BtnCancelar.TabIndex = 4
        Me.BtnCancelar.Text = "&Cerrar"
        Me.BtnCancelar.UseVisualStyleBackColor = True
        '
        'BtnNuevo
        '
        Me.BtnNuevo.Location = New System.Drawing.Point(13, 387)
        Me.BtnNuevo.Name = "BtnNuevo"
        Me.BtnNuevo.Size = New System.Drawing.Size(310, 40)
        Me.BtnNuevo.TabIndex = 3
        Me.BtnNuevo.Text = "&Nuevo Registro"
        Me.BtnNuevo.UseVisualStyleBackColor = True
        '
        'LbResponsable
        '
        Me.LbResponsable.AutoSize = True
        Me.LbResponsable.Location = New System.Drawing.Point(10, 28)
        Me.LbResponsable.Name = "LbResponsable"
        Me.LbResponsable.Size = New System.Drawing.Size(39, 13)
        Me.LbResponsable.TabIndex = 6
        Me.LbResponsable.Text = "Label1"
        '
        'LbFecha
        '
        Me.LbFecha.AutoSize = True
        Me.LbFecha.Location = New System.Drawing.Point(10, 9)
        Me.LbFecha.Name = "LbFecha"
        Me.LbFecha.Size = New System.Drawing.Size(39, 13)
        Me.LbFecha.TabIndex = 5
        Me.LbFecha.Text = "Label1"
        '
        'HS07TableAdapter
        '
        Me.HS07TableAdapter.ClearBeforeFill = True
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
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(493, 20)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(150, 42)
        Me.Button1.TabIndex = 7
        Me.Button1.Text = "&Todo Conforme"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'FrmHS07
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(646, 433)
        Me.ControlBox = False
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.LbResponsable)
        Me.Controls.Add(Me.LbFecha)
        Me.Controls.Add(Me.BtnCancelar)
        Me.Controls.Add(Me.BtnNuevo)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.DgControlPlagas)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "FrmHS07"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Verificación de los servicios Higiénicos y Vestuarios"
        CType(Me.DgControlPlagas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.APPCCDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ControlBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents APPCCDataSet As APPCC2.APPCCDataSet1
    Friend WithEvents HS07TableAdapter As APPCC2.APPCCDataSet1TableAdapters.HS07TableAdapter
    Friend WithEvents DgControlPlagas As System.Windows.Forms.DataGridView
    Friend WithEvents ControlBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ControlTableAdapter As APPCC2.APPCCDataSet1TableAdapters.ControlTableAdapter
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents BtnCancelar As System.Windows.Forms.Button
    Friend WithEvents BtnNuevo As System.Windows.Forms.Button
    Friend WithEvents LbResponsable As System.Windows.Forms.Label
    Friend WithEvents LbFecha As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents IdDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CodigoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DetalleDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BañoDeHombresDataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents BañoDeMujeresDataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents VestuarioDeHombresDataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents VestuarioDeMujeresDataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents ObservaciónDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
