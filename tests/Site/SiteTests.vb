Imports System.Text.RegularExpressions
Imports System.Web.UI.WebControls
Imports Pelravia.UserControls

Public Class SiteTests
    <Fact>
    Public Sub GetMessageFindsTheMessagesLoadedAtStart()
        Assert.Equal("The application is saved.", FetchText("Messages.aspx?class=lcapplication&name=SAVED"))
        Assert.Equal("The amendment is saved.", FetchText("Messages.aspx?class=LCApplication&name=Saved&number=2"))
        Assert.Equal("Missing", FetchText("Messages.aspx?class=LCApplication&name=Missing"))
        Assert.Equal("Saved", FetchText("Messages.aspx?class=LCApplication&name=Saved&number=3"))
        Assert.Equal("The bank did not answer in time.", FetchText("Messages.aspx?exception=Timeout"))
        Assert.Equal("Disk full", FetchText("Messages.aspx?exception=Disk%20full"))
    End Sub

    Private Shared Function Board(ByVal query As String) As String
        ' The board div's id may carry a naming-container prefix, hence the \w*. Singleline lets
        ' the lazy match span line breaks up to the first closing div. The result is empty when no
        ' board is rendered.
        Return Regex.Match(FetchText("ShowMessage.aspx?" & query), "<div id=""\w*uxMessageBoardDiv"">(.*?)</div>", RegexOptions.Singleline).Groups(1).Value
    End Function

    <Fact>
    Public Sub ShowGivesEachMessageTypeItsStyle()
        ' With no type, the error class is used in black. Type 1 gives red error text, 2 the
        ' warning class and 3 the success class.
        Assert.Matches("<span id=""\w*uxMessageBoard"" class=""pv-errormessage"" style=""color:Black;"">Saved</span>", Board("message=Saved"))
        Assert.Matches("class=""pv-errormessage"" style=""color:Red;"">Failed<", Board("message=Failed&type=1"))
        Assert.Matches("class=""pv-Warningmessage"" style=""color:Black;"">Careful<", Board("message=Careful&type=2"))
        Assert.Matches("class=""pv-Successmessage"" style=""color:Black;"">Done<", Board("message=Done&type=3"))
    End Sub

    <Fact>
    Public Sub ShowWithDetailsForcesTheErrorStyleAndFillsTheException()
        ' When details are given, the error class and red are used whatever the type, and the
        ' details fill the exception span.
        Dim board As String = SiteTests.Board("message=Done&type=3&details=Row%2012%20is%20locked")
        Assert.Matches("class=""pv-errormessage"" style=""color:Red;"">Done<", board)
        Assert.Matches("<span id=""\w*uxException"">Row 12 is locked</span>", board)
        ' The exception was never thrown, so its Source and StackTrace are empty.
        Assert.Matches("<span id=""\w*uxException"">Message: Disk full; Source: ; StackTrace: </span>", SiteTests.Board("message=Failed&exception=Disk%20full"))
    End Sub

    <Fact>
    Public Sub ShowWithIsOtherUsesThePagesOwnControls()
        ' Here the page's own controls render, without a prefix on the id, and warnings appear in
        ' blue.
        Assert.Matches("<span id=""uxMessageBoard"" class=""pv-Warningmessage"" style=""color:Blue;"">Careful</span>", FetchText("OtherMessage.aspx?message=Careful&type=2"))
    End Sub

    <Fact>
    Public Sub DisplayNoneHidesTheBoard()
        ' The page still renders, but nothing of the board does.
        Dim page As String = FetchText("ShowMessage.aspx?message=Saved&hide=1")
        Assert.Contains("<form", page)
        Assert.DoesNotContain("uxMessageBoard", page)
    End Sub

    <Fact>
    Public Sub TheDialogShowsTheTextOfTheConfirmation()
        ' The request's authority makes the dialog URL point at the test site.
        NewRequest(SiteRoot & "LC/List.aspx")
        Dim button As New Button()
        MessageBox.AddDeleteConfirmation(button, "Delete ""LC-7""?")
        ' The script escapes double quotes as \" inside its string, so they are put back before
        ' the URL is fetched.
        Dim url As String = Regex.Match(button.Attributes("onClick"), "showModalDialog\('(.*?)', null").Groups(1).Value.Replace("\""", """")
        Dim dialog As String = FetchText(url)
        ' The dialog HTML-encodes the quotes, and its OK button sets window.returnValue to true.
        Assert.Contains(">Delete &quot;LC-7&quot;?</span>", dialog)
        Assert.Contains("value=""OK"" onclick=""window.returnValue = true;", dialog)
    End Sub

    <Fact>
    Public Sub ClientsOfUnservedOperationsGetAnEmptyAnswer()
        ' Each proxy call returns Nothing when the service does not serve the operation.
        Assert.Equal("True|True", FetchText("Clients.aspx"))
    End Sub
End Class
