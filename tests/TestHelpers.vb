Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Opens frmMain as the program does, and answers the message boxes it shows.
''' </summary>
Friend Module TestHelpers
    Friend Function ShownMain() As PhoneNumberFilesExt.frmMain
        Dim form As New PhoneNumberFilesExt.frmMain
        form.Show()
        Application.DoEvents()
        Return form
    End Function

    ''' <summary>
    ''' A control of the form by name, for those the form keeps Private.
    ''' </summary>
    Friend Function Find(Of T As Control)(ByVal form As Form, ByVal name As String) As T
        Return CType(form.Controls.Find(name, True).Single(), T)
    End Function

    ''' <summary>
    ''' Runs action; when it shows a modal form of the type named, passes that form to answer.
    ''' </summary>
    Friend Sub Answer(ByVal action As Action, ByVal typeName As String, ByVal answer As Action(Of Form))
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick,
            Sub()
                Dim shown As Form = Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(f) f.GetType().Name = typeName)
                If shown Is Nothing Then Return
                timer.Stop()
                answer(shown)
            End Sub
        timer.Start()
        Try
            action()
        Finally
            timer.Stop()
            timer.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Runs action, answers the message box it shows with its first button, and gives that box's
    ''' text ("" if none showed).
    ''' </summary>
    Friend Function MessageOf(ByVal action As Action) As String
        Dim text As String = ""
        Answer(action, "MessageBoxForm",
               Sub(box)
                   text = CStr(box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box))
                   box.Controls.OfType(Of Button).First().PerformClick()
               End Sub)
        Return text
    End Function

    ''' <summary>
    ''' A new folder for one test's files.
    ''' </summary>
    Friend Function NewFolder() As String
        Dim folder As String = Path.Combine(Path.GetTempPath(), "pnfe-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(folder)
        Return folder
    End Function

    ''' <summary>
    ''' A text file holding text, added and searched with Auto Extract.
    ''' </summary>
    Friend Sub SearchText(ByVal form As PhoneNumberFilesExt.frmMain, ByVal text As String)
        Dim file As String = Path.Combine(NewFolder(), "numbers.txt")
        IO.File.WriteAllText(file, text)
        form.addFilesToList({file})
    End Sub

    Friend Function RowTexts(ByVal list As ListView, ByVal column As Integer) As String()
        Return list.Items.Cast(Of ListViewItem).Select(Function(lvi) lvi.SubItems(column).Text).ToArray()
    End Function
End Module
