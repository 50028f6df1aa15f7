Imports Pelravia.Bank
Imports Pelravia.Bank.DataAccessLayer
Imports Pelravia.Bank.Model

Public Class WorkingDateTests
    <Fact>
    Public Sub GetWorkingDateGivesTheOpenDateOnly()
        b_WorkingDateDalc.Delete("", Nothing)
        ' With no rows, the result is DateTime.MinValue.
        Assert.Equal(DateTime.MinValue, WorkingDateInfo.GetWorkingDate())

        ' A row with DayEndFlag 1 is closed, so the result stays MinValue, also through the
        ' overload that takes a connection string name.
        b_WorkingDateDalc.Insert(New b_WorkingDate With {.WorkingDateId = 1, .WorkingDate = #12/14/2026#, .DayEndFlag = 1}, Nothing)
        Assert.Equal(DateTime.MinValue, WorkingDateInfo.GetWorkingDate("BankHoConnectionString"))

        Dim open As New b_WorkingDate With {.WorkingDateId = 2, .WorkingDate = #12/15/2026#}
        ' A row whose DayEndFlag is left unset counts as open, so its date is returned.
        b_WorkingDateDalc.Insert(open, Nothing)
        Assert.Equal(#12/15/2026#, WorkingDateInfo.GetWorkingDate())

        ' Setting the flag to zero explicitly still leaves the date open.
        open.DayEndFlag = 0
        b_WorkingDateDalc.Update(open)
        Assert.Equal(#12/15/2026#, WorkingDateInfo.GetWorkingDate("BankHoConnectionString"))
    End Sub
End Class
