' Stages payroll adjustments for many employees in a grid, then writes them to four tables in one
' save. The user picks an employee through the Emplo_in lookup popup, which fills ArNameS and
' EmploGIDS. They then choose a year, month and day, type absence days, overtime hours, reward and
' punishment amounts, and add a row to dg. Saving walks the grid four times, once per table, and
' inserts a record only where that row's value for the table is above zero. Before each insert,
' helper queries compute the next table-wide ID and the next per-employee sequence and hand them
' over through the hidden textboxes maxid, maxSeq and EmploGIDS_S, with every query opening and
' closing the shared Conn around its own work.
Imports DevExpress.XtraEditors
Imports System.Management
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraReports.Parameters
Imports System.Data.SqlClient
Imports DevExpress.XtraPdfViewer


''' <summary>
''' The grid dg is the only store of staged entries until Button4 saves them, so nothing reaches the
''' database while rows are added or deleted.
''' </summary>
Public Class BulkInput
    Dim DSet1 As New DataSet
    Dim DSet2 As New DataSet
    Dim da1 As New System.Data.SqlClient.SqlDataAdapter(GlobalVariables2.SQLstr_EmploGovSpendingMain, Conn)
    Dim CON As New ClassConvertNO
    Dim txt_Descriptions As String
    Dim txt_FileNameUniques As String
    Dim txt_FileName As String


    ''' <summary>
    ''' Resets the employee and the four amounts after a row is added, putting "0" back in each
    ''' amount so a field left untouched is skipped on save. Year, month, day and memo keep their
    ''' values, so the next row reuses the same period and note.
    ''' </summary>
    Public Sub cleartxt()
        ArNameS.Text = ""
        EmploGIDS.Text = ""
        OvertimeHoursS.Text = "0"
        AbsenceDaysS.Text = "0"
        RewardAmountS.Text = "0"
        PunishmentAmountS.Text = "0"

        ArNameS.Focus()
    End Sub

    ''' <summary>
    ''' Closes and disposes this form first; On Error Resume Next then covers closing the lookup
    ''' popup, whatever state it is in.
    ''' </summary>
    Private Sub Button10_Click(sender As Object, e As EventArgs) Handles Button10.Click
        Me.Close()
        Me.Dispose()
        On Error Resume Next
        Emplo_in.Close()
    End Sub
    ''' <summary>
    ''' Fills the year picker and the month-name picker through the shared combo helpers, passing
    ''' each a table, a display column and a value column. S_MonthID is filled later, from the
    ''' chosen month name.
    ''' </summary>
    Private Sub f_sale_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ComboBoxData_non2(S_Year, "PropYears", "PropYear", "PropYear")
        ComboBoxData_non_orderby(S_MonthName, "propMonthes", "PropMonthName", "PropMonthID")

    End Sub

    ''' <summary>
    ''' Rewrites column S as 1..N in grid order, so numbering closes any gap: rows numbered 1, 3, 4
    ''' after deleting row 2 become 1, 2, 3.
    ''' </summary>
    Sub sum_all_invoice()
        For i = 0 To dg.RowCount - 1
            dg.Rows(i).Cells("S").Value = i + 1
        Next
    End Sub
    ''' <summary>
    ''' Returns the index of the first row whose column c equals s ignoring case, or -1 when no row
    ''' matches or the grid is empty. For example, s "ab" against a column holding "X", "AB", "ab"
    ''' returns 1, because the loop stops at the first hit.
    ''' </summary>
    Public Shared Function checkGrid(ByVal s As String, ByVal dg As DataGridView, ByVal c As String) As Integer
        checkGrid = -1
        For i As Int16 = 0 To dg.RowCount - 1
            If s.ToUpper = dg(c, i).Value.ToString.ToUpper Then
                checkGrid = i
                Exit For
            End If
        Next
    End Function
    Sub leave_code()
        ' Matches the employee whose ArName equals the typed text. Quotes are doubled so the
        ' text stays inside the SQL literal. When the lookup gives 0, EmploGIDS is cleared.
        If NZ(DLookup("GID", "EmploMain", "ArName = '" & Replace(ArNameS.Text, "'", "''") & "'")) <> 0 Then
            ' The same lookup runs a second time to get the value shown, so the employee table is
            ' queried twice for a match.
            EmploGIDS.Text = DLookup("GID", "EmploMain", "ArName = '" & Replace(ArNameS.Text, "'", "''") & "'")
        Else
            EmploGIDS.Text = ""
        End If

    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs)
        ' Places the popup just below the name box with right edges aligned: Left is the box's
        ' right edge minus the popup width, and Top is three box heights below the box's top plus
        ' 5 pixels.
        Emplo_in.Show()
        Emplo_in.Left = ArNameS.Left + ArNameS.Width - Emplo_in.Width
        Emplo_in.Top = (ArNameS.Top + 3 * ArNameS.Height) + 5
    End Sub
    ''' <summary>
    ''' While the lookup popup is already open, each key released in a non-empty name box hands the
    ''' current text and this form's name to the popup and calls fill_all_kinds to refresh it. Focus
    ''' then returns to ArNameS so typing continues. With the popup closed or the box empty, nothing
    ''' happens.
    ''' </summary>
    Private Sub k_n_nom_KeyUp(ByVal sender As Object, ByVal e As KeyEventArgs) Handles ArNameS.KeyUp
        If Application.OpenForms.OfType(Of Emplo_in).Any = True Then
            If ArNameS.Text.Length > 0 Then
                Emplo_in.Left = ArNameS.Left + ArNameS.Width - Emplo_in.Width
                Emplo_in.Top = (ArNameS.Top + 3 * ArNameS.Height)
                Emplo_in.s1.Text = ArNameS.Text
                Emplo_in.f.Text = "BulkInput"
                Emplo_in.fill_all_kinds()
                Emplo_in.Show()
                ArNameS.Focus()
            End If
        End If

    End Sub

    Private Sub k_n_nom_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles ArNameS.KeyPress
        ' Enter on an empty name box keeps focus there; Enter with text, and every other key, does
        ' nothing in this handler.
        If e.KeyChar = Chr(13) Then
            If ArNameS.Text.Length = 0 Then
                ArNameS.Focus()
            Else
            End If
        Else
        End If
    End Sub

    Private Sub Button14_Click(sender As Object, e As EventArgs)

        ' Removes only the first selected row, then renumbers column S through sum_all_invoice;
        ' with no selection a message is shown instead.
        If dg.SelectedRows.Count > 0 Then
            dg.Rows.Remove(dg.SelectedRows(0))
            sum_all_invoice()
            dg.ClearSelection()
        Else
            msgbox_f0("اختر صنف لحذفه")
        End If


    End Sub
    ''' <summary>
    ''' Walks the control tree depth first from parent and appends each control whose runtime type
    ''' is exactly ctrlType; subclasses do not match because GetType Is compares exact types. One
    ''' list is filled through every level and returned. For example, a form with a panel holding
    ''' two TextBoxes yields those two, in tree order.
    ''' </summary>
    Public Shared Function FindControlRecursive(ByVal list As List(Of Control), ByVal parent As Control, ByVal ctrlType As System.Type) As List(Of Control)
        If parent Is Nothing Then Return list
        If parent.GetType Is ctrlType Then list.Add(parent)
        For Each child As Control In parent.Controls
            FindControlRecursive(list, child, ctrlType)
        Next

        Return list
    End Function
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        ' An empty grid is refused before any field is touched.
        If dg.RowCount > 0 Then

        Else
            msgbox_f0("لا يمكن حفظ بيان لا يحتوى على عمليات  It Is Not possible To save an invoice that does Not contain items")
            Exit Sub
        End If

        Dim controls As New List(Of Control) '// Make the list
        ' Each plain TextBox on the form that is tagged "Num" and empty gets "0", so numeric
        ' fields left blank read as zero.
        For Each t As TextBox In FindControlRecursive(controls, Me, GetType(TextBox))

            If t.Tag = "Num" And String.IsNullOrEmpty(t.Text) Then
                t.Text = "0"
            End If
        Next t

        ' The four passes run in a fixed order: absence, overtime, reward, punishment. Each one
        ' catches its own errors, so a failure in one pass does not stop the passes after it.
        If dg.RowCount > 0 Then
            in_EmploAbsence()
            in_emploOvertime()
            in_EmploRewards()
            in_EmploPunishments()


            ' The form closes after the four passes. Errors inside them are caught and shown in a
            ' message, so closing does not mean every record was written.
            Me.Close()
        Else
            msgbox_f0("لا يمكن الحفظ بدون تسجيل عمليات   It is not possible to save an invoice that does not contain items")
            Exit Sub
        End If
        dg.ClearSelection()

    End Sub

    ''' <summary>
    ''' Puts the next absence ID, the table-wide maximum plus one, in maxid. CONVERT to INT makes
    ''' the maximum numeric: if the column held text, '10' would rank below '9' as text but above it
    ''' as a number. On an error the connection is closed, nothing is shown, and maxid keeps its
    ''' earlier value.
    ''' </summary>
    Sub maxid_AbsenceID()
        Try

            Dim sql As String
            sql = "SELECT max(CONVERT(INT, AbsenceID)) as AbsenceID FROM EmploAbsence"
            Dim cmd As New SqlCommand(sql, Conn)
            Dim rd As SqlDataReader
            Conn.Open()
            rd = cmd.ExecuteReader
            rd.Read()
            maxid.Text = NZ(rd("AbsenceID")) + 1
            rd.Close()
            Conn.Close()

        Catch ex As Exception
            Conn.Close()

        End Try
    End Sub
    ''' <summary>
    ''' Puts the next per-employee absence sequence in maxSeq. Only rows of the employee whose GID
    ''' sits in EmploGIDS_S are counted, so the caller must set that textbox first. Example: an
    ''' employee whose highest sequence is 3 gets 4, whatever other employees hold. On an error
    ''' maxSeq keeps its earlier value.
    ''' </summary>
    Sub maxid_AbsenceEmploSeq()
        Try

            Dim sql As String
            sql = "SELECT max(CONVERT(INT, AbsenceEmploSeq)) as Seq FROM EmploAbsence where  EmploGID=@EmploGID"
            Dim cmd As New SqlCommand(sql, Conn)
            cmd.Parameters.AddWithValue("@EmploGID", EmploGIDS_S.Text)
            Dim rd As SqlDataReader
            Conn.Open()
            rd = cmd.ExecuteReader
            rd.Read()
            maxSeq.Text = NZ(rd("Seq")) + 1
            rd.Close()
            Conn.Close()

        Catch ex As Exception
            Conn.Close()


        End Try
    End Sub
    ''' <summary>
    ''' Next reward ID into the shared maxid textbox, using the same numeric maximum as the absence
    ''' version.
    ''' </summary>
    Sub maxid_RewardID()
        Try

            Dim sql As String
            sql = "SELECT max(CONVERT(INT, RewardID)) as RewardID FROM EmploReward"
            Dim cmd As New SqlCommand(sql, Conn)
            Dim rd As SqlDataReader
            Conn.Open()
            rd = cmd.ExecuteReader
            rd.Read()
            maxid.Text = NZ(rd("RewardID")) + 1
            rd.Close()
            Conn.Close()

        Catch ex As Exception
            Conn.Close()


        End Try
    End Sub
    ''' <summary>
    ''' Next reward sequence for the employee in EmploGIDS_S, written into maxSeq.
    ''' </summary>
    Sub maxid_RewardEmploSeq()
        Try

            Dim sql As String
            sql = "SELECT max(CONVERT(INT, RewardEmploSeq)) as Seq FROM EmploReward where  EmploGID=@EmploGID"
            Dim cmd As New SqlCommand(sql, Conn)
            cmd.Parameters.AddWithValue("@EmploGID", EmploGIDS_S.Text)
            Dim rd As SqlDataReader
            Conn.Open()
            rd = cmd.ExecuteReader
            rd.Read()
            maxSeq.Text = NZ(rd("Seq")) + 1
            rd.Close()
            Conn.Close()

        Catch ex As Exception
            Conn.Close()


        End Try
    End Sub
    ''' <summary>
    ''' Next overtime ID into the shared maxid textbox.
    ''' </summary>
    Sub maxid_OvertimeID()
        Try

            Dim sql As String
            sql = "SELECT max(CONVERT(INT, OvertimeID)) as OvertimeID FROM EmploOvertime"
            Dim cmd As New SqlCommand(sql, Conn)
            Dim rd As SqlDataReader
            Conn.Open()
            rd = cmd.ExecuteReader
            rd.Read()
            maxid.Text = NZ(rd("OvertimeID")) + 1
            rd.Close()
            Conn.Close()

        Catch ex As Exception
            Conn.Close()

        End Try
    End Sub
    ''' <summary>
    ''' Next overtime sequence for the employee in EmploGIDS_S, written into maxSeq.
    ''' </summary>
    Sub maxid_OvertimeEmploSeq()
        Try

            Dim sql As String
            sql = "SELECT max(CONVERT(INT, OvertimeEmploSeq)) as Seq FROM EmploOvertime where  EmploGID=@EmploGID"
            Dim cmd As New SqlCommand(sql, Conn)
            cmd.Parameters.AddWithValue("@EmploGID", EmploGIDS_S.Text)
            Dim rd As SqlDataReader
            Conn.Open()
            rd = cmd.ExecuteReader
            rd.Read()
            maxSeq.Text = NZ(rd("Seq")) + 1
            rd.Close()
            Conn.Close()

        Catch ex As Exception
            Conn.Close()

        End Try
    End Sub
    ''' <summary>
    ''' Next punishment ID into the shared maxid textbox.
    ''' </summary>
    Sub maxid_PunishmentID()
        Try

            Dim sql As String
            sql = "SELECT max(CONVERT(INT, PunishmentID)) as PunishmentID FROM EmploPunishment"
            Dim cmd As New SqlCommand(sql, Conn)
            Dim rd As SqlDataReader
            Conn.Open()
            rd = cmd.ExecuteReader
            rd.Read()
            maxid.Text = NZ(rd("PunishmentID")) + 1
            rd.Close()
            Conn.Close()

        Catch ex As Exception
            Conn.Close()

        End Try
    End Sub
    ''' <summary>
    ''' Next punishment sequence for the employee in EmploGIDS_S, written into maxSeq.
    ''' </summary>
    Sub maxid_PunishmentEmploSeq()
        Try

            Dim sql As String
            sql = "SELECT max(CONVERT(INT, PunishmentEmploSeq)) as Seq FROM EmploPunishment where  EmploGID=@EmploGID"
            Dim cmd As New SqlCommand(sql, Conn)
            cmd.Parameters.AddWithValue("@EmploGID", EmploGIDS_S.Text)
            Dim rd As SqlDataReader
            Conn.Open()
            rd = cmd.ExecuteReader
            rd.Read()
            maxSeq.Text = NZ(rd("Seq")) + 1
            rd.Close()
            Conn.Close()

        Catch ex As Exception
            Conn.Close()

        End Try
    End Sub

    ''' <summary>
    ''' Inserts one EmploAbsence record per grid row with a positive AbsenceDay. The Try wraps the
    ''' whole loop, so an error on one row shows its message and skips that row and every row after
    ''' it in this pass.
    ''' </summary>
    Sub in_EmploAbsence()

        Try


            For i = 0 To dg.RowCount - 1
                ' The cell holds the text typed at entry, and Val reads it as a number, so empty
                ' text counts as 0.
                If Val(dg("AbsenceDay", i).Value) > 0 Then
                    ' EmploGIDS_S carries this row's employee to maxid_AbsenceEmploSeq, which
                    ' reads it as its @EmploGID parameter.
                    EmploGIDS_S.Text = "0"
                    EmploGIDS_S.Text = dg("EmploGID", i).Value

                    ' IDs are recomputed for each row after the previous row's insert has run, so
                    ' two rows for one employee get consecutive values. With a highest sequence of
                    ' 3, the first gets 4 and the second 5.
                    maxid_AbsenceID()
                    maxid_AbsenceEmploSeq()

                    Dim sqlInstEmploAbsence As String = "INSERT INTO EmploAbsence (EmploGID,AbsenceID,AbsenceEmploSeq,AbsenceRequestID,AbsenceTtypeID,AbsenceTtype
                                                        ,AbsenceCalculationID,AbsenceCalculation,AbsenceDays
                                                        ,AbsenceFromDate,AbsenceToDate,AbsenceMemo
                                                        ,AbsenceSource,ArName
                                                        ,UserCreated,DateCreated
                                                    )values (
                                                         @EmploGID,@AbsenceID,@AbsenceEmploSeq,@AbsenceRequestID,@AbsenceTtypeID,@AbsenceTtype
                                                        ,@AbsenceCalculationID,@AbsenceCalculation,@AbsenceDays
                                                        ,@AbsenceFromDate,@AbsenceToDate,@AbsenceMemo
                                                        ,@AbsenceSource,@ArName
                                                        ,@UserCreated,@DateCreated
                                                    )"

                    Dim cmdInstEmploAbsence As New SqlClient.SqlCommand(sqlInstEmploAbsence, Conn)

                    ' Grid cells hold text; the typed Int and Decimal parameters convert it when
                    ' the command runs.
                    cmdInstEmploAbsence.Parameters.Add("@EmploGID", SqlDbType.Int).Value = dg("EmploGID", i).Value
                    cmdInstEmploAbsence.Parameters.Add("@ArName", SqlDbType.NVarChar).Value = dg("ArName", i).Value

                    cmdInstEmploAbsence.Parameters.Add("@AbsenceID", SqlDbType.Int).Value = maxid.Text
                    cmdInstEmploAbsence.Parameters.Add("@AbsenceEmploSeq", SqlDbType.Int).Value = maxSeq.Text

                    ' Source, request ID, type and calculation values are fixed for every absence
                    ' record written here.
                    cmdInstEmploAbsence.Parameters.Add("@AbsenceSource", SqlDbType.NVarChar).Value = "مجمع"

                    cmdInstEmploAbsence.Parameters.Add("@AbsenceRequestID", SqlDbType.Int).Value = "0"
                    cmdInstEmploAbsence.Parameters.Add("@AbsenceTtypeID", SqlDbType.Int).Value = "1"
                    cmdInstEmploAbsence.Parameters.Add("@AbsenceTtype", SqlDbType.NVarChar).Value = "اعتيادية"

                    cmdInstEmploAbsence.Parameters.Add("@AbsenceCalculationID", SqlDbType.Int).Value = "1"
                    cmdInstEmploAbsence.Parameters.Add("@AbsenceCalculation", SqlDbType.NVarChar).Value = "تخصم من الراتب"

                    cmdInstEmploAbsence.Parameters.Add("@AbsenceDays", SqlDbType.Decimal).Value = dg("AbsenceDay", i).Value

                    ' IsDate and the conversion of the Date parameter both read the dd/MM/yyyy
                    ' text under the current culture.
                    If Not IsDate(dg("GDate", i).Value) Then
                        cmdInstEmploAbsence.Parameters.Add("@AbsenceFromDate", SqlDbType.Date).Value = DBNull.Value
                    Else
                        cmdInstEmploAbsence.Parameters.Add("@AbsenceFromDate", SqlDbType.Date).Value = dg("GDate", i).Value
                    End If

                    ' The end date is the start date plus the absence days: a GDate on day 5 with
                    ' 2 days gives day 7 of the same month. CDate throws if the cell cannot be
                    ' parsed, which ends the pass through the Catch.
                    Dim AbsenceToDate = DateAdd(DateInterval.Day, CDbl(dg("AbsenceDay", i).Value), CDate(dg("GDate", i).Value))

                    If Not IsDate(AbsenceToDate) Then
                        cmdInstEmploAbsence.Parameters.Add("@AbsenceToDate", SqlDbType.Date).Value = DBNull.Value

                    Else
                        cmdInstEmploAbsence.Parameters.Add("@AbsenceToDate", SqlDbType.Date).Value = AbsenceToDate
                    End If

                    cmdInstEmploAbsence.Parameters.Add("@AbsenceMemo", SqlDbType.NVarChar).Value = dg("Gmemo", i).Value

                    ' UserCreated comes from the user_in setting and DateCreated from the local
                    ' clock at insert time.
                    cmdInstEmploAbsence.Parameters.Add("@UserCreated", SqlDbType.NVarChar).Value = My.Settings.user_in
                    cmdInstEmploAbsence.Parameters.Add("@DateCreated", SqlDbType.DateTime).Value = Date.Now


                    Conn.Open()
                    ' The row count from ExecuteNonQuery is read as a Boolean, so the close inside
                    ' runs when at least one row was inserted.
                    If cmdInstEmploAbsence.ExecuteNonQuery Then

                        Conn.Close()
                    End If
                End If
            Next

        Catch ex As Exception
            Conn.Close()
            msgbox_f0(ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' Inserts one EmploOvertime record per row with positive OvertimeHours, following the absence
    ''' steps but with a single OvertimeDate from GDate and no end date.
    ''' </summary>
    Sub in_emploOvertime()
        Try

            For i = 0 To dg.RowCount - 1
                If Val(dg("OvertimeHours", i).Value) > 0 Then

                    ' EmploGIDS_S hands this row's employee to maxid_OvertimeEmploSeq.
                    EmploGIDS_S.Text = "0"
                    EmploGIDS_S.Text = dg("EmploGID", i).Value

                    maxid_OvertimeID()
                    maxid_OvertimeEmploSeq()
                    Dim sqlInstEmploOvertime As String = "INSERT INTO EmploOvertime (EmploGID,OvertimeID,OvertimeEmploSeq,OvertimeRequestID,OvertimeTtype,OvertimeDate
                                                        ,OvertimeHours,OvertimeMemo
                                                        ,OvertimeSource,ArName
                                                        ,UserCreated,DateCreated
                                                    )values (
                                                         @EmploGID,@OvertimeID,@OvertimeEmploSeq,@OvertimeRequestID,@OvertimeTtype,@OvertimeDate
                                                        ,@OvertimeHours,@OvertimeMemo
                                                        ,@OvertimeSource,@ArName
                                                        ,@UserCreated,@DateCreated
                                                    )"

                    Dim cmdInstEmploOvertime As New SqlClient.SqlCommand(sqlInstEmploOvertime, Conn)

                    cmdInstEmploOvertime.Parameters.Add("@EmploGID", SqlDbType.Int).Value = dg("EmploGID", i).Value
                    cmdInstEmploOvertime.Parameters.Add("@ArName", SqlDbType.NVarChar).Value = dg("ArName", i).Value

                    ' maxid and maxSeq now hold the overtime values computed just above, so they
                    ' must be read before any other helper overwrites them.
                    cmdInstEmploOvertime.Parameters.Add("@OvertimeID", SqlDbType.Int).Value = maxid.Text

                    cmdInstEmploOvertime.Parameters.Add("@OvertimeRequestID", SqlDbType.Int).Value = "0"
                    cmdInstEmploOvertime.Parameters.Add("@OvertimeEmploSeq", SqlDbType.Int).Value = maxSeq.Text

                    cmdInstEmploOvertime.Parameters.Add("@OvertimeSource", SqlDbType.NVarChar).Value = "مجمع"
                    ' Source and type both receive the same fixed label.
                    cmdInstEmploOvertime.Parameters.Add("@OvertimeTtype", SqlDbType.NVarChar).Value = "مجمع"

                    cmdInstEmploOvertime.Parameters.Add("@OvertimeHours", SqlDbType.Decimal).Value = dg("OvertimeHours", i).Value

                    If Not IsDate(dg("GDate", i).Value) Then
                        cmdInstEmploOvertime.Parameters.Add("@OvertimeDate", SqlDbType.Date).Value = DBNull.Value

                    Else
                        cmdInstEmploOvertime.Parameters.Add("@OvertimeDate", SqlDbType.Date).Value = dg("GDate", i).Value
                    End If

                    cmdInstEmploOvertime.Parameters.Add("@OvertimeMemo", SqlDbType.NVarChar).Value = dg("Gmemo", i).Value

                    cmdInstEmploOvertime.Parameters.Add("@UserCreated", SqlDbType.NVarChar).Value = My.Settings.user_in
                    cmdInstEmploOvertime.Parameters.Add("@DateCreated", SqlDbType.DateTime).Value = Date.Now

                    Conn.Open()
                    If cmdInstEmploOvertime.ExecuteNonQuery Then

                        Conn.Close()
                    End If
                    ' This close runs whatever ExecuteNonQuery returned, so the connection is shut
                    ' before the next row's ID queries open it.
                    Conn.Close()
                End If
            Next
        Catch ex As Exception
            Conn.Close()
            msgbox_f0(ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' Inserts one EmploReward record per row with positive RewardAmount. The reward date and the
    ''' approval date are both taken from the row's GDate.
    ''' </summary>
    Sub in_EmploRewards()
        Try

            For i = 0 To dg.RowCount - 1
                If Val(dg("RewardAmount", i).Value) > 0 Then
                    ' EmploGIDS_S hands this row's employee to maxid_RewardEmploSeq.
                    EmploGIDS_S.Text = "0"
                    EmploGIDS_S.Text = dg("EmploGID", i).Value

                    maxid_RewardID()
                    maxid_RewardEmploSeq()

                    Dim sqlInstEmploReward As String = "INSERT INTO EmploReward (EmploGID,RewardID,RewardEmploSeq,RewardRequestID
                                                        ,RewardDate,RewardAmount,RewardApprovalDate
                                                        ,RewardMemo 
                                                        ,RewardSource,ArName
                                                        ,UserCreated,DateCreated
                                                    )values (
                                                         @EmploGID,@RewardID,@RewardEmploSeq,@RewardRequestID
                                                        ,@RewardDate,@RewardAmount,@RewardApprovalDate
                                                        ,@RewardMemo 
                                                        ,@RewardSource,@ArName
                                                        ,@UserCreated,@DateCreated
                                                    )"

                    Dim cmdInstEmploReward As New SqlClient.SqlCommand(sqlInstEmploReward, Conn)

                    cmdInstEmploReward.Parameters.Add("@EmploGID", SqlDbType.Int).Value = dg("EmploGID", i).Value
                    cmdInstEmploReward.Parameters.Add("@ArName", SqlDbType.NVarChar).Value = dg("ArName", i).Value

                    cmdInstEmploReward.Parameters.Add("@RewardID", SqlDbType.Int).Value = maxid.Text
                    cmdInstEmploReward.Parameters.Add("@RewardEmploSeq", SqlDbType.Int).Value = maxSeq.Text

                    cmdInstEmploReward.Parameters.Add("@RewardSource", SqlDbType.NVarChar).Value = "مجمع"

                    cmdInstEmploReward.Parameters.Add("@RewardRequestID", SqlDbType.Int).Value = "0"

                    If Not IsDate(dg("GDate", i).Value) Then
                        cmdInstEmploReward.Parameters.Add("@RewardDate", SqlDbType.Date).Value = DBNull.Value
                    Else
                        cmdInstEmploReward.Parameters.Add("@RewardDate", SqlDbType.Date).Value = dg("GDate", i).Value
                    End If

                    cmdInstEmploReward.Parameters.Add("@RewardAmount", SqlDbType.Decimal).Value = dg("RewardAmount", i).Value

                    ' The approval date repeats the GDate test, so it is null exactly when the
                    ' reward date is null.
                    If Not IsDate(dg("GDate", i).Value) Then
                        cmdInstEmploReward.Parameters.Add("@RewardApprovalDate", SqlDbType.Date).Value = DBNull.Value
                    Else
                        cmdInstEmploReward.Parameters.Add("@RewardApprovalDate", SqlDbType.Date).Value = dg("GDate", i).Value
                    End If

                    cmdInstEmploReward.Parameters.Add("@RewardMemo", SqlDbType.NVarChar).Value = dg("Gmemo", i).Value

                    cmdInstEmploReward.Parameters.Add("@UserCreated", SqlDbType.NVarChar).Value = My.Settings.user_in
                    cmdInstEmploReward.Parameters.Add("@DateCreated", SqlDbType.DateTime).Value = Date.Now

                    Conn.Open()
                    If cmdInstEmploReward.ExecuteNonQuery Then

                        Conn.Close()
                    End If
                    ' Closed here too, so the next row's helpers find the connection shut.
                    Conn.Close()

                End If

            Next
        Catch ex As Exception
            Conn.Close()
            msgbox_f0(ex.Message)
        End Try


    End Sub
    ''' <summary>
    ''' Inserts one EmploPunishment record per row with positive PunishmentAmount, setting dates,
    ''' IDs and the closing steps as in_EmploRewards does.
    ''' </summary>
    Sub in_EmploPunishments()
        Try

            For i = 0 To dg.RowCount - 1
                If Val(dg("PunishmentAmount", i).Value) > 0 Then
                    ' EmploGIDS_S hands this row's employee to maxid_PunishmentEmploSeq.
                    EmploGIDS_S.Text = "0"
                    EmploGIDS_S.Text = dg("EmploGID", i).Value
                    maxid_PunishmentID()
                    maxid_PunishmentEmploSeq()

                    Dim sqlInstEmploPunishment As String = "INSERT INTO EmploPunishment (EmploGID,PunishmentID,PunishmentEmploSeq,PunishmentRequestID
                                                        ,PunishmentDate,PunishmentAmount,PunishmentApprovalDate
                                                        ,PunishmentMemo 
                                                        ,PunishmentSource,ArName
                                                        ,UserCreated,DateCreated
                                                    )values (
                                                         @EmploGID,@PunishmentID,@PunishmentEmploSeq,@PunishmentRequestID
                                                        ,@PunishmentDate,@PunishmentAmount,@PunishmentApprovalDate
                                                        ,@PunishmentMemo 
                                                        ,@PunishmentSource,@ArName
                                                        ,@UserCreated,@DateCreated
                                                    )"

                    Dim cmdInstEmploPunishment As New SqlClient.SqlCommand(sqlInstEmploPunishment, Conn)

                    cmdInstEmploPunishment.Parameters.Add("@EmploGID", SqlDbType.Int).Value = dg("EmploGID", i).Value
                    cmdInstEmploPunishment.Parameters.Add("@ArName", SqlDbType.NVarChar).Value = dg("ArName", i).Value

                    cmdInstEmploPunishment.Parameters.Add("@PunishmentID", SqlDbType.Int).Value = maxid.Text
                    cmdInstEmploPunishment.Parameters.Add("@PunishmentEmploSeq", SqlDbType.Int).Value = maxSeq.Text

                    ' The source label here is a different fixed value from the one the other
                    ' three passes write.
                    cmdInstEmploPunishment.Parameters.Add("@PunishmentSource", SqlDbType.NVarChar).Value = "يدوي"

                    cmdInstEmploPunishment.Parameters.Add("@PunishmentRequestID", SqlDbType.Int).Value = "0"

                    If Not IsDate(dg("GDate", i).Value) Then
                        cmdInstEmploPunishment.Parameters.Add("@PunishmentDate", SqlDbType.Date).Value = DBNull.Value
                    Else
                        cmdInstEmploPunishment.Parameters.Add("@PunishmentDate", SqlDbType.Date).Value = dg("GDate", i).Value
                    End If

                    cmdInstEmploPunishment.Parameters.Add("@PunishmentAmount", SqlDbType.Decimal).Value = dg("PunishmentAmount", i).Value

                    If Not IsDate(dg("GDate", i).Value) Then
                        cmdInstEmploPunishment.Parameters.Add("@PunishmentApprovalDate", SqlDbType.Date).Value = DBNull.Value
                    Else
                        cmdInstEmploPunishment.Parameters.Add("@PunishmentApprovalDate", SqlDbType.Date).Value = dg("GDate", i).Value
                    End If

                    cmdInstEmploPunishment.Parameters.Add("@PunishmentMemo", SqlDbType.NVarChar).Value = dg("Gmemo", i).Value

                    cmdInstEmploPunishment.Parameters.Add("@UserCreated", SqlDbType.NVarChar).Value = My.Settings.user_in
                    cmdInstEmploPunishment.Parameters.Add("@DateCreated", SqlDbType.DateTime).Value = Date.Now

                    Conn.Open()
                    If cmdInstEmploPunishment.ExecuteNonQuery Then

                        Conn.Close()
                    End If
                    Conn.Close()

                End If

            Next
        Catch ex As Exception
            Conn.Close()
            msgbox_f0(ex.Message)
        End Try


    End Sub
    Private Sub ReportOnStartPrint(ByVal sender As Object, ByVal e As DevExpress.XtraPrinting.PrintDocumentEventArgs)
        ' Sets the number of copies on the print document from c_print as printing starts.
        e.PrintDocument.PrinterSettings.Copies = c_print
    End Sub
    Sub maxid_EmploGovSpendingMain()
        Try

            Dim sql As String
            sql = "SELECT max(CONVERT(INT, GovSpendingID)) as GovSpendingID FROM EmploGovSpendingMain "
            Dim cmd As New SqlCommand(sql, Conn)
            Dim rd As SqlDataReader
            Conn.Open()
            rd = cmd.ExecuteReader
            rd.Read()
            rd.Close()
            Conn.Close()

        Catch ex As Exception
            Conn.Close()

        End Try
    End Sub
    Private Sub f_sale_KeyDown(sender As Object, e As KeyEventArgs) Handles MyBase.KeyDown
        ' Form-level shortcuts: F9 saves through Button4, Escape closes the lookup popup, and F2
        ' opens the employee picker through But7.
        If e.KeyCode = Keys.F9 Then
            Button4.PerformClick()
        End If
        If e.KeyCode = Keys.Escape Then
            Emplo_in.Close()
        End If
        If e.KeyCode = Keys.F2 Then
            But7.PerformClick()
        End If
    End Sub
    Private Sub k_n_nom_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles ArNameS.KeyDown
        ' Down arrow with text in the name box moves into the popup's list and opens the picker.
        ' On Error Resume Next lets the steps continue when the list is empty and Items(0) does
        ' not exist.
        If e.KeyCode = Keys.Down Then

            If ArNameS.Text.Length > 0 Then
                On Error Resume Next
                Emplo_in.Focus()
                Emplo_in.ListView1.Items(0).Selected = True
                Emplo_in.ListView1.Items(0).Focused = True
                But7.PerformClick()
            End If

        End If
    End Sub

    Private Sub But7_Click(sender As Object, e As EventArgs) Handles But7.Click

        ' Opens the lookup as a modal dialog, refreshed with the typed text, and preselects its
        ' first item so it can be accepted at once. On OK, the selected item gives the GID from
        ' sub-item 1 and the name from sub-item 2, which fill EmploGIDS and ArNameS; with nothing
        ' selected both stay unchanged. On Error Resume Next carries on past any failing step.
        On Error Resume Next
        Emplo_in.Left = ArNameS.Left + ArNameS.Width - Emplo_in.Width
        Emplo_in.Top = (ArNameS.Top + 3 * ArNameS.Height) + 5
        Emplo_in.s1.Text = ArNameS.Text
        Emplo_in.f.Text = "BulkInput"
        Emplo_in.fill_all_kinds()
        Emplo_in.Focus()
        Emplo_in.ListView1.Items(0).Selected = True
        Emplo_in.ListView1.Items(0).Focused = True
        If Emplo_in.ShowDialog() = DialogResult.OK Then
            If Emplo_in.ListView1.SelectedItems.Count > 0 Then
                Emplo_in.oto.Text = Emplo_in.ListView1.SelectedItems(0).Text
                Emplo_in.GID.Text = Emplo_in.ListView1.SelectedItems(0).SubItems(1).Text
                ArNameS.Text = Emplo_in.ListView1.SelectedItems(0).SubItems(2).Text
                EmploGIDS.Text = Emplo_in.GID.Text

            End If
        End If


    End Sub
    Private Sub dg_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles dg.CellFormatting

        ' Sets the alternating row colors; the handler runs for each formatted cell and assigns
        ' the same two values every time.
        With dg
            .RowsDefaultCellStyle.BackColor = Color.Gainsboro
            .AlternatingRowsDefaultCellStyle.BackColor = Color.GhostWhite

        End With

    End Sub
    Private Sub countt_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles OvertimeHoursS.KeyPress
        ' Only digits, backspace and the dot reach the overtime box; every other key is dropped by
        ' setting Handled.
        If Not IsNumeric(e.KeyChar) AndAlso e.KeyChar <> ControlChars.Back AndAlso e.KeyChar <> "." Then
            e.Handled = True
        End If
    End Sub
    Private Sub sale_p_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles AbsenceDaysS.KeyPress
        ' Applies the same digit, backspace and dot filter to the absence-days box.
        If Not IsNumeric(e.KeyChar) AndAlso e.KeyChar <> ControlChars.Back AndAlso e.KeyChar <> "." Then
            e.Handled = True
        End If
    End Sub

    Private Sub ArNameS_Leave(sender As Object, e As EventArgs) Handles ArNameS.Leave
        ' Leaving the name box resolves the typed name to a GID and clears EmploGIDS when no
        ' employee matches, which blocks adding a row.
        leave_code()
    End Sub

    Private Sub dg_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles dg.CellContentClick
        ' ColumnIndex -1 is the row header, which has no column name to test.
        If e.ColumnIndex = -1 Then
            Exit Sub
        End If

        ' A click in the Dell column asks for confirmation, then deletes the current row and
        ' renumbers the rest.
        If dg.Columns(e.ColumnIndex).Name = "Dell" Then
            msgbox_30("هل أنت متأكد   ")
            If msgbox_3.DialogResult = DialogResult.Yes Then
                dg.Rows.RemoveAt(dg.CurrentRow.Index)
                sum_all_invoice()
                dg.ClearSelection()
            End If
        End If

    End Sub
    Private Sub dg_CellPainting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellPaintingEventArgs) Handles dg.CellPainting
        ' Column 12 is matched by position, while dg_CellContentClick matches the delete column by
        ' the name Dell, so both must refer to the same column. Header cells, with RowIndex -1,
        ' keep their default painting.
        If e.ColumnIndex = 12 Then

            If e.RowIndex >= 0 Then
                ' The cell's normal content is painted first, then the delete icon is drawn 9
                ' pixels in and 3 down. Handled keeps the grid from painting over the icon.
                e.Paint(e.CellBounds,
            DataGridViewPaintParts.All)

                Dim icon_bitmap As Bitmap
                icon_bitmap = My.Resources.delete


                e.Graphics.DrawImage(icon_bitmap, e.CellBounds.Left + 9, e.CellBounds.Top + 3, icon_bitmap.Width, icon_bitmap.Height)
                icon_bitmap.Dispose()
                e.Handled = True

            End If
        End If

    End Sub

    Private Sub Button13_Click(sender As Object, e As EventArgs) Handles Button13.Click
        ' Clears the year, so no row can be added until a year is chosen again.
        S_Year.Text = ""
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' Clears both month name and ID; the empty ID blocks adding a row.
        S_MonthName.Text = ""
        S_MonthID.Text = ""

    End Sub

    Private Sub S_MonthName_SelectedIndexChanged(sender As Object, e As EventArgs) Handles S_MonthName.SelectedIndexChanged

        S_MonthID.Text = ""
        On Error Resume Next
        ' If the lookup fails, S_MonthID stays empty, so adding a row is refused.
        S_MonthID.Text = DLookup("PropMonthID", "propMonthes", "PropMonthName='" & Replace(S_MonthName.Text, "'", "''") & "'")
    End Sub

    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click

        ' An empty EmploGIDS means no employee was resolved, either by the picker or by
        ' leave_code.
        If EmploGIDS.Text.Length = 0 Then
            msgbox_f0("  يرجى اختيار موظف من قائمة الموظفين  الضغط من لوحة المفاتيح على سهم لأسفل أو علامة المنظار على الشاشة")
            ArNameS.Focus()
            Exit Sub
        End If

        ' S_Day is checked here too, although the message names only year and month.
        If String.IsNullOrEmpty(S_Year.Text) Or String.IsNullOrEmpty(S_MonthID.Text) Or String.IsNullOrEmpty(S_Day.Text) Then
            msgbox_f0("يجب تسجيل السنة والشهر  ")
            Exit Sub
        End If

        ' A day of 0, above 30 or past the month's end becomes 1, so day 31 is also replaced by 1.
        If CInt(S_Day.Text) = 0 Or CInt(S_Day.Text) > 30 Or CInt(S_Day.Text) > Date.DaysInMonth(CInt(S_Year.Text), CInt(S_MonthID.Text)) Then

            ' Day 29 in a February of 28 days lands here and becomes 1.
            S_Day.Text = 1

        End If
        With dg

            ' Each new row goes at the end, so every cell is set through index Rows.Count - 1, and
            ' S starts as the new row count.
            .Rows.Add()
            .Rows(.Rows.Count - 1).Cells("S").Value = dg.RowCount
            .Rows(.Rows.Count - 1).Cells("EmploGID").Value = EmploGIDS.Text
            .Rows(.Rows.Count - 1).Cells("ArName").Value = ArNameS.Text
            .Rows(.Rows.Count - 1).Cells("PayrollYear").Value = S_Year.Text
            .Rows(.Rows.Count - 1).Cells("PayrollMonthNum").Value = S_MonthID.Text
            .Rows(.Rows.Count - 1).Cells("PayrollMonthName").Value = S_MonthName.Text
            ' The date is built from year, month and day, then stored as
            ' dd/MM/yyyy text. For example, day 5 and month 3 give 05/03 followed by the year.
            .Rows(.Rows.Count - 1).Cells("GDate").Value = Format(New Date(CInt(S_Year.Text), CInt(S_MonthID.Text), CInt(S_Day.Text)), "dd/MM/yyyy")

            ' Amounts stay as typed text. The save passes test them with Val, so a zero or empty
            ' amount writes nothing to that table.
            .Rows(.Rows.Count - 1).Cells("AbsenceDay").Value = AbsenceDaysS.Text
            .Rows(.Rows.Count - 1).Cells("OvertimeHours").Value = OvertimeHoursS.Text

            .Rows(.Rows.Count - 1).Cells("RewardAmount").Value = RewardAmountS.Text
            .Rows(.Rows.Count - 1).Cells("RewardAmount").Value = RewardAmountS.Text
            .Rows(.Rows.Count - 1).Cells("PunishmentAmount").Value = PunishmentAmountS.Text
            .Rows(.Rows.Count - 1).Cells("Gmemo").Value = GmemoS.Text

        End With


        ' After the row is added, the inputs reset, the popup closes and the grid is renumbered.
        Me.cleartxt()
        sum_all_invoice()
        Emplo_in.Close()
        Emplo_in.Close()
        dg.ClearSelection()
        For i = 0 To dg.RowCount - 1
            dg.Rows(i).Cells("S").Value = i + 1
        Next
    End Sub
    Private Sub S_Day_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles S_Day.KeyPress
        ' The day box accepts digits, backspace and the dot, the same filter as the overtime and
        ' absence boxes.
        If Not IsNumeric(e.KeyChar) AndAlso e.KeyChar <> ControlChars.Back AndAlso e.KeyChar <> "." Then
            e.Handled = True
        End If
    End Sub

End Class
