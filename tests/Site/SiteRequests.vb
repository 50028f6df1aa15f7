Imports System.Net

''' <summary>
''' Real requests to the site that ./test.sh serves as ./start.sh does.
''' </summary>
Public Module SiteRequests
    ''' <summary>
    ''' Relative URLs are resolved against this root.
    ''' </summary>
    Public Const SiteRoot As String = "http://127.0.0.1:8080/"

    Public Function Fetch(ByVal url As String, Optional ByVal cookies As CookieContainer = Nothing) As HttpWebResponse
        ' A URL that starts with "http" is used as given. Any other URL is appended to SiteRoot.
        Dim request As HttpWebRequest = CType(WebRequest.Create(If(url.StartsWith("http"), url, SiteRoot & url)), HttpWebRequest)
        ' A container is always set, so cookies such as the session cookie are kept across
        ' redirects.
        request.CookieContainer = If(cookies, New CookieContainer())
        Try
            Return CType(request.GetResponse(), HttpWebResponse)
        Catch ex As WebException When ex.Response IsNot Nothing
            Return CType(ex.Response, HttpWebResponse)
        End Try
    End Function

    Public Function FetchText(ByVal url As String) As String
        Using response As HttpWebResponse = Fetch(url), reader As New StreamReader(response.GetResponseStream())
            Return reader.ReadToEnd()
        End Using
    End Function
End Module
