''' <summary>
''' The form's handlers: Load fills the combos, Button6 picks the employee, Button5 computes
''' the balances up to the target date, SimpleButton1 the salary of the settlement month (Account),
''' Button2 saves the settlement and its lines, Button16/Button17 attach and show its documents.
''' </summary>
Partial Public Class EmploEndFinal

    ''' <summary>
    ''' The columns t_Open_EndFinal reads back; each is saved from the control of the same name.
    ''' </summary>
    Const EndFinalColumns As String = "EmploGID,ArName,EndID,EndEmploSeq,EndRequestID,EndEditDate,EndTtypeID,EndTtype,EndTargetDate" &
        ",GenerakHiringDate,GeneralServiceDuration,ContractTypeEnd,VacationCalc,VacationHiringDate,VacationServiceDuration" &
        ",NormalVacationDeserv,NormalVacationTaken,NormalVacationTakenBefor,NormalVacationBalance,NormalVacationBalanceCut,EndVacationAmount" &
        ",EndCalc,EndHiringDate,EndServiceDuration,EndDeserv,EndTotal,EndServiceAdvancePayment,EndAmount,DayLesthan5,DayFrom5To10,DayMorThan10" &
        ",TicketCalc,TicketsFull,TicketsHalf,TicketValue,TicketTotal,PayRollCalc,PayrollYear,PayrollMonthNum,PayrollMonthName" &
        ",PayrollCostCenterID,PayrollCostCenterName,PayrollMemo,PayrollInDayes,PayrollSalaryBasic,PayrollSalaryHousing" &
        ",PayrollSalaryTransportation,PayrollSalaryFood,PayrollSalaryContact,PayrollSalaryOther,PayrollTotalSalary" &
        ",PayrollOvertimeHours,PayrollOvertimeAmount,PayrollReward,PayrollOtherAdds,PayrollTotalAdds,PayrollEmploAbsenceDay" &
        ",PayrollEmploAbsenceAmount,PayrollPunishment,PayrollDelay,PayrollLoans,PayrollTotalLoans,PayrollEmploSocialSecurity" &
        ",PayrollCompSocialSecurity,PayrollOtherCut,PayrollTotalCut,PayrollNet,BindAmount,PaymentHousingCut,SpendCut,OtherCuts,OtherAdds" &
        ",FinalEndNet,FinalEndMemo"
    ''' <summary>The text columns among them; the other boxes (and the label PayrollTotalLoans) hold numbers.</summary>
    Const EndFinalTextColumns As String = ",ArName,EndTtype,GeneralServiceDuration,ContractTypeEnd,VacationServiceDuration,EndServiceDuration" &
        ",PayrollMonthName,PayrollCostCenterName,PayrollMemo,FinalEndMemo,"

    ''' <summary>
    ''' The end-type list filled here is what EndPolicyCalc compares against its resignation text,
    ''' and the status list feeds the EmploStatus text that update_stu writes to the employee's
    ''' file.
    ''' </summary>
    Private Sub EmploEndFinal_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Mod2.ComboBoxData_non3(EndTtype, "PropEndPolicy", "EndType", "EndType")
        Mod2.ComboBoxData_non2(EmploStatus, "EmploStatus", "Hname", "Hname")
    End Sub

    ''' <summary>
    ''' The picker only writes the box in dd/MM/yyyy, and Button2 refuses to save unless that text
    ''' passes IsDate.
    ''' </summary>
    Private Sub DT3_ValueChanged(sender As Object, e As EventArgs) Handles DT3.ValueChanged
        EndEditDate.Text = Format(DT3.Value, "dd/MM/yyyy")
    End Sub

    Private Sub EndEditDate_Leave(sender As Object, e As EventArgs) Handles EndEditDate.Leave
        ChekDateFildAndConvert(sender)
    End Sub

    ''' <summary>
    ''' EndTargetDate is the end of every duration and balance in Button5 and EndPolicyCalc, so
    ''' changing the picker here needs Button5 to be run again.
    ''' </summary>
    Private Sub DateTimePicker1_ValueChanged(sender As Object, e As EventArgs) Handles DateTimePicker1.ValueChanged
        EndTargetDate.Text = Format(DateTimePicker1.Value, "dd/MM/yyyy")
    End Sub

    ''' <summary>
    ''' The id is looked up from the type's text, and an unmatched text gives NZ's fallback.
    ''' </summary>
    Private Sub EndTtype_SelectedValueChanged(sender As Object, e As EventArgs) Handles EndTtype.SelectedValueChanged
        ' The same lookup AllEndFinal searches by.
        EndTtypeID.Text = NZ(DLookup("id", "PropEndPolicy", " EndType='" & SqlTextLiteral(EndTtype.Text) & "'"))
        ' Re-applies the resignation share to the days already computed; before Button5 has set
        ' the day rate this call returns at once.
        EndPolicyCalc()
    End Sub

    Private Sub EndTtype_Leave(sender As Object, e As EventArgs) Handles EndTtype.Leave
        ' An emptied type is kept with id 0, but Button2 still refuses to save without a type.
        If String.IsNullOrEmpty(EndTtype.Text) Then
            EndTtypeID.Text = "0"
        End If
    End Sub

    Private Sub Amount_KeyPress(sender As Object, e As KeyPressEventArgs) Handles EndVacationAmount.KeyPress, FinalEndNet.KeyPress,
            NormalVacationBalanceCut.KeyPress, OtherAdds.KeyPress, OtherCuts.KeyPress, PaymentHousingCut.KeyPress, PayrollInDayes.KeyPress, SpendCut.KeyPress
        ' Only digits, backspace (Chr(8)) and "." get through, so a minus sign can't be typed and
        ' these amounts can't be entered negative.
        If Not IsNumeric(e.KeyChar) AndAlso Not e.KeyChar = Chr(8) AndAlso Not e.KeyChar = "." Then
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Picks the employee; the contract kind follows his latest contract, "غير محدد المدة" when he has none.
    ''' </summary>
    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        ' Focus is set before and after the list is filled so the picker's search box has it when
        ' the dialog opens.
        EmploIN_in.s1.Focus()
        EmploIN_in.fill_all_Emplos()
        EmploIN_in.s1.Focus()
        If EmploIN_in.ShowDialog = Windows.Forms.DialogResult.OK Then
            ' SubItems(1) holds the GID and SubItems(2) the name in the picker's list.
            EmploGID.Text = EmploIN_in.ListView1.SelectedItems(0).SubItems(1).Text
            ArName.Text = EmploIN_in.ListView1.SelectedItems(0).SubItems(2).Text
            ' Runs only after EmploGID is set, because the sequence counts this employee's earlier
            ' settlements.
            maxid_EndEmploSeq()
            ContractTypeEnd.Text = NZ(DLookup("ContractType", "EmploContracts", "EmploGID='" & SqlTextLiteral(EmploGID.Text) & "' ORDER BY ContractFromDate DESC"), "")
            If ContractTypeEnd.Text = "" Then ContractTypeEnd.Text = "غير محدد المدة"
        End If
    End Sub

    ''' <summary>
    ''' Service, vacation balance, end-of-service gratuity and tickets of the employee up to
    ''' EndTargetDate, from his EmploMain row, then the settlement total.
    ''' </summary>
    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        ' Both guards are needed before the date parse below, since CDate on a non-date text would
        ' throw.
        If String.IsNullOrEmpty(EmploGID.Text) Then
            msgbox_f0("يجب اختيار الموظف أولا")
            Exit Sub
        End If
        If Not IsDate(EndTargetDate.Text) Then
            msgbox_f0("يجب تسجيل التاريخ المستهدف للتصفية")
            Exit Sub
        End If
        Dim TargetDate As Date = CDate(EndTargetDate.Text)

        ' The employee's row is read on Conn2, and both reader and connection are closed before
        ' any box is filled from the values.
        Dim cmdf As New SqlClient.SqlCommand("SELECT * FROM EmploMain WHERE GID=@GID", Conn2)
        cmdf.Parameters.AddWithValue("@GID", EmploGID.Text)
        If Conn2.State = ConnectionState.Open Then Conn2.Close()
        Conn2.Open()
        Dim readerf As SqlClient.SqlDataReader = cmdf.ExecuteReader()
        ' A missing row and a blank HiringDate end the same way, because every duration below
        ' counts from the hiring date.
        If Not readerf.Read() OrElse IsDBNull(readerf("HiringDate")) Then
            readerf.Close()
            Conn2.Close()
            msgbox_f0("يجب تسجيل تاريخ التعيين في ملف الموظف")
            Exit Sub
        End If
        V_FileSalaryBasic = NZ(readerf("SalaryBasic"))
        V_FileSalaryHousing = NZ(readerf("SalaryHousing"))
        V_FileSalaryTransportation = NZ(readerf("SalaryTransportation"))
        V_FileSalaryFood = NZ(readerf("SalaryFood"))
        V_FileSalaryContact = NZ(readerf("SalaryContact"))
        V_FileSalaryOther = NZ(readerf("SalaryOther"))
        V_VacationLessYears = NZ(readerf("VacationLessYears"))
        ' The include-flags fall back to False, so a blank flag leaves that salary part out of the
        ' vacation day rate.
        V_VacationSalaryHousing = NZ(readerf("VacationSalaryHousing"), False)
        V_VacationSalaryTransportation = NZ(readerf("VacationSalaryTransportation"), False)
        V_VacationSalaryFood = NZ(readerf("VacationSalaryFood"), False)
        V_VacationSalaryContact = NZ(readerf("VacationSalaryContact"), False)
        V_VacationSalaryOther = NZ(readerf("VacationSalaryOther"), False)
        V_HiringDate = readerf("HiringDate")
        V_VacationFor5year = NZ(readerf("VacationFor5year"))
        V_VacationForAfter5year = NZ(readerf("VacationForAfter5year"))
        V_NormalVacationTakenBefor = NZ(readerf("NormalVacationTakenBefor"))
        V_EndLessYears = NZ(readerf("EndServiceLessYears"))
        V_EndSalaryHousing = NZ(readerf("EndServiceSalaryHousing"), False)
        V_EndSalaryTransportation = NZ(readerf("EndServiceSalaryTransportation"), False)
        V_EndSalaryFood = NZ(readerf("EndServiceSalaryFood"), False)
        V_EndSalaryContact = NZ(readerf("EndServiceSalaryContact"), False)
        V_EndSalaryOther = NZ(readerf("EndServiceSalaryOther"), False)
        V_EndServiceAdvancePaymentr = NZ(readerf("EndServiceAdvancePayment"))
        ' The gratuity counts from EndServiceStart when the file has one, else from hiring.
        Dim EndStart As Date = NZ(readerf("EndServiceStart"), V_HiringDate)
        ' Ticket figures are copied from the file as they stand; nothing here computes them.
        TicketsFull.Text = NZ(readerf("TicketsFull"))
        TicketsHalf.Text = NZ(readerf("TicketsHalf"))
        TicketValue.Text = NZ(readerf("TicketValue"))
        TicketTotal.Text = NZ(readerf("TicketTotal"))
        readerf.Close()
        Conn2.Close()

        GenerakHiringDate.Text = Format(V_HiringDate, "dd/MM/yyyy")
        ' For example, hired 15/03/2018 with target 10/03/2024 gives 5 years, 11 months and 26
        ' days.
        GeneralServiceDuration.Text = calculateServiceDuration(V_HiringDate, TargetDate)

        ' Vacation balance as EmploVacations.Button5 computes it, up to the target date.
        VacationHiringDate.Text = GenerakHiringDate.Text
        VacationServiceDuration.Text = GeneralServiceDuration.Text
        ' Counts whole months served, one less when the target day falls before the hiring day.
        ' Hired 15/03/2019 with target 10/03/2024 gives 60 − 1 = 59 months, which is 4 full years
        ' and so the first branch.
        Dim months As Integer = 12 * (TargetDate.Year - V_HiringDate.Year) + (TargetDate.Month - V_HiringDate.Month)
        If TargetDate.Day < V_HiringDate.Day Then months -= 1
        If Math.Floor(months / 12) < 5 Then
            ' Under five years the deserved days are the days served times the yearly entitlement
            ' over 365. For example, 730 days at 21 days a year give 42.00.
            NormalVacationDeserv.Text = CDec((DateDiff(DateInterval.Day, V_HiringDate, TargetDate) * (V_VacationFor5year / 365)).ToString("N2"))
        Else
            ' 60 × (V/12) is five full years at the first rate, plus the days past the fifth
            ' anniversary at the later rate. For example, 21 and 30 with 365 days past the
            ' anniversary give 105 + 30 = 135.00.
            NormalVacationDeserv.Text = CDec((60 * (V_VacationFor5year / 12) + DateDiff(DateInterval.Day, DateAdd(DateInterval.Year, 5, V_HiringDate), TargetDate) * (V_VacationForAfter5year / 365)).ToString("N2"))
        End If
        Dim GIDLiteral As String = "'" & SqlTextLiteral(EmploGID.Text) & "'"
        ' Days taken are the sum of three parts: vacation days with calculation id '2', overrun
        ' days not already deducted, and balance cuts made at earlier end-vacations.
        NormalVacationTaken.Text = NZ(Dsum("VacationDays", "EmploVacations", "VacationCalculationID='2' and EmploGID=" & GIDLiteral)) + NZ(Dsum("VacationOverDayes", "EmploVacations", "VacationOverCut='False' and EmploGID=" & GIDLiteral)) + NZ(Dsum("NormalVacationBalanceCut", "EmploVacations", "MakeEndVacation='True' and EmploGID=" & GIDLiteral))
        NormalVacationTakenBefor.Text = V_NormalVacationTakenBefor
        ' The balance can go negative when more was taken than earned. For example, 42 deserved −
        ' 5 taken before − 10 taken leaves 27.
        NormalVacationBalance.Text = CDec(NormalVacationDeserv.Text) - CDec(NormalVacationTakenBefor.Text) - CDec(NormalVacationTaken.Text)
        ' The deducted balance starts equal to the full balance, and EndVacationAmount is computed
        ' from it only here.
        NormalVacationBalanceCut.Text = NormalVacationBalance.Text
        ' The vacation day rate is the basic salary plus each part the file flags, over 30. For
        ' example, 3000 basic + 750 housing gives 125 a day, so 27 days pay 3375.00.
        TotalSalaryForVacation = V_FileSalaryBasic + IIf(V_VacationSalaryHousing, V_FileSalaryHousing, 0) + IIf(V_VacationSalaryTransportation, V_FileSalaryTransportation, 0) + IIf(V_VacationSalaryFood, V_FileSalaryFood, 0) + IIf(V_VacationSalaryContact, V_FileSalaryContact, 0) + IIf(V_VacationSalaryOther, V_FileSalaryOther, 0)
        SallaryFoDayForVacation = TotalSalaryForVacation / 30
        EndVacationAmount.Text = CDec((CDec(NormalVacationBalanceCut.Text) * SallaryFoDayForVacation).ToString("N2"))

        ' Gratuity: days earned per service bracket (Prop gives months of salary per year: the first
        ' five years at PropEndServiceFor5year, the rest at PropEndServiceForAfter5year), paid at the
        ' day rate of the salary parts the file counts; EndPolicyCalc applies the end type.
        EndHiringDate.Text = Format(EndStart, "dd/MM/yyyy")
        EndServiceDuration.Text = calculateServiceDuration(EndStart, TargetDate)
        ' Years of gratuity service as days over 365, kept fractional. For example, 4380 days give
        ' 12.
        Dim EndYears As Decimal = DateDiff(DateInterval.Day, EndStart, TargetDate) / 365
        ' A setting in months of salary per year becomes days per year, so 0.5 becomes 15 days and
        ' 1 becomes 30 days.
        V_EndFor5year = G_PropEndServiceFor5year * 30
        V_EndForAfter5year = G_PropEndServiceForAfter5year * 30
        ' The first bracket is capped at 5 years, the second holds up to 5 more, and the third
        ' holds whatever lies past 10; the second and third both use the after-five rate. For
        ' example, 12 years at 15 and 30 give 75, 150 and 60 days.
        DayLesthan5.Text = CDec((Math.Max(Math.Min(EndYears, 5), 0) * V_EndFor5year).ToString("N2"))
        DayFrom5To10.Text = CDec((Math.Min(Math.Max(EndYears - 5, 0), 5) * V_EndForAfter5year).ToString("N2"))
        DayMorThan10.Text = CDec((Math.Max(EndYears - 10, 0) * V_EndForAfter5year).ToString("N2"))
        ' The advance already paid is shown here and subtracted from the gratuity in
        ' EndPolicyCalc.
        EndServiceAdvancePayment.Text = V_EndServiceAdvancePaymentr
        TotalSalaryForEnd = V_FileSalaryBasic + IIf(V_EndSalaryHousing, V_FileSalaryHousing, 0) + IIf(V_EndSalaryTransportation, V_FileSalaryTransportation, 0) + IIf(V_EndSalaryFood, V_FileSalaryFood, 0) + IIf(V_EndSalaryContact, V_FileSalaryContact, 0) + IIf(V_EndSalaryOther, V_FileSalaryOther, 0)
        ' A nonzero rate here is what lets EndPolicyCalc run.
        SallaryFoDayForEnd = TotalSalaryForEnd / 30
        EndPolicyCalc()
        ' Called again because EndPolicyCalc returns without totalling when the day rate is zero.
        ClcEnderSum()
    End Sub

    ''' <summary>
    ''' The share of the earned days the end type grants: a resignation before EndServiceLessYears
    ''' gets nothing, before 5 years a third, before 10 years two thirds; any other end all of it.
    ''' Runs only once Button5 has set the day rate, so loading a saved settlement changes nothing.
    ''' </summary>
    Sub EndPolicyCalc()
        ' Also returns when every salary part counted for the gratuity is zero, leaving the
        ' gratuity boxes unchanged.
        If SallaryFoDayForEnd = 0 Then Exit Sub
        ' Recomputed from the form's boxes, so both date boxes must hold dates whenever the end
        ' type changes.
        Dim EndYears As Decimal = DateDiff(DateInterval.Day, CDate(EndHiringDate.Text), CDate(EndTargetDate.Text)) / 365
        Dim share As Decimal = 1
        ' Only this exact text counts as a resignation; any other end type keeps the full share of
        ' 1.
        If EndTtype.Text = "طلب استقالة من الموظف" Then
            ' For example, with EndServiceLessYears at 2, 1.5 years get 0, 3 years a third and 7
            ' years two thirds; a threshold above 5 also zeroes anything below it.
            If EndYears < V_EndLessYears Then
                share = 0
            ElseIf EndYears < 5 Then
                share = 1 / 3
            ElseIf EndYears < 10 Then
                share = 2 / 3
            End If
        End If
        Policy.Text = share.ToString("N2")
        ' For example, 75 + 150 + 60 = 285 days times 2/3 gives 190.00.
        EndDeserv.Text = CDec(((CDec(DayLesthan5.Text) + CDec(DayFrom5To10.Text) + CDec(DayMorThan10.Text)) * share).ToString("N2"))
        ' At 125 a day, 190 days give 23750.00.
        EndTotal.Text = CDec((CDec(EndDeserv.Text) * SallaryFoDayForEnd).ToString("N2"))
        ' An advance of 5000 leaves 18750, and a larger advance leaves a negative amount.
        EndAmount.Text = CDec(EndTotal.Text) - CDec(EndServiceAdvancePayment.Text)
        ClcEnderSum()
    End Sub

    ''' <summary>
    ''' The salary for the days worked in the settlement month (Account), its cost centre, month
    ''' name and the fees loaded on that month, then the settlement total.
    ''' </summary>
    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        If String.IsNullOrEmpty(EmploGID.Text) Then
            msgbox_f0("يجب اختيار الموظف أولا")
            Exit Sub
        End If
        If Not IsDate(EndTargetDate.Text) Then
            msgbox_f0("يجب تسجيل التاريخ المستهدف للتصفية")
            Exit Sub
        End If
        ' The lookups below read PayrollYear and PayrollMonthNum as they stand after Account.
        Account()
        Dim GIDLiteral As String = "'" & SqlTextLiteral(EmploGID.Text) & "'"
        PayrollCostCenterID.Text = NZ(DLookup("CostCenterID", "EmploMain", "GID=" & GIDLiteral), "")
        PayrollCostCenterName.Text = NZ(DLookup("CostCenterName", "EmploMain", "GID=" & GIDLiteral), "")
        ' Val turns a blank or non-numeric month into 0, which matches no month and leaves the
        ' name empty.
        PayrollMonthName.Text = NZ(DLookup("PropMonthName", "propMonthes", "PropMonthID=" & Val(PayrollMonthNum.Text)), "")
        ' Only fees loaded on this employee for that exact year and month are summed into
        ' BindAmount.
        BindAmount.Text = NZ(Dsum("AmountCutD", "EmploBindSpend", "EmploGID=" & GIDLiteral & " and BindYear=" & Val(PayrollYear.Text) & " and BindMonth=" & Val(PayrollMonthNum.Text)))
        ClcEnderSum()
    End Sub

    ''' <summary>
    ''' The month's net pay, called by Account: salaries plus additions minus deductions, as in ADDPayroll.ClcSum.
    ''' </summary>
    Sub ClcSum()
        ' Each box goes through CDec, so every box must hold a number when this runs.
        PayrollTotalSalary.Text = CDec(PayrollSalaryBasic.Text) + CDec(PayrollSalaryHousing.Text) + CDec(PayrollSalaryTransportation.Text) + CDec(PayrollSalaryFood.Text) + CDec(PayrollSalaryContact.Text) + CDec(PayrollSalaryOther.Text)
        PayrollTotalAdds.Text = CDec(PayrollOvertimeAmount.Text) + CDec(PayrollReward.Text) + CDec(PayrollOtherAdds.Text)
        PayrollTotalCut.Text = CDec(PayrollEmploAbsenceAmount.Text) + CDec(PayrollPunishment.Text) + CDec(PayrollDelay.Text) + CDec(PayrollLoans.Text) + CDec(PayrollEmploSocialSecurity.Text) + CDec(PayrollOtherCut.Text)
        PayrollNet.Text = CDec(PayrollTotalSalary.Text) + CDec(PayrollTotalAdds.Text) - CDec(PayrollTotalCut.Text)
    End Sub

    Function calculateServiceDuration(ByVal fromDate As DateTime, ByVal Todate As DateTime) As String
        Dim years As Integer
        ' Same month count as Button5's; when the target day is earlier, a month is borrowed.
        Dim months As Integer = 12 * (Todate.Year - fromDate.Year) + (Todate.Month - fromDate.Month)
        Dim days As Integer
        If Todate.Day < fromDate.Day Then
            months -= 1
            ' Borrowed days count from the start month's length. From 15/03 to 10/03 this gives 31
            ' − 15 + 10 = 26.
            days = Date.DaysInMonth(fromDate.Year, fromDate.Month) - fromDate.Day + Todate.Day
        Else
            days = Todate.Day - fromDate.Day
        End If
        ' For example, 71 months split into 5 years and 11 months.
        years = Math.Floor(months / 12)
        months -= years * 12
        Return "مدة الخدمة: " & years & " سنة : " & months & " شهر : " & days & " يوم"
    End Function

    ''' <summary>
    ''' Saves the settlement (insert when new, update when edit) with every column the form shows,
    ''' then rewrites its lines in EmploEndFinalDessc.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        If String.IsNullOrEmpty(EmploGID.Text) Then
            msgbox_f0("يجب اختيار الموظف أولا")
            Exit Sub
        End If
        If Not IsDate(EndEditDate.Text) Then
            msgbox_f0("يجب تسجيل تاريخ التحرير ")
            Exit Sub
        End If
        If String.IsNullOrEmpty(EndTtype.Text) Then
            msgbox_f0("يجب تسجيل نوع الإنهاء ")
            Exit Sub
        End If
        If Not IsDate(EndTargetDate.Text) Then
            msgbox_f0("يجب تسجيل التاريخ المستهدف للتصفية")
            Exit Sub
        End If

        Dim NumTXT As List(Of Control) = New List(Of Control)
        ' Blank boxes tagged "Num" get "0" so EndFinal_params sends 0 instead of NULL, which it
        ' sends for any non-numeric text.
        For Each tb As TextBox In FindControlRecursive(NumTXT, Me, GetType(TextBox))
            If tb.Tag = "Num" And String.IsNullOrEmpty(tb.Text) Then
                tb.Text = "0"
            End If
        Next

        If hala.Text = "new" Then
            ' Only the "مستخدم" level is checked against the add permission; any other level
            ' always passes.
            If U_ULevel = "مستخدم" And U_FinalEndAdd = False Then
                msgbox_f0("عفوا يا سيد : " & My.Settings.user_in & "  ليس لديك صلاحية")
                Exit Sub
            End If
            Try
                ' Replace turns "A,B" into "A,@B", and the "@" written before the list covers the
                ' first column, giving one parameter per column.
                Dim cmd As New SqlClient.SqlCommand("INSERT INTO EmploEndFinal (" & EndFinalColumns & ",UserCreated,DateCreated) values (@" &
                                                    EndFinalColumns.Replace(",", ",@") & ",@UserCreated,@DateCreated)", Conn)
                EndFinal_params(cmd)
                cmd.Parameters.Add("@UserCreated", SqlDbType.NVarChar).Value = My.Settings.user_in
                cmd.Parameters.Add("@DateCreated", SqlDbType.DateTime).Value = Date.Now
                Conn.Open()
                If cmd.ExecuteNonQuery() <> 0 Then
                    ' oto is read back so a second click updates this row instead of adding another.
                    cmd.CommandText = "SELECT @@IDENTITY"
                    ' Read on the same open connection as the insert, before it is closed.
                    oto.Text = cmd.ExecuteScalar
                    Conn.Close()
                    ' The lines are written only after the settlement row exists.
                    save_desc()
                    msgbox_save2n("تم الحفظ  بنجاح ")
                    ' Switching to edit mode makes the next click update this row by oto, and
                    ' lok_docs then enables the document buttons.
                    hala.Text = "edit"
                    hala2.Text = "تعديل"
                    Button2.Text = "تحديث"
                    lok_docs()
                End If
                Conn.Close()
            Catch ex As Exception
                ' The exception is discarded, so every failure shows the same message.
                msgbox_f0("حدث خطأ غير معروف أثناء تخزين البيانات يرجى التدقيق والمحاوله مره أخرى ")
                Conn.Close()
            End Try

        ElseIf hala.Text = "edit" Then
            If U_ULevel = "مستخدم" And U_FinalEndEdit = False Then
                msgbox_f0("عفوا يا سيد : " & My.Settings.user_in & "  ليس لديك صلاحية")
                Exit Sub
            End If
            Try
                Dim sets As New List(Of String)
                ' The SET list comes from the same constant as the insert, so both stay in step,
                ' for example "EmploGID=@EmploGID".
                For Each col As String In EndFinalColumns.Split(","c)
                    sets.Add(col & "=@" & col)
                Next
                Dim cmd As New SqlClient.SqlCommand("UPDATE EmploEndFinal SET " & String.Join(",", sets) & ",UserModified=@UserModified,DateModified=@DateModified WHERE oto=@oto", Conn)
                EndFinal_params(cmd)
                cmd.Parameters.Add("@UserModified", SqlDbType.NVarChar).Value = My.Settings.user_in
                cmd.Parameters.Add("@DateModified", SqlDbType.DateTime).Value = Date.Now
                ' oto.Text must hold the row's numeric key, set either by the insert above or by
                ' the loaded record.
                cmd.Parameters.Add("@oto", SqlDbType.Int).Value = oto.Text
                Conn.Open()
                If cmd.ExecuteNonQuery() <> 0 Then
                    Conn.Close()
                    save_desc()
                    msgbox_save2n("تم التعديل  بنجاح ")
                    lok_docs()
                End If
                Conn.Close()
            Catch ex As Exception
                msgbox_f0("حدث خطأ غير معروف أثناء تخزين البيانات يرجى التدقيق والمحاوله مره أخرى ")
                Conn.Close()
            End Try
        End If
    End Sub

    ''' <summary>
    ''' One parameter per column of EndFinalColumns, typed by its control: a check box gives a bit,
    ''' a date box a date (NULL when blank), a text column its text, any other a number.
    ''' </summary>
    Sub EndFinal_params(cmd As SqlClient.SqlCommand)
        For Each col As String In EndFinalColumns.Split(","c)
            ' Every column needs a control of the same name somewhere on the form, or indexing the
            ' empty result throws.
            Dim c As Control = Controls.Find(col, True)(0)
            ' The order of tests matters: check boxes and masked date boxes are typed first,
            ' whatever their names.
            If TypeOf c Is CheckBox Then
                cmd.Parameters.Add("@" & col, SqlDbType.Bit).Value = CType(c, CheckBox).Checked
            ElseIf TypeOf c Is MaskedTextBox Then
                cmd.Parameters.Add("@" & col, SqlDbType.Date).Value = If(IsDate(c.Text), CObj(CDate(c.Text)), DBNull.Value)
            ElseIf EndFinalTextColumns.Contains("," & col & ",") Then
                cmd.Parameters.Add("@" & col, SqlDbType.NVarChar).Value = c.Text
            Else
                ' Any text that is not numeric is saved as NULL, which is why Button2 first fills
                ' blank "Num" boxes with 0.
                cmd.Parameters.Add("@" & col, SqlDbType.Decimal).Value = If(IsNumeric(c.Text), CObj(CDec(c.Text)), DBNull.Value)
            End If
        Next
    End Sub

    Sub save_desc()
        ' Called only after the settlement row has been inserted or updated.
        dell_desc()
        add_desc()
    End Sub

    Private Sub Button16_Click(sender As Object, e As EventArgs) Handles Button16.Click
        ' Documents are filed under EndID, so attachments follow the settlement number rather than
        ' oto.
        If hala.Text = "view" Then
            msgbox_f0("لا يمكن الارفاق في وضعية الاستعراض")
            Exit Sub
        End If
        attach_docs(EmploGID.Text, "EndFinal", EndID.Text)
    End Sub

    Private Sub Button17_Click(sender As Object, e As EventArgs) Handles Button17.Click
        ' hala is passed on so DocsImage disables its attach button in view mode.
        show_docs(EmploGID.Text, "EndFinal", EndID.Text, hala.Text)
    End Sub
End Class
