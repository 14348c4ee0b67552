' Computes an employee's final settlement on the form. Account fills the payroll boxes for the
' month of EndTargetDate, and ClcEnderSum adds the checked settlement parts into a net. Account
' reads the employee row once through a reader on Conn2 that stays open for the whole method,
' while vacation queries run on Conn and sums come from Dsum. Worked days start from the hiring
' date, then lose vacation days and the days after the target date, and each salary part is
' prorated by that count. Check boxes and the add and cut boxes re-run ClcEnderSum whenever they
' change.
Imports System.Data.SqlClient


Partial Public Class EmploEndFinal
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Needs EmploGID and EndTargetDate filled in. EndTargetDate goes through CDate several times,
    ''' so it must hold a valid date for the whole run.
    ''' </summary>
    Sub Account()

        ' The outstanding loan balance is all LoanDebitM minus all LoanCreditD for the employee,
        ' with no month filter. Each sum is first passed through NZ.
        PayrollTotalLoans.Text = NZ(Dsum("LoanDebitM", "EmploLoans", "EmploGID='" & SqlTextLiteral(EmploGID.Text) & "'")) - NZ(Dsum("LoanCreditD", "EmploLoans", "EmploGID='" & SqlTextLiteral(EmploGID.Text) & "'"))
        ' Every monthly lookup below is keyed on the year and month of EndTargetDate.
        Dim MyYear = Year(CDate(EndTargetDate.Text))
        Dim MyMonth = Month(CDate(EndTargetDate.Text))
        PayrollYear.Text = MyYear
        PayrollMonthNum.Text = MyMonth

        Dim MouthDays As Integer
        Dim CostCenterID As Integer
        Dim CostCenterName As String = ""
        Dim HiringDate As Date
        Dim SalaryBasic As Decimal
        Dim SalaryInsurance As Decimal
        Dim SalaryHousing As Decimal
        Dim SalaryTransportation As Decimal
        Dim SalaryFood As Decimal
        Dim SalaryContact As Decimal
        Dim SalaryOther As Decimal
        Dim SalaryAll As Integer

        Dim WorkingHours As Decimal
        Dim OvertimeAverage As Decimal
        Dim OvertimeSalaryHousing As Boolean
        Dim OvertimeSalaryTransportation As Boolean
        Dim OvertimeSalaryFood As Boolean
        Dim OvertimeSalaryContact As Boolean
        Dim OvertimeSalaryOther As Boolean
        Dim DailyOvertimeSalary As Decimal
        Dim HourOvertimeSalary As Decimal
        Dim OvertimeHours As Decimal

        Dim AbsenceAverage As Decimal
        Dim AbsenceSalaryHousing As Boolean
        Dim AbsenceSalaryTransportation As Boolean
        Dim AbsenceSalaryFood As Boolean
        Dim AbsenceSalaryContact As Boolean
        Dim AbsenceSalaryOther As Boolean
        Dim DailyAbsenceSalary As Decimal
        Dim AbsenceDays As Decimal
        Dim LoanInstallment As Decimal
        Dim CitizenNo As String
        Dim Sqltxtg As String = "SELECT  * FROM " &
                        "EmploMain  where GID= @GID"
        Dim cmdg As New SqlCommand(Sqltxtg, Conn2)
        cmdg.Parameters.AddWithValue("@GID", EmploGID.Text)

        ' Opening a connection that is already open throws, so any open Conn2 is closed first.
        If Conn2.State = ConnectionState.Open Then Conn2.Close()
        Conn2.Open()
        Dim dr As SqlDataReader
        dr = cmdg.ExecuteReader
        dr.Read()
        CostCenterID = (dr("CostCenterID").ToString)

        CostCenterName = (dr("CostCenterName").ToString)
        HiringDate = (dr("HiringDate").ToString)
        SalaryBasic = (dr("SalaryBasic").ToString)
        SalaryInsurance = (dr("SalaryInsurance").ToString)
        SalaryHousing = (dr("SalaryHousing").ToString)
        SalaryTransportation = (dr("SalaryTransportation").ToString)
        SalaryFood = (dr("SalaryFood").ToString)
        SalaryContact = (dr("SalaryContact").ToString)
        SalaryOther = (dr("SalaryOther").ToString)
        SalaryAll = (dr("SalaryAll").ToString)
        LoanInstallment = (dr("LoanInstallment").ToString)
        CitizenNo = (dr("CitizenNo").ToString)

        SalaryInsurance = (dr("SalaryInsurance").ToString)
        MouthDays = 0


        ' One setting text uses the calendar length of the month and the other a fixed 30.
        ' MouthDays is the divisor for every daily rate below.
        If G_PropDayesEffect = "العدد الفعلي لأيام الشهر" Then
            MouthDays = Date.DaysInMonth(MyYear, MyMonth)
        ElseIf G_PropDayesEffect = "جميع الشهور 30 يوم" Then
            MouthDays = 30
        End If
        Dim startMonthDate As Date = CDate("01/" & MyMonth & "/" & MyYear)
        ' The month end is capped at the real month length. In 30-day mode February 2023 ends on
        ' the 28th, because Min(30, 28) = 28.
        Dim EndMonthDate As Date = CDate(Math.Min(MouthDays, Date.DaysInMonth(MyYear, MyMonth)) & "/" & Val(MyMonth) & "/" & MyYear)
        Dim DateDayes As Decimal = 0
        If HiringDate < startMonthDate Then
            DateDayes = MouthDays
        ElseIf HiringDate >= startMonthDate And HiringDate <= EndMonthDate Then
            ' The hiring day itself is counted, so hiring on the 10th of a 30-day month gives
            ' 21 days.
            DateDayes = DateDiff(DateInterval.Day, HiringDate, EndMonthDate) + 1
            PayrollMemo.Text = "تاريخ التعيين" & HiringDate
        ElseIf HiringDate > EndMonthDate Then
            ' Hired after this month: the count is 0 and the method exits early. Every payroll box
            ' except PayrollMemo keeps its earlier value.
            DateDayes = 0
            PayrollMemo.Text = "تاريخ التعيين" & HiringDate
            dr.Close()
            Conn2.Close()
            Exit Sub
        End If
        PayrollInDayes.Text = DateDayes


        ListVac.Items.Clear()

        ' Conn2 still holds the open reader dr, so the vacation queries run on the separate Conn.
        Conn.Open()
        Try

            Dim SqlCom As SqlCommand
            Dim da As SqlDataAdapter
            Dim ds As DataSet

            Dim SqlText As String = String.Empty

            ' SQL binds AND tighter than OR, so each part repeats the employee and calculation
            ' filters. Only vacations that start or end in the month, or cover it whole, are returned.
            SqlText = "SELECT  * FROM EmploVacations  where (VacationCalculationID = 1) AND (Year(VacationFromDate) ='" & MyYear & "') AND (MONTH(VacationFromDate) ='" & MyMonth & "') And (EmploGID = @EmploGID)  "
            SqlText = SqlText & " Or (VacationCalculationID = 1) AND (Year(VacationToDate) ='" & MyYear & "') AND (MONTH(VacationToDate) ='" & MyMonth & "') And (EmploGID = @EmploGID)  "
            SqlText = SqlText & " Or (VacationCalculationID = 1) AND (VacationFromDate < @MonthStart) AND (VacationToDate >= @NextMonthStart) And (EmploGID = @EmploGID)  "

            SqlCom = New SqlCommand(SqlText, Conn)
            SqlCom.Parameters.AddWithValue("@EmploGID", EmploGID.Text)
            SqlCom.Parameters.AddWithValue("@MonthStart", startMonthDate)
            SqlCom.Parameters.AddWithValue("@NextMonthStart", startMonthDate.AddMonths(1))
            da = New SqlDataAdapter(SqlCom)
            ds = New DataSet

            ds.Clear()
            da.Fill(ds, "Table1")

            Dim p As Integer = 0

            VacDayesCout.Text = 0

            ' Each vacation is expanded day by day, including both ends. Only days that fall in
            ' MyMonth are listed, and only those up to the target date are counted, so 28 Jan to
            ' 3 Feb counted for February gives 3 days.
            For p = 0 To ds.Tables(0).Rows.Count - 1
                Dim DiffDays As Long = DateDiff(DateInterval.Day, CDate(ds.Tables(0).Rows(p)("VacationFromDate").ToString), CDate(ds.Tables(0).Rows(p)("VacationToDate").ToString))
                For t As Long = 0 To DiffDays
                    Dim itmx(2) As String
                    itmx(0) = ds.Tables(0).Rows(p)("EmploGID").ToString
                    itmx(1) = CDate(ds.Tables(0).Rows(p)("VacationFromDate").ToString).AddDays(t)
                    itmx(2) = "Noraml"
                    Dim Lvi = New ListViewItem(itmx)
                    If Month(CDate(ds.Tables(0).Rows(p)("VacationFromDate").ToString).AddDays(t)) = MyMonth Then
                        If CDate(ds.Tables(0).Rows(p)("VacationFromDate").ToString).AddDays(t).Date <= CDate(EndTargetDate.Text).Date Then VacDayesCout.Text = Val(VacDayesCout.Text) + 1
                        ListVac.Items.Add(Lvi)
                    End If

                Next
            Next
            Conn.Close()

            '''''over
            Conn.Open()

            SqlText = String.Empty

            ' Overstay days are the days after VacationToDate up to the day before
            ' VacationReturnDate, for vacations flagged VacationOverCut. A row is picked when its
            ' first or last overstay day falls in the month.
            SqlText = "SELECT  EmploGID ,VacationReturnDate, DATEADD(day, 1, VacationToDate) as DateFrom  FROM EmploVacations  where (VacationOverCut = 1) AND (Year(DATEADD(day, 1, VacationToDate)) ='" & MyYear & "') AND (MONTH(DATEADD(day, 1, VacationToDate) ) ='" & MyMonth & "') And (EmploGID = @EmploGID)  "
            SqlText = SqlText & " Or (VacationOverCut = 1) AND (Year(DATEADD(day, -1, VacationReturnDate)) ='" & MyYear & "') AND (MONTH(DATEADD(day, -1, VacationReturnDate)) ='" & MyMonth & "') And (EmploGID = @EmploGID)  "

            SqlCom = New SqlCommand(SqlText, Conn)
            SqlCom.Parameters.AddWithValue("@EmploGID", EmploGID.Text)
            da = New SqlDataAdapter(SqlCom)
            ds = New DataSet

            ds.Clear()
            da.Fill(ds, "Table1")

            p = 0
            For p = 0 To ds.Tables(0).Rows.Count - 1
                ' Minus one keeps the return day out. With a vacation ending on the 10th and a
                ' return on the 14th, DateFrom is the 11th, the difference is 3 - 1 = 2, and k
                ' runs 0 to 2, which gives the 11th, 12th and 13th. A return on the day after
                ' VacationToDate makes the difference -1, so no day is added.
                Dim DiffDays As Long = DateDiff(DateInterval.Day, CDate(ds.Tables(0).Rows(p)("DateFrom").ToString), CDate(ds.Tables(0).Rows(p)("VacationReturnDate").ToString)) - 1
                For k As Long = 0 To DiffDays
                    Dim itmx(2) As String
                    itmx(0) = ds.Tables(0).Rows(p)("EmploGID").ToString
                    itmx(1) = CDate(ds.Tables(0).Rows(p)("DateFrom").ToString).AddDays(k)
                    ' These rows are tagged "Over" so they can be told apart from regular vacation
                    ' days in ListVac. They are counted into VacDayesCout the same way.
                    itmx(2) = "Over"
                    Dim Lvi = New ListViewItem(itmx)

                    If Month(CDate(ds.Tables(0).Rows(p)("DateFrom").ToString).AddDays(k)) = MyMonth Then
                        ListVac.Items.Add(Lvi)
                        If CDate(ds.Tables(0).Rows(p)("DateFrom").ToString).AddDays(k).Date <= CDate(EndTargetDate.Text).Date Then VacDayesCout.Text = Val(VacDayesCout.Text) + 1
                    End If

                Next
            Next
        Finally
            ' Conn is closed here even when a query throws. The reader dr on Conn2 is still needed
            ' after this point.
            Conn.Close()
        End Try

        ' Vacation and overstay days are not paid.
        DateDayes = DateDayes - Val(VacDayesCout.Text)
        PayrollInDayes.Text = DateDayes
        ' x is the number of month days after the target date. For example, with MouthDays 30, a
        ' target of the 20th and 2 vacation days, a full month gives 30 - 2 - 10 = 18 days.
        Dim x As Integer = MouthDays - CDate(EndTargetDate.Text).ToString("dd")

        DateDayes = DateDayes - x
        PayrollInDayes.Text = DateDayes

        ' Each part is monthly amount / MouthDays × days, rounded to 2 places through "N2" and
        ' then read back with CDec. For example, 3000 / 30 × 18 = 1800.00.
        PayrollSalaryBasic.Text = CDec(((SalaryBasic / MouthDays * Convert.ToDecimal(DateDayes)).ToString("N2")))
        PayrollSalaryHousing.Text = CDec(((SalaryHousing / MouthDays * Convert.ToDecimal(DateDayes)).ToString("N2")))
        PayrollSalaryTransportation.Text = CDec(((SalaryTransportation / MouthDays * Convert.ToDecimal(DateDayes)).ToString("N2")))
        PayrollSalaryFood.Text = CDec(((SalaryFood / MouthDays * Convert.ToDecimal(DateDayes)).ToString("N2")))
        PayrollSalaryContact.Text = CDec(((SalaryContact / MouthDays * Convert.ToDecimal(DateDayes)).ToString("N2")))
        PayrollSalaryOther.Text = CDec(((SalaryOther / MouthDays * Convert.ToDecimal(DateDayes)).ToString("N2")))
        ' Other adds are the end-vacation amounts that were moved to payroll in this month.
        PayrollOtherAdds.Text = NZ(Dsum("EndVacationAmount", "EmploVacations", "MakeEndVacation='True'  and Year(MoveToPayRoll)='" & MyYear & "' and Month(MoveToPayRoll)='" & MyMonth & "' and EmploGID='" & SqlTextLiteral(EmploGID.Text) & "'"))

        ' These fields still come from the reader opened at the start, so dr must stay open until
        ' the absence settings below are read.
        WorkingHours = CDec(dr("WorkingHours").ToString)
        OvertimeAverage = CDec(dr("OvertimeAverage").ToString)
        OvertimeSalaryHousing = CBool(dr("OvertimeSalaryHousing").ToString)
        OvertimeSalaryTransportation = CBool(dr("OvertimeSalaryTransportation").ToString)
        OvertimeSalaryFood = CBool(dr("OvertimeSalaryFood").ToString)
        OvertimeSalaryContact = CBool(dr("OvertimeSalaryContact").ToString)
        OvertimeSalaryOther = CBool(dr("OvertimeSalaryOther").ToString)
        DailyOvertimeSalary = CDec(SalaryBasic + IIf(OvertimeSalaryHousing = True, SalaryHousing, 0) + IIf(OvertimeSalaryTransportation = True, SalaryTransportation, 0) + IIf(OvertimeSalaryFood = True, SalaryFood, 0) + IIf(OvertimeSalaryContact = True, SalaryContact, 0) + IIf(OvertimeSalaryOther = True, SalaryOther, 0))

        OvertimeHours = NZ(Dsum("OvertimeHours", "EmploOvertime", "EmploGID='" & SqlTextLiteral(EmploGID.Text) & "' and Year(OvertimeDate)='" & MyYear & "' and Month(OvertimeDate)='" & MyMonth & "'"))
        PayrollOvertimeHours.Text = OvertimeHours
        ' For example, 3000 basic plus 750 housing is 3750. Then 3750 / 30 / 8 = 15.625 per hour.
        HourOvertimeSalary = NZ(DailyOvertimeSalary / MouthDays / WorkingHours)

        Dim HourOvertimeSalaryNonAffect As Decimal = NZ(SalaryBasic / MouthDays / WorkingHours)
        ' Without division, the hours are paid at the full rate times the multiplier, so 10 ×
        ' 15.625 × 1.5 = 234.375. With division, only the extra above 1× uses the basic-only rate.
        ' That gives 10 × 15.625 + 10 × 12.5 × 0.5 = 218.75.
        If G_PropOvertimeDivision = False Then
            PayrollOvertimeAmount.Text = OvertimeHours * HourOvertimeSalary * Val(OvertimeAverage)
        ElseIf G_PropOvertimeDivision = True Then
            PayrollOvertimeAmount.Text = (OvertimeHours * HourOvertimeSalary)
            PayrollOvertimeAmount.Text = Val(PayrollOvertimeAmount.Text) + (OvertimeHours * HourOvertimeSalaryNonAffect * (Val(OvertimeAverage) - 1))
        End If

        AbsenceAverage = CDec(dr("AbsenceAverage").ToString)
        AbsenceSalaryHousing = CBool(dr("AbsenceSalaryHousing").ToString)
        AbsenceSalaryTransportation = CBool(dr("AbsenceSalaryTransportation").ToString)
        AbsenceSalaryFood = CBool(dr("AbsenceSalaryFood").ToString)
        AbsenceSalaryContact = CBool(dr("AbsenceSalaryContact").ToString)
        AbsenceSalaryOther = CBool(dr("AbsenceSalaryOther").ToString)
        ' This builds the absence base in the same way as the overtime base, but uses the absence
        ' flags.
        DailyAbsenceSalary = CDec(SalaryBasic + IIf(AbsenceSalaryHousing = True, SalaryHousing, 0) + IIf(AbsenceSalaryTransportation = True, SalaryTransportation, 0) + IIf(AbsenceSalaryFood = True, SalaryFood, 0) + IIf(AbsenceSalaryContact = True, SalaryContact, 0) + IIf(AbsenceSalaryOther = True, SalaryOther, 0))

        ' Only absences with AbsenceCalculationID 1 that start in the month are counted.
        AbsenceDays = NZ(Dsum("AbsenceDays", "EmploAbsence", "EmploGID='" & SqlTextLiteral(EmploGID.Text) & "' and Year(AbsenceFromDate)='" & MyYear & "' and Month(AbsenceFromDate)='" & MyMonth & "' and AbsenceCalculationID='1'"))
        PayrollEmploAbsenceDay.Text = AbsenceDays
        ' For example, 3750 / 30 × 2 days × an average of 1 gives 250.00.
        PayrollEmploAbsenceAmount.Text = CDec((DailyAbsenceSalary / MouthDays * AbsenceDays * AbsenceAverage).ToString("N2"))

        ' Punishments and rewards are picked by the month of their approval date.
        PayrollPunishment.Text = NZ(Dsum("PunishmentAmount", "EmploPunishment", "EmploGID='" & SqlTextLiteral(EmploGID.Text) & "' and Year(PunishmentApprovalDate)='" & MyYear & "' and Month(PunishmentApprovalDate)='" & MyMonth & "'"))
        PayrollReward.Text = NZ(Dsum("RewardAmount", "EmploReward", "EmploGID='" & SqlTextLiteral(EmploGID.Text) & "' and Year(RewardApprovalDate)='" & MyYear & "' and Month(RewardApprovalDate)='" & MyMonth & "'"))
        ' Only a positive balance is deducted. A zero or credit balance gives 0.
        If Val(PayrollTotalLoans.Text) > 0 Then
            PayrollLoans.Text = PayrollTotalLoans.Text
        Else
            PayrollLoans.Text = 0
        End If
        ' Insurance rates are percentages chosen by CitizenNo. For example, 5000 × 10 / 100 = 500.
        ' Any other value sets both fields to 0.
        If CitizenNo = "مواطن" Then
            PayrollCompSocialSecurity.Text = SalaryInsurance * G_PropCitizenCompanySoInsurance / 100
            PayrollEmploSocialSecurity.Text = SalaryInsurance * G_PropCitizenEmploSoInsurance / 100
        ElseIf CitizenNo = "مقيم" Then
            PayrollCompSocialSecurity.Text = SalaryInsurance * G_PropNonCitizenCompanySoInsurance / 100
            PayrollEmploSocialSecurity.Text = SalaryInsurance * G_PropNonCitizenEmploSoInsurance / 100
        Else
            PayrollCompSocialSecurity.Text = 0
            PayrollEmploSocialSecurity.Text = 0
        End If
        ' ClcSum runs after every payroll box above is filled. The reader and Conn2 are closed
        ' only after it runs.
        ClcSum()
        dr.Close()
        Conn2.Close()


    End Sub
    Sub ClcEnderSum()
        ' A blank box counts as 0. A non-numeric box leaves the net empty instead of a partial
        ' total.
        On Error GoTo AmountError

        Dim myAdd, myCut As Decimal

        ' Each addition counts only when its check box is ticked. BindAmount follows PayRollCalc
        ' along with PayrollNet, and OtherAdds is always added.
        myAdd = (CDec(IIf(VacationCalc.Checked = True, AmountText(EndVacationAmount.Text), 0)) + CDec(IIf(EndCalc.Checked = True, AmountText(EndAmount.Text), 0)) + CDec(IIf(TicketCalc.Checked = True, AmountText(TicketTotal.Text), 0)) + CDec(IIf(PayRollCalc.Checked = True, AmountText(PayrollNet.Text), 0)) + CDec(AmountText(OtherAdds.Text)) + CDec(IIf(PayRollCalc.Checked = True, AmountText(BindAmount.Text), 0)))
        ' Cuts are always subtracted, whatever the check boxes show.
        myCut = CDec(AmountText(PaymentHousingCut.Text)) + CDec(AmountText(SpendCut.Text)) + CDec(AmountText(OtherCuts.Text))

        ' For example, vacation 1000, end amount 5000 and net 2000, all ticked, with 500 in cuts,
        ' give 7,500.00.
        FinalEndNet.Text = (myAdd - myCut).ToString("N2")
        Exit Sub
AmountError:
        FinalEndNet.Text = String.Empty


    End Sub

    Private Sub ContractTypeEnd_SelectedValueChanged(Sender As Object, e As EventArgs) Handles ContractTypeEnd.SelectedValueChanged
        ' Reloads EndTtype for the chosen contract kind. The kind is quoted with SqlTextLiteral
        ' because it is placed inside a '...' SQL literal.
        ComboBoxData_non(EndTtype, "PropEndPolicy", "EndType", "ContractKind='" & SqlTextLiteral(ContractTypeEnd.Text) & "'", "EndType")
    End Sub

    ''' <summary>
    ''' Doubles each single quote so the value stays one string inside a '...' SQL literal. For
    ''' example, O'Neil becomes O''Neil, and Nothing becomes an empty string.
    ''' </summary>
    Private Shared Function SqlTextLiteral(value As String) As String
        If value Is Nothing Then Return String.Empty
        Return value.Replace("'", "''")
    End Function

    ''' <summary>
    ''' Turns blank or whitespace-only text into "0" so CDec accepts an empty box. Any other text
    ''' passes through unchanged, so a non-numeric value still raises an error and reaches
    ''' AmountError.
    ''' </summary>
    Private Shared Function AmountText(value As String) As String
        If String.IsNullOrWhiteSpace(value) Then Return "0"
        Return value
    End Function

    ''' <summary>
    ''' Leaving an add or cut box, or ticking a check box, recomputes FinalEndNet right away.
    ''' </summary>
    Private Sub OtherCuts_Leave(sender As Object, e As EventArgs) Handles OtherCuts.Leave
        ClcEnderSum()
    End Sub

    Private Sub OtherAdds_Leave(sender As Object, e As EventArgs) Handles OtherAdds.Leave
        ClcEnderSum()
    End Sub
    Private Sub PayRollCalc_CheckedChanged(sender As Object, e As EventArgs) Handles PayRollCalc.CheckedChanged
        ClcEnderSum()
    End Sub
    Private Sub VacationCalc_CheckedChanged(sender As Object, e As EventArgs) Handles VacationCalc.CheckedChanged
        ClcEnderSum()
    End Sub

    Private Sub TicketCalc_CheckedChanged(sender As Object, e As EventArgs) Handles TicketCalc.CheckedChanged
        ClcEnderSum()
    End Sub

    Private Sub EndCalc_CheckedChanged(sender As Object, e As EventArgs) Handles EndCalc.CheckedChanged
        ClcEnderSum()

    End Sub
    ''' <summary>
    ''' Only calls print_report. No total is recomputed here first.
    ''' </summary>
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        print_report()
    End Sub

End Class
