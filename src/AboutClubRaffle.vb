''' <summary>
''' Help > About: the product's name, version, company and copyright, as the assembly gives them.
''' </summary>
Public Class AboutClubRaffle

    Private Sub AboutClubRaffle_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        LabelProductName.Text = My.Application.Info.ProductName
        LabelVersion.Text = "Version " & My.Application.Info.Version.ToString
        LabelCompanyName.Text = My.Application.Info.CompanyName
        LabelCopyright.Text = My.Application.Info.Copyright
    End Sub

    Private Sub OKButton_Click(sender As System.Object, e As System.EventArgs) Handles OKButton.Click
        Me.Close() ' under Mono only Close gives the other windows back their input
        Me.Dispose()
    End Sub

End Class
