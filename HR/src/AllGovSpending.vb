' Searches government-spending lines by date range and optional filters, lists them, and drives
' adding, editing, deleting and printing them. The search button clears the current selection and
' runs fill_alle_Emplo, which builds a parameterised join of the main and sub tables, fills ds and
' writes one list row per result. Selecting a row copies its sub-row key and main ID into two
' fields that the edit and delete buttons read. Printing copies the visible list into dsa and
' binds it to a report. The add, edit and delete buttons check permissions before any form opens
' or any row is deleted.
Imports System.Data.SqlClient
Imports DevExpress.XtraReports.UI
Imports DevExpress.Export
Imports DevExpress.XtraGrid

Public Class AllGovSpending
    Dim cmd As SqlCommand
    ''' <summary>
    ''' Kept after each search so print_report can hand the same adapter to the report.
    ''' </summary>
    Dim da As SqlDataAdapter
    ''' <summary>
    ''' Holds the search result; it is cleared and refilled on every search, so its first table is
    ''' always the latest query.
    ''' </summary>
    Dim ds As DataSet
    Dim CON As New ClassConvertNO
    ''' <summary>
    ''' Holds only the table built from the list for printing; its tables are replaced on each
    ''' print.
    ''' </summary>
    Dim dsa As New DataSet


    Private Sub all_acounts_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load

        ds = New DataSet
        dsa = New DataSet
        ' Fills the government-name filter from the distinct PropGovName values in
        ' PropGovSpending.
        ComboBoxData_non3(S_PropGovName, "PropGovSpending", "PropGovName", "PropGovName")

    End Sub

    Private Sub Button10_Click(sender As Object, e As EventArgs) Handles Button10.Click
        Me.Close()
    End Sub

    Sub fill_alle_Emplo()
        Me.ListView1.Items.Clear()
        Dim DT3 As String
        ' CDate parses the masked text in the current culture and the result is re-sent as
        ' MM/dd/yyyy. An empty or partly filled mask stops the search here, before the connection is opened.
        If Not IsDate(DateFrom.Text) Or Not IsDate(DateTo.Text) Then
            msgbox_f0("يرجى إدخال التاريخ بشكل صحيح ")
            Exit Sub
        End If
        DT3 = Format(CDate(DateFrom.Text), "MM/dd/yyyy")
        Dim DT4 As String
        DT4 = Format(CDate(DateTo.Text), "MM/dd/yyyy")
        Conn.Open()
        Try

            Dim WhereClause As String = String.Empty
            ' Each filter is added either as a LIKE with the value wrapped in % or as an exact
            ' match. An empty box gives LIKE '%%', which matches any non-null value, so rows with
            ' NULL in that column still drop out.
            WhereClause = "SELECT EmploGovSpendingMain.*, EmploGrovSpendingSub.* FROM EmploGovSpendingMain "
            WhereClause &= " INNER Join EmploGrovSpendingSub ON EmploGovSpendingMain.GovSpendingID = EmploGrovSpendingSub.GovSpendingIDMain "
            WhereClause &= " WHERE GovSpendingDate >=@DT3 and  GovSpendingDate <=@DT4"
            ' A filled employee ID is matched exactly, so entering 12 does not also return 123.
            If String.IsNullOrEmpty(S_GID.Text) Then
                WhereClause &= " and EmploGID like '%' + @EmploGID + '%'"
            Else
                WhereClause &= " and EmploGID =@EmploGID"
            End If

            ' The Arabic name is always a partial match: typing part of a name returns every name
            ' that contains it.
            WhereClause &= " and ArName like '%' + @ArName + '%'"
            If String.IsNullOrEmpty(S_PropGovName.Text) Then
                WhereClause &= " and GovName like '%' + @GovName + '%'"
            Else
                WhereClause &= " and GovName =@GovName"
            End If

            If String.IsNullOrEmpty(S_CostCenterID.Text) Then
                WhereClause &= " and CostCenterID like '%' + @CostCenterID + '%'"
            Else
                WhereClause &= " and CostCenterID =@CostCenterID"
            End If

            ' Index 2 sorts newest first and index 1 oldest first. Any other index adds no ORDER
            ' BY, so the row order is left to the server.
            If atoz.ImageIndex = 2 Then
                WhereClause &= "  ORDER BY GovSpendingDate DESC "
            ElseIf atoz.ImageIndex = 1 Then
                WhereClause &= "  ORDER BY GovSpendingDate  "

            End If

            cmd = New SqlCommand(WhereClause, Conn)
            ' The dates are sent as MM/dd/yyyy strings and compared as such against
            ' GovSpendingDate. Both ends of the range are inclusive.
            cmd.Parameters.AddWithValue("@DT3", DT3)
            cmd.Parameters.AddWithValue("@DT4", DT4)
            cmd.Parameters.AddWithValue("@EmploGID", S_GID.Text)
            cmd.Parameters.AddWithValue("@ArName", S_ArName.Text)
            cmd.Parameters.AddWithValue("@GovName", S_PropGovName.Text)
            cmd.Parameters.AddWithValue("@CostCenterID", S_CostCenterID.Text)
            da = New SqlDataAdapter(cmd)
            ds.Clear()
            da.Fill(ds, "Table1")

            Dim i As Integer = 0
            For i = 0 To ds.Tables(0).Rows.Count - 1

                ' Only slots 0 to 8 are filled; the rest stay Nothing, and the ListViewItem takes
                ' the array as its subitems.
                Dim s(13) As String
                ' Column 0 holds the sub-row key and column 1 the main document ID.
                ' ListView1_SelectedIndexChanged reads these two columns by position.
                s(0) = ds.Tables(0).Rows(i).Item("oto_sub").ToString
                s(1) = ds.Tables(0).Rows(i).Item("GovSpendingIDMain").ToString
                ' A DBNull date gives an empty string, so only real dates reach the late-bound
                ' ToShortDateString call, which fails on DBNull.
                If Not String.IsNullOrEmpty(ds.Tables(0).Rows(i).Item("GovSpendingDate").ToString) Then
                    s(2) = ds.Tables(0).Rows(i).Item("GovSpendingDate").ToShortDateString
                Else
                    s(2) = ds.Tables(0).Rows(i).Item("GovSpendingDate").ToString
                End If
                s(3) = ds.Tables(0).Rows(i).Item("EmploGID").ToString
                s(4) = ds.Tables(0).Rows(i).Item("ArName").ToString
                s(5) = ds.Tables(0).Rows(i).Item("GovName").ToString
                s(6) = ds.Tables(0).Rows(i).Item("GovSpendingAmount").ToString
                s(7) = ds.Tables(0).Rows(i).Item("GovSpendingCut").ToString
                s(8) = ds.Tables(0).Rows(i).Item("GovSpendingMemoSub").ToString


                Dim lvi As New ListViewItem(s)
                Me.ListView1.Items.Add(lvi)
                Me.ListView1.EndUpdate()
                ' Shows a running row count; Button9_Click overwrites it with the final item
                ' count.
                coo.Text = i + 1

            Next
        Finally
            ' The connection is closed even if the query or list filling throws, so the next
            ' search can open it again.
            Conn.Close()
        End Try
    End Sub


    Private Sub Button9_Click(sender As Object, e As EventArgs) Handles Button9.Click
        ' Clears the selection first, so after a new search, edit and delete need a fresh pick
        ' rather than acting on a row that may have gone.
        S_oto_sub.Text = ""
        S_GovSpendingID.Text = ""
        fill_alle_Emplo()
        coo.Text = ListView1.Items.Count

    End Sub

    Private Sub ListView1_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles ListView1.SelectedIndexChanged
        ' Any error while reading the selected row is skipped, leaving the two fields as they
        ' were.
        On Error Resume Next
        If ListView1.SelectedItems.Count > 0 Then
            S_oto_sub.Text = ListView1.SelectedItems(0).Text
            S_GovSpendingID.Text = ListView1.SelectedItems(0).SubItems(1).Text
        End If
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs)
        If String.IsNullOrEmpty(S_GovSpendingID.Text) Then
            msgbox_f0("يرجى اختيار ملف للتعديل عليه ")
        Else

            Dim serchfrm As New EmploAttEit
            serchfrm.oto_ky.Text = ListView1.SelectedItems(0).Text
            serchfrm.Gid.Text = ListView1.SelectedItems(0).SubItems(1).Text
            serchfrm.TblKind.Text = ListView1.SelectedItems(0).SubItems(2).Text
            serchfrm.KindNumber.Text = ListView1.SelectedItems(0).SubItems(12).Text
            serchfrm.SpecialID.Text = ListView1.SelectedItems(0).SubItems(3).Text
            serchfrm.EndDate.Text = ListView1.SelectedItems(0).SubItems(8).Text
            serchfrm.Stu.Text = ListView1.SelectedItems(0).SubItems(9).Text
            serchfrm.Dayes.Text = ListView1.SelectedItems(0).SubItems(10).Text
            serchfrm.KindNumber.Text = ListView1.SelectedItems(0).SubItems(11).Text
            serchfrm.TblName.Text = ListView1.SelectedItems(0).SubItems(13).Text
            serchfrm.Show()
        End If
    End Sub
    ''' <summary>
    ''' Builds a DataTable whose columns are named from each list column's Tag and whose rows copy
    ''' the subitem texts in column order. With On Error Resume Next, a failing column or row is
    ''' skipped and the copy goes on.
    ''' </summary>
    Public Shared Sub FromListView(table As DataTable, lvw As ListView)
        On Error Resume Next
        table.Clear()

        Dim count As Integer = lvw.Columns.Count
        For i = 0 To lvw.Columns.Count - 1
            With lvw.Columns(i)
                table.Columns.Add(.Tag)
            End With
        Next

        For Each item As ListViewItem In lvw.Items
            Dim t(count - 1) As Object
            For s = 0 To count - 1
                t(s) = item.SubItems(s).Text
            Next
            table.Rows.Add(t)
        Next
    End Sub
    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        Dim p_dsa As New DataTable
        FromListView(p_dsa, ListView1)
        ' A DataTable added with an empty name gets the default name Table1. DataMember "table1"
        ' and the binding paths below find it, because table-name lookup in a DataSet ignores
        ' case.
        dsa.Tables.Clear()
        dsa.Tables.Add(p_dsa)
        print_report()
    End Sub
    Sub print_report()
        Dim rp2 As New EmploAll_03
        ' The logo is read from Prop.GroupLogo through DLookup2streem and cast to Image.
        rp2.GroupLogo.Image = CType(DLookup2streem("GroupLogo", "Prop"), Image)

        rp2.GroupArName.Text = G_GroupArName

        rp2.GroupEnName.Text = G_GroupEnName


        rp2.GroupAdress.Text = G_GroupAdress

        rp2.user.Text = U_UserName

        'set the report datasource
        rp2.DataAdapter = Nothing
        ' The data properties are reset before being set again, so no binding from an earlier
        ' value is left behind.
        rp2.DataMember = Nothing
        rp2.DataSource = Nothing

        rp2.DataAdapter = da
        rp2.DataMember = "table1"
        rp2.DataSource = dsa

        Dim brGID As New XRBinding("Text", dsa, "table1.GID")
        rp2.GID.DataBindings.Add(brGID)
        Dim brArName As New XRBinding("Text", dsa, "table1.ArName")
        rp2.ArName.DataBindings.Add(brArName)
        Dim brEnName As New XRBinding("Text", dsa, "table1.EnName")
        rp2.EnName.DataBindings.Add(brEnName)
        Dim brNationality As New XRBinding("Text", dsa, "table1.Nationality")
        rp2.Nationality.DataBindings.Add(brNationality)
        Dim brEOrgArName As New XRBinding("Text", dsa, "table1.EOrgArName")
        rp2.EOrgArName.DataBindings.Add(brEOrgArName)
        ' Formats the bound end date as day/month/year in the report.
        Dim brEndDate As New XRBinding("Text", dsa, "table1.EndDate", "{0:dd'/'MM'/'yyyy}")
        rp2.EndDate.DataBindings.Add(brEndDate)
        Dim brSteu As New XRBinding("Text", dsa, "table1.Steu")
        rp2.Steu.DataBindings.Add(brSteu)
        Dim brDayes As New XRBinding("Text", dsa, "table1.Dayes")
        rp2.Dayes.DataBindings.Add(brDayes)

        'show the report to the user
        rp2.ShowPreview()

    End Sub

    Private Sub ReportOnStartPrint(ByVal sender As Object, ByVal e As DevExpress.XtraPrinting.PrintDocumentEventArgs)
        ' Sets the number of printed copies for the job from c_print.
        e.PrintDocument.PrinterSettings.Copies = c_print
    End Sub

    Private Sub Button12_Click(sender As Object, e As EventArgs) Handles Button12.Click
        S_PropGovName.Text = ""

    End Sub


    Private Sub atoz_Click_1(sender As Object, e As EventArgs) Handles atoz.Click
        ' Toggles the sort direction between the two indexes that fill_alle_Emplo reads; any other
        ' index is left unchanged.
        If atoz.ImageIndex = 1 Then
            atoz.ImageIndex = 2
        ElseIf atoz.ImageIndex = 2 Then
            atoz.ImageIndex = 1
        End If
    End Sub

    Private Sub Button16_Click(sender As Object, e As EventArgs) Handles Button16.Click
        ' The account picker's list is filled before the dialog opens. On OK, columns 1 and 2 of
        ' its selected row become the cost-center ID and name.
        Dim serchfrm As New acount_in
        serchfrm.s1.Focus()
        serchfrm.fill_all_acounts()
        serchfrm.s1.Focus()
        Dim MsgboxResult As DialogResult
        MsgboxResult = serchfrm.ShowDialog()
        If MsgboxResult = DialogResult.OK Then
            S_CostCenterID.Text = serchfrm.ListView1.SelectedItems(0).SubItems(1).Text
            S_CostCenterName.Text = serchfrm.ListView1.SelectedItems(0).SubItems(2).Text

        End If

    End Sub

    Private Sub DateFrom_Leave(sender As Object, e As EventArgs) Handles DateFrom.Leave
        On Error Resume Next
        ChekDateFildAndConvert(sender)

    End Sub

    Private Sub DateTo_Leave(sender As Object, e As EventArgs) Handles DateTo.Leave
        On Error Resume Next
        ChekDateFildAndConvert(sender)

    End Sub

    Private Sub DTP1_ValueChanged(sender As Object, e As EventArgs) Handles DTP1.ValueChanged
        ' Copies the picker's date into the masked box as day/month/year, then runs it through the
        ' same check used when the box loses focus.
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

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        ' Restricted-level users need the add flag; every other level passes.
        If U_ULevel = "مستخدم" And U_SpendAdd = False Then
            msgbox_f0("عفوا يا سيد : " & My.Settings.user_in & "  ليس لديك صلاحية")
            Exit Sub
        End If
        Dim EmploAttEit As New GovSpending
        EmploAttEit.GovSpendingDate.Text = Date.Today
        EmploAttEit.hala.Text = "new"
        EmploAttEit.hala2.Text = "جديد"
        EmploAttEit.MdiParent = g_mainform
        ' The next main ID is fetched before the form is shown in new mode.
        EmploAttEit.maxid_EmploGovSpendingMain()
        EmploAttEit.Show()
        EmploAttEit.Focus()

    End Sub

    Private Sub Button2_Click_1(sender As Object, e As EventArgs) Handles Button2.Click
        If U_ULevel = "مستخدم" And U_SpendEdit = False Then
            msgbox_f0("عفوا يا سيد : " & My.Settings.user_in & "  ليس لديك صلاحية")
            Exit Sub
        End If
        If String.IsNullOrEmpty(S_GovSpendingID.Text) Then
            msgbox_f0("يرجى اختيار سند عليها ")
        Else

            Dim EmploAttEit As New GovSpending
            ' The edit form is shown first. The two shared SQL strings are then set for the
            ' selected main ID, before t_Open_EmploGovSpendingMain runs, so the form loads that
            ' document and its sub rows.
            EmploAttEit.hala.Text = "edit"
            EmploAttEit.hala2.Text = "تعديل"
            EmploAttEit.MdiParent = g_mainform
            EmploAttEit.Show()

            ' Single quotes in the ID are doubled so they stay inside the SQL string literal.
            SQLstr_EmploGovSpendingMain = "SELECT * FROM EmploGovSpendingMain WHERE GovSpendingID='" & S_GovSpendingID.Text.Replace("'", "''") & "'"
            SQLstr_EmploGrovSpendingSub = "SELECT * FROM EmploGrovSpendingSub WHERE GovSpendingIDMain ='" & S_GovSpendingID.Text.Replace("'", "''") & "'"

            EmploAttEit.t_Open_EmploGovSpendingMain()
        End If

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        If U_ULevel = "مستخدم" And U_SpendDell = False Then
            msgbox_f0("عفوا يا سيد : " & My.Settings.user_in & "  ليس لديك صلاحية")
            Exit Sub
        End If
        If String.IsNullOrEmpty(S_oto_sub.Text) Then
            msgbox_f0("يرجى اختيار عملية صرف ")
        Else
            msgbox_30(" سوف يؤدي إلى بيان الصرف .... هل أنت متأكد من هذا الإجراء")
            If msgbox_3.DialogResult = System.Windows.Forms.DialogResult.Yes Then
                Try
                    Dim sql As String
                    Dim MyDataAdapter As New SqlDataAdapter(sql, Conn)


                    Dim cmds2 As New SqlCommand
                    cmds2.Connection = Conn
                    cmds2.CommandType = CommandType.Text

                    ' Deletes only the selected sub row, keyed by oto_sub; the main record is left
                    ' as it is.
                    cmds2.CommandText = "DELETE FROM EmploGrovSpendingSub WHERE oto_sub=@oto_sub"
                    cmds2.Parameters.AddWithValue("@oto_sub", S_oto_sub.Text)
                    Conn.Open()
                    Dim myResult2 As Integer = cmds2.ExecuteNonQuery()
                    Conn.Close()
                    ' A nonzero affected-row count counts as True. A successful delete then
                    ' re-runs the search, which also clears the selection.
                    If myResult2 Then
                        msgbox_save2n("تم حذف البيان الذي اخترته ")
                        Button9.PerformClick()

                    End If
                Catch ex As Exception
                    msgbox_f0("حدث خطأ غير معروف أثناء تخزين البيانات يرجى التدقيق والمحاوله مره أخرى ")
                    ' Closes the connection after a failure, so it is not left open for the next
                    ' search.
                    Conn.Close()
                End Try

            End If
        End If

    End Sub
End Class
