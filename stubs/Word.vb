' Stand-in for the Word automation object used by the export (Form8 WordExport), because Word is
' not on this machine. CreateObject("Word.Application") finds this class by its ProgId. It carries
' only the members that export calls. Report.doc is an RTF file (Word opens RTF under a .doc
' name); the added paragraphs are written into it as RTF.

<System.Runtime.InteropServices.ProgId("Word.Application")>
Friend Class WordApplication
    Public Visible As Boolean
    Public ReadOnly Documents As New WordDocuments

    ' Nothing runs outside the program, so there is nothing to end.
    Public Sub Quit()
    End Sub
End Class

Friend Class WordDocuments
    ' A missing file throws, as Documents.Open does in Word.
    Public Function open(fileName As String) As WordDocument
        Return New WordDocument(fileName)
    End Function
End Class

Friend Class WordDocument
    ' Latin-1 keeps every byte of the RTF as it is, whatever code page it declares.
    Private Shared ReadOnly Bytes As System.Text.Encoding = System.Text.Encoding.GetEncoding(28591)
    Private ReadOnly Template As String
    Public ReadOnly Content As New WordContent

    Friend Sub New(fileName As String)
        Template = System.IO.File.ReadAllText(fileName, Bytes)
    End Sub

    ' Writes the template with the added paragraphs in front of its final closing brace.
    Public Sub SaveAs(fileName As String)
        Dim text As New System.Text.StringBuilder(vbCrLf)
        For Each p In Content.Paragraphs.Added
            text.Append(Rtf(p.Range.Text) & "\par" & vbCrLf)
        Next
        System.IO.File.WriteAllText(fileName, Template.Insert(Template.LastIndexOf("}"c), text.ToString()), Bytes)
    End Sub

    ' Escapes \ { }, makes each line break a paragraph and writes non-ASCII as \uN? (N signed 16-bit).
    Friend Shared Function Rtf(s As String) As String
        Dim r As New System.Text.StringBuilder
        For Each c In s.Replace(vbCrLf, vbLf).Replace(vbCr, vbLf)
            Dim n = AscW(c)
            If c = "\"c OrElse c = "{"c OrElse c = "}"c Then
                r.Append("\" & c)
            ElseIf c = vbLf Then
                r.Append("\par" & vbCrLf)
            ElseIf n > 127 Then
                r.Append("\u" & If(n > 32767, n - 65536, n) & "?")
            Else
                r.Append(c)
            End If
        Next
        Return r.ToString()
    End Function
End Class

' The document's whole text (Word's Document.Content); only its Paragraphs are used.
Friend Class WordContent
    Public ReadOnly Paragraphs As New WordParagraphs
End Class

Friend Class WordParagraphs
    Friend ReadOnly Added As New System.Collections.Generic.List(Of WordParagraph)

    ' A new paragraph at the end of the document.
    Public Function Add() As WordParagraph
        Dim p As New WordParagraph
        Added.Add(p)
        Return p
    End Function
End Class

Friend Class WordParagraph
    Public ReadOnly Range As New WordRange
End Class

Friend Class WordRange
    Public Text As String = ""
End Class
