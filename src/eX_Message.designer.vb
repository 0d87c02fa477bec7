Imports Xbox_360_Tools_Infinity.My
Imports Xbox_360_Tools_Infinity.Resources

Partial Class eX_Message
    Inherits System.Windows.Forms.Form

    Friend WithEvents MessageBoxPanel As System.Windows.Forms.Panel
    Friend WithEvents MessageTextLabel As System.Windows.Forms.Label
    Friend WithEvents OKButton As System.Windows.Forms.Button
    Friend WithEvents CancelButton As System.Windows.Forms.Button

End Class
