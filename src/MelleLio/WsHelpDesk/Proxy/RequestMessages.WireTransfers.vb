' Defines the SOAP message contracts that a WCF client sends to and reads back from a web service
' for fund transfers, SWIFT requests, wire transfer details, currency and BG type lists, cheque
' book checks, SG applications and LC details. Each operation is a pair of classes. The request's
' public fields become child elements of a wrapper element named after the operation. The response
' holds one field with the reply, either an Integer or a DataSet. All wrapper and body elements
' share one XML namespace, and each member's Order value sets where its element sits inside the
' wrapper. The classes hold no logic and share no state: a caller fills a request through a
' constructor, WCF serializes it, and the matching response class is filled from the reply.
Namespace MelleLio.WsHelpDesk.Proxy
    
    ''' <summary>
    ''' IsWrapped:=True puts all body members inside a single getfundtransfer_IBL element. That
    ''' wrapper name and namespace must match what the service expects, or it will not recognize the
    ''' message. For example, New(42) goes out as a getfundtransfer_IBL element holding one
    ''' Request_Id element whose text is 42.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="getfundtransfer_IBL", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class getfundtransfer_IBLRequest
        
        ''' <summary>
        ''' The element name is taken from the field name exactly, including the underscore and the
        ''' case, so renaming the field renames the element on the wire.
        ''' Get_WireTransferDetailsRequest spells its identifier RequestId, so each contract keeps
        ''' its own spelling.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public Request_Id As Integer
        
        ''' <summary>
        ''' Leaves Request_Id at 0. A caller using this constructor must set the field, because an
        ''' unset Integer is sent as 0 and the service cannot tell that from an id that really is
        ''' zero.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Copies the argument unchanged, with no range or sign check, so a negative id is sent as
        ''' given.
        ''' </summary>
        Public Sub New(ByVal Request_Id As Integer)
            MyBase.New
            Me.Request_Id = Request_Id
        End Sub
    End Class
    
    ''' <summary>
    ''' The wrapper name is the operation name plus Response, and WCF matches the reply's wrapper
    ''' element against it when it reads the result.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="getfundtransfer_IBLResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class getfundtransfer_IBLResponse
        
        ''' <summary>
        ''' IsNullable:=True means that, when this contract is serialized with XmlSerializer,
        ''' Nothing travels as an element marked xsi:nil instead of being left out. An incoming nil
        ''' gives Nothing here, so callers should check for Nothing before reading tables. The
        ''' DataSet's tables and columns are whatever the service put in it; this class does not fix
        ''' their shape.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true),  _
         System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public getfundtransfer_IBLResult As System.Data.DataSet
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal getfundtransfer_IBLResult As System.Data.DataSet)
            MyBase.New
            Me.getfundtransfer_IBLResult = getfundtransfer_IBLResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Carries one SWIFT request to the SaveSwiftRequest operation as 27 body elements, Order 0
    ''' through 26. The class name adds Request to the operation name, but the wrapper uses the
    ''' operation name alone, and the wrapper is what the service sees.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SaveSwiftRequest", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SaveSwiftRequestRequest
        
        ''' <summary>
        ''' The five Integer members at Order 0 to 4 are value types and are always sent; none can
        ''' be left out. An unset one goes out as 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public loginid As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public AccountId As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public OrgElementId As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3)>  _
        Public RequestStatusId As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=4)>  _
        Public RequestType As Integer
        
        ''' <summary>
        ''' SwiftDate is a String, not a Date, so the contract applies no date format or validation.
        ''' Whatever text the caller supplies is sent as is, and the service must parse it.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=5),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public SwiftDate As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=6),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public RemittersName As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=7),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public RemittersAddress As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=8),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public ContactName As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=9),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public PhoneNumber As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=10),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Email As String
        
        ''' <summary>
        ''' AmountOfTransfer and TransferAmount (Order 13) are Decimals sent independently. Nothing
        ''' here derives one from the other or from Fee, so the caller must supply values that
        ''' agree. For example, passing 100 and 95 sends exactly 100 and 95.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=11)>  _
        Public AmountOfTransfer As Decimal
        
        ''' <summary>
        ''' Fee is a String between two Decimal members. It is not checked as a number and keeps
        ''' whatever formatting the caller gives it, such as a thousands separator.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=12),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Fee As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=13)>  _
        Public TransferAmount As Decimal
        
        ''' <summary>
        ''' CurrencyId is a numeric id. This class does not check it against the list BindCurrency
        ''' returns or any other list.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=14)>  _
        Public CurrencyId As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=15),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public IntermediaryBank As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=16),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public SwiftBICCode As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=17),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public BeneficiaryBankAcNo As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=18),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public BeneficiaryName As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=19),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public BeneficiaryBank As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=20),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public BeneficiaryAcNo As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=21),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Swift_Mandatory As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=22),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public BeneficiaryBankAdd As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=23),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public DestinationCountry As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=24),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public BankIdentifier As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=25),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public PaymentDetails As String
        
        ''' <summary>
        ''' IsChargesBy holds the last Order value, 26. A member added after it needs the next Order
        ''' number and a matching constructor parameter, and the service must accept the new element
        ''' in that position.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=26),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public IsChargesBy As String
        
        ''' <summary>
        ''' Leaves the 19 strings as Nothing and the Integers and Decimals at 0. Sent like that,
        ''' each string becomes a nil element and each number a literal zero.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Parameters follow the same sequence as the Order values. With 19 String parameters,
        ''' swapping two positional arguments still compiles and sends each value under the wrong
        ''' element. Named arguments guard against that.
        ''' </summary>
        Public Sub New(ByVal loginid As Integer, ByVal AccountId As Integer, ByVal OrgElementId As Integer, ByVal RequestStatusId As Integer, ByVal RequestType As Integer, ByVal SwiftDate As String, ByVal RemittersName As String, ByVal RemittersAddress As String, ByVal ContactName As String, ByVal PhoneNumber As String, ByVal Email As String, ByVal AmountOfTransfer As Decimal, ByVal Fee As String, ByVal TransferAmount As Decimal, ByVal CurrencyId As Integer, ByVal IntermediaryBank As String, ByVal SwiftBICCode As String, ByVal BeneficiaryBankAcNo As String, ByVal BeneficiaryName As String, ByVal BeneficiaryBank As String, ByVal BeneficiaryAcNo As String, ByVal Swift_Mandatory As String, ByVal BeneficiaryBankAdd As String, ByVal DestinationCountry As String, ByVal BankIdentifier As String, ByVal PaymentDetails As String, ByVal IsChargesBy As String)
            MyBase.New
            ' Each value is assigned as given, with no trimming, null check or validation, so
            ' Nothing strings and zero ids pass straight into the message.
            Me.loginid = loginid
            Me.AccountId = AccountId
            Me.OrgElementId = OrgElementId
            Me.RequestStatusId = RequestStatusId
            Me.RequestType = RequestType
            Me.SwiftDate = SwiftDate
            Me.RemittersName = RemittersName
            Me.RemittersAddress = RemittersAddress
            Me.ContactName = ContactName
            Me.PhoneNumber = PhoneNumber
            Me.Email = Email
            Me.AmountOfTransfer = AmountOfTransfer
            Me.Fee = Fee
            Me.TransferAmount = TransferAmount
            Me.CurrencyId = CurrencyId
            Me.IntermediaryBank = IntermediaryBank
            Me.SwiftBICCode = SwiftBICCode
            Me.BeneficiaryBankAcNo = BeneficiaryBankAcNo
            Me.BeneficiaryName = BeneficiaryName
            Me.BeneficiaryBank = BeneficiaryBank
            Me.BeneficiaryAcNo = BeneficiaryAcNo
            Me.Swift_Mandatory = Swift_Mandatory
            Me.BeneficiaryBankAdd = BeneficiaryBankAdd
            Me.DestinationCountry = DestinationCountry
            Me.BankIdentifier = BankIdentifier
            Me.PaymentDetails = PaymentDetails
            Me.IsChargesBy = IsChargesBy
        End Sub
    End Class
    
    ''' <summary>
    ''' The reply is one Integer, and this class gives it no meaning. Because Integer cannot be
    ''' Nothing, code reading it cannot tell a zero result from an unset field.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SaveSwiftRequestResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SaveSwiftRequestResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public SaveSwiftRequestResult As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal SaveSwiftRequestResult As Integer)
            MyBase.New
            Me.SaveSwiftRequestResult = SaveSwiftRequestResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Asks the Get_WireTransferDetails operation for one record by RequestId. The wrapper keeps
    ''' the operation's underscore and mixed case exactly, because XML element names are matched
    ''' case-sensitively.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Get_WireTransferDetails", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class Get_WireTransferDetailsRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public RequestId As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal RequestId As Integer)
            MyBase.New
            Me.RequestId = RequestId
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Get_WireTransferDetailsResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class Get_WireTransferDetailsResponse
        
        ''' <summary>
        ''' The details come back as a DataSet that may be Nothing when the service sends a nil
        ''' element. Callers must check for that and for an empty table before reading rows.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Get_WireTransferDetailsResult As System.Data.DataSet
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Get_WireTransferDetailsResult As System.Data.DataSet)
            MyBase.New
            Me.Get_WireTransferDetailsResult = Get_WireTransferDetailsResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Has no body members, so the message body is an empty BindCurrency wrapper element. The
    ''' operation takes no input, and only the wrapper name selects it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="BindCurrency", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class BindCurrencyRequest
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="BindCurrencyResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class BindCurrencyResponse
        
        ''' <summary>
        ''' The currency list arrives as a DataSet. Any column the caller reads must exist in what
        ''' the service returns, since nothing here declares the columns.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true),  _
         System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public BindCurrencyResult As System.Data.DataSet
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal BindCurrencyResult As System.Data.DataSet)
            MyBase.New
            Me.BindCurrencyResult = BindCurrencyResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Sends AccountId then orgelementid at Order 0 and 1. The lower-case orgelementid here differs
    ''' from OrgElementId in the SWIFT request, so the element names differ by case, and each must
    ''' stay as the service spells it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CheckChequeBookExistorNot", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class CheckChequeBookExistorNotRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public AccountId As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public orgelementid As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal AccountId As Integer, ByVal orgelementid As Integer)
            MyBase.New
            Me.AccountId = AccountId
            Me.orgelementid = orgelementid
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CheckChequeBookExistorNotResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class CheckChequeBookExistorNotResponse
        
        ''' <summary>
        ''' The result is a DataSet rather than a Boolean. This class does not interpret it, so the
        ''' caller decides the answer from the returned tables.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public CheckChequeBookExistorNotResult As System.Data.DataSet
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal CheckChequeBookExistorNotResult As System.Data.DataSet)
            MyBase.New
            Me.CheckChequeBookExistorNotResult = CheckChequeBookExistorNotResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Takes only orgelementid. If the caller leaves it unset, the service receives 0.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="BindBgType", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class BindBgTypeRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public orgelementid As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal orgelementid As Integer)
            MyBase.New
            Me.orgelementid = orgelementid
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="BindBgTypeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class BindBgTypeResponse
        
        ''' <summary>
        ''' A nil reply element deserializes to Nothing, the same as the other DataSet results in
        ''' this file.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public BindBgTypeResult As System.Data.DataSet
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal BindBgTypeResult As System.Data.DataSet)
            MyBase.New
            Me.BindBgTypeResult = BindBgTypeResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Sends one SG application to the SaveSGApplication operation as 29 body elements, Order 0
    ''' through 28, mixing Strings with one Date, one Decimal and five Integers. The reply is the
    ''' Integer in SaveSGApplicationResponse.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SaveSGApplication", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SaveSGApplicationRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public AccountId As Integer
        
        ''' <summary>
        ''' Id is sent next to AccountId as a plain Integer. This class gives its value no meaning,
        ''' so any rule about 0 or existing ids lies with the service.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public Id As Integer
        
        ''' <summary>
        ''' The three uxRBIs members here and the three uxTXTIs members at Order 24 to 26 are all
        ''' Strings sent independently. Nothing in this class ties a uxRBIs value to its uxTXTIs
        ''' partner or checks that they agree.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public uxRBIsCollectionBillNo As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public uxRBIsLetterOfCredit As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=4),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public uxRBIsOtherRefNo As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=5),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public uxApplicantName As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=6),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public uxApplicantAddress As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=7),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public uxApplicantAccNo As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=8),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public uxCustomerRefNo As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=9),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public uxApplicantContactNo As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=10),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public uxShipperName As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=11),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public uxConsigneeName As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=12),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public uxConsigneeAddress As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=13),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public uxBillOfLadingNo As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=14),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public uxVesselName As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=15),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public uxVoyageFlightNo As String
        
        ''' <summary>
        ''' uxShipmentDate is a Date value type with no IsNullable setting, so it is always sent.
        ''' Left unset, it carries Date's default value, midnight on day one of year 1, which the
        ''' service receives as an ordinary date.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=16)>  _
        Public uxShipmentDate As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=17),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public uxShippingCompanyName As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=18),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public uxGoodsDescription As String
        
        ''' <summary>
        ''' Quantity is an Integer and the amount at Order 20 is a Decimal. The currency at Order 21
        ''' is a String, unlike the Integer CurrencyId used in the SWIFT request, so the two
        ''' contracts identify currencies differently.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=19)>  _
        Public uxGoodsQty As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=20)>  _
        Public uxGoodsAmount As Decimal
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=21),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public uxGoodsCurrencySelectedValue As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=22),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public uxPlaceOfLoading As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=23),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public uxPlaceOfDischarge As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=24),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public uxTXTIsCollectionBillNo As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=25),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public uxTXTIsLetterOfCredit As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=26),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public uxTXTIsOtherRefNo As String
        
        ''' <summary>
        ''' UserId and orgelementid come last, at Order 27 and 28. Like every Integer here, they go
        ''' out as 0 if not set.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=27)>  _
        Public UserId As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=28)>  _
        Public orgelementid As Integer
        
        ''' <summary>
        ''' Leaves all 22 strings as Nothing, the numbers at 0 and uxShipmentDate at Date's default
        ''' value. All of them are sent as they stand.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Parameters follow the Order values. Twenty-two of them are Strings, so positional
        ''' arguments that are out of place compile silently and land in the wrong elements. Named
        ''' arguments avoid that.
        ''' </summary>
        Public Sub New(ByVal AccountId As Integer, ByVal Id As Integer, ByVal uxRBIsCollectionBillNo As String, ByVal uxRBIsLetterOfCredit As String, ByVal uxRBIsOtherRefNo As String, ByVal uxApplicantName As String, ByVal uxApplicantAddress As String, ByVal uxApplicantAccNo As String, ByVal uxCustomerRefNo As String, ByVal uxApplicantContactNo As String, ByVal uxShipperName As String, ByVal uxConsigneeName As String, ByVal uxConsigneeAddress As String, ByVal uxBillOfLadingNo As String, ByVal uxVesselName As String, ByVal uxVoyageFlightNo As String, ByVal uxShipmentDate As Date, ByVal uxShippingCompanyName As String, ByVal uxGoodsDescription As String, ByVal uxGoodsQty As Integer, ByVal uxGoodsAmount As Decimal, ByVal uxGoodsCurrencySelectedValue As String, ByVal uxPlaceOfLoading As String, ByVal uxPlaceOfDischarge As String, ByVal uxTXTIsCollectionBillNo As String, ByVal uxTXTIsLetterOfCredit As String, ByVal uxTXTIsOtherRefNo As String, ByVal UserId As Integer, ByVal orgelementid As Integer)
            MyBase.New
            ' Each field is assigned straight from its parameter, with no validation, so empty
            ' strings, Nothing and zero reach the service unchanged.
            Me.AccountId = AccountId
            Me.Id = Id
            Me.uxRBIsCollectionBillNo = uxRBIsCollectionBillNo
            Me.uxRBIsLetterOfCredit = uxRBIsLetterOfCredit
            Me.uxRBIsOtherRefNo = uxRBIsOtherRefNo
            Me.uxApplicantName = uxApplicantName
            Me.uxApplicantAddress = uxApplicantAddress
            Me.uxApplicantAccNo = uxApplicantAccNo
            Me.uxCustomerRefNo = uxCustomerRefNo
            Me.uxApplicantContactNo = uxApplicantContactNo
            Me.uxShipperName = uxShipperName
            Me.uxConsigneeName = uxConsigneeName
            Me.uxConsigneeAddress = uxConsigneeAddress
            Me.uxBillOfLadingNo = uxBillOfLadingNo
            Me.uxVesselName = uxVesselName
            Me.uxVoyageFlightNo = uxVoyageFlightNo
            ' Date is a value type, so the field holds its own copy, and later changes to the
            ' caller's variable do not alter this message.
            Me.uxShipmentDate = uxShipmentDate
            Me.uxShippingCompanyName = uxShippingCompanyName
            Me.uxGoodsDescription = uxGoodsDescription
            Me.uxGoodsQty = uxGoodsQty
            Me.uxGoodsAmount = uxGoodsAmount
            Me.uxGoodsCurrencySelectedValue = uxGoodsCurrencySelectedValue
            Me.uxPlaceOfLoading = uxPlaceOfLoading
            Me.uxPlaceOfDischarge = uxPlaceOfDischarge
            Me.uxTXTIsCollectionBillNo = uxTXTIsCollectionBillNo
            Me.uxTXTIsLetterOfCredit = uxTXTIsLetterOfCredit
            Me.uxTXTIsOtherRefNo = uxTXTIsOtherRefNo
            Me.UserId = UserId
            Me.orgelementid = orgelementid
        End Sub
    End Class
    
    ''' <summary>
    ''' The save reply is a single Integer with no meaning given here. Zero cannot be told apart
    ''' from an unset field.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SaveSGApplicationResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SaveSGApplicationResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public SaveSGApplicationResult As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal SaveSGApplicationResult As Integer)
            MyBase.New
            Me.SaveSGApplicationResult = SaveSGApplicationResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Has the same two members and order as CheckChequeBookExistorNotRequest. Only the
    ''' SearchSGApplication wrapper name tells the service which operation to run.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SearchSGApplication", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SearchSGApplicationRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public AccountId As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public orgelementid As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal AccountId As Integer, ByVal orgelementid As Integer)
            MyBase.New
            Me.AccountId = AccountId
            Me.orgelementid = orgelementid
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SearchSGApplicationResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SearchSGApplicationResponse
        
        ''' <summary>
        ''' Search results arrive as a DataSet that may be Nothing. An empty search shows up only in
        ''' what the returned tables contain.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public SearchSGApplicationResult As System.Data.DataSet
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal SearchSGApplicationResult As System.Data.DataSet)
            MyBase.New
            Me.SearchSGApplicationResult = SearchSGApplicationResult
        End Sub
    End Class
    
    ''' <summary>
    ''' sgid is an Integer that selects one application, and orgelementid comes second at Order 1.
    ''' This class does not check that either value exists.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="LoadSGApplication", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class LoadSGApplicationRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public sgid As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public orgelementid As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal sgid As Integer, ByVal orgelementid As Integer)
            MyBase.New
            Me.sgid = sgid
            Me.orgelementid = orgelementid
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="LoadSGApplicationResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class LoadSGApplicationResponse
        
        ''' <summary>
        ''' The loaded application comes back as a DataSet. Its columns are whatever the service
        ''' returns, so code reading it by column name depends on the service side.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public LoadSGApplicationResult As System.Data.DataSet
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal LoadSGApplicationResult As System.Data.DataSet)
            MyBase.New
            Me.LoadSGApplicationResult = LoadSGApplicationResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Unlike the Integer ids elsewhere in this file, LCId is a nullable String. It may be sent as
    ''' nil or as empty text, and any characters, including leading zeros, are kept exactly as
    ''' given.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Load_LcDetails", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class Load_LcDetailsRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public LCId As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public orgelementid As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal LCId As String, ByVal orgelementid As Integer)
            MyBase.New
            Me.LCId = LCId
            Me.orgelementid = orgelementid
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Load_LcDetailsResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class Load_LcDetailsResponse
        
        ''' <summary>
        ''' LC details come back as a DataSet that may be Nothing when the service sends a nil
        ''' element. Callers must check for that before reading any table.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Load_LcDetailsResult As System.Data.DataSet
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Load_LcDetailsResult As System.Data.DataSet)
            MyBase.New
            Me.Load_LcDetailsResult = Load_LcDetailsResult
        End Sub
    End Class
End Namespace
