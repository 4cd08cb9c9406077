Imports System.Data.OleDb
''' <summary>
''' Loads the Exposicion rows matching FiltroInformeEx into APPCCDataSet. It then narrows them with
''' the filter currently set on FrmConsulta's BindingSource1 and redraws ReportViewer1. Closing the
''' form returns control to FrmConsulta.
''' </summary>
Public Class FrmVistaEx

    Private Sub FrmVistaEx_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        FrmConsulta.Enabled = True
        FrmConsulta.Focus()
    End Sub

    Private Sub FrmVistaEx_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim Consulta As String = "Select * from Exposicion Where " + FiltroInformeEx
        Dim Comando As New OleDb.OleDbDataAdapter(Consulta, "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=APPCC.mdb;Persist Security Info=False;JET OLEDB:DATABASE password=YOUR_DB_PASSWORD")
        Comando.Fill(APPCCDataSet.Exposicion)
        ' The filter string is read once, at load, so later changes on FrmConsulta do not reach
        ' this form.
        ExposicionBindingSource.Filter = FrmConsulta.BindingSource1.Filter

        
        Me.ReportViewer1.RefreshReport()
        

    End Sub
End Class
