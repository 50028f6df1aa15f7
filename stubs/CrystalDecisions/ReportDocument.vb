' Stand-in for the Crystal Reports engine (a renderer is not rebuilt): a report is its file's name,
' its parameters and the rows of its data, exported as a plain one-page PDF of text lines.
Imports CrystalDecisions.Shared

Namespace CrystalDecisions.CrystalReports.Engine
    Public Class PrintOptions
        Public Property PaperOrientation As PaperOrientation
        Public Property PaperSize As PaperSize
    End Class

    Public Class ReportDocument
        Private _filePath As String
        Private _data As DataTable
        Private ReadOnly _parameters As New List(Of String)

        Public ReadOnly Property PrintOptions As New PrintOptions

        ''' <summary>
        ''' This stub only records the file name and never opens the file, unlike Crystal Reports,
        ''' which loads the report and throws for a missing or invalid file.
        ''' </summary>
        Public Sub Load(ByVal filename As String)
            _filePath = filename
        End Sub

        ''' <summary>
        ''' The data of the report: a DataSet, whose first table gives the rows, or a DataTable.
        ''' </summary>
        Public Sub SetDataSource(ByVal dataSource As Object)
            If TypeOf dataSource Is DataSet Then
                _data = DirectCast(dataSource, DataSet).Tables(0)
            Else
                _data = DirectCast(dataSource, DataTable)
            End If
        End Sub

        Public Sub SetParameterValue(ByVal name As String, ByVal value As Object)
            _parameters.Add(String.Format("{0} = {1}", name, value))
        End Sub

        Public Sub SetParameterValue(ByVal name As String, ByVal value As Object, ByVal subreport As String)
            _parameters.Add(String.Format("{0}: {1} = {2}", subreport, name, value))
        End Sub

        ''' <summary>
        ''' Writes the report to the response in the format given (PDF only) and ends the response.
        ''' </summary>
        Public Sub ExportToHttpResponse(ByVal formatType As ExportFormatType, ByVal response As Web.HttpResponse, ByVal asAttachment As Boolean, ByVal attachmentName As String)
            ' This stub throws for every format but PDF, while Crystal Reports exports to many
            ' formats.
            If formatType <> ExportFormatType.PortableDocFormat Then Throw New NotSupportedException("The report stand-in exports PDF only, not " & formatType.ToString())
            Dim lines As New List(Of String) From {IO.Path.GetFileName(_filePath)}
            lines.AddRange(_parameters)
            If _data IsNot Nothing Then
                For Each row As DataRow In _data.Rows
                    lines.Add(String.Join(" | ", row.ItemArray.Select(Function(v) If(TypeOf v Is Byte(), "(image)", Convert.ToString(v)))))
                Next
            End If
            response.Clear()
            response.ContentType = "application/pdf"
            response.AddHeader("Content-Disposition", String.Format("{0}; filename=""{1}.pdf""", If(asAttachment, "attachment", "inline"), attachmentName))
            response.BinaryWrite(Pdf(lines))
            response.End()
        End Sub

        ''' <summary>
        ''' A one-page PDF holding the lines as text, in Helvetica, on the paper of PrintOptions.
        ''' </summary>
        Private Function Pdf(ByVal lines As List(Of String)) As Byte()
            Dim width As Integer = 595, height As Integer = 842
            If PrintOptions.PaperSize = PaperSize.PaperLetter Then width = 612 : height = 792
            If PrintOptions.PaperSize = PaperSize.PaperLegal Then width = 612 : height = 1008
            If PrintOptions.PaperOrientation = PaperOrientation.Landscape Then
                Dim portraitWidth As Integer = width
                width = height : height = portraitWidth
            End If
            Dim content As New Text.StringBuilder("BT /F1 10 Tf 14 TL 40 " & (height - 50) & " Td")
            ' Only the lines that fit one page are written, for example (842 - 80) \ 14 = 54 on A4
            ' portrait. Further rows are dropped, whereas Crystal Reports goes on to more pages.
            For Each line As String In lines.Take((height - 80) \ 14)
                content.Append(" (").Append(line.Replace("\", "\\").Replace("(", "\(").Replace(")", "\)").Replace(vbCr, " ").Replace(vbLf, " ")).Append(") Tj T*")
            Next
            content.Append(" ET")
            Dim latin1 As Text.Encoding = Text.Encoding.GetEncoding("ISO-8859-1")
            Dim objects As String() = {
                "<< /Type /Catalog /Pages 2 0 R >>",
                "<< /Type /Pages /Kids [3 0 R] /Count 1 >>",
                String.Format("<< /Type /Page /Parent 2 0 R /MediaBox [0 0 {0} {1}] /Resources << /Font << /F1 4 0 R >> >> /Contents 5 0 R >>", width, height),
                "<< /Type /Font /Subtype /Type1 /BaseFont /Helvetica /Encoding /WinAnsiEncoding >>",
                String.Format("<< /Length {0} >>{1}stream{1}{2}{1}endstream", latin1.GetByteCount(content.ToString()), vbLf, content)}
            Dim document As New Text.StringBuilder("%PDF-1.4" & vbLf)
            Dim offsets As New List(Of Integer)
            For i As Integer = 0 To objects.Length - 1
                offsets.Add(latin1.GetByteCount(document.ToString()))
                document.AppendFormat("{0} 0 obj{1}{2}{1}endobj{1}", i + 1, vbLf, objects(i))
            Next
            Dim xref As Integer = latin1.GetByteCount(document.ToString())
            document.AppendFormat("xref{0}0 {1}{0}0000000000 65535 f {0}", vbLf, objects.Length + 1)
            For Each offset As Integer In offsets
                document.AppendFormat("{0:0000000000} 00000 n {1}", offset, vbLf)
            Next
            document.AppendFormat("trailer{0}<< /Size {1} /Root 1 0 R >>{0}startxref{0}{2}{0}%%EOF{0}", vbLf, objects.Length + 1, xref)
            Return latin1.GetBytes(document.ToString())
        End Function
    End Class
End Namespace
