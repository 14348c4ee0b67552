''' <summary>
''' The request inbox: approval steps (RequestAproves) still undecided (9) or held (4) whose
''' earlier steps are all created, submitted or accepted (0 / 2 / empty). An ordinary user sees
''' the steps of his position; other levels see every such step. Request refreshes it after an
''' approval (fill_gor_in, coo, dg).
''' </summary>
Public Class RequestControl

    Private Sub RequestControl_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        fill_gor_in()
        coo.Text = dg.RowCount
    End Sub

    Sub fill_gor_in()
        Dim sqlstat As String = "SELECT A.Aprove_oto, A.AprovePositionName, A.AproveCase, M.RequestID, M.RequestDate, M.RequestType, M.RequestEmploArName, M.EOrgArName" &
            " FROM RequestAproves A INNER JOIN RequestMain M ON M.RequestID = A.RequestID" &
            " WHERE A.AproveCaseID IN (4, 9)" &
            " AND NOT EXISTS (SELECT P.Aprove_oto FROM RequestAproves P WHERE P.RequestID = A.RequestID AND P.AproveOrder < A.AproveOrder AND P.AproveCaseID NOT IN (0, 2))"
        Dim cmd As New SqlClient.SqlCommand
        If U_ULevel = "مستخدم" Then
            sqlstat = sqlstat & " AND A.AprovePositionID = @AprovePositionID"
            cmd.Parameters.AddWithValue("@AprovePositionID", U_UserPositionID)
        End If
        cmd.CommandText = sqlstat & " ORDER BY M.RequestID"
        cmd.Connection = Conn
        Dim dt As New DataTable
        Try
            Dim da As New SqlClient.SqlDataAdapter(cmd)
            da.Fill(dt)
        Catch ex As Exception
            Conn.Close()
        End Try
        dg.DataSource = dt
    End Sub

    Private Sub Button9_Click(sender As Object, e As EventArgs) Handles Button9.Click
        fill_gor_in()
        coo.Text = dg.RowCount
    End Sub

    Private Sub Button10_Click(sender As Object, e As EventArgs) Handles Button10.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Opens the request for the approver's decision on this step: Aprove_otoS is the step that
    ''' Request's Button3 stamps, and its decision box AproveCaseIN (hidden by default) is shown.
    ''' On the request's last step (steps run 0, 1, 2 … as Request saves them) the copy to the
    ''' employee file, MoveAfterLastAprove, can be ticked.
    ''' </summary>
    Private Sub dg_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles dg.CellDoubleClick
        If e.RowIndex < 0 Then Exit Sub
        Dim f As New Request
        f.hala.Text = "Aprove"
        f.hala2.Text = "اعتماد"
        f.MdiParent = g_mainform
        f.Show()
        SQLstr_Request = "SELECT * FROM RequestMain WHERE RequestID = " & CInt(dg.Rows(e.RowIndex).Cells("RequestID").Value)
        f.t_Open_RequestMain()
        f.Aprove_otoS.Text = dg.Rows(e.RowIndex).Cells("Aprove_oto").Value.ToString
        f.AproveCaseIN.Visible = True
        f.MoveAfterLastAprove.Enabled = (f.ListAprove.FindItemWithText(f.Aprove_otoS.Text, False, 0, False).SubItems(1).Text = CStr(f.ListAprove.Items.Count - 1))
        f.lok_docs()
    End Sub
End Class
