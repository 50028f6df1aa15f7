Namespace Pelravia.Bank.DataAccessLayer
    ''' <summary>
    ''' Gives every TableDalc operation on the table named by Model.b_WorkingDate's type name.
    ''' </summary>
    Public Class b_WorkingDateDalc
        Inherits TableDalc(Of Model.b_WorkingDate)
    End Class
End Namespace
