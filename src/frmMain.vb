<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' AllNumbersList keeps every number found, repeats included, in the order they were added.
    ''' UniqueNumbersList is keyed by number, so each number appears in it once. clearNumbers
    ''' replaces both, and showNumbers reads one or the other depending on removeDuplicate.
    ''' </summary>
    Private AllNumbersList As List(Of String)
    Private UniqueNumbersList As Dictionary(Of String, Integer)
    Dim arrMain() As String
    Dim chkNumberFound As Boolean
    ''' <summary>
    ''' When True, showNumbers lists each key of UniqueNumbersList once instead of walking
    ''' AllNumbersList.
    ''' </summary>
    Dim removeDuplicate As Boolean
    Dim oWord As Object
    Dim chkExt As String
    Dim oExcel As Object
    Dim oPPT As Object
    Dim oPDF As Object
    Dim oPub As Object

    Private m_SortingColumn As ColumnHeader

    Dim delWords As Double
    Dim delLines As Double
    Dim delPages As Double
    Dim delChars As Double
    Dim delCharsSp As Double
    Dim delAmount As Double
    Dim chkOffice As Boolean
    Dim errChk As Boolean
    ''' <summary>
    ''' btnStart_Click sets this to False before each search and cmdStop_Click sets it to True.
    ''' </summary>
    Dim stopPro As Boolean       'variable for stoping the process

    'for MS Offices and PDF File **************************************************
    Dim WordP As String
    Dim LineP As String
    Dim PageP As String
    Dim CharsSpP As String
    Dim CharsP As String
    ' variable for showing total in status Bar

    Dim totWord As Double
    Dim totLine As Double
    Dim totPage As Double
    Dim totChar As Double
    Dim totChars As Double
    Dim AlldupNumbersCount As Long
    Dim NumbersCount_perFile As Long
    Dim dupNumbersCount_perFile As Long
    Dim strFileNames() As String
    Dim FileToProcess As String
    Dim FileExtenstion As String
    Dim G_Lvi As ListViewItem
    Dim oDocTemp As Object
    Dim procName As System.Diagnostics.Process()
    ''' <summary>
    ''' duplicateCounter and uniqueCounter are zeroed by clearNumbers together with
    ''' AlldupNumbersCount.
    ''' </summary>
    Dim procCount, duplicateCounter, uniqueCounter As Integer

    ''' <summary>
    ''' Counts the numbers the filter held back during the latest showNumbers pass, which starts it
    ''' again at zero.
    ''' </summary>
    Dim filterCount As Integer
    Dim frmLogIn As loginForm
    Dim source As String

    ''' <summary>
    ''' Container the designer uses for components that need disposing along with the form.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    Friend WithEvents cmdSaveReport As System.Windows.Forms.ToolStripButton
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents My_BgWorker As System.ComponentModel.BackgroundWorker

#Region "File list"
    ''' <summary>
    ''' Until clearNumbers runs, both number collections are Nothing, and handlers such as
    ''' mnuRemoveDuplicates_Click or showNumbers would fail on them.
    ''' </summary>
    Private Sub frmMain_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        clearNumbers()
    End Sub

    ''' <summary>
    ''' The file name patterns that a file type box lists in its text, e.g. "Excel Files (XLS/XLSX/XLSM)".
    ''' </summary>
    Private Shared Function typePatterns(ByVal typeBox As CheckBox) As String()
        ' For "Excel Files (XLS/XLSX/XLSM)" the text after "(" is "XLS/XLSX/XLSM)". Trimming the
        ' ")" and splitting on "/" gives "*.xls", "*.xlsx" and "*.xlsm". If the text has no "(",
        ' IndexOf returns -1, so the whole text is split.
        Dim extensions As String = typeBox.Text.Substring(typeBox.Text.IndexOf("(") + 1).TrimEnd(")"c)
        Return extensions.Split("/"c).Select(Function(ext) "*." & ext.ToLower).ToArray()
    End Function

    ''' <summary>
    ''' The patterns of every supported file type, or of the checked type boxes only.
    ''' </summary>
    Private Function supportedPatterns(Optional ByVal checkedOnly As Boolean = False) As String()
        Dim typeBoxes As CheckBox() = {chkWordFiles, chkExcelFiles, chkPowerpointFiles, chkPublisherFiles, chkPDFFiles, chkTextFiles}
        ' With checkedOnly False every box passes the Where test. With it True and no box checked,
        ' the result is empty, and addFolderToList then finds nothing and says so. Patterns come
        ' out in the order of the boxes in the array.
        Return typeBoxes.Where(Function(box) box.Checked OrElse Not checkedOnly).SelectMany(AddressOf typePatterns).ToArray()
    End Function

    Private Sub btnAddFiles_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnAddFiles.Click, tlsAddFiles.Click, mnuAddFiles.Click
        OpenFileDialog1.FileName = ""
        ' This yields a filter such as "Supported Files|*.doc;*.docx;...|All Files|*.*", where the
        ' first entry covers every supported type whether or not its box is checked.
        OpenFileDialog1.Filter = "Supported Files|" & String.Join(";", supportedPatterns()) & "|All Files|*.*"
        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then addFilesToList(OpenFileDialog1.FileNames)
    End Sub

    ''' <summary>
    ''' Lists each file not yet listed (name, path, numbers found, status), then starts the search
    ''' when Auto Extract is checked.
    ''' </summary>
    Friend Sub addFilesToList(ByVal fileNames As IEnumerable(Of String))
        ' Files are matched by full path, taken from column 1. HashSet.Add returns False for a
        ' path already in the list or repeated within the same batch, so neither gets a second
        ' row. The comparison is case-sensitive, so paths that differ only in letter case are
        ' treated as different.
        Dim listed As New HashSet(Of String)(lstFiles.Items.Cast(Of ListViewItem).Select(Function(lvi) lvi.SubItems(1).Text))
        For Each fileName As String In fileNames
            If listed.Add(fileName) Then
                ' The columns are name, full path, numbers found and status. The last two stay
                ' empty until a search fills them, and btnStart_Click blanks them again.
                Dim lvi As New ListViewItem(New String() {Path.GetFileName(fileName), fileName, "", ""})
                ' Mid takes the first three characters of the extension, dot included, so ".docx"
                ' gives ".do" and ".rtf" gives ".rt". A file without an extension yields an empty
                ' string and gets image 3.
                Select Case Strings.Mid(Path.GetExtension(fileName), 1, 3).ToLower
                    Case ".do", ".rt" : lvi.ImageIndex = 0
                    Case ".xl" : lvi.ImageIndex = 1
                    Case ".pp" : lvi.ImageIndex = 2
                    Case ".pd" : lvi.ImageIndex = 4
                    Case ".pu" : lvi.ImageIndex = 6
                    Case Else : lvi.ImageIndex = 3
                End Select
                lstFiles.Items.Add(lvi)
            End If
        Next
        lblFiles.Text = lstFiles.Items.Count
        ' btnStart_Click ignores its sender and e, so Nothing is safe to pass here. This restarts
        ' the search over the whole list and clears earlier results, even when every file in the
        ' batch was already listed.
        If chkAuto.Checked Then btnStart_Click(Nothing, Nothing)
    End Sub

    Private Sub btnAddFolder_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnAddFolder.Click, tlsAddFolders.Click, mnuAddFolders.Click
        If FolderBrowserDialog1.ShowDialog() <> DialogResult.OK Then Exit Sub
        ' With chkShowSer checked, the folder goes to the search panel so its options can be
        ' chosen first. Otherwise every supported type is loaded from the folder and all its
        ' subfolders.
        If chkShowSer.Checked Then
            lblSelectedDir.Text = FolderBrowserDialog1.SelectedPath
            panelSearchDir.Visible = True
            panelSearchDir.BringToFront()
        Else
            addFolderToList(FolderBrowserDialog1.SelectedPath, supportedPatterns(), SearchOption.AllDirectories)
        End If
    End Sub

    Private Sub btnChangeFolder_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnChangeFolder.Click
        If FolderBrowserDialog1.ShowDialog() = DialogResult.OK Then lblSelectedDir.Text = FolderBrowserDialog1.SelectedPath
    End Sub

    Private Sub chkLoadOnly_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles chkLoadOnly.CheckedChanged
        cmbLoadOnly.Enabled = chkLoadOnly.Checked
    End Sub

    ''' <summary>
    ''' Loads the files of lblSelectedDir that the panel's options choose.
    ''' </summary>
    Private Sub btnLoadFiles_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnLoadFiles.Click
        Dim patterns As String()
        If chkLoadOnly.Checked Then
            ' The combo text is passed unchanged to Directory.GetFiles, so it must be a search
            ' pattern such as "*.pdf".
            patterns = {cmbLoadOnly.Text}
        Else
            ' With chkAllFilesSerOn checked, checkedOnly is False and every supported type is
            ' searched. Otherwise only the ticked type boxes count.
            patterns = supportedPatterns(checkedOnly:=Not chkAllFilesSerOn.Checked)
        End If
        panelSearchDir.Visible = False
        addFolderToList(lblSelectedDir.Text, patterns, If(optAllDirectories.Checked, SearchOption.AllDirectories, SearchOption.TopDirectoryOnly))
    End Sub

    Private Sub btnCancelSer_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnCancelSer.Click
        panelSearchDir.Visible = False
    End Sub

    ''' <summary>
    ''' Lists the folder's files that match any of the patterns, or says that none does.
    ''' </summary>
    Friend Sub addFolderToList(ByVal folder As String, ByVal patterns As String(), ByVal searchIn As SearchOption)
        ' Distinct is needed because patterns overlap. Directory.GetFiles treats a three-letter
        ' extension pattern such as "*.xls" as also matching longer extensions like ".xlsx", so
        ' book.xlsx would come back for both "*.xls" and "*.xlsx". The result is sorted by full
        ' path.
        Dim fileNames As List(Of String) = patterns.SelectMany(Function(pattern) Directory.GetFiles(folder, pattern, searchIn)).Distinct().OrderBy(Function(f) f).ToList()
        If fileNames.Count = 0 Then
            MsgBox("No files of the chosen types were found in this folder.", MsgBoxStyle.Information)
            Exit Sub
        End If
        addFilesToList(fileNames)
    End Sub

    Private Sub lstFiles_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles lstFiles.KeyDown
        ' The file list stays as it is while a search runs through it.
        If e.KeyCode = Keys.Delete AndAlso btnClearFiles.Enabled Then removeSelectedFiles()
    End Sub

    Private Sub mnuRemove_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuRemove.Click
        removeSelectedFiles()
    End Sub

    Private Sub removeSelectedFiles()
        ' The selection is copied to a list first, because removing items while enumerating
        ' SelectedItems itself would change that collection mid-loop.
        For Each lvi As ListViewItem In lstFiles.SelectedItems.Cast(Of ListViewItem).ToList()
            lvi.Remove()
        Next
        lblFiles.Text = lstFiles.Items.Count
    End Sub

    Private Sub btnClearFiles_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnClearFiles.Click, tlsClearFiles.Click, mnuEmpty.Click
        lstFiles.Items.Clear()
        lblFiles.Text = lstFiles.Items.Count
    End Sub
#End Region

#Region "Search"
    Private Sub btnStart_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnStart.Click, tlsExtract.Click, mnuStartExtracting.Click
        If lstFiles.Items.Count = 0 Then
            MsgBox("Please add files to search first.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        ' The flag is reset so that a Stop pressed during an earlier run does not affect this one.
        stopPro = False
        clearNumbers()
        For Each lvi As ListViewItem In lstFiles.Items
            lvi.SubItems(2).Text = ""
            lvi.SubItems(3).Text = ""
        Next
        onOffPanelWhileProcessing(False)
        initiateAnalyzingFiles()
    End Sub

    Private Sub cmdStop_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cmdStop.Click
        ' This only raises stopPro; nothing in this handler halts work itself.
        stopPro = True
    End Sub

    ''' <summary>
    ''' Empties the phone number list, the numbers kept and the status-bar counts.
    ''' </summary>
    Private Sub clearNumbers()
        AllNumbersList = New List(Of String)
        UniqueNumbersList = New Dictionary(Of String, Integer)
        AlldupNumbersCount = 0
        duplicateCounter = 0
        uniqueCounter = 0
        ' The counts are shown before showNumbers redraws the now empty list and resets the filter
        ' counter.
        showCounts()
        showNumbers()
    End Sub
#End Region

#Region "Phone number list"
    Private Sub Save_button_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Save_button.Click, tlsSaveNumbers.Click, mnuSaveReport.Click, mnuSaveNumbers.Click
        ' This checks the visible list, not AllNumbersList, so when the filter holds back every
        ' number there is nothing to save.
        If lstNumbersList.Items.Count = 0 Then
            MsgBox("There are no phone numbers to save.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        panelSave.Visible = True
        panelSave.BringToFront()
    End Sub

    Private Sub btnSaveNumbers_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnSaveNumbers.Click
        SaveFileDialog1.FileName = ""
        ' Only the CSV choice gets a .csv filter. The tab and line-break choices both save as
        ' .txt.
        SaveFileDialog1.Filter = If(csv_radio.Checked, "CSV File (*.csv)|*.csv", "Text File (*.txt)|*.txt")
        If SaveFileDialog1.ShowDialog() = DialogResult.OK Then
            saveNumbers(SaveFileDialog1.FileName)
            panelSave.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Writes the listed numbers joined by commas, tabs or line breaks, as the save panel chooses.
    ''' </summary>
    Friend Sub saveNumbers(ByVal fileName As String)
        ' For listed numbers "555" and "777", this writes "555,777" with CSV, "555", a tab, then
        ' "777" with tabs, or the two on separate lines otherwise. There is no trailing separator.
        ' Only the listed numbers are written, after filtering, and an existing file is
        ' overwritten.
        Dim separator As String = If(csv_radio.Checked, ",", If(tdv_radio.Checked, vbTab, vbCrLf))
        File.WriteAllText(fileName, String.Join(separator, lstNumbersList.Items.Cast(Of ListViewItem).Select(Function(lvi) lvi.SubItems(1).Text)))
    End Sub

    Private Sub btnCancelSave_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnCancelSave.Click, btnHideSave.Click
        panelSave.Visible = False
    End Sub

    Private Sub btnClearNumbers_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnClearNumbers.Click, mnuClearNumbers.Click
        clearNumbers()
    End Sub

    Private Sub mnuRemoveDuplicates_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuRemoveDuplicates.Click
        ' The dictionary's keys replace the full list, so repeats are dropped from AllNumbersList
        ' itself and stay gone even when removeDuplicate is False.
        AllNumbersList = UniqueNumbersList.Keys.ToList()
        AlldupNumbersCount = 0
        showCounts()
        showNumbers()
    End Sub

    Private Sub filter_button_Click(ByVal sender As Object, ByVal e As EventArgs) Handles filter_button.Click, tlsFilterNumbers.Click, mnuFilterNumbers.Click
        ' The list is redrawn only when the filter dialog returns OK. Using disposes the dialog in
        ' either case.
        Using filter As New frmFilter
            If filter.ShowDialog(Me) <> DialogResult.OK Then Exit Sub
        End Using
        showNumbers()
        ' The remove-filter menu stays enabled only while FilterVariables.FilterApply is True
        ' after the dialog closes.
        RemoveFilterMenu.Enabled = FilterVariables.FilterApply
    End Sub

    Private Sub RemoveFilterMenu_Click(ByVal sender As Object, ByVal e As EventArgs) Handles RemoveFilterMenu.Click
        frmFilter.setFilter()
        showNumbers()
        RemoveFilterMenu.Enabled = False
    End Sub

    ''' <summary>
    ''' Redraws lstNumbersList from the numbers found, through the filter.
    ''' </summary>
    Private Sub showNumbers()
        ' Column 0 numbers the rows by their listed position, so the numbers stay consecutive
        ' after filtering. For numbers A, B and C with B held back, A is 1, C is 2 and filterCount
        ' ends at 1.
        lstNumbersList.Items.Clear()
        filterCount = 0
        lblFilterCounter.Text = filterCount
        ' The CType is there so both branches of If share the type IEnumerable(Of String), since a
        ' dictionary's key collection and a List are different types.
        For Each number As String In If(removeDuplicate, UniqueNumbersList.Keys, CType(AllNumbersList, IEnumerable(Of String)))
            listNumber(number)
        Next
    End Sub

    ''' <summary>
    ''' Lists a number, or counts it on lblFilterCounter where the filter holds it back.
    ''' </summary>
    Private Sub listNumber(ByVal number As String)
        If isFilteredOut(number) Then
            filterCount += 1
            lblFilterCounter.Text = filterCount
        Else
            lstNumbersList.Items.Add(New ListViewItem(New String() {(lstNumbersList.Items.Count + 1).ToString, number}))
        End If
    End Sub

    ''' <summary>
    ''' Whether the filter holds a number back: it matches a remove rule, or keep rules exist and
    ''' it matches none of them.
    ''' </summary>
    Private Shared Function isFilteredOut(ByVal number As String) As Boolean
        ' While FilterApply is False, no rule list has any effect.
        If Not FilterVariables.FilterApply Then Return False
        ' Remove rules are checked first, so a number that matches both a remove rule and a keep
        ' rule is held back.
        If matchesRules(number, FilterVariables.rem_startwith, FilterVariables.rem_endwith, FilterVariables.rem_stringwithin, FilterVariables.rem_digitcounts) Then Return True
        Dim keepRules As Boolean = {FilterVariables.keep_startwith, FilterVariables.keep_endwith, FilterVariables.keep_stringwithin, FilterVariables.keep_digitcounts}.Any(Function(values) values.Count > 0)
        ' With keep_startwith holding only "07", "0712" is kept and "0812" is held back. When all
        ' four keep lists are empty, every number not removed is kept.
        Return keepRules AndAlso Not matchesRules(number, FilterVariables.keep_startwith, FilterVariables.keep_endwith, FilterVariables.keep_stringwithin, FilterVariables.keep_digitcounts)
    End Function

    Private Shared Function matchesRules(ByVal number As String, ByVal startWith As List(Of String), ByVal endWith As List(Of String), ByVal within As List(Of String), ByVal digitCounts As List(Of String)) As Boolean
        ' A rule matches if any single value in any of the four lists matches. An empty string in
        ' the start, end or within lists matches every number. Only digit characters are counted,
        ' and the count is compared as text, so "+44 20" has 4 digits and matches a digit-count
        ' entry of "4".
        Return startWith.Any(Function(value) number.StartsWith(value)) OrElse
            endWith.Any(Function(value) number.EndsWith(value)) OrElse
            within.Any(Function(value) number.Contains(value)) OrElse
            digitCounts.Contains(number.Count(AddressOf Char.IsDigit).ToString)
    End Function
#End Region

#Region "Window"
    Private Sub mnuExit_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuExit.Click, lblClose.Click
        ' Closing only happens through btnExitYes_Click. This handler just shows the confirmation
        ' panel.
        panelExit.Visible = True
        panelExit.BringToFront()
    End Sub

    Private Sub btnExitYes_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnExitYes.Click
        Me.Close()
    End Sub

    Private Sub btnExitCancel_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnExitCancel.Click
        panelExit.Visible = False
    End Sub

    Private Sub lblMinimize_Click(ByVal sender As Object, ByVal e As EventArgs) Handles lblMinimize.Click
        Me.WindowState = FormWindowState.Minimized
    End Sub

    Private Sub AboutToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles AboutToolStripMenuItem.Click
        ' The title and version are read from the application's assembly information.
        MsgBox(My.Application.Info.Title & vbCrLf & "Version " & My.Application.Info.Version.ToString, MsgBoxStyle.Information, "About")
    End Sub
#End Region

End Class
