' Declares the controls and data components of a Windows Forms form as WithEvents fields, so that
' methods of the class can attach to their events through Handles clauses. Two record sets, HS19
' and HS20, each pair a typed table adapter with a binding source and a DataGridView whose
' declared columns show the rows. Buttons, a combo box, labels and a masked text box sit beside
' the grids. A private string field keeps state that any method of the same form instance can read
' or change.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FrmConsulta
    Inherits System.Windows.Forms.Form

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' HS19 rows are expected to reach DgHS19 through this binding source, filled by the adapter
    ''' declared below it.
    ''' </summary>
    Friend WithEvents HS19BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents HS19TableAdapter As APPCC2.APPCCDataSet1TableAdapters.HS19TableAdapter
    Friend WithEvents Button34 As System.Windows.Forms.Button
    Friend WithEvents DgHS19 As System.Windows.Forms.DataGridView
    Friend WithEvents IdDataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FechaDataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' Check box columns display a boolean value per row rather than text.
    ''' </summary>
    Friend WithEvents EstadoPisoDataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DisposicionDataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents NombreDelTransDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NPlacaDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DesifectanteDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AccionDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ResponsableDataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Button36 As System.Windows.Forms.Button
    Friend WithEvents ComboBox14 As System.Windows.Forms.ComboBox
    Friend WithEvents Label128 As System.Windows.Forms.Label
    Friend WithEvents Button35 As System.Windows.Forms.Button
    ''' <summary>
    ''' Same adapter, binding source and grid pattern as HS19, applied to the HS20 records shown in
    ''' DgHS20.
    ''' </summary>
    Friend WithEvents HS20BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents HS20TableAdapter As APPCC2.APPCCDataSet1TableAdapters.HS20TableAdapter
    Friend WithEvents DgHS20 As System.Windows.Forms.DataGridView
    Friend WithEvents Button38 As System.Windows.Forms.Button
    Friend WithEvents IdDataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FechaDataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CantidadDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ProductoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NombreTDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NPlacaDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NRUCDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LugarDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ObservacionDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ResponsableDataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' MaskedTextBox restricts what the user can type to its configured mask.
    ''' </summary>
    Friend WithEvents TxHS1901 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label129 As System.Windows.Forms.Label

    ''' <summary>
    ''' Dim at class level makes this field Private, and each form instance holds its own value.
    ''' </summary>
    Dim codigoCMS As String

End Class
