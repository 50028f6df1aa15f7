Option Strict On
Option Explicit On

Namespace MelleLio.WsHelpDesk.Proxy

    ''' <summary>
    ''' Wrapped message contract for the Transfer call: the five body members go out inside one
    ''' "Transfer" element in the tempuri.org namespace, in the order set by each Order value.
    ''' DebuggerStepThrough makes the debugger step over these constructors.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Transfer", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class TransferRequest

        ''' <summary>
        ''' Order 0 makes this the first child element. With no Name set, the field name is the XML
        ''' element name, so renaming the field changes the wire format. When the XmlSerializer
        ''' writes this message, IsNullable writes a Nothing string as an element marked xsi:nil
        ''' instead of leaving it out.
        ''' </summary>
        <System.ServiceModel.MessageBodyMember(Namespace:="http://tempuri.org/", Order:=0), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public fromAccountNumber As String

        <System.ServiceModel.MessageBodyMember(Namespace:="http://tempuri.org/", Order:=1), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public toAccountNumber As String

        ''' <summary>
        ''' A Decimal value type has no IsNullable setting, so an element is always sent. A request
        ''' built with the parameterless constructor carries 0 here.
        ''' </summary>
        <System.ServiceModel.MessageBodyMember(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public amount As Decimal

        <System.ServiceModel.MessageBodyMember(Namespace:="http://tempuri.org/", Order:=3), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public remarks As String

        ''' <summary>
        ''' Last element (Order 4). The service's meaning for each integer value is not defined
        ''' here.
        ''' </summary>
        <System.ServiceModel.MessageBodyMember(Namespace:="http://tempuri.org/", Order:=4)>  _
        Public PaymentType As Integer

        ''' <summary>
        ''' Deserialization needs this constructor to create an empty instance before it fills the
        ''' fields from the message body.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' The parameters shadow the fields of the same names, so Me. is what sends each argument
        ''' to its field and not back to itself.
        ''' </summary>
        Public Sub New(ByVal fromAccountNumber As String, ByVal toAccountNumber As String, ByVal amount As Decimal, ByVal remarks As String, ByVal PaymentType As Integer)
            MyBase.New
            Me.fromAccountNumber = fromAccountNumber
            Me.toAccountNumber = toAccountNumber
            Me.amount = amount
            Me.remarks = remarks
            Me.PaymentType = PaymentType
        End Sub
    End Class

    ''' <summary>
    ''' Reply wrapper for Transfer: a single integer element named TransferResult inside a
    ''' "TransferResponse" element. The meaning of the integer is set by the service, not here.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="TransferResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class TransferResponse

        <System.ServiceModel.MessageBodyMember(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public TransferResult As Integer

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal TransferResult As Integer)
            MyBase.New
            Me.TransferResult = TransferResult
        End Sub
    End Class

    ''' <summary>
    ''' Wrapped "RegisterBeneficiary" request: a login id, an inter-bank flag and three nullable
    ''' strings, in Order 0 to 4.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="RegisterBeneficiary", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class RegisterBeneficiaryRequest

        <System.ServiceModel.MessageBodyMember(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public LoginId As Integer

        <System.ServiceModel.MessageBodyMember(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public IsInterBank As Boolean

        ''' <summary>
        ''' The three strings from here on may each be Nothing and are sent as nil elements. The two
        ''' value-type members above are always present.
        ''' </summary>
        <System.ServiceModel.MessageBodyMember(Namespace:="http://tempuri.org/", Order:=2), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public BeneName As String

        <System.ServiceModel.MessageBodyMember(Namespace:="http://tempuri.org/", Order:=3), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public BeneAccNo As String

        <System.ServiceModel.MessageBodyMember(Namespace:="http://tempuri.org/", Order:=4), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public RoutingNo As String

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal LoginId As Integer, ByVal IsInterBank As Boolean, ByVal BeneName As String, ByVal BeneAccNo As String, ByVal RoutingNo As String)
            MyBase.New
            Me.LoginId = LoginId
            Me.IsInterBank = IsInterBank
            Me.BeneName = BeneName
            Me.BeneAccNo = BeneAccNo
            Me.RoutingNo = RoutingNo
        End Sub
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="RegisterBeneficiaryResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class RegisterBeneficiaryResponse

        ''' <summary>
        ''' The service answers RegisterBeneficiary with one string, which can arrive as nil and so
        ''' be Nothing here.
        ''' </summary>
        <System.ServiceModel.MessageBodyMember(Namespace:="http://tempuri.org/", Order:=0), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public RegisterBeneficiaryResult As String

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal RegisterBeneficiaryResult As String)
            MyBase.New
            Me.RegisterBeneficiaryResult = RegisterBeneficiaryResult
        End Sub
    End Class

    ''' <summary>
    ''' Wrapped "ConfirmBeneficiary" request of two integers: the beneficiary id first, then the OTP
    ''' mode.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ConfirmBeneficiary", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class ConfirmBeneficiaryRequest

        <System.ServiceModel.MessageBodyMember(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public BeneficiaryID As Integer

        <System.ServiceModel.MessageBodyMember(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public OTPMode As Integer

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal BeneficiaryID As Integer, ByVal OTPMode As Integer)
            MyBase.New
            Me.BeneficiaryID = BeneficiaryID
            Me.OTPMode = OTPMode
        End Sub
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ConfirmBeneficiaryResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class ConfirmBeneficiaryResponse

        ''' <summary>
        ''' A nil element in the reply leaves this Nothing, so callers must allow for that before
        ''' using the string.
        ''' </summary>
        <System.ServiceModel.MessageBodyMember(Namespace:="http://tempuri.org/", Order:=0), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public ConfirmBeneficiaryResult As String

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal ConfirmBeneficiaryResult As String)
            MyBase.New
            Me.ConfirmBeneficiaryResult = ConfirmBeneficiaryResult
        End Sub
    End Class

    ''' <summary>
    ''' Wrapped "LoadBeneficiary" request of five value-type members, so every element is always
    ''' sent.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="LoadBeneficiary", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class LoadBeneficiaryRequest

        <System.ServiceModel.MessageBodyMember(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public LoginId As Integer

        <System.ServiceModel.MessageBodyMember(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public IsInterBank As Boolean

        <System.ServiceModel.MessageBodyMember(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public IsForConfirmation As Boolean

        <System.ServiceModel.MessageBodyMember(Namespace:="http://tempuri.org/", Order:=3)>  _
        Public BeneficiaryID As Integer

        ''' <summary>
        ''' Unlike the two Boolean flags above it, this member is typed Integer, so the element
        ''' carries a number rather than true or false.
        ''' </summary>
        <System.ServiceModel.MessageBodyMember(Namespace:="http://tempuri.org/", Order:=4)>  _
        Public IsForPayment As Integer

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal LoginId As Integer, ByVal IsInterBank As Boolean, ByVal IsForConfirmation As Boolean, ByVal BeneficiaryID As Integer, ByVal IsForPayment As Integer)
            MyBase.New
            Me.LoginId = LoginId
            Me.IsInterBank = IsInterBank
            Me.IsForConfirmation = IsForConfirmation
            Me.BeneficiaryID = BeneficiaryID
            Me.IsForPayment = IsForPayment
        End Sub
    End Class

End Namespace
