' Its constructor does nothing but call InitializeComponent when an instance is created.
Partial Public Class Relatorio_SAS24

    Public Sub New()
        InitializeComponent()
    End Sub

End Class
