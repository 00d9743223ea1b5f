Public Class pingDBEdit
    
    Private Sub TblIpDataBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Validate()
        Me.TblIpDataBindingSource.EndEdit()
        Me.TblIpDataTableAdapter.Update(Me.PingDataSet.tblIpData)

    End Sub

    Private Sub pingDBEdit_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Mono's grid shows the filled rows only when its new-row line is off during the Fill. The
        ' line stays off: under Mono a row typed in it is lost or ends the program, so rows are
        ' added with the navigator's Add button.
        Me.DataGridView1.AllowUserToAddRows = False
        Me.TblIpDataTableAdapter.Fill(Me.PingDataSet.tblIpData)

    End Sub

    Private Sub saveButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles saveButton.Click
        ' If Update throws, the form stays open and the refill is skipped.
        Try
            ' Validate and EndEdit commit the cell still being edited, so Update also saves it.
            Me.Validate()
            Me.TblIpDataBindingSource.EndEdit()
            Me.TblIpDataTableAdapter.Update(Me.PingDataSet.tblIpData)
            Me.Close()
            ' Reloads pingUtilitiesForm's tblIpData so it shows the saved rows.
            pingUtilitiesForm.TblIpDataTableAdapter1.Fill(pingUtilitiesForm.PingdbDataSet.tblIpData)
        Catch ex As Exception
            MessageBox.Show("There was an issue saving your changes.  Please ensure accuracy, and try again.", "Error")
        End Try
    End Sub

    Private Sub cancelButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cancelChangesButton.Click
        Me.Close()
    End Sub
End Class
