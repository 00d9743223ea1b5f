''' <summary>
''' Opens the about box from the main form's menu, checks its version and description text, and
''' checks that OK disposes it.
''' </summary>
Public Class AboutBoxTests

    <Fact>
    Public Sub AboutBoxShowsTheVersionAndTheDescription()
        Dim main As pingUtilitiesForm = OpenMainForm()
        main.AboutToolStripMenuItem.PerformClick()
        Dim about As aboutBox = My.Forms.aboutBox
        Assert.Equal("Version " & GetType(aboutBox).Assembly.GetName().Version.ToString(), about.LabelVersion.Text)
        Assert.StartsWith("This application provides tools", about.TextBoxDescription.Text)
        about.OKButton.PerformClick()
        Assert.True(about.IsDisposed)
    End Sub

End Class
