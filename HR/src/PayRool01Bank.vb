' Before each print, sorts the report's detail rows in ascending order by the fs_code field.
Imports System.Drawing.Printing
Imports DevExpress.XtraReports.UI
Public Class PayRool01Bank

    Private Sub report_01_BeforePrint(sender As Object, e As PrintEventArgs) Handles Me.BeforePrint
        Detail.SortFields.Add(New GroupField("fs_code", XRColumnSortOrder.Ascending))
    End Sub
End Class
