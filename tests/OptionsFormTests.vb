''' <summary>
''' Saves a resend count of 2 in the options form, then checks that a single ping tries that many
''' extra times and that reopening options shows the saved value.
''' </summary>
Public Class OptionsFormTests

    <Fact>
    Public Sub SavedResendsAddThatManyTriesAndShowWhenOptionsOpenAgain()
        Dim main As pingUtilitiesForm = OpenMainForm()
        main.OptionsToolStripMenuItem.PerformClick()
        Dim options As optionsForm = My.Forms.optionsForm
        options.singleIPResendComboBox.SelectedItem = "2"
        options.optionsSaveButton.PerformClick()
        Assert.True(options.IsDisposed)

        main.singleIPTextBox.Text = "127.0.0.1"
        main.singleIPPingButton.PerformClick()
        ' One first try plus two resends gives three successes.
        Assert.Equal(3, CountOf(main.txtSinglePingStatus.Text, "Status = Success"))

        main.OptionsToolStripMenuItem.PerformClick()
        Assert.Equal("2", My.Forms.optionsForm.singleIPResendComboBox.Text)
        My.Forms.optionsForm.Close()
    End Sub

End Class
