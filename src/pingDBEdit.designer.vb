<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class pingDBEdit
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(pingDBEdit))
        Me.PingDataSet = New Ping.pingdbDataSet
        Me.TblIpDataBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TblIpDataTableAdapter = New Ping.pingdbDataSetTableAdapters.tblIpDataTableAdapter
        Me.TblIpDataBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.saveButton = New System.Windows.Forms.Button
        Me.cancelChangesButton = New System.Windows.Forms.Button
        Me.DataGridView1 = New System.Windows.Forms.DataGridView
        Me.IPHostDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DescriptionDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        CType(Me.PingDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblIpDataBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblIpDataBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TblIpDataBindingNavigator.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PingDataSet
        '
        Me.PingDataSet.DataSetName = "pingdbDataSet"
        Me.PingDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TblIpDataBindingSource
        '
        Me.TblIpDataBindingSource.DataMember = "tblIpData"
        Me.TblIpDataBindingSource.DataSource = Me.PingDataSet
        '
        'TblIpDataTableAdapter
        '
        Me.TblIpDataTableAdapter.ClearBeforeFill = True
        '
        'TblIpDataBindingNavigator
        '
        Me.TblIpDataBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.TblIpDataBindingNavigator.BindingSource = Me.TblIpDataBindingSource
        Me.TblIpDataBindingNavigator.CountItem = Nothing
        Me.TblIpDataBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.TblIpDataBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorSeparator1, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem})
        Me.TblIpDataBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.TblIpDataBindingNavigator.MoveFirstItem = Nothing
        Me.TblIpDataBindingNavigator.MoveLastItem = Nothing
        Me.TblIpDataBindingNavigator.MoveNextItem = Nothing
        Me.TblIpDataBindingNavigator.MovePreviousItem = Nothing
        Me.TblIpDataBindingNavigator.Name = "TblIpDataBindingNavigator"
        Me.TblIpDataBindingNavigator.PositionItem = Nothing
        Me.TblIpDataBindingNavigator.Size = New System.Drawing.Size(515, 25)
        Me.TblIpDataBindingNavigator.TabIndex = 0
        Me.TblIpDataBindingNavigator.Text = "BindingNavigator1"
        '
        'BindingNavigatorAddNewItem
        '
        Me.BindingNavigatorAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorAddNewItem.Image = CType(resources.GetObject("BindingNavigatorAddNewItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        Me.BindingNavigatorAddNewItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorAddNewItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorAddNewItem.Text = "Add new"
        '
        'BindingNavigatorDeleteItem
        '
        Me.BindingNavigatorDeleteItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorDeleteItem.Image = CType(resources.GetObject("BindingNavigatorDeleteItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        Me.BindingNavigatorDeleteItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorDeleteItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorDeleteItem.Text = "Delete"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'saveButton
        '
        Me.saveButton.Location = New System.Drawing.Point(320, 487)
        Me.saveButton.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.saveButton.Name = "saveButton"
        Me.saveButton.Size = New System.Drawing.Size(85, 28)
        Me.saveButton.TabIndex = 3
        Me.saveButton.Text = "&Save"
        Me.saveButton.UseVisualStyleBackColor = True
        '
        'cancelChangesButton
        '
        Me.cancelChangesButton.Location = New System.Drawing.Point(413, 487)
        Me.cancelChangesButton.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cancelChangesButton.Name = "cancelChangesButton"
        Me.cancelChangesButton.Size = New System.Drawing.Size(85, 28)
        Me.cancelChangesButton.TabIndex = 4
        Me.cancelChangesButton.Text = "&Cancel"
        Me.cancelChangesButton.UseVisualStyleBackColor = True
        '
        'DataGridView1
        '
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IPHostDataGridViewTextBoxColumn, Me.DescriptionDataGridViewTextBoxColumn})
        Me.DataGridView1.DataSource = Me.TblIpDataBindingSource
        Me.DataGridView1.Location = New System.Drawing.Point(16, 34)
        Me.DataGridView1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.RowHeadersVisible = False
        Me.DataGridView1.RowTemplate.Height = 24
        Me.DataGridView1.Size = New System.Drawing.Size(483, 446)
        Me.DataGridView1.TabIndex = 5
        '
        'IPHostDataGridViewTextBoxColumn
        '
        Me.IPHostDataGridViewTextBoxColumn.DataPropertyName = "IP-Host"
        Me.IPHostDataGridViewTextBoxColumn.HeaderText = "IP-Host"
        Me.IPHostDataGridViewTextBoxColumn.Name = "IPHostDataGridViewTextBoxColumn"
        '
        'DescriptionDataGridViewTextBoxColumn
        '
        Me.DescriptionDataGridViewTextBoxColumn.DataPropertyName = "Description"
        Me.DescriptionDataGridViewTextBoxColumn.HeaderText = "Description"
        Me.DescriptionDataGridViewTextBoxColumn.Name = "DescriptionDataGridViewTextBoxColumn"
        '
        'pingDBEdit
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(515, 521)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.cancelChangesButton)
        Me.Controls.Add(Me.saveButton)
        Me.Controls.Add(Me.TblIpDataBindingNavigator)
        Me.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Name = "pingDBEdit"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Stored IP/Host Editor"
        CType(Me.PingDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblIpDataBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblIpDataBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TblIpDataBindingNavigator.ResumeLayout(False)
        Me.TblIpDataBindingNavigator.PerformLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PingDataSet As Ping.pingdbDataSet
    Friend WithEvents TblIpDataBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TblIpDataTableAdapter As Ping.pingdbDataSetTableAdapters.tblIpDataTableAdapter
    Friend WithEvents TblIpDataBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorAddNewItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorDeleteItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents saveButton As System.Windows.Forms.Button
    Friend WithEvents cancelChangesButton As System.Windows.Forms.Button
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents IPHostDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DescriptionDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
