' Searches the V_Attentions view for document-expiry alerts using the filters typed on the form,
' then lists the matching rows in ListView1 with the day count coloured by its sign. On load the
' filter combos are filled, and for the "مستخدم" level the user's security group IDs are gathered
' into GroupsText, which fill_alle_Emplo pastes into its query to limit rows to those groups.
' Selecting a row copies its key and GID into m_Emplo_oto and m_GID, which the edit buttons read.
' Printing copies whatever the list currently shows into dsa and binds report fields to it, so a
' report reflects the last search, not fresh data.
Imports System.Data.SqlClient
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraEditors

Public Class All_Attention

    ''' <summary>
    ''' cmd, da and ds are rebuilt or cleared by each search; da is left holding the last search's
    ''' adapter, which print_report hands to the report.
    ''' </summary>
    Dim cmd As SqlCommand
    Dim da As SqlDataAdapter
    Dim ds As DataSet
    Dim CON As New ClassConvertNO
    ''' <summary>
    ''' Holds only the single table built from ListView1 at print time; Button6 empties it before
    ''' each print.
    ''' </summary>
    Dim dsa As New DataSet
    Private Sub all_acounts_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load


        ds = New DataSet
        dsa = New DataSet
        Call ComboBoxData_non2(S_EmploStatus, "EmploStatus", "Hname", "Hname")

        Call ComboBoxData_non2(S_Nationality, "EmploNationalities", "NatioName", "NatioName")


        Call ComboBoxData_non3(S_TblKind, "V_Attentions", "TblKind", "TblKind")

        '-----------🞃user permession 🞃-------------

        If U_ULevel = "مستخدم" Then
            ' Must run before any search, because the group filter in fill_alle_Emplo reads
            ' GroupsText.
            Call get_User_groups()
        End If

        '-----------🞃user permession 🞃-------------

    End Sub

    ''' <summary>
    ''' Joins every SecurityGroupsID of the current user with commas, e.g. groups 3 and 7 give
    ''' "3,7". GroupsText is cleared first, so no groups or an error leaves it empty, and the search
    ''' then uses IN (NULL), which matches no row.
    ''' </summary>
    Sub get_User_groups()
        Try
            GroupsText.Text = ""

            Conn.Open()
            Dim cmdd As SqlCommand
            Dim dass As SqlDataAdapter
            Dim dss As DataSet
            Dim sql As String
            sql = "Select SecurityGroupsID from UsersSecurityGroups where UserID = @UserID"

            cmdd = New SqlCommand(sql, Conn)
            cmdd.Parameters.AddWithValue("@UserID", U_UserID)
            dass = New SqlDataAdapter(cmdd)
            dss = New DataSet
            dss.Clear()

            dass.Fill(dss, "Table1")

            Dim i As Integer = 0
            For i = 0 To dss.Tables(0).Rows.Count - 1 Step +1
                If i = 0 Then
                    GroupsText.Text = dss.Tables(0).Rows(i).Item("SecurityGroupsID").ToString
                Else
                    GroupsText.Text = GroupsText.Text & "," & dss.Tables(0).Rows(i).Item("SecurityGroupsID").ToString
                End If
            Next

            Conn.Close()
        Catch ex As Exception
            Conn.Close()
        End Try
    End Sub

    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        Me.Close()
    End Sub

    Public Sub fill_alle_Emplo()
        Try

            ListView1.Items.Clear()
            Dim DateFrom1 As String
            DateFrom1 = DateFrom.Text
            ' Text that is not a date becomes Date.MinValue; both bounds are sent as
            ' month/day/year strings, so the server does the conversion when comparing with
            ' EndDate.
            Dim Fromday As DateTime = If(IsDate(DateFrom1), CDate(DateFrom1), Date.MinValue)
            Dim FROMday1 As String = Format(Fromday, "MM/dd/yyyy")

            Dim DateTo2 As String
            DateTo2 = DateTo.Text
            Dim To2day As DateTime = If(IsDate(DateTo2), CDate(DateTo2), Date.MinValue)
            Dim To2day1 As String = Format(To2day, "MM/dd/yyyy")

            Conn.Open()
            Dim MySql As String = String.Empty

            MySql = "Select * from V_Attentions  where "


            ' An empty box gives LIKE '%' + '' + '%', which matches any non-null value, so each
            ' text filter is switched off just by leaving it empty. Because every filter below is
            ' always appended, a row with NULL in any filtered column is never returned.
            If String.IsNullOrEmpty(S_GID.Text) Then
                MySql = MySql & " GID like '%' + @GID + '%'"
            Else
                MySql = MySql & " GID = @GID"
            End If

            If U_ULevel = "مستخدم" Then
                ' The group IDs are put straight into the SQL text rather than passed as a
                ' parameter; an empty list becomes IN (NULL).
                MySql = MySql & " and GropID in (" & If(String.IsNullOrEmpty(GroupsText.Text), "NULL", GroupsText.Text) & ") "
            End If

            If String.IsNullOrEmpty(S_SpecialID.Text) Then
                MySql = MySql & " and SpecialID like '%' + @SpecialID + '%'"
            Else
                MySql = MySql & " and SpecialID = @SpecialID"
            End If

            ' @IDNumber serves twice: here as a general KindNumber filter, and below together with
            ' the identity kind.
            MySql = MySql & " and KindNumber  like '%' + @IDNumber + '%'"
            MySql = MySql & " and ArName like '%' + @ArName + '%'"

            MySql = MySql & " and EnName like '%' + @EnName + '%'"

            MySql = MySql & " and TblKind like '%' + @TblKind + '%'"

            MySql = MySql & " and Nationality like '%' + @Nationality + '%'"

            MySql = MySql & " and EOrgID like '%' + @EOrgID + '%'"

            MySql = MySql & " and EmploStatus like '%' + @EmploStatus + '%'"


            ' Each of these two boxes also pins TblKind to one fixed kind, so filling both demands
            ' two different TblKind values and no row matches.
            If Not String.IsNullOrEmpty(S_PassportNumber.Text) Then
                MySql = MySql & " and KindNumber like '%' + @PassportNumber + '%' and TblKind ='جواز السفر' "
            End If

            If Not String.IsNullOrEmpty(S_IDNumber.Text) Then
                MySql = MySql & " and KindNumber like '%' + @IDNumber + '%' and TblKind ='الهوية' "
            End If

            ' Any choice but "الكل" keeps only the alerts that end within the typed range.
            If SearchIn.Text <> "الكل" Then
                MySql = MySql & " and EndDate >= @DateFrom and EndDate <= @DateTo"
            End If



            ' ImageIndex 2 sorts by EndDate newest first and 1 oldest first; any other index
            ' appends no ORDER BY.
            If atoz.ImageIndex = 2 Then
                MySql = MySql & "  ORDER BY EndDate DESC "
            ElseIf atoz.ImageIndex = 1 Then
                MySql = MySql & "  ORDER BY EndDate  "
            End If


            cmd = New SqlCommand(MySql, Conn)
            cmd.Parameters.AddWithValue("@GID", S_GID.Text)
            cmd.Parameters.AddWithValue("@SpecialID", S_SpecialID.Text)
            cmd.Parameters.AddWithValue("@IDNumber", S_IDNumber.Text)
            cmd.Parameters.AddWithValue("@ArName", S_ArName.Text)
            cmd.Parameters.AddWithValue("@EnName", S_EnName.Text)
            cmd.Parameters.AddWithValue("@TblKind", S_TblKind.Text)
            cmd.Parameters.AddWithValue("@Nationality", S_Nationality.Text)
            cmd.Parameters.AddWithValue("@EOrgID", S_EOrgID.Text)
            cmd.Parameters.AddWithValue("@EmploStatus", S_EmploStatus.Text)
            cmd.Parameters.AddWithValue("@PassportNumber", S_PassportNumber.Text)
            cmd.Parameters.AddWithValue("@DateFrom", FROMday1)
            cmd.Parameters.AddWithValue("@DateTo", To2day1)
            da = New SqlDataAdapter(cmd)
            ds.Clear()

            da.Fill(ds, "Table1")


            Dim i As Integer = 0
            For i = 0 To ds.Tables(0).Rows.Count - 1 Step +1

                ' Fixed column layout that Button2, the colouring loop and FromListView read by
                ' position: 0 and 11 both hold oto_sub, 8 the end date, 9 a status word, 10 the
                ' raw day count, 12 KindNumber, 13 TblName.
                Dim str(13) As String
                str(0) = ds.Tables(0).Rows(i)("oto_sub").ToString
                str(1) = ds.Tables(0).Rows(i)("GID").ToString
                str(2) = ds.Tables(0).Rows(i)("TblKind").ToString
                str(3) = ds.Tables(0).Rows(i)("SpecialID").ToString
                str(4) = ds.Tables(0).Rows(i)("ArName").ToString
                str(5) = ds.Tables(0).Rows(i)("EnName").ToString
                str(6) = ds.Tables(0).Rows(i)("Nationality").ToString
                str(7) = ds.Tables(0).Rows(i)("EOrgArName").ToString

                If Not String.IsNullOrEmpty(ds.Tables(0).Rows(i)("EndDate").ToString) Then
                    ' A null EndDate gives an empty string, so only real dates reach
                    ' ToShortDateString; the else branch yields "".
                    str(8) = ds.Tables(0).Rows(i)("EndDate").ToShortDateString
                Else
                    str(8) = ds.Tables(0).Rows(i)("EndDate").ToString
                End If


                ' The status word follows the sign of betdayes: -5 gives "مضى", 12 gives "متبقى",
                ' 0 gives "اليوم". Val of an empty string is 0, but rows without a day count are
                ' dropped below anyway.
                If Val(ds.Tables(0).Rows(i)("betdayes").ToString) < 0 Then
                    str(9) = "مضى"
                ElseIf Val(ds.Tables(0).Rows(i)("betdayes").ToString) > 0 Then
                    str(9) = "متبقى"
                ElseIf Val(ds.Tables(0).Rows(i)("betdayes").ToString) = 0 Then
                    str(9) = "اليوم"
                End If

                str(10) = ds.Tables(0).Rows(i)("betdayes").ToString
                str(11) = ds.Tables(0).Rows(i)("oto_sub").ToString
                str(12) = ds.Tables(0).Rows(i)("KindNumber").ToString
                str(13) = ds.Tables(0).Rows(i)("TblName").ToString

                Dim lvi As New ListViewItem(str)


                ' Rows with no day count, or with TurnOffAlerts true, are built but not shown. coo
                ' still counts every fetched row; Button9 replaces it with the number actually
                ' shown.
                If Not String.IsNullOrEmpty(ds.Tables(0).Rows(i)("betdayes").ToString) And ds.Tables(0).Rows(i)("TurnOffAlerts").ToString <> "True" Then
                    ListView1.Items.Add(lvi)
                End If
                ListView1.EndUpdate()

                coo.Text = (i + 1)
            Next

            Conn.Close()

            ' Colours column 10 by sign: zero RoyalBlue, positive SeaGreen, negative IndianRed.
            ' UseItemStyleForSubItems must be False or the sub-item colours are ignored. The
            ' comparisons turn the text into a number implicitly.
            For i = 0 To ListView1.Items.Count() - 1
                ListView1.Items(i).UseItemStyleForSubItems = False

                If ListView1.Items(i).SubItems.Count > 1 Then
                    If ListView1.Items(i).SubItems(10).Text = 0 Then 'Ending Column color
                        ListView1.Items(i).SubItems(10).BackColor = Color.RoyalBlue
                        ListView1.Items(i).SubItems(10).ForeColor = Color.White
                    ElseIf ListView1.Items(i).SubItems(10).Text > 0 Then 'Ending Column color
                        ListView1.Items(i).SubItems(10).BackColor = Color.SeaGreen
                        ListView1.Items(i).SubItems(10).ForeColor = Color.White
                    ElseIf ListView1.Items(i).SubItems(10).Text < 0 Then 'Ending Column color
                        ListView1.Items(i).SubItems(10).BackColor = Color.IndianRed
                        ListView1.Items(i).SubItems(10).ForeColor = Color.White
                    End If
                End If
            Next
        Catch ex As Exception
            ' Any failure in building, running or reading the query ends up here, and the shared
            ' connection is closed so the next search can open it again.
            msgbox_f0("لم يتم إضافة وثائق لأي من الموظفين المسجلين")
            Conn.Close()
        End Try

    End Sub
    ''' <summary>
    ''' Clears the previous selection first so the edit buttons cannot act on a row from an earlier
    ''' list.
    ''' </summary>
    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        m_Emplo_oto.Text = ""
        m_GID.Text = ""

        fill_alle_Emplo()
        coo.Text = ListView1.Items.Count

    End Sub

    Private Sub ListView1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListView1.SelectedIndexChanged
        On Error Resume Next
        If ListView1.SelectedItems.Count > 0 Then
            m_Emplo_oto.Text = ListView1.SelectedItems(0).Text
            m_GID.Text = ListView1.SelectedItems(0).SubItems(1).Text
        End If
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Both checks are needed: m_GID can still hold text while nothing is selected.
        If String.IsNullOrEmpty(m_GID.Text) OrElse ListView1.SelectedItems.Count = 0 Then
            msgbox_f0("يرجى اختيار ملف للتعديل عليه ")
            Exit Sub
        End If

        ' The editor receives the displayed text, not raw database values: the short-date string,
        ' the status word and the day count as shown.
        Dim fmed3dils As New EmploAttEit

        fmed3dils.oto_ky.Text = ListView1.SelectedItems(0).Text
        fmed3dils.Gid.Text = ListView1.SelectedItems(0).SubItems(1).Text
        fmed3dils.TblKind.Text = ListView1.SelectedItems(0).SubItems(2).Text
        fmed3dils.KindNumber.Text = ListView1.SelectedItems(0).SubItems(12).Text
        fmed3dils.SpecialID.Text = ListView1.SelectedItems(0).SubItems(3).Text
        fmed3dils.EndDate.Text = ListView1.SelectedItems(0).SubItems(8).Text

        fmed3dils.Stu.Text = ListView1.SelectedItems(0).SubItems(9).Text
        fmed3dils.Dayes.Text = ListView1.SelectedItems(0).SubItems(10).Text
        fmed3dils.KindNumber.Text = ListView1.SelectedItems(0).SubItems(12).Text
        fmed3dils.TblName.Text = ListView1.SelectedItems(0).SubItems(13).Text
        fmed3dils.Show()

    End Sub

    ''' <summary>
    ''' Copies ListView1 into a DataTable, naming each column after that list column's Tag, so the
    ''' Tags set on ListView1 must match the names the report binds to (GID, ArName, EndDate, Steu,
    ''' Dayes and so on). Row values are taken from sub-items by position, one per column. On Error
    ''' Resume Next makes any failing add be skipped silently.
    ''' </summary>
    Public Shared Sub FromListView(ByVal table As DataTable, ByVal lvw As ListView)
        On Error Resume Next
        table.Clear()


        Dim columnCount = lvw.Columns.Count
        Dim i As Integer
        For i = 0 To lvw.Columns.Count - 1
            table.Columns.Add(lvw.Columns(i).Tag)
        Next

        For Each item As ListViewItem In lvw.Items
            Dim row(columnCount - 1) As Object
            For counter As Integer = 0 To columnCount - 1
                row(counter) = item.SubItems(counter).Text
            Next
            table.Rows.Add(row)
        Next

    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click

        ' A fresh, unnamed table is used each time; a DataSet gives an unnamed table the default
        ' name Table1, which the report's "table1" member and bindings resolve to.
        Dim p_dsa As New DataTable
        FromListView(p_dsa, ListView1)
        dsa.Tables.Clear()
        dsa.Tables.Add(p_dsa)

        Call print_report()

    End Sub

    ''' <summary>
    ''' Binds each report label to a column of dsa through "table1.&lt;column&gt;"; the header takes
    ''' the group logo, the group names and address, and the current user name.
    ''' </summary>
    Public Sub print_report()
        Dim rp As New EmploAll_03

        rp.GroupLogo.Image = DLookup2streem("GroupLogo", "Prop")
        rp.GroupArName.Text = G_GroupArName
        rp.GroupEnName.Text = G_GroupEnName
        rp.GroupAdress.Text = G_GroupAdress
        rp.user.Text = U_UserName

        ' The old data settings are cleared before the new adapter, member and source are
        ' assigned.
        rp.DataAdapter = Nothing
        rp.DataMember = Nothing
        rp.DataSource = Nothing

        rp.DataAdapter = da
        rp.DataMember = "table1"
        rp.DataSource = dsa


        Dim binding1 As New XRBinding("Text", dsa, "table1.GID")
        rp.GID.DataBindings.Add(binding1)

        Dim binding2 As New XRBinding("Text", dsa, "table1.ArName")
        rp.ArName.DataBindings.Add(binding2)

        Dim binding3 As New XRBinding("Text", dsa, "table1.EnName")
        rp.EnName.DataBindings.Add(binding3)

        Dim binding4 As New XRBinding("Text", dsa, "table1.Nationality")
        rp.Nationality.DataBindings.Add(binding4)

        Dim binding5 As New XRBinding("Text", dsa, "table1.EOrgArName")
        rp.EOrgArName.DataBindings.Add(binding5)


        Dim binding6 As New XRBinding("Text", dsa, "table1.EndDate", "{0:dd'/'MM'/'yyyy}")
        rp.EndDate.DataBindings.Add(binding6)

        Dim binding7 As New XRBinding("Text", dsa, "table1.Steu")
        rp.Steu.DataBindings.Add(binding7)

        Dim binding8 As New XRBinding("Text", dsa, "table1.Dayes")
        rp.Dayes.DataBindings.Add(binding8)


        rp.ShowPreview()
    End Sub

    Private Sub ReportOnStartPrint(ByVal sender As Object, ByVal e As DevExpress.XtraPrinting.PrintDocumentEventArgs)
        e.PrintDocument.PrinterSettings.Copies = c_print
    End Sub


    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        S_Nationality.Text = ""
    End Sub

    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click
        S_TblKind.Text = ""
    End Sub

    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click
        S_EmploStatus.Text = ""
    End Sub

    ''' <summary>
    ''' Toggles between the two sort directions; if the index starts at any other value, clicking
    ''' changes nothing.
    ''' </summary>
    Private Sub atoz_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles atoz.Click
        If atoz.ImageIndex = 1 Then
            atoz.ImageIndex = 2
        ElseIf atoz.ImageIndex = 2 Then
            atoz.ImageIndex = 1
        End If
    End Sub

    ''' <summary>
    ''' Opens the account picker as a dialog; on OK, sub-item 1 of its selected row becomes the
    ''' EOrgID filter and sub-item 2 the displayed name.
    ''' </summary>
    Private Sub Button16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button16.Click
        Dim frm As New acount_in
        frm.s1.Focus()
        frm.fill_all_acounts()
        frm.s1.Focus()

        If frm.ShowDialog = Windows.Forms.DialogResult.OK Then
            S_EOrgID.Text = frm.ListView1.SelectedItems(0).SubItems(1).Text
            S_EOrgArName.Text = frm.ListView1.SelectedItems(0).SubItems(2).Text
        End If
    End Sub

    ''' <summary>
    ''' The date boxes are only disabled, not cleared; fill_alle_Emplo ignores them while "الكل" is
    ''' chosen.
    ''' </summary>
    Private Sub SearchIn_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SearchIn.SelectedIndexChanged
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
        On Error Resume Next
        Call ChekDateFildAndConvert(CType(sender, MaskedTextBox))
    End Sub

    Private Sub DateTo_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles DateTo.Leave
        On Error Resume Next
        Call ChekDateFildAndConvert(CType(sender, MaskedTextBox))
    End Sub

    Private Sub DTP1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DTP1.ValueChanged
        ' The picker's value is written in day/month/year form and then handed to the same check
        ' used when the box loses focus.
        DateFrom.Text = Format(CDate(DTP1.Text), "dd/MM/yyyy")
        Call ChekDateFildAndConvert(DateFrom)
    End Sub

    Private Sub DTP2_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DTP2.ValueChanged
        DateTo.Text = Format(CDate(DTP2.Text), "dd/MM/yyyy")
        Call ChekDateFildAndConvert(DateTo)
    End Sub

    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        S_EOrgArName.Text = ""
        S_EOrgID.Text = ""
    End Sub
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click


        ' The permission check comes before the selection check, so a user without the right is
        ' refused even with a row selected.
        If U_ULevel = "مستخدم" And U_EmlpoBasicEdit = False Then

            msgbox_f0("عفوا يا سيد :   " & My.Settings.user_in & "  ليس لديك صلاحية")
            Exit Sub
        End If
        If String.IsNullOrEmpty(m_Emplo_oto.Text) Then
            msgbox_f0("يرجى اختيار ملف للتعديل عليه ")
            Exit Sub
        End If

        Dim FRMT_EmploFile As New EmploFile
        FRMT_EmploFile.hala.Text = "edit"
        FRMT_EmploFile.hala2.Text = "تعديل"
        FRMT_EmploFile.MdiParent = g_mainform
        FRMT_EmploFile.Show()


        ' Single quotes are doubled so a GID such as O'Neil becomes 'O''Neil' and stays inside the
        ' literal; the string is assigned before t_Open_Emplo is called.
        SQLstr_EmploFile = "SELECT * FROM EmploMain WHERE GID='" & m_GID.Text.Replace("'", "''") & "'"

        FRMT_EmploFile.t_Open_Emplo()
        FRMT_EmploFile.reset_butons()
    End Sub

End Class
