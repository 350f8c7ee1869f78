Partial Class Relatorio_SAS15
    Inherits Telerik.Reporting.Report

End Class
