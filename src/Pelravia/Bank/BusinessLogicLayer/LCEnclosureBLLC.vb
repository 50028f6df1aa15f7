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
    ''' Business wrapper over hd_lc_EnclosureDalc. The Save overloads are Shared and build a fresh
    ''' model on each call. Update, Delete and Search are instance methods. Every row is picked by a
    ''' filter on LCApplicationId.
    ''' </summary>
    Public Class LCEnclosureBLLC

#Region "Constructor"

        ''' <summary>
        ''' Default constructor
        ''' </summary>
        Public Sub New()

        End Sub

#End Region

#Region "Public Methods"

        ''' <summary>
        ''' Save the LC Enclosure
        ''' </summary>
        ''' <param name="lcApplicationId"></param>
        ''' <param name="enclosureDoc"></param>
        ''' <param name="transaction"></param>
        Public Shared Sub SaveLCEnclosure(ByVal lcApplicationId As Integer, ByVal enclosureDoc As String, ByVal CreatedBy As Integer, ByVal transaction As System.Data.Common.DbTransaction)
            ' A new model object is built on every call, so nothing carries over between saves.
            ' CreatedOn comes from Now, which is the server's local clock.
            Dim objLcEncl As New Bank.Model.hd_lc_Enclosure
            Try

                With objLcEncl
                    .LCApplicationId = lcApplicationId
                    .EnclosureDoc = enclosureDoc
                    .CreatedBy = CreatedBy
                    .CreatedOn = Now
                End With

                ' The insert joins the caller's transaction. This method neither commits nor rolls
                ' it back, so the caller must finish the transaction.
                Bank.DataAccessLayer.hd_lc_EnclosureDalc.Insert(objLcEncl, transaction)
            Catch ex As Exception
                Throw ex
            Finally
                objLcEncl = Nothing
            End Try
        End Sub

        ''' <summary>
        ''' This overload also fills the last-modified fields. CreatedOn and LastModifiedOn each
        ''' read Now separately, so they can differ by a few ticks.
        ''' </summary>
        Public Shared Sub SaveLCEnclosure(ByVal lcApplicationId As Integer, ByVal enclosureDoc As String, ByVal CreatedBy As Integer, ByVal modifiedBy As Integer, ByVal transaction As System.Data.Common.DbTransaction)
            Dim objLcEncl As New Bank.Model.hd_lc_Enclosure
            Try

                With objLcEncl
                    .LCApplicationId = lcApplicationId
                    .EnclosureDoc = enclosureDoc
                    .CreatedBy = CreatedBy
                    .CreatedOn = Now
                    .LastModifiedBy = modifiedBy
                    .LastModifiedOn = Now
                End With

                Bank.DataAccessLayer.hd_lc_EnclosureDalc.Insert(objLcEncl, transaction)
            Catch ex As Exception
                Throw ex
            Finally
                objLcEncl = Nothing
            End Try
        End Sub

        ''' <summary>
        ''' update the LC Enclosure
        ''' </summary>
        ''' <param name="lcApplicationId"></param>
        ''' <param name="transaction"></param>
        Public Sub UpdateLCEnclosure(ByVal lcApplicationId As Integer, ByVal transaction As System.Data.Common.DbTransaction)
            Try
                ' Writes whatever model the LCEnclosure property holds to every row that matches
                ' the filter. Unless the caller set LCEnclosure first, that model is the empty one
                ' created with the instance. For example, lcApplicationId 42 gives the filter "
                ' LCApplicationId = 42".
                Bank.DataAccessLayer.hd_lc_EnclosureDalc.Update(LCEnclosure, String.Format(" LCApplicationId = {0}", lcApplicationId), transaction)
            Catch ex As Exception
                Throw ex
            End Try
        End Sub

        ''' <summary>
        ''' Delete LC Enclosure
        ''' </summary>
        ''' <param name="lcApplicationId"></param>
        ''' <param name="transaction"></param>
        Public Sub DeleteLCEnclosure(ByVal lcApplicationId As Integer, ByVal transaction As System.Data.Common.DbTransaction)
            Try
                ' Removes every enclosure row for the application id, not just one, inside the
                ' caller's transaction.
                Bank.DataAccessLayer.hd_lc_EnclosureDalc.Delete(String.Format(" LCApplicationId = {0}", lcApplicationId), transaction)
            Catch ex As Exception
                Throw ex
            End Try
        End Sub

        ''' <summary>
        ''' Search LC Enclosure
        ''' </summary>
        ''' <param name="lcApplicationId"></param>
        Public Function SearchLCEnclosure(ByVal lcApplicationId As Integer) As System.Collections.Generic.List(Of Bank.Model.hd_lc_Enclosure)
            Try
                ' Uses the same filter as Update and Delete. It runs without a transaction and
                ' returns the list that Retrieve produces.
                Return Bank.DataAccessLayer.hd_lc_EnclosureDalc.Retrieve(String.Format(" LCApplicationId = {0}", lcApplicationId))
            Catch ex As Exception
                Throw ex
            End Try
        End Function

#End Region

#Region "Properties"

        ''' <summary>
        ''' Starts as a new empty model, so Update never receives Nothing unless a caller assigns
        ''' Nothing to the property.
        ''' </summary>
        Private _LCEnclosure As New Model.hd_lc_Enclosure
        Public Property LCEnclosure() As Model.hd_lc_Enclosure
            Get
                Return Me._LCEnclosure
            End Get
            Set(ByVal value As Model.hd_lc_Enclosure)
                Me._LCEnclosure = value
            End Set
        End Property

#End Region

    End Class
End Namespace
