''' <summary>
''' Keeps one housing payment row of the EmploPaymentHousing table for an employee: the payment
''' date, type, amount, the covered period and an alert setting. hala holds the mode ("new", "edit"
''' or "view"). The fields come either from t_Open_EmploPaymentHousing, which binds them to a loaded
''' row, or from the two public maxid routines, which propose the next numbers; nothing inside the
''' form calls them. Button2_Click checks the input, puts 0 in empty numeric boxes, and inserts or
''' updates through the shared Conn. After an insert it reads the new identity into oto and switches
''' to edit mode. Each successful save calls refresh_EmploFile so open EmploFile forms for the same
''' employee reload their housing lists.
''' </summary>
Public Class EmploPaymentHousing

    ''' <summary>
    ''' Proposes the next housing payment number across the whole table: the highest stored
    ''' PaymentHousingID, passed through NZ, plus one, goes into the box. The INT conversion makes
    ''' the maximum numeric, so stored values 99 and 100 give 100 instead of the text maximum 99.
    ''' Any failure is swallowed after closing Conn, and the box keeps its old text.
    ''' </summary>
    Public Sub maxid_PaymentHousingID()
        Try
            Dim selctstr As String = "SELECT max(CONVERT(INT, PaymentHousingID)) as PaymentHousingID FROM EmploPaymentHousing"
            Dim Cmd As New SqlClient.SqlCommand(selctstr, Conn)
            Conn.Open()
            Dim rder As SqlClient.SqlDataReader = Cmd.ExecuteReader
            ' MAX without GROUP BY always returns one row, even on an empty table, so one Read is
            ' enough.
            rder.Read()
            PaymentHousingID.Text = NZ(rder("PaymentHousingID")) + 1
            rder.Close()
            Conn.Close()
        Catch ex As Exception
            Conn.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Proposes the next number for one employee only. The maximum is taken over rows whose
    ''' EmploGID equals the box text and written to PaymentHousingEmploSeq; failures are swallowed
    ''' in the same way.
    ''' </summary>
    Public Sub maxid_PaymentHousingEmploSeq()
        Try
            ' The sequence counts per employee, so EmploGID must be filled first.
            Dim selctstr As String = "SELECT max(CONVERT(INT, PaymentHousingEmploSeq)) as Seq FROM EmploPaymentHousing where EmploGID=@EmploGID"
            Dim Cmd As New SqlClient.SqlCommand(selctstr, Conn)
            Cmd.Parameters.AddWithValue("@EmploGID", EmploGID.Text)
            Conn.Open()
            Dim rder As SqlClient.SqlDataReader = Cmd.ExecuteReader
            rder.Read()
            PaymentHousingEmploSeq.Text = NZ(rder("Seq")) + 1
            rder.Close()
            Conn.Close()
        Catch ex As Exception
            Conn.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Fills table Tble1 from the shared SQLstr_EmploPaymentHousing query and binds each control to
    ''' a column of the current row. Binding the same property twice throws, so this runs once per
    ''' form instance; the failure would surface in the General Error box.
    ''' </summary>
    Public Sub t_Open_EmploPaymentHousing()
        Try
            Dim Ds As New DataSet()
            Dim Da As New SqlClient.SqlDataAdapter(SQLstr_EmploPaymentHousing, Conn)
            Da.Fill(Ds, "Tble1")
            ' oto is the key that the UPDATE in Button2_Click uses, so it must be bound here or
            ' set by an insert before an edit can save.
            oto.DataBindings.Add("Text", Ds, "Tble1.oto")
            EmploGID.DataBindings.Add("Text", Ds, "Tble1.EmploGID")
            ArName.DataBindings.Add("Text", Ds, "Tble1.ArName")
            PaymentHousingID.DataBindings.Add("Text", Ds, "Tble1.PaymentHousingID")
            PaymentHousingEmploSeq.DataBindings.Add("Text", Ds, "Tble1.PaymentHousingEmploSeq")
            ' The three date boxes share this binding: they show dd/MM/yyyy, show empty text for
            ' NULL, and never write typed text back to the DataSet. The save reads the box text
            ' instead.
            PaymentHousingDate.DataBindings.Add("Text", Ds, "Tble1.PaymentHousingDate", True, DataSourceUpdateMode.Never, "", "dd/MM/yyyy")
            PaymentHousingType.DataBindings.Add("Text", Ds, "Tble1.PaymentHousingType")
            PaymentHousingAmount.DataBindings.Add("Text", Ds, "Tble1.PaymentHousingAmount")
            PaymentHousingFromDate.DataBindings.Add("Text", Ds, "Tble1.PaymentHousingFromDate", True, DataSourceUpdateMode.Never, "", "dd/MM/yyyy")
            PaymentHousingToDate.DataBindings.Add("Text", Ds, "Tble1.PaymentHousingToDate", True, DataSourceUpdateMode.Never, "", "dd/MM/yyyy")
            ' The alert flag binds the check box's Checked property rather than Text, with
            ' formatting on so the stored value converts to a Boolean for display.
            PaymentHousingTurnOffAlerts.DataBindings.Add("Checked", Ds, "Tble1.PaymentHousingTurnOffAlerts", True)
            PaymentHousingAlertsDayes.DataBindings.Add("Text", Ds, "Tble1.PaymentHousingAlertsDayes")
            PaymentHousingMemo.DataBindings.Add("Text", Ds, "Tble1.PaymentHousingMemo")
        Catch ex As SqlClient.SqlException
            MsgBox(ex.Message, MsgBoxStyle.Critical, "SQL Error")
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "General Error")
        End Try
    End Sub

    ''' <summary>
    ''' Setting DialogResult to OK reports OK to a caller that opened the form with ShowDialog,
    ''' before the form is closed and disposed.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Me.DialogResult = DialogResult.OK
        Me.Close()
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Runs once on first load, so hala must be set before the form is shown for the attachment
    ''' buttons to start correctly.
    ''' </summary>
    Private Sub EmploPaymentHousing_Load(sender As Object, e As EventArgs) Handles Me.Load
        lok_docs()
    End Sub

    ''' <summary>
    ''' Runs on load and again after an insert switches hala to "edit". A hala value outside the
    ''' three listed leaves the buttons untouched.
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
    ''' Depth-first walk from parent that adds each control whose runtime type is exactly ctrlType
    ''' to the passed list and returns that list. Because the type test is exact, subclasses of the
    ''' requested type are not collected. A Nothing parent returns the list unchanged.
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
    ''' Refreshes the fill_list_PaymentHousing list of every open employee file showing this employee.
    ''' </summary>
    Sub refresh_EmploFile()
        For Each frm As Form In Application.OpenForms
            ' The employee match compares GID text with EmploGID text, so both boxes must hold the
            ' same string.
            If TypeOf frm Is EmploFile AndAlso CType(frm, EmploFile).GID.Text = EmploGID.Text Then
                CType(frm, EmploFile).fill_list_PaymentHousing()
            End If
        Next
    End Sub

    ''' <summary>
    ''' Requires an employee, a payment date and an end-of-period date, then fills empty numeric
    ''' boxes with 0. It inserts when hala is "new" or updates when it is "edit", each behind its
    ''' own permission flag. In "view" nothing is saved after these steps. Any exception in either
    ''' branch, including text that won't convert to an Int, Decimal or Bit parameter at execution,
    ''' shows one generic message and closes Conn.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        If String.IsNullOrEmpty(EmploGID.Text) Then
            msgbox_f0("يجب اختيار الموظف أولا")
            Exit Sub
        End If
        If Not IsDate(PaymentHousingDate.Text) Then
            msgbox_f0("يجب تسجيل تاريخ الصرف")
            Exit Sub
        End If
        ' Only the end of the period is required. An empty or invalid From date passes this check
        ' and is later stored as NULL.
        If Not IsDate(PaymentHousingToDate.Text) Then
            msgbox_f0("يجب تسجيل نهاية الفترة")
            Exit Sub
        End If

        ' Empty number boxes (Tag "Num") become 0, so the Int and Decimal parameters convert.
        Dim NumTXT As List(Of Control) = New List(Of Control)
        ' All TextBoxes on the form are gathered, including nested ones; the list holds only exact
        ' TextBox instances, so the loop's cast holds.
        For Each tb As TextBox In FindControlRecursive(NumTXT, Me, GetType(TextBox))
            ' A box without a tag compares unequal to "Num" and keeps its text, so only tagged
            ' boxes get the 0.
            If tb.Tag = "Num" And String.IsNullOrEmpty(tb.Text) Then
                tb.Text = "0"
            End If
        Next

        If hala.Text = "new" Then
            ' The add flag matters only for users whose U_ULevel equals this level string; other
            ' levels skip it.
            If U_ULevel = "مستخدم" And U_EmploPaymentHousingAdd = False Then
                msgbox_f0("عفوا يا سيد : " & My.Settings.user_in & "  ليس لديك صلاحية")
                Exit Sub
            End If
            Try
                Dim InsertSQL As String = "INSERT INTO EmploPaymentHousing (" &
                    "EmploGID,ArName,PaymentHousingID,PaymentHousingEmploSeq,PaymentHousingDate,PaymentHousingType" &
                    ",PaymentHousingAmount,PaymentHousingFromDate,PaymentHousingToDate,PaymentHousingTurnOffAlerts,PaymentHousingAlertsDayes,PaymentHousingMemo,UserCreated" &
                    ",DateCreated" &
                    ") values (" &
                    "@EmploGID,@ArName,@PaymentHousingID,@PaymentHousingEmploSeq,@PaymentHousingDate,@PaymentHousingType" &
                    ",@PaymentHousingAmount,@PaymentHousingFromDate,@PaymentHousingToDate,@PaymentHousingTurnOffAlerts,@PaymentHousingAlertsDayes,@PaymentHousingMemo,@UserCreated" &
                    ",@DateCreated" &
                    ")"
                Dim cmd As New SqlClient.SqlCommand(InsertSQL, Conn)
                ' Int and Decimal parameters receive the raw box text and are converted when the
                ' command executes, so a box with non-numeric text fails there and goes to the
                ' Catch.
                cmd.Parameters.Add("@EmploGID", SqlDbType.Int).Value = EmploGID.Text
                cmd.Parameters.Add("@ArName", SqlDbType.NVarChar).Value = ArName.Text
                cmd.Parameters.Add("@PaymentHousingID", SqlDbType.Int).Value = PaymentHousingID.Text
                cmd.Parameters.Add("@PaymentHousingEmploSeq", SqlDbType.Int).Value = PaymentHousingEmploSeq.Text
                If Not IsDate(PaymentHousingDate.Text) Then
                    cmd.Parameters.Add("@PaymentHousingDate", SqlDbType.Date).Value = DBNull.Value
                Else
                    cmd.Parameters.Add("@PaymentHousingDate", SqlDbType.Date).Value = CDate(PaymentHousingDate.Text)
                End If
                cmd.Parameters.Add("@PaymentHousingType", SqlDbType.NVarChar).Value = PaymentHousingType.Text
                ' Num_KeyPress limits typing in PaymentHousingAmount, but the Decimal conversion
                ' still happens here, at execution.
                cmd.Parameters.Add("@PaymentHousingAmount", SqlDbType.Decimal).Value = PaymentHousingAmount.Text
                ' The From date is the one date that can reach the NULL branch, because the checks
                ' at the top of the method do not require it. For example, clearing the box stores
                ' NULL rather than failing.
                If Not IsDate(PaymentHousingFromDate.Text) Then
                    cmd.Parameters.Add("@PaymentHousingFromDate", SqlDbType.Date).Value = DBNull.Value
                Else
                    cmd.Parameters.Add("@PaymentHousingFromDate", SqlDbType.Date).Value = CDate(PaymentHousingFromDate.Text)
                End If
                If Not IsDate(PaymentHousingToDate.Text) Then
                    cmd.Parameters.Add("@PaymentHousingToDate", SqlDbType.Date).Value = DBNull.Value
                Else
                    ' CDate parses the text under the current culture's date settings.
                    cmd.Parameters.Add("@PaymentHousingToDate", SqlDbType.Date).Value = CDate(PaymentHousingToDate.Text)
                End If
                ' The check box state goes straight into the Bit column: Checked gives 1,
                ' unchecked gives 0.
                cmd.Parameters.Add("@PaymentHousingTurnOffAlerts", SqlDbType.Bit).Value = PaymentHousingTurnOffAlerts.Checked
                ' The alert days box is sent as an Int. If it carries the "Num" tag and was empty,
                ' it now holds "0".
                cmd.Parameters.Add("@PaymentHousingAlertsDayes", SqlDbType.Int).Value = PaymentHousingAlertsDayes.Text
                cmd.Parameters.Add("@PaymentHousingMemo", SqlDbType.NVarChar).Value = PaymentHousingMemo.Text
                cmd.Parameters.Add("@UserCreated", SqlDbType.NVarChar).Value = My.Settings.user_in
                cmd.Parameters.Add("@DateCreated", SqlDbType.DateTime).Value = Date.Now
                Conn.Open()
                ' The command is reused for the identity query only when at least one row was
                ' inserted.
                If cmd.ExecuteNonQuery() <> 0 Then
                    ' oto is read back so a second click updates this row instead of adding another.
                    cmd.CommandText = "SELECT @@IDENTITY"
                    ' @@IDENTITY belongs to the connection's session, so it is read before Conn is
                    ' closed. The number is written into oto as text.
                    oto.Text = cmd.ExecuteScalar
                    Conn.Close()
                    msgbox_save2n("تم الحفظ  بنجاح ")
                    ' hala2 and the Button2 caption reflect the new edit mode. lok_docs runs after
                    ' hala changes so the attachment buttons pick it up. refresh_EmploFile then
                    ' reloads matching employee forms.
                    hala.Text = "edit"
                    hala2.Text = "تعديل"
                    Button2.Text = "تحديث"
                    lok_docs()
                    refresh_EmploFile()
                End If
                ' Covers the path where no row was inserted. A Close on an already closed
                ' SqlConnection does nothing.
                Conn.Close()
            Catch ex As Exception
                msgbox_f0("حدث خطأ غير معروف أثناء تخزين البيانات يرجى التدقيق والمحاوله مره أخرى ")
                Conn.Close()
            End Try

        ElseIf hala.Text = "edit" Then
            ' Editing uses a separate flag with the same level test, so a user may be allowed to
            ' add but not edit, or the reverse.
            If U_ULevel = "مستخدم" And U_EmploPaymentHousingEdit = False Then
                msgbox_f0("عفوا يا سيد : " & My.Settings.user_in & "  ليس لديك صلاحية")
                Exit Sub
            End If
            Try
                ' The row is found by oto alone. EmploGID, PaymentHousingID and the creation
                ' fields are not set, so an edit leaves them as they were.
                Dim UpdateSQL As String = "UPDATE EmploPaymentHousing SET " &
                    "ArName=@ArName,PaymentHousingEmploSeq=@PaymentHousingEmploSeq,PaymentHousingDate=@PaymentHousingDate,PaymentHousingType=@PaymentHousingType" &
                    ",PaymentHousingAmount=@PaymentHousingAmount,PaymentHousingFromDate=@PaymentHousingFromDate,PaymentHousingToDate=@PaymentHousingToDate,PaymentHousingTurnOffAlerts=@PaymentHousingTurnOffAlerts" &
                    ",PaymentHousingAlertsDayes=@PaymentHousingAlertsDayes,PaymentHousingMemo=@PaymentHousingMemo,UserModified=@UserModified,DateModified=@DateModified" &
                    " WHERE oto=@oto"
                Dim cmd As New SqlClient.SqlCommand(UpdateSQL, Conn)
                cmd.Parameters.Add("@oto", SqlDbType.Int).Value = oto.Text
                cmd.Parameters.Add("@ArName", SqlDbType.NVarChar).Value = ArName.Text
                cmd.Parameters.Add("@PaymentHousingEmploSeq", SqlDbType.Int).Value = PaymentHousingEmploSeq.Text
                If Not IsDate(PaymentHousingDate.Text) Then
                    cmd.Parameters.Add("@PaymentHousingDate", SqlDbType.Date).Value = DBNull.Value
                Else
                    cmd.Parameters.Add("@PaymentHousingDate", SqlDbType.Date).Value = CDate(PaymentHousingDate.Text)
                End If
                cmd.Parameters.Add("@PaymentHousingType", SqlDbType.NVarChar).Value = PaymentHousingType.Text
                cmd.Parameters.Add("@PaymentHousingAmount", SqlDbType.Decimal).Value = PaymentHousingAmount.Text
                If Not IsDate(PaymentHousingFromDate.Text) Then
                    cmd.Parameters.Add("@PaymentHousingFromDate", SqlDbType.Date).Value = DBNull.Value
                Else
                    cmd.Parameters.Add("@PaymentHousingFromDate", SqlDbType.Date).Value = CDate(PaymentHousingFromDate.Text)
                End If
                If Not IsDate(PaymentHousingToDate.Text) Then
                    cmd.Parameters.Add("@PaymentHousingToDate", SqlDbType.Date).Value = DBNull.Value
                Else
                    cmd.Parameters.Add("@PaymentHousingToDate", SqlDbType.Date).Value = CDate(PaymentHousingToDate.Text)
                End If
                cmd.Parameters.Add("@PaymentHousingTurnOffAlerts", SqlDbType.Bit).Value = PaymentHousingTurnOffAlerts.Checked
                cmd.Parameters.Add("@PaymentHousingAlertsDayes", SqlDbType.Int).Value = PaymentHousingAlertsDayes.Text
                cmd.Parameters.Add("@PaymentHousingMemo", SqlDbType.NVarChar).Value = PaymentHousingMemo.Text
                cmd.Parameters.Add("@UserModified", SqlDbType.NVarChar).Value = My.Settings.user_in
                cmd.Parameters.Add("@DateModified", SqlDbType.DateTime).Value = Date.Now
                Conn.Open()
                ' On success the employee lists refresh and the form closes. If oto matched no
                ' row, nothing is shown and the form stays open.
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
    ''' Attachments are keyed by employee, the category text "PaymentHousing" and PaymentHousingID,
    ''' the displayed number rather than oto. The click is refused in view mode even though lok_docs
    ''' enables the button there.
    ''' </summary>
    Private Sub Button16_Click(sender As Object, e As EventArgs) Handles Button16.Click
        If hala.Text = "view" Then
            msgbox_f0("لا يمكن الارفاق في وضعية الاستعراض")
            Exit Sub
        End If
        attach_docs(EmploGID.Text, "PaymentHousing", PaymentHousingID.Text)
    End Sub

    ''' <summary>
    ''' Lists documents for the same three keys and passes the current hala mode as the fourth
    ''' argument.
    ''' </summary>
    Private Sub Button17_Click(sender As Object, e As EventArgs) Handles Button17.Click
        show_docs(EmploGID.Text, "PaymentHousing", PaymentHousingID.Text, hala.Text)
    End Sub

    ''' <summary>
    ''' Picking a payment date writes dd/MM/yyyy into the text box, which the save then checks with
    ''' IsDate and parses with CDate.
    ''' </summary>
    Private Sub DTP_PaymentHousingDate_ValueChanged(sender As Object, e As EventArgs) Handles DTP_PaymentHousingDate.ValueChanged
        PaymentHousingDate.Text = Format(DTP_PaymentHousingDate.Value, "dd/MM/yyyy")
    End Sub
    Private Sub PaymentHousingDate_Leave(sender As Object, e As EventArgs) Handles PaymentHousingDate.Leave
        ChekDateFildAndConvert(sender)
    End Sub
    ''' <summary>
    ''' The From and To pickers below work the same way: each writes dd/MM/yyyy into its own text
    ''' box, and leaving that box hands it to ChekDateFildAndConvert.
    ''' </summary>
    Private Sub DTP_PaymentHousingFromDate_ValueChanged(sender As Object, e As EventArgs) Handles DTP_PaymentHousingFromDate.ValueChanged
        PaymentHousingFromDate.Text = Format(DTP_PaymentHousingFromDate.Value, "dd/MM/yyyy")
    End Sub
    Private Sub PaymentHousingFromDate_Leave(sender As Object, e As EventArgs) Handles PaymentHousingFromDate.Leave
        ChekDateFildAndConvert(sender)
    End Sub
    Private Sub DTP_PaymentHousingToDate_ValueChanged(sender As Object, e As EventArgs) Handles DTP_PaymentHousingToDate.ValueChanged
        PaymentHousingToDate.Text = Format(DTP_PaymentHousingToDate.Value, "dd/MM/yyyy")
    End Sub
    Private Sub PaymentHousingToDate_Leave(sender As Object, e As EventArgs) Handles PaymentHousingToDate.Leave
        ChekDateFildAndConvert(sender)
    End Sub
    ''' <summary>
    ''' Wired only to PaymentHousingAmount. It allows digit keys, backspace (Chr(8)) and the period,
    ''' and swallows every other key by setting Handled.
    ''' </summary>
    Private Sub Num_KeyPress(sender As Object, e As KeyPressEventArgs) Handles PaymentHousingAmount.KeyPress
        If Not IsNumeric(e.KeyChar) AndAlso Not e.KeyChar = Chr(8) AndAlso Not e.KeyChar = "." Then
            e.Handled = True
        End If
    End Sub
End Class
