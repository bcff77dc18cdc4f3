' Stand-in for Microsoft Excel and its interop types. Excel is a host program that this machine
' does not have (there is no COM), so this class library keeps only the members that Form2 calls:
' it remembers what is written into the workbook and exports it as a plain-text PDF.
Imports System.IO
Imports System.Runtime.InteropServices
Imports System.Text

Namespace Microsoft.Office.Core
    Public Enum MsoTriState
        msoFalse = 0
        msoCTrue = 1
    End Enum
End Namespace

Namespace Microsoft.Office.Interop.Excel
    Public Enum XlFixedFormatType
        xlTypePDF = 0
    End Enum

    Public Enum XlFixedFormatQuality
        xlQualityStandard = 0
    End Enum

    Public Class Application
        Public ReadOnly Property Workbooks As New Workbooks

        ' Nothing runs outside this process. As in Excel, a workbook with unsaved changes stays open
        ' (Excel would wait, hidden, for the answer to its save prompt) and keeps the instance alive.
        Public Sub Quit()
            Workbooks.Opened.RemoveAll(Function(book) Not book.Changed)
        End Sub
    End Class

    Public Class Workbooks
        Friend ReadOnly Opened As New List(Of Workbook)

        Public ReadOnly Property Count As Integer
            Get
                Return Opened.Count
            End Get
        End Property

        Public Function Open(Filename As String) As Workbook
            If Not File.Exists(Filename) Then
                Throw New COMException("'" & Filename & "' could not be found.", &H800A03EC)
            End If
            Opened.Add(New Workbook(Me, Filename))
            Return Opened.Last()
        End Function
    End Class

    Public Class Workbook
        Private ReadOnly books As Workbooks
        Private ReadOnly fileName As String
        ' The template holds one sheet.
        Private ReadOnly sheetList As New List(Of Worksheet) From {New Worksheet}

        ''' <summary>
        ''' The file's contents are never read, so every workbook starts with one empty sheet.
        ''' Excel, by contrast, loads the sheets and cells stored in the file.
        ''' </summary>
        Friend Sub New(books As Workbooks, fileName As String)
            Me.books = books
            Me.fileName = fileName
        End Sub

        Friend Function Changed() As Boolean
            Return sheetList.Any(Function(sheet) sheet.Written.Count > 0 OrElse sheet.Shapes.Pictures.Count > 0)
        End Function

        ''' <summary>Closes the workbook. Only SaveChanges False is called, so the changes are dropped.</summary>
        Public Sub Close(Optional SaveChanges As Object = Nothing)
            books.Opened.Remove(Me)
        End Sub

        Public ReadOnly Property Sheets(index As Integer) As Worksheet
            Get
                Return sheetList(index - 1)
            End Get
        End Property

        ''' <summary>Writes a one-page PDF that lists the workbook, its written cells and its pictures.</summary>
        Public Sub ExportAsFixedFormat(Type As XlFixedFormatType, Filename As String, Optional Quality As XlFixedFormatQuality = XlFixedFormatQuality.xlQualityStandard,
                                       Optional IncludeDocProperties As Boolean = False, Optional IgnorePrintAreas As Boolean = False)
            ' Quality, IncludeDocProperties and IgnorePrintAreas are ignored here. Excel applies
            ' them when it exports.
            Dim lines As New List(Of String) From {"Libro: " & Me.fileName}
            For s = 1 To sheetList.Count
                For Each cell In sheetList(s - 1).Written
                    lines.Add(String.Format("Hoja {0}, fila {1}, columna {2}: {3}", s, cell.Key.Item1, cell.Key.Item2, cell.Value))
                Next
                For Each picture In sheetList(s - 1).Shapes.Pictures
                    lines.Add(String.Format("Hoja {0}, imagen: {1}", s, picture))
                Next
            Next
            File.WriteAllBytes(Filename, Pdf(String.Join(vbLf, lines).Replace(vbCr, "").Split(ChrW(10))))
        End Sub

        Private Shared Function Pdf(lines As String()) As Byte()
            Dim latin1 = Encoding.GetEncoding("ISO-8859-1")
            Dim height = Math.Max(842, 14 * lines.Length + 80)
            Dim width = Math.Max(595, 6 * lines.Max(Function(l) l.Length) + 80)
            Dim text As New StringBuilder("BT /F1 10 Tf 14 TL 40 " & (height - 40) & " Td")
            For Each line In lines
                text.Append(" (" & line.Replace("\", "\\").Replace("(", "\(").Replace(")", "\)") & ") Tj T*")
            Next
            text.Append(" ET")
            Dim objects = {
                "<< /Type /Catalog /Pages 2 0 R >>",
                "<< /Type /Pages /Kids [3 0 R] /Count 1 >>",
                "<< /Type /Page /Parent 2 0 R /MediaBox [0 0 " & width & " " & height & "] /Resources << /Font << /F1 4 0 R >> >> /Contents 5 0 R >>",
                "<< /Type /Font /Subtype /Type1 /BaseFont /Helvetica /Encoding /WinAnsiEncoding >>",
                "<< /Length " & latin1.GetByteCount(text.ToString()) & " >>" & vbLf & "stream" & vbLf & text.ToString() & vbLf & "endstream"}
            Dim pdfText As New StringBuilder("%PDF-1.4" & vbLf)
            Dim offsets As New List(Of Integer)
            For i = 0 To objects.Length - 1
                offsets.Add(latin1.GetByteCount(pdfText.ToString()))
                pdfText.Append((i + 1) & " 0 obj" & vbLf & objects(i) & vbLf & "endobj" & vbLf)
            Next
            Dim xref = latin1.GetByteCount(pdfText.ToString())
            pdfText.Append("xref" & vbLf & "0 " & (objects.Length + 1) & vbLf & "0000000000 65535 f " & vbLf)
            For Each offset In offsets
                pdfText.Append(offset.ToString("D10") & " 00000 n " & vbLf)
            Next
            pdfText.Append("trailer << /Size " & (objects.Length + 1) & " /Root 1 0 R >>" & vbLf & "startxref" & vbLf & xref & vbLf & "%%EOF" & vbLf)
            Return latin1.GetBytes(pdfText.ToString())
        End Function
    End Class

    Public Class Worksheet
        Friend ReadOnly Written As New SortedDictionary(Of Tuple(Of Integer, Integer), Object)

        ''' <summary>
        ''' This gives the stored value itself, or Nothing for a cell never written. In Excel,
        ''' Cells(row, column) gives a Range object, and its Value holds the content.
        ''' </summary>
        Public Property Cells(row As Integer, column As Integer) As Object
            Get
                Dim value As Object = Nothing
                Written.TryGetValue(Tuple.Create(row, column), value)
                Return value
            End Get
            Set(value As Object)
                Written(Tuple.Create(row, column)) = value
            End Set
        End Property

        Public ReadOnly Property Shapes As New Shapes
    End Class

    Public Class Shapes
        Friend ReadOnly Pictures As New List(Of String)

        ''' <summary>
        ''' The call is only recorded as text and nothing is returned, so the image file is never
        ''' opened. Excel loads the picture and returns the new Shape.
        ''' </summary>
        Public Sub AddPicture(Filename As String, LinkToFile As Microsoft.Office.Core.MsoTriState, SaveWithDocument As Microsoft.Office.Core.MsoTriState,
                              Left As Single, Top As Single, Width As Single, Height As Single)
            Pictures.Add(String.Format("{0} en {1}, {2}, {3} x {4}", Filename, Left, Top, Width, Height))
        End Sub
    End Class
End Namespace
