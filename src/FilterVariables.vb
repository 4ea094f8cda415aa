''' <summary>
''' Holds program-wide shared filter settings, one copy for the whole assembly, with a False apply
''' flag and paired remove and keep criteria for start, end, contained text and digit counts, each
''' kept as both a string list and a single string, initially empty.
''' </summary>
Class FilterVariables
    Friend Shared FilterApply As Boolean = False
    Friend Shared rem_startwith As New List(Of String)
    Friend Shared rem_endwith As New List(Of String)
    Friend Shared rem_stringwithin As New List(Of String)
    Friend Shared rem_digitcounts As New List(Of String)

    Friend Shared keep_startwith As New List(Of String)
    Friend Shared keep_endwith As New List(Of String)
    Friend Shared keep_stringwithin As New List(Of String)
    Friend Shared keep_digitcounts As New List(Of String)

    Friend Shared rem_istartwith As String = ""
    Friend Shared rem_iendwith As String = ""
    Friend Shared rem_istringwithin As String = ""
    Friend Shared rem_idigitcounts As String = ""

    Friend Shared keep_istartwith As String = ""
    Friend Shared keep_iendwith As String = ""
    Friend Shared keep_istringwithin As String = ""
    Friend Shared keep_idigitcounts As String = ""

End Class
