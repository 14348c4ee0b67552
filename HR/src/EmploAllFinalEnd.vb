' Sorts the report's detail rows ascending by the fs_code field just before the report prints.
Imports DevExpress.XtraReports.UI

Public Class EmploAllFinalEnd
    ''' <summary>
    ''' Runs on the report's own BeforePrint event, so the sort is set before detail rows are laid
    ''' out.
    ''' </summary>
    Private Sub report_01_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles Me.BeforePrint

        Me.Detail.SortFields.Add(New GroupField("fs_code", DevExpress.XtraReports.UI.XRColumnSortOrder.Ascending))

    End Sub

End Class
