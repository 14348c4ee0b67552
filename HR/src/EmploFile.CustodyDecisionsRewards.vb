' Manages the overtime, absence, custody, decision, punishment and reward tabs of the employee
' form. Buttons reload each list, open a child editor form to add or edit a record, or delete the
' selected record after a permission check and a Yes/No confirmation. Each list's
' SelectedIndexChanged handler copies the row's oto key and record ID into text boxes, and the
' edit and delete buttons read only those boxes, so a row must be selected first. Database work
' goes through the shared Conn connection, which the fill and delete methods open and close
' themselves. After a delete that removes a row, the attached documents are removed through
' deeldocs and the list is reloaded.
Imports System.Data.SqlClient

Partial Public Class EmploFile
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Deletes the selected overtime row. It stops early when an ordinary-level user lacks
    ''' U_EmploOvertimeDell or when no row has been picked in ListOvertime, and it proceeds only if
    ''' the user answers Yes to the confirmation.
    ''' </summary>
    Private Sub Button25_Click(sender As Object, e As EventArgs) Handles Button25.Click
        ' The permission flag is consulted only for the "مستخدم" level; any other U_ULevel value
        ' passes whatever the flag holds.
        If U_ULevel = "مستخدم" And U_EmploOvertimeDell = False Then
            msgbox_f0("عفوا يا سيد : " & My.Settings.user_in & "  ليس لديك صلاحية")
            Exit Sub
        End If
        ' OvertimeID_oto is filled by ListOvertime_SelectedIndexChanged, so it stays empty until a
        ' row has been selected.
        If String.IsNullOrEmpty(OvertimeID_oto.Text) Then
            msgbox_f0("يرجى اختيار إضافي للحذف ")
            Exit Sub
        End If
        ' msgbox_30 asks the question, and the answer is read afterwards from
        ' msgbox_3.DialogResult.
        msgbox_30("هل أنت متأكد من هذا الإجراء")
        If msgbox_3.DialogResult = Windows.Forms.DialogResult.Yes Then
            Try
                Dim sSQL As String
                Dim adp_deel_ As SqlDataAdapter
                Dim cmd_deel_ As SqlCommand
                adp_deel_ = New SqlDataAdapter(sSQL, Conn)
                cmd_deel_ = New SqlCommand
                cmd_deel_.Connection = Conn
                cmd_deel_.CommandType = CommandType.Text
                ' The row is matched by its oto key, which is passed as a parameter rather than
                ' concatenated into the SQL text.
                cmd_deel_.CommandText = "DELETE FROM EmploOvertime WHERE oto=@oto"
                cmd_deel_.Parameters.AddWithValue("@oto", OvertimeID_oto.Text)
                ' Conn is shared by the whole form, so it is opened here and closed on every path
                ' below, including the Catch.
                Conn.Open()

                ' ExecuteNonQuery returns the affected row count, which VB converts to Boolean: 0
                ' is False and skips the cleanup and reload, while any positive count is True. For
                ' example, deleting an oto that exists returns 1, so the block runs.
                If cmd_deel_.ExecuteNonQuery Then
                    ' Closed before the follow-up calls so that any of them can open Conn again.
                    Conn.Close()
                    ' Attachments are removed by category name plus the record ID in
                    ' Overtime_OvertimeID, not by oto. Both boxes are set together when a row is
                    ' selected.
                    deeldocs("Overtime", Overtime_OvertimeID.Text)
                    msgbox_save2n("تم حذف الإضافي الذي اخترته بجميع ملحقاته")
                    fill_list_Overtime()
                End If
                ' Reached on both paths. SqlConnection.Close does nothing on a connection that is
                ' already closed, so this second close raises no error.
                Conn.Close()
            Catch ex As Exception
                msgbox_f0("حدث خطأ غير معروف أثناء تخزين البيانات يرجى التدقيق والمحاوله مره أخرى ")
                Call Conn.Close()
                Exit Sub
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Absence counterpart of Button25_Click, with the same order of checks. It deletes from
    ''' EmploAbsence by oto, then calls deeldocs under "Absence" with Absence_AbsenceID and reloads
    ''' through fill_list_Absence.
    ''' </summary>
    Private Sub Button29_Click(sender As Object, e As EventArgs) Handles Button29.Click
        If U_ULevel = "مستخدم" And U_EmploAbsenceDell = False Then
            msgbox_f0("عفوا يا سيد : " & My.Settings.user_in & "  ليس لديك صلاحية")
            Exit Sub
        End If
        If String.IsNullOrEmpty(Absence_oto.Text) Then
            msgbox_f0("يرجى اختيار غياب للحذف ")
            Exit Sub
        End If
        msgbox_30("هل أنت متأكد من هذا الإجراء")
        If msgbox_3.DialogResult = Windows.Forms.DialogResult.Yes Then
            Try
                Dim sSQL As String
                Dim adp_deel_ As SqlDataAdapter
                Dim cmd_deel_ As SqlCommand
                adp_deel_ = New SqlDataAdapter(sSQL, Conn)
                cmd_deel_ = New SqlCommand
                cmd_deel_.Connection = Conn
                cmd_deel_.CommandType = CommandType.Text
                cmd_deel_.CommandText = "DELETE FROM EmploAbsence WHERE oto=@oto"
                cmd_deel_.Parameters.AddWithValue("@oto", Absence_oto.Text)
                Conn.Open()

                ' Cleanup and reload happen only when at least one row was deleted; a count of 0
                ' converts to False.
                If cmd_deel_.ExecuteNonQuery Then
                    Conn.Close()
                    deeldocs("Absence", Absence_AbsenceID.Text)
                    msgbox_save2n("تم حذف الغياب الذي اخترتها بجميع ملحقاته")
                    fill_list_Absence()
                End If
                Conn.Close()
            Catch ex As Exception
                msgbox_f0("حدث خطأ غير معروف أثناء تخزين البيانات يرجى التدقيق والمحاوله مره أخرى ")
                Call Conn.Close()
                Exit Sub
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Reloads the overtime list on demand.
    ''' </summary>
    Private Sub Button11_Click(sender As Object, e As EventArgs) Handles Button11.Click
        fill_list_Overtime()
    End Sub

    ''' <summary>
    ''' Reloads the absence list on demand.
    ''' </summary>
    Private Sub Button26_Click(sender As Object, e As EventArgs) Handles Button26.Click
        fill_list_Absence()
    End Sub

    ''' <summary>
    ''' Copies column 0 (oto) and column 1 (record ID) of the first selected row into the boxes the
    ''' delete button reads. When the selection becomes empty the boxes keep their last values, so a
    ''' later delete still targets the previously selected row.
    ''' </summary>
    Private Sub ListOvertime_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListOvertime.SelectedIndexChanged
        ' Errors, for example a row with fewer than two subitems, are skipped, which can leave the
        ' boxes unchanged or only partly updated.
        On Error Resume Next
        If ListOvertime.SelectedItems.Count > 0 Then
            OvertimeID_oto.Text = ListOvertime.SelectedItems.Item(0).SubItems(0).Text
            Overtime_OvertimeID.text = ListOvertime.SelectedItems.Item(0).SubItems(1).Text
        End If
    End Sub

    Private Sub ListAbsence_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListAbsence.SelectedIndexChanged
        On Error Resume Next
        If ListAbsence.SelectedItems.Count > 0 Then
            Absence_oto.Text = ListAbsence.SelectedItems.Item(0).SubItems(0).Text
            Absence_AbsenceID.text = ListAbsence.SelectedItems.Item(0).SubItems(1).Text
        End If
    End Sub

    Private Sub Button34_Click(sender As Object, e As EventArgs) Handles Button34.Click
        fill_list_Custody()
    End Sub

    ''' <summary>
    ''' Rebuilds ListCustody from the EmploCustody rows whose EmploGID equals GID.Text. An
    ''' ordinary-level user without U_EmploCustodyExplor gets no message, and the list keeps
    ''' whatever it already shows.
    ''' </summary>
    Sub fill_list_Custody()
        If U_ULevel = "مستخدم" And U_EmploCustodyExplor = False Then Exit Sub
        Try
            ' Cleared before the query, so an exception during loading leaves the list empty
            ' rather than showing the previous employee's rows.
            ListCustody.Items.Clear()
            ' Opened explicitly; SqlDataAdapter.Fill leaves an already open connection open, so it
            ' is closed after the loop.
            Conn.Open()
            Dim sSQL As String = String.Empty
            sSQL = "Select * from EmploCustody  where "
            sSQL += " EmploGID =@EmploGID"

            Dim cmd = New SqlCommand(sSQL, Conn)
            cmd.Parameters.AddWithValue("@EmploGID", GID.Text)
            Dim adp = New SqlDataAdapter(cmd)
            Dim ds = New DataSet()
            ds.Clear()
            adp.Fill(ds, "Table1")
            Dim i As Integer = 0
            ' Builds one ListViewItem per row with columns in a fixed order. The selection handler
            ' depends on column 0 being oto and column 1 being CustodyID.
            For i = 0 To ds.Tables(0).Rows.Count - 1
                ' Slots 0 through 11 are allocated; only 0 through 9 are assigned below.
                Dim itemsArray(11) As String
                itemsArray(0) = ds.Tables(0).Rows(i).Item("oto").ToString
                itemsArray(1) = ds.Tables(0).Rows(i).Item("CustodyID").ToString
                itemsArray(2) = ds.Tables(0).Rows(i).Item("CustodyEmploSeq").ToString
                ' A NULL date reads as an empty string and is shown empty. Otherwise CDate parses
                ' the text, and the Date is turned back into a string on assignment in the current
                ' culture's format.
                If String.IsNullOrEmpty(ds.Tables(0).Rows(i).Item("CustodyDate").ToString) Then
                    itemsArray(3) = ds.Tables(0).Rows(i).Item("CustodyDate").ToString
                Else
                    itemsArray(3) = CDate(ds.Tables(0).Rows(i).Item("CustodyDate").ToString)
                End If
                itemsArray(4) = ds.Tables(0).Rows(i).Item("CustodyKind").ToString
                itemsArray(5) = ds.Tables(0).Rows(i).Item("CustodyFromEmplo").ToString
                itemsArray(6) = ds.Tables(0).Rows(i).Item("CustodyCount").ToString
                itemsArray(7) = ds.Tables(0).Rows(i).Item("CustodyAmount").ToString
                ' A bit value renders as "True" or "False". Only "True" gets the first Arabic
                ' label; False and NULL (which gives empty text) both get the second.
                If ds.Tables(0).Rows(i).Item("CustodyOver").ToString = "True" Then
                    itemsArray(8) = "نعم"
                Else
                    itemsArray(8) = "لا"
                End If
                itemsArray(9) = ds.Tables(0).Rows(i).Item("CustodyMemo").ToString
                Dim lvitm As New ListViewItem(itemsArray)
                ListCustody.Items.Add(lvitm)
                ListCustody.EndUpdate()
            Next
            ' Closed only after every row has been added to the list.
            Conn.Close()
        Catch ex As Exception
            msgbox_f0("حدث خطأ غير معروف أثناء تخزين البيانات يرجى التدقيق والمحاوله مره أخرى ")
            Conn.Close()
            Exit Sub
        End Try
    End Sub

    ''' <summary>
    ''' Same pattern as fill_list_Custody, for EmploDecisions and gated by U_EmploDecisionsExplor.
    ''' The columns are oto, DecisionID, DecisionEmploSeq, the date (converted the same way),
    ''' DecisionAdmin, DecisionContent and DecisionMemo.
    ''' </summary>
    Sub fill_list_Decision()
        If U_ULevel = "مستخدم" And U_EmploDecisionsExplor = False Then Exit Sub
        Try
            ListDecision.Items.Clear()
            Conn.Open()
            Dim sSQL As String = String.Empty
            sSQL = "Select * from EmploDecisions  where "
            sSQL += " EmploGID =@EmploGID"

            Dim cmd = New SqlCommand(sSQL, Conn)
            cmd.Parameters.AddWithValue("@EmploGID", GID.Text)
            Dim adp = New SqlDataAdapter(cmd)
            Dim ds = New DataSet()
            ds.Clear()
            adp.Fill(ds, "Table1")
            Dim i As Integer = 0
            For i = 0 To ds.Tables(0).Rows.Count - 1
                Dim itemsArray(11) As String
                ' Column 0 must stay oto and column 1 DecisionID, because
                ' ListDecision_SelectedIndexChanged reads them by position.
                itemsArray(0) = ds.Tables(0).Rows(i).Item("oto").ToString
                itemsArray(1) = ds.Tables(0).Rows(i).Item("DecisionID").ToString
                itemsArray(2) = ds.Tables(0).Rows(i).Item("DecisionEmploSeq").ToString
                If String.IsNullOrEmpty(ds.Tables(0).Rows(i).Item("DecisionDate").ToString) Then
                    itemsArray(3) = ds.Tables(0).Rows(i).Item("DecisionDate").ToString
                Else
                    itemsArray(3) = CDate(ds.Tables(0).Rows(i).Item("DecisionDate").ToString)
                End If
                itemsArray(4) = ds.Tables(0).Rows(i).Item("DecisionAdmin").ToString
                itemsArray(5) = ds.Tables(0).Rows(i).Item("DecisionContent").ToString
                itemsArray(6) = ds.Tables(0).Rows(i).Item("DecisionMemo").ToString
                Dim lvitm As New ListViewItem(itemsArray)
                ListDecision.Items.Add(lvitm)
                ListDecision.EndUpdate()
            Next
            Conn.Close()
        Catch ex As Exception
            msgbox_f0("حدث خطأ غير معروف أثناء تخزين البيانات يرجى التدقيق والمحاوله مره أخرى ")
            Conn.Close()
            Exit Sub
        End Try
    End Sub

    ''' <summary>
    ''' Reloads the decisions list on demand.
    ''' </summary>
    Private Sub Button30_Click(sender As Object, e As EventArgs) Handles Button30.Click
        fill_list_Decision()
    End Sub

    ''' <summary>
    ''' Opens an EmploCustody editor in new mode for this employee. It is refused while this form's
    ''' hala.Text is "new", with a message to save the employee first, and then checked against
    ''' U_EmploCustodyAdd.
    ''' </summary>
    Private Sub Button36_Click(sender As Object, e As EventArgs) Handles Button36.Click
        If hala.Text = "new" Then
            msgbox_f0("لا يمكن إضافة بيانات فرعية قبل حفظ البيانات الرئيسية للموظف ، قم بالحفظ أولاً ثم أكمل الإدخالات ")
            Exit Sub
        End If
        If U_ULevel = "مستخدم" And U_EmploCustodyAdd = False Then
            msgbox_f0("عفوا يا سيد : " & My.Settings.user_in & "  ليس لديك صلاحية")
            Exit Sub
        End If
        ' The child form gets "new" in hala, an Arabic label in hala2, and this employee's GID and
        ' name. maxid_CustodyID and maxid_CustodyEmploSeq are called before Show, and lok_docs
        ' only after it.
        Dim f As New EmploCustody
        f.hala.Text = "new"
        f.hala2.Text = "جديد"
        f.EmploGID.Text = GID.Text
        f.ArName.Text = ArName.Text
        Call f.maxid_CustodyID()
        Call f.maxid_CustodyEmploSeq()
        f.Show()
        Call f.lok_docs()
        f.Focus()
    End Sub

    ''' <summary>
    ''' Opens EmploCustody in edit mode for the row last selected in ListCustody, after the edit
    ''' permission and selection checks.
    ''' </summary>
    Private Sub Button35_Click(sender As Object, e As EventArgs) Handles Button35.Click
        If U_ULevel = "مستخدم" And U_EmploCustodyEdit = False Then
            msgbox_f0("عفوا يا سيد : " & My.Settings.user_in & "  ليس لديك صلاحية")
            Exit Sub
        End If
        If String.IsNullOrEmpty(Custody_oto.Text) Then
            msgbox_f0("يرجى اختيار عهدة للتعديل عليها ")
            Exit Sub
        End If
        Dim f As New EmploCustody
        f.hala.Text = "edit"
        f.hala2.Text = "تعديل"
        f.Show()
        ' The form is shown first. Then the shared SQLstr_EmploCustody is set to select this oto,
        ' and t_Open_EmploCustody is called. Single quotes are doubled so a key such as 7'1
        ' becomes '7''1' inside the literal.
        SQLstr_EmploCustody = "SELECT * FROM EmploCustody WHERE oto='" & Custody_oto.Text.Replace("'", "''") & "'"
        f.t_Open_EmploCustody()
        f.lok_docs()
    End Sub

    ''' <summary>
    ''' Decisions counterpart of Button35_Click. It uses U_EmploDecisionsEdit, Decision_oto and the
    ''' shared SQLstr_EmploDecisions before calling t_Open_EmploDecisions.
    ''' </summary>
    Private Sub Button31_Click(sender As Object, e As EventArgs) Handles Button31.Click
        If U_ULevel = "مستخدم" And U_EmploDecisionsEdit = False Then
            msgbox_f0("عفوا يا سيد : " & My.Settings.user_in & "  ليس لديك صلاحية")
            Exit Sub
        End If
        If String.IsNullOrEmpty(Decision_oto.Text) Then
            msgbox_f0("يرجى اختيار قرار للتعديل عليه ")
            Exit Sub
        End If
        Dim f As New EmploDecisions
        f.hala.Text = "edit"
        f.hala2.Text = "تعديل"
        f.Show()
        SQLstr_EmploDecisions = "SELECT * FROM EmploDecisions WHERE oto='" & Decision_oto.Text.Replace("'", "''") & "'"
        f.t_Open_EmploDecisions()
        f.lok_docs()
    End Sub

    ''' <summary>
    ''' Deletes the selected custody row with the same checks, confirmation and row-count test as
    ''' the overtime delete, then removes its "Custody" documents by Custody_CustodyID.
    ''' </summary>
    Private Sub Button39_Click(sender As Object, e As EventArgs) Handles Button39.Click
        If U_ULevel = "مستخدم" And U_EmploCustodyDell = False Then
            msgbox_f0("عفوا يا سيد : " & My.Settings.user_in & "  ليس لديك صلاحية")
            Exit Sub
        End If
        If String.IsNullOrEmpty(Custody_oto.Text) Then
            msgbox_f0("يرجى اختيار عهدة للحذف ")
            Exit Sub
        End If
        msgbox_30("هل أنت متأكد من هذا الإجراء")
        If msgbox_3.DialogResult = Windows.Forms.DialogResult.Yes Then
            Try
                Dim sSQL As String
                Dim adp_deel_ As SqlDataAdapter
                Dim cmd_deel_ As SqlCommand
                adp_deel_ = New SqlDataAdapter(sSQL, Conn)
                cmd_deel_ = New SqlCommand
                cmd_deel_.Connection = Conn
                cmd_deel_.CommandType = CommandType.Text
                cmd_deel_.CommandText = "DELETE FROM EmploCustody WHERE oto=@oto"
                cmd_deel_.Parameters.AddWithValue("@oto", Custody_oto.Text)
                Conn.Open()

                If cmd_deel_.ExecuteNonQuery Then
                    ' fill_list_Custody calls Conn.Open itself, which throws on a connection that
                    ' is already open, so Conn must be closed here first.
                    Conn.Close()
                    deeldocs("Custody", Custody_CustodyID.Text)
                    msgbox_save2n("تم حذف السجل الذي اخترته بجميع ملحقاته")

                    fill_list_Custody()
                End If
                Conn.Close()
            Catch ex As Exception
                msgbox_f0("حدث خطأ غير معروف أثناء تخزين البيانات يرجى التدقيق والمحاوله مره أخرى ")
                Call Conn.Close()
                Exit Sub
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Deletes the selected decision row from EmploDecisions, then removes its "Decision" documents
    ''' by Decision_DecisionID and reloads the list.
    ''' </summary>
    Private Sub Button33_Click(sender As Object, e As EventArgs) Handles Button33.Click
        If U_ULevel = "مستخدم" And U_EmploDecisionsDell = False Then
            msgbox_f0("عفوا يا سيد : " & My.Settings.user_in & "  ليس لديك صلاحية")
            Exit Sub
        End If
        If String.IsNullOrEmpty(Decision_oto.Text) Then
            msgbox_f0("يرجى اختيار قرار للحذف ")
            Exit Sub
        End If
        msgbox_30("هل أنت متأكد من هذا الإجراء")
        If msgbox_3.DialogResult = Windows.Forms.DialogResult.Yes Then
            Try
                Dim sSQL As String
                Dim adp_deel_ As SqlDataAdapter
                Dim cmd_deel_ As SqlCommand
                adp_deel_ = New SqlDataAdapter(sSQL, Conn)
                cmd_deel_ = New SqlCommand
                cmd_deel_.Connection = Conn
                cmd_deel_.CommandType = CommandType.Text
                cmd_deel_.CommandText = "DELETE FROM EmploDecisions WHERE oto=@oto"
                cmd_deel_.Parameters.AddWithValue("@oto", Decision_oto.Text)
                Conn.Open()

                If cmd_deel_.ExecuteNonQuery Then
                    ' Must be closed before fill_list_Decision, which opens Conn again.
                    Conn.Close()

                    deeldocs("Decision", Decision_DecisionID.Text)
                    msgbox_save2n("تم حذف القرار الذي اخترته بجميع ملحقاته")

                    fill_list_Decision()
                End If
                Conn.Close()
            Catch ex As Exception
                msgbox_f0("حدث خطأ غير معروف أثناء تخزين البيانات يرجى التدقيق والمحاوله مره أخرى ")
                Call Conn.Close()
                Exit Sub
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Keeps Custody_oto and Custody_CustodyID in step with the selected row. Both are kept after
    ''' the selection is cleared.
    ''' </summary>
    Private Sub ListCustody_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListCustody.SelectedIndexChanged
        On Error Resume Next
        If ListCustody.SelectedItems.Count > 0 Then
            Custody_oto.Text = ListCustody.SelectedItems.Item(0).SubItems(0).Text
            Custody_CustodyID.text = ListCustody.SelectedItems.Item(0).SubItems(1).Text
        End If
    End Sub

    ''' <summary>
    ''' Same as the custody handler, for decisions; the values feed both Button31_Click and
    ''' Button33_Click.
    ''' </summary>
    Private Sub ListDecision_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListDecision.SelectedIndexChanged
        On Error Resume Next
        If ListDecision.SelectedItems.Count > 0 Then
            Decision_oto.Text = ListDecision.SelectedItems.Item(0).SubItems(0).Text
            Decision_DecisionID.text = ListDecision.SelectedItems.Item(0).SubItems(1).Text
        End If
    End Sub

    ''' <summary>
    ''' Opens an EmploDecisions editor in new mode. It has the same saved-employee and permission
    ''' checks as Button36_Click, with maxid_DecisionID and maxid_DecisionEmploSeq called before
    ''' Show.
    ''' </summary>
    Private Sub Button32_Click(sender As Object, e As EventArgs) Handles Button32.Click
        If hala.Text = "new" Then
            msgbox_f0("لا يمكن إضافة بيانات فرعية قبل حفظ البيانات الرئيسية للموظف ، قم بالحفظ أولاً ثم أكمل الإدخالات ")
            Exit Sub
        End If
        If U_ULevel = "مستخدم" And U_EmploDecisionsAdd = False Then
            msgbox_f0("عفوا يا سيد : " & My.Settings.user_in & "  ليس لديك صلاحية")
            Exit Sub
        End If
        Dim f As New EmploDecisions
        f.hala.Text = "new"
        f.hala2.Text = "جديد"
        f.EmploGID.Text = GID.Text
        f.ArName.Text = ArName.Text
        Call f.maxid_DecisionID()
        Call f.maxid_DecisionEmploSeq()
        f.Show()
        Call f.lok_docs()
        f.Focus()
    End Sub

    ''' <summary>
    ''' Fills Punishment_oto and Punishment_PunishmentID from columns 0 and 1, which Button45_Click
    ''' and Button47_Click read.
    ''' </summary>
    Private Sub ListPunishment_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListPunishment.SelectedIndexChanged
        On Error Resume Next
        If ListPunishment.SelectedItems.Count > 0 Then
            Punishment_oto.Text = ListPunishment.SelectedItems.Item(0).SubItems(0).Text
            Punishment_PunishmentID.text = ListPunishment.SelectedItems.Item(0).SubItems(1).Text
        End If
    End Sub

    ''' <summary>
    ''' Fills Reward_oto and Reward_RewardID from columns 0 and 1, which Button41_Click and
    ''' Button43_Click read.
    ''' </summary>
    Private Sub ListReward_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListReward.SelectedIndexChanged
        On Error Resume Next
        If ListReward.SelectedItems.Count > 0 Then
            Reward_oto.Text = ListReward.SelectedItems.Item(0).SubItems(0).Text
            Reward_RewardID.text = ListReward.SelectedItems.Item(0).SubItems(1).Text
        End If
    End Sub

    ''' <summary>
    ''' Opens an EmploPunishments editor in new mode for this employee. It is refused while
    ''' hala.Text is "new" or when U_EmploPunishmentAdd is False for an ordinary-level user.
    ''' </summary>
    Private Sub Button46_Click(sender As Object, e As EventArgs) Handles Button46.Click
        If hala.Text = "new" Then
            msgbox_f0("لا يمكن إضافة بيانات فرعية قبل حفظ البيانات الرئيسية للموظف ، قم بالحفظ أولاً ثم أكمل الإدخالات ")
            Exit Sub
        End If
        If U_ULevel = "مستخدم" And U_EmploPunishmentAdd = False Then
            msgbox_f0("عفوا يا سيد : " & My.Settings.user_in & "  ليس لديك صلاحية")
            Exit Sub
        End If
        Dim f As New EmploPunishments
        f.hala.Text = "new"
        f.hala2.Text = "جديد"
        f.EmploGID.Text = GID.Text
        f.ArName.Text = ArName.Text
        Call f.maxid_PunishmentID()
        Call f.maxid_PunishmentEmploSeq()
        f.Show()
        Call f.lok_docs()
        f.Focus()
    End Sub

    ''' <summary>
    ''' Opens an EmploRewards editor in new mode, following the same order as the other add buttons:
    ''' checks, mode, employee fields, the maxid_ calls, Show, then lok_docs.
    ''' </summary>
    Private Sub Button42_Click(sender As Object, e As EventArgs) Handles Button42.Click
        If hala.Text = "new" Then
            msgbox_f0("لا يمكن إضافة بيانات فرعية قبل حفظ البيانات الرئيسية للموظف ، قم بالحفظ أولاً ثم أكمل الإدخالات ")
            Exit Sub
        End If
        If U_ULevel = "مستخدم" And U_EmploRewardAdd = False Then
            msgbox_f0("عفوا يا سيد : " & My.Settings.user_in & "  ليس لديك صلاحية")
            Exit Sub
        End If
        Dim f As New EmploRewards
        f.hala.Text = "new"
        f.hala2.Text = "جديد"
        f.EmploGID.Text = GID.Text
        f.ArName.Text = ArName.Text
        Call f.maxid_RewardID()
        Call f.maxid_RewardEmploSeq()
        f.Show()
        Call f.lok_docs()
        f.Focus()
    End Sub

    ''' <summary>
    ''' Opens EmploPunishments in edit mode. The shared SQLstr_EmploPunishment selects the
    ''' EmploPunishment row by the quote-doubled oto before t_Open_EmploPunishment runs.
    ''' </summary>
    Private Sub Button45_Click(sender As Object, e As EventArgs) Handles Button45.Click
        If U_ULevel = "مستخدم" And U_EmploPunishmentEdit = False Then
            msgbox_f0("عفوا يا سيد : " & My.Settings.user_in & "  ليس لديك صلاحية")
            Exit Sub
        End If
        If String.IsNullOrEmpty(Punishment_oto.Text) Then
            msgbox_f0("يرجى اختيار عهدة للتعديل عليها ")
            Exit Sub
        End If
        Dim f As New EmploPunishments
        f.hala.Text = "edit"
        f.hala2.Text = "تعديل"
        f.Show()
        SQLstr_EmploPunishment = "SELECT * FROM EmploPunishment WHERE oto='" & Punishment_oto.Text.Replace("'", "''") & "'"
        f.t_Open_EmploPunishment()
        f.lok_docs()
    End Sub

    ''' <summary>
    ''' Opens EmploRewards in edit mode. The shared variable SQLstr_EmploRewards is set with a query
    ''' on the EmploReward table, then t_Open_EmploReward is called.
    ''' </summary>
    Private Sub Button41_Click(sender As Object, e As EventArgs) Handles Button41.Click
        If U_ULevel = "مستخدم" And U_EmploRewardEdit = False Then
            msgbox_f0("عفوا يا سيد : " & My.Settings.user_in & "  ليس لديك صلاحية")
            Exit Sub
        End If
        If String.IsNullOrEmpty(Reward_oto.Text) Then
            msgbox_f0("يرجى اختيار عهدة للتعديل عليها ")
            Exit Sub
        End If
        Dim f As New EmploRewards
        f.hala.Text = "edit"
        f.hala2.Text = "تعديل"
        f.Show()
        SQLstr_EmploRewards = "SELECT * FROM EmploReward WHERE oto='" & Reward_oto.Text.Replace("'", "''") & "'"
        f.t_Open_EmploReward()
        f.lok_docs()
    End Sub

    ''' <summary>
    ''' Deletes the selected punishment row from EmploPunishment, then removes its "Punishment"
    ''' documents by Punishment_PunishmentID and reloads through fill_list_Punishment.
    ''' </summary>
    Private Sub Button47_Click(sender As Object, e As EventArgs) Handles Button47.Click
        If U_ULevel = "مستخدم" And U_EmploPunishmentDell = False Then
            msgbox_f0("عفوا يا سيد : " & My.Settings.user_in & "  ليس لديك صلاحية")
            Exit Sub
        End If
        If String.IsNullOrEmpty(Punishment_oto.Text) Then
            msgbox_f0("يرجى اختيار عهدة للحذف ")
            Exit Sub
        End If
        msgbox_30("هل أنت متأكد من هذا الإجراء")
        If msgbox_3.DialogResult = Windows.Forms.DialogResult.Yes Then
            Try
                Dim sSQL As String
                Dim adp_deel_ As SqlDataAdapter
                Dim cmd_deel_ As SqlCommand
                adp_deel_ = New SqlDataAdapter(sSQL, Conn)
                cmd_deel_ = New SqlCommand
                cmd_deel_.Connection = Conn
                cmd_deel_.CommandType = CommandType.Text
                cmd_deel_.CommandText = "DELETE FROM EmploPunishment WHERE oto=@oto"
                cmd_deel_.Parameters.AddWithValue("@oto", Punishment_oto.Text)
                Conn.Open()

                ' The cleanup runs only when at least one row was removed; otherwise nothing
                ' happens beyond closing Conn.
                If cmd_deel_.ExecuteNonQuery Then
                    Conn.Close()
                    deeldocs("Punishment", Punishment_PunishmentID.Text)
                    msgbox_save2n("تم حذف السجل الذي اخترته بجميع ملحقاته")

                    fill_list_Punishment()
                End If
                Conn.Close()
            Catch ex As Exception
                msgbox_f0("حدث خطأ غير معروف أثناء تخزين البيانات يرجى التدقيق والمحاوله مره أخرى ")
                Call Conn.Close()
                Exit Sub
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Deletes the selected reward row from EmploReward, then removes its "Reward" documents by
    ''' Reward_RewardID and reloads through fill_list_Reward.
    ''' </summary>
    Private Sub Button43_Click(sender As Object, e As EventArgs) Handles Button43.Click
        If U_ULevel = "مستخدم" And U_EmploRewardDell = False Then
            msgbox_f0("عفوا يا سيد : " & My.Settings.user_in & "  ليس لديك صلاحية")
            Exit Sub
        End If
        If String.IsNullOrEmpty(Reward_oto.Text) Then
            msgbox_f0("يرجى اختيار عهدة للحذف ")
            Exit Sub
        End If
        msgbox_30("هل أنت متأكد من هذا الإجراء")
        If msgbox_3.DialogResult = Windows.Forms.DialogResult.Yes Then
            Try
                Dim sSQL As String
                Dim adp_deel_ As SqlDataAdapter
                Dim cmd_deel_ As SqlCommand
                adp_deel_ = New SqlDataAdapter(sSQL, Conn)
                cmd_deel_ = New SqlCommand
                cmd_deel_.Connection = Conn
                cmd_deel_.CommandType = CommandType.Text
                cmd_deel_.CommandText = "DELETE FROM EmploReward WHERE oto=@oto"
                cmd_deel_.Parameters.AddWithValue("@oto", Reward_oto.Text)
                Conn.Open()

                ' A count of 0, for example when another user has already removed the row, skips
                ' the document removal and the reload.
                If cmd_deel_.ExecuteNonQuery Then
                    Conn.Close()
                    deeldocs("Reward", Reward_RewardID.Text)
                    msgbox_save2n("تم حذف السجل الذي اخترته بجميع ملحقاته")

                    fill_list_Reward()
                End If
                Conn.Close()
            Catch ex As Exception
                msgbox_f0("حدث خطأ غير معروف أثناء تخزين البيانات يرجى التدقيق والمحاوله مره أخرى ")
                Call Conn.Close()
                Exit Sub
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Reloads the punishments list on demand.
    ''' </summary>
    Private Sub Button44_Click(sender As Object, e As EventArgs) Handles Button44.Click
        fill_list_Punishment()
    End Sub
End Class
