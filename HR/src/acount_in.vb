''' <summary>
''' A lookup dialog that lists OrganStructure rows whose OrgArName contains the text in s1, and
''' refills ListView1 on load and on every change to that text. Double-clicking a row or pressing
''' Enter in the list closes the form with DialogResult.OK, and the chosen row stays selected in
''' ListView1. The Down and Up arrows move focus between the search box and the first row of the
''' list.
''' </summary>
Public Class acount_in

    Private Sub all_acounts_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        fill_all_acounts()
        s1.Focus()
    End Sub
    Sub fill_all_acounts()
        ListView1.Items.Clear()
        Conn.Open()
        Try
            Dim sSQL As String = String.Empty
            Dim lvitm As ListViewItem
            sSQL = "SELECT * from OrganStructure where OrgArName like @OrgArName "
            Dim command As New SqlClient.SqlCommand(sSQL, Conn)
            ' Wrapping the text in % makes this a contains match, so "ab" becomes "%ab%". An empty
            ' s1 becomes "%%", which matches every row whose OrgArName is not null.
            command.Parameters.AddWithValue("@OrgArName", "%" & s1.Text & "%")
            Dim dt As New DataSet
            Dim da As New SqlClient.SqlDataAdapter(command)
            da.Fill(dt, "Table")

            Dim i As Integer = 0
            For i = 0 To dt.Tables(0).Rows.Count - 1

                ' Arr(4) has five slots but only four are filled, so the items' subitems run nom,
                ' OrgID, OrgArName, OrgFullPath.
                Dim Arr(4) As String
                Arr(0) = dt.Tables(0).Rows(i).Item("nom").ToString
                Arr(1) = dt.Tables(0).Rows(i).Item("OrgID").ToString
                Arr(2) = dt.Tables(0).Rows(i).Item("OrgArName").ToString
                Arr(3) = dt.Tables(0).Rows(i).Item("OrgFullPath").ToString
                lvitm = New ListViewItem(Arr)

                ListView1.Items.Add(lvitm)

            Next
        Finally
            ' Finally closes the shared connection even when the query or the fill throws.
            Conn.Close()
        End Try
    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        Me.Close()
    End Sub

    Private Sub s1_TextChanged(sender As Object, e As EventArgs) Handles s1.TextChanged
        fill_all_acounts()
    End Sub

    Private Sub ListView1_DoubleClick_1(sender As Object, e As EventArgs) Handles ListView1.DoubleClick
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub ListView1_KeyPress(sender As Object, e As KeyPressEventArgs) Handles ListView1.KeyPress
        ' ChrW(13) is the carriage return that the Enter key sends.
        If e.KeyChar = ChrW(13) Then
            Me.DialogResult = Windows.Forms.DialogResult.OK
            Me.Close()
        End If
    End Sub

    Private Sub s1_KeyDown(sender As Object, e As KeyEventArgs) Handles s1.KeyDown
        If e.KeyCode = Keys.Down Then
            ' This guard is needed because Items(0) would throw when the search returned no rows.
            If ListView1.Items.Count > 0 Then
                ListView1.Focus()
                ListView1.Items(0).Selected = True
                ListView1.Items(0).Focused = True
            End If
        End If
    End Sub

    Private Sub ListView1_KeyDown(sender As Object, e As KeyEventArgs) Handles ListView1.KeyDown
        If e.KeyCode = Keys.Up Then
            ' Up on the top row hands focus back to s1 and selects its text, so the next keystroke
            ' replaces the search.
            If ListView1.FocusedItem IsNot Nothing AndAlso ListView1.FocusedItem.Index = 0 Then
                s1.Focus()
                s1.SelectAll()
            End If
        End If
    End Sub

End Class
