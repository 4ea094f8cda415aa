Imports System.Reflection

''' <summary>
''' Saving, clearing, removing duplicates and filtering the phone number list.
''' </summary>
Public Class NumberListTests
    ''' <summary>
    ''' There are four numbers but three distinct ones: the first and third are the same.
    ''' </summary>
    Private Const Numbers As String = "555-123-4567, +44 20 7946 0958, 555-123-4567, 020 7946 0000"

    <Fact>
    Public Sub SaveWritesTheListedNumbersInEachFormat()
        Dim file As String = Path.Combine(NewFolder(), "saved.txt")
        Using form = ShownMain()
            ' Each format below is expected to write three numbers, so this search must list the
            ' repeated number once with chkRemDups as ShownMain leaves it.
            SearchText(form, Numbers)
            Find(Of Button)(form, "Save_button").PerformClick()
            Assert.True(form.panelSave.Visible)
            ' Each choice checks its radio button and rewrites the same file through saveNumbers.
            ' The expected text has separators only between numbers, with none at the end.
            For Each choice In {New With {.Radio = "csv_radio", .Joined = ","}, New With {.Radio = "nlv_radio", .Joined = vbCrLf}, New With {.Radio = "tdv_radio", .Joined = vbTab}}
                Find(Of RadioButton)(form, choice.Radio).Checked = True
                form.saveNumbers(file)
                Assert.Equal(String.Join(choice.Joined, {"555-123-4567", "+44 20 7946 0958", "020 7946 0000"}), IO.File.ReadAllText(file))
            Next
        End Using
    End Sub

    <Fact>
    Public Sub SaveWithNoNumbersSaysThereIsNothingToSave()
        Using form = ShownMain()
            ' With no search run the list is empty, so Save must give the message and leave
            ' panelSave hidden.
            Assert.Equal("There are no phone numbers to save.", MessageOf(Sub() Find(Of Button)(form, "Save_button").PerformClick()))
            Assert.False(form.panelSave.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub ClearEmptiesTheListAndItsCounts()
        Using form = ShownMain()
            SearchText(form, Numbers)
            Find(Of Button)(form, "btnClearNumbers").PerformClick()
            Assert.Empty(form.lstNumbersList.Items)
            Assert.Equal({"0", "0", "0"}, {form.lblTotalNumbers.Text, form.lblDuplicateNumbers.Text, form.lblUniqueNumbers.Text})
            ' Remove Duplicates on an empty list must leave it empty.
            form.mnuRemoveDuplicates.PerformClick()
            Assert.Empty(form.lstNumbersList.Items)
        End Using
    End Sub

    <Fact>
    Public Sub RemoveDuplicatesListsEachNumberOnce()
        Using form = ShownMain()
            ' Unchecking chkRemDups before the search keeps the repeated number, which gives four
            ' rows.
            form.chkRemDups.Checked = False
            SearchText(form, Numbers)
            Assert.Equal(4, form.lstNumbersList.Items.Count)
            form.mnuRemoveDuplicates.PerformClick()
            ' The first occurrence of each number is kept in its place, and column 0 is renumbered
            ' 1 to 3. The totals become 3 with 0 duplicates.
            Assert.Equal({"555-123-4567", "+44 20 7946 0958", "020 7946 0000"}, RowTexts(form.lstNumbersList, 1))
            Assert.Equal({"1", "2", "3"}, RowTexts(form.lstNumbersList, 0))
            Assert.Equal({"3", "0"}, {form.lblTotalNumbers.Text, form.lblDuplicateNumbers.Text})
        End Using
    End Sub

    ''' <summary>
    ''' Opens the filter dialog from frmMain, types into its boxes (name, text) and applies it.
    ''' </summary>
    Private Shared Sub Filter(ByVal form As PhoneNumberFilesExt.frmMain, ParamArray typed As String())
        ' typed alternates a control name with its text, so it must have an even length. Single()
        ' throws unless exactly one control in the dialog has that name.
        Answer(Sub() Find(Of Button)(form, "filter_button").PerformClick(), "frmFilter",
               Sub(dialog)
                   For i As Integer = 0 To typed.Length - 1 Step 2
                       dialog.Controls.Find(typed(i), True).Single().Text = typed(i + 1)
                   Next
                   dialog.AcceptButton.PerformClick()
               End Sub)
    End Sub

    <Fact>
    Public Sub FilterHoldsBackNumbersByItsRulesUntilRemoved()
        ' Finally resets the shared FilterApply flag, so an assertion that fails mid-test cannot
        ' leave filtering on for later tests.
        Try
            Using form = ShownMain()
                SearchText(form, Numbers)
                ' Numbers starting with "+1" or "+44" are removed, so only the +44 number goes.
                Filter(form, "txtRemStartWith", "+1, +44")
                Assert.Equal({"555-123-4567", "020 7946 0000"}, RowTexts(form.lstNumbersList, 1))
                Assert.Equal("1", form.lblFilterCounter.Text)
                Assert.True(form.RemoveFilterMenu.Enabled)

                Dim shownAgain As String = ""
                ' The dialog is reopened to check that it shows the rules in force. Cancel is used
                ' so that nothing changes.
                Answer(Sub() Find(Of Button)(form, "filter_button").PerformClick(), "frmFilter",
                       Sub(dialog)
                           shownAgain = dialog.Controls.Find("txtRemStartWith", True).Single().Text
                           dialog.CancelButton.PerformClick()
                       End Sub)
                Assert.Equal("+1, +44", shownAgain)

                ' With the removal rule cleared, the +44 number comes back. Each filter therefore
                ' works on the whole found list, not on what the previous filter left. Only
                ' numbers containing 7946 remain.
                Filter(form, "txtRemStartWith", "", "txtKeepContain", "7946")
                Assert.Equal({"+44 20 7946 0958", "020 7946 0000"}, RowTexts(form.lstNumbersList, 1))
                ' Only numbers with 12 digits are kept: "+44 20 7946 0958" has 12 digits, while
                ' "020 7946 0000" has 11.
                Filter(form, "txtKeepContain", "", "txtKeepDigitCount", "12")
                Assert.Equal({"+44 20 7946 0958"}, RowTexts(form.lstNumbersList, 1))

                ' A new search must still apply the filter, and the counter is then expected to
                ' read "2".
                Find(Of Button)(form, "btnStart").PerformClick()
                Assert.Equal({"+44 20 7946 0958"}, RowTexts(form.lstNumbersList, 1))
                Assert.Equal("2", form.lblFilterCounter.Text)

                ' Removing the filter brings back all three found numbers, resets the counter,
                ' disables the menu and clears the digit-count setting.
                form.RemoveFilterMenu.PerformClick()
                Assert.Equal(3, form.lstNumbersList.Items.Count)
                Assert.Equal("0", form.lblFilterCounter.Text)
                Assert.False(form.RemoveFilterMenu.Enabled)
                Assert.Equal("", PhoneNumberFilesExt.FilterVariables.keep_idigitcounts)
            End Using
        Finally
            PhoneNumberFilesExt.FilterVariables.FilterApply = False
        End Try
    End Sub

    <Fact>
    Public Sub DigitCountBoxRefusesALetterASecondDotAndPaste()
        ' The box starts with "1.5", so it already holds a dot. OnKeyPress is protected and is
        ' called through reflection. Handled being True means the key was refused.
        Dim box As New PhoneNumberFilesExt.DecimaltextBox With {.Text = "1.5"}
        Dim onKeyPress As MethodInfo = GetType(Control).GetMethod("OnKeyPress", BindingFlags.NonPublic Or BindingFlags.Instance)
        Dim refused = Function(c As Char)
                          Dim e As New KeyPressEventArgs(c)
                          onKeyPress.Invoke(box, {e})
                          Return e.Handled
                      End Function
        Assert.False(refused("7"c))
        Assert.True(refused("a"c))
        Assert.True(refused("."c))
        ' ChrW(22) is the Ctrl+V control character, which is how a paste keystroke arrives.
        Assert.True(refused(ChrW(22)))
    End Sub
End Class
