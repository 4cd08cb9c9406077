Partial Class FrmConsulta
    Inherits System.Windows.Forms.Form

    'NOTA: el siguiente procedimiento es exigido por el Diseñador de Windows Forms
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmConsulta))
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.Button27 = New System.Windows.Forms.Button()
        Me.DgConsulta = New System.Windows.Forms.DataGridView()
        Me.InformesCodigoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.InformeDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FechaDataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SatisfactorioDataGridViewCheckBoxColumn1 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.VisadoDataGridViewCheckBoxColumn2 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.TareaPendienteDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ResponsableDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MedidaCorrectivaDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ControlCodigoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PasadoDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.ConsultaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.APPCCDataSet = New APPCC2.APPCCDataSet1()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.ComboBox9 = New System.Windows.Forms.ComboBox()
        Me.Label98 = New System.Windows.Forms.Label()
        Me.TextBox23 = New System.Windows.Forms.TextBox()
        Me.ComboBox8 = New System.Windows.Forms.ComboBox()
        Me.Label93 = New System.Windows.Forms.Label()
        Me.Label94 = New System.Windows.Forms.Label()
        Me.Label95 = New System.Windows.Forms.Label()
        Me.DtCon02 = New System.Windows.Forms.DateTimePicker()
        Me.Label96 = New System.Windows.Forms.Label()
        Me.DtCon01 = New System.Windows.Forms.DateTimePicker()
        Me.Button24 = New System.Windows.Forms.Button()
        Me.Button25 = New System.Windows.Forms.Button()
        Me.Label97 = New System.Windows.Forms.Label()
        Me.RbCon02 = New System.Windows.Forms.RadioButton()
        Me.RbConMes01 = New System.Windows.Forms.RadioButton()
        Me.Label92 = New System.Windows.Forms.Label()
        Me.CkCon04 = New System.Windows.Forms.CheckBox()
        Me.CkCon03 = New System.Windows.Forms.CheckBox()
        Me.TxCon05 = New System.Windows.Forms.MaskedTextBox()
        Me.TxCon02 = New System.Windows.Forms.MaskedTextBox()
        Me.TxCon06 = New System.Windows.Forms.TextBox()
        Me.TxCon01 = New System.Windows.Forms.TextBox()
        Me.Label91 = New System.Windows.Forms.Label()
        Me.Label90 = New System.Windows.Forms.Label()
        Me.Label89 = New System.Windows.Forms.Label()
        Me.Label88 = New System.Windows.Forms.Label()
        Me.Label87 = New System.Windows.Forms.Label()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.TxRE = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.TxLE = New System.Windows.Forms.TextBox()
        Me.TxDur = New System.Windows.Forms.TextBox()
        Me.TxTT = New System.Windows.Forms.TextBox()
        Me.TxEx = New System.Windows.Forms.TextBox()
        Me.MeFecha = New System.Windows.Forms.MaskedTextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.DgEx = New System.Windows.Forms.DataGridView()
        Me.CodigoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FechaDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ExpositorDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TemasTraDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DuraciónDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LugarEDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ResponsableDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.TxRes1 = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.DtEx2 = New System.Windows.Forms.DateTimePicker()
        Me.TxLugarE1 = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.TxDur1 = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.TxTT1 = New System.Windows.Forms.TextBox()
        Me.DTEx1 = New System.Windows.Forms.DateTimePicker()
        Me.TxEx1 = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.RbFilEX = New System.Windows.Forms.RadioButton()
        Me.RbMesEX = New System.Windows.Forms.RadioButton()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.TxHS1901 = New System.Windows.Forms.MaskedTextBox()
        Me.Label129 = New System.Windows.Forms.Label()
        Me.Button34 = New System.Windows.Forms.Button()
        Me.DgHS19 = New System.Windows.Forms.DataGridView()
        Me.IdDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FechaDataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EstadoPisoDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DisposicionDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.NombreDelTransDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NPlacaDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DesifectanteDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AccionDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ResponsableDataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.HS19BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.Button32 = New System.Windows.Forms.Button()
        Me.ComboBox13 = New System.Windows.Forms.ComboBox()
        Me.Label127 = New System.Windows.Forms.Label()
        Me.ComboBox12 = New System.Windows.Forms.ComboBox()
        Me.TextBox30 = New System.Windows.Forms.TextBox()
        Me.Label120 = New System.Windows.Forms.Label()
        Me.TextBox31 = New System.Windows.Forms.TextBox()
        Me.Label121 = New System.Windows.Forms.Label()
        Me.ComboBox11 = New System.Windows.Forms.ComboBox()
        Me.Label122 = New System.Windows.Forms.Label()
        Me.Label123 = New System.Windows.Forms.Label()
        Me.Label124 = New System.Windows.Forms.Label()
        Me.DateTimePicker7 = New System.Windows.Forms.DateTimePicker()
        Me.Label125 = New System.Windows.Forms.Label()
        Me.DateTimePicker8 = New System.Windows.Forms.DateTimePicker()
        Me.Button30 = New System.Windows.Forms.Button()
        Me.Button31 = New System.Windows.Forms.Button()
        Me.Label126 = New System.Windows.Forms.Label()
        Me.RadioButton8 = New System.Windows.Forms.RadioButton()
        Me.RadioButton9 = New System.Windows.Forms.RadioButton()
        Me.TxHS1902 = New System.Windows.Forms.TextBox()
        Me.TxHS1905 = New System.Windows.Forms.TextBox()
        Me.Label100 = New System.Windows.Forms.Label()
        Me.TxHS1904 = New System.Windows.Forms.TextBox()
        Me.Label101 = New System.Windows.Forms.Label()
        Me.TxHS1903 = New System.Windows.Forms.TextBox()
        Me.Label102 = New System.Windows.Forms.Label()
        Me.Label103 = New System.Windows.Forms.Label()
        Me.CkHs1902 = New System.Windows.Forms.CheckBox()
        Me.Label104 = New System.Windows.Forms.Label()
        Me.CkHS1901 = New System.Windows.Forms.CheckBox()
        Me.Label105 = New System.Windows.Forms.Label()
        Me.Label99 = New System.Windows.Forms.Label()
        Me.TabPage8 = New System.Windows.Forms.TabPage()
        Me.DgHS20 = New System.Windows.Forms.DataGridView()
        Me.IdDataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FechaDataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CantidadDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ProductoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NombreTDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NPlacaDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NRUCDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LugarDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ObservacionDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ResponsableDataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.HS20BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Button38 = New System.Windows.Forms.Button()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.Button36 = New System.Windows.Forms.Button()
        Me.ComboBox14 = New System.Windows.Forms.ComboBox()
        Me.Label128 = New System.Windows.Forms.Label()
        Me.Button35 = New System.Windows.Forms.Button()
        Me.TextBox27 = New System.Windows.Forms.TextBox()
        Me.Label113 = New System.Windows.Forms.Label()
        Me.TextBox28 = New System.Windows.Forms.TextBox()
        Me.Label114 = New System.Windows.Forms.Label()
        Me.TextBox29 = New System.Windows.Forms.TextBox()
        Me.ComboBox10 = New System.Windows.Forms.ComboBox()
        Me.Label115 = New System.Windows.Forms.Label()
        Me.Label116 = New System.Windows.Forms.Label()
        Me.Label117 = New System.Windows.Forms.Label()
        Me.DateTimePicker5 = New System.Windows.Forms.DateTimePicker()
        Me.Label118 = New System.Windows.Forms.Label()
        Me.DateTimePicker6 = New System.Windows.Forms.DateTimePicker()
        Me.Button28 = New System.Windows.Forms.Button()
        Me.Button29 = New System.Windows.Forms.Button()
        Me.Label119 = New System.Windows.Forms.Label()
        Me.RadioButton6 = New System.Windows.Forms.RadioButton()
        Me.RadioButton7 = New System.Windows.Forms.RadioButton()
        Me.TxHS2003 = New System.Windows.Forms.TextBox()
        Me.TxHS2002 = New System.Windows.Forms.TextBox()
        Me.TxHS2007 = New System.Windows.Forms.TextBox()
        Me.TxHS2006 = New System.Windows.Forms.TextBox()
        Me.TxHS2005 = New System.Windows.Forms.TextBox()
        Me.TxHS2004 = New System.Windows.Forms.TextBox()
        Me.Label106 = New System.Windows.Forms.Label()
        Me.Label107 = New System.Windows.Forms.Label()
        Me.Label108 = New System.Windows.Forms.Label()
        Me.Label109 = New System.Windows.Forms.Label()
        Me.Label110 = New System.Windows.Forms.Label()
        Me.Label111 = New System.Windows.Forms.Label()
        Me.TxHS2001 = New System.Windows.Forms.TextBox()
        Me.Label112 = New System.Windows.Forms.Label()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.TabPage7 = New System.Windows.Forms.TabPage()
        Me.DgQC = New System.Windows.Forms.DataGridView()
        Me.IdDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CodigoDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.HoraDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VisadoDataGridViewCheckBoxColumn1 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.ClienteDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ObservaciónDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MCDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BindingSource2 = New System.Windows.Forms.BindingSource(Me.components)
        Me.Button17 = New System.Windows.Forms.Button()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.TextBox11 = New System.Windows.Forms.TextBox()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.TextBox10 = New System.Windows.Forms.TextBox()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.TextBox9 = New System.Windows.Forms.TextBox()
        Me.ComboBox5 = New System.Windows.Forms.ComboBox()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.DtQC2 = New System.Windows.Forms.DateTimePicker()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.DtQC1 = New System.Windows.Forms.DateTimePicker()
        Me.Button14 = New System.Windows.Forms.Button()
        Me.Button15 = New System.Windows.Forms.Button()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.RbQC2 = New System.Windows.Forms.RadioButton()
        Me.RbQC1 = New System.Windows.Forms.RadioButton()
        Me.TxMCQC = New System.Windows.Forms.TextBox()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.TxObQC = New System.Windows.Forms.TextBox()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.TxClienteQC = New System.Windows.Forms.TextBox()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.MeFechaQC = New System.Windows.Forms.MaskedTextBox()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.ComboBox2 = New System.Windows.Forms.ComboBox()
        Me.DgCMS = New System.Windows.Forms.DataGridView()
        Me.CodigoDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.InformeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FechaDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TareaPendienteDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SatisfactorioDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.HoraDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ObservaciónDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ResponsableDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VisadoDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.CMSBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TxCMS1 = New System.Windows.Forms.TextBox()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.TxCMS5 = New System.Windows.Forms.CheckBox()
        Me.TxCMS6 = New System.Windows.Forms.TextBox()
        Me.TxCMS3 = New System.Windows.Forms.TextBox()
        Me.TxCMS2 = New System.Windows.Forms.MaskedTextBox()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.ComboBox4 = New System.Windows.Forms.ComboBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.DtCMS02 = New System.Windows.Forms.DateTimePicker()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.DtCMS01 = New System.Windows.Forms.DateTimePicker()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.RbMesCMS2 = New System.Windows.Forms.RadioButton()
        Me.RbMesCMS = New System.Windows.Forms.RadioButton()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.TabPage6 = New System.Windows.Forms.TabPage()
        Me.DgCalib = New System.Windows.Forms.DataGridView()
        Me.IdDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CodigoDataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FechaDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.HoraDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EquipoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EmpresaDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FrecuenciaDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MetodoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ObservacionesDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AccionesCorrectivasDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CalibBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Button23 = New System.Windows.Forms.Button()
        Me.Label86 = New System.Windows.Forms.Label()
        Me.TextBox17 = New System.Windows.Forms.TextBox()
        Me.TextBox18 = New System.Windows.Forms.TextBox()
        Me.TextBox19 = New System.Windows.Forms.TextBox()
        Me.TextBox20 = New System.Windows.Forms.TextBox()
        Me.Label82 = New System.Windows.Forms.Label()
        Me.Label83 = New System.Windows.Forms.Label()
        Me.Label84 = New System.Windows.Forms.Label()
        Me.Label85 = New System.Windows.Forms.Label()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.Label78 = New System.Windows.Forms.Label()
        Me.Label79 = New System.Windows.Forms.Label()
        Me.DtCalib2 = New System.Windows.Forms.DateTimePicker()
        Me.Label80 = New System.Windows.Forms.Label()
        Me.DtCalib1 = New System.Windows.Forms.DateTimePicker()
        Me.ComboBox6 = New System.Windows.Forms.ComboBox()
        Me.Button20 = New System.Windows.Forms.Button()
        Me.ComboBox7 = New System.Windows.Forms.ComboBox()
        Me.Button21 = New System.Windows.Forms.Button()
        Me.Label81 = New System.Windows.Forms.Label()
        Me.RadioButton5 = New System.Windows.Forms.RadioButton()
        Me.RbCalib01 = New System.Windows.Forms.RadioButton()
        Me.Button18 = New System.Windows.Forms.Button()
        Me.Button19 = New System.Windows.Forms.Button()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.TxCalib01 = New System.Windows.Forms.MaskedTextBox()
        Me.TxCalib03 = New System.Windows.Forms.TextBox()
        Me.TxCalib04 = New System.Windows.Forms.TextBox()
        Me.TxCalib06 = New System.Windows.Forms.TextBox()
        Me.TxCalib05 = New System.Windows.Forms.TextBox()
        Me.TxCalib02 = New System.Windows.Forms.TextBox()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.DateTimePicker2 = New System.Windows.Forms.DateTimePicker()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.ExposicionTableAdapter = New APPCC2.APPCCDataSet1TableAdapters.ExposicionTableAdapter()
        Me.CMSTableAdapter = New APPCC2.APPCCDataSet1TableAdapters.CMSTableAdapter()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.ComboBox3 = New System.Windows.Forms.ComboBox()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.DateTimePicker3 = New System.Windows.Forms.DateTimePicker()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.DateTimePicker4 = New System.Windows.Forms.DateTimePicker()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.Button13 = New System.Windows.Forms.Button()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.RadioButton3 = New System.Windows.Forms.RadioButton()
        Me.RadioButton4 = New System.Windows.Forms.RadioButton()
        Me.HS21TableAdapter = New APPCC2.APPCCDataSet1TableAdapters.HS21TableAdapter()
        Me.CalibTableAdapter = New APPCC2.APPCCDataSet1TableAdapters.CalibTableAdapter()
        Me.DatosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DatosTableAdapter = New APPCC2.APPCCDataSet1TableAdapters.DatosTableAdapter()
        Me.ConsultaTableAdapter = New APPCC2.APPCCDataSet1TableAdapters.ConsultaTableAdapter()
        Me.HS19TableAdapter = New APPCC2.APPCCDataSet1TableAdapters.HS19TableAdapter()
        Me.HS20TableAdapter = New APPCC2.APPCCDataSet1TableAdapters.HS20TableAdapter()
        Me.TabControl1.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        CType(Me.DgConsulta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ConsultaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.APPCCDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox6.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        CType(Me.DgEx, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        CType(Me.DgHS19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HS19BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox8.SuspendLayout()
        Me.TabPage8.SuspendLayout()
        CType(Me.DgHS20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HS20BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox7.SuspendLayout()
        Me.TabPage7.SuspendLayout()
        CType(Me.DgQC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        CType(Me.DgCMS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CMSBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        CType(Me.DgCalib, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CalibBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        CType(Me.DatosBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage8)
        Me.TabControl1.Controls.Add(Me.TabPage7)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage6)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(1027, 606)
        Me.TabControl1.TabIndex = 0
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.Button27)
        Me.TabPage5.Controls.Add(Me.DgConsulta)
        Me.TabPage5.Controls.Add(Me.GroupBox6)
        Me.TabPage5.Controls.Add(Me.Label92)
        Me.TabPage5.Controls.Add(Me.CkCon04)
        Me.TabPage5.Controls.Add(Me.CkCon03)
        Me.TabPage5.Controls.Add(Me.TxCon05)
        Me.TabPage5.Controls.Add(Me.TxCon02)
        Me.TabPage5.Controls.Add(Me.TxCon06)
        Me.TabPage5.Controls.Add(Me.TxCon01)
        Me.TabPage5.Controls.Add(Me.Label91)
        Me.TabPage5.Controls.Add(Me.Label90)
        Me.TabPage5.Controls.Add(Me.Label89)
        Me.TabPage5.Controls.Add(Me.Label88)
        Me.TabPage5.Controls.Add(Me.Label87)
        Me.TabPage5.Controls.Add(Me.Label73)
        Me.TabPage5.Location = New System.Drawing.Point(4, 24)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage5.Size = New System.Drawing.Size(1019, 578)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "Revisión de registros"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'Button27
        '
        Me.Button27.Location = New System.Drawing.Point(135, 238)
        Me.Button27.Name = "Button27"
        Me.Button27.Size = New System.Drawing.Size(202, 52)
        Me.Button27.TabIndex = 73
        Me.Button27.Text = "&Vista Previa"
        Me.Button27.UseVisualStyleBackColor = True
        '
        'DgConsulta
        '
        Me.DgConsulta.AllowUserToAddRows = False
        Me.DgConsulta.AllowUserToDeleteRows = False
        Me.DgConsulta.AutoGenerateColumns = False
        Me.DgConsulta.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DgConsulta.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DgConsulta.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DgConsulta.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.InformesCodigoDataGridViewTextBoxColumn, Me.InformeDataGridViewTextBoxColumn1, Me.FechaDataGridViewTextBoxColumn3, Me.SatisfactorioDataGridViewCheckBoxColumn1, Me.VisadoDataGridViewCheckBoxColumn2, Me.TareaPendienteDataGridViewTextBoxColumn1, Me.ResponsableDataGridViewTextBoxColumn2, Me.MedidaCorrectivaDataGridViewTextBoxColumn, Me.ControlCodigoDataGridViewTextBoxColumn, Me.PasadoDataGridViewCheckBoxColumn})
        Me.DgConsulta.DataSource = Me.ConsultaBindingSource
        Me.DgConsulta.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.DgConsulta.Location = New System.Drawing.Point(3, 310)
        Me.DgConsulta.Name = "DgConsulta"
        Me.DgConsulta.ReadOnly = True
        Me.DgConsulta.RowHeadersWidth = 10
        Me.DgConsulta.Size = New System.Drawing.Size(1013, 265)
        Me.DgConsulta.TabIndex = 38
        '
        'InformesCodigoDataGridViewTextBoxColumn
        '
        Me.InformesCodigoDataGridViewTextBoxColumn.DataPropertyName = "Informes_Codigo"
        Me.InformesCodigoDataGridViewTextBoxColumn.HeaderText = "Informes_Codigo"
        Me.InformesCodigoDataGridViewTextBoxColumn.Name = "InformesCodigoDataGridViewTextBoxColumn"
        Me.InformesCodigoDataGridViewTextBoxColumn.ReadOnly = True
        Me.InformesCodigoDataGridViewTextBoxColumn.Visible = False
        '
        'InformeDataGridViewTextBoxColumn1
        '
        Me.InformeDataGridViewTextBoxColumn1.DataPropertyName = "Informe"
        Me.InformeDataGridViewTextBoxColumn1.HeaderText = "Informe"
        Me.InformeDataGridViewTextBoxColumn1.Name = "InformeDataGridViewTextBoxColumn1"
        Me.InformeDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'FechaDataGridViewTextBoxColumn3
        '
        Me.FechaDataGridViewTextBoxColumn3.DataPropertyName = "Fecha"
        Me.FechaDataGridViewTextBoxColumn3.HeaderText = "Fecha"
        Me.FechaDataGridViewTextBoxColumn3.Name = "FechaDataGridViewTextBoxColumn3"
        Me.FechaDataGridViewTextBoxColumn3.ReadOnly = True
        '
        'SatisfactorioDataGridViewCheckBoxColumn1
        '
        Me.SatisfactorioDataGridViewCheckBoxColumn1.DataPropertyName = "Satisfactorio"
        Me.SatisfactorioDataGridViewCheckBoxColumn1.HeaderText = "Satisfactorio"
        Me.SatisfactorioDataGridViewCheckBoxColumn1.Name = "SatisfactorioDataGridViewCheckBoxColumn1"
        Me.SatisfactorioDataGridViewCheckBoxColumn1.ReadOnly = True
        '
        'VisadoDataGridViewCheckBoxColumn2
        '
        Me.VisadoDataGridViewCheckBoxColumn2.DataPropertyName = "Visado"
        Me.VisadoDataGridViewCheckBoxColumn2.HeaderText = "Visado"
        Me.VisadoDataGridViewCheckBoxColumn2.Name = "VisadoDataGridViewCheckBoxColumn2"
        Me.VisadoDataGridViewCheckBoxColumn2.ReadOnly = True
        '
        'TareaPendienteDataGridViewTextBoxColumn1
        '
        Me.TareaPendienteDataGridViewTextBoxColumn1.DataPropertyName = "TareaPendiente"
        Me.TareaPendienteDataGridViewTextBoxColumn1.HeaderText = "Tarea pendiente para el"
        Me.TareaPendienteDataGridViewTextBoxColumn1.Name = "TareaPendienteDataGridViewTextBoxColumn1"
        Me.TareaPendienteDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'ResponsableDataGridViewTextBoxColumn2
        '
        Me.ResponsableDataGridViewTextBoxColumn2.DataPropertyName = "Responsable"
        Me.ResponsableDataGridViewTextBoxColumn2.HeaderText = "Responsable"
        Me.ResponsableDataGridViewTextBoxColumn2.Name = "ResponsableDataGridViewTextBoxColumn2"
        Me.ResponsableDataGridViewTextBoxColumn2.ReadOnly = True
        '
        'MedidaCorrectivaDataGridViewTextBoxColumn
        '
        Me.MedidaCorrectivaDataGridViewTextBoxColumn.DataPropertyName = "MedidaCorrectiva"
        Me.MedidaCorrectivaDataGridViewTextBoxColumn.HeaderText = "Medida Correctiva"
        Me.MedidaCorrectivaDataGridViewTextBoxColumn.Name = "MedidaCorrectivaDataGridViewTextBoxColumn"
        Me.MedidaCorrectivaDataGridViewTextBoxColumn.ReadOnly = True
        '
        'ControlCodigoDataGridViewTextBoxColumn
        '
        Me.ControlCodigoDataGridViewTextBoxColumn.DataPropertyName = "Control_Codigo"
        Me.ControlCodigoDataGridViewTextBoxColumn.HeaderText = "Control_Codigo"
        Me.ControlCodigoDataGridViewTextBoxColumn.Name = "ControlCodigoDataGridViewTextBoxColumn"
        Me.ControlCodigoDataGridViewTextBoxColumn.ReadOnly = True
        Me.ControlCodigoDataGridViewTextBoxColumn.Visible = False
        '
        'PasadoDataGridViewCheckBoxColumn
        '
        Me.PasadoDataGridViewCheckBoxColumn.DataPropertyName = "Pasado"
        Me.PasadoDataGridViewCheckBoxColumn.HeaderText = "Pasado"
        Me.PasadoDataGridViewCheckBoxColumn.Name = "PasadoDataGridViewCheckBoxColumn"
        Me.PasadoDataGridViewCheckBoxColumn.ReadOnly = True
        Me.PasadoDataGridViewCheckBoxColumn.Visible = False
        '
        'ConsultaBindingSource
        '
        Me.ConsultaBindingSource.DataMember = "Consulta"
        Me.ConsultaBindingSource.DataSource = Me.APPCCDataSet
        '
        'APPCCDataSet
        '
        Me.APPCCDataSet.DataSetName = "APPCCDataSet"
        Me.APPCCDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.ComboBox9)
        Me.GroupBox6.Controls.Add(Me.Label98)
        Me.GroupBox6.Controls.Add(Me.TextBox23)
        Me.GroupBox6.Controls.Add(Me.ComboBox8)
        Me.GroupBox6.Controls.Add(Me.Label93)
        Me.GroupBox6.Controls.Add(Me.Label94)
        Me.GroupBox6.Controls.Add(Me.Label95)
        Me.GroupBox6.Controls.Add(Me.DtCon02)
        Me.GroupBox6.Controls.Add(Me.Label96)
        Me.GroupBox6.Controls.Add(Me.DtCon01)
        Me.GroupBox6.Controls.Add(Me.Button24)
        Me.GroupBox6.Controls.Add(Me.Button25)
        Me.GroupBox6.Controls.Add(Me.Label97)
        Me.GroupBox6.Controls.Add(Me.RbCon02)
        Me.GroupBox6.Controls.Add(Me.RbConMes01)
        Me.GroupBox6.Location = New System.Drawing.Point(530, 6)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(447, 298)
        Me.GroupBox6.TabIndex = 37
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Filtrar por"
        '
        'ComboBox9
        '
        Me.ComboBox9.FormattingEnabled = True
        Me.ComboBox9.Items.AddRange(New Object() {"Todos", "Sí", "No"})
        Me.ComboBox9.Location = New System.Drawing.Point(103, 79)
        Me.ComboBox9.Name = "ComboBox9"
        Me.ComboBox9.Size = New System.Drawing.Size(218, 23)
        Me.ComboBox9.TabIndex = 74
        '
        'Label98
        '
        Me.Label98.AutoSize = True
        Me.Label98.Location = New System.Drawing.Point(20, 82)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(44, 15)
        Me.Label98.TabIndex = 75
        Me.Label98.Text = "Visado"
        '
        'TextBox23
        '
        Me.TextBox23.Location = New System.Drawing.Point(103, 27)
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Size = New System.Drawing.Size(218, 21)
        Me.TextBox23.TabIndex = 8
        '
        'ComboBox8
        '
        Me.ComboBox8.FormattingEnabled = True
        Me.ComboBox8.Items.AddRange(New Object() {"Todos", "Sí", "No"})
        Me.ComboBox8.Location = New System.Drawing.Point(103, 53)
        Me.ComboBox8.Name = "ComboBox8"
        Me.ComboBox8.Size = New System.Drawing.Size(218, 23)
        Me.ComboBox8.TabIndex = 9
        '
        'Label93
        '
        Me.Label93.AutoSize = True
        Me.Label93.Location = New System.Drawing.Point(20, 56)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(74, 15)
        Me.Label93.TabIndex = 73
        Me.Label93.Text = "Satisfactorio"
        '
        'Label94
        '
        Me.Label94.AutoSize = True
        Me.Label94.Location = New System.Drawing.Point(20, 31)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(70, 15)
        Me.Label94.TabIndex = 72
        Me.Label94.Text = "Registro de"
        '
        'Label95
        '
        Me.Label95.AutoSize = True
        Me.Label95.Location = New System.Drawing.Point(58, 264)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(39, 15)
        Me.Label95.TabIndex = 9
        Me.Label95.Text = "Hasta"
        '
        'DtCon02
        '
        Me.DtCon02.Enabled = False
        Me.DtCon02.Location = New System.Drawing.Point(121, 260)
        Me.DtCon02.Name = "DtCon02"
        Me.DtCon02.Size = New System.Drawing.Size(200, 21)
        Me.DtCon02.TabIndex = 13
        '
        'Label96
        '
        Me.Label96.AutoSize = True
        Me.Label96.Location = New System.Drawing.Point(58, 235)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(43, 15)
        Me.Label96.TabIndex = 7
        Me.Label96.Text = "Desde"
        '
        'DtCon01
        '
        Me.DtCon01.Enabled = False
        Me.DtCon01.Location = New System.Drawing.Point(121, 231)
        Me.DtCon01.Name = "DtCon01"
        Me.DtCon01.Size = New System.Drawing.Size(200, 21)
        Me.DtCon01.TabIndex = 12
        '
        'Button24
        '
        Me.Button24.Location = New System.Drawing.Point(213, 154)
        Me.Button24.Name = "Button24"
        Me.Button24.Size = New System.Drawing.Size(139, 34)
        Me.Button24.TabIndex = 11
        Me.Button24.Text = "Mes &Siguiente"
        Me.Button24.UseVisualStyleBackColor = True
        '
        'Button25
        '
        Me.Button25.Location = New System.Drawing.Point(61, 154)
        Me.Button25.Name = "Button25"
        Me.Button25.Size = New System.Drawing.Size(139, 34)
        Me.Button25.TabIndex = 10
        Me.Button25.Text = "Mes &Anterior"
        Me.Button25.UseVisualStyleBackColor = True
        '
        'Label97
        '
        Me.Label97.AutoSize = True
        Me.Label97.Location = New System.Drawing.Point(118, 122)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(52, 15)
        Me.Label97.TabIndex = 2
        Me.Label97.Text = "Label97"
        '
        'RbCon02
        '
        Me.RbCon02.AutoSize = True
        Me.RbCon02.Location = New System.Drawing.Point(32, 201)
        Me.RbCon02.Name = "RbCon02"
        Me.RbCon02.Size = New System.Drawing.Size(87, 19)
        Me.RbCon02.TabIndex = 1
        Me.RbCon02.Text = "Por Fechas"
        Me.RbCon02.UseVisualStyleBackColor = True
        '
        'RbConMes01
        '
        Me.RbConMes01.AutoSize = True
        Me.RbConMes01.Checked = True
        Me.RbConMes01.Location = New System.Drawing.Point(32, 120)
        Me.RbConMes01.Name = "RbConMes01"
        Me.RbConMes01.Size = New System.Drawing.Size(71, 19)
        Me.RbConMes01.TabIndex = 0
        Me.RbConMes01.TabStop = True
        Me.RbConMes01.Text = "Por Mes"
        Me.RbConMes01.UseVisualStyleBackColor = False
        '
        'Label92
        '
        Me.Label92.AutoSize = True
        Me.Label92.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label92.Location = New System.Drawing.Point(8, 23)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(174, 18)
        Me.Label92.TabIndex = 33
        Me.Label92.Text = "Revisión de Registros"
        '
        'CkCon04
        '
        Me.CkCon04.AutoSize = True
        Me.CkCon04.Enabled = False
        Me.CkCon04.Location = New System.Drawing.Point(155, 140)
        Me.CkCon04.Name = "CkCon04"
        Me.CkCon04.Size = New System.Drawing.Size(221, 19)
        Me.CkCon04.TabIndex = 32
        Me.CkCon04.Text = " Lleno si es un sí y vacío si es un no."
        Me.CkCon04.UseVisualStyleBackColor = True
        '
        'CkCon03
        '
        Me.CkCon03.AutoSize = True
        Me.CkCon03.Enabled = False
        Me.CkCon03.Location = New System.Drawing.Point(155, 118)
        Me.CkCon03.Name = "CkCon03"
        Me.CkCon03.Size = New System.Drawing.Size(221, 19)
        Me.CkCon03.TabIndex = 31
        Me.CkCon03.Text = " Lleno si es un sí y vacío si es un no."
        Me.CkCon03.UseVisualStyleBackColor = True
        '
        'TxCon05
        '
        Me.TxCon05.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.TxCon05.Location = New System.Drawing.Point(156, 164)
        Me.TxCon05.Mask = "00/00/0000"
        Me.TxCon05.Name = "TxCon05"
        Me.TxCon05.ReadOnly = True
        Me.TxCon05.Size = New System.Drawing.Size(81, 21)
        Me.TxCon05.TabIndex = 30
        Me.TxCon05.ValidatingType = GetType(Date)
        '
        'TxCon02
        '
        Me.TxCon02.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.TxCon02.Location = New System.Drawing.Point(155, 90)
        Me.TxCon02.Mask = "00/00/0000"
        Me.TxCon02.Name = "TxCon02"
        Me.TxCon02.ReadOnly = True
        Me.TxCon02.Size = New System.Drawing.Size(81, 21)
        Me.TxCon02.TabIndex = 29
        Me.TxCon02.ValidatingType = GetType(Date)
        '
        'TxCon06
        '
        Me.TxCon06.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.TxCon06.Location = New System.Drawing.Point(156, 194)
        Me.TxCon06.Name = "TxCon06"
        Me.TxCon06.ReadOnly = True
        Me.TxCon06.Size = New System.Drawing.Size(333, 21)
        Me.TxCon06.TabIndex = 7
        '
        'TxCon01
        '
        Me.TxCon01.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.TxCon01.Location = New System.Drawing.Point(155, 64)
        Me.TxCon01.Name = "TxCon01"
        Me.TxCon01.ReadOnly = True
        Me.TxCon01.Size = New System.Drawing.Size(334, 21)
        Me.TxCon01.TabIndex = 6
        '
        'Label91
        '
        Me.Label91.AutoSize = True
        Me.Label91.Location = New System.Drawing.Point(8, 195)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(144, 15)
        Me.Label91.TabIndex = 5
        Me.Label91.Text = "Responsable del registro"
        '
        'Label90
        '
        Me.Label90.AutoSize = True
        Me.Label90.Location = New System.Drawing.Point(8, 165)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(138, 15)
        Me.Label90.TabIndex = 4
        Me.Label90.Text = "Tarea pendiente para el"
        '
        'Label89
        '
        Me.Label89.AutoSize = True
        Me.Label89.Location = New System.Drawing.Point(8, 138)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(44, 15)
        Me.Label89.TabIndex = 3
        Me.Label89.Text = "Visado"
        '
        'Label88
        '
        Me.Label88.AutoSize = True
        Me.Label88.Location = New System.Drawing.Point(8, 112)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(74, 15)
        Me.Label88.TabIndex = 2
        Me.Label88.Text = "Satisfactorio"
        '
        'Label87
        '
        Me.Label87.AutoSize = True
        Me.Label87.Location = New System.Drawing.Point(8, 88)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(41, 15)
        Me.Label87.TabIndex = 1
        Me.Label87.Text = "Fecha"
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.Location = New System.Drawing.Point(8, 65)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(49, 15)
        Me.Label73.TabIndex = 0
        Me.Label73.Text = "Informe"
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.Button4)
        Me.TabPage3.Controls.Add(Me.Button3)
        Me.TabPage3.Controls.Add(Me.TxRE)
        Me.TabPage3.Controls.Add(Me.Label8)
        Me.TabPage3.Controls.Add(Me.TxLE)
        Me.TabPage3.Controls.Add(Me.TxDur)
        Me.TabPage3.Controls.Add(Me.TxTT)
        Me.TabPage3.Controls.Add(Me.TxEx)
        Me.TabPage3.Controls.Add(Me.MeFecha)
        Me.TabPage3.Controls.Add(Me.Label7)
        Me.TabPage3.Controls.Add(Me.Label5)
        Me.TabPage3.Controls.Add(Me.Label2)
        Me.TabPage3.Controls.Add(Me.Label1)
        Me.TabPage3.Controls.Add(Me.DgEx)
        Me.TabPage3.Controls.Add(Me.GroupBox1)
        Me.TabPage3.Controls.Add(Me.Label6)
        Me.TabPage3.Controls.Add(Me.Label4)
        Me.TabPage3.Controls.Add(Me.Label3)
        Me.TabPage3.Location = New System.Drawing.Point(4, 24)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(1019, 578)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Capacitación del Personal"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(249, 272)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(210, 53)
        Me.Button4.TabIndex = 38
        Me.Button4.Text = "Vista &Previa"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(21, 272)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(210, 53)
        Me.Button3.TabIndex = 37
        Me.Button3.Text = "V&er Asistencia"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'TxRE
        '
        Me.TxRE.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.TxRE.Location = New System.Drawing.Point(164, 228)
        Me.TxRE.Name = "TxRE"
        Me.TxRE.ReadOnly = True
        Me.TxRE.Size = New System.Drawing.Size(314, 21)
        Me.TxRE.TabIndex = 34
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(16, 232)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(144, 15)
        Me.Label8.TabIndex = 33
        Me.Label8.Text = "Responsable del registro"
        '
        'TxLE
        '
        Me.TxLE.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.TxLE.Location = New System.Drawing.Point(164, 199)
        Me.TxLE.Name = "TxLE"
        Me.TxLE.ReadOnly = True
        Me.TxLE.Size = New System.Drawing.Size(314, 21)
        Me.TxLE.TabIndex = 32
        '
        'TxDur
        '
        Me.TxDur.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.TxDur.Location = New System.Drawing.Point(164, 171)
        Me.TxDur.Name = "TxDur"
        Me.TxDur.ReadOnly = True
        Me.TxDur.Size = New System.Drawing.Size(118, 21)
        Me.TxDur.TabIndex = 31
        '
        'TxTT
        '
        Me.TxTT.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.TxTT.Location = New System.Drawing.Point(164, 143)
        Me.TxTT.Name = "TxTT"
        Me.TxTT.ReadOnly = True
        Me.TxTT.Size = New System.Drawing.Size(314, 21)
        Me.TxTT.TabIndex = 30
        '
        'TxEx
        '
        Me.TxEx.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.TxEx.Location = New System.Drawing.Point(164, 116)
        Me.TxEx.Name = "TxEx"
        Me.TxEx.ReadOnly = True
        Me.TxEx.Size = New System.Drawing.Size(314, 21)
        Me.TxEx.TabIndex = 29
        '
        'MeFecha
        '
        Me.MeFecha.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.MeFecha.Location = New System.Drawing.Point(164, 89)
        Me.MeFecha.Mask = "00/00/0000"
        Me.MeFecha.Name = "MeFecha"
        Me.MeFecha.ReadOnly = True
        Me.MeFecha.Size = New System.Drawing.Size(81, 21)
        Me.MeFecha.TabIndex = 28
        Me.MeFecha.ValidatingType = GetType(Date)
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(16, 199)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(113, 15)
        Me.Label7.TabIndex = 27
        Me.Label7.Text = "Lugar de Ejecución"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(16, 143)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(96, 15)
        Me.Label5.TabIndex = 25
        Me.Label5.Text = "Temas Tratados"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(12, 48)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(91, 18)
        Me.Label2.TabIndex = 22
        Me.Label2.Text = "Exposición"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(6, 12)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(311, 15)
        Me.Label1.TabIndex = 21
        Me.Label1.Text = "Permitirá llevar al día las capacitaciones que se imparta"
        '
        'DgEx
        '
        Me.DgEx.AllowUserToAddRows = False
        Me.DgEx.AllowUserToDeleteRows = False
        Me.DgEx.AutoGenerateColumns = False
        Me.DgEx.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DgEx.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DgEx.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DgEx.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.CodigoDataGridViewTextBoxColumn, Me.FechaDataGridViewTextBoxColumn, Me.ExpositorDataGridViewTextBoxColumn, Me.TemasTraDataGridViewTextBoxColumn, Me.DuraciónDataGridViewTextBoxColumn, Me.LugarEDataGridViewTextBoxColumn, Me.ResponsableDataGridViewTextBoxColumn})
        Me.DgEx.DataSource = Me.BindingSource1
        Me.DgEx.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.DgEx.Location = New System.Drawing.Point(3, 335)
        Me.DgEx.Name = "DgEx"
        Me.DgEx.ReadOnly = True
        Me.DgEx.RowHeadersWidth = 10
        Me.DgEx.Size = New System.Drawing.Size(1013, 240)
        Me.DgEx.TabIndex = 36
        '
        'CodigoDataGridViewTextBoxColumn
        '
        Me.CodigoDataGridViewTextBoxColumn.DataPropertyName = "Codigo"
        Me.CodigoDataGridViewTextBoxColumn.HeaderText = "Codigo"
        Me.CodigoDataGridViewTextBoxColumn.Name = "CodigoDataGridViewTextBoxColumn"
        Me.CodigoDataGridViewTextBoxColumn.ReadOnly = True
        Me.CodigoDataGridViewTextBoxColumn.Visible = False
        '
        'FechaDataGridViewTextBoxColumn
        '
        Me.FechaDataGridViewTextBoxColumn.DataPropertyName = "Fecha"
        Me.FechaDataGridViewTextBoxColumn.HeaderText = "Fecha"
        Me.FechaDataGridViewTextBoxColumn.Name = "FechaDataGridViewTextBoxColumn"
        Me.FechaDataGridViewTextBoxColumn.ReadOnly = True
        '
        'ExpositorDataGridViewTextBoxColumn
        '
        Me.ExpositorDataGridViewTextBoxColumn.DataPropertyName = "Expositor"
        Me.ExpositorDataGridViewTextBoxColumn.HeaderText = "Expositor"
        Me.ExpositorDataGridViewTextBoxColumn.Name = "ExpositorDataGridViewTextBoxColumn"
        Me.ExpositorDataGridViewTextBoxColumn.ReadOnly = True
        '
        'TemasTraDataGridViewTextBoxColumn
        '
        Me.TemasTraDataGridViewTextBoxColumn.DataPropertyName = "TemasTra"
        Me.TemasTraDataGridViewTextBoxColumn.HeaderText = "Temas Tratados"
        Me.TemasTraDataGridViewTextBoxColumn.Name = "TemasTraDataGridViewTextBoxColumn"
        Me.TemasTraDataGridViewTextBoxColumn.ReadOnly = True
        '
        'DuraciónDataGridViewTextBoxColumn
        '
        Me.DuraciónDataGridViewTextBoxColumn.DataPropertyName = "Duración"
        Me.DuraciónDataGridViewTextBoxColumn.HeaderText = "Duración"
        Me.DuraciónDataGridViewTextBoxColumn.Name = "DuraciónDataGridViewTextBoxColumn"
        Me.DuraciónDataGridViewTextBoxColumn.ReadOnly = True
        '
        'LugarEDataGridViewTextBoxColumn
        '
        Me.LugarEDataGridViewTextBoxColumn.DataPropertyName = "LugarE"
        Me.LugarEDataGridViewTextBoxColumn.HeaderText = "Lugar Exposición"
        Me.LugarEDataGridViewTextBoxColumn.Name = "LugarEDataGridViewTextBoxColumn"
        Me.LugarEDataGridViewTextBoxColumn.ReadOnly = True
        '
        'ResponsableDataGridViewTextBoxColumn
        '
        Me.ResponsableDataGridViewTextBoxColumn.DataPropertyName = "Responsable"
        Me.ResponsableDataGridViewTextBoxColumn.HeaderText = "Responsable del Registro"
        Me.ResponsableDataGridViewTextBoxColumn.Name = "ResponsableDataGridViewTextBoxColumn"
        Me.ResponsableDataGridViewTextBoxColumn.ReadOnly = True
        '
        'BindingSource1
        '
        Me.BindingSource1.DataMember = "Exposicion"
        Me.BindingSource1.DataSource = Me.APPCCDataSet
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.TxRes1)
        Me.GroupBox1.Controls.Add(Me.Label12)
        Me.GroupBox1.Controls.Add(Me.Label13)
        Me.GroupBox1.Controls.Add(Me.DtEx2)
        Me.GroupBox1.Controls.Add(Me.TxLugarE1)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.TxDur1)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.TxTT1)
        Me.GroupBox1.Controls.Add(Me.DTEx1)
        Me.GroupBox1.Controls.Add(Me.TxEx1)
        Me.GroupBox1.Controls.Add(Me.Label14)
        Me.GroupBox1.Controls.Add(Me.Button2)
        Me.GroupBox1.Controls.Add(Me.Label15)
        Me.GroupBox1.Controls.Add(Me.Button1)
        Me.GroupBox1.Controls.Add(Me.Label16)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.Label17)
        Me.GroupBox1.Controls.Add(Me.RbFilEX)
        Me.GroupBox1.Controls.Add(Me.RbMesEX)
        Me.GroupBox1.Location = New System.Drawing.Point(495, 6)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(482, 319)
        Me.GroupBox1.TabIndex = 35
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Filtrar por"
        '
        'TxRes1
        '
        Me.TxRes1.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.TxRes1.Enabled = False
        Me.TxRes1.Location = New System.Drawing.Point(162, 283)
        Me.TxRes1.Name = "TxRes1"
        Me.TxRes1.Size = New System.Drawing.Size(298, 21)
        Me.TxRes1.TabIndex = 45
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(104, 146)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(39, 15)
        Me.Label12.TabIndex = 9
        Me.Label12.Text = "Hasta"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(13, 286)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(144, 15)
        Me.Label13.TabIndex = 44
        Me.Label13.Text = "Responsable del registro"
        '
        'DtEx2
        '
        Me.DtEx2.Enabled = False
        Me.DtEx2.Location = New System.Drawing.Point(167, 143)
        Me.DtEx2.Name = "DtEx2"
        Me.DtEx2.Size = New System.Drawing.Size(200, 21)
        Me.DtEx2.TabIndex = 8
        '
        'TxLugarE1
        '
        Me.TxLugarE1.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.TxLugarE1.Enabled = False
        Me.TxLugarE1.Location = New System.Drawing.Point(162, 257)
        Me.TxLugarE1.Name = "TxLugarE1"
        Me.TxLugarE1.Size = New System.Drawing.Size(298, 21)
        Me.TxLugarE1.TabIndex = 43
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(104, 120)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(43, 15)
        Me.Label11.TabIndex = 7
        Me.Label11.Text = "Desde"
        '
        'TxDur1
        '
        Me.TxDur1.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.TxDur1.Enabled = False
        Me.TxDur1.Location = New System.Drawing.Point(162, 231)
        Me.TxDur1.Name = "TxDur1"
        Me.TxDur1.Size = New System.Drawing.Size(118, 21)
        Me.TxDur1.TabIndex = 42
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(30, 122)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(41, 15)
        Me.Label10.TabIndex = 6
        Me.Label10.Text = "Fecha"
        Me.Label10.Visible = False
        '
        'TxTT1
        '
        Me.TxTT1.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.TxTT1.Enabled = False
        Me.TxTT1.Location = New System.Drawing.Point(162, 205)
        Me.TxTT1.Name = "TxTT1"
        Me.TxTT1.Size = New System.Drawing.Size(298, 21)
        Me.TxTT1.TabIndex = 41
        '
        'DTEx1
        '
        Me.DTEx1.Enabled = False
        Me.DTEx1.Location = New System.Drawing.Point(167, 117)
        Me.DTEx1.Name = "DTEx1"
        Me.DTEx1.Size = New System.Drawing.Size(200, 21)
        Me.DTEx1.TabIndex = 5
        '
        'TxEx1
        '
        Me.TxEx1.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.TxEx1.Enabled = False
        Me.TxEx1.Location = New System.Drawing.Point(162, 179)
        Me.TxEx1.Name = "TxEx1"
        Me.TxEx1.Size = New System.Drawing.Size(298, 21)
        Me.TxEx1.TabIndex = 40
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(13, 256)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(113, 15)
        Me.Label14.TabIndex = 39
        Me.Label14.Text = "Lugar de Ejecución"
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(247, 49)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(209, 34)
        Me.Button2.TabIndex = 4
        Me.Button2.Text = "Mes &Siguiente"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(13, 230)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(57, 15)
        Me.Label15.TabIndex = 38
        Me.Label15.Text = "Duración"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(32, 49)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(209, 34)
        Me.Button1.TabIndex = 3
        Me.Button1.Text = "Mes &Anterior"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(13, 204)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(96, 15)
        Me.Label16.TabIndex = 37
        Me.Label16.Text = "Temas Tratados"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(102, 24)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(45, 15)
        Me.Label9.TabIndex = 2
        Me.Label9.Text = "Label9"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(13, 178)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(58, 15)
        Me.Label17.TabIndex = 36
        Me.Label17.Text = "Expositor"
        '
        'RbFilEX
        '
        Me.RbFilEX.AutoSize = True
        Me.RbFilEX.Location = New System.Drawing.Point(12, 92)
        Me.RbFilEX.Name = "RbFilEX"
        Me.RbFilEX.Size = New System.Drawing.Size(80, 19)
        Me.RbFilEX.TabIndex = 1
        Me.RbFilEX.Text = "Por Filtros"
        Me.RbFilEX.UseVisualStyleBackColor = True
        '
        'RbMesEX
        '
        Me.RbMesEX.AutoSize = True
        Me.RbMesEX.Checked = True
        Me.RbMesEX.Location = New System.Drawing.Point(12, 22)
        Me.RbMesEX.Name = "RbMesEX"
        Me.RbMesEX.Size = New System.Drawing.Size(71, 19)
        Me.RbMesEX.TabIndex = 0
        Me.RbMesEX.TabStop = True
        Me.RbMesEX.Text = "Por Mes"
        Me.RbMesEX.UseVisualStyleBackColor = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(16, 171)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(57, 15)
        Me.Label6.TabIndex = 26
        Me.Label6.Text = "Duración"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(16, 116)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(58, 15)
        Me.Label4.TabIndex = 24
        Me.Label4.Text = "Expositor"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(16, 93)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(41, 15)
        Me.Label3.TabIndex = 23
        Me.Label3.Text = "Fecha"
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.TxHS1901)
        Me.TabPage4.Controls.Add(Me.Label129)
        Me.TabPage4.Controls.Add(Me.Button34)
        Me.TabPage4.Controls.Add(Me.DgHS19)
        Me.TabPage4.Controls.Add(Me.GroupBox8)
        Me.TabPage4.Controls.Add(Me.TxHS1902)
        Me.TabPage4.Controls.Add(Me.TxHS1905)
        Me.TabPage4.Controls.Add(Me.Label100)
        Me.TabPage4.Controls.Add(Me.TxHS1904)
        Me.TabPage4.Controls.Add(Me.Label101)
        Me.TabPage4.Controls.Add(Me.TxHS1903)
        Me.TabPage4.Controls.Add(Me.Label102)
        Me.TabPage4.Controls.Add(Me.Label103)
        Me.TabPage4.Controls.Add(Me.CkHs1902)
        Me.TabPage4.Controls.Add(Me.Label104)
        Me.TabPage4.Controls.Add(Me.CkHS1901)
        Me.TabPage4.Controls.Add(Me.Label105)
        Me.TabPage4.Controls.Add(Me.Label99)
        Me.TabPage4.Location = New System.Drawing.Point(4, 24)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(1019, 578)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "Condiciones Sanitarias de transporte"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'TxHS1901
        '
        Me.TxHS1901.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.TxHS1901.Location = New System.Drawing.Point(174, 86)
        Me.TxHS1901.Mask = "00/00/0000"
        Me.TxHS1901.Name = "TxHS1901"
        Me.TxHS1901.ReadOnly = True
        Me.TxHS1901.Size = New System.Drawing.Size(81, 21)
        Me.TxHS1901.TabIndex = 78
        Me.TxHS1901.ValidatingType = GetType(Date)
        '
        'Label129
        '
        Me.Label129.AutoSize = True
        Me.Label129.Location = New System.Drawing.Point(16, 89)
        Me.Label129.Name = "Label129"
        Me.Label129.Size = New System.Drawing.Size(41, 15)
        Me.Label129.TabIndex = 77
        Me.Label129.Text = "Fecha"
        '
        'Button34
        '
        Me.Button34.Enabled = False
        Me.Button34.Location = New System.Drawing.Point(136, 261)
        Me.Button34.Name = "Button34"
        Me.Button34.Size = New System.Drawing.Size(144, 52)
        Me.Button34.TabIndex = 75
        Me.Button34.Text = "&Vista Previa"
        Me.Button34.UseVisualStyleBackColor = True
        '
        'DgHS19
        '
        Me.DgHS19.AllowUserToAddRows = False
        Me.DgHS19.AllowUserToDeleteRows = False
        Me.DgHS19.AutoGenerateColumns = False
        Me.DgHS19.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DgHS19.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DgHS19.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DgHS19.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IdDataGridViewTextBoxColumn2, Me.FechaDataGridViewTextBoxColumn4, Me.EstadoPisoDataGridViewCheckBoxColumn, Me.DisposicionDataGridViewCheckBoxColumn, Me.NombreDelTransDataGridViewTextBoxColumn, Me.NPlacaDataGridViewTextBoxColumn, Me.DesifectanteDataGridViewTextBoxColumn, Me.AccionDataGridViewTextBoxColumn, Me.ResponsableDataGridViewTextBoxColumn3})
        Me.DgHS19.DataSource = Me.HS19BindingSource
        Me.DgHS19.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.DgHS19.Location = New System.Drawing.Point(3, 327)
        Me.DgHS19.Name = "DgHS19"
        Me.DgHS19.ReadOnly = True
        Me.DgHS19.RowHeadersWidth = 10
        Me.DgHS19.Size = New System.Drawing.Size(1013, 248)
        Me.DgHS19.TabIndex = 74
        '
        'IdDataGridViewTextBoxColumn2
        '
        Me.IdDataGridViewTextBoxColumn2.DataPropertyName = "Id"
        Me.IdDataGridViewTextBoxColumn2.HeaderText = "Id"
        Me.IdDataGridViewTextBoxColumn2.Name = "IdDataGridViewTextBoxColumn2"
        Me.IdDataGridViewTextBoxColumn2.ReadOnly = True
        Me.IdDataGridViewTextBoxColumn2.Visible = False
        '
        'FechaDataGridViewTextBoxColumn4
        '
        Me.FechaDataGridViewTextBoxColumn4.DataPropertyName = "Fecha"
        Me.FechaDataGridViewTextBoxColumn4.HeaderText = "Fecha"
        Me.FechaDataGridViewTextBoxColumn4.Name = "FechaDataGridViewTextBoxColumn4"
        Me.FechaDataGridViewTextBoxColumn4.ReadOnly = True
        '
        'EstadoPisoDataGridViewCheckBoxColumn
        '
        Me.EstadoPisoDataGridViewCheckBoxColumn.DataPropertyName = "EstadoPiso"
        Me.EstadoPisoDataGridViewCheckBoxColumn.HeaderText = "Estado del Piso"
        Me.EstadoPisoDataGridViewCheckBoxColumn.Name = "EstadoPisoDataGridViewCheckBoxColumn"
        Me.EstadoPisoDataGridViewCheckBoxColumn.ReadOnly = True
        '
        'DisposicionDataGridViewCheckBoxColumn
        '
        Me.DisposicionDataGridViewCheckBoxColumn.DataPropertyName = "Disposicion"
        Me.DisposicionDataGridViewCheckBoxColumn.HeaderText = "Disposición"
        Me.DisposicionDataGridViewCheckBoxColumn.Name = "DisposicionDataGridViewCheckBoxColumn"
        Me.DisposicionDataGridViewCheckBoxColumn.ReadOnly = True
        '
        'NombreDelTransDataGridViewTextBoxColumn
        '
        Me.NombreDelTransDataGridViewTextBoxColumn.DataPropertyName = "NombreDelTrans"
        Me.NombreDelTransDataGridViewTextBoxColumn.HeaderText = "Nombre del Transportista"
        Me.NombreDelTransDataGridViewTextBoxColumn.Name = "NombreDelTransDataGridViewTextBoxColumn"
        Me.NombreDelTransDataGridViewTextBoxColumn.ReadOnly = True
        '
        'NPlacaDataGridViewTextBoxColumn
        '
        Me.NPlacaDataGridViewTextBoxColumn.DataPropertyName = "NPlaca"
        Me.NPlacaDataGridViewTextBoxColumn.HeaderText = "Número de Placa"
        Me.NPlacaDataGridViewTextBoxColumn.Name = "NPlacaDataGridViewTextBoxColumn"
        Me.NPlacaDataGridViewTextBoxColumn.ReadOnly = True
        '
        'DesifectanteDataGridViewTextBoxColumn
        '
        Me.DesifectanteDataGridViewTextBoxColumn.DataPropertyName = "Desifectante"
        Me.DesifectanteDataGridViewTextBoxColumn.HeaderText = "Desifectante"
        Me.DesifectanteDataGridViewTextBoxColumn.Name = "DesifectanteDataGridViewTextBoxColumn"
        Me.DesifectanteDataGridViewTextBoxColumn.ReadOnly = True
        '
        'AccionDataGridViewTextBoxColumn
        '
        Me.AccionDataGridViewTextBoxColumn.DataPropertyName = "Accion"
        Me.AccionDataGridViewTextBoxColumn.HeaderText = "Accion"
        Me.AccionDataGridViewTextBoxColumn.Name = "AccionDataGridViewTextBoxColumn"
        Me.AccionDataGridViewTextBoxColumn.ReadOnly = True
        '
        'ResponsableDataGridViewTextBoxColumn3
        '
        Me.ResponsableDataGridViewTextBoxColumn3.DataPropertyName = "Responsable"
        Me.ResponsableDataGridViewTextBoxColumn3.HeaderText = "Responsable"
        Me.ResponsableDataGridViewTextBoxColumn3.Name = "ResponsableDataGridViewTextBoxColumn3"
        Me.ResponsableDataGridViewTextBoxColumn3.ReadOnly = True
        '
        'HS19BindingSource
        '
        Me.HS19BindingSource.DataMember = "HS19"
        Me.HS19BindingSource.DataSource = Me.APPCCDataSet
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.Button32)
        Me.GroupBox8.Controls.Add(Me.ComboBox13)
        Me.GroupBox8.Controls.Add(Me.Label127)
        Me.GroupBox8.Controls.Add(Me.ComboBox12)
        Me.GroupBox8.Controls.Add(Me.TextBox30)
        Me.GroupBox8.Controls.Add(Me.Label120)
        Me.GroupBox8.Controls.Add(Me.TextBox31)
        Me.GroupBox8.Controls.Add(Me.Label121)
        Me.GroupBox8.Controls.Add(Me.ComboBox11)
        Me.GroupBox8.Controls.Add(Me.Label122)
        Me.GroupBox8.Controls.Add(Me.Label123)
        Me.GroupBox8.Controls.Add(Me.Label124)
        Me.GroupBox8.Controls.Add(Me.DateTimePicker7)
        Me.GroupBox8.Controls.Add(Me.Label125)
        Me.GroupBox8.Controls.Add(Me.DateTimePicker8)
        Me.GroupBox8.Controls.Add(Me.Button30)
        Me.GroupBox8.Controls.Add(Me.Button31)
        Me.GroupBox8.Controls.Add(Me.Label126)
        Me.GroupBox8.Controls.Add(Me.RadioButton8)
        Me.GroupBox8.Controls.Add(Me.RadioButton9)
        Me.GroupBox8.Location = New System.Drawing.Point(452, 6)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(525, 315)
        Me.GroupBox8.TabIndex = 73
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Filtrar por"
        '
        'Button32
        '
        Me.Button32.Location = New System.Drawing.Point(296, 22)
        Me.Button32.Name = "Button32"
        Me.Button32.Size = New System.Drawing.Size(61, 29)
        Me.Button32.TabIndex = 81
        Me.Button32.Text = "&Buscar"
        Me.Button32.UseVisualStyleBackColor = True
        '
        'ComboBox13
        '
        Me.ComboBox13.FormattingEnabled = True
        Me.ComboBox13.Items.AddRange(New Object() {"Todos", "Sí", "No"})
        Me.ComboBox13.Location = New System.Drawing.Point(148, 132)
        Me.ComboBox13.Name = "ComboBox13"
        Me.ComboBox13.Size = New System.Drawing.Size(319, 23)
        Me.ComboBox13.TabIndex = 79
        '
        'Label127
        '
        Me.Label127.AutoSize = True
        Me.Label127.Location = New System.Drawing.Point(14, 136)
        Me.Label127.Name = "Label127"
        Me.Label127.Size = New System.Drawing.Size(129, 15)
        Me.Label127.TabIndex = 80
        Me.Label127.Text = "Disposición de las caj."
        '
        'ComboBox12
        '
        Me.ComboBox12.FormattingEnabled = True
        Me.ComboBox12.Items.AddRange(New Object() {"Todos", "Sí", "No"})
        Me.ComboBox12.Location = New System.Drawing.Point(148, 25)
        Me.ComboBox12.Name = "ComboBox12"
        Me.ComboBox12.Size = New System.Drawing.Size(145, 23)
        Me.ComboBox12.TabIndex = 78
        '
        'TextBox30
        '
        Me.TextBox30.Location = New System.Drawing.Point(147, 79)
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox30.Size = New System.Drawing.Size(321, 21)
        Me.TextBox30.TabIndex = 76
        '
        'Label120
        '
        Me.Label120.AutoSize = True
        Me.Label120.Location = New System.Drawing.Point(14, 84)
        Me.Label120.Name = "Label120"
        Me.Label120.Size = New System.Drawing.Size(82, 15)
        Me.Label120.TabIndex = 77
        Me.Label120.Text = "Desinfectante"
        '
        'TextBox31
        '
        Me.TextBox31.Location = New System.Drawing.Point(147, 55)
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox31.Size = New System.Drawing.Size(321, 21)
        Me.TextBox31.TabIndex = 74
        '
        'Label121
        '
        Me.Label121.AutoSize = True
        Me.Label121.Location = New System.Drawing.Point(13, 59)
        Me.Label121.Name = "Label121"
        Me.Label121.Size = New System.Drawing.Size(103, 15)
        Me.Label121.TabIndex = 75
        Me.Label121.Text = "Numero de Placa"
        '
        'ComboBox11
        '
        Me.ComboBox11.FormattingEnabled = True
        Me.ComboBox11.Items.AddRange(New Object() {"Todos", "Sí", "No"})
        Me.ComboBox11.Location = New System.Drawing.Point(147, 105)
        Me.ComboBox11.Name = "ComboBox11"
        Me.ComboBox11.Size = New System.Drawing.Size(321, 23)
        Me.ComboBox11.TabIndex = 9
        '
        'Label122
        '
        Me.Label122.AutoSize = True
        Me.Label122.Location = New System.Drawing.Point(14, 109)
        Me.Label122.Name = "Label122"
        Me.Label122.Size = New System.Drawing.Size(92, 15)
        Me.Label122.TabIndex = 73
        Me.Label122.Text = "Estado del Piso"
        '
        'Label123
        '
        Me.Label123.AutoSize = True
        Me.Label123.Location = New System.Drawing.Point(13, 29)
        Me.Label123.Name = "Label123"
        Me.Label123.Size = New System.Drawing.Size(116, 15)
        Me.Label123.TabIndex = 72
        Me.Label123.Text = "Nombre del Transp."
        '
        'Label124
        '
        Me.Label124.AutoSize = True
        Me.Label124.Location = New System.Drawing.Point(159, 278)
        Me.Label124.Name = "Label124"
        Me.Label124.Size = New System.Drawing.Size(39, 15)
        Me.Label124.TabIndex = 9
        Me.Label124.Text = "Hasta"
        '
        'DateTimePicker7
        '
        Me.DateTimePicker7.Enabled = False
        Me.DateTimePicker7.Location = New System.Drawing.Point(222, 274)
        Me.DateTimePicker7.Name = "DateTimePicker7"
        Me.DateTimePicker7.Size = New System.Drawing.Size(200, 21)
        Me.DateTimePicker7.TabIndex = 13
        '
        'Label125
        '
        Me.Label125.AutoSize = True
        Me.Label125.Location = New System.Drawing.Point(159, 252)
        Me.Label125.Name = "Label125"
        Me.Label125.Size = New System.Drawing.Size(43, 15)
        Me.Label125.TabIndex = 7
        Me.Label125.Text = "Desde"
        '
        'DateTimePicker8
        '
        Me.DateTimePicker8.Enabled = False
        Me.DateTimePicker8.Location = New System.Drawing.Point(222, 248)
        Me.DateTimePicker8.Name = "DateTimePicker8"
        Me.DateTimePicker8.Size = New System.Drawing.Size(200, 21)
        Me.DateTimePicker8.TabIndex = 12
        '
        'Button30
        '
        Me.Button30.Location = New System.Drawing.Point(341, 177)
        Me.Button30.Name = "Button30"
        Me.Button30.Size = New System.Drawing.Size(139, 34)
        Me.Button30.TabIndex = 11
        Me.Button30.Text = "Mes &Siguiente"
        Me.Button30.UseVisualStyleBackColor = True
        '
        'Button31
        '
        Me.Button31.Location = New System.Drawing.Point(196, 177)
        Me.Button31.Name = "Button31"
        Me.Button31.Size = New System.Drawing.Size(139, 34)
        Me.Button31.TabIndex = 10
        Me.Button31.Text = "Mes &Anterior"
        Me.Button31.UseVisualStyleBackColor = True
        '
        'Label126
        '
        Me.Label126.AutoSize = True
        Me.Label126.Location = New System.Drawing.Point(33, 207)
        Me.Label126.Name = "Label126"
        Me.Label126.Size = New System.Drawing.Size(59, 15)
        Me.Label126.TabIndex = 2
        Me.Label126.Text = "Label126"
        Me.Label126.Visible = False
        '
        'RadioButton8
        '
        Me.RadioButton8.AutoSize = True
        Me.RadioButton8.Location = New System.Drawing.Point(15, 250)
        Me.RadioButton8.Name = "RadioButton8"
        Me.RadioButton8.Size = New System.Drawing.Size(87, 19)
        Me.RadioButton8.TabIndex = 1
        Me.RadioButton8.Text = "Por Fechas"
        Me.RadioButton8.UseVisualStyleBackColor = True
        '
        'RadioButton9
        '
        Me.RadioButton9.AutoSize = True
        Me.RadioButton9.Checked = True
        Me.RadioButton9.Location = New System.Drawing.Point(15, 171)
        Me.RadioButton9.Name = "RadioButton9"
        Me.RadioButton9.Size = New System.Drawing.Size(71, 19)
        Me.RadioButton9.TabIndex = 0
        Me.RadioButton9.TabStop = True
        Me.RadioButton9.Text = "Por Mes"
        Me.RadioButton9.UseVisualStyleBackColor = False
        '
        'TxHS1902
        '
        Me.TxHS1902.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.TxHS1902.Location = New System.Drawing.Point(174, 110)
        Me.TxHS1902.Name = "TxHS1902"
        Me.TxHS1902.ReadOnly = True
        Me.TxHS1902.Size = New System.Drawing.Size(255, 21)
        Me.TxHS1902.TabIndex = 54
        '
        'TxHS1905
        '
        Me.TxHS1905.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.TxHS1905.Location = New System.Drawing.Point(174, 189)
        Me.TxHS1905.Multiline = True
        Me.TxHS1905.Name = "TxHS1905"
        Me.TxHS1905.ReadOnly = True
        Me.TxHS1905.Size = New System.Drawing.Size(254, 58)
        Me.TxHS1905.TabIndex = 53
        '
        'Label100
        '
        Me.Label100.AutoSize = True
        Me.Label100.Location = New System.Drawing.Point(17, 189)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(100, 15)
        Me.Label100.TabIndex = 52
        Me.Label100.Text = "Acción Correctiva"
        '
        'TxHS1904
        '
        Me.TxHS1904.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.TxHS1904.Location = New System.Drawing.Point(174, 163)
        Me.TxHS1904.Name = "TxHS1904"
        Me.TxHS1904.ReadOnly = True
        Me.TxHS1904.Size = New System.Drawing.Size(154, 21)
        Me.TxHS1904.TabIndex = 51
        '
        'Label101
        '
        Me.Label101.AutoSize = True
        Me.Label101.Location = New System.Drawing.Point(17, 163)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(82, 15)
        Me.Label101.TabIndex = 50
        Me.Label101.Text = "Desinfectante"
        '
        'TxHS1903
        '
        Me.TxHS1903.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.TxHS1903.Location = New System.Drawing.Point(174, 137)
        Me.TxHS1903.Name = "TxHS1903"
        Me.TxHS1903.ReadOnly = True
        Me.TxHS1903.Size = New System.Drawing.Size(116, 21)
        Me.TxHS1903.TabIndex = 49
        '
        'Label102
        '
        Me.Label102.AutoSize = True
        Me.Label102.Location = New System.Drawing.Point(17, 137)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(96, 15)
        Me.Label102.TabIndex = 48
        Me.Label102.Text = "Número o Placa"
        '
        'Label103
        '
        Me.Label103.AutoSize = True
        Me.Label103.Location = New System.Drawing.Point(16, 114)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(146, 15)
        Me.Label103.TabIndex = 45
        Me.Label103.Text = "Nombre del Transportista"
        '
        'CkHs1902
        '
        Me.CkHs1902.AutoSize = True
        Me.CkHs1902.Enabled = False
        Me.CkHs1902.Location = New System.Drawing.Point(338, 56)
        Me.CkHs1902.Name = "CkHs1902"
        Me.CkHs1902.Size = New System.Drawing.Size(15, 14)
        Me.CkHs1902.TabIndex = 44
        Me.CkHs1902.UseVisualStyleBackColor = True
        '
        'Label104
        '
        Me.Label104.AutoSize = True
        Me.Label104.Location = New System.Drawing.Point(183, 54)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(139, 15)
        Me.Label104.TabIndex = 43
        Me.Label104.Text = "Disposición de las cajas"
        '
        'CkHS1901
        '
        Me.CkHS1901.AutoSize = True
        Me.CkHS1901.Enabled = False
        Me.CkHS1901.Location = New System.Drawing.Point(148, 56)
        Me.CkHS1901.Name = "CkHS1901"
        Me.CkHS1901.Size = New System.Drawing.Size(15, 14)
        Me.CkHS1901.TabIndex = 42
        Me.CkHS1901.UseVisualStyleBackColor = True
        '
        'Label105
        '
        Me.Label105.AutoSize = True
        Me.Label105.Location = New System.Drawing.Point(16, 54)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(92, 15)
        Me.Label105.TabIndex = 41
        Me.Label105.Text = "Estado del Piso"
        '
        'Label99
        '
        Me.Label99.AutoSize = True
        Me.Label99.Location = New System.Drawing.Point(8, 18)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(334, 15)
        Me.Label99.TabIndex = 28
        Me.Label99.Text = "Permite corroborar si las condiciones optimas del despacho"
        '
        'TabPage8
        '
        Me.TabPage8.Controls.Add(Me.DgHS20)
        Me.TabPage8.Controls.Add(Me.Button38)
        Me.TabPage8.Controls.Add(Me.GroupBox7)
        Me.TabPage8.Controls.Add(Me.TxHS2003)
        Me.TabPage8.Controls.Add(Me.TxHS2002)
        Me.TabPage8.Controls.Add(Me.TxHS2007)
        Me.TabPage8.Controls.Add(Me.TxHS2006)
        Me.TabPage8.Controls.Add(Me.TxHS2005)
        Me.TabPage8.Controls.Add(Me.TxHS2004)
        Me.TabPage8.Controls.Add(Me.Label106)
        Me.TabPage8.Controls.Add(Me.Label107)
        Me.TabPage8.Controls.Add(Me.Label108)
        Me.TabPage8.Controls.Add(Me.Label109)
        Me.TabPage8.Controls.Add(Me.Label110)
        Me.TabPage8.Controls.Add(Me.Label111)
        Me.TabPage8.Controls.Add(Me.TxHS2001)
        Me.TabPage8.Controls.Add(Me.Label112)
        Me.TabPage8.Controls.Add(Me.Label69)
        Me.TabPage8.Location = New System.Drawing.Point(4, 24)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Size = New System.Drawing.Size(1019, 578)
        Me.TabPage8.TabIndex = 7
        Me.TabPage8.Text = "Distribucción del producto"
        Me.TabPage8.UseVisualStyleBackColor = True
        '
        'DgHS20
        '
        Me.DgHS20.AllowUserToAddRows = False
        Me.DgHS20.AllowUserToDeleteRows = False
        Me.DgHS20.AutoGenerateColumns = False
        Me.DgHS20.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DgHS20.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DgHS20.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DgHS20.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IdDataGridViewTextBoxColumn3, Me.FechaDataGridViewTextBoxColumn5, Me.CantidadDataGridViewTextBoxColumn, Me.ProductoDataGridViewTextBoxColumn, Me.NombreTDataGridViewTextBoxColumn, Me.NPlacaDataGridViewTextBoxColumn1, Me.NRUCDataGridViewTextBoxColumn, Me.LugarDDataGridViewTextBoxColumn, Me.ObservacionDataGridViewTextBoxColumn, Me.ResponsableDataGridViewTextBoxColumn4})
        Me.DgHS20.DataSource = Me.HS20BindingSource
        Me.DgHS20.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.DgHS20.Location = New System.Drawing.Point(0, 323)
        Me.DgHS20.Name = "DgHS20"
        Me.DgHS20.ReadOnly = True
        Me.DgHS20.RowHeadersWidth = 10
        Me.DgHS20.Size = New System.Drawing.Size(1019, 255)
        Me.DgHS20.TabIndex = 79
        '
        'IdDataGridViewTextBoxColumn3
        '
        Me.IdDataGridViewTextBoxColumn3.DataPropertyName = "Id"
        Me.IdDataGridViewTextBoxColumn3.HeaderText = "Id"
        Me.IdDataGridViewTextBoxColumn3.Name = "IdDataGridViewTextBoxColumn3"
        Me.IdDataGridViewTextBoxColumn3.ReadOnly = True
        Me.IdDataGridViewTextBoxColumn3.Visible = False
        '
        'FechaDataGridViewTextBoxColumn5
        '
        Me.FechaDataGridViewTextBoxColumn5.DataPropertyName = "Fecha"
        Me.FechaDataGridViewTextBoxColumn5.HeaderText = "Fecha"
        Me.FechaDataGridViewTextBoxColumn5.Name = "FechaDataGridViewTextBoxColumn5"
        Me.FechaDataGridViewTextBoxColumn5.ReadOnly = True
        '
        'CantidadDataGridViewTextBoxColumn
        '
        Me.CantidadDataGridViewTextBoxColumn.DataPropertyName = "Cantidad"
        Me.CantidadDataGridViewTextBoxColumn.HeaderText = "Cantidad"
        Me.CantidadDataGridViewTextBoxColumn.Name = "CantidadDataGridViewTextBoxColumn"
        Me.CantidadDataGridViewTextBoxColumn.ReadOnly = True
        '
        'ProductoDataGridViewTextBoxColumn
        '
        Me.ProductoDataGridViewTextBoxColumn.DataPropertyName = "Producto"
        Me.ProductoDataGridViewTextBoxColumn.HeaderText = "Producto"
        Me.ProductoDataGridViewTextBoxColumn.Name = "ProductoDataGridViewTextBoxColumn"
        Me.ProductoDataGridViewTextBoxColumn.ReadOnly = True
        '
        'NombreTDataGridViewTextBoxColumn
        '
        Me.NombreTDataGridViewTextBoxColumn.DataPropertyName = "NombreT"
        Me.NombreTDataGridViewTextBoxColumn.HeaderText = "Nombre del Transportista"
        Me.NombreTDataGridViewTextBoxColumn.Name = "NombreTDataGridViewTextBoxColumn"
        Me.NombreTDataGridViewTextBoxColumn.ReadOnly = True
        '
        'NPlacaDataGridViewTextBoxColumn1
        '
        Me.NPlacaDataGridViewTextBoxColumn1.DataPropertyName = "NPlaca"
        Me.NPlacaDataGridViewTextBoxColumn1.HeaderText = "Nro de Placa"
        Me.NPlacaDataGridViewTextBoxColumn1.Name = "NPlacaDataGridViewTextBoxColumn1"
        Me.NPlacaDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'NRUCDataGridViewTextBoxColumn
        '
        Me.NRUCDataGridViewTextBoxColumn.DataPropertyName = "NRUC"
        Me.NRUCDataGridViewTextBoxColumn.HeaderText = "Nro de RUC"
        Me.NRUCDataGridViewTextBoxColumn.Name = "NRUCDataGridViewTextBoxColumn"
        Me.NRUCDataGridViewTextBoxColumn.ReadOnly = True
        '
        'LugarDDataGridViewTextBoxColumn
        '
        Me.LugarDDataGridViewTextBoxColumn.DataPropertyName = "LugarD"
        Me.LugarDDataGridViewTextBoxColumn.HeaderText = "Lugar de Destino"
        Me.LugarDDataGridViewTextBoxColumn.Name = "LugarDDataGridViewTextBoxColumn"
        Me.LugarDDataGridViewTextBoxColumn.ReadOnly = True
        '
        'ObservacionDataGridViewTextBoxColumn
        '
        Me.ObservacionDataGridViewTextBoxColumn.DataPropertyName = "Observacion"
        Me.ObservacionDataGridViewTextBoxColumn.HeaderText = "Observación"
        Me.ObservacionDataGridViewTextBoxColumn.Name = "ObservacionDataGridViewTextBoxColumn"
        Me.ObservacionDataGridViewTextBoxColumn.ReadOnly = True
        '
        'ResponsableDataGridViewTextBoxColumn4
        '
        Me.ResponsableDataGridViewTextBoxColumn4.DataPropertyName = "Responsable"
        Me.ResponsableDataGridViewTextBoxColumn4.HeaderText = "Responsable"
        Me.ResponsableDataGridViewTextBoxColumn4.Name = "ResponsableDataGridViewTextBoxColumn4"
        Me.ResponsableDataGridViewTextBoxColumn4.ReadOnly = True
        '
        'HS20BindingSource
        '
        Me.HS20BindingSource.DataMember = "HS20"
        Me.HS20BindingSource.DataSource = Me.APPCCDataSet
        '
        'Button38
        '
        Me.Button38.Enabled = False
        Me.Button38.Location = New System.Drawing.Point(163, 271)
        Me.Button38.Name = "Button38"
        Me.Button38.Size = New System.Drawing.Size(144, 46)
        Me.Button38.TabIndex = 77
        Me.Button38.Text = "&Vista Previa"
        Me.Button38.UseVisualStyleBackColor = True
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.Button36)
        Me.GroupBox7.Controls.Add(Me.ComboBox14)
        Me.GroupBox7.Controls.Add(Me.Label128)
        Me.GroupBox7.Controls.Add(Me.Button35)
        Me.GroupBox7.Controls.Add(Me.TextBox27)
        Me.GroupBox7.Controls.Add(Me.Label113)
        Me.GroupBox7.Controls.Add(Me.TextBox28)
        Me.GroupBox7.Controls.Add(Me.Label114)
        Me.GroupBox7.Controls.Add(Me.TextBox29)
        Me.GroupBox7.Controls.Add(Me.ComboBox10)
        Me.GroupBox7.Controls.Add(Me.Label115)
        Me.GroupBox7.Controls.Add(Me.Label116)
        Me.GroupBox7.Controls.Add(Me.Label117)
        Me.GroupBox7.Controls.Add(Me.DateTimePicker5)
        Me.GroupBox7.Controls.Add(Me.Label118)
        Me.GroupBox7.Controls.Add(Me.DateTimePicker6)
        Me.GroupBox7.Controls.Add(Me.Button28)
        Me.GroupBox7.Controls.Add(Me.Button29)
        Me.GroupBox7.Controls.Add(Me.Label119)
        Me.GroupBox7.Controls.Add(Me.RadioButton6)
        Me.GroupBox7.Controls.Add(Me.RadioButton7)
        Me.GroupBox7.Location = New System.Drawing.Point(496, 4)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(484, 315)
        Me.GroupBox7.TabIndex = 73
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Filtrar por"
        '
        'Button36
        '
        Me.Button36.Location = New System.Drawing.Point(382, 130)
        Me.Button36.Name = "Button36"
        Me.Button36.Size = New System.Drawing.Size(60, 25)
        Me.Button36.TabIndex = 85
        Me.Button36.Text = "&Buscar"
        Me.Button36.UseVisualStyleBackColor = True
        '
        'ComboBox14
        '
        Me.ComboBox14.FormattingEnabled = True
        Me.ComboBox14.Items.AddRange(New Object() {"Todos", "Sí", "No"})
        Me.ComboBox14.Location = New System.Drawing.Point(133, 130)
        Me.ComboBox14.Name = "ComboBox14"
        Me.ComboBox14.Size = New System.Drawing.Size(243, 23)
        Me.ComboBox14.TabIndex = 83
        '
        'Label128
        '
        Me.Label128.AutoSize = True
        Me.Label128.Location = New System.Drawing.Point(14, 136)
        Me.Label128.Name = "Label128"
        Me.Label128.Size = New System.Drawing.Size(109, 15)
        Me.Label128.TabIndex = 84
        Me.Label128.Text = "Nombre del Trans."
        '
        'Button35
        '
        Me.Button35.Location = New System.Drawing.Point(382, 103)
        Me.Button35.Name = "Button35"
        Me.Button35.Size = New System.Drawing.Size(60, 25)
        Me.Button35.TabIndex = 82
        Me.Button35.Text = "&Buscar"
        Me.Button35.UseVisualStyleBackColor = True
        '
        'TextBox27
        '
        Me.TextBox27.Location = New System.Drawing.Point(133, 77)
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.Size = New System.Drawing.Size(300, 21)
        Me.TextBox27.TabIndex = 76
        '
        'Label113
        '
        Me.Label113.AutoSize = True
        Me.Label113.Location = New System.Drawing.Point(14, 81)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(101, 15)
        Me.Label113.TabIndex = 77
        Me.Label113.Text = "Lugar de Destino"
        '
        'TextBox28
        '
        Me.TextBox28.Location = New System.Drawing.Point(133, 52)
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox28.Size = New System.Drawing.Size(299, 21)
        Me.TextBox28.TabIndex = 74
        '
        'Label114
        '
        Me.Label114.AutoSize = True
        Me.Label114.Location = New System.Drawing.Point(13, 56)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(72, 15)
        Me.Label114.TabIndex = 75
        Me.Label114.Text = "Nro. de Ruc"
        '
        'TextBox29
        '
        Me.TextBox29.Location = New System.Drawing.Point(133, 26)
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.Size = New System.Drawing.Size(299, 21)
        Me.TextBox29.TabIndex = 8
        '
        'ComboBox10
        '
        Me.ComboBox10.FormattingEnabled = True
        Me.ComboBox10.Items.AddRange(New Object() {"Todos", "Sí", "No"})
        Me.ComboBox10.Location = New System.Drawing.Point(133, 103)
        Me.ComboBox10.Name = "ComboBox10"
        Me.ComboBox10.Size = New System.Drawing.Size(243, 23)
        Me.ComboBox10.TabIndex = 9
        '
        'Label115
        '
        Me.Label115.AutoSize = True
        Me.Label115.Location = New System.Drawing.Point(14, 109)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(56, 15)
        Me.Label115.TabIndex = 73
        Me.Label115.Text = "Producto"
        '
        'Label116
        '
        Me.Label116.AutoSize = True
        Me.Label116.Location = New System.Drawing.Point(13, 30)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(38, 15)
        Me.Label116.TabIndex = 72
        Me.Label116.Text = "Placa"
        '
        'Label117
        '
        Me.Label117.AutoSize = True
        Me.Label117.Location = New System.Drawing.Point(155, 280)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(39, 15)
        Me.Label117.TabIndex = 9
        Me.Label117.Text = "Hasta"
        '
        'DateTimePicker5
        '
        Me.DateTimePicker5.Enabled = False
        Me.DateTimePicker5.Location = New System.Drawing.Point(218, 276)
        Me.DateTimePicker5.Name = "DateTimePicker5"
        Me.DateTimePicker5.Size = New System.Drawing.Size(200, 21)
        Me.DateTimePicker5.TabIndex = 13
        '
        'Label118
        '
        Me.Label118.AutoSize = True
        Me.Label118.Location = New System.Drawing.Point(155, 254)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(43, 15)
        Me.Label118.TabIndex = 7
        Me.Label118.Text = "Desde"
        '
        'DateTimePicker6
        '
        Me.DateTimePicker6.Enabled = False
        Me.DateTimePicker6.Location = New System.Drawing.Point(218, 250)
        Me.DateTimePicker6.Name = "DateTimePicker6"
        Me.DateTimePicker6.Size = New System.Drawing.Size(200, 21)
        Me.DateTimePicker6.TabIndex = 12
        '
        'Button28
        '
        Me.Button28.Location = New System.Drawing.Point(315, 190)
        Me.Button28.Name = "Button28"
        Me.Button28.Size = New System.Drawing.Size(139, 34)
        Me.Button28.TabIndex = 11
        Me.Button28.Text = "Mes &Siguiente"
        Me.Button28.UseVisualStyleBackColor = True
        '
        'Button29
        '
        Me.Button29.Location = New System.Drawing.Point(163, 190)
        Me.Button29.Name = "Button29"
        Me.Button29.Size = New System.Drawing.Size(139, 34)
        Me.Button29.TabIndex = 10
        Me.Button29.Text = "Mes &Anterior"
        Me.Button29.UseVisualStyleBackColor = True
        '
        'Label119
        '
        Me.Label119.AutoSize = True
        Me.Label119.Location = New System.Drawing.Point(33, 205)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(59, 15)
        Me.Label119.TabIndex = 2
        Me.Label119.Text = "Label119"
        Me.Label119.Visible = False
        '
        'RadioButton6
        '
        Me.RadioButton6.AutoSize = True
        Me.RadioButton6.Location = New System.Drawing.Point(12, 254)
        Me.RadioButton6.Name = "RadioButton6"
        Me.RadioButton6.Size = New System.Drawing.Size(87, 19)
        Me.RadioButton6.TabIndex = 1
        Me.RadioButton6.Text = "Por Fechas"
        Me.RadioButton6.UseVisualStyleBackColor = True
        '
        'RadioButton7
        '
        Me.RadioButton7.AutoSize = True
        Me.RadioButton7.Checked = True
        Me.RadioButton7.Location = New System.Drawing.Point(13, 168)
        Me.RadioButton7.Name = "RadioButton7"
        Me.RadioButton7.Size = New System.Drawing.Size(71, 19)
        Me.RadioButton7.TabIndex = 0
        Me.RadioButton7.TabStop = True
        Me.RadioButton7.Text = "Por Mes"
        Me.RadioButton7.UseVisualStyleBackColor = False
        '
        'TxHS2003
        '
        Me.TxHS2003.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.TxHS2003.Location = New System.Drawing.Point(219, 92)
        Me.TxHS2003.Name = "TxHS2003"
        Me.TxHS2003.ReadOnly = True
        Me.TxHS2003.Size = New System.Drawing.Size(196, 21)
        Me.TxHS2003.TabIndex = 65
        '
        'TxHS2002
        '
        Me.TxHS2002.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.TxHS2002.Location = New System.Drawing.Point(219, 68)
        Me.TxHS2002.Name = "TxHS2002"
        Me.TxHS2002.ReadOnly = True
        Me.TxHS2002.Size = New System.Drawing.Size(196, 21)
        Me.TxHS2002.TabIndex = 64
        '
        'TxHS2007
        '
        Me.TxHS2007.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.TxHS2007.Location = New System.Drawing.Point(219, 194)
        Me.TxHS2007.Multiline = True
        Me.TxHS2007.Name = "TxHS2007"
        Me.TxHS2007.ReadOnly = True
        Me.TxHS2007.Size = New System.Drawing.Size(261, 64)
        Me.TxHS2007.TabIndex = 61
        '
        'TxHS2006
        '
        Me.TxHS2006.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.TxHS2006.Location = New System.Drawing.Point(219, 168)
        Me.TxHS2006.Name = "TxHS2006"
        Me.TxHS2006.ReadOnly = True
        Me.TxHS2006.Size = New System.Drawing.Size(261, 21)
        Me.TxHS2006.TabIndex = 60
        '
        'TxHS2005
        '
        Me.TxHS2005.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.TxHS2005.Location = New System.Drawing.Point(219, 142)
        Me.TxHS2005.Name = "TxHS2005"
        Me.TxHS2005.ReadOnly = True
        Me.TxHS2005.Size = New System.Drawing.Size(196, 21)
        Me.TxHS2005.TabIndex = 59
        '
        'TxHS2004
        '
        Me.TxHS2004.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.TxHS2004.Location = New System.Drawing.Point(219, 118)
        Me.TxHS2004.Name = "TxHS2004"
        Me.TxHS2004.ReadOnly = True
        Me.TxHS2004.Size = New System.Drawing.Size(196, 21)
        Me.TxHS2004.TabIndex = 58
        '
        'Label106
        '
        Me.Label106.AutoSize = True
        Me.Label106.Location = New System.Drawing.Point(8, 198)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(88, 15)
        Me.Label106.TabIndex = 55
        Me.Label106.Text = "Observaciones"
        '
        'Label107
        '
        Me.Label107.AutoSize = True
        Me.Label107.Location = New System.Drawing.Point(8, 174)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(101, 15)
        Me.Label107.TabIndex = 54
        Me.Label107.Text = "Lugar de Destino"
        '
        'Label108
        '
        Me.Label108.AutoSize = True
        Me.Label108.Location = New System.Drawing.Point(8, 149)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(76, 15)
        Me.Label108.TabIndex = 53
        Me.Label108.Text = "Nro. de RUC"
        '
        'Label109
        '
        Me.Label109.AutoSize = True
        Me.Label109.Location = New System.Drawing.Point(8, 124)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(38, 15)
        Me.Label109.TabIndex = 52
        Me.Label109.Text = "Placa"
        '
        'Label110
        '
        Me.Label110.AutoSize = True
        Me.Label110.Location = New System.Drawing.Point(8, 95)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(146, 15)
        Me.Label110.TabIndex = 51
        Me.Label110.Text = "Nombre del Transportista"
        '
        'Label111
        '
        Me.Label111.AutoSize = True
        Me.Label111.Location = New System.Drawing.Point(8, 73)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(56, 15)
        Me.Label111.TabIndex = 50
        Me.Label111.Text = "Producto"
        '
        'TxHS2001
        '
        Me.TxHS2001.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.TxHS2001.Location = New System.Drawing.Point(219, 43)
        Me.TxHS2001.Name = "TxHS2001"
        Me.TxHS2001.ReadOnly = True
        Me.TxHS2001.Size = New System.Drawing.Size(73, 21)
        Me.TxHS2001.TabIndex = 49
        '
        'Label112
        '
        Me.Label112.AutoSize = True
        Me.Label112.Location = New System.Drawing.Point(8, 45)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(208, 15)
        Me.Label112.TabIndex = 48
        Me.Label112.Text = "Cantidad de Nro. De Bolsas y/o cajas"
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.Location = New System.Drawing.Point(8, 11)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(377, 15)
        Me.Label69.TabIndex = 25
        Me.Label69.Text = "Permite corroborar si las condiciones son las optimas del transporte"
        '
        'TabPage7
        '
        Me.TabPage7.Controls.Add(Me.DgQC)
        Me.TabPage7.Controls.Add(Me.Button17)
        Me.TabPage7.Controls.Add(Me.GroupBox3)
        Me.TabPage7.Controls.Add(Me.TxMCQC)
        Me.TabPage7.Controls.Add(Me.Label51)
        Me.TabPage7.Controls.Add(Me.Label46)
        Me.TabPage7.Controls.Add(Me.TxObQC)
        Me.TabPage7.Controls.Add(Me.Label47)
        Me.TabPage7.Controls.Add(Me.TxClienteQC)
        Me.TabPage7.Controls.Add(Me.Label48)
        Me.TabPage7.Controls.Add(Me.Label49)
        Me.TabPage7.Controls.Add(Me.MeFechaQC)
        Me.TabPage7.Controls.Add(Me.Label50)
        Me.TabPage7.Location = New System.Drawing.Point(4, 24)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Size = New System.Drawing.Size(1019, 578)
        Me.TabPage7.TabIndex = 6
        Me.TabPage7.Text = "Quejas de Clientes"
        Me.TabPage7.UseVisualStyleBackColor = True
        '
        'DgQC
        '
        Me.DgQC.AllowUserToAddRows = False
        Me.DgQC.AllowUserToDeleteRows = False
        Me.DgQC.AutoGenerateColumns = False
        Me.DgQC.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DgQC.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DgQC.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DgQC.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IdDataGridViewTextBoxColumn, Me.CodigoDataGridViewTextBoxColumn2, Me.HoraDataGridViewTextBoxColumn1, Me.VisadoDataGridViewCheckBoxColumn1, Me.ClienteDataGridViewTextBoxColumn, Me.ObservaciónDataGridViewTextBoxColumn1, Me.MCDataGridViewTextBoxColumn})
        Me.DgQC.DataSource = Me.BindingSource2
        Me.DgQC.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.DgQC.Location = New System.Drawing.Point(0, 325)
        Me.DgQC.Name = "DgQC"
        Me.DgQC.ReadOnly = True
        Me.DgQC.RowHeadersWidth = 10
        Me.DgQC.Size = New System.Drawing.Size(1019, 253)
        Me.DgQC.TabIndex = 81
        '
        'IdDataGridViewTextBoxColumn
        '
        Me.IdDataGridViewTextBoxColumn.DataPropertyName = "Id"
        Me.IdDataGridViewTextBoxColumn.HeaderText = "Id"
        Me.IdDataGridViewTextBoxColumn.Name = "IdDataGridViewTextBoxColumn"
        Me.IdDataGridViewTextBoxColumn.ReadOnly = True
        Me.IdDataGridViewTextBoxColumn.Visible = False
        '
        'CodigoDataGridViewTextBoxColumn2
        '
        Me.CodigoDataGridViewTextBoxColumn2.DataPropertyName = "Codigo"
        Me.CodigoDataGridViewTextBoxColumn2.HeaderText = "Codigo"
        Me.CodigoDataGridViewTextBoxColumn2.Name = "CodigoDataGridViewTextBoxColumn2"
        Me.CodigoDataGridViewTextBoxColumn2.ReadOnly = True
        Me.CodigoDataGridViewTextBoxColumn2.Visible = False
        '
        'HoraDataGridViewTextBoxColumn1
        '
        Me.HoraDataGridViewTextBoxColumn1.DataPropertyName = "Hora"
        Me.HoraDataGridViewTextBoxColumn1.HeaderText = "Fecha"
        Me.HoraDataGridViewTextBoxColumn1.Name = "HoraDataGridViewTextBoxColumn1"
        Me.HoraDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'VisadoDataGridViewCheckBoxColumn1
        '
        Me.VisadoDataGridViewCheckBoxColumn1.DataPropertyName = "Visado"
        Me.VisadoDataGridViewCheckBoxColumn1.HeaderText = "Visado"
        Me.VisadoDataGridViewCheckBoxColumn1.Name = "VisadoDataGridViewCheckBoxColumn1"
        Me.VisadoDataGridViewCheckBoxColumn1.ReadOnly = True
        '
        'ClienteDataGridViewTextBoxColumn
        '
        Me.ClienteDataGridViewTextBoxColumn.DataPropertyName = "Cliente"
        Me.ClienteDataGridViewTextBoxColumn.HeaderText = "Cliente"
        Me.ClienteDataGridViewTextBoxColumn.Name = "ClienteDataGridViewTextBoxColumn"
        Me.ClienteDataGridViewTextBoxColumn.ReadOnly = True
        '
        'ObservaciónDataGridViewTextBoxColumn1
        '
        Me.ObservaciónDataGridViewTextBoxColumn1.DataPropertyName = "Observación"
        Me.ObservaciónDataGridViewTextBoxColumn1.HeaderText = "Observación"
        Me.ObservaciónDataGridViewTextBoxColumn1.Name = "ObservaciónDataGridViewTextBoxColumn1"
        Me.ObservaciónDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'MCDataGridViewTextBoxColumn
        '
        Me.MCDataGridViewTextBoxColumn.DataPropertyName = "MC"
        Me.MCDataGridViewTextBoxColumn.HeaderText = "Medida Correctiva"
        Me.MCDataGridViewTextBoxColumn.Name = "MCDataGridViewTextBoxColumn"
        Me.MCDataGridViewTextBoxColumn.ReadOnly = True
        '
        'BindingSource2
        '
        Me.BindingSource2.DataMember = "HS21"
        Me.BindingSource2.DataSource = Me.APPCCDataSet
        '
        'Button17
        '
        Me.Button17.Location = New System.Drawing.Point(367, 10)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(129, 44)
        Me.Button17.TabIndex = 76
        Me.Button17.Text = "&Vista Previa"
        Me.Button17.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.TextBox11)
        Me.GroupBox3.Controls.Add(Me.Label63)
        Me.GroupBox3.Controls.Add(Me.TextBox10)
        Me.GroupBox3.Controls.Add(Me.Label62)
        Me.GroupBox3.Controls.Add(Me.TextBox9)
        Me.GroupBox3.Controls.Add(Me.ComboBox5)
        Me.GroupBox3.Controls.Add(Me.Label57)
        Me.GroupBox3.Controls.Add(Me.Label58)
        Me.GroupBox3.Controls.Add(Me.Label59)
        Me.GroupBox3.Controls.Add(Me.DtQC2)
        Me.GroupBox3.Controls.Add(Me.Label60)
        Me.GroupBox3.Controls.Add(Me.DtQC1)
        Me.GroupBox3.Controls.Add(Me.Button14)
        Me.GroupBox3.Controls.Add(Me.Button15)
        Me.GroupBox3.Controls.Add(Me.Label61)
        Me.GroupBox3.Controls.Add(Me.RbQC2)
        Me.GroupBox3.Controls.Add(Me.RbQC1)
        Me.GroupBox3.Location = New System.Drawing.Point(510, 4)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(467, 315)
        Me.GroupBox3.TabIndex = 72
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Filtrar por"
        '
        'TextBox11
        '
        Me.TextBox11.Location = New System.Drawing.Point(127, 72)
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New System.Drawing.Size(312, 21)
        Me.TextBox11.TabIndex = 76
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.Location = New System.Drawing.Point(10, 76)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(106, 15)
        Me.Label63.TabIndex = 77
        Me.Label63.Text = "Medida Correctiva"
        '
        'TextBox10
        '
        Me.TextBox10.Location = New System.Drawing.Point(127, 47)
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New System.Drawing.Size(311, 21)
        Me.TextBox10.TabIndex = 74
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.Location = New System.Drawing.Point(9, 51)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(75, 15)
        Me.Label62.TabIndex = 75
        Me.Label62.Text = "Observación"
        '
        'TextBox9
        '
        Me.TextBox9.Location = New System.Drawing.Point(127, 21)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New System.Drawing.Size(311, 21)
        Me.TextBox9.TabIndex = 8
        '
        'ComboBox5
        '
        Me.ComboBox5.FormattingEnabled = True
        Me.ComboBox5.Items.AddRange(New Object() {"Todos", "Sí", "No"})
        Me.ComboBox5.Location = New System.Drawing.Point(127, 98)
        Me.ComboBox5.Name = "ComboBox5"
        Me.ComboBox5.Size = New System.Drawing.Size(312, 23)
        Me.ComboBox5.TabIndex = 9
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Location = New System.Drawing.Point(10, 101)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(44, 15)
        Me.Label57.TabIndex = 73
        Me.Label57.Text = "Visado"
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Location = New System.Drawing.Point(9, 25)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(45, 15)
        Me.Label58.TabIndex = 72
        Me.Label58.Text = "Cliente"
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Location = New System.Drawing.Point(139, 272)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(39, 15)
        Me.Label59.TabIndex = 9
        Me.Label59.Text = "Hasta"
        '
        'DtQC2
        '
        Me.DtQC2.Enabled = False
        Me.DtQC2.Location = New System.Drawing.Point(202, 268)
        Me.DtQC2.Name = "DtQC2"
        Me.DtQC2.Size = New System.Drawing.Size(200, 21)
        Me.DtQC2.TabIndex = 13
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.Location = New System.Drawing.Point(139, 246)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(43, 15)
        Me.Label60.TabIndex = 7
        Me.Label60.Text = "Desde"
        '
        'DtQC1
        '
        Me.DtQC1.Enabled = False
        Me.DtQC1.Location = New System.Drawing.Point(202, 242)
        Me.DtQC1.Name = "DtQC1"
        Me.DtQC1.Size = New System.Drawing.Size(200, 21)
        Me.DtQC1.TabIndex = 12
        '
        'Button14
        '
        Me.Button14.Location = New System.Drawing.Point(223, 177)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(139, 34)
        Me.Button14.TabIndex = 11
        Me.Button14.Text = "Mes &Siguiente"
        Me.Button14.UseVisualStyleBackColor = True
        '
        'Button15
        '
        Me.Button15.Location = New System.Drawing.Point(71, 177)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(139, 34)
        Me.Button15.TabIndex = 10
        Me.Button15.Text = "Mes &Anterior"
        Me.Button15.UseVisualStyleBackColor = True
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Location = New System.Drawing.Point(124, 143)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(52, 15)
        Me.Label61.TabIndex = 2
        Me.Label61.Text = "Label61"
        '
        'RbQC2
        '
        Me.RbQC2.AutoSize = True
        Me.RbQC2.Location = New System.Drawing.Point(13, 233)
        Me.RbQC2.Name = "RbQC2"
        Me.RbQC2.Size = New System.Drawing.Size(87, 19)
        Me.RbQC2.TabIndex = 1
        Me.RbQC2.Text = "Por Fechas"
        Me.RbQC2.UseVisualStyleBackColor = True
        '
        'RbQC1
        '
        Me.RbQC1.AutoSize = True
        Me.RbQC1.Checked = True
        Me.RbQC1.Location = New System.Drawing.Point(13, 141)
        Me.RbQC1.Name = "RbQC1"
        Me.RbQC1.Size = New System.Drawing.Size(71, 19)
        Me.RbQC1.TabIndex = 0
        Me.RbQC1.TabStop = True
        Me.RbQC1.Text = "Por Mes"
        Me.RbQC1.UseVisualStyleBackColor = False
        '
        'TxMCQC
        '
        Me.TxMCQC.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.TxMCQC.Location = New System.Drawing.Point(11, 236)
        Me.TxMCQC.Multiline = True
        Me.TxMCQC.Name = "TxMCQC"
        Me.TxMCQC.ReadOnly = True
        Me.TxMCQC.Size = New System.Drawing.Size(485, 83)
        Me.TxMCQC.TabIndex = 71
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Location = New System.Drawing.Point(11, 213)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(106, 15)
        Me.Label51.TabIndex = 70
        Me.Label51.Text = "Medida Correctiva"
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.Location = New System.Drawing.Point(9, 36)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(132, 18)
        Me.Label46.TabIndex = 69
        Me.Label46.Text = "Queja de Cliente"
        '
        'TxObQC
        '
        Me.TxObQC.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.TxObQC.Location = New System.Drawing.Point(11, 145)
        Me.TxObQC.Multiline = True
        Me.TxObQC.Name = "TxObQC"
        Me.TxObQC.ReadOnly = True
        Me.TxObQC.Size = New System.Drawing.Size(485, 60)
        Me.TxObQC.TabIndex = 68
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Location = New System.Drawing.Point(13, 124)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(75, 15)
        Me.Label47.TabIndex = 67
        Me.Label47.Text = "Observación"
        '
        'TxClienteQC
        '
        Me.TxClienteQC.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.TxClienteQC.Location = New System.Drawing.Point(65, 92)
        Me.TxClienteQC.Name = "TxClienteQC"
        Me.TxClienteQC.ReadOnly = True
        Me.TxClienteQC.Size = New System.Drawing.Size(350, 21)
        Me.TxClienteQC.TabIndex = 66
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Location = New System.Drawing.Point(11, 93)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(45, 15)
        Me.Label48.TabIndex = 65
        Me.Label48.Text = "Cliente"
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Location = New System.Drawing.Point(11, 70)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(41, 15)
        Me.Label49.TabIndex = 64
        Me.Label49.Text = "Fecha"
        '
        'MeFechaQC
        '
        Me.MeFechaQC.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.MeFechaQC.Location = New System.Drawing.Point(65, 67)
        Me.MeFechaQC.Mask = "00/00/0000"
        Me.MeFechaQC.Name = "MeFechaQC"
        Me.MeFechaQC.ReadOnly = True
        Me.MeFechaQC.Size = New System.Drawing.Size(100, 21)
        Me.MeFechaQC.TabIndex = 63
        Me.MeFechaQC.ValidatingType = GetType(Date)
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Location = New System.Drawing.Point(8, 9)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(338, 15)
        Me.Label50.TabIndex = 62
        Me.Label50.Text = "Permite tener todas las quejas de los clientes y solucionarlas"
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.ComboBox2)
        Me.TabPage2.Controls.Add(Me.DgCMS)
        Me.TabPage2.Controls.Add(Me.TxCMS1)
        Me.TabPage2.Controls.Add(Me.Label45)
        Me.TabPage2.Controls.Add(Me.Button10)
        Me.TabPage2.Controls.Add(Me.TxCMS5)
        Me.TabPage2.Controls.Add(Me.TxCMS6)
        Me.TabPage2.Controls.Add(Me.TxCMS3)
        Me.TabPage2.Controls.Add(Me.TxCMS2)
        Me.TabPage2.Controls.Add(Me.Label35)
        Me.TabPage2.Controls.Add(Me.Label37)
        Me.TabPage2.Controls.Add(Me.Label38)
        Me.TabPage2.Controls.Add(Me.Label39)
        Me.TabPage2.Controls.Add(Me.Label40)
        Me.TabPage2.Controls.Add(Me.GroupBox2)
        Me.TabPage2.Controls.Add(Me.Label22)
        Me.TabPage2.Controls.Add(Me.Label21)
        Me.TabPage2.Controls.Add(Me.Label20)
        Me.TabPage2.Controls.Add(Me.ComboBox1)
        Me.TabPage2.Controls.Add(Me.Label19)
        Me.TabPage2.Controls.Add(Me.Label18)
        Me.TabPage2.Location = New System.Drawing.Point(4, 24)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(1019, 578)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Matenimiento y Saneamiento"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'ComboBox2
        '
        Me.ComboBox2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Items.AddRange(New Object() {"Todos", "El Horno Electrico Grande", "El Horno Electrico Chico", "El Horno de Leña", "La Balanza de 50 Kg", "La Compresora", "La Bomba de Agua", "El Equipo de Ozono", "La Refrigeradora", "La Congeladora", "La Moledora de Panes", "La Olla Eléctrica", "El Filtro de Agua", "La balanza digital de 10 g a 5 kg", "La Divisora / Emboladora", "La Afinadora o laminadora - 1", "La Afinadora o laminadora - 2", "El Tanque aéreo de 1 m3", "La Amazadora o Mezcladora - 1", "La Amazadora o Mezcladora - 2", "La Batidora - 1", "La Batidora - 2", "El Equipo Enfriador de agua", "La Rebanadora de Panes"})
        Me.ComboBox2.Location = New System.Drawing.Point(143, 70)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(264, 23)
        Me.ComboBox2.TabIndex = 80
        '
        'DgCMS
        '
        Me.DgCMS.AllowUserToAddRows = False
        Me.DgCMS.AllowUserToDeleteRows = False
        Me.DgCMS.AutoGenerateColumns = False
        Me.DgCMS.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DgCMS.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DgCMS.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DgCMS.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.CodigoDataGridViewTextBoxColumn1, Me.InformeDataGridViewTextBoxColumn, Me.FechaDataGridViewTextBoxColumn1, Me.TareaPendienteDataGridViewTextBoxColumn, Me.SatisfactorioDataGridViewCheckBoxColumn, Me.HoraDataGridViewTextBoxColumn, Me.ObservaciónDataGridViewTextBoxColumn, Me.ResponsableDataGridViewTextBoxColumn1, Me.VisadoDataGridViewCheckBoxColumn})
        Me.DgCMS.DataSource = Me.CMSBindingSource
        Me.DgCMS.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.DgCMS.Location = New System.Drawing.Point(3, 354)
        Me.DgCMS.Name = "DgCMS"
        Me.DgCMS.ReadOnly = True
        Me.DgCMS.RowHeadersWidth = 10
        Me.DgCMS.Size = New System.Drawing.Size(1013, 221)
        Me.DgCMS.TabIndex = 78
        '
        'CodigoDataGridViewTextBoxColumn1
        '
        Me.CodigoDataGridViewTextBoxColumn1.DataPropertyName = "Codigo"
        Me.CodigoDataGridViewTextBoxColumn1.HeaderText = "Codigo"
        Me.CodigoDataGridViewTextBoxColumn1.Name = "CodigoDataGridViewTextBoxColumn1"
        Me.CodigoDataGridViewTextBoxColumn1.ReadOnly = True
        Me.CodigoDataGridViewTextBoxColumn1.Visible = False
        '
        'InformeDataGridViewTextBoxColumn
        '
        Me.InformeDataGridViewTextBoxColumn.DataPropertyName = "Informe"
        Me.InformeDataGridViewTextBoxColumn.HeaderText = "Informe"
        Me.InformeDataGridViewTextBoxColumn.Name = "InformeDataGridViewTextBoxColumn"
        Me.InformeDataGridViewTextBoxColumn.ReadOnly = True
        '
        'FechaDataGridViewTextBoxColumn1
        '
        Me.FechaDataGridViewTextBoxColumn1.DataPropertyName = "Fecha"
        Me.FechaDataGridViewTextBoxColumn1.HeaderText = "Fecha"
        Me.FechaDataGridViewTextBoxColumn1.Name = "FechaDataGridViewTextBoxColumn1"
        Me.FechaDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'TareaPendienteDataGridViewTextBoxColumn
        '
        Me.TareaPendienteDataGridViewTextBoxColumn.DataPropertyName = "TareaPendiente"
        Me.TareaPendienteDataGridViewTextBoxColumn.HeaderText = "TareaPendiente"
        Me.TareaPendienteDataGridViewTextBoxColumn.Name = "TareaPendienteDataGridViewTextBoxColumn"
        Me.TareaPendienteDataGridViewTextBoxColumn.ReadOnly = True
        Me.TareaPendienteDataGridViewTextBoxColumn.Visible = False
        '
        'SatisfactorioDataGridViewCheckBoxColumn
        '
        Me.SatisfactorioDataGridViewCheckBoxColumn.DataPropertyName = "Satisfactorio"
        Me.SatisfactorioDataGridViewCheckBoxColumn.HeaderText = "Satisfactorio"
        Me.SatisfactorioDataGridViewCheckBoxColumn.Name = "SatisfactorioDataGridViewCheckBoxColumn"
        Me.SatisfactorioDataGridViewCheckBoxColumn.ReadOnly = True
        '
        'HoraDataGridViewTextBoxColumn
        '
        Me.HoraDataGridViewTextBoxColumn.DataPropertyName = "Hora"
        Me.HoraDataGridViewTextBoxColumn.HeaderText = "Hora"
        Me.HoraDataGridViewTextBoxColumn.Name = "HoraDataGridViewTextBoxColumn"
        Me.HoraDataGridViewTextBoxColumn.ReadOnly = True
        '
        'ObservaciónDataGridViewTextBoxColumn
        '
        Me.ObservaciónDataGridViewTextBoxColumn.DataPropertyName = "Observación"
        Me.ObservaciónDataGridViewTextBoxColumn.HeaderText = "Observación"
        Me.ObservaciónDataGridViewTextBoxColumn.Name = "ObservaciónDataGridViewTextBoxColumn"
        Me.ObservaciónDataGridViewTextBoxColumn.ReadOnly = True
        '
        'ResponsableDataGridViewTextBoxColumn1
        '
        Me.ResponsableDataGridViewTextBoxColumn1.DataPropertyName = "Responsable"
        Me.ResponsableDataGridViewTextBoxColumn1.HeaderText = "Responsable"
        Me.ResponsableDataGridViewTextBoxColumn1.Name = "ResponsableDataGridViewTextBoxColumn1"
        Me.ResponsableDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'VisadoDataGridViewCheckBoxColumn
        '
        Me.VisadoDataGridViewCheckBoxColumn.DataPropertyName = "Visado"
        Me.VisadoDataGridViewCheckBoxColumn.HeaderText = "Visado"
        Me.VisadoDataGridViewCheckBoxColumn.Name = "VisadoDataGridViewCheckBoxColumn"
        Me.VisadoDataGridViewCheckBoxColumn.ReadOnly = True
        Me.VisadoDataGridViewCheckBoxColumn.Visible = False
        '
        'CMSBindingSource
        '
        Me.CMSBindingSource.DataMember = "CMS"
        Me.CMSBindingSource.DataSource = Me.APPCCDataSet
        '
        'TxCMS1
        '
        Me.TxCMS1.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.TxCMS1.Location = New System.Drawing.Point(104, 188)
        Me.TxCMS1.Name = "TxCMS1"
        Me.TxCMS1.ReadOnly = True
        Me.TxCMS1.Size = New System.Drawing.Size(139, 21)
        Me.TxCMS1.TabIndex = 3
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Location = New System.Drawing.Point(20, 192)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(34, 15)
        Me.Label45.TabIndex = 77
        Me.Label45.Text = "Hora"
        '
        'Button10
        '
        Me.Button10.Location = New System.Drawing.Point(615, 278)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(243, 56)
        Me.Button10.TabIndex = 71
        Me.Button10.Text = "&Vista Previa"
        Me.Button10.UseVisualStyleBackColor = True
        '
        'TxCMS5
        '
        Me.TxCMS5.AutoSize = True
        Me.TxCMS5.Location = New System.Drawing.Point(104, 258)
        Me.TxCMS5.Name = "TxCMS5"
        Me.TxCMS5.Size = New System.Drawing.Size(221, 19)
        Me.TxCMS5.TabIndex = 6
        Me.TxCMS5.Text = " Lleno si es un sí y vacío si es un no."
        Me.TxCMS5.UseVisualStyleBackColor = True
        '
        'TxCMS6
        '
        Me.TxCMS6.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.TxCMS6.Location = New System.Drawing.Point(104, 278)
        Me.TxCMS6.Multiline = True
        Me.TxCMS6.Name = "TxCMS6"
        Me.TxCMS6.ReadOnly = True
        Me.TxCMS6.Size = New System.Drawing.Size(401, 57)
        Me.TxCMS6.TabIndex = 7
        '
        'TxCMS3
        '
        Me.TxCMS3.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.TxCMS3.Location = New System.Drawing.Point(104, 232)
        Me.TxCMS3.Name = "TxCMS3"
        Me.TxCMS3.ReadOnly = True
        Me.TxCMS3.Size = New System.Drawing.Size(274, 21)
        Me.TxCMS3.TabIndex = 5
        '
        'TxCMS2
        '
        Me.TxCMS2.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.TxCMS2.Location = New System.Drawing.Point(104, 211)
        Me.TxCMS2.Mask = "00/00/0000"
        Me.TxCMS2.Name = "TxCMS2"
        Me.TxCMS2.ReadOnly = True
        Me.TxCMS2.Size = New System.Drawing.Size(81, 21)
        Me.TxCMS2.TabIndex = 4
        Me.TxCMS2.ValidatingType = GetType(Date)
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(20, 259)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(74, 15)
        Me.Label35.TabIndex = 40
        Me.Label35.Text = "Satisfactorio"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.Location = New System.Drawing.Point(19, 154)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(143, 18)
        Me.Label37.TabIndex = 37
        Me.Label37.Text = "Datos del registro"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(21, 281)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(75, 15)
        Me.Label38.TabIndex = 41
        Me.Label38.Text = "Observación"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(20, 236)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(70, 15)
        Me.Label39.TabIndex = 39
        Me.Label39.Text = "Registro de"
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Location = New System.Drawing.Point(20, 215)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(41, 15)
        Me.Label40.TabIndex = 38
        Me.Label40.Text = "Fecha"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.TextBox8)
        Me.GroupBox2.Controls.Add(Me.ComboBox4)
        Me.GroupBox2.Controls.Add(Me.Label24)
        Me.GroupBox2.Controls.Add(Me.Label23)
        Me.GroupBox2.Controls.Add(Me.Label34)
        Me.GroupBox2.Controls.Add(Me.DtCMS02)
        Me.GroupBox2.Controls.Add(Me.Label36)
        Me.GroupBox2.Controls.Add(Me.DtCMS01)
        Me.GroupBox2.Controls.Add(Me.Button8)
        Me.GroupBox2.Controls.Add(Me.Button9)
        Me.GroupBox2.Controls.Add(Me.Label41)
        Me.GroupBox2.Controls.Add(Me.RbMesCMS2)
        Me.GroupBox2.Controls.Add(Me.RbMesCMS)
        Me.GroupBox2.Location = New System.Drawing.Point(525, 6)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(441, 245)
        Me.GroupBox2.TabIndex = 36
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Filtrar por"
        '
        'TextBox8
        '
        Me.TextBox8.Location = New System.Drawing.Point(104, 27)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(218, 21)
        Me.TextBox8.TabIndex = 8
        '
        'ComboBox4
        '
        Me.ComboBox4.FormattingEnabled = True
        Me.ComboBox4.Items.AddRange(New Object() {"Todos", "Sí", "No"})
        Me.ComboBox4.Location = New System.Drawing.Point(104, 54)
        Me.ComboBox4.Name = "ComboBox4"
        Me.ComboBox4.Size = New System.Drawing.Size(218, 23)
        Me.ComboBox4.TabIndex = 9
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(23, 57)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(74, 15)
        Me.Label24.TabIndex = 73
        Me.Label24.Text = "Satisfactorio"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(23, 31)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(70, 15)
        Me.Label23.TabIndex = 72
        Me.Label23.Text = "Registro de"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(141, 216)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(39, 15)
        Me.Label34.TabIndex = 9
        Me.Label34.Text = "Hasta"
        '
        'DtCMS02
        '
        Me.DtCMS02.Enabled = False
        Me.DtCMS02.Location = New System.Drawing.Point(204, 212)
        Me.DtCMS02.Name = "DtCMS02"
        Me.DtCMS02.Size = New System.Drawing.Size(200, 21)
        Me.DtCMS02.TabIndex = 13
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(141, 190)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(43, 15)
        Me.Label36.TabIndex = 7
        Me.Label36.Text = "Desde"
        '
        'DtCMS01
        '
        Me.DtCMS01.Enabled = False
        Me.DtCMS01.Location = New System.Drawing.Point(204, 186)
        Me.DtCMS01.Name = "DtCMS01"
        Me.DtCMS01.Size = New System.Drawing.Size(200, 21)
        Me.DtCMS01.TabIndex = 12
        '
        'Button8
        '
        Me.Button8.Location = New System.Drawing.Point(204, 132)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(139, 34)
        Me.Button8.TabIndex = 11
        Me.Button8.Text = "Mes &Siguiente"
        Me.Button8.UseVisualStyleBackColor = True
        '
        'Button9
        '
        Me.Button9.Location = New System.Drawing.Point(52, 132)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(139, 34)
        Me.Button9.TabIndex = 10
        Me.Button9.Text = "Mes &Anterior"
        Me.Button9.UseVisualStyleBackColor = True
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Location = New System.Drawing.Point(122, 99)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(52, 15)
        Me.Label41.TabIndex = 2
        Me.Label41.Text = "Label41"
        '
        'RbMesCMS2
        '
        Me.RbMesCMS2.AutoSize = True
        Me.RbMesCMS2.Location = New System.Drawing.Point(26, 184)
        Me.RbMesCMS2.Name = "RbMesCMS2"
        Me.RbMesCMS2.Size = New System.Drawing.Size(87, 19)
        Me.RbMesCMS2.TabIndex = 1
        Me.RbMesCMS2.Text = "Por Fechas"
        Me.RbMesCMS2.UseVisualStyleBackColor = True
        '
        'RbMesCMS
        '
        Me.RbMesCMS.AutoSize = True
        Me.RbMesCMS.Checked = True
        Me.RbMesCMS.Location = New System.Drawing.Point(26, 97)
        Me.RbMesCMS.Name = "RbMesCMS"
        Me.RbMesCMS.Size = New System.Drawing.Size(71, 19)
        Me.RbMesCMS.TabIndex = 0
        Me.RbMesCMS.TabStop = True
        Me.RbMesCMS.Text = "Por Mes"
        Me.RbMesCMS.UseVisualStyleBackColor = False
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(19, 128)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(52, 15)
        Me.Label22.TabIndex = 6
        Me.Label22.Text = "Label22"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(19, 111)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(52, 15)
        Me.Label21.TabIndex = 5
        Me.Label21.Text = "Label21"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(147, 48)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(173, 15)
        Me.Label20.TabIndex = 4
        Me.Label20.Text = "Registro de Mantenimiento de"
        '
        'ComboBox1
        '
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"Todos", "MS - AP - 01 - 1", "MS - AP - 01 - 2", "MS - AP - 02", "MS - AP - 03", "MS - AP - 04", "MS - AP - 05", "MS - AP - 06", "MS - AP - 07", "MS - AP - 08", "MS - AP - 09", "MS - AP - 10", "MS - AP - 11", "MS - AP - 12", "MS - AP - 13", "MS - AP - 14 - 1", "MS - AP - 14 - 2", "MS - AP - 15", "MS - AP - 16 - 1", "MS - AP - 16 - 2", "MS - AP - 17 - 1", "MS - AP - 17 - 2", "MS - AP - 18", "MS - AP - 19"})
        Me.ComboBox1.Location = New System.Drawing.Point(145, 20)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(121, 23)
        Me.ComboBox1.TabIndex = 1
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(16, 73)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(121, 15)
        Me.Label19.TabIndex = 1
        Me.Label19.Text = "Nombre del Formato"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(17, 23)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(53, 15)
        Me.Label18.TabIndex = 0
        Me.Label18.Text = "Formato"
        '
        'TabPage6
        '
        Me.TabPage6.Controls.Add(Me.DgCalib)
        Me.TabPage6.Controls.Add(Me.GroupBox4)
        Me.TabPage6.Controls.Add(Me.Label76)
        Me.TabPage6.Controls.Add(Me.Label75)
        Me.TabPage6.Controls.Add(Me.TxCalib01)
        Me.TabPage6.Controls.Add(Me.TxCalib03)
        Me.TabPage6.Controls.Add(Me.TxCalib04)
        Me.TabPage6.Controls.Add(Me.TxCalib06)
        Me.TabPage6.Controls.Add(Me.TxCalib05)
        Me.TabPage6.Controls.Add(Me.TxCalib02)
        Me.TabPage6.Controls.Add(Me.Label67)
        Me.TabPage6.Controls.Add(Me.Label68)
        Me.TabPage6.Controls.Add(Me.Label70)
        Me.TabPage6.Controls.Add(Me.Label71)
        Me.TabPage6.Controls.Add(Me.Label72)
        Me.TabPage6.Controls.Add(Me.Label74)
        Me.TabPage6.Location = New System.Drawing.Point(4, 24)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Size = New System.Drawing.Size(1019, 578)
        Me.TabPage6.TabIndex = 5
        Me.TabPage6.Text = "Calibración"
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'DgCalib
        '
        Me.DgCalib.AllowUserToAddRows = False
        Me.DgCalib.AllowUserToDeleteRows = False
        Me.DgCalib.AutoGenerateColumns = False
        Me.DgCalib.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DgCalib.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IdDataGridViewTextBoxColumn1, Me.CodigoDataGridViewTextBoxColumn3, Me.FechaDataGridViewTextBoxColumn2, Me.HoraDataGridViewTextBoxColumn2, Me.EquipoDataGridViewTextBoxColumn, Me.EmpresaDataGridViewTextBoxColumn, Me.FrecuenciaDataGridViewTextBoxColumn, Me.MetodoDataGridViewTextBoxColumn, Me.ObservacionesDataGridViewTextBoxColumn, Me.AccionesCorrectivasDataGridViewTextBoxColumn})
        Me.DgCalib.DataSource = Me.CalibBindingSource
        Me.DgCalib.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.DgCalib.Location = New System.Drawing.Point(0, 327)
        Me.DgCalib.Name = "DgCalib"
        Me.DgCalib.ReadOnly = True
        Me.DgCalib.RowHeadersWidth = 10
        Me.DgCalib.Size = New System.Drawing.Size(1019, 251)
        Me.DgCalib.TabIndex = 69
        '
        'IdDataGridViewTextBoxColumn1
        '
        Me.IdDataGridViewTextBoxColumn1.DataPropertyName = "Id"
        Me.IdDataGridViewTextBoxColumn1.HeaderText = "Id"
        Me.IdDataGridViewTextBoxColumn1.Name = "IdDataGridViewTextBoxColumn1"
        Me.IdDataGridViewTextBoxColumn1.ReadOnly = True
        Me.IdDataGridViewTextBoxColumn1.Visible = False
        '
        'CodigoDataGridViewTextBoxColumn3
        '
        Me.CodigoDataGridViewTextBoxColumn3.DataPropertyName = "Codigo"
        Me.CodigoDataGridViewTextBoxColumn3.HeaderText = "Codigo"
        Me.CodigoDataGridViewTextBoxColumn3.Name = "CodigoDataGridViewTextBoxColumn3"
        Me.CodigoDataGridViewTextBoxColumn3.ReadOnly = True
        Me.CodigoDataGridViewTextBoxColumn3.Visible = False
        '
        'FechaDataGridViewTextBoxColumn2
        '
        Me.FechaDataGridViewTextBoxColumn2.DataPropertyName = "Fecha"
        Me.FechaDataGridViewTextBoxColumn2.HeaderText = "Fecha"
        Me.FechaDataGridViewTextBoxColumn2.Name = "FechaDataGridViewTextBoxColumn2"
        Me.FechaDataGridViewTextBoxColumn2.ReadOnly = True
        Me.FechaDataGridViewTextBoxColumn2.Width = 80
        '
        'HoraDataGridViewTextBoxColumn2
        '
        Me.HoraDataGridViewTextBoxColumn2.DataPropertyName = "Hora"
        Me.HoraDataGridViewTextBoxColumn2.HeaderText = "Hora"
        Me.HoraDataGridViewTextBoxColumn2.Name = "HoraDataGridViewTextBoxColumn2"
        Me.HoraDataGridViewTextBoxColumn2.ReadOnly = True
        Me.HoraDataGridViewTextBoxColumn2.Width = 80
        '
        'EquipoDataGridViewTextBoxColumn
        '
        Me.EquipoDataGridViewTextBoxColumn.DataPropertyName = "Equipo"
        Me.EquipoDataGridViewTextBoxColumn.HeaderText = "Equipo"
        Me.EquipoDataGridViewTextBoxColumn.Name = "EquipoDataGridViewTextBoxColumn"
        Me.EquipoDataGridViewTextBoxColumn.ReadOnly = True
        Me.EquipoDataGridViewTextBoxColumn.Width = 200
        '
        'EmpresaDataGridViewTextBoxColumn
        '
        Me.EmpresaDataGridViewTextBoxColumn.DataPropertyName = "Empresa"
        Me.EmpresaDataGridViewTextBoxColumn.HeaderText = "Empresa"
        Me.EmpresaDataGridViewTextBoxColumn.Name = "EmpresaDataGridViewTextBoxColumn"
        Me.EmpresaDataGridViewTextBoxColumn.ReadOnly = True
        Me.EmpresaDataGridViewTextBoxColumn.Width = 200
        '
        'FrecuenciaDataGridViewTextBoxColumn
        '
        Me.FrecuenciaDataGridViewTextBoxColumn.DataPropertyName = "Frecuencia"
        Me.FrecuenciaDataGridViewTextBoxColumn.HeaderText = "Frecuencia"
        Me.FrecuenciaDataGridViewTextBoxColumn.Name = "FrecuenciaDataGridViewTextBoxColumn"
        Me.FrecuenciaDataGridViewTextBoxColumn.ReadOnly = True
        Me.FrecuenciaDataGridViewTextBoxColumn.Visible = False
        '
        'MetodoDataGridViewTextBoxColumn
        '
        Me.MetodoDataGridViewTextBoxColumn.DataPropertyName = "Metodo"
        Me.MetodoDataGridViewTextBoxColumn.HeaderText = "Metodo"
        Me.MetodoDataGridViewTextBoxColumn.Name = "MetodoDataGridViewTextBoxColumn"
        Me.MetodoDataGridViewTextBoxColumn.ReadOnly = True
        Me.MetodoDataGridViewTextBoxColumn.Width = 200
        '
        'ObservacionesDataGridViewTextBoxColumn
        '
        Me.ObservacionesDataGridViewTextBoxColumn.DataPropertyName = "Observaciones"
        Me.ObservacionesDataGridViewTextBoxColumn.HeaderText = "Observaciones"
        Me.ObservacionesDataGridViewTextBoxColumn.Name = "ObservacionesDataGridViewTextBoxColumn"
        Me.ObservacionesDataGridViewTextBoxColumn.ReadOnly = True
        Me.ObservacionesDataGridViewTextBoxColumn.Width = 200
        '
        'AccionesCorrectivasDataGridViewTextBoxColumn
        '
        Me.AccionesCorrectivasDataGridViewTextBoxColumn.DataPropertyName = "Acciones Correctivas"
        Me.AccionesCorrectivasDataGridViewTextBoxColumn.HeaderText = "Acciones Correctivas"
        Me.AccionesCorrectivasDataGridViewTextBoxColumn.Name = "AccionesCorrectivasDataGridViewTextBoxColumn"
        Me.AccionesCorrectivasDataGridViewTextBoxColumn.ReadOnly = True
        Me.AccionesCorrectivasDataGridViewTextBoxColumn.Visible = False
        Me.AccionesCorrectivasDataGridViewTextBoxColumn.Width = 200
        '
        'CalibBindingSource
        '
        Me.CalibBindingSource.DataMember = "Calib"
        Me.CalibBindingSource.DataSource = Me.APPCCDataSet
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Button23)
        Me.GroupBox4.Controls.Add(Me.Label86)
        Me.GroupBox4.Controls.Add(Me.TextBox17)
        Me.GroupBox4.Controls.Add(Me.TextBox18)
        Me.GroupBox4.Controls.Add(Me.TextBox19)
        Me.GroupBox4.Controls.Add(Me.TextBox20)
        Me.GroupBox4.Controls.Add(Me.Label82)
        Me.GroupBox4.Controls.Add(Me.Label83)
        Me.GroupBox4.Controls.Add(Me.Label84)
        Me.GroupBox4.Controls.Add(Me.Label85)
        Me.GroupBox4.Controls.Add(Me.Label77)
        Me.GroupBox4.Controls.Add(Me.Label78)
        Me.GroupBox4.Controls.Add(Me.Label79)
        Me.GroupBox4.Controls.Add(Me.DtCalib2)
        Me.GroupBox4.Controls.Add(Me.Label80)
        Me.GroupBox4.Controls.Add(Me.DtCalib1)
        Me.GroupBox4.Controls.Add(Me.ComboBox6)
        Me.GroupBox4.Controls.Add(Me.Button20)
        Me.GroupBox4.Controls.Add(Me.ComboBox7)
        Me.GroupBox4.Controls.Add(Me.Button21)
        Me.GroupBox4.Controls.Add(Me.Label81)
        Me.GroupBox4.Controls.Add(Me.RadioButton5)
        Me.GroupBox4.Controls.Add(Me.RbCalib01)
        Me.GroupBox4.Controls.Add(Me.Button18)
        Me.GroupBox4.Controls.Add(Me.Button19)
        Me.GroupBox4.Location = New System.Drawing.Point(449, 6)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(562, 315)
        Me.GroupBox4.TabIndex = 68
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Filtrar por"
        '
        'Button23
        '
        Me.Button23.Enabled = False
        Me.Button23.Location = New System.Drawing.Point(404, 239)
        Me.Button23.Name = "Button23"
        Me.Button23.Size = New System.Drawing.Size(128, 50)
        Me.Button23.TabIndex = 75
        Me.Button23.Text = "&Vista Previa"
        Me.Button23.UseVisualStyleBackColor = True
        '
        'Label86
        '
        Me.Label86.AutoSize = True
        Me.Label86.Location = New System.Drawing.Point(6, 79)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(41, 15)
        Me.Label86.TabIndex = 69
        Me.Label86.Text = "HORA"
        '
        'TextBox17
        '
        Me.TextBox17.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.TextBox17.Location = New System.Drawing.Point(187, 148)
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New System.Drawing.Size(354, 21)
        Me.TextBox17.TabIndex = 65
        '
        'TextBox18
        '
        Me.TextBox18.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.TextBox18.Location = New System.Drawing.Point(187, 125)
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New System.Drawing.Size(354, 21)
        Me.TextBox18.TabIndex = 64
        '
        'TextBox19
        '
        Me.TextBox19.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.TextBox19.Location = New System.Drawing.Point(187, 103)
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New System.Drawing.Size(354, 21)
        Me.TextBox19.TabIndex = 63
        '
        'TextBox20
        '
        Me.TextBox20.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.TextBox20.Location = New System.Drawing.Point(187, 80)
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New System.Drawing.Size(100, 21)
        Me.TextBox20.TabIndex = 62
        '
        'Label82
        '
        Me.Label82.AutoSize = True
        Me.Label82.Location = New System.Drawing.Point(6, 147)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(108, 15)
        Me.Label82.TabIndex = 69
        Me.Label82.Text = "OBSERVACIONES"
        '
        'Label83
        '
        Me.Label83.AutoSize = True
        Me.Label83.Location = New System.Drawing.Point(6, 102)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(60, 15)
        Me.Label83.TabIndex = 68
        Me.Label83.Text = "MÉTODO"
        '
        'Label84
        '
        Me.Label84.AutoSize = True
        Me.Label84.Location = New System.Drawing.Point(6, 124)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(83, 15)
        Me.Label84.TabIndex = 67
        Me.Label84.Text = "FRECUENCIA"
        '
        'Label85
        '
        Me.Label85.AutoSize = True
        Me.Label85.Location = New System.Drawing.Point(-52, 37)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(34, 15)
        Me.Label85.TabIndex = 66
        Me.Label85.Text = "Hora"
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.Location = New System.Drawing.Point(6, 55)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(145, 15)
        Me.Label77.TabIndex = 61
        Me.Label77.Text = "EMPRESA Y/O USUARIO"
        '
        'Label78
        '
        Me.Label78.AutoSize = True
        Me.Label78.Location = New System.Drawing.Point(6, 30)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(175, 15)
        Me.Label78.TabIndex = 60
        Me.Label78.Text = "EQUIPO Y/O INSTRUMENTOS"
        '
        'Label79
        '
        Me.Label79.AutoSize = True
        Me.Label79.Location = New System.Drawing.Point(124, 265)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(39, 15)
        Me.Label79.TabIndex = 9
        Me.Label79.Text = "Hasta"
        '
        'DtCalib2
        '
        Me.DtCalib2.Enabled = False
        Me.DtCalib2.Location = New System.Drawing.Point(187, 261)
        Me.DtCalib2.Name = "DtCalib2"
        Me.DtCalib2.Size = New System.Drawing.Size(200, 21)
        Me.DtCalib2.TabIndex = 13
        '
        'Label80
        '
        Me.Label80.AutoSize = True
        Me.Label80.Location = New System.Drawing.Point(124, 239)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(43, 15)
        Me.Label80.TabIndex = 7
        Me.Label80.Text = "Desde"
        '
        'DtCalib1
        '
        Me.DtCalib1.Enabled = False
        Me.DtCalib1.Location = New System.Drawing.Point(187, 235)
        Me.DtCalib1.Name = "DtCalib1"
        Me.DtCalib1.Size = New System.Drawing.Size(200, 21)
        Me.DtCalib1.TabIndex = 12
        '
        'ComboBox6
        '
        Me.ComboBox6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox6.FormattingEnabled = True
        Me.ComboBox6.Location = New System.Drawing.Point(187, 53)
        Me.ComboBox6.Name = "ComboBox6"
        Me.ComboBox6.Size = New System.Drawing.Size(295, 23)
        Me.ComboBox6.TabIndex = 46
        '
        'Button20
        '
        Me.Button20.Location = New System.Drawing.Point(368, 181)
        Me.Button20.Name = "Button20"
        Me.Button20.Size = New System.Drawing.Size(130, 34)
        Me.Button20.TabIndex = 11
        Me.Button20.Text = "Mes &Siguiente"
        Me.Button20.UseVisualStyleBackColor = True
        '
        'ComboBox7
        '
        Me.ComboBox7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox7.FormattingEnabled = True
        Me.ComboBox7.Location = New System.Drawing.Point(187, 28)
        Me.ComboBox7.Name = "ComboBox7"
        Me.ComboBox7.Size = New System.Drawing.Size(295, 23)
        Me.ComboBox7.TabIndex = 45
        '
        'Button21
        '
        Me.Button21.Location = New System.Drawing.Point(216, 181)
        Me.Button21.Name = "Button21"
        Me.Button21.Size = New System.Drawing.Size(139, 34)
        Me.Button21.TabIndex = 10
        Me.Button21.Text = "Mes &Anterior"
        Me.Button21.UseVisualStyleBackColor = True
        '
        'Label81
        '
        Me.Label81.AutoSize = True
        Me.Label81.Location = New System.Drawing.Point(99, 195)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(52, 15)
        Me.Label81.TabIndex = 2
        Me.Label81.Text = "Label81"
        Me.Label81.Visible = False
        '
        'RadioButton5
        '
        Me.RadioButton5.AutoSize = True
        Me.RadioButton5.Location = New System.Drawing.Point(12, 238)
        Me.RadioButton5.Name = "RadioButton5"
        Me.RadioButton5.Size = New System.Drawing.Size(87, 19)
        Me.RadioButton5.TabIndex = 1
        Me.RadioButton5.Text = "Por Fechas"
        Me.RadioButton5.UseVisualStyleBackColor = True
        '
        'RbCalib01
        '
        Me.RbCalib01.AutoSize = True
        Me.RbCalib01.Checked = True
        Me.RbCalib01.Location = New System.Drawing.Point(12, 191)
        Me.RbCalib01.Name = "RbCalib01"
        Me.RbCalib01.Size = New System.Drawing.Size(71, 19)
        Me.RbCalib01.TabIndex = 0
        Me.RbCalib01.TabStop = True
        Me.RbCalib01.Text = "Por Mes"
        Me.RbCalib01.UseVisualStyleBackColor = False
        '
        'Button18
        '
        Me.Button18.Enabled = False
        Me.Button18.Location = New System.Drawing.Point(488, 52)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(53, 23)
        Me.Button18.TabIndex = 59
        Me.Button18.Text = "&Buscar"
        Me.Button18.UseVisualStyleBackColor = True
        '
        'Button19
        '
        Me.Button19.Enabled = False
        Me.Button19.Location = New System.Drawing.Point(488, 27)
        Me.Button19.Name = "Button19"
        Me.Button19.Size = New System.Drawing.Size(53, 23)
        Me.Button19.TabIndex = 51
        Me.Button19.Text = "&Buscar"
        Me.Button19.UseVisualStyleBackColor = True
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label76.Location = New System.Drawing.Point(4, 32)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(182, 18)
        Me.Label76.TabIndex = 67
        Me.Label76.Text = "Calibración de Equipos"
        '
        'Label75
        '
        Me.Label75.AutoSize = True
        Me.Label75.Location = New System.Drawing.Point(13, 67)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(46, 15)
        Me.Label75.TabIndex = 66
        Me.Label75.Text = "FECHA"
        '
        'TxCalib01
        '
        Me.TxCalib01.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.TxCalib01.Location = New System.Drawing.Point(189, 67)
        Me.TxCalib01.Mask = "00/00/0000"
        Me.TxCalib01.Name = "TxCalib01"
        Me.TxCalib01.ReadOnly = True
        Me.TxCalib01.Size = New System.Drawing.Size(100, 21)
        Me.TxCalib01.TabIndex = 65
        Me.TxCalib01.ValidatingType = GetType(Date)
        '
        'TxCalib03
        '
        Me.TxCalib03.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.TxCalib03.Location = New System.Drawing.Point(189, 117)
        Me.TxCalib03.Name = "TxCalib03"
        Me.TxCalib03.ReadOnly = True
        Me.TxCalib03.Size = New System.Drawing.Size(254, 21)
        Me.TxCalib03.TabIndex = 61
        '
        'TxCalib04
        '
        Me.TxCalib04.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.TxCalib04.Location = New System.Drawing.Point(189, 142)
        Me.TxCalib04.Name = "TxCalib04"
        Me.TxCalib04.ReadOnly = True
        Me.TxCalib04.Size = New System.Drawing.Size(254, 21)
        Me.TxCalib04.TabIndex = 60
        '
        'TxCalib06
        '
        Me.TxCalib06.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.TxCalib06.Location = New System.Drawing.Point(189, 239)
        Me.TxCalib06.Multiline = True
        Me.TxCalib06.Name = "TxCalib06"
        Me.TxCalib06.ReadOnly = True
        Me.TxCalib06.Size = New System.Drawing.Size(254, 68)
        Me.TxCalib06.TabIndex = 49
        '
        'TxCalib05
        '
        Me.TxCalib05.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.TxCalib05.Location = New System.Drawing.Point(189, 168)
        Me.TxCalib05.Multiline = True
        Me.TxCalib05.Name = "TxCalib05"
        Me.TxCalib05.ReadOnly = True
        Me.TxCalib05.Size = New System.Drawing.Size(254, 66)
        Me.TxCalib05.TabIndex = 48
        '
        'TxCalib02
        '
        Me.TxCalib02.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.TxCalib02.Location = New System.Drawing.Point(189, 92)
        Me.TxCalib02.Name = "TxCalib02"
        Me.TxCalib02.ReadOnly = True
        Me.TxCalib02.Size = New System.Drawing.Size(100, 21)
        Me.TxCalib02.TabIndex = 44
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.Location = New System.Drawing.Point(13, 239)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(108, 15)
        Me.Label67.TabIndex = 58
        Me.Label67.Text = "OBSERVACIONES"
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.Location = New System.Drawing.Point(13, 170)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(60, 15)
        Me.Label68.TabIndex = 57
        Me.Label68.Text = "MÉTODO"
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.Location = New System.Drawing.Point(13, 142)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(145, 15)
        Me.Label70.TabIndex = 55
        Me.Label70.Text = "EMPRESA Y/O USUARIO"
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.Location = New System.Drawing.Point(13, 119)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(175, 15)
        Me.Label71.TabIndex = 54
        Me.Label71.Text = "EQUIPO Y/O INSTRUMENTOS"
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.Location = New System.Drawing.Point(13, 92)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(41, 15)
        Me.Label72.TabIndex = 53
        Me.Label72.Text = "HORA"
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label74.Location = New System.Drawing.Point(3, 10)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(429, 13)
        Me.Label74.TabIndex = 50
        Me.Label74.Text = "Permite controlar la frecuencia de calibración de los equipos de fabricación de la" & _
            " empresa"
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.TextBox1.Enabled = False
        Me.TextBox1.Location = New System.Drawing.Point(145, 283)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(327, 20)
        Me.TextBox1.TabIndex = 45
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(104, 147)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(35, 13)
        Me.Label25.TabIndex = 9
        Me.Label25.Text = "Hasta"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(17, 290)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(123, 13)
        Me.Label26.TabIndex = 44
        Me.Label26.Text = "Responsable del registro"
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Enabled = False
        Me.DateTimePicker1.Location = New System.Drawing.Point(167, 143)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(200, 20)
        Me.DateTimePicker1.TabIndex = 8
        '
        'TextBox2
        '
        Me.TextBox2.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.TextBox2.Enabled = False
        Me.TextBox2.Location = New System.Drawing.Point(145, 257)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(327, 20)
        Me.TextBox2.TabIndex = 43
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(104, 121)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(38, 13)
        Me.Label27.TabIndex = 7
        Me.Label27.Text = "Desde"
        '
        'TextBox3
        '
        Me.TextBox3.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.TextBox3.Enabled = False
        Me.TextBox3.Location = New System.Drawing.Point(145, 231)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(118, 20)
        Me.TextBox3.TabIndex = 42
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(17, 121)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(37, 13)
        Me.Label28.TabIndex = 6
        Me.Label28.Text = "Fecha"
        '
        'TextBox4
        '
        Me.TextBox4.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.TextBox4.Enabled = False
        Me.TextBox4.Location = New System.Drawing.Point(145, 205)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(327, 20)
        Me.TextBox4.TabIndex = 41
        '
        'DateTimePicker2
        '
        Me.DateTimePicker2.Enabled = False
        Me.DateTimePicker2.Location = New System.Drawing.Point(167, 117)
        Me.DateTimePicker2.Name = "DateTimePicker2"
        Me.DateTimePicker2.Size = New System.Drawing.Size(200, 20)
        Me.DateTimePicker2.TabIndex = 5
        '
        'TextBox5
        '
        Me.TextBox5.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.TextBox5.Enabled = False
        Me.TextBox5.Location = New System.Drawing.Point(145, 179)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(327, 20)
        Me.TextBox5.TabIndex = 40
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(17, 260)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(99, 13)
        Me.Label29.TabIndex = 39
        Me.Label29.Text = "Lugar de Ejecución"
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(234, 55)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(209, 34)
        Me.Button6.TabIndex = 4
        Me.Button6.Text = "Mes &Siguiente"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(17, 234)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(50, 13)
        Me.Label30.TabIndex = 38
        Me.Label30.Text = "Duración"
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(19, 55)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(209, 34)
        Me.Button7.TabIndex = 3
        Me.Button7.Text = "Mes &Anterior"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(17, 208)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(84, 13)
        Me.Label31.TabIndex = 37
        Me.Label31.Text = "Temas Tratados"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(17, 39)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(39, 13)
        Me.Label32.TabIndex = 2
        Me.Label32.Text = "Label9"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(17, 182)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(50, 13)
        Me.Label33.TabIndex = 36
        Me.Label33.Text = "Expositor"
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Location = New System.Drawing.Point(12, 95)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(71, 17)
        Me.RadioButton1.TabIndex = 1
        Me.RadioButton1.Text = "Por Filtros"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Checked = True
        Me.RadioButton2.Location = New System.Drawing.Point(12, 18)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(64, 17)
        Me.RadioButton2.TabIndex = 0
        Me.RadioButton2.TabStop = True
        Me.RadioButton2.Text = "Por Mes"
        Me.RadioButton2.UseVisualStyleBackColor = False
        '
        'ExposicionTableAdapter
        '
        Me.ExposicionTableAdapter.ClearBeforeFill = True
        '
        'CMSTableAdapter
        '
        Me.CMSTableAdapter.ClearBeforeFill = True
        '
        'TextBox7
        '
        Me.TextBox7.Location = New System.Drawing.Point(83, 17)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(218, 20)
        Me.TextBox7.TabIndex = 8
        '
        'ComboBox3
        '
        Me.ComboBox3.FormattingEnabled = True
        Me.ComboBox3.Items.AddRange(New Object() {"Todos", "Sí", "No"})
        Me.ComboBox3.Location = New System.Drawing.Point(83, 60)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Size = New System.Drawing.Size(218, 21)
        Me.ComboBox3.TabIndex = 9
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Location = New System.Drawing.Point(9, 63)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(65, 13)
        Me.Label52.TabIndex = 73
        Me.Label52.Text = "Satisfactorio"
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Location = New System.Drawing.Point(9, 21)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(61, 13)
        Me.Label53.TabIndex = 72
        Me.Label53.Text = "Registro de"
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Location = New System.Drawing.Point(38, 251)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(35, 13)
        Me.Label54.TabIndex = 9
        Me.Label54.Text = "Hasta"
        '
        'DateTimePicker3
        '
        Me.DateTimePicker3.Enabled = False
        Me.DateTimePicker3.Location = New System.Drawing.Point(101, 247)
        Me.DateTimePicker3.Name = "DateTimePicker3"
        Me.DateTimePicker3.Size = New System.Drawing.Size(200, 20)
        Me.DateTimePicker3.TabIndex = 13
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Location = New System.Drawing.Point(38, 225)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(38, 13)
        Me.Label55.TabIndex = 7
        Me.Label55.Text = "Desde"
        '
        'DateTimePicker4
        '
        Me.DateTimePicker4.Enabled = False
        Me.DateTimePicker4.Location = New System.Drawing.Point(101, 221)
        Me.DateTimePicker4.Name = "DateTimePicker4"
        Me.DateTimePicker4.Size = New System.Drawing.Size(200, 20)
        Me.DateTimePicker4.TabIndex = 12
        '
        'Button12
        '
        Me.Button12.Location = New System.Drawing.Point(171, 140)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(139, 34)
        Me.Button12.TabIndex = 11
        Me.Button12.Text = "Mes &Siguiente"
        Me.Button12.UseVisualStyleBackColor = True
        '
        'Button13
        '
        Me.Button13.Location = New System.Drawing.Point(19, 140)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(139, 34)
        Me.Button13.TabIndex = 10
        Me.Button13.Text = "Mes &Anterior"
        Me.Button13.UseVisualStyleBackColor = True
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Location = New System.Drawing.Point(17, 124)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(45, 13)
        Me.Label56.TabIndex = 2
        Me.Label56.Text = "Label41"
        '
        'RadioButton3
        '
        Me.RadioButton3.AutoSize = True
        Me.RadioButton3.Location = New System.Drawing.Point(12, 195)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(79, 17)
        Me.RadioButton3.TabIndex = 1
        Me.RadioButton3.Text = "Por Fechas"
        Me.RadioButton3.UseVisualStyleBackColor = True
        '
        'RadioButton4
        '
        Me.RadioButton4.AutoSize = True
        Me.RadioButton4.Checked = True
        Me.RadioButton4.Location = New System.Drawing.Point(12, 103)
        Me.RadioButton4.Name = "RadioButton4"
        Me.RadioButton4.Size = New System.Drawing.Size(64, 17)
        Me.RadioButton4.TabIndex = 0
        Me.RadioButton4.TabStop = True
        Me.RadioButton4.Text = "Por Mes"
        Me.RadioButton4.UseVisualStyleBackColor = False
        '
        'HS21TableAdapter
        '
        Me.HS21TableAdapter.ClearBeforeFill = True
        '
        'CalibTableAdapter
        '
        Me.CalibTableAdapter.ClearBeforeFill = True
        '
        'DatosBindingSource
        '
        Me.DatosBindingSource.DataMember = "Datos"
        Me.DatosBindingSource.DataSource = Me.APPCCDataSet
        '
        'DatosTableAdapter
        '
        Me.DatosTableAdapter.ClearBeforeFill = True
        '
        'ConsultaTableAdapter
        '
        Me.ConsultaTableAdapter.ClearBeforeFill = True
        '
        'HS19TableAdapter
        '
        Me.HS19TableAdapter.ClearBeforeFill = True
        '
        'HS20TableAdapter
        '
        Me.HS20TableAdapter.ClearBeforeFill = True
        '
        'FrmConsulta
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1027, 606)
        Me.Controls.Add(Me.TabControl1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FrmConsulta"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Consulta de Informes"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage5.PerformLayout()
        CType(Me.DgConsulta, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ConsultaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.APPCCDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        CType(Me.DgEx, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        CType(Me.DgHS19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HS19BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.TabPage8.ResumeLayout(False)
        Me.TabPage8.PerformLayout()
        CType(Me.DgHS20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HS20BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.TabPage7.ResumeLayout(False)
        Me.TabPage7.PerformLayout()
        CType(Me.DgQC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        CType(Me.DgCMS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CMSBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.TabPage6.ResumeLayout(False)
        Me.TabPage6.PerformLayout()
        CType(Me.DgCalib, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CalibBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.DatosBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
