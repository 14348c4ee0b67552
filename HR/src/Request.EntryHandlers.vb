' Code-behind for the request form: it filters keystrokes in numeric boxes, copies picker dates
' into text boxes, stores attached files in Tb_Files and opens the attachment viewer, lets the
' user pick an employee and a sanction, and works out the sanction's repeat number, action and
' amount from the employee's salary. Attachments are written under the keys "Emplo", the employee
' GID, "Request" and RequestID, and the viewer query is built from those same keys. The request
' type decides which tab page shows and which approval permission applies. Form fields act as
' shared state between these handlers, and the shared connections Conn and Conn2 are closed and
' reopened around each command.
Partial Public Class Request
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Keystroke filter used by the numeric boxes: IsNumeric on the typed character lets digits
    ''' through, Backspace and "." are also let through, and any other key is swallowed by setting
    ''' Handled.
    ''' </summary>
    Private Sub ContractSalaryTransportationPer_KeyPress(sender As Object, e As KeyPressEventArgs)
        ' For example, "7" passes, "." passes and "a" is dropped. Nothing here limits how many
        ' dots can be typed.
        If Not IsNumeric(e.KeyChar) AndAlso e.KeyChar <> ChrW(Keys.Back) AndAlso e.KeyChar <> "." Then
            e.Handled = True
        End If

    End Sub
    Private Sub ContractSalaryTransportation_KeyPress(sender As Object, e As KeyPressEventArgs)
        If Not IsNumeric(e.KeyChar) AndAlso e.KeyChar <> ChrW(Keys.Back) AndAlso e.KeyChar <> "." Then
            e.Handled = True
        End If

    End Sub
    Private Sub ContractSalaryFood_KeyPress(sender As Object, e As KeyPressEventArgs)
        If Not IsNumeric(e.KeyChar) AndAlso e.KeyChar <> ChrW(Keys.Back) AndAlso e.KeyChar <> "." Then
            e.Handled = True
        End If

    End Sub
    Private Sub ContractSalaryContact_KeyPress(sender As Object, e As KeyPressEventArgs)
        If Not IsNumeric(e.KeyChar) AndAlso e.KeyChar <> ChrW(Keys.Back) AndAlso e.KeyChar <> "." Then
            e.Handled = True
        End If

    End Sub
    Private Sub ContractSalaryOther_KeyPress(sender As Object, e As KeyPressEventArgs)
        If Not IsNumeric(e.KeyChar) AndAlso e.KeyChar <> ChrW(Keys.Back) AndAlso e.KeyChar <> "." Then
            e.Handled = True
        End If

    End Sub
    Private Sub ContractSalaryAll_KeyPress(sender As Object, e As KeyPressEventArgs)
        If Not IsNumeric(e.KeyChar) AndAlso e.KeyChar <> ChrW(Keys.Back) AndAlso e.KeyChar <> "." Then
            e.Handled = True
        End If

    End Sub
    ''' <summary>
    ''' Keeps the box from staying blank: after a key is released, an empty box is set back to "0"
    ''' so later numeric reads still see a number.
    ''' </summary>
    Private Sub ContractSalaryBasic_KeyUp(sender As Object, e As KeyEventArgs)
        Dim txt As TextBox
        txt = CType(sender, TextBox)
        If String.IsNullOrEmpty(txt.Text) Then
            txt.Text = "0"
        End If
    End Sub
    ''' <summary>
    ''' Mirrors the picker into the RequestDate text box as dd/MM/yyyy. The picker's Text is parsed
    ''' back to a Date under the current culture first.
    ''' </summary>
    Private Sub DTP1_ValueChanged(sender As Object, e As EventArgs) Handles DTP1.ValueChanged
        Me.RequestDate.Text = Format(CType(DTP1.Text, Date), "dd/MM/yyyy")
    End Sub

    Private Sub DateTimePicker1_ValueChanged(sender As Object, e As EventArgs)
    End Sub
    ''' <summary>
    ''' Attaches one or more user-chosen files to the current request. Each file is handed to save()
    ''' through the form fields, one at a time.
    ''' </summary>
    Private Sub Button16_Click(sender As Object, e As EventArgs) Handles Button16.Click
        ' The form's mode is held in hala's text, and "view" blocks attaching.
        If Me.hala.Text = "view" Then
            msgbox_f0("لا يمكن الارفاق في وضعية الاستعراض")
            Exit Sub
        End If

        Dim myStream As String = Nothing
        Dim openFileDialog1 As New OpenFileDialog()

        openFileDialog1.Filter = "All files (*.*)|*.*|All Pdffiles (*.pdf)|*.pdf|Image Files(*.BMP;*.JPG;*.JPeG;*.tif;*.tiff;*.GIF)|*.BMP;*.JPG;*.JPeG;*.tif;*.tiff;*.GIF"
        openFileDialog1.Multiselect = True

        ' The fields that save() reads are cleared first, so nothing left from an earlier pick is
        ' saved again.
        txt_Descriptions = ""
        txt_FileNameUniques = ""
        txt_FileName = ""
        fill_full_Path = ""

        If openFileDialog1.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            Dim filename As String
            For Each filename In openFileDialog1.FileNames
                ' Each file gets a fresh GUID plus its own extension. save() later takes the GUID
                ' part as FileNameUnique and the extension part as exctenseions.
                Dim uniqueStr As String = Guid.NewGuid().ToString()
                Dim fileName_Extension = IO.Path.GetExtension(filename)
                uniqueStr = myStream & "\" & uniqueStr & fileName_Extension

                txt_Descriptions = IO.Path.GetFileName(filename)
                txt_FileNameUniques = uniqueStr
                txt_FileName = IO.Path.GetFileName(filename)
                fill_full_Path = filename
                ' save() runs once for each selected file and clears these fields after each
                ' successful insert.
                Me.save()
            Next filename
        End If

    End Sub

    ''' <summary>
    ''' Inserts one row into Tb_Files from the fields txt_FileNameUniques, txt_FileName,
    ''' txt_Descriptions and fill_full_Path, which the caller must set first. The file's bytes go
    ''' into Files2 and the row is keyed to this request and employee.
    ''' </summary>
    Public Sub save()
        ' An empty or blank unique name means nothing is queued, so no file is read and no row is
        ' written.
        If Trim(Me.txt_FileNameUniques) = "" Then
            Exit Sub
        End If

        ' The whole file is read into memory at once and sent as a single parameter value.
        Dim picData() As Byte = System.IO.File.ReadAllBytes(Me.fill_full_Path)
        Dim file_extension = System.IO.Path.GetExtension(Me.txt_FileNameUniques)
        Dim saveFileName = System.Guid.NewGuid().ToString()
        ' The GUID made on the line above is replaced straight away by the GUID part of the unique
        ' name. Example: "3f2a…\x.pdf"-style input "\abc.pdf" gives "abc".
        saveFileName = System.IO.Path.GetFileNameWithoutExtension(Me.txt_FileNameUniques)

        Try
            Dim sql_insert As String

            sql_insert = ""
            sql_insert &= " "
            sql_insert += " INSERT INTO [Tb_Files]"
            sql_insert += " ([table_name],exctenseions"
            sql_insert += " ,[folder1]"
            sql_insert += " ,[folder2]"
            sql_insert += " ,[doc_Id]"
            sql_insert += " ,[FileName]"
            sql_insert += " ,[id_ky]"
            sql_insert += " ,[FileNameUnique]"
            sql_insert += " ,[Descriptions]"
            sql_insert += " ,[tbl_kind]"
            sql_insert += " ,[Files2]"
            sql_insert += " ,[inout]"
            sql_insert += "   )"
            sql_insert += "  VALUES "
            sql_insert += " (@table_name,@exctenseions "
            sql_insert += " ,@folder1"
            sql_insert += " ,@folder2"
            sql_insert += " ,@doc_Id"
            sql_insert += " ,@FileName"
            sql_insert += " ,@id_ky"
            sql_insert += " ,@FileNameUnique"
            sql_insert += " ,@Descriptions"
            sql_insert += " ,@tbl_kind"
            sql_insert += " ,@Files2"
            sql_insert += " ,@inout"
            sql_insert += " )"

            Dim cmd As New SqlClient.SqlCommand(sql_insert, Conn)
            ' The shared connection is closed if it was left open, so that the Open below starts
            ' from a known state.
            If Conn.State = ConnectionState.Open Then
                Conn.Close()
            End If
            cmd.Parameters.Clear()
            cmd.CommandText = sql_insert
            ' folder1, id_ky, folder2 and doc_Id are the same four keys Button17 uses to list
            ' attachments, so changing one here needs the same change there.
            cmd.Parameters.Add("@folder1", SqlDbType.NVarChar).Value = "Emplo"
            cmd.Parameters.Add("@id_ky", SqlDbType.NVarChar).Value = Me.RequestEmploGID.Text
            cmd.Parameters.Add("@folder2", SqlDbType.NVarChar).Value = "Request"
            ' RequestID text is converted to Int when the command runs. Text that is not a number
            ' makes ExecuteNonQuery throw, and the Catch below then handles it.
            cmd.Parameters.Add("@doc_Id", SqlDbType.Int).Value = Me.RequestID.Text
            cmd.Parameters.Add("@table_name", SqlDbType.NVarChar).Value = ""
            cmd.Parameters.Add("@exctenseions", SqlDbType.NVarChar).Value = file_extension
            cmd.Parameters.Add("@FileName", SqlDbType.NVarChar).Value = Me.txt_FileName
            cmd.Parameters.Add("@FileNameUnique", SqlDbType.NVarChar).Value = saveFileName
            cmd.Parameters.Add("@Descriptions", SqlDbType.NVarChar).Value = Me.txt_Descriptions
            cmd.Parameters.Add("@tbl_kind", SqlDbType.NVarChar).Value = ""
            cmd.Parameters.Add("@Files2", SqlDbType.Image).Value = picData
            cmd.Parameters.Add("@inout", SqlDbType.NVarChar).Value = "in"
            Conn.Open()

            Dim result As Integer = cmd.ExecuteNonQuery
            ' A nonzero count of affected rows means the row was written. Only then are the queued
            ' fields cleared and the success message shown.
            If result <> 0 Then
                msgbox_save2n("تم حفظ المستند بنجاح")
                Conn.Close()
                Me.txt_Descriptions = ""
                Me.txt_FileNameUniques = ""
                Me.txt_FileName = ""
                Me.fill_full_Path = ""
            End If

            Conn.Close()
        Catch ex As Exception
            Conn.Close()
            MsgBox(ex.ToString)
        End Try

    End Sub

    Private Sub ContractFromDate_Leave(sender As Object, e As EventArgs) Handles RequestDate.Leave
        ChekDateFildAndConvert(sender)

    End Sub

    Private Sub ContractToDate_Leave(sender As Object, e As EventArgs)
        ChekDateFildAndConvert(sender)

    End Sub
    ''' <summary>
    ''' Opens the attachment viewer, filtered to this employee and request, with the form's current
    ''' mode passed on.
    ''' </summary>
    Private Sub Button17_Click(sender As Object, e As EventArgs) Handles Button17.Click
        Dim mycard As New DocsImage

        mycard.folder1.Text = "Emplo"
        mycard.id_ky.Text = Me.RequestEmploGID.Text
        mycard.folder2.Text = "Request"
        mycard.doc_Id.Text = Me.RequestID.Text
        mycard.hala.Text = Me.hala.Text

        ' The shared query string must be set before t_open_docs runs. SqlText doubles quotes
        ' inside the embedded values.
        SQLstr_docs_for_all = "SELECT * FROM Tb_Files WHERE folder1 = 'Emplo' and id_ky='" & SqlText(Me.RequestEmploGID.Text) & "' and folder2='Request' and doc_Id='" & SqlText(Me.RequestID.Text) & "'"
        mycard.Show()

        ' In view mode the viewer's Button1 is turned off.
        If Me.hala.Text = "view" Then
            mycard.Button1.Enabled = False
        End If
        mycard.t_open_docs()
    End Sub

    ''' <summary>
    ''' Same digit, Backspace and dot filter as the contract salary boxes, wired here to RequestID.
    ''' </summary>
    Private Sub VacationID_KeyPress(sender As Object, e As KeyPressEventArgs) Handles RequestID.KeyPress
        If Not IsNumeric(e.KeyChar) AndAlso e.KeyChar <> ChrW(Keys.Back) AndAlso e.KeyChar <> "." Then
            e.Handled = True
        End If

    End Sub

    Private Sub VacationEmploSeq_KeyPress(sender As Object, e As KeyPressEventArgs)
        If Not IsNumeric(e.KeyChar) AndAlso e.KeyChar <> ChrW(Keys.Back) AndAlso e.KeyChar <> "." Then
            e.Handled = True
        End If
    End Sub
    Private Sub VacationRequestID_KeyPress(sender As Object, e As KeyPressEventArgs)
        If Not IsNumeric(e.KeyChar) AndAlso e.KeyChar <> ChrW(Keys.Back) AndAlso e.KeyChar <> "." Then
            e.Handled = True
        End If

    End Sub
    Private Sub VacationDays_KeyPress(sender As Object, e As KeyPressEventArgs)
        If Not IsNumeric(e.KeyChar) AndAlso e.KeyChar <> ChrW(Keys.Back) AndAlso e.KeyChar <> "." Then
            e.Handled = True
        End If

    End Sub
    Private Sub VacationOverDayes_KeyPress(sender As Object, e As KeyPressEventArgs)
        If Not IsNumeric(e.KeyChar) AndAlso e.KeyChar <> ChrW(Keys.Back) AndAlso e.KeyChar <> "." Then
            e.Handled = True
        End If

    End Sub

    ''' <summary>
    ''' On load the request-type list is filled from PropRequest, with RequestName used for both
    ''' display and value. DeleteFilesMail runs, and sqx is reset to 0.
    ''' </summary>
    Private Sub EmploAbsence_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ComboBoxData_non3(Me.RequestType, "PropRequest", "RequestName", "RequestName")
        DeleteFilesMail()
        sqx = 0

    End Sub

    Private Sub GroupControl1_Paint(sender As Object, e As PaintEventArgs) Handles GroupControl1.Paint

    End Sub

    ''' <summary>
    ''' Lets the user pick an employee from the EmploIN_in dialog and copies its name and
    ''' organisation columns into this form.
    ''' </summary>
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        ' With On Error Resume Next, any failing line, such as selecting item 0 of an empty list,
        ' is skipped and the next line runs.
        On Error Resume Next

        EmploIN_in.StartPosition = FormStartPosition.CenterScreen
        EmploIN_in.s1.Text = ""
        EmploIN_in.fill_all_Emplos()
        EmploIN_in.Focus()
        EmploIN_in.ListView1.Items(0).Selected = True
        EmploIN_in.ListView1.Items(0).Focused = True

        If EmploIN_in.ShowDialog() = DialogResult.OK Then
            If EmploIN_in.ListView1.SelectedItems.Count > 0 Then
                ' Columns are read by position: 1 is the GID, 2 the name, 3 the org ID and 4 the
                ' org name. Changing the dialog's column order would break these lines.
                EmploIN_in.oto.Text = EmploIN_in.ListView1.SelectedItems(0).Text
                EmploIN_in.GID.Text = EmploIN_in.ListView1.SelectedItems(0).SubItems(1).Text
                Me.RequestEmploArName.Text = EmploIN_in.ListView1.SelectedItems(0).SubItems(2).Text
                Me.EOrgID.Text = EmploIN_in.ListView1.SelectedItems(0).SubItems(3).Text
                Me.EOrgArName.Text = EmploIN_in.ListView1.SelectedItems(0).SubItems(4).Text
                Me.RequestEmploGID.Text = EmploIN_in.GID.Text

            End If
        End If

    End Sub
    ''' <summary>
    ''' Picks a sanction for the chosen employee and date, then fills in its repeat number, the
    ''' action text and the amount to deduct.
    ''' </summary>
    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click

        ' Both the sanction date and the employee are required, because the repeat count and the
        ' salary lookup depend on them.
        If IsDate(SanctionsDate.Text) = False Then
            msgbox_f0("يجب كتابة تاريخ المخالفة أولا")
            Exit Sub
        End If
        If String.IsNullOrEmpty(Me.RequestEmploGID.Text) Then
            msgbox_f0("يجب اختيار الموظف أولا")
            Exit Sub
        End If
        Me.SanctionsRepet.Text = 0

        Sanctions_in.s1.Text = ""
        Sanctions_in.fill_PropSanctions()
        Sanctions_in.Focus()

        If Sanctions_in.ShowDialog() = DialogResult.OK Then
            If Sanctions_in.ListView1.SelectedItems.Count > 0 Then
                Me.SanctionsID.Text = Sanctions_in.ListView1.SelectedItems(0).SubItems(1).Text
                Me.SanctionsType.Text = Sanctions_in.ListView1.SelectedItems(0).SubItems(2).Text
                Me.SanctionsName.Text = Sanctions_in.ListView1.SelectedItems(0).SubItems(3).Text

            End If
        End If

        ' Repeat number = matching RequestMain rows for this employee, this SanctionsID and the
        ' year of SanctionsDate, plus 1. Example: two earlier rows that year give 3. This runs
        ' even if the dialog was cancelled, using whatever SanctionsID already holds.
        Me.SanctionsRepet.Text = Dcount("SanctionsID", "RequestMain", "RequestEmploGID='" & SqlText(Me.RequestEmploGID.Text) & "' and Year(SanctionsDate) = '" & Year(CType(Me.SanctionsDate.Text, Date)) & "' and SanctionsID='" & SqlText(Me.SanctionsID.Text) & "'") + 1

        Dim strSQLpun1 As String = "SELECT  * FROM PropSanctions  where ID=@ID"
        Dim cmdpun1 As New SqlClient.SqlCommand(strSQLpun1, Conn)
        cmdpun1.Parameters.AddWithValue("@ID", Me.SanctionsID.Text)
        If Conn.State = ConnectionState.Open Then
            Conn.Close()
        End If
        Conn.Open()
        Dim drpun1 As SqlClient.SqlDataReader
        drpun1 = cmdpun1.ExecuteReader()
        ' If the sanction ID has no PropSanctions row, the method stops with only the repeat
        ' number filled in.
        If Not drpun1.Read() Then
            drpun1.Close()
            Conn.Close()
            Exit Sub
        End If

        ' Each tier has its own action text and its own number of days to cut, and ExtraPun is
        ' added to whichever tier is used.
        Dim G_PropSanctionsPunishment1 As String = drpun1.Item("Punishment1").ToString
        Dim G_PropSanctionsPunishment1DayCut1 As Decimal = drpun1.Item("Punishment1DayCut1").ToString
        Dim G_PropSanctionsPunishment2 As String = drpun1.Item("Punishment2").ToString
        Dim G_PropSanctionsPunishment2DayCut2 As Decimal = drpun1.Item("Punishment2DayCut2").ToString
        Dim G_PropSanctionsPunishment3 As String = drpun1.Item("Punishment3").ToString
        Dim G_PropSanctionsPunishment3DayCut3 As Decimal = drpun1.Item("Punishment3DayCut3").ToString
        Dim G_PropSanctionsPunishment4 As String = drpun1.Item("Punishment4").ToString
        Dim G_PropSanctionsPunishment4DayCut4 As Decimal = drpun1.Item("Punishment4DayCut4").ToString
        Dim G_PropSanctionsExtra As String = drpun1.Item("ExtraPun").ToString
        drpun1.Close()
        Conn.Close()

        ' Salary parts come from EmploMain through the second connection, Conn2.
        Dim strSQLempl As String = "SELECT  * FROM EmploMain  where GID= @GID"
        Dim cmdempl As New SqlClient.SqlCommand(strSQLempl, Conn2)
        cmdempl.Parameters.AddWithValue("@GID", Me.RequestEmploGID.Text)
        Dim drempl As SqlClient.SqlDataReader
        If Conn2.State = ConnectionState.Open Then
            Conn2.Close()
        End If
        Conn2.Open()
        drempl = cmdempl.ExecuteReader()
        drempl.Read()

        Dim SalaryAll As Decimal
        Dim SalaryBasic As Decimal = drempl.Item("SalaryBasic").ToString
        Dim SalaryHousing As Decimal = drempl.Item("SalaryHousing").ToString
        Dim SalaryTransportation As Decimal = drempl.Item("SalaryTransportation").ToString
        Dim SalaryFood As Decimal = drempl.Item("SalaryFood").ToString
        Dim SalaryContact As Decimal = drempl.Item("SalaryContact").ToString
        Dim SalaryOther As Decimal = drempl.Item("SalaryOther").ToString
        drempl.Close()
        Conn2.Close()

        ' Basic salary is always included, and each allowance is added only when its matching
        ' G_PropSanctions flag is true. Example: basic 5000, housing 1000 with its flag on, food
        ' 500 with its flag off, gives 6000.
        SalaryAll = SalaryBasic + IIf(G_PropSanctionsSalaryHousing, SalaryHousing, 0) + IIf(G_PropSanctionsSalaryTransportation, SalaryTransportation, 0) + IIf(G_PropSanctionsSalaryFood, SalaryFood, 0) + IIf(G_PropSanctionsSalaryContact, SalaryContact, 0) + IIf(G_PropSanctionsSalaryOther, SalaryOther, 0)

        Dim DayesCount As Integer = 0

        ' The divisor depends on the G_PropDayesEffect setting. One option uses the real number of
        ' days in the sanction date's month (for example 28 or 31), the other uses a fixed 30.
        ' DayesCount stays 0 if the setting matches neither text.
        If G_PropDayesEffect = "العدد الفعلي لأيام الشهر" Then
            DayesCount = Date.DaysInMonth(Year(CType(Me.SanctionsDate.Text, Date)), Month(CType(Me.SanctionsDate.Text, Date)))
        ElseIf G_PropDayesEffect = "جميع الشهور 30 يوم" Then
            DayesCount = 30
        End If

        ' The repeat number picks the tier. Values 1 to 3 map to their own tiers, and 4 or more
        ' all use tier 4.
        Select Case Me.SanctionsRepet.Text

            Case 1
                Me.SanctionsAction.Text = G_PropSanctionsPunishment1 & vbCrLf & G_PropSanctionsExtra
                ' Amount = days to cut × (monthly total / days), with the daily rate rounded to 2
                ' places through "N2" text first. Example: 6000/30 = 200.00, and 2 days gives 400.
                Me.SanctionsAmount.Text = CDec(G_PropSanctionsPunishment1DayCut1 * (SalaryAll / DayesCount).ToString("N2"))
            Case 2
                Me.SanctionsAction.Text = G_PropSanctionsPunishment2 & vbCrLf & G_PropSanctionsExtra
                Me.SanctionsAmount.Text = CDec(G_PropSanctionsPunishment2DayCut2 * (SalaryAll / DayesCount).ToString("N2"))
            Case 3
                Me.SanctionsAction.Text = G_PropSanctionsPunishment3 & vbCrLf & G_PropSanctionsExtra
                Me.SanctionsAmount.Text = CDec(G_PropSanctionsPunishment3DayCut3 * (SalaryAll / DayesCount).ToString("N2"))
            Case Is >= 4
                Me.SanctionsAction.Text = G_PropSanctionsPunishment4 & vbCrLf & G_PropSanctionsExtra
                Me.SanctionsAmount.Text = CDec(G_PropSanctionsPunishment4DayCut4 * (SalaryAll / DayesCount).ToString("N2"))
        End Select
    End Sub

    Private Sub DateTimePicker1_ValueChanged_1(sender As Object, e As EventArgs) Handles DateTimePicker1.ValueChanged
        Me.SanctionsDate.Text = Format(CType(DateTimePicker1.Text, Date), "dd/MM/yyyy")

    End Sub

    Private Sub DT2_ValueChanged(sender As Object, e As EventArgs) Handles DT2.ValueChanged
        Me.RequestRequestDate.Text = Format(CType(DT2.Text, Date), "dd/MM/yyyy")

    End Sub
    Private Sub SanctionsDate_Leave(sender As Object, e As EventArgs) Handles SanctionsDate.Leave
        ChekDateFildAndConvert(sender)

    End Sub

    Private Sub RequestRequestDate_Leave(sender As Object, e As EventArgs) Handles RequestRequestDate.Leave
        ChekDateFildAndConvert(sender)

    End Sub
    Private Sub DT4_ValueChanged(sender As Object, e As EventArgs) Handles DT4.ValueChanged
        ' The cut date keeps only month and year, as MM/yyyy.
        Me.SanctionsCutDate.Text = Format(CType(DT4.Text, Date), "MM/yyyy")

    End Sub

    ''' <summary>
    ''' Sanction-type requests need the add-sanction permission for users at the plain user level.
    ''' Without it the selection is cleared and chek_kind does not run.
    ''' </summary>
    Private Sub RequestType_SelectedIndexChanged(sender As Object, e As EventArgs) Handles RequestType.SelectedIndexChanged
        If RequestType.Text.Contains("جزاء") Then
            If U_ULevel = "مستخدم" And U_SanctionsAdd = False Then
                msgbox_f0("عفوا يا سيد : " & My.Settings.user_in & "  ليس لديك صلاحية")
                Me.RequestType.Text = ""
                Me.RequestType.Focus()
                Exit Sub
            End If
        End If

        chek_kind()

    End Sub
    ''' <summary>
    ''' Switches the form to match the request type. The ID comes from PropRequest, sanction types
    ''' show the TabNav2 page, and any other type shows TabNav1 with its template text.
    ''' </summary>
    Sub chek_kind()

        Me.RequestTypeID.Text = DLookup("RequestID", "PropRequest", "RequestName='" & SqlText(Me.RequestType.Text) & "'")
        If Me.RequestType.Text.Contains("جزاء") Then
            TabNav1.PageVisible = False
            TabNav2.PageVisible = True
            TabPane1.SelectedPage = TabNav2
        Else
            TabNav1.PageVisible = True
            TabNav2.PageVisible = False
            TabPane1.SelectedPage = TabNav1
            Me.RequestText.Text = DLookup("RequestTemplata", "PropRequest", "RequestID='" & SqlText(Me.RequestTypeID.Text) & "'")

            ' A true template-lock flag makes the template text read-only.
            If (DLookup("RequestTemplataLok", "PropRequest", "RequestID='" & SqlText(Me.RequestTypeID.Text) & "'")) = True Then
                Me.RequestText.Enabled = False
            Else
                Me.RequestText.Enabled = True
            End If
        End If

        ' An empty request type ends with ID "0", whatever the lookup returned.
        If String.IsNullOrEmpty(Me.RequestType.Text) Then
            Me.RequestTypeID.Text = "0"
        End If
    End Sub

    ''' <summary>
    ''' Prepares a value for use inside a quoted SQL literal by doubling single quotes, so O'Neil
    ''' becomes O''Neil. Nothing becomes "".
    ''' </summary>
    Private Shared Function SqlText(value As String) As String
        If value Is Nothing Then
            Return ""
        End If
        Return value.Replace("'", "''")
    End Function
    ''' <summary>
    ''' Sets approval state "2". The exact sanction-signing type checks the sanction-approval
    ''' permission, and every other type checks the request-approval permission. A plain user
    ''' without it gets a message and the state is left as it was.
    ''' </summary>
    Private Sub Rad3_CheckedChanged(sender As Object, e As EventArgs) Handles Rad3.CheckedChanged
        ' The handler does not test Checked, so it runs both when the button is checked and when
        ' it is unchecked.
        Select Case Me.RequestType.Text
            Case "توقيع جزاء"
                If U_ULevel = "مستخدم" And U_SanctionsAprove = False Then
                    msgbox_f0("عفوا يا سيد : " & My.Settings.user_in & "  ليس لديك صلاحية")
                    Return
                End If
            Case Else
                If U_ULevel = "مستخدم" And U_RequestAprove = False Then
                    msgbox_f0("عفوا يا سيد : " & My.Settings.user_in & "  ليس لديك صلاحية")
                    Return
                End If

        End Select
        Me.AproveCaseINText.Text = "2"

    End Sub
    ''' <summary>
    ''' Same permission check as Rad3, but sets approval state "3".
    ''' </summary>
    Private Sub Rad1_CheckedChanged(sender As Object, e As EventArgs) Handles Rad1.CheckedChanged
        Select Case Me.RequestType.Text
            Case "توقيع جزاء"
                If U_ULevel = "مستخدم" And U_SanctionsAprove = False Then
                    msgbox_f0("عفوا يا سيد : " & My.Settings.user_in & "  ليس لديك صلاحية")
                    Return
                End If
            Case Else
                If U_ULevel = "مستخدم" And U_RequestAprove = False Then
                    msgbox_f0("عفوا يا سيد : " & My.Settings.user_in & "  ليس لديك صلاحية")
                    Return
                End If
        End Select

        Me.AproveCaseINText.Text = "3"

    End Sub

    ''' <summary>
    ''' Same permission check as Rad3, but sets approval state "4".
    ''' </summary>
    Private Sub Rad2_CheckedChanged(sender As Object, e As EventArgs) Handles Rad2.CheckedChanged
        Select Case Me.RequestType.Text
            Case "توقيع جزاء"
                If U_ULevel = "مستخدم" And U_SanctionsAprove = False Then
                    msgbox_f0("عفوا يا سيد : " & My.Settings.user_in & "  ليس لديك صلاحية")
                    Return
                End If
            Case Else
                If U_ULevel = "مستخدم" And U_RequestAprove = False Then
                    msgbox_f0("عفوا يا سيد : " & My.Settings.user_in & "  ليس لديك صلاحية")
                    Return
                End If
        End Select

        Me.AproveCaseINText.Text = "4"
    End Sub

End Class
