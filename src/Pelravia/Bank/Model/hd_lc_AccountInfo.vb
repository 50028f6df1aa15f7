Namespace Pelravia.Bank.Model
    ''' <summary>
    ''' One row of hd_lc_AccountInfo: an account linked to an LC application.
    ''' </summary>
    Public Class hd_lc_AccountInfo
        Public Property LCApplicationId As Integer
        Public Property AccountId As Integer
        Public Property CreatedBy As Integer
        Public Property CreatedOn As DateTime
        Public Property LastModifyBy As Nullable(Of Integer)
        Public Property LastModifiedOn As Nullable(Of DateTime)
    End Class
End Namespace
