' Stand-in for the bank's help-desk services (a sign-in and banking back end that can't be had
' here): it serves the three operations that the project calls, under the contract names,
' namespace, actions and message classes of the project's clients, and gives every other operation
' of the seven contracts a plain answer.

''' <summary>
''' The operations that the stand-in does not serve: any action that no other operation takes.
''' </summary>
<ServiceContract(Name:="IUnserved", Namespace:="http://tempuri.org/")>
Public Interface IUnserved
    <OperationContract(Action:="*", ReplyAction:="*")>
    Function Unserved(ByVal request As Channels.Message) As Channels.Message
End Interface

<ServiceContract(Name:="IAuthentication", Namespace:="http://tempuri.org/")>
Public Interface IAuthentication
    Inherits IUnserved

    <OperationContract(Action:="http://tempuri.org/IAuthentication/LoginDetailsMedia", ReplyAction:="http://tempuri.org/IAuthentication/LoginDetailsMediaResponse"), XmlSerializerFormat()>
    Function LoginDetailsMedia(ByVal request As LoginDetailsMediaRequest) As LoginDetailsMediaResponse
End Interface

<ServiceContract(Name:="IFundTransfer", Namespace:="http://tempuri.org/")>
Public Interface IFundTransfer
    Inherits IUnserved

    <OperationContract(Action:="http://tempuri.org/IFundTransfer/SendOTP", ReplyAction:="http://tempuri.org/IFundTransfer/SendOTPResponse"), XmlSerializerFormat()>
    Function SendOTP(ByVal request As SendOTPRequest) As SendOTPResponse

    <OperationContract(Action:="http://tempuri.org/IFundTransfer/ValidateOTP", ReplyAction:="http://tempuri.org/IFundTransfer/ValidateOTPResponse"), XmlSerializerFormat()>
    Function ValidateOTP(ByVal request As ValidateOTPRequest) As ValidateOTPResponse
End Interface

''' <summary>
''' Keeps the last OTP sent for each customer and mode; it is valid once. Passwords are not
''' checked: a sign-in service is not rebuilt here.
''' </summary>
<ServiceBehavior(InstanceContextMode:=InstanceContextMode.Single, ConcurrencyMode:=ConcurrencyMode.Single)>
Public Class HelpDeskService
    Implements IAuthentication, IFundTransfer, IUnserved

    Private ReadOnly _sent As New Dictionary(Of String, String)
    Private ReadOnly _random As New Security.Cryptography.RNGCryptoServiceProvider()

    Public Function LoginDetailsMedia(ByVal request As LoginDetailsMediaRequest) As LoginDetailsMediaResponse Implements IAuthentication.LoginDetailsMedia
        Dim media As String = ConfigurationManager.AppSettings("LoginDetailsMedia")
        Console.WriteLine("LoginDetailsMedia: answered {0}", media)
        Return New LoginDetailsMediaResponse(media)
    End Function

    Public Function SendOTP(ByVal request As SendOTPRequest) As SendOTPResponse Implements IFundTransfer.SendOTP
        Dim bytes(3) As Byte
        _random.GetBytes(bytes)
        Dim otp As String = (BitConverter.ToUInt32(bytes, 0) Mod 1000000UI).ToString("000000")
        _sent(request.CustomerID & "/" & request.Mode) = otp
        Dim outbox As String = Path.GetFullPath(ConfigurationManager.AppSettings("Outbox"))
        File.AppendAllText(outbox, String.Format("{0:s} customer={1} mode={2} media={3} otp={4}{5}", Now, request.CustomerID, request.Mode, request.LoginMedia, otp, Environment.NewLine))
        Console.WriteLine("SendOTP: customer={0} mode={1} media={2}", request.CustomerID, request.Mode, request.LoginMedia)
        Return New SendOTPResponse(String.Format("The OTP for customer {0} was sent by media {1} to {2}.", request.CustomerID, request.LoginMedia, outbox))
    End Function

    Public Function ValidateOTP(ByVal request As ValidateOTPRequest) As ValidateOTPResponse Implements IFundTransfer.ValidateOTP
        Dim key As String = request.CustomerID & "/" & request.OTPMode
        Dim result As String = "The OTP is not valid or expired."
        If request.OTP IsNot Nothing AndAlso _sent.ContainsKey(key) AndAlso _sent(key) = request.OTP Then
            _sent.Remove(key)
            result = "0"
        End If
        Console.WriteLine("ValidateOTP: customer={0} otp={1} mode={2} tranPassword={3} profilePassword={4} user={5} session={6} loginInfo={7} answered {8}",
                          request.CustomerID, request.OTP, request.OTPMode, Mask(request.TranPassword), Mask(request.ProfilePassword),
                          request.UserName, request.sessionId, request.loginInfo, result)
        Return New ValidateOTPResponse(result)
    End Function

    ''' <summary>
    ''' Answers the operation's response element with no content, so that the client's call
    ''' returns its empty result.
    ''' </summary>
    Public Function Unserved(ByVal request As Channels.Message) As Channels.Message Implements IUnserved.Unserved
        Dim action As String = request.Headers.Action
        Dim operation As String = action.Substring(action.LastIndexOf("/"c) + 1)
        Console.WriteLine("{0}: answered empty ({1})", operation, action)
        Dim body As String = String.Format("<{0}Response xmlns=""http://tempuri.org/"" />", operation)
        Return Channels.Message.CreateMessage(request.Version, action & "Response", Xml.XmlReader.Create(New StringReader(body)))
    End Function

    Private Shared Function Mask(ByVal password As String) As String
        Return If(String.IsNullOrEmpty(password), "(none)", "(given)")
    End Function
End Class
