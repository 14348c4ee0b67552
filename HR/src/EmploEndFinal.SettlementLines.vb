' Stores the itemized lines of an end-of-service settlement in the EmploEndFinalDessc table, and
' offers a separate helper that searches a control tree. dell_desc deletes every line stored under
' the form's EndID. add_desc inserts one row per settlement item: some rows depend on check boxes,
' five are always written, and each takes its amounts and memo text from form controls. Both
' methods share the form's Conn connection and open and close it around every statement, so Conn
' must be closed when either method starts. FindControlRecursive does not touch the database.
Imports System.Data.SqlClient
Imports DevExpress.Utils

Partial Public Class EmploEndFinal
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Walks the tree depth-first, visiting a parent before its children, and appends each match to
    ''' the list passed in, which is also returned. A Nothing parent returns the list unchanged, so
    ''' callers can pass an empty list and keep the result.
    ''' </summary>
    Shared Function FindControlRecursive(ByVal list As List(Of Control), ByVal parent As Control, ByVal ctrlType As System.Type) As List(Of Control)
        If parent Is Nothing Then Return list
        ' The type must match exactly, because the comparison uses Is on the runtime type; a
        ' control whose class derives from ctrlType is not collected.
        If parent.GetType Is ctrlType Then
            list.Add(parent)
        End If

        ' Recursing into every child gathers matches from any nesting depth, including panels and
        ' group boxes inside other containers.
        For Each child As Control In parent.Controls
            FindControlRecursive(list, child, ctrlType)
        Next

        Return list
    End Function
    ''' <summary>
    ''' Removes all settlement lines for the current EndID. add_desc only inserts and never deletes,
    ''' so existing lines for an EndID are cleared only here.
    ''' </summary>
    Public Sub dell_desc()
        Dim sSQL As String

        Try
            Dim dta As New SqlClient.SqlDataAdapter(sSQL, Conn)
            Dim deleteCommand As New SqlClient.SqlCommand


            deleteCommand.Connection = Conn
            deleteCommand.CommandType = CommandType.Text
            deleteCommand.CommandText = "DELETE FROM EmploEndFinalDessc WHERE EndID=@EndID"
            ' AddWithValue sends EndID.Text as a string, and the server converts it when it
            ' compares it with the EndID column.
            deleteCommand.Parameters.AddWithValue("@EndID", EndID.Text)
            Conn.Open()


            ' ExecuteNonQuery returns the affected row count, and VB treats any non-zero count as
            ' True. Deleting nothing returns 0, and the unconditional Close below still runs.
            ' Closing an already closed SqlConnection does nothing, so the double close is
            ' harmless.
            If deleteCommand.ExecuteNonQuery Then
                Conn.Close()
            End If
            Conn.Close()
        Catch
            Conn.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Each item runs as its own Try block with its own open, insert and close, so one failed row
    ''' does not stop the later rows. With every box checked the method writes 10 rows (1 vacation,
    ''' 2 end-of-service, 1 payroll, 1 ticket, 5 fixed); with none checked it writes 5.
    ''' </summary>
    Public Sub add_desc()

        ' The vacation row is written only when VacationCalc is checked. Its description appends
        ' NormalVacationBalanceCut.Text after a fixed label.
        If VacationCalc.Checked = True Then
            Try
                Dim sSQL As String = "INSERT INTO EmploEndFinalDessc (EndID,Type,Description,AmountM,AmountD
                                                            )values (
                                                        @EndID,@Type,@Description,@AmountM,@AmountD
                                                            )"
                Dim insertCMD As New SqlCommand(sSQL, Conn)
                ' The string values are converted to the declared SqlDbType when the command
                ' executes. Text that cannot become an Int or Decimal, such as an empty box, makes
                ' ExecuteNonQuery throw. That row is then skipped through the Catch.
                insertCMD.Parameters.Add("@EndID", SqlDbType.Int).Value = EndID.Text
                insertCMD.Parameters.Add("@Type", SqlDbType.NVarChar).Value = "بدل أجازة"
                insertCMD.Parameters.Add("@Description", SqlDbType.NVarChar).Value = "عن مدة رصيد :" & NormalVacationBalanceCut.Text
                ' Every row fills exactly one of AmountM and AmountD and sets the other to "0".
                ' Deductions such as the advance payment, housing cut and other cuts go to
                ' AmountM; the other items go to AmountD.
                insertCMD.Parameters.Add("@AmountM", SqlDbType.Decimal).Value = "0"
                insertCMD.Parameters.Add("@AmountD", SqlDbType.Decimal).Value = EndVacationAmount.Text
                Conn.Open()
                ' A successful single-row insert returns 1 (True) and closes the connection. The
                ' unconditional Close below covers the other case and has no effect on a
                ' connection that is already closed.
                If insertCMD.ExecuteNonQuery Then
                    Conn.Close()
                End If

                Conn.Close()
            Catch ex As Exception
                Conn.Close()
            End Try
        End If
        ' When EndCalc is checked, this block and the next one both run and write two rows. This
        ' one puts EndTotal into AmountD.
        If EndCalc.Checked = True Then
            Try
                Dim sSQL As String = "INSERT INTO EmploEndFinalDessc (EndID,Type,Description,AmountM,AmountD
                                                            )values (
                                                        @EndID,@Type,@Description,@AmountM,@AmountD
                                                            )"
                Dim insertCMD As New SqlCommand(sSQL, Conn)
                insertCMD.Parameters.Add("@EndID", SqlDbType.Int).Value = EndID.Text
                insertCMD.Parameters.Add("@Type", SqlDbType.NVarChar).Value = "مكافأة نهاية خدمة"
                insertCMD.Parameters.Add("@Description", SqlDbType.NVarChar).Value = "عن مدة خدمة :" & EndServiceDuration.Text
                insertCMD.Parameters.Add("@AmountM", SqlDbType.Decimal).Value = "0"
                insertCMD.Parameters.Add("@AmountD", SqlDbType.Decimal).Value = EndTotal.Text
                Conn.Open()
                If insertCMD.ExecuteNonQuery Then
                    Conn.Close()
                End If

                Conn.Close()
            Catch ex As Exception
                Conn.Close()
            End Try
        End If
        ' This block uses the same EndCalc condition and the same service-duration description,
        ' but it records EndServiceAdvancePayment in AmountM as a deduction.
        If EndCalc.Checked = True Then
            Try
                Dim sSQL As String = "INSERT INTO EmploEndFinalDessc (EndID,Type,Description,AmountM,AmountD
                                                            )values (
                                                        @EndID,@Type,@Description,@AmountM,@AmountD
                                                            )"
                Dim insertCMD As New SqlCommand(sSQL, Conn)
                insertCMD.Parameters.Add("@EndID", SqlDbType.Int).Value = EndID.Text
                insertCMD.Parameters.Add("@Type", SqlDbType.NVarChar).Value = "خصم دفعة مقدمة"
                insertCMD.Parameters.Add("@Description", SqlDbType.NVarChar).Value = "عن مدة خدمة :" & EndServiceDuration.Text
                insertCMD.Parameters.Add("@AmountM", SqlDbType.Decimal).Value = EndServiceAdvancePayment.Text
                insertCMD.Parameters.Add("@AmountD", SqlDbType.Decimal).Value = "0"
                Conn.Open()
                If insertCMD.ExecuteNonQuery Then
                    Conn.Close()
                End If

                Conn.Close()
            Catch ex As Exception
                Conn.Close()
            End Try
        End If
        ' The payroll row for the final month's days takes its day count from PayrollInDayes and
        ' its amount from PayrollNet.
        If PayRollCalc.Checked = True Then
            Try
                Dim sSQL As String = "INSERT INTO EmploEndFinalDessc (EndID,Type,Description,AmountM,AmountD
                                                            )values (
                                                        @EndID,@Type,@Description,@AmountM,@AmountD
                                                            )"
                Dim insertCMD As New SqlCommand(sSQL, Conn)
                insertCMD.Parameters.Add("@EndID", SqlDbType.Int).Value = EndID.Text
                insertCMD.Parameters.Add("@Type", SqlDbType.NVarChar).Value = "راتب أيام شهر التصفية"
                insertCMD.Parameters.Add("@Description", SqlDbType.NVarChar).Value = "عن مدة ايام :" & PayrollInDayes.Text
                insertCMD.Parameters.Add("@AmountM", SqlDbType.Decimal).Value = "0"
                insertCMD.Parameters.Add("@AmountD", SqlDbType.Decimal).Value = PayrollNet.Text
                Conn.Open()
                If insertCMD.ExecuteNonQuery Then
                    Conn.Close()
                End If

                Conn.Close()
            Catch ex As Exception
                Conn.Close()
            End Try
        End If
        ' The ticket row is written only when TicketCalc is checked, and its amount comes from
        ' TicketTotal.
        If TicketCalc.Checked = True Then
            Try
                Dim sSQL As String = "INSERT INTO EmploEndFinalDessc (EndID,Type,Description,AmountM,AmountD
                                                            )values (
                                                        @EndID,@Type,@Description,@AmountM,@AmountD
                                                            )"
                Dim insertCMD As New SqlCommand(sSQL, Conn)
                insertCMD.Parameters.Add("@EndID", SqlDbType.Int).Value = EndID.Text
                insertCMD.Parameters.Add("@Type", SqlDbType.NVarChar).Value = "تذاكر سفر"
                ' The full and half ticket counts are joined with " / ". For example, TicketsFull
                ' "2" and TicketsHalf "1" give the label followed by "2 / 1".
                insertCMD.Parameters.Add("@Description", SqlDbType.NVarChar).Value = "عن عدد تذاكر :" & TicketsFull.Text & " / " & TicketsHalf.Text
                insertCMD.Parameters.Add("@AmountM", SqlDbType.Decimal).Value = "0"
                insertCMD.Parameters.Add("@AmountD", SqlDbType.Decimal).Value = TicketTotal.Text
                Conn.Open()
                If insertCMD.ExecuteNonQuery Then
                    Conn.Close()
                End If

                Conn.Close()
            Catch ex As Exception
                Conn.Close()
            End Try
        End If
        ' From here on, five rows are inserted whatever the check boxes show, so a zero amount
        ' still produces a row as long as its text box holds a convertible number.
        Try
            Dim sSQL As String = "INSERT INTO EmploEndFinalDessc (EndID,Type,Description,AmountM,AmountD
                                                            )values (
                                                        @EndID,@Type,@Description,@AmountM,@AmountD
                                                            )"
            Dim insertCMD As New SqlCommand(sSQL, Conn)
            insertCMD.Parameters.Add("@EndID", SqlDbType.Int).Value = EndID.Text
            insertCMD.Parameters.Add("@Type", SqlDbType.NVarChar).Value = "تسوية بدل سكن مقدم"
            ' The housing-settlement row uses the memo box text as its whole description, with no
            ' fixed label, and records PaymentHousingCut in AmountM.
            insertCMD.Parameters.Add("@Description", SqlDbType.NVarChar).Value = PaymentHousingCutMemo.Text
            insertCMD.Parameters.Add("@AmountM", SqlDbType.Decimal).Value = PaymentHousingCut.Text
            insertCMD.Parameters.Add("@AmountD", SqlDbType.Decimal).Value = "0"
            Conn.Open()
            If insertCMD.ExecuteNonQuery Then
                Conn.Close()
            End If

            Conn.Close()
        Catch ex As Exception
            Conn.Close()
        End Try
        Try
            Dim sSQL As String = "INSERT INTO EmploEndFinalDessc (EndID,Type,Description,AmountM,AmountD
                                                            )values (
                                                        @EndID,@Type,@Description,@AmountM,@AmountD
                                                            )"
            Dim insertCMD As New SqlCommand(sSQL, Conn)
            insertCMD.Parameters.Add("@EndID", SqlDbType.Int).Value = EndID.Text
            insertCMD.Parameters.Add("@Type", SqlDbType.NVarChar).Value = "رصيد تسوية الرسوم الحكومية"
            ' The government-fees row takes its description from SpendCutMemo and puts SpendCut
            ' into AmountD, not AmountM.
            insertCMD.Parameters.Add("@Description", SqlDbType.NVarChar).Value = SpendCutMemo.Text
            insertCMD.Parameters.Add("@AmountM", SqlDbType.Decimal).Value = "0"
            insertCMD.Parameters.Add("@AmountD", SqlDbType.Decimal).Value = SpendCut.Text
            Conn.Open()
            If insertCMD.ExecuteNonQuery Then
                Conn.Close()
            End If

            Conn.Close()
        Catch ex As Exception
            Conn.Close()
        End Try
        Try
            Dim sSQL As String = "INSERT INTO EmploEndFinalDessc (EndID,Type,Description,AmountM,AmountD
                                                            )values (
                                                        @EndID,@Type,@Description,@AmountM,@AmountD
                                                            )"
            Dim insertCMD As New SqlCommand(sSQL, Conn)
            insertCMD.Parameters.Add("@EndID", SqlDbType.Int).Value = EndID.Text
            insertCMD.Parameters.Add("@Type", SqlDbType.NVarChar).Value = "رسوم تم تسويتها مع الراتب"
            ' This row's description is only a fixed label with nothing appended. Its amount comes
            ' from BindAmount.
            insertCMD.Parameters.Add("@Description", SqlDbType.NVarChar).Value = "عن شهر التصفية :"
            insertCMD.Parameters.Add("@AmountM", SqlDbType.Decimal).Value = "0"
            insertCMD.Parameters.Add("@AmountD", SqlDbType.Decimal).Value = BindAmount.Text
            Conn.Open()
            If insertCMD.ExecuteNonQuery Then
                Conn.Close()
            End If

            Conn.Close()
        Catch ex As Exception
            Conn.Close()
        End Try
        Try
            Dim sSQL As String = "INSERT INTO EmploEndFinalDessc (EndID,Type,Description,AmountM,AmountD
                                                            )values (
                                                        @EndID,@Type,@Description,@AmountM,@AmountD
                                                            )"
            Dim insertCMD As New SqlCommand(sSQL, Conn)
            insertCMD.Parameters.Add("@EndID", SqlDbType.Int).Value = EndID.Text
            insertCMD.Parameters.Add("@Type", SqlDbType.NVarChar).Value = "خصومات أخرى"
            insertCMD.Parameters.Add("@Description", SqlDbType.NVarChar).Value = OtherCutsMemo.Text
            ' OtherCuts is recorded in AmountM, with OtherCutsMemo as the description.
            insertCMD.Parameters.Add("@AmountM", SqlDbType.Decimal).Value = OtherCuts.Text
            insertCMD.Parameters.Add("@AmountD", SqlDbType.Decimal).Value = "0"
            Conn.Open()
            If insertCMD.ExecuteNonQuery Then
                Conn.Close()
            End If

            Conn.Close()
        Catch ex As Exception
            Conn.Close()
        End Try
        Try
            Dim sSQL As String = "INSERT INTO EmploEndFinalDessc (EndID,Type,Description,AmountM,AmountD
                                                            )values (
                                                        @EndID,@Type,@Description,@AmountM,@AmountD
                                                            )"
            Dim insertCMD As New SqlCommand(sSQL, Conn)
            insertCMD.Parameters.Add("@EndID", SqlDbType.Int).Value = EndID.Text
            insertCMD.Parameters.Add("@Type", SqlDbType.NVarChar).Value = "إضافات أخرى"
            insertCMD.Parameters.Add("@Description", SqlDbType.NVarChar).Value = OtherAddsMemo.Text
            insertCMD.Parameters.Add("@AmountM", SqlDbType.Decimal).Value = "0"
            ' The final row records OtherAdds in AmountD, with OtherAddsMemo as the description.
            ' Its Catch is the last point where Conn is closed before the method returns.
            insertCMD.Parameters.Add("@AmountD", SqlDbType.Decimal).Value = OtherAdds.Text
            Conn.Open()
            If insertCMD.ExecuteNonQuery Then
                Conn.Close()
            End If

            Conn.Close()
        Catch ex As Exception
            Conn.Close()
        End Try
    End Sub

End Class
