Partial Class props

    ''' <summary>
    ''' Lists the users whose user name or employee name contains the text in sr_user; an empty
    ''' sr_user lists them all. Column 0 (hidden) holds UserID.
    ''' </summary>
    Public Sub users_list_fill()
        Try
            users_list.Items.Clear()
            Dim cmd As New SqlCommand("SELECT UserID, UserName, FullName, ULevel, UserPositionName, Stop0 FROM Users WHERE UserName LIKE '%' + @Search + '%' OR FullName LIKE '%' + @Search + '%' ORDER BY UserID", Conn)
            cmd.Parameters.AddWithValue("@Search", sr_user.Text)
            Dim ds As New DataSet
            Dim da As New SqlDataAdapter(cmd)
            da.Fill(ds, "Table1")
            For Each r As DataRow In ds.Tables(0).Rows
                Dim item(5) As String
                item(0) = r("UserID").ToString
                item(1) = r("UserName").ToString
                item(2) = r("FullName").ToString
                item(3) = r("ULevel").ToString
                item(4) = r("UserPositionName").ToString
                item(5) = If(r("Stop0").ToString = "True", "موقوف", "نشط")
                users_list.Items.Add(New ListViewItem(item))
            Next
            Conn.Close()
        Catch ex As Exception
            msgbox_f0("حدث خطأ غير معروف أثناء تخزين البيانات يرجى التدقيق والمحاوله مره أخرى ")
            Conn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Binds TreeList1 to OrganStructure; KeyFieldName OrgID and ParentFieldName OrgPrID build
    ''' the tree.
    ''' </summary>
    Public Sub filltree()
        Try
            str = "SELECT * FROM OrganStructure ORDER BY OrgID"
            DAtree = New SqlDataAdapter(str, Conn)
            dsttree = New DataSet
            DAtree.Fill(dsttree, "OrganStructure")
            TreeList1.DataSource = dsttree.Tables("OrganStructure")
        Catch ex As Exception
            msgbox_f0("حدث خطأ غير معروف أثناء تحميل البيانات يرجى التدقيق والمحاوله مره أخرى ")
            Conn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Binds TreeList2 to PropStructure; KeyFieldName PositionID and ParentFieldName
    ''' PositionPerID build the tree.
    ''' </summary>
    Public Sub filltree2()
        Try
            str2 = "SELECT * FROM PropStructure ORDER BY PositionID"
            DAtree2 = New SqlDataAdapter(str2, Conn)
            dsttree2 = New DataSet
            DAtree2.Fill(dsttree2, "PropStructure")
            TreeList2.DataSource = dsttree2.Tables("PropStructure")
        Catch ex As Exception
            msgbox_f0("حدث خطأ غير معروف أثناء تحميل البيانات يرجى التدقيق والمحاوله مره أخرى ")
            Conn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Empties the OrganStructure entry boxes. OrgID and OrgPrID are kept, because the add
    ''' menus set them before calling this.
    ''' </summary>
    Sub tree_text_clear()
        OrgArName.Text = ""
        OrgEnName.Text = ""
        OrgAdress.Text = ""
        Orglicense.Text = ""
        OrgCommlic.Text = ""
        OrgWorklic1.Text = ""
        OrgWorklic2.Text = ""
        OrgIden.Text = ""
        TxtOrgLogo.Text = ""
        OrgLogo.Image = Nothing
    End Sub

    ''' <summary>
    ''' Empties the PropStructure entry boxes. PositionID and PositionPerID are kept, because
    ''' Tool2 sets them before calling this.
    ''' </summary>
    Sub tree2_text_clear()
        PositionName.Text = ""
        Degree.Text = ""
    End Sub

    ''' <summary>
    ''' Deletes the request type in Request_ID together with its approval steps, after
    ''' msgbox_30's question is answered Yes.
    ''' </summary>
    Sub dell_Request()
        If String.IsNullOrEmpty(Request_ID.Text) Then
            msgbox_f0("يرجى اختيار طلب للحذف ")
            Exit Sub
        End If
        msgbox_30("هل أنت متأكد من هذا الإجراء")
        If msgbox_3.DialogResult = DialogResult.Yes Then
            Try
                Dim cmd1 As New SqlCommand("DELETE FROM PropRequestSub WHERE RequestID=@RequestID", Conn)
                cmd1.Parameters.AddWithValue("@RequestID", Request_ID.Text)
                Dim cmd2 As New SqlCommand("DELETE FROM PropRequest WHERE RequestID=@RequestID", Conn)
                cmd2.Parameters.AddWithValue("@RequestID", Request_ID.Text)
                Conn.Open()
                cmd1.ExecuteNonQuery()
                cmd2.ExecuteNonQuery()
                Conn.Close()
                Request_ID.Text = ""
                msgbox_save2n("تم حذف السجل الذي اخترته بجميع ملحقاته")
                fill_PropRequest()
            Catch ex As Exception
                msgbox_f0("حدث خطأ غير معروف أثناء تخزين البيانات يرجى التدقيق والمحاوله مره أخرى ")
                Conn.Close()
            End Try
        End If
    End Sub
End Class
