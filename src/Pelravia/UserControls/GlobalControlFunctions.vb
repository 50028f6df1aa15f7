Imports Microsoft.VisualBasic

Namespace Pelravia.UserControls
    Public Class GlobalControlFunctions
#Region "Constants"
        Public Const RowReturned As String = "RowReturned"
        Public Const DataFieldsReturned As String = "DataFieldsReturned"
#End Region

        ''' <summary>
        ''' Tests whether the SQL can take a false condition. It first appends "where 1=2"; if that
        ''' fails to run, it retries with "and 1=2" for a query that already has a WHERE. It returns
        ''' the first variant that executes, or "" when neither does or an exception occurs.
        ''' </summary>
        Public Function CheckQuery(ByVal query As String, Optional ByVal connectionString As String = "") As String
            Dim ds As New System.Data.DataSet
            Dim validQuery As String = ""
            Try
                validQuery = ReturnValidQuery(query, "where", "", connectionString)
                If validQuery.Trim = String.Empty Then
                    validQuery = ReturnValidQuery(query, "and", "", connectionString)
                End If
                If Not validQuery.Trim = String.Empty Then
                    Return validQuery
                Else
                    Return ""
                End If
            Catch ex As Exception
                Return ""
            Finally
                ds = Nothing
            End Try

        End Function

        ''' <summary>
        ''' This function returns valid query
        ''' </summary>
        ''' <param name="query"></param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Overridable Function ReturnValidQuery(ByVal query As String, ByVal clausetype As String, Optional ByVal whereCondition As String = "", Optional ByVal connectionString As String = "") As String


            ' Each trailing clause is held aside so the false condition can be inserted before it
            ' and the clause put back afterwards.
            Dim orderby As String = String.Empty
            Dim groupby As String = String.Empty
            Dim database As Pelravia.Practices.EnterpriseLibrary.Data.Database
            Dim ds As New System.Data.DataSet
            Try
                ' An explicit connection string wins; otherwise the one named in ConfigManager is
                ' used.
                If Not String.IsNullOrEmpty(connectionString) Then
                    database = New Pelravia.Practices.EnterpriseLibrary.Data.Database(connectionString)
                Else
                    database = New Pelravia.Practices.EnterpriseLibrary.Data.Database(Pelravia.Practices.EnterpriseLibrary.Data.ConfigManager.ConnectionStringName)
                End If

                ' ORDER BY is found case-insensitively and cut from its last occurrence. It must
                ' go before GROUP BY, which precedes it, or it would be carried along inside
                ' groupby.
                If query.Trim.ToLower.Contains("order by") Then
                    orderby = query.Substring(query.ToLower.LastIndexOf("order by")).Trim
                    query = query.Substring(0, query.ToLower.LastIndexOf("order by"))
                End If

                If query.Trim.ToLower.Contains("group by") Then
                    groupby = query.Substring(query.ToLower.LastIndexOf("group by")).Trim
                    query = query.Substring(0, query.ToLower.LastIndexOf("group by"))
                End If

                ' With a condition supplied, the query (GROUP BY restored) is wrapped as derived
                ' table "a", the filter is applied outside, and ORDER BY goes last. Nothing is
                ' executed in this branch.
                If Not String.IsNullOrEmpty(whereCondition) Then
                    Return "Select * from (" & query & groupby & ") a Where " & whereCondition & " " & orderby
                Else
                    ' Because 1=2 is never true, running the query returns columns but no rows.
                    ' For example, "select a from t order by a" becomes "select a from t  where
                    ' 1=2  order by a".
                    query = query & " " & clausetype & " 1=2 "

                    If orderby <> String.Empty Or groupby <> String.Empty Then
                        query = query & groupby & " " & orderby
                    End If

                    ' The result is discarded, since execution is only a check. A failure lands in
                    ' the Catch and yields "".
                    ds = database.ExecuteDataSet(CommandType.Text, query)
                    Return query
                End If
            Catch ex As Exception
                Return ""
            Finally
                database = Nothing
            End Try

        End Function

        ''' <summary>
        ''' Splits the list on commas and compares each entry with the column name, ignoring case.
        ''' Entries are not trimmed, so in "a, b" the second entry " b" does not match "b".
        ''' </summary>
        Public Function IsColumnconsidered(ByVal columnName As String, ByVal visibleColumnsList As String) As Boolean
            Dim arr() As String = Split(visibleColumnsList, ",")
            Dim i As Integer
            For i = 0 To UBound(arr)
                If arr(i).ToLower = columnName.ToLower Then
                    Return True
                End If
            Next
            Return False
        End Function

    End Class
End Namespace
