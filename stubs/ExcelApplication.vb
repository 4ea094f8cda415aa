' Stand-in for Microsoft Excel's automation object (CreateObject("Excel.Application")), for machines
' where Office is not installed. It reads the workbook's cells and the text of the shapes on its
' sheets for real: an .xlsx/.xlsm from its XML parts, any other file (.xls) as text on one sheet. Not
' Microsoft's code.

<ProgId("Excel.Application")>
Public Class ExcelApplication
    Public Property IgnoreRemoteRequests As Boolean
    Public Property DisplayAlerts As Boolean
    Public Property Visible As Boolean
    Public Property UserControl As Boolean
    Public ReadOnly Property Workbooks As New ExcelWorkbooks

    Public ReadOnly Property ActiveWorkbook As Object
        Get
            Return If(Workbooks.Count > 0, Workbooks(Workbooks.Count), Nothing)
        End Get
    End Property

    ''' <summary>
    ''' Each open workbook has one window.
    ''' </summary>
    Public ReadOnly Property ActiveWindow As Object
        Get
            Return ActiveWorkbook
        End Get
    End Property

    Public ReadOnly Property Sheets As Object
        Get
            Return ActiveWorkbook.Sheets
        End Get
    End Property

    Public ReadOnly Property ActiveSheet As Object
        Get
            Return ActiveWorkbook.Sheets(1)
        End Get
    End Property
End Class

Public Class ExcelWorkbooks
    Inherits OfficeCollection

    Public Function Open(ByVal Filename As String, Optional ByVal Password As Object = Nothing, Optional ByVal [ReadOnly] As Object = Nothing) As Object
        Return Add(New ExcelWorkbook(Filename))
    End Function
End Class

Public Class ExcelWorkbook
    Inherits OfficeFile

    Public ReadOnly Property Sheets As New OfficeCollection

    Friend Sub New(ByVal fileName As String)
        If Not IsOpenXml(fileName) Then
            Sheets.Add(New ExcelSheet(Path.GetFileNameWithoutExtension(fileName), PlainText(fileName).Split({vbCrLf, vbLf}, StringSplitOptions.None)))
            Return
        End If
        Dim package = ReadPackage(fileName)
        Dim sharedStrings As New List(Of String)
        If package.ContainsKey("xl/sharedStrings.xml") Then
            sharedStrings = package("xl/sharedStrings.xml").Root.Elements(S + "si").Select(Function(si) String.Concat(si.Descendants(S + "t").Select(Function(t) t.Value))).ToList()
        End If
        For Each sheet In package("xl/workbook.xml").Root.Descendants(S + "sheet")
            Dim partName As String = PartTarget(package, "xl/workbook.xml", sheet.Attribute(R + "id").Value)
            Dim part As XDocument = package(partName)
            Dim rows = part.Descendants(S + "row").Select(Function(row) RowText(row, sharedStrings))
            Dim xlSheet As New ExcelSheet(sheet.Attribute("name").Value, rows, part.Root.Name.LocalName = "chartsheet")
            Dim drawing As XElement = part.Root.Element(S + "drawing")
            If drawing IsNot Nothing Then
                For Each shape In package(PartTarget(package, partName, drawing.Attribute(R + "id").Value)).Descendants(XDR + "sp")
                    xlSheet.Shapes.Add(New ExcelShape(shape))
                Next
            End If
            Sheets.Add(xlSheet)
        Next
    End Sub

    ''' <summary>
    ''' The name of the part that the relationship id of part source points to.
    ''' </summary>
    Private Shared Function PartTarget(ByVal package As Dictionary(Of String, XDocument), ByVal source As String, ByVal id As String) As String
        Dim rels As String = source.Insert(source.LastIndexOf("/"c) + 1, "_rels/") & ".rels"
        Dim target As String = package(rels).Root.Elements().First(Function(rel) rel.Attribute("Id").Value = id).Attribute("Target").Value
        Return New Uri(New Uri("http://part/" & source), target).AbsolutePath.Substring(1)
    End Function

    ''' <summary>
    ''' A row's cells joined by tabs, each in the column its reference (A1, C7) names.
    ''' </summary>
    Private Shared Function RowText(ByVal row As XElement, ByVal sharedStrings As List(Of String)) As String
        Dim cells As New List(Of String)
        For Each cell In row.Elements(S + "c")
            If cell.Attribute("r") IsNot Nothing Then
                Dim column As Integer = 0
                For Each c As Char In cell.Attribute("r").Value.TakeWhile(Function(ch) Char.IsLetter(ch))
                    column = column * 26 + (AscW(Char.ToUpper(c)) - AscW("A"c) + 1)
                Next
                Do While cells.Count < column - 1
                    cells.Add("")
                Loop
            End If
            Dim value As XElement = cell.Element(S + "v")
            Select Case CStr(cell.Attribute("t"))
                Case "s"
                    cells.Add(sharedStrings(CInt(value.Value)))
                Case "inlineStr"
                    cells.Add(String.Concat(cell.Descendants(S + "t").Select(Function(t) t.Value)))
                Case Else
                    cells.Add(If(value Is Nothing, "", value.Value))
            End Select
        Next
        Return String.Join(vbTab, cells)
    End Function
End Class

Public Class ExcelSheet
    Private ReadOnly rows As List(Of String)
    Private ReadOnly chart As Boolean
    Public ReadOnly Property Name As String
    Public ReadOnly Property Shapes As New List(Of ExcelShape)

    Friend Sub New(ByVal name As String, ByVal rows As IEnumerable(Of String), Optional ByVal chart As Boolean = False)
        Me.Name = name
        Me.rows = rows.ToList()
        Me.chart = chart
    End Sub

    ''' <summary>
    ''' Writes the sheet as Unicode text, tab-delimited, as Excel's FileFormat 42 (xlUnicodeText) does;
    ''' a chart sheet, which has no cells, can't be saved as text.
    ''' </summary>
    Public Sub SaveAs(ByVal Filename As String, Optional ByVal FileFormat As Object = Nothing, Optional ByVal CreateBackup As Object = Nothing)
        If chart Then Throw New InvalidOperationException("A chart sheet can't be saved as text.")
        File.WriteAllLines(Filename, rows, System.Text.Encoding.Unicode)
    End Sub
End Class

''' <summary>
''' A shape drawn on a sheet, with its text: a text box (type 17) or another shape (type 1).
''' </summary>
Public Class ExcelShape
    Inherits Part

    Public ReadOnly Property Type As Integer

    Friend Sub New(ByVal shape As XElement)
        MyBase.New(ParagraphText(shape, A))
        Type = If(CStr(shape.Descendants(XDR + "cNvSpPr").FirstOrDefault()?.Attribute("txBox")) = "1", 17, 1)
    End Sub
End Class
