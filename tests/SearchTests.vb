Imports System.Text

''' <summary>
''' The window, adding files and the search over them.
''' </summary>
Public Class SearchTests
    <Fact>
    Public Sub WindowOpensWithItsFileImages()
        Using form = ShownMain()
            Assert.True(form.Visible)
            ' The form's image list must hold seven images once the window is shown.
            Assert.Equal(7, form.ImageList1.Images.Count)
        End Using
    End Sub

    <Fact>
    Public Sub SearchListsEachFilesNumbersAndCountsDuplicates()
        Dim folder As String = NewFolder()
        Dim first As String = Path.Combine(folder, "a.txt")
        Dim second As String = Path.Combine(folder, "b.txt")
        File.WriteAllText(first, "Call 555-123-4567 today, or 555-123-4567 again.")
        ' The second file is written as UTF-16 with its byte-order mark, so the search has to read
        ' more than one text encoding.
        File.WriteAllText(second, "Fax +44 20 7946 0958 or 555-123-4567.", Encoding.Unicode)
        Using form = ShownMain()
            ' The first path is passed twice but listed once, so the file list and lblFiles show
            ' two files.
            form.addFilesToList({first, second, first})
            Assert.Equal({"a.txt", "b.txt"}, RowTexts(form.lstFiles, 0))
            Assert.Equal("2", form.lblFiles.Text)
            ' a.txt has 555-123-4567 twice, giving one unique and one duplicate; in b.txt
            ' 555-123-4567 counts as a duplicate because a.txt already found it, and the +44
            ' number is its one unique.
            Assert.Equal({"Unique: 1, Duplicate: 1", "Unique: 1, Duplicate: 1"}, RowTexts(form.lstFiles, 2))
            Assert.Equal({"Done...", "Done..."}, RowTexts(form.lstFiles, 3))
            Assert.Equal({"555-123-4567", "+44 20 7946 0958"}, RowTexts(form.lstNumbersList, 1))
            Assert.Equal({"1", "2"}, RowTexts(form.lstNumbersList, 0))
            ' Four numbers were found in all, two of them duplicates, leaving two unique numbers
            ' in the list.
            Assert.Equal("4", form.lblTotalNumbers.Text)
            Assert.Equal("2", form.lblDuplicateNumbers.Text)
            Assert.Equal("2", form.lblUniqueNumbers.Text)
        End Using
    End Sub

    <Fact>
    Public Sub WithoutRemoveDuplicatesEveryNumberIsListed()
        Dim file As String = Path.Combine(NewFolder(), "a.txt")
        IO.File.WriteAllText(file, "555-123-4567 and 555-123-4567")
        Using form = ShownMain()
            ' With duplicate removal off, column 2 reports a plain total and every occurrence gets
            ' its own row.
            form.chkRemDups.Checked = False
            form.addFilesToList({file})
            Assert.Equal("Total Number: 2", form.lstFiles.Items(0).SubItems(2).Text)
            Assert.Equal({"555-123-4567", "555-123-4567"}, RowTexts(form.lstNumbersList, 1))
        End Using
    End Sub

    <Fact>
    Public Sub FileThatCannotBeReadGetsItsErrorInDarkRed()
        ' The path is never created, so opening it fails.
        Dim missing As String = Path.Combine(NewFolder(), "gone.txt")
        Using form = ShownMain()
            form.addFilesToList({missing})
            Dim row As ListViewItem = form.lstFiles.Items(0)
            Assert.Equal("File Format is not Supported or File is Corrupt!", row.SubItems(3).Text)
            Assert.Equal("File Couldn't be Opened!", row.SubItems(2).Text)
            Assert.Equal(Drawing.Color.DarkRed, row.ForeColor)
        End Using
    End Sub

    <Fact>
    Public Sub StopEndsTheSearchAfterTheCurrentFile()
        Dim folder As String = NewFolder()
        Dim files As String() = {Path.Combine(folder, "a.txt"), Path.Combine(folder, "b.txt")}
        For Each f In files
            File.WriteAllText(f, "555-123-4567")
        Next
        Using form = ShownMain()
            ' Without a window manager Mono leaves the window smaller than designed, with no room for the file buttons.
            form.ClientSize = New Drawing.Size(1192, 729)
            Dim atStop As Control = Nothing
            ' The status label changes once processing starts; the handler records what lies at
            ' the stop button's position in panelFiles and clicks Stop, so only the first file
            ' completes.
            AddHandler form.lblStatusPro.TextChanged,
                Sub()
                    atStop = form.panelFiles.GetChildAtPoint(form.cmdStop.Location)
                    form.cmdStop.PerformClick()
                End Sub
            form.addFilesToList(files)
            ' The processing panel must be the child at that point, so it is visible and on top
            ' while a file is processed.
            Assert.Same(form.panelProcessing, atStop)
            ' The second file keeps an empty status because the search ended before reaching it.
            Assert.Equal({"Done...", ""}, RowTexts(form.lstFiles, 3))
            Assert.False(form.panelProcessing.Visible)
            Assert.True(Find(Of Button)(form, "btnStart").Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub StartWithNoFilesOnlySaysSo()
        Using form = ShownMain()
            ' MessageOf clicks the box's first button, so the message box closes and the Start
            ' click returns.
            Dim message As String = MessageOf(Sub() Find(Of Button)(form, "btnStart").PerformClick())
            Assert.Equal("Please add files to search first.", message)
            Assert.Empty(form.lstNumbersList.Items)
        End Using
    End Sub

    <Fact>
    Public Sub PhoneNumberRule()
        Dim rule As New PhoneNumberFilesExt.PhoneNumbersClass
        Assert.Equal({"555-123-4567", "(555) 987 6543", "+44 20 7946 0958"},
                     rule.FindNumbers("Call 555-123-4567 or (555) 987 6543; fax +44 20 7946 0958").Cast(Of Match).Select(Function(m) m.Value).ToArray())
        ' Dotted version numbers, short counts, prices and a six-digit group must not match.
        Assert.Empty(rule.FindNumbers("version 1.2.3, 42 items, 3.50 each, 123-456"))
    End Sub
End Class
