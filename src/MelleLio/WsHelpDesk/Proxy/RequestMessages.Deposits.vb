' Message shapes for deposit-related operations. Each pair is a request sent in a wrapper element
' named after the operation and a response wrapped in the operation name plus Response. The
' classes hold data only: a client fills a request, sends it, and reads the single result member
' from the response. Wrapper names, the namespace and the Order numbers define the wire format, so
' changing any of them breaks matching with the service even though the class still compiles.
' Where the operation name already ends in Request, the class name repeats the suffix while the
' wrapper keeps the plain operation name.
Imports System.ComponentModel
Imports System.Xml.Serialization
Imports System.ServiceModel


Namespace MelleLio.WsHelpDesk.Proxy
    
    ''' <summary>
    ''' Request of GetCurrencyAccount. For example, New GetCurrencyAccountRequest(5, 7) sends a
    ''' GetCurrencyAccount element whose children are AccountID 5 and then Orgelementid 7, following
    ''' their Order values.
    ''' </summary>
    <System.ServiceModel.MessageContractAttribute(WrapperName:="GetCurrencyAccount", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class GetCurrencyAccountRequest
        
        ''' <summary>
        ''' Both members are Integers, so neither can be nil, and any left unset go out as 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public AccountID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public Orgelementid As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The parameter order matches the Order values, so positional arguments line up with the
        ''' wire order.
        ''' </summary>
        Public Sub New(ByVal AccountID As Integer, ByVal Orgelementid As Integer)
            MyBase.New
            Me.AccountID = AccountID
            Me.Orgelementid = Orgelementid
        End Sub
    End Class
    
    ''' <summary>
    ''' Response of GetCurrencyAccount; the service's DataSet comes back in a single nillable
    ''' member.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetCurrencyAccountResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class GetCurrencyAccountResponse
        
        ''' <summary>
        ''' Holds Nothing when the reply has a nil element, so readers should check it before
        ''' touching any tables.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true), _
         System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public GetCurrencyAccountResult As System.Data.DataSet
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetCurrencyAccountResult As System.Data.DataSet)
            MyBase.New
            Me.GetCurrencyAccountResult = GetCurrencyAccountResult
        End Sub
    End Class
    
    ''' <summary>
    ''' The class name ends in RequestRequest because the operation itself is SavingChequeRequest;
    ''' the wrapper element uses only the operation name.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SavingChequeRequest", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class SavingChequeRequestRequest
        
        ''' <summary>
        ''' AccountNo is sent as text, so leading zeros and other formatting survive; Nothing goes
        ''' out as a nil element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0), _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public AccountNo As String
        
        ''' <summary>
        ''' NoOfChequeBook is an Integer with no range check here, so zero or negative values reach
        ''' the service as given.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public NoOfChequeBook As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal AccountNo As String, ByVal NoOfChequeBook As Integer)
            MyBase.New
            Me.AccountNo = AccountNo
            Me.NoOfChequeBook = NoOfChequeBook
        End Sub
    End Class
    
    ''' <summary>
    ''' Response of SavingChequeRequest. Its result is a string rather than a DataSet, and it is
    ''' read exactly as returned.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SavingChequeRequestResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class SavingChequeRequestResponse
        
        ''' <summary>
        ''' Nillable, so a missing result reads as Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true), _
         System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public SavingChequeRequestResult As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal SavingChequeRequestResult As String)
            MyBase.New
            Me.SavingChequeRequestResult = SavingChequeRequestResult
        End Sub
    End Class
    
    ''' <summary>
    ''' GetDepositeType takes no arguments. The request has no body members, so the message body is
    ''' just the empty GetDepositeType wrapper element.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetDepositeType", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class GetDepositeTypeRequest
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Response of GetDepositeType, carrying the service's DataSet in one nillable member.
    ''' </summary>
    <System.ServiceModel.MessageContractAttribute(WrapperName:="GetDepositeTypeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class GetDepositeTypeResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0), _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetDepositeTypeResult As System.Data.DataSet
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetDepositeTypeResult As System.Data.DataSet)
            MyBase.New
            Me.GetDepositeTypeResult = GetDepositeTypeResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Like GetDepositeTypeRequest, GetCurrencyType sends only its empty wrapper element.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetCurrencyType", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class GetCurrencyTypeRequest
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Response of GetCurrencyType; its DataSet reads as Nothing when the service sends nil.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetCurrencyTypeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class GetCurrencyTypeResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0), _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetCurrencyTypeResult As System.Data.DataSet
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetCurrencyTypeResult As System.Data.DataSet)
            MyBase.New
            Me.GetCurrencyTypeResult = GetCurrencyTypeResult
        End Sub
    End Class
    
    ''' <summary>
    ''' GetAccStatementFrequency also sends only an empty wrapper; its response below returns a
    ''' DataSet.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAccStatementFrequency", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class GetAccStatementFrequencyRequest
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAccStatementFrequencyResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class GetAccStatementFrequencyResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0), _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetAccStatementFrequencyResult As System.Data.DataSet
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetAccStatementFrequencyResult As System.Data.DataSet)
            MyBase.New
            Me.GetAccStatementFrequencyResult = GetAccStatementFrequencyResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request of SaveDepositeRequest, with thirteen body members numbered Order 0 through 12. They
    ''' are serialized in that sequence, so renumbering or reordering them changes the message the
    ''' service receives.
    ''' </summary>
    <System.ServiceModel.MessageContractAttribute(WrapperName:="SaveDepositeRequest", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class SaveDepositeRequestRequest
        
        ''' <summary>
        ''' Value-type members such as this one can never be nil. If the caller leaves one unset, it
        ''' still goes out, holding 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public LoginId As Integer
    
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public orgElementId As Integer
    
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public DepositeTypeId As Integer
    
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3)>  _
        Public CurrencyTypeId As Integer
    
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=4)>  _
        Public AccStatementFrequencyId As Integer
    
        ''' <summary>
        ''' Carried as a Short rather than a Boolean, so it is sent as a number and not as true or
        ''' false.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=5)>  _
        Public IsChequeBookRequired As Short
    
        ''' <summary>
        ''' Remarks and AccNoForDisplay are the only String members and the only nillable ones;
        ''' Nothing goes out as a nil element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true), _
         System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=6)>  _
        Public Remarks As String
    
        ''' <summary>
        ''' Decimal keeps the amount exact; for example, 1500.75 travels without the rounding a
        ''' binary floating-point type could add.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=7)>  _
        Public DepositAmount As Decimal
    
        ''' <summary>
        ''' Nothing here ties PeriodInMonths to ExpiryDate; both are sent exactly as set.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=8)>  _
        Public PeriodInMonths As Integer
    
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=9)>  _
        Public LinkCheckingAccountid As Integer
    
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=10), _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public AccNoForDisplay As String
    
        ''' <summary>
        ''' ExpiryDate is a Date value type, so an unset field is sent as the type's minimum value
        ''' rather than being omitted.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=11)>  _
        Public ExpiryDate As Date
    
        ''' <summary>
        ''' AccountID comes last in Order even though the other identifiers come first, and the
        ''' constructor follows the same sequence.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=12)>  _
        Public AccountID As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The thirteen parameters follow Order 0 to 12, so a call in this argument order fills the
        ''' message in wire order. Swapping two Integer arguments still compiles but puts the values
        ''' in the wrong elements.
        ''' </summary>
        Public Sub New(ByVal LoginId As Integer, ByVal orgElementId As Integer, ByVal DepositeTypeId As Integer, ByVal CurrencyTypeId As Integer, ByVal AccStatementFrequencyId As Integer, ByVal IsChequeBookRequired As Short, ByVal Remarks As String, ByVal DepositAmount As Decimal, ByVal PeriodInMonths As Integer, ByVal LinkCheckingAccountid As Integer, ByVal AccNoForDisplay As String, ByVal ExpiryDate As Date, ByVal AccountID As Integer)
            MyBase.New
            Me.LoginId = LoginId
            Me.orgElementId = orgElementId
            Me.DepositeTypeId = DepositeTypeId
            Me.CurrencyTypeId = CurrencyTypeId
            Me.AccStatementFrequencyId = AccStatementFrequencyId
            Me.IsChequeBookRequired = IsChequeBookRequired
            Me.Remarks = Remarks
            Me.DepositAmount = DepositAmount
            Me.PeriodInMonths = PeriodInMonths
            Me.LinkCheckingAccountid = LinkCheckingAccountid
            Me.AccNoForDisplay = AccNoForDisplay
            Me.ExpiryDate = ExpiryDate
            Me.AccountID = AccountID
        End Sub
    End Class
    
    ''' <summary>
    ''' Response of SaveDepositeRequest. Unlike the other responses here, its result is an Integer,
    ''' so it has no nil case, and a missing element leaves the field at 0.
    ''' </summary>
    <System.ServiceModel.MessageContractAttribute(WrapperName:="SaveDepositeRequestResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class SaveDepositeRequestResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public SaveDepositeRequestResult As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal SaveDepositeRequestResult As Integer)
            MyBase.New
            Me.SaveDepositeRequestResult = SaveDepositeRequestResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request of GetDepositeApplicationRequest. ReqID is a String, so the identifier is sent as
    ''' text rather than as a number, and Nothing goes out as nil.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetDepositeApplicationRequest", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetDepositeApplicationRequestRequest
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true), _
         System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public ReqID As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal ReqID As String)
            MyBase.New
            Me.ReqID = ReqID
        End Sub
    End Class
    
    ''' <summary>
    ''' Response of GetDepositeApplicationRequest, returning one nillable DataSet.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetDepositeApplicationRequestResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetDepositeApplicationRequestResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0), _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetDepositeApplicationRequestResult As System.Data.DataSet
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetDepositeApplicationRequestResult As System.Data.DataSet)
            MyBase.New
            Me.GetDepositeApplicationRequestResult = GetDepositeApplicationRequestResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request of GetCheckingAccounts. Here LoginId is a String, while the other requests in these
    ''' files carry it as an Integer, so callers convert it before building this message.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetCheckingAccounts", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetCheckingAccountsRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0), _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public LoginId As String
        
        ''' <summary>
        ''' CurrencyId is an Integer and goes out as 0 if left unset.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public CurrencyId As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The arguments follow Order: LoginId first, then CurrencyId.
        ''' </summary>
        Public Sub New(ByVal LoginId As String, ByVal CurrencyId As Integer)
            MyBase.New
            Me.LoginId = LoginId
            Me.CurrencyId = CurrencyId
        End Sub
    End Class
    
    ''' <summary>
    ''' Response of GetCheckingAccounts; the DataSet reply is read from its single member.
    ''' </summary>
    <System.ServiceModel.MessageContractAttribute(WrapperName:="GetCheckingAccountsResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class GetCheckingAccountsResponse
        
        ''' <summary>
        ''' A nil element in the reply gives Nothing here, so callers check it before reading any
        ''' tables.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0), _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetCheckingAccountsResult As System.Data.DataSet
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetCheckingAccountsResult As System.Data.DataSet)
            MyBase.New
            Me.GetCheckingAccountsResult = GetCheckingAccountsResult
        End Sub
    End Class
    
End Namespace
