Public Class optionsForm

    ''' <summary>
    ''' The resend count is saved as the number chosen in the combo box; load shows it the same way.
    ''' </summary>
    Private Sub optionsSaveButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optionsSaveButton.Click

        'Save application settings to the settings file using the My object properties
        My.Settings.singleIPResendNumber = Convert.ToInt32(singleIPResendComboBox.Text)
        ' An empty or non-numeric box throws here, before Save runs, so the settings file is not
        ' written.
        My.Settings.singleIPTimeout = Convert.ToInt32(singleIPTimeoutTextbox.Text)
        My.Settings.multiIPTimeout = Convert.ToInt32(multiIPTimeoutTextBox.Text)
        ' Intervals are entered in seconds but stored in milliseconds: 5 becomes 5000, and load
        ' divides by 1000 to show 5 again.
        My.Settings.multiIPCustomInterval = Convert.ToInt32(multiIPCustomIntervalTextbox.Text) * 1000
        My.Settings.multiIPRangeInterval = Convert.ToInt32(multiIPRangeIntervalTextbox.Text) * 1000

        'Translate the check box state into boolean for the Clear on Repeat setting
        Select Case multiPingRangeRepeatClearCheckBox.CheckState
            Case CheckState.Checked
                My.Settings.multiPingRangeRepeatClear = True
            Case CheckState.Unchecked
                My.Settings.multiPingRangeRepeatClear = False
            ' An indeterminate check box is saved as False.
            Case Else
                My.Settings.multiPingRangeRepeatClear = False
        End Select

        My.Settings.storedIPTimeout = Convert.ToInt32(storedIPTimeoutTextbox.Text)
        'Save the configuration
        My.Settings.Save()

        'close the form
        Me.Close()

    End Sub

    Private Sub optionsForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        'Fill the typed dataset with data from the table. We will not display this dataset on ths form.
        'This action preps the dataset and pingdb dataset for display on the stored ips edit form.
        'Do this here because this is where we first use the dataset.
        Me.TblIpDataTableAdapter.Fill(Me.PingdbDataSet.tblIpData)

        'Set appropriate values on controls for reading and setting setting values by user
        'This doesn't save settings to file. That is done when the Save button is clicked.
        singleIPResendComboBox.Text = My.Settings.singleIPResendNumber.ToString
        singleIPTimeoutTextbox.Text = My.Settings.singleIPTimeout.ToString
        multiIPTimeoutTextBox.Text = My.Settings.multiIPTimeout.ToString
        multiIPCustomIntervalTextbox.Text = (My.Settings.multiIPCustomInterval / 1000).ToString
        multiIPRangeIntervalTextbox.Text = (My.Settings.multiIPRangeInterval / 1000).ToString

        Select Case My.Settings.multiPingRangeRepeatClear
            Case False
                multiPingRangeRepeatClearCheckBox.CheckState = CheckState.Unchecked
            Case True
                multiPingRangeRepeatClearCheckBox.CheckState = CheckState.Checked
        End Select

        storedIPTimeoutTextbox.Text = My.Settings.storedIPTimeout.ToString

    End Sub

    Private Sub optionsTreeView_AfterSelect(ByVal sender As System.Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles optionsTreeView.AfterSelect

        ' These names must match the node Names set in the designer. The three panels overlap, so
        ' each case shows one panel and hides the other two.
        If optionsTreeView.SelectedNode.Name <> "" Then

            Select Case optionsTreeView.SelectedNode.Name

                Case Is = "singleIPNode"
                    storedIPOptionsPanel.Visible = False
                    multiIPOptionsPanel.Visible = False
                    singleIPOptionsPanel.Visible = True
                Case Is = "storedIPNode"
                    singleIPOptionsPanel.Visible = False
                    multiIPOptionsPanel.Visible = False
                    storedIPOptionsPanel.Visible = True
                Case Is = "multiIPNode"
                    singleIPOptionsPanel.Visible = False
                    storedIPOptionsPanel.Visible = False
                    multiIPOptionsPanel.Visible = True

            End Select

        End If

    End Sub

    Private Sub launchStoredIPEditButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles launchStoredIPEditButton.Click

        pingDBEdit.Show()

    End Sub

    Private Sub optionsCancelButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optionsCancelButton.Click

        Me.Close()

    End Sub
End Class
