Namespace Pelravia.Bank.Model
    ''' <summary>
    ''' One row of b_Account: an account and the client that holds it.
    ''' </summary>
    Public Class b_Account
        <ComponentModel.DataAnnotations.Key()>
        Public Property AccountId As Integer
        Public Property ClientId As Integer
    End Class
End Namespace
