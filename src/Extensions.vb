Namespace Global.InovarMais.Reporting

    ''' <summary>
    ''' Export of the reports, called as report.ToPDF() with Imports InovarMais.Reporting, or as
    ''' InovarMais.Reporting.Extensions.ToPDF(report).
    ''' </summary>
    Public Module Extensions

        ''' <summary>
        ''' Renders the report with its DataSource as it is now and returns the PDF file's bytes.
        ''' </summary>
        <System.Runtime.CompilerServices.Extension()>
        Public Function ToPDF(ByVal report As Telerik.Reporting.Report) As Byte()
            Dim reportSource As New Telerik.Reporting.InstanceReportSource With {.ReportDocument = report}
            Return New Telerik.Reporting.Processing.ReportProcessor().RenderReport("PDF", reportSource, Nothing).DocumentBytes
        End Function

    End Module

End Namespace
