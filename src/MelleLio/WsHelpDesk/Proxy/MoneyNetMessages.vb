' Message contracts for a SOAP service, grouped by operation: a request class wrapped in an
' element named after the operation, such as LoadCountry, and a response class whose wrapper adds
' Response to that name. A caller fills a request through its constructor or its public fields.
' The service layer then writes those fields as child elements in their Order sequence, and the
' reply is read back from the single result field of the matching response class. The
' LoadSenderDetails, LoadReceipient, LoadReceipientsBank, LoadCountry, LoadCurrency and
' LoadSendingReason responses carry a DataSet, while ValidateWithMoneyNet, SaveMoneyNetData and
' SaveRecipientData reply with a String. No class holds shared state; each message is a plain set
' of fields built for one call.
Namespace MelleLio.WsHelpDesk.Proxy
    
    ''' <summary>
    ''' DebuggerStepThrough makes the debugger step over these members, and EditorBrowsable Advanced
    ''' keeps the type out of default IntelliSense lists. IsWrapped:=true puts the four body members
    ''' inside one LoadSenderDetails element instead of sending them as loose siblings.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="LoadSenderDetails", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class LoadSenderDetailsRequest
        
        ''' <summary>
        ''' Order fixes the element sequence in the body as AccountID, AccorgId, Type, MNIID; the
        ''' receiving side expects that sequence, so renumbering changes the wire format even if the
        ''' field declarations stay put.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public AccountID As Integer
        
        ''' <summary>
        ''' AccorgId and MNIID are Long while AccountID is Integer, so a value such as 3000000000
        ''' fits these two fields but would overflow AccountID.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public AccorgId As Long
        
        ''' <summary>
        ''' IsNullable:=true lets an XmlSerializer write a Nothing Type as an element marked nil
        ''' instead of dropping it; the numeric fields are value types that cannot be Nothing, so
        ''' they carry no such flag.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2), _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
        Public Type As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3)> _
        Public MNIID As Long
        
        ''' <summary>
        ''' With no arguments every field keeps its default, so unless fields are set afterwards the
        ''' request sends 0 for AccountID, AccorgId and MNIID and a nil Type.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The parameters share the field names, so each assignment needs Me. to reach the field;
        ''' without it the parameter would be assigned to itself and the field would keep its
        ''' default.
        ''' </summary>
        Public Sub New(ByVal AccountID As Integer, ByVal AccorgId As Long, ByVal Type As String, ByVal MNIID As Long)
            MyBase.New
            Me.AccountID = AccountID
            Me.AccorgId = AccorgId
            Me.Type = Type
            Me.MNIID = MNIID
        End Sub
    End Class
    
    ''' <summary>
    ''' The wrapper name is the request's plus Response, which is how this reply pairs with
    ''' LoadSenderDetailsRequest.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="LoadSenderDetailsResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class LoadSenderDetailsResponse
        
        ''' <summary>
        ''' The whole DataSet travels as one body element; because it is nullable the service may
        ''' answer with a nil result, so the field can be Nothing after a call and should be tested
        ''' before its tables are read.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0), _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
        Public LoadSenderDetailsResult As System.Data.DataSet
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal LoadSenderDetailsResult As System.Data.DataSet)
            MyBase.New
            Me.LoadSenderDetailsResult = LoadSenderDetailsResult
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="LoadReceipient", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class LoadReceipientRequest
        
        ''' <summary>
        ''' LoginId is Order 0 here but Order 3 in LoadReceipientsBankRequest, so members with the
        ''' same name are not at the same position across requests.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public LoginId As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public ReceipientID As Integer
        
        ''' <summary>
        ''' IsConfirrm is an Integer, not a Boolean, and nothing in this class limits it to 0 or 1;
        ''' whatever 32-bit value is set is sent as is.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public IsConfirrm As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Argument order LoginId, ReceipientID, IsConfirrm matches the Order numbers above.
        ''' </summary>
        Public Sub New(ByVal LoginId As Integer, ByVal ReceipientID As Integer, ByVal IsConfirrm As Integer)
            MyBase.New
            Me.LoginId = LoginId
            Me.ReceipientID = ReceipientID
            Me.IsConfirrm = IsConfirrm
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="LoadReceipientResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class LoadReceipientResponse
        
        ''' <summary>
        ''' Same single-DataSet reply shape as the other Load responses, nullable in the same way.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0), _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
        Public LoadReceipientResult As System.Data.DataSet
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal LoadReceipientResult As System.Data.DataSet)
            MyBase.New
            Me.LoadReceipientResult = LoadReceipientResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Four Integer body members, sent as ReceipientID, ReceipientsBankID, IsConfirrm, LoginId.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="LoadReceipientsBank", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class LoadReceipientsBankRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public ReceipientID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public ReceipientsBankID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public IsConfirrm As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3)>  _
        Public LoginId As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The argument order differs from LoadReceipientRequest's constructor, where LoginId comes
        ''' first; calls written by position must follow this signature, because swapped Integer
        ''' arguments still compile.
        ''' </summary>
        Public Sub New(ByVal ReceipientID As Integer, ByVal ReceipientsBankID As Integer, ByVal IsConfirrm As Integer, ByVal LoginId As Integer)
            MyBase.New
            Me.ReceipientID = ReceipientID
            Me.ReceipientsBankID = ReceipientsBankID
            Me.IsConfirrm = IsConfirrm
            Me.LoginId = LoginId
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="LoadReceipientsBankResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class LoadReceipientsBankResponse
        
        ''' <summary>
        ''' A nil reply leaves this field Nothing.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0), _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
        Public LoadReceipientsBankResult As System.Data.DataSet
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal LoadReceipientsBankResult As System.Data.DataSet)
            MyBase.New
            Me.LoadReceipientsBankResult = LoadReceipientsBankResult
        End Sub
    End Class
    
    ''' <summary>
    ''' No body members, so the request is just an empty LoadCountry wrapper element, and only a
    ''' parameterless constructor is offered because there is nothing to set.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="LoadCountry", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class LoadCountryRequest
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="LoadCountryResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class LoadCountryResponse
        
        ''' <summary>
        ''' The country data comes back as one nullable DataSet element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0), _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
        Public LoadCountryResult As System.Data.DataSet
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal LoadCountryResult As System.Data.DataSet)
            MyBase.New
            Me.LoadCountryResult = LoadCountryResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Like LoadCountryRequest, this sends an empty wrapper element named LoadCurrency and carries
    ''' no parameters.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="LoadCurrency", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class LoadCurrencyRequest
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="LoadCurrencyResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class LoadCurrencyResponse
        
        ''' <summary>
        ''' The currency data comes back as one nullable DataSet element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0), _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
        Public LoadCurrencyResult As System.Data.DataSet
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal LoadCurrencyResult As System.Data.DataSet)
            MyBase.New
            Me.LoadCurrencyResult = LoadCurrencyResult
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="LoadSendingReason", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class LoadSendingReasonRequest
        
        ''' <summary>
        ''' OrgelemntID is the only body member here; the validate and save requests below carry the
        ''' same field name, where it comes after their String payloads.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public OrgelemntID As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal OrgelemntID As Integer)
            MyBase.New
            Me.OrgelemntID = OrgelemntID
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="LoadSendingReasonResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class LoadSendingReasonResponse
        
        ''' <summary>
        ''' Single nullable DataSet result, in the same form as the other Load operations.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0), _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
        Public LoadSendingReasonResult As System.Data.DataSet
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal LoadSendingReasonResult As System.Data.DataSet)
            MyBase.New
            Me.LoadSendingReasonResult = LoadSendingReasonResult
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ValidateWithMoneyNet", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class ValidateWithMoneyNetRequest
        
        ''' <summary>
        ''' strdata is passed through untouched; nothing in this class checks or formats it, so its
        ''' content must already be in whatever form the service expects, and Nothing is sent as
        ''' nil.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0), _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
        Public strdata As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public OrgelemntID As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Arguments follow the Order sequence: the String payload first, then the Integer.
        ''' </summary>
        Public Sub New(ByVal strdata As String, ByVal OrgelemntID As Integer)
            MyBase.New
            Me.strdata = strdata
            Me.OrgelemntID = OrgelemntID
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ValidateWithMoneyNetResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class ValidateWithMoneyNetResponse
        
        ''' <summary>
        ''' The outcome returns as a plain String, possibly nil, not as a structured type; any
        ''' structure inside it is left for the caller to interpret.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0), _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
        Public ValidateWithMoneyNetResult As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal ValidateWithMoneyNetResult As String)
            MyBase.New
            Me.ValidateWithMoneyNetResult = ValidateWithMoneyNetResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Carries two separate String payloads, strdataForValidation at Order 0 and strdataForSubmit
    ''' at Order 1, followed by OrgelemntID at Order 2.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SaveMoneyNetData", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SaveMoneyNetDataRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0), _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
        Public strdataForValidation As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1), _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
        Public strdataForSubmit As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public OrgelemntID As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Both Strings come first in the argument list, so swapping them compiles but sends each
        ''' payload in the other's element.
        ''' </summary>
        Public Sub New(ByVal strdataForValidation As String, ByVal strdataForSubmit As String, ByVal OrgelemntID As Integer)
            MyBase.New
            Me.strdataForValidation = strdataForValidation
            Me.strdataForSubmit = strdataForSubmit
            Me.OrgelemntID = OrgelemntID
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SaveMoneyNetDataResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SaveMoneyNetDataResponse
        
        ''' <summary>
        ''' The save outcome is a nullable String, shaped like the ValidateWithMoneyNet reply.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0), _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
        Public SaveMoneyNetDataResult As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal SaveMoneyNetDataResult As String)
            MyBase.New
            Me.SaveMoneyNetDataResult = SaveMoneyNetDataResult
        End Sub
    End Class
    
    ''' <summary>
    ''' A single nullable String body member under a SaveRecipientData wrapper.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SaveRecipientData", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SaveRecipientDataRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0), _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
        Public strdataForSubmit As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal strdataForSubmit As String)
            MyBase.New
            Me.strdataForSubmit = strdataForSubmit
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SaveRecipientDataResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SaveRecipientDataResponse
        
        ''' <summary>
        ''' Nullable String result, matched to SaveRecipientDataRequest by its wrapper name.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0), _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
        Public SaveRecipientDataResult As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal SaveRecipientDataResult As String)
            MyBase.New
            Me.SaveRecipientDataResult = SaveRecipientDataResult
        End Sub
    End Class
    
    ''' <summary>
    ''' It has the same field name and shape as SaveRecipientDataRequest, so only the wrapper
    ''' element name, SaveRecipientBankData, tells the service which operation is meant.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SaveRecipientBankData", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SaveRecipientBankDataRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0), _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
        Public strdataForSubmit As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets the one payload field; the parameterless constructor leaves it Nothing, which is
        ''' sent as nil.
        ''' </summary>
        Public Sub New(ByVal strdataForSubmit As String)
            MyBase.New
            Me.strdataForSubmit = strdataForSubmit
        End Sub
    End Class
    
End Namespace
