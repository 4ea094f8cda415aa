' Opens the file named by FileToProcess in Excel or PowerPoint through late-bound automation,
' gathers the text of each sheet or slide and hands it to extractNumbers. For Excel, each sheet is
' exported to a text file in the common application data folder. That export is read back, with
' shape text added first when chkTextFrame is checked, and then deleted. For PowerPoint, shape
' text is joined per slide and, when chkOtherSlides is checked, per master. WordP is the shared
' buffer that is filled, passed on and cleared for each sheet or slide, while progress and errors
' go to subitem 3 of G_Lvi through SetText, with errChk set on failure.
Imports System.IO
Imports System.Threading
Imports System.Globalization
Partial Public Class frmMain
    Inherits Form

    Private Sub openExcelFiles()
        resetCounters()
        '------------------------------------------------------------------------------'
        Dim thread_culture As Globalization.CultureInfo
        ' The caller's culture is saved and the thread is switched to en-US for the automation
        ' calls, then restored on both the success path and the error path below.
        thread_culture = Thread.CurrentThread.CurrentCulture
        Thread.CurrentThread.CurrentCulture = New CultureInfo("en-US")
        '------------------------------------------------------------------------------'
        Try
            If oExcel Is Nothing Then
                ' The Excel instance is created only when oExcel is not already held, so the
                ' alert, remote-request and visibility settings are applied at creation and not
                ' again for later files.
                oExcel = CreateObject("Excel.Application")
                oExcel.IgnoreRemoteRequests = True
                oExcel.DisplayAlerts = False
                oExcel.Visible = False
            End If
            oExcel.UserControl = True
            oExcel.Workbooks.Open(Filename:=FileToProcess, Password:="", ReadOnly:=False) 'True - does not create recent files, False - creates recent files(used to unlock locked files)
            ' Sheets are searched only when opening left an active window; otherwise the workbook
            ' is released with nothing searched.
            If Not oExcel.ActiveWindow Is Nothing Then countExcelFiles()
            releaseObjects()
            Thread.CurrentThread.CurrentCulture = thread_culture ' must reverse, DO NOT DELETE
        Catch ex As Exception
            ' The exception text replaces the status in subitem 3, and errChk marks this file as
            ' failed.
            SetText(lstFiles, G_Lvi.SubItems(3), ex.Message) ' error message
            errChk = True
            Thread.CurrentThread.CurrentCulture = thread_culture ' must reverse, DO NOT DELETE
        End Try
    End Sub
    ''' <summary>
    ''' Works on oExcel.ActiveWorkbook, so it relies on openExcelFiles having just opened the
    ''' workbook.
    ''' </summary>
    Private Sub countExcelFiles()
        Dim oShape As Object
        Dim i As Integer
        '----------'
        Dim StrPath As String
        Dim strTemp1 As String
        Dim intCount As Integer
        Dim strXLS As String
        Dim strFName As String
        Dim intSheets As Integer
        Dim strError As String = ""
        '----------'
        StrPath = Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData)
        strTemp1 = StrPath & "\temp1.txt"
        intCount = 1    ' Initialize the variable.
        strFName = ""   ' Initialize the variable.
        '----------'
        intSheets = oExcel.ActiveWorkbook.Sheets.Count
        '----------'
        For s = 1 To intSheets
            WordP = ""
            ' For a sheet named Data the export is Data.txt in that folder, and if that exists the
            ' loop below tries Data1.txt, Data2.txt and so on until a free name is found.
            strXLS = StrPath & "\" & oExcel.Sheets(s).Name & ".txt"
            Try
                intCount = 1    ' Initialize the variable.
                strFName = strXLS.Replace(".txt", "")
                Do While System.IO.File.Exists(strXLS) = True
                    strXLS = strFName & intCount.ToString() & ".txt"
                    intCount += 1
                Loop
                '---------------------------------------------------------------------'
                oExcel.Sheets(s).SaveAs(Filename:=strXLS, FileFormat:=42, CreateBackup:=False)
                '------------------------------------------------------'
                intCount = 1
                Try
                    ' A leftover temp1 file is deleted first, and a failed delete is ignored. If
                    ' the file still exists, the loop tries temp11.txt, then temp12.txt, since
                    ' strFName keeps the "temp1" stem.
                    If System.IO.File.Exists(strTemp1) Then System.IO.File.Delete(strTemp1)     ' Delete the file.
                Catch fileEx As Exception
                End Try
                strFName = strTemp1.Replace(".txt", "")
                Do While System.IO.File.Exists(strTemp1) = True
                    strTemp1 = strFName & intCount.ToString() & ".txt"
                    intCount += 1
                Loop
                '------------------------------------------------------'
                oExcel.Sheets(s).SaveAs(Filename:=strTemp1, FileFormat:=42, CreateBackup:=False)
                '------------------------------------------------------'
            Catch ex As Exception
                ' A sheet that can't be saved as text, such as a chart sheet, has no export to read
                ' below; its error is shown for the file once every sheet has been searched.
                strError = ex.Message
            End Try
            '-------------------------------------------------'
            If chkTextFrame.Checked = True Then
                ' Shapes of type 1 or 17 add their text frame, while types 24 and 21 add the text
                ' of each group item.
                For Each oShape In oExcel.Sheets(s).Shapes
                    If (oShape.Type = 1) Or (oShape.Type = 17) Then WordP = WordP & " " & oShape.TextFrame.Characters.Text
                    If oShape.Type = 24 Then
                        For i = 1 To oShape.GroupItems.Count
                            WordP = WordP & " " & oShape.GroupItems.Item(i).TextEffect.Text
                        Next
                    End If
                    If oShape.Type = 21 Then
                        For i = 1 To oShape.GroupItems.Count
                            WordP = WordP & " " & oShape.GroupItems.Item(i).TextFrame.Characters.Text
                        Next
                    End If
                Next
            End If
            '-------------------------------------------------'
            If System.IO.File.Exists(strXLS) Then
                Dim fs1 As FileStream
                fs1 = New FileStream(strXLS, FileMode.Open, FileAccess.Read)
                Dim sr1 As StreamReader
                sr1 = New StreamReader(fs1)
                ' The sheet's exported text is appended after any shape text gathered above.
                WordP = WordP & " " & sr1.ReadToEnd
                sr1.Close()
                fs1.Close()
                fs1 = Nothing
                sr1 = Nothing
                System.IO.File.Delete(strXLS) ' the export is read, so it is not left in the shared folder
            End If
            '-------------------------------------------------'
            SetText(lstFiles, G_Lvi.SubItems(3), "Searching Sheet..." & s)
            ' WordP goes to extractNumbers once per sheet and is then cleared so the next sheet
            ' starts empty.
            If WordP <> Nothing And WordP <> "" Then extractNumbers(WordP)
            WordP = ""
        Next 's
        ' Only the last sheet error is kept, and it is shown after every sheet has been tried.
        If strError <> "" Then
            SetText(lstFiles, G_Lvi.SubItems(3), strError)
            errChk = True
        End If
    End Sub
    Private Sub openPowerPointFiles()
        Dim p As Integer
        Dim oSDoc As Object = Nothing
        resetCounters()
        '------------------------------------------------------------------------------'
        Try
            If oPPT Is Nothing Then
                oPPT = CreateObject("Powerpoint.Application")
            End If
            oSDoc = oPPT.Presentations.Open(FileToProcess, -1, 0, 0)
            '------------------------------------------------------'
            With oSDoc
                ' Each slide has its own Try, so a failing slide is skipped silently and the rest
                ' are still searched.
                For p = 1 To .Slides.Count
                    Try
                        countPowerPointFiles(.Slides(p))
                    Catch ex As Exception
                    End Try
                Next

                ' Masters are searched only when chkOtherSlides is checked, and the title master
                ' only when the presentation has one.
                If chkOtherSlides.Checked = True Then
                    Try
                        countPowerPointFiles(.SlideMaster)
                    Catch ex As Exception
                    End Try
                    Try
                        countPowerPointFiles(.NotesMaster)
                    Catch ex As Exception
                    End Try
                    Try
                        countPowerPointFiles(.HandoutMaster)
                    Catch ex As Exception
                    End Try
                    Try
                        If .HasTitleMaster Then countPowerPointFiles(.TitleMaster)
                    Catch ex As Exception
                    End Try
                End If
            End With
            '------------------------------------------------------'
            releaseObjects()
        Catch ex As Exception ' error message
            ' Reached when opening fails or anything outside the inner Try blocks throws; in that
            ' case releaseObjects above is not called.
            SetText(lstFiles, G_Lvi.SubItems(3), ex.Message)
            errChk = True
        End Try
    End Sub
    ''' <summary>
    ''' Searches the text of one slide or master (its shapes' text frames).
    ''' </summary>
    Private Sub countPowerPointFiles(ByVal oSlide As Object)
        ' A shape contributes only when it has a text frame that holds text.
        For Each oShape As Object In oSlide.Shapes
            If oShape.HasTextFrame Then
                If oShape.TextFrame.HasText Then WordP = WordP & " " & oShape.TextFrame.TextRange.Text
            End If
        Next
        SetText(lstFiles, G_Lvi.SubItems(3), "Searching Slide...")
        ' extractNumbers runs once per slide or master with that one's text, and WordP is then
        ' cleared for the next call.
        If WordP <> "" Then extractNumbers(WordP)
        WordP = ""
    End Sub
End Class
