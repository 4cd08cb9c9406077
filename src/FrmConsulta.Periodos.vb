' Keeps five year-and-month pairs for the form, each starting at the current date when an instance
' is built, and releases the designer's component container before the base form on disposal.
Partial Public Class FrmConsulta
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer

    Dim AñoEx As Integer = Date.Today.Year
    Dim MesEx As Integer = Date.Today.Month
    Dim AñoCMS As Integer = Date.Today.Year
    Dim MesCMS As Integer = Date.Today.Month
    Dim AñoQC As Integer = Date.Today.Year
    Dim MesQC As Integer = Date.Today.Month
    Dim AñoCalib As Integer = Date.Today.Year
    Dim MesCalib As Integer = Date.Today.Month
    Dim AñoCon As Integer = Date.Today.Year
    Dim MesCon As Integer = Date.Today.Month

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The container can be Nothing, so the check avoids disposing a null reference, while base
        ' disposal runs either way.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

End Class
