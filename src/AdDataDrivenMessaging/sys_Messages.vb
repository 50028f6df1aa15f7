Namespace AdDataDrivenMessaging
    ''' <summary>
    ''' One row of sys_Messages: a message text found by class, name and, optionally, number.
    ''' </summary>
    Public Class sys_Messages
        <ComponentModel.DataAnnotations.Key()>
        Public Property MessageId As Integer
        Public Property ClassName As String
        Public Property MessageName As String
        Public Property MessageNumber As Nullable(Of Integer)
        Public Property MessageText As String
    End Class
End Namespace
