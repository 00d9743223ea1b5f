<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class pingStatusForm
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
        Me.pingProgressBar = New System.Windows.Forms.ProgressBar
        Me.SuspendLayout()
        '
        'pingProgressBar
        '
        Me.pingProgressBar.Location = New System.Drawing.Point(33, 38)
        Me.pingProgressBar.Name = "pingProgressBar"
        Me.pingProgressBar.Size = New System.Drawing.Size(333, 23)
        Me.pingProgressBar.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.pingProgressBar.TabIndex = 0
        Me.pingProgressBar.UseWaitCursor = True
        '
        'pingStatusForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(408, 97)
        Me.ControlBox = False
        Me.Controls.Add(Me.pingProgressBar)
        Me.Location = New System.Drawing.Point(400, 500)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "pingStatusForm"
        Me.Text = "Pinging all stored addresses, please wait..."
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents pingProgressBar As System.Windows.Forms.ProgressBar
End Class
