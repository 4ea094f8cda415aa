' Stand-in for Microsoft PowerPoint's automation object (CreateObject("Powerpoint.Application")), for
' machines where Office is not installed. It reads the presentation's text for real: a .pptx/.pptm
' from its XML parts (slides and masters), any other file (.ppt) as text on one slide. Not
' Microsoft's code.

<ProgId("PowerPoint.Application")>
Public Class PowerPointApplication
    Public ReadOnly Property Presentations As New PowerPointPresentations
End Class

Public Class PowerPointPresentations
    Inherits OfficeCollection

    Public Function Open(ByVal FileName As String, Optional ByVal [ReadOnly] As Object = Nothing, Optional ByVal Untitled As Object = Nothing, Optional ByVal WithWindow As Object = Nothing) As Object
        Return Add(New PowerPointPresentation(FileName))
    End Function
End Class

Public Class PowerPointPresentation
    Inherits OfficeFile

    Public ReadOnly Property Slides As New OfficeCollection
    Public ReadOnly Property SlideMaster As Page
    Public ReadOnly Property NotesMaster As Page
    Public ReadOnly Property HandoutMaster As Page
    Public ReadOnly Property TitleMaster As Page

    ''' <summary>
    ''' Title masters belong to presentations of PowerPoint 2000 and older.
    ''' </summary>
    Public ReadOnly Property HasTitleMaster As Boolean
        Get
            Return TitleMaster IsNot Nothing
        End Get
    End Property

    Friend Sub New(ByVal fileName As String)
        If Not IsOpenXml(fileName) Then
            Dim slide As New Page
            slide.Shapes.Add(New Part(PlainText(fileName)))
            Slides.Add(slide)
            Return
        End If
        Dim package = ReadPackage(fileName)
        For Each part In Parts(package, "ppt/slides/slide")
            Slides.Add(ShapesOf(part))
        Next
        SlideMaster = Parts(package, "ppt/slideMasters/slideMaster").Select(AddressOf ShapesOf).FirstOrDefault()
        NotesMaster = Parts(package, "ppt/notesMasters/notesMaster").Select(AddressOf ShapesOf).FirstOrDefault()
        HandoutMaster = Parts(package, "ppt/handoutMasters/handoutMaster").Select(AddressOf ShapesOf).FirstOrDefault()
    End Sub

    ''' <summary>
    ''' A slide or master with a shape for each text body it holds.
    ''' </summary>
    Private Shared Function ShapesOf(ByVal part As XDocument) As Page
        Dim slide As New Page
        slide.Shapes.AddRange(part.Descendants(P + "txBody").Select(Function(body) New Part(ParagraphText(body, A))))
        Return slide
    End Function
End Class
