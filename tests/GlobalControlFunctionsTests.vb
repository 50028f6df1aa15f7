Imports Pelravia.UserControls

Public Class GlobalControlFunctionsTests
    ''' <summary>
    ''' xUnit builds a new instance of the class for each fact, so every fact gets its own
    ''' GlobalControlFunctions.
    ''' </summary>
    Private ReadOnly functions As New GlobalControlFunctions()

    <Fact>
    Public Sub CheckQueryAddsTheEmptyClauseToAValidQuery()
        ' The exact spacing is asserted. With no where clause, " where 1=2 " is appended; after a
        ' where, " and 1=2 " is appended. Before an order by or group by, the clause is inserted
        ' ahead of it.
        Assert.Equal("select accountid from b_Account where 1=2 ", functions.CheckQuery("select accountid from b_Account"))
        Assert.Equal("select accountid from b_Account where clientid = 5 and 1=2 ", functions.CheckQuery("select accountid from b_Account where clientid = 5"))
        Assert.Equal("select accountid from b_Account  where 1=2  order by accountid", functions.CheckQuery("select accountid from b_Account order by accountid"))
        Assert.Equal("select clientid from b_Account  where 1=2 group by clientid ", functions.CheckQuery("select clientid from b_Account group by clientid"))
    End Sub

    <Fact>
    Public Sub CheckQueryGivesNothingForABrokenQuery()
        ' A query naming a column the table lacks gives an empty string rather than an exception.
        Assert.Equal("", functions.CheckQuery("select nosuchcolumn from b_Account"))
    End Sub

    <Fact>
    Public Sub ReturnValidQueryWrapsTheQueryWithTheWhereCondition()
        ' The condition is applied outside the query, which is wrapped as derived table a, and the
        ' trailing order by moves outside the wrapper.
        Assert.Equal("Select * from (select accountid from b_Account ) a Where accountid > 1 order by accountid", functions.ReturnValidQuery("select accountid from b_Account order by accountid", "where", "accountid > 1"))
        ' Because of the wrapper, the condition can name the computed column n, and the group by
        ' stays inside.
        Dim grouped As String = functions.ReturnValidQuery("select clientid, count(*) as n from b_Account group by clientid order by clientid", "where", "n > 0")
        Assert.Equal("Select * from (select clientid, count(*) as n from b_Account group by clientid) a Where n > 0 order by clientid", grouped)
        ' Running the rewritten SQL against the configured database checks that it is valid SQL,
        ' not just the expected text; any failure throws and fails the fact.
        Call New Pelravia.Practices.EnterpriseLibrary.Data.Database(Pelravia.Practices.EnterpriseLibrary.Data.ConfigManager.ConnectionStringName).ExecuteDataSet(CommandType.Text, grouped)
    End Sub

    <Fact>
    Public Sub IsColumnconsideredIgnoresCase()
        ' The column name is matched without regard to case against the comma-separated list.
        Assert.True(functions.IsColumnconsidered("ClientId", "accountid,clientid"))
        Assert.False(functions.IsColumnconsidered("Name", "accountid,clientid"))
    End Sub
End Class
