
''' <summary>Steps the tests of this file share: a value no other test uses, and closing the forms a test opened.</summary>
Public MustInherit Class SystemSteps
    ''' <summary>
    ''' Shared by every test class that inherits SystemSteps, so each Unique call in one run gets a
    ''' higher suffix than the one before it.
    ''' </summary>
    Private Shared n As Integer
    ''' <summary>A value only this run's test uses.</summary>
    Protected Shared Function Unique(prefix As String) As String
        ' The counter separates calls made within the same millisecond, where the time part alone
        ' would repeat.
        n += 1
        ' Ticks divided by 10000 gives milliseconds, and Mod 100000000 keeps the last eight
        ' digits. For example, milliseconds ending in 12345678 with n at 3 give "C123456783", so a
        ' later run does not meet rows an earlier run left in the database.
        Return prefix & (Date.Now.Ticks \ 10000 Mod 100000000).ToString & n
    End Function


    ''' <summary>
    ''' Only forms of type T are closed, so other open windows such as the main form stay up.
    ''' </summary>
    Protected Shared Sub CloseAll(Of T As Form)()
        ' ToList takes a copy first, because closing a form removes it from Application.OpenForms
        ' while the loop is still walking it.
        For Each f In Application.OpenForms.OfType(Of T)().ToList()
            f.Close()
            f.Dispose()
        Next
    End Sub

End Class

''' <summary>ConnectionStringDialogTest: the connection dialog its Build button opens.</summary>
Public Class ConnectionDialogTests
    Inherits SystemSteps
    ''' <summary>
    ''' Handing the dialog a wrong password must fail its test and leave MainForm's text as SignIn
    ''' saved it.
    ''' </summary>
    <Fact> Public Sub WrongPasswordTestReportsFailure()
        SignIn()
        Dim main As New ConnectionStringDialogTest.MainForm
        main.Show()
        Dim result As String = Nothing
        ' The handler runs from Driving's timer while the dialog's modal loop pumps messages, so
        ' its clicks happen inside the open dialog and result is filled before the action returns.
        Driving(Sub() main.BuildButton.PerformClick(),
                Function(f)
                    ' Any other modal window falls through to Driving's default Yes answer.
                    If f.Name <> "DBConnectionStringDialogForm" Then Return False
                    ' Find searches nested containers, and (0) takes the first match; it throws if
                    ' the dialog has no such control.
                    f.Controls.Find("PasswordTextBox", True)(0).Text = "wrong"
                    CType(f.Controls.Find("TestButton", True)(0), Button).PerformClick()
                    result = f.Controls.Find("TestResultLabel", True)(0).Text
                    ' Setting DialogResult closes the modal dialog, which lets BuildButton's
                    ' click, and with it Driving, return.
                    f.DialogResult = DialogResult.Cancel
                    Return True
                End Function)
        Assert.StartsWith("Test connection failed", result)
        Assert.Contains("Login failed", result)
        ' Cancel must not replace the string MainForm loaded, which is the one SignIn saved.
        Assert.Equal(TestConnection, main.CnnStrTextBox.Text)
        main.Close()
    End Sub
End Class

''' <summary>Cars and licences: CarsAndLicen's save, All_CarsAndLicen's search and detailed print.</summary>
Public Class CarsTests
    Inherits SystemSteps
    ''' <summary>Adds a car through the entry form All_CarsAndLicen.Button3 opens; returns that form after its save.</summary>
    Shared Function AddCar(list As All_CarsAndLicen, number As String) As CarsAndLicen
        ' Button3 opens a new entry form; Newest takes the last CarsAndLicen in OpenForms, which
        ' is the one just opened.
        list.Button3.PerformClick()
        Dim car = Newest(Of CarsAndLicen)()
        car.CALType.Text = "سيارات"
        car.CALName.Text = "تويوتا " & number
        car.CALNumber.Text = number
        ' An end date ten days out is what the search later expects in sub-item 10 of the listed
        ' row.
        car.CALEndDate.Text = Date.Today.AddDays(10).ToString("dd/MM/yyyy")
        car.CALAttentionDays.Text = "30"
        ' Any confirmation or message boxes the save raises are answered Yes.
        Answering(Sub() car.Button2.PerformClick())
        Return car
    End Function

    <Fact> Public Sub AddedCarIsFoundAndPrintedInDetail()
        SignIn()
        Dim number = Unique("C")
        Dim list As New All_CarsAndLicen
        list.Show()
        Dim car = AddCar(list, number)
        ' After a successful save, hala reads "edit" and CALID holds the id the database gave the
        ' row.
        Assert.Equal("edit", car.hala.Text)
        ' The number comes from Unique, so the WHERE clause matches only this car.
        Assert.Equal(CInt(car.CALID.Text), Scalar("SELECT CALID FROM CarsAndLicenses WHERE CALNumber='" & number & "'"))
        car.Close()

        ' The 2020 to 2030 range covers the car's end date of today plus ten days.
        list.SearchIn.SelectedIndex = 1
        list.DateFrom.Text = "01/01/2020"
        list.DateTo.Text = "31/12/2030"
        list.S_CALNumber.Text = number
        Answering(Sub() list.Button9.PerformClick())
        ' Exactly one row is expected, because no other car has this number.
        Assert.Equal(1, list.ListView1.Items.Count)
        Assert.Equal("10", list.ListView1.Items(0).SubItems(10).Text)

        list.Button5.PerformClick()
        ' Last picks the preview that Button5 just opened, not one left from earlier.
        Dim preview = Application.OpenForms.OfType(Of DevExpress.XtraReports.UI.ReportPreviewForm)().Last()
        Assert.IsType(Of CarsAll_01Gr)(preview.Report)
        ' The number must appear in at least one line of the rendered pages.
        Assert.Contains(preview.Report.RenderedPages.SelectMany(Function(p) p), Function(l) l.Contains(number))
        ' The previews are closed so that a later Last() lookup does not find this one.
        CloseAll(Of DevExpress.XtraReports.UI.ReportPreviewForm)()
        ' A range that ends before the car's end date does not list it.
        list.DateTo.Text = Date.Today.AddDays(5).ToString("dd/MM/yyyy")
        ' The search runs again with the To date at today plus five, before the car's end date of
        ' today plus ten.
        Answering(Sub() list.Button9.PerformClick())
        Assert.Equal(0, list.ListView1.Items.Count)
        list.Close()
    End Sub

    ''' <summary>CALID takes a "." as typed; the documents query then fails in the server and DocsImage shows the SqlException.</summary>
    <Fact> Public Sub RefusedValueReachesCatchAsSqlException()
        SignIn()
        Dim list As New All_CarsAndLicen
        list.Show()
        Dim car = AddCar(list, Unique("C"))
        ' CALID accepts the "." as typed, and the value is carried into the documents query that
        ' Button17 runs.
        car.CALID.Text = "1.5"
        ' Shown is emptied so that only the windows this click opens are checked.
        Shown.Clear()
        ' The handler returns False for every window, so each modal window, including the one
        ' reporting the error, is answered Yes and its texts recorded.
        Driving(Sub() car.Button17.PerformClick(), Function(f) False)
        ' Texts also reads a message box's private string fields, which is where the exception
        ' text is kept.
        Assert.Contains(Shown, Function(s) s.Contains("SqlException"))
        ' Button17 leaves a DocsImage open, so it is closed here.
        CloseAll(Of DocsImage)()
        car.Close()
        list.Close()
    End Sub
End Class

''' <summary>sms_temp: SMS templates edited in the grid and saved by its adapter.</summary>
Public Class SmsTemplateTests
    Inherits SystemSteps
    <Fact> Public Sub EditedTemplateIsSaved()
        SignIn()
        Dim text = Unique("نص ")
        Dim f As New sms_temp
        f.Show()
        ' First throws if the seeded template with this temp_id is missing from the grid.
        Dim row = f.DataGridView1.Rows.Cast(Of DataGridViewRow).First(Function(r) CStr(r.Cells("temp_id").Value) = "قالب 1")
        f.DataGridView1.CurrentCell = row.Cells("temp_desc")
        ' The edit goes through the grid's editing control, the way typing into the cell does.
        f.DataGridView1.BeginEdit(True)
        f.DataGridView1.EditingControl.Text = text
        ' EndEdit commits the cell value to the bound row.
        f.DataGridView1.EndEdit()
        ' EndCurrentEdit pushes the row's pending edit into its data source, so the row is marked
        ' modified before Button2 saves it.
        f.BindingContext(f.DataGridView1.DataSource, f.DataGridView1.DataMember).EndCurrentEdit()
        f.Button2.PerformClick()
        ' The text read back from the database must match the one typed.
        Assert.Equal(text, Scalar("SELECT temp_desc FROM sms_temp WHERE temp_id=N'قالب 1'"))
    End Sub
End Class

''' <summary>userscontrol: a user saved without a right is refused that screen's action after signing in.</summary>
Public Class UserRightsTests
    Inherits SystemSteps
    <Fact> Public Sub UserWithoutCarsAddIsRefused()
        SignIn()
        Dim name = Unique("u")
        ' The program's default instance is used, since Button4 and its follow-up work through
        ' default instances as well.
        Dim f = HR.My.MyProject.Forms.userscontrol
        ' hala and the next id are set before Show, putting the form in its new-record state.
        f.hala.Text = "new"
        f.hala2.Text = "جديد"
        f.maxid_UserID()
        f.Show()
        f.UserName.Text = name
        f.Password.Text = "pw"
        f.ULevel.Text = "مستخدم"
        f.FullName.Text = "موظف " & name
        f.UserPositionName.Text = "موظف"
        ' Only CarsEplor is ticked; CarsAdd stays off, which is the right the test expects to be
        ' refused.
        f.CarsEplor.Checked = True
        f.Button4.PerformClick()
        ' Button4 fills Defults_in's list. Choosing its first item through in_ac is what produces
        ' the single group row counted below.
        HR.My.MyProject.Forms.Defults_in.ListView1.Items(0).Selected = True
        HR.My.MyProject.Forms.Defults_in.in_ac()
        HR.My.MyProject.Forms.Defults_in.Close()
        Answering(Sub() f.Button2.PerformClick())
        ' The user is stored with CarsAdd false.
        Assert.Equal(False, Scalar("SELECT CarsAdd FROM Users WHERE UserName='" & name & "'"))
        Assert.Equal(1, Scalar("SELECT COUNT(*) FROM UsersSecurityGroups s JOIN Users u ON u.UserID = s.UserID WHERE u.UserName='" & name & "'"))

        Dim list As New All_CarsAndLicen
        Try
            ' The shared sign-in state is switched to the new user. The Finally block restores the
            ' administrator, because later tests share this module state.
            userinfo.User_ID = 1
            userinfo.UsrName = name
            load_user(name, "pw")
            Assert.Equal("مستخدم", U_ULevel)
            Assert.True(U_CarsEplor)
            Assert.False(U_CarsAdd)
            list.Show()
            ' The count of open entry forms is taken before the click, so the assertion below can
            ' prove that no new one opened.
            Dim before = Application.OpenForms.OfType(Of CarsAndLicen)().Count()
            Shown.Clear()
            Driving(Sub() list.Button3.PerformClick(), Function(m) False)
            ' The refusal must arrive as a modal message whose texts Driving recorded.
            Assert.Contains(Shown, Function(s) s.Contains("ليس لديك صلاحية"))
            Assert.Equal(before, Application.OpenForms.OfType(Of CarsAndLicen)().Count())
        Finally
            list.Close()
            userinfo.User_ID = 0
            userinfo.UsrName = "Administrator"
            load_user("admin", "admin")
        End Try
    End Sub
End Class

''' <summary>Request: a request type with its approval path (PropRequestAdd), then a request saved with its steps; with a next step, mailed to its holder.</summary>
Public Class RequestTests
    Inherits SystemSteps
    <Fact> Public Sub SavedRequestGetsApprovalStepsAndIsMailed()
        SignIn()
        Dim typeName = Unique("طلب سلفة ")
        Dim path As New PropRequestAdd
        ' A request type id is assigned before Show.
        path.maxid_PropRequestID()
        path.Show()
        path.RequestType.Text = "داخلي"
        path.RequestName.Text = typeName
        Driving(Sub() path.Button16.PerformClick(),
                Function(m)
                    ' Only the position picker is handled; any other window gets the default Yes.
                    If Not TypeOf m Is Position_in Then Return False
                    ' The first listed position is chosen, and the assertion below expects its
                    ' PositionID to be 1000.
                    CType(m, Position_in).ListView1.Items(0).Selected = True
                    m.DialogResult = DialogResult.OK
                    Return True
                End Function)
        path.EmailToNextS.Checked = True
        ' Button3 adds the chosen position as a step of the path; Button4 then saves the type.
        path.Button3.PerformClick()
        Answering(Sub() path.Button4.PerformClick())
        Dim typeId = Scalar("SELECT RequestID FROM PropRequest WHERE RequestName=N'" & typeName & "'")
        Assert.Equal(1000, Scalar("SELECT PositionID FROM PropRequestSub WHERE RequestID=" & typeId))
        path.Close()

        ' The outbox folder is not created here, so the folder existing afterwards means a mail
        ' was written.
        Dim outbox = IO.Path.Combine(IO.Path.GetTempPath(), Unique("outbox"))
        Dim f = SaveRequest(typeName, outbox)
        Assert.Equal(CStr(typeId), f.RequestTypeID.Text)
        Dim id = f.RequestID.Text
        Assert.Equal(typeName, Scalar("SELECT RequestType FROM RequestMain WHERE RequestID=" & id))
        ' Two approval rows are expected: order 0 for creation and order 1 for the single step.
        Assert.Equal(2, Scalar("SELECT COUNT(*) FROM RequestAproves WHERE RequestID=" & id))
        Assert.Equal("إنشاء", Scalar("SELECT AproveCase FROM RequestAproves WHERE AproveOrder=0 AND RequestID=" & id))
        Assert.Equal(1000, Scalar("SELECT AprovePositionID FROM RequestAproves WHERE AproveOrder=1 AND RequestID=" & id))
        ' Its only step has no next approver, so nothing is mailed.
        Assert.False(IO.Directory.Exists(outbox))
        f.Close()
    End Sub

    ''' <summary>A second step's position held by an employee: step 1 (mail to next ticked) mails him the request.</summary>
    <Fact> Public Sub RequestIsMailedToTheNextStepsHolder()
        SignIn()
        ' ExecuteScalar runs these statements too. The delete comes first, so a rerun does not
        ' insert PositionID 99301 twice.
        Scalar("DELETE FROM PropStructure WHERE PositionID=99301")
        Scalar("INSERT INTO PropStructure (PositionID, PositionPerID, PositionName) VALUES (99301, 0, N'مدير 99301')")
        Scalar("DELETE FROM EmploMain WHERE GID=99301")
        Scalar("INSERT INTO EmploMain (GID, ArName, PositionID, EMail) VALUES (99301, N'موظف 99301', 99301, N'm99301@example.com')")
        Dim typeName = Unique("طلب عهدة ")
        Dim path As New PropRequestAdd
        path.maxid_PropRequestID()
        path.Show()
        path.RequestType.Text = "داخلي"
        path.RequestName.Text = typeName
        ' The steps are added in order, making 1000 order 1 and 99301 order 2.
        For Each position In {"1000", "99301"}
            Choosing(Of Position_in)(Sub() path.Button16.PerformClick(),
                                     Sub(p)
                                         ' The filter text is set before a row is picked; Single
                                         ' then requires exactly one listed position with that id.
                                         p.s1.Text = "مدير 99301"
                                         p.ListView1.Items.Cast(Of ListViewItem).Single(Function(i) i.SubItems(1).Text = position).Selected = True
                                         p.DialogResult = DialogResult.OK
                                     End Sub)
            ' Only the first step ticks mail-to-next, so its save sends mail to the holder of the
            ' next step.
            path.EmailToNextS.Checked = position = "1000"
            path.Button3.PerformClick()
        Next
        Answering(Sub() path.Button4.PerformClick())
        path.Close()

        Dim outbox = IO.Path.Combine(IO.Path.GetTempPath(), Unique("outbox"))
        Dim f = SaveRequest(typeName, outbox)
        Dim id = f.RequestID.Text
        Assert.Equal(99301, Scalar("SELECT AprovePositionID FROM RequestAproves WHERE AproveOrder=2 AND RequestID=" & id))
        ' Single demands exactly one message.txt anywhere under the outbox.
        Dim sent = IO.File.ReadAllText(IO.Directory.GetFiles(outbox, "message.txt", IO.SearchOption.AllDirectories).Single())
        Assert.Contains("To: m99301@example.com", sent)
        ' The attachment is named after the saved request's id.
        Assert.Contains("Request" & id & ".pdf", sent)
        f.Close()
    End Sub

    ''' <summary>A new request of this type saved through Request's own button, its mail going to outbox.</summary>
    Private Shared Function SaveRequest(typeName As String, outbox As String) As Request
        ' HR_OUTBOX is set only around the save. The Finally block puts back the earlier value,
        ' which removes the variable if it was unset, even when the save throws.
        Dim before = Environment.GetEnvironmentVariable("HR_OUTBOX")
        Environment.SetEnvironmentVariable("HR_OUTBOX", outbox)
        Dim f As New Request
        f.hala.Text = "new"
        f.hala2.Text = "جديد"
        f.maxid_RequestID()
        f.Show()
        ' lok_docs is called after Show, before any field is filled.
        f.lok_docs()
        ' The typed name is all that links the request to its type; the assertion on RequestTypeID
        ' checks that the form resolved it.
        f.RequestType.Text = typeName
        f.RequestDate.Text = Date.Today.ToString("dd/MM/yyyy")
        f.RequestText.Text = "نص الطلب"
        Try
            Answering(Sub() f.Button2.PerformClick())
        Finally
            Environment.SetEnvironmentVariable("HR_OUTBOX", before)
        End Try
        Return f
    End Function
End Class

''' <summary>PupUpAttention: an employee document falling due is listed by the start-up pop-up and counted on contorolform.</summary>
Public Class AttentionPopupTests
    Inherits SystemSteps
    <Fact> Public Sub DocumentDueShowsInPopupAndCounters()
        SignIn()
        ' The id is 8000000 plus milliseconds mod 1000000. For example, milliseconds ending in
        ' 123456 give "8123456".
        Dim gid = CStr(8000000 + CInt(Date.Now.Ticks \ 10000 Mod 1000000))
        ' MainWindow is needed here because the menu items open MDI children of g_mainform.
        Dim m = MainWindow()
        Answering(Sub() m.All_EmploMenu.PerformClick())
        Dim all = HR.My.MyProject.Forms.All_Emplo
        Answering(Sub() all.Button3.PerformClick())
        Dim emp = Newest(Of EmploFile)()
        emp.GID.Text = gid
        emp.ArName.Text = "موظف " & gid
        ' The employee is saved first, so the documents below are stored under this GID.
        Answering(Sub() emp.Button4.PerformClick())
        emp.NavigationPane1.SelectedPage = emp.NavP3
        ' The kind's alert days are 30: a document due in 10 days is listed, one due in 40 days not yet.
        For Each days In {10, 40}
            emp.Button66.PerformClick()
            Dim doc = Newest(Of EmploAttention)()
            doc.AttentionType.Text = "الهوية"
            ' The number carries the day count, so the two documents can be told apart in the
            ' popup.
            doc.AttentionNum.Text = "ID" & gid & "-" & days
            doc.AttentionToDate.Text = Date.Today.AddDays(days).ToString("dd/MM/yyyy")
            Answering(Sub() doc.Button2.PerformClick())
            doc.Close()
        Next
        ' Both documents are stored, including the one that is not yet due.
        Assert.Equal(2, Scalar("SELECT COUNT(*) FROM EmploAttention WHERE EmploGID=" & gid))
        emp.Close()
        all.Close()

        Answering(Sub() m.PupUpAttentionMenu.PerformClick())
        Dim popup = HR.My.MyProject.Forms.PupUpAttention
        ' Single fails if the 40-day document is listed too.
        Dim row = popup.ListView1.Items.Cast(Of ListViewItem).Single(Function(i) i.SubItems(1).Text = gid)
        ' Sub-item 12 holds the document number.
        Assert.Equal("ID" & gid & "-10", row.SubItems(12).Text)
        Dim counters = HR.My.MyProject.Forms.contorolform
        ' The employee counter must equal the popup's row count.
        Assert.Equal(CStr(popup.ListView1.Items.Count), counters.ListEmploCount.Text)
        ' The total counter is the employee rows plus the car counter.
        Assert.Equal(CStr(popup.ListView1.Items.Count + CInt(counters.listCarCout.Text)), counters.Att_Count.Text)
        popup.Close()
    End Sub
End Class

''' <summary>props: a payroll rate saved with Button20 is shown again when props reopens.</summary>
Public Class PropsSettingsTests
    Inherits SystemSteps
    <Fact> Public Sub SavedRateIsShownOnReopen()
        SignIn()
        Dim m = MainWindow()
        m.propsMenu.PerformClick()
        Dim f = HR.My.MyProject.Forms.props
        Dim old = f.PropCitizenCompanySoInsurance.Value
        ' The new rate always differs from the current one: 11.75 becomes 12.25, and any other
        ' value becomes 11.75.
        Dim rate = If(old = 11.75D, 12.25D, 11.75D)
        f.PropCitizenCompanySoInsurance.Value = rate
        Answering(Sub() f.Button20.PerformClick())
        ' Button20 closes and disposes the form after saving.
        Assert.True(f.IsDisposed)
        Assert.Equal(rate, Scalar("SELECT PropCitizenCompanySoInsurance FROM Prop"))
        ' The program's global value is reloaded by the save as well.
        Assert.Equal(rate, G_PropCitizenCompanySoInsurance)

        ' Because the old instance is disposed, the menu opens a fresh props that reads the rate
        ' back from the database.
        m.propsMenu.PerformClick()
        f = HR.My.MyProject.Forms.props
        Assert.Equal(rate, f.PropCitizenCompanySoInsurance.Value)
        ' The old rate is saved back so other tests see the seed value.
        f.PropCitizenCompanySoInsurance.Value = old
        Answering(Sub() f.Button20.PerformClick())
    End Sub
End Class

''' <summary>ConnectionStringDialogTest: a SQL Server string built from the dialog's fields, tested there and handed back to MainForm.</summary>
Public Class ConnectionDialogBuildTests
    Inherits SystemSteps
    <Fact> Public Sub BuiltStringIsTestedAndHandedBack()
        SignIn()
        ' The database name is taken from TestConnection, so HR_TEST_DB applies here too.
        Dim database = New SqlConnectionStringBuilder(TestConnection).InitialCatalog
        Dim main As New ConnectionStringDialogTest.MainForm
        main.Show()
        ' Clearing first means the text checked at the end can only have come from the dialog.
        main.ClearButton.PerformClick()
        Dim result As String = Nothing
        Driving(Sub() main.BuildButton.PerformClick(),
                Function(f)
                    If f.Name <> "DBConnectionStringDialogForm" Then Return False
                    f.Controls.Find("ServerTextBox", True)(0).Text = "127.0.0.1,1433"
                    f.Controls.Find("DatabaseTextBox", True)(0).Text = database
                    f.Controls.Find("UserTextBox", True)(0).Text = "sa"
                    f.Controls.Find("PasswordTextBox", True)(0).Text = "HrSql2024"
                    CType(f.Controls.Find("TestButton", True)(0), Button).PerformClick()
                    result = f.Controls.Find("TestResultLabel", True)(0).Text
                    ' OkButton closes the dialog itself and hands the built string back to
                    ' MainForm.
                    CType(f.Controls.Find("OkButton", True)(0), Button).PerformClick()
                    Return True
                End Function)
        Assert.Equal("Test connection succeeded.", result)
        ' Each part ends with ";" and a line break, except the last one.
        Assert.Equal("Data Source=127.0.0.1,1433;" & vbCrLf & "Initial Catalog=" & database & ";" & vbCrLf & "User ID=sa;" & vbCrLf & "Password=HrSql2024", main.CnnStrTextBox.Text)
        main.Close()
    End Sub
End Class
