' Defines print_k, whose only code is a constructor calling InitializeComponent.
Imports DevExpress.XtraReports.UI
Public Class print_k
    Public Sub New()
        InitializeComponent()
    End Sub

End Class
