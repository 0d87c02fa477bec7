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
End Class
