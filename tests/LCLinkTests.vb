Imports Pelravia.Bank.BusinessLogicLayer
Imports Pelravia.Bank.DataAccessLayer
Imports Pelravia.Bank.Model

''' <summary>
''' The rows linked to an LC application: accounts, enclosures and payment details.
''' </summary>
Public Class LCLinkTests
    <Fact>
    Public Sub AccountInfoIsSavedSearchedUpdatedAndDeleted()
        ' No application row is created: the link rows stand on this fixed id alone, and the fact
        ' ends by deleting every row of it.
        Const applicationId As Integer = 7001
        InTransaction(Sub(transaction)
                          LCAccountInfoBLLC.SaveLCAccountInfo(applicationId, 501, 3, transaction)
                          ' The overload with the extra 4 fills LastModifyBy, while the
                          ' three-argument one leaves it Nothing.
                          LCAccountInfoBLLC.SaveLCAccountInfo(applicationId, 502, 3, 4, transaction)
                      End Sub)
        Dim bllc As New LCAccountInfoBLLC()
        ' The rows are sorted by AccountId because the search order isn't part of what is checked.
        Dim rows As List(Of hd_lc_AccountInfo) = bllc.SearchLCAccountInfo(applicationId).OrderBy(Function(r) r.AccountId).ToList()
        Assert.Equal(New Integer() {501, 502}, rows.Select(Function(r) r.AccountId))
        Assert.Null(rows(0).LastModifyBy)
        Assert.Equal(CType(4, Integer?), rows(1).LastModifyBy)

        bllc.LCAccountInfo = rows(1)
        bllc.LCAccountInfo.AccountId = 503
        InTransaction(Sub(transaction) bllc.UpdateLCAccountInfo(applicationId, transaction))
        ' Every row of the application reads 503 afterwards, so the update matches on application
        ' id and rewrites both rows, not only the one assigned.
        Assert.All(bllc.SearchLCAccountInfo(applicationId), Sub(r) Assert.Equal(503, r.AccountId))

        InTransaction(Sub(transaction) bllc.DeleteLCAccountInfo(applicationId, transaction))
        ' Deleting by application id removes all of its rows.
        Assert.Empty(bllc.SearchLCAccountInfo(applicationId))
    End Sub

    <Fact>
    Public Sub GetClientIdGivesTheAccountsClientOrZero()
        b_AccountDalc.Insert(New b_Account With {.AccountId = 8801, .ClientId = 42}, Nothing)
        Assert.Equal(42, LCAccountInfoBLLC.GetClientId(8801))
        ' Account 8802 is assumed not to exist, and GetClientId gives 0 for it rather than
        ' throwing.
        Assert.Equal(0, LCAccountInfoBLLC.GetClientId(8802))
    End Sub

    <Fact>
    Public Sub EnclosureIsSavedSearchedUpdatedAndDeleted()
        Const applicationId As Integer = 7002
        InTransaction(Sub(transaction)
                          LCEnclosureBLLC.SaveLCEnclosure(applicationId, "Invoice", 3, transaction)
                          LCEnclosureBLLC.SaveLCEnclosure(applicationId, "Bill of lading", 3, 4, transaction)
                      End Sub)
        Dim bllc As New LCEnclosureBLLC()
        ' The documents are compared in sorted order, because the search order isn't fixed.
        Assert.Equal(New String() {"Bill of lading", "Invoice"}, bllc.SearchLCEnclosure(applicationId).Select(Function(r) r.EnclosureDoc).OrderBy(Function(d) d))

        ' A new object replaces the current one, and the update keyed by applicationId sets every
        ' enclosure of 7002 to it.
        bllc.LCEnclosure = New hd_lc_Enclosure With {.LCApplicationId = applicationId, .EnclosureDoc = "Packing list", .CreatedBy = 3, .CreatedOn = Now, .LastModifiedBy = 5}
        InTransaction(Sub(transaction) bllc.UpdateLCEnclosure(applicationId, transaction))
        Assert.All(bllc.SearchLCEnclosure(applicationId), Sub(r) Assert.Equal("Packing list", r.EnclosureDoc))

        InTransaction(Sub(transaction) bllc.DeleteLCEnclosure(applicationId, transaction))
        Assert.Empty(bllc.SearchLCEnclosure(applicationId))
    End Sub

    <Fact>
    Public Sub PaymentDetailIsSavedSearchedUpdatedAndDeleted()
        Const applicationId As Integer = 7003
        InTransaction(Sub(transaction)
                          LCPaymentDetailBLLC.SaveLCPaymentDetail(applicationId, "At sight", 3, transaction)
                          LCPaymentDetailBLLC.SaveLCPaymentDetail(applicationId, "90 days", 3, 4, transaction)
                      End Sub)
        Dim bllc As New LCPaymentDetailBLLC()
        Assert.Equal(New String() {"90 days", "At sight"}, bllc.SearchLCPaymentDetail(applicationId).Select(Function(r) r.PaymentDoc).OrderBy(Function(d) d))

        ' Here the field is LastModifyBy, while the enclosure row's is LastModifiedBy.
        bllc.LCPaymentDetail = New hd_lc_PaymentDetail With {.LCApplicationId = applicationId, .PaymentDoc = "60 days", .CreatedBy = 3, .CreatedOn = Now, .LastModifyBy = 5}
        InTransaction(Sub(transaction) bllc.UpdateLCPaymentDetail(applicationId, transaction))
        Assert.All(bllc.SearchLCPaymentDetail(applicationId), Sub(r) Assert.Equal("60 days", r.PaymentDoc))

        InTransaction(Sub(transaction) bllc.DeleteLCPaymentDetail(applicationId, transaction))
        ' After the delete, no payment detail of the application remains.
        Assert.Empty(bllc.SearchLCPaymentDetail(applicationId))
    End Sub
End Class
