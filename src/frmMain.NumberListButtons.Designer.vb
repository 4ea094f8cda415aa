Partial Class frmMain
    Inherits System.Windows.Forms.Form

    Private WithEvents Save_button As System.Windows.Forms.Button
    Private WithEvents setting_button As System.Windows.Forms.Button
    Private WithEvents filter_button As System.Windows.Forms.Button
End Class
