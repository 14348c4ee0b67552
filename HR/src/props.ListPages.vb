' Maintains several lookup lists shown on the props form: document kinds, government spending,
' sanctions, requests, employee statuses, users, and a position tree plus an organisation tree.
' Selecting a list row copies its key into a textbox such as PropDocKind_oto or Request_ID, and
' the edit and delete buttons read only that textbox, not the list itself. Edits open a child
' form: its mode goes in through hala/hala2 and the record query through a module-level SQLstr_*
' string. Every database step opens and closes the shared Conn itself, so Conn must be closed
' whenever one of these methods starts. After a change, the matching fill_* method reloads the
' list.
Imports DevExpress.XtraTreeList
Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports System.Reflection.Emit
Partial Public Class props
    Inherits Form

    ''' <summary>
    ''' Opens the document-kind editor in edit mode for the key held in PropDocKind_oto. Nothing is
    ''' opened when no row has been selected.
    ''' </summary>
    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        If String.IsNullOrEmpty(PropDocKind_oto.Text) Then
            msgbox_f0("يرجى اختيار مجموعة للتعديل عليها ")
        Else
            Dim OBJ016 As New PropsDocsKind
            OBJ016.hala.Text = ("edit")
            OBJ016.hala2.Text = ("تعديل")
            OBJ016.Show()
            ' The key is quote-doubled by QuoteLiteral before it is spliced into the query.
            ' SQLstr_PropDocKind is assigned just before t_Open_PropDocKind is called, so the open
            ' runs with this selection's key.
            SQLstr_PropDocKind = "SELECT * FROM PropDocKind WHERE oto='" & QuoteLiteral(PropDocKind_oto.Text) & "'"
            OBJ016.t_Open_PropDocKind()
        End If
    End Sub

    ''' <summary>
    ''' Deletes the selected document kind after a Yes on the confirmation dialog, then reloads
    ''' ListDoc.
    ''' </summary>
    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click

        Dim DeleteStr As String
        If String.IsNullOrEmpty(PropDocKind_oto.Text) Then
            msgbox_f0("يرجى اختيار مجموعة للحذف ")
            Exit Sub
        End If
        msgbox_30("هل أنت متأكد من هذا الإجراء")
        ' msgbox_30 shows the question, and the answer is read back from msgbox_3.DialogResult.
        ' Only Yes continues.
        If msgbox_3.DialogResult = DialogResult.Yes Then
            Try
                Dim SDA As New SqlDataAdapter(DeleteStr, Conn)
                Dim cmd As New SqlCommand

                cmd.Connection = Conn
                cmd.CommandType = CommandType.Text
                cmd.CommandText = "DELETE FROM PropDocKind WHERE oto=@oto"
                cmd.Parameters.AddWithValue("@oto", PropDocKind_oto.Text)
                Conn.Open()
                ' n is the number of rows the DELETE removed.
                Dim n As Integer = cmd.ExecuteNonQuery()
                Conn.Close()
                ' An Integer used as a condition is True when it is non-zero. When n is 0, no row
                ' matched, so no message is shown and the list is not reloaded.
                If n Then
                    msgbox_save2n("تم حذف السجل الذي اخترته بجميع ملحقاته")
                    fill_ListDoc()
                End If
            Catch ex As Exception
                msgbox_f0("حدث خطأ غير معروف أثناء تخزين البيانات يرجى التدقيق والمحاوله مره أخرى ")
                ' Closing here matters because the exception may be raised while Conn is still
                ' open, and the next Conn.Open on the shared connection would then fail.
                Conn.Close()
            End Try
        End If

    End Sub
    ''' <summary>
    ''' Reloads ListDoc from every row of PropDocKind. Each row becomes one ListViewItem, with oto
    ''' in column 0 followed by DocID, DocName and DocAttDayes.
    ''' </summary>
    Public Sub fill_ListDoc()
        Dim n As Integer
        Try
            ' Clearing first stops rows from piling up when the list is refreshed after an edit or
            ' delete.
            ListDoc.Items.Clear()
            Conn.Open()
            Dim MySelectStr As String = String.Empty
            MySelectStr = "Select * from PropDocKind  "
            Dim SearchDataCmd As New System.Data.SqlClient.SqlCommand(MySelectStr, Conn)
            Dim SearchDataAdapter As New System.Data.SqlClient.SqlDataAdapter(SearchDataCmd)
            Dim SearchDataSet As New DataSet
            SearchDataSet.Clear()
            SearchDataAdapter.Fill(SearchDataSet, "Table1")
            For n = 0 To SearchDataSet.Tables(0).Rows.Count - 1
                ' The array has seven slots but only the first four are filled. Column 0 carries
                ' oto, which the selection handlers read back as the row key.
                Dim AddItemsListView(6) As String
                AddItemsListView(0) = SearchDataSet.Tables(0).Rows(n).Item("oto").ToString
                AddItemsListView(1) = SearchDataSet.Tables(0).Rows(n).Item("DocID").ToString
                AddItemsListView(2) = SearchDataSet.Tables(0).Rows(n).Item("DocName").ToString
                AddItemsListView(3) = SearchDataSet.Tables(0).Rows(n).Item("DocAttDayes").ToString
                Dim LvItem As New ListViewItem(AddItemsListView)
                ListDoc.Items.Add(LvItem)
                ListDoc.EndUpdate()
            Next
            Conn.Close()
        Catch ex As Exception
            msgbox_f0("حدث خطأ غير معروف أثناء تخزين البيانات يرجى التدقيق والمحاوله مره أخرى ")
            Conn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Copies the oto of the first selected spending row into PropGovSpending_oto. The edit and
    ''' delete buttons rely on that textbox.
    ''' </summary>
    Private Sub ListPropGovSpending_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListPropGovSpending.SelectedIndexChanged
        ' On Error Resume Next makes any failing statement in this handler be skipped silently
        ' rather than raised.
        On Error Resume Next
        If ListPropGovSpending.SelectedItems.Count > 0 Then
            PropGovSpending_oto.Text = ListPropGovSpending.SelectedItems(0).SubItems(0).Text
        End If
    End Sub
    ''' <summary>
    ''' Opens a new, empty spending form in "new" mode. maxid_PropGovID is called on it before Show.
    ''' </summary>
    Private Sub Button11_Click(sender As Object, e As EventArgs) Handles Button11.Click
        Dim OBJ14 As New PropGovSpending
        OBJ14.hala.Text = ("new")
        OBJ14.hala2.Text = ("جديد")
        OBJ14.maxid_PropGovID()
        OBJ14.Show()
        PropsSecurityGroups.Focus()
    End Sub
    ''' <summary>
    ''' Opens the spending editor in edit mode for the selected oto. The query string is set just
    ''' before t_Open_PropGovSpending is called, in the same order as the document-kind editor.
    ''' </summary>
    Private Sub Button10_Click(sender As Object, e As EventArgs) Handles Button10.Click
        If String.IsNullOrEmpty(PropGovSpending_oto.Text) Then
            msgbox_f0("يرجى اختيار مجموعة للتعديل عليها ")
        Else
            Dim OBJ14 As New PropGovSpending
            OBJ14.hala.Text = ("edit")
            OBJ14.hala2.Text = ("تعديل")
            OBJ14.Show()
            SQLstr_PropGovSpending = "SELECT * FROM PropGovSpending WHERE oto='" & QuoteLiteral(PropGovSpending_oto.Text) & "'"
            OBJ14.t_Open_PropGovSpending()
        End If
    End Sub

    ''' <summary>
    ''' Deletes the selected spending row after confirmation. Only when at least one row was
    ''' affected does it show the message and reload through fill_PropGovSpending.
    ''' </summary>
    Private Sub Button12_Click(sender As Object, e As EventArgs) Handles Button12.Click

        Dim DeleteStr As String
        If String.IsNullOrEmpty(PropGovSpending_oto.Text) Then
            msgbox_f0("يرجى اختيار مجموعة للحذف ")
            Exit Sub
        End If
        msgbox_30("هل أنت متأكد من هذا الإجراء")
        If msgbox_3.DialogResult = DialogResult.Yes Then
            Try
                Dim SDA As New SqlDataAdapter(DeleteStr, Conn)
                Dim cmd As New SqlCommand

                cmd.Connection = Conn
                cmd.CommandType = CommandType.Text
                cmd.CommandText = "DELETE FROM PropGovSpending WHERE oto=@oto"
                cmd.Parameters.AddWithValue("@oto", PropGovSpending_oto.Text)
                Conn.Open()
                Dim n As Integer = cmd.ExecuteNonQuery()
                Conn.Close()
                If n Then
                    msgbox_save2n("تم حذف السجل الذي اخترته بجميع ملحقاته")
                    fill_PropGovSpending()
                End If
            Catch ex As Exception
                msgbox_f0("حدث خطأ غير معروف أثناء تخزين البيانات يرجى التدقيق والمحاوله مره أخرى ")
                Conn.Close()
            End Try
        End If

    End Sub

    ''' <summary>
    ''' Loads the focused position from PropStructure into the edit boxes and switches hala2 to the
    ''' edit-mode label. Button13 later checks that label.
    ''' </summary>
    Private Sub TreeList2_FocusedNodeChanged(sender As Object, e As FocusedNodeChangedEventArgs) Handles TreeList2.FocusedNodeChanged
        ' With On Error Resume Next, a failure does not stop the handler. For example, if no row
        ' matches the key, Dr.Read returns False, the Dr.Item reads fail and are skipped, and the
        ' boxes other than PositionID keep their earlier values.
        On Error Resume Next
        ' The focused node's value in the KeyFieldName column is the PositionID used to look up
        ' the row.
        Dim id As Object = TreeList2.FocusedNode(TreeList2.KeyFieldName)
        Dim Stri As String = "SELECT  * FROM PropStructure  where PositionID= @PositionID"
        Dim cmd2 As New SqlCommand(Stri, Conn)
        cmd2.Parameters.AddWithValue("@PositionID", Convert.ToString(id))
        Conn.Open()
        Dim Dr As SqlDataReader = cmd2.ExecuteReader
        Dr.Read()
        PositionID.Text = id
        PositionPerID.Text = Dr.Item("PositionPerID").ToString
        PositionName.Text = Dr.Item("PositionName").ToString
        Degree.Text = Dr.Item("Degree").ToString
        Dr.Close()
        Conn.Close()
        hala2.Text = ("تعديل")
    End Sub

    ''' <summary>
    ''' Saves the position boxes: an INSERT when hala2 holds the new-mode label, an UPDATE when it
    ''' holds the edit-mode label. Any other hala2 text writes nothing.
    ''' </summary>
    Private Sub Button13_Click(sender As Object, e As EventArgs) Handles Button13.Click
        If String.IsNullOrEmpty(PositionName.Text) Then
            msgbox_f0("لا يمكن ترك اسم الموقع فارغ")
            Exit Sub
        End If
        ' Empty Degree and PositionPerID are replaced with "0" so that the Int parameters below
        ' receive a number. A PositionPerID of 0 is what Tool2 gives to a top-level position.
        If String.IsNullOrEmpty(Degree.Text) Then Degree.Text = "0"
        If String.IsNullOrEmpty(PositionPerID.Text) Then PositionPerID.Text = "0"


        Try
            Select Case hala2.Text
                Case ("جديد")
                    ' The new ID is one more than the current maximum. For example, if Dmax2022
                    ' returns 7, the new position gets 8; NZ is applied to the lookup before
                    ' adding 1.
                    PositionID.Text = NZ(Dmax2022("PositionID", "PropStructure")) + 1
                    Dim str As String = "INSERT INTO PropStructure (PositionID,PositionPerID,PositionName,Degree) 
                                values 
                                   (@PositionID,@PositionPerID,@PositionName,@Degree)"
                    Dim cmd As New SqlCommand(str, Conn)
                    ' Closes the shared connection if an earlier call left it open, because
                    ' opening an already open SqlConnection raises an error.
                    If Conn.State = ConnectionState.Open Then Conn.Close()
                    Conn.Open()
                    ' The parameter values are text assigned to Int and NVarChar parameters. They
                    ' are converted when the command runs, and a non-numeric PositionPerID ends up
                    ' in the Catch block.
                    cmd.Parameters.Add("@PositionID", SqlDbType.Int).Value = PositionID.Text
                    cmd.Parameters.Add("@PositionPerID", SqlDbType.Int).Value = PositionPerID.Text
                    cmd.Parameters.Add("@PositionName", SqlDbType.NVarChar).Value = PositionName.Text
                    cmd.Parameters.Add("@Degree", SqlDbType.NVarChar).Value = Degree.Text
                    cmd.ExecuteNonQuery()
                    Conn.Close()
                    msgbox_save2n("تم الحفظ بنجاح..")
                Case ("تعديل")
                    Dim str As String = "UPDATE PropStructure SET PositionPerID=@PositionPerID,PositionName=@PositionName,Degree=@Degree WHERE PositionID=@PositionID "
                    Dim cmd As New SqlCommand(str, Conn)
                    cmd.Parameters.Add("@PositionID", SqlDbType.Int).Value = PositionID.Text
                    cmd.Parameters.Add("@PositionPerID", SqlDbType.Int).Value = PositionPerID.Text
                    cmd.Parameters.Add("@PositionName", SqlDbType.NVarChar).Value = PositionName.Text
                    cmd.Parameters.Add("@Degree", SqlDbType.Int).Value = Degree.Text
                    Conn.Open()
                    Dim n As Integer = cmd.ExecuteNonQuery
                    Conn.Close()
                    ' n is the count of updated rows. When no position has that PositionID, n is 0
                    ' and no success message appears.
                    If n Then
                        msgbox_save2n("تم التحديث بنجاح..")
                    End If
            End Select
        Catch ex As Exception
            Conn.Close()
            ' Unlike the other handlers, this one shows the full exception text instead of the
            ' fixed error message.
            MsgBox(ex.ToString)
        End Try
        ' These steps sit after the Try, so they run even when saving failed: the mode returns to
        ' new, the boxes are cleared and the tree is reloaded.
        hala2.Text = ("جديد")
        tree2_text_clear()
        filltree2()
    End Sub
    ''' <summary>
    ''' Deletes the position in PositionID after two checks and a Yes on confirmation. It then
    ''' reloads the tree whether or not the delete succeeded.
    ''' </summary>
    Private Sub Button14_Click(sender As Object, e As EventArgs) Handles Button14.Click
        If String.IsNullOrEmpty(PositionID.Text) Then
            msgbox_f0("يجب اختيار موقع للحذف")
            Exit Sub
        Else
            ' Blocks the delete when any PropStructure row names this position as its parent in
            ' PositionPerID. The check treats any non-DBNull result from DLookup as a child being
            ' present.
            If Not IsDBNull(DLookup("PositionPerID", "PropStructure", "PositionPerID='" & QuoteLiteral(PositionID.Text) & "'")) Then
                msgbox_f0("لا يمكن حذف موقع يحتوي على مواقع فرعية")
                Exit Sub
            End If
        End If
        msgbox_30(" سيتم حذف الموقع ... هل أنت متأكد من هذا الإجراء")
        If msgbox_3.DialogResult = DialogResult.Yes Then
            Try
                Dim DeleteStr As String = ""
                Dim SDA As New SqlDataAdapter(DeleteStr, Conn)
                Dim cmd As New SqlCommand
                cmd.Connection = Conn
                cmd.CommandType = CommandType.Text
                cmd.CommandText = "DELETE FROM PropStructure WHERE PositionID=@PositionID"
                cmd.Parameters.AddWithValue("@PositionID", PositionID.Text)
                Conn.Open()
                Dim n As Integer = cmd.ExecuteNonQuery()
                Conn.Close()
                ' n greater than zero means the position row was removed. The message is skipped
                ' when nothing matched.
                If n Then
                    msgbox_save2n("تم حذف المجلدات التي اخترتها")
                End If
            Catch ex As Exception
                msgbox_f0("حدث خطأ غير معروف أثناء تخزين البيانات يرجى التدقيق والمحاوله مره أخرى ")
                Conn.Close()
            End Try
            filltree2()
        End If
    End Sub

    ''' <summary>
    ''' Does the same work as TreeList2_FocusedNodeChanged, but from the tool button, for the
    ''' currently focused node. Any failure is skipped in the same way.
    ''' </summary>
    Private Sub Tool1_Click(sender As Object, e As EventArgs) Handles Tool1.Click
        On Error Resume Next
        Dim id As Object = TreeList2.FocusedNode(TreeList2.KeyFieldName)
        Dim Stri As String = "SELECT  * FROM PropStructure  where PositionID= @PositionID"
        Dim cmd2 As New SqlCommand(Stri, Conn)
        cmd2.Parameters.AddWithValue("@PositionID", Convert.ToString(id))
        Conn.Open()
        Dim Dr As SqlDataReader = cmd2.ExecuteReader
        Dr.Read()
        PositionID.Text = id
        PositionPerID.Text = Dr.Item("PositionPerID").ToString
        PositionName.Text = Dr.Item("PositionName").ToString
        Degree.Text = Dr.Item("Degree").ToString
        Dr.Close()
        Conn.Close()
        hala2.Text = ("تعديل")
    End Sub

    ''' <summary>
    ''' Prepares a new top-level position: the next free PositionID and a parent of 0. It then
    ''' switches hala2 to the new-mode label so that Button13 inserts.
    ''' </summary>
    Private Sub Tool2_Click(sender As Object, e As EventArgs) Handles Tool2.Click
        On Error Resume Next

        PositionID.Text = NZ(Dmax2022("PositionID", "PropStructure")) + 1
        PositionPerID.Text = 0
        tree2_text_clear()
        PositionName.Focus()
        hala2.Text = ("جديد")
    End Sub

    ''' <summary>
    ''' Prepares a new child position under the focused node. The focused node's key becomes
    ''' PositionPerID, and PositionID is set to the maximum plus one.
    ''' </summary>
    Private Sub Tool3_Click(sender As Object, e As EventArgs) Handles Tool3.Click
        tree2_text_clear()
        ' The boxes are already cleared when there is no focused node. The handler stops before
        ' reading a key, so hala2 keeps its current mode.
        If TreeList2.FocusedNode Is Nothing Then Exit Sub
        Dim id As Object = TreeList2.FocusedNode(TreeList2.KeyFieldName)
        PositionID.Text = NZ(Dmax2022("PositionID", "PropStructure")) + 1
        PositionPerID.Text = id
        PositionName.Focus()
        hala2.Text = ("جديد")
    End Sub

    ''' <summary>
    ''' Doubles each single quote so the value can sit inside a quoted SQL literal. For example,
    ''' O'Neil becomes O''Neil, and Nothing becomes an empty string.
    ''' </summary>
    Private Shared Function QuoteLiteral(value As String) As String
        If value Is Nothing Then Return String.Empty
        Return value.Replace("'", "''")
    End Function

    ''' <summary>
    ''' Limits typing in Degree to digits, the decimal point and Backspace. Any other key, such as
    ''' "a", is marked Handled and never reaches the box.
    ''' </summary>
    Private Sub Degree_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Degree.KeyPress
        ' IsNumeric on a single character is true only for a digit. The point and Backspace are
        ' allowed through separately.
        If Not IsNumeric(e.KeyChar) AndAlso e.KeyChar <> ControlChars.Back AndAlso e.KeyChar <> "."c Then
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' The blank filter matches every sanction, because the query becomes LIKE '%%'.
    ''' </summary>
    Private Sub RadAll_Click(sender As Object, e As EventArgs) Handles RadAll.Click
        San_Type.Text = ""
        fill_PropSanctions()
    End Sub
    ''' <summary>
    ''' Rad1, Rad2 and Rad3 set the type codes SB, SO and ST, and fill_PropSanctions uses the code
    ''' as a LIKE filter.
    ''' </summary>
    Private Sub Rad1_Click(sender As Object, e As EventArgs) Handles Rad1.Click
        San_Type.Text = "SB"
        fill_PropSanctions()
    End Sub

    Private Sub Rad2_Click(sender As Object, e As EventArgs) Handles Rad2.Click
        San_Type.Text = "SO"
        fill_PropSanctions()
    End Sub

    Private Sub Rad3_Click(sender As Object, e As EventArgs) Handles Rad3.Click
        San_Type.Text = "ST"
        fill_PropSanctions()
    End Sub

    ''' <summary>
    ''' Button9 reloads the government-spending list. Button18 below reloads the sanctions list
    ''' using the current San_Type filter.
    ''' </summary>
    Private Sub Button9_Click(sender As Object, e As EventArgs) Handles Button9.Click
        fill_PropGovSpending()
    End Sub

    Private Sub Button18_Click(sender As Object, e As EventArgs) Handles Button18.Click
        fill_PropSanctions()
    End Sub
    ''' <summary>
    ''' Fills ListPropSanctions with the PropSanctions rows whose Stype contains San_Type.Text. Each
    ''' stored code is shown as a readable category name.
    ''' </summary>
    Public Sub fill_PropSanctions()
        Dim n As Integer
        Try
            ListPropSanctions.Items.Clear()
            Conn.Open()
            Dim MySelectStr As String = String.Empty
            ' The filter value is passed as a parameter and wrapped in % on the server. For
            ' example, San_Type "SO" becomes LIKE '%SO%'.
            MySelectStr = "Select * from PropSanctions  where Stype like '%' + @Stype + '%'"
            Dim SearchDataCmd As New System.Data.SqlClient.SqlCommand(MySelectStr, Conn)
            SearchDataCmd.Parameters.AddWithValue("@Stype", San_Type.Text)
            Dim SearchDataAdapter As New System.Data.SqlClient.SqlDataAdapter(SearchDataCmd)
            Dim SearchDataSet As New DataSet
            SearchDataSet.Clear()
            SearchDataAdapter.Fill(SearchDataSet, "Table1")
            For n = 0 To SearchDataSet.Tables(0).Rows.Count - 1
                Dim AddItemsListView(8) As String
                AddItemsListView(0) = SearchDataSet.Tables(0).Rows(n).Item("oto").ToString
                AddItemsListView(1) = SearchDataSet.Tables(0).Rows(n).Item("ID").ToString
                ' Only the codes SB, SO and ST have a label. Any other Stype leaves column 2 as
                ' Nothing.
                Select Case SearchDataSet.Tables(0).Rows(n).Item("Stype").ToString
                    Case ("SB") : AddItemsListView(2) = "مواعيد العمل"
                    Case ("SO") : AddItemsListView(2) = "تنظيم العمل"
                    Case ("ST") : AddItemsListView(2) = "سلوك العمل"
                End Select
                AddItemsListView(3) = SearchDataSet.Tables(0).Rows(n).Item("Sanctions").ToString
                AddItemsListView(4) = SearchDataSet.Tables(0).Rows(n).Item("Punishment1").ToString
                AddItemsListView(5) = SearchDataSet.Tables(0).Rows(n).Item("Punishment2").ToString
                AddItemsListView(6) = SearchDataSet.Tables(0).Rows(n).Item("Punishment3").ToString
                AddItemsListView(7) = SearchDataSet.Tables(0).Rows(n).Item("Punishment4").ToString
                AddItemsListView(8) = SearchDataSet.Tables(0).Rows(n).Item("ExtraPun").ToString
                Dim LvItem As New ListViewItem(AddItemsListView)
                ListPropSanctions.Items.Add(LvItem)
                ListPropSanctions.EndUpdate()
            Next
            Conn.Close()
        Catch ex As Exception
            msgbox_f0("حدث خطأ غير معروف أثناء تخزين البيانات يرجى التدقيق والمحاوله مره أخرى ")
            Conn.Close()
        End Try
    End Sub

    Private Sub Button28_Click(sender As Object, e As EventArgs) Handles Button28.Click
        fill_PropRequest()
    End Sub
    ''' <summary>
    ''' Fills ListPropRequest from every PropRequest row. Column 1 holds RequestID, column 2 the
    ''' request name and column 4 RequestLinkTable, and Button29 and Button31 read those columns
    ''' back.
    ''' </summary>
    Public Sub fill_PropRequest()
        Dim n As Integer
        Try
            ListPropRequest.Items.Clear()
            Conn.Open()
            Dim MySelectStr As String = String.Empty
            MySelectStr = "Select * from PropRequest  "
            Dim SearchDataCmd As New System.Data.SqlClient.SqlCommand(MySelectStr, Conn)
            Dim SearchDataAdapter As New System.Data.SqlClient.SqlDataAdapter(SearchDataCmd)
            Dim SearchDataSet As New DataSet
            SearchDataSet.Clear()
            SearchDataAdapter.Fill(SearchDataSet, "Table1")
            For n = 0 To SearchDataSet.Tables(0).Rows.Count - 1
                Dim AddItemsListView(6) As String
                AddItemsListView(0) = SearchDataSet.Tables(0).Rows(n).Item("oto").ToString
                AddItemsListView(1) = SearchDataSet.Tables(0).Rows(n).Item("RequestID").ToString
                AddItemsListView(2) = SearchDataSet.Tables(0).Rows(n).Item("RequestName").ToString
                AddItemsListView(3) = SearchDataSet.Tables(0).Rows(n).Item("RequestMemo").ToString
                AddItemsListView(4) = SearchDataSet.Tables(0).Rows(n).Item("RequestLinkTable").ToString
                Dim LvItem As New ListViewItem(AddItemsListView)
                ListPropRequest.Items.Add(LvItem)
                ListPropRequest.EndUpdate()
            Next
            Conn.Close()
        Catch ex As Exception
            msgbox_f0("حدث خطأ غير معروف أثناء تخزين البيانات يرجى التدقيق والمحاوله مره أخرى ")
            Conn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Blocks the user level held in GlobalVariables2.U_ULevel. Other users get the next RequestID
    ''' prepared on the PropRequestAdd form, which is shown modally. The list is reloaded only when
    ''' that dialog returns OK.
    ''' </summary>
    Private Sub Button30_Click(sender As Object, e As EventArgs) Handles Button30.Click
        If GlobalVariables2.U_ULevel = "مستخدم" Then
            msgbox_f0("عفوا يا سيد : " & My.Settings.user_in & "  ليس لديك صلاحية")
            Exit Sub
        End If
        PropRequestAdd.maxid_PropRequestID()
        If PropRequestAdd.ShowDialog = DialogResult.OK Then
            fill_PropRequest()
        End If
    End Sub

    ''' <summary>
    ''' Unlike the other lists, this one keeps RequestID from column 1, not oto, as the selected
    ''' key.
    ''' </summary>
    Private Sub ListPropRequest_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListPropRequest.SelectedIndexChanged
        On Error Resume Next
        If ListPropRequest.SelectedItems.Count > 0 Then
            Request_ID.Text = ListPropRequest.SelectedItems(0).SubItems(1).Text
        End If
    End Sub

    ''' <summary>
    ''' Opens PropRequestAdd in edit mode for the selected request. The user-level check is the same
    ''' as for adding.
    ''' </summary>
    Private Sub Button29_Click(sender As Object, e As EventArgs) Handles Button29.Click
        If GlobalVariables2.U_ULevel = "مستخدم" Then
            msgbox_f0("عفوا يا سيد : " & My.Settings.user_in & "  ليس لديك صلاحية")
            Exit Sub
        End If
        ' Both the stored key and a live selection are required, because Request_ID can keep an
        ' old value after the list is cleared and refilled.
        If String.IsNullOrEmpty(Request_ID.Text) OrElse ListPropRequest.SelectedItems.Count = 0 Then
            msgbox_f0("يرجى اختيار طلب للتعديل عليه ")
        Else
            PropRequestAdd.hala.Text = ("edit")
            PropRequestAdd.hala2.Text = ("تعديل ")
            PropRequestAdd.RequestID.Text = Request_ID.Text
            ' SQLstr_PropRequest is set before t_Open_PropRequest runs, and RequestID.Text is
            ' filled before that as well.
            SQLstr_PropRequest = "SELECT * FROM PropRequest WHERE RequestID='" & QuoteLiteral(Request_ID.Text) & "'"
            PropRequestAdd.t_Open_PropRequest()
            ' When the request name equals that one literal value, RequestName is disabled, so it
            ' cannot be renamed. Every other request stays editable.
            If ListPropRequest.SelectedItems(0).SubItems(2).Text = "توقيع جزاء" Then
                PropRequestAdd.RequestName.Enabled = False
            Else
                PropRequestAdd.RequestName.Enabled = True
            End If
            PropRequestAdd.Show()
        End If
    End Sub

    ''' <summary>
    ''' A request can be deleted only if the user level allows it, a row is selected, the name is
    ''' not the protected literal, and column 4 (RequestLinkTable) is blank after Trim. The delete
    ''' itself is left to dell_Request.
    ''' </summary>
    Private Sub Button31_Click(sender As Object, e As EventArgs) Handles Button31.Click
        If GlobalVariables2.U_ULevel = "مستخدم" Then
            msgbox_f0("عفوا يا سيد : " & My.Settings.user_in & "  ليس لديك صلاحية")
            Exit Sub
        End If
        If ListPropRequest.SelectedItems.Count = 0 Then
            msgbox_f0("يرجى اختيار طلب للحذف ")
            Exit Sub
        End If
        If ListPropRequest.SelectedItems(0).SubItems(2).Text = "توقيع جزاء" Then
            msgbox_f0("لا يمكن حذف هذا النوع من الطلبات")
            Exit Sub
        End If
        If Not String.IsNullOrEmpty(Trim(ListPropRequest.SelectedItems(0).SubItems(4).Text)) Then
            msgbox_f0("لا يمكن حذف هذا النوع من الطلبات")
            Exit Sub
        End If
        dell_Request()
    End Sub
    ''' <summary>
    ''' Deletes the Users row whose UserID equals a33.Text after a Yes on confirmation, then reloads
    ''' the user list.
    ''' </summary>
    Sub dell_u()
        Dim DeleteStr As String
        If String.IsNullOrEmpty(a33.Text) Then
            msgbox_f0("يرجى اختيار مستخدم للحذف ")
            Exit Sub
        End If
        msgbox_30("هل أنت متأكد من هذا الإجراء")
        If msgbox_3.DialogResult = DialogResult.Yes Then
            Try
                Dim SDA As New SqlDataAdapter(DeleteStr, Conn)
                Dim cmd As New SqlCommand

                cmd.Connection = Conn
                cmd.CommandType = CommandType.Text
                cmd.CommandText = "DELETE FROM Users WHERE UserID=@UserID"
                cmd.Parameters.AddWithValue("@UserID", a33.Text)
                Conn.Open()
                ' The affected-row count is not checked, so the success message and the reload
                ' follow even when no user matched.
                cmd.ExecuteNonQuery()
                Conn.Close()
                msgbox_save2n("تم حذف المستخدم الذي اخترته")
                users_list_fill()
            Catch ex As Exception
                msgbox_f0("حدث خطأ غير معروف أثناء تخزين البيانات يرجى التدقيق والمحاوله مره أخرى ")
                Conn.Close()
            End Try
        End If

    End Sub

    Private Sub Button33_Click(sender As Object, e As EventArgs) Handles Button33.Click
        sms_temp.ShowDialog()
    End Sub

    ''' <summary>
    ''' Clears the user search text first, so that users_list_fill reloads without that filter.
    ''' </summary>
    Private Sub Button54_Click(sender As Object, e As EventArgs) Handles Button54.Click
        sr_user.Text = ""
        users_list_fill()
    End Sub

    Private Sub Button34_Click_1(sender As Object, e As EventArgs) Handles Button34.Click
        fill_EmploStatus()
    End Sub

    ''' <summary>
    ''' Opens a new, empty employee-status form in "new" mode without loading a record.
    ''' </summary>
    Private Sub Button36_Click(sender As Object, e As EventArgs) Handles Button36.Click
        Dim OBJ21 As New PropsEmploStatus
        OBJ21.hala.Text = "new"
        OBJ21.hala2.Text = "جديد"
        OBJ21.Show()
        OBJ21.Focus()

    End Sub

    ''' <summary>
    ''' Opens the status editor for the selected oto. SQLstr_PropEmploStatus is set just before
    ''' t_Open_PropEmploStatus is called.
    ''' </summary>
    Private Sub Button35_Click_1(sender As Object, e As EventArgs) Handles Button35.Click
        If String.IsNullOrEmpty(EmploStatus_oto.Text) Then
            msgbox_f0("يرجى اختيار حالة للتعديل عليها ")
        Else
            Dim OBJ21 As New PropsEmploStatus
            OBJ21.hala.Text = ("edit")
            OBJ21.hala2.Text = ("تعديل")
            OBJ21.Show()
            SQLstr_PropEmploStatus = "SELECT * FROM EmploStatus WHERE oto='" & QuoteLiteral(EmploStatus_oto.Text) & "'"
            OBJ21.t_Open_PropEmploStatus()
        End If
    End Sub

    ''' <summary>
    ''' Deletes the selected EmploStatus row after a Yes on confirmation. The list is reloaded only
    ''' when a row was removed.
    ''' </summary>
    Private Sub Button39_Click(sender As Object, e As EventArgs) Handles Button39.Click
        Dim Str As String
        If String.IsNullOrEmpty(EmploStatus_oto.Text) Then
            msgbox_f0("يرجى اختيار مجموعة للحذف ")
            Exit Sub
        End If
        msgbox_30("هل أنت متأكد من هذا الإجراء")
        If msgbox_3.DialogResult = DialogResult.Yes Then
            Try
                Dim SDA As New SqlDataAdapter(Str, Conn)
                Dim cmd As New SqlCommand

                cmd.Connection = Conn
                cmd.CommandType = CommandType.Text
                cmd.CommandText = "DELETE FROM EmploStatus WHERE oto=@oto"
                cmd.Parameters.AddWithValue("@oto", EmploStatus_oto.Text)
                Conn.Open()
                Dim n As Integer = cmd.ExecuteNonQuery()
                Conn.Close()
                If n Then
                    msgbox_save2n("تم حذف الحالة التي اخترتها")
                    fill_EmploStatus()
                End If
            Catch ex As Exception
                msgbox_f0("حدث خطأ غير معروف أثناء تخزين البيانات يرجى التدقيق والمحاوله مره أخرى ")
                Conn.Close()
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Although the handler is named ListView1, it handles ListEmploStatus. It stores the selected
    ''' status's oto in EmploStatus_oto.
    ''' </summary>
    Private Sub ListView1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListEmploStatus.SelectedIndexChanged
        On Error Resume Next
        If ListEmploStatus.SelectedItems.Count > 0 Then
            EmploStatus_oto.Text = ListEmploStatus.SelectedItems(0).SubItems(0).Text
        End If
    End Sub

    Private Sub Button55_Click(sender As Object, e As EventArgs) Handles Button55.Click
        users_list_fill()
    End Sub
    ''' <summary>
    ''' Prepares a new top-level entry in the organisation tree: the next OrgID and a parent OrgPrID
    ''' of 0. hala is set to the new-mode label for that tree's save code.
    ''' </summary>
    Private Sub ToolStripMenuItem0_Click(sender As Object, e As EventArgs) Handles toolStripMenuItem0.Click
        On Error Resume Next
        ' And evaluates both sides, so access is refused only when the level matches the blocked
        ' value and u_h02 is False. When u_h02 is True, it overrides the level check.
        If GlobalVariables2.U_ULevel = "مستخدم" And u_h02 = False Then
            msgbox_f0("عفوا يا سيد : " & My.Settings.user_in & "  ليس لديك صلاحية")
            Exit Sub
        End If
        OrgID.Text = NZ(Dmax2022("OrgID", "OrganStructure")) + 1
        OrgPrID.Text = 0
        tree_text_clear()
        OrgArName.Focus()
        hala.Text = "جديد"
    End Sub
End Class
