' Looks up the bank's current working date. Both GetWorkingDate overloads fetch the b_WorkingDate
' rows not yet closed by day-end and return the first one's date, one overload with and one
' without an explicit connection string.
Imports Pelravia.Bank.Model
Imports Pelravia.Bank.DataAccessLayer

Namespace Pelravia.Bank
Public Class WorkingDateInfo
    Public Property CurrentSessionNo As System.Nullable(Of Integer)
    Public Property WorkingDateId As System.Nullable(Of Integer)
    Public Property WorkingDate As System.Nullable(Of DateTime)

    Public Sub New()

    End Sub

    Public Shared Function GetWorkingDate() As DateTime
        Try


            ' The condition matches rows whose DayEndFlag is null or 0. If several rows match, the
            ' first in the returned list wins.
            Dim lt As List(Of b_WorkingDate) = b_WorkingDateDalc.Retrieve("ISNULL(DayEndFlag,0) = 0")

            If lt.Count = 0 Then
                ' In VB, Nothing converts to the default DateTime value, so callers must test for
                ' that value rather than for null.
                Return Nothing
            Else
                Return lt(0).WorkingDate
            End If

        Catch ex As Exception
            Throw ex
        End Try
    End Function
    Public Shared Function GetWorkingDate(ByVal connectionstring As String) As DateTime
        Try


            Dim lt As List(Of b_WorkingDate) = b_WorkingDateDalc.Retrieve("ISNULL(DayEndFlag,0) = 0", connectionstring)

            If lt.Count = 0 Then
                Return Nothing
            Else
                Return lt(0).WorkingDate
            End If

        Catch ex As Exception
            Throw ex
        End Try
    End Function
End Class
End Namespace
