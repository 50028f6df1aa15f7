Imports System.Web.UI.WebControls

Namespace Pelravia.UserControls
    ''' <summary>
    ''' The dialog page that AddDeleteConfirmation opens: it shows the text and the details of its
    ''' query, HTML-encoded.
    ''' </summary>
    Partial Public Class MessageBox
        Protected Overrides Sub OnLoad(ByVal e As EventArgs)
            MyBase.OnLoad(e)
            DirectCast(FindControl("uxText"), Label).Text = HttpUtility.HtmlEncode(Request.QueryString("text"))
            DirectCast(FindControl("uxDetails"), Label).Text = HttpUtility.HtmlEncode(Request.QueryString("details"))
        End Sub
    End Class
End Namespace
