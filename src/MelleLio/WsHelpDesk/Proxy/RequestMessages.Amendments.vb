' Defines the wrapped message contracts for a service's amendment operations: saving, deleting,
' fetching, loading and grid-loading records in the LC, SG and BG families. Each operation has a
' request class and a matching response class whose wrapper names are the operation name and that
' name plus "Response". A caller fills a request through its full constructor or by setting its
' public fields. The message layer then writes the fields as child elements of the wrapper, in
' ascending Order, and reads the reply back into the single result field of the response. No class
' holds logic or shared state, so the wire layout is fixed by the attributes alone.
Option Strict On
Option Explicit On


Namespace MelleLio.WsHelpDesk.Proxy

    ''' <summary>
    ''' Request body for the SaveLCAmendment operation, with 25 body members numbered Order 0 to 24.
    ''' The wrapper name and namespace are what the receiving side matches on, so renaming the class
    ''' is harmless but changing WrapperName or WrapperNamespace breaks the call.
    ''' DebuggerStepThrough makes the debugger step over these members. EditorBrowsable Advanced can
    ''' hide the type from IntelliSense lists in editors that honour that setting.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SaveLCAmendment", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)> _
    Public Class SaveLCAmendmentRequest
        
        ''' <summary>
        ''' Order sets each member's position inside the wrapper, so this field is always the first
        ''' child element. Inserting a member or renumbering the Order values reorders the XML, and
        ''' the other side must expect the same sequence.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)> _
        Public LCAmendmentId As Integer
        
        ''' <summary>
        ''' The element name comes from the field name as written, including its lower case, so
        ''' renaming this field renames the element on the wire.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)> _
        Public id As Integer
        
        ''' <summary>
        ''' Like every Integer member, this has no nullable marker: it is always written, and it
        ''' carries 0 when the caller never set it.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)> _
        Public Lid As Integer
        
        ''' <summary>
        ''' IsNullable makes XmlSerializer write Nothing as an element marked xsi:nil instead of
        ''' leaving it out. For example, Nothing gives an empty element flagged nil, while "" gives
        ''' an empty element without the flag, so the receiver can tell the two apart.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
        Public uxLCExpiryDateNew As String
        
        ''' <summary>
        ''' This is a second expiry value, sent as text next to uxLCExpiryDateNew at Order 3. The
        ''' two are separate elements, and neither is derived from the other here.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=4),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
        Public uxNewExpiryDate As String
        
        ''' <summary>
        ''' Dates in this contract other than uxLastShipmentDate travel as strings, so whatever
        ''' format the caller puts in the text is sent unchanged. No parsing or culture conversion
        ''' happens in this class.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=5),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
        Public uxAmendmentDate As String
        
        ''' <summary>
        ''' Amounts are strings here, so no numeric check or rounding is applied. For example,
        ''' "1,000.50" and "1000.5" reach the wire as two different texts.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=6),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
        Public uxOriginalLCAmount As String
        
        ''' <summary>
        ''' The increment and decrease amounts are independent fields. This class does not compute
        ''' uxNewLCAmount from them, so the caller must keep the three consistent if the service
        ''' expects that.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=7),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
        Public uxIncrementLCAmount As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=8),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
        Public uxDecreaseLCAmount As String
        
        ''' <summary>
        ''' This field is sent exactly as supplied. No arithmetic joins it to uxOriginalLCAmount,
        ''' uxIncrementLCAmount or uxDecreaseLCAmount anywhere in this file.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=9),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
        Public uxNewLCAmount As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=10),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
        Public uxNewAdditionalAmount As String
        
        ''' <summary>
        ''' The shipment origin and destination follow as Order 11 and 12, and each may be Nothing,
        ''' which is sent as a nil element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=11),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
        Public uxShipmentFrom As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=12),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
        Public uxShipmentTo As String
        
        ''' <summary>
        ''' Unlike the other dates in this request, this is a Date value type with no nullable
        ''' marker, so it is always sent. If the caller uses the parameterless constructor and never
        ''' sets it, it carries Date.MinValue, which XmlSerializer writes as 0001-01-01T00:00:00.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=13)> _
        Public uxLastShipmentDate As Date
        
        ''' <summary>
        ''' The new shipment period, loading place and discharge place are free text at Order 14 to
        ''' 16. Each one is nullable on its own.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=14),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
        Public uxNewShipmentPeriod As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=15),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
        Public uxNewPlaceofLoading As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=16),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
        Public uxNewPlaceofDischarge As String
        
        ''' <summary>
        ''' uxDescription at Order 17 and uxGoodsDescription at Order 20 are separate elements.
        ''' Filling one does not fill the other.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=17),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
        Public uxDescription As String
        
        ''' <summary>
        ''' Both account numbers are strings, so leading zeros or separators in the caller's text
        ''' are kept as typed.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=18),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
        Public uxPrincipleAccountNo As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=19),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
        Public uxFeeAccountNo As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=20),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
        Public uxGoodsDescription As String
        
        ''' <summary>
        ''' The part-shipment and trans-shipment values are plain strings with no fixed set of
        ''' allowed values in this class, so any text the caller supplies is sent.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=21),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
        Public uxPartShipment As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=22),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
        Public uxTransShipment As String
        
        ''' <summary>
        ''' UserId occupies Order 23 here but Order 6 in SaveSGAmendmentRequest and Order 11 in
        ''' Save_BGAmendmentRequest. Its position depends on each contract, not on its name.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=23)> _
        Public UserId As Integer
        
        ''' <summary>
        ''' Every request class in this file ends with an orgelementid Integer as its last body
        ''' member. A caller that leaves it unset sends 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=24)> _
        Public orgelementid As Integer
        
        ''' <summary>
        ''' The serializer needs this parameterless constructor to create the object before filling
        ''' its fields from an incoming message. It leaves every field at its default: Nothing for
        ''' strings, 0 for numbers and Date.MinValue for dates.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The parameters run in the same order as the Order values, 0 through 24. Many adjacent
        ''' parameters are Strings, so passing two of them in swapped positions still compiles and
        ''' sends the values under the wrong element names. Named arguments avoid that mistake.
        ''' </summary>
        Public Sub New(ByVal LCAmendmentId As Integer, ByVal id As Integer, ByVal Lid As Integer, ByVal uxLCExpiryDateNew As String, ByVal uxNewExpiryDate As String, ByVal uxAmendmentDate As String, ByVal uxOriginalLCAmount As String, ByVal uxIncrementLCAmount As String, ByVal uxDecreaseLCAmount As String, ByVal uxNewLCAmount As String, ByVal uxNewAdditionalAmount As String, ByVal uxShipmentFrom As String, ByVal uxShipmentTo As String, ByVal uxLastShipmentDate As Date, ByVal uxNewShipmentPeriod As String, ByVal uxNewPlaceofLoading As String, ByVal uxNewPlaceofDischarge As String, ByVal uxDescription As String, ByVal uxPrincipleAccountNo As String, ByVal uxFeeAccountNo As String, ByVal uxGoodsDescription As String, ByVal uxPartShipment As String, ByVal uxTransShipment As String, ByVal UserId As Integer, ByVal orgelementid As Integer)
            ' This calls the Object base constructor, and then each assignment copies one argument
            ' into the field of the same name.
            MyBase.New
            Me.LCAmendmentId = LCAmendmentId
            Me.id = id
            Me.Lid = Lid
            ' Me. is needed on the left of each assignment because the parameter shadows the
            ' field. Without it, the line would assign the parameter to itself and leave the field
            ' unset.
            Me.uxLCExpiryDateNew = uxLCExpiryDateNew
            Me.uxNewExpiryDate = uxNewExpiryDate
            Me.uxAmendmentDate = uxAmendmentDate
            Me.uxOriginalLCAmount = uxOriginalLCAmount
            Me.uxIncrementLCAmount = uxIncrementLCAmount
            Me.uxDecreaseLCAmount = uxDecreaseLCAmount
            Me.uxNewLCAmount = uxNewLCAmount
            Me.uxNewAdditionalAmount = uxNewAdditionalAmount
            Me.uxShipmentFrom = uxShipmentFrom
            Me.uxShipmentTo = uxShipmentTo
            ' This is the only Date argument among the Strings, so a string passed here fails
            ' under Option Strict instead of converting silently.
            Me.uxLastShipmentDate = uxLastShipmentDate
            Me.uxNewShipmentPeriod = uxNewShipmentPeriod
            Me.uxNewPlaceofLoading = uxNewPlaceofLoading
            Me.uxNewPlaceofDischarge = uxNewPlaceofDischarge
            Me.uxDescription = uxDescription
            Me.uxPrincipleAccountNo = uxPrincipleAccountNo
            Me.uxFeeAccountNo = uxFeeAccountNo
            Me.uxGoodsDescription = uxGoodsDescription
            Me.uxPartShipment = uxPartShipment
            Me.uxTransShipment = uxTransShipment
            Me.UserId = UserId
            Me.orgelementid = orgelementid
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply wrapper for SaveLCAmendment, carrying one Integer result at Order 0.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SaveLCAmendmentResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)> _
    Public Class SaveLCAmendmentResponse
        
        ''' <summary>
        ''' The service's integer result is read back as is. This class adds no meaning to
        ''' particular values, and a missing element leaves 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)> _
        Public SaveLCAmendmentResult As Integer
        
        ''' <summary>
        ''' Used by the serializer when it builds the response object from the reply message.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Lets a response be built directly with a known result, for example on the service side
        ''' or in tests.
        ''' </summary>
        Public Sub New(ByVal SaveLCAmendmentResult As Integer)
            MyBase.New
            Me.SaveLCAmendmentResult = SaveLCAmendmentResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for the DeleteLcAmendment operation. The wrapper name uses "Lc" in mixed case,
    ''' unlike "LC" in the save and get operations, and it must match the service exactly because
    ''' XML names are case sensitive.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DeleteLcAmendment", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)> _
    Public Class DeleteLcAmendmentRequest
        
        ''' <summary>
        ''' Both identifiers in this request are strings, while the save request uses Integer ids. A
        ''' numeric id must be turned into text by the caller before it is sent.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
        Public SystemID As String
        
        ''' <summary>
        ''' This is a String id at Order 1, sent as an element marked nil when it is Nothing.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
        Public id As String
        
        ''' <summary>
        ''' orgelementid is the only member here that is always sent, since it is a value type.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)> _
        Public orgelementid As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The parameter order matches Order 0 to 2. SystemID and id are both Strings, so swapping
        ''' them still compiles.
        ''' </summary>
        Public Sub New(ByVal SystemID As String, ByVal id As String, ByVal orgelementid As Integer)
            MyBase.New
            Me.SystemID = SystemID
            Me.id = id
            Me.orgelementid = orgelementid
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply wrapper for DeleteLcAmendment with a single Integer result.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DeleteLcAmendmentResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)> _
    Public Class DeleteLcAmendmentResponse
        
        ''' <summary>
        ''' Holds the integer the service returns for the delete call. This class does not interpret
        ''' it.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)> _
        Public DeleteLcAmendmentResult As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal DeleteLcAmendmentResult As Integer)
            MyBase.New
            Me.DeleteLcAmendmentResult = DeleteLcAmendmentResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for GetLCAmendment, made of two integers only. Neither is nullable, so both are
    ''' always sent, as 0 when left unset.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetLCAmendment", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)> _
    Public Class GetLCAmendmentRequest
        
        ''' <summary>
        ''' This is an account identifier, not an amendment id. The lookup is keyed by account,
        ''' together with orgelementid.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)> _
        Public AccountId As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)> _
        Public orgelementid As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The arguments are in Order sequence: AccountId first, then orgelementid.
        ''' </summary>
        Public Sub New(ByVal AccountId As Integer, ByVal orgelementid As Integer)
            MyBase.New
            Me.AccountId = AccountId
            Me.orgelementid = orgelementid
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply for GetLCAmendment, returning a DataSet instead of a scalar.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetLCAmendmentResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)> _
    Public Class GetLCAmendmentResponse
        
        ''' <summary>
        ''' The DataSet is carried as nullable XML, so a nil element deserializes to Nothing.
        ''' Callers must check for Nothing before reading its tables.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
        Public GetLCAmendmentResult As System.Data.DataSet
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetLCAmendmentResult As System.Data.DataSet)
            MyBase.New
            Me.GetLCAmendmentResult = GetLCAmendmentResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for Load_LCAmendment, which identifies one amendment by integer id.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Load_LCAmendment", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)> _
    Public Class Load_LCAmendmentRequest
        
        ''' <summary>
        ''' The lower-case leading letter differs from LCAmendmentId in SaveLCAmendmentRequest.
        ''' Because the element name follows the field name, the two are not interchangeable on the
        ''' wire.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)> _
        Public lcAmendmentId As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)> _
        Public orgelementid As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Both arguments are Integers, so swapping them compiles silently. Their meaning follows
        ''' their position: Order 0, then Order 1.
        ''' </summary>
        Public Sub New(ByVal lcAmendmentId As Integer, ByVal orgelementid As Integer)
            MyBase.New
            Me.lcAmendmentId = lcAmendmentId
            Me.orgelementid = orgelementid
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply for Load_LCAmendment, carrying a nullable DataSet.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Load_LCAmendmentResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)> _
    Public Class Load_LCAmendmentResponse
        
        ''' <summary>
        ''' When the reply carries a nil element, this holds Nothing.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
        Public Load_LCAmendmentResult As System.Data.DataSet
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Load_LCAmendmentResult As System.Data.DataSet)
            MyBase.New
            Me.Load_LCAmendmentResult = Load_LCAmendmentResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for Load_ByGrid, keyed by an Integer id and orgelementid.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Load_ByGrid", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)> _
    Public Class Load_ByGridRequest
        
        ''' <summary>
        ''' This is an Integer id, whereas DeleteLcAmendmentRequest sends its id as a String. The
        ''' same name has a different type in each contract.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)> _
        Public id As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)> _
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
    ''' Reply for Load_ByGrid, returning a nullable DataSet.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Load_ByGridResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)> _
    Public Class Load_ByGridResponse
        
        ''' <summary>
        ''' A nil result element leaves this field as Nothing.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
        Public Load_ByGridResult As System.Data.DataSet
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Load_ByGridResult As System.Data.DataSet)
            MyBase.New
            Me.Load_ByGridResult = Load_ByGridResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for SaveSGAmendment, with eight body members at Order 0 to 7. Its money fields are
    ''' Decimal, unlike the string amounts of the LC save request.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SaveSGAmendment", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)> _
    Public Class SaveSGAmendmentRequest
        
        ''' <summary>
        ''' The member is named Id with a capital I, so its element name differs from the lower-case
        ''' id used in other requests.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)> _
        Public Id As Integer
        
        ''' <summary>
        ''' This is a string key sent alongside the Integer Id. When it is Nothing, it goes as a nil
        ''' element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
        Public sgid As String
        
        ''' <summary>
        ''' Decimal amounts are not nullable and are always written. They keep their exact decimal
        ''' digits, so 1250.75 is sent as 1250.75 without floating-point rounding.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)> _
        Public GoodsAmount As Decimal
        
        ''' <summary>
        ''' The quantity is an Integer, so a fractional quantity cannot be expressed here, and an
        ''' unset quantity is sent as 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3)> _
        Public NewGoodsQty As Integer
        
        ''' <summary>
        ''' This amount is not computed from GoodsAmount or NewGoodsQty in this class. The caller
        ''' supplies it directly.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=4)> _
        Public NewGoodsAmount As Decimal
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=5),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
        Public NewGoodsDescription As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=6)> _
        Public UserId As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=7)> _
        Public orgelementid As Integer
        
        ''' <summary>
        ''' This is the serializer's entry point, and it leaves both Decimal amounts at 0 until they
        ''' are set.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The arguments follow Order 0 to 7. GoodsAmount and NewGoodsAmount are both Decimal and
        ''' sit two places apart, so putting one in the other's position still compiles.
        ''' </summary>
        Public Sub New(ByVal Id As Integer, ByVal sgid As String, ByVal GoodsAmount As Decimal, ByVal NewGoodsQty As Integer, ByVal NewGoodsAmount As Decimal, ByVal NewGoodsDescription As String, ByVal UserId As Integer, ByVal orgelementid As Integer)
            MyBase.New
            Me.Id = Id
            Me.sgid = sgid
            Me.GoodsAmount = GoodsAmount
            Me.NewGoodsQty = NewGoodsQty
            Me.NewGoodsAmount = NewGoodsAmount
            Me.NewGoodsDescription = NewGoodsDescription
            Me.UserId = UserId
            Me.orgelementid = orgelementid
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply for SaveSGAmendment with one Integer result.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SaveSGAmendmentResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)> _
    Public Class SaveSGAmendmentResponse
        
        ''' <summary>
        ''' This holds the integer result of the save as the service returned it.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)> _
        Public SaveSGAmendmentResult As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal SaveSGAmendmentResult As Integer)
            MyBase.New
            Me.SaveSGAmendmentResult = SaveSGAmendmentResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for SearchSGAmendment, with the same two-integer shape as GetLCAmendmentRequest but
    ''' a different wrapper name.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SearchSGAmendment", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)> _
    Public Class SearchSGAmendmentRequest
        
        ''' <summary>
        ''' The search is keyed by account, and no other filter fields exist in this request.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)> _
        Public AccountId As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)> _
        Public orgelementid As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal AccountId As Integer, ByVal orgelementid As Integer)
            MyBase.New
            Me.AccountId = AccountId
            Me.orgelementid = orgelementid
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply for SearchSGAmendment, carrying a nullable DataSet.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SearchSGAmendmentResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)> _
    Public Class SearchSGAmendmentResponse
        
        ''' <summary>
        ''' A nil result element leaves this field as Nothing, so callers must check it before use.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
        Public SearchSGAmendmentResult As System.Data.DataSet
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal SearchSGAmendmentResult As System.Data.DataSet)
            MyBase.New
            Me.SearchSGAmendmentResult = SearchSGAmendmentResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for Load_SGAmendmentDetails, which selects a record by a string identifier.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Load_SGAmendmentDetails", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)> _
    Public Class Load_SGAmendmentDetailsRequest
        
        ''' <summary>
        ''' selectid is a String, so a numeric key must be converted by the caller. When it is
        ''' Nothing, a nil element is sent.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
        Public selectid As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)> _
        Public orgelementid As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal selectid As String, ByVal orgelementid As Integer)
            MyBase.New
            Me.selectid = selectid
            Me.orgelementid = orgelementid
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply for Load_SGAmendmentDetails with a nullable DataSet.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Load_SGAmendmentDetailsResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)> _
    Public Class Load_SGAmendmentDetailsResponse
        
        ''' <summary>
        ''' A nil result element leaves this field as Nothing.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
        Public Load_SGAmendmentDetailsResult As System.Data.DataSet
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Load_SGAmendmentDetailsResult As System.Data.DataSet)
            MyBase.New
            Me.Load_SGAmendmentDetailsResult = Load_SGAmendmentDetailsResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for DeleteSGAmendment, which names both the amendment and its application, each as a
    ''' string.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DeleteSGAmendment", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)> _
    Public Class DeleteSGAmendmentRequest
        
        ''' <summary>
        ''' This and SGApplicationId are adjacent String members at Order 0 and 1. Their element
        ''' names, not their values, tell the receiver which is which.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
        Public SGAmendmentId As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
        Public SGApplicationId As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)> _
        Public orgelementid As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Both leading parameters are Strings, so swapping the amendment and application ids
        ''' compiles without error.
        ''' </summary>
        Public Sub New(ByVal SGAmendmentId As String, ByVal SGApplicationId As String, ByVal orgelementid As Integer)
            MyBase.New
            Me.SGAmendmentId = SGAmendmentId
            Me.SGApplicationId = SGApplicationId
            Me.orgelementid = orgelementid
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply for DeleteSGAmendment with one Integer result.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DeleteSGAmendmentResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)> _
    Public Class DeleteSGAmendmentResponse
        
        ''' <summary>
        ''' This holds the delete call's integer result unchanged.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)> _
        Public DeleteSGAmendmentResult As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal DeleteSGAmendmentResult As Integer)
            MyBase.New
            Me.DeleteSGAmendmentResult = DeleteSGAmendmentResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for Load_BySGGrid, keyed by a string sgid, unlike the Integer id of Load_ByGrid.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Load_BySGGrid", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)> _
    Public Class Load_BySGGridRequest
        
        ''' <summary>
        ''' This uses the same sgid element name and String type as in SaveSGAmendmentRequest.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
        Public sgid As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)> _
        Public orgelementid As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal sgid As String, ByVal orgelementid As Integer)
            MyBase.New
            Me.sgid = sgid
            Me.orgelementid = orgelementid
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply for Load_BySGGrid, returning a nullable DataSet.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Load_BySGGridResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)> _
    Public Class Load_BySGGridResponse
        
        ''' <summary>
        ''' A nil result element leaves this field as Nothing.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
        Public Load_BySGGridResult As System.Data.DataSet
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Load_BySGGridResult As System.Data.DataSet)
            MyBase.New
            Me.Load_BySGGridResult = Load_BySGGridResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for Save_BGAmendment, with 13 body members at Order 0 to 12. It mixes Decimal,
    ''' String and Date types for amounts and dates.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Save_BGAmendment", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)> _
    Public Class Save_BGAmendmentRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)> _
        Public Id As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
        Public bgid As String
        
        ''' <summary>
        ''' The applicant name, applicant address and beneficiary name are nullable strings at Order
        ''' 2 to 4.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
        Public uxNewApplicantName As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
        Public uxNewApplicantAddress As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=4),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
        Public uxNewBeneficiaryName As String
        
        ''' <summary>
        ''' The element name follows the field spelling exactly, so correcting the spelling here
        ''' would rename the element and stop it matching the service.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=5)> _
        Public uxGuranteeAmount As Decimal
        
        ''' <summary>
        ''' The increment and decrease are strings, while the guarantee amount above is Decimal. No
        ''' conversion links them in this class.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=6),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
        Public uxIncrementBGAmount As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=7),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
        Public uxDecreaseBGAmount As String
        
        ''' <summary>
        ''' This new amount is sent as text exactly as supplied, and it is not derived from the
        ''' increment or decrease fields here.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=8),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
        Public uxNewBGAmounthdn As String
        
        ''' <summary>
        ''' The charges are a Decimal, always sent, and they default to 0 when not set.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=9)> _
        Public uxAmendmentCharges As Decimal
        
        ''' <summary>
        ''' The new expiry is a Date here, while uxNewExpiryDate in SaveLCAmendmentRequest is a
        ''' String. Code copying between the two must convert the value.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=10)> _
        Public uxNewExpiryDate As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=11)> _
        Public UserId As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=12)> _
        Public orgelementid As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The arguments follow Order 0 to 12. Decimal parameters sit at positions 6 and 10 and the
        ''' Date at position 11, so those three cannot be confused with the String parameters, but
        ''' adjacent Strings can be swapped silently.
        ''' </summary>
        Public Sub New(ByVal Id As Integer, ByVal bgid As String, ByVal uxNewApplicantName As String, ByVal uxNewApplicantAddress As String, ByVal uxNewBeneficiaryName As String, ByVal uxGuranteeAmount As Decimal, ByVal uxIncrementBGAmount As String, ByVal uxDecreaseBGAmount As String, ByVal uxNewBGAmounthdn As String, ByVal uxAmendmentCharges As Decimal, ByVal uxNewExpiryDate As Date, ByVal UserId As Integer, ByVal orgelementid As Integer)
            MyBase.New
            Me.Id = Id
            Me.bgid = bgid
            Me.uxNewApplicantName = uxNewApplicantName
            Me.uxNewApplicantAddress = uxNewApplicantAddress
            Me.uxNewBeneficiaryName = uxNewBeneficiaryName
            Me.uxGuranteeAmount = uxGuranteeAmount
            Me.uxIncrementBGAmount = uxIncrementBGAmount
            Me.uxDecreaseBGAmount = uxDecreaseBGAmount
            Me.uxNewBGAmounthdn = uxNewBGAmounthdn
            Me.uxAmendmentCharges = uxAmendmentCharges
            Me.uxNewExpiryDate = uxNewExpiryDate
            Me.UserId = UserId
            Me.orgelementid = orgelementid
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply for Save_BGAmendment with a single Integer result.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Save_BGAmendmentResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)> _
    Public Class Save_BGAmendmentResponse
        
        ''' <summary>
        ''' This holds the integer the service returns for the save, and it is 0 when the element is
        ''' absent.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)> _
        Public Save_BGAmendmentResult As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Save_BGAmendmentResult As Integer)
            MyBase.New
            Me.Save_BGAmendmentResult = Save_BGAmendmentResult
        End Sub
    End Class
    
End Namespace
