' Backs the payroll, alert and linked-record tabs of the employee form. Loaders fill list views
' with rows whose EmploGID matches GID.Text. Selection handlers copy the chosen row's oto and ID
' into hidden text boxes, and the view, edit and delete buttons read those boxes. Each opener
' creates a child form, sets its hala/hala2 mode text, shows it, stores a SELECT by oto in a
' shared module-level string and then calls that form's open routine and lok_docs. Loaders and
' deletes share the form-wide Conn, each opening and closing it around its own work.
Imports System.Data.SqlClient
Imports System.Security.Cryptography
Imports System.Windows.Forms
Imports DevExpress.Utils
Imports DevExpress.Utils.About
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports DevExpress.XtraExport.Helpers
Imports DevExpress.XtraReports.UI
Imports HR.GlobalVariables2
Imports mod_main

Partial Public Class EmploFile
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Rebuilds ListPayroll with the approved payroll rows for the current employee, newest
    ''' PayrollID first. Year, month name and cost-center filters are added only when their search
    ''' box is non-empty. For the level "مستخدم" the call returns silently unless
    ''' U_EmploPayrollExplor is set, and any other level always loads. Conn must be closed on entry,
    ''' because opening an already open SqlConnection throws and lands in the Catch.
    ''' </summary>
    Sub fill_list_Payroll()
        If U_ULevel = "مستخدم" And Not U_EmploPayrollExplor = True Then
            Exit Sub
        End If
        Try
            ListPayroll.Items.Clear()
            Conn.Open()
            Dim cmd As SqlCommand
            Dim adapter As SqlDataAdapter
            Dim ds As DataSet


            Dim Y As String = String.Empty
            Y = "Select * from EmploPayroll  where  Aproved ='True' "
            Y = Y & " and EmploGID =@EmploGID"
            ' Each optional clause here has a matching AddWithValue below under the same
            ' condition, so the two blocks must change together. A clause without its parameter
            ' makes the query fail. For example, with only SearchYear filled, the text gets "and
            ' PayrollYear =@PayrollYear" and exactly one extra parameter.
            If Not String.IsNullOrEmpty(SearchYear.Text) Then
                Y = Y & " and PayrollYear =@PayrollYear"
            End If
            If Not String.IsNullOrEmpty(SearchMonth.Text) Then
                Y = Y & " and PayrollMonthName =@PayrollMonth"
            End If
            If Not String.IsNullOrEmpty(S_GropID.Text) Then
                Y = Y & " and PayrollCostCenterID =@PayrollCostCenterID"
            End If

            Y = Y & "  ORDER BY PayrollID DESC "

            cmd = New SqlCommand(Y, Conn)
            cmd.Parameters.AddWithValue("@EmploGID", GID.Text)
            If Not String.IsNullOrEmpty(SearchYear.Text) Then
                cmd.Parameters.AddWithValue("@PayrollYear", SearchYear.Text)
            End If
            If Not String.IsNullOrEmpty(SearchMonth.Text) Then
                cmd.Parameters.AddWithValue("@PayrollMonth", SearchMonth.Text)
            End If
            If Not String.IsNullOrEmpty(S_GropID.Text) Then
                cmd.Parameters.AddWithValue("@PayrollCostCenterID", S_GropID.Text)
            End If
            adapter = New SqlDataAdapter(cmd)
            ds = New DataSet
            ds.Clear()
            adapter.Fill(ds, "Table1")
            Dim x As Integer = 0
            ' Cell positions matter here, because ListPayroll_SelectedIndexChanged reads subitems
            ' 0 and 11 by index, so oto must stay in column 0 and PayrollID in cell 11, which no
            ' column shows.
            For x = 0 To ds.Tables(0).Rows.Count - 1
                Dim rowNew(11) As String
                rowNew(0) = ds.Tables(0).Rows(x).Item("oto").ToString
                rowNew(1) = ds.Tables(0).Rows(x).Item("EmploGID").ToString
                rowNew(2) = ds.Tables(0).Rows(x).Item("PayrollEmploSeq").ToString
                rowNew(3) = ds.Tables(0).Rows(x).Item("PayrollYear").ToString
                rowNew(4) = ds.Tables(0).Rows(x).Item("PayrollMonthName").ToString
                rowNew(5) = ds.Tables(0).Rows(x).Item("PayrollCostCenterName").ToString
                rowNew(6) = ds.Tables(0).Rows(x).Item("PayrollTotalSalary").ToString
                rowNew(7) = ds.Tables(0).Rows(x).Item("PayrollTotalAdds").ToString
                rowNew(8) = ds.Tables(0).Rows(x).Item("PayrollTotalCut").ToString
                rowNew(9) = ds.Tables(0).Rows(x).Item("PayrollNet").ToString
                rowNew(10) = ds.Tables(0).Rows(x).Item("PayrollMemo").ToString
                rowNew(11) = ds.Tables(0).Rows(x).Item("PayrollID").ToString
                Dim lsv As System.Windows.Forms.ListViewItem
                lsv = New ListViewItem(rowNew)
                ListPayroll.Items.Add(lsv)
                ListPayroll.EndUpdate()
            Next x
            Conn.Close()
        Catch ex As Exception
            Mod2.msgbox_f0("حدث خطأ غير معروف أثناء تخزين البيانات يرجى التدقيق والمحاوله مره أخرى ")
            Conn.Close()
        End Try

    End Sub

    Private Sub ListPayroll_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListPayroll.SelectedIndexChanged
        ' On Error Resume Next makes a bad subitem index fail quietly and leave the hidden boxes
        ' unchanged, with no message.
        On Error Resume Next
        If ListPayroll.SelectedItems.Count > 0 Then
            Payroll_oto.Text = Me.ListPayroll.SelectedItems(0).SubItems(0).Text
            Payroll_PayrollID.Text = Me.ListPayroll.SelectedItems(0).SubItems(11).Text
        End If
    End Sub

    Private Sub ListPCheckinout_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListPCheckinout.SelectedIndexChanged

    End Sub

    Private Sub ListView1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListAttention.SelectedIndexChanged
        On Error Resume Next
        ' Reads subitem 0 as oto and subitem 1 as AttentionID, which matches the first two cells
        ' fill_list_Attention writes.
        If ListAttention.SelectedItems.Count > 0 Then
            Attention_oto.Text = Me.ListAttention.SelectedItems(0).SubItems(0).Text
            Attention_AttentionID.Text = Me.ListAttention.SelectedItems(0).SubItems(1).Text
        End If
    End Sub

    Private Sub Button64_Click(sender As Object, e As EventArgs) Handles Button64.Click
        fill_list_Attention()
    End Sub

    Private Sub Button66_Click(sender As Object, e As EventArgs) Handles Button66.Click
        ' hala holding "new" means the employee has not been saved yet, so there is no stored GID
        ' for a child alert to point to.
        If hala.Text = "new" Then
            Mod2.msgbox_f0("لا يمكن إضافة بيانات فرعية قبل حفظ البيانات الرئيسية للموظف ، قم بالحفظ أولاً ثم أكمل الإدخالات ")
            Exit Sub
        End If
        ' Only the "مستخدم" level is checked against the add flag; any other level passes.
        If U_ULevel = "مستخدم" And Not U_EmploAttentionAdd = True Then
            Mod2.msgbox_f0("عفوا يا سيد : " & My.Settings.user_in & "  ليس لديك صلاحية")
            Exit Sub
        End If
        ' The new form gets its mode, employee GID and name first, and then the two maxid calls
        ' run before Show. lok_docs runs after Show.
        Dim frm_emploattention As HR.EmploAttention = New HR.EmploAttention
        frm_emploattention.hala.Text = "new"
        frm_emploattention.hala2.Text = "جديد"
        frm_emploattention.EmploGID.Text = GID.Text
        frm_emploattention.ArName.Text = ArName.Text
        frm_emploattention.maxid_AttentionID()
        frm_emploattention.maxid_AttentionEmploSeq()
        frm_emploattention.Show()
        frm_emploattention.lok_docs()
        frm_emploattention.Focus()
    End Sub

    Private Sub Button65_Click(sender As Object, e As EventArgs) Handles Button65.Click

        If U_ULevel = "مستخدم" And Not U_EmploAttentionEdit = True Then
            Mod2.msgbox_f0("عفوا يا سيد : " & My.Settings.user_in & "  ليس لديك صلاحية")
            Exit Sub
        End If

        ' Attention_oto is filled only by ListAttention's selection handler, so an empty box means
        ' no row has been picked since the form opened.
        If String.IsNullOrEmpty(Attention_oto.Text) Then
            Mod2.msgbox_f0("يرجى اختيار تنبيه للتعديل عليها ")
            Exit Sub
        End If

        Dim frm_EmploAttention As HR.EmploAttention = New HR.EmploAttention
        frm_EmploAttention.hala.Text = "edit"
        frm_EmploAttention.hala2.Text = "تعديل"

        frm_EmploAttention.Show()
        ' Single quotes are doubled so the value stays inside the SQL literal; for example O'X
        ' becomes O''X. The string sits in a shared variable and is set after Show and just before
        ' t_Open_EmploAttention is called. The same order repeats in every opener below.
        SQLstr_EmploAttention = "SELECT * FROM EmploAttention WHERE oto='" + Attention_oto.Text.Replace("'", "''") + "'"
        frm_EmploAttention.t_Open_EmploAttention()
        frm_EmploAttention.lok_docs()
    End Sub

    Private Sub Button67_Click(sender As Object, e As EventArgs) Handles Button67.Click
        Dim s As String

        If U_ULevel = "مستخدم" And Not U_EmploAttentionDell = True Then
            Mod2.msgbox_f0("عفوا يا سيد : " & My.Settings.user_in & "  ليس لديك صلاحية")
            Exit Sub
        End If

        If String.IsNullOrEmpty(Attention_oto.Text) Then
            Mod2.msgbox_f0("يرجى اختيار عهدة للحذف ")
            Exit Sub
        End If

        ' msgbox_30 shows the confirmation, and the answer is then read from
        ' msgbox_3.DialogResult. Anything other than Yes ends the delete with no change.
        Mod2.msgbox_30("هل أنت متأكد من هذا الإجراء")
        If msgbox_3.DialogResult <> Windows.Forms.DialogResult.Yes Then Exit Sub

        Try
            Dim adapter As SqlDataAdapter = New SqlDataAdapter(s, Conn)
            Dim cmd As SqlCommand = New SqlCommand
            cmd.Connection = Conn
            cmd.CommandType = CommandType.Text
            cmd.CommandText = "DELETE FROM EmploAttention WHERE oto=@oto"
            cmd.Parameters.AddWithValue("@oto", Attention_oto.Text)
            Conn.Open()
            ' ExecuteNonQuery returns the affected row count, which If treats as True when it is
            ' nonzero. When no row matched the oto, the linked documents are not deleted and the
            ' list is not refreshed.
            If cmd.ExecuteNonQuery Then
                ' Conn is closed before deeldocs and fill_list_Attention, because
                ' fill_list_Attention opens Conn itself and would fail if it were still open. The
                ' second Close below is harmless on a closed connection.
                Conn.Close()
                ' The linked documents are keyed by the "Attention" category and the record's
                ' AttentionID, not by its oto.
                deeldocs("Attention", Attention_AttentionID.Text)
                Mod2.msgbox_save2n("تم حذف السجل الذي اخترته بجميع ملحقاته")
                fill_list_Attention()
            End If
            Conn.Close()

        Catch ex As Exception
            Mod2.msgbox_f0("حدث خطأ غير معروف أثناء تخزين البيانات يرجى التدقيق والمحاوله مره أخرى ")
            Conn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Rebuilds ListAttention with every alert row for the current employee, with no approval
    ''' filter and no ORDER BY, so rows come in whatever order the server returns. It is gated by
    ''' U_EmploAttentionExplor for the "مستخدم" level.
    ''' </summary>
    Public Sub fill_list_Attention()
        If U_ULevel = "مستخدم" And Not U_EmploAttentionExplor = True Then
            Exit Sub
        End If
        Try
            ListAttention.Items.Clear()
            Conn.Open()
            Dim cmd As SqlCommand
            Dim adapter As SqlDataAdapter
            Dim ds As DataSet


            Dim Y As String = String.Empty
            Y = "Select * from EmploAttention  where "
            Y = Y & " EmploGID =@EmploGID"

            cmd = New SqlCommand(Y, Conn)
            cmd.Parameters.AddWithValue("@EmploGID", GID.Text)
            adapter = New SqlDataAdapter(cmd)
            ds = New DataSet
            ds.Clear()
            adapter.Fill(ds, "Table1")
            Dim x As Integer = 0
            For x = 0 To ds.Tables(0).Rows.Count - 1
                Dim rowNew(11) As String
                rowNew(0) = ds.Tables(0).Rows(x).Item("oto").ToString
                rowNew(1) = ds.Tables(0).Rows(x).Item("AttentionID").ToString
                rowNew(2) = ds.Tables(0).Rows(x).Item("AttentionEmploSeq").ToString
                rowNew(3) = ds.Tables(0).Rows(x).Item("AttentionType").ToString
                rowNew(4) = ds.Tables(0).Rows(x).Item("AttentionNum").ToString
                ' A NULL date reads as an empty string through ToString and is shown blank. Any
                ' other value is parsed with CDate and converted back to text in the current
                ' culture's date form, so an unparsable value throws and ends the whole load in
                ' the Catch.
                If String.IsNullOrEmpty(ds.Tables(0).Rows(x).Item("AttentionFromDate").ToString) Then
                    rowNew(5) = ds.Tables(0).Rows(x).Item("AttentionFromDate").ToString
                Else
                    rowNew(5) = CDate(ds.Tables(0).Rows(x).Item("AttentionFromDate").ToString)
                End If
                If String.IsNullOrEmpty(ds.Tables(0).Rows(x).Item("AttentionToDate").ToString) Then
                    rowNew(6) = ds.Tables(0).Rows(x).Item("AttentionToDate").ToString
                Else
                    rowNew(6) = CDate(ds.Tables(0).Rows(x).Item("AttentionToDate").ToString)
                End If
                ' Only the exact text "True" shows as "نعم"; False, NULL or any other value shows
                ' as "لا".
                If ds.Tables(0).Rows(x).Item("AttentionStop").ToString = "True" Then
                    rowNew(7) = "نعم"
                Else
                    rowNew(7) = "لا"
                End If
                rowNew(8) = ds.Tables(0).Rows(x).Item("AttentionMemo").ToString
                Dim lsv As System.Windows.Forms.ListViewItem
                lsv = New ListViewItem(rowNew)
                ListAttention.Items.Add(lsv)
                ListAttention.EndUpdate()
            Next x
            Conn.Close()
        Catch ex As Exception
            Mod2.msgbox_f0("حدث خطأ غير معروف أثناء تخزين البيانات يرجى التدقيق والمحاوله مره أخرى ")
            Conn.Close()
        End Try

    End Sub

    ''' <summary>
    ''' Resolves the typed group name to its SecurityGroupsID when focus leaves the box, doubling
    ''' quotes for the literal. A non-empty name whose lookup gives "0" is treated as not a listed
    ''' group: a message shows, focus returns and GropID is left unchanged.
    ''' </summary>
    Private Sub GropName_Leave(sender As Object, e As EventArgs) Handles GropName.Leave
        Dim EmploSecurityGroupsIDXX As String
        EmploSecurityGroupsIDXX = NZ(DLookup("SecurityGroupsID", "EmploSecurityGroups", "SecurityGroupsName='" & GropName.Text.Replace("'", "''") & "'"))
        If Not String.IsNullOrEmpty(GropName.Text) Then
            If EmploSecurityGroupsIDXX.ToString = "0" Then
                MsgBox("يجب اختيار مجموعة من القائمة")
                GropName.Focus()
                Exit Sub
            End If
        End If
        ' When GropName is empty, the check above is skipped and GropID still receives the lookup
        ' result.
        GropID.Text = EmploSecurityGroupsIDXX

    End Sub

    Private Sub Button58_Click(sender As Object, e As EventArgs) Handles Button58.Click

        ' Same saved-employee rule as adding an alert: payroll needs a stored GID first.
        If hala.Text = "new" Then
            Mod2.msgbox_f0("لا يمكن إضافة بيانات فرعية قبل حفظ البيانات الرئيسية للموظف ، قم بالحفظ أولاً ثم أكمل الإدخالات ")
            Exit Sub
        End If

        If U_ULevel = "مستخدم" And Not U_EmploPayrollAdd = True Then
            Mod2.msgbox_f0("عفوا يا سيد : " & My.Settings.user_in & "  ليس لديك صلاحية")
            Exit Sub
        End If
        ' Opens the payroll entry form as an MDI child of g_mainform, preset to this employee and
        ' the server's current period.
        Dim ADDPayroll As HR.ADDPayroll = New HR.ADDPayroll
        ADDPayroll.S_GID.Text = GID.Text
        ADDPayroll.MdiParent = g_mainform
        ' Year, month number and month name all come from ServerDate, the name in the current
        ' culture.
        ADDPayroll.S_Year.Text = Year(ServerDate)
        ADDPayroll.S_MonthID.Text = Month(ServerDate)
        ADDPayroll.S_MonthName.Text = ServerDate.ToString("MMMM")
        ADDPayroll.RadioButton4.Checked = True
        ' PerformClick runs RadioButton4's click handling as if the user had clicked it, after
        ' Checked has already been set.
        ADDPayroll.RadioButton4.PerformClick()
        ADDPayroll.Show()
        ADDPayroll.MdiParent = My.Forms.g_mainform
        ADDPayroll.Show()
        ' Button2 is clicked from code only after the form has been shown, so its handler runs on
        ' a visible form that already holds the GID and period set above.
        ADDPayroll.Button2.PerformClick()
        ADDPayroll.Focus()

    End Sub

    ''' <summary>
    ''' Opens the selected payroll in view mode. Viewing is gated by the Explor flag, and a message
    ''' shows if no payroll row has been selected.
    ''' </summary>
    Private Sub Button57_Click(sender As Object, e As EventArgs) Handles Button57.Click

        If U_ULevel = "مستخدم" And Not U_EmploPayrollExplor = True Then
            Mod2.msgbox_f0("عفوا يا سيد : " & My.Settings.user_in & "  ليس لديك صلاحية")
            Exit Sub
        End If

        If String.IsNullOrEmpty(Payroll_oto.Text) Then
            Mod2.msgbox_f0("يرجى اختيار راتب للاستعراض  ")
            Exit Sub
        End If

        Dim frm_Emplopayroll As HR.Emplopayrolls = New HR.Emplopayrolls
        frm_Emplopayroll.hala.Text = "view"
        frm_Emplopayroll.hala2.Text = "عرض"

        frm_Emplopayroll.Show()
        SQLstr_Emplopayroll = "SELECT * FROM EmploPayroll WHERE oto='" + Payroll_oto.Text.Replace("'", "''") + "'"
        frm_Emplopayroll.t_Open_Emplopayroll()
        frm_Emplopayroll.lok_docs()

    End Sub

    ''' <summary>
    ''' Deletes the selected payroll row after a permission check and confirmation, following the
    ''' same order as the alert delete above. Conn is closed before deeldocs and before
    ''' fill_list_Payroll reopens it.
    ''' </summary>
    Private Sub Button59_Click(sender As Object, e As EventArgs) Handles Button59.Click
        Dim s As String

        If U_ULevel = "مستخدم" And Not U_EmploPayrollDell = True Then
            Mod2.msgbox_f0("عفوا يا سيد : " & My.Settings.user_in & "  ليس لديك صلاحية")
            Exit Sub
        End If

        If String.IsNullOrEmpty(Payroll_oto.Text) Then
            Mod2.msgbox_f0("يرجى اختيار راتب شهر للحذف ")
            Exit Sub
        End If

        Mod2.msgbox_30("هل أنت متأكد من هذا الإجراء")
        If msgbox_3.DialogResult <> Windows.Forms.DialogResult.Yes Then Exit Sub

        Try
            Dim adapter As SqlDataAdapter = New SqlDataAdapter(s, Conn)
            Dim cmd As SqlCommand = New SqlCommand
            cmd.Connection = Conn
            cmd.CommandType = CommandType.Text
            cmd.CommandText = "DELETE FROM EmploPayroll WHERE oto=@oto"
            cmd.Parameters.AddWithValue("@oto", Payroll_oto.Text)
            Conn.Open()
            If cmd.ExecuteNonQuery Then
                Conn.Close()
                ' Documents are removed under the "Payroll" category using the PayrollID taken
                ' from hidden cell 11 of the list.
                deeldocs("Payroll", Payroll_PayrollID.Text)
                Mod2.msgbox_save2n("تم حذف السجل الذي اخترته بجميع ملحقاته")
                fill_list_Payroll()
            End If
            Conn.Close()

        Catch ex As Exception
            Mod2.msgbox_f0("حدث خطأ غير معروف أثناء تخزين البيانات يرجى التدقيق والمحاوله مره أخرى ")
            Conn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' This handler and the next have no Handles clause, so they run only if attached to an event
    ''' elsewhere.
    ''' </summary>
    Private Sub Button68_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub Button68_Click_1(sender As Object, e As EventArgs)
        NavP2.PageVisible = False
    End Sub

    ''' <summary>
    ''' Opens the contract in view mode using Contract_oto. Unlike the other double-click openers, a
    ''' denied user gets a message here instead of a silent exit.
    ''' </summary>
    Private Sub ListContract_DoubleClick(sender As Object, e As EventArgs) Handles ListContract.DoubleClick
        If U_ULevel = "مستخدم" And Not U_EmploContractsExplor = True Then
            Mod2.msgbox_f0("عفوا يا سيد : " & My.Settings.user_in & "  ليس لديك صلاحية")
            Exit Sub
        End If

        Dim frm_EmploContract As HR.EmploContracts = New HR.EmploContracts
        frm_EmploContract.hala.Text = "view"
        frm_EmploContract.hala2.Text = "عرض"

        frm_EmploContract.Show()
        SQLstr_EmploContract = "SELECT * FROM EmploContracts WHERE oto='" + Contract_oto.Text.Replace("'", "''") + "'"
        frm_EmploContract.t_Open_EmploContract()
        frm_EmploContract.lok_docs()

    End Sub


    ''' <summary>
    ''' A double-click opens the alert in view mode using the oto that the SelectedIndexChanged
    ''' handler stored. A denied "مستخدم" user gets no message.
    ''' </summary>
    Private Sub ListAttention_DoubleClick(sender As Object, e As EventArgs) Handles ListAttention.DoubleClick
        If U_ULevel = "مستخدم" And Not U_EmploAttentionExplor = True Then Exit Sub
        Dim frm_EmploAttention As HR.EmploAttention = New HR.EmploAttention
        frm_EmploAttention.hala.Text = "view"
        frm_EmploAttention.hala2.Text = "عرض"
        frm_EmploAttention.Show()
        SQLstr_EmploAttention = "SELECT * FROM EmploAttention WHERE oto='" + Attention_oto.Text.Replace("'", "''") + "'"
        frm_EmploAttention.t_Open_EmploAttention()
        frm_EmploAttention.lok_docs()
    End Sub

    ''' <summary>
    ''' The vacation, overtime, absence, custody, decision, reward, punishment, loan and
    ''' housing-payment openers below all follow one pattern. Each checks its own Explor flag, sets
    ''' mode "view", shows the form, stores a SELECT by its oto box and calls that form's open
    ''' routine and lok_docs.
    ''' </summary>
    Private Sub ListVacations_DoubleClick(sender As Object, e As EventArgs) Handles ListVacations.DoubleClick
        If U_ULevel = "مستخدم" And Not U_EmploVacationsExplor = True Then
            Exit Sub
        End If

        Dim frm_EmploVacations As HR.EmploVacations = New HR.EmploVacations
        frm_EmploVacations.hala.Text = "view"
        frm_EmploVacations.hala2.Text = "عرض"

        frm_EmploVacations.Show()
        SQLstr_EmploVacations = "SELECT * FROM EmploVacations WHERE oto='" + Vacation_oto.Text.Replace("'", "''") + "'"
        frm_EmploVacations.t_Open_EmploVacation()
        frm_EmploVacations.lok_docs()

    End Sub

    Private Sub ListOvertime_DoubleClick(sender As Object, e As EventArgs) Handles ListOvertime.DoubleClick
        If U_ULevel = "مستخدم" And Not U_EmploOvertimeExplor = True Then
            Exit Sub
        End If

        Dim frm_EmploOvertime As HR.EmploOvertime = New HR.EmploOvertime
        frm_EmploOvertime.hala.Text = "view"
        frm_EmploOvertime.hala2.Text = "عرض"

        frm_EmploOvertime.Show()
        SQLstr_EmploOvertime = "SELECT * FROM EmploOvertime WHERE oto='" + OvertimeID_oto.Text.Replace("'", "''") + "'"
        frm_EmploOvertime.t_Open_EmploOvertime()
        frm_EmploOvertime.lok_docs()

    End Sub

    Private Sub ListAbsence_DoubleClick(sender As Object, e As EventArgs) Handles ListAbsence.DoubleClick
        If U_ULevel = "مستخدم" And Not U_EmploAbsenceExplor = True Then
            Exit Sub
        End If

        Dim frm_EmploAbsence As HR.EmploAbsence = New HR.EmploAbsence
        frm_EmploAbsence.hala.Text = "view"
        frm_EmploAbsence.hala2.Text = "عرض"

        frm_EmploAbsence.Show()
        SQLstr_EmploAbsence = "SELECT * FROM EmploAbsence WHERE oto='" + Absence_oto.Text.Replace("'", "''") + "'"
        frm_EmploAbsence.t_Open_EmploAbsence()
        frm_EmploAbsence.lok_docs()

    End Sub

    Private Sub ListCustody_DoubleClick(sender As Object, e As EventArgs) Handles ListCustody.DoubleClick
        If U_ULevel = "مستخدم" And Not U_EmploCustodyExplor = True Then
            Exit Sub
        End If

        Dim frm_EmploCustody As HR.EmploCustody = New HR.EmploCustody
        frm_EmploCustody.hala.Text = "view"
        frm_EmploCustody.hala2.Text = "عرض"

        frm_EmploCustody.Show()
        SQLstr_EmploCustody = "SELECT * FROM EmploCustody WHERE oto='" + Custody_oto.Text.Replace("'", "''") + "'"
        frm_EmploCustody.t_Open_EmploCustody()
        frm_EmploCustody.lok_docs()

    End Sub

    ''' <summary>
    ''' hala is set to "view" while the caption text in hala2 says "تعديل", so any code keyed on
    ''' hala treats this form as view mode.
    ''' </summary>
    Private Sub ListDecision_DoubleClick(sender As Object, e As EventArgs) Handles ListDecision.DoubleClick
        If U_ULevel = "مستخدم" And Not U_EmploDecisionsExplor = True Then
            Exit Sub
        End If

        Dim frm_EmploDecisions As HR.EmploDecisions = New HR.EmploDecisions
        frm_EmploDecisions.hala.Text = "view"
        frm_EmploDecisions.hala2.Text = "تعديل"
        frm_EmploDecisions.Show()
        SQLstr_EmploDecisions = "SELECT * FROM EmploDecisions WHERE oto='" + Decision_oto.Text.Replace("'", "''") + "'"
        frm_EmploDecisions.t_Open_EmploDecisions()
        frm_EmploDecisions.lok_docs()

    End Sub

    Private Sub ListReward_DoubleClick(sender As Object, e As EventArgs) Handles ListReward.DoubleClick
        If U_ULevel = "مستخدم" And Not U_EmploRewardEplor = True Then
            Exit Sub
        End If

        Dim frm_EmploRewards As HR.EmploRewards = New HR.EmploRewards
        frm_EmploRewards.hala.Text = "view"
        frm_EmploRewards.hala2.Text = "عرض"

        frm_EmploRewards.Show()
        ' The query targets the EmploReward table, even though the form and shared variable are
        ' named EmploRewards.
        SQLstr_EmploRewards = "SELECT * FROM EmploReward WHERE oto='" + Reward_oto.Text.Replace("'", "''") + "'"
        frm_EmploRewards.t_Open_EmploReward()
        frm_EmploRewards.lok_docs()

    End Sub

    Private Sub ListPunishment_DoubleClick(sender As Object, e As EventArgs) Handles ListPunishment.DoubleClick
        If U_ULevel = "مستخدم" And Not U_EmploPunishmentExplor = True Then
            Exit Sub
        End If

        Dim frm_EmploPunishments As HR.EmploPunishments = New HR.EmploPunishments
        frm_EmploPunishments.hala.Text = "view"
        frm_EmploPunishments.hala2.Text = "عرض"

        frm_EmploPunishments.Show()
        SQLstr_EmploPunishment = "SELECT * FROM EmploPunishment WHERE oto='" + Punishment_oto.Text.Replace("'", "''") + "'"
        frm_EmploPunishments.t_Open_EmploPunishment()
        frm_EmploPunishments.lok_docs()

    End Sub

    Private Sub ListLoan_DoubleClick(sender As Object, e As EventArgs) Handles ListLoan.DoubleClick
        If U_ULevel = "مستخدم" And Not U_EmploLoansExplor = True Then
            Exit Sub
        End If

        Dim frm_EmploLoan As HR.EmploLoans = New HR.EmploLoans
        frm_EmploLoan.hala.Text = "view"
        frm_EmploLoan.hala2.Text = "عرض"
        frm_EmploLoan.Show()
        SQLstr_EmploLoan = "SELECT * FROM EmploLoans WHERE oto='" + Loan_oto.Text.Replace("'", "''") + "'"
        frm_EmploLoan.t_Open_EmploLoan()
        frm_EmploLoan.lok_docs()

    End Sub

    Private Sub ListPaymentHousing_DoubleClick(sender As Object, e As EventArgs) Handles ListPaymentHousing.DoubleClick
        If U_ULevel = "مستخدم" And Not U_EmploPaymentHousingExplor = True Then
            Exit Sub
        End If

        Dim frm_EmploPaymentHousing As HR.EmploPaymentHousing = New HR.EmploPaymentHousing
        frm_EmploPaymentHousing.hala.Text = "view"
        frm_EmploPaymentHousing.hala2.Text = "عرض"

        frm_EmploPaymentHousing.Show()
        SQLstr_EmploPaymentHousing = "SELECT * FROM EmploPaymentHousing WHERE oto='" + PaymentHousing_oto.Text.Replace("'", "''") + "'"
        frm_EmploPaymentHousing.t_Open_EmploPaymentHousing()
        frm_EmploPaymentHousing.lok_docs()

    End Sub

    ''' <summary>
    ''' Opens the payroll in view mode like Button57, but a denied user exits silently while an
    ''' empty selection still shows a message.
    ''' </summary>
    Private Sub ListPayroll_DoubleClick(sender As Object, e As EventArgs) Handles ListPayroll.DoubleClick
        If U_ULevel = "مستخدم" And Not U_EmploPayrollExplor = True Then
            Exit Sub
        End If

        If String.IsNullOrEmpty(Payroll_oto.Text) Then
            Mod2.msgbox_f0("يرجى اختيار راتب للتعديل عليها ")
            Exit Sub
        End If

        Dim frm_Emplopayroll As HR.Emplopayrolls = New HR.Emplopayrolls
        frm_Emplopayroll.hala.Text = "view"
        frm_Emplopayroll.hala2.Text = "عرض"


        frm_Emplopayroll.Show()
        SQLstr_Emplopayroll = "SELECT * FROM EmploPayroll WHERE oto='" + Payroll_oto.Text.Replace("'", "''") + "'"
        frm_Emplopayroll.t_Open_Emplopayroll()
        frm_Emplopayroll.lok_docs()

    End Sub


    ''' <summary>
    ''' Collects every ComboBox under the form through FindControlRecursive and sets SelectionLength
    ''' to 0, so no combo shows highlighted text. The list passed in is filled by the helper and
    ''' then looped over.
    ''' </summary>
    Public Sub ClearComboBoxHilight()
        Dim cbo As List(Of Control) = New List(Of Control)()
        For Each c As ComboBox In FindControlRecursive(cbo, Me, GetType(ComboBox))
            c.SelectionLength = 0
        Next
    End Sub

    Private Sub Button76_Click(sender As Object, e As EventArgs) Handles Button76.Click
        fill_GovSpending()
    End Sub

    ''' <summary>
    ''' Fills ListGovSpending from the V_BindSbend view for this employee and totals two amount
    ''' columns. The balance is spending minus binding. SqlDataAdapter.Fill opens and closes Conn by
    ''' itself when it is closed, so this loader does not open Conn.
    ''' </summary>
    Public Sub fill_GovSpending()
        ' The three totals are reset first and written only after the loop finishes. If a row
        ' fails partway, the boxes keep these zeros while the list keeps the rows added so far.
        TotalSpend.Text = 0
        TotalBind.Text = 0
        SpendBalance.Text = 0
        Dim cmd As SqlCommand
        Dim adapter As SqlDataAdapter
        Dim ds As DataSet

        Dim TS As Decimal = 0
        Dim TBD As Decimal = 0
        Dim RD As Decimal = 0
        Try
            ListGovSpending.Items.Clear()
            Dim Y As String = String.Empty
            Y = "SELECT *  FROM V_BindSbend "
            Y = Y & " WHERE EmploGID =@EmploGID"
            cmd = New SqlCommand(Y, Conn)
            cmd.Parameters.AddWithValue("@EmploGID", GID.Text)
            adapter = New SqlDataAdapter(cmd)
            ds = New DataSet()
            ds.Clear()
            adapter.Fill(ds, "Table1")
            Dim x As Integer = 0
            For x = 0 To ds.Tables(0).Rows.Count - 1
                Dim rowNew(13) As String
                rowNew(0) = ds.Tables(0).Rows(x).Item("GovSpendingIDSub").ToString
                rowNew(1) = ds.Tables(0).Rows(x).Item("GovSpendingIDMain").ToString
                rowNew(2) = ds.Tables(0).Rows(x).Item("CostCenterName").ToString
                ' MainDate is reached through late binding on an Object. A non-empty value must be
                ' a DateTime for ToShortDateString to work, and a NULL shows as blank.
                If Not String.IsNullOrEmpty(ds.Tables(0).Rows(x).Item("MainDate").ToString) Then
                    rowNew(3) = ds.Tables(0).Rows(x).Item("MainDate").ToShortDateString
                Else
                    rowNew(3) = ds.Tables(0).Rows(x).Item("MainDate").ToString
                End If

                rowNew(4) = ds.Tables(0).Rows(x).Item("GovName").ToString
                rowNew(5) = ds.Tables(0).Rows(x).Item("SpendingAmountM").ToString
                ' Val reads the leading number of the text and gives 0 for blank or non-numeric
                ' text, so a NULL amount adds nothing. For example, spends 500 and 300 with
                ' bindings 200 and 100 give TS 800, TBD 300 and balance 500.
                TS += Val(ds.Tables(0).Rows(x).Item("SpendingAmountM").ToString)

                rowNew(6) = ds.Tables(0).Rows(x).Item("BindAmounD").ToString
                TBD += Val(ds.Tables(0).Rows(x).Item("BindAmounD").ToString)

                rowNew(7) = ds.Tables(0).Rows(x).Item("GovSpendingMemoSub").ToString

                ' The balance is recomputed on every row, so after the loop it covers all rows.
                ' With no rows it stays 0.
                RD = TS - TBD
                Dim lsv As System.Windows.Forms.ListViewItem
                lsv = New ListViewItem(rowNew)
                ListGovSpending.Items.Add(lsv)
                ListGovSpending.EndUpdate()
            Next x
            TotalSpend.Text = TS
            TotalBind.Text = TBD
            SpendBalance.Text = RD
        Catch ex As Exception
            Mod2.msgbox_f0("حدث خطأ عند تحمي البيانات")
            Conn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Accepts only digits, Backspace and the period. Any other key is swallowed by setting
    ''' Handled, so letters never reach the box.
    ''' </summary>
    Private Sub NormalVacationTakenBefor_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles NormalVacationTakenBefor.KeyPress
        If Not IsNumeric(e.KeyChar) _
           AndAlso e.KeyChar <> ChrW(Keys.Back) _
           AndAlso e.KeyChar <> CChar(".") Then
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' An empty box becomes "0" on leaving, so later numeric reads of this field never see blank
    ''' text.
    ''' </summary>
    Private Sub NormalVacationTakenBefor_Leave(sender As Object, e As EventArgs) Handles NormalVacationTakenBefor.Leave
        If String.IsNullOrEmpty(NormalVacationTakenBefor.Text) Then
            NormalVacationTakenBefor.Text = "0"
        End If
    End Sub

    ''' <summary>
    ''' Stores the oto and VacationID of the selected ended-vacation row, taken from cells 0 and 1.
    ''' </summary>
    Private Sub ListView1_SelectedIndexChanged_1(sender As Object, e As EventArgs) Handles ListVacationsEnd.SelectedIndexChanged
        On Error Resume Next
        If ListVacationsEnd.SelectedItems.Count > 0 Then
            Vacation_otoEnd.Text = Me.ListVacationsEnd.SelectedItems(0).SubItems(0).Text
            Vacation_VacationIDEnd.Text = Me.ListVacationsEnd.SelectedItems(0).SubItems(1).Text
        End If
    End Sub

    ''' <summary>
    ''' Refreshes the ended-vacations list on demand by calling fill_list_VacationsEnd.
    ''' </summary>
    Private Sub Button68_Click_2(sender As Object, e As EventArgs) Handles Button68.Click
        fill_list_VacationsEnd()
    End Sub

    ''' <summary>
    ''' Does the same combo highlight clearing as ClearComboBoxHilight, but gathers the combos
    ''' through FindControlHilight. It has no Handles clause, so it runs only if wired to a timer
    ''' elsewhere.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs)
        Dim cbo As List(Of Control) = New List(Of Control)()
        For Each c As ComboBox In FindControlHilight(cbo, Me, GetType(ComboBox))
            c.SelectionLength = 0
        Next
    End Sub
End Class
