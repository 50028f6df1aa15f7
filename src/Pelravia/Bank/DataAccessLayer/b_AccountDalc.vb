Namespace Pelravia.Bank.DataAccessLayer
    ''' <summary>
    ''' Gives every TableDalc operation on the b_Account table, which takes its name from
    ''' Model.b_Account.
    ''' </summary>
    Public Class b_AccountDalc
        Inherits TableDalc(Of Model.b_Account)
    End Class
End Namespace
