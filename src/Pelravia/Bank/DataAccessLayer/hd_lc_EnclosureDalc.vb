Namespace Pelravia.Bank.DataAccessLayer
    ''' <summary>
    ''' Gives every TableDalc operation on the table named by Model.hd_lc_Enclosure's type name.
    ''' </summary>
    Public Class hd_lc_EnclosureDalc
        Inherits TableDalc(Of Model.hd_lc_Enclosure)
    End Class
End Namespace
