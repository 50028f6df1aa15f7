' Defines the request and response message shapes a client uses to call a help-desk web service
' for sign-in, password changes, login-name changes, access logs, login policy and e-mail
' settings. Each operation gets a pair of classes: the request's wrapper element carries the
' operation name, and the response's wrapper adds the suffix Response, both in the same XML
' namespace. A caller fills a request through its positional constructor or field by field. The
' service framework writes the public fields inside the wrapper in ascending Order, and the reply
' is read into the matching response class. The classes share no state; each instance holds one
' message.
Namespace MelleLio.WsHelpDesk.Proxy
    
    ''' <summary>
    ''' Carries a sign-in attempt as four string body members inside an Authenticate wrapper.
    ''' DebuggerStepThrough makes the debugger step over these members, and EditorBrowsable Advanced
    ''' keeps the class out of default IntelliSense lists. The wrapper name, namespace and field
    ''' names together form the wire format. Renaming any of them means the elements no longer match
    ''' what the service expects for this operation.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Authenticate", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class AuthenticateRequest
        
        ''' <summary>
        ''' Order fixes each element's position inside the wrapper, and Order 0 is written first.
        ''' Changing the Order values reorders the XML even if the field declarations stay where
        ''' they are. When the XmlSerializer formats the message, IsNullable means a Nothing value
        ''' is still written as an element flagged nil rather than left out.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public userName As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public password As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public sessionId As String
        
        ''' <summary>
        ''' This class applies no format or length check to sessionId or loginInfo. Whatever string
        ''' is assigned is sent as it stands.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public loginInfo As String
        
        ''' <summary>
        ''' Every string starts as Nothing, so each goes out as a nil element unless it is set
        ''' before the call.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The arguments map to fields in the same sequence as their Order values, from userName at
        ''' 0 to loginInfo at 3. All four are strings, so swapping two arguments still compiles and
        ''' sends the values under the wrong elements.
        ''' </summary>
        Public Sub New(ByVal userName As String, ByVal password As String, ByVal sessionId As String, ByVal loginInfo As String)
            MyBase.New
            ' Me. is required because each parameter has the same name as its field. Without the
            ' qualifier the parameter would be assigned to itself and the field would stay
            ' Nothing.
            Me.userName = userName
            Me.password = password
            Me.sessionId = sessionId
            Me.loginInfo = loginInfo
        End Sub
    End Class
    
    ''' <summary>
    ''' This is the reply to Authenticate, and its only body member is a DataSet. The tables and
    ''' columns inside come from the service and are not fixed here. With IsNullable a nil element
    ''' reads back as Nothing, so test the field before using its tables.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="AuthenticateResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class AuthenticateResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public AuthenticateResult As System.Data.DataSet
        
        ''' <summary>
        ''' Leaves AuthenticateResult as Nothing, so an instance built this way carries no tables
        ''' until one is assigned.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal AuthenticateResult As System.Data.DataSet)
            MyBase.New
            Me.AuthenticateResult = AuthenticateResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for the OLD operation, whose only body member is an Integer LoginId at Order 0. A
    ''' value type has no nil form, so the element is always sent, as 0 when unset. A zero therefore
    ''' cannot be told apart from an id that was never assigned.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="OLD", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class OLDRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public LoginId As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal LoginId As Integer)
            MyBase.New
            Me.LoginId = LoginId
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply to OLD, carrying a single DataSet whose content is decided by the service. It may be
    ''' Nothing when the reply element is nil.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="OLDResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class OLDResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public OLDResult As System.Data.DataSet
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal OLDResult As System.Data.DataSet)
            MyBase.New
            Me.OLDResult = OLDResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Has no body members, so the message is an empty GetLoginPloicy wrapper element. The
    ''' parameterless constructor is all a caller needs. The wrapper name must keep this exact
    ''' spelling because XML element names are matched literally.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetLoginPloicy", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class GetLoginPloicyRequest
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply to GetLoginPloicy with one DataSet result at Order 0. It is Nothing when the element
    ''' arrives nil.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetLoginPloicyResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class GetLoginPloicyResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetLoginPloicyResult As System.Data.DataSet
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetLoginPloicyResult As System.Data.DataSet)
            MyBase.New
            Me.GetLoginPloicyResult = GetLoginPloicyResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Ten body members at Orders 0 to 9 drive one password check or change. LoginId is a String
    ''' here, while OLDRequest sends it as an Integer. GetAccessLogsRequest and
    ''' UpdateLoginNameRequest also send it as an Integer, spelled loginId. XML names are
    ''' case-sensitive, so each class must keep its own type and spelling.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ValidateAndUpdatePassword", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class ValidateAndUpdatePasswordRequest
        
        ''' <summary>
        ''' Boolean members carry no IsNullable setting and are always sent. A value left unset goes
        ''' out as False, so leaving one unassigned is the same as choosing False.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public isTransaction As Boolean
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public isProfilePass As Boolean
        
        ''' <summary>
        ''' oldPassword, newPassword and confirmedPassword follow LoginId at Orders 3 to 5. This
        ''' class copies them as given and does not compare newPassword with confirmedPassword.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public LoginId As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public oldPassword As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=4), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public newPassword As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=5), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public confirmedPassword As String
        
        ''' <summary>
        ''' errorStr appears both here at Order 6 and in ValidateAndUpdatePasswordResponse at Order
        ''' 1. A value goes out with the request, and the service's value comes back in the reply.
        ''' Read the reply's copy for the outcome text.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=6), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public errorStr As String
        
        ''' <summary>
        ''' The two required flags are strings, not Booleans. Whatever text the service accepts must
        ''' be supplied as is, because this class does no conversion.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=7), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public IS_TRANPASSWORD_REQUIRED As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=8), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public IS_PROFILEPASSWORD_REQUIRED As String
        
        ''' <summary>
        ''' IsValidateOnly is the last element, at Order 9, and it defaults to False when not set.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=9)>  _
        Public IsValidateOnly As Boolean
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The ten parameters follow Orders 0 to 9. The three password strings sit next to each
        ''' other and share a type, so a positional slip between them is not caught at compile time.
        ''' Named arguments make the mapping explicit.
        ''' </summary>
        Public Sub New(ByVal isTransaction As Boolean, ByVal isProfilePass As Boolean, ByVal LoginId As String, ByVal oldPassword As String, ByVal newPassword As String, ByVal confirmedPassword As String, ByVal errorStr As String, ByVal IS_TRANPASSWORD_REQUIRED As String, ByVal IS_PROFILEPASSWORD_REQUIRED As String, ByVal IsValidateOnly As Boolean)
            MyBase.New
            Me.isTransaction = isTransaction
            Me.isProfilePass = isProfilePass
            Me.LoginId = LoginId
            Me.oldPassword = oldPassword
            Me.newPassword = newPassword
            Me.confirmedPassword = confirmedPassword
            Me.errorStr = errorStr
            Me.IS_TRANPASSWORD_REQUIRED = IS_TRANPASSWORD_REQUIRED
            Me.IS_PROFILEPASSWORD_REQUIRED = IS_PROFILEPASSWORD_REQUIRED
            Me.IsValidateOnly = IsValidateOnly
        End Sub
    End Class
    
    ''' <summary>
    ''' The reply pairs a Boolean result at Order 0 with errorStr at Order 1. A new instance reports
    ''' False until the result is assigned, so a default-built response looks like a failure.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ValidateAndUpdatePasswordResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class ValidateAndUpdatePasswordResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public ValidateAndUpdatePasswordResult As Boolean
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public errorStr As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal ValidateAndUpdatePasswordResult As Boolean, ByVal errorStr As String)
            MyBase.New
            Me.ValidateAndUpdatePasswordResult = ValidateAndUpdatePasswordResult
            Me.errorStr = errorStr
        End Sub
    End Class
    
    ''' <summary>
    ''' Fifteen body members at Orders 0 to 14. LoginId comes first, followed by three old, new and
    ''' confirmed groups for the sign, transaction and profile passwords in that fixed sequence.
    ''' errorStr, erroRelation, the two required flags and IsValidateOnly come last. The Order
    ''' values encode this grouping, so moving a field inside the class has no effect unless its
    ''' Order changes too.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ValidateLoginAndPwdUpdateBoth", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class ValidateLoginAndPwdUpdateBothRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public LoginId As String
        
        ''' <summary>
        ''' The sign password group takes Orders 1 to 3, the transaction group 4 to 6 and the
        ''' profile group 7 to 9. Each group keeps the same old, new, confirmed pattern.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public oldSignPwd As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public newSignPwd As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public confirmedSignPwd As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=4), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public oldTrPwd As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=5), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public newTrPwd As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=6), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public confirmedTrPwd As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=7), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public oldProfilePwd As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=8), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public newProfilePwd As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=9), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public confirmedProfilePwd As String
        
        ''' <summary>
        ''' errorStr and erroRelation are also returned in ValidateLoginAndPwdUpdateBothResponse at
        ''' Orders 1 and 2. Their values travel out with the request and come back with the reply.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=10), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public errorStr As String
        
        ''' <summary>
        ''' erroRelation is an Integer with no nil form, so it is always sent, as 0 when unset.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=11)>  _
        Public erroRelation As Integer
        
        ''' <summary>
        ''' These flags are the same as in ValidateAndUpdatePasswordRequest, but here they sit at
        ''' Orders 12 and 13 instead of 7 and 8. The two request classes therefore cannot share one
        ''' layout.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=12), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public IS_TRANPASSWORD_REQUIRED As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=13), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public IS_PROFILEPASSWORD_REQUIRED As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=14)>  _
        Public IsValidateOnly As Boolean
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Each argument lands on the field with the matching Order. For example, the ninth
        ''' argument fills newProfilePwd at Order 8, and the eleventh fills errorStr at Order 10.
        ''' Thirteen of the fifteen parameters are strings, so counting positions carefully or using
        ''' named arguments avoids silent swaps.
        ''' </summary>
        Public Sub New(ByVal LoginId As String, ByVal oldSignPwd As String, ByVal newSignPwd As String, ByVal confirmedSignPwd As String, ByVal oldTrPwd As String, ByVal newTrPwd As String, ByVal confirmedTrPwd As String, ByVal oldProfilePwd As String, ByVal newProfilePwd As String, ByVal confirmedProfilePwd As String, ByVal errorStr As String, ByVal erroRelation As Integer, ByVal IS_TRANPASSWORD_REQUIRED As String, ByVal IS_PROFILEPASSWORD_REQUIRED As String, ByVal IsValidateOnly As Boolean)
            MyBase.New
            Me.LoginId = LoginId
            Me.oldSignPwd = oldSignPwd
            Me.newSignPwd = newSignPwd
            Me.confirmedSignPwd = confirmedSignPwd
            Me.oldTrPwd = oldTrPwd
            Me.newTrPwd = newTrPwd
            Me.confirmedTrPwd = confirmedTrPwd
            Me.oldProfilePwd = oldProfilePwd
            Me.newProfilePwd = newProfilePwd
            Me.confirmedProfilePwd = confirmedProfilePwd
            Me.errorStr = errorStr
            Me.erroRelation = erroRelation
            Me.IS_TRANPASSWORD_REQUIRED = IS_TRANPASSWORD_REQUIRED
            Me.IS_PROFILEPASSWORD_REQUIRED = IS_PROFILEPASSWORD_REQUIRED
            Me.IsValidateOnly = IsValidateOnly
        End Sub
    End Class
    
    ''' <summary>
    ''' The reply carries a Boolean result plus the errorStr and erroRelation values from the
    ''' service. The Boolean and Integer fields default to False and 0 on a new instance.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ValidateLoginAndPwdUpdateBothResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class ValidateLoginAndPwdUpdateBothResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public ValidateLoginAndPwdUpdateBothResult As Boolean
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public errorStr As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public erroRelation As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal ValidateLoginAndPwdUpdateBothResult As Boolean, ByVal errorStr As String, ByVal erroRelation As Integer)
            MyBase.New
            Me.ValidateLoginAndPwdUpdateBothResult = ValidateLoginAndPwdUpdateBothResult
            Me.errorStr = errorStr
            Me.erroRelation = erroRelation
        End Sub
    End Class
    
    ''' <summary>
    ''' Asks for access logs by an Integer loginId, which is always sent and is 0 when unset. The
    ''' error field here is spelled errorString, not errorStr, so code handling both forms cannot
    ''' assume one name.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAccessLogs", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class GetAccessLogsRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public loginId As Integer
        
        ''' <summary>
        ''' errorString appears here at Order 1 and again at Order 1 in GetAccessLogsResponse. A
        ''' value goes out with the request and the service's value comes back with the reply.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public errorString As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal loginId As Integer, ByVal errorString As String)
            MyBase.New
            Me.loginId = loginId
            Me.errorString = errorString
        End Sub
    End Class
    
    ''' <summary>
    ''' The reply carries the log DataSet at Order 0 and the returned errorString at Order 1. Either
    ''' may be Nothing when its element arrives nil.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAccessLogsResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class GetAccessLogsResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetAccessLogsResult As System.Data.DataSet
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public errorString As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetAccessLogsResult As System.Data.DataSet, ByVal errorString As String)
            MyBase.New
            Me.GetAccessLogsResult = GetAccessLogsResult
            Me.errorString = errorString
        End Sub
    End Class
    
    ''' <summary>
    ''' Carries an Integer loginId plus old, new and confirm name strings at Orders 1 to 3. This
    ''' class does not check that newLoginName equals confirmLoginName. All three are sent as given.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateLoginName", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class UpdateLoginNameRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public loginId As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public oldLoginName As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public newLoginName As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public confirmLoginName As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Arguments follow Orders 0 to 3. The three name strings can be swapped by position
        ''' without any compile error.
        ''' </summary>
        Public Sub New(ByVal loginId As Integer, ByVal oldLoginName As String, ByVal newLoginName As String, ByVal confirmLoginName As String)
            MyBase.New
            Me.loginId = loginId
            Me.oldLoginName = oldLoginName
            Me.newLoginName = newLoginName
            Me.confirmLoginName = confirmLoginName
        End Sub
    End Class
    
    ''' <summary>
    ''' The reply holds only a Boolean with no error text, so the caller learns only whether the
    ''' change succeeded. The field defaults to False until it is set.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateLoginNameResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class UpdateLoginNameResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public UpdateLoginNameResult As Boolean
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal UpdateLoginNameResult As Boolean)
            MyBase.New
            Me.UpdateLoginNameResult = UpdateLoginNameResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Uses the same four strings at the same Orders 0 to 3 as AuthenticateRequest, then adds
    ''' CheckTran at Order 4. The wrapper name differs, so the two request classes are not
    ''' interchangeable even where their fields match.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="AuthenticateTranPwd", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class AuthenticateTranPwdRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public userName As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public password As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public sessionId As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public loginInfo As String
        
        ''' <summary>
        ''' CheckTran is an Integer that is always sent, as 0 when unset. This class places no range
        ''' on it.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=4)>  _
        Public CheckTran As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal userName As String, ByVal password As String, ByVal sessionId As String, ByVal loginInfo As String, ByVal CheckTran As Integer)
            MyBase.New
            Me.userName = userName
            Me.password = password
            Me.sessionId = sessionId
            Me.loginInfo = loginInfo
            Me.CheckTran = CheckTran
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply to AuthenticateTranPwd with one DataSet result at Order 0. It may be Nothing when the
    ''' element arrives nil.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="AuthenticateTranPwdResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class AuthenticateTranPwdResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public AuthenticateTranPwdResult As System.Data.DataSet
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal AuthenticateTranPwdResult As System.Data.DataSet)
            MyBase.New
            Me.AuthenticateTranPwdResult = AuthenticateTranPwdResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Sends clientId, EmailID and MobileNo as nullable strings at Orders 0 to 2, followed by an
    ''' Integer LOGINDETAILS_MEDIA at Order 3. The class does not tie either contact string to that
    ''' Integer, so every field goes out whatever its value.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="IsClientEmailAvailable", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class IsClientEmailAvailableRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public clientId As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public EmailID As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public MobileNo As String
        
        ''' <summary>
        ''' LOGINDETAILS_MEDIA is a value type with no nil form. It goes out as 0 when the caller
        ''' leaves it unset.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3)>  _
        Public LOGINDETAILS_MEDIA As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal clientId As String, ByVal EmailID As String, ByVal MobileNo As String, ByVal LOGINDETAILS_MEDIA As Integer)
            MyBase.New
            Me.clientId = clientId
            Me.EmailID = EmailID
            Me.MobileNo = MobileNo
            Me.LOGINDETAILS_MEDIA = LOGINDETAILS_MEDIA
        End Sub
    End Class
    
    ''' <summary>
    ''' The reply holds one Boolean at Order 0, which is False on a freshly built instance.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="IsClientEmailAvailableResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class IsClientEmailAvailableResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public IsClientEmailAvailableResult As Boolean
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal IsClientEmailAvailableResult As Boolean)
            MyBase.New
            Me.IsClientEmailAvailableResult = IsClientEmailAvailableResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Has no body members, so the message is an empty getEmailConfig wrapper. The lowercase first
    ''' letter must be kept, because the element name is matched exactly.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="getEmailConfig", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class getEmailConfigRequest
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply to getEmailConfig carrying one DataSet at Order 0, whose content is decided by the
    ''' service. It is Nothing when the element arrives nil.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="getEmailConfigResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class getEmailConfigResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public getEmailConfigResult As System.Data.DataSet
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal getEmailConfigResult As System.Data.DataSet)
            MyBase.New
            Me.getEmailConfigResult = getEmailConfigResult
        End Sub
    End Class
End Namespace
