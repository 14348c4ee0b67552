' Edits one approval request definition: its header fields in PropRequest and its ordered path of
' position steps in PropRequestSub. t_Open_PropRequest binds the header controls to the shared
' PropRequest query, then loads the path twice, into the ListPropRequestSub grid and into the
' StepBar1 display, both filtered by RequestID.Text. The add, remove, move and renumber buttons
' change the grid only in memory, and each sets Lis01 to "1" as a changed flag. Button4 inserts or
' updates the header depending on hala.Text, then Save_Sub rewrites the path only when that flag
' is set. Every method opens and closes the one shared Conn itself, so each closes it before
' handing off to another.
Imports System.Data.SqlClient

Public Class PropRequestAdd
    Dim DSet1 As New DataSet
    Dim DSet2 As New DataSet
    Dim da1 As New SqlDataAdapter(GlobalVariables2.SQLstr_PropRequest, Conn)
    Dim CON As New ClassConvertNO
    ''' <summary>
    ''' Closes and disposes the form, so this instance cannot be shown again.
    ''' </summary>
    Private Sub Button10_Click(sender As Object, e As EventArgs) Handles Button10.Click
        Me.Close()
        Me.Dispose()
    End Sub

    '**** فتح سجل ضمن نوافذ خاصة         ****
    Public Sub t_Open_PropRequest()
        Try
            Dim DSet As New DataSet
            Dim da As New SqlDataAdapter(GlobalVariables2.SQLstr_PropRequest, Conn)
            DSet.Clear()
            ' Fill opens and closes Conn by itself when it is closed, which leaves Conn free for
            ' the two loaders below to open.
            da.Fill(DSet, "PropRequest")
            '**** تسجيل البيانات على الشاشة ****** 
            oto.DataBindings.Add("Text", DSet, "PropRequest.oto")
            RequestID.DataBindings.Add("text", DSet, "PropRequest.RequestID")
            RequestType.DataBindings.Add("text", DSet, "PropRequest.RequestType")
            RequestName.DataBindings.Add("text", DSet, "PropRequest.RequestName")
            RequestLink.DataBindings.Add("text", DSet, "PropRequest.RequestLink")
            RequestMemo.DataBindings.Add("Text", DSet, "PropRequest.RequestMemo")
            RequestTemplata.DataBindings.Add("Text", DSet, "PropRequest.RequestTemplata")
            ' The trailing True turns on formatting, so the bit column converts to the Checked
            ' boolean.
            RequestTemplataLok.DataBindings.Add("Checked", DSet, "PropRequest.RequestTemplataLok", True)


            fill_PropRequestSub()
            fill_steps()

        Catch ex As SqlException
            MsgBox(ex.Message, MsgBoxStyle.Critical, "SQL Error")
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "General Error")
        End Try
    End Sub

    '**  تعبئة المسار
    Public Sub fill_PropRequestSub()
        Try

            ' The grid is rebuilt from scratch. Rows come in the order the database returns them,
            ' while fill_steps sorts them by RequestStep.
            ListPropRequestSub.Items.Clear()
            Conn.Open()
            Dim str1 As String = String.Empty
            str1 = "Select * from PropRequestSub where RequestID = @RequestID"
            Dim cmd As New SqlCommand(str1, Conn)
            cmd.Parameters.AddWithValue("@RequestID", RequestID.Text)
            Dim da As New SqlDataAdapter(cmd)
            Dim DSet2 As New DataSet
            DSet2.Clear()
            da.Fill(DSet2, "Table1")
            Dim i As Integer = 0

            '*-*   ترقيم السطور وادخالها على الجدول
            For i = 0 To (DSet2.Tables(0).Rows.Count - 1)

                ' The eight columns are: 0 oto, 1 step number, 2 PositionID, 3 PositionName, 4
                ' PositionPerID, and 5 to 7 the SMSToMe, SMSToNext and EmailToNext flags shown as
                ' نعم (yes) or لا (no). Save_Sub reads these same indexes back.
                Dim s(7) As String

                s(0) = DSet2.Tables(0).Rows(i).Item("oto").ToString()
                s(1) = DSet2.Tables(0).Rows(i).Item("RequestStep").ToString()
                s(2) = DSet2.Tables(0).Rows(i).Item("PositionID").ToString()
                s(3) = DSet2.Tables(0).Rows(i).Item("PositionName").ToString()
                s(4) = DSet2.Tables(0).Rows(i).Item("PositionPerID").ToString()
                ' A null flag gives an empty string, which CBool cannot convert. The exception
                ' drops to the catch, and the grid stays partly filled.
                If CBool(DSet2.Tables(0).Rows(i).Item("SMSToMe").ToString()) = True Then
                    s(5) = "نعم"
                Else
                    s(5) = "لا"
                End If
                If CBool(DSet2.Tables(0).Rows(i).Item("SMSToNext").ToString()) = True Then
                    s(6) = "نعم"
                Else
                    s(6) = "لا"
                End If
                If CBool(DSet2.Tables(0).Rows(i).Item("EmailToNext").ToString()) = True Then
                    s(7) = "نعم"
                Else
                    s(7) = "لا"
                End If
                Dim itm As New ListViewItem(s)
                ListPropRequestSub.Items.Add(itm)
            Next
            Conn.Close()
        Catch ex As Exception
            msgbox_f0("حدث خطأ غير معروف أثناء تخزين البيانات يرجى التدقيق والمحاوله مره أخرى ")
            Conn.Close()
        End Try
    End Sub

    '*-  اختيار موظف لإضافته
    Private Sub Button16_Click(sender As Object, e As EventArgs) Handles Button16.Click

        Position_in.s1.Focus()

        '*-**-*-*-*-*-*-*-*-*-*-*-*  ملء المسار
        Position_in.fill_all_PropStructure()
        Position_in.s1.Focus()
        If Not Position_in.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            Exit Sub
        End If

        ' Takes sub-items 1, 2 and 4 of the first selected row. An OK with no selection throws
        ' here.
        AddPositionID.Text = Position_in.ListView1.SelectedItems(0).SubItems(1).Text
        AddPositionName.Text = Position_in.ListView1.SelectedItems(0).SubItems(2).Text
        AddPositionPerID.Text = Position_in.ListView1.SelectedItems(0).SubItems(4).Text

    End Sub

    Private Sub Button1_Click_1(sender As Object, e As EventArgs)

    End Sub
    '*-**-*-*-*-*-*-*-*-*-*-*-*   الحصول على اكبر رقم لجدول  
    Public Sub maxid_PropRequestID()
        Try
            ' Casting to INT makes the maximum numeric. With IDs "9" and "10" stored, the result
            ' is 10, not the text maximum "9".
            Dim str3 As String = "SELECT max(CONVERT(INT, RequestID)) as RequestID FROM PropRequest"
            Dim cmd As New SqlCommand(str3, Conn)
            Conn.Open()
            Dim dr As SqlDataReader = cmd.ExecuteReader
            dr.Read()
            ' The new ID is one past the value NZ gives for that maximum. It is only proposed, not
            ' reserved, so two forms open at once can show the same number.
            RequestID.Text = NZ(dr("RequestID")) + 1
            dr.Close()
            Conn.Close()
        Catch ex As Exception
            Conn.Close()

        End Try
    End Sub

    '*-  تعبئة خطوات الاعتماد    
    Public Sub fill_steps()
        ' Resets the bar to no selected step before reloading.
        StepBar1.Items.Clear()
        StepBar1.SelectedItemIndex = -1
        ' This method has no Try of its own, so errors rise to the caller. Both t_Open_PropRequest
        ' and Button4 call it inside a Try.
        Conn.Open()

        Dim str1 As String = String.Empty
        str1 = "Select * from PropRequestSub WHERE  RequestID=@RequestID order by RequestStep "
        Dim cmd As New SqlCommand(str1, Conn)
        cmd.Parameters.AddWithValue("@RequestID", RequestID.Text)
        Dim da As New SqlDataAdapter(cmd)
        Dim DSet2 As New DataSet
        DSet2.Clear()
        da.Fill(DSet2, "Table1")

        For i As Integer = 0 To (DSet2.Tables(0).Rows.Count - 1)

            ' Each row becomes one step item, built from its step number and captioned with its
            ' position name.
            Dim itm1 As New DevExpress.XtraEditors.StepProgressBarItem(DSet2.Tables(0).Rows(i).Item("RequestStep").ToString())
            itm1.ContentBlock1.Caption = DSet2.Tables(0).Rows(i).Item("PositionName").ToString
            StepBar1.Items.Add(itm1)
            ' VB compares the step text numerically here. Steps 0 and 1 keep no selected item and
            ' skip the glyph style. Later steps draw their inactive indicator as a glyph and set
            ' all indicators to width 40.
            If DSet2.Tables(0).Rows(i).Item("RequestStep").ToString() = 0 Or DSet2.Tables(0).Rows(i).Item("RequestStep").ToString() = 1 Then
                StepBar1.SelectedItemIndex = -1
                Continue For
            End If
            itm1.Options.Indicator.InactiveStateDrawMode = DevExpress.XtraEditors.IndicatorDrawMode.Glyph
            StepBar1.ItemOptions.Indicator.Width = 40

        Next
        Conn.Close()

    End Sub
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click

        ' Three checks run in order: type, name, then at least one path step. The first one that
        ' fails shows its message and stops the save.
        If String.IsNullOrEmpty(RequestType.Text) Then
            msgbox_f0("يرجى اختيار نوع الطلب")
            Exit Sub
        End If
        If String.IsNullOrEmpty(RequestName.Text) Then
            msgbox_f0("يجب تسجيل اسم الطلب")
            Exit Sub
        End If
        If ListPropRequestSub.Items.Count = 0 Then
            msgbox_f0("يجب تحديد مسار الطلب")
            Exit Sub
        End If
        ' hala holds the mode. "new" inserts, "edit" updates, and any other value does nothing.
        If hala.Text = "new" Then
            '** اضافة سجل جديد 
            Try

                Dim str2 As String
                str2 = "INSERT INTO PropRequest (RequestID,RequestType,RequestLink,RequestName
                                                        ,RequestMemo,RequestTemplata,RequestTemplataLok
                                                    )values (
                                                         @RequestID,@RequestType,@RequestLink,@RequestName
                                                        ,@RequestMemo,@RequestTemplata,@RequestTemplataLok
                                                    )"


                Dim cmd As New SqlCommand(str2, Conn)
                ' The parameter converts the RequestID text to int when the command runs, so a
                ' non-numeric ID falls into the catch.
                cmd.Parameters.Add("@RequestID", SqlDbType.Int).Value = RequestID.Text
                cmd.Parameters.Add("@RequestType", SqlDbType.NVarChar).Value = RequestType.Text
                cmd.Parameters.Add("@RequestLink", SqlDbType.NVarChar).Value = RequestLink.Text
                cmd.Parameters.Add("@RequestName", SqlDbType.NVarChar).Value = RequestName.Text
                cmd.Parameters.Add("@RequestMemo", SqlDbType.NVarChar).Value = RequestMemo.Text
                cmd.Parameters.Add("@RequestTemplata", SqlDbType.NVarChar).Value = RequestTemplata.Text
                cmd.Parameters.Add("@RequestTemplataLok", SqlDbType.Bit).Value = RequestTemplataLok.Checked

                Conn.Open()
                ' The affected-row count converts to Boolean, so any non-zero count is treated as
                ' success.
                If cmd.ExecuteNonQuery Then
                    msgbox_save2n("تم الحفظ  بنجاح ")
                    ' Conn is closed before Save_Sub and fill_steps because both open it
                    ' themselves, and opening an already open connection throws.
                    Conn.Close()
                    Save_Sub()
                    ' Switching to edit mode makes the next click update this same RequestID
                    ' instead of inserting it again.
                    hala.Text = "edit"
                    hala2.Text = "تعديل"
                    Button4.Text = "تحديث"
                    fill_steps()
                End If
                Conn.Close()
            Catch ex As Exception 'في حالة حدوث خطأ إكتب التالي
                msgbox_f0("حدث خطأ غير معروف أثناء تخزين البيانات يرجى التدقيق والمحاوله مره أخرى ")
                Conn.Close()
            End Try

        ElseIf hala.Text = "edit" Then

            '** تعديل سجل موجود 
            Try

                Dim str2 As String
                ' RequestID is only the key here; the update never changes it.
                str2 = "UPDATE PropRequest SET RequestType=@RequestType,RequestLink=@RequestLink
                                                ,RequestName=@RequestName,RequestMemo=@RequestMemo
                                                ,RequestTemplata=@RequestTemplata,RequestTemplataLok=@RequestTemplataLok
                                                 WHERE RequestID=@RequestID "
                Dim cmd As New SqlCommand(str2, Conn)
                cmd.Parameters.Add("@RequestID", SqlDbType.Int).Value = RequestID.Text
                cmd.Parameters.Add("@RequestType", SqlDbType.NVarChar).Value = RequestType.Text
                cmd.Parameters.Add("@RequestLink", SqlDbType.NVarChar).Value = RequestLink.Text
                cmd.Parameters.Add("@RequestName", SqlDbType.NVarChar).Value = RequestName.Text
                cmd.Parameters.Add("@RequestMemo", SqlDbType.NVarChar).Value = RequestMemo.Text
                cmd.Parameters.Add("@RequestTemplata", SqlDbType.NVarChar).Value = RequestTemplata.Text
                cmd.Parameters.Add("@RequestTemplataLok", SqlDbType.Bit).Value = RequestTemplataLok.Checked

                Conn.Open()
                If cmd.ExecuteNonQuery Then
                    msgbox_save2n("تم التعديل  بنجاح ")
                    Conn.Close()
                    Save_Sub()
                    fill_steps()
                End If
                Conn.Close()
                ' The form closes after any update that did not throw, even one that matched no
                ' row.
                Me.Close()
            Catch ex As Exception 'في حالة حدوث خطأ إكتب التالي
                msgbox_f0("حدث خطأ غير معروف أثناء تخزين البيانات يرجى التدقيق والمحاوله مره أخرى ")
                Conn.Close()
            End Try

        End If

    End Sub

    Public Sub Save_Sub()
        Dim sql1 As String
        ' Lis01 is the changed flag set by the grid buttons. When it is not "1", the stored path
        ' is left untouched.
        If Lis01.Text = "1" Then
            Dim ds2 As New DataSet
            Dim cmd1 As SqlCommand
            Dim da1 As SqlDataAdapter
            Dim tr As SqlTransaction = Nothing

            '**        حذف المسارات المرتبطة بالطلب
            Try
                da1 = New SqlDataAdapter(sql1, Conn)
                cmd1 = New SqlCommand
                cmd1.Connection = Conn
                cmd1.CommandType = CommandType.Text
                ' Delete then reinsert run in one transaction, so if an insert fails after the
                ' delete, closing the connection rolls everything back and the stored path stays
                ' as it was. Errors in both blocks show the error message.
                cmd1.CommandText = "DELETE FROM PropRequestSub WHERE RequestID=@RequestID"
                cmd1.Parameters.AddWithValue("@RequestID", RequestID.Text)
                Conn.Open()
                tr = Conn.BeginTransaction()
                cmd1.Transaction = tr
                cmd1.ExecuteNonQuery()
            Catch
                Conn.Close()
                msgbox_f0("حدث خطأ غير معروف أثناء تخزين البيانات يرجى التدقيق والمحاوله مره أخرى ")
                Exit Sub
            End Try
            '**       اضافة خطوات المسار
            Try
                Dim row As Integer
                ' Each grid row is inserted as a new step. The oto column is not sent.
                For row = 0 To ListPropRequestSub.Items.Count - 1
                    Dim str As String
                    str = " INSERT INTO PropRequestSub (RequestID,RequestStep,PositionID,PositionName,PositionPerID
                                                                        ,SMSToMe,SMSToNext,EmailToNext
                                                                        ) 
                                                                VALUES (
                                                                        @RequestID,@RequestStep,@PositionID,@PositionName
                                                                        ,@PositionPerID,@SMSToMe,@SMSToNext,@EmailToNext
                                                                        )"

                    Dim cmd As New SqlCommand(str.ToString, Conn)
                    cmd.Parameters.Add("@RequestID", SqlDbType.Int).Value = RequestID.Text
                    ' Val reads the step number shown in column 1, so the saved order follows
                    ' those numbers, not the row position, unless Button6 renumbered first.
                    cmd.Parameters.Add("@RequestStep", SqlDbType.Int).Value = Val(ListPropRequestSub.Items(row).SubItems(1).Text)
                    cmd.Parameters.Add("@PositionID", SqlDbType.Int).Value = ListPropRequestSub.Items(row).SubItems(2).Text
                    cmd.Parameters.Add("@PositionName", SqlDbType.NVarChar).Value = ListPropRequestSub.Items(row).SubItems(3).Text
                    cmd.Parameters.Add("@PositionPerID", SqlDbType.Int).Value = ListPropRequestSub.Items(row).SubItems(4).Text

                    ' Only the exact text لا saves False; any other text saves True. The parameter
                    ' converts the string to a bit.
                    If ListPropRequestSub.Items(row).SubItems(5).Text = "لا" Then
                        cmd.Parameters.Add("@SMSToMe", SqlDbType.Bit).Value = "False"
                    Else
                        cmd.Parameters.Add("@SMSToMe", SqlDbType.Bit).Value = "True"
                    End If

                    If ListPropRequestSub.Items(row).SubItems(6).Text = "لا" Then
                        cmd.Parameters.Add("@SMSToNext", SqlDbType.Bit).Value = "False"
                    Else
                        cmd.Parameters.Add("@SMSToNext", SqlDbType.Bit).Value = "True"
                    End If
                    If ListPropRequestSub.Items(row).SubItems(7).Text = "لا" Then
                        cmd.Parameters.Add("@EmailToNext", SqlDbType.Bit).Value = "False"
                    Else
                        cmd.Parameters.Add("@EmailToNext", SqlDbType.Bit).Value = "True"
                    End If

                    cmd.Transaction = tr
                    cmd.ExecuteNonQuery()

                Next
                ' Commits only after every row has been inserted without error.
                tr.Commit()
                Conn.Close()
            Catch ex As Exception
                Conn.Close()
                msgbox_f0("حدث خطأ غير معروف أثناء تخزين البيانات يرجى التدقيق والمحاوله مره أخرى ")
            End Try
        End If
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' Removes every selected row and marks the path changed.
        For Each itm1 As ListViewItem In ListPropRequestSub.SelectedItems
            ListPropRequestSub.Items.Remove(itm1)
            Lis01.Text = "1"
        Next
        ' تعبئة ترقيم الاسطر
        For i = 0 To (ListPropRequestSub.Items.Count - 1)
            ' Renumbers the remaining rows 1 to n so no gap is left. For example, removing step 2
            ' of 3 turns 1, 3 into 1, 2.
            ListPropRequestSub.Items(i).SubItems(1).Text = (i + 1)
        Next

    End Sub
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        ' A position must have been chosen, but only its name is checked.
        If String.IsNullOrEmpty(AddPositionName.Text) Then
            msgbox_f0("يجب اختيار اسم الموقع الوظيفي")
            Exit Sub
        End If

        Dim s(7) As String
        s(0) = ""
        ' The new step number is the row count plus one, so with three rows it gets 4. Column 0
        ' stays empty because there is no stored oto yet.
        s(1) = ListPropRequestSub.Items.Count + 1
        s(2) = AddPositionID.Text
        s(3) = AddPositionName.Text
        s(4) = AddPositionPerID.Text

        If SMSToMeS.Checked = True Then
            s(5) = "نعم"
        Else
            s(5) = "لا"
        End If
        If SMSToNextS.Checked = True Then
            s(6) = "نعم"
        Else
            s(6) = "لا"
        End If
        If EmailToNextS.Checked = True Then
            s(7) = "نعم"
        Else
            s(7) = "لا"
        End If

        Dim itm As New ListViewItem(s)
        ListPropRequestSub.Items.Add(itm)
        ' Marks the path changed. Only the name box is then cleared, which is enough to block
        ' another add until a new position is picked.
        Lis01.Text = "1"
        '      مسح المدخلات
        AddPositionName.Text = ""
    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        ' Moves the first selected row one place down. At the last row nothing moves, but the path
        ' is still marked changed.
        If ListPropRequestSub.SelectedItems.Count = 0 Then Exit Sub
        Dim itm As ListViewItem = ListPropRequestSub.SelectedItems(0)
        Dim nextIndex As Integer = itm.Index + 1
        If (nextIndex < ListPropRequestSub.Items.Count) Then
            ListPropRequestSub.Items.Remove(itm)
            ' Step numbers move with their rows, so after a move they are out of order until
            ' Button6 renumbers them.
            ListPropRequestSub.Items.Insert(nextIndex, itm)
            ListPropRequestSub.SelectedIndices.Clear()
            ListPropRequestSub.SelectedIndices.Add(nextIndex)
            itm.Focused = True
        End If
        ListPropRequestSub.Focus()
        Lis01.Text = "1"

    End Sub

    Private Sub Button1_Click_2(sender As Object, e As EventArgs) Handles Button1.Click
        ' Mirrors Button5: moves the first selected row one place up and stops at the top.
        If ListPropRequestSub.SelectedItems.Count = 0 Then Exit Sub
        Dim itm As ListViewItem = ListPropRequestSub.SelectedItems(0)
        Dim newIndex As Integer = itm.Index - 1
        If (newIndex >= 0) Then
            ListPropRequestSub.Items.Remove(itm)
            ListPropRequestSub.Items.Insert(newIndex, itm)
            ListPropRequestSub.SelectedItems.Clear()
            ListPropRequestSub.SelectedIndices.Add(newIndex)
            itm.Focused = True
        End If
        ListPropRequestSub.Focus()
        Lis01.Text = "1"
    End Sub
    '*-*-*-*-*-*-*-*-*-*-*-*-*-*-*-*-*-*-*-*-*-*-*-*-*-*-*-*-*- اعادة ترتيب
    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        ' تعبئة ترقيم الاسطر
        For i = 0 To (ListPropRequestSub.Items.Count - 1)
            ' Writes 1 to n into column 1 in the current row order, so Save_Sub stores the order
            ' as displayed.
            ListPropRequestSub.Items(i).SubItems(1).Text = (i + 1)
        Next
        Lis01.Text = "1"

    End Sub

End Class
