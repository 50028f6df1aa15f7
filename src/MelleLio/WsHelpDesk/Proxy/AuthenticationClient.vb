' Client proxy for the IAuthentication web service contract, built on WCF's ClientBase, which
' creates the channel from a configured or supplied endpoint. Most operations come as a pair. One
' form takes a generated request object and passes it straight to the channel. The other form
' takes plain arguments, packs them into a new request, and calls the first form through the
' interface. It then unpacks the response, copying any ByRef outputs back to the caller before
' returning the main result. ChangeStatusofpwd and IsTranpasswordRequired have no request types
' and call the channel directly.
Namespace MelleLio.WsHelpDesk.Proxy

    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")> _
    Public Class AuthenticationClient
        Inherits System.ServiceModel.ClientBase(Of MelleLio.WsHelpDesk.Proxy.IAuthentication)
        Implements MelleLio.WsHelpDesk.Proxy.IAuthentication

        ''' <summary>
        ''' Uses no endpoint name, so WCF looks in the application configuration for a client
        ''' endpoint for IAuthentication. Construction fails if that lookup cannot settle on exactly
        ''' one endpoint.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' Takes binding, address and behaviors from the client endpoint entry with this name in
        ''' the application configuration.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub

        ''' <summary>
        ''' Keeps the binding of the named configuration entry but sends calls to the given address
        ''' instead of the configured one.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub

        ''' <summary>
        ''' Same as the string overload, but the EndpointAddress object can also carry an identity
        ''' and address headers along with the URI.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub

        ''' <summary>
        ''' Bypasses configuration entirely: both binding and address come from the caller, so the
        ''' client works without any config section.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub

        ''' <summary>
        ''' Message-level form: the request object goes to the channel unchanged. The
        ''' EditorBrowsable attribute hides it from the default IntelliSense view, which steers
        ''' callers to the plain-argument overload below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function Authenticate(ByVal request As AuthenticateRequest) As AuthenticateResponse Implements MelleLio.WsHelpDesk.Proxy.IAuthentication.Authenticate
            Return MyBase.Channel.Authenticate(request)
        End Function

        ''' <summary>
        ''' Copies the four strings into an AuthenticateRequest. It returns only the DataSet carried
        ''' in the response; the proxy does not interpret its tables.
        ''' </summary>
        Public Function Authenticate(ByVal userName As String, ByVal password As String, ByVal sessionId As String, ByVal loginInfo As String) As System.Data.DataSet
            Dim inValue As AuthenticateRequest = New AuthenticateRequest()
            inValue.userName = userName
            inValue.password = password
            inValue.sessionId = sessionId
            inValue.loginInfo = loginInfo
            ' Casting Me to IAuthentication binds the call to whichever member Implements the
            ' interface operation, whatever that member is named. Every wrapper in this class uses
            ' the same cast.
            Dim retVal As AuthenticateResponse = CType(Me, MelleLio.WsHelpDesk.Proxy.IAuthentication).Authenticate(inValue)
            Return retVal.AuthenticateResult
        End Function

        ''' <summary>
        ''' The interface operation OLD is implemented under a longer, prefixed name. Code holding
        ''' the client as its own type reaches it only by this name, or by casting to
        ''' IAuthentication.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function MelleLio_WsHelpDesk_Proxy_IAuthentication_OLD(ByVal request As OLDRequest) As OLDResponse Implements MelleLio.WsHelpDesk.Proxy.IAuthentication.OLD
            Return MyBase.Channel.OLD(request)
        End Function

        ''' <summary>
        ''' Unlike most login operations here, this one takes the login id as an Integer rather than
        ''' a String.
        ''' </summary>
        Public Function OLD(ByVal LoginId As Integer) As System.Data.DataSet
            Dim inValue As OLDRequest = New OLDRequest()
            inValue.LoginId = LoginId
            Dim retVal As OLDResponse = CType(Me, MelleLio.WsHelpDesk.Proxy.IAuthentication).OLD(inValue)
            Return retVal.OLDResult
        End Function

        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function GetLoginPloicy(ByVal request As GetLoginPloicyRequest) As GetLoginPloicyResponse Implements MelleLio.WsHelpDesk.Proxy.IAuthentication.GetLoginPloicy
            Return MyBase.Channel.GetLoginPloicy(request)
        End Function

        ''' <summary>
        ''' Sends an empty request: the service supplies the whole DataSet with no input from the
        ''' caller.
        ''' </summary>
        Public Function GetLoginPloicy() As System.Data.DataSet
            Dim inValue As GetLoginPloicyRequest = New GetLoginPloicyRequest()
            Dim retVal As GetLoginPloicyResponse = CType(Me, MelleLio.WsHelpDesk.Proxy.IAuthentication).GetLoginPloicy(inValue)
            Return retVal.GetLoginPloicyResult
        End Function

        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function ValidateAndUpdatePassword(ByVal request As ValidateAndUpdatePasswordRequest) As ValidateAndUpdatePasswordResponse Implements MelleLio.WsHelpDesk.Proxy.IAuthentication.ValidateAndUpdatePassword
            Return MyBase.Channel.ValidateAndUpdatePassword(request)
        End Function

        ''' <summary>
        ''' errorStr is both sent and returned. Its current value travels in the request, and after
        ''' the call it is replaced with the errorStr from the response. The two IS_..._REQUIRED
        ''' flags are strings, not Booleans, and are forwarded exactly as given.
        ''' </summary>
        Public Function ValidateAndUpdatePassword(ByVal isTransaction As Boolean, ByVal isProfilePass As Boolean, ByVal LoginId As String, ByVal oldPassword As String, ByVal newPassword As String, ByVal confirmedPassword As String, ByRef errorStr As String, ByVal IS_TRANPASSWORD_REQUIRED As String, ByVal IS_PROFILEPASSWORD_REQUIRED As String, ByVal IsValidateOnly As Boolean) As Boolean
            Dim inValue As ValidateAndUpdatePasswordRequest = New ValidateAndUpdatePasswordRequest()
            inValue.isTransaction = isTransaction
            inValue.isProfilePass = isProfilePass
            inValue.LoginId = LoginId
            inValue.oldPassword = oldPassword
            inValue.newPassword = newPassword
            inValue.confirmedPassword = confirmedPassword
            inValue.errorStr = errorStr
            inValue.IS_TRANPASSWORD_REQUIRED = IS_TRANPASSWORD_REQUIRED
            inValue.IS_PROFILEPASSWORD_REQUIRED = IS_PROFILEPASSWORD_REQUIRED
            inValue.IsValidateOnly = IsValidateOnly
            Dim retVal As ValidateAndUpdatePasswordResponse = CType(Me, MelleLio.WsHelpDesk.Proxy.IAuthentication).ValidateAndUpdatePassword(inValue)
            ' Without this copy the caller's ByRef variable would keep its old value. If the
            ' service call throws, this line is never reached and errorStr is left unchanged.
            errorStr = retVal.errorStr
            Return retVal.ValidateAndUpdatePasswordResult
        End Function

        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function ValidateLoginAndPwdUpdateBoth(ByVal request As ValidateLoginAndPwdUpdateBothRequest) As ValidateLoginAndPwdUpdateBothResponse Implements MelleLio.WsHelpDesk.Proxy.IAuthentication.ValidateLoginAndPwdUpdateBoth
            Return MyBase.Channel.ValidateLoginAndPwdUpdateBoth(request)
        End Function

        ''' <summary>
        ''' Carries three password sets (sign, transaction and profile), each as old, new and
        ''' confirmed values, plus two ByRef outputs. The proxy does no checks of its own: comparing
        ''' new and confirmed values, and deciding which sets are required, is left to the service.
        ''' </summary>
        Public Function ValidateLoginAndPwdUpdateBoth(ByVal LoginId As String, ByVal oldSignPwd As String, ByVal newSignPwd As String, ByVal confirmedSignPwd As String, ByVal oldTrPwd As String, ByVal newTrPwd As String, ByVal confirmedTrPwd As String, ByVal oldProfilePwd As String, ByVal newProfilePwd As String, ByVal confirmedProfilePwd As String, ByRef errorStr As String, ByRef erroRelation As Integer, ByVal IS_TRANPASSWORD_REQUIRED As String, ByVal IS_PROFILEPASSWORD_REQUIRED As String, ByVal IsValidateOnly As Boolean) As Boolean
            Dim inValue As ValidateLoginAndPwdUpdateBothRequest = New ValidateLoginAndPwdUpdateBothRequest()
            inValue.LoginId = LoginId
            inValue.oldSignPwd = oldSignPwd
            inValue.newSignPwd = newSignPwd
            inValue.confirmedSignPwd = confirmedSignPwd
            inValue.oldTrPwd = oldTrPwd
            inValue.newTrPwd = newTrPwd
            inValue.confirmedTrPwd = confirmedTrPwd
            inValue.oldProfilePwd = oldProfilePwd
            inValue.newProfilePwd = newProfilePwd
            inValue.confirmedProfilePwd = confirmedProfilePwd
            inValue.errorStr = errorStr
            inValue.erroRelation = erroRelation
            inValue.IS_TRANPASSWORD_REQUIRED = IS_TRANPASSWORD_REQUIRED
            inValue.IS_PROFILEPASSWORD_REQUIRED = IS_PROFILEPASSWORD_REQUIRED
            inValue.IsValidateOnly = IsValidateOnly
            Dim retVal As ValidateLoginAndPwdUpdateBothResponse = CType(Me, MelleLio.WsHelpDesk.Proxy.IAuthentication).ValidateLoginAndPwdUpdateBoth(inValue)
            ' Both outputs are written back before the Boolean result is returned, so the caller
            ' sees the service's errorStr and erroRelation together with that result.
            errorStr = retVal.errorStr
            erroRelation = retVal.erroRelation
            Return retVal.ValidateLoginAndPwdUpdateBothResult
        End Function

        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function GetAccessLogs(ByVal request As GetAccessLogsRequest) As GetAccessLogsResponse Implements MelleLio.WsHelpDesk.Proxy.IAuthentication.GetAccessLogs
            Return MyBase.Channel.GetAccessLogs(request)
        End Function

        ''' <summary>
        ''' errorString is in/out in the same way as errorStr above: the caller's value is sent,
        ''' then overwritten with the value returned by the service.
        ''' </summary>
        Public Function GetAccessLogs(ByVal loginId As Integer, ByRef errorString As String) As System.Data.DataSet
            Dim inValue As GetAccessLogsRequest = New GetAccessLogsRequest()
            inValue.loginId = loginId
            inValue.errorString = errorString
            Dim retVal As GetAccessLogsResponse = CType(Me, MelleLio.WsHelpDesk.Proxy.IAuthentication).GetAccessLogs(inValue)
            errorString = retVal.errorString
            Return retVal.GetAccessLogsResult
        End Function

        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function UpdateLoginName(ByVal request As UpdateLoginNameRequest) As UpdateLoginNameResponse Implements MelleLio.WsHelpDesk.Proxy.IAuthentication.UpdateLoginName
            Return MyBase.Channel.UpdateLoginName(request)
        End Function

        ''' <summary>
        ''' The old, new and confirm names are forwarded as given. Any check that the new name
        ''' equals the confirmation happens on the service side, not here.
        ''' </summary>
        Public Function UpdateLoginName(ByVal loginId As Integer, ByVal oldLoginName As String, ByVal newLoginName As String, ByVal confirmLoginName As String) As Boolean
            Dim inValue As UpdateLoginNameRequest = New UpdateLoginNameRequest()
            inValue.loginId = loginId
            inValue.oldLoginName = oldLoginName
            inValue.newLoginName = newLoginName
            inValue.confirmLoginName = confirmLoginName
            Dim retVal As UpdateLoginNameResponse = CType(Me, MelleLio.WsHelpDesk.Proxy.IAuthentication).UpdateLoginName(inValue)
            Return retVal.UpdateLoginNameResult
        End Function

        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function AuthenticateTranPwd(ByVal request As AuthenticateTranPwdRequest) As AuthenticateTranPwdResponse Implements MelleLio.WsHelpDesk.Proxy.IAuthentication.AuthenticateTranPwd
            Return MyBase.Channel.AuthenticateTranPwd(request)
        End Function

        ''' <summary>
        ''' Identical to Authenticate except for the extra CheckTran integer, which is forwarded in
        ''' the request without interpretation.
        ''' </summary>
        Public Function AuthenticateTranPwd(ByVal userName As String, ByVal password As String, ByVal sessionId As String, ByVal loginInfo As String, ByVal CheckTran As Integer) As System.Data.DataSet
            Dim inValue As AuthenticateTranPwdRequest = New AuthenticateTranPwdRequest()
            inValue.userName = userName
            inValue.password = password
            inValue.sessionId = sessionId
            inValue.loginInfo = loginInfo
            inValue.CheckTran = CheckTran
            Dim retVal As AuthenticateTranPwdResponse = CType(Me, MelleLio.WsHelpDesk.Proxy.IAuthentication).AuthenticateTranPwd(inValue)
            Return retVal.AuthenticateTranPwdResult
        End Function

        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function IsClientEmailAvailable(ByVal request As IsClientEmailAvailableRequest) As IsClientEmailAvailableResponse Implements MelleLio.WsHelpDesk.Proxy.IAuthentication.IsClientEmailAvailable
            Return MyBase.Channel.IsClientEmailAvailable(request)
        End Function

        ''' <summary>
        ''' clientId is a String here while many login ids elsewhere are Integer, so callers may
        ''' need to convert. LOGINDETAILS_MEDIA is passed through as a raw integer.
        ''' </summary>
        Public Function IsClientEmailAvailable(ByVal clientId As String, ByVal EmailID As String, ByVal MobileNo As String, ByVal LOGINDETAILS_MEDIA As Integer) As Boolean
            Dim inValue As IsClientEmailAvailableRequest = New IsClientEmailAvailableRequest()
            inValue.clientId = clientId
            inValue.EmailID = EmailID
            inValue.MobileNo = MobileNo
            inValue.LOGINDETAILS_MEDIA = LOGINDETAILS_MEDIA
            Dim retVal As IsClientEmailAvailableResponse = CType(Me, MelleLio.WsHelpDesk.Proxy.IAuthentication).IsClientEmailAvailable(inValue)
            Return retVal.IsClientEmailAvailableResult
        End Function

        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function getEmailConfig(ByVal request As getEmailConfigRequest) As getEmailConfigResponse Implements MelleLio.WsHelpDesk.Proxy.IAuthentication.getEmailConfig
            Return MyBase.Channel.getEmailConfig(request)
        End Function

        ''' <summary>
        ''' Like GetLoginPloicy, this sends an empty request and returns the service's DataSet
        ''' untouched.
        ''' </summary>
        Public Function getEmailConfig() As System.Data.DataSet
            Dim inValue As getEmailConfigRequest = New getEmailConfigRequest()
            Dim retVal As getEmailConfigResponse = CType(Me, MelleLio.WsHelpDesk.Proxy.IAuthentication).getEmailConfig(inValue)
            Return retVal.getEmailConfigResult
        End Function

        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function forgotPassword(ByVal request As forgotPasswordRequest) As forgotPasswordResponse Implements MelleLio.WsHelpDesk.Proxy.IAuthentication.forgotPassword
            Return MyBase.Channel.forgotPassword(request)
        End Function

        ''' <summary>
        ''' Returns the service's string result directly. The proxy attaches no meaning to its
        ''' content.
        ''' </summary>
        Public Function forgotPassword(ByVal LoginID As String, ByVal EmailID As String, ByVal CustomerID As String, ByVal MobileNo As String, ByVal LOGINDETAILS_MEDIA As Integer) As String
            Dim inValue As forgotPasswordRequest = New forgotPasswordRequest()
            inValue.LoginID = LoginID
            inValue.EmailID = EmailID
            inValue.CustomerID = CustomerID
            inValue.MobileNo = MobileNo
            inValue.LOGINDETAILS_MEDIA = LOGINDETAILS_MEDIA
            Dim retVal As forgotPasswordResponse = CType(Me, MelleLio.WsHelpDesk.Proxy.IAuthentication).forgotPassword(inValue)
            Return retVal.forgotPasswordResult
        End Function

        ''' <summary>
        ''' The contract declares this operation with a plain Integer parameter instead of a request
        ''' wrapper. That is why there is a single member calling the channel directly, with no
        ''' message-level overload.
        ''' </summary>
        Public Function ChangeStatusofpwd(ByVal LoginID As Integer) As Boolean Implements MelleLio.WsHelpDesk.Proxy.IAuthentication.ChangeStatusofpwd
            Return MyBase.Channel.ChangeStatusofpwd(LoginID)
        End Function

        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function GenerateRandomPassword(ByVal request As GenerateRandomPasswordRequest) As GenerateRandomPasswordResponse Implements MelleLio.WsHelpDesk.Proxy.IAuthentication.GenerateRandomPassword
            Return MyBase.Channel.GenerateRandomPassword(request)
        End Function

        ''' <summary>
        ''' The password is produced by the service, not on the client. Each call sends an empty
        ''' request and makes one round trip.
        ''' </summary>
        Public Function GenerateRandomPassword() As String
            Dim inValue As GenerateRandomPasswordRequest = New GenerateRandomPasswordRequest()
            Dim retVal As GenerateRandomPasswordResponse = CType(Me, MelleLio.WsHelpDesk.Proxy.IAuthentication).GenerateRandomPassword(inValue)
            Return retVal.GenerateRandomPasswordResult
        End Function

        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function getThemeDetails(ByVal request As getThemeDetailsRequest) As getThemeDetailsResponse Implements MelleLio.WsHelpDesk.Proxy.IAuthentication.getThemeDetails
            Return MyBase.Channel.getThemeDetails(request)
        End Function

        ''' <summary>
        ''' Empty request again: the theme DataSet depends only on the service side.
        ''' </summary>
        Public Function getThemeDetails() As System.Data.DataSet
            Dim inValue As getThemeDetailsRequest = New getThemeDetailsRequest()
            Dim retVal As getThemeDetailsResponse = CType(Me, MelleLio.WsHelpDesk.Proxy.IAuthentication).getThemeDetails(inValue)
            Return retVal.getThemeDetailsResult
        End Function

        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function GetForgotPwdAttempt(ByVal request As GetForgotPwdAttemptRequest) As GetForgotPwdAttemptResponse Implements MelleLio.WsHelpDesk.Proxy.IAuthentication.GetForgotPwdAttempt
            Return MyBase.Channel.GetForgotPwdAttempt(request)
        End Function

        ''' <summary>
        ''' All three values, including the DbTransaction object, are placed into the request and
        ''' sent with it like any other field. The Integer result is returned unchanged.
        ''' </summary>
        Public Function GetForgotPwdAttempt(ByVal LoginName As String, ByVal iCount As Integer, ByVal Transaction As DbTransaction) As Integer
            Dim inValue As GetForgotPwdAttemptRequest = New GetForgotPwdAttemptRequest()
            inValue.LoginName = LoginName
            inValue.iCount = iCount
            inValue.Transaction = Transaction
            Dim retVal As GetForgotPwdAttemptResponse = CType(Me, MelleLio.WsHelpDesk.Proxy.IAuthentication).GetForgotPwdAttempt(inValue)
            Return retVal.GetForgotPwdAttemptResult
        End Function

        ''' <summary>
        ''' Several operations follow this pattern, with the interface member implemented under a
        ''' prefixed name: GetLoginID, getEmailID, GetLoginName, GetMobileNo, CheckForFirstLogin and
        ''' GetMultiLoginAccount. In each case the short public name belongs to the plain-argument
        ''' wrapper, which reaches the prefixed member through the interface cast.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function MelleLio_WsHelpDesk_Proxy_IAuthentication_GetLoginID(ByVal request As GetLoginIDRequest) As GetLoginIDResponse Implements MelleLio.WsHelpDesk.Proxy.IAuthentication.GetLoginID
            Return MyBase.Channel.GetLoginID(request)
        End Function

        Public Function GetLoginID(ByVal LoginName As String) As System.Data.DataSet
            Dim inValue As GetLoginIDRequest = New GetLoginIDRequest()
            inValue.LoginName = LoginName
            Dim retVal As GetLoginIDResponse = CType(Me, MelleLio.WsHelpDesk.Proxy.IAuthentication).GetLoginID(inValue)
            Return retVal.GetLoginIDResult
        End Function

        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function MelleLio_WsHelpDesk_Proxy_IAuthentication_getEmailID(ByVal request As getEmailIDRequest) As getEmailIDResponse Implements MelleLio.WsHelpDesk.Proxy.IAuthentication.getEmailID
            Return MyBase.Channel.getEmailID(request)
        End Function

        Public Function getEmailID(ByVal clientId As String) As System.Data.DataSet
            Dim inValue As getEmailIDRequest = New getEmailIDRequest()
            inValue.clientId = clientId
            Dim retVal As getEmailIDResponse = CType(Me, MelleLio.WsHelpDesk.Proxy.IAuthentication).getEmailID(inValue)
            Return retVal.getEmailIDResult
        End Function

        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function SaveCorporateLoginUsers(ByVal request As SaveCorporateLoginUsersRequest) As SaveCorporateLoginUsersResponse Implements MelleLio.WsHelpDesk.Proxy.IAuthentication.SaveCorporateLoginUsers
            Return MyBase.Channel.SaveCorporateLoginUsers(request)
        End Function

        ''' <summary>
        ''' The four strings go out in one request, and the Integer result from the service is
        ''' returned without change.
        ''' </summary>
        Public Function SaveCorporateLoginUsers(ByVal LoginName As String, ByVal password As String, ByVal UserId As String, ByVal TranPass As String) As Integer
            Dim inValue As SaveCorporateLoginUsersRequest = New SaveCorporateLoginUsersRequest()
            inValue.LoginName = LoginName
            inValue.password = password
            inValue.UserId = UserId
            inValue.TranPass = TranPass
            Dim retVal As SaveCorporateLoginUsersResponse = CType(Me, MelleLio.WsHelpDesk.Proxy.IAuthentication).SaveCorporateLoginUsers(inValue)
            Return retVal.SaveCorporateLoginUsersResult
        End Function

        ''' <summary>
        ''' Parameterless contract operation with no wrappers: a single direct channel call
        ''' returning the service's Boolean.
        ''' </summary>
        Public Function IsTranpasswordRequired() As Boolean Implements MelleLio.WsHelpDesk.Proxy.IAuthentication.IsTranpasswordRequired
            Return MyBase.Channel.IsTranpasswordRequired()
        End Function

        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function SendEmail(ByVal request As SendEmailRequest) As SendEmailResponse Implements MelleLio.WsHelpDesk.Proxy.IAuthentication.SendEmail
            Return MyBase.Channel.SendEmail(request)
        End Function

        ''' <summary>
        ''' The SMTP server, port, SSL flag and mailbox credentials are all supplied by the caller
        ''' and sent in the request. The mail settings therefore come from the caller, and the
        ''' returned string is whatever the service reports.
        ''' </summary>
        Public Function SendEmail(ByVal UserAddress As String, ByVal UserPassword As String, ByVal emailTo As String, ByVal subject As String, ByVal body As String, ByVal smtpserver As String, ByVal smtpport As Integer, ByVal sslenable As Boolean) As String
            Dim inValue As SendEmailRequest = New SendEmailRequest()
            inValue.UserAddress = UserAddress
            inValue.UserPassword = UserPassword
            inValue.emailTo = emailTo
            inValue.subject = subject
            inValue.body = body
            inValue.smtpserver = smtpserver
            inValue.smtpport = smtpport
            inValue.sslenable = sslenable
            Dim retVal As SendEmailResponse = CType(Me, MelleLio.WsHelpDesk.Proxy.IAuthentication).SendEmail(inValue)
            Return retVal.SendEmailResult
        End Function

        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function LoginDetailsMedia(ByVal request As LoginDetailsMediaRequest) As LoginDetailsMediaResponse Implements MelleLio.WsHelpDesk.Proxy.IAuthentication.LoginDetailsMedia
            Return MyBase.Channel.LoginDetailsMedia(request)
        End Function

        ''' <summary>
        ''' Returns a String, while IsClientEmailAvailable and forgotPassword take
        ''' LOGINDETAILS_MEDIA as an Integer. A caller feeding one into the other must convert it.
        ''' </summary>
        Public Function LoginDetailsMedia() As String
            Dim inValue As LoginDetailsMediaRequest = New LoginDetailsMediaRequest()
            Dim retVal As LoginDetailsMediaResponse = CType(Me, MelleLio.WsHelpDesk.Proxy.IAuthentication).LoginDetailsMedia(inValue)
            Return retVal.LoginDetailsMediaResult
        End Function

        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function MelleLio_WsHelpDesk_Proxy_IAuthentication_GetLoginName(ByVal request As GetLoginNameRequest) As GetLoginNameResponse Implements MelleLio.WsHelpDesk.Proxy.IAuthentication.GetLoginName
            Return MyBase.Channel.GetLoginName(request)
        End Function

        ''' <summary>
        ''' LoginID is a Short, so ids above 32767 cannot be passed. For example, CShort(40000)
        ''' throws an OverflowException before any request is built.
        ''' </summary>
        Public Function GetLoginName(ByVal LoginID As Short) As String
            Dim inValue As GetLoginNameRequest = New GetLoginNameRequest()
            inValue.LoginID = LoginID
            Dim retVal As GetLoginNameResponse = CType(Me, MelleLio.WsHelpDesk.Proxy.IAuthentication).GetLoginName(inValue)
            Return retVal.GetLoginNameResult
        End Function

        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function MelleLio_WsHelpDesk_Proxy_IAuthentication_GetMobileNo(ByVal request As GetMobileNoRequest) As GetMobileNoResponse Implements MelleLio.WsHelpDesk.Proxy.IAuthentication.GetMobileNo
            Return MyBase.Channel.GetMobileNo(request)
        End Function

        Public Function GetMobileNo(ByVal clientId As String) As String
            Dim inValue As GetMobileNoRequest = New GetMobileNoRequest()
            inValue.clientId = clientId
            Dim retVal As GetMobileNoResponse = CType(Me, MelleLio.WsHelpDesk.Proxy.IAuthentication).GetMobileNo(inValue)
            Return retVal.GetMobileNoResult
        End Function

        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function MelleLio_WsHelpDesk_Proxy_IAuthentication_CheckForFirstLogin(ByVal request As CheckForFirstLoginRequest) As CheckForFirstLoginResponse Implements MelleLio.WsHelpDesk.Proxy.IAuthentication.CheckForFirstLogin
            Return MyBase.Channel.CheckForFirstLogin(request)
        End Function

        Public Function CheckForFirstLogin(ByVal LoginID As String) As System.Data.DataSet
            Dim inValue As CheckForFirstLoginRequest = New CheckForFirstLoginRequest()
            inValue.LoginID = LoginID
            Dim retVal As CheckForFirstLoginResponse = CType(Me, MelleLio.WsHelpDesk.Proxy.IAuthentication).CheckForFirstLogin(inValue)
            Return retVal.CheckForFirstLoginResult
        End Function

        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function MelleLio_WsHelpDesk_Proxy_IAuthentication_GetMultiLoginAccount(ByVal request As GetMultiLoginAccountRequest) As GetMultiLoginAccountResponse Implements MelleLio.WsHelpDesk.Proxy.IAuthentication.GetMultiLoginAccount
            Return MyBase.Channel.GetMultiLoginAccount(request)
        End Function

        Public Function GetMultiLoginAccount(ByVal LoginID As String) As System.Data.DataSet
            Dim inValue As GetMultiLoginAccountRequest = New GetMultiLoginAccountRequest()
            inValue.LoginID = LoginID
            Dim retVal As GetMultiLoginAccountResponse = CType(Me, MelleLio.WsHelpDesk.Proxy.IAuthentication).GetMultiLoginAccount(inValue)
            Return retVal.GetMultiLoginAccountResult
        End Function

        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function GetHdAccountsAndMenus(ByVal request As GetHdAccountsAndMenusRequest) As GetHdAccountsAndMenusResponse Implements MelleLio.WsHelpDesk.Proxy.IAuthentication.GetHdAccountsAndMenus
            Return MyBase.Channel.GetHdAccountsAndMenus(request)
        End Function

        ''' <summary>
        ''' Both ids are forwarded as given. The proxy places no restriction on their relationship,
        ''' so the service alone decides how ParentloginId combines with LoginId.
        ''' </summary>
        Public Function GetHdAccountsAndMenus(ByVal LoginId As Integer, ByVal ParentloginId As Integer) As System.Data.DataSet
            Dim inValue As GetHdAccountsAndMenusRequest = New GetHdAccountsAndMenusRequest()
            inValue.LoginId = LoginId
            inValue.ParentloginId = ParentloginId
            Dim retVal As GetHdAccountsAndMenusResponse = CType(Me, MelleLio.WsHelpDesk.Proxy.IAuthentication).GetHdAccountsAndMenus(inValue)
            Return retVal.GetHdAccountsAndMenusResult
        End Function
    End Class

End Namespace
