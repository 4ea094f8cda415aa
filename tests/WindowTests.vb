Imports System.Net
Imports System.Net.Sockets

''' <summary>
''' Activation, exit and about.
''' </summary>
Public Class WindowTests
    ''' <summary>
    ''' Opens loginForm from frmMain, types the e-mail and key, and clicks Activate; whileOpen
    ''' answers what that shows while the dialog is open.
    ''' </summary>
    Private Shared Sub Activate(ByVal form As PhoneNumberFilesExt.frmMain, ByVal email As String, ByVal key As String, Optional ByVal whileOpen As Action(Of Form) = Nothing)
        ' Answer waits for the modal loginForm and fills it by control name; a whileOpen handler
        ' must close the dialog itself, or the modal call never returns.
        Answer(Sub() form.tlsActivate.PerformClick(), "loginForm",
               Sub(dialog)
                   dialog.Controls("txtEmail").Text = email
                   dialog.Controls("txtKey").Text = key
                   If whileOpen Is Nothing Then dialog.AcceptButton.PerformClick() Else whileOpen(dialog)
               End Sub)
    End Sub

    <Fact>
    Public Sub EmptyFieldGetsItsMessageAndNothingIsSent()
        Using form = ShownMain()
            Dim message As String = Nothing
            Dim result As DialogResult
            Activate(form, "", "KEY-1",
                     Sub(dialog)
                         ' With the e-mail blank, Accept shows a message and leaves DialogResult
                         ' at None, so the dialog stays open and Cancel has to close it.
                         message = MessageOf(Sub() dialog.AcceptButton.PerformClick())
                         result = dialog.DialogResult
                         dialog.CancelButton.PerformClick()
                     End Sub)
            Assert.Equal("Please enter your e-mail and licence key.", message)
            Assert.Equal(DialogResult.None, result)
            ' The unregister button stays disabled, so no licence was taken.
            Assert.False(form.Button_unregister.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub ActivationIsRefusedByTheLicenceServer()
        ' Binding port 0 on loopback lets the system pick a free port, which is read and then
        ' released for the test server to take.
        Dim port As New TcpListener(IPAddress.Loopback, 0)
        port.Start()
        Dim free As Integer = CType(port.LocalEndpoint, IPEndPoint).Port
        port.Stop()
        Dim server As HttpListener = LicenceServer.LicenceServer.Start(free)
        Dim setting As String = PhoneNumberFilesExt.My.Settings.LicenceServer
        ' The saved server address is restored in Finally, so a failed assertion does not leave
        ' later tests pointed at the stopped server.
        Try
            PhoneNumberFilesExt.My.Settings.LicenceServer = "http://127.0.0.1:" & free & "/"
            Using form = ShownMain()
                ' The outer MessageOf watches for the message box while Activate's own timer fills
                ' and accepts the dialog; the box's text must be the server's refusal after the
                ' fixed prefix.
                Dim message As String = MessageOf(Sub() Activate(form, "user@example.com", "KEY-1"))
                Assert.Equal("Activation failed: " & LicenceServer.LicenceServer.Refusal, message)
                Assert.False(form.Button_unregister.Enabled)
                Assert.False(form.Controls("panelOtp").Visible)
            End Using
        Finally
            PhoneNumberFilesExt.My.Settings.LicenceServer = setting
            server.Stop()
        End Try
    End Sub

    <Fact>
    Public Sub ExitAsksFirstAndNoHidesTheQuestion()
        Using form = ShownMain()
            ' Exit shows a confirmation panel instead of closing the window.
            form.mnuExit.PerformClick()
            Assert.True(form.panelExit.Visible)
            form.btnExitCancel.PerformClick()
            Assert.False(form.panelExit.Visible)
            Assert.True(form.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub AboutShowsTitleAndVersion()
        Using form = ShownMain()
            Assert.Equal("PhoneNumberFilesExt" & vbCrLf & "Version 1.0.0.0", MessageOf(Sub() form.AboutToolStripMenuItem.PerformClick()))
        End Using
    End Sub
End Class
