''' <summary>
''' What a phone number is: an optional leading +, then at least 7 digits, with single spaces,
''' dots, dashes or parentheses between digit groups. A match is kept as written.
''' </summary>
Public Class PhoneNumbersClass
    Private Const GroupSeparator As String = "(?:[ .\-]|\)[ .\-]?|[ .\-]?\()"
    Public Const Pattern As String = "(?<![\d+])\+?\(?(?=\d(?:" & GroupSeparator & "?\d){6})\d+(?:" & GroupSeparator & "\d+)*"

    Public Function FindNumbers(ByVal text As String) As MatchCollection
        Return Regex.Matches(text, Pattern)
    End Function
End Class
