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

    Private Sub BindingNavigatorDeleteItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorDeleteItem.Click
        ' Attached before the navigator's handler, so it runs before the row is removed: Mono's grid
        ' keeps a cell's editing box after its row is removed and writes that text into the row that
        ' moves up, so the edit ends here.
        Me.DataGridView1.EndEdit()
    End Sub

    Private Sub TblIpDataBindingSource_ListChanged(ByVal sender As System.Object, ByVal e As System.ComponentModel.ListChangedEventArgs) Handles TblIpDataBindingSource.ListChanged
        ' Mono raises ItemAdded again when an added row is committed, and its grid adds a row each
        ' time: once the event is over, a grid holding more rows than the data is rebuilt from it.
        If e.ListChangedType = System.ComponentModel.ListChangedType.ItemAdded Then Me.BeginInvoke(New MethodInvoker(AddressOf dropRowsTheDataLacks))
    End Sub

    Private Sub dropRowsTheDataLacks()
        If Me.DataGridView1.Rows.Count > Me.TblIpDataBindingSource.Count Then Me.TblIpDataBindingSource.ResetBindings(False)
    End Sub

    Private Sub cancelButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cancelChangesButton.Click
        Me.Close()
    End Sub
End Class
