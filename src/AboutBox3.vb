''' <summary>
''' About box that fills its title, product name, version and description on load from the assembly
''' information, and closes on OK.
''' </summary>
Public Class AboutBox3

    Private Sub AboutBox3_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Name, version and description come from the assembly attributes (My Project).
        Me.Text = "Informazioni su " & My.Application.Info.Title
        Me.LabelProductName.Text = My.Application.Info.ProductName
        Me.LabelVersion.Text = "Versione " & My.Application.Info.Version.ToString
        Me.TextBoxDescription.Text = My.Application.Info.Description
    End Sub

    Private Sub OKButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OKButton.Click
        Me.Close()
    End Sub

End Class
