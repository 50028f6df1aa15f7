' Declares four request-reply WCF service contracts that client code uses to call a remote
' help-desk service: IAuthentication, IClient, IFundTransfer and IMoneyNet. A caller gets a
' channel or proxy for one interface and calls a method; WCF serializes the argument with
' XmlSerializer and sends a SOAP message carrying the operation's Action URI. It then blocks until
' the reply arrives and deserializes the reply body into the declared return type. The interfaces
' share no state and never call one another, and the contracts set no order of calls, so any
' sequencing such as send-then-validate exists only on the service side. Option Strict Off allows
' late binding and implicit narrowing conversions in this file, while Option Explicit On still
' requires every variable to be declared.
Option Strict Off
Option Explicit On

Imports System
Imports System.ServiceModel
Imports System.Xml.Serialization

Namespace MelleLio.WsHelpDesk.Proxy
    
    ''' <summary>
    ''' Authentication contract with 26 operations. ConfigurationName is the string a client
    ''' endpoint's contract attribute in the config file must match, so renaming this interface
    ''' alone keeps configuration working, but editing the attribute value breaks endpoint lookup.
    ''' The first 14 operations carry only XmlSerializerFormat. From GetForgotPwdAttempt onward each
    ''' operation also registers MarshalByRefObject as a known type, so these two groups are not
    ''' interchangeable when copying attributes.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(ConfigurationName:="MelleLio.WsHelpDesk.Proxy.IAuthentication")>  _
    Public Interface IAuthentication
        
        ''' <summary>
        ''' The Action string, not the VB method name, identifies this operation on the wire.
        ''' Calling Authenticate sends a message whose Action ends in IAuthentication/Authenticate,
        ''' and the service dispatches on that exact text. The reply is expected to carry the
        ''' matching ...AuthenticateResponse action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IAuthentication/Authenticate", ReplyAction:="http://tempuri.org/IAuthentication/AuthenticateResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function Authenticate(ByVal request As AuthenticateRequest) As AuthenticateResponse
        
        ''' <summary>
        ''' Renaming this method in VB leaves the wire format unchanged because the Action and
        ''' ReplyAction are fixed by the attribute. Changing either string would send messages the
        ''' service cannot route to this operation.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IAuthentication/OLD", ReplyAction:="http://tempuri.org/IAuthentication/OLDResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function OLD(ByVal request As OLDRequest) As OLDResponse
        
        ''' <summary>
        ''' The Action and method name are matched character for character against the service's
        ''' contract, so they must stay exactly as written here even though the identifier is
        ''' unusual.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IAuthentication/GetLoginPloicy", ReplyAction:="http://tempuri.org/IAuthentication/GetLoginPloicyResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function GetLoginPloicy(ByVal request As GetLoginPloicyRequest) As GetLoginPloicyResponse
        
        ''' <summary>
        ''' XmlSerializerFormat makes WCF use XmlSerializer instead of DataContractSerializer for
        ''' this operation. The request and response types must therefore follow XmlSerializer
        ''' rules: public read/write members and a public parameterless constructor.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IAuthentication/ValidateAndUpdatePassword", ReplyAction:="http://tempuri.org/IAuthentication/ValidateAndUpdatePasswordResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function ValidateAndUpdatePassword(ByVal request As ValidateAndUpdatePasswordRequest) As ValidateAndUpdatePasswordResponse
        
        ''' <summary>
        ''' Like the other wrapper-style operations, this one takes one request object and returns
        ''' one response object. Fields can be added to those types without touching this signature,
        ''' provided the service expects the same XML shape.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IAuthentication/ValidateLoginAndPwdUpdateBoth", ReplyAction:="http://tempuri.org/IAuthentication/ValidateLoginAndPwdUpdateBothResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function ValidateLoginAndPwdUpdateBoth(ByVal request As ValidateLoginAndPwdUpdateBothRequest) As ValidateLoginAndPwdUpdateBothResponse
        
        ''' <summary>
        ''' Every call made through this contract is synchronous request-reply, since no operation
        ''' sets IsOneWay. The caller's thread waits here until the service answers or the binding's
        ''' timeout raises an exception.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IAuthentication/GetAccessLogs", ReplyAction:="http://tempuri.org/IAuthentication/GetAccessLogsResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function GetAccessLogs(ByVal request As GetAccessLogsRequest) As GetAccessLogsResponse
        
        ''' <summary>
        ''' Nothing in this contract couples this operation to a prior Authenticate call. Any
        ''' requirement that the caller be logged in first would have to be enforced by the service
        ''' or by the calling code.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IAuthentication/UpdateLoginName", ReplyAction:="http://tempuri.org/IAuthentication/UpdateLoginNameResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function UpdateLoginName(ByVal request As UpdateLoginNameRequest) As UpdateLoginNameResponse
        
        ''' <summary>
        ''' Follows the same wrapper pattern and attribute set as Authenticate. It differs only in
        ''' its Action strings and message types, and the service tells the two apart solely by
        ''' Action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IAuthentication/AuthenticateTranPwd", ReplyAction:="http://tempuri.org/IAuthentication/AuthenticateTranPwdResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function AuthenticateTranPwd(ByVal request As AuthenticateTranPwdRequest) As AuthenticateTranPwdResponse
        
        ''' <summary>
        ''' Follows the same request-object pattern. Whether the answer is a flag or something
        ''' richer is fixed by the IsClientEmailAvailableResponse type, not by this signature.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IAuthentication/IsClientEmailAvailable", ReplyAction:="http://tempuri.org/IAuthentication/IsClientEmailAvailableResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function IsClientEmailAvailable(ByVal request As IsClientEmailAvailableRequest) As IsClientEmailAvailableResponse
        
        ''' <summary>
        ''' The lowercase leading letter is part of both the method name and the Action. Renaming to
        ''' Pascal case in one place but not the other would still compile, but the Action string is
        ''' what must match the service.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IAuthentication/getEmailConfig", ReplyAction:="http://tempuri.org/IAuthentication/getEmailConfigResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function getEmailConfig(ByVal request As getEmailConfigRequest) As getEmailConfigResponse
        
        ''' <summary>
        ''' Follows the same request and response wrapper convention and uses the same serializer as
        ''' the operations above.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IAuthentication/forgotPassword", ReplyAction:="http://tempuri.org/IAuthentication/forgotPasswordResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function forgotPassword(ByVal request As forgotPasswordRequest) As forgotPasswordResponse
        
        ''' <summary>
        ''' Unlike its neighbours, this operation takes a bare Integer and returns a bare Boolean.
        ''' WCF wraps them in the body, so the parameter name LoginID becomes the XML element name
        ''' sent to the service, and the result comes back in an element named
        ''' ChangeStatusofpwdResult. Renaming the parameter changes the wire message even though VB
        ''' callers would not notice.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IAuthentication/ChangeStatusofpwd", ReplyAction:="http://tempuri.org/IAuthentication/ChangeStatusofpwdResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function ChangeStatusofpwd(ByVal LoginID As Integer) As Boolean
        
        ''' <summary>
        ''' Returns through a response wrapper, so any generated value arrives inside
        ''' GenerateRandomPasswordResponse rather than as a plain return value.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IAuthentication/GenerateRandomPassword", ReplyAction:="http://tempuri.org/IAuthentication/GenerateRandomPasswordResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function GenerateRandomPassword(ByVal request As GenerateRandomPasswordRequest) As GenerateRandomPasswordResponse
        
        ''' <summary>
        ''' Last operation in the group without ServiceKnownType; from the next operation onward the
        ''' attribute list gains a third entry.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IAuthentication/getThemeDetails", ReplyAction:="http://tempuri.org/IAuthentication/getThemeDetailsResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function getThemeDetails(ByVal request As getThemeDetailsRequest) As getThemeDetailsResponse
        
        ''' <summary>
        ''' ServiceKnownType adds MarshalByRefObject to the set of types the serializer is built to
        ''' recognise for this operation's messages. Removing it changes how WCF constructs the
        ''' serializer, so keep it in step with the service's contract.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IAuthentication/GetForgotPwdAttempt", ReplyAction:="http://tempuri.org/IAuthentication/GetForgotPwdAttemptResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(System.MarshalByRefObject))>  _
        Function GetForgotPwdAttempt(ByVal request As GetForgotPwdAttemptRequest) As GetForgotPwdAttemptResponse
        
        ''' <summary>
        ''' Same three attributes as GetForgotPwdAttempt. The request and response wrappers carry
        ''' the data, and MarshalByRefObject is again declared as a known type.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IAuthentication/GetLoginID", ReplyAction:="http://tempuri.org/IAuthentication/GetLoginIDResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(System.MarshalByRefObject))>  _
        Function GetLoginID(ByVal request As GetLoginIDRequest) As GetLoginIDResponse
        
        ''' <summary>
        ''' Differs from GetLoginID only in Action and message types, so the service distinguishes
        ''' the two solely by the Action string.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IAuthentication/getEmailID", ReplyAction:="http://tempuri.org/IAuthentication/getEmailIDResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(System.MarshalByRefObject))>  _
        Function getEmailID(ByVal request As getEmailIDRequest) As getEmailIDResponse
        
        ''' <summary>
        ''' A save-style operation, but still synchronous request-reply. A failure on the service
        ''' surfaces to the caller as an exception or through the response object, not silently.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IAuthentication/SaveCorporateLoginUsers", ReplyAction:="http://tempuri.org/IAuthentication/SaveCorporateLoginUsersResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(System.MarshalByRefObject))>  _
        Function SaveCorporateLoginUsers(ByVal request As SaveCorporateLoginUsersRequest) As SaveCorporateLoginUsersResponse
        
        ''' <summary>
        ''' Takes no arguments, so the request body is an empty wrapper element named after the
        ''' operation. The Boolean comes back wrapped in an IsTranpasswordRequiredResult element.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IAuthentication/IsTranpasswordRequired", ReplyAction:="http://tempuri.org/IAuthentication/IsTranpasswordRequiredResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(System.MarshalByRefObject))>  _
        Function IsTranpasswordRequired() As Boolean
        
        ''' <summary>
        ''' Uses the wrapper convention with the known-type attribute. This is a different operation
        ''' from IFundTransfer.SendMail because its Action is rooted in IAuthentication.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IAuthentication/SendEmail", ReplyAction:="http://tempuri.org/IAuthentication/SendEmailResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(System.MarshalByRefObject))>  _
        Function SendEmail(ByVal request As SendEmailRequest) As SendEmailResponse
        
        ''' <summary>
        ''' Same attribute set as the rest of this group. The wrapper types define every field that
        ''' crosses the wire for this call.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IAuthentication/LoginDetailsMedia", ReplyAction:="http://tempuri.org/IAuthentication/LoginDetailsMediaResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(System.MarshalByRefObject))>  _
        Function LoginDetailsMedia(ByVal request As LoginDetailsMediaRequest) As LoginDetailsMediaResponse
        
        ''' <summary>
        ''' Paired in naming with GetLoginID, but the two are independent calls, and nothing in the
        ''' contract derives one result from the other.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IAuthentication/GetLoginName", ReplyAction:="http://tempuri.org/IAuthentication/GetLoginNameResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(System.MarshalByRefObject))>  _
        Function GetLoginName(ByVal request As GetLoginNameRequest) As GetLoginNameResponse
        
        ''' <summary>
        ''' Follows the same request and response wrapper pattern with the MarshalByRefObject known
        ''' type.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IAuthentication/GetMobileNo", ReplyAction:="http://tempuri.org/IAuthentication/GetMobileNoResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(System.MarshalByRefObject))>  _
        Function GetMobileNo(ByVal request As GetMobileNoRequest) As GetMobileNoResponse
        
        ''' <summary>
        ''' The contract holds no session, so the service must determine any first-login state from
        ''' the data inside CheckForFirstLoginRequest.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IAuthentication/CheckForFirstLogin", ReplyAction:="http://tempuri.org/IAuthentication/CheckForFirstLoginResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(System.MarshalByRefObject))>  _
        Function CheckForFirstLogin(ByVal request As CheckForFirstLoginRequest) As CheckForFirstLoginResponse
        
        ''' <summary>
        ''' Same pattern. Any list of accounts this returns is carried inside
        ''' GetMultiLoginAccountResponse, whose shape the XmlSerializer must be able to read.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IAuthentication/GetMultiLoginAccount", ReplyAction:="http://tempuri.org/IAuthentication/GetMultiLoginAccountResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(System.MarshalByRefObject))>  _
        Function GetMultiLoginAccount(ByVal request As GetMultiLoginAccountRequest) As GetMultiLoginAccountResponse
        
        ''' <summary>
        ''' Last operation of IAuthentication. Adding a new operation after it needs its own
        ''' OperationContract with a unique Action, and the service must expose the same Action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IAuthentication/GetHdAccountsAndMenus", ReplyAction:="http://tempuri.org/IAuthentication/GetHdAccountsAndMenusResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(System.MarshalByRefObject))>  _
        Function GetHdAccountsAndMenus(ByVal request As GetHdAccountsAndMenusRequest) As GetHdAccountsAndMenusResponse
        
    End Interface
    
    ''' <summary>
    ''' Account and statement contract with 11 operations, each using only OperationContract and
    ''' XmlSerializerFormat. The attribute order here differs from the other interfaces, but
    ''' attribute order has no effect on behaviour. ConfigurationName must match the client
    ''' endpoint's contract setting.
    ''' </summary>
    <System.ServiceModel.ServiceContractAttribute(ConfigurationName:="MelleLio.WsHelpDesk.Proxy.IClient"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Interface IClient
        
        ''' <summary>
        ''' Request and response wrappers carry all data. The contract's Action is rooted in
        ''' IClient, so this operation is addressed separately from same-named operations in other
        ''' contracts.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IClient/GetAccountDetails", ReplyAction:="http://tempuri.org/IClient/GetAccountDetailsResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function GetAccountDetails(ByVal request As GetAccountDetailsRequest) As GetAccountDetailsResponse
        
        ''' <summary>
        ''' A sibling of GetAccountDetails with its own Action. The service picks between the two
        ''' only by Action, never by comparing request contents.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IClient/GetAccountDetailsForFullAccountNumber", ReplyAction:="http://tempuri.org/IClient/GetAccountDetailsForFullAccountNumberResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function GetAccountDetailsForFullAccountNumber(ByVal request As GetAccountDetailsForFullAccountNumberRequest) As GetAccountDetailsForFullAccountNumberResponse
        
        ''' <summary>
        ''' Follows the same request-object pattern as the other IClient operations.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IClient/GetLedger", ReplyAction:="http://tempuri.org/IClient/GetLedgerResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function GetLedger(ByVal request As GetLedgerRequest) As GetLedgerResponse
        
        ''' <summary>
        ''' Same wrapper convention. Any missing-customer case is reported through the response or a
        ''' fault raised by the service, not by this declaration.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IClient/GetCustomerDetails", ReplyAction:="http://tempuri.org/IClient/GetCustomerDetailsResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function GetCustomerDetails(ByVal request As GetCustomerDetailsRequest) As GetCustomerDetailsResponse
        
        ''' <summary>
        ''' Same wrapper convention and serializer as the rest of IClient.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IClient/GetClientAddress", ReplyAction:="http://tempuri.org/IClient/GetClientAddressResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function GetClientAddress(ByVal request As GetClientAddressRequest) As GetClientAddressResponse
        
        ''' <summary>
        ''' The lowercase name appears in both the method and the Action, and only the Action must
        ''' match the service exactly.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IClient/getYear", ReplyAction:="http://tempuri.org/IClient/getYearResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function getYear(ByVal request As getYearRequest) As getYearResponse
        
        ''' <summary>
        ''' The Action repeats the method identifier verbatim. Keep both spellings as they stand,
        ''' because correcting only the Action would stop the service from routing the call.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IClient/SaveExchangeWalletMappnig", ReplyAction:="http://tempuri.org/IClient/SaveExchangeWalletMappnigResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function SaveExchangeWalletMappnig(ByVal request As SaveExchangeWalletMappnigRequest) As SaveExchangeWalletMappnigResponse
        
        ''' <summary>
        ''' The counterpart of SaveExchangeWalletMappnig, with an identical identifier except for
        ''' the GET prefix. The case in the Action is part of the match.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IClient/GETExchangeWalletMappnig", ReplyAction:="http://tempuri.org/IClient/GETExchangeWalletMappnigResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function GETExchangeWalletMappnig(ByVal request As GETExchangeWalletMappnigRequest) As GETExchangeWalletMappnigResponse
        
        ''' <summary>
        ''' Follows the same wrapper pattern. Each call is independent, and no login context from
        ''' IAuthentication is carried across.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IClient/GetMultiUserLoginDetails", ReplyAction:="http://tempuri.org/IClient/GetMultiUserLoginDetailsResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function GetMultiUserLoginDetails(ByVal request As GetMultiUserLoginDetailsRequest) As GetMultiUserLoginDetailsResponse
        
        ''' <summary>
        ''' Any date range or filter travels inside GetAccountStatementRequest, and the contract
        ''' imposes no limits of its own.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IClient/GetAccountStatement", ReplyAction:="http://tempuri.org/IClient/GetAccountStatementResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function GetAccountStatement(ByVal request As GetAccountStatementRequest) As GetAccountStatementResponse
        
        ''' <summary>
        ''' Separate Action from GetAccountStatement, so the service handles the two as distinct
        ''' operations, even if the data overlaps.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IClient/GetAccountMiniStatement", ReplyAction:="http://tempuri.org/IClient/GetAccountMiniStatementResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function GetAccountMiniStatement(ByVal request As GetAccountMiniStatementRequest) As GetAccountMiniStatementResponse
        
        ''' <summary>
        ''' Last IClient operation, using the same request and response wrapper pattern as the
        ''' others.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IClient/GetInwordClearingAmount", ReplyAction:="http://tempuri.org/IClient/GetInwordClearingAmountResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function GetInwordClearingAmount(ByVal request As GetInwordClearingAmountRequest) As GetInwordClearingAmountResponse
        
    End Interface
    
    ''' <summary>
    ''' Transfer contract with 11 operations. All but DeleteBeneficiary use request and response
    ''' wrappers, and all use XmlSerializerFormat. ConfigurationName must match the client
    ''' endpoint's contract attribute.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(ConfigurationName:="MelleLio.WsHelpDesk.Proxy.IFundTransfer")>  _
    Public Interface IFundTransfer
        
        ''' <summary>
        ''' A synchronous call, so the caller waits for the service's reply. A timeout throws on the
        ''' client without showing whether the service completed the request.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IFundTransfer/Transfer", ReplyAction:="http://tempuri.org/IFundTransfer/TransferResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function Transfer(ByVal request As TransferRequest) As TransferResponse
        
        ''' <summary>
        ''' RegisterBeneficiary and ConfirmBeneficiary are separate messages. The contract does not
        ''' require one before the other; any such rule lives in the service.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IFundTransfer/RegisterBeneficiary", ReplyAction:="http://tempuri.org/IFundTransfer/RegisterBeneficiaryResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function RegisterBeneficiary(ByVal request As RegisterBeneficiaryRequest) As RegisterBeneficiaryResponse
        
        ''' <summary>
        ''' Follows the same wrapper pattern as RegisterBeneficiary with its own Action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IFundTransfer/ConfirmBeneficiary", ReplyAction:="http://tempuri.org/IFundTransfer/ConfirmBeneficiaryResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function ConfirmBeneficiary(ByVal request As ConfirmBeneficiaryRequest) As ConfirmBeneficiaryResponse
        
        ''' <summary>
        ''' Takes a bare Integer and returns a bare Integer, so the parameter name BeneficiaryID is
        ''' the XML element sent, and the result arrives as DeleteBeneficiaryResult. Renaming the
        ''' parameter changes the message the service receives.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IFundTransfer/DeleteBeneficiary", ReplyAction:="http://tempuri.org/IFundTransfer/DeleteBeneficiaryResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function DeleteBeneficiary(ByVal BeneficiaryID As Integer) As Integer
        
        ''' <summary>
        ''' Follows the same wrapper pattern. Whatever collection it returns is carried in
        ''' LoadBeneficiaryResponse.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IFundTransfer/LoadBeneficiary", ReplyAction:="http://tempuri.org/IFundTransfer/LoadBeneficiaryResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function LoadBeneficiary(ByVal request As LoadBeneficiaryRequest) As LoadBeneficiaryResponse
        
        ''' <summary>
        ''' SendOTP and ValidateOTP are independent request-reply exchanges. Nothing in this
        ''' contract carries state from the first call to the second, so any link between them is
        ''' kept by the service or the caller.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IFundTransfer/SendOTP", ReplyAction:="http://tempuri.org/IFundTransfer/SendOTPResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function SendOTP(ByVal request As SendOTPRequest) As SendOTPResponse
        
        ''' <summary>
        ''' Follows the same wrapper pattern. The outcome of validation is reported through
        ''' ValidateOTPResponse.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IFundTransfer/ValidateOTP", ReplyAction:="http://tempuri.org/IFundTransfer/ValidateOTPResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function ValidateOTP(ByVal request As ValidateOTPRequest) As ValidateOTPResponse
        
        ''' <summary>
        ''' SendMail and SendMailv1 have different Actions and message types, so callers choose
        ''' between them explicitly. The service never falls back from one to the other through this
        ''' contract.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IFundTransfer/SendMail", ReplyAction:="http://tempuri.org/IFundTransfer/SendMailResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function SendMail(ByVal request As SendMailRequest) As SendMailResponse
        
        ''' <summary>
        ''' Follows the same request and response wrapper pattern as the other IFundTransfer
        ''' operations.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IFundTransfer/SaveLoadSI", ReplyAction:="http://tempuri.org/IFundTransfer/SaveLoadSIResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function SaveLoadSI(ByVal request As SaveLoadSIRequest) As SaveLoadSIResponse
        
        ''' <summary>
        ''' A separate operation from SendMail with its own request and response types. Changing one
        ''' does not affect the other.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IFundTransfer/SendMailv1", ReplyAction:="http://tempuri.org/IFundTransfer/SendMailv1Response"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function SendMailv1(ByVal request As SendMailv1Request) As SendMailv1Response
        
        ''' <summary>
        ''' Last IFundTransfer operation, following the same wrapper pattern.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IFundTransfer/GetTransferDetail", ReplyAction:="http://tempuri.org/IFundTransfer/GetTransferDetailResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function GetTransferDetail(ByVal request As GetTransferDetailRequest) As GetTransferDetailResponse
        
    End Interface
    
    ''' <summary>
    ''' Remittance contract with 12 operations, all using request and response wrappers with
    ''' XmlSerializerFormat. The Load operations and the Save operations are separate calls, and the
    ''' contract does not order them. ConfigurationName must match the endpoint's contract setting.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(ConfigurationName:="MelleLio.WsHelpDesk.Proxy.IMoneyNet")>  _
    Public Interface IMoneyNet
        
        ''' <summary>
        ''' Follows the same wrapper pattern. Any lookup key travels inside
        ''' LoadSenderDetailsRequest.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IMoneyNet/LoadSenderDetails", ReplyAction:="http://tempuri.org/IMoneyNet/LoadSenderDetailsResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function LoadSenderDetails(ByVal request As LoadSenderDetailsRequest) As LoadSenderDetailsResponse
        
        ''' <summary>
        ''' The identifier is used verbatim in the Action. Keep it unchanged, because the service
        ''' matches it exactly.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IMoneyNet/LoadReceipient", ReplyAction:="http://tempuri.org/IMoneyNet/LoadReceipientResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function LoadReceipient(ByVal request As LoadReceipientRequest) As LoadReceipientResponse
        
        ''' <summary>
        ''' Shares the same identifier stem as LoadReceipient but has its own Action, so the two are
        ''' dispatched separately.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IMoneyNet/LoadReceipientsBank", ReplyAction:="http://tempuri.org/IMoneyNet/LoadReceipientsBankResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function LoadReceipientsBank(ByVal request As LoadReceipientsBankRequest) As LoadReceipientsBankResponse
        
        ''' <summary>
        ''' Lookup-style operation with the same wrapper pattern.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IMoneyNet/LoadCountry", ReplyAction:="http://tempuri.org/IMoneyNet/LoadCountryResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function LoadCountry(ByVal request As LoadCountryRequest) As LoadCountryResponse
        
        ''' <summary>
        ''' Lookup-style operation with the same wrapper pattern and serializer.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IMoneyNet/LoadCurrency", ReplyAction:="http://tempuri.org/IMoneyNet/LoadCurrencyResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function LoadCurrency(ByVal request As LoadCurrencyRequest) As LoadCurrencyResponse
        
        ''' <summary>
        ''' Lookup-style operation with the same wrapper pattern.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IMoneyNet/LoadSendingReason", ReplyAction:="http://tempuri.org/IMoneyNet/LoadSendingReasonResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function LoadSendingReason(ByVal request As LoadSendingReasonRequest) As LoadSendingReasonResponse
        
        ''' <summary>
        ''' Returns its verdict through ValidateWithMoneyNetResponse. The contract does not make
        ''' SaveMoneyNetData depend on this call having succeeded.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IMoneyNet/ValidateWithMoneyNet", ReplyAction:="http://tempuri.org/IMoneyNet/ValidateWithMoneyNetResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function ValidateWithMoneyNet(ByVal request As ValidateWithMoneyNetRequest) As ValidateWithMoneyNetResponse
        
        ''' <summary>
        ''' Each Save call is its own request-reply exchange, so data spread over SaveMoneyNetData,
        ''' SaveRecipientData and SaveRecipientBankData is not sent atomically by this contract.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IMoneyNet/SaveMoneyNetData", ReplyAction:="http://tempuri.org/IMoneyNet/SaveMoneyNetDataResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function SaveMoneyNetData(ByVal request As SaveMoneyNetDataRequest) As SaveMoneyNetDataResponse
        
        ''' <summary>
        ''' Follows the same wrapper pattern as the other Save operations.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IMoneyNet/SaveRecipientData", ReplyAction:="http://tempuri.org/IMoneyNet/SaveRecipientDataResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function SaveRecipientData(ByVal request As SaveRecipientDataRequest) As SaveRecipientDataResponse
        
        ''' <summary>
        ''' Follows the same wrapper pattern. It is dispatched separately from SaveRecipientData by
        ''' its Action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IMoneyNet/SaveRecipientBankData", ReplyAction:="http://tempuri.org/IMoneyNet/SaveRecipientBankDataResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function SaveRecipientBankData(ByVal request As SaveRecipientBankDataRequest) As SaveRecipientBankDataResponse
        
        ''' <summary>
        ''' Follows the same wrapper pattern. Any transaction list is returned inside
        ''' LoadMoneyNetTransactionResponse.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IMoneyNet/LoadMoneyNetTransaction", ReplyAction:="http://tempuri.org/IMoneyNet/LoadMoneyNetTransactionResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function LoadMoneyNetTransaction(ByVal request As LoadMoneyNetTransactionRequest) As LoadMoneyNetTransactionResponse
        
        ''' <summary>
        ''' Last operation of IMoneyNet. Its Action is distinct from LoadCountry, so the service
        ''' treats the two country lookups as separate operations.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IMoneyNet/LoadIBANCountries", ReplyAction:="http://tempuri.org/IMoneyNet/LoadIBANCountriesResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function LoadIBANCountries(ByVal request As LoadIBANCountriesRequest) As LoadIBANCountriesResponse
        
    End Interface
    
End Namespace
