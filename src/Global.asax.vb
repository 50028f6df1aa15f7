Imports Pelravia.Bank.DataAccessLayer

''' <summary>
''' The site's application: at start it loads the data-driven messages of sys_Messages.
''' </summary>
Public Class Global_asax
    Inherits HttpApplication

    Protected Sub Application_Start(ByVal sender As Object, ByVal e As EventArgs)
        ApplicationHelper.MessageList = sys_MessagesDalc.Retrieve("")
    End Sub
End Class
