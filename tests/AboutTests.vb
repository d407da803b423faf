''' <summary>
''' Shows the About form, checks its title, labels and description against exact expected strings,
''' then clicks OK and checks that the form is disposed.
''' </summary>
Public Class AboutTests

    <Fact>
    Public Sub ShowsAssemblyInformationAndOkCloses()
        Dim about As New About()
        ' Show raises the form's Load event before any text is checked.
        about.Show()
        Assert.Equal("About Ixlaza", about.Text)
        Assert.Equal("Ixlaza", about.LabelProductName.Text)
        Assert.Equal("Version 1.0.0.0", about.LabelVersion.Text)
        Assert.Equal("Copyright © 2026 Ixlaza", about.LabelCopyright.Text)
        Assert.Equal("Ixlaza", about.LabelCompanyName.Text)
        Assert.Equal("Ixlaza, with its documentation, website and AirIxlaza pages at hand.", about.TextBoxDescription.Text)
        about.OKButton.PerformClick()
        ' A form shown with Show is disposed when it closes, so this confirms OK closed it.
        Assert.True(about.IsDisposed)
    End Sub

End Class
