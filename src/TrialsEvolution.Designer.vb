<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TrialsEvolution
    Inherits DevComponents.DotNetBar.Office2007Form

    Public FileFromUSB As Boolean
    Friend WithEvents StatsListView As DevComponents.DotNetBar.Controls.ListViewEx
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ValueLabel As DevComponents.DotNetBar.LabelX
    Friend WithEvents SetAllToCurrentValueButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents MaxValueCheckBox As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents ValueInput As DevComponents.Editors.IntegerInput
    Friend SelectedValueArray As String
    Friend SelectedValue As Long
    Friend PlayerStatsValuesArray As Long()
    Friend PlayerStatsValueObject As PackageX.Profile.GameGPD
    Friend ModifiyStatsItemsArray As String()
    Friend PlayerStatsStreamsPackage As PackageX.FileSystems.STFS.STFSContentPackage
    Friend PlayerStatsFileStream As IO.Stream
    Friend WithEvents CloseFileButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents LabelItem1 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents LabelItem2 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents SaveFileButton As DevComponents.DotNetBar.ButtonItem
    Friend components As System.ComponentModel.IContainer
    Friend WithEvents Bar1 As DevComponents.DotNetBar.Bar
    Friend WithEvents OpenFileButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents MainPanel As DevComponents.DotNetBar.PanelEx
    Friend WithEvents ResetAllBackButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents MaxButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents MaxAllButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents RestBackButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents PackageExplorerButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ContextMenuBar1 As DevComponents.DotNetBar.ContextMenuBar
    Friend WithEvents OptionsButton As DevComponents.DotNetBar.ButtonItem
    Friend PlayerStatsFromPackage As String
    Friend PlayerStatsFilePath As String
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog

    'Required by the Windows Form Designer
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Bar1 = New DevComponents.DotNetBar.Bar()
        Me.OpenFileButton = New DevComponents.DotNetBar.ButtonItem()
        Me.SaveFileButton = New DevComponents.DotNetBar.ButtonItem()
        Me.MainPanel = New DevComponents.DotNetBar.PanelEx()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.Bar1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Bar1
        '
        Me.Bar1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OpenFileButton, Me.SaveFileButton})
        Me.Bar1.Location = New System.Drawing.Point(0, 0)
        Me.Bar1.Name = "Bar1"
        Me.Bar1.Size = New System.Drawing.Size(360, 25)
        Me.Bar1.TabIndex = 0
        Me.Bar1.Text = "Bar1"
        '
        'OpenFileButton
        '
        Me.OpenFileButton.Name = "OpenFileButton"
        Me.OpenFileButton.Text = "Open"
        '
        'SaveFileButton
        '
        Me.SaveFileButton.Name = "SaveFileButton"
        Me.SaveFileButton.Text = "Save"
        '
        'MainPanel
        '
        Me.MainPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MainPanel.Enabled = False
        Me.MainPanel.Location = New System.Drawing.Point(0, 25)
        Me.MainPanel.Name = "MainPanel"
        Me.MainPanel.Size = New System.Drawing.Size(360, 115)
        Me.MainPanel.TabIndex = 1
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = ""
        '
        'TrialsEvolution
        '
        Me.ClientSize = New System.Drawing.Size(360, 140)
        Me.Controls.Add(Me.MainPanel)
        Me.Controls.Add(Me.Bar1)
        Me.Name = "TrialsEvolution"
        Me.Text = "Trials Evolution"
        Me.Bar1.ResumeLayout(False)
        Me.Bar1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
