''' <summary>
''' Activation: takes the e-mail and licence key that frmMain sends to the licence server.
''' </summary>
Public Class loginForm
    Private Sub btnActivate_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnActivate.Click
        If txtEmail.Text.Trim = "" Or txtKey.Text.Trim = "" Then
            MsgBox("Please enter your e-mail and licence key.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        DialogResult = DialogResult.OK
    End Sub
End Class
