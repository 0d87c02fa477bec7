Option Compare Text

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Xbox360ToolsInfinity

    'Required by the Windows Form Designer
    Friend components As System.ComponentModel.IContainer

    Friend WithEvents StyleManager As DevComponents.DotNetBar.StyleManager
    Friend WithEvents HomeSuperTabControlPanel As DevComponents.DotNetBar.SuperTabControlPanel
    Friend WithEvents RecentFilesLabelPanel As DevComponents.DotNetBar.PanelEx
    Friend WithEvents RecentFilesLabel As DevComponents.DotNetBar.LabelX
    Friend WithEvents HomeSuperTabItem As DevComponents.DotNetBar.SuperTabItem
    Friend WithEvents HomeMainPanel As DevComponents.DotNetBar.PanelEx
    Friend WithEvents NewsSuperTabControlPanel As DevComponents.DotNetBar.SuperTabControlPanel
    Friend WithEvents OpenWithX3TWhatsThisButtonPanel As DevComponents.DotNetBar.PanelEx
    Friend WithEvents OpenWithX3TWhatsThisButton As DevComponents.DotNetBar.ButtonX
    Friend WithEvents SettingsOptionsPanel As DevComponents.DotNetBar.PanelEx
    Friend WithEvents OpenWithX3TCheckBoxPanel As DevComponents.DotNetBar.PanelEx
    Friend WithEvents OpenWithX3TCheckBox As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents SettingsOpacitySliderPanel As DevComponents.DotNetBar.PanelEx
    Friend WithEvents SettingsOpacitySlider As DevComponents.DotNetBar.Controls.Slider
    Friend WithEvents BackupsCheckBoxPanel As DevComponents.DotNetBar.PanelEx
    Friend WithEvents BackupsCheckBox As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents NewsPanel As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents ChatSuperTabControlPanel As DevComponents.DotNetBar.SuperTabControlPanel
    Friend WithEvents NewsSuperTabItem As DevComponents.DotNetBar.SuperTabItem
    Friend WithEvents NewsMainPanel As DevComponents.DotNetBar.PanelEx
    Friend WithEvents ChatSuperTabItem As DevComponents.DotNetBar.SuperTabItem
    Friend WithEvents SettingsSuperTabItem As DevComponents.DotNetBar.SuperTabItem
    Friend WithEvents SettingsMainPanel As DevComponents.DotNetBar.PanelEx
    Friend WithEvents ChatMainBackgroundPanel As DevComponents.DotNetBar.PanelEx
    Friend WithEvents SettingsSuperTabControlPanel As DevComponents.DotNetBar.SuperTabControlPanel
    Friend WithEvents DeleteFileButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents FollowUsOnTwitterButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents OpenRecentFileButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents RemoveRecentFileButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents RefreshNewsChatButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents NoChatLabel As DevComponents.DotNetBar.LabelX
    Friend WithEvents EditorsListView As DevComponents.DotNetBar.Controls.ListViewEx
    Friend WithEvents OpenCloseDeviceButton As DevComponents.DotNetBar.ButtonX
    Friend WithEvents NoNewsLabel As DevComponents.DotNetBar.LabelX
    Friend WithEvents DropFixPanel As DevComponents.DotNetBar.PanelEx
    Friend WithEvents DropFixPanelLabel As DevComponents.DotNetBar.LabelX
    Friend WithEvents MessageReflectionLabel As DevComponents.DotNetBar.Controls.ReflectionLabel
    Friend WithEvents MessageReflectionImage As DevComponents.DotNetBar.Controls.ReflectionImage
    Friend WithEvents DropFixSettingsButtonPanel As DevComponents.DotNetBar.PanelEx
    Friend WithEvents MainContextMenuBar As DevComponents.DotNetBar.ContextMenuBar
    Friend WithEvents RecentFileOptionsButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents DropFixSettingsButton As DevComponents.DotNetBar.ButtonX
    Friend WithEvents MessagePanelBackgroundWorker As System.ComponentModel.BackgroundWorker
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents LogoutLabel As DevComponents.DotNetBar.LabelX
    Friend WithEvents UserMessageLabel As DevComponents.DotNetBar.LabelX
    Friend WithEvents RememberMeCheckBox As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents LogoutPanel As DevComponents.DotNetBar.PanelEx
    Friend WithEvents UserNameLabel As DevComponents.DotNetBar.LabelX
    Friend WithEvents RegisterButtonPanel As DevComponents.DotNetBar.PanelEx
    Friend WithEvents RegisterButton As DevComponents.DotNetBar.ButtonX
    Friend WithEvents LoginPanel As DevComponents.DotNetBar.PanelEx
    Friend WithEvents UserNameTextBox As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents EditorsExpandablePanel As DevComponents.DotNetBar.ExpandablePanel
    Friend WithEvents SearchTextBoxPanel As DevComponents.DotNetBar.PanelEx
    Friend WithEvents ShowFileButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents AddRecentFileToDeviceButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents SuperTooltip As DevComponents.DotNetBar.SuperTooltip
    Friend WithEvents UserPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents AutoLoginCheckBox As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents UserPanel As DevComponents.DotNetBar.PanelEx
    Friend WithEvents UserImagePanel As DevComponents.DotNetBar.PanelEx
    Friend WithEvents MessageLabel As DevComponents.DotNetBar.LabelX
    Friend WithEvents RenameButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents NewFolderButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents InjectNonAutoFoldersButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents DeleteButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents FileDetailsButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents AchievementUnlockerButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents NodeConnector1 As DevComponents.AdvTree.NodeConnector
    Friend WithEvents ModFileButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents PackageExplorerButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents DeviceExplorerSuperTabItem As DevComponents.DotNetBar.SuperTabItem
    Friend WithEvents DeviceExplorerMainPanel As DevComponents.DotNetBar.PanelEx
    Friend WithEvents DonateButton As DevComponents.DotNetBar.ButtonX
    Friend WithEvents DeviceExplorerSuperTabControlPanel As DevComponents.DotNetBar.SuperTabControlPanel
    Friend WithEvents PartitionsAdvTree As DevComponents.AdvTree.AdvTree
    Friend WithEvents ExtractButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents InjectAutoFoldersButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ContextMenuBar1 As DevComponents.DotNetBar.ContextMenuBar
    Friend WithEvents OptionsButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ElementStyle1 As DevComponents.DotNetBar.ElementStyle
    Friend WithEvents FormMainPanel As DevComponents.DotNetBar.PanelEx
    Friend WithEvents FormSuperTabItem As DevComponents.DotNetBar.SuperTabItem
    Friend WithEvents OpenFileButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents FormSuperTabControlPanel As DevComponents.DotNetBar.SuperTabControlPanel
    Friend WithEvents EditorsMainPanel As DevComponents.DotNetBar.PanelEx
    Friend WithEvents MessagePanel As DevComponents.DotNetBar.PanelEx
    Friend WithEvents MessagePanelProgressBar As DevComponents.DotNetBar.Controls.ProgressBarX
    Friend WithEvents EditorsPanel As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents SearchTextBox As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents MenuPanel As DevComponents.DotNetBar.PanelEx
    Friend WithEvents ProgressBarPanel As DevComponents.DotNetBar.PanelEx
    Friend WithEvents StatusPanel As DevComponents.DotNetBar.PanelEx
    Friend WithEvents StatusLabel As DevComponents.DotNetBar.LabelX
    Friend WithEvents ProgressBar As DevComponents.DotNetBar.Controls.ProgressBarX
    Friend WithEvents ReadGamerTagsCheckBox As DevComponents.DotNetBar.CheckBoxItem
    Friend WithEvents ConnectionLabel As DevComponents.DotNetBar.LabelX
    Friend WithEvents OpenCloseDevicePanel As DevComponents.DotNetBar.PanelEx
    Friend WithEvents CheckBoxItem1 As DevComponents.DotNetBar.CheckBoxItem

    Friend WithEvents ToolsEditorsLoadingPanel As DevComponents.DotNetBar.PanelEx
    Friend WithEvents NewsLoadingPanel As DevComponents.DotNetBar.PanelEx
    Friend WithEvents ToolsEditorsLoadingPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents ReportMessageButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ChatSoundsCheckBox As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents AchievementsSuperTabItem As DevComponents.DotNetBar.SuperTabItem
    Friend WithEvents ViewProfileButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ChatOptionsButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents NewsLoadingPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents ReloadRecentFilesButton As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ReloadRecentFilesButtonPanel As DevComponents.DotNetBar.PanelEx
    Friend WithEvents MainAchievementsPanel As DevComponents.DotNetBar.PanelEx
    Friend WithEvents AchievementsSuperTabControlPanel As DevComponents.DotNetBar.SuperTabControlPanel
    Friend WithEvents ChatLoadingPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents ChatLoadingPanel As DevComponents.DotNetBar.PanelEx
    Friend WithEvents RecentFilesLoadingPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents RecentFilesLoadingPanel As DevComponents.DotNetBar.PanelEx
    Friend WithEvents ChatSoundsCheckBoxPanel As DevComponents.DotNetBar.PanelEx
    Friend WithEvents ChatAutoRefreshComboBox As DevComponents.DotNetBar.ComboBoxItem
    Friend WithEvents ChatAutoRefreshBackgroundWorker As System.ComponentModel.BackgroundWorker
    Friend WithEvents LoginBackgroundWorker As System.ComponentModel.BackgroundWorker
    Friend WithEvents ShareSaveButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents NodeConnector3 As DevComponents.AdvTree.NodeConnector
    Friend WithEvents ChatAdvTree As DevComponents.AdvTree.AdvTree
    Friend WithEvents ChatMainPanel As DevComponents.DotNetBar.PanelEx
    Friend WithEvents ChatMessagePanel As DevComponents.DotNetBar.PanelEx
    Friend WithEvents ElementStyle3 As DevComponents.DotNetBar.ElementStyle
    Friend WithEvents SendButton As DevComponents.DotNetBar.ButtonX
    Friend WithEvents LoginButtonPanel As DevComponents.DotNetBar.PanelEx
    Friend WithEvents PasswordTextBox As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents NewMessageTextBox As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents ChatInfoPanel As DevComponents.DotNetBar.PanelEx
    Friend WithEvents TempPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents LoginButton As DevComponents.DotNetBar.ButtonX
    Friend WithEvents SendButtonPanel As DevComponents.DotNetBar.PanelEx
    Friend WithEvents MainAchievementsAdvTreePanel As DevComponents.DotNetBar.PanelEx
    Friend WithEvents TermsandConditionsButton As DevComponents.DotNetBar.ButtonX
    Friend WithEvents DescriptionColumnHeader As DevComponents.AdvTree.ColumnHeader
    Friend WithEvents AchievementColumnHeader As DevComponents.AdvTree.ColumnHeader
    Friend WithEvents MyGamerscoreLabel As DevComponents.DotNetBar.LabelX
    Friend WithEvents MyAchievementInfoPanel As DevComponents.DotNetBar.PanelEx
    Friend WithEvents AchievementsAdvTree As DevComponents.AdvTree.AdvTree
    Friend WithEvents AchievementsAdvTreePanel As DevComponents.DotNetBar.PanelEx
    Friend WithEvents ElementStyle4 As DevComponents.DotNetBar.ElementStyle
    Friend WithEvents NodeConnector4 As DevComponents.AdvTree.NodeConnector
    Friend WithEvents AchTypeLabel As DevComponents.DotNetBar.LabelX
    Friend WithEvents ReShowNewEditorsButton As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ReShowNewEditorsButtonPanel As DevComponents.DotNetBar.PanelEx
    Friend WithEvents TermsandConditionsButtonPanel As DevComponents.DotNetBar.PanelEx
    Friend WithEvents CopyMessageButton As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents OtherUsersAchievementsButton As DevComponents.DotNetBar.ButtonX
    Friend WithEvents OtherUsersAchievementsButtonPanel As DevComponents.DotNetBar.PanelEx
    Friend WithEvents MyAchievementsButton As DevComponents.DotNetBar.ButtonX
    Friend WithEvents MyAchievementsButtonPanel As DevComponents.DotNetBar.PanelEx
    Friend WithEvents TintLabelPanel As DevComponents.DotNetBar.PanelEx
    Friend WithEvents TintLabel As DevComponents.DotNetBar.LabelX
    Friend WithEvents TintColorPickerPanel As DevComponents.DotNetBar.PanelEx
    Friend WithEvents TintColorPicker As DevComponents.DotNetBar.ColorPickerButton
    Friend WithEvents BackgroundStylesPanel As DevComponents.DotNetBar.PanelEx
    Friend WithEvents Office2007BlackBubbleButton As DevComponents.DotNetBar.BubbleButton
    Friend WithEvents Office2007BlueBubbleButton As DevComponents.DotNetBar.BubbleButton
    Friend WithEvents BackgroundStylesBubbleBar As DevComponents.DotNetBar.BubbleBar
    Friend WithEvents BubbleBarTab1 As DevComponents.DotNetBar.BubbleBarTab
    Friend WithEvents EnabledGlassCheckBox As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents WindowsGlassLabelPanel As DevComponents.DotNetBar.PanelEx
    Friend WithEvents OpacityLabel As DevComponents.DotNetBar.LabelX
    Friend WithEvents EnabledGlassCheckBoxPanel As DevComponents.DotNetBar.PanelEx
    Friend WithEvents WindowsGlassLabel As DevComponents.DotNetBar.LabelX
    Friend WithEvents MBoxTextLabelPanel As DevComponents.DotNetBar.PanelEx
    Friend WithEvents MBoxTextLabel As DevComponents.DotNetBar.LabelX
    Friend WithEvents MBoxTextColorColorPickerPanel As DevComponents.DotNetBar.PanelEx
    Friend WithEvents MBoxTextColorColorPicker As DevComponents.DotNetBar.ColorPickerButton
    Friend WithEvents Office2007SilverBubbleButton As DevComponents.DotNetBar.BubbleButton
    Friend WithEvents ProgramInfoLabel As DevComponents.DotNetBar.LabelX
    Friend WithEvents ThanksGroupPanel As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents YourVersionLabel As DevComponents.DotNetBar.LabelX
    Friend WithEvents CurrentVersionLabel As DevComponents.DotNetBar.LabelX
    Friend WithEvents ThanksLabel As DevComponents.DotNetBar.LabelX
    Friend WithEvents CheckforUpdateButton As DevComponents.DotNetBar.ButtonX
    Friend WithEvents DonateButtonPanel As DevComponents.DotNetBar.PanelEx
    Friend WithEvents ThanksHeaderLabel As DevComponents.DotNetBar.LabelX
    Friend WithEvents CheckforUpdateButtonPanel As DevComponents.DotNetBar.PanelEx
    Friend WithEvents Office2010BlueBubbleButton As DevComponents.DotNetBar.BubbleButton
    Friend WithEvents Office2010SilverBubbleButton As DevComponents.DotNetBar.BubbleButton
    Friend WithEvents Office2007VistaGlassBubbleButton As DevComponents.DotNetBar.BubbleButton
    Friend WithEvents Office2010BlackBubbleButton As DevComponents.DotNetBar.BubbleButton
    Friend WithEvents Windows7BlueBubbleButton As DevComponents.DotNetBar.BubbleButton
    Friend WithEvents SettingsOptionsLabelPanel As DevComponents.DotNetBar.PanelEx
    Friend WithEvents SettingsLabel As DevComponents.DotNetBar.LabelX
    Friend WithEvents BackgroundStylesLabelPanel As DevComponents.DotNetBar.PanelEx
    Friend WithEvents BackgroundStylesLabel As DevComponents.DotNetBar.LabelX
    Friend WithEvents OpacityLabelPanel As DevComponents.DotNetBar.PanelEx
    Friend WithEvents NodeConnector2 As DevComponents.AdvTree.NodeConnector
    Friend WithEvents ElementStyle2 As DevComponents.DotNetBar.ElementStyle
    Friend WithEvents RecentFilesMainPanel As DevComponents.DotNetBar.PanelEx
    Friend WithEvents RecentFilesAdvTree As DevComponents.AdvTree.AdvTree
    Friend WithEvents RecentFilesCountLabelPanel As DevComponents.DotNetBar.PanelEx
    Friend WithEvents RecentFilesCountLabel As DevComponents.DotNetBar.LabelX
    Friend WithEvents NewsChatSuperTabControl As DevComponents.DotNetBar.SuperTabControl
    Friend WithEvents RemoveAllButtonPanel As DevComponents.DotNetBar.PanelEx
    Friend WithEvents RemoveAllButton As DevComponents.DotNetBar.ButtonX
    Friend WithEvents MainPanel As DevComponents.DotNetBar.PanelEx
    Friend WithEvents MainSuperTabControl As DevComponents.DotNetBar.SuperTabControl

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.EditorsListView = New DevComponents.DotNetBar.Controls.ListViewEx()
        Me.ColumnHeader1 = New System.Windows.Forms.ColumnHeader()
        Me.SuspendLayout()
        '
        'EditorsListView
        '
        Me.EditorsListView.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1})
        Me.EditorsListView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.EditorsListView.FullRowSelect = True
        Me.EditorsListView.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.Nonclickable
        Me.EditorsListView.Location = New System.Drawing.Point(0, 0)
        Me.EditorsListView.MultiSelect = False
        Me.EditorsListView.Name = "EditorsListView"
        Me.EditorsListView.Size = New System.Drawing.Size(459, 380)
        Me.EditorsListView.TabIndex = 0
        Me.EditorsListView.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "Editors"
        Me.ColumnHeader1.Width = 430
        '
        'Xbox360ToolsInfinity
        '
        Me.ClientSize = New System.Drawing.Size(459, 380)
        Me.Controls.Add(Me.EditorsListView)
        Me.MinimumSize = New System.Drawing.Size(FormMinimumWidth, FormMinimumHeight)
        Me.Name = "Xbox360ToolsInfinity"
        Me.Text = "Xbox 360 Tools Infinity"
        Me.ResumeLayout(False)

    End Sub

End Class
