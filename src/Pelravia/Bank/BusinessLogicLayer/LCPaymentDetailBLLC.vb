Imports Microsoft.VisualBasic
Imports System
Imports System.Web
Imports System.Web.Security
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports System.Web.UI.WebControls.WebControl
Imports System.Web.UI.HtmlControls
Imports System.Data.SqlClient

Namespace Pelravia.Bank.BusinessLogicLayer
    ''' <summary>
    ''' Business wrapper over hd_lc_PaymentDetailDalc. The Save overloads are Shared and build a new
    ''' model on each call. Update, Delete and Search are instance methods that act on all rows with
    ''' a given LCApplicationId.
    ''' </summary>
    Public Class LCPaymentDetailBLLC

#Region "Constructor"

        ''' <summary>
        ''' Default constructor
        ''' </summary>
        Public Sub New()

        End Sub

#End Region

#Region "Public Methods"

        ''' <summary>
        ''' Save the LC PaymentDetail
        ''' </summary>
        ''' <param name="lcApplicationId"></param>
        ''' <param name="paymentDoc"></param>
        ''' <param name="transaction"></param>
        Public Shared Sub SaveLCPaymentDetail(ByVal lcApplicationId As Integer, ByVal paymentDoc As String, ByVal CreatedBy As Integer, ByVal transaction As System.Data.Common.DbTransaction)

            ' A new model is built for each call. CreatedOn comes from Now, the server's local
            ' clock.
            Dim objLcPaymentDetail As New Bank.Model.hd_lc_PaymentDetail
            Try

                With objLcPaymentDetail
                    .LCApplicationId = lcApplicationId
                    .PaymentDoc = paymentDoc
                    .CreatedBy = CreatedBy
                    .CreatedOn = Now
                End With

                ' The insert runs inside the caller's transaction. Committing or rolling back is
                ' left to the caller.
                Bank.DataAccessLayer.hd_lc_PaymentDetailDalc.Insert(objLcPaymentDetail, transaction)
            Catch ex As Exception
                Throw ex
            Finally
                objLcPaymentDetail = Nothing
            End Try
        End Sub

        ''' <summary>
        ''' This overload also stamps LastModifyBy and LastModifiedOn. Each timestamp reads Now on
        ''' its own, so the two may differ slightly.
        ''' </summary>
        Public Shared Sub SaveLCPaymentDetail(ByVal lcApplicationId As Integer, ByVal paymentDoc As String, ByVal CreatedBy As Integer, ByVal modifiedBy As Integer, ByVal transaction As System.Data.Common.DbTransaction)

            Dim objLcPaymentDetail As New Bank.Model.hd_lc_PaymentDetail
            Try

                With objLcPaymentDetail
                    .LCApplicationId = lcApplicationId
                    .PaymentDoc = paymentDoc
                    .CreatedBy = CreatedBy
                    .CreatedOn = Now
                    .LastModifyBy = modifiedBy
                    .LastModifiedOn = Now
                End With

                Bank.DataAccessLayer.hd_lc_PaymentDetailDalc.Insert(objLcPaymentDetail, transaction)
            Catch ex As Exception
                Throw ex
            Finally
                objLcPaymentDetail = Nothing
            End Try
        End Sub

        ''' <summary>
        ''' update the LC PaymentDetail
        ''' </summary>
        ''' <param name="lcApplicationId"></param>
        ''' <param name="transaction"></param>
        Public Sub UpdateLCPaymentDetail(ByVal lcApplicationId As Integer, ByVal transaction As System.Data.Common.DbTransaction)
            Try
                ' Writes the model held by the LCPaymentDetail property to all rows matching the
                ' filter. The caller must set that property before calling, or the empty default
                ' model is written. For example, lcApplicationId 7 gives the filter "
                ' LCApplicationId = 7".
                Bank.DataAccessLayer.hd_lc_PaymentDetailDalc.Update(LCPaymentDetail, String.Format(" LCApplicationId = {0}", lcApplicationId), transaction)
            Catch ex As Exception
                Throw ex
            End Try
        End Sub

        ''' <summary>
        ''' Delete LC PaymentDetail
        ''' </summary>
        ''' <param name="lcApplicationId"></param>
        ''' <param name="transaction"></param>
        Public Sub DeleteLCPaymentDetail(ByVal lcApplicationId As Integer, ByVal transaction As System.Data.Common.DbTransaction)
            Try
                ' Deletes every payment detail row for the application id within the caller's
                ' transaction.
                Bank.DataAccessLayer.hd_lc_PaymentDetailDalc.Delete(String.Format(" LCApplicationId = {0}", lcApplicationId), transaction)
            Catch ex As Exception
                Throw ex
            End Try
        End Sub

        ''' <summary>
        ''' Search LC PaymentDetail
        ''' </summary>
        ''' <param name="lcApplicationId"></param>
        Public Function SearchLCPaymentDetail(ByVal lcApplicationId As Integer) As System.Collections.Generic.List(Of Bank.Model.hd_lc_PaymentDetail)
            Try
                ' The filter is built the same way as in Update and Delete. No transaction is
                ' passed, so the read runs on its own.
                Return Bank.DataAccessLayer.hd_lc_PaymentDetailDalc.Retrieve(String.Format(" LCApplicationId = {0}", lcApplicationId))
            Catch ex As Exception
                Throw ex
            End Try
        End Function

#End Region

#Region "Properties"

        ''' <summary>
        ''' Initialised to a new empty model, so the getter returns an object until a caller assigns
        ''' Nothing.
        ''' </summary>
        Private _LCPaymentDetail As New Model.hd_lc_PaymentDetail
        Public Property LCPaymentDetail() As Model.hd_lc_PaymentDetail
            Get
                Return Me._LCPaymentDetail
            End Get
            Set(ByVal value As Model.hd_lc_PaymentDetail)
                Me._LCPaymentDetail = value
            End Set
        End Property

#End Region

    End Class
End Namespace
