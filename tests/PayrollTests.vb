''' <summary>
''' Rows the payroll tests start from, written outside the program: a site, a spending body and
''' employees with their salary parts (GIDs 92001 on are these tests' own), and the pickers answered.
''' </summary>
Public MustInherit Class PayrollSeed
    Protected Const SiteID As Integer = 92001
    Protected Const SiteName As String = "موقع اختبار الرواتب 92001"
    Protected Const BodyID As Integer = 92001
    Protected Const BodyName As String = "جهة اختبار الرسوم 92001"

    Protected Shared Sub Exec(sql As String, ParamArray values() As Object)
        Using c As New SqlConnection(TestConnection)
            c.Open()
            Dim cmd As New SqlCommand(sql, c)
            For i = 0 To values.Length - 1
                cmd.Parameters.AddWithValue("@p" & i, values(i))
            Next
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    ''' <summary>The site and body rows, and a fresh employee: basic 3000, housing 750, transport 300, insured on 3750, hired 1/1/2019.</summary>
    Protected Shared Function Employee(gid As Integer, citizen As String, Optional loanInstallment As Decimal = 0) As String
        Dim name As String = "موظف رواتب " & gid
        Exec("DELETE FROM OrganStructure WHERE OrgID=@p0", SiteID)
        Exec("INSERT INTO OrganStructure (OrgID, OrgPrID, OrgArName, OrgFullPath, nom) VALUES (@p0, 1, @p1, @p1, @p2)", SiteID, SiteName, CStr(SiteID))
        Exec("DELETE FROM PropGovSpending WHERE PropGovID=@p0", BodyID)
        Exec("INSERT INTO PropGovSpending (PropGovID, PropGovName) VALUES (@p0, @p1)", BodyID, BodyName)
        Exec("DELETE FROM EmploEndFinalDessc WHERE EndID IN (SELECT EndID FROM EmploEndFinal WHERE EmploGID=@p0)", gid)
        For Each t In {"EmploPayroll", "EmploLoans", "EmploGrovSpendingSub", "EmploBindSpend", "EmploEndFinal"}
            Exec("DELETE FROM " & t & " WHERE EmploGID=@p0", gid)
        Next
        Exec("DELETE FROM EmploMain WHERE GID=@p0", gid)
        Exec("INSERT INTO EmploMain (GID, ArName, WorkType, CitizenNo, HiringDate, EOrgID, EOrgArName, CostCenterID, CostCenterName, EmploStatus," &
             " WorkingHours, SalaryBasic, SalaryHousing, SalaryTransportation, SalaryFood, SalaryContact, SalaryOther, SalaryAll, SalaryInsurance," &
             " LoanInstallment, StopEmployeeSalary, OvertimeAverage, OvertimeSalaryHousing, OvertimeSalaryTransportation, OvertimeSalaryFood," &
             " OvertimeSalaryContact, OvertimeSalaryOther, AbsenceAverage, AbsenceSalaryHousing, AbsenceSalaryTransportation, AbsenceSalaryFood," &
             " AbsenceSalaryContact, AbsenceSalaryOther, VacationLessYears, VacationFor5year, VacationForAfter5year, NormalVacationTakenBefor," &
             " VacationSalaryHousing, VacationSalaryTransportation, VacationSalaryFood, VacationSalaryContact, VacationSalaryOther," &
             " EndServiceLessYears, EndServiceAdvancePayment, EndServiceSalaryHousing, EndServiceSalaryTransportation, EndServiceSalaryFood," &
             " EndServiceSalaryContact, EndServiceSalaryOther, TicketsFull, TicketsHalf, TicketValue, TicketTotal)" &
             " VALUES (@p0, @p1, N'دوام كامل', @p2, '2019-01-01', @p3, @p4, @p3, @p4, N'على رأس العمل'," &
             " 8, 3000, 750, 300, 0, 0, 0, 4050, 3750, @p5, 0, 1.5, 1, 0, 0, 0, 0, 1, 1, 0, 0, 0, 0, 5, 21, 30, 0," &
             " 1, 0, 0, 0, 0, 2, 0, 1, 0, 0, 0, 0, 0, 0, 0, 0)", gid, name, citizen, SiteID, SiteName, loanInstallment)
        Return name
    End Function

    ''' <summary>Picks the site in acount_in.</summary>
    Protected Shared Sub PickSite(p As acount_in)
        p.s1.Text = SiteName
        p.ListView1.Items(0).Selected = True
        p.DialogResult = DialogResult.OK
    End Sub

    ''' <summary>Picks the employee in EmploIN_in.</summary>
    Protected Shared Function PickEmployee(name As String) As Action(Of EmploIN_in)
        Return Sub(p)
                   p.s1.Text = name
                   p.fill_all_Emplos()
                   p.ListView1.Items(0).Selected = True
                   p.DialogResult = DialogResult.OK
               End Sub
    End Function

    ''' <summary>Runs action with the social-insurance rates of Prop set to these percentages, then puts the loaded ones back.</summary>
    Protected Shared Sub WithRates(citizenCompany As Decimal, citizenEmployee As Decimal, residentCompany As Decimal, residentEmployee As Decimal, action As Action)
        Dim old = {G_PropCitizenCompanySoInsurance, G_PropCitizenEmploSoInsurance, G_PropNonCitizenCompanySoInsurance, G_PropNonCitizenEmploSoInsurance}
        G_PropCitizenCompanySoInsurance = citizenCompany
        G_PropCitizenEmploSoInsurance = citizenEmployee
        G_PropNonCitizenCompanySoInsurance = residentCompany
        G_PropNonCitizenEmploSoInsurance = residentEmployee
        Try
            action()
        Finally
            G_PropCitizenCompanySoInsurance = old(0)
            G_PropCitizenEmploSoInsurance = old(1)
            G_PropNonCitizenCompanySoInsurance = old(2)
            G_PropNonCitizenEmploSoInsurance = old(3)
        End Try
    End Sub


    ''' <summary>ADDPayroll with March 2025 chosen from its lists.</summary>
    Protected Shared Function PayrollForMarch() As ADDPayroll
        Dim f As New ADDPayroll
        f.Show()
        f.S_Year.SelectedItem = "2025"
        f.S_MonthName.SelectedItem = "مارس"
        Return f
    End Function
End Class

''' <summary>Monthly payroll (ADDPayroll): the month offered, a site's employees, one salary computed, registered and approved.</summary>
Public Class PayrollTests
    Inherits PayrollSeed
    <Fact> Public Sub SiteEmployeeSalaryIsComputedAndRegistered()
        SignIn()
        Dim name = Employee(92001, "مواطن")
        Dim f As New ADDPayroll
        f.Show()
        Assert.Contains("2025", f.S_Year.Items.Cast(Of String))
        Assert.Equal(12, f.S_MonthName.Items.Count)
        f.S_Year.SelectedItem = "2025"
        f.S_MonthName.SelectedItem = "مارس"
        Assert.Equal("3", f.S_MonthID.Text)
        Choosing(Of acount_in)(Sub() f.Button16.PerformClick(), AddressOf PickSite)
        f.Button2.PerformClick()
        Dim row = f.List1.Items.Cast(Of ListViewItem).Single(Function(i) i.SubItems(1).Text = "92001")
        f.RadioButton4.Checked = True
        row.Selected = True
        WithRates(12, 10, 2, 0, Sub() f.SimpleButton1.PerformClick())
        Assert.Equal(4050D, CDec(f.PayrollTotalSalary.Text))
        Assert.Equal(375D, CDec(f.PayrollEmploSocialSecurity.Text))
        Assert.Equal(450D, CDec(f.PayrollCompSocialSecurity.Text))
        Assert.Equal(3675D, CDec(f.PayrollNet.Text))
        Answering(Sub() f.SimpleButton2.PerformClick())
        Assert.Equal(3675D, CDec(Scalar("SELECT PayrollNet FROM EmploPayroll WHERE EmploGID=92001 AND PayrollYear=2025 AND PayrollMonthNum=3")))
        Assert.Equal(name, Scalar("SELECT EmploName FROM EmploPayroll WHERE EmploGID=92001"))
        f.Close()
    End Sub

    ''' <summary>Registered, the screen closed and opened again, the listed rows approved: the instalment is posted, dated the month's last day.</summary>
    <Fact> Public Sub ApprovingTemporaryPayrollPostsTheLoanInstalment()
        SignIn()
        Employee(92007, "مقيم", 250)
        Exec("INSERT INTO EmploLoans (EmploGID, LoanID, LoanEmploSeq, LoanDate, LoanType, LoanDebitM, LoanCreditD) VALUES (92007, 920071, 1, '2025-01-10', N'سلفة', 1000, 0)")
        Dim f = PayrollForMarch()
        f.S_GID.Text = "92007"
        f.Button2.PerformClick()
        f.RadioButton4.Checked = True
        f.SimpleButton1.PerformClick()
        Assert.Equal(250D, CDec(f.PayrollLoans.Text))
        Answering(Sub() f.SimpleButton2.PerformClick())
        ' Approved after the screen is closed and opened again, as registered rows are.
        f.Close()
        f = New ADDPayroll
        f.Show()
        f.atoz.PerformClick()
        ' Others' temporary rows in the shared database stay out of this approval.
        For Each i In f.ListPayroll.Items.Cast(Of ListViewItem).Where(Function(x) x.SubItems(2).Text <> "92007").ToList()
            f.ListPayroll.Items.Remove(i)
        Next
        Answering(Sub() f.RadioButton1.Checked = True)
        Assert.True(CBool(Scalar("SELECT Aproved FROM EmploPayroll WHERE EmploGID=92007")))
        Assert.Equal(250D, CDec(Scalar("SELECT LoanCreditD FROM EmploLoans WHERE EmploGID=92007 AND LoanSource=N'رواتب'")))
        Assert.Equal(New Date(2025, 3, 31), CDate(Scalar("SELECT LoanDate FROM EmploLoans WHERE EmploGID=92007 AND LoanSource=N'رواتب'")))
        f.Close()
    End Sub

    ''' <summary>Account: a citizen's insurance follows the citizen rates, a resident's the resident rates.</summary>
    <Fact> Public Sub InsuranceFollowsCitizenOrResidentRates()
        SignIn()
        Employee(92005, "مواطن")
        Employee(92006, "مقيم")
        Dim f = PayrollForMarch()
        Dim insurance = Function(gid As String)
                            f.S_GID.Text = gid
                            f.Button2.PerformClick()
                            f.RadioButton4.Checked = True
                            WithRates(12, 10, 2, 0, Sub() f.SimpleButton1.PerformClick())
                            Return {CDec(f.PayrollEmploSocialSecurity.Text), CDec(f.PayrollCompSocialSecurity.Text), CDec(f.PayrollNet.Text)}
                        End Function
        Assert.Equal({375D, 450D, 3675D}, insurance("92005"))
        Assert.Equal({0D, 75D, 4050D}, insurance("92006"))
        f.Close()
    End Sub

    ''' <summary>Hired on the month's first day, the whole month is paid: 30 days in the seed's 30-day mode, as for one hired before it.</summary>
    <Fact> Public Sub HireOnTheFirstDayIsPaidTheWholeMonth()
        SignIn()
        Employee(92008, "مقيم")
        Exec("UPDATE EmploMain SET HiringDate='2025-03-01' WHERE GID=92008")
        Dim f = PayrollForMarch()
        f.S_GID.Text = "92008"
        f.Button2.PerformClick()
        f.RadioButton4.Checked = True
        f.SimpleButton1.PerformClick()
        Assert.Equal("30", f.PayrollInDayes.Text)
        Assert.Equal(4050D, CDec(f.PayrollTotalSalary.Text))
        f.Close()
    End Sub

    ''' <summary>A vacation from before April to after it is deducted: April's 30 days are vacation, none is paid.</summary>
    <Fact> Public Sub VacationCoveringTheMonthIsDeducted()
        SignIn()
        Employee(92009, "مقيم")
        Exec("INSERT INTO EmploVacations (EmploGID, ArName, VacationID, VacationCalculationID, VacationFromDate, VacationToDate) VALUES (92009, N'موظف رواتب 92009', 920091, 1, '2025-03-20', '2025-05-05')")
        Dim f As New ADDPayroll
        f.Show()
        f.S_Year.SelectedItem = "2025"
        f.S_MonthName.SelectedItem = "أبريل"
        f.S_GID.Text = "92009"
        f.Button2.PerformClick()
        f.RadioButton4.Checked = True
        f.SimpleButton1.PerformClick()
        Assert.Equal("30", f.VacDayesCout.Text)
        Assert.Equal("0", f.PayrollInDayes.Text)
        f.Close()
    End Sub
End Class

''' <summary>Fee vouchers (GovSpending from AllGovSpending), their search and print, and loading them onto a payroll month (BindGovSpend).</summary>
Public Class GovSpendingTests
    Inherits PayrollSeed
    <Fact> Public Sub VoucherIsSavedListedAndPrinted()
        SignIn()
        Dim name = Employee(92002, "مقيم")
        Dim l As New AllGovSpending With {.MdiParent = MainWindow()}
        l.Show()
        l.Button3.PerformClick()
        Dim g = MainWindow().MdiChildren.OfType(Of GovSpending)().Last()
        g.GovSpendingDate.Text = "15/03/2025"
        g.GovNameS.EditValue = BodyName
        g.ArNameS.Text = name
        Answering(Sub() g.But7.PerformClick(), DialogResult.OK)
        g.GovSpendingAmountS.Text = "1200"
        g.GovSpendingCutS.Text = "300"
        g.Button1.PerformClick()
        Assert.Equal(1, g.dg.RowCount)
        Answering(Sub() g.Button4.PerformClick())
        Dim id = g.GovSpendingID.Text
        Assert.Equal(1200D, CDec(Scalar("SELECT GovSpendingTotal FROM EmploGovSpendingMain WHERE GovSpendingID=" & id)))
        Assert.Equal(CDec(BodyID), CDec(Scalar("SELECT GovID FROM EmploGrovSpendingSub WHERE EmploGID=92002 AND GovSpendingIDMain=" & id & " AND GovSpendingCut=300 AND CostCenterID=" & SiteID)))
        g.Close()

        ' Searched with the date boxes still empty, the list says so instead of throwing.
        Shown.Clear()
        Answering(Sub() l.Button9.PerformClick())
        Assert.Contains(Shown, Function(s) s.Contains("يرجى إدخال التاريخ بشكل صحيح"))
        l.DateFrom.Text = "01/03/2025"
        l.DateTo.Text = "31/03/2025"
        l.S_GID.Text = "92002"
        l.Button9.PerformClick()
        Assert.Equal(name, l.ListView1.Items.Cast(Of ListViewItem).Single().SubItems(4).Text)
        l.Button6.PerformClick()
        Dim preview = Application.OpenForms.OfType(Of DevExpress.XtraReports.UI.ReportPreviewForm)().Last()
        Assert.Contains(preview.Report.RenderedPages.SelectMany(Function(p) p), Function(line) line.Contains(name))
        preview.Close()
        l.Close()
    End Sub

    <Fact> Public Sub MonthSpendingIsLoadedOntoPayroll()
        SignIn()
        Employee(92003, "مقيم")
        Exec("DELETE FROM EmploGovSpendingMain WHERE GovSpendingID=920031")
        Exec("INSERT INTO EmploGovSpendingMain (GovSpendingID, GovSpendingDate, GovSpendingTotal, GovSpendingCount) VALUES (920031, '2025-03-10', 900, 1)")
        Exec("INSERT INTO EmploGrovSpendingSub (GovSpendingIDMain, GovSpendingIDSub, EmploGID, ArName, GovID, GovName, GovSpendingAmount, GovSpendingCut, CostCenterID, CostCenterName, MainDate, MainYear, MainMonth)" &
             " VALUES (920031, 920031, 92003, N'موظف رواتب 92003', @p0, @p1, 900, 300, @p2, @p3, '2025-03-10', 2025, 3)", BodyID, BodyName, SiteID, SiteName)
        Dim b As New BindGovSpend
        b.Show()
        b.DateFrom.Text = "01/03/2025"
        b.DateTo.Text = "31/03/2025"
        b.S_GID.Text = "92003"
        b.S_Year.SelectedItem = "2025"
        b.S_MonthName.SelectedItem = "مارس"
        b.Button9.PerformClick()
        Assert.Equal("900", b.ListView1.Items.Cast(Of ListViewItem).Single().SubItems(8).Text)
        Answering(Sub() b.Button3.PerformClick())
        ' The month's cut is loaded, not the whole remaining balance.
        Assert.Equal(300D, CDec(Scalar("SELECT AmountCutD FROM EmploBindSpend WHERE EmploGID=92003 AND BindYear=2025 AND BindMonth=3")))
        ' The list shows the new balance, and loading the same month again adds nothing.
        Assert.Equal(600D, CDec(b.ListView1.Items.Cast(Of ListViewItem).Single().SubItems(8).Text))
        Answering(Sub() b.Button3.PerformClick())
        Assert.Equal(1, CInt(Scalar("SELECT COUNT(*) FROM EmploBindSpend WHERE EmploGID=92003 AND BindYear=2025 AND BindMonth=3")))
        b.Close()
    End Sub
End Class

''' <summary>End-of-service settlement (EmploEndFinal opened new from AllEndFinal): computed, saved with its lines, found again.</summary>
Public Class EndFinalTests
    Inherits PayrollSeed
    <Fact> Public Sub SettlementIsComputedSavedAndListed()
        SignIn()
        Dim name = Employee(92004, "مقيم")
        Dim l As New AllEndFinal With {.MdiParent = MainWindow()}
        l.Show()
        l.Button3.PerformClick()
        Dim e = MainWindow().MdiChildren.OfType(Of EmploEndFinal)().Last()
        Choosing(Of EmploIN_in)(Sub() e.Button6.PerformClick(), PickEmployee(name))
        Assert.Equal("92004", e.EmploGID.Text)
        e.EndTargetDate.Text = "20/03/2025"
        e.EndTtype.Text = "إنهاء خدمات من الشركة"
        e.EndCalc.Checked = True
        e.PayRollCalc.Checked = True
        e.Button5.PerformClick()
        e.SimpleButton1.PerformClick()
        ' Five years at half a month a year, then the rest at a full month.
        Assert.Equal(75D, CDec(e.DayLesthan5.Text))
        Assert.Equal(2700D, CDec(e.PayrollNet.Text))
        Assert.True(CDec(e.EndAmount.Text) > 0)
        Answering(Sub() e.Button2.PerformClick())
        Assert.Equal(CDec(e.FinalEndNet.Text), CDec(Scalar("SELECT FinalEndNet FROM EmploEndFinal WHERE EmploGID=92004")))
        Assert.Equal(CDec(e.EndTotal.Text), CDec(Scalar("SELECT AmountD FROM EmploEndFinalDessc WHERE EndID=" & e.EndID.Text & " AND Type=N'مكافأة نهاية خدمة'")))
        e.Close()

        l.DateFrom.Text = "01/01/2020"
        l.DateTo.Text = "31/12/2030"
        Choosing(Of EmploIN_in)(Sub() l.Button4.PerformClick(), PickEmployee(name))
        l.Button9.PerformClick()
        Assert.Equal(name, l.ListView1.Items.Cast(Of ListViewItem).Single().SubItems(6).Text)
        l.Close()
    End Sub

    ''' <summary>A new settlement of the employee, the month's salary computed up to target.</summary>
    Private Shared Function MonthUpTo(name As String, target As String) As EmploEndFinal
        Dim e As New EmploEndFinal With {.MdiParent = MainWindow()}
        e.Show()
        Choosing(Of EmploIN_in)(Sub() e.Button6.PerformClick(), PickEmployee(name))
        e.EndTargetDate.Text = target
        e.SimpleButton1.PerformClick()
        Return e
    End Function

    ''' <summary>A February target in the seed's 30-day mode: 20 of the month's 30 days are paid.</summary>
    <Fact> Public Sub FebruaryTargetIsComputed()
        SignIn()
        Dim e = MonthUpTo(Employee(92010, "مقيم"), "20/02/2025")
        Assert.Equal("20", e.PayrollInDayes.Text)
        Assert.Equal(2700D, CDec(e.PayrollNet.Text))
        e.Close()
    End Sub

    ''' <summary>A vacation of 18-25 March with the target the 20th: only its 3 days up to the target are deducted, the days after the target once.</summary>
    <Fact> Public Sub VacationPastTheTargetCountsItsDaysUpToIt()
        SignIn()
        Dim name = Employee(92011, "مقيم")
        Exec("INSERT INTO EmploVacations (EmploGID, ArName, VacationID, VacationCalculationID, VacationFromDate, VacationToDate) VALUES (92011, @p0, 920111, 1, '2025-03-18', '2025-03-25')", name)
        Dim e = MonthUpTo(name, "20/03/2025")
        Assert.Equal("3", e.VacDayesCout.Text)
        Assert.Equal("17", e.PayrollInDayes.Text)
        e.Close()
    End Sub

    ''' <summary>A housing allowance of 750.5 is paid as 750.5, not rounded.</summary>
    <Fact> Public Sub SalaryPartKeepsItsFraction()
        SignIn()
        Dim name = Employee(92012, "مقيم")
        Exec("UPDATE EmploMain SET SalaryHousing=750.5 WHERE GID=92012")
        Dim e = MonthUpTo(name, "30/03/2025")
        Assert.Equal(750.5D, CDec(e.PayrollSalaryHousing.Text))
        Assert.Equal(4050.5D, CDec(e.PayrollNet.Text))
        e.Close()
    End Sub
End Class

''' <summary>ADDPayroll: the whole-site choice computes and registers every employee the site's list shows.</summary>
Public Class PayrollWholeSiteTests
    Inherits PayrollSeed
    <Fact> Public Sub WholeSiteRegistersEachListedEmployee()
        SignIn()
        Employee(98001, "مواطن")
        Employee(98002, "مقيم")
        Dim f = PayrollForMarch()
        Choosing(Of acount_in)(Sub() f.Button16.PerformClick(), AddressOf PickSite)
        ' Only this test's two employees of the site are listed.
        f.S_ArName.Text = "موظف رواتب 9800"
        f.Button2.PerformClick()
        Assert.Equal(2, f.List1.Items.Count)
        f.RadioButton5.Checked = True
        Answering(Sub() WithRates(12, 10, 2, 0, Sub() f.SimpleButton1.PerformClick()))
        Assert.Equal(3675D, CDec(Scalar("SELECT PayrollNet FROM EmploPayroll WHERE EmploGID=98001 AND PayrollYear=2025 AND PayrollMonthNum=3")))
        Assert.Equal(4050D, CDec(Scalar("SELECT PayrollNet FROM EmploPayroll WHERE EmploGID=98002 AND PayrollYear=2025 AND PayrollMonthNum=3")))
        Assert.Equal(2, f.ListPayroll.Items.Cast(Of ListViewItem).Count(Function(i) i.SubItems(2).Text = "98001" OrElse i.SubItems(2).Text = "98002"))
        f.Close()
    End Sub
End Class
