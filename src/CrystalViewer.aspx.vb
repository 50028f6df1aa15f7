Imports Pelravia.Bank

''' <summary>
''' The report viewer: it reads the report that the session's ReportAttributes describe and exports
''' it in the format of the query (5: PDF), as an attachment named after ReportTitle when
''' exportOption is Export.
''' </summary>
Public Class CrystalViewer
    Inherits Page

    Protected Overrides Sub OnLoad(ByVal e As EventArgs)
        MyBase.OnLoad(e)
        Dim attributes As ReportAttributes = SessionHelper.ReportAttributes
        Dim report As New CrystalDecisions.CrystalReports.Engine.ReportDocument()
        If Not String.IsNullOrEmpty(attributes.ReportPath) Then
            report.Load(attributes.ReportPath)
            report.SetDataSource(attributes.DataSet)
        Else
            Dim source As ReportDocument = attributes.ReportSource
            report.Load(source.FilePath)
            If source.DataSource IsNot Nothing Then report.SetDataSource(source.DataSource)
            For Each parameter As ReportParameter In source.ReportParameterList
                If String.IsNullOrEmpty(parameter.SubReport) Then
                    report.SetParameterValue(parameter.Name, parameter.Value)
                Else
                    report.SetParameterValue(parameter.Name, parameter.Value, parameter.SubReport)
                End If
            Next
            report.PrintOptions.PaperOrientation = source.PrintOptions.PaperOrientation
            report.PrintOptions.PaperSize = source.PrintOptions.PaperSize
        End If
        For Each parameter As DictionaryEntry In attributes.ReportParameter
            report.SetParameterValue(CStr(parameter.Key), parameter.Value)
        Next
        report.ExportToHttpResponse(CType(CInt(Request.QueryString("format")), CrystalDecisions.Shared.ExportFormatType), Response, Request.QueryString("exportOption") = "Export", attributes.ReportTitle)
    End Sub
End Class
