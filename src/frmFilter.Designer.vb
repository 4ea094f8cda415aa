<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmFilter
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.grpRemove = New System.Windows.Forms.GroupBox()
        Me.lblRemStartWith = New System.Windows.Forms.Label()
        Me.txtRemStartWith = New System.Windows.Forms.TextBox()
        Me.lblRemEndWith = New System.Windows.Forms.Label()
        Me.txtRemEndWith = New System.Windows.Forms.TextBox()
        Me.lblRemContain = New System.Windows.Forms.Label()
        Me.txtRemContain = New System.Windows.Forms.TextBox()
        Me.lblRemDigitCount = New System.Windows.Forms.Label()
        Me.txtRemDigitCount = New PhoneNumberFilesExt.DecimaltextBox()
        Me.grpKeep = New System.Windows.Forms.GroupBox()
        Me.lblKeepStartWith = New System.Windows.Forms.Label()
        Me.txtKeepStartWith = New System.Windows.Forms.TextBox()
        Me.lblKeepEndWith = New System.Windows.Forms.Label()
        Me.txtKeepEndWith = New System.Windows.Forms.TextBox()
        Me.lblKeepContain = New System.Windows.Forms.Label()
        Me.txtKeepContain = New System.Windows.Forms.TextBox()
        Me.lblKeepDigitCount = New System.Windows.Forms.Label()
        Me.txtKeepDigitCount = New PhoneNumberFilesExt.DecimaltextBox()
        Me.btnApply = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'grpRemove
        '
        Me.grpRemove.Location = New System.Drawing.Point(12, 12)
        Me.grpRemove.Name = "grpRemove"
        Me.grpRemove.Size = New System.Drawing.Size(258, 150)
        Me.grpRemove.Text = "Remove numbers that"
        Me.Controls.Add(Me.grpRemove)
        Me.lblRemStartWith.Location = New System.Drawing.Point(10, 27)
        Me.lblRemStartWith.Name = "lblRemStartWith"
        Me.lblRemStartWith.Size = New System.Drawing.Size(90, 20)
        Me.lblRemStartWith.Text = "Start with"
        Me.txtRemStartWith.Location = New System.Drawing.Point(105, 24)
        Me.txtRemStartWith.Name = "txtRemStartWith"
        Me.txtRemStartWith.Size = New System.Drawing.Size(140, 22)
        Me.grpRemove.Controls.Add(Me.lblRemStartWith)
        Me.grpRemove.Controls.Add(Me.txtRemStartWith)
        Me.lblRemEndWith.Location = New System.Drawing.Point(10, 57)
        Me.lblRemEndWith.Name = "lblRemEndWith"
        Me.lblRemEndWith.Size = New System.Drawing.Size(90, 20)
        Me.lblRemEndWith.Text = "End with"
        Me.txtRemEndWith.Location = New System.Drawing.Point(105, 54)
        Me.txtRemEndWith.Name = "txtRemEndWith"
        Me.txtRemEndWith.Size = New System.Drawing.Size(140, 22)
        Me.grpRemove.Controls.Add(Me.lblRemEndWith)
        Me.grpRemove.Controls.Add(Me.txtRemEndWith)
        Me.lblRemContain.Location = New System.Drawing.Point(10, 87)
        Me.lblRemContain.Name = "lblRemContain"
        Me.lblRemContain.Size = New System.Drawing.Size(90, 20)
        Me.lblRemContain.Text = "Contain"
        Me.txtRemContain.Location = New System.Drawing.Point(105, 84)
        Me.txtRemContain.Name = "txtRemContain"
        Me.txtRemContain.Size = New System.Drawing.Size(140, 22)
        Me.grpRemove.Controls.Add(Me.lblRemContain)
        Me.grpRemove.Controls.Add(Me.txtRemContain)
        Me.lblRemDigitCount.Location = New System.Drawing.Point(10, 117)
        Me.lblRemDigitCount.Name = "lblRemDigitCount"
        Me.lblRemDigitCount.Size = New System.Drawing.Size(90, 20)
        Me.lblRemDigitCount.Text = "Digit count"
        Me.txtRemDigitCount.Location = New System.Drawing.Point(105, 114)
        Me.txtRemDigitCount.Name = "txtRemDigitCount"
        Me.txtRemDigitCount.Size = New System.Drawing.Size(140, 22)
        Me.grpRemove.Controls.Add(Me.lblRemDigitCount)
        Me.grpRemove.Controls.Add(Me.txtRemDigitCount)
        '
        'grpKeep
        '
        Me.grpKeep.Location = New System.Drawing.Point(282, 12)
        Me.grpKeep.Name = "grpKeep"
        Me.grpKeep.Size = New System.Drawing.Size(258, 150)
        Me.grpKeep.Text = "Keep only numbers that"
        Me.Controls.Add(Me.grpKeep)
        Me.lblKeepStartWith.Location = New System.Drawing.Point(10, 27)
        Me.lblKeepStartWith.Name = "lblKeepStartWith"
        Me.lblKeepStartWith.Size = New System.Drawing.Size(90, 20)
        Me.lblKeepStartWith.Text = "Start with"
        Me.txtKeepStartWith.Location = New System.Drawing.Point(105, 24)
        Me.txtKeepStartWith.Name = "txtKeepStartWith"
        Me.txtKeepStartWith.Size = New System.Drawing.Size(140, 22)
        Me.grpKeep.Controls.Add(Me.lblKeepStartWith)
        Me.grpKeep.Controls.Add(Me.txtKeepStartWith)
        Me.lblKeepEndWith.Location = New System.Drawing.Point(10, 57)
        Me.lblKeepEndWith.Name = "lblKeepEndWith"
        Me.lblKeepEndWith.Size = New System.Drawing.Size(90, 20)
        Me.lblKeepEndWith.Text = "End with"
        Me.txtKeepEndWith.Location = New System.Drawing.Point(105, 54)
        Me.txtKeepEndWith.Name = "txtKeepEndWith"
        Me.txtKeepEndWith.Size = New System.Drawing.Size(140, 22)
        Me.grpKeep.Controls.Add(Me.lblKeepEndWith)
        Me.grpKeep.Controls.Add(Me.txtKeepEndWith)
        Me.lblKeepContain.Location = New System.Drawing.Point(10, 87)
        Me.lblKeepContain.Name = "lblKeepContain"
        Me.lblKeepContain.Size = New System.Drawing.Size(90, 20)
        Me.lblKeepContain.Text = "Contain"
        Me.txtKeepContain.Location = New System.Drawing.Point(105, 84)
        Me.txtKeepContain.Name = "txtKeepContain"
        Me.txtKeepContain.Size = New System.Drawing.Size(140, 22)
        Me.grpKeep.Controls.Add(Me.lblKeepContain)
        Me.grpKeep.Controls.Add(Me.txtKeepContain)
        Me.lblKeepDigitCount.Location = New System.Drawing.Point(10, 117)
        Me.lblKeepDigitCount.Name = "lblKeepDigitCount"
        Me.lblKeepDigitCount.Size = New System.Drawing.Size(90, 20)
        Me.lblKeepDigitCount.Text = "Digit count"
        Me.txtKeepDigitCount.Location = New System.Drawing.Point(105, 114)
        Me.txtKeepDigitCount.Name = "txtKeepDigitCount"
        Me.txtKeepDigitCount.Size = New System.Drawing.Size(140, 22)
        Me.grpKeep.Controls.Add(Me.lblKeepDigitCount)
        Me.grpKeep.Controls.Add(Me.txtKeepDigitCount)
        '
        'btnApply
        '
        Me.btnApply.Location = New System.Drawing.Point(360, 172)
        Me.btnApply.Name = "btnApply"
        Me.btnApply.Size = New System.Drawing.Size(85, 28)
        Me.btnApply.Text = "Apply"
        Me.Controls.Add(Me.btnApply)
        '
        'btnCancel
        '
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(455, 172)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(85, 28)
        Me.btnCancel.Text = "Cancel"
        Me.Controls.Add(Me.btnCancel)
        '
        'frmFilter
        '
        Me.AcceptButton = Me.btnApply
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(552, 212)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmFilter"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Filter Phone Numbers"
        Me.ResumeLayout(False)
    End Sub

    Friend WithEvents grpRemove As System.Windows.Forms.GroupBox
    Friend WithEvents lblRemStartWith As System.Windows.Forms.Label
    Friend WithEvents txtRemStartWith As System.Windows.Forms.TextBox
    Friend WithEvents lblRemEndWith As System.Windows.Forms.Label
    Friend WithEvents txtRemEndWith As System.Windows.Forms.TextBox
    Friend WithEvents lblRemContain As System.Windows.Forms.Label
    Friend WithEvents txtRemContain As System.Windows.Forms.TextBox
    Friend WithEvents lblRemDigitCount As System.Windows.Forms.Label
    Friend WithEvents txtRemDigitCount As PhoneNumberFilesExt.DecimaltextBox
    Friend WithEvents grpKeep As System.Windows.Forms.GroupBox
    Friend WithEvents lblKeepStartWith As System.Windows.Forms.Label
    Friend WithEvents txtKeepStartWith As System.Windows.Forms.TextBox
    Friend WithEvents lblKeepEndWith As System.Windows.Forms.Label
    Friend WithEvents txtKeepEndWith As System.Windows.Forms.TextBox
    Friend WithEvents lblKeepContain As System.Windows.Forms.Label
    Friend WithEvents txtKeepContain As System.Windows.Forms.TextBox
    Friend WithEvents lblKeepDigitCount As System.Windows.Forms.Label
    Friend WithEvents txtKeepDigitCount As PhoneNumberFilesExt.DecimaltextBox
    Friend WithEvents btnApply As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
End Class
