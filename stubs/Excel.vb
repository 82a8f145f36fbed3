' Stand-in for the Excel automation object used by the exports (Form3 Button1_Click_1, Form8
' ExportExcel and PDFExport), because Excel is not on this machine. CreateObject("Excel.Application")
' finds this class by its ProgId. It carries only the members those exports call. Workbooks are
' kept in Excel's "XML Spreadsheet 2003" format (System.Xml, which Mono ships; System.Xml.Linq it
' does not by default), and PDF export is handed to LibreOffice (soffice).

<System.Runtime.InteropServices.ProgId("Excel.Application")>
Friend Class ExcelApplication
    Public Visible As Boolean
    ' Nothing here ever asks the user, so this is only kept.
    Public DisplayAlerts As Boolean = True
    Public ReadOnly Workbooks As New ExcelWorkbooks

    ' Nothing runs outside the program, so there is nothing to end.
    Public Sub Quit()
    End Sub
End Class

Friend Class ExcelWorkbooks
    ' A missing or unreadable file throws, as Workbooks.Open does in Excel.
    Public Function open(fileName As String) As ExcelWorkbook
        Return New ExcelWorkbook(fileName)
    End Function
End Class

Friend Class ExcelWorkbook
    Friend Const Ns = "urn:schemas-microsoft-com:office:spreadsheet"
    Friend ReadOnly Xml As New System.Xml.XmlDocument With {.PreserveWhitespace = True}
    Private ReadOnly FullName As String

    Friend Sub New(fileName As String)
        FullName = fileName
        Using s = System.IO.File.OpenRead(fileName)
            Xml.Load(s)
        End Using
    End Sub

    ' 1-based, as in Excel.
    Public ReadOnly Property Worksheets(index As Integer) As ExcelWorksheet
        Get
            Dim ws = Xml.GetElementsByTagName("Worksheet", Ns)(index - 1)
            If ws Is Nothing Then Throw New ArgumentOutOfRangeException("index")
            Return New ExcelWorksheet(Me, ws, index)
        End Get
    End Property

    ' The templates hold one sheet, which is the active one.
    Public ReadOnly Property ActiveSheet As ExcelWorksheet
        Get
            Return Worksheets(1)
        End Get
    End Property

    Public Sub SaveAs(fileName As String)
        Xml.Save(fileName)
    End Sub

    Public Sub Close(saveChanges As Boolean)
        If saveChanges Then Xml.Save(FullName)
    End Sub
End Class

Friend Class ExcelWorksheet
    Private ReadOnly Book As ExcelWorkbook
    Private ReadOnly Element As System.Xml.XmlElement
    Private ReadOnly Index As Integer

    Friend Sub New(book As ExcelWorkbook, element As System.Xml.XmlElement, index As Integer)
        Me.Book = book
        Me.Element = element
        Me.Index = index
    End Sub

    ' A single cell such as "b8" or "D16".
    Public Function Range(address As String) As ExcelRange
        Dim m = System.Text.RegularExpressions.Regex.Match(address, "^\$?([A-Za-z]{1,3})\$?([0-9]+)$")
        If Not m.Success Then Throw New ArgumentException("Not a single-cell address: " & address)
        Dim col = 0
        For Each c In m.Groups(1).Value.ToUpperInvariant()
            col = col * 26 + AscW(c) - 64
        Next
        Return New ExcelRange(Me, CInt(m.Groups(2).Value), col)
    End Function

    ' The Cell element at row and col, made (with its Row and Table) if missing.
    Friend Function Cell(row As Integer, col As Integer) As System.Xml.XmlElement
        Dim table = Element("Table", ExcelWorkbook.Ns)
        If table Is Nothing Then table = Element.PrependChild(Book.Xml.CreateElement("Table", ExcelWorkbook.Ns))
        ' Counts that no longer cover the cells would make Excel refuse the file.
        table.RemoveAttribute("ExpandedRowCount", ExcelWorkbook.Ns)
        table.RemoveAttribute("ExpandedColumnCount", ExcelWorkbook.Ns)
        Return Child(Child(table, "Row", row), "Cell", col)
    End Function

    ' Finds the Row or Cell at a 1-based position under parent, following the format's rules: an
    ' element without ss:Index follows the one before it, and ss:Span / ss:MergeAcross widen it.
    ' A new element gets an explicit ss:Index, and so does the element it is put in front of.
    Private Function Child(parent As System.Xml.XmlElement, name As String, position As Integer) As System.Xml.XmlElement
        Dim last = 0
        For Each n As System.Xml.XmlNode In parent.ChildNodes
            If n.LocalName <> name OrElse n.NamespaceURI <> ExcelWorkbook.Ns Then Continue For
            Dim e = CType(n, System.Xml.XmlElement)
            Dim first = If(e.HasAttribute("Index", ExcelWorkbook.Ns), CInt(e.GetAttribute("Index", ExcelWorkbook.Ns)), last + 1)
            last = first + Val(e.GetAttribute("Span", ExcelWorkbook.Ns)) + Val(e.GetAttribute("MergeAcross", ExcelWorkbook.Ns))
            If position >= first AndAlso position <= last Then Return e
            If position < first Then
                SetAttr(e, "Index", first)
                Return parent.InsertBefore(NewIndexed(name, position), e)
            End If
        Next
        Return parent.AppendChild(NewIndexed(name, position))
    End Function

    Private Function NewIndexed(name As String, position As Integer) As System.Xml.XmlElement
        NewIndexed = Book.Xml.CreateElement(name, ExcelWorkbook.Ns)
        SetAttr(NewIndexed, "Index", position)
    End Function

    Friend Shared Sub SetAttr(e As System.Xml.XmlElement, name As String, value As String)
        Dim a = e.OwnerDocument.CreateAttribute("ss", name, ExcelWorkbook.Ns)
        a.Value = value
        e.SetAttributeNode(a)
    End Sub

    ' Type 0 is PDF. As in Excel, only this sheet is exported. LibreOffice does the conversion.
    Public Sub ExportAsFixedFormat(type As Integer, fileName As String)
        If type <> 0 Then Throw New NotSupportedException("Only PDF (type 0) export is available.")
        Dim dir = System.IO.Path.Combine(System.IO.Path.GetTempPath(), "tbalance-" & Guid.NewGuid().ToString("N"))
        System.IO.Directory.CreateDirectory(dir)
        Try
            Dim xls = System.IO.Path.Combine(dir, "sheet.xls")
            CopyForLibreOffice().Save(xls)
            ' An own profile folder keeps a LibreOffice that the user has open out of the way. The
            ' XSLT import filter is named because the one LibreOffice picks by itself ignores cell
            ' formats such as wrapped text.
            Dim args = "-env:UserInstallation=file://" & dir & "/profile --headless --infilter=""MS Excel 2003 XML"" --convert-to pdf --outdir """ & dir & """ """ & xls & """"
            Using p = System.Diagnostics.Process.Start(New System.Diagnostics.ProcessStartInfo("soffice", args) With {.UseShellExecute = False})
                p.WaitForExit()
            End Using
            ' No PDF (a failed conversion) throws here.
            System.IO.File.Copy(System.IO.Path.Combine(dir, "sheet.pdf"), fileName, True)
        Finally
            System.IO.Directory.Delete(dir, True)
        End Try
    End Sub

    ' The workbook with only this sheet, in the form LibreOffice's XSLT import filter reads right.
    Private Function CopyForLibreOffice() As System.Xml.XmlDocument
        Const Html = "http://www.w3.org/TR/REC-html40"
        Dim copy = CType(Book.Xml.Clone(), System.Xml.XmlDocument)
        Dim sheets = copy.GetElementsByTagName("Worksheet", ExcelWorkbook.Ns)
        For i = sheets.Count - 1 To 0 Step -1
            If i <> Index - 1 Then sheets(i).ParentNode.RemoveChild(sheets(i))
        Next
        ' The filter places rows in file order and skips their ss:Index, so the empty rows in
        ' between are spelled out.
        Dim rows As New System.Collections.Generic.List(Of System.Xml.XmlElement)
        For Each r In copy.GetElementsByTagName("Row", ExcelWorkbook.Ns)
            rows.Add(r)
        Next
        Dim last = 0
        For Each r In rows
            Dim first = If(r.HasAttribute("Index", ExcelWorkbook.Ns), CInt(r.GetAttribute("Index", ExcelWorkbook.Ns)), last + 1)
            For i = last + 1 To first - 1
                r.ParentNode.InsertBefore(copy.CreateElement("Row", ExcelWorkbook.Ns), r)
            Next
            r.RemoveAttribute("Index", ExcelWorkbook.Ns)
            last = first + Val(r.GetAttribute("Span", ExcelWorkbook.Ns))
        Next
        ' LibreOffice 7.4 shows the line breaks of plain cell text only at times, but always those
        ' of formatted text, so multi-line text gets a black font span.
        For Each d As System.Xml.XmlElement In copy.GetElementsByTagName("Data", ExcelWorkbook.Ns)
            If TypeOf d.FirstChild Is System.Xml.XmlText AndAlso d.InnerText.Contains(vbLf) Then
                Dim font = copy.CreateElement("html", "Font", Html)
                font.SetAttribute("Color", Html, "#000000")
                font.AppendChild(d.FirstChild)
                d.AppendChild(font)
            End If
        Next
        Return copy
    End Function
End Class

Friend Class ExcelRange
    Private ReadOnly Sheet As ExcelWorksheet
    Private ReadOnly Row, Col As Integer

    Friend Sub New(sheet As ExcelWorksheet, row As Integer, col As Integer)
        Me.Sheet = sheet
        Me.Row = row
        Me.Col = col
    End Sub

    ' Numbers are stored as Number, anything else as its text; Nothing empties the cell. Line
    ' breaks stay in the text, as Excel keeps them in a cell.
    Public WriteOnly Property Value As Object
        Set(v As Object)
            Dim cell = Sheet.Cell(Row, Col)
            cell.RemoveAttribute("Formula", ExcelWorkbook.Ns)
            If cell("Data", ExcelWorkbook.Ns) IsNot Nothing Then cell.RemoveChild(cell("Data", ExcelWorkbook.Ns))
            If v Is Nothing Then Return
            Dim data = cell.OwnerDocument.CreateElement("Data", ExcelWorkbook.Ns)
            Dim code = Type.GetTypeCode(v.GetType())
            ExcelWorksheet.SetAttr(data, "Type", If(code >= TypeCode.SByte AndAlso code <= TypeCode.Decimal, "Number", "String"))
            data.InnerText = Convert.ToString(v, Globalization.CultureInfo.InvariantCulture)
            cell.PrependChild(data)
        End Set
    End Property
End Class
