<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmViHS16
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmViHS16))
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.IdDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DetalleDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SatisfactorioDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.NecesitaADataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MedidaCorrectiva = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CodigoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.APPCCDataSet = New APPCC2.APPCCDataSet1()
        Me.HS16TableAdapter = New APPCC2.APPCCDataSet1TableAdapters.HS16TableAdapter()
        Me.LbFecha = New System.Windows.Forms.Label()
        Me.ControlBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LbResponsable = New System.Windows.Forms.Label()
        Me.ControlTableAdapter = New APPCC2.APPCCDataSet1TableAdapters.ControlTableAdapter()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TxP = New System.Windows.Forms.TextBox()
        Me.Txr = New System.Windows.Forms.TextBox()
        Me.TxMeCo = New System.Windows.Forms.TextBox()
        Me.BtnVisar = New System.Windows.Forms.Button()
        Me.BtnCancelar = New System.Windows.Forms.Button()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.APPCCDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ControlBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DataGridView1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IdDataGridViewTextBoxColumn, Me.DetalleDataGridViewTextBoxColumn, Me.SatisfactorioDataGridViewCheckBoxColumn, Me.NecesitaADataGridViewTextBoxColumn, Me.MedidaCorrectiva, Me.CodigoDataGridViewTextBoxColumn})
        Me.DataGridView1.DataSource = Me.BindingSource1
        Me.DataGridView1.Location = New System.Drawing.Point(6, 77)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.RowHeadersWidth = 10
        Me.DataGridView1.RowTemplate.DefaultCellStyle.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView1.Size = New System.Drawing.Size(636, 328)
        Me.DataGridView1.TabIndex = 19
        '
        'IdDataGridViewTextBoxColumn
        '
        Me.IdDataGridViewTextBoxColumn.DataPropertyName = "Id"
        Me.IdDataGridViewTextBoxColumn.HeaderText = "Id"
        Me.IdDataGridViewTextBoxColumn.Name = "IdDataGridViewTextBoxColumn"
        Me.IdDataGridViewTextBoxColumn.ReadOnly = True
        Me.IdDataGridViewTextBoxColumn.Visible = False
        '
        'DetalleDataGridViewTextBoxColumn
        '
        Me.DetalleDataGridViewTextBoxColumn.DataPropertyName = "Detalle"
        Me.DetalleDataGridViewTextBoxColumn.HeaderText = "Detalle"
        Me.DetalleDataGridViewTextBoxColumn.MaxInputLength = 999999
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
        'NecesitaADataGridViewTextBoxColumn
        '
        Me.NecesitaADataGridViewTextBoxColumn.DataPropertyName = "NecesitaA"
        Me.NecesitaADataGridViewTextBoxColumn.HeaderText = "Necesita Atención"
        Me.NecesitaADataGridViewTextBoxColumn.Name = "NecesitaADataGridViewTextBoxColumn"
        Me.NecesitaADataGridViewTextBoxColumn.ReadOnly = True
        '
        'MedidaCorrectiva
        '
        Me.MedidaCorrectiva.DataPropertyName = "MedidaCorrectiva"
        Me.MedidaCorrectiva.HeaderText = "Medida Correctiva"
        Me.MedidaCorrectiva.Name = "MedidaCorrectiva"
        Me.MedidaCorrectiva.ReadOnly = True
        '
        'CodigoDataGridViewTextBoxColumn
        '
        Me.CodigoDataGridViewTextBoxColumn.DataPropertyName = "Codigo"
        Me.CodigoDataGridViewTextBoxColumn.HeaderText = "Codigo"
        Me.CodigoDataGridViewTextBoxColumn.Name = "CodigoDataGridViewTextBoxColumn"
        Me.CodigoDataGridViewTextBoxColumn.ReadOnly = True
        Me.CodigoDataGridViewTextBoxColumn.Visible = False
        '
        'BindingSource1
        '
        Me.BindingSource1.DataMember = "HS16"
        Me.BindingSource1.DataSource = Me.APPCCDataSet
        '
        'APPCCDataSet
        '
        Me.APPCCDataSet.DataSetName = "APPCCDataSet"
        Me.APPCCDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'HS16TableAdapter
        '
        Me.HS16TableAdapter.ClearBeforeFill = True
        '
        'LbFecha
        '
        Me.LbFecha.AutoSize = True
        Me.LbFecha.BackColor = System.Drawing.Color.Transparent
        Me.LbFecha.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LbFecha.Location = New System.Drawing.Point(12, 9)
        Me.LbFecha.Name = "LbFecha"
        Me.LbFecha.Size = New System.Drawing.Size(39, 13)
        Me.LbFecha.TabIndex = 20
        Me.LbFecha.Text = "Label1"
        '
        'ControlBindingSource
        '
        Me.ControlBindingSource.DataMember = "Control"
        Me.ControlBindingSource.DataSource = Me.APPCCDataSet
        '
        'LbResponsable
        '
        Me.LbResponsable.AutoSize = True
        Me.LbResponsable.BackColor = System.Drawing.Color.Transparent
        Me.LbResponsable.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LbResponsable.Location = New System.Drawing.Point(12, 29)
        Me.LbResponsable.Name = "LbResponsable"
        Me.LbResponsable.Size = New System.Drawing.Size(39, 13)
        Me.LbResponsable.TabIndex = 21
        Me.LbResponsable.Text = "Label1"
        '
        'ControlTableAdapter
        '
        Me.ControlTableAdapter.ClearBeforeFill = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(8, 53)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(63, 20)
        Me.Label1.TabIndex = 22
        Me.Label1.Text = "Label1"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(9, 556)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(93, 13)
        Me.Label2.TabIndex = 23
        Me.Label2.Text = "Medida Correctiva"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(10, 414)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(50, 13)
        Me.Label3.TabIndex = 24
        Me.Label3.Text = "Pregunta"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(9, 494)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(58, 13)
        Me.Label4.TabIndex = 25
        Me.Label4.Text = "Respuesta"
        '
        'TxP
        '
        Me.TxP.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.TxP.Location = New System.Drawing.Point(117, 411)
        Me.TxP.Multiline = True
        Me.TxP.Name = "TxP"
        Me.TxP.ReadOnly = True
        Me.TxP.Size = New System.Drawing.Size(350, 80)
        Me.TxP.TabIndex = 26
        '
        'Txr
        '
        Me.Txr.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Txr.Location = New System.Drawing.Point(117, 496)
        Me.Txr.Multiline = True
        Me.Txr.Name = "Txr"
        Me.Txr.ReadOnly = True
        Me.Txr.Size = New System.Drawing.Size(350, 50)
        Me.Txr.TabIndex = 27
        '
        'TxMeCo
        '
        Me.TxMeCo.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.TxMeCo.Location = New System.Drawing.Point(117, 553)
        Me.TxMeCo.Multiline = True
        Me.TxMeCo.Name = "TxMeCo"
        Me.TxMeCo.ReadOnly = True
        Me.TxMeCo.Size = New System.Drawing.Size(350, 66)
        Me.TxMeCo.TabIndex = 28
        '
        'BtnVisar
        '
        Me.BtnVisar.Location = New System.Drawing.Point(473, 411)
        Me.BtnVisar.Name = "BtnVisar"
        Me.BtnVisar.Size = New System.Drawing.Size(160, 37)
        Me.BtnVisar.TabIndex = 29
        Me.BtnVisar.Text = "&Visar o Modificar visado"
        Me.BtnVisar.UseVisualStyleBackColor = True
        '
        'BtnCancelar
        '
        Me.BtnCancelar.Location = New System.Drawing.Point(473, 454)
        Me.BtnCancelar.Name = "BtnCancelar"
        Me.BtnCancelar.Size = New System.Drawing.Size(160, 37)
        Me.BtnCancelar.TabIndex = 30
        Me.BtnCancelar.Text = "&Cerrar"
        Me.BtnCancelar.UseVisualStyleBackColor = True
        '
        'FrmViHS16
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(648, 632)
        Me.ControlBox = False
        Me.Controls.Add(Me.BtnCancelar)
        Me.Controls.Add(Me.BtnVisar)
        Me.Controls.Add(Me.TxMeCo)
        Me.Controls.Add(Me.Txr)
        Me.Controls.Add(Me.TxP)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.LbFecha)
        Me.Controls.Add(Me.LbResponsable)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "FrmViHS16"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Visado de autoinspección de planta"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.APPCCDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ControlBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents BindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents APPCCDataSet As APPCC2.APPCCDataSet1
    Friend WithEvents HS16TableAdapter As APPCC2.APPCCDataSet1TableAdapters.HS16TableAdapter
    Friend WithEvents LbFecha As System.Windows.Forms.Label
    Friend WithEvents ControlBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents LbResponsable As System.Windows.Forms.Label
    Friend WithEvents ControlTableAdapter As APPCC2.APPCCDataSet1TableAdapters.ControlTableAdapter
    Friend WithEvents IdDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DetalleDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SatisfactorioDataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents NecesitaADataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MedidaCorrectiva As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CodigoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TxP As System.Windows.Forms.TextBox
    Friend WithEvents Txr As System.Windows.Forms.TextBox
    Friend WithEvents TxMeCo As System.Windows.Forms.TextBox
    Friend WithEvents BtnVisar As System.Windows.Forms.Button
    Friend WithEvents BtnCancelar As System.Windows.Forms.Button
End Class
