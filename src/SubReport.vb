Imports System.Collections.Generic
Imports System.Web

Public Class SubReport
    Private _reportDocumentList As Dictionary(Of String, ReportDocument)
    Public Property ReportDocumentList() As Dictionary(Of String, ReportDocument)
        Get
            Return _reportDocumentList
        End Get
        Set(ByVal value As Dictionary(Of String, ReportDocument))
            _reportDocumentList = value
        End Set
    End Property

    ''' <summary>
    ''' Gets a document by name, or creates and stores an empty one, so repeated calls with one name
    ''' return the same instance. Keys use the default string comparer, which is case-sensitive, so
    ''' "Sub1" and "sub1" are two documents.
    ''' </summary>
    Public Function Item(ByVal reportName As String) As ReportDocument
        If ReportDocumentList.ContainsKey(reportName) Then
            Return ReportDocumentList.Item(reportName)
        Else
            ReportDocumentList.Add(reportName, New ReportDocument())
            Return ReportDocumentList.Item(reportName)
        End If
    End Function

    Public Sub New()
        ' Created here so Item can look up and add entries without a Nothing check.
        ReportDocumentList = New Dictionary(Of String, ReportDocument)()
    End Sub
End Class
