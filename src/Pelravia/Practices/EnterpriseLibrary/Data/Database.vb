Namespace Pelravia.Practices.EnterpriseLibrary.Data
    ''' <summary>
    ''' A database named by a connection string of the config file, reached through the provider
    ''' that the connection string names. A command given a transaction runs on its connection;
    ''' without one it runs on a connection of its own, opened and closed around it.
    ''' </summary>
    Public Class Database
        ''' <summary>
        ''' The factory is resolved once, from the ProviderName of the connection string. Every
        ''' connection, command and adapter below comes from it, so they all belong to one provider.
        ''' </summary>
        Private ReadOnly _factory As Common.DbProviderFactory
        Private ReadOnly _connectionString As String

        Public Sub New(ByVal connectionStringName As String)
            ' An unknown name gives Nothing here, so the next line throws a
            ' NullReferenceException. GetFactory throws for a provider name that isn't registered.
            Dim settings As Configuration.ConnectionStringSettings = Configuration.ConfigurationManager.ConnectionStrings(connectionStringName)
            _factory = Common.DbProviderFactories.GetFactory(settings.ProviderName)
            _connectionString = settings.ConnectionString
        End Sub

        Public Function CreateConnection() As Common.DbConnection
            ' The connection comes back unopened, and the caller opens and disposes it.
            Dim connection As Common.DbConnection = _factory.CreateConnection()
            connection.ConnectionString = _connectionString
            Return connection
        End Function

        Public Function GetSqlStringCommand(ByVal commandText As String) As Common.DbCommand
            ' The command has no connection yet; Execute attaches one when it runs.
            Dim command As Common.DbCommand = _factory.CreateCommand()
            command.CommandText = commandText
            Return command
        End Function

        Public Sub AddInParameter(ByVal command As Common.DbCommand, ByVal name As String, ByVal value As Object)
            Dim parameter As Common.DbParameter = command.CreateParameter()
            parameter.ParameterName = name
            ' Nothing becomes DBNull.Value, so the provider sends SQL NULL; a Nothing
            ' DeliveryDate, for example, is stored as NULL.
            parameter.Value = If(value, DBNull.Value)
            command.Parameters.Add(parameter)
        End Sub

        Public Function ExecuteDataSet(ByVal commandType As CommandType, ByVal commandText As String) As DataSet
            Dim command As Common.DbCommand = GetSqlStringCommand(commandText)
            command.CommandType = commandType
            ' This overload always runs outside any transaction, on a connection of its own.
            Return ExecuteDataSet(command, Nothing)
        End Function

        Public Function ExecuteDataSet(ByVal command As Common.DbCommand, ByVal transaction As Common.DbTransaction) As DataSet
            Return Execute(command, transaction,
                Function(c)
                    Dim ds As New DataSet
                    Dim adapter As Common.DbDataAdapter = _factory.CreateDataAdapter()
                    adapter.SelectCommand = c
                    adapter.Fill(ds)
                    Return ds
                End Function)
        End Function

        Public Function ExecuteNonQuery(ByVal command As Common.DbCommand, ByVal transaction As Common.DbTransaction) As Integer
            ' Gives the number of rows the provider reports as affected.
            Return Execute(command, transaction, Function(c) c.ExecuteNonQuery())
        End Function

        Public Function ExecuteScalar(ByVal command As Common.DbCommand, ByVal transaction As Common.DbTransaction) As Object
            Return Execute(command, transaction, Function(c) c.ExecuteScalar())
        End Function

        Private Function Execute(Of TResult)(ByVal command As Common.DbCommand, ByVal transaction As Common.DbTransaction, ByVal work As Func(Of Common.DbCommand, TResult)) As TResult
            ' With a transaction, the command joins its connection, and that connection is neither
            ' opened nor closed here. The caller owns the connection and must commit or roll back.
            If transaction IsNot Nothing Then
                command.Connection = transaction.Connection
                command.Transaction = transaction
                Return work(command)
            End If
            ' Without a transaction, the Using closes the connection even when work throws. For
            ' this reason, work must finish reading inside the call; a filled DataSet, a scalar
            ' and a row count all do.
            Using connection As Common.DbConnection = CreateConnection()
                connection.Open()
                command.Connection = connection
                Return work(command)
            End Using
        End Function
    End Class
End Namespace
