Imports Pelravia.Practices.EnterpriseLibrary.Data

''' <summary>
''' Runs work inside a transaction on the test cluster and commits it, as a page does.
''' </summary>
Public Module TestDatabase
    Public Sub InTransaction(ByVal work As Action(Of Common.DbTransaction))
        Using connection As Common.DbConnection = New Database(ConfigManager.ConnectionStringName).CreateConnection()
            connection.Open()
            Dim transaction As Common.DbTransaction = connection.BeginTransaction()
            work(transaction)
            transaction.Commit()
        End Using
    End Sub
End Module
