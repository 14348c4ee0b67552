' Sorts the report's detail rows ascending by fs_code just before the report prints.
Imports System.Drawing.Printing

Public Class PrintReqestJaz

    Private Sub report_01_BeforePrint(sender As Object, e As PrintEventArgs) Handles Me.BeforePrint
        ' The sort field is added to the detail band's sort list each time this handler runs.
        Detail.SortFields.Add(New DevExpress.XtraReports.UI.GroupField("fs_code",
                              DevExpress.XtraReports.UI.XRColumnSortOrder.Ascending))

    End Sub

End Class
