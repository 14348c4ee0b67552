' A picker dialog that fills ListView1 with ID/Name rows from a query picked by Tkind.Text when
' the form loads. Double-clicking a row copies it into userscontrol.ListGroup, sets
' userscontrol.Lis01 to "1", removes the row here and closes with DialogResult OK. Only
' "UsreGroups" builds a query and copies a row. Tkind must be set before the form is shown.
Imports System.Data.SqlClient
Imports System.Drawing.Printing
Public Class Defults_in
    Private Sub all_acounts_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        fill_all_acounts()
    End Sub

    Sub fill_all_acounts()

        ListView1.Items.Clear()

        ' Opened before the Try, so Finally closes the connection whether or not the query fails.
        Conn.Open()
        Try

            Dim commandstr As String = String.Empty
            Dim ds As SqlDataAdapter
            Dim da As DataSet
            Dim cs As SqlCommand

            Dim i As Integer = 0
            Dim k As Integer = 0

            Select Case Tkind.Text
                Case "UsreGroups"
                    commandstr = "SELECT SecurityGroupsID as ID , SecurityGroupsName  as Name from EmploSecurityGroups "
                Case "empoappliction"

            End Select


            cs = New SqlClient.SqlCommand(commandstr, Conn)
            ds = New SqlDataAdapter(cs)
            da = New DataSet
            ds.Fill(da, "Table")

            For i = 0 To da.Tables(0).Rows.Count - 1

                Dim subitm(4) As String

                ' The query must alias its columns as ID and Name. Each row fills only the first
                ' two of the five slots.
                subitm(0) = da.Tables(0).Rows(i)("ID").ToString
                subitm(1) = da.Tables(0).Rows(i)("Name").ToString
                Dim itm As New ListViewItem(subitm)
                ListView1.Items.Add(itm)

            Next

        Finally
            Conn.Close()
        End Try
    End Sub
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Me.Close()

    End Sub

    Private Sub ListView1_DoubleClick_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListView1.DoubleClick
        DialogResult = Windows.Forms.DialogResult.OK
        ' Runs before Close so the selection is still there to copy.
        in_ac()
        Me.Close()

    End Sub

    Sub in_ac()

        Dim s As String
        If ListView1.SelectedItems.Count > 0 Then
            DialogResult = Windows.Forms.DialogResult.OK
            s = Tkind.Text
            Select Case s
                Case "UsreGroups"

                    Dim subitm(1) As String
                    subitm(0) = ListView1.SelectedItems(0).SubItems(0).Text

                    subitm(1) = ListView1.SelectedItems(0).SubItems(1).Text

                    Dim itm As New ListViewItem(subitm)
                    userscontrol.ListGroup.Items.Add(itm)
                    userscontrol.Lis01.Text = "1"

                Case "empoappliction"

            End Select


        End If
        ' Selected rows are removed even when Tkind matches no case.
        For Each eachitm As ListViewItem In ListView1.SelectedItems
            ListView1.Items.Remove(eachitm)
        Next

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        ' Stops with a no-permission message naming the user when the level equals this literal
        ' and u_c02 is False.
        If U_ULevel = "مستخدم" And (u_c02 = False) Then
            msgbox_f0("عفوا يا سيد :  " & My.Settings.user_in & "  ليس لديك صلاحية")
            Exit Sub
        End If

    End Sub


End Class
