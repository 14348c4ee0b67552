' Searches government spending lines (a header in EmploGovSpendingMain joined to its detail rows
' in EmploGrovSpendingSub) by date range, employee, name, spending type and cost center. For each
' line it shows the amount still open after earlier postings, and it can post deductions for a
' chosen year and month into EmploBindSpend. A search fills ListView1 through fill_alle_Emplo,
' which ends by calling fill_BindsSpend to list in ListBind the postings already made for the
' selected year and month. Posting reads rows back out of ListView1 by column position, so the
' column order built in fill_alle_Emplo must stay in step with the SubItems indexes used
' elsewhere. Database calls share the connection Conn; the commands that open it explicitly close
' it again afterward, so it must be closed when they begin.
Imports System.Data.SqlClient
Imports DevExpress.XtraReports.UI
Public Class BindGovSpend
    ''' <summary>
    ''' cmd, da and ds hold the line search; ds is reused across searches and cleared before each
    ''' fill.
    ''' </summary>
    Dim cmd As SqlCommand
    Dim da As SqlDataAdapter
    Dim ds As DataSet
    ''' <summary>
    ''' cmd2, da2 and ds2 hold the postings query of fill_BindsSpend; ds2 is rebuilt on every call.
    ''' </summary>
    Dim cmd2 As SqlCommand
    Dim da2 As SqlDataAdapter
    Dim ds2 As DataSet
    Dim CON As New ClassConvertNO
    ''' <summary>
    ''' dsa is the data source print_report binds its report fields to, through the table named
    ''' table1.
    ''' </summary>
    Dim dsa As New DataSet
    ''' <summary>
    ''' Resets both datasets and loads the spending-type, year and month pickers through the shared
    ''' combo helpers, each given its lookup table and columns.
    ''' </summary>
    Private Sub all_acounts_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ds = New DataSet
        dsa = New DataSet
        ComboBoxData_non3(S_PropGovName, "PropGovSpending", "PropGovName", "PropGovName")
        ComboBoxData_non2(S_Year, "PropYears", "PropYear", "PropYear")
        ComboBoxData_non_orderby(S_MonthName, "propMonthes", "PropMonthName", "PropMonthID")
    End Sub

    Private Sub Button10_Click(sender As Object, e As EventArgs) Handles Button10.Click
        Me.Close()

    End Sub
    ''' <summary>
    ''' Runs the search and fills ListView1 with one row per detail line. For each line it computes
    ''' the amount still open as GovSpendingAmount minus every AmountCutD already posted against
    ''' that sub ID, which costs one extra scalar query per row. It finishes by refreshing the
    ''' postings list, so both lists reflect the current filters.
    ''' </summary>
    Sub fill_alle_Emplo()
        ListView1.Items.Clear()
        ' An empty or partly filled box stops the search here, as CDate would throw on it. The
        ' dates go to the server as text in month/day/year order.
        If Not IsDate(DateFrom.Text) Or Not IsDate(DateTo.Text) Then
            Msgbox_f0("يرجى إدخال التاريخ بشكل صحيح ")
            Exit Sub
        End If
        Dim DFrom = Format(CDate(DateFrom.Text), "MM/dd/yyyy")
        Dim DTo = Format(CDate(DateTo.Text), "MM/dd/yyyy")
        Dim Str$ = String.Empty
        Str = "SELECT EmploGovSpendingMain.*, EmploGrovSpendingSub.* FROM EmploGovSpendingMain "
        Str = Str & " INNER Join EmploGrovSpendingSub ON EmploGovSpendingMain.GovSpendingID = EmploGrovSpendingSub.GovSpendingIDMain "
        Str = Str & " WHERE GovSpendingDate >=@DFrom and  GovSpendingDate <=@DTo"
        ' An empty box turns this filter into LIKE '%%', which matches every non-null EmploGID, so
        ' leaving it empty means no employee filter; a filled box needs an exact match. The
        ' spending-type and cost-center filters below follow the same pattern.
        If String.IsNullOrEmpty(S_GID.Text) Then
            Str = Str & " and EmploGID like '%' + @GID + '%'"
        Else
            Str = Str & " and EmploGID =@GID"
        End If
        ' The name filter is always a contains-match, so part of a name is enough; an empty box
        ' matches every non-null name.
        Str = Str & " and ArName like '%' + @ArName + '%'"
        If String.IsNullOrEmpty(S_PropGovName.Text) Then
            Str = Str & " and GovName like '%' + @GovName + '%'"
        Else
            Str = Str & " and GovName =@GovName"
        End If
        If String.IsNullOrEmpty(S_CostCenterID.Text) Then
            Str = Str & " and CostCenterID like '%' + @CostCenterID + '%'"
        Else
            Str = Str & " and CostCenterID =@CostCenterID"
        End If
        ' atoz holds image 1 for ascending and 2 for descending date order; any other index leaves
        ' the rows unordered.
        If atoz.ImageIndex = 2 Then
            Str = Str & "  ORDER BY GovSpendingDate DESC "
        ElseIf atoz.ImageIndex = 1 Then
            Str = Str & "  ORDER BY GovSpendingDate  "
        End If
        cmd = New SqlCommand(Str, Conn)
        cmd.Parameters.AddWithValue("@DFrom", DFrom)
        cmd.Parameters.AddWithValue("@DTo", DTo)
        cmd.Parameters.AddWithValue("@GID", S_GID.Text)
        cmd.Parameters.AddWithValue("@ArName", S_ArName.Text)
        cmd.Parameters.AddWithValue("@GovName", S_PropGovName.Text)
        cmd.Parameters.AddWithValue("@CostCenterID", S_CostCenterID.Text)
        da = New SqlDataAdapter(cmd)
        ' Clearing first keeps rows of the previous search from staying in Table1 alongside the
        ' new ones.
        ds.Clear()
        da.Fill(ds, "Table1")
        For i = 0 To ds.Tables(0).Rows.Count - 1
            ' SUM over a line with no postings returns NULL, which goes through NZ before becoming
            ' a Decimal. For a line of 1000 with postings of 300 and 200, RemainAmt is 1000 - 500
            ' = 500.
            Dim RemainAmount As Decimal = NZ(ScalarWithParam("SELECT SUM(AmountCutD) FROM EmploBindSpend WHERE GovSpendingIDSub=@GovSpendingIDSub", "@GovSpendingIDSub", ds.Tables(0).Rows(i).Item("GovSpendingIDSub").ToString))
            Dim RemainAmt As Decimal = Val(ds.Tables(0).Rows(i).Item("GovSpendingAmount").ToString) - RemainAmount

            ' Column positions set here are what other handlers read by index: 0 oto_sub, 1 header
            ' ID, 2 sub ID, 3 date, 4 EmploGID, 5 ArName, 6 GovName, 7 amount, 8 remaining, 9
            ' GovSpendingCut, 10 memo, 11 cost center ID, 12 cost center name, 13 GovID. A NULL
            ' date is kept as its empty text rather than formatted.
            Dim ITEM() As String = {ds.Tables(0).Rows(i).Item("oto_sub").ToString,
                                    ds.Tables(0).Rows(i).Item("GovSpendingIDMain").ToString,
                                    ds.Tables(0).Rows(i).Item("GovSpendingIDSub").ToString,
                                    If(Not String.IsNullOrEmpty(ds.Tables(0).Rows(i).Item("GovSpendingDate").ToString), ds.Tables(0).Rows(i).Item("GovSpendingDate").ToShortDateString, ds.Tables(0).Rows(i).Item("GovSpendingDate").ToString),
                                    ds.Tables(0).Rows(i).Item("EmploGID").ToString,
                                    ds.Tables(0).Rows(i).Item("ArName").ToString,
                                    ds.Tables(0).Rows(i).Item("GovName").ToString,
                                    ds.Tables(0).Rows(i).Item("GovSpendingAmount").ToString,
                                   RemainAmt,
                                    ds.Tables(0).Rows(i).Item("GovSpendingCut").ToString,
                                    ds.Tables(0).Rows(i).Item("GovSpendingMemoSub").ToString,
                                    ds.Tables(0).Rows(i).Item("CostCenterID").ToString,
                                    ds.Tables(0).Rows(i).Item("CostCenterName").ToString,
                                    ds.Tables(0).Rows(i).Item("GovID").ToString}
            Dim LISTITE As New ListViewItem(ITEM)
            ' With Balance checked, only lines with something left to post are shown, so fully
            ' posted lines drop out.
            If Balance.Checked Then
                If RemainAmt > 0 Then
                    ListView1.Items.Add(LISTITE)
                End If
            Else
                ListView1.Items.Add(LISTITE)
            End If
            ListView1.EndUpdate()
            ' coo counts rows read, not rows shown. fill_BindsSpend, called next, rewrites it, and
            ' Button9_Click sets it last to the list count.
            coo.Text = i + 1
        Next
        fill_BindsSpend()
    End Sub
    ''' <summary>
    ''' Clears the selected line and header IDs, runs the search, and then overwrites coo with the
    ''' number of rows actually shown.
    ''' </summary>
    Private Sub Button9_Click(sender As Object, e As EventArgs) Handles Button9.Click
        S_oto_sub.Text = ""
        S_GovSpendingID.Text = ""

        fill_alle_Emplo()
        coo.Text = ListView1.Items.Count
    End Sub
    ''' <summary>
    ''' Copies the selected row's oto_sub, header ID and sub ID into the boxes that the edit, delete
    ''' and posting handlers check. Errors are ignored by On Error Resume Next.
    ''' </summary>
    Private Sub ListView1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListView1.SelectedIndexChanged
        On Error Resume Next
        If ListView1.SelectedItems.Count > 0 Then
            S_oto_sub.Text = ListView1.SelectedItems(0).Text
            S_GovSpendingID.Text = ListView1.SelectedItems(0).SubItems(1).Text
            S_GovSpendingIDSub.Text = ListView1.SelectedItems(0).SubItems(2).Text
        End If
    End Sub
    ''' <summary>
    ''' Copies columns of the selected ListView1 row into an EmploAttEit form by position and shows
    ''' it. An empty S_GovSpendingID is taken as no selection.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs)
        If String.IsNullOrEmpty(S_GovSpendingID.Text) Then
            Msgbox_f0("يرجى اختيار ملف للتعديل عليه ")
        Else
            Dim F As New EmploAttEit
            F.oto_ky.Text = ListView1.SelectedItems(0).Text
            F.Gid.Text = ListView1.SelectedItems(0).SubItems(1).Text
            F.TblKind.Text = ListView1.SelectedItems(0).SubItems(2).Text
            F.KindNumber.Text = ListView1.SelectedItems(0).SubItems(12).Text
            F.SpecialID.Text = ListView1.SelectedItems(0).SubItems(3).Text
            F.EndDate.Text = ListView1.SelectedItems(0).SubItems(8).Text
            F.Stu.Text = ListView1.SelectedItems(0).SubItems(9).Text
            F.Dayes.Text = ListView1.SelectedItems(0).SubItems(10).Text
            F.KindNumber.Text = ListView1.SelectedItems(0).SubItems(11).Text
            F.TblName.Text = ListView1.SelectedItems(0).SubItems(13).Text
            F.Show()
        End If
    End Sub

    ''' <summary>
    ''' Builds a DataTable from a ListView. It makes one column per header, named from that header's
    ''' Tag, then one row per item taking the SubItems text in column order. Rows are cleared first,
    ''' and On Error Resume Next skips any step that throws.
    ''' </summary>
    Public Shared Sub FromListView(ByVal table As DataTable, ByVal lvw As ListView)
        On Error Resume Next
        table.Clear()
        Dim ColumnCount As Integer = lvw.Columns.Count
        Dim RowCount As Integer = lvw.Items.Count
        For Each c As ColumnHeader In lvw.Columns
            table.Columns.Add(c.Tag)
        Next
        For Each l As ListViewItem In lvw.Items
            Dim CellValues(ColumnCount - 1) As Object
            Dim i As Integer = 0
            While i < ColumnCount
                CellValues(i) = l.SubItems(i).Text
                i += 1
            End While
            table.Rows.Add(CellValues)
        Next
    End Sub

    Private Sub Button6_Click(sender As Object, e As EventArgs)
    End Sub
    ''' <summary>
    ''' Builds an EmploAll_03 preview with the company heading fields and the signed-in user. It
    ''' clears any previous data source before binding to table1 of dsa, then binds each detail
    ''' label to a column, formatting EndDate as day/month/year.
    ''' </summary>
    Sub print_report()
        Dim report As New EmploAll_03
        report.GroupLogo.Image = DLookup2streem("GroupLogo", "Prop")
        report.GroupArName.Text = G_GroupArName
        report.GroupEnName.Text = G_GroupEnName
        report.GroupAdress.Text = G_GroupAdress
        report.user.Text = U_UserName
        report.DataAdapter = Nothing
        report.DataMember = Nothing
        report.DataSource = Nothing
        report.DataAdapter = da
        report.DataMember = "table1"
        report.DataSource = dsa
        Dim GID As New DevExpress.XtraReports.UI.XRBinding("Text", dsa, "table1.GID")
        report.GID.DataBindings.Add(GID)
        Dim ArNameBind As New DevExpress.XtraReports.UI.XRBinding("Text", dsa, "table1.ArName")
        report.ArName.DataBindings.Add(ArNameBind)
        Dim Enname As New DevExpress.XtraReports.UI.XRBinding("Text", dsa, "table1.EnName")
        report.EnName.DataBindings.Add(Enname)

        Dim Nationality As New DevExpress.XtraReports.UI.XRBinding("Text", dsa, "table1.Nationality")
        report.Nationality.DataBindings.Add(Nationality)

        Dim EOrgArName As New DevExpress.XtraReports.UI.XRBinding("Text", dsa, "table1.EOrgArName")
        report.EOrgArName.DataBindings.Add(EOrgArName)
        Dim EndDate As New DevExpress.XtraReports.UI.XRBinding("Text", dsa, "table1.EndDate", "{0:dd'/'MM'/'yyyy}")
        report.EndDate.DataBindings.Add(EndDate)
        Dim Steu As New DevExpress.XtraReports.UI.XRBinding("Text", dsa, "table1.Steu")
        report.Steu.DataBindings.Add(Steu)
        Dim Dayes As New DevExpress.XtraReports.UI.XRBinding("Text", dsa, "table1.Dayes")
        report.Dayes.DataBindings.Add(Dayes)

        report.ShowPreview()

    End Sub

    ''' <summary>
    ''' Sets the number of printed copies from c_print when printing starts.
    ''' </summary>
    Private Sub ReportOnStartPrint(sender As Object, e As DevExpress.XtraPrinting.PrintDocumentEventArgs)
        e.PrintDocument.PrinterSettings.Copies = c_print
    End Sub

    Private Sub Button12_Click(sender As Object, e As EventArgs) Handles Button12.Click
        S_PropGovName.Text = ""
    End Sub

    ''' <summary>
    ''' Toggles the sort direction between ascending (1) and descending (2); the new order applies
    ''' at the next search or postings refresh.
    ''' </summary>
    Private Sub atoz_Click_1(sender As Object, e As EventArgs) Handles atoz.Click
        If atoz.ImageIndex = 1 Then
            atoz.ImageIndex = 2
        ElseIf atoz.ImageIndex = 2 Then
            atoz.ImageIndex = 1
        End If
    End Sub

    ''' <summary>
    ''' Opens the account picker modally. On OK, columns 1 and 2 of its selected row become the cost
    ''' center ID and name, and the ID then drives the exact-match filter of the next search.
    ''' </summary>
    Private Sub Button16_Click(sender As Object, e As EventArgs) Handles Button16.Click
        Dim acounts_in As New acount_in
        acounts_in.s1.Focus()
        acounts_in.fill_all_acounts()
        acounts_in.s1.Focus()
        If acounts_in.ShowDialog() = Windows.Forms.DialogResult.OK Then
            S_CostCenterID.Text = acounts_in.ListView1.SelectedItems(0).SubItems(1).Text
            S_CostCenterName.Text = acounts_in.ListView1.SelectedItems(0).SubItems(2).Text

        End If
    End Sub


    ''' <summary>
    ''' Passes the box to ChekDateFildAndConvert when focus leaves; any error there is ignored so
    ''' focus can move on.
    ''' </summary>
    Private Sub DateFrom_Leave(sender As Object, e As EventArgs) Handles DateFrom.Leave
        On Error Resume Next
        ChekDateFildAndConvert(sender)
    End Sub

    Private Sub DateTo_Leave(sender As Object, e As EventArgs) Handles DateTo.Leave
        On Error Resume Next
        ChekDateFildAndConvert(sender)
    End Sub

    ''' <summary>
    ''' Writes the picked date as day/month/year text; fill_alle_Emplo later parses it with CDate
    ''' and resends it as month/day/year.
    ''' </summary>
    Private Sub DTP1_ValueChanged(sender As Object, e As EventArgs) Handles DTP1.ValueChanged
        DateFrom.Text = Format(CType(DTP1.Text, Date), "dd/MM/yyyy")
        ChekDateFildAndConvert(DateFrom)
    End Sub

    Private Sub DTP2_ValueChanged(sender As Object, e As EventArgs) Handles DTP2.ValueChanged
        DateTo.Text = Format(CType(DTP2.Text, Date), "dd/MM/yyyy")
        ChekDateFildAndConvert(DateTo)

    End Sub

    Private Sub Button11_Click(sender As Object, e As EventArgs) Handles Button11.Click
        S_CostCenterName.Text = ""
        S_CostCenterID.Text = ""
    End Sub

    ''' <summary>
    ''' After confirmation, posts one deduction per listed line for the chosen year and month into
    ''' EmploBindSpend. It requires a non-empty list and both S_Year and S_MonthID, the latter
    ''' filled from the month picker.
    ''' </summary>
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        If ListView1.Items.Count = 0 Then
            Msgbox_f0("لم يتم اختيار أي بيانات للتحميل")
            Exit Sub
        End If
        If String.IsNullOrEmpty(S_Year.Text) Or String.IsNullOrEmpty(S_MonthID.Text) Then
            Msgbox_f0("يجب اختيار شهر وسنة التحمل")
            Exit Sub
        End If
        Msgbox_30(" هل بالتأكيد تريد تحميل الرسوم عللى ملفات الموظفين ؟ .... هل أنت متأكد من هذا الإجراء")
        If msgbox_3.DialogResult = DialogResult.Yes Then
            For Each I As ListViewItem In ListView1.Items
                ' Only rows with a positive remaining balance, not yet posted for this year and
                ' month, are posted. The balances are the ones computed at the last search; the
                ' search runs again after this loop, so another click sees the new figures.
                Dim posted As New SqlCommand("SELECT COUNT(*) FROM EmploBindSpend WHERE GovSpendingIDSub=@GovSpendingIDSub and BindYear=@BindYear and BindMonth=@BindMonth", Conn)
                posted.Parameters.AddWithValue("@GovSpendingIDSub", I.SubItems(2).Text)
                posted.Parameters.AddWithValue("@BindYear", S_Year.Text)
                posted.Parameters.AddWithValue("@BindMonth", S_MonthID.Text)
                ' Conn is open only around ExecuteScalar, so it is closed again before
                ' maxid_EmploBindSpend and the insert open it.
                Conn.Open()
                Dim postedCount As Integer = posted.ExecuteScalar()
                Conn.Close()
                If Val(I.SubItems(8).Text) > 0 And postedCount = 0 Then
                    ' maxid_EmploBindSpend writes the next BindID into BindIDS, and the insert
                    ' reads it below, so this call must come before the parameters are set.
                    maxid_EmploBindSpend()
                    Dim STR_EmploBindSpend = "INSERT INTO EmploBindSpend (BindID, BindDate
                                                                            ,BindYear,BindMonth,GovSpendingIDMain,GovSpendingIDSub
                                                                            ,EmploGID,ArName
                                                                            ,CostCenterID,CostCenterName,GovID,GovName
                                                                            ,AmountSpnM,AmountCutD,BindMemo
                                                                            )values (@BindID,@BindDate
                                                                            ,@BindYear,@BindMonth,@GovSpendingIDMain,@GovSpendingIDSub
                                                                            ,@EmploGID,@ArName
                                                                            ,@CostCenterID,@CostCenterName,@GovID,@GovName
                                                                            ,@AmountSpnM,@AmountCutD,@BindMemo
                                                                            )"
                    Dim cmd3 = New SqlCommand(STR_EmploBindSpend, Conn)
                    Conn.Open()
                    ' Values are taken from the row by the column positions set in
                    ' fill_alle_Emplo, and the text is converted to the declared SQL types when
                    ' the command executes.
                    cmd3.Parameters.Add("@BindID", SqlDbType.Int).Value = BindIDS.Text
                    cmd3.Parameters.Add("@BindDate", SqlDbType.Date).Value = ServerDate
                    cmd3.Parameters.Add("@BindYear", SqlDbType.Int).Value = S_Year.Text
                    cmd3.Parameters.Add("@BindMonth", SqlDbType.Int).Value = S_MonthID.Text
                    cmd3.Parameters.Add("@GovSpendingIDMain", SqlDbType.Int).Value = I.SubItems(1).Text
                    cmd3.Parameters.Add("@GovSpendingIDSub", SqlDbType.Int).Value = I.SubItems(2).Text
                    cmd3.Parameters.Add("@EmploGID", SqlDbType.Int).Value = I.SubItems(4).Text
                    cmd3.Parameters.Add("@ArName", SqlDbType.NVarChar).Value = I.SubItems(5).Text
                    cmd3.Parameters.Add("@CostCenterID", SqlDbType.Int).Value = I.SubItems(11).Text
                    cmd3.Parameters.Add("@CostCenterName", SqlDbType.NVarChar).Value = I.SubItems(12).Text
                    cmd3.Parameters.Add("@GovID", SqlDbType.Int).Value = I.SubItems(13).Text
                    cmd3.Parameters.Add("@GovName", SqlDbType.NVarChar).Value = I.SubItems(6).Text
                    ' AmountSpnM is set to 0 for every row posted here.
                    cmd3.Parameters.Add("@AmountSpnM", SqlDbType.Decimal).Value = 0
                    ' AmountCutD is the smaller of the line's GovSpendingCut and what remains. A
                    ' cut of 400 with 250 remaining posts 250, and a cut of 100 with 250 remaining
                    ' posts 100, so a posting does not go past the amount remaining at the last
                    ' search.
                    If Val(I.SubItems(9).Text) > Val(I.SubItems(8).Text) Then
                        cmd3.Parameters.Add("@AmountCutD", SqlDbType.Decimal).Value = I.SubItems(8).Text
                    Else
                        cmd3.Parameters.Add("@AmountCutD", SqlDbType.Decimal).Value = I.SubItems(9).Text
                    End If
                    cmd3.Parameters.Add("@BindMemo", SqlDbType.NVarChar).Value = ""
                    cmd3.ExecuteNonQuery()
                    Conn.Close()
                End If
            Next
            ' Reruns the search so the remaining amounts and the postings list reflect the
            ' inserts.
            Button9.PerformClick()
        End If
    End Sub

    ''' <summary>
    ''' Reads the largest BindID, converted to INT, and puts that value plus one into BindIDS; with
    ''' no postings MAX is NULL and passes through NZ. On any error the connection is closed and
    ''' BindIDS keeps its previous text.
    ''' </summary>
    Sub maxid_EmploBindSpend()
        Try
            Dim str_get_max_BindID = "SELECT max(CONVERT(INT, BindID)) as BindID FROM EmploBindSpend "
            Dim com As New SqlCommand(str_get_max_BindID, Conn)
            Conn.Open()

            Dim dr As SqlDataReader = com.ExecuteReader
            dr.Read()
            BindIDS.Text = NZ(dr.Item("BindID")) + 1
            dr.Close()
            Conn.Close()
        Catch ex As Exception
            Conn.Close()
        End Try

    End Sub

    ''' <summary>
    ''' Opens GovSpending in edit mode as an MDI child. It then sets the shared query strings for
    ''' the selected header and its detail rows before asking the form to load them. The ID goes
    ''' through CInt, so only numeric text reaches the query text.
    ''' </summary>
    Private Sub Button2_Click_1(sender As Object, e As EventArgs)
        If String.IsNullOrEmpty(S_GovSpendingID.Text) Then
            Msgbox_f0("يرجى اختيار سند عليها ")
        Else
            Dim f As New GovSpending
            f.hala.Text = "edit"
            f.hala2.Text = "تعديل"
            f.MdiParent = g_mainform
            f.Show()
            Dim GovSpendingIDValue As Integer = CInt(S_GovSpendingID.Text)
            SQLstr_EmploGovSpendingMain = "SELECT * FROM EmploGovSpendingMain WHERE GovSpendingID='" & GovSpendingIDValue.ToString() & "'"
            SQLstr_EmploGrovSpendingSub = "SELECT * FROM EmploGrovSpendingSub WHERE GovSpendingIDMain ='" & GovSpendingIDValue.ToString() & "'"
            f.t_Open_EmploGovSpendingMain()
        End If
    End Sub

    ''' <summary>
    ''' Deletes the selected detail line by oto_sub after confirmation, and reruns the search only
    ''' when a row was removed.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs)

        If String.IsNullOrEmpty(S_oto_sub.Text) Then
            Msgbox_f0("يرجى اختيار عملية صرف ")
            Exit Sub
        End If
        Msgbox_30(" سوف يؤدي إلى بيان الصرف .... هل أنت متأكد من هذا الإجراء")
        If msgbox_3.DialogResult = DialogResult.Yes Then
            Try
                Dim STR As String
                Dim MND As New SqlDataAdapter(STR, Conn)
                Dim cmd As New SqlCommand
                cmd.Connection = Conn
                cmd.CommandType = CommandType.Text
                cmd.CommandText = "DELETE FROM EmploGrovSpendingSub WHERE oto_sub=@oto_sub"
                cmd.Parameters.AddWithValue("@oto_sub", S_oto_sub.Text)
                Conn.Open()
                Dim p As Integer = cmd.ExecuteNonQuery
                If p <> 0 Then
                    Conn.Close()
                    msgbox_save2n("تم حذف البيان الذي اخترته ")
                    Button9.PerformClick()
                End If
            Catch ex As Exception
                Msgbox_f0("حدث خطأ غير معروف أثناء تخزين البيانات يرجى التدقيق والمحاوله مره أخرى ")
                Conn.Close()
            End Try
        End If
    End Sub


    Private Sub Button13_Click(sender As Object, e As EventArgs) Handles Button13.Click
        S_Year.Text = ""
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        S_MonthName.Text = ""
        S_MonthID.Text = ""
    End Sub

    ''' <summary>
    ''' Keeps S_MonthID in step with the chosen month name by looking it up in propMonthes.
    ''' </summary>
    Private Sub S_MonthName_SelectedIndexChanged(sender As Object, e As EventArgs) Handles S_MonthName.SelectedIndexChanged
        S_MonthID.Text = ""
        On Error Resume Next
        ' A name with no match gives an empty ID, which Button3_Click then refuses. If the lookup
        ' throws, the ID cleared above stays empty and is refused the same way.
        S_MonthID.Text = Convert.ToString(ScalarWithParam("SELECT PropMonthID FROM propMonthes WHERE PropMonthName=@PropMonthName", "@PropMonthName", S_MonthName.Text))
    End Sub

    ''' <summary>
    ''' Runs a one-parameter query and returns the first column of the first row, or Nothing when no
    ''' row comes back. Conn must be closed on entry because Open is called here. Finally closes it
    ''' even when the query throws, and the exception still reaches the caller.
    ''' </summary>
    Private Function ScalarWithParam(ByVal sql As String, ByVal paramName As String, ByVal paramValue As Object) As Object
        Using com As New SqlCommand(sql, Conn)
            com.Parameters.AddWithValue(paramName, paramValue)
            Conn.Open()
            Try
                Return com.ExecuteScalar()
            Finally
                Conn.Close()
            End Try
        End Using
    End Function

    ''' <summary>
    ''' Refreshes only the postings list for the current year and month, without rerunning the line
    ''' search.
    ''' </summary>
    Private Sub Button1_Click_1(sender As Object, e As EventArgs) Handles Button1.Click
        fill_BindsSpend()
    End Sub
    ''' <summary>
    ''' Lists every EmploBindSpend posting for the selected year and month in ListBind, and coo ends
    ''' as the number of postings listed. ds2 is recreated on each call, so earlier results never
    ''' mix in.
    ''' </summary>
    Sub fill_BindsSpend()
        ListBind.Items.Clear()

        Dim Str$ = String.Empty
        Str = "SELECT *  FROM EmploBindSpend  "
        Str = Str & " WHERE BindYear =@BindYear and  BindMonth =@BindMonth"
        ' Uses the same atoz direction as the line search, here applied to BindDate.
        If atoz.ImageIndex = 2 Then
            Str = Str & "  ORDER BY BindDate DESC "
        ElseIf atoz.ImageIndex = 1 Then
            Str = Str & "  ORDER BY BindDate  "
        End If
        cmd2 = New SqlCommand(Str, Conn)
        cmd2.Parameters.AddWithValue("@BindYear", S_Year.Text)
        cmd2.Parameters.AddWithValue("@BindMonth", S_MonthID.Text)
        da2 = New SqlDataAdapter(cmd2)
        ds2 = New DataSet
        ds2.Clear()
        da2.Fill(ds2, "Table1")
        coo.Text = "0"
        For i = 0 To ds2.Tables(0).Rows.Count - 1
            ' Only slots 0 to 5 are filled; the item takes oto as its text and the rest as
            ' subitems.
            Dim ITEM(10) As String
            ITEM(0) = ds2.Tables(0).Rows(i).Item("oto").ToString
            ITEM(1) = ds2.Tables(0).Rows(i).Item("EmploGID").ToString
            ITEM(2) = ds2.Tables(0).Rows(i).Item("ArName").ToString
            ITEM(3) = ds2.Tables(0).Rows(i).Item("GovName").ToString
            ITEM(4) = ds2.Tables(0).Rows(i).Item("AmountCutD").ToString
            ITEM(5) = ds2.Tables(0).Rows(i).Item("BindMemo").ToString
            Dim LISTITE As New ListViewItem(ITEM)
            ListBind.Items.Add(LISTITE)
            ListBind.EndUpdate()
            coo.Text = i + 1
        Next
    End Sub
    ''' <summary>
    ''' Keeps the selected posting's oto for the delete button; deselecting leaves the last value in
    ''' place.
    ''' </summary>
    Private Sub ListBind_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListBind.SelectedIndexChanged
        If ListBind.SelectedItems.Count > 0 Then
            EmploBindSpend_oto.Text = ListBind.SelectedItems(0).Text
        End If
    End Sub

    ''' <summary>
    ''' Deletes the single posting whose oto is selected, after confirmation, then refreshes
    ''' ListBind. The remaining amounts in ListView1 change only at the next search.
    ''' </summary>
    Private Sub Button2_Click_2(sender As Object, e As EventArgs) Handles Button2.Click
        If String.IsNullOrEmpty(EmploBindSpend_oto.Text) Then
            Msgbox_f0("يرجى اختيار ملف عملية تحميل للحذف ")
            Exit Sub
        End If
        Msgbox_30(" سوف يؤدي إلى حذف بيانات التحميل المحدده في القائمة .... هل أنت متأكد من هذا الإجراء")
        If msgbox_3.DialogResult = DialogResult.Yes Then
            Try
                Dim STR As String
                Dim MND As New SqlDataAdapter(STR, Conn)
                Dim cmd As New SqlCommand
                cmd.Connection = Conn
                cmd.CommandType = CommandType.Text
                cmd.CommandText = "DELETE FROM EmploBindSpend WHERE oto=@oto"
                cmd.Parameters.AddWithValue("@oto", EmploBindSpend_oto.Text)
                Conn.Open()
                Dim p As Integer = cmd.ExecuteNonQuery
                Conn.Close()
                If p <> 0 Then
                    msgbox_save2n("تم حذف التحميل الذي اخترته بجميع ملحقاته")
                    fill_BindsSpend()
                End If
            Catch ex As Exception
                Msgbox_f0("حدث خطأ غير معروف أثناء تخزين البيانات يرجى التدقيق والمحاوله مره أخرى ")
                Conn.Close()
            End Try
        End If
    End Sub
End Class
