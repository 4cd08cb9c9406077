<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmHS08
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmHS08))
        Me.LbResponsable = New System.Windows.Forms.Label
        Me.LbFecha = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.MeFecha = New System.Windows.Forms.MaskedTextBox
        Me.TxEx = New System.Windows.Forms.TextBox
        Me.TxTT = New System.Windows.Forms.TextBox
        Me.TxDur = New System.Windows.Forms.TextBox
        Me.TxLE = New System.Windows.Forms.TextBox
        Me.BtnNuevoEx = New System.Windows.Forms.Button
        Me.BtnAnterior = New System.Windows.Forms.Button
        Me.BtnSiguiente = New System.Windows.Forms.Button
        Me.Label8 = New System.Windows.Forms.Label
        Me.BtnModAsis = New System.Windows.Forms.Button
        Me.BtnSalir = New System.Windows.Forms.Button
        Me.BtnModEx = New System.Windows.Forms.Button
        Me.DgHS08 = New System.Windows.Forms.DataGridView
        Me.IdDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CodigoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.NombreDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DNIDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CargoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.AreaDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.AsistioDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.RazonesDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.BindingSource2 = New System.Windows.Forms.BindingSource(Me.components)
        Me.APPCCDataSet = New APPCC2.APPCCDataSet1
        Me.BindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.ExposicionTableAdapter = New APPCC2.APPCCDataSet1TableAdapters.ExposicionTableAdapter
        Me.HS08TableAdapter = New APPCC2.APPCCDataSet1TableAdapters.HS08TableAdapter
        CType(Me.DgHS08, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.APPCCDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LbResponsable
        '
        Me.LbResponsable.AutoSize = True
        Me.LbResponsable.Location = New System.Drawing.Point(13, 31)
        Me.LbResponsable.Name = "LbResponsable"
        Me.LbResponsable.Size = New System.Drawing.Size(39, 13)
        Me.LbResponsable.TabIndex = 9
        Me.LbResponsable.Text = "Label1"
        '
        'LbFecha
        '
        Me.LbFecha.AutoSize = True
        Me.LbFecha.Location = New System.Drawing.Point(13, 9)
        Me.LbFecha.Name = "LbFecha"
        Me.LbFecha.Size = New System.Drawing.Size(39, 13)
        Me.LbFecha.TabIndex = 8
        Me.LbFecha.Text = "Label1"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 53)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(268, 13)
        Me.Label1.TabIndex = 7
        Me.Label1.Text = "Permitirá llevar al día las capacitaciones que se imparta"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(8, 77)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(91, 18)
        Me.Label2.TabIndex = 10
        Me.Label2.Text = "Exposición"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(8, 111)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(37, 13)
        Me.Label3.TabIndex = 11
        Me.Label3.Text = "Fecha"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(8, 134)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(50, 13)
        Me.Label4.TabIndex = 12
        Me.Label4.Text = "Expositor"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(8, 160)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(84, 13)
        Me.Label5.TabIndex = 13
        Me.Label5.Text = "Temas Tratados"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(8, 186)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(50, 13)
        Me.Label6.TabIndex = 14
        Me.Label6.Text = "Duración"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(8, 212)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(99, 13)
        Me.Label7.TabIndex = 15
        Me.Label7.Text = "Lugar de Ejecución"
        '
        'MeFecha
        '
        Me.MeFecha.Enabled = False
        Me.MeFecha.Location = New System.Drawing.Point(116, 104)
        Me.MeFecha.Mask = "00/00/0000"
        Me.MeFecha.Name = "MeFecha"
        Me.MeFecha.Size = New System.Drawing.Size(81, 20)
        Me.MeFecha.TabIndex = 16
        Me.MeFecha.ValidatingType = GetType(Date)
        '
        'TxEx
        '
        Me.TxEx.Enabled = False
        Me.TxEx.Location = New System.Drawing.Point(116, 131)
        Me.TxEx.Name = "TxEx"
        Me.TxEx.Size = New System.Drawing.Size(235, 20)
        Me.TxEx.TabIndex = 17
        '
        'TxTT
        '
        Me.TxTT.Enabled = False
        Me.TxTT.Location = New System.Drawing.Point(116, 157)
        Me.TxTT.Name = "TxTT"
        Me.TxTT.Size = New System.Drawing.Size(235, 20)
        Me.TxTT.TabIndex = 18
        '
        'TxDur
        '
        Me.TxDur.Enabled = False
        Me.TxDur.Location = New System.Drawing.Point(116, 183)
        Me.TxDur.Name = "TxDur"
        Me.TxDur.Size = New System.Drawing.Size(118, 20)
        Me.TxDur.TabIndex = 19
        '
        'TxLE
        '
        Me.TxLE.Enabled = False
        Me.TxLE.Location = New System.Drawing.Point(116, 209)
        Me.TxLE.Name = "TxLE"
        Me.TxLE.Size = New System.Drawing.Size(235, 20)
        Me.TxLE.TabIndex = 20
        '
        'BtnNuevoEx
        '
        Me.BtnNuevoEx.Location = New System.Drawing.Point(370, 131)
        Me.BtnNuevoEx.Name = "BtnNuevoEx"
        Me.BtnNuevoEx.Size = New System.Drawing.Size(116, 35)
        Me.BtnNuevoEx.TabIndex = 21
        Me.BtnNuevoEx.Text = "&Nueva Exposición"
        Me.BtnNuevoEx.UseVisualStyleBackColor = True
        '
        'BtnAnterior
        '
        Me.BtnAnterior.Location = New System.Drawing.Point(370, 172)
        Me.BtnAnterior.Name = "BtnAnterior"
        Me.BtnAnterior.Size = New System.Drawing.Size(116, 35)
        Me.BtnAnterior.TabIndex = 22
        Me.BtnAnterior.Text = "&Anterior"
        Me.BtnAnterior.UseVisualStyleBackColor = True
        '
        'BtnSiguiente
        '
        Me.BtnSiguiente.Location = New System.Drawing.Point(492, 172)
        Me.BtnSiguiente.Name = "BtnSiguiente"
        Me.BtnSiguiente.Size = New System.Drawing.Size(123, 35)
        Me.BtnSiguiente.TabIndex = 23
        Me.BtnSiguiente.Text = "&Siguiente"
        Me.BtnSiguiente.UseVisualStyleBackColor = True
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(12, 248)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(80, 16)
        Me.Label8.TabIndex = 24
        Me.Label8.Text = "Asistentes"
        '
        'BtnModAsis
        '
        Me.BtnModAsis.Location = New System.Drawing.Point(98, 524)
        Me.BtnModAsis.Name = "BtnModAsis"
        Me.BtnModAsis.Size = New System.Drawing.Size(214, 38)
        Me.BtnModAsis.TabIndex = 26
        Me.BtnModAsis.Text = "&Modificar Asistencia"
        Me.BtnModAsis.UseVisualStyleBackColor = True
        '
        'BtnSalir
        '
        Me.BtnSalir.Location = New System.Drawing.Point(318, 525)
        Me.BtnSalir.Name = "BtnSalir"
        Me.BtnSalir.Size = New System.Drawing.Size(232, 38)
        Me.BtnSalir.TabIndex = 27
        Me.BtnSalir.Text = "&Salir"
        Me.BtnSalir.UseVisualStyleBackColor = True
        '
        'BtnModEx
        '
        Me.BtnModEx.Location = New System.Drawing.Point(492, 131)
        Me.BtnModEx.Name = "BtnModEx"
        Me.BtnModEx.Size = New System.Drawing.Size(123, 35)
        Me.BtnModEx.TabIndex = 28
        Me.BtnModEx.Text = "&Modificar Exposición"
        Me.BtnModEx.UseVisualStyleBackColor = True
        '
        'DgHS08
        '
        Me.DgHS08.AllowUserToAddRows = False
        Me.DgHS08.AutoGenerateColumns = False
        Me.DgHS08.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DgHS08.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DgHS08.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DgHS08.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IdDataGridViewTextBoxColumn, Me.CodigoDataGridViewTextBoxColumn, Me.NombreDataGridViewTextBoxColumn, Me.DNIDataGridViewTextBoxColumn, Me.CargoDataGridViewTextBoxColumn, Me.AreaDataGridViewTextBoxColumn, Me.AsistioDataGridViewCheckBoxColumn, Me.RazonesDataGridViewTextBoxColumn})
        Me.DgHS08.DataSource = Me.BindingSource2
        Me.DgHS08.Enabled = False
        Me.DgHS08.Location = New System.Drawing.Point(15, 272)
        Me.DgHS08.Name = "DgHS08"
        Me.DgHS08.RowHeadersWidth = 10
        Me.DgHS08.Size = New System.Drawing.Size(595, 247)
        Me.DgHS08.TabIndex = 29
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
        'NombreDataGridViewTextBoxColumn
        '
        Me.NombreDataGridViewTextBoxColumn.DataPropertyName = "Nombre"
        Me.NombreDataGridViewTextBoxColumn.HeaderText = "Nombre"
        Me.NombreDataGridViewTextBoxColumn.Name = "NombreDataGridViewTextBoxColumn"
        '
        'DNIDataGridViewTextBoxColumn
        '
        Me.DNIDataGridViewTextBoxColumn.DataPropertyName = "DNI"
        Me.DNIDataGridViewTextBoxColumn.HeaderText = "DNI"
        Me.DNIDataGridViewTextBoxColumn.MaxInputLength = 8
        Me.DNIDataGridViewTextBoxColumn.Name = "DNIDataGridViewTextBoxColumn"
        '
        'CargoDataGridViewTextBoxColumn
        '
        Me.CargoDataGridViewTextBoxColumn.DataPropertyName = "Cargo"
        Me.CargoDataGridViewTextBoxColumn.HeaderText = "Cargo"
        Me.CargoDataGridViewTextBoxColumn.Name = "CargoDataGridViewTextBoxColumn"
        '
        'AreaDataGridViewTextBoxColumn
        '
        Me.AreaDataGridViewTextBoxColumn.DataPropertyName = "Area"
        Me.AreaDataGridViewTextBoxColumn.HeaderText = "Area"
        Me.AreaDataGridViewTextBoxColumn.Name = "AreaDataGridViewTextBoxColumn"
        '
        'AsistioDataGridViewCheckBoxColumn
        '
        Me.AsistioDataGridViewCheckBoxColumn.DataPropertyName = "Asistio"
        Me.AsistioDataGridViewCheckBoxColumn.HeaderText = "Asistio"
        Me.AsistioDataGridViewCheckBoxColumn.Name = "AsistioDataGridViewCheckBoxColumn"
        '
        'RazonesDataGridViewTextBoxColumn
        '
        Me.RazonesDataGridViewTextBoxColumn.DataPropertyName = "Razones"
        Me.RazonesDataGridViewTextBoxColumn.HeaderText = "No asistio por"
        Me.RazonesDataGridViewTextBoxColumn.Name = "RazonesDataGridViewTextBoxColumn"
        '
        'BindingSource2
        '
        Me.BindingSource2.DataMember = "HS08"
        Me.BindingSource2.DataSource = Me.APPCCDataSet
        '
        'APPCCDataSet
        '
        Me.APPCCDataSet.DataSetName = "APPCCDataSet"
        Me.APPCCDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'BindingSource1
        '
        Me.BindingSource1.DataMember = "Exposicion"
        Me.BindingSource1.DataSource = Me.APPCCDataSet
        '
        'ExposicionTableAdapter
        '
        Me.ExposicionTableAdapter.ClearBeforeFill = True
        '
        'HS08TableAdapter
        '
        Me.HS08TableAdapter.ClearBeforeFill = True
        '
        'FrmHS08
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(619, 574)
        Me.ControlBox = False
        Me.Controls.Add(Me.DgHS08)
        Me.Controls.Add(Me.BtnModEx)
        Me.Controls.Add(Me.BtnSalir)
        Me.Controls.Add(Me.BtnModAsis)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.BtnSiguiente)
        Me.Controls.Add(Me.BtnAnterior)
        Me.Controls.Add(Me.BtnNuevoEx)
        Me.Controls.Add(Me.TxLE)
        Me.Controls.Add(Me.TxDur)
        Me.Controls.Add(Me.TxTT)
        Me.Controls.Add(Me.TxEx)
        Me.Controls.Add(Me.MeFecha)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.LbResponsable)
        Me.Controls.Add(Me.LbFecha)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "FrmHS08"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Capacitación del Personal"
        CType(Me.DgHS08, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.APPCCDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LbResponsable As System.Windows.Forms.Label
    Friend WithEvents LbFecha As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents MeFecha As System.Windows.Forms.MaskedTextBox
    Friend WithEvents TxEx As System.Windows.Forms.TextBox
    Friend WithEvents TxTT As System.Windows.Forms.TextBox
    Friend WithEvents TxDur As System.Windows.Forms.TextBox
    Friend WithEvents TxLE As System.Windows.Forms.TextBox
    Friend WithEvents BtnNuevoEx As System.Windows.Forms.Button
    Friend WithEvents BtnAnterior As System.Windows.Forms.Button
    Friend WithEvents BtnSiguiente As System.Windows.Forms.Button
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents BtnModAsis As System.Windows.Forms.Button
    Friend WithEvents BtnSalir As System.Windows.Forms.Button
    Friend WithEvents BtnModEx As System.Windows.Forms.Button
    Friend WithEvents BindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents APPCCDataSet As APPCC2.APPCCDataSet1
    Friend WithEvents ExposicionTableAdapter As APPCC2.APPCCDataSet1TableAdapters.ExposicionTableAdapter
    Friend WithEvents BindingSource2 As System.Windows.Forms.BindingSource
    Friend WithEvents DgHS08 As System.Windows.Forms.DataGridView
    Friend WithEvents HS08TableAdapter As APPCC2.APPCCDataSet1TableAdapters.HS08TableAdapter
    Friend WithEvents IdDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CodigoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NombreDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DNIDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CargoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AreaDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AsistioDataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents RazonesDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
