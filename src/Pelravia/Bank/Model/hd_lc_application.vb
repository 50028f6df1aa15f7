Namespace Pelravia.Bank.Model
    ''' <summary>
    ''' One row of hd_lc_application, a letter-of-credit application.
    ''' </summary>
    Public Class hd_lc_application
        ''' <summary>
        ''' The Key attribute makes LCApplicationId the key of this row. The account, enclosure and
        ''' payment-detail rows carry the same name, LCApplicationId, to point at an application.
        ''' </summary>
        <ComponentModel.DataAnnotations.Key()>
        Public Property LCApplicationId As Integer
        ''' <summary>
        ''' The duplicate-reference tests show a reference counts as taken when another application
        ''' holds it, but not when the only holder is the id passed in.
        ''' </summary>
        Public Property LCReferenceNo As String
        Public Property ApplicantName As String
        Public Property ApplicantAddrLine1 As String
        Public Property ApplicantAddrLine2 As String
        Public Property ApplicantAddrLine3 As String
        Public Property BeneficiaryName As String
        Public Property BeneficiaryAddrLine1 As String
        Public Property BeneficiaryAddrLine2 As String
        Public Property BeneficiaryAddrLine3 As String
        ''' <summary>
        ''' Amount must always have a value, while UnitPrice and Quantity are nullable. The save
        ''' test stores 12.5 and 120 in them.
        ''' </summary>
        Public Property Amount As Decimal
        Public Property Specification As String
        Public Property UnitPrice As Nullable(Of Decimal)
        Public Property Quantity As Nullable(Of Integer)
        ''' <summary>
        ''' LCExpiryDate, LCDate, LastShipmentDate and CreatedOn can't be Nothing. DeliveryDate and
        ''' DispatchOn can, and a save given Nothing for the delivery date reads back Nothing.
        ''' </summary>
        Public Property LCExpiryDate As DateTime
        Public Property LCPeriod As Integer
        Public Property DeliveryDate As Nullable(Of DateTime)
        Public Property DispatchFor As String
        Public Property DispatchOn As Nullable(Of DateTime)
        Public Property Consignee As String
        Public Property UltimateConsignee As String
        Public Property ConfirmationCharges As Nullable(Of Decimal)
        Public Property Remarks As String
        ''' <summary>
        ''' A save given user 7 reads 7 back into both CreatedBy and EnteredBy.
        ''' </summary>
        Public Property CreatedBy As Integer
        Public Property CreatedOn As DateTime
        ''' <summary>
        ''' A freshly saved application reads back with PassFlag False and LcStatus 1.
        ''' </summary>
        Public Property PassFlag As Boolean
        Public Property LCDate As DateTime
        Public Property EnteredBy As Integer
        Public Property LcTypeId As Nullable(Of Integer)
        Public Property PlaceOfExpiry As String
        Public Property LcDescription As String
        Public Property CurrencyCode As String
        Public Property LcStatus As Integer
        Public Property ShipmentFrom As String
        Public Property ShipmentTo As String
        Public Property LastShipmentDate As DateTime
        Public Property NewShipmentPeriod As Nullable(Of Integer)
        Public Property NewPlaceOfLoading As String
        Public Property NewPlaceOfDischarge As String
        Public Property PrincipleAccountNo As String
        Public Property FeeAccountNo As String
        ''' <summary>
        ''' IsImport is a nullable Boolean, and the save test passes 1 for it and reads back True.
        ''' </summary>
        Public Property IsImport As Nullable(Of Boolean)
        Public Property GoodsDescription As String
        Public Property BeneficiaryBankName As String
        Public Property BeneficiaryBankAddress As String
        ''' <summary>
        ''' IsPartShipments and IsTransshipment stay Integer flags, unlike IsImport; the save test
        ''' passes 1 and 0.
        ''' </summary>
        Public Property IsPartShipments As Integer
        Public Property IsTransshipment As Integer
        Public Property ShipmentTerms As String
    End Class
End Namespace
