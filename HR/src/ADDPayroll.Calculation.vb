' Computes one employee's payroll for the selected month and writes each figure into the
' ADDPayroll form's text boxes. Account reads the employee's record through a reader on Conn2 that
' stays open until the end, because overtime and absence settings are read from that same row late
' in the method. It derives worked days from the hire date and subtracts vacation days queried
' over Conn. It then pro-rates each salary part, adds overtime and vacation settlements, and
' deducts absence, penalties, a loan installment and social security. ClcSum then forms the
' totals; ClearAcout resets the fields to zero text so ClcSum can parse them.
Imports DevExpress.XtraEditors
Imports System.Data.SqlClient
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraReports
Imports DevExpress.XtraReports.UI

Partial Public Class ADDPayroll
    Inherits Form

#Region "Clear Array"
    Sub Account()
        ' The outstanding loan balance is all loan debits minus all loan credits for the employee,
        ' with no month filter; it later caps the monthly loan deduction.
        PayrollTotalLoans.Text = NZ(Dsum("LoanDebitM", "EmploLoans", "EmploGID='" & EscapeSqlLiteral(GID.Text) & "'")) - NZ(Dsum("LoanCreditD", "EmploLoans", "EmploGID='" & EscapeSqlLiteral(GID.Text) & "'"))


        ' HYear and HMontheID are shared fields that filter each monthly query below.
        HYear = S_Year.Text
        HMontheID = S_MonthID.Text

        'تصفير رقم ومسمى مركز العمل 
        FileCostCenterID = 0
        FileCostCenterName = ""
        FileSalaryBasic = 0
        FileSalaryHousing = 0
        FileSalaryTransportation = 0
        FileSalaryFood = 0
        FileSalaryContact = 0
        FileSalaryOther = 0

        Dim FileHiringDate As Date
        Dim FileSalaryAll As Integer
        Dim FileLoanInstallment As Decimal
        Dim FileCitizenNo As String
        Dim FileSalaryInsurance As Decimal
        Dim InDayes As Decimal

        ' Conn2 is closed first if already open, so Open does not fail on an open connection; the
        ' reader it yields must stay open until the end of Account.
        Dim Sql_Temp As String = "SELECT  * FROM EmploMain  where GID= @GID"
        Dim Cmd5 As New SqlCommand(Sql_Temp, Conn2)
        Cmd5.Parameters.AddWithValue("@GID", GID.Text)
        If Conn2.State = ConnectionState.Open Then
            Conn2.Close()
        End If
        Conn2.Open()
        Dim dr As SqlDataReader
        dr = Cmd5.ExecuteReader()

        ' The first row for the GID supplies every File* value; later sections read more columns
        ' from this same row.
        dr.Read()
        FileCostCenterID = dr("CostCenterID").ToString
        FileCostCenterName = dr("CostCenterName").ToString
        FileHiringDate = dr("HiringDate").ToString
        FileSalaryBasic = dr("SalaryBasic").ToString
        BPayrollSalaryBasic.Text = FileSalaryBasic
        FileSalaryInsurance = dr("SalaryInsurance").ToString
        FileSalaryHousing = dr("SalaryHousing").ToString
        FileSalaryTransportation = dr("SalaryTransportation").ToString
        FileSalaryFood = dr("SalaryFood").ToString
        FileSalaryContact = dr("SalaryContact").ToString
        FileSalaryOther = dr("SalaryOther").ToString
        FileSalaryAll = dr("SalaryAll").ToString
        ' The loan installment is the most that can be deducted in one month, applied near the
        ' end.
        FileLoanInstallment = CDec(dr("LoanInstallment").ToString)
        FileCitizenNo = dr("CitizenNo").ToString
        FileSalaryInsurance = dr("SalaryInsurance").ToString

        ' DaysInMOnth is the divisor for every daily rate, chosen by the days-per-month setting
        ' text.
        DaysInMOnth = 0


        If G_PropDayesEffect = "العدد الفعلي لأيام الشهر" Then
            DaysInMOnth = DateTime.DaysInMonth(S_Year.Text, S_MonthID.Text)
        ElseIf G_PropDayesEffect = "جميع الشهور 30 يوم" Then
            DaysInMOnth = 30
        End If

        ' The month bounds are built as day/month/year text, the same order used for ToDATE.
        Dim FileFromDate As Date = "01" & "/" & S_MonthID.Text & "/" & S_Year.Text
        Dim ToDATE As Date
        ' Under the 30-day setting the month end is taken as day 30, but February has no 30th, so
        ' its real last day is used instead. For example, month 2 of 2024 gives 29/2/2024.
        If S_MonthID.Text <> 2 Then
            ToDATE = DaysInMOnth & "/" & Val(S_MonthID.Text) & "/" & S_Year.Text
        ElseIf S_MonthID.Text = 2 Then
            ToDATE = DateTime.DaysInMonth(S_Year.Text, S_MonthID.Text) & "/" & Val(S_MonthID.Text) & "/" & S_Year.Text
        End If


        ' A hire before the first of the month earns the full DaysInMOnth.
        If FileHiringDate < FileFromDate Then
            'موظف في
            InDayes = DaysInMOnth
        ElseIf FileHiringDate >= FileFromDate And FileHiringDate <= ToDATE Then
            ' For a hire within the month, one is added to DateDiff so both ends count. For example,
            ' hired 10/04 with the month ending 30/04 gives 21 days.
            InDayes = DateDiff(DateInterval.Day, FileHiringDate, ToDATE) + 1
            PayrollMemo.Text = "تاريخ التعيين" & FileHiringDate
        ElseIf FileHiringDate > ToDATE Then
            ' A hire after the month end earns nothing; the reader and Conn2 are closed and the
            ' method returns with only the memo written, so ClcSum is not run.
            InDayes = 0
            PayrollMemo.Text = "تاريخ التعيين" & FileHiringDate
            dr.Close()
            Conn2.Close()
            Exit Sub
        End If


        ' This first value is replaced once vacation days are subtracted below.
        PayrollInDayes.Text = InDayes

        'لجلب العدد الفعلي 
        '==================
        ListVac.Items.Clear()
        ' The vacation queries run on Conn, separate from Conn2 whose reader is still open.
        Dim ASqlCommand As SqlCommand
        Dim sqlDataAdapter As SqlDataAdapter
        Dim DataSet As DataSet
        Conn.Open()
        Try

            Dim strSQL As String = String.Empty
            ' AND binds tighter than OR, so each part is a full condition of its own. Vacations that
            ' start in the month, end in it, or cover the whole month are fetched.
            strSQL = "SELECT  * FROM EmploVacations  where (VacationCalculationID = 1) AND (Year(VacationFromDate) = @HYear) AND (MONTH(VacationFromDate) = @HMontheID) And (EmploGID = @EmploGID)  "
            strSQL &= " Or (VacationCalculationID = 1) AND (Year(VacationToDate) = @HYear) AND (MONTH(VacationToDate) = @HMontheID) And (EmploGID = @EmploGID)  "
            strSQL &= " Or (VacationCalculationID = 1) AND (VacationFromDate < @MonthFrom) AND (VacationToDate >= DATEADD(month, 1, @MonthFrom)) And (EmploGID = @EmploGID)  "
            ASqlCommand = New SqlCommand(strSQL, Conn)
            ASqlCommand.Parameters.AddWithValue("@MonthFrom", FileFromDate)
            ASqlCommand.Parameters.AddWithValue("@EmploGID", GID.Text)
            ASqlCommand.Parameters.AddWithValue("@HYear", HYear)
            ASqlCommand.Parameters.AddWithValue("@HMontheID", HMontheID)
            sqlDataAdapter = New SqlDataAdapter(ASqlCommand)
            DataSet = New DataSet
            DataSet.Clear()
            sqlDataAdapter.Fill(DataSet, "Table1")
            ' VacDayesCout is reset here and only increased afterwards, so the second query adds
            ' its days on top of these.
            Dim ICount As Integer = 0
            VacDayesCout.Text = 0
            While ICount <= DataSet.Tables(0).Rows.Count - 1

                Dim VacFrom As Date = DataSet.Tables(0).Rows(ICount).Item("VacationFromDate").ToString
                Dim VacTo As Date = DataSet.Tables(0).Rows(ICount).Item("VacationToDate").ToString
                ' Days are expanded from VacationFromDate through VacationToDate inclusive, and
                ' only those whose month is HMontheID are counted. For example, a vacation from
                ' 28/03 to 02/04 gives DiffCount 5, six days, of which 01/04 and 02/04 count for
                ' April.
                Dim DiffCount As Long = DateDiff(DateInterval.Day, VacFrom, VacTo)
                Dim I As Long = 0
                While I <= DiffCount
                    ' Each list row holds the employee id, the date and the kind of day.
                    Dim Arr(2) As String
                    Arr(0) = DataSet.Tables(0).Rows(ICount).Item("EmploGID").ToString
                    Arr(1) = CDate(DataSet.Tables(0).Rows(ICount).Item("VacationFromDate").ToString).AddDays(I)
                    Arr(2) = "Noraml"
                    Dim ItemList As New ListViewItem(Arr)
                    If Month(CDate(DataSet.Tables(0).Rows(ICount).Item("VacationFromDate").ToString).AddDays(I)) = HMontheID Then
                        VacDayesCout.Text = Val(VacDayesCout.Text) + 1
                        ListVac.Items.Add(ItemList)
                    End If
                    I += 1
                End While
                ICount += 1
            End While
            Conn.Close()

            '=================
            Conn.Open()
            strSQL = String.Empty
            ' Overstay days start the day after VacationToDate; rows are taken when that day, or
            ' the day before the return date, falls in the month.
            strSQL = "SELECT  EmploGID ,VacationReturnDate, DATEADD(day, 1, VacationToDate) as DateFrom  FROM EmploVacations  where (VacationOverCut = 1) AND (Year(DATEADD(day, 1, VacationToDate)) = @HYear) AND (MONTH(DATEADD(day, 1, VacationToDate) ) = @HMontheID) And (EmploGID = @EmploGID)  "
            strSQL &= " Or (VacationOverCut = 1) AND (Year(DATEADD(day, -1, VacationReturnDate)) = @HYear) AND (MONTH(DATEADD(day, -1, VacationReturnDate)) = @HMontheID) And (EmploGID = @EmploGID)  "
            ASqlCommand = New SqlCommand(strSQL, Conn)
            ASqlCommand.Parameters.AddWithValue("@EmploGID", GID.Text)
            ASqlCommand.Parameters.AddWithValue("@HYear", HYear)
            ASqlCommand.Parameters.AddWithValue("@HMontheID", HMontheID)
            sqlDataAdapter = New SqlDataAdapter(ASqlCommand)
            DataSet = New DataSet
            DataSet.Clear()
            sqlDataAdapter.Fill(DataSet, "Table1")
            ICount = 0
            While ICount <= DataSet.Tables(0).Rows.Count - 1
                Dim VacFrom As Date = DataSet.Tables(0).Rows(ICount).Item("DateFrom").ToString
                Dim VacTo As Date = DataSet.Tables(0).Rows(ICount).Item("VacationReturnDate").ToString
                ' Subtracting one leaves the return day out, so DateFrom through the day before
                ' return are counted. For example, an end of 10/05 and a return of 14/05 give
                ' DateFrom 11/05, DateDiff 3, DiffCount 2, and the days 11, 12 and 13.
                Dim DiffCount As Long = DateDiff(DateInterval.Day, VacFrom, VacTo) - 1
                Dim I As Long = 0

                While I <= DiffCount
                    Dim Arr(2) As String
                    Arr(0) = DataSet.Tables(0).Rows(ICount).Item("EmploGID").ToString
                    Arr(1) = CDate(DataSet.Tables(0).Rows(ICount).Item("DateFrom").ToString).AddDays(I)
                    ' The "Over" tag separates overstay days from plain vacation days in ListVac.
                    Arr(2) = "Over"
                    Dim ItemList As New ListViewItem(Arr)
                    If Month(CDate(DataSet.Tables(0).Rows(ICount).Item("DateFrom").ToString).AddDays(I)) = HMontheID Then
                        ListVac.Items.Add(ItemList)
                        VacDayesCout.Text = Val(VacDayesCout.Text) + 1

                    End If
                    I += 1
                End While
                ICount += 1
            End While
        Finally
            Conn.Close()
        End Try


        '========================
        InDayes = InDayes - Val(VacDayesCout.Text)
        ' InDayes now excludes both plain vacation and overstay days.
        PayrollInDayes.Text = InDayes

        '==================1
        PayrollSalaryBasic.Text = CDec((FileSalaryBasic / DaysInMOnth * InDayes).ToString("N2"))
        ' Each part, like basic salary, is its monthly amount divided by DaysInMOnth and
        ' multiplied by InDayes, formatted to two decimals and parsed back. For example, 3000 over
        ' 30 days with 21 days in gives 2100.00.
        PayrollSalaryHousing.Text = CDec((FileSalaryHousing / DaysInMOnth * InDayes).ToString("N2"))
        PayrollSalaryTransportation.Text = CDec((FileSalaryTransportation / DaysInMOnth * InDayes).ToString("N2"))
        PayrollSalaryFood.Text = CDec((FileSalaryFood / DaysInMOnth * InDayes).ToString("N2"))
        PayrollSalaryContact.Text = CDec((FileSalaryContact / DaysInMOnth * InDayes).ToString("N2"))
        PayrollSalaryOther.Text = CDec((FileSalaryOther / DaysInMOnth * InDayes).ToString("N2"))

        '======================

        '------2
        PayrollOtherAdds.Text = NZ(Dsum("EndVacationAmount", "EmploVacations", "MakeEndVacation='True'  and Year(MoveToPayRoll)='" & EscapeSqlLiteral(HYear) & "' and Month(MoveToPayRoll)='" & EscapeSqlLiteral(HMontheID) & "' and EmploGID='" & EscapeSqlLiteral(GID.Text) & "'"))
        ' A positive end-of-vacation settlement moved to payroll this month is noted in the memo.
        If CDec(PayrollOtherAdds.Text) > 0 Then
            PayrollMemo.Text = PayrollMemo.Text + " - تم إضافة مبلغ تصفية بدل أجازة إلى الإضافات الأخرى"
        End If


        ' These columns come from the EmploMain row still held by the open reader.
        FileWorkingHours = CDec(dr("WorkingHours").ToString)
        FileOvertimeAverage = CDec(dr("OvertimeAverage").ToString)
        FileOvertimeSalaryHousing = dr("OvertimeSalaryHousing").ToString
        FileOvertimeSalaryTransportation = dr("OvertimeSalaryTransportation").ToString
        FileOvertimeSalaryFood = dr("OvertimeSalaryFood").ToString
        FileOvertimeSalaryContact = dr("OvertimeSalaryContact").ToString
        FileOvertimeSalaryOther = dr("OvertimeSalaryOther").ToString

        ' The overtime base is basic salary plus each allowance whose overtime flag is set.
        TotalSalaryForOvertime = CDec(FileSalaryBasic + IIf(FileOvertimeSalaryHousing = True, FileSalaryHousing, 0) + IIf(FileOvertimeSalaryTransportation = True, FileSalaryTransportation, 0) + IIf(FileOvertimeSalaryFood = True, FileSalaryFood, 0) + IIf(FileOvertimeSalaryContact = True, FileSalaryContact, 0) + IIf(FileOvertimeSalaryOther = True, FileSalaryOther, 0))
        Dim OvertimeHours As Decimal
        OvertimeHours = CDec(NZ(Dsum("OvertimeHours", "EmploOvertime", "EmploGID='" & EscapeSqlLiteral(GID.Text) & "' and Year(OvertimeDate)='" & EscapeSqlLiteral(HYear) & "' and Month(OvertimeDate)='" & EscapeSqlLiteral(HMontheID) & "'")))
        PayrollOvertimeHours.Text = OvertimeHours


        ' Both hourly rates divide a monthly amount by DaysInMOnth and then by the daily working
        ' hours.
        OverTimeHourAmountWithDivision = CDec(NZ(TotalSalaryForOvertime / DaysInMOnth / FileWorkingHours))
        OverTimeHourAmountWithoutDivision = CDec(NZ(FileSalaryBasic / DaysInMOnth / FileWorkingHours))


        ' For example, with an overtime base of 4000, basic 3000, 30 days and 8 hours, the rates
        ' are about 16.667 and 12.5. Ten hours at average 1.5 give 250 when the setting is False.
        ' When it is True they give 166.67 + 62.50 = 229.17.
        Select Case G_PropOvertimeDivision
            Case False
                PayrollOvertimeAmount.Text = (OvertimeHours * OverTimeHourAmountWithDivision) * Val(FileOvertimeAverage)
            Case True
                ' Here the overtime base rate pays each hour once, and only the excess of the
                ' average over one is paid at the basic rate.
                PayrollOvertimeAmount.Text = OvertimeHours * OverTimeHourAmountWithDivision
                PayrollOvertimeAmount.Text = Val(PayrollOvertimeAmount.Text) + (OvertimeHours * OverTimeHourAmountWithoutDivision) * (Val(FileOvertimeAverage) - 1)
        End Select


        '------------
        FileAbsenceAverage = CDec(dr("AbsenceAverage").ToString)
        FileAbsenceSalaryHousing = dr("AbsenceSalaryHousing").ToString
        FileAbsenceSalaryTransportation = dr("AbsenceSalaryTransportation").ToString
        FileAbsenceSalaryFood = dr("AbsenceSalaryFood").ToString
        FileAbsenceSalaryContact = dr("AbsenceSalaryContact").ToString
        FileAbsenceSalaryOther = dr("AbsenceSalaryOther").ToString

        ' The absence base is built like the overtime base, from the absence flags.
        TotalSalaryForAbsence = CDec(FileSalaryBasic + IIf(FileAbsenceSalaryHousing = True, FileSalaryHousing, 0) + IIf(FileAbsenceSalaryTransportation = True, FileSalaryTransportation, 0) + IIf(FileAbsenceSalaryFood = True, FileSalaryFood, 0) + IIf(FileAbsenceSalaryContact = True, FileSalaryContact, 0) + IIf(FileAbsenceSalaryOther = True, FileSalaryOther, 0))
        Dim AbsenceDays As Decimal
        AbsenceDays = CDec(NZ(Dsum("AbsenceDays", "EmploAbsence", "EmploGID='" & EscapeSqlLiteral(GID.Text) & "' and Year(AbsenceFromDate)='" & EscapeSqlLiteral(HYear) & "' and Month(AbsenceFromDate)='" & EscapeSqlLiteral(HMontheID) & "' and AbsenceCalculationID='1'")))
        PayrollEmploAbsenceDay.Text = AbsenceDays
        ' The absence deduction is the daily base rate times the absence days, scaled by the
        ' absence average. Only records with AbsenceCalculationID 1, grouped by the month of
        ' AbsenceFromDate, are summed.
        PayrollEmploAbsenceAmount.Text = CDec(((TotalSalaryForAbsence / DaysInMOnth * AbsenceDays) * FileAbsenceAverage).ToString("N2"))

        '------4
        PayrollPunishment.Text = NZ(Dsum("PunishmentAmount", "EmploPunishment", "EmploGID='" & EscapeSqlLiteral(GID.Text) & "' and Year(PunishmentApprovalDate)='" & EscapeSqlLiteral(HYear) & "' and Month(PunishmentApprovalDate)='" & EscapeSqlLiteral(HMontheID) & "'"))
        '------5
        PayrollReward.Text = NZ(Dsum("RewardAmount", "EmploReward", "EmploGID='" & EscapeSqlLiteral(GID.Text) & "' and Year(RewardApprovalDate)='" & EscapeSqlLiteral(HYear) & "' and Month(RewardApprovalDate)='" & EscapeSqlLiteral(HMontheID) & "'"))
        '------6  
        If Val(PayrollTotalLoans.Text) > 0 Then
            ' The deduction is the smaller of balance and installment. For example, a balance of
            ' 500 with an installment of 1000 deducts 500, and a balance of zero or less deducts
            ' nothing.
            If Val(PayrollTotalLoans.Text) <= FileLoanInstallment Then
                PayrollLoans.Text = PayrollTotalLoans.Text
            ElseIf Val(PayrollTotalLoans.Text) > FileLoanInstallment Then
                PayrollLoans.Text = (FileLoanInstallment)
            End If
        Else
            PayrollLoans.Text = 0
        End If

        ' Both shares are percentages of the insured salary, with rates chosen by the citizen or
        ' resident text; any other text leaves both fields as they were.
        If FileCitizenNo = "مواطن" Then
            '------7    
            PayrollCompSocialSecurity.Text = CDec((FileSalaryInsurance * G_PropCitizenCompanySoInsurance) / 100)
            PayrollEmploSocialSecurity.Text = CDec((FileSalaryInsurance * G_PropCitizenEmploSoInsurance) / 100)
        ElseIf FileCitizenNo = "مقيم" Then
            PayrollCompSocialSecurity.Text = CDec((FileSalaryInsurance * G_PropNonCitizenCompanySoInsurance) / 100)
            PayrollEmploSocialSecurity.Text = CDec((FileSalaryInsurance * G_PropNonCitizenEmploSoInsurance) / 100)
        End If

        ' ClcSum reads the fields just written, plus PayrollDelay and PayrollOtherCut, which
        ' Account does not set.
        ClcSum()
        ' The reader opened on Conn2 is released only now, after its last column was read.
        dr.Close()
        Conn2.Close()
    End Sub
    ''' <summary>
    ''' Every amount field is reset to "0" rather than empty text, so later CDec calls in ClcSum can
    ''' parse them.
    ''' </summary>
    Sub ClearAcout()
        GID.Text = ""
        ArName.Text = ""
        BPayrollSalaryBasic.Text = "0"


        PayrollTotalLoans.Text = "0"
        PayrollInDayes.Text = "0"
        PayrollMemo.Text = ""
        PayrollSalaryBasic.Text = "0"
        PayrollSalaryHousing.Text = "0"
        PayrollSalaryTransportation.Text = "0"
        PayrollSalaryFood.Text = "0"
        PayrollSalaryContact.Text = "0"
        PayrollSalaryOther.Text = "0"
        PayrollTotalSalary.Text = "0"
        PayrollOvertimeHours.Text = "0"
        PayrollOvertimeAmount.Text = "0"
        PayrollReward.Text = "0"
        PayrollOtherAdds.Text = "0"
        PayrollTotalAdds.Text = "0"
        PayrollEmploAbsenceDay.Text = "0"
        PayrollEmploAbsenceAmount.Text = "0"
        PayrollPunishment.Text = "0"
        PayrollDelay.Text = "0"
        PayrollLoans.Text = "0"
        PayrollTotalLoans.Text = "0"
        PayrollEmploSocialSecurity.Text = "0"
        PayrollCompSocialSecurity.Text = "0"
        PayrollOtherCut.Text = "0"
        PayrollTotalCut.Text = "0"
        PayrollNet.Text = "0"
        VacDayesCout.Text = "0"
        BindAmount.Text = 0
    End Sub

    ''' <summary>
    ''' Totals are rebuilt from the text boxes, so each must hold numeric text. Only the employee
    ''' social-security share is deducted; the company share is shown but not subtracted.
    ''' </summary>
    Sub ClcSum()
        PayrollTotalSalary.Text = CDec(PayrollSalaryBasic.Text) + CDec(PayrollSalaryHousing.Text) + CDec(PayrollSalaryTransportation.Text) + CDec(PayrollSalaryFood.Text) + CDec(PayrollSalaryContact.Text) + CDec(PayrollSalaryOther.Text)
        PayrollTotalAdds.Text = CDec(PayrollOvertimeAmount.Text) + CDec(PayrollReward.Text) + CDec(PayrollOtherAdds.Text)
        PayrollTotalCut.Text = CDec(PayrollEmploAbsenceAmount.Text) + CDec(PayrollPunishment.Text) + CDec(PayrollDelay.Text) + CDec(PayrollLoans.Text) + CDec(PayrollEmploSocialSecurity.Text) + CDec(PayrollOtherCut.Text)
        ' Net pay is pro-rated salary plus additions minus deductions.
        PayrollNet.Text = CDec(PayrollTotalSalary.Text) + CDec(PayrollTotalAdds.Text) - CDec(PayrollTotalCut.Text)
    End Sub

    ''' <summary>
    ''' Single quotes are doubled so a value stays inside the quoted literal of a Dsum criterion.
    ''' For example, a'b becomes a''b, and Nothing becomes empty text through Convert.ToString.
    ''' </summary>
    Private Shared Function EscapeSqlLiteral(value As Object) As String
        Return Convert.ToString(value).Replace("'", "''")
    End Function
#End Region
    ''' <summary>
    ''' Only digits, backspace and the decimal point reach the box.
    ''' </summary>
    Private Sub PayrollInDayes_KeyPress(sender As Object, e As KeyPressEventArgs) Handles PayrollInDayes.KeyPress
        If Not IsNumeric(e.KeyChar) AndAlso Not e.KeyChar = ChrW(Keys.Back) AndAlso Not e.KeyChar = "." Then
            e.Handled = True
        End If
    End Sub
    ''' <summary>
    ''' A cleared box is reset to "0" so it always holds a number.
    ''' </summary>
    Private Sub PayrollInDayes_KeyUp(sender As Object, e As KeyEventArgs) Handles PayrollInDayes.KeyUp
        Dim myTextbox As TextBox
        myTextbox = sender

        If String.IsNullOrEmpty(myTextbox.Text) = True Then
            myTextbox.Text = "0"
        End If
    End Sub
End Class
