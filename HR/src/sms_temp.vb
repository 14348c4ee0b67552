' Loads every row of the sms_temp table into the grid through the shared DataSet1 table "temp" and
' the Conn connection, and on Button2 writes any edits back with the same adapter before closing.
' The cell painting handler draws a delete icon in the first column, and row headers show 1-based
' numbers.
Imports System.Data.SqlClient

Public Class sms_temp

    Dim DataSet1 As New DataSet
    Dim DataAdapter2 As New SqlDataAdapter("select * from sms_temp", Conn)
    Private Sub sms_temp_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        t_open_temp()
    End Sub


    Public Sub t_open_temp()
        Try
            Conn.Open()
            ' Clearing first keeps a reload from adding rows on top of the old ones.
            DataSet1.Clear()
            DataAdapter2.Fill(DataSet1, "temp")
            Conn.Close()
            ' Only the grid's predefined columns are shown.
            DataGridView1.AutoGenerateColumns = False
            DataGridView1.DataSource = DataSet1
            DataGridView1.DataMember = "temp"
            Dim I As Integer
            For I = 0 To DataGridView1.RowCount - 1 Step 1
                DataGridView1.Rows(I).HeaderCell.Value = CStr(I + 1)
            Next

        Catch ex As Exception
            MsgBox(ex.ToString)
        Finally
            ' This also closes the connection when Fill throws before the earlier Close.
            Conn.Close()
        End Try
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click

        If DataSet1.HasChanges Then
            ' The builder gives the adapter insert, update and delete commands built from its
            ' select.
            Dim cb As New SqlCommandBuilder(DataAdapter2)
            DataAdapter2.Update(DataSet1, "temp")
        End If
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub DataGridView1_CellPainting(sender As Object, e As DataGridViewCellPaintingEventArgs) Handles DataGridView1.CellPainting
        ' RowIndex -1 is the column header row, which keeps its default painting.
        If e.RowIndex >= 0 Then
            If e.ColumnIndex = 0 Then
                e.Paint(e.CellBounds, DataGridViewPaintParts.All)
                Dim Icon1 As Bitmap = My.Resources.delete
                e.Graphics.DrawImage(Icon1, e.CellBounds.Left + 9, e.CellBounds.Top + 3, Icon1.Width, Icon1.Height)
                Icon1.Dispose()
                e.Handled = True
            End If
        End If
    End Sub

    Private Sub DataGridView1_CellFormatting(sender As Object, e As DataGridViewCellFormattingEventArgs) Handles DataGridView1.CellFormatting
        ' This renumbers headers whenever cells are formatted, so rows added after loading get
        ' numbers too; for example, row index 4 shows "5".
        DataGridView1.Rows(e.RowIndex).HeaderCell.Value = CStr(e.RowIndex + 1)
    End Sub
End Class
