' Stand-in for DevExpress (DevExpress.Pdf, DevExpress.XtraPdfViewer): only what the project's files use.
' PdfViewer shows the loaded file's name and page count; PdfDocumentProcessor opens, merges and saves files with PDFsharp.
Imports System.IO
Imports System.Text
Imports System.Text.RegularExpressions

Namespace DevExpress.Pdf
    Public Class PdfPage
    End Class
    Public Class PdfDocument
        Public ReadOnly Property Pages As New List(Of PdfPage)
        Friend Sub New(pageCount As Integer)
            For i = 1 To pageCount
                Pages.Add(New PdfPage)
            Next
        End Sub
    End Class
    ''' <summary>Opens, merges and saves PDF files (PDFsharp does the work).</summary>
    Public Class PdfDocumentProcessor
        Implements IDisposable
        Private doc As PdfSharp.Pdf.PdfDocument
        ''' <summary>
        ''' Each read returns a new PdfDocument whose pages are empty placeholders, one per page,
        ''' unlike DevExpress, where the pages hold the loaded document's content.
        ''' </summary>
        Public ReadOnly Property Document As PdfDocument
            Get
                Return New PdfDocument(If(doc Is Nothing, 0, doc.PageCount))
            End Get
        End Property
        Public Sub CreateEmptyDocument()
            doc = New PdfSharp.Pdf.PdfDocument
        End Sub
        Public Sub LoadDocument(path As String)
            doc = PdfSharp.Pdf.IO.PdfReader.Open(path, PdfSharp.Pdf.IO.PdfDocumentOpenMode.Modify)
        End Sub
        Public Sub AppendDocument(stream As Stream)
            Dim part = PdfSharp.Pdf.IO.PdfReader.Open(stream, PdfSharp.Pdf.IO.PdfDocumentOpenMode.Import)
            If doc Is Nothing Then CreateEmptyDocument()
            For Each page As PdfSharp.Pdf.PdfPage In part.Pages
                doc.AddPage(page)
            Next
        End Sub
        Public Sub SaveDocument(path As String)
            doc.Save(path)
        End Sub
        Public Sub SaveDocument(stream As Stream)
            doc.Save(stream, False)
        End Sub
        Public Sub Dispose() Implements IDisposable.Dispose
            doc?.Dispose()
        End Sub
    End Class
End Namespace

Namespace DevExpress.Pdf.Native
    ''' <summary>Page counting and a minimal text-only PDF writer for the stand-in's exports.</summary>
    Friend Module PlainPdf
        Function PageCount(bytes As Byte()) As Integer
            Try
                Using ms As New MemoryStream(bytes)
                    Return PdfSharp.Pdf.IO.PdfReader.Open(ms, PdfSharp.Pdf.IO.PdfDocumentOpenMode.InformationOnly).PageCount
                End Using
            Catch ex As Exception
                ' A file PDFsharp cannot read is counted by its page objects.
            End Try
            Dim s = Encoding.GetEncoding(28591).GetString(bytes)
            Dim n = Regex.Matches(s, "/Type\s*/Page(?![a-zA-Z])").Count
            If n > 0 Then Return n
            For Each m As Match In Regex.Matches(s, "/Count\s+(\d+)")
                n = Math.Max(n, CInt(m.Groups(1).Value))
            Next
            Return n
        End Function

        ''' <summary>Writes the lines as Courier text, 60 lines a page.</summary>
        Sub Write(path As String, lines As IList(Of String))
            Dim pages = Math.Max(1, CInt(Math.Ceiling(lines.Count / 60.0)))
            Dim objs As New List(Of String)
            objs.Add("<< /Type /Catalog /Pages 2 0 R >>")
            objs.Add("<< /Type /Pages /Kids [" & String.Join(" ", Enumerable.Range(0, pages).Select(Function(i) (4 + i * 2) & " 0 R")) & "] /Count " & pages & " >>")
            objs.Add("<< /Type /Font /Subtype /Type1 /BaseFont /Courier >>")
            For p = 0 To pages - 1
                Dim sb As New StringBuilder("BT /F1 9 Tf 11 TL 36 806 Td" & vbLf)
                For Each l In lines.Skip(p * 60).Take(60)
                    sb.Append("(" & l.Replace("\", "\\").Replace("(", "\(").Replace(")", "\)") & ") Tj T*" & vbLf)
                Next
                sb.Append("ET")
                objs.Add("<< /Type /Page /Parent 2 0 R /MediaBox [0 0 595 842] /Resources << /Font << /F1 3 0 R >> >> /Contents " & (5 + p * 2) & " 0 R >>")
                objs.Add("<< /Length " & Encoding.GetEncoding(28591).GetByteCount(sb.ToString()) & " >>" & vbLf & "stream" & vbLf & sb.ToString() & vbLf & "endstream")
            Next
            Dim enc = Encoding.GetEncoding(28591)
            Using fs As New FileStream(path, FileMode.Create)
                Dim offsets As New List(Of Long)
                Dim w = Sub(t As String)
                            Dim b = enc.GetBytes(t)
                            fs.Write(b, 0, b.Length)
                        End Sub
                w("%PDF-1.4" & vbLf)
                For i = 0 To objs.Count - 1
                    offsets.Add(fs.Position)
                    w((i + 1) & " 0 obj" & vbLf & objs(i) & vbLf & "endobj" & vbLf)
                Next
                Dim xref = fs.Position
                w("xref" & vbLf & "0 " & (objs.Count + 1) & vbLf & "0000000000 65535 f " & vbLf)
                For Each o In offsets
                    w(o.ToString("0000000000") & " 00000 n " & vbLf)
                Next
                w("trailer" & vbLf & "<< /Size " & (objs.Count + 1) & " /Root 1 0 R >>" & vbLf & "startxref" & vbLf & xref & vbLf & "%%EOF" & vbLf)
            End Using
        End Sub
    End Module
End Namespace

Namespace DevExpress.XtraPdfViewer
    Public Class PdfViewer
        Inherits Panel
        Private bytes As Byte()
        Private ReadOnly info As New Label With {.Dock = DockStyle.Fill, .TextAlign = ContentAlignment.MiddleCenter, .Text = "(no document)"}
        Public Sub New()
            Controls.Add(info)
        End Sub
        ''' <summary>
        ''' CurrentPageNumber is 1 whenever a document is loaded, and ZoomFactor is only kept,
        ''' because no pages are drawn. In DevExpress they follow the page shown and the zoom
        ''' applied.
        ''' </summary>
        Public ReadOnly Property CurrentPageNumber As Integer
            Get
                Return If(bytes Is Nothing, 0, 1)
            End Get
        End Property
        Public Property ZoomFactor As Single = 100
        Public Sub LoadDocument(stream As Stream)
            Using ms As New MemoryStream
                stream.CopyTo(ms)
                Show("PDF document", ms.ToArray())
            End Using
        End Sub
        Public Sub LoadDocument(path As String)
            Show(IO.Path.GetFileName(path), File.ReadAllBytes(path))
        End Sub
        Public Sub SaveDocument(path As String)
            File.WriteAllBytes(path, bytes)
        End Sub
        Private Overloads Sub Show(name As String, data As Byte())
            bytes = data
            info.Text = name & vbCrLf & DevExpress.Pdf.Native.PlainPdf.PageCount(data) & " page(s)"
        End Sub
    End Class
End Namespace
