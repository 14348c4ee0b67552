''' <summary>Steps the employee-file tab tests share (GIDs 94001 on are theirs): rows written outside the program, a list's rows, the report preview.</summary>
Public MustInherit Class EmployeeFileSteps
    Inherits EmployeeSteps

    Protected Shared Sub Exec(sql As String, ParamArray values() As Object)
        Using c As New SqlConnection(TestConnection)
            c.Open()
            Dim cmd As New SqlCommand(sql, c)
            ' With no values this loop does not run and the statement goes to the server with no
            ' parameters, as most seeding calls here do.
            For i = 0 To values.Length - 1
                cmd.Parameters.AddWithValue("@p" & i, values(i))
            Next
            ' A failing statement throws straight into the test; the Using block still closes the
            ' connection.
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    ''' <summary>
    ''' Checks every cell of every row, including the first column, which is SubItems(0) in a
    ''' ListView. The match is exact, not a substring, so the caller's text must be the whole cell.
    ''' An empty list gives False.
    ''' </summary>
    Protected Shared Function Shows(list As ListView, text As String) As Boolean
        Return list.Items.Cast(Of ListViewItem).Any(Function(i) i.SubItems.Cast(Of ListViewItem.ListViewSubItem).Any(Function(s) s.Text = text))
    End Function

    ''' <summary>
    ''' Single throws when no row or more than one row has a cell equal to text, so a test fails
    ''' here instead of acting on the wrong row. The tests pass their own GIDs or texts, which no
    ''' other test uses.
    ''' </summary>
    Protected Shared Sub SelectRow(list As ListView, text As String)
        list.Items.Cast(Of ListViewItem).Single(Function(i) i.SubItems.Cast(Of ListViewItem.ListViewSubItem).Any(Function(s) s.Text = text)).Selected = True
    End Sub

    ''' <summary>
    ''' Flattens RenderedPages of the newest report preview, one sequence of strings per page, into
    ''' one list of lines. The callers search these lines with Contains. The ID card test splits a
    ''' line on "|" to reach single cells.
    ''' </summary>
    Protected Shared Function PreviewLines() As List(Of String)
        Return Newest(Of DevExpress.XtraReports.UI.ReportPreviewForm)().Report.RenderedPages.SelectMany(Function(p) p).ToList()
    End Function

    ''' <summary>The file's scan button (Button3, NavP13) starts Scanner.exe from the program folder; waits until it has stored its page.</summary>
    Protected Shared Sub Scan(file As EmploFile)
        ' Under the test host the program folder is the host's: the scanner and what it loads go there meanwhile.
        Dim copied As New List(Of String)
        ' Each of the four files is copied only when it is missing from StartupPath. The copied
        ' list records exactly those files, so the Finally block removes only what this call
        ' placed there and leaves any copy that was already present.
        For Each name In {"Scanner.exe", "ConnectionStringDialogTest.exe", "ConnectionStringDialog.dll", "DevExpress.dll"}
            Dim target = IO.Path.Combine(Application.StartupPath, name)
            If Not IO.File.Exists(target) Then
                ' The source folder is the folder of the assembly that defines Support.
                IO.File.Copy(IO.Path.Combine(IO.Path.GetDirectoryName(GetType(Support).Assembly.Location), name), target)
                copied.Add(target)
            End If
        Next
        Try
            ' Counts the employee's stored pages under folder1 Emplo before the click. The wait
            ' below ends as soon as that count changes.
            Dim stored = "SELECT COUNT(*) FROM Tb_Files WHERE folder1='Emplo' AND id_ky='" & file.GID.Text & "'"
            Dim before = CInt(Scalar(stored))
            ' The scanner runs apart from the form, so the click returns before its page is
            ' stored. That is why the count is polled below.
            Answering(Sub() file.Button3.PerformClick())
            ' Polls every 200 ms for at most 30 seconds, about 150 polls. A timeout does not fail
            ' here. The caller's own check fails instead, such as the grid's RowCount of 1 or the
            ' list's count of 2.
            Dim until = Date.Now.AddSeconds(30)
            Do While CInt(Scalar(stored)) = before AndAlso Date.Now < until
                Threading.Thread.Sleep(200)
            Loop
        Finally
            ' Runs even when the click or a query throws, so no copied file is left in the host's
            ' folder.
            copied.ForEach(AddressOf IO.File.Delete)
        End Try
    End Sub
End Class

''' <summary>EmploFile NavP1: position and site pickers, photo clear, ID card print; NavP2: the transport allowance percent.</summary>
Public Class EmploFileBasicTabTests
    Inherits EmployeeFileSteps
    ''' <summary>
    ''' The position row is written directly, then picked through the Position_in dialog. The test
    ''' checks two stages: the file's PositionName box right after the pick, and
    ''' EmploMain.PositionID after the save button (Button4).
    ''' </summary>
    <Fact> Public Sub PickedPositionIsSaved()
        SignIn()
        Exec("INSERT INTO PropStructure (PositionID, PositionPerID, PositionName) VALUES (94001, 0, N'وظيفة اختبار 94001')")
        Dim file As EmploFile = SaveNewEmployee(94001, "موظف ملف 94001")
        file.NavigationPane1.SelectedPage = file.NavP1
        ' The second lambda gets the Position_in form that Button79 opens. Its search text is set
        ' before SelectRow, which then needs exactly one row showing 94001. DialogResult OK
        ' accepts the pick.
        Choosing(Of Position_in)(Sub() file.Button79.PerformClick(),
                                 Sub(p)
                                     p.s1.Text = "وظيفة اختبار 94001"
                                     SelectRow(p.ListView1, "94001")
                                     p.DialogResult = DialogResult.OK
                                 End Sub)
        Assert.Equal("وظيفة اختبار 94001", file.PositionName.Text)
        Answering(Sub() file.Button4.PerformClick())
        ' Scalar returns an Object, so it is converted with CInt before comparing it with the
        ' integer 94001.
        Assert.Equal(94001, CInt(Scalar("SELECT PositionID FROM EmploMain WHERE GID=94001")))
        file.Close()
    End Sub

    <Fact> Public Sub PickedSiteIsSaved()
        SignIn()
        ' OrgPrID 1 puts the seeded site under an existing parent row. The picker filters on its
        ' Arabic name.
        Exec("INSERT INTO OrganStructure (OrgID, OrgPrID, OrgArName, OrgFullPath, nom) VALUES (94002, 1, N'موقع ملف 94002', N'موقع ملف 94002', N'94002')")
        Dim file As EmploFile = SaveNewEmployee(94002, "موظف ملف 94002")
        file.NavigationPane1.SelectedPage = file.NavP1
        Choosing(Of acount_in)(Sub() file.Button14.PerformClick(),
                               Sub(p)
                                   p.s1.Text = "موقع ملف 94002"
                                   SelectRow(p.ListView1, "94002")
                                   p.DialogResult = DialogResult.OK
                               End Sub)
        ' The site box holds the OrgID as text, here "94002", rather than the site's name.
        Assert.Equal("94002", file.EOrgID.Text)
        Answering(Sub() file.Button4.PerformClick())
        Assert.Equal(94002, CInt(Scalar("SELECT EOrgID FROM EmploMain WHERE GID=94002")))
        file.Close()
    End Sub

    ''' <summary>Loading a photo goes through a file dialog (not driven); a photo shown, saved, then cleared is saved empty.</summary>
    <Fact> Public Sub ClearedPhotoIsSavedEmpty()
        SignIn()
        Dim file As EmploFile = SaveNewEmployee(94003, "موظف ملف 94003")
        file.NavigationPane1.SelectedPage = file.NavP1
        ' An 8 by 8 bitmap is set directly on the Photo box, since loading goes through a file
        ' dialog.
        file.Photo.Image = New Bitmap(8, 8)
        Answering(Sub() file.Button4.PerformClick())
        ' Assert.IsType checks the exact type, so a saved picture must read back as a byte array.
        Assert.IsType(Of Byte())(Scalar("SELECT Photo FROM EmploMain WHERE GID=94003"))
        file.Button37.PerformClick()
        Answering(Sub() file.Button4.PerformClick())
        ' After Button37 clears the picture, the second save must store NULL, which reads back as
        ' DBNull, not as an empty byte array.
        Assert.IsType(Of DBNull)(Scalar("SELECT Photo FROM EmploMain WHERE GID=94003"))
        file.Close()
    End Sub

    ''' <summary>NavP2: leaving the transport percent box twice applies the percent once to the typed amount (1000 at 25 is 250 both times), also after the file is saved and opened again.</summary>
    <Fact> Public Sub TransportPercentAppliedOnceOnSecondLeave()
        SignIn()
        Dim file As EmploFile = SaveNewEmployee(94235, "موظف ملف 94235")
        file.NavigationPane1.SelectedPage = file.NavP2
        file.SalaryTransportation.Text = "1000"
        file.SalaryTransportationPer.Text = "25"
        ' OnLeave is protected, so it is reached by reflection. Invoking it on the percent box
        ' raises the box's Leave event without moving focus.
        Dim leave = GetType(Control).GetMethod("OnLeave", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        leave.Invoke(file.SalaryTransportationPer, {EventArgs.Empty})
        ' 1000 at 25 percent is 1000 × 25 / 100 = 250.
        Assert.Equal(250D, CDec(file.SalaryTransportation.Text))
        leave.Invoke(file.SalaryTransportationPer, {EventArgs.Empty})
        ' If the second leave applied 25 percent to the box's current 250, the result would be
        ' 62.5. Getting 250 again shows the percent is taken from the amount first typed.
        Assert.Equal(250D, CDec(file.SalaryTransportation.Text))
        ' Saved and opened again, leaving the box keeps 250, and 50 applies to the 1000 it came from.
        Answering(Sub() file.Button4.PerformClick())
        file.Close()
        ' Reopening goes through the All_Emplo list, whose Button2 opens a new EmploFile. The old
        ' instance is closed and no longer used.
        Dim list = OpenAllEmplo()
        SearchAndSelect(list, "موظف ملف 94235")
        Answering(Sub() list.Button2.PerformClick())
        list.Close()
        ' file now refers to the reopened form.
        file = Newest(Of EmploFile)()
        file.NavigationPane1.SelectedPage = file.NavP2
        leave.Invoke(file.SalaryTransportationPer, {EventArgs.Empty})
        Assert.Equal(250D, CDec(file.SalaryTransportation.Text))
        file.SalaryTransportationPer.Text = "50"
        leave.Invoke(file.SalaryTransportationPer, {EventArgs.Empty})
        ' 1000 × 50 / 100 = 500, so the base amount of 1000 survives the save and the reopening.
        Assert.Equal(500D, CDec(file.SalaryTransportation.Text))
        ' A cleared percent counts as 0.
        file.SalaryTransportationPer.Text = ""
        leave.Invoke(file.SalaryTransportationPer, {EventArgs.Empty})
        Assert.Equal(0D, CDec(file.SalaryTransportation.Text))
        file.Close()
    End Sub

    ''' <summary>The texts are printed in the seeded layout's colour (black), not a transparent one.</summary>
    <Fact> Public Sub IdCardShowsNameNumberAndIdentity()
        SignIn()
        Dim file As EmploFile = SaveNewEmployee(94004, "موظف ملف 94004")
        ' The identity row has AttentionType الهوية and number 1094004. The card test expects this
        ' number on the printed card.
        Exec("INSERT INTO EmploAttention (EmploGID, ArName, AttentionID, AttentionType, AttentionNum) VALUES (94004, N'موظف ملف 94004', 94004, N'الهوية', N'1094004')")
        file.NavigationPane1.SelectedPage = file.NavP1
        file.Job.Text = "محاسب 94004"
        Answering(Sub() file.Button5.PerformClick())
        Dim card As print_Card = Newest(Of print_Card)()
        ' The colours are compared by ToArgb, because Color equality also compares names. Known
        ' black and an ARGB-built black would therefore differ. A transparent colour, with alpha
        ' 0, fails this check.
        Assert.Equal(Color.Black.ToArgb(), card.EmploNameV.ForeColor.ToArgb())
        Answering(Sub() card.Button17.PerformClick())
        Dim lines = PreviewLines()
        ' The name, the job and the identity number only need to appear somewhere in one line. The
        ' GID must be a whole "|"-separated cell, because 1094004 also contains 94004 as a
        ' substring.
        Assert.Contains(lines, Function(l) l.Contains("موظف ملف 94004") AndAlso l.Contains("محاسب 94004") AndAlso l.Contains("1094004") AndAlso l.Split("|"c).Any(Function(c) c.Trim() = "94004"))
        Dim printed = CType(Newest(Of DevExpress.XtraReports.UI.ReportPreviewForm)().Report, Card_p)
        ' The same colour rule is checked on the four printed labels of the Card_p report.
        Assert.All({printed.EmploName, printed.EmploJob, printed.ID, printed.GID}, Sub(l) Assert.Equal(Color.Black.ToArgb(), l.ForeColor.ToArgb()))
        ' The preview is closed before the card and the file, in the reverse of the order they
        ' were opened.
        Newest(Of DevExpress.XtraReports.UI.ReportPreviewForm)().Close()
        card.Close()
        file.Close()
    End Sub

    ''' <summary>Long names print whole on the seeded card: no printed box lies over a text's box, and each text, wrapped, fits its box (measured in the report's tenths of a millimetre); on screen the card lies inside its panel.</summary>
    <Fact> Public Sub LongNamesPrintWholeOnTheCard()
        SignIn()
        ' Two long names are printed in turn. Each loop pass builds and closes its own employee,
        ' card and preview.
        For Each e In New Dictionary(Of Integer, String) From {{94081, "فاطمة عبدالله سليمان العبدالكريم الزهراني"}, {94082, "عبدالرحمن عبدالعزيز الشمراني القحطاني العتيبي"}}
            Dim file As EmploFile = SaveNewEmployee(e.Key, e.Value)
            ' The identity number is "10" & GID & "123", for example 1094081123, so it is longer
            ' than the one in the other card test.
            Exec("INSERT INTO EmploAttention (EmploGID, ArName, AttentionID, AttentionType, AttentionNum) VALUES (@p0, @p1, @p0, N'الهوية', @p2)", e.Key, e.Value, "10" & e.Key & "123")
            file.NavigationPane1.SelectedPage = file.NavP1
            file.Job.Text = "مدير إدارة الحسابات والشؤون المالية"
            Answering(Sub() file.Button5.PerformClick())
            Dim card As print_Card = Newest(Of print_Card)()
            ' On screen, the card panel's bounds must lie inside Panel5's client area. Each
            ' visible child must lie inside the card panel. The bounds go into the failure
            ' message.
            Assert.True(card.Panel5.ClientRectangle.Contains(card.Card_pan.Bounds), card.Card_pan.Bounds.ToString())
            Assert.All(card.Card_pan.Controls.Cast(Of Control).Where(Function(c) c.Visible), Sub(c) Assert.True(card.Card_pan.ClientRectangle.Contains(c.Bounds), c.Name & " " & c.Bounds.ToString()))
            Answering(Sub() card.Button17.PerformClick())
            Dim preview = Newest(Of DevExpress.XtraReports.UI.ReportPreviewForm)()
            Dim printed = CType(preview.Report, Card_p)
            ' The full name must reach the printed label untrimmed.
            Assert.Equal(e.Value, printed.EmploName.Text)
            ' Each visible control of the Detail band maps to its box, built from LocationFloat,
            ' WidthF and HeightF in the report's units.
            Dim boxes = printed.Detail.Controls.Cast(Of DevExpress.XtraReports.UI.XRControl).Where(Function(c) c.Visible).ToDictionary(Function(c) c, Function(c) New RectangleF(c.LocationFloat.X, c.LocationFloat.Y, c.WidthF, c.HeightF))
            ' This Graphics, taken from a 1×1 bitmap, is used only for measuring.
            Using g = Graphics.FromImage(New Bitmap(1, 1))
                For Each l In boxes.Keys.OfType(Of DevExpress.XtraReports.UI.XRLabel).Where(Function(c) c.Text <> "")
                    ' No other visible box, label or not, may overlap a label with text.
                    ' RectangleF.IntersectsWith does not count boxes that only touch at an edge.
                    Assert.DoesNotContain(boxes, Function(o) o.Key IsNot l AndAlso o.Value.IntersectsWith(boxes(l)))
                    ' 1 pt is 25.4/72 mm, which is 254/72 tenths, so a 10 pt font becomes about
                    ' 35.28 units. Sizing the font in pixels makes one measured pixel equal one
                    ' report unit. The width argument wraps the text at the box's width, with CInt
                    ' rounding it.
                    Dim size = g.MeasureString(l.Text, New Font(l.Font.FontFamily, l.Font.SizeInPoints * 254 / 72, l.Font.Style, GraphicsUnit.Pixel), CInt(boxes(l).Width))
                    ' The wrapped text must fit both the width and the height of its box. The
                    ' label's name, the measured size and the box go into the failure message.
                    Assert.True(size.Width <= boxes(l).Width AndAlso size.Height <= boxes(l).Height, l.Name & " " & size.ToString() & " in " & boxes(l).ToString())
                Next
            End Using
            preview.Close()
            card.Close()
            file.Close()
        Next
    End Sub
End Class

''' <summary>EmploFile NavP3: official documents (EmploAttention) added, edited, listed and deleted.</summary>
Public Class EmploFileDocumentsTabTests
    Inherits EmployeeFileSteps
    <Fact> Public Sub DocumentAddedShowsAndEditIsKept()
        SignIn()
        Dim file As EmploFile = SaveNewEmployee(94005, "موظف ملف 94005")
        file.NavigationPane1.SelectedPage = file.NavP3
        ' Button66 opens an empty EmploAttention form for a new document. Button2 in that form
        ' saves it.
        Answering(Sub() file.Button66.PerformClick())
        Dim a As EmploAttention = Newest(Of EmploAttention)()
        a.AttentionType.Text = "جواز السفر"
        a.AttentionNum.Text = "P94005"
        ' The date is typed day first, as in all the tests here.
        a.AttentionToDate.Text = "31/12/2027"
        a.AttentionMemo.Text = "أول 94005"
        Answering(Sub() a.Button2.PerformClick())
        a.Close()
        ' The new document shows in the file's list right after the save, without a refresh click.
        Assert.True(Shows(file.ListAttention, "P94005"))

        SelectRow(file.ListAttention, "P94005")
        ' Button65 opens the selected document for editing. The AttentionNum check shows the form
        ' was loaded from that row.
        Answering(Sub() file.Button65.PerformClick())
        Dim edit As EmploAttention = Newest(Of EmploAttention)()
        Assert.Equal("P94005", edit.AttentionNum.Text)
        edit.AttentionMemo.Text = "معدل 94005"
        Answering(Sub() edit.Button2.PerformClick())
        ' Scalar gives the first column of the first row, which is the only document seeded for
        ' 94005.
        Assert.Equal("معدل 94005", Scalar("SELECT AttentionMemo FROM EmploAttention WHERE EmploGID=94005"))
        Assert.True(Shows(file.ListAttention, "معدل 94005"))
        file.Close()
    End Sub

    <Fact> Public Sub RefreshListsDocumentAndDeleteRemovesIt()
        SignIn()
        Dim file As EmploFile = SaveNewEmployee(94006, "موظف ملف 94006")
        ' The document is written outside the program, so only the refresh button (Button64) can
        ' bring it into the list.
        Exec("INSERT INTO EmploAttention (EmploGID, ArName, AttentionID, AttentionType, AttentionNum) VALUES (94006, N'موظف ملف 94006', 94006, N'رخصة العمل', N'W94006')")
        file.NavigationPane1.SelectedPage = file.NavP3
        Answering(Sub() file.Button64.PerformClick())
        SelectRow(file.ListAttention, "W94006")
        ' Button67 asks before deleting. The answer Yes lets it go ahead.
        Answering(Sub() file.Button67.PerformClick(), DialogResult.Yes)
        Assert.Equal(0, CInt(Scalar("SELECT COUNT(*) FROM EmploAttention WHERE EmploGID=94006")))
        Assert.Equal(0, file.ListAttention.Items.Count)
        file.Close()
    End Sub
End Class

''' <summary>EmploFile NavP5: contracts added through EmploContracts and deleted after the question.</summary>
Public Class EmploFileContractsTabTests
    Inherits EmployeeFileSteps
    <Fact> Public Sub ContractAddedShowsInFile()
        SignIn()
        Dim file As EmploFile = SaveNewEmployee(94007, "موظف ملف 94007")
        file.NavigationPane1.SelectedPage = file.NavP5
        ' Button19 opens an empty EmploContracts form. Its Button2 saves the contract.
        Answering(Sub() file.Button19.PerformClick())
        Dim c As EmploContracts = Newest(Of EmploContracts)()
        c.ContractType.SelectedItem = "محدد المدة"
        c.ContractFromDate.Text = "01/01/2026"
        c.ContractToDate.Text = "31/12/2027"
        c.ContractMemom.Text = "عقد 94007"
        Answering(Sub() c.Button2.PerformClick())
        ' A document attached to the saved contract (Button16) is listed in its documents window (Button17).
        Dim doc = TestFile("contract94007.txt")
        IO.File.WriteAllText(doc, "عقد")
        ' Driving clicks Button16 and answers the file dialog with the path from OpeningFile. The
        ' document is linked to the contract saved just before.
        Driving(Sub() c.Button16.PerformClick(), OpeningFile(doc))
        c.Button17.PerformClick()
        Dim docs = Newest(Of DocsImage)()
        ' Single fails on zero rows or on two, so exactly one document must be listed. Its
        ' FileName cell holds the bare file name, not the full path.
        Assert.Equal("contract94007.txt", CStr(docs.DataGridView1.Rows.Cast(Of DataGridViewRow).Single().Cells("FileName").Value))
        docs.Close()
        c.Close()
        ' The day-first text of ContractToDate must read back from the database as that same
        ' calendar date.
        Assert.Equal(New Date(2027, 12, 31), CDate(Scalar("SELECT ContractToDate FROM EmploContracts WHERE EmploGID=94007")))
        Assert.True(Shows(file.ListContract, "عقد 94007"))
        file.Close()
    End Sub

    <Fact> Public Sub ContractDeleteAsksFirst()
        SignIn()
        Dim file As EmploFile = SaveNewEmployee(94008, "موظف ملف 94008")
        Exec("INSERT INTO EmploContracts (EmploGID, ArName, ContractID, ContractType, ContractMemom) VALUES (94008, N'موظف ملف 94008', 94008, N'محدد المدة', N'عقد 94008')")
        file.NavigationPane1.SelectedPage = file.NavP5
        ' Button15 lists the contract written outside the program.
        Answering(Sub() file.Button15.PerformClick())
        SelectRow(file.ListContract, "عقد 94008")
        ' Clearing Shown first means the Contains check sees only the messages raised by this
        ' delete.
        Shown.Clear()
        ' Answering No must leave the row in place. The count of 1 below proves it.
        Answering(Sub() file.Button20.PerformClick(), DialogResult.No)
        Assert.Contains(Shown, Function(s) s.Contains("هل أنت متأكد من هذا الإجراء"))
        Assert.Equal(1, CInt(Scalar("SELECT COUNT(*) FROM EmploContracts WHERE EmploGID=94008")))
        ' The same button answered Yes deletes the row. The list must then be empty.
        Answering(Sub() file.Button20.PerformClick(), DialogResult.Yes)
        Assert.Equal(0, CInt(Scalar("SELECT COUNT(*) FROM EmploContracts WHERE EmploGID=94008")))
        Assert.Equal(0, file.ListContract.Items.Count)
        file.Close()
    End Sub
End Class

''' <summary>EmploFile NavP6 and EmploVacations: a vacation deleted, the vacation balance recomputed in the file and in the vacation form, the list's return column, a vacation not yet returned closed again.</summary>
Public Class EmploFileVacationsTabTests
    Inherits EmployeeFileSteps
    <Fact> Public Sub VacationDeleteRemovesIt()
        SignIn()
        Dim file As EmploFile = SaveNewEmployee(94009, "موظف ملف 94009")
        ' VacationEmploSeq 1 and four days are written outside the program.
        Exec("INSERT INTO EmploVacations (EmploGID, ArName, VacationID, VacationEmploSeq, VacationDays) VALUES (94009, N'موظف ملف 94009', 94009, 1, 4)")
        file.NavigationPane1.SelectedPage = file.NavP6
        ' Recomputing the balance lists the vacations.
        file.HiringDate.Text = "01/01/2024"
        ' Button9 recomputes the balance and fills ListVacations. Without a HiringDate there is
        ' nothing to count from.
        Answering(Sub() file.Button9.PerformClick())
        SelectRow(file.ListVacations, "94009")
        ' Button21 deletes the selected vacation. No Yes or No answer is given here.
        Answering(Sub() file.Button21.PerformClick())
        Assert.Equal(0, CInt(Scalar("SELECT COUNT(*) FROM EmploVacations WHERE EmploGID=94009")))
        Assert.Equal(0, file.ListVacations.Items.Count)
        file.Close()
    End Sub

    ''' <summary>Two years at 21 days a year, less 10 days taken.</summary>
    <Fact> Public Sub RecomputedBalanceCountsTakenDays()
        SignIn()
        Dim file As EmploFile = SaveNewEmployee(94010, "موظف ملف 94010")
        ' VacationCalculationID 2 with 10 days is the row that must count as taken.
        Exec("INSERT INTO EmploVacations (EmploGID, ArName, VacationID, VacationCalculationID, VacationDays) VALUES (94010, N'موظف ملف 94010', 94010, 2, 10)")
        Dim hired = Date.Today.AddYears(-2)
        file.HiringDate.Text = hired.ToString("dd/MM/yyyy")
        ' Only the 21 days of VacationFor5year enter the expected figure. The 30 in
        ' VacationForAfter5year does not.
        file.VacationFor5year.Text = "21"
        file.VacationForAfter5year.Text = "30"
        file.NavigationPane1.SelectedPage = file.NavP6
        Answering(Sub() file.Button9.PerformClick())
        ' For example, 730 days give 730 × 21 / 365 = 42.00, and 731 days, with a leap day, give
        ' 42.06. Math.Round uses banker's rounding at two places, which must match the form.
        Dim deserved = Math.Round((Date.Today - hired).Days * 21D / 365D, 2)
        Assert.Equal(deserved, CDec(file.NormalVacationDeserv.Text))
        Assert.Equal(10D, CDec(file.NormalVacationTaken.Text))
        ' The balance is deserved days minus the 10 taken, for example 42.00 − 10 = 32.00.
        Assert.Equal(deserved - 10D, CDec(file.NormalVacationBalance.Text))
        Assert.Equal(1, file.ListVacations.Items.Count)
        file.Close()
    End Sub

    ''' <summary>Four years (1461 days) at 21 days a year = 84.06, less 10 taken; each day paid at (3000 + 600 housing) / 30.</summary>
    <Fact> Public Sub VacationFormComputesBalanceAndAmount()
        SignIn()
        Dim file As EmploFile = SaveNewEmployee(94011, "موظف ملف 94011")
        file.HiringDate.Text = "01/01/2020"
        file.VacationFor5year.Text = "21"
        file.VacationForAfter5year.Text = "30"
        file.SalaryBasic.Text = "3000"
        file.SalaryHousing.Text = "600"
        ' Checking VacationSalaryHousing adds the housing allowance to the day's pay. The salary
        ' figures are saved with Button4 before the vacation row is written.
        file.VacationSalaryHousing.Checked = True
        Answering(Sub() file.Button4.PerformClick())
        Exec("INSERT INTO EmploVacations (EmploGID, ArName, VacationID, VacationCalculationID, VacationDays) VALUES (94011, N'موظف ملف 94011', 94011, 2, 10)")
        file.NavigationPane1.SelectedPage = file.NavP6
        ' Button6 opens the vacation form for a new vacation. Its Button5 computes the balance and
        ' the amount.
        Answering(Sub() file.Button6.PerformClick())
        Dim v As EmploVacations = Newest(Of EmploVacations)()
        v.VacationFromDate.Text = "01/01/2024"
        Answering(Sub() v.Button5.PerformClick())
        ' The four years from hiring to VacationFromDate are 1461 days. 1461 × 21 / 365 = 84.0575,
        ' which rounds to 84.06, so the count ends at the vacation's start and not at today.
        Assert.Equal(84.06D, CDec(v.NormalVacationDeserv.Text))
        Assert.Equal(74.06D, CDec(v.NormalVacationBalance.Text))
        ' A day is paid (3000 + 600) / 30 = 120, and 74.06 × 120 = 8887.2.
        Assert.Equal(8887.2D, CDec(v.EndVacationAmount.Text))
        v.Close()
        file.Close()
    End Sub

    <Fact> Public Sub VacationListShowsWhetherEachReturned()
        SignIn()
        Dim file As EmploFile = SaveNewEmployee(94221, "موظف ملف 94221")
        ' Two vacations are written, one with VacationReturn 1 and one with 0. Their VacationIDs,
        ' 942211 and 942212, tell them apart in the list.
        Exec("INSERT INTO EmploVacations (EmploGID, ArName, VacationID, VacationToDate, VacationReturn) VALUES (94221, N'موظف ملف 94221', 942211, '2026-03-05', 1), (94221, N'موظف ملف 94221', 942212, '2026-04-05', 0)")
        file.NavigationPane1.SelectedPage = file.NavP6
        file.HiringDate.Text = "01/01/2024"
        Answering(Sub() file.Button9.PerformClick())
        ' Finds the row by VacationID in column 1, which must be unique, and reads the return
        ' column, column 8.
        Dim returned = Function(id As String) file.ListVacations.Items.Cast(Of ListViewItem).Single(Function(i) i.SubItems(1).Text = id).SubItems(8).Text
        ' A returned vacation shows the Arabic yes, and one not returned shows no.
        Assert.Equal("نعم", returned("942211"))
        Assert.Equal("لا", returned("942212"))
        file.Close()
    End Sub

    ''' <summary>A vacation saved before the employee's return (its return and hiring date boxes empty) closes when opened from the list and for edit.</summary>
    <Fact> Public Sub VacationNotReturnedClosesInViewAndEdit()
        SignIn()
        Dim file As EmploFile = SaveNewEmployee(94230, "موظف ملف 94230")
        file.NavigationPane1.SelectedPage = file.NavP6
        Answering(Sub() file.Button6.PerformClick())
        Dim v As EmploVacations = Newest(Of EmploVacations)()
        v.VacationTtype.SelectedItem = "اعتيادية"
        v.VacationCalculation.SelectedItem = "تخصم من الراتب"
        v.VacationFromDate.Text = "01/03/2026"
        v.VacationToDate.Text = "05/03/2026"
        ' The vacation is saved through the form with no return entered.
        Answering(Sub() v.Button2.PerformClick())
        v.Close()
        file.HiringDate.Text = "01/01/2024"
        Answering(Sub() file.Button9.PerformClick())
        ' OnDoubleClick is protected, so it is reached by reflection on ListVacations. This opens
        ' the selected vacation the same way a mouse double-click does.
        Dim view As Action = Sub() GetType(Control).GetMethod("OnDoubleClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(file.ListVacations, {EventArgs.Empty})
        ' The two ways to open the vacation, double-click view and Button7 edit, run in turn.
        ' AddressOf turns PerformClick into an Action.
        For Each open As Action In {view, AddressOf file.Button7.PerformClick}
            ' The first row is selected again before each opening.
            file.ListVacations.Items(0).Selected = True
            Answering(open)
            Dim f As EmploVacations = Newest(Of EmploVacations)()
            f.Close()
            ' IsDisposed after Close shows that closing finished and was not cancelled.
            Assert.True(f.IsDisposed)
        Next
        file.Close()
    End Sub
End Class

''' <summary>EmploFile NavP7–NavP10: a record added through each tab's add button shows in the tab's list.</summary>
Public Class EmploFileRecordTabsTests
    Inherits EmployeeFileSteps
    ''' <summary>Opens the entry form with the tab's add button, fills it, saves it, and returns the file's list afterwards.</summary>
    Private Shared Function Added(Of T As Form)(gid As Integer, page As Func(Of EmploFile, DevExpress.XtraBars.Navigation.NavigationPage), add As Func(Of EmploFile, Button), fill As Action(Of T), list As Func(Of EmploFile, ListView)) As ListView
        ' The employee is saved first, since the tab's add button needs an existing GID. Every
        ' caller passes its own GID.
        Dim file As EmploFile = SaveNewEmployee(gid, "موظف ملف " & gid)
        file.NavigationPane1.SelectedPage = page(file)
        Answering(Sub() add(file).PerformClick())
        Dim f As T = Newest(Of T)()
        fill(f)
        ' Controls.Find searches nested containers by name and takes the first match. A form with
        ' no Button2 makes the (0) index throw, which fails the test.
        Answering(Sub() CType(f.Controls.Find("Button2", True)(0), Button).PerformClick())
        f.Close()
        ' The ListView is read before the file closes and is returned to the caller, which checks
        ' its rows with Shows.
        Dim result = list(file)
        file.Close()
        Return result
    End Function

    <Fact> Public Sub OvertimeAddedShows()
        SignIn()
        Dim list = Added(Of EmploOvertime)(94012, Function(f) f.NavP7, Function(f) f.Button24,
            Sub(o)
                o.OvertimeTtype.SelectedItem = "أيام العمل"
                o.OvertimeDate.Text = "05/03/2026"
                o.OvertimeHours.Text = "3"
                o.OvertimeMemo.Text = "إضافي 94012"
            End Sub, Function(f) f.ListOvertime)
        Assert.True(Shows(list, "إضافي 94012"))
        ' The hours typed as text must be stored as the number 3.
        Assert.Equal(3D, CDec(Scalar("SELECT OvertimeHours FROM EmploOvertime WHERE EmploGID=94012")))
    End Sub

    <Fact> Public Sub CustodyAddedShows()
        SignIn()
        Dim list = Added(Of EmploCustody)(94013, Function(f) f.NavP8, Function(f) f.Button36,
            Sub(c)
                c.CustodyDate.Text = "05/03/2026"
                c.CustodyKind.Text = "حاسب 94013"
                c.CustodyMemo.Text = "عهدة 94013"
            End Sub, Function(f) f.ListCustody)
        Assert.True(Shows(list, "عهدة 94013"))
    End Sub

    <Fact> Public Sub DecisionAddedShows()
        SignIn()
        ' Decisions share page NavP8 with custody. Rewards and punishments share NavP9. Loans and
        ' housing payments share NavP10.
        Dim list = Added(Of EmploDecisions)(94014, Function(f) f.NavP8, Function(f) f.Button32,
            Sub(d)
                d.DecisionDate.Text = "05/03/2026"
                d.DecisionContent.Text = "قرار 94014"
                d.DecisionMemo.Text = "ملاحظة 94014"
            End Sub, Function(f) f.ListDecision)
        Assert.True(Shows(list, "قرار 94014"))
    End Sub

    <Fact> Public Sub RewardAddedShows()
        SignIn()
        Dim list = Added(Of EmploRewards)(94015, Function(f) f.NavP9, Function(f) f.Button42,
            Sub(r)
                r.RewardDate.Text = "05/03/2026"
                r.RewardApprovalDate.Text = "06/03/2026"
                r.RewardAmount.Text = "500"
                r.RewardMemo.Text = "مكافأة 94015"
            End Sub, Function(f) f.ListReward)
        Assert.True(Shows(list, "مكافأة 94015"))
    End Sub

    <Fact> Public Sub PunishmentAddedShows()
        SignIn()
        Dim list = Added(Of EmploPunishments)(94016, Function(f) f.NavP9, Function(f) f.Button46,
            Sub(p)
                p.PunishmentDate.Text = "05/03/2026"
                p.PunishmentApprovalDate.Text = "06/03/2026"
                p.PunishmentAmount.Text = "100"
                p.PunishmentMemo.Text = "جزاء 94016"
            End Sub, Function(f) f.ListPunishment)
        Assert.True(Shows(list, "جزاء 94016"))
    End Sub

    <Fact> Public Sub LoanAddedShows()
        SignIn()
        Dim list = Added(Of EmploLoans)(94017, Function(f) f.NavP10, Function(f) f.Button54,
            Sub(l)
                l.LoanDate.Text = "05/03/2026"
                l.LoanType.SelectedItem = "سلفة"
                l.LoanDebitM.Text = "1000"
                l.LoanMemo.Text = "سلفة 94017"
            End Sub, Function(f) f.ListLoan)
        Assert.True(Shows(list, "سلفة 94017"))
    End Sub

    ''' <summary>Deleting the employee's only loan leaves no loan listed and a balance of 0, not the deleted loan's 1000.</summary>
    <Fact> Public Sub DeletingLastLoanClearsBalance()
        SignIn()
        Dim file As EmploFile = SaveNewEmployee(94233, "موظف ملف 94233")
        ' A single loan of 1000 is written outside the program, so the refresh button (Button52)
        ' must list it and show its balance.
        Exec("INSERT INTO EmploLoans (EmploGID, ArName, LoanID, LoanEmploSeq, LoanType, LoanDebitM, LoanMemo) VALUES (94233, N'موظف ملف 94233', 942330, 1, N'سلفة', 1000, N'سلفة 94233')")
        file.NavigationPane1.SelectedPage = file.NavP10
        Answering(Sub() file.Button52.PerformClick())
        Assert.Equal(1000D, CDec(file.CurrentLoanBalance.Text))
        SelectRow(file.ListLoan, "سلفة 94233")
        ' A مستخدم who may delete housing payments but not loans is refused the loan's delete.
        Dim level = U_ULevel, housing = U_EmploPaymentHousingDell, loans = U_EmploLoansDell
        ' The user level gets the right to delete housing payments but not loans. A refusal
        ' therefore shows that the loan delete checks the loans flag and not the housing one.
        U_ULevel = "مستخدم" : U_EmploPaymentHousingDell = True : U_EmploLoansDell = False
        Shown.Clear()
        Try
            Answering(Sub() file.Button55.PerformClick())
        Finally
            ' Restoring in Finally keeps the changed rights from reaching the later clicks and
            ' other tests, even when the click throws.
            U_ULevel = level : U_EmploPaymentHousingDell = housing : U_EmploLoansDell = loans
        End Try
        ' The refusal message must have been shown, and the loan must still be stored.
        Assert.Contains(Shown, Function(s) s.Contains("ليس لديك صلاحية"))
        Assert.Equal(1, CInt(Scalar("SELECT COUNT(*) FROM EmploLoans WHERE EmploGID=94233")))
        ' With the rights restored, the same button deletes the loan.
        Answering(Sub() file.Button55.PerformClick())
        Assert.Equal(0, CInt(Scalar("SELECT COUNT(*) FROM EmploLoans WHERE EmploGID=94233")))
        Assert.Equal(0, file.ListLoan.Items.Count)
        ' The balance must drop to 0 along with the list, rather than keep the last loan's 1000.
        Assert.Equal(0D, CDec(file.CurrentLoanBalance.Text))
        file.Close()
    End Sub

    ''' <summary>A selected loan deleted elsewhere first: the file's delete finds no row, leaves the shared connection closed, and the next refresh lists the loans.</summary>
    <Fact> Public Sub LoanDeletedElsewhereLeavesFileWorking()
        SignIn()
        Dim file As EmploFile = SaveNewEmployee(94234, "موظف ملف 94234")
        Exec("INSERT INTO EmploLoans (EmploGID, ArName, LoanID, LoanEmploSeq, LoanType, LoanDebitM, LoanMemo) VALUES (94234, N'موظف ملف 94234', 942340, 1, N'سلفة', 1000, N'سلفة 94234')")
        file.NavigationPane1.SelectedPage = file.NavP10
        Answering(Sub() file.Button52.PerformClick())
        SelectRow(file.ListLoan, "سلفة 94234")
        ' The loan is removed behind the file's back while its row stays selected.
        Exec("DELETE FROM EmploLoans WHERE EmploGID=94234")
        Answering(Sub() file.Button55.PerformClick())
        ' HR.mod_main.Conn is the program's shared connection. After the failed delete it must be
        ' left closed, or the next query through it would find it open.
        Assert.Equal(ConnectionState.Closed, HR.mod_main.Conn.State)
        ' A second loan is written so that the refresh has something to list.
        Exec("INSERT INTO EmploLoans (EmploGID, ArName, LoanID, LoanEmploSeq, LoanType, LoanDebitM, LoanMemo) VALUES (94234, N'موظف ملف 94234', 942341, 2, N'سلفة', 500, N'سلفة ثانية 94234')")
        Answering(Sub() file.Button52.PerformClick())
        Assert.True(Shows(file.ListLoan, "سلفة ثانية 94234"))
        file.Close()
    End Sub

    <Fact> Public Sub HousingPaymentAddedShows()
        SignIn()
        Dim list = Added(Of EmploPaymentHousing)(94018, Function(f) f.NavP10, Function(f) f.Button50,
            Sub(h)
                h.PaymentHousingType.SelectedItem = "سنوي"
                h.PaymentHousingDate.Text = "05/03/2026"
                h.PaymentHousingToDate.Text = "04/03/2027"
                h.PaymentHousingAmount.Text = "12000"
                h.PaymentHousingMemo.Text = "سكن 94018"
                h.PaymentHousingAlertsDayes.Text = "10"
            End Sub, Function(f) f.ListPaymentHousing)
        Assert.True(Shows(list, "سكن 94018"))
        ' The number of alert days typed must be stored as the integer 10.
        Assert.Equal(10, CInt(Scalar("SELECT PaymentHousingAlertsDayes FROM EmploPaymentHousing WHERE EmploGID=94018")))
    End Sub
End Class

''' <summary>EmploFile NavP11–Navp14: attendance punches, payroll rows, scanned documents, loaded expenses; the archive page reached with the mouse.</summary>
Public Class EmploFileLedgerTabsTests
    Inherits EmployeeFileSteps
    <Fact> Public Sub AttendanceListsPunchesInRange()
        SignIn()
        Dim file As EmploFile = SaveNewEmployee(94019, "موظف ملف 94019")
        Exec("INSERT INTO Checkinout (Userid, CheckTime, CheckType) VALUES (94019, '2026-03-05T08:00:00', 'I'), (94019, '2026-03-05T17:00:00', 'O'), (94019, '2026-04-10T08:00:00', 'I')")
        file.NavigationPane1.SelectedPage = file.NavP11
        file.SFromDate.Text = "01/03/2026"
        file.SToDate.Text = "31/03/2026"
        Answering(Sub() file.Button2.PerformClick())
        ' OrderBy on s = "خروج" puts False before True, so the entry text comes before the exit
        ' text whatever order the list shows them in. The April punch must not appear.
        Assert.Equal({"دخول", "خروج"}, file.ListPCheckinout.Items.Cast(Of ListViewItem).Select(Function(i) i.SubItems(2).Text).OrderBy(Function(s) s = "خروج").ToArray())
        file.Close()
    End Sub

    ''' <summary>A punch made during the range's last day is listed: the range takes that whole day.</summary>
    <Fact> Public Sub AttendanceListsPunchOfLastDay()
        SignIn()
        Dim file As EmploFile = SaveNewEmployee(94231, "موظف ملف 94231")
        ' The only punch is at 17:00 on the range's last day, so a range ending at that day's
        ' midnight would miss it.
        Exec("INSERT INTO Checkinout (Userid, CheckTime, CheckType) VALUES (94231, '2026-03-31T17:00:00', 'O')")
        file.NavigationPane1.SelectedPage = file.NavP11
        file.SFromDate.Text = "01/03/2026"
        file.SToDate.Text = "31/03/2026"
        Answering(Sub() file.Button2.PerformClick())
        Assert.Equal(1, file.ListPCheckinout.Items.Count)
        file.Close()
    End Sub

    Private Shared Sub SeedPayroll(gid As Integer)
        ' The bank account is "SA" & GID, for example SA94020, which the bank sheet must print.
        Exec("UPDATE EmploMain SET BankAccountNumber=@p1 WHERE GID=@p0", gid, "SA" & gid)
        ' PayrollID is the GID itself and PayrollEmploSeq is 1. Aproved is 1, and PayrollNet is
        ' 4321.5, the figure checked in the views.
        Exec("INSERT INTO EmploPayroll (EmploGID, EmploName, PayrollID, PayrollEmploSeq, PayrollYear, PayrollMonthNum, PayrollMonthName, PayrollCostCenterID, PayrollCostCenterName," &
             " PayrollSalaryBasic, PayrollSalaryHousing, PayrollTotalCut, PayrollNet, Aproved) VALUES (@p0, @p1, @p0, 1, 2025, 3, N'مارس', @p0, N'موقع 94', 3000, 600, 100, 4321.5, 1)", gid, "موظف ملف " & gid)
    End Sub

    <Fact> Public Sub PayrollViewedAndBankSheetPrinted()
        SignIn()
        Dim file As EmploFile = SaveNewEmployee(94020, "موظف ملف 94020")
        SeedPayroll(94020)
        file.NavigationPane1.SelectedPage = file.NavP12
        ' Button56 lists the payroll rows. Button57 opens the selected one in Emplopayrolls.
        Answering(Sub() file.Button56.PerformClick())
        SelectRow(file.ListPayroll, "94020")
        Answering(Sub() file.Button57.PerformClick())
        Dim p As Emplopayrolls = Newest(Of Emplopayrolls)()
        Assert.Equal(4321.5D, CDec(p.PayrollNet.Text))
        Answering(Sub() p.Button3.PerformClick())
        ' The name, the account and the net amount must appear together on one preview line.
        Assert.Contains(PreviewLines(), Function(l) l.Contains("موظف ملف 94020") AndAlso l.Contains("SA94020") AndAlso l.Contains("4321.5"))
        Newest(Of DevExpress.XtraReports.UI.ReportPreviewForm)().Close()
        p.Close()
        file.Close()
    End Sub

    ''' <summary>A payroll of this month added from the file (Button58), registered and approved, is listed under the file's year and month filter.</summary>
    <Fact> Public Sub PayrollAddedFromFileIsFoundByMonthFilter()
        SignIn()
        Dim file As EmploFile = SaveNewEmployee(94222, "موظف ملف 94222")
        ' A hiring date and a cost center are written directly, so that the payroll run can
        ' include this employee.
        Exec("UPDATE EmploMain SET HiringDate='2024-01-01', CostCenterID=1, CostCenterName=N'مركز 94222' WHERE GID=94222")
        file.NavigationPane1.SelectedPage = file.NavP12
        Answering(Sub() file.Button58.PerformClick())
        Dim p As ADDPayroll = Newest(Of ADDPayroll)()
        ' The first entry of List1 is selected before SimpleButton1 and SimpleButton2 run on
        ' ADDPayroll.
        p.List1.Items(0).Selected = True
        p.SimpleButton1.PerformClick()
        Answering(Sub() p.SimpleButton2.PerformClick())
        ' ToList copies the rows before removing them, because removing while the collection is
        ' being enumerated would throw. Only this employee's row is left to register.
        For Each i In p.ListPayroll.Items.Cast(Of ListViewItem).Where(Function(x) x.SubItems(2).Text <> "94222").ToList()
            p.ListPayroll.Items.Remove(i)
        Next
        ' Checking RadioButton1 is done inside Answering, since it may raise questions.
        Answering(Sub() p.RadioButton1.Checked = True)
        p.Close()
        file.SearchYear.SelectedItem = CStr(Date.Today.Year)
        ' Months are zero-based in the box, so the third month is index 2.
        file.SearchMonth.SelectedIndex = Date.Today.Month - 1
        Answering(Sub() file.Button56.PerformClick())
        Assert.True(Shows(file.ListPayroll, "94222"))
        file.Close()
    End Sub

    <Fact> Public Sub PayrollDeleteRemovesIt()
        SignIn()
        Dim file As EmploFile = SaveNewEmployee(94021, "موظف ملف 94021")
        SeedPayroll(94021)
        file.NavigationPane1.SelectedPage = file.NavP12
        Answering(Sub() file.Button56.PerformClick())
        SelectRow(file.ListPayroll, "94021")
        ' Button59 deletes the selected payroll row, which must leave the table and the list
        ' empty.
        Answering(Sub() file.Button59.PerformClick())
        Assert.Equal(0, CInt(Scalar("SELECT COUNT(*) FROM EmploPayroll WHERE EmploGID=94021")))
        Assert.Equal(0, file.ListPayroll.Items.Count)
        file.Close()
    End Sub

    ''' <summary>The documents attached to a payroll, stored under its PayrollID (not the employee number), go with it.</summary>
    <Fact> Public Sub PayrollDeleteRemovesItsDocuments()
        SignIn()
        Dim file As EmploFile = SaveNewEmployee(94232, "موظف ملف 94232")
        SeedPayroll(94232)
        ' PayrollID is changed to 942320 so that it differs from the GID 94232. The document row's
        ' doc_Id carries the 942320.
        Exec("UPDATE EmploPayroll SET PayrollID=942320 WHERE EmploGID=94232")
        Exec("INSERT INTO Tb_Files (doc_Id, id_ky, folder1, folder2, FileName, FileNameUnique, exctenseions, inout) VALUES (942320, '94232', 'Emplo', 'Payroll', N'مسير 94232', 'u94232', '.pdf', 'in')")
        file.NavigationPane1.SelectedPage = file.NavP12
        Answering(Sub() file.Button56.PerformClick())
        SelectRow(file.ListPayroll, "94232")
        Answering(Sub() file.Button59.PerformClick())
        Assert.Equal(0, CInt(Scalar("SELECT COUNT(*) FROM EmploPayroll WHERE EmploGID=94232")))
        ' No document with id_ky 94232 may be left after the payroll is deleted.
        Assert.Equal(0, CInt(Scalar("SELECT COUNT(*) FROM Tb_Files WHERE id_ky='94232'")))
        file.Close()
    End Sub

    ''' <summary>Button3 starts Scanner.exe from the program folder, which stores one page; the refresh then lists it.</summary>
    <Fact> Public Sub ScannedPageShowsAfterRefresh()
        SignIn()
        Dim file As EmploFile = SaveNewEmployee(94022, "موظف ملف 94022")
        ' The Finally block closes the file even when Scan or the assertion throws.
        Try
            file.NavigationPane1.SelectedPage = file.NavP13
            Scan(file)
            ' SimpleButton3 refreshes the archive grid. The page stored by the scanner then
            ' appears as its single row.
            Answering(Sub() file.SimpleButton3.PerformClick())
            Assert.Equal(1, file.DataGridView1.RowCount)
        Finally
            file.Close()
        End Try
    End Sub

    <Fact> Public Sub DocumentRowDeletedFromGrid()
        SignIn()
        Dim file As EmploFile = SaveNewEmployee(94023, "موظف ملف 94023")
        ' One archive document row is written outside the program.
        Exec("INSERT INTO Tb_Files (doc_Id, id_ky, folder1, folder2, FileName, FileNameUnique, exctenseions, inout) VALUES (94023, '94023', 'Emplo', 'Archive', N'مستند 94023', 'u94023', '.jpg', 'in')")
        file.NavigationPane1.SelectedPage = file.NavP13
        Answering(Sub() file.SimpleButton3.PerformClick())
        Assert.Equal(1, file.DataGridView1.RowCount)
        ' A click on the row's delete cell.
        Dim click = GetType(DataGridView).GetMethod("OnCellClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        ' The click is raised on the dell column of row 0, as a mouse click on that cell would be.
        Answering(Sub() click.Invoke(file.DataGridView1, {New DataGridViewCellEventArgs(file.DataGridView1.Columns("dell").Index, 0)}))
        Assert.Equal(0, CInt(Scalar("SELECT COUNT(*) FROM Tb_Files WHERE id_ky='94023'")))
        Assert.Equal(0, file.DataGridView1.RowCount)
        file.Close()
    End Sub

    <Fact> Public Sub LoadedExpensesListedWithBalance()
        SignIn()
        Dim file As EmploFile = SaveNewEmployee(94024, "موظف ملف 94024")
        ' One spending line of 900 is written in EmploGrovSpendingSub and one bound cut of 300 in
        ' EmploBindSpend. Both tables join into ListGovSpending.
        Exec("INSERT INTO EmploGrovSpendingSub (GovSpendingIDMain, GovSpendingIDSub, EmploGID, GovName, GovSpendingAmount, MainDate) VALUES (94024, 94024, 94024, N'جهة 94024', 900, '2025-03-10')")
        Exec("INSERT INTO EmploBindSpend (GovSpendingIDMain, GovSpendingIDSub, EmploGID, GovName, AmountCutD, BindDate) VALUES (94024, 94024, 94024, N'جهة 94024', 300, '2025-03-31')")
        file.NavigationPane1.SelectedPage = file.Navp14
        Answering(Sub() file.Button76.PerformClick())
        ' Two rows are listed, one from each table.
        Assert.Equal(2, file.ListGovSpending.Items.Count)
        Assert.Equal(900D, CDec(file.TotalSpend.Text))
        Assert.Equal(300D, CDec(file.TotalBind.Text))
        ' The balance is spent minus bound, 900 − 300 = 600.
        Assert.Equal(600D, CDec(file.SpendBalance.Text))
        file.Close()
    End Sub

    ''' <summary>The file, maximized in the main window, is too low for its 13 page buttons: the strip is scrolled with the mouse and the archive page's button, the last, clicked.</summary>
    <Fact> Public Sub ArchivePageOpenedWithMouseInLowWindow()
        SignIn()
        Dim file As EmploFile = SaveNewEmployee(94225, "موظف ملف 94225")
        ' the start-up alert pop-ups, over the file, are closed first; with no window manager to maximize it, the
        ' main window is moved so that its right side, where the strip lies, is on the screen
        For Each popup In Application.OpenForms.Cast(Of Form)().Where(Function(f) TypeOf f Is PupUpAttention OrElse TypeOf f Is PupUpCarsAttention).ToList()
            popup.Close()
        Next
        Dim main As g_mainform = MainWindow()
        ' Puts the main window's right edge on the screen's right edge.
        main.Left = Screen.PrimaryScreen.Bounds.Right - main.Width
        Dim pane = file.NavigationPane1
        ' Finds the strip's only FlowLayoutPanel and in it the one button with the archive page's
        ' text. Single fails if there is none or more than one.
        Dim archive = pane.Controls.OfType(Of FlowLayoutPanel)().Single().Controls.OfType(Of Button)().Single(Function(b) b.Text = "أرشيف الوثائق والمستندات")
        ' Runs DoEvents for 500 ms so that layout, scrolling and clicks are processed before the
        ' next check.
        Dim pump As Action = Sub()
                                 Dim until = Date.Now.AddMilliseconds(500)
                                 Do While Date.Now < until
                                     Application.DoEvents()
                                 Loop
                             End Sub
        pump()
        ' The strip must have overflowed, so a visible vertical scroll bar is required.
        Dim bar = pane.Controls.OfType(Of VScrollBar)().SingleOrDefault(Function(b) b.Visible)
        Assert.NotNull(bar)
        ' a click in the bar's trough above its down arrow pages down, until the button shows whole
        Answering(Sub()
                      For page = 1 To 5
                          ' The loop stops once the button's screen rectangle lies wholly inside
                          ' the pane's. Five page-downs at most are tried.
                          If pane.RectangleToScreen(pane.ClientRectangle).Contains(archive.RectangleToScreen(archive.ClientRectangle)) Then Exit For
                          ' Takes the down arrow to be as tall as the bar is wide, so Height −
                          ' Width − 4 is just above it, in the trough. For a bar 17 wide and 300
                          ' high, the click lands at y = 279.
                          Click(bar, New Point(bar.Width \ 2, bar.Height - bar.Width - 4))
                          pump()
                      Next
                      Click(archive, New Point(archive.Width \ 2, archive.Height \ 2))
                      pump()
                  End Sub)
        ' The click must have selected NavP13, the archive page.
        Assert.Same(file.NavP13, pane.SelectedPage)
        file.Close()
    End Sub
End Class

''' <summary>All_Emplo's financial list (Button17): the searched employee printed with the salary figures.</summary>
Public Class AllEmploFinancialPrintTests
    Inherits EmployeeFileSteps
    <Fact> Public Sub FinancialListShowsSearchedEmployeeSalary()
        SignIn()
        Dim file As EmploFile = SaveNewEmployee(97001, "موظف مالي 97001")
        file.SalaryBasic.Text = "4150"
        ' The basic salary of 4150 is saved before the list is opened, so the printout can read it
        ' from the database.
        Answering(Sub() file.Button4.PerformClick())
        file.Close()
        Dim list As All_Emplo = OpenAllEmplo()
        ' The search text is part of the name. SearchAndSelect then picks this employee.
        SearchAndSelect(list, "مالي 97001")
        Answering(Sub() list.Button17.PerformClick())
        ' The name and the salary must appear on the same preview line.
        Assert.Contains(PreviewLines(), Function(l) l.Contains("موظف مالي 97001") AndAlso l.Contains("4150"))
        Newest(Of DevExpress.XtraReports.UI.ReportPreviewForm)().Close()
        list.Close()
    End Sub
End Class

''' <summary>All_Emplo: an employee's archive, one document attached (EmploFile Button1) and one scanned (Button3), counted in the list and deleted with him.</summary>
Public Class AllEmploArchiveTests
    Inherits EmployeeFileSteps
    <Fact> Public Sub ArchiveIsCountedAndDeletedWithEmployee()
        SignIn()
        Dim file As EmploFile = SaveNewEmployee(94211, "موظف أرشيف 94211")
        file.NavigationPane1.SelectedPage = file.NavP13
        Dim doc = TestFile("archive94211.png")
        ' An 8 by 8 PNG is written to the path from TestFile, so the file dialog has a real image
        ' to open.
        Call New Bitmap(8, 8).Save(doc, Imaging.ImageFormat.Png)
        ' Button1 attaches the image through the driven file dialog. Scan then stores a second
        ' document, for two in all.
        Driving(Sub() file.Button1.PerformClick(), OpeningFile(doc))
        Scan(file)
        file.Close()
        Dim list As All_Emplo = OpenAllEmplo()
        SearchAndSelect(list, "أرشيف 94211")
        ' coo2 shows the employee's document count, which must be "2".
        Assert.Equal("2", list.coo2.Text)
        ' Button1 on the list deletes the employee after the Yes answer. Every document row for
        ' the GID must go with him.
        Answering(Sub() list.Button1.PerformClick(), DialogResult.Yes)
        Assert.Equal(0, CInt(Scalar("SELECT COUNT(*) FROM Tb_Files WHERE id_ky='94211'")))
        list.Close()
    End Sub
End Class

''' <summary>EmploVacations from the file's vacations tab: a document attached (Button16) and listed (Button17).</summary>
Public Class EmploVacationsDocumentTests
    Inherits EmployeeFileSteps
    <Fact> Public Sub AttachedDocumentIsListed()
        SignIn()
        Dim file As EmploFile = SaveNewEmployee(97002, "موظف مستند 97002")
        file.NavigationPane1.SelectedPage = file.NavP6
        Answering(Sub() file.Button6.PerformClick())
        Dim v As EmploVacations = Newest(Of EmploVacations)()
        v.VacationTtype.SelectedItem = "اعتيادية"
        v.VacationCalculation.SelectedItem = "تخصم من الراتب"
        v.VacationFromDate.Text = "01/03/2026"
        v.VacationToDate.Text = "05/03/2026"
        ' The vacation is saved before Button16 attaches the document.
        Answering(Sub() v.Button2.PerformClick())
        Dim doc = TestFile("vacation97002.txt")
        IO.File.WriteAllText(doc, "إجازة")
        Driving(Sub() v.Button16.PerformClick(), OpeningFile(doc))
        ' The document is stored under folder2 Vacation and keyed by the employee's GID, not by a
        ' vacation id.
        Assert.Equal(1, CInt(Scalar("SELECT COUNT(*) FROM Tb_Files WHERE folder1='Emplo' AND folder2='Vacation' AND id_ky='97002'")))
        v.Button17.PerformClick()
        Dim docs = Newest(Of DocsImage)()
        ' Single requires exactly one listed document, named by its bare file name.
        Assert.Equal("vacation97002.txt", CStr(docs.DataGridView1.Rows.Cast(Of DataGridViewRow).Single().Cells("FileName").Value))
        docs.Close()
        v.Close()
        file.Close()
    End Sub
End Class

''' <summary>EmploFile NavP6's settlement list (Button68): only the employee's vacations made into a cash settlement.</summary>
Public Class EmploFileVacationSettlementTests
    Inherits EmployeeFileSteps
    <Fact> Public Sub SettlementListShowsOnlySettledVacations()
        SignIn()
        Dim file As EmploFile = SaveNewEmployee(97003, "موظف تسوية 97003")
        ' Vacation 97003 has MakeEndVacation 1 and an amount of 1234.5. Vacation 97004 has 0 and
        ' 300, so only the first belongs in the settlement list.
        Exec("INSERT INTO EmploVacations (EmploGID, ArName, VacationID, MakeEndVacation, NormalVacationBalanceCut, EndVacationAmount, VacationEditDate)" &
             " VALUES (97003, N'موظف تسوية 97003', 97003, 1, 12.5, 1234.5, '2026-03-05'), (97003, N'موظف تسوية 97003', 97004, 0, 3, 300, '2026-03-06')")
        file.NavigationPane1.SelectedPage = file.NavP6
        Answering(Sub() file.Button68.PerformClick())
        ' Single fails if the unsettled vacation is listed as well.
        Dim row = file.ListVacationsEnd.Items.Cast(Of ListViewItem).Single()
        Assert.Equal("97003", row.SubItems(2).Text)
        ' Column 5 must hold 1234.5, the settled row's amount and not the 300 of the other row.
        Assert.Equal(1234.5D, CDec(row.SubItems(5).Text))
        file.Close()
    End Sub
End Class

''' <summary>BulkInput: a row removed from the grid (its delete cell) before posting is not posted.</summary>
Public Class BulkInputRemoveRowTests
    Inherits EmployeeFileSteps
    <Fact> Public Sub RemovedRowIsNotPosted()
        SignIn()
        ' The employee is saved and closed at once. BulkInput finds him by name.
        SaveNewEmployee(97005, "موظف مجمع 97005").Close()
        Dim m As g_mainform = MainWindow()
        Answering(Sub() m.BulkInputMenu.PerformClick())
        ' BulkInput is reached through the project's default form instance, which the menu click
        ' shows.
        Dim b As BulkInput = Global.HR.My.MyProject.Forms.BulkInput
        b.S_Year.SelectedItem = "2026"
        b.S_MonthName.SelectedIndex = 2
        For Each day In {"5", "6"}
            b.ArNameS.Text = "مجمع 97005"
            ' But7 picks the employee found by the name. OK is answered for its question.
            Answering(Sub() b.But7.PerformClick(), DialogResult.OK)
            b.S_Day.Text = day
            ' The day and the absence days both take the loop's value, 5 then 6, so the stored
            ' figure tells which row was posted.
            b.AbsenceDaysS.Text = day
            ' SimpleButton2 adds a line to the grid. The loop leaves two lines.
            Answering(Sub() b.SimpleButton2.PerformClick())
        Next
        Assert.Equal(2, b.dg.RowCount)
        ClickFirstDelete(b.dg)
        Assert.Equal(1, b.dg.RowCount)
        Answering(Sub() b.Button4.PerformClick())
        Assert.Equal(1, CInt(Scalar("SELECT COUNT(*) FROM EmploAbsence WHERE EmploGID=97005")))
        ' Six absence days stored means the day 5 line, the first one, was removed and not posted.
        Assert.Equal(6D, CDec(Scalar("SELECT AbsenceDays FROM EmploAbsence WHERE EmploGID=97005")))
    End Sub
End Class

''' <summary>GovSpending: a line removed from the grid (its delete cell) before saving is not saved, in a new voucher and in one opened for edit.</summary>
Public Class GovSpendingRemoveLineTests
    Inherits PayrollSeed
    <Fact> Public Sub RemovedLineIsNotSaved()
        SignIn()
        ' Employee comes from PayrollSeed and returns the employee's name. BodyName is that
        ' class's spending body.
        Dim name = Employee(97006, "مقيم")
        Dim l As New AllGovSpending With {.MdiParent = MainWindow()}
        l.Show()
        l.Button3.PerformClick()
        ' The voucher opens as an MDI child of the main window. The newest one is taken.
        Dim g = MainWindow().MdiChildren.OfType(Of GovSpending)().Last()
        g.GovSpendingDate.Text = "15/03/2025"
        g.GovNameS.EditValue = BodyName
        For Each amount In {"1200", "500"}
            g.ArNameS.Text = name
            Answering(Sub() g.But7.PerformClick(), DialogResult.OK)
            g.GovSpendingAmountS.Text = amount
            g.GovSpendingCutS.Text = "100"
            ' Two lines are added, 1200 and 500, each with a cut of 100.
            g.Button1.PerformClick()
        Next
        Assert.Equal(2, g.dg.RowCount)
        ' Deletes the first line, the one with 1200.
        ClickFirstDelete(g.dg)
        Assert.Equal(1, g.dg.RowCount)
        Answering(Sub() g.Button4.PerformClick())
        Dim id = g.GovSpendingID.Text
        ' The total is 500, the remaining line's amount. The cut of 100 is not subtracted.
        Assert.Equal(500D, CDec(Scalar("SELECT GovSpendingTotal FROM EmploGovSpendingMain WHERE GovSpendingID=" & id)))
        Assert.Equal(1, CInt(Scalar("SELECT COUNT(*) FROM EmploGrovSpendingSub WHERE GovSpendingIDMain=" & id)))
        Assert.Equal(500D, CDec(Scalar("SELECT GovSpendingAmount FROM EmploGrovSpendingSub WHERE GovSpendingIDMain=" & id)))
        g.Close()
        l.Close()
    End Sub

    <Fact> Public Sub LineRemovedInEditModeIsDeleted()
        SignIn()
        Employee(97221, "مقيم")
        ' Removes a header left from an earlier run before writing it again with the same id.
        Exec("DELETE FROM EmploGovSpendingMain WHERE GovSpendingID=972211")
        Exec("INSERT INTO EmploGovSpendingMain (GovSpendingID, GovSpendingDate, GovSpendingTotal, GovSpendingCount) VALUES (972211, '2025-03-10', 1700, 2)")
        For Each amount In {1200, 500}
            ' Each line's id is 972210 + amount \ 100: 1200 gives 972222 and 500 gives 972215.
            Exec("INSERT INTO EmploGrovSpendingSub (GovSpendingIDMain, GovSpendingIDSub, EmploGID, ArName, GovID, GovName, GovSpendingAmount, GovSpendingCut, CostCenterID, CostCenterName, MainDate, MainYear, MainMonth)" &
                 " VALUES (972211, @p0, 97221, N'موظف رواتب 97221', @p1, @p2, @p3, 100, @p4, @p5, '2025-03-10', 2025, 3)", 972210 + amount \ 100, BodyID, BodyName, amount, SiteID, SiteName)
        Next
        Dim l As New AllGovSpending With {.MdiParent = MainWindow()}
        l.Show()
        l.DateFrom.Text = "01/03/2025"
        l.DateTo.Text = "31/03/2025"
        l.S_GID.Text = "97221"
        ' Button9 searches the month for GID 97221. Button2 then opens the first result for
        ' editing.
        l.Button9.PerformClick()
        l.ListView1.Items(0).Selected = True
        l.Button2.PerformClick()
        Dim g = MainWindow().MdiChildren.OfType(Of GovSpending)().Last()
        Assert.Equal(2, g.dg.RowCount)
        ' The first line's amount is read before the delete, since the grid's order is not fixed
        ' here.
        Dim first = CDec(g.dg("GovSpendingAmount", 0).Value)
        ClickFirstDelete(g.dg)
        Assert.Equal(1, g.dg.RowCount)
        Answering(Sub() g.Button4.PerformClick())
        Assert.Equal(1, CInt(Scalar("SELECT COUNT(*) FROM EmploGrovSpendingSub WHERE GovSpendingIDMain=972211")))
        ' The line left must hold 1700 minus the deleted amount. If 1200 was first, 500 remains.
        Assert.Equal(1700D - first, CDec(Scalar("SELECT GovSpendingAmount FROM EmploGrovSpendingSub WHERE GovSpendingIDMain=972211")))
        g.Close()
        l.Close()
    End Sub
End Class
