' Maintains one CarsAndLicenses record in a Windows form: it loads a row into bound controls,
' writes it back with an INSERT or UPDATE, and attaches files to it in Tb_Files. The text of hala
' ("view", "new" or "edit") sets the mode: Button2_Click picks insert or update from it, lok_docs
' enables the attachment buttons from it, and a successful insert switches it to "edit". Database
' calls go through the shared Conn, which is opened just before use and closed afterwards.
' Button16_Click passes each chosen file to save through four private fields, and Button17_Click
' lists the files by the same keys that save writes. The start and end date boxes fill their H
' counterparts when a picker changes or a box loses focus.
Imports System.Data.SqlClient
Imports System.IO

Public Class CarsAndLicen
    Private CON As New ClassConvertNO
    ''' <summary>
    ''' Proposes the next CALID as one more than the largest stored CALID. The column is converted
    ''' to INT so that MAX compares numbers and not text. For example, stored values "9" and "10"
    ''' give a max of 10, so the box gets 11; a text max would have picked "9".
    ''' </summary>
    Sub maxid_CALID()
        Try
            Dim strSQl As String = "SELECT max(CONVERT(INT, CALID)) as CALID FROM CarsAndLicenses"
            Dim cmdc As New SqlCommand(strSQl, Conn)
            Conn.Open()
            Dim myReader As SqlDataReader = cmdc.ExecuteReader
            myReader.Read()
            CALID.Text = NZ(myReader("CALID")) + 1
            myReader.Close()
            Conn.Close()
        Catch ex As Exception
            ' Any failure, including calling Open on a connection that is already open, leaves
            ' CALID unchanged and is not reported.
            Conn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Loads the rows returned by the shared query SQLstr_CarsAndLicenses into a new DataSet table
    ''' named Tble1. It then binds each field control to a column of that table, so the controls
    ''' show its current row. DataBindings.Add throws when a property is already bound, so this must
    ''' run once per form instance; a second call would end in the General Error message.
    ''' </summary>
    Sub t_Open_CarsAndLicenses()
        Try
            Dim ds As New DataSet
            Dim da As New SqlDataAdapter(SQLstr_CarsAndLicenses, Conn)
            ds.Clear()
            da.Fill(ds, "Tble1")
            oto.DataBindings.Add("Text", ds, "Tble1.oto")
            CALID.DataBindings.Add("Text", ds, "Tble1.CALID")
            CALType.DataBindings.Add("Text", ds, "Tble1.CALType")
            CALName.DataBindings.Add("Text", ds, "Tble1.CALName")
            CALNumber.DataBindings.Add("Text", ds, "Tble1.CALNumber")
            CALSPNumber.DataBindings.Add("Text", ds, "Tble1.CALSPNumber")
            CALStartDate.DataBindings.Add("Text", ds, "Tble1.CALStartDate")
            CALEndDate.DataBindings.Add("Text", ds, "Tble1.CALEndDate")
            CALAttentionDays.DataBindings.Add("Text", ds, "Tble1.CALAttentionDays")
            ' The check box binds its Checked property, so CALAttentionStop must come back as a
            ' value that converts to Boolean.
            CALAttentionStop.DataBindings.Add("Checked", ds, "Tble1.CALAttentionStop")
            CALMemo.DataBindings.Add("Text", ds, "Tble1.CALMemo")
            CALStartDateH.DataBindings.Add("Text", ds, "Tble1.CALStartDateH")
            CALEndDateH.DataBindings.Add("Text", ds, "Tble1.CALEndDateH")
            CALDescription.DataBindings.Add("Text", ds, "Tble1.CALDescription")
            CALOner.DataBindings.Add("Text", ds, "Tble1.CALOner")
            CALDriver.DataBindings.Add("Text", ds, "Tble1.CALDriver")
        Catch ex As SqlException
            MsgBox(ex.Message, MsgBoxStyle.Critical, "SQL Error")
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "General Error")
        End Try
    End Sub


    ''' <summary>
    ''' Returns OK to code that showed the form with ShowDialog, then closes and disposes it.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
        Me.Dispose()
    End Sub
    ' Mono validates every bound box on closing, and an empty number or date box cancels the close.
    Private Sub CarsAndLicen_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        e.Cancel = False
    End Sub

    ''' <summary>
    ''' Attachment buttons need a saved record whose CALID the Tb_Files rows can point to, so they
    ''' are off in "new" and on in "view" and "edit". Any other hala text leaves them as they are,
    ''' and Button16_Click still refuses to attach in "view".
    ''' </summary>
    Sub lok_docs()
        Select Case hala.Text
            Case "view"
                Button16.Enabled = True
                Button17.Enabled = True
            Case "new"
                Button16.Enabled = False
                Button17.Enabled = False
            Case "edit"
                Button16.Enabled = True
                Button17.Enabled = True
        End Select

    End Sub


    ''' <summary>
    ''' Walks the control tree depth-first from parent and appends each control whose runtime type
    ''' is exactly ctrlType; a class derived from it does not match. It fills and returns the same
    ''' list it is given, so callers pass a fresh list.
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
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' CALType is the only field required before saving. An empty type stops here with a
        ' message, and nothing is written.
        If (String.IsNullOrEmpty(CALType.Text)) Then
            msgbox_f0("يرجى اختيار النوع ")
            Exit Sub
        End If

        ' Empty text boxes tagged "Num" get "0", so the Int parameters below convert instead of
        ' failing on an empty string. A box with no Tag compares unequal and is skipped.
        Dim ctrls As List(Of Control) = New List(Of Control)()
        Dim foundControls As List(Of Control) = FindControlRecursive(ctrls, Me, GetType(System.Windows.Forms.TextBox))
        For Each tb As TextBox In foundControls
            If (tb.Tag = "Num") And (String.IsNullOrEmpty(tb.Text)) Then
                tb.Text = "0"
            End If
        Next tb
        ' "new" inserts and "edit" updates; in any other mode, including "view", nothing is
        ' written.
        If hala.Text = "new" Then
            Try
                Dim strSql As String
                strSql = "INSERT INTO CarsAndLicenses (CALID,CALType,CALName,CALNumber,CALSPNumber,CALStartDate
                                                        ,CALEndDate,CALAttentionDays,CALAttentionStop
                                                        ,CALMemo 
                                                        ,CALStartDateH,CALEndDateH,CALDescription,CALOner,CALDriver 
                                                        ,UserCreated,DateCreated
                                                    )values (
                                                         @CALID,@CALType,@CALName,@CALNumber,@CALSPNumber,@CALStartDate
                                                        ,@CALEndDate,@CALAttentionDays,@CALAttentionStop
                                                        ,@CALMemo 
                                                        ,@CALStartDateH,@CALEndDateH,@CALDescription,@CALOner,@CALDriver 
                                                        ,@UserCreated,@DateCreated
                                                    )"

                Dim cmdA As New SqlCommand(strSql, Conn)

                ' CALID.Text is converted to int when the command runs. Non-numeric text fails
                ' there and lands in the Catch with the general message.
                cmdA.Parameters.Add("@CALID", SqlDbType.Int).Value = CALID.Text
                cmdA.Parameters.Add("@CALType", SqlDbType.NVarChar).Value = CALType.Text
                cmdA.Parameters.Add("@CALName", SqlDbType.NVarChar).Value = CALName.Text
                cmdA.Parameters.Add("@CALNumber", SqlDbType.NVarChar).Value = CALNumber.Text
                cmdA.Parameters.Add("@CALSPNumber", SqlDbType.NVarChar).Value = CALSPNumber.Text
                ' A date that IsDate rejects, such as an empty box or a blank mask, is stored as
                ' NULL instead of failing the insert; every date parameter below follows the same
                ' pattern.
                If Not IsDate(CALStartDate.Text) Then
                    cmdA.Parameters.Add("@CALStartDate", SqlDbType.Date).Value = DBNull.Value
                Else
                    cmdA.Parameters.Add("@CALStartDate", SqlDbType.Date).Value = CALStartDate.Text
                End If
                If Not IsDate(CALEndDate.Text) Then
                    cmdA.Parameters.Add("@CALEndDate", SqlDbType.Date).Value = DBNull.Value
                Else
                    cmdA.Parameters.Add("@CALEndDate", SqlDbType.Date).Value = CALEndDate.Text
                End If
                cmdA.Parameters.Add("@CALAttentionDays", SqlDbType.Int).Value = CALAttentionDays.Text
                cmdA.Parameters.Add("@CALAttentionStop", SqlDbType.Bit).Value = CALAttentionStop.Checked
                cmdA.Parameters.Add("@CALMemo", SqlDbType.NVarChar).Value = CALMemo.Text
                ' UserCreated and DateCreated are set only on insert; the update branch writes
                ' UserModified and DateModified instead.
                cmdA.Parameters.Add("@UserCreated", SqlDbType.NVarChar).Value = My.Settings.user_in
                cmdA.Parameters.Add("@DateCreated", SqlDbType.DateTime).Value = Date.Now

                ' SqlClient binds parameters by name, so adding the H dates after the audit fields
                ' does not have to follow the column order of the statement.
                If Not IsDate(CALStartDateH.Text) Then
                    cmdA.Parameters.Add("@CALStartDateH", SqlDbType.Date).Value = DBNull.Value
                Else
                    cmdA.Parameters.Add("@CALStartDateH", SqlDbType.Date).Value = CALStartDateH.Text
                End If

                If Not IsDate(CALEndDateH.Text) Then
                    cmdA.Parameters.Add("@CALEndDateH", SqlDbType.Date).Value = DBNull.Value
                Else
                    cmdA.Parameters.Add("@CALEndDateH", SqlDbType.Date).Value = CALEndDateH.Text
                End If

                cmdA.Parameters.Add("@CALDescription", SqlDbType.NVarChar).Value = CALDescription.Text
                cmdA.Parameters.Add("@CALOner", SqlDbType.NVarChar).Value = CALOner.Text
                cmdA.Parameters.Add("@CALDriver", SqlDbType.NVarChar).Value = CALDriver.Text

                Conn.Open()
                Dim i As Integer = cmdA.ExecuteNonQuery
                If i <> 0 Then
                    ' The oto this session just inserted (@@IDENTITY) is taken as the key of the
                    ' row. The edit branch later updates by that oto, so oto must hold the real key
                    ' before the mode switches to edit.
                    cmdA.CommandText = "SELECT @@IDENTITY"
                    oto.Text = cmdA.ExecuteScalar
                    msgbox_save2n("تم الحفظ  بنجاح ")
                    Conn.Close()
                    ' After a successful insert the form stays open in edit mode, so the next
                    ' Button2 click updates the same row instead of inserting a second one, and
                    ' the attachment buttons become available.
                    hala.Text = "edit"
                    hala2.Text = "تعديل"
                    Button2.Text = "تحديث"
                    lok_docs()
                End If
                ' Closing an already closed SqlConnection does nothing, so this second Close after
                ' the success branch is harmless.
                Conn.Close()
            Catch ex As Exception
                msgbox_f0("حدث خطأ غير معروف أثناء تخزين البيانات يرجى التدقيق والمحاوله مره أخرى ")
                Conn.Close()
            End Try

        ElseIf hala.Text = "edit" Then
            Try
                Dim strSql As String
                ' The row is found by oto, not by CALID. So oto must hold the key from the binding
                ' or from the insert above, and CALID itself is never changed by an update.
                strSql = "UPDATE CarsAndLicenses SET CALType=@CALType
                                                ,CALName=@CALName,CALNumber=@CALNumber,CALSPNumber=@CALSPNumber
                                                ,CALStartDate=@CALStartDate,CALEndDate=@CALEndDate
                                                ,CALAttentionDays=@CALAttentionDays,CALAttentionStop=@CALAttentionStop
                                                ,CALMemo=@CALMemo
                                                ,UserModified=@UserModified,DateModified=@DateModified     
                                                ,CALStartDateH=@CALStartDateH,CALEndDateH=@CALEndDateH,CALDescription=@CALDescription,CALOner=@CALOner,CALDriver=@CALDriver
                                                 WHERE oto=@oto "

                Dim cmdA As New SqlCommand(strSql, Conn)

                cmdA.Parameters.Add("@oto", SqlDbType.Int).Value = oto.Text
                cmdA.Parameters.Add("@CALType", SqlDbType.NVarChar).Value = CALType.Text
                cmdA.Parameters.Add("@CALName", SqlDbType.NVarChar).Value = CALName.Text
                cmdA.Parameters.Add("@CALNumber", SqlDbType.NVarChar).Value = CALNumber.Text
                cmdA.Parameters.Add("@CALSPNumber", SqlDbType.NVarChar).Value = CALSPNumber.Text
                If Not IsDate(CALStartDate.Text) Then
                    cmdA.Parameters.Add("@CALStartDate", SqlDbType.Date).Value = DBNull.Value
                Else
                    cmdA.Parameters.Add("@CALStartDate", SqlDbType.Date).Value = CALStartDate.Text
                End If
                If Not IsDate(CALEndDate.Text) Then
                    cmdA.Parameters.Add("@CALEndDate", SqlDbType.Date).Value = DBNull.Value
                Else
                    cmdA.Parameters.Add("@CALEndDate", SqlDbType.Date).Value = CALEndDate.Text
                End If
                cmdA.Parameters.Add("@CALAttentionDays", SqlDbType.Int).Value = CALAttentionDays.Text
                cmdA.Parameters.Add("@CALAttentionStop", SqlDbType.Bit).Value = CALAttentionStop.Checked
                cmdA.Parameters.Add("@CALMemo", SqlDbType.NVarChar).Value = CALMemo.Text
                cmdA.Parameters.Add("@UserModified", SqlDbType.NVarChar).Value = My.Settings.user_in
                cmdA.Parameters.Add("@DateModified", SqlDbType.DateTime).Value = Date.Now
                If Not IsDate(CALStartDateH.Text) Then
                    cmdA.Parameters.Add("@CALStartDateH", SqlDbType.Date).Value = DBNull.Value
                Else
                    cmdA.Parameters.Add("@CALStartDateH", SqlDbType.Date).Value = CALStartDateH.Text
                End If
                If Not IsDate(CALEndDateH.Text) Then
                    cmdA.Parameters.Add("@CALEndDateH", SqlDbType.Date).Value = DBNull.Value
                Else
                    cmdA.Parameters.Add("@CALEndDateH", SqlDbType.Date).Value = CALEndDateH.Text
                End If
                cmdA.Parameters.Add("@CALDescription", SqlDbType.NVarChar).Value = CALDescription.Text
                cmdA.Parameters.Add("@CALOner", SqlDbType.NVarChar).Value = CALOner.Text
                cmdA.Parameters.Add("@CALDriver", SqlDbType.NVarChar).Value = CALDriver.Text

                Conn.Open()
                Dim i As Integer = cmdA.ExecuteNonQuery
                ' When no row matches oto, ExecuteNonQuery returns 0 and the form stays open with
                ' no message; on success the form closes.
                If i <> 0 Then
                    msgbox_save2n("تم التعديل  بنجاح ")
                    lok_docs()
                    Conn.Close()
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
    ''' Puts "0" back into a TextBox this handler is attached to once that box is emptied. The
    ''' sender must be a TextBox, or the CType cast throws.
    ''' </summary>
    Private Sub ContractSalaryBasic_KeyUp(sender As Object, e As KeyEventArgs)
        Dim ss As TextBox = CType(sender, TextBox)
        If String.IsNullOrEmpty(ss.Text) Then

            ss.Text = "0"
        End If


    End Sub

    ''' <summary>
    ''' These four fields carry one chosen file from Button16_Click into save, and save clears them
    ''' only after a row is inserted.
    ''' </summary>
    Private txt_Descriptions As String
    Private txt_FileNameUniques As String
    Private txt_FileName As String
    Private fill_full_Path As String
    ''' <summary>
    ''' Copies the picker's date into CALStartDate as dd/MM/yyyy. The final assignment then sets
    ''' CALStartDateH from DateConvert of that text, replacing whatever the year check wrote.
    ''' </summary>
    Private Sub DTP1_ValueChanged(sender As Object, e As EventArgs) Handles DTP1.ValueChanged
        CALStartDate.Text = Format(CDate(DTP1.Text), "dd/MM/yyyy")
        If CALStartDate.Text <> "  /  /" Then
            If IsDate(CALStartDate.Text) Then
                Dim ed1 As String = CDate(CALStartDate.Text)
                Dim ed0 As String = Year(CDate(ed1))
                ' Year is compared as a string, which matches numeric order for four-digit years.
                ' For example, year 1445 gives "1445", which lies between "1000" and "1800", so
                ' the date is copied unchanged.
                If ed0 > "1000" And ed0 < "1800" Then
                    CALStartDateH.Text = Format(CDate(ed1), "dd/MM/yyyy")
                End If
            End If
        End If
        CALStartDateH.Text = Format(CDate(DateConvert(CALStartDate.Text)), "dd/MM/yyyy")

    End Sub

    Private Sub Button16_Click(sender As Object, e As EventArgs) Handles Button16.Click


        If hala.Text = "view" Then
            msgbox_f0("لا يمكن الارفاق في وضعية الاستعراض")
            Exit Sub

        End If

        Dim fileDialog As New OpenFileDialog()
        fileDialog.Filter = "All files (*.*)|*.*|All Pdffiles (*.pdf)|*.pdf|Image Files(*.BMP;*.JPG;*.JPeG;*.tif;*.tiff;*.GIF)|*.BMP;*.JPG;*.JPeG;*.tif*.tiff;*.GIF"
        fileDialog.Multiselect = True
        txt_Descriptions = ""
        txt_FileNameUniques = ""
        txt_FileName = ""
        fill_full_Path = ""
        ' Each selected file becomes its own Tb_Files row through a separate save call, so one
        ' dialog can add several documents, with one success message each.
        If fileDialog.ShowDialog() = Windows.Forms.DialogResult.OK Then
            For Each fila As String In fileDialog.FileNames
                Dim vgf As String = System.Guid.NewGuid().ToString()
                Dim Source_Location As String
                Dim ext As String = IO.Path.GetExtension(fila)

                ' Source_Location is never assigned, so this builds "\" plus a new GUID plus the
                ' original extension. save keeps only the extension and the bare GUID name, so no
                ' folder part reaches the database.
                vgf = Source_Location & "\" & vgf & ext
                txt_Descriptions = Path.GetFileName(fila)
                txt_FileNameUniques = vgf
                txt_FileName = Path.GetFileName(fila)
                fill_full_Path = fila
                save()
            Next
        End If
    End Sub
    ''' <summary>
    ''' Inserts one Tb_Files row holding the whole content of fill_full_Path. The row is keyed to
    ''' this record by folder1 and folder2 "CarsAndLicenses" and by id_ky and doc_Id equal to CALID,
    ''' the same four values Button17_Click filters on. It exits when no unique name is pending.
    ''' </summary>
    Sub save()
        If Trim(txt_FileNameUniques) = "" Then Exit Sub
        Dim imageData As Byte()
        ' The file is read fully into memory before the Try, so a missing or locked file throws to
        ' the caller rather than reaching the message below.
        imageData = File.ReadAllBytes(fill_full_Path)

        Dim ext As String = ""
        ' For a pending name "\<guid>.pdf", ext becomes ".pdf" and the name is reduced to
        ' "<guid>". The GUID generated in between is replaced before it is used.
        ext = IO.Path.GetExtension(txt_FileNameUniques)
        Dim txt_FileNameUnique As String = System.Guid.NewGuid().ToString()
        txt_FileNameUnique = System.IO.Path.GetFileNameWithoutExtension(txt_FileNameUniques)
        Try
            'Insert
            Dim str3 As String
            str3 = ""
            str3 = str3 & " "
            str3 = str3 & " INSERT INTO [Tb_Files]"

            str3 = str3 & " ([table_name],exctenseions"
            str3 = str3 & " ,[folder1]"
            str3 = str3 & " ,[folder2]"
            str3 = str3 & " ,[doc_Id]"
            str3 = str3 & " ,[FileName]"
            str3 = str3 & " ,[id_ky]"
            str3 = str3 & " ,[FileNameUnique]"
            str3 = str3 & " ,[Descriptions]"
            str3 = str3 & " ,[tbl_kind]"
            str3 = str3 & " ,[Files2]"
            str3 = str3 & " ,[inout]"
            str3 = str3 & "   )"

            str3 = str3 & "  VALUES "
            str3 = str3 & " (@table_name,@exctenseions "
            str3 = str3 & " ,@folder1"
            str3 = str3 & " ,@folder2"
            str3 = str3 & " ,@doc_Id"
            str3 = str3 & " ,@FileName"
            str3 = str3 & " ,@id_ky"
            str3 = str3 & " ,@FileNameUnique"
            str3 = str3 & " ,@Descriptions"
            str3 = str3 & " ,@tbl_kind"
            str3 = str3 & " ,@Files2"
            str3 = str3 & " ,@inout"
            str3 = str3 & " )"
            Dim cmdA As New SqlCommand(str3, Conn)
            ' Open throws on a connection that is already open, so any open state left behind is
            ' cleared first.
            If Conn.State = ConnectionState.Open Then
                Conn.Close()
            End If
            cmdA.Parameters.Clear()
            cmdA.CommandText = str3

            cmdA.Parameters.Add("@folder1", SqlDbType.NVarChar).Value = "CarsAndLicenses"

            cmdA.Parameters.Add("@id_ky", SqlDbType.NVarChar).Value = CALID.Text

            cmdA.Parameters.Add("@folder2", SqlDbType.NVarChar).Value = "CarsAndLicenses"
            ' doc_Id is an Int parameter, so CALID must hold a number. An empty CALID fails here,
            ' and the Catch shows the full exception text.
            cmdA.Parameters.Add("@doc_Id", SqlDbType.Int).Value = CALID.Text
            cmdA.Parameters.Add("@table_name", SqlDbType.NVarChar).Value = ""
            cmdA.Parameters.Add("@exctenseions", SqlDbType.NVarChar).Value = ext
            cmdA.Parameters.Add("@FileName", SqlDbType.NVarChar).Value = txt_FileName
            cmdA.Parameters.Add("@FileNameUnique", SqlDbType.NVarChar).Value = txt_FileNameUnique
            cmdA.Parameters.Add("@Descriptions", SqlDbType.NVarChar).Value = txt_Descriptions
            cmdA.Parameters.Add("@tbl_kind", SqlDbType.NVarChar).Value = ""
            cmdA.Parameters.Add("@Files2", SqlDbType.Image).Value = imageData
            cmdA.Parameters.Add("@inout", SqlDbType.NVarChar).Value = "in"
            Conn.Open()
            Dim i As Integer = cmdA.ExecuteNonQuery
            ' The fields are cleared only on success; after a failure they keep the last file's
            ' values.
            If i <> 0 Then
                msgbox_save2n("تم حفظ المستند بنجاح")
                Conn.Close()
                txt_Descriptions = ""
                txt_FileNameUniques = ""
                txt_FileName = ""
                fill_full_Path = ""
            End If
            Conn.Close()
        Catch ex As Exception
            Conn.Close()
            MsgBox(ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' When the start box loses focus holding a valid date, a year from 1001 to 1799 is copied to
    ''' CALStartDateH unchanged, and a year above 1800 goes through DateConvert. Year 1800 itself,
    ''' or text that is not a date, leaves CALStartDateH untouched. In every case
    ''' ChekDateFildAndConvert then receives the box.
    ''' </summary>
    Private Sub ContractFromDate_Leave(sender As Object, e As EventArgs) Handles CALStartDate.Leave
        If CALStartDate.Text <> "  /  /" Then
            If IsDate(CALStartDate.Text) Then
                Dim ed1 As String = CDate(CALStartDate.Text)
                Dim ed0 As String = Year(CDate(ed1))
                If ed0 > "1000" And ed0 < "1800" Then
                    CALStartDateH.Text = Format(CDate(ed1), "dd/MM/yyyy")
                End If
                If ed0 > "1800" Then
                    CALStartDateH.Text = Format(CDate(DateConvert(ed1)), "dd/MM/yyyy")
                End If
            End If
        End If
        ChekDateFildAndConvert(sender)
    End Sub
    ''' <summary>
    ''' Opens the document list for this record, giving DocsImage the same folder and id keys that
    ''' save writes, plus the current mode. SQLstr_docs_for_all is set before t_open_docs is called,
    ''' and in view mode the new form's Button1 is disabled.
    ''' </summary>
    Private Sub Button17_Click(sender As Object, e As EventArgs) Handles Button17.Click
        Dim newFrm9 As New DocsImage()
        newFrm9.folder1.Text = "CarsAndLicenses"
        newFrm9.id_ky.Text = CALID.Text

        newFrm9.folder2.Text = "CarsAndLicenses"

        newFrm9.doc_Id.Text = CALID.Text
        newFrm9.hala.Text = hala.Text
        ' Doubling single quotes keeps the id inside its SQL string literal when it is
        ' concatenated into the query below.
        Dim safeId As String = CALID.Text.Replace("'", "''")
        SQLstr_docs_for_all = "SELECT * FROM Tb_Files WHERE folder1 = 'CarsAndLicenses' and id_ky='" & safeId & "' and folder2='CarsAndLicenses' and doc_Id='" & safeId & "'"
        newFrm9.Show()
        If hala.Text = "view" Then newFrm9.Button1.Enabled = False
        newFrm9.t_open_docs()

    End Sub

    Private Sub VacationID_KeyPress(sender As Object, e As KeyPressEventArgs) Handles CALID.KeyPress
        ' Only digits and backspace get through. Pasted text is not filtered here.
        If Not IsNumeric(e.KeyChar) Then
            If e.KeyChar <> ControlChars.Back Then
                e.Handled = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Lets digits, backspace and "." through for decimal input; any other key is swallowed by
    ''' setting Handled.
    ''' </summary>
    Private Sub VacationEmploSeq_KeyPress(sender As Object, e As KeyPressEventArgs)
        If Not IsNumeric(e.KeyChar) Then
            If e.KeyChar <> ControlChars.Back AndAlso e.KeyChar <> "." Then
                e.Handled = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same rule as VacationEmploSeq_KeyPress: digits, backspace and "." pass, and every other key
    ''' is swallowed.
    ''' </summary>
    Private Sub VacationRequestID_KeyPress(sender As Object, e As KeyPressEventArgs)
        If Not IsNumeric(e.KeyChar) Then
            If e.KeyChar <> ControlChars.Back AndAlso e.KeyChar <> "." Then
                e.Handled = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' On Load, passes each of the four combo boxes to ComboBoxData_non3 with the CarsAndLicenses
    ''' table and the box's own column name.
    ''' </summary>
    Private Sub EmploCustody_Load(sender As Object, e As EventArgs) Handles Me.Load
        ComboBoxData_non3(Me.CALDescription, "CarsAndLicenses", "CALDescription", "CALDescription")

        ComboBoxData_non3(Me.CALOner, "CarsAndLicenses", "CALOner", "CALOner")
        ComboBoxData_non3(Me.CALDriver, "CarsAndLicenses", "CALDriver", "CALDriver")
        ComboBoxData_non3(Me.CALName, "CarsAndLicenses", "CALName", "CALName")

    End Sub

    ''' <summary>
    ''' Mirrors DTP1_ValueChanged for the end date: CALEndDate gets the picker date, and CALEndDateH
    ''' ends up with DateConvert of it.
    ''' </summary>
    Private Sub DTP2_ValueChanged(sender As Object, e As EventArgs) Handles DTP2.ValueChanged
        CALEndDate.Text = Format(CDate(DTP2.Text), "dd/MM/yyyy")
        If CALEndDate.Text <> "  /  /" Then
            If IsDate(CALEndDate.Text) Then
                Dim ed1 As String = CDate(CALEndDate.Text)
                Dim ed0 As String = Year(CDate(ed1))
                If ed0 > "1000" And ed0 < "1800" Then
                    CALEndDateH.Text = Format(CDate(ed1), "dd/MM/yyyy")
                End If
            End If
        End If
        CALEndDateH.Text = Format(CDate(DateConvert(CALEndDate.Text)), "dd/MM/yyyy")
    End Sub

    ''' <summary>
    ''' Lets through only digits and backspace, with no decimal point, so CALAttentionDays holds
    ''' whole numbers for its Int parameter.
    ''' </summary>
    Private Sub AttentionDays_KeyPress(sender As Object, e As KeyPressEventArgs) Handles CALAttentionDays.KeyPress
        If Not IsNumeric(e.KeyChar) Then
            If e.KeyChar <> ControlChars.Back Then
                e.Handled = True
            End If
        End If
    End Sub

    Private Sub Label6_Click(sender As Object, e As EventArgs) Handles Label6.Click

    End Sub

    ''' <summary>
    ''' Applies the same year rules as the start date's Leave handler, writing CALEndDateH, and then
    ''' passes the box to ChekDateFildAndConvert.
    ''' </summary>
    Private Sub CALEndDate_Leave(sender As Object, e As EventArgs) Handles CALEndDate.Leave
        If CALEndDate.Text <> "  /  /" Then
            If IsDate(CALEndDate.Text) Then
                Dim ed1 As String = CDate(CALEndDate.Text)
                Dim ed0 As String = Year(CDate(ed1))
                If ed0 > "1000" And ed0 < "1800" Then
                    CALEndDateH.Text = Format(CDate(ed1), "dd/MM/yyyy")
                End If
                If ed0 > "1800" Then
                    CALEndDateH.Text = Format(CDate(DateConvert(ed1)), "dd/MM/yyyy")
                End If
            End If
        End If
        ChekDateFildAndConvert(sender)
    End Sub

    ''' <summary>
    ''' Picking a description copies the number, special number, owner and driver from the first row
    ''' with that description. Under On Error Resume Next, when no row matches, Read returns False,
    ''' each column read fails and is skipped, and those boxes keep their text.
    ''' </summary>
    Private Sub CALDescription_SelectedValueChanged(sender As Object, e As EventArgs) Handles CALDescription.SelectedValueChanged
        On Error Resume Next
        Dim strSQl As String = "SELECT  * from CarsAndLicenses  where CALDescription= @CALDescription"
        Dim cmdc As New SqlCommand(strSQl, Conn)
        cmdc.Parameters.Add("@CALDescription", SqlDbType.NVarChar).Value = CALDescription.Text
        ' Conn is closed first because Open throws on a connection that is already open.
        If Conn.State = ConnectionState.Open Then
            Conn.Close()
        End If
        Conn.Open()
        Dim myReader As SqlDataReader = cmdc.ExecuteReader
        myReader.Read()


        CALNumber.Text = myReader("CALNumber").ToString()
        CALSPNumber.Text = myReader("CALSPNumber").ToString()
        CALOner.Text = myReader("CALOner").ToString()
        CALDriver.Text = myReader("CALDriver").ToString()

        myReader.Close()
        Conn.Close()
    End Sub
End Class
