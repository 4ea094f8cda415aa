' Runs a batch search for phone numbers over the files listed in lstFiles, one row at a time, and
' reports per-file and running counts. Plain-text files are loaded into txtTemp on the form's
' thread. Word, RTF, Excel, PowerPoint, Publisher and PDF files are read by startAnalyzingFiles on
' My_BgWorker while the form pumps messages and waits. The readers shown here gather text into
' WordP and hand it to extractNumbers, which marshals the matches to addNumbersToList on the
' form's thread. The current row travels in G_Lvi, and failures come back in errChk; both are read
' when the row is marked, and releaseObjects closes each file's documents so the next file starts
' with none open.
Imports System.ComponentModel
Imports System.IO
Imports Microsoft.Win32
Imports System.Runtime.InteropServices
Imports System.Text


Partial Public Class frmMain
    Inherits System.Windows.Forms.Form


#Region " Variables Declaration "

#End Region

#Region "Primary Function"
    ''' <summary>
    ''' Walks the rows of lstFiles in order on the form's thread, setting the shared per-file state
    ''' the readers use: FileToProcess, FileExtenstion, chkExt, G_Lvi and the per-file counters.
    ''' Each row ends with sub-item 3 holding "Done..." or the error text, and sub-item 2 holding
    ''' the count summary or a fallback message.
    ''' </summary>
    Private Sub initiateAnalyzingFiles()
        ' Only these two search totals are reset here. UniqueNumbersList is not cleared in this
        ' method, so a number already seen in an earlier file counts as a duplicate in a later
        ' one.
        duplicateCounter = 0
        uniqueCounter = 0

        ' Read once per batch from the registry, then combined with Word's version at the
        ' five-letter-extension check below.
        Dim chkExcelComp As Boolean = chkOfficeComp2007()
        Dim officeVersion As Integer

        FileToProcess = ""
        FileExtenstion = ""
        txtNumbers.Text = ""


        removeDuplicate = chkRemDups.Checked
        Try
            ' Starts a throwaway Word instance just to read its version, then quits it without
            ' saving. If Word can't be created, the message is shown and officeVersion stays 0,
            ' which counts as Office 11 or older at the check below.
            Dim oWordApp = CreateObject("Word.Application")
            officeVersion = oWordApp.Version
            oWordApp.Quit(False)
            oWordApp = Nothing
            Application.DoEvents()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        'process and details of lstFiles


        For Each lvi As ListViewItem In lstFiles.Items
            'get the values for lvi
            lvi.UseItemStyleForSubItems = True
            lvi.EnsureVisible()
            lvi.BackColor = Color.RoyalBlue
            lvi.ForeColor = Color.AliceBlue
            ' Sub-item 1 holds the file's path.
            FileToProcess = lvi.SubItems(1).Text
            ' Only the first three characters of the extension pick the reader, so ".doc", ".docx"
            ' and ".dot" all give ".do", and ".pdf" gives ".pd". chkExt keeps the full extension
            ' for the length test below.
            FileExtenstion = Strings.Mid(Path.GetExtension(FileToProcess), 1, 3).ToLower
            ' The background reader and extractNumbers find the row being worked on through G_Lvi,
            ' so it must be set before the worker starts.
            G_Lvi = lvi
            chkExt = Path.GetExtension(FileToProcess).ToLower
            ' Per-file counts start at zero; addNumbersToList raises them and the row's summary
            ' reads them.
            dupNumbersCount_perFile = 0
            NumbersCount_perFile = 0
            chkNumberFound = False
            lvi.SubItems(3).Text = "Processing..."
            lblStatusPro.Text = "Processing..." & lvi.Text & vbCrLf & "File : " & lvi.Index + 1 & " / " & lstFiles.Items.Count
            ' Lets the list repaint the highlight and status before a possibly long read.
            Application.DoEvents()
            ' An extension outside the six Office, RTF and PDF prefixes is read as text, so ".txt"
            ' or ".csv" lands here.
            If FileExtenstion <> ".do" And FileExtenstion <> ".rt" And FileExtenstion <> ".xl" And FileExtenstion <> ".pp" And FileExtenstion <> ".pu" And FileExtenstion <> ".pd" Then
                txtTemp.Text = ""
                Try
                    ' DetectEncoding sits inside the Try, so a missing or locked file also ends in
                    ' the error branch.
                    If DetectEncoding(FileToProcess) = "Unicode" Then
                        txtTemp.LoadFile(FileToProcess, RichTextBoxStreamType.UnicodePlainText)
                    Else
                        txtTemp.LoadFile(FileToProcess, RichTextBoxStreamType.PlainText)
                    End If

                Catch ex As Exception
                    errChk = True
                    lvi.SubItems(3).Text = "File Format is not Supported or File is Corrupt!"
                    ' Jumps past extraction. errChk makes the row red at markFile.
                    GoTo markFile
                End Try
                Try
                    With txtTemp
                        ' Extraction runs on this thread, so extractNumbers calls addNumbersToList
                        ' directly.
                        extractNumbers(.Text)
                    End With
                    If removeDuplicate Then
                        G_Lvi.SubItems(2).Text = "Unique: " & NumbersCount_perFile & ", Duplicate: " & dupNumbersCount_perFile
                    Else
                        G_Lvi.SubItems(2).Text = "Total Number: " & NumbersCount_perFile
                    End If

                Catch ex As Exception
                    ' If extraction throws part-way, the summary still shows what was counted
                    ' before the failure, and the row is still marked done unless errChk was set.
                    If removeDuplicate Then
                        G_Lvi.SubItems(2).Text = "Unique: " & NumbersCount_perFile & ", Duplicate: " & dupNumbersCount_perFile
                    Else
                        G_Lvi.SubItems(2).Text = "Total Number: " & NumbersCount_perFile
                    End If
                End Try

            Else
                If chkExcelComp = False And officeVersion <= 11 Then
                    ' Five characters means a dot plus four letters, e.g. ".docx". With Office 11
                    ' or older and no compatibility pack, such files are skipped. Like a file that
                    ' can't be read, the row keeps this message and is marked at markFile.
                    If chkExt.Length = 5 And chkExt <> ".html" Then
                        lvi.SubItems(3).Text = "Office Compatibility Pack for 2007 is NOT Installed..."
                        errChk = True
                        GoTo markFile
                    End If
                End If
                Try
                    ' startAnalyzingFiles runs on the worker's thread. This thread pumps messages
                    ' until IsBusy drops, which keeps the form live and lets the worker's Invoke
                    ' calls through. Waiting here also keeps the next RunWorkerAsync from finding
                    ' the worker still busy, which would throw.
                    My_BgWorker.RunWorkerAsync()
                    Do While My_BgWorker.IsBusy
                        Application.DoEvents()
                    Loop
                    If removeDuplicate Then
                        G_Lvi.SubItems(2).Text = "Unique: " & NumbersCount_perFile & ", Duplicate: " & dupNumbersCount_perFile
                    Else
                        G_Lvi.SubItems(2).Text = "Total Number: " & NumbersCount_perFile
                    End If

                Catch ex As Exception
                    If removeDuplicate Then
                        G_Lvi.SubItems(2).Text = "Unique: " & NumbersCount_perFile & ", Duplicate: " & dupNumbersCount_perFile
                    Else
                        G_Lvi.SubItems(2).Text = "Total Number: " & NumbersCount_perFile
                    End If
                End Try

            End If
markFile:
            ' errChk is set by the error paths above or by a reader on the worker, and it is
            ' cleared here so it affects only this row. On success the status is overwritten with
            ' "Done...", while on failure the error message stays.
            If errChk = False Then
                lvi.SubItems(3).Text = "Done..."

                lvi.ForeColor = Color.RoyalBlue
            Else
                lvi.ForeColor = Color.DarkRed
                errChk = False
            End If

            ' A row with no count summary gets a fallback: an error row gets "File Couldn't be
            ' Opened!", and a finished row gets "Phone Numbers not Found!".
            If lvi.SubItems(3).Text <> "Done..." And lvi.SubItems(2).Text = "" Then
                lvi.SubItems(2).Text = "File Couldn't be Opened!"
            ElseIf lvi.SubItems(3).Text = "Done..." And lvi.SubItems(2).Text = "" Then
                lvi.SubItems(2).Text = "Phone Numbers not Found!"
            End If
            lvi.BackColor = Color.Transparent
            ' stopPro is read only after the current row is fully marked, so a stop takes effect
            ' between files.
            If stopPro = True Then
                Exit For
            End If
            Application.DoEvents()
        Next

        ' Closes whatever the last file left open; the application instances themselves are not
        ' quit here.
        releaseObjects()
        onOffPanelWhileProcessing(True)
    End Sub

    ''' <summary>
    ''' Dispatches on the same three-character prefix set in initiateAnalyzingFiles, so ".do" and
    ''' ".rt" both go to Word. Runs on the worker's thread.
    ''' </summary>
    Private Sub startAnalyzingFiles()
        If FileExtenstion = ".do" Or FileExtenstion = ".rt" Then
            openWordFiles()
        ElseIf FileExtenstion = ".xl" Then
            openExcelFiles()
        ElseIf FileExtenstion = ".pd" Then
            openAndCountPdfFiles()
        ElseIf FileExtenstion = ".pp" Then
            openPowerPointFiles()
        ElseIf FileExtenstion = ".pu" Then
            openAndCountPublisherFiles()
        End If
        ' A file whose search failed is closed here too, not left open until the batch ends.
        releaseObjects()
    End Sub

    ''' <summary>
    ''' Reuses oWord across files and creates a hidden Word instance with alerts off only when
    ''' probing the existing one throws. This covers both the first file and an instance that has
    ''' gone away.
    ''' </summary>
    Private Sub openWordFiles()

        resetCounters()
        Try
            Dim oDoc As Object = Nothing
            Dim wordWindowCount As Integer
            Try
                wordWindowCount = oWord.Windows.Count
            Catch ex As Exception
                oWord = CreateObject("Word.Application")
                oWord.DisplayAlerts = 0
                oWord.Visible = False
            End Try

            Dim tempWindowCount As Integer
            Try
                tempWindowCount = oDocTemp.Windows.Count
            Catch ex As Exception
                oDocTemp = CreateObject("Word.Application")
                oDocTemp.Visible = False
            End Try

            oWord.Visible = False
            Dim oldWord As Boolean

            ' Word 11 or older uses Documents.Open, and newer versions use OpenNoRepairDialog. If
            ' that call throws, the file is tried once more with Documents.Open, and a failure
            ' there goes to the outer Catch. Format 0 lets Word detect the format, and 65001 is
            ' the UTF-8 code page for text it must decode.
            Try
                oldWord = oWord.Version <= 11
                If oldWord = True Then
                    oDoc = oWord.Documents.Open(FileName:=FileToProcess, ConfirmConversions:=False, ReadOnly:=False, AddToRecentFiles:=False, PasswordDocument:="", PasswordTemplate:="", Revert:=False, WritePasswordDocument:="", WritePasswordTemplate:="", Format:=0, Encoding:=65001, OpenAndRepair:=False)
                Else
                    oDoc = oWord.Documents.OpenNoRepairDialog(FileName:=FileToProcess, ConfirmConversions:=False, ReadOnly:=False, AddToRecentFiles:=False, PasswordDocument:="", PasswordTemplate:="", Revert:=False, WritePasswordDocument:="", WritePasswordTemplate:="", Format:=0, Encoding:=65001, OpenAndRepair:=False)
                End If

            Catch ex As Exception
                oDoc = oWord.Documents.Open(FileName:=FileToProcess, ConfirmConversions:=False, ReadOnly:=False, AddToRecentFiles:=False, PasswordDocument:="", PasswordTemplate:="", Revert:=False, WritePasswordDocument:="", WritePasswordTemplate:="", Format:=0, Encoding:=65001, OpenAndRepair:=False)
            End Try


            ' Spelling and grammar display are off while the text is read and turned back on
            ' afterwards. If countWordFiles throws they stay off, but startAnalyzingFiles still
            ' closes the document.
            oDoc.ShowGrammaticalErrors = False
            oDoc.ShowSpellingErrors = False

            countWordFiles()

            oDoc.ShowGrammaticalErrors = True
            oDoc.ShowSpellingErrors = True
            ' Closes the document before the next file opens, so that file's ActiveDocument is the
            ' one it opened.
            releaseObjects()
            oDoc = Nothing

        Catch ex As Exception
            ' The error text replaces the row's status, and errChk tells initiateAnalyzingFiles to
            ' keep it and mark the row red.
            Call SetText(lstFiles, G_Lvi.SubItems(3), ex.Message)
            errChk = True
        End Try

    End Sub

    ''' <summary>
    ''' Reads from ActiveDocument, the file openWordFiles just opened, and builds one string so the
    ''' matcher runs once per document.
    ''' </summary>
    Private Sub countWordFiles()
        ' The body, then the parts that the "Text" tab's options choose.
        With oWord.ActiveDocument
            WordP = .Content.Text
            If chkComment.Checked = True Then WordP = WordP & rangesText(.Comments)
            If chkFootNote.Checked = True Then WordP = WordP & rangesText(.Footnotes)
            If chkEndNote.Checked = True Then WordP = WordP & rangesText(.Endnotes)
            If chkTextFrame.Checked = True Then
                For Each oShape As Object In .Shapes
                    If oShape.TextFrame.HasText Then WordP = WordP & " " & oShape.TextFrame.TextRange.Text
                Next
            End If
            For Each oSection As Object In .Sections
                If chkHeader.Checked = True Then WordP = WordP & rangesText(oSection.Headers)
                If chkFooter.Checked = True Then WordP = WordP & rangesText(oSection.Footers)
            Next
        End With
        SetText(lstFiles, G_Lvi.SubItems(3), "Searching Document...")
        ' Empty text skips the matcher, and WordP is cleared afterwards so no text carries into
        ' the next file.
        If WordP <> "" Then extractNumbers(WordP)
        WordP = ""
    End Sub

    ''' <summary>
    ''' The text of each item's range in a Word collection (comments, notes, headers, footers).
    ''' </summary>
    Private Function rangesText(ByVal oParts As Object) As String
        Dim text As String = ""
        For Each oPart As Object In oParts
            ' Each part is prefixed with a space so text from neighbouring parts can't run
            ' together: a body ending in "555" followed by a comment "1234" stays "555 1234", not
            ' "5551234". An empty collection gives "".
            text = text & " " & oPart.Range.Text
        Next
        Return text
    End Function

    ''' <summary>
    ''' Opens the file with PdfPig and searches page by page, joining each page's words with single
    ''' spaces, so a number split across two pages is never joined. oPDF stays set until
    ''' releaseObjects disposes it, which startAnalyzingFiles also does if a page read throws.
    ''' </summary>
    Private Sub openAndCountPdfFiles()
        resetCounters()
        Try
            oPDF = UglyToad.PdfPig.PdfDocument.Open(FileToProcess)
            For Each oPage As UglyToad.PdfPig.Content.Page In oPDF.GetPages()
                WordP = String.Join(" ", oPage.GetWords().Select(Function(w) w.Text))
                SetText(lstFiles, G_Lvi.SubItems(3), "Searching Page..." & oPage.Number)
                If WordP <> "" Then extractNumbers(WordP)
                WordP = ""
            Next
            releaseObjects()
        Catch ex As Exception
            SetText(lstFiles, G_Lvi.SubItems(3), ex.Message)
            errChk = True
        End Try
    End Sub

    ''' <summary>
    ''' Collects the text of every shape with a text frame on every page into WordP and searches it
    ''' once. WordP is appended to, so this relies on resetCounters having emptied it.
    ''' </summary>
    Private Sub openAndCountPublisherFiles()
        resetCounters()
        Try
            ' Like PowerPoint, one Publisher instance is created once and reused across files.
            If oPub Is Nothing Then
                oPub = CreateObject("Publisher.Application")
            End If
            Dim oPubDoc As Object = oPub.Open(FileToProcess, True)
            For Each oPage As Object In oPubDoc.Pages
                For Each oShape As Object In oPage.Shapes
                    If oShape.HasTextFrame Then WordP = WordP & " " & oShape.TextFrame.TextRange.Text
                Next
            Next
            SetText(lstFiles, G_Lvi.SubItems(3), "Searching Publication...")
            If WordP <> "" Then extractNumbers(WordP)
            WordP = ""
            releaseObjects()
        Catch ex As Exception
            SetText(lstFiles, G_Lvi.SubItems(3), ex.Message)
            errChk = True
        End Try
    End Sub

    ''' <summary>
    ''' Raised by RunWorkerAsync in initiateAnalyzingFiles, so all non-text reading happens here,
    ''' off the form's thread.
    ''' </summary>
    Private Sub My_BgWorker_DoWork(ByVal sender As Object, ByVal e As DoWorkEventArgs) Handles My_BgWorker.DoWork
        startAnalyzingFiles()
    End Sub

#End Region

#Region "Helpers"
    ''' <summary>
    ''' Gives the matches of PhoneNumbersClass in text to lstNumbersList, on the form's thread.
    ''' </summary>
    Private Sub extractNumbers(ByVal text As String)
        ' A new PhoneNumbersClass is made for each call. Invoke blocks until the form's thread has
        ' added the matches, so the per-file counts are final when the reader returns. That thread
        ' is free to run the call because it pumps messages while waiting on the worker.
        Dim PN As New PhoneNumbersClass
        Dim matches As MatchCollection = PN.FindNumbers(text)
        If lstNumbersList.InvokeRequired Then
            lstNumbersList.Invoke(New AddIteminList(AddressOf addNumbersToList), lstNumbersList, matches)
        Else
            addNumbersToList(lstNumbersList, matches)
        End If
    End Sub

    ''' <summary>
    ''' Counts each match for the file and the search, and lists it unless removeDuplicate holds
    ''' it back as already found; the filter may hold it back too.
    ''' </summary>
    Private Sub addNumbersToList(ByVal des_ctrl As Object, ByVal matches As MatchCollection)
        ' Example with removeDuplicate on, an empty UniqueNumbersList and matches A, B, A: A and B
        ' are new, so uniqueCounter is 2 and both are listed. The second A raises its count to 2
        ' and the duplicate counters, then is skipped, leaving NumbersCount_perFile at 2,
        ' dupNumbersCount_perFile at 1 and three entries in AllNumbersList. With removeDuplicate
        ' off, the second A is listed too and NumbersCount_perFile is 3.
        For Each oMatch As Match In matches
            ' Every match goes to AllNumbersList, so its count is the total found, repeats
            ' included.
            AllNumbersList.Add(oMatch.Value)
            If UniqueNumbersList.ContainsKey(oMatch.Value) Then
                UniqueNumbersList(oMatch.Value) += 1
                duplicateCounter += 1
                AlldupNumbersCount += 1
                If removeDuplicate Then
                    dupNumbersCount_perFile += 1
                    Continue For
                End If
            Else
                UniqueNumbersList.Add(oMatch.Value, 1)
                uniqueCounter += 1
            End If
            NumbersCount_perFile += 1
            listNumber(oMatch.Value)
        Next
        ' The labels are refreshed once per batch of matches, not once per match.
        showCounts()
    End Sub

    ''' <summary>
    ''' Shows the search's total, duplicate and unique counts on the status bar.
    ''' </summary>
    Private Sub showCounts()
        lblTotalNumbers.Text = AllNumbersList.Count
        lblDuplicateNumbers.Text = AlldupNumbersCount
        lblUniqueNumbers.Text = uniqueCounter
    End Sub

    ''' <summary>
    ''' Sets a list row's sub-item text from any thread.
    ''' </summary>
    Private Sub SetText(ByVal iControl As Object, ByVal subItem As Object, ByVal text As String)
        ' Called from the worker's thread, this re-invokes itself on the control's thread, where
        ' InvokeRequired is false and the text is set.
        If iControl.InvokeRequired Then
            iControl.Invoke(New SetControlText(AddressOf SetText), iControl, subItem, text)
        Else
            subItem.Text = text
        End If
    End Sub

    ''' <summary>
    ''' "Unicode" for a UTF-16 (little-endian) file, "Default" for any other.
    ''' </summary>
    Private Function DetectEncoding(ByVal fileName As String) As String
        ' Only the first two bytes are read, and FF FE is the UTF-16 little-endian byte-order
        ' mark. A file under two bytes, a big-endian mark or a UTF-8 mark all give "Default". A
        ' missing file throws to the caller.
        Dim bom(1) As Byte
        Using fs As New FileStream(fileName, FileMode.Open, FileAccess.Read)
            If fs.Read(bom, 0, 2) = 2 AndAlso bom(0) = &HFF AndAlso bom(1) = &HFE Then Return "Unicode"
        End Using
        Return "Default"
    End Function

    ''' <summary>
    ''' Whether the Office 2007 Compatibility Pack is installed (its uninstall key).
    ''' </summary>
    Private Function chkOfficeComp2007() As Boolean
        ' OpenSubKey gives Nothing when the key is absent, so the result is then False; Using
        ' disposes the key when it is found.
        Using key As RegistryKey = Registry.LocalMachine.OpenSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\Uninstall\{90120000-0020-0409-0000-0000000FF1CE}")
            Return key IsNot Nothing
        End Using
    End Function

    ''' <summary>
    ''' Clears the shared text buffers and counters at the start of each reader, so WordP, which the
    ''' Publisher reader builds by appending, starts empty.
    ''' </summary>
    Private Sub resetCounters()
        WordP = ""
        LineP = ""
        PageP = ""
        CharsSpP = ""
        CharsP = ""
        delWords = 0
        delLines = 0
        delPages = 0
        delChars = 0
        delCharsSp = 0
        delAmount = 0
    End Sub

    ''' <summary>
    ''' Closes, without saving, what the current file opened; the applications stay for the next file.
    ''' </summary>
    Private Sub releaseObjects()
        ' COM collections are 1-based, so the first item is closed until the count reaches 0. A
        ' single Try covers every step, so an exception stops the steps after it and nothing is
        ' reported.
        Try
            If oWord IsNot Nothing Then
                Do While oWord.Documents.Count > 0
                    oWord.Documents(1).Close(SaveChanges:=False)
                Loop
            End If
            If oExcel IsNot Nothing Then
                Do While oExcel.Workbooks.Count > 0
                    oExcel.Workbooks(1).Close(SaveChanges:=False)
                Loop
            End If
            If oPPT IsNot Nothing Then
                Do While oPPT.Presentations.Count > 0
                    oPPT.Presentations(1).Close()
                Loop
            End If
            If oPub IsNot Nothing Then
                Do While oPub.Documents.Count > 0
                    oPub.Documents(1).Close()
                Loop
            End If
            If oPDF IsNot Nothing Then
                oPDF.Dispose()
                oPDF = Nothing
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' False shows panelProcessing and locks the file and start controls; True undoes it.
    ''' </summary>
    Private Sub onOffPanelWhileProcessing(ByVal done As Boolean)
        ' BringToFront runs in both cases; when done is True the panel is hidden anyway.
        panelProcessing.Visible = Not done
        panelProcessing.BringToFront()
        btnAddFiles.Enabled = done
        btnAddFolder.Enabled = done
        btnClearFiles.Enabled = done
        btnStart.Enabled = done
        mnuMain.Enabled = done
        ToolStrip2.Enabled = done
    End Sub

#End Region

End Class
