<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Starts the program's forms on the database file in the tests' own output folder, filled by
''' each test. The test host reads no App.config, so the setting is pointed at that file here.
''' </summary>
Friend Module TestForms

    Friend Sub StoreAddresses(ByVal ParamArray hosts As String())
        My.Settings.Item("pingdbConnectionString") = "Data Source=|DataDirectory|/App_Data/pingdb.db"
        Using connection As New Mono.Data.Sqlite.SqliteConnection(My.Settings.pingdbConnectionString)
            connection.Open()
            Using clear As New Mono.Data.Sqlite.SqliteCommand("DELETE FROM tblIpData", connection)
                clear.ExecuteNonQuery()
            End Using
            For Each host As String In hosts
                Using insert As New Mono.Data.Sqlite.SqliteCommand("INSERT INTO tblIpData ([IP-Host], Description) VALUES (@host, @description)", connection)
                    insert.Parameters.AddWithValue("@host", host)
                    insert.Parameters.AddWithValue("@description", "loopback " & host)
                    insert.ExecuteNonQuery()
                End Using
            Next
        End Using
    End Sub

    Friend Function StoredAddresses() As List(Of String)
        Dim hosts As New List(Of String)
        Using connection As New Mono.Data.Sqlite.SqliteConnection(My.Settings.pingdbConnectionString)
            connection.Open()
            Using query As New Mono.Data.Sqlite.SqliteCommand("SELECT [IP-Host] FROM tblIpData ORDER BY ID", connection)
                Using reader As Mono.Data.Sqlite.SqliteDataReader = query.ExecuteReader()
                    While reader.Read()
                        hosts.Add(reader.GetString(0))
                    End While
                End Using
            End Using
        End Using
        Return hosts
    End Function

    ''' <summary>Stores the addresses, then opens a new main form as the program does.</summary>
    Friend Function OpenMainForm(ByVal ParamArray hosts As String()) As pingUtilitiesForm
        StoreAddresses(hosts)
        My.Forms.pingUtilitiesForm = Nothing
        My.Forms.pingUtilitiesForm.Show()
        Application.DoEvents()
        Return My.Forms.pingUtilitiesForm
    End Function

    ''' <summary>Opens the stored IP editor as a user does: Tools > Options > Stored IP > Launch Stored IP Editor.</summary>
    Friend Function OpenEditor(ByVal main As pingUtilitiesForm) As pingDBEdit
        main.OptionsToolStripMenuItem.PerformClick()
        Dim options As optionsForm = My.Forms.optionsForm
        options.optionsTreeView.SelectedNode = options.optionsTreeView.Nodes("storedIPNode")
        options.launchStoredIPEditButton.PerformClick()
        Return My.Forms.pingDBEdit
    End Function

    ''' <summary>Types the text into a cell of the grid, as a user does, and leaves the cell.</summary>
    Friend Sub TypeInCell(ByVal grid As DataGridView, ByVal column As Integer, ByVal row As Integer, ByVal text As String)
        grid.CurrentCell = grid.Item(column, row)
        grid.BeginEdit(True)
        grid.EditingControl.Text = text
        grid.CurrentCell = grid.Item(1 - column, row)
    End Sub

    Friend Sub WaitFor(ByVal condition As Func(Of Boolean))
        Dim deadline As DateTime = DateTime.Now.AddSeconds(10)
        Do Until condition() OrElse DateTime.Now > deadline
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        Loop
    End Sub

    Friend Function CountOf(ByVal text As String, ByVal part As String) As Integer
        Return text.Split(New String() {part}, StringSplitOptions.None).Length - 1
    End Function

End Module
