Imports System.Collections.Generic
Imports System.Web

''' <summary>
''' Summary description for ReportDocument
''' </summary>
Public Class ReportDocument
    ''' <summary>
    ''' Created by the constructor. SetParameterValue only appends to it, so setting the same name
    ''' twice leaves two entries.
    ''' </summary>
    Public Property ReportParameterList() As List(Of ReportParameter)
        Get
            Return _reportParameterList
        End Get
        Set(ByVal value As List(Of ReportParameter))
            _reportParameterList = value
        End Set
    End Property
    Private _reportParameterList As List(Of ReportParameter)

    Public Property FilePath() As String
        Get
            Return _filePath
        End Get
        Set(ByVal value As String)
            _filePath = value
        End Set
    End Property
    Private _filePath As String

    Public Property DataSource() As Object
        Get
            Return _dataSource
        End Get
        Set(ByVal value As Object)
            _dataSource = value
        End Set
    End Property
    Private _dataSource As Object

    ''' <summary>
    ''' A single SubReport object whose Item method returns or creates a child ReportDocument by
    ''' name.
    ''' </summary>
    Public Property SubReports() As SubReport
        Get
            Return _subReports
        End Get
        Set(ByVal value As SubReport)
            _subReports = value
        End Set
    End Property

    Private _subReports As SubReport

    Public Property PrintOptions() As PrintOptions
        Get
            Return _printOptions
        End Get
        Set(ByVal value As PrintOptions)
            _printOptions = value
        End Set
    End Property
    Private _printOptions As PrintOptions

    ''' <summary>
    ''' Only records the path; no file is opened or checked here.
    ''' </summary>
    Public Sub Load(ByVal reportFilePath As String)
        Me.FilePath = reportFilePath
    End Sub

    ''' <summary>
    ''' Keeps whatever object is passed, of any type, with no validation.
    ''' </summary>
    Public Sub SetDataSource(ByVal ds As Object)
        Me.DataSource = ds
    End Sub

    Public Sub SetParameterValue(ByVal parameterName As String, ByVal value As Object)
        ' This overload leaves SubReport as Nothing, which marks a parameter of the main report.
        ReportParameterList.Add(New ReportParameter(parameterName, value))
    End Sub

    Public Sub SetParameterValue(ByVal parameterName As String, ByVal value As Object, ByVal subReport As String)
        ' Tags the parameter with a subreport name, yet stores it in this document's own list.
        ReportParameterList.Add(New ReportParameter(parameterName, value, subReport))
    End Sub

    ''' <summary>
    ''' All three members are built here so SetParameterValue and SubReports.Item work immediately.
    ''' Replacing them with Nothing afterwards would make those calls throw.
    ''' </summary>
    Public Sub New()

        PrintOptions = New PrintOptions()
        SubReports = New SubReport()
        ReportParameterList = New List(Of ReportParameter)()
    End Sub


End Class
