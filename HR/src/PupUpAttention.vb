' Shows alert rows from V_Attentions with PupUp <= 0 in ListView1, lets the user open the selected
' row for editing, and previews the list as a report. On load, users whose U_ULevel is "مستخدم"
' get their security group IDs written into GroupsText. fill_alle_Emplo later reads that text to
' limit rows, so the load step must run before any fill for those users. Each fill also pushes the
' list count to contorolform. Selection copies the row keys into m_Emplo_oto and m_GID, and
' printing copies ListView1 into dsa for an EmploAll_03 preview.
Imports System.Data.SqlClient
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraReports
Imports DevExpress.XtraReports.UI

Public Class PupUpAttention
    Dim cmd As SqlCommand
    Dim da As SqlDataAdapter
    ''' <summary>
    ''' ds is reused by every fill. It is cleared before each query, so Tables(0) only holds the
    ''' latest result.
    ''' </summary>
    Dim ds As DataSet
    Dim CON As New ClassConvertNO
    ''' <summary>
    ''' dsa holds the one table that the report binds to. Button6 replaces it on each print.
    ''' </summary>
    Dim dsa As New DataSet
    Private Sub all_acounts_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ds = New DataSet
        dsa = New DataSet
        ComboBoxData_non3(Me.S_TblKind, "V_Attentions", "TblKind", "TblKind")

        ' Only "مستخدم" users need their group list. Other levels are never filtered by group in
        ' fill_alle_Emplo.
        If U_ULevel = "مستخدم" Then
            get_User_groups()
        End If
    End Sub
    ''' <summary>
    ''' Joins the user's SecurityGroupsID values with commas into GroupsText. For example, rows 3
    ''' and 7 give "3,7". Conn is shared, so it must be closed on entry, and it is closed again on
    ''' both the success and error paths.
    ''' </summary>
    Public Sub get_User_groups()
        Try
            GroupsText.Text = ""
            Conn.Open()
            Dim st As String = String.Empty
            st = "Select SecurityGroupsID from UsersSecurityGroups where UserID = @UserID"
            Dim cmd As SqlCommand
            cmd = New SqlCommand(st, Conn)
            cmd.Parameters.AddWithValue("@UserID", U_UserID)
            Dim da As New SqlDataAdapter(cmd)
            Dim ds2 As New DataSet
            ds2.Clear()
            da.Fill(ds2, "Table1")
            Dim i As Integer = 0
            ' The first ID is written without a comma, and each later one is appended after a
            ' comma, so the text has no leading separator.
            For i = 0 To ds2.Tables(0).Rows.Count - 1
                If i = 0 Then
                    GroupsText.Text = ds2.Tables(0).Rows(i)("SecurityGroupsID").ToString
                Else
                    GroupsText.Text = GroupsText.Text & "," & ds2.Tables(0).Rows(i)("SecurityGroupsID").ToString
                End If
                Dim KeysText(6) As String
            Next
            Conn.Close()
        Catch ex As Exception
            Conn.Close()
        End Try
    End Sub

    Private Sub Button10_Click(sender As Object, e As EventArgs) Handles Button10.Click
        Me.Close()
    End Sub

    Sub fill_alle_Emplo()

        Try

            Me.ListView1.Items.Clear()
            Conn.Open()
            Dim sqlstat As String
            sqlstat = String.Empty
            ' Only rows whose PupUp is zero or less are fetched. Each filter below adds an "and"
            ' clause plus a parameter to sqlParams.
            sqlstat = "Select * from V_Attentions " & " where PupUp <= 0 "
            Dim sqlParams As New List(Of SqlParameter)
            If U_ULevel = "مستخدم" Then
                ' Each group ID becomes its own parameter. "3,7" gives @Grop0='3' and @Grop1='7',
                ' so the clause reads GropID in (@Grop0,@Grop1). An empty GroupsText still yields
                ' one parameter holding an empty string.
                Dim groupIds() As String = GroupsText.Text.Split(","c)
                Dim groupNames(groupIds.Length - 1) As String
                For g As Integer = 0 To groupIds.Length - 1
                    groupNames(g) = "@Grop" & g
                    sqlParams.Add(New SqlParameter(groupNames(g), groupIds(g)))
                Next
                sqlstat = sqlstat & " and GropID in (" & String.Join(",", groupNames) & ") "
            End If
            If Not String.IsNullOrEmpty(Me.S_TblKind.Text) Then
                ' The wildcards wrap the parameter, so any TblKind containing the typed text
                ' matches.
                sqlstat = sqlstat & " and TblKind like '%' + @TblKind + '%'"
                sqlParams.Add(New SqlParameter("@TblKind", Me.S_TblKind.Text))
            End If
            ' ImageIndex 2 sorts newest EndDate first and 1 sorts oldest first. Any other index
            ' adds no ORDER BY.
            If atoz.ImageIndex = 2 Then
                sqlstat = sqlstat & "  ORDER BY EndDate DESC "
            ElseIf atoz.ImageIndex = 1 Then
                sqlstat = sqlstat & "  ORDER BY EndDate  "
            End If

            cmd = New SqlCommand(sqlstat, Conn)
            cmd.Parameters.AddRange(sqlParams.ToArray())
            da = New SqlDataAdapter(cmd)
            ds.Clear()
            da.Fill(ds, "Table1")
            For i = 0 To ds.Tables(0).Rows.Count - 1
                Dim listB(13) As String
                listB(0) = ds.Tables(0).Rows(i).Item("oto_sub").ToString
                listB(1) = ds.Tables(0).Rows(i).Item("GID").ToString
                listB(2) = ds.Tables(0).Rows(i).Item("TblKind").ToString
                listB(3) = ds.Tables(0).Rows(i).Item("SpecialID").ToString
                listB(4) = ds.Tables(0).Rows(i).Item("ArName").ToString
                listB(5) = ds.Tables(0).Rows(i).Item("EnName").ToString
                listB(6) = ds.Tables(0).Rows(i).Item("Nationality").ToString
                listB(7) = ds.Tables(0).Rows(i).Item("EOrgArName").ToString
                ' A DBNull EndDate turns into an empty string and goes to the else branch.
                ' Otherwise the value is formatted as a short date.
                If Not String.IsNullOrEmpty(ds.Tables(0).Rows(i).Item("EndDate").ToString) Then
                    listB(8) = ds.Tables(0).Rows(i).Item("EndDate").ToShortDateString
                Else
                    listB(8) = ds.Tables(0).Rows(i).Item("EndDate").ToString
                End If

                ' The label follows the sign of betdayes. "-3" gives "مضى", "5" gives "متبقى" and
                ' "0" gives "اليوم". Val returns 0 for empty text, but such rows are dropped
                ' below.
                If Val(ds.Tables(0).Rows(i).Item("betdayes").ToString) < 0 Then
                    listB(9) = "مضى"
                ElseIf Val(ds.Tables(0).Rows(i).Item("betdayes").ToString) > 0 Then
                    listB(9) = "متبقى"
                ElseIf Val(ds.Tables(0).Rows(i).Item("betdayes").ToString) = 0 Then
                    listB(9) = "اليوم"
                End If

                listB(10) = ds.Tables(0).Rows(i).Item("betdayes").ToString
                listB(11) = ds.Tables(0).Rows(i).Item("oto_sub").ToString
                listB(12) = ds.Tables(0).Rows(i).Item("KindNumber").ToString
                listB(13) = ds.Tables(0).Rows(i).Item("TblName").ToString

                Dim ls As New ListViewItem(listB)

                ' A row is shown only when betdayes has a value and TurnOffAlerts is not the text
                ' "True". Column 0 holds oto_sub, which selection reads as the item text.
                If Not String.IsNullOrEmpty(ds.Tables(0).Rows(i).Item("betdayes").ToString) And ds.Tables(0).Rows(i).Item("TurnOffAlerts").ToString <> "True" Then
                    Me.ListView1.Items.Add(ls)
                End If
                Me.ListView1.EndUpdate()
                ' coo counts every fetched row, including hidden ones. Button9 overwrites it with
                ' the visible count afterwards.
                coo.Text = i + 1
            Next
            Conn.Close()
            For i As Integer = 0 To ListView1.Items.Count - 1
                ' Turning off item styling lets column 10 carry its own colours.
                ListView1.Items(i).UseItemStyleForSubItems = False
                If ListView1.Items.Item(i).SubItems.Count > 1 Then
                    ' Every shown row has a non-empty betdayes, so CDbl parses it. Zero gets
                    ' RoyalBlue, positive SeaGreen and negative IndianRed. For example, "-3" is
                    ' coloured IndianRed.
                    If CDbl(Me.ListView1.Items(i).SubItems(10).Text) = 0 Then

                        Me.ListView1.Items(i).SubItems(10).BackColor = Color.RoyalBlue
                        Me.ListView1.Items(i).SubItems(10).ForeColor = Color.White
                    ElseIf CDbl(Me.ListView1.Items(i).SubItems(10).Text) > 0 Then

                        Me.ListView1.Items(i).SubItems(10).BackColor = Color.SeaGreen
                        Me.ListView1.Items(i).SubItems(10).ForeColor = Color.White
                    ElseIf CDbl(Me.ListView1.Items(i).SubItems(10).Text) < 0 Then
                        Me.ListView1.Items(i).SubItems(10).BackColor = Color.IndianRed
                        Me.ListView1.Items(i).SubItems(10).ForeColor = Color.White
                    End If
                End If
            Next

            contorolform.ListEmploCount.Text = ListView1.Items.Count
            ' The total alert count is this list's count plus listCarCout, so listCarCout must
            ' already hold a number.
            contorolform.Att_Count.Text = CInt(contorolform.ListEmploCount.Text) + CInt(contorolform.listCarCout.Text)
        Catch ex As Exception
            Conn.Close()
            msgbox_f0(ex.Message)
        End Try

    End Sub
    Private Sub Button9_Click(sender As Object, e As EventArgs) Handles Button9.Click
        m_Emplo_oto.Text = ""
        m_GID.Text = ""
        fill_alle_Emplo()
        coo.Text = Me.ListView1.Items.Count
    End Sub
    ''' <summary>
    ''' Errors are ignored here. The first column (oto_sub) and column 1 (GID) are kept for
    ''' Button2's check.
    ''' </summary>
    Private Sub ListView1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListView1.SelectedIndexChanged
        On Error Resume Next
        If Me.ListView1.SelectedItems.Count > 0 Then
            m_Emplo_oto.Text = Me.ListView1.SelectedItems(0).Text
            m_GID.Text = Me.ListView1.SelectedItems(0).SubItems(1).Text
        End If
    End Sub
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' "مستخدم" users need U_EmploAttentionProsEdit before they can edit. Other levels skip
        ' this check.
        If U_ULevel = "مستخدم" And U_EmploAttentionProsEdit = False Then
            msgbox_f0("عفوا يا سيد :   " & My.Settings.user_in & "  ليس لديك صلاحية")
            Exit Sub
        End If

        If String.IsNullOrEmpty(m_GID.Text) OrElse Me.ListView1.SelectedItems.Count = 0 Then
            msgbox_f0("يرجى اختيار ملف تنبيه ")
            Exit Sub
        End If

        ' The subitem indexes follow listB's layout: 12 is KindNumber, 13 is TblName, 9 is the
        ' status label and 10 is the day count.
        Dim model_frm As EmploAttEit = New EmploAttEit
        model_frm.oto_ky.Text = Me.ListView1.SelectedItems(0).Text
        model_frm.Gid.Text = Me.ListView1.SelectedItems(0).SubItems(1).Text
        model_frm.TblKind.Text = Me.ListView1.SelectedItems(0).SubItems(2).Text
        model_frm.KindNumber.Text = Me.ListView1.SelectedItems(0).SubItems(12).Text
        model_frm.SpecialID.Text = Me.ListView1.SelectedItems(0).SubItems(3).Text
        model_frm.EndDate.Text = Me.ListView1.SelectedItems(0).SubItems(8).Text
        model_frm.Stu.Text = Me.ListView1.SelectedItems(0).SubItems(9).Text
        model_frm.Dayes.Text = Me.ListView1.SelectedItems(0).SubItems(10).Text
        model_frm.TblName.Text = Me.ListView1.SelectedItems(0).SubItems(13).Text
        model_frm.Show()

    End Sub
    ''' <summary>
    ''' Builds one table column per ListView column, named from the header's Tag. Then each item's
    ''' subitem texts are copied as one row. With On Error Resume Next, a failing step is skipped
    ''' and the copy carries on.
    ''' </summary>
    Public Shared Sub FromListView(ByVal table As DataTable, ByVal lvw As ListView)
        On Error Resume Next
        table.Clear()

        Dim column_count As Integer = lvw.Columns.Count

        ' Make the table columns.
        For i As Integer = 0 To lvw.Columns.Count - 1
            Dim col As ColumnHeader = lvw.Columns(i)
            table.Columns.Add(col.Tag)
        Next i

        ' Copy the contents of the ListView into the DataTable.
        For Each item As ListViewItem In lvw.Items
            ' Make an array of the correct size.
            Dim values(column_count - 1) As Object

            ' Fill the array.
            For col As Integer = 0 To column_count - 1
                values(col) = item.SubItems(col).Text
            Next col

            ' Add the values to the DataTable.
            table.Rows.Add(values)
        Next item

    End Sub
    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        Dim newtable As New DataTable()
        ' The new table has no name, so the DataSet gives it its default name on Add. The report
        ' reaches it as "table1". Column Tags must match the bound field names, such as GID, Steu
        ' and Dayes.
        FromListView(newtable, Me.ListView1)
        dsa.Tables.Clear()
        dsa.Tables.Add(newtable)
        print_report()
    End Sub



    Sub print_report()

        Dim report As New EmploAll_03

        ' Header fields come from the global group values and the logged-in user's name.
        report.GroupLogo.Image = DLookup2streem("GroupLogo", "Prop")
        report.GroupArName.Text = G_GroupArName
        report.GroupEnName.Text = G_GroupEnName
        report.GroupAdress.Text = G_GroupAdress
        report.user.Text = U_UserName


        ' The data properties are cleared first and then pointed at dsa with member "table1",
        ' which every binding below also uses.
        report.DataAdapter = Nothing
        report.DataMember = Nothing 'If dont work here there any proplem in report
        report.DataSource = Nothing 'If dont work here there any proplem in report
        report.DataAdapter = da
        report.DataMember = "table1" 'If dont work here there any proplem in report
        report.DataSource = dsa ' If dont work here there any proplem in data adapter (and row in table adapter if used)

        Dim StoreIDB As New DevExpress.XtraReports.UI.XRBinding("Text", dsa, "table1.GID") : report.GID.DataBindings.Add(StoreIDB)
        Dim ArNameB As New DevExpress.XtraReports.UI.XRBinding("Text", dsa, "table1.ArName") : report.ArName.DataBindings.Add(ArNameB)
        Dim EnNameB As New DevExpress.XtraReports.UI.XRBinding("Text", dsa, "table1.EnName") : report.EnName.DataBindings.Add(EnNameB)
        Dim NationalityB As New DevExpress.XtraReports.UI.XRBinding("Text", dsa, "table1.Nationality") : report.Nationality.DataBindings.Add(NationalityB)
        Dim EOrgArNameB As New DevExpress.XtraReports.UI.XRBinding("Text", dsa, "table1.EOrgArName") : report.EOrgArName.DataBindings.Add(EOrgArNameB)
        ' The quoted slashes keep "/" as the separator whatever the culture's date separator is.
        Dim EndDateB As New DevExpress.XtraReports.UI.XRBinding("Text", dsa, "table1.EndDate", "{0:dd'/'MM'/'yyyy}") : report.EndDate.DataBindings.Add(EndDateB)
        Dim SteuB As New DevExpress.XtraReports.UI.XRBinding("Text", dsa, "table1.Steu") : report.Steu.DataBindings.Add(SteuB)
        Dim DayesB As New DevExpress.XtraReports.UI.XRBinding("Text", dsa, "table1.Dayes") : report.Dayes.DataBindings.Add(DayesB)
        report.ShowPreview()

    End Sub

    ''' <summary>
    ''' When attached to a report's print start event, this sets the copy count from c_print.
    ''' </summary>
    Private Sub ReportOnStartPrint(ByVal sender As Object, ByVal e As PrintDocumentEventArgs)
        e.PrintDocument.PrinterSettings.Copies = c_print
    End Sub

    Private Sub atoz_Click_1(sender As Object, e As EventArgs) Handles atoz.Click
        ' Clicking flips the sort between 1 and 2, and the next fill applies it. Any other index
        ' is left unchanged.
        If atoz.ImageIndex = 1 Then
            atoz.ImageIndex = 2
        ElseIf atoz.ImageIndex = 2 Then
            atoz.ImageIndex = 1
        End If
    End Sub

    ''' <summary>
    ''' Passes the MaskedTextBox that raised the event to ChekDateFildAndConvert. Errors are
    ''' ignored.
    ''' </summary>
    Private Sub DateFrom_Leave(sender As Object, e As EventArgs)
        On Error Resume Next
        ChekDateFildAndConvert(CType(sender, MaskedTextBox))
    End Sub
    Private Sub DateTo_Leave(sender As Object, e As EventArgs)
        On Error Resume Next
        ChekDateFildAndConvert(CType(sender, MaskedTextBox))
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' Each tick swaps Panel1 between SeaGreen and Firebrick. Any other starting colour becomes
        ' Firebrick first.
        Panel1.BackColor = If(Panel1.BackColor = Color.SeaGreen, Color.Firebrick, Color.SeaGreen)
    End Sub

    Private Sub Button13_Click(sender As Object, e As EventArgs) Handles Button13.Click
        ' Clearing the text removes the TblKind clause from the next fill.
        S_TblKind.Text = ""
    End Sub
End Class
