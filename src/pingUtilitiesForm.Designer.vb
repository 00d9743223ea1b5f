<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class pingUtilitiesForm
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
        Me.components = New System.ComponentModel.Container
        Dim DataGridViewCellStyle21 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle24 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle25 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle22 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle23 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle26 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle28 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.generalToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.TblIpDataDataGridView = New System.Windows.Forms.DataGridView
        Me.IPHostDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ipContextMenuStrip = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.InfoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ResendToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TblIpDataBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.PingdbDataSet = New Ping.pingdbDataSet
        Me.storedIPDataGridView = New System.Windows.Forms.DataGridView
        Me.ipColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.multiIPDataGridView = New System.Windows.Forms.DataGridView
        Me.multiIPColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.OptionsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.pingBackgroundWorker = New System.ComponentModel.BackgroundWorker
        Me.multiPingAllStatusListbox = New System.Windows.Forms.ListBox
        Me.autoRepeatCheckBox = New System.Windows.Forms.CheckBox
        Me.multiPingLinkLabel = New System.Windows.Forms.LinkLabel
        Me.multiIpExitButton = New System.Windows.Forms.Button
        Me.multiPingStatusLabel = New System.Windows.Forms.Label
        Me.multiPingStatusListBox = New System.Windows.Forms.ListBox
        Me.multiPingButton = New System.Windows.Forms.Button
        Me.successLabel = New System.Windows.Forms.Label
        Me.failLabel = New System.Windows.Forms.Label
        Me.storedIpLabel = New System.Windows.Forms.Label
        Me.TabPage4 = New System.Windows.Forms.TabPage
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.txtStoredPingStatus = New System.Windows.Forms.TextBox
        Me.storedIPExitButton = New System.Windows.Forms.Button
        Me.storedIPPingButton = New System.Windows.Forms.Button
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.multiIPInfoTextBox = New System.Windows.Forms.TextBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.multiIPRangeRepeatCheckBox = New System.Windows.Forms.CheckBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.multiIPPingRangeTextbox2 = New System.Windows.Forms.TextBox
        Me.multiIPPingRangeButton = New System.Windows.Forms.Button
        Me.multiIPPingRangeTextbox1 = New System.Windows.Forms.TextBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.multiIPPingListButton = New System.Windows.Forms.Button
        Me.multiIPTextBox = New System.Windows.Forms.TextBox
        Me.multiIPAddButton = New System.Windows.Forms.Button
        Me.multiIPClearButton = New System.Windows.Forms.Button
        Me.multiPingExitButton = New System.Windows.Forms.Button
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.txtSinglePingStatus = New System.Windows.Forms.TextBox
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.singleIPTextBox = New System.Windows.Forms.TextBox
        Me.singleIPClearButton = New System.Windows.Forms.Button
        Me.singleIPPingButton = New System.Windows.Forms.Button
        Me.infoGroupBox = New System.Windows.Forms.GroupBox
        Me.singleIPInfoTextBox = New System.Windows.Forms.TextBox
        Me.singleIpExitButton = New System.Windows.Forms.Button
        Me.mainTabControl = New System.Windows.Forms.TabControl
        Me.multiIPRangeDataSet = New System.Data.DataSet
        Me.multiIPTable = New System.Data.DataTable
        Me.multiIPTabl_ipColumn = New System.Data.DataColumn
        Me.multiIPRangeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TblIpDataTableAdapter1 = New Ping.pingdbDataSetTableAdapters.tblIpDataTableAdapter
        CType(Me.TblIpDataDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ipContextMenuStrip.SuspendLayout()
        CType(Me.TblIpDataBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PingdbDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.storedIPDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.multiIPDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip1.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.infoGroupBox.SuspendLayout()
        Me.mainTabControl.SuspendLayout()
        CType(Me.multiIPRangeDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.multiIPTable, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.multiIPRangeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'generalToolTip
        '
        Me.generalToolTip.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        '
        'TblIpDataDataGridView
        '
        Me.TblIpDataDataGridView.AllowUserToAddRows = False
        Me.TblIpDataDataGridView.AllowUserToDeleteRows = False
        Me.TblIpDataDataGridView.AllowUserToResizeRows = False
        Me.TblIpDataDataGridView.AutoGenerateColumns = False
        Me.TblIpDataDataGridView.BackgroundColor = System.Drawing.Color.White
        Me.TblIpDataDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        DataGridViewCellStyle21.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle21.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle21.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle21.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle21.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle21.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle21.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.TblIpDataDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle21
        Me.TblIpDataDataGridView.ColumnHeadersVisible = False
        Me.TblIpDataDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IPHostDataGridViewTextBoxColumn})
        Me.TblIpDataDataGridView.ContextMenuStrip = Me.ipContextMenuStrip
        Me.TblIpDataDataGridView.DataSource = Me.TblIpDataBindingSource1
        DataGridViewCellStyle24.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle24.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle24.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle24.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle24.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle24.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle24.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.TblIpDataDataGridView.DefaultCellStyle = DataGridViewCellStyle24
        Me.TblIpDataDataGridView.GridColor = System.Drawing.Color.White
        Me.TblIpDataDataGridView.Location = New System.Drawing.Point(7, 4)
        Me.TblIpDataDataGridView.Margin = New System.Windows.Forms.Padding(2)
        Me.TblIpDataDataGridView.MultiSelect = False
        Me.TblIpDataDataGridView.Name = "TblIpDataDataGridView"
        Me.TblIpDataDataGridView.ReadOnly = True
        DataGridViewCellStyle25.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle25.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle25.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle25.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle25.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle25.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle25.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.TblIpDataDataGridView.RowHeadersDefaultCellStyle = DataGridViewCellStyle25
        Me.TblIpDataDataGridView.RowHeadersVisible = False
        Me.TblIpDataDataGridView.RowTemplate.Height = 24
        Me.TblIpDataDataGridView.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TblIpDataDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.TblIpDataDataGridView.ShowCellErrors = False
        Me.TblIpDataDataGridView.ShowCellToolTips = False
        Me.TblIpDataDataGridView.ShowEditingIcon = False
        Me.TblIpDataDataGridView.ShowRowErrors = False
        Me.TblIpDataDataGridView.Size = New System.Drawing.Size(98, 268)
        Me.TblIpDataDataGridView.StandardTab = True
        Me.TblIpDataDataGridView.TabIndex = 0
        Me.generalToolTip.SetToolTip(Me.TblIpDataDataGridView, "Select an item from the list, and then " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "right-click for options.")
        '
        'IPHostDataGridViewTextBoxColumn
        '
        Me.IPHostDataGridViewTextBoxColumn.DataPropertyName = "IP-Host"
        Me.IPHostDataGridViewTextBoxColumn.HeaderText = "IP/Host"
        Me.IPHostDataGridViewTextBoxColumn.Name = "IPHostDataGridViewTextBoxColumn"
        Me.IPHostDataGridViewTextBoxColumn.ReadOnly = True
        Me.IPHostDataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'ipContextMenuStrip
        '
        Me.ipContextMenuStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.InfoToolStripMenuItem, Me.ResendToolStripMenuItem})
        Me.ipContextMenuStrip.Name = "ipContextMenuStrip"
        Me.ipContextMenuStrip.Size = New System.Drawing.Size(132, 48)
        '
        'InfoToolStripMenuItem
        '
        Me.InfoToolStripMenuItem.BackColor = System.Drawing.SystemColors.ControlDark
        Me.InfoToolStripMenuItem.Font = New System.Drawing.Font("Tahoma", 9.163636!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InfoToolStripMenuItem.Name = "InfoToolStripMenuItem"
        Me.InfoToolStripMenuItem.Size = New System.Drawing.Size(131, 22)
        Me.InfoToolStripMenuItem.Text = "Info"
        '
        'ResendToolStripMenuItem
        '
        Me.ResendToolStripMenuItem.Name = "ResendToolStripMenuItem"
        Me.ResendToolStripMenuItem.Size = New System.Drawing.Size(131, 22)
        Me.ResendToolStripMenuItem.Text = "Resend"
        '
        'TblIpDataBindingSource1
        '
        Me.TblIpDataBindingSource1.DataMember = "tblIpData"
        Me.TblIpDataBindingSource1.DataSource = Me.PingdbDataSet
        '
        'PingdbDataSet
        '
        Me.PingdbDataSet.DataSetName = "pingdbDataSet"
        Me.PingdbDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'storedIPDataGridView
        '
        Me.storedIPDataGridView.AllowUserToAddRows = False
        Me.storedIPDataGridView.AllowUserToDeleteRows = False
        Me.storedIPDataGridView.AllowUserToResizeRows = False
        Me.storedIPDataGridView.AutoGenerateColumns = False
        Me.storedIPDataGridView.BackgroundColor = System.Drawing.Color.White
        Me.storedIPDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        DataGridViewCellStyle22.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle22.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle22.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle22.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle22.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle22.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle22.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.storedIPDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle22
        Me.storedIPDataGridView.ColumnHeadersVisible = False
        Me.storedIPDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ipColumn})
        Me.storedIPDataGridView.ContextMenuStrip = Me.ipContextMenuStrip
        Me.storedIPDataGridView.DataSource = Me.TblIpDataBindingSource1
        DataGridViewCellStyle23.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle23.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle23.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle23.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle23.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle23.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle23.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.storedIPDataGridView.DefaultCellStyle = DataGridViewCellStyle23
        Me.storedIPDataGridView.GridColor = System.Drawing.Color.White
        Me.storedIPDataGridView.Location = New System.Drawing.Point(7, 18)
        Me.storedIPDataGridView.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.storedIPDataGridView.MultiSelect = False
        Me.storedIPDataGridView.Name = "storedIPDataGridView"
        Me.storedIPDataGridView.ReadOnly = True
        DataGridViewCellStyle26.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle26.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle26.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle26.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle26.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle26.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle26.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.storedIPDataGridView.RowHeadersDefaultCellStyle = DataGridViewCellStyle26
        Me.storedIPDataGridView.RowHeadersVisible = False
        Me.storedIPDataGridView.RowTemplate.Height = 24
        Me.storedIPDataGridView.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.storedIPDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.storedIPDataGridView.ShowCellErrors = False
        Me.storedIPDataGridView.ShowCellToolTips = False
        Me.storedIPDataGridView.ShowEditingIcon = False
        Me.storedIPDataGridView.ShowRowErrors = False
        Me.storedIPDataGridView.Size = New System.Drawing.Size(133, 309)
        Me.storedIPDataGridView.StandardTab = True
        Me.storedIPDataGridView.TabIndex = 0
        '
        'ipColumn
        '
        Me.ipColumn.DataPropertyName = "IP-Host"
        Me.ipColumn.HeaderText = "IP/Host"
        Me.ipColumn.Name = "ipColumn"
        Me.ipColumn.ReadOnly = True
        Me.ipColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ipColumn.Width = 107
        '
        'multiIPDataGridView
        '
        Me.multiIPDataGridView.AllowUserToAddRows = False
        Me.multiIPDataGridView.AllowUserToDeleteRows = False
        Me.multiIPDataGridView.AllowUserToOrderColumns = True
        Me.multiIPDataGridView.AllowUserToResizeRows = False
        Me.multiIPDataGridView.BackgroundColor = System.Drawing.Color.White
        Me.multiIPDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.multiIPDataGridView.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        DataGridViewCellStyle28.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle28.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle28.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle28.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle28.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle28.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle28.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.multiIPDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle28
        Me.multiIPDataGridView.ColumnHeadersVisible = False
        Me.multiIPDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.multiIPColumn})
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.multiIPDataGridView.DefaultCellStyle = DataGridViewCellStyle2
        Me.multiIPDataGridView.GridColor = System.Drawing.Color.White
        Me.multiIPDataGridView.Location = New System.Drawing.Point(7, 18)
        Me.multiIPDataGridView.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.multiIPDataGridView.MultiSelect = False
        Me.multiIPDataGridView.Name = "multiIPDataGridView"
        Me.multiIPDataGridView.ReadOnly = True
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.multiIPDataGridView.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.multiIPDataGridView.RowHeadersVisible = False
        Me.multiIPDataGridView.RowTemplate.Height = 24
        Me.multiIPDataGridView.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.multiIPDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.multiIPDataGridView.ShowCellErrors = False
        Me.multiIPDataGridView.ShowCellToolTips = False
        Me.multiIPDataGridView.ShowEditingIcon = False
        Me.multiIPDataGridView.ShowRowErrors = False
        Me.multiIPDataGridView.Size = New System.Drawing.Size(133, 309)
        Me.multiIPDataGridView.StandardTab = True
        Me.multiIPDataGridView.TabIndex = 19
        '
        'multiIPColumn
        '
        Me.multiIPColumn.HeaderText = "multiIPColumn"
        Me.multiIPColumn.Name = "multiIPColumn"
        Me.multiIPColumn.ReadOnly = True
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.ToolsToolStripMenuItem, Me.HelpToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Padding = New System.Windows.Forms.Padding(8, 2, 0, 2)
        Me.MenuStrip1.Size = New System.Drawing.Size(640, 24)
        Me.MenuStrip1.TabIndex = 11
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ExitToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(40, 20)
        Me.FileToolStripMenuItem.Text = "&File"
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(109, 22)
        Me.ExitToolStripMenuItem.Text = "E&xit"
        '
        'ToolsToolStripMenuItem
        '
        Me.ToolsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OptionsToolStripMenuItem})
        Me.ToolsToolStripMenuItem.Name = "ToolsToolStripMenuItem"
        Me.ToolsToolStripMenuItem.Size = New System.Drawing.Size(51, 20)
        Me.ToolsToolStripMenuItem.Text = "&Tools"
        '
        'OptionsToolStripMenuItem
        '
        Me.OptionsToolStripMenuItem.Name = "OptionsToolStripMenuItem"
        Me.OptionsToolStripMenuItem.Size = New System.Drawing.Size(132, 22)
        Me.OptionsToolStripMenuItem.Text = "&Options"
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AboutToolStripMenuItem})
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(45, 20)
        Me.HelpToolStripMenuItem.Text = "&Help"
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(122, 22)
        Me.AboutToolStripMenuItem.Text = "A&bout"
        '
        'multiPingAllStatusListbox
        '
        Me.multiPingAllStatusListbox.FormattingEnabled = True
        Me.multiPingAllStatusListbox.Location = New System.Drawing.Point(128, 92)
        Me.multiPingAllStatusListbox.Name = "multiPingAllStatusListbox"
        Me.multiPingAllStatusListbox.Size = New System.Drawing.Size(179, 121)
        Me.multiPingAllStatusListbox.TabIndex = 3
        Me.multiPingAllStatusListbox.Visible = False
        '
        'autoRepeatCheckBox
        '
        Me.autoRepeatCheckBox.AutoSize = True
        Me.autoRepeatCheckBox.Location = New System.Drawing.Point(110, 249)
        Me.autoRepeatCheckBox.Name = "autoRepeatCheckBox"
        Me.autoRepeatCheckBox.Size = New System.Drawing.Size(86, 17)
        Me.autoRepeatCheckBox.TabIndex = 18
        Me.autoRepeatCheckBox.Text = "Auto-Repeat"
        Me.autoRepeatCheckBox.UseVisualStyleBackColor = True
        Me.autoRepeatCheckBox.Visible = False
        '
        'multiPingLinkLabel
        '
        Me.multiPingLinkLabel.AutoSize = True
        Me.multiPingLinkLabel.Location = New System.Drawing.Point(306, 37)
        Me.multiPingLinkLabel.Name = "multiPingLinkLabel"
        Me.multiPingLinkLabel.Size = New System.Drawing.Size(13, 13)
        Me.multiPingLinkLabel.TabIndex = 17
        Me.multiPingLinkLabel.TabStop = True
        Me.multiPingLinkLabel.Text = "?"
        '
        'multiIpExitButton
        '
        Me.multiIpExitButton.Location = New System.Drawing.Point(388, 249)
        Me.multiIpExitButton.Name = "multiIpExitButton"
        Me.multiIpExitButton.Size = New System.Drawing.Size(75, 23)
        Me.multiIpExitButton.TabIndex = 16
        Me.multiIpExitButton.Text = "E&xit"
        Me.multiIpExitButton.UseVisualStyleBackColor = True
        '
        'multiPingStatusLabel
        '
        Me.multiPingStatusLabel.AutoSize = True
        Me.multiPingStatusLabel.Location = New System.Drawing.Point(199, 6)
        Me.multiPingStatusLabel.Name = "multiPingStatusLabel"
        Me.multiPingStatusLabel.Size = New System.Drawing.Size(37, 13)
        Me.multiPingStatusLabel.TabIndex = 15
        Me.multiPingStatusLabel.Text = "Status"
        '
        'multiPingStatusListBox
        '
        Me.multiPingStatusListBox.FormattingEnabled = True
        Me.multiPingStatusListBox.Items.AddRange(New Object() {"test"})
        Me.multiPingStatusListBox.Location = New System.Drawing.Point(128, 22)
        Me.multiPingStatusListBox.Name = "multiPingStatusListBox"
        Me.multiPingStatusListBox.Size = New System.Drawing.Size(179, 43)
        Me.multiPingStatusListBox.TabIndex = 2
        '
        'multiPingButton
        '
        Me.multiPingButton.Location = New System.Drawing.Point(311, 250)
        Me.multiPingButton.Margin = New System.Windows.Forms.Padding(2)
        Me.multiPingButton.Name = "multiPingButton"
        Me.multiPingButton.Size = New System.Drawing.Size(75, 23)
        Me.multiPingButton.TabIndex = 1
        Me.multiPingButton.Text = "&Ping All"
        Me.multiPingButton.UseVisualStyleBackColor = True
        '
        'successLabel
        '
        Me.successLabel.AutoSize = True
        Me.successLabel.Location = New System.Drawing.Point(140, 5)
        Me.successLabel.Name = "successLabel"
        Me.successLabel.Size = New System.Drawing.Size(0, 13)
        Me.successLabel.TabIndex = 13
        '
        'failLabel
        '
        Me.failLabel.AutoSize = True
        Me.failLabel.Location = New System.Drawing.Point(140, 18)
        Me.failLabel.Name = "failLabel"
        Me.failLabel.Size = New System.Drawing.Size(0, 13)
        Me.failLabel.TabIndex = 12
        '
        'storedIpLabel
        '
        Me.storedIpLabel.AutoSize = True
        Me.storedIpLabel.Location = New System.Drawing.Point(76, -172)
        Me.storedIpLabel.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.storedIpLabel.Name = "storedIpLabel"
        Me.storedIpLabel.Size = New System.Drawing.Size(90, 13)
        Me.storedIpLabel.TabIndex = 10
        Me.storedIpLabel.Text = "Stored IP's/Hosts"
        '
        'TabPage4
        '
        Me.TabPage4.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage4.Controls.Add(Me.GroupBox4)
        Me.TabPage4.Controls.Add(Me.storedIPExitButton)
        Me.TabPage4.Controls.Add(Me.storedIPDataGridView)
        Me.TabPage4.Controls.Add(Me.storedIPPingButton)
        Me.TabPage4.Controls.Add(Me.Label2)
        Me.TabPage4.Controls.Add(Me.Label3)
        Me.TabPage4.Controls.Add(Me.Label4)
        Me.TabPage4.Location = New System.Drawing.Point(4, 25)
        Me.TabPage4.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TabPage4.Size = New System.Drawing.Size(628, 346)
        Me.TabPage4.TabIndex = 4
        Me.TabPage4.Text = "Stored Addresses"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.txtStoredPingStatus)
        Me.GroupBox4.Location = New System.Drawing.Point(147, 11)
        Me.GroupBox4.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox4.Size = New System.Drawing.Size(469, 283)
        Me.GroupBox4.TabIndex = 29
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Status"
        '
        'txtStoredPingStatus
        '
        Me.txtStoredPingStatus.Location = New System.Drawing.Point(8, 23)
        Me.txtStoredPingStatus.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.txtStoredPingStatus.Multiline = True
        Me.txtStoredPingStatus.Name = "txtStoredPingStatus"
        Me.txtStoredPingStatus.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtStoredPingStatus.Size = New System.Drawing.Size(452, 251)
        Me.txtStoredPingStatus.TabIndex = 0
        '
        'storedIPExitButton
        '
        Me.storedIPExitButton.Location = New System.Drawing.Point(516, 302)
        Me.storedIPExitButton.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.storedIPExitButton.Name = "storedIPExitButton"
        Me.storedIPExitButton.Size = New System.Drawing.Size(100, 28)
        Me.storedIPExitButton.TabIndex = 16
        Me.storedIPExitButton.Text = "E&xit"
        Me.storedIPExitButton.UseVisualStyleBackColor = True
        '
        'storedIPPingButton
        '
        Me.storedIPPingButton.Location = New System.Drawing.Point(409, 302)
        Me.storedIPPingButton.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.storedIPPingButton.Name = "storedIPPingButton"
        Me.storedIPPingButton.Size = New System.Drawing.Size(100, 28)
        Me.storedIPPingButton.TabIndex = 1
        Me.storedIPPingButton.Text = "&Ping All"
        Me.storedIPPingButton.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(187, 6)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(0, 16)
        Me.Label2.TabIndex = 13
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(187, 22)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(0, 16)
        Me.Label3.TabIndex = 12
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(101, -212)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(112, 16)
        Me.Label4.TabIndex = 10
        Me.Label4.Text = "Stored IP's/Hosts"
        '
        'TabPage3
        '
        Me.TabPage3.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage3.Controls.Add(Me.GroupBox3)
        Me.TabPage3.Controls.Add(Me.GroupBox2)
        Me.TabPage3.Controls.Add(Me.GroupBox1)
        Me.TabPage3.Controls.Add(Me.multiIPDataGridView)
        Me.TabPage3.Controls.Add(Me.multiPingExitButton)
        Me.TabPage3.Location = New System.Drawing.Point(4, 25)
        Me.TabPage3.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TabPage3.Size = New System.Drawing.Size(628, 346)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Multiple Addresses"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.multiIPInfoTextBox)
        Me.GroupBox3.Location = New System.Drawing.Point(147, 262)
        Me.GroupBox3.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox3.Size = New System.Drawing.Size(360, 65)
        Me.GroupBox3.TabIndex = 30
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Info"
        '
        'multiIPInfoTextBox
        '
        Me.multiIPInfoTextBox.BackColor = System.Drawing.Color.White
        Me.multiIPInfoTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.multiIPInfoTextBox.Location = New System.Drawing.Point(5, 20)
        Me.multiIPInfoTextBox.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.multiIPInfoTextBox.Multiline = True
        Me.multiIPInfoTextBox.Name = "multiIPInfoTextBox"
        Me.multiIPInfoTextBox.Size = New System.Drawing.Size(352, 42)
        Me.multiIPInfoTextBox.TabIndex = 8
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.multiIPRangeRepeatCheckBox)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.multiIPPingRangeTextbox2)
        Me.GroupBox2.Controls.Add(Me.multiIPPingRangeButton)
        Me.GroupBox2.Controls.Add(Me.multiIPPingRangeTextbox1)
        Me.GroupBox2.Location = New System.Drawing.Point(147, 133)
        Me.GroupBox2.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox2.Size = New System.Drawing.Size(469, 112)
        Me.GroupBox2.TabIndex = 29
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Ping by Range"
        '
        'multiIPRangeRepeatCheckBox
        '
        Me.multiIPRangeRepeatCheckBox.AutoSize = True
        Me.multiIPRangeRepeatCheckBox.Location = New System.Drawing.Point(343, 84)
        Me.multiIPRangeRepeatCheckBox.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.multiIPRangeRepeatCheckBox.Name = "multiIPRangeRepeatCheckBox"
        Me.multiIPRangeRepeatCheckBox.Size = New System.Drawing.Size(79, 20)
        Me.multiIPRangeRepeatCheckBox.TabIndex = 5
        Me.multiIPRangeRepeatCheckBox.Text = "Repeat?"
        Me.multiIPRangeRepeatCheckBox.UseVisualStyleBackColor = True
        Me.multiIPRangeRepeatCheckBox.Visible = False
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(207, 32)
        Me.Label7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(84, 16)
        Me.Label7.TabIndex = 4
        Me.Label7.Text = "IP Address 2"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(52, 32)
        Me.Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(84, 16)
        Me.Label6.TabIndex = 3
        Me.Label6.Text = "IP Address 1"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(168, 49)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(15, 16)
        Me.Label5.TabIndex = 2
        Me.Label5.Text = "_"
        '
        'multiIPPingRangeTextbox2
        '
        Me.multiIPPingRangeTextbox2.Location = New System.Drawing.Point(185, 53)
        Me.multiIPPingRangeTextbox2.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.multiIPPingRangeTextbox2.Name = "multiIPPingRangeTextbox2"
        Me.multiIPPingRangeTextbox2.Size = New System.Drawing.Size(132, 22)
        Me.multiIPPingRangeTextbox2.TabIndex = 1
        '
        'multiIPPingRangeButton
        '
        Me.multiIPPingRangeButton.Location = New System.Drawing.Point(343, 49)
        Me.multiIPPingRangeButton.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.multiIPPingRangeButton.Name = "multiIPPingRangeButton"
        Me.multiIPPingRangeButton.Size = New System.Drawing.Size(100, 28)
        Me.multiIPPingRangeButton.TabIndex = 3
        Me.multiIPPingRangeButton.Text = "Ping"
        Me.multiIPPingRangeButton.UseVisualStyleBackColor = True
        '
        'multiIPPingRangeTextbox1
        '
        Me.multiIPPingRangeTextbox1.Location = New System.Drawing.Point(31, 53)
        Me.multiIPPingRangeTextbox1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.multiIPPingRangeTextbox1.Name = "multiIPPingRangeTextbox1"
        Me.multiIPPingRangeTextbox1.Size = New System.Drawing.Size(132, 22)
        Me.multiIPPingRangeTextbox1.TabIndex = 0
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.multiIPPingListButton)
        Me.GroupBox1.Controls.Add(Me.multiIPTextBox)
        Me.GroupBox1.Controls.Add(Me.multiIPAddButton)
        Me.GroupBox1.Controls.Add(Me.multiIPClearButton)
        Me.GroupBox1.Location = New System.Drawing.Point(147, 11)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox1.Size = New System.Drawing.Size(469, 117)
        Me.GroupBox1.TabIndex = 28
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Add IPs"
        '
        'multiIPPingListButton
        '
        Me.multiIPPingListButton.Location = New System.Drawing.Point(343, 81)
        Me.multiIPPingListButton.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.multiIPPingListButton.Name = "multiIPPingListButton"
        Me.multiIPPingListButton.Size = New System.Drawing.Size(100, 28)
        Me.multiIPPingListButton.TabIndex = 5
        Me.multiIPPingListButton.Text = "&Ping"
        Me.multiIPPingListButton.UseVisualStyleBackColor = True
        '
        'multiIPTextBox
        '
        Me.multiIPTextBox.Location = New System.Drawing.Point(31, 43)
        Me.multiIPTextBox.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.multiIPTextBox.Name = "multiIPTextBox"
        Me.multiIPTextBox.Size = New System.Drawing.Size(132, 22)
        Me.multiIPTextBox.TabIndex = 1
        '
        'multiIPAddButton
        '
        Me.multiIPAddButton.Location = New System.Drawing.Point(172, 39)
        Me.multiIPAddButton.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.multiIPAddButton.Name = "multiIPAddButton"
        Me.multiIPAddButton.Size = New System.Drawing.Size(60, 28)
        Me.multiIPAddButton.TabIndex = 2
        Me.multiIPAddButton.Text = "&Add"
        Me.multiIPAddButton.UseVisualStyleBackColor = True
        '
        'multiIPClearButton
        '
        Me.multiIPClearButton.Location = New System.Drawing.Point(240, 39)
        Me.multiIPClearButton.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.multiIPClearButton.Name = "multiIPClearButton"
        Me.multiIPClearButton.Size = New System.Drawing.Size(100, 28)
        Me.multiIPClearButton.TabIndex = 18
        Me.multiIPClearButton.Text = "Clear List"
        Me.multiIPClearButton.UseVisualStyleBackColor = True
        '
        'multiPingExitButton
        '
        Me.multiPingExitButton.Location = New System.Drawing.Point(516, 302)
        Me.multiPingExitButton.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.multiPingExitButton.Name = "multiPingExitButton"
        Me.multiPingExitButton.Size = New System.Drawing.Size(100, 28)
        Me.multiPingExitButton.TabIndex = 17
        Me.multiPingExitButton.Text = "E&xit"
        Me.multiPingExitButton.UseVisualStyleBackColor = True
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.Transparent
        Me.TabPage1.Controls.Add(Me.GroupBox6)
        Me.TabPage1.Controls.Add(Me.GroupBox5)
        Me.TabPage1.Controls.Add(Me.infoGroupBox)
        Me.TabPage1.Controls.Add(Me.singleIpExitButton)
        Me.TabPage1.Location = New System.Drawing.Point(4, 25)
        Me.TabPage1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TabPage1.Size = New System.Drawing.Size(628, 346)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Single Address"
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.txtSinglePingStatus)
        Me.GroupBox6.Location = New System.Drawing.Point(28, 71)
        Me.GroupBox6.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox6.Size = New System.Drawing.Size(573, 178)
        Me.GroupBox6.TabIndex = 9
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Status"
        '
        'txtSinglePingStatus
        '
        Me.txtSinglePingStatus.Location = New System.Drawing.Point(8, 23)
        Me.txtSinglePingStatus.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.txtSinglePingStatus.Multiline = True
        Me.txtSinglePingStatus.Name = "txtSinglePingStatus"
        Me.txtSinglePingStatus.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtSinglePingStatus.Size = New System.Drawing.Size(556, 147)
        Me.txtSinglePingStatus.TabIndex = 4
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.singleIPTextBox)
        Me.GroupBox5.Controls.Add(Me.singleIPClearButton)
        Me.GroupBox5.Controls.Add(Me.singleIPPingButton)
        Me.GroupBox5.Location = New System.Drawing.Point(28, 11)
        Me.GroupBox5.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox5.Size = New System.Drawing.Size(573, 54)
        Me.GroupBox5.TabIndex = 8
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Single IP Entry"
        '
        'singleIPTextBox
        '
        Me.singleIPTextBox.Location = New System.Drawing.Point(8, 20)
        Me.singleIPTextBox.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.singleIPTextBox.Name = "singleIPTextBox"
        Me.singleIPTextBox.Size = New System.Drawing.Size(215, 22)
        Me.singleIPTextBox.TabIndex = 1
        '
        'singleIPClearButton
        '
        Me.singleIPClearButton.Location = New System.Drawing.Point(336, 17)
        Me.singleIPClearButton.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.singleIPClearButton.Name = "singleIPClearButton"
        Me.singleIPClearButton.Size = New System.Drawing.Size(100, 28)
        Me.singleIPClearButton.TabIndex = 3
        Me.singleIPClearButton.Text = "C&lear"
        Me.singleIPClearButton.UseVisualStyleBackColor = True
        '
        'singleIPPingButton
        '
        Me.singleIPPingButton.Location = New System.Drawing.Point(229, 17)
        Me.singleIPPingButton.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.singleIPPingButton.Name = "singleIPPingButton"
        Me.singleIPPingButton.Size = New System.Drawing.Size(100, 28)
        Me.singleIPPingButton.TabIndex = 2
        Me.singleIPPingButton.Text = "&Ping"
        Me.singleIPPingButton.UseVisualStyleBackColor = True
        '
        'infoGroupBox
        '
        Me.infoGroupBox.Controls.Add(Me.singleIPInfoTextBox)
        Me.infoGroupBox.Location = New System.Drawing.Point(28, 257)
        Me.infoGroupBox.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.infoGroupBox.Name = "infoGroupBox"
        Me.infoGroupBox.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.infoGroupBox.Size = New System.Drawing.Size(457, 73)
        Me.infoGroupBox.TabIndex = 7
        Me.infoGroupBox.TabStop = False
        Me.infoGroupBox.Text = "Info"
        '
        'singleIPInfoTextBox
        '
        Me.singleIPInfoTextBox.BackColor = System.Drawing.Color.White
        Me.singleIPInfoTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.singleIPInfoTextBox.Location = New System.Drawing.Point(8, 23)
        Me.singleIPInfoTextBox.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.singleIPInfoTextBox.Multiline = True
        Me.singleIPInfoTextBox.Name = "singleIPInfoTextBox"
        Me.singleIPInfoTextBox.Size = New System.Drawing.Size(441, 42)
        Me.singleIPInfoTextBox.TabIndex = 8
        '
        'singleIpExitButton
        '
        Me.singleIpExitButton.Location = New System.Drawing.Point(516, 302)
        Me.singleIpExitButton.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.singleIpExitButton.Name = "singleIpExitButton"
        Me.singleIpExitButton.Size = New System.Drawing.Size(100, 28)
        Me.singleIpExitButton.TabIndex = 5
        Me.singleIpExitButton.Text = "E&xit"
        Me.singleIpExitButton.UseVisualStyleBackColor = True
        '
        'mainTabControl
        '
        Me.mainTabControl.Controls.Add(Me.TabPage1)
        Me.mainTabControl.Controls.Add(Me.TabPage3)
        Me.mainTabControl.Controls.Add(Me.TabPage4)
        Me.mainTabControl.Location = New System.Drawing.Point(3, 33)
        Me.mainTabControl.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.mainTabControl.Name = "mainTabControl"
        Me.mainTabControl.SelectedIndex = 0
        Me.mainTabControl.Size = New System.Drawing.Size(636, 375)
        Me.mainTabControl.TabIndex = 1
        '
        'multiIPRangeDataSet
        '
        Me.multiIPRangeDataSet.DataSetName = "multiIPRangeDataSet"
        Me.multiIPRangeDataSet.Tables.AddRange(New System.Data.DataTable() {Me.multiIPTable})
        '
        'multiIPTable
        '
        Me.multiIPTable.Columns.AddRange(New System.Data.DataColumn() {Me.multiIPTabl_ipColumn})
        Me.multiIPTable.TableName = "multiIPTable"
        '
        'multiIPTabl_ipColumn
        '
        Me.multiIPTabl_ipColumn.ColumnName = "multiIPRangeColumn"
        '
        'multiIPRangeBindingSource
        '
        Me.multiIPRangeBindingSource.DataSource = Me.multiIPRangeDataSet
        Me.multiIPRangeBindingSource.Position = 0
        '
        'TblIpDataTableAdapter1
        '
        Me.TblIpDataTableAdapter1.ClearBeforeFill = True
        '
        'pingUtilitiesForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(640, 410)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.mainTabControl)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Name = "pingUtilitiesForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Ping Utilities"
        CType(Me.TblIpDataDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ipContextMenuStrip.ResumeLayout(False)
        CType(Me.TblIpDataBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PingdbDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.storedIPDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.multiIPDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.TabPage1.ResumeLayout(False)
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.infoGroupBox.ResumeLayout(False)
        Me.infoGroupBox.PerformLayout()
        Me.mainTabControl.ResumeLayout(False)
        CType(Me.multiIPRangeDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.multiIPTable, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.multiIPRangeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents generalToolTip As System.Windows.Forms.ToolTip
    Friend WithEvents PingdbDataSet As Ping.pingdbDataSet
    Friend WithEvents TblIpDataBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents TblIpDataTableAdapter1 As Ping.pingdbDataSetTableAdapters.tblIpDataTableAdapter
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ipContextMenuStrip As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents InfoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ResendToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents pingBackgroundWorker As System.ComponentModel.BackgroundWorker
    Friend WithEvents OptionsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents multiPingAllStatusListbox As System.Windows.Forms.ListBox
    Friend WithEvents autoRepeatCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents multiPingLinkLabel As System.Windows.Forms.LinkLabel
    Friend WithEvents multiIpExitButton As System.Windows.Forms.Button
    Friend WithEvents multiPingStatusLabel As System.Windows.Forms.Label
    Friend WithEvents multiPingStatusListBox As System.Windows.Forms.ListBox
    Friend WithEvents TblIpDataDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents IPHostDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Public WithEvents multiPingButton As System.Windows.Forms.Button
    Friend WithEvents successLabel As System.Windows.Forms.Label
    Friend WithEvents failLabel As System.Windows.Forms.Label
    Friend WithEvents storedIpLabel As System.Windows.Forms.Label
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents storedIPExitButton As System.Windows.Forms.Button
    Friend WithEvents storedIPDataGridView As System.Windows.Forms.DataGridView
    Public WithEvents storedIPPingButton As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents multiIPAddButton As System.Windows.Forms.Button
    Friend WithEvents multiIPTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents infoGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents singleIPInfoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents singleIpExitButton As System.Windows.Forms.Button
    Friend WithEvents singleIPPingButton As System.Windows.Forms.Button
    Friend WithEvents singleIPTextBox As System.Windows.Forms.TextBox
    Friend WithEvents singleIPClearButton As System.Windows.Forms.Button
    Friend WithEvents mainTabControl As System.Windows.Forms.TabControl
    Friend WithEvents multiPingExitButton As System.Windows.Forms.Button
    Public WithEvents multiIPPingRangeButton As System.Windows.Forms.Button
    Friend WithEvents multiIPClearButton As System.Windows.Forms.Button
    Friend WithEvents multiIPDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents multiIPPingRangeTextbox2 As System.Windows.Forms.TextBox
    Friend WithEvents multiIPPingRangeTextbox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Public WithEvents multiIPPingListButton As System.Windows.Forms.Button
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents multiIPInfoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ipColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents multiIPRangeDataSet As System.Data.DataSet
    Friend WithEvents multiIPTable As System.Data.DataTable
    Friend WithEvents multiIPTabl_ipColumn As System.Data.DataColumn
    Friend WithEvents multiIPRangeBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents multiIPColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents multiIPRangeRepeatCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents txtSinglePingStatus As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents txtStoredPingStatus As System.Windows.Forms.TextBox

End Class
