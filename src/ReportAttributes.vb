Imports System
Imports System.Collections
Imports System.Data

''' <summary>
''' two object are associated with this class : ReportSource : use to access ReportSource object which is link from Crystal report; ReportParameter: use to access ReportParameter object which transfer parameter to report at runtime
''' </summary>
''' <remarks></remarks>
Public Class ReportAttributes

    Public Sub New()
    End Sub

    ''' <summary>
    ''' Sets only the path. Unlike the ReportSource setter, it leaves ReportSource untouched, so a
    ''' source assigned earlier stays in place.
    ''' </summary>
    Public Sub SetReportPath(ByVal path As String)
        Me.ReportPath = path

    End Sub

    ''' <summary>
    ''' ReportSource is an object of Crystal report which use to link report
    ''' </summary>
    ''' <remarks></remarks>
    Public Property ReportSource() As ReportDocument
        Get
            Return _reportSource
        End Get
        Set(ByVal value As ReportDocument)
            ' Assigning a source clears ReportPath and DataSet, so setting it last leaves only the
            ' document. Setting the path or dataset after the source does not clear the source, so
            ' the order of assignments decides what remains.
            Me.ReportPath = Nothing
            Me.DataSet = Nothing
            _reportSource = value
        End Set
    End Property
    Private _reportSource As ReportDocument

    ''' <summary>
    ''' ReportParameter is an object of Hashtable and use to specify parameter to Crystal Report at runtime
    ''' </summary>
    ''' <remarks></remarks>
    Public Property ReportParameter() As Hashtable
        Get
            Return _reportParameter
        End Get
        Set(ByVal value As Hashtable)
            _reportParameter = value
        End Set
    End Property
    ''' <summary>
    ''' Created with the instance so ConfigureHeader can add to it at once. Assigning Nothing
    ''' through the setter would make ConfigureHeader throw.
    ''' </summary>
    Private _reportParameter As New Hashtable

    ''' <summary>
    ''' Hashtable.Add throws ArgumentException on a duplicate key, so a second call on the same
    ''' instance fails. ReportNo defaults to "", so both keys are always added. These keys are
    ''' separate from the ReportTitle property.
    ''' </summary>
    Public Sub ConfigureHeader(ByVal ReportTitle As String, Optional ByVal ReportNo As String = "")
        Me.ReportParameter.Add("ReportTitle", ReportTitle)
        Me.ReportParameter.Add("ReportNo", ReportNo)
    End Sub

    ''' <summary>
    ''' ReportPath use to specify path of report
    ''' </summary>
    ''' <remarks></remarks>
    Public Property ReportPath() As String
        Get
            Return _reportPath
        End Get
        Set(ByVal value As String)
            _reportPath = value
        End Set
    End Property
    Private _reportPath As String

    Public Property DataSet() As DataSet
        Get
            Return _dataSet
        End Get
        Set(ByVal value As DataSet)
            _dataSet = value
        End Set
    End Property
    Private _dataSet As DataSet


    Public Property App_Path() As String
        Get
            Return _app_Path
        End Get
        Set(ByVal value As String)
            _app_Path = value
        End Set
    End Property
    ''' <summary>
    ''' Defaults to the application domain's base directory, read when the instance is constructed.
    ''' </summary>
    Private _app_Path As String = System.AppDomain.CurrentDomain.BaseDirectory

    Public Property ReportId() As Integer
        Get
            Return _reportId
        End Get
        Set(ByVal value As Integer)
            _reportId = value
        End Set
    End Property
    Private _reportId As Integer

    Public Property ShowBackButton() As Boolean
        Get
            Return _showBackButton
        End Get
        Set(ByVal value As Boolean)
            _showBackButton = value
        End Set
    End Property
    ''' <summary>
    ''' Defaults to True, while DraftMode and AllowSavingStatutoryReport default to False.
    ''' </summary>
    Private _showBackButton As Boolean = True

    Public Property DraftMode() As Boolean
        Get
            Return _draftMode
        End Get
        Set(ByVal value As Boolean)
            _draftMode = value
        End Set
    End Property
    Private _draftMode As Boolean = False

    Public Property ReportTitle() As String
        Get
            Return _reportTitle
        End Get
        Set(ByVal value As String)
            _reportTitle = value
        End Set
    End Property
    ''' <summary>
    ''' Starts as String.Empty rather than Nothing. It is not linked to the "ReportTitle" entry that
    ''' ConfigureHeader adds.
    ''' </summary>
    Private _reportTitle As String = String.Empty

    Public Property ReportBranchName() As String
        Get
            Return _reportBranchName
        End Get
        Set(ByVal value As String)
            _reportBranchName = value
        End Set
    End Property
    Private _reportBranchName As String

    Public Property AllowSavingStatutoryReport() As Boolean
        Get
            Return _allowSavingStatutoryReport
        End Get
        Set(ByVal value As Boolean)
            _allowSavingStatutoryReport = value
        End Set
    End Property
    ''' <summary>
    ''' Defaults to False. The statutory tag, type, file name, date and org element fields that
    ''' follow are only stored here.
    ''' </summary>
    Private _allowSavingStatutoryReport As Boolean = False

    Public Property StatutoryReportTag1() As String
        Get
            Return _statutoryReportTag1
        End Get
        Set(ByVal value As String)
            _statutoryReportTag1 = value
        End Set
    End Property
    Private _statutoryReportTag1 As String

    Public Property StatutoryReportType() As String
        Get
            Return _statutoryReportType
        End Get
        Set(ByVal value As String)
            _statutoryReportType = value
        End Set
    End Property
    Private _statutoryReportType As String

    Public Property StatutoryReportFileName() As String
        Get
            Return _statutoryReportFileName
        End Get
        Set(ByVal value As String)
            _statutoryReportFileName = value
        End Set
    End Property
    Private _statutoryReportFileName As String

    Public Property StatutoryReportDate() As Date
        Get
            Return _statutoryReportDate
        End Get
        Set(ByVal value As Date)
            _statutoryReportDate = value
        End Set
    End Property
    ''' <summary>
    ''' Left unset, this is Date.MinValue, and the org element id below is 0.
    ''' </summary>
    Private _statutoryReportDate As Date

    Public Property StatutoryOrgElementId() As Integer
        Get
            Return _statutoryOrgElementId
        End Get
        Set(ByVal value As Integer)
            _statutoryOrgElementId = value
        End Set
    End Property
    Private _statutoryOrgElementId As Integer

End Class
