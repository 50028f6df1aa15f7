Imports Pelravia.Bank

Public Class SessionHelperTests
    <Fact>
    Public Sub UserAndClientIdRoundTripThroughTheSession()
        ' Session-backed properties need a session on the current context.
        Dim context As HttpContext = NewRequest("http://localhost/Default.aspx", True)
        Assert.Null(SessionHelper.User)
        Dim user As New BussinessUser With {.LoginName = "teller1", .UserId = 9}
        SessionHelper.User = user
        ' Setting the same user twice is harmless. Reading it back returns that very instance.
        SessionHelper.User = user
        Assert.Same(user, SessionHelper.User)

        SessionHelper.LoggedInClientId = "C-77"
        ' The client id is kept under the HelpDesk_CustomerId session key.
        Assert.Equal("C-77", context.Session("HelpDesk_CustomerId"))
        Assert.Equal("C-77", SessionHelper.LoggedInClientId)
    End Sub

    <Fact>
    Public Sub ReportAttributesIsCreatedOnFirstReadAndKept()
        NewRequest("http://localhost/Default.aspx", True)
        ' The first read creates the object, and later reads return the same one.
        Dim first As ReportAttributes = SessionHelper.ReportAttributes
        Assert.NotNull(first)
        Assert.Same(first, SessionHelper.ReportAttributes)
    End Sub

    <Fact>
    Public Sub UnsetOrgElementTypeIdReadsZero()
        NewRequest("http://localhost/Default.aspx", True)
        ' With nothing stored, the value reads as zero.
        Assert.Equal(0, CInt(SessionHelper.OrgElementTypeId))
    End Sub
End Class
