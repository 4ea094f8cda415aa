' Stand-in for Microsoft Publisher's automation object (CreateObject("Publisher.Application")), for
' machines where Office is not installed. It reads the publication as text, on one page with one
' text frame. Not Microsoft's code.

<ProgId("Publisher.Application")>
Public Class PublisherApplication
    Public ReadOnly Property Documents As New OfficeCollection

    Public Function Open(ByVal Filename As String, Optional ByVal [ReadOnly] As Object = Nothing, Optional ByVal AddToRecentFiles As Object = Nothing, Optional ByVal SaveChanges As Object = Nothing) As Object
        Return Documents.Add(New PublisherDocument(Filename))
    End Function
End Class

Public Class PublisherDocument
    Inherits OfficeFile

    Public ReadOnly Property Pages As New List(Of Page)

    Friend Sub New(ByVal fileName As String)
        Dim page As New Page
        page.Shapes.Add(New Part(PlainText(fileName)))
        Pages.Add(page)
    End Sub
End Class
