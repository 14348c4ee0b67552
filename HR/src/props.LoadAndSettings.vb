Partial Public Class props

    ''' <summary>oto of the Prop row shown, the one Button20 updates.</summary>
    Dim prop_oto As Object

    ''' <summary>
    ''' Each loader opens and closes the shared Conn itself, so they run one after another and never
    ''' nest. fill_Prop runs first and sets prop_oto, which Button20 needs to find the row it
    ''' updates.
    ''' </summary>
    Private Sub props_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        fill_Prop()
        filltree()
        filltree2()
        fill_ListDoc()
        fill_EmploStatus()
        fill_EmploSecurityGroups()
        fill_PropGovSpending()
        fill_PropSanctions()
        fill_PropRequest()
        users_list_fill()
    End Sub

#Region "Settings (Prop)"
    ''' <summary>
    ''' Each column of the Prop row goes to the control of the same name: a NumericUpDown takes
    ''' the Value, a CheckBox Checked, a PictureBox the picture, any other control the Text. oto
    ''' stays out, it is the row's key.
    ''' </summary>
    Sub fill_Prop()
        ' The adapter opens and closes Conn for the Fill itself, so no explicit Open is needed
        ' here.
        Try
            Dim dt As New DataTable
            Dim da As New SqlDataAdapter("SELECT * FROM Prop", Conn)
            da.Fill(dt)
            ' With an empty Prop table, prop_oto stays Nothing and every control keeps its
            ' designer value.
            If dt.Rows.Count = 0 Then Exit Sub
            ' Only the first row is used. Prop is treated as a single-row settings table.
            prop_oto = dt.Rows(0)("oto")
            For Each col As DataColumn In dt.Columns
                ' Passing True searches nested containers such as tabs and panels. Only the first
                ' control found with the column's name is filled.
                Dim c() As Control = Controls.Find(col.ColumnName, True)
                Dim v As Object = dt.Rows(0)(col)
                ' A NULL column is skipped, so its control keeps whatever it showed before instead
                ' of being blanked.
                If col.ColumnName = "oto" OrElse c.Length = 0 OrElse IsDBNull(v) Then Continue For
                If TypeOf c(0) Is NumericUpDown Then
                    ' The Object is converted to Decimal implicitly. A value outside the control's
                    ' Minimum and Maximum throws, and the Catch then leaves the remaining columns
                    ' unfilled.
                    CType(c(0), NumericUpDown).Value = v
                ElseIf TypeOf c(0) Is CheckBox Then
                    CType(c(0), CheckBox).Checked = v
                ElseIf TypeOf c(0) Is PictureBox Then
                    ' The column holds encoded image bytes, which Button20 writes as PNG, and they
                    ' are decoded back through a memory stream.
                    CType(c(0), PictureBox).Image = Image.FromStream(New IO.MemoryStream(CType(v, Byte())))
                Else
                    c(0).Text = v.ToString
                End If
            Next
        Catch ex As Exception
            msgbox_f0("حدث خطأ غير معروف أثناء تحميل البيانات يرجى التدقيق والمحاوله مره أخرى ")
            Conn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Writes the controls back to the Prop row (one parameter per column, same names as
    ''' fill_Prop) and reloads the G_* globals from it as load_settings does at start.
    ''' </summary>
    Private Sub Button20_Click(sender As Object, e As EventArgs) Handles Button20.Click
        Try
            Dim dt As New DataTable
            ' The row is read again by its key, so the loop below can see the column names and
            ' their .NET types as the database reports them.
            Dim da As New SqlDataAdapter("SELECT * FROM Prop WHERE oto=@oto", Conn)
            da.SelectCommand.Parameters.AddWithValue("@oto", prop_oto)
            da.Fill(dt)
            ' Each entry becomes one "Column=@Column" assignment of the SET list.
            Dim sets As New List(Of String)
            Dim cmd As New SqlCommand
            cmd.Connection = Conn
            For Each col As DataColumn In dt.Columns
                Dim c() As Control = Controls.Find(col.ColumnName, True)
                ' A column with no matching control gets no SET entry, so its stored value is left
                ' untouched.
                If col.ColumnName = "oto" OrElse c.Length = 0 Then Continue For
                Dim v As Object
                If TypeOf c(0) Is NumericUpDown Then
                    v = CType(c(0), NumericUpDown).Value
                ElseIf TypeOf c(0) Is CheckBox Then
                    v = CType(c(0), CheckBox).Checked
                ElseIf TypeOf c(0) Is PictureBox Then
                    If CType(c(0), PictureBox).Image Is Nothing Then
                        ' An empty picture box writes NULL, which clears any logo stored before.
                        v = DBNull.Value
                    Else
                        Dim ms As New IO.MemoryStream
                        ' Every picture is stored as PNG, whatever format the file was loaded
                        ' from.
                        CType(c(0), PictureBox).Image.Save(ms, Imaging.ImageFormat.Png)
                        v = ms.ToArray()
                    End If
                    ' The picture branch adds its own typed parameter and SET entry, then skips
                    ' the shared lines below.
                    cmd.Parameters.Add("@" & col.ColumnName, SqlDbType.Image).Value = v
                    sets.Add(col.ColumnName & "=@" & col.ColumnName)
                    Continue For
                ElseIf col.DataType Is GetType(String) Then
                    v = c(0).Text
                Else
                    ' A number typed into a text box, e.g. PropMinimumTransportation.
                    v = Val(c(0).Text)
                End If
                cmd.Parameters.AddWithValue("@" & col.ColumnName, v)
                sets.Add(col.ColumnName & "=@" & col.ColumnName)
            Next
            ' For example, two matched columns A and B give "UPDATE Prop SET A=@A,B=@B WHERE
            ' oto=@oto".
            cmd.CommandText = "UPDATE Prop SET " & String.Join(",", sets) & " WHERE oto=@oto"
            cmd.Parameters.AddWithValue("@oto", prop_oto)
            Conn.Open()
            cmd.ExecuteNonQuery()
            Conn.Close()
            ' The row is read back after the update, so the globals get the values as the database
            ' stored them, not as the controls held them.
            dt.Clear()
            da.Fill(dt)
            set_globals("G_", dt.Rows(0))
            set_globals("", dt.Rows(0))
            msgbox_save2n("تم الحفظ بنجاح..")
            ' The form closes only after a successful save. On failure it stays open with the
            ' user's edits.
            Me.Close()
        Catch ex As Exception
            msgbox_f0("حدث خطأ غير معروف أثناء تخزين البيانات يرجى التدقيق والمحاوله مره أخرى ")
            Conn.Close()
        End Try
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    Private Sub Button22_Click(sender As Object, e As EventArgs) Handles Button22.Click
        ' Filter entries alternate between a description and a pattern, which gives four choices
        ' here.
        ofd.Filter = "Image Files (*.jpeg) | *.jpeg|(*.jpg) | *.jpg|BMP Files (*.bmp)|*.bmp |PNG Files (*.png)|*.png"
        ofd.Title = "اختر الصورة المناسبة"
        If ofd.ShowDialog() = DialogResult.OK Then
            TxtGroupLogo.Text = ofd.FileName
            ' Image.FromFile keeps the file open for as long as the image is alive.
            GroupLogo.Image = Image.FromFile(TxtGroupLogo.Text)
        End If
    End Sub

    Private Sub Button24_Click(sender As Object, e As EventArgs) Handles Button24.Click
        TxtGroupLogo.Text = ""
        ' If a Prop column is named GroupLogo, Button20 then writes NULL to it.
        GroupLogo.Image = Nothing
    End Sub

    Private Sub Button21_Click(sender As Object, e As EventArgs) Handles Button21.Click
        Dim fbd As New FolderBrowserDialog
        If fbd.ShowDialog() = DialogResult.OK Then bak.Text = fbd.SelectedPath
    End Sub

    Private Sub date_kind_SelectedIndexChanged(sender As Object, e As EventArgs) Handles date_kind.SelectedIndexChanged
        ' The global changes as soon as a new kind is picked, before any save.
        u_date_kind = date_kind.Text
    End Sub
#End Region

#Region "Company structure (OrganStructure)"
    ''' <summary>
    ''' The focused unit's row goes into the entry boxes for editing, and its sub-units into
    ''' DataGridView1.
    ''' </summary>
    Sub tree_select()
        ' With no focused node, the entry boxes keep their current contents.
        If TreeList1.FocusedNode Is Nothing Then Exit Sub
        Dim n As DevExpress.XtraTreeList.Nodes.TreeListNode = TreeList1.FocusedNode
        OrgID.Text = n("OrgID").ToString
        OrgPrID.Text = n("OrgPrID").ToString
        OrgArName.Text = n("OrgArName").ToString
        OrgEnName.Text = n("OrgEnName").ToString
        OrgAdress.Text = n("OrgAdress").ToString
        Orglicense.Text = n("Orglicense").ToString
        OrgCommlic.Text = n("OrgCommlic").ToString
        OrgWorklic1.Text = n("OrgWorklic1").ToString
        OrgWorklic2.Text = n("OrgWorklic2").ToString
        OrgIden.Text = n("OrgIden").ToString
        nom.Text = n("nom").ToString
        ' The logo is cleared first, so a unit without a logo never shows the previous unit's
        ' picture.
        TxtOrgLogo.Text = ""
        OrgLogo.Image = Nothing
        ' Only a byte array is decoded. DBNull or any other value leaves the box empty.
        If TypeOf n("OrgLogo") Is Byte() Then OrgLogo.Image = Image.FromStream(New IO.MemoryStream(CType(n("OrgLogo"), Byte())))
        DataGridView1.AutoGenerateColumns = False
        ' The grid reads the cached dsttree table, not the database. OrgID 3 gives the filter
        ' "OrgPrID = 3", sorted by OrgID. Val turns an empty OrgID into 0, which lists the
        ' top-level units.
        DataGridView1.DataSource = New DataView(dsttree.Tables("OrganStructure"), "OrgPrID = " & Val(OrgID.Text), "OrgID", DataViewRowState.CurrentRows)
        ' The panel is now in edit mode, so Button15 updates this unit rather than inserting.
        hala.Text = "تعديل"
    End Sub

    Private Sub TreeList1_FocusedNodeChanged(sender As Object, e As DevExpress.XtraTreeList.FocusedNodeChangedEventArgs) Handles TreeList1.FocusedNodeChanged
        tree_select()
    End Sub

    Private Sub اختيارالمجلدToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles اختيارالمجلدToolStripMenuItem.Click
        tree_select()
    End Sub

    ''' <summary>The three buttons beside the tree do what its menu does: new main, new sub, select.</summary>
    Private Sub Button50_Click(sender As Object, e As EventArgs) Handles Button50.Click
        ToolStripMenuItem0_Click(sender, e)
    End Sub

    Private Sub Button44_Click(sender As Object, e As EventArgs) Handles Button44.Click
        ToolStripMenuItem1_Click(sender, e)
    End Sub

    Private Sub Button45_Click(sender As Object, e As EventArgs) Handles Button45.Click
        tree_select()
    End Sub

    ''' <summary>A sub-unit clicked in the grid becomes the focused unit of the tree.</summary>
    Private Sub DataGridView1_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        ' A click on the header row gives RowIndex -1 and is ignored.
        If e.RowIndex < 0 Then Exit Sub
        Dim id As String = DataGridView1.Rows(e.RowIndex).Cells("OrgIDg").Value.ToString
        ' Only the children of the focused node are searched, matching what the grid lists.
        ' Setting FocusedNode raises FocusedNodeChanged, so tree_select then shows the clicked
        ' unit and its own children.
        For Each n As DevExpress.XtraTreeList.Nodes.TreeListNode In TreeList1.FocusedNode.Nodes
            If n("OrgID").ToString = id Then TreeList1.FocusedNode = n
        Next
    End Sub

    Private Sub Button38_Click(sender As Object, e As EventArgs) Handles Button38.Click
        ofd.Filter = "Image Files (*.jpeg) | *.jpeg|(*.jpg) | *.jpg|BMP Files (*.bmp)|*.bmp |PNG Files (*.png)|*.png"
        ofd.Title = "اختر الصورة المناسبة"
        If ofd.ShowDialog() = DialogResult.OK Then
            TxtOrgLogo.Text = ofd.FileName
            OrgLogo.Image = Image.FromFile(TxtOrgLogo.Text)
        End If
    End Sub

    Private Sub Button37_Click(sender As Object, e As EventArgs) Handles Button37.Click
        TxtOrgLogo.Text = ""
        OrgLogo.Image = Nothing
    End Sub

    ''' <summary>
    ''' hala "جديد" inserts the unit prepared by the add menus, "تعديل" updates the selected one.
    ''' OrgFullPath is the parent's path and the name, e.g. "الإدارة العامة / المالية", and nom the
    ''' parent's nom and the OrgID ("1-4"); a top unit has its name and its OrgID.
    ''' </summary>
    Private Sub Button15_Click(sender As Object, e As EventArgs) Handles Button15.Click
        If String.IsNullOrEmpty(OrgArName.Text) Then
            msgbox_f0("لا يمكن ترك اسم الكيان فارغ")
            Exit Sub
        End If
        ' An empty parent becomes 0, the marker of a top-level unit.
        If String.IsNullOrEmpty(OrgPrID.Text) Then OrgPrID.Text = "0"
        ' A new unit takes its number again at save time, as Button13 does for positions.
        If hala.Text = "جديد" Then OrgID.Text = NZ(Dmax2022("OrgID", "OrganStructure")) + 1
        ' The parent is looked up in the cached tree, so path and nom reflect the parent as
        ' filltree last loaded it. Parent 0 normally matches no row and yields a top-level path.
        Dim parent() As DataRow = dsttree.Tables("OrganStructure").Select("OrgID = " & Val(OrgPrID.Text))
        Dim path As String = OrgArName.Text
        ' Only this row's path and nom are written. Rows below it keep the values they were saved
        ' with.
        nom.Text = OrgID.Text
        If parent.Length > 0 Then
            path = parent(0)("OrgFullPath").ToString & " / " & OrgArName.Text
            nom.Text = parent(0)("nom").ToString & "-" & OrgID.Text
        End If
        ' With no picture, NULL is written, and on an update this removes a stored logo.
        Dim logo As Object = DBNull.Value
        If OrgLogo.Image IsNot Nothing Then
            Dim ms As New IO.MemoryStream
            OrgLogo.Image.Save(ms, Imaging.ImageFormat.Png)
            logo = ms.ToArray()
        End If
        Try
            Dim str As String = ""
            Select Case hala.Text
                Case "جديد"
                    str = "INSERT INTO OrganStructure (OrgID,OrgPrID,OrgArName,OrgEnName,OrgFullPath,nom,OrgAdress,Orglicense,OrgCommlic,OrgWorklic1,OrgWorklic2,OrgIden,OrgLogo) 
                           VALUES (@OrgID,@OrgPrID,@OrgArName,@OrgEnName,@OrgFullPath,@nom,@OrgAdress,@Orglicense,@OrgCommlic,@OrgWorklic1,@OrgWorklic2,@OrgIden,@OrgLogo)"
                Case "تعديل"
                    str = "UPDATE OrganStructure SET OrgPrID=@OrgPrID,OrgArName=@OrgArName,OrgEnName=@OrgEnName,OrgFullPath=@OrgFullPath,nom=@nom,OrgAdress=@OrgAdress,Orglicense=@Orglicense,
                           OrgCommlic=@OrgCommlic,OrgWorklic1=@OrgWorklic1,OrgWorklic2=@OrgWorklic2,OrgIden=@OrgIden,OrgLogo=@OrgLogo WHERE OrgID=@OrgID"
            End Select
            ' A hala text other than the two modes leaves str empty, so nothing is written. The
            ' fields are still cleared and the tree reloaded below.
            If str <> "" Then
                Dim cmd As New SqlCommand(str, Conn)
                ' The Int parameters convert the text only when the command runs. Non-numeric text
                ' ends in the Catch.
                cmd.Parameters.Add("@OrgID", SqlDbType.Int).Value = OrgID.Text
                cmd.Parameters.Add("@OrgPrID", SqlDbType.Int).Value = OrgPrID.Text
                cmd.Parameters.Add("@OrgArName", SqlDbType.NVarChar).Value = OrgArName.Text
                cmd.Parameters.Add("@OrgEnName", SqlDbType.NVarChar).Value = OrgEnName.Text
                cmd.Parameters.Add("@OrgFullPath", SqlDbType.NVarChar).Value = path
                cmd.Parameters.Add("@nom", SqlDbType.NVarChar).Value = nom.Text
                cmd.Parameters.Add("@OrgAdress", SqlDbType.NVarChar).Value = OrgAdress.Text
                cmd.Parameters.Add("@Orglicense", SqlDbType.NVarChar).Value = Orglicense.Text
                cmd.Parameters.Add("@OrgCommlic", SqlDbType.NVarChar).Value = OrgCommlic.Text
                cmd.Parameters.Add("@OrgWorklic1", SqlDbType.NVarChar).Value = OrgWorklic1.Text
                cmd.Parameters.Add("@OrgWorklic2", SqlDbType.NVarChar).Value = OrgWorklic2.Text
                cmd.Parameters.Add("@OrgIden", SqlDbType.NVarChar).Value = OrgIden.Text
                cmd.Parameters.Add("@OrgLogo", SqlDbType.Image).Value = logo
                Conn.Open()
                cmd.ExecuteNonQuery()
                Conn.Close()
                msgbox_save2n("تم الحفظ بنجاح..")
            End If
        Catch ex As Exception
            Conn.Close()
            msgbox_f0("حدث خطأ غير معروف أثناء تخزين البيانات يرجى التدقيق والمحاوله مره أخرى ")
        End Try
        ' These steps run after success and failure alike, leaving the panel ready for a new unit.
        hala.Text = "جديد"
        tree_text_clear()
        filltree()
    End Sub

    Private Sub Button16_Click(sender As Object, e As EventArgs) Handles Button16.Click
        If String.IsNullOrEmpty(OrgID.Text) Then
            msgbox_f0("يجب اختيار كيان للحذف")
            Exit Sub
        End If
        ' The child check uses the cached tree. For example, unit 1 cannot be deleted while unit 4
        ' has OrgPrID 1.
        If dsttree.Tables("OrganStructure").Select("OrgPrID = " & Val(OrgID.Text)).Length > 0 Then
            msgbox_f0("لا يمكن حذف كيان يحتوي على كيانات فرعية")
            Exit Sub
        End If
        msgbox_30(" سيتم حذف الكيان ... هل أنت متأكد من هذا الإجراء")
        If msgbox_3.DialogResult = DialogResult.Yes Then
            Try
                Dim cmd As New SqlCommand("DELETE FROM OrganStructure WHERE OrgID=@OrgID", Conn)
                cmd.Parameters.AddWithValue("@OrgID", OrgID.Text)
                Conn.Open()
                Dim n As Integer = cmd.ExecuteNonQuery()
                Conn.Close()
                ' A nonzero row count is True, so the message shows only when a row was removed.
                If n Then msgbox_save2n("تم حذف الكيان الذي اخترته")
            Catch ex As Exception
                msgbox_f0("حدث خطأ غير معروف أثناء تخزين البيانات يرجى التدقيق والمحاوله مره أخرى ")
                Conn.Close()
            End Try
            ' The tree is reloaded whether or not the delete succeeded.
            filltree()
        End If
    End Sub
#End Region

#Region "Document kinds, security groups, users"
    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        fill_ListDoc()
    End Sub

    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        Dim OBJ016 As New PropsDocsKind
        OBJ016.hala.Text = ("new")
        OBJ016.hala2.Text = ("جديد")
        ' The next ID is prepared on the new-mode form before it is shown.
        OBJ016.maxid_DocKind()
        OBJ016.Show()
    End Sub

    Private Sub ListDoc_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListDoc.SelectedIndexChanged
        If ListDoc.SelectedItems.Count > 0 Then
            ' Column 0 holds oto, the key Button6 and Button8 use for edit and delete.
            PropDocKind_oto.Text = ListDoc.SelectedItems(0).SubItems(0).Text
        End If
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        fill_EmploSecurityGroups()
    End Sub

    Private Sub ListSecurityGroups_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListSecurityGroups.SelectedIndexChanged
        If ListSecurityGroups.SelectedItems.Count > 0 Then
            ' Column 0 holds oto, the key Button3 and Button4 use.
            SecurityGroups_oto.Text = ListSecurityGroups.SelectedItems(0).SubItems(0).Text
        End If
    End Sub

    Private Sub Button19_Click(sender As Object, e As EventArgs) Handles Button19.Click
        Dim OBJ15 As New PropsSecurityGroups
        OBJ15.hala.Text = ("new")
        OBJ15.hala2.Text = ("جديد")
        OBJ15.maxid_SecurityGroupsID()
        OBJ15.Show()
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        If String.IsNullOrEmpty(SecurityGroups_oto.Text) Then
            msgbox_f0("يرجى اختيار مجموعة للتعديل عليها ")
        Else
            Dim OBJ15 As New PropsSecurityGroups
            OBJ15.hala.Text = ("edit")
            OBJ15.hala2.Text = ("تعديل")
            OBJ15.Show()
            ' The query text is set after Show but before t_Open_EmploSecurityGroups runs, which
            ' is the order that method depends on.
            SQLstr_EmploSecurityGroups = "SELECT * FROM EmploSecurityGroups WHERE oto='" & QuoteLiteral(SecurityGroups_oto.Text) & "'"
            OBJ15.t_Open_EmploSecurityGroups()
        End If
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        If String.IsNullOrEmpty(SecurityGroups_oto.Text) Then
            msgbox_f0("يرجى اختيار مجموعة للحذف ")
            Exit Sub
        End If
        msgbox_30("هل أنت متأكد من هذا الإجراء")
        If msgbox_3.DialogResult = DialogResult.Yes Then
            Try
                Dim cmd As New SqlCommand("DELETE FROM EmploSecurityGroups WHERE oto=@oto", Conn)
                cmd.Parameters.AddWithValue("@oto", SecurityGroups_oto.Text)
                Conn.Open()
                Dim n As Integer = cmd.ExecuteNonQuery()
                Conn.Close()
                If n Then
                    ' The key is cleared, so a later edit or delete click does not target the
                    ' removed row.
                    SecurityGroups_oto.Text = ""
                    msgbox_save2n("تم حذف المجموعة التي اخترتها")
                    fill_EmploSecurityGroups()
                End If
            Catch ex As Exception
                msgbox_f0("حدث خطأ غير معروف أثناء تخزين البيانات يرجى التدقيق والمحاوله مره أخرى ")
                Conn.Close()
            End Try
        End If
    End Sub

    Private Sub users_list_SelectedIndexChanged(sender As Object, e As EventArgs) Handles users_list.SelectedIndexChanged
        If users_list.SelectedItems.Count > 0 Then
            ' a33 holds the UserID from column 0, used by Button25 and dell_u.
            a33.Text = users_list.SelectedItems(0).SubItems(0).Text
        End If
    End Sub

    ''' <summary>userscontrol refreshes the list itself only after an edit, so a new user is listed when its form closes.</summary>
    Private Sub Button17_Click(sender As Object, e As EventArgs) Handles Button17.Click
        If GlobalVariables2.U_ULevel = "مستخدم" Then
            msgbox_f0("عفوا يا سيد : " & My.Settings.user_in & "  ليس لديك صلاحية")
            Exit Sub
        End If
        ' userscontrol is the form's default instance, so Button17 and Button25 work on the same
        ' form object.
        Dim OBJ17 As userscontrol = userscontrol
        OBJ17.hala.Text = ("new")
        OBJ17.hala2.Text = ("جديد")
        OBJ17.maxid_UserID()
        ' When the form closes, users_list_fill runs, so a newly added user appears in the list.
        AddHandler OBJ17.FormClosed, AddressOf users_form_closed
        OBJ17.Show()
    End Sub

    Private Sub users_form_closed(sender As Object, e As FormClosedEventArgs)
        users_list_fill()
    End Sub

    Private Sub Button25_Click(sender As Object, e As EventArgs) Handles Button25.Click
        If GlobalVariables2.U_ULevel = "مستخدم" Then
            msgbox_f0("عفوا يا سيد : " & My.Settings.user_in & "  ليس لديك صلاحية")
            Exit Sub
        End If
        If String.IsNullOrEmpty(a33.Text) Then
            msgbox_f0("يرجى اختيار مستخدم للتعديل عليه ")
        Else
            Dim OBJ17 As userscontrol = userscontrol
            OBJ17.hala.Text = ("edit")
            OBJ17.hala2.Text = ("تعديل")
            OBJ17.Show()
            ' The query is built after Show and before t_Open_users, which loads the user from it.
            SQLstr_users = "SELECT * FROM Users WHERE UserID='" & QuoteLiteral(a33.Text) & "'"
            OBJ17.t_Open_users()
        End If
    End Sub

    Private Sub Button32_Click(sender As Object, e As EventArgs) Handles Button32.Click
        If GlobalVariables2.U_ULevel = "مستخدم" Then
            msgbox_f0("عفوا يا سيد : " & My.Settings.user_in & "  ليس لديك صلاحية")
            Exit Sub
        End If
        ' dell_u checks a33 itself and asks for confirmation before deleting.
        dell_u()
    End Sub
#End Region

End Class
