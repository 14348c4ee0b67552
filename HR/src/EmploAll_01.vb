' Before printing, the report sorts its detail rows ascending by the fs_code data field.
Imports DevExpress.XtraReports.UI

Public Class EmploAll_01
    Private Sub report_01_BeforePrint(sender As Object, e As Printing.PrintEventArgs) Handles Me.BeforePrint
        Detail.SortFields.Add(New GroupField("fs_code", XRColumnSortOrder.Ascending))
    End Sub
End Class
