' Client-side WCF proxy for a service contract named IAppGlobal, together with the wrapped message
' classes for several of its operations. Each operation appears twice on AppGlobalClient: an
' interface implementation that hands a request object straight to the ClientBase channel, and a
' plain overload that packs its arguments into that request object, calls the implementation
' through an IAppGlobal cast and unwraps the single result field. The request and response classes
' hold only public fields. Their element names, namespace and Order values form the wire format,
' so renaming or reordering them changes what the service receives. Results come back as strings,
' a Boolean or DataSets.
Namespace MelleLio.WsHelpDesk.Proxy

    ''' <summary>
    ''' Wrapped response for GetClientEmailConfig: the reply body is one element named by
    ''' WrapperName that holds the result. EditorBrowsable Advanced keeps the type out of default
    ''' IntelliSense lists, and DebuggerStepThrough makes the debugger step over its members.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetClientEmailConfigResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=True), _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Public Class GetClientEmailConfigResponse

        ''' <summary>
        ''' This is the only body member, so its Order is 0. IsNullable lets a Nothing DataSet
        ''' travel as an explicit nil element under XmlSerializer instead of being left out.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0), _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
        Public GetClientEmailConfigResult As Global.System.Data.DataSet

        ''' <summary>
        ''' The empty constructor leaves the result Nothing until the reply or a caller assigns it.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' Sets the single body field in one step.
        ''' </summary>
        Public Sub New(ByVal GetClientEmailConfigResult As Global.System.Data.DataSet)
            MyBase.New
            Me.GetClientEmailConfigResult = GetClientEmailConfigResult
        End Sub
    End Class

    ''' <summary>
    ''' Request for GetBankVariableValue, sent inside a wrapper element of that name. The
    ''' GetBankVariableValue(String) overload on AppGlobalClient fills it.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetBankVariableValue", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class GetBankVariableValueRequest

        ''' <summary>
        ''' Name of the value to look up. A Nothing name is still sent, as a nil element, so how it
        ''' is treated is decided on the service side.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0), _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
        Public BankVariableName As String

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal BankVariableName As String)
            MyBase.New
            Me.BankVariableName = BankVariableName
        End Sub
    End Class

    ''' <summary>
    ''' Carries the looked-up value back to GetBankVariableValue(String) as a single String.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetBankVariableValueResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class GetBankVariableValueResponse

        ''' <summary>
        ''' A nil element from the service arrives here as Nothing and is passed to the caller
        ''' unchanged.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0), _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
        Public GetBankVariableValueResult As String

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal GetBankVariableValueResult As String)
            MyBase.New
            Me.GetBankVariableValueResult = GetBankVariableValueResult
        End Sub
    End Class

    ''' <summary>
    ''' Request with no body members: the message body is an empty GetAccountTypeList wrapper
    ''' element, because the operation takes no input.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAccountTypeList", WrapperNamespace:="http://tempuri.org/", IsWrapped:=True), _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Public Class GetAccountTypeListRequest

        Public Sub New()
            MyBase.New
        End Sub
    End Class

    ''' <summary>
    ''' Response carrying the account type list as a DataSet. Nothing on the client checks the
    ''' tables or columns inside it, so callers depend directly on the service's layout.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAccountTypeListResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=True), _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Public Class GetAccountTypeListResponse

        ''' <summary>
        ''' A nil element here reaches GetAccountTypeList() as a Nothing DataSet.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0), _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
        Public GetAccountTypeListResult As Global.System.Data.DataSet

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal GetAccountTypeListResult As Global.System.Data.DataSet)
            MyBase.New
            Me.GetAccountTypeListResult = GetAccountTypeListResult
        End Sub
    End Class

    ''' <summary>
    ''' Another request without inputs; like GetAccountTypeListRequest, its body is only the wrapper
    ''' element.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetPoweredBy", WrapperNamespace:="http://tempuri.org/", IsWrapped:=True), _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Public Class GetPoweredByRequest

        Public Sub New()
            MyBase.New
        End Sub
    End Class

    ''' <summary>
    ''' Response for GetPoweredBy; its one String field is returned unchanged by GetPoweredBy().
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetPoweredByResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=True), _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Public Class GetPoweredByResponse

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0), _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
        Public GetPoweredByResult As String

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal GetPoweredByResult As String)
            MyBase.New
            Me.GetPoweredByResult = GetPoweredByResult
        End Sub
    End Class

    ''' <summary>
    ''' Request for getPageActivityByloginUser. Its three Integer body members have no IsNullable
    ''' setting because value types cannot be Nothing, so each is always sent, as 0 when left unset.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.ServiceModel.MessageContractAttribute(WrapperName:="getPageActivityByloginUser", WrapperNamespace:="http://tempuri.org/", IsWrapped:=True), _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Public Class getPageActivityByloginUserRequest

        ''' <summary>
        ''' Order fixes the element sequence inside the wrapper as MenuId, Loginid, ParentloginId.
        ''' Changing these numbers changes the message the service parses.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)> _
        Public MenuId As Integer

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)> _
        Public Loginid As Integer

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)> _
        Public ParentloginId As Integer

        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' Arguments follow the Order values. For example, New(5, 12, 0) sends MenuId 5, Loginid 12
        ''' and ParentloginId 0.
        ''' </summary>
        Public Sub New(ByVal MenuId As Integer, ByVal Loginid As Integer, ByVal ParentloginId As Integer)
            MyBase.New
            Me.MenuId = MenuId
            Me.Loginid = Loginid
            Me.ParentloginId = ParentloginId
        End Sub
    End Class

    ''' <summary>
    ''' Response whose only member is the DataSet returned by getPageActivityByloginUser.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.ServiceModel.MessageContractAttribute(WrapperName:="getPageActivityByloginUserResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=True), _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Public Class getPageActivityByloginUserResponse

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0), _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
        Public getPageActivityByloginUserResult As Global.System.Data.DataSet

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal getPageActivityByloginUserResult As Global.System.Data.DataSet)
            MyBase.New
            Me.getPageActivityByloginUserResult = getPageActivityByloginUserResult
        End Sub
    End Class

    ''' <summary>
    ''' Request for getFeature, carrying one String key.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.ServiceModel.MessageContractAttribute(WrapperName:="getFeature", WrapperNamespace:="http://tempuri.org/", IsWrapped:=True), _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Public Class getFeatureRequest

        ''' <summary>
        ''' A Nothing key is sent as a nil element rather than being dropped from the body.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0), _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
        Public Key As String

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal Key As String)
            MyBase.New
            Me.Key = Key
        End Sub
    End Class

    ''' <summary>
    ''' The getFeature reply, unwrapped to a bare DataSet by the getFeature(String) overload.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.ServiceModel.MessageContractAttribute(WrapperName:="getFeatureResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=True), _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Public Class getFeatureResponse

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0), _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
        Public getFeatureResult As Global.System.Data.DataSet

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal getFeatureResult As Global.System.Data.DataSet)
            MyBase.New
            Me.getFeatureResult = getFeatureResult
        End Sub
    End Class

    ''' <summary>
    ''' GetBankDetails takes no arguments, so this request has no body members.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetBankDetails", WrapperNamespace:="http://tempuri.org/", IsWrapped:=True), _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Public Class GetBankDetailsRequest

        Public Sub New()
            MyBase.New
        End Sub
    End Class

    ''' <summary>
    ''' Response for GetBankDetails; a nil result element arrives as a Nothing DataSet.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetBankDetailsResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=True), _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Public Class GetBankDetailsResponse

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0), _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
        Public GetBankDetailsResult As Global.System.Data.DataSet

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal GetBankDetailsResult As Global.System.Data.DataSet)
            MyBase.New
            Me.GetBankDetailsResult = GetBankDetailsResult
        End Sub
    End Class

    ''' <summary>
    ''' Request for SendMail_SMS. All of its input is one string passed through unchanged; the proxy
    ''' neither builds nor checks its content.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SendMail_SMS", WrapperNamespace:="http://tempuri.org/", IsWrapped:=True), _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Public Class SendMail_SMSRequest

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0), _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
        Public ParametersXml As String

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal ParametersXml As String)
            MyBase.New
            Me.ParametersXml = ParametersXml
        End Sub
    End Class

    ''' <summary>
    ''' Response for SendMail_SMS, reduced to a plain Boolean by the convenience overload.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SendMail_SMSResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=True), _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Public Class SendMail_SMSResponse

        ''' <summary>
        ''' A Boolean cannot be Nothing, so there is no IsNullable setting. The field stays False
        ''' until the reply sets it.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)> _
        Public SendMail_SMSResult As Boolean

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal SendMail_SMSResult As Boolean)
            MyBase.New
            Me.SendMail_SMSResult = SendMail_SMSResult
        End Sub
    End Class

    ''' <summary>
    ''' GetMICRCode request, another operation with no inputs.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetMICRCode", WrapperNamespace:="http://tempuri.org/", IsWrapped:=True), _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Public Class GetMICRCodeRequest

        Public Sub New()
            MyBase.New
        End Sub
    End Class

    ''' <summary>
    ''' Response for GetMICRCode, holding a single DataSet.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetMICRCodeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=True), _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Public Class GetMICRCodeResponse

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0), _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
        Public GetMICRCodeResult As Global.System.Data.DataSet

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal GetMICRCodeResult As Global.System.Data.DataSet)
            MyBase.New
            Me.GetMICRCodeResult = GetMICRCodeResult
        End Sub
    End Class

    ''' <summary>
    ''' Typed client for IAppGlobal. ClientBase builds the channel either from configuration or from
    ''' the binding and address given to a constructor. The instance owns that channel, and closing
    ''' or aborting it through ClientBase's Close and Abort is left to the caller.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")> _
    Public Class AppGlobalClient
        Inherits System.ServiceModel.ClientBase(Of MelleLio.WsHelpDesk.Proxy.IAppGlobal)
        Implements MelleLio.WsHelpDesk.Proxy.IAppGlobal

        ''' <summary>
        ''' Uses the single endpoint configured for IAppGlobal in the application's configuration
        ''' file. ClientBase throws if none matches or if more than one does.
        ''' </summary>
        Public Sub New()
            MyBase.New()
        End Sub

        ''' <summary>
        ''' Selects the endpoint element with this name from configuration.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub

        ''' <summary>
        ''' Takes binding and behaviours from the named endpoint but sends to remoteAddress instead
        ''' of the configured address.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub

        ''' <summary>
        ''' Same as the string form, but with an EndpointAddress, which can also carry identity and
        ''' address headers.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub

        ''' <summary>
        ''' Builds the client entirely in code, with no configuration lookup.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub

        ''' <summary>
        ''' Interface implementation: passes the request object to the channel, which serializes it
        ''' and blocks until the reply arrives. Service faults and transport failures surface here
        ''' as exceptions from the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
        Public Function GetSysMessages(ByVal request As MelleLio.WsHelpDesk.Proxy.GetSysMessagesRequest) As MelleLio.WsHelpDesk.Proxy.GetSysMessagesResponse Implements MelleLio.WsHelpDesk.Proxy.IAppGlobal.GetSysMessages
            Return MyBase.Channel.GetSysMessages(request)
        End Function

        ''' <summary>
        ''' Convenience form: builds an empty request, calls through the IAppGlobal cast so the
        ''' implementation above runs, and returns only the DataSet.
        ''' </summary>
        Public Function GetSysMessages() As System.Data.DataSet
            Dim inValue As MelleLio.WsHelpDesk.Proxy.GetSysMessagesRequest = New MelleLio.WsHelpDesk.Proxy.GetSysMessagesRequest()
            ' A call through the interface reaches whichever method Implements that member,
            ' whatever its public name. That is why the same pattern also works for the renamed
            ' implementations further down.
            Dim retVal As MelleLio.WsHelpDesk.Proxy.GetSysMessagesResponse = CType(Me, MelleLio.WsHelpDesk.Proxy.IAppGlobal).GetSysMessages(inValue)
            ' Reads the one result field; a Nothing response object would raise
            ' NullReferenceException here.
            Return retVal.GetSysMessagesResult
        End Function

        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
        Public Function GetAccountBasicDetails(ByVal request As MelleLio.WsHelpDesk.Proxy.GetAccountBasicDetailsRequest) As MelleLio.WsHelpDesk.Proxy.GetAccountBasicDetailsResponse Implements MelleLio.WsHelpDesk.Proxy.IAppGlobal.GetAccountBasicDetails
            Return MyBase.Channel.GetAccountBasicDetails(request)
        End Function

        ''' <summary>
        ''' Arguments are copied into the request by field name, so the parameter order here
        ''' (accountId first) has no effect on the wire order.
        ''' </summary>
        Public Function GetAccountBasicDetails(ByVal accountId As Integer, ByVal orgElementId As Integer) As System.Data.DataSet
            Dim inValue As MelleLio.WsHelpDesk.Proxy.GetAccountBasicDetailsRequest = New MelleLio.WsHelpDesk.Proxy.GetAccountBasicDetailsRequest()
            inValue.accountId = accountId
            inValue.orgElementId = orgElementId
            Dim retVal As MelleLio.WsHelpDesk.Proxy.GetAccountBasicDetailsResponse = CType(Me, MelleLio.WsHelpDesk.Proxy.IAppGlobal).GetAccountBasicDetails(inValue)
            Return retVal.GetAccountBasicDetailsResult
        End Function

        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
        Public Function GetMenus(ByVal request As MelleLio.WsHelpDesk.Proxy.GetMenusRequest) As MelleLio.WsHelpDesk.Proxy.GetMenusResponse Implements MelleLio.WsHelpDesk.Proxy.IAppGlobal.GetMenus
            Return MyBase.Channel.GetMenus(request)
        End Function

        ''' <summary>
        ''' Values are copied without any range check on the client. For example, GetMenus(0, 2)
        ''' sends menuid 0 and AccountTypeCode 2.
        ''' </summary>
        Public Function GetMenus(ByVal menuid As Integer, ByVal AccountTypeCode As Integer) As System.Data.DataSet
            Dim inValue As MelleLio.WsHelpDesk.Proxy.GetMenusRequest = New MelleLio.WsHelpDesk.Proxy.GetMenusRequest()
            inValue.menuid = menuid
            inValue.AccountTypeCode = AccountTypeCode
            Dim retVal As MelleLio.WsHelpDesk.Proxy.GetMenusResponse = CType(Me, MelleLio.WsHelpDesk.Proxy.IAppGlobal).GetMenus(inValue)
            Return retVal.GetMenusResult
        End Function

        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
        Public Function GetMenusByLoginUser(ByVal request As MelleLio.WsHelpDesk.Proxy.GetMenusByLoginUserRequest) As MelleLio.WsHelpDesk.Proxy.GetMenusByLoginUserResponse Implements MelleLio.WsHelpDesk.Proxy.IAppGlobal.GetMenusByLoginUser
            Return MyBase.Channel.GetMenusByLoginUser(request)
        End Function

        ''' <summary>
        ''' The three Integers go into same-named request fields, so the caller must keep menuid,
        ''' loginId and ParentLoginId in this order.
        ''' </summary>
        Public Function GetMenusByLoginUser(ByVal menuid As Integer, ByVal loginId As Integer, ByVal ParentLoginId As Integer) As System.Data.DataSet
            Dim inValue As MelleLio.WsHelpDesk.Proxy.GetMenusByLoginUserRequest = New MelleLio.WsHelpDesk.Proxy.GetMenusByLoginUserRequest()
            inValue.menuid = menuid
            inValue.loginId = loginId
            inValue.ParentLoginId = ParentLoginId
            Dim retVal As MelleLio.WsHelpDesk.Proxy.GetMenusByLoginUserResponse = CType(Me, MelleLio.WsHelpDesk.Proxy.IAppGlobal).GetMenusByLoginUser(inValue)
            Return retVal.GetMenusByLoginUserResult
        End Function

        ''' <summary>
        ''' Implements IAppGlobal.GetModuleName under a longer public name, which leaves the short
        ''' name GetModuleName to the Integer overload below. Code holding an IAppGlobal reference
        ''' still calls it as GetModuleName.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
        Public Function MelleLio_WsHelpDesk_Proxy_IAppGlobal_GetModuleName(ByVal request As MelleLio.WsHelpDesk.Proxy.GetModuleNameRequest) As MelleLio.WsHelpDesk.Proxy.GetModuleNameResponse Implements MelleLio.WsHelpDesk.Proxy.IAppGlobal.GetModuleName
            Return MyBase.Channel.GetModuleName(request)
        End Function

        ''' <summary>
        ''' Returns the module name string from the response as it arrives.
        ''' </summary>
        Public Function GetModuleName(ByVal loginId As Integer) As String
            Dim inValue As MelleLio.WsHelpDesk.Proxy.GetModuleNameRequest = New MelleLio.WsHelpDesk.Proxy.GetModuleNameRequest()
            inValue.loginId = loginId
            Dim retVal As MelleLio.WsHelpDesk.Proxy.GetModuleNameResponse = CType(Me, MelleLio.WsHelpDesk.Proxy.IAppGlobal).GetModuleName(inValue)
            Return retVal.GetModuleNameResult
        End Function

        ''' <summary>
        ''' Passes the GetClientEmailConfig request straight through to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
        Public Function GetClientEmailConfig(ByVal request As MelleLio.WsHelpDesk.Proxy.GetClientEmailConfigRequest) As MelleLio.WsHelpDesk.Proxy.GetClientEmailConfigResponse Implements MelleLio.WsHelpDesk.Proxy.IAppGlobal.GetClientEmailConfig
            Return MyBase.Channel.GetClientEmailConfig(request)
        End Function

        ''' <summary>
        ''' No inputs: an empty request yields the email configuration DataSet.
        ''' </summary>
        Public Function GetClientEmailConfig() As System.Data.DataSet
            Dim inValue As MelleLio.WsHelpDesk.Proxy.GetClientEmailConfigRequest = New MelleLio.WsHelpDesk.Proxy.GetClientEmailConfigRequest()
            Dim retVal As MelleLio.WsHelpDesk.Proxy.GetClientEmailConfigResponse = CType(Me, MelleLio.WsHelpDesk.Proxy.IAppGlobal).GetClientEmailConfig(inValue)
            Return retVal.GetClientEmailConfigResult
        End Function

        ''' <summary>
        ''' Renamed in the same way as GetModuleName, so the wrapper below can reach the interface
        ''' member only through the IAppGlobal cast.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
        Public Function MelleLio_WsHelpDesk_Proxy_IAppGlobal_GetBankVariableValue(ByVal request As MelleLio.WsHelpDesk.Proxy.GetBankVariableValueRequest) As MelleLio.WsHelpDesk.Proxy.GetBankVariableValueResponse Implements MelleLio.WsHelpDesk.Proxy.IAppGlobal.GetBankVariableValue
            Return MyBase.Channel.GetBankVariableValue(request)
        End Function

        ''' <summary>
        ''' Example: GetBankVariableValue("X") sends a wrapped BankVariableName of "X" and returns
        ''' GetBankVariableValueResult. That result is Nothing if the service answered with a nil
        ''' element.
        ''' </summary>
        Public Function GetBankVariableValue(ByVal BankVariableName As String) As String
            Dim inValue As MelleLio.WsHelpDesk.Proxy.GetBankVariableValueRequest = New MelleLio.WsHelpDesk.Proxy.GetBankVariableValueRequest()
            inValue.BankVariableName = BankVariableName
            Dim retVal As MelleLio.WsHelpDesk.Proxy.GetBankVariableValueResponse = CType(Me, MelleLio.WsHelpDesk.Proxy.IAppGlobal).GetBankVariableValue(inValue)
            Return retVal.GetBankVariableValueResult
        End Function

        ''' <summary>
        ''' Here the implementation keeps the interface name. It shares that name with the
        ''' parameterless overload below, and the two differ only by their parameter list.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function GetAccountTypeList(ByVal request As MelleLio.WsHelpDesk.Proxy.GetAccountTypeListRequest) As MelleLio.WsHelpDesk.Proxy.GetAccountTypeListResponse Implements MelleLio.WsHelpDesk.Proxy.IAppGlobal.GetAccountTypeList
            Return MyBase.Channel.GetAccountTypeList(request)
        End Function

        ''' <summary>
        ''' Returns the account type DataSet exactly as received, or Nothing for a nil element.
        ''' </summary>
        Public Function GetAccountTypeList() As System.Data.DataSet
            Dim inValue As MelleLio.WsHelpDesk.Proxy.GetAccountTypeListRequest = New MelleLio.WsHelpDesk.Proxy.GetAccountTypeListRequest()
            Dim retVal As MelleLio.WsHelpDesk.Proxy.GetAccountTypeListResponse = CType(Me, MelleLio.WsHelpDesk.Proxy.IAppGlobal).GetAccountTypeList(inValue)
            Return retVal.GetAccountTypeListResult
        End Function

        ''' <summary>
        ''' Implementation for GetPoweredBy, a direct hand-off to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function GetPoweredBy(ByVal request As MelleLio.WsHelpDesk.Proxy.GetPoweredByRequest) As MelleLio.WsHelpDesk.Proxy.GetPoweredByResponse Implements MelleLio.WsHelpDesk.Proxy.IAppGlobal.GetPoweredBy
            Return MyBase.Channel.GetPoweredBy(request)
        End Function

        ''' <summary>
        ''' Returns the GetPoweredBy string from a request that carries no data.
        ''' </summary>
        Public Function GetPoweredBy() As String
            Dim inValue As MelleLio.WsHelpDesk.Proxy.GetPoweredByRequest = New MelleLio.WsHelpDesk.Proxy.GetPoweredByRequest()
            Dim retVal As MelleLio.WsHelpDesk.Proxy.GetPoweredByResponse = CType(Me, MelleLio.WsHelpDesk.Proxy.IAppGlobal).GetPoweredBy(inValue)
            Return retVal.GetPoweredByResult
        End Function

        ''' <summary>
        ''' The implementation and the three-Integer overload share this name. VB tells them apart
        ''' by parameter types: one request object versus three Integers.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function getPageActivityByloginUser(ByVal request As MelleLio.WsHelpDesk.Proxy.getPageActivityByloginUserRequest) As MelleLio.WsHelpDesk.Proxy.getPageActivityByloginUserResponse Implements MelleLio.WsHelpDesk.Proxy.IAppGlobal.getPageActivityByloginUser
            Return MyBase.Channel.getPageActivityByloginUser(request)
        End Function

        ''' <summary>
        ''' Example: getPageActivityByloginUser(5, 12, 0) fills MenuId 5, Loginid 12 and
        ''' ParentloginId 0, then returns the DataSet from the reply.
        ''' </summary>
        Public Function getPageActivityByloginUser(ByVal MenuId As Integer, ByVal Loginid As Integer, ByVal ParentloginId As Integer) As System.Data.DataSet
            Dim inValue As MelleLio.WsHelpDesk.Proxy.getPageActivityByloginUserRequest = New MelleLio.WsHelpDesk.Proxy.getPageActivityByloginUserRequest()
            inValue.MenuId = MenuId
            inValue.Loginid = Loginid
            inValue.ParentloginId = ParentloginId
            Dim retVal As MelleLio.WsHelpDesk.Proxy.getPageActivityByloginUserResponse = CType(Me, MelleLio.WsHelpDesk.Proxy.IAppGlobal).getPageActivityByloginUser(inValue)
            Return retVal.getPageActivityByloginUserResult
        End Function

        ''' <summary>
        ''' getFeature is implemented under a longer name so that getFeature(String) can own the
        ''' short one.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function MelleLio_WsHelpDesk_Proxy_IAppGlobal_getFeature(ByVal request As MelleLio.WsHelpDesk.Proxy.getFeatureRequest) As MelleLio.WsHelpDesk.Proxy.getFeatureResponse Implements MelleLio.WsHelpDesk.Proxy.IAppGlobal.getFeature
            Return MyBase.Channel.getFeature(request)
        End Function

        ''' <summary>
        ''' The key is sent as given. An empty or Nothing key is not rejected here, and the
        ''' service's answer is returned as is.
        ''' </summary>
        Public Function getFeature(ByVal Key As String) As System.Data.DataSet
            Dim inValue As MelleLio.WsHelpDesk.Proxy.getFeatureRequest = New MelleLio.WsHelpDesk.Proxy.getFeatureRequest()
            inValue.Key = Key
            Dim retVal As MelleLio.WsHelpDesk.Proxy.getFeatureResponse = CType(Me, MelleLio.WsHelpDesk.Proxy.IAppGlobal).getFeature(inValue)
            Return retVal.getFeatureResult
        End Function

        ''' <summary>
        ''' GetBankDetails implementation, forwarded to the channel without change.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function GetBankDetails(ByVal request As MelleLio.WsHelpDesk.Proxy.GetBankDetailsRequest) As MelleLio.WsHelpDesk.Proxy.GetBankDetailsResponse Implements MelleLio.WsHelpDesk.Proxy.IAppGlobal.GetBankDetails
            Return MyBase.Channel.GetBankDetails(request)
        End Function

        ''' <summary>
        ''' Input-free call that returns the bank details DataSet.
        ''' </summary>
        Public Function GetBankDetails() As System.Data.DataSet
            Dim inValue As MelleLio.WsHelpDesk.Proxy.GetBankDetailsRequest = New MelleLio.WsHelpDesk.Proxy.GetBankDetailsRequest()
            Dim retVal As MelleLio.WsHelpDesk.Proxy.GetBankDetailsResponse = CType(Me, MelleLio.WsHelpDesk.Proxy.IAppGlobal).GetBankDetails(inValue)
            Return retVal.GetBankDetailsResult
        End Function

        ''' <summary>
        ''' SendMail_SMS is implemented under a longer name; the Boolean overload below calls it
        ''' through the interface.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function MelleLio_WsHelpDesk_Proxy_IAppGlobal_SendMail_SMS(ByVal request As MelleLio.WsHelpDesk.Proxy.SendMail_SMSRequest) As MelleLio.WsHelpDesk.Proxy.SendMail_SMSResponse Implements MelleLio.WsHelpDesk.Proxy.IAppGlobal.SendMail_SMS
            Return MyBase.Channel.SendMail_SMS(request)
        End Function

        ''' <summary>
        ''' Returns the service's Boolean answer. A channel exception propagates to the caller
        ''' instead of becoming False.
        ''' </summary>
        Public Function SendMail_SMS(ByVal ParametersXml As String) As Boolean
            Dim inValue As MelleLio.WsHelpDesk.Proxy.SendMail_SMSRequest = New MelleLio.WsHelpDesk.Proxy.SendMail_SMSRequest()
            inValue.ParametersXml = ParametersXml
            Dim retVal As MelleLio.WsHelpDesk.Proxy.SendMail_SMSResponse = CType(Me, MelleLio.WsHelpDesk.Proxy.IAppGlobal).SendMail_SMS(inValue)
            Return retVal.SendMail_SMSResult
        End Function

        ''' <summary>
        ''' GetMICRCode implementation, forwarded directly to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function GetMICRCode(ByVal request As MelleLio.WsHelpDesk.Proxy.GetMICRCodeRequest) As MelleLio.WsHelpDesk.Proxy.GetMICRCodeResponse Implements MelleLio.WsHelpDesk.Proxy.IAppGlobal.GetMICRCode
            Return MyBase.Channel.GetMICRCode(request)
        End Function

        ''' <summary>
        ''' Same unwrap pattern as the other input-free calls: an empty request goes in and the
        ''' DataSet comes back.
        ''' </summary>
        Public Function GetMICRCode() As System.Data.DataSet
            Dim inValue As MelleLio.WsHelpDesk.Proxy.GetMICRCodeRequest = New MelleLio.WsHelpDesk.Proxy.GetMICRCodeRequest()
            Dim retVal As MelleLio.WsHelpDesk.Proxy.GetMICRCodeResponse = CType(Me, MelleLio.WsHelpDesk.Proxy.IAppGlobal).GetMICRCode(inValue)
            Return retVal.GetMICRCodeResult
        End Function
    End Class

End Namespace
