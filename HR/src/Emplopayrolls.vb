''' <summary>
''' Shows one employee payroll row and prints the bank payroll sheet for that row's site and month.
''' t_Open_Emplopayroll fills a DataSet from SQLstr_Emplopayroll and binds each box to a column of
''' its table, so the boxes show that row's values. print_report later reads the year, month number,
''' cost center ID and approval state back from those bound boxes, so it depends on the row having
''' been opened first. lok_docs enables the documents button according to the mode text in hala.
''' Button3 checks the user's permission and that a row is loaded before it prints.
''' </summary>
Public Class Emplopayrolls

    ''' <summary>
    ''' Reads the EmploPayroll row chosen in the employee file (SQLstr_Emplopayroll) into the boxes.
    ''' </summary>
    Public Sub t_Open_Emplopayroll()
        ' The bindings are added only once. Running this method a second time on the same form
        ' would try to bind each box's property again, which fails, and the general handler below
        ' would then report the error.
        Try
            Dim Ds As New DataSet()
            Dim Da As New SqlClient.SqlDataAdapter(SQLstr_Emplopayroll, Conn)
            ' Fill opens Conn itself when Conn is closed, and leaves it as it found it afterwards.
            Da.Fill(Ds, "Tble1")
            ' When the query returns no row, the bound boxes stay empty. An empty oto is what
            ' Button3 later reads as "no payroll chosen".
            oto.DataBindings.Add("Text", Ds, "Tble1.oto")
            EmploGID.DataBindings.Add("Text", Ds, "Tble1.EmploGID")
            PayrollID.DataBindings.Add("Text", Ds, "Tble1.PayrollID")
            PayrollEmploSeq.DataBindings.Add("Text", Ds, "Tble1.PayrollEmploSeq")
            EmploName.DataBindings.Add("Text", Ds, "Tble1.EmploName")
            PayrollYear.DataBindings.Add("Text", Ds, "Tble1.PayrollYear")
            PayrollMonthName.DataBindings.Add("Text", Ds, "Tble1.PayrollMonthName")
            PayrollCostCenterName.DataBindings.Add("Text", Ds, "Tble1.PayrollCostCenterName")
            PayrollInDayes.DataBindings.Add("Text", Ds, "Tble1.PayrollInDayes")
            PayrollSalaryBasic.DataBindings.Add("Text", Ds, "Tble1.PayrollSalaryBasic")
            PayrollSalaryHousing.DataBindings.Add("Text", Ds, "Tble1.PayrollSalaryHousing")
            PayrollSalaryTransportation.DataBindings.Add("Text", Ds, "Tble1.PayrollSalaryTransportation")
            PayrollSalaryFood.DataBindings.Add("Text", Ds, "Tble1.PayrollSalaryFood")
            PayrollSalaryContact.DataBindings.Add("Text", Ds, "Tble1.PayrollSalaryContact")
            PayrollSalaryOther.DataBindings.Add("Text", Ds, "Tble1.PayrollSalaryOther")
            PayrollTotalSalary.DataBindings.Add("Text", Ds, "Tble1.PayrollTotalSalary")
            PayrollOvertimeHours.DataBindings.Add("Text", Ds, "Tble1.PayrollOvertimeHours")
            PayrollOvertimeAmount.DataBindings.Add("Text", Ds, "Tble1.PayrollOvertimeAmount")
            PayrollReward.DataBindings.Add("Text", Ds, "Tble1.PayrollReward")
            PayrollOtherAdds.DataBindings.Add("Text", Ds, "Tble1.PayrollOtherAdds")
            PayrollTotalAdds.DataBindings.Add("Text", Ds, "Tble1.PayrollTotalAdds")
            PayrollEmploAbsenceDay.DataBindings.Add("Text", Ds, "Tble1.PayrollEmploAbsenceDay")
            PayrollEmploAbsenceAmount.DataBindings.Add("Text", Ds, "Tble1.PayrollEmploAbsenceAmount")
            PayrollPunishment.DataBindings.Add("Text", Ds, "Tble1.PayrollPunishment")
            PayrollDelay.DataBindings.Add("Text", Ds, "Tble1.PayrollDelay")
            PayrollLoans.DataBindings.Add("Text", Ds, "Tble1.PayrollLoans")
            PayrollTotalLoans.DataBindings.Add("Text", Ds, "Tble1.PayrollTotalLoans")
            PayrollEmploSocialSecurity.DataBindings.Add("Text", Ds, "Tble1.PayrollEmploSocialSecurity")
            PayrollCompSocialSecurity.DataBindings.Add("Text", Ds, "Tble1.PayrollCompSocialSecurity")
            PayrollOtherCut.DataBindings.Add("Text", Ds, "Tble1.PayrollOtherCut")
            PayrollTotalCut.DataBindings.Add("Text", Ds, "Tble1.PayrollTotalCut")
            PayrollNet.DataBindings.Add("Text", Ds, "Tble1.PayrollNet")
            PayrollPaymentMethod.DataBindings.Add("Text", Ds, "Tble1.PayrollPaymentMethod")
            ' This is the only binding that converts a column into a Boolean property. The bit
            ' column drives the check box.
            Aproved.DataBindings.Add("Checked", Ds, "Tble1.Aproved", True)
            PayrollMemo.DataBindings.Add("Text", Ds, "Tble1.PayrollMemo")
            PayrollMonthNum.DataBindings.Add("Text", Ds, "Tble1.PayrollMonthNum")
            PayrollCostCenterID.DataBindings.Add("Text", Ds, "Tble1.PayrollCostCenterID")
        Catch ex As SqlClient.SqlException
            MsgBox(ex.Message, MsgBoxStyle.Critical, "SQL Error")
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "General Error")
        End Try
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' OK tells a caller that used ShowDialog that the form was closed normally. Only after
        ' that is the form closed and disposed.
        Me.DialogResult = DialogResult.OK
        Me.Close()
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Any hala value other than these three leaves Button17 as it already was.
    ''' </summary>
    Sub lok_docs()
        ' A payroll row is only viewed here, so its documents can be viewed in every mode.
        Select Case hala.Text
            Case "view", "edit"
                Button17.Enabled = True
            Case "new"
                Button17.Enabled = False
        End Select
    End Sub

    Private Sub Button17_Click(sender As Object, e As EventArgs) Handles Button17.Click
        ' The documents are keyed by the employee, the section name "Payroll" and this payroll's
        ' ID, and they are shown in the form's current mode.
        show_docs(EmploGID.Text, "Payroll", PayrollID.Text, hala.Text)
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        ' Only users at the "مستخدم" level need the payroll-explore right. Every other level skips
        ' this check.
        If U_ULevel = "مستخدم" And U_EmploPayrollExplor = False Then
            msgbox_f0("عفوا يا سيد : " & My.Settings.user_in & "  ليس لديك صلاحية")
            Exit Sub
        End If
        ' oto is bound to the loaded row, so an empty oto means no payroll row is shown.
        If String.IsNullOrEmpty(oto.Text) Then
            msgbox_f0("يرجى اختيار راتب للطباعة ")
            Exit Sub
        End If
        print_report()
    End Sub

    ''' <summary>
    ''' Prints the bank payroll sheet (PayRool01Bank) for the month, year and work site of the
    ''' shown row, listing every payroll row of that site and month in the same state (temporary
    ''' or approved). The bank account comes from EmploMain and the national ID from the employee's
    ''' identity document in EmploAttention.
    ''' </summary>
    Sub print_report()
        Dim ds As New DataSet
        Try
            ' The subquery takes the largest AttentionNum among the employee's identity records,
            ' so each row gets one ID, or NULL when there is none. The LEFT JOIN keeps payroll
            ' rows that have no EmploMain match; their bank account comes out NULL. OtherAllowance
            ' is net plus cuts minus basic and housing. Example: net 5000, cuts 500, basic 3000
            ' and housing 750 give 5000 + 500 − 3000 − 750 = 1750. COALESCE counts a missing part
            ' as 0.
            Dim SqlStr As String = "SELECT P.*, M.BankAccountNumber, P.EmploGID AS fs_code" &
                ", (SELECT MAX(A.AttentionNum) FROM EmploAttention A WHERE A.EmploGID = P.EmploGID AND A.AttentionType LIKE @IDKind) AS IDNumber" &
                ", COALESCE(P.PayrollNet,0) + COALESCE(P.PayrollTotalCut,0) - COALESCE(P.PayrollSalaryBasic,0) - COALESCE(P.PayrollSalaryHousing,0) AS OtherAllowance" &
                " FROM EmploPayroll P LEFT JOIN EmploMain M ON M.GID = P.EmploGID" &
                " WHERE P.PayrollYear=@PayrollYear AND P.PayrollMonthNum=@PayrollMonthNum" &
                " AND P.PayrollCostCenterID=@PayrollCostCenterID AND P.Aproved=@Aproved ORDER BY P.EmploGID"
            Dim cmd As New SqlClient.SqlCommand(SqlStr, Conn)
            ' These values are passed as the text of the bound boxes, and SQL Server converts them
            ' to the column types. Only @Aproved is given an explicit Bit type.
            cmd.Parameters.AddWithValue("@PayrollYear", PayrollYear.Text)
            cmd.Parameters.AddWithValue("@PayrollMonthNum", PayrollMonthNum.Text)
            cmd.Parameters.AddWithValue("@PayrollCostCenterID", PayrollCostCenterID.Text)
            cmd.Parameters.Add("@Aproved", SqlDbType.Bit).Value = Aproved.Checked
            ' The national ID is the employee's identity document, as on the ID card (print_Card).
            cmd.Parameters.AddWithValue("@IDKind", "%هوية%")
            Dim da As New SqlClient.SqlDataAdapter(cmd)
            ' The table name "Search" must match the report's DataMember and every binding path
            ' below.
            da.Fill(ds, "Search")
        Catch ex As Exception
            msgbox_f0("حدث خطأ غير معروف أثناء قراءة البيانات يرجى التدقيق والمحاوله مره أخرى ")
            ' On failure the method closes the shared Conn and leaves before any report is built,
            ' so no empty preview appears.
            Conn.Close()
            Exit Sub
        End Try

        Dim RptLis As New PayRool01Bank()
        ' The logo is the picture in the first Prop row. It is Nothing when that field is empty.
        RptLis.GroupLogo.Image = DLookup2streem("GroupLogo", "Prop")
        RptLis.GroupArName.Text = G_GroupArName
        RptLis.GroupEnName.Text = G_GroupEnName
        RptLis.GroupAdress.Text = G_GroupAdress
        RptLis.user.Text = U_UserName
        RptLis.YM.Text = PayrollMonthName.Text & "/" & PayrollYear.Text
        ' The caption comes from the same check box that filtered the rows, so the heading always
        ' matches the printed state.
        RptLis.kindK.Text = IIf(Aproved.Checked, "معتمد", "مؤقت")

        RptLis.DataMember = "Search"
        ' With DataMember set to "Search", the report repeats its detail band once for each row of
        ' that table.
        RptLis.DataSource = ds

        RptLis.GID12.DataBindings.Add(New DevExpress.XtraReports.UI.XRBinding("Text", ds, "Search.EmploGID"))
        RptLis.EmploName.DataBindings.Add(New DevExpress.XtraReports.UI.XRBinding("Text", ds, "Search.EmploName"))
        RptLis.BankAccountNumber.DataBindings.Add(New DevExpress.XtraReports.UI.XRBinding("Text", ds, "Search.BankAccountNumber"))
        ' IDNumber and OtherAllowance are the computed aliases from the query, not columns of
        ' EmploPayroll.
        RptLis.EmploID.DataBindings.Add(New DevExpress.XtraReports.UI.XRBinding("Text", ds, "Search.IDNumber"))
        RptLis.PayrollNet.DataBindings.Add(New DevExpress.XtraReports.UI.XRBinding("Text", ds, "Search.PayrollNet"))
        RptLis.SalaryBasic.DataBindings.Add(New DevExpress.XtraReports.UI.XRBinding("Text", ds, "Search.PayrollSalaryBasic"))
        RptLis.SalaryHousing.DataBindings.Add(New DevExpress.XtraReports.UI.XRBinding("Text", ds, "Search.PayrollSalaryHousing"))
        RptLis.SalaryOther.DataBindings.Add(New DevExpress.XtraReports.UI.XRBinding("Text", ds, "Search.OtherAllowance"))
        RptLis.PayrollTotalCut.DataBindings.Add(New DevExpress.XtraReports.UI.XRBinding("Text", ds, "Search.PayrollTotalCut"))
        RptLis.PayrollCostCenterName.DataBindings.Add(New DevExpress.XtraReports.UI.XRBinding("Text", ds, "Search.PayrollCostCenterName"))

        ' The sheet opens in a preview window rather than being sent straight to a printer.
        RptLis.ShowPreview()
    End Sub
End Class
