Imports System.Web.SessionState

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Builds the HttpContext of a request for the tests and makes it the current one.
''' </summary>
Public Module WebContext
    Public Function NewRequest(ByVal url As String, Optional ByVal withSession As Boolean = False) As HttpContext
        ' Once a request exists, Mono's System.Web reads the settings of the application's
        ' Web.config: the test folder stands as the application's root, with a copy of App.config.
        AppDomain.CurrentDomain.SetData(".appPath", AppDomain.CurrentDomain.BaseDirectory)
        AppDomain.CurrentDomain.SetData(".appVPath", "/")
        AppDomain.CurrentDomain.SetData(".:!MonoAspNetHostedApp!:.", "yes")
        Dim context As New HttpContext(New HttpRequest("", url, New Uri(url).Query.TrimStart("?"c)), New HttpResponse(New StringWriter()))
        If withSession Then
            SessionStateUtility.AddHttpSessionStateToContext(context, New HttpSessionStateContainer("test", New SessionStateItemCollection(), New HttpStaticObjectsCollection(), 20, True, HttpCookieMode.UseCookies, SessionStateMode.InProc, False))
        End If
        HttpContext.Current = context
        Return context
    End Function
End Module
