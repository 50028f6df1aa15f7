' Holds the wrapped message contracts for a set of remote account, ledger, customer, address,
' year, wallet-mapping, login, statement and clearing operations, and a client proxy that sends
' them. Each operation has a request class whose public fields become child elements inside a
' wrapper element, and a response class with a single result field, a DataSet in all but one case.
' ClientClient exposes each operation twice: an interface member that hands the request object
' straight to the channel kept by ClientBase, and a flat overload that fills a new request from
' its arguments, calls that interface member through IClient and returns only the result field. No
' state is shared between calls beyond the channel that ClientBase manages.
Option Strict On
Option Explicit On


Namespace MelleLio.WsHelpDesk.Proxy
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAccountDetailsForFullAccountNumberResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=True)>  _
    Partial Public Class GetAccountDetailsForFullAccountNumberResponse
        
        ''' <summary>
        ''' Sole body member of the response wrapper, so Order 0 simply places it first. When these
        ''' types go through the XmlSerializer, IsNullable set to True makes a Nothing value travel
        ''' as an explicit nil element rather than being left out. A caller reading this field after
        ''' a call must therefore allow for Nothing.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>  _
        Public GetAccountDetailsForFullAccountNumberResult As System.Data.DataSet
        
        ''' <summary>
        ''' The serializer needs this parameterless constructor to create the object before it fills
        ''' the result field from the incoming message.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the given DataSet reference as it is, with no copy and no check, so Nothing is
        ''' accepted.
        ''' </summary>
        Public Sub New(ByVal GetAccountDetailsForFullAccountNumberResult As System.Data.DataSet)
            MyBase.New
            Me.GetAccountDetailsForFullAccountNumberResult = GetAccountDetailsForFullAccountNumberResult
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetLedger", WrapperNamespace:="http://tempuri.org/", IsWrapped:=True)>  _
    Partial Public Class GetLedgerRequest
        
        ''' <summary>
        ''' The four body members carry Order 0 to 3, so the element sequence inside the GetLedger
        ''' wrapper is orgElementId, accountId, fromdate, todate. Changing any Order value changes
        ''' the message the service receives.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public orgElementId As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public accountId As Integer
        
        ''' <summary>
        ''' The date bounds travel as plain strings, so this class neither parses nor checks their
        ''' format. Because IsNullable is set, a Nothing bound goes out as a nil element instead of
        ''' being dropped.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>  _
        Public fromdate As String
        
        ''' <summary>
        ''' Same rules as fromdate. The two strings are independent, so one bound may be Nothing
        ''' while the other is set.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>  _
        Public todate As String
        
        ''' <summary>
        ''' Leaves both integers at 0 and both date strings Nothing. A request built this way and
        ''' sent unchanged carries two zeros and two nil date elements.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets all four fields in their Order sequence. For example, New(3, 250, Nothing, Nothing)
        ''' yields orgElementId 3, accountId 250 and two nil date elements.
        ''' </summary>
        Public Sub New(ByVal orgElementId As Integer, ByVal accountId As Integer, ByVal fromdate As String, ByVal todate As String)
            MyBase.New
            Me.orgElementId = orgElementId
            Me.accountId = accountId
            Me.fromdate = fromdate
            Me.todate = todate
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetLedgerResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=True)>  _
    Partial Public Class GetLedgerResponse
        
        ''' <summary>
        ''' Result of the ledger call. It may come back Nothing when the response element is nil, so
        ''' it needs a check before use.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>  _
        Public GetLedgerResult As System.Data.DataSet
        
        ''' <summary>
        ''' Used by the serializer when it reads a response, and it leaves GetLedgerResult Nothing
        ''' until the field is filled.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Wraps an existing DataSet reference without copying it.
        ''' </summary>
        Public Sub New(ByVal GetLedgerResult As System.Data.DataSet)
            MyBase.New
            Me.GetLedgerResult = GetLedgerResult
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetCustomerDetails", WrapperNamespace:="http://tempuri.org/", IsWrapped:=True)>  _
    Partial Public Class GetCustomerDetailsRequest
        
        ''' <summary>
        ''' Order 0 and 1 put accountId before branchConnectionStringName inside the
        ''' GetCustomerDetails wrapper. The integer has no IsNullable setting because a value type
        ''' always holds a value and is always written.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public accountId As Integer
        
        ''' <summary>
        ''' Forwarded verbatim. The proxy attaches no meaning to this string and does not look it up
        ''' anywhere, so a Nothing value simply becomes a nil element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>  _
        Public branchConnectionStringName As String
        
        ''' <summary>
        ''' Leaves accountId at 0 and the string Nothing until set.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Copies both arguments in contract order, so New(42, "x") sends accountId 42 followed by
        ''' the string x.
        ''' </summary>
        Public Sub New(ByVal accountId As Integer, ByVal branchConnectionStringName As String)
            MyBase.New
            Me.accountId = accountId
            Me.branchConnectionStringName = branchConnectionStringName
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetCustomerDetailsResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=True)>  _
    Partial Public Class GetCustomerDetailsResponse
        
        ''' <summary>
        ''' Customer result. It is Nothing whenever the response carried a nil element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>  _
        Public GetCustomerDetailsResult As System.Data.DataSet
        
        ''' <summary>
        ''' Used by the serializer to build the response before it fills the field.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetCustomerDetailsResult As System.Data.DataSet)
            MyBase.New
            Me.GetCustomerDetailsResult = GetCustomerDetailsResult
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetClientAddress", WrapperNamespace:="http://tempuri.org/", IsWrapped:=True)>  _
    Partial Public Class GetClientAddressRequest
        
        ''' <summary>
        ''' The field is spelled orgelementId here, unlike orgElementId in GetLedgerRequest. Body
        ''' element names are taken from the member names, so renaming a field changes the element
        ''' the service sees, and each request must keep its own spelling.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public orgelementId As Integer
        
        ''' <summary>
        ''' Written second because of Order 1. As an Integer it is always present, 0 included.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public accountId As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Assigns both ids. With New(3, 250) the wrapper holds orgelementId 3, then accountId 250.
        ''' </summary>
        Public Sub New(ByVal orgelementId As Integer, ByVal accountId As Integer)
            MyBase.New
            Me.orgelementId = orgelementId
            Me.accountId = accountId
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetClientAddressResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=True)>  _
    Partial Public Class GetClientAddressResponse
        
        ''' <summary>
        ''' Address result. As with the other DataSet results, it may be Nothing.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>  _
        Public GetClientAddressResult As System.Data.DataSet
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetClientAddressResult As System.Data.DataSet)
            MyBase.New
            Me.GetClientAddressResult = GetClientAddressResult
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="getYear", WrapperNamespace:="http://tempuri.org/", IsWrapped:=True)>  _
    Partial Public Class getYearRequest
        
        ''' <summary>
        ''' getYearRequest has no body members, so the request is an empty getYear wrapper element.
        ''' This constructor is all the flat getYear overload needs to build it.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="getYearResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=True)>  _
    Partial Public Class getYearResponse
        
        ''' <summary>
        ''' Year data comes back as a DataSet that is Nothing when the element is nil.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>  _
        Public getYearResult As System.Data.DataSet
        
        ''' <summary>
        ''' Leaves getYearResult Nothing until the serializer fills it.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal getYearResult As System.Data.DataSet)
            MyBase.New
            Me.getYearResult = getYearResult
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SaveExchangeWalletMappnig", WrapperNamespace:="http://tempuri.org/", IsWrapped:=True)>  _
    Partial Public Class SaveExchangeWalletMappnigRequest
        
        ''' <summary>
        ''' ClientId always goes out as a number.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public ClientId As Integer
        
        ''' <summary>
        ''' WalletNo may be sent as a nil element when it is Nothing, because IsNullable is set.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>  _
        Public WalletNo As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets both fields in Order sequence. New(12, "W1") sends ClientId 12 and then WalletNo
        ''' W1.
        ''' </summary>
        Public Sub New(ByVal ClientId As Integer, ByVal WalletNo As String)
            MyBase.New
            Me.ClientId = ClientId
            Me.WalletNo = WalletNo
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SaveExchangeWalletMappnigResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=True)>  _
    Partial Public Class SaveExchangeWalletMappnigResponse
        
        ''' <summary>
        ''' Unlike the other responses here, the result is a plain Integer. It carries no IsNullable
        ''' setting, and the flat overload returns it directly as a number. What a given value means
        ''' is decided by the service, not by this code.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public SaveExchangeWalletMappnigResult As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the number as given. A freshly created instance holds 0.
        ''' </summary>
        Public Sub New(ByVal SaveExchangeWalletMappnigResult As Integer)
            MyBase.New
            Me.SaveExchangeWalletMappnigResult = SaveExchangeWalletMappnigResult
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GETExchangeWalletMappnig", WrapperNamespace:="http://tempuri.org/", IsWrapped:=True)>  _
    Partial Public Class GETExchangeWalletMappnigRequest
        
        ''' <summary>
        ''' The only body member. A request built with the parameterless constructor sends ClientId
        ''' 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public ClientId As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets the single ClientId field.
        ''' </summary>
        Public Sub New(ByVal ClientId As Integer)
            MyBase.New
            Me.ClientId = ClientId
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GETExchangeWalletMappnigResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=True)>  _
    Partial Public Class GETExchangeWalletMappnigResponse
        
        ''' <summary>
        ''' Mapping data for the given client. It can be Nothing, so callers check it before reading
        ''' tables.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>  _
        Public GETExchangeWalletMappnigResult As System.Data.DataSet
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GETExchangeWalletMappnigResult As System.Data.DataSet)
            MyBase.New
            Me.GETExchangeWalletMappnigResult = GETExchangeWalletMappnigResult
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetMultiUserLoginDetails", WrapperNamespace:="http://tempuri.org/", IsWrapped:=True)>  _
    Partial Public Class GetMultiUserLoginDetailsRequest
        
        ''' <summary>
        ''' LoginID is a Long, the only 64-bit identifier among these requests. A value such as
        ''' 3000000000 fits here but would overflow the Integer ids used by the other operations.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public LoginID As Long
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the 64-bit id without any narrowing.
        ''' </summary>
        Public Sub New(ByVal LoginID As Long)
            MyBase.New
            Me.LoginID = LoginID
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetMultiUserLoginDetailsResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=True)>  _
    Partial Public Class GetMultiUserLoginDetailsResponse
        
        ''' <summary>
        ''' Login details result. It may be Nothing on a nil response element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>  _
        Public GetMultiUserLoginDetailsResult As System.Data.DataSet
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetMultiUserLoginDetailsResult As System.Data.DataSet)
            MyBase.New
            Me.GetMultiUserLoginDetailsResult = GetMultiUserLoginDetailsResult
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAccountStatement", WrapperNamespace:="http://tempuri.org/", IsWrapped:=True)>  _
    Partial Public Class GetAccountStatementRequest
        
        ''' <summary>
        ''' Six body members, Order 0 to 5: accountno, fromdate, todate, RowCount, PageSize, URL.
        ''' The four strings may each be sent as nil, while the two integers are always sent, 0
        ''' included.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>  _
        Public accountno As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>  _
        Public fromdate As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>  _
        Public todate As String
        
        ''' <summary>
        ''' RowCount and PageSize pass through unchanged, and the proxy does no paging itself.
        ''' RowCount 40 with PageSize 20, for example, reach the service exactly as given, and no
        ''' rows are trimmed on this side.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
        Public RowCount As Integer
        
        ''' <summary>
        ''' Any Integer is accepted here, negative or zero, since nothing in this class checks the
        ''' range.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=4)>  _
        Public PageSize As Integer
        
        ''' <summary>
        ''' Sent as an ordinary string element. Apart from normal XML escaping by the serializer, it
        ''' is neither validated nor encoded.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=5),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>  _
        Public URL As String
        
        ''' <summary>
        ''' Leaves all strings Nothing and both counts 0. Sent as is, that gives four nil elements
        ''' and two zeros.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Copies all six arguments, so the argument order here matches the element order on the
        ''' wire.
        ''' </summary>
        Public Sub New(ByVal accountno As String, ByVal fromdate As String, ByVal todate As String, ByVal RowCount As Integer, ByVal PageSize As Integer, ByVal URL As String)
            MyBase.New
            Me.accountno = accountno
            Me.fromdate = fromdate
            Me.todate = todate
            Me.RowCount = RowCount
            Me.PageSize = PageSize
            Me.URL = URL
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAccountStatementResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=True)>  _
    Partial Public Class GetAccountStatementResponse
        
        ''' <summary>
        ''' Statement rows as a DataSet. It may be Nothing.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>  _
        Public GetAccountStatementResult As System.Data.DataSet
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetAccountStatementResult As System.Data.DataSet)
            MyBase.New
            Me.GetAccountStatementResult = GetAccountStatementResult
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAccountMiniStatement", WrapperNamespace:="http://tempuri.org/", IsWrapped:=True)>  _
    Partial Public Class GetAccountMiniStatementRequest
        
        ''' <summary>
        ''' AccountID is a String here, while GetInwordClearingAmountRequest carries an Integer
        ''' AccountID. Code that uses both operations must convert between them itself, for example
        ''' the text 1001 here against the number 1001 there.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>  _
        Public AccountID As String
        
        ''' <summary>
        ''' Spelled Orgelementid, which becomes its element name.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public Orgelementid As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Assigns the string id and the integer id in Order sequence.
        ''' </summary>
        Public Sub New(ByVal AccountID As String, ByVal Orgelementid As Integer)
            MyBase.New
            Me.AccountID = AccountID
            Me.Orgelementid = Orgelementid
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAccountMiniStatementResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=True)>  _
    Partial Public Class GetAccountMiniStatementResponse
        
        ''' <summary>
        ''' Mini statement result. It is Nothing when the service returns a nil element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>  _
        Public GetAccountMiniStatementResult As System.Data.DataSet
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetAccountMiniStatementResult As System.Data.DataSet)
            MyBase.New
            Me.GetAccountMiniStatementResult = GetAccountMiniStatementResult
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetInwordClearingAmount", WrapperNamespace:="http://tempuri.org/", IsWrapped:=True)>  _
    Partial Public Class GetInwordClearingAmountRequest
        
        ''' <summary>
        ''' All three members are Integers in Order 0 to 2 and none is nullable. Every request
        ''' therefore carries all three numbers, zeros included.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public AccountID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public Orgelementid As Integer
        
        ''' <summary>
        ''' IsPopup is an Integer rather than a Boolean. It is sent as a number such as 0 or 1, and
        ''' any other number is passed through as well.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        Public IsPopup As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' New(250, 3, 1) sends AccountID 250, Orgelementid 3 and IsPopup 1, in that order.
        ''' </summary>
        Public Sub New(ByVal AccountID As Integer, ByVal Orgelementid As Integer, ByVal IsPopup As Integer)
            MyBase.New
            Me.AccountID = AccountID
            Me.Orgelementid = Orgelementid
            Me.IsPopup = IsPopup
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetInwordClearingAmountResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=True)>  _
    Partial Public Class GetInwordClearingAmountResponse
        
        ''' <summary>
        ''' Clearing amount result as a DataSet that may be Nothing.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>  _
        Public GetInwordClearingAmountResult As System.Data.DataSet
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetInwordClearingAmountResult As System.Data.DataSet)
            MyBase.New
            Me.GetInwordClearingAmountResult = GetInwordClearingAmountResult
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Partial Public Class ClientClient
        Inherits System.ServiceModel.ClientBase(Of MelleLio.WsHelpDesk.Proxy.IClient)
        Implements MelleLio.WsHelpDesk.Proxy.IClient
        
        ''' <summary>
        ''' Each constructor hands its arguments to the matching ClientBase constructor. This one
        ''' takes the IClient endpoint from application configuration, which must then hold exactly
        ''' one endpoint for that contract, or construction throws.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Picks the client endpoint with this name from configuration. The name must match an
        ''' endpoint configured for IClient, or construction fails.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Takes the binding and settings of the named endpoint but replaces its address with this
        ''' string, which must parse as an absolute URI.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Same as the string form, but the EndpointAddress can also carry identity and address
        ''' headers.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Builds the endpoint entirely from code with no configuration read, so the caller
        ''' supplies both the binding and the address.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetAccountDetails(ByVal request As MelleLio.WsHelpDesk.Proxy.GetAccountDetailsRequest) As MelleLio.WsHelpDesk.Proxy.GetAccountDetailsResponse Implements MelleLio.WsHelpDesk.Proxy.IClient.GetAccountDetails
            ' Hands the request object straight to the channel that ClientBase creates on first
            ' access of Channel. Communication, timeout and fault exceptions from the call reach
            ' the caller unchanged because nothing here catches them.
            Return MyBase.Channel.GetAccountDetails(request)
        End Function
        
        ''' <summary>
        ''' Flat form of GetAccountDetails. It copies the two ids into a fresh request, sends it and
        ''' unwraps the single result field. Calling through CType(Me, IClient) reaches whichever
        ''' method implements the interface member, which matters for the prefixed names used
        ''' further down.
        ''' </summary>
        Public Function GetAccountDetails(ByVal orgElementId As Integer, ByVal accountId As Integer) As System.Data.DataSet
            Dim inValue As MelleLio.WsHelpDesk.Proxy.GetAccountDetailsRequest = New MelleLio.WsHelpDesk.Proxy.GetAccountDetailsRequest()
            inValue.orgElementId = orgElementId
            inValue.accountId = accountId
            ' If the service returns a nil result element, retVal is still a response object, and
            ' the Nothing in its result field is returned as is.
            Dim retVal As MelleLio.WsHelpDesk.Proxy.GetAccountDetailsResponse = CType(Me,MelleLio.WsHelpDesk.Proxy.IClient).GetAccountDetails(inValue)
            Return retVal.GetAccountDetailsResult
        End Function
        
        ''' <summary>
        ''' Implements the interface member under a prefixed name, leaving the plain name
        ''' GetAccountDetailsForFullAccountNumber to the flat overload. The request-object form is
        ''' reached by this long name or through IClient.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function MelleLio_WsHelpDesk_Proxy_IClient_GetAccountDetailsForFullAccountNumber(ByVal request As MelleLio.WsHelpDesk.Proxy.GetAccountDetailsForFullAccountNumberRequest) As MelleLio.WsHelpDesk.Proxy.GetAccountDetailsForFullAccountNumberResponse Implements MelleLio.WsHelpDesk.Proxy.IClient.GetAccountDetailsForFullAccountNumber
            Return MyBase.Channel.GetAccountDetailsForFullAccountNumber(request)
        End Function
        
        ''' <summary>
        ''' Looks the account up by its number string alone, with no organisation element id, unlike
        ''' GetAccountDetails. A Nothing accountno is sent as a nil element.
        ''' </summary>
        Public Function GetAccountDetailsForFullAccountNumber(ByVal accountno As String) As System.Data.DataSet
            Dim inValue As MelleLio.WsHelpDesk.Proxy.GetAccountDetailsForFullAccountNumberRequest = New MelleLio.WsHelpDesk.Proxy.GetAccountDetailsForFullAccountNumberRequest()
            inValue.accountno = accountno
            ' The cast to IClient dispatches to the prefixed method above, because a plain call by
            ' this name would resolve to the flat overload instead.
            Dim retVal As MelleLio.WsHelpDesk.Proxy.GetAccountDetailsForFullAccountNumberResponse = CType(Me,MelleLio.WsHelpDesk.Proxy.IClient).GetAccountDetailsForFullAccountNumber(inValue)
            Return retVal.GetAccountDetailsForFullAccountNumberResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetLedger(ByVal request As MelleLio.WsHelpDesk.Proxy.GetLedgerRequest) As MelleLio.WsHelpDesk.Proxy.GetLedgerResponse Implements MelleLio.WsHelpDesk.Proxy.IClient.GetLedger
            ' Passes the ledger request through with no change to its fields.
            Return MyBase.Channel.GetLedger(request)
        End Function
        
        ''' <summary>
        ''' GetLedger(7, 250, "a", "b") builds a request with orgElementId 7, accountId 250 and the
        ''' two strings in that order. It returns the GetLedgerResult DataSet, which may be Nothing.
        ''' </summary>
        Public Function GetLedger(ByVal orgElementId As Integer, ByVal accountId As Integer, ByVal fromdate As String, ByVal todate As String) As System.Data.DataSet
            Dim inValue As MelleLio.WsHelpDesk.Proxy.GetLedgerRequest = New MelleLio.WsHelpDesk.Proxy.GetLedgerRequest()
            inValue.orgElementId = orgElementId
            inValue.accountId = accountId
            inValue.fromdate = fromdate
            inValue.todate = todate
            Dim retVal As MelleLio.WsHelpDesk.Proxy.GetLedgerResponse = CType(Me,MelleLio.WsHelpDesk.Proxy.IClient).GetLedger(inValue)
            Return retVal.GetLedgerResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetCustomerDetails(ByVal request As MelleLio.WsHelpDesk.Proxy.GetCustomerDetailsRequest) As MelleLio.WsHelpDesk.Proxy.GetCustomerDetailsResponse Implements MelleLio.WsHelpDesk.Proxy.IClient.GetCustomerDetails
            ' Forwards the customer request to the channel as given.
            Return MyBase.Channel.GetCustomerDetails(request)
        End Function
        
        ''' <summary>
        ''' Copies accountId and the connection string name into a new request. Neither value is
        ''' checked before sending.
        ''' </summary>
        Public Function GetCustomerDetails(ByVal accountId As Integer, ByVal branchConnectionStringName As String) As System.Data.DataSet
            Dim inValue As MelleLio.WsHelpDesk.Proxy.GetCustomerDetailsRequest = New MelleLio.WsHelpDesk.Proxy.GetCustomerDetailsRequest()
            inValue.accountId = accountId
            inValue.branchConnectionStringName = branchConnectionStringName
            Dim retVal As MelleLio.WsHelpDesk.Proxy.GetCustomerDetailsResponse = CType(Me,MelleLio.WsHelpDesk.Proxy.IClient).GetCustomerDetails(inValue)
            Return retVal.GetCustomerDetailsResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetClientAddress(ByVal request As MelleLio.WsHelpDesk.Proxy.GetClientAddressRequest) As MelleLio.WsHelpDesk.Proxy.GetClientAddressResponse Implements MelleLio.WsHelpDesk.Proxy.IClient.GetClientAddress
            ' Direct channel call for the address request.
            Return MyBase.Channel.GetClientAddress(request)
        End Function
        
        ''' <summary>
        ''' Fills orgelementId and accountId, sends the request and returns the address DataSet.
        ''' </summary>
        Public Function GetClientAddress(ByVal orgelementId As Integer, ByVal accountId As Integer) As System.Data.DataSet
            Dim inValue As MelleLio.WsHelpDesk.Proxy.GetClientAddressRequest = New MelleLio.WsHelpDesk.Proxy.GetClientAddressRequest()
            inValue.orgelementId = orgelementId
            inValue.accountId = accountId
            Dim retVal As MelleLio.WsHelpDesk.Proxy.GetClientAddressResponse = CType(Me,MelleLio.WsHelpDesk.Proxy.IClient).GetClientAddress(inValue)
            Return retVal.GetClientAddressResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function getYear(ByVal request As MelleLio.WsHelpDesk.Proxy.getYearRequest) As MelleLio.WsHelpDesk.Proxy.getYearResponse Implements MelleLio.WsHelpDesk.Proxy.IClient.getYear
            ' Sends the empty getYear request object as supplied.
            Return MyBase.Channel.getYear(request)
        End Function
        
        ''' <summary>
        ''' Takes no arguments because getYearRequest has no body members. It still makes a full
        ''' round trip and returns getYearResult.
        ''' </summary>
        Public Function getYear() As System.Data.DataSet
            Dim inValue As MelleLio.WsHelpDesk.Proxy.getYearRequest = New MelleLio.WsHelpDesk.Proxy.getYearRequest()
            Dim retVal As MelleLio.WsHelpDesk.Proxy.getYearResponse = CType(Me,MelleLio.WsHelpDesk.Proxy.IClient).getYear(inValue)
            Return retVal.getYearResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SaveExchangeWalletMappnig(ByVal request As MelleLio.WsHelpDesk.Proxy.SaveExchangeWalletMappnigRequest) As MelleLio.WsHelpDesk.Proxy.SaveExchangeWalletMappnigResponse Implements MelleLio.WsHelpDesk.Proxy.IClient.SaveExchangeWalletMappnig
            ' Request-object form of the wallet save. It returns the whole response so the Integer
            ' can be read from it.
            Return MyBase.Channel.SaveExchangeWalletMappnig(request)
        End Function
        
        ''' <summary>
        ''' Returns the Integer result directly. A DataSet result could be Nothing, but an Integer
        ''' always holds a value, so there is no Nothing case to check here.
        ''' </summary>
        Public Function SaveExchangeWalletMappnig(ByVal ClientId As Integer, ByVal WalletNo As String) As Integer
            Dim inValue As MelleLio.WsHelpDesk.Proxy.SaveExchangeWalletMappnigRequest = New MelleLio.WsHelpDesk.Proxy.SaveExchangeWalletMappnigRequest()
            inValue.ClientId = ClientId
            inValue.WalletNo = WalletNo
            Dim retVal As MelleLio.WsHelpDesk.Proxy.SaveExchangeWalletMappnigResponse = CType(Me,MelleLio.WsHelpDesk.Proxy.IClient).SaveExchangeWalletMappnig(inValue)
            Return retVal.SaveExchangeWalletMappnigResult
        End Function
        
        ''' <summary>
        ''' Another prefixed implementation name. The plain GETExchangeWalletMappnig name belongs to
        ''' the flat overload below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function MelleLio_WsHelpDesk_Proxy_IClient_GETExchangeWalletMappnig(ByVal request As MelleLio.WsHelpDesk.Proxy.GETExchangeWalletMappnigRequest) As MelleLio.WsHelpDesk.Proxy.GETExchangeWalletMappnigResponse Implements MelleLio.WsHelpDesk.Proxy.IClient.GETExchangeWalletMappnig
            Return MyBase.Channel.GETExchangeWalletMappnig(request)
        End Function
        
        ''' <summary>
        ''' Builds a request holding only ClientId, and the call reaches the prefixed implementation
        ''' above through IClient.
        ''' </summary>
        Public Function GETExchangeWalletMappnig(ByVal ClientId As Integer) As System.Data.DataSet
            Dim inValue As MelleLio.WsHelpDesk.Proxy.GETExchangeWalletMappnigRequest = New MelleLio.WsHelpDesk.Proxy.GETExchangeWalletMappnigRequest()
            inValue.ClientId = ClientId
            Dim retVal As MelleLio.WsHelpDesk.Proxy.GETExchangeWalletMappnigResponse = CType(Me,MelleLio.WsHelpDesk.Proxy.IClient).GETExchangeWalletMappnig(inValue)
            Return retVal.GETExchangeWalletMappnigResult
        End Function
        
        ''' <summary>
        ''' Prefixed implementation of GetMultiUserLoginDetails. It is reached by this name or
        ''' through the interface.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function MelleLio_WsHelpDesk_Proxy_IClient_GetMultiUserLoginDetails(ByVal request As MelleLio.WsHelpDesk.Proxy.GetMultiUserLoginDetailsRequest) As MelleLio.WsHelpDesk.Proxy.GetMultiUserLoginDetailsResponse Implements MelleLio.WsHelpDesk.Proxy.IClient.GetMultiUserLoginDetails
            Return MyBase.Channel.GetMultiUserLoginDetails(request)
        End Function
        
        ''' <summary>
        ''' Takes a Long, so callers holding an Integer id widen without loss. The result DataSet
        ''' may be Nothing.
        ''' </summary>
        Public Function GetMultiUserLoginDetails(ByVal LoginID As Long) As System.Data.DataSet
            Dim inValue As MelleLio.WsHelpDesk.Proxy.GetMultiUserLoginDetailsRequest = New MelleLio.WsHelpDesk.Proxy.GetMultiUserLoginDetailsRequest()
            inValue.LoginID = LoginID
            Dim retVal As MelleLio.WsHelpDesk.Proxy.GetMultiUserLoginDetailsResponse = CType(Me,MelleLio.WsHelpDesk.Proxy.IClient).GetMultiUserLoginDetails(inValue)
            Return retVal.GetMultiUserLoginDetailsResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetAccountStatement(ByVal request As MelleLio.WsHelpDesk.Proxy.GetAccountStatementRequest) As MelleLio.WsHelpDesk.Proxy.GetAccountStatementResponse Implements MelleLio.WsHelpDesk.Proxy.IClient.GetAccountStatement
            ' Forwards the statement request unchanged, all six fields included.
            Return MyBase.Channel.GetAccountStatement(request)
        End Function
        
        ''' <summary>
        ''' Passes all six arguments in contract order. A call with RowCount 0 and PageSize 50 sends
        ''' exactly those two numbers, and the proxy adds no defaults.
        ''' </summary>
        Public Function GetAccountStatement(ByVal accountno As String, ByVal fromdate As String, ByVal todate As String, ByVal RowCount As Integer, ByVal PageSize As Integer, ByVal URL As String) As System.Data.DataSet
            Dim inValue As MelleLio.WsHelpDesk.Proxy.GetAccountStatementRequest = New MelleLio.WsHelpDesk.Proxy.GetAccountStatementRequest()
            inValue.accountno = accountno
            inValue.fromdate = fromdate
            inValue.todate = todate
            inValue.RowCount = RowCount
            inValue.PageSize = PageSize
            inValue.URL = URL
            Dim retVal As MelleLio.WsHelpDesk.Proxy.GetAccountStatementResponse = CType(Me,MelleLio.WsHelpDesk.Proxy.IClient).GetAccountStatement(inValue)
            Return retVal.GetAccountStatementResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetAccountMiniStatement(ByVal request As MelleLio.WsHelpDesk.Proxy.GetAccountMiniStatementRequest) As MelleLio.WsHelpDesk.Proxy.GetAccountMiniStatementResponse Implements MelleLio.WsHelpDesk.Proxy.IClient.GetAccountMiniStatement
            ' Sends the mini statement request as supplied.
            Return MyBase.Channel.GetAccountMiniStatement(request)
        End Function
        
        ''' <summary>
        ''' Accepts AccountID as a String, matching its request class, and pairs it with the integer
        ''' Orgelementid.
        ''' </summary>
        Public Function GetAccountMiniStatement(ByVal AccountID As String, ByVal Orgelementid As Integer) As System.Data.DataSet
            Dim inValue As MelleLio.WsHelpDesk.Proxy.GetAccountMiniStatementRequest = New MelleLio.WsHelpDesk.Proxy.GetAccountMiniStatementRequest()
            inValue.AccountID = AccountID
            inValue.Orgelementid = Orgelementid
            Dim retVal As MelleLio.WsHelpDesk.Proxy.GetAccountMiniStatementResponse = CType(Me,MelleLio.WsHelpDesk.Proxy.IClient).GetAccountMiniStatement(inValue)
            Return retVal.GetAccountMiniStatementResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetInwordClearingAmount(ByVal request As MelleLio.WsHelpDesk.Proxy.GetInwordClearingAmountRequest) As MelleLio.WsHelpDesk.Proxy.GetInwordClearingAmountResponse Implements MelleLio.WsHelpDesk.Proxy.IClient.GetInwordClearingAmount
            ' Channel call for the clearing amount request.
            Return MyBase.Channel.GetInwordClearingAmount(request)
        End Function
        
        ''' <summary>
        ''' Copies the three integers into a fresh request, for example AccountID 250, Orgelementid
        ''' 3 and IsPopup 0. It returns the resulting DataSet, which may be Nothing.
        ''' </summary>
        Public Function GetInwordClearingAmount(ByVal AccountID As Integer, ByVal Orgelementid As Integer, ByVal IsPopup As Integer) As System.Data.DataSet
            Dim inValue As MelleLio.WsHelpDesk.Proxy.GetInwordClearingAmountRequest = New MelleLio.WsHelpDesk.Proxy.GetInwordClearingAmountRequest()
            inValue.AccountID = AccountID
            inValue.Orgelementid = Orgelementid
            inValue.IsPopup = IsPopup
            Dim retVal As MelleLio.WsHelpDesk.Proxy.GetInwordClearingAmountResponse = CType(Me,MelleLio.WsHelpDesk.Proxy.IClient).GetInwordClearingAmount(inValue)
            Return retVal.GetInwordClearingAmountResult
        End Function
    End Class
End Namespace
