Namespace MelleLio.WsHelpDesk.Proxy

    ''' <summary>
    ''' With IsWrapped, the body is one element named by WrapperName in WrapperNamespace. Both must
    ''' match the service's operation, or the service cannot match the message. This request has no
    ''' members, so the element is empty.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetSysMessages", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetSysMessagesRequest

        ''' <summary>
        ''' The class declares no fields, so the request always goes out exactly as this constructor
        ''' leaves it.
        ''' </summary>
        Public Sub New()
            ' Explicit call to the Object constructor; it adds nothing beyond the implicit call.
            MyBase.New
        End Sub
    End Class

    ''' <summary>
    ''' Reply to GetSysMessages. Both the wrapper name and the namespace must match what the service
    ''' writes, or the result cannot be read from the reply.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetSysMessagesResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetSysMessagesResponse

        ''' <summary>
        ''' IsNullable sends a null result as an explicit nil element, so callers can receive
        ''' Nothing instead of an empty DataSet.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetSysMessagesResult As DataSet

        ''' <summary>
        ''' Leaves GetSysMessagesResult as Nothing until the reply is deserialized into it.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' Stores the given DataSet reference itself, so later changes to that DataSet show through
        ''' this response.
        ''' </summary>
        Public Sub New(ByVal GetSysMessagesResult As DataSet)
            MyBase.New
            ' Me. is needed because the parameter has the same name as the field; without it the
            ' parameter would be assigned to itself and the field would stay Nothing.
            Me.GetSysMessagesResult = GetSysMessagesResult
        End Sub
    End Class

    ''' <summary>
    ''' Request for GetAccountBasicDetails, carrying two Integer IDs inside one wrapper element in
    ''' the tempuri.org namespace.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAccountBasicDetails", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetAccountBasicDetailsRequest

        ''' <summary>
        ''' Order sets each element's position inside the wrapper: accountId first, orgElementId
        ''' second. Changing an Order value or a field name changes the wire format the service
        ''' expects.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public accountId As Integer

        ''' <summary>
        ''' Position 1, after accountId. Unlike the results in the response classes, this Integer
        ''' can never be Nothing, so the service always receives a number.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public orgElementId As Integer

        ''' <summary>
        ''' Creates an empty request that is then filled field by field before sending.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' Sets both fields at once. An Integer field left unset still goes out, as 0, because
        ''' value fields are always serialized.
        ''' </summary>
        Public Sub New(ByVal accountId As Integer, ByVal orgElementId As Integer)
            ' The assignments run in declaration order, but the wire order comes from the Order
            ' values, not from this sequence.
            MyBase.New
            Me.accountId = accountId
            Me.orgElementId = orgElementId
        End Sub
    End Class

    ''' <summary>
    ''' Reply to GetAccountBasicDetails; its wrapper name is the request's wrapper name with
    ''' Response appended.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAccountBasicDetailsResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetAccountBasicDetailsResponse

        ''' <summary>
        ''' A service that returns no data gives Nothing here rather than an empty DataSet, so
        ''' callers must check before reading Tables.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetAccountBasicDetailsResult As DataSet

        ''' <summary>
        ''' Leaves the result as Nothing until a reply fills it.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' Nothing is accepted and is written as a nil element when serialized.
        ''' </summary>
        Public Sub New(ByVal GetAccountBasicDetailsResult As DataSet)
            MyBase.New
            Me.GetAccountBasicDetailsResult = GetAccountBasicDetailsResult
        End Sub
    End Class

    ''' <summary>
    ''' Request for GetMenus with a menu ID and an account type code, both Integers.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetMenus", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetMenusRequest

        ''' <summary>
        ''' menuid goes first and AccountTypeCode second; both are sent as 0 when unset.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public menuid As Integer

        ''' <summary>
        ''' Position 1, after menuid. The two Integers differ on the wire only by element name and
        ''' order, so passing them swapped to the constructor goes unnoticed here.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public AccountTypeCode As Integer

        ''' <summary>
        ''' Both IDs stay 0 until set.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' Parameters are taken in wire order, menuid then AccountTypeCode, matching the Order
        ''' values.
        ''' </summary>
        Public Sub New(ByVal menuid As Integer, ByVal AccountTypeCode As Integer)
            MyBase.New
            ' Me. distinguishes each field from the parameter of the same name; without it the
            ' fields would keep 0.
            Me.menuid = menuid
            Me.AccountTypeCode = AccountTypeCode
        End Sub
    End Class

    ''' <summary>
    ''' Reply to GetMenus, holding one DataSet in a GetMenusResponse wrapper.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetMenusResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetMenusResponse

        ''' <summary>
        ''' Nothing when the service sends a nil element, as with the other DataSet results.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetMenusResult As DataSet

        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' Keeps the reference passed in; Nothing is allowed.
        ''' </summary>
        Public Sub New(ByVal GetMenusResult As DataSet)
            MyBase.New
            Me.GetMenusResult = GetMenusResult
        End Sub
    End Class

    ''' <summary>
    ''' Request for GetMenusByLoginUser: three Integer IDs in one wrapper element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetMenusByLoginUser", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetMenusByLoginUserRequest

        ''' <summary>
        ''' The three IDs go out in Order 0 to 2. Inserting a member means renumbering those after
        ''' it to keep the wire order.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public menuid As Integer

        ''' <summary>
        ''' Order 1, between menuid and ParentLoginId.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public loginId As Integer

        ''' <summary>
        ''' Order 2, last in the wrapper. Nothing on this side ties its value to loginId.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public ParentLoginId As Integer

        ''' <summary>
        ''' All three IDs are 0 until assigned.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' Parameters follow the Order values, so positional calls line up with the wire order.
        ''' </summary>
        Public Sub New(ByVal menuid As Integer, ByVal loginId As Integer, ByVal ParentLoginId As Integer)
            MyBase.New
            Me.menuid = menuid
            Me.loginId = loginId
            Me.ParentLoginId = ParentLoginId
        End Sub
    End Class

    ''' <summary>
    ''' Reply to GetMenusByLoginUser; same shape as the other DataSet replies.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetMenusByLoginUserResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetMenusByLoginUserResponse

        ''' <summary>
        ''' May be Nothing after a call; check before use.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetMenusByLoginUserResult As DataSet

        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' Stores the reference as given, without copying the DataSet.
        ''' </summary>
        Public Sub New(ByVal GetMenusByLoginUserResult As DataSet)
            MyBase.New
            Me.GetMenusByLoginUserResult = GetMenusByLoginUserResult
        End Sub
    End Class

    ''' <summary>
    ''' Request for GetModuleName, carrying a single login ID.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetModuleName", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetModuleNameRequest

        ''' <summary>
        ''' The only member, at Order 0; a request built with the parameterless constructor sends 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public loginId As Integer

        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' Sets the one field, so the request is complete after this call.
        ''' </summary>
        Public Sub New(ByVal loginId As Integer)
            MyBase.New
            Me.loginId = loginId
        End Sub
    End Class

    ''' <summary>
    ''' Reply to GetModuleName; unlike the other replies in this file, its result is a String rather
    ''' than a DataSet.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetModuleNameResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetModuleNameResponse

        ''' <summary>
        ''' A String result, nullable like the DataSet results, so callers may get Nothing.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetModuleNameResult As String

        ''' <summary>
        ''' Leaves the result as Nothing until the reply is read.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' Nothing is accepted here and is written as a nil element.
        ''' </summary>
        Public Sub New(ByVal GetModuleNameResult As String)
            MyBase.New
            Me.GetModuleNameResult = GetModuleNameResult
        End Sub
    End Class

    ''' <summary>
    ''' Like GetSysMessagesRequest, this carries no parameters, only the empty wrapper element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetClientEmailConfig", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetClientEmailConfigRequest

        ''' <summary>
        ''' The request has nothing to set, so this constructor is all that is needed before sending
        ''' it.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class

End Namespace
