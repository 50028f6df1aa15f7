Imports Microsoft.VisualBasic
Imports AdDataDrivenMessaging
Imports System.Web

''' <summary>
''' Summary description for ApplicationHelper
''' </summary>
Public Class ApplicationHelper

    ''' <summary>
    ''' The list lives in application state under the key "ApplicationMessageList", so every request
    ''' and session of the web application sees the same list. The getter reads without taking the
    ''' lock and returns Nothing until something has assigned the property.
    ''' </summary>
    Public Shared Property MessageList() As List(Of sys_Messages)
        Get
            Return CType(HttpContext.Current.Application("ApplicationMessageList"), List(Of sys_Messages))
        End Get
        Set(ByVal value As List(Of sys_Messages))
            ' Locking application state makes writes one at a time, so two requests cannot
            ' interleave their replacement of the shared list.
            HttpContext.Current.Application.Lock()
            HttpContext.Current.Application("ApplicationMessageList") = value
            HttpContext.Current.Application.UnLock()

        End Set
    End Property

    Public Shared Function GetMessage(ByVal className As String, ByVal messageName As String, ByVal messageNumber As Nullable(Of Integer)) As String
        Try
            ' The lookup is delegated to AdMessageList over the shared list, and any exception it
            ' raises is passed on to the caller.
            Return AdMessageList.GetMessage(MessageList, className, messageName, messageNumber)
        Catch ex As Exception
            Throw ex
        End Try

    End Function

    Public Shared Function GetMessage(ByVal ex As System.Exception) As String
        Try
            ' This overload asks AdMessageList to work out the text from an exception instead of
            ' from a class and message name.
            Return AdMessageList.GetMessage(MessageList, ex)
        Catch msgEx As Exception
            Throw msgEx
        End Try
    End Function

End Class
