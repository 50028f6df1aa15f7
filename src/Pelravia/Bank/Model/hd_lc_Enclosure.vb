Namespace Pelravia.Bank.Model
    ''' <summary>
    ''' One row of hd_lc_Enclosure: a document enclosed with an LC application.
    ''' </summary>
    Public Class hd_lc_Enclosure
        Public Property LCApplicationId As Integer
        Public Property EnclosureDoc As String
        Public Property CreatedBy As Integer
        Public Property CreatedOn As DateTime
        Public Property LastModifiedBy As Nullable(Of Integer)
        Public Property LastModifiedOn As Nullable(Of DateTime)
    End Class
End Namespace
