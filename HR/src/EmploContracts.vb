''' <summary>
''' Edits a single employee contract row in the EmploContracts table, and the mode text in hala
''' decides what the save button does. In "new" mode it inserts the typed values, in "edit" mode it
''' updates the row whose oto was loaded by t_Open_EmploContract, and in "view" mode it saves
''' nothing. Every database step shares the outer Conn and closes it again on both the success and
''' the error path. After an insert, the new oto is read back and the form moves to edit mode, which
''' enables attachments and reloads the contract list of any open EmploFile for the same employee.
''' The date boxes hold dd/MM/yyyy text, and each change to them recomputes the duration.
''' </summary>
Public Class EmploContracts

    ''' <summary>
    ''' Offers the next contract number as one more than the highest ContractID, with MAX taken over
    ''' the values converted to INT, so a current top of 41 shows 42. Errors are swallowed after
    ''' closing Conn and leave ContractID.Text as it was.
    ''' </summary>
    Public Sub maxid_ContractID()
        Try
            Dim selctstr As String = "SELECT max(CONVERT(INT, ContractID)) as ContractID FROM EmploContracts"
            Dim Cmd As New SqlClient.SqlCommand(selctstr, Conn)
            Conn.Open()
            Dim rder As SqlClient.SqlDataReader = Cmd.ExecuteReader
            ' An aggregate without GROUP BY always returns one row, so the result of Read is not
            ' checked; on an empty table that row holds NULL, which goes through NZ before the
            ' addition.
            rder.Read()
            ContractID.Text = NZ(rder("ContractID")) + 1
            rder.Close()
            Conn.Close()
        Catch ex As Exception
            Conn.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Fills a DataSet from SQLstr_EmploContract and binds each field control to table Tble1, so
    ''' the controls show its current row, the first after Fill. Call it once per form instance,
    ''' because a second binding to the same control property throws and ends in the General Error
    ''' message.
    ''' </summary>
    Public Sub t_Open_EmploContract()
        Try
            Dim Ds As New DataSet()
            Dim Da As New SqlClient.SqlDataAdapter(SQLstr_EmploContract, Conn)
            ' Fill opens and closes Conn by itself when it starts closed, so no explicit Open is
            ' needed.
            Da.Fill(Ds, "Tble1")
            oto.DataBindings.Add("Text", Ds, "Tble1.oto")
            EmploGID.DataBindings.Add("Text", Ds, "Tble1.EmploGID")
            ArName.DataBindings.Add("Text", Ds, "Tble1.ArName")
            ContractID.DataBindings.Add("Text", Ds, "Tble1.ContractID")
            ContractType.DataBindings.Add("Text", Ds, "Tble1.ContractType")
            ContractDuration.DataBindings.Add("Text", Ds, "Tble1.ContractDuration")
            ' Dates appear as dd/MM/yyyy with formatting enabled, and DataSourceUpdateMode.Never
            ' keeps edits out of the DataSet; saving reads the control text directly in
            ' Button2_Click.
            ContractFromDate.DataBindings.Add("Text", Ds, "Tble1.ContractFromDate", True, DataSourceUpdateMode.Never, "", "dd/MM/yyyy")
            ContractToDate.DataBindings.Add("Text", Ds, "Tble1.ContractToDate", True, DataSourceUpdateMode.Never, "", "dd/MM/yyyy")
            ContractTurnOffAlerts.DataBindings.Add("Checked", Ds, "Tble1.ContractTurnOffAlerts", True)
            ContractAlertsDayes.DataBindings.Add("Text", Ds, "Tble1.ContractAlertsDayes")
            ContractMemom.DataBindings.Add("Text", Ds, "Tble1.ContractMemom")
        Catch ex As SqlClient.SqlException
            MsgBox(ex.Message, MsgBoxStyle.Critical, "SQL Error")
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "General Error")
        End Try
    End Sub

    ''' <summary>
    ''' The form is disposed right after closing with an OK result, so this instance cannot be shown
    ''' again.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Me.DialogResult = DialogResult.OK
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub EmploContracts_Load(sender As Object, e As EventArgs) Handles Me.Load
        lok_docs()
    End Sub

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
    ''' Walks the control tree depth-first from parent and appends each control whose runtime type
    ''' is exactly ctrlType; subclasses do not match. The recursive calls fill the same list, which
    ''' is also returned, so callers pass a new empty one.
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
    ''' Refreshes the fill_EmploContracts list of every open employee file showing this employee.
    ''' </summary>
    Sub refresh_EmploFile()
        For Each frm As Form In Application.OpenForms
            If TypeOf frm Is EmploFile AndAlso CType(frm, EmploFile).GID.Text = EmploGID.Text Then
                CType(frm, EmploFile).fill_EmploContracts()
            End If
        Next
    End Sub

    ''' <summary>
    ''' Checks the required fields, zero-fills numeric boxes, then inserts or updates depending on
    ''' hala; in "view" mode neither branch runs, so the click only does the zero-filling.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        If String.IsNullOrEmpty(EmploGID.Text) Then
            msgbox_f0("يجب اختيار الموظف أولا")
            Exit Sub
        End If
        If String.IsNullOrEmpty(ContractType.Text) Then
            msgbox_f0("يجب تسجيل نوع العقد")
            Exit Sub
        End If
        ' Only the start date is required; an empty or unreadable end date is later stored as
        ' NULL.
        If Not IsDate(ContractFromDate.Text) Then
            msgbox_f0("يجب تسجيل تاريخ بداية العقد")
            Exit Sub
        End If

        ' Empty number boxes (Tag "Num") become 0, so the Int and Decimal parameters convert.
        Dim NumTXT As List(Of Control) = New List(Of Control)
        For Each tb As TextBox In FindControlRecursive(NumTXT, Me, GetType(TextBox))
            If tb.Tag = "Num" And String.IsNullOrEmpty(tb.Text) Then
                tb.Text = "0"
            End If
        Next

        If hala.Text = "new" Then
            ' The add right is only checked for users whose U_ULevel equals this level text; any
            ' other level goes straight to the insert.
            If U_ULevel = "مستخدم" And U_EmploContractsAdd = False Then
                msgbox_f0("عفوا يا سيد : " & My.Settings.user_in & "  ليس لديك صلاحية")
                Exit Sub
            End If
            Try
                Dim InsertSQL As String = "INSERT INTO EmploContracts (" &
                    "EmploGID,ArName,ContractID,ContractType,ContractDuration,ContractFromDate" &
                    ",ContractToDate,ContractTurnOffAlerts,ContractAlertsDayes,ContractMemom,UserCreated,DateCreated" &
                    ") values (" &
                    "@EmploGID,@ArName,@ContractID,@ContractType,@ContractDuration,@ContractFromDate" &
                    ",@ContractToDate,@ContractTurnOffAlerts,@ContractAlertsDayes,@ContractMemom,@UserCreated,@DateCreated" &
                    ")"
                Dim cmd As New SqlClient.SqlCommand(InsertSQL, Conn)
                ' Int parameters take the box text, and SqlClient converts it when the command
                ' runs; text that is not a whole number makes the execute call throw, and the
                ' Catch shows the general error.
                cmd.Parameters.Add("@EmploGID", SqlDbType.Int).Value = EmploGID.Text
                cmd.Parameters.Add("@ArName", SqlDbType.NVarChar).Value = ArName.Text
                cmd.Parameters.Add("@ContractID", SqlDbType.Int).Value = ContractID.Text
                cmd.Parameters.Add("@ContractType", SqlDbType.NVarChar).Value = ContractType.Text
                cmd.Parameters.Add("@ContractDuration", SqlDbType.NVarChar).Value = ContractDuration.Text
                If Not IsDate(ContractFromDate.Text) Then
                    cmd.Parameters.Add("@ContractFromDate", SqlDbType.Date).Value = DBNull.Value
                Else
                    cmd.Parameters.Add("@ContractFromDate", SqlDbType.Date).Value = CDate(ContractFromDate.Text)
                End If
                If Not IsDate(ContractToDate.Text) Then
                    cmd.Parameters.Add("@ContractToDate", SqlDbType.Date).Value = DBNull.Value
                Else
                    cmd.Parameters.Add("@ContractToDate", SqlDbType.Date).Value = CDate(ContractToDate.Text)
                End If
                cmd.Parameters.Add("@ContractTurnOffAlerts", SqlDbType.Bit).Value = ContractTurnOffAlerts.Checked
                cmd.Parameters.Add("@ContractAlertsDayes", SqlDbType.Int).Value = ContractAlertsDayes.Text
                cmd.Parameters.Add("@ContractMemom", SqlDbType.NVarChar).Value = ContractMemom.Text
                cmd.Parameters.Add("@UserCreated", SqlDbType.NVarChar).Value = My.Settings.user_in
                cmd.Parameters.Add("@DateCreated", SqlDbType.DateTime).Value = Date.Now
                Conn.Open()
                ' The return value is the inserted row count; zero skips the follow-up and leaves
                ' the form in new mode.
                If cmd.ExecuteNonQuery() <> 0 Then
                    ' oto is read back so a second click updates this row instead of adding another.
                    cmd.CommandText = "SELECT @@IDENTITY"
                    ' The identity query reuses the command while Conn is still open, because
                    ' @@IDENTITY belongs to the session that ran the INSERT.
                    oto.Text = cmd.ExecuteScalar
                    Conn.Close()
                    msgbox_save2n("تم الحفظ  بنجاح ")
                    ' Switching hala to edit before lok_docs is what enables the attachment
                    ' buttons; hala2 and Button2 only get captions for the new mode.
                    hala.Text = "edit"
                    hala2.Text = "تعديل"
                    Button2.Text = "تحديث"
                    lok_docs()
                    refresh_EmploFile()
                End If
                Conn.Close()
            Catch ex As Exception
                msgbox_f0("حدث خطأ غير معروف أثناء تخزين البيانات يرجى التدقيق والمحاوله مره أخرى ")
                Conn.Close()
            End Try

        ElseIf hala.Text = "edit" Then
            If U_ULevel = "مستخدم" And U_EmploContractsEdit = False Then
                msgbox_f0("عفوا يا سيد : " & My.Settings.user_in & "  ليس لديك صلاحية")
                Exit Sub
            End If
            Try
                ' EmploGID and ContractID are never rewritten, so the employee and number fixed at
                ' insert stay; the row is found by oto alone.
                Dim UpdateSQL As String = "UPDATE EmploContracts SET " &
                    "ArName=@ArName,ContractType=@ContractType,ContractDuration=@ContractDuration,ContractFromDate=@ContractFromDate" &
                    ",ContractToDate=@ContractToDate,ContractTurnOffAlerts=@ContractTurnOffAlerts,ContractAlertsDayes=@ContractAlertsDayes,ContractMemom=@ContractMemom,UserModified=@UserModified" &
                    ",DateModified=@DateModified" &
                    " WHERE oto=@oto"
                Dim cmd As New SqlClient.SqlCommand(UpdateSQL, Conn)
                cmd.Parameters.Add("@oto", SqlDbType.Int).Value = oto.Text
                cmd.Parameters.Add("@ArName", SqlDbType.NVarChar).Value = ArName.Text
                cmd.Parameters.Add("@ContractType", SqlDbType.NVarChar).Value = ContractType.Text
                cmd.Parameters.Add("@ContractDuration", SqlDbType.NVarChar).Value = ContractDuration.Text
                If Not IsDate(ContractFromDate.Text) Then
                    cmd.Parameters.Add("@ContractFromDate", SqlDbType.Date).Value = DBNull.Value
                Else
                    cmd.Parameters.Add("@ContractFromDate", SqlDbType.Date).Value = CDate(ContractFromDate.Text)
                End If
                If Not IsDate(ContractToDate.Text) Then
                    cmd.Parameters.Add("@ContractToDate", SqlDbType.Date).Value = DBNull.Value
                Else
                    cmd.Parameters.Add("@ContractToDate", SqlDbType.Date).Value = CDate(ContractToDate.Text)
                End If
                cmd.Parameters.Add("@ContractTurnOffAlerts", SqlDbType.Bit).Value = ContractTurnOffAlerts.Checked
                cmd.Parameters.Add("@ContractAlertsDayes", SqlDbType.Int).Value = ContractAlertsDayes.Text
                cmd.Parameters.Add("@ContractMemom", SqlDbType.NVarChar).Value = ContractMemom.Text
                cmd.Parameters.Add("@UserModified", SqlDbType.NVarChar).Value = My.Settings.user_in
                cmd.Parameters.Add("@DateModified", SqlDbType.DateTime).Value = Date.Now
                Conn.Open()
                ' On success the form refreshes the employee file and closes, unlike the insert
                ' path. If no row has that oto, the count is zero and the form stays open with no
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

    ''' <summary>
    ''' Attachments are filed by employee, the fixed category "Contract" and ContractID rather than
    ''' oto, and Button17_Click reads them back with the same three keys.
    ''' </summary>
    Private Sub Button16_Click(sender As Object, e As EventArgs) Handles Button16.Click
        If hala.Text = "view" Then
            msgbox_f0("لا يمكن الارفاق في وضعية الاستعراض")
            Exit Sub
        End If
        attach_docs(EmploGID.Text, "Contract", ContractID.Text)
    End Sub

    Private Sub Button17_Click(sender As Object, e As EventArgs) Handles Button17.Click
        show_docs(EmploGID.Text, "Contract", ContractID.Text, hala.Text)
    End Sub

    Private Sub DTP_ContractFromDate_ValueChanged(sender As Object, e As EventArgs) Handles DTP_ContractFromDate.ValueChanged
        ContractFromDate.Text = Format(DTP_ContractFromDate.Value, "dd/MM/yyyy")
        ContractDuration_calc()
    End Sub
    ''' <summary>
    ''' Typed dates go through ChekDateFildAndConvert when the box loses focus, and the duration is
    ''' then recomputed from the resulting text.
    ''' </summary>
    Private Sub ContractFromDate_Leave(sender As Object, e As EventArgs) Handles ContractFromDate.Leave
        ChekDateFildAndConvert(sender)
        ContractDuration_calc()
    End Sub
    Private Sub DTP_ContractToDate_ValueChanged(sender As Object, e As EventArgs) Handles DTP_ContractToDate.ValueChanged
        ContractToDate.Text = Format(DTP_ContractToDate.Value, "dd/MM/yyyy")
        ContractDuration_calc()
    End Sub
    Private Sub ContractToDate_Leave(sender As Object, e As EventArgs) Handles ContractToDate.Leave
        ChekDateFildAndConvert(sender)
        ContractDuration_calc()
    End Sub
    ''' <summary>
    ''' The duration text is worked out from the two dates, borrowing days from the start month
    ''' when the end day is earlier (01/01/2024 to 31/12/2024 gives 0 years, 11 months, 30 days).
    ''' </summary>
    Sub ContractDuration_calc()
        ' Both IsDate calls run because And does not short-circuit; if either date fails, or the
        ' end comes before the start, the previous duration text stays.
        If Not (IsDate(ContractFromDate.Text) And IsDate(ContractToDate.Text)) Then Exit Sub
        Dim d1 As Date = CDate(ContractFromDate.Text)
        Dim d2 As Date = CDate(ContractToDate.Text)
        If d2 < d1 Then Exit Sub
        ' Whole months come from year and month alone: 15/03/2023 to 10/05/2024 gives 12 * 1 + 2 =
        ' 14.
        Dim months As Integer = 12 * (d2.Year - d1.Year) + (d2.Month - d1.Month)
        Dim days As Integer
        If d2.Day < d1.Day Then
            months -= 1
            ' For those dates the end day 10 is before 15, so months drops to 13 and days = 31 -
            ' 15 + 10 = 26. The length borrowed is always the start month's, so 31/01/2024 to
            ' 01/03/2024 gives 1 month and 1 day.
            days = Date.DaysInMonth(d1.Year, d1.Month) - d1.Day + d2.Day
        Else
            days = d2.Day - d1.Day
        End If
        ' Integer division and Mod split the month count, so 13 months become 1 year and 1 month.
        ContractDuration.Text = (months \ 12) & " سنة : " & (months Mod 12) & " شهر : " & days & " يوم"
    End Sub
End Class
