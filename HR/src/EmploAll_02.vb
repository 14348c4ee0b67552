''' <summary>
''' Sorts the report's detail rows by fs_code in ascending order before printing.
''' </summary>
Public Class EmploAll_02
    Private Sub report_01_BeforePrint(sender As Object, e As Printing.PrintEventArgs) Handles Me.BeforePrint

        ' Detail SortFields only orders rows; no group header band is created.
        Detail.SortFields.Add(New DevExpress.XtraReports.UI.GroupField("fs_code", DevExpress.XtraReports.UI.XRColumnSortOrder.Ascending))
    End Sub
End Class
