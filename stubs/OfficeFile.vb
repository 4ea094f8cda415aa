' Stand-in support for the Office and Publisher stand-ins: their collections, open files, text
' parts and the reading of a file's text. Not Microsoft's code; it reads the file for real.

''' <summary>
''' A 1-based collection, as Office's are.
''' </summary>
Public Class OfficeCollection
    Implements IEnumerable

    Private ReadOnly items As New List(Of Object)

    Public ReadOnly Property Count As Integer
        Get
            Return items.Count
        End Get
    End Property

    Default Public ReadOnly Property Item(ByVal index As Integer) As Object
        Get
            Return items(index - 1)
        End Get
    End Property

    Friend Function Add(ByVal value As Object) As Object
        items.Add(value)
        If TypeOf value Is OfficeFile Then CType(value, OfficeFile).Owner = Me
        Return value
    End Function

    Friend Sub Remove(ByVal value As Object)
        items.Remove(value)
    End Sub

    Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
        Return items.GetEnumerator()
    End Function
End Class

''' <summary>
''' A document, workbook, presentation or publication that its application holds open.
''' </summary>
Public MustInherit Class OfficeFile
    Friend Owner As OfficeCollection

    Public Sub Close(Optional ByVal SaveChanges As Object = Nothing)
        If Owner IsNot Nothing Then Owner.Remove(Me)
    End Sub
End Class

''' <summary>
''' A piece of text: a range, a comment or note, or a shape with its text frame.
''' </summary>
Public Class Part
    Public ReadOnly Property Text As String

    Public Sub New(ByVal text As String)
        Me.Text = text
    End Sub

    Public ReadOnly Property Range As Part
        Get
            Return Me
        End Get
    End Property

    Public ReadOnly Property TextFrame As Part
        Get
            Return Me
        End Get
    End Property

    Public ReadOnly Property TextRange As Part
        Get
            Return Me
        End Get
    End Property

    Public ReadOnly Property Characters As Part
        Get
            Return Me
        End Get
    End Property

    Public ReadOnly Property HasTextFrame As Boolean
        Get
            Return True
        End Get
    End Property

    Public ReadOnly Property HasText As Boolean
        Get
            Return Text <> ""
        End Get
    End Property
End Class

''' <summary>
''' A slide, master or page: the shapes on it.
''' </summary>
Public Class Page
    Public ReadOnly Property Shapes As New List(Of Part)
End Class

Friend Module OfficeText
    Friend ReadOnly W As XNamespace = "http://schemas.openxmlformats.org/wordprocessingml/2006/main"
    Friend ReadOnly A As XNamespace = "http://schemas.openxmlformats.org/drawingml/2006/main"
    Friend ReadOnly P As XNamespace = "http://schemas.openxmlformats.org/presentationml/2006/main"
    Friend ReadOnly S As XNamespace = "http://schemas.openxmlformats.org/spreadsheetml/2006/main"
    Friend ReadOnly R As XNamespace = "http://schemas.openxmlformats.org/officeDocument/2006/relationships"
    Friend ReadOnly XDR As XNamespace = "http://schemas.openxmlformats.org/drawingml/2006/spreadsheetDrawing"

    ''' <summary>
    ''' Whether the file is an Office Open XML package (by its extension).
    ''' </summary>
    Friend Function IsOpenXml(ByVal fileName As String) As Boolean
        Return {".docx", ".docm", ".xlsx", ".xlsm", ".pptx", ".pptm"}.Contains(Path.GetExtension(fileName).ToLower)
    End Function

    ''' <summary>
    ''' The XML parts of an Office Open XML package by name; throws where the file is no such package.
    ''' </summary>
    Friend Function ReadPackage(ByVal fileName As String) As Dictionary(Of String, XDocument)
        Using zip As ZipArchive = ZipFile.OpenRead(fileName)
            Return zip.Entries.Where(Function(e) e.FullName.EndsWith(".xml") OrElse e.FullName.EndsWith(".rels")) _
                .ToDictionary(Function(e) e.FullName, Function(e) XDocument.Load(e.Open()))
        End Using
    End Function

    ''' <summary>
    ''' The parts whose names start with prefix, in number order (slide2 before slide10).
    ''' </summary>
    Friend Function Parts(ByVal package As Dictionary(Of String, XDocument), ByVal prefix As String) As IEnumerable(Of XDocument)
        Return package.Keys.Where(Function(k) k.StartsWith(prefix) AndAlso k.EndsWith(".xml")) _
            .OrderBy(Function(k) k.Length).ThenBy(Function(k) k) _
            .Select(Function(k) package(k))
    End Function

    ''' <summary>
    ''' The text of the paragraphs (ns "p") under element, each ended by a carriage return as Word
    ''' gives them.
    ''' </summary>
    Friend Function ParagraphText(ByVal element As XContainer, ByVal ns As XNamespace) As String
        Return String.Concat(element.Descendants(ns + "p").Select(Function(para) String.Concat(para.Descendants(ns + "t").Select(Function(t) t.Value)) & vbCr))
    End Function

    ''' <summary>
    ''' The text of any other file: RTF as its plain text, anything else as it reads.
    ''' </summary>
    Friend Function PlainText(ByVal fileName As String) As String
        Dim text As String = File.ReadAllText(fileName)
        If text.StartsWith("{\rtf") Then
            Using box As New System.Windows.Forms.RichTextBox
                box.Rtf = text
                Return box.Text
            End Using
        End If
        Return text
    End Function
End Module
