Namespace MelleLio.WsHelpDesk.Proxy
    
    ''' <summary>
    ''' RequestClient is a ClientBase(Of IRequest), so every service operation goes through
    ''' MyBase.Channel, which ClientBase creates and opens on the first call. Most operations appear
    ''' twice. One member takes and returns message objects and implements IRequest. A public
    ''' overload takes plain values, fills a request object, sends it through IRequest and returns
    ''' only the result field. Every call is synchronous and blocks the calling thread until a
    ''' reply, a fault or the binding's SendTimeout. A CommunicationException or TimeoutException
    ''' can leave the instance Faulted, and then it can carry no more calls. Close and Dispose on a
    ''' faulted instance throw, so Abort is the way to release it. The caller owns the instance and
    ''' must close or abort it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class RequestClient
        Inherits System.ServiceModel.ClientBase(Of MelleLio.WsHelpDesk.Proxy.IRequest)
        Implements MelleLio.WsHelpDesk.Proxy.IRequest
        
        ''' <summary>
        ''' This reads the client endpoint for IRequest from the application configuration. If the
        ''' configuration holds no endpoint or more than one for this contract, ClientBase throws
        ''' InvalidOperationException here. With several endpoints, use a named overload.
        ''' </summary>
        Public Sub New()
            ' Beyond the base construction nothing is set up. Credentials and endpoint behaviours
            ' reached through ClientCredentials or Endpoint must be changed after this returns and
            ' before the first operation. Once the channel factory opens they become read-only,
            ' and later changes throw InvalidOperationException.
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' endpointConfigurationName must match the name of a client endpoint element whose
        ''' contract is IRequest. An unknown name throws when the client is built, not at the first
        ''' call.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            ' The name goes straight to ClientBase. Passing Nothing throws ArgumentNullException
            ' from the base constructor before any configuration is read, and the same
            ' credential-timing rule as the parameterless constructor applies.
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' The binding and behaviours still come from the named configuration entry, and only the
        ''' address is replaced. The string is turned into an endpoint address when the client is
        ''' built, so a malformed value fails here.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            ' The address text must be an absolute URI. A value such as "Request.svc", with no
            ' scheme or host, throws UriFormatException while the base constructor turns it into
            ' an EndpointAddress.
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Same as the string overload, but the EndpointAddress can also carry an identity and
        ''' address headers that a plain string cannot.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            ' The object replaces the configured address as a whole, so an identity element
            ' declared with that address in configuration is lost. An EndpointAddress built from a
            ' bare Uri carries no identity.
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' No configuration file is read. The binding and address passed in supply every setting,
        ''' including timeouts and message size quotas.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            ' The binding must suit the address scheme. A default BasicHttpBinding paired with an
            ' https address is rejected with ArgumentException when the channel is first created
            ' on the first call, not in this constructor.
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' This is the message-contract member behind the GetCurrencyAccount overload below.
        ''' EditorBrowsable Advanced only hides it from IntelliSense lists; it stays public and
        ''' callable. The same applies to every member marked this way below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetCurrencyAccount(ByVal request As GetCurrencyAccountRequest) As GetCurrencyAccountResponse Implements IRequest.GetCurrencyAccount
            ' The caller's request object is handed to the proxy as it is, and the whole response
            ' wrapper comes back. Nothing is checked or copied on the way, so fields the caller
            ' never set go out as the request type holds them.
            Return MyBase.Channel.GetCurrencyAccount(request)
        End Function
        
        ''' <summary>
        ''' The returned DataSet is used as deserialized. Reading Tables(0) on a DataSet with no
        ''' tables throws IndexOutOfRangeException, so callers check Tables.Count first. This holds
        ''' for every DataSet returned below.
        ''' </summary>
        Public Function GetCurrencyAccount(ByVal AccountID As Integer, ByVal Orgelementid As Integer) As System.Data.DataSet
            ' A new request object is built on every call. No field value from an earlier call can
            ' carry into this one, and concurrent callers never share a request.
            Dim inValue As GetCurrencyAccountRequest = New GetCurrencyAccountRequest()
            ' AccountID and Orgelementid are both Integers, so a caller that swaps them compiles.
            ' This method copies each value into its own named field and performs no range check,
            ' so 0 or a negative id is sent unchanged.
            inValue.AccountID = AccountID
            inValue.Orgelementid = Orgelementid
            ' This goes through CType(Me, IRequest) instead of MyBase.Channel so the interface
            ' member runs. That works whatever the implementing member is called, including the
            ' ones named MelleLio_WsHelpDesk_Proxy_IRequest_ further down. The result field is
            ' returned as received, so a result the service sends as null comes back as Nothing.
            ' The same pattern repeats in every overload below.
            Dim retVal As GetCurrencyAccountResponse = CType(Me,IRequest).GetCurrencyAccount(inValue)
            ' Only the result member of the reply is read. A caller that needs the whole response
            ' wrapper uses the message-contract overload directly.
            Return retVal.GetCurrencyAccountResult
        End Function
        
        ''' <summary>
        ''' This is the message-contract member for SavingChequeRequest. The overload below fills
        ''' AccountNo and NoOfChequeBook and reaches this member through the IRequest cast.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SavingChequeRequest(ByVal request As SavingChequeRequestRequest) As SavingChequeRequestResponse Implements IRequest.SavingChequeRequest
            Return MyBase.Channel.SavingChequeRequest(request)
        End Function
        
        ''' <summary>
        ''' The account is identified by number as text (AccountNo), not by id. The reply is the
        ''' service's String, not the Integer that SaveChequeBookRequest returns.
        ''' </summary>
        Public Function SavingChequeRequest(ByVal AccountNo As String, ByVal NoOfChequeBook As Integer) As String
            ' The request object lives only for this call and is not kept after the reply.
            Dim inValue As SavingChequeRequestRequest = New SavingChequeRequestRequest()
            ' AccountNo is copied as text without trimming or parsing. Leading zeros and
            ' surrounding spaces survive, so "0012345" and "12345" go out as different values.
            inValue.AccountNo = AccountNo
            ' There is no bound check on the count: 0 or a negative number of cheque books reaches
            ' the service unchanged.
            inValue.NoOfChequeBook = NoOfChequeBook
            Dim retVal As SavingChequeRequestResponse = CType(Me,IRequest).SavingChequeRequest(inValue)
            ' The String reply is returned without parsing, trimming or a Nothing check, so the
            ' caller decides how to read it.
            Return retVal.SavingChequeRequestResult
        End Function
        
        ''' <summary>
        ''' This is the message-contract member for GetDepositeType. The parameterless overload
        ''' builds an empty request and sends it through here.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetDepositeType(ByVal request As GetDepositeTypeRequest) As GetDepositeTypeResponse Implements IRequest.GetDepositeType
            Return MyBase.Channel.GetDepositeType(request)
        End Function
        
        ''' <summary>
        ''' The request object carries no fields, so the reply depends only on the service. The same
        ''' holds for GetCurrencyType, GetAccStatementFrequency, GetWorkingDate, BindCurrency,
        ''' GetLoanType, GetLoanType_IBL and GetloanScheme.
        ''' </summary>
        Public Function GetDepositeType() As System.Data.DataSet
            ' The request object is still created because the interface member takes one, and the
            ' message wrapper is what goes on the wire even with no fields to fill.
            Dim inValue As GetDepositeTypeRequest = New GetDepositeTypeRequest()
            Dim retVal As GetDepositeTypeResponse = CType(Me,IRequest).GetDepositeType(inValue)
            ' The DataSet is handed back without checks on its tables or rows.
            Return retVal.GetDepositeTypeResult
        End Function
        
        ''' <summary>
        ''' This is the message-contract member for GetCurrencyType. The parameterless overload
        ''' below is the usual entry point.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetCurrencyType(ByVal request As GetCurrencyTypeRequest) As GetCurrencyTypeResponse Implements IRequest.GetCurrencyType
            Return MyBase.Channel.GetCurrencyType(request)
        End Function
        
        ''' <summary>
        ''' This builds an empty request on each call, so every call is a fresh round trip, and
        ''' nothing in this client caches the reply between calls.
        ''' </summary>
        Public Function GetCurrencyType() As System.Data.DataSet
            Dim inValue As GetCurrencyTypeRequest = New GetCurrencyTypeRequest()
            Dim retVal As GetCurrencyTypeResponse = CType(Me,IRequest).GetCurrencyType(inValue)
            ' Only the DataSet member of the reply is returned.
            Return retVal.GetCurrencyTypeResult
        End Function
        
        ''' <summary>
        ''' This is the message-contract member for GetAccStatementFrequency, reached by the
        ''' parameterless overload below through the interface cast.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetAccStatementFrequency(ByVal request As GetAccStatementFrequencyRequest) As GetAccStatementFrequencyResponse Implements IRequest.GetAccStatementFrequency
            Return MyBase.Channel.GetAccStatementFrequency(request)
        End Function
        
        ''' <summary>
        ''' This makes one round trip per call with an empty request, and nothing here caches the
        ''' list.
        ''' </summary>
        Public Function GetAccStatementFrequency() As System.Data.DataSet
            Dim inValue As GetAccStatementFrequencyRequest = New GetAccStatementFrequencyRequest()
            Dim retVal As GetAccStatementFrequencyResponse = CType(Me,IRequest).GetAccStatementFrequency(inValue)
            ' The DataSet comes back unmodified. This client does not tell a reply with no tables
            ' apart from one with empty tables.
            Return retVal.GetAccStatementFrequencyResult
        End Function
        
        ''' <summary>
        ''' This is the message-contract member for SaveDepositeRequest. The thirteen-parameter
        ''' overload below fills the request object and sends it through here.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SaveDepositeRequest(ByVal request As SaveDepositeRequestRequest) As SaveDepositeRequestResponse Implements IRequest.SaveDepositeRequest
            Return MyBase.Channel.SaveDepositeRequest(request)
        End Function
        
        ''' <summary>
        ''' IsChequeBookRequired is a Short, not a Boolean. A Boolean passed in converts True to -1
        ''' and False to 0, never to 1. DepositeTypeId, CurrencyTypeId and AccStatementFrequencyId
        ''' are adjacent Integers, so swapped arguments still compile. ExpiryDate cannot be left
        ''' empty: an unset Date goes out as Date.MinValue.
        ''' </summary>
        Public Function SaveDepositeRequest(ByVal LoginId As Integer, ByVal orgElementId As Integer, ByVal DepositeTypeId As Integer, ByVal CurrencyTypeId As Integer, ByVal AccStatementFrequencyId As Integer, ByVal IsChequeBookRequired As Short, ByVal Remarks As String, ByVal DepositAmount As Decimal, ByVal PeriodInMonths As Integer, ByVal LinkCheckingAccountid As Integer, ByVal AccNoForDisplay As String, ByVal ExpiryDate As Date, ByVal AccountID As Integer) As Integer
            ' The request object is built fresh and filled field by field in parameter order.
            ' Field names on the wire come from the request type, not from the argument order.
            Dim inValue As SaveDepositeRequestRequest = New SaveDepositeRequestRequest()
            ' LoginId and orgElementId are adjacent Integers, and neither is checked here.
            inValue.LoginId = LoginId
            inValue.orgElementId = orgElementId
            ' The three lookup ids are copied with no check that they came from GetDepositeType,
            ' GetCurrencyType and GetAccStatementFrequency. Any Integer, including 0, is sent.
            inValue.DepositeTypeId = DepositeTypeId
            inValue.CurrencyTypeId = CurrencyTypeId
            inValue.AccStatementFrequencyId = AccStatementFrequencyId
            ' The Short is copied as it is. A caller that passed a Boolean without Option Strict
            ' already has -1 for True here, and nothing turns it into 1.
            inValue.IsChequeBookRequired = IsChequeBookRequired
            ' Remarks can be Nothing or any length. This method neither trims nor truncates it.
            inValue.Remarks = Remarks
            ' Decimal keeps the amount exact, so 1000.10 is sent as 1000.10 with no binary
            ' rounding, unlike the Double inputs of GetEMIChart.
            inValue.DepositAmount = DepositAmount
            ' PeriodInMonths is a bare Integer count of months. No lower or upper bound is applied
            ' in this client.
            inValue.PeriodInMonths = PeriodInMonths
            ' LinkCheckingAccountid is sent as given. A caller with no linked account passes
            ' whatever the service expects, because this method gives 0 no special meaning.
            inValue.LinkCheckingAccountid = LinkCheckingAccountid
            ' AccNoForDisplay is copied as text alongside the numeric AccountID, and the two are
            ' not checked against each other.
            inValue.AccNoForDisplay = AccNoForDisplay
            ' The Date carries its Kind into the serialized value. A Local date and a Utc date
            ' with the same clock time can be written differently on the wire.
            inValue.ExpiryDate = ExpiryDate
            ' AccountID comes last in the signature although the other ids come first, so
            ' positional callers must place it after ExpiryDate.
            inValue.AccountID = AccountID
            Dim retVal As SaveDepositeRequestResponse = CType(Me,IRequest).SaveDepositeRequest(inValue)
            ' The Integer result is returned as received, and this client attaches no meaning to
            ' particular values.
            Return retVal.SaveDepositeRequestResult
        End Function
        
        ''' <summary>
        ''' This member implements IRequest.GetDepositeApplicationRequest under another name. Only
        ''' the Implements clause ties it to the operation, and the overload below reaches it
        ''' through the interface, not by name. The same holds for every member prefixed
        ''' MelleLio_WsHelpDesk_Proxy_IRequest_.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function MelleLio_WsHelpDesk_Proxy_IRequest_GetDepositeApplicationRequest(ByVal request As GetDepositeApplicationRequestRequest) As GetDepositeApplicationRequestResponse Implements IRequest.GetDepositeApplicationRequest
            ' Callers holding a request object reach this member by its prefixed name or through
            ' an IRequest reference. The plain name GetDepositeApplicationRequest on this class
            ' takes only the String overload.
            Return MyBase.Channel.GetDepositeApplicationRequest(request)
        End Function
        
        ''' <summary>
        ''' ReqID travels as a String, while other operations take a request id as an Integer. An
        ''' Integer id must be converted before the call.
        ''' </summary>
        Public Function GetDepositeApplicationRequest(ByVal ReqID As String) As System.Data.DataSet
            ' The request holds a single field, ReqID.
            Dim inValue As GetDepositeApplicationRequestRequest = New GetDepositeApplicationRequestRequest()
            ' ReqID is copied as text. An Integer id converted with CStr or ToString yields digits
            ' only, e.g. 42 becomes "42", so that conversion is the caller's job before this call.
            inValue.ReqID = ReqID
            Dim retVal As GetDepositeApplicationRequestResponse = CType(Me,IRequest).GetDepositeApplicationRequest(inValue)
            ' The DataSet is returned directly from the reply wrapper.
            Return retVal.GetDepositeApplicationRequestResult
        End Function
        
        ''' <summary>
        ''' This is the message-contract member for GetCheckingAccounts, used by the overload below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetCheckingAccounts(ByVal request As GetCheckingAccountsRequest) As GetCheckingAccountsResponse Implements IRequest.GetCheckingAccounts
            Return MyBase.Channel.GetCheckingAccounts(request)
        End Function
        
        ''' <summary>
        ''' LoginId is a String here, while most operations in this client take it as an Integer.
        ''' </summary>
        Public Function GetCheckingAccounts(ByVal LoginId As String, ByVal CurrencyId As Integer) As System.Data.DataSet
            ' This builds the request for one call only. Nothing on the client instance records
            ' the login or currency.
            Dim inValue As GetCheckingAccountsRequest = New GetCheckingAccountsRequest()
            ' LoginId travels as a String. An Integer login id must be converted by the caller,
            ' e.g. CStr(17) gives "17".
            inValue.LoginId = LoginId
            ' CurrencyId is an Integer with no check that it came from GetCurrencyType or
            ' BindCurrency.
            inValue.CurrencyId = CurrencyId
            Dim retVal As GetCheckingAccountsResponse = CType(Me,IRequest).GetCheckingAccounts(inValue)
            ' The DataSet is returned unchanged.
            Return retVal.GetCheckingAccountsResult
        End Function
        
        ''' <summary>
        ''' This is the message-contract member for SaveDeleteBatchDetail. Its BatchXML field is
        ''' typed Object, so this form accepts whatever the caller places there.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SaveDeleteBatchDetail(ByVal request As SaveDeleteBatchDetailRequest) As SaveDeleteBatchDetailResponse Implements IRequest.SaveDeleteBatchDetail
            Return MyBase.Channel.SaveDeleteBatchDetail(request)
        End Function
        
        ''' <summary>
        ''' BatchXML is typed Object, so the value's runtime type decides how it is written. A type
        ''' the contract's serializer does not know fails when the call is sent, not at compile
        ''' time. SaveBatchDetail takes the same kind of data as a String.
        ''' </summary>
        Public Function SaveDeleteBatchDetail(ByVal BatchXML As Object, ByVal BatchId As Integer) As Integer
            ' The request is built per call. The Object field means the request type gives no
            ' compile-time check on the batch payload.
            Dim inValue As SaveDeleteBatchDetailRequest = New SaveDeleteBatchDetailRequest()
            ' The reference is stored, not copied. If the caller changes that object before the
            ' call serializes it, the changed state is what gets sent.
            inValue.BatchXML = BatchXML
            ' BatchId is copied without checks. It pairs with the same Integer used by
            ' LoadBatchDetail, VerifyBatchDetail and ViewPostedBatch.
            inValue.BatchId = BatchId
            Dim retVal As SaveDeleteBatchDetailResponse = CType(Me,IRequest).SaveDeleteBatchDetail(inValue)
            ' The Integer result is returned untouched.
            Return retVal.SaveDeleteBatchDetailResult
        End Function
        
        ''' <summary>
        ''' This is the message-contract member for LoadBatchDetail, reached by the four-Integer
        ''' overload below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function LoadBatchDetail(ByVal request As LoadBatchDetailRequest) As LoadBatchDetailResponse Implements IRequest.LoadBatchDetail
            Return MyBase.Channel.LoadBatchDetail(request)
        End Function
        
        ''' <summary>
        ''' Four Integers in a row (AccountID, LoginID, Level, BatchID) with no type difference to
        ''' catch a wrong order.
        ''' </summary>
        Public Function LoadBatchDetail(ByVal AccountID As Integer, ByVal LoginID As Integer, ByVal Level As Integer, ByVal BatchID As Integer) As System.Data.DataSet
            ' The request is filled in the same order as the parameters, so reading the
            ' assignments shows which argument lands in which field.
            Dim inValue As LoadBatchDetailRequest = New LoadBatchDetailRequest()
            inValue.AccountID = AccountID
            inValue.LoginID = LoginID
            ' Level is an Integer passed through as is. This client defines no allowed values for
            ' it.
            inValue.Level = Level
            inValue.BatchID = BatchID
            Dim retVal As LoadBatchDetailResponse = CType(Me,IRequest).LoadBatchDetail(inValue)
            ' The batch detail DataSet is returned without inspection.
            Return retVal.LoadBatchDetailResult
        End Function
        
        ''' <summary>
        ''' Callers with a request object use this prefixed name or an IRequest reference. On the
        ''' class, ValidateBatchDetail by its plain name takes only the Object overload.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function MelleLio_WsHelpDesk_Proxy_IRequest_ValidateBatchDetail(ByVal request As ValidateBatchDetailRequest) As ValidateBatchDetailResponse Implements IRequest.ValidateBatchDetail
            Return MyBase.Channel.ValidateBatchDetail(request)
        End Function
        
        ''' <summary>
        ''' The input is an Object, as in SaveDeleteBatchDetail, and the reply is a DataSet rather
        ''' than an Integer status.
        ''' </summary>
        Public Function ValidateBatchDetail(ByVal BatchXML As Object) As System.Data.DataSet
            ' The request carries only the batch payload, with no BatchId, login or account.
            Dim inValue As ValidateBatchDetailRequest = New ValidateBatchDetailRequest()
            ' As in SaveDeleteBatchDetail, the payload's runtime type decides serialization. A
            ' type the serializer does not know fails when the message is written during the call.
            inValue.BatchXML = BatchXML
            Dim retVal As ValidateBatchDetailResponse = CType(Me,IRequest).ValidateBatchDetail(inValue)
            ' The validation outcome comes back as a DataSet, and this client does not summarize
            ' it into a pass or fail.
            Return retVal.ValidateBatchDetailResult
        End Function
        
        ''' <summary>
        ''' This is the message-contract member for VerifyBatchDetail, reached by the overload
        ''' below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function VerifyBatchDetail(ByVal request As VerifyBatchDetailRequest) As VerifyBatchDetailResponse Implements IRequest.VerifyBatchDetail
            Return MyBase.Channel.VerifyBatchDetail(request)
        End Function
        
        ''' <summary>
        ''' The Integer result is returned unchanged; this client gives it no meaning.
        ''' </summary>
        Public Function VerifyBatchDetail(ByVal BatchId As Integer, ByVal LoginID As Integer, ByVal Remarks As String) As Integer
            ' The request is built per call, so no verification state lives on the client.
            Dim inValue As VerifyBatchDetailRequest = New VerifyBatchDetailRequest()
            inValue.BatchId = BatchId
            ' LoginID is the Integer form of the login, unlike the String LoginId of
            ' GetCheckingAccounts.
            inValue.LoginID = LoginID
            ' Remarks goes out as given, including Nothing, with no length limit applied here.
            inValue.Remarks = Remarks
            Dim retVal As VerifyBatchDetailResponse = CType(Me,IRequest).VerifyBatchDetail(inValue)
            Return retVal.VerifyBatchDetailResult
        End Function
        
        ''' <summary>
        ''' This is the message-contract member for ViewPostedBatch, reached by the three-Integer
        ''' overload below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function ViewPostedBatch(ByVal request As ViewPostedBatchRequest) As ViewPostedBatchResponse Implements IRequest.ViewPostedBatch
            Return MyBase.Channel.ViewPostedBatch(request)
        End Function
        
        ''' <summary>
        ''' LoginId and ParentLoginId are adjacent Integers, so swapped arguments compile.
        ''' </summary>
        Public Function ViewPostedBatch(ByVal BatchId As Integer, ByVal LoginId As Integer, ByVal ParentLoginId As Integer) As System.Data.DataSet
            ' Three Integer fields are filled, and none are checked, so swapped or zero ids reach
            ' the service.
            Dim inValue As ViewPostedBatchRequest = New ViewPostedBatchRequest()
            inValue.BatchId = BatchId
            inValue.LoginId = LoginId
            ' ParentLoginId is simply forwarded. This client does not look up or verify any
            ' relation between it and LoginId.
            inValue.ParentLoginId = ParentLoginId
            Dim retVal As ViewPostedBatchResponse = CType(Me,IRequest).ViewPostedBatch(inValue)
            ' The posted-batch DataSet is returned as received.
            Return retVal.ViewPostedBatchResult
        End Function
        
        ''' <summary>
        ''' This is the message-contract member for GetNextLevelUser, reached by the overload below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetNextLevelUser(ByVal request As GetNextLevelUserRequest) As GetNextLevelUserResponse Implements IRequest.GetNextLevelUser
            Return MyBase.Channel.GetNextLevelUser(request)
        End Function
        
        ''' <summary>
        ''' LoginID comes before AccountId here, which is the reverse of LoadBatchDetail's
        ''' account-first order.
        ''' </summary>
        Public Function GetNextLevelUser(ByVal LoginID As Integer, ByVal AccountId As Integer) As System.Data.DataSet
            ' The request is filled in parameter order, login first and then account.
            Dim inValue As GetNextLevelUserRequest = New GetNextLevelUserRequest()
            inValue.LoginID = LoginID
            ' AccountId is copied without a check. Passing the values in LoadBatchDetail's order
            ' swaps login and account without a compile error.
            inValue.AccountId = AccountId
            Dim retVal As GetNextLevelUserResponse = CType(Me,IRequest).GetNextLevelUser(inValue)
            ' The DataSet is returned directly. If it holds no user, the caller sees that only in
            ' its tables.
            Return retVal.GetNextLevelUserResult
        End Function
        
        ''' <summary>
        ''' This is the message-contract member for SaveBatchDetail. The overload below fills the
        ''' login, account and XML text.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SaveBatchDetail(ByVal request As SaveBatchDetailRequest) As SaveBatchDetailResponse Implements IRequest.SaveBatchDetail
            Return MyBase.Channel.SaveBatchDetail(request)
        End Function
        
        ''' <summary>
        ''' BatchXML is a String here, so markup is escaped on the wire as text. Unlike the other
        ''' Save operations, this one returns a DataSet.
        ''' </summary>
        Public Function SaveBatchDetail(ByVal LoginID As Integer, ByVal AccountId As Integer, ByVal BatchXML As String) As System.Data.DataSet
            ' A new request per call keeps the batch text from one call out of the next.
            Dim inValue As SaveBatchDetailRequest = New SaveBatchDetailRequest()
            inValue.LoginID = LoginID
            inValue.AccountId = AccountId
            ' The String goes out as one text value, so "<a>1</a>" reaches the service as those
            ' nine characters, escaped on the wire, not as an element.
            inValue.BatchXML = BatchXML
            Dim retVal As SaveBatchDetailResponse = CType(Me,IRequest).SaveBatchDetail(inValue)
            ' Unlike SaveDeleteBatchDetail, which returns an Integer, this call hands back a
            ' DataSet.
            Return retVal.SaveBatchDetailResult
        End Function
        
        ''' <summary>
        ''' This is the message-contract member for GetChequeDetailsToRequest, reached by the
        ''' overload below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetChequeDetailsToRequest(ByVal request As GetChequeDetailsToRequestRequest) As GetChequeDetailsToRequestResponse Implements IRequest.GetChequeDetailsToRequest
            Return MyBase.Channel.GetChequeDetailsToRequest(request)
        End Function
        
        ''' <summary>
        ''' AccountType and NoOfChequeBook are both Integers, and only their order tells them apart.
        ''' </summary>
        Public Function GetChequeDetailsToRequest(ByVal AccountType As Integer, ByVal NoOfChequeBook As Integer) As System.Data.DataSet
            ' This builds the request for a single call, and only these two fields are set.
            Dim inValue As GetChequeDetailsToRequestRequest = New GetChequeDetailsToRequestRequest()
            inValue.AccountType = AccountType
            ' NoOfChequeBook is not bounded here: 0 or a negative count reaches the service.
            inValue.NoOfChequeBook = NoOfChequeBook
            Dim retVal As GetChequeDetailsToRequestResponse = CType(Me,IRequest).GetChequeDetailsToRequest(inValue)
            ' The DataSet is returned without inspection.
            Return retVal.GetChequeDetailsToRequestResult
        End Function
        
        ''' <summary>
        ''' This is the message-contract member for GetIFSCCOde, reached by the three-String
        ''' overload below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetIFSCCOde(ByVal request As GetIFSCCOdeRequest) As GetIFSCCOdeResponse Implements IRequest.GetIFSCCOde
            Return MyBase.Channel.GetIFSCCOde(request)
        End Function
        
        ''' <summary>
        ''' Three positional Strings; IFSCCode, BankName and BranchName cannot be told apart by
        ''' type.
        ''' </summary>
        Public Function GetIFSCCOde(ByVal IFSCCode As String, ByVal BankName As String, ByVal BranchName As String) As System.Data.DataSet
            ' Each String is copied into its own named field, so on the wire the three values are
            ' told apart only by the field they fill.
            Dim inValue As GetIFSCCOdeRequest = New GetIFSCCOdeRequest()
            ' IFSCCode is sent as typed, with no case folding, trimming or format check in this
            ' client.
            inValue.IFSCCode = IFSCCode
            inValue.BankName = BankName
            inValue.BranchName = BranchName
            Dim retVal As GetIFSCCOdeResponse = CType(Me,IRequest).GetIFSCCOde(inValue)
            ' The lookup DataSet is returned unchanged.
            Return retVal.GetIFSCCOdeResult
        End Function
        
        ''' <summary>
        ''' Callers with a request object reach this member by its prefixed name or through
        ''' IRequest. The plain name on the class takes only the String overload.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function MelleLio_WsHelpDesk_Proxy_IRequest_SaveInterBankFundTransferWithIFSC(ByVal request As SaveInterBankFundTransferWithIFSCRequest) As SaveInterBankFundTransferWithIFSCResponse Implements IRequest.SaveInterBankFundTransferWithIFSC
            Return MyBase.Channel.SaveInterBankFundTransferWithIFSC(request)
        End Function
        
        ''' <summary>
        ''' Only the code is sent.
        ''' </summary>
        Public Function SaveInterBankFundTransferWithIFSC(ByVal IFSCCode As String) As Integer
            ' The request carries just the code field.
            Dim inValue As SaveInterBankFundTransferWithIFSCRequest = New SaveInterBankFundTransferWithIFSCRequest()
            ' The code is not validated here. A lowercase or padded code is sent as given.
            inValue.IFSCCode = IFSCCode
            Dim retVal As SaveInterBankFundTransferWithIFSCResponse = CType(Me,IRequest).SaveInterBankFundTransferWithIFSC(inValue)
            ' The Integer result is returned as received.
            Return retVal.SaveInterBankFundTransferWithIFSCResult
        End Function
        
        ''' <summary>
        ''' Callers with a request object use this prefixed name or an IRequest reference. The plain
        ''' RegisterPositivePay on the class takes the XML String.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function MelleLio_WsHelpDesk_Proxy_IRequest_RegisterPositivePay(ByVal request As RegisterPositivePayRequest) As RegisterPositivePayResponse Implements IRequest.RegisterPositivePay
            Return MyBase.Channel.RegisterPositivePay(request)
        End Function
        
        ''' <summary>
        ''' The XML document travels as one ordinary string element. Markup characters are escaped
        ''' on the wire and the service receives the text, not nested elements. PasitivePayDataXML
        ''' is spelled as the contract field it fills. The reply is a String, not an Integer status.
        ''' </summary>
        Public Function RegisterPositivePay(ByVal PasitivePayDataXML As String) As String
            ' This builds the request for this call only.
            Dim inValue As RegisterPositivePayRequest = New RegisterPositivePayRequest()
            ' This client neither parses nor checks the XML text for well-formedness. A malformed
            ' document is still sent, and any complaint comes from the service.
            inValue.PasitivePayDataXML = PasitivePayDataXML
            Dim retVal As RegisterPositivePayResponse = CType(Me,IRequest).RegisterPositivePay(inValue)
            ' The String reply is returned without parsing.
            Return retVal.RegisterPositivePayResult
        End Function
        
        ''' <summary>
        ''' This is the message-contract member for SaveStopPaymentRequestWithChannel. Inside this
        ''' member, Channel still means the inherited proxy because no parameter hides it here.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SaveStopPaymentRequestWithChannel(ByVal request As SaveStopPaymentRequestWithChannelRequest) As SaveStopPaymentRequestWithChannelResponse Implements IRequest.SaveStopPaymentRequestWithChannel
            Return MyBase.Channel.SaveStopPaymentRequestWithChannel(request)
        End Function
        
        ''' <summary>
        ''' Inside this body the parameter named Channel hides the inherited Channel property. The
        ''' call still reaches the service because it goes through CType(Me, IRequest) rather than
        ''' Channel. Any edit that calls Channel here would pick up the Integer parameter, not the
        ''' proxy.
        ''' </summary>
        Public Function SaveStopPaymentRequestWithChannel(ByVal loginId As Integer, ByVal orgElementId As Integer, ByVal AccountId As Integer, ByVal chequeNo As Integer, ByVal chqueDate As Date, ByVal issuedTo As String, ByVal amount As Decimal, ByVal remarks As String, ByVal ChequeBookNumber As Integer, ByVal Channel As Integer) As Integer
            ' Ten fields are filled, the first nine in the same order as SaveStopPaymentRequest
            ' and then the extra Channel field.
            Dim inValue As SaveStopPaymentRequestWithChannelRequest = New SaveStopPaymentRequestWithChannelRequest()
            inValue.loginId = loginId
            inValue.orgElementId = orgElementId
            inValue.AccountId = AccountId
            ' chequeNo is an Integer, so a number with leading zeros arrives without them, e.g.
            ' 000456 becomes 456.
            inValue.chequeNo = chequeNo
            ' The date is copied with its Kind. Date.MinValue goes out if the caller never set it.
            inValue.chqueDate = chqueDate
            inValue.issuedTo = issuedTo
            ' The Decimal amount is exact, so 2500.75 stays 2500.75.
            inValue.amount = amount
            inValue.remarks = remarks
            inValue.ChequeBookNumber = ChequeBookNumber
            ' On the right-hand side Channel is the Integer parameter. On the left it is the
            ' request field of the same name, so the inherited proxy is not touched here.
            inValue.Channel = Channel
            Dim retVal As SaveStopPaymentRequestWithChannelResponse = CType(Me,IRequest).SaveStopPaymentRequestWithChannel(inValue)
            Return retVal.SaveStopPaymentRequestWithChannelResult
        End Function
        
        ''' <summary>
        ''' Callers with a request object reach this member by its prefixed name or through
        ''' IRequest. On the class, the plain name takes only the XML String.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function MelleLio_WsHelpDesk_Proxy_IRequest_SaveChequeBookRequestWithChannel(ByVal request As SaveChequeBookRequestWithChannelRequest) As SaveChequeBookRequestWithChannelResponse Implements IRequest.SaveChequeBookRequestWithChannel
            Return MyBase.Channel.SaveChequeBookRequestWithChannel(request)
        End Function
        
        ''' <summary>
        ''' The cheque book data goes out as one XML String with its markup escaped, like
        ''' RegisterPositivePay, and the reply is a String.
        ''' </summary>
        Public Function SaveChequeBookRequestWithChannel(ByVal ChequeBookDataXML As String) As String
            ' The request holds one String field.
            Dim inValue As SaveChequeBookRequestWithChannelRequest = New SaveChequeBookRequestWithChannelRequest()
            ' The XML is copied unchecked. A Nothing value is sent as Nothing rather than rejected
            ' here.
            inValue.ChequeBookDataXML = ChequeBookDataXML
            Dim retVal As SaveChequeBookRequestWithChannelResponse = CType(Me,IRequest).SaveChequeBookRequestWithChannel(inValue)
            ' The String reply is returned as received.
            Return retVal.SaveChequeBookRequestWithChannelResult
        End Function
        
        ''' <summary>
        ''' There is no request object and no second overload: the three ids go straight to the
        ''' channel. BGAmendmentId and BGApplicationId are adjacent Integers, so swapping them
        ''' compiles. DeleteLcAmendment and DeleteSGAmendment take their ids as Strings instead.
        ''' </summary>
        Public Function DeleteBGAmendment(ByVal BGAmendmentId As Integer, ByVal BGApplicationId As Integer, ByVal orgelementid As Integer) As Integer Implements IRequest.DeleteBGAmendment
            ' Arguments go to the proxy in the order received. With three Integers, reordering
            ' them here would compile and send the ids to the wrong parameters.
            Return MyBase.Channel.DeleteBGAmendment(BGAmendmentId, BGApplicationId, orgelementid)
        End Function
        
        ''' <summary>
        ''' This is the message-contract member for Load_LCInquiry, reached by the nine-parameter
        ''' overload below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function Load_LCInquiry(ByVal request As Load_LCInquiryRequest) As Load_LCInquiryResponse Implements IRequest.Load_LCInquiry
            Return MyBase.Channel.Load_LCInquiry(request)
        End Function
        
        ''' <summary>
        ''' IsImport is a String, not a Boolean. The two shipment-date bounds are Strings, so the
        ''' caller fixes their format, and Date.ToString without a format follows the current
        ''' culture.
        ''' </summary>
        Public Function Load_LCInquiry(ByVal AccountId As Integer, ByVal IsImport As String, ByVal uxSystemID As String, ByVal uxReferenceNo As String, ByVal uxBeneficiary As String, ByVal uxCurrencyCode As String, ByVal uxFromLastShipmentDate As String, ByVal uxToLastShipmentDate As String, ByVal orgelementid As Integer) As System.Data.DataSet
            ' Nine fields are filled in parameter order. Only AccountId and orgelementid are
            ' Integers.
            Dim inValue As Load_LCInquiryRequest = New Load_LCInquiryRequest()
            inValue.AccountId = AccountId
            ' IsImport is copied as text. "True", "1" and "Y" are all sent as written, and this
            ' client maps none of them.
            inValue.IsImport = IsImport
            inValue.uxSystemID = uxSystemID
            ' The search strings are passed untouched. Blank and Nothing values are not replaced
            ' with wildcards here.
            inValue.uxReferenceNo = uxReferenceNo
            inValue.uxBeneficiary = uxBeneficiary
            inValue.uxCurrencyCode = uxCurrencyCode
            ' The date bounds are text. "01/02/2024" can mean January or February depending on how
            ' the service reads it, and this method does not normalize the format.
            inValue.uxFromLastShipmentDate = uxFromLastShipmentDate
            inValue.uxToLastShipmentDate = uxToLastShipmentDate
            inValue.orgelementid = orgelementid
            Dim retVal As Load_LCInquiryResponse = CType(Me,IRequest).Load_LCInquiry(inValue)
            ' The inquiry DataSet is returned as received.
            Return retVal.Load_LCInquiryResult
        End Function
        
        ''' <summary>
        ''' This is the message-contract member for Load_SGInquiry, reached by the ten-parameter
        ''' overload below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function Load_SGInquiry(ByVal request As Load_SGInquiryRequest) As Load_SGInquiryResponse Implements IRequest.Load_SGInquiry
            Return MyBase.Channel.Load_SGInquiry(request)
        End Function
        
        ''' <summary>
        ''' Ten parameters, eight of them Strings. The shipment-date bounds come from-then-to and
        ''' are Strings in the caller's format.
        ''' </summary>
        Public Function Load_SGInquiry(ByVal AccountId As Integer, ByVal uxSGSystemId As String, ByVal uxSgApplicantName As String, ByVal uxSgShipperName As String, ByVal uxSgVoyageFlightNo As String, ByVal uxSgShipperCompName As String, ByVal uxSgCurrencyCode As String, ByVal uxFromSgShipmentDate As String, ByVal uxToSgShipmentDate As String, ByVal orgelementid As Integer) As System.Data.DataSet
            ' The request is built fresh and filled in parameter order.
            Dim inValue As Load_SGInquiryRequest = New Load_SGInquiryRequest()
            inValue.AccountId = AccountId
            ' Each search String is copied as given. No trimming means "ABC " and "ABC" are sent
            ' as different values.
            inValue.uxSGSystemId = uxSGSystemId
            inValue.uxSgApplicantName = uxSgApplicantName
            inValue.uxSgShipperName = uxSgShipperName
            inValue.uxSgVoyageFlightNo = uxSgVoyageFlightNo
            inValue.uxSgShipperCompName = uxSgShipperCompName
            inValue.uxSgCurrencyCode = uxSgCurrencyCode
            ' The from and to bounds are adjacent Strings. Sending them reversed compiles, and
            ' this method does not compare them.
            inValue.uxFromSgShipmentDate = uxFromSgShipmentDate
            inValue.uxToSgShipmentDate = uxToSgShipmentDate
            inValue.orgelementid = orgelementid
            Dim retVal As Load_SGInquiryResponse = CType(Me,IRequest).Load_SGInquiry(inValue)
            ' The DataSet is returned without inspection.
            Return retVal.Load_SGInquiryResult
        End Function
        
        ''' <summary>
        ''' This is the message-contract member for Load_BGInquiry, reached by the twelve-parameter
        ''' overload below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function Load_BGInquiry(ByVal request As Load_BGInquiryRequest) As Load_BGInquiryResponse Implements IRequest.Load_BGInquiry
            Return MyBase.Channel.Load_BGInquiry(request)
        End Function
        
        ''' <summary>
        ''' Twelve parameters. The sanction-date and expiry-date bounds are Strings in from-then-to
        ''' pairs, and all four are adjacent, so a misplaced pair compiles.
        ''' </summary>
        Public Function Load_BGInquiry(ByVal AccountId As Integer, ByVal uxBgSystemId As String, ByVal uxBgApplicantName As String, ByVal uxBgBeneficiary As String, ByVal uxBgPurpose As String, ByVal uxBgNo As String, ByVal uxBgCurrencyCode As String, ByVal uxBgFromSanctionDate As String, ByVal uxBgToSanctionDate As String, ByVal uxBgFromExpiryDate As String, ByVal uxBgToExpiryDate As String, ByVal orgelementid As Integer) As System.Data.DataSet
            ' Twelve fields are filled one to one from the parameters, in the same order.
            Dim inValue As Load_BGInquiryRequest = New Load_BGInquiryRequest()
            inValue.AccountId = AccountId
            ' The text filters are copied as typed, with no case change, trimming or wildcard
            ' handling here.
            inValue.uxBgSystemId = uxBgSystemId
            inValue.uxBgApplicantName = uxBgApplicantName
            inValue.uxBgBeneficiary = uxBgBeneficiary
            inValue.uxBgPurpose = uxBgPurpose
            inValue.uxBgNo = uxBgNo
            inValue.uxBgCurrencyCode = uxBgCurrencyCode
            ' The sanction-date bounds are Strings. This client neither parses them nor checks
            ' that the from value comes before the to value.
            inValue.uxBgFromSanctionDate = uxBgFromSanctionDate
            inValue.uxBgToSanctionDate = uxBgToSanctionDate
            ' The expiry-date bounds follow the same rules as the sanction-date bounds: text,
            ' unordered and unchecked.
            inValue.uxBgFromExpiryDate = uxBgFromExpiryDate
            inValue.uxBgToExpiryDate = uxBgToExpiryDate
            inValue.orgelementid = orgelementid
            Dim retVal As Load_BGInquiryResponse = CType(Me,IRequest).Load_BGInquiry(inValue)
            ' The inquiry DataSet is returned directly.
            Return retVal.Load_BGInquiryResult
        End Function
        
        ''' <summary>
        ''' Callers with a request object reach this member by its prefixed name or through
        ''' IRequest. The plain Load_OngoingTasks takes only the Integer overload.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function MelleLio_WsHelpDesk_Proxy_IRequest_Load_OngoingTasks(ByVal request As Load_OngoingTasksRequest) As Load_OngoingTasksResponse Implements IRequest.Load_OngoingTasks
            Return MyBase.Channel.Load_OngoingTasks(request)
        End Function
        
        ''' <summary>
        ''' orgelementid is the only input.
        ''' </summary>
        Public Function Load_OngoingTasks(ByVal orgelementid As Integer) As System.Data.DataSet
            ' The request carries one Integer field.
            Dim inValue As Load_OngoingTasksRequest = New Load_OngoingTasksRequest()
            inValue.orgelementid = orgelementid
            Dim retVal As Load_OngoingTasksResponse = CType(Me,IRequest).Load_OngoingTasks(inValue)
            ' The DataSet of tasks is returned without inspection.
            Return retVal.Load_OngoingTasksResult
        End Function
        
        ''' <summary>
        ''' This is the message-contract member for Load_OutstandingAmount, reached by the overload
        ''' below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function Load_OutstandingAmount(ByVal request As Load_OutstandingAmountRequest) As Load_OutstandingAmountResponse Implements IRequest.Load_OutstandingAmount
            Return MyBase.Channel.Load_OutstandingAmount(request)
        End Function
        
        ''' <summary>
        ''' AccountId and orgelementid are adjacent Integers, and the order here is account first.
        ''' </summary>
        Public Function Load_OutstandingAmount(ByVal AccountId As Integer, ByVal orgelementid As Integer) As System.Data.DataSet
            ' This builds the request for one call, with two fields.
            Dim inValue As Load_OutstandingAmountRequest = New Load_OutstandingAmountRequest()
            inValue.AccountId = AccountId
            inValue.orgelementid = orgelementid
            Dim retVal As Load_OutstandingAmountResponse = CType(Me,IRequest).Load_OutstandingAmount(inValue)
            ' The outstanding amount comes back inside a DataSet, not as a Decimal. The caller
            ' reads and converts it from the tables.
            Return retVal.Load_OutstandingAmountResult
        End Function
        
        ''' <summary>
        ''' This is the message-contract member for Load_LcHistoryDeatils, reached by the overload
        ''' below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function Load_LcHistoryDeatils(ByVal request As Load_LcHistoryDeatilsRequest) As Load_LcHistoryDeatilsResponse Implements IRequest.Load_LcHistoryDeatils
            Return MyBase.Channel.Load_LcHistoryDeatils(request)
        End Function
        
        ''' <summary>
        ''' LCID is a String, although the amendment calls take LC application ids as Integers. The
        ''' Sg and Bg history calls below have the same shape.
        ''' </summary>
        Public Function Load_LcHistoryDeatils(ByVal LCID As String, ByVal orgelementid As Integer) As System.Data.DataSet
            ' The request is built per call and both fields are set.
            Dim inValue As Load_LcHistoryDeatilsRequest = New Load_LcHistoryDeatilsRequest()
            ' LCID is text. An Integer id from elsewhere is converted by the caller, e.g.
            ' CStr(905) gives "905".
            inValue.LCID = LCID
            inValue.orgelementid = orgelementid
            Dim retVal As Load_LcHistoryDeatilsResponse = CType(Me,IRequest).Load_LcHistoryDeatils(inValue)
            ' The history DataSet is returned unchanged.
            Return retVal.Load_LcHistoryDeatilsResult
        End Function
        
        ''' <summary>
        ''' This is the message-contract member for Load_SgHistoryDeatils, reached by the overload
        ''' below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function Load_SgHistoryDeatils(ByVal request As Load_SgHistoryDeatilsRequest) As Load_SgHistoryDeatilsResponse Implements IRequest.Load_SgHistoryDeatils
            Return MyBase.Channel.Load_SgHistoryDeatils(request)
        End Function
        
        ''' <summary>
        ''' SGId is a String here, so an Integer id from LoadSGApplication's form needs converting
        ''' first.
        ''' </summary>
        Public Function Load_SgHistoryDeatils(ByVal SGId As String, ByVal orgelementid As Integer) As System.Data.DataSet
            ' The request is built fresh for this call.
            Dim inValue As Load_SgHistoryDeatilsRequest = New Load_SgHistoryDeatilsRequest()
            inValue.SGId = SGId
            inValue.orgelementid = orgelementid
            Dim retVal As Load_SgHistoryDeatilsResponse = CType(Me,IRequest).Load_SgHistoryDeatils(inValue)
            ' The DataSet is returned without checks.
            Return retVal.Load_SgHistoryDeatilsResult
        End Function
        
        ''' <summary>
        ''' This is the message-contract member for Load_BgHistoryDeatils, reached by the overload
        ''' below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function Load_BgHistoryDeatils(ByVal request As Load_BgHistoryDeatilsRequest) As Load_BgHistoryDeatilsResponse Implements IRequest.Load_BgHistoryDeatils
            Return MyBase.Channel.Load_BgHistoryDeatils(request)
        End Function
        
        ''' <summary>
        ''' BGId is text here, though Load_BGDetails and Load_BGByGrid take it as an Integer, so
        ''' callers moving between them convert.
        ''' </summary>
        Public Function Load_BgHistoryDeatils(ByVal BGId As String, ByVal orgelementid As Integer) As System.Data.DataSet
            ' The request is built per call.
            Dim inValue As Load_BgHistoryDeatilsRequest = New Load_BgHistoryDeatilsRequest()
            inValue.BGId = BGId
            inValue.orgelementid = orgelementid
            Dim retVal As Load_BgHistoryDeatilsResponse = CType(Me,IRequest).Load_BgHistoryDeatils(inValue)
            ' The history DataSet is returned unchanged.
            Return retVal.Load_BgHistoryDeatilsResult
        End Function
        
        ''' <summary>
        ''' This is the message-contract member for Load_LcInquiryDeatils, reached by the overload
        ''' below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function Load_LcInquiryDeatils(ByVal request As Load_LcInquiryDeatilsRequest) As Load_LcInquiryDeatilsResponse Implements IRequest.Load_LcInquiryDeatils
            Return MyBase.Channel.Load_LcInquiryDeatils(request)
        End Function
        
        ''' <summary>
        ''' LCId is a String here, as in Load_LcDetails.
        ''' </summary>
        Public Function Load_LcInquiryDeatils(ByVal LCId As String, ByVal orgelementid As Integer) As System.Data.DataSet
            ' Two fields are filled into a fresh request.
            Dim inValue As Load_LcInquiryDeatilsRequest = New Load_LcInquiryDeatilsRequest()
            inValue.LCId = LCId
            inValue.orgelementid = orgelementid
            Dim retVal As Load_LcInquiryDeatilsResponse = CType(Me,IRequest).Load_LcInquiryDeatils(inValue)
            ' The detail DataSet is returned as received.
            Return retVal.Load_LcInquiryDeatilsResult
        End Function
        
        ''' <summary>
        ''' This is the message-contract member for Load_BgInquiryDeatils, reached by the overload
        ''' below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function Load_BgInquiryDeatils(ByVal request As Load_BgInquiryDeatilsRequest) As Load_BgInquiryDeatilsResponse Implements IRequest.Load_BgInquiryDeatils
            Return MyBase.Channel.Load_BgInquiryDeatils(request)
        End Function
        
        ''' <summary>
        ''' BGId is a String here but an Integer in Load_BGDetails and Load_BGByGrid.
        ''' </summary>
        Public Function Load_BgInquiryDeatils(ByVal BGId As String, ByVal orgelementid As Integer) As System.Data.DataSet
            ' The request is built fresh for this call.
            Dim inValue As Load_BgInquiryDeatilsRequest = New Load_BgInquiryDeatilsRequest()
            ' The String id is copied untouched, and a numeric id must already be text here.
            inValue.BGId = BGId
            inValue.orgelementid = orgelementid
            Dim retVal As Load_BgInquiryDeatilsResponse = CType(Me,IRequest).Load_BgInquiryDeatils(inValue)
            ' The DataSet is returned without inspection.
            Return retVal.Load_BgInquiryDeatilsResult
        End Function
        
        ''' <summary>
        ''' This is the message-contract member for Load_SgInquiryDeatils, reached by the overload
        ''' below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function Load_SgInquiryDeatils(ByVal request As Load_SgInquiryDeatilsRequest) As Load_SgInquiryDeatilsResponse Implements IRequest.Load_SgInquiryDeatils
            Return MyBase.Channel.Load_SgInquiryDeatils(request)
        End Function
        
        ''' <summary>
        ''' SGId is text, as in Load_SgHistoryDeatils and Load_SGDetails.
        ''' </summary>
        Public Function Load_SgInquiryDeatils(ByVal SGId As String, ByVal orgelementid As Integer) As System.Data.DataSet
            ' The request is built per call with two fields.
            Dim inValue As Load_SgInquiryDeatilsRequest = New Load_SgInquiryDeatilsRequest()
            inValue.SGId = SGId
            inValue.orgelementid = orgelementid
            Dim retVal As Load_SgInquiryDeatilsResponse = CType(Me,IRequest).Load_SgInquiryDeatils(inValue)
            ' The DataSet is returned unchanged.
            Return retVal.Load_SgInquiryDeatilsResult
        End Function
        
        ''' <summary>
        ''' This is the message-contract member for GetWorkingDate, reached by the parameterless
        ''' overload below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetWorkingDate(ByVal request As GetWorkingDateRequest) As GetWorkingDateResponse Implements IRequest.GetWorkingDate
            Return MyBase.Channel.GetWorkingDate(request)
        End Function
        
        ''' <summary>
        ''' The working date comes back inside a DataSet, not as a Date.
        ''' </summary>
        Public Function GetWorkingDate() As System.Data.DataSet
            ' The request is empty, but it is still needed to form the message.
            Dim inValue As GetWorkingDateRequest = New GetWorkingDateRequest()
            Dim retVal As GetWorkingDateResponse = CType(Me,IRequest).GetWorkingDate(inValue)
            ' No Date is pulled out here. The caller reads the value from the DataSet's tables and
            ' converts it.
            Return retVal.GetWorkingDateResult
        End Function
        
        ''' <summary>
        ''' This is the message-contract member for loadLCNumber, reached by the overload below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function loadLCNumber(ByVal request As loadLCNumberRequest) As loadLCNumberResponse Implements IRequest.loadLCNumber
            Return MyBase.Channel.loadLCNumber(request)
        End Function
        
        ''' <summary>
        ''' The Integer pair comes account first, then organisation element.
        ''' </summary>
        Public Function loadLCNumber(ByVal accountid As Integer, ByVal orgelementID As Integer) As System.Data.DataSet
            ' The request is built fresh for this call.
            Dim inValue As loadLCNumberRequest = New loadLCNumberRequest()
            inValue.accountid = accountid
            inValue.orgelementID = orgelementID
            Dim retVal As loadLCNumberResponse = CType(Me,IRequest).loadLCNumber(inValue)
            ' The DataSet is returned as received.
            Return retVal.loadLCNumberResult
        End Function
        
        ''' <summary>
        ''' This is the message-contract member for load_lcapplicationid, reached by the overload
        ''' below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function load_lcapplicationid(ByVal request As load_lcapplicationidRequest) As load_lcapplicationidResponse Implements IRequest.load_lcapplicationid
            Return MyBase.Channel.load_lcapplicationid(request)
        End Function
        
        ''' <summary>
        ''' uxLCNumberType is a String, while Save_LCAmendment carries it as LCNumberType.
        ''' </summary>
        Public Function load_lcapplicationid(ByVal uxLCNumberType As String, ByVal orgelementID As Integer) As System.Data.DataSet
            ' The request is built per call with the number text and the element id.
            Dim inValue As load_lcapplicationidRequest = New load_lcapplicationidRequest()
            ' The text is copied without trimming, so a value with trailing spaces is sent with
            ' them.
            inValue.uxLCNumberType = uxLCNumberType
            inValue.orgelementID = orgelementID
            Dim retVal As load_lcapplicationidResponse = CType(Me,IRequest).load_lcapplicationid(inValue)
            ' The DataSet is returned unchanged.
            Return retVal.load_lcapplicationidResult
        End Function
        
        ''' <summary>
        ''' This is the message-contract member for Save_LCAmendment, distinct from SaveLCAmendment
        ''' further down.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function Save_LCAmendment(ByVal request As Save_LCAmendmentRequest) As Save_LCAmendmentResponse Implements IRequest.Save_LCAmendment
            Return MyBase.Channel.Save_LCAmendment(request)
        End Function
        
        ''' <summary>
        ''' Save_LCAmendment and SaveLCAmendment are separate operations whose names differ only by
        ''' the underscore. This one takes the request-level fields, RequestStatus and RequestType,
        ''' while the other carries the amendment content.
        ''' </summary>
        Public Function Save_LCAmendment(ByVal UserID As Integer, ByVal AccountId As Integer, ByVal lcapplicationid As Integer, ByVal LCNumberType As String, ByVal uxAmendmentDate As String, ByVal orgelementID As Integer, ByVal RequestStatus As Integer, ByVal remark As String, ByVal RequestType As Integer) As Integer
            ' Nine fields are filled in parameter order into a new request.
            Dim inValue As Save_LCAmendmentRequest = New Save_LCAmendmentRequest()
            inValue.UserID = UserID
            inValue.AccountId = AccountId
            ' lcapplicationid is an Integer here, while the history and detail calls take the LC
            ' id as a String.
            inValue.lcapplicationid = lcapplicationid
            inValue.LCNumberType = LCNumberType
            ' The amendment date is text, so its format is whatever the caller produced.
            ' Date.ToString without a format follows the current culture.
            inValue.uxAmendmentDate = uxAmendmentDate
            inValue.orgelementID = orgelementID
            ' RequestStatus and RequestType are Integers here, not Strings as in the fund transfer
            ' calls.
            inValue.RequestStatus = RequestStatus
            inValue.remark = remark
            inValue.RequestType = RequestType
            Dim retVal As Save_LCAmendmentResponse = CType(Me,IRequest).Save_LCAmendment(inValue)
            ' The Integer result is returned as received.
            Return retVal.Save_LCAmendmentResult
        End Function
        
        ''' <summary>
        ''' This is the message-contract member for GetRangeCheckbook_IBL, reached by the overload
        ''' below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetRangeCheckbook_IBL(ByVal request As GetRangeCheckbook_IBLRequest) As GetRangeCheckbook_IBLResponse Implements IRequest.GetRangeCheckbook_IBL
            Return MyBase.Channel.GetRangeCheckbook_IBL(request)
        End Function
        
        ''' <summary>
        ''' AccountID comes first, then orgElementId, both Integers.
        ''' </summary>
        Public Function GetRangeCheckbook_IBL(ByVal AccountID As Integer, ByVal orgElementId As Integer) As System.Data.DataSet
            ' The request is built per call with two Integer fields.
            Dim inValue As GetRangeCheckbook_IBLRequest = New GetRangeCheckbook_IBLRequest()
            inValue.AccountID = AccountID
            inValue.orgElementId = orgElementId
            Dim retVal As GetRangeCheckbook_IBLResponse = CType(Me,IRequest).GetRangeCheckbook_IBL(inValue)
            ' The DataSet is returned without inspection.
            Return retVal.GetRangeCheckbook_IBLResult
        End Function
        
        ''' <summary>
        ''' This is the message-contract member for SaveStopPaymentRequest_IBL, reached by the
        ''' seventeen-parameter overload below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SaveStopPaymentRequest_IBL(ByVal request As SaveStopPaymentRequest_IBLRequest) As SaveStopPaymentRequest_IBLResponse Implements IRequest.SaveStopPaymentRequest_IBL
            Return MyBase.Channel.SaveStopPaymentRequest_IBL(request)
        End Function
        
        ''' <summary>
        ''' There are 17 parameters. chequeNo is an Integer, but chequeNumbers, fromRange, toRange,
        ''' ChequeNumbersInRange and ChequeBookDetailId are Strings, so they keep leading zeros that
        ''' chequeNo cannot. ChoiceNo and ChooseOption are separate Integers and both are sent.
        ''' </summary>
        Public Function SaveStopPaymentRequest_IBL(ByVal loginId As Integer, ByVal orgElementId As Integer, ByVal AccountId As Integer, ByVal chequeNo As Integer, ByVal chqueDate As Date, ByVal issuedTo As String, ByVal amount As Decimal, ByVal remarks As String, ByVal ChequeBookNumber As Integer, ByVal ChoiceNo As Integer, ByVal chequeNumbers As String, ByVal fromRange As String, ByVal toRange As String, ByVal RangeRemark As String, ByVal ChequeNumbersInRange As String, ByVal ChequeBookDetailId As String, ByVal ChooseOption As Integer) As Integer
            ' The first nine fields match SaveStopPaymentRequest in name and order. The eight that
            ' follow are specific to this operation.
            Dim inValue As SaveStopPaymentRequest_IBLRequest = New SaveStopPaymentRequest_IBLRequest()
            inValue.loginId = loginId
            inValue.orgElementId = orgElementId
            inValue.AccountId = AccountId
            ' The Integer cheque number drops leading zeros, e.g. 000789 goes out as 789, while
            ' the String fields below keep them.
            inValue.chequeNo = chequeNo
            inValue.chqueDate = chqueDate
            inValue.issuedTo = issuedTo
            inValue.amount = amount
            inValue.remarks = remarks
            inValue.ChequeBookNumber = ChequeBookNumber
            ' ChoiceNo is copied as given. This client does not relate it to ChooseOption.
            inValue.ChoiceNo = ChoiceNo
            inValue.chequeNumbers = chequeNumbers
            ' fromRange and toRange are text, so this method does not compare them. "100" and "99"
            ' are sent as given even if reversed.
            inValue.fromRange = fromRange
            inValue.toRange = toRange
            inValue.RangeRemark = RangeRemark
            ' ChequeNumbersInRange is passed as one String. This client does not split or count
            ' the numbers in it.
            inValue.ChequeNumbersInRange = ChequeNumbersInRange
            ' ChequeBookDetailId stays text, matching GetCheckDetailID.
            inValue.ChequeBookDetailId = ChequeBookDetailId
            inValue.ChooseOption = ChooseOption
            Dim retVal As SaveStopPaymentRequest_IBLResponse = CType(Me,IRequest).SaveStopPaymentRequest_IBL(inValue)
            ' The Integer result is returned unchanged.
            Return retVal.SaveStopPaymentRequest_IBLResult
        End Function
        
        ''' <summary>
        ''' Callers with a request object reach this member by its prefixed name or through
        ''' IRequest. The plain GetCheckDetailID takes the String overload.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function MelleLio_WsHelpDesk_Proxy_IRequest_GetCheckDetailID(ByVal request As GetCheckDetailIDRequest) As GetCheckDetailIDResponse Implements IRequest.GetCheckDetailID
            Return MyBase.Channel.GetCheckDetailID(request)
        End Function
        
        ''' <summary>
        ''' ChequeBookDetailId is a String here, as in SaveStopPaymentRequest_IBL.
        ''' </summary>
        Public Function GetCheckDetailID(ByVal ChequeBookDetailId As String) As System.Data.DataSet
            ' The request holds one String field.
            Dim inValue As GetCheckDetailIDRequest = New GetCheckDetailIDRequest()
            inValue.ChequeBookDetailId = ChequeBookDetailId
            Dim retVal As GetCheckDetailIDResponse = CType(Me,IRequest).GetCheckDetailID(inValue)
            ' The DataSet is returned as received.
            Return retVal.GetCheckDetailIDResult
        End Function
        
        ''' <summary>
        ''' Callers with a request object use this prefixed name or an IRequest reference. The plain
        ''' name takes the Integer overload.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function MelleLio_WsHelpDesk_Proxy_IRequest_GetLCAmendmentRequestDetails(ByVal request As GetLCAmendmentRequestDetailsRequest) As GetLCAmendmentRequestDetailsResponse Implements IRequest.GetLCAmendmentRequestDetails
            Return MyBase.Channel.GetLCAmendmentRequestDetails(request)
        End Function
        
        ''' <summary>
        ''' request_Id is an Integer.
        ''' </summary>
        Public Function GetLCAmendmentRequestDetails(ByVal request_Id As Integer) As System.Data.DataSet
            ' The request is built fresh for this call.
            Dim inValue As GetLCAmendmentRequestDetailsRequest = New GetLCAmendmentRequestDetailsRequest()
            inValue.request_Id = request_Id
            Dim retVal As GetLCAmendmentRequestDetailsResponse = CType(Me,IRequest).GetLCAmendmentRequestDetails(inValue)
            ' The DataSet is returned without inspection.
            Return retVal.GetLCAmendmentRequestDetailsResult
        End Function
        
        ''' <summary>
        ''' This is the message-contract member for GetStopPaymentDetails_IBL, reached by the
        ''' overload below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetStopPaymentDetails_IBL(ByVal request As GetStopPaymentDetails_IBLRequest) As GetStopPaymentDetails_IBLResponse Implements IRequest.GetStopPaymentDetails_IBL
            Return MyBase.Channel.GetStopPaymentDetails_IBL(request)
        End Function
        
        ''' <summary>
        ''' This has the same parameters as GetStopPaymentDetails and GetAccountstatementDetails:
        ''' ReqID as a String, then Mode and AccountId as Integers. Mode and AccountId can be
        ''' swapped without a compile error.
        ''' </summary>
        Public Function GetStopPaymentDetails_IBL(ByVal ReqID As String, ByVal Mode As Integer, ByVal AccountId As Integer) As System.Data.DataSet
            ' The request is built per call with three fields.
            Dim inValue As GetStopPaymentDetails_IBLRequest = New GetStopPaymentDetails_IBLRequest()
            inValue.ReqID = ReqID
            ' Mode is forwarded as a raw Integer, and this client defines no named values for it.
            inValue.Mode = Mode
            inValue.AccountId = AccountId
            Dim retVal As GetStopPaymentDetails_IBLResponse = CType(Me,IRequest).GetStopPaymentDetails_IBL(inValue)
            ' The DataSet is returned unchanged.
            Return retVal.GetStopPaymentDetails_IBLResult
        End Function
        
        ''' <summary>
        ''' Callers with a request object reach this member by its prefixed name or through
        ''' IRequest.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function MelleLio_WsHelpDesk_Proxy_IRequest_GetStopPaymentDetails_RangeOfCheck(ByVal request As GetStopPaymentDetails_RangeOfCheckRequest) As GetStopPaymentDetails_RangeOfCheckResponse Implements IRequest.GetStopPaymentDetails_RangeOfCheck
            Return MyBase.Channel.GetStopPaymentDetails_RangeOfCheck(request)
        End Function
        
        ''' <summary>
        ''' requestid is an Integer, unlike the String ReqID of GetStopPaymentDetails_IBL.
        ''' </summary>
        Public Function GetStopPaymentDetails_RangeOfCheck(ByVal requestid As Integer) As System.Data.DataSet
            ' The request holds a single Integer field.
            Dim inValue As GetStopPaymentDetails_RangeOfCheckRequest = New GetStopPaymentDetails_RangeOfCheckRequest()
            inValue.requestid = requestid
            Dim retVal As GetStopPaymentDetails_RangeOfCheckResponse = CType(Me,IRequest).GetStopPaymentDetails_RangeOfCheck(inValue)
            ' The DataSet is returned as received.
            Return retVal.GetStopPaymentDetails_RangeOfCheckResult
        End Function
        
        ''' <summary>
        ''' This is the message-contract member for SaveIntraBankFundTransfer, reached by the
        ''' twelve-parameter overload below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SaveIntraBankFundTransfer(ByVal request As SaveIntraBankFundTransferRequest) As SaveIntraBankFundTransferResponse Implements IRequest.SaveIntraBankFundTransfer
            Return MyBase.Channel.SaveIntraBankFundTransfer(request)
        End Function
        
        ''' <summary>
        ''' uxAmount is a String, so the caller fixes its number format; formatting with the current
        ''' culture can change the decimal separator. RequestStatus and RequestType are Strings here
        ''' but Integers in SaveSwiftRequest. FromOrgElementId and ToOrgElementId sit beside
        ''' orgelementid and are all Integers.
        ''' </summary>
        Public Function SaveIntraBankFundTransfer(ByVal AccountId As Integer, ByVal userid As Integer, ByVal orgelementid As Integer, ByVal RequestStatus As String, ByVal RequestType As String, ByVal FundTransferType As Integer, ByVal uxBenAccNo As String, ByVal uxAmount As String, ByVal uxRemarks As String, ByVal FromAccountNumber As String, ByVal FromOrgElementId As Integer, ByVal ToOrgElementId As Integer) As Integer
            ' Twelve fields are filled into a new request in parameter order.
            Dim inValue As SaveIntraBankFundTransferRequest = New SaveIntraBankFundTransferRequest()
            inValue.AccountId = AccountId
            inValue.userid = userid
            inValue.orgelementid = orgelementid
            ' RequestStatus and RequestType travel as text. A numeric status must be converted by
            ' the caller, e.g. CStr(2) gives "2".
            inValue.RequestStatus = RequestStatus
            inValue.RequestType = RequestType
            ' FundTransferType is an Integer forwarded without mapping.
            inValue.FundTransferType = FundTransferType
            inValue.uxBenAccNo = uxBenAccNo
            ' The amount is copied as text, with no parsing here. "1,000.50" and "1000.50" are
            ' sent as the different strings they are.
            inValue.uxAmount = uxAmount
            inValue.uxRemarks = uxRemarks
            inValue.FromAccountNumber = FromAccountNumber
            ' FromOrgElementId and ToOrgElementId are adjacent Integers, so swapping them compiles
            ' and reverses the direction of the transfer fields.
            inValue.FromOrgElementId = FromOrgElementId
            inValue.ToOrgElementId = ToOrgElementId
            Dim retVal As SaveIntraBankFundTransferResponse = CType(Me,IRequest).SaveIntraBankFundTransfer(inValue)
            ' The Integer result is returned as received.
            Return retVal.SaveIntraBankFundTransferResult
        End Function
        
        ''' <summary>
        ''' This is the message-contract member for SaveInterBankFundTransfer, reached by the
        ''' fifteen-parameter overload below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SaveInterBankFundTransfer(ByVal request As SaveInterBankFundTransferRequest) As SaveInterBankFundTransferResponse Implements IRequest.SaveInterBankFundTransfer
            Return MyBase.Channel.SaveInterBankFundTransfer(request)
        End Function
        
        ''' <summary>
        ''' There are 15 positional parameters. bank and branch as well as bankname and branchname
        ''' are all Strings, so swapped pairs compile. uxAmount has the same culture-dependent
        ''' formatting as in SaveIntraBankFundTransfer.
        ''' </summary>
        Public Function SaveInterBankFundTransfer(ByVal AccountId As Integer, ByVal userid As Integer, ByVal orgelementid As Integer, ByVal RequestStatus As String, ByVal RequestType As String, ByVal FundTransferType As Integer, ByVal bank As String, ByVal branch As String, ByVal uxBenAccNo As String, ByVal uxAmount As String, ByVal uxRemarks As String, ByVal FromAccountNumber As String, ByVal FromOrgElementId As Integer, ByVal bankname As String, ByVal branchname As String) As Integer
            ' Fifteen fields are filled in parameter order. Unlike the intra-bank form, there is
            ' no ToOrgElementId.
            Dim inValue As SaveInterBankFundTransferRequest = New SaveInterBankFundTransferRequest()
            inValue.AccountId = AccountId
            inValue.userid = userid
            inValue.orgelementid = orgelementid
            inValue.RequestStatus = RequestStatus
            inValue.RequestType = RequestType
            inValue.FundTransferType = FundTransferType
            ' bank and branch are copied as text ids. They are not checked against BindBank_FT or
            ' BindBranches_FT results.
            inValue.bank = bank
            inValue.branch = branch
            inValue.uxBenAccNo = uxBenAccNo
            ' The amount text goes out unparsed, as in SaveIntraBankFundTransfer.
            inValue.uxAmount = uxAmount
            inValue.uxRemarks = uxRemarks
            inValue.FromAccountNumber = FromAccountNumber
            inValue.FromOrgElementId = FromOrgElementId
            ' bankname and branchname come last and are sent alongside the ids. This client does
            ' not check that names and ids agree.
            inValue.bankname = bankname
            inValue.branchname = branchname
            Dim retVal As SaveInterBankFundTransferResponse = CType(Me,IRequest).SaveInterBankFundTransfer(inValue)
            ' The Integer result is returned unchanged.
            Return retVal.SaveInterBankFundTransferResult
        End Function
        
        ''' <summary>
        ''' Callers with a request object reach this member by its prefixed name or through
        ''' IRequest. The plain BindBank_FT takes the Integer overload.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function MelleLio_WsHelpDesk_Proxy_IRequest_BindBank_FT(ByVal request As BindBank_FTRequest) As BindBank_FTResponse Implements IRequest.BindBank_FT
            Return MyBase.Channel.BindBank_FT(request)
        End Function
        
        ''' <summary>
        ''' orgelementid is the only input, and no bank filter exists in this call.
        ''' </summary>
        Public Function BindBank_FT(ByVal orgelementid As Integer) As System.Data.DataSet
            ' The request is built per call.
            Dim inValue As BindBank_FTRequest = New BindBank_FTRequest()
            inValue.orgelementid = orgelementid
            Dim retVal As BindBank_FTResponse = CType(Me,IRequest).BindBank_FT(inValue)
            ' The bank list DataSet is returned as received.
            Return retVal.BindBank_FTResult
        End Function
        
        ''' <summary>
        ''' This is the message-contract member for BindBranches_FT, reached by the overload below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BindBranches_FT(ByVal request As BindBranches_FTRequest) As BindBranches_FTResponse Implements IRequest.BindBranches_FT
            Return MyBase.Channel.BindBranches_FT(request)
        End Function
        
        ''' <summary>
        ''' bankid is a String, while orgelementid stays an Integer.
        ''' </summary>
        Public Function BindBranches_FT(ByVal orgelementid As Integer, ByVal bankid As String) As System.Data.DataSet
            ' The request is built fresh with two fields.
            Dim inValue As BindBranches_FTRequest = New BindBranches_FTRequest()
            inValue.orgelementid = orgelementid
            ' bankid is text, so a bank id read from BindBank_FT's DataSet must be converted to
            ' String before it is passed.
            inValue.bankid = bankid
            Dim retVal As BindBranches_FTResponse = CType(Me,IRequest).BindBranches_FT(inValue)
            ' The DataSet is returned without inspection.
            Return retVal.BindBranches_FTResult
        End Function
        
        ''' <summary>
        ''' Callers with a request object use this prefixed name or an IRequest reference.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function MelleLio_WsHelpDesk_Proxy_IRequest_getfundtransfer_IBL(ByVal request As getfundtransfer_IBLRequest) As getfundtransfer_IBLResponse Implements IRequest.getfundtransfer_IBL
            Return MyBase.Channel.getfundtransfer_IBL(request)
        End Function
        
        ''' <summary>
        ''' Request_Id is an Integer.
        ''' </summary>
        Public Function getfundtransfer_IBL(ByVal Request_Id As Integer) As System.Data.DataSet
            ' The request holds one Integer field.
            Dim inValue As getfundtransfer_IBLRequest = New getfundtransfer_IBLRequest()
            inValue.Request_Id = Request_Id
            Dim retVal As getfundtransfer_IBLResponse = CType(Me,IRequest).getfundtransfer_IBL(inValue)
            ' The DataSet is returned unchanged.
            Return retVal.getfundtransfer_IBLResult
        End Function
        
        ''' <summary>
        ''' This is the message-contract member for SaveSwiftRequest, reached by the
        ''' twenty-seven-parameter overload below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SaveSwiftRequest(ByVal request As SaveSwiftRequestRequest) As SaveSwiftRequestResponse Implements IRequest.SaveSwiftRequest
            Return MyBase.Channel.SaveSwiftRequest(request)
        End Function
        
        ''' <summary>
        ''' There are 27 positional parameters, most of them Strings, so a shifted argument compiles
        ''' and sends every later field to the wrong place; use named arguments. AmountOfTransfer
        ''' and TransferAmount are Decimal, but Fee is a String. SwiftDate is a String, not a Date.
        ''' </summary>
        Public Function SaveSwiftRequest(ByVal loginid As Integer, ByVal AccountId As Integer, ByVal OrgElementId As Integer, ByVal RequestStatusId As Integer, ByVal RequestType As Integer, ByVal SwiftDate As String, ByVal RemittersName As String, ByVal RemittersAddress As String, ByVal ContactName As String, ByVal PhoneNumber As String, ByVal Email As String, ByVal AmountOfTransfer As Decimal, ByVal Fee As String, ByVal TransferAmount As Decimal, ByVal CurrencyId As Integer, ByVal IntermediaryBank As String, ByVal SwiftBICCode As String, ByVal BeneficiaryBankAcNo As String, ByVal BeneficiaryName As String, ByVal BeneficiaryBank As String, ByVal BeneficiaryAcNo As String, ByVal Swift_Mandatory As String, ByVal BeneficiaryBankAdd As String, ByVal DestinationCountry As String, ByVal BankIdentifier As String, ByVal PaymentDetails As String, ByVal IsChargesBy As String) As Integer
            ' Twenty-seven fields are filled one to one from the parameters. Named arguments at
            ' the call site are the only guard on placement.
            Dim inValue As SaveSwiftRequestRequest = New SaveSwiftRequestRequest()
            inValue.loginid = loginid
            inValue.AccountId = AccountId
            inValue.OrgElementId = OrgElementId
            ' RequestStatusId and RequestType are Integers here, unlike the String forms in the
            ' fund transfer calls.
            inValue.RequestStatusId = RequestStatusId
            inValue.RequestType = RequestType
            ' SwiftDate is text with no format enforced in this client.
            inValue.SwiftDate = SwiftDate
            inValue.RemittersName = RemittersName
            inValue.RemittersAddress = RemittersAddress
            ' Contact fields are copied as typed, and no phone or e-mail format is checked here.
            inValue.ContactName = ContactName
            inValue.PhoneNumber = PhoneNumber
            inValue.Email = Email
            ' AmountOfTransfer and TransferAmount are both Decimal and exact. This client does not
            ' check how they relate to each other or to Fee.
            inValue.AmountOfTransfer = AmountOfTransfer
            ' Fee is text, so its number format is the caller's choice. A Decimal formatted with
            ' ToString follows the current culture.
            inValue.Fee = Fee
            inValue.TransferAmount = TransferAmount
            ' CurrencyId is an Integer with no check against BindCurrency.
            inValue.CurrencyId = CurrencyId
            inValue.IntermediaryBank = IntermediaryBank
            inValue.SwiftBICCode = SwiftBICCode
            inValue.BeneficiaryBankAcNo = BeneficiaryBankAcNo
            inValue.BeneficiaryName = BeneficiaryName
            inValue.BeneficiaryBank = BeneficiaryBank
            inValue.BeneficiaryAcNo = BeneficiaryAcNo
            ' Swift_Mandatory is a String, and this client does not interpret it.
            inValue.Swift_Mandatory = Swift_Mandatory
            inValue.BeneficiaryBankAdd = BeneficiaryBankAdd
            inValue.DestinationCountry = DestinationCountry
            inValue.BankIdentifier = BankIdentifier
            inValue.PaymentDetails = PaymentDetails
            ' IsChargesBy is text passed through without mapping.
            inValue.IsChargesBy = IsChargesBy
            Dim retVal As SaveSwiftRequestResponse = CType(Me,IRequest).SaveSwiftRequest(inValue)
            ' The Integer result is returned as received.
            Return retVal.SaveSwiftRequestResult
        End Function
        
        ''' <summary>
        ''' Callers with a request object reach this member by its prefixed name or through
        ''' IRequest.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function MelleLio_WsHelpDesk_Proxy_IRequest_Get_WireTransferDetails(ByVal request As Get_WireTransferDetailsRequest) As Get_WireTransferDetailsResponse Implements IRequest.Get_WireTransferDetails
            Return MyBase.Channel.Get_WireTransferDetails(request)
        End Function
        
        ''' <summary>
        ''' RequestId is an Integer.
        ''' </summary>
        Public Function Get_WireTransferDetails(ByVal RequestId As Integer) As System.Data.DataSet
            ' The request carries one Integer field.
            Dim inValue As Get_WireTransferDetailsRequest = New Get_WireTransferDetailsRequest()
            inValue.RequestId = RequestId
            Dim retVal As Get_WireTransferDetailsResponse = CType(Me,IRequest).Get_WireTransferDetails(inValue)
            ' The DataSet is returned unchanged.
            Return retVal.Get_WireTransferDetailsResult
        End Function
        
        ''' <summary>
        ''' This is the message-contract member for BindCurrency, reached by the parameterless
        ''' overload below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BindCurrency(ByVal request As BindCurrencyRequest) As BindCurrencyResponse Implements IRequest.BindCurrency
            Return MyBase.Channel.BindCurrency(request)
        End Function
        
        ''' <summary>
        ''' Each call sends an empty request, and nothing caches the currency list.
        ''' </summary>
        Public Function BindCurrency() As System.Data.DataSet
            Dim inValue As BindCurrencyRequest = New BindCurrencyRequest()
            Dim retVal As BindCurrencyResponse = CType(Me,IRequest).BindCurrency(inValue)
            ' The DataSet is returned as received.
            Return retVal.BindCurrencyResult
        End Function
        
        ''' <summary>
        ''' This is the message-contract member for CheckChequeBookExistorNot, reached by the
        ''' overload below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CheckChequeBookExistorNot(ByVal request As CheckChequeBookExistorNotRequest) As CheckChequeBookExistorNotResponse Implements IRequest.CheckChequeBookExistorNot
            Return MyBase.Channel.CheckChequeBookExistorNot(request)
        End Function
        
        ''' <summary>
        ''' The answer comes back as a DataSet, not a Boolean, so the caller must read the answer
        ''' out of its tables.
        ''' </summary>
        Public Function CheckChequeBookExistorNot(ByVal AccountId As Integer, ByVal orgelementid As Integer) As System.Data.DataSet
            ' The request is built per call with two Integer fields.
            Dim inValue As CheckChequeBookExistorNotRequest = New CheckChequeBookExistorNotRequest()
            inValue.AccountId = AccountId
            inValue.orgelementid = orgelementid
            Dim retVal As CheckChequeBookExistorNotResponse = CType(Me,IRequest).CheckChequeBookExistorNot(inValue)
            ' The DataSet is returned without being reduced to a yes or no value.
            Return retVal.CheckChequeBookExistorNotResult
        End Function
        
        ''' <summary>
        ''' Callers with a request object reach this member by its prefixed name or through
        ''' IRequest.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function MelleLio_WsHelpDesk_Proxy_IRequest_BindBgType(ByVal request As BindBgTypeRequest) As BindBgTypeResponse Implements IRequest.BindBgType
            Return MyBase.Channel.BindBgType(request)
        End Function
        
        ''' <summary>
        ''' orgelementid is the only input.
        ''' </summary>
        Public Function BindBgType(ByVal orgelementid As Integer) As System.Data.DataSet
            Dim inValue As BindBgTypeRequest = New BindBgTypeRequest()
            inValue.orgelementid = orgelementid
            Dim retVal As BindBgTypeResponse = CType(Me,IRequest).BindBgType(inValue)
            ' The DataSet is returned unchanged.
            Return retVal.BindBgTypeResult
        End Function
        
        ''' <summary>
        ''' This is the message-contract member for SaveSGApplication, reached by the
        ''' twenty-nine-parameter overload below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SaveSGApplication(ByVal request As SaveSGApplicationRequest) As SaveSGApplicationResponse Implements IRequest.SaveSGApplication
            Return MyBase.Channel.SaveSGApplication(request)
        End Function
        
        ''' <summary>
        ''' This call takes 29 positional parameters. uxShipmentDate is a Date and is sent as
        ''' Date.MinValue if left unset. uxGoodsQty is an Integer, uxGoodsAmount is a Decimal and
        ''' the currency is a String. The three uxRB flags and the three uxTXT values are adjacent
        ''' Strings in matching order.
        ''' </summary>
        Public Function SaveSGApplication(ByVal AccountId As Integer, ByVal Id As Integer, ByVal uxRBIsCollectionBillNo As String, ByVal uxRBIsLetterOfCredit As String, ByVal uxRBIsOtherRefNo As String, ByVal uxApplicantName As String, ByVal uxApplicantAddress As String, ByVal uxApplicantAccNo As String, ByVal uxCustomerRefNo As String, ByVal uxApplicantContactNo As String, ByVal uxShipperName As String, ByVal uxConsigneeName As String, ByVal uxConsigneeAddress As String, ByVal uxBillOfLadingNo As String, ByVal uxVesselName As String, ByVal uxVoyageFlightNo As String, ByVal uxShipmentDate As Date, ByVal uxShippingCompanyName As String, ByVal uxGoodsDescription As String, ByVal uxGoodsQty As Integer, ByVal uxGoodsAmount As Decimal, ByVal uxGoodsCurrencySelectedValue As String, ByVal uxPlaceOfLoading As String, ByVal uxPlaceOfDischarge As String, ByVal uxTXTIsCollectionBillNo As String, ByVal uxTXTIsLetterOfCredit As String, ByVal uxTXTIsOtherRefNo As String, ByVal UserId As Integer, ByVal orgelementid As Integer) As Integer
            ' Twenty-nine fields are filled in parameter order into a new request.
            Dim inValue As SaveSGApplicationRequest = New SaveSGApplicationRequest()
            inValue.AccountId = AccountId
            ' Id is copied without interpretation. This client treats no value, not even 0, as
            ' meaning a new application.
            inValue.Id = Id
            ' The three uxRB values are text flags. This client does not require exactly one to be
            ' set, or any at all.
            inValue.uxRBIsCollectionBillNo = uxRBIsCollectionBillNo
            inValue.uxRBIsLetterOfCredit = uxRBIsLetterOfCredit
            inValue.uxRBIsOtherRefNo = uxRBIsOtherRefNo
            inValue.uxApplicantName = uxApplicantName
            inValue.uxApplicantAddress = uxApplicantAddress
            inValue.uxApplicantAccNo = uxApplicantAccNo
            inValue.uxCustomerRefNo = uxCustomerRefNo
            inValue.uxApplicantContactNo = uxApplicantContactNo
            inValue.uxShipperName = uxShipperName
            inValue.uxConsigneeName = uxConsigneeName
            inValue.uxConsigneeAddress = uxConsigneeAddress
            inValue.uxBillOfLadingNo = uxBillOfLadingNo
            inValue.uxVesselName = uxVesselName
            inValue.uxVoyageFlightNo = uxVoyageFlightNo
            ' The shipment Date keeps its Kind when serialized. An unset value is Date.MinValue,
            ' which is January 1 of year 1.
            inValue.uxShipmentDate = uxShipmentDate
            inValue.uxShippingCompanyName = uxShippingCompanyName
            inValue.uxGoodsDescription = uxGoodsDescription
            ' uxGoodsQty is an Integer, so fractional quantities cannot be expressed. The caller's
            ' conversion has already rounded them.
            inValue.uxGoodsQty = uxGoodsQty
            ' The goods amount is an exact Decimal.
            inValue.uxGoodsAmount = uxGoodsAmount
            inValue.uxGoodsCurrencySelectedValue = uxGoodsCurrencySelectedValue
            inValue.uxPlaceOfLoading = uxPlaceOfLoading
            inValue.uxPlaceOfDischarge = uxPlaceOfDischarge
            ' The uxTXT values follow the same order as the uxRB flags. This client does not pair
            ' them or check that a text goes with its flag.
            inValue.uxTXTIsCollectionBillNo = uxTXTIsCollectionBillNo
            inValue.uxTXTIsLetterOfCredit = uxTXTIsLetterOfCredit
            inValue.uxTXTIsOtherRefNo = uxTXTIsOtherRefNo
            inValue.UserId = UserId
            ' orgelementid is copied last, after UserId, both as Integers.
            inValue.orgelementid = orgelementid
            Dim retVal As SaveSGApplicationResponse = CType(Me,IRequest).SaveSGApplication(inValue)
            ' The Integer result is returned as received.
            Return retVal.SaveSGApplicationResult
        End Function
        
        ''' <summary>
        ''' This is the message-contract member for SearchSGApplication, reached by the overload
        ''' below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SearchSGApplication(ByVal request As SearchSGApplicationRequest) As SearchSGApplicationResponse Implements IRequest.SearchSGApplication
            Return MyBase.Channel.SearchSGApplication(request)
        End Function
        
        ''' <summary>
        ''' The pair comes account first, then element id.
        ''' </summary>
        Public Function SearchSGApplication(ByVal AccountId As Integer, ByVal orgelementid As Integer) As System.Data.DataSet
            ' The request is built per call.
            Dim inValue As SearchSGApplicationRequest = New SearchSGApplicationRequest()
            inValue.AccountId = AccountId
            inValue.orgelementid = orgelementid
            Dim retVal As SearchSGApplicationResponse = CType(Me,IRequest).SearchSGApplication(inValue)
            ' The search DataSet is returned unchanged.
            Return retVal.SearchSGApplicationResult
        End Function
        
        ''' <summary>
        ''' This is the message-contract member for LoadSGApplication, reached by the overload
        ''' below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function LoadSGApplication(ByVal request As LoadSGApplicationRequest) As LoadSGApplicationResponse Implements IRequest.LoadSGApplication
            Return MyBase.Channel.LoadSGApplication(request)
        End Function
        
        ''' <summary>
        ''' sgid is an Integer here.
        ''' </summary>
        Public Function LoadSGApplication(ByVal sgid As Integer, ByVal orgelementid As Integer) As System.Data.DataSet
            ' The request is built fresh with two Integer fields.
            Dim inValue As LoadSGApplicationRequest = New LoadSGApplicationRequest()
            inValue.sgid = sgid
            inValue.orgelementid = orgelementid
            Dim retVal As LoadSGApplicationResponse = CType(Me,IRequest).LoadSGApplication(inValue)
            ' The DataSet is returned as received.
            Return retVal.LoadSGApplicationResult
        End Function
        
        ''' <summary>
        ''' Plain-parameter operation with no request object. sgid is an Integer here, while
        ''' LoadSGApplication also takes it as Integer and Load_SGDetails and SubmitSG take it as a
        ''' String.
        ''' </summary>
        Public Function DeleteSGApplication(ByVal sgid As Integer, ByVal orgelementid As Integer) As Integer Implements IRequest.DeleteSGApplication
            ' Both Integers go to the proxy in the order received. Swapping them here would
            ' compile and send the element id as sgid.
            Return MyBase.Channel.DeleteSGApplication(sgid, orgelementid)
        End Function
        
        ''' <summary>
        ''' This is the message-contract member for Load_LcDetails, reached by the overload below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function Load_LcDetails(ByVal request As Load_LcDetailsRequest) As Load_LcDetailsResponse Implements IRequest.Load_LcDetails
            Return MyBase.Channel.Load_LcDetails(request)
        End Function
        
        ''' <summary>
        ''' LCId is text, as in Load_LcInquiryDeatils.
        ''' </summary>
        Public Function Load_LcDetails(ByVal LCId As String, ByVal orgelementid As Integer) As System.Data.DataSet
            ' The request is built per call.
            Dim inValue As Load_LcDetailsRequest = New Load_LcDetailsRequest()
            inValue.LCId = LCId
            inValue.orgelementid = orgelementid
            Dim retVal As Load_LcDetailsResponse = CType(Me,IRequest).Load_LcDetails(inValue)
            ' The detail DataSet is returned unchanged.
            Return retVal.Load_LcDetailsResult
        End Function
        
        ''' <summary>
        ''' This is the message-contract member for SubmitSG, reached by the overload below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SubmitSG(ByVal request As SubmitSGRequest) As SubmitSGResponse Implements IRequest.SubmitSG
            Return MyBase.Channel.SubmitSG(request)
        End Function
        
        ''' <summary>
        ''' sgid is a String here, though LoadSGApplication and DeleteSGApplication take it as an
        ''' Integer.
        ''' </summary>
        Public Function SubmitSG(ByVal sgid As String, ByVal UserId As Integer, ByVal uxSGSystemId As String, ByVal orgelementid As Integer) As Integer
            ' Four fields are filled in parameter order.
            Dim inValue As SubmitSGRequest = New SubmitSGRequest()
            ' sgid is sent as text, so an Integer id from LoadSGApplication must be converted
            ' first, e.g. CStr(311) gives "311".
            inValue.sgid = sgid
            inValue.UserId = UserId
            ' uxSGSystemId is a separate String. This client does not check it against sgid.
            inValue.uxSGSystemId = uxSGSystemId
            inValue.orgelementid = orgelementid
            Dim retVal As SubmitSGResponse = CType(Me,IRequest).SubmitSG(inValue)
            ' The Integer result is returned as received.
            Return retVal.SubmitSGResult
        End Function
        
        ''' <summary>
        ''' This is the message-contract member for SubmitLc, reached by the overload below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SubmitLc(ByVal request As SubmitLcRequest) As SubmitLcResponse Implements IRequest.SubmitLc
            Return MyBase.Channel.SubmitLc(request)
        End Function
        
        ''' <summary>
        ''' lcid is a String, like uxSystemId.
        ''' </summary>
        Public Function SubmitLc(ByVal lcid As String, ByVal UserId As Integer, ByVal uxSystemId As String, ByVal orgelementid As Integer) As Integer
            ' The request is built per call with four fields.
            Dim inValue As SubmitLcRequest = New SubmitLcRequest()
            inValue.lcid = lcid
            inValue.UserId = UserId
            inValue.uxSystemId = uxSystemId
            inValue.orgelementid = orgelementid
            Dim retVal As SubmitLcResponse = CType(Me,IRequest).SubmitLc(inValue)
            ' The Integer result is returned unchanged.
            Return retVal.SubmitLcResult
        End Function
        
        ''' <summary>
        ''' This is the message-contract member for Load_SGDetails, reached by the overload below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function Load_SGDetails(ByVal request As Load_SGDetailsRequest) As Load_SGDetailsResponse Implements IRequest.Load_SGDetails
            Return MyBase.Channel.Load_SGDetails(request)
        End Function
        
        ''' <summary>
        ''' SGId is text here, while LoadSGApplication takes the same kind of id as an Integer.
        ''' </summary>
        Public Function Load_SGDetails(ByVal SGId As String, ByVal orgelementid As Integer) As System.Data.DataSet
            ' The request is built per call.
            Dim inValue As Load_SGDetailsRequest = New Load_SGDetailsRequest()
            inValue.SGId = SGId
            inValue.orgelementid = orgelementid
            Dim retVal As Load_SGDetailsResponse = CType(Me,IRequest).Load_SGDetails(inValue)
            ' The DataSet is returned as received.
            Return retVal.Load_SGDetailsResult
        End Function
        
        ''' <summary>
        ''' Callers with a request object reach this member by its prefixed name or through
        ''' IRequest.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function MelleLio_WsHelpDesk_Proxy_IRequest_Get_LcGridCount(ByVal request As Get_LcGridCountRequest) As Get_LcGridCountResponse Implements IRequest.Get_LcGridCount
            Return MyBase.Channel.Get_LcGridCount(request)
        End Function
        
        ''' <summary>
        ''' The count comes back inside a DataSet rather than as an Integer, so the caller reads it
        ''' from the tables.
        ''' </summary>
        Public Function Get_LcGridCount(ByVal orgelementid As Integer) As System.Data.DataSet
            ' The request holds one field.
            Dim inValue As Get_LcGridCountRequest = New Get_LcGridCountRequest()
            inValue.orgelementid = orgelementid
            Dim retVal As Get_LcGridCountResponse = CType(Me,IRequest).Get_LcGridCount(inValue)
            Return retVal.Get_LcGridCountResult
        End Function
        
        ''' <summary>
        ''' Callers with a request object use this prefixed name or an IRequest reference.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function MelleLio_WsHelpDesk_Proxy_IRequest_Get_SgGridCount(ByVal request As Get_SgGridCountRequest) As Get_SgGridCountResponse Implements IRequest.Get_SgGridCount
            Return MyBase.Channel.Get_SgGridCount(request)
        End Function
        
        ''' <summary>
        ''' As with Get_LcGridCount, the count is inside the returned DataSet.
        ''' </summary>
        Public Function Get_SgGridCount(ByVal orgelementid As Integer) As System.Data.DataSet
            ' The request is built per call.
            Dim inValue As Get_SgGridCountRequest = New Get_SgGridCountRequest()
            inValue.orgelementid = orgelementid
            Dim retVal As Get_SgGridCountResponse = CType(Me,IRequest).Get_SgGridCount(inValue)
            Return retVal.Get_SgGridCountResult
        End Function
        
        ''' <summary>
        ''' Callers with a request object reach this member by its prefixed name or through
        ''' IRequest.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function MelleLio_WsHelpDesk_Proxy_IRequest_Get_BgGridCount(ByVal request As Get_BgGridCountRequest) As Get_BgGridCountResponse Implements IRequest.Get_BgGridCount
            Return MyBase.Channel.Get_BgGridCount(request)
        End Function
        
        ''' <summary>
        ''' As in the LC and SG forms, the count is returned inside a DataSet.
        ''' </summary>
        Public Function Get_BgGridCount(ByVal orgelementid As Integer) As System.Data.DataSet
            ' The request holds one Integer field.
            Dim inValue As Get_BgGridCountRequest = New Get_BgGridCountRequest()
            inValue.orgelementid = orgelementid
            Dim retVal As Get_BgGridCountResponse = CType(Me,IRequest).Get_BgGridCount(inValue)
            Return retVal.Get_BgGridCountResult
        End Function
        
        ''' <summary>
        ''' This is the message-contract member for Load_BGDetails, reached by the overload below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function Load_BGDetails(ByVal request As Load_BGDetailsRequest) As Load_BGDetailsResponse Implements IRequest.Load_BGDetails
            Return MyBase.Channel.Load_BGDetails(request)
        End Function
        
        ''' <summary>
        ''' BGId is an Integer here, unlike the String id of Load_BgInquiryDeatils and SubmitBG.
        ''' </summary>
        Public Function Load_BGDetails(ByVal BGId As Integer, ByVal orgelementid As Integer) As System.Data.DataSet
            ' The request is built fresh for this call.
            Dim inValue As Load_BGDetailsRequest = New Load_BGDetailsRequest()
            inValue.BGId = BGId
            inValue.orgelementid = orgelementid
            Dim retVal As Load_BGDetailsResponse = CType(Me,IRequest).Load_BGDetails(inValue)
            ' The DataSet is returned unchanged.
            Return retVal.Load_BGDetailsResult
        End Function
        
        ''' <summary>
        ''' This is the message-contract member for SubmitBG, reached by the overload below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SubmitBG(ByVal request As SubmitBGRequest) As SubmitBGResponse Implements IRequest.SubmitBG
            Return MyBase.Channel.SubmitBG(request)
        End Function
        
        ''' <summary>
        ''' bgid is a String here but an Integer in Load_BGDetails.
        ''' </summary>
        Public Function SubmitBG(ByVal bgid As String, ByVal UserId As Integer, ByVal uxSystemId As String, ByVal orgelementid As Integer) As Integer
            ' Four fields are filled in parameter order.
            Dim inValue As SubmitBGRequest = New SubmitBGRequest()
            ' bgid is text here, so an Integer id from Load_BGDetails is converted by the caller,
            ' e.g. CStr(77) gives "77".
            inValue.bgid = bgid
            inValue.UserId = UserId
            inValue.uxSystemId = uxSystemId
            inValue.orgelementid = orgelementid
            Dim retVal As SubmitBGResponse = CType(Me,IRequest).SubmitBG(inValue)
            ' The Integer result is returned as received.
            Return retVal.SubmitBGResult
        End Function
        
        ''' <summary>
        ''' This is the message-contract member for saveLCBankMessage, reached by the overload
        ''' below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function saveLCBankMessage(ByVal request As saveLCBankMessageRequest) As saveLCBankMessageResponse Implements IRequest.saveLCBankMessage
            Return MyBase.Channel.saveLCBankMessage(request)
        End Function
        
        ''' <summary>
        ''' uxIsAccepted is a real Boolean here, unlike the Short flag in SaveDepositeRequest.
        ''' </summary>
        Public Function saveLCBankMessage(ByVal id As Integer, ByVal uxIsAccepted As Boolean, ByVal uxRemarks As String, ByVal UserId As Integer, ByVal uxSystemId As String, ByVal orgelementid As Integer) As Integer
            ' Six fields are filled into a new request.
            Dim inValue As saveLCBankMessageRequest = New saveLCBankMessageRequest()
            inValue.id = id
            ' The Boolean goes out as a Boolean, so True stays True rather than becoming -1 as a
            ' Short would.
            inValue.uxIsAccepted = uxIsAccepted
            ' Remarks are sent as typed, with no check that they are present when uxIsAccepted is
            ' False.
            inValue.uxRemarks = uxRemarks
            inValue.UserId = UserId
            inValue.uxSystemId = uxSystemId
            inValue.orgelementid = orgelementid
            Dim retVal As saveLCBankMessageResponse = CType(Me,IRequest).saveLCBankMessage(inValue)
            ' The Integer result is returned unchanged.
            Return retVal.saveLCBankMessageResult
        End Function
        
        ''' <summary>
        ''' This is the message-contract member for SaveSGBankMessage, reached by the overload
        ''' below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SaveSGBankMessage(ByVal request As SaveSGBankMessageRequest) As SaveSGBankMessageResponse Implements IRequest.SaveSGBankMessage
            Return MyBase.Channel.SaveSGBankMessage(request)
        End Function
        
        ''' <summary>
        ''' This has the same shape as saveLCBankMessage, with the SG field names.
        ''' </summary>
        Public Function SaveSGBankMessage(ByVal id As Integer, ByVal uxSGIsAccepted As Boolean, ByVal uxSGRemarks As String, ByVal UserId As Integer, ByVal uxSGSystemId As String, ByVal orgelementid As Integer) As Integer
            ' The request is built per call, with the same layout as the LC message.
            Dim inValue As SaveSGBankMessageRequest = New SaveSGBankMessageRequest()
            inValue.id = id
            ' The acceptance flag is a true Boolean.
            inValue.uxSGIsAccepted = uxSGIsAccepted
            inValue.uxSGRemarks = uxSGRemarks
            inValue.UserId = UserId
            inValue.uxSGSystemId = uxSGSystemId
            inValue.orgelementid = orgelementid
            Dim retVal As SaveSGBankMessageResponse = CType(Me,IRequest).SaveSGBankMessage(inValue)
            ' The Integer result is returned as received.
            Return retVal.SaveSGBankMessageResult
        End Function
        
        ''' <summary>
        ''' Callers with a request object reach this member by its prefixed name or through
        ''' IRequest.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function MelleLio_WsHelpDesk_Proxy_IRequest_GetSgMessage_GridCount(ByVal request As GetSgMessage_GridCountRequest) As GetSgMessage_GridCountResponse Implements IRequest.GetSgMessage_GridCount
            Return MyBase.Channel.GetSgMessage_GridCount(request)
        End Function
        
        ''' <summary>
        ''' The count is inside the returned DataSet, as in the other grid-count calls.
        ''' </summary>
        Public Function GetSgMessage_GridCount(ByVal orgelementid As Integer) As System.Data.DataSet
            ' The request holds one field.
            Dim inValue As GetSgMessage_GridCountRequest = New GetSgMessage_GridCountRequest()
            inValue.orgelementid = orgelementid
            Dim retVal As GetSgMessage_GridCountResponse = CType(Me,IRequest).GetSgMessage_GridCount(inValue)
            Return retVal.GetSgMessage_GridCountResult
        End Function
        
        ''' <summary>
        ''' Callers with a request object use this prefixed name or an IRequest reference.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function MelleLio_WsHelpDesk_Proxy_IRequest_GetMessage_BgGridCount(ByVal request As GetMessage_BgGridCountRequest) As GetMessage_BgGridCountResponse Implements IRequest.GetMessage_BgGridCount
            Return MyBase.Channel.GetMessage_BgGridCount(request)
        End Function
        
        ''' <summary>
        ''' The DataSet holds the count, and the caller reads it from the tables.
        ''' </summary>
        Public Function GetMessage_BgGridCount(ByVal orgelementid As Integer) As System.Data.DataSet
            ' The request is built per call.
            Dim inValue As GetMessage_BgGridCountRequest = New GetMessage_BgGridCountRequest()
            inValue.orgelementid = orgelementid
            Dim retVal As GetMessage_BgGridCountResponse = CType(Me,IRequest).GetMessage_BgGridCount(inValue)
            Return retVal.GetMessage_BgGridCountResult
        End Function
        
        ''' <summary>
        ''' This is the message-contract member for SaveBGBankMessage, reached by the overload
        ''' below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SaveBGBankMessage(ByVal request As SaveBGBankMessageRequest) As SaveBGBankMessageResponse Implements IRequest.SaveBGBankMessage
            Return MyBase.Channel.SaveBGBankMessage(request)
        End Function
        
        ''' <summary>
        ''' This has the same shape as saveLCBankMessage, with the BG field names.
        ''' </summary>
        Public Function SaveBGBankMessage(ByVal id As Integer, ByVal uxBGIsAccepted As Boolean, ByVal uxBGRemarks As String, ByVal UserId As Integer, ByVal uxBgSystemId As String, ByVal orgelementid As Integer) As Integer
            ' Six fields are filled into a new request, as in the LC and SG messages.
            Dim inValue As SaveBGBankMessageRequest = New SaveBGBankMessageRequest()
            inValue.id = id
            ' The acceptance flag is sent as a Boolean.
            inValue.uxBGIsAccepted = uxBGIsAccepted
            inValue.uxBGRemarks = uxBGRemarks
            inValue.UserId = UserId
            inValue.uxBgSystemId = uxBgSystemId
            inValue.orgelementid = orgelementid
            Dim retVal As SaveBGBankMessageResponse = CType(Me,IRequest).SaveBGBankMessage(inValue)
            ' The Integer result is returned unchanged.
            Return retVal.SaveBGBankMessageResult
        End Function
        
        ''' <summary>
        ''' This is the message-contract member for SaveLCAmendment, which is separate from
        ''' Save_LCAmendment above.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SaveLCAmendment(ByVal request As SaveLCAmendmentRequest) As SaveLCAmendmentResponse Implements IRequest.SaveLCAmendment
            Return MyBase.Channel.SaveLCAmendment(request)
        End Function
        
        ''' <summary>
        ''' This call takes 25 positional parameters. Most amounts and dates are Strings, but
        ''' uxLastShipmentDate is a Date. The amount Strings reach the service exactly as formatted,
        ''' and Decimal.ToString without a format follows the current culture, so 1234.5 prints as
        ''' 1234,5 under a comma-decimal culture. Named arguments keep the many adjacent Strings in
        ''' place.
        ''' </summary>
        Public Function SaveLCAmendment(ByVal LCAmendmentId As Integer, ByVal id As Integer, ByVal Lid As Integer, ByVal uxLCExpiryDateNew As String, ByVal uxNewExpiryDate As String, ByVal uxAmendmentDate As String, ByVal uxOriginalLCAmount As String, ByVal uxIncrementLCAmount As String, ByVal uxDecreaseLCAmount As String, ByVal uxNewLCAmount As String, ByVal uxNewAdditionalAmount As String, ByVal uxShipmentFrom As String, ByVal uxShipmentTo As String, ByVal uxLastShipmentDate As Date, ByVal uxNewShipmentPeriod As String, ByVal uxNewPlaceofLoading As String, ByVal uxNewPlaceofDischarge As String, ByVal uxDescription As String, ByVal uxPrincipleAccountNo As String, ByVal uxFeeAccountNo As String, ByVal uxGoodsDescription As String, ByVal uxPartShipment As String, ByVal uxTransShipment As String, ByVal UserId As Integer, ByVal orgelementid As Integer) As Integer
            ' Twenty-five fields are filled in parameter order. Only the three leading ids,
            ' uxLastShipmentDate and the two trailing Integers are not Strings.
            Dim inValue As SaveLCAmendmentRequest = New SaveLCAmendmentRequest()
            inValue.LCAmendmentId = LCAmendmentId
            inValue.id = id
            ' LCAmendmentId, id and Lid are three adjacent Integers. This method neither checks
            ' nor relates them.
            inValue.Lid = Lid
            ' The expiry and amendment dates are text, so their format is the caller's. This
            ' client does not compare old and new expiry.
            inValue.uxLCExpiryDateNew = uxLCExpiryDateNew
            inValue.uxNewExpiryDate = uxNewExpiryDate
            inValue.uxAmendmentDate = uxAmendmentDate
            ' The amount Strings are not parsed. This client does not check that original plus
            ' increment minus decrease equals the new amount.
            inValue.uxOriginalLCAmount = uxOriginalLCAmount
            inValue.uxIncrementLCAmount = uxIncrementLCAmount
            inValue.uxDecreaseLCAmount = uxDecreaseLCAmount
            inValue.uxNewLCAmount = uxNewLCAmount
            inValue.uxNewAdditionalAmount = uxNewAdditionalAmount
            inValue.uxShipmentFrom = uxShipmentFrom
            inValue.uxShipmentTo = uxShipmentTo
            ' This single Date field keeps its Kind when serialized, and an unset value is
            ' Date.MinValue.
            inValue.uxLastShipmentDate = uxLastShipmentDate
            inValue.uxNewShipmentPeriod = uxNewShipmentPeriod
            inValue.uxNewPlaceofLoading = uxNewPlaceofLoading
            inValue.uxNewPlaceofDischarge = uxNewPlaceofDischarge
            inValue.uxDescription = uxDescription
            inValue.uxPrincipleAccountNo = uxPrincipleAccountNo
            inValue.uxFeeAccountNo = uxFeeAccountNo
            inValue.uxGoodsDescription = uxGoodsDescription
            ' uxPartShipment and uxTransShipment are text flags passed through without mapping.
            inValue.uxPartShipment = uxPartShipment
            inValue.uxTransShipment = uxTransShipment
            inValue.UserId = UserId
            inValue.orgelementid = orgelementid
            Dim retVal As SaveLCAmendmentResponse = CType(Me,IRequest).SaveLCAmendment(inValue)
            ' The Integer result is returned as received.
            Return retVal.SaveLCAmendmentResult
        End Function
        
        ''' <summary>
        ''' This is the message-contract member for DeleteLcAmendment, reached by the overload
        ''' below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function DeleteLcAmendment(ByVal request As DeleteLcAmendmentRequest) As DeleteLcAmendmentResponse Implements IRequest.DeleteLcAmendment
            Return MyBase.Channel.DeleteLcAmendment(request)
        End Function
        
        ''' <summary>
        ''' SystemID and id are both Strings and adjacent.
        ''' </summary>
        Public Function DeleteLcAmendment(ByVal SystemID As String, ByVal id As String, ByVal orgelementid As Integer) As Integer
            ' The request is built per call with three fields.
            Dim inValue As DeleteLcAmendmentRequest = New DeleteLcAmendmentRequest()
            inValue.SystemID = SystemID
            inValue.id = id
            ' orgelementid stays an Integer while both ids are text.
            inValue.orgelementid = orgelementid
            Dim retVal As DeleteLcAmendmentResponse = CType(Me,IRequest).DeleteLcAmendment(inValue)
            ' The Integer result is returned unchanged.
            Return retVal.DeleteLcAmendmentResult
        End Function
        
        ''' <summary>
        ''' This is the message-contract member for GetLCAmendment, reached by the overload below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetLCAmendment(ByVal request As GetLCAmendmentRequest) As GetLCAmendmentResponse Implements IRequest.GetLCAmendment
            Return MyBase.Channel.GetLCAmendment(request)
        End Function
        
        ''' <summary>
        ''' AccountId comes first, then orgelementid.
        ''' </summary>
        Public Function GetLCAmendment(ByVal AccountId As Integer, ByVal orgelementid As Integer) As System.Data.DataSet
            ' The request is built fresh for this call.
            Dim inValue As GetLCAmendmentRequest = New GetLCAmendmentRequest()
            inValue.AccountId = AccountId
            inValue.orgelementid = orgelementid
            Dim retVal As GetLCAmendmentResponse = CType(Me,IRequest).GetLCAmendment(inValue)
            ' The DataSet is returned as received.
            Return retVal.GetLCAmendmentResult
        End Function
        
        ''' <summary>
        ''' This is the message-contract member for Load_LCAmendment, reached by the overload below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function Load_LCAmendment(ByVal request As Load_LCAmendmentRequest) As Load_LCAmendmentResponse Implements IRequest.Load_LCAmendment
            Return MyBase.Channel.Load_LCAmendment(request)
        End Function
        
        ''' <summary>
        ''' lcAmendmentId is an Integer, while DeleteLcAmendment takes its id as text.
        ''' </summary>
        Public Function Load_LCAmendment(ByVal lcAmendmentId As Integer, ByVal orgelementid As Integer) As System.Data.DataSet
            ' The request is built per call.
            Dim inValue As Load_LCAmendmentRequest = New Load_LCAmendmentRequest()
            inValue.lcAmendmentId = lcAmendmentId
            inValue.orgelementid = orgelementid
            Dim retVal As Load_LCAmendmentResponse = CType(Me,IRequest).Load_LCAmendment(inValue)
            ' The DataSet is returned unchanged.
            Return retVal.Load_LCAmendmentResult
        End Function
        
        ''' <summary>
        ''' This is the message-contract member for Load_ByGrid, reached by the overload below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function Load_ByGrid(ByVal request As Load_ByGridRequest) As Load_ByGridResponse Implements IRequest.Load_ByGrid
            Return MyBase.Channel.Load_ByGrid(request)
        End Function
        
        ''' <summary>
        ''' id and orgelementid are adjacent Integers.
        ''' </summary>
        Public Function Load_ByGrid(ByVal id As Integer, ByVal orgelementid As Integer) As System.Data.DataSet
            ' The request is built fresh with two fields.
            Dim inValue As Load_ByGridRequest = New Load_ByGridRequest()
            inValue.id = id
            inValue.orgelementid = orgelementid
            Dim retVal As Load_ByGridResponse = CType(Me,IRequest).Load_ByGrid(inValue)
            ' The DataSet is returned as received.
            Return retVal.Load_ByGridResult
        End Function
        
        ''' <summary>
        ''' This is the message-contract member for SaveSGAmendment, reached by the overload below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SaveSGAmendment(ByVal request As SaveSGAmendmentRequest) As SaveSGAmendmentResponse Implements IRequest.SaveSGAmendment
            Return MyBase.Channel.SaveSGAmendment(request)
        End Function
        
        ''' <summary>
        ''' GoodsAmount and NewGoodsAmount are adjacent Decimals, so swapping them compiles.
        ''' NewGoodsQty is an Integer.
        ''' </summary>
        Public Function SaveSGAmendment(ByVal Id As Integer, ByVal sgid As String, ByVal GoodsAmount As Decimal, ByVal NewGoodsQty As Integer, ByVal NewGoodsAmount As Decimal, ByVal NewGoodsDescription As String, ByVal UserId As Integer, ByVal orgelementid As Integer) As Integer
            ' Eight fields are filled in parameter order.
            Dim inValue As SaveSGAmendmentRequest = New SaveSGAmendmentRequest()
            inValue.Id = Id
            ' sgid is text here, as in SubmitSG.
            inValue.sgid = sgid
            inValue.GoodsAmount = GoodsAmount
            inValue.NewGoodsQty = NewGoodsQty
            ' Both amounts are exact Decimals. This client does not compare the new amount with
            ' the old one.
            inValue.NewGoodsAmount = NewGoodsAmount
            ' The description is copied as given and may be Nothing.
            inValue.NewGoodsDescription = NewGoodsDescription
            inValue.UserId = UserId
            inValue.orgelementid = orgelementid
            Dim retVal As SaveSGAmendmentResponse = CType(Me,IRequest).SaveSGAmendment(inValue)
            ' The Integer result is returned unchanged.
            Return retVal.SaveSGAmendmentResult
        End Function
        
        ''' <summary>
        ''' This is the message-contract member for SearchSGAmendment, reached by the overload
        ''' below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SearchSGAmendment(ByVal request As SearchSGAmendmentRequest) As SearchSGAmendmentResponse Implements IRequest.SearchSGAmendment
            Return MyBase.Channel.SearchSGAmendment(request)
        End Function
        
        ''' <summary>
        ''' The pair comes account first, then element id.
        ''' </summary>
        Public Function SearchSGAmendment(ByVal AccountId As Integer, ByVal orgelementid As Integer) As System.Data.DataSet
            ' The request is built per call.
            Dim inValue As SearchSGAmendmentRequest = New SearchSGAmendmentRequest()
            inValue.AccountId = AccountId
            inValue.orgelementid = orgelementid
            Dim retVal As SearchSGAmendmentResponse = CType(Me,IRequest).SearchSGAmendment(inValue)
            ' The DataSet is returned as received.
            Return retVal.SearchSGAmendmentResult
        End Function
        
        ''' <summary>
        ''' This is the message-contract member for Load_SGAmendmentDetails, reached by the overload
        ''' below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function Load_SGAmendmentDetails(ByVal request As Load_SGAmendmentDetailsRequest) As Load_SGAmendmentDetailsResponse Implements IRequest.Load_SGAmendmentDetails
            Return MyBase.Channel.Load_SGAmendmentDetails(request)
        End Function
        
        ''' <summary>
        ''' selectid is text, and this client does not check its format.
        ''' </summary>
        Public Function Load_SGAmendmentDetails(ByVal selectid As String, ByVal orgelementid As Integer) As System.Data.DataSet
            ' The request is built per call.
            Dim inValue As Load_SGAmendmentDetailsRequest = New Load_SGAmendmentDetailsRequest()
            inValue.selectid = selectid
            inValue.orgelementid = orgelementid
            Dim retVal As Load_SGAmendmentDetailsResponse = CType(Me,IRequest).Load_SGAmendmentDetails(inValue)
            ' The DataSet is returned unchanged.
            Return retVal.Load_SGAmendmentDetailsResult
        End Function
        
        ''' <summary>
        ''' This is the message-contract member for DeleteSGAmendment, reached by the overload
        ''' below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function DeleteSGAmendment(ByVal request As DeleteSGAmendmentRequest) As DeleteSGAmendmentResponse Implements IRequest.DeleteSGAmendment
            Return MyBase.Channel.DeleteSGAmendment(request)
        End Function
        
        ''' <summary>
        ''' SGAmendmentId and SGApplicationId are both Strings and adjacent, in
        ''' amendment-then-application order.
        ''' </summary>
        Public Function DeleteSGAmendment(ByVal SGAmendmentId As String, ByVal SGApplicationId As String, ByVal orgelementid As Integer) As Integer
            ' The request is built fresh with three fields.
            Dim inValue As DeleteSGAmendmentRequest = New DeleteSGAmendmentRequest()
            inValue.SGAmendmentId = SGAmendmentId
            inValue.SGApplicationId = SGApplicationId
            inValue.orgelementid = orgelementid
            Dim retVal As DeleteSGAmendmentResponse = CType(Me,IRequest).DeleteSGAmendment(inValue)
            ' The Integer result is returned as received.
            Return retVal.DeleteSGAmendmentResult
        End Function
        
        ''' <summary>
        ''' This is the message-contract member for Load_BySGGrid, reached by the overload below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function Load_BySGGrid(ByVal request As Load_BySGGridRequest) As Load_BySGGridResponse Implements IRequest.Load_BySGGrid
            Return MyBase.Channel.Load_BySGGrid(request)
        End Function
        
        ''' <summary>
        ''' sgid is a String here.
        ''' </summary>
        Public Function Load_BySGGrid(ByVal sgid As String, ByVal orgelementid As Integer) As System.Data.DataSet
            ' The request is built per call.
            Dim inValue As Load_BySGGridRequest = New Load_BySGGridRequest()
            inValue.sgid = sgid
            inValue.orgelementid = orgelementid
            Dim retVal As Load_BySGGridResponse = CType(Me,IRequest).Load_BySGGrid(inValue)
            ' The DataSet is returned unchanged.
            Return retVal.Load_BySGGridResult
        End Function
        
        ''' <summary>
        ''' This is the message-contract member for Save_BGAmendment, reached by the
        ''' thirteen-parameter overload below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function Save_BGAmendment(ByVal request As Save_BGAmendmentRequest) As Save_BGAmendmentResponse Implements IRequest.Save_BGAmendment
            Return MyBase.Channel.Save_BGAmendment(request)
        End Function
        
        ''' <summary>
        ''' uxGuranteeAmount and uxAmendmentCharges are Decimals, while the increment, decrease and
        ''' new amounts are Strings in the caller's format. uxNewExpiryDate is a Date and is sent as
        ''' Date.MinValue if left unset.
        ''' </summary>
        Public Function Save_BGAmendment(ByVal Id As Integer, ByVal bgid As String, ByVal uxNewApplicantName As String, ByVal uxNewApplicantAddress As String, ByVal uxNewBeneficiaryName As String, ByVal uxGuranteeAmount As Decimal, ByVal uxIncrementBGAmount As String, ByVal uxDecreaseBGAmount As String, ByVal uxNewBGAmounthdn As String, ByVal uxAmendmentCharges As Decimal, ByVal uxNewExpiryDate As Date, ByVal UserId As Integer, ByVal orgelementid As Integer) As Integer
            ' Thirteen fields are filled in parameter order.
            Dim inValue As Save_BGAmendmentRequest = New Save_BGAmendmentRequest()
            inValue.Id = Id
            ' bgid is text here, matching SubmitBG.
            inValue.bgid = bgid
            inValue.uxNewApplicantName = uxNewApplicantName
            inValue.uxNewApplicantAddress = uxNewApplicantAddress
            inValue.uxNewBeneficiaryName = uxNewBeneficiaryName
            ' The guarantee amount is an exact Decimal, while the three amount Strings that follow
            ' are not parsed or checked against it.
            inValue.uxGuranteeAmount = uxGuranteeAmount
            inValue.uxIncrementBGAmount = uxIncrementBGAmount
            inValue.uxDecreaseBGAmount = uxDecreaseBGAmount
            ' uxNewBGAmounthdn is copied as text. This client does not compute it from the
            ' increment and decrease values.
            inValue.uxNewBGAmounthdn = uxNewBGAmounthdn
            inValue.uxAmendmentCharges = uxAmendmentCharges
            ' The new expiry Date keeps its Kind when serialized.
            inValue.uxNewExpiryDate = uxNewExpiryDate
            inValue.UserId = UserId
            inValue.orgelementid = orgelementid
            Dim retVal As Save_BGAmendmentResponse = CType(Me,IRequest).Save_BGAmendment(inValue)
            ' The Integer result is returned as received.
            Return retVal.Save_BGAmendmentResult
        End Function
        
        ''' <summary>
        ''' This is the message-contract member for Search_BGAmendment, reached by the overload
        ''' below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function Search_BGAmendment(ByVal request As Search_BGAmendmentRequest) As Search_BGAmendmentResponse Implements IRequest.Search_BGAmendment
            Return MyBase.Channel.Search_BGAmendment(request)
        End Function
        
        ''' <summary>
        ''' The pair comes account first, then element id.
        ''' </summary>
        Public Function Search_BGAmendment(ByVal AccountId As Integer, ByVal orgelementid As Integer) As System.Data.DataSet
            ' The request is built per call.
            Dim inValue As Search_BGAmendmentRequest = New Search_BGAmendmentRequest()
            inValue.AccountId = AccountId
            inValue.orgelementid = orgelementid
            Dim retVal As Search_BGAmendmentResponse = CType(Me,IRequest).Search_BGAmendment(inValue)
            ' The DataSet is returned unchanged.
            Return retVal.Search_BGAmendmentResult
        End Function
        
        ''' <summary>
        ''' This is the message-contract member for Load_BGAmendmentDetails, reached by the overload
        ''' below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function Load_BGAmendmentDetails(ByVal request As Load_BGAmendmentDetailsRequest) As Load_BGAmendmentDetailsResponse Implements IRequest.Load_BGAmendmentDetails
            Return MyBase.Channel.Load_BGAmendmentDetails(request)
        End Function
        
        ''' <summary>
        ''' id is an Integer here, and only orgelementid accompanies it.
        ''' </summary>
        Public Function Load_BGAmendmentDetails(ByVal id As Integer, ByVal orgelementid As Integer) As System.Data.DataSet
            ' The request is built fresh for this call.
            Dim inValue As Load_BGAmendmentDetailsRequest = New Load_BGAmendmentDetailsRequest()
            inValue.id = id
            inValue.orgelementid = orgelementid
            Dim retVal As Load_BGAmendmentDetailsResponse = CType(Me,IRequest).Load_BGAmendmentDetails(inValue)
            ' The DataSet is returned as received.
            Return retVal.Load_BGAmendmentDetailsResult
        End Function
        
        ''' <summary>
        ''' This is the message-contract member for Load_BGByGrid, reached by the overload below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function Load_BGByGrid(ByVal request As Load_BGByGridRequest) As Load_BGByGridResponse Implements IRequest.Load_BGByGrid
            Return MyBase.Channel.Load_BGByGrid(request)
        End Function
        
        ''' <summary>
        ''' bgid is an Integer here.
        ''' </summary>
        Public Function Load_BGByGrid(ByVal bgid As Integer, ByVal orgelementid As Integer) As System.Data.DataSet
            ' The request is built per call with two Integer fields.
            Dim inValue As Load_BGByGridRequest = New Load_BGByGridRequest()
            inValue.bgid = bgid
            inValue.orgelementid = orgelementid
            Dim retVal As Load_BGByGridResponse = CType(Me,IRequest).Load_BGByGrid(inValue)
            ' The DataSet is returned unchanged.
            Return retVal.Load_BGByGridResult
        End Function
        
        ''' <summary>
        ''' This is the message-contract member for SaveChequeBookRequest, reached by the
        ''' seven-parameter overload below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SaveChequeBookRequest(ByVal request As SaveChequeBookRequestRequest) As SaveChequeBookRequestResponse Implements IRequest.SaveChequeBookRequest
            Return MyBase.Channel.SaveChequeBookRequest(request)
        End Function
        
        ''' <summary>
        ''' noOfLeaves, QuantityPerBook and NumberOfChequeBook are all Integers, with remarks
        ''' between the first and the other two. Positional calls that drop or reorder one still
        ''' compile.
        ''' </summary>
        Public Function SaveChequeBookRequest(ByVal loginId As Integer, ByVal orgElementId As Integer, ByVal accountId As Integer, ByVal noOfLeaves As Integer, ByVal remarks As String, ByVal QuantityPerBook As Integer, ByVal NumberOfChequeBook As Integer) As Integer
            ' Seven fields are filled in parameter order.
            Dim inValue As SaveChequeBookRequestRequest = New SaveChequeBookRequestRequest()
            inValue.loginId = loginId
            inValue.orgElementId = orgElementId
            inValue.accountId = accountId
            ' noOfLeaves is not bounded here, so 0 or a negative number reaches the service.
            inValue.noOfLeaves = noOfLeaves
            inValue.remarks = remarks
            inValue.QuantityPerBook = QuantityPerBook
            ' This client does not check that QuantityPerBook and NumberOfChequeBook are
            ' consistent with noOfLeaves.
            inValue.NumberOfChequeBook = NumberOfChequeBook
            Dim retVal As SaveChequeBookRequestResponse = CType(Me,IRequest).SaveChequeBookRequest(inValue)
            ' The Integer result is returned as received. It differs in type from
            ' SavingChequeRequest's String reply.
            Return retVal.SaveChequeBookRequestResult
        End Function
        
        ''' <summary>
        ''' This is the message-contract member for SaveStopPaymentRequest, reached by the overload
        ''' below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SaveStopPaymentRequest(ByVal request As SaveStopPaymentRequestRequest) As SaveStopPaymentRequestResponse Implements IRequest.SaveStopPaymentRequest
            Return MyBase.Channel.SaveStopPaymentRequest(request)
        End Function
        
        ''' <summary>
        ''' This has the same parameter list as SubmitStopPaymentDetails, so the operation is chosen
        ''' by name alone. chequeNo is an Integer: a cheque number written as 000123 arrives as 123.
        ''' </summary>
        Public Function SaveStopPaymentRequest(ByVal loginId As Integer, ByVal orgElementId As Integer, ByVal AccountId As Integer, ByVal chequeNo As Integer, ByVal chqueDate As Date, ByVal issuedTo As String, ByVal amount As Decimal, ByVal remarks As String, ByVal ChequeBookNumber As Integer) As Integer
            ' Nine fields are filled in parameter order into a new request.
            Dim inValue As SaveStopPaymentRequestRequest = New SaveStopPaymentRequestRequest()
            inValue.loginId = loginId
            inValue.orgElementId = orgElementId
            inValue.AccountId = AccountId
            inValue.chequeNo = chequeNo
            ' The cheque date keeps its Kind, and an unset value is Date.MinValue.
            inValue.chqueDate = chqueDate
            inValue.issuedTo = issuedTo
            ' The amount is an exact Decimal.
            inValue.amount = amount
            inValue.remarks = remarks
            inValue.ChequeBookNumber = ChequeBookNumber
            Dim retVal As SaveStopPaymentRequestResponse = CType(Me,IRequest).SaveStopPaymentRequest(inValue)
            ' The Integer result is returned unchanged.
            Return retVal.SaveStopPaymentRequestResult
        End Function
        
        ''' <summary>
        ''' This is the message-contract member for SubmitStopPaymentDetails, reached by the
        ''' overload below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SubmitStopPaymentDetails(ByVal request As SubmitStopPaymentDetailsRequest) As SubmitStopPaymentDetailsResponse Implements IRequest.SubmitStopPaymentDetails
            Return MyBase.Channel.SubmitStopPaymentDetails(request)
        End Function
        
        ''' <summary>
        ''' The signature matches SaveStopPaymentRequest exactly, so swapping one for the other
        ''' compiles and calls a different operation.
        ''' </summary>
        Public Function SubmitStopPaymentDetails(ByVal loginId As Integer, ByVal orgElementId As Integer, ByVal AccountId As Integer, ByVal chequeNo As Integer, ByVal chqueDate As Date, ByVal issuedTo As String, ByVal amount As Decimal, ByVal remarks As String, ByVal ChequeBookNumber As Integer) As Integer
            ' The request fields and their order mirror SaveStopPaymentRequest one for one. Only
            ' the request type and the operation differ.
            Dim inValue As SubmitStopPaymentDetailsRequest = New SubmitStopPaymentDetailsRequest()
            inValue.loginId = loginId
            inValue.orgElementId = orgElementId
            inValue.AccountId = AccountId
            inValue.chequeNo = chequeNo
            inValue.chqueDate = chqueDate
            inValue.issuedTo = issuedTo
            inValue.amount = amount
            inValue.remarks = remarks
            inValue.ChequeBookNumber = ChequeBookNumber
            Dim retVal As SubmitStopPaymentDetailsResponse = CType(Me,IRequest).SubmitStopPaymentDetails(inValue)
            ' The Integer result is returned as received.
            Return retVal.SubmitStopPaymentDetailsResult
        End Function
        
        ''' <summary>
        ''' This is the message-contract member for GetLoanType, reached by the parameterless
        ''' overload below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetLoanType(ByVal request As GetLoanTypeRequest) As GetLoanTypeResponse Implements IRequest.GetLoanType
            Return MyBase.Channel.GetLoanType(request)
        End Function
        
        ''' <summary>
        ''' An empty request is sent on every call, and nothing here caches the list.
        ''' </summary>
        Public Function GetLoanType() As System.Data.DataSet
            Dim inValue As GetLoanTypeRequest = New GetLoanTypeRequest()
            Dim retVal As GetLoanTypeResponse = CType(Me,IRequest).GetLoanType(inValue)
            ' The DataSet is returned unchanged.
            Return retVal.GetLoanTypeResult
        End Function
        
        ''' <summary>
        ''' This is the message-contract member for GetLoanType_IBL, reached by the parameterless
        ''' overload below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetLoanType_IBL(ByVal request As GetLoanType_IBLRequest) As GetLoanType_IBLResponse Implements IRequest.GetLoanType_IBL
            Return MyBase.Channel.GetLoanType_IBL(request)
        End Function
        
        ''' <summary>
        ''' This works like GetLoanType but calls a separate operation.
        ''' </summary>
        Public Function GetLoanType_IBL() As System.Data.DataSet
            Dim inValue As GetLoanType_IBLRequest = New GetLoanType_IBLRequest()
            Dim retVal As GetLoanType_IBLResponse = CType(Me,IRequest).GetLoanType_IBL(inValue)
            ' The DataSet is returned as received.
            Return retVal.GetLoanType_IBLResult
        End Function
        
        ''' <summary>
        ''' This operation has no request object: the values go straight to the channel as separate
        ''' parameters, and there is no second overload. LoanAmount is an Integer, so only whole
        ''' amounts up to 2,147,483,647 fit. CInt on a Decimal rounds half to even: 1500.5 becomes
        ''' 1500 and 1501.5 becomes 1502. CInt on 3000000000D throws OverflowException before any
        ''' call is made.
        ''' </summary>
        Public Function SaveLoanRequest(ByVal LoginId As Integer, ByVal orgElementId As Integer, ByVal LoanHeadId As Integer, ByVal LoanAmount As Integer, ByVal PeriodInMonths As Integer, ByVal ExpiryDate As Date, ByVal AccountID As Integer) As Integer Implements IRequest.SaveLoanRequest
            ' LoanAmount is already an Integer on arrival, so any rounding or overflow happened in
            ' the caller's conversion. Each argument is then forwarded in the position it was
            ' received.
            Return MyBase.Channel.SaveLoanRequest(LoginId, orgElementId, LoanHeadId, LoanAmount, PeriodInMonths, ExpiryDate, AccountID)
        End Function
        
        ''' <summary>
        ''' Same Integer rule for LoanAmount as SaveLoanRequest. The second argument is RequestId,
        ''' where SaveLoanRequest takes orgElementId, and there is no AccountID. Code copied between
        ''' the two compiles but sends different values.
        ''' </summary>
        Public Function UpdateLoanRequest(ByVal LoginId As Integer, ByVal RequestId As Integer, ByVal LoanHeadId As Integer, ByVal LoanAmount As Integer, ByVal PeriodInMonths As Integer, ByVal ExpiryDate As Date) As Integer Implements IRequest.UpdateLoanRequest
            ' The six arguments go to the proxy in the order received. RequestId sits where
            ' SaveLoanRequest has orgElementId, so both are Integers and neither order is checked.
            Return MyBase.Channel.UpdateLoanRequest(LoginId, RequestId, LoanHeadId, LoanAmount, PeriodInMonths, ExpiryDate)
        End Function
        
        ''' <summary>
        ''' This is the message-contract member for GetLoanAppStatus, reached by the overload below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetLoanAppStatus(ByVal request As GetLoanAppStatusRequest) As GetLoanAppStatusResponse Implements IRequest.GetLoanAppStatus
            Return MyBase.Channel.GetLoanAppStatus(request)
        End Function
        
        ''' <summary>
        ''' The status comes back as a String; this client does not parse or map it.
        ''' </summary>
        Public Function GetLoanAppStatus(ByVal RequestId As Integer, ByVal LoginId As Integer) As String
            ' The request is built per call, with RequestId first and LoginId second.
            Dim inValue As GetLoanAppStatusRequest = New GetLoanAppStatusRequest()
            inValue.RequestId = RequestId
            inValue.LoginId = LoginId
            Dim retVal As GetLoanAppStatusResponse = CType(Me,IRequest).GetLoanAppStatus(inValue)
            ' The status text is returned as received.
            Return retVal.GetLoanAppStatusResult
        End Function
        
        ''' <summary>
        ''' This is the message-contract member for GetLoanAppDetails, reached by the overload
        ''' below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetLoanAppDetails(ByVal request As GetLoanAppDetailsRequest) As GetLoanAppDetailsResponse Implements IRequest.GetLoanAppDetails
            Return MyBase.Channel.GetLoanAppDetails(request)
        End Function
        
        ''' <summary>
        ''' This is the only operation here that returns a DataTable, not a DataSet, so code written
        ''' for the other loaders cannot read Tables from it.
        ''' </summary>
        Public Function GetLoanAppDetails(ByVal RequestId As Integer, ByVal LoginId As Integer) As System.Data.DataTable
            ' The request is built fresh with two Integer fields.
            Dim inValue As GetLoanAppDetailsRequest = New GetLoanAppDetailsRequest()
            inValue.RequestId = RequestId
            inValue.LoginId = LoginId
            Dim retVal As GetLoanAppDetailsResponse = CType(Me,IRequest).GetLoanAppDetails(inValue)
            ' Check Rows.Count before reading Rows(0), because on an empty table that indexer
            ' throws IndexOutOfRangeException.
            Return retVal.GetLoanAppDetailsResult
        End Function
        
        ''' <summary>
        ''' Only RequestId is sent, with no login or orgelementid. This client adds no check that
        ''' the request belongs to the caller.
        ''' </summary>
        Public Function DeleteLoanApplication(ByVal RequestId As Integer) As Integer Implements IRequest.DeleteLoanApplication
            ' The single id goes straight to the proxy, and this method has no request wrapper.
            Return MyBase.Channel.DeleteLoanApplication(RequestId)
        End Function
        
        ''' <summary>
        ''' Callers with a request object reach this member by its prefixed name or through
        ''' IRequest.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function MelleLio_WsHelpDesk_Proxy_IRequest_GetAllRequestByLoginId(ByVal request As GetAllRequestByLoginIdRequest) As GetAllRequestByLoginIdResponse Implements IRequest.GetAllRequestByLoginId
            Return MyBase.Channel.GetAllRequestByLoginId(request)
        End Function
        
        ''' <summary>
        ''' loginId is an Integer here.
        ''' </summary>
        Public Function GetAllRequestByLoginId(ByVal loginId As Integer) As System.Data.DataSet
            ' The request holds one field.
            Dim inValue As GetAllRequestByLoginIdRequest = New GetAllRequestByLoginIdRequest()
            inValue.loginId = loginId
            Dim retVal As GetAllRequestByLoginIdResponse = CType(Me,IRequest).GetAllRequestByLoginId(inValue)
            ' The DataSet is returned unchanged.
            Return retVal.GetAllRequestByLoginIdResult
        End Function
        
        ''' <summary>
        ''' Callers with a request object use this prefixed name or an IRequest reference.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function MelleLio_WsHelpDesk_Proxy_IRequest_GetRequestDetailsByRequestId(ByVal request As GetRequestDetailsByRequestIdRequest) As GetRequestDetailsByRequestIdResponse Implements IRequest.GetRequestDetailsByRequestId
            Return MyBase.Channel.GetRequestDetailsByRequestId(request)
        End Function
        
        ''' <summary>
        ''' Requestd is the contract's field name and is kept as written.
        ''' </summary>
        Public Function GetRequestDetailsByRequestId(ByVal Requestd As Integer) As System.Data.DataSet
            ' The request is built per call.
            Dim inValue As GetRequestDetailsByRequestIdRequest = New GetRequestDetailsByRequestIdRequest()
            inValue.Requestd = Requestd
            Dim retVal As GetRequestDetailsByRequestIdResponse = CType(Me,IRequest).GetRequestDetailsByRequestId(inValue)
            ' The DataSet is returned as received.
            Return retVal.GetRequestDetailsByRequestIdResult
        End Function
        
        ''' <summary>
        ''' ToDate comes before FromDate in this signature. Both are Date, so passing the range in
        ''' from-then-to order compiles and silently swaps the bounds. Use named arguments here.
        ''' </summary>
        Public Function SaveAccountSatementRequest(ByVal loginId As Integer, ByVal orgElementId As Integer, ByVal AccountId As Integer, ByVal ToDate As Date, ByVal FromDate As Date) As Integer Implements IRequest.SaveAccountSatementRequest
            ' The two Dates are forwarded in the order declared, ToDate then FromDate. This method
            ' does not compare them, so a range whose bounds are reversed reaches the service
            ' unchanged.
            Return MyBase.Channel.SaveAccountSatementRequest(loginId, orgElementId, AccountId, ToDate, FromDate)
        End Function
        
        ''' <summary>
        ''' This is the message-contract member for GetEMIChart, reached by the overload below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetEMIChart(ByVal request As GetEMIChartRequest) As GetEMIChartResponse Implements IRequest.GetEMIChart
            Return MyBase.Channel.GetEMIChart(request)
        End Function
        
        ''' <summary>
        ''' LoanAmount, RateofInterest and InstallmentAmount are Double, so decimal fractions are
        ''' approximate: 0.1 + 0.2 as Double is 0.30000000000000004. Convert Decimal values with
        ''' CDbl only at this call, and compare results with a tolerance, not with equality.
        ''' </summary>
        Public Function GetEMIChart(ByVal AccountOpenDate As Date, ByVal LoanAmount As Double, ByVal RateofInterest As Double, ByVal InstallmentAmount As Double, ByVal Period As Integer) As System.Data.DataSet
            ' Five fields are filled in parameter order.
            Dim inValue As GetEMIChartRequest = New GetEMIChartRequest()
            ' The opening Date keeps its Kind when serialized.
            inValue.AccountOpenDate = AccountOpenDate
            ' The Double amount is binary. For example, 100000.1 has no exact Double form, so the
            ' value sent differs slightly from the decimal text.
            inValue.LoanAmount = LoanAmount
            inValue.RateofInterest = RateofInterest
            inValue.InstallmentAmount = InstallmentAmount
            ' Period is an Integer, and this client assigns it no unit.
            inValue.Period = Period
            Dim retVal As GetEMIChartResponse = CType(Me,IRequest).GetEMIChart(inValue)
            ' The EMI DataSet is returned as received.
            Return retVal.GetEMIChartResult
        End Function
        
        ''' <summary>
        ''' This is the message-contract member for GetFDRecknor, reached by the ten-parameter
        ''' overload below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetFDRecknor(ByVal request As GetFDRecknorRequest) As GetFDRecknorResponse Implements IRequest.GetFDRecknor
            Return MyBase.Channel.GetFDRecknor(request)
        End Function
        
        ''' <summary>
        ''' interestCalcMethod is the only nullable parameter in this client, and Nothing is sent as
        ''' a value rather than rejected here. The rates are Decimal, unlike the Double rates of
        ''' GetEMIChart. repaymentFreq and compoundingFreq are adjacent Integers, so their order is
        ''' not checked.
        ''' </summary>
        Public Function GetFDRecknor(ByVal interestCalcMethod As System.Nullable(Of Integer), ByVal amount As Decimal, ByVal depositDate As Date, ByVal period As Integer, ByVal periodUnit As Integer, ByVal interestRate As Decimal, ByVal extraInterestRate As Decimal, ByVal showAvailScheme As Boolean, ByVal repaymentFreq As Integer, ByVal compoundingFreq As Integer) As System.Data.DataSet
            ' Ten fields are filled in parameter order.
            Dim inValue As GetFDRecknorRequest = New GetFDRecknorRequest()
            ' A Nullable with no value stays empty in the request, which is different from 0. A
            ' caller meaning no method passes Nothing, not 0.
            inValue.interestCalcMethod = interestCalcMethod
            ' The deposit amount is an exact Decimal.
            inValue.amount = amount
            inValue.depositDate = depositDate
            inValue.period = period
            ' periodUnit is a raw Integer, and this client defines no unit codes.
            inValue.periodUnit = periodUnit
            inValue.interestRate = interestRate
            ' The extra rate is sent separately. This client does not add it to interestRate.
            inValue.extraInterestRate = extraInterestRate
            ' showAvailScheme is a plain Boolean passed through.
            inValue.showAvailScheme = showAvailScheme
            inValue.repaymentFreq = repaymentFreq
            inValue.compoundingFreq = compoundingFreq
            Dim retVal As GetFDRecknorResponse = CType(Me,IRequest).GetFDRecknor(inValue)
            ' The DataSet is returned as received.
            Return retVal.GetFDRecknorResult
        End Function
        
        ''' <summary>
        ''' This is the message-contract member for GetRDRecknor, reached by the overload below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetRDRecknor(ByVal request As GetRDRecknorRequest) As GetRDRecknorResponse Implements IRequest.GetRDRecknor
            Return MyBase.Channel.GetRDRecknor(request)
        End Function
        
        ''' <summary>
        ''' This takes the same parameters as GetFDRecknor without interestCalcMethod and the two
        ''' frequencies, in the same period-then-periodUnit order.
        ''' </summary>
        Public Function GetRDRecknor(ByVal amount As Decimal, ByVal depositDate As Date, ByVal period As Integer, ByVal periodUnit As Integer, ByVal interestRate As Decimal, ByVal extraInterestRate As Decimal, ByVal showAvailScheme As Boolean) As System.Data.DataSet
            ' Seven fields are filled in parameter order.
            Dim inValue As GetRDRecknorRequest = New GetRDRecknorRequest()
            inValue.amount = amount
            inValue.depositDate = depositDate
            ' period comes before periodUnit, as in GetFDRecknor.
            inValue.period = period
            inValue.periodUnit = periodUnit
            inValue.interestRate = interestRate
            inValue.extraInterestRate = extraInterestRate
            inValue.showAvailScheme = showAvailScheme
            Dim retVal As GetRDRecknorResponse = CType(Me,IRequest).GetRDRecknor(inValue)
            ' The DataSet is returned unchanged.
            Return retVal.GetRDRecknorResult
        End Function
        
        ''' <summary>
        ''' This is the message-contract member for GetAmortizationChart, reached by the
        ''' thirteen-parameter overload below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetAmortizationChart(ByVal request As GetAmortizationChartRequest) As GetAmortizationChartResponse Implements IRequest.GetAmortizationChart
            Return MyBase.Channel.GetAmortizationChart(request)
        End Function
        
        ''' <summary>
        ''' amount and installmentAmount are Decimals, but loanPeriod and interestRate are Doubles,
        ''' with the Double rounding of GetEMIChart. The three frequency Integers and the three
        ''' Dates are each adjacent, so their order is not checked.
        ''' </summary>
        Public Function GetAmortizationChart(ByVal method As Integer, ByVal installmentAmount As Decimal, ByVal noOfInstal As Integer, ByVal principleRepaymentFrequency As Integer, ByVal interestRepaymentFrequency As Integer, ByVal compoundingFrequency As Integer, ByVal amount As Decimal, ByVal disbrushmentDate As Date, ByVal firstInstallmentDate As Date, ByVal firstInterestInstallmentDate As Date, ByVal loanPeriod As Double, ByVal loanPeriodUnit As Integer, ByVal interestRate As Double) As System.Data.DataSet
            ' Thirteen fields are filled one to one in parameter order.
            Dim inValue As GetAmortizationChartRequest = New GetAmortizationChartRequest()
            ' method is a raw Integer that this client does not interpret.
            inValue.method = method
            inValue.installmentAmount = installmentAmount
            inValue.noOfInstal = noOfInstal
            ' The three frequency fields are copied without checks. A 0 value is sent as 0.
            inValue.principleRepaymentFrequency = principleRepaymentFrequency
            inValue.interestRepaymentFrequency = interestRepaymentFrequency
            inValue.compoundingFrequency = compoundingFrequency
            ' amount is an exact Decimal, though loanPeriod and interestRate below are Doubles.
            inValue.amount = amount
            ' disbrushmentDate is the contract's field name and is kept as written. The three
            ' Dates are not ordered or compared here.
            inValue.disbrushmentDate = disbrushmentDate
            inValue.firstInstallmentDate = firstInstallmentDate
            inValue.firstInterestInstallmentDate = firstInterestInstallmentDate
            ' loanPeriod is a Double, so a fractional period such as 1.5 can be sent.
            ' loanPeriodUnit says what it counts.
            inValue.loanPeriod = loanPeriod
            inValue.loanPeriodUnit = loanPeriodUnit
            inValue.interestRate = interestRate
            Dim retVal As GetAmortizationChartResponse = CType(Me,IRequest).GetAmortizationChart(inValue)
            ' The DataSet is returned as received.
            Return retVal.GetAmortizationChartResult
        End Function
        
        ''' <summary>
        ''' This is the message-contract member for GetAmortizationChart_Urban, reached by the
        ''' nine-parameter overload below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetAmortizationChart_Urban(ByVal request As GetAmortizationChart_UrbanRequest) As GetAmortizationChart_UrbanResponse Implements IRequest.GetAmortizationChart_Urban
            Return MyBase.Channel.GetAmortizationChart_Urban(request)
        End Function
        
        ''' <summary>
        ''' ExpiryDate comes second, and the two frequencies are adjacent Integers. loanPeriod and
        ''' interestRate are Doubles.
        ''' </summary>
        Public Function GetAmortizationChart_Urban(ByVal method As Integer, ByVal ExpiryDate As Date, ByVal InterestCompoundingFrequency As Integer, ByVal InstallmentAppliedFrequency As Integer, ByVal amount As Decimal, ByVal disbrushmentDate As Date, ByVal firstInstallmentDate As Date, ByVal loanPeriod As Double, ByVal interestRate As Double) As System.Data.DataSet
            ' Nine fields are filled in parameter order.
            Dim inValue As GetAmortizationChart_UrbanRequest = New GetAmortizationChart_UrbanRequest()
            inValue.method = method
            ' ExpiryDate keeps its Kind when serialized, and an unset value is Date.MinValue.
            inValue.ExpiryDate = ExpiryDate
            inValue.InterestCompoundingFrequency = InterestCompoundingFrequency
            inValue.InstallmentAppliedFrequency = InstallmentAppliedFrequency
            inValue.amount = amount
            inValue.disbrushmentDate = disbrushmentDate
            inValue.firstInstallmentDate = firstInstallmentDate
            ' loanPeriod and interestRate are Doubles, with the same binary rounding as in
            ' GetAmortizationChart.
            inValue.loanPeriod = loanPeriod
            inValue.interestRate = interestRate
            Dim retVal As GetAmortizationChart_UrbanResponse = CType(Me,IRequest).GetAmortizationChart_Urban(inValue)
            ' The DataSet is returned unchanged.
            Return retVal.GetAmortizationChart_UrbanResult
        End Function
        
        ''' <summary>
        ''' This is the message-contract member for GetFDPayMentSchedule, reached by the overload
        ''' below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetFDPayMentSchedule(ByVal request As GetFDPayMentScheduleRequest) As GetFDPayMentScheduleResponse Implements IRequest.GetFDPayMentSchedule
            Return MyBase.Channel.GetFDPayMentSchedule(request)
        End Function
        
        ''' <summary>
        ''' periodUnit comes before period here, while GetFDRecknor and GetRDRecknor take period
        ''' first. All four are Integers, so the wrong order compiles. interestRate is Decimal here,
        ''' as in the FD and RD calls, but Double in GetEMIChart and the amortization calls.
        ''' </summary>
        Public Function GetFDPayMentSchedule(ByVal calculationMethod As Integer, ByVal periodUnit As Integer, ByVal period As Integer, ByVal amount As Decimal, ByVal interestRate As Decimal, ByVal effectiveDate As Date, ByVal transferFrequency As Integer, ByVal paymentFrequency As Integer) As System.Data.DataSet
            ' Eight fields are filled in parameter order, unit before period.
            Dim inValue As GetFDPayMentScheduleRequest = New GetFDPayMentScheduleRequest()
            inValue.calculationMethod = calculationMethod
            inValue.periodUnit = periodUnit
            inValue.period = period
            inValue.amount = amount
            ' The rate is an exact Decimal, so 7.25 is sent as 7.25.
            inValue.interestRate = interestRate
            inValue.effectiveDate = effectiveDate
            ' transferFrequency and paymentFrequency are adjacent Integers, and neither is
            ' checked.
            inValue.transferFrequency = transferFrequency
            inValue.paymentFrequency = paymentFrequency
            Dim retVal As GetFDPayMentScheduleResponse = CType(Me,IRequest).GetFDPayMentSchedule(inValue)
            ' The schedule DataSet is returned as received.
            Return retVal.GetFDPayMentScheduleResult
        End Function
        
        ''' <summary>
        ''' Callers with a request object reach this member by its prefixed name or through
        ''' IRequest.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function MelleLio_WsHelpDesk_Proxy_IRequest_GetDepositScheme(ByVal request As GetDepositSchemeRequest) As GetDepositSchemeResponse Implements IRequest.GetDepositScheme
            Return MyBase.Channel.GetDepositScheme(request)
        End Function
        
        ''' <summary>
        ''' value is a String with no further structure checked here.
        ''' </summary>
        Public Function GetDepositScheme(ByVal value As String) As System.Data.DataSet
            ' The request holds one String field.
            Dim inValue As GetDepositSchemeRequest = New GetDepositSchemeRequest()
            inValue.value = value
            Dim retVal As GetDepositSchemeResponse = CType(Me,IRequest).GetDepositScheme(inValue)
            ' The DataSet is returned unchanged.
            Return retVal.GetDepositSchemeResult
        End Function
        
        ''' <summary>
        ''' This is the message-contract member for GetloanScheme, reached by the parameterless
        ''' overload below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetloanScheme(ByVal request As GetloanSchemeRequest) As GetloanSchemeResponse Implements IRequest.GetloanScheme
            Return MyBase.Channel.GetloanScheme(request)
        End Function
        
        ''' <summary>
        ''' Each call sends an empty request.
        ''' </summary>
        Public Function GetloanScheme() As System.Data.DataSet
            Dim inValue As GetloanSchemeRequest = New GetloanSchemeRequest()
            Dim retVal As GetloanSchemeResponse = CType(Me,IRequest).GetloanScheme(inValue)
            ' The DataSet is returned as received.
            Return retVal.GetloanSchemeResult
        End Function
        
        ''' <summary>
        ''' Callers with a request object use this prefixed name or an IRequest reference.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function MelleLio_WsHelpDesk_Proxy_IRequest_GetAllRequestType(ByVal request As GetAllRequestTypeRequest) As GetAllRequestTypeResponse Implements IRequest.GetAllRequestType
            Return MyBase.Channel.GetAllRequestType(request)
        End Function
        
        ''' <summary>
        ''' ReqID is text, as in the other ReqID-based lookups.
        ''' </summary>
        Public Function GetAllRequestType(ByVal ReqID As String) As System.Data.DataSet
            ' The request is built per call.
            Dim inValue As GetAllRequestTypeRequest = New GetAllRequestTypeRequest()
            inValue.ReqID = ReqID
            Dim retVal As GetAllRequestTypeResponse = CType(Me,IRequest).GetAllRequestType(inValue)
            ' The DataSet is returned unchanged.
            Return retVal.GetAllRequestTypeResult
        End Function
        
        ''' <summary>
        ''' This is the message-contract member for GetFundTransferRequest, reached by the overload
        ''' below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetFundTransferRequest(ByVal request As GetFundTransferRequestRequest) As GetFundTransferRequestResponse Implements IRequest.GetFundTransferRequest
            Return MyBase.Channel.GetFundTransferRequest(request)
        End Function
        
        ''' <summary>
        ''' AccountIDOne and AccountIDTwo are adjacent Integers, followed by Mode, which is also an
        ''' Integer.
        ''' </summary>
        Public Function GetFundTransferRequest(ByVal ReqID As String, ByVal AccountIDOne As Integer, ByVal AccountIDTwo As Integer, ByVal Mode As Integer) As System.Data.DataSet
            ' Four fields are filled in parameter order.
            Dim inValue As GetFundTransferRequestRequest = New GetFundTransferRequestRequest()
            inValue.ReqID = ReqID
            inValue.AccountIDOne = AccountIDOne
            inValue.AccountIDTwo = AccountIDTwo
            ' Mode is a raw Integer that this client does not interpret.
            inValue.Mode = Mode
            Dim retVal As GetFundTransferRequestResponse = CType(Me,IRequest).GetFundTransferRequest(inValue)
            ' The DataSet is returned as received.
            Return retVal.GetFundTransferRequestResult
        End Function
        
        ''' <summary>
        ''' Callers with a request object reach this member by its prefixed name or through
        ''' IRequest.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function MelleLio_WsHelpDesk_Proxy_IRequest_GetLoanDetailsRequest(ByVal request As GetLoanDetailsRequestRequest) As GetLoanDetailsRequestResponse Implements IRequest.GetLoanDetailsRequest
            Return MyBase.Channel.GetLoanDetailsRequest(request)
        End Function
        
        ''' <summary>
        ''' ReqID is text, so an Integer id must be converted first.
        ''' </summary>
        Public Function GetLoanDetailsRequest(ByVal ReqID As String) As System.Data.DataSet
            ' The request holds one field.
            Dim inValue As GetLoanDetailsRequestRequest = New GetLoanDetailsRequestRequest()
            inValue.ReqID = ReqID
            Dim retVal As GetLoanDetailsRequestResponse = CType(Me,IRequest).GetLoanDetailsRequest(inValue)
            ' The DataSet is returned unchanged.
            Return retVal.GetLoanDetailsRequestResult
        End Function
        
        ''' <summary>
        ''' This is the message-contract member for GetAccountstatementDetails, reached by the
        ''' overload below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetAccountstatementDetails(ByVal request As GetAccountstatementDetailsRequest) As GetAccountstatementDetailsResponse Implements IRequest.GetAccountstatementDetails
            Return MyBase.Channel.GetAccountstatementDetails(request)
        End Function
        
        ''' <summary>
        ''' The parameters are ReqID as text, then Mode and AccountId as adjacent Integers.
        ''' </summary>
        Public Function GetAccountstatementDetails(ByVal ReqID As String, ByVal Mode As Integer, ByVal AccountId As Integer) As System.Data.DataSet
            ' The request is built per call.
            Dim inValue As GetAccountstatementDetailsRequest = New GetAccountstatementDetailsRequest()
            inValue.ReqID = ReqID
            inValue.Mode = Mode
            inValue.AccountId = AccountId
            Dim retVal As GetAccountstatementDetailsResponse = CType(Me,IRequest).GetAccountstatementDetails(inValue)
            ' The DataSet is returned as received.
            Return retVal.GetAccountstatementDetailsResult
        End Function
        
        ''' <summary>
        ''' This is the message-contract member for GetStopPaymentDetails, reached by the overload
        ''' below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetStopPaymentDetails(ByVal request As GetStopPaymentDetailsRequest) As GetStopPaymentDetailsResponse Implements IRequest.GetStopPaymentDetails
            Return MyBase.Channel.GetStopPaymentDetails(request)
        End Function
        
        ''' <summary>
        ''' The parameters match GetAccountstatementDetails, so only the method name picks the
        ''' operation.
        ''' </summary>
        Public Function GetStopPaymentDetails(ByVal ReqID As String, ByVal Mode As Integer, ByVal AccountId As Integer) As System.Data.DataSet
            ' The request is built fresh with three fields.
            Dim inValue As GetStopPaymentDetailsRequest = New GetStopPaymentDetailsRequest()
            inValue.ReqID = ReqID
            inValue.Mode = Mode
            inValue.AccountId = AccountId
            Dim retVal As GetStopPaymentDetailsResponse = CType(Me,IRequest).GetStopPaymentDetails(inValue)
            ' The DataSet is returned unchanged.
            Return retVal.GetStopPaymentDetailsResult
        End Function
        
        ''' <summary>
        ''' This is the message-contract member for GetAmortizationChart_IBL, reached by the
        ''' overload below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetAmortizationChart_IBL(ByVal request As GetAmortizationChart_IBLRequest) As GetAmortizationChart_IBLResponse Implements IRequest.GetAmortizationChart_IBL
            Return MyBase.Channel.GetAmortizationChart_IBL(request)
        End Function
        
        ''' <summary>
        ''' This has the same parameter list as GetAmortizationChart, so the operation is chosen by
        ''' name alone.
        ''' </summary>
        Public Function GetAmortizationChart_IBL(ByVal method As Integer, ByVal installmentAmount As Decimal, ByVal noOfInstal As Integer, ByVal principleRepaymentFrequency As Integer, ByVal interestRepaymentFrequency As Integer, ByVal compoundingFrequency As Integer, ByVal amount As Decimal, ByVal disbrushmentDate As Date, ByVal firstInstallmentDate As Date, ByVal firstInterestInstallmentDate As Date, ByVal loanPeriod As Double, ByVal loanPeriodUnit As Integer, ByVal interestRate As Double) As System.Data.DataSet
            ' The fields are filled exactly as in GetAmortizationChart, but into this operation's
            ' own request type.
            Dim inValue As GetAmortizationChart_IBLRequest = New GetAmortizationChart_IBLRequest()
            inValue.method = method
            inValue.installmentAmount = installmentAmount
            inValue.noOfInstal = noOfInstal
            inValue.principleRepaymentFrequency = principleRepaymentFrequency
            inValue.interestRepaymentFrequency = interestRepaymentFrequency
            inValue.compoundingFrequency = compoundingFrequency
            inValue.amount = amount
            inValue.disbrushmentDate = disbrushmentDate
            inValue.firstInstallmentDate = firstInstallmentDate
            inValue.firstInterestInstallmentDate = firstInterestInstallmentDate
            ' loanPeriod and interestRate are Doubles, while the amounts stay Decimal.
            inValue.loanPeriod = loanPeriod
            inValue.loanPeriodUnit = loanPeriodUnit
            inValue.interestRate = interestRate
            Dim retVal As GetAmortizationChart_IBLResponse = CType(Me,IRequest).GetAmortizationChart_IBL(inValue)
            ' The DataSet is returned as received.
            Return retVal.GetAmortizationChart_IBLResult
        End Function
        
        ''' <summary>
        ''' This is the message-contract member for GetloginHeaderText1, reached by the overload
        ''' below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetloginHeaderText1(ByVal request As GetloginHeaderText1Request) As GetloginHeaderText1Response Implements IRequest.GetloginHeaderText1
            Return MyBase.Channel.GetloginHeaderText1(request)
        End Function
        
        ''' <summary>
        ''' value and value1 are positional Strings with nothing to tell them apart.
        ''' </summary>
        Public Function GetloginHeaderText1(ByVal value As String, ByVal value1 As String) As System.Data.DataSet
            ' Both Strings are copied in parameter order, and neither is checked.
            Dim inValue As GetloginHeaderText1Request = New GetloginHeaderText1Request()
            inValue.value = value
            inValue.value1 = value1
            Dim retVal As GetloginHeaderText1Response = CType(Me,IRequest).GetloginHeaderText1(inValue)
            ' The DataSet is returned unchanged.
            Return retVal.GetloginHeaderText1Result
        End Function
        
        ''' <summary>
        ''' This is the message-contract member for SaveBgApplication, reached by the
        ''' twenty-one-parameter overload below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SaveBgApplication(ByVal request As SaveBgApplicationRequest) As SaveBgApplicationResponse Implements IRequest.SaveBgApplication
            Return MyBase.Channel.SaveBgApplication(request)
        End Function
        
        ''' <summary>
        ''' This call takes 21 parameters. LimitSanctioned is an Integer, so it holds whole amounts
        ''' up to 2,147,483,647, while GuranteeAmount is a Decimal. BgType as a String and
        ''' BgtypeSelectIndex as an Integer are both sent. GuaranteeFromDate, GuaranteeToDate,
        ''' ClaimFromDate and ClaimToDate are four adjacent Dates in from-then-to pairs, and any
        ''' unset one goes out as Date.MinValue.
        ''' </summary>
        Public Function SaveBgApplication(ByVal AccountId As Integer, ByVal ApplicantName As String, ByVal ApplicantAddress As String, ByVal LimitSanctioned As Integer, ByVal SanctionDate As Date, ByVal ExpiryDate As Date, ByVal BGNo As String, ByVal BgType As String, ByVal BgtypeSelectIndex As Integer, ByVal GuranteeAmount As Decimal, ByVal Purpose As String, ByVal BeneficiaryName As String, ByVal uxCurrencySelectedValue As String, ByVal Currency As String, ByVal UserId As Integer, ByVal Id As Integer, ByVal orgelementid As Integer, ByVal GuaranteeFromDate As Date, ByVal GuaranteeToDate As Date, ByVal ClaimFromDate As Date, ByVal ClaimToDate As Date) As Integer
            ' Twenty-one fields are filled in parameter order.
            Dim inValue As SaveBgApplicationRequest = New SaveBgApplicationRequest()
            inValue.AccountId = AccountId
            inValue.ApplicantName = ApplicantName
            inValue.ApplicantAddress = ApplicantAddress
            ' LimitSanctioned is already an Integer on arrival. A Decimal limit converted with
            ' CInt has been rounded to even, e.g. 2500.5 becomes 2500.
            inValue.LimitSanctioned = LimitSanctioned
            inValue.SanctionDate = SanctionDate
            ' SanctionDate and ExpiryDate are adjacent Dates, and this client does not compare
            ' them.
            inValue.ExpiryDate = ExpiryDate
            inValue.BGNo = BGNo
            inValue.BgType = BgType
            ' The text BgType and the Integer BgtypeSelectIndex are both sent. This client does
            ' not check that they name the same type.
            inValue.BgtypeSelectIndex = BgtypeSelectIndex
            ' GuranteeAmount is the contract's spelling. The value is an exact Decimal.
            inValue.GuranteeAmount = GuranteeAmount
            inValue.Purpose = Purpose
            inValue.BeneficiaryName = BeneficiaryName
            ' uxCurrencySelectedValue and Currency are two Strings sent side by side, and this
            ' client does not check that they agree.
            inValue.uxCurrencySelectedValue = uxCurrencySelectedValue
            inValue.Currency = Currency
            inValue.UserId = UserId
            ' Id comes after UserId here, unlike SaveSGApplication where Id is second.
            inValue.Id = Id
            inValue.orgelementid = orgelementid
            ' The four range Dates are copied in from-then-to pairs without any ordering check.
            inValue.GuaranteeFromDate = GuaranteeFromDate
            inValue.GuaranteeToDate = GuaranteeToDate
            inValue.ClaimFromDate = ClaimFromDate
            inValue.ClaimToDate = ClaimToDate
            Dim retVal As SaveBgApplicationResponse = CType(Me,IRequest).SaveBgApplication(inValue)
            ' The Integer result is returned as received.
            Return retVal.SaveBgApplicationResult
        End Function
        
        ''' <summary>
        ''' This is the message-contract member for SearchBGApplication, reached by the overload
        ''' below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SearchBGApplication(ByVal request As SearchBGApplicationRequest) As SearchBGApplicationResponse Implements IRequest.SearchBGApplication
            Return MyBase.Channel.SearchBGApplication(request)
        End Function
        
        ''' <summary>
        ''' The pair comes account first, then element id.
        ''' </summary>
        Public Function SearchBGApplication(ByVal AccountId As Integer, ByVal orgelementid As Integer) As System.Data.DataSet
            ' The request is built per call.
            Dim inValue As SearchBGApplicationRequest = New SearchBGApplicationRequest()
            inValue.AccountId = AccountId
            inValue.orgelementid = orgelementid
            Dim retVal As SearchBGApplicationResponse = CType(Me,IRequest).SearchBGApplication(inValue)
            ' The DataSet is returned unchanged.
            Return retVal.SearchBGApplicationResult
        End Function
        
        ''' <summary>
        ''' This is the message-contract member for LoadBGApplication, reached by the overload
        ''' below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function LoadBGApplication(ByVal request As LoadBGApplicationRequest) As LoadBGApplicationResponse Implements IRequest.LoadBGApplication
            Return MyBase.Channel.LoadBGApplication(request)
        End Function
        
        ''' <summary>
        ''' id is the same Integer that DeleteBGApplication takes.
        ''' </summary>
        Public Function LoadBGApplication(ByVal id As Integer, ByVal orgelementid As Integer) As System.Data.DataSet
            ' The request is built fresh with two Integer fields.
            Dim inValue As LoadBGApplicationRequest = New LoadBGApplicationRequest()
            inValue.id = id
            inValue.orgelementid = orgelementid
            Dim retVal As LoadBGApplicationResponse = CType(Me,IRequest).LoadBGApplication(inValue)
            ' The DataSet is returned as received.
            Return retVal.LoadBGApplicationResult
        End Function
        
        ''' <summary>
        ''' Plain-parameter operation, like DeleteSGApplication. id here is the same Integer that
        ''' LoadBGApplication takes.
        ''' </summary>
        Public Function DeleteBGApplication(ByVal id As Integer, ByVal orgelementid As Integer) As Integer Implements IRequest.DeleteBGApplication
            ' Both Integers go to the proxy in the order received, and this method adds no
            ' confirmation step before the delete.
            Return MyBase.Channel.DeleteBGApplication(id, orgelementid)
        End Function
    End Class
End Namespace
