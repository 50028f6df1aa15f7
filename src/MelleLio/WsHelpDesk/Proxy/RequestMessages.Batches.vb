' Defines fourteen request and response pairs of wrapped WCF message contracts, covering batches,
' cheques, IFSC lookups, positive pay, stop payments and LC inquiries. A caller fills a Request
' class, usually through its all-fields constructor. The channel then writes the public fields as
' child elements of a wrapper element named after the operation, and reads the reply into the
' matching Response class. Every Response class has a single Result field at Order 0. The
' instances share no state and have no behaviour beyond holding fields, so element names come
' straight from field names and element order from the Order values, and both must match what the
' service expects.
Option Strict Off
Option Explicit On

Namespace MelleLio.WsHelpDesk.Proxy
    
    ''' <summary>
    ''' Because IsWrapped is true, the body is one element named SaveDeleteBatchDetail holding one
    ''' child per field in Order sequence. For example, New SaveDeleteBatchDetailRequest(doc, 42)
    ''' writes a BatchXML child first and then a BatchId child containing 42, since Order 0 comes
    ''' before Order 1. DebuggerStepThrough makes the debugger step over these constructors, and
    ''' EditorBrowsable Advanced hides the type from completion lists in editors set to hide
    ''' advanced members.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SaveDeleteBatchDetail", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SaveDeleteBatchDetailRequest
        
        ''' <summary>
        ''' Typed Object rather than String, so any value compiles here, unlike the String-typed
        ''' BatchXML in SaveBatchDetailRequest. When the XmlSerializer writes this message,
        ''' IsNullable true makes a Nothing value appear as an element marked nil rather than being
        ''' left out. Every reference-typed member in this file carries this attribute, and no
        ''' value-typed member does.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public BatchXML As Object
        
        ''' <summary>
        ''' An Integer can never be Nothing, so it has no nullable setting, and a field the caller
        ''' never sets still goes out as 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public BatchId As Integer
        
        ''' <summary>
        ''' Leaves BatchXML as Nothing and BatchId as 0, so fields can be assigned one by one
        ''' afterwards. Any field left unset is sent with that default.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The parameters have the same names as the fields, so Me. is what sends each value into
        ''' the field. A bare BatchXML = BatchXML would only assign the parameter to itself and
        ''' leave the field at its default.
        ''' </summary>
        Public Sub New(ByVal BatchXML As Object, ByVal BatchId As Integer)
            MyBase.New
            Me.BatchXML = BatchXML
            Me.BatchId = BatchId
        End Sub
    End Class
    
    ''' <summary>
    ''' The wrapper name is the request's wrapper name with Response appended, which is how this
    ''' class pairs with SaveDeleteBatchDetailRequest. This pattern holds for all fourteen response
    ''' classes in this file.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SaveDeleteBatchDetailResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SaveDeleteBatchDetailResponse
        
        ''' <summary>
        ''' The only body member. Being an Integer, it always has a value, and the meaning of that
        ''' number is decided by the service, not by anything here.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public SaveDeleteBatchDetailResult As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Same pattern as the request constructor: Me. distinguishes the field from the like-named
        ''' parameter.
        ''' </summary>
        Public Sub New(ByVal SaveDeleteBatchDetailResult As Integer)
            MyBase.New
            Me.SaveDeleteBatchDetailResult = SaveDeleteBatchDetailResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Four Integer members sent in the order AccountID, LoginID, Level, BatchID. All four are the
    ''' same type, so swapped positional arguments compile without complaint and reach the service
    ''' under the wrong element names.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="LoadBatchDetail", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class LoadBatchDetailRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public AccountID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public LoginID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public Level As Integer
        
        ''' <summary>
        ''' Spelled BatchID here but BatchId in the SaveDeleteBatchDetail, VerifyBatchDetail and
        ''' ViewPostedBatch requests. XML element names are case sensitive, so each spelling must
        ''' match its own operation and must not be normalised across classes.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3)>  _
        Public BatchID As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Parameter order matches the Order values 0 to 3. Every multi-argument constructor in
        ''' this file keeps that same correspondence.
        ''' </summary>
        Public Sub New(ByVal AccountID As Integer, ByVal LoginID As Integer, ByVal Level As Integer, ByVal BatchID As Integer)
            MyBase.New
            Me.AccountID = AccountID
            Me.LoginID = LoginID
            Me.Level = Level
            Me.BatchID = BatchID
        End Sub
    End Class
    
    ''' <summary>
    ''' Carries the reply to LoadBatchDetailRequest as a DataSet.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="LoadBatchDetailResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class LoadBatchDetailResponse
        
        ''' <summary>
        ''' With IsNullable true, a nil element in the reply leaves this field as Nothing, so
        ''' callers should test it before reading its tables.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public LoadBatchDetailResult As System.Data.DataSet
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal LoadBatchDetailResult As System.Data.DataSet)
            MyBase.New
            Me.LoadBatchDetailResult = LoadBatchDetailResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Has a single body member, so the wrapper ValidateBatchDetail holds just one BatchXML child.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ValidateBatchDetail", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class ValidateBatchDetailRequest
        
        ''' <summary>
        ''' Declared Object like the field in SaveDeleteBatchDetailRequest, so the same value type
        ''' can be passed to both operations.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public BatchXML As Object
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal BatchXML As Object)
            MyBase.New
            Me.BatchXML = BatchXML
        End Sub
    End Class
    
    ''' <summary>
    ''' Pairs with ValidateBatchDetailRequest through the Response suffix on its wrapper name.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ValidateBatchDetailResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class ValidateBatchDetailResponse
        
        ''' <summary>
        ''' The DataSet may be Nothing when the reply carries a nil element, which the nullable
        ''' setting allows.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public ValidateBatchDetailResult As System.Data.DataSet
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal ValidateBatchDetailResult As System.Data.DataSet)
            MyBase.New
            Me.ValidateBatchDetailResult = ValidateBatchDetailResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Three members in the order BatchId, LoginID, Remarks. The casing differs between the two ID
    ''' fields, and each element name must be kept exactly as written.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="VerifyBatchDetail", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class VerifyBatchDetailRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public BatchId As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public LoginID As Integer
        
        ''' <summary>
        ''' Under the XmlSerializer, a Nothing value is written as a nil element rather than
        ''' omitted, so the element is present whether or not remarks are supplied.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Remarks As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal BatchId As Integer, ByVal LoginID As Integer, ByVal Remarks As String)
            MyBase.New
            Me.BatchId = BatchId
            Me.LoginID = LoginID
            Me.Remarks = Remarks
        End Sub
    End Class
    
    ''' <summary>
    ''' Pairs with VerifyBatchDetailRequest.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="VerifyBatchDetailResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class VerifyBatchDetailResponse
        
        ''' <summary>
        ''' An Integer result, so it cannot signal absence by being Nothing.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public VerifyBatchDetailResult As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal VerifyBatchDetailResult As Integer)
            MyBase.New
            Me.VerifyBatchDetailResult = VerifyBatchDetailResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Sends BatchId, LoginId and ParentLoginId in that order. This class spells LoginId with a
    ''' lower-case d, while most other requests here use LoginID, and the wire name follows each
    ''' spelling.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ViewPostedBatch", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class ViewPostedBatchRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public BatchId As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public LoginId As Integer
        
        ''' <summary>
        ''' Same Integer type as the two fields before it, so the three constructor arguments can be
        ''' transposed silently.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public ParentLoginId As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal BatchId As Integer, ByVal LoginId As Integer, ByVal ParentLoginId As Integer)
            MyBase.New
            Me.BatchId = BatchId
            Me.LoginId = LoginId
            Me.ParentLoginId = ParentLoginId
        End Sub
    End Class
    
    ''' <summary>
    ''' Pairs with ViewPostedBatchRequest.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ViewPostedBatchResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class ViewPostedBatchResponse
        
        ''' <summary>
        ''' May be Nothing after a nil reply element, as with every DataSet result in this file.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public ViewPostedBatchResult As System.Data.DataSet
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal ViewPostedBatchResult As System.Data.DataSet)
            MyBase.New
            Me.ViewPostedBatchResult = ViewPostedBatchResult
        End Sub
    End Class
    
    ''' <summary>
    ''' LoginID comes first and AccountId second. SaveBatchDetailRequest repeats these two members
    ''' with the same names and Order values.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetNextLevelUser", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetNextLevelUserRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public LoginID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public AccountId As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Both parameters are Integer, so the argument order is the only thing that keeps a login
        ''' value out of the AccountId element.
        ''' </summary>
        Public Sub New(ByVal LoginID As Integer, ByVal AccountId As Integer)
            MyBase.New
            Me.LoginID = LoginID
            Me.AccountId = AccountId
        End Sub
    End Class
    
    ''' <summary>
    ''' Pairs with GetNextLevelUserRequest.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetNextLevelUserResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetNextLevelUserResponse
        
        ''' <summary>
        ''' Nullable DataSet result; check it for Nothing before use.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetNextLevelUserResult As System.Data.DataSet
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetNextLevelUserResult As System.Data.DataSet)
            MyBase.New
            Me.GetNextLevelUserResult = GetNextLevelUserResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Sends LoginID, AccountId and then BatchXML. Here BatchXML is a String, so the caller
    ''' supplies text, whereas the SaveDeleteBatchDetail and ValidateBatchDetail requests take an
    ''' Object.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SaveBatchDetail", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SaveBatchDetailRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public LoginID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public AccountId As Integer
        
        ''' <summary>
        ''' Order 2 places this element after the two Integers inside the SaveBatchDetail wrapper.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public BatchXML As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal LoginID As Integer, ByVal AccountId As Integer, ByVal BatchXML As String)
            MyBase.New
            Me.LoginID = LoginID
            Me.AccountId = AccountId
            Me.BatchXML = BatchXML
        End Sub
    End Class
    
    ''' <summary>
    ''' Unlike SaveDeleteBatchDetailResponse, which returns an Integer, this save operation replies
    ''' with a DataSet.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SaveBatchDetailResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SaveBatchDetailResponse
        
        ''' <summary>
        ''' Nothing when the reply element is nil.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public SaveBatchDetailResult As System.Data.DataSet
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal SaveBatchDetailResult As System.Data.DataSet)
            MyBase.New
            Me.SaveBatchDetailResult = SaveBatchDetailResult
        End Sub
    End Class
    
    ''' <summary>
    ''' The class name ends in RequestRequest because the wrapper name GetChequeDetailsToRequest
    ''' already ends in Request, and the class appends Request to it. The wire name is the
    ''' WrapperName value, not the class name.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetChequeDetailsToRequest", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetChequeDetailsToRequestRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public AccountType As Integer
        
        ''' <summary>
        ''' A second Integer after AccountType. The two-argument constructor takes them in that same
        ''' order, and a swap would compile unnoticed.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public NoOfChequeBook As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal AccountType As Integer, ByVal NoOfChequeBook As Integer)
            MyBase.New
            Me.AccountType = AccountType
            Me.NoOfChequeBook = NoOfChequeBook
        End Sub
    End Class
    
    ''' <summary>
    ''' Pairs with GetChequeDetailsToRequestRequest.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetChequeDetailsToRequestResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetChequeDetailsToRequestResponse
        
        ''' <summary>
        ''' Nullable DataSet result.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetChequeDetailsToRequestResult As System.Data.DataSet
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetChequeDetailsToRequestResult As System.Data.DataSet)
            MyBase.New
            Me.GetChequeDetailsToRequestResult = GetChequeDetailsToRequestResult
        End Sub
    End Class
    
    ''' <summary>
    ''' The wrapper and class keep the mixed casing GetIFSCCOde, and the wrapper name must match the
    ''' service exactly.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetIFSCCOde", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetIFSCCOdeRequest
        
        ''' <summary>
        ''' The three String members go out in the order IFSCCode, BankName, BranchName. Each one is
        ''' nullable, so any of them can be sent as a nil element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public IFSCCode As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public BankName As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public BranchName As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Three String parameters in a row, so argument order alone decides which element each
        ''' value lands in.
        ''' </summary>
        Public Sub New(ByVal IFSCCode As String, ByVal BankName As String, ByVal BranchName As String)
            MyBase.New
            Me.IFSCCode = IFSCCode
            Me.BankName = BankName
            Me.BranchName = BranchName
        End Sub
    End Class
    
    ''' <summary>
    ''' Pairs with GetIFSCCOdeRequest and keeps the same casing in its wrapper name.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetIFSCCOdeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetIFSCCOdeResponse
        
        ''' <summary>
        ''' Nullable DataSet result.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetIFSCCOdeResult As System.Data.DataSet
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetIFSCCOdeResult As System.Data.DataSet)
            MyBase.New
            Me.GetIFSCCOdeResult = GetIFSCCOdeResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Carries only an IFSCCode string in the SaveInterBankFundTransferWithIFSC wrapper.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SaveInterBankFundTransferWithIFSC", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SaveInterBankFundTransferWithIFSCRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public IFSCCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal IFSCCode As String)
            MyBase.New
            Me.IFSCCode = IFSCCode
        End Sub
    End Class
    
    ''' <summary>
    ''' Pairs with SaveInterBankFundTransferWithIFSCRequest.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SaveInterBankFundTransferWithIFSCResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SaveInterBankFundTransferWithIFSCResponse
        
        ''' <summary>
        ''' An Integer result that is always present as a value.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public SaveInterBankFundTransferWithIFSCResult As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal SaveInterBankFundTransferWithIFSCResult As Integer)
            MyBase.New
            Me.SaveInterBankFundTransferWithIFSCResult = SaveInterBankFundTransferWithIFSCResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Carries a single String body member inside the RegisterPositivePay wrapper.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="RegisterPositivePay", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class RegisterPositivePayRequest
        
        ''' <summary>
        ''' The field name, spelling included, is the XML element name. Renaming it would change
        ''' what the service receives.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public PasitivePayDataXML As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal PasitivePayDataXML As String)
            MyBase.New
            Me.PasitivePayDataXML = PasitivePayDataXML
        End Sub
    End Class
    
    ''' <summary>
    ''' Pairs with RegisterPositivePayRequest.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="RegisterPositivePayResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class RegisterPositivePayResponse
        
        ''' <summary>
        ''' The reply is a nullable String rather than a number or DataSet, so a nil element yields
        ''' Nothing.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public RegisterPositivePayResult As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal RegisterPositivePayResult As String)
            MyBase.New
            Me.RegisterPositivePayResult = RegisterPositivePayResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Ten members with Order 0 to 9, in this sequence: loginId, orgElementId, AccountId, chequeNo,
    ''' chqueDate, issuedTo, amount, remarks, ChequeBookNumber, Channel. Field names mix lower-case
    ''' and capitalised forms, and each spelling is the element name.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SaveStopPaymentRequestWithChannel", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SaveStopPaymentRequestWithChannelRequest
        
        ''' <summary>
        ''' Lower-case loginId here, unlike LoginID or LoginId in other requests. Each class must
        ''' keep its own casing.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public loginId As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public orgElementId As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public AccountId As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3)>  _
        Public chequeNo As Integer
        
        ''' <summary>
        ''' Date is a value type, so an unset field is sent as Date's default value rather than
        ''' being left out.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=4)>  _
        Public chqueDate As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=5), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public issuedTo As String
        
        ''' <summary>
        ''' Decimal keeps the amount as an exact base-10 value, and an unset field is sent as 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=6)>  _
        Public amount As Decimal
        
        ''' <summary>
        ''' Lower-case remarks here, whereas VerifyBatchDetailRequest uses Remarks. Both are
        ''' nullable Strings.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=7), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public remarks As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=8)>  _
        Public ChequeBookNumber As Integer
        
        ''' <summary>
        ''' Channel is the last member at Order 9 and, like ChequeBookNumber, is an Integer that
        ''' defaults to 0 when unset.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=9)>  _
        Public Channel As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Takes all ten values in Order sequence. The six Integer parameters are at positions 1 to
        ''' 4 and 9 to 10, and the two Strings are issuedTo and remarks. Values of the same type can
        ''' be swapped without a compile error.
        ''' </summary>
        Public Sub New(ByVal loginId As Integer, ByVal orgElementId As Integer, ByVal AccountId As Integer, ByVal chequeNo As Integer, ByVal chqueDate As Date, ByVal issuedTo As String, ByVal amount As Decimal, ByVal remarks As String, ByVal ChequeBookNumber As Integer, ByVal Channel As Integer)
            MyBase.New
            Me.loginId = loginId
            Me.orgElementId = orgElementId
            Me.AccountId = AccountId
            Me.chequeNo = chequeNo
            Me.chqueDate = chqueDate
            Me.issuedTo = issuedTo
            Me.amount = amount
            Me.remarks = remarks
            Me.ChequeBookNumber = ChequeBookNumber
            Me.Channel = Channel
        End Sub
    End Class
    
    ''' <summary>
    ''' Pairs with SaveStopPaymentRequestWithChannelRequest.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SaveStopPaymentRequestWithChannelResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SaveStopPaymentRequestWithChannelResponse
        
        ''' <summary>
        ''' Integer result, so it is never Nothing.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public SaveStopPaymentRequestWithChannelResult As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal SaveStopPaymentRequestWithChannelResult As Integer)
            MyBase.New
            Me.SaveStopPaymentRequestWithChannelResult = SaveStopPaymentRequestWithChannelResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Like GetChequeDetailsToRequestRequest, the class name doubles Request because the wrapper
    ''' name itself ends in Request.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SaveChequeBookRequestWithChannel", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SaveChequeBookRequestWithChannelRequest
        
        ''' <summary>
        ''' The whole payload is one String element, so its inner structure is whatever text the
        ''' caller builds.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public ChequeBookDataXML As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal ChequeBookDataXML As String)
            MyBase.New
            Me.ChequeBookDataXML = ChequeBookDataXML
        End Sub
    End Class
    
    ''' <summary>
    ''' Pairs with SaveChequeBookRequestWithChannelRequest.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SaveChequeBookRequestWithChannelResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SaveChequeBookRequestWithChannelResponse
        
        ''' <summary>
        ''' String result that is Nothing when the reply element is nil.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public SaveChequeBookRequestWithChannelResult As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal SaveChequeBookRequestWithChannelResult As String)
            MyBase.New
            Me.SaveChequeBookRequestWithChannelResult = SaveChequeBookRequestWithChannelResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Nine members in the order AccountId, IsImport, uxSystemID, uxReferenceNo, uxBeneficiary,
    ''' uxCurrencyCode, uxFromLastShipmentDate, uxToLastShipmentDate, orgelementid.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Load_LCInquiry", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class Load_LCInquiryRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public AccountId As Integer
        
        ''' <summary>
        ''' IsImport is a String, not a Boolean, so the text is passed through as given and could
        ''' also be Nothing.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public IsImport As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public uxSystemID As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public uxReferenceNo As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=4), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public uxBeneficiary As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=5), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public uxCurrencyCode As String
        
        ''' <summary>
        ''' This field and uxToLastShipmentDate are Strings rather than Dates, so no date conversion
        ''' happens here. The service receives exactly the text the caller supplies.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=6), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public uxFromLastShipmentDate As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=7), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public uxToLastShipmentDate As String
        
        ''' <summary>
        ''' Spelled orgelementid entirely in lower case, whereas
        ''' SaveStopPaymentRequestWithChannelRequest uses orgElementId. The two element names
        ''' differ.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=8)>  _
        Public orgelementid As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Seven consecutive String parameters sit between the two Integers, so misordered string
        ''' arguments compile and are sent under the wrong element names.
        ''' </summary>
        Public Sub New(ByVal AccountId As Integer, ByVal IsImport As String, ByVal uxSystemID As String, ByVal uxReferenceNo As String, ByVal uxBeneficiary As String, ByVal uxCurrencyCode As String, ByVal uxFromLastShipmentDate As String, ByVal uxToLastShipmentDate As String, ByVal orgelementid As Integer)
            MyBase.New
            Me.AccountId = AccountId
            Me.IsImport = IsImport
            Me.uxSystemID = uxSystemID
            Me.uxReferenceNo = uxReferenceNo
            Me.uxBeneficiary = uxBeneficiary
            Me.uxCurrencyCode = uxCurrencyCode
            Me.uxFromLastShipmentDate = uxFromLastShipmentDate
            Me.uxToLastShipmentDate = uxToLastShipmentDate
            Me.orgelementid = orgelementid
        End Sub
    End Class
    
    ''' <summary>
    ''' Pairs with Load_LCInquiryRequest through the Response suffix on its wrapper name.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Load_LCInquiryResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class Load_LCInquiryResponse
        
        ''' <summary>
        ''' Nullable DataSet result; a nil reply element leaves it as Nothing.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Load_LCInquiryResult As System.Data.DataSet
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Load_LCInquiryResult As System.Data.DataSet)
            MyBase.New
            Me.Load_LCInquiryResult = Load_LCInquiryResult
        End Sub
    End Class
End Namespace
