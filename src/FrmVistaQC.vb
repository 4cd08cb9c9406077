Imports Microsoft.Reporting.WinForms
Imports System.Data.OleDb
Public Class FrmVistaQC

    ''' <summary>
    ''' Re-enables FrmConsulta and gives it focus when this preview form closes.
    ''' </summary>
    Private Sub FrmVistaQC_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        FrmConsulta.Enabled = True
        FrmConsulta.Focus()
    End Sub
    Private Sub FrmVistaQC_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' FiltroInformeEx is appended verbatim after WHERE, so it must already hold a complete
        ' condition before this form loads.
        Dim S As String = "Select * from HS21 Where " & FiltroInformeEx

        ' The Jet database file is named by a relative path, so it resolves against the current
        ' working directory.
        Dim MiAdaptador As OleDbDataAdapter = New OleDbDataAdapter(S, "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=APPCC.mdb;Persist Security Info=False;JET OLEDB:DATABASE password=YOUR_DB_PASSWORD")
        ' Fill opens and closes the connection itself and adds the matching rows to the dataset's
        ' HS21 table.
        MiAdaptador.Fill(Me.APPCCDataSet1.HS21)

        ' The refresh comes after the fill so the viewer renders the rows just loaded.
        Me.ReportViewer1.RefreshReport()
    End Sub
End Class
