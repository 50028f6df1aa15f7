' Client-side contract for a remote service reached through IMoneyNet. It has message classes that
' define the SOAP body of several operations, and MoneyNetClient, which sends them over a channel.
' Each operation follows one path: a public overload copies its arguments into a new request
' message and calls the interface method on the same client. That method hands the message to the
' channel supplied by ClientBase, and the overload then unwraps the single result field from the
' response. The message classes carry no logic; their attributes fix the wrapper element name, the
' namespace and the order of body elements, which must match what the service expects.
Imports System.ComponentModel
Imports System.Xml.Serialization
Imports System.ServiceModel


Namespace MelleLio.WsHelpDesk.Proxy
    
    ''' <summary>
    ''' Response of SaveRecipientBankData. IsWrapped makes the body a single
    ''' SaveRecipientBankDataResponse element holding the result, so renaming the wrapper or
    ''' changing its namespace would stop the reply from matching this class.
    ''' </summary>
    <System.ServiceModel.MessageContractAttribute(WrapperName:="SaveRecipientBankDataResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class SaveRecipientBankDataResponse
        
        ''' <summary>
        ''' IsNullable lets the service send an explicit nil element, which arrives here as Nothing.
        ''' SaveRecipientBankData returns this value without checking it, so callers see Nothing in
        ''' that case.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0), _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public SaveRecipientBankDataResult As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets the only body member in one step.
        ''' </summary>
        Public Sub New(ByVal SaveRecipientBankDataResult As String)
            MyBase.New
            Me.SaveRecipientBankDataResult = SaveRecipientBankDataResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request of LoadMoneyNetTransaction, wrapped in a LoadMoneyNetTransaction element whose
    ''' children follow the Order sequence: LoginId first, FilterCriteria second.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="LoadMoneyNetTransaction", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class LoadMoneyNetTransactionRequest
        
        ''' <summary>
        ''' LoginId is an Integer, so it cannot be nil; an instance left unset sends 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public LoginId As Integer
        
        ''' <summary>
        ''' FilterCriteria goes to the service as an opaque string that nothing here checks or
        ''' formats, and Nothing goes out as a nil element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1), _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public FilterCriteria As String
        
        ''' <summary>
        ''' LoadMoneyNetTransaction in MoneyNetClient uses this empty constructor and then sets both
        ''' fields one by one.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal LoginId As Integer, ByVal FilterCriteria As String)
            MyBase.New
            Me.LoginId = LoginId
            Me.FilterCriteria = FilterCriteria
        End Sub
    End Class
    
    ''' <summary>
    ''' Response of LoadMoneyNetTransaction. The result is a whole DataSet, so its tables and rows
    ''' travel inside the body and are deserialized back into a DataSet on this side.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="LoadMoneyNetTransactionResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class LoadMoneyNetTransactionResponse
        
        ''' <summary>
        ''' A nil element in the reply yields Nothing, which LoadMoneyNetTransaction passes straight
        ''' back to its caller.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0), _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public LoadMoneyNetTransactionResult As System.Data.DataSet
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal LoadMoneyNetTransactionResult As System.Data.DataSet)
            MyBase.New
            Me.LoadMoneyNetTransactionResult = LoadMoneyNetTransactionResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Proxy for IMoneyNet. ClientBase supplies the channel and its open, close and abort
    ''' lifecycle, and this class adds two members per operation: an interface implementation and a
    ''' public overload. Every call on one instance shares that channel, so a call that faults it
    ''' leaves the instance unusable until it is aborted and replaced.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class MoneyNetClient
        Inherits System.ServiceModel.ClientBase(Of IMoneyNet)
        Implements IMoneyNet
        
        ''' <summary>
        ''' Reads the endpoint for IMoneyNet from configuration; ClientBase throws when the
        ''' configuration does not name exactly one endpoint for the contract.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Selects the named endpoint element from configuration.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Takes the binding and settings from the named configuration endpoint but overrides its
        ''' address with remoteAddress.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Builds the client from code alone, without reading any endpoint configuration.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Hands the request message to the channel unchanged. Every operation below repeats this
        ''' pairing of a forwarding method with an overload that unwraps the result.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function LoadSenderDetails(ByVal request As LoadSenderDetailsRequest) As LoadSenderDetailsResponse Implements IMoneyNet.LoadSenderDetails
            Return MyBase.Channel.LoadSenderDetails(request)
        End Function
        
        ''' <summary>
        ''' Packs the four arguments into a request message and calls through the interface, so the
        ''' message takes the same path as one a caller builds by hand. The DataSet is then read
        ''' from the response's result field.
        ''' </summary>
        Public Function LoadSenderDetails(ByVal AccountID As Integer, ByVal AccorgId As Long, ByVal [Type] As String, ByVal MNIID As Long) As System.Data.DataSet
            Dim inValue As LoadSenderDetailsRequest = New LoadSenderDetailsRequest()
            inValue.AccountID = AccountID
            inValue.AccorgId = AccorgId
            inValue.Type = [Type]
            inValue.MNIID = MNIID
            ' Casting Me to IMoneyNet dispatches to whichever method implements the interface
            ' member, here the one just above.
            Dim retVal As LoadSenderDetailsResponse = CType(Me,IMoneyNet).LoadSenderDetails(inValue)
            Return retVal.LoadSenderDetailsResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function LoadReceipient(ByVal request As LoadReceipientRequest) As LoadReceipientResponse Implements IMoneyNet.LoadReceipient
            Return MyBase.Channel.LoadReceipient(request)
        End Function
        
        ''' <summary>
        ''' IsConfirrm is an Integer that is passed through as given; the client does not interpret
        ''' it.
        ''' </summary>
        Public Function LoadReceipient(ByVal LoginId As Integer, ByVal ReceipientID As Integer, ByVal IsConfirrm As Integer) As System.Data.DataSet
            Dim inValue As LoadReceipientRequest = New LoadReceipientRequest()
            inValue.LoginId = LoginId
            inValue.ReceipientID = ReceipientID
            inValue.IsConfirrm = IsConfirrm
            Dim retVal As LoadReceipientResponse = CType(Me,IMoneyNet).LoadReceipient(inValue)
            Return retVal.LoadReceipientResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function LoadReceipientsBank(ByVal request As LoadReceipientsBankRequest) As LoadReceipientsBankResponse Implements IMoneyNet.LoadReceipientsBank
            Return MyBase.Channel.LoadReceipientsBank(request)
        End Function
        
        ''' <summary>
        ''' The argument order here differs from LoadReceipient, with ReceipientID first and LoginId
        ''' last, so positional calls must follow this signature.
        ''' </summary>
        Public Function LoadReceipientsBank(ByVal ReceipientID As Integer, ByVal ReceipientsBankID As Integer, ByVal IsConfirrm As Integer, ByVal LoginId As Integer) As System.Data.DataSet
            Dim inValue As LoadReceipientsBankRequest = New LoadReceipientsBankRequest()
            inValue.ReceipientID = ReceipientID
            inValue.ReceipientsBankID = ReceipientsBankID
            inValue.IsConfirrm = IsConfirrm
            inValue.LoginId = LoginId
            Dim retVal As LoadReceipientsBankResponse = CType(Me,IMoneyNet).LoadReceipientsBank(inValue)
            Return retVal.LoadReceipientsBankResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function LoadCountry(ByVal request As LoadCountryRequest) As LoadCountryResponse Implements IMoneyNet.LoadCountry
            Return MyBase.Channel.LoadCountry(request)
        End Function
        
        ''' <summary>
        ''' Sends a request with no fields set, so the body is only the empty wrapper; LoadCurrency
        ''' below does the same.
        ''' </summary>
        Public Function LoadCountry() As System.Data.DataSet
            Dim inValue As LoadCountryRequest = New LoadCountryRequest()
            Dim retVal As LoadCountryResponse = CType(Me,IMoneyNet).LoadCountry(inValue)
            Return retVal.LoadCountryResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function LoadCurrency(ByVal request As LoadCurrencyRequest) As LoadCurrencyResponse Implements IMoneyNet.LoadCurrency
            Return MyBase.Channel.LoadCurrency(request)
        End Function
        
        Public Function LoadCurrency() As System.Data.DataSet
            Dim inValue As LoadCurrencyRequest = New LoadCurrencyRequest()
            Dim retVal As LoadCurrencyResponse = CType(Me,IMoneyNet).LoadCurrency(inValue)
            Return retVal.LoadCurrencyResult
        End Function
        
        ''' <summary>
        ''' The implementing method has a different name from the interface member, so only a call
        ''' through IMoneyNet reaches it. The public LoadSendingReason below relies on its cast to
        ''' get here.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function MelleLio_WsHelpDesk_Proxy_IMoneyNet_LoadSendingReason(ByVal request As LoadSendingReasonRequest) As LoadSendingReasonResponse Implements IMoneyNet.LoadSendingReason
            Return MyBase.Channel.LoadSendingReason(request)
        End Function
        
        Public Function LoadSendingReason(ByVal OrgelemntID As Integer) As System.Data.DataSet
            Dim inValue As LoadSendingReasonRequest = New LoadSendingReasonRequest()
            inValue.OrgelemntID = OrgelemntID
            Dim retVal As LoadSendingReasonResponse = CType(Me,IMoneyNet).LoadSendingReason(inValue)
            Return retVal.LoadSendingReasonResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function ValidateWithMoneyNet(ByVal request As ValidateWithMoneyNetRequest) As ValidateWithMoneyNetResponse Implements IMoneyNet.ValidateWithMoneyNet
            Return MyBase.Channel.ValidateWithMoneyNet(request)
        End Function
        
        ''' <summary>
        ''' Returns the service's string reply unchanged; this client does not parse either strdata
        ''' or the result.
        ''' </summary>
        Public Function ValidateWithMoneyNet(ByVal strdata As String, ByVal OrgelemntID As Integer) As String
            Dim inValue As ValidateWithMoneyNetRequest = New ValidateWithMoneyNetRequest()
            inValue.strdata = strdata
            inValue.OrgelemntID = OrgelemntID
            Dim retVal As ValidateWithMoneyNetResponse = CType(Me,IMoneyNet).ValidateWithMoneyNet(inValue)
            Return retVal.ValidateWithMoneyNetResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function SaveMoneyNetData(ByVal request As SaveMoneyNetDataRequest) As SaveMoneyNetDataResponse Implements IMoneyNet.SaveMoneyNetData
            Return MyBase.Channel.SaveMoneyNetData(request)
        End Function
        
        ''' <summary>
        ''' Sends two separate strings, one for validation and one for submission, together with
        ''' OrgelemntID in a single call.
        ''' </summary>
        Public Function SaveMoneyNetData(ByVal strdataForValidation As String, ByVal strdataForSubmit As String, ByVal OrgelemntID As Integer) As String
            Dim inValue As SaveMoneyNetDataRequest = New SaveMoneyNetDataRequest()
            inValue.strdataForValidation = strdataForValidation
            inValue.strdataForSubmit = strdataForSubmit
            inValue.OrgelemntID = OrgelemntID
            Dim retVal As SaveMoneyNetDataResponse = CType(Me,IMoneyNet).SaveMoneyNetData(inValue)
            Return retVal.SaveMoneyNetDataResult
        End Function
        
        ''' <summary>
        ''' Another renamed implementation that only IMoneyNet reaches; SaveRecipientData depends on
        ''' the cast.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function MelleLio_WsHelpDesk_Proxy_IMoneyNet_SaveRecipientData(ByVal request As SaveRecipientDataRequest) As SaveRecipientDataResponse Implements IMoneyNet.SaveRecipientData
            Return MyBase.Channel.SaveRecipientData(request)
        End Function
        
        Public Function SaveRecipientData(ByVal strdataForSubmit As String) As String
            Dim inValue As SaveRecipientDataRequest = New SaveRecipientDataRequest()
            inValue.strdataForSubmit = strdataForSubmit
            Dim retVal As SaveRecipientDataResponse = CType(Me,IMoneyNet).SaveRecipientData(inValue)
            Return retVal.SaveRecipientDataResult
        End Function
        
        ''' <summary>
        ''' Reached only through IMoneyNet, like the SaveRecipientData implementation above.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function MelleLio_WsHelpDesk_Proxy_IMoneyNet_SaveRecipientBankData(ByVal request As SaveRecipientBankDataRequest) As SaveRecipientBankDataResponse Implements IMoneyNet.SaveRecipientBankData
            Return MyBase.Channel.SaveRecipientBankData(request)
        End Function
        
        ''' <summary>
        ''' Returns SaveRecipientBankDataResult as received, or Nothing when the reply carries nil.
        ''' </summary>
        Public Function SaveRecipientBankData(ByVal strdataForSubmit As String) As String
            Dim inValue As SaveRecipientBankDataRequest = New SaveRecipientBankDataRequest()
            inValue.strdataForSubmit = strdataForSubmit
            Dim retVal As SaveRecipientBankDataResponse = CType(Me,IMoneyNet).SaveRecipientBankData(inValue)
            Return retVal.SaveRecipientBankDataResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function LoadMoneyNetTransaction(ByVal request As LoadMoneyNetTransactionRequest) As LoadMoneyNetTransactionResponse Implements IMoneyNet.LoadMoneyNetTransaction
            Return MyBase.Channel.LoadMoneyNetTransaction(request)
        End Function
        
        ''' <summary>
        ''' Example: LoadMoneyNetTransaction(12, Nothing) sends LoginId 12 followed by a nil
        ''' FilterCriteria element. It returns whatever DataSet the reply holds, or Nothing.
        ''' </summary>
        Public Function LoadMoneyNetTransaction(ByVal LoginId As Integer, ByVal FilterCriteria As String) As System.Data.DataSet
            Dim inValue As LoadMoneyNetTransactionRequest = New LoadMoneyNetTransactionRequest()
            inValue.LoginId = LoginId
            inValue.FilterCriteria = FilterCriteria
            Dim retVal As LoadMoneyNetTransactionResponse = CType(Me,IMoneyNet).LoadMoneyNetTransaction(inValue)
            Return retVal.LoadMoneyNetTransactionResult
        End Function
        
        ''' <summary>
        ''' Reached only through IMoneyNet; LoadIBANCountries below calls it by casting.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function MelleLio_WsHelpDesk_Proxy_IMoneyNet_LoadIBANCountries(ByVal request As LoadIBANCountriesRequest) As LoadIBANCountriesResponse Implements IMoneyNet.LoadIBANCountries
            Return MyBase.Channel.LoadIBANCountries(request)
        End Function
        
        Public Function LoadIBANCountries(ByVal OrgelemntID As Integer) As System.Data.DataSet
            Dim inValue As LoadIBANCountriesRequest = New LoadIBANCountriesRequest()
            inValue.OrgelemntID = OrgelemntID
            Dim retVal As LoadIBANCountriesResponse = CType(Me,IMoneyNet).LoadIBANCountries(inValue)
            Return retVal.LoadIBANCountriesResult
        End Function
    End Class
    
    ''' <summary>
    ''' Request of LoadIBANCountries. Its single body member is an Integer, so an unset instance
    ''' sends 0.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="LoadIBANCountries", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class LoadIBANCountriesRequest
        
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
    
    ''' <summary>
    ''' Response of LoadIBANCountries, with one nillable DataSet member that arrives as Nothing when
    ''' the service sends nil.
    ''' </summary>
    <System.ServiceModel.MessageContractAttribute(WrapperName:="LoadIBANCountriesResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class LoadIBANCountriesResponse
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true), _
         System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public LoadIBANCountriesResult As System.Data.DataSet
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal LoadIBANCountriesResult As System.Data.DataSet)
            MyBase.New
            Me.LoadIBANCountriesResult = LoadIBANCountriesResult
        End Sub
    End Class
    
End Namespace
