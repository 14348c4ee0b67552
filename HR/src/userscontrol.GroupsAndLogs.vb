' Manages one user's security-group memberships and activity log on a Windows form, reading and
' writing SQL Server tables through the shared connection Conn. fill_Groups loads the
' UsersSecurityGroups rows for the form's UserID into ListGroup. The user edits that list, and
' Save_Groups writes it back by deleting the stored rows and then inserting one row per list item.
' fill_logs lists the logs rows for the user name, newest first. Each database method opens Conn
' itself and closes it after its work and in its Catch, so Conn must be closed when they are
' called.
Imports System.Data.SqlClient
Imports System.Runtime.CompilerServices
Imports System.IO.FileMode
Imports System.Security.Permissions
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraReports.Extensions
Imports DevExpress.Print
Imports DevExpress.XtraPrinting
Imports System.Drawing.Printing
Imports System.Drawing.Drawing2D
Imports System.Drawing.Imaging
Imports DevExpress.XtraRichEdit.Model

Partial Public Class userscontrol
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Writes only when Lis01 holds "1", which Button6 sets after removing items. The delete and
    ''' the inserts are separate statements, not one transaction. If an insert fails, the rows
    ''' already deleted stay deleted, and only the items inserted before the failure are stored.
    ''' </summary>
    Sub Save_Groups()
        Dim sql As String
        If Lis01.Text = "1" Then
            Try
                Dim da As New SqlDataAdapter(sql, Conn)
                Dim cm As New SqlCommand With {
                    .Connection = Conn,
                    .CommandType = CommandType.Text,
                    .CommandText = "DELETE FROM UsersSecurityGroups WHERE UserID=@UserID"
                }
                cm.Parameters.AddWithValue("@UserID", UserID.Text)
                Conn.Open()
                cm.ExecuteNonQuery()
                Conn.Close()

            Catch
                ' A failed delete is silently ignored, and the insert loop below still runs.
                Conn.Close()
            End Try
            Try
                ' When ListGroup is empty, the loop does nothing and the user ends up with no
                ' stored groups.
                For A = 0 To ListGroup.Items.Count - 1
                    Dim sPQuery As String = " INSERT INTO UsersSecurityGroups (UserID,SecurityGroupsID,SecurityGroupsName) VALUES (@UserID, @SecurityGroupsID,@SecurityGroupsName)"

                    Dim CMS1 As SqlCommand = New SqlCommand(sPQuery.ToString, Conn)

                    With CMS1
                        .Parameters.Add("@UserID", SqlDbType.Int).Value = UserID.Text
                        ' Val reads the leading number of the ID text, so "12abc" gives 12 and ""
                        ' gives 0.
                        .Parameters.Add("@SecurityGroupsID", SqlDbType.Int).Value = Val(ListGroup.Items(A).SubItems(0).Text)
                        .Parameters.Add("@SecurityGroupsName", SqlDbType.NVarChar).Value = ListGroup.Items(A).SubItems(1).Text
                        ' The connection is opened and closed around each single insert.
                        Conn.Open()

                        .ExecuteNonQuery()

                        Conn.Close()

                    End With
                Next A
            Catch ex As Exception
                msgbox_f0("حدث خطأ غير معروف أثناء تخزين البيانات يرجى التدقيق والمحاوله مره أخرى ")
                Conn.Close()
            End Try
        End If
    End Sub
    Private Sub userscontrol_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ComboBoxData_non3(FullName, "EmploMain", "ArName", "ArName")
        ComboBoxData_all(mos01, "Users", "UserName", "UserName")
        ' Clears the selection so that no user name is preselected after the list is filled.
        mos01.SelectedIndex = -1
    End Sub
    Sub maxid_UserID()
        Try

            ' CONVERT to INT makes MAX compare numerically; as text, "9" would rank above "10".
            ' With a stored maximum of 41, UserID becomes 42.
            Dim query = "SELECT max(CONVERT(INT, UserID)) as UserID FROM Users"
            Dim cmd As New SqlCommand(query, Conn)
            Conn.Open()
            Dim REAdeR = cmd.ExecuteReader()
            REAdeR.Read()

            UserID.Text = NZ(REAdeR("UserID")) + 1
            REAdeR.Close()
            Conn.Close()
        Catch ex As Exception

            ' On any error, UserID keeps its previous text.
            Conn.Close()
        End Try
    End Sub
    Private Sub Button1_Click_1(sender As Object, e As EventArgs) Handles Button1.Click
        If UserName.Text = My.Settings.user_in Then

        End If
        ' Disposing closes the form, which raises FormClosed below.
        Me.Dispose()
    End Sub
    Private Sub userscontrol_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        ' Every way of closing the form reports OK to the code that opened it.
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub
    Private Sub Button16_Click(sender As Object, e As EventArgs) Handles Button16.Click
        fill_logs()

    End Sub

    Sub fill_logs()
        Try
            ' Clearing first lets repeated clicks reload the list instead of appending duplicates.
            logs.Items.Clear()
            Dim dsm1 As DataSet = New DataSet
            Conn.Open()
            Dim return_Data_group As String = String.Empty
            return_Data_group = "Select * from logs  where user_name=@user_name ORDER BY date_time DESC "
            Dim tbl1 As SqlCommand = New SqlCommand(return_Data_group, Conn)
            tbl1.Parameters.AddWithValue("@user_name", UserName.Text)
            Dim ad1 As SqlDataAdapter = New SqlDataAdapter(tbl1)
            dsm1.Clear()
            ad1.Fill(dsm1, "Table1")
            Dim i As Integer = 0
            For i = 0 To dsm1.Tables(0).Rows.Count - 1
                ' The array has three slots; only the action name and the timestamp are filled,
                ' and these become the first two columns.
                Dim array_int As String() = New String(2) {}
                array_int(0) = dsm1.Tables(0).Rows(i)("m_name").ToString
                array_int(1) = dsm1.Tables(0).Rows(i)("date_time").ToString


                Dim corsh7 As ListViewItem = New ListViewItem(array_int)
                logs.Items.Add(corsh7)
                ' This repaints the list while a long log is loaded row by row.
                logs.Update()
            Next i
            Conn.Close()
        Catch ex As Exception
            msgbox_f0("حدث خطأ غير معروف أثناء تخزين البيانات يرجى التدقيق والمحاوله مره أخرى ")
            Conn.Close()
        End Try
    End Sub

    Sub fill_Groups()
        Try
            ' Clearing first makes each call a full reload from the database.
            ListGroup.Items.Clear()
            Conn.Open()
            Dim return_Data_group As String = String.Empty
            return_Data_group = "Select * from UsersSecurityGroups where UserID = @UserID"
            Dim cmd_group As SqlCommand = New SqlCommand(return_Data_group, Conn)
            cmd_group.Parameters.AddWithValue("@UserID", UserID.Text)
            Dim ad_group As SqlDataAdapter = New SqlDataAdapter(cmd_group)
            Dim data_table_Data_group As DataSet = New DataSet
            data_table_Data_group.Clear()
            ad_group.Fill(data_table_Data_group, "Table1")
            Dim i As Integer = 0
            For i = 0 To data_table_Data_group.Tables(0).Rows.Count - 1
                ' Only slots 0 and 1 are filled, with the ID and the name. Save_Groups reads them
                ' back from SubItems(0) and SubItems(1), so the two must keep these positions.
                Dim array_int As String() = New String(6) {}
                array_int(0) = data_table_Data_group.Tables(0).Rows(i)("SecurityGroupsID").ToString
                array_int(1) = data_table_Data_group.Tables(0).Rows(i)("SecurityGroupsName").ToString
                Dim corsh6 As ListViewItem = New ListViewItem(array_int)
                ListGroup.Items.Add(corsh6)
                ListGroup.EndUpdate()
            Next i

            Conn.Close()
        Catch ex As Exception
            msgbox_f0("حدث خطأ غير معروف أثناء تخزين البيانات يرجى التدقيق والمحاوله مره أخرى ")
            Conn.Close()
        End Try
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        ' Tkind is set before fill_all_acounts runs, so the value is already in place while that
        ' form fills its list.
        Defults_in.Tkind.Text = "UsreGroups"
        Defults_in.fill_all_acounts()
        Defults_in.Show()
    End Sub

    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        ' Removing a selected item marks the list as changed. Without Lis01 set to "1",
        ' Save_Groups writes nothing.
        For Each yItem As ListViewItem In ListGroup.SelectedItems
            ListGroup.Items.Remove(yItem)
            Lis01.Text = "1"
        Next
    End Sub
    Private Sub UserPositionName_Leave_1(sender As Object, e As EventArgs)
        ' Doubling each quote keeps a name such as O'Neil intact inside the SQL literal. A lookup
        ' result of "0" is treated as "not in the list" and keeps the focus on the field.
        Dim PN As String = NZ(DLookup("PositionID", "PropStructure", "PositionName='" & UserPositionName.Text.Replace("'", "''") & "'"))
        If Not String.IsNullOrEmpty(UserPositionName.Text) Then
            If PN.ToString = "0" Then
                MsgBox("يجب اختيار مجموعة من القائمة")
                UserPositionName.Focus()
                Exit Sub
            End If
        End If
        UserPositionID.Text = PN
    End Sub
    Private Sub FullName_Leave(sender As Object, e As EventArgs) Handles FullName.Leave
        ' Any error in the lookup is skipped, so leaving the field never raises an exception.
        On Error Resume Next

        Dim PN As String = NZ(DLookup("GID", "EmploMain", "ArName='" & FullName.Text.Replace("'", "''") & "'"))
        If Not String.IsNullOrEmpty(FullName.Text) Then
            If PN.ToString = "0" Then
                MsgBox("يجب اختيار مجموعة من القائمة")
                FullName.Focus()
            End If
        End If
    End Sub
    Private Sub FullName_SelectedIndexChanged(sender As Object, e As EventArgs) Handles FullName.SelectedIndexChanged
        On Error Resume Next
        ' The position ID and the position name come from two separate lookups on the same ArName,
        ' and both are taken from the selected employee's EmploMain row.
        UserPositionID.Text = NZ(DLookup("PositionID", "EmploMain", "ArName='" & FullName.Text.Replace("'", "''") & "'"))
        UserPositionName.Text = NZ(DLookup("PositionName", "EmploMain", "ArName='" & FullName.Text.Replace("'", "''") & "'"))
    End Sub

End Class
