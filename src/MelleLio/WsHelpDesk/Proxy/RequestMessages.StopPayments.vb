' Defines the wrapped WCF message contracts for a group of service operations: saving LC
' amendments, stop-payment requests and intra- and inter-bank fund transfers, and fetching
' cheque-book ranges, cheque details, request details and bank and branch lists. Each operation
' has a request class and a matching response class. The request class's public fields become the
' ordered child elements of a wrapper element named after the operation. The response class's
' single field carries the reply, either an Integer or a DataSet. The classes hold no logic and
' share no state: a caller fills a request, and the channel serializes it, sends it and
' deserializes the reply into the response class by calling the parameterless constructor and then
' assigning the field.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Diagnostics
Imports System.Web.Services
Imports System.ComponentModel
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization
Imports System.ServiceModel

Namespace MelleLio.WsHelpDesk.Proxy
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Save_LCAmendment", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class Save_LCAmendmentRequest
        
        ''' <summary>
        ''' The body members are written inside a Save_LCAmendment wrapper in the tempuri.org
        ''' namespace, in ascending Order from 0 to 8. Each element takes the field's own name, so
        ''' renaming a field or changing its Order value changes the XML the service receives, even
        ''' though the Visual Basic code still compiles.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public UserID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public AccountId As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public lcapplicationid As Integer
        
        ''' <summary>
        ''' IsNullable applies when the message is written by XmlSerializer. In that case a Nothing
        ''' string is sent as an explicit nil element instead of being left out of the body.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public LCNumberType As String
        
        ''' <summary>
        ''' The amendment date travels as a String. Nothing here parses or formats it, so the
        ''' caller's text goes out unchanged and the caller alone decides its format.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=4),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public uxAmendmentDate As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=5)>  _
        Public orgelementID As Integer
        
        ''' <summary>
        ''' RequestStatus is an Integer here, while the fund transfer requests declare a field of
        ''' the same name as String. Code that fills both kinds of request must convert between the
        ''' two types.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=6)>  _
        Public RequestStatus As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=7),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public remark As String
        
        ''' <summary>
        ''' RequestType is a value type, so it can never be nil on the wire. If it is left unset it
        ''' is sent as 0, just like the other Integer fields.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=8)>  _
        Public RequestType As Integer
        
        ''' <summary>
        ''' This constructor lets the serializer create an empty instance on receipt and lets
        ''' callers set fields one at a time. Integer fields start at 0 and String fields start at
        ''' Nothing until they are assigned.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The parameters are listed in the same sequence as the Order values, so a positional call
        ''' lines up with the wire order. Several neighbouring parameters share a type, for example
        ''' the trailing Integer, String, Integer trio. Swapping two of them still compiles but
        ''' sends each value under the wrong element, so named arguments are the safer choice.
        ''' </summary>
        Public Sub New(ByVal UserID As Integer, ByVal AccountId As Integer, ByVal lcapplicationid As Integer, ByVal LCNumberType As String, ByVal uxAmendmentDate As String, ByVal orgelementID As Integer, ByVal RequestStatus As Integer, ByVal remark As String, ByVal RequestType As Integer)
            MyBase.New
            ' Visual Basic names are case-insensitive, so each parameter hides the field of the
            ' same name. The Me qualifier is what directs each assignment to the field instead of
            ' back to the parameter.
            Me.UserID = UserID
            Me.AccountId = AccountId
            Me.lcapplicationid = lcapplicationid
            Me.LCNumberType = LCNumberType
            Me.uxAmendmentDate = uxAmendmentDate
            Me.orgelementID = orgelementID
            Me.RequestStatus = RequestStatus
            Me.remark = remark
            Me.RequestType = RequestType
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Save_LCAmendmentResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class Save_LCAmendmentResponse
        
        ''' <summary>
        ''' The reply arrives in a Save_LCAmendmentResponse wrapper, and its single Integer child
        ''' element is copied into this field. Nothing in this class interprets the number.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public Save_LCAmendmentResult As Integer
        
        ''' <summary>
        ''' When a reply is deserialized, the instance is created first and its field is filled
        ''' afterwards. Until then Save_LCAmendmentResult holds 0.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' This constructor builds a response object directly, for example in tests, without going
        ''' through deserialization.
        ''' </summary>
        Public Sub New(ByVal Save_LCAmendmentResult As Integer)
            MyBase.New
            Me.Save_LCAmendmentResult = Save_LCAmendmentResult
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetRangeCheckbook_IBL", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetRangeCheckbook_IBLRequest
        
        ''' <summary>
        ''' The request carries only two Integers, AccountID at Order 0 and orgElementId at Order 1.
        ''' Neither can be Nothing, and an unset field is sent as 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public AccountID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public orgElementId As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Arguments are copied into the fields of the same name. Me is needed because each
        ''' parameter hides its field.
        ''' </summary>
        Public Sub New(ByVal AccountID As Integer, ByVal orgElementId As Integer)
            MyBase.New
            Me.AccountID = AccountID
            Me.orgElementId = orgElementId
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetRangeCheckbook_IBLResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetRangeCheckbook_IBLResponse
        
        ''' <summary>
        ''' The result is a whole DataSet, so one reply can carry several tables together with their
        ''' schema. Because IsNullable is set, the field can end up Nothing, and callers should
        ''' check for that before reading Tables.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetRangeCheckbook_IBLResult As System.Data.DataSet
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' This constructor stores the DataSet reference it is given; nothing here clones the
        ''' DataSet or checks it.
        ''' </summary>
        Public Sub New(ByVal GetRangeCheckbook_IBLResult As System.Data.DataSet)
            MyBase.New
            Me.GetRangeCheckbook_IBLResult = GetRangeCheckbook_IBLResult
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SaveStopPaymentRequest_IBL", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class SaveStopPaymentRequest_IBLRequest
        
        ''' <summary>
        ''' With 17 body members, Order 0 to 16, this is the largest request in the group. Every
        ''' member is always sent. Single-cheque fields (chequeNo, chqueDate, issuedTo, amount)
        ''' travel alongside range fields (fromRange, toRange, ChequeNumbersInRange). Nothing here
        ''' checks which set is filled.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public loginId As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public orgElementId As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public AccountId As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3)>  _
        Public chequeNo As Integer
        
        ''' <summary>
        ''' chqueDate is a Date value type, so it cannot be omitted or sent as nil. If it is never
        ''' assigned, the default Date value goes out. The element name keeps the field's spelling,
        ''' chqueDate.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=4)>  _
        Public chqueDate As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=5),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public issuedTo As String
        
        ''' <summary>
        ''' amount is a Decimal, so the value is sent as exact decimal text with no binary rounding.
        ''' The fund transfer requests, by contrast, carry their amounts as Strings.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=6)>  _
        Public amount As Decimal
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=7),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public remarks As String
        
        ''' <summary>
        ''' ChequeBookNumber is an Integer, while ChequeBookDetailId at Order 15 is a String. The
        ''' types must not be mixed up when these fields are filled from the same source.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=8)>  _
        Public ChequeBookNumber As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=9)>  _
        Public ChoiceNo As Integer
        
        ''' <summary>
        ''' chequeNumbers is a single String. Any list of cheque numbers has to be packed into it by
        ''' the caller, and nothing here splits or validates the contents.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=10),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public chequeNumbers As String
        
        ''' <summary>
        ''' fromRange and toRange are plain Strings, so no numeric comparison happens in this class.
        ''' A bound given as text such as "100" versus "99" reaches the service exactly as typed.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=11),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public fromRange As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=12),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public toRange As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=13),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public RangeRemark As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=14),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public ChequeNumbersInRange As String
        
        ''' <summary>
        ''' This ChequeBookDetailId has the same String type as the only field of
        ''' GetCheckDetailIDRequest, so a value held for one request can be passed to the other
        ''' without conversion.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=15),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public ChequeBookDetailId As String
        
        ''' <summary>
        ''' ChooseOption at Order 16 is the last element in the body. Like every Integer member it
        ''' is sent as 0 when left unset.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=16)>  _
        Public ChooseOption As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The 17 parameters follow the Order sequence. Six consecutive String parameters run from
        ''' chequeNumbers to ChequeBookDetailId, so a positional call that swaps two of them
        ''' compiles silently and puts text in the wrong elements. Named arguments guard against
        ''' this.
        ''' </summary>
        Public Sub New(ByVal loginId As Integer, ByVal orgElementId As Integer, ByVal AccountId As Integer, ByVal chequeNo As Integer, ByVal chqueDate As Date, ByVal issuedTo As String, ByVal amount As Decimal, ByVal remarks As String, ByVal ChequeBookNumber As Integer, ByVal ChoiceNo As Integer, ByVal chequeNumbers As String, ByVal fromRange As String, ByVal toRange As String, ByVal RangeRemark As String, ByVal ChequeNumbersInRange As String, ByVal ChequeBookDetailId As String, ByVal ChooseOption As Integer)
            MyBase.New
            Me.loginId = loginId
            Me.orgElementId = orgElementId
            Me.AccountId = AccountId
            Me.chequeNo = chequeNo
            ' chqueDate is copied by value, so later changes to the caller's variable do not reach
            ' this request.
            Me.chqueDate = chqueDate
            Me.issuedTo = issuedTo
            Me.amount = amount
            Me.remarks = remarks
            Me.ChequeBookNumber = ChequeBookNumber
            Me.ChoiceNo = ChoiceNo
            Me.chequeNumbers = chequeNumbers
            Me.fromRange = fromRange
            Me.toRange = toRange
            Me.RangeRemark = RangeRemark
            Me.ChequeNumbersInRange = ChequeNumbersInRange
            Me.ChequeBookDetailId = ChequeBookDetailId
            Me.ChooseOption = ChooseOption
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SaveStopPaymentRequest_IBLResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class SaveStopPaymentRequest_IBLResponse
        
        ''' <summary>
        ''' The stop-payment save reply is a single Integer, read from inside the
        ''' SaveStopPaymentRequest_IBLResponse wrapper. It is 0 until deserialization assigns it.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public SaveStopPaymentRequest_IBLResult As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' This constructor only stores the given result, for callers that build a response without
        ''' a service call.
        ''' </summary>
        Public Sub New(ByVal SaveStopPaymentRequest_IBLResult As Integer)
            MyBase.New
            Me.SaveStopPaymentRequest_IBLResult = SaveStopPaymentRequest_IBLResult
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetCheckDetailID", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetCheckDetailIDRequest
        
        ''' <summary>
        ''' This is the one body member of the request, a String at Order 0. A Nothing value is
        ''' written as a nil element when XmlSerializer formatting is in use.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public ChequeBookDetailId As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Me is required because the parameter, named identically, hides the field.
        ''' </summary>
        Public Sub New(ByVal ChequeBookDetailId As String)
            MyBase.New
            Me.ChequeBookDetailId = ChequeBookDetailId
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetCheckDetailIDResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetCheckDetailIDResponse
        
        ''' <summary>
        ''' The lookup result is a DataSet that may be Nothing when the reply marks the element nil.
        ''' Callers need to check before walking its tables or rows.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetCheckDetailIDResult As System.Data.DataSet
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetCheckDetailIDResult As System.Data.DataSet)
            MyBase.New
            Me.GetCheckDetailIDResult = GetCheckDetailIDResult
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetLCAmendmentRequestDetails", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetLCAmendmentRequestDetailsRequest
        
        ''' <summary>
        ''' request_Id is an Integer. GetStopPaymentDetails_IBLRequest keys its lookup with a String
        ''' ReqID, so code feeding both requests from one id must convert it for one of them.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public request_Id As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' This constructor assigns the single field; the parameterless form above leaves it at 0.
        ''' </summary>
        Public Sub New(ByVal request_Id As Integer)
            MyBase.New
            Me.request_Id = request_Id
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetLCAmendmentRequestDetailsResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetLCAmendmentRequestDetailsResponse
        
        ''' <summary>
        ''' The details arrive as a DataSet. Its table layout comes from the service, and this class
        ''' only holds the reference.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetLCAmendmentRequestDetailsResult As System.Data.DataSet
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetLCAmendmentRequestDetailsResult As System.Data.DataSet)
            MyBase.New
            Me.GetLCAmendmentRequestDetailsResult = GetLCAmendmentRequestDetailsResult
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetStopPaymentDetails_IBL", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetStopPaymentDetails_IBLRequest
        
        ''' <summary>
        ''' ReqID is a String here, while GetStopPaymentDetails_RangeOfCheckRequest uses an Integer
        ''' requestid. A Nothing ReqID is sent as a nil element rather than an empty one.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public ReqID As String
        
        ''' <summary>
        ''' Mode and AccountId are value types that always appear in the message, as 0 when unset.
        ''' Nothing in this class restricts Mode to particular values.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public Mode As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public AccountId As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Parameters run ReqID, Mode, AccountId, matching Order 0 to 2. Mode and AccountId are
        ''' both Integers, so swapping them compiles without warning.
        ''' </summary>
        Public Sub New(ByVal ReqID As String, ByVal Mode As Integer, ByVal AccountId As Integer)
            MyBase.New
            Me.ReqID = ReqID
            Me.Mode = Mode
            Me.AccountId = AccountId
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetStopPaymentDetails_IBLResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetStopPaymentDetails_IBLResponse
        
        ''' <summary>
        ''' The stop-payment details come back as a nullable DataSet, so the same Nothing check
        ''' applies before any table access.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetStopPaymentDetails_IBLResult As System.Data.DataSet
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetStopPaymentDetails_IBLResult As System.Data.DataSet)
            MyBase.New
            Me.GetStopPaymentDetails_IBLResult = GetStopPaymentDetails_IBLResult
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetStopPaymentDetails_RangeOfCheck", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetStopPaymentDetails_RangeOfCheckRequest
        
        ''' <summary>
        ''' This request sends a single Integer, requestid at Order 0, so the wrapper never carries
        ''' a nil element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public requestid As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal requestid As Integer)
            MyBase.New
            Me.requestid = requestid
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetStopPaymentDetails_RangeOfCheckResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetStopPaymentDetails_RangeOfCheckResponse
        
        ''' <summary>
        ''' Range details are returned as a DataSet. Only the reference is stored, and no copy is
        ''' made.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetStopPaymentDetails_RangeOfCheckResult As System.Data.DataSet
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetStopPaymentDetails_RangeOfCheckResult As System.Data.DataSet)
            MyBase.New
            Me.GetStopPaymentDetails_RangeOfCheckResult = GetStopPaymentDetails_RangeOfCheckResult
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SaveIntraBankFundTransfer", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class SaveIntraBankFundTransferRequest
        
        ''' <summary>
        ''' The intra-bank transfer request sends 12 members, Order 0 to 11. Unlike
        ''' Save_LCAmendmentRequest, it declares RequestStatus and RequestType as Strings, so those
        ''' can be sent as nil while the Integer members cannot.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public AccountId As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public userid As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public orgelementid As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public RequestStatus As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=4),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public RequestType As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=5)>  _
        Public FundTransferType As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=6),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public uxBenAccNo As String
        
        ''' <summary>
        ''' uxAmount is a String, unlike the Decimal amount in the stop-payment request. The
        ''' caller's text is sent as is, so any conversion from a number, and the decimal separator
        ''' that conversion uses, happens before this field is set.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=7),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public uxAmount As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=8),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public uxRemarks As String
        
        ''' <summary>
        ''' FromAccountNumber is a String, while AccountId at Order 0 is an Integer. Both are sent
        ''' on every request, and nothing here checks that they agree.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=9),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public FromAccountNumber As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=10)>  _
        Public FromOrgElementId As Integer
        
        ''' <summary>
        ''' ToOrgElementId appears only in the intra-bank request. The inter-bank request has no
        ''' such member and carries bank and branch fields in its place.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=11)>  _
        Public ToOrgElementId As Integer
        
        ''' <summary>
        ''' A parameterless instance has every String member set to Nothing, so each one would go
        ''' out as a nil element if sent without assignment.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The 12 parameters follow wire order. Several Integer groups and String groups sit next
        ''' to each other, and a positional slip among them compiles and changes the message
        ''' silently.
        ''' </summary>
        Public Sub New(ByVal AccountId As Integer, ByVal userid As Integer, ByVal orgelementid As Integer, ByVal RequestStatus As String, ByVal RequestType As String, ByVal FundTransferType As Integer, ByVal uxBenAccNo As String, ByVal uxAmount As String, ByVal uxRemarks As String, ByVal FromAccountNumber As String, ByVal FromOrgElementId As Integer, ByVal ToOrgElementId As Integer)
            MyBase.New
            Me.AccountId = AccountId
            Me.userid = userid
            Me.orgelementid = orgelementid
            Me.RequestStatus = RequestStatus
            Me.RequestType = RequestType
            Me.FundTransferType = FundTransferType
            Me.uxBenAccNo = uxBenAccNo
            Me.uxAmount = uxAmount
            Me.uxRemarks = uxRemarks
            Me.FromAccountNumber = FromAccountNumber
            Me.FromOrgElementId = FromOrgElementId
            Me.ToOrgElementId = ToOrgElementId
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SaveIntraBankFundTransferResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class SaveIntraBankFundTransferResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public SaveIntraBankFundTransferResult As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal SaveIntraBankFundTransferResult As Integer)
            MyBase.New
            Me.SaveIntraBankFundTransferResult = SaveIntraBankFundTransferResult
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SaveInterBankFundTransfer", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class SaveInterBankFundTransferRequest
        
        ''' <summary>
        ''' The inter-bank request has 15 members, Order 0 to 14. It shares its first six members
        ''' with the intra-bank request, then adds bank and branch before the beneficiary fields, so
        ''' every later member sits at a higher Order than in the intra-bank request.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public AccountId As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public userid As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public orgelementid As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public RequestStatus As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=4),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public RequestType As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=5)>  _
        Public FundTransferType As Integer
        
        ''' <summary>
        ''' bank and branch, at Order 6 and 7, are sent together with bankname and branchname at
        ''' Order 13 and 14. This class keeps no link between an id and its name, so the caller has
        ''' to fill them consistently.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=6),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public bank As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=7),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public branch As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=8),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public uxBenAccNo As String
        
        ''' <summary>
        ''' As in the intra-bank request, the amount travels as caller-formatted text and is not
        ''' parsed or checked here.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=9),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public uxAmount As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=10),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public uxRemarks As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=11),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public FromAccountNumber As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=12)>  _
        Public FromOrgElementId As Integer
        
        ''' <summary>
        ''' bankname and branchname come last in the body, after FromOrgElementId at Order 12.
        ''' Inserting a new member before them would shift their Order values.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=13),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public bankname As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=14),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public branchname As String
        
        ''' <summary>
        ''' This constructor leaves all eleven String members at Nothing and all four Integer
        ''' members at 0.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The parameter list mirrors Order 0 to 14. It contains long runs of String parameters,
        ''' such as bank through FromAccountNumber, so named arguments are the safe way to call it.
        ''' </summary>
        Public Sub New(ByVal AccountId As Integer, ByVal userid As Integer, ByVal orgelementid As Integer, ByVal RequestStatus As String, ByVal RequestType As String, ByVal FundTransferType As Integer, ByVal bank As String, ByVal branch As String, ByVal uxBenAccNo As String, ByVal uxAmount As String, ByVal uxRemarks As String, ByVal FromAccountNumber As String, ByVal FromOrgElementId As Integer, ByVal bankname As String, ByVal branchname As String)
            MyBase.New
            Me.AccountId = AccountId
            Me.userid = userid
            Me.orgelementid = orgelementid
            Me.RequestStatus = RequestStatus
            Me.RequestType = RequestType
            Me.FundTransferType = FundTransferType
            Me.bank = bank
            Me.branch = branch
            Me.uxBenAccNo = uxBenAccNo
            Me.uxAmount = uxAmount
            Me.uxRemarks = uxRemarks
            Me.FromAccountNumber = FromAccountNumber
            Me.FromOrgElementId = FromOrgElementId
            Me.bankname = bankname
            Me.branchname = branchname
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SaveInterBankFundTransferResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class SaveInterBankFundTransferResponse
        
        ''' <summary>
        ''' The inter-bank transfer reply is one Integer, which stays 0 until the response is
        ''' deserialized.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public SaveInterBankFundTransferResult As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal SaveInterBankFundTransferResult As Integer)
            MyBase.New
            Me.SaveInterBankFundTransferResult = SaveInterBankFundTransferResult
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="BindBank_FT", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class BindBank_FTRequest
        
        ''' <summary>
        ''' This request takes only orgelementid, so every call sends a single Integer element
        ''' inside the BindBank_FT wrapper.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public orgelementid As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The argument is assigned through Me because the parameter hides the field of the same
        ''' name.
        ''' </summary>
        Public Sub New(ByVal orgelementid As Integer)
            MyBase.New
            Me.orgelementid = orgelementid
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="BindBank_FTResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class BindBank_FTResponse
        
        ''' <summary>
        ''' The bank list comes back as a DataSet that can be Nothing. Code that binds it to a list
        ''' control should check for that first.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public BindBank_FTResult As System.Data.DataSet
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal BindBank_FTResult As System.Data.DataSet)
            MyBase.New
            Me.BindBank_FTResult = BindBank_FTResult
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="BindBranches_FT", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class BindBranches_FTRequest
        
        ''' <summary>
        ''' bankid is a String, even though orgelementid beside it is an Integer. A numeric id held
        ''' by the caller must be converted to text before it is assigned here.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public orgelementid As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public bankid As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The arguments are orgelementid then bankid, matching Order 0 and 1. Because their types
        ''' differ, swapping them fails to compile instead of passing unnoticed.
        ''' </summary>
        Public Sub New(ByVal orgelementid As Integer, ByVal bankid As String)
            MyBase.New
            Me.orgelementid = orgelementid
            Me.bankid = bankid
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="BindBranches_FTResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class BindBranches_FTResponse
        
        ''' <summary>
        ''' The branch list is returned as a nullable DataSet. Its table layout comes from the
        ''' service, and this class does not check it.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public BindBranches_FTResult As System.Data.DataSet
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' This constructor stores the given DataSet reference directly, as every response
        ''' constructor in this namespace does.
        ''' </summary>
        Public Sub New(ByVal BindBranches_FTResult As System.Data.DataSet)
            MyBase.New
            Me.BindBranches_FTResult = BindBranches_FTResult
        End Sub
    End Class
End Namespace
