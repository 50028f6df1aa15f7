Namespace Pelravia.Bank.DataAccessLayer
    ''' <summary>
    ''' Gives every TableDalc operation on the table named by Model.hd_lc_PaymentDetail's type name.
    ''' </summary>
    Public Class hd_lc_PaymentDetailDalc
        Inherits TableDalc(Of Model.hd_lc_PaymentDetail)
    End Class
End Namespace
