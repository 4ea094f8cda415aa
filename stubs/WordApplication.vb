' Stand-in for Microsoft Word's automation object (CreateObject("Word.Application")), for machines
' where Office is not installed. It reads the document's text for real: a .docx/.docm from its XML
' parts, any other file (.doc, .rtf) as text. Not Microsoft's code.

<ProgId("Word.Application")>
Public Class WordApplication
    ''' <summary>
    ''' This stub always reports "16.0" and ignores any value set, whereas Word reports the version
    ''' actually installed.
    ''' </summary>
    Public Property Version As String = "16.0"
    Public Property DisplayAlerts As Object
    Public Property Visible As Boolean
    Public ReadOnly Property Documents As New WordDocuments

    ''' <summary>
    ''' Each open document has one window.
    ''' </summary>
    Public ReadOnly Property Windows As WordDocuments
        Get
            Return Documents
        End Get
    End Property

    Public ReadOnly Property ActiveDocument As Object
        Get
            Return Documents(Documents.Count)
        End Get
    End Property

    ''' <summary>
    ''' Quit here only closes the open documents and ignores SaveChanges, whereas Word's Quit also
    ''' ends the Word application itself.
    ''' </summary>
    Public Sub Quit(Optional ByVal SaveChanges As Object = Nothing)
        Do While Documents.Count > 0
            Documents(1).Close()
        Loop
    End Sub
End Class

Public Class WordDocuments
    Inherits OfficeCollection

    Public Function Open(ByVal FileName As String, Optional ByVal ConfirmConversions As Object = Nothing, Optional ByVal [ReadOnly] As Object = Nothing,
                         Optional ByVal AddToRecentFiles As Object = Nothing, Optional ByVal PasswordDocument As Object = Nothing,
                         Optional ByVal PasswordTemplate As Object = Nothing, Optional ByVal Revert As Object = Nothing,
                         Optional ByVal WritePasswordDocument As Object = Nothing, Optional ByVal WritePasswordTemplate As Object = Nothing,
                         Optional ByVal Format As Object = Nothing, Optional ByVal Encoding As Object = Nothing, Optional ByVal OpenAndRepair As Object = Nothing) As Object
        ' Only FileName is used, so the passwords, format and encoding are ignored, whereas Word
        ' applies them when it opens the file.
        Return Add(New WordDocument(FileName))
    End Function

    Public Function OpenNoRepairDialog(ByVal FileName As String, Optional ByVal ConfirmConversions As Object = Nothing, Optional ByVal [ReadOnly] As Object = Nothing,
                         Optional ByVal AddToRecentFiles As Object = Nothing, Optional ByVal PasswordDocument As Object = Nothing,
                         Optional ByVal PasswordTemplate As Object = Nothing, Optional ByVal Revert As Object = Nothing,
                         Optional ByVal WritePasswordDocument As Object = Nothing, Optional ByVal WritePasswordTemplate As Object = Nothing,
                         Optional ByVal Format As Object = Nothing, Optional ByVal Encoding As Object = Nothing, Optional ByVal OpenAndRepair As Object = Nothing) As Object
        ' The optional arguments received here are all dropped rather than passed on to Open.
        Return Open(FileName)
    End Function
End Class

Public Class WordDocument
    Inherits OfficeFile

    Public Property ShowGrammaticalErrors As Boolean
    Public Property ShowSpellingErrors As Boolean
    Public ReadOnly Property Content As Part
    Public ReadOnly Property Comments As New List(Of Part)
    Public ReadOnly Property Footnotes As New List(Of Part)
    Public ReadOnly Property Endnotes As New List(Of Part)
    ''' <summary>
    ''' The text boxes.
    ''' </summary>
    Public ReadOnly Property Shapes As New List(Of Part)
    Public ReadOnly Property Sections As New List(Of WordSection)

    Friend Sub New(ByVal fileName As String)
        Dim section As New WordSection
        Sections.Add(section)
        If Not IsOpenXml(fileName) Then
            ' Word converts a binary .doc itself, but this stub reads any non-Open XML file as raw
            ' text, with only RTF turned into plain text.
            Content = New Part(PlainText(fileName))
            Return
        End If
        Dim package = ReadPackage(fileName)
        Dim body As New XElement(package("word/document.xml").Root)
        ' Alternative renderings (mc:Fallback) repeat what their choice holds.
        body.Descendants().Where(Function(e) e.Name.LocalName = "Fallback").Remove()
        Shapes.AddRange(body.Descendants(W + "txbxContent").Select(Function(box) New Part(ParagraphText(box, W))).ToList())
        body.Descendants(W + "txbxContent").Remove()
        Content = New Part(ParagraphText(body, W))
        For Each part In Parts(package, "word/comments")
            Comments.AddRange(part.Root.Elements(W + "comment").Select(Function(c) New Part(ParagraphText(c, W))))
        Next
        ' Notes with a w:type are the separators between the notes and the text.
        For Each part In Parts(package, "word/footnotes")
            Footnotes.AddRange(part.Root.Elements(W + "footnote").Where(Function(n) n.Attribute(W + "type") Is Nothing).Select(Function(n) New Part(ParagraphText(n, W))))
        Next
        For Each part In Parts(package, "word/endnotes")
            Endnotes.AddRange(part.Root.Elements(W + "endnote").Where(Function(n) n.Attribute(W + "type") Is Nothing).Select(Function(n) New Part(ParagraphText(n, W))))
        Next
        section.Headers.AddRange(Parts(package, "word/header").Select(Function(h) New Part(ParagraphText(h, W))))
        section.Footers.AddRange(Parts(package, "word/footer").Select(Function(f) New Part(ParagraphText(f, W))))
    End Sub
End Class

Public Class WordSection
    Public ReadOnly Property Headers As New List(Of Part)
    Public ReadOnly Property Footers As New List(Of Part)
End Class
