''' <summary>
''' Fills the About box's title and labels from the assembly information that My.Application.Info
''' exposes, each time the form loads.
''' </summary>
Public NotInheritable Class acerca_software

    Private Sub acerca_software_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = "Acerca de " & My.Application.Info.ProductName
        Me.LabelProductName.Text = My.Application.Info.ProductName
        Me.LabelVersion.Text = "Versión " & My.Application.Info.Version.ToString
        Me.LabelCopyright.Text = My.Application.Info.Copyright
        Me.LabelCompanyName.Text = My.Application.Info.CompanyName
        Me.LabelDescription.Text = My.Application.Info.Description
    End Sub

End Class
