Imports System.Data.OleDb
''' <summary>
''' Fills APPCCDataSet1's Consulta table with the rows matching FiltroInformeEx and redraws
''' ReportViewer2. Closing the form re-enables and focuses FrmConsulta.
''' </summary>
Public Class FrmVistaCon

    Private Sub FrmVistaCon_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        FrmConsulta.Enabled = True
        FrmConsulta.Focus()
    End Sub

    Private Sub FrmVistaCon_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' FiltroInformeEx is appended verbatim after Where. FrmVistaEx and FrmVistaMS append the
        ' same condition, so any change to its form affects all three queries.
        Dim Consulta As String = "Select * from Consulta Where " + FiltroInformeEx
        Dim Comando As New OleDb.OleDbDataAdapter(Consulta, "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=APPCC.mdb;Persist Security Info=False;JET OLEDB:DATABASE password=YOUR_DB_PASSWORD")
        Comando.Fill(APPCCDataSet1.Consulta)
        Me.ReportViewer2.RefreshReport()
        
    End Sub
End Class
