' Windows form logic that lists an employee's vacation days for a chosen year and month and saves
' a monthly payroll row for that employee into EmploPayroll. Button3_Click fills ListVac from two
' queries on EmploVacations and keeps a running day count in VacDayesCout. The save path is
' SimpleButton2_Click, then AddToPayrool, which calls the two maxid routines for new numbers and
' reports success back through PayrollSaved. The other handlers restrict keystrokes in amount
' boxes, prorate salary parts when the days box loses focus, and toggle the atoz image before
' refilling the list. Every database step opens and closes the shared Conn itself, so Conn must be
' closed whenever one of these methods starts.
Imports System.Data
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraReports.UI
Imports System.Data.OleDb
Partial Public Class ADDPayroll
    Inherits Form
    ''' <summary>
    ''' False at the start of every AddToPayrool call and set True only after the insert succeeds;
    ''' SimpleButton2_Click reads it to decide whether to refresh and clear the screen.
    ''' </summary>
    Private PayrollSaved As Boolean

    ''' <summary>
    ''' Rebuilds ListVac with one row per vacation day that falls in the month from S_MonthID, and
    ''' sets VacDayesCout to the number of rows added by both queries below.
    ''' </summary>
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        ' Both text boxes are converted to Integer here, before Conn is opened, so non-numeric
        ' text throws without leaving the connection open.
        Dim y As Integer = S_Year.Text
        Dim m As Integer = S_MonthID.Text
        'يتم جلب  أيام الأجازه الفعليه
        ListVac.Items.Clear()
        ' Opened outside the Try, so a failure to open skips the Finally.
        Conn.Open()
        Try
            Dim SQL As String = String.Empty
            SQL = "SELECT  * FROM EmploVacations  where (VacationCalculationID = 1) AND (Year(VacationFromDate) ='" _
       & y & "') AND (MONTH(VacationFromDate) ='" _
       & m & "') And (EmploGID = @GID)  "
            ' AND binds tighter than OR, so each part carries its own employee filter. A vacation that
            ' starts and ends in the month matches the first two parts but is still returned as one row.
            SQL &= " Or (VacationCalculationID = 1) AND (Year(VacationToDate) ='" _
                & y & "') AND (MONTH(VacationToDate) ='" _
                & m & "') And (EmploGID = @GID)  "
            ' Third part catches vacations that start before the month and run past its end, which
            ' neither date test above can match; with @MonthFrom = 1 Feb, a vacation from 20 Jan
            ' to 5 Mar matches only this part.
            SQL &= " Or (VacationCalculationID = 1) AND (VacationFromDate < @MonthFrom) AND (VacationToDate >= DATEADD(month, 1, @MonthFrom)) And (EmploGID = @GID)  "

            Dim Cmd As New SqlClient.SqlCommand(SQL, Conn)
            Cmd.Parameters.AddWithValue("@GID", GID.Text)
            ' Month 1 to 12 is required here, or the Date constructor throws inside the Try and
            ' the Finally still closes Conn.
            Cmd.Parameters.AddWithValue("@MonthFrom", New Date(y, m, 1))
            Dim SDA As New SqlClient.SqlDataAdapter(Cmd)
            Dim dbDataSet As New Data.DataSet
            Dim maxR As Integer
            dbDataSet.Clear()
            SDA.Fill(dbDataSet, "Table1")
            Dim i As Integer = 0
            ' Reset once before both loops, so the "Over" days below add to the same total.
            Me.VacDayesCout.Text = 0
            ' An empty result gives -1, the loop body never runs and the count stays 0.
            maxR = dbDataSet.Tables(0).Rows.Count - 1
            For i = 0 To maxR
                ' DateDiff gives the days between the two dates, and the loop below runs from 0 to
                ' that value inclusive, so both end dates are counted.
                Dim NumDayes As Long = DateDiff(DateInterval.Day, CDate(dbDataSet.Tables(0).Rows(i)("VacationFromDate").ToString), CDate(dbDataSet.Tables(0).Rows(i)("VacationToDate").ToString))
                For g = 0 To NumDayes
                    Dim row As String() = New String(2) {}
                    row(0) = dbDataSet.Tables(0).Rows(i)("EmploGID").ToString
                    row(1) = CDate(dbDataSet.Tables(0).Rows(i)("VacationFromDate").ToString).AddDays(g)
                    row(2) = "Noraml"
                    Dim newItem As New ListViewItem(row)
                    ' Only days whose month number equals m are listed and counted. Example: 28
                    ' Jan to 3 Feb with m = 2 gives NumDayes 6; the four January days are skipped
                    ' and 1, 2 and 3 Feb are added, so the count rises by 3.
                    If Month(CDate(dbDataSet.Tables(0).Rows(i)("VacationFromDate").ToString).AddDays(g)) = m Then
                        Me.VacDayesCout.Text = Val(VacDayesCout.Text) + 1
                        ListVac.Items.Add(newItem)
                    End If

                Next
            Next
            ' Closed here and reopened for the second query; the Finally closes it again at the
            ' end.
            Conn.Close()
            '___________________________________________________________
            Conn.Open()
            Dim SQL2 As String = String.Empty
            ' Second query takes vacations flagged VacationOverCut = 1 and returns the day after
            ' VacationToDate as DateFrom, which starts the range of days before the return date.
            SQL2 = "SELECT  EmploGID ,VacationReturnDate, DATEADD(day, 1, VacationToDate) as DateFrom " _
            & " FROM EmploVacations  where (VacationOverCut = 1) AND (Year(DATEADD(day, 1, VacationToDate)) ='" _
                & y & "') AND (MONTH(DATEADD(day, 1, VacationToDate) ) ='" _
                & m & "') And (EmploGID = @GID)  "
            ' Second part catches ranges whose first day lies in the previous month but whose last
            ' day, the day before return, lies in this month.
            SQL2 &= " Or (VacationOverCut = 1) AND (Year(DATEADD(day, -1, VacationReturnDate)) ='" _
                & y & "') AND (MONTH(DATEADD(day, -1, VacationReturnDate)) ='" _
                & m & "') And (EmploGID = @GID)  "

            Dim Cmd2 As New SqlClient.SqlCommand(SQL2, Conn)
            Cmd2.Parameters.AddWithValue("@GID", GID.Text)
            Dim SDA2 As New SqlClient.SqlDataAdapter(Cmd2)
            Dim dbDataSet2 As New Data.DataSet
            Dim maxR2 As Integer
            dbDataSet2.Clear()
            SDA2.Fill(dbDataSet2, "Table1")
            Dim i2 As Integer = 0

            maxR2 = dbDataSet2.Tables(0).Rows.Count - 1
            For i2 = 0 To maxR2
                ' The minus one stops the range on the day before VacationReturnDate. Example:
                ' ends 28 Jan, returns 3 Feb, m = 2: DateFrom is 29 Jan, DateDiff is 5, NumDayes
                ' is 4, the January days are skipped and 1 and 2 Feb are added. A return on
                ' DateFrom itself gives -1 and adds nothing.
                Dim NumDayes As Long = DateDiff(DateInterval.Day, CDate(dbDataSet2.Tables(0).Rows(i2)("DateFrom").ToString), CDate(dbDataSet2.Tables(0).Rows(i2)("VacationReturnDate").ToString)) - 1
                For g = 0 To NumDayes
                    Dim row As String() = New String(2) {}
                    row(0) = dbDataSet2.Tables(0).Rows(i2)("EmploGID").ToString
                    row(1) = CDate(dbDataSet2.Tables(0).Rows(i2)("DateFrom").ToString).AddDays(g)
                    row(2) = "Over"
                    Dim newItem As New ListViewItem(row)
                    ' Same month-only filter as the first loop, applied to each day counted from
                    ' DateFrom.
                    If Month(CDate(dbDataSet2.Tables(0).Rows(i2)("DateFrom").ToString).AddDays(g)) = m Then
                        ListVac.Items.Add(newItem)
                        Me.VacDayesCout.Text = Val(VacDayesCout.Text) + 1
                    End If

                Next
            Next
        Finally
            Conn.Close()
        End Try

    End Sub
    ''' <summary>
    ''' Walks the control tree depth-first, appending to the list passed in and returning that same
    ''' list. Only controls whose runtime type is exactly ctrlType are added, so subclasses are left
    ''' out, and parent itself is added when it matches.
    ''' </summary>
    Public Shared Function FindControlRecursive(list As List(Of Control), parent As Control, ctrlType As Type) As List(Of Control)
        If parent Is Nothing Then Return list
        If parent.[GetType]() Is ctrlType Then
            list.Add(parent)
        End If
        For Each child As Control In parent.Controls
            FindControlRecursive(list, child, ctrlType)
        Next
        Return list
    End Function
    ''' <summary>
    ''' Saves only when an employee GID is present, RadioButton4 is checked and the user answers
    ''' Yes; with RadioButton4 unchecked the click does nothing.
    ''' </summary>
    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        '_________________Add To Payrool______________________________________
        If String.IsNullOrEmpty(GID.Text) Then
            msgbox_f0("لم يتم اختيار موظف")
            Return
        End If
        If RadioButton4.Checked Then
            msgbox_in0(" سيتم تسجيل الراتب  .... هل أنت متأكد من هذا الإجراء")
            ' The answer is read from the msgbox_In default form after msgbox_in0 returns.
            If My.Forms.msgbox_In.DialogResult = DialogResult.Yes Then
                ' AddToPayrool shows its own error message and does not rethrow, so PayrollSaved
                ' tells whether the row was stored. The list refresh and clearing below run only then.
                AddToPayrool()
                If Not PayrollSaved Then Return
                ' Runs only after a successful insert, so the refreshed list includes the new row
                ' before the selection fields are reset.
                fill_PayRoll()
                List1.Items.Clear()
                S_GID.Text = ""
                S_GID.Focus()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Fills blank numeric boxes, sums the bind deductions for the month, takes new PayrollID and
    ''' PayrollEmploSeq values, then inserts one EmploPayroll row built from the form's boxes and
    ''' fields.
    ''' </summary>
    Public Sub AddToPayrool()

        '_______Set All Value To Zero if Contain Eny NULL_______
        Dim ctrls = New List(Of Control)()
        ' A new list is passed in, so each TextBox on the form is visited once; the exact-type
        ' match means every returned control can be cast to TextBox.
        For Each t As TextBox In FindControlRecursive(ctrls, Me, GetType(TextBox))
            ' Only boxes tagged "Num" are touched; a box with no Tag compares as not equal and
            ' keeps its empty text.
            If t.Tag = "Num" And String.IsNullOrEmpty(t.Text) Then
                t.Text = "0"
            End If
        Next
        '__________END Set All Value To Zero if Contain Eny NULL_______
        PayrollSaved = False
        Try

            ' Sums AmountCutD for this employee, year and month from EmploBindSpend; the result
            ' replaces whatever was typed in BindAmount before it is inserted.
            Dim BindCmd As New SqlClient.SqlCommand("SELECT SUM(AmountCutD) FROM EmploBindSpend WHERE EmploGID=@GID and BindYear=@BindYear and BindMonth=@BindMonth", Conn)
            BindCmd.Parameters.AddWithValue("@GID", GID.Text)
            BindCmd.Parameters.AddWithValue("@BindYear", S_Year.Text)
            BindCmd.Parameters.AddWithValue("@BindMonth", S_MonthID.Text)
            ' Opened after the parameters are set and closed right after the scalar, because the
            ' maxid routines below open Conn themselves.
            Conn.Open()
            BindAmount.Text = NZ(BindCmd.ExecuteScalar())
            Conn.Close()

            '___________Bulid PayrollID__________
            maxid_EmploPayrollID()
            ' Both numbers must be set before the insert reads PayrollIDS and PayrollEmploSeqS.
            ' Each is the maximum across the whole EmploPayroll table plus one, not per employee.
            maxid_PayrollEmploSeq()

            '___________Insert Command__________
            Dim SSQL As String = "INSERT INTO EmploPayroll (
                                                    EmploGID,EmploName,PayrollID,PayrollEmploSeq
                                                   ,PayrollRequestID,PayrollSource
                                                   ,PayrollYear,PayrollMonthNum,PayrollMonthName
                                                   ,PayrollCostCenterID,PayrollCostCenterName
                                                   ,PayrollMemo
                                                   ,PayrollInDayes,PayrollSalaryBasic
                                                   ,PayrollSalaryHousing,PayrollSalaryTransportation
                                                   ,PayrollSalaryFood,PayrollSalaryContact
                                                   ,PayrollSalaryOther,PayrollTotalSalary
                                                   ,PayrollOvertimeHours,PayrollOvertimeAmount
                                                   ,PayrollReward,PayrollOtherAdds
                                                   ,PayrollTotalAdds
                                                   ,PayrollEmploAbsenceDay,PayrollEmploAbsenceAmount
                                                   ,PayrollPunishment,PayrollDelay
                                                   ,PayrollLoans,PayrollTotalLoans
                                                   ,PayrollEmploSocialSecurity,PayrollCompSocialSecurity
                                                   ,PayrollOtherCut,PayrollTotalCut
                                                   ,PayrollNet,PayrollPaymentMethod
                                                   ,PayrollIBAN
                                                   ,UserCreated,DateCreated
                                                   ,Aproved
                                                   ,BindAmount
                                                   )values (
                                                    @EmploGID,@EmploName,@PayrollID,@PayrollEmploSeq
                                                   ,@PayrollRequestID,@PayrollSource
                                                   ,@PayrollYear,@PayrollMonthNum,@PayrollMonthName
                                                   ,@PayrollCostCenterID,@PayrollCostCenterName
                                                   ,@PayrollMemo
                                                   ,@PayrollInDayes,@PayrollSalaryBasic
                                                   ,@PayrollSalaryHousing,@PayrollSalaryTransportation
                                                   ,@PayrollSalaryFood,@PayrollSalaryContact
                                                   ,@PayrollSalaryOther,@PayrollTotalSalary
                                                   ,@PayrollOvertimeHours,@PayrollOvertimeAmount
                                                   ,@PayrollReward,@PayrollOtherAdds
                                                   ,@PayrollTotalAdds
                                                   ,@PayrollEmploAbsenceDay,@PayrollEmploAbsenceAmount
                                                   ,@PayrollPunishment,@PayrollDelay
                                                   ,@PayrollLoans,@PayrollTotalLoans
                                                   ,@PayrollEmploSocialSecurity,@PayrollCompSocialSecurity
                                                   ,@PayrollOtherCut,@PayrollTotalCut
                                                   ,@PayrollNet,@PayrollPaymentMethod
                                                   ,@PayrollIBAN
                                                   ,@UserCreated,@DateCreated
                                                   ,@Aproved
                                                   ,@BindAmount
                                                  )"


            Dim CMD As New SqlClient.SqlCommand(SSQL, Conn)
            Conn.Open()
            ' Int and Decimal parameters receive the box text as strings; the conversion happens
            ' when the command runs, so text that cannot convert makes ExecuteNonQuery throw and
            ' the Catch shows the error message.
            CMD.Parameters.Add("@EmploGID", SqlDbType.Int).Value = GID.Text 'GID
            CMD.Parameters.Add("@EmploName", SqlDbType.NVarChar).Value = ArName.Text 'ArName
            CMD.Parameters.Add("@PayrollID", SqlDbType.Int).Value = PayrollIDS.Text 'PayrollIDS
            CMD.Parameters.Add("@PayrollEmploSeq", SqlDbType.Int).Value = PayrollEmploSeqS.Text 'PayrollEmploSeqS
            ' Request ID, source, payment method and IBAN are always saved as fixed defaults from
            ' this screen, not from any box.
            CMD.Parameters.Add("@PayrollRequestID", SqlDbType.Int).Value = "0"
            CMD.Parameters.Add("@PayrollSource", SqlDbType.NVarChar).Value = ""
            CMD.Parameters.Add("@PayrollYear", SqlDbType.Int).Value = S_Year.Text 'PayrollYear
            CMD.Parameters.Add("@PayrollMonthNum", SqlDbType.Int).Value = S_MonthID.Text 'PayrollMonthNum
            CMD.Parameters.Add("@PayrollMonthName", SqlDbType.NVarChar).Value = S_MonthName.Text 'PayrollMonthName
            ' Cost center values come from form fields rather than text boxes, so they must
            ' already be set before saving.
            CMD.Parameters.Add("@PayrollCostCenterID", SqlDbType.Int).Value = FileCostCenterID 'PayrollCostCenterID
            CMD.Parameters.Add("@PayrollCostCenterName", SqlDbType.NVarChar).Value = FileCostCenterName 'PayrollCostCenterName
            CMD.Parameters.Add("@PayrollMemo", SqlDbType.NVarChar).Value = PayrollMemo.Text 'PayrollMemo
            CMD.Parameters.Add("@PayrollInDayes", SqlDbType.Decimal).Value = PayrollInDayes.Text 'PayrollInDayes
            CMD.Parameters.Add("@PayrollSalaryBasic", SqlDbType.Decimal).Value = PayrollSalaryBasic.Text 'PayrollSalaryBasic
            CMD.Parameters.Add("@PayrollSalaryHousing", SqlDbType.Decimal).Value = PayrollSalaryHousing.Text 'PayrollSalaryHousing
            CMD.Parameters.Add("@PayrollSalaryTransportation", SqlDbType.Decimal).Value = PayrollSalaryTransportation.Text 'PayrollSalaryTransportation
            CMD.Parameters.Add("@PayrollSalaryFood", SqlDbType.Decimal).Value = PayrollSalaryFood.Text 'PayrollSalaryFood
            CMD.Parameters.Add("@PayrollSalaryContact", SqlDbType.Decimal).Value = PayrollSalaryContact.Text 'PayrollSalaryContact
            CMD.Parameters.Add("@PayrollSalaryOther", SqlDbType.Decimal).Value = PayrollSalaryOther.Text 'PayrollSalaryOther
            CMD.Parameters.Add("@PayrollTotalSalary", SqlDbType.Decimal).Value = PayrollTotalSalary.Text 'PayrollTotalSalary
            CMD.Parameters.Add("@PayrollOvertimeHours", SqlDbType.Decimal).Value = PayrollOvertimeHours.Text 'PayrollOvertimeHours
            CMD.Parameters.Add("@PayrollOvertimeAmount", SqlDbType.Decimal).Value = PayrollOvertimeAmount.Text 'PayrollOvertimeAmount
            CMD.Parameters.Add("@PayrollReward", SqlDbType.Decimal).Value = PayrollReward.Text 'PayrollReward
            CMD.Parameters.Add("@PayrollOtherAdds", SqlDbType.Decimal).Value = PayrollOtherAdds.Text 'PayrollOtherAdds
            CMD.Parameters.Add("@PayrollTotalAdds", SqlDbType.Decimal).Value = PayrollTotalAdds.Text 'PayrollTotalAdds
            CMD.Parameters.Add("@PayrollEmploAbsenceDay", SqlDbType.Decimal).Value = PayrollEmploAbsenceDay.Text 'PayrollEmploAbsenceDay
            CMD.Parameters.Add("@PayrollEmploAbsenceAmount", SqlDbType.Decimal).Value = PayrollEmploAbsenceAmount.Text 'PayrollEmploAbsenceAmount
            CMD.Parameters.Add("@PayrollPunishment", SqlDbType.Decimal).Value = PayrollPunishment.Text 'PayrollPunishment
            CMD.Parameters.Add("@PayrollDelay", SqlDbType.Decimal).Value = PayrollDelay.Text 'PayrollDelay
            CMD.Parameters.Add("@PayrollLoans", SqlDbType.Decimal).Value = PayrollLoans.Text 'PayrollLoans
            CMD.Parameters.Add("@PayrollTotalLoans", SqlDbType.Decimal).Value = PayrollTotalLoans.Text 'PayrollTotalLoans
            CMD.Parameters.Add("@PayrollEmploSocialSecurity", SqlDbType.Decimal).Value = PayrollEmploSocialSecurity.Text 'PayrollEmploSocialSecurity
            CMD.Parameters.Add("@PayrollCompSocialSecurity", SqlDbType.Decimal).Value = PayrollCompSocialSecurity.Text 'PayrollCompSocialSecurity
            CMD.Parameters.Add("@PayrollOtherCut", SqlDbType.Decimal).Value = PayrollOtherCut.Text 'PayrollOtherCut
            CMD.Parameters.Add("@PayrollTotalCut", SqlDbType.Decimal).Value = PayrollTotalCut.Text 'PayrollTotalCut
            CMD.Parameters.Add("@PayrollNet", SqlDbType.Decimal).Value = PayrollNet.Text 'PayrollNet
            CMD.Parameters.Add("@PayrollPaymentMethod", SqlDbType.NVarChar).Value = "" ' PayrollPaymentMethod
            CMD.Parameters.Add("@PayrollIBAN", SqlDbType.NVarChar).Value = ""
            CMD.Parameters.Add("@UserCreated", SqlDbType.NVarChar).Value = U_UserID 'UserCreated
            ' The creation stamp is the local clock time of this machine.
            CMD.Parameters.Add("@DateCreated", SqlDbType.DateTime).Value = Now ' DateCreated
            CMD.Parameters.Add("@BindAmount", SqlDbType.Decimal).Value = BindAmount.Text 'BindAmount
            ' Parameters are matched by name, so the order of these Add calls need not follow the
            ' column list in the INSERT.
            CMD.Parameters.Add("@Aproved", SqlDbType.Bit).Value = False ' Aproved

            CMD.ExecuteNonQuery()
            ' Set only after ExecuteNonQuery returns, so any failure above leaves it False.
            PayrollSaved = True
            Conn.Close()

        Catch ex As Exception
            ' Catches failures from the bind query, the parameter conversions and the insert
            ' alike; PayrollSaved stays False, so the caller skips its refresh.
            msgbox_f0("حدث خطأ غير معروف أثناء تخزين البيانات يرجى التدقيق والمحاوله مره أخرى ")
            Conn.Close()
        End Try

    End Sub

    ''' <summary>
    ''' Sets PayrollIDS to the highest PayrollID in EmploPayroll plus one; for example, a highest
    ''' value of 57 gives 58.
    ''' </summary>
    Sub maxid_EmploPayrollID()
        Try
            Dim SSQl As String
            ' CONVERT makes MAX compare numbers, so 10 ranks above 9 even if the column holds
            ' text. On an empty table MAX yields NULL, which goes through NZ before the addition.
            SSQl = "SELECT max(CONVERT(INT, PayrollID)) as PayrollID FROM EmploPayroll "
            Dim Cmd As New SqlClient.SqlCommand(SSQl, Conn)
            Conn.Open()
            Dim HLRDR As SqlClient.SqlDataReader
            HLRDR = Cmd.ExecuteReader()
            ' An aggregate query with no GROUP BY always returns one row, so this Read always has
            ' a row to read.
            HLRDR.Read()
            PayrollIDS.Text = NZ(HLRDR("PayrollID")) + 1
            HLRDR.Close()
            Conn.Close()
        Catch ex As Exception
            Conn.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Same max-plus-one rule as maxid_EmploPayrollID, applied to PayrollEmploSeq and written to
    ''' PayrollEmploSeqS, with the same swallowed failure.
    ''' </summary>
    Sub maxid_PayrollEmploSeq()
        Try
            Dim SSQl As String
            SSQl = "SELECT max(CONVERT(INT, PayrollEmploSeq)) as PayrollEmploSeq FROM EmploPayroll "
            Dim Cmd As New SqlClient.SqlCommand(SSQl, Conn)
            Conn.Open()
            Dim HLRDR As SqlClient.SqlDataReader
            HLRDR = Cmd.ExecuteReader()
            HLRDR.Read()
            PayrollEmploSeqS.Text = NZ(HLRDR("PayrollEmploSeq")) + 1
            HLRDR.Close()
            Conn.Close()
        Catch ex As Exception
            Conn.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Digits pass through IsNumeric; backspace and "." are also let through; any other character
    ''' is marked handled so the box never receives it. The same filter is repeated for each amount
    ''' box below.
    ''' </summary>
    Private Sub PayrollSalaryBasic_KeyPress(sender As Object, e As KeyPressEventArgs) Handles PayrollSalaryBasic.KeyPress
        If Not (IsNumeric(e.KeyChar)) Then

            If e.KeyChar.ToString <> vbBack And e.KeyChar <> "." Then

                e.Handled = True

            End If

        End If
    End Sub
    ''' <summary>
    ''' Same digit, backspace and dot filter as PayrollSalaryBasic.
    ''' </summary>
    Private Sub PayrollSalaryHousing_KeyPress(sender As Object, e As KeyPressEventArgs) Handles PayrollSalaryHousing.KeyPress
        If Not (IsNumeric(e.KeyChar)) Then

            If e.KeyChar.ToString <> vbBack And e.KeyChar <> "." Then

                e.Handled = True

            End If

        End If
    End Sub
    ''' <summary>
    ''' Same digit, backspace and dot filter as PayrollSalaryBasic.
    ''' </summary>
    Private Sub PayrollSalaryTransportation_KeyPress(sender As Object, e As KeyPressEventArgs) Handles PayrollSalaryTransportation.KeyPress
        If Not (IsNumeric(e.KeyChar)) Then

            If e.KeyChar.ToString <> vbBack And e.KeyChar <> "." Then

                e.Handled = True

            End If

        End If
    End Sub
    ''' <summary>
    ''' Same digit, backspace and dot filter as PayrollSalaryBasic.
    ''' </summary>
    Private Sub PayrollSalaryFood_KeyPress(sender As Object, e As KeyPressEventArgs) Handles PayrollSalaryFood.KeyPress
        If Not (IsNumeric(e.KeyChar)) Then

            If e.KeyChar.ToString <> vbBack And e.KeyChar <> "." Then

                e.Handled = True

            End If

        End If
    End Sub
    ''' <summary>
    ''' Same digit, backspace and dot filter as PayrollSalaryBasic.
    ''' </summary>
    Private Sub PayrollSalaryContact_KeyPress(sender As Object, e As KeyPressEventArgs) Handles PayrollSalaryContact.KeyPress
        If Not (IsNumeric(e.KeyChar)) Then

            If e.KeyChar.ToString <> vbBack And e.KeyChar <> "." Then

                e.Handled = True

            End If

        End If
    End Sub
    ''' <summary>
    ''' Same digit, backspace and dot filter as PayrollSalaryBasic.
    ''' </summary>
    Private Sub PayrollSalaryOther_KeyPress(sender As Object, e As KeyPressEventArgs) Handles PayrollSalaryOther.KeyPress
        If Not (IsNumeric(e.KeyChar)) Then

            If e.KeyChar.ToString <> vbBack And e.KeyChar <> "." Then

                e.Handled = True

            End If

        End If
    End Sub


    ''' <summary>
    ''' Same filter; whatever is typed here is overwritten by the EmploBindSpend sum when
    ''' AddToPayrool runs.
    ''' </summary>
    Private Sub BindAmount_KeyPress(sender As Object, e As KeyPressEventArgs) Handles BindAmount.KeyPress
        If Not (IsNumeric(e.KeyChar)) Then

            If e.KeyChar.ToString <> vbBack And e.KeyChar <> "." Then

                e.Handled = True

            End If

        End If
    End Sub
    ''' <summary>
    ''' Same filter; because "." is accepted, fractional overtime hours can be typed.
    ''' </summary>
    Private Sub PayrollOvertimeHours_KeyPress(sender As Object, e As KeyPressEventArgs) Handles PayrollOvertimeHours.KeyPress
        If Not (IsNumeric(e.KeyChar)) Then

            If e.KeyChar.ToString <> vbBack And e.KeyChar <> "." Then

                e.Handled = True

            End If

        End If
    End Sub
    ''' <summary>
    ''' Same digit, backspace and dot filter as PayrollSalaryBasic.
    ''' </summary>
    Private Sub PayrollOvertimeAmount_KeyPress(sender As Object, e As KeyPressEventArgs) Handles PayrollOvertimeAmount.KeyPress
        If Not (IsNumeric(e.KeyChar)) Then

            If e.KeyChar.ToString <> vbBack And e.KeyChar <> "." Then

                e.Handled = True

            End If

        End If
    End Sub
    ''' <summary>
    ''' Same digit, backspace and dot filter as PayrollSalaryBasic.
    ''' </summary>
    Private Sub PayrollReward_KeyPress(sender As Object, e As KeyPressEventArgs) Handles PayrollReward.KeyPress
        If Not (IsNumeric(e.KeyChar)) Then

            If e.KeyChar.ToString <> vbBack And e.KeyChar <> "." Then

                e.Handled = True

            End If

        End If
    End Sub
    ''' <summary>
    ''' Same digit, backspace and dot filter as PayrollSalaryBasic.
    ''' </summary>
    Private Sub PayrollOtherAdds_KeyPress(sender As Object, e As KeyPressEventArgs) Handles PayrollOtherAdds.KeyPress
        If Not (IsNumeric(e.KeyChar)) Then

            If e.KeyChar.ToString <> vbBack And e.KeyChar <> "." Then

                e.Handled = True

            End If

        End If
    End Sub
    ''' <summary>
    ''' Same filter; the dot allows fractional absence days.
    ''' </summary>
    Private Sub PayrollEmploAbsenceDay_KeyPress(sender As Object, e As KeyPressEventArgs) Handles PayrollEmploAbsenceDay.KeyPress
        If Not (IsNumeric(e.KeyChar)) Then

            If e.KeyChar.ToString <> vbBack And e.KeyChar <> "." Then

                e.Handled = True

            End If

        End If
    End Sub

    ''' <summary>
    ''' Same digit, backspace and dot filter as PayrollSalaryBasic.
    ''' </summary>
    Private Sub PayrollEmploAbsenceAmount_KeyPress(sender As Object, e As KeyPressEventArgs) Handles PayrollEmploAbsenceAmount.KeyPress
        If Not (IsNumeric(e.KeyChar)) Then

            If e.KeyChar.ToString <> vbBack And e.KeyChar <> "." Then

                e.Handled = True

            End If

        End If
    End Sub
    ''' <summary>
    ''' Same digit, backspace and dot filter as PayrollSalaryBasic.
    ''' </summary>
    Private Sub PayrollPunishment_KeyPress(sender As Object, e As KeyPressEventArgs) Handles PayrollPunishment.KeyPress
        If Not (IsNumeric(e.KeyChar)) Then

            If e.KeyChar.ToString <> vbBack And e.KeyChar <> "." Then

                e.Handled = True

            End If

        End If
    End Sub
    ''' <summary>
    ''' Same digit, backspace and dot filter as PayrollSalaryBasic.
    ''' </summary>
    Private Sub PayrollDelay_KeyPress(sender As Object, e As KeyPressEventArgs) Handles PayrollDelay.KeyPress
        If Not (IsNumeric(e.KeyChar)) Then

            If e.KeyChar.ToString <> vbBack And e.KeyChar <> "." Then

                e.Handled = True

            End If

        End If
    End Sub
    ''' <summary>
    ''' Same digit, backspace and dot filter as PayrollSalaryBasic.
    ''' </summary>
    Private Sub PayrollLoans_KeyPress(sender As Object, e As KeyPressEventArgs) Handles PayrollLoans.KeyPress
        If Not (IsNumeric(e.KeyChar)) Then

            If e.KeyChar.ToString <> vbBack And e.KeyChar <> "." Then

                e.Handled = True

            End If

        End If
    End Sub
    ''' <summary>
    ''' Same digit, backspace and dot filter as PayrollSalaryBasic.
    ''' </summary>
    Private Sub PayrollEmploSocialSecurity_KeyPress(sender As Object, e As KeyPressEventArgs) Handles PayrollEmploSocialSecurity.KeyPress
        If Not (IsNumeric(e.KeyChar)) Then

            If e.KeyChar.ToString <> vbBack And e.KeyChar <> "." Then

                e.Handled = True

            End If

        End If
    End Sub
    ''' <summary>
    ''' Same digit, backspace and dot filter as PayrollSalaryBasic.
    ''' </summary>
    Private Sub PayrollCompSocialSecurity_KeyPress(sender As Object, e As KeyPressEventArgs) Handles PayrollCompSocialSecurity.KeyPress
        If Not (IsNumeric(e.KeyChar)) Then

            If e.KeyChar.ToString <> vbBack And e.KeyChar <> "." Then

                e.Handled = True

            End If

        End If
    End Sub
    ''' <summary>
    ''' Same digit, backspace and dot filter as PayrollSalaryBasic.
    ''' </summary>
    Private Sub PayrollOtherCut_KeyPress(sender As Object, e As KeyPressEventArgs) Handles PayrollOtherCut.KeyPress
        If Not (IsNumeric(e.KeyChar)) Then

            If e.KeyChar.ToString <> vbBack And e.KeyChar <> "." Then

                e.Handled = True

            End If

        End If
    End Sub
    ''' <summary>
    ''' Prorates each salary part as monthly amount divided by DaysInMOnth, times the days typed,
    ''' rounded to two decimals.
    ''' </summary>
    Private Sub PayrollInDayes_Leave(sender As Object, e As EventArgs) Handles PayrollInDayes.Leave
        ' A line that throws is skipped and the next one still runs, so one failed component keeps
        ' its old text while the others update.
        On Error Resume Next
        ' The basic salary source is the text of BPayrollSalaryBasic, not a field. Example: 3000
        ' with DaysInMOnth 30 and 20 days gives 100 × 20 = 2000.00.
        PayrollSalaryBasic.Text = CDec((Convert.ToDouble(CDec(BPayrollSalaryBasic.Text) / DaysInMOnth) * Val(PayrollInDayes.Text)).ToString("N2"))
        '____________________________________________________________________________________________________
        PayrollSalaryHousing.Text = CDec(((FileSalaryHousing / DaysInMOnth) * Val(PayrollInDayes.Text)).ToString("N2"))
        ' The other parts use their File fields. Example: 1000 over 31 days for 10 days gives
        ' 32.258… × 10, shown as 322.58. Val turns non-numeric day text into 0, which zeroes every
        ' part.
        PayrollSalaryTransportation.Text = CDec(((FileSalaryTransportation / DaysInMOnth) * Val(PayrollInDayes.Text)).ToString("N2"))
        PayrollSalaryFood.Text = CDec(((FileSalaryFood / DaysInMOnth) * Val(PayrollInDayes.Text)).ToString("N2"))
        PayrollSalaryContact.Text = CDec(((FileSalaryContact / DaysInMOnth) * Val(PayrollInDayes.Text)).ToString("N2"))
        PayrollSalaryOther.Text = CDec(((FileSalaryOther / DaysInMOnth) * Val(PayrollInDayes.Text)).ToString("N2"))
        ' Called only after all six components have been rewritten.
        ClcSum()
    End Sub
    Private Sub atoz_Click(sender As Object, e As EventArgs) Handles atoz.Click
        ' Flips ImageIndex between 1 and 2; any other index is left unchanged.
        If atoz.ImageIndex = 1 Then
            atoz.ImageIndex = 2
        ElseIf atoz.ImageIndex = 2 Then
            atoz.ImageIndex = 1
        End If
        ' Runs whether or not the index changed.
        fill_PayRoll()

    End Sub
End Class
