Namespace Pelravia.Bank.DataAccessLayer
    ''' <summary>
    ''' Gives every TableDalc operation on the table named by Model.hd_lc_AccountInfo's type name.
    ''' </summary>
    Public Class hd_lc_AccountInfoDalc
        Inherits TableDalc(Of Model.hd_lc_AccountInfo)
    End Class
End Namespace
