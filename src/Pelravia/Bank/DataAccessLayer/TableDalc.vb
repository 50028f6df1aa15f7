Imports Pelravia.Practices.EnterpriseLibrary.Data

Namespace Pelravia.Bank.DataAccessLayer
    ''' <summary>
    ''' Reads and writes the table named after the model T: each public property is a column of
    ''' the same name, and the property marked Key is the table's key. Filters are SQL conditions
    ''' given by the callers; values travel as parameters. A transaction given is used as it is;
    ''' Nothing runs on a connection of the default connection string.
    ''' </summary>
    Public Class TableDalc(Of T As New)
        ''' <summary>
        ''' Computed once for each model type and added to the SQL without quoting. For b_Account
        ''' the table is b_Account.
        ''' </summary>
        Private Shared ReadOnly TableName As String = GetType(T).Name
        ''' <summary>
        ''' All public properties of T. Every statement takes its column names from this one array,
        ''' so names and parameters stay matched.
        ''' </summary>
        Private Shared ReadOnly Columns As Reflection.PropertyInfo() = GetType(T).GetProperties()
        ''' <summary>
        ''' First property marked Key, or Nothing if none is marked. RetrieveByKey, both Deletes by
        ''' model, key-based Update and the numbering Insert all read KeyColumn.Name, so T needs a
        ''' Key property for those.
        ''' </summary>
        Private Shared ReadOnly KeyColumn As Reflection.PropertyInfo = Columns.FirstOrDefault(Function(p) p.IsDefined(GetType(ComponentModel.DataAnnotations.KeyAttribute), False))

        Public Shared Function Retrieve(ByVal filter As String) As List(Of T)
            Return Retrieve(filter, ConfigManager.ConnectionStringName)
        End Function

        ''' <summary>
        ''' A new Database object is made on each call. A blank filter adds no WHERE, so every row
        ''' is returned.
        ''' </summary>
        Public Shared Function Retrieve(ByVal filter As String, ByVal connectionStringName As String) As List(Of T)
            Dim database As New Database(connectionStringName)
            Return Read(database, database.GetSqlStringCommand("SELECT * FROM " & TableName & Where(filter)))
        End Function

        ''' <summary>
        ''' Reads inside the caller's transaction, so rows written earlier in that transaction can
        ''' be seen.
        ''' </summary>
        Public Shared Function Retrieve(ByVal filter As String, ByVal transaction As Common.DbTransaction) As List(Of T)
            Dim database As New Database(ConfigManager.ConnectionStringName)
            Return Read(database, database.GetSqlStringCommand("SELECT * FROM " & TableName & Where(filter)), transaction)
        End Function

        Public Shared Function RetrieveByKey(ByVal id As Object) As T
            Dim database As New Database(ConfigManager.ConnectionStringName)
            Dim command As Common.DbCommand = database.GetSqlStringCommand("SELECT * FROM " & TableName & " WHERE " & KeyColumn.Name & " = @key")
            database.AddInParameter(command, "@key", id)
            Return Read(database, command).FirstOrDefault()
        End Function

        Public Shared Sub Insert(ByVal model As T, ByVal transaction As Common.DbTransaction)
            Dim database As New Database(ConfigManager.ConnectionStringName)
            Dim command As Common.DbCommand = database.GetSqlStringCommand(String.Format("INSERT INTO {0} ({1}) VALUES ({2})", TableName, String.Join(", ", Columns.Select(Function(p) p.Name)), String.Join(", ", Columns.Select(Function(p) "@" & p.Name))))
            For Each column As Reflection.PropertyInfo In Columns
                database.AddInParameter(command, "@" & column.Name, column.GetValue(model))
            Next
            database.ExecuteNonQuery(command, transaction)
        End Sub

        ''' <summary>
        ''' Gives the row the next key, the highest in the table plus one, read inside the
        ''' transaction; inserts it and hands the key back in maxId.
        ''' </summary>
        Public Shared Sub Insert(ByVal model As T, ByVal transaction As Common.DbTransaction, ByRef maxId As Integer)
            Dim database As New Database(ConfigManager.ConnectionStringName)
            ' The MAX is read through the caller's transaction. An empty table gives DBNull, so
            ' the key becomes 1; a highest key of 41 gives 42.
            Dim highest As Object = database.ExecuteScalar(database.GetSqlStringCommand("SELECT MAX(" & KeyColumn.Name & ") FROM " & TableName), transaction)
            maxId = If(IsDBNull(highest), 0, CInt(highest)) + 1
            ' The key is set on the model first, so the plain Insert writes it with the other
            ' columns.
            KeyColumn.SetValue(model, maxId)
            Insert(model, transaction)
        End Sub

        Public Shared Sub Update(ByVal model As T)
            Update(model, Nothing)
        End Sub

        Public Shared Sub Update(ByVal model As T, ByVal transaction As Common.DbTransaction)
            ' Builds the filter on @key. The overload below adds @key as a parameter with the
            ' model's key value.
            Update(model, KeyColumn.Name & " = @key", transaction)
        End Sub

        ''' <summary>
        ''' Every row matching the filter takes the model's values; the key stays as it is.
        ''' </summary>
        Public Shared Sub Update(ByVal model As T, ByVal filter As String, ByVal transaction As Common.DbTransaction)
            Dim database As New Database(ConfigManager.ConnectionStringName)
            ' The key property is left out of SET, so matching rows keep their keys.
            Dim values As Reflection.PropertyInfo() = Columns.Where(Function(p) p IsNot KeyColumn).ToArray()
            ' For b_Account this gives UPDATE b_Account SET ClientId = @ClientId WHERE AccountId =
            ' @key.
            Dim command As Common.DbCommand = database.GetSqlStringCommand("UPDATE " & TableName & " SET " & String.Join(", ", values.Select(Function(p) p.Name & " = @" & p.Name)) & Where(filter))
            For Each column As Reflection.PropertyInfo In values
                database.AddInParameter(command, "@" & column.Name, column.GetValue(model))
            Next
            ' @key is added whenever T has a key, so a caller's own filter may also use @key to
            ' mean this model's key.
            If KeyColumn IsNot Nothing Then database.AddInParameter(command, "@key", KeyColumn.GetValue(model))
            database.ExecuteNonQuery(command, transaction)
        End Sub

        Public Shared Sub Delete(ByVal model As T, ByVal transaction As Common.DbTransaction)
            Dim database As New Database(ConfigManager.ConnectionStringName)
            Dim command As Common.DbCommand = database.GetSqlStringCommand("DELETE FROM " & TableName & " WHERE " & KeyColumn.Name & " = @key")
            database.AddInParameter(command, "@key", KeyColumn.GetValue(model))
            database.ExecuteNonQuery(command, transaction)
        End Sub

        ''' <summary>
        ''' A blank filter gives no WHERE clause and deletes every row in the table.
        ''' </summary>
        Public Shared Sub Delete(ByVal filter As String, ByVal transaction As Common.DbTransaction)
            Dim database As New Database(ConfigManager.ConnectionStringName)
            database.ExecuteNonQuery(database.GetSqlStringCommand("DELETE FROM " & TableName & Where(filter)), transaction)
        End Sub

        ''' <summary>
        ''' The leading space lets the result go straight after the table name. Nothing, empty or
        ''' whitespace gives "".
        ''' </summary>
        Private Shared Function Where(ByVal filter As String) As String
            Return If(String.IsNullOrWhiteSpace(filter), "", " WHERE " & filter)
        End Function

        ''' <summary>
        ''' Columns map to properties by name without regard to case; NULL becomes Nothing.
        ''' </summary>
        Private Shared Function Read(ByVal database As Database, ByVal command As Common.DbCommand, Optional ByVal transaction As Common.DbTransaction = Nothing) As List(Of T)
            ' Only the first result table is mapped.
            Dim table As DataTable = database.ExecuteDataSet(command, transaction).Tables(0)
            Dim list As New List(Of T)
            For Each row As DataRow In table.Rows
                Dim model As New T
                For Each column As Reflection.PropertyInfo In Columns
                    ' A property with no matching column, or whose value is NULL, keeps the
                    ' default it got from New T.
                    If table.Columns.Contains(column.Name) AndAlso Not IsDBNull(row(column.Name)) Then
                        ' Convert.ChangeType cannot target a Nullable type, so it converts to the
                        ' underlying type. A numeric value of 7 for an Integer? property becomes
                        ' Integer 7.
                        column.SetValue(model, Convert.ChangeType(row(column.Name), If(Nullable.GetUnderlyingType(column.PropertyType), column.PropertyType)))
                    End If
                Next
                list.Add(model)
            Next
            ' No rows gives an empty list, never Nothing.
            Return list
        End Function
    End Class
End Namespace
