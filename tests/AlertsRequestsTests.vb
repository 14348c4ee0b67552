''' <summary>
''' Rows the alert, car, request and device tests start from (ids 95001 on are this file's own), and the
''' steps they share: a car added through All_CarsAndLicen, a sanction request saved through Request.
''' </summary>
Public MustInherit Class AlertsSeed
    Inherits PayrollSeed

    ''' <summary>An employee with every field the alert and device searches match on, basic 3000 and housing 750.</summary>
    Protected Shared Function Person(gid As Integer) As String
        ' The name is the gid appended to a fixed text, so pickers, lists and printed reports can
        ' find this employee by exact text. For example, gid 95204 gives "موظف تنبيهات 95204",
        ' which the request print test looks for.
        Dim name As String = "موظف تنبيهات " & gid
        ' The old row for this gid is deleted before the insert, so Person can be called again for
        ' the same gid on every run. The fresh row replaces whatever an earlier test left.
        Exec("DELETE FROM EmploMain WHERE GID=@p0", gid)
        ' These fixed values feed later assertions. Basic 3000 and housing 750 give the 31.25
        ' penalty. HiringDate 2020-01-01 is read back as the device's EmployDate. Transportation
        ' 300 is stored but is left out of the penalty when only the housing flag is set.
        Exec("INSERT INTO EmploMain (GID, ArName, EnName, SpecialID, Nationality, EOrgID, EOrgArName, EmploStatus, GropID, CitizenNo," &
             " EType, Job, HiringDate, SalaryBasic, SalaryHousing, SalaryTransportation, SalaryFood, SalaryContact, SalaryOther)" &
             " VALUES (@p0, @p1, N'', N'', N'', 1, N'', N'على رأس العمل', 1, N'', N'ذكر', N'محاسب', '2020-01-01', 3000, 750, 300, 0, 0, 0)", gid, name)
        ' The name is returned rather than the gid because callers pick the employee in dialogs by
        ' its displayed text.
        Return name
    End Function

    ''' <summary>The car list from the main window's menu, with a car due in 10 days added through it.</summary>
    Protected Shared Function CarList(number As String) As All_CarsAndLicen
        ' The main window is fetched once so the lambda below captures a single instance.
        Dim main = MainWindow()
        Answering(Sub() main.All_CarsAndLicenMenu.PerformClick())
        ' My.Forms hands back the default instance that the menu click showed. Once that instance
        ' is closed and disposed, the next access creates a new one.
        Dim list = HR.My.MyProject.Forms.All_CarsAndLicen
        ' The car form that AddCar returns is closed at once. The list is left open for the
        ' caller, and callers that only need the car to exist close it themselves.
        CarsTests.AddCar(list, number).Close()
        Return list
    End Function

    ''' <summary>All_CarsAndLicen searched for one car number, its row selected.</summary>
    Protected Shared Sub FindCar(list As All_CarsAndLicen, number As String)
        ' Search mode 1, with a range from 2020 to 2030, is wide enough to take in the car that
        ' CarList adds.
        list.SearchIn.SelectedIndex = 1
        list.DateFrom.Text = "01/01/2020"
        list.DateTo.Text = "31/12/2030"
        ' The number comes from Unique, so the search is expected to return exactly the one car.
        ' The row read below assumes at least one match.
        list.S_CALNumber.Text = number
        Answering(Sub() list.Button9.PerformClick())
        ' Selecting row 0 is the precondition for the list's edit, delete and print buttons that
        ' the callers press next.
        list.ListView1.Items(0).Selected = True
    End Sub

    ''' <summary>
    ''' This counter is shared by every test in the process. It keeps two calls made in the same
    ''' millisecond from producing the same value.
    ''' </summary>
    Private Shared n As Integer
    ''' <summary>A value only this run's test uses.</summary>
    Protected Shared Function Unique(prefix As String) As String
        n += 1
        ' Integer division runs before Mod. Ticks \ 10000 is milliseconds, and Mod 10000000 keeps
        ' the last seven digits. For example, prefix "P", millisecond part 1234567 and n = 3 give
        ' "P9512345673".
        Return prefix & "95" & (Date.Now.Ticks \ 10000 Mod 10000000).ToString & n
    End Function

    ''' <summary>
    ''' This one type name selects the settings row, is typed into the request and is compared with
    ''' RequestMain.RequestType after saving.
    ''' </summary>
    Protected Const SanctionType As String = "توقيع جزاء"

    ''' <summary>
    ''' The seeded sanction type's path set in settings as an administrator does: its row in props edited (Button29),
    ''' the old steps removed, positions 95301 and 95302 picked as steps 1 and 2, saved (Button4).
    ''' </summary>
    Protected Shared Sub SanctionPath()
        ' Both positions are deleted and reinserted on every call, so the picker below finds
        ' exactly one row for each id.
        Exec("DELETE FROM PropStructure WHERE PositionID IN (95301, 95302)")
        Exec("INSERT INTO PropStructure (PositionID, PositionPerID, PositionName) VALUES (95301, 0, N'مدير 95301'), (95302, 0, N'مدير 95302')")
        Dim main = MainWindow()
        Answering(Sub() main.propsMenu.PerformClick())
        Dim p = HR.My.MyProject.Forms.props
        ' The page that holds the request types is selected first, as a user would do before
        ' picking a row on it.
        p.NavPane1.SelectedPage = p.Nav12
        ' Single throws if the sanction type is missing from column 2 or appears twice, so the
        ' path is never set on the wrong type.
        p.ListPropRequest.Items.Cast(Of ListViewItem).Single(Function(i) i.SubItems(2).Text = SanctionType).Selected = True
        Answering(Sub() p.Button29.PerformClick())
        ' This is the editor window that Button29 opened for the selected type.
        Dim r = Newest(Of PropRequestAdd)()
        ' Steps are removed one at a time, always the first row, until none remain. Whatever path
        ' an earlier run saved is cleared, and the type ends with only the two steps added below.
        Do While r.ListPropRequestSub.Items.Count > 0
            r.ListPropRequestSub.Items(0).Selected = True
            r.Button2.PerformClick()
        Loop
        ' The order of this loop fixes the step order: 95301 becomes step 1 and 95302 step 2. The
        ' inbox tests expect 95301 to approve first.
        For Each id In {"95301", "95302"}
            Choosing(Of Position_in)(Sub() r.Button16.PerformClick(),
                                     Sub(d)
                                         ' The filter text is the prefix common to both seeded
                                         ' names, so both positions are listed and the id column
                                         ' decides which one is chosen.
                                         d.s1.Text = "مدير 9530"
                                         d.ListView1.Items.Cast(Of ListViewItem).Single(Function(i) i.SubItems(1).Text = id).Selected = True
                                         d.DialogResult = DialogResult.OK
                                     End Sub)
            ' Button3 appends the position picked in the dialog as the next step.
            r.Button3.PerformClick()
        Next
        ' Saving with Button4 writes the two-step path that every later SanctionRequest relies on.
        Answering(Sub() r.Button4.PerformClick())
        p.Close()
    End Sub

    ''' <summary>A new request from the menu for this employee, of the seeded sanction type with its path set (SanctionPath), a violation picked (ID 2, filter "تنظيم العمل").</summary>
    Protected Shared Function SanctionRequest(gid As Integer) As Request
        Dim name = Person(gid)
        ' The path is reset on each call, so every request saved from here gets the same two
        ' approval steps, whatever another test changed.
        SanctionPath()
        Dim main = MainWindow()
        Answering(Sub() main.NewRequestMenu.PerformClick())
        Dim f = Newest(Of Request)()
        f.RequestType.Text = SanctionType
        ' The request date is later than the 2026-01-10 violation that some tests seed. That
        ' earlier violation is what makes this one count as a repeat.
        f.RequestDate.Text = "20/03/2026"
        ' The employee is chosen by the exact name that Person returned.
        Choosing(Of EmploIN_in)(Sub() f.Button4.PerformClick(), PickEmployee(name))
        ' The violation date is set before the violation is picked, so that picking it can count
        ' earlier violations up to this date.
        f.SanctionsDate.Text = "15/03/2026"
        Choosing(Of Sanctions_in)(Sub() f.Button5.PerformClick(),
                                  Sub(p)
                                      ' Rad2 narrows the picker to one group. The assertion on the
                                      ' next line checks that every listed violation then shows
                                      ' "تنظيم العمل" in column 2.
                                      p.Rad2.PerformClick()
                                      Assert.All(p.ListView1.Items.Cast(Of ListViewItem), Sub(i) Assert.Equal("تنظيم العمل", i.SubItems(2).Text))
                                      ' The violation with ID 2 is taken because the penalty tests
                                      ' assert SanctionsID 2 and its repeat count.
                                      p.ListView1.Items.Cast(Of ListViewItem).First(Function(i) i.SubItems(1).Text = "2").Selected = True
                                      p.DialogResult = DialogResult.OK
                                  End Sub)
        Return f
    End Function

    ''' <summary>The request inbox from the menu, refreshed; the row of this request's step.</summary>
    Protected Shared Function InboxRow(id As String) As DataGridViewRow
        ' The menu click shows the inbox, or brings the existing default instance back.
        MainWindow().RequestControlMenu.PerformClick()
        Dim inbox = HR.My.MyProject.Forms.RequestControl
        ' Button9 reloads the grid, so steps that moved after an approval in another window are
        ' shown now.
        inbox.Button9.PerformClick()
        ' FirstOrDefault gives Nothing when no pending step of the request remains. The approval
        ' and refusal tests assert exactly that after the final decision.
        Return inbox.dg.Rows.Cast(Of DataGridViewRow).FirstOrDefault(Function(r) CStr(r.Cells("RequestID").Value) = id)
    End Function

    ''' <summary>Double-clicks the request's row in the inbox; the Request it opens for the decision.</summary>
    Protected Shared Function OpenFromInbox(id As String) As Request
        Dim row = InboxRow(id)
        Dim dg = HR.My.MyProject.Forms.RequestControl.dg
        ' OnCellDoubleClick is protected, so reflection raises the same CellDoubleClick event a
        ' user's double-click would. If the row is Nothing, row.Index throws, so the request must
        ' still have a pending step.
        GetType(DataGridView).GetMethod("OnCellDoubleClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).
            Invoke(dg, {New DataGridViewCellEventArgs(0, row.Index)})
        ' This is the Request window that the inbox handler opened for the decision.
        Return Newest(Of Request)()
    End Function

    ''' <summary>FinCommutation opened from the menu.</summary>
    Protected Shared Function Screen() As FinCommutation
        ' Signing in comes before the menu click so the screen opens under a known user.
        SignIn()
        Dim main = MainWindow()
        Answering(Sub() main.FinCommutationMenu.PerformClick())
        Return HR.My.MyProject.Forms.FinCommutation
    End Function

    Protected Shared Function LinesOf(preview As DevExpress.XtraReports.UI.ReportPreviewForm) As List(Of String)
        ' The rendered pages are flattened into one list of text lines, in page order. Callers
        ' search it by substring, so a match only shows that some line holds all the checked
        ' parts.
        Return preview.Report.RenderedPages.SelectMany(Function(p) p).ToList()
    End Function
End Class

''' <summary>All_Attention: a due document searched, its employee's file and its details opened, the list printed.</summary>
Public Class AllAttentionTests
    Inherits AlertsSeed
    Private Shared Function SearchDue(gid As Integer) As All_Attention
        SignIn()
        Dim name = Person(gid)
        ' A work site unique to the gid lets the print test find this row's site on the same line
        ' as its name.
        Exec("UPDATE EmploMain SET EOrgArName=@p1 WHERE GID=@p0", gid, "موقع " & gid)
        ' Existing alerts of this employee are removed, so the search returns exactly one row and
        ' the counter shows 1.
        Exec("DELETE FROM EmploAttention WHERE EmploGID=@p0", gid)
        ' AttentionID reuses the gid (@p0), while AttentionNum is "ID" plus the gid. The key and
        ' the document number therefore differ, which the details test depends on. The end date is
        ' 10 days ahead, so the listed remaining days are "10".
        Exec("INSERT INTO EmploAttention (EmploGID, ArName, AttentionID, AttentionType, AttentionNum, AttentionToDate) VALUES (@p0, @p1, @p0, N'الهوية', @p2, @p3)",
             gid, name, "ID" & gid, Date.Today.AddDays(10))
        Dim main = MainWindow()
        Answering(Sub() main.All_AttentionMenu.PerformClick())
        Dim f = HR.My.MyProject.Forms.All_Attention
        ' Searching by gid limits the list to this seeded alert.
        f.S_GID.Text = CStr(gid)
        f.DateFrom.Text = "01/01/2026"
        f.DateTo.Text = "31/12/2027"
        ' Button9 runs the search with the filters set above.
        Answering(Sub() f.Button9.PerformClick())
        Return f
    End Function

    <Fact> Public Sub SearchListsDueDocument()
        Dim f = SearchDue(95001)
        ' The asserted columns are: 2 for the document type, 12 for its number, 9 for the state
        ' and 10 for the days left. coo is the count label.
        Assert.Equal(1, f.ListView1.Items.Count)
        Dim row = f.ListView1.Items(0)
        Assert.Equal("الهوية", row.SubItems(2).Text)
        Assert.Equal("ID95001", row.SubItems(12).Text)
        Assert.Equal("متبقى", row.SubItems(9).Text)
        Assert.Equal("10", row.SubItems(10).Text)
        Assert.Equal("1", f.coo.Text)
        ' Searched for alerts ending within a range, only one that ends in it is listed.
        f.SearchIn.SelectedIndex = 1
        ' The alert ends 10 days from today. An end bound of today plus 5 excludes it, and plus 10
        ' includes it, so the upper bound counts as inside.
        f.DateTo.Text = Date.Today.AddDays(5).ToString("dd/MM/yyyy")
        Answering(Sub() f.Button9.PerformClick())
        Assert.Equal(0, f.ListView1.Items.Count)
        f.DateTo.Text = Date.Today.AddDays(10).ToString("dd/MM/yyyy")
        Answering(Sub() f.Button9.PerformClick())
        Assert.Equal(1, f.ListView1.Items.Count)
        f.Close()
    End Sub

    <Fact> Public Sub OpensEmployeeFileOfSelectedAlert()
        Dim f = SearchDue(95002)
        f.ListView1.Items(0).Selected = True
        ' Button5 opens the employee file of the selected row. The file is checked by both GID and
        ' Arabic name.
        Answering(Sub() f.Button5.PerformClick())
        Dim file = Newest(Of EmploFile)()
        Assert.Equal("95002", file.GID.Text)
        Assert.Equal("موظف تنبيهات 95002", file.ArName.Text)
        file.Close()
        f.Close()
    End Sub

    <Fact> Public Sub PrintShowsListedAlerts()
        Dim f = SearchDue(95003)
        ' Button6 prints the listed rows.
        Answering(Sub() f.Button6.PerformClick())
        Dim preview = Newest(Of DevExpress.XtraReports.UI.ReportPreviewForm)()
        Assert.IsType(Of EmploAll_03)(preview.Report)
        ' All four values have to be on one line, which shows that each alert prints as a single
        ' row that includes its work site.
        Assert.Contains(LinesOf(preview), Function(l) l.Contains("95003") AndAlso l.Contains("موظف تنبيهات 95003") AndAlso l.Contains("متبقى") AndAlso l.Contains("موقع 95003"))
        preview.Close()
        f.Close()
    End Sub

    ''' <summary>The details (Button2) of a selected alert show its document number, not the row key.</summary>
    <Fact> Public Sub DetailsShowDocumentNumberOfSelectedAlert()
        Dim f = SearchDue(95004)
        ' The details button works on the selected row, so the row is selected first.
        f.ListView1.Items(0).Selected = True
        Answering(Sub() f.Button2.PerformClick())
        Dim edit = Newest(Of EmploAttEit)()
        ' KindNumber has to hold "ID95004". The row key is 95004, so matching the "ID" form proves
        ' the field is not filled from the key.
        Assert.Equal("ID95004", edit.KindNumber.Text)
        edit.Close()
        f.Close()
    End Sub
End Class

''' <summary>PupUpAttention (menu): a contract due within the alert days set in its form listed and counted; the listed rows printed with their work site; an alert's details opened.</summary>
Public Class EmploPopupTests
    Inherits EmployeeFileSteps
    Private Shared Function Popup() As PupUpAttention
        Dim main = MainWindow()
        Answering(Sub() main.PupUpAttentionMenu.PerformClick())
        ' The popup is the default instance that the menu click showed.
        Return HR.My.MyProject.Forms.PupUpAttention
    End Function

    <Fact> Public Sub ContractDueWithinAlertDaysIsListedAndCounted()
        SignIn()
        ' SaveNewEmployee comes from EmployeeFileSteps and returns the employee's open file.
        Dim file As EmploFile = SaveNewEmployee(95221, "موظف تنبيه عقد 95221")
        ' The contracts page is selected before Button19 opens the contract editor.
        file.NavigationPane1.SelectedPage = file.NavP5
        Answering(Sub() file.Button19.PerformClick())
        Dim c As EmploContracts = Newest(Of EmploContracts)()
        c.ContractType.SelectedItem = "محدد المدة"
        c.ContractFromDate.Text = Date.Today.AddYears(-1).ToString("dd/MM/yyyy")
        ' The contract ends in 5 days and alerts 10 days ahead. Since 5 ≤ 10, it has to appear in
        ' the popup with "5" days left.
        c.ContractToDate.Text = Date.Today.AddDays(5).ToString("dd/MM/yyyy")
        c.ContractAlertsDayes.Text = "10"
        Answering(Sub() c.Button2.PerformClick())
        c.Close()
        file.Close()
        Dim p = Popup()
        ' Single by gid in column 1 fails if the contract was listed twice or not at all.
        Dim row = p.ListView1.Items.Cast(Of ListViewItem).Single(Function(i) i.SubItems(1).Text = "95221")
        Assert.Equal({"عقد العمل", "5"}, {row.SubItems(2).Text, row.SubItems(10).Text})
        Dim counters = HR.My.MyProject.Forms.contorolform
        ' The counters window has to show the same number as the popup's rows.
        Assert.Equal(CStr(p.ListView1.Items.Count), counters.ListEmploCount.Text)
        p.Close()
    End Sub

    <Fact> Public Sub PrintShowsListedRowsWithWorkSite()
        SignIn()
        SaveNewEmployee(95222, "موظف تنبيه طباعة 95222").Close()
        Exec("UPDATE EmploMain SET EOrgArName=N'موقع 95222' WHERE GID=95222")
        ' The alert ends in 3 days with AttentionDays 10, so it falls inside its own alert window.
        Exec("INSERT INTO EmploAttention (EmploGID, ArName, AttentionID, AttentionType, AttentionNum, AttentionToDate, AttentionDays) VALUES (95222, N'موظف تنبيه طباعة 95222', 95222, N'الهوية', N'ID95222', @p0, 10)", Date.Today.AddDays(3))
        Dim p = Popup()
        Answering(Sub() p.Button6.PerformClick())
        Dim lines = PreviewLines()
        ' Each listed row prints one line carrying exactly one of the three state words. Counting
        ' those lines must therefore equal the popup's row count.
        Assert.Equal(p.ListView1.Items.Count, lines.Where(Function(l) l.Contains("متبقى") OrElse l.Contains("مضى") OrElse l.Contains("اليوم")).Count())
        ' The name and work site must share a line, as in the All_Attention print.
        Assert.Contains(lines, Function(l) l.Contains("موظف تنبيه طباعة 95222") AndAlso l.Contains("موقع 95222"))
        Newest(Of DevExpress.XtraReports.UI.ReportPreviewForm)().Close()
        p.Close()
    End Sub

    ''' <summary>The details (Button2) of a selected alert show its document number, not the row key.</summary>
    <Fact> Public Sub DetailsShowDocumentNumberOfSelectedAlert()
        SignIn()
        SaveNewEmployee(95223, "موظف تنبيه تفاصيل 95223").Close()
        ' As in the All_Attention test, AttentionNum differs from the key 95223 that the row is
        ' stored under.
        Exec("INSERT INTO EmploAttention (EmploGID, ArName, AttentionID, AttentionType, AttentionNum, AttentionToDate, AttentionDays) VALUES (95223, N'موظف تنبيه تفاصيل 95223', 95223, N'الهوية', N'ID95223', @p0, 10)", Date.Today.AddDays(3))
        Dim p = Popup()
        ' The popup may list other employees' alerts, so the row is picked by gid rather than by
        ' position.
        p.ListView1.Items.Cast(Of ListViewItem).Single(Function(i) i.SubItems(1).Text = "95223").Selected = True
        Answering(Sub() p.Button2.PerformClick())
        Dim edit = Newest(Of EmploAttEit)()
        Assert.Equal("ID95223", edit.KindNumber.Text)
        edit.Close()
        p.Close()
    End Sub
End Class

''' <summary>PupUpCarsAttention: a car falling due listed and counted, opened for edit, printed.</summary>
Public Class CarsPopupTests
    Inherits AlertsSeed
    Private Shared Function PopupWithCar(number As String) As PupUpCarsAttention
        SignIn()
        ' The car list is closed once the car is added, because only the popup is used from here.
        CarList(number).Close()
        Dim main = MainWindow()
        Answering(Sub() main.PupUpCarsAttentionMenu.PerformClick())
        Return HR.My.MyProject.Forms.PupUpCarsAttention
    End Function

    <Fact> Public Sub DueCarIsListedAndCounted()
        Dim number = Unique("P")
        Dim popup = PopupWithCar(number)
        ' Column 4 holds the car number. The number is unique, so Single finds exactly this car.
        Dim row = popup.ListView1.Items.Cast(Of ListViewItem).Single(Function(i) i.SubItems(4).Text = number)
        ' The car was added due in 10 days, so 10 days remain and its state is "متبقى".
        Assert.Equal("10", row.SubItems(9).Text)
        Assert.Equal("متبقى", row.SubItems(8).Text)
        Dim counters = HR.My.MyProject.Forms.contorolform
        Assert.Equal(CStr(popup.ListView1.Items.Count), counters.listCarCout.Text)
        ' Att_Count is the sum of both counters. For example, 3 cars and 7 employee alerts have to
        ' show "10".
        Assert.Equal(CStr(popup.ListView1.Items.Count + CInt(counters.ListEmploCount.Text)), counters.Att_Count.Text)
        popup.Close()
    End Sub

    <Fact> Public Sub DetailsOpenCarForEdit()
        Dim number = Unique("P")
        Dim popup = PopupWithCar(number)
        popup.ListView1.Items.Cast(Of ListViewItem).Single(Function(i) i.SubItems(4).Text = number).Selected = True
        ' Button2 opens the selected car in its editor.
        Answering(Sub() popup.Button2.PerformClick())
        Dim car = Newest(Of CarsAndLicen)()
        ' hala "edit" shows that the car form opened on the existing record rather than as a new
        ' one.
        Assert.Equal("edit", car.hala.Text)
        Assert.Equal(number, car.CALNumber.Text)
        ' Its start and Hijri dates were left empty.
        car.Close()
        ' IsDisposed proves that Close went through without anything holding the form open.
        Assert.True(car.IsDisposed)
        popup.Close()
    End Sub

    <Fact> Public Sub PrintShowsListedCars()
        Dim number = Unique("P")
        Dim popup = PopupWithCar(number)
        Answering(Sub() popup.Button6.PerformClick())
        Dim preview = Newest(Of DevExpress.XtraReports.UI.ReportPreviewForm)()
        Assert.IsType(Of EmploAll_03)(preview.Report)
        ' Each listed car prints one line that carries its state, so the count of such lines must
        ' equal the rows listed.
        Assert.Equal(popup.ListView1.Items.Count, LinesOf(preview).Where(Function(l) l.Contains("متبقى") OrElse l.Contains("مضى") OrElse l.Contains("اليوم")).Count())
        ' The car's line begins with its days and state joined by " | ", which is the text the
        ' report renders for this row.
        Assert.Contains(LinesOf(preview), Function(l) l.StartsWith("10 | متبقى"))
        preview.Close()
        popup.Close()
    End Sub
End Class

''' <summary>All_CarsAndLicen: deleting a car with its documents, printing the list (again after another search).</summary>
Public Class AllCarsTests
    Inherits AlertsSeed
    <Fact> Public Sub DeleteAsksThenRemovesCarAndItsDocuments()
        SignIn()
        Dim number = Unique("D")
        Dim list = CarList(number)
        FindCar(list, number)
        ' Column 1 of the found row is the car's id, used to link the seeded file row.
        Dim calid = list.ListView1.Items(0).SubItems(1).Text
        ' A file row linked to the car through tbl_kind and id_ky. Deleting the car must remove it
        ' too.
        Exec("INSERT INTO Tb_Files (id_ky, tbl_kind, FileName) VALUES (@p0, N'CarsAndLicenses', N'رخصة.pdf')", calid)
        ' Shown is cleared so the assertion below only sees messages raised by this delete.
        Shown.Clear()
        ' Answering No first: the confirmation must appear and the car must still be in the table.
        Answering(Sub() list.Button4.PerformClick(), DialogResult.No)
        Assert.Contains(Shown, Function(s) s.Contains("هل أنت متأكد من هذا الإجراء"))
        Assert.Equal(1, Scalar("SELECT COUNT(*) FROM CarsAndLicenses WHERE CALNumber='" & number & "'"))
        ' Answering Yes removes the car, its linked file row and the list row together.
        Answering(Sub() list.Button4.PerformClick(), DialogResult.Yes)
        Assert.Equal(0, Scalar("SELECT COUNT(*) FROM CarsAndLicenses WHERE CALNumber='" & number & "'"))
        Assert.Equal(0, Scalar("SELECT COUNT(*) FROM Tb_Files WHERE tbl_kind='CarsAndLicenses' AND id_ky='" & calid & "'"))
        Assert.Equal(0, list.ListView1.Items.Count)
        list.Close()
    End Sub

    <Fact> Public Sub PrintListShowsSearchedCar()
        SignIn()
        Dim number = Unique("L")
        Dim list = CarList(number)
        FindCar(list, number)
        Answering(Sub() list.Button6.PerformClick())
        Dim preview = Newest(Of DevExpress.XtraReports.UI.ReportPreviewForm)()
        Assert.IsType(Of CarsAll_01)(preview.Report)
        ' The line must carry both the number and the text "تويوتا " followed by the number, which
        ' is what the car added by AddCar is expected to show.
        Assert.Contains(LinesOf(preview), Function(l) l.Contains(number) AndAlso l.Contains("تويوتا " & number))
        preview.Close()
        list.Close()
    End Sub

    ''' <summary>Printing again after another search shows the new search's car, not the first print's.</summary>
    <Fact> Public Sub SecondPrintShowsTheNewSearch()
        SignIn()
        ' Two unique numbers give two cars whose prints must not mix.
        Dim first = Unique("R"), second = Unique("S")
        Dim list = CarList(first)
        ' The second car is added through the same list instance that the first one used.
        CarsTests.AddCar(list, second).Close()
        For Each number In {first, second}
            FindCar(list, number)
            Answering(Sub() list.Button6.PerformClick())
            Dim preview = Newest(Of DevExpress.XtraReports.UI.ReportPreviewForm)()
            Dim lines = LinesOf(preview)
            ' The preview is closed before the assertions, so a failing assertion does not leave
            ' it open for later tests.
            preview.Close()
            Assert.Contains(lines, Function(l) l.Contains(number))
            ' Each print must lack the other car. This shows the report is rebuilt from the
            ' current search instead of keeping the first one's rows.
            Assert.DoesNotContain(lines, Function(l) l.Contains(If(number = first, second, first)))
        Next
        list.Close()
    End Sub
End Class

''' <summary>DocsImage opened from a car's Button17: a file attached through the file dialog is listed, a listed row deleted.</summary>
Public Class DocsImageTests
    Inherits AlertsSeed
    ''' <summary>The selected car opened for edit from the list (Button2), then its documents (Button17).</summary>
    Private Shared Function CarDocs(list As All_CarsAndLicen, ByRef car As CarsAndLicen) As DocsImage
        ' Button2 opens the selected car for edit. The list is closed once the car form is
        ' captured.
        Answering(Sub() list.Button2.PerformClick())
        car = Newest(Of CarsAndLicen)()
        list.Close()
        ' A VB lambda cannot capture a ByRef parameter, so the car is copied to a local before the
        ' click.
        Dim c = car
        Answering(Sub() c.Button17.PerformClick())
        Return Newest(Of DocsImage)()
    End Function

    <Fact> Public Sub AttachedFileIsListed()
        SignIn()
        Dim number = Unique("F")
        Dim list = CarList(number)
        FindCar(list, number)
        Dim car As CarsAndLicen = Nothing
        Dim docs = CarDocs(list, car)
        ' The file name is unique, so the grid's FileName cell can only match this attachment.
        Dim file = TestFile(Unique("licence") & ".txt")
        IO.File.WriteAllText(file, "رخصة")
        Shown.Clear()
        ' Driving answers the file dialog that Button1 opens with this path.
        Driving(Sub() docs.Button1.PerformClick(), OpeningFile(file))
        Assert.Equal(1, docs.DataGridView1.RowCount)
        Assert.Equal(IO.Path.GetFileName(file), CStr(docs.DataGridView1.Rows(0).Cells("FileName").Value))
        ' The stored row is linked by folder1 and the car's CALID text, so it has to count exactly
        ' one.
        Assert.Equal(1, Scalar("SELECT COUNT(*) FROM Tb_Files WHERE folder1='CarsAndLicenses' AND id_ky='" & car.CALID.Text & "'"))
        docs.Close()
        car.Close()
    End Sub

    <Fact> Public Sub ShownPictureIsPrintedOnAPage()
        SignIn()
        Dim number = Unique("K")
        Dim list = CarList(number)
        FindCar(list, number)
        Dim car As CarsAndLicen = Nothing
        Dim docs = CarDocs(list, car)
        Dim file = TestFile(Unique("photo") & ".png")
        ' A 64×48 picture is saved so that its width can identify it once shown in Pic1.
        Using b As New Bitmap(64, 48)
            b.Save(file, Imaging.ImageFormat.Png)
        End Using
        Driving(Sub() docs.Button1.PerformClick(), OpeningFile(file))
        ' The row's view cell shows the picture; a double-click on it prints it on one page (print_k).
        Dim click = GetType(DataGridView).GetMethod("OnCellClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        ' Clicking the view column of row 0 loads the picture into Pic1.
        Answering(Sub() click.Invoke(docs.DataGridView1, {New DataGridViewCellEventArgs(docs.DataGridView1.Columns("col4").Index, 0)}))
        Assert.Equal(64, docs.Pic1.Image.Width)
        ' OnDoubleClick is protected on Control, so reflection raises the double-click that prints
        ' the picture.
        GetType(Control).GetMethod("OnDoubleClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(docs.Pic1, {EventArgs.Empty})
        Dim preview = Newest(Of DevExpress.XtraReports.UI.ReportPreviewForm)()
        Assert.IsType(Of print_k)(preview.Report)
        ' The printed page must carry the signed-in user's name.
        Assert.Contains(preview.Report.RenderedPages.SelectMany(Function(p) p), Function(l) l.Contains(U_UserName))
        preview.Close()
        docs.Close()
        car.Close()
    End Sub

    <Fact> Public Sub DeleteRowAsksThenRemovesIt()
        SignIn()
        Dim number = Unique("E")
        Dim list = CarList(number)
        FindCar(list, number)
        ' The car id ties the two seeded file rows to this car.
        Dim calid = list.ListView1.Items(0).SubItems(1).Text
        For Each name In {"أ", "ب"}
            ' Each seeded row uses the car id as both id_ky and doc_Id, with a one-byte Files2
            ' body, so the documents window lists both.
            Exec("INSERT INTO Tb_Files (folder1, folder2, id_ky, doc_Id, FileName, FileNameUnique, exctenseions, Files2) VALUES (N'CarsAndLicenses', N'CarsAndLicenses', @p0, @p0, @p1, @p1, N'.txt', 0x41)", calid, name)
        Next
        Dim car As CarsAndLicen = Nothing
        Dim docs = CarDocs(list, car)
        Assert.Equal(2, docs.DataGridView1.RowCount)
        ' The delete column is looked up by name, so the click hits it whatever its position.
        Dim dell = docs.DataGridView1.Columns("dell").Index
        Shown.Clear()
        ' The click on the delete cell of row 0 runs inside Answering, which answers the
        ' confirmation.
        Answering(Sub() GetType(DataGridView).GetMethod("OnCellClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).
                      Invoke(docs.DataGridView1, {New DataGridViewCellEventArgs(dell, 0)}))
        Assert.Contains(Shown, Function(s) s.Contains("هل أنت متأكد من هذا الإجراء"))
        ' One row must remain in both the grid and the table, which shows that only the clicked
        ' row was removed.
        Assert.Equal(1, docs.DataGridView1.RowCount)
        Assert.Equal(1, Scalar("SELECT COUNT(*) FROM Tb_Files WHERE folder1='CarsAndLicenses' AND id_ky='" & calid & "'"))
        docs.Close()
        car.Close()
    End Sub
End Class

''' <summary>Request: a violation picked sets the penalty; a step approved or refused from the inbox; the request printed; a request without its date closed from the inbox; the pickers of it and of EmploFile and userscontrol at full size.</summary>
Public Class RequestApprovalTests
    Inherits AlertsSeed
    <Fact> Public Sub ViolationSetsPenaltyOfItsRepeat()
        SignIn()
        Exec("DELETE FROM RequestMain WHERE RequestEmploGID=95202")
        ' A prior violation with ID 2 on 2026-01-10, before the request's violation date, makes
        ' this one the second repeat.
        Exec("INSERT INTO RequestMain (RequestID, RequestEmploGID, SanctionsID, SanctionsDate) VALUES (95202, 95202, 2, '2026-01-10')")
        ' The global settings are saved before they are changed, and restored in Finally even if
        ' SanctionRequest throws, so other tests see the original values.
        Dim old = {G_PropSanctionsSalaryHousing, G_PropSanctionsSalaryTransportation, G_PropSanctionsSalaryFood, G_PropSanctionsSalaryContact, G_PropSanctionsSalaryOther}
        Dim oldDays = G_PropDayesEffect
        ' Only housing is added to basic. Had transportation also been on, the amount would be
        ' (3000+750+300)/30/4 = 33.75 instead of 31.25.
        G_PropSanctionsSalaryHousing = True
        G_PropSanctionsSalaryTransportation = False
        G_PropSanctionsSalaryFood = False
        G_PropSanctionsSalaryContact = False
        G_PropSanctionsSalaryOther = False
        ' Every month counts as 30 days, so the day rate is the salary sum divided by 30.
        G_PropDayesEffect = "جميع الشهور 30 يوم"
        Dim f As Request = Nothing
        Try
            f = SanctionRequest(95202)
        Finally
            G_PropSanctionsSalaryHousing = old(0)
            G_PropSanctionsSalaryTransportation = old(1)
            G_PropSanctionsSalaryFood = old(2)
            G_PropSanctionsSalaryContact = old(3)
            G_PropSanctionsSalaryOther = old(4)
            G_PropDayesEffect = oldDays
        End Try
        Assert.Equal("2", f.SanctionsID.Text)
        ' A repeat count of "2" comes from the earlier violation seeded above.
        Assert.Equal("2", f.SanctionsRepet.Text)
        Assert.StartsWith("حسم ربع يوم", f.SanctionsAction.Text)
        ' A quarter day of (3000 + 750) / 30.
        Assert.Equal(31.25D, CDec(f.SanctionsAmount.Text))
        f.Close()
    End Sub

    Private Shared Function SavedRequest(gid As Integer) As String
        Dim f = SanctionRequest(gid)
        ' Button2 saves the request and fills RequestID, which is read next.
        Answering(Sub() f.Button2.PerformClick())
        Dim id = f.RequestID.Text
        ' The stored type is checked so that the inbox tests run on a sanction request.
        Assert.Equal(SanctionType, Scalar("SELECT RequestType FROM RequestMain WHERE RequestID=" & id))
        f.Close()
        Return id
    End Function

    ''' <summary>Both steps approved from the inbox, the copy to the employee file offered and ticked on the last only; the last step opened twice and approved in both windows.</summary>
    <Fact> Public Sub InboxListsStepAndApprovalCopiesPenalty()
        SignIn()
        ' Old punishments are removed so the counts of copied penalties start from zero.
        Exec("DELETE FROM EmploPunishment WHERE EmploGID=95201")
        ' An earlier violation of the same kind, so this one's penalty is a deduction.
        Exec("DELETE FROM RequestMain WHERE RequestEmploGID=95201")
        ' The earlier violation is seeded without a RequestID.
        Exec("INSERT INTO RequestMain (RequestEmploGID, SanctionsID, SanctionsDate) VALUES (95201, 2, '2026-01-10')")
        Dim id = SavedRequest(95201)
        ' PropRequest names EmploPunishment as the table that a final approval copies into.
        Assert.Equal("EmploPunishment", Scalar("SELECT RequestLinkTable FROM PropRequest WHERE RequestName=N'" & SanctionType & "'"))
        ' Three approval rows are what saving with the two-step path records for this request.
        Assert.Equal(3, Scalar("SELECT COUNT(*) FROM RequestAproves WHERE RequestID=" & id))
        ' The first pending step belongs to position 95301, step 1 of the path.
        Assert.Equal("مدير 95301", CStr(InboxRow(id).Cells("AprovePositionName").Value))
        Dim a = OpenFromInbox(id)
        Assert.Equal(id, a.RequestID.Text)
        Assert.True(a.AproveCaseIN.Visible)
        ' The copy to the employee file is offered only on the last step, so it is disabled here.
        Assert.False(a.MoveAfterLastAprove.Enabled)
        Dim amount = CDec(a.SanctionsAmount.Text)
        ' The repeat makes the penalty a deduction, so the amount is positive. It is kept to
        ' compare with the copied punishment.
        Assert.True(amount > 0)
        a.Rad3.Checked = True
        Answering(Sub() a.Button3.PerformClick())
        ' Rad3 approves, which is stored as AproveCaseID 2 with the text "قبول".
        Assert.Equal(2, Scalar("SELECT AproveCaseID FROM RequestAproves WHERE AproveOrder=1 AND RequestID=" & id))
        Assert.Equal("قبول", Scalar("SELECT AproveCase FROM RequestAproves WHERE AproveOrder=1 AND RequestID=" & id))
        ' No punishment exists after the first step. Copying happens only on the last step, with
        ' the copy ticked.
        Assert.Equal(0, Scalar("SELECT COUNT(*) FROM EmploPunishment WHERE PunishmentRequestID=" & id))
        Assert.Equal("مدير 95302", CStr(InboxRow(id).Cells("AprovePositionName").Value))
        ' The last step is opened in two windows before either of them approves.
        Dim last = OpenFromInbox(id)
        Dim again = OpenFromInbox(id)
        For Each f In {last, again}
            Assert.True(f.MoveAfterLastAprove.Enabled)
            f.MoveAfterLastAprove.Checked = True
            f.Rad3.Checked = True
            Answering(Sub() f.Button3.PerformClick())
            ' The count stays 1 after each window approves, so a second approval of the same step
            ' does not copy the punishment again.
            Assert.Equal(1, Scalar("SELECT COUNT(*) FROM EmploPunishment WHERE PunishmentRequestID=" & id))
        Next
        Assert.Equal(2, Scalar("SELECT AproveCaseID FROM RequestAproves WHERE AproveOrder=2 AND RequestID=" & id))
        Assert.Equal(95201, Scalar("SELECT EmploGID FROM EmploPunishment WHERE PunishmentRequestID=" & id))
        ' The copied amount equals the amount the request window showed.
        Assert.Equal(amount, CDec(Scalar("SELECT PunishmentAmount FROM EmploPunishment WHERE PunishmentRequestID=" & id)))
        ' After the last approval the request has no pending step left in the inbox.
        Assert.Null(InboxRow(id))
        HR.My.MyProject.Forms.RequestControl.Close()
    End Sub

    ''' <summary>A refusal on the first step, where the copy is not offered, ends the request: no penalty, no later step in the inbox.</summary>
    <Fact> Public Sub RefusalIsRecordedWithoutPenalty()
        SignIn()
        Dim id = SavedRequest(95203)
        Dim a = OpenFromInbox(id)
        Assert.False(a.MoveAfterLastAprove.Enabled)
        ' Rad1 is the refusal choice, stored as AproveCaseID 3 along with its memo.
        a.Rad1.Checked = True
        a.AproveMemoIN.Text = "مرفوض"
        Answering(Sub() a.Button3.PerformClick())
        Assert.Equal(3, Scalar("SELECT AproveCaseID FROM RequestAproves WHERE AproveOrder=1 AND RequestID=" & id))
        Assert.Equal("مرفوض", Scalar("SELECT AproveMemo FROM RequestAproves WHERE AproveOrder=1 AND RequestID=" & id))
        Assert.Equal(0, Scalar("SELECT COUNT(*) FROM EmploPunishment WHERE PunishmentRequestID=" & id))
        ' The refusal ends the request, so no step of it remains in the inbox.
        Assert.Null(InboxRow(id))
        HR.My.MyProject.Forms.RequestControl.Close()
    End Sub

    ''' <summary>Double-clicks with the mouse the picker's row that shows text; the size the picker opened at.</summary>
    Private Shared Function PickWithMouse(picker As Form, text As String) As Size
        ' The list is searched through all nested controls and must be the only ListView named
        ' ListView1.
        Dim list = picker.Controls.Find("ListView1", True).OfType(Of ListView)().Single()
        ' The first row with any column equal to the text is taken.
        Dim row = list.Items.Cast(Of ListViewItem).First(Function(i) i.SubItems.Cast(Of ListViewItem.ListViewSubItem).Any(Function(s) s.Text = text))
        ' EnsureVisible scrolls the row into view, so its Bounds lie inside the list's client area
        ' where the double-click lands.
        row.EnsureVisible()
        ' The double-click lands at the list's horizontal middle and the row's vertical centre.
        DoubleClick(list, New Point(list.ClientSize.Width \ 2, row.Bounds.Top + row.Bounds.Height \ 2))
        ' The picker's size is read after the double-click and returned to the caller.
        Return picker.ClientSize
    End Function

    ''' <summary>Each picker opens from its screen at least at its designed ClientSize (under Mono the auto-sized ones shrank to a strip), and the name of a row double-clicked there reaches the screen.</summary>
    <Fact> Public Sub PickersOpenAtDesignedSizeAndTakeADoubleClickedRow()
        SignIn()
        ' The request and a second employee give the request's pickers something to pick, and a
        ' separately shown EmploFile gives its two pickers a screen.
        Dim r = SanctionRequest(95205)
        Person(95206)
        Dim file As New EmploFile
        file.Show()
        ' Each case holds the button that opens a picker, the picker's designed ClientSize, the
        ' row text to double-click, and the screen field that must then show that text.
        Dim cases As (open As Action, designed As Size, text As String, reached As Func(Of String))() = {
            (Sub() r.Button4.PerformClick(), New Size(712, 387), "موظف تنبيهات 95206", Function() r.RequestEmploArName.Text),
            (Sub() r.Button5.PerformClick(), New Size(1056, 387), CStr(Scalar("SELECT Sanctions FROM PropSanctions WHERE ID=3")), Function() r.SanctionsName.Text),
            (Sub() file.Button79.PerformClick(), New Size(712, 387), "المدير المباشر", Function() file.PositionName.Text),
            (Sub() file.Button14.PerformClick(), New Size(712, 387), "الإدارة العامة", Function() file.EOrgArName.Text)}
        For Each c In cases
            ' seen stays at the empty size until a pick happens, so a picker that never appeared
            ' fails the size assertion.
            Dim seen As Size, ticks = 0
            Driving(c.open, Function(p)
                                ' Forms whose names do not end with "_in" are not pickers, and
                                ' this handler returns False for them.
                                If Not p.Name.EndsWith("_in") Then Return False
                                ticks += 1
                                ' The violation picker still filters on the kind picked before; all kinds are listed first.
                                If ticks = 1 AndAlso TypeOf p Is Sanctions_in Then DirectCast(p, Sanctions_in).RadAll.PerformClick()
                                ' Only the first call picks. Later calls merely count until the
                                ' picker closes.
                                If ticks = 1 Then seen = PickWithMouse(p, c.text)
                                If ticks > 30 Then p.DialogResult = DialogResult.Cancel ' the click missed: fail, not hang
                                Return True
                            End Function)
            ' Each dimension is compared on its own. The picker may open larger than designed, but
            ' never smaller.
            Assert.True(seen.Width >= c.designed.Width AndAlso seen.Height >= c.designed.Height, seen.ToString())
            Assert.Equal(c.text, c.reached())
        Next
        r.Close()
        file.Close()
        ' The group picker of a user's settings is shown modeless.
        Dim u = HR.My.MyProject.Forms.userscontrol
        u.Show()
        ' The group picker is not modal here, so it is driven directly after the click instead of
        ' through Driving.
        u.Button4.PerformClick()
        Dim groups = Newest(Of Defults_in)()
        Dim size = PickWithMouse(groups, "المجموعة الرئيسية")
        Dim until = Date.Now.AddSeconds(3)
        ' Messages are pumped for up to 3 seconds, until the picker hides, so its choice reaches
        ' ListGroup.
        Do While groups.Visible AndAlso Date.Now < until
            Application.DoEvents()
        Loop
        ' 580×376 is the designed size checked for this picker.
        Assert.True(size.Width >= 580 AndAlso size.Height >= 376, size.ToString())
        Assert.Contains(u.ListGroup.Items.Cast(Of ListViewItem), Function(i) i.SubItems(1).Text = "المجموعة الرئيسية")
        u.Close()
    End Sub

    <Fact> Public Sub PrintShowsSanctionRequest()
        SignIn()
        Dim f = SanctionRequest(95204)
        ' The request is saved before printing.
        Answering(Sub() f.Button2.PerformClick())
        ' Setting RadioButton3 raises its CheckedChanged handler, which shows the preview, so the
        ' assignment is made inside Answering.
        Answering(Sub() f.RadioButton3.Checked = True)
        Dim preview = Newest(Of DevExpress.XtraReports.UI.ReportPreviewForm)()
        Assert.IsType(Of PrintReqestJaz)(preview.Report)
        Dim lines = LinesOf(preview)
        Assert.Contains(lines, Function(l) l.Contains("موظف تنبيهات 95204"))
        Assert.Contains(lines, Function(l) l.Contains(f.SanctionsName.Text))
        ' The print must carry the first step's position from the seeded path.
        Assert.Contains(lines, Function(l) l.Contains("مدير 95301"))
        preview.Close()
        f.Close()
    End Sub

    ''' <summary>A request of a type other than a sanction, saved without its request date, closes when opened from the inbox.</summary>
    <Fact> Public Sub RequestWithoutDateClosesFromInbox()
        SignIn()
        Dim name = Person(95230)
        ' A custom request type 95230 is rebuilt on each run, with a single approval step at
        ' position 95301.
        Exec("DELETE FROM PropRequest WHERE RequestID=95230")
        Exec("DELETE FROM PropRequestSub WHERE RequestID=95230")
        ' RequestTemplataLok is 0 for this seeded type.
        Exec("INSERT INTO PropRequest (RequestID, RequestType, RequestName, RequestTemplata, RequestTemplataLok) VALUES (95230, N'داخلي', N'طلب 95230', N'', 0)")
        Exec("INSERT INTO PropRequestSub (RequestID, RequestStep, PositionID, PositionName, PositionPerID, SMSToMe, SMSToNext, EmailToNext) VALUES (95230, 1, 95301, N'مدير 95301', 0, 0, 0, 0)")
        Answering(Sub() MainWindow().NewRequestMenu.PerformClick())
        Dim f = Newest(Of Request)()
        f.RequestType.Text = "طلب 95230"
        f.RequestDate.Text = "20/03/2026"
        Choosing(Of EmploIN_in)(Sub() f.Button4.PerformClick(), PickEmployee(name))
        Answering(Sub() f.Button2.PerformClick())
        ' The saved request is opened from the inbox by its id.
        Dim a = OpenFromInbox(f.RequestID.Text)
        f.Close()
        a.Close()
        ' IsDisposed after Close shows that this window opened from the inbox has closed.
        Assert.True(a.IsDisposed)
        HR.My.MyProject.Forms.RequestControl.Close()
    End Sub
End Class

''' <summary>SendEMail1 (menu): sending goes out through Outlook with the chosen attachments, copied into the emptied work folder (its preview button is hidden).</summary>
Public Class SendMailTests
    Inherits AlertsSeed
    Private Shared Function MailForm() As SendEMail1
        SignIn()
        MainWindow().SendEMail1Menu.PerformClick()
        Dim f = HR.My.MyProject.Forms.SendEMail1
        ' Fixed recipient, subject and a two-line body, so the written message can be checked by
        ' substring.
        f.ReseverEmail.Text = "hr95501@example.com"
        f.MailSubject.Text = "موضوع 95501"
        f.MessageBody.Text = "السطر الأول" & vbCrLf & "السطر الأخير"
        Return f
    End Function

    ''' <summary>Sends through the form's button into an outbox of the test's own; the sent message's folder.</summary>
    Private Shared Function Send(f As SendEMail1) As String
        ' A unique folder under temp, so the one message folder in it belongs to this send.
        Dim outbox = IO.Path.Combine(IO.Path.GetTempPath(), Unique("outbox"))
        Dim before = Environment.GetEnvironmentVariable("HR_OUTBOX")
        ' HR_OUTBOX is set only around the click. Finally restores the previous value, and a
        ' previous value of Nothing removes the variable again.
        Environment.SetEnvironmentVariable("HR_OUTBOX", outbox)
        Try
            Answering(Sub() f.SendMassege.PerformClick())
        Finally
            Environment.SetEnvironmentVariable("HR_OUTBOX", before)
        End Try
        ' Single requires the send to have written exactly one message folder.
        Return IO.Directory.GetDirectories(outbox).Single()
    End Function

    <Fact> Public Sub SendWritesMessageToOutbox()
        Dim f = MailForm()
        Dim sent = IO.Path.Combine(Send(f), "message.txt")
        Dim text = IO.File.ReadAllText(sent)
        ' message.txt carries the recipient and subject as header lines.
        Assert.Contains("To: hr95501@example.com", text)
        Assert.Contains("Subject: موضوع 95501", text)
        ' The body is written separately to body.html, and must still hold the last line.
        Assert.Contains("السطر الأخير", IO.File.ReadAllText(IO.Path.Combine(IO.Path.GetDirectoryName(sent), "body.html")))
        ' Sending also closes and disposes the form.
        Assert.True(f.IsDisposed)
    End Sub

    <Fact> Public Sub ChosenFilesAreSentLessTheRemovedOne()
        Dim f = MailForm()
        ' The work folder sits under My Documents. The write below requires it to exist already.
        Dim folder = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\etsalat"
        ' A leftover file is placed in the folder. Only two files remain after the two attachments
        ' are added, so the folder is emptied before copying.
        IO.File.WriteAllText(IO.Path.Combine(folder, "old95501.txt"), "x")
        Dim kept = TestFile(Unique("kept") & ".txt"), removed = TestFile(Unique("removed") & ".txt")
        IO.File.WriteAllText(kept, "1")
        IO.File.WriteAllText(removed, "2")
        ' The dialog is answered with two quoted paths in one string, which chooses both files at
        ' once.
        Driving(Sub() f.AddNewAttachment.PerformClick(), OpeningFile("""" & kept & """ """ & removed & """"))
        Assert.Equal(2, f.Attachment_ListBox.Items.Count)
        Assert.Equal(2, IO.Directory.GetFiles(folder).Length)
        ' A cancelled dialog must change neither the list nor the folder.
        Driving(Sub() f.AddNewAttachment.PerformClick(), Function(d) False, DialogResult.Cancel)
        Assert.Equal(2, f.Attachment_ListBox.Items.Count)
        Assert.Equal(2, IO.Directory.GetFiles(folder).Length)
        ' Index 1 is the second file chosen, the one that must not be sent.
        f.Attachment_ListBox.SelectedIndex = 1
        f.DeleteSelectedAttachment.PerformClick()
        ' The names of the files in the sent message's folder are collected for the two checks
        ' below.
        Dim names = IO.Directory.GetFiles(Send(f)).Select(Function(x) IO.Path.GetFileName(x)).ToList()
        Assert.Contains(IO.Path.GetFileName(kept), names)
        Assert.DoesNotContain(IO.Path.GetFileName(removed), names)
    End Sub
End Class

''' <summary>fix_date (menu): Button1 closes it.</summary>
Public Class FixDateTests
    <Fact> Public Sub OpensFromMenuAndButtonCloses()
        SignIn()
        ' The menu click shows the form's default instance, which is read next.
        MainWindow().fix_dateMenu.PerformClick()
        Dim f = HR.My.MyProject.Forms.fix_date
        Assert.True(f.Visible)
        f.Button1.PerformClick()
        ' IsDisposed proves that Button1 closed the form rather than hiding it.
        Assert.True(f.IsDisposed)
    End Sub
End Class

''' <summary>FinCommutation (menu): employees not yet on the device listed, departments and employees exported to its tables.</summary>
Public Class FinCommutationTests
    Inherits AlertsSeed
    Private Shared Sub List(f As FinCommutation, gid As Integer)
        ' NotOnFin limits the list to employees without a Userinfo row, and S_GID narrows it to
        ' one gid.
        f.NotOnFin.Checked = True
        f.S_GID.Text = CStr(gid)
        Answering(Sub() f.Button9.PerformClick())
    End Sub

    <Fact> Public Sub ListsEmployeesNotYetOnDevice()
        Dim name = Person(95401)
        ' No device row exists for 95401, so the employee must be listed.
        Exec("DELETE FROM Userinfo WHERE Userid=95401")
        Dim f = Screen()
        List(f, 95401)
        Assert.Equal(name, f.ListEmplo.Items.Cast(Of ListViewItem).Single().SubItems(2).Text)
        ' Once a device row exists, the same search must list nobody.
        Exec("INSERT INTO Userinfo (Userid, Name) VALUES (95401, 'x')")
        List(f, 95401)
        Assert.Equal(0, f.ListEmplo.Items.Count)
        f.Close()
    End Sub

    <Fact> Public Sub DepartmentsExportedSelectedAndAll()
        Exec("DELETE FROM OrganStructure WHERE OrgID IN (95401, 95402)")
        Exec("DELETE FROM Dept WHERE Deptid IN (95401, 95402)")
        ' 95402 is a child of 95401 through OrgPrID. Their Dept rows are deleted first, so the
        ' exports start clean.
        Exec("INSERT INTO OrganStructure (OrgID, OrgPrID, OrgArName, OrgFullPath, nom) VALUES (95401, 1, N'قسم 95401', N'قسم 95401', N'95401'), (95402, 95401, N'قسم 95402', N'قسم 95402', N'95402')")
        Dim f = Screen()
        ' Button1 lists the organisation structure that the export selects from.
        f.Button1.PerformClick()
        f.ListOrg.Items.Cast(Of ListViewItem).Single(Function(i) i.Text = "95401").Selected = True
        ' Button7 exports only the selected unit: 95401 is written and 95402 is not.
        Answering(Sub() f.Button7.PerformClick())
        Assert.Equal("قسم 95401", Scalar("SELECT DeptName FROM Dept WHERE Deptid=95401"))
        Assert.Equal(0, Scalar("SELECT COUNT(*) FROM Dept WHERE Deptid=95402"))
        ' Button8 exports every unit. 95402 gets 95401 as SupDeptid, and 95401 stays a single row.
        Answering(Sub() f.Button8.PerformClick())
        Assert.Equal(95401, Scalar("SELECT SupDeptid FROM Dept WHERE Deptid=95402"))
        Assert.Equal(1, Scalar("SELECT COUNT(*) FROM Dept WHERE Deptid=95401"))
        ' ListFinOrg must show the newly exported unit.
        Assert.Contains(f.ListFinOrg.Items.Cast(Of ListViewItem), Function(i) i.Text = "95402")
        f.Close()
    End Sub

    <Fact> Public Sub EmployeesExportedAllListedAndSelected()
        Person(95402)
        Person(95403)
        Exec("DELETE FROM Userinfo WHERE Userid IN (95402, 95403)")
        Dim f = Screen()
        List(f, 95402)
        ' Button18 exports every listed employee. The row gets Deptid 1.
        Answering(Sub() f.Button18.PerformClick())
        Assert.Equal(1, Scalar("SELECT Deptid FROM Userinfo WHERE Userid=95402"))
        List(f, 95403)
        ' Button19 exports only the selected employee, so the row is selected first.
        f.ListEmplo.Items(0).Selected = True
        Answering(Sub() f.Button19.PerformClick())
        Assert.Equal(1, Scalar("SELECT COUNT(*) FROM Userinfo WHERE Userid=95403"))
        ' EmployDate comes from the HiringDate that Person set, 2020-01-01.
        Assert.Equal(New Date(2020, 1, 1), CDate(Scalar("SELECT EmployDate FROM Userinfo WHERE Userid=95403")))
        f.Close()
    End Sub
End Class

''' <summary>CardDisgn (menu): a size changed and saved with Button7 is written to EmploCardDi.</summary>
Public Class CardDesignTests
    Inherits AlertsSeed
    <Fact>
    Public Sub SavedSizeIsWritten()
        SignIn()
        Dim main = MainWindow()
        Answering(Sub() main.CardDisgnMenu.PerformClick())
        Dim f = HR.My.MyProject.Forms.CardDisgn
        ' Raising "زيادة للكل" by 1 twice moves each element down by 2 in all.
        Dim top = f.LogoTop.Value
        ' Each edit moves every element down, and LogoTop is the one checked.
        f.PlusToTop.EditValue = f.PlusToTop.Value + 1
        f.PlusToTop.EditValue = f.PlusToTop.Value + 1
        Assert.Equal(top + 2, f.LogoTop.Value)
        ' Lowering PlusToTop by 2 undoes both steps before the width is saved.
        f.PlusToTop.EditValue = f.PlusToTop.Value - 2
        Dim old = f.CardWidth.Value
        ' The width toggles between 340 and 341, so the saved value always differs from what was
        ' stored.
        Dim width = If(old = 340D, 341D, 340D)
        f.CardWidth.Focus()
        f.CardWidth.EditValue = width
        f.Button7.Focus() ' a user's click on the button takes the focus from the box first
        Answering(Sub() f.Button7.PerformClick())
        ' Saving with Button7 also closes and disposes the form.
        Assert.True(f.IsDisposed)
        Try
            Assert.Equal(CInt(width), Scalar("SELECT CardWidth FROM EmploCardDi"))
        Finally
            ' The old width is written back even when the assertion fails.
            Exec("UPDATE EmploCardDi SET CardWidth=@p0", CInt(old))
        End Try
    End Sub

    ''' <summary>A logo (Button24) and a signature (Button3) chosen are there after save and reopen and on the printed card; cleared (Button25, Button2) they leave the preview, and after saving are gone from both.</summary>
    <Fact> Public Sub LogoAndSignatureAreSavedAndCleared()
        SignIn()
        ' The stored logo and signature are read first and restored in Finally.
        Dim oldLogo = Scalar("SELECT Logo FROM EmploCardDi"), oldSign = Scalar("SELECT Sign FROM EmploCardDi")
        Dim logo = TestFile("card-logo.png"), sign = TestFile("card-sign.png")
        ' Two distinct sizes, 20×10 and 30×12, tell the logo from the signature wherever they
        ' appear.
        Call New Bitmap(20, 10).Save(logo, Imaging.ImageFormat.Png)
        Call New Bitmap(30, 12).Save(sign, Imaging.ImageFormat.Png)
        Try
            Dim f = Design()
            Driving(Sub() f.Button24.PerformClick(), OpeningFile(logo))
            Driving(Sub() f.Button3.PerformClick(), OpeningFile(sign))
            Answering(Sub() f.Button7.PerformClick())
            ' Button7 closed the form, so Design opens a new instance that loads what was saved.
            f = Design()
            Assert.Equal({New Size(20, 10), New Size(30, 12)}, {f.LogoPic.Image.Size, f.SignPic.Image.Size})
            Dim card = Printed(f)
            Assert.Equal({New Size(20, 10), New Size(30, 12)}, {card.LogoPic.Image.Size, card.SignPic.Image.Size})
            f.Button25.PerformClick()
            f.Button2.PerformClick()
            ' Clearing empties the preview pictures LogoPicV and SignPicV before anything is
            ' saved.
            Assert.Equal({Nothing, Nothing}, {f.LogoPicV.Image, f.SignPicV.Image})
            Answering(Sub() f.Button7.PerformClick())
            f = Design()
            ' Once saved cleared, the reopened design and the printed card both lack the pictures.
            Assert.Equal({Nothing, Nothing}, {f.LogoPic.Image, f.SignPic.Image})
            card = Printed(f)
            Assert.Equal({Nothing, Nothing}, {card.LogoPic.Image, card.SignPic.Image})
            f.Close()
        Finally
            Exec("UPDATE EmploCardDi SET Logo=@p0, Sign=@p1", oldLogo, oldSign)
        End Try
    End Sub

    Private Shared Function Design() As CardDisgn
        ' The menu shows CardDisgn, and My.Forms returns that instance.
        Answering(Sub() MainWindow().CardDisgnMenu.PerformClick())
        Return HR.My.MyProject.Forms.CardDisgn
    End Function

    ''' <summary>The card printed from the design (Button17, then print_Card's Button17): the report shown in the preview.</summary>
    Private Shared Function Printed(f As CardDisgn) As Card_p
        ' Shown is cleared so that Assert.Empty checks only the messages raised by this print.
        Shown.Clear()
        Answering(Sub() f.Button17.PerformClick())
        Dim card = Newest(Of print_Card)()
        Answering(Sub() card.Button17.PerformClick())
        Assert.Empty(Shown)
        Dim preview = Newest(Of DevExpress.XtraReports.UI.ReportPreviewForm)()
        ' The preview and print_Card are closed before returning, and the report object is still
        ' read after.
        preview.Close()
        card.Close()
        Return CType(preview.Report, Card_p)
    End Function
End Class

''' <summary>Request: a document attached to a saved request (Button16) and viewed (Button17), the chosen employee cleared (Button11).</summary>
Public Class RequestDocsTests
    Inherits AlertsSeed
    <Fact> Public Sub AttachedDocumentIsViewedAndEmployeeCleared()
        SignIn()
        Dim f = SanctionRequest(98101)
        ' The request is saved first, so the attachment can be linked to its RequestID.
        Answering(Sub() f.Button2.PerformClick())
        Dim file = TestFile(Unique("request") & ".txt")
        IO.File.WriteAllText(file, "مرفق")
        Driving(Sub() f.Button16.PerformClick(), OpeningFile(file))
        ' The file row is stored under folder1 Emplo and folder2 Request, with id_ky set to the
        ' employee's gid and doc_Id to the request's id.
        Assert.Equal(1, Scalar("SELECT COUNT(*) FROM Tb_Files WHERE folder1='Emplo' AND folder2='Request' AND id_ky='98101' AND doc_Id=" & f.RequestID.Text))
        Answering(Sub() f.Button17.PerformClick())
        Dim docs = Newest(Of DocsImage)()
        ' The documents window has to list only this attachment.
        Assert.Equal(1, docs.DataGridView1.RowCount)
        Assert.Equal(IO.Path.GetFileName(file), CStr(docs.DataGridView1.Rows(0).Cells("FileName").Value))
        docs.Close()
        ' Button11 clears the employee, resetting GID to "0" and the name to empty.
        f.Button11.PerformClick()
        Assert.Equal("0", f.RequestEmploGID.Text)
        Assert.Equal("", f.RequestEmploArName.Text)
        f.Close()
    End Sub
End Class

''' <summary>FinCommutation: the device's users (Button5), the organisation structure (Button1) and the device's departments (Button2) listed.</summary>
Public Class FinListsTests
    Inherits AlertsSeed
    <Fact> Public Sub DeviceUsersStructureAndDepartmentsAreListed()
        Exec("DELETE FROM Userinfo WHERE Userid=98401")
        Exec("DELETE FROM Dept WHERE Deptid=98402")
        Exec("DELETE FROM OrganStructure WHERE OrgID=98403")
        ' The device department 98402 has 98403 as its parent, and user 98401 belongs to it.
        Exec("INSERT INTO Dept (Deptid, DeptName, SupDeptid) VALUES (98402, N'قسم جهاز 98402', 98403)")
        Exec("INSERT INTO Userinfo (Userid, Name, Deptid) VALUES (98401, 'User 98401', 98402)")
        Exec("INSERT INTO OrganStructure (OrgID, OrgPrID, OrgArName, OrgFullPath, nom) VALUES (98403, 1, N'إدارة 98403', N'إدارة 98403', N'98403')")
        Dim f = Screen()
        ' Button5 lists the device's users, with the department name resolved from Dept.
        Answering(Sub() f.Button5.PerformClick())
        Dim user = f.ListEmploFin.Items.Cast(Of ListViewItem).Single(Function(i) i.SubItems(1).Text = "98401")
        Assert.Equal("User 98401", user.SubItems(2).Text)
        Assert.Equal("قسم جهاز 98402", user.SubItems(3).Text)
        f.Button1.PerformClick()
        Dim org = f.ListOrg.Items.Cast(Of ListViewItem).Single(Function(i) i.Text = "98403")
        ' The structure row shows the unit's name and its parent id 1.
        Assert.Equal({"إدارة 98403", "1"}, {org.SubItems(1).Text, org.SubItems(2).Text})
        f.Button2.PerformClick()
        Dim dept = f.ListFinOrg.Items.Cast(Of ListViewItem).Single(Function(i) i.Text = "98402")
        ' The device department row shows its name and its parent id 98403.
        Assert.Equal({"قسم جهاز 98402", "98403"}, {dept.SubItems(1).Text, dept.SubItems(2).Text})
        f.Close()
    End Sub
End Class
