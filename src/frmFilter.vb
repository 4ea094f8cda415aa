''' <summary>
''' The filter dialog: the rules it holds are kept in FilterVariables.
''' </summary>
Public Class frmFilter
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
        applyFilter()
        DialogResult = DialogResult.OK
    End Sub

    ''' <summary>
    ''' Keeps the typed texts and their comma-separated values; the filter applies while any value is set.
    ''' </summary>
    Friend Sub applyFilter()
        FilterVariables.rem_istartwith = txtRemStartWith.Text
        FilterVariables.rem_iendwith = txtRemEndWith.Text
        FilterVariables.rem_istringwithin = txtRemContain.Text
        FilterVariables.rem_idigitcounts = txtRemDigitCount.Text
        FilterVariables.keep_istartwith = txtKeepStartWith.Text
        FilterVariables.keep_iendwith = txtKeepEndWith.Text
        FilterVariables.keep_istringwithin = txtKeepContain.Text
        FilterVariables.keep_idigitcounts = txtKeepDigitCount.Text
        setValues(FilterVariables.rem_startwith, FilterVariables.rem_istartwith)
        setValues(FilterVariables.rem_endwith, FilterVariables.rem_iendwith)
        setValues(FilterVariables.rem_stringwithin, FilterVariables.rem_istringwithin)
        setValues(FilterVariables.rem_digitcounts, FilterVariables.rem_idigitcounts)
        setValues(FilterVariables.keep_startwith, FilterVariables.keep_istartwith)
        setValues(FilterVariables.keep_endwith, FilterVariables.keep_iendwith)
        setValues(FilterVariables.keep_stringwithin, FilterVariables.keep_istringwithin)
        setValues(FilterVariables.keep_digitcounts, FilterVariables.keep_idigitcounts)
        FilterVariables.FilterApply = {FilterVariables.rem_startwith, FilterVariables.rem_endwith, FilterVariables.rem_stringwithin, FilterVariables.rem_digitcounts, FilterVariables.keep_startwith, FilterVariables.keep_endwith, FilterVariables.keep_stringwithin, FilterVariables.keep_digitcounts}.Any(Function(values) values.Count > 0)
    End Sub

    Private Shared Sub setValues(ByVal values As List(Of String), ByVal text As String)
        values.Clear()
        values.AddRange(text.Split(","c).Select(Function(value) value.Trim()).Where(Function(value) value <> ""))
    End Sub
End Class
