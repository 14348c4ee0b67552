' Handles the approval stage of an HR request form: it records one approver's decision, shows the
' approval chain, copies approved punishment data into the employee's record, lists the management
' positions above the employee, and prints the request. Button3_Click writes the decision to
' RequestAproves, then calls InsertInEmploFile and mail_to_next, and refreshes the RequestControl
' grid. fill_steps and CreateXRTable read the same RequestAproves rows for one RequestID.
' fill_steps turns them into a step bar, and CreateXRTable turns them into a table in the printed
' report's footer. All methods share the form-level Conn and open and close it around their own
' commands, so a caller must leave Conn closed before calling a method that opens it.
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraReports.UI

Partial Public Class Request
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Saves the current approver's decision on one RequestAproves row, identified by Aprove_otoS.
    ''' Only codes 2, 3 and 4 are accepted. Each code is stored both as its number and as an Arabic
    ''' label meaning accept, reject or hold.
    ''' </summary>
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Dim strselect As String
        Dim cmd As SqlCommand
        Dim strAproveCaseIN As String
        ' An empty selection and a code outside 2–4 each get their own message and return before
        ' any database work.
        If (String.IsNullOrEmpty(AproveCaseINText.Text)) Then
            msgbox_f0("يجب اختيار إجراء ")
            Return
        End If

        ' This outer test guarantees that the Select below assigns strAproveCaseIN before it is
        ' used in the parameters.
        If (AproveCaseINText.Text = "2" Or
            AproveCaseINText.Text = "3" Or
            AproveCaseINText.Text = "4"
           ) Then
            Select Case AproveCaseINText.Text
                Case "2"
                    strAproveCaseIN = "قبول"
                Case "3"
                    strAproveCaseIN = "رفض"
                Case "4"
                    strAproveCaseIN = "تعليق"
            End Select

            strselect = "UPDATE RequestAproves SET AproveCaseID=@AproveCaseID
                                                ,AproveCase=@AproveCase
                                                ,AproveDate=@AproveDate
                                                ,AproveGID=@AproveGID
                                                ,AproveArName=@AproveArName
                                                ,AproveSe=@AproveSe
                                                ,AproveSeDateTime=@AproveSeDateTime
                                                ,AproveMemo=@AproveMemo
                                                 WHERE Aprove_oto=@Aprove_oto "
            cmd = New SqlCommand(strselect, Conn)

            ' The Int parameters take text from the form, and the text is converted to a number
            ' when the command runs. A non-numeric Aprove_otoS or AproveCaseINText therefore fails
            ' at ExecuteNonQuery, not here.
            cmd.Parameters.Add("@Aprove_oto", SqlDbType.Int).Value = Aprove_otoS.Text
            cmd.Parameters.Add("@AproveDate", SqlDbType.Date).Value = ServerDate
            cmd.Parameters.Add("@AproveCaseID", SqlDbType.Int).Value = AproveCaseINText.Text
            cmd.Parameters.Add("@AproveCase", SqlDbType.NVarChar).Value = strAproveCaseIN
            cmd.Parameters.Add("@AproveGID", SqlDbType.Int).Value = U_UserID
            cmd.Parameters.Add("@AproveArName", SqlDbType.NVarChar).Value = U_UserName
            ' AproveSe is set True together with the server date and time, which marks this step
            ' as acted on. fill_steps reads AproveSe for code 9 rows.
            cmd.Parameters.Add("@AproveSe", SqlDbType.Bit).Value = True
            cmd.Parameters.Add("@AproveSeDateTime", SqlDbType.DateTime).Value = ServerDateTime
            cmd.Parameters.Add("@AproveMemo", SqlDbType.NVarChar).Value = AproveMemoIN.Text
            Conn.Open()

            Try
                ' The follow-up work runs only when the update matched a row. Conn is closed first
                ' because InsertInEmploFile opens the same connection again, and opening an
                ' already open SqlConnection throws.
                If (cmd.ExecuteNonQuery() <> 0) Then
                    Conn.Close()
                    InsertInEmploFile()
                    mail_to_next()
                    ' Close() does not stop this method, so the RequestControl refresh below still
                    ' runs after the form closes.
                    Close()
                End If
            Finally
                Conn.Close()
            End Try
            ' The grid is reloaded and its row count shown whether or not the update changed a
            ' row.
            RequestControl.fill_gor_in()
            RequestControl.coo.Text = RequestControl.dg.RowCount
            RequestControl.dg.ClearSelection()


        Else
            msgbox_f0("..يجب اختيار إجراء ")
            Return
        End If

    End Sub
    ''' <summary>
    ''' Rebuilds StepBar1 with one item per approval row of this request, in AproveOrder order. The
    ''' selected index is left on the last row whose code is 2, 3 or 4.
    ''' </summary>
    Public Sub fill_steps()

        ' SelectedItemIndex starts at -1, so a request with no decided step shows no selection.
        StepBar1.Items.Clear()
        StepBar1.SelectedItemIndex = -1

        Conn.Open()
        Dim strSqlStatement As String

        strSqlStatement = String.Empty

        strSqlStatement = "Select * from RequestAproves WHERE  RequestID=@RequestID order by AproveOrder"

        Dim SqlCmd As New SqlCommand(strSqlStatement, Conn)
        SqlCmd.Parameters.AddWithValue("@RequestID", RequestID.Text)

        Dim SdtAdapter As New SqlDataAdapter(SqlCmd)
        Dim dSet As New DataSet
        dSet.Clear()
        ' SqlDataAdapter.Fill works on an open connection too, which is why the explicit Conn.Open
        ' above is kept balanced by Conn.Close at the end.
        SdtAdapter.Fill(dSet, "Table1")
        Dim nRow As Integer = 0
        Dim Ccount As Integer = dSet.Tables(0).Rows.Count - 1
        nRow = 0

        Do While nRow <= Ccount
            Dim tmpItem As New StepProgressBarItem(dSet.Tables(0).Rows(nRow)("AproveOrder").ToString())
            tmpItem.ContentBlock1.Caption = dSet.Tables(0).Rows(nRow)("AprovePositionName").ToString()
            tmpItem.ContentBlock1.Description = dSet.Tables(0).Rows(nRow)("AproveCase").ToString()
            ' When AproveDate is a date, only its short date is shown. A DBNull date gives an
            ' empty string, which IsDate rejects, so the caption becomes empty.
            If IsDate(dSet.Tables(0).Rows(nRow)("AproveDate").ToString()) = True Then
                tmpItem.ContentBlock2.Caption = dSet.Tables(0).Rows(nRow)("AproveDate").ToShortDateString()
            Else
                tmpItem.ContentBlock2.Caption = dSet.Tables(0).Rows(nRow)("AproveDate").ToString()
            End If


            tmpItem.ContentBlock2.Description = dSet.Tables(0).Rows(nRow)("AproveArName").ToString()
            ' The item is added before it is styled. The styling below still applies because
            ' tmpItem refers to the same object that the bar now holds.
            StepBar1.Items.Add(tmpItem)
            ' A code 9 row that is not yet acted on (AproveSe False) is drawn in red. The
            ' indicator width set here belongs to the whole bar, so it widens every item.
            If dSet.Tables(0).Rows(nRow)("AproveCaseID").ToString() = 9 And dSet.Tables(0).Rows(nRow)("AproveSe").ToString() = "False" Then
                tmpItem.Options.Indicator.InactiveStateDrawMode = IndicatorDrawMode.Image
                tmpItem.Appearance.ActiveIndicatorColor = Color.Red
                StepBar1.ItemOptions.Indicator.Width = 40
            ElseIf dSet.Tables(0).Rows(nRow)("AproveCaseID").ToString() = 9 And dSet.Tables(0).Rows(nRow)("AproveSe").ToString() = "True" Then
                nRow = nRow
            ElseIf dSet.Tables(0).Rows(nRow)("AproveCaseID").ToString() = "2" Then

                ' Codes 2, 3 and 4 get green, red and goldenrod, each with its own image from
                ' SvgImageCollection1. Each of these also moves the selection to this row, so
                ' later rows win. For example, codes 2, 2, 9 in orders 1, 2, 3 leave index 1
                ' selected.
                tmpItem.Appearance.ActiveIndicatorColor = Color.Green
                tmpItem.Options.Indicator.ActiveStateImageOptions.SvgImage = SvgImageCollection1(0)
                StepBar1.SelectedItemIndex = nRow
            ElseIf dSet.Tables(0).Rows(nRow)("AproveCaseID").ToString() = "3" Then
                tmpItem.Appearance.ActiveIndicatorColor = Color.Red
                tmpItem.Options.Indicator.ActiveStateImageOptions.SvgImage = SvgImageCollection1(1)
                StepBar1.SelectedItemIndex = nRow
            ElseIf dSet.Tables(0).Rows(nRow)("AproveCaseID").ToString() = "4" Then
                tmpItem.Appearance.ActiveIndicatorColor = Color.Goldenrod
                tmpItem.Options.Indicator.ActiveStateImageOptions.SvgImage = SvgImageCollection1(7)
                StepBar1.SelectedItemIndex = nRow
            End If


            nRow = nRow + 1
        Loop

        Conn.Close()

    End Sub

    ''' <summary>
    ''' Copies an approved request into the employee's own table, but only when MoveAfterLastAprove
    ''' is checked. The target is named by RequestLinkTable in PropRequest for this request type.
    ''' Only the EmploPunishment case has code; every other listed name does nothing.
    ''' </summary>
    Public Sub InsertInEmploFile()
        If (MoveAfterLastAprove.Checked = True) Then
            Dim strse_n As String
            strse_n = DLookup("RequestLinkTable", "PropRequest", "RequestID='" & SqlLiteral(RequestTypeID.Text) & "'")
            MsgBox(NZ(DLookup("PunishmentRequestID", "EmploPunishment", "PunishmentRequestID='" & SqlLiteral(RequestID.Text) & "'")))
            Select Case strse_n
                Case "EmploPunishment"
                    ' NZ turns a missing lookup into 0. So 0 means no punishment row exists for
                    ' this request yet, and one is inserted; otherwise the existing row, keyed by
                    ' PunishmentRequestID, is updated.
                    If NZ(DLookup("PunishmentRequestID", "EmploPunishment", "PunishmentRequestID='" & SqlLiteral(RequestID.Text) & "'")) = 0 Then
                        ' maxid_PunishmentID is called before MaxTblID.Text is read for the new
                        ' PunishmentID, so this order must be kept.
                        maxid_PunishmentID()
                        Dim strinsert As String
                        strinsert = "INSERT INTO EmploPunishment (EmploGID,PunishmentID,PunishmentEmploSeq,PunishmentRequestID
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

                        Dim cmd As New SqlCommand(strinsert, Conn)
                        cmd.Parameters.Add("@EmploGID", SqlDbType.Int).Value = RequestEmploGID.Text
                        cmd.Parameters.Add("@PunishmentID", SqlDbType.Int).Value = MaxTblID.Text
                        cmd.Parameters.Add("@PunishmentEmploSeq", SqlDbType.Int).Value = 0
                        cmd.Parameters.Add("@PunishmentSource", SqlDbType.NVarChar).Value = "طلب"
                        cmd.Parameters.Add("@PunishmentRequestID", SqlDbType.Int).Value = RequestID.Text
                        ' A date field that does not parse is stored as NULL instead of failing
                        ' the insert. The update branch does the same.
                        If IsDate(SanctionsDate.Text) = False Then
                            cmd.Parameters.Add("@PunishmentDate", SqlDbType.Date).Value = DBNull.Value
                        Else
                            cmd.Parameters.Add("@PunishmentDate", SqlDbType.Date).Value = SanctionsDate.Text
                        End If
                        cmd.Parameters.Add("@PunishmentAmount", SqlDbType.Decimal).Value = SanctionsAmount.Text
                        If IsDate(SanctionsCutDate.Text) = False Then
                            cmd.Parameters.Add("@PunishmentApprovalDate", SqlDbType.Date).Value = DBNull.Value
                        Else
                            cmd.Parameters.Add("@PunishmentApprovalDate", SqlDbType.Date).Value = SanctionsCutDate.Text
                        End If
                        cmd.Parameters.Add("@PunishmentMemo", SqlDbType.NVarChar).Value = SanctionsName.Text
                        cmd.Parameters.Add("@ArName", SqlDbType.NVarChar).Value = RequestEmploArName.Text
                        cmd.Parameters.Add("@UserCreated", SqlDbType.NVarChar).Value = My.Settings.user_in
                        cmd.Parameters.Add("@DateCreated", SqlDbType.DateTime).Value = DateTime.Now()

                        Conn.Open()
                        Try
                            If (cmd.ExecuteNonQuery() <> 0) Then
                                msgbox_save2n("تم حفظة نسخة في ملف الموظف ")
                                Conn.Close()
                            End If
                        Finally
                            Conn.Close()
                        End Try
                    Else
                        Dim UpdateStr As String
                        UpdateStr = "UPDATE EmploPunishment SET EmploGID=@EmploGID
                                                ,PunishmentDate=@PunishmentDate,PunishmentAmount=@PunishmentAmount
                                                ,PunishmentApprovalDate=@PunishmentApprovalDate,PunishmentMemo=@PunishmentMemo,ArName=@ArName
                                                ,UserModified=@UserModified,DateModified=@DateModified     
                                                 WHERE PunishmentRequestID=@PunishmentRequestID "

                        Dim updateCmd As New SqlCommand(UpdateStr, Conn)

                        updateCmd.Parameters.Add("@PunishmentRequestID", SqlDbType.Int).Value = RequestID.Text
                        If IsDate(SanctionsDate.Text) = False Then
                            updateCmd.Parameters.Add("@PunishmentDate", SqlDbType.Date).Value = DBNull.Value
                        Else
                            updateCmd.Parameters.Add("@PunishmentDate", SqlDbType.Date).Value = SanctionsDate.Text
                        End If
                        updateCmd.Parameters.Add("@PunishmentAmount", SqlDbType.Decimal).Value = SanctionsAmount.Text
                        If IsDate(SanctionsCutDate.Text) = False Then
                            updateCmd.Parameters.Add("@PunishmentApprovalDate", SqlDbType.Date).Value = DBNull.Value
                        Else
                            updateCmd.Parameters.Add("@PunishmentApprovalDate", SqlDbType.Date).Value = SanctionsCutDate.Text
                        End If
                        updateCmd.Parameters.Add("@PunishmentMemo", SqlDbType.NVarChar).Value = SanctionsName.Text
                        updateCmd.Parameters.Add("@ArName", SqlDbType.NVarChar).Value = RequestEmploArName.Text
                        updateCmd.Parameters.Add("@EmploGID", SqlDbType.Int).Value = RequestEmploGID.Text
                        updateCmd.Parameters.Add("@UserModified", SqlDbType.NVarChar).Value = My.Settings.user_in
                        updateCmd.Parameters.Add("@DateModified", SqlDbType.DateTime).Value = DateTime.Now()

                        Conn.Open()
                        If (updateCmd.ExecuteNonQuery() <> 0) Then
                            msgbox_save2n("تم تحديث ملف الموظف ")
                            Conn.Close()
                        End If
                        Conn.Close()
                        ' The update branch closes the form itself. The insert branch leaves that
                        ' to the caller.
                        Close()
                    End If


                Case "EmploEndCycle"

                Case "EmploVacations"

                Case "EmploReward"

                Case "EmploPaymentHousing"

                Case "EmploLoans"

                Case "EmploContracts"

                Case "EmploAbsence"


            End Select


        End If
    End Sub

    ''' <summary>
    ''' Doubles single quotes so text can sit inside the quoted criteria passed to DLookup. For
    ''' example, O'Neil becomes O''Neil. Nothing becomes an empty string.
    ''' </summary>
    Private Shared Function SqlLiteral(value As String) As String
        If value Is Nothing Then Return String.Empty
        Return value.Replace("'", "''")
    End Function

    Private Sub Button7_Click(sender As Object, e As EventArgs)
        fill_all_tree()
    End Sub
    ''' <summary>
    ''' Walks up the management chain from the employee's position and lists each higher position in
    ''' LoopL. Each listed position shows its sequence number, ID, name and next-up ID, plus three
    ''' False flags.
    ''' </summary>
    Public Sub fill_all_tree()
        Dim PositionIDN, PositionPerIDN As Integer
        Dim PositionNameN As String
        Dim ViewsYN, EditYN, SetYN As Boolean
        PositionIDN = NZ(DLookup("PositionID", "EmploMain", "GID='" & SqlLiteral(RequestEmploGID.Text) & "'"))
        ' PositionPerID is read as the next position up. The walk starts from it, so the
        ' employee's own position is not listed.
        PositionPerIDN = NZ(DLookup("PositionPerID", "PropStructure", "PositionID='" & PositionIDN & "'"))
        ' Position 0 means EmploMain has no position for this employee, so no approval path can be
        ' built.
        If PositionIDN = 0 Then
            msgbox_f0("هذا الموظف لم يتم ربطه بالهيكل الإداري ولذلك لا يمكن عمل طلب له لعدم معرفة المسار الخاص به في الاعتمادات")
            Exit Sub
        End If
        Dim countposition As Integer
        ' The loop runs at most as many times as PropStructure has rows, which bounds the walk
        ' even if the chain loops back on itself.
        countposition = DcountAll("PositionID", "PropStructure")

        LoopL.Items.Clear()
        For x = 0 To countposition - 1
            ViewsYN = False : EditYN = False : SetYN = False
            ' Each pass reads the row whose PositionID equals the current next-up ID, then moves
            ' to that row's PositionPerID. For example, with 12→5→1→0, the passes list 5 and then
            ' 1. After that, every lookup yields 0, and those rows are skipped below.
            PositionIDN = NZ(DLookup("PositionID", "PropStructure", "PositionID='" & PositionPerIDN & "'"))
            PositionNameN = NZ(DLookup("PositionName", "PropStructure", "PositionID='" & PositionPerIDN & "'"))
            PositionPerIDN = NZ(DLookup("PositionPerID", "PropStructure", "PositionID='" & PositionPerIDN & "'"))
            Dim chItems() As String = New String() {x + 1, PositionIDN, PositionNameN, PositionPerIDN, ViewsYN, EditYN, SetYN, Nothing}
            Dim myListItem As New ListViewItem(chItems)
            If PositionIDN = 0 Then
            Else
                LoopL.Items.Add(myListItem)
            End If

            LoopL.EndUpdate()
        Next

    End Sub

    Private Sub Button8_Click(sender As Object, e As EventArgs)

    End Sub

    ''' <summary>
    ''' CheckedChanged fires on both check and uncheck, so the guard prints only when the button
    ''' becomes checked.
    ''' </summary>
    Private Sub RadioButton3_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton3.CheckedChanged
        If Not RadioButton3.Checked Then Return
        ' A request type whose text contains the Arabic word for punishment uses the punishment
        ' layout; all others use the normal one. Setting ReportViewChek first makes the report
        ' open in preview after export.
        If RequestType.Text.Contains("جزاء") Then
            ReportViewChek = True
            print_reqestJaz()
        Else
            ReportViewChek = True
            print_reqestNormal()
        End If

    End Sub
    ''' <summary>
    ''' Builds a one-row table with one cell per approval step, excluding AproveOrder 0, in
    ''' descending order. Each cell shows the position name and the decision on two lines. With no
    ''' matching rows, the row has no cells.
    ''' </summary>
    Public Function CreateXRTable() As XRTable
        Dim strSqlStatement As String

        strSqlStatement = String.Empty

        strSqlStatement = "Select * from RequestAproves WHERE  RequestID=@RequestID and AproveOrder <> 0 Order by AproveOrder Desc"

        Dim SqlCmd As New SqlCommand(strSqlStatement, Conn)
        ' Conn is not opened here; Fill opens and closes a closed connection by itself.
        SqlCmd.Parameters.AddWithValue("@RequestID", RequestID.Text)

        Dim SdtAdapter As New SqlDataAdapter(SqlCmd)
        Dim dSet As New DataSet
        dSet.Clear()
        SdtAdapter.Fill(dSet, "Table1")
        Dim nRow As Integer = 0
        Dim Ccount As Integer = dSet.Tables(0).Rows.Count



        Dim table As New XRTable()
        table.Size = New Size(650, 100)
        table.BeginInit()
        table.BorderWidth = 0.5
        table.Borders = BorderSide.Top
        ' Create header row.
        Dim headerRow As New XRTableRow()

        Dim cell As XRTableCell
        Ccount = dSet.Tables(0).Rows.Count - 1
        nRow = 0

        Do While nRow <= Ccount

            cell = New XRTableCell


            cell.Text = dSet.Tables(0).Rows(nRow)("AprovePositionName").ToString & Chr(13) & Chr(10) & dSet.Tables(0).Rows(nRow)("AproveCase").ToString
            cell.TextAlignment = TextAlignment.TopCenter
            cell.Font = New Font("Tahoma", 10, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
            cell.Multiline = True

            headerRow.Cells.Add(cell)

            nRow = nRow + 1
        Loop
        table.Rows.Add(headerRow)
        table.EndInit()

        Return table
    End Function
    ''' <summary>
    ''' Builds the punishment request report. It adds the approvals table to the footer, binds the
    ''' RequestMain fields for this request, always exports a PDF, and shows a preview only when
    ''' ReportViewChek is True.
    ''' </summary>
    Public Sub print_reqestJaz()



        Dim report As New PrintReqestJaz()
        Dim XTable As XRTable
        XTable = CreateXRTable()
        ' CreateXRTable runs its own query on Conn, so it must run while Conn is closed or open,
        ' never half-way through another command.
        report.ReportFooter.Controls.Add(XTable)

        Dim strsqln As String = ""


        Dim datasets As New DataSet
        strsqln = "SELECT * FROM RequestMain "

        strsqln = strsqln + " WHERE RequestID =@RequestID"
        strsqln = strsqln + " Order By oto"
        Dim dataAdapter As New SqlDataAdapter(strsqln, Conn)
        dataAdapter.SelectCommand.Parameters.AddWithValue("@RequestID", RequestID.Text)

        datasets.Clear()
        dataAdapter.Fill(datasets, "Print_in")
        report.DataAdapter = dataAdapter
        report.DataMember = "Print_in"
        report.DataSource = datasets

        report.GroupLogo.Image = DLookup2streem("GroupLogo", "Prop")
        report.GroupArName.Text = G_GroupArName
        report.GroupEnName.Text = G_GroupEnName
        report.GroupAdress.Text = G_GroupAdress
        Dim dateBinding As XRBinding
        dateBinding = New XRBinding("Text", datasets, "Print_in.RequestID")
        report.RequestID.DataBindings.Add(dateBinding)

        Dim isDateBinding As XRBinding
        ' The slashes are quoted, so they print as literal slashes whatever the culture's date
        ' separator is. For example, 2024-03-07 prints as 07/03/2024.
        isDateBinding = New XRBinding("Text", datasets, "Print_in.RequestDate", "{0:dd'/'MM'/'yyyy}")
        report.RequestDate.DataBindings.Add(isDateBinding)

        Dim RequestEmploGIDBinding As XRBinding
        RequestEmploGIDBinding = New XRBinding("Text", datasets, "Print_in.RequestEmploGID")
        report.RequestEmploGID.DataBindings.Add(RequestEmploGIDBinding)
        Dim RequestEmploArNameBinding As XRBinding
        RequestEmploArNameBinding = New XRBinding("Text", datasets, "Print_in.RequestEmploArName")
        report.RequestEmploArName.DataBindings.Add(RequestEmploArNameBinding)
        Dim SanctionsDateBinding As XRBinding

        SanctionsDateBinding = New XRBinding("Text", datasets, "Print_in.SanctionsDate", "{0:dd'/'MM'/'yyyy}")
        report.SanctionsDate.DataBindings.Add(SanctionsDateBinding)
        Dim SanctionsTypeBinding As XRBinding
        SanctionsTypeBinding = New XRBinding("Text", datasets, "Print_in.SanctionsType")
        report.SanctionsType.DataBindings.Add(SanctionsTypeBinding)
        Dim SanctionsNameBinding As XRBinding
        SanctionsNameBinding = New XRBinding("Text", datasets, "Print_in.SanctionsName")
        report.SanctionsName.DataBindings.Add(SanctionsNameBinding)
        Dim SanctionsRepetBinding As XRBinding
        SanctionsRepetBinding = New XRBinding("Text", datasets, "Print_in.SanctionsRepet")
        report.SanctionsRepet.DataBindings.Add(SanctionsRepetBinding)
        Dim SanctionsActionBinding As XRBinding
        SanctionsActionBinding = New XRBinding("Text", datasets, "Print_in.SanctionsAction")
        report.SanctionsAction.DataBindings.Add(SanctionsActionBinding)
        Dim SanctionsAmountBinding As XRBinding
        ' The n0 format drops decimals and adds group separators. For example, 1500.75 prints as
        ' 1,501 in a culture that uses commas.
        SanctionsAmountBinding = New XRBinding("Text", datasets, "Print_in.SanctionsAmount", "{0:n0}")
        report.SanctionsAmount.DataBindings.Add(SanctionsAmountBinding)
        Dim SanctionsCutDateBinding As XRBinding
        SanctionsCutDateBinding = New XRBinding("Text", datasets, "Print_in.SanctionsCutDate")
        report.SanctionsCutDate.DataBindings.Add(SanctionsCutDateBinding)

        ' The file name is built from the request ID. For example, RequestID 57 is written to
        ' mail\Request57.pdf under My Documents, and an earlier file with that name is overwritten
        ' by the export.
        Dim filePath = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\mail\Request" & RequestID.Text & ".pdf"
        Dim options = report.ExportOptions.Pdf
        ' The PDF is written as PDF/A-3a.
        options.PdfACompatibility = DevExpress.XtraPrinting.PdfACompatibility.PdfA3a

        report.ExportToPdf(filePath, options)

        If ReportViewChek = True Then
            report.ShowPreview()
        End If
    End Sub

End Class
