' Lists final-settlement records from EmploEndFinal, filtered by an edit-date range and by
' optional cost-center, employee and end-type IDs, then shows them in ListView1 and can preview
' them as a DevExpress report. fill_alle_Emplo fills the form-level ds and da, and print_report
' later binds to them, so the report shows whatever the last search returned. Selecting a row
' copies its oto and EndID into S_oto and S_EndID, which the edit and delete buttons read. Add,
' edit and delete each check the user's level and a permission flag first, and delete also removes
' the matching detail rows before it reruns the search.
Imports System.Data.SqlClient
Imports DevExpress.XtraReports.UI

Public Class AllEndFinal

    ''' <summary>
    ''' cmd, da and ds are rebuilt or refilled by fill_alle_Emplo and read by print_report, so they
    ''' hold the last search's command, adapter and rows.
    ''' </summary>
    Dim cmd As SqlCommand
    Dim da As SqlDataAdapter
    Dim ds As DataSet
    Dim CON As New ClassConvertNO
    Dim dsa As New DataSet
    Private Sub all_acounts_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Load replaces both data sets, so ds has no tables until the first search fills Table1.
        ds = New DataSet
        dsa = New DataSet
        ' Fills the end-type combo, given PropEndPolicy and its EndType column; choosing an entry
        ' later sets EndTtypeIDS through SelectedValueChanged.
        Mod2.ComboBoxData_non3(EndTtypeS, "PropEndPolicy", "EndType", "EndType")
    End Sub

    Private Sub Button10_Click(sender As Object, e As EventArgs) Handles Button10.Click
        Me.Close()
    End Sub

    Public Sub fill_alle_Emplo()
        ListView1.Items.Clear()
        ' An empty or partly filled mask stops the search here, before Conn.Open. The dates go to
        ' SQL as month-first strings.
        If Not IsDate(DateFrom.Text) Or Not IsDate(DateTo.Text) Then
            msgbox_f0("يرجى إدخال التاريخ بشكل صحيح ")
            Exit Sub
        End If
        Dim Sdfd As String = Format(CDate(DateFrom.Text), "MM/dd/yyyy")
        Dim Edfd As String = Format(CDate(DateTo.Text), "MM/dd/yyyy")
        Conn.Open()
        Try
            Dim sSelect As String = String.Empty
            sSelect = "SELECT * from EmploEndFinal  "
            sSelect &= " WHERE EndEditDate >=@DateFrom and  EndEditDate <=@DateTo"
            ' When a filter box is empty, the query takes the LIKE branch: the parameter is an
            ' empty string, so the pattern becomes '%%' and matches any non-null value in that
            ' column. When the box is filled, the query requires an exact match.
            If String.IsNullOrEmpty(S_CostCenterID.Text) Then
                sSelect &= " and PayrollCostCenterID like '%' + @CostCenterID + '%'"
            Else
                sSelect &= " and PayrollCostCenterID =@CostCenterID"
            End If
            If String.IsNullOrEmpty(EmploGIDS.Text) Then
                sSelect &= " and EmploGID like '%' + @EmploGID + '%'"
            Else
                sSelect &= " and EmploGID =@EmploGID"
            End If
            ' EndTtypeS_Leave puts "0" here when the combo is left empty, which switches this
            ' filter to the exact-match branch with the value 0 instead of the wildcard.
            If String.IsNullOrEmpty(EndTtypeIDS.Text) Then
                sSelect &= " and EndTtypeID like '%' + @EndTtypeID + '%'"
            Else
                sSelect &= " and EndTtypeID =@EndTtypeID"
            End If

            ' ImageIndex 2 sorts newest first and 1 oldest first; any other index adds no ORDER
            ' BY. For example, starting at 1, one click on atoz makes it 2, and the next search
            ' sorts descending.
            If atoz.ImageIndex = 2 Then
                sSelect &= "  ORDER BY EndEditDate DESC "
            ElseIf atoz.ImageIndex = 1 Then
                sSelect &= "  ORDER BY EndEditDate  "
            End If
            ' All five values are bound as parameters, and the date bounds are passed as text
            ' rather than as dates.
            cmd = New SqlCommand(sSelect, Conn)
            cmd.Parameters.AddWithValue("@DateFrom", Sdfd)
            cmd.Parameters.AddWithValue("@DateTo", Edfd)
            cmd.Parameters.AddWithValue("@CostCenterID", S_CostCenterID.Text)
            cmd.Parameters.AddWithValue("@EmploGID", EmploGIDS.Text)
            cmd.Parameters.AddWithValue("@EndTtypeID", EndTtypeIDS.Text)
            da = New SqlDataAdapter(cmd)

            ' Clear empties the rows but keeps the table, so Fill refills the same Table1, and
            ' ds.Tables(0) below is that table.
            ds.Clear()
            da.Fill(ds, "Table1")

            Dim i As Integer = 0
            For i = 0 To ds.Tables(0).Rows.Count - 1 Step 1
                ' Only indices 0 to 10 are filled, in ListView column order, with oto first and
                ' EndID second as ListView1_SelectedIndexChanged expects.
                Dim strarr(0 To 13) As String
                strarr(0) = ds.Tables(0).Rows(i).Item("oto").ToString()
                strarr(1) = ds.Tables(0).Rows(i).Item("EndID").ToString()
                strarr(2) = ds.Tables(0).Rows(i).Item("EndTtype").ToString()

                ' A null date converts to an empty string and is shown blank; otherwise the value
                ' is late-bound to ToShortDateString and follows the current culture's short date.
                If String.IsNullOrEmpty(ds.Tables(0).Rows(i).Item("EndEditDate").ToString()) = False Then
                    strarr(3) = ds.Tables(0).Rows(i).Item("EndEditDate").ToShortDateString()
                Else
                    strarr(3) = ds.Tables(0).Rows(i).Item("EndEditDate").ToString()
                End If
                If String.IsNullOrEmpty(ds.Tables(0).Rows(i).Item("EndTargetDate").ToString()) = False Then
                    strarr(4) = ds.Tables(0).Rows(i).Item("EndTargetDate").ToShortDateString()
                Else
                    strarr(4) = ds.Tables(0).Rows(i).Item("EndTargetDate").ToString()
                End If
                strarr(5) = ds.Tables(0).Rows(i).Item("EmploGID").ToString()
                strarr(6) = ds.Tables(0).Rows(i).Item("ArName").ToString()
                strarr(7) = ds.Tables(0).Rows(i).Item("PayrollCostCenterID").ToString()
                strarr(8) = ds.Tables(0).Rows(i).Item("PayrollCostCenterName").ToString()
                strarr(9) = ds.Tables(0).Rows(i).Item("FinalEndNet").ToString()

                strarr(10) = ds.Tables(0).Rows(i).Item("FinalEndMemo").ToString()


                Dim lvitem = New ListViewItem(strarr)
                ListView1.Items.Add(lvitem)
                ListView1.EndUpdate()
                ' The counter shows the running row number; with three rows it goes 1, 2, 3, and
                ' with none it is left unchanged here.
                coo.Text = i + 1
            Next
        Finally
            Conn.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Clearing the selection keys first means edit and delete need a fresh pick after every
    ''' search.
    ''' </summary>
    Private Sub Button9_Click(sender As Object, e As EventArgs) Handles Button9.Click
        S_oto.Text = ""
        S_EndID.Text = ""

        fill_alle_Emplo()
        ' Overwrites coo with the list count, so an empty result shows 0.
        coo.Text = ListView1.Items.Count
    End Sub

    Private Sub ListView1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListView1.SelectedIndexChanged
        ' Errors in here are skipped silently. The first selected row supplies oto from column 0
        ' and EndID from column 1.
        On Error Resume Next
        If ListView1.SelectedItems.Count > 0 Then

            S_oto.Text = ListView1.SelectedItems.Item(0).Text

            S_EndID.Text = ListView1.SelectedItems.Item(0).SubItems(1).Text

        End If

    End Sub
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        If String.IsNullOrEmpty(S_EndID.Text) Then

            msgbox_f0("يرجى اختيار ملف للتعديل عليه ")
            Exit Sub
        End If

        Dim mf As New EmploAttEit


        mf.oto_ky.Text = Me.ListView1.SelectedItems(0).Text()
        mf.Gid.Text = Me.ListView1.SelectedItems(0).SubItems(1).Text
        mf.TblKind.Text = Me.ListView1.SelectedItems(0).SubItems(2).Text
        mf.KindNumber.Text = Me.ListView1.SelectedItems(0).SubItems(12).Text
        mf.SpecialID.Text = Me.ListView1.SelectedItems(0).SubItems(3).Text

        mf.EndDate.Text = Me.ListView1.SelectedItems(0).SubItems(8).Text
        mf.Stu.Text = Me.ListView1.SelectedItems(0).SubItems(9).Text
        mf.Dayes.Text = Me.ListView1.SelectedItems(0).SubItems(10).Text
        mf.KindNumber.Text = Me.ListView1.SelectedItems(0).SubItems(11).Text
        mf.TblName.Text = Me.ListView1.SelectedItems(0).SubItems(13).Text

        mf.Show()


    End Sub
    ''' <summary>
    ''' Builds one DataTable column per ListView column, named from each header's Tag, then copies
    ''' every row's sub-item texts in column order. With On Error Resume Next, a failing step is
    ''' skipped and execution goes on, so a missing sub-item leaves that cell as Nothing.
    ''' </summary>
    Public Shared Sub FromListView(ByVal table As DataTable,
                                        ByVal lvw As ListView)
        On Error Resume Next
        table.Clear()
        Dim i As Integer
        Dim n_columns As Integer = lvw.Columns.Count
        For Each column_header As ColumnHeader In lvw.Columns
            table.Columns.Add(column_header.Tag)
        Next

        For Each lvi As ListViewItem In lvw.Items
            Dim item_data(0 To n_columns - 1) As Object
            For i = 0 To n_columns - 1
                item_data(i) = lvi.SubItems(i).Text
            Next
            table.Rows.Add(item_data)
        Next
    End Sub

    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        print_report()
    End Sub

    ''' <summary>
    ''' Binds the report to ds and its table1 from the last search, with the adapter set to da; the
    ''' Nothing assignments first clear any earlier binding. Both date fields are bound with a
    ''' day/month/year format, unlike the month-first strings used in the query.
    ''' </summary>
    Public Sub print_report()
        Dim RPT As New EmploAllFinalEnd
        RPT.GroupLogo.Image = DLookup2streem("GroupLogo", "Prop")
        RPT.GroupArName.Text = G_GroupArName
        RPT.GroupEnName.Text = G_GroupEnName
        RPT.GroupAdress.Text = G_GroupAdress
        RPT.user.Text = U_UserName
        RPT.DataAdapter = Nothing
        RPT.DataMember = Nothing
        RPT.DataSource = Nothing
        RPT.DataAdapter = da
        RPT.DataMember = "table1"
        RPT.DataSource = ds
        Dim binding1 As New DevExpress.XtraReports.UI.XRBinding("Text", ds, "table1.EmploGID")
        RPT.EmploGID.DataBindings.Add(binding1)

        Dim binding2 As New DevExpress.XtraReports.UI.XRBinding("Text", ds, "table1.ArName")
        RPT.ArName.DataBindings.Add(binding2)

        Dim binding4 As New DevExpress.XtraReports.UI.XRBinding("Text", ds, "table1.EndEditDate", "{0:dd'/'MM'/'yyyy}")
        RPT.EndEditDate.DataBindings.Add(binding4)
        Dim binding6 As New DevExpress.XtraReports.UI.XRBinding("Text", ds, "table1.EndTargetDate", "{0:dd'/'MM'/'yyyy}")
        RPT.EndTargetDate.DataBindings.Add(binding6)

        Dim binding8 As New DevExpress.XtraReports.UI.XRBinding("Text", ds, "table1.PayrollCostCenterName")
        RPT.PayrollCostCenterName.DataBindings.Add(binding8)

        Dim binding14 As New DevExpress.XtraReports.UI.XRBinding("Text", ds, "table1.EndVacationAmount")
        RPT.EndVacationAmount.DataBindings.Add(binding14)
        Dim binding15 As New DevExpress.XtraReports.UI.XRBinding("Text", ds, "table1.EndAmount")
        RPT.EndAmount.DataBindings.Add(binding15)
        Dim binding16 As New DevExpress.XtraReports.UI.XRBinding("Text", ds, "table1.TicketTotal")
        RPT.TicketTotal.DataBindings.Add(binding16)
        Dim binding17 As New DevExpress.XtraReports.UI.XRBinding("Text", ds, "table1.PayrollNet")
        RPT.PayrollNet.DataBindings.Add(binding17)
        Dim binding18 As New DevExpress.XtraReports.UI.XRBinding("Text", ds, "table1.BindAmount")
        RPT.BindAmount.DataBindings.Add(binding18)
        Dim binding19 As New DevExpress.XtraReports.UI.XRBinding("Text", ds, "table1.PaymentHousingCut")
        RPT.PaymentHousingCut.DataBindings.Add(binding19)
        Dim binding20 As New DevExpress.XtraReports.UI.XRBinding("Text", ds, "table1.SpendCut")
        RPT.SpendCut.DataBindings.Add(binding20)
        Dim binding21 As New DevExpress.XtraReports.UI.XRBinding("Text", ds, "table1.OtherCuts")
        RPT.OtherCuts.DataBindings.Add(binding21)
        Dim binding22 As New DevExpress.XtraReports.UI.XRBinding("Text", ds, "table1.OtherAdds")
        RPT.OtherAdds.DataBindings.Add(binding22)
        Dim binding23 As New DevExpress.XtraReports.UI.XRBinding("Text", ds, "table1.FinalEndNet")
        RPT.FinalEndNet.DataBindings.Add(binding23)

        RPT.ShowPreview()
    End Sub
    ''' <summary>
    ''' Sets the print copy count from c_print when printing starts.
    ''' </summary>
    Private Sub ReportOnStartPrint(ByVal sender As Object, ByVal e As DevExpress.XtraPrinting.PrintDocumentEventArgs)
        e.PrintDocument.PrinterSettings.Copies = c_print
    End Sub

    Private Sub atoz_Click_1(sender As Object, e As EventArgs) Handles atoz.Click
        ' Toggles only between 1 and 2; any other index is left as it is, so the sort choice then
        ' stays fixed.
        If atoz.ImageIndex = 1 Then
            atoz.ImageIndex = 2
        ElseIf atoz.ImageIndex = 2 Then
            atoz.ImageIndex = 1
        End If
    End Sub

    Private Sub Button16_Click(sender As Object, e As EventArgs) Handles Button16.Click
        ' Fills the account picker before showing it modally. On OK, columns 1 and 2 of the
        ' selected row become the cost-center ID and name used by the search.
        Dim mf As New acount_in
        mf.s1.Focus()
        mf.fill_all_acounts()
        mf.s1.Focus()

        Dim res As DialogResult
        res = mf.ShowDialog()
        If res = System.Windows.Forms.DialogResult.OK Then
            Me.S_CostCenterID.Text = mf.ListView1.SelectedItems(0).SubItems(1).Text
            S_CostCenterName.Text = mf.ListView1.SelectedItems(0).SubItems(2).Text
        End If
    End Sub

    Private Sub DateFrom_Leave(sender As Object, e As EventArgs) Handles DateFrom.Leave
        ' Errors from the check are ignored, so leaving the box never raises.
        On Error Resume Next
        ChekDateFildAndConvert(DirectCast(sender, MaskedTextBox))
    End Sub
    Private Sub DateTo_Leave(sender As Object, e As EventArgs) Handles DateTo.Leave
        On Error Resume Next
        ChekDateFildAndConvert(DirectCast(sender, MaskedTextBox))
    End Sub
    Private Sub DTP1_ValueChanged(sender As Object, e As EventArgs) Handles DTP1.ValueChanged
        ' The picker value is written into the mask as day-first text, then runs through the same
        ' check the Leave handlers use.
        DateFrom.Text = Format(CDate(DTP1.Text), "dd/MM/yyyy")
        ChekDateFildAndConvert(DateFrom)
    End Sub

    Private Sub DTP2_ValueChanged(sender As Object, e As EventArgs) Handles DTP2.ValueChanged
        DateTo.Text = Format(CDate(DTP2.Text), "dd/MM/yyyy")
        ChekDateFildAndConvert(DateTo)
    End Sub

    Private Sub Button11_Click(sender As Object, e As EventArgs) Handles Button11.Click
        S_CostCenterName.Text = ""
        S_CostCenterID.Text = ""
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' Blocks adding when U_ULevel equals this value and U_FinalEndAdd is False; any other
        ' level passes regardless of the flag.
        If U_ULevel = "مستخدم" And U_FinalEndAdd = False Then
            msgbox_f0("عفوا يا سيد : " & My.Settings.user_in & "  ليس لديك صلاحية")
            Exit Sub
        End If
        Dim mf As New EmploEndFinal


        ' The new record is stamped with ServerDate, marked "new" in hala, and given its next
        ' EndID and sequence before it is shown.
        mf.EndEditDate.Text = ServerDate

        mf.hala.Text = "new"
        mf.hala2.Text = "جديد"
        mf.MdiParent = g_mainform
        mf.maxid_EndID()
        mf.maxid_EndEmploSeq()

        mf.Show()
    End Sub
    Private Sub Button2_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Same rule as add, using U_FinalEndEdit.
        If U_ULevel = "مستخدم" And U_FinalEndEdit = False Then
            msgbox_f0("عفوا يا سيد : " & My.Settings.user_in & "  ليس لديك صلاحية")
            Exit Sub
        End If
        If String.IsNullOrEmpty(S_EndID.Text) Then
            msgbox_f0("يرجى اختيار تصفية عليها ")
            Exit Sub
        End If

        ' Edit mode shows the form first and then locks it with lok_docs. Only after that does it
        ' place the query for the selected oto in SQLstr_EndFinal and call t_Open_EndFinal.
        Dim mf As New EmploEndFinal
        mf.hala.Text = "edit"
        mf.hala2.Text = "تعديل"
        mf.MdiParent = g_mainform
        mf.Show()

        mf.lok_docs()

        SQLstr_EndFinal = "SELECT * FROM EmploEndFinal WHERE oto='" & S_oto.Text & "'"
        mf.t_Open_EndFinal()

    End Sub
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Delete needs U_FinalEndDell under the same rule, plus a selected oto.
        If U_ULevel = "مستخدم" And U_FinalEndDell = False Then
            msgbox_f0("عفوا يا سيد : " & My.Settings.user_in & "  ليس لديك صلاحية")
            Exit Sub
        End If
        If String.IsNullOrEmpty(S_oto.Text) Then
            msgbox_f0("يرجى اختيار عملية صرف ")
            Exit Sub
        End If

        msgbox_30(" سوف يؤدي إلى حذف التصفية الحالية .... هل أنت متأكد من هذا الإجراء")

        ' Only a Yes on the confirmation box proceeds; any other answer leaves without touching
        ' the database.
        If msgbox_3.DialogResult = System.Windows.Forms.DialogResult.Yes Then

            Try
                Dim SqlCommand As String
                Dim da = New SqlDataAdapter(SqlCommand, Conn)
                Dim cmd2 As SqlCommand
                cmd2 = New SqlCommand
                cmd2.Connection = Conn
                cmd2.CommandType = CommandType.Text
                cmd2.CommandText = "DELETE FROM EmploEndFinal WHERE oto=@oto"
                cmd2.Parameters.AddWithValue("@oto", S_oto.Text)
                Conn.Open()
                Dim d As Integer
                ' ExecuteNonQuery returns the number of deleted rows. Any non-zero count counts as
                ' success; zero just closes the connection with no message.
                d = cmd2.ExecuteNonQuery
                If d Then
                    ' The connection is closed before dell_desc because that method opens Conn
                    ' again, and SqlConnection.Open throws on an open connection. dell_desc must
                    ' also run before Button9.PerformClick, because the search click clears the
                    ' S_EndID that dell_desc reads.
                    Conn.Close()
                    msgbox_save2n("تم حذف البيان الذي اخترته ")
                    dell_desc()
                    Button9.PerformClick()


                Else
                    Conn.Close()
                End If
            Catch ex As Exception
                ' Any failure in the delete shows the message and closes Conn, so a later search
                ' can open it again.
                msgbox_f0("حدث خطأ غير معروف أثناء تخزين البيانات يرجى التدقيق والمحاوله مره أخرى ")
                Conn.Close()
                Exit Sub
            End Try

        Else
            Exit Sub
        End If
    End Sub
    ''' <summary>
    ''' This removes the detail rows for the EndID in S_EndID. Any failure shows a message and closes the connection.
    ''' </summary>
    Public Sub dell_desc()
        Try
            Dim SqlCommand As String
            Dim da = New SqlDataAdapter(SqlCommand, Conn)
            Dim cmd2 As SqlCommand
            cmd2 = New SqlCommand
            cmd2.Connection = Conn
            cmd2.CommandType = CommandType.Text
            cmd2.CommandText = "DELETE FROM EmploEndFinalDessc WHERE EndID=@EndID"
            cmd2.Parameters.AddWithValue("@EndID", S_EndID.Text)
            ' Conn must be closed on entry, because Open on an already open SqlConnection throws
            ' and lands in the Catch.
            Conn.Open()
            Dim d As Integer
            ' The affected-row count is not checked, so deleting zero detail rows goes unreported.
            d = cmd2.ExecuteNonQuery
            Conn.Close()
        Catch ex As Exception
            msgbox_f0("حدث خطأ غير معروف أثناء تخزين البيانات يرجى التدقيق والمحاوله مره أخرى ")
            Conn.Close()
            Exit Sub
        End Try
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        ' Uses the default EmploIN_in instance, filled before it is shown modally. On OK, columns
        ' 1 and 2 give the employee ID and display name.
        EmploIN_in.s1.Focus()
        EmploIN_in.fill_all_Emplos()
        EmploIN_in.s1.Focus()

        Dim res As DialogResult
        res = EmploIN_in.ShowDialog()
        If res = System.Windows.Forms.DialogResult.OK Then
            EmploGIDS.Text = EmploIN_in.ListView1.SelectedItems(0).SubItems(1).Text
            ArNameS.Text = EmploIN_in.ListView1.SelectedItems(0).SubItems(2).Text

        End If
    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        ' Clearing both boxes puts the employee filter back on the wildcard branch.
        ArNameS.Text = ""
        EmploGIDS.Text = ""
    End Sub

    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        ' An empty EndTtypeIDS sends the end-type filter back to the wildcard branch until
        ' EndTtypeS_Leave next sets it to 0.
        EndTtypeS.Text = ""
        EndTtypeIDS.Text = ""
    End Sub

    Private Sub EndTtypeS_Leave(sender As Object, e As EventArgs) Handles EndTtypeS.Leave
        If String.IsNullOrEmpty(EndTtypeS.Text) Then
            EndTtypeIDS.Text = "0"
        End If
    End Sub

    Private Sub EndTtypeS_SelectedValueChanged(sender As Object, e As EventArgs) Handles EndTtypeS.SelectedValueChanged
        ' Looks up the id of the chosen end type in PropEndPolicy by its EndType text, doubling
        ' single quotes so the text stays one SQL literal. The result passes through NZ into
        ' EndTtypeIDS.
        EndTtypeIDS.Text = NZ(DLookup("id", "PropEndPolicy", " EndType='" & Replace(EndTtypeS.Text, "'", "''") & "'"))
    End Sub
End Class
