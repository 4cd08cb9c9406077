<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmHS16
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

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmHS16))
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.DataGridView1 = New System.Windows.Forms.DataGridView
        Me.IdDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DetalleDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SatisfactorioDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.NecesitaADataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CodigoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.BindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.APPCCDataSet = New APPCC2.APPCCDataSet1
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.DataGridView2 = New System.Windows.Forms.DataGridView
        Me.IdDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DetalleDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SatisfactorioDataGridViewCheckBoxColumn1 = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.NecesitaADataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CodigoDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.MedidaCorrectivaDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.BindingSource2 = New System.Windows.Forms.BindingSource(Me.components)
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.DataGridView3 = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewCheckBoxColumn2 = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.BindingSource3 = New System.Windows.Forms.BindingSource(Me.components)
        Me.TabPage4 = New System.Windows.Forms.TabPage
        Me.DataGridView4 = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewCheckBoxColumn3 = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.BindingSource4 = New System.Windows.Forms.BindingSource(Me.components)
        Me.TabPage5 = New System.Windows.Forms.TabPage
        Me.DataGridView5 = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewCheckBoxColumn4 = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.BindingSource5 = New System.Windows.Forms.BindingSource(Me.components)
        Me.TabPage6 = New System.Windows.Forms.TabPage
        Me.DataGridView6 = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn17 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn18 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewCheckBoxColumn5 = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.DataGridViewTextBoxColumn19 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn20 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.BindingSource6 = New System.Windows.Forms.BindingSource(Me.components)
        Me.TabPage7 = New System.Windows.Forms.TabPage
        Me.DataGridView7 = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn21 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn22 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewCheckBoxColumn6 = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.DataGridViewTextBoxColumn23 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn24 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.BindingSource7 = New System.Windows.Forms.BindingSource(Me.components)
        Me.TabPage8 = New System.Windows.Forms.TabPage
        Me.DataGridView8 = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn25 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn26 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewCheckBoxColumn7 = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.DataGridViewTextBoxColumn27 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn28 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.BindingSource8 = New System.Windows.Forms.BindingSource(Me.components)
        Me.TabPage9 = New System.Windows.Forms.TabPage
        Me.DataGridView9 = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn29 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn30 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewCheckBoxColumn8 = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.DataGridViewTextBoxColumn31 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn32 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.BindingSource9 = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label1 = New System.Windows.Forms.Label
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.BtnNuevo = New System.Windows.Forms.Button
        Me.BtnCancelar = New System.Windows.Forms.Button
        Me.BtnA = New System.Windows.Forms.Button
        Me.BtnS = New System.Windows.Forms.Button
        Me.LbResponsable = New System.Windows.Forms.Label
        Me.LbFecha = New System.Windows.Forms.Label
        Me.ControlBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ControlTableAdapter = New APPCC2.APPCCDataSet1TableAdapters.ControlTableAdapter
        Me.HS16TableAdapter = New APPCC2.APPCCDataSet1TableAdapters.HS16TableAdapter
        Me.Button1 = New System.Windows.Forms.Button
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.APPCCDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage3.SuspendLayout()
        CType(Me.DataGridView3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage4.SuspendLayout()
        CType(Me.DataGridView4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage5.SuspendLayout()
        CType(Me.DataGridView5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage6.SuspendLayout()
        CType(Me.DataGridView6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage7.SuspendLayout()
        CType(Me.DataGridView7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage8.SuspendLayout()
        CType(Me.DataGridView8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage9.SuspendLayout()
        CType(Me.DataGridView9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ControlBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        'TabControl1
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Controls.Add(Me.TabPage6)
        Me.TabControl1.Controls.Add(Me.TabPage7)
        Me.TabControl1.Controls.Add(Me.TabPage8)
        Me.TabControl1.Controls.Add(Me.TabPage9)
        Me.TabControl1.Location = New System.Drawing.Point(9, 49)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(493, 520)
        Me.TabControl1.TabIndex = 0
        'TabPage1
        Me.TabPage1.BackColor = System.Drawing.Color.Black
        Me.TabPage1.Controls.Add(Me.DataGridView1)
        Me.TabPage1.ForeColor = System.Drawing.Color.Black
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(485, 494)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "VIAS DE ACCESO, ZONA DE DESPERDICIOS Y ALREDEDORES"
        Me.TabPage1.UseVisualStyleBackColor = True
        'DataGridView1
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IdDataGridViewTextBoxColumn, Me.DetalleDataGridViewTextBoxColumn, Me.SatisfactorioDataGridViewCheckBoxColumn, Me.NecesitaADataGridViewTextBoxColumn, Me.CodigoDataGridViewTextBoxColumn})
        Me.DataGridView1.DataSource = Me.BindingSource1
        Me.DataGridView1.Location = New System.Drawing.Point(9, 9)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.RowHeadersWidth = 10
        Me.DataGridView1.RowTemplate.DefaultCellStyle.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView1.Size = New System.Drawing.Size(470, 440)
        Me.DataGridView1.TabIndex = 0
        'IdDataGridViewTextBoxColumn
        Me.IdDataGridViewTextBoxColumn.DataPropertyName = "Id"
        Me.IdDataGridViewTextBoxColumn.HeaderText = "Id"
        Me.IdDataGridViewTextBoxColumn.Name = "IdDataGridViewTextBoxColumn"
        Me.IdDataGridViewTextBoxColumn.ReadOnly = True
        Me.IdDataGridViewTextBoxColumn.Visible = False
        'DetalleDataGridViewTextBoxColumn
        Me.DetalleDataGridViewTextBoxColumn.DataPropertyName = "Detalle"
        Me.DetalleDataGridViewTextBoxColumn.FillWeight = 117.3913!
        Me.DetalleDataGridViewTextBoxColumn.HeaderText = "Detalle"
        Me.DetalleDataGridViewTextBoxColumn.MaxInputLength = 999999
        Me.DetalleDataGridViewTextBoxColumn.Name = "DetalleDataGridViewTextBoxColumn"
        Me.DetalleDataGridViewTextBoxColumn.ReadOnly = True
        Me.DetalleDataGridViewTextBoxColumn.Width = 180
        'SatisfactorioDataGridViewCheckBoxColumn
        Me.SatisfactorioDataGridViewCheckBoxColumn.DataPropertyName = "Satisfactorio"
        Me.SatisfactorioDataGridViewCheckBoxColumn.FillWeight = 44.17316!
        Me.SatisfactorioDataGridViewCheckBoxColumn.HeaderText = "Satisfactorio"
        Me.SatisfactorioDataGridViewCheckBoxColumn.Name = "SatisfactorioDataGridViewCheckBoxColumn"
        Me.SatisfactorioDataGridViewCheckBoxColumn.ReadOnly = True
        Me.SatisfactorioDataGridViewCheckBoxColumn.Width = 68
        'NecesitaADataGridViewTextBoxColumn
        Me.NecesitaADataGridViewTextBoxColumn.DataPropertyName = "NecesitaA"
        Me.NecesitaADataGridViewTextBoxColumn.FillWeight = 138.4355!
        Me.NecesitaADataGridViewTextBoxColumn.HeaderText = "Necesita Atención"
        Me.NecesitaADataGridViewTextBoxColumn.Name = "NecesitaADataGridViewTextBoxColumn"
        Me.NecesitaADataGridViewTextBoxColumn.ReadOnly = True
        Me.NecesitaADataGridViewTextBoxColumn.Width = 212
        'CodigoDataGridViewTextBoxColumn
        Me.CodigoDataGridViewTextBoxColumn.DataPropertyName = "Codigo"
        Me.CodigoDataGridViewTextBoxColumn.HeaderText = "Codigo"
        Me.CodigoDataGridViewTextBoxColumn.Name = "CodigoDataGridViewTextBoxColumn"
        Me.CodigoDataGridViewTextBoxColumn.ReadOnly = True
        Me.CodigoDataGridViewTextBoxColumn.Visible = False
        'BindingSource1
        Me.BindingSource1.DataMember = "HS16"
        Me.BindingSource1.DataSource = Me.APPCCDataSet
        'APPCCDataSet
        Me.APPCCDataSet.DataSetName = "APPCCDataSet"
        Me.APPCCDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        'TabPage2
        Me.TabPage2.BackColor = System.Drawing.SystemColors.ControlText
        Me.TabPage2.Controls.Add(Me.DataGridView2)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(485, 494)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "SERVICIOS HIGIÉNICOS Y VESTIDORES"
        Me.TabPage2.UseVisualStyleBackColor = True
        'DataGridView2
        Me.DataGridView2.AllowUserToAddRows = False
        Me.DataGridView2.AllowUserToDeleteRows = False
        Me.DataGridView2.AutoGenerateColumns = False
        Me.DataGridView2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DataGridView2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IdDataGridViewTextBoxColumn1, Me.DetalleDataGridViewTextBoxColumn1, Me.SatisfactorioDataGridViewCheckBoxColumn1, Me.NecesitaADataGridViewTextBoxColumn1, Me.CodigoDataGridViewTextBoxColumn1, Me.MedidaCorrectivaDataGridViewTextBoxColumn})
        Me.DataGridView2.DataSource = Me.BindingSource2
        Me.DataGridView2.Location = New System.Drawing.Point(9, 9)
        Me.DataGridView2.Name = "DataGridView2"
        Me.DataGridView2.ReadOnly = True
        Me.DataGridView2.RowHeadersWidth = 10
        Me.DataGridView2.RowTemplate.DefaultCellStyle.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView2.Size = New System.Drawing.Size(470, 440)
        Me.DataGridView2.TabIndex = 1
        'IdDataGridViewTextBoxColumn1
        Me.IdDataGridViewTextBoxColumn1.DataPropertyName = "Id"
        Me.IdDataGridViewTextBoxColumn1.HeaderText = "Id"
        Me.IdDataGridViewTextBoxColumn1.Name = "IdDataGridViewTextBoxColumn1"
        Me.IdDataGridViewTextBoxColumn1.ReadOnly = True
        Me.IdDataGridViewTextBoxColumn1.Visible = False
        'DetalleDataGridViewTextBoxColumn1
        Me.DetalleDataGridViewTextBoxColumn1.DataPropertyName = "Detalle"
        Me.DetalleDataGridViewTextBoxColumn1.HeaderText = "Detalle"
        Me.DetalleDataGridViewTextBoxColumn1.Name = "DetalleDataGridViewTextBoxColumn1"
        Me.DetalleDataGridViewTextBoxColumn1.ReadOnly = True
        Me.DetalleDataGridViewTextBoxColumn1.Width = 208
        'SatisfactorioDataGridViewCheckBoxColumn1
        Me.SatisfactorioDataGridViewCheckBoxColumn1.DataPropertyName = "Satisfactorio"
        Me.SatisfactorioDataGridViewCheckBoxColumn1.HeaderText = "Satisfactorio"
        Me.SatisfactorioDataGridViewCheckBoxColumn1.Name = "SatisfactorioDataGridViewCheckBoxColumn1"
        Me.SatisfactorioDataGridViewCheckBoxColumn1.ReadOnly = True
        Me.SatisfactorioDataGridViewCheckBoxColumn1.Width = 70
        'NecesitaADataGridViewTextBoxColumn1
        Me.NecesitaADataGridViewTextBoxColumn1.DataPropertyName = "NecesitaA"
        Me.NecesitaADataGridViewTextBoxColumn1.HeaderText = "Necesita Atención"
        Me.NecesitaADataGridViewTextBoxColumn1.Name = "NecesitaADataGridViewTextBoxColumn1"
        Me.NecesitaADataGridViewTextBoxColumn1.ReadOnly = True
        Me.NecesitaADataGridViewTextBoxColumn1.Width = 180
        'CodigoDataGridViewTextBoxColumn1
        Me.CodigoDataGridViewTextBoxColumn1.DataPropertyName = "Codigo"
        Me.CodigoDataGridViewTextBoxColumn1.HeaderText = "Codigo"
        Me.CodigoDataGridViewTextBoxColumn1.Name = "CodigoDataGridViewTextBoxColumn1"
        Me.CodigoDataGridViewTextBoxColumn1.ReadOnly = True
        Me.CodigoDataGridViewTextBoxColumn1.Visible = False
        'MedidaCorrectivaDataGridViewTextBoxColumn
        Me.MedidaCorrectivaDataGridViewTextBoxColumn.DataPropertyName = "MedidaCorrectiva"
        Me.MedidaCorrectivaDataGridViewTextBoxColumn.HeaderText = "MedidaCorrectiva"
        Me.MedidaCorrectivaDataGridViewTextBoxColumn.Name = "MedidaCorrectivaDataGridViewTextBoxColumn"
        Me.MedidaCorrectivaDataGridViewTextBoxColumn.ReadOnly = True
        Me.MedidaCorrectivaDataGridViewTextBoxColumn.Visible = False
        'BindingSource2
        Me.BindingSource2.DataMember = "HS16"
        Me.BindingSource2.DataSource = Me.APPCCDataSet
        'TabPage3
        Me.TabPage3.BackColor = System.Drawing.Color.Black
        Me.TabPage3.Controls.Add(Me.DataGridView3)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(485, 494)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "MANTENIMIENTO DE LAS INSTALACIONES"
        Me.TabPage3.UseVisualStyleBackColor = True
        'DataGridView3
        Me.DataGridView3.AllowUserToAddRows = False
        Me.DataGridView3.AllowUserToDeleteRows = False
        Me.DataGridView3.AutoGenerateColumns = False
        Me.DataGridView3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DataGridView3.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView3.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewCheckBoxColumn2, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8})
        Me.DataGridView3.DataSource = Me.BindingSource3
        Me.DataGridView3.Location = New System.Drawing.Point(9, 9)
        Me.DataGridView3.Name = "DataGridView3"
        Me.DataGridView3.ReadOnly = True
        Me.DataGridView3.RowHeadersWidth = 10
        Me.DataGridView3.RowTemplate.DefaultCellStyle.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView3.Size = New System.Drawing.Size(470, 440)
        Me.DataGridView3.TabIndex = 1
        'DataGridViewTextBoxColumn5
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "Id"
        Me.DataGridViewTextBoxColumn5.HeaderText = "Id"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        Me.DataGridViewTextBoxColumn5.Visible = False
        'DataGridViewTextBoxColumn6
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "Detalle"
        Me.DataGridViewTextBoxColumn6.HeaderText = "Detalle"
        Me.DataGridViewTextBoxColumn6.MaxInputLength = 999999
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        Me.DataGridViewTextBoxColumn6.Width = 168
        'DataGridViewCheckBoxColumn2
        Me.DataGridViewCheckBoxColumn2.DataPropertyName = "Satisfactorio"
        Me.DataGridViewCheckBoxColumn2.HeaderText = "Satisfactorio"
        Me.DataGridViewCheckBoxColumn2.Name = "DataGridViewCheckBoxColumn2"
        Me.DataGridViewCheckBoxColumn2.ReadOnly = True
        Me.DataGridViewCheckBoxColumn2.Width = 70
        'DataGridViewTextBoxColumn7
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "NecesitaA"
        Me.DataGridViewTextBoxColumn7.HeaderText = "Necesita Atención"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        Me.DataGridViewTextBoxColumn7.Width = 220
        'DataGridViewTextBoxColumn8
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "Codigo"
        Me.DataGridViewTextBoxColumn8.HeaderText = "Codigo"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        Me.DataGridViewTextBoxColumn8.Visible = False
        'BindingSource3
        Me.BindingSource3.DataMember = "HS16"
        Me.BindingSource3.DataSource = Me.APPCCDataSet
        'TabPage4
        Me.TabPage4.BackColor = System.Drawing.Color.Black
        Me.TabPage4.Controls.Add(Me.DataGridView4)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(485, 494)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "ABASTECIMIENTO DE AGUA Y MATERIALES DE LIMPIEZA / PRODUCTOS QUÍMICOS"
        Me.TabPage4.UseVisualStyleBackColor = True
        'DataGridView4
        Me.DataGridView4.AllowUserToAddRows = False
        Me.DataGridView4.AllowUserToDeleteRows = False
        Me.DataGridView4.AutoGenerateColumns = False
        Me.DataGridView4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DataGridView4.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView4.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.DataGridViewCheckBoxColumn3, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn12})
        Me.DataGridView4.DataSource = Me.BindingSource4
        Me.DataGridView4.Location = New System.Drawing.Point(9, 9)
        Me.DataGridView4.Name = "DataGridView4"
        Me.DataGridView4.ReadOnly = True
        Me.DataGridView4.RowHeadersWidth = 10
        Me.DataGridView4.RowTemplate.DefaultCellStyle.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView4.Size = New System.Drawing.Size(470, 440)
        Me.DataGridView4.TabIndex = 1
        'DataGridViewTextBoxColumn9
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "Id"
        Me.DataGridViewTextBoxColumn9.HeaderText = "Id"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.ReadOnly = True
        Me.DataGridViewTextBoxColumn9.Visible = False
        'DataGridViewTextBoxColumn10
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "Detalle"
        Me.DataGridViewTextBoxColumn10.HeaderText = "Detalle"
        Me.DataGridViewTextBoxColumn10.MaxInputLength = 999999
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.ReadOnly = True
        Me.DataGridViewTextBoxColumn10.Width = 168
        'DataGridViewCheckBoxColumn3
        Me.DataGridViewCheckBoxColumn3.DataPropertyName = "Satisfactorio"
        Me.DataGridViewCheckBoxColumn3.HeaderText = "Satisfactorio"
        Me.DataGridViewCheckBoxColumn3.Name = "DataGridViewCheckBoxColumn3"
        Me.DataGridViewCheckBoxColumn3.ReadOnly = True
        Me.DataGridViewCheckBoxColumn3.Width = 70
        'DataGridViewTextBoxColumn11
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "NecesitaA"
        Me.DataGridViewTextBoxColumn11.HeaderText = "Necesita Atención"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.ReadOnly = True
        Me.DataGridViewTextBoxColumn11.Width = 220
        'DataGridViewTextBoxColumn12
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "Codigo"
        Me.DataGridViewTextBoxColumn12.HeaderText = "Codigo"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.ReadOnly = True
        Me.DataGridViewTextBoxColumn12.Visible = False
        'BindingSource4
        Me.BindingSource4.DataMember = "HS16"
        Me.BindingSource4.DataSource = Me.APPCCDataSet
        'TabPage5
        Me.TabPage5.BackColor = System.Drawing.Color.Black
        Me.TabPage5.Controls.Add(Me.DataGridView5)
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Size = New System.Drawing.Size(485, 494)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "ALMACENES"
        Me.TabPage5.UseVisualStyleBackColor = True
        'DataGridView5
        Me.DataGridView5.AllowUserToAddRows = False
        Me.DataGridView5.AllowUserToDeleteRows = False
        Me.DataGridView5.AutoGenerateColumns = False
        Me.DataGridView5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DataGridView5.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView5.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn14, Me.DataGridViewCheckBoxColumn4, Me.DataGridViewTextBoxColumn15, Me.DataGridViewTextBoxColumn16})
        Me.DataGridView5.DataSource = Me.BindingSource5
        Me.DataGridView5.Location = New System.Drawing.Point(9, 9)
        Me.DataGridView5.Name = "DataGridView5"
        Me.DataGridView5.ReadOnly = True
        Me.DataGridView5.RowHeadersWidth = 10
        Me.DataGridView5.RowTemplate.DefaultCellStyle.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView5.Size = New System.Drawing.Size(470, 440)
        Me.DataGridView5.TabIndex = 2
        'DataGridViewTextBoxColumn13
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "Id"
        Me.DataGridViewTextBoxColumn13.HeaderText = "Id"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        Me.DataGridViewTextBoxColumn13.ReadOnly = True
        Me.DataGridViewTextBoxColumn13.Visible = False
        'DataGridViewTextBoxColumn14
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "Detalle"
        Me.DataGridViewTextBoxColumn14.HeaderText = "Detalle"
        Me.DataGridViewTextBoxColumn14.MaxInputLength = 999999
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        Me.DataGridViewTextBoxColumn14.ReadOnly = True
        Me.DataGridViewTextBoxColumn14.Width = 168
        'DataGridViewCheckBoxColumn4
        Me.DataGridViewCheckBoxColumn4.DataPropertyName = "Satisfactorio"
        Me.DataGridViewCheckBoxColumn4.HeaderText = "Satisfactorio"
        Me.DataGridViewCheckBoxColumn4.Name = "DataGridViewCheckBoxColumn4"
        Me.DataGridViewCheckBoxColumn4.ReadOnly = True
        Me.DataGridViewCheckBoxColumn4.Width = 70
        'DataGridViewTextBoxColumn15
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "NecesitaA"
        Me.DataGridViewTextBoxColumn15.HeaderText = "Necesita Atención"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        Me.DataGridViewTextBoxColumn15.ReadOnly = True
        Me.DataGridViewTextBoxColumn15.Width = 220
        'DataGridViewTextBoxColumn16
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "Codigo"
        Me.DataGridViewTextBoxColumn16.HeaderText = "Codigo"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        Me.DataGridViewTextBoxColumn16.ReadOnly = True
        Me.DataGridViewTextBoxColumn16.Visible = False
        'BindingSource5
        Me.BindingSource5.DataMember = "HS16"
        Me.BindingSource5.DataSource = Me.APPCCDataSet
        'TabPage6
        Me.TabPage6.BackColor = System.Drawing.Color.Black
        Me.TabPage6.Controls.Add(Me.DataGridView6)
        Me.TabPage6.Location = New System.Drawing.Point(4, 22)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Size = New System.Drawing.Size(485, 494)
        Me.TabPage6.TabIndex = 5
        Me.TabPage6.Text = "PERSONAL"
        Me.TabPage6.UseVisualStyleBackColor = True
        'DataGridView6
        Me.DataGridView6.AllowUserToAddRows = False
        Me.DataGridView6.AllowUserToDeleteRows = False
        Me.DataGridView6.AutoGenerateColumns = False
        Me.DataGridView6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DataGridView6.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView6.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn17, Me.DataGridViewTextBoxColumn18, Me.DataGridViewCheckBoxColumn5, Me.DataGridViewTextBoxColumn19, Me.DataGridViewTextBoxColumn20})
        Me.DataGridView6.DataSource = Me.BindingSource6
        Me.DataGridView6.Location = New System.Drawing.Point(9, 9)
        Me.DataGridView6.Name = "DataGridView6"
        Me.DataGridView6.ReadOnly = True
        Me.DataGridView6.RowHeadersWidth = 10
        Me.DataGridView6.RowTemplate.DefaultCellStyle.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView6.Size = New System.Drawing.Size(470, 440)
        Me.DataGridView6.TabIndex = 2
        'DataGridViewTextBoxColumn17
        Me.DataGridViewTextBoxColumn17.DataPropertyName = "Id"
        Me.DataGridViewTextBoxColumn17.HeaderText = "Id"
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        Me.DataGridViewTextBoxColumn17.ReadOnly = True
        Me.DataGridViewTextBoxColumn17.Visible = False
        'DataGridViewTextBoxColumn18
        Me.DataGridViewTextBoxColumn18.DataPropertyName = "Detalle"
        Me.DataGridViewTextBoxColumn18.HeaderText = "Detalle"
        Me.DataGridViewTextBoxColumn18.MaxInputLength = 999999
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        Me.DataGridViewTextBoxColumn18.ReadOnly = True
        Me.DataGridViewTextBoxColumn18.Width = 168
        'DataGridViewCheckBoxColumn5
        Me.DataGridViewCheckBoxColumn5.DataPropertyName = "Satisfactorio"
        Me.DataGridViewCheckBoxColumn5.HeaderText = "Satisfactorio"
        Me.DataGridViewCheckBoxColumn5.Name = "DataGridViewCheckBoxColumn5"
        Me.DataGridViewCheckBoxColumn5.ReadOnly = True
        Me.DataGridViewCheckBoxColumn5.Width = 70
        'DataGridViewTextBoxColumn19
        Me.DataGridViewTextBoxColumn19.DataPropertyName = "NecesitaA"
        Me.DataGridViewTextBoxColumn19.HeaderText = "Necesita Atención"
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        Me.DataGridViewTextBoxColumn19.ReadOnly = True
        Me.DataGridViewTextBoxColumn19.Width = 220
        'DataGridViewTextBoxColumn20
        Me.DataGridViewTextBoxColumn20.DataPropertyName = "Codigo"
        Me.DataGridViewTextBoxColumn20.HeaderText = "Codigo"
        Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        Me.DataGridViewTextBoxColumn20.ReadOnly = True
        Me.DataGridViewTextBoxColumn20.Visible = False
        'BindingSource6
        Me.BindingSource6.DataMember = "HS16"
        Me.BindingSource6.DataSource = Me.APPCCDataSet
        'TabPage7
        Me.TabPage7.BackColor = System.Drawing.Color.Black
        Me.TabPage7.Controls.Add(Me.DataGridView7)
        Me.TabPage7.Location = New System.Drawing.Point(4, 22)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Size = New System.Drawing.Size(485, 494)
        Me.TabPage7.TabIndex = 6
        Me.TabPage7.Text = "ZONA PROCESAMIENTO: MEZCLADO Y SOBADOY DIVISORA"
        Me.TabPage7.UseVisualStyleBackColor = True
        'DataGridView7
        Me.DataGridView7.AllowUserToAddRows = False
        Me.DataGridView7.AllowUserToDeleteRows = False
        Me.DataGridView7.AutoGenerateColumns = False
        Me.DataGridView7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DataGridView7.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView7.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn21, Me.DataGridViewTextBoxColumn22, Me.DataGridViewCheckBoxColumn6, Me.DataGridViewTextBoxColumn23, Me.DataGridViewTextBoxColumn24})
        Me.DataGridView7.DataSource = Me.BindingSource7
        Me.DataGridView7.Location = New System.Drawing.Point(9, 9)
        Me.DataGridView7.Name = "DataGridView7"
        Me.DataGridView7.ReadOnly = True
        Me.DataGridView7.RowHeadersWidth = 10
        Me.DataGridView7.RowTemplate.DefaultCellStyle.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView7.Size = New System.Drawing.Size(470, 440)
        Me.DataGridView7.TabIndex = 2
        'DataGridViewTextBoxColumn21
        Me.DataGridViewTextBoxColumn21.DataPropertyName = "Id"
        Me.DataGridViewTextBoxColumn21.HeaderText = "Id"
        Me.DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21"
        Me.DataGridViewTextBoxColumn21.ReadOnly = True
        Me.DataGridViewTextBoxColumn21.Visible = False
        'DataGridViewTextBoxColumn22
        Me.DataGridViewTextBoxColumn22.DataPropertyName = "Detalle"
        Me.DataGridViewTextBoxColumn22.HeaderText = "Detalle"
        Me.DataGridViewTextBoxColumn22.MaxInputLength = 999999
        Me.DataGridViewTextBoxColumn22.Name = "DataGridViewTextBoxColumn22"
        Me.DataGridViewTextBoxColumn22.ReadOnly = True
        Me.DataGridViewTextBoxColumn22.Width = 168
        'DataGridViewCheckBoxColumn6
        Me.DataGridViewCheckBoxColumn6.DataPropertyName = "Satisfactorio"
        Me.DataGridViewCheckBoxColumn6.HeaderText = "Satisfactorio"
        Me.DataGridViewCheckBoxColumn6.Name = "DataGridViewCheckBoxColumn6"
        Me.DataGridViewCheckBoxColumn6.ReadOnly = True
        Me.DataGridViewCheckBoxColumn6.Width = 70
        'DataGridViewTextBoxColumn23
        Me.DataGridViewTextBoxColumn23.DataPropertyName = "NecesitaA"
        Me.DataGridViewTextBoxColumn23.HeaderText = "Necesita Atención"
        Me.DataGridViewTextBoxColumn23.Name = "DataGridViewTextBoxColumn23"
        Me.DataGridViewTextBoxColumn23.ReadOnly = True
        Me.DataGridViewTextBoxColumn23.Width = 220
        'DataGridViewTextBoxColumn24
        Me.DataGridViewTextBoxColumn24.DataPropertyName = "Codigo"
        Me.DataGridViewTextBoxColumn24.HeaderText = "Codigo"
        Me.DataGridViewTextBoxColumn24.Name = "DataGridViewTextBoxColumn24"
        Me.DataGridViewTextBoxColumn24.ReadOnly = True
        Me.DataGridViewTextBoxColumn24.Visible = False
        'BindingSource7
        Me.BindingSource7.DataMember = "HS16"
        Me.BindingSource7.DataSource = Me.APPCCDataSet
        'TabPage8
        Me.TabPage8.BackColor = System.Drawing.Color.Black
        Me.TabPage8.Controls.Add(Me.DataGridView8)
        Me.TabPage8.Location = New System.Drawing.Point(4, 22)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Size = New System.Drawing.Size(485, 494)
        Me.TabPage8.TabIndex = 7
        Me.TabPage8.Text = "ZONA DE PROCESAMIENTO: FERMENTO, HORNEADO, Y ENFRIADO"
        Me.TabPage8.UseVisualStyleBackColor = True
        'DataGridView8
        Me.DataGridView8.AllowUserToAddRows = False
        Me.DataGridView8.AllowUserToDeleteRows = False
        Me.DataGridView8.AutoGenerateColumns = False
        Me.DataGridView8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DataGridView8.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView8.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn25, Me.DataGridViewTextBoxColumn26, Me.DataGridViewCheckBoxColumn7, Me.DataGridViewTextBoxColumn27, Me.DataGridViewTextBoxColumn28})
        Me.DataGridView8.DataSource = Me.BindingSource8
        Me.DataGridView8.Location = New System.Drawing.Point(9, 9)
        Me.DataGridView8.Name = "DataGridView8"
        Me.DataGridView8.ReadOnly = True
        Me.DataGridView8.RowHeadersWidth = 10
        Me.DataGridView8.RowTemplate.DefaultCellStyle.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView8.Size = New System.Drawing.Size(470, 440)
        Me.DataGridView8.TabIndex = 2
        'DataGridViewTextBoxColumn25
        Me.DataGridViewTextBoxColumn25.DataPropertyName = "Id"
        Me.DataGridViewTextBoxColumn25.HeaderText = "Id"
        Me.DataGridViewTextBoxColumn25.Name = "DataGridViewTextBoxColumn25"
        Me.DataGridViewTextBoxColumn25.ReadOnly = True
        Me.DataGridViewTextBoxColumn25.Visible = False
        'DataGridViewTextBoxColumn26
        Me.DataGridViewTextBoxColumn26.DataPropertyName = "Detalle"
        Me.DataGridViewTextBoxColumn26.HeaderText = "Detalle"
        Me.DataGridViewTextBoxColumn26.MaxInputLength = 999999
        Me.DataGridViewTextBoxColumn26.Name = "DataGridViewTextBoxColumn26"
        Me.DataGridViewTextBoxColumn26.ReadOnly = True
        Me.DataGridViewTextBoxColumn26.Width = 168
        'DataGridViewCheckBoxColumn7
        Me.DataGridViewCheckBoxColumn7.DataPropertyName = "Satisfactorio"
        Me.DataGridViewCheckBoxColumn7.HeaderText = "Satisfactorio"
        Me.DataGridViewCheckBoxColumn7.Name = "DataGridViewCheckBoxColumn7"
        Me.DataGridViewCheckBoxColumn7.ReadOnly = True
        Me.DataGridViewCheckBoxColumn7.Width = 70
        'DataGridViewTextBoxColumn27
        Me.DataGridViewTextBoxColumn27.DataPropertyName = "NecesitaA"
        Me.DataGridViewTextBoxColumn27.HeaderText = "Necesita Atención"
        Me.DataGridViewTextBoxColumn27.Name = "DataGridViewTextBoxColumn27"
        Me.DataGridViewTextBoxColumn27.ReadOnly = True
        Me.DataGridViewTextBoxColumn27.Width = 220
        'DataGridViewTextBoxColumn28
        Me.DataGridViewTextBoxColumn28.DataPropertyName = "Codigo"
        Me.DataGridViewTextBoxColumn28.HeaderText = "Codigo"
        Me.DataGridViewTextBoxColumn28.Name = "DataGridViewTextBoxColumn28"
        Me.DataGridViewTextBoxColumn28.ReadOnly = True
        Me.DataGridViewTextBoxColumn28.Visible = False
        'BindingSource8
        Me.BindingSource8.DataMember = "HS16"
        Me.BindingSource8.DataSource = Me.APPCCDataSet
        'TabPage9
        Me.TabPage9.BackColor = System.Drawing.Color.Black
        Me.TabPage9.Controls.Add(Me.DataGridView9)
        Me.TabPage9.Location = New System.Drawing.Point(4, 22)
        Me.TabPage9.Name = "TabPage9"
        Me.TabPage9.Size = New System.Drawing.Size(485, 494)
        Me.TabPage9.TabIndex = 8
        Me.TabPage9.Text = "ZONA DE PROCESAMIENTO: SELECCIÓN EMPACADO Y EMBALADO"
        Me.TabPage9.UseVisualStyleBackColor = True
        'DataGridView9
        Me.DataGridView9.AllowUserToAddRows = False
        Me.DataGridView9.AllowUserToDeleteRows = False
        Me.DataGridView9.AutoGenerateColumns = False
        Me.DataGridView9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DataGridView9.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView9.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn29, Me.DataGridViewTextBoxColumn30, Me.DataGridViewCheckBoxColumn8, Me.DataGridViewTextBoxColumn31, Me.DataGridViewTextBoxColumn32})
        Me.DataGridView9.DataSource = Me.BindingSource9
        Me.DataGridView9.Location = New System.Drawing.Point(9, 9)
        Me.DataGridView9.Name = "DataGridView9"
        Me.DataGridView9.ReadOnly = True
        Me.DataGridView9.RowHeadersWidth = 10
        Me.DataGridView9.RowTemplate.DefaultCellStyle.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView9.Size = New System.Drawing.Size(470, 440)
        Me.DataGridView9.TabIndex = 2
        'DataGridViewTextBoxColumn29
        Me.DataGridViewTextBoxColumn29.DataPropertyName = "Id"
        Me.DataGridViewTextBoxColumn29.HeaderText = "Id"
        Me.DataGridViewTextBoxColumn29.Name = "DataGridViewTextBoxColumn29"
        Me.DataGridViewTextBoxColumn29.ReadOnly = True
        Me.DataGridViewTextBoxColumn29.Visible = False
        'DataGridViewTextBoxColumn30
        Me.DataGridViewTextBoxColumn30.DataPropertyName = "Detalle"
        Me.DataGridViewTextBoxColumn30.HeaderText = "Detalle"
        Me.DataGridViewTextBoxColumn30.MaxInputLength = 999999
        Me.DataGridViewTextBoxColumn30.Name = "DataGridViewTextBoxColumn30"
        Me.DataGridViewTextBoxColumn30.ReadOnly = True
        Me.DataGridViewTextBoxColumn30.Width = 168
        'DataGridViewCheckBoxColumn8
        Me.DataGridViewCheckBoxColumn8.DataPropertyName = "Satisfactorio"
        Me.DataGridViewCheckBoxColumn8.HeaderText = "Satisfactorio"
        Me.DataGridViewCheckBoxColumn8.Name = "DataGridViewCheckBoxColumn8"
        Me.DataGridViewCheckBoxColumn8.ReadOnly = True
        Me.DataGridViewCheckBoxColumn8.Width = 70
        'DataGridViewTextBoxColumn31
        Me.DataGridViewTextBoxColumn31.DataPropertyName = "NecesitaA"
        Me.DataGridViewTextBoxColumn31.HeaderText = "Necesita Atención"
        Me.DataGridViewTextBoxColumn31.Name = "DataGridViewTextBoxColumn31"
        Me.DataGridViewTextBoxColumn31.ReadOnly = True
        Me.DataGridViewTextBoxColumn31.Width = 220
        'DataGridViewTextBoxColumn32
        Me.DataGridViewTextBoxColumn32.DataPropertyName = "Codigo"
        Me.DataGridViewTextBoxColumn32.HeaderText = "Codigo"
        Me.DataGridViewTextBoxColumn32.Name = "DataGridViewTextBoxColumn32"
        Me.DataGridViewTextBoxColumn32.ReadOnly = True
        Me.DataGridViewTextBoxColumn32.Visible = False
        'BindingSource9
        Me.BindingSource9.DataMember = "HS16"
        Me.BindingSource9.DataSource = Me.APPCCDataSet
        'Label1
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 17)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(22, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Ir a"
        'ComboBox1
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"VIAS DE ACCESO, ZONA DE DESPERDICIOS Y ALREDEDORES", "SERVICIOS HIGIÉNICOS Y VESTIDORES", "MANTENIMIENTO DE LAS INSTALACIONES", "ABASTECIMIENTO DE AGUA Y MATERIALES DE LIMPIEZA / PRODUCTOS QUÍMICOS", "ALMACENES", "PERSONAL", "ZONA PROCESAMIENTO: MEZCLADO Y SOBADOY DIVISORA", "ZONA DE PROCESAMIENTO: FERMENTO, HORNEADO, Y ENFRIADO", "ZONA DE PROCESAMIENTO: SELECCIÓN EMPACADO Y EMBALADO"})
        Me.ComboBox1.Location = New System.Drawing.Point(40, 14)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(462, 21)
        Me.ComboBox1.TabIndex = 2
        'BtnNuevo
        Me.BtnNuevo.Location = New System.Drawing.Point(9, 578)
        Me.BtnNuevo.Name = "BtnNuevo"
        Me.BtnNuevo.Size = New System.Drawing.Size(241, 40)
        Me.BtnNuevo.TabIndex = 3
        Me.BtnNuevo.Text = "&Nuevo Registro"
        Me.BtnNuevo.UseVisualStyleBackColor = True
        'BtnCancelar
        Me.BtnCancelar.Location = New System.Drawing.Point(261, 578)
        Me.BtnCancelar.Name = "BtnCancelar"
        Me.BtnCancelar.Size = New System.Drawing.Size(241, 40)
        Me.BtnCancelar.TabIndex = 4
        Me.BtnCancelar.Text = "&Cerrar"
        Me.BtnCancelar.UseVisualStyleBackColor = True
        'BtnA
        Me.BtnA.Location = New System.Drawing.Point(309, 525)
        Me.BtnA.Name = "BtnA"
        Me.BtnA.Size = New System.Drawing.Size(92, 38)
        Me.BtnA.TabIndex = 7
        Me.BtnA.Text = "&Anterior"
        Me.BtnA.UseVisualStyleBackColor = True
        'BtnS
        Me.BtnS.Location = New System.Drawing.Point(405, 525)
        Me.BtnS.Name = "BtnS"
        Me.BtnS.Size = New System.Drawing.Size(92, 38)
        Me.BtnS.TabIndex = 6
        Me.BtnS.Text = "&Siguiente"
        Me.BtnS.UseVisualStyleBackColor = True
        'LbResponsable
        Me.LbResponsable.AutoSize = True
        Me.LbResponsable.BackColor = System.Drawing.Color.Black
        Me.LbResponsable.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LbResponsable.Location = New System.Drawing.Point(26, 539)
        Me.LbResponsable.Name = "LbResponsable"
        Me.LbResponsable.Size = New System.Drawing.Size(39, 13)
        Me.LbResponsable.TabIndex = 18
        Me.LbResponsable.Text = "Label1"
        'LbFecha
        Me.LbFecha.AutoSize = True
        Me.LbFecha.BackColor = System.Drawing.Color.Black
        Me.LbFecha.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LbFecha.Location = New System.Drawing.Point(26, 526)
        Me.LbFecha.Name = "LbFecha"
        Me.LbFecha.Size = New System.Drawing.Size(39, 13)
        Me.LbFecha.TabIndex = 17
        Me.LbFecha.Text = "Label1"
        'ControlBindingSource
        Me.ControlBindingSource.DataMember = "Control"
        Me.ControlBindingSource.DataSource = Me.APPCCDataSet
        'ControlTableAdapter
        Me.ControlTableAdapter.ClearBeforeFill = True
        'HS16TableAdapter
        Me.HS16TableAdapter.ClearBeforeFill = True
        'Button1
        Me.Button1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button1.Enabled = False
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(390, 80)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(102, 21)
        Me.Button1.TabIndex = 1
        Me.Button1.Text = "&Todo Satisfactorio"
        Me.Button1.UseVisualStyleBackColor = False
        'FrmHS16
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(506, 624)
        Me.ControlBox = False
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.LbResponsable)
        Me.Controls.Add(Me.LbFecha)
        Me.Controls.Add(Me.BtnA)
        Me.Controls.Add(Me.BtnCancelar)
        Me.Controls.Add(Me.BtnS)
        Me.Controls.Add(Me.BtnNuevo)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TabControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "FrmHS16"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Autoinspección de Planta"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.APPCCDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage3.ResumeLayout(False)
        CType(Me.DataGridView3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage4.ResumeLayout(False)
        CType(Me.DataGridView4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage5.ResumeLayout(False)
        CType(Me.DataGridView5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage6.ResumeLayout(False)
        CType(Me.DataGridView6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage7.ResumeLayout(False)
        CType(Me.DataGridView7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage8.ResumeLayout(False)
        CType(Me.DataGridView8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage9.ResumeLayout(False)
        CType(Me.DataGridView9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ControlBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents IdDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DetalleDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SatisfactorioDataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents NecesitaADataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CodigoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents IdDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DetalleDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SatisfactorioDataGridViewCheckBoxColumn1 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents NecesitaADataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CodigoDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MedidaCorrectivaDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn2 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn3 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents DataGridViewTextBoxColumn13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn14 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn4 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn15 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn16 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TabPage6 As System.Windows.Forms.TabPage
    Friend WithEvents DataGridViewTextBoxColumn17 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TabPage7 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage8 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage9 As System.Windows.Forms.TabPage
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents BtnA As System.Windows.Forms.Button
    Friend WithEvents BtnS As System.Windows.Forms.Button
    Friend WithEvents ControlBindingSource As System.Windows.Forms.BindingSource
End Class
