' Lists the payroll rows of EmploPayroll that are not yet approved in a ListView, lets the user
' delete one selected row, and approves every listed row at once. Approval also writes a loan
' repayment entry into EmploLoans for each row whose update changed a record. Selecting a list
' item copies its key from column 0 into EmploPayroll_oto, which the delete handler reads. The
' delete and approval handlers both call fill_PayRoll afterwards, so the list always reflects the
' database. The shared connections Conn, Conn2, Conn3 and Conn4 are opened and closed around each
' command, and several entry boxes recompute amounts or totals when focus leaves them.
Imports System.Data.SqlClient

Partial Public Class ADDPayroll
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Rebuilds ListPayroll from the unapproved rows. The atoz button's image index picks the
    ''' order: 2 sorts by descending oto, 1 by ascending oto, and any other index adds no ORDER BY.
    ''' The column positions matter because other handlers read them: 0 is oto, 2 the employee id, 3
    ''' the name, 5 the year, 6 the month number and 16 the loans amount.
    ''' </summary>
    Public Sub fill_PayRoll()
        Me.ListPayroll.Items.Clear()
        Dim SQL As String
        Dim a As Integer
        SQL = String.Empty

        SQL = "SELECT *  FROM EmploPayroll  "
        SQL += " WHERE Aproved ='False' "
        If Me.atoz.ImageIndex = 2 Then
            SQL += "  ORDER BY oto DESC "
        ElseIf Me.atoz.ImageIndex = 1 Then
            SQL += "  ORDER BY oto  "
        End If
        cmd2 = New SqlCommand(SQL, Conn)
        da2 = New SqlDataAdapter(cmd2)
        ds2 = New DataSet()
        ds2.Clear()
        da2.Fill(ds2, "Table1")
        Me.coo.Text = "0"
        ' Each row fills indexes 0 to 16 of the string array. Index 1 is a 1-based running number
        ' rather than a database value, so the third row shows 3.
        For a = 0 To ds2.Tables(0).Rows.Count - 1
            Dim piz(17) As String
            Dim lvi As ListViewItem
            piz(0) = ds2.Tables(0).Rows(a).Item("oto").ToString
            piz(1) = (a + 1)
            piz(2) = ds2.Tables(0).Rows(a).Item("EmploGID").ToString
            piz(3) = ds2.Tables(0).Rows(a).Item("EmploName").ToString
            piz(4) = ds2.Tables(0).Rows(a).Item("PayrollCostCenterName").ToString
            piz(5) = ds2.Tables(0).Rows(a).Item("PayrollYear").ToString
            piz(6) = ds2.Tables(0).Rows(a).Item("PayrollMonthNum").ToString
            piz(7) = ds2.Tables(0).Rows(a).Item("PayrollMonthName").ToString
            piz(8) = ds2.Tables(0).Rows(a).Item("PayrollInDayes").ToString
            piz(9) = ds2.Tables(0).Rows(a).Item("PayrollTotalSalary").ToString
            piz(10) = ds2.Tables(0).Rows(a).Item("PayrollTotalAdds").ToString
            piz(11) = ds2.Tables(0).Rows(a).Item("PayrollTotalCut").ToString
            piz(12) = ds2.Tables(0).Rows(a).Item("PayrollNet").ToString
            piz(13) = ds2.Tables(0).Rows(a).Item("BindAmount").ToString
            piz(14) = ds2.Tables(0).Rows(a).Item("PayrollMemo").ToString
            If ds2.Tables(0).Rows(a).Item("Aproved").ToString = False Then
                piz(15) = "مؤقت"
            Else
                piz(15) = "مٌعتمد"
            End If
            piz(16) = ds2.Tables(0).Rows(a).Item("PayrollLoans").ToString
            lvi = New ListViewItem(piz)
            Me.ListPayroll.Items.Add(lvi)
            ListPayroll.EndUpdate()
            ' Shows the count of listed rows. When the query returns no rows the loop never runs,
            ' so the count set to zero before the loop stays.
            Me.coo.Text = (a + 1)

        Next
    End Sub

    ''' <summary>
    ''' Leaving the search box while it holds text raises Button2's click handler; an empty box does
    ''' nothing.
    ''' </summary>
    Private Sub S_GID_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles S_GID.Leave
        If Not String.IsNullOrEmpty(S_GID.Text) Then
            Button2.PerformClick()
        End If
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        S_GID.Text = ""
    End Sub

    ''' <summary>
    ''' Deletes the payroll row whose oto is in EmploPayroll_oto, which is set by selecting a list
    ''' item. An empty key shows a message and stops before asking for confirmation, and the answer
    ''' to msgbox_30 is read from msgbox_3.DialogResult.
    ''' </summary>
    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        If String.IsNullOrEmpty(EmploPayroll_oto.Text) Then
            msgbox_f0("يرجى اختيار سجل راتب للحذف ")
            Exit Sub
        End If
        msgbox_30(" سوف يؤجي إلى المسير المؤقته .... هل أنت متأكد من هذا الإجراء")

        If msgbox_3.DialogResult = DialogResult.Yes Then
            Try
                Dim SQL As String
                Dim SDApayroll As New SqlDataAdapter(SQL, Conn)
                Dim Delete_Command As New SqlCommand
                Delete_Command.Connection = Conn
                Delete_Command.CommandType = CommandType.Text
                Delete_Command.CommandText = "DELETE FROM EmploPayroll WHERE oto=@oto"
                Delete_Command.Parameters.AddWithValue("@oto", EmploPayroll_oto.Text)


                Conn.Open()
                Dim X As Integer
                X = Delete_Command.ExecuteNonQuery()
                Conn.Close()
                ' X is the number of affected rows, and any nonzero count is treated as True. A
                ' key that matches no row therefore shows no message and leaves both the list and
                ' the key as they are.
                If X Then
                    msgbox_save2n("تم حذف السجل الذي اخترته بجميع ملحقاته")
                    ' Clearing the key means a second click asks for a new selection instead of
                    ' deleting the same oto again.
                    EmploPayroll_oto.Text = ""
                    fill_PayRoll()
                End If

            Catch ex As Exception
                ' Closing Conn here keeps the shared connection closed, because the next Open on
                ' an already open connection would throw.
                msgbox_f0("حدث خطأ غير معروف أثناء تخزين البيانات يرجى التدقيق والمحاوله مره أخرى ")
                Conn.Close()
            End Try
        End If
    End Sub

    Private Sub ListPayroll_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListPayroll.SelectedIndexChanged
        ' Errors in this handler are ignored and execution continues.
        On Error Resume Next
        If ListPayroll.SelectedItems.Count > 0 Then

            EmploPayroll_oto.Text = ListPayroll.SelectedItems(0).SubItems(0).Text
        End If

    End Sub


    ''' <summary>
    ''' Approves every row in the list. A user at that level without the payroll approval right is
    ''' refused, and an empty list stops the handler. CheckedChanged fires both when the button is
    ''' checked and when it is unchecked, so either change reaches this code.
    ''' </summary>
    Private Sub RadioButton1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged
        If U_ULevel = "مستخدم" And U_GPayRollAprove = False Then
            msgbox_f0("عفوا يا سيد : " & My.Settings.user_in & "  ليس لديك صلاحية")
            Exit Sub
        End If
        If ListPayroll.Items.Count = 0 Then
            msgbox_f0("لا يوجد رواتب للترحيل")
            Exit Sub
        End If
        msgbox_30("هل أنت متأكد من هذا الإجراء. لا يمكن التراجع ")
        If msgbox_3.DialogResult = DialogResult.Yes Then

            Try
                ' For each row, Conn is opened for the update and closed at the end of the
                ' iteration. The loan entry is inserted only when the update changed at least one
                ' record.
                For Each lvi As ListViewItem In ListPayroll.Items
                    Dim SQL As String
                    SQL = "UPDATE EmploPayroll SET Aproved=@Aproved WHERE oto=@oto "
                    Dim CMD_Update_Stor As New SqlCommand(SQL, Conn)
                    ' The column text is assigned to an Int parameter and is converted when the
                    ' command executes.
                    CMD_Update_Stor.Parameters.Add("@oto", SqlDbType.Int).Value = lvi.SubItems(0).Text
                    CMD_Update_Stor.Parameters.Add("@Aproved", SqlDbType.Bit).Value = True
                    Conn.Open()
                    Dim X As Integer
                    X = CMD_Update_Stor.ExecuteNonQuery()
                    If X Then

                        Dim SQL2 As String
                        SQL2 = "INSERT INTO EmploLoans (EmploGID,LoanID,LoanEmploSeq,LoanRequestID,LoanSource
                                                            ,LoanDate,LoanType,LoanDebitM,LoanCreditD,LoanPaymentMethod
                                                            ,LoanMemo,ArName 
                                                            ,UserCreated,DateCreated
                                                        )values (
                                                             @EmploGID,@LoanID,@LoanEmploSeq,@LoanRequestID,@LoanSource
                                                            ,@LoanDate,@LoanType,@LoanDebitM,@LoanCreditD,@LoanPaymentMethod
                                                            ,@LoanMemo,@ArName 
                                                            ,@UserCreated,@DateCreated
                                                        )"

                        ' The order is required. maxid_LoanID fills LoanID first. EmploGIDForLoan
                        ' must then be set before maxid_LoanEmploSeq runs, because that query
                        ' filters on it. The insert runs on Conn2 while Conn is still open for
                        ' this iteration.
                        maxid_LoanID()
                        EmploGIDForLoan.Text = lvi.SubItems(2).Text
                        maxid_LoanEmploSeq()
                        Dim CMD2 As New SqlCommand(SQL2, Conn2)

                        CMD2.Parameters.Add("@EmploGID", SqlDbType.Int).Value = lvi.SubItems(2).Text
                        CMD2.Parameters.Add("@LoanID", SqlDbType.Int).Value = LoanID.Text
                        CMD2.Parameters.Add("@LoanEmploSeq", SqlDbType.Int).Value = LoanEmploSeq.Text
                        CMD2.Parameters.Add("@LoanRequestID", SqlDbType.Int).Value = 0
                        CMD2.Parameters.Add("@LoanSource", SqlDbType.NVarChar).Value = "رواتب"
                        ' The last day of the row's month: the month comes from column 6 and the year from
                        ' column 5. CDate parses this text with the current culture's date order.
                        CMD2.Parameters.Add("@LoanDate", SqlDbType.Date).Value = CDate(DateTime.DaysInMonth(lvi.SubItems(5).Text, lvi.SubItems(6).Text) & "/" & lvi.SubItems(6).Text & "/" & lvi.SubItems(5).Text)

                        ' The entry is a repayment: the debit is 0 and the credit takes the loans
                        ' amount from column 16.
                        CMD2.Parameters.Add("@LoanType", SqlDbType.NVarChar).Value = "سداد"
                        CMD2.Parameters.Add("@LoanDebitM", SqlDbType.Decimal).Value = 0
                        CMD2.Parameters.Add("@LoanCreditD", SqlDbType.Decimal).Value = lvi.SubItems(16).Text
                        CMD2.Parameters.Add("@LoanPaymentMethod", SqlDbType.NVarChar).Value = "خصم من الراتب"

                        CMD2.Parameters.Add("@LoanMemo", SqlDbType.NVarChar).Value = "سداد قسط من السلفة " &
                            "من راتب شهر " & lvi.SubItems(6).Text & "/" & lvi.SubItems(5).Text
                        CMD2.Parameters.Add("@ArName", SqlDbType.NVarChar).Value = lvi.SubItems(3).Text
                        CMD2.Parameters.Add("@UserCreated", SqlDbType.NVarChar).Value = My.Settings.user_in
                        CMD2.Parameters.Add("@DateCreated", SqlDbType.DateTime).Value = DateTime.Now

                        Conn2.Open()
                        CMD2.ExecuteNonQuery()
                        Conn2.Close()

                    End If
                    Conn.Close()

                Next
            Finally
                ' The Try has no Catch. On an error these closes still run, but the exception then
                ' leaves the handler and fill_PayRoll is skipped. Rows handled before the failure
                ' keep their approval and their loan entries.
                Conn2.Close()
                Conn.Close()
            End Try

            ' Approved rows drop out of the refreshed list because fill_PayRoll selects only rows
            ' where Aproved is 'False'.
            fill_PayRoll()

        End If
    End Sub
    ''' <summary>
    ''' Writes the highest LoanID plus one into LoanID.Text, so a maximum of 41 gives 42. On an
    ''' empty table MAX returns NULL, which passes through NZ before the addition. On any error the
    ''' box keeps its previous value and only the connection is closed.
    ''' </summary>
    Public Sub maxid_LoanID()

        Try
            Dim SQL As String
            SQL = "SELECT max(CONVERT(INT, LoanID)) as LoanID FROM EmploLoans"
            Dim CMD As New SqlCommand(SQL, Conn3)
            Conn3.Open()
            Dim DRmz As SqlDataReader
            DRmz = CMD.ExecuteReader
            DRmz.Read()
            LoanID.Text = (NZ(DRmz.Item("LoanID")) + 1)
            DRmz.Close()
            Conn3.Close()
        Catch ex As Exception
            Conn3.Close()

        End Try
    End Sub
    ''' <summary>
    ''' Same pattern, restricted to the employee in EmploGIDForLoan. An employee whose entries reach
    ''' sequence 3 gets 4.
    ''' </summary>
    Public Sub maxid_LoanEmploSeq()

        Try
            Dim SQL As String
            SQL = "SELECT max(CONVERT(INT, LoanEmploSeq)) as Seq FROM EmploLoans where " &
                " EmploGID=@EmploGID"
            Dim CMD As New SqlCommand(SQL, Conn4)
            CMD.Parameters.AddWithValue("@EmploGID", EmploGIDForLoan.Text)
            Conn4.Open()
            Dim DRmz As SqlDataReader
            DRmz = CMD.ExecuteReader
            DRmz.Read()
            LoanEmploSeq.Text = (NZ(DRmz.Item("Seq")) + 1)
            DRmz.Close()
            Conn4.Close()
        Catch ex As Exception
            Conn4.Close()

        End Try
    End Sub

    ''' <summary>
    ''' Leaving any of these deduction boxes recomputes the totals through ClcSum.
    ''' </summary>
    Private Sub PayrollPunishment_Leave(sender As Object, e As EventArgs) Handles PayrollPunishment.Leave
        ClcSum()

    End Sub

    Private Sub PayrollDelay_Leave(sender As Object, e As EventArgs) Handles PayrollDelay.Leave
        ClcSum()

    End Sub

    Private Sub PayrollLoans_Leave(sender As Object, e As EventArgs) Handles PayrollLoans.Leave
        ClcSum()

    End Sub

    Private Sub PayrollOtherCut_Leave(sender As Object, e As EventArgs) Handles PayrollOtherCut.Leave
        ClcSum()

    End Sub

    ''' <summary>
    ''' Emptying the box puts "0" back, so the later arithmetic on its Text sees a number.
    ''' </summary>
    Private Sub PayrollEmploAbsenceDay_KeyUp(sender As Object, e As KeyEventArgs) Handles PayrollEmploAbsenceDay.KeyUp
        Dim msk As TextBox
        msk = sender
        If String.IsNullOrEmpty(msk.Text) Then
            msk.Text = "0"
        End If
    End Sub
    Private Sub PayrollPunishment_KeyUp(sender As Object, e As KeyEventArgs) Handles PayrollPunishment.KeyUp
        Dim msk As TextBox
        msk = sender
        If String.IsNullOrEmpty(msk.Text) Then
            msk.Text = "0"
        End If
    End Sub
    Private Sub PayrollDelay_KeyUp(sender As Object, e As KeyEventArgs) Handles PayrollDelay.KeyUp
        Dim msk As TextBox
        msk = sender
        If String.IsNullOrEmpty(msk.Text) Then
            msk.Text = "0"
        End If
    End Sub
    Private Sub PayrollLoans_KeyUp(sender As Object, e As KeyEventArgs) Handles PayrollLoans.KeyUp
        Dim msk As TextBox
        msk = sender
        If String.IsNullOrEmpty(msk.Text) Then
            msk.Text = "0"
        End If
    End Sub
    ''' <summary>
    ''' Only digits, backspace (ChrW(8)) and the dot get through; every other key is marked handled
    ''' and dropped.
    ''' </summary>
    Private Sub PayrollTotalLoans_KeyPress(sender As Object, e As KeyPressEventArgs) Handles PayrollTotalLoans.KeyPress
        If Not IsNumeric(e.KeyChar) Then
            If e.KeyChar <> ChrW(8) Then
                If e.KeyChar <> "."c Then
                    e.Handled = True
                End If
            End If
        End If
    End Sub
    Private Sub PayrollTotalLoans_KeyUp(sender As Object, e As KeyEventArgs) Handles PayrollTotalLoans.KeyUp
        Dim msk As TextBox
        msk = sender
        If String.IsNullOrEmpty(msk.Text) Then
            msk.Text = "0"
        End If
    End Sub
    ''' <summary>
    ''' The daily rate is TotalSalaryForAbsence divided by DaysInMOnth, multiplied by the absence
    ''' days and FileAbsenceAverage, then formatted to two decimals. For example, 3000 / 30 = 100
    ''' per day, times 2 days, times 1.5, gives 300.00.
    ''' </summary>
    Private Sub PayrollEmploAbsenceDay_Leave(sender As Object, e As EventArgs) Handles PayrollEmploAbsenceDay.Leave
        PayrollEmploAbsenceAmount.Text _
        = CDec(((TotalSalaryForAbsence / DaysInMOnth) * PayrollEmploAbsenceDay.Text * FileAbsenceAverage).ToString("N2"))

        ClcSum()
    End Sub

    ''' <summary>
    ''' With division on, the amount is hours times the divided rate plus hours times the undivided
    ''' rate times (factor minus 1). Otherwise it is hours times the divided rate times the factor.
    ''' For example, 4 hours with rates 20 and 25 and a factor of 1.5 give 80 + 50 = 130 with
    ''' division on, and 4 × 20 × 1.5 = 120 otherwise.
    ''' </summary>
    Private Sub PayrollOvertimeHours_Leave(sender As Object, e As EventArgs) Handles PayrollOvertimeHours.Leave
        Select Case G_PropOvertimeDivision
            Case True
                PayrollOvertimeAmount.Text = PayrollOvertimeHours.Text * OverTimeHourAmountWithDivision
                PayrollOvertimeAmount.Text = Val(PayrollOvertimeAmount.Text) +
                    PayrollOvertimeHours.Text * OverTimeHourAmountWithoutDivision * (Val(FileOvertimeAverage) - 1)
            Case Else
                PayrollOvertimeAmount.Text = PayrollOvertimeHours.Text * OverTimeHourAmountWithDivision * Val(FileOvertimeAverage)

        End Select
    End Sub
End Class
