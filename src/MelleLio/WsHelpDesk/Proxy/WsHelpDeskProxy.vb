' Declares client-side WCF service contracts for two remote services. The first has a single
' operation that returns a configuration check string. In the second, each operation takes one
' request object and returns one response object. The attributes carry the configuration names
' that bind each contract to an endpoint, and the SOAP action strings the service uses to dispatch
' a call. Every operation on the second contract uses XmlSerializer for its messages.
Namespace MelleLio.WsHelpDesk.Proxy

    ''' <summary>
    ''' Regenerating this contract from the service replaces hand edits. ConfigurationName must
    ''' match the contract named by the client endpoint in the application configuration.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.ServiceModel.ServiceContractAttribute(ConfigurationName:="MelleLio.WsHelpDesk.Proxy.IAppConfig")> _
    Public Interface IAppConfig

        ''' <summary>
        ''' This operation has no XmlSerializerFormat, so it uses WCF's default
        ''' DataContractSerializer, unlike every operation on IAppGlobal.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IAppConfig/CheckConfiguration", ReplyAction:="http://tempuri.org/IAppConfig/CheckConfigurationResponse")> _
        Function CheckConfiguration() As String
    End Interface

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.ServiceModel.ServiceContractAttribute(ConfigurationName:="MelleLio.WsHelpDesk.Proxy.IAppGlobal")> _
    Public Interface IAppGlobal

        ''' <summary>
        ''' Each Action and ReplyAction string must match the service's strings exactly; changing
        ''' one on only one side makes the call fail to dispatch. With XmlSerializerFormat, the
        ''' request and response types define the XML body shape, so renaming their members changes
        ''' the message sent.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IAppGlobal/GetSysMessages", ReplyAction:="http://tempuri.org/IAppGlobal/GetSysMessagesResponse"), _
         System.ServiceModel.XmlSerializerFormatAttribute()> _
        Function GetSysMessages(ByVal request As GetSysMessagesRequest) As GetSysMessagesResponse

        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IAppGlobal/GetAccountBasicDetails", ReplyAction:="http://tempuri.org/IAppGlobal/GetAccountBasicDetailsResponse"), _
         System.ServiceModel.XmlSerializerFormatAttribute()> _
        Function GetAccountBasicDetails(ByVal request As GetAccountBasicDetailsRequest) As GetAccountBasicDetailsResponse

        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IAppGlobal/GetMenus", ReplyAction:="http://tempuri.org/IAppGlobal/GetMenusResponse"), _
         System.ServiceModel.XmlSerializerFormatAttribute()> _
        Function GetMenus(ByVal request As GetMenusRequest) As GetMenusResponse

        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IAppGlobal/GetMenusByLoginUser", ReplyAction:="http://tempuri.org/IAppGlobal/GetMenusByLoginUserResponse"), _
         System.ServiceModel.XmlSerializerFormatAttribute()> _
        Function GetMenusByLoginUser(ByVal request As GetMenusByLoginUserRequest) As GetMenusByLoginUserResponse

        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IAppGlobal/GetModuleName", ReplyAction:="http://tempuri.org/IAppGlobal/GetModuleNameResponse"), _
         System.ServiceModel.XmlSerializerFormatAttribute()> _
        Function GetModuleName(ByVal request As GetModuleNameRequest) As GetModuleNameResponse

        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IAppGlobal/GetClientEmailConfig", ReplyAction:="http://tempuri.org/IAppGlobal/GetClientEmailConfigResponse"), _
         System.ServiceModel.XmlSerializerFormatAttribute()> _
        Function GetClientEmailConfig(ByVal request As GetClientEmailConfigRequest) As GetClientEmailConfigResponse

        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IAppGlobal/GetBankVariableValue", ReplyAction:="http://tempuri.org/IAppGlobal/GetBankVariableValueResponse"), _
         System.ServiceModel.XmlSerializerFormatAttribute()> _
        Function GetBankVariableValue(ByVal request As GetBankVariableValueRequest) As GetBankVariableValueResponse

        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IAppGlobal/GetAccountTypeList", ReplyAction:="http://tempuri.org/IAppGlobal/GetAccountTypeListResponse"), _
         System.ServiceModel.XmlSerializerFormatAttribute()> _
        Function GetAccountTypeList(ByVal request As GetAccountTypeListRequest) As GetAccountTypeListResponse

        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IAppGlobal/GetPoweredBy", ReplyAction:="http://tempuri.org/IAppGlobal/GetPoweredByResponse"), _
         System.ServiceModel.XmlSerializerFormatAttribute()> _
        Function GetPoweredBy(ByVal request As GetPoweredByRequest) As GetPoweredByResponse

        ''' <summary>
        ''' The lowercase operation names here appear with the same casing in their Action strings,
        ''' and that casing has to match the service's.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IAppGlobal/getPageActivityByloginUser", ReplyAction:="http://tempuri.org/IAppGlobal/getPageActivityByloginUserResponse"), _
         System.ServiceModel.XmlSerializerFormatAttribute()> _
        Function getPageActivityByloginUser(ByVal request As getPageActivityByloginUserRequest) As getPageActivityByloginUserResponse

        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IAppGlobal/getFeature", ReplyAction:="http://tempuri.org/IAppGlobal/getFeatureResponse"), _
         System.ServiceModel.XmlSerializerFormatAttribute()> _
        Function getFeature(ByVal request As getFeatureRequest) As getFeatureResponse

        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IAppGlobal/GetBankDetails", ReplyAction:="http://tempuri.org/IAppGlobal/GetBankDetailsResponse"), _
         System.ServiceModel.XmlSerializerFormatAttribute()> _
        Function GetBankDetails(ByVal request As GetBankDetailsRequest) As GetBankDetailsResponse

        ''' <summary>
        ''' The underscore is part of the operation name and appears in its Action, request type and
        ''' response type alike.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IAppGlobal/SendMail_SMS", ReplyAction:="http://tempuri.org/IAppGlobal/SendMail_SMSResponse"), _
         System.ServiceModel.XmlSerializerFormatAttribute()> _
        Function SendMail_SMS(ByVal request As SendMail_SMSRequest) As SendMail_SMSResponse

        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IAppGlobal/GetMICRCode", ReplyAction:="http://tempuri.org/IAppGlobal/GetMICRCodeResponse"), _
         System.ServiceModel.XmlSerializerFormatAttribute()> _
        Function GetMICRCode(ByVal request As GetMICRCodeRequest) As GetMICRCodeResponse
    End Interface

End Namespace
