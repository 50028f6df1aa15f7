Namespace Pelravia.Bank.Model
    ''' <summary>
    ''' One row of hd_lc_PaymentDetail: a payment document of an LC application.
    ''' </summary>
    Public Class hd_lc_PaymentDetail
        Public Property LCApplicationId As Integer
        Public Property PaymentDoc As String
        Public Property CreatedBy As Integer
        Public Property CreatedOn As DateTime
        Public Property LastModifyBy As Nullable(Of Integer)
        Public Property LastModifiedOn As Nullable(Of DateTime)
    End Class
End Namespace
