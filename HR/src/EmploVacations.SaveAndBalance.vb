' Records an employee's vacation on this form, works out how many leave days they are owed and
' what those days are worth in pay, and stores attachments against the vacation. Leave handlers on
' the date boxes keep the day counts and the over-stay flag current. Button5_Click reads the
' employee's salary and entitlement row, then sums earlier vacations to get the remaining balance.
' It stores the daily rate in SallaryFoDayForVacation, and NormalVacationBalanceCut_Leave reuses
' that rate later. save and Button17_Click both key attachment rows in Tb_Files on the same four
' values: "Emplo", the employee GID, "Vacation" and the vacation id.
Partial Public Class EmploVacations
    Inherits System.Windows.Forms.Form

    Sub save()
        ' With no file chosen there is nothing to store, so the method returns before touching the
        ' disk or the database.
        If Trim(txt_FileNameUniques) = "" Then Exit Sub

        ' The whole file at fill_full_Path is read into memory and sent as a single binary
        ' parameter.
        Dim fileBytes As Byte() = System.IO.File.ReadAllBytes(fill_full_Path)
        Dim extenseion = System.IO.Path.GetExtension(txt_FileNameUniques)
        Dim FileNameUnique As String
        FileNameUnique = System.Guid.NewGuid.ToString
        ' The stored unique name is the chosen file's base name without its extension, e.g.
        ' "scan.pdf" is stored as "scan".
        FileNameUnique = System.IO.Path.GetFileNameWithoutExtension(txt_FileNameUniques)

        Try
            Dim sql_ As String = ""
            sql_ += " "
            sql_ += " INSERT INTO [Tb_Files]"
            sql_ += " ([table_name],exctenseions"
            sql_ += " ,[folder1]"
            sql_ += " ,[folder2]"
            sql_ += " ,[doc_Id]"
            sql_ += " ,[FileName]"
            sql_ += " ,[id_ky]"
            sql_ += " ,[FileNameUnique]"
            sql_ += " ,[Descriptions]"
            sql_ += " ,[tbl_kind]"
            sql_ += " ,[Files2]"
            sql_ += " ,[inout]"
            sql_ += "   )"
            sql_ += "  VALUES "
            sql_ += " (@table_name,@exctenseions "
            sql_ += " ,@folder1"
            sql_ += " ,@folder2"
            sql_ += " ,@doc_Id"
            sql_ += " ,@FileName"
            sql_ += " ,@id_ky"
            sql_ += " ,@FileNameUnique"
            sql_ += " ,@Descriptions"
            sql_ += " ,@tbl_kind"
            sql_ += " ,@Files2"
            sql_ += " ,@inout"
            sql_ += " )"

            Dim cmd_ As SqlClient.SqlCommand = New SqlClient.SqlCommand(sql_, Conn)
            ' Closing an already open shared connection first keeps Conn.Open below from failing
            ' on an open connection.
            If Conn.State = ConnectionState.Open Then Conn.Close()

            cmd_.Parameters.Clear()
            cmd_.CommandText = sql_
            ' These folder1, id_ky, folder2 and doc_Id values must match the filter in
            ' Button17_Click, or the viewer will not find the saved file.
            cmd_.Parameters.Add("@folder1", SqlDbType.NVarChar).Value = "Emplo"
            cmd_.Parameters.Add("@id_ky", SqlDbType.NVarChar).Value = EmploGID.Text
            cmd_.Parameters.Add("@folder2", SqlDbType.NVarChar).Value = "Vacation"
            cmd_.Parameters.Add("@doc_Id", SqlDbType.Int).Value = VacationID.Text
            cmd_.Parameters.Add("@table_name", SqlDbType.NVarChar).Value = ""
            cmd_.Parameters.Add("@exctenseions", SqlDbType.NVarChar).Value = extenseion
            cmd_.Parameters.Add("@FileName", SqlDbType.NVarChar).Value = txt_FileName
            cmd_.Parameters.Add("@FileNameUnique", SqlDbType.NVarChar).Value = FileNameUnique
            cmd_.Parameters.Add("@Descriptions", SqlDbType.NVarChar).Value = txt_Descriptions
            cmd_.Parameters.Add("@tbl_kind", SqlDbType.NVarChar).Value = ""
            cmd_.Parameters.Add("@Files2", SqlDbType.Image).Value = fileBytes
            cmd_.Parameters.Add("@inout", SqlDbType.NVarChar).Value = "in"

            Conn.Open()

            ' The fields are cleared only when a row was inserted, so calling save again does
            ' nothing until a new file is picked.
            If cmd_.ExecuteNonQuery <> 0 Then

                msgbox_save2n("تم حفظ المستند بنجاح")

                Conn.Close()


                txt_Descriptions = ""
                txt_FileNameUniques = ""
                txt_FileName = ""
                fill_full_Path = ""

            End If
            Conn.Close()
        Catch ex As Exception
            ' Any failure, including a VacationID that cannot become an Int, ends here: the
            ' connection is closed and the full exception text is shown.
            Conn.Close()
            MsgBox(ex.ToString)
        End Try

    End Sub

    Private Sub ContractFromDate_Leave(sender As Object, e As EventArgs) Handles VacationFromDate.Leave
        ChekDateFildAndConvert(sender)
        On Error Resume Next
        ' The count includes both end dates: 01/03 to 05/03 gives DateDiff 4 + 1 = 5 days. If
        ' either date does not parse, Resume Next skips the assignment and the old value stays.
        VacationDays.Text = DateDiff(DateInterval.Day, CDate(VacationFromDate.Text), CDate(VacationToDate.Text)) + 1
    End Sub
    Private Sub ContractToDate_Leave(sender As Object, e As EventArgs) Handles VacationToDate.Leave
        ChekDateFildAndConvert(sender)
        On Error Resume Next
        VacationDays.Text = DateDiff(DateInterval.Day, CDate(VacationFromDate.Text), CDate(VacationToDate.Text)) + 1
        ' Days overstayed are the days between the end date and the return date minus one. Ending
        ' on the 5th and returning on the 6th gives 0; returning on the 8th gives 2.
        VacationOverDayes.Text = DateDiff(DateInterval.Day, CDate(VacationToDate.Text), CDate(VacationReturnDate.Text)) - 1
        ' The text is compared to 0 as a number. The over-stay box is only ever checked here,
        ' never cleared.
        If VacationOverDayes.Text > 0 Then
            VacationOver.Checked = True
        End If
    End Sub
    ''' <summary>
    ''' Opens the attachment viewer for this vacation. SQLstr_docs_for_all must be set before
    ''' t_open_docs is called, because that call reads it.
    ''' </summary>
    Private Sub Button17_Click(sender As Object, e As EventArgs) Handles Button17.Click
        Dim MM_viw As New DocsImage
        MM_viw.folder1.Text = "Emplo"
        MM_viw.id_ky.Text = EmploGID.Text
        MM_viw.folder2.Text = "Vacation"
        MM_viw.doc_Id.Text = VacationID.Text

        MM_viw.hala.Text = hala.Text
        SQLstr_docs_for_all = "SELECT * FROM Tb_Files WHERE folder1 = 'Emplo' and id_ky=" + SqlLiteral(EmploGID.Text) + " and folder2='Vacation' and doc_Id=" + SqlLiteral(VacationID.Text)
        MM_viw.Show()
        ' In "view" mode the viewer's Button1 is disabled.
        If hala.Text = "view" Then
            MM_viw.Button1.Enabled = False
        End If
        MM_viw.t_open_docs()
    End Sub
    Private Sub VacationID_KeyPress(sender As Object, e As KeyPressEventArgs) Handles VacationID.KeyPress
        ' Only digits, backspace (Chr(8)) and "." get through. Any other key is marked handled and
        ' dropped. The other numeric boxes below use the same filter.
        If Not IsNumeric(e.KeyChar) AndAlso Not e.KeyChar = Chr(8) AndAlso Not e.KeyChar = "." Then
            e.Handled = True
        End If
    End Sub
    Private Sub VacationEmploSeq_KeyPress(sender As Object, e As KeyPressEventArgs) Handles VacationEmploSeq.KeyPress
        If Not IsNumeric(e.KeyChar) AndAlso Not e.KeyChar = Chr(8) AndAlso Not e.KeyChar = "." Then
            e.Handled = True
        End If
    End Sub
    Private Sub VacationRequestID_KeyPress(sender As Object, e As KeyPressEventArgs) Handles VacationRequestID.KeyPress
        If Not IsNumeric(e.KeyChar) AndAlso Not e.KeyChar = Chr(8) AndAlso Not e.KeyChar = "." Then
            e.Handled = True
        End If
    End Sub
    Private Sub VacationDays_KeyPress(sender As Object, e As KeyPressEventArgs) Handles VacationDays.KeyPress
        If Not IsNumeric(e.KeyChar) AndAlso Not e.KeyChar = Chr(8) AndAlso Not e.KeyChar = "." Then
            e.Handled = True
        End If
    End Sub
    Private Sub VacationOverDayes_KeyPress(sender As Object, e As KeyPressEventArgs) Handles VacationOverDayes.KeyPress
        If Not IsNumeric(e.KeyChar) AndAlso Not e.KeyChar = Chr(8) AndAlso Not e.KeyChar = "." Then
            e.Handled = True
        End If
    End Sub
    Private Sub VacationTtype_SelectedValueChanged(sender As Object, e As EventArgs) Handles VacationTtype.SelectedValueChanged
        ' Maps the Arabic vacation types (regular, emergency, exceptional) to IDs 1 to 3. Any
        ' other text leaves the ID as it was, and VacationTtype_Leave sets it to "0" when the box
        ' is empty.
        Select Case VacationTtype.Text
            Case "اعتيادية"
                VacationTtypeID.Text = "1"
            Case "اضطرارية"
                VacationTtypeID.Text = "2"
            Case "استثنائية"
                VacationTtypeID.Text = "3"
        End Select
    End Sub
    Private Sub VacationCalculation_SelectedValueChanged(sender As Object, e As EventArgs) Handles VacationCalculation.SelectedValueChanged
        ' "1" means deducted from salary and "2" means not deducted. Button5_Click counts only ID
        ' "2" vacations against the leave balance.
        Select Case VacationCalculation.Text
            Case "تخصم من الراتب"
                VacationCalculationID.Text = "1"
            Case "لا تخصم من الراتب"
                VacationCalculationID.Text = "2"
        End Select
    End Sub
    Private Sub VacationCalculation_Leave(sender As Object, e As EventArgs) Handles VacationCalculation.Leave
        If String.IsNullOrEmpty(VacationCalculation.Text) Then
            VacationCalculationID.Text = "0"
        End If
    End Sub
    Private Sub VacationTtype_Leave(sender As Object, e As EventArgs) Handles VacationTtype.Leave
        If String.IsNullOrEmpty(VacationTtype.Text) Then
            VacationTtypeID.Text = "0"
        End If
    End Sub
    Private Sub DTP3_ValueChanged(sender As Object, e As EventArgs) Handles DTP3.ValueChanged
        ' These two lines come before On Error Resume Next, so a failed date conversion here still
        ' raises an error.
        VacationReturnDate.Text = Format(CDate(DTP3.Text), "dd/MM/yyyy")
        VacationReturn.Checked = True
        On Error Resume Next
        VacationOverDayes.Text = DateDiff(DateInterval.Day, CDate(VacationToDate.Text), CDate(VacationReturnDate.Text)) - 1

        If VacationOverDayes.Text > 0 Then
            VacationOver.Checked = True
        End If
    End Sub
    Private Sub VacationReturnDate_Leave(sender As Object, e As EventArgs) Handles VacationReturnDate.Leave
        ChekDateFildAndConvert(sender)
        On Error Resume Next
        VacationOverDayes.Text = DateDiff(DateInterval.Day, CDate(VacationToDate.Text), CDate(VacationReturnDate.Text)) - 1
        ' The return box is checked only when the typed return date parses as a date.
        If IsDate(VacationReturnDate.Text) Then
            VacationReturn.Checked = True
        End If
        If VacationOverDayes.Text > 0 Then
            VacationOver.Checked = True
        End If
    End Sub
    Private Sub EmploVacations_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    Private Sub DT3_ValueChanged(sender As Object, e As EventArgs) Handles DT3.ValueChanged
        VacationEditDate.Text = Format(CDate(DT3.Text), "dd/MM/yyyy")
    End Sub

    Private Sub VacationEdiDate_Leave(sender As Object, e As EventArgs) Handles VacationEditDate.Leave
        ChekDateFildAndConvert(sender)
    End Sub

    ''' <summary>
    ''' Works out earned, taken and remaining normal leave and its cash value as of the vacation
    ''' start date.
    ''' </summary>
    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click

        If Not IsDate(VacationFromDate.Text) Then
            msgbox_f0("يجب تسجيل تاريخ بداية الأجازة ")
            Exit Sub
        End If


        Dim string_fil_Rate As String = "SELECT  * FROM EmploMain  where GID= @GID"
        Dim cmdf As New SqlClient.SqlCommand(string_fil_Rate, Conn2)
        cmdf.Parameters.AddWithValue("@GID", EmploGID.Text)
        If Conn2.State = ConnectionState.Open Then Conn2.Close()

        Conn2.Open()
        Dim readerf As SqlClient.SqlDataReader = cmdf.ExecuteReader()

        ' If no employee row matches the GID, the reader and connection are closed and the method
        ' leaves silently.
        If Not readerf.Read() Then
            readerf.Close()
            Conn2.Close()
            Exit Sub
        End If

        ' Every value is kept as a string. The arithmetic and True comparisons further down rely
        ' on VB's implicit conversion of these strings.
        V_FileSalaryBasic = readerf.Item("SalaryBasic").ToString
        V_FileSalaryHousing = readerf.Item("SalaryHousing").ToString
        V_FileSalaryTransportation = readerf.Item("SalaryTransportation").ToString
        V_FileSalaryFood = readerf.Item("SalaryFood").ToString
        V_FileSalaryContact = readerf.Item("SalaryContact").ToString
        V_FileSalaryOther = readerf.Item("SalaryOther").ToString
        V_VacationLessYears = readerf.Item("VacationLessYears").ToString
        V_VacationSalaryHousing = readerf.Item("VacationSalaryHousing").ToString
        V_VacationSalaryTransportation = readerf.Item("VacationSalaryTransportation").ToString
        V_VacationSalaryFood = readerf.Item("VacationSalaryFood").ToString
        V_VacationSalaryContact = readerf.Item("VacationSalaryContact").ToString
        V_VacationSalaryOther = readerf.Item("VacationSalaryOther").ToString
        V_HiringDate = readerf.Item("HiringDate").ToString
        V_VacationFor5year = readerf.Item("VacationFor5year").ToString
        V_VacationForAfter5year = readerf.Item("VacationForAfter5year").ToString
        V_NormalVacationTakenBefor = readerf.Item("NormalVacationTakenBefor").ToString

        HiringDate.Text = V_HiringDate
        NormalVacationTakenBefor.Text = V_NormalVacationTakenBefor

        readerf.Close()
        Conn2.Close()

        Try
            ' Any error while building the duration text is swallowed, and the box keeps its old
            ' value.
            ServiceDuration.Text = calculateServiceDuration(V_HiringDate, VacationFromDate.Text)

        Catch
        End Try

        Dim fromDate As DateTime
        fromDate = V_HiringDate
        Dim difference As TimeSpan = CDate(VacationFromDate.Text).Subtract(V_HiringDate)

        Dim years As Integer
        ' The same years, months and days split as calculateServiceDuration, but only years is
        ' used below. Hired 15/06/2018 with a start of 10/03/2024: months = 72 - 3 = 69, day 10 <
        ' 15 gives 68, so years = 5.
        Dim months As Integer = 12 * (CDate(VacationFromDate.Text).Year - fromDate.Year) + (CDate(VacationFromDate.Text).Month - fromDate.Month)
        Dim days As Integer
        If CDate(VacationFromDate.Text).Day < fromDate.Day Then
            months -= 1
            days = Date.DaysInMonth(fromDate.Year, fromDate.Month) - fromDate.Day + CDate(VacationFromDate.Text).Day
        Else
            days = CDate(VacationFromDate.Text).Day - fromDate.Day
        End If

        years = Math.Floor(months / 12)
        months -= years * 12


        ' The _V values are the daily accrual (annual entitlement / 365) and the _M values are the
        ' monthly accrual (annual entitlement / 12).
        Dim VacationFor5year_V As Decimal = V_VacationFor5year / 365
        Dim VacationFor5year_M As Decimal = V_VacationFor5year / 12
        Dim VacationAfter5year_V As Decimal = V_VacationForAfter5year / 365
        Dim VacationAfter5year_m As Decimal = V_VacationForAfter5year / 12

        If (years) < 5 Then ' إذا كانت مدة العمل أقل من خمسة اعوام
            ' Under five years, leave earned = days since hiring × daily rate. At 21 days a year,
            ' 730 days gives 42.00.
            NormalVacationDeserv.Text = CDec((DateDiff(DateInterval.Day, V_HiringDate, CDate(VacationFromDate.Text)) * VacationFor5year_V).ToString("N2"))

        Else
            ' From five years on, the first five years count as 60 months at the first-tier
            ' monthly rate. Days since the fifth anniversary accrue at the later daily rate. At 21
            ' and 30 days, with 365 days past the anniversary, that is 105 + 30 = 135.00.
            NormalVacationDeserv.Text = CDec((60 * VacationFor5year_M + DateDiff(DateInterval.Day, (DateAdd(DateInterval.Year, 5, V_HiringDate)), CDate(VacationFromDate.Text)) * VacationAfter5year_V).ToString("N2"))

        End If
        ' Days taken = days of vacations not deducted from salary + overstay days not cut from
        ' salary + balance already cut by earlier vacations marked MakeEndVacation.
        NormalVacationTaken.Text = NZ(Dsum("VacationDays", "EmploVacations", "VacationCalculationID='2' and EmploGID=" & SqlLiteral(EmploGID.Text))) + NZ(Dsum("VacationOverDayes", "EmploVacations", "VacationOverCut='False' and EmploGID=" & SqlLiteral(EmploGID.Text)))
        Dim NormalVacationTakenFromFom As Decimal = NZ(Dsum("NormalVacationBalanceCut", "EmploVacations", "MakeEndVacation='True' and EmploGID=" & SqlLiteral(EmploGID.Text)))

        NormalVacationTaken.Text = CDec(NormalVacationTaken.Text) + NormalVacationTakenFromFom

        ' Remaining balance = earned − days taken before the system − days recorded here. It is
        ' copied into the editable cut box, which drives the amount.
        NormalVacationBalance.Text = (NZ(NormalVacationDeserv.Text)) - NZ(NormalVacationTakenBefor.Text) - NZ(NormalVacationTaken.Text)
        NormalVacationBalanceCut.Text = NormalVacationBalance.Text



        ' Vacation pay uses the basic salary plus each allowance whose matching Vacation flag is
        ' True.
        TotalSalaryForVacation = V_FileSalaryBasic + IIf(V_VacationSalaryHousing = True, V_FileSalaryHousing, 0) + IIf(V_VacationSalaryTransportation = True, V_FileSalaryTransportation, 0) + IIf(V_VacationSalaryFood = True, V_FileSalaryFood, 0) + IIf(V_VacationSalaryContact = True, V_FileSalaryContact, 0) + IIf(V_VacationSalaryOther = True, V_FileSalaryOther, 0)

        ' The daily rate is based on a 30-day month. A 6000 total gives 200 a day, and a 12.5-day
        ' cut then gives 2500.00.
        SallaryFoDayForVacation = (TotalSalaryForVacation / 30)
        EndVacationAmount.Text = CDec((NormalVacationBalanceCut.Text * SallaryFoDayForVacation).ToString("N2"))
    End Sub

    ''' <summary>
    ''' Builds a quoted SQL string literal by doubling embedded quotes: O'Neil becomes 'O''Neil' and
    ''' Nothing becomes ''. It is used for the inline queries in Button17_Click and Button5_Click.
    ''' </summary>
    Private Shared Function SqlLiteral(ByVal value As String) As String
        Return "'" & If(value, "").Replace("'", "''") & "'"
    End Function

    ''' <summary>
    ''' Splits the span between the two dates into whole years, months and days. When the end day is
    ''' earlier than the start day, it borrows the length of the start month. 20/01/2020 to
    ''' 05/03/2024: months 50 → 49, days 31 − 20 + 5 = 16, so 4 years, 1 month, 16 days.
    ''' </summary>
    Function calculateServiceDuration(ByVal birthDate As DateTime, ByVal Todate As DateTime) As String
        Dim result As TimeSpan = Todate.Subtract(birthDate)

        Dim years As Integer
        Dim months As Integer = 12 * (Todate.Year - birthDate.Year) + (Todate.Month - birthDate.Month)
        Dim days As Integer

        If Todate.Day < birthDate.Day Then
            months -= 1
            days = Date.DaysInMonth(birthDate.Year, birthDate.Month) - birthDate.Day + Todate.Day
        Else
            days = Todate.Day - birthDate.Day
        End If

        years = Math.Floor(months / 12)
        months -= years * 12

        ' The text reads "service duration: X year : Y month : Z day" in Arabic.
        Return "مدة الخدمة: " & years & " سنة : " & months & " شهر : " & days & " يوم"
    End Function

    Private Sub DT4_ValueChanged(sender As Object, e As EventArgs) Handles DT4.ValueChanged
        ' The payroll move is recorded as month and year only.
        MoveToPayRoll.Text = Format(CDate(DT4.Text), "MM/yyyy")

    End Sub

    Private Sub VacationAlertsDayes_KeyPress(sender As Object, e As KeyPressEventArgs) Handles VacationAlertsDayes.KeyPress
        If Not IsNumeric(e.KeyChar) AndAlso Not e.KeyChar = Chr(8) AndAlso Not e.KeyChar = "." Then
            e.Handled = True
        End If
    End Sub

    Private Sub NormalVacationBalanceCut_KeyPress(sender As Object, e As KeyPressEventArgs) Handles NormalVacationBalanceCut.KeyPress
        If Not IsNumeric(e.KeyChar) AndAlso Not e.KeyChar = Chr(8) AndAlso Not e.KeyChar = "." Then
            e.Handled = True
        End If
    End Sub
    Private Sub EndVacationAmount_KeyPress(sender As Object, e As KeyPressEventArgs) Handles EndVacationAmount.KeyPress
        If Not IsNumeric(e.KeyChar) AndAlso Not e.KeyChar = Chr(8) AndAlso Not e.KeyChar = "." Then
            e.Handled = True
        End If
    End Sub

    Private Sub NormalVacationBalanceCut_Leave(sender As Object, e As EventArgs) Handles NormalVacationBalanceCut.Leave
        ' An empty cut box becomes 0, so the multiplication below has a number to work with.
        If String.IsNullOrEmpty(NormalVacationBalanceCut.Text) Then
            NormalVacationBalanceCut.Text = 0
        End If
        ' Uses the daily rate last computed by Button5_Click. The amount is only meaningful after
        ' that button has run.
        EndVacationAmount.Text = CDec((NormalVacationBalanceCut.Text * SallaryFoDayForVacation).ToString("N2"))
    End Sub

    ''' <summary>
    ''' Opens the employee picker. On OK, column 1 of the first selected row gives the GID and
    ''' column 2 gives the Arabic name.
    ''' </summary>
    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        EmploIN_in.s1.Focus()
        EmploIN_in.fill_all_Emplos()
        EmploIN_in.s1.Focus()
        If EmploIN_in.ShowDialog = Windows.Forms.DialogResult.OK Then
            EmploGID.Text = EmploIN_in.ListView1.SelectedItems(0).SubItems(1).Text
            ArName.Text = EmploIN_in.ListView1.SelectedItems(0).SubItems(2).Text
        End If
    End Sub
End Class
