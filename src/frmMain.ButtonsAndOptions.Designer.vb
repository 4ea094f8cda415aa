Partial Class frmMain
    Inherits System.Windows.Forms.Form

    Private WithEvents btnClearFiles As System.Windows.Forms.Button
    Private WithEvents btnAddFolder As System.Windows.Forms.Button
    Private WithEvents btnAddFiles As System.Windows.Forms.Button
    Private WithEvents btnStart As System.Windows.Forms.Button
    Private WithEvents tdv_radio As System.Windows.Forms.RadioButton
    Private WithEvents nlv_radio As System.Windows.Forms.RadioButton
    Private WithEvents csv_radio As System.Windows.Forms.RadioButton
    Private WithEvents btnClearNumbers As System.Windows.Forms.Button
    Private WithEvents btnHideSave As System.Windows.Forms.Button
    Private WithEvents chkOtherSlides As System.Windows.Forms.CheckBox
    Private WithEvents CheckBox6 As System.Windows.Forms.CheckBox
    Private WithEvents chkComment As System.Windows.Forms.CheckBox
    Private WithEvents chkFootNote As System.Windows.Forms.CheckBox
    Private WithEvents chkEndNote As System.Windows.Forms.CheckBox
    Private WithEvents chkTextFrame As System.Windows.Forms.CheckBox
    Private WithEvents chkHeader As System.Windows.Forms.CheckBox
    Private WithEvents chkFooter As System.Windows.Forms.CheckBox
    Friend WithEvents Button_unregister As System.Windows.Forms.Button
End Class
