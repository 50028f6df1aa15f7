Option Strict On
Option Explicit On


Namespace MelleLio.WsHelpDesk.Proxy

    ''' <summary>
    ''' Client for IAppConfig that keeps no state of its own: every call goes through the channel
    ''' ClientBase builds from the endpoint that the chosen constructor names or supplies.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class AppConfigClient
        Inherits System.ServiceModel.ClientBase(Of MelleLio.WsHelpDesk.Proxy.IAppConfig)
        Implements MelleLio.WsHelpDesk.Proxy.IAppConfig

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub

        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub

        ''' <summary>
        ''' Same as the overload above but takes an EndpointAddress, which can also carry an
        ''' identity and headers, not only a URI.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub

        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub

        ''' <summary>
        ''' The service's string is returned exactly as sent, with nothing checked or parsed on this
        ''' side.
        ''' </summary>
        Public Function CheckConfiguration() As String Implements MelleLio.WsHelpDesk.Proxy.IAppConfig.CheckConfiguration
            Return MyBase.Channel.CheckConfiguration
        End Function
    End Class

End Namespace
