Imports System.Reflection

''' <summary>
''' Adding a folder's files, removing files.
''' </summary>
Public Class FileListTests
    ''' <summary>
    ''' Loads folder through the Show Files Options panel as set by choose; gives the rows' paths
    ''' below folder.
    ''' </summary>
    Private Shared Function Loaded(ByVal folder As String, ByVal choose As Action(Of PhoneNumberFilesExt.frmMain)) As String()
        ' Each call gets a form from ShownMain and disposes it at the end. The folder is set up as
        ' if chosen in the panel, with chkAuto unchecked.
        Using form = ShownMain()
            form.chkAuto.Checked = False
            form.panelSearchDir.Visible = True
            form.lblSelectedDir.Text = folder
            ' choose runs after the panel is prepared and before Load is clicked, so its option
            ' changes apply to this load only.
            choose(form)
            form.btnLoadFiles.PerformClick()
            Assert.False(form.panelSearchDir.Visible)
            ' After a load the panel must close, and lblFiles must show the number of rows.
            Assert.Equal(form.lstFiles.Items.Count.ToString, form.lblFiles.Text)
            ' Column 1 holds each file's full path. Substring(folder.Length + 1) drops the folder
            ' and one separator: with folder "/t/f", "/t/f/sub/d.txt" gives "sub/d.txt". This only
            ' works while every listed path starts with folder.
            Return RowTexts(form.lstFiles, 1).Select(Function(p) p.Substring(folder.Length + 1)).ToArray()
        End Using
    End Function

    <Fact>
    Public Sub FolderLoadsTheChosenFiles()
        Dim folder As String = NewFolder()
        Directory.CreateDirectory(Path.Combine(folder, "sub"))
        ' These are five empty files, and only e.xyz has a type that no default setting is
        ' expected to load.
        For Each name In {"a.txt", "b.docx", "c.pdf", "e.xyz", Path.Combine("sub", "d.txt")}
            File.WriteAllText(Path.Combine(folder, name), "")
        Next
        Dim inSub As String = Path.Combine("sub", "d.txt")
        ' An empty choose keeps the defaults, which are expected to load every known type,
        ' searching subfolders as well.
        Assert.Equal({"a.txt", "b.docx", "c.pdf", inSub}, Loaded(folder, Sub(form) Return))
        ' Turning off all types and turning on text files leaves only the two .txt files, one of
        ' which is in the subfolder.
        Assert.Equal({"a.txt", inSub}, Loaded(folder, Sub(form)
                                                           form.chkAllFilesSerOn.Checked = False
                                                           form.chkTextFiles.Checked = True
                                                       End Sub))
        ' With optNativeDirectory the subfolder is not searched, so sub/d.txt drops out.
        Assert.Equal({"a.txt", "b.docx", "c.pdf"}, Loaded(folder, Sub(form) form.optNativeDirectory.Checked = True))
        Assert.Equal({"c.pdf"}, Loaded(folder, Sub(form)
                                                   form.chkLoadOnly.Checked = True
                                                   form.cmbLoadOnly.Text = "*.pdf"
                                               End Sub))
    End Sub

    <Fact>
    Public Sub FolderWithNoMatchingFileAddsNothingAndSaysSo()
        Dim folder As String = NewFolder()
        File.WriteAllText(Path.Combine(folder, "e.xyz"), "")
        Using form = ShownMain()
            ' This calls addFolderToList directly with a *.txt pattern. The folder holds only
            ' e.xyz, so the message is expected and no row is added.
            Dim message As String = MessageOf(Sub() form.addFolderToList(folder, {"*.txt"}, SearchOption.AllDirectories))
            Assert.Equal("No files of the chosen types were found in this folder.", message)
            Assert.Empty(form.lstFiles.Items)
        End Using
    End Sub

    <Fact>
    Public Sub DeleteKeyRemovesTheSelectedRowsAndClearRemovesAll()
        Using form = ShownMain()
            form.chkAuto.Checked = False
            form.addFilesToList({"/x/a.txt", "/x/b.txt", "/x/c.txt"})
            form.lstFiles.Items(0).Selected = True
            form.lstFiles.Items(2).Selected = True
            ' OnKeyDown is protected, so it is invoked through reflection to deliver a Delete key
            ' to the list without a real keypress. Rows 0 and 2 are selected, so only b.txt should
            ' remain.
            GetType(Control).GetMethod("OnKeyDown", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(form.lstFiles, {New KeyEventArgs(Keys.Delete)})
            ' Column 0 holds the bare file name.
            Assert.Equal({"b.txt"}, RowTexts(form.lstFiles, 0))
            Assert.Equal("1", form.lblFiles.Text)
            Find(Of Button)(form, "btnClearFiles").PerformClick()
            Assert.Empty(form.lstFiles.Items)
            Assert.Equal("0", form.lblFiles.Text)
        End Using
    End Sub
End Class
