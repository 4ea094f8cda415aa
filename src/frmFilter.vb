''' <summary>
''' The filter dialog: the rules it holds are kept in FilterVariables.
''' </summary>
Public Class frmFilter
    ''' <summary>
    ''' The boxes are refilled from the stored raw texts (the i-prefixed fields), so the dialog
    ''' reopens showing exactly what was typed last, not the parsed lists.
    ''' </summary>
    Private Sub frmFilter_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        txtRemStartWith.Text = FilterVariables.rem_istartwith
        txtRemEndWith.Text = FilterVariables.rem_iendwith
        txtRemContain.Text = FilterVariables.rem_istringwithin
        txtRemDigitCount.Text = FilterVariables.rem_idigitcounts
        txtKeepStartWith.Text = FilterVariables.keep_istartwith
        txtKeepEndWith.Text = FilterVariables.keep_iendwith
        txtKeepContain.Text = FilterVariables.keep_istringwithin
        txtKeepDigitCount.Text = FilterVariables.keep_idigitcounts
    End Sub

    Private Sub btnApply_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnApply.Click
        ' The eight boxes are passed in the same remove-then-keep order as setFilter's parameters,
        ' and swapping two would store a rule under the wrong field without any error.
        setFilter(txtRemStartWith.Text, txtRemEndWith.Text, txtRemContain.Text, txtRemDigitCount.Text,
                  txtKeepStartWith.Text, txtKeepEndWith.Text, txtKeepContain.Text, txtKeepDigitCount.Text)
        ' Setting DialogResult closes the modal dialog and reports OK to the caller.
        DialogResult = DialogResult.OK
    End Sub

    ''' <summary>
    ''' Keeps the typed texts and their comma-separated values; the filter applies while any value
    ''' is set, so with no texts it is cleared.
    ''' </summary>
    Friend Shared Sub setFilter(Optional ByVal remStartWith As String = "", Optional ByVal remEndWith As String = "",
                                Optional ByVal remContain As String = "", Optional ByVal remDigitCount As String = "",
                                Optional ByVal keepStartWith As String = "", Optional ByVal keepEndWith As String = "",
                                Optional ByVal keepContain As String = "", Optional ByVal keepDigitCount As String = "")
        ' The raw texts are stored first because each setValues call below parses from these
        ' fields, not from the parameters.
        FilterVariables.rem_istartwith = remStartWith
        FilterVariables.rem_iendwith = remEndWith
        FilterVariables.rem_istringwithin = remContain
        FilterVariables.rem_idigitcounts = remDigitCount
        FilterVariables.keep_istartwith = keepStartWith
        FilterVariables.keep_iendwith = keepEndWith
        FilterVariables.keep_istringwithin = keepContain
        FilterVariables.keep_idigitcounts = keepDigitCount
        ' Each list is rebuilt from its text; for example, " 555, ,0800 " gives the two values
        ' "555" and "0800".
        setValues(FilterVariables.rem_startwith, FilterVariables.rem_istartwith)
        setValues(FilterVariables.rem_endwith, FilterVariables.rem_iendwith)
        setValues(FilterVariables.rem_stringwithin, FilterVariables.rem_istringwithin)
        setValues(FilterVariables.rem_digitcounts, FilterVariables.rem_idigitcounts)
        setValues(FilterVariables.keep_startwith, FilterVariables.keep_istartwith)
        setValues(FilterVariables.keep_endwith, FilterVariables.keep_iendwith)
        setValues(FilterVariables.keep_stringwithin, FilterVariables.keep_istringwithin)
        setValues(FilterVariables.keep_digitcounts, FilterVariables.keep_idigitcounts)
        ' FilterApply is true when at least one of the eight lists holds a value, so a text made
        ' only of commas and spaces counts as no filter.
        FilterVariables.FilterApply = {FilterVariables.rem_startwith, FilterVariables.rem_endwith, FilterVariables.rem_stringwithin, FilterVariables.rem_digitcounts, FilterVariables.keep_startwith, FilterVariables.keep_endwith, FilterVariables.keep_stringwithin, FilterVariables.keep_digitcounts}.Any(Function(values) values.Count > 0)
    End Sub

    ''' <summary>
    ''' The list is cleared and refilled in place, so every reference to it held through
    ''' FilterVariables sees the new values.
    ''' </summary>
    Private Shared Sub setValues(ByVal values As List(Of String), ByVal text As String)
        values.Clear()
        ' The text is split on commas, each piece is trimmed and empty pieces are dropped, so an
        ' empty text gives an empty list.
        values.AddRange(text.Split(","c).Select(Function(value) value.Trim()).Where(Function(value) value <> ""))
    End Sub
End Class
