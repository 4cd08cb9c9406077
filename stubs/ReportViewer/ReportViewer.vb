' Stands in for Microsoft's ReportViewer control (Microsoft.Reporting.WinForms), which is not available here and does
' not run on Mono. RefreshReport reads the report (.rdlc) named by LocalReport.ReportEmbeddedResource from the
' program's embedded resources and shows, inside the control, the report's title and, in a read-only grid, the rows
' of the data source whose Name the report's DataSet carries, in the columns of the DataSet's Fields.
Namespace Global.Microsoft.Reporting.WinForms
    Public Class ReportViewer
        Inherits Control

        Private ReadOnly Titulo As New Label
        Private ReadOnly Tabla As New DataGridView

        Public Sub New()
            Titulo.Dock = DockStyle.Top
            Titulo.Height = 32
            Titulo.TextAlign = ContentAlignment.MiddleLeft
            Titulo.Font = New Font(Font.FontFamily, 12, FontStyle.Bold)
            Tabla.Dock = DockStyle.Fill
            Tabla.ReadOnly = True
            Tabla.AllowUserToAddRows = False
            Tabla.AllowUserToDeleteRows = False
            Tabla.RowHeadersVisible = False
            Tabla.BackgroundColor = Color.White
            Controls.Add(Tabla)
            Controls.Add(Titulo)
        End Sub

        Public ReadOnly Property LocalReport As New LocalReport

        Public Sub RefreshReport()
            Dim Informe As XDocument
            Using Flujo = GetType(ReportViewer).Assembly.GetManifestResourceStream(LocalReport.ReportEmbeddedResource)
                Informe = XDocument.Load(Flujo)
            End Using

            ' The title is the first text box placed directly on the report's body.
            Dim Cuerpo = Informe.Descendants().First(Function(x) x.Name.LocalName = "Body")
            Dim TextoTitulo = Cuerpo.Elements().First(Function(x) x.Name.LocalName = "ReportItems").Elements() _
                .First(Function(x) x.Name.LocalName = "Textbox").Descendants().First(Function(x) x.Name.LocalName = "Value")
            Titulo.Text = TextoTitulo.Value

            Dim Conjunto = Informe.Descendants().First(Function(x) x.Name.LocalName = "DataSet")
            Dim Campos = Conjunto.Descendants().Where(Function(x) x.Name.LocalName = "Field").ToList()
            Dim Origen = LocalReport.DataSources.First(Function(d) d.Name = Conjunto.Attribute("Name").Value)

            Tabla.Rows.Clear()
            Tabla.Columns.Clear()
            For Each Campo In Campos
                Tabla.Columns.Add(Campo.Attribute("Name").Value, Campo.Attribute("Name").Value)
            Next
            For Each Fila In ListBindingHelper.GetList(Origen.Value)
                Dim Propiedades = System.ComponentModel.TypeDescriptor.GetProperties(Fila)
                Tabla.Rows.Add(Campos.Select(Function(c) Propiedades.Find(c.Elements().First(Function(x) x.Name.LocalName = "DataField").Value, True).GetValue(Fila)).ToArray())
            Next
        End Sub
    End Class
End Namespace
