Namespace Pelravia.Bank.DataAccessLayer
    ''' <summary>
    ''' Gives every TableDalc operation on the table named by Model.hd_lc_application's type name.
    ''' </summary>
    Public Class hd_lc_applicationDalc
        Inherits TableDalc(Of Model.hd_lc_application)
    End Class
End Namespace
