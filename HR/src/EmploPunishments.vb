''' <summary>
''' Keeps one penalty row of the EmploPunishment table for an employee: the penalty date, amount,
''' approval date and an optional request number. hala holds the mode ("new", "edit" or "view"). The
''' fields come either from t_Open_EmploPunishment, which binds them to a loaded row, or from the
''' two public maxid routines, which propose the next numbers; nothing inside the form calls them.
''' Button2_Click checks the input, puts 0 in empty numeric boxes, and inserts or updates through
''' the shared Conn. After an insert it reads the new identity into oto and switches to edit mode.
''' Each successful save calls refresh_EmploFile so open EmploFile forms for the same employee
''' reload their penalty lists.
''' </summary>
Public Class EmploPunishments

    ''' <summary>
    ''' Proposes the next penalty number across the whole EmploPunishment table: the highest stored
    ''' PunishmentID, passed through NZ, plus one. Converting to INT orders the values numerically,
    ''' so 9 and 10 give 10. Any failure is swallowed after closing Conn, and the box keeps its old
    ''' text.
    ''' </summary>
    Public Sub maxid_PunishmentID()
        Try
            Dim selctstr As String = "SELECT max(CONVERT(INT, PunishmentID)) as PunishmentID FROM EmploPunishment"
            Dim Cmd As New SqlClient.SqlCommand(selctstr, Conn)
            Conn.Open()
            Dim rder As SqlClient.SqlDataReader = Cmd.ExecuteReader
            ' A MAX with no GROUP BY yields one row even when the table is empty, so this Read
            ' always finds a row.
            rder.Read()
            PunishmentID.Text = NZ(rder("PunishmentID")) + 1
            rder.Close()
            Conn.Close()
        Catch ex As Exception
            Conn.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Same numbering idea limited to one employee. The maximum is taken over rows whose EmploGID
    ''' equals the box text and written to PunishmentEmploSeq; failures are swallowed.
    ''' </summary>
    Public Sub maxid_PunishmentEmploSeq()
        Try
            ' The sequence counts per employee, so EmploGID must be filled first.
            Dim selctstr As String = "SELECT max(CONVERT(INT, PunishmentEmploSeq)) as Seq FROM EmploPunishment where EmploGID=@EmploGID"
            Dim Cmd As New SqlClient.SqlCommand(selctstr, Conn)
            Cmd.Parameters.AddWithValue("@EmploGID", EmploGID.Text)
            Conn.Open()
            Dim rder As SqlClient.SqlDataReader = Cmd.ExecuteReader
            rder.Read()
            PunishmentEmploSeq.Text = NZ(rder("Seq")) + 1
            rder.Close()
            Conn.Close()
        Catch ex As Exception
            Conn.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Fills table Tble1 from the shared SQLstr_EmploPunishment query and binds each box to a
    ''' column of its current row. A second call would try to bind the same properties again, which
    ''' WinForms refuses, so this runs once per form instance.
    ''' </summary>
    Public Sub t_Open_EmploPunishment()
        Try
            Dim Ds As New DataSet()
            Dim Da As New SqlClient.SqlDataAdapter(SQLstr_EmploPunishment, Conn)
            Da.Fill(Ds, "Tble1")
            ' oto is the key that the UPDATE in Button2_Click matches on; it must come from this
            ' binding or from an insert before an edit saves.
            oto.DataBindings.Add("Text", Ds, "Tble1.oto")
            EmploGID.DataBindings.Add("Text", Ds, "Tble1.EmploGID")
            ArName.DataBindings.Add("Text", Ds, "Tble1.ArName")
            PunishmentID.DataBindings.Add("Text", Ds, "Tble1.PunishmentID")
            PunishmentEmploSeq.DataBindings.Add("Text", Ds, "Tble1.PunishmentEmploSeq")
            PunishmentRequestID.DataBindings.Add("Text", Ds, "Tble1.PunishmentRequestID")
            ' Both date boxes show dd/MM/yyyy, show empty text for NULL, and never push typed text
            ' back to the DataSet; the save reads the box text.
            PunishmentDate.DataBindings.Add("Text", Ds, "Tble1.PunishmentDate", True, DataSourceUpdateMode.Never, "", "dd/MM/yyyy")
            PunishmentAmount.DataBindings.Add("Text", Ds, "Tble1.PunishmentAmount")
            PunishmentApprovalDate.DataBindings.Add("Text", Ds, "Tble1.PunishmentApprovalDate", True, DataSourceUpdateMode.Never, "", "dd/MM/yyyy")
            PunishmentMemo.DataBindings.Add("Text", Ds, "Tble1.PunishmentMemo")
        Catch ex As SqlClient.SqlException
            MsgBox(ex.Message, MsgBoxStyle.Critical, "SQL Error")
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "General Error")
        End Try
    End Sub

    ''' <summary>
    ''' Setting DialogResult to OK reports OK to a caller that opened the form modally; the form is
    ''' then closed and disposed.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Me.DialogResult = DialogResult.OK
        Me.Close()
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Runs once on first load, so hala must already hold the mode when the form is shown.
    ''' </summary>
    Private Sub EmploPunishments_Load(sender As Object, e As EventArgs) Handles Me.Load
        lok_docs()
    End Sub

    ''' <summary>
    ''' Runs on load and again after an insert switches hala to "edit". Any other hala value leaves
    ''' the buttons as they were.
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
    ''' Depth-first walk that adds each control whose runtime type is exactly ctrlType to the passed
    ''' list and returns it. Subclasses are skipped because the type test is exact, and a Nothing
    ''' parent returns the list unchanged.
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
    ''' Refreshes the fill_list_Punishment list of every open employee file showing this employee.
    ''' </summary>
    Sub refresh_EmploFile()
        For Each frm As Form In Application.OpenForms
            ' Matching compares text, so only EmploFile forms whose GID box holds exactly this
            ' EmploGID string are refreshed.
            If TypeOf frm Is EmploFile AndAlso CType(frm, EmploFile).GID.Text = EmploGID.Text Then
                CType(frm, EmploFile).fill_list_Punishment()
            End If
        Next
    End Sub

    ''' <summary>
    ''' Requires an employee, a penalty date and an approval date, and fills empty numeric boxes
    ''' with 0. It inserts in "new" mode and updates in "edit" mode, each behind its own permission
    ''' flag; in "view" nothing is saved. Any exception in either branch, such as text that won't
    ''' convert to an Int or Decimal parameter at execution, shows one generic message and closes
    ''' Conn.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        If String.IsNullOrEmpty(EmploGID.Text) Then
            msgbox_f0("يجب اختيار الموظف أولا")
            Exit Sub
        End If
        If Not IsDate(PunishmentDate.Text) Then
            msgbox_f0("يجب تسجيل تاريخ الجزاء")
            Exit Sub
        End If
        ' Both dates are required here, so by the time the parameters are built each of them
        ' already passes IsDate.
        If Not IsDate(PunishmentApprovalDate.Text) Then
            msgbox_f0("يجب تسجيل تاريخ الاعتماد")
            Exit Sub
        End If

        ' Empty number boxes (Tag "Num") become 0, so the Int and Decimal parameters convert.
        Dim NumTXT As List(Of Control) = New List(Of Control)
        ' Gathers every exact TextBox on the form, nested ones included, so the loop's cast holds.
        For Each tb As TextBox In FindControlRecursive(NumTXT, Me, GetType(TextBox))
            ' An untagged box compares unequal to "Num" and keeps its text; an empty
            ' PunishmentRequestID with that tag would be sent as 0.
            If tb.Tag = "Num" And String.IsNullOrEmpty(tb.Text) Then
                tb.Text = "0"
            End If
        Next

        If hala.Text = "new" Then
            ' The add flag is checked only for users whose U_ULevel equals this one level string;
            ' other levels skip it.
            If U_ULevel = "مستخدم" And U_EmploPunishmentAdd = False Then
                msgbox_f0("عفوا يا سيد : " & My.Settings.user_in & "  ليس لديك صلاحية")
                Exit Sub
            End If
            Try
                Dim InsertSQL As String = "INSERT INTO EmploPunishment (" &
                    "EmploGID,ArName,PunishmentID,PunishmentEmploSeq,PunishmentRequestID,PunishmentDate" &
                    ",PunishmentAmount,PunishmentApprovalDate,PunishmentMemo,PunishmentSource,UserCreated,DateCreated" &
                    ") values (" &
                    "@EmploGID,@ArName,@PunishmentID,@PunishmentEmploSeq,@PunishmentRequestID,@PunishmentDate" &
                    ",@PunishmentAmount,@PunishmentApprovalDate,@PunishmentMemo,@PunishmentSource,@UserCreated,@DateCreated" &
                    ")"
                Dim cmd As New SqlClient.SqlCommand(InsertSQL, Conn)
                ' Int and Decimal parameters receive raw box text, which is converted only when
                ' the command executes.
                cmd.Parameters.Add("@EmploGID", SqlDbType.Int).Value = EmploGID.Text
                cmd.Parameters.Add("@ArName", SqlDbType.NVarChar).Value = ArName.Text
                cmd.Parameters.Add("@PunishmentID", SqlDbType.Int).Value = PunishmentID.Text
                cmd.Parameters.Add("@PunishmentEmploSeq", SqlDbType.Int).Value = PunishmentEmploSeq.Text
                cmd.Parameters.Add("@PunishmentRequestID", SqlDbType.Int).Value = PunishmentRequestID.Text
                If Not IsDate(PunishmentDate.Text) Then
                    cmd.Parameters.Add("@PunishmentDate", SqlDbType.Date).Value = DBNull.Value
                Else
                    ' CDate parses the text under the current culture's date settings.
                    cmd.Parameters.Add("@PunishmentDate", SqlDbType.Date).Value = CDate(PunishmentDate.Text)
                End If
                cmd.Parameters.Add("@PunishmentAmount", SqlDbType.Decimal).Value = PunishmentAmount.Text
                If Not IsDate(PunishmentApprovalDate.Text) Then
                    cmd.Parameters.Add("@PunishmentApprovalDate", SqlDbType.Date).Value = DBNull.Value
                Else
                    cmd.Parameters.Add("@PunishmentApprovalDate", SqlDbType.Date).Value = CDate(PunishmentApprovalDate.Text)
                End If
                cmd.Parameters.Add("@PunishmentMemo", SqlDbType.NVarChar).Value = PunishmentMemo.Text
                ' Rows typed in this form are marked as entered by hand.
                cmd.Parameters.Add("@PunishmentSource", SqlDbType.NVarChar).Value = "يدوي"
                cmd.Parameters.Add("@UserCreated", SqlDbType.NVarChar).Value = My.Settings.user_in
                cmd.Parameters.Add("@DateCreated", SqlDbType.DateTime).Value = Date.Now
                Conn.Open()
                ' Only a nonzero affected count leads to the identity query on the same command.
                If cmd.ExecuteNonQuery() <> 0 Then
                    ' oto is read back so a second click updates this row instead of adding another.
                    cmd.CommandText = "SELECT @@IDENTITY"
                    ' @@IDENTITY is read while Conn is still open because it belongs to that
                    ' connection's session. The result is written into oto as text.
                    oto.Text = cmd.ExecuteScalar
                    Conn.Close()
                    msgbox_save2n("تم الحفظ  بنجاح ")
                    ' hala2 and the Button2 caption show edit mode. lok_docs runs after hala
                    ' changes so the attachment buttons follow, and matching employee forms then
                    ' reload.
                    hala.Text = "edit"
                    hala2.Text = "تعديل"
                    Button2.Text = "تحديث"
                    lok_docs()
                    refresh_EmploFile()
                End If
                ' Reached even when no row was inserted. Closing an already closed SqlConnection
                ' does nothing.
                Conn.Close()
            Catch ex As Exception
                msgbox_f0("حدث خطأ غير معروف أثناء تخزين البيانات يرجى التدقيق والمحاوله مره أخرى ")
                Conn.Close()
            End Try

        ElseIf hala.Text = "edit" Then
            ' Editing has its own flag with the same level test as adding.
            If U_ULevel = "مستخدم" And U_EmploPunishmentEdit = False Then
                msgbox_f0("عفوا يا سيد : " & My.Settings.user_in & "  ليس لديك صلاحية")
                Exit Sub
            End If
            Try
                ' The row is selected by oto alone. EmploGID, PunishmentID, the source mark and
                ' the creation fields are left out of SET, so an edit keeps them.
                Dim UpdateSQL As String = "UPDATE EmploPunishment SET " &
                    "ArName=@ArName,PunishmentEmploSeq=@PunishmentEmploSeq,PunishmentRequestID=@PunishmentRequestID,PunishmentDate=@PunishmentDate" &
                    ",PunishmentAmount=@PunishmentAmount,PunishmentApprovalDate=@PunishmentApprovalDate,PunishmentMemo=@PunishmentMemo,UserModified=@UserModified" &
                    ",DateModified=@DateModified" &
                    " WHERE oto=@oto"
                Dim cmd As New SqlClient.SqlCommand(UpdateSQL, Conn)
                cmd.Parameters.Add("@oto", SqlDbType.Int).Value = oto.Text
                cmd.Parameters.Add("@ArName", SqlDbType.NVarChar).Value = ArName.Text
                cmd.Parameters.Add("@PunishmentEmploSeq", SqlDbType.Int).Value = PunishmentEmploSeq.Text
                cmd.Parameters.Add("@PunishmentRequestID", SqlDbType.Int).Value = PunishmentRequestID.Text
                If Not IsDate(PunishmentDate.Text) Then
                    cmd.Parameters.Add("@PunishmentDate", SqlDbType.Date).Value = DBNull.Value
                Else
                    cmd.Parameters.Add("@PunishmentDate", SqlDbType.Date).Value = CDate(PunishmentDate.Text)
                End If
                cmd.Parameters.Add("@PunishmentAmount", SqlDbType.Decimal).Value = PunishmentAmount.Text
                If Not IsDate(PunishmentApprovalDate.Text) Then
                    cmd.Parameters.Add("@PunishmentApprovalDate", SqlDbType.Date).Value = DBNull.Value
                Else
                    cmd.Parameters.Add("@PunishmentApprovalDate", SqlDbType.Date).Value = CDate(PunishmentApprovalDate.Text)
                End If
                cmd.Parameters.Add("@PunishmentMemo", SqlDbType.NVarChar).Value = PunishmentMemo.Text
                cmd.Parameters.Add("@UserModified", SqlDbType.NVarChar).Value = My.Settings.user_in
                cmd.Parameters.Add("@DateModified", SqlDbType.DateTime).Value = Date.Now
                Conn.Open()
                ' On success the employee lists refresh and the form closes. If no row has this
                ' oto, nothing is shown and the form stays open.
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
    ''' Attachments are keyed by employee, the category text "Punishment" and PunishmentID, not oto.
    ''' The click is refused in view mode even though lok_docs enables the button there.
    ''' </summary>
    Private Sub Button16_Click(sender As Object, e As EventArgs) Handles Button16.Click
        If hala.Text = "view" Then
            msgbox_f0("لا يمكن الارفاق في وضعية الاستعراض")
            Exit Sub
        End If
        attach_docs(EmploGID.Text, "Punishment", PunishmentID.Text)
    End Sub

    ''' <summary>
    ''' Lists documents for the same three keys and passes the current hala mode as the fourth
    ''' argument.
    ''' </summary>
    Private Sub Button17_Click(sender As Object, e As EventArgs) Handles Button17.Click
        show_docs(EmploGID.Text, "Punishment", PunishmentID.Text, hala.Text)
    End Sub

    ''' <summary>
    ''' Picking a date writes dd/MM/yyyy into the text box; the approval-date pair below works the
    ''' same way.
    ''' </summary>
    Private Sub DTP_PunishmentDate_ValueChanged(sender As Object, e As EventArgs) Handles DTP_PunishmentDate.ValueChanged
        PunishmentDate.Text = Format(DTP_PunishmentDate.Value, "dd/MM/yyyy")
    End Sub
    Private Sub PunishmentDate_Leave(sender As Object, e As EventArgs) Handles PunishmentDate.Leave
        ChekDateFildAndConvert(sender)
    End Sub
    ''' <summary>
    ''' The approval date written here is required by the save, which checks it with IsDate before
    ''' building the parameters.
    ''' </summary>
    Private Sub DTP_PunishmentApprovalDate_ValueChanged(sender As Object, e As EventArgs) Handles DTP_PunishmentApprovalDate.ValueChanged
        PunishmentApprovalDate.Text = Format(DTP_PunishmentApprovalDate.Value, "dd/MM/yyyy")
    End Sub
    Private Sub PunishmentApprovalDate_Leave(sender As Object, e As EventArgs) Handles PunishmentApprovalDate.Leave
        ChekDateFildAndConvert(sender)
    End Sub
    ''' <summary>
    ''' Wired only to PunishmentAmount. It allows digit keys, backspace (Chr(8)) and the period, and
    ''' swallows other keys by setting Handled.
    ''' </summary>
    Private Sub Num_KeyPress(sender As Object, e As KeyPressEventArgs) Handles PunishmentAmount.KeyPress
        If Not IsNumeric(e.KeyChar) AndAlso Not e.KeyChar = Chr(8) AndAlso Not e.KeyChar = "." Then
            e.Handled = True
        End If
    End Sub
End Class
