' Plain stand-in for the commercial Telerik Reporting library (namespace
' Telerik.Reporting.Processing): renders a report to PDF with PdfSharpCore. Only "PDF" is written.

Namespace Global.Telerik.Reporting.Processing

    Public Class RenderingResult
        Public ReadOnly Property DocumentBytes As Byte()

        Friend Sub New(documentBytes As Byte())
            Me.DocumentBytes = documentBytes
        End Sub
    End Class

    Public Class ReportProcessor
        Public Function RenderReport(format As String, reportSource As InstanceReportSource, deviceInfo As Hashtable) As RenderingResult
            If Not String.Equals(format, "PDF", StringComparison.OrdinalIgnoreCase) Then
                Throw New NotSupportedException("Only the PDF format is rendered: " & format)
            End If
            Return New RenderingResult(New PdfRenderer(reportSource.ReportDocument).Render())
        End Function
    End Class

End Namespace
