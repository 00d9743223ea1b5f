<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class optionsForm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim singleIPNode As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Single IP")
        Dim multiIPNode As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Multiple IP")
        Dim storedIPNode As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Stored IP")
        Me.optionsTreeView = New System.Windows.Forms.TreeView()
        Me.optionsSaveButton = New System.Windows.Forms.Button()
        Me.storedIPOptionsPanel = New System.Windows.Forms.Panel()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.launchStoredIPEditButton = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.storedIPTimeoutTextbox = New System.Windows.Forms.TextBox()
        Me.storedIPOptionsInfoTextbox = New System.Windows.Forms.TextBox()
        Me.singleIPOptionsPanel = New System.Windows.Forms.Panel()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.singleIPRepeatLabel = New System.Windows.Forms.Label()
        Me.singleIPTimeoutLabel = New System.Windows.Forms.Label()
        Me.singleIPResendComboBox = New System.Windows.Forms.ComboBox()
        Me.singleIPTimeoutTextbox = New System.Windows.Forms.TextBox()
        Me.singleIPOptionsInfoTextbox = New System.Windows.Forms.TextBox()
        Me.TblIpDataBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PingdbDataSet = New Ping.pingdbDataSet()
        Me.optionsCancelButton = New System.Windows.Forms.Button()
        Me.multiIPOptionsPanel = New System.Windows.Forms.Panel()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.multiIPCustomIntervalTextbox = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.multiPingRangeRepeatClearCheckBox = New System.Windows.Forms.CheckBox()
        Me.multiIPRangeIntervalTextbox = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.multiIPTimeoutTextBox = New System.Windows.Forms.TextBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.TblIpDataTableAdapter = New Ping.pingdbDataSetTableAdapters.tblIpDataTableAdapter()
        Me.storedIPOptionsPanel.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.singleIPOptionsPanel.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.TblIpDataBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PingdbDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.multiIPOptionsPanel.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.SuspendLayout()
        '
        'optionsTreeView
        '
        Me.optionsTreeView.Location = New System.Drawing.Point(16, 15)
        Me.optionsTreeView.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.optionsTreeView.Name = "optionsTreeView"
        singleIPNode.Name = "singleIPNode"
        singleIPNode.Text = "Single IP"
        multiIPNode.Name = "multiIPNode"
        multiIPNode.Text = "Multiple IP"
        storedIPNode.Name = "storedIPNode"
        storedIPNode.Text = "Stored IP"
        Me.optionsTreeView.Nodes.AddRange(New System.Windows.Forms.TreeNode() {singleIPNode, multiIPNode, storedIPNode})
        Me.optionsTreeView.Size = New System.Drawing.Size(139, 367)
        Me.optionsTreeView.TabIndex = 0
        '
        'optionsSaveButton
        '
        Me.optionsSaveButton.Location = New System.Drawing.Point(365, 390)
        Me.optionsSaveButton.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.optionsSaveButton.Name = "optionsSaveButton"
        Me.optionsSaveButton.Size = New System.Drawing.Size(100, 28)
        Me.optionsSaveButton.TabIndex = 1
        Me.optionsSaveButton.Text = "&Save"
        Me.optionsSaveButton.UseVisualStyleBackColor = True
        '
        'storedIPOptionsPanel
        '
        Me.storedIPOptionsPanel.Controls.Add(Me.GroupBox3)
        Me.storedIPOptionsPanel.Controls.Add(Me.GroupBox1)
        Me.storedIPOptionsPanel.Controls.Add(Me.storedIPOptionsInfoTextbox)
        Me.storedIPOptionsPanel.Location = New System.Drawing.Point(164, 15)
        Me.storedIPOptionsPanel.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.storedIPOptionsPanel.Name = "storedIPOptionsPanel"
        Me.storedIPOptionsPanel.Size = New System.Drawing.Size(409, 368)
        Me.storedIPOptionsPanel.TabIndex = 13
        Me.storedIPOptionsPanel.Visible = False
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.launchStoredIPEditButton)
        Me.GroupBox3.Location = New System.Drawing.Point(20, 135)
        Me.GroupBox3.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox3.Size = New System.Drawing.Size(296, 87)
        Me.GroupBox3.TabIndex = 15
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Database Settings"
        '
        'launchStoredIPEditButton
        '
        Me.launchStoredIPEditButton.Location = New System.Drawing.Point(37, 52)
        Me.launchStoredIPEditButton.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.launchStoredIPEditButton.Name = "launchStoredIPEditButton"
        Me.launchStoredIPEditButton.Size = New System.Drawing.Size(220, 28)
        Me.launchStoredIPEditButton.TabIndex = 13
        Me.launchStoredIPEditButton.Text = "Launch Stored IP Editor"
        Me.launchStoredIPEditButton.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.storedIPTimeoutTextbox)
        Me.GroupBox1.Location = New System.Drawing.Point(20, 53)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox1.Size = New System.Drawing.Size(296, 68)
        Me.GroupBox1.TabIndex = 14
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Ping Settings"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(8, 27)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(143, 16)
        Me.Label1.TabIndex = 11
        Me.Label1.Text = "Timeout (milliseconds)"
        '
        'storedIPTimeoutTextbox
        '
        Me.storedIPTimeoutTextbox.Cursor = System.Windows.Forms.Cursors.UpArrow
        Me.storedIPTimeoutTextbox.Location = New System.Drawing.Point(161, 25)
        Me.storedIPTimeoutTextbox.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.storedIPTimeoutTextbox.Name = "storedIPTimeoutTextbox"
        Me.storedIPTimeoutTextbox.Size = New System.Drawing.Size(52, 22)
        Me.storedIPTimeoutTextbox.TabIndex = 12
        '
        'storedIPOptionsInfoTextbox
        '
        Me.storedIPOptionsInfoTextbox.BackColor = System.Drawing.SystemColors.Control
        Me.storedIPOptionsInfoTextbox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.storedIPOptionsInfoTextbox.Location = New System.Drawing.Point(20, 6)
        Me.storedIPOptionsInfoTextbox.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.storedIPOptionsInfoTextbox.Multiline = True
        Me.storedIPOptionsInfoTextbox.Name = "storedIPOptionsInfoTextbox"
        Me.storedIPOptionsInfoTextbox.Size = New System.Drawing.Size(360, 39)
        Me.storedIPOptionsInfoTextbox.TabIndex = 10
        Me.storedIPOptionsInfoTextbox.Text = "Use these settings to configure how the utility pings stored IP addresses."
        '
        'singleIPOptionsPanel
        '
        Me.singleIPOptionsPanel.Controls.Add(Me.GroupBox2)
        Me.singleIPOptionsPanel.Controls.Add(Me.singleIPOptionsInfoTextbox)
        Me.singleIPOptionsPanel.Location = New System.Drawing.Point(160, 12)
        Me.singleIPOptionsPanel.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.singleIPOptionsPanel.Name = "singleIPOptionsPanel"
        Me.singleIPOptionsPanel.Size = New System.Drawing.Size(409, 368)
        Me.singleIPOptionsPanel.TabIndex = 14
        Me.singleIPOptionsPanel.Visible = False
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.singleIPRepeatLabel)
        Me.GroupBox2.Controls.Add(Me.singleIPTimeoutLabel)
        Me.GroupBox2.Controls.Add(Me.singleIPResendComboBox)
        Me.GroupBox2.Controls.Add(Me.singleIPTimeoutTextbox)
        Me.GroupBox2.Location = New System.Drawing.Point(20, 53)
        Me.GroupBox2.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox2.Size = New System.Drawing.Size(296, 95)
        Me.GroupBox2.TabIndex = 15
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Ping Settings"
        '
        'singleIPRepeatLabel
        '
        Me.singleIPRepeatLabel.AutoSize = True
        Me.singleIPRepeatLabel.Location = New System.Drawing.Point(8, 31)
        Me.singleIPRepeatLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.singleIPRepeatLabel.Name = "singleIPRepeatLabel"
        Me.singleIPRepeatLabel.Size = New System.Drawing.Size(134, 16)
        Me.singleIPRepeatLabel.TabIndex = 6
        Me.singleIPRepeatLabel.Text = "Times to resend ping"
        '
        'singleIPTimeoutLabel
        '
        Me.singleIPTimeoutLabel.AutoSize = True
        Me.singleIPTimeoutLabel.Location = New System.Drawing.Point(8, 63)
        Me.singleIPTimeoutLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.singleIPTimeoutLabel.Name = "singleIPTimeoutLabel"
        Me.singleIPTimeoutLabel.Size = New System.Drawing.Size(143, 16)
        Me.singleIPTimeoutLabel.TabIndex = 8
        Me.singleIPTimeoutLabel.Text = "Timeout (milliseconds)"
        '
        'singleIPResendComboBox
        '
        Me.singleIPResendComboBox.FormattingEnabled = True
        Me.singleIPResendComboBox.Items.AddRange(New Object() {"1", "2", "3", "4", "5"})
        Me.singleIPResendComboBox.Location = New System.Drawing.Point(161, 28)
        Me.singleIPResendComboBox.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.singleIPResendComboBox.Name = "singleIPResendComboBox"
        Me.singleIPResendComboBox.Size = New System.Drawing.Size(52, 24)
        Me.singleIPResendComboBox.TabIndex = 7
        '
        'singleIPTimeoutTextbox
        '
        Me.singleIPTimeoutTextbox.Location = New System.Drawing.Point(161, 60)
        Me.singleIPTimeoutTextbox.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.singleIPTimeoutTextbox.Name = "singleIPTimeoutTextbox"
        Me.singleIPTimeoutTextbox.Size = New System.Drawing.Size(52, 22)
        Me.singleIPTimeoutTextbox.TabIndex = 9
        '
        'singleIPOptionsInfoTextbox
        '
        Me.singleIPOptionsInfoTextbox.BackColor = System.Drawing.SystemColors.Control
        Me.singleIPOptionsInfoTextbox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.singleIPOptionsInfoTextbox.Location = New System.Drawing.Point(20, 6)
        Me.singleIPOptionsInfoTextbox.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.singleIPOptionsInfoTextbox.Multiline = True
        Me.singleIPOptionsInfoTextbox.Name = "singleIPOptionsInfoTextbox"
        Me.singleIPOptionsInfoTextbox.Size = New System.Drawing.Size(360, 39)
        Me.singleIPOptionsInfoTextbox.TabIndex = 10
        Me.singleIPOptionsInfoTextbox.Text = "Use these settings to configure how the utility pings a single IP address."
        '
        'TblIpDataBindingSource
        '
        Me.TblIpDataBindingSource.DataMember = "tblIpData"
        Me.TblIpDataBindingSource.DataSource = Me.PingdbDataSet
        '
        'PingdbDataSet
        '
        Me.PingdbDataSet.DataSetName = "pingdbDataSet"
        Me.PingdbDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'optionsCancelButton
        '
        Me.optionsCancelButton.Location = New System.Drawing.Point(473, 390)
        Me.optionsCancelButton.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.optionsCancelButton.Name = "optionsCancelButton"
        Me.optionsCancelButton.Size = New System.Drawing.Size(100, 28)
        Me.optionsCancelButton.TabIndex = 15
        Me.optionsCancelButton.Text = "Cancel"
        Me.optionsCancelButton.UseVisualStyleBackColor = True
        '
        'multiIPOptionsPanel
        '
        Me.multiIPOptionsPanel.Controls.Add(Me.GroupBox6)
        Me.multiIPOptionsPanel.Controls.Add(Me.GroupBox4)
        Me.multiIPOptionsPanel.Controls.Add(Me.GroupBox5)
        Me.multiIPOptionsPanel.Controls.Add(Me.TextBox2)
        Me.multiIPOptionsPanel.Location = New System.Drawing.Point(164, 16)
        Me.multiIPOptionsPanel.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.multiIPOptionsPanel.Name = "multiIPOptionsPanel"
        Me.multiIPOptionsPanel.Size = New System.Drawing.Size(409, 368)
        Me.multiIPOptionsPanel.TabIndex = 16
        Me.multiIPOptionsPanel.Visible = False
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.multiIPCustomIntervalTextbox)
        Me.GroupBox6.Controls.Add(Me.Label4)
        Me.GroupBox6.Location = New System.Drawing.Point(20, 153)
        Me.GroupBox6.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox6.Size = New System.Drawing.Size(296, 94)
        Me.GroupBox6.TabIndex = 16
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Ping Custom Settings"
        '
        'multiIPCustomIntervalTextbox
        '
        Me.multiIPCustomIntervalTextbox.Cursor = System.Windows.Forms.Cursors.UpArrow
        Me.multiIPCustomIntervalTextbox.Location = New System.Drawing.Point(181, 22)
        Me.multiIPCustomIntervalTextbox.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.multiIPCustomIntervalTextbox.Name = "multiIPCustomIntervalTextbox"
        Me.multiIPCustomIntervalTextbox.Size = New System.Drawing.Size(52, 22)
        Me.multiIPCustomIntervalTextbox.TabIndex = 14
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(8, 26)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(145, 16)
        Me.Label4.TabIndex = 13
        Me.Label4.Text = "Repeat after (seconds)"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.multiPingRangeRepeatClearCheckBox)
        Me.GroupBox4.Controls.Add(Me.multiIPRangeIntervalTextbox)
        Me.GroupBox4.Controls.Add(Me.Label3)
        Me.GroupBox4.Location = New System.Drawing.Point(20, 254)
        Me.GroupBox4.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox4.Size = New System.Drawing.Size(296, 90)
        Me.GroupBox4.TabIndex = 15
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Ping Range Settings"
        '
        'multiPingRangeRepeatClearCheckBox
        '
        Me.multiPingRangeRepeatClearCheckBox.AutoSize = True
        Me.multiPingRangeRepeatClearCheckBox.Location = New System.Drawing.Point(5, 46)
        Me.multiPingRangeRepeatClearCheckBox.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.multiPingRangeRepeatClearCheckBox.Name = "multiPingRangeRepeatClearCheckBox"
        Me.multiPingRangeRepeatClearCheckBox.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.multiPingRangeRepeatClearCheckBox.Size = New System.Drawing.Size(132, 20)
        Me.multiPingRangeRepeatClearCheckBox.TabIndex = 15
        Me.multiPingRangeRepeatClearCheckBox.Text = "Clear on Repeat?"
        Me.multiPingRangeRepeatClearCheckBox.UseVisualStyleBackColor = True
        '
        'multiIPRangeIntervalTextbox
        '
        Me.multiIPRangeIntervalTextbox.Cursor = System.Windows.Forms.Cursors.UpArrow
        Me.multiIPRangeIntervalTextbox.Location = New System.Drawing.Point(181, 22)
        Me.multiIPRangeIntervalTextbox.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.multiIPRangeIntervalTextbox.Name = "multiIPRangeIntervalTextbox"
        Me.multiIPRangeIntervalTextbox.Size = New System.Drawing.Size(52, 22)
        Me.multiIPRangeIntervalTextbox.TabIndex = 14
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(8, 26)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(145, 16)
        Me.Label3.TabIndex = 13
        Me.Label3.Text = "Repeat after (seconds)"
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.Label2)
        Me.GroupBox5.Controls.Add(Me.multiIPTimeoutTextBox)
        Me.GroupBox5.Location = New System.Drawing.Point(20, 52)
        Me.GroupBox5.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox5.Size = New System.Drawing.Size(296, 94)
        Me.GroupBox5.TabIndex = 14
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "General Settings"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(8, 27)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(143, 16)
        Me.Label2.TabIndex = 11
        Me.Label2.Text = "Timeout (milliseconds)"
        '
        'multiIPTimeoutTextBox
        '
        Me.multiIPTimeoutTextBox.Cursor = System.Windows.Forms.Cursors.UpArrow
        Me.multiIPTimeoutTextBox.Location = New System.Drawing.Point(181, 23)
        Me.multiIPTimeoutTextBox.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.multiIPTimeoutTextBox.Name = "multiIPTimeoutTextBox"
        Me.multiIPTimeoutTextBox.Size = New System.Drawing.Size(52, 22)
        Me.multiIPTimeoutTextBox.TabIndex = 12
        '
        'TextBox2
        '
        Me.TextBox2.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox2.Location = New System.Drawing.Point(19, 6)
        Me.TextBox2.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox2.Multiline = True
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(383, 39)
        Me.TextBox2.TabIndex = 10
        Me.TextBox2.Text = "Use these settings to configure how the utility pings multiple IP addresses."
        '
        'TblIpDataTableAdapter
        '
        Me.TblIpDataTableAdapter.ClearBeforeFill = True
        '
        'optionsForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(581, 422)
        Me.Controls.Add(Me.optionsCancelButton)
        Me.Controls.Add(Me.optionsTreeView)
        Me.Controls.Add(Me.optionsSaveButton)
        Me.Controls.Add(Me.storedIPOptionsPanel)
        Me.Controls.Add(Me.singleIPOptionsPanel)
        Me.Controls.Add(Me.multiIPOptionsPanel)
        Me.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Name = "optionsForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Ping Utilities Options"
        Me.storedIPOptionsPanel.ResumeLayout(False)
        Me.storedIPOptionsPanel.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.singleIPOptionsPanel.ResumeLayout(False)
        Me.singleIPOptionsPanel.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.TblIpDataBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PingdbDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.multiIPOptionsPanel.ResumeLayout(False)
        Me.multiIPOptionsPanel.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents optionsSaveButton As System.Windows.Forms.Button
    Friend WithEvents optionsTreeView As System.Windows.Forms.TreeView
    Friend WithEvents storedIPOptionsPanel As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents storedIPOptionsInfoTextbox As System.Windows.Forms.TextBox
    Friend WithEvents singleIPOptionsPanel As System.Windows.Forms.Panel
    Friend WithEvents singleIPOptionsInfoTextbox As System.Windows.Forms.TextBox
    Friend WithEvents singleIPRepeatLabel As System.Windows.Forms.Label
    Friend WithEvents singleIPTimeoutTextbox As System.Windows.Forms.TextBox
    Friend WithEvents singleIPResendComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents singleIPTimeoutLabel As System.Windows.Forms.Label
    Friend WithEvents storedIPTimeoutTextbox As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents launchStoredIPEditButton As System.Windows.Forms.Button
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents optionsCancelButton As System.Windows.Forms.Button
    Friend WithEvents multiIPOptionsPanel As System.Windows.Forms.Panel
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents multiIPTimeoutTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents multiIPRangeIntervalTextbox As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents multiIPCustomIntervalTextbox As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents multiPingRangeRepeatClearCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents PingdbDataSet As Ping.pingdbDataSet
    Friend WithEvents TblIpDataBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TblIpDataTableAdapter As Ping.pingdbDataSetTableAdapters.tblIpDataTableAdapter
End Class
