' Employee file browser. It loads the lookup lists, runs a filtered and sorted search over
' EmploMain, and lists the results in ListView1. From the selected row it opens employee file
' forms in new, edit or view mode, deletes a file together with its documents, absences and
' contracts, and prints two reports. The selected row is held in m_Emplo_oto and m_GID, and the
' edit, view, delete and document-count steps all read from them. For the restricted level, Load
' fills GroupsText with the user's security groups, and the search limits rows to those groups.
' The reports bind to the da and ds left by the last search, so a search must run before printing.
Imports System
Imports System.Data
Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports DevExpress
Imports DevExpress.XtraReports.UI
Imports System.Windows.Forms
Imports System.Drawing


Public Class All_Emplo

    ''' <summary>
    ''' cmd, da and ds hold the most recent search. print_report and print_report_02 bind to them,
    ''' so the reports show what the last search returned, not what the filter boxes hold now.
    ''' </summary>
    Dim cmd As SqlCommand
    Dim da As SqlDataAdapter
    Dim ds As DataSet
    Private CON As New ClassConvertNO

    Private Sub all_acounts_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load

        ' ds is created once here and reused. fill_alle_Emplo clears it before each fill, so it
        ' only ever holds the "Search" table.
        ds = New DataSet


        ' Each lookup combo uses the same column for display and value, so the search receives the
        ' chosen text itself.
        Call ComboBoxData_non2(S_EmploStatus, "EmploStatus", "Hname", "Hname")

        Call ComboBoxData_non2(S_Nationality, "EmploNationalities", "NatioName", "NatioName")

        Call ComboBoxData_non2(S_Job, "EmploJobs", "JobAName", "JobAName")
        Call ComboBoxData_non2(S_Actualjob, "EmploJobs", "JobAName", "JobAName")

        Call ComboBoxData_non3(Owner, "EmploMain", "Owner", "Owner")

        ' Only this level gets group filtering. GroupsText must be filled before the first search,
        ' because fill_alle_Emplo splits it to build the GropID list.
        If U_ULevel = "مستخدم" Then
            get_User_groups()
        Else
        End If

        If U_ULevel = "مستخدم" Then
            If u_wared_khs = True Then

            ElseIf u_wared_khs = False Then

            End If

            If u_wared_ser = True Then
            ElseIf u_wared_ser = False Then

            End If

            If u_wared_am = True Then
            ElseIf u_wared_am = False Then

            End If
        Else
        End If


    End Sub
    ''' <summary>
    ''' Collects the current user's security group IDs into GroupsText as a comma-separated list.
    ''' For example, rows 3 and 7 give "3,7". The box is cleared first, so if the query throws, the
    ''' catch leaves it empty.
    ''' </summary>
    Sub get_User_groups()
        Try

            GroupsText.Text = ""

            '1-ouverture de la connection*
            Conn.Open()

            Dim strsqa As String = String.Empty
            strsqa = "Select SecurityGroupsID from UsersSecurityGroups where UserID = @UserID"

            Dim cmda As SqlCommand = New SqlCommand(strsqa, Conn)
            cmda.Parameters.AddWithValue("@UserID", " " & U_UserID)
            Dim da As SqlDataAdapter = New SqlDataAdapter(cmda)

            Dim ds As DataSet = New DataSet
            ds.Clear()
            da.Fill(ds, "Table1")

            Dim Icout As Integer = 0

            ' The first row sets the text and each later row appends a comma and its ID, so the
            ' list has no leading or trailing comma.
            For Icout = 0 To ds.Tables(0).Rows.Count - 1
                If Icout = 0 Then
                    GroupsText.Text = ds.Tables(0).Rows(Icout)("SecurityGroupsID").ToString
                Else
                    GroupsText.Text = GroupsText.Text & "," & ds.Tables(0).Rows(Icout)("SecurityGroupsID").ToString
                End If
                Dim t(6) As String
            Next
            ' Conn is shared by every method here, and Open on a connection that is already open
            ' throws. It is closed on both the success and catch paths.
            Conn.Close()
        Catch ex As Exception
            Conn.Close()
        End Try


    End Sub
    ''' <summary>
    ''' Opens a blank employee file in "new" mode after the permission check. Its defaults are
    ''' copied from the Prop settings row.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        If U_ULevel = "مستخدم" And U_EmlpoBasicAdd = False Then
            Call msgbox_f0("عفوا يا سيد : " & My.Settings.user_in & "  ليس لديك صلاحية")
        Else
            Dim EmploFileF As New EmploFile()


            EmploFileF.hala.Text = "new"
            EmploFileF.hala2.Text = "جديد"

            Try
                Dim sSQL As String = "SELECT  * FROM Prop "
                Dim cmds As New SqlCommand(sSQL, Conn)
                Conn.Open()
                Dim read As SqlDataReader = cmds.ExecuteReader()
                ' Only the first Prop row is read. If Prop is empty or a column is missing, the
                ' read throws and the catch closes the connection. The form still opens, with any
                ' fields not yet set left blank.
                read.Read()

                EmploFileF.WorkingHours.Text = read("PropWorkingHours").ToString
                EmploFileF.OvertimeAverage.Text = read("PropOvertimeAverage").ToString
                EmploFileF.AbsenceAverage.Text = read("PropAbsenceAverage").ToString

                EmploFileF.SalaryTransportationPer.Text = read("PropSalaryTransportationPer").ToString
                EmploFileF.HousingPolicy.Text = read("PropHousingPolicy").ToString
                EmploFileF.HousingPolicyPayed.Text = read("PropHousingPolicyPayed").ToString

                EmploFileF.VacationLessYears.Text = read("PropVacationLessYears").ToString
                EmploFileF.VacationFor5year.Text = read("PropVacationFor5year").ToString
                EmploFileF.VacationForAfter5year.Text = read("PropVacationForAfter5year").ToString

                ' Checked is a Boolean, so each string is converted implicitly. "True" or "False"
                ' convert; any other text throws, skipping the remaining fields.
                EmploFileF.VacationSalaryHousing.Checked = read("PropVacationSalaryHousing").ToString
                EmploFileF.VacationSalaryTransportation.Checked = read("PropVacationSalaryTransportation").ToString
                EmploFileF.VacationSalaryFood.Checked = read("PropVacationSalaryFood").ToString
                EmploFileF.VacationSalaryContact.Checked = read("PropVacationSalaryContact").ToString
                EmploFileF.VacationSalaryOther.Checked = read("PropVacationSalaryOther").ToString

                EmploFileF.EndServiceLessYears.Text = read("PropEndServiceLessYears").ToString
                EmploFileF.EndServiceSalaryHousing.Checked = read("PropEndServiceSalaryHousing").ToString
                EmploFileF.EndServiceSalaryTransportation.Checked = read("PropEndServiceSalaryTransportation").ToString
                EmploFileF.EndServiceSalaryFood.Checked = read("PropEndServiceSalaryFood").ToString
                EmploFileF.EndServiceSalaryContact.Checked = read("PropEndServiceSalaryContact").ToString
                EmploFileF.EndServiceSalaryOther.Checked = read("PropEndServiceSalaryOther").ToString

                read.Close()
                Conn.Close()

            Catch ex As Exception
                Conn.Close()
            End Try

            ' MdiParent is set and maxid_GID is called before Show, so the form opens as a child
            ' of g_mainform with that call already made.
            EmploFileF.MdiParent = g_mainform

            EmploFileF.maxid_GID()
            EmploFileF.Show()
            EmploFileF.Focus()


        End If
    End Sub

    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Builds one parameterized SELECT over EmploMain from the search boxes, fills ds as "Search",
    ''' and lists each row in ListView1. Only the sort clause is taken from fixed text rather than
    ''' from a parameter.
    ''' </summary>
    Sub fill_alle_Emplo()
        Try
            ListView1.Items.Clear()
            Conn.Open()

            Dim strs As String = String.Empty
            ' LIKE '%%' matches every non-null WorkType. It gives the WHERE clause a start so that
            ' each later condition can begin with "and".
            strs = "Select * from EmploMain where WorkType Like '%%' "
            Dim groupIds() As String = New String() {}
            ' For the restricted level, one numbered parameter is added per group ID. For example,
            ' "3,7" gives "GropID in (@GropID0,@GropID1)". An empty GroupsText splits into one
            ' empty string, giving a single parameter with value ''.
            If U_ULevel = "مستخدم" Then
                groupIds = GroupsText.Text.Split(","c)
                Dim groupParams(groupIds.Length - 1) As String
                For g As Integer = 0 To groupIds.Length - 1
                    groupParams(g) = "@GropID" & g
                Next
                strs = strs & " and GropID in (" & String.Join(",", groupParams) & ") "
            End If

            ' An empty GID box becomes LIKE '%' + '' + '%', which matches any non-null GID. A
            ' filled box needs an exact match, so "12" does not find "120". SpecialID works the
            ' same way.
            If String.IsNullOrEmpty(S_GID.Text) Then
                strs = strs & " and GID like '%' + @GID + '%'"
            Else
                strs = strs & " and GID = @GID"
            End If
            If String.IsNullOrEmpty(S_SpecialID.Text) Then
                strs = strs & " and SpecialID like '%' + @SpecialID + '%'"
            Else
                strs = strs & " and SpecialID = @SpecialID"
            End If

            ' These four filters are added only when their box has text. An empty box therefore
            ' also admits rows where that column is NULL.
            If Not String.IsNullOrEmpty(Owner.Text) Then
                strs = strs & " and Owner = @Owner"
            End If

            If Not String.IsNullOrEmpty(S_IDNumber.Text) Then
                strs = strs & " and IDNumber like '%' + @IDNumber + '%' "
            End If

            If Not String.IsNullOrEmpty(S_PassportNumber.Text) Then
                strs = strs & " and PassportNumber like '%' + @PassportNumber + '%' "
            End If

            If Not String.IsNullOrEmpty(S_EmploStatus.Text) Then
                strs = strs & " and EmploStatus like '%' + @EmploStatus + '%'"
            End If

            ' These LIKE filters always apply. With an empty box each one matches any non-null
            ' value, so a row with NULL in any of these columns is left out.
            strs = strs & " and EmploMain.ArName like '%' + @ArName + '%'"
            strs = strs & " and EnName like '%' + @EnName + '%'"
            strs = strs & " and Job like '%' + @Job + '%'"
            strs = strs & " and Actualjob like '%' + @Actualjob + '%'"
            strs = strs & " and CitizenNo like '%' + @CitizenNo + '%'"
            strs = strs & " and Nationality like '%' + @Nationality + '%'"
            strs = strs & " and EType like '%' + @EType + '%'"
            strs = strs & " and EOrgID like '%' + @EOrgID + '%'"
            strs = strs & " and EmploMain.UserCreated like '%' + @UserCreated + '%'"
            strs = strs & " and OtherInfo like '%' + @OtherInfo + '%'"

            ' The sort column comes from OrderBy's text. atoz.ImageIndex 2 sorts descending and 1
            ' sorts ascending; any other index adds no ORDER BY. An unknown or cleared OrderBy
            ' falls back to GID.
            Select Case OrderBy.Text
                Case "رقم الملف"
                    If atoz.ImageIndex = 2 Then
                        strs = strs & "  ORDER BY GID DESC "

                    ElseIf atoz.ImageIndex = 1 Then
                        strs = strs & "  ORDER BY GID  "

                    End If
                Case "الإسم"
                    If atoz.ImageIndex = 2 Then
                        strs = strs & "  ORDER BY ArName DESC "

                    ElseIf atoz.ImageIndex = 1 Then
                        strs = strs & "  ORDER BY ArName  "

                    End If
                Case "الجنسية"
                    If atoz.ImageIndex = 2 Then
                        strs = strs & "  ORDER BY Nationality DESC "

                    ElseIf atoz.ImageIndex = 1 Then
                        strs = strs & "  ORDER BY Nationality  "

                    End If
                Case "المهنة"
                    If atoz.ImageIndex = 2 Then
                        strs = strs & "  ORDER BY Job DESC "

                    ElseIf atoz.ImageIndex = 1 Then
                        strs = strs & "  ORDER BY Job  "

                    End If
                Case "موقع العمل"
                    If atoz.ImageIndex = 2 Then
                        strs = strs & "  ORDER BY EOrgArName DESC "

                    ElseIf atoz.ImageIndex = 1 Then
                        strs = strs & "  ORDER BY EOrgArName  "

                    End If
                Case "تاريخ التعيين"
                    If atoz.ImageIndex = 2 Then
                        strs = strs & "  ORDER BY HiringDate DESC "

                    ElseIf atoz.ImageIndex = 1 Then
                        strs = strs & "  ORDER BY HiringDate  "

                    End If
                Case "تاريخ الميلاد"
                    If atoz.ImageIndex = 2 Then
                        strs = strs & "  ORDER BY BirthDate DESC "

                    ElseIf atoz.ImageIndex = 1 Then
                        strs = strs & "  ORDER BY BirthDate  "

                    End If
                Case Else
                    If atoz.ImageIndex = 2 Then
                        strs = strs & "  ORDER BY GID DESC "

                    ElseIf atoz.ImageIndex = 1 Then
                        strs = strs & "  ORDER BY GID  "

                    End If

            End Select


            ' Every parameter is added, even when its condition was skipped above. Group values
            ' are trimmed, so "3, 7" still binds "7".
            cmd = New SqlCommand(strs, Conn)
            For g As Integer = 0 To groupIds.Length - 1
                cmd.Parameters.AddWithValue("@GropID" & g, groupIds(g).Trim())
            Next
            cmd.Parameters.AddWithValue("@GID", S_GID.Text)
            cmd.Parameters.AddWithValue("@SpecialID", S_SpecialID.Text)
            cmd.Parameters.AddWithValue("@Owner", Owner.Text)
            cmd.Parameters.AddWithValue("@IDNumber", S_IDNumber.Text)
            cmd.Parameters.AddWithValue("@PassportNumber", S_PassportNumber.Text)
            cmd.Parameters.AddWithValue("@EmploStatus", S_EmploStatus.Text)
            cmd.Parameters.AddWithValue("@ArName", S_ArName.Text)
            cmd.Parameters.AddWithValue("@EnName", S_EnName.Text)
            cmd.Parameters.AddWithValue("@Job", S_Job.Text)
            cmd.Parameters.AddWithValue("@Actualjob", S_Actualjob.Text)
            cmd.Parameters.AddWithValue("@CitizenNo", S_CitizenNo.Text)
            cmd.Parameters.AddWithValue("@Nationality", S_Nationality.Text)
            cmd.Parameters.AddWithValue("@EType", S_EType.Text)
            cmd.Parameters.AddWithValue("@EOrgID", S_EOrgID.Text)
            cmd.Parameters.AddWithValue("@UserCreated", S_UserCreated.Text)
            cmd.Parameters.AddWithValue("@OtherInfo", S_OtherInfo.Text)
            da = New SqlDataAdapter(cmd)
            ' Clear empties the previous result so Fill does not append to it. Because ds holds
            ' only "Search", Tables(0) below is that same table.
            ds.Clear()

            da.Fill(ds, "Search")
            Dim i As Integer = 0

            For i = 0 To ds.Tables("Search").Rows.Count - 1

                ' Column 0 (the item text) is Emplo_oto and column 1 is GID.
                ' ListView1_SelectedIndexChanged reads them back by these positions, so their
                ' order must stay.
                Dim t(10) As String
                t(0) = ds.Tables(0).Rows(i)("Emplo_oto").ToString
                t(1) = ds.Tables(0).Rows(i)("GID").ToString

                t(2) = ds.Tables(0).Rows(i)("SpecialID").ToString
                t(3) = ds.Tables(0).Rows(i)("ArName").ToString
                t(4) = ds.Tables(0).Rows(i)("EnName").ToString
                t(5) = ds.Tables(0).Rows(i)("CitizenNo").ToString
                t(6) = ds.Tables(0).Rows(i)("Nationality").ToString

                t(7) = ds.Tables(0).Rows(i)("Job").ToString
                t(8) = ds.Tables(0).Rows(i)("EOrgArName").ToString

                Dim lvitem As New System.Windows.Forms.ListViewItem(t)
                ListView1.Items.Add(lvitem)

                ListView1.EndUpdate()
            Next
            Conn.Close()

        Catch ex As Exception
            ' Any failure while querying or listing lands here with a generic message. The list
            ' keeps whatever rows were added before the error.
            Call msgbox_f0("حدث خطأ غير معروف أثناء تخزين البيانات يرجى التدقيق والمحاوله مره أخرى ")
            Conn.Close()
        End Try

    End Sub
    ''' <summary>
    ''' Clears the current selection first, so edit, view and delete cannot act on a row that a new
    ''' search removed. coo then shows the number of rows listed.
    ''' </summary>
    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        m_Emplo_oto.Text = ""
        m_GID.Text = ""
        fill_alle_Emplo()
        coo.Text = ListView1.Items.Count
    End Sub

    Private Sub ListView1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListView1.SelectedIndexChanged
        ' With On Error Resume Next, failing statements are skipped. When nothing is selected, the
        ' previous m_ values remain and the count below uses them.
        On Error Resume Next
        If ListView1.SelectedItems.Count > 0 Then
            m_Emplo_oto.Text = ListView1.SelectedItems(0).Text
            m_GID.Text = ListView1.SelectedItems.Item(0).SubItems(1).Text
        End If

        ' coo2 counts the rows in Tb_Files with folder1 'Emplo' for the selected GID. Single
        ' quotes are doubled because the value is concatenated into the criteria text.
        coo2.Text = Dcount("id_ky", "Tb_Files", "folder1='Emplo' and id_ky='" & m_GID.Text.Replace("'", "''") & "'")

    End Sub
    ''' <summary>
    ''' Opens the selected file in "edit" mode. The permission check comes first, then a selection
    ''' is required.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click

        If U_ULevel = "مستخدم" And U_EmlpoBasicEdit = False Then
            Call msgbox_f0("عفوا يا سيد :   " & My.Settings.user_in & "  ليس لديك صلاحية")
            Exit Sub
        End If

        If String.IsNullOrEmpty(m_Emplo_oto.Text) = True Then
            Call msgbox_f0("يرجى اختيار ملف للتعديل عليه ")
        Else
            Dim EmploFileF As New EmploFile()
            EmploFileF.hala.Text = "edit"
            EmploFileF.hala2.Text = "تعديل"

            EmploFileF.MdiParent = g_mainform
            EmploFileF.Show()

            ' The query for the chosen file is stored in the shared SQLstr_EmploFile just before
            ' t_Open_Emplo is called. Doubling quotes keeps an apostrophe in the key from ending
            ' the literal.
            SQLstr_EmploFile = "SELECT * FROM EmploMain WHERE Emplo_oto='" & m_Emplo_oto.Text.Replace("'", "''") & "'"
            EmploFileF.t_Open_Emplo()
            EmploFileF.reset_butons()

        End If
    End Sub

    ''' <summary>
    ''' Deletes the selected file's rows in Tb_Files, matched on GID with tbl_kind 'Emplo'. Like the
    ''' two helpers below, it opens Conn itself and has no Try, so Conn must be closed on entry and
    ''' errors reach the caller.
    ''' </summary>
    Sub dell_sub_docs()
        Dim cmd As New SqlCommand
        cmd.Connection = Conn
        cmd.CommandType = CommandType.Text
        cmd.CommandText = "DELETE FROM Tb_Files WHERE id_ky = @id_ky and tbl_kind ='Emplo'"
        cmd.Parameters.AddWithValue("@id_ky", m_GID.Text)
        Conn.Open()
        cmd.ExecuteNonQuery()

        Conn.Close()

    End Sub
    ''' <summary>
    ''' Deletes every absence row whose EmploGID equals the selected file number.
    ''' </summary>
    Sub dell_EmploAbsence()
        Dim cmd As New SqlCommand
        cmd.Connection = Conn
        cmd.CommandType = CommandType.Text
        cmd.CommandText = "DELETE FROM EmploAbsence WHERE EmploGID = @EmploGID"
        cmd.Parameters.AddWithValue("@EmploGID", m_GID.Text)
        Conn.Open()
        cmd.ExecuteNonQuery()

        Conn.Close()

    End Sub

    ''' <summary>
    ''' Deletes every contract row whose EmploGID equals the selected file number.
    ''' </summary>
    Sub dell_EmploContracts()
        Dim cmd As New SqlCommand
        cmd.Connection = Conn
        cmd.CommandType = CommandType.Text
        cmd.CommandText = "DELETE FROM EmploContracts WHERE EmploGID = @EmploGID"
        cmd.Parameters.AddWithValue("@EmploGID", m_GID.Text)
        Conn.Open()
        cmd.ExecuteNonQuery()

        Conn.Close()

    End Sub

    ''' <summary>
    ''' Deletes the selected employee after a permission check, a selection check and a
    ''' confirmation. The main row is deleted first, then its dependent rows.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        If U_ULevel = "مستخدم" And U_EmlpoBasicDell = False Then
            Call msgbox_f0("عفوا يا سيد : " & My.Settings.user_in & "  ليس لديك صلاحية")
            Exit Sub
        End If

        If String.IsNullOrEmpty(m_Emplo_oto.Text) = True Then
            Call msgbox_f0("يرجى اختيار ملف موظف للحذف ")
            Exit Sub
        End If

        ' msgbox_30 shows the question, and its answer is read from msgbox_3.DialogResult. Only
        ' Yes continues.
        Call msgbox_30(" سوف يؤجي إلى حذف بيانات الموظف وجميع تفرعاته .... هل أنت متأكد من هذا الإجراء")
        If msgbox_3.DialogResult = DialogResult.Yes Then
            Dim cmd As New SqlCommand()
            cmd.Connection = Conn
            cmd.CommandType = CommandType.Text
            cmd.CommandText = "DELETE FROM EmploMain WHERE Emplo_oto = @Emplo_oto"
            cmd.Parameters.AddWithValue("@Emplo_oto", m_Emplo_oto.Text)
            Dim rowsDeleted As Integer
            Conn.Open()
            ' Finally closes the shared connection even if the delete throws; the exception then
            ' leaves this handler.
            Try
                rowsDeleted = cmd.ExecuteNonQuery()
            Finally
                Conn.Close()
            End Try

            ' rowsDeleted converts to Boolean. A count of 0, meaning no row matched Emplo_oto,
            ' skips the child deletes; any positive count runs them.
            If rowsDeleted Then
                ' Conn is already closed here, because each child delete opens the same shared
                ' connection itself and would fail if it were still open.
                ' Documents, absences and contracts are matched by m_GID (the file number), not by
                ' Emplo_oto, so the selection must set both.
                Call dell_sub_docs()

                Call dell_EmploAbsence()
                Call dell_EmploContracts()

                Call msgbox_save2n("تم حذف الملف الذي اخترته بجميع ملحقاته")
                ' Refreshing through Button9 also clears m_Emplo_oto and m_GID, so another delete
                ' needs a new selection.
                Button9.PerformClick()
            End If
        End If

    End Sub

    ''' <summary>
    ''' Runs the general list report for users who pass the print permission check.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        If U_ULevel = "مستخدم" And U_PrintBasuc = False Then
            Call msgbox_f0("عفوا يا سيد : " & My.Settings.user_in & "  ليس لديك صلاحية")
            Exit Sub
        End If
        Call print_report()
    End Sub
    ''' <summary>
    ''' Prints the general employee list. It binds each report label to a column of the "Search"
    ''' table from the last search and shows a preview.
    ''' </summary>
    Sub print_report()
        Dim RptLis As New EmploAll_01()

        RptLis.GroupLogo.Image = DLookup2streem("GroupLogo", "Prop")

        RptLis.GroupArName.Text = G_GroupArName
        RptLis.GroupEnName.Text = G_GroupEnName
        RptLis.GroupAdress.Text = G_GroupAdress
        RptLis.user.Text = U_UserName


        Dim bindingx1 As DevExpress.XtraReports.UI.XRBinding

        ' The report's source is reset, then pointed at the shared da and ds with DataMember
        ' "Search". Before any search has run, ds has no "Search" table.
        RptLis.DataAdapter = Nothing
        RptLis.DataMember = Nothing
        RptLis.DataSource = Nothing

        RptLis.DataAdapter = da
        RptLis.DataMember = "Search"
        RptLis.DataSource = ds

        ' Each binding maps a label's Text to a "Search.Column" path in ds, so a column renamed in
        ' the query must be renamed here too.
        bindingx1 = New DevExpress.XtraReports.UI.XRBinding("Text", ds, "Search.GID")
        RptLis.GID.DataBindings.Add(bindingx1)

        bindingx1 = New DevExpress.XtraReports.UI.XRBinding("Text", ds, "Search.SpecialID")
        RptLis.SpecialID.DataBindings.Add(bindingx1)

        bindingx1 = New DevExpress.XtraReports.UI.XRBinding("Text", ds, "Search.ArName")
        RptLis.ArName.DataBindings.Add(bindingx1)

        bindingx1 = New DevExpress.XtraReports.UI.XRBinding("Text", ds, "Search.EnName")
        RptLis.EnName.DataBindings.Add(bindingx1)

        bindingx1 = New DevExpress.XtraReports.UI.XRBinding("Text", ds, "Search.Nationality")
        RptLis.Nationality.DataBindings.Add(bindingx1)

        bindingx1 = New DevExpress.XtraReports.UI.XRBinding("Text", ds, "Search.IDNumber")
        RptLis.IDNumber.DataBindings.Add(bindingx1)

        ' The quoted slashes are literal separators, so a date of 5 March 2020 prints as
        ' 05/03/2020 whatever the culture's date separator.
        bindingx1 = New DevExpress.XtraReports.UI.XRBinding("Text", ds, "Search.HiringDate", "{0:dd'/'MM'/'yyyy}")
        RptLis.HiringDate.DataBindings.Add(bindingx1)

        bindingx1 = New DevExpress.XtraReports.UI.XRBinding("Text", ds, "Search.BirthDate", "{0:dd'/'MM'/'yyyy}")
        RptLis.BirthDate.DataBindings.Add(bindingx1)

        bindingx1 = New DevExpress.XtraReports.UI.XRBinding("Text", ds, "Search.Job")
        RptLis.Job.DataBindings.Add(bindingx1)

        bindingx1 = New DevExpress.XtraReports.UI.XRBinding("Text", ds, "Search.EOrgArName")
        RptLis.EOrgArName.DataBindings.Add(bindingx1)

        bindingx1 = New DevExpress.XtraReports.UI.XRBinding("Text", ds, "Search.EmploStatus")
        RptLis.EmploStatus.DataBindings.Add(bindingx1)

        RptLis.ShowPreview()


    End Sub
    ''' <summary>
    ''' Prints the salary report from the same last search result. The salary columns and SalaryAll
    ''' are shown as stored, with no sums computed here.
    ''' </summary>
    Sub print_report_02()
        Dim RptLis As New EmploAll_02()

        RptLis.GroupLogo.Image = DLookup2streem("GroupLogo", "Prop")

        RptLis.GroupArName.Text = G_GroupArName
        RptLis.GroupEnName.Text = G_GroupEnName
        RptLis.GroupAdress.Text = G_GroupAdress
        RptLis.user.Text = U_UserName


        Dim bindingx1 As DevExpress.XtraReports.UI.XRBinding

        RptLis.DataAdapter = Nothing
        RptLis.DataMember = Nothing
        RptLis.DataSource = Nothing

        RptLis.DataAdapter = da
        RptLis.DataMember = "Search"
        RptLis.DataSource = ds

        bindingx1 = New DevExpress.XtraReports.UI.XRBinding("Text", ds, "Search.GID")
        RptLis.GID.DataBindings.Add(bindingx1)


        bindingx1 = New DevExpress.XtraReports.UI.XRBinding("Text", ds, "Search.ArName")
        RptLis.ArName.DataBindings.Add(bindingx1)

        bindingx1 = New DevExpress.XtraReports.UI.XRBinding("Text", ds, "Search.Nationality")
        RptLis.Nationality.DataBindings.Add(bindingx1)

        bindingx1 = New DevExpress.XtraReports.UI.XRBinding("Text", ds, "Search.Job")
        RptLis.Job.DataBindings.Add(bindingx1)

        bindingx1 = New DevExpress.XtraReports.UI.XRBinding("Text", ds, "Search.EOrgArName")
        RptLis.EOrgArName.DataBindings.Add(bindingx1)

        bindingx1 = New DevExpress.XtraReports.UI.XRBinding("Text", ds, "Search.SalaryBasic")
        RptLis.SalaryBasic.DataBindings.Add(bindingx1)
        bindingx1 = New DevExpress.XtraReports.UI.XRBinding("Text", ds, "Search.SalaryHousing")
        RptLis.SalaryHousing.DataBindings.Add(bindingx1)

        bindingx1 = New DevExpress.XtraReports.UI.XRBinding("Text", ds, "Search.SalaryTransportation")
        RptLis.SalaryTransportation.DataBindings.Add(bindingx1)

        bindingx1 = New DevExpress.XtraReports.UI.XRBinding("Text", ds, "Search.SalaryFood")
        RptLis.SalaryFood.DataBindings.Add(bindingx1)

        bindingx1 = New DevExpress.XtraReports.UI.XRBinding("Text", ds, "Search.SalaryContact")
        RptLis.SalaryContact.DataBindings.Add(bindingx1)

        bindingx1 = New DevExpress.XtraReports.UI.XRBinding("Text", ds, "Search.SalaryOther")
        RptLis.SalaryOther.DataBindings.Add(bindingx1)

        bindingx1 = New DevExpress.XtraReports.UI.XRBinding("Text", ds, "Search.SalaryAll")
        RptLis.SalaryAll.DataBindings.Add(bindingx1)


        RptLis.ShowPreview()


    End Sub
    ''' <summary>
    ''' Sets the number of printed copies to the value in c_print when printing starts.
    ''' </summary>
    Private Sub ReportOnStartPrint(ByVal sender As Object, ByVal e As DevExpress.XtraPrinting.PrintDocumentEventArgs)

        e.PrintDocument.PrinterSettings.Copies = c_print

    End Sub

    ''' <summary>
    ''' Opens the selected file in "view" mode, using the same steps as edit but with its own
    ''' permission flag.
    ''' </summary>
    Private Sub ListView1_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListView1.DoubleClick

        If U_ULevel = "مستخدم" And U_EmlpoBasicExplor = False Then
            Call msgbox_f0("عفوا يا سيد : " & My.Settings.user_in & "  ليس لديك صلاحية")
            Exit Sub
        End If

        If String.IsNullOrEmpty(m_Emplo_oto.Text) = True Then
            Call msgbox_f0("يرجى اختيار ملف لعرضه  ")
        Else

            Dim EmploFileF As New EmploFile()

            EmploFileF.hala.Text = "view"
            EmploFileF.hala2.Text = "عرض"

            EmploFileF.MdiParent = g_mainform
            EmploFileF.Show()

            ' As in edit, the file's query is stored in SQLstr_EmploFile right before
            ' t_Open_Emplo, with quotes doubled.
            SQLstr_EmploFile = "SELECT * FROM EmploMain WHERE Emplo_oto='" & m_Emplo_oto.Text.Replace("'", "''") & "'"
            EmploFileF.t_Open_Emplo()
            EmploFileF.reset_butons()



        End If
    End Sub

    ''' <summary>
    ''' Each clear button like this one blanks one search box. On the next search that filter then
    ''' matches any non-null value, or is left out for the optional filters.
    ''' </summary>
    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        S_EType.Text = ""
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        S_Nationality.Text = ""
    End Sub

    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click
        S_Job.Text = ""
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        S_Actualjob.Text = ""
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        S_UserCreated.Text = ""
    End Sub

    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click
        S_EmploStatus.Text = ""
    End Sub

    ''' <summary>
    ''' Toggles the sort direction between ascending (1) and descending (2). Any other index is left
    ''' as it is.
    ''' </summary>
    Private Sub atoz_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles atoz.Click
        If atoz.ImageIndex = 1 Then
            atoz.ImageIndex = 2
        ElseIf atoz.ImageIndex = 2 Then
            atoz.ImageIndex = 1
        End If
    End Sub

    ''' <summary>
    ''' Opens the account picker so the user can choose a work location for the EOrgID filter.
    ''' </summary>
    Private Sub Button16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button16.Click
        Dim FormAcount As New acount_in
        FormAcount.s1.Focus()
        FormAcount.fill_all_acounts()
        FormAcount.s1.Focus()
        If (FormAcount.ShowDialog() = DialogResult.OK) Then

            ' The picker's column 1 gives the ID used by the filter and column 2 the display name.
            ' SelectedItems(0) requires a row to be selected when OK is returned.
            S_EOrgID.Text = FormAcount.ListView1.SelectedItems(0).SubItems(1).Text
            S_EOrgArName.Text = FormAcount.ListView1.SelectedItems(0).SubItems(2).Text

        End If


    End Sub

    Private Sub Button18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button18.Click
        S_CitizenNo.Text = ""
    End Sub

    ''' <summary>
    ''' Both boxes are cleared because the search filters on S_EOrgID; clearing only the name would
    ''' keep the filter.
    ''' </summary>
    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        S_EOrgArName.Text = ""
        S_EOrgID.Text = ""
    End Sub

    ''' <summary>
    ''' Runs the salary report only for users who pass the financial print permission check.
    ''' </summary>
    Private Sub Button17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button17.Click
        If U_ULevel = "مستخدم" And U_PrintFinancial = False Then
            Call msgbox_f0("عفوا يا سيد : " & My.Settings.user_in & "  ليس لديك صلاحية")
            Exit Sub
        End If
        Call print_report_02()
    End Sub

    Private Sub Button14_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button14.Click
        Owner.Text = ""
    End Sub

    ''' <summary>
    ''' With OrderBy cleared, the search falls through to Case Else and sorts by GID.
    ''' </summary>
    Private Sub Button15_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button15.Click
        OrderBy.Text = ""

    End Sub
End Class
