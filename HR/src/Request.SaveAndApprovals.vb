Imports System.Data.SqlClient
Imports System.Net.Mail
Partial Public Class Request
    Inherits Form


    ''' <summary>
    ''' Saves the request form to RequestMain and, for a new request, builds its approval chain in
    ''' RequestAproves and starts the mail flow. Button2_Click checks the type and date, fills empty
    ''' numeric boxes with 0, and copies sanction fields into the generic ones. It then inserts a
    ''' row when hala is "new" or updates the row by oto when hala is "edit". After a successful
    ''' insert it calls add_Aproves, which writes an order-0 row for the current user and then rows
    ''' for each PropRequestSub step of the request type, each one order above the highest already
    ''' stored. It then points Aprove_otoS at the order-1 row so mail_to_next reads that step's
    ''' EmailToNext flag. The four KeyPress handlers at the end share one filter that lets through
    ''' only numbers, backspace and the dot.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click

        ' Both checks stop the save with a message before anything is written. IsDate accepts any
        ' text VB can read as a date under the current culture.
        If String.IsNullOrEmpty(RequestType.Text) Then msgbox_f0("يجب تسجيل نوع الطلب ") : Exit Sub
        If Not IsDate(RequestDate.Text) Then msgbox_f0("يجب تسجيل تاريخ الطلب ") : Exit Sub


        Dim found As New List(Of Control)()
        For Each txt As TextBox In FindControlRecursive(found, Me, GetType(TextBox))
            ' A box tagged Num that was left empty gets "0", so the Int and Decimal parameters
            ' filled from such boxes below have a number to convert instead of empty text. Boxes
            ' that already hold text keep it as typed.
            If txt.Tag = "Num" And String.IsNullOrEmpty(txt.Text) Then
                txt.Text = "0"
            End If

        Next

        ' This is the same test mail_to_next uses to choose print_reqestJaz. For a sanction, the
        ' generic date and text fields are overwritten from the sanction fields, so
        ' RequestRequestDate and RequestText carry the sanction date and name into RequestMain and
        ' into the normal report.
        If (RequestType.Text.Contains("جزاء")) Then
            RequestRequestDate.Text = SanctionsDate.Text
            RequestText.Text = SanctionsName.Text

        End If

        ' hala holds the form's mode. "new" inserts a row keyed by the RequestID on screen, and
        ' "edit" updates the row whose oto is on screen. Any other value saves nothing.
        If hala.Text = "new" Then
            Dim sqlinsert As String = "INSERT INTO RequestMain (RequestID,RequestSource,RequestDate,RequestType,RequestTypeID
                                                        ,RequestUserIDIn,RequestUserNameIn,RequestEmploGID,RequestEmploArName
                                                        ,EOrgID,EOrgArName,RequestRequestDate,RequestText
                                                        ,SanctionsDate,SanctionsType,SanctionsID,SanctionsName,SanctionsRepet
                                                        ,SanctionsAction,SanctionsAmount,SanctionsCutDate
                                                        ,UserCreated,DateCreated
                                                    )values (
                                                         @RequestID,@RequestSource,@RequestDate,@RequestType,@RequestTypeID
                                                        ,@RequestUserIDIn,@RequestUserNameIn,@RequestEmploGID,@RequestEmploArName
                                                        ,@EOrgID,@EOrgArName,@RequestRequestDate,@RequestText
                                                        ,@SanctionsDate,@SanctionsType,@SanctionsID,@SanctionsName,@SanctionsRepet
                                                        ,@SanctionsAction,@SanctionsAmount,@SanctionsCutDate
                                                        ,@UserCreated,@DateCreated
                                                    )"
            Dim cmdinsert As New SqlCommand(sqlinsert, Conn)
            ' Text is assigned straight to typed parameters and converted to Int, Decimal or Date
            ' only when the command runs, so text that can't convert throws at ExecuteNonQuery.
            cmdinsert.Parameters.Add("@RequestID", SqlDbType.Int).Value = RequestID.Text
            cmdinsert.Parameters.Add("@RequestSource", SqlDbType.NVarChar).Value = "طلب داخلي"
            If Not IsDate(RequestDate.Text) Then
                cmdinsert.Parameters.Add("@RequestDate", SqlDbType.Date).Value = System.DBNull.Value
            Else
                cmdinsert.Parameters.Add("@RequestDate", SqlDbType.Date).Value = RequestDate.Text
            End If
            cmdinsert.Parameters.Add("@RequestType", SqlDbType.NVarChar).Value = RequestType.Text
            cmdinsert.Parameters.Add("@RequestTypeID", SqlDbType.Int).Value = RequestTypeID.Text
            cmdinsert.Parameters.Add("@RequestUserIDIn", SqlDbType.Int).Value = U_UserID
            cmdinsert.Parameters.Add("@RequestUserNameIn", SqlDbType.NVarChar).Value = U_UserName
            ' Button11 clears the employee to "0", so a request saved after that click stores
            ' employee GID 0.
            cmdinsert.Parameters.Add("@RequestEmploGID", SqlDbType.Int).Value = RequestEmploGID.Text
            cmdinsert.Parameters.Add("@RequestEmploArName", SqlDbType.NVarChar).Value = RequestEmploArName.Text
            cmdinsert.Parameters.Add("@EOrgID", SqlDbType.Int).Value = EOrgID.Text
            cmdinsert.Parameters.Add("@EOrgArName", SqlDbType.NVarChar).Value = EOrgArName.Text

            ' Every optional date follows one rule: text that IsDate rejects, including empty
            ' text, is stored as NULL instead of failing the insert.
            If Not IsDate(RequestRequestDate.Text) Then
                cmdinsert.Parameters.Add("@RequestRequestDate", SqlDbType.Date).Value = System.DBNull.Value
            Else
                cmdinsert.Parameters.Add("@RequestRequestDate", SqlDbType.Date).Value = RequestRequestDate.Text
            End If


            cmdinsert.Parameters.Add("@RequestText", SqlDbType.NVarChar).Value = RequestText.Text

            If Not IsDate(SanctionsDate.Text) Then
                cmdinsert.Parameters.Add("@SanctionsDate", SqlDbType.Date).Value = System.DBNull.Value
            Else
                cmdinsert.Parameters.Add("@SanctionsDate", SqlDbType.Date).Value = SanctionsDate.Text
            End If

            cmdinsert.Parameters.Add("@SanctionsType", SqlDbType.NVarChar).Value = SanctionsType.Text
            cmdinsert.Parameters.Add("@SanctionsID", SqlDbType.Int).Value = SanctionsID.Text
            cmdinsert.Parameters.Add("@SanctionsName", SqlDbType.NVarChar).Value = SanctionsName.Text
            cmdinsert.Parameters.Add("@SanctionsRepet", SqlDbType.Int).Value = SanctionsRepet.Text
            cmdinsert.Parameters.Add("@SanctionsAction", SqlDbType.NVarChar).Value = SanctionsAction.Text
            cmdinsert.Parameters.Add("@SanctionsAmount", SqlDbType.Decimal).Value = SanctionsAmount.Text


            If Not IsDate(SanctionsCutDate.Text) Then
                cmdinsert.Parameters.Add("@SanctionsCutDate", SqlDbType.Date).Value = System.DBNull.Value
            Else
                cmdinsert.Parameters.Add("@SanctionsCutDate", SqlDbType.Date).Value = SanctionsCutDate.Text
            End If


            cmdinsert.Parameters.Add("@UserCreated", SqlDbType.NVarChar).Value = U_UserID
            ' DateCreated takes the client machine's clock, not the server's.
            cmdinsert.Parameters.Add("@DateCreated", SqlDbType.DateTime).Value = DateTime.Now


            ' The Finally closes Conn even if the insert throws. There is no Catch, so such an
            ' error leaves the handler, and add_Aproves and the mail steps do not run.
            Conn.Open()
            Dim recInsert As Integer
            Try
                recInsert = cmdinsert.ExecuteNonQuery()
            Finally
                Conn.Close()
            End Try
            ' An Integer used in an If counts as True when nonzero, so this follow-up runs only
            ' when a row was inserted. add_Aproves has to write the approval rows before the
            ' DLookup below can find order 1.
            If recInsert Then
                Conn.Close()
                add_Aproves()
                msgbox_save2n("تم الحفظ  بنجاح ")
                fill_AproveRequest()
                fill_steps()
                ' With hala switched to "edit", a second click updates this row instead of
                ' inserting the same RequestID again.
                hala.Text = "edit"
                hala2.Text = "تعديل"
                Me.Button2.Text = "تحديث"

                ' add_Aproves numbers the creator's row 0, so order 1 is the first step taken from
                ' PropRequestSub. mail_to_next reads RequestAproves by Aprove_otoS, so this value
                ' must be set before that call. If step 1 has EmailToNext set, the mail goes to
                ' the position at order 2.
                Aprove_otoS.Text = NZ(DLookup("Aprove_oto", "RequestAproves", "RequestID='" & RequestID.Text & "' and AproveOrder='1' "))
                lok_docs()
                ' Nothing here runs in a transaction. A failure while printing or mailing leaves
                ' the saved request and its approval rows in place.
                mail_to_next()
            End If

        ElseIf hala.Text = "edit" Then
            ' The edit path changes only RequestMain: it doesn't rebuild the approval rows and
            ' sends no mail. Any exception in this block shows one generic message, closes Conn
            ' and leaves the form open.
            Try
                Dim sqlupdate As String = "UPDATE RequestMain SET RequestSource=@RequestSource
                                                ,RequestDate=@RequestDate,RequestType=@RequestType,RequestTypeID=@RequestTypeID
                                                ,RequestUserIDIn=@RequestUserIDIn,RequestUserNameIn=@RequestUserNameIn
                                                ,RequestEmploGID=@RequestEmploGID,RequestEmploArName=@RequestEmploArName
                                                ,EOrgID=@EOrgID,EOrgArName=@EOrgArName
                                                ,RequestRequestDate=@RequestRequestDate,RequestText=@RequestText
                                                ,SanctionsDate=@SanctionsDate,SanctionsType=@SanctionsType
                                                ,SanctionsID=@SanctionsID,SanctionsName=@SanctionsName
                                                ,SanctionsRepet=@SanctionsRepet,SanctionsAction=@SanctionsAction
                                                ,SanctionsAmount=@SanctionsAmount,SanctionsCutDate=@SanctionsCutDate
                                                ,UserModified=@UserModified,DateModified=@DateModified     
                                                 WHERE oto=@oto "
                Dim CmdUpdate As New SqlCommand(sqlupdate, Conn)


                ' oto picks the row to update. RequestID is not in the SET list, so it keeps the
                ' value it had when first saved.
                CmdUpdate.Parameters.Add("@oto", SqlDbType.Int).Value = oto.Text

                CmdUpdate.Parameters.Add("@RequestSource", SqlDbType.NVarChar).Value = "طلب داخلي"
                If Not IsDate(RequestDate.Text) Then
                    CmdUpdate.Parameters.Add("@RequestDate", SqlDbType.Date).Value = System.DBNull.Value
                Else
                    CmdUpdate.Parameters.Add("@RequestDate", SqlDbType.Date).Value = RequestDate.Text
                End If
                CmdUpdate.Parameters.Add("@RequestType", SqlDbType.NVarChar).Value = RequestType.Text
                CmdUpdate.Parameters.Add("@RequestTypeID", SqlDbType.Int).Value = RequestTypeID.Text
                CmdUpdate.Parameters.Add("@RequestUserIDIn", SqlDbType.Int).Value = U_UserID
                CmdUpdate.Parameters.Add("@RequestUserNameIn", SqlDbType.NVarChar).Value = U_UserName
                CmdUpdate.Parameters.Add("@RequestEmploGID", SqlDbType.Int).Value = RequestEmploGID.Text
                CmdUpdate.Parameters.Add("@RequestEmploArName", SqlDbType.NVarChar).Value = RequestEmploArName.Text
                CmdUpdate.Parameters.Add("@EOrgID", SqlDbType.Int).Value = EOrgID.Text
                CmdUpdate.Parameters.Add("@EOrgArName", SqlDbType.NVarChar).Value = EOrgArName.Text
                If Not IsDate(RequestRequestDate.Text) Then
                    CmdUpdate.Parameters.Add("@RequestRequestDate", SqlDbType.Date).Value = System.DBNull.Value
                Else
                    CmdUpdate.Parameters.Add("@RequestRequestDate", SqlDbType.Date).Value = RequestRequestDate.Text
                End If
                CmdUpdate.Parameters.Add("@RequestText", SqlDbType.NVarChar).Value = RequestText.Text

                If Not IsDate(SanctionsDate.Text) Then
                    CmdUpdate.Parameters.Add("@SanctionsDate", SqlDbType.Date).Value = System.DBNull.Value
                Else
                    CmdUpdate.Parameters.Add("@SanctionsDate", SqlDbType.Date).Value = SanctionsDate.Text
                End If
                CmdUpdate.Parameters.Add("@SanctionsType", SqlDbType.NVarChar).Value = SanctionsType.Text
                CmdUpdate.Parameters.Add("@SanctionsID", SqlDbType.Int).Value = SanctionsID.Text
                CmdUpdate.Parameters.Add("@SanctionsName", SqlDbType.NVarChar).Value = SanctionsName.Text
                CmdUpdate.Parameters.Add("@SanctionsRepet", SqlDbType.Int).Value = SanctionsRepet.Text
                CmdUpdate.Parameters.Add("@SanctionsAction", SqlDbType.NVarChar).Value = SanctionsAction.Text
                CmdUpdate.Parameters.Add("@SanctionsAmount", SqlDbType.Decimal).Value = SanctionsAmount.Text

                If Not IsDate(SanctionsCutDate.Text) Then
                    CmdUpdate.Parameters.Add("@SanctionsCutDate", SqlDbType.Date).Value = System.DBNull.Value
                Else
                    CmdUpdate.Parameters.Add("@SanctionsCutDate", SqlDbType.Date).Value = SanctionsCutDate.Text
                End If

                CmdUpdate.Parameters.Add("@UserModified", SqlDbType.NVarChar).Value = My.Settings.user_in
                CmdUpdate.Parameters.Add("@DateModified", SqlDbType.DateTime).Value = DateTime.Now

                Conn.Open()
                Dim recUpdate = CmdUpdate.ExecuteNonQuery()
                ' A nonzero count shows the message and calls lok_docs. When no row matches,
                ' nothing is shown, yet the form still closes below.
                If recUpdate Then
                    msgbox_save2n("تم التعديل  بنجاح ")
                    lok_docs()
                    Conn.Close()
                End If
                ' Closing a SqlConnection that is already closed does nothing, so this second
                ' Close is harmless after the one above.
                Conn.Close()
                Me.Close()
            Catch ex As Exception
                msgbox_f0("حدث خطأ غير معروف أثناء تخزين البيانات يرجى التدقيق والمحاوله مره أخرى ")
                Conn.Close()
            End Try
        End If

    End Sub

    ''' <summary>
    ''' Writes the approval chain for the current RequestID. sqx holds the highest AproveOrder
    ''' stored so far: after each insert it is re-read as MAX(AproveOrder) for the request, and the
    ''' next row takes sqx + 1. For example, a creator row, then a 1000 step, a 1002 step with three
    ''' LoopL items and one plain step gives orders 0, 1, 2, 3, 4 and 5.
    ''' </summary>
    Sub add_Aproves()

        ' fill_all_tree runs before any insert. The 1001 and 1002 cases below read LoopL, so its
        ' items must be in place by the time the loop reaches them.
        fill_all_tree()

        Try
            sqx = 0
            ' Order 0 records who saved the request: the current user's position, ID and name,
            ' with AproveCaseID 0 and RequestDate as its date.
            Dim sqlinsert As String = "INSERT INTO RequestAproves (RequestID,AproveOrder,AproveCase,AproveCaseID,AprovePositionID,AprovePositionName,AproveGID,AproveArName,AproveDate)values (@RequestID,@AproveOrder,@AproveCase,@AproveCaseID,@AprovePositionID,@AprovePositionName,@AproveGID,@AproveArName,@AproveDate)"

            Dim cmdinsert As New SqlCommand(sqlinsert, Conn)
            Conn.Open()
            cmdinsert.Parameters.Add("@RequestID", SqlDbType.Int).Value = RequestID.Text
            cmdinsert.Parameters.Add("@AproveOrder", SqlDbType.Int).Value = sqx
            cmdinsert.Parameters.Add("@AproveCase", SqlDbType.NVarChar).Value = "إنشاء"
            cmdinsert.Parameters.Add("@AproveCaseID", SqlDbType.Int).Value = "0"
            cmdinsert.Parameters.Add("@AproveDate", SqlDbType.Date).Value = RequestDate.Text
            cmdinsert.Parameters.Add("@AprovePositionID", SqlDbType.Int).Value = U_UserPositionID

            cmdinsert.Parameters.Add("@AprovePositionName", SqlDbType.NVarChar).Value = U_UserPositionName
            cmdinsert.Parameters.Add("@AproveGID", SqlDbType.Int).Value = U_UserID

            cmdinsert.Parameters.Add("@AproveArName", SqlDbType.NVarChar).Value = U_UserName


            Dim recInsert = cmdinsert.ExecuteNonQuery()

            If recInsert Then

                ' The same command is reused with a new text. Its parameters stay attached, but
                ' the SELECT refers only to @RequestID. ExecuteScalar returns the new maximum,
                ' which is 0 when this is the request's only row.
                cmdinsert.CommandText = "SELECT MAX(AproveOrder) FROM RequestAproves WHERE RequestID = @RequestID"
                sqx = cmdinsert.ExecuteScalar

                Conn.Close()
            End If
            Conn.Close()

        Catch ex As Exception
            ' An error here only shows a message. sqx is still 0 from above, so any step rows
            ' written below start numbering at 1.
            MsgBox(ex.ToString)
        End Try

        Try

            '=================================================
            Dim cmd8 As SqlCommand
            Dim SDA8 As SqlDataAdapter
            Dim DS8 As DataSet

            Dim SQLgsub2 As String = String.Empty

            ' Steps are read from PropRequestSub, matching its RequestID column against this
            ' form's RequestTypeID, not against the request's own ID. Each returned row becomes
            ' the next AproveOrder, in the order the query returns the rows.
            SQLgsub2 = "SELECT * from PropRequestSub WHERE RequestID = @RequestID"

            cmd8 = New SqlCommand(SQLgsub2, Conn)
            cmd8.Parameters.Add("@RequestID", SqlDbType.NVarChar).Value = RequestTypeID.Text
            SDA8 = New SqlDataAdapter(cmd8)
            DS8 = New DataSet
            SDA8.Fill(DS8, "Table")

            For index As Integer = 0 To DS8.Tables(0).Rows.Count - 1
                ' PositionID decides how a step is written. A 1000 step is stored already filled
                ' in: AproveGID and AproveArName come from the request's employee, AproveCaseID is
                ' 0 and the date is RequestDate. The other cases write pending rows with
                ' AproveCaseID 9 and a NULL date, GID and name.
                If DS8.Tables(0).Rows(index)("PositionID").ToString = "1000" Then

                    '===========================================================
                    Dim RID As String = RequestID.Text
                    Dim rst As String = DS8.Tables(0).Rows(index)("RequestStep").ToString
                    Dim rpid As String = DS8.Tables(0).Rows(index)("PositionID").ToString
                    Dim rpname As String = DS8.Tables(0).Rows(index)("PositionName").ToString

                    'اضافة امر اوتوشنات
                    Dim sqlinsert As String = "INSERT INTO RequestAproves (RequestID,AproveOrder,AproveCase,AprovePositionID
                                                        ,AprovePositionName,AproveCaseID,AproveDate
                                                        ,AproveGID,AproveArName,SMSToMe,SMSToNext,EmailToNext
                                                        )values (@RequestID,@AproveOrder,@AproveCase,@AprovePositionID
                                                        ,@AprovePositionName,@AproveCaseID,@AproveDate
                                                        ,@AproveGID,@AproveArName,@SMSToMe,@SMSToNext,@EmailToNext
                                                        )"
                    Dim cmdinsert2 As New SqlCommand(sqlinsert, Conn)
                    Conn.Open()
                    cmdinsert2.Parameters.Add("@RequestID", SqlDbType.Int).Value = RID
                    cmdinsert2.Parameters.Add("@AproveOrder", SqlDbType.Int).Value = sqx + 1
                    cmdinsert2.Parameters.Add("@AproveCase", SqlDbType.NVarChar).Value = "تقديم"
                    cmdinsert2.Parameters.Add("@AproveCaseID", SqlDbType.Int).Value = "0"
                    cmdinsert2.Parameters.Add("@AproveDate", SqlDbType.Date).Value = RequestDate.Text
                    cmdinsert2.Parameters.Add("@AproveGID", SqlDbType.Int).Value = RequestEmploGID.Text
                    cmdinsert2.Parameters.Add("@AproveArName", SqlDbType.NVarChar).Value = RequestEmploArName.Text
                    cmdinsert2.Parameters.Add("@AprovePositionID", SqlDbType.Int).Value = rpid
                    cmdinsert2.Parameters.Add("@AprovePositionName", SqlDbType.NVarChar).Value = rpname
                    ' The flags are passed as their text, and the Bit parameter converts "True" or
                    ' "False" when the command runs. Every case copies these three flags from the
                    ' PropRequestSub row. EmailToNext is the flag mail_to_next reads later.
                    cmdinsert2.Parameters.Add("@SMSToMe", SqlDbType.Bit).Value = DS8.Tables(0).Rows(index)("SMSToMe").ToString
                    cmdinsert2.Parameters.Add("@SMSToNext", SqlDbType.Bit).Value = DS8.Tables(0).Rows(index)("SMSToNext").ToString
                    cmdinsert2.Parameters.Add("@EmailToNext", SqlDbType.Bit).Value = DS8.Tables(0).Rows(index)("EmailToNext").ToString


                    Dim recInsert2 = cmdinsert2.ExecuteNonQuery()

                    If recInsert2 Then
                        cmdinsert2.CommandText = "SELECT MAX(AproveOrder) FROM RequestAproves WHERE RequestID = @RequestID"
                        sqx = cmdinsert2.ExecuteScalar

                        Conn.Close()
                    End If
                    Conn.Close()

                    '===========================================================

                ElseIf DS8.Tables(0).Rows(index)("PositionID").ToString = "1001" Then

                    '===========================================================
                    Dim RID As String = RequestID.Text
                    Dim rst As String = DS8.Tables(0).Rows(index)("RequestStep").ToString
                    Dim rpid As String = DS8.Tables(0).Rows(index)("PositionID").ToString
                    Dim rpname As String = DS8.Tables(0).Rows(index)("PositionName").ToString

                    'اضافة امر اوتوشنات
                    Dim sqlinsert As String = "INSERT INTO RequestAproves (RequestID,AproveOrder,AproveCase,AprovePositionID
                                                        ,AprovePositionName,AproveCaseID,AproveDate
                                                        ,AproveGID,AproveArName,SMSToMe,SMSToNext,EmailToNext
                                                        )values (@RequestID,@AproveOrder,@AproveCase,@AprovePositionID
                                                        ,@AprovePositionName,@AproveCaseID,@AproveDate
                                                        ,@AproveGID,@AproveArName,@SMSToMe,@SMSToNext,@EmailToNext
                                                        )"
                    Dim cmdinsert2 As New SqlCommand(sqlinsert, Conn)
                    Conn.Open()
                    cmdinsert2.Parameters.Add("@RequestID", SqlDbType.Int).Value = RID


                    ' The loop runs once, so a 1001 step takes its position ID and name from the
                    ' first LoopL item, columns 1 and 2. These replace the values read from the
                    ' PropRequestSub row above.
                    For index2 As Integer = 0 To 0
                        rpid = LoopL.Items(index2).SubItems(1).Text
                        rpname = LoopL.Items(index2).SubItems(2).Text
                    Next

                    cmdinsert2.Parameters.Add("@AproveOrder", SqlDbType.Int).Value = sqx + 1
                    cmdinsert2.Parameters.Add("@AproveCase", SqlDbType.NVarChar).Value = "غير محدد"
                    cmdinsert2.Parameters.Add("@AproveCaseID", SqlDbType.Int).Value = "9"
                    cmdinsert2.Parameters.Add("@AproveDate", SqlDbType.Date).Value = System.DBNull.Value
                    cmdinsert2.Parameters.Add("@AproveGID", SqlDbType.Int).Value = System.DBNull.Value
                    cmdinsert2.Parameters.Add("@AproveArName", SqlDbType.NVarChar).Value = System.DBNull.Value
                    cmdinsert2.Parameters.Add("@AprovePositionID", SqlDbType.Int).Value = rpid
                    cmdinsert2.Parameters.Add("@AprovePositionName", SqlDbType.NVarChar).Value = rpname
                    cmdinsert2.Parameters.Add("@SMSToMe", SqlDbType.Bit).Value = DS8.Tables(0).Rows(index)("SMSToMe").ToString
                    cmdinsert2.Parameters.Add("@SMSToNext", SqlDbType.Bit).Value = DS8.Tables(0).Rows(index)("SMSToNext").ToString
                    cmdinsert2.Parameters.Add("@EmailToNext", SqlDbType.Bit).Value = DS8.Tables(0).Rows(index)("EmailToNext").ToString


                    Dim recInsert2 = cmdinsert2.ExecuteNonQuery()

                    If recInsert2 Then
                        cmdinsert2.CommandText = "SELECT MAX(AproveOrder) FROM RequestAproves WHERE RequestID = @RequestID"
                        sqx = cmdinsert2.ExecuteScalar

                        Conn.Close()
                    End If
                    Conn.Close()

                    '===========================================================
                ElseIf DS8.Tables(0).Rows(index)("PositionID").ToString = "1002" Then

                    '===========================================================
                    For i As Integer = 0 To LoopL.Items.Count - 1


                        'اضافة امر اوتوشنات
                        Dim sqlinsert As String = "INSERT INTO RequestAproves (RequestID,AproveOrder,AproveCase,AprovePositionID
                                                        ,AprovePositionName,AproveCaseID,AproveDate
                                                        ,AproveGID,AproveArName,SMSToMe,SMSToNext,EmailToNext
                                                        )values (@RequestID,@AproveOrder,@AproveCase,@AprovePositionID
                                                        ,@AprovePositionName,@AproveCaseID,@AproveDate
                                                        ,@AproveGID,@AproveArName,@SMSToMe,@SMSToNext,@EmailToNext
                                                        )"
                        ' This case uses Conn2 instead of Conn. It is opened and closed once for
                        ' each item.
                        Dim cmdinsert2 As New SqlCommand(sqlinsert, Conn2)
                        Conn2.Open()
                        cmdinsert2.Parameters.Add("@RequestID", SqlDbType.Int).Value = RequestID.Text


                        cmdinsert2.Parameters.Add("@AproveOrder", SqlDbType.Int).Value = sqx + 1
                        cmdinsert2.Parameters.Add("@AproveCase", SqlDbType.NVarChar).Value = "غير محدد"
                        cmdinsert2.Parameters.Add("@AproveCaseID", SqlDbType.Int).Value = "9"
                        cmdinsert2.Parameters.Add("@AproveDate", SqlDbType.Date).Value = System.DBNull.Value
                        cmdinsert2.Parameters.Add("@AproveGID", SqlDbType.Int).Value = System.DBNull.Value
                        cmdinsert2.Parameters.Add("@AproveArName", SqlDbType.NVarChar).Value = System.DBNull.Value
                        cmdinsert2.Parameters.Add("@AprovePositionID", SqlDbType.Int).Value = LoopL.Items(i).SubItems(1).Text
                        cmdinsert2.Parameters.Add("@AprovePositionName", SqlDbType.NVarChar).Value = LoopL.Items(i).SubItems(2).Text
                        cmdinsert2.Parameters.Add("@SMSToMe", SqlDbType.Bit).Value = DS8.Tables(0).Rows(index)("SMSToMe").ToString
                        cmdinsert2.Parameters.Add("@SMSToNext", SqlDbType.Bit).Value = DS8.Tables(0).Rows(index)("SMSToNext").ToString
                        cmdinsert2.Parameters.Add("@EmailToNext", SqlDbType.Bit).Value = DS8.Tables(0).Rows(index)("EmailToNext").ToString


                        Dim recInsert2 = cmdinsert2.ExecuteNonQuery()

                        If recInsert2 Then
                            cmdinsert2.CommandText = "SELECT MAX(AproveOrder) FROM RequestAproves WHERE RequestID = @RequestID"
                            sqx = cmdinsert2.ExecuteScalar

                            Conn2.Close()
                        End If
                        Conn2.Close()
                    Next

                    '===========================================================

                Else
                    '===========================================================
                    Dim RID As String = RequestID.Text
                    Dim rst As String = DS8.Tables(0).Rows(index)("RequestStep").ToString
                    ' Any other PositionID is used as it stands: the pending row takes the
                    ' PropRequestSub row's own position ID and name.
                    Dim rpid As String = DS8.Tables(0).Rows(index)("PositionID").ToString
                    Dim rpname As String = DS8.Tables(0).Rows(index)("PositionName").ToString

                    'اضافة امر اوتوشنات
                    Dim sqlinsert As String = "INSERT INTO RequestAproves (RequestID,AproveOrder,AproveCase,AprovePositionID
                                                        ,AprovePositionName,AproveCaseID,AproveDate
                                                        ,AproveGID,AproveArName,SMSToMe,SMSToNext,EmailToNext
                                                        )values (@RequestID,@AproveOrder,@AproveCase,@AprovePositionID
                                                        ,@AprovePositionName,@AproveCaseID,@AproveDate
                                                        ,@AproveGID,@AproveArName,@SMSToMe,@SMSToNext,@EmailToNext
                                                        )"
                    Dim cmdinsert2 As New SqlCommand(sqlinsert, Conn)
                    ' Conn is closed before it is opened, so a Conn left open by an earlier step
                    ' doesn't make this Open throw.
                    Conn.Close()
                    Conn.Open()
                    cmdinsert2.Parameters.Add("@RequestID", SqlDbType.Int).Value = RID
                    cmdinsert2.Parameters.Add("@AproveOrder", SqlDbType.Int).Value = sqx + 1
                    cmdinsert2.Parameters.Add("@AproveCase", SqlDbType.NVarChar).Value = "غير محدد"
                    cmdinsert2.Parameters.Add("@AproveCaseID", SqlDbType.Int).Value = "9"
                    cmdinsert2.Parameters.Add("@AproveDate", SqlDbType.Date).Value = System.DBNull.Value
                    cmdinsert2.Parameters.Add("@AproveGID", SqlDbType.Int).Value = System.DBNull.Value
                    cmdinsert2.Parameters.Add("@AproveArName", SqlDbType.NVarChar).Value = System.DBNull.Value
                    cmdinsert2.Parameters.Add("@AprovePositionID", SqlDbType.Int).Value = rpid
                    cmdinsert2.Parameters.Add("@AprovePositionName", SqlDbType.NVarChar).Value = rpname
                    cmdinsert2.Parameters.Add("@SMSToMe", SqlDbType.Bit).Value = DS8.Tables(0).Rows(index)("SMSToMe").ToString
                    cmdinsert2.Parameters.Add("@SMSToNext", SqlDbType.Bit).Value = DS8.Tables(0).Rows(index)("SMSToNext").ToString
                    cmdinsert2.Parameters.Add("@EmailToNext", SqlDbType.Bit).Value = DS8.Tables(0).Rows(index)("EmailToNext").ToString


                    Dim recInsert2 = cmdinsert2.ExecuteNonQuery()

                    If recInsert2 Then
                        cmdinsert2.CommandText = "SELECT MAX(AproveOrder) FROM RequestAproves WHERE RequestID = @RequestID"
                        sqx = cmdinsert2.ExecuteScalar

                        Conn.Close()
                    End If
                    Conn.Close()

                    '===========================================================

                End If


            Next


        Catch ex As SqlException
            ' Only SqlException is caught here. Other exceptions leave add_Aproves and reach
            ' Button2_Click once the Finally has run. Either way, the Finally closes both
            ' connections, and rows already inserted stay in the table.
            MsgBox(ex.ToString)
        Finally
            Conn.Close()
            Conn2.Close()
        End Try
    End Sub

    Private Sub e_nom_KeyPress(sender As Object, e As KeyPressEventArgs)
        ' Keys that IsNumeric accepts, backspace and '.' pass. Setting e.Handled to True drops any
        ' other key before it reaches the box. Each key is checked on its own, so the count of
        ' dots isn't limited, and text pasted in raises no KeyPress.
        If Not IsNumeric(e.KeyChar) AndAlso e.KeyChar <> ControlChars.Back AndAlso e.KeyChar <> "."c Then
            e.Handled = True
        End If
    End Sub

    Private Sub ContractSalaryBasic_KeyPress(sender As Object, e As KeyPressEventArgs)
        ' This is the same key filter as e_nom_KeyPress.
        If Not IsNumeric(e.KeyChar) AndAlso e.KeyChar <> ControlChars.Back AndAlso e.KeyChar <> "."c Then
            e.Handled = True
        End If
    End Sub

    Private Sub ContractSalaryInsurance_KeyPress(sender As Object, e As KeyPressEventArgs)
        ' This is the same key filter as e_nom_KeyPress.
        If Not IsNumeric(e.KeyChar) AndAlso e.KeyChar <> ControlChars.Back AndAlso e.KeyChar <> "."c Then
            e.Handled = True
        End If
    End Sub

    Private Sub ContractSalaryHousing_KeyPress(sender As Object, e As KeyPressEventArgs)
        ' This is the same key filter as e_nom_KeyPress.
        If Not IsNumeric(e.KeyChar) AndAlso e.KeyChar <> ControlChars.Back AndAlso e.KeyChar <> "."c Then
            e.Handled = True
        End If
    End Sub


End Class
