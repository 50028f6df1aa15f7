' Defines the SOAP message shapes a WCF client exchanges with a remote service for login,
' password, e-mail and account lookups. Each operation has a request class whose public fields
' become child elements of a wrapper element named after the operation, and a response class whose
' single result field is read from a wrapper named after the operation plus "Response". A caller
' fills a request through its full constructor; WCF writes the fields in ascending Order, and the
' reply is read back into the matching response through its parameterless constructor. No state is
' shared between classes. DbTransaction and MarshalByRefObject are local classes that carry only
' an opaque __identity value, so a transaction travels as data rather than as a live object.
Namespace MelleLio.WsHelpDesk.Proxy
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="forgotPassword", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class forgotPasswordRequest
        
        ''' <summary>
        ''' Order 0 puts this element first inside the forgotPassword wrapper; the Order values 0 to
        ''' 4 fix the element sequence on the wire, so renumbering or reordering these fields
        ''' changes the XML the service receives.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public LoginID As String
        
        ''' <summary>
        ''' IsNullable on the string fields makes a Nothing value serialize as an explicit nil
        ''' element rather than being dropped, so the service can tell an unset EmailID from a
        ''' missing element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public EmailID As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public CustomerID As String
        
        ''' <summary>
        ''' MobileNo is the last nullable field; an empty string is sent as an empty element, which
        ''' differs from the nil element written for Nothing.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public MobileNo As String
        
        ''' <summary>
        ''' This is an Integer value type, so it is always present in the message; when the
        ''' parameterless constructor is used and nothing is assigned, the service receives 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=4)>  _
        Public LOGINDETAILS_MEDIA As Integer
        
        ''' <summary>
        ''' The parameterless constructor lets WCF create the instance before it fills fields during
        ''' deserialization, and it leaves every string field Nothing and the Integer at 0.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The arguments are copied to fields one to one in the same order as their Order values,
        ''' so a call such as New("u1", Nothing, "c9", "555", 2) sends LoginID u1, a nil EmailID,
        ''' CustomerID c9, MobileNo 555 and 2.
        ''' </summary>
        Public Sub New(ByVal LoginID As String, ByVal EmailID As String, ByVal CustomerID As String, ByVal MobileNo As String, ByVal LOGINDETAILS_MEDIA As Integer)
            MyBase.New
            Me.LoginID = LoginID
            Me.EmailID = EmailID
            Me.CustomerID = CustomerID
            Me.MobileNo = MobileNo
            Me.LOGINDETAILS_MEDIA = LOGINDETAILS_MEDIA
        End Sub
    End Class
    
    ''' <summary>
    ''' This wrapper name must match the service's reply element exactly; otherwise WCF cannot map
    ''' the reply body onto this class.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="forgotPasswordResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class forgotPasswordResponse
        
        ''' <summary>
        ''' The single result string carries whatever the service returns for forgotPassword; a nil
        ''' element in the reply leaves it Nothing, so callers must check for Nothing before using
        ''' it.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public forgotPasswordResult As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' This constructor builds a response directly, for example in tests; WCF itself uses the
        ''' parameterless constructor and then sets the field.
        ''' </summary>
        Public Sub New(ByVal forgotPasswordResult As String)
            MyBase.New
            Me.forgotPasswordResult = forgotPasswordResult
        End Sub
    End Class
    
    ''' <summary>
    ''' The class has no body members, so the request is an empty GenerateRandomPassword wrapper
    ''' element, and the operation takes no input from the caller.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GenerateRandomPassword", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GenerateRandomPasswordRequest
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' The reply carries a single string under GenerateRandomPasswordResult, which is Nothing when
    ''' the service sends a nil element.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GenerateRandomPasswordResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GenerateRandomPasswordResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GenerateRandomPasswordResult As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GenerateRandomPasswordResult As String)
            MyBase.New
            Me.GenerateRandomPasswordResult = GenerateRandomPasswordResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Like GenerateRandomPasswordRequest, this sends only an empty getThemeDetails wrapper.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="getThemeDetails", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class getThemeDetailsRequest
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' The result is a System.Data.DataSet, so the reply body carries the DataSet's own schema and
    ''' data, and the receiver rebuilds the tables from that content instead of from fields in this
    ''' class.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="getThemeDetailsResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class getThemeDetailsResponse
        
        ''' <summary>
        ''' When the service returns a nil result this stays Nothing, so callers must check it
        ''' before reading Tables.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public getThemeDetailsResult As System.Data.DataSet
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal getThemeDetailsResult As System.Data.DataSet)
            MyBase.New
            Me.getThemeDetailsResult = getThemeDetailsResult
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("svcutil", "4.6.1055.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/System.Data.Common")>  _
    Public Class DbTransaction
        Inherits MarshalByRefObject
        
        ''' <summary>
        ''' The parameterless constructor lets XmlSerializer create the object when it reads a
        ''' DbTransaction element.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' The XmlInclude of DbTransaction lets XmlSerializer accept and write a DbTransaction wherever
    ''' this base type is expected, marking the element with an xsi:type attribute so the derived
    ''' class is restored on read.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("svcutil", "4.6.1055.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/System"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(DbTransaction))>  _
    Public Class MarshalByRefObject
        
        ''' <summary>
        ''' This backing field holds the __identity value as a plain Object, so whatever the
        ''' serializer reads for it is kept without any type check.
        ''' </summary>
        Private __identityField As Object
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The only serialized member of both this class and DbTransaction; IsNullable writes
        ''' Nothing as a nil element, and Order 0 is required because the attribute gives an
        ''' explicit order.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
        Public Property __identity() As Object
            Get
                Return Me.__identityField
            End Get
            Set
                Me.__identityField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' The request carries a login name, a count and a transaction object, sent in that order under
    ''' the GetForgotPwdAttempt wrapper.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetForgotPwdAttempt", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetForgotPwdAttemptRequest
        
        ''' <summary>
        ''' A nullable string; Nothing is sent as a nil element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public LoginName As String
        
        ''' <summary>
        ''' As an Integer, iCount is always serialized, and it defaults to 0 when not set.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public iCount As Integer
        
        ''' <summary>
        ''' The transaction is sent as its serialized form, only the __identity element, so the
        ''' receiver gets data describing a transaction and not a handle to a live one; Nothing is
        ''' sent as nil.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Transaction As DbTransaction
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' This constructor stores the three values unchanged, and passing Nothing for Transaction
        ''' is allowed because the field is nullable.
        ''' </summary>
        Public Sub New(ByVal LoginName As String, ByVal iCount As Integer, ByVal Transaction As DbTransaction)
            MyBase.New
            Me.LoginName = LoginName
            Me.iCount = iCount
            Me.Transaction = Transaction
        End Sub
    End Class
    
    ''' <summary>
    ''' The reply holds a single Integer result.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetForgotPwdAttemptResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetForgotPwdAttemptResponse
        
        ''' <summary>
        ''' Because the result is a value type, a reply that omits the element leaves it at 0, which
        ''' cannot be told apart from a real 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public GetForgotPwdAttemptResult As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetForgotPwdAttemptResult As Integer)
            MyBase.New
            Me.GetForgotPwdAttemptResult = GetForgotPwdAttemptResult
        End Sub
    End Class
    
    ''' <summary>
    ''' The request sends a single nullable LoginName string in the GetLoginID wrapper.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetLoginID", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetLoginIDRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public LoginName As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal LoginName As String)
            MyBase.New
            Me.LoginName = LoginName
        End Sub
    End Class
    
    ''' <summary>
    ''' The reply is a DataSet, so the caller reads the returned rows from its tables rather than
    ''' from a scalar field.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetLoginIDResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetLoginIDResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetLoginIDResult As System.Data.DataSet
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetLoginIDResult As System.Data.DataSet)
            MyBase.New
            Me.GetLoginIDResult = GetLoginIDResult
        End Sub
    End Class
    
    ''' <summary>
    ''' The request sends one nullable clientId string; GetMobileNoRequest uses the same shape.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="getEmailID", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class getEmailIDRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public clientId As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal clientId As String)
            MyBase.New
            Me.clientId = clientId
        End Sub
    End Class
    
    ''' <summary>
    ''' A DataSet reply; Nothing when the service sends nil.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="getEmailIDResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class getEmailIDResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public getEmailIDResult As System.Data.DataSet
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal getEmailIDResult As System.Data.DataSet)
            MyBase.New
            Me.getEmailIDResult = getEmailIDResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Four nullable strings go to the service in Order 0 to 3: LoginName, password, UserId,
    ''' TranPass.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SaveCorporateLoginUsers", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SaveCorporateLoginUsersRequest
        
        ''' <summary>
        ''' All four fields are nullable, so any of them left Nothing is written as a nil element,
        ''' not omitted.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public LoginName As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public password As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public UserId As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public TranPass As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The arguments map in declaration order; swapping password and TranPass here would send
        ''' each value under the other element name.
        ''' </summary>
        Public Sub New(ByVal LoginName As String, ByVal password As String, ByVal UserId As String, ByVal TranPass As String)
            MyBase.New
            Me.LoginName = LoginName
            Me.password = password
            Me.UserId = UserId
            Me.TranPass = TranPass
        End Sub
    End Class
    
    ''' <summary>
    ''' The reply holds a single Integer result, which defaults to 0 when absent.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SaveCorporateLoginUsersResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SaveCorporateLoginUsersResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public SaveCorporateLoginUsersResult As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal SaveCorporateLoginUsersResult As Integer)
            MyBase.New
            Me.SaveCorporateLoginUsersResult = SaveCorporateLoginUsersResult
        End Sub
    End Class
    
    ''' <summary>
    ''' The request carries a complete SMTP send description, with sender credentials, recipient,
    ''' subject, body, server, port and TLS flag, so the service needs no mail settings from
    ''' elsewhere for this call.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SendEmail", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SendEmailRequest
        
        ''' <summary>
        ''' The five strings from UserAddress to smtpserver are nullable and sent at Order 0 to 5,
        ''' ahead of the two value-type fields.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public UserAddress As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public UserPassword As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public emailTo As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public subject As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=4),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public body As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=5),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public smtpserver As String
        
        ''' <summary>
        ''' An Integer that is always serialized; when not assigned it is sent as 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=6)>  _
        Public smtpport As Integer
        
        ''' <summary>
        ''' A Boolean that is always serialized; when not assigned it is sent as False.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=7)>  _
        Public sslenable As Boolean
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' All eight values are copied straight to fields in Order sequence; for example, New(a, p,
        ''' t, "Hi", b, "host", 587, True) sends smtpport 587 and sslenable True.
        ''' </summary>
        Public Sub New(ByVal UserAddress As String, ByVal UserPassword As String, ByVal emailTo As String, ByVal subject As String, ByVal body As String, ByVal smtpserver As String, ByVal smtpport As Integer, ByVal sslenable As Boolean)
            MyBase.New
            Me.UserAddress = UserAddress
            Me.UserPassword = UserPassword
            Me.emailTo = emailTo
            Me.subject = subject
            Me.body = body
            Me.smtpserver = smtpserver
            Me.smtpport = smtpport
            Me.sslenable = sslenable
        End Sub
    End Class
    
    ''' <summary>
    ''' The reply holds a single nullable string result.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SendEmailResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SendEmailResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public SendEmailResult As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal SendEmailResult As String)
            MyBase.New
            Me.SendEmailResult = SendEmailResult
        End Sub
    End Class
    
    ''' <summary>
    ''' This request has no body members and sends only an empty LoginDetailsMedia wrapper.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="LoginDetailsMedia", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class LoginDetailsMediaRequest
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' The reply is one nullable string under LoginDetailsMediaResult.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="LoginDetailsMediaResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class LoginDetailsMediaResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public LoginDetailsMediaResult As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal LoginDetailsMediaResult As String)
            MyBase.New
            Me.LoginDetailsMediaResult = LoginDetailsMediaResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Unlike the other LoginID fields in this namespace, this one is a Short, so only values from
    ''' -32768 to 32767 can be sent, and converting a larger Integer to build it throws an overflow
    ''' exception.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetLoginName", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetLoginNameRequest
        
        ''' <summary>
        ''' As a value type it is always serialized and defaults to 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public LoginID As Short
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal LoginID As Short)
            MyBase.New
            Me.LoginID = LoginID
        End Sub
    End Class
    
    ''' <summary>
    ''' The reply is one nullable string, Nothing when the reply carries nil.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetLoginNameResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetLoginNameResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetLoginNameResult As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetLoginNameResult As String)
            MyBase.New
            Me.GetLoginNameResult = GetLoginNameResult
        End Sub
    End Class
    
    ''' <summary>
    ''' The request sends a single nullable clientId string.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetMobileNo", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetMobileNoRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public clientId As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal clientId As String)
            MyBase.New
            Me.clientId = clientId
        End Sub
    End Class
    
    ''' <summary>
    ''' The reply returns one nullable string, not a DataSet.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetMobileNoResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetMobileNoResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetMobileNoResult As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetMobileNoResult As String)
            MyBase.New
            Me.GetMobileNoResult = GetMobileNoResult
        End Sub
    End Class
    
    ''' <summary>
    ''' The request sends LoginID as a nullable string; GetMultiLoginAccountRequest has the same
    ''' shape.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CheckForFirstLogin", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class CheckForFirstLoginRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public LoginID As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal LoginID As String)
            MyBase.New
            Me.LoginID = LoginID
        End Sub
    End Class
    
    ''' <summary>
    ''' A DataSet reply, so the caller must inspect its tables for the returned data.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CheckForFirstLoginResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class CheckForFirstLoginResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public CheckForFirstLoginResult As System.Data.DataSet
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal CheckForFirstLoginResult As System.Data.DataSet)
            MyBase.New
            Me.CheckForFirstLoginResult = CheckForFirstLoginResult
        End Sub
    End Class
    
    ''' <summary>
    ''' The wrapper name differs from CheckForFirstLogin, which is the only thing telling the
    ''' service which operation this same-shaped body is for.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetMultiLoginAccount", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetMultiLoginAccountRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public LoginID As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal LoginID As String)
            MyBase.New
            Me.LoginID = LoginID
        End Sub
    End Class
    
    ''' <summary>
    ''' A DataSet reply that is Nothing when nil.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetMultiLoginAccountResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetMultiLoginAccountResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetMultiLoginAccountResult As System.Data.DataSet
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetMultiLoginAccountResult As System.Data.DataSet)
            MyBase.New
            Me.GetMultiLoginAccountResult = GetMultiLoginAccountResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Both ids are Integers, always serialized, with LoginId at Order 0 and ParentloginId at Order
    ''' 1.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetHdAccountsAndMenus", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetHdAccountsAndMenusRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public LoginId As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public ParentloginId As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' A caller passing 0 cannot be told apart from a request built with the parameterless
        ''' constructor, since both send 0.
        ''' </summary>
        Public Sub New(ByVal LoginId As Integer, ByVal ParentloginId As Integer)
            MyBase.New
            Me.LoginId = LoginId
            Me.ParentloginId = ParentloginId
        End Sub
    End Class
    
    ''' <summary>
    ''' The reply is a DataSet that is read from its tables.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetHdAccountsAndMenusResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetHdAccountsAndMenusResponse
        
        ''' <summary>
        ''' This stays Nothing when the service returns a nil element, so callers check it before
        ''' reading any table.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetHdAccountsAndMenusResult As System.Data.DataSet
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetHdAccountsAndMenusResult As System.Data.DataSet)
            MyBase.New
            Me.GetHdAccountsAndMenusResult = GetHdAccountsAndMenusResult
        End Sub
    End Class
End Namespace
