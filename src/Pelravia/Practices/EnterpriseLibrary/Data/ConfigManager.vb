Namespace Pelravia.Practices.EnterpriseLibrary.Data
    Public Class ConfigManager
        ''' <summary>
        ''' The name of the default connection string, from the setting ConnectionStringName.
        ''' </summary>
        Public Shared ReadOnly Property ConnectionStringName() As String
            Get
                Return Configuration.ConfigurationManager.AppSettings("ConnectionStringName")
            End Get
        End Property
    End Class
End Namespace
