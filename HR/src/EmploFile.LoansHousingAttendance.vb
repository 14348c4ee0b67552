' Loads and edits the saved employee's punishment, reward, loan, housing-payment and attendance
' records, and fills account fields on the employee form from an account picker. Each fill_list_*
' routine first checks a permission flag, then opens the shared Conn and queries one table
' filtered by the employee key in GID. It turns every row into a string array for a ListView and
' closes Conn on both success and failure. The loan and housing lists feed their selection
' handlers, which copy the row key and ID into text fields that the edit and delete buttons later
' read. Deletes close Conn before refreshing, because each fill routine opens Conn itself.
Imports System.Data.SqlClient
Partial Public Class EmploFile
    Inherits System.Windows.Forms.Form

    Public Sub fill_list_Punishment()
        ' The flag check applies only when U_ULevel equals this exact level value; any other level
        ' skips it and always loads, while a restricted user without the flag gets an unchanged
        ' list and no message.
        If U_ULevel = "مستخدم" And U_EmploPunishmentExplor = False Then Exit Sub  '// عزل هذا الجزء عن باقي الأجزاء \\'
        Try
            ListPunishment.Items.Clear()
            ' Conn is shared across the form and opened here per call, so it must be closed on
            ' entry; opening an already open SqlConnection throws, which lands in the Catch and
            ' shows the generic error.
            Conn.Open()
            Dim cmd As SqlCommand
            Dim adapter As SqlDataAdapter
            Dim Dset As DataSet
            Dim SQLstr As String = String.Empty
            SQLstr = "Select * from EmploPunishment  where "
            SQLstr = SQLstr & " EmploGID =@EmploGID"
            cmd = New SqlCommand(SQLstr, Conn)
            ' The filter value comes from the GID text box, so an empty GID yields a query that
            ' matches whatever rows carry an empty key, usually none.
            cmd.Parameters.AddWithValue("@EmploGID", GID.Text)
            adapter = New SqlDataAdapter(cmd)
            Dset = New DataSet()
            Dset.Clear()
            ' The adapter fills a fresh DataSet, so Tables(0) is always the result of this query
            ' and holds zero rows when the employee has no records.
            adapter.Fill(Dset, "Table1")
            Dim i As Integer = 0
            For i = 0 To Dset.Tables(0).Rows.Count - 1
                '     This is our new "ListViewItem".
                Dim n As String() = New String(11) {}
                ' Array indexes must match the ListView column order; index 0 carries the row key
                ' oto and index 1 the record ID.
                n(0) = Dset.Tables(0).Rows(i)("oto").ToString
                n(1) = Dset.Tables(0).Rows(i)("PunishmentID").ToString
                n(2) = Dset.Tables(0).Rows(i)("PunishmentEmploSeq").ToString
                ' A DBNull date turns into an empty string and is kept as is; anything else goes
                ' through CDate and back to text in the current culture, so a stored value with a
                ' midnight time part is shown as the date alone.
                If String.IsNullOrEmpty(Dset.Tables(0).Rows(i)("PunishmentDate").ToString) Then
                    n(3) = Dset.Tables(0).Rows(i)("PunishmentDate").ToString
                Else
                    n(3) = CStr(CDate(Dset.Tables(0).Rows(i)("PunishmentDate").ToString))
                End If
                n(4) = Dset.Tables(0).Rows(i)("PunishmentAmount").ToString
                If String.IsNullOrEmpty(Dset.Tables(0).Rows(i)("PunishmentApprovalDate").ToString) Then
                    n(5) = Dset.Tables(0).Rows(i)("PunishmentApprovalDate").ToString
                Else
                    n(5) = CStr(CDate(Dset.Tables(0).Rows(i)("PunishmentApprovalDate").ToString))
                End If
                n(6) = Dset.Tables(0).Rows(i)("PunishmentMemo").ToString

                Dim lvtm As New ListViewItem(n)
                ListPunishment.Items.Add(lvtm)
                ListPunishment.EndUpdate()
            Next
            Conn.Close()
        Catch ex As Exception
            ' Any failure, including a bad date in CDate, stops filling at that row, keeps the
            ' rows added so far and closes Conn.
            msgbox_f0("حدث خطأ غير معروف أثناء تخزين البيانات يرجى التدقيق والمحاوله مره أخرى ")
            Conn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Manual refresh for the reward list; it runs the same permission check as every other load.
    ''' </summary>
    Private Sub Button40_Click(sender As Object, e As EventArgs) Handles Button40.Click
        fill_list_Reward()
    End Sub

    Public Sub fill_list_Reward()
        If U_ULevel = "مستخدم" And U_EmploRewardEplor = False Then Exit Sub  '// عزل هذا الجزء عن باقي الأجزاء \\'
        Try
            ListReward.Items.Clear()
            Conn.Open()
            Dim cmd As SqlCommand
            Dim adapter As SqlDataAdapter
            Dim Dset As DataSet
            Dim SQLstr As String = String.Empty
            SQLstr = "Select * from EmploReward  where "
            SQLstr = SQLstr & " EmploGID =@EmploGID"
            cmd = New SqlCommand(SQLstr, Conn)
            cmd.Parameters.AddWithValue("@EmploGID", GID.Text)
            adapter = New SqlDataAdapter(cmd)
            Dset = New DataSet()
            Dset.Clear()
            adapter.Fill(Dset, "Table1")
            Dim i As Integer = 0
            For i = 0 To Dset.Tables(0).Rows.Count - 1
                '     This is our new "ListViewItem".
                Dim n As String() = New String(11) {}
                n(0) = Dset.Tables(0).Rows(i)("oto").ToString
                n(1) = Dset.Tables(0).Rows(i)("RewardID").ToString
                n(2) = Dset.Tables(0).Rows(i)("RewardEmploSeq").ToString
                If String.IsNullOrEmpty(Dset.Tables(0).Rows(i)("RewardDate").ToString) Then
                    n(3) = Dset.Tables(0).Rows(i)("RewardDate").ToString
                Else
                    n(3) = CStr(CDate(Dset.Tables(0).Rows(i)("RewardDate").ToString))
                End If
                n(4) = Dset.Tables(0).Rows(i)("RewardAmount").ToString
                If String.IsNullOrEmpty(Dset.Tables(0).Rows(i)("RewardApprovalDate").ToString) Then
                    n(5) = Dset.Tables(0).Rows(i)("RewardApprovalDate").ToString
                Else
                    n(5) = CStr(CDate(Dset.Tables(0).Rows(i)("RewardApprovalDate").ToString))
                End If
                n(6) = Dset.Tables(0).Rows(i)("RewardMemo").ToString

                Dim lvtm As New ListViewItem(n)
                ListReward.Items.Add(lvtm)
                ListReward.EndUpdate()
            Next
            Conn.Close()
        Catch ex As Exception
            msgbox_f0("حدث خطأ غير معروف أثناء تخزين البيانات يرجى التدقيق والمحاوله مره أخرى ")
            Conn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Copies the selected loan's row key and ID into text fields; the edit and delete buttons for
    ''' loans rely on these fields rather than on the live selection.
    ''' </summary>
    Private Sub ListView6_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles ListLoan.SelectedIndexChanged
        ' Errors while reading subitems are ignored, so a row with fewer columns leaves the
        ' previous values in place.
        On Error Resume Next
        If ListLoan.SelectedItems.Count > 0 Then
            ' Fields are written only while an item is selected, so clearing the selection keeps
            ' the last chosen record in these fields.
            Loan_oto.Text = ListLoan.SelectedItems(0).SubItems(0).Text
            Loan_LoanID.Text = ListLoan.SelectedItems(0).SubItems(1).Text
        End If
    End Sub

    ''' <summary>
    ''' Same copying as the loan handler, for housing payments: subitem 0 is the row key and subitem
    ''' 1 the housing payment ID.
    ''' </summary>
    Private Sub ListView5_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles ListPaymentHousing.SelectedIndexChanged
        On Error Resume Next
        If ListPaymentHousing.SelectedItems.Count > 0 Then
            PaymentHousing_oto.Text = ListPaymentHousing.SelectedItems(0).SubItems(0).Text
            PaymentHousing_PaymentHousingID.Text = ListPaymentHousing.SelectedItems(0).SubItems(1).Text
        End If
    End Sub

    ''' <summary>
    ''' Opens a new loan entry form, checking first that the employee record is saved and then the
    ''' add permission.
    ''' </summary>
    Private Sub Button54_Click(sender As Object, e As EventArgs) Handles Button54.Click
        ' The form is still in "new" state until the employee is saved, so no GID exists yet to
        ' link a child record to.
        If hala.Text = "new" Then msgbox_f0("لا يمكن إضافة بيانات فرعية قبل حفظ البيانات الرئيسية للموظف ، قم بالحفظ أولاً ثم أكمل الإدخالات ") : Exit Sub
        If U_ULevel = "مستخدم" And U_EmploLoansAdd = False Then msgbox_f0("عفوا يا سيد : " & My.Settings.user_in & "  ليس لديك صلاحية") : Exit Sub '// عزل هذا الجزء عن باقي الأجزاء \\'
        Dim f As New EmploLoans
        ' The child form receives its state and the employee key and name before Show, and the two
        ' maxid calls also run before Show, with lok_docs called after it.
        f.hala.Text = "new"
        f.hala2.Text = "جديد"
        f.EmploGID.Text = GID.Text
        f.ArName.Text = ArName.Text
        f.maxid_LoanID()
        f.maxid_LoanEmploSeq()
        f.Show()
        f.lok_docs()
        f.Focus()
    End Sub

    Private Sub Button50_Click(sender As Object, e As EventArgs) Handles Button50.Click
        If hala.Text = "new" Then msgbox_f0("لا يمكن إضافة بيانات فرعية قبل حفظ البيانات الرئيسية للموظف ، قم بالحفظ أولاً ثم أكمل الإدخالات ") : Exit Sub
        If U_ULevel = "مستخدم" And U_EmploPaymentHousingAdd = False Then msgbox_f0("عفوا يا سيد : " & My.Settings.user_in & "  ليس لديك صلاحية") : Exit Sub '// عزل هذا الجزء عن باقي الأجزاء \\'
        ' Same sequence as the loan add button, but for a housing payment form and its two maxid
        ' calls.
        Dim f As New EmploPaymentHousing
        f.hala.Text = "new"
        f.hala2.Text = "جديد"
        f.EmploGID.Text = GID.Text
        f.ArName.Text = ArName.Text
        f.maxid_PaymentHousingID()
        f.maxid_PaymentHousingEmploSeq()
        f.Show()
        f.lok_docs()
        f.Focus()
    End Sub

    ''' <summary>
    ''' Opens the loan form in edit mode for the record whose key sits in Loan_oto, filled by the
    ''' loan list selection handler.
    ''' </summary>
    Private Sub Button53_Click(sender As Object, e As EventArgs) Handles Button53.Click
        If U_ULevel = "مستخدم" And U_EmploLoansEdit = False Then msgbox_f0("عفوا يا سيد : " & My.Settings.user_in & "  ليس لديك صلاحية") : Exit Sub '// عزل هذا الجزء عن باقي الأجزاء \\'
        ' An empty key means no loan row was ever selected, so there is nothing to load.
        If String.IsNullOrEmpty(Loan_oto.Text) Then msgbox_f0("يرجى اختيار عهدة للتعديل عليها ") : Exit Sub
        Dim f As New EmploLoans
        f.hala.Text = "edit"
        f.hala2.Text = "تعديل"
        f.Show()
        ' The query goes through the shared SQLstr_EmploLoan variable, which t_Open_EmploLoan
        ' reads, so it must be assigned before that call; doubling quotes turns a key like a'b
        ' into 'a''b' inside the literal.
        SQLstr_EmploLoan = "SELECT * FROM EmploLoans WHERE oto='" & Loan_oto.Text.Replace("'", "''") & "'"
        f.t_Open_EmploLoan()
        f.lok_docs()
    End Sub

    Private Sub Button49_Click(sender As Object, e As EventArgs) Handles Button49.Click
        If U_ULevel = "مستخدم" And U_EmploPaymentHousingEdit = False Then msgbox_f0("عفوا يا سيد : " & My.Settings.user_in & "  ليس لديك صلاحية") : Exit Sub '// عزل هذا الجزء عن باقي الأجزاء \\'
        If String.IsNullOrEmpty(PaymentHousing_oto.Text) Then msgbox_f0("يرجى اختيار عهدة للتعديل عليها ") : Exit Sub
        Dim f As New EmploPaymentHousing
        f.hala.Text = "edit"
        f.hala2.Text = "تعديل"
        f.Show()
        ' Same handoff as for loans: SQLstr_EmploPaymentHousing must be set before
        ' t_Open_EmploPaymentHousing runs.
        SQLstr_EmploPaymentHousing = "SELECT * FROM EmploPaymentHousing WHERE oto='" & PaymentHousing_oto.Text.Replace("'", "''") & "'"
        f.t_Open_EmploPaymentHousing()
        f.lok_docs()
    End Sub

    ''' <summary>
    ''' Deletes the selected loan after a permission check, a selection check and a Yes
    ''' confirmation, then removes its attached documents and reloads the list.
    ''' </summary>
    Private Sub Button55_Click(sender As Object, e As EventArgs) Handles Button55.Click
        If U_ULevel = "مستخدم" And U_EmploLoansDell = False Then msgbox_f0("عفوا يا سيد : " & My.Settings.user_in & "  ليس لديك صلاحية") : Exit Sub '// عزل هذا الجزء عن باقي الأجزاء \\'
        If String.IsNullOrEmpty(Loan_oto.Text) Then msgbox_f0("يرجى اختيار عهدة للحذف ") : Exit Sub
        ' msgbox_30 shows the confirmation, and the answer is read back from
        ' msgbox_3.DialogResult, so anything other than Yes does nothing.
        msgbox_30("هل أنت متأكد من هذا الإجراء")
        If msgbox_3.DialogResult = DialogResult.Yes Then
            Try
                Dim SQLstr As String
                Dim adapterf As SqlDataAdapter
                Dim cmd_maxid As SqlCommand
                adapterf = New SqlDataAdapter(SQLstr, Conn)
                cmd_maxid = New SqlCommand
                cmd_maxid.Connection = Conn
                cmd_maxid.CommandType = CommandType.Text
                ' The key is passed as a parameter, so a single row matching oto is targeted.
                cmd_maxid.CommandText = "DELETE FROM EmploLoans WHERE oto=@oto"
                cmd_maxid.Parameters.AddWithValue("@oto", Loan_oto.Text)
                Conn.Open()
                ' The affected row count converts to Boolean, so nonzero means true; when zero
                ' rows are deleted the documents and list stay untouched and only Conn is closed.
                If cmd_maxid.ExecuteNonQuery() Then
                    ' Conn is closed before fill_list_Loan because that routine opens Conn itself
                    ' and would fail on an already open connection.
                    Conn.Close()
                    ' Attached documents are found by the loan ID from subitem 1, not by the row
                    ' key used in the DELETE.
                    deeldocs("Loan", Loan_LoanID.Text)
                    msgbox_save2n("تم حذف السجل الذي اخترته بجميع ملحقاته")
                    fill_list_Loan()
                End If
                ' Closing an already closed SqlConnection does not throw, so this second Close is
                ' harmless after the success path.
                Conn.Close()
            Catch ex As Exception
                msgbox_f0("حدث خطأ غير معروف أثناء تخزين البيانات يرجى التدقيق والمحاوله مره أخرى ")
                Conn.Close()
            End Try
        End If

    End Sub

    ''' <summary>
    ''' Housing payment delete with the same checks, confirmation and close-before-refresh order as
    ''' the loan delete.
    ''' </summary>
    Private Sub Button51_Click(sender As Object, e As EventArgs) Handles Button51.Click
        If U_ULevel = "مستخدم" And U_EmploPaymentHousingDell = False Then msgbox_f0("عفوا يا سيد : " & My.Settings.user_in & "  ليس لديك صلاحية") : Exit Sub '// عزل هذا الجزء عن باقي الأجزاء \\'
        If String.IsNullOrEmpty(PaymentHousing_oto.Text) Then msgbox_f0("يرجى اختيار عهدة للحذف ") : Exit Sub
        msgbox_30("هل أنت متأكد من هذا الإجراء")
        If msgbox_3.DialogResult = DialogResult.Yes Then
            Try
                Dim SQLstr As String
                Dim adapterf As SqlDataAdapter
                Dim cmd_maxid As SqlCommand
                adapterf = New SqlDataAdapter(SQLstr, Conn)
                cmd_maxid = New SqlCommand
                cmd_maxid.Connection = Conn
                cmd_maxid.CommandType = CommandType.Text
                cmd_maxid.CommandText = "DELETE FROM EmploPaymentHousing WHERE oto=@oto"
                cmd_maxid.Parameters.AddWithValue("@oto", PaymentHousing_oto.Text)
                Conn.Open()
                If cmd_maxid.ExecuteNonQuery() Then
                    Conn.Close()
                    ' Documents are removed under the "PaymentHousing" key using the housing
                    ' payment ID.
                    deeldocs("PaymentHousing", PaymentHousing_PaymentHousingID.Text)
                    msgbox_save2n("تم حذف السجل الذي اخترته بجميع ملحقاته")
                    fill_list_PaymentHousing()
                End If
                Conn.Close()
            Catch ex As Exception
                msgbox_f0("حدث خطأ غير معروف أثناء تخزين البيانات يرجى التدقيق والمحاوله مره أخرى ")
                Conn.Close()
            End Try
        End If
    End Sub

    Private Sub Button52_Click(sender As Object, e As EventArgs) Handles Button52.Click
        fill_list_Loan()
    End Sub
    ''' <summary>
    ''' Loads the employee's loans and also computes the running balance shown in
    ''' CurrentLoanBalance.
    ''' </summary>
    Public Sub fill_list_Loan()
        If U_ULevel = "مستخدم" And U_EmploLoansExplor = False Then Exit Sub  '// عزل هذا الجزء عن باقي الأجزاء \\'
        Try
            ListLoan.Items.Clear()
            Conn.Open()
            Dim cmd As SqlCommand
            Dim adapter As SqlDataAdapter
            Dim Dset As DataSet
            Dim SQLstr As String = String.Empty
            SQLstr = "Select * from EmploLoans  where "
            SQLstr = SQLstr & " EmploGID =@EmploGID"
            cmd = New SqlCommand(SQLstr, Conn)
            cmd.Parameters.AddWithValue("@EmploGID", GID.Text)
            adapter = New SqlDataAdapter(cmd)
            Dset = New DataSet()
            Dset.Clear()
            adapter.Fill(Dset, "Table1")
            Dim i As Integer = 0
            ' Totals start at zero, so an employee with no loans shows a balance of 0.
            Dim DebitM As Decimal = 0
            Dim CreditD As Decimal = 0
            For i = 0 To Dset.Tables(0).Rows.Count - 1
                '     This is our new "ListViewItem".
                Dim n As String() = New String(11) {}
                n(0) = Dset.Tables(0).Rows(i)("oto").ToString
                n(1) = Dset.Tables(0).Rows(i)("LoanID").ToString
                n(2) = Dset.Tables(0).Rows(i)("LoanEmploSeq").ToString
                If String.IsNullOrEmpty(Dset.Tables(0).Rows(i)("LoanDate").ToString) Then
                    n(3) = Dset.Tables(0).Rows(i)("LoanDate").ToString
                Else
                    n(3) = CStr(CDate(Dset.Tables(0).Rows(i)("LoanDate").ToString))
                End If
                n(4) = Dset.Tables(0).Rows(i)("LoanType").ToString
                n(5) = Dset.Tables(0).Rows(i)("LoanDebitM").ToString
                n(6) = Dset.Tables(0).Rows(i)("LoanCreditD").ToString
                n(7) = Dset.Tables(0).Rows(i)("LoanPaymentMethod").ToString
                n(8) = Dset.Tables(0).Rows(i)("LoanMemo").ToString
                Dim lvtm As New ListViewItem(n)
                ListLoan.Items.Add(lvtm)

                ' Val reads the leading number from the text and gives 0 for an empty or DBNull
                ' value, so missing amounts add nothing instead of failing.
                DebitM = DebitM + Val(Dset.Tables(0).Rows(i)("LoanDebitM").ToString)
                CreditD = CreditD + Val(Dset.Tables(0).Rows(i)("LoanCreditD").ToString)

                ListLoan.EndUpdate()
            Next
            ' Balance is total debit minus total credit: debits 1000 and 0 with credits 0 and 250
            ' give 750. It is written only after all rows succeed; an error mid-loop leaves the
            ' previous text.
            CurrentLoanBalance.Text = DebitM - CreditD
            Conn.Close()
        Catch ex As Exception
            msgbox_f0("حدث خطأ غير معروف أثناء تخزين البيانات يرجى التدقيق والمحاوله مره أخرى ")
            Conn.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Loads housing payments, formatting the date, from-date and to-date columns the same way as
    ''' the other lists.
    ''' </summary>
    Public Sub fill_list_PaymentHousing()
        If U_ULevel = "مستخدم" And U_EmploPaymentHousingExplor = False Then Exit Sub  '// عزل هذا الجزء عن باقي الأجزاء \\'
        Try
            ListPaymentHousing.Items.Clear()
            Conn.Open()
            Dim cmd As SqlCommand
            Dim adapter As SqlDataAdapter
            Dim Dset As DataSet
            Dim SQLstr As String = String.Empty
            SQLstr = "Select * from EmploPaymentHousing  where "
            SQLstr = SQLstr & " EmploGID =@EmploGID"
            cmd = New SqlCommand(SQLstr, Conn)
            cmd.Parameters.AddWithValue("@EmploGID", GID.Text)
            adapter = New SqlDataAdapter(cmd)
            Dset = New DataSet()
            Dset.Clear()
            adapter.Fill(Dset, "Table1")
            Dim i As Integer = 0
            For i = 0 To Dset.Tables(0).Rows.Count - 1
                '     This is our new "ListViewItem".
                Dim n As String() = New String(11) {}
                n(0) = Dset.Tables(0).Rows(i)("oto").ToString
                n(1) = Dset.Tables(0).Rows(i)("PaymentHousingID").ToString
                n(2) = Dset.Tables(0).Rows(i)("PaymentHousingEmploSeq").ToString
                If String.IsNullOrEmpty(Dset.Tables(0).Rows(i)("PaymentHousingDate").ToString) Then
                    n(3) = Dset.Tables(0).Rows(i)("PaymentHousingDate").ToString
                Else
                    n(3) = CStr(CDate(Dset.Tables(0).Rows(i)("PaymentHousingDate").ToString))
                End If
                n(4) = Dset.Tables(0).Rows(i)("PaymentHousingType").ToString
                n(5) = Dset.Tables(0).Rows(i)("PaymentHousingAmount").ToString
                If String.IsNullOrEmpty(Dset.Tables(0).Rows(i)("PaymentHousingFromDate").ToString) Then
                    n(6) = Dset.Tables(0).Rows(i)("PaymentHousingFromDate").ToString
                Else
                    n(6) = CStr(CDate(Dset.Tables(0).Rows(i)("PaymentHousingFromDate").ToString))
                End If
                If String.IsNullOrEmpty(Dset.Tables(0).Rows(i)("PaymentHousingToDate").ToString) Then
                    n(7) = Dset.Tables(0).Rows(i)("PaymentHousingToDate").ToString
                Else
                    n(7) = CStr(CDate(Dset.Tables(0).Rows(i)("PaymentHousingToDate").ToString))
                End If
                ' Only a stored flag that reads exactly "True" shows "لا"; false, empty or DBNull
                ' shows "نعم".
                If Dset.Tables(0).Rows(i)("PaymentHousingTurnOffAlerts").ToString = "True" Then
                    n(8) = "لا"
                Else
                    n(8) = "نعم"
                End If
                n(9) = Dset.Tables(0).Rows(i)("PaymentHousingMemo").ToString

                Dim lvtm As New ListViewItem(n)
                ListPaymentHousing.Items.Add(lvtm)
                ListPaymentHousing.EndUpdate()
            Next
            Conn.Close()
        Catch ex As Exception
            msgbox_f0("حدث خطأ غير معروف أثناء تخزين البيانات يرجى التدقيق والمحاوله مره أخرى ")
            Conn.Close()
        End Try
    End Sub
    Private Sub Button48_Click(sender As Object, e As EventArgs) Handles Button48.Click
        fill_list_PaymentHousing()
    End Sub

    ''' <summary>
    ''' Loads attendance punches for the employee within the chosen date range, with an optional
    ''' entry or exit filter and a sort direction taken from the atoz button.
    ''' </summary>
    Public Sub fill_list_Checkinout()
        If U_ULevel = "مستخدم" And U_EmploAttendingExplor = False Then Exit Sub  '// عزل هذا الجزء عن باقي الأجزاء \\'
        Try
            ListPCheckinout.Items.Clear()
            ' This local hala hides the form's hala text box inside this method, so hala here is
            ' only the formatted start date.
            Dim hala As String
            Dim hala1 As String
            ' SFromDate and SToDate hold dd/MM/yyyy text from the pickers; they are parsed with
            ' CDate and sent as MM/dd/yyyy strings, with one day added to the end.
            hala = Format(CDate(SFromDate.Text), "MM/dd/yyyy")
            hala1 = Format(CDate(SToDate.Text).AddDays(1), "MM/dd/yyyy")
            Conn.Open()
            Dim cmd As SqlCommand
            Dim adapter As SqlDataAdapter
            Dim Dset As DataSet
            Dim SQLstr As String = String.Empty
            SQLstr = "Select * from Checkinout  where "
            SQLstr = SQLstr & " Userid =@Userid"
            ' An empty type, or any text other than the two labels, adds no CheckType filter and
            ' returns both kinds.
            If Not String.IsNullOrEmpty(SCheckType.Text) Then
                If SCheckType.Text = "دخول" Then
                    SQLstr = SQLstr + " and CheckType ='I'"
                ElseIf SCheckType.Text = "خروج" Then
                    SQLstr = SQLstr + " and CheckType ='O'"
                End If
            End If
            ' The end bound is exclusive and set one day past SToDate, so the whole last day is
            ' included; equal from and to dates cover exactly that day.
            SQLstr = SQLstr & " and CheckTime >=@FromDate and   CheckTime <@ToDate"
            ' Image index 2 sorts newest first and 1 oldest first; any other index adds no ORDER
            ' BY and leaves the order to the server.
            If atoz.ImageIndex = 2 Then
                SQLstr = SQLstr & "  ORDER BY CheckTime DESC "
            ElseIf atoz.ImageIndex = 1 Then
                SQLstr = SQLstr & "  ORDER BY CheckTime  "
            End If

            cmd = New SqlCommand(SQLstr, Conn)
            ' Attendance rows are matched on Userid using the same employee key GID that the other
            ' lists use.
            cmd.Parameters.AddWithValue("@Userid", GID.Text)
            cmd.Parameters.AddWithValue("@FromDate", hala)
            cmd.Parameters.AddWithValue("@ToDate", hala1)
            adapter = New SqlDataAdapter(cmd)
            Dset = New DataSet()
            Dset.Clear()
            adapter.Fill(Dset, "Table1")
            Dim i As Integer = 0
            For i = 0 To Dset.Tables(0).Rows.Count - 1
                '     This is our new "ListViewItem".
                Dim n As String() = New String(3) {}
                ' These calls are late bound on the field value, so CheckTime must come back as a
                ' DateTime; a DBNull raises an error that the Catch reports.
                n(0) = Dset.Tables(0).Rows(i)("CheckTime").ToShortDateString
                n(1) = Dset.Tables(0).Rows(i)("CheckTime").TolongTimeString
                ' Only "I" is shown as entry; every other code, including an empty one, is shown
                ' as exit.
                If Dset.Tables(0).Rows(i)("CheckType").ToString = "I" Then
                    n(2) = "دخول"
                Else
                    n(2) = "خروج"
                End If

                Dim lvtm As New ListViewItem(n)
                ListPCheckinout.Items.Add(lvtm)
                ListPCheckinout.EndUpdate()
            Next
            Conn.Close()
        Catch ex As Exception
            msgbox_f0("حدث خطأ غير معروف أثناء تخزين البيانات يرجى التدقيق والمحاوله مره أخرى ")
            Conn.Close()
        End Try
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        fill_list_Checkinout()
    End Sub

    ''' <summary>
    ''' Toggles only between indexes 1 and 2, which fill_list_Checkinout maps to ascending and
    ''' descending; another starting index is left unchanged. The list is not reloaded here.
    ''' </summary>
    Private Sub atoz_Click(sender As Object, e As EventArgs) Handles atoz.Click
        If atoz.ImageIndex = 1 Then
            atoz.ImageIndex = 2
        ElseIf atoz.ImageIndex = 2 Then
            atoz.ImageIndex = 1
        End If
    End Sub

    ''' <summary>
    ''' Keeps the from-date text in dd/MM/yyyy form, which fill_list_Checkinout parses back with
    ''' CDate.
    ''' </summary>
    Private Sub DateTimePicker2_ValueChanged(sender As Object, e As EventArgs) Handles DateTimePicker2.ValueChanged
        SFromDate.Text = Format(CDate(DateTimePicker2.Text), "dd/MM/yyyy")
    End Sub

    Private Sub DateTimePicker1_ValueChanged(sender As Object, e As EventArgs) Handles DateTimePicker1.ValueChanged
        SToDate.Text = Format(CDate(DateTimePicker1.Text), "dd/MM/yyyy")
    End Sub

    ''' <summary>
    ''' Opens the account picker, loads all accounts into it and, on OK, copies columns 1 and 2 of
    ''' its selected row into the EOrg fields.
    ''' </summary>
    Private Sub Button14_Click(sender As Object, e As EventArgs) Handles Button14.Click
        Dim acountForm = New acount_in
        acountForm.s1.Focus()
        acountForm.fill_all_acounts()
        acountForm.s1.Focus()
        ' OK is taken to mean a row is selected in the picker; SelectedItems(0) is read without a
        ' check and there is no Try here.
        If acountForm.ShowDialog() = DialogResult.OK Then
            EOrgID.Text = acountForm.ListView1.SelectedItems(0).SubItems(1).Text
            EOrgArName.Text = acountForm.ListView1.SelectedItems(0).SubItems(2).Text
        End If
    End Sub

    ''' <summary>
    ''' Same picker flow as Button14, filling the cost center pair instead.
    ''' </summary>
    Private Sub Button12_Click(sender As Object, e As EventArgs) Handles Button12.Click
        Dim acountForm = New acount_in
        acountForm.s1.Focus()
        acountForm.fill_all_acounts()
        acountForm.s1.Focus()
        If acountForm.ShowDialog() = DialogResult.OK Then
            CostCenterID.Text = acountForm.ListView1.SelectedItems(0).SubItems(1).Text
            CostCenterName.Text = acountForm.ListView1.SelectedItems(0).SubItems(2).Text
        End If
    End Sub

    ''' <summary>
    ''' Same picker flow, filling the S_GropID and S_EOrgArName pair.
    ''' </summary>
    Private Sub Button61_Click(sender As Object, e As EventArgs) Handles Button61.Click
        Dim acountForm = New acount_in
        acountForm.s1.Focus()
        acountForm.fill_all_acounts()
        acountForm.s1.Focus()
        If acountForm.ShowDialog() = DialogResult.OK Then
            S_GropID.Text = acountForm.ListView1.SelectedItems(0).SubItems(1).Text
            S_EOrgArName.Text = acountForm.ListView1.SelectedItems(0).SubItems(2).Text
        End If
    End Sub

    ''' <summary>
    ''' Clears the pair filled by Button61; Button62 and Button63 clear the pairs filled by Button12
    ''' and Button14.
    ''' </summary>
    Private Sub Button60_Click(sender As Object, e As EventArgs) Handles Button60.Click
        S_EOrgArName.Text = ""
        S_GropID.Text = ""
    End Sub

    Private Sub Button62_Click(sender As Object, e As EventArgs) Handles Button62.Click
        CostCenterID.Text = ""
        CostCenterName.Text = ""
    End Sub

    Private Sub Button63_Click(sender As Object, e As EventArgs) Handles Button63.Click
        EOrgID.Text = ""
        EOrgArName.Text = ""
    End Sub

    Private Sub Button56_Click(sender As Object, e As EventArgs) Handles Button56.Click
        fill_list_Payroll()
    End Sub
End Class
