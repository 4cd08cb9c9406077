<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmVistaEx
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
        Me.ExposicionBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.APPCCDataSet = New APPCC2.APPCCDataSet1
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer
        Me.ExposicionTableAdapter = New APPCC2.APPCCDataSet1TableAdapters.ExposicionTableAdapter
        CType(Me.ExposicionBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.APPCCDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ExposicionBindingSource
        '
        Me.ExposicionBindingSource.DataMember = "Exposicion"
        Me.ExposicionBindingSource.DataSource = Me.APPCCDataSet
        '
        'APPCCDataSet
        '
        Me.APPCCDataSet.DataSetName = "APPCCDataSet"
        Me.APPCCDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource1.Name = "APPCCDataSet_Exposicion"
        ReportDataSource1.Value = Me.ExposicionBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "APPCC2.ReportEx.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(417, 438)
        Me.ReportViewer1.TabIndex = 0
        '
        'ExposicionTableAdapter
        '
        Me.ExposicionTableAdapter.ClearBeforeFill = True
        '
        'FrmVistaEx
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(417, 438)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Name = "FrmVistaEx"
        Me.Text = "Vista Previa"
        CType(Me.ExposicionBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.APPCCDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents APPCCDataSet As APPCC2.APPCCDataSet1
    Friend WithEvents ExposicionTableAdapter As APPCC2.APPCCDataSet1TableAdapters.ExposicionTableAdapter
    Friend WithEvents ExposicionBindingSource As System.Windows.Forms.BindingSource
End Class
