' Defines the request and response message contracts for a SOAP web service covering bank
' guarantee amendments, cheque book and stop payment requests, loan types and applications, EMI
' charts and a fixed deposit reckoner. Each remote operation has a pair of classes: a request
' whose wrapper element is named after the operation, and a response whose wrapper adds "Response"
' and holds a single field named after the operation plus "Result". The classes hold no logic and
' share no state, and no call order is needed between them. A caller fills a request's public
' fields, either one by one after the empty constructor or all at once through the full
' constructor, and reads the result field of the matching response. The wire layout comes entirely
' from the attributes: element names come from the field names as written, element order comes
' from the Order values, and the namespace is the one given in each attribute.
Option Strict On
Option Explicit On


Namespace MelleLio.WsHelpDesk.Proxy
    
    ''' <summary>
    ''' Request message for the Search_BGAmendment operation. IsWrapped:=True puts the body fields
    ''' inside one element named by WrapperName, so the service must expect exactly that element
    ''' name and namespace. DebuggerStepThrough makes the debugger step over these members, and
    ''' EditorBrowsable Advanced can hide the type from code completion in some editor settings.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Search_BGAmendment", WrapperNamespace:="http://tempuri.org/", IsWrapped:=True)>  _
    Public Class Search_BGAmendmentRequest
        
        ''' <summary>
        ''' MessageBodyMember sets no Name, so the element takes the field's name exactly, case
        ''' included. Renaming this field or changing its capitalisation changes the XML element,
        ''' and the service would no longer bind it.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public AccountId As Integer
        
        ''' <summary>
        ''' Order:=1 places this element after AccountId inside the wrapper. Swapping the Order
        ''' values changes the sequence on the wire even if the field declarations stay where they
        ''' are.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public orgelementid As Integer
        
        ''' <summary>
        ''' Leaves both Integer fields at 0, so a message built this way and sent without setting
        ''' them carries zeros rather than leaving the elements out.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The parameters share the fields' names, so Me is what makes each line write the field.
        ''' Without it, each line would assign the parameter to itself and the field would stay 0.
        ''' </summary>
        Public Sub New(ByVal AccountId As Integer, ByVal orgelementid As Integer)
            MyBase.New
            Me.AccountId = AccountId
            Me.orgelementid = orgelementid
        End Sub
    End Class
    
    ''' <summary>
    ''' Response for Search_BGAmendment. The result is a DataSet, so the table layout is whatever
    ''' the service puts into it and is read by table and column name at run time.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Search_BGAmendmentResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=True)>  _
    Public Class Search_BGAmendmentResponse
        
        ''' <summary>
        ''' IsNullable:=true tells XmlSerializer, when it formats this message, to write a Nothing
        ''' DataSet as an element marked nil instead of leaving the element out, so the element
        ''' appears in the body either way.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0), _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
        Public Search_BGAmendmentResult As System.Data.DataSet
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the reference as given. The response and the caller then refer to the same
        ''' DataSet object.
        ''' </summary>
        Public Sub New(ByVal Search_BGAmendmentResult As System.Data.DataSet)
            MyBase.New
            Me.Search_BGAmendmentResult = Search_BGAmendmentResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for Load_BGAmendmentDetails. It has the same layout as the search request, two
    ''' Integers at Order 0 and 1, but the first element is named id, so the two classes cannot
    ''' stand in for each other.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Load_BGAmendmentDetails", WrapperNamespace:="http://tempuri.org/", IsWrapped:=True)>  _
    Public Class Load_BGAmendmentDetailsRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public id As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public orgelementid As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal id As Integer, ByVal orgelementid As Integer)
            MyBase.New
            Me.id = id
            Me.orgelementid = orgelementid
        End Sub
    End Class
    
    ''' <summary>
    ''' Response for Load_BGAmendmentDetails. Like the search response, its single DataSet field
    ''' sits at Order 0 and can be sent as a nil element.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Load_BGAmendmentDetailsResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=True)>  _
    Public Class Load_BGAmendmentDetailsResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0), _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
        Public Load_BGAmendmentDetailsResult As System.Data.DataSet
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Load_BGAmendmentDetailsResult As System.Data.DataSet)
            MyBase.New
            Me.Load_BGAmendmentDetailsResult = Load_BGAmendmentDetailsResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for Load_BGByGrid. It sends bgid followed by orgelementid in that order, and the
    ''' wrapper element name tells the service which operation is being called.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Load_BGByGrid", WrapperNamespace:="http://tempuri.org/", IsWrapped:=True)>  _
    Public Class Load_BGByGridRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public bgid As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public orgelementid As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal bgid As Integer, ByVal orgelementid As Integer)
            MyBase.New
            Me.bgid = bgid
            Me.orgelementid = orgelementid
        End Sub
    End Class
    
    ''' <summary>
    ''' Response for Load_BGByGrid. It holds one nullable DataSet whose element name is the
    ''' operation name with Result appended.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Load_BGByGridResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=True)>  _
    Public Class Load_BGByGridResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0), _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
        Public Load_BGByGridResult As System.Data.DataSet
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Load_BGByGridResult As System.Data.DataSet)
            MyBase.New
            Me.Load_BGByGridResult = Load_BGByGridResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for the SaveChequeBookRequest operation. The class name ends in RequestRequest
    ''' because the operation name already ends in Request, and the suffix for request classes is
    ''' added to it. The WrapperName keeps the operation name without the extra suffix.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SaveChequeBookRequest", WrapperNamespace:="http://tempuri.org/", IsWrapped:=True)>  _
    Public Class SaveChequeBookRequestRequest
        
        ''' <summary>
        ''' This element is spelled loginId, while GetLoanAppStatusRequest uses LoginId. Element
        ''' names are case sensitive, so each must keep the exact casing its own operation expects.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public loginId As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public orgElementId As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public accountId As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3)>  _
        Public noOfLeaves As Integer
        
        ''' <summary>
        ''' Only remarks carries IsNullable in this class, because it is the only reference-type
        ''' field. The Integer fields can never be Nothing and are always written with a value.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=4), _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
        Public remarks As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=5)>  _
        Public QuantityPerBook As Integer
        
        ''' <summary>
        ''' Order runs from 0 to 6 without gaps. A new field added here needs its own Order value,
        ''' and moving an existing value reorders the elements the service receives.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=6)>  _
        Public NumberOfChequeBook As Integer
        
        ''' <summary>
        ''' With this constructor every Integer starts at 0 and remarks at Nothing. Any field not
        ''' set before sending goes out as 0 or as a nil element.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The parameters follow the same order as the Order values. For example, New(1, 2, 3, 10,
        ''' "x", 25, 2) sets loginId=1, orgElementId=2, accountId=3, noOfLeaves=10, remarks="x",
        ''' QuantityPerBook=25 and NumberOfChequeBook=2.
        ''' </summary>
        Public Sub New(ByVal loginId As Integer, ByVal orgElementId As Integer, ByVal accountId As Integer, ByVal noOfLeaves As Integer, ByVal remarks As String, ByVal QuantityPerBook As Integer, ByVal NumberOfChequeBook As Integer)
            MyBase.New
            Me.loginId = loginId
            Me.orgElementId = orgElementId
            Me.accountId = accountId
            Me.noOfLeaves = noOfLeaves
            Me.remarks = remarks
            Me.QuantityPerBook = QuantityPerBook
            Me.NumberOfChequeBook = NumberOfChequeBook
        End Sub
    End Class
    
    ''' <summary>
    ''' Response for SaveChequeBookRequest. The result is a plain Integer, so it has no IsNullable
    ''' and always holds a number, which is 0 after the empty constructor.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SaveChequeBookRequestResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=True)>  _
    Public Class SaveChequeBookRequestResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public SaveChequeBookRequestResult As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal SaveChequeBookRequestResult As Integer)
            MyBase.New
            Me.SaveChequeBookRequestResult = SaveChequeBookRequestResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for the SaveStopPaymentRequest operation. As with the cheque book class, the class
    ''' name doubles Request while the wrapper keeps the operation name.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SaveStopPaymentRequest", WrapperNamespace:="http://tempuri.org/", IsWrapped:=True)>  _
    Public Class SaveStopPaymentRequestRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public loginId As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public orgElementId As Integer
        
        ''' <summary>
        ''' This element is spelled AccountId with a capital A, while the cheque book request uses
        ''' accountId. The two must not be made to match, because each wire name is fixed by its own
        ''' operation.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public AccountId As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3)>  _
        Public chequeNo As Integer
        
        ''' <summary>
        ''' A Date field cannot be Nothing. If it is left unset after the empty constructor, it is
        ''' sent as Date's default of 1 January of year 1 rather than being left out.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=4)>  _
        Public chqueDate As Date
        
        ''' <summary>
        ''' issuedTo and remarks are the only reference-type fields here, so they are the only ones
        ''' marked IsNullable and the only ones that can be sent as nil.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=5), _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
        Public issuedTo As String
        
        ''' <summary>
        ''' Decimal keeps amounts in base ten, so a value such as 0.10 reaches the serializer
        ''' exactly as written, with no binary rounding.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=6)>  _
        Public amount As Decimal
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=7), _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
        Public remarks As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=8)>  _
        Public ChequeBookNumber As Integer
        
        ''' <summary>
        ''' Leaves chequeNo, AccountId and ChequeBookNumber at 0 and chqueDate at its default, all
        ''' of which are sent as real values if the caller does not set them.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Each argument goes to the field with the same name, and the argument order matches Order
        ''' 0 through 8. Callers that pass positional arguments must keep that order, since several
        ''' adjacent parameters are Integers and a swap would not be caught when compiling.
        ''' </summary>
        Public Sub New(ByVal loginId As Integer, ByVal orgElementId As Integer, ByVal AccountId As Integer, ByVal chequeNo As Integer, ByVal chqueDate As Date, ByVal issuedTo As String, ByVal amount As Decimal, ByVal remarks As String, ByVal ChequeBookNumber As Integer)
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
        End Sub
    End Class
    
    ''' <summary>
    ''' Response for SaveStopPaymentRequest. It holds a single Integer result at Order 0.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SaveStopPaymentRequestResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=True)>  _
    Public Class SaveStopPaymentRequestResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public SaveStopPaymentRequestResult As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal SaveStopPaymentRequestResult As Integer)
            MyBase.New
            Me.SaveStopPaymentRequestResult = SaveStopPaymentRequestResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for SubmitStopPaymentDetails. Its fields, types, nullability and Order values match
    ''' SaveStopPaymentRequestRequest exactly. Only the wrapper name differs, and that alone decides
    ''' which operation the same data goes to.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SubmitStopPaymentDetails", WrapperNamespace:="http://tempuri.org/", IsWrapped:=True)>  _
    Public Class SubmitStopPaymentDetailsRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public loginId As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public orgElementId As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public AccountId As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3)>  _
        Public chequeNo As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=4)>  _
        Public chqueDate As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=5), _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
        Public issuedTo As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=6)>  _
        Public amount As Decimal
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=7), _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
        Public remarks As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=8)>  _
        Public ChequeBookNumber As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Same assignment sequence as the stop payment save constructor. A change to either
        ''' class's fields would need the same change here to keep the two messages the same shape.
        ''' </summary>
        Public Sub New(ByVal loginId As Integer, ByVal orgElementId As Integer, ByVal AccountId As Integer, ByVal chequeNo As Integer, ByVal chqueDate As Date, ByVal issuedTo As String, ByVal amount As Decimal, ByVal remarks As String, ByVal ChequeBookNumber As Integer)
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
        End Sub
    End Class
    
    ''' <summary>
    ''' Response for SubmitStopPaymentDetails. Its Integer result cannot be nil.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SubmitStopPaymentDetailsResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=True)>  _
    Public Class SubmitStopPaymentDetailsResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public SubmitStopPaymentDetailsResult As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal SubmitStopPaymentDetailsResult As Integer)
            MyBase.New
            Me.SubmitStopPaymentDetailsResult = SubmitStopPaymentDetailsResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for GetLoanType. It has no body members, so the wrapper element is sent empty, and
    ''' calling the operation with this message passes no input.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetLoanType", WrapperNamespace:="http://tempuri.org/", IsWrapped:=True)>  _
    Public Class GetLoanTypeRequest
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Response for GetLoanType. It returns its data as a nullable DataSet at Order 0.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetLoanTypeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=True)>  _
    Public Class GetLoanTypeResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0), _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
        Public GetLoanTypeResult As System.Data.DataSet
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetLoanTypeResult As System.Data.DataSet)
            MyBase.New
            Me.GetLoanTypeResult = GetLoanTypeResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for GetLoanType_IBL. Like GetLoanTypeRequest it sends an empty wrapper, and only the
    ''' wrapper name tells the two operations apart.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetLoanType_IBL", WrapperNamespace:="http://tempuri.org/", IsWrapped:=True)>  _
    Public Class GetLoanType_IBLRequest
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Response for GetLoanType_IBL. It carries the same kind of DataSet result as
    ''' GetLoanTypeResponse, under its own element name.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetLoanType_IBLResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=True)>  _
    Public Class GetLoanType_IBLResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0), _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
        Public GetLoanType_IBLResult As System.Data.DataSet
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetLoanType_IBLResult As System.Data.DataSet)
            MyBase.New
            Me.GetLoanType_IBLResult = GetLoanType_IBLResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for GetLoanAppStatus. RequestId is sent before LoginId, and both element names start
    ''' with capitals.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetLoanAppStatus", WrapperNamespace:="http://tempuri.org/", IsWrapped:=True)>  _
    Public Class GetLoanAppStatusRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public RequestId As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public LoginId As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal RequestId As Integer, ByVal LoginId As Integer)
            MyBase.New
            Me.RequestId = RequestId
            Me.LoginId = LoginId
        End Sub
    End Class
    
    ''' <summary>
    ''' Response for GetLoanAppStatus. The result is a String, and IsNullable lets a Nothing value
    ''' go out as a nil element instead of being dropped.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetLoanAppStatusResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=True)>  _
    Public Class GetLoanAppStatusResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0), _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
        Public GetLoanAppStatusResult As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetLoanAppStatusResult As String)
            MyBase.New
            Me.GetLoanAppStatusResult = GetLoanAppStatusResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for GetLoanAppDetails. Its field names and Order values are identical to
    ''' GetLoanAppStatusRequest, so one set of values can fill either; the wrapper chooses the
    ''' operation.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetLoanAppDetails", WrapperNamespace:="http://tempuri.org/", IsWrapped:=True)>  _
    Public Class GetLoanAppDetailsRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public RequestId As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public LoginId As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal RequestId As Integer, ByVal LoginId As Integer)
            MyBase.New
            Me.RequestId = RequestId
            Me.LoginId = LoginId
        End Sub
    End Class
    
    ''' <summary>
    ''' Unlike the other data responses, this result is a DataTable rather than a DataSet, so
    ''' callers read its rows directly instead of first choosing a table.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetLoanAppDetailsResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=True)>  _
    Public Class GetLoanAppDetailsResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0), _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
        Public GetLoanAppDetailsResult As System.Data.DataTable
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the DataTable reference unchanged. Changes to the table through either reference
        ''' are seen through the other.
        ''' </summary>
        Public Sub New(ByVal GetLoanAppDetailsResult As System.Data.DataTable)
            MyBase.New
            Me.GetLoanAppDetailsResult = GetLoanAppDetailsResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for GetAllRequestByLoginId. It has a single loginId element, and with the empty
    ''' constructor that element is sent as 0.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAllRequestByLoginId", WrapperNamespace:="http://tempuri.org/", IsWrapped:=True)>  _
    Public Class GetAllRequestByLoginIdRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public loginId As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal loginId As Integer)
            MyBase.New
            Me.loginId = loginId
        End Sub
    End Class
    
    ''' <summary>
    ''' Response for GetAllRequestByLoginId. It holds one nullable DataSet.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAllRequestByLoginIdResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=True)>  _
    Public Class GetAllRequestByLoginIdResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0), _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
        Public GetAllRequestByLoginIdResult As System.Data.DataSet
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetAllRequestByLoginIdResult As System.Data.DataSet)
            MyBase.New
            Me.GetAllRequestByLoginIdResult = GetAllRequestByLoginIdResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for GetRequestDetailsByRequestId. Its only element is named Requestd exactly as the
    ''' field is spelled, and renaming the field would change the element the service receives.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetRequestDetailsByRequestId", WrapperNamespace:="http://tempuri.org/", IsWrapped:=True)>  _
    Public Class GetRequestDetailsByRequestIdRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public Requestd As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Requestd As Integer)
            MyBase.New
            Me.Requestd = Requestd
        End Sub
    End Class
    
    ''' <summary>
    ''' Response for GetRequestDetailsByRequestId. It returns a DataSet that can be nil.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetRequestDetailsByRequestIdResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=True)>  _
    Public Class GetRequestDetailsByRequestIdResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0), _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
        Public GetRequestDetailsByRequestIdResult As System.Data.DataSet
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetRequestDetailsByRequestIdResult As System.Data.DataSet)
            MyBase.New
            Me.GetRequestDetailsByRequestIdResult = GetRequestDetailsByRequestIdResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for GetEMIChart. Unlike the save requests, the money and rate fields here are
    ''' Double, so they carry binary floating-point values instead of base-ten Decimal values.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetEMIChart", WrapperNamespace:="http://tempuri.org/", IsWrapped:=True)>  _
    Public Class GetEMIChartRequest
        
        ''' <summary>
        ''' Sent as a Date value. If left unset, it goes out as Date's minimum rather than being
        ''' omitted.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public AccountOpenDate As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public LoanAmount As Double
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public RateofInterest As Double
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3)>  _
        Public InstallmentAmount As Double
        
        ''' <summary>
        ''' Period is the only Integer in this message. With the empty constructor it is sent as 0,
        ''' together with three Double fields at 0.0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=4)>  _
        Public Period As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The argument order matches Order 0 through 4. For example, New(d, 100000.0, 9.5, 2100.0,
        ''' 60) sets LoanAmount to 100000, RateofInterest to 9.5, InstallmentAmount to 2100 and
        ''' Period to 60. The three Doubles sit next to each other, so swapping them still compiles.
        ''' </summary>
        Public Sub New(ByVal AccountOpenDate As Date, ByVal LoanAmount As Double, ByVal RateofInterest As Double, ByVal InstallmentAmount As Double, ByVal Period As Integer)
            MyBase.New
            Me.AccountOpenDate = AccountOpenDate
            Me.LoanAmount = LoanAmount
            Me.RateofInterest = RateofInterest
            Me.InstallmentAmount = InstallmentAmount
            Me.Period = Period
        End Sub
    End Class
    
    ''' <summary>
    ''' Response for GetEMIChart. It returns the chart in a nullable DataSet.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetEMIChartResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=True)>  _
    Public Class GetEMIChartResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0), _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
        Public GetEMIChartResult As System.Data.DataSet
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetEMIChartResult As System.Data.DataSet)
            MyBase.New
            Me.GetEMIChartResult = GetEMIChartResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for GetFDRecknor. It mixes Decimal amounts and rates, Integer period and frequency
    ''' codes, a Boolean flag and one optional Integer, in ten ordered elements.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFDRecknor", WrapperNamespace:="http://tempuri.org/", IsWrapped:=True)>  _
    Public Class GetFDRecknorRequest
        
        ''' <summary>
        ''' This is the only Nullable(Of Integer) field in the file. Together with IsNullable:=true
        ''' it lets the caller send a nil element, which the service can tell apart from an explicit
        ''' 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0), _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
        Public interestCalcMethod As System.Nullable(Of Integer)
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public amount As Decimal
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public depositDate As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3)>  _
        Public period As Integer
        
        ''' <summary>
        ''' periodUnit, repaymentFreq and compoundingFreq are plain Integers whose meaning is set by
        ''' the service. Each is sent as 0 if not assigned.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=4)>  _
        Public periodUnit As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=5)>  _
        Public interestRate As Decimal
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=6)>  _
        Public extraInterestRate As Decimal
        
        ''' <summary>
        ''' A Boolean is always sent, as false after the empty constructor, so there is no way to
        ''' leave this choice unset.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=7)>  _
        Public showAvailScheme As Boolean
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=8)>  _
        Public repaymentFreq As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=9)>  _
        Public compoundingFreq As Integer
        
        ''' <summary>
        ''' Leaves interestCalcMethod as Nothing and every other field at its type's default, so a
        ''' message built only with this constructor sends a nil first element followed by zeros, a
        ''' default date and false.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Copies all ten values in Order sequence. The first parameter accepts Nothing, which is
        ''' passed through so that interestCalcMethod is sent as nil.
        ''' </summary>
        Public Sub New(ByVal interestCalcMethod As System.Nullable(Of Integer), ByVal amount As Decimal, ByVal depositDate As Date, ByVal period As Integer, ByVal periodUnit As Integer, ByVal interestRate As Decimal, ByVal extraInterestRate As Decimal, ByVal showAvailScheme As Boolean, ByVal repaymentFreq As Integer, ByVal compoundingFreq As Integer)
            MyBase.New
            Me.interestCalcMethod = interestCalcMethod
            Me.amount = amount
            Me.depositDate = depositDate
            Me.period = period
            Me.periodUnit = periodUnit
            Me.interestRate = interestRate
            Me.extraInterestRate = extraInterestRate
            Me.showAvailScheme = showAvailScheme
            Me.repaymentFreq = repaymentFreq
            Me.compoundingFreq = compoundingFreq
        End Sub
    End Class
    
    ''' <summary>
    ''' Response for GetFDRecknor. Like the other calculation responses, it returns its figures in a
    ''' DataSet that may be sent as nil.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFDRecknorResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=True)>  _
    Public Class GetFDRecknorResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0), _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
        Public GetFDRecknorResult As System.Data.DataSet
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetFDRecknorResult As System.Data.DataSet)
            MyBase.New
            Me.GetFDRecknorResult = GetFDRecknorResult
        End Sub
    End Class
End Namespace
