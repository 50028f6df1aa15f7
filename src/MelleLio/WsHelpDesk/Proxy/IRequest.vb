' Declares the client-side WCF contract for one remote service, where each function maps to one
' SOAP operation with its own request and reply action, and every message is serialized with
' XmlSerializer. Most operations take one request object and return one response object. Seven
' operations instead take plain Integer and Date arguments and return an Integer. The operations
' cover cheque books and stop payments, deposits and loans, fund transfers, batch details,
' calculators, and LC, SG and BG applications, amendments, inquiries and bank messages. The
' contract holds no state and sets no order of calls; each call is an independent request-reply
' exchange.
Namespace MelleLio.WsHelpDesk.Proxy
    
    ''' <summary>
    ''' GeneratedCodeAttribute marks the interface as tool-generated. ConfigurationName is the key
    ''' WCF uses to match this contract against the contract attribute of a client endpoint in
    ''' configuration. Renaming or moving the VB interface leaves that key unchanged. Changing the
    ''' string means the endpoint configuration has to change with it, or WCF cannot find a matching
    ''' endpoint when the channel is created.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(ConfigurationName:="MelleLio.WsHelpDesk.Proxy.IRequest")>  _
    Public Interface IRequest
        
        ''' <summary>
        ''' Action is the SOAP action header sent with the request, which the service uses to pick
        ''' the operation. ReplyAction names the action of the reply. Both sit under the default WCF
        ''' namespace, so they must match the service's strings exactly. XmlSerializerFormat makes
        ''' WCF use XmlSerializer rather than DataContractSerializer, so the request and response
        ''' types follow XmlSerializer rules: public read-write members and Xml* attributes. This
        ''' operation shows the single-request, single-response shape that most operations in the
        ''' contract use.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRequest/GetCurrencyAccount", ReplyAction:="http://tempuri.org/IRequest/GetCurrencyAccountResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function GetCurrencyAccount(ByVal request As GetCurrencyAccountRequest) As GetCurrencyAccountResponse
        
        ''' <summary>
        ''' The action is SavingChequeRequest, while the wrapper types add Request and Response to
        ''' that name, which gives SavingChequeRequestRequest. The service matches on the action
        ''' string, not on the VB type or method name.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRequest/SavingChequeRequest", ReplyAction:="http://tempuri.org/IRequest/SavingChequeRequestResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function SavingChequeRequest(ByVal request As SavingChequeRequestRequest) As SavingChequeRequestResponse
        
        ''' <summary>
        ''' Action matching is exact, case and spelling included. The Deposite spelling here and in
        ''' the other deposit operations must therefore stay identical to the service's strings for
        ''' the call to reach the right operation.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRequest/GetDepositeType", ReplyAction:="http://tempuri.org/IRequest/GetDepositeTypeResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function GetDepositeType(ByVal request As GetDepositeTypeRequest) As GetDepositeTypeResponse
        
        ''' <summary>
        ''' Like every operation in this contract, this is request-reply and not one-way. The
        ''' calling thread blocks until the reply arrives or the send timeout elapses. A SOAP fault
        ''' or a transport failure surfaces as an exception rather than as a response object.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRequest/GetCurrencyType", ReplyAction:="http://tempuri.org/IRequest/GetCurrencyTypeResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function GetCurrencyType(ByVal request As GetCurrencyTypeRequest) As GetCurrencyTypeResponse
        
        ''' <summary>
        ''' Each operation needs an Action of its own. If two operations in one contract share an
        ''' Action, WCF throws when it builds the contract description, so a new operation added
        ''' here must get a new action string.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRequest/GetAccStatementFrequency", ReplyAction:="http://tempuri.org/IRequest/GetAccStatementFrequencyResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function GetAccStatementFrequency(ByVal request As GetAccStatementFrequencyRequest) As GetAccStatementFrequencyResponse
        
        ''' <summary>
        ''' This is a separate operation from GetDepositeApplicationRequest. Its own action keeps
        ''' the save and the load apart on the wire, even though both names contain the word
        ''' Request.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRequest/SaveDepositeRequest", ReplyAction:="http://tempuri.org/IRequest/SaveDepositeRequestResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function SaveDepositeRequest(ByVal request As SaveDepositeRequestRequest) As SaveDepositeRequestResponse
        
        ''' <summary>
        ''' The method name already ends in Request, so its wrapper types become
        ''' GetDepositeApplicationRequestRequest for the outgoing message and
        ''' GetDepositeApplicationRequestResponse for the reply.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRequest/GetDepositeApplicationRequest", ReplyAction:="http://tempuri.org/IRequest/GetDepositeApplicationRequestResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function GetDepositeApplicationRequest(ByVal request As GetDepositeApplicationRequestRequest) As GetDepositeApplicationRequestResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRequest/GetCheckingAccounts", ReplyAction:="http://tempuri.org/IRequest/GetCheckingAccountsResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function GetCheckingAccounts(ByVal request As GetCheckingAccountsRequest) As GetCheckingAccountsResponse
        
        ''' <summary>
        ''' SaveDeleteBatchDetail and SaveBatchDetail below are two different operations with
        ''' distinct actions and request types. A caller chooses between them by the method it
        ''' calls, not by a flag in one shared request.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRequest/SaveDeleteBatchDetail", ReplyAction:="http://tempuri.org/IRequest/SaveDeleteBatchDetailResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function SaveDeleteBatchDetail(ByVal request As SaveDeleteBatchDetailRequest) As SaveDeleteBatchDetailResponse
        
        ''' <summary>
        ''' LoadBatchDetail, ValidateBatchDetail, VerifyBatchDetail, ViewPostedBatch and
        ''' SaveBatchDetail are independent operations. The contract enforces no sequence among
        ''' them, so any order a screen relies on, such as validating before verifying, has to be
        ''' kept by the caller or by the service.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRequest/LoadBatchDetail", ReplyAction:="http://tempuri.org/IRequest/LoadBatchDetailResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function LoadBatchDetail(ByVal request As LoadBatchDetailRequest) As LoadBatchDetailResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRequest/ValidateBatchDetail", ReplyAction:="http://tempuri.org/IRequest/ValidateBatchDetailResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function ValidateBatchDetail(ByVal request As ValidateBatchDetailRequest) As ValidateBatchDetailResponse
        
        ''' <summary>
        ''' VerifyBatchDetail and ValidateBatchDetail differ only in action and types. Each reaches
        ''' its own service operation, and the compiler keeps them apart because each takes its own
        ''' request type.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRequest/VerifyBatchDetail", ReplyAction:="http://tempuri.org/IRequest/VerifyBatchDetailResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function VerifyBatchDetail(ByVal request As VerifyBatchDetailRequest) As VerifyBatchDetailResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRequest/ViewPostedBatch", ReplyAction:="http://tempuri.org/IRequest/ViewPostedBatchResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function ViewPostedBatch(ByVal request As ViewPostedBatchRequest) As ViewPostedBatchResponse
        
        ''' <summary>
        ''' GetNextLevelUser sits among the batch operations but has its own request and response
        ''' pair, and nothing in this contract ties it to a batch.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRequest/GetNextLevelUser", ReplyAction:="http://tempuri.org/IRequest/GetNextLevelUserResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function GetNextLevelUser(ByVal request As GetNextLevelUserRequest) As GetNextLevelUserResponse
        
        ''' <summary>
        ''' SaveBatchDetail is declared after the other batch operations. Declaration order in the
        ''' interface has no effect on dispatch, which depends only on the action string.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRequest/SaveBatchDetail", ReplyAction:="http://tempuri.org/IRequest/SaveBatchDetailResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function SaveBatchDetail(ByVal request As SaveBatchDetailRequest) As SaveBatchDetailResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRequest/GetChequeDetailsToRequest", ReplyAction:="http://tempuri.org/IRequest/GetChequeDetailsToRequestResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function GetChequeDetailsToRequest(ByVal request As GetChequeDetailsToRequestRequest) As GetChequeDetailsToRequestResponse
        
        ''' <summary>
        ''' The action spells the name as GetIFSCCOde, with this exact casing. Matching is
        ''' case-sensitive, so the string must be kept as written for the call to dispatch.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRequest/GetIFSCCOde", ReplyAction:="http://tempuri.org/IRequest/GetIFSCCOdeResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function GetIFSCCOde(ByVal request As GetIFSCCOdeRequest) As GetIFSCCOdeResponse
        
        ''' <summary>
        ''' This operation and SaveInterBankFundTransfer further down carry different actions and
        ''' request types. Calling one or the other selects a different service operation; it is not
        ''' a choice made by the content of one message.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRequest/SaveInterBankFundTransferWithIFSC", ReplyAction:="http://tempuri.org/IRequest/SaveInterBankFundTransferWithIFSCResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function SaveInterBankFundTransferWithIFSC(ByVal request As SaveInterBankFundTransferWithIFSCRequest) As SaveInterBankFundTransferWithIFSCResponse
        
        ''' <summary>
        ''' RegisterPositivePay follows the same single-object pattern. The fields it sends are
        ''' whatever its request type carries under XmlSerializer rules.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRequest/RegisterPositivePay", ReplyAction:="http://tempuri.org/IRequest/RegisterPositivePayResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function RegisterPositivePay(ByVal request As RegisterPositivePayRequest) As RegisterPositivePayResponse
        
        ''' <summary>
        ''' The WithChannel stop-payment operation has its own action. It is a different operation
        ''' from SaveStopPaymentRequest and SaveStopPaymentRequest_IBL, which are declared
        ''' separately below.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRequest/SaveStopPaymentRequestWithChannel", ReplyAction:="http://tempuri.org/IRequest/SaveStopPaymentRequestWithChannelResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function SaveStopPaymentRequestWithChannel(ByVal request As SaveStopPaymentRequestWithChannelRequest) As SaveStopPaymentRequestWithChannelResponse
        
        ''' <summary>
        ''' The WithChannel cheque-book operation is likewise distinct from SaveChequeBookRequest.
        ''' Each goes to the service operation named by its own action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRequest/SaveChequeBookRequestWithChannel", ReplyAction:="http://tempuri.org/IRequest/SaveChequeBookRequestWithChannelResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function SaveChequeBookRequestWithChannel(ByVal request As SaveChequeBookRequestWithChannelRequest) As SaveChequeBookRequestWithChannelResponse
        
        ''' <summary>
        ''' This operation lists bare parameters instead of a request object. WCF writes each
        ''' parameter as an element named after it inside a DeleteBGAmendment wrapper, and by
        ''' default reads the Integer back from a DeleteBGAmendmentResult element. Renaming a
        ''' parameter, including the lowercase orgelementid, therefore changes the XML the service
        ''' receives. Parameters are written in declared order, so callers should keep the three
        ''' Integers in this order: amendment id, application id, org element id.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRequest/DeleteBGAmendment", ReplyAction:="http://tempuri.org/IRequest/DeleteBGAmendmentResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function DeleteBGAmendment(ByVal BGAmendmentId As Integer, ByVal BGApplicationId As Integer, ByVal orgelementid As Integer) As Integer
        
        ''' <summary>
        ''' Load_LCInquiry, Load_SGInquiry and Load_BGInquiry are parallel operations for the three
        ''' kinds. Each has its own action and types, so a change to one does not carry over to the
        ''' others.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRequest/Load_LCInquiry", ReplyAction:="http://tempuri.org/IRequest/Load_LCInquiryResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function Load_LCInquiry(ByVal request As Load_LCInquiryRequest) As Load_LCInquiryResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRequest/Load_SGInquiry", ReplyAction:="http://tempuri.org/IRequest/Load_SGInquiryResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function Load_SGInquiry(ByVal request As Load_SGInquiryRequest) As Load_SGInquiryResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRequest/Load_BGInquiry", ReplyAction:="http://tempuri.org/IRequest/Load_BGInquiryResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function Load_BGInquiry(ByVal request As Load_BGInquiryRequest) As Load_BGInquiryResponse
        
        ''' <summary>
        ''' Load_OngoingTasks and Load_OutstandingAmount follow the single-object pattern. Their
        ''' results come back only through the fields of their response types.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRequest/Load_OngoingTasks", ReplyAction:="http://tempuri.org/IRequest/Load_OngoingTasksResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function Load_OngoingTasks(ByVal request As Load_OngoingTasksRequest) As Load_OngoingTasksResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRequest/Load_OutstandingAmount", ReplyAction:="http://tempuri.org/IRequest/Load_OutstandingAmountResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function Load_OutstandingAmount(ByVal request As Load_OutstandingAmountRequest) As Load_OutstandingAmountResponse
        
        ''' <summary>
        ''' The action strings spell the history operations with Deatils. They must keep that exact
        ''' spelling because the service matches them character for character.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRequest/Load_LcHistoryDeatils", ReplyAction:="http://tempuri.org/IRequest/Load_LcHistoryDeatilsResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function Load_LcHistoryDeatils(ByVal request As Load_LcHistoryDeatilsRequest) As Load_LcHistoryDeatilsResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRequest/Load_SgHistoryDeatils", ReplyAction:="http://tempuri.org/IRequest/Load_SgHistoryDeatilsResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function Load_SgHistoryDeatils(ByVal request As Load_SgHistoryDeatilsRequest) As Load_SgHistoryDeatilsResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRequest/Load_BgHistoryDeatils", ReplyAction:="http://tempuri.org/IRequest/Load_BgHistoryDeatilsResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function Load_BgHistoryDeatils(ByVal request As Load_BgHistoryDeatilsRequest) As Load_BgHistoryDeatilsResponse
        
        ''' <summary>
        ''' The inquiry-detail operations use the same Deatils spelling in their actions and type
        ''' names. Each of LC, BG and SG has its own operation.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRequest/Load_LcInquiryDeatils", ReplyAction:="http://tempuri.org/IRequest/Load_LcInquiryDeatilsResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function Load_LcInquiryDeatils(ByVal request As Load_LcInquiryDeatilsRequest) As Load_LcInquiryDeatilsResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRequest/Load_BgInquiryDeatils", ReplyAction:="http://tempuri.org/IRequest/Load_BgInquiryDeatilsResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function Load_BgInquiryDeatils(ByVal request As Load_BgInquiryDeatilsRequest) As Load_BgInquiryDeatilsResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRequest/Load_SgInquiryDeatils", ReplyAction:="http://tempuri.org/IRequest/Load_SgInquiryDeatilsResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function Load_SgInquiryDeatils(ByVal request As Load_SgInquiryDeatilsRequest) As Load_SgInquiryDeatilsResponse
        
        ''' <summary>
        ''' As a worked case, a call to GetWorkingDate goes out with the action
        ''' IRequest/GetWorkingDate under the default namespace. Its reply is described by
        ''' IRequest/GetWorkingDateResponse, and the response object is built from that reply's body
        ''' by XmlSerializer.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRequest/GetWorkingDate", ReplyAction:="http://tempuri.org/IRequest/GetWorkingDateResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function GetWorkingDate(ByVal request As GetWorkingDateRequest) As GetWorkingDateResponse
        
        ''' <summary>
        ''' loadLCNumber and load_lcapplicationid keep lowercase and mixed casing in both the VB
        ''' name and the action. The action string is what goes on the wire, so its casing cannot be
        ''' normalized.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRequest/loadLCNumber", ReplyAction:="http://tempuri.org/IRequest/loadLCNumberResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function loadLCNumber(ByVal request As loadLCNumberRequest) As loadLCNumberResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRequest/load_lcapplicationid", ReplyAction:="http://tempuri.org/IRequest/load_lcapplicationidResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function load_lcapplicationid(ByVal request As load_lcapplicationidRequest) As load_lcapplicationidResponse
        
        ''' <summary>
        ''' Save_LCAmendment and SaveLCAmendment further down differ only by the underscore. They
        ''' are two operations with separate actions and separate request types, and callers must
        ''' pick the one whose type they construct.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRequest/Save_LCAmendment", ReplyAction:="http://tempuri.org/IRequest/Save_LCAmendmentResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function Save_LCAmendment(ByVal request As Save_LCAmendmentRequest) As Save_LCAmendmentResponse
        
        ''' <summary>
        ''' The _IBL operations, here GetRangeCheckbook_IBL and SaveStopPaymentRequest_IBL, stand
        ''' beside similarly named operations without the suffix. Each pair is kept apart by its
        ''' action, not by any shared parameter.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRequest/GetRangeCheckbook_IBL", ReplyAction:="http://tempuri.org/IRequest/GetRangeCheckbook_IBLResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function GetRangeCheckbook_IBL(ByVal request As GetRangeCheckbook_IBLRequest) As GetRangeCheckbook_IBLResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRequest/SaveStopPaymentRequest_IBL", ReplyAction:="http://tempuri.org/IRequest/SaveStopPaymentRequest_IBLResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function SaveStopPaymentRequest_IBL(ByVal request As SaveStopPaymentRequest_IBLRequest) As SaveStopPaymentRequest_IBLResponse
        
        ''' <summary>
        ''' GetCheckDetailID follows the single-object pattern; what it returns is whatever its
        ''' response type holds.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRequest/GetCheckDetailID", ReplyAction:="http://tempuri.org/IRequest/GetCheckDetailIDResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function GetCheckDetailID(ByVal request As GetCheckDetailIDRequest) As GetCheckDetailIDResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRequest/GetLCAmendmentRequestDetails", ReplyAction:="http://tempuri.org/IRequest/GetLCAmendmentRequestDetailsResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function GetLCAmendmentRequestDetails(ByVal request As GetLCAmendmentRequestDetailsRequest) As GetLCAmendmentRequestDetailsResponse
        
        ''' <summary>
        ''' There are three stop-payment detail reads in this contract: GetStopPaymentDetails_IBL,
        ''' GetStopPaymentDetails_RangeOfCheck and GetStopPaymentDetails further down. They are
        ''' separate operations with separate types.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRequest/GetStopPaymentDetails_IBL", ReplyAction:="http://tempuri.org/IRequest/GetStopPaymentDetails_IBLResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function GetStopPaymentDetails_IBL(ByVal request As GetStopPaymentDetails_IBLRequest) As GetStopPaymentDetails_IBLResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRequest/GetStopPaymentDetails_RangeOfCheck", ReplyAction:="http://tempuri.org/IRequest/GetStopPaymentDetails_RangeOfCheckResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function GetStopPaymentDetails_RangeOfCheck(ByVal request As GetStopPaymentDetails_RangeOfCheckRequest) As GetStopPaymentDetails_RangeOfCheckResponse
        
        ''' <summary>
        ''' The intra-bank and inter-bank transfer saves are separate actions.
        ''' SaveInterBankFundTransfer is in turn distinct from the WithIFSC variant declared
        ''' earlier.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRequest/SaveIntraBankFundTransfer", ReplyAction:="http://tempuri.org/IRequest/SaveIntraBankFundTransferResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function SaveIntraBankFundTransfer(ByVal request As SaveIntraBankFundTransferRequest) As SaveIntraBankFundTransferResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRequest/SaveInterBankFundTransfer", ReplyAction:="http://tempuri.org/IRequest/SaveInterBankFundTransferResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function SaveInterBankFundTransfer(ByVal request As SaveInterBankFundTransferRequest) As SaveInterBankFundTransferResponse
        
        ''' <summary>
        ''' BindBank_FT and BindBranches_FT are two separate calls, each with its own request.
        ''' Nothing in the contract passes a result of one into the other automatically.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRequest/BindBank_FT", ReplyAction:="http://tempuri.org/IRequest/BindBank_FTResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function BindBank_FT(ByVal request As BindBank_FTRequest) As BindBank_FTResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRequest/BindBranches_FT", ReplyAction:="http://tempuri.org/IRequest/BindBranches_FTResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function BindBranches_FT(ByVal request As BindBranches_FTRequest) As BindBranches_FTResponse
        
        ''' <summary>
        ''' getfundtransfer_IBL keeps its lowercase first letter in the action. Because the string
        ''' must match exactly, its casing must stay as written.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRequest/getfundtransfer_IBL", ReplyAction:="http://tempuri.org/IRequest/getfundtransfer_IBLResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function getfundtransfer_IBL(ByVal request As getfundtransfer_IBLRequest) As getfundtransfer_IBLResponse
        
        ''' <summary>
        ''' SaveSwiftRequest and Get_WireTransferDetails follow the single-object pattern, each
        ''' under its own action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRequest/SaveSwiftRequest", ReplyAction:="http://tempuri.org/IRequest/SaveSwiftRequestResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function SaveSwiftRequest(ByVal request As SaveSwiftRequestRequest) As SaveSwiftRequestResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRequest/Get_WireTransferDetails", ReplyAction:="http://tempuri.org/IRequest/Get_WireTransferDetailsResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function Get_WireTransferDetails(ByVal request As Get_WireTransferDetailsRequest) As Get_WireTransferDetailsResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRequest/BindCurrency", ReplyAction:="http://tempuri.org/IRequest/BindCurrencyResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function BindCurrency(ByVal request As BindCurrencyRequest) As BindCurrencyResponse
        
        ''' <summary>
        ''' CheckChequeBookExistorNot returns its answer inside its response object, not as a bare
        ''' Boolean, because it uses the wrapped request and response pattern.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRequest/CheckChequeBookExistorNot", ReplyAction:="http://tempuri.org/IRequest/CheckChequeBookExistorNotResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function CheckChequeBookExistorNot(ByVal request As CheckChequeBookExistorNotRequest) As CheckChequeBookExistorNotResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRequest/BindBgType", ReplyAction:="http://tempuri.org/IRequest/BindBgTypeResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function BindBgType(ByVal request As BindBgTypeRequest) As BindBgTypeResponse
        
        ''' <summary>
        ''' The SG application operations come as separate calls: SaveSGApplication,
        ''' SearchSGApplication, LoadSGApplication and DeleteSGApplication. The contract links them
        ''' by no shared state, so any identifiers must be carried between calls by the caller.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRequest/SaveSGApplication", ReplyAction:="http://tempuri.org/IRequest/SaveSGApplicationResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function SaveSGApplication(ByVal request As SaveSGApplicationRequest) As SaveSGApplicationResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRequest/SearchSGApplication", ReplyAction:="http://tempuri.org/IRequest/SearchSGApplicationResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function SearchSGApplication(ByVal request As SearchSGApplicationRequest) As SearchSGApplicationResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRequest/LoadSGApplication", ReplyAction:="http://tempuri.org/IRequest/LoadSGApplicationResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function LoadSGApplication(ByVal request As LoadSGApplicationRequest) As LoadSGApplicationResponse
        
        ''' <summary>
        ''' DeleteSGApplication takes bare Integer parameters named sgid and orgelementid. These
        ''' names become the element names in the request, and the Integer reply is read from a
        ''' DeleteSGApplicationResult element by default, so the parameter names must not be changed
        ''' here alone.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRequest/DeleteSGApplication", ReplyAction:="http://tempuri.org/IRequest/DeleteSGApplicationResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function DeleteSGApplication(ByVal sgid As Integer, ByVal orgelementid As Integer) As Integer
        
        ''' <summary>
        ''' Load_LcDetails, Load_SGDetails and Load_BGDetails are parallel detail reads. Each is
        ''' separate on the wire.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRequest/Load_LcDetails", ReplyAction:="http://tempuri.org/IRequest/Load_LcDetailsResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function Load_LcDetails(ByVal request As Load_LcDetailsRequest) As Load_LcDetailsResponse
        
        ''' <summary>
        ''' SubmitSG, SubmitLc and SubmitBG are distinct submit operations. Which one runs depends
        ''' only on the action each sends.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRequest/SubmitSG", ReplyAction:="http://tempuri.org/IRequest/SubmitSGResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function SubmitSG(ByVal request As SubmitSGRequest) As SubmitSGResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRequest/SubmitLc", ReplyAction:="http://tempuri.org/IRequest/SubmitLcResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function SubmitLc(ByVal request As SubmitLcRequest) As SubmitLcResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRequest/Load_SGDetails", ReplyAction:="http://tempuri.org/IRequest/Load_SGDetailsResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function Load_SGDetails(ByVal request As Load_SGDetailsRequest) As Load_SGDetailsResponse
        
        ''' <summary>
        ''' Get_LcGridCount, Get_SgGridCount and Get_BgGridCount each return their count inside a
        ''' response object rather than as a bare Integer.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRequest/Get_LcGridCount", ReplyAction:="http://tempuri.org/IRequest/Get_LcGridCountResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function Get_LcGridCount(ByVal request As Get_LcGridCountRequest) As Get_LcGridCountResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRequest/Get_SgGridCount", ReplyAction:="http://tempuri.org/IRequest/Get_SgGridCountResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function Get_SgGridCount(ByVal request As Get_SgGridCountRequest) As Get_SgGridCountResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRequest/Get_BgGridCount", ReplyAction:="http://tempuri.org/IRequest/Get_BgGridCountResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function Get_BgGridCount(ByVal request As Get_BgGridCountRequest) As Get_BgGridCountResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRequest/Load_BGDetails", ReplyAction:="http://tempuri.org/IRequest/Load_BGDetailsResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function Load_BGDetails(ByVal request As Load_BGDetailsRequest) As Load_BGDetailsResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRequest/SubmitBG", ReplyAction:="http://tempuri.org/IRequest/SubmitBGResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function SubmitBG(ByVal request As SubmitBGRequest) As SubmitBGResponse
        
        ''' <summary>
        ''' The bank-message saves keep their own casing in the actions: saveLCBankMessage,
        ''' SaveSGBankMessage and SaveBGBankMessage. The lowercase s in the LC one is part of the
        ''' string the service matches.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRequest/saveLCBankMessage", ReplyAction:="http://tempuri.org/IRequest/saveLCBankMessageResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function saveLCBankMessage(ByVal request As saveLCBankMessageRequest) As saveLCBankMessageResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRequest/SaveSGBankMessage", ReplyAction:="http://tempuri.org/IRequest/SaveSGBankMessageResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function SaveSGBankMessage(ByVal request As SaveSGBankMessageRequest) As SaveSGBankMessageResponse
        
        ''' <summary>
        ''' The message grid-count operations use different word orders in their names:
        ''' GetSgMessage_GridCount here and GetMessage_BgGridCount next. Each must be called by its
        ''' exact name, since the action follows it.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRequest/GetSgMessage_GridCount", ReplyAction:="http://tempuri.org/IRequest/GetSgMessage_GridCountResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function GetSgMessage_GridCount(ByVal request As GetSgMessage_GridCountRequest) As GetSgMessage_GridCountResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRequest/GetMessage_BgGridCount", ReplyAction:="http://tempuri.org/IRequest/GetMessage_BgGridCountResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function GetMessage_BgGridCount(ByVal request As GetMessage_BgGridCountRequest) As GetMessage_BgGridCountResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRequest/SaveBGBankMessage", ReplyAction:="http://tempuri.org/IRequest/SaveBGBankMessageResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function SaveBGBankMessage(ByVal request As SaveBGBankMessageRequest) As SaveBGBankMessageResponse
        
        ''' <summary>
        ''' SaveLCAmendment is distinct from Save_LCAmendment declared earlier. DeleteLcAmendment,
        ''' GetLCAmendment and Load_LCAmendment complete a set of separate LC amendment operations.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRequest/SaveLCAmendment", ReplyAction:="http://tempuri.org/IRequest/SaveLCAmendmentResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function SaveLCAmendment(ByVal request As SaveLCAmendmentRequest) As SaveLCAmendmentResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRequest/DeleteLcAmendment", ReplyAction:="http://tempuri.org/IRequest/DeleteLcAmendmentResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function DeleteLcAmendment(ByVal request As DeleteLcAmendmentRequest) As DeleteLcAmendmentResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRequest/GetLCAmendment", ReplyAction:="http://tempuri.org/IRequest/GetLCAmendmentResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function GetLCAmendment(ByVal request As GetLCAmendmentRequest) As GetLCAmendmentResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRequest/Load_LCAmendment", ReplyAction:="http://tempuri.org/IRequest/Load_LCAmendmentResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function Load_LCAmendment(ByVal request As Load_LCAmendmentRequest) As Load_LCAmendmentResponse
        
        ''' <summary>
        ''' Load_ByGrid, Load_BySGGrid and Load_BGByGrid are three separately named grid loads with
        ''' different word orders. Each is reached only through its own action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRequest/Load_ByGrid", ReplyAction:="http://tempuri.org/IRequest/Load_ByGridResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function Load_ByGrid(ByVal request As Load_ByGridRequest) As Load_ByGridResponse
        
        ''' <summary>
        ''' The SG amendment operations (save, search, load details, delete) each take a request
        ''' object, unlike DeleteSGApplication, which takes bare Integers.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRequest/SaveSGAmendment", ReplyAction:="http://tempuri.org/IRequest/SaveSGAmendmentResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function SaveSGAmendment(ByVal request As SaveSGAmendmentRequest) As SaveSGAmendmentResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRequest/SearchSGAmendment", ReplyAction:="http://tempuri.org/IRequest/SearchSGAmendmentResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function SearchSGAmendment(ByVal request As SearchSGAmendmentRequest) As SearchSGAmendmentResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRequest/Load_SGAmendmentDetails", ReplyAction:="http://tempuri.org/IRequest/Load_SGAmendmentDetailsResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function Load_SGAmendmentDetails(ByVal request As Load_SGAmendmentDetailsRequest) As Load_SGAmendmentDetailsResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRequest/DeleteSGAmendment", ReplyAction:="http://tempuri.org/IRequest/DeleteSGAmendmentResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function DeleteSGAmendment(ByVal request As DeleteSGAmendmentRequest) As DeleteSGAmendmentResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRequest/Load_BySGGrid", ReplyAction:="http://tempuri.org/IRequest/Load_BySGGridResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function Load_BySGGrid(ByVal request As Load_BySGGridRequest) As Load_BySGGridResponse
        
        ''' <summary>
        ''' The BG amendment operations here take request objects, while DeleteBGAmendment near the
        ''' top takes three bare Integers. Deleting and saving therefore use different calling
        ''' shapes.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRequest/Save_BGAmendment", ReplyAction:="http://tempuri.org/IRequest/Save_BGAmendmentResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function Save_BGAmendment(ByVal request As Save_BGAmendmentRequest) As Save_BGAmendmentResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRequest/Search_BGAmendment", ReplyAction:="http://tempuri.org/IRequest/Search_BGAmendmentResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function Search_BGAmendment(ByVal request As Search_BGAmendmentRequest) As Search_BGAmendmentResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRequest/Load_BGAmendmentDetails", ReplyAction:="http://tempuri.org/IRequest/Load_BGAmendmentDetailsResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function Load_BGAmendmentDetails(ByVal request As Load_BGAmendmentDetailsRequest) As Load_BGAmendmentDetailsResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRequest/Load_BGByGrid", ReplyAction:="http://tempuri.org/IRequest/Load_BGByGridResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function Load_BGByGrid(ByVal request As Load_BGByGridRequest) As Load_BGByGridResponse
        
        ''' <summary>
        ''' SaveChequeBookRequest and SaveStopPaymentRequest are the base operations. Their
        ''' WithChannel and _IBL counterparts declared earlier are separate actions with separate
        ''' types.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRequest/SaveChequeBookRequest", ReplyAction:="http://tempuri.org/IRequest/SaveChequeBookRequestResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function SaveChequeBookRequest(ByVal request As SaveChequeBookRequestRequest) As SaveChequeBookRequestResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRequest/SaveStopPaymentRequest", ReplyAction:="http://tempuri.org/IRequest/SaveStopPaymentRequestResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function SaveStopPaymentRequest(ByVal request As SaveStopPaymentRequestRequest) As SaveStopPaymentRequestResponse
        
        ''' <summary>
        ''' SubmitStopPaymentDetails is its own operation, separate from the stop-payment saves. The
        ''' contract does not require a save before a submit.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRequest/SubmitStopPaymentDetails", ReplyAction:="http://tempuri.org/IRequest/SubmitStopPaymentDetailsResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function SubmitStopPaymentDetails(ByVal request As SubmitStopPaymentDetailsRequest) As SubmitStopPaymentDetailsResponse
        
        ''' <summary>
        ''' GetLoanType and GetLoanType_IBL are two lookups with different actions. Calling one
        ''' never reaches the other.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRequest/GetLoanType", ReplyAction:="http://tempuri.org/IRequest/GetLoanTypeResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function GetLoanType(ByVal request As GetLoanTypeRequest) As GetLoanTypeResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRequest/GetLoanType_IBL", ReplyAction:="http://tempuri.org/IRequest/GetLoanType_IBLResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function GetLoanType_IBL(ByVal request As GetLoanType_IBLRequest) As GetLoanType_IBLResponse
        
        ''' <summary>
        ''' Takes seven bare parameters, written in this order as elements named after them inside a
        ''' SaveLoanRequest wrapper. The Integer reply is read from SaveLoanRequestResult by
        ''' default. LoanAmount and PeriodInMonths are Integers, so they carry whole values up to
        ''' 2,147,483,647; for example, 250000 for 36 months is sent as two integer elements.
        ''' ExpiryDate is a Date, which XmlSerializer writes as an xs:dateTime value.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRequest/SaveLoanRequest", ReplyAction:="http://tempuri.org/IRequest/SaveLoanRequestResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function SaveLoanRequest(ByVal LoginId As Integer, ByVal orgElementId As Integer, ByVal LoanHeadId As Integer, ByVal LoanAmount As Integer, ByVal PeriodInMonths As Integer, ByVal ExpiryDate As Date, ByVal AccountID As Integer) As Integer
        
        ''' <summary>
        ''' UpdateLoanRequest identifies the record by RequestId rather than orgElementId. It takes
        ''' no AccountID, so the account cannot be changed through this call; only the head, amount,
        ''' period and expiry are sent. The same Integer range and Date serialization apply as for
        ''' SaveLoanRequest.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRequest/UpdateLoanRequest", ReplyAction:="http://tempuri.org/IRequest/UpdateLoanRequestResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function UpdateLoanRequest(ByVal LoginId As Integer, ByVal RequestId As Integer, ByVal LoanHeadId As Integer, ByVal LoanAmount As Integer, ByVal PeriodInMonths As Integer, ByVal ExpiryDate As Date) As Integer
        
        ''' <summary>
        ''' GetLoanAppStatus and GetLoanAppDetails use request and response objects, unlike the loan
        ''' save, update and delete calls around them, which take bare parameters.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRequest/GetLoanAppStatus", ReplyAction:="http://tempuri.org/IRequest/GetLoanAppStatusResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function GetLoanAppStatus(ByVal request As GetLoanAppStatusRequest) As GetLoanAppStatusResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRequest/GetLoanAppDetails", ReplyAction:="http://tempuri.org/IRequest/GetLoanAppDetailsResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function GetLoanAppDetails(ByVal request As GetLoanAppDetailsRequest) As GetLoanAppDetailsResponse
        
        ''' <summary>
        ''' DeleteLoanApplication sends only RequestId, as a single element named RequestId. The
        ''' Integer reply comes from DeleteLoanApplicationResult by default.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRequest/DeleteLoanApplication", ReplyAction:="http://tempuri.org/IRequest/DeleteLoanApplicationResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function DeleteLoanApplication(ByVal RequestId As Integer) As Integer
        
        ''' <summary>
        ''' GetAllRequestByLoginId and GetRequestDetailsByRequestId form a list and detail pair of
        ''' operations. The contract itself does not tie them together; the caller passes the
        ''' identifier from one to the other.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRequest/GetAllRequestByLoginId", ReplyAction:="http://tempuri.org/IRequest/GetAllRequestByLoginIdResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function GetAllRequestByLoginId(ByVal request As GetAllRequestByLoginIdRequest) As GetAllRequestByLoginIdResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRequest/GetRequestDetailsByRequestId", ReplyAction:="http://tempuri.org/IRequest/GetRequestDetailsByRequestIdResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function GetRequestDetailsByRequestId(ByVal request As GetRequestDetailsByRequestIdRequest) As GetRequestDetailsByRequestIdResponse
        
        ''' <summary>
        ''' Here ToDate is declared before FromDate, and both are Dates, so swapping positional
        ''' arguments still compiles but sends the dates to the wrong elements. Named arguments,
        ''' such as FromDate:= and ToDate:=, avoid this. loginId and AccountId are cased as written,
        ''' and those names become the element names on the wire.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRequest/SaveAccountSatementRequest", ReplyAction:="http://tempuri.org/IRequest/SaveAccountSatementRequestResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function SaveAccountSatementRequest(ByVal loginId As Integer, ByVal orgElementId As Integer, ByVal AccountId As Integer, ByVal ToDate As Date, ByVal FromDate As Date) As Integer
        
        ''' <summary>
        ''' GetEMIChart, GetFDRecknor, GetRDRecknor and the amortization charts are separate
        ''' calculation calls. Their inputs and results travel only in their request and response
        ''' types.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRequest/GetEMIChart", ReplyAction:="http://tempuri.org/IRequest/GetEMIChartResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function GetEMIChart(ByVal request As GetEMIChartRequest) As GetEMIChartResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRequest/GetFDRecknor", ReplyAction:="http://tempuri.org/IRequest/GetFDRecknorResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function GetFDRecknor(ByVal request As GetFDRecknorRequest) As GetFDRecknorResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRequest/GetRDRecknor", ReplyAction:="http://tempuri.org/IRequest/GetRDRecknorResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function GetRDRecknor(ByVal request As GetRDRecknorRequest) As GetRDRecknorResponse
        
        ''' <summary>
        ''' GetAmortizationChart, GetAmortizationChart_Urban and GetAmortizationChart_IBL are three
        ''' distinct operations. Choosing a variant means calling a different method, since each has
        ''' its own action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRequest/GetAmortizationChart", ReplyAction:="http://tempuri.org/IRequest/GetAmortizationChartResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function GetAmortizationChart(ByVal request As GetAmortizationChartRequest) As GetAmortizationChartResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRequest/GetAmortizationChart_Urban", ReplyAction:="http://tempuri.org/IRequest/GetAmortizationChart_UrbanResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function GetAmortizationChart_Urban(ByVal request As GetAmortizationChart_UrbanRequest) As GetAmortizationChart_UrbanResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRequest/GetFDPayMentSchedule", ReplyAction:="http://tempuri.org/IRequest/GetFDPayMentScheduleResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function GetFDPayMentSchedule(ByVal request As GetFDPayMentScheduleRequest) As GetFDPayMentScheduleResponse
        
        ''' <summary>
        ''' GetDepositScheme is spelled Deposit here, unlike the Deposite operations above. Each
        ''' spelling is matched exactly by its own action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRequest/GetDepositScheme", ReplyAction:="http://tempuri.org/IRequest/GetDepositSchemeResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function GetDepositScheme(ByVal request As GetDepositSchemeRequest) As GetDepositSchemeResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRequest/GetloanScheme", ReplyAction:="http://tempuri.org/IRequest/GetloanSchemeResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function GetloanScheme(ByVal request As GetloanSchemeRequest) As GetloanSchemeResponse
        
        ''' <summary>
        ''' GetAllRequestType, GetFundTransferRequest, GetLoanDetailsRequest and
        ''' GetAccountstatementDetails each read one kind of request data through their own
        ''' single-object messages.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRequest/GetAllRequestType", ReplyAction:="http://tempuri.org/IRequest/GetAllRequestTypeResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function GetAllRequestType(ByVal request As GetAllRequestTypeRequest) As GetAllRequestTypeResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRequest/GetFundTransferRequest", ReplyAction:="http://tempuri.org/IRequest/GetFundTransferRequestResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function GetFundTransferRequest(ByVal request As GetFundTransferRequestRequest) As GetFundTransferRequestResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRequest/GetLoanDetailsRequest", ReplyAction:="http://tempuri.org/IRequest/GetLoanDetailsRequestResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function GetLoanDetailsRequest(ByVal request As GetLoanDetailsRequestRequest) As GetLoanDetailsRequestResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRequest/GetAccountstatementDetails", ReplyAction:="http://tempuri.org/IRequest/GetAccountstatementDetailsResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function GetAccountstatementDetails(ByVal request As GetAccountstatementDetailsRequest) As GetAccountstatementDetailsResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRequest/GetStopPaymentDetails", ReplyAction:="http://tempuri.org/IRequest/GetStopPaymentDetailsResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function GetStopPaymentDetails(ByVal request As GetStopPaymentDetailsRequest) As GetStopPaymentDetailsResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRequest/GetAmortizationChart_IBL", ReplyAction:="http://tempuri.org/IRequest/GetAmortizationChart_IBLResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function GetAmortizationChart_IBL(ByVal request As GetAmortizationChart_IBLRequest) As GetAmortizationChart_IBLResponse
        
        ''' <summary>
        ''' GetloginHeaderText1 keeps the lowercase l and the trailing 1 in its action. The string
        ''' must match exactly.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRequest/GetloginHeaderText1", ReplyAction:="http://tempuri.org/IRequest/GetloginHeaderText1Response"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function GetloginHeaderText1(ByVal request As GetloginHeaderText1Request) As GetloginHeaderText1Response
        
        ''' <summary>
        ''' The BG application operations mirror the SG ones: save, search and load take request
        ''' objects, and delete takes bare Integers.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRequest/SaveBgApplication", ReplyAction:="http://tempuri.org/IRequest/SaveBgApplicationResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function SaveBgApplication(ByVal request As SaveBgApplicationRequest) As SaveBgApplicationResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRequest/SearchBGApplication", ReplyAction:="http://tempuri.org/IRequest/SearchBGApplicationResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function SearchBGApplication(ByVal request As SearchBGApplicationRequest) As SearchBGApplicationResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRequest/LoadBGApplication", ReplyAction:="http://tempuri.org/IRequest/LoadBGApplicationResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function LoadBGApplication(ByVal request As LoadBGApplicationRequest) As LoadBGApplicationResponse
        
        ''' <summary>
        ''' DeleteBGApplication names its first parameter id, so the request element is id, next to
        ''' orgelementid. The Integer reply is read from DeleteBGApplicationResult by default.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRequest/DeleteBGApplication", ReplyAction:="http://tempuri.org/IRequest/DeleteBGApplicationResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function DeleteBGApplication(ByVal id As Integer, ByVal orgelementid As Integer) As Integer
        
    End Interface
    
End Namespace
