Imports Pelravia.Bank.BusinessLogicLayer

Public Class LCApplicationTests
    ''' <summary>
    ''' Every field is fixed except the reference. The values asserted in the search test come from
    ''' this call: 1500.5, 120, expiry 3/31/2027, user 7 and IsImport 1.
    ''' </summary>
    Private Shared Function Save(ByVal referenceNo As String, ByVal transaction As Common.DbTransaction) As Integer
        Return LCApplicationBLLC.SaveLCApplication(referenceNo, "Applicant", "A1", "A2", "A3", "Beneficiary", "B1", "B2", "B3", 1500.5D, "Steel", 12.5D, 120, #3/31/2027#, 90, Nothing, "Sea", Nothing, "Consignee", "Ultimate", Nothing, "Remarks", 7, #12/15/2026#, 2, "Hamburg", "Import LC", "USD", "Hamburg", "Karachi", #2/28/2027#, Nothing, "Hamburg", "Karachi", "PA-1", "FA-1", 1, "Steel coils", "Bank street", "Bank name", 1, 0, "FOB", transaction)
    End Function

    ''' <summary>
    ''' A Sub lambda can't return a value, so the id is caught through the closure. Changes made
    ''' inside InTransaction are read back after it returns.
    ''' </summary>
    Private Shared Function Save(ByVal referenceNo As String) As Integer
        Dim id As Integer
        InTransaction(Sub(transaction) id = Save(referenceNo, transaction))
        Return id
    End Function

    Private Shared Function NewReference() As String
        ' "LC-" plus 12 hex digits of a new GUID makes 15 characters, so repeated runs don't
        ' collide on references already taken.
        Return "LC-" & Guid.NewGuid().ToString("N").Substring(0, 12)
    End Function

    <Fact>
    Public Sub SaveGivesTheNextIdWhichSearchLoads()
        Dim first As Integer = Save(NewReference())
        Dim reference As String = NewReference()
        Dim id As Integer = Save(reference)
        ' The id must be first + 1, so this holds only when nothing else inserts between the two
        ' saves.
        Assert.Equal(first + 1, id)

        Dim bllc As New LCApplicationBLLC()
        bllc.SearchLCApplication(id)
        With bllc.LCApplication
            Assert.Equal(id, .LCApplicationId)
            Assert.Equal(reference, .LCReferenceNo)
            Assert.Equal(1500.5D, .Amount)
            ' Quantity is Integer?, so the expected value is cast to match.
            Assert.Equal(CType(120, Integer?), .Quantity)
            Assert.Null(.DeliveryDate)
            Assert.Equal(#3/31/2027#, .LCExpiryDate)
            Assert.Equal(True, .IsImport)
            Assert.Equal("Bank name", .BeneficiaryBankName)
            Assert.Equal("Bank street", .BeneficiaryBankAddress)
            Assert.False(.PassFlag)
            Assert.Equal(1, .LcStatus)
            Assert.Equal(7, .CreatedBy)
            Assert.Equal(7, .EnteredBy)
        End With
    End Sub

    <Fact>
    Public Sub UpdateWritesAndDeleteRemoves()
        Dim id As Integer = Save(NewReference())
        Dim bllc As New LCApplicationBLLC()
        bllc.SearchLCApplication(id)
        bllc.LCApplication.Remarks = "Amended"
        ' Both update overloads are used: the first writes Remarks and the second Amount. The
        ' reload proves the second kept Remarks, since the same object carries it.
        bllc.UpdateLCApplication()
        InTransaction(Sub(transaction)
                          bllc.LCApplication.Amount = 99D
                          bllc.UpdateLCApplication(id, transaction)
                      End Sub)

        Dim reloaded As New LCApplicationBLLC()
        reloaded.SearchLCApplication(id)
        Assert.Equal("Amended", reloaded.LCApplication.Remarks)
        Assert.Equal(99D, reloaded.LCApplication.Amount)
        ' CheckLCApplicationNo is True while the row exists and False once it is deleted.
        Assert.True(LCApplicationBLLC.CheckLCApplicationNo(id))

        InTransaction(Sub(transaction) reloaded.DeleteLCApplication(transaction))
        Assert.False(LCApplicationBLLC.CheckLCApplicationNo(id))
        reloaded.SearchLCApplication(id)
        ' Searching a deleted id leaves LCApplication as Nothing rather than throwing.
        Assert.Null(reloaded.LCApplication)
    End Sub

    <Fact>
    Public Sub CheckDuplicateRefNoFindsTakenReferencesButNotTheApplicationsOwn()
        Dim reference As String = NewReference()
        Dim id As Integer = Save(reference)
        ' A reference containing an apostrophe must still be found, so the lookup must not break
        ' on a quote.
        Dim quoted As String = "O'" & NewReference()
        Save(quoted)

        InTransaction(Sub(transaction)
                          Assert.True(LCApplicationBLLC.CheckDuplicateRefNo(reference, Nothing, transaction))
                          Assert.True(LCApplicationBLLC.CheckDuplicateRefNo(quoted, Nothing, transaction))
                          ' Passing the holder's own id excludes it, but any other id, such as id
                          ' + 1000, still finds it.
                          Assert.False(LCApplicationBLLC.CheckDuplicateRefNo(reference, id, transaction))
                          Assert.True(LCApplicationBLLC.CheckDuplicateRefNo(reference, id + 1000, transaction))
                          Assert.False(LCApplicationBLLC.CheckDuplicateRefNo(NewReference(), Nothing, transaction))
                          Dim unsaved As String = NewReference()
                          ' This row is saved but not committed, and a check given the same
                          ' transaction already sees it.
                          Save(unsaved, transaction)
                          Assert.True(LCApplicationBLLC.CheckDuplicateRefNo(unsaved, Nothing, transaction))
                          Assert.True(LCApplicationBLLC.CheckDuplicateRefNo(unsaved, id, transaction))
                      End Sub)
    End Sub
End Class
