''' <summary>
''' Sorts the report's detail rows by fs_code in ascending order, adding that sort just before the
''' report prints.
''' </summary>
Public Class EmploAll_03
    Private Sub report_01_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles Me.BeforePrint
        Detail.SortFields.Add(New DevExpress.XtraReports.UI.GroupField("fs_code", DevExpress.XtraReports.UI.XRColumnSortOrder.Ascending))
    End Sub
End Class
