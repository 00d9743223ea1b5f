''' <summary>
''' Opens the stored IP editor through OpenEditor and checks what its edits do to the database table
''' and the main form's stored grid. The options form that OpenEditor leaves open is closed at the
''' end of each test.
''' </summary>
Public Class PingDBEditTests

    <Fact>
    Public Sub EditorSavesAddedChangedAndDeletedRowsAndTheStoredTabShowsThem()
        Dim main As pingUtilitiesForm = OpenMainForm("127.0.0.1", "127.0.0.2")
        Dim editor As pingDBEdit = OpenEditor(main)
        Dim grid As DataGridView = editor.DataGridView1
        Assert.Equal(2, grid.Rows.Count)

        editor.BindingNavigatorAddNewItem.PerformClick()
        TypeInCell(grid, 0, 2, "127.0.0.5")
        ' Overwrites the first seeded host, so one save covers a changed, an added and a deleted
        ' row.
        TypeInCell(grid, 0, 0, "localhost")
        grid.CurrentCell = grid.Item(0, 1)
        editor.BindingNavigatorDeleteItem.PerformClick()
        editor.saveButton.PerformClick()

        Assert.True(editor.IsDisposed)
        Assert.Equal(New String() {"localhost", "127.0.0.5"}, StoredAddresses())
        Assert.Equal(2, main.storedIPDataGridView.Rows.Count)
        Assert.Equal("127.0.0.5", main.storedIPDataGridView.Item("ipColumn", 1).Value)
        My.Forms.optionsForm.Close()
    End Sub

    <Fact>
    Public Sub TwoAddedRowsLeaveTheGridWithAsManyRowsAsTheData()
        Dim editor As pingDBEdit = OpenEditor(OpenMainForm("127.0.0.1"))
        Dim grid As DataGridView = editor.DataGridView1
        For Each host As String In New String() {"127.0.0.4", "127.0.0.5"}
            editor.BindingNavigatorAddNewItem.PerformClick()
            ' Each new row is appended last, so its index is the row count minus one.
            TypeInCell(grid, 0, grid.Rows.Count - 1, host)
        Next
        ' Leaving the new rows and pumping messages lets the grid settle before its row count is
        ' compared with the table's.
        grid.CurrentCell = grid.Item(0, 0)
        Application.DoEvents()

        Assert.Equal(3, editor.PingDataSet.tblIpData.Rows.Count)
        Assert.Equal(3, grid.Rows.Count)
        editor.Close()
        My.Forms.optionsForm.Close()
    End Sub

    <Fact>
    Public Sub RowDeletedWhileItsCellIsEditedLeavesTheOtherRowsUnchanged()
        Dim editor As pingDBEdit = OpenEditor(OpenMainForm("127.0.0.1", "127.0.0.2", "127.0.0.3"))
        Dim grid As DataGridView = editor.DataGridView1
        grid.CurrentCell = grid.Item(0, 1)
        ' The delete comes while row 1's cell is still being edited.
        grid.BeginEdit(True)
        editor.BindingNavigatorDeleteItem.PerformClick()
        editor.saveButton.Focus()
        editor.saveButton.PerformClick()

        Assert.Equal(New String() {"127.0.0.1", "127.0.0.3"}, StoredAddresses())
        My.Forms.optionsForm.Close()
    End Sub

End Class
