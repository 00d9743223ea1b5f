''' <summary>
''' Drives the main form's tabs, buttons and context menu, pinging loopback addresses that should
''' succeed and a .invalid host name that cannot resolve. Each test seeds the stored table and opens
''' a fresh main form through OpenMainForm. Results are read back as status text counted with
''' CountOf, and as back colours: green for success and tomato for failure. Tests whose pings finish
''' later poll with WaitFor, which gives up after ten seconds and leaves the asserts to fail.
''' </summary>
Public Class PingUtilitiesFormTests

    <Fact>
    Public Sub StartShowsTheStoredAddresses()
        Dim form As pingUtilitiesForm = OpenMainForm("127.0.0.1", "127.0.0.2")
        Assert.Equal(2, form.storedIPDataGridView.Rows.Count)
        Assert.Equal("127.0.0.1", form.storedIPDataGridView.Item("ipColumn", 0).Value)
        Assert.Equal("127.0.0.2", form.storedIPDataGridView.Item("ipColumn", 1).Value)
    End Sub

    <Fact>
    Public Sub SinglePingReportsEachTryAndTurnsTheBoxGreen()
        Dim form As pingUtilitiesForm = OpenMainForm()
        form.singleIPTextBox.Text = "127.0.0.1"
        form.singleIPPingButton.PerformClick()
        ' The setting is read rather than fixed, because another test saves a resend count of 2,
        ' which makes three successes.
        Assert.Equal(My.Settings.singleIPResendNumber + 1, CountOf(form.txtSinglePingStatus.Text, "Status = Success"))
        Assert.Equal(Color.Green, form.singleIPTextBox.BackColor)
    End Sub

    <Fact>
    Public Sub SinglePingOfAHostThatDoesNotResolveTurnsTheBoxRed()
        Dim form As pingUtilitiesForm = OpenMainForm()
        form.singleIPTextBox.Text = "nosuchhost.invalid"
        form.singleIPPingButton.PerformClick()
        ' The failed lookup still names the host in the status text.
        Assert.Contains("nosuchhost.invalid", form.txtSinglePingStatus.Text)
        Assert.Equal(Color.Tomato, form.singleIPTextBox.BackColor)
    End Sub

    <Fact>
    Public Sub ClearEmptiesTheResultsAndResetsTheColours()
        Dim form As pingUtilitiesForm = OpenMainForm()
        form.singleIPTextBox.Text = "127.0.0.1"
        form.singleIPPingButton.PerformClick()
        form.singleIPClearButton.PerformClick()
        Assert.Equal("", form.singleIPTextBox.Text)
        Assert.Equal("", form.txtSinglePingStatus.Text)
        ' Clearing after a green result checks that the colour is reset, not just left alone.
        Assert.Equal(Color.White, form.singleIPTextBox.BackColor)
    End Sub

    <Fact>
    Public Sub ListPingColoursEachAddedAddress()
        Dim form As pingUtilitiesForm = OpenMainForm()
        ' Shows the multi-address tab and pumps messages so its controls are laid out before the
        ' buttons are clicked.
        form.mainTabControl.SelectedTab = form.TabPage3
        Application.DoEvents()
        For Each address As String In New String() {"127.0.0.1", "127.0.0.2"}
            form.multiIPTextBox.Text = address
            form.multiIPAddButton.PerformClick()
        Next
        ' The list ping is checked right after the click, with no wait.
        form.multiIPPingListButton.PerformClick()
        Assert.Equal(Color.Green, form.multiIPDataGridView.Item("multiIPColumn", 0).Style.BackColor)
        Assert.Equal(Color.Green, form.multiIPDataGridView.Item("multiIPColumn", 1).Style.BackColor)
    End Sub

    <Fact>
    Public Sub RangePingColoursItsOwnRowsAfterAnAddedOne()
        Dim form As pingUtilitiesForm = OpenMainForm()
        form.mainTabControl.SelectedTab = form.TabPage3
        Application.DoEvents()
        form.multiIPTextBox.Text = "127.0.0.1"
        form.multiIPAddButton.PerformClick()
        form.multiIPPingRangeTextbox1.Text = "127.0.0.5"
        form.multiIPPingRangeTextbox2.Text = "127.0.0.7"
        Dim grid As DataGridView = form.multiIPDataGridView
        ' Counts rows added from a thread other than the grid's; the range ping must add its rows
        ' on the UI thread.
        Dim otherThreads As Integer = 0
        AddHandler grid.RowsAdded, Sub() If grid.InvokeRequired Then otherThreads += 1
        form.multiIPPingRangeButton.PerformClick()
        WaitFor(Function() grid.Rows.Count = 4 AndAlso grid.Item("multiIPColumn", 3).Style.BackColor = Color.Green)
        Assert.Equal(0, otherThreads)
        Assert.Equal("127.0.0.7", grid.Item("multiIPColumn", 3).Value)
        For row As Integer = 1 To 3
            Assert.Equal(Color.Green, grid.Item("multiIPColumn", row).Style.BackColor)
        Next
        ' The hand-added row is not pinged by the range, so its style keeps no colour.
        Assert.Equal(Color.Empty, grid.Item("multiIPColumn", 0).Style.BackColor)
    End Sub

    <Fact>
    Public Sub PingAllColoursEachStoredAddressAndWritesItsStatus()
        Dim form As pingUtilitiesForm = OpenMainForm("127.0.0.1", "127.0.0.2", "nosuchhost.invalid")
        form.mainTabControl.SelectedTab = form.TabPage4
        Application.DoEvents()
        form.storedIPPingButton.PerformClick()
        ' Waits until all three stored addresses have a status line: two loopback successes and
        ' one failed lookup.
        WaitFor(Function() CountOf(form.txtStoredPingStatus.Text, "Status = ") = 3)
        Assert.Equal(2, CountOf(form.txtStoredPingStatus.Text, "Status = Success"))
        Assert.Equal(Color.Green, form.storedIPDataGridView.Item("ipColumn", 0).Style.BackColor)
        Assert.Equal(Color.Green, form.storedIPDataGridView.Item("ipColumn", 1).Style.BackColor)
        ' A stored host name that does not resolve is shown as failed.
        Assert.Equal(1, CountOf(form.txtStoredPingStatus.Text, "Status = Failed"))
        Assert.Equal(Color.Tomato, form.storedIPDataGridView.Item("ipColumn", 2).Style.BackColor)
    End Sub

    <Fact>
    Public Sub RightClickNamesTheHostAndResendColoursIt()
        Dim form As pingUtilitiesForm = OpenMainForm("127.0.0.1", "127.0.0.2")
        form.mainTabControl.SelectedTab = form.TabPage4
        Application.DoEvents()
        ' The selected cell decides which row the menu reports on and resends.
        form.storedIPDataGridView.CurrentCell = form.storedIPDataGridView.Item("ipColumn", 1)
        form.ipContextMenuStrip.Show(form.storedIPDataGridView, New Point(5, 30))
        ' Expects the name that a reverse lookup of the address gives on the machine running the
        ' test.
        Assert.Equal("Host = " & Net.Dns.GetHostEntry("127.0.0.2").HostName, form.InfoToolStripMenuItem.Text)
        form.ResendToolStripMenuItem.PerformClick()
        Assert.Equal(Color.Green, form.storedIPDataGridView.Item("ipColumn", 1).Style.BackColor)
    End Sub

    <Fact>
    Public Sub RightClickOnAHostThatDoesNotResolveOrOnAnEmptyGridShowsNoDnsInfo()
        Dim form As pingUtilitiesForm = OpenMainForm("nosuchhost.invalid")
        ' With no cell selected, the menu acts on row 0, whose host cannot resolve, so resend
        ' colours it tomato.
        form.ipContextMenuStrip.Show(form.storedIPDataGridView, New Point(5, 30))
        Assert.Equal("Host = (no DNS info)", form.InfoToolStripMenuItem.Text)
        form.ResendToolStripMenuItem.PerformClick()
        Assert.Equal(Color.Tomato, form.storedIPDataGridView.Item("ipColumn", 0).Style.BackColor)
        ' A fresh form on an empty table: the menu must still open and resend must not throw.
        form = OpenMainForm()
        form.ipContextMenuStrip.Show(form.storedIPDataGridView, New Point(5, 30))
        Assert.Equal("Host = (no DNS info)", form.InfoToolStripMenuItem.Text)
        form.ResendToolStripMenuItem.PerformClick()
    End Sub

End Class
