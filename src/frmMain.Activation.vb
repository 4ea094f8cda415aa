#Region "Imports"

Imports System.Net.Mail
Imports System.Security.Cryptography
Imports System.Windows.Forms
Imports System.Text.RegularExpressions
Imports PhoneNumberFilesExt.frmMain

#End Region

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

#Region "Fields"

    Private WithEvents panelOtp As Panel
    Private WithEvents Label3 As Label
    Private WithEvents Label4 As Label

    ''' <summary>
    ''' Each delegate matches a helper's signature so that helper can be passed to Control.Invoke;
    ''' AddIteminList carries addNumbersToList and SetControlText carries SetText.
    ''' </summary>
    Delegate Sub AddItemsTo(ByVal des_ctrl As Object, ByVal i As Integer, ByVal Filename As String, ByVal Filepath As String)
    Delegate Sub AddIteminList(ByVal des_ctrl As Object, ByVal matches As MatchCollection)
    Delegate Sub AddItemsToNumberList(ByVal des_ctrl As Object, ByVal Filename As String, ByVal Filepath As String)
    Delegate Sub GetControlObj(ByVal iControl As ListView, ByVal lstKeys As String, ByVal subIndex As Integer, ByVal textStr As Double)
    Delegate Sub SetControlText(ByVal iControl As Object, ByVal subItem As Object, ByVal text As String)
    Delegate Sub GetAndLoadText(ByVal des_ctrl As RichTextBox, ByVal Filename As String)

#End Region

#Region "Activation"

    Private Sub tlsActivate_Click(ByVal sender As Object, ByVal e As EventArgs) Handles tlsActivate.Click, mnuRegister.Click
        ' A new login form is made for each click, and Using disposes it after the dialog; the
        ' email and key are read before that, and only when the dialog returns OK.
        frmLogIn = New loginForm
        Using frmLogIn
            If frmLogIn.ShowDialog(Me) = DialogResult.OK Then registerLicence(frmLogIn.txtEmail.Text, frmLogIn.txtKey.Text)
        End Using
    End Sub

    ''' <summary>
    ''' Asks the licence server (My.Settings.LicenceServer) to accept the key; registers the
    ''' program only when it does, and shows its refusal otherwise.
    ''' </summary>
    Friend Sub registerLicence(ByVal email As String, ByVal key As String)
        ' The upload below blocks the form's thread, so the panel is shown and DoEvents lets it
        ' paint first.
        panelOtp.Visible = True
        panelOtp.BringToFront()
        Application.DoEvents()
        Dim answer As String
        Try
            Using client As New System.Net.WebClient
                ' The email and key go as URL-encoded form fields, and the server's reply body
                ' becomes the message shown.
                answer = client.UploadString(My.Settings.LicenceServer, "email=" & Uri.EscapeDataString(email) & "&key=" & Uri.EscapeDataString(key))
            End Using
            ' This line is reached only when the upload returns, and the message box below reads
            ' this flag to pick its icon.
            Button_unregister.Enabled = True
        Catch ex As System.Net.WebException
            answer = ex.Message
            ' For an HTTP error, the server's response body replaces the exception text, so the
            ' server's own reason is shown.
            If ex.Response IsNot Nothing Then
                Using reader As New StreamReader(ex.Response.GetResponseStream())
                    answer = reader.ReadToEnd()
                End Using
            End If
            answer = "Activation failed: " & answer
        Finally
            ' The panel is hidden on both success and failure.
            panelOtp.Visible = False
        End Try
        MsgBox(answer, If(Button_unregister.Enabled, MsgBoxStyle.Information, MsgBoxStyle.Exclamation))
    End Sub

#End Region

End Class
