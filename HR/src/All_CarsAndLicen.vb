' Searches the records behind the CarsAndLicenses table through the V_CarsAttention view, lists
' them with an end-date status, and starts the add, edit, delete and print actions on them. The
' filter controls feed fill_alle_Emplo, which builds a parameterised query, fills ds and turns
' each row into a ListView1 item. Selecting an item copies its oto and CALID into Car_oto and
' S_CALID, and the edit and delete handlers act on those two boxes. The print buttons rebuild a
' DataTable from ListView1 into dsa and bind a DevExpress report to it, so a report shows exactly
' what the list shows. The shared Conn is opened and closed around each command.
Imports System.Data.SqlClient
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraReports.UI
Public Class All_CarsAndLicen
    Dim cmd As SqlCommand
    ''' <summary>
    ''' Holds the adapter from the latest search; both print methods hand it to the report.
    ''' </summary>
    Dim da As SqlDataAdapter
    ''' <summary>
    ''' Reused by every search: it is cleared before each fill and then read back through Tables(0).
    ''' </summary>
    Dim ds As DataSet
    Private CON As New ClassConvertNO
    ''' <summary>
    ''' Carries only the table copied from ListView1 for printing, never the query result.
    ''' </summary>
    Dim dsa As New DataSet


    Private Sub all_acounts_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ds = New DataSet
        dsa = New DataSet
        ' Loads the owner and name pickers from the CALOner and CALName columns of
        ' CarsAndLicenses; these pickers drive the CALOner and CALName2 filters.
        ComboBoxData_non3(S_CALOner, "CarsAndLicenses", "CALOner", "CALOner")
        ComboBoxData_non3(S2_CALName, "CarsAndLicenses", "CALName", "CALName")

    End Sub

    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        Me.Close()

    End Sub

    ''' <summary>
    ''' Builds the WHERE clause one filter at a time, fills ds and rebuilds ListView1 from it. An
    ''' empty text box turns its clause into LIKE '%' + '' + '%', which matches any non-null value,
    ''' so that column is not filtered. A filled box becomes an exact match.
    ''' </summary>
    Sub fill_alle_Emplo()

        Try
            ListView1.Items.Clear()
            Dim k As Integer
            Conn.Open()
            Dim SQLstr As String = String.Empty
            SQLstr = "Select * from V_CarsAttention  where "

            ' The first clause carries no leading "and" because it always follows "where", so each
            ' later clause can add " and ..." unconditionally.
            If String.IsNullOrEmpty(S_CALType.Text) Then
                SQLstr = SQLstr & " CALType like '%' + @CALType + '%'"
            Else
                SQLstr = SQLstr & " CALType =@CALType"
            End If

            If String.IsNullOrEmpty(S_CALName.Text) Then
                SQLstr = SQLstr & " and CALName like '%' + @CALName + '%'"
            Else
                SQLstr = SQLstr & " and CALName =@CALName"
            End If

            If String.IsNullOrEmpty(S_CALNumber.Text) Then
                SQLstr = SQLstr & " and CALNumber like '%' + @CALNumber + '%'"
            Else
                SQLstr = SQLstr & " and CALNumber =@CALNumber"
            End If

            If String.IsNullOrEmpty(S_CALSPNumber.Text) Then
                SQLstr = SQLstr & " and CALSPNumber like '%' + @CALSPNumber + '%'"
            Else
                SQLstr = SQLstr & " and CALSPNumber =@CALSPNumber"
            End If
            ' Name is filtered twice: by the S_CALName box above and, when it is filled, by the
            ' S2_CALName picker through @CALName2. When both are set, both must match.
            If Not (String.IsNullOrEmpty(S_CALOner.Text)) Then
                SQLstr = SQLstr & " and CALOner =@CALOner"
            End If
            If Not (String.IsNullOrEmpty(S2_CALName.Text)) Then
                SQLstr = SQLstr & " and CALName =@CALName2"
            End If
            ' Any choice but "الكل" keeps only the items that end within the typed range.
            If SearchIn.Text <> "الكل" Then
                SQLstr = SQLstr & " and CALEndDate >= @DateFrom and CALEndDate <= @DateTo"
            End If

            ' Ordering applies only when tar holds one of these two values and atoz.ImageIndex is
            ' 1 (ascending) or 2 (descending); otherwise no ORDER BY is added and the view's order
            ' is kept.
            Select Case tar.EditValue
                Case "النوع"
                    If atoz.ImageIndex = 2 Then
                        SQLstr = SQLstr & "  ORDER BY CALDescription DESC ,CALEndDate"
                    ElseIf atoz.ImageIndex = 1 Then
                        SQLstr = SQLstr & "  ORDER BY CALDescription ,CALEndDate "
                    End If

                Case "تاريخ الإنتهاء"
                    If atoz.ImageIndex = 2 Then
                        SQLstr = SQLstr & "  ORDER BY CALEndDate DESC "
                    ElseIf atoz.ImageIndex = 1 Then
                        SQLstr = SQLstr & "  ORDER BY CALEndDate  "

                    End If


            End Select


            ' All eight parameters are always added, and the ones whose clause was not appended are
            ' declared but never referenced by the query.
            cmd = New SqlCommand(SQLstr, Conn)
            cmd.Parameters.AddWithValue("@CALType", S_CALType.Text)
            cmd.Parameters.AddWithValue("@CALName", S_CALName.Text)
            cmd.Parameters.AddWithValue("@CALNumber", S_CALNumber.Text)
            cmd.Parameters.AddWithValue("@CALSPNumber", S_CALSPNumber.Text)
            cmd.Parameters.AddWithValue("@CALOner", S_CALOner.Text)
            cmd.Parameters.AddWithValue("@CALName2", S2_CALName.Text)
            ' A date box whose text IsDate rejects sends Date.MinValue instead of raising, so the
            ' bad value never reaches CDate.
            cmd.Parameters.AddWithValue("@DateFrom", If(IsDate(DateFrom.Text), CDate(DateFrom.Text), Date.MinValue))
            cmd.Parameters.AddWithValue("@DateTo", If(IsDate(DateTo.Text), CDate(DateTo.Text), Date.MinValue))
            da = New SqlDataAdapter(cmd)
            ' Clear removes the rows but keeps Table1, so the Fill replaces the earlier result
            ' rather than adding a second table, and Tables(0) below is that result.
            ds.Clear()
            da.Fill(ds, "Table1")


            Dim row As String()

            Dim z As ListViewItem
            k = 0

            For k = 0 To ds.Tables(0).Rows.Count - 1
                ' Fourteen slots, of which 0 to 11 are filled: 0 holds oto and 1 holds CALID,
                ' which the selection handler reads back. Slots 12 and 13 stay Nothing.
                row = New String(13) {}


                row(0) = ds.Tables(0).Rows(k).Item("oto").ToString
                row(1) = ds.Tables(0).Rows(k).Item("CALID").ToString
                row(2) = ds.Tables(0).Rows(k).Item("CALType").ToString
                row(3) = ds.Tables(0).Rows(k).Item("CALDescription").ToString
                row(4) = ds.Tables(0).Rows(k).Item("CALName").ToString
                row(5) = ds.Tables(0).Rows(k).Item("CALNumber").ToString
                row(6) = ds.Tables(0).Rows(k).Item("CALSPNumber").ToString
                ' A DBNull date gives an empty ToString and shows as a blank cell. Otherwise the
                ' late-bound ToShortDateString formats the date value.
                If Not String.IsNullOrEmpty(ds.Tables(0).Rows(k).Item("CALStartDate").ToString) Then
                    row(7) = ds.Tables(0).Rows(k).Item("CALStartDate").ToShortDateString
                Else
                    row(7) = ds.Tables(0).Rows(k).Item("CALStartDate").ToString
                End If

                If Not String.IsNullOrEmpty(ds.Tables(0).Rows(k).Item("CALEndDate").ToString) Then
                    row(8) = ds.Tables(0).Rows(k).Item("CALEndDate").ToShortDateString
                Else
                    row(8) = ds.Tables(0).Rows(k).Item("CALEndDate").ToString
                End If


                ' The day count in betdayes picks the status word. For example "-3" gives the
                ' first word, "5" the second and "0" the third. Val of an empty string is 0, so a
                ' row without a count gets the third word too.
                If Val(ds.Tables(0).Rows(k).Item("betdayes").ToString) < 0 Then
                    row(9) = "مضى"
                ElseIf Val(ds.Tables(0).Rows(k).Item("betdayes").ToString) > 0 Then
                    row(9) = "متبقى"
                ElseIf Val(ds.Tables(0).Rows(k).Item("betdayes").ToString) = 0 Then
                    row(9) = "اليوم"
                End If

                row(10) = ds.Tables(0).Rows(k).Item("betdayes").ToString
                row(11) = ds.Tables(0).Rows(k).Item("CALMemo").ToString
                z = New ListViewItem(row)

                ListView1.Items.Add(z)
                ListView1.EndUpdate()
                ' Updated on every row so the counter shows the running count, which ends equal to
                ' the number of rows.
                coo.Text = k + 1
            Next

            Conn.Close()


            For i As Integer = 0 To ListView1.Items.Count - 1

                ' Has to be False, or the ListView draws every subitem in the item's own colours
                ' and ignores the per-cell colours set below.
                ListView1.Items(i).UseItemStyleForSubItems = False

                If ListView1.Items(i).SubItems.Count > 1 Then
                    ' Colours the day-count cell (subitem 10) with the same sign test as the
                    ' status word: zero is blue, positive green, negative red. For example "-3"
                    ' turns the cell IndianRed.
                    If Val(ListView1.Items(i).SubItems.Item(10).Text) = 0 Then
                        ListView1.Items(i).SubItems.Item(10).BackColor = Color.RoyalBlue
                        ListView1.Items(i).SubItems.Item(10).ForeColor = Color.White
                    ElseIf Val(ListView1.Items(i).SubItems.Item(10).Text) > 0 Then
                        ListView1.Items(i).SubItems.Item(10).BackColor = Color.SeaGreen
                        ListView1.Items(i).SubItems.Item(10).ForeColor = Color.White
                    ElseIf Val(ListView1.Items(i).SubItems.Item(10).Text) < 0 Then
                        ListView1.Items(i).SubItems.Item(10).BackColor = Color.IndianRed
                        ListView1.Items(i).SubItems.Item(10).ForeColor = Color.White
                    End If

                End If

            Next

        Catch ex As Exception
            ' On any failure the user sees a message and the connection is closed, so the next
            ' search can open it again.
            msgbox_f0("خطأ عن استدعاء البيانات")
            Conn.Close()
            Exit Sub
        End Try

    End Sub



    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        ' Clears the selected keys before the refresh so edit and delete cannot act on a row that
        ' may no longer be listed.
        Car_oto.Text = ""
        S_CALID.Text = ""
        fill_alle_Emplo()
        coo.Text = ListView1.Items.Count
    End Sub


    Private Sub ListView1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListView1.SelectedIndexChanged
        ' Only the first selected item is used. With nothing selected the two key boxes keep their
        ' previous values.
        On Error Resume Next

        If ListView1.SelectedItems.Count > 0 Then
            Car_oto.Text = ListView1.SelectedItems(0).Text
            S_CALID.Text = ListView1.SelectedItems(0).SubItems(1).Text
        End If
    End Sub
    ''' <summary>
    ''' Copies a ListView into a DataTable, with column names taken from each ListView column's Tag
    ''' and cell text from the matching subitem index. The report bindings look up fields by name
    ''' (CALType, Steu, Dayes…), so those Tags must match the names for a field to be filled. On
    ''' Error Resume Next skips any failing step instead of raising.
    ''' </summary>
    Public Shared Sub FromListView(ByVal table As DataTable, ByVal lvw As ListView)
        On Error Resume Next
        ' Clear empties only the rows, so this method expects a table with no columns yet; a
        ' reused table would get the columns added a second time.
        table.Clear()
        Dim NumColumns As Integer, c As Integer
        NumColumns = lvw.Columns.Count

        For c = 0 To lvw.Columns.Count - 1
            table.Columns.Add(lvw.Columns(c).Tag)
        Next c
        For Each lvi As ListViewItem In lvw.Items
            Dim row(NumColumns - 1) As Object
            For i As Integer = 0 To NumColumns - 1
                row(i) = lvi.SubItems(i).Text
            Next i
            table.Rows.Add(row)
        Next lvi
    End Sub

    ''' <summary>
    ''' Prints the list as shown, through CarsAll_01.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Dim dt As New DataTable
        FromListView(dt, ListView1)
        ' Each click adds a new unnamed table to a fresh dsa, so it is named Table1 and the report binds to it.
        dsa = New DataSet
        dsa.Tables.Add(dt)
        print_report()

    End Sub

    Sub print_report()

        Dim rep As New CarsAll_01
        ' The header takes the group logo read from Prop and the name and address globals, plus
        ' the current user name.
        rep.GroupLogo.Image = DLookup2streem("GroupLogo", "Prop")
        rep.GroupArName.Text = G_GroupArName
        rep.GroupEnName.Text = G_GroupEnName
        rep.GroupAdress.Text = G_GroupAdress
        rep.user.Text = U_UserName
        ' Each data setting is reset to Nothing before it is assigned again.
        rep.DataAdapter = Nothing
        rep.DataMember = Nothing
        rep.DataSource = Nothing
        rep.DataAdapter = da
        ' The lower-case "table1" still finds the table named Table1, because DataSet table
        ' lookups ignore case when only one name matches.
        rep.DataMember = "table1"
        rep.DataSource = dsa
        Dim bindingCALType As New DevExpress.XtraReports.UI.XRBinding("Text", dsa, "table1.CALType")
        rep.CALType.DataBindings.Add(bindingCALType)
        Dim bindingCALName As New DevExpress.XtraReports.UI.XRBinding("Text", dsa, "table1.CALName")
        rep.CALName.DataBindings.Add(bindingCALName)
        Dim bindingCALNumber As New DevExpress.XtraReports.UI.XRBinding("Text", dsa, "table1.CALNumber")
        rep.CALNumber.DataBindings.Add(bindingCALNumber)
        Dim bindingCALSPNumber As New DevExpress.XtraReports.UI.XRBinding("Text", dsa, "table1.CALSPNumber")
        rep.CALSPNumber.DataBindings.Add(bindingCALSPNumber)
        ' Both date fields are formatted as dd/MM/yyyy. The quoted slashes keep a literal "/"
        ' whatever date separator the culture uses.
        Dim bindingCALStartDate As New DevExpress.XtraReports.UI.XRBinding("Text", dsa, "table1.CALStartDate", "{0:dd'/'MM'/'yyyy}")
        rep.CALStartDate.DataBindings.Add(bindingCALStartDate)


        Dim bindingCALEndDate As New DevExpress.XtraReports.UI.XRBinding("Text", dsa, "table1.CALEndDate", "{0:dd'/'MM'/'yyyy}")

        rep.CALEndDate.DataBindings.Add(bindingCALEndDate)


        Dim bindingSteu As New DevExpress.XtraReports.UI.XRBinding("Text", dsa, "table1.Steu")
        rep.Steu.DataBindings.Add(bindingSteu)
        Dim bindingDayes As New DevExpress.XtraReports.UI.XRBinding("Text", dsa, "table1.Dayes")
        rep.Dayes.DataBindings.Add(bindingDayes)

        Dim bindingCALDescription As New DevExpress.XtraReports.UI.XRBinding("Text", dsa, "table1.CALDescription")
        rep.CALDescription.DataBindings.Add(bindingCALDescription)

        rep.ShowPreview()


    End Sub

    Private Sub ReportOnStartPrint(ByVal sender As Object, ByVal e As PrintDocumentEventArgs)
        ' Sets the copy count from c_print when printing starts.
        e.PrintDocument.PrinterSettings.Copies = c_print
    End Sub

    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click
        S_CALType.Text = ""
    End Sub

    ''' <summary>
    ''' Toggles the sort direction between image 1 (ascending) and image 2 (descending). Any other
    ''' index is left unchanged, and then no ORDER BY is added.
    ''' </summary>
    Private Sub atoz_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles atoz.Click
        If atoz.ImageIndex = 1 Then
            atoz.ImageIndex = 2
        ElseIf atoz.ImageIndex = 2 Then
            atoz.ImageIndex = 1
        End If
    End Sub

    Private Sub SearchIn_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SearchIn.SelectedIndexChanged
        ' Enabling the date controls follows the same test on "الكل" as the date clause in
        ' fill_alle_Emplo, so the range boxes are only usable when they are applied.
        If SearchIn.Text = "الكل" Then
            DateFrom.Enabled = False
            DateTo.Enabled = False
            Label6.Enabled = False
            Label5.Enabled = False
            DTP1.Enabled = False
            DTP2.Enabled = False
        Else
            DateFrom.Enabled = True
            DateTo.Enabled = True
            Label6.Enabled = True
            Label5.Enabled = True
            DTP1.Enabled = True
            DTP2.Enabled = True
        End If
    End Sub

    Private Sub DateFrom_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles DateFrom.Leave

        ' ChekDateFildAndConvert receives the box that lost focus, and any error it raises is
        ' ignored so focus can still move on.
        On Error Resume Next
        ChekDateFildAndConvert(sender)

    End Sub

    Private Sub DateTo_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles DateTo.Leave

        On Error Resume Next
        ChekDateFildAndConvert(sender)


    End Sub

    Private Sub DTP1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DTP1.ValueChanged
        ' Copies the picker's date into the text box as dd/MM/yyyy and runs the same check used
        ' when the box loses focus.
        DateFrom.Text = Format((CDate(DTP1.Text)), "dd/MM/yyyy")
        ChekDateFildAndConvert(DateFrom)
    End Sub

    Private Sub DTP2_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DTP2.ValueChanged
        DateTo.Text = Format((CDate(DTP2.Text)), "dd/MM/yyyy")
        ChekDateFildAndConvert(DateTo)
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' The permission flag is checked only for the level "مستخدم"; every other level is allowed
        ' through.
        If U_ULevel = "مستخدم" And U_CarsAdd = False Then
            msgbox_f0("عفوا يا سيد : " & My.Settings.user_in & "  ليس لديك صلاحية")
            Exit Sub
        End If
        Dim new_carsandelicen As New CarsAndLicen
        new_carsandelicen.hala.Text = "new"
        new_carsandelicen.hala2.Text = "جديد"
        ' Opens the entry form in "new" mode. maxid_CALID runs before Show, and lok_docs runs
        ' after it.
        new_carsandelicen.maxid_CALID()
        new_carsandelicen.Show()
        new_carsandelicen.lok_docs()
        new_carsandelicen.Focus()

    End Sub

    Private Sub Button2_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        If U_ULevel = "مستخدم" And U_CarsEdit = False Then
            msgbox_f0("عفوا يا سيد :   " & My.Settings.user_in & "  ليس لديك صلاحية")
            Exit Sub
        End If

        If String.IsNullOrEmpty(Car_oto.Text) Then
            msgbox_f0("يرجى اختيار ملف للتعديل عليه ")
            Exit Sub
        End If
        Dim new_item As New CarsAndLicen
        new_item.hala.Text = "edit"
        new_item.hala2.Text = "تعديل"
        new_item.Show()


        ' The edit form loads its record from this shared query string, so the string is set just
        ' before t_Open_CarsAndLicenses runs. Doubling each quote keeps a value such as O'Hara a
        ' single literal (O''Hara).
        SQLstr_CarsAndLicenses = "SELECT * FROM CarsAndLicenses WHERE oto='" & Car_oto.Text.Replace("'", "''") & "'"
        new_item.t_Open_CarsAndLicenses()

        new_item.lok_docs()
    End Sub

    Private Sub Button4_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Dim strsql As String
        If U_ULevel = "مستخدم" And U_CarsDell = False Then
            msgbox_f0("عفوا يا سيد : " & My.Settings.user_in & "  ليس لديك صلاحية")
            Exit Sub
        End If

        If String.IsNullOrEmpty(Car_oto.Text) Then
            msgbox_f0("يرجى اختيار ملف  للحذف ")
            Exit Sub
        End If

        ' Everything below runs only when the user answers Yes in the dialog shown by msgbox_30.
        msgbox_30(" سوف يؤجي إلى حذف المف وجميع ملحقاته .... هل أنت متأكد من هذا الإجراء")
        If msgbox_3.DialogResult = DialogResult.Yes Then
            Try
                Dim cmd As New SqlDataAdapter(strsql, Conn)
                Dim dc As New SqlCommand
                dc.Connection = Conn
                dc.CommandType = CommandType.Text
                dc.CommandText = "DELETE FROM CarsAndLicenses WHERE oto=@oto"
                dc.Parameters.AddWithValue("@oto", Car_oto.Text)
                Conn.Open()


                ' The row count tells whether a record was actually deleted; when it is 0,
                ' attached files are left alone and the list is not refreshed.
                Dim record As Integer = dc.ExecuteNonQuery
                Conn.Close()


                If record <> 0 Then


                    ' Must run before the Button9 refresh, because that refresh clears S_CALID,
                    ' which dell_sub_docs uses as the file key.
                    dell_sub_docs()
                    msgbox_save2n("تم حذف الملف الذي اخترته بجميع ملحقاته")
                    Button9.PerformClick()

                End If

            Catch ex As Exception
                ' The same handler also catches errors from dell_sub_docs, because it runs inside
                ' this Try.
                msgbox_f0("حدث خطأ غير معروف أثناء تخزين البيانات يرجى التدقيق والمحاوله مره أخرى ")


                Conn.Close()
                Exit Sub
            End Try
        End If
    End Sub
    ''' <summary>
    ''' Deletes the Tb_Files rows linked to the selected record, matched by S_CALID as id_ky
    ''' together with the tbl_kind 'CarsAndLicenses'. It opens Conn itself, so the caller must have
    ''' closed it first.
    ''' </summary>
    Sub dell_sub_docs()


        Dim command As SqlCommand
        Dim com As New SqlCommand
        command = New SqlCommand
        command.Connection = Conn
        command.CommandType = CommandType.Text
        command.CommandText = "DELETE FROM Tb_Files WHERE id_ky =@id_ky and tbl_kind ='CarsAndLicenses'"
        command.Parameters.AddWithValue("@id_ky", S_CALID.Text)
        Conn.Open()
        command.ExecuteNonQuery()
        Conn.Close()
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        S_CALOner.Text = ""

    End Sub

    ''' <summary>
    ''' Prints through CarsAll_01Gr. Clearing dsa's tables lets the unnamed table be added under the
    ''' name Table1 again.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Dim dt As New DataTable
        FromListView(dt, ListView1)
        dsa.Tables.Clear()
        dsa.Tables.Add(dt)
        print_reportGr()
    End Sub

    ''' <summary>
    ''' Same setup as print_report, but for CarsAll_01Gr and with an extra CALMemo binding.
    ''' </summary>
    Sub print_reportGr()

        Dim rep As New CarsAll_01Gr
        rep.GroupLogo.Image = DLookup2streem("GroupLogo", "Prop")
        rep.GroupArName.Text = G_GroupArName
        rep.GroupEnName.Text = G_GroupEnName
        rep.GroupAdress.Text = G_GroupAdress
        rep.user.Text = U_UserName
        rep.DataAdapter = Nothing
        rep.DataMember = Nothing
        rep.DataSource = Nothing
        rep.DataAdapter = da
        rep.DataMember = "table1"
        rep.DataSource = dsa
        Dim bindingCALType As New DevExpress.XtraReports.UI.XRBinding("Text", dsa, "table1.CALType")
        rep.CALType.DataBindings.Add(bindingCALType)
        Dim bindingCALName As New DevExpress.XtraReports.UI.XRBinding("Text", dsa, "table1.CALName")
        rep.CALName.DataBindings.Add(bindingCALName)
        Dim bindingCALNumber As New DevExpress.XtraReports.UI.XRBinding("Text", dsa, "table1.CALNumber")
        rep.CALNumber.DataBindings.Add(bindingCALNumber)
        Dim bindingCALSPNumber As New DevExpress.XtraReports.UI.XRBinding("Text", dsa, "table1.CALSPNumber")
        rep.CALSPNumber.DataBindings.Add(bindingCALSPNumber)
        Dim bindingCALStartDate As New DevExpress.XtraReports.UI.XRBinding("Text", dsa, "table1.CALStartDate", "{0:dd'/'MM'/'yyyy}")
        rep.CALStartDate.DataBindings.Add(bindingCALStartDate)


        Dim bindingCALEndDate As New DevExpress.XtraReports.UI.XRBinding("Text", dsa, "table1.CALEndDate", "{0:dd'/'MM'/'yyyy}")

        rep.CALEndDate.DataBindings.Add(bindingCALEndDate)

        Dim bindingCALMemo As New DevExpress.XtraReports.UI.XRBinding("Text", dsa, "table1.CALMemo")
        rep.CALMemo.DataBindings.Add(bindingCALMemo)
        Dim bindingSteu As New DevExpress.XtraReports.UI.XRBinding("Text", dsa, "table1.Steu")
        rep.Steu.DataBindings.Add(bindingSteu)
        Dim bindingDayes As New DevExpress.XtraReports.UI.XRBinding("Text", dsa, "table1.Dayes")
        rep.Dayes.DataBindings.Add(bindingDayes)

        Dim bindingCALDescription As New DevExpress.XtraReports.UI.XRBinding("Text", dsa, "table1.CALDescription")
        rep.CALDescription.DataBindings.Add(bindingCALDescription)

        rep.ShowPreview()


    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        ' Clearing this picker removes the CALName2 filter from the next search.
        S2_CALName.Text = ""
    End Sub
End Class
