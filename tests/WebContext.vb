''' <summary>
''' Builds the HttpContext of a request for the tests and makes it the current one.
''' </summary>
Public Module WebContext
    Public Function NewRequest(ByVal url As String) As HttpContext
        Dim context As New HttpContext(New HttpRequest("", url, New Uri(url).Query.TrimStart("?"c)), New HttpResponse(New StringWriter()))
        HttpContext.Current = context
        Return context
    End Function
End Module
