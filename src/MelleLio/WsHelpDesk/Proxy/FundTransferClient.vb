' Defines the SOAP message shapes and the WCF client proxy for a fund-transfer service, covering
' beneficiaries, one-time passwords, mail, standing instructions and transfer details. Each
' Request class here is a wrapped message contract. Its public fields become child elements of a
' wrapper element named by WrapperName, in the sequence given by each field's Order. Each Response
' class carries one result field. FundTransferClient builds on ClientBase over IFundTransfer. For
' most operations it offers two overloads: a hidden one that passes a whole request object to the
' channel, and a flat one that fills a new request, calls the hidden one through the interface and
' returns only the result field.
Imports System.CodeDom.Compiler
Imports System.ComponentModel
Imports System.ServiceModel
Imports System.Xml.Serialization

Namespace MelleLio.WsHelpDesk.Proxy
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="LoadBeneficiaryResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class LoadBeneficiaryResponse
        
        ''' <summary>
        ''' Wrapped response for LoadBeneficiary. The single result element is read into a DataSet,
        ''' so callers get whatever tables and columns the reply contains; no schema is fixed here.
        ''' IsNullable lets the element arrive as an explicit nil, which leaves the field Nothing
        ''' rather than holding an empty DataSet.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public LoadBeneficiaryResult As System.Data.DataSet
        
        ''' <summary>
        ''' XmlSerializer needs a public parameterless constructor so it can create the message
        ''' before filling its fields. An instance built this way keeps a Nothing result until the
        ''' field is assigned.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal LoadBeneficiaryResult As System.Data.DataSet)
            MyBase.New
            Me.LoadBeneficiaryResult = LoadBeneficiaryResult
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SendOTP", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class SendOTPRequest
        
        ''' <summary>
        ''' Request body for SendOTP. The Order values fix the element sequence inside the SendOTP
        ''' wrapper: CustomerID, then Mode, then LoginMedia. Element names come from the field
        ''' names, so renaming or renumbering a field changes the XML the service receives.
        ''' CustomerID is a nullable reference field, so Nothing is written as a nil element instead
        ''' of being dropped.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public CustomerID As String
        
        ''' <summary>
        ''' Mode and LoginMedia are Integer value types and cannot hold Nothing, which is why they
        ''' carry no IsNullable marking. On an instance made with the parameterless constructor they
        ''' are sent as 0 unless set.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public Mode As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public LoginMedia As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Assigns the three body members in their Order sequence. FundTransferClient.SendOTP
        ''' instead sets the same fields one by one on a default instance, which yields an identical
        ''' message.
        ''' </summary>
        Public Sub New(ByVal CustomerID As String, ByVal Mode As Integer, ByVal LoginMedia As Integer)
            MyBase.New
            Me.CustomerID = CustomerID
            Me.Mode = Mode
            Me.LoginMedia = LoginMedia
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SendOTPResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class SendOTPResponse
        
        ''' <summary>
        ''' Response wrapper for SendOTP. The flat SendOTP overload on the client returns just
        ''' SendOTPResult. A nil reply leaves that field Nothing, so callers cannot count on a
        ''' non-empty string.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public SendOTPResult As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal SendOTPResult As String)
            MyBase.New
            Me.SendOTPResult = SendOTPResult
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ValidateOTP", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class ValidateOTPRequest
        
        ''' <summary>
        ''' Request body for ValidateOTP, with eight members at Order 0 through 7. Seven are
        ''' nullable strings and one, OTPMode at Order 2, is an Integer. Adding a member in the
        ''' middle would mean renumbering every later Order to keep the sequence the service
        ''' expects.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public CustomerID As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public OTP As String
        
        ''' <summary>
        ''' OTPMode is a value type, so when left unset it is sent as 0 rather than as nil.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public OTPMode As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public TranPassword As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=4),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public ProfilePassword As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=5),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public UserName As String
        
        ''' <summary>
        ''' sessionId and loginInfo keep their lower-case names. The element names follow the field
        ''' names exactly, so changing the case changes the element the service must match.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=6),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public sessionId As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=7),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public loginInfo As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Parameters mirror the body order. FundTransferClient.ValidateOTP builds the request
        ''' field by field with the same mapping.
        ''' </summary>
        Public Sub New(ByVal CustomerID As String, ByVal OTP As String, ByVal OTPMode As Integer, ByVal TranPassword As String, ByVal ProfilePassword As String, ByVal UserName As String, ByVal sessionId As String, ByVal loginInfo As String)
            MyBase.New
            Me.CustomerID = CustomerID
            Me.OTP = OTP
            Me.OTPMode = OTPMode
            Me.TranPassword = TranPassword
            Me.ProfilePassword = ProfilePassword
            Me.UserName = UserName
            Me.sessionId = sessionId
            Me.loginInfo = loginInfo
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ValidateOTPResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class ValidateOTPResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public ValidateOTPResult As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal ValidateOTPResult As String)
            MyBase.New
            Me.ValidateOTPResult = ValidateOTPResult
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SendMail", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class SendMailRequest
        
        ''' <summary>
        ''' Request body for SendMail: message text, recipient, subject, an attachment as bytes and
        ''' its file name, at Order 0 to 4. Nothing here ties FileContent and FileName together, so
        ''' either may be Nothing while the other is set.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public msgbody As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public to_mail As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public subject As String
        
        ''' <summary>
        ''' DataType base64Binary writes the byte array as base64 text inside the FileContent
        ''' element. For example, 3 bytes become 4 characters and 300 bytes become 400, so the
        ''' attachment grows by about a third on the wire. A Nothing array goes out as nil.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary", IsNullable:=true)>  _
        Public FileContent() As Byte
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=4),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public FileName As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Only the array reference is stored in FileContent, so the request shares the caller's
        ''' buffer rather than holding its own copy.
        ''' </summary>
        Public Sub New(ByVal msgbody As String, ByVal to_mail As String, ByVal subject As String, ByVal FileContent() As Byte, ByVal FileName As String)
            MyBase.New
            Me.msgbody = msgbody
            Me.to_mail = to_mail
            Me.subject = subject
            Me.FileContent = FileContent
            Me.FileName = FileName
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SendMailResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class SendMailResponse
        
        ''' <summary>
        ''' Response wrapper for SendMail. Its string result is what the flat SendMail overload
        ''' returns, and it may be Nothing on a nil reply.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public SendMailResult As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal SendMailResult As String)
            MyBase.New
            Me.SendMailResult = SendMailResult
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SaveLoadSI", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class SaveLoadSIRequest
        
        ''' <summary>
        ''' Request body for SaveLoadSI, with twelve members at Order 0 to 11. The reply is a
        ''' DataSet in SaveLoadSIResponse. Eight members are value types and always carry a value.
        ''' Only the four strings (DrAccNo, CrAccNo, CrAccName, Remarks) can be nil.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public DrAccNo As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public CrAccNo As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public CrAccName As String
        
        ''' <summary>
        ''' ExecutionDate is a Date structure and cannot hold a null. If never assigned, it is sent
        ''' as Date's default value rather than being left out.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3)>  _
        Public ExecutionDate As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=4)>  _
        Public ExecutionFrq As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=5)>  _
        Public ExecutionPeriod As Integer
        
        ''' <summary>
        ''' TransferAmt is Decimal, so the amount keeps its exact decimal digits when serialized.
        ''' For example, 1500.75 is written as 1500.75, not as a binary floating-point
        ''' approximation.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=6)>  _
        Public TransferAmt As Decimal
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=7),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Remarks As String
        
        ''' <summary>
        ''' userid and standingInstructionId are Integer and default to 0. An unset id therefore
        ''' reaches the service as an element holding 0, not as a missing element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=8)>  _
        Public userid As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=9)>  _
        Public standingInstructionId As Integer
        
        ''' <summary>
        ''' StopExeDate, like ExecutionDate, cannot be Nothing. mode follows it as the last body
        ''' element at Order 11.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=10)>  _
        Public StopExeDate As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=11)>  _
        Public mode As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The twelve parameters appear in the same order as the body members' Order values.
        ''' Changing this signature would break the positional call in
        ''' FundTransferClient.SaveLoadSI.
        ''' </summary>
        Public Sub New(ByVal DrAccNo As String, ByVal CrAccNo As String, ByVal CrAccName As String, ByVal ExecutionDate As Date, ByVal ExecutionFrq As Integer, ByVal ExecutionPeriod As Integer, ByVal TransferAmt As Decimal, ByVal Remarks As String, ByVal userid As Integer, ByVal standingInstructionId As Integer, ByVal StopExeDate As Date, ByVal mode As Integer)
            MyBase.New
            Me.DrAccNo = DrAccNo
            Me.CrAccNo = CrAccNo
            Me.CrAccName = CrAccName
            Me.ExecutionDate = ExecutionDate
            Me.ExecutionFrq = ExecutionFrq
            Me.ExecutionPeriod = ExecutionPeriod
            Me.TransferAmt = TransferAmt
            Me.Remarks = Remarks
            Me.userid = userid
            Me.standingInstructionId = standingInstructionId
            Me.StopExeDate = StopExeDate
            Me.mode = mode
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SaveLoadSIResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class SaveLoadSIResponse
        
        ''' <summary>
        ''' Response wrapper for SaveLoadSI. Its DataSet is returned as-is by the flat client
        ''' overload and is Nothing if the reply element is nil.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public SaveLoadSIResult As System.Data.DataSet
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal SaveLoadSIResult As System.Data.DataSet)
            MyBase.New
            Me.SaveLoadSIResult = SaveLoadSIResult
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SendMailv1", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class SendMailv1Request
        
        ''' <summary>
        ''' Same first five members and Order values as SendMailRequest, with Clientid added at
        ''' Order 5. Because its wrapper name is SendMailv1, it is a separate message for a separate
        ''' operation, not an extended SendMail.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public msgbody As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public to_mail As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public subject As String
        
        ''' <summary>
        ''' Encoded as base64 text exactly as in SendMailRequest, with nil for a Nothing array.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary", IsNullable:=true)>  _
        Public FileContent() As Byte
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=4),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public FileName As String
        
        ''' <summary>
        ''' Clientid is the only member that SendMailRequest lacks.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=5),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Clientid As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal msgbody As String, ByVal to_mail As String, ByVal subject As String, ByVal FileContent() As Byte, ByVal FileName As String, ByVal Clientid As String)
            MyBase.New
            Me.msgbody = msgbody
            Me.to_mail = to_mail
            Me.subject = subject
            Me.FileContent = FileContent
            Me.FileName = FileName
            Me.Clientid = Clientid
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SendMailv1Response", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class SendMailv1Response
        
        ''' <summary>
        ''' Response wrapper for SendMailv1. Its string result is what the flat SendMailv1 overload
        ''' returns.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public SendMailv1Result As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal SendMailv1Result As String)
            MyBase.New
            Me.SendMailv1Result = SendMailv1Result
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetTransferDetail", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetTransferDetailRequest
        
        ''' <summary>
        ''' The single member ParamXml carries XML as a plain string. It is written as escaped text
        ''' content of the ParamXml element, not as nested elements, so this message contract
        ''' neither structures nor validates its markup.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public ParamXml As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal ParamXml As String)
            MyBase.New
            Me.ParamXml = ParamXml
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetTransferDetailResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetTransferDetailResponse
        
        ''' <summary>
        ''' Response wrapper for GetTransferDetail. The reply is read into a DataSet whose tables
        ''' are whatever the service returns.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetTransferDetailResult As System.Data.DataSet
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetTransferDetailResult As System.Data.DataSet)
            MyBase.New
            Me.GetTransferDetailResult = GetTransferDetailResult
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Partial Public Class FundTransferClient
        Inherits System.ServiceModel.ClientBase(Of MelleLio.WsHelpDesk.Proxy.IFundTransfer)
        Implements MelleLio.WsHelpDesk.Proxy.IFundTransfer
        
        ''' <summary>
        ''' The parameterless constructor uses the single endpoint configured for IFundTransfer in
        ''' the application configuration. ClientBase throws if no such endpoint exists or if more
        ''' than one does without a name being given.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Selects a named endpoint element from configuration. Use this when several endpoints
        ''' share the IFundTransfer contract.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Takes binding and behaviors from the named endpoint but replaces its address. ClientBase
        ''' turns the string into an EndpointAddress, so a malformed URI fails here at construction
        ''' rather than on the first call.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Same as the previous overload, but accepts a prebuilt EndpointAddress, which can also
        ''' carry identity and headers.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Uses no configuration: binding and address both come from code, so no endpoint element
        ''' is needed.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function Transfer(ByVal request As MelleLio.WsHelpDesk.Proxy.TransferRequest) As MelleLio.WsHelpDesk.Proxy.TransferResponse Implements MelleLio.WsHelpDesk.Proxy.IFundTransfer.Transfer
            ' Message-contract overload, hidden from IntelliSense by EditorBrowsable Advanced. It
            ' hands the whole request to the channel that ClientBase creates on first use and
            ' returns the deserialized response unchanged. Faults and communication errors reach
            ' the caller as exceptions, since nothing here catches them.
            Return MyBase.Channel.Transfer(request)
        End Function
        
        ''' <summary>
        ''' Flat overload that copies the five arguments onto a fresh TransferRequest and returns
        ''' only TransferResult, an Integer. For example, amount 250.50D and PaymentType 1 become
        ''' inValue.amount and inValue.PaymentType. One round trip follows, and the response object
        ''' is dropped once its result is read.
        ''' </summary>
        Public Function Transfer(ByVal fromAccountNumber As String, ByVal toAccountNumber As String, ByVal amount As Decimal, ByVal remarks As String, ByVal PaymentType As Integer) As Integer
            Dim inValue As MelleLio.WsHelpDesk.Proxy.TransferRequest = New MelleLio.WsHelpDesk.Proxy.TransferRequest()
            inValue.fromAccountNumber = fromAccountNumber
            inValue.toAccountNumber = toAccountNumber
            inValue.amount = amount
            inValue.remarks = remarks
            inValue.PaymentType = PaymentType
            ' Calling through the IFundTransfer cast dispatches to the Implements member above.
            ' All flat overloads reach the channel the same way.
            Dim retVal As MelleLio.WsHelpDesk.Proxy.TransferResponse = CType(Me,MelleLio.WsHelpDesk.Proxy.IFundTransfer).Transfer(inValue)
            Return retVal.TransferResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RegisterBeneficiary(ByVal request As MelleLio.WsHelpDesk.Proxy.RegisterBeneficiaryRequest) As MelleLio.WsHelpDesk.Proxy.RegisterBeneficiaryResponse Implements MelleLio.WsHelpDesk.Proxy.IFundTransfer.RegisterBeneficiary
            ' Passes the request to the channel untouched. Any validation of its fields happens at
            ' the service.
            Return MyBase.Channel.RegisterBeneficiary(request)
        End Function
        
        ''' <summary>
        ''' Copies LoginId, IsInterBank, BeneName, BeneAccNo and RoutingNo onto a new
        ''' RegisterBeneficiaryRequest one to one. Returns RegisterBeneficiaryResult, a String.
        ''' </summary>
        Public Function RegisterBeneficiary(ByVal LoginId As Integer, ByVal IsInterBank As Boolean, ByVal BeneName As String, ByVal BeneAccNo As String, ByVal RoutingNo As String) As String
            Dim inValue As MelleLio.WsHelpDesk.Proxy.RegisterBeneficiaryRequest = New MelleLio.WsHelpDesk.Proxy.RegisterBeneficiaryRequest()
            inValue.LoginId = LoginId
            inValue.IsInterBank = IsInterBank
            inValue.BeneName = BeneName
            inValue.BeneAccNo = BeneAccNo
            inValue.RoutingNo = RoutingNo
            Dim retVal As MelleLio.WsHelpDesk.Proxy.RegisterBeneficiaryResponse = CType(Me,MelleLio.WsHelpDesk.Proxy.IFundTransfer).RegisterBeneficiary(inValue)
            Return retVal.RegisterBeneficiaryResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function ConfirmBeneficiary(ByVal request As MelleLio.WsHelpDesk.Proxy.ConfirmBeneficiaryRequest) As MelleLio.WsHelpDesk.Proxy.ConfirmBeneficiaryResponse Implements MelleLio.WsHelpDesk.Proxy.IFundTransfer.ConfirmBeneficiary
            ' Forwards the request object directly to the channel, like the other hidden
            ' overloads.
            Return MyBase.Channel.ConfirmBeneficiary(request)
        End Function
        
        ''' <summary>
        ''' Sends the two integers in a ConfirmBeneficiaryRequest and returns the string reply.
        ''' </summary>
        Public Function ConfirmBeneficiary(ByVal BeneficiaryID As Integer, ByVal OTPMode As Integer) As String
            Dim inValue As MelleLio.WsHelpDesk.Proxy.ConfirmBeneficiaryRequest = New MelleLio.WsHelpDesk.Proxy.ConfirmBeneficiaryRequest()
            inValue.BeneficiaryID = BeneficiaryID
            inValue.OTPMode = OTPMode
            Dim retVal As MelleLio.WsHelpDesk.Proxy.ConfirmBeneficiaryResponse = CType(Me,MelleLio.WsHelpDesk.Proxy.IFundTransfer).ConfirmBeneficiary(inValue)
            Return retVal.ConfirmBeneficiaryResult
        End Function
        
        ''' <summary>
        ''' DeleteBeneficiary has no request or response wrapper class. The channel method takes the
        ''' integer id and returns an Integer directly, so this single member is both the interface
        ''' implementation and the public entry point.
        ''' </summary>
        Public Function DeleteBeneficiary(ByVal BeneficiaryID As Integer) As Integer Implements MelleLio.WsHelpDesk.Proxy.IFundTransfer.DeleteBeneficiary
            Return MyBase.Channel.DeleteBeneficiary(BeneficiaryID)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function LoadBeneficiary(ByVal request As MelleLio.WsHelpDesk.Proxy.LoadBeneficiaryRequest) As MelleLio.WsHelpDesk.Proxy.LoadBeneficiaryResponse Implements MelleLio.WsHelpDesk.Proxy.IFundTransfer.LoadBeneficiary
            Return MyBase.Channel.LoadBeneficiary(request)
        End Function
        
        ''' <summary>
        ''' IsForPayment is an Integer while IsInterBank and IsForConfirmation are Boolean. All five
        ''' values are copied as given. The DataSet returned is the response field itself and may be
        ''' Nothing when the reply is nil.
        ''' </summary>
        Public Function LoadBeneficiary(ByVal LoginId As Integer, ByVal IsInterBank As Boolean, ByVal IsForConfirmation As Boolean, ByVal BeneficiaryID As Integer, ByVal IsForPayment As Integer) As System.Data.DataSet
            Dim inValue As MelleLio.WsHelpDesk.Proxy.LoadBeneficiaryRequest = New MelleLio.WsHelpDesk.Proxy.LoadBeneficiaryRequest()
            inValue.LoginId = LoginId
            inValue.IsInterBank = IsInterBank
            inValue.IsForConfirmation = IsForConfirmation
            inValue.BeneficiaryID = BeneficiaryID
            inValue.IsForPayment = IsForPayment
            Dim retVal As MelleLio.WsHelpDesk.Proxy.LoadBeneficiaryResponse = CType(Me,MelleLio.WsHelpDesk.Proxy.IFundTransfer).LoadBeneficiary(inValue)
            Return retVal.LoadBeneficiaryResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SendOTP(ByVal request As MelleLio.WsHelpDesk.Proxy.SendOTPRequest) As MelleLio.WsHelpDesk.Proxy.SendOTPResponse Implements MelleLio.WsHelpDesk.Proxy.IFundTransfer.SendOTP
            ' Forwards the request to the channel and returns the full response object.
            Return MyBase.Channel.SendOTP(request)
        End Function
        
        ''' <summary>
        ''' For example, SendOTP("C100", 1, 2) sends a SendOTP wrapper containing CustomerID "C100",
        ''' Mode 1 and LoginMedia 2 in that order. It returns only SendOTPResponse.SendOTPResult.
        ''' </summary>
        Public Function SendOTP(ByVal CustomerID As String, ByVal Mode As Integer, ByVal LoginMedia As Integer) As String
            Dim inValue As MelleLio.WsHelpDesk.Proxy.SendOTPRequest = New MelleLio.WsHelpDesk.Proxy.SendOTPRequest()
            inValue.CustomerID = CustomerID
            inValue.Mode = Mode
            inValue.LoginMedia = LoginMedia
            Dim retVal As MelleLio.WsHelpDesk.Proxy.SendOTPResponse = CType(Me,MelleLio.WsHelpDesk.Proxy.IFundTransfer).SendOTP(inValue)
            Return retVal.SendOTPResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function ValidateOTP(ByVal request As MelleLio.WsHelpDesk.Proxy.ValidateOTPRequest) As MelleLio.WsHelpDesk.Proxy.ValidateOTPResponse Implements MelleLio.WsHelpDesk.Proxy.IFundTransfer.ValidateOTP
            ' Forwards the eight-field request as one message.
            Return MyBase.Channel.ValidateOTP(request)
        End Function
        
        ''' <summary>
        ''' The eight arguments map one to one onto ValidateOTPRequest in declaration order, which
        ''' is also their Order on the wire. Seven of them are String, so swapping two string
        ''' arguments at a call site still compiles but sends each value under the other's element.
        ''' </summary>
        Public Function ValidateOTP(ByVal CustomerID As String, ByVal OTP As String, ByVal OTPMode As Integer, ByVal TranPassword As String, ByVal ProfilePassword As String, ByVal UserName As String, ByVal sessionId As String, ByVal loginInfo As String) As String
            Dim inValue As MelleLio.WsHelpDesk.Proxy.ValidateOTPRequest = New MelleLio.WsHelpDesk.Proxy.ValidateOTPRequest()
            inValue.CustomerID = CustomerID
            inValue.OTP = OTP
            inValue.OTPMode = OTPMode
            inValue.TranPassword = TranPassword
            inValue.ProfilePassword = ProfilePassword
            inValue.UserName = UserName
            inValue.sessionId = sessionId
            inValue.loginInfo = loginInfo
            Dim retVal As MelleLio.WsHelpDesk.Proxy.ValidateOTPResponse = CType(Me,MelleLio.WsHelpDesk.Proxy.IFundTransfer).ValidateOTP(inValue)
            Return retVal.ValidateOTPResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SendMail(ByVal request As MelleLio.WsHelpDesk.Proxy.SendMailRequest) As MelleLio.WsHelpDesk.Proxy.SendMailResponse Implements MelleLio.WsHelpDesk.Proxy.IFundTransfer.SendMail
            ' Forwards the mail request, attachment bytes included, to the channel.
            Return MyBase.Channel.SendMail(request)
        End Function
        
        ''' <summary>
        ''' FileContent may be Nothing to send no attachment; it then goes out as nil, as does
        ''' FileName if Nothing. The String result comes from SendMailResponse.
        ''' </summary>
        Public Function SendMail(ByVal msgbody As String, ByVal to_mail As String, ByVal subject As String, ByVal FileContent() As Byte, ByVal FileName As String) As String
            Dim inValue As MelleLio.WsHelpDesk.Proxy.SendMailRequest = New MelleLio.WsHelpDesk.Proxy.SendMailRequest()
            inValue.msgbody = msgbody
            inValue.to_mail = to_mail
            inValue.subject = subject
            inValue.FileContent = FileContent
            inValue.FileName = FileName
            Dim retVal As MelleLio.WsHelpDesk.Proxy.SendMailResponse = CType(Me,MelleLio.WsHelpDesk.Proxy.IFundTransfer).SendMail(inValue)
            Return retVal.SendMailResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SaveLoadSI(ByVal request As MelleLio.WsHelpDesk.Proxy.SaveLoadSIRequest) As MelleLio.WsHelpDesk.Proxy.SaveLoadSIResponse Implements MelleLio.WsHelpDesk.Proxy.IFundTransfer.SaveLoadSI
            ' Forwards the standing-instruction request to the channel and returns the full
            ' response.
            Return MyBase.Channel.SaveLoadSI(request)
        End Function
        
        ''' <summary>
        ''' Copies all twelve arguments in Order sequence. Only the four string arguments can be
        ''' passed as Nothing; dates, frequency, period, amount, ids and mode always carry a
        ''' concrete value, zero or default if the caller has nothing to give.
        ''' </summary>
        Public Function SaveLoadSI(ByVal DrAccNo As String, ByVal CrAccNo As String, ByVal CrAccName As String, ByVal ExecutionDate As Date, ByVal ExecutionFrq As Integer, ByVal ExecutionPeriod As Integer, ByVal TransferAmt As Decimal, ByVal Remarks As String, ByVal userid As Integer, ByVal standingInstructionId As Integer, ByVal StopExeDate As Date, ByVal mode As Integer) As System.Data.DataSet
            Dim inValue As MelleLio.WsHelpDesk.Proxy.SaveLoadSIRequest = New MelleLio.WsHelpDesk.Proxy.SaveLoadSIRequest()
            inValue.DrAccNo = DrAccNo
            inValue.CrAccNo = CrAccNo
            inValue.CrAccName = CrAccName
            inValue.ExecutionDate = ExecutionDate
            inValue.ExecutionFrq = ExecutionFrq
            inValue.ExecutionPeriod = ExecutionPeriod
            inValue.TransferAmt = TransferAmt
            inValue.Remarks = Remarks
            inValue.userid = userid
            inValue.standingInstructionId = standingInstructionId
            inValue.StopExeDate = StopExeDate
            inValue.mode = mode
            Dim retVal As MelleLio.WsHelpDesk.Proxy.SaveLoadSIResponse = CType(Me,MelleLio.WsHelpDesk.Proxy.IFundTransfer).SaveLoadSI(inValue)
            Return retVal.SaveLoadSIResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SendMailv1(ByVal request As MelleLio.WsHelpDesk.Proxy.SendMailv1Request) As MelleLio.WsHelpDesk.Proxy.SendMailv1Response Implements MelleLio.WsHelpDesk.Proxy.IFundTransfer.SendMailv1
            ' Forwards the SendMailv1 request to the channel.
            Return MyBase.Channel.SendMailv1(request)
        End Function
        
        ''' <summary>
        ''' Same argument handling as SendMail, with Clientid placed last at Order 5.
        ''' </summary>
        Public Function SendMailv1(ByVal msgbody As String, ByVal to_mail As String, ByVal subject As String, ByVal FileContent() As Byte, ByVal FileName As String, ByVal Clientid As String) As String
            Dim inValue As MelleLio.WsHelpDesk.Proxy.SendMailv1Request = New MelleLio.WsHelpDesk.Proxy.SendMailv1Request()
            inValue.msgbody = msgbody
            inValue.to_mail = to_mail
            inValue.subject = subject
            inValue.FileContent = FileContent
            inValue.FileName = FileName
            inValue.Clientid = Clientid
            Dim retVal As MelleLio.WsHelpDesk.Proxy.SendMailv1Response = CType(Me,MelleLio.WsHelpDesk.Proxy.IFundTransfer).SendMailv1(inValue)
            Return retVal.SendMailv1Result
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function MelleLio_WsHelpDesk_Proxy_IFundTransfer_GetTransferDetail(ByVal request As MelleLio.WsHelpDesk.Proxy.GetTransferDetailRequest) As MelleLio.WsHelpDesk.Proxy.GetTransferDetailResponse Implements MelleLio.WsHelpDesk.Proxy.IFundTransfer.GetTransferDetail
            ' Carries a qualified name. The Implements clause, not the name, makes it the
            ' IFundTransfer.GetTransferDetail member, and the public name GetTransferDetail is
            ' left to the flat overload below.
            Return MyBase.Channel.GetTransferDetail(request)
        End Function
        
        ''' <summary>
        ''' Wraps ParamXml in a GetTransferDetailRequest and returns the DataSet from the reply.
        ''' </summary>
        Public Function GetTransferDetail(ByVal ParamXml As String) As System.Data.DataSet
            Dim inValue As MelleLio.WsHelpDesk.Proxy.GetTransferDetailRequest = New MelleLio.WsHelpDesk.Proxy.GetTransferDetailRequest()
            inValue.ParamXml = ParamXml
            ' The IFundTransfer cast is required here. On the class itself, GetTransferDetail
            ' exists only as this String overload, so passing inValue directly would not find a
            ' matching member; the cast routes the call to the qualified method above.
            Dim retVal As MelleLio.WsHelpDesk.Proxy.GetTransferDetailResponse = CType(Me,MelleLio.WsHelpDesk.Proxy.IFundTransfer).GetTransferDetail(inValue)
            Return retVal.GetTransferDetailResult
        End Function
    End Class
End Namespace
