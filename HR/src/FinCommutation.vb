' Copies HR data into a second set of tables: employees from EmploMain into Userinfo, and
' organisation units from OrganStructure into Dept, with ListViews showing source and target side
' by side. The list methods build SQL from the search boxes and the atoz sort button, fill a
' DataSet and turn each row into a ListView item. The copy buttons read the selected or listed
' rows, use FindValue to skip keys already present in the target, insert the rest and then reload
' the target list. All database work goes through the shared Conn. The list methods and move_Org
' open it without checking its state, so it must be closed when they start, while FindValue works
' with it either open or closed.
Imports System.Data.SqlClient


Public Class FinCommutation
    ''' <summary>
    ''' cmd, da and ds are shared by the employee list methods and are replaced or cleared on each
    ''' call; fill_list_org and fill_orgFin declare their own local ones instead.
    ''' </summary>
    Dim cmd As SqlCommand
    Dim da As SqlDataAdapter
    ''' <summary>
    ''' Created once in Load. fill_alle_Emplo, fill_alle_EmploFin and fill_alle_fing call ds.Clear
    ''' before refilling, so each listing holds only the rows of its latest query.
    ''' </summary>
    Dim ds As DataSet
    Dim CON As New ClassConvertNO

    ''' <summary>
    ''' Creates the shared DataSet before any list method can clear it, and fills the S_EmploStatus
    ''' combo from the EmploStatus table. Both branches of the level check are empty, so the user
    ''' level has no effect here.
    ''' </summary>
    Private Sub all_acounts_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ds = New DataSet
        ComboBoxData_non2(S_EmploStatus, "EmploStatus", "Hname", "Hname")
        If U_ULevel = "مستخدم" Then
        Else
        End If
    End Sub


    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click

        Me.Close()
    End Sub

    ''' <summary>
    ''' Returns the first value of field from table where keyField equals keyValue, or DBNull.Value
    ''' when no row matches, so callers test existence with IsDBNull. Only keyValue is a parameter;
    ''' field, table and keyField go into the SQL text as given and must be real column and table
    ''' names. The connection is opened and closed here only if it was closed on entry, so this can
    ''' run while a list method holds Conn open.
    ''' </summary>
    Private Function FindValue(ByVal field As String, ByVal table As String, ByVal keyField As String, ByVal keyValue As String) As Object
        Using c As New SqlCommand("SELECT TOP 1 " & field & " FROM " & table & " WHERE " & keyField & " = @key", Conn)
            c.Parameters.AddWithValue("@key", keyValue)
            Dim wasOpen As Boolean = (Conn.State = ConnectionState.Open)
            If Not wasOpen Then Conn.Open()
            Try
                Dim r As Object = c.ExecuteScalar()
                ' ExecuteScalar returns Nothing when no row matches, and a matching row with a
                ' NULL column already comes back as DBNull.Value, so both cases look the same to
                ' callers.
                If r Is Nothing Then Return DBNull.Value
                Return r
            Finally
                If Not wasOpen Then Conn.Close()
            End Try
        End Using
    End Function
    ''' <summary>
    ''' Fills ListEmplo from EmploMain, filtered by the S_GID and S_EOrgID boxes. When NotOnFin is
    ''' checked, only employees that have no Userinfo row are listed.
    ''' </summary>
    Sub fill_alle_Emplo()
        Try
            ListEmplo.Items.Clear()
            Conn.Open()

            Dim xxxx = String.Empty

            ' The left join keeps every EmploMain row, and the IS NULL test leaves only those
            ' whose GID has no Userinfo match. The other branch uses a LIKE '%%' condition that is
            ' true for any non-null CitizenNo, so the filters below can each start with " and".
            If NotOnFin.Checked = True Then
                xxxx = " SELECT EmploMain.*, Userinfo.Userid FROM EmploMain LEFT OUTER JOIN " &
      "Userinfo ON EmploMain.GID = Userinfo.Userid WHERE (Userinfo.Userid IS NULL)  "
            Else
                xxxx = "Select * from EmploMain  WHERE CitizenNo Like '%%' "

            End If

            ' An empty box gives LIKE '%' + '' + '%', which matches any non-null GID, so the
            ' filter is effectively off. A filled box requires an exact match: S_GID "15" gives
            ' GID = '15'.
            If String.IsNullOrEmpty(S_GID.Text) = True Then
                xxxx = xxxx & " and  GID like '%' + @GID + '%'"
            Else
                xxxx = xxxx & " and GID = @GID"
            End If
            ' Same pattern for the organisation filter. The column tested is GropID, while the
            ' value comes from S_EOrgID, which is set by the picker in Button16.
            If String.IsNullOrEmpty(S_EOrgID.Text) = True Then
                xxxx = xxxx & " and GropID like '%' + @GropID + '%'"
            Else
                xxxx = xxxx & " and GropID = @GropID"
            End If


            ' The sort follows the atoz button's image: index 2 sorts descending and index 1
            ' ascending. Any other index adds no ORDER BY.
            If atoz.ImageIndex = 2 Then
                xxxx = xxxx & "  ORDER BY GID DESC "
            ElseIf atoz.ImageIndex = 1 Then
                xxxx = xxxx & "  ORDER BY GID  "
            End If

            cmd = New SqlCommand(xxxx, Conn)
            ' Both parameters are added every time, because both appear in the SQL whichever
            ' branches were taken.
            cmd.Parameters.AddWithValue("@GID", S_GID.Text)
            cmd.Parameters.AddWithValue("@GropID", S_EOrgID.Text)
            da = New SqlDataAdapter(cmd)
            ds.Clear()
            ' Fill puts the rows in the first table of the cleared DataSet, which the loop reads
            ' as Tables(0).
            da.Fill(ds, "Table1")

            Dim X As Integer = 0
            ' Each row becomes a ListView item whose text is Emplo_oto, followed by subitems GID,
            ' ArName, organisation name and EOrgID. SubItems(1), the GID, is what the selection
            ' handler and the copy buttons read.
            For X = 0 To ds.Tables(0).Rows.Count - 1
                Dim item(10) As String
                item(0) = ds.Tables(0).Rows(X)("Emplo_oto").ToString
                item(1) = ds.Tables(0).Rows(X)("GID").ToString
                item(2) = ds.Tables(0).Rows(X)("ArName").ToString
                item(3) = ds.Tables(0).Rows(X)("EOrgArName").ToString
                item(4) = ds.Tables(0).Rows(X)("EOrgID").ToString

                Dim lvItem = New ListViewItem(item)
                ListEmplo.Items.Add(lvItem)
                ListEmplo.EndUpdate()
            Next X
            Conn.Close()

        Catch ex As Exception
            ' Any error shows a fixed message and closes the connection. ListEmplo keeps whatever
            ' rows were added before the failure.
            msgbox_f0("حدث خطأ غير معروف أثناء تخزين البيانات يرجى التدقيق والمحاوله مره أخرى ")
            Conn.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Clears the selection boxes before reloading, then shows the number of listed employees in
    ''' coo.
    ''' </summary>
    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        m_Emplo_oto.Text = ""
        m_GID.Text = ""
        fill_alle_Emplo()
        coo.Text = ListEmplo.Items.Count
    End Sub

    ''' <summary>
    ''' Copies the selected row's Emplo_oto and GID into the edit boxes. On Error Resume Next makes
    ''' any failure here silent.
    ''' </summary>
    Private Sub ListView1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListEmplo.SelectedIndexChanged
        On Error Resume Next
        If ListEmplo.SelectedItems.Count > 0 Then
            m_Emplo_oto.Text = ListEmplo.SelectedItems(0).Text
            m_GID.Text = ListEmplo.SelectedItems(0).SubItems(1).Text
        End If
    End Sub

    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click
        S_EmploStatus.Text = ""
    End Sub

    ''' <summary>
    ''' Toggles between images 1 and 2, which the list methods read as ascending and descending.
    ''' With any other index the click does nothing.
    ''' </summary>
    Private Sub atoz_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles atoz.Click
        If atoz.ImageIndex = 1 Then
            atoz.ImageIndex = 2
        ElseIf atoz.ImageIndex = 2 Then
            atoz.ImageIndex = 1
        End If
    End Sub

    ''' <summary>
    ''' Opens the acount_in picker and, on OK, takes subitems 1 and 2 of its selected row as the
    ''' organisation ID and name for the S_EOrgID filter. A row must be selected there when OK is
    ''' returned, since SelectedItems(0) is read directly.
    ''' </summary>
    Private Sub Button16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button16.Click
        Dim acount As New acount_in
        acount.s1.Focus()
        acount.fill_all_acounts()
        acount.s1.Focus()
        If acount.ShowDialog = DialogResult.OK Then
            S_EOrgID.Text = acount.ListView1.SelectedItems(0).SubItems(1).Text
            S_EOrgArName.Text = acount.ListView1.SelectedItems(0).SubItems(2).Text
        End If
    End Sub

    ''' <summary>
    ''' Clearing S_EOrgID turns the organisation filter back into a match-all LIKE.
    ''' </summary>
    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        S_EOrgArName.Text = ""
        S_EOrgID.Text = ""
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        fill_alle_EmploFin()
    End Sub
    ''' <summary>
    ''' Lists every Userinfo row in ListEmploFin using the same column layout as ListEmplo. Userid
    ''' fills both the item text and the GID column, and the department name is looked up in Dept
    ''' for each row.
    ''' </summary>
    Sub fill_alle_EmploFin()
        Try
            ListEmploFin.Items.Clear()
            Conn.Open()

            Dim xxxx = String.Empty
            xxxx = "Select * from Userinfo "

            If atoz.ImageIndex = 2 Then
                xxxx = xxxx & "  ORDER BY Userid DESC "
            ElseIf atoz.ImageIndex = 1 Then
                xxxx = xxxx & "  ORDER BY Userid  "
            End If
            cmd = New SqlCommand(xxxx, Conn)
            da = New SqlDataAdapter(cmd)
            ds.Clear()
            da.Fill(ds, "Table1")

            Dim X As Integer = 0
            For X = 0 To ds.Tables(0).Rows.Count - 1
                Dim item(10) As String
                item(0) = ds.Tables(0).Rows(X)("Userid").ToString
                item(1) = ds.Tables(0).Rows(X)("Userid").ToString
                item(2) = ds.Tables(0).Rows(X)("Name").ToString
                ' Conn is open here, so FindValue neither opens nor closes it. Each listed row
                ' costs one extra query.
                item(3) = NZ(FindValue("DeptName", "Dept", "Deptid", ds.Tables(0).Rows(X)("Deptid").ToString))
                item(4) = ds.Tables(0).Rows(X)("Deptid").ToString

                Dim lvItem = New ListViewItem(item)
                ListEmploFin.Items.Add(lvItem)
                ListEmploFin.EndUpdate()
            Next X
            Conn.Close()

        Catch ex As Exception
            msgbox_f0("حدث خطأ غير معروف أثناء تخزين البيانات يرجى التدقيق والمحاوله مره أخرى ")
            Conn.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Like fill_alle_Emplo, but it always queries EmploMain without the NotOnFin join and adds
    ''' EnName, giving six columns with EOrgID at index 5. The GropID condition here is always the
    ''' LIKE form, so a filled S_EOrgID of "1" matches GropID "1", "10" or "21".
    ''' </summary>
    Sub fill_alle_fing()
        Try
            ListEmplo.Items.Clear()
            Conn.Open()

            Dim xxxx = String.Empty
            xxxx = "Select * from EmploMain where "

            If String.IsNullOrEmpty(S_GID.Text) = True Then
                xxxx = xxxx & " GID like '%' + @GID + '%'"
            Else
                xxxx = xxxx & " GID = @GID"
            End If
            xxxx = xxxx & " and GropID like '%' + @GropID + '%'"

            If atoz.ImageIndex = 2 Then
                xxxx = xxxx & "  ORDER BY GID DESC "
            ElseIf atoz.ImageIndex = 1 Then
                xxxx = xxxx & "  ORDER BY GID  "
            End If

            cmd = New SqlCommand(xxxx, Conn)
            cmd.Parameters.AddWithValue("@GID", S_GID.Text)
            cmd.Parameters.AddWithValue("@GropID", S_EOrgID.Text)
            da = New SqlDataAdapter(cmd)
            ds.Clear()
            da.Fill(ds, "Table1")

            Dim X As Integer = 0
            For X = 0 To ds.Tables(0).Rows.Count - 1
                Dim item(10) As String
                item(0) = ds.Tables(0).Rows(X)("Emplo_oto").ToString
                item(1) = ds.Tables(0).Rows(X)("GID").ToString
                item(2) = ds.Tables(0).Rows(X)("ArName").ToString
                item(3) = ds.Tables(0).Rows(X)("EnName").ToString
                item(4) = ds.Tables(0).Rows(X)("EOrgArName").ToString
                item(5) = ds.Tables(0).Rows(X)("EOrgID").ToString

                Dim lvItem = New ListViewItem(item)
                ListEmplo.Items.Add(lvItem)
                ListEmplo.EndUpdate()
            Next X
            Conn.Close()

        Catch ex As Exception
            msgbox_f0("حدث خطأ غير معروف أثناء تخزين البيانات يرجى التدقيق والمحاوله مره أخرى ")
            Conn.Close()
        End Try
    End Sub
    Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        fill_list_org()
    End Sub
    ''' <summary>
    ''' Lists every OrganStructure row in ListOrg as OrgID, OrgArName and OrgPrID; when copied,
    ''' these map in order to Deptid, DeptName and SupDeptid. It uses its own command, adapter and
    ''' DataSet, so the shared ones are left untouched. There is no Try, so if the query throws, the
    ''' connection stays open.
    ''' </summary>
    Sub fill_list_org()
        ListOrg.Items.Clear()
        Conn.Open()
        Dim c As SqlCommand
        Dim d As SqlDataAdapter
        Dim ds As DataSet

        Dim sql = String.Empty
        sql = "SELECT * from OrganStructure "

        c = New SqlCommand(sql, Conn)
        d = New SqlDataAdapter(c)
        ds = New DataSet()
        d.Fill(ds, "Table")
        Dim X As Integer = 0
        For X = 0 To ds.Tables(0).Rows.Count - 1
            Dim item(4) As String
            item(0) = ds.Tables(0).Rows(X)("OrgID").ToString
            item(1) = ds.Tables(0).Rows(X)("OrgArName").ToString
            item(2) = ds.Tables(0).Rows(X)("OrgPrID").ToString

            Dim lvItem = New ListViewItem(item)
            ListOrg.Items.Add(lvItem)
        Next X
        Conn.Close()
    End Sub


    Private Sub Button2_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        fill_orgFin()
    End Sub
    ''' <summary>
    ''' Lists every Dept row in ListFinOrg as Deptid, DeptName and SupDeptid, in the same layout as
    ''' ListOrg, so source and target can be compared.
    ''' </summary>
    Sub fill_orgFin()
        ListFinOrg.Items.Clear()
        Conn.Open()
        Dim c As SqlCommand
        Dim d As SqlDataAdapter
        Dim ds As DataSet

        Dim sql = String.Empty
        sql = "SELECT * from Dept  "

        c = New SqlCommand(sql, Conn)
        d = New SqlDataAdapter(c)
        ds = New DataSet()
        d.Fill(ds, "Table")
        Dim X As Integer = 0
        For X = 0 To ds.Tables(0).Rows.Count - 1
            Dim item(4) As String
            item(0) = ds.Tables(0).Rows(X)("Deptid").ToString
            item(1) = ds.Tables(0).Rows(X)("DeptName").ToString
            item(2) = ds.Tables(0).Rows(X)("SupDeptid").ToString

            Dim lvItem = New ListViewItem(item)
            ListFinOrg.Items.Add(lvItem)
        Next X
        Conn.Close()
    End Sub

    Private Sub ListOrg_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListOrg.SelectedIndexChanged
        If ListOrg.SelectedItems.Count > 0 Then
            Org_ID.Text = ListOrg.SelectedItems(0).Text
        End If
    End Sub

    ''' <summary>
    ''' Copies the selected organisation into Dept, then reloads both organisation lists so the new
    ''' row appears on the Dept side.
    ''' </summary>
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        If ListOrg.SelectedItems.Count > 0 Then
            Org_ID.Text = ListOrg.SelectedItems(0).Text

            move_Org()
            fill_list_org()
            fill_orgFin()

        End If
    End Sub
    ''' <summary>
    ''' Inserts the selected ListOrg row into Dept, unless Dept already has that Deptid, in which
    ''' case it returns without changes. With no selection, the index throws and the Catch shows the
    ''' message.
    ''' </summary>
    Sub move_Org()
        Try
            ' Conn is closed at this point, so FindValue opens and closes it itself before the
            ' insert opens it again.
            If Not IsDBNull(FindValue("Deptid", "Dept", "Deptid", ListOrg.SelectedItems(0).SubItems(0).Text)) Then
                Exit Sub
            End If
            Dim sql As String = "INSERT INTO Dept (Deptid,DeptName,SupDeptid)values (@Deptid,@DeptName,@SupDeptid)"
            Dim cmd As New SqlCommand(sql, Conn)
            ' Subitem text is assigned to Int parameters and converted when the command runs. A
            ' non-numeric or empty OrgID or OrgPrID makes the insert fail and lands in the Catch.
            cmd.Parameters.Add("@Deptid", SqlDbType.Int).Value = ListOrg.SelectedItems(0).SubItems(0).Text
            cmd.Parameters.Add("@DeptName", SqlDbType.NVarChar).Value = ListOrg.SelectedItems(0).SubItems(1).Text
            cmd.Parameters.Add("@SupDeptid", SqlDbType.Int).Value = ListOrg.SelectedItems(0).SubItems(2).Text

            Conn.Open()
            Dim RowsAffected As Integer = cmd.ExecuteNonQuery()
            If RowsAffected <> 0 Then Conn.Close()
            Conn.Close()
        Catch ex As Exception
            msgbox_f0("حدث خطأ غير معروف أثناء تخزين البيانات يرجى التدقيق والمحاوله مره أخرى ")
            Conn.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Copies every ListOrg row that Dept does not yet have, one insert per row, then refreshes
    ''' ListFinOrg. For rows 1, 2 and 3 where 2 already exists, 1 and 3 are inserted and 2 is
    ''' skipped. Each insert has its own Try, so a failure shows the message and the loop goes on.
    ''' </summary>
    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        If ListOrg.Items.Count = 0 Then
            msgbox_f0("لم يتم اختيار أي بيانات للتحميل")
            Exit Sub
        End If
        For Each lvi As ListViewItem In ListOrg.Items
            ' This existence check sits outside the Try, so an error in FindValue ends the whole
            ' loop and the refresh does not run.
            If Not IsDBNull(FindValue("Deptid", "Dept", "Deptid", lvi.SubItems(0).Text)) Then
                Continue For
            End If
            Try

                Dim sql As String = "INSERT INTO Dept (Deptid,DeptName,SupDeptid)values (@Deptid,@DeptName,@SupDeptid)"
                Dim cmd As New SqlCommand(sql, Conn)
                cmd.Parameters.Add("@Deptid", SqlDbType.Int).Value = lvi.SubItems(0).Text
                cmd.Parameters.Add("@DeptName", SqlDbType.NVarChar).Value = lvi.SubItems(1).Text
                cmd.Parameters.Add("@SupDeptid", SqlDbType.Int).Value = lvi.SubItems(2).Text

                Conn.Open()
                Dim RowsAffected As Integer = cmd.ExecuteNonQuery()
                If RowsAffected <> 0 Then Conn.Close()
                Conn.Close()
            Catch ex As Exception
                msgbox_f0("حدث خطأ غير معروف أثناء تخزين البيانات يرجى التدقيق والمحاوله مره أخرى ")
                Conn.Close()
            End Try
        Next
        fill_orgFin()
    End Sub

    ''' <summary>
    ''' Copies every listed employee into Userinfo unless a Userinfo row already has a Userid equal
    ''' to its GID. Each employee's full record is re-read from EmploMain by GID, since the list
    ''' holds only a few columns. Each employee has its own Try, and ListEmploFin is reloaded at the
    ''' end.
    ''' </summary>
    Private Sub Button18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button18.Click
        If ListEmplo.Items.Count = 0 Then
            msgbox_f0("لم يتم اختيار أي بيانات للتحميل")
            Exit Sub
        End If
        For Each lvi As ListViewItem In ListEmplo.Items
            ' The empty Then branch skips employees already in Userinfo; all the work is in the
            ' Else.
            If Not IsDBNull(FindValue("Userid", "Userinfo", "Userid", lvi.SubItems(1).Text)) Then
            Else
                Try
                    Dim Sql As String = "SELECT  * FROM EmploMain  where GID= @GID"
                    Dim CmdReader As New SqlCommand(Sql, Conn)
                    CmdReader.Parameters.AddWithValue("@GID", lvi.SubItems(1).Text)

                    ' Closing first ensures Open does not throw on a connection that was left
                    ' open.
                    If Conn.State = ConnectionState.Open Then Conn.Close()
                    Conn.Open()

                    Dim Reader As SqlDataReader = CmdReader.ExecuteReader
                    ' If no EmploMain row has this GID, Read returns False and the field reads
                    ' below throw, which the Catch reports.
                    Reader.Read()
                    Dim Deptid As Integer = 0
                    Dim Userid As String = ""
                    Dim Name As String = ""
                    Dim Sex As String = ""
                    Dim Educated As String = ""
                    Dim Brithday, EmployDate As String
                    Dim Duty As String = ""
                    Dim Mobile As String = ""
                    Dim Address As String = ""

                    ' EOrgID text is converted to Integer on assignment, so a blank or non-numeric
                    ' EOrgID throws here, before anything is inserted.
                    Deptid = Reader("EOrgID").ToString()
                    Userid = Reader("GID").ToString()
                    Name = Reader("ArName").ToString()
                    Sex = Reader("EType").ToString()
                    Educated = Reader("Qualification").ToString()
                    Duty = Reader("Job").ToString()
                    Brithday = Reader("BirthDate").ToString()
                    EmployDate = Reader("HiringDate").ToString()
                    Mobile = Reader("LMobile").ToString()
                    Address = Reader("LAdress").ToString()

                    ' The reader and connection are closed before the insert, because the same
                    ' Conn cannot run another command while a reader is open on it.
                    Reader.Close()
                    Conn.Close()
                    Dim ssql = ""
                    ssql = "INSERT INTO Userinfo (Deptid,Userid,Name,Sex,Educated,Duty,Brithday,EmployDate,Mobile,Address)values (@Deptid,@Userid,@Name,@Sex,@Educated,@Duty,@Brithday,@EmployDate,@Mobile,@Address)"
                    Dim scmd As New SqlCommand(ssql, Conn)
                    scmd.Parameters.Add("@Deptid", SqlDbType.Int).Value = Deptid
                    ' Userid is a String given to an Int parameter and converted when the command
                    ' runs, so a non-numeric GID fails the insert.
                    scmd.Parameters.Add("@Userid", SqlDbType.Int).Value = Userid
                    scmd.Parameters.Add("@Name", SqlDbType.VarChar).Value = Name
                    scmd.Parameters.Add("@Sex", SqlDbType.VarChar).Value = Sex
                    scmd.Parameters.Add("@Educated", SqlDbType.VarChar).Value = Educated
                    scmd.Parameters.Add("@Duty", SqlDbType.VarChar).Value = Duty
                    ' The dates come from the ToString of the EmploMain columns. Any text IsDate
                    ' rejects, including the empty text from a NULL, is stored as NULL. A date
                    ' outside the SmallDateTime range makes the insert fail.
                    If Not IsDate(Brithday) Then
                        scmd.Parameters.Add("@Brithday", SqlDbType.SmallDateTime).Value = DBNull.Value
                    Else
                        scmd.Parameters.Add("@Brithday", SqlDbType.SmallDateTime).Value = Brithday
                    End If
                    If Not IsDate(EmployDate) Then
                        scmd.Parameters.Add("@EmployDate", SqlDbType.SmallDateTime).Value = DBNull.Value
                    Else
                        scmd.Parameters.Add("@EmployDate", SqlDbType.SmallDateTime).Value = EmployDate
                    End If
                    scmd.Parameters.Add("@Mobile", SqlDbType.VarChar).Value = Mobile
                    scmd.Parameters.Add("@Address", SqlDbType.VarChar).Value = Address

                    Conn.Open()
                    Dim RowsAffected As Integer = scmd.ExecuteNonQuery()
                    If RowsAffected <> 0 Then Conn.Close()
                    Conn.Close()

                Catch ex As Exception
                    msgbox_f0("حدث خطأ غير معروف أثناء تخزين البيانات يرجى التدقيق والمحاوله مره أخرى ")
                    Conn.Close()
                End Try

            End If

        Next
        fill_alle_EmploFin()
    End Sub

    ''' <summary>
    ''' Same copy as Button18, but only for the first selected employee, under a single Try. An
    ''' employee already in Userinfo is skipped without a message, and ListEmploFin is reloaded
    ''' either way.
    ''' </summary>
    Private Sub Button19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button19.Click
        If ListEmplo.SelectedItems.Count = 0 Then
            msgbox_f0("لم يتم اختيار أي بيانات للتحميل")
            Exit Sub
        End If
        If Not IsDBNull(FindValue("Userid", "Userinfo", "Userid", ListEmplo.SelectedItems(0).SubItems(1).Text)) Then
        Else

            Try
                Dim Sql As String = "SELECT  * FROM EmploMain  where GID= @GID"
                Dim CmdReader As New SqlCommand(Sql, Conn)
                CmdReader.Parameters.AddWithValue("@GID", ListEmplo.SelectedItems(0).SubItems(1).Text)

                If Conn.State = ConnectionState.Open Then Conn.Close()
                Conn.Open()

                Dim Reader As SqlDataReader = CmdReader.ExecuteReader
                Reader.Read()
                Dim Deptid As Integer = 0
                Dim Userid As String = ""
                Dim Name As String = ""
                Dim Sex As String = ""
                Dim Educated As String = ""
                Dim Brithday, EmployDate As String
                Dim Duty As String = ""
                Dim Mobile As String = ""
                Dim Address As String = ""

                Deptid = Reader("EOrgID").ToString()
                Userid = Reader("GID").ToString()
                Name = Reader("ArName").ToString()
                Sex = Reader("EType").ToString()
                Educated = Reader("Qualification").ToString()
                Duty = Reader("Job").ToString()
                Brithday = Reader("BirthDate").ToString()
                EmployDate = Reader("HiringDate").ToString()
                Mobile = Reader("LMobile").ToString()
                Address = Reader("LAdress").ToString()

                Reader.Close()
                Conn.Close()
                Dim ssql = ""
                ssql = "INSERT INTO Userinfo (Deptid,Userid,Name,Sex,Educated,Duty,Brithday,EmployDate,Mobile,Address)values (@Deptid,@Userid,@Name,@Sex,@Educated,@Duty,@Brithday,@EmployDate,@Mobile,@Address)"
                Dim scmd As New SqlCommand(ssql, Conn)
                scmd.Parameters.Add("@Deptid", SqlDbType.Int).Value = Deptid
                scmd.Parameters.Add("@Userid", SqlDbType.Int).Value = Userid
                scmd.Parameters.Add("@Name", SqlDbType.VarChar).Value = Name
                scmd.Parameters.Add("@Sex", SqlDbType.VarChar).Value = Sex
                scmd.Parameters.Add("@Educated", SqlDbType.VarChar).Value = Educated
                scmd.Parameters.Add("@Duty", SqlDbType.VarChar).Value = Duty
                If Not IsDate(Brithday) Then
                    scmd.Parameters.Add("@Brithday", SqlDbType.SmallDateTime).Value = DBNull.Value
                Else
                    scmd.Parameters.Add("@Brithday", SqlDbType.SmallDateTime).Value = Brithday
                End If
                If Not IsDate(EmployDate) Then
                    scmd.Parameters.Add("@EmployDate", SqlDbType.SmallDateTime).Value = DBNull.Value
                Else
                    scmd.Parameters.Add("@EmployDate", SqlDbType.SmallDateTime).Value = EmployDate
                End If
                scmd.Parameters.Add("@Mobile", SqlDbType.VarChar).Value = Mobile
                scmd.Parameters.Add("@Address", SqlDbType.VarChar).Value = Address

                Conn.Open()
                Dim RowsAffected As Integer = scmd.ExecuteNonQuery()
                If RowsAffected <> 0 Then Conn.Close()
                Conn.Close()
            Catch ex As Exception
                msgbox_f0("حدث خطأ غير معروف أثناء تخزين البيانات يرجى التدقيق والمحاوله مره أخرى ")
                Conn.Close()
            End Try

        End If
        fill_alle_EmploFin()
    End Sub


End Class
