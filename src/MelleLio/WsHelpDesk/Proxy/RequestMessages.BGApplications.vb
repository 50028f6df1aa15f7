' Defines the wrapped request and response message bodies for four service operations. Each
' request class carries one operation's inputs as public fields, and its paired response class
' carries the single result. A caller fills a request either through the full constructor or by
' setting fields after the parameterless one. The message layer then writes each field as a child
' element of a wrapper element, using the name and namespace given in the MessageContract
' attribute. Element order on the wire comes from each Order value, not from declaration order,
' and responses return either a DataSet or an Integer.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Namespace MelleLio.WsHelpDesk.Proxy
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="GetloginHeaderText1", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
Partial Public Class GetloginHeaderText1Request
    
    ''' <summary>
    ''' Order 0 puts this element first inside the wrapper. With IsNullable set, a Nothing value is
    ''' written as an element marked xsi:nil when XmlSerializer formats the message, rather than
    ''' being left out.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0), System.Xml.Serialization.XmlElementAttribute([IsNullable]:=true)>  _
    Public value As String
    
    ''' <summary>
    ''' Order 1 makes this the second body element, after value. Renumbering either field changes
    ''' the element sequence the service receives even though the field names stay the same.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1), System.Xml.Serialization.XmlElementAttribute([IsNullable]:=true)>  _
    Public value1 As String
    
    ''' <summary>
    ''' The parameterless constructor lets the serializer create the object before filling its
    ''' fields; both strings start as Nothing.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Me. is needed on the left side because each parameter shadows the field of the same name.
    ''' </summary>
    Public Sub New(ByVal value As String, ByVal value1 As String)
        MyBase.New
        Me.value = value
        Me.value1 = value1
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="GetloginHeaderText1Response", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
Partial Public Class GetloginHeaderText1Response
    
    ''' <summary>
    ''' The whole result is a DataSet, so callers read its tables and rows from the contents.
    ''' Because IsNullable allows a nil element, this field can be Nothing, so check it before use.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0), System.Xml.Serialization.XmlElementAttribute([IsNullable]:=true)>  _
    Public GetloginHeaderText1Result As System.Data.DataSet
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the given DataSet reference in the result field.
    ''' </summary>
    Public Sub New(ByVal GetloginHeaderText1Result As System.Data.DataSet)
        MyBase.New
        Me.GetloginHeaderText1Result = GetloginHeaderText1Result
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="SaveBgApplication", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
Partial Public Class SaveBgApplicationRequest
    
    ''' <summary>
    ''' Value-type fields such as this Integer have no IsNullable setting and are always written. If
    ''' left unset after the parameterless constructor, the service receives 0 rather than a missing
    ''' value.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
    Public AccountId As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1), System.Xml.Serialization.XmlElementAttribute([IsNullable]:=true)>  _
    Public ApplicantName As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2), System.Xml.Serialization.XmlElementAttribute([IsNullable]:=true)>  _
    Public ApplicantAddress As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3)>  _
    Public LimitSanctioned As Integer
    
    ''' <summary>
    ''' A Date cannot be Nothing, so an unset date field is sent as Date.MinValue instead of being
    ''' omitted.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=4)>  _
    Public SanctionDate As Date
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=5)>  _
    Public ExpiryDate As Date
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=6), System.Xml.Serialization.XmlElementAttribute([IsNullable]:=true)>  _
    Public BGNo As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=7), System.Xml.Serialization.XmlElementAttribute([IsNullable]:=true)>  _
    Public BgType As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=8)>  _
    Public BgtypeSelectIndex As Integer
    
    ''' <summary>
    ''' Decimal carries the amount as an exact decimal value. For example, 1500.25 stays 1500.25
    ''' instead of passing through a binary floating-point approximation.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=9)>  _
    Public GuranteeAmount As Decimal
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=10), System.Xml.Serialization.XmlElementAttribute([IsNullable]:=true)>  _
    Public Purpose As String
    
    ''' <summary>
    ''' Like the other String fields marked IsNullable, this one is sent as an xsi:nil element when
    ''' left as Nothing.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=11), System.Xml.Serialization.XmlElementAttribute([IsNullable]:=true)>  _
    Public BeneficiaryName As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=12), System.Xml.Serialization.XmlElementAttribute([IsNullable]:=true)>  _
    Public uxCurrencySelectedValue As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=13), System.Xml.Serialization.XmlElementAttribute([IsNullable]:=true)>  _
    Public Currency As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=14)>  _
    Public UserId As Integer
    
    ''' <summary>
    ''' The Order numbers across this class run from 0 to 20 with no gaps, one per field, 21 in all.
    ''' A new field needs a number that keeps the sequence the service expects.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=15)>  _
    Public Id As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=16)>  _
    Public orgelementid As Integer
    
    ''' <summary>
    ''' The last four Date fields, Order 17 to 20, follow the same rule as the earlier dates: each
    ''' is always sent and defaults to Date.MinValue when not set.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=17)>  _
    Public GuaranteeFromDate As Date
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=18)>  _
    Public GuaranteeToDate As Date
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=19)>  _
    Public ClaimFromDate As Date
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=20)>  _
    Public ClaimToDate As Date
    
    ''' <summary>
    ''' After this constructor, every Integer and Decimal field is 0, every Date is Date.MinValue
    ''' and every String is Nothing until assigned.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' The 21 parameters follow the same sequence as the Order numbers, and each is copied into its
    ''' field. Positional calls must match that order: swapping two arguments of the same type, such
    ''' as ApplicantName and ApplicantAddress, still compiles but sends the values in the wrong
    ''' elements.
    ''' </summary>
    Public Sub New(ByVal AccountId As Integer, ByVal ApplicantName As String, ByVal ApplicantAddress As String, ByVal LimitSanctioned As Integer, ByVal SanctionDate As Date, ByVal ExpiryDate As Date, ByVal BGNo As String, ByVal BgType As String, ByVal BgtypeSelectIndex As Integer, ByVal GuranteeAmount As Decimal, ByVal Purpose As String, ByVal BeneficiaryName As String, ByVal uxCurrencySelectedValue As String, ByVal Currency As String, ByVal UserId As Integer, ByVal Id As Integer, ByVal orgelementid As Integer, ByVal GuaranteeFromDate As Date, ByVal GuaranteeToDate As Date, ByVal ClaimFromDate As Date, ByVal ClaimToDate As Date)
        MyBase.New
        Me.AccountId = AccountId
        Me.ApplicantName = ApplicantName
        Me.ApplicantAddress = ApplicantAddress
        Me.LimitSanctioned = LimitSanctioned
        Me.SanctionDate = SanctionDate
        Me.ExpiryDate = ExpiryDate
        Me.BGNo = BGNo
        Me.BgType = BgType
        Me.BgtypeSelectIndex = BgtypeSelectIndex
        Me.GuranteeAmount = GuranteeAmount
        Me.Purpose = Purpose
        Me.BeneficiaryName = BeneficiaryName
        Me.uxCurrencySelectedValue = uxCurrencySelectedValue
        Me.Currency = Currency
        Me.UserId = UserId
        Me.Id = Id
        Me.orgelementid = orgelementid
        Me.GuaranteeFromDate = GuaranteeFromDate
        Me.GuaranteeToDate = GuaranteeToDate
        Me.ClaimFromDate = ClaimFromDate
        Me.ClaimToDate = ClaimToDate
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="SaveBgApplicationResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
Partial Public Class SaveBgApplicationResponse
    
    ''' <summary>
    ''' The Integer result always has a value; a response built with the parameterless constructor
    ''' reports 0.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
    Public SaveBgApplicationResult As Integer
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the returned Integer as the result.
    ''' </summary>
    Public Sub New(ByVal SaveBgApplicationResult As Integer)
        MyBase.New
        Me.SaveBgApplicationResult = SaveBgApplicationResult
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="SearchBGApplication", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
Partial Public Class SearchBGApplicationRequest
    
    ''' <summary>
    ''' Both search inputs are Integers at Order 0 and 1, so both are always sent, even when 0.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
    Public AccountId As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
    Public orgelementid As Integer
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Assigns the two search keys in the same order as their Order values.
    ''' </summary>
    Public Sub New(ByVal AccountId As Integer, ByVal orgelementid As Integer)
        MyBase.New
        Me.AccountId = AccountId
        Me.orgelementid = orgelementid
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="SearchBGApplicationResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
Partial Public Class SearchBGApplicationResponse
    
    ''' <summary>
    ''' The search result is a DataSet that may arrive as a nil element, leaving this field Nothing.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0), System.Xml.Serialization.XmlElementAttribute([IsNullable]:=true)>  _
    Public SearchBGApplicationResult As System.Data.DataSet
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the given DataSet reference as the search result.
    ''' </summary>
    Public Sub New(ByVal SearchBGApplicationResult As System.Data.DataSet)
        MyBase.New
        Me.SearchBGApplicationResult = SearchBGApplicationResult
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="LoadBGApplication", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
Partial Public Class LoadBGApplicationRequest
    
    ''' <summary>
    ''' This lower-case id is a different element name from the Id field of the save request,
    ''' because XML element names are case-sensitive.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
    Public id As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
    Public orgelementid As Integer
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Copies the two keys into their fields, with id at Order 0 and orgelementid at Order 1.
    ''' </summary>
    Public Sub New(ByVal id As Integer, ByVal orgelementid As Integer)
        MyBase.New
        Me.id = id
        Me.orgelementid = orgelementid
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="LoadBGApplicationResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
Partial Public Class LoadBGApplicationResponse
    
    ''' <summary>
    ''' The load result is also a DataSet marked IsNullable, so callers must handle Nothing as well
    ''' as empty tables.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0), System.Xml.Serialization.XmlElementAttribute([IsNullable]:=true)>  _
    Public LoadBGApplicationResult As System.Data.DataSet
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the given DataSet reference as the load result.
    ''' </summary>
    Public Sub New(ByVal LoadBGApplicationResult As System.Data.DataSet)
        MyBase.New
        Me.LoadBGApplicationResult = LoadBGApplicationResult
    End Sub
End Class
End Namespace
