''' <summary>
''' Fills APPCCDataSet's HS08 table with the rows matching InformeU and redraws ReportViewer1 with
''' them. Closing the form re-enables and focuses FrmAsistencia so control returns there.
''' </summary>
Public Class FrmVistaAsis

    Private Sub FrmVistaAsis_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        FrmAsistencia.Enabled = True
        FrmAsistencia.Focus()
    End Sub

    Private Sub FrmVistaAsis_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' InformeU is appended verbatim after Where, so it must already hold a complete Jet SQL
        ' condition.
        Dim Consulta As String = "Select * from HS08 Where " + InformeU
        Dim Comando As New OleDb.OleDbDataAdapter(Consulta, "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=APPCC.mdb;Persist Security Info=False;JET OLEDB:DATABASE password=YOUR_DB_PASSWORD")
        Comando.Fill(APPCCDataSet.HS08)
        Me.ReportViewer1.RefreshReport()
    End Sub
End Class
