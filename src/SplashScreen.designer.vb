Imports System.Windows.Forms
Imports System.Resources
Imports DevComponents.DotNetBar.Controls
Imports DevComponents.DotNetBar

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SplashScreen
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Friend components As System.ComponentModel.IContainer

    Friend WithEvents LoadingLabel As LabelX
    Friend WithEvents MainPanel As PanelEx
    Friend WithEvents ProgressBar As ProgressBarX
    Friend WithEvents ProgressBarLabel As LabelX
    Friend WithEvents LabelX1 As LabelX

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.MainPanel = New PanelEx()
        Me.LabelX1 = New LabelX()
        Me.LoadingLabel = New LabelX()
        Me.ProgressBar = New ProgressBarX()
        Me.MainPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'MainPanel
        '
        Me.MainPanel.Controls.Add(Me.LabelX1)
        Me.MainPanel.Controls.Add(Me.LoadingLabel)
        Me.MainPanel.Controls.Add(Me.ProgressBar)
        Me.MainPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MainPanel.Name = "MainPanel"
        '
        'LabelX1
        '
        Me.LabelX1.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Bold)
        Me.LabelX1.Location = New System.Drawing.Point(12, 20)
        Me.LabelX1.Name = "LabelX1"
        Me.LabelX1.Size = New System.Drawing.Size(376, 40)
        Me.LabelX1.Text = "Xbox 360 Tools Infinity"
        Me.LabelX1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LoadingLabel
        '
        Me.LoadingLabel.Location = New System.Drawing.Point(12, 80)
        Me.LoadingLabel.Name = "LoadingLabel"
        Me.LoadingLabel.Size = New System.Drawing.Size(376, 20)
        Me.LoadingLabel.Text = "Loading..."
        '
        'ProgressBar
        '
        Me.ProgressBar.Location = New System.Drawing.Point(12, 105)
        Me.ProgressBar.Name = "ProgressBar"
        Me.ProgressBar.Size = New System.Drawing.Size(376, 20)
        Me.ProgressBar.Style = System.Windows.Forms.ProgressBarStyle.Marquee
        '
        'SplashScreen
        '
        Me.ClientSize = New System.Drawing.Size(400, 140)
        Me.Controls.Add(Me.MainPanel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "SplashScreen"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.MainPanel.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
