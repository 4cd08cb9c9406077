<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmVistaQC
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
        Me.components = New System.ComponentModel.Container
        Dim ReportDataSource1 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer
        Me.APPCCDataSet1 = New APPCC2.APPCCDataSet1
        Me.HS21BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.HS21TableAdapter = New APPCC2.APPCCDataSet1TableAdapters.HS21TableAdapter
        CType(Me.APPCCDataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HS21BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource1.Name = "APPCCDataSet1_HS21"
        ReportDataSource1.Value = Me.HS21BindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "APPCC2.ReportQC.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(459, 450)
        Me.ReportViewer1.TabIndex = 0
        '
        'APPCCDataSet1
        '
        Me.APPCCDataSet1.DataSetName = "APPCCDataSet1"
        Me.APPCCDataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'HS21BindingSource
        '
        Me.HS21BindingSource.DataMember = "HS21"
        Me.HS21BindingSource.DataSource = Me.APPCCDataSet1
        '
        'HS21TableAdapter
        '
        Me.HS21TableAdapter.ClearBeforeFill = True
        '
        'FrmVistaQC
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(459, 450)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Name = "FrmVistaQC"
        Me.Text = "Vista Previa"
        CType(Me.APPCCDataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HS21BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents HS21BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents APPCCDataSet1 As APPCC2.APPCCDataSet1
    Friend WithEvents HS21TableAdapter As APPCC2.APPCCDataSet1TableAdapters.HS21TableAdapter
End Class
