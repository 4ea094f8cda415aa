' Stand-in for the licence server that activation asks, for machines where the real one can't be
' had: a small HTTP server on this machine (127.0.0.1) that refuses every activation. Not the
' maker's code, and it never accepts a key.

Public Module LicenceServer
    Public Const Refusal As String = "This licence key is not valid."

    ''' <summary>
    ''' Serves on the port given (8765 by default, the program's setting) until stopped.
    ''' </summary>
    Public Sub Main(ByVal args As String())
        Dim port As Integer = If(args.Length > 0, CInt(args(0)), 8765)
        Start(port)
        Console.WriteLine("Licence server stand-in on http://127.0.0.1:" & port & "/ (it refuses every activation)")
        Thread.Sleep(Timeout.Infinite)
    End Sub

    ''' <summary>
    ''' Listens on 127.0.0.1:port and refuses every request, on a background thread, until the
    ''' listener is stopped.
    ''' </summary>
    Public Function Start(ByVal port As Integer) As HttpListener
        Dim listener As New HttpListener
        listener.Prefixes.Add("http://127.0.0.1:" & port & "/")
        listener.Start()
        Dim worker As New Thread(
            Sub()
                Try
                    Do
                        Dim response As HttpListenerResponse = listener.GetContext().Response
                        Dim body As Byte() = Text.Encoding.UTF8.GetBytes(Refusal)
                        response.StatusCode = 403
                        response.OutputStream.Write(body, 0, body.Length)
                        response.Close()
                    Loop
                Catch ex As Exception When Not listener.IsListening
                End Try
            End Sub) With {.IsBackground = True}
        worker.Start()
        Return listener
    End Function
End Module
