' Before each print, makes the report's detail rows print in ascending fs_code order.
Partial Public Class PrintEndFinal
    Private Sub report_01_BeforePrint(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles Me.BeforePrint

        ' Sorting is added here, when printing starts, so it applies to the rows as they print.
        Me.Detail.SortFields.Add(New DevExpress.XtraReports.UI.GroupField("fs_code", DevExpress.XtraReports.UI.XRColumnSortOrder.Ascending))
    End Sub
End Class
