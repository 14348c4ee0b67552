' Saves one employee vacation record from this form to the EmploVacations table, and handles its
' date pickers and file attachments. The save button checks required fields and date order, writes
' "0" into empty TextBoxes tagged "Num", then branches on hala.Text. In "new" mode it runs a
' parameterised INSERT, reads the new identity into oto.Text and switches the form to "edit" mode;
' in "edit" mode it runs an UPDATE keyed on oto and closes the form. The two date pickers write
' dd/MM/yyyy text into the from and to boxes and recompute the inclusive day count and the days
' past the end date. The attach button refuses in "view" mode and calls save() once per chosen
' file, after loading that file's names and path into form-level fields.
Imports System.Data.SqlClient
Imports System.IO
Imports System.Security.Policy

Partial Public Class EmploVacations
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The checks run in order and stop at the first failure, so each click reports only one
    ''' problem. If hala.Text is neither "new" nor "edit", the checks and the zero-filling still run
    ''' but nothing is written.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        If String.IsNullOrEmpty(EmploGID.Text) Then
            msgbox_f0("يجب اختيار الموظف أولا")
            Exit Sub
        End If
        ' IsDate accepts any text the current culture can read as a date. The edit date is only
        ' required here and is not compared with the other dates.
        If Not (IsDate(VacationEditDate.Text)) Then
            msgbox_f0("يجب تسجيل تاريخ التحرير ")
            Exit Sub
        End If
        If String.IsNullOrEmpty(VacationTtype.Text) Then
            msgbox_f0("يجب تسجيل نوع الأجازة ")
            Exit Sub
        End If
        If String.IsNullOrEmpty(VacationCalculation.Text) Then
            msgbox_f0("يجب تسجيل طريقة الاحتساب ")
            Exit Sub
        End If
        If Not (IsDate(VacationFromDate.Text)) Then
            msgbox_f0("يجب تسجيل تاريخ بداية الأجازة")
            Exit Sub
        End If
        If Not (IsDate(VacationToDate.Text)) Then
            msgbox_f0("يجب تسجيل تاريخ نهاية الأجازة")
            Exit Sub
        End If
        ' The return date is required and compared only when VacationReturn is ticked. It must be
        ' strictly later than the end date: a return on the end date itself is rejected, and a
        ' return one day after it passes.
        If VacationReturn.Checked = True Then
            If Not (IsDate(VacationReturnDate.Text)) Then
                msgbox_f0("يجب تسجيل تاريخ العودة من الأجازة")
                Exit Sub
            End If
            If Not (CDate(VacationReturnDate.Text) > CDate(VacationToDate.Text)) Then
                msgbox_f0("يجب أن يكون تاريخ العودة من الأجازة أكبر من تاريخ نهاية الأجازة")
                Exit Sub
            End If
        End If
        ' Equal from and to dates are allowed, which is a one-day vacation. The pickers then show
        ' a VacationDays value of 0 + 1 = 1.
        If (CDate(VacationToDate.Text) < CDate(VacationFromDate.Text)) Then
            msgbox_f0("يجب أن يكون تاريخ نهاية الأجازة أكبر من تاريخ البداية")
            Exit Sub
        End If

        ' The empty list is passed to FindControlRecursive, and only the TextBoxes it returns are
        ' walked.
        Dim ContractNoTXT As List(Of Control) = New List(Of Control)

        For Each tktki As TextBox In FindControlRecursive(ContractNoTXT, Me, GetType(TextBox))
            ' Empty boxes tagged "Num" get "0" so that the CInt calls and the numeric parameters
            ' below receive a number rather than "". CInt("") throws InvalidCastException. Boxes
            ' with another Tag, or with non-empty text, are left as they are.
            If tktki.Tag = "Num" And String.IsNullOrEmpty(tktki.Text) Then
                tktki.Text = "0"
            End If

        Next

        ' In new mode the record is inserted once. On success the form stays open in edit mode, so
        ' the next click updates the same row.
        If hala.Text = "new" Then
            Try

                Dim InsertSQL As String
                InsertSQL = "INSERT INTO EmploVacations (EmploGID,VacationEditDate,VacationID,VacationEmploSeq,VacationRequestID,VacationTtypeID,VacationTtype
                                                        ,VacationCalculationID,VacationCalculation,VacationDays
                                                        ,VacationFromDate,VacationToDate,VacationReturn,VacationReturnDate
                                                        ,VacationOver,VacationOverDayes,VacationOverCut,VacationMemo
                                                        ,VacationSource,ArName
                                                        ,VacationTurnOffAlerts,VacationAlertsDayes
                                                        ,HiringDate,ServiceDuration
                                                        ,NormalVacationDeserv,NormalVacationTaken
                                                        ,NormalVacationTakenBefor,NormalVacationBalance
                                                        ,MakeEndVacation,NormalVacationBalanceCut
                                                        ,EndVacationAmount,MoveToPayRoll
                                                        ,UserCreated,DateCreated
                                                    )values (
                                                         @EmploGID,@VacationEditDate,@VacationID,@VacationEmploSeq,@VacationRequestID,@VacationTtypeID,@VacationTtype
                                                        ,@VacationCalculationID,@VacationCalculation,@VacationDays
                                                        ,@VacationFromDate,@VacationToDate,@VacationReturn,@VacationReturnDate
                                                        ,@VacationOver,@VacationOverDayes,@VacationOverCut,@VacationMemo
                                                        ,@VacationSource,@ArName
                                                        ,@VacationTurnOffAlerts,@VacationAlertsDayes
                                                        ,@HiringDate,@ServiceDuration
                                                        ,@NormalVacationDeserv,@NormalVacationTaken
                                                        ,@NormalVacationTakenBefor,@NormalVacationBalance
                                                        ,@MakeEndVacation,@NormalVacationBalanceCut
                                                        ,@EndVacationAmount,@MoveToPayRoll
                                                        ,@UserCreated,@DateCreated
                                                    )"
                ' Every value goes through a typed parameter, and no control text is concatenated
                ' into the SQL.
                Dim ActualResultsInsert As New SqlCommand(InsertSQL, Conn)
                ' Control text is assigned as a string, and ADO.NET converts it to the parameter
                ' type when the command runs. Text that cannot convert makes ExecuteNonQuery
                ' throw, which lands in the Catch.
                ActualResultsInsert.Parameters.Add("@EmploGID", SqlDbType.Int).Value = EmploGID.Text
                ActualResultsInsert.Parameters.Add("@VacationEditDate", SqlDbType.Date).Value = VacationEditDate.Text
                ActualResultsInsert.Parameters.Add("@VacationID", SqlDbType.Int).Value = VacationID.Text
                ActualResultsInsert.Parameters.Add("@VacationEmploSeq", SqlDbType.Int).Value = VacationEmploSeq.Text
                ' VacationSource is set to a fixed literal only on insert. The UPDATE below does
                ' not touch this column, so it keeps that value.
                ActualResultsInsert.Parameters.Add("@VacationSource", SqlDbType.NVarChar).Value = "يدوي"
                ActualResultsInsert.Parameters.Add("@VacationRequestID", SqlDbType.Int).Value = VacationRequestID.Text
                ActualResultsInsert.Parameters.Add("@VacationTtypeID", SqlDbType.Int).Value = VacationTtypeID.Text
                ActualResultsInsert.Parameters.Add("@VacationTtype", SqlDbType.NVarChar).Value = VacationTtype.Text
                ActualResultsInsert.Parameters.Add("@VacationCalculationID", SqlDbType.Int).Value = VacationCalculationID.Text
                ActualResultsInsert.Parameters.Add("@VacationCalculation", SqlDbType.NVarChar).Value = VacationCalculation.Text
                ActualResultsInsert.Parameters.Add("@VacationDays", SqlDbType.Int).Value = VacationDays.Text
                If Not (IsDate(VacationFromDate.Text)) Then
                    ActualResultsInsert.Parameters.Add("@VacationFromDate", SqlDbType.Date).Value = DBNull.Value
                Else
                    ActualResultsInsert.Parameters.Add("@VacationFromDate", SqlDbType.Date).Value = VacationFromDate.Text
                End If
                If Not (IsDate(VacationToDate.Text)) Then
                    ActualResultsInsert.Parameters.Add("@VacationToDate", SqlDbType.Date).Value = DBNull.Value
                Else
                    ActualResultsInsert.Parameters.Add("@VacationToDate", SqlDbType.Date).Value = VacationToDate.Text
                End If
                ActualResultsInsert.Parameters.Add("@VacationReturn", SqlDbType.Bit).Value = VacationReturn.Checked
                ' This tests the text, not the VacationReturn checkbox. A valid date left in the
                ' box is therefore stored even when the box is unticked, and an empty or non-date
                ' text becomes NULL.
                If Not (IsDate(VacationReturnDate.Text)) Then
                    ActualResultsInsert.Parameters.Add("@VacationReturnDate", SqlDbType.Date).Value = DBNull.Value
                Else
                    ActualResultsInsert.Parameters.Add("@VacationReturnDate", SqlDbType.Date).Value = VacationReturnDate.Text
                End If
                ActualResultsInsert.Parameters.Add("@VacationOver", SqlDbType.Bit).Value = VacationOver.Checked
                ActualResultsInsert.Parameters.Add("@VacationOverDayes", SqlDbType.Int).Value = VacationOverDayes.Text
                ActualResultsInsert.Parameters.Add("@VacationOverCut", SqlDbType.Bit).Value = VacationOverCut.Checked
                ActualResultsInsert.Parameters.Add("@VacationMemo", SqlDbType.NVarChar).Value = VacationMemo.Text
                ActualResultsInsert.Parameters.Add("@ArName", SqlDbType.NVarChar).Value = ArName.Text
                ActualResultsInsert.Parameters.Add("@VacationTurnOffAlerts", SqlDbType.Bit).Value = VacationTurnOffAlerts.Checked
                ActualResultsInsert.Parameters.Add("@VacationAlertsDayes", SqlDbType.Int).Value = VacationAlertsDayes.Text
                ' Hiring date and MoveToPayRoll follow the same rule: any text that is not a date
                ' is stored as NULL.
                If Not (IsDate(HiringDate.Text)) Then
                    ActualResultsInsert.Parameters.Add("@HiringDate", SqlDbType.Date).Value = DBNull.Value
                Else
                    ActualResultsInsert.Parameters.Add("@HiringDate", SqlDbType.Date).Value = HiringDate.Text
                End If
                ActualResultsInsert.Parameters.Add("@ServiceDuration", SqlDbType.NVarChar).Value = ServiceDuration.Text

                ActualResultsInsert.Parameters.Add("@NormalVacationDeserv", SqlDbType.Decimal).Value = NormalVacationDeserv.Text
                ' CInt rounds a fractional text to the nearest integer, with halves going to the
                ' even number. For example, "2.5" gives 2 and "3.5" gives 4.
                ActualResultsInsert.Parameters.Add("@NormalVacationTaken", SqlDbType.Int).Value = CInt(NormalVacationTaken.Text)
                ActualResultsInsert.Parameters.Add("@NormalVacationTakenBefor", SqlDbType.Int).Value = CInt(NormalVacationTakenBefor.Text)
                ActualResultsInsert.Parameters.Add("@NormalVacationBalance", SqlDbType.Decimal).Value = NormalVacationBalance.Text
                ActualResultsInsert.Parameters.Add("@MakeEndVacation", SqlDbType.Bit).Value = MakeEndVacation.Checked
                ActualResultsInsert.Parameters.Add("@NormalVacationBalanceCut", SqlDbType.Decimal).Value = NormalVacationBalanceCut.Text
                ActualResultsInsert.Parameters.Add("@EndVacationAmount", SqlDbType.Decimal).Value = EndVacationAmount.Text
                If Not (IsDate(MoveToPayRoll.Text)) Then
                    ActualResultsInsert.Parameters.Add("@MoveToPayRoll", SqlDbType.Date).Value = DBNull.Value
                Else
                    ActualResultsInsert.Parameters.Add("@MoveToPayRoll", SqlDbType.Date).Value = MoveToPayRoll.Text
                End If
                ' The user comes from My.Settings.user_in, and DateCreated uses the client
                ' machine's clock.
                ActualResultsInsert.Parameters.Add("@UserCreated", SqlDbType.NVarChar).Value = My.Settings.user_in
                ActualResultsInsert.Parameters.Add("@DateCreated", SqlDbType.DateTime).Value = Date.Now
                ' Conn is shared by the whole form and must be closed on entry. Opening an already
                ' open SqlConnection throws InvalidOperationException, which ends in the Catch
                ' message.
                Conn.Open()

                Dim RowsEf As Integer = ActualResultsInsert.ExecuteNonQuery()
                ' A nonzero Integer converts to True. If no row is reported, the form stays in
                ' "new" mode, so the next click inserts again.
                If (RowsEf) Then
                    ' The same command and open connection are reused to read back the oto this
                    ' session just inserted (@@IDENTITY), which is kept in oto.Text as the key for
                    ' later updates (WHERE oto=@oto). The insert parameters stay attached but the
                    ' SELECT does not use them.
                    ActualResultsInsert.CommandText = "SELECT @@IDENTITY"
                    ' ExecuteScalar returns an Object, and it is converted to text implicitly for
                    ' oto.Text.
                    oto.Text = ActualResultsInsert.ExecuteScalar
                    msgbox_save2n("تم الحفظ  بنجاح ")
                    Conn.Close()
                    ' From here on hala.Text is "edit", so Button2 runs the UPDATE branch against
                    ' the oto just read. lok_docs is called after the connection is closed.
                    hala.Text = "edit"
                    hala2.Text = "تعديل"
                    Button2.Text = "تحديث"
                    lok_docs()
                End If
                ' Closing a SqlConnection that is already closed does not throw, so this second
                ' Close after the success path has no effect.
                Conn.Close()
            Catch ex As Exception
                ' Every exception gets the same message: conversion failures, SQL errors and an
                ' already open connection alike. The mode is left unchanged, so the user can
                ' correct the input and retry the insert.
                msgbox_f0("حدث خطأ غير معروف أثناء تخزين البيانات يرجى التدقيق والمحاوله مره أخرى ")
                Conn.Close()
            End Try

        ElseIf hala.Text = "edit" Then
            Try
                Dim InsertSQL As String
                ' The UPDATE does not set EmploGID, VacationID, VacationSource, UserCreated or
                ' DateCreated. Those columns keep the values written at insert time.
                InsertSQL = "UPDATE EmploVacations SET VacationEmploSeq=@VacationEmploSeq,VacationRequestID=@VacationRequestID
                                                ,VacationTtypeID=@VacationTtypeID,VacationTtype=@VacationTtype,VacationCalculationID=@VacationCalculationID
                                                ,VacationEditDate=@VacationEditDate
                                                ,VacationCalculation=@VacationCalculation,VacationDays=@VacationDays
                                                ,VacationFromDate=@VacationFromDate
                                                ,VacationToDate=@VacationToDate,VacationReturn=@VacationReturn
                                                ,VacationReturnDate=@VacationReturnDate,VacationOver=@VacationOver
                                                ,VacationOverDayes=@VacationOverDayes,VacationOverCut=@VacationOverCut
                                                ,VacationMemo=@VacationMemo
                                                ,VacationTurnOffAlerts=@VacationTurnOffAlerts
                                                ,VacationAlertsDayes=@VacationAlertsDayes
                                                ,HiringDate=@HiringDate
                                                ,ServiceDuration=@ServiceDuration 
                                                ,NormalVacationDeserv=@NormalVacationDeserv 
                                                ,NormalVacationTaken=@NormalVacationTaken 
                                                ,NormalVacationTakenBefor=@NormalVacationTakenBefor 
                                                ,NormalVacationBalance=@NormalVacationBalance 
                                                ,MakeEndVacation=@MakeEndVacation 
                                                ,NormalVacationBalanceCut=@NormalVacationBalanceCut 
                                                ,EndVacationAmount=@EndVacationAmount 
                                                ,MoveToPayRoll=@MoveToPayRoll,ArName=@ArName
                                                ,UserModified=@UserModified,DateModified=@DateModified     
                                                 WHERE oto=@oto "

                Dim ActualResultsInsert As New SqlCommand(InsertSQL, Conn)

                ' oto.Text must hold the integer key of the loaded or just-inserted row. If it is
                ' empty or not a number, the command fails and the Catch shows the generic
                ' message.
                ActualResultsInsert.Parameters.Add("@oto", SqlDbType.Int).Value = oto.Text
                ActualResultsInsert.Parameters.Add("@VacationEditDate", SqlDbType.Date).Value = VacationEditDate.Text
                ActualResultsInsert.Parameters.Add("@VacationEmploSeq", SqlDbType.Int).Value = VacationEmploSeq.Text
                ActualResultsInsert.Parameters.Add("@VacationRequestID", SqlDbType.Int).Value = VacationRequestID.Text
                ActualResultsInsert.Parameters.Add("@VacationTtypeID", SqlDbType.Int).Value = VacationTtypeID.Text
                ActualResultsInsert.Parameters.Add("@VacationTtype", SqlDbType.NVarChar).Value = VacationTtype.Text
                ActualResultsInsert.Parameters.Add("@VacationCalculationID", SqlDbType.Int).Value = VacationCalculationID.Text
                ActualResultsInsert.Parameters.Add("@VacationCalculation", SqlDbType.NVarChar).Value = VacationCalculation.Text
                ActualResultsInsert.Parameters.Add("@VacationDays", SqlDbType.Decimal).Value = VacationDays.Text
                If Not (IsDate(VacationFromDate.Text)) Then
                    ActualResultsInsert.Parameters.Add("@VacationFromDate", SqlDbType.Date).Value = DBNull.Value
                Else
                    ActualResultsInsert.Parameters.Add("@VacationFromDate", SqlDbType.Date).Value = VacationFromDate.Text
                End If
                If Not (IsDate(VacationToDate.Text)) Then
                    ActualResultsInsert.Parameters.Add("@VacationToDate", SqlDbType.Date).Value = DBNull.Value
                Else
                    ActualResultsInsert.Parameters.Add("@VacationToDate", SqlDbType.Date).Value = VacationToDate.Text
                End If
                ActualResultsInsert.Parameters.Add("@VacationReturn", SqlDbType.Bit).Value = VacationReturn.Checked
                If Not (IsDate(VacationReturnDate.Text)) Then
                    ActualResultsInsert.Parameters.Add("@VacationReturnDate", SqlDbType.Date).Value = DBNull.Value
                Else
                    ActualResultsInsert.Parameters.Add("@VacationReturnDate", SqlDbType.Date).Value = VacationReturnDate.Text
                End If
                ActualResultsInsert.Parameters.Add("@VacationOver", SqlDbType.Bit).Value = VacationOver.Checked
                ActualResultsInsert.Parameters.Add("@VacationOverDayes", SqlDbType.Int).Value = VacationOverDayes.Text
                ActualResultsInsert.Parameters.Add("@VacationOverCut", SqlDbType.Bit).Value = VacationOverCut.Checked
                ActualResultsInsert.Parameters.Add("@VacationMemo", SqlDbType.NVarChar).Value = VacationMemo.Text
                ActualResultsInsert.Parameters.Add("@ArName", SqlDbType.NVarChar).Value = ArName.Text
                ActualResultsInsert.Parameters.Add("@VacationTurnOffAlerts", SqlDbType.Bit).Value = VacationTurnOffAlerts.Checked
                ActualResultsInsert.Parameters.Add("@VacationAlertsDayes", SqlDbType.Int).Value = VacationAlertsDayes.Text
                If Not (IsDate(HiringDate.Text)) Then
                    ActualResultsInsert.Parameters.Add("@HiringDate", SqlDbType.Date).Value = DBNull.Value
                Else
                    ActualResultsInsert.Parameters.Add("@HiringDate", SqlDbType.Date).Value = HiringDate.Text
                End If
                ActualResultsInsert.Parameters.Add("@ServiceDuration", SqlDbType.NVarChar).Value = ServiceDuration.Text
                ActualResultsInsert.Parameters.Add("@NormalVacationDeserv", SqlDbType.Decimal).Value = NormalVacationDeserv.Text
                ActualResultsInsert.Parameters.Add("@NormalVacationTaken", SqlDbType.Int).Value = CInt(NormalVacationTaken.Text)
                ActualResultsInsert.Parameters.Add("@NormalVacationTakenBefor", SqlDbType.Int).Value = CInt(NormalVacationTakenBefor.Text)
                ActualResultsInsert.Parameters.Add("@NormalVacationBalance", SqlDbType.Decimal).Value = NormalVacationBalance.Text
                ActualResultsInsert.Parameters.Add("@MakeEndVacation", SqlDbType.Bit).Value = MakeEndVacation.Checked
                ActualResultsInsert.Parameters.Add("@NormalVacationBalanceCut", SqlDbType.Decimal).Value = NormalVacationBalanceCut.Text
                ActualResultsInsert.Parameters.Add("@EndVacationAmount", SqlDbType.Decimal).Value = EndVacationAmount.Text
                If Not (IsDate(MoveToPayRoll.Text)) Then
                    ActualResultsInsert.Parameters.Add("@MoveToPayRoll", SqlDbType.Date).Value = DBNull.Value
                Else
                    ActualResultsInsert.Parameters.Add("@MoveToPayRoll", SqlDbType.Date).Value = MoveToPayRoll.Text
                End If
                ' Edits record the current user and client time in separate modified columns, so
                ' the creation audit values are preserved.
                ActualResultsInsert.Parameters.Add("@UserModified", SqlDbType.NVarChar).Value = My.Settings.user_in
                ActualResultsInsert.Parameters.Add("@DateModified", SqlDbType.DateTime).Value = Date.Now

                Conn.Open()

                Dim RowsEffected As Integer = ActualResultsInsert.ExecuteNonQuery()
                ' The success message and lok_docs appear only when the WHERE matched a row. If no
                ' row has that oto, nothing changes and no message is shown.
                If (RowsEffected) Then
                    msgbox_save2n("تم التعديل  بنجاح ")
                    lok_docs()
                    Conn.Close()
                End If
                Conn.Close()
                ' The form closes after any UPDATE that did not throw, even one that matched no
                ' row. After an exception it stays open with the entered values.
                Me.Close()

            Catch ex As Exception
                msgbox_f0("حدث خطأ غير معروف أثناء تخزين البيانات يرجى التدقيق والمحاوله مره أخرى ")
                Conn.Close()
            End Try
        End If

    End Sub
    ''' <summary>
    ''' Lets through only digit keys, Backspace and ".". Any other character, including "-" and
    ''' letters, is cancelled, so negative numbers cannot be typed. Only the single key is checked,
    ''' so a second "." is also accepted.
    ''' </summary>
    Private Sub e_nom_KeyPress(sender As Object, e As KeyPressEventArgs)
        If Not (IsNumeric(e.KeyChar) OrElse e.KeyChar = vbBack OrElse e.KeyChar = ".") Then
            ' cancel the key press.
            e.Handled = True
        End If

    End Sub
    ''' <summary>
    ''' Applies the same digit, Backspace and "." filter as e_nom_KeyPress.
    ''' </summary>
    Private Sub ContractSalaryBasic_KeyPress(sender As Object, e As KeyPressEventArgs)
        If Not (IsNumeric(e.KeyChar) OrElse e.KeyChar = vbBack OrElse e.KeyChar = ".") Then
            ' cancel the key press.
            e.Handled = True
        End If
    End Sub
    Private Sub ContractSalaryInsurance_KeyPress(sender As Object, e As KeyPressEventArgs)
        If Not (IsNumeric(e.KeyChar) OrElse e.KeyChar = vbBack OrElse e.KeyChar = ".") Then
            ' cancel the key press.
            e.Handled = True
        End If
    End Sub
    Private Sub ContractSalaryHousing_KeyPress(sender As Object, e As KeyPressEventArgs)
        If Not (IsNumeric(e.KeyChar) OrElse e.KeyChar = vbBack OrElse e.KeyChar = ".") Then
            ' cancel the key press.
            e.Handled = True
        End If
    End Sub
    Private Sub ContractSalaryTransportationPer_KeyPress(sender As Object, e As KeyPressEventArgs)
        If Not (IsNumeric(e.KeyChar) OrElse e.KeyChar = vbBack OrElse e.KeyChar = ".") Then
            ' cancel the key press.
            e.Handled = True
        End If
    End Sub
    Private Sub ContractSalaryTransportation_KeyPress(sender As Object, e As KeyPressEventArgs)
        If Not (IsNumeric(e.KeyChar) OrElse e.KeyChar = vbBack OrElse e.KeyChar = ".") Then
            ' cancel the key press.
            e.Handled = True
        End If
    End Sub
    Private Sub ContractSalaryFood_KeyPress(sender As Object, e As KeyPressEventArgs)
        If Not (IsNumeric(e.KeyChar) OrElse e.KeyChar = vbBack OrElse e.KeyChar = ".") Then
            ' cancel the key press.
            e.Handled = True
        End If
    End Sub
    Private Sub ContractSalaryContact_KeyPress(sender As Object, e As KeyPressEventArgs)
        If Not (IsNumeric(e.KeyChar) OrElse e.KeyChar = vbBack OrElse e.KeyChar = ".") Then
            ' cancel the key press.
            e.Handled = True
        End If
    End Sub
    Private Sub ContractSalaryOther_KeyPress(sender As Object, e As KeyPressEventArgs)
        If Not (IsNumeric(e.KeyChar) OrElse e.KeyChar = vbBack OrElse e.KeyChar = ".") Then
            ' cancel the key press.
            e.Handled = True
        End If
    End Sub
    ''' <summary>
    ''' Applies the same key filter again, for this box.
    ''' </summary>
    Private Sub ContractSalaryAll_KeyPress(sender As Object, e As KeyPressEventArgs)
        If Not (IsNumeric(e.KeyChar) OrElse e.KeyChar = vbBack OrElse e.KeyChar = ".") Then
            ' cancel the key press.
            e.Handled = True
        End If
    End Sub
    ''' <summary>
    ''' Reads the box from sender, so any TextBox can share this handler. When the last character is
    ''' deleted, "0" is put back at once, which keeps the box from staying empty between saves.
    ''' </summary>
    Private Sub ContractSalaryBasic_KeyUp(sender As Object, e As KeyEventArgs)
        Dim ContractSalaryBasicTXT As TextBox = CType(sender, TextBox)
        If String.IsNullOrEmpty(ContractSalaryBasicTXT.Text) Then
            ContractSalaryBasicTXT.Text = "0"
        End If
    End Sub

    Private Sub DTP1_ValueChanged(sender As Object, e As EventArgs) Handles DTP1.ValueChanged
        ' The picker text is read back with CDate and rewritten as dd/MM/yyyy. The save checks
        ' later parse that text with CDate and IsDate, which depends on the current culture
        ' reading this format.
        VacationFromDate.Text = Format(CDate(DTP1.Text), "dd/MM/yyyy")
        ' Only the statements after this line are covered, so a failure in the line above still
        ' raises an error.
        On Error Resume Next
        ' The count includes both end days. Example: a to date four days after the from date gives
        ' 4 + 1 = 5, and a to date one day before the from date gives 0. If the to box holds no
        ' date, the error is skipped and VacationDays keeps its old value.
        VacationDays.Text = DateDiff(DateInterval.Day, CDate(VacationFromDate.Text), CDate(VacationToDate.Text)) + 1
    End Sub

    Private Sub DateTimePicker1_ValueChanged(sender As Object, e As EventArgs) Handles DTP2.ValueChanged
        ' The end-date picker fills VacationToDate the same way. It then recomputes both the day
        ' count and the overstay.
        VacationToDate.Text = Format(CDate(DTP2.Text), "dd/MM/yyyy")
        On Error Resume Next
        VacationDays.Text = DateDiff(DateInterval.Day, CDate(VacationFromDate.Text), CDate(VacationToDate.Text)) + 1
        ' Counts the days strictly between the end date and the return date. Example: a return
        ' three days after the end date gives 3 − 1 = 2, and a return the next day gives 0. If the
        ' return box holds no date, this line is skipped, the old value stays, and the check below
        ' still runs on it.
        VacationOverDayes.Text = DateDiff(DateInterval.Day, CDate(VacationToDate.Text), CDate(VacationReturnDate.Text)) - 1
        ' Val of an empty text is 0. The checkbox is only ever set here and never cleared, so a
        ' later shorter overstay leaves it ticked.
        If Val(VacationOverDayes.Text) > 0 Then
            VacationOver.Checked = True
        End If
    End Sub

    ''' <summary>
    ''' Attachments are refused only in "view" mode. They are otherwise allowed in both new and edit
    ''' modes.
    ''' </summary>
    Private Sub Button16_Click(sender As Object, e As EventArgs) Handles Button16.Click
        If hala.Text = "view" Then
            msgbox_f0("لا يمكن الارفاق في وضعية الاستعراض")
            Exit Sub
        End If

        Dim openFileDialog1 = New OpenFileDialog()

        ' The Filter string holds three description and pattern pairs. The first pair, all files,
        ' is the one shown by default.
        openFileDialog1.Filter = "All files (*.*)|*.*|All Pdffiles (*.pdf)|*.pdf|Image Files(*.BMP;*.JPG;*.JPeG;*.tif;*.tiff;*.GIF)|*.BMP;*.JPG;*.JPeG;*.tif;*.tiff;*.GIF"
        openFileDialog1.Multiselect = True


        ' These form-level fields are cleared before the dialog opens, so a cancelled dialog
        ' leaves them empty and calls nothing.
        txt_Descriptions = ""
        txt_FileNameUniques = ""
        txt_FileName = ""
        fill_full_Path = ""


        If openFileDialog1.ShowDialog() = DialogResult.OK Then


            Dim rv As String
            Dim FolderName As String
            Dim FleNm As String
            Dim strPath As String

            For Each FleNm In openFileDialog1.FileNames
                ' Each file gets a fresh GUID, so two selected files with the same name still get
                ' different unique names.
                rv = System.Guid.NewGuid.ToString()
                strPath = System.IO.Path.GetExtension(FleNm)
                ' The unique name is FolderName, a backslash, the GUID and the original extension.
                ' Example: "scan.pdf" becomes FolderName & "\" & the GUID & ".pdf".
                rv = FolderName & "\" & rv & strPath


                ' The description and the file name both take the original name without its
                ' folder, while fill_full_Path keeps the full selected path.
                txt_Descriptions = System.IO.Path.GetFileName(FleNm)
                txt_FileNameUniques = rv
                txt_FileName = System.IO.Path.GetFileName(FleNm)
                fill_full_Path = FleNm

                ' save() runs once per file, right after these fields are set for that file. The
                ' next iteration then overwrites them.
                save()

            Next FleNm


        End If
    End Sub
End Class
