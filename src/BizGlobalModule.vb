' Sends and checks OTPs through the remote authentication and fund-transfer clients, and prepares
' a report held in the session before redirecting to a PDF viewer page. Each OTP helper opens its
' clients for one call and closes them on success. On any failure it aborts them and rethrows an
' ApplicationException that carries only the original message. ValidateOTP reads the logged-in
' user from SessionHelper. DownLoadPDF fills SessionHelper.ReportAttributes, which that getter
' creates on first read.
Imports System.Data.SqlClient
Imports Pelravia.Bank
Imports Pelravia.Bank.RetailBanking
Imports System.Text
Imports Pelravia.BancsConnect
Imports System.Web.HttpRequest
Imports OfficeOpenXml
Imports System.IO

Imports CrystalDecisions.CrystalReports.Engine
Imports MelleLio.WsHelpDesk.Proxy

Public Class BizGlobalModule
    ''' <summary>
    ''' Members are numbered 0 to 8 in declaration order, so any code that stores or compares them
    ''' as integers depends on those numbers staying put.
    ''' </summary>
    Public Enum eEmailTextMode
        First_Login = 0
        Forgot_Password = 1
        Reset_Password = 2
        Updation_Mode = 3
        Fund_Transfer = 4
        Account_Statement = 5
        OTP_For_Confirm_Beneficiery = 6
        OTP_For_Confirm_Payment = 7
        Change_Password = 8
    End Enum
    ''' <summary>
    ''' The values are not contiguous (71 to 74, then 240, 241 and 1001), so a loop over a numeric
    ''' range meets integers that are not members.
    ''' </summary>
    Public Enum ePaymentType
        Monthly = 71
        Quarterly = 72
        Half_Yearly = 73
        Yearly = 74
        Bi_Monthly = 240
        On_Expiry_Or_On_Maturity = 241
        Daily = 1001
    End Enum


    Public Const HoConnectionStringName As String = "BankHoConnectionString"

    ''' <summary>
    ''' A Media of 0 means the value is looked up first from the authentication client's
    ''' LoginDetailsMedia; any other value is passed through unchanged. The fund-transfer client's
    ''' string reply is returned as it is.
    ''' </summary>
    Public Shared Function SendOTP(ByVal ClientID As Integer, ByVal OTPMode As String, Optional ByVal Media As Integer = 0) As String
        Dim ws As AuthenticationClient = Nothing
        Dim ws1 As FundTransferClient = Nothing
        Try
            If Media = 0 Then
                ws = New AuthenticationClient
                Media = ws.LoginDetailsMedia
                ws.Close()
            End If
            ws1 = New FundTransferClient
            Dim Result As String = ws1.SendOTP(ClientID, OTPMode, Media)
            ws1.Close()
            Return Result
        Catch ex As Exception
            ' Abort is used instead of Close because a client whose call failed may no longer
            ' accept Close without throwing.
            If ws IsNot Nothing Then ws.Abort()
            If ws1 IsNot Nothing Then ws1.Abort()
            Throw New ApplicationException(ex.Message)
        End Try
    End Function

    ''' <summary>
    ''' Returns True only when the service answers "0". Every other answer raises an
    ''' ApplicationException, so callers never get False. Before use, the userName argument is
    ''' replaced by the session user's LoginName, or by ClientID when no user is in session.
    ''' </summary>
    Public Shared Function ValidateOTP(ByVal ClientID As String, ByVal OTP As String, ByVal OTPMode As Integer, ByVal ProfilePassword As String, ByVal TransactionPassword As String, ByRef Request As Web.HttpRequest, ByVal userName As String, ByVal SessionID As String) As Boolean
        Dim fndObj As FundTransferClient = Nothing
        Try
            fndObj = New FundTransferClient
            Dim builder As New StringBuilder
            ' Request details are collected only when at least one password is given. With both
            ' passwords empty, the service receives an empty loginInfo string.
            If ProfilePassword <> String.Empty Or TransactionPassword <> String.Empty Then
                builder.Append("<loginInfo>")
                builder.AppendFormat("<{0}>{1}</{0}>", "Mac", "")

                Dim headers As New List(Of String)
                headers.AddRange(New String() {"ALL_RAW", "ALL_HTTP", "HTTP_ACCEPT"})
                ' Each server variable becomes an element named after its key, with its value
                ' escaped for XML. The three bulk variables listed above and any empty values are
                ' skipped. For example, a non-empty REMOTE_ADDR yields an element REMOTE_ADDR
                ' holding the escaped value.
                For i As Integer = 0 To Request.ServerVariables.AllKeys.GetUpperBound(0)
                    If headers.Contains(Request.ServerVariables.AllKeys(i)) = False Then
                        If Not String.IsNullOrEmpty(Request.ServerVariables(i)) Then
                            builder.AppendFormat("<{0}>{1}</{0}>", Request.ServerVariables.AllKeys(i), System.Security.SecurityElement.Escape(Request.ServerVariables(i)))
                        End If
                    End If
                Next
                headers = Nothing
                builder.Append("</loginInfo>")
            End If
            If SessionHelper.User Is Nothing Then
                userName = ClientID
            Else
                userName = SessionHelper.User.LoginName
            End If
            ' The service takes TransactionPassword before ProfilePassword, which is the reverse
            ' of this method's parameter order.
            Dim result As String = fndObj.ValidateOTP(ClientID, OTP, OTPMode, TransactionPassword, ProfilePassword, userName, SessionID, builder.ToString)
            fndObj.Close()
            If result = "0" Then
                Return True
            Else
                ' The fixed wording replaces the service text only for an OTP-only check (both
                ' passwords empty) whose reply contains "valid or expired" in any letter case. For
                ' example, the reply "OTP is not valid or expired" becomes the standard message.
                If ProfilePassword = String.Empty And TransactionPassword = String.Empty And result.ToLower.Contains("valid or expired") Then
                    Throw New ApplicationException("The OTP that you submitted is not valid or Expired. Please submit a valid OTP.")
                Else
                    Throw New ApplicationException(result)
                End If
            End If
        Catch ex As Exception
            ' The ApplicationException thrown just above is also caught here and rewrapped with
            ' the same message.
            If fndObj IsNot Nothing Then fndObj.Abort()
            Throw New ApplicationException(ex.Message)
        End Try

    End Function

    ''' <summary>
    ''' ReportDs must have at least one table with at least one row, because the logo and watermark
    ''' bytes go into row 0 of table 0. Any failure is shown in a message box instead of being
    ''' thrown. That includes adding a Logo or WaterMark column that the same data set already has.
    ''' </summary>
    Public Shared Sub DownLoadPDF(ByRef ReportDs As DataSet, ByVal ReportTitle As String, ByVal ReportName As String, Optional ByVal ReportID As Integer = 0)
        With SessionHelper.ReportAttributes
            Try
                ' ReportAttributes is a single object per session, so the previous report's
                ' parameters are cleared and a new ReportDocument replaces the old one.
                .ReportParameter.Clear()
                .ReportSource = New ReportDocument
                .ReportId = ReportID
                .ReportTitle = ReportTitle
                .ReportParameter.Add("ReportNo", "111")
                Dim LogoAdd = Web.HttpContext.Current.Server.MapPath("/images/Logo.png")
                If IO.File.Exists(LogoAdd) Then
                    ReportDs.Tables(0).Columns.Add("Logo", Type.GetType("System.Byte[]"))
                    Dim fs As New FileStream(LogoAdd, FileMode.Open, FileAccess.Read)
                    Dim br As New BinaryReader(fs)
                    Dim bytes As Byte() = br.ReadBytes(Convert.ToInt32(br.BaseStream.Length))
                    br.Close()
                    ReportDs.Tables(0).Rows(0)("Logo") = bytes
                End If

                Dim WaterMark = Web.HttpContext.Current.Server.MapPath("/images/WaterMark.png")
                If IO.File.Exists(WaterMark) Then
                    ReportDs.Tables(0).Columns.Add("WaterMark", Type.GetType("System.Byte[]"))
                    Dim fs As New FileStream(WaterMark, FileMode.Open, FileAccess.Read)
                    Dim br As New BinaryReader(fs)
                    Dim bytes As Byte() = br.ReadBytes(Convert.ToInt32(br.BaseStream.Length))
                    br.Close()
                    ReportDs.Tables(0).Rows(0)("WaterMark") = bytes
                End If
                .DataSet = ReportDs
                ' The two parts are joined as plain text, so ReportName must supply any separator
                ' that App_Path lacks.
                .ReportPath = .App_Path & ReportName

                ' The query string carries only the export format number and the export option.
                ' The data set, path, title and parameters remain on the session object set above.
                Web.HttpContext.Current.Response.Redirect(String.Format("CrystalViewer.aspx?format={0}&exportOption={1}", CInt(CrystalDecisions.Shared.ExportFormatType.PortableDocFormat), "Export"))
            Catch ex As Exception
                Pelravia.UserControls.MessageBox.Show(ex.Message)
            End Try
        End With
    End Sub
End Class
