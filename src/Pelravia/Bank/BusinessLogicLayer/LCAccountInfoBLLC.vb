' Business logic for the account rows linked to an LC application, with every database call
' passing through hd_lc_AccountInfoDalc or b_AccountDalc. The two Shared SaveLCAccountInfo
' overloads build a new hd_lc_AccountInfo and insert it on the caller's transaction, while
' UpdateLCAccountInfo writes the instance's LCAccountInfo to the rows of one application.
' DeleteLCAccountInfo and SearchLCAccountInfo select rows by LCApplicationId, and GetClientId
' reads an account's client. Exceptions from the data layer are caught and thrown again to the
' caller.
Imports Pelravia.Bank.Model
Imports Pelravia.Bank.DataAccessLayer


Namespace Pelravia.Bank.BusinessLogicLayer
    Public Class LCAccountInfoBLLC

#Region "Member Variable(s)"
        ''' <summary>
        ''' Holds the values UpdateLCAccountInfo writes; the constructor starts it as an empty
        ''' object, so it is Nothing only if a caller assigns Nothing.
        ''' </summary>
        Private _LCAccountInfo As hd_lc_AccountInfo

#End Region


#Region "Public Interface"

        Public Property LCAccountInfo() As hd_lc_AccountInfo
            Get
                Return _LCAccountInfo
            End Get
            Set(ByVal value As hd_lc_AccountInfo)
                _LCAccountInfo = value
            End Set
        End Property

#End Region


#Region "Public Interface"

        Sub New()
            _LCAccountInfo = New hd_lc_AccountInfo()
        End Sub

        ''' <summary>
        ''' This Function Save the hd_lc_AccountInfo data
        ''' </summary>
        ''' <returns>Nothing</returns>
        ''' <remarks>This Function Save the hd_lc_AccountInfo data</remarks>
        Public Shared Sub SaveLCAccountInfo(ByVal lcApplicationId As Integer, ByVal accountId As Integer, ByVal CreatedBy As Integer, ByVal transaction As System.Data.Common.DbTransaction)
            ' Built locally, so the Shared saves never read or change any instance's
            ' LCAccountInfo.
            Dim lcAccountInfoObj As New hd_lc_AccountInfo()

            Try

                With lcAccountInfoObj
                    .LCApplicationId = lcApplicationId
                    .AccountId = accountId
                    .CreatedBy = CreatedBy
                    ' CreatedOn comes from the local clock at the moment of the call and is not
                    ' supplied by the caller.
                    .CreatedOn = Now()
                End With
                ' Runs on the caller's transaction object; this method neither commits nor rolls
                ' it back.
                hd_lc_AccountInfoDalc.Insert(lcAccountInfoObj, transaction)

            Catch ex As Exception
                Throw ex
            Finally
                ' Clears only the local reference after the insert call has already received the
                ' object.
                lcAccountInfoObj = Nothing
            End Try
        End Sub
        ''' <summary>
        ''' This Function Save the hd_lc_AccountInfo data
        ''' </summary>
        ''' <returns>Nothing</returns>
        ''' <remarks>This Function Save the hd_lc_AccountInfo data</remarks>
        Public Shared Sub SaveLCAccountInfo(ByVal lcApplicationId As Integer, ByVal accountId As Integer, ByVal CreatedBy As Integer, ByVal modifiedBy As Integer, ByVal transaction As System.Data.Common.DbTransaction)
            ' Same as the overload above, but it also fills LastModifyBy and LastModifiedOn.
            Dim lcAccountInfoObj As New hd_lc_AccountInfo()

            Try

                With lcAccountInfoObj
                    .LCApplicationId = lcApplicationId
                    .AccountId = accountId
                    .CreatedBy = CreatedBy
                    .CreatedOn = Now()
                    .LastModifyBy = modifiedBy
                    ' Now() is called a second time here, so LastModifiedOn can be slightly later
                    ' than CreatedOn rather than equal to it.
                    .LastModifiedOn = Now()
                End With
                hd_lc_AccountInfoDalc.Insert(lcAccountInfoObj, transaction)

            Catch ex As Exception
                Throw ex
            Finally
                lcAccountInfoObj = Nothing
            End Try
        End Sub
        ''' <summary>
        ''' This Function Updates the hd_lc_AccountInfo data
        ''' </summary>
        ''' <returns>Nothing</returns>
        ''' <remarks>This Function Updates hd_lc_AccountInfo data</remarks>
        Public Sub UpdateLCAccountInfo(ByVal lcApplicationId As Integer, ByVal transaction As System.Data.Common.DbTransaction)

            Try

                ' The filter comes from the id, so 42 gives " LCApplicationId = 42", and every row
                ' of that application receives the same LCAccountInfo values.
                hd_lc_AccountInfoDalc.Update(LCAccountInfo, String.Format(" LCApplicationId = {0}", lcApplicationId), transaction)

            Catch ex As Exception
                Throw ex
            End Try

        End Sub

        ''' <summary>
        ''' This Function Delete the hd_lc_AccountInfo data
        ''' </summary>
        ''' <returns>Nothing</returns>
        ''' <remarks>This Function Delete the hd_lc_AccountInfo data</remarks>
        Public Sub DeleteLCAccountInfo(ByVal lcApplicationId As Integer, ByVal transaction As System.Data.Common.DbTransaction)
            Try

                ' Removes all rows of the application, not one account link.
                hd_lc_AccountInfoDalc.Delete(String.Format(" LCApplicationId = {0}", lcApplicationId), transaction)

            Catch ex As Exception
                Throw ex
            End Try
        End Sub

        ''' <summary>
        ''' This Function Search the hd_lc_AccountInfo data by Key
        ''' </summary>
        ''' <returns>The matching hd_lc_AccountInfo rows</returns>
        ''' <remarks>hd_lc_AccountInfo</remarks>
        Public Function SearchLCAccountInfo(ByVal lcApplicationId As Integer) As List(Of hd_lc_AccountInfo)
            Try

                ' Uses the same LCApplicationId filter text as Update and Delete, so it returns
                ' the rows those two would affect.
                Dim lcAccountInfoList As List(Of hd_lc_AccountInfo) = hd_lc_AccountInfoDalc.Retrieve(String.Format(" LCApplicationId = {0}", lcApplicationId))
                Return lcAccountInfoList

            Catch ex As Exception
                Throw ex
            End Try
        End Function


        Public Shared Function GetClientId(ByVal accountId As Integer) As Integer
            ' For accountId 7 the filter is "accountid=7"; only the first matching row's ClientId
            ' is used.
            Dim clientList As List(Of b_Account) = b_AccountDalc.Retrieve(String.Format("accountid={0}", accountId))
            ' When no row matches, the function reaches its end without Return and so yields
            ' Integer's default of 0.
            If (clientList.Count > 0) Then
                Return clientList(0).ClientId
            End If
        End Function
#End Region

    End Class
End Namespace
