' Lists employees whose salary is not stopped, filtered by GID, Arabic name and cost center, and
' then runs the payroll steps for either the selected employee or every listed one. Loading fills
' the year and month combos, and choosing a month name looks up its ID into S_MonthID, which the
' search requires along with the year. The radio buttons write 1 or 2 into HeKind, and
' SimpleButton1 reads it to pick single or all mode. Each employee's GID and ArName are copied
' into form fields before Account and the other payroll routines are called. The query reuses the
' shared Conn, cmd, da and ds objects.
Partial Public Class ADDPayroll
    Inherits System.Windows.Forms.Form

    Private Sub all_acounts_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ComboBoxData_non2(S_Year, "PropYears", "PropYear", "PropYear")
        ComboBoxData_non_orderby(S_MonthName, "propMonthes", "PropMonthName", "PropMonthID")
    End Sub

    Private Sub Button10_Click(sender As Object, e As EventArgs) Handles Button10.Click
        Me.Close()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        fill_alle_Emplo()
    End Sub

    Sub fill_alle_Emplo()
        ' The month is checked through S_MonthID rather than the name combo, so a month name that
        ' finds no row in propMonthes still blocks loading.
        If String.IsNullOrEmpty(S_MonthID.Text) Or String.IsNullOrEmpty(S_Year.Text) Then
            msgbox_f0("يجب اختيار الشهر والسنة قبل تحميل البيانات")
            Exit Sub
        End If
        Dim Item As ListViewItem
        Try
            List1.Items.Clear()

            Conn.Open()
            Dim str As String = String.Empty

            ' User input reaches the query only through parameters; employees with
            ' StopEmployeeSalary set are left out.
            str = "Select * from EmploMain where WorkType Like '%%' "
            str += " and StopEmployeeSalary = 'False'"
            If Not String.IsNullOrEmpty(S_GID.Text) Then
                str += " and GID = @GID"
            End If

            ' With an empty name box the pattern becomes '%%', matching every non-null ArName;
            ' typing part of a name filters by substring.
            str += " and ArName like '%' + @ArName + '%'"

            ' With no cost center picked, the same empty-string pattern matches every non-null
            ' CostCenterID; once Button16 fills S_EOrgID, an exact match is used instead.
            If String.IsNullOrEmpty(S_EOrgID.Text) Then
                str += " and CostCenterID like '%' + @CostCenterID + '%'"
            Else
                str += " and CostCenterID = @CostCenterID"
            End If

            str += "  ORDER BY GID  "


            cmd = New SqlClient.SqlCommand(str, Conn)
            ' @GID is added only when its clause was appended, while @ArName and @CostCenterID are
            ' always added because both clauses are always present.
            If Not String.IsNullOrEmpty(S_GID.Text) Then
                cmd.Parameters.AddWithValue("@GID", S_GID.Text)
            End If
            cmd.Parameters.AddWithValue("@ArName", S_ArName.Text)
            cmd.Parameters.AddWithValue("@CostCenterID", S_EOrgID.Text)

            da = New SqlClient.SqlDataAdapter(cmd)
            ds = New DataSet

            ds.Clear()
            da.Fill(ds, "Search")
            Dim i As Integer = 0
            ' X is the last row index; with no rows it is -1, the loop is skipped and the list
            ' stays empty.
            Dim X As Integer = ds.Tables("Search").Rows.Count - 1
            For i = 0 To X
                ' Column 1 holds GID and column 2 ArName; SimpleButton1_Click reads these
                ' positions through SubItems(1) and SubItems(2).
                Dim Str1(4) As String
                Str1(0) = ds.Tables(0).Rows(i)("Emplo_oto").ToString
                Str1(1) = ds.Tables(0).Rows(i)("GID").ToString
                Str1(2) = ds.Tables(0).Rows(i)("ArName").ToString
                Item = New ListViewItem(Str1)
                List1.Items.Add(Item)
                List1.EndUpdate()
            Next
            Conn.Close() 'close the connection
            'If possible I search the person by the GID
            If Not String.IsNullOrEmpty(S_GID.Text) Then
                If List1.Items.Count > 0 Then
                    List1.Items.Item(0).Selected = True
                    List1.TabStop = False
                    Button2.TabStop = False
                    RadioButton4.TabStop = False
                End If
            Else
                List1.TabStop = True
                Button2.TabStop = True
                RadioButton4.TabStop = True
            End If
        Catch ex As Exception
            msgbox_f0("حدث خطأ غير معروف أثناء تخزين البيانات يرجى التدقيق والمحاوله مره أخرى ")
            ' The connection is closed here too, since calling Open on a connection that is
            ' already open throws on the next search.
            Conn.Close()
        End Try
    End Sub

    Private Sub Button16_Click(sender As Object, e As EventArgs) Handles Button16.Click
        Dim L As New acount_in

        L.s1.Focus()
        L.fill_all_acounts()

        L.s1.Focus()

        ' On OK the selected row's sub item 1 becomes the cost center ID and sub item 2 its name,
        ' which needs a selected row in the dialog.
        If L.ShowDialog = DialogResult.OK Then
            S_EOrgID.Text = L.ListView1.SelectedItems(0).SubItems(1).Text
            S_EOrgArName.Text = L.ListView1.SelectedItems(0).SubItems(2).Text
        End If
    End Sub

    Private Sub Button11_Click(sender As Object, e As EventArgs) Handles Button11.Click
        S_EOrgArName.Text = ""
        S_EOrgID.Text = ""
    End Sub

    Private Sub Button13_Click(sender As Object, e As EventArgs) Handles Button13.Click
        S_Year.Text = ""
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        S_MonthName.Text = ""
        S_MonthID.Text = ""
    End Sub

    Private Sub Button54_Click(sender As Object, e As EventArgs) Handles Button54.Click
        S_ArName.Text = ""
    End Sub

    Private Sub S_MonthName_SelectedIndexChanged(sender As Object, e As EventArgs) Handles S_MonthName.SelectedIndexChanged
        S_MonthID.Text = ""
        ' The ID is cleared first so that a lookup error, swallowed here, leaves it empty;
        ' appending "" turns a null result into an empty string, and doubled quotes keep the name
        ' a valid SQL literal.
        On Error Resume Next
        S_MonthID.Text = DLookup("PropMonthID", "propMonthes", "PropMonthName='" & Replace(S_MonthName.Text, "'", "''") & "'") & ""
    End Sub
    Private Sub Button9_Click(sender As Object, e As EventArgs)
    End Sub
    Private Sub RadioButton5_CheckedChanged(sender As Object, e As EventArgs)
    End Sub

    Private Sub RadioButton5_CheckedChanged_1(sender As Object, e As EventArgs) Handles RadioButton5.CheckedChanged
        If RadioButton5.Checked Then
            ' HeKind 2 selects all-employees mode in SimpleButton1_Click.
            HeKind.Text = 2    'all
            SimpleButton1.Text = "3- حساب الكل"
            SimpleButton1.Appearance.BackColor = SystemColors.ActiveCaption
            SimpleButton2.Appearance.BackColor = SystemColors.ActiveCaption
        End If
    End Sub

    Private Sub RadioButton4_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton4.CheckedChanged
        If RadioButton4.Checked = True Then
            ' HeKind 1 selects single-employee mode in SimpleButton1_Click.
            HeKind.Text = 1  'one
            SimpleButton1.Text = "3- حساب فردي"
            SimpleButton1.Appearance.BackColor = Color.FromArgb(247, 210, 68)
            SimpleButton2.Appearance.BackColor = Color.FromArgb(247, 210, 68)
        End If
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click

        ' The previous results are cleared before validation, so they are wiped even when a check
        ' below stops the run.
        GID.Text = ""
        ArName.Text = ""
        ClearAcout()
        If List1.Items.Count = 0 Then
            msgbox_f0("لم يتم تعبئة قائمة الموظفين")
            Exit Sub
        End If
        If String.IsNullOrEmpty(HeKind.Text) Then
            msgbox_f0("يجب اختيار  طريقة الحساب إما فردي أو حساب الموقع بالكامل")
            Exit Sub
        End If

        ' Single mode uses only the first selected row and calls Account alone, without
        ' AddToPayrool or fill_PayRoll.
        If HeKind.Text = 1 Then
            If List1.SelectedItems.Count = 0 Then
                msgbox_f0("يجب اختيار  موظف من القائمة")
                Exit Sub
            Else

                If List1.SelectedItems.Count > 0 Then
                    GID.Text = List1.SelectedItems(0).SubItems(1).Text
                    ArName.Text = List1.SelectedItems(0).SubItems(2).Text
                    Account()
                End If

            End If
        ElseIf HeKind.Text = 2 Then
            ' For each listed employee, GID and ArName are set, then Account, AddToPayrool,
            ' fill_PayRoll and ClearAcout run in that order, so each iteration ends with the same
            ' ClearAcout call used at the start of the handler.
            For Each lvi As ListViewItem In List1.Items
                GID.Text = lvi.SubItems(1).Text
                ArName.Text = lvi.SubItems(2).Text
                Account()
                AddToPayrool()
                fill_PayRoll()
                ClearAcout()
            Next
        End If

    End Sub

End Class
