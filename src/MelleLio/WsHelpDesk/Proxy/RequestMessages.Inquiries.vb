' Defines request and response message classes for calling a remote service's inquiry, history,
' working-date and lookup operations over WCF. Operations come in pairs. Each Request class's
' public fields are written, in ascending Order, inside a wrapper element named after the
' operation. Each Response class has one DataSet field, filled from a wrapper whose name adds a
' Response suffix. A caller builds a request with the parameterless constructor and then sets
' fields, or passes every value to the full constructor, sends it, and reads the result field. The
' classes share no state, check no values and convert nothing.
Option Strict On
Option Explicit On


Namespace MelleLio.WsHelpDesk.Proxy
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Load_SGInquiry", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class Load_SGInquiryRequest
        
        ''' <summary>
        ''' Sent first (Order 0) inside the Load_SGInquiry wrapper. As an Integer it can never be
        ''' Nothing, so it carries no IsNullable setting and goes out as 0 if the caller never
        ''' assigns it.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public AccountId As Integer
        
        ''' <summary>
        ''' Every string filter in this request sets IsNullable:=true. When XmlSerializer writes the
        ''' message, a field left as Nothing still produces its element, marked xsi:nil, instead of
        ''' being omitted. The service therefore receives the full Order sequence.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1), _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public uxSGSystemId As String
        
        ''' <summary>
        ''' The Order values run without gaps from 0 to 9 and fix the element sequence on the wire.
        ''' Renumbering a member or inserting one changes the body the service must parse, even if
        ''' no caller code changes.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2), _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public uxSgApplicantName As String
        
        ''' <summary>
        ''' Passed through as given. Nothing here trims, validates or rejects an empty string, so ""
        ''' and Nothing reach the service as different elements.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3), _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public uxSgShipperName As String
        
        ''' <summary>
        ''' Another free-text filter at Order 4, carried as a String with nil allowed, like the
        ''' other filters in this request.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=4), _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public uxSgVoyageFlightNo As String
        
        ''' <summary>
        ''' Sits at Order 5, between the voyage and currency filters. Its position, not its name,
        ''' decides where it falls in the sequence the service reads.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=5), _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public uxSgShipperCompName As String
        
        ''' <summary>
        ''' No format or length check happens on the client. Whatever text the caller supplies is
        ''' serialized unchanged.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=6), _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public uxSgCurrencyCode As String
        
        ''' <summary>
        ''' Dates travel as plain strings, so no DateTime parsing or culture formatting happens
        ''' here. The service receives exactly the text the caller built.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=7), _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public uxFromSgShipmentDate As String
        
        ''' <summary>
        ''' Pairs with the start date above to bound a range. No code here checks that the start is
        ''' not later than the end, so a reversed range is sent unchanged.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=8), _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public uxToSgShipmentDate As String
        
        ''' <summary>
        ''' Last body member (Order 9). Like AccountId it is a value type, so an unset value is sent
        ''' as 0 rather than as a nil element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=9)>  _
        Public orgelementid As Integer
        
        ''' <summary>
        ''' Leaves every string field Nothing and every Integer 0, so the message can be created
        ''' empty and filled field by field. The class-level DebuggerStepThrough attribute makes the
        ''' debugger step over this constructor rather than into it.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Parameters follow the same order as the Order values. For example, New
        ''' Load_SGInquiryRequest(7, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
        ''' Nothing, 3) sends AccountId 7, then eight nil string elements, then orgelementid 3.
        ''' </summary>
        Public Sub New(ByVal AccountId As Integer, ByVal uxSGSystemId As String, ByVal uxSgApplicantName As String, ByVal uxSgShipperName As String, ByVal uxSgVoyageFlightNo As String, ByVal uxSgShipperCompName As String, ByVal uxSgCurrencyCode As String, ByVal uxFromSgShipmentDate As String, ByVal uxToSgShipmentDate As String, ByVal orgelementid As Integer)
            MyBase.New
            ' Each parameter has the same name as its field, and Visual Basic resolves the bare
            ' name to the parameter. Without Me the line would assign the parameter to itself and
            ' leave the field at its default.
            Me.AccountId = AccountId
            Me.uxSGSystemId = uxSGSystemId
            Me.uxSgApplicantName = uxSgApplicantName
            Me.uxSgShipperName = uxSgShipperName
            Me.uxSgVoyageFlightNo = uxSgVoyageFlightNo
            Me.uxSgShipperCompName = uxSgShipperCompName
            Me.uxSgCurrencyCode = uxSgCurrencyCode
            Me.uxFromSgShipmentDate = uxFromSgShipmentDate
            Me.uxToSgShipmentDate = uxToSgShipmentDate
            ' The final assignment completes the ten fields. Every field set here matches one body
            ' member, so no member is left at its default by this constructor.
            Me.orgelementid = orgelementid
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Load_SGInquiryResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class Load_SGInquiryResponse
        
        ''' <summary>
        ''' The operation's whole result arrives as one DataSet. Its tables and columns are whatever
        ''' the service returns. The field is Nothing if the service sends the element as nil.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0), _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Load_SGInquiryResult As System.Data.DataSet
        
        ''' <summary>
        ''' Lets the serializer create an empty response before it reads the result element into the
        ''' field.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the given reference as it is. The caller and this response then point to the same
        ''' DataSet, so changes through either are visible through both.
        ''' </summary>
        Public Sub New(ByVal Load_SGInquiryResult As System.Data.DataSet)
            MyBase.New
            Me.Load_SGInquiryResult = Load_SGInquiryResult
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Load_BGInquiry", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class Load_BGInquiryRequest
        
        ''' <summary>
        ''' Order 0 of the Load_BGInquiry wrapper. The integer is sent as 0 when left unset, as in
        ''' the SG inquiry request.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public AccountId As Integer
        
        ''' <summary>
        ''' String filters in this request also use IsNullable:=true, so unset values are emitted as
        ''' nil elements and the service still sees all twelve members in order.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1), _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public uxBgSystemId As String
        
        ''' <summary>
        ''' Free text at Order 2, forwarded without any client-side check.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2), _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public uxBgApplicantName As String
        
        ''' <summary>
        ''' Order 3. Reordering these members changes the wire sequence the service expects.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3), _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public uxBgBeneficiary As String
        
        ''' <summary>
        ''' Order 4, forwarded as written. An empty string and Nothing serialize differently, so
        ''' callers should choose one on purpose.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=4), _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public uxBgPurpose As String
        
        ''' <summary>
        ''' Order 5. Although named like a number, it is typed as a String, so leading zeros or
        ''' letters pass through unchanged.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=5), _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public uxBgNo As String
        
        ''' <summary>
        ''' Order 6, sent as plain text with no format check.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=6), _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public uxBgCurrencyCode As String
        
        ''' <summary>
        ''' Start of the sanction-date range (Order 7). It is kept as a string, so the caller's date
        ''' formatting is what the service parses.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=7), _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public uxBgFromSanctionDate As String
        
        ''' <summary>
        ''' End of the sanction-date range (Order 8). No check here keeps it at or after the start.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=8), _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public uxBgToSanctionDate As String
        
        ''' <summary>
        ''' Start of a second, separate range, for expiry dates (Order 9). It is independent of the
        ''' sanction range, so either range can be left nil while the other is filled.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=9), _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public uxBgFromExpiryDate As String
        
        ''' <summary>
        ''' End of the expiry range (Order 10), sent as given.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=10), _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public uxBgToExpiryDate As String
        
        ''' <summary>
        ''' Last member at Order 11. It follows both date ranges, unlike the SG request where it
        ''' sits at Order 9.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=11)>  _
        Public orgelementid As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Takes twelve arguments in Order sequence: one Integer, ten Strings, one Integer. For
        ''' example, passing 5 first and 2 last with all strings Nothing sends AccountId 5, ten nil
        ''' elements and orgelementid 2.
        ''' </summary>
        Public Sub New(ByVal AccountId As Integer, ByVal uxBgSystemId As String, ByVal uxBgApplicantName As String, ByVal uxBgBeneficiary As String, ByVal uxBgPurpose As String, ByVal uxBgNo As String, ByVal uxBgCurrencyCode As String, ByVal uxBgFromSanctionDate As String, ByVal uxBgToSanctionDate As String, ByVal uxBgFromExpiryDate As String, ByVal uxBgToExpiryDate As String, ByVal orgelementid As Integer)
            MyBase.New
            ' Me is required because each parameter hides the field of the same name, as in the
            ' other constructors here.
            Me.AccountId = AccountId
            Me.uxBgSystemId = uxBgSystemId
            Me.uxBgApplicantName = uxBgApplicantName
            Me.uxBgBeneficiary = uxBgBeneficiary
            Me.uxBgPurpose = uxBgPurpose
            Me.uxBgNo = uxBgNo
            Me.uxBgCurrencyCode = uxBgCurrencyCode
            Me.uxBgFromSanctionDate = uxBgFromSanctionDate
            Me.uxBgToSanctionDate = uxBgToSanctionDate
            Me.uxBgFromExpiryDate = uxBgFromExpiryDate
            Me.uxBgToExpiryDate = uxBgToExpiryDate
            Me.orgelementid = orgelementid
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Load_BGInquiryResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class Load_BGInquiryResponse
        
        ''' <summary>
        ''' Result of the BG inquiry, received as a DataSet, or Nothing when the service returns
        ''' nil.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0), _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Load_BGInquiryResult As System.Data.DataSet
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Keeps the supplied DataSet reference, with no copy made.
        ''' </summary>
        Public Sub New(ByVal Load_BGInquiryResult As System.Data.DataSet)
            MyBase.New
            Me.Load_BGInquiryResult = Load_BGInquiryResult
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Load_OngoingTasks", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class Load_OngoingTasksRequest
        
        ''' <summary>
        ''' The only body member of the Load_OngoingTasks request. For example, New
        ''' Load_OngoingTasksRequest(4) sends a wrapper holding a single element with the value 4.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public orgelementid As Integer
        
        ''' <summary>
        ''' With this constructor orgelementid stays 0, and 0 is what gets sent unless the field is
        ''' assigned afterwards.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal orgelementid As Integer)
            MyBase.New
            Me.orgelementid = orgelementid
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Load_OngoingTasksResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class Load_OngoingTasksResponse
        
        ''' <summary>
        ''' The DataSet returned by the ongoing-tasks operation. Its contents are defined entirely
        ''' by the service.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0), _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Load_OngoingTasksResult As System.Data.DataSet
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Load_OngoingTasksResult As System.Data.DataSet)
            MyBase.New
            Me.Load_OngoingTasksResult = Load_OngoingTasksResult
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Load_OutstandingAmount", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class Load_OutstandingAmountRequest
        
        ''' <summary>
        ''' Sent first (Order 0) in the Load_OutstandingAmount wrapper, before orgelementid.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public AccountId As Integer
        
        ''' <summary>
        ''' Order 1. Both members are Integers, so neither can be nil and an unassigned one goes out
        ''' as 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public orgelementid As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' For example, New Load_OutstandingAmountRequest(5, 12) sets AccountId to 5 and
        ''' orgelementid to 12, which are serialized in that order.
        ''' </summary>
        Public Sub New(ByVal AccountId As Integer, ByVal orgelementid As Integer)
            MyBase.New
            Me.AccountId = AccountId
            Me.orgelementid = orgelementid
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Load_OutstandingAmountResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class Load_OutstandingAmountResponse
        
        ''' <summary>
        ''' Holds the outstanding-amount result as a DataSet. No numeric field is exposed here, so
        ''' callers read values from its tables.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0), _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Load_OutstandingAmountResult As System.Data.DataSet
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Load_OutstandingAmountResult As System.Data.DataSet)
            MyBase.New
            Me.Load_OutstandingAmountResult = Load_OutstandingAmountResult
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Load_LcHistoryDeatils", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class Load_LcHistoryDeatilsRequest
        
        ''' <summary>
        ''' Spelled LCID. The element name comes from the field name and XML names are
        ''' case-sensitive, so this is a different element from LCId in
        ''' Load_LcInquiryDeatilsRequest.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0), _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public LCID As String
        
        ''' <summary>
        ''' Follows the identifier at Order 1 and is sent as 0 when unset.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public orgelementid As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Assigns the identifier and orgelementid in the same order as their Order values.
        ''' </summary>
        Public Sub New(ByVal LCID As String, ByVal orgelementid As Integer)
            MyBase.New
            Me.LCID = LCID
            Me.orgelementid = orgelementid
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Load_LcHistoryDeatilsResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class Load_LcHistoryDeatilsResponse
        
        ''' <summary>
        ''' The history result for the given identifier, returned as a DataSet.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0), _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Load_LcHistoryDeatilsResult As System.Data.DataSet
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Load_LcHistoryDeatilsResult As System.Data.DataSet)
            MyBase.New
            Me.Load_LcHistoryDeatilsResult = Load_LcHistoryDeatilsResult
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Load_SgHistoryDeatils", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class Load_SgHistoryDeatilsRequest
        
        ''' <summary>
        ''' Identifier sent as a string with nil allowed. A Nothing value produces a nil element
        ''' rather than a missing one.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0), _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public SGId As String
        
        ''' <summary>
        ''' Order 1, after the identifier, as in the other history and detail requests.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public orgelementid As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Me distinguishes each field from the parameter that shares its name.
        ''' </summary>
        Public Sub New(ByVal SGId As String, ByVal orgelementid As Integer)
            MyBase.New
            Me.SGId = SGId
            Me.orgelementid = orgelementid
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Load_SgHistoryDeatilsResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class Load_SgHistoryDeatilsResponse
        
        ''' <summary>
        ''' DataSet carrying the SG history. It is Nothing if the service sends nil.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0), _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Load_SgHistoryDeatilsResult As System.Data.DataSet
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Load_SgHistoryDeatilsResult As System.Data.DataSet)
            MyBase.New
            Me.Load_SgHistoryDeatilsResult = Load_SgHistoryDeatilsResult
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Load_BgHistoryDeatils", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class Load_BgHistoryDeatilsRequest
        
        ''' <summary>
        ''' Same field name and Order as BGId in Load_BgInquiryDeatilsRequest, so the two requests
        ''' have the same body layout and differ only in wrapper name.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0), _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public BGId As String
        
        ''' <summary>
        ''' Integer at Order 1, defaulting to 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public orgelementid As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores both arguments, in the same order as their Order values.
        ''' </summary>
        Public Sub New(ByVal BGId As String, ByVal orgelementid As Integer)
            MyBase.New
            Me.BGId = BGId
            Me.orgelementid = orgelementid
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Load_BgHistoryDeatilsResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class Load_BgHistoryDeatilsResponse
        
        ''' <summary>
        ''' BG history result as a DataSet.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0), _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Load_BgHistoryDeatilsResult As System.Data.DataSet
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Load_BgHistoryDeatilsResult As System.Data.DataSet)
            MyBase.New
            Me.Load_BgHistoryDeatilsResult = Load_BgHistoryDeatilsResult
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Load_LcInquiryDeatils", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class Load_LcInquiryDeatilsRequest
        
        ''' <summary>
        ''' Spelled LCId, which differs in case from LCID in Load_LcHistoryDeatilsRequest. Because
        ''' XML element names are case-sensitive, a field cannot be renamed to match the other
        ''' without changing the element the service reads.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0), _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public LCId As String
        
        ''' <summary>
        ''' Order 1, sent as 0 when unset.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public orgelementid As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Assigns both fields in Order sequence.
        ''' </summary>
        Public Sub New(ByVal LCId As String, ByVal orgelementid As Integer)
            MyBase.New
            Me.LCId = LCId
            Me.orgelementid = orgelementid
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Load_LcInquiryDeatilsResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class Load_LcInquiryDeatilsResponse
        
        ''' <summary>
        ''' Detail result for the LC inquiry, delivered as a DataSet.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0), _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Load_LcInquiryDeatilsResult As System.Data.DataSet
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Load_LcInquiryDeatilsResult As System.Data.DataSet)
            MyBase.New
            Me.Load_LcInquiryDeatilsResult = Load_LcInquiryDeatilsResult
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Load_BgInquiryDeatils", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class Load_BgInquiryDeatilsRequest
        
        ''' <summary>
        ''' Identifier at Order 0, a string that may be nil.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0), _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public BGId As String
        
        ''' <summary>
        ''' Order 1 integer, never nil.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public orgelementid As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Assigns both fields in Order sequence, using Me to reach the fields.
        ''' </summary>
        Public Sub New(ByVal BGId As String, ByVal orgelementid As Integer)
            MyBase.New
            Me.BGId = BGId
            Me.orgelementid = orgelementid
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Load_BgInquiryDeatilsResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class Load_BgInquiryDeatilsResponse
        
        ''' <summary>
        ''' BG detail result as a DataSet.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0), _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Load_BgInquiryDeatilsResult As System.Data.DataSet
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Load_BgInquiryDeatilsResult As System.Data.DataSet)
            MyBase.New
            Me.Load_BgInquiryDeatilsResult = Load_BgInquiryDeatilsResult
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Load_SgInquiryDeatils", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class Load_SgInquiryDeatilsRequest
        
        ''' <summary>
        ''' Same name and position as SGId in Load_SgHistoryDeatilsRequest; only the wrapper name
        ''' tells the two operations apart.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0), _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public SGId As String
        
        ''' <summary>
        ''' Order 1 integer, defaulting to 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public orgelementid As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Assigns both fields in Order sequence.
        ''' </summary>
        Public Sub New(ByVal SGId As String, ByVal orgelementid As Integer)
            MyBase.New
            Me.SGId = SGId
            Me.orgelementid = orgelementid
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Load_SgInquiryDeatilsResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class Load_SgInquiryDeatilsResponse
        
        ''' <summary>
        ''' SG detail result as a DataSet, or Nothing when the service returns nil.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0), _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Load_SgInquiryDeatilsResult As System.Data.DataSet
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Load_SgInquiryDeatilsResult As System.Data.DataSet)
            MyBase.New
            Me.Load_SgInquiryDeatilsResult = Load_SgInquiryDeatilsResult
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetWorkingDate", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetWorkingDateRequest
        
        ''' <summary>
        ''' The request has no body members, so the only constructor produces an empty
        ''' GetWorkingDate wrapper element. The operation needs no input from the caller.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetWorkingDateResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetWorkingDateResponse
        
        ''' <summary>
        ''' The working date is not a typed value here; it comes back inside a DataSet, and the
        ''' caller must read it from the returned tables.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0), _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetWorkingDateResult As System.Data.DataSet
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Keeps the given reference, with no copy made.
        ''' </summary>
        Public Sub New(ByVal GetWorkingDateResult As System.Data.DataSet)
            MyBase.New
            Me.GetWorkingDateResult = GetWorkingDateResult
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="loadLCNumber", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class loadLCNumberRequest
        
        ''' <summary>
        ''' Lowercase accountid produces an element named accountid, not AccountId as in the other
        ''' requests, because element names follow field names and are case-sensitive.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public accountid As Integer
        
        ''' <summary>
        ''' Likewise spelled orgelementID, so its element name differs in case from orgelementid
        ''' elsewhere in this set.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public orgelementID As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Visual Basic ignores case, so accountid the parameter and accountid the field share one
        ''' name and Me is needed to reach the field.
        ''' </summary>
        Public Sub New(ByVal accountid As Integer, ByVal orgelementID As Integer)
            MyBase.New
            Me.accountid = accountid
            Me.orgelementID = orgelementID
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="loadLCNumberResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class loadLCNumberResponse
        
        ''' <summary>
        ''' Lookup result returned as a DataSet.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0), _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public loadLCNumberResult As System.Data.DataSet
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal loadLCNumberResult As System.Data.DataSet)
            MyBase.New
            Me.loadLCNumberResult = loadLCNumberResult
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="load_lcapplicationid", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class load_lcapplicationidRequest
        
        ''' <summary>
        ''' Sent at Order 0 as a string that may be nil. Its allowed values are not checked on the
        ''' client.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0), _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public uxLCNumberType As String
        
        ''' <summary>
        ''' Order 1, with the orgelementID spelling also used in loadLCNumberRequest.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public orgelementID As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Assigns the type string and orgelementID in the same order as their Order values.
        ''' </summary>
        Public Sub New(ByVal uxLCNumberType As String, ByVal orgelementID As Integer)
            MyBase.New
            Me.uxLCNumberType = uxLCNumberType
            Me.orgelementID = orgelementID
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="load_lcapplicationidResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class load_lcapplicationidResponse
        
        ''' <summary>
        ''' Result of the lookup, in a DataSet whose structure comes from the service.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0), _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public load_lcapplicationidResult As System.Data.DataSet
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the reference unchanged, so the response shares the caller's DataSet instance.
        ''' </summary>
        Public Sub New(ByVal load_lcapplicationidResult As System.Data.DataSet)
            MyBase.New
            Me.load_lcapplicationidResult = load_lcapplicationidResult
        End Sub
    End Class
End Namespace
