<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmVistaMS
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
        Dim ReportDataSource1 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource
        Me.CMSBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.APPCCDataSet1 = New APPCC2.APPCCDataSet1
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer
        Me.CMSTableAdapter = New APPCC2.APPCCDataSet1TableAdapters.CMSTableAdapter
        CType(Me.CMSBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.APPCCDataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'CMSBindingSource
        '
        Me.CMSBindingSource.DataMember = "CMS"
        Me.CMSBindingSource.DataSource = Me.APPCCDataSet1
        '
        'APPCCDataSet1
        '
        Me.APPCCDataSet1.DataSetName = "APPCCDataSet1"
        Me.APPCCDataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource1.Name = "APPCCDataSet1_CMS"
        ReportDataSource1.Value = Me.CMSBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "APPCC2.ReportCMS.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(471, 508)
        Me.ReportViewer1.TabIndex = 0
        '
        'CMSTableAdapter
        '
        Me.CMSTableAdapter.ClearBeforeFill = True
        '
        'FrmVistaMS
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(471, 508)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Name = "FrmVistaMS"
        Me.Text = "Vista Previa"
        CType(Me.CMSBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.APPCCDataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents CMSBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents APPCCDataSet1 As APPCC2.APPCCDataSet1
    Friend WithEvents CMSTableAdapter As APPCC2.APPCCDataSet1TableAdapters.CMSTableAdapter

End Class
