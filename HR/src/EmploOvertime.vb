''' <summary>
''' Keeps one overtime row of the EmploOvertime table for an employee, with the hala box holding the
''' mode ("new", "edit" or "view"). The fields are filled either by t_Open_EmploOvertime, which
''' binds them to a loaded row, or by the two public maxid routines, which propose the next numbers;
''' nothing inside the form calls them. Button2_Click checks the input, puts 0 in empty numeric
''' boxes, and then inserts or updates through the shared Conn. After an insert it reads the new
''' identity into oto and switches the form to edit mode. Each successful save calls
''' refresh_EmploFile, so open EmploFile forms for the same employee reload their overtime lists.
''' </summary>
Public Class EmploOvertime

    ''' <summary>
    ''' Proposes the next overtime number across the whole table: the highest stored OvertimeID,
    ''' passed through NZ, plus one, goes into the OvertimeID box. CONVERT(INT, ...) makes the
    ''' maximum numeric, so stored values 9 and 10 give 10 instead of the text maximum 9. Any
    ''' failure is swallowed after closing Conn, and the box keeps its old text.
    ''' </summary>
    Public Sub maxid_OvertimeID()
        Try
            Dim selctstr As String = "SELECT max(CONVERT(INT, OvertimeID)) as OvertimeID FROM EmploOvertime"
            Dim Cmd As New SqlClient.SqlCommand(selctstr, Conn)
            Conn.Open()
            Dim rder As SqlClient.SqlDataReader = Cmd.ExecuteReader
            ' An aggregate with no GROUP BY returns exactly one row even on an empty table, so
            ' this single Read always lands on a row.
            rder.Read()
            OvertimeID.Text = NZ(rder("OvertimeID")) + 1
            rder.Close()
            Conn.Close()
        Catch ex As Exception
            Conn.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Proposes the next number within one employee. The maximum is taken only over rows whose
    ''' EmploGID equals the box text, the result is written to OvertimeEmploSeq, and failures are
    ''' swallowed in the same way.
    ''' </summary>
    Public Sub maxid_OvertimeEmploSeq()
        Try
            ' The sequence counts per employee, so EmploGID must be filled first.
            Dim selctstr As String = "SELECT max(CONVERT(INT, OvertimeEmploSeq)) as Seq FROM EmploOvertime where EmploGID=@EmploGID"
            Dim Cmd As New SqlClient.SqlCommand(selctstr, Conn)
            Cmd.Parameters.AddWithValue("@EmploGID", EmploGID.Text)
            Conn.Open()
            Dim rder As SqlClient.SqlDataReader = Cmd.ExecuteReader
            rder.Read()
            OvertimeEmploSeq.Text = NZ(rder("Seq")) + 1
            rder.Close()
            Conn.Close()
        Catch ex As Exception
            Conn.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Fills table Tble1 from the shared SQLstr_EmploOvertime query and binds each box to a column,
    ''' so the boxes show the table's current row. WinForms throws if a property is bound twice, so
    ''' this runs once per form instance; a second call would end in the General Error box.
    ''' </summary>
    Public Sub t_Open_EmploOvertime()
        Try
            Dim Ds As New DataSet()
            Dim Da As New SqlClient.SqlDataAdapter(SQLstr_EmploOvertime, Conn)
            Da.Fill(Ds, "Tble1")
            ' oto is the row key that the UPDATE in Button2_Click targets, so it must be bound
            ' here or set after an insert before an edit can save.
            oto.DataBindings.Add("Text", Ds, "Tble1.oto")
            EmploGID.DataBindings.Add("Text", Ds, "Tble1.EmploGID")
            ArName.DataBindings.Add("Text", Ds, "Tble1.ArName")
            OvertimeID.DataBindings.Add("Text", Ds, "Tble1.OvertimeID")
            OvertimeEmploSeq.DataBindings.Add("Text", Ds, "Tble1.OvertimeEmploSeq")
            OvertimeRequestID.DataBindings.Add("Text", Ds, "Tble1.OvertimeRequestID")
            OvertimeTtype.DataBindings.Add("Text", Ds, "Tble1.OvertimeTtype")
            ' With formatting on, a stored date shows as dd/MM/yyyy and a NULL shows as empty
            ' text. DataSourceUpdateMode.Never stops typed text from flowing back into the
            ' DataSet; saving reads the box text directly.
            OvertimeDate.DataBindings.Add("Text", Ds, "Tble1.OvertimeDate", True, DataSourceUpdateMode.Never, "", "dd/MM/yyyy")
            OvertimeHours.DataBindings.Add("Text", Ds, "Tble1.OvertimeHours")
            OvertimeMemo.DataBindings.Add("Text", Ds, "Tble1.OvertimeMemo")
        Catch ex As SqlClient.SqlException
            MsgBox(ex.Message, MsgBoxStyle.Critical, "SQL Error")
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "General Error")
        End Try
    End Sub

    ''' <summary>
    ''' Setting DialogResult to OK lets a caller that used ShowDialog see OK. The form is then
    ''' closed and disposed.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Me.DialogResult = DialogResult.OK
        Me.Close()
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Runs once on first load, so hala must already hold the mode by then or the attachment
    ''' buttons start in the wrong state.
    ''' </summary>
    Private Sub EmploOvertime_Load(sender As Object, e As EventArgs) Handles Me.Load
        lok_docs()
    End Sub

    ''' <summary>
    ''' Called on load and again after an insert moves the form to edit mode. Any hala value other
    ''' than the three listed leaves both buttons as they were.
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
    ''' Walks the control tree depth first from parent. Every control whose runtime type is exactly
    ''' ctrlType is added to the passed list, which is also returned. The Is test on types skips
    ''' subclasses, so a control derived from TextBox would not be collected. A Nothing parent
    ''' returns the list unchanged.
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
    ''' Refreshes the fill_list_Overtime list of every open employee file showing this employee.
    ''' </summary>
    Sub refresh_EmploFile()
        For Each frm As Form In Application.OpenForms
            ' The match compares text, so the employee form's GID box and this EmploGID box must
            ' hold the same string, not just the same number.
            If TypeOf frm Is EmploFile AndAlso CType(frm, EmploFile).GID.Text = EmploGID.Text Then
                CType(frm, EmploFile).fill_list_Overtime()
            End If
        Next
    End Sub

    ''' <summary>
    ''' Checks the employee, date and hours, puts 0 in empty numeric boxes, then inserts when hala
    ''' is "new" or updates when it is "edit"; each path has its own permission flag. In "view" or
    ''' any other mode neither branch runs, so a click only checks and fills zeros. Any exception in
    ''' either branch shows one generic message and closes Conn. This includes box text that won't
    ''' convert to its parameter type when the command runs.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        If String.IsNullOrEmpty(EmploGID.Text) Then
            msgbox_f0("يجب اختيار الموظف أولا")
            Exit Sub
        End If
        If Not IsDate(OvertimeDate.Text) Then
            msgbox_f0("يجب تسجيل تاريخ الإضافي")
            Exit Sub
        End If
        ' Val reads the leading number, so empty text or "abc" gives 0 and stops the save, while
        ' "2.5" passes. "3x" passes as 3 here, but the raw text, not 3, is what reaches the
        ' Decimal parameter.
        If Val(OvertimeHours.Text) = 0 Then
            msgbox_f0("يجب تسجيل عدد الساعات")
            Exit Sub
        End If

        ' Empty number boxes (Tag "Num") become 0, so the Int and Decimal parameters convert.
        Dim NumTXT As List(Of Control) = New List(Of Control)
        ' The search starts at the form itself and covers boxes nested inside panels or group
        ' boxes. Every collected control is exactly a TextBox, so the cast in the loop variable
        ' holds.
        For Each tb As TextBox In FindControlRecursive(NumTXT, Me, GetType(TextBox))
            ' Tag is an Object; a box with no tag compares unequal to "Num" and is skipped.
            If tb.Tag = "Num" And String.IsNullOrEmpty(tb.Text) Then
                tb.Text = "0"
            End If
        Next

        If hala.Text = "new" Then
            ' The add flag is checked only when U_ULevel equals this one level string; users at
            ' any other level skip the check.
            If U_ULevel = "مستخدم" And U_EmploOvertimeAdd = False Then
                msgbox_f0("عفوا يا سيد : " & My.Settings.user_in & "  ليس لديك صلاحية")
                Exit Sub
            End If
            Try
                Dim InsertSQL As String = "INSERT INTO EmploOvertime (" &
                    "EmploGID,ArName,OvertimeID,OvertimeEmploSeq,OvertimeRequestID,OvertimeTtype" &
                    ",OvertimeDate,OvertimeHours,OvertimeMemo,OvertimeSource,UserCreated,DateCreated" &
                    ") values (" &
                    "@EmploGID,@ArName,@OvertimeID,@OvertimeEmploSeq,@OvertimeRequestID,@OvertimeTtype" &
                    ",@OvertimeDate,@OvertimeHours,@OvertimeMemo,@OvertimeSource,@UserCreated,@DateCreated" &
                    ")"
                Dim cmd As New SqlClient.SqlCommand(InsertSQL, Conn)
                ' Int and Decimal parameters receive the raw box text and are converted only when
                ' the command executes.
                cmd.Parameters.Add("@EmploGID", SqlDbType.Int).Value = EmploGID.Text
                cmd.Parameters.Add("@ArName", SqlDbType.NVarChar).Value = ArName.Text
                cmd.Parameters.Add("@OvertimeID", SqlDbType.Int).Value = OvertimeID.Text
                cmd.Parameters.Add("@OvertimeEmploSeq", SqlDbType.Int).Value = OvertimeEmploSeq.Text
                cmd.Parameters.Add("@OvertimeRequestID", SqlDbType.Int).Value = OvertimeRequestID.Text
                cmd.Parameters.Add("@OvertimeTtype", SqlDbType.NVarChar).Value = OvertimeTtype.Text
                If Not IsDate(OvertimeDate.Text) Then
                    cmd.Parameters.Add("@OvertimeDate", SqlDbType.Date).Value = DBNull.Value
                Else
                    ' CDate parses the text using the current culture's date settings.
                    cmd.Parameters.Add("@OvertimeDate", SqlDbType.Date).Value = CDate(OvertimeDate.Text)
                End If
                cmd.Parameters.Add("@OvertimeHours", SqlDbType.Decimal).Value = OvertimeHours.Text
                cmd.Parameters.Add("@OvertimeMemo", SqlDbType.NVarChar).Value = OvertimeMemo.Text
                ' Rows typed in this form are marked as entered by hand.
                cmd.Parameters.Add("@OvertimeSource", SqlDbType.NVarChar).Value = "يدوي"
                cmd.Parameters.Add("@UserCreated", SqlDbType.NVarChar).Value = My.Settings.user_in
                ' Date.Now is this machine's local clock, not the server's.
                cmd.Parameters.Add("@DateCreated", SqlDbType.DateTime).Value = Date.Now
                Conn.Open()
                ' A nonzero affected count means the row went in; only then is the same command
                ' reused for the identity query.
                If cmd.ExecuteNonQuery() <> 0 Then
                    ' oto is read back so a second click updates this row instead of adding another.
                    cmd.CommandText = "SELECT @@IDENTITY"
                    ' The identity query runs before Conn is closed because @@IDENTITY belongs to
                    ' the connection's session. The returned number is written into oto as text.
                    oto.Text = cmd.ExecuteScalar
                    Conn.Close()
                    msgbox_save2n("تم الحفظ  بنجاح ")
                    ' hala2 and the Button2 caption change to show edit mode. lok_docs must run
                    ' after hala changes so the attachment buttons see the new mode.
                    hala.Text = "edit"
                    hala2.Text = "تعديل"
                    Button2.Text = "تحديث"
                    lok_docs()
                    refresh_EmploFile()
                End If
                ' Reached whether or not a row went in. Closing an already closed SqlConnection
                ' does nothing, so the earlier Close on the success path does no harm.
                Conn.Close()
            Catch ex As Exception
                msgbox_f0("حدث خطأ غير معروف أثناء تخزين البيانات يرجى التدقيق والمحاوله مره أخرى ")
                Conn.Close()
            End Try

        ElseIf hala.Text = "edit" Then
            ' Editing has its own flag, separate from the add flag, with the same level test.
            If U_ULevel = "مستخدم" And U_EmploOvertimeEdit = False Then
                msgbox_f0("عفوا يا سيد : " & My.Settings.user_in & "  ليس لديك صلاحية")
                Exit Sub
            End If
            Try
                ' Only oto selects the row. EmploGID, OvertimeID, the source mark and the creation
                ' fields are not in the SET list, so an edit never changes them.
                Dim UpdateSQL As String = "UPDATE EmploOvertime SET " &
                    "ArName=@ArName,OvertimeEmploSeq=@OvertimeEmploSeq,OvertimeRequestID=@OvertimeRequestID,OvertimeTtype=@OvertimeTtype" &
                    ",OvertimeDate=@OvertimeDate,OvertimeHours=@OvertimeHours,OvertimeMemo=@OvertimeMemo,UserModified=@UserModified" &
                    ",DateModified=@DateModified" &
                    " WHERE oto=@oto"
                Dim cmd As New SqlClient.SqlCommand(UpdateSQL, Conn)
                cmd.Parameters.Add("@oto", SqlDbType.Int).Value = oto.Text
                cmd.Parameters.Add("@ArName", SqlDbType.NVarChar).Value = ArName.Text
                cmd.Parameters.Add("@OvertimeEmploSeq", SqlDbType.Int).Value = OvertimeEmploSeq.Text
                cmd.Parameters.Add("@OvertimeRequestID", SqlDbType.Int).Value = OvertimeRequestID.Text
                cmd.Parameters.Add("@OvertimeTtype", SqlDbType.NVarChar).Value = OvertimeTtype.Text
                If Not IsDate(OvertimeDate.Text) Then
                    cmd.Parameters.Add("@OvertimeDate", SqlDbType.Date).Value = DBNull.Value
                Else
                    cmd.Parameters.Add("@OvertimeDate", SqlDbType.Date).Value = CDate(OvertimeDate.Text)
                End If
                cmd.Parameters.Add("@OvertimeHours", SqlDbType.Decimal).Value = OvertimeHours.Text
                cmd.Parameters.Add("@OvertimeMemo", SqlDbType.NVarChar).Value = OvertimeMemo.Text
                cmd.Parameters.Add("@UserModified", SqlDbType.NVarChar).Value = My.Settings.user_in
                cmd.Parameters.Add("@DateModified", SqlDbType.DateTime).Value = Date.Now
                Conn.Open()
                ' On success, the employee lists refresh before this form closes. If no row has
                ' the given oto, nothing is shown and the form stays open.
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

    ''' <summary>
    ''' Attachments are keyed by employee, the fixed category text "Overtime" and OvertimeID, which
    ''' is the displayed number, not oto. The click is refused in view mode, even though lok_docs
    ''' enables the button there.
    ''' </summary>
    Private Sub Button16_Click(sender As Object, e As EventArgs) Handles Button16.Click
        If hala.Text = "view" Then
            msgbox_f0("لا يمكن الارفاق في وضعية الاستعراض")
            Exit Sub
        End If
        attach_docs(EmploGID.Text, "Overtime", OvertimeID.Text)
    End Sub

    Private Sub Button17_Click(sender As Object, e As EventArgs) Handles Button17.Click
        ' Lists documents for the same three keys and passes the current hala mode as the fourth
        ' argument.
        show_docs(EmploGID.Text, "Overtime", OvertimeID.Text, hala.Text)
    End Sub

    ''' <summary>
    ''' Picking a date writes it into the text box as dd/MM/yyyy, which is the text the save later
    ''' checks with IsDate and parses with CDate.
    ''' </summary>
    Private Sub DTP_OvertimeDate_ValueChanged(sender As Object, e As EventArgs) Handles DTP_OvertimeDate.ValueChanged
        OvertimeDate.Text = Format(DTP_OvertimeDate.Value, "dd/MM/yyyy")
    End Sub
    Private Sub OvertimeDate_Leave(sender As Object, e As EventArgs) Handles OvertimeDate.Leave
        ' On leaving the date box, the box itself is passed as sender to ChekDateFildAndConvert.
        ChekDateFildAndConvert(sender)
    End Sub
    ''' <summary>
    ''' Wired only to OvertimeHours. It lets through digit keys, backspace (Chr(8)) and the period,
    ''' and swallows any other key by setting Handled.
    ''' </summary>
    Private Sub Num_KeyPress(sender As Object, e As KeyPressEventArgs) Handles OvertimeHours.KeyPress
        If Not IsNumeric(e.KeyChar) AndAlso Not e.KeyChar = Chr(8) AndAlso Not e.KeyChar = "." Then
            e.Handled = True
        End If
    End Sub
End Class
