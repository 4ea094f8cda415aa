Imports System.IO.Compression
Imports System.Text

''' <summary>
''' Word, Excel, PowerPoint, PDF and Publisher files searched through frmMain.
''' </summary>
Public Class OfficeTests
    ''' <summary>
    ''' The three namespace strings are spliced into the root element of each generated part, so the
    ''' w:, p:, a: and r: prefixes and the unprefixed spreadsheet elements all resolve to the
    ''' standard Open XML namespaces.
    ''' </summary>
    Private Const WordNs As String = "xmlns:w=""http://schemas.openxmlformats.org/wordprocessingml/2006/main"""
    Private Const SheetNs As String = "xmlns=""http://schemas.openxmlformats.org/spreadsheetml/2006/main"" xmlns:r=""http://schemas.openxmlformats.org/officeDocument/2006/relationships"""
    Private Const SlideNs As String = "xmlns:p=""http://schemas.openxmlformats.org/presentationml/2006/main"" xmlns:a=""http://schemas.openxmlformats.org/drawingml/2006/main"""

    ''' <summary>
    ''' Writes an Office Open XML package of the given parts (name, XML).
    ''' </summary>
    Private Shared Function WritePackage(ByVal fileName As String, ParamArray parts As String()) As String
        ' NewFolder gives a fresh folder on every call, so ZipArchiveMode.Create never meets an
        ' existing file of the same name.
        Dim filePath As String = Path.Combine(NewFolder(), fileName)
        Using zip As ZipArchive = ZipFile.Open(filePath, ZipArchiveMode.Create)
            ' parts alternates entry name and XML, so the loop steps by two; an odd count would
            ' leave a last name whose XML at i + 1 lies past the end of the array.
            For i As Integer = 0 To parts.Length - 1 Step 2
                ' Each entry's writer is closed before the next entry is created, since a
                ' ZipArchive in Create mode allows only one open entry stream at a time.
                Using writer As New StreamWriter(zip.CreateEntry(parts(i)).Open())
                    writer.Write(parts(i + 1))
                End Using
            Next
        End Using
        ' The archive is disposed at End Using, which writes its central directory, so the
        ' returned path points at a complete package.
        Return filePath
    End Function

    ''' <summary>
    ''' Adds one file and returns the numbers found; the status check reads row 0, so it fits only a
    ''' form whose file list was empty before the call.
    ''' </summary>
    Private Shared Function Searched(ByVal form As PhoneNumberFilesExt.frmMain, ByVal filePath As String) As String()
        form.addFilesToList({filePath})
        Assert.Equal("Done...", form.lstFiles.Items(0).SubItems(3).Text)
        Return RowTexts(form.lstNumbersList, 1)
    End Function

    <Fact>
    Public Sub WordFootnoteCountsOnlyWithFootNotesChecked()
        ' The footnotes part holds a separator footnote with an empty paragraph and a real
        ' footnote with id 1; only the latter carries a number.
        Dim docx As String = WritePackage("a.docx",
            "word/document.xml", "<w:document " & WordNs & "><w:body><w:p><w:r><w:t>Office 555-123-4567</w:t></w:r></w:p></w:body></w:document>",
            "word/footnotes.xml", "<w:footnotes " & WordNs & "><w:footnote w:type=""separator"" w:id=""0""><w:p/></w:footnote>" &
                "<w:footnote w:id=""1""><w:p><w:r><w:t>Home 555-765-4321</w:t></w:r></w:p></w:footnote></w:footnotes>")
        Using form = ShownMain()
            Find(Of CheckBox)(form, "chkFootNote").Checked = False
            ' With the box cleared, only the body text is searched.
            Assert.Equal({"555-123-4567"}, Searched(form, docx))
            Find(Of CheckBox)(form, "chkFootNote").Checked = True
            ' Start searches the already listed file again with the box now checked, and the
            ' footnote number follows the body number in the list.
            Find(Of Button)(form, "btnStart").PerformClick()
            Assert.Equal({"555-123-4567", "555-765-4321"}, RowTexts(form.lstNumbersList, 1))
        End Using
    End Sub

    <Fact>
    Public Sub ExcelNumbersOnEverySheet()
        ' Sheet One's cell B1 has type s, so its value 0 is an index into sharedStrings and yields
        ' the first si entry; sheet Two's cell holds its text inline, so both kinds of cell must
        ' be read.
        Dim xlsx As String = WritePackage("a.xlsx",
            "xl/workbook.xml", "<workbook " & SheetNs & "><sheets><sheet name=""One"" sheetId=""1"" r:id=""rId1""/><sheet name=""Two"" sheetId=""2"" r:id=""rId2""/></sheets></workbook>",
            "xl/_rels/workbook.xml.rels", "<Relationships xmlns=""http://schemas.openxmlformats.org/package/2006/relationships"">" &
                "<Relationship Id=""rId1"" Target=""worksheets/sheet1.xml"" Type=""t""/><Relationship Id=""rId2"" Target=""worksheets/sheet2.xml"" Type=""t""/></Relationships>",
            "xl/sharedStrings.xml", "<sst " & SheetNs & "><si><t>Office 555-123-4567</t></si></sst>",
            "xl/worksheets/sheet1.xml", "<worksheet " & SheetNs & "><sheetData><row r=""1""><c r=""B1"" t=""s""><v>0</v></c></row></sheetData></worksheet>",
            "xl/worksheets/sheet2.xml", "<worksheet " & SheetNs & "><sheetData><row r=""1""><c r=""A1"" t=""inlineStr""><is><t>555-987-6543</t></is></c></row></sheetData></worksheet>")
        Using form = ShownMain()
            Assert.Equal({"555-123-4567", "555-987-6543"}, Searched(form, xlsx))
        End Using

        ' A text box on each sheet and a chart sheet, which can't be saved as text, between them:
        ' each sheet's own text box is read, the sheets after the chart are still searched, and the
        ' chart's error marks the file.
        Dim sheetXml = Function(number As String) "<worksheet " & SheetNs & "><sheetData><row r=""1""><c r=""A1"" t=""inlineStr""><is><t>" & number & "</t></is></c></row></sheetData><drawing r:id=""rId1""/></worksheet>"
        Dim drawingRels = Function(drawing As String) "<Relationships xmlns=""http://schemas.openxmlformats.org/package/2006/relationships""><Relationship Id=""rId1"" Target=""../drawings/" & drawing & """ Type=""t""/></Relationships>"
        Dim drawingXml = Function(number As String) "<xdr:wsDr xmlns:xdr=""http://schemas.openxmlformats.org/drawingml/2006/spreadsheetDrawing"" xmlns:a=""http://schemas.openxmlformats.org/drawingml/2006/main""><xdr:twoCellAnchor><xdr:sp>" &
            "<xdr:nvSpPr><xdr:cNvSpPr txBox=""1""/></xdr:nvSpPr><xdr:txBody><a:p><a:r><a:t>" & number & "</a:t></a:r></a:p></xdr:txBody></xdr:sp></xdr:twoCellAnchor></xdr:wsDr>"
        ' Each worksheet's relationships file uses the same id rId1 for its own drawing, so the id
        ' must be resolved against that sheet's rels, where ../drawings/ leads from xl/worksheets
        ' to xl/drawings.
        xlsx = WritePackage("b.xlsx",
            "xl/workbook.xml", "<workbook " & SheetNs & "><sheets><sheet name=""One"" sheetId=""1"" r:id=""rId1""/><sheet name=""Chart"" sheetId=""3"" r:id=""rId3""/><sheet name=""Two"" sheetId=""2"" r:id=""rId2""/></sheets></workbook>",
            "xl/_rels/workbook.xml.rels", "<Relationships xmlns=""http://schemas.openxmlformats.org/package/2006/relationships"">" &
                "<Relationship Id=""rId1"" Target=""worksheets/sheet1.xml"" Type=""t""/><Relationship Id=""rId2"" Target=""worksheets/sheet2.xml"" Type=""t""/><Relationship Id=""rId3"" Target=""chartsheets/sheet1.xml"" Type=""t""/></Relationships>",
            "xl/worksheets/sheet1.xml", sheetXml("555-123-4567"), "xl/worksheets/_rels/sheet1.xml.rels", drawingRels("drawing1.xml"), "xl/drawings/drawing1.xml", drawingXml("555-111-2222"),
            "xl/chartsheets/sheet1.xml", "<chartsheet " & SheetNs & "/>",
            "xl/worksheets/sheet2.xml", sheetXml("555-987-6543"), "xl/worksheets/_rels/sheet2.xml.rels", drawingRels("drawing2.xml"), "xl/drawings/drawing2.xml", drawingXml("555-333-4444"))
        Using form = ShownMain()
            ' Searched is not used here, since it requires the status Done... and this file is
            ' expected to end with the chart sheet's error.
            form.addFilesToList({xlsx})
            ' Within each sheet the text box number comes before the cell number: 555-111-2222
            ' then 555-123-4567 for One, 555-333-4444 then 555-987-6543 for Two.
            Assert.Equal({"555-111-2222", "555-123-4567", "555-333-4444", "555-987-6543"}, RowTexts(form.lstNumbersList, 1))
            ' Four distinct numbers and none repeated; the counts are still reported although the
            ' file ends in error.
            Assert.Equal("Unique: 4, Duplicate: 0", form.lstFiles.Items(0).SubItems(2).Text)
            Assert.Equal(Drawing.Color.DarkRed, form.lstFiles.Items(0).ForeColor)
        End Using
    End Sub

    <Fact>
    Public Sub PowerPointMasterCountsOnlyWithMasterSlidesChecked()
        ' The master slide carries a number of its own so that its presence or absence in the
        ' results shows whether masters were read.
        Dim pptx As String = WritePackage("a.pptx",
            "ppt/slides/slide1.xml", "<p:sld " & SlideNs & "><p:cSld><p:spTree><p:sp><p:txBody><a:p><a:r><a:t>555-123-4567</a:t></a:r></a:p></p:txBody></p:sp></p:spTree></p:cSld></p:sld>",
            "ppt/slideMasters/slideMaster1.xml", "<p:sldMaster " & SlideNs & "><p:cSld><p:spTree><p:sp><p:txBody><a:p><a:r><a:t>555-000-1111</a:t></a:r></a:p></p:txBody></p:sp></p:spTree></p:cSld></p:sldMaster>")
        Using form = ShownMain()
            ' Cleared, only the normal slide is searched.
            Find(Of CheckBox)(form, "chkOtherSlides").Checked = False
            Assert.Equal({"555-123-4567"}, Searched(form, pptx))
            Find(Of CheckBox)(form, "chkOtherSlides").Checked = True
            ' Start reruns the search over the listed file; the master's number then appears after
            ' the slide's.
            Find(Of Button)(form, "btnStart").PerformClick()
            Assert.Equal({"555-123-4567", "555-000-1111"}, RowTexts(form.lstNumbersList, 1))
        End Using
    End Sub

    <Fact>
    Public Sub PdfNumbersOnEveryPage()
        Using form = ShownMain()
            ' Two pages with one number each; both are found, in page order.
            Assert.Equal({"555-123-4567", "555-987-6543"}, Searched(form, WritePdf("Call 555-123-4567", "Fax 555-987-6543")))
        End Using
    End Sub

    <Fact>
    Public Sub PublisherFileReadAsText()
        ' The .pub file is plain text rather than a real publication, and the search is expected
        ' to find the number in it anyway.
        Dim pub As String = Path.Combine(NewFolder(), "a.pub")
        File.WriteAllText(pub, "Flyer: call 555-123-4567")
        Using form = ShownMain()
            Assert.Equal({"555-123-4567"}, Searched(form, pub))
        End Using
    End Sub

    <Fact>
    Public Sub BrokenWordFileGetsItsErrorInDarkRed()
        Dim docx As String = Path.Combine(NewFolder(), "broken.docx")
        ' The text holds a number but is not a zip archive; the test expects no number to be
        ' listed, so the file is not searched as plain text once the package fails to open.
        File.WriteAllText(docx, "not a zip 555-123-4567")
        Using form = ShownMain()
            form.addFilesToList({docx})
            Dim row As ListViewItem = form.lstFiles.Items(0)
            ' The status column must hold some error text other than Done..., without fixing its
            ' wording.
            Assert.NotEqual("Done...", row.SubItems(3).Text)
            Assert.NotEmpty(row.SubItems(3).Text)
            Assert.Equal(Drawing.Color.DarkRed, row.ForeColor)
            Assert.Empty(form.lstNumbersList.Items)
        End Using
    End Sub

    ''' <summary>
    ''' A PDF with one page for each line of text, in the standard Helvetica font.
    ''' </summary>
    Private Shared Function WritePdf(ParamArray pages As String()) As String
        ' Objects 1 to 3 are the catalog, the page tree and the font; page i gets object 4 + 2i
        ' and its content stream 5 + 2i. For two pages Kids is [4 0 R 6 0 R] and the streams are
        ' objects 5 and 7.
        Dim objects As New List(Of String) From {
            "<< /Type /Catalog /Pages 2 0 R >>",
            "<< /Type /Pages /Kids [" & String.Join(" ", pages.Select(Function(p, i) (4 + 2 * i) & " 0 R")) & "] /Count " & pages.Length & " >>",
            "<< /Type /Font /Subtype /Type1 /BaseFont /Helvetica >>"}
        For i As Integer = 0 To pages.Length - 1
            ' The text is set in 12-point type at 72 across and 700 up on a 612 by 792 page; it
            ' sits in a literal string, so page text must not hold backslashes or unbalanced
            ' parentheses.
            Dim content As String = "BT /F1 12 Tf 72 700 Td (" & pages(i) & ") Tj ET"
            objects.Add("<< /Type /Page /Parent 2 0 R /MediaBox [0 0 612 792] /Resources << /Font << /F1 3 0 R >> >> /Contents " & (5 + 2 * i) & " 0 R >>")
            ' The Length is a character count, which equals the byte count only because the file
            ' is written as ASCII.
            objects.Add("<< /Length " & content.Length & " >>" & vbLf & "stream" & vbLf & content & vbLf & "endstream")
        Next
        Dim pdf As New StringBuilder("%PDF-1.4" & vbLf)
        Dim offsets As New List(Of Integer)
        For i As Integer = 0 To objects.Count - 1
            ' Each object's offset is taken before it is appended; with ASCII output one character
            ' is one byte, so the StringBuilder length is the byte offset the cross-reference
            ' table needs.
            offsets.Add(pdf.Length)
            pdf.Append((i + 1) & " 0 obj" & vbLf & objects(i) & vbLf & "endobj" & vbLf)
        Next
        Dim xref As Integer = pdf.Length
        ' Entry 0 is the free head with generation 65535; every entry is exactly 20 bytes: ten
        ' digits, space, five digits, space, a letter, space and a line feed.
        pdf.Append("xref" & vbLf & "0 " & (objects.Count + 1) & vbLf & "0000000000 65535 f " & vbLf)
        offsets.ForEach(Sub(o) pdf.Append(o.ToString("D10") & " 00000 n " & vbLf))
        ' Size counts entry 0 as well, so two pages give 7 objects and /Size 8; startxref carries
        ' the table offset saved just before it.
        pdf.Append("trailer" & vbLf & "<< /Size " & (objects.Count + 1) & " /Root 1 0 R >>" & vbLf & "startxref" & vbLf & xref & vbLf & "%%EOF")
        Dim filePath As String = Path.Combine(NewFolder(), "a.pdf")
        ' ASCII encoding turns any character outside ASCII into a question mark, so page text
        ' should stay within ASCII.
        File.WriteAllText(filePath, pdf.ToString(), Encoding.ASCII)
        Return filePath
    End Function
End Class
