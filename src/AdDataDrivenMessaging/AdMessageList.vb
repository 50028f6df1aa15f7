Namespace AdDataDrivenMessaging
    Public Class AdMessageList
        ''' <summary>
        ''' The text of the first message of that class and name, and of that number when one is
        ''' given; names are compared without regard to case. messageName itself when none matches.
        ''' </summary>
        Public Shared Function GetMessage(ByVal list As List(Of sys_Messages), ByVal className As String, ByVal messageName As String, ByVal messageNumber As Nullable(Of Integer)) As String
            Dim found As sys_Messages = list.FirstOrDefault(Function(m) String.Equals(m.ClassName, className, StringComparison.OrdinalIgnoreCase) _
                AndAlso String.Equals(m.MessageName, messageName, StringComparison.OrdinalIgnoreCase) _
                AndAlso (Not messageNumber.HasValue OrElse m.MessageNumber.Equals(messageNumber)))
            Return If(found Is Nothing, messageName, found.MessageText)
        End Function

        ''' <summary>
        ''' The text of the first message named after the exception's message; that message itself
        ''' when none matches.
        ''' </summary>
        Public Shared Function GetMessage(ByVal list As List(Of sys_Messages), ByVal ex As Exception) As String
            Dim found As sys_Messages = list.FirstOrDefault(Function(m) m.MessageName = ex.Message)
            Return If(found Is Nothing, ex.Message, found.MessageText)
        End Function
    End Class
End Namespace
