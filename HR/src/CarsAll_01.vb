' Before printing, sorts the report's detail rows ascending by the fs_code data field.
Imports DevExpress.XtraReports.UI

Public Class CarsAll_01

    Private Sub report_01_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles Me.BeforePrint
        ' The GroupField only names the column and direction for sorting detail rows.
        Me.Detail.SortFields.Add(New GroupField("fs_code", XRColumnSortOrder.Ascending))
    End Sub
End Class
