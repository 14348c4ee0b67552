Imports System.Data.SqlClient

Public Class Emplo_in
    Private Sub all_acounts_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load

    End Sub
    Sub fill_all_kinds()
        ListView1.Items.Clear()
        ' Closing first keeps Open from failing on a connection that was left open elsewhere.
        If Conn.State = ConnectionState.Open Then Conn.Close()
        Conn.Open()
        Try
            Dim sel As String = String.Empty
            ' A row matches when either GID or ArName contains the typed text.
            sel = "SELECT * from EmploMain where   GID like @s1 or ArName like @s1 "
            Dim cmd As SqlCommand = New SqlCommand(sel, Conn)
            ' Typing 12 gives the pattern %12%, which matches a GID such as A123; empty text
            ' matches every row.
            cmd.Parameters.AddWithValue("@s1", "%" + s1.Text + "%")
            Dim ad As SqlDataAdapter = New SqlDataAdapter(cmd)
            Dim ds As DataSet = New DataSet
            ad.Fill(ds, "Table")
            Dim i As Integer = 0

            For i = 0 To ds.Tables(0).Rows.Count - 1
                ' Items take five columns in this order, so ListView1's columns must follow it.
                Dim arr(4) As String
                arr(0) = ds.Tables(0).Rows(i)("Emplo_oto").ToString()
                arr(1) = ds.Tables(0).Rows(i)("GID").ToString()
                arr(2) = ds.Tables(0).Rows(i)("ArName").ToString()
                arr(3) = ds.Tables(0).Rows(i)("CostCenterID").ToString()
                arr(4) = ds.Tables(0).Rows(i)("CostCenterName").ToString()
                Dim lvi As ListViewItem = New ListViewItem(arr)
                ListView1.Items.Add(lvi)
            Next
        Finally
            ' Finally closes the shared connection even when the query or fill throws.
            Conn.Close()
        End Try

    End Sub


    Private Sub Button9_Click(sender As Object, e As EventArgs) Handles Button9.Click
        fill_all_kinds()
    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        Me.Close()
    End Sub
    Sub kind_in_in()

        ' Setting DialogResult closes a form shown with ShowDialog and returns OK to its caller.
        Me.DialogResult = DialogResult.OK
    End Sub

    Private Sub ListView1_DoubleClick(sender As Object, e As EventArgs) Handles ListView1.DoubleClick
        kind_in_in()
    End Sub

    Private Sub ListView1_KeyPress(sender As Object, e As KeyPressEventArgs) Handles ListView1.KeyPress
        ' Enter confirms the choice the same way a double click does.
        If e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Enter) Then
            kind_in_in()
        End If
    End Sub

    Private Sub k_kind2_SelectedIndexChanged(sender As Object, e As EventArgs)

        fill_all_kinds()
    End Sub

    Private Sub ListView1_KeyDown(sender As Object, e As KeyEventArgs) Handles ListView1.KeyDown
        ' Runtime errors in this handler are skipped silently.
        On Error Resume Next

        If e.KeyCode = Keys.Up Then
            ' Up on the first row returns focus to GovSpending's ArNameS box and closes this form,
            ' but only when f.Text is EmploGovSpendingMain.
            If ListView1.FocusedItem IsNot Nothing AndAlso ListView1.FocusedItem.Index = 0 Then
                Select Case f.Text
                    Case "EmploGovSpendingMain"
                        GovSpending.ArNameS.Focus()
                        GovSpending.ArNameS.SelectAll()
                        Me.Close()
                    Case Else
                        Exit Sub
                End Select

            End If
        End If

    End Sub

    ''' <summary>
    ''' Re-runs the search with the current text of s1.
    ''' </summary>
    Private Sub s_k_Figure_TextChanged(sender As Object, e As EventArgs)
        fill_all_kinds()
    End Sub
End Class
