' Defines wrapped WCF message contracts in pairs: a request class holding an operation's inputs
' and a response class holding the DataSet it returns. A caller fills a request in one of two
' ways: set its public fields after the parameterless constructor, or pass every body member to
' the full constructor. WCF then writes the fields inside the element named by WrapperName, in the
' sequence set by each Order value. The reply is read into the matching response class, whose one
' field holds the returned DataSet. The classes share no state, and no call order is needed beyond
' filling the request's fields before it is sent.
Option Strict On
Option Explicit On


Namespace MelleLio.WsHelpDesk.Proxy
    
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    <System.ServiceModel.MessageContractAttribute(WrapperName:="GetRDRecknor", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetRDRecknorRequest
        
        ''' <summary>
        ''' Order 0 puts amount first inside the GetRDRecknor wrapper. Order values 0 to 6 fix the
        ''' element sequence on the wire, so renumbering or reordering them changes the XML the
        ''' service receives.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public amount As Decimal
        
        ''' <summary>
        ''' Date is a value type, so this member always has a value. If the field is never set, the
        ''' default Date (midnight on 1 January of year 1) is sent, not an absent element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public depositDate As Date
        
        ''' <summary>
        ''' No range check is applied here or in the constructor. Zero, negative or very large
        ''' Integer values are sent exactly as given.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public period As Integer
        
        ''' <summary>
        ''' Here periodUnit follows period. The GetFDPayMentSchedule request puts periodUnit before
        ''' period, in both its Order values and its constructor. Both are Integer, so a positional
        ''' call copied from one class to the other swaps them with no compile error.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3)>  _
        Public periodUnit As Integer
        
        ''' <summary>
        ''' This rate is Decimal, while the amortization requests declare interestRate as Double.
        ''' Under Option Strict On, moving a Double rate into this field needs an explicit CDec.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=4)>  _
        Public interestRate As Decimal
        
        ''' <summary>
        ''' Kept as a separate body member at Order 5. The class does not add it to interestRate;
        ''' each rate travels as its own element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=5)>  _
        Public extraInterestRate As Decimal
        
        ''' <summary>
        ''' Stays False if it is never assigned after the parameterless constructor, and False is
        ''' then sent like any other value.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=6)>  _
        Public showAvailScheme As Boolean
        
        ''' <summary>
        ''' Leaves every field at its type default (0, False or the minimum Date). WCF uses this
        ''' constructor to create the object before copying body members into its fields, so it must
        ''' stay public and parameterless.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Parameters come in the same sequence as the Order values, so a positional call maps one
        ''' to one onto the wire order. Each parameter has the same name as its field, which is why
        ''' the assignments below qualify the field with Me.
        ''' </summary>
        Public Sub New(ByVal amount As Decimal, ByVal depositDate As Date, ByVal period As Integer, ByVal periodUnit As Integer, ByVal interestRate As Decimal, ByVal extraInterestRate As Decimal, ByVal showAvailScheme As Boolean)
            MyBase.New
            ' Without Me the name would resolve to the parameter, so the parameter would be copied
            ' onto itself and the field would keep its default. The same pattern is used in every
            ' constructor in this namespace.
            Me.amount = amount
            Me.depositDate = depositDate
            Me.period = period
            Me.periodUnit = periodUnit
            Me.interestRate = interestRate
            Me.extraInterestRate = extraInterestRate
            Me.showAvailScheme = showAvailScheme
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    <System.ServiceModel.MessageContractAttribute(WrapperName:="GetRDRecknorResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetRDRecknorResponse
        
        ''' <summary>
        ''' With IsNullable set, XmlSerializer writes a Nothing DataSet as an element marked nil
        ''' rather than leaving it out. Code reading this field should still test for Nothing before
        ''' reaching into its tables.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetRDRecknorResult As System.Data.DataSet
        
        ''' <summary>
        ''' Used when a reply is read. GetRDRecknorResult stays Nothing until deserialization or a
        ''' caller assigns it.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Only the reference is stored; the DataSet is not cloned. Changes made through the
        ''' caller's variable are therefore visible through this field, and the reverse.
        ''' </summary>
        Public Sub New(ByVal GetRDRecknorResult As System.Data.DataSet)
            MyBase.New
            Me.GetRDRecknorResult = GetRDRecknorResult
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    <System.ServiceModel.MessageContractAttribute(WrapperName:="GetAmortizationChart", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetAmortizationChartRequest
        
        ''' <summary>
        ''' An Integer code passed through unchanged. This class gives it no meaning and accepts any
        ''' value.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public method As Integer
        
        ''' <summary>
        ''' Decimal, so a currency amount such as 1250.75 is carried exactly, with no binary
        ''' rounding.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public installmentAmount As Decimal
        
        ''' <summary>
        ''' Sent as given. Zero or a negative count is not rejected here.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public noOfInstal As Integer
        
        ''' <summary>
        ''' The three frequency codes at Orders 3, 4 and 5 are independent Integers. Passing them to
        ''' the constructor in the wrong positions compiles cleanly and sends mismatched values.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3)>  _
        Public principleRepaymentFrequency As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=4)>  _
        Public interestRepaymentFrequency As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=5)>  _
        Public compoundingFrequency As Integer
        
        ''' <summary>
        ''' In this contract amount sits at Order 6, after the frequency codes, whereas the
        ''' GetRDRecknor request puts amount at Order 0. Each contract keeps its own sequence.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=6)>  _
        Public amount As Decimal
        
        ''' <summary>
        ''' The field name's spelling is also the XML element name, because MessageBodyMember takes
        ''' its name from the field when none is given. Correcting the spelling would rename the
        ''' element the service expects.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=7)>  _
        Public disbrushmentDate As Date
        
        ''' <summary>
        ''' Like the other two Date members, an unset value is sent as the minimum Date rather than
        ''' omitted. Nothing here checks that it falls after disbrushmentDate.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=8)>  _
        Public firstInstallmentDate As Date
        
        ''' <summary>
        ''' A separate date from firstInstallmentDate. The two are not linked or compared in this
        ''' class.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=9)>  _
        Public firstInterestInstallmentDate As Date
        
        ''' <summary>
        ''' Double, so a fractional value such as 1.5 can be sent. Its unit is carried separately in
        ''' loanPeriodUnit at Order 11.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=10)>  _
        Public loanPeriod As Double
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=11)>  _
        Public loanPeriodUnit As Integer
        
        ''' <summary>
        ''' Double here. A Decimal argument widens into it without a cast, but copying this value
        ''' into a Decimal field needs CDec under Option Strict On.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=12)>  _
        Public interestRate As Double
        
        ''' <summary>
        ''' Leaves all thirteen body members at their defaults; dates become the minimum Date and
        ''' numbers become zero until assigned.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Thirteen parameters in Order sequence 0 to 12. Several neighbouring parameters share a
        ''' type (three Integer frequencies, three Dates), so a shifted argument shows up only in
        ''' the data, not at compile time.
        ''' </summary>
        Public Sub New(ByVal method As Integer, ByVal installmentAmount As Decimal, ByVal noOfInstal As Integer, ByVal principleRepaymentFrequency As Integer, ByVal interestRepaymentFrequency As Integer, ByVal compoundingFrequency As Integer, ByVal amount As Decimal, ByVal disbrushmentDate As Date, ByVal firstInstallmentDate As Date, ByVal firstInterestInstallmentDate As Date, ByVal loanPeriod As Double, ByVal loanPeriodUnit As Integer, ByVal interestRate As Double)
            MyBase.New
            Me.method = method
            Me.installmentAmount = installmentAmount
            Me.noOfInstal = noOfInstal
            Me.principleRepaymentFrequency = principleRepaymentFrequency
            Me.interestRepaymentFrequency = interestRepaymentFrequency
            Me.compoundingFrequency = compoundingFrequency
            Me.amount = amount
            Me.disbrushmentDate = disbrushmentDate
            Me.firstInstallmentDate = firstInstallmentDate
            Me.firstInterestInstallmentDate = firstInterestInstallmentDate
            Me.loanPeriod = loanPeriod
            Me.loanPeriodUnit = loanPeriodUnit
            Me.interestRate = interestRate
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    <System.ServiceModel.MessageContractAttribute(WrapperName:="GetAmortizationChartResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetAmortizationChartResponse
        
        ''' <summary>
        ''' Same nil handling as the other result fields. A Nothing DataSet is written as a nil
        ''' element, and a nil element reads back as Nothing.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetAmortizationChartResult As System.Data.DataSet
        
        ''' <summary>
        ''' Needed so the reply can be deserialized into a new instance. GetAmortizationChartResult
        ''' starts as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the given DataSet reference without copying it.
        ''' </summary>
        Public Sub New(ByVal GetAmortizationChartResult As System.Data.DataSet)
            MyBase.New
            Me.GetAmortizationChartResult = GetAmortizationChartResult
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    <System.ServiceModel.MessageContractAttribute(WrapperName:="GetAmortizationChart_Urban", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetAmortizationChart_UrbanRequest
        
        ''' <summary>
        ''' Same Integer code member name as in GetAmortizationChart, but it belongs to a different
        ''' wrapper. Changing one contract does not affect the other.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public method As Integer
        
        ''' <summary>
        ''' This name and the two frequency names after it start with a capital letter. Element
        ''' names follow the field names exactly, so the capitalization must match what the service
        ''' expects.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public ExpiryDate As Date
        
        ''' <summary>
        ''' Sits at Order 2, before InstallmentAppliedFrequency. Both are Integer, so the
        ''' constructor does not catch a swap.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public InterestCompoundingFrequency As Integer
        
        ''' <summary>
        ''' Independent of InterestCompoundingFrequency. This class applies neither one.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3)>  _
        Public InstallmentAppliedFrequency As Integer
        
        ''' <summary>
        ''' Order 4 here, compared with Order 6 in GetAmortizationChart, because this contract has
        ''' fewer members before it.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=4)>  _
        Public amount As Decimal
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=5)>  _
        Public disbrushmentDate As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=6)>  _
        Public firstInstallmentDate As Date
        
        ''' <summary>
        ''' Double, with no matching period-unit member in this contract. Only the nine fields
        ''' declared here are sent, so values such as loanPeriodUnit have no place in this message.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=7)>  _
        Public loanPeriod As Double
        
        ''' <summary>
        ''' Double, as in the other amortization contracts, and last at Order 8.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=8)>  _
        Public interestRate As Double
        
        ''' <summary>
        ''' Leaves ExpiryDate, disbrushmentDate and firstInstallmentDate at the minimum Date until
        ''' set.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Nine parameters in the same order as Orders 0 to 8. ExpiryDate is second, right after
        ''' method, not beside the other dates.
        ''' </summary>
        Public Sub New(ByVal method As Integer, ByVal ExpiryDate As Date, ByVal InterestCompoundingFrequency As Integer, ByVal InstallmentAppliedFrequency As Integer, ByVal amount As Decimal, ByVal disbrushmentDate As Date, ByVal firstInstallmentDate As Date, ByVal loanPeriod As Double, ByVal interestRate As Double)
            MyBase.New
            Me.method = method
            Me.ExpiryDate = ExpiryDate
            Me.InterestCompoundingFrequency = InterestCompoundingFrequency
            Me.InstallmentAppliedFrequency = InstallmentAppliedFrequency
            Me.amount = amount
            Me.disbrushmentDate = disbrushmentDate
            Me.firstInstallmentDate = firstInstallmentDate
            Me.loanPeriod = loanPeriod
            Me.interestRate = interestRate
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    <System.ServiceModel.MessageContractAttribute(WrapperName:="GetAmortizationChart_UrbanResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetAmortizationChart_UrbanResponse
        
        ''' <summary>
        ''' A Nothing result is written as a nil element rather than dropped, so readers should
        ''' check for Nothing.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetAmortizationChart_UrbanResult As System.Data.DataSet
        
        ''' <summary>
        ''' Gives WCF an instance to fill when reading the reply.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Keeps the caller's DataSet reference as is.
        ''' </summary>
        Public Sub New(ByVal GetAmortizationChart_UrbanResult As System.Data.DataSet)
            MyBase.New
            Me.GetAmortizationChart_UrbanResult = GetAmortizationChart_UrbanResult
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    <System.ServiceModel.MessageContractAttribute(WrapperName:="GetFDPayMentSchedule", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetFDPayMentScheduleRequest
        
        ''' <summary>
        ''' Named calculationMethod here, whereas the amortization requests call their code member
        ''' method. Element names differ accordingly even if the codes match.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public calculationMethod As Integer
        
        ''' <summary>
        ''' periodUnit comes before period in this contract, the reverse of GetRDRecknor. Both sit
        ''' at Orders 1 and 2 as Integers.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public periodUnit As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public period As Integer
        
        ''' <summary>
        ''' Decimal, like amount in every request in this namespace.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3)>  _
        Public amount As Decimal
        
        ''' <summary>
        ''' Decimal here, unlike the Double rate in the amortization requests.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=4)>  _
        Public interestRate As Decimal
        
        ''' <summary>
        ''' A value type, so an unset effectiveDate is sent as the minimum Date.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=5)>  _
        Public effectiveDate As Date
        
        ''' <summary>
        ''' transferFrequency and paymentFrequency are separate Integer codes at Orders 6 and 7.
        ''' Neither is checked against the other.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=6)>  _
        Public transferFrequency As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=7)>  _
        Public paymentFrequency As Integer
        
        ''' <summary>
        ''' All eight members keep their defaults until assigned.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Eight parameters whose sequence matches Orders 0 to 7, including periodUnit before
        ''' period.
        ''' </summary>
        Public Sub New(ByVal calculationMethod As Integer, ByVal periodUnit As Integer, ByVal period As Integer, ByVal amount As Decimal, ByVal interestRate As Decimal, ByVal effectiveDate As Date, ByVal transferFrequency As Integer, ByVal paymentFrequency As Integer)
            MyBase.New
            Me.calculationMethod = calculationMethod
            Me.periodUnit = periodUnit
            Me.period = period
            Me.amount = amount
            Me.interestRate = interestRate
            Me.effectiveDate = effectiveDate
            Me.transferFrequency = transferFrequency
            Me.paymentFrequency = paymentFrequency
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    <System.ServiceModel.MessageContractAttribute(WrapperName:="GetFDPayMentScheduleResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetFDPayMentScheduleResponse
        
        ''' <summary>
        ''' As with the other responses, IsNullable makes a Nothing DataSet appear as a nil element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetFDPayMentScheduleResult As System.Data.DataSet
        
        ''' <summary>
        ''' Parameterless so the reply can be deserialized.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Assigns the reference; no copy of the DataSet is made.
        ''' </summary>
        Public Sub New(ByVal GetFDPayMentScheduleResult As System.Data.DataSet)
            MyBase.New
            Me.GetFDPayMentScheduleResult = GetFDPayMentScheduleResult
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    <System.ServiceModel.MessageContractAttribute(WrapperName:="GetDepositScheme", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetDepositSchemeRequest
        
        ''' <summary>
        ''' A String can be Nothing. With IsNullable set, Nothing is still written as an element,
        ''' marked nil, rather than left out of the wrapper.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public value As String
        
        ''' <summary>
        ''' value starts as Nothing, so an unfilled request sends a nil element.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the string as passed; strings are immutable, so sharing the reference has no side
        ''' effects.
        ''' </summary>
        Public Sub New(ByVal value As String)
            MyBase.New
            Me.value = value
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    <System.ServiceModel.MessageContractAttribute(WrapperName:="GetDepositSchemeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetDepositSchemeResponse
        
        ''' <summary>
        ''' Nothing is written as a nil element, and code using the result should check for it.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetDepositSchemeResult As System.Data.DataSet
        
        ''' <summary>
        ''' Creates an empty response for the reply to be read into.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Keeps the caller's DataSet reference.
        ''' </summary>
        Public Sub New(ByVal GetDepositSchemeResult As System.Data.DataSet)
            MyBase.New
            Me.GetDepositSchemeResult = GetDepositSchemeResult
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    <System.ServiceModel.MessageContractAttribute(WrapperName:="GetloanScheme", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetloanSchemeRequest
        
        ''' <summary>
        ''' This request has no body members, so its message body holds only an empty GetloanScheme
        ''' wrapper element. Constructing it is all a caller must do before sending.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    <System.ServiceModel.MessageContractAttribute(WrapperName:="GetloanSchemeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetloanSchemeResponse
        
        ''' <summary>
        ''' The only member of the reply. A nil element reads back as Nothing.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetloanSchemeResult As System.Data.DataSet
        
        ''' <summary>
        ''' Used when the reply is deserialized.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the reference without cloning the DataSet.
        ''' </summary>
        Public Sub New(ByVal GetloanSchemeResult As System.Data.DataSet)
            MyBase.New
            Me.GetloanSchemeResult = GetloanSchemeResult
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    <System.ServiceModel.MessageContractAttribute(WrapperName:="GetAllRequestType", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetAllRequestTypeRequest
        
        ''' <summary>
        ''' A string identifier. A Nothing value is sent as a nil element, not omitted.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public ReqID As String
        
        ''' <summary>
        ''' ReqID starts as Nothing until assigned.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Single-member constructor; the string is stored as given.
        ''' </summary>
        Public Sub New(ByVal ReqID As String)
            MyBase.New
            Me.ReqID = ReqID
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    <System.ServiceModel.MessageContractAttribute(WrapperName:="GetAllRequestTypeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetAllRequestTypeResponse
        
        ''' <summary>
        ''' A nil element in the reply produces Nothing here.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetAllRequestTypeResult As System.Data.DataSet
        
        ''' <summary>
        ''' Lets WCF build the response before reading into it.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Assigns the reference unchanged.
        ''' </summary>
        Public Sub New(ByVal GetAllRequestTypeResult As System.Data.DataSet)
            MyBase.New
            Me.GetAllRequestTypeResult = GetAllRequestTypeResult
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    <System.ServiceModel.MessageContractAttribute(WrapperName:="GetFundTransferRequest", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetFundTransferRequestRequest
        
        ''' <summary>
        ''' The wrapper element is named GetFundTransferRequest, which is why the class name repeats
        ''' Request. The wire name comes from WrapperName, not from the class name.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public ReqID As String
        
        ''' <summary>
        ''' AccountIDOne and AccountIDTwo share the Integer type and sit at Orders 1 and 2. Swapping
        ''' the arguments compiles and sends the two accounts reversed.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public AccountIDOne As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public AccountIDTwo As Integer
        
        ''' <summary>
        ''' Integer code at Order 3, passed through unchanged.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3)>  _
        Public Mode As Integer
        
        ''' <summary>
        ''' Leaves ReqID as Nothing and the three Integers at zero.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Parameters follow Orders 0 to 3, with the two account identifiers in the middle.
        ''' </summary>
        Public Sub New(ByVal ReqID As String, ByVal AccountIDOne As Integer, ByVal AccountIDTwo As Integer, ByVal Mode As Integer)
            MyBase.New
            Me.ReqID = ReqID
            Me.AccountIDOne = AccountIDOne
            Me.AccountIDTwo = AccountIDTwo
            Me.Mode = Mode
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    <System.ServiceModel.MessageContractAttribute(WrapperName:="GetFundTransferRequestResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetFundTransferRequestResponse
        
        ''' <summary>
        ''' A Nothing result maps to a nil element and back.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetFundTransferRequestResult As System.Data.DataSet
        
        ''' <summary>
        ''' Needed for deserializing the reply.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the given DataSet reference.
        ''' </summary>
        Public Sub New(ByVal GetFundTransferRequestResult As System.Data.DataSet)
            MyBase.New
            Me.GetFundTransferRequestResult = GetFundTransferRequestResult
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    <System.ServiceModel.MessageContractAttribute(WrapperName:="GetLoanDetailsRequest", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetLoanDetailsRequestRequest
        
        ''' <summary>
        ''' Like GetFundTransferRequest, the wrapper name ends in Request, so the class name doubles
        ''' the word. Only ReqID is sent.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public ReqID As String
        
        ''' <summary>
        ''' ReqID stays Nothing until set.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Copies the one string argument into the field.
        ''' </summary>
        Public Sub New(ByVal ReqID As String)
            MyBase.New
            Me.ReqID = ReqID
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    <System.ServiceModel.MessageContractAttribute(WrapperName:="GetLoanDetailsRequestResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetLoanDetailsRequestResponse
        
        ''' <summary>
        ''' Same nil handling as every other result field in this namespace.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetLoanDetailsRequestResult As System.Data.DataSet
        
        ''' <summary>
        ''' Empty instance for reading the reply into.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Keeps the reference; the DataSet is not copied.
        ''' </summary>
        Public Sub New(ByVal GetLoanDetailsRequestResult As System.Data.DataSet)
            MyBase.New
            Me.GetLoanDetailsRequestResult = GetLoanDetailsRequestResult
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    <System.ServiceModel.MessageContractAttribute(WrapperName:="GetAccountstatementDetails", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetAccountstatementDetailsRequest
        
        ''' <summary>
        ''' The string identifier comes first at Order 0, followed by two Integers.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public ReqID As String
        
        ''' <summary>
        ''' Mode precedes AccountId on the wire and in the constructor. Both are Integer, so swapped
        ''' arguments are not caught.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public Mode As Integer
        
        ''' <summary>
        ''' Order 2, the last body member of this request.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public AccountId As Integer
        
        ''' <summary>
        ''' Leaves ReqID as Nothing and Mode and AccountId at zero.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Parameter sequence matches Orders 0 to 2.
        ''' </summary>
        Public Sub New(ByVal ReqID As String, ByVal Mode As Integer, ByVal AccountId As Integer)
            MyBase.New
            Me.ReqID = ReqID
            Me.Mode = Mode
            Me.AccountId = AccountId
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    <System.ServiceModel.MessageContractAttribute(WrapperName:="GetAccountstatementDetailsResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetAccountstatementDetailsResponse
        
        ''' <summary>
        ''' A nil element in the reply reads back as Nothing here.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetAccountstatementDetailsResult As System.Data.DataSet
        
        ''' <summary>
        ''' Lets WCF create the response object.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Assigns the reference unchanged.
        ''' </summary>
        Public Sub New(ByVal GetAccountstatementDetailsResult As System.Data.DataSet)
            MyBase.New
            Me.GetAccountstatementDetailsResult = GetAccountstatementDetailsResult
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    <System.ServiceModel.MessageContractAttribute(WrapperName:="GetStopPaymentDetails", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetStopPaymentDetailsRequest
        
        ''' <summary>
        ''' Same three members, types and Orders as the account statement request, but under the
        ''' GetStopPaymentDetails wrapper. The two classes cannot be swapped on the wire.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public ReqID As String
        
        ''' <summary>
        ''' Mode at Order 1, an Integer sent as given.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public Mode As Integer
        
        ''' <summary>
        ''' AccountId closes the body at Order 2.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public AccountId As Integer
        
        ''' <summary>
        ''' Defaults apply until fields are set.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Takes ReqID, Mode and AccountId in wire order.
        ''' </summary>
        Public Sub New(ByVal ReqID As String, ByVal Mode As Integer, ByVal AccountId As Integer)
            MyBase.New
            Me.ReqID = ReqID
            Me.Mode = Mode
            Me.AccountId = AccountId
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    <System.ServiceModel.MessageContractAttribute(WrapperName:="GetStopPaymentDetailsResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetStopPaymentDetailsResponse
        
        ''' <summary>
        ''' Nothing is written as a nil element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetStopPaymentDetailsResult As System.Data.DataSet
        
        ''' <summary>
        ''' Used to deserialize the reply.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the reference given.
        ''' </summary>
        Public Sub New(ByVal GetStopPaymentDetailsResult As System.Data.DataSet)
            MyBase.New
            Me.GetStopPaymentDetailsResult = GetStopPaymentDetailsResult
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    <System.ServiceModel.MessageContractAttribute(WrapperName:="GetAmortizationChart_IBL", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetAmortizationChart_IBLRequest
        
        ''' <summary>
        ''' Member names, types and Order values match GetAmortizationChartRequest exactly; only the
        ''' wrapper name differs. A field change made to one of these contracts has to be repeated
        ''' in the other to keep them alike.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public method As Integer
        
        ''' <summary>
        ''' Decimal, like installmentAmount in the sibling contract.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public installmentAmount As Decimal
        
        ''' <summary>
        ''' An Integer count with no range check.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public noOfInstal As Integer
        
        ''' <summary>
        ''' The three frequency codes at Orders 3 to 5 are separate Integers that are not
        ''' cross-checked.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3)>  _
        Public principleRepaymentFrequency As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=4)>  _
        Public interestRepaymentFrequency As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=5)>  _
        Public compoundingFrequency As Integer
        
        ''' <summary>
        ''' amount at Order 6, the same position as in the sibling contract.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=6)>  _
        Public amount As Decimal
        
        ''' <summary>
        ''' The field name's spelling is the element name and has to match the service.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=7)>  _
        Public disbrushmentDate As Date
        
        ''' <summary>
        ''' An unset Date is sent as the minimum Date.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=8)>  _
        Public firstInstallmentDate As Date
        
        ''' <summary>
        ''' Independent of firstInstallmentDate; no ordering between them is enforced.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=9)>  _
        Public firstInterestInstallmentDate As Date
        
        ''' <summary>
        ''' Double, allowing fractional periods.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=10)>  _
        Public loanPeriod As Double
        
        ''' <summary>
        ''' Integer unit code at Order 11 that goes with loanPeriod.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=11)>  _
        Public loanPeriodUnit As Integer
        
        ''' <summary>
        ''' Double rate, the last member at Order 12.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=12)>  _
        Public interestRate As Double
        
        ''' <summary>
        ''' Leaves all thirteen members at their defaults.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Same thirteen-parameter sequence as the sibling constructor, so calls can move between
        ''' them unchanged apart from the class name.
        ''' </summary>
        Public Sub New(ByVal method As Integer, ByVal installmentAmount As Decimal, ByVal noOfInstal As Integer, ByVal principleRepaymentFrequency As Integer, ByVal interestRepaymentFrequency As Integer, ByVal compoundingFrequency As Integer, ByVal amount As Decimal, ByVal disbrushmentDate As Date, ByVal firstInstallmentDate As Date, ByVal firstInterestInstallmentDate As Date, ByVal loanPeriod As Double, ByVal loanPeriodUnit As Integer, ByVal interestRate As Double)
            MyBase.New
            Me.method = method
            Me.installmentAmount = installmentAmount
            Me.noOfInstal = noOfInstal
            Me.principleRepaymentFrequency = principleRepaymentFrequency
            Me.interestRepaymentFrequency = interestRepaymentFrequency
            Me.compoundingFrequency = compoundingFrequency
            Me.amount = amount
            Me.disbrushmentDate = disbrushmentDate
            Me.firstInstallmentDate = firstInstallmentDate
            Me.firstInterestInstallmentDate = firstInterestInstallmentDate
            Me.loanPeriod = loanPeriod
            Me.loanPeriodUnit = loanPeriodUnit
            Me.interestRate = interestRate
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    <System.ServiceModel.MessageContractAttribute(WrapperName:="GetAmortizationChart_IBLResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetAmortizationChart_IBLResponse
        
        ''' <summary>
        ''' A Nothing result travels as a nil element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetAmortizationChart_IBLResult As System.Data.DataSet
        
        ''' <summary>
        ''' Empty response for the reply to be read into.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the DataSet reference without copying.
        ''' </summary>
        Public Sub New(ByVal GetAmortizationChart_IBLResult As System.Data.DataSet)
            MyBase.New
            Me.GetAmortizationChart_IBLResult = GetAmortizationChart_IBLResult
        End Sub
    End Class
End Namespace
