Option Compare Text
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PacmanCE
    Inherits DevComponents.DotNetBar.Office2007Form

    Friend WithEvents LabelX5 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX4 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX6 As DevComponents.DotNetBar.LabelX
    Friend WithEvents MainPanel As DevComponents.DotNetBar.PanelEx
    Friend WithEvents Extra3Input As DevComponents.Editors.IntegerInput
    Friend WithEvents LabelX3 As DevComponents.DotNetBar.LabelX
    Friend WithEvents PackageExplorerButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents LabelX2 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX1 As DevComponents.DotNetBar.LabelX
    Friend WithEvents Save As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents CloseFile As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents LabelItem3 As DevComponents.DotNetBar.LabelItem
    Friend components As System.ComponentModel.IContainer
    Friend WithEvents Bar1 As DevComponents.DotNetBar.Bar
    Friend WithEvents Open As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents Challange2Input As DevComponents.Editors.IntegerInput
    Friend WithEvents Extra1Input As DevComponents.Editors.IntegerInput
    Friend WithEvents Extra2Input As DevComponents.Editors.IntegerInput
    Friend WithEvents LabelItem1 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents ChampionshipInput As DevComponents.Editors.IntegerInput
    Friend WithEvents Challange1Input As DevComponents.Editors.IntegerInput
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Bar1 = New DevComponents.DotNetBar.Bar()
        Me.Open = New DevComponents.DotNetBar.ButtonItem()
        Me.Save = New DevComponents.DotNetBar.ButtonItem()
        Me.CloseFile = New DevComponents.DotNetBar.ButtonItem()
        Me.PackageExplorerButton = New DevComponents.DotNetBar.ButtonItem()
        Me.MainPanel = New DevComponents.DotNetBar.PanelEx()
        Me.LabelX1 = New DevComponents.DotNetBar.LabelX()
        Me.Extra1Input = New DevComponents.Editors.IntegerInput()
        Me.LabelX2 = New DevComponents.DotNetBar.LabelX()
        Me.Extra2Input = New DevComponents.Editors.IntegerInput()
        Me.LabelX3 = New DevComponents.DotNetBar.LabelX()
        Me.Extra3Input = New DevComponents.Editors.IntegerInput()
        Me.LabelX4 = New DevComponents.DotNetBar.LabelX()
        Me.ChampionshipInput = New DevComponents.Editors.IntegerInput()
        Me.LabelX5 = New DevComponents.DotNetBar.LabelX()
        Me.Challange1Input = New DevComponents.Editors.IntegerInput()
        Me.LabelX6 = New DevComponents.DotNetBar.LabelX()
        Me.Challange2Input = New DevComponents.Editors.IntegerInput()
        Me.Bar1.SuspendLayout()
        Me.MainPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'Bar1
        '
        Me.Bar1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Open, Me.Save, Me.CloseFile, Me.PackageExplorerButton})
        Me.Bar1.Location = New System.Drawing.Point(0, 0)
        Me.Bar1.Name = "Bar1"
        Me.Bar1.Size = New System.Drawing.Size(400, 25)
        Me.Bar1.TabIndex = 0
        '
        'Open
        '
        Me.Open.Name = "Open"
        Me.Open.Text = "Open"
        '
        'Save
        '
        Me.Save.Name = "Save"
        Me.Save.Text = "Save"
        '
        'CloseFile
        '
        Me.CloseFile.Name = "CloseFile"
        Me.CloseFile.Text = "Close"
        '
        'PackageExplorerButton
        '
        Me.PackageExplorerButton.Name = "PackageExplorerButton"
        Me.PackageExplorerButton.Text = "Package Explorer"
        '
        'MainPanel
        '
        Me.MainPanel.Controls.Add(Me.LabelX1)
        Me.MainPanel.Controls.Add(Me.Extra1Input)
        Me.MainPanel.Controls.Add(Me.LabelX2)
        Me.MainPanel.Controls.Add(Me.Extra2Input)
        Me.MainPanel.Controls.Add(Me.LabelX3)
        Me.MainPanel.Controls.Add(Me.Extra3Input)
        Me.MainPanel.Controls.Add(Me.LabelX4)
        Me.MainPanel.Controls.Add(Me.ChampionshipInput)
        Me.MainPanel.Controls.Add(Me.LabelX5)
        Me.MainPanel.Controls.Add(Me.Challange1Input)
        Me.MainPanel.Controls.Add(Me.LabelX6)
        Me.MainPanel.Controls.Add(Me.Challange2Input)
        Me.MainPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MainPanel.Location = New System.Drawing.Point(0, 25)
        Me.MainPanel.Name = "MainPanel"
        Me.MainPanel.Size = New System.Drawing.Size(400, 190)
        Me.MainPanel.TabIndex = 1
        '
        'LabelX1
        '
        Me.LabelX1.Location = New System.Drawing.Point(12, 14)
        Me.LabelX1.Name = "LabelX1"
        Me.LabelX1.Size = New System.Drawing.Size(100, 20)
        Me.LabelX1.TabIndex = 0
        Me.LabelX1.Text = "Extra 1"
        '
        'Extra1Input
        '
        Me.Extra1Input.Location = New System.Drawing.Point(120, 12)
        Me.Extra1Input.Name = "Extra1Input"
        Me.Extra1Input.Size = New System.Drawing.Size(160, 20)
        Me.Extra1Input.TabIndex = 1
        '
        'LabelX2
        '
        Me.LabelX2.Location = New System.Drawing.Point(12, 42)
        Me.LabelX2.Name = "LabelX2"
        Me.LabelX2.Size = New System.Drawing.Size(100, 20)
        Me.LabelX2.TabIndex = 2
        Me.LabelX2.Text = "Extra 2"
        '
        'Extra2Input
        '
        Me.Extra2Input.Location = New System.Drawing.Point(120, 40)
        Me.Extra2Input.Name = "Extra2Input"
        Me.Extra2Input.Size = New System.Drawing.Size(160, 20)
        Me.Extra2Input.TabIndex = 3
        '
        'LabelX3
        '
        Me.LabelX3.Location = New System.Drawing.Point(12, 70)
        Me.LabelX3.Name = "LabelX3"
        Me.LabelX3.Size = New System.Drawing.Size(100, 20)
        Me.LabelX3.TabIndex = 4
        Me.LabelX3.Text = "Extra 3"
        '
        'Extra3Input
        '
        Me.Extra3Input.Location = New System.Drawing.Point(120, 68)
        Me.Extra3Input.Name = "Extra3Input"
        Me.Extra3Input.Size = New System.Drawing.Size(160, 20)
        Me.Extra3Input.TabIndex = 5
        '
        'LabelX4
        '
        Me.LabelX4.Location = New System.Drawing.Point(12, 98)
        Me.LabelX4.Name = "LabelX4"
        Me.LabelX4.Size = New System.Drawing.Size(100, 20)
        Me.LabelX4.TabIndex = 6
        Me.LabelX4.Text = "Championship"
        '
        'ChampionshipInput
        '
        Me.ChampionshipInput.Location = New System.Drawing.Point(120, 96)
        Me.ChampionshipInput.Name = "ChampionshipInput"
        Me.ChampionshipInput.Size = New System.Drawing.Size(160, 20)
        Me.ChampionshipInput.TabIndex = 7
        '
        'LabelX5
        '
        Me.LabelX5.Location = New System.Drawing.Point(12, 126)
        Me.LabelX5.Name = "LabelX5"
        Me.LabelX5.Size = New System.Drawing.Size(100, 20)
        Me.LabelX5.TabIndex = 8
        Me.LabelX5.Text = "Challenge 1"
        '
        'Challange1Input
        '
        Me.Challange1Input.Location = New System.Drawing.Point(120, 124)
        Me.Challange1Input.Name = "Challange1Input"
        Me.Challange1Input.Size = New System.Drawing.Size(160, 20)
        Me.Challange1Input.TabIndex = 9
        '
        'LabelX6
        '
        Me.LabelX6.Location = New System.Drawing.Point(12, 154)
        Me.LabelX6.Name = "LabelX6"
        Me.LabelX6.Size = New System.Drawing.Size(100, 20)
        Me.LabelX6.TabIndex = 10
        Me.LabelX6.Text = "Challenge 2"
        '
        'Challange2Input
        '
        Me.Challange2Input.Location = New System.Drawing.Point(120, 152)
        Me.Challange2Input.Name = "Challange2Input"
        Me.Challange2Input.Size = New System.Drawing.Size(160, 20)
        Me.Challange2Input.TabIndex = 11
        '
        'PacmanCE
        '
        Me.ClientSize = New System.Drawing.Size(400, 215)
        Me.Controls.Add(Me.MainPanel)
        Me.Controls.Add(Me.Bar1)
        Me.Name = "PacmanCE"
        Me.Text = "Pac-Man CE"
        Me.Bar1.ResumeLayout(False)
        Me.Bar1.PerformLayout()
        Me.MainPanel.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
