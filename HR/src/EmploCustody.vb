''' <summary>
''' Records one item handed to an employee in the EmploCustody table, and the save button acts on
''' the mode text in hala. In "new" mode it inserts, in "edit" mode it updates the row that
''' t_Open_EmploCustody loaded through its oto, and in "view" mode it saves nothing. Two numbers can
''' be prepared for a new row: a table-wide CustodyID and a CustodyEmploSeq counted per employee. A
''' successful insert reads back oto, moves the form to edit mode and reloads the custody list of
''' any open EmploFile for the same employee. Count and amount boxes accept only digits, dots and
''' backspace from the keyboard.
''' </summary>
Public Class EmploCustody

    ''' <summary>
    ''' The next CustodyID is one above the highest value in the whole table, compared as INT; on
    ''' any error Conn is closed and the box is left unchanged.
    ''' </summary>
    Public Sub maxid_CustodyID()
        Try
            Dim selctstr As String = "SELECT max(CONVERT(INT, CustodyID)) as CustodyID FROM EmploCustody"
            Dim Cmd As New SqlClient.SqlCommand(selctstr, Conn)
            Conn.Open()
            Dim rder As SqlClient.SqlDataReader = Cmd.ExecuteReader
            ' MAX without GROUP BY returns one row even when the table is empty, so Read always
            ' has a row to move to.
            rder.Read()
            CustodyID.Text = NZ(rder("CustodyID")) + 1
            rder.Close()
            Conn.Close()
        Catch ex As Exception
            Conn.Close()
        End Try
    End Sub
    ''' <summary>
    ''' For an employee with items numbered 1 to 3 this yields 4; an employee with no rows gets NULL
    ''' from MAX, which is passed through NZ.
    ''' </summary>
    Public Sub maxid_CustodyEmploSeq()
        Try
            ' The sequence counts per employee, so EmploGID must be filled first.
            Dim selctstr As String = "SELECT max(CONVERT(INT, CustodyEmploSeq)) as Seq FROM EmploCustody where EmploGID=@EmploGID"
            Dim Cmd As New SqlClient.SqlCommand(selctstr, Conn)
            ' AddWithValue sends the box text as a string parameter, inferring its type from the
            ' .NET value.
            Cmd.Parameters.AddWithValue("@EmploGID", EmploGID.Text)
            Conn.Open()
            Dim rder As SqlClient.SqlDataReader = Cmd.ExecuteReader
            rder.Read()
            CustodyEmploSeq.Text = NZ(rder("Seq")) + 1
            rder.Close()
            Conn.Close()
        Catch ex As Exception
            Conn.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Binds each field control to the first row of Tble1 after filling it from
    ''' SQLstr_EmploCustody; because it adds bindings, it should run only once per form instance.
    ''' </summary>
    Public Sub t_Open_EmploCustody()
        Try
            Dim Ds As New DataSet()
            Dim Da As New SqlClient.SqlDataAdapter(SQLstr_EmploCustody, Conn)
            Da.Fill(Ds, "Tble1")
            oto.DataBindings.Add("Text", Ds, "Tble1.oto")
            EmploGID.DataBindings.Add("Text", Ds, "Tble1.EmploGID")
            ArName.DataBindings.Add("Text", Ds, "Tble1.ArName")
            CustodyID.DataBindings.Add("Text", Ds, "Tble1.CustodyID")
            CustodyEmploSeq.DataBindings.Add("Text", Ds, "Tble1.CustodyEmploSeq")
            ' DataSourceUpdateMode.Never keeps date edits out of the DataSet; the saved value
            ' comes from the box text in Button2_Click.
            CustodyDate.DataBindings.Add("Text", Ds, "Tble1.CustodyDate", True, DataSourceUpdateMode.Never, "", "dd/MM/yyyy")
            CustodyKind.DataBindings.Add("Text", Ds, "Tble1.CustodyKind")
            CustodyFromEmplo.DataBindings.Add("Text", Ds, "Tble1.CustodyFromEmplo")
            CustodyCount.DataBindings.Add("Text", Ds, "Tble1.CustodyCount")
            CustodyAmount.DataBindings.Add("Text", Ds, "Tble1.CustodyAmount")
            ' CustodyOver is bound to Checked with formatting enabled, so the stored bit becomes a
            ' Boolean.
            CustodyOver.DataBindings.Add("Checked", Ds, "Tble1.CustodyOver", True)
            CustodyMemo.DataBindings.Add("Text", Ds, "Tble1.CustodyMemo")
        Catch ex As SqlClient.SqlException
            MsgBox(ex.Message, MsgBoxStyle.Critical, "SQL Error")
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "General Error")
        End Try
    End Sub

    ''' <summary>
    ''' ShowDialog callers get OK, and the disposed instance cannot be shown again.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Me.DialogResult = DialogResult.OK
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub EmploCustody_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' CustodyKind gets its list through ComboBoxData_non3, which is given this table and the
        ' CustodyKind column name, before lok_docs sets the attachment buttons.
        ComboBoxData_non3(Me.CustodyKind, "EmploCustody", "CustodyKind", "CustodyKind")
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
    ''' Depth-first search that adds every control whose type is exactly ctrlType to the list passed
    ''' in, then returns that same list; derived types are skipped.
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
    ''' Refreshes the fill_list_Custody list of every open employee file showing this employee.
    ''' </summary>
    Sub refresh_EmploFile()
        ' Only employee files whose GID text equals EmploGID reload their custody list.
        For Each frm As Form In Application.OpenForms
            If TypeOf frm Is EmploFile AndAlso CType(frm, EmploFile).GID.Text = EmploGID.Text Then
                CType(frm, EmploFile).fill_list_Custody()
            End If
        Next
    End Sub

    ''' <summary>
    ''' In "view" mode only the validation and zero-filling run, since neither save branch matches.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        If String.IsNullOrEmpty(EmploGID.Text) Then
            msgbox_f0("يجب اختيار الموظف أولا")
            Exit Sub
        End If
        If Not IsDate(CustodyDate.Text) Then
            msgbox_f0("يجب تسجيل تاريخ الاستلام")
            Exit Sub
        End If
        If String.IsNullOrEmpty(CustodyKind.Text) Then
            msgbox_f0("يجب تسجيل نوع العهدة")
            Exit Sub
        End If

        ' Empty number boxes (Tag "Num") become 0, so the Int and Decimal parameters convert.
        Dim NumTXT As List(Of Control) = New List(Of Control)
        For Each tb As TextBox In FindControlRecursive(NumTXT, Me, GetType(TextBox))
            ' Tag is an Object compared to text here, so boxes with no Tag never match.
            If tb.Tag = "Num" And String.IsNullOrEmpty(tb.Text) Then
                tb.Text = "0"
            End If
        Next

        If hala.Text = "new" Then
            ' Users whose U_ULevel equals this level text need the add right; every other level is
            ' let through.
            If U_ULevel = "مستخدم" And U_EmploCustodyAdd = False Then
                msgbox_f0("عفوا يا سيد : " & My.Settings.user_in & "  ليس لديك صلاحية")
                Exit Sub
            End If
            Try
                Dim InsertSQL As String = "INSERT INTO EmploCustody (" &
                    "EmploGID,ArName,CustodyID,CustodyEmploSeq,CustodyDate,CustodyKind" &
                    ",CustodyFromEmplo,CustodyCount,CustodyAmount,CustodyOver,CustodyMemo,UserCreated" &
                    ",DateCreated" &
                    ") values (" &
                    "@EmploGID,@ArName,@CustodyID,@CustodyEmploSeq,@CustodyDate,@CustodyKind" &
                    ",@CustodyFromEmplo,@CustodyCount,@CustodyAmount,@CustodyOver,@CustodyMemo,@UserCreated" &
                    ",@DateCreated" &
                    ")"
                Dim cmd As New SqlClient.SqlCommand(InsertSQL, Conn)
                cmd.Parameters.Add("@EmploGID", SqlDbType.Int).Value = EmploGID.Text
                cmd.Parameters.Add("@ArName", SqlDbType.NVarChar).Value = ArName.Text
                cmd.Parameters.Add("@CustodyID", SqlDbType.Int).Value = CustodyID.Text
                cmd.Parameters.Add("@CustodyEmploSeq", SqlDbType.Int).Value = CustodyEmploSeq.Text
                If Not IsDate(CustodyDate.Text) Then
                    cmd.Parameters.Add("@CustodyDate", SqlDbType.Date).Value = DBNull.Value
                Else
                    cmd.Parameters.Add("@CustodyDate", SqlDbType.Date).Value = CDate(CustodyDate.Text)
                End If
                cmd.Parameters.Add("@CustodyKind", SqlDbType.NVarChar).Value = CustodyKind.Text
                cmd.Parameters.Add("@CustodyFromEmplo", SqlDbType.NVarChar).Value = CustodyFromEmplo.Text
                ' Decimal parameters take the text, and SqlClient converts it at execution; an
                ' empty or unreadable value throws, and the Catch shows the general error message.
                cmd.Parameters.Add("@CustodyCount", SqlDbType.Decimal).Value = CustodyCount.Text
                cmd.Parameters.Add("@CustodyAmount", SqlDbType.Decimal).Value = CustodyAmount.Text
                cmd.Parameters.Add("@CustodyOver", SqlDbType.Bit).Value = CustodyOver.Checked
                cmd.Parameters.Add("@CustodyMemo", SqlDbType.NVarChar).Value = CustodyMemo.Text
                cmd.Parameters.Add("@UserCreated", SqlDbType.NVarChar).Value = My.Settings.user_in
                cmd.Parameters.Add("@DateCreated", SqlDbType.DateTime).Value = Date.Now
                Conn.Open()
                ' Zero rows inserted skips the follow-up, and the form stays in new mode.
                If cmd.ExecuteNonQuery() <> 0 Then
                    ' oto is read back so a second click updates this row instead of adding another.
                    cmd.CommandText = "SELECT @@IDENTITY"
                    ' The identity is read on the same open connection as the INSERT, because
                    ' @@IDENTITY is bound to that session; Conn.Close only comes after.
                    oto.Text = cmd.ExecuteScalar
                    Conn.Close()
                    msgbox_save2n("تم الحفظ  بنجاح ")
                    ' The mode switch must come before lok_docs, so the attachment buttons turn on
                    ' for the saved row.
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
            If U_ULevel = "مستخدم" And U_EmploCustodyEdit = False Then
                msgbox_f0("عفوا يا سيد : " & My.Settings.user_in & "  ليس لديك صلاحية")
                Exit Sub
            End If
            Try
                ' CustodyEmploSeq is rewritten on update but CustodyID and EmploGID are not, so
                ' the row keeps its employee and its table-wide number.
                Dim UpdateSQL As String = "UPDATE EmploCustody SET " &
                    "ArName=@ArName,CustodyEmploSeq=@CustodyEmploSeq,CustodyDate=@CustodyDate,CustodyKind=@CustodyKind" &
                    ",CustodyFromEmplo=@CustodyFromEmplo,CustodyCount=@CustodyCount,CustodyAmount=@CustodyAmount,CustodyOver=@CustodyOver" &
                    ",CustodyMemo=@CustodyMemo,UserModified=@UserModified,DateModified=@DateModified" &
                    " WHERE oto=@oto"
                Dim cmd As New SqlClient.SqlCommand(UpdateSQL, Conn)
                cmd.Parameters.Add("@oto", SqlDbType.Int).Value = oto.Text
                cmd.Parameters.Add("@ArName", SqlDbType.NVarChar).Value = ArName.Text
                cmd.Parameters.Add("@CustodyEmploSeq", SqlDbType.Int).Value = CustodyEmploSeq.Text
                If Not IsDate(CustodyDate.Text) Then
                    cmd.Parameters.Add("@CustodyDate", SqlDbType.Date).Value = DBNull.Value
                Else
                    cmd.Parameters.Add("@CustodyDate", SqlDbType.Date).Value = CDate(CustodyDate.Text)
                End If
                cmd.Parameters.Add("@CustodyKind", SqlDbType.NVarChar).Value = CustodyKind.Text
                cmd.Parameters.Add("@CustodyFromEmplo", SqlDbType.NVarChar).Value = CustodyFromEmplo.Text
                cmd.Parameters.Add("@CustodyCount", SqlDbType.Decimal).Value = CustodyCount.Text
                cmd.Parameters.Add("@CustodyAmount", SqlDbType.Decimal).Value = CustodyAmount.Text
                cmd.Parameters.Add("@CustodyOver", SqlDbType.Bit).Value = CustodyOver.Checked
                cmd.Parameters.Add("@CustodyMemo", SqlDbType.NVarChar).Value = CustodyMemo.Text
                cmd.Parameters.Add("@UserModified", SqlDbType.NVarChar).Value = My.Settings.user_in
                cmd.Parameters.Add("@DateModified", SqlDbType.DateTime).Value = Date.Now
                Conn.Open()
                ' After a successful update the form closes itself; a zero row count, when oto
                ' matches nothing, leaves it open without a message.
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
    ''' Attachments are filed under the employee, the category "Custody" and CustodyID, and are
    ''' refused in view mode even though lok_docs enables the button there.
    ''' </summary>
    Private Sub Button16_Click(sender As Object, e As EventArgs) Handles Button16.Click
        If hala.Text = "view" Then
            msgbox_f0("لا يمكن الارفاق في وضعية الاستعراض")
            Exit Sub
        End If
        attach_docs(EmploGID.Text, "Custody", CustodyID.Text)
    End Sub

    Private Sub Button17_Click(sender As Object, e As EventArgs) Handles Button17.Click
        ' Viewing passes the same three keys plus the mode text.
        show_docs(EmploGID.Text, "Custody", CustodyID.Text, hala.Text)
    End Sub

    Private Sub DTP_CustodyDate_ValueChanged(sender As Object, e As EventArgs) Handles DTP_CustodyDate.ValueChanged
        ' The picker writes dd/MM/yyyy text, matching the binding's format; this form has no
        ' derived field to recompute.
        CustodyDate.Text = Format(DTP_CustodyDate.Value, "dd/MM/yyyy")
    End Sub
    Private Sub CustodyDate_Leave(sender As Object, e As EventArgs) Handles CustodyDate.Leave
        ChekDateFildAndConvert(sender)
    End Sub
    ''' <summary>
    ''' Shared by the count and amount boxes: any key that is not a digit, backspace (Chr(8)) or "."
    ''' is dropped by setting Handled. Each key is judged alone, and pasted text raises no KeyPress.
    ''' </summary>
    Private Sub Num_KeyPress(sender As Object, e As KeyPressEventArgs) Handles CustodyCount.KeyPress, CustodyAmount.KeyPress
        If Not IsNumeric(e.KeyChar) AndAlso Not e.KeyChar = Chr(8) AndAlso Not e.KeyChar = "." Then
            e.Handled = True
        End If
    End Sub
End Class
