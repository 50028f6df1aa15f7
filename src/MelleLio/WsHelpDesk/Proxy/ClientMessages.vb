' Wrapped request and response message classes for two account lookups on the same service
' contract. GetAccountDetails is keyed by two Integers and answered with a DataSet, while
' GetAccountDetailsForFullAccountNumber is keyed by a single string. Each class is a set of public
' fields whose names, namespace and Order values define the XML body, so they must stay in step
' with the service.
Namespace MelleLio.WsHelpDesk.Proxy

    ''' <summary>
    ''' The body is a GetAccountDetails wrapper holding orgElementId and then accountId, as fixed by
    ''' their Order values. Both are Integers, so both are always sent.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAccountDetails", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class GetAccountDetailsRequest

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public orgElementId As Integer

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public accountId As Integer

        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' Argument order matches Order: New(3, 4017) sends orgElementId 3 and accountId 4017.
        ''' </summary>
        Public Sub New(ByVal orgElementId As Integer, ByVal accountId As Integer)
            MyBase.New
            Me.orgElementId = orgElementId
            Me.accountId = accountId
        End Sub
    End Class

    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAccountDetailsResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class GetAccountDetailsResponse

        ''' <summary>
        ''' A nil result element arrives as Nothing, so callers must allow for a missing DataSet.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetAccountDetailsResult As Global.System.Data.DataSet

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal GetAccountDetailsResult As Global.System.Data.DataSet)
            MyBase.New
            Me.GetAccountDetailsResult = GetAccountDetailsResult
        End Sub
    End Class

    ''' <summary>
    ''' Request for the full-account-number lookup. The number travels as text, so leading zeros and
    ''' separators reach the service unchanged.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAccountDetailsForFullAccountNumber", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class GetAccountDetailsForFullAccountNumberRequest

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public accountno As String

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal accountno As String)
            MyBase.New
            Me.accountno = accountno
        End Sub
    End Class

End Namespace
