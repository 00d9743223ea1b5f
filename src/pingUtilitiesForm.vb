Public Class pingUtilitiesForm
    '   This application provides tools with which the user may interact with websites to 
    '   test the response times of servers in order to maintain a high-performance network.

    Private multiPingRangeTStart As New System.Threading.ThreadStart(AddressOf multi_ping_range)
    Private multiPingrangethread As New System.Threading.Thread(multiPingRangeTStart)

    Private Sub pingForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' ClearBeforeFill is True, so this reloads the stored addresses in place of any existing
        ' rows. Both stored-address grids bind to this table through TblIpDataBindingSource1.
        Me.TblIpDataTableAdapter1.Fill(Me.PingdbDataSet.tblIpData)
        singleIPTextBox.Select()
    End Sub

    ''' <summary>
    ''' End stops the program at once, so forms get no closing events and running ping threads are
    ''' ended with it.
    ''' </summary>
    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        End
    End Sub

    Private Sub OptionsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OptionsToolStripMenuItem.Click
        optionsForm.Show()
    End Sub

    Private Sub editStoredIPsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        pingDBEdit.Show()
    End Sub

    'Single IP Address Tab

    Private Sub singleIPPingButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles singleIPPingButton.Click
        ' Only an empty box is rejected. Text made of spaces is passed on to Send.
        If singleIPTextBox.Text = "" Then 'If no IP/Host is enetered, return with an error
            MessageBox.Show("You must enter an IP address or host name.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If
        ' Earlier results are cleared here, so the box shows only this run's tries.
        txtSinglePingStatus.Text = String.Empty 'This clears the status textbox of all previous data
        Dim singlePingIP As New System.Net.NetworkInformation.Ping 'This creates a new instance of the Ping class
        Dim singlePingReply As System.Net.NetworkInformation.PingReply
        ' The first try is always sent and the setting adds resends, e.g. a setting of 2 sends
        ' three pings.
        For repeat_single_ping_loop As Integer = 1 To (My.Settings.singleIPResendNumber + 1) 'This starts a loop to ping the IP/Host entered for the number of times specified by the user
            ' Send blocks the UI thread for up to singleIPTimeout ms on each try.
            Try
                singlePingReply = singlePingIP.Send(singleIPTextBox.Text, My.Settings.singleIPTimeout) 'This sends the ping request to the specified IP/host
            Catch ex As Exception
                ' A host name that does not resolve, or text made of spaces, is reported as a failure.
                txtSinglePingStatus.Text = txtSinglePingStatus.Text & "Status = " & ex.GetBaseException.Message & vbNewLine
                With singleIPTextBox
                    .BackColor = Color.Tomato
                    .ForeColor = Color.White
                End With
                Exit Sub
            End Try
            txtSinglePingStatus.Text = txtSinglePingStatus.Text & "Try # " & repeat_single_ping_loop.ToString & " for " & singleIPTextBox.Text & vbNewLine 'This returns the results of the ping request in the Status textbox
            txtSinglePingStatus.Text = txtSinglePingStatus.Text & "Status = " & singlePingReply.Status.ToString & vbNewLine
            If singlePingReply.Status = Net.NetworkInformation.IPStatus.Success Then
                With singleIPTextBox 'This enters the below code if it detects a successful ping
                    .BackColor = Color.Green
                    .ForeColor = Color.White
                End With
                Dim info As System.Net.IPHostEntry
                ' When the lookup fails or returns the same text the user typed, no other host
                ' name was found, and this is reported as "(no DNS info)".
                Try
                    info = Net.Dns.GetHostEntry(singleIPTextBox.Text)
                Catch ex As Net.Sockets.SocketException
                    info = New Net.IPHostEntry With {.HostName = singleIPTextBox.Text}
                End Try
                If info.HostName.ToString = singleIPTextBox.Text Then 'This is to ensure that if a user attempts to ping a site without valid DNS information, that it is mentioned in the status report
                    txtSinglePingStatus.Text = txtSinglePingStatus.Text & "Host Name = " & info.HostName & " (no DNS info)" & vbNewLine
                Else
                    txtSinglePingStatus.Text = txtSinglePingStatus.Text & "Host Name = " & info.HostName.ToString & vbNewLine
                End If
                With txtSinglePingStatus
                    .Text = .Text & "Roundtrip Time = " & singlePingReply.RoundtripTime.ToString & "ms"
                    .Text = .Text & vbNewLine
                    ' The TTL is read only in the success branch, as it is only shown for a reply
                    ' that succeeded. An IPv6 reply carries no options, so it has no TTL to show.
                    .Text = .Text & "Time To Live - " & If(singlePingReply.Options Is Nothing, "N/A", CStr(singlePingReply.Options.Ttl))
                    .Text = .Text & vbNewLine
                End With
            Else
                With singleIPTextBox 'This enters the below code if it detects a unsuccessful ping
                    .BackColor = Color.Tomato
                    .ForeColor = Color.White
                End With
                With txtSinglePingStatus
                    .Text = .Text & "Roundtrip Time = N/A"
                    .Text = .Text & vbNewLine
                    .Text = .Text & "Time To Live - N/A"
                    .Text = .Text & vbNewLine
                End With
            End If
            ' The text is selected so that the next address typed replaces it.
            With singleIPTextBox
                .Select()
                .SelectAll()
            End With
            txtSinglePingStatus.Text = txtSinglePingStatus.Text & vbNewLine 'This makes a line just below the results of each ping request
        Next
    End Sub

    Private Sub singleIPClearButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles singleIPClearButton.Click
        With singleIPTextBox
            .Text = ""
            .BackColor = Color.White
            .ForeColor = Color.Black
        End With
        txtSinglePingStatus.Text = String.Empty
    End Sub

    Private Sub singleIpExitButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles singleIpExitButton.Click
        End
    End Sub

    ''' <summary>
    ''' Any edit resets the green or red result colour, so a colour always belongs to the text that
    ''' was pinged.
    ''' </summary>
    Private Sub singleIPTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles singleIPTextBox.TextChanged
        With singleIPTextBox
            .BackColor = Color.White
            .ForeColor = Color.Black
        End With
    End Sub

    Private Sub singleIPClearButton_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles singleIPClearButton.MouseHover
        singleIPInfoTextBox.Text = "Click clear the previous results."
    End Sub

    Private Sub singleIpExitButton_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles singleIpExitButton.MouseHover
        singleIPInfoTextBox.Text = "Click to exit program."
    End Sub

    Private Sub singlePingStatusListBox_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs)
        singleIPInfoTextBox.Text = "Displays details of request sent."
    End Sub

    Private Sub singlePingButton_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles singleIPPingButton.MouseHover
        singleIPInfoTextBox.Text = "Click to send a ping to the address or host entered in the text box and return the results to you."
    End Sub

    'Multiple IP Address Tab

    Private Sub multiIPPingRangeTextbox1_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles multiIPPingRangeTextbox1.Leave
        ' An empty box is left as it is, so the user can leave the field without an error. Valid
        ' text is rewritten in the IPAddress form that multi_ping_range splits at its periods.
        If multiIPPingRangeTextbox1.Text <> "" Then
            Try
                Dim validation_test_ip_one As System.Net.IPAddress = System.Net.IPAddress.Parse(multiIPPingRangeTextbox1.Text)
                multiIPPingRangeTextbox1.Text = validation_test_ip_one.ToString
            Catch ex As Exception
                MessageBox.Show("There was an issue with the addres for IP 1 that you entered.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                With multiIPPingRangeTextbox1
                    .SelectAll()
                End With
            End Try
        End If
    End Sub

    Private Sub multiIPPingRangeTextbox2_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles multiIPPingRangeTextbox2.Leave
        If multiIPPingRangeTextbox2.Text <> "" Then
            Try
                Dim validation_test_ip_two As System.Net.IPAddress = System.Net.IPAddress.Parse(multiIPPingRangeTextbox2.Text)
                multiIPPingRangeTextbox2.Text = validation_test_ip_two.ToString

            Catch ex As Exception
                MessageBox.Show("There was an issue with the addres for IP 2 that you entered.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                With multiIPPingRangeTextbox2
                    .SelectAll()
                End With
            End Try
        End If
    End Sub

    Private Sub multiIPPingRangeTextbox1_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles multiIPPingRangeTextbox1.MouseHover
        multiIPInfoTextBox.Text = "Put the first IP of a range here to ping a range of addresses."
    End Sub

    Private Sub multiIPPingRangeTextbox2_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles multiIPPingRangeTextbox2.MouseHover
        multiIPInfoTextBox.Text = "Put the second IP of a range here to ping a range of addresses."
    End Sub

    Private Sub multiPingExitButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles multiPingExitButton.Click
        End
    End Sub

    Private Sub multiIPTextBox_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles multiIPTextBox.Leave
        If multiIPTextBox.Text <> "" Then
            Try
                ' This only checks the address. Adding it to the list is done by
                ' multiIPAddButton_Click.
                Dim validation_test_ip As System.Net.IPAddress = System.Net.IPAddress.Parse(multiIPTextBox.Text)
            Catch ex As Exception
                multiIPInfoTextBox.Text = "There was an error with the IP you tryed to add.  Please try again."
                multiIPTextBox.Select()
                multiIPTextBox.SelectAll()
                Exit Sub
            End Try
        End If
    End Sub

    Private Sub multiIPTextBox_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles multiIPTextBox.MouseHover
        multiIPInfoTextBox.Text = "Type an IP address and click 'Add' to add to the list of addresses."
    End Sub

    Private Sub multiIPAddButton_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles multiIPAddButton.MouseHover
        multiIPInfoTextBox.Text = "Adds the IP address typed in the text box to the list of IPs to ping."
    End Sub

    Private Sub multiIPClearButton_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles multiIPClearButton.MouseHover
        multiIPInfoTextBox.Text = "Clears the list of IP addresses to ping."
    End Sub

    Private Sub multiIPPingRangeButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles multiIPPingRangeButton.Click
        ' A new thread is made on every click, and it hands the run to the form's thread. Clicking
        ' again while a run is in progress queues a second run on the same grid.
        Dim multiPingRange As New System.Threading.ThreadStart(AddressOf multi_ping_range)
        Dim multiPingRangeThread As New System.Threading.Thread(multiPingRange)
        multiPingRangeThread.Start()
        ' The repeat check box is hidden in the designer, so the timer starts only if it is made
        ' visible and checked.
        If multiIPRangeRepeatCheckBox.Checked = True Then
            ' The timer is local and is never stopped or disposed here. Each Elapsed event calls
            ' multi_ping_range on a thread-pool thread every multiIPRangeInterval ms, which hands
            ' the run to the form's thread, so runs queue when a run lasts longer than the interval.
            Dim multiPingRangeTimer As New System.Timers.Timer
            AddHandler multiPingRangeTimer.Elapsed, AddressOf OnIPRangeTimedEvent
            multiPingRangeTimer.Interval = My.Settings.multiIPRangeInterval
            multiPingRangeTimer.Enabled = True
        End If
    End Sub

    Private Sub multi_ping_range()
        ' This is started on a worker thread or by the timer, and the run is handed to the form's
        ' thread, which alone may change the grid.
        If InvokeRequired Then
            Invoke(New MethodInvoker(AddressOf multi_ping_range))
            Exit Sub
        End If
        Dim range_row_index As Integer 'This keeps track of the datagrid row of each IP pinged
        System.Windows.Forms.Control.CheckForIllegalCrossThreadCalls = False
        Try
            If My.Settings.multiPingRangeRepeatClear = True Then 'This is to clear the list with the new ping repeat if activated
                multiIPDataGridView.Rows.Clear()
            End If
            ' An empty, unparsable or non-IPv4 address throws here or in the Substring calls
            ' below, and the Catch at the end ends the run with a message.
            Dim IP_One As System.Net.IPAddress = System.Net.IPAddress.Parse(multiIPPingRangeTextbox1.Text) 'This parses, validated by default, the user entered starting IP
            Dim ip_one_string_one As String = IP_One.ToString 'This converts the parsed IP address to a string
            Dim ip_one_string_one_count As Integer = ip_one_string_one.Length 'This creates an integer based on the length of the starting IP
            ' The following are dynamic calculations to find the return numbers to be used in ranged ping function
            Dim ip_one_first_period As Integer
            ip_one_first_period = ip_one_string_one.IndexOf(".")
            ip_one_first_period = ip_one_first_period + 1
            Dim ip_one_string_two As String
            ip_one_string_two = ip_one_string_one.Substring(ip_one_first_period, ip_one_string_one_count - ip_one_first_period)
            Dim ip_one_second_period As Integer
            ip_one_second_period = ip_one_string_two.IndexOf(".")
            ip_one_second_period = ip_one_second_period + 1
            Dim ip_one_string_three As String
            ip_one_string_three = ip_one_string_one.Substring(ip_one_first_period + ip_one_second_period, ip_one_string_one_count - ip_one_first_period - ip_one_second_period)
            Dim ip_one_third_period As Integer
            ip_one_third_period = ip_one_string_three.IndexOf(".")
            ip_one_third_period = ip_one_third_period + 1
            Dim ip_one_string_four As String
            ip_one_string_four = ip_one_string_one.Substring(ip_one_first_period + ip_one_second_period + ip_one_third_period, ip_one_string_one_count - ip_one_first_period - ip_one_second_period - ip_one_third_period)
            Dim start_ping As Integer 'This is the length of the last octet of the starting IP
            start_ping = ip_one_string_four.Length

            Dim IP_Two As System.Net.IPAddress = System.Net.IPAddress.Parse(multiIPPingRangeTextbox2.Text) 'This parses, validated by default, the user entered ending IP
            Dim ip_two_string_one As String = IP_Two.ToString 'This converts the parsed IP address to a string
            Dim ip_two_string_one_count As Integer = ip_two_string_one.Length 'This creates an integer based on the length of the ending IP
            ' The following are dynamic calculations to find the return numbers to be used in ranged ping function
            Dim ip_two_first_period As Integer
            ip_two_first_period = ip_two_string_one.IndexOf(".")
            ip_two_first_period = ip_two_first_period + 1
            Dim ip_two_string_two As String
            ip_two_string_two = ip_two_string_one.Substring(ip_two_first_period, ip_two_string_one_count - ip_two_first_period)
            Dim ip_two_second_period As Integer
            ip_two_second_period = ip_two_string_two.IndexOf(".")
            ip_two_second_period = ip_two_second_period + 1
            Dim ip_two_string_three As String
            ip_two_string_three = ip_two_string_one.Substring(ip_two_first_period + ip_two_second_period, ip_two_string_one_count - ip_two_first_period - ip_two_second_period)
            Dim ip_two_third_period As Integer
            ip_two_third_period = ip_two_string_three.IndexOf(".")
            ip_two_third_period = ip_two_third_period + 1
            Dim ip_two_string_four As String
            ip_two_string_four = ip_two_string_one.Substring(ip_two_first_period + ip_two_second_period + ip_two_third_period, ip_two_string_one_count - ip_two_first_period - ip_two_second_period - ip_two_third_period)
            Dim end_ping As Integer 'This is the length of the last octet of the ending IP
            ' Only the last octet of the ending address is used, as the loop bound. Every address
            ' sent takes the first three octets of the starting address.
            end_ping = ip_two_string_four.Length

            'These next strings trim out the last octat and leave only were the octives are identical between the two IP addresses
            Dim ip_one_trimmed As String = ip_one_string_one.Substring(0, ip_one_string_one_count - start_ping)
            Dim ip_two_trimmed As String = ip_two_string_one.Substring(0, ip_two_string_one_count - end_ping)

            'The following code is going to transfer the initial work above to ping the IP range
            Dim ping_IP As New System.Net.NetworkInformation.Ping
            Dim ping_result As Net.NetworkInformation.PingReply
            ' The bounds come from the two last octets, e.g. 10 To 20 pings eleven addresses. If
            ' the end is below the start, the loop does not run.
            For ip_range_loop As Integer = CInt(ip_one_string_four) To CInt(ip_two_string_four)
                ping_result = ping_IP.Send(ip_one_trimmed & ip_one_string_four.ToString, My.Settings.multiIPTimeout)
                ' The following is to display the IP's pinged in the datagrid
                range_row_index = multiIPDataGridView.Rows.Add(ip_one_trimmed & ip_one_string_four.ToString)
                Select Case ping_result.Status
                    Case Net.NetworkInformation.IPStatus.Success
                        With multiIPDataGridView.Item("multiIPColumn", range_row_index).Style
                            .BackColor = Color.Green
                            .ForeColor = Color.White
                        End With
                    Case Net.NetworkInformation.IPStatus.TimedOut
                        With multiIPDataGridView.Item("multiIPColumn", range_row_index).Style
                            .BackColor = Color.Tomato
                            .ForeColor = Color.White
                        End With
                    Case Else
                        With multiIPDataGridView.Item("multiIPColumn", range_row_index).Style
                            .BackColor = Color.Tomato
                            .ForeColor = Color.White
                        End With
                End Select
                ' The loop counter only counts passes. The address comes from this string, which
                ' Visual Basic converts to a number, adds 1 to and stores back as text, e.g. "10"
                ' becomes "11".
                ip_one_string_four += 1
            Next
            ' Mono does not repaint a cell when its style changes.
            multiIPDataGridView.Invalidate()
        Catch ex As Exception
            'This catches an error for possible out of range numbers in the IP address
            MessageBox.Show("There was an issue with the range of addresses that you entered.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub multiIPAddButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles multiIPAddButton.Click
        'This takes the entered IP and adds it to the datagrid, it acts a pre-confirmation if the IP has been entered correctly
        Try
            ' The grid stores the parsed form of the address, not the text as typed.
            Dim validation_test_ip As System.Net.IPAddress = System.Net.IPAddress.Parse(multiIPTextBox.Text)
            multiIPDataGridView.Rows.Add(validation_test_ip.ToString)
        Catch ex As Exception
            multiIPInfoTextBox.Text = "There was an issue with the IP you entered, please try again."
        End Try
    End Sub

    Private Sub multiIPClearButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles multiIPClearButton.Click
        multiIPDataGridView.Rows.Clear()
    End Sub

    Private Sub multiIPTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles multiIPTextBox.TextChanged
        multiIPInfoTextBox.Clear()
    End Sub

    Private Sub multiIPPingListButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles multiIPPingListButton.Click
        Dim ip_responder As New System.Net.NetworkInformation.Ping
        ' This runs on the UI thread. An empty grid gives Count - 1 = -1, so the loop does not
        ' run.
        For ip_counter As Integer = 0 To multiIPDataGridView.Rows.Count - 1
            Dim ping_reply As System.Net.NetworkInformation.PingReply = ip_responder.Send(multiIPDataGridView.Item("multiIPColumn", ip_counter).Value.ToString, My.Settings.multiIPTimeout)
            If ping_reply.Status = Net.NetworkInformation.IPStatus.Success Then 'When a positive reply is recieved
                With multiIPDataGridView.Item("multiIPColumn", ip_counter)
                    .Style.BackColor = Color.Green
                    .Style.ForeColor = Color.White
                End With
            Else 'A negative replyy is yeilded...
                With multiIPDataGridView.Item("multiIPColumn", ip_counter)
                    .Style.BackColor = Color.Tomato
                    .Style.ForeColor = Color.White
                End With
            End If
        Next
        ' Mono does not repaint a cell when its style changes.
        multiIPDataGridView.Invalidate()
    End Sub

    Private Sub OnIPRangeTimedEvent(ByVal source As Object, ByVal e As System.Timers.ElapsedEventArgs)
        multi_ping_range()
    End Sub

    'Help MenuStrip

    Private Sub AboutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem.Click
        aboutBox.Show()
    End Sub

    'Right-click menu

    Private Sub ResendToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ResendToolStripMenuItem.Click
        If storedIPDataGridView.CurrentCell Is Nothing Then 'No stored address is selected
            Exit Sub
        End If
        Dim resend_ping As New System.Net.NetworkInformation.Ping
        ' CurrentCell.Value is an Object, which is converted to the host string at run time. A host
        ' that does not resolve leaves ping_reply empty and is shown as a failure.
        Dim ping_reply As System.Net.NetworkInformation.PingReply = Nothing
        Try
            ping_reply = resend_ping.Send(storedIPDataGridView.CurrentCell.Value, My.Settings.storedIPTimeout)
            Dim get_host_info As System.Net.IPHostEntry = System.Net.Dns.GetHostEntry(storedIPDataGridView.CurrentCell.Value)
        Catch ex As Exception
        End Try
        If ping_reply IsNot Nothing AndAlso ping_reply.Status = Net.NetworkInformation.IPStatus.Success Then 'This enters the below code if it detects a successful ping
            storedIPDataGridView.Enabled = False
            With storedIPDataGridView.CurrentCell
                .Style.BackColor = Color.Green
                .Style.ForeColor = Color.White
            End With
            storedIPDataGridView.Enabled = True
        Else
            With storedIPDataGridView.CurrentCell
                .Style.BackColor = Color.Tomato
                .Style.ForeColor = Color.White
            End With
        End If
    End Sub

    Private Sub ipContextMenuStrip_Opened(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ipContextMenuStrip.Opened
        'This enters information about the IP/Host in the right-click context menu
        Try
            Dim get_selected_ip_host_info As System.Net.IPHostEntry = System.Net.Dns.GetHostEntry(storedIPDataGridView.CurrentCell.Value)
            InfoToolStripMenuItem.Text = "Host = " & get_selected_ip_host_info.HostName.ToString
        Catch ex As Exception 'No address is selected, or it has no DNS information
            InfoToolStripMenuItem.Text = "Host = (no DNS info)"
        End Try
    End Sub

    'Stored Addresses Page

    Dim storedPingThread As System.Threading.Thread

    ''' <summary>
    ''' A new thread is started on every click and replaces the one stored in storedPingThread. Two
    ''' clicks give two runs writing to the same grid and text box.
    ''' </summary>
    Private Sub storedIPPingButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles storedIPPingButton.Click
        Dim storedPingTStart As New System.Threading.ThreadStart(AddressOf stored_ping_all) 'This creates a new thread to have less impact on the main form
        storedPingThread = New System.Threading.Thread(storedPingTStart)
        storedPingThread.Priority = System.Threading.ThreadPriority.Normal
        storedPingThread.Start()
    End Sub

    Private Sub storedIPExitButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles storedIPExitButton.Click
        End
    End Sub

    Sub stored_ping_all()
        ' Mono does not pass a control's changes from another thread to the form's thread, as
        ' Windows does, so a change made here while the form paints can end the program. The run
        ' is handed to the form's thread.
        If InvokeRequired Then
            Invoke(New MethodInvoker(AddressOf stored_ping_all))
            Exit Sub
        End If
        successLabel.Text = ""
        failLabel.Text = ""
        Dim storedIPPingSender As New System.Net.NetworkInformation.Ping 'This creates a ping class
        System.Windows.Forms.Control.CheckForIllegalCrossThreadCalls = False
        ' The grid is bound to the tblIpData rows that were filled at load time.
        ' AllowUserToAddRows is False, so every row holds a stored address.
        For loopCounter As Integer = 0 To storedIPDataGridView.Rows.Count - 1 'Sets the for to count the number of rows in the datagrid minus 1
            Dim storedIpPingReply As System.Net.NetworkInformation.PingReply = Nothing
            Try
                storedIpPingReply = storedIPPingSender.Send(storedIPDataGridView.Item("ipColumn", loopCounter).Value.ToString, My.Settings.storedIPTimeout) 'Sends a ping request to the IP in the specified cell
            Catch ex As Exception
                ' A host name that does not resolve leaves the reply empty and is shown as failed.
            End Try
            ' The status box is not cleared at the start, so each Ping All click adds to the
            ' results already shown.
            txtStoredPingStatus.Text = txtStoredPingStatus.Text & storedIPDataGridView.Item("ipColumn", loopCounter).Value.ToString 'This displays the IP/Host tried
            txtStoredPingStatus.Text = txtStoredPingStatus.Text & vbNewLine 'This makes a line just below the results of each ping request
            If storedIpPingReply IsNot Nothing AndAlso storedIpPingReply.Status = Net.NetworkInformation.IPStatus.Success Then
                With storedIPDataGridView.Item("ipColumn", loopCounter)
                    .Style.BackColor = Color.Green
                    .Style.ForeColor = Color.White
                End With
                With txtStoredPingStatus
                    .Text = .Text & "Status = Success"
                    .Text = .Text & vbNewLine
                    .Text = .Text & "Roundtrip time = " & storedIpPingReply.RoundtripTime.ToString() & " ms"
                    .Text = .Text & vbNewLine
                End With
            Else
                With storedIPDataGridView.Item("ipColumn", loopCounter)
                    .Style.BackColor = Color.Tomato
                    .Style.ForeColor = Color.White
                End With
                With txtStoredPingStatus
                    .Text = .Text & "Status = Failed"
                    .Text = .Text & vbNewLine
                    .Text = .Text & "Roundtrip time = N/A"
                    .Text = .Text & vbNewLine
                End With
            End If
            txtStoredPingStatus.Text = txtStoredPingStatus.Text & vbNewLine 'This is to give breaks on the status list for easier reading
        Next
        ' Mono does not repaint a cell when its style changes, so the grid is repainted here.
        storedIPDataGridView.Invalidate()
    End Sub

End Class
