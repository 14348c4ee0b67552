''' <summary>
''' Edits one employee attention record: a type chosen from a list, a number, a date range, a stop
''' flag and a memo. The form runs in the mode held in hala.Text: new, edit or view.
''' t_Open_EmploAttention binds an existing row to the controls. For a new row, the maxid methods
''' propose the next global number and, once EmploGID is set, the next per-employee sequence. Load
''' fills the type list and sets the attachment buttons, and Button2 validates, checks rights, then
''' inserts or updates by oto and refreshes open EmploFile forms for the same employee.
''' </summary>
Public Class EmploAttention

    ''' <summary>
    ''' The next global AttentionID is the numeric maximum plus one, so 17 becomes 18. MAX gives
    ''' NULL on an empty table, and the value goes through NZ first. A failure before the assignment
    ''' only closes Conn and leaves the box as it was.
    ''' </summary>
    Public Sub maxid_AttentionID()
        Try
            Dim selctstr As String = "SELECT max(CONVERT(INT, AttentionID)) as AttentionID FROM EmploAttention"
            Dim Cmd As New SqlClient.SqlCommand(selctstr, Conn)
            Conn.Open()
            Dim rder As SqlClient.SqlDataReader = Cmd.ExecuteReader
            ' A MAX query always returns one row, so Read is called without checking its result.
            rder.Read()
            AttentionID.Text = NZ(rder("AttentionID")) + 1
            rder.Close()
            Conn.Close()
        Catch ex As Exception
            Conn.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Per-employee counterpart: if this EmploGID has sequences 1 and 2, the box gets 3. Conn must
    ''' be closed when this is called, or Open throws and the Catch just closes it.
    ''' </summary>
    Public Sub maxid_AttentionEmploSeq()
        Try
            ' The sequence counts per employee, so EmploGID must be filled first.
            Dim selctstr As String = "SELECT max(CONVERT(INT, AttentionEmploSeq)) as Seq FROM EmploAttention where EmploGID=@EmploGID"
            Dim Cmd As New SqlClient.SqlCommand(selctstr, Conn)
            Cmd.Parameters.AddWithValue("@EmploGID", EmploGID.Text)
            Conn.Open()
            Dim rder As SqlClient.SqlDataReader = Cmd.ExecuteReader
            rder.Read()
            AttentionEmploSeq.Text = NZ(rder("Seq")) + 1
            rder.Close()
            Conn.Close()
        Catch ex As Exception
            Conn.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Binds the controls to the current row of Tble1, loaded from SQLstr_EmploAttention, which
    ''' must be set before the call. Binding twice on the same form throws on the repeated property,
    ''' and the General Error box shows it.
    ''' </summary>
    Public Sub t_Open_EmploAttention()
        Try
            Dim Ds As New DataSet()
            Dim Da As New SqlClient.SqlDataAdapter(SQLstr_EmploAttention, Conn)
            Da.Fill(Ds, "Tble1")
            oto.DataBindings.Add("Text", Ds, "Tble1.oto")
            EmploGID.DataBindings.Add("Text", Ds, "Tble1.EmploGID")
            ArName.DataBindings.Add("Text", Ds, "Tble1.ArName")
            AttentionID.DataBindings.Add("Text", Ds, "Tble1.AttentionID")
            AttentionEmploSeq.DataBindings.Add("Text", Ds, "Tble1.AttentionEmploSeq")
            AttentionType.DataBindings.Add("Text", Ds, "Tble1.AttentionType")
            AttentionNum.DataBindings.Add("Text", Ds, "Tble1.AttentionNum")
            ' Dates show as dd/MM/yyyy, or as empty for NULL, and Never keeps edits out of the
            ' DataSet; Button2 reads the controls, not the DataSet.
            AttentionFromDate.DataBindings.Add("Text", Ds, "Tble1.AttentionFromDate", True, DataSourceUpdateMode.Never, "", "dd/MM/yyyy")
            AttentionToDate.DataBindings.Add("Text", Ds, "Tble1.AttentionToDate", True, DataSourceUpdateMode.Never, "", "dd/MM/yyyy")
            ' The bit column drives the check box through Checked, with formatting enabled.
            AttentionStop.DataBindings.Add("Checked", Ds, "Tble1.AttentionStop", True)
            AttentionMemo.DataBindings.Add("Text", Ds, "Tble1.AttentionMemo")
        Catch ex As SqlClient.SqlException
            MsgBox(ex.Message, MsgBoxStyle.Critical, "SQL Error")
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "General Error")
        End Try
    End Sub

    ''' <summary>
    ''' DialogResult OK is set first so a ShowDialog caller sees it, then the form is closed and
    ''' disposed.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Me.DialogResult = DialogResult.OK
        Me.Close()
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' The AttentionType list is loaded through ComboBoxData_non3 with PropDocKind and DocName,
    ''' before lok_docs sets the attachment buttons for the current mode.
    ''' </summary>
    Private Sub EmploAttention_Load(sender As Object, e As EventArgs) Handles Me.Load
        ComboBoxData_non3(Me.AttentionType, "PropDocKind", "DocName", "DocName")
        lok_docs()
    End Sub

    ''' <summary>
    ''' Called on load and again after the first save. A hala value other than these three leaves
    ''' both buttons unchanged.
    ''' </summary>
    Sub lok_docs()
        ' Attachments are keyed by the record id, so they stay disabled until the record is saved.
        Select Case hala.Text
            Case "view", "edit"
                Button16.Enabled = True
                Button17.Enabled = True
            Case "new"
                Button16.Enabled = False
                Button17.Enabled = False
        End Select
    End Sub

    ''' <summary>
    ''' Same exact-type, depth-first search as the absence form: subclasses of ctrlType are skipped,
    ''' and the passed list is the one returned.
    ''' </summary>
    Shared Function FindControlRecursive(list As List(Of Control), parent As Control, ctrlType As System.Type) As List(Of Control)
        If parent Is Nothing Then Return list
        If parent.GetType() Is ctrlType Then
            list.Add(parent)
        End If
        For Each child As Control In parent.Controls
            FindControlRecursive(list, child, ctrlType)
        Next
        Return list
    End Function

    ''' <summary>
    ''' Refreshes the fill_list_Attention list of every open employee file showing this employee.
    ''' </summary>
    Sub refresh_EmploFile()
        For Each frm As Form In Application.OpenForms
            ' AndAlso keeps the cast away from other form types, and the employee match is an
            ' exact text comparison on GID.
            If TypeOf frm Is EmploFile AndAlso CType(frm, EmploFile).GID.Text = EmploGID.Text Then
                CType(frm, EmploFile).fill_list_Attention()
            End If
        Next
    End Sub

    ''' <summary>
    ''' Only the employee, the type and the to date are required, and a missing from date is saved
    ''' as NULL. New mode inserts and stays open in edit mode, edit mode updates by oto and closes,
    ''' and view mode saves nothing.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        If String.IsNullOrEmpty(EmploGID.Text) Then
            msgbox_f0("يجب اختيار الموظف أولا")
            Exit Sub
        End If
        If String.IsNullOrEmpty(AttentionType.Text) Then
            msgbox_f0("يجب اختيار نوع الوثيقة")
            Exit Sub
        End If
        If Not IsDate(AttentionToDate.Text) Then
            msgbox_f0("يجب تسجيل تاريخ الانتهاء")
            Exit Sub
        End If

        ' Empty number boxes (Tag "Num") become 0, so the Int and Decimal parameters convert.
        Dim NumTXT As List(Of Control) = New List(Of Control)
        ' Each match has run-time type TextBox, so the cast in the loop holds, including for boxes
        ' nested in containers.
        For Each tb As TextBox In FindControlRecursive(NumTXT, Me, GetType(TextBox))
            If tb.Tag = "Num" And String.IsNullOrEmpty(tb.Text) Then
                tb.Text = "0"
            End If
        Next

        If hala.Text = "new" Then
            ' Only the restricted user level is checked against the add right; every other level
            ' continues to the insert.
            If U_ULevel = "مستخدم" And U_EmploAttentionAdd = False Then
                msgbox_f0("عفوا يا سيد : " & My.Settings.user_in & "  ليس لديك صلاحية")
                Exit Sub
            End If
            Try
                Dim InsertSQL As String = "INSERT INTO EmploAttention (" &
                    "EmploGID,ArName,AttentionID,AttentionEmploSeq,AttentionType,AttentionNum" &
                    ",AttentionFromDate,AttentionToDate,AttentionStop,AttentionMemo,UserCreated,DateCreated" &
                    ") values (" &
                    "@EmploGID,@ArName,@AttentionID,@AttentionEmploSeq,@AttentionType,@AttentionNum" &
                    ",@AttentionFromDate,@AttentionToDate,@AttentionStop,@AttentionMemo,@UserCreated,@DateCreated" &
                    ")"
                Dim cmd As New SqlClient.SqlCommand(InsertSQL, Conn)
                ' Int parameters convert the box text when the command runs. Text that is not a
                ' number throws, which ends in the generic error message with nothing written.
                cmd.Parameters.Add("@EmploGID", SqlDbType.Int).Value = EmploGID.Text
                cmd.Parameters.Add("@ArName", SqlDbType.NVarChar).Value = ArName.Text
                cmd.Parameters.Add("@AttentionID", SqlDbType.Int).Value = AttentionID.Text
                cmd.Parameters.Add("@AttentionEmploSeq", SqlDbType.Int).Value = AttentionEmploSeq.Text
                cmd.Parameters.Add("@AttentionType", SqlDbType.NVarChar).Value = AttentionType.Text
                cmd.Parameters.Add("@AttentionNum", SqlDbType.NVarChar).Value = AttentionNum.Text
                ' The from date is optional here, so text that is not a date is sent as NULL
                ' rather than failing.
                If Not IsDate(AttentionFromDate.Text) Then
                    cmd.Parameters.Add("@AttentionFromDate", SqlDbType.Date).Value = DBNull.Value
                Else
                    cmd.Parameters.Add("@AttentionFromDate", SqlDbType.Date).Value = CDate(AttentionFromDate.Text)
                End If
                If Not IsDate(AttentionToDate.Text) Then
                    cmd.Parameters.Add("@AttentionToDate", SqlDbType.Date).Value = DBNull.Value
                Else
                    cmd.Parameters.Add("@AttentionToDate", SqlDbType.Date).Value = CDate(AttentionToDate.Text)
                End If
                ' Checked goes straight into a Bit parameter, with True stored as 1 and False as
                ' 0.
                cmd.Parameters.Add("@AttentionStop", SqlDbType.Bit).Value = AttentionStop.Checked
                cmd.Parameters.Add("@AttentionMemo", SqlDbType.NVarChar).Value = AttentionMemo.Text
                cmd.Parameters.Add("@UserCreated", SqlDbType.NVarChar).Value = My.Settings.user_in
                cmd.Parameters.Add("@DateCreated", SqlDbType.DateTime).Value = Date.Now
                Conn.Open()
                If cmd.ExecuteNonQuery() <> 0 Then
                    ' oto is read back so a second click updates this row instead of adding another.
                    cmd.CommandText = "SELECT @@IDENTITY"
                    ' Run on the same open connection, SELECT @@IDENTITY returns the identity this
                    ' session's insert just created.
                    oto.Text = cmd.ExecuteScalar
                    Conn.Close()
                    msgbox_save2n("تم الحفظ  بنجاح ")
                    ' From here on, Button2 takes the update branch and the attachment buttons
                    ' become enabled for the saved record.
                    hala.Text = "edit"
                    hala2.Text = "تعديل"
                    Button2.Text = "تحديث"
                    lok_docs()
                    refresh_EmploFile()
                End If
                ' A second Close on a closed SqlConnection is harmless, so this covers both the
                ' success path and the zero-rows path.
                Conn.Close()
            Catch ex As Exception
                msgbox_f0("حدث خطأ غير معروف أثناء تخزين البيانات يرجى التدقيق والمحاوله مره أخرى ")
                Conn.Close()
            End Try

        ElseIf hala.Text = "edit" Then
            If U_ULevel = "مستخدم" And U_EmploAttentionEdit = False Then
                msgbox_f0("عفوا يا سيد : " & My.Settings.user_in & "  ليس لديك صلاحية")
                Exit Sub
            End If
            Try
                ' AttentionID and EmploGID are not in SET, so the row matching oto keeps its
                ' employee and number.
                Dim UpdateSQL As String = "UPDATE EmploAttention SET " &
                    "ArName=@ArName,AttentionEmploSeq=@AttentionEmploSeq,AttentionType=@AttentionType,AttentionNum=@AttentionNum" &
                    ",AttentionFromDate=@AttentionFromDate,AttentionToDate=@AttentionToDate,AttentionStop=@AttentionStop,AttentionMemo=@AttentionMemo" &
                    ",UserModified=@UserModified,DateModified=@DateModified" &
                    " WHERE oto=@oto"
                Dim cmd As New SqlClient.SqlCommand(UpdateSQL, Conn)
                cmd.Parameters.Add("@oto", SqlDbType.Int).Value = oto.Text
                cmd.Parameters.Add("@ArName", SqlDbType.NVarChar).Value = ArName.Text
                cmd.Parameters.Add("@AttentionEmploSeq", SqlDbType.Int).Value = AttentionEmploSeq.Text
                cmd.Parameters.Add("@AttentionType", SqlDbType.NVarChar).Value = AttentionType.Text
                cmd.Parameters.Add("@AttentionNum", SqlDbType.NVarChar).Value = AttentionNum.Text
                If Not IsDate(AttentionFromDate.Text) Then
                    cmd.Parameters.Add("@AttentionFromDate", SqlDbType.Date).Value = DBNull.Value
                Else
                    cmd.Parameters.Add("@AttentionFromDate", SqlDbType.Date).Value = CDate(AttentionFromDate.Text)
                End If
                If Not IsDate(AttentionToDate.Text) Then
                    cmd.Parameters.Add("@AttentionToDate", SqlDbType.Date).Value = DBNull.Value
                Else
                    cmd.Parameters.Add("@AttentionToDate", SqlDbType.Date).Value = CDate(AttentionToDate.Text)
                End If
                cmd.Parameters.Add("@AttentionStop", SqlDbType.Bit).Value = AttentionStop.Checked
                cmd.Parameters.Add("@AttentionMemo", SqlDbType.NVarChar).Value = AttentionMemo.Text
                cmd.Parameters.Add("@UserModified", SqlDbType.NVarChar).Value = My.Settings.user_in
                cmd.Parameters.Add("@DateModified", SqlDbType.DateTime).Value = Date.Now
                Conn.Open()
                ' A successful update closes the form. A count of zero leaves it open without a
                ' message.
                If cmd.ExecuteNonQuery() <> 0 Then
                    Conn.Close()
                    msgbox_save2n("تم التعديل  بنجاح ")
                    refresh_EmploFile()
                    Me.Close()
                End If
                Conn.Close()
            Catch ex As Exception
                msgbox_f0("حدث خطأ غير معروف أثناء تخزين البيانات يرجى التدقيق والمحاوله مره أخرى ")
                Conn.Close()
            End Try
        End If
    End Sub

    Private Sub Button16_Click(sender As Object, e As EventArgs) Handles Button16.Click
        ' lok_docs enables this button in view mode too, so view mode is refused here.
        If hala.Text = "view" Then
            msgbox_f0("لا يمكن الارفاق في وضعية الاستعراض")
            Exit Sub
        End If
        ' Files are kept by employee, the Attention category and AttentionID.
        attach_docs(EmploGID.Text, "Attention", AttentionID.Text)
    End Sub

    Private Sub Button17_Click(sender As Object, e As EventArgs) Handles Button17.Click
        show_docs(EmploGID.Text, "Attention", AttentionID.Text, hala.Text)
    End Sub

    ''' <summary>
    ''' Writes the picked date in the bindings' dd/MM/yyyy form. Unlike the absence form, no other
    ''' field is derived from these dates.
    ''' </summary>
    Private Sub DTP_AttentionFromDate_ValueChanged(sender As Object, e As EventArgs) Handles DTP_AttentionFromDate.ValueChanged
        AttentionFromDate.Text = Format(DTP_AttentionFromDate.Value, "dd/MM/yyyy")
    End Sub
    ''' <summary>
    ''' A typed date goes through ChekDateFildAndConvert when focus leaves the box, with no
    ''' recalculation afterwards.
    ''' </summary>
    Private Sub AttentionFromDate_Leave(sender As Object, e As EventArgs) Handles AttentionFromDate.Leave
        ChekDateFildAndConvert(sender)
    End Sub
    Private Sub DTP_AttentionToDate_ValueChanged(sender As Object, e As EventArgs) Handles DTP_AttentionToDate.ValueChanged
        AttentionToDate.Text = Format(DTP_AttentionToDate.Value, "dd/MM/yyyy")
    End Sub
    Private Sub AttentionToDate_Leave(sender As Object, e As EventArgs) Handles AttentionToDate.Leave
        ChekDateFildAndConvert(sender)
    End Sub
End Class
