Public Class PingDBEditTests

    <Fact>
    Public Sub EditorSavesAddedChangedAndDeletedRowsAndTheStoredTabShowsThem()
        Dim main As pingUtilitiesForm = OpenMainForm("127.0.0.1", "127.0.0.2")
        main.OptionsToolStripMenuItem.PerformClick()
        Dim options As optionsForm = My.Forms.optionsForm
        options.optionsTreeView.SelectedNode = options.optionsTreeView.Nodes("storedIPNode")
        options.launchStoredIPEditButton.PerformClick()
        Dim editor As pingDBEdit = My.Forms.pingDBEdit
        Dim grid As DataGridView = editor.DataGridView1
        Assert.Equal(2, grid.Rows.Count)

        editor.BindingNavigatorAddNewItem.PerformClick()
        TypeInCell(grid, 0, 2, "127.0.0.5")
        TypeInCell(grid, 0, 0, "localhost")
        grid.CurrentCell = grid.Item(0, 1)
        editor.BindingNavigatorDeleteItem.PerformClick()
        editor.saveButton.PerformClick()

        Assert.True(editor.IsDisposed)
        Assert.Equal(New String() {"localhost", "127.0.0.5"}, StoredAddresses())
        Assert.Equal(2, main.storedIPDataGridView.Rows.Count)
        Assert.Equal("127.0.0.5", main.storedIPDataGridView.Item("ipColumn", 1).Value)
        options.Close()
    End Sub

End Class
