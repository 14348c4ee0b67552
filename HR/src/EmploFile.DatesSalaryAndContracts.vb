' Maintains the date, pay, vacation and contract parts of the EmploFile employee form. Date
' pickers copy their value into text boxes as dd/MM/yyyy, and age or service duration is then
' worked out from that text. Numeric boxes drop unwanted keystrokes, the ticket total is
' recalculated when any of its three inputs is left, and Button9 derives the normal vacation
' balance from the hiring date, the two accrual fields and sums over EmploVacations. The contract
' list is filled from EmploContracts for the current GID, and selecting a row sets Contract_oto
' and Contrct_ContractID, which edit and delete then need. Each database step opens and closes the
' shared Conn itself.
Imports System.Data.SqlClient

Imports DevExpress.XtraEditors
Imports DevExpress.XtraReports.UI

Partial Public Class EmploFile
    Inherits Form

    ''' <summary>
    ''' Writes pending edits in DataSet1doc back through an adapter built on the select text in
    ''' GlobalVariables2.SQLstr_docs_Emplo. Modified, added and deleted rows are sent in three
    ''' separate Update calls, in that order.
    ''' </summary>
    Sub save_docs_changes()
        ' A new file, or one whose documents were never listed, has no table to save.
        If DataSet1doc.Tables.Count = 0 Then Exit Sub
        Try
            Dim ds As New DataSet
            Dim dsCh As New DataSet
            Dim da As New SqlDataAdapter(GlobalVariables2.SQLstr_docs_Emplo, Conn)
            ' The builder derives the UPDATE, INSERT and DELETE commands from the adapter's
            ' select. The select must return a key column, or Update throws and control goes to
            ' the Catch.
            Dim cmd As New SqlCommandBuilder(da)

            ' Commits the row being edited through the bound controls into the table. Without it,
            ' a value still being typed would not count as a change, and HasChanges could be
            ' False.
            BindingContext(DataSet1doc.Tables(0)).EndCurrentEdit()
            If DataSet1doc.HasChanges Then
                ' GetChanges returns a copy holding only the changed rows, so the adapter writes
                ' just those. GetChanges(state) returns Nothing when no row has that state, which
                ' is why each Update is guarded.
                ds = DataSet1doc.GetChanges
                dsCh = ds.GetChanges(DataRowState.Modified)
                If Not dsCh Is Nothing Then da.Update(dsCh.Tables(0))
                dsCh = ds.GetChanges(DataRowState.Added)
                If Not dsCh Is Nothing Then da.Update(dsCh.Tables(0))
                dsCh = ds.GetChanges(DataRowState.Deleted)
                If Not dsCh Is Nothing Then da.Update(dsCh.Tables(0))
                ' Runs only after all three updates succeed. Any failure jumps to the Catch, which
                ' shows a message, so DataSet1doc keeps its pending changes.
                DataSet1doc.AcceptChanges()
            End If
        Catch ex As Exception
            ' Closes Conn so that a later Conn.Open elsewhere in the form does not throw on a
            ' connection left open.
            msgbox_f0("حدث خطأ غير معروف أثناء تخزين البيانات يرجى التدقيق والمحاوله مره أخرى ")
            Conn.Close()
        End Try
    End Sub

    Private Sub GID_KeyPress(sender As Object, e As KeyPressEventArgs) Handles GID.KeyPress
        ' Only digits and Backspace get through. Any other key is dropped by setting Handled.
        ' The numeric fields below use the same filter, with "." let through as well.
        If Not IsNumeric(e.KeyChar) AndAlso e.KeyChar <> ChrW(Keys.Back) Then
            e.Handled = True
        End If
    End Sub

    Private Sub DTP1_ValueChanged(sender As Object, e As EventArgs) Handles DTP1.ValueChanged
        ' The picker's displayed text is parsed back with CDate in the current culture. Age is
        ' then computed from BirthDate.Text, so it matches the value shown.
        BirthDate.Text = Format(CDate(DTP1.Text), "dd/MM/yyyy")
        Age.Text = calculateAge(CDate(BirthDate.Text))
    End Sub

    Private Sub DTP2_ValueChanged(sender As Object, e As EventArgs) Handles DTP2.ValueChanged
        ' Same pattern as DTP1: the displayed hiring date drives ServiceDuration.
        HiringDate.Text = Format(CDate(DTP2.Text), "dd/MM/yyyy")
        ServiceDuration.Text = calculateServiceDuration(CDate(HiringDate.Text))
    End Sub
    ''' <summary>
    ''' Counts whole years completed. With a year difference of 30 and this year's birthday not yet
    ''' reached, Today.AddYears(-30) falls before dob, so 29 is returned.
    ''' </summary>
    Public Function GetCurrentAge(ByVal dob As Date) As Integer
        Dim age As Integer = Today.Year - dob.Year
        If (dob > Today.AddYears(-age)) Then age -= 1
        Return age
    End Function

    ''' <summary>
    ''' Works out the years, months and days from birthDate to now. Whole months come from the year
    ''' and month differences, and one month is taken back when today's day of month is below the
    ''' birth day. Example: a month difference of 14, birth day 20 in a 31-day birth month, today's
    ''' day 5 gives totalMonths 13 and days 31 - 20 + 5 = 16, so 1 year, 1 month, 16 days.
    ''' </summary>
    Function calculateAge(ByVal birthDate As DateTime) As String
        Dim years, months, days As Integer
        Dim ts As TimeSpan = DateTime.Now.Subtract(birthDate)
        Dim totalMonths As Integer = 12 * (DateTime.Now.Year - birthDate.Year) + (DateTime.Now.Month - birthDate.Month)
        If (DateTime.Now.Day < birthDate.Day) Then
            totalMonths -= 1
            ' The borrowed month's length is taken from the birth year and month, not from the
            ' month before today.
            days = DateTime.DaysInMonth(birthDate.Year, birthDate.Month) - birthDate.Day + DateTime.Now.Day
        Else
            days = DateTime.Now.Day - birthDate.Day
        End If
        ' "/" yields a Double. Floor keeps the whole years, and the result is converted implicitly
        ' to Integer.
        years = Math.Floor(totalMonths / 12)
        months = totalMonths - (years * 12)
        Return "العمر: " & years & " سنة" & " : " & months & " شهر" & " : " & days & " " & "يوم"
    End Function

    ''' <summary>
    ''' Same arithmetic as calculateAge, with only the label of the returned text changed. DTP2 and
    ''' Button9 pass the hiring date as the argument.
    ''' </summary>
    Function calculateServiceDuration(ByVal birthDate As DateTime) As String
        Dim years, months, days As Integer
        Dim ts As TimeSpan = DateTime.Now.Subtract(birthDate)
        Dim totalMonths As Integer = 12 * (DateTime.Now.Year - birthDate.Year) + (DateTime.Now.Month - birthDate.Month)
        If (DateTime.Now.Day < birthDate.Day) Then
            totalMonths -= 1
            days = DateTime.DaysInMonth(birthDate.Year, birthDate.Month) - birthDate.Day + DateTime.Now.Day
        Else
            days = DateTime.Now.Day - birthDate.Day
        End If
        years = Math.Floor(totalMonths / 12)
        months = totalMonths - (years * 12)
        Return "مدة الخدمة: " & years & " سنة" & " : " & months & " شهر" & " : " & days & " " & "يوم"
    End Function

    Private Sub BirthDate_Leave(sender As Object, e As EventArgs) Handles BirthDate.Leave
        ' ChekDateFildAndConvert runs before On Error Resume Next, so an error inside it is not
        ' suppressed here. Only a failure of the age line that follows is skipped, leaving Age as
        ' it was.
        Call ChekDateFildAndConvert(sender)
        On Error Resume Next
        Age.Text = calculateAge(CDate(BirthDate.Text))
    End Sub

    Private Sub HiringDate_Leave(sender As Object, e As EventArgs) Handles HiringDate.Leave
        ' Here On Error comes first, so errors from the check are skipped as well. ServiceDuration
        ' is not refreshed on leave; only DTP2 and Button9 update it.
        On Error Resume Next
        Call ChekDateFildAndConvert(sender)
    End Sub

    Private Sub Button37_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub NavigationPage1_Paint(sender As Object, e As PaintEventArgs) Handles NavP1.Paint

    End Sub

    Private Sub Button37_Click_1(sender As Object, e As EventArgs) Handles Button37.Click
        ' Clears both the stored path and the displayed image.
        TxtPhoto.Text = ""
        Photo.Image = Nothing
    End Sub

    Private Sub Button38_Click(sender As Object, e As EventArgs) Handles Button38.Click
        ' The dialog result is not read. TxtPhoto takes ofd.FileName as it stands after the dialog
        ' closes, and any error while reading or decoding the file skips the image line, leaving
        ' Photo unchanged.
        On Error Resume Next
        ' Filter entries are description|pattern pairs. FilterIndex is 1-based, so the first pair
        ' is preselected.
        ofd.Filter = "Image Files (*.jpeg) | *.jpeg|(*.jpg) | *.jpg|BMP Files (*.bmp)|*.bmp |PNG Files (*.png)|*.png"
        ofd.FilterIndex = 1
        ofd.Title = "اختر الصورة المناسبة"
        ofd.CheckFileExists = True
        ofd.CheckPathExists = True
        ofd.ValidateNames = True
        ofd.DereferenceLinks = True
        ofd.RestoreDirectory = True
        ofd.ShowDialog()
        TxtPhoto.Text = ofd.FileName
        ' The file is read into memory, so it is not kept open or locked while the image is shown.
        Photo.Image = Image.FromStream(New IO.MemoryStream(IO.File.ReadAllBytes(TxtPhoto.Text)))
    End Sub

    Private Sub DTP3_ValueChanged(sender As Object, e As EventArgs) Handles DTP3.ValueChanged
        ' Mirrors the end-of-service picker into its text box in the same dd/MM/yyyy form as the
        ' other pickers.
        EndServiceStart.Text = Format(CDate(DTP3.Text), "dd/MM/yyyy")
    End Sub
    Private Sub WorkOfficeFinancialFees_KeyPress(sender As Object, e As KeyPressEventArgs)
        If Not IsNumeric(e.KeyChar) AndAlso e.KeyChar <> ChrW(Keys.Back) AndAlso e.KeyChar <> "." Then
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Attached to EndServiceAdvancePayment by its Handles clause.
    ''' </summary>
    Private Sub EndServiceSalaryOther_KeyPress(sender As Object, e As KeyPressEventArgs) Handles EndServiceAdvancePayment.KeyPress
        If Not IsNumeric(e.KeyChar) AndAlso e.KeyChar <> ChrW(Keys.Back) AndAlso e.KeyChar <> "." Then
            e.Handled = True
        End If
    End Sub

    Private Sub VacationFor5year_KeyPress(sender As Object, e As KeyPressEventArgs) Handles VacationFor5year.KeyPress
        If Not IsNumeric(e.KeyChar) AndAlso e.KeyChar <> ChrW(Keys.Back) AndAlso e.KeyChar <> "." Then
            e.Handled = True
        End If
    End Sub

    Private Sub VacationForAfter5year_KeyPress(sender As Object, e As KeyPressEventArgs) Handles VacationForAfter5year.KeyPress
        If Not IsNumeric(e.KeyChar) AndAlso e.KeyChar <> ChrW(Keys.Back) AndAlso e.KeyChar <> "." Then
            e.Handled = True
        End If
    End Sub

    Private Sub TicketsFull_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TicketsFull.KeyPress
        If Not IsNumeric(e.KeyChar) AndAlso e.KeyChar <> ChrW(Keys.Back) AndAlso e.KeyChar <> "." Then
            e.Handled = True
        End If
    End Sub
    Private Sub TicketsHalf_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TicketsHalf.KeyPress
        If Not IsNumeric(e.KeyChar) AndAlso e.KeyChar <> ChrW(Keys.Back) AndAlso e.KeyChar <> "." Then
            e.Handled = True
        End If
    End Sub
    Private Sub TicketValue_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TicketValue.KeyPress
        If Not IsNumeric(e.KeyChar) AndAlso e.KeyChar <> ChrW(Keys.Back) AndAlso e.KeyChar <> "." Then
            e.Handled = True
        End If
    End Sub
    Private Sub TicketTotal_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TicketTotal.KeyPress
        If Not IsNumeric(e.KeyChar) AndAlso e.KeyChar <> ChrW(Keys.Back) AndAlso e.KeyChar <> "." Then
            e.Handled = True
        End If
    End Sub

    Private Sub TicketsFull_Leave(sender As Object, e As EventArgs) Handles TicketsFull.Leave
        ' Both full and half tickets are multiplied by the same TicketValue, so the total is
        ' TicketValue × (TicketsFull + TicketsHalf). Example: value 500, 2 full, 1 half gives
        ' 1500. The same formula sits in all three Leave handlers, so leaving any input refreshes
        ' the total.
        TicketTotal.Text = NZ(TicketValue.Text) * NZ(TicketsFull.Text) + NZ(TicketValue.Text) * NZ(TicketsHalf.Text)
    End Sub
    Private Sub TicketsHalf_Leave(sender As Object, e As EventArgs) Handles TicketsHalf.Leave
        TicketTotal.Text = NZ(TicketValue.Text) * NZ(TicketsFull.Text) + NZ(TicketValue.Text) * NZ(TicketsHalf.Text)

    End Sub
    Private Sub TicketValue_Leave(sender As Object, e As EventArgs) Handles TicketValue.Leave
        TicketTotal.Text = NZ(TicketValue.Text) * NZ(TicketsFull.Text) + NZ(TicketValue.Text) * NZ(TicketsHalf.Text)
    End Sub

    Private Sub SalaryBasic_KeyPress(sender As Object, e As KeyPressEventArgs) Handles SalaryBasic.KeyPress
        If Not IsNumeric(e.KeyChar) AndAlso e.KeyChar <> ChrW(Keys.Back) AndAlso e.KeyChar <> "." Then
            e.Handled = True
        End If
    End Sub
    Private Sub SalaryInsurance_KeyPress(sender As Object, e As KeyPressEventArgs) Handles SalaryInsurance.KeyPress
        If Not IsNumeric(e.KeyChar) AndAlso e.KeyChar <> ChrW(Keys.Back) AndAlso e.KeyChar <> "." Then
            e.Handled = True
        End If
    End Sub
    Private Sub SalaryHousing_KeyPress(sender As Object, e As KeyPressEventArgs) Handles SalaryHousing.KeyPress
        If Not IsNumeric(e.KeyChar) AndAlso e.KeyChar <> ChrW(Keys.Back) AndAlso e.KeyChar <> "." Then
            e.Handled = True
        End If
    End Sub
    Private Sub SalaryTransportationPer_KeyPress(sender As Object, e As KeyPressEventArgs) Handles SalaryTransportationPer.KeyPress
        If Not IsNumeric(e.KeyChar) AndAlso e.KeyChar <> ChrW(Keys.Back) AndAlso e.KeyChar <> "." Then
            e.Handled = True
        End If
    End Sub
    Private Sub SalaryTransportation_KeyPress(sender As Object, e As KeyPressEventArgs) Handles SalaryTransportation.KeyPress
        If Not IsNumeric(e.KeyChar) AndAlso e.KeyChar <> ChrW(Keys.Back) AndAlso e.KeyChar <> "." Then
            e.Handled = True
        End If
    End Sub
    Private Sub SalaryFood_KeyPress(sender As Object, e As KeyPressEventArgs) Handles SalaryFood.KeyPress
        If Not IsNumeric(e.KeyChar) AndAlso e.KeyChar <> ChrW(Keys.Back) AndAlso e.KeyChar <> "." Then
            e.Handled = True
        End If
    End Sub
    Private Sub SalaryContact_KeyPress(sender As Object, e As KeyPressEventArgs) Handles SalaryContact.KeyPress
        If Not IsNumeric(e.KeyChar) AndAlso e.KeyChar <> ChrW(Keys.Back) AndAlso e.KeyChar <> "." Then
            e.Handled = True
        End If
    End Sub
    Private Sub SalaryOther_KeyPress(sender As Object, e As KeyPressEventArgs) Handles SalaryOther.KeyPress
        If Not IsNumeric(e.KeyChar) AndAlso e.KeyChar <> ChrW(Keys.Back) AndAlso e.KeyChar <> "." Then
            e.Handled = True
        End If
    End Sub
    Private Sub SalaryAll_KeyPress(sender As Object, e As KeyPressEventArgs) Handles SalaryAll.KeyPress
        If Not IsNumeric(e.KeyChar) AndAlso e.KeyChar <> ChrW(Keys.Back) AndAlso e.KeyChar <> "." Then
            e.Handled = True
        End If
    End Sub

    Private Sub WorkingHours_KeyPress(sender As Object, e As KeyPressEventArgs) Handles WorkingHours.KeyPress
        If Not IsNumeric(e.KeyChar) AndAlso e.KeyChar <> ChrW(Keys.Back) AndAlso e.KeyChar <> "." Then
            e.Handled = True
        End If
    End Sub

    Private Sub SalaryBasic_KeyUp(sender As Object, e As KeyEventArgs) Handles SalaryBasic.KeyUp
        ' sender is cast to TextBox, so this handler only suits TextBox controls.
        Dim TB As TextBox = sender

        If String.IsNullOrEmpty(TB.Text) Then
            ' Puts "0" back whenever the basic salary box is emptied by a key, so it is not left
            ' blank.
            TB.Text = "0"
        End If
    End Sub

    Private Sub VisaDate_Leave(sender As Object, e As EventArgs)
        Call ChekDateFildAndConvert(sender)
    End Sub

    Private Sub BorderDate_Leave(sender As Object, e As EventArgs)
        Call ChekDateFildAndConvert(sender)
    End Sub

    Private Sub PassportStartDate_Leave(sender As Object, e As EventArgs)
        Call ChekDateFildAndConvert(sender)
    End Sub
    Private Sub PassportEndDate_Leave(sender As Object, e As EventArgs)
        Call ChekDateFildAndConvert(sender)
    End Sub
    Private Sub WorkOfficeEndDate_Leave(sender As Object, e As EventArgs)
        Call ChekDateFildAndConvert(sender)
    End Sub
    Private Sub IDStartDate_Leave(sender As Object, e As EventArgs)
        Call ChekDateFildAndConvert(sender)
    End Sub
    Private Sub IDEndDate_Leave(sender As Object, e As EventArgs)
        Call ChekDateFildAndConvert(sender)
    End Sub
    Private Sub MedicalInsuranceStartDate_Leave(sender As Object, e As EventArgs)
        Call ChekDateFildAndConvert(sender)
    End Sub
    Private Sub MedicalInsuranceEndDate_Leave(sender As Object, e As EventArgs)
        Call ChekDateFildAndConvert(sender)
    End Sub
    Private Sub HealthLicenseStartDate_Leave(sender As Object, e As EventArgs)
        Call ChekDateFildAndConvert(sender)
    End Sub
    Private Sub HealthLicenseEndDate_Leave(sender As Object, e As EventArgs)
        Call ChekDateFildAndConvert(sender)
    End Sub
    Private Sub DrivingLicenseStartDate_Leave(sender As Object, e As EventArgs)
        Call ChekDateFildAndConvert(sender)
    End Sub
    Private Sub DrivingLicenseEndDate_Leave(sender As Object, e As EventArgs)
        Call ChekDateFildAndConvert(sender)
    End Sub
    Private Sub ExtraLicenseStartDate_Leave(sender As Object, e As EventArgs)
        Call ChekDateFildAndConvert(sender)
    End Sub
    Private Sub ExtraLicenseEndDate_Leave(sender As Object, e As EventArgs)
        Call ChekDateFildAndConvert(sender)
    End Sub

    Private Sub EndServiceStart_Leave(sender As Object, e As EventArgs) Handles EndServiceStart.Leave
        ' Passes the control itself, so the shared checker works on whichever date box was left.
        Call ChekDateFildAndConvert(sender)
    End Sub

    ''' <summary>
    ''' Shows the service duration and then computes the normal vacation balance. The
    ''' ServiceDuration2 line is wrapped in Try, but the CDate of HiringDate.Text that follows is
    ''' not, so an unparsable hiring date stops the handler there.
    ''' </summary>
    Private Sub Button9_Click(sender As Object, e As EventArgs) Handles Button9.Click
        Try
            ServiceDuration2.Text = calculateServiceDuration(CDate(HiringDate.Text))
        Catch
        End Try
        Dim hireDate As Date = CDate(HiringDate.Text)

        Dim ts As TimeSpan = DateTime.Now.Subtract(CDate(HiringDate.Text))
        Dim years, months, days As Integer
        ' Repeats the year/month/day split from calculateServiceDuration, because only the whole
        ' years are needed here to choose the accrual rule.
        Dim totalMonths As Integer = 12 * (DateTime.Now.Year - hireDate.Year) + (DateTime.Now.Month - hireDate.Month)
        If (DateTime.Now.Day < hireDate.Day) Then
            totalMonths -= 1
            days = DateTime.DaysInMonth(hireDate.Year, hireDate.Month) - hireDate.Day + DateTime.Now.Day
        Else
            days = DateTime.Now.Day - hireDate.Day
        End If
        years = Math.Floor(totalMonths / 12)
        months = totalMonths - (years * 12)

        Dim rate1, rate3 As Decimal
        Dim rate2, rate4 As Decimal

        ' VacationFor5year and VacationForAfter5year hold yearly day entitlements. Dividing by 365
        ' gives days earned per day of service, and dividing by 12 gives days earned per month.
        rate1 = VacationFor5year.Text / 365
        rate2 = VacationFor5year.Text / 12
        rate3 = VacationForAfter5year.Text / 365
        rate4 = VacationForAfter5year.Text / 12

        If years < 5 Then
            ' Under five whole years, the deserved days are the days since hire × rate1. Example:
            ' 21 days a year and 730 days of service give 42.00.
            NormalVacationDeserv.Text = CDec(((DateDiff(DateInterval.Day, hireDate, DateTime.Now)) * rate1).ToString("N2"))
        End If

        If years >= 5 Then
            ' From five years on, the first five years count as 60 months × rate2, which is five
            ' times VacationFor5year. Days after the fifth anniversary accrue at rate3. Example:
            ' 21 and 30 days a year with 100 days past the anniversary give 105 + 8.219… = 113.22.
            ' "N2" rounds to two decimals and adds group separators, and CDec parses the result
            ' back in the current culture.
            NormalVacationDeserv.Text = CDec(((60 * rate2) + (DateDiff(DateInterval.Day, DateAdd(DateInterval.Year, 5, hireDate), DateTime.Now) * rate3)).ToString("N2"))
        End If

        ' GID goes into the criteria text with apostrophes doubled, so a value containing ' stays
        ' inside the quoted literal.
        Dim gidLiteral As String = SqlLiteralText(GID.Text)
        ' The days taken are the VacationDays sum for VacationCalculationID '2' plus the
        ' VacationOverDayes sum where VacationOverCut is 'False'. NZ is applied to each Dsum
        ' result before adding.
        NormalVacationTaken.Text = NZ(Dsum("VacationDays", "EmploVacations", "VacationCalculationID='2' and EmploGID='" & gidLiteral & "'")) + NZ(Dsum("VacationOverDayes", "EmploVacations", "VacationOverCut='False' and EmploGID='" & gidLiteral & "'"))
        Dim bd As Decimal
        ' Balance cut at end of service (MakeEndVacation 'True') also counts as taken.
        bd = CDec(NZ(Dsum("NormalVacationBalanceCut", "EmploVacations", "MakeEndVacation='True' and EmploGID='" & gidLiteral & "'")))
        NormalVacationTaken.Text = CDec(NormalVacationTaken.Text) + bd
        ' Balance = deserved − taken before − taken. Example: 42 − 5 − 10 = 27.
        NormalVacationBalance.Text = NZ(NormalVacationDeserv.Text) - NZ(NormalVacationTakenBefor.Text) - NZ(NormalVacationTaken.Text)
        fill_list_Vacations()
    End Sub

    Sub update_vacation()


    End Sub

    ''' <summary>
    ''' Makes text fit inside a single-quoted SQL literal by doubling each apostrophe, so a'b
    ''' becomes a''b. Nothing gives an empty string.
    ''' </summary>
    Private Shared Function SqlLiteralText(ByVal value As String) As String
        If value Is Nothing Then Return String.Empty
        Return value.Replace("'", "''")
    End Function
    Private Sub UrgencyVacationDeserv_KeyPress(sender As Object, e As KeyPressEventArgs)
        If Not IsNumeric(e.KeyChar) AndAlso e.KeyChar <> ChrW(Keys.Back) AndAlso e.KeyChar <> "." Then
            e.Handled = True
        End If
    End Sub
    Private Sub ExceptionalVacationDeserv_KeyPress(sender As Object, e As KeyPressEventArgs)
        If Not IsNumeric(e.KeyChar) AndAlso e.KeyChar <> ChrW(Keys.Back) AndAlso e.KeyChar <> "." Then
            e.Handled = True
        End If
    End Sub

    Private Sub VacationLessYears_KeyPress(sender As Object, e As KeyPressEventArgs) Handles VacationLessYears.KeyPress
        If Not IsNumeric(e.KeyChar) AndAlso e.KeyChar <> ChrW(Keys.Back) AndAlso e.KeyChar <> "." Then
            e.Handled = True
        End If
    End Sub

    Private Sub EndServiceLessYears_KeyPress(sender As Object, e As KeyPressEventArgs) Handles EndServiceLessYears.KeyPress
        If Not IsNumeric(e.KeyChar) AndAlso e.KeyChar <> ChrW(Keys.Back) AndAlso e.KeyChar <> "." Then
            e.Handled = True
        End If
    End Sub

    Private Sub Button15_Click(sender As Object, e As EventArgs)
        My.Forms.EmploContracts.Show()
    End Sub

    Private Sub Button19_Click(sender As Object, e As EventArgs) Handles Button19.Click
        ' Contracts need a saved employee row, so a form still in "new" mode is refused before the
        ' permission check.
        If hala.Text = "new" Then
            msgbox_f0("لا يمكن إضافة بيانات فرعية قبل حفظ البيانات الرئيسية للموظف ، قم بالحفظ أولاً ثم أكمل الإدخالات ")
            Exit Sub
        End If
        ' A user whose U_ULevel equals the given level string needs U_EmploContractsAdd. Other
        ' levels skip this check.
        If U_ULevel = "مستخدم" And U_EmploContractsAdd = False Then
            msgbox_f0("عفوا يا سيد : " & My.Settings.user_in & "  ليس لديك صلاحية")
            Exit Sub
        End If
        ' A separate EmploContracts instance is created per click. GID and name are filled in
        ' before maxid_ContractID and Show are called.
        Dim f614r As New EmploContracts
        f614r.hala.Text = "new"
        f614r.hala2.Text = "جديد"
        f614r.EmploGID.Text = GID.Text
        f614r.ArName.Text = ArName.Text
        f614r.maxid_ContractID()
        f614r.Show()
        f614r.Focus()
    End Sub

    Private Sub Button15_Click_1(sender As Object, e As EventArgs) Handles Button15.Click
        fill_EmploContracts()
    End Sub

    Public Sub fill_EmploContracts()
        ' Returns silently, leaving the list unchanged, when the user level lacks
        ' U_EmploContractsExplor.
        If U_ULevel = "مستخدم" And U_EmploContractsExplor = False Then Exit Sub
        Try
            ListContract.Items.Clear()
            ' Opens the shared connection for this fill. If Conn is already open, Open throws and
            ' the Catch shows a message and closes it.
            Conn.Open()

            Dim SqlStr As String = String.Empty
            Dim command As SqlCommand
            Dim adapter As SqlDataAdapter
            Dim dt As DataSet

            SqlStr = "Select * from EmploContracts  where "
            SqlStr = SqlStr & " EmploGID =@EmploGID"

            command = New SqlCommand(SqlStr, Conn)
            ' GID is bound as a parameter rather than concatenated into the text.
            command.Parameters.AddWithValue("@EmploGID", GID.Text)
            adapter = New SqlDataAdapter(command)
            dt = New DataSet
            dt.Clear()
            adapter.Fill(dt, "Table1")
            Dim i As Integer = 0
            For i = 0 To dt.Tables(0).Rows.Count - 1
                ' Seven cells in order: oto, ContractID, type, from date, to date, duration and
                ' note. Cells 0 and 1 are read back by ListContract_SelectedIndexChanged.
                Dim item(6) As String
                item(0) = dt.Tables(0).Rows(i).Item("oto").ToString()
                item(1) = dt.Tables(0).Rows(i).Item("ContractID").ToString()
                item(2) = dt.Tables(0).Rows(i).Item("ContractType").ToString()
                ' An empty or DBNull date has ToString "" and is kept as is. Otherwise it goes
                ' through CDate and is turned back into text by VB's Date-to-String conversion,
                ' which drops a midnight time part.
                If String.IsNullOrEmpty(dt.Tables(0).Rows(i).Item("ContractFromDate").ToString()) Then
                    item(3) = dt.Tables(0).Rows(i).Item("ContractFromDate").ToString()
                Else
                    item(3) = CDate(dt.Tables(0).Rows(i).Item("ContractFromDate").ToString())
                End If
                If String.IsNullOrEmpty(dt.Tables(0).Rows(i).Item("ContractToDate").ToString()) Then
                    item(4) = dt.Tables(0).Rows(i).Item("ContractToDate").ToString()
                Else
                    item(4) = CDate(dt.Tables(0).Rows(i).Item("ContractToDate").ToString())
                End If

                item(5) = dt.Tables(0).Rows(i).Item("ContractDuration").ToString()
                item(6) = dt.Tables(0).Rows(i).Item("ContractMemom").ToString()

                Dim lvi As New ListViewItem(item)
                ListContract.Items.Add(lvi)
                ListContract.EndUpdate()
            Next
            Conn.Close()
        Catch ex As Exception
            msgbox_f0("حدث خطأ غير معروف أثناء تخزين البيانات يرجى التدقيق والمحاوله مره أخرى ")
            Conn.Close()
        End Try

    End Sub
    Private Sub Button17_Click(sender As Object, e As EventArgs) Handles Button17.Click
        If U_ULevel = "مستخدم" And U_EmploContractsEdit = False Then
            msgbox_f0("عفوا يا سيد : " & My.Settings.user_in & "  ليس لديك صلاحية")
            Exit Sub
        End If
        ' Contract_oto is only set by selecting a row in ListContract, so a contract must be
        ' picked first.
        If String.IsNullOrEmpty(Contract_oto.Text) Then
            msgbox_f0("يرجى اختيار عقد للتعديل عليه ")
            Exit Sub
        End If

        Dim f614r As New EmploContracts
        f614r.hala.Text = "edit"
        f614r.hala2.Text = "تعديل"
        f614r.Show()


        ' The select for the chosen oto is placed in SQLstr_EmploContract before
        ' f614r.t_Open_EmploContract and lok_docs are called on the new form.
        SQLstr_EmploContract = "SELECT * FROM EmploContracts WHERE oto='" & SqlLiteralText(Contract_oto.Text) & "'"
        Call f614r.t_Open_EmploContract()

        f614r.lok_docs()

    End Sub


    Private Sub ListContract_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListContract.SelectedIndexChanged
        On Error Resume Next

        If ListContract.SelectedItems.Count > 0 Then
            ' oto identifies the row for edit and delete, and ContractID is passed to deeldocs.
            ' When the selection is cleared, the previous values stay in place.
            Contract_oto.Text = ListContract.SelectedItems(0).SubItems(0).Text
            Contrct_ContractID.Text = ListContract.SelectedItems(0).SubItems(1).Text
        End If
    End Sub

    Private Sub Button20_Click(sender As Object, e As EventArgs) Handles Button20.Click
        Dim da_Insert_PettyCache_Details As String
        If U_ULevel = "مستخدم" And U_EmploContractsDell = False Then
            msgbox_f0("عفوا يا سيد : " & My.Settings.user_in & "  ليس لديك صلاحية")
            Exit Sub
        End If
        If String.IsNullOrEmpty(Contract_oto.Text) Then
            msgbox_f0("يرجى اختيار عقد للحذف ")
            Exit Sub
        End If
        ' Proceeds only when msgbox_3 reports Yes after msgbox_30 has shown the question.
        msgbox_30("هل أنت متأكد من هذا الإجراء")
        If msgbox_3.DialogResult = DialogResult.Yes Then
            Try
                Dim da As New SqlDataAdapter(da_Insert_PettyCache_Details, Conn)
                Dim cmd As New SqlCommand
                cmd.Connection = Conn
                cmd.CommandType = CommandType.Text
                cmd.CommandText = "DELETE FROM EmploContracts WHERE oto=@oto"
                cmd.Parameters.AddWithValue("@oto", Contract_oto.Text)
                Conn.Open()
                ' ExecuteNonQuery returns the row count. Its conversion to Boolean is False only
                ' for 0, so deeldocs and the list refresh run only when a row was removed.
                Dim deleted As Boolean = cmd.ExecuteNonQuery
                Conn.Close()
                If deleted Then
                    ' deeldocs receives the kind "Contract" with the contract's ContractID, not
                    ' its oto.
                    Call deeldocs("Contract", Contrct_ContractID.Text)
                    msgbox_save2n("تم حذف العقد الذي اخترته بجميع ملحقاته")
                    Call fill_EmploContracts()
                End If
            Catch ex As Exception
                msgbox_f0("حدث خطأ غير معروف أثناء تخزين البيانات يرجى التدقيق والمحاوله مره أخرى ")
                Conn.Close()
            End Try
        End If
    End Sub

End Class
