<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmViHS04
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
Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmViHS04))
Me.Label3 = New System.Windows.Forms.Label()
Me.LbResponsable = New System.Windows.Forms.Label()
Me.LbFecha = New System.Windows.Forms.Label()
Me.Label1 = New System.Windows.Forms.Label()
Me.AppccDataSet = New APPCC2.APPCCDataSet1()
Me.DGHEU1 = New System.Windows.Forms.DataGridView()
Me.IdDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
Me.CodigoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
Me.DetalleDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
Me.SatisfactorioDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
Me.ObservaciónDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
Me.BindingSource = New System.Windows.Forms.BindingSource(Me.components)
Me.ControlBindingSource = New System.Windows.Forms.BindingSource(Me.components)
Me.HS04TableAdapter = New APPCC2.APPCCDataSet1TableAdapters.HS04TableAdapter()
Me.ControlTableAdapter = New APPCC2.APPCCDataSet1TableAdapters.ControlTableAdapter()
Me.Label2 = New System.Windows.Forms.Label()
Me.TxMeCo = New System.Windows.Forms.TextBox()
Me.BtnCancelar = New System.Windows.Forms.Button()
Me.BtnVisar = New System.Windows.Forms.Button()
CType(Me.AppccDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.DGHEU1, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.ControlBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
Me.SuspendLayout()
'
'Label3
'
Me.Label3.AutoSize = True
Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.Label3.Location = New System.Drawing.Point(12, 83)
Me.Label3.Name = "Label3"
Me.Label3.Size = New System.Drawing.Size(226, 16)
Me.Label3.TabIndex = 58
Me.Label3.Text = "ALMACEN DE MATERIA PRIMA"
'
'LbResponsable
'
Me.LbResponsable.AutoSize = True
Me.LbResponsable.Location = New System.Drawing.Point(11, 31)
Me.LbResponsable.Name = "LbResponsable"
Me.LbResponsable.Size = New System.Drawing.Size(39, 13)
Me.LbResponsable.TabIndex = 57
Me.LbResponsable.Text = "Label1"
'
'LbFecha
'
Me.LbFecha.AutoSize = True
Me.LbFecha.Location = New System.Drawing.Point(11, 9)
Me.LbFecha.Name = "LbFecha"
Me.LbFecha.Size = New System.Drawing.Size(39, 13)
Me.LbFecha.TabIndex = 56
Me.LbFecha.Text = "Label1"
'
'Label1
'
Me.Label1.AutoSize = True
Me.Label1.Location = New System.Drawing.Point(11, 56)
Me.Label1.Name = "Label1"
Me.Label1.Size = New System.Drawing.Size(266, 13)
Me.Label1.TabIndex = 55
Me.Label1.Text = "Contempla los cuidados para un adecuado almacenaje"
'
'AppccDataSet
'
Me.AppccDataSet.DataSetName = "APPCCDataSet"
Me.AppccDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
'
'DGHEU1
'
Me.DGHEU1.AllowUserToAddRows = False
Me.DGHEU1.AllowUserToDeleteRows = False
Me.DGHEU1.AutoGenerateColumns = False
Me.DGHEU1.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
Me.DGHEU1.BorderStyle = System.Windows.Forms.BorderStyle.None
Me.DGHEU1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
Me.DGHEU1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IdDataGridViewTextBoxColumn, Me.CodigoDataGridViewTextBoxColumn, Me.DetalleDataGridViewTextBoxColumn, Me.SatisfactorioDataGridViewCheckBoxColumn, Me.ObservaciónDataGridViewTextBoxColumn})
Me.DGHEU1.DataSource = Me.BindingSource
Me.DGHEU1.Location = New System.Drawing.Point(12, 102)
Me.DGHEU1.Name = "DGHEU1"
Me.DGHEU1.ReadOnly = True
Me.DGHEU1.RowHeadersWidth = 10
Me.DGHEU1.Size = New System.Drawing.Size(472, 332)
Me.DGHEU1.TabIndex = 59
'
'IdDataGridViewTextBoxColumn
'
Me.IdDataGridViewTextBoxColumn.DataPropertyName = "Id"
Me.IdDataGridViewTextBoxColumn.HeaderText = "Id"
Me.IdDataGridViewTextBoxColumn.Name = "IdDataGridViewTextBoxColumn"
Me.IdDataGridViewTextBoxColumn.ReadOnly = True
Me.IdDataGridViewTextBoxColumn.Visible = False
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
'BindingSource
'
Me.BindingSource.DataMember = "HS04"
Me.BindingSource.DataSource = Me.AppccDataSet
'
'ControlBindingSource
'
Me.ControlBindingSource.DataMember = "Control"
Me.ControlBindingSource.DataSource = Me.AppccDataSet
'
'HS04TableAdapter
'
Me.HS04TableAdapter.ClearBeforeFill = True
'
'ControlTableAdapter
'
Me.ControlTableAdapter.ClearBeforeFill = True
'
'Label2
'
Me.Label2.AutoSize = True
Me.Label2.Location = New System.Drawing.Point(13, 437)
Me.Label2.Name = "Label2"
Me.Label2.Size = New System.Drawing.Size(93, 13)
Me.Label2.TabIndex = 63
Me.Label2.Text = "Medida Correctiva"
'
'TxMeCo
'
Me.TxMeCo.Enabled = False
Me.TxMeCo.Location = New System.Drawing.Point(12, 453)
Me.TxMeCo.Multiline = True
Me.TxMeCo.Name = "TxMeCo"
Me.TxMeCo.Size = New System.Drawing.Size(469, 49)
Me.TxMeCo.TabIndex = 62
'
'BtnCancelar
'
Me.BtnCancelar.Location = New System.Drawing.Point(247, 508)
Me.BtnCancelar.Name = "BtnCancelar"
Me.BtnCancelar.Size = New System.Drawing.Size(234, 32)
Me.BtnCancelar.TabIndex = 61
Me.BtnCancelar.Text = "&Cerrar"
Me.BtnCancelar.UseVisualStyleBackColor = True
'
'BtnVisar
'
Me.BtnVisar.Location = New System.Drawing.Point(12, 508)
Me.BtnVisar.Name = "BtnVisar"
Me.BtnVisar.Size = New System.Drawing.Size(229, 33)
Me.BtnVisar.TabIndex = 60
Me.BtnVisar.Text = "&Visar"
Me.BtnVisar.UseVisualStyleBackColor = True
'
'FrmViHS04
'
Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
Me.ClientSize = New System.Drawing.Size(493, 543)
Me.ControlBox = False
Me.Controls.Add(Me.Label2)
Me.Controls.Add(Me.TxMeCo)
Me.Controls.Add(Me.BtnCancelar)
Me.Controls.Add(Me.BtnVisar)
Me.Controls.Add(Me.DGHEU1)
Me.Controls.Add(Me.Label3)
Me.Controls.Add(Me.LbResponsable)
Me.Controls.Add(Me.LbFecha)
Me.Controls.Add(Me.Label1)
Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
Me.MaximizeBox = False
Me.Name = "FrmViHS04"
Me.ShowInTaskbar = False
Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
Me.Text = "Visado de Verificación de las Condiciones Higiénicas de los Almacenes"
CType(Me.AppccDataSet, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.DGHEU1, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.ControlBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
Me.ResumeLayout(False)
Me.PerformLayout()

End Sub
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents LbResponsable As System.Windows.Forms.Label
    Friend WithEvents LbFecha As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents AppccDataSet As APPCC2.APPCCDataSet1
    Friend WithEvents DGHEU1 As System.Windows.Forms.DataGridView
    Friend WithEvents IdDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CodigoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DetalleDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SatisfactorioDataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents ObservaciónDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ControlBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents HS04TableAdapter As APPCC2.APPCCDataSet1TableAdapters.HS04TableAdapter
    Friend WithEvents ControlTableAdapter As APPCC2.APPCCDataSet1TableAdapters.ControlTableAdapter
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TxMeCo As System.Windows.Forms.TextBox
    Friend WithEvents BtnCancelar As System.Windows.Forms.Button
    Friend WithEvents BtnVisar As System.Windows.Forms.Button
End Class
