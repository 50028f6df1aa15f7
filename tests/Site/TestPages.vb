Imports System.Web.UI
Imports Pelravia.UserControls

''' <summary>
''' Pages that the tests put into the copy of the web root they serve; each calls the project's
''' code as a page of the site does, with what the query gives.
''' </summary>
Public Class MessagesPage
    Inherits Page

    ''' <summary>
    ''' An exception query selects the overload taking an Exception. Otherwise class, name and an
    ''' optional number are looked up.
    ''' </summary>
    Protected Overrides Sub OnLoad(ByVal e As EventArgs)
        MyBase.OnLoad(e)
        If Request.QueryString("exception") IsNot Nothing Then
            Response.Write(ApplicationHelper.GetMessage(New Exception(Request.QueryString("exception"))))
        Else
            ' The number stays Nothing when the query has none, so no numbered variant is
            ' requested.
            Dim number As Nullable(Of Integer) = Nothing
            If Request.QueryString("number") IsNot Nothing Then number = CInt(Request.QueryString("number"))
            Response.Write(ApplicationHelper.GetMessage(Request.QueryString("class"), Request.QueryString("name"), number))
        End If
    End Sub
End Class

Public Class ShowMessagePage
    Inherits Page

    ''' <summary>
    ''' The overload is chosen in order: an exception query first, then a type query, then the
    ''' message alone. Hiding is applied after showing.
    ''' </summary>
    Protected Overrides Sub OnLoad(ByVal e As EventArgs)
        MyBase.OnLoad(e)
        Dim message As String = Request.QueryString("message")
        If Request.QueryString("exception") IsNot Nothing Then
            MessageBox.Show(message, New ApplicationException(Request.QueryString("exception")))
        ElseIf Request.QueryString("type") IsNot Nothing Then
            ' The type is parsed with CInt and cast to eMessageType. Details may be Nothing.
            MessageBox.Show(message, CType(CInt(Request.QueryString("type")), MessageBox.eMessageType), Request.QueryString("details"))
        Else
            MessageBox.Show(message)
        End If
        If Request.QueryString("hide") IsNot Nothing Then MessageBox.DisplayNone()
    End Sub
End Class

Public Class OtherMessagePage
    Inherits Page

    Protected Overrides Sub OnLoad(ByVal e As EventArgs)
        MyBase.OnLoad(e)
        ' The True argument makes Show use the page's own controls, as the site test expects.
        MessageBox.Show(Request.QueryString("message"), True, CType(CInt(Request.QueryString("type")), MessageBox.eMessageType))
    End Sub
End Class

Public Class OtpPage
    Inherits Page

    Protected Overrides Sub OnLoad(ByVal e As EventArgs)
        MyBase.OnLoad(e)
        ' The user is stored in the session before validation, so the request to the service names
        ' that login. Without a user query, the customer id is sent instead.
        If Request.QueryString("user") IsNot Nothing Then
            Pelravia.Bank.SessionHelper.User = New Pelravia.Bank.BussinessUser With {.LoginName = Request.QueryString("user")}
        End If
        Try
            ' Success writes True. A rejection arrives as an ApplicationException, and its message
            ' becomes the page text.
            Response.Write(BizGlobalModule.ValidateOTP(Request.QueryString("client"), Request.QueryString("otp"), 1, Request.QueryString("profile"), "", Request, "", Session.SessionID))
        Catch ex As ApplicationException
            Response.Write(ex.Message)
        End Try
    End Sub
End Class

Public Module Reports
    ''' <summary>
    ''' Two rows of Reference and Amount serve as the data of both report pages, and they appear in
    ''' the PDF as "LC-1 | 1500" and "LC-2 | 2750".
    ''' </summary>
    Public Function Applications() As DataSet
        Dim table As New DataTable("Applications")
        table.Columns.Add("Reference", GetType(String))
        table.Columns.Add("Amount", GetType(Integer))
        table.Rows.Add("LC-1", 1500)
        table.Rows.Add("LC-2", 2750)
        Dim data As New DataSet()
        data.Tables.Add(table)
        Return data
    End Function
End Module

Public Class DownloadReportPage
    Inherits Page

    Protected Overrides Sub OnLoad(ByVal e As EventArgs)
        MyBase.OnLoad(e)
        ' The title becomes the attachment name "LC register.pdf".
        BizGlobalModule.DownLoadPDF(Applications(), "LC register", "Reports/LCRegister.rpt")
    End Sub
End Class

Public Class ReportSourcePage
    Inherits Page

    Protected Overrides Sub OnLoad(ByVal e As EventArgs)
        MyBase.OnLoad(e)
        ' The object lives in the session, so the viewer finds it after the redirect. Old
        ' parameters are cleared first because the same object is kept across requests.
        With Pelravia.Bank.SessionHelper.ReportAttributes
            .ReportParameter.Clear()
            .ReportSource = New ReportDocument()
            .ReportSource.Load(Server.MapPath("~/Reports/Statement.rpt"))
            .ReportSource.SetDataSource(Applications())
            .ReportSource.SetParameterValue("Branch", "Main")
            ' The third argument names the subreport that owns the parameter.
            .ReportSource.SetParameterValue("Currency", "USD", "Totals")
            .ReportSource.PrintOptions.PaperOrientation = CrystalDecisions.Shared.PaperOrientation.Landscape
            ' Supplies the title and the report number, which the PDF shows as ReportTitle and
            ' ReportNo.
            .ConfigureHeader("Account statement", "222")
            .ReportTitle = "Statement"
        End With
        ' The viewer exports what the session holds and answers with the PDF attachment that
        ' ReportTests reads.
        Response.Redirect("CrystalViewer.aspx?format=5&exportOption=Export")
    End Sub
End Class

Public Class ClientsPage
    Inherits Page

    Protected Overrides Sub OnLoad(ByVal e As EventArgs)
        MyBase.OnLoad(e)
        ' Writes, for each call, whether it returned Nothing.
        Response.Write(String.Format("{0}|{1}", New MelleLio.WsHelpDesk.Proxy.AppConfigClient().CheckConfiguration() Is Nothing, New MelleLio.WsHelpDesk.Proxy.AuthenticationClient().GetLoginPloicy() Is Nothing))
    End Sub
End Class
