''' <summary>
''' Provides a searchable employee picker: on load it may gather the current user's security group
''' IDs, then lists EmploMain rows matching the search box s1, re-querying on every text change.
''' Choosing a row by double-click or Enter closes the form with DialogResult OK, and the Up/Down
''' arrows move focus between the search box and the list. Every query shares mod_main.Conn, which
''' each method opens and closes itself, so the connection must be closed whenever one of them
''' starts.
''' </summary>
Public Class EmploIN_in

    Private Sub all_acounts_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Group IDs are only gathered when the user level equals this particular level string; any
        ' other level skips the lookup.
        If GlobalVariables2.U_ULevel = "مستخدم" Then
            get_User_groups()
        End If
        Call fill_all_Emplos()
        Call s1.Focus()
    End Sub
    Public Sub get_User_groups()
        Try
            ' Cleared first so a failed query leaves the box empty rather than showing stale IDs.
            GroupsText.Text = ""
            mod_main.Conn.Open()
            Dim SQL As String = String.Empty
            SQL = "Select SecurityGroupsID from UsersSecurityGroups where UserID = @UserID "
            Dim cmd As New SqlClient.SqlCommand(SQL, mod_main.Conn)
            cmd.Parameters.AddWithValue("@UserID", " " & GlobalVariables2.U_UserID)
            Dim da As New SqlClient.SqlDataAdapter(cmd)
            Dim ds As New DataSet
            ds.Clear()
            da.Fill(ds, "Table1")
            Dim myrow As Integer = 0
            ' Builds a comma-separated list, with no comma before the first ID; for example, rows
            ' holding 3 and 7 give "3,7".
            For myrow = 0 To ds.Tables(0).Rows.Count - 1
                If myrow = 0 Then
                    GroupsText.Text = ds.Tables(0).Rows(myrow)("SecurityGroupsID").ToString
                Else
                    GroupsText.Text = GroupsText.Text & "," & ds.Tables(0).Rows(myrow)("SecurityGroupsID").ToString
                End If
            Next
            mod_main.Conn.Close()
        Catch ex As Exception
            ' Any error is swallowed after closing the connection, so GroupsText keeps whatever
            ' was built before the failure.
            mod_main.Conn.Close()
        End Try
    End Sub
    Public Sub fill_all_Emplos()
        ListView1.Items.Clear()
        ' The connection is opened outside the Try, so the Finally only runs once the open has
        ' succeeded.
        mod_main.Conn.Open()
        Try
            Dim SQL As String = String.Empty
            ' One parameter feeds all four LIKE clauses; empty search text gives '%%', which
            ' matches every row where at least one of these columns is non-null.
            SQL = "SELECT * from EmploMain where GID like '%' + @Search + '%'  or ArName like '%' + @Search + '%' " &
                    " or EOrgArName like '%' + @Search + '%'   or CostCenterName like '%' + @Search + '%' "

            Dim cmd As New SqlClient.SqlCommand(SQL, mod_main.Conn)
            cmd.Parameters.AddWithValue("@Search", s1.Text)
            Dim da As New SqlClient.SqlDataAdapter(cmd)
            Dim ds As New DataSet
            da.Fill(ds, "Table")
            Dim myrow As Integer = 0


            For myrow = 0 To ds.Tables(0).Rows.Count - 1
                ' Six cells: the first becomes the item text, and the rest become subitems in
                ' column order.
                Dim row(5) As String
                row(0) = ds.Tables(0).Rows(myrow)("Emplo_oto").ToString
                row(1) = ds.Tables(0).Rows(myrow)("GID").ToString
                row(2) = ds.Tables(0).Rows(myrow)("ArName").ToString
                row(3) = ds.Tables(0).Rows(myrow)("EOrgID").ToString
                row(4) = ds.Tables(0).Rows(myrow)("EOrgArName").ToString
                row(5) = ds.Tables(0).Rows(myrow)("CostCenterName").ToString

                Dim lvt As New ListViewItem(row)
                ListView1.Items.Add(lvt)
            Next
        Finally
            mod_main.Conn.Close()
        End Try
    End Sub
    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        Me.Close()
    End Sub
    Private Sub s1_TextChanged(sender As Object, e As EventArgs) Handles s1.TextChanged
        ' The full query runs again on each keystroke.
        Call fill_all_Emplos()
    End Sub
    Private Sub ListView1_DoubleClick_1(sender As Object, e As EventArgs) Handles ListView1.DoubleClick
        ' Closing with OK tells whoever showed the dialog that a row was chosen.
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub
    Private Sub ListView1_KeyPress(sender As Object, e As KeyPressEventArgs) Handles ListView1.KeyPress
        ' Chr(13) is Enter, which gives the same result as a double-click.
        If e.KeyChar = Chr(13) Then
            Me.DialogResult = Windows.Forms.DialogResult.OK
            Me.Close()
        End If
    End Sub
    Private Sub s1_KeyDown(sender As Object, e As KeyEventArgs) Handles s1.KeyDown
        If e.KeyCode = Keys.Down Then
            If ListView1.Items.Count > 0 Then
                ListView1.Focus()
                ' Selecting and focusing the first item lets the list's own arrow-key navigation
                ' continue from it.
                ListView1.Items(0).Selected = True
                ListView1.Items(0).Focused = True
            End If
        End If
    End Sub
    Private Sub ListView1_KeyDown(sender As Object, e As KeyEventArgs) Handles ListView1.KeyDown
        If e.KeyCode = Keys.Up Then
            ' Up only returns to the search box from the top row, and selecting all its text lets
            ' new typing replace the old search.
            If ListView1.FocusedItem IsNot Nothing AndAlso ListView1.FocusedItem.Index = 0 Then
                Call s1.Focus()
                Call s1.SelectAll()
            End If
        End If
    End Sub

End Class
