' Shows status and error messages on the current ASP.NET page by writing into label controls that
' the master page must provide (for one overload, the page itself), and wires client-side delete
' confirmations onto web controls. Every member is Shared and finds the page through
' HttpContext.Current.Handler, so calls only work during a request handled by a Page. The message
' type picks a CSS class and text colour. Supplied details force error styling and fill a separate
' exception label.
Imports System.Web
Imports System.Web.UI
Imports System.Drawing
Imports System.Web.UI.WebControls
Imports System.Web.UI.WebControls.WebControl
Imports Pelravia.WebLibrary

Namespace Pelravia.UserControls

Public Class MessageBox : Inherits Page
#Region "CONSTRUCTOR"
    Public Sub New()
    End Sub
#End Region

#Region "Show() OVERLOADS"

#Region "Overload 0 - text"
    ''' <summary>
    ''' Defaults to Information, which the main overload styles with the error CSS class.
    ''' </summary>
    Public Shared Sub Show(ByVal message As String)
        Show(message, eMessageType.Information)
    End Sub
#End Region

#Region "Overload 1 - text, style and details"
    Public Shared Sub Show(ByVal message As String, ByVal messageType As eMessageType, ByVal details As String)

        message = JavaScriptHelper.ReplaceEscapeChars(message)

        ' DirectCast throws InvalidCastException if the current handler is not a Page. The Master
        ' lookups need a master page that contains uxMessageBoardDiv, a uxMessageBoard Label and a
        ' uxException Label.
        Dim currentPage As Page = DirectCast(HttpContext.Current.Handler, Page)
        currentPage.Master.FindControl("uxMessageBoardDiv").Visible = True
        Dim messageLabel As Label = DirectCast(currentPage.Master.FindControl("uxMessageBoard"), Label)
        messageLabel.Text = message
        ' Trace: Show("Saved", Confirm) has empty details, so it gets pv-Successmessage and black
        ' text. Show(msg, ex) passes Error with details, which gives pv-errormessage and red text.
        ' A value outside the four enum members leaves CssClass as it was.
        If [String].IsNullOrEmpty(details) = False OrElse messageType = eMessageType.Error OrElse messageType = eMessageType.Information Then
            messageLabel.CssClass = "pv-errormessage"
        ElseIf messageType = eMessageType.Confirm Then
            messageLabel.CssClass = "pv-Successmessage"
        ElseIf messageType = eMessageType.Warning Then
            messageLabel.CssClass = "pv-Warningmessage"
        End If

        If [String].IsNullOrEmpty(details) = False OrElse messageType = eMessageType.Error Then
            messageLabel.ForeColor = Color.Red
        Else
            messageLabel.ForeColor = Color.Black
        End If
        messageLabel = Nothing

        ' The exception label is only set when details are present, so without details it keeps
        ' whatever text and visibility it already had.
        If [String].IsNullOrEmpty(details) = False Then
            DirectCast(currentPage.Master.FindControl("uxException"), Label).Text = details
            DirectCast(currentPage.Master.FindControl("uxException"), Label).Visible = Not [String].IsNullOrEmpty(details)
        End If
    End Sub
#End Region

#Region "Overload 2 - text, style"

    Public Shared Sub Show(ByVal message As String, ByVal messageType As eMessageType)
        Show(message, messageType, [String].Empty)
    End Sub

#End Region

#Region "Overload 3 - message, exception"
    ''' <summary>
    ''' Formats the exception's message, source and stack trace into the details text, which forces
    ''' error styling and shows the uxException label. ex must not be Nothing.
    ''' </summary>
    Public Shared Sub Show(ByVal message As String, ByVal ex As Exception)
        ' Means show details is true
        Dim details As String = [String].Format("Message: {0}; Source: {1}; StackTrace: {2}", ex.Message, ex.Source, ex.StackTrace)

        Show(message, eMessageType.Error, details)
    End Sub
#End Region
#End Region

#Region "AddDeleteConfirmation"
    Public Shared Sub AddDeleteConfirmation(ByVal control As WebControl, ByVal confirmationMessage As String)

        confirmationMessage = JavaScriptHelper.ReplaceEscapeChars(confirmationMessage)
        ' The URL starts from the current request's scheme, host and port. It carries messageType
        ' 3 (Confirm), the message text and an empty details value.
        Dim url As String = [String].Format("{0}/UserControls/MessageBox.aspx?messageType={1}&text={2}&details={3}", HttpContext.Current.Request.Url.GetLeftPart(UriPartial.Authority), CInt(eMessageType.Confirm), confirmationMessage, "")

        Dim dialogFeatures As String = "status:no;dialogWidth:370px;dialogHeight:150px;dialogHide:true;help:no;scroll:no"
        Dim sBld As New System.Text.StringBuilder()
        ' showModalDialog returns whatever the dialog page sets as its return value, and the
        ' handler returns that value. A false return cancels the control's default click action,
        ' such as a postback.
        sBld.AppendFormat("var returnValue = window.showModalDialog('{0}', null,'{1}');return returnValue;", url, dialogFeatures)
        control.Attributes.Add("onClick", sBld.ToString())
        sBld = Nothing
    End Sub

    Public Shared Sub AddDeleteConfirmation(ByVal control As WebControl)
        ' Supplies a fixed delete prompt for the common case.
        AddDeleteConfirmation(control, "Do you really want to delete the record?")
    End Sub
#End Region

#Region "Show() DisplayMessageBox"
    ''' <summary>
    ''' Hides the master page's message board and leaves the label text in place.
    ''' </summary>
    Public Shared Sub DisplayNone()
        Dim currentPage As Page = DirectCast(HttpContext.Current.Handler, Page)
        currentPage.Master.FindControl("uxMessageBoardDiv").Visible = False
    End Sub

    ''' <summary>
    ''' Passing a Boolean as the second argument selects this overload. Unlike the others, it looks
    ''' up the controls on the page itself rather than on its master, defaults to Error styling, and
    ''' does not change the text colour.
    ''' </summary>
    Public Shared Sub Show(ByVal message As String, ByVal IsOther As Boolean, _
                            Optional ByVal messageType As eMessageType = eMessageType.Error)

        message = JavaScriptHelper.ReplaceEscapeChars(message)
        Dim currentPage As Page = DirectCast(HttpContext.Current.Handler, Page)
        currentPage.FindControl("uxMessageBoardDiv").Visible = True
        Dim messageLabel As Label = DirectCast(currentPage.FindControl("uxMessageBoard"), Label)
        messageLabel.Text = message

        If messageType = eMessageType.Error OrElse messageType = eMessageType.Information Then
            messageLabel.CssClass = "pv-errormessage"
        ElseIf messageType = eMessageType.Confirm Then
            messageLabel.CssClass = "pv-Successmessage"
        ElseIf messageType = eMessageType.Warning Then
            messageLabel.CssClass = "pv-Warningmessage"
        End If
        messageLabel = Nothing
    End Sub
#End Region

    ''' <summary>
    ''' Confirm's numeric value 3 is what AddDeleteConfirmation puts in the dialog URL, so
    ''' renumbering the members changes that query string.
    ''' </summary>
    Public Enum eMessageType
        Information = 0
        [Error] = 1
        Warning = 2
        Confirm = 3
    End Enum

End Class
End Namespace
