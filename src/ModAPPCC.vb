Imports System.Data.OleDb
''' <summary>
''' The module's Public fields are global state that every form in the project can read and write.
''' </summary>
Module ModAPPCC
    'Para el login
    Public modIfer As Integer
    Public ResponsableLogin As String
    Public NivelLogin As String

    'Código del formulario control de plagas
    Public CodigoControlPlagas As String = Date.Today.Date & "HS01"

    'Para el formulario Reporte Patológico
    Public Con As Boolean
    Public ViCal As Boolean
    Public Cal As Boolean
    Public MS As Boolean
    Public ViMS As Boolean
    Public HS As Boolean
    Public ViHS As Boolean

    'Para Informes Universales
    Public passwordactual As String
    Public InformeU As String
    Public CodIn As String
    Public CodigoU As String

    'Para registro de informes universales
    Public Cod As String
    Public Nombre As String
    Public CodHS161 As String
    Public CodHS162 As String
    Public CodHS163 As String
    Public CodHS164 As String
    Public CodHS165 As String
    Public CodHS166 As String
    Public CodHS167 As String
    Public CodHS168 As String
    Public CodHS169 As String
    ''' <summary>
    ''' CodDatos starts as an empty string rather than Nothing.
    ''' </summary>
    Public CodDatos As String = ""
    ''' <summary>
    ''' These codes are computed once, when the module is first used. Each is today's date in the
    ''' current culture's short-date format plus a suffix, and they keep that date even if the
    ''' program runs past midnight.
    ''' </summary>
    Public CodigoVHEU1 As String = Date.Today.Date & "HS09-01"
    Public CodigoVHEU2 As String = Date.Today.Date & "HS09-02"
    Public CodigoVHEU3 As String = Date.Today.Date & "HS09-03"
    Public CodigoHS03 As String = Date.Today.Date & "HS03"
    Public CodigoHS051 As String = Date.Today.Date & "HS05-01"
    Public CodigoHS052 As String = Date.Today.Date & "HS05-02"
    Public CodigoHS07 As String = Date.Today.Date & "HS07"

    'Para el formulario de consulta
    Public FiltroInformeEx As String


    ''' <summary>
    ''' Filters a key code for numeric-only input. Digits 0–9, backspace (8) and Enter (13) are
    ''' returned unchanged, and every other code becomes 0.
    ''' </summary>
    Public Function SoloNumeros(ByVal Keyascii As Short) As Short
        ' InStr returns 0 when the character is not among the digits. For example, 55 ('7') is
        ' found and kept, while 65 ('A') gives 0.
        If InStr("1234567890", Chr(Keyascii)) = 0 Then
            SoloNumeros = 0
        Else
            SoloNumeros = Keyascii
        End If
        ' This check runs after the digit test, so backspace and Enter override the 0 set above.
        Select Case Keyascii
            Case 8
                SoloNumeros = Keyascii
            Case 13
                SoloNumeros = Keyascii
        End Select
    End Function

End Module
