''' <summary>
''' Summary description for ReportParameter
''' </summary>
Public Class ReportParameter
    Public Property Name() As String
        Get
            Return _name
        End Get
        Set(ByVal value As String)
            _name = value
        End Set
    End Property
    Private _name As String

    Public Property Value() As Object
        Get
            Return _value
        End Get
        Set(ByVal value As Object)
            _value = value
        End Set
    End Property
    Private _value As Object

    Public Property SubReport() As String
        Get
            Return _subReport
        End Get
        Set(ByVal value As String)
            _subReport = value
        End Set
    End Property
    Private _subReport As String

    ''' <summary>
    ''' Leaves Name, Value and SubReport as Nothing for callers that set the properties afterwards.
    ''' </summary>
    Public Sub New()

    End Sub

    ''' <summary>
    ''' SubReport stays Nothing, the form that ReportDocument's two-argument SetParameterValue
    ''' produces.
    ''' </summary>
    Public Sub New(ByVal name As String, ByVal value As Object)
        Me.Name = name
        Me.Value = value

    End Sub

    ''' <summary>
    ''' Names the subreport this parameter is meant for, as produced by the three-argument
    ''' SetParameterValue.
    ''' </summary>
    Public Sub New(ByVal name As String, ByVal value As Object, ByVal subReport As String)
        Me.Name = name
        Me.Value = value
        Me.SubReport = subReport
    End Sub
End Class
