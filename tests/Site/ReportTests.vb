Imports System.Net

Public Class ReportTests
    ''' <summary>
    ''' Follows the page's redirect with its session and reads the PDF that the viewer answers.
    ''' </summary>
    Private Shared Function Download(ByVal page As String, ByVal attachment As String) As String
        Using response As HttpWebResponse = Fetch(page, New CookieContainer()), body As New MemoryStream()
            Assert.Equal("/CrystalViewer.aspx", response.ResponseUri.AbsolutePath)
            Assert.Equal("application/pdf", response.ContentType)
            ' The file name is the report title that the page passed, with .pdf added.
            Assert.Equal("attachment; filename=""" & attachment & """", response.Headers("Content-Disposition"))
            response.GetResponseStream().CopyTo(body)
            ' ISO-8859-1 maps each byte to exactly one character, so the PDF's bytes survive the
            ' conversion and can be searched as text.
            Dim pdf As String = Text.Encoding.GetEncoding("ISO-8859-1").GetString(body.ToArray())
            Assert.StartsWith("%PDF-1.4", pdf)
            Assert.EndsWith("%%EOF" & vbLf, pdf)
            Return pdf
        End Using
    End Function

    <Fact>
    Public Sub DownLoadPDFEndsInAPdfOfTheRowsAndTheReportNumber()
        ' DownloadReportPage passes the title "LC register" and LCRegister.rpt. The PDF lists the
        ' report file, its number and each row as "Reference | Amount".
        Dim pdf As String = Download("DownloadReport.aspx", "LC register.pdf")
        Assert.Contains("(LCRegister.rpt) Tj", pdf)
        Assert.Contains("(ReportNo = 111) Tj", pdf)
        Assert.Contains("(LC-1 | 1500) Tj T* (LC-2 | 2750) Tj", pdf)
    End Sub

    <Fact>
    Public Sub AReportSetUpThroughReportSourceExportsItsParameters()
        Dim pdf As String = Download("ReportSource.aspx", "Statement.pdf")
        ' The page box is wider than tall because the page sets landscape orientation.
        Assert.Contains("/MediaBox [0 0 842 595]", pdf)
        ' A subreport's parameter is listed with the subreport's name as its prefix.
        Assert.Contains("(Statement.rpt) Tj T* (Branch = Main) Tj T* (Totals: Currency = USD) Tj", pdf)
        Assert.Contains("(ReportTitle = Account statement) Tj", pdf)
        Assert.Contains("(ReportNo = 222) Tj", pdf)
        Assert.Contains("(LC-2 | 2750) Tj", pdf)
    End Sub
End Class
