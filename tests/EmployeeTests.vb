''' <summary>Steps the employee tests share: the signed-in main window, its employee list, an employee saved through EmploFile.</summary>
Public MustInherit Class EmployeeSteps
    ''' <summary>
    ''' The list is read back from the My.Forms default instance after the menu click, so callers
    ''' act on that instance; nearly every caller closes it when finished.
    ''' </summary>
    Protected Shared Function OpenAllEmplo() As All_Emplo
        Dim m As g_mainform = MainWindow()
        Answering(Sub() m.All_EmploMenu.PerformClick())
        Return Global.HR.My.MyProject.Forms.All_Emplo
    End Function

    ''' <summary>A new file from All_Emplo's Button3, saved with EmploFile's Button4; the file stays open in edit mode.</summary>
    Protected Shared Function SaveNewEmployee(gid As Integer, name As String) As EmploFile
        ' The order matters: Button3 on the list creates the new file, and the file is taken from
        ' Newest before the list is closed.
        Dim list As All_Emplo = OpenAllEmplo()
        Answering(Sub() list.Button3.PerformClick())
        Dim f As EmploFile = Newest(Of EmploFile)()
        list.Close()
        ' The Integer gid goes into the text box through Visual Basic's implicit conversion, so
        ' 91001 becomes "91001".
        f.GID.Text = gid
        f.ArName.Text = name
        Answering(Sub() f.Button4.PerformClick())
        ' The count must be exactly 1. This fails if the save wrote nothing, and also if an
        ' EmploMain row for the same GID is already in the database.
        Assert.Equal(1, CInt(Scalar("SELECT COUNT(*) FROM EmploMain WHERE GID=" & gid)))
        Return f
    End Function

    ''' <summary>Searches All_Emplo by name (Button9) and selects the first row listed.</summary>
    Protected Shared Sub SearchAndSelect(list As All_Emplo, name As String)
        list.S_ArName.Text = name
        Answering(Sub() list.Button9.PerformClick())
        ' When nothing matches, no row is selected and no error is raised here. The calling test's
        ' own count assertions then catch the miss.
        If list.ListView1.Items.Count > 0 Then list.ListView1.Items(0).Selected = True
    End Sub
End Class

''' <summary>All_Emplo: the employee list's search, print and delete.</summary>
Public Class AllEmploTests
    Inherits EmployeeSteps
    ''' <summary>
    ''' The search text is only part of the saved name, so this checks that the name search matches
    ''' a fragment. Column 1 holds the GID, column 3 the name, and coo shows the row count.
    ''' </summary>
    <Fact> Public Sub SearchListsSavedEmployee()
        SignIn()
        ' SaveNewEmployee leaves the file open in edit mode, so it is closed before the list is
        ' opened again.
        SaveNewEmployee(91001, "موظف بحث 91001").Close()
        Dim list As All_Emplo = OpenAllEmplo()
        SearchAndSelect(list, "بحث 91001")
        Assert.Equal(1, list.ListView1.Items.Count)
        Assert.Equal("91001", list.ListView1.Items(0).SubItems(1).Text)
        Assert.Equal("موظف بحث 91001", list.ListView1.Items(0).SubItems(3).Text)
        Assert.Equal("1", list.coo.Text)
        list.Close()
    End Sub

    ''' <summary>
    ''' Button6 is clicked on the one searched row, so the report is built from that result.
    ''' </summary>
    <Fact> Public Sub PrintListShowsSearchedEmployee()
        SignIn()
        SaveNewEmployee(91002, "موظف طباعة 91002").Close()
        Dim list As All_Emplo = OpenAllEmplo()
        SearchAndSelect(list, "طباعة 91002")
        Answering(Sub() list.Button6.PerformClick())
        Dim preview = Newest(Of DevExpress.XtraReports.UI.ReportPreviewForm)()
        ' SelectMany flattens the strings of every page into one list. The assertion below
        ' therefore needs the GID and the name inside the same string, not just on the same page.
        Dim lines As List(Of String) = preview.Report.RenderedPages.SelectMany(Function(p) p).ToList()
        Assert.Contains(lines, Function(l) l.Contains("91002") AndAlso l.Contains("موظف طباعة 91002"))
        preview.Close()
        list.Close()
    End Sub

    ''' <summary>
    ''' An absence row is added directly so that the delete can be checked for removing the
    ''' employee's EmploAbsence rows as well as the EmploMain row.
    ''' </summary>
    <Fact> Public Sub DeleteAsksFirstNoKeepsYesDeletes()
        SignIn()
        SaveNewEmployee(91006, "موظف حذف 91006").Close()
        Scalar("INSERT INTO EmploAbsence (EmploGID, AbsenceID, AbsenceDays) VALUES (91006, 91006, 1)")
        Dim list As All_Emplo = OpenAllEmplo()
        SearchAndSelect(list, "حذف 91006")
        ' Shown is cleared so the assertion on the prompt sees only messages raised by this
        ' delete.
        Shown.Clear()
        ' Answering No must leave the row in place, as the count of 1 below confirms. The Yes
        ' answer then removes both rows and empties the list.
        Answering(Sub() list.Button1.PerformClick(), DialogResult.No)
        Assert.Contains(Shown, Function(s) s.Contains("هل أنت متأكد من هذا الإجراء"))
        Assert.Equal(1, CInt(Scalar("SELECT COUNT(*) FROM EmploMain WHERE GID=91006")))
        Answering(Sub() list.Button1.PerformClick(), DialogResult.Yes)
        Assert.Equal(0, CInt(Scalar("SELECT COUNT(*) FROM EmploMain WHERE GID=91006")))
        Assert.Equal(0, CInt(Scalar("SELECT COUNT(*) FROM EmploAbsence WHERE EmploGID=91006")))
        Assert.Equal(0, list.ListView1.Items.Count)
        list.Close()
    End Sub

    <Fact> Public Sub FileWithoutBirthDateOrCostCentreClosesAndHRExits()
        SignIn()
        SaveNewEmployee(91010, "موظف إغلاق 91010").Close()
        ' This confirms the case under test: the saved row has neither a BirthDate nor a
        ' CostCenterID.
        Assert.Equal(1, CInt(Scalar("SELECT COUNT(*) FROM EmploMain WHERE GID=91010 AND BirthDate IS NULL AND CostCenterID IS NULL")))
        Dim list As All_Emplo = OpenAllEmplo()
        SearchAndSelect(list, "إغلاق 91010")
        ' ListView has no public way to raise a double-click. The protected OnDoubleClick is found
        ' with NonPublic and Instance binding flags and invoked on ListView1, which raises
        ' DoubleClick as a user's double-click would.
        GetType(Control).GetMethod("OnDoubleClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(list.ListView1, {EventArgs.Empty})
        Dim f As EmploFile = Newest(Of EmploFile)()
        ' Button10 is clicked without Answering, so closing this file must not depend on answering
        ' a dialog.
        f.Button10.PerformClick()
        Assert.True(f.IsDisposed)
        ' Left open in edit, the file closes with the main window (النظام → خروج).
        Answering(AddressOf list.Button2.PerformClick)
        ' This is the file that Button2 opened. It stays open in edit mode so that the exit below
        ' has to close it.
        f = Newest(Of EmploFile)()
        Dim main As g_mainform = MainWindow()
        main.ExitMenu.PerformClick()
        Assert.True(f.IsDisposed)
        Assert.True(main.IsDisposed)
    End Sub
End Class

''' <summary>EmploVacations: a vacation recorded from the employee's file.</summary>
Public Class EmploVacationsTests
    Inherits EmployeeSteps
    <Fact> Public Sub VacationFromEmployeeFileIsSaved()
        SignIn()
        Dim file As EmploFile = SaveNewEmployee(91003, "موظف إجازة 91003")
        ' NavP6 is made the selected page of the navigation pane before Button6 is clicked.
        file.NavigationPane1.SelectedPage = file.NavP6
        Answering(Sub() file.Button6.PerformClick())
        Dim v As EmploVacations = Newest(Of EmploVacations)()
        ' The vacation form arrives filled with the employee's GID and sequence 1, since this is
        ' the new employee's first vacation.
        Assert.Equal("91003", v.EmploGID.Text)
        Assert.Equal("1", v.VacationEmploSeq.Text)
        v.VacationTtype.SelectedItem = "اعتيادية"
        v.VacationCalculation.SelectedItem = "تخصم من الراتب"
        ' Dates are typed day first: "10/03/2026" is read as 10 March 2026, which is the date the
        ' query below expects.
        v.VacationFromDate.Text = "01/03/2026"
        v.VacationToDate.Text = "10/03/2026"
        Answering(Sub() v.Button2.PerformClick())
        Assert.Equal(New Date(2026, 3, 10), CDate(Scalar("SELECT VacationToDate FROM EmploVacations WHERE EmploGID=91003")))
        ' The employee's name is copied into the vacation row, not only the GID.
        Assert.Equal("موظف إجازة 91003", Scalar("SELECT ArName FROM EmploVacations WHERE EmploGID=91003"))
        ' After the save, hala reads "edit", so the vacation form stays open on the saved record.
        Assert.Equal("edit", v.hala.Text)
        v.Close()
        file.Close()
    End Sub
End Class

''' <summary>EmploAbsence: an absence added from the employee's file shows in its list, and an edit of it is kept.</summary>
Public Class EmploAbsenceTests
    Inherits EmployeeSteps
    <Fact> Public Sub AbsenceAddedShowsInFileAndEditIsKept()
        SignIn()
        Dim file As EmploFile = SaveNewEmployee(91004, "موظف غياب 91004")
        ' NavP7 is selected before Button28 is clicked.
        file.NavigationPane1.SelectedPage = file.NavP7
        Answering(Sub() file.Button28.PerformClick())
        Dim a As EmploAbsence = Newest(Of EmploAbsence)()
        a.AbsenceTtype.SelectedItem = "بعذر"
        a.AbsenceCalculation.SelectedItem = "تخصم من الراتب"
        a.AbsenceFromDate.Text = "01/04/2026"
        a.AbsenceToDate.Text = "02/04/2026"
        a.AbsenceDays.Text = "2"
        a.AbsenceMemo.Text = "أول"
        Answering(Sub() a.Button2.PerformClick())
        a.Close()
        ' The file's absence list shows the new row once the absence form is closed. Sub-item 8 is
        ' the memo column.
        Assert.Equal(1, file.ListAbsence.Items.Count)
        Assert.Equal("أول", file.ListAbsence.Items(0).SubItems(8).Text)

        file.ListAbsence.Items(0).Selected = True
        ' Button27 works on the selected row, so the row is selected first. The form it opens must
        ' come back holding the stored type.
        Answering(Sub() file.Button27.PerformClick())
        Dim edit As EmploAbsence = Newest(Of EmploAbsence)()
        Assert.Equal("بعذر", edit.AbsenceTtype.Text)
        edit.AbsenceMemo.Text = "معدل"
        Answering(Sub() edit.Button2.PerformClick())
        Assert.Equal("معدل", Scalar("SELECT AbsenceMemo FROM EmploAbsence WHERE EmploGID=91004"))
        ' A count of 1 shows that the edit updated the existing row rather than inserting a second
        ' one.
        Assert.Equal(1, CInt(Scalar("SELECT COUNT(*) FROM EmploAbsence WHERE EmploGID=91004")))
        Assert.Equal("معدل", file.ListAbsence.Items(0).SubItems(8).Text)
        file.Close()
    End Sub
End Class

''' <summary>EmploAttEit: renewing an alert from All_Attention moves the record's end date.</summary>
Public Class EmploAttEitTests
    Inherits EmployeeSteps
    <Fact> Public Sub RenewMovesContractEndDate()
        SignIn()
        SaveNewEmployee(91005, "موظف تنبيه 91005").Close()
        ' The contract is inserted directly with an end date of 30 June 2026, which lies inside
        ' the 2026 date window used in the search below.
        Scalar("INSERT INTO EmploContracts (EmploGID, ArName, ContractID, ContractToDate) VALUES (91005, N'موظف تنبيه 91005', 91005, '2026-06-30')")
        Dim m As g_mainform = MainWindow()
        Answering(Sub() m.All_AttentionMenu.PerformClick())
        Dim alerts As All_Attention = Global.HR.My.MyProject.Forms.All_Attention
        alerts.S_GID.Text = "91005"
        alerts.DateFrom.Text = "01/01/2026"
        alerts.DateTo.Text = "31/12/2026"
        Answering(Sub() alerts.Button9.PerformClick())
        Assert.Equal(1, alerts.ListView1.Items.Count)
        alerts.ListView1.Items(0).Selected = True
        Answering(Sub() alerts.Button2.PerformClick())
        Dim renew As EmploAttEit = Newest(Of EmploAttEit)()
        ' TblName shows which table the alert came from, and the renewal writes to that table.
        Assert.Equal("EmploContracts", renew.TblName.Text)
        renew.NewEndDate.Text = "30/06/2027"
        Answering(Sub() renew.Button2.PerformClick())
        Assert.Equal(New Date(2027, 6, 30), CDate(Scalar("SELECT ContractToDate FROM EmploContracts WHERE EmploGID=91005")))
        alerts.Close()
    End Sub
End Class

''' <summary>BulkInput: rows entered for the month are posted to the employee's absence and overtime.</summary>
Public Class BulkInputTests
    Inherits EmployeeSteps
    <Fact> Public Sub PostWritesAbsenceAndOvertime()
        SignIn()
        SaveNewEmployee(91007, "موظف مجمع 91007").Close()
        Dim m As g_mainform = MainWindow()
        Answering(Sub() m.BulkInputMenu.PerformClick())
        Dim b As BulkInput = Global.HR.My.MyProject.Forms.BulkInput
        b.ArNameS.Text = "مجمع 91007"
        ' But7, answered OK, resolves the typed name to the employee. The GID box is checked next.
        Answering(Sub() b.But7.PerformClick(), DialogResult.OK)
        Assert.Equal("91007", b.EmploGIDS.Text)
        b.S_Year.SelectedItem = "2026"
        ' Index 2 is the third month. The posted dates below confirm it is March: 5 March 2026.
        b.S_MonthName.SelectedIndex = 2
        b.S_Day.Text = "5"
        b.AbsenceDaysS.Text = "2"
        b.OvertimeHoursS.Text = "4"
        Answering(Sub() b.SimpleButton2.PerformClick())
        ' Button4 posts the rows added to dg, so exactly one row is required first.
        Assert.Equal(1, b.dg.RowCount)
        Answering(Sub() b.Button4.PerformClick())
        Assert.Equal(2D, CDec(Scalar("SELECT AbsenceDays FROM EmploAbsence WHERE EmploGID=91007")))
        Assert.Equal(New Date(2026, 3, 5), CDate(Scalar("SELECT AbsenceFromDate FROM EmploAbsence WHERE EmploGID=91007")))
        Assert.Equal(4D, CDec(Scalar("SELECT OvertimeHours FROM EmploOvertime WHERE EmploGID=91007")))
        Assert.Equal(New Date(2026, 3, 5), CDate(Scalar("SELECT OvertimeDate FROM EmploOvertime WHERE EmploGID=91007")))
    End Sub

    ''' <summary>Day 30 with February is past the month's end: the row is added, and posted, with day 1.</summary>
    <Fact> Public Sub Day30OfFebruaryBecomesDay1()
        SignIn()
        SaveNewEmployee(91011, "موظف مجمع 91011").Close()
        Dim m As g_mainform = MainWindow()
        Answering(Sub() m.BulkInputMenu.PerformClick())
        Dim b As BulkInput = Global.HR.My.MyProject.Forms.BulkInput
        b.ArNameS.Text = "مجمع 91011"
        Answering(Sub() b.But7.PerformClick(), DialogResult.OK)
        b.S_Year.SelectedItem = "2026"
        ' Index 1 is February. February 2026 has 28 days, so day 30 lies past its end, and the
        ' posted date is 1 February 2026.
        b.S_MonthName.SelectedIndex = 1
        b.S_Day.Text = "30"
        b.AbsenceDaysS.Text = "1"
        Answering(Sub() b.SimpleButton2.PerformClick())
        Assert.Equal(1, b.dg.RowCount)
        Answering(Sub() b.Button4.PerformClick())
        Assert.Equal(New Date(2026, 2, 1), CDate(Scalar("SELECT AbsenceFromDate FROM EmploAbsence WHERE EmploGID=91011")))
    End Sub

    ''' <summary>A row whose absence box was emptied (overtime only) does not keep the next row's absence from being posted.</summary>
    <Fact> Public Sub EmptyAbsenceCellKeepsLaterRows()
        SignIn()
        SaveNewEmployee(91012, "موظف مجمع 91012").Close()
        Dim m As g_mainform = MainWindow()
        Answering(Sub() m.BulkInputMenu.PerformClick())
        Dim b As BulkInput = Global.HR.My.MyProject.Forms.BulkInput
        b.S_Year.SelectedItem = "2026"
        b.S_MonthName.SelectedIndex = 2
        ' There are two rows: day 5 with an empty absence and 3 overtime hours, then day 6 with 2
        ' absence days and 0 overtime. The first row's empty cell must not stop the second row's
        ' absence from being posted.
        For Each row In {New String() {"5", "", "3"}, New String() {"6", "2", "0"}}
            ' The employee is picked again before each row is entered through SimpleButton2.
            b.ArNameS.Text = "مجمع 91012"
            Answering(Sub() b.But7.PerformClick(), DialogResult.OK)
            b.S_Day.Text = row(0)
            b.AbsenceDaysS.Text = row(1)
            b.OvertimeHoursS.Text = row(2)
            Answering(Sub() b.SimpleButton2.PerformClick())
        Next
        Answering(Sub() b.Button4.PerformClick())
        ' The absence of 2 can only come from the second row, and the overtime of 3 from the
        ' first.
        Assert.Equal(2D, CDec(Scalar("SELECT AbsenceDays FROM EmploAbsence WHERE EmploGID=91012")))
        Assert.Equal(3D, CDec(Scalar("SELECT OvertimeHours FROM EmploOvertime WHERE EmploGID=91012")))
    End Sub
End Class

''' <summary>Mod2: the lookups and the date check the employee forms rest on.</summary>
Public Class EmployeeRulesTests
    Inherits EmployeeSteps
    <Fact> Public Sub NZDsumAndDLookupOverRealRows()
        SignIn()
        ' There are two overtime rows, 3 and 4.5, so the sum is 7.5 and the lookup by OvertimeID
        ' 91009 returns the second row's name.
        Scalar("INSERT INTO EmploOvertime (EmploGID, ArName, OvertimeID, OvertimeHours) VALUES (91008, N'أ 91008', 91008, 3), (91008, N'ب 91008', 91009, 4.5)")
        Assert.Equal(7.5D, CDec(Dsum("OvertimeHours", "EmploOvertime", "EmploGID=91008")))
        Assert.Equal("ب 91008", DLookup("ArName", "EmploOvertime", "OvertimeID=91009"))
        ' No rows: Dsum gives DBNull, which NZ turns into the default.
        Assert.Equal(0, NZ(Dsum("OvertimeHours", "EmploOvertime", "EmploGID=91999")))
        Assert.Equal("", NZ(DLookup("ArName", "EmploOvertime", "EmploGID=91999"), ""))
        Assert.Equal(5, NZ(5))
    End Sub

    <Fact> Public Sub DateCheckRefusesWrongDateAndRewritesGoodOne()
        SignIn()
        ' The mask keeps its slashes in Text, so an emptied box is checked after the slashes and
        ' spaces are stripped.
        Dim box As New MaskedTextBox With {.Mask = "00/00/0000"}
        ' 31 February does not exist. The check must empty the box and show exactly one message.
        box.Text = "31/02/2026"
        Shown.Clear()
        Answering(Sub() ChekDateFildAndConvert(box))
        Assert.Equal("", box.Text.Replace("/", "").Trim())
        Assert.Single(Shown)
        ' Single-digit day and month typed with spaces are rewritten zero-padded: "5 /3 /2026"
        ' becomes "05/03/2026".
        box.Text = "5 /3 /2026"
        Answering(Sub() ChekDateFildAndConvert(box))
        Assert.Equal("05/03/2026", box.Text)
    End Sub
End Class

''' <summary>EmploFile's save (Button4): a new file reopens from All_Emplo (Button2) as it was typed, and an edit is kept.</summary>
Public Class EmploFileSaveTests
    Inherits EmployeeSteps
    <Fact> Public Sub SavedFileReopensAsTypedAndEditIsKept()
        SignIn()
        Dim f As EmploFile = SaveNewEmployee(91101, "موظف حفظ 91101")
        f.EnName.Text = "Save Test"
        f.BirthDate.Text = "05/03/1990"
        f.SalaryBasic.Text = "4200"
        f.TurnOffAlerts.Checked = True
        f.BankName.Text = "بنك 91101"
        ' This is a second save of a file that is already saved and still in edit mode. It must
        ' store the added fields.
        Answering(Sub() f.Button4.PerformClick())
        f.Close()
        ' Reopening through the list reads the values back from the database, not from the closed
        ' form.
        Dim again As EmploFile = Reopen("موظف حفظ 91101")
        Assert.Equal("Save Test", again.EnName.Text)
        Assert.Equal("05/03/1990", again.BirthDate.Text)
        Assert.Equal(4200D, CDec(again.SalaryBasic.Text))
        Assert.True(again.TurnOffAlerts.Checked)
        Assert.Equal("بنك 91101", again.BankName.Text)
        again.SalaryBasic.Text = "4300"
        Answering(Sub() again.Button4.PerformClick())
        again.Close()
        Dim third As EmploFile = Reopen("موظف حفظ 91101")
        Assert.Equal(4300D, CDec(third.SalaryBasic.Text))
        ' The salary edit must leave the other fields that were saved, such as EnName, as they
        ' were.
        Assert.Equal("Save Test", third.EnName.Text)
        third.Close()
    End Sub

    ''' <summary>
    ''' Reopen opens the first employee row that matches the name using the list's Button2, closes
    ''' the list, and returns the EmploFile that opened.
    ''' </summary>
    Private Shared Function Reopen(name As String) As EmploFile
        Dim list As All_Emplo = OpenAllEmplo()
        SearchAndSelect(list, name)
        Answering(Sub() list.Button2.PerformClick())
        list.Close()
        Return Newest(Of EmploFile)()
    End Function
End Class
