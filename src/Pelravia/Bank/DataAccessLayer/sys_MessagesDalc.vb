Namespace Pelravia.Bank.DataAccessLayer
    ''' <summary>
    ''' Gives every TableDalc operation on the table named sys_Messages, taken from that model
    ''' type's name.
    ''' </summary>
    Public Class sys_MessagesDalc
        Inherits TableDalc(Of AdDataDrivenMessaging.sys_Messages)
    End Class
End Namespace
