' Defines the SOAP message contracts for a help-desk web service, as one request class and one
' response class per operation. Each request's public fields become child elements of a wrapper
' element, and each response carries a single result field. The submit and bank-message save
' operations return an Integer; the detail and grid-count queries return a DataSet. Every request
' class carries orgelementid as its last body member. The classes share no state: a caller fills a
' request, usually through its full constructor, then reads the one field of the matching
' response.
Namespace MelleLio.WsHelpDesk.Proxy
    
    ''' <summary>
    ''' IsWrapped makes the four fields below serialize as children of a SubmitSG element, in their
    ''' Order values 0 to 3. EditorBrowsable Advanced hides the class from default IntelliSense
    ''' lists, and DebuggerStepThrough makes the debugger step over its constructors.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SubmitSG", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SubmitSGRequest
        
        ''' <summary>
        ''' No Name is given, so the element name is the field name exactly as written, "sgid".
        ''' Renaming this field changes the wire element. When the XmlSerializer formats the
        ''' message, IsNullable sends Nothing as an xsi:nil element rather than leaving the element
        ''' out.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public sgid As String
        
        ''' <summary>
        ''' A value type cannot be Nothing, so no IsNullable is set. An instance built with the
        ''' parameterless constructor sends 0 unless UserId is assigned.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public UserId As Integer
        
        ''' <summary>
        ''' This field is named uxSGSystemId, while SubmitLc and SubmitBG use uxSystemId. Each name
        ''' is the element the service receives, so the names cannot be unified without changing the
        ''' wire format.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public uxSGSystemId As String
        
        ''' <summary>
        ''' Order 3 places orgelementid last, the same position it holds in every request in this
        ''' namespace.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3)>  _
        Public orgelementid As Integer
        
        ''' <summary>
        ''' Gives the serialization framework a way to create an empty instance and then fill its
        ''' fields from an incoming message.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The parameters are in the same order as the body members' Order values. For example,
        ''' New("A1", 7, "S", 3) leaves sgid = "A1", UserId = 7, uxSGSystemId = "S" and orgelementid
        ''' = 3.
        ''' </summary>
        Public Sub New(ByVal sgid As String, ByVal UserId As Integer, ByVal uxSGSystemId As String, ByVal orgelementid As Integer)
            MyBase.New
            ' Each parameter shadows the field of the same name, so Me. is what directs the value
            ' to the field. Written as sgid = sgid, the line would assign the parameter to itself,
            ' leaving the field Nothing, which is then sent as nil.
            Me.sgid = sgid
            Me.UserId = UserId
            Me.uxSGSystemId = uxSGSystemId
            Me.orgelementid = orgelementid
        End Sub
    End Class
    
    ''' <summary>
    ''' Wrapper name SubmitSGResponse pairs this reply with the SubmitSG request. Its body holds one
    ''' Integer element.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SubmitSGResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SubmitSGResponse
        
        ''' <summary>
        ''' An Integer cannot be nil, so the field has no IsNullable. A default-constructed response
        ''' holds 0, which cannot be told apart from a returned 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public SubmitSGResult As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Builds a reply with its result in one step; New(5) leaves SubmitSGResult = 5.
        ''' </summary>
        Public Sub New(ByVal SubmitSGResult As Integer)
            MyBase.New
            Me.SubmitSGResult = SubmitSGResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Same four-member layout as SubmitSGRequest, but the first member is lcid and the system id
    ''' element is uxSystemId.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SubmitLc", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SubmitLcRequest
        
        ''' <summary>
        ''' lcid is sent as a string, so Nothing goes out as a nil element and never as an empty
        ''' one.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public lcid As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public UserId As Integer
        
        ''' <summary>
        ''' The element name uxSystemId is shared with SubmitBGRequest. It differs from uxSGSystemId
        ''' in SubmitSGRequest.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public uxSystemId As String
        
        ''' <summary>
        ''' Order 3 keeps orgelementid after the three members above.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3)>  _
        Public orgelementid As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' New("L9", 2, "X", 4) sets lcid = "L9", UserId = 2, uxSystemId = "X" and orgelementid =
        ''' 4, in wire order.
        ''' </summary>
        Public Sub New(ByVal lcid As String, ByVal UserId As Integer, ByVal uxSystemId As String, ByVal orgelementid As Integer)
            MyBase.New
            Me.lcid = lcid
            Me.UserId = UserId
            Me.uxSystemId = uxSystemId
            Me.orgelementid = orgelementid
        End Sub
    End Class
    
    ''' <summary>
    ''' Pairs with SubmitLc through the wrapper name SubmitLcResponse and carries one Integer.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SubmitLcResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SubmitLcResponse
        
        ''' <summary>
        ''' A default-constructed response holds 0, which cannot be told apart from a returned 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public SubmitLcResult As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets SubmitLcResult directly; New(1) yields SubmitLcResult = 1.
        ''' </summary>
        Public Sub New(ByVal SubmitLcResult As Integer)
            MyBase.New
            Me.SubmitLcResult = SubmitLcResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Two-member request. Its element SGId differs in case from sgid in SubmitSGRequest, and XML
    ''' names are case-sensitive, so these are distinct elements.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Load_SGDetails", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class Load_SGDetailsRequest
        
        ''' <summary>
        ''' String id with IsNullable, so Nothing is sent as a nil element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public SGId As String
        
        ''' <summary>
        ''' Order 1 follows SGId, so the element sequence is SGId, then orgelementid.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public orgelementid As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' New("A1", 3) sets SGId = "A1" and orgelementid = 3.
        ''' </summary>
        Public Sub New(ByVal SGId As String, ByVal orgelementid As Integer)
            MyBase.New
            Me.SGId = SGId
            Me.orgelementid = orgelementid
        End Sub
    End Class
    
    ''' <summary>
    ''' The reply to Load_SGDetails carries a whole DataSet instead of a scalar.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Load_SGDetailsResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class Load_SGDetailsResponse
        
        ''' <summary>
        ''' With IsNullable, a Nothing DataSet travels as a nil element, so this field may be
        ''' Nothing after a reply. Check it before reading its Tables.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Load_SGDetailsResult As System.Data.DataSet
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the reference passed in; the response holds that DataSet object itself.
        ''' </summary>
        Public Sub New(ByVal Load_SGDetailsResult As System.Data.DataSet)
            MyBase.New
            Me.Load_SGDetailsResult = Load_SGDetailsResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Takes only orgelementid, yet the count comes back as a DataSet, not an Integer.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Get_LcGridCount", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class Get_LcGridCountRequest
        
        ''' <summary>
        ''' This is the request's only body member, so it sits at Order 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public orgelementid As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' New(3) sends a single orgelementid element with value 3.
        ''' </summary>
        Public Sub New(ByVal orgelementid As Integer)
            MyBase.New
            Me.orgelementid = orgelementid
        End Sub
    End Class
    
    ''' <summary>
    ''' Wrapper name Get_LcGridCountResponse ties this reply to Get_LcGridCount.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Get_LcGridCountResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class Get_LcGridCountResponse
        
        ''' <summary>
        ''' Reading the count means looking inside the DataSet's tables, whose shape is not defined
        ''' in these classes. The field may be Nothing when a nil element arrives.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Get_LcGridCountResult As System.Data.DataSet
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the reference passed in, as the other DataSet responses do.
        ''' </summary>
        Public Sub New(ByVal Get_LcGridCountResult As System.Data.DataSet)
            MyBase.New
            Me.Get_LcGridCountResult = Get_LcGridCountResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Same single-member shape as Get_LcGridCountRequest. The three grid-count pairs differ only
    ''' in wrapper and result names.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Get_SgGridCount", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class Get_SgGridCountRequest
        
        ''' <summary>
        ''' Only member, at Order 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public orgelementid As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' New(3) sets orgelementid = 3.
        ''' </summary>
        Public Sub New(ByVal orgelementid As Integer)
            MyBase.New
            Me.orgelementid = orgelementid
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply for Get_SgGridCount, holding one DataSet.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Get_SgGridCountResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class Get_SgGridCountResponse
        
        ''' <summary>
        ''' May be Nothing when the reply carries a nil element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Get_SgGridCountResult As System.Data.DataSet
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the reference passed in.
        ''' </summary>
        Public Sub New(ByVal Get_SgGridCountResult As System.Data.DataSet)
            MyBase.New
            Me.Get_SgGridCountResult = Get_SgGridCountResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Third grid-count request. It is identical in layout to the Lc and Sg versions apart from the
    ''' wrapper name Get_BgGridCount.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Get_BgGridCount", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class Get_BgGridCountRequest
        
        ''' <summary>
        ''' Only member, at Order 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public orgelementid As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' New(3) sets orgelementid = 3.
        ''' </summary>
        Public Sub New(ByVal orgelementid As Integer)
            MyBase.New
            Me.orgelementid = orgelementid
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply for Get_BgGridCount, holding one DataSet.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Get_BgGridCountResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class Get_BgGridCountResponse
        
        ''' <summary>
        ''' May be Nothing when the reply carries a nil element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Get_BgGridCountResult As System.Data.DataSet
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the reference passed in.
        ''' </summary>
        Public Sub New(ByVal Get_BgGridCountResult As System.Data.DataSet)
            MyBase.New
            Me.Get_BgGridCountResult = Get_BgGridCountResult
        End Sub
    End Class
    
    ''' <summary>
    ''' BGId is an Integer here, while SubmitBGRequest sends bgid as a String and
    ''' Load_SGDetailsRequest sends SGId as a String. A caller holding a string id must convert it
    ''' before using this request.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Load_BGDetails", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class Load_BGDetailsRequest
        
        ''' <summary>
        ''' As an Integer, BGId can never be nil; an unset value is sent as 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public BGId As Integer
        
        ''' <summary>
        ''' Order 1 puts orgelementid after BGId.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public orgelementid As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' New(12, 3) sets BGId = 12 and orgelementid = 3.
        ''' </summary>
        Public Sub New(ByVal BGId As Integer, ByVal orgelementid As Integer)
            MyBase.New
            Me.BGId = BGId
            Me.orgelementid = orgelementid
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply for Load_BGDetails, holding one DataSet.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Load_BGDetailsResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class Load_BGDetailsResponse
        
        ''' <summary>
        ''' May be Nothing when the reply carries a nil element, so check it before use.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Load_BGDetailsResult As System.Data.DataSet
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the reference passed in.
        ''' </summary>
        Public Sub New(ByVal Load_BGDetailsResult As System.Data.DataSet)
            MyBase.New
            Me.Load_BGDetailsResult = Load_BGDetailsResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Same four-member layout as SubmitLcRequest, under the wrapper name SubmitBG.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SubmitBG", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SubmitBGRequest
        
        ''' <summary>
        ''' bgid is a String here, unlike the Integer BGId in Load_BGDetailsRequest.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public bgid As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public UserId As Integer
        
        ''' <summary>
        ''' This request uses uxSystemId, not a BG-specific name. Contrast SaveBGBankMessageRequest,
        ''' which uses uxBgSystemId.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public uxSystemId As String
        
        ''' <summary>
        ''' orgelementid is last, at Order 3.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3)>  _
        Public orgelementid As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' New("B5", 2, "X", 4) sets bgid = "B5", UserId = 2, uxSystemId = "X" and orgelementid =
        ''' 4.
        ''' </summary>
        Public Sub New(ByVal bgid As String, ByVal UserId As Integer, ByVal uxSystemId As String, ByVal orgelementid As Integer)
            MyBase.New
            Me.bgid = bgid
            Me.UserId = UserId
            Me.uxSystemId = uxSystemId
            Me.orgelementid = orgelementid
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply for SubmitBG, holding one Integer.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SubmitBGResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SubmitBGResponse
        
        ''' <summary>
        ''' A default-constructed response holds 0, which cannot be told apart from a returned 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public SubmitBGResult As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' New(1) yields SubmitBGResult = 1.
        ''' </summary>
        Public Sub New(ByVal SubmitBGResult As Integer)
            MyBase.New
            Me.SubmitBGResult = SubmitBGResult
        End Sub
    End Class
    
    ''' <summary>
    ''' The wrapper name starts with a lowercase s, unlike SaveSGBankMessage and SaveBGBankMessage.
    ''' Wrapper names must match the service exactly, so the case is kept as is. The body has six
    ''' members, in Order 0 to 5.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="saveLCBankMessage", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class saveLCBankMessageRequest
        
        ''' <summary>
        ''' id is an Integer and is sent as 0 when unset.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public id As Integer
        
        ''' <summary>
        ''' A Boolean cannot be nil, so an unset flag sends False, which cannot be told apart from
        ''' an explicit False.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public uxIsAccepted As Boolean
        
        ''' <summary>
        ''' Remarks may be Nothing, which is sent as a nil element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public uxRemarks As String
        
        ''' <summary>
        ''' UserId at Order 3 sits between the remarks and the system id.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3)>  _
        Public UserId As Integer
        
        ''' <summary>
        ''' uxSystemId at Order 4; Nothing is sent as nil.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=4), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public uxSystemId As String
        
        ''' <summary>
        ''' orgelementid is last, at Order 5.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=5)>  _
        Public orgelementid As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' New(8, True, "ok", 2, "X", 4) sets each field in wire order: id = 8, uxIsAccepted =
        ''' True, uxRemarks = "ok", UserId = 2, uxSystemId = "X", orgelementid = 4.
        ''' </summary>
        Public Sub New(ByVal id As Integer, ByVal uxIsAccepted As Boolean, ByVal uxRemarks As String, ByVal UserId As Integer, ByVal uxSystemId As String, ByVal orgelementid As Integer)
            MyBase.New
            Me.id = id
            Me.uxIsAccepted = uxIsAccepted
            Me.uxRemarks = uxRemarks
            Me.UserId = UserId
            Me.uxSystemId = uxSystemId
            Me.orgelementid = orgelementid
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply for saveLCBankMessage; its wrapper keeps the lowercase s.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="saveLCBankMessageResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class saveLCBankMessageResponse
        
        ''' <summary>
        ''' A default-constructed response holds 0, which cannot be told apart from a returned 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public saveLCBankMessageResult As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' New(1) yields saveLCBankMessageResult = 1.
        ''' </summary>
        Public Sub New(ByVal saveLCBankMessageResult As Integer)
            MyBase.New
            Me.saveLCBankMessageResult = saveLCBankMessageResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Same six-member layout as saveLCBankMessageRequest, except that the flag, remarks and system
    ''' id elements carry an SG prefix.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SaveSGBankMessage", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SaveSGBankMessageRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public id As Integer
        
        ''' <summary>
        ''' uxSGIsAccepted sends False when unset.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public uxSGIsAccepted As Boolean
        
        ''' <summary>
        ''' uxSGRemarks is nullable; Nothing is sent as nil.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public uxSGRemarks As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3)>  _
        Public UserId As Integer
        
        ''' <summary>
        ''' uxSGSystemId is the same element name that SubmitSGRequest uses.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=4), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public uxSGSystemId As String
        
        ''' <summary>
        ''' orgelementid is last, at Order 5.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=5)>  _
        Public orgelementid As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Assigns all six fields in the same order as their Order values.
        ''' </summary>
        Public Sub New(ByVal id As Integer, ByVal uxSGIsAccepted As Boolean, ByVal uxSGRemarks As String, ByVal UserId As Integer, ByVal uxSGSystemId As String, ByVal orgelementid As Integer)
            MyBase.New
            Me.id = id
            Me.uxSGIsAccepted = uxSGIsAccepted
            Me.uxSGRemarks = uxSGRemarks
            Me.UserId = UserId
            Me.uxSGSystemId = uxSGSystemId
            Me.orgelementid = orgelementid
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply for SaveSGBankMessage, holding one Integer.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SaveSGBankMessageResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SaveSGBankMessageResponse
        
        ''' <summary>
        ''' A default-constructed response holds 0, which cannot be told apart from a returned 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public SaveSGBankMessageResult As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' New(1) yields SaveSGBankMessageResult = 1.
        ''' </summary>
        Public Sub New(ByVal SaveSGBankMessageResult As Integer)
            MyBase.New
            Me.SaveSGBankMessageResult = SaveSGBankMessageResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Takes only orgelementid and returns a DataSet. Its name pattern, GetSgMessage_GridCount,
    ''' differs from GetMessage_BgGridCount; both are exact wire names.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetSgMessage_GridCount", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetSgMessage_GridCountRequest
        
        ''' <summary>
        ''' Only member, at Order 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public orgelementid As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' New(3) sets orgelementid = 3.
        ''' </summary>
        Public Sub New(ByVal orgelementid As Integer)
            MyBase.New
            Me.orgelementid = orgelementid
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply for GetSgMessage_GridCount, holding one DataSet.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetSgMessage_GridCountResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetSgMessage_GridCountResponse
        
        ''' <summary>
        ''' May be Nothing when the reply carries a nil element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetSgMessage_GridCountResult As System.Data.DataSet
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the reference passed in.
        ''' </summary>
        Public Sub New(ByVal GetSgMessage_GridCountResult As System.Data.DataSet)
            MyBase.New
            Me.GetSgMessage_GridCountResult = GetSgMessage_GridCountResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Single-member request under the wrapper name GetMessage_BgGridCount.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetMessage_BgGridCount", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetMessage_BgGridCountRequest
        
        ''' <summary>
        ''' Only member, at Order 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public orgelementid As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' New(3) sets orgelementid = 3.
        ''' </summary>
        Public Sub New(ByVal orgelementid As Integer)
            MyBase.New
            Me.orgelementid = orgelementid
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply for GetMessage_BgGridCount, holding one DataSet.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetMessage_BgGridCountResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetMessage_BgGridCountResponse
        
        ''' <summary>
        ''' May be Nothing when the reply carries a nil element, so check it before reading its
        ''' tables.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetMessage_BgGridCountResult As System.Data.DataSet
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the reference passed in.
        ''' </summary>
        Public Sub New(ByVal GetMessage_BgGridCountResult As System.Data.DataSet)
            MyBase.New
            Me.GetMessage_BgGridCountResult = GetMessage_BgGridCountResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Six-member layout like the other bank-message saves, with BG-prefixed flag and remarks
    ''' elements.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SaveBGBankMessage", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SaveBGBankMessageRequest
        
        ''' <summary>
        ''' id is sent as 0 when unset.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public id As Integer
        
        ''' <summary>
        ''' uxBGIsAccepted sends False when unset.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public uxBGIsAccepted As Boolean
        
        ''' <summary>
        ''' uxBGRemarks is nullable; Nothing is sent as nil.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public uxBGRemarks As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3)>  _
        Public UserId As Integer
        
        ''' <summary>
        ''' The element is spelled uxBgSystemId, with a lowercase g, which differs from the capital
        ''' BG in the two fields above. The spelling must stay as it is to match the wire name.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=4), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public uxBgSystemId As String
        
        ''' <summary>
        ''' orgelementid is last, at Order 5.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=5)>  _
        Public orgelementid As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Assigns all six fields in wire order. For example, New(8, False, "no", 2, "X", 4) sends
        ''' id 8 with uxBGIsAccepted = False.
        ''' </summary>
        Public Sub New(ByVal id As Integer, ByVal uxBGIsAccepted As Boolean, ByVal uxBGRemarks As String, ByVal UserId As Integer, ByVal uxBgSystemId As String, ByVal orgelementid As Integer)
            MyBase.New
            Me.id = id
            Me.uxBGIsAccepted = uxBGIsAccepted
            Me.uxBGRemarks = uxBGRemarks
            Me.UserId = UserId
            Me.uxBgSystemId = uxBgSystemId
            Me.orgelementid = orgelementid
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply for SaveBGBankMessage, holding one Integer.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SaveBGBankMessageResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SaveBGBankMessageResponse
        
        ''' <summary>
        ''' A default-constructed response holds 0, which cannot be told apart from a returned 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public SaveBGBankMessageResult As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' New(1) yields SaveBGBankMessageResult = 1.
        ''' </summary>
        Public Sub New(ByVal SaveBGBankMessageResult As Integer)
            MyBase.New
            Me.SaveBGBankMessageResult = SaveBGBankMessageResult
        End Sub
    End Class
    
End Namespace
