' Business logic for LC applications stored through hd_lc_applicationDalc. SaveLCApplication is
' Shared: it maps its many arguments onto a new hd_lc_application, stamps the creation fields and
' fixed starting values, inserts it on the caller's transaction and returns the id handed back
' through the insert. The instance methods share the LCApplication property: SearchLCApplication
' loads a row into it, and the Update and Delete methods then write or remove whatever that object
' holds, so a load or an assignment must come first. CheckDuplicateRefNo and CheckLCApplicationNo
' answer existence questions by counting the rows that a filter string matches.
Imports Pelravia.Bank.Model
Imports Pelravia.Bank.DataAccessLayer

Namespace Pelravia.Bank.BusinessLogicLayer
    Public Class LCApplicationBLLC

#Region "Member Variable(s)"
        ''' <summary>
        ''' Working object shared by the instance methods; SearchLCApplication replaces it as a
        ''' whole.
        ''' </summary>
        Private _LCApplication As hd_lc_application

#End Region


#Region "Public Interface"

        Public Property LCApplication() As hd_lc_application
            Get
                Return _LCApplication
            End Get
            Set(ByVal value As hd_lc_application)
                _LCApplication = value
            End Set
        End Property

#End Region


#Region "Public Interface"

        Sub New()
            _LCApplication = New hd_lc_application()
        End Sub

        ''' <summary>
        ''' This Function Save the hd_lc_application data
        ''' </summary>
        ''' <returns>The id of the saved application</returns>
        ''' <remarks>This Function Save the hd_lc_application data</remarks>
        Public Shared Function SaveLCApplication(ByVal lcRefNo As String, _
                ByVal ApplicantName As String, ByVal AppAddrLine1 As String, _
            ByVal AppAddrLine2 As String, ByVal AppAddrLine3 As String, ByVal beneficiaryName As String, ByVal benAddrLine1 As String, _
            ByVal benAddrLine2 As String, ByVal benAddrLine3 As String, ByVal amount As Decimal, ByVal specification As String, ByVal unitPrice As Nullable(Of Decimal), ByVal quantity As Nullable(Of Integer), ByVal lcExpiryDate As DateTime, ByVal lcPeriod As Integer, ByVal deliveryDate As Nullable(Of DateTime), ByVal dispatchFor As String, ByVal dispatchOn As Nullable(Of DateTime), ByVal consignee As String, ByVal ultimateConsignee As String, ByVal confirmationCharges As Nullable(Of Decimal), ByVal remarks As String, ByVal createdBy As Integer, ByVal lcDate As DateTime, ByVal lctypeid As Nullable(Of Integer), ByVal PlaceOfExpiry As String, ByVal LcDescription As String, ByVal CurrencyCode As String, ByVal ShipmentFrom As String, ByVal ShipmentTo As String, ByVal LastShipmentDate As DateTime, ByVal NewShipmentPeriod As Nullable(Of Integer), ByVal NewPlaceOfLoading As String, ByVal NewPlaceOfDischarge As String, ByVal PrincipleAccountNo As String, ByVal FeeAccountNo As String, ByVal isimport As Nullable(Of Integer), ByVal GoodsDescription As String, ByVal BeneficiaryBankAddress As String, ByVal BeneficiaryBankName As String, ByVal IsPartShipments As Integer, ByVal IsTransshipment As Integer, ByVal ShipmentTerms As String, ByVal transaction As System.Data.Common.DbTransaction) As Integer
            Dim lcApplicationModelObj As New hd_lc_application()
            ' Starts at 0 and is passed to Insert as its third argument; the value returned is
            ' whatever it holds after Insert.
            Dim maxId As Integer
            Try

                With lcApplicationModelObj
                    .LCReferenceNo = lcRefNo
                    .ApplicantName = ApplicantName
                    .ApplicantAddrLine1 = AppAddrLine1
                    .ApplicantAddrLine2 = AppAddrLine2
                    .ApplicantAddrLine3 = AppAddrLine3
                    .BeneficiaryName = beneficiaryName
                    .BeneficiaryAddrLine1 = benAddrLine1
                    .BeneficiaryAddrLine2 = benAddrLine2
                    .BeneficiaryAddrLine3 = benAddrLine3
                    .Amount = amount
                    .Specification = specification
                    .UnitPrice = unitPrice
                    .Quantity = quantity
                    .LCExpiryDate = lcExpiryDate
                    .LCPeriod = lcPeriod
                    .DeliveryDate = deliveryDate
                    .DispatchFor = dispatchFor
                    .DispatchOn = dispatchOn
                    .Consignee = consignee
                    .UltimateConsignee = ultimateConsignee
                    .ConfirmationCharges = confirmationCharges
                    .Remarks = remarks
                    .CreatedBy = createdBy
                    ' CreatedOn comes from the local clock, and EnteredBy below reuses createdBy,
                    ' so both fields name the same user.
                    .CreatedOn = Now()
                    ' Every new application starts with PassFlag False and LcStatus 1 whatever the
                    ' arguments; neither is a parameter.
                    .PassFlag = False
                    .LCDate = lcDate
                    .EnteredBy = createdBy
                    .LcTypeId = lctypeid
                    .PlaceOfExpiry = PlaceOfExpiry
                    .LcDescription = LcDescription
                    .CurrencyCode = CurrencyCode
                    .LcStatus = 1
                    .ShipmentFrom = ShipmentFrom
                    .ShipmentTo = ShipmentTo
                    .LastShipmentDate = LastShipmentDate
                    .NewShipmentPeriod = NewShipmentPeriod
                    .NewPlaceOfLoading = NewPlaceOfLoading
                    .NewPlaceOfDischarge = NewPlaceOfDischarge
                    .PrincipleAccountNo = PrincipleAccountNo
                    .FeeAccountNo = FeeAccountNo
                    ' Compares the nullable argument with 0: 1 or 5 give True, 0 gives False, and
                    ' Nothing makes the lifted comparison Nothing rather than a Boolean.
                    .IsImport = isimport <> 0
                    .GoodsDescription = GoodsDescription

                    .BeneficiaryBankName = BeneficiaryBankName
                    .BeneficiaryBankAddress = BeneficiaryBankAddress
                    ' IsPartShipments and IsTransshipment are copied as plain Integers, unlike
                    ' isimport, which becomes a comparison result.
                    .IsPartShipments = IsPartShipments
                    .IsTransshipment = IsTransshipment
                    .ShipmentTerms = ShipmentTerms

                End With
                ' Inserts on the caller's transaction, which this method neither commits nor rolls
                ' back.
                hd_lc_applicationDalc.Insert(lcApplicationModelObj, transaction, maxId)
                Return maxId
            Catch ex As Exception
                Throw ex
            Finally
                ' Return maxId is evaluated before this Finally runs, so clearing the local object
                ' does not affect the id returned.
                lcApplicationModelObj = Nothing
            End Try
        End Function

        ''' <summary>
        ''' This Function Updates the hd_lc_application data
        ''' </summary>
        ''' <returns>Nothing</returns>
        ''' <remarks>This Function Updates hd_lc_application data</remarks>
        Public Sub UpdateLCApplication(ByVal lcApplicationId As Integer, ByVal transaction As System.Data.Common.DbTransaction)

            Try

                ' Sends the whole held LCApplication on the caller's transaction, so every
                ' property currently on it is written.
                hd_lc_applicationDalc.Update(LCApplication, transaction)

            Catch ex As Exception
                Throw ex
            End Try

        End Sub
        Public Sub UpdateLCApplication()

            Try

                ' Same whole-object write without a transaction, for callers outside any unit of
                ' work.
                hd_lc_applicationDalc.Update(LCApplication)

            Catch ex As Exception
                Throw ex
            End Try

        End Sub
        ''' <summary>
        ''' This Function Delete the hd_lc_application data
        ''' </summary>
        ''' <returns>Nothing</returns>
        ''' <remarks>This Function Delete the hd_lc_application data</remarks>
        Public Sub DeleteLCApplication(ByVal transaction As System.Data.Common.DbTransaction)
            Try

                ' Deletes by the held object, so it must first hold the target row, for example
                ' after SearchLCApplication.
                hd_lc_applicationDalc.Delete(LCApplication, transaction)

            Catch ex As Exception
                Throw ex
            End Try
        End Sub

        ''' <summary>
        ''' This Function Search the hd_lc_application data by Key
        ''' </summary>
        ''' <returns>Nothing</returns>
        ''' <remarks>hd_lc_application</remarks>
        Public Sub SearchLCApplication(ByVal lcApplicationId As Integer)
            Try

                ' Replaces LCApplication with the row loaded by key; later Update and Delete calls
                ' act on this object.
                LCApplication = hd_lc_applicationDalc.RetrieveByKey(lcApplicationId)

            Catch ex As Exception
                Throw ex
            End Try
        End Sub

        ''' <summary>
        ''' This Function check if the reference no  is duplicate
        ''' </summary>
        ''' <returns>True if the reference no is duplicate</returns>
        Public Shared Function CheckDuplicateRefNo(ByVal referenceNo As String, ByVal lcApplicationId As Nullable(Of Integer), ByVal transaction As System.Data.Common.DbTransaction) As Boolean
            Try
                Dim lcApplicationList As List(Of hd_lc_application)
                Dim safeReferenceNo As String = referenceNo
                ' Doubling each single quote keeps the value inside the quoted literal, so AB'12
                ' becomes AB''12; a Nothing reference is left as it is.
                If safeReferenceNo IsNot Nothing Then safeReferenceNo = safeReferenceNo.Replace("'", "''")
                ' When an existing application is being edited, its own id is excluded so its
                ' current reference is not reported as a duplicate; ref LC-9 with id 5 gives "
                ' LCReferenceNo='LC-9' and LCApplicationId<>5".
                If (lcApplicationId.HasValue) Then
                    lcApplicationList = hd_lc_applicationDalc.Retrieve(String.Format(" LCReferenceNo='{0}' and LCApplicationId<>{1}", safeReferenceNo, lcApplicationId), transaction)
                Else
                    ' With no id, as for a new application, any row carrying the reference counts.
                    lcApplicationList = hd_lc_applicationDalc.Retrieve(String.Format(" LCReferenceNo='{0}'", safeReferenceNo), transaction)
                End If


                ' Any match, whether one row or many, means the reference is taken.
                If lcApplicationList.Count > 0 Then
                    Return True
                End If
                Return False

            Catch ex As Exception
                Throw ex
            End Try
        End Function

        ''' <summary>
        ''' True when at least one row has this id.
        ''' </summary>
        Public Shared Function CheckLCApplicationNo(ByVal lcApplicationId As Integer) As Boolean
            Try
                Dim lcApplicationList As List(Of hd_lc_application)

                ' Unlike CheckDuplicateRefNo, this takes no transaction and queries outside any
                ' caller's unit of work.
                lcApplicationList = hd_lc_applicationDalc.Retrieve(String.Format(" LCApplicationId = {0}", lcApplicationId))
                If lcApplicationList.Count > 0 Then
                    Return True
                End If

                Return False

            Catch ex As Exception
                Throw ex
            End Try
        End Function

#End Region

    End Class
End Namespace
