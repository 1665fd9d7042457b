''' <summary>
''' Shows the About box, checks that loading filled the title, version, description and logo, then
''' clicks OK, which must close and dispose the form.
''' </summary>
Public Class AboutTests

    <Fact>
    Public Sub LoadFillsTheBoxFromTheAssemblyAndOkClosesIt()
        Dim about As New frmAbout
        about.Show()
        Assert.Equal("About Free Password Safe", about.Text)
        Assert.Equal("Version 2.4.0.0", about.LabelVersion.Text)
        Assert.Equal("Keeps website logins: website, username, password and notes.", about.TextBoxDescription.Text)
        Assert.NotNull(about.LogoPictureBox.Image)
        about.OKButton.PerformClick()
        Assert.True(about.IsDisposed)
    End Sub

End Class
