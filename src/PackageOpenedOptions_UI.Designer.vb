<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PackageOpenedOptions_UI
    Inherits DevComponents.DotNetBar.Office2007Form

    Friend WithEvents CloseButton As DevComponents.DotNetBar.ButtonX

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.CloseButton = New DevComponents.DotNetBar.ButtonX()
        Me.SuspendLayout()
        '
        'CloseButton
        '
        Me.CloseButton.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.CloseButton.Location = New System.Drawing.Point(213, 115)
        Me.CloseButton.Name = "CloseButton"
        Me.CloseButton.Size = New System.Drawing.Size(75, 23)
        Me.CloseButton.TabIndex = 0
        Me.CloseButton.Text = "Close"
        '
        'PackageOpenedOptions_UI
        '
        Me.CancelButton = Me.CloseButton
        Me.ClientSize = New System.Drawing.Size(300, 150)
        Me.Controls.Add(Me.CloseButton)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "PackageOpenedOptions_UI"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Package Options"
        Me.ResumeLayout(False)

    End Sub
End Class
