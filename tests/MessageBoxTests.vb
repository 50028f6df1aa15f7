Imports System.Web.UI.WebControls
Imports Pelravia.UserControls

Public Class MessageBoxTests
    ''' <summary>
    ''' Creates a request first because the confirmation script builds the dialog URL from the
    ''' current request's scheme, host and port. A Nothing message selects the one-argument
    ''' overload, which uses the default text. The script is then read back from the button's
    ''' onClick attribute.
    ''' </summary>
    Private Shared Function ConfirmationScript(ByVal message As String) As String
        NewRequest("http://localhost:8080/Accounts/List.aspx")
        Dim button As New Button()
        If message Is Nothing Then
            MessageBox.AddDeleteConfirmation(button)
        Else
            MessageBox.AddDeleteConfirmation(button, message)
        End If
        Return button.Attributes("onClick")
    End Function

    <Fact>
    Public Sub AddDeleteConfirmationOpensTheDialogAtTheRequestsAuthority()
        Dim script As String = ConfirmationScript(Nothing)
        ' The dialog URL is not encoded, so the default text keeps its spaces and question mark,
        ' and details stays empty.
        Assert.StartsWith("var returnValue = window.showModalDialog('http://localhost:8080/UserControls/MessageBox.aspx?messageType=3&text=Do you really want to delete the record?&details=', null,'", script)
        Assert.EndsWith("');return returnValue;", script)
    End Sub

    <Fact>
    Public Sub AddDeleteConfirmationKeepsQuotesAndLineBreaksInsideTheString()
        Dim script As String = ConfirmationScript("Delete 'A\B'" & vbCrLf & "now?")
        ' Single quotes become \', a backslash becomes \\, and CR LF become the escapes \r\n, so
        ' the message cannot break out of the script's string literal.
        Assert.Contains("&text=Delete \'A\\B\'\r\nnow?&details=', null,'", script)
        Assert.DoesNotContain(vbLf, script)
    End Sub
End Class
