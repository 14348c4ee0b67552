' Sorts the report's detail rows by fs_code in ascending order, adding that sort field in the
' BeforePrint handler before the rows print.
Imports System.Drawing.Printing

Public Class PrintReqestNormal

    Private Sub report_01_BeforePrint(sender As Object, e As PrintEventArgs) Handles Me.BeforePrint
        Me.Detail.SortFields.Add(New DevExpress.XtraReports.UI.GroupField("fs_code", DevExpress.XtraReports.UI.XRColumnSortOrder.Ascending))
    End Sub

End Class
