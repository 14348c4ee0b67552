''' <summary>
''' Sorts the report's detail rows by fs_code in ascending order, set up just before the report
''' prints.
''' </summary>
Public Class CarsAll_01Gr
    Private Sub report_01_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles Me.BeforePrint

        Me.Detail.SortFields.Add(New DevExpress.XtraReports.UI.GroupField("fs_code", DevExpress.XtraReports.UI.XRColumnSortOrder.Ascending))

    End Sub


End Class
