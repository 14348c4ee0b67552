''' <summary>
''' Edits one employee absence record on a form that runs in one of three modes held in hala.Text:
''' new, edit or view. t_Open_EmploAbsence binds an existing row to the controls. For a new row, the
''' two maxid methods propose the next numbers, and the per-employee one works only after EmploGID
''' is set. Date pickers and date boxes keep AbsenceDays current through AbsenceDays_calc, and the
''' two combo boxes write position-based IDs. Button2 validates, checks rights, then inserts or
''' updates by oto and refreshes any open EmploFile for the same employee, with each database call
''' opening and closing the shared Conn itself.
''' </summary>
Public Class EmploAbsence

    ''' <summary>
    ''' Proposes the next global number as the highest AbsenceID plus one, so a highest value of 41
    ''' gives 42. CONVERT(INT, …) makes MAX compare numbers, so 10 ranks above 9. On an empty table
    ''' MAX gives NULL, and the value passes through NZ before the addition. A failure before the
    ''' assignment leaves AbsenceID.Text as it was and only closes Conn.
    ''' </summary>
    Public Sub maxid_AbsenceID()
        Try
            Dim selctstr As String = "SELECT max(CONVERT(INT, AbsenceID)) as AbsenceID FROM EmploAbsence"
            Dim Cmd As New SqlClient.SqlCommand(selctstr, Conn)
            ' Conn is shared, so it must be closed when this runs. Opening a SqlConnection that is
            ' already open throws, and the Catch turns that into a silent close.
            Conn.Open()
            Dim rder As SqlClient.SqlDataReader = Cmd.ExecuteReader
            ' An aggregate without GROUP BY always returns exactly one row, so the result of Read
            ' is not checked.
            rder.Read()
            AbsenceID.Text = NZ(rder("AbsenceID")) + 1
            rder.Close()
            Conn.Close()
        Catch ex As Exception
            Conn.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Same pattern limited to one employee. If this EmploGID already has sequences 1 to 3, the box
    ''' gets 4.
    ''' </summary>
    Public Sub maxid_AbsenceEmploSeq()
        Try
            ' The sequence counts per employee, so EmploGID must be filled first.
            Dim selctstr As String = "SELECT max(CONVERT(INT, AbsenceEmploSeq)) as Seq FROM EmploAbsence where EmploGID=@EmploGID"
            Dim Cmd As New SqlClient.SqlCommand(selctstr, Conn)
            ' AddWithValue infers a string parameter from the Text, so the employee id reaches the
            ' server as text for the comparison.
            Cmd.Parameters.AddWithValue("@EmploGID", EmploGID.Text)
            Conn.Open()
            Dim rder As SqlClient.SqlDataReader = Cmd.ExecuteReader
            rder.Read()
            AbsenceEmploSeq.Text = NZ(rder("Seq")) + 1
            rder.Close()
            Conn.Close()
        Catch ex As Exception
            Conn.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Binds each field control to the current row of table Tble1, which starts at the first row
    ''' filled from SQLstr_EmploAbsence; that variable must hold the query before the call. The
    ''' DataSet is local, and the bindings are what keep it reachable. Call this once per form
    ''' instance, because a second binding on the same Text property throws, and that exception
    ''' lands in the General Error box.
    ''' </summary>
    Public Sub t_Open_EmploAbsence()
        Try
            Dim Ds As New DataSet()
            Dim Da As New SqlClient.SqlDataAdapter(SQLstr_EmploAbsence, Conn)
            Da.Fill(Ds, "Tble1")
            oto.DataBindings.Add("Text", Ds, "Tble1.oto")
            EmploGID.DataBindings.Add("Text", Ds, "Tble1.EmploGID")
            ArName.DataBindings.Add("Text", Ds, "Tble1.ArName")
            AbsenceID.DataBindings.Add("Text", Ds, "Tble1.AbsenceID")
            AbsenceEmploSeq.DataBindings.Add("Text", Ds, "Tble1.AbsenceEmploSeq")
            AbsenceRequestID.DataBindings.Add("Text", Ds, "Tble1.AbsenceRequestID")
            AbsenceTtypeID.DataBindings.Add("Text", Ds, "Tble1.AbsenceTtypeID")
            AbsenceTtype.DataBindings.Add("Text", Ds, "Tble1.AbsenceTtype")
            AbsenceCalculationID.DataBindings.Add("Text", Ds, "Tble1.AbsenceCalculationID")
            AbsenceCalculation.DataBindings.Add("Text", Ds, "Tble1.AbsenceCalculation")
            ' The two date columns show as dd/MM/yyyy, or as empty when NULL.
            ' DataSourceUpdateMode.Never keeps typed edits out of the DataSet, since saving goes
            ' only through Button2's SQL.
            AbsenceFromDate.DataBindings.Add("Text", Ds, "Tble1.AbsenceFromDate", True, DataSourceUpdateMode.Never, "", "dd/MM/yyyy")
            AbsenceToDate.DataBindings.Add("Text", Ds, "Tble1.AbsenceToDate", True, DataSourceUpdateMode.Never, "", "dd/MM/yyyy")
            AbsenceDays.DataBindings.Add("Text", Ds, "Tble1.AbsenceDays")
            AbsenceMemo.DataBindings.Add("Text", Ds, "Tble1.AbsenceMemo")
        Catch ex As SqlClient.SqlException
            MsgBox(ex.Message, MsgBoxStyle.Critical, "SQL Error")
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "General Error")
        End Try
    End Sub

    ''' <summary>
    ''' DialogResult OK tells a ShowDialog caller that the form ended through this button. The form
    ''' is then closed and disposed at once.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Me.DialogResult = DialogResult.OK
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub EmploAbsence_Load(sender As Object, e As EventArgs) Handles Me.Load
        lok_docs()
    End Sub

    ''' <summary>
    ''' Runs on load and again after a first save switches the mode to edit. A hala value other than
    ''' these three leaves both buttons as they were.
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
    ''' Walks the control tree depth-first, the parent before its children, and adds each control
    ''' whose run-time type is exactly ctrlType, so a subclass is not matched. A Nothing parent adds
    ''' nothing. The list passed in is the one filled and returned.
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
    ''' Refreshes the fill_list_Absence list of every open employee file showing this employee.
    ''' </summary>
    Sub refresh_EmploFile()
        For Each frm As Form In Application.OpenForms
            ' AndAlso stops the cast from running on forms of other types. GID is compared as
            ' text, so only an exact string match is refreshed.
            If TypeOf frm Is EmploFile AndAlso CType(frm, EmploFile).GID.Text = EmploGID.Text Then
                CType(frm, EmploFile).fill_list_Absence()
            End If
        Next
    End Sub

    ''' <summary>
    ''' Required fields are checked in order, and the first one that fails shows its own message and
    ''' stops the save before anything is written. New mode inserts the row and keeps the form open
    ''' in edit mode. Edit mode updates the row by oto and closes the form. View mode only runs the
    ''' checks and the zero-fill.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        If String.IsNullOrEmpty(EmploGID.Text) Then
            msgbox_f0("يجب اختيار الموظف أولا")
            Exit Sub
        End If
        If String.IsNullOrEmpty(AbsenceTtype.Text) Then
            msgbox_f0("يجب تسجيل نوع الغياب")
            Exit Sub
        End If
        If String.IsNullOrEmpty(AbsenceCalculation.Text) Then
            msgbox_f0("يجب تسجيل طريقة الاحتساب")
            Exit Sub
        End If
        If Not IsDate(AbsenceFromDate.Text) Then
            msgbox_f0("يجب تسجيل تاريخ بداية الغياب")
            Exit Sub
        End If
        If Not IsDate(AbsenceToDate.Text) Then
            msgbox_f0("يجب تسجيل تاريخ نهاية الغياب")
            Exit Sub
        End If

        ' Empty number boxes (Tag "Num") become 0, so the Int and Decimal parameters convert.
        Dim NumTXT As List(Of Control) = New List(Of Control)
        ' Every item found here has run-time type TextBox, so the loop's cast holds. Boxes nested
        ' inside panels or tabs are reached as well.
        For Each tb As TextBox In FindControlRecursive(NumTXT, Me, GetType(TextBox))
            If tb.Tag = "Num" And String.IsNullOrEmpty(tb.Text) Then
                tb.Text = "0"
            End If
        Next

        If hala.Text = "new" Then
            ' Only the restricted user level is checked against the add right; any other level
            ' goes straight on to the insert.
            If U_ULevel = "مستخدم" And U_EmploAbsenceAdd = False Then
                msgbox_f0("عفوا يا سيد : " & My.Settings.user_in & "  ليس لديك صلاحية")
                Exit Sub
            End If
            Try
                Dim InsertSQL As String = "INSERT INTO EmploAbsence (" &
                    "EmploGID,ArName,AbsenceID,AbsenceEmploSeq,AbsenceRequestID,AbsenceTtypeID" &
                    ",AbsenceTtype,AbsenceCalculationID,AbsenceCalculation,AbsenceFromDate,AbsenceToDate,AbsenceDays" &
                    ",AbsenceMemo,AbsenceSource,UserCreated,DateCreated" &
                    ") values (" &
                    "@EmploGID,@ArName,@AbsenceID,@AbsenceEmploSeq,@AbsenceRequestID,@AbsenceTtypeID" &
                    ",@AbsenceTtype,@AbsenceCalculationID,@AbsenceCalculation,@AbsenceFromDate,@AbsenceToDate,@AbsenceDays" &
                    ",@AbsenceMemo,@AbsenceSource,@UserCreated,@DateCreated" &
                    ")"
                Dim cmd As New SqlClient.SqlCommand(InsertSQL, Conn)
                ' Int and Decimal parameters take the box text, which is converted when the
                ' command executes. Text that will not convert throws, which ends in the generic
                ' error message with no row saved.
                cmd.Parameters.Add("@EmploGID", SqlDbType.Int).Value = EmploGID.Text
                cmd.Parameters.Add("@ArName", SqlDbType.NVarChar).Value = ArName.Text
                cmd.Parameters.Add("@AbsenceID", SqlDbType.Int).Value = AbsenceID.Text
                cmd.Parameters.Add("@AbsenceEmploSeq", SqlDbType.Int).Value = AbsenceEmploSeq.Text
                cmd.Parameters.Add("@AbsenceRequestID", SqlDbType.Int).Value = AbsenceRequestID.Text
                cmd.Parameters.Add("@AbsenceTtypeID", SqlDbType.Int).Value = AbsenceTtypeID.Text
                cmd.Parameters.Add("@AbsenceTtype", SqlDbType.NVarChar).Value = AbsenceTtype.Text
                cmd.Parameters.Add("@AbsenceCalculationID", SqlDbType.Int).Value = AbsenceCalculationID.Text
                cmd.Parameters.Add("@AbsenceCalculation", SqlDbType.NVarChar).Value = AbsenceCalculation.Text
                If Not IsDate(AbsenceFromDate.Text) Then
                    cmd.Parameters.Add("@AbsenceFromDate", SqlDbType.Date).Value = DBNull.Value
                Else
                    cmd.Parameters.Add("@AbsenceFromDate", SqlDbType.Date).Value = CDate(AbsenceFromDate.Text)
                End If
                If Not IsDate(AbsenceToDate.Text) Then
                    cmd.Parameters.Add("@AbsenceToDate", SqlDbType.Date).Value = DBNull.Value
                Else
                    cmd.Parameters.Add("@AbsenceToDate", SqlDbType.Date).Value = CDate(AbsenceToDate.Text)
                End If
                cmd.Parameters.Add("@AbsenceDays", SqlDbType.Decimal).Value = AbsenceDays.Text
                cmd.Parameters.Add("@AbsenceMemo", SqlDbType.NVarChar).Value = AbsenceMemo.Text
                ' Rows typed in this form are marked as entered by hand.
                cmd.Parameters.Add("@AbsenceSource", SqlDbType.NVarChar).Value = "يدوي"
                cmd.Parameters.Add("@UserCreated", SqlDbType.NVarChar).Value = My.Settings.user_in
                cmd.Parameters.Add("@DateCreated", SqlDbType.DateTime).Value = Date.Now
                ' All parameters are set before Conn opens, so the connection stays open only for
                ' the insert and the identity read.
                Conn.Open()
                If cmd.ExecuteNonQuery() <> 0 Then
                    ' oto is read back so a second click updates this row instead of adding another.
                    cmd.CommandText = "SELECT @@IDENTITY"
                    ' The same command on the still-open connection runs SELECT @@IDENTITY, so it
                    ' reads the identity that this session's insert just produced.
                    oto.Text = cmd.ExecuteScalar
                    Conn.Close()
                    msgbox_save2n("تم الحفظ  بنجاح ")
                    ' Switching hala to edit sends the next Button2 click to the update branch.
                    ' lok_docs then enables the attachment buttons now that the record exists.
                    hala.Text = "edit"
                    hala2.Text = "تعديل"
                    Button2.Text = "تحديث"
                    lok_docs()
                    refresh_EmploFile()
                End If
                ' Closing an already closed SqlConnection does nothing, so this line is reached on
                ' the success path and on the zero-rows path alike.
                Conn.Close()
            Catch ex As Exception
                msgbox_f0("حدث خطأ غير معروف أثناء تخزين البيانات يرجى التدقيق والمحاوله مره أخرى ")
                Conn.Close()
            End Try

        ElseIf hala.Text = "edit" Then
            If U_ULevel = "مستخدم" And U_EmploAbsenceEdit = False Then
                msgbox_f0("عفوا يا سيد : " & My.Settings.user_in & "  ليس لديك صلاحية")
                Exit Sub
            End If
            Try
                ' AbsenceID and EmploGID are not in SET, so a saved row keeps its employee and
                ' number, and only the row whose oto matches changes.
                Dim UpdateSQL As String = "UPDATE EmploAbsence SET " &
                    "ArName=@ArName,AbsenceEmploSeq=@AbsenceEmploSeq,AbsenceRequestID=@AbsenceRequestID,AbsenceTtypeID=@AbsenceTtypeID" &
                    ",AbsenceTtype=@AbsenceTtype,AbsenceCalculationID=@AbsenceCalculationID,AbsenceCalculation=@AbsenceCalculation,AbsenceFromDate=@AbsenceFromDate" &
                    ",AbsenceToDate=@AbsenceToDate,AbsenceDays=@AbsenceDays,AbsenceMemo=@AbsenceMemo,UserModified=@UserModified" &
                    ",DateModified=@DateModified" &
                    " WHERE oto=@oto"
                Dim cmd As New SqlClient.SqlCommand(UpdateSQL, Conn)
                cmd.Parameters.Add("@oto", SqlDbType.Int).Value = oto.Text
                cmd.Parameters.Add("@ArName", SqlDbType.NVarChar).Value = ArName.Text
                cmd.Parameters.Add("@AbsenceEmploSeq", SqlDbType.Int).Value = AbsenceEmploSeq.Text
                cmd.Parameters.Add("@AbsenceRequestID", SqlDbType.Int).Value = AbsenceRequestID.Text
                cmd.Parameters.Add("@AbsenceTtypeID", SqlDbType.Int).Value = AbsenceTtypeID.Text
                cmd.Parameters.Add("@AbsenceTtype", SqlDbType.NVarChar).Value = AbsenceTtype.Text
                cmd.Parameters.Add("@AbsenceCalculationID", SqlDbType.Int).Value = AbsenceCalculationID.Text
                cmd.Parameters.Add("@AbsenceCalculation", SqlDbType.NVarChar).Value = AbsenceCalculation.Text
                If Not IsDate(AbsenceFromDate.Text) Then
                    cmd.Parameters.Add("@AbsenceFromDate", SqlDbType.Date).Value = DBNull.Value
                Else
                    cmd.Parameters.Add("@AbsenceFromDate", SqlDbType.Date).Value = CDate(AbsenceFromDate.Text)
                End If
                If Not IsDate(AbsenceToDate.Text) Then
                    cmd.Parameters.Add("@AbsenceToDate", SqlDbType.Date).Value = DBNull.Value
                Else
                    cmd.Parameters.Add("@AbsenceToDate", SqlDbType.Date).Value = CDate(AbsenceToDate.Text)
                End If
                cmd.Parameters.Add("@AbsenceDays", SqlDbType.Decimal).Value = AbsenceDays.Text
                cmd.Parameters.Add("@AbsenceMemo", SqlDbType.NVarChar).Value = AbsenceMemo.Text
                cmd.Parameters.Add("@UserModified", SqlDbType.NVarChar).Value = My.Settings.user_in
                cmd.Parameters.Add("@DateModified", SqlDbType.DateTime).Value = Date.Now
                Conn.Open()
                ' A successful update closes the form, unlike an insert. A count of zero leaves
                ' the form open with no message.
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
        ' lok_docs also enables this button in view mode, so the refusal happens here, while
        ' Button17 can still show the files.
        If hala.Text = "view" Then
            msgbox_f0("لا يمكن الارفاق في وضعية الاستعراض")
            Exit Sub
        End If
        ' Attachments are filed by employee, the Absence category and the record's AbsenceID.
        attach_docs(EmploGID.Text, "Absence", AbsenceID.Text)
    End Sub

    Private Sub Button17_Click(sender As Object, e As EventArgs) Handles Button17.Click
        show_docs(EmploGID.Text, "Absence", AbsenceID.Text, hala.Text)
    End Sub

    ''' <summary>
    ''' A picked date is written in the same dd/MM/yyyy form the binding uses, and the day count is
    ''' recomputed.
    ''' </summary>
    Private Sub DTP_AbsenceFromDate_ValueChanged(sender As Object, e As EventArgs) Handles DTP_AbsenceFromDate.ValueChanged
        AbsenceFromDate.Text = Format(DTP_AbsenceFromDate.Value, "dd/MM/yyyy")
        AbsenceDays_calc()
    End Sub
    ''' <summary>
    ''' A typed date goes through ChekDateFildAndConvert when focus leaves the box, and the day
    ''' count is then recomputed from the result.
    ''' </summary>
    Private Sub AbsenceFromDate_Leave(sender As Object, e As EventArgs) Handles AbsenceFromDate.Leave
        ChekDateFildAndConvert(sender)
        AbsenceDays_calc()
    End Sub
    Private Sub DTP_AbsenceToDate_ValueChanged(sender As Object, e As EventArgs) Handles DTP_AbsenceToDate.ValueChanged
        AbsenceToDate.Text = Format(DTP_AbsenceToDate.Value, "dd/MM/yyyy")
        AbsenceDays_calc()
    End Sub
    Private Sub AbsenceToDate_Leave(sender As Object, e As EventArgs) Handles AbsenceToDate.Leave
        ChekDateFildAndConvert(sender)
        AbsenceDays_calc()
    End Sub
    ''' <summary>
    ''' Passes digits, backspace (Chr(8)) and the decimal point and swallows every other key. This
    ''' handler is wired only to AbsenceDays, and because KeyPress does not fire on paste, pasted
    ''' text is not filtered.
    ''' </summary>
    Private Sub Num_KeyPress(sender As Object, e As KeyPressEventArgs) Handles AbsenceDays.KeyPress
        If Not IsNumeric(e.KeyChar) AndAlso Not e.KeyChar = Chr(8) AndAlso Not e.KeyChar = "." Then
            e.Handled = True
        End If
    End Sub
    ''' <summary>
    ''' Leaves AbsenceDays unchanged unless both boxes hold dates. A to date earlier than the from
    ''' date gives zero or less: 05/03 to 03/03 is -2 + 1 = -1.
    ''' </summary>
    Sub AbsenceDays_calc()
        ' Both ends count: 01/03 to 03/03 is 3 days.
        If IsDate(AbsenceFromDate.Text) And IsDate(AbsenceToDate.Text) Then
            AbsenceDays.Text = DateDiff(DateInterval.Day, CDate(AbsenceFromDate.Text), CDate(AbsenceToDate.Text)) + 1
        End If
    End Sub
    ''' <summary>
    ''' The stored ID is the list position plus one, so the first item gives 1, and reordering the
    ''' items changes which IDs are saved. No selection (index -1) gives 0.
    ''' </summary>
    Private Sub AbsenceTtype_SelectedValueChanged(sender As Object, e As EventArgs) Handles AbsenceTtype.SelectedValueChanged
        AbsenceTtypeID.Text = AbsenceTtype.SelectedIndex + 1
    End Sub
    ''' <summary>
    ''' Uses the same position-plus-one mapping as the absence type, so the list order decides which
    ''' row counts as ID 1.
    ''' </summary>
    Private Sub AbsenceCalculation_SelectedValueChanged(sender As Object, e As EventArgs) Handles AbsenceCalculation.SelectedValueChanged
        ' Payroll deducts only rows with AbsenceCalculationID 1 ("تخصم من الراتب").
        AbsenceCalculationID.Text = AbsenceCalculation.SelectedIndex + 1
    End Sub
End Class
