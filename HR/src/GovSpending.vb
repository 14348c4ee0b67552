' Records a voucher of spending charged to employees, stored as one header row in
' EmploGovSpendingMain and detail lines in EmploGrovSpendingSub. The text in hala holds the mode,
' and the other methods read it. In "new" mode, Button1 adds lines as unbound grid rows tagged
' "New". In "edit" mode, t_Open_EmploGovSpendingMain binds the header boxes and the grid to the
' database, and Button1 adds DataRows to DSet2 instead. Button4 saves: it inserts the header and
' then calls in_EmploGrovSpendingSub, or it updates the header and pushes DSet2 changes back.
' Employees are picked through the Emplo_in form, which this form positions, filters and reads
' back.
Imports System.Data.SqlClient
Imports System.Data.Common
Imports System.Data.DataSet
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid
Public Class GovSpending

    Dim DSet1 As New DataSet
    ''' <summary>
    ''' Holds the EmploGrovSpendingSub table that the grid is bound to in edit mode. Button1 adds
    ''' rows to it, the Dell column marks rows deleted in it, and Button4 writes its changes back
    ''' and then accepts them.
    ''' </summary>
    Dim DSet2 As New DataSet
    Dim da1 As New SqlDataAdapter(SQLstr_EmploGovSpendingMain, Conn)
    Dim CON As New ClassConvertNO
    Dim txt_Descriptions As String
    Dim txt_FileNameUniques As String
    Dim txt_FileName As String

    ''' <summary>
    ''' Runs after a successful save, when the mode becomes "view", so no more lines can be added or
    ''' removed; unlok_b re-enables the same three controls.
    ''' </summary>
    Sub lok_b()
        Button1.Enabled = False
        dg.Enabled = False
        ArNameS.Enabled = False
    End Sub

    Sub unlok_b()
        Button1.Enabled = True
        dg.Enabled = True
        ArNameS.Enabled = True
    End Sub
    ''' <summary>
    ''' Clears the entry boxes after a line is added. The cut is reset to "0", which Button1
    ''' rejects, so the user must enter a new cut for each line.
    ''' </summary>
    Sub cleartxt()
        ArNameS.Text = ""
        EmploGIDS.Text = ""
        GovSpendingCutS.Text = "0"
        GovSpendingAmountS.Text = "0"
        ArNameS.Focus()
    End Sub
    ''' <summary>
    ''' Differs from cleartxt by setting the cut to "1", which passes Button1's zero check, and by
    ''' resetting the voucher date to ServerDate.
    ''' </summary>
    Sub cleartxt2()
        ArNameS.Text = ""
        EmploGIDS.Text = ""
        GovSpendingCutS.Text = "1"
        GovSpendingAmountS.Text = "0"
        GovSpendingDate.Text = ServerDate
        ArNameS.Focus()
    End Sub
    ''' <summary>
    ''' On Error Resume Next comes after Close and Dispose, so it only covers the Emplo_in.Close
    ''' call.
    ''' </summary>
    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        Me.Close()
        Me.Dispose()
        ON ERROR Resume Next
        Emplo_in.Close()
    End Sub

    Private Sub f_sale_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Fills GovNameS from PropGovSpending by PropGovName. GovNameS_EditValueChanged later
        ' looks up the PropGovID for the chosen name.
        devLoadComboBoxData(GovNameS, "PropGovName", "PropGovSpending", "PropGovName", "PropGovName")

        ArNameS.Focus()
        ON ERROR Resume Next
    End Sub
    ''' <summary>
    ''' Each check stops at the first failure and shows a message. The order is: an employee id, a
    ''' valid date, a voucher number, the required fields, then a nonzero amount and cut.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click


        If EmploGIDS.Text.Length = 0 Then
            msgbox_f0("  يرجى اختيار موظف من قائمة الموظفين  الضغط من لوحة المفاتيح على سهم لأسفل أو علامة المنظار على الشاشة")
            ArNameS.Focus()
            Exit Sub
        End If
        If Not IsDate(GovSpendingDate.Text) = True Then
            msgbox_f0("يجب تسجيل تاريخ السند أولاً  ")
            Exit Sub
        End If

        If String.IsNullOrEmpty(GovSpendingID.Text) Then
            msgbox_f0("يجب ألا يكون الرقم العام خاليا")
            Exit Sub
        End If
        If String.IsNullOrEmpty(EmploGIDS.Text) Or String.IsNullOrEmpty(GovSpendingAmountS.Text) Or String.IsNullOrEmpty(GovNameS.Text) Or String.IsNullOrEmpty(GovSpendingCutS.Text) Then

            msgbox_f0("يجب تسجيل بيانات المصروف قبل الإدارية")
            Exit Sub

        End If
        ' Val reads only the leading number: "12.5" passes, while "0.00" and "abc" both give 0 and
        ' are rejected.
        If Val(GovSpendingAmountS.Text) = 0 Then
            msgbox_f0("يجب ألا يكون قيمة المنصرف صفر")
            Exit Sub
        End If
        If Val(GovSpendingCutS.Text) = 0 Then
            msgbox_f0("يجب ألا يكون قيمة المبلغ المحمل صفر")
            Exit Sub
        End If
        ' In "new" mode the line goes straight into an unbound grid row. In "edit" mode it goes
        ' into DSet2, which the bound grid displays. Any other mode adds nothing, but the
        ' renumbering below still runs.
        Select Case hala.Text
            Case "new"
                Dim a = dg.Rows.Add()
                ' The row just added is the last one, so Rows.Count - 1 addresses it. S gets the
                ' current row count as the line's 1-based number.
                dg.Rows(dg.Rows.Count - 1).Cells("S").Value = dg.RowCount
                dg.Rows(dg.Rows.Count - 1).Cells("GovSpendingIDMain").Value = GovSpendingID.Text
                dg.Rows(dg.Rows.Count - 1).Cells("EmploGID").Value = EmploGIDS.Text
                dg.Rows(dg.Rows.Count - 1).Cells("ArName").Value = ArNameS.Text
                dg.Rows(dg.Rows.Count - 1).Cells("GovID").Value = GovIDS.Text
                dg.Rows(dg.Rows.Count - 1).Cells("GovName").Value = GovNameS.Text
                dg.Rows(dg.Rows.Count - 1).Cells("GovSpendingAmount").Value = GovSpendingAmountS.Text
                dg.Rows(dg.Rows.Count - 1).Cells("GovSpendingCut").Value = GovSpendingCutS.Text
                dg.Rows(dg.Rows.Count - 1).Cells("GovSpendingMemoSub").Value = GovSpendingmemo.Text
                dg.Rows(dg.Rows.Count - 1).Cells("CostCenterID").Value = CostCenterIDS.Text
                dg.Rows(dg.Rows.Count - 1).Cells("CostCenterName").Value = CostCenterNameS.Text
                '---------------------------

                dg.Rows(dg.Rows.Count - 1).Cells("MainDate").Value = CDate(GovSpendingDate.Text)
                ' Year and month are stored beside the full date; a date in March gives MainMonth
                ' 3.
                dg.Rows(dg.Rows.Count - 1).Cells("MainYear").Value = Year(CDate(GovSpendingDate.Text))
                dg.Rows(dg.Rows.Count - 1).Cells("MainMonth").Value = Month(CDate(GovSpendingDate.Text))
                ' in_EmploGrovSpendingSub inserts only rows tagged "New" and skips all others.
                dg.Rows(dg.Rows.Count - 1).Cells("setu").Value = "New"

                cleartxt()

                sum_all_invoice()
                Emplo_in.Close()
            Case "edit"
                maxid_GovSpendingIDSub()
                ' The next sub id from the database is offset by the grid's row count, so rows
                ' added in the same session get different numbers. For example, a stored maximum
                ' of 40 gives "41", and with 3 rows shown this becomes 44.
                GovSpendingIDSubS.Text = GovSpendingIDSubS.Text + dg.RowCount

                ' This row reaches the database only when Button4 sends DSet2's added rows through
                ' the command builder.
                Dim R As DataRow = DSet2.Tables("EmploGrovSpendingSub").NewRow()

                R("GovSpendingIDMain") = GovSpendingID.Text
                R("EmploGID") = EmploGIDS.Text
                R("ArName") = ArNameS.Text
                R("GovID") = GovIDS.Text
                R("GovName") = GovNameS.Text
                R("GovSpendingAmount") = GovSpendingAmountS.Text
                R("GovSpendingCut") = GovSpendingCutS.Text
                R("GovSpendingMemoSub") = GovSpendingmemo.Text
                R("CostCenterID") = CostCenterIDS.Text
                R("CostCenterName") = CostCenterNameS.Text
                R("GovSpendingIDSub") = GovSpendingIDSubS.Text
                R("MainDate") = CDate(GovSpendingDate.Text)
                R("MainYear") = Year(CDate(GovSpendingDate.Text))
                R("MainMonth") = Month(CDate(GovSpendingDate.Text))

                DSet2.Tables("EmploGrovSpendingSub").Rows.Add(R)

                cleartxt()

                sum_all_invoice()
                Emplo_in.Close()
                dg.ClearSelection()

        End Select


        ' Renumbers S from 1 and leaves the count equal to the number of rows. With an empty grid
        ' the loop does not run, and GovSpendingCount keeps its old text.
        Dim i As Integer = dg.RowCount - 1
        For x = 0 To i
            dg.Rows(x).Cells("S").Value = x + 1
            GovSpendingCount.Text = x + 1
        Next
    End Sub
    Sub sum_all_invoice()
        ' Val turns the returned sum into a number, with 0 for text that does not start with a
        ' number.
        GovSpendingTotal.Text = Val(gerTotal_name(dg, "GovSpendingAmount"))
        Dim i As Integer = dg.RowCount - 1
        For x = 0 To i
            dg.Rows(x).Cells("S").Value = x + 1
            GovSpendingCount.Text = x + 1
        Next
    End Sub

    ''' <summary>
    ''' Scans column c top-down and returns the index of the first cell whose text matches s,
    ''' ignoring case ("ab" matches "AB"), or -1 if none does. A cell with no value throws on
    ''' ToString. The Int16 counter limits the search to 32767 rows.
    ''' </summary>
    Shared Function checkGrid(s As String, dg As DataGridView, c As String) As Integer

        Dim index As Int16 = -1


        For i As Int16 = 0 To dg.RowCount - 1
            If s.ToUpper = dg.Item(c, i).Value.ToString.ToUpper Then
                index = i
                Exit For
            End If
        Next


        Return index
    End Function

    ''' <summary>
    ''' The name must equal the typed text, so part of a name or an empty box finds no other
    ''' employee. Doubling single quotes keeps a name with an apostrophe inside the
    ''' SQL string. With no match, EmploGIDS keeps its previous value.
    ''' </summary>
    Sub leave_code()
        If NZ(DLookup("GID", "EmploMain", "ArName = '" & ArNameS.Text.Replace("'", "''") & "'")) <> 0 Then
            EmploGIDS.Text = DLookup("GID", "EmploMain", "ArName = '" & ArNameS.Text.Replace("'", "''") & "'")
        End If

    End Sub
    ''' <summary>
    ''' Shows the picker without blocking, with its right edge on the name box's right edge. For
    ''' example, a box at Left 100 and Width 200 with a 250-wide picker puts the picker at Left 50.
    ''' It sits three box heights below the box's top, plus 5.
    ''' </summary>
    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs)
        Emplo_in.Show()
        Emplo_in.Left = ArNameS.Left + ArNameS.Width - Emplo_in.Width
        Emplo_in.Top = ArNameS.Top + 3 * ArNameS.Height + 5
    End Sub

    Private Sub k_n_nom_KeyUp(sender As Object, e As KeyEventArgs) Handles ArNameS.KeyUp

        ' Refreshes the picker only when it is already open. Each keystroke passes the typed text
        ' as the filter and tells the picker which form is asking. The picker's list is then
        ' refilled and focus returns to the name box so typing continues.
        If Application.OpenForms.OfType(Of Emplo_in).Any Then
            If ArNameS.Text.Length > 0 Then
                Emplo_in.Left = ArNameS.Left + ArNameS.Width - Emplo_in.Width
                Emplo_in.Top = ArNameS.Top + 3 * ArNameS.Height
                Emplo_in.s1.Text = ArNameS.Text
                Emplo_in.f.Text = "EmploGovSpendingMain"
                Emplo_in.fill_all_kinds()
                Emplo_in.Show()
                ArNameS.Focus()
            End If

        End If

    End Sub

    Private Sub k_n_nom_KeyPress(sender As Object, e As KeyPressEventArgs) Handles ArNameS.KeyPress
        ' Enter on an empty name box only keeps focus there; every other key is left to the
        ' default handling.
        If e.KeyChar = ChrW(Keys.Enter) Then


            If ArNameS.Text.Length = 0 Then
                ArNameS.Focus()
            Else

            End If

        Else
        End If
    End Sub

    Private Sub Button14_Click(ByVal sender As Object, ByVal e As EventArgs)

        ' Removes only the first selected row, then recomputes the total and renumbers the lines.
        If dg.SelectedRows.Count > 0 Then
            dg.Rows.Remove(dg.SelectedRows(0))
            sum_all_invoice()
            dg.ClearSelection()
        Else
            msgbox_f0("اختر صنف لحذفه")
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Walks the control tree depth-first and adds every control whose exact runtime type is
    ''' ctrlType; derived types do not match. It fills and returns the same list it was given, and a
    ''' null parent returns the list unchanged.
    ''' </summary>
    Shared Function FindControlRecursive(ByVal list As List(Of Control), ByVal parent As Control, ByVal ctrlType As System.Type) As List(Of Control)
        If parent Is Nothing Then Return list
        If parent.GetType Is ctrlType Then
            list.Add(parent)
        End If
        For Each child As Control In parent.Controls
            FindControlRecursive(list, child, ctrlType)
        Next
        Return list
    End Function

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        If dg.RowCount > 0 Then
        Else
            msgbox_f0("لا يمكن حفظ بيان لا يحتوى على عمليات" & " " & " It Is Not possible To save an invoice that does Not contain items")
            Exit Sub
        End If
        Dim FoundControls = New List(Of Control)
        ' Empty text boxes tagged "Num" become "0", so the numeric parameters below receive a
        ' number rather than empty text.
        For Each ctrl As TextBox In FindControlRecursive(FoundControls, Me, GetType(System.Windows.Forms.TextBox))
            If ctrl.Tag = "Num" And String.IsNullOrEmpty(ctrl.Text) Then
                ctrl.Text = "0"
            End If

        Next
        '------------------------------------------
        If dg.RowCount > 0 Then
        Else
            msgbox_f0("لا يمكن الحفظ بدون تسجيل عمليات صرف" & " " & " It is not possible to save an invoice that does not contain items")
            Exit Sub
        End If

        ''------------new data----------
        If hala.Text = "new" Then
            ' The header number is taken as the stored maximum plus one just before the insert,
            ' replacing whatever GovSpendingID showed.
            maxid_EmploGovSpendingMain()

            Try
                Dim Sql8 As String = "INSERT into EmploGovSpendingMain (GovSpendingID,GovSpendingeRequestID,GovSpendingDate
                                                            ,GovSpendingTotal,GovSpendingCount,GovSpendingmemo
                                                            ,UserCreated,DateCreated
                                                            )values (@GovSpendingID,@GovSpendingeRequestID,@GovSpendingDate
                                                            ,@GovSpendingTotal,@GovSpendingCount,@GovSpendingmemo
                                                            ,@UserCreated,@DateCreated
                                                            )"
                Dim cmd8 As New SqlCommand(Sql8, Conn)
                Conn.Open()
                ' Values are assigned as text. They are converted to the declared SqlDbType when
                ' the command runs, and a value that cannot convert throws into the Catch below.
                cmd8.Parameters.Add("@GovSpendingID", SqlDbType.Int).Value = GovSpendingID.Text
                cmd8.Parameters.Add("@GovSpendingeRequestID", SqlDbType.Int).Value = GovSpendingeRequestID.Text
                cmd8.Parameters.Add("@GovSpendingDate", SqlDbType.Date).Value = GovSpendingDate.Text
                cmd8.Parameters.Add("@GovSpendingTotal", SqlDbType.Decimal).Value = GovSpendingTotal.Text
                cmd8.Parameters.Add("@GovSpendingCount", SqlDbType.Int).Value = GovSpendingCount.Text
                cmd8.Parameters.Add("@GovSpendingmemo", SqlDbType.NVarChar).Value = GovSpendingmemo.Text

                cmd8.Parameters.Add("@UserCreated", SqlDbType.NVarChar).Value = U_UserName
                cmd8.Parameters.Add("@DateCreated", SqlDbType.DateTime).Value = System.DateTime.Now

                ' Sub rows are inserted only if the header insert affected a row. The connection
                ' is closed first because in_EmploGrovSpendingSub opens it again for each row, and
                ' opening an already open SqlConnection throws.
                If cmd8.ExecuteNonQuery <> 0 Then

                    Conn.Close()

                    ' If a line insert fails, the exception is rethrown into the Catch below. The
                    ' header row already inserted stays in the table, and the form stays in "new"
                    ' mode.
                    in_EmploGrovSpendingSub()

                    msgbox_save2n("تم حفظ السند بنجاح ")

                    lok_b()

                    hala.Text = "view"

                    hala2.Text = "عرض"
                End If
                Conn.Close()


            Catch ex As Exception
                msgbox_f0("حدث خطأ غير معروف أثناء تخزين البيانات يرجى التدقيق والمحاوله مره أخرى" & " " & "An unknown error occurred while storing the data. Please check and try again ")
                Conn.Close()
            End Try
            '--
        ElseIf hala.Text = "edit" Then

            Try
                Dim Cmd3 As SqlCommand = New SqlCommand
                Cmd3.Connection = Conn
                Cmd3.CommandType = CommandType.Text

                ' The header is located by oto, the key bound from the loaded record. A failed
                ' update only shows a message, and the line changes below are still saved.
                Cmd3.CommandText = "UPDATE EmploGovSpendingMain SET GovSpendingDate=@GovSpendingDate,GovSpendingTotal=@GovSpendingTotal,GovSpendingeRequestID=@GovSpendingeRequestID,GovSpendingCount=@GovSpendingCount,GovSpendingmemo=@GovSpendingmemo WHERE oto=@oto"
                Cmd3.Parameters.Add("@GovSpendingDate", SqlDbType.Date).Value = CDate(GovSpendingDate.Text)
                Cmd3.Parameters.AddWithValue("@GovSpendingTotal", GovSpendingTotal.Text)
                Cmd3.Parameters.AddWithValue("@GovSpendingeRequestID", GovSpendingeRequestID.Text)
                Cmd3.Parameters.AddWithValue("@GovSpendingCount", GovSpendingCount.Text)
                Cmd3.Parameters.AddWithValue("@GovSpendingmemo", GovSpendingmemo.Text)
                Cmd3.Parameters.AddWithValue("@oto", oto.Text)
                Conn.Open()
                Cmd3.ExecuteNonQuery()
                Conn.Close()
            Catch ex As Exception
                msgbox_f0("حدث خطأ 01 غير معروف أثناء تخزين البيانات يرجى التدقيق والمحاوله مره أخرى ")
                Conn.Close()
            End Try

            '-----------------
            Try

                Dim TDSet1 As New DataSet
                Dim TDSet2 As New DataSet
                Dim Tda1 As New SqlDataAdapter(SQLstr_EmploGrovSpendingSub, Conn)
                Dim cb As New SqlCommandBuilder(Tda1)
                ' Commits any cell still being edited into DSet2, so HasChanges and GetChanges see
                ' it.
                Me.BindingContext(DSet2, "EmploGrovSpendingSub").EndCurrentEdit()

                ' Modified, added and deleted rows are sent in separate passes through the command
                ' builder, which builds UPDATE, INSERT and DELETE commands from the select and
                ' needs a key column in it. The passes work on copies, so DSet2 keeps its row
                ' states until AcceptChanges.
                If DSet2.HasChanges Then
                    TDSet1 = DSet2.GetChanges
                    TDSet2 = TDSet1.GetChanges(DataRowState.Modified)
                    If Not TDSet2 Is Nothing Then
                        Tda1.Update(TDSet2.Tables(0))
                    End If

                    TDSet2 = TDSet1.GetChanges(DataRowState.Added)
                    If Not TDSet2 Is Nothing Then
                        Tda1.Update(TDSet2.Tables(0))
                    End If
                    TDSet2 = TDSet1.GetChanges(DataRowState.Deleted)
                    If Not TDSet2 Is Nothing Then
                        Tda1.Update(TDSet2.Tables(0))
                    End If
                    ' Marks DSet2 unchanged so a second save does not resend the same rows.
                    DSet2.AcceptChanges()
                End If
                lok_b()

                hala.Text = "view"

                hala2.Text = "عرض"
            Catch ex As Exception
                Conn.Close()
                msgbox_f0("حدث خطأ غير معروف أثناء تخزين البيانات يرجى التدقيق والمحاوله مره أخرى" & " " & "An unknown error occurred while storing the data. Please check and try again ")
                ' Leaving here skips the success message and keeps "edit" mode, so the user can
                ' retry the save.
                Exit Sub

            End Try
            '--
            msgbox_save2n("تم حفظ السند بنجاح ")
        End If
        dg.ClearSelection()
    End Sub
    ''' <summary>
    ''' Only the grid rows are read here; the date columns come from the form's current date box,
    ''' not from each row's MainDate cell. On failure the connection is closed and the exception
    ''' rethrown to Button4, and rows already inserted stay.
    ''' </summary>
    Sub in_EmploGrovSpendingSub()
        '---------------
        Try

            Dim i As Integer = dg.RowCount - 1
            For x = 0 To i


                If dg.Item("setu", x).Value = "New" Then


                    ' A new sub id is read before each row, after the previous row's insert. So
                    ' with a stored maximum of 40, consecutive rows get 41, then 42.
                    maxid_GovSpendingIDSub()
                    Dim Sql8 As String = "INSERT INTO EmploGrovSpendingSub (GovSpendingIDMain, EmploGID
                                                                    ,ArName,GovID,GovName,GovSpendingAmount
                                                                    ,GovSpendingCut,GovSpendingMemoSub
                                                                    ,CostCenterID,CostCenterName,GovSpendingIDSub
                                                                    ,MainDate,MainYear,MainMonth
                                                                    )values (@GovSpendingIDMain,@EmploGID
                                                                    ,@ArName,@GovID,@GovName,@GovSpendingAmount
                                                                    ,@GovSpendingCut,@GovSpendingMemoSub
                                                                    ,@CostCenterID,@CostCenterName,@GovSpendingIDSub
                                                                    ,@MainDate,@MainYear,@MainMonth
                                                                    )"
                    Dim cmd8 As New SqlCommand(Sql8, Conn)
                    Conn.Open()

                    cmd8.Parameters.Add("@GovSpendingIDMain", SqlDbType.Int).Value = GovSpendingID.Text
                    cmd8.Parameters.Add("@EmploGID", SqlDbType.Int).Value = dg.Item("EmploGID", x).Value
                    cmd8.Parameters.Add("@ArName", SqlDbType.NVarChar).Value = dg.Item("ArName", x).Value
                    cmd8.Parameters.Add("@GovID", SqlDbType.Int).Value = dg.Item("GovID", x).Value
                    cmd8.Parameters.Add("@GovName", SqlDbType.NVarChar).Value = dg.Item("GovName", x).Value
                    cmd8.Parameters.Add("@GovSpendingAmount", SqlDbType.Decimal).Value = dg.Item("GovSpendingAmount", x).Value
                    cmd8.Parameters.Add("@GovSpendingCut", SqlDbType.Decimal).Value = dg.Item("GovSpendingCut", x).Value
                    cmd8.Parameters.Add("@GovSpendingMemoSub", SqlDbType.NVarChar).Value = dg.Item("GovSpendingMemoSub", x).Value
                    cmd8.Parameters.Add("@CostCenterID", SqlDbType.Int).Value = dg.Item("CostCenterID", x).Value
                    cmd8.Parameters.Add("@CostCenterName", SqlDbType.NVarChar).Value = dg.Item("CostCenterName", x).Value
                    cmd8.Parameters.Add("@GovSpendingIDSub", SqlDbType.NVarChar).Value = GovSpendingIDSubS.Text
                    cmd8.Parameters.Add("@MainDate", SqlDbType.Date).Value = CDate(GovSpendingDate.Text)
                    cmd8.Parameters.Add("@MainYear", SqlDbType.Int).Value = Year(CDate(GovSpendingDate.Text))
                    cmd8.Parameters.Add("@MainMonth", SqlDbType.Int).Value = Month(CDate(GovSpendingDate.Text))

                    cmd8.ExecuteNonQuery()
                    Conn.Close()

                End If
            Next
        Catch
            Conn.Close()
            Throw
        End Try
        '------
    End Sub
    Private Sub ReportOnStartPrint(sender As Object, e As DevExpress.XtraPrinting.PrintDocumentEventArgs)
        ' Sets the number of printed copies from c_print before the print job starts.
        e.PrintDocument.PrinterSettings.Copies = c_print
    End Sub

    ''' <summary>
    ''' Puts the stored maximum GovSpendingID plus one into GovSpendingID. CONVERT to INT makes the
    ''' comparison numeric, so "10" ranks above "9". Any error, such as a value CONVERT cannot read
    ''' as INT, is swallowed after closing the connection, and GovSpendingID keeps its old text.
    ''' </summary>
    Sub maxid_EmploGovSpendingMain()
        Try
            Dim Sql1 As String = "SELECT max(CONVERT(INT, GovSpendingID)) as GovSpendingID FROM EmploGovSpendingMain "
            Dim cmd2 As New SqlCommand(Sql1, Conn)

            Conn.Open()
            Dim Reader As SqlDataReader = cmd2.ExecuteReader()
            Reader.Read()
            GovSpendingID.Text = NZ(Reader.Item("GovSpendingID")) + 1
            Reader.Close()
            Conn.Close()
        Catch ex As Exception
            Conn.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Works the same way for GovSpendingIDSub, writing into GovSpendingIDSubS. Both Button1's edit
    ''' path and in_EmploGrovSpendingSub read the result from that box.
    ''' </summary>
    Sub maxid_GovSpendingIDSub()
        Try
            Dim Sql1 As String = "SELECT max(CONVERT(INT, GovSpendingIDSub)) as GovSpendingIDSub FROM EmploGrovSpendingSub "
            Dim cmd2 As New SqlCommand(Sql1, Conn)

            Conn.Open()
            Dim Reader As SqlDataReader = cmd2.ExecuteReader()
            Reader.Read()
            GovSpendingIDSubS.Text = NZ(Reader.Item("GovSpendingIDSub")) + 1
            Reader.Close()
            Conn.Close()
        Catch ex As Exception
            Conn.Close()


        End Try
    End Sub

    ''' <summary>
    ''' Binds the header boxes to the Govmain table filled from SQLstr_EmploGovSpendingMain, then
    ''' loads DSet2 and binds the grid to it. After this, Button1 and the Dell column work on DSet2
    ''' rows and Button4 can update by oto.
    ''' </summary>
    Sub t_Open_EmploGovSpendingMain()
        Try
            Dim DS As New DataSet
            Dim DA As New SqlDataAdapter(SQLstr_EmploGovSpendingMain, Conn)

            DS.Clear()
            DA.Fill(DS, "Govmain")

            ' Adding a second Text binding to the same control throws, so this method runs once
            ' per form instance.
            oto.DataBindings.Add("Text", DS, "Govmain.oto")

            GovSpendingID.DataBindings.Add("text", DS, "Govmain.GovSpendingID")
            GovSpendingeRequestID.DataBindings.Add("text", DS, "Govmain.GovSpendingeRequestID")


            GovSpendingDate.DataBindings.Add("text", DS, "Govmain.GovSpendingDate")

            GovSpendingTotal.DataBindings.Add("text", DS, "Govmain.GovSpendingTotal")

            GovSpendingCount.DataBindings.Add("Text", DS, "Govmain.GovSpendingCount")
            GovSpendingmemo.DataBindings.Add("Text", DS, "Govmain.GovSpendingmemo")

        Catch ex As SqlException
            MsgBox(ex.Message, MsgBoxStyle.Critical, "SQL Error")
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "General Error")
        End Try
        '
        Try
            dg.Rows.Clear()

            Conn.Open()
            Dim da2 As New SqlDataAdapter(SQLstr_EmploGrovSpendingSub, Conn)
            ' The table name EmploGrovSpendingSub must match the name that Button1's edit path and
            ' the binding below use.
            da2.Fill(DSet2, "EmploGrovSpendingSub")
            Conn.Close()

            ' With column generation off, only the designer's columns show. Each one is mapped to
            ' its field by DataPropertyName, and S stays unbound.
            dg.AutoGenerateColumns = False

            dg.Columns("GovSpendingIDMain").DataPropertyName = "GovSpendingIDMain"
            dg.Columns("EmploGID").DataPropertyName = "EmploGID"
            dg.Columns("ArName").DataPropertyName = "ArName"
            dg.Columns("GovID").DataPropertyName = "GovID"
            dg.Columns("GovName").DataPropertyName = "GovName"
            dg.Columns("GovSpendingAmount").DataPropertyName = "GovSpendingAmount"
            dg.Columns("GovSpendingCut").DataPropertyName = "GovSpendingCut"
            dg.Columns("GovSpendingMemoSub").DataPropertyName = "GovSpendingMemoSub"

            dg.Columns("CostCenterID").DataPropertyName = "CostCenterID"
            dg.Columns("CostCenterName").DataPropertyName = "CostCenterName"
            dg.Columns("GovSpendingIDSub").DataPropertyName = "GovSpendingIDSub"

            dg.Columns("MainDate").DataPropertyName = "MainDate"
            dg.Columns("MainYear").DataPropertyName = "MainYear"
            dg.Columns("MainMonth").DataPropertyName = "MainMonth"

            dg.DataSource = DSet2
            dg.DataMember = "EmploGrovSpendingSub"
        Catch ex As SqlException
            Conn.Close()
            MsgBox(ex.Message, MsgBoxStyle.Critical, "SQL Error")
        Catch ex As Exception
            Conn.Close()
            MsgBox(ex.Message, MsgBoxStyle.Critical, "General Error")
        End Try
        ' Taken from the bound rows after loading; sum_all_invoice resets it later as lines
        ' change.
        GovSpendingCount.Text = dg.RowCount

        Dim i As Integer = dg.RowCount - 1
        For x = 0 To i
            ' S is the visible row number column.
            dg.Rows(x).Cells("S").Value = x + 1

        Next
        dg.ClearSelection()
    End Sub


    ''' <summary>
    ''' F9 saves, Escape closes the picker and F2 opens it. Keys typed in child controls reach this
    ''' handler only when the form's KeyPreview is on.
    ''' </summary>
    Private Sub f_sale_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown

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

    Private Sub k_n_nom_KeyDown(sender As Object, e As KeyEventArgs) Handles ArNameS.KeyDown
        If e.KeyCode = Keys.Down Then
            If ArNameS.Text.Length > 0 Then

                ' With an empty picker list, Items(0) throws, and this line moves on to the next
                ' statement, so But7 still opens.
                ON ERROR Resume Next

                Emplo_in.Focus()
                Emplo_in.ListView1.Items(0).Selected = True
                Emplo_in.ListView1.Items(0).Focused = True

                But7.PerformClick()

            End If

        End If

    End Sub

    Private Sub But7_Click(sender As Object, e As EventArgs) Handles But7.Click

        ' Errors such as an empty list are skipped. The dialog still opens, and the fields are
        ' filled only when a row is chosen with OK.
        On Error Resume Next

        Emplo_in.Left = ArNameS.Left + ArNameS.Width - Emplo_in.Width
        Emplo_in.Top = ArNameS.Top + 3 * ArNameS.Height + 5
        Emplo_in.s1.Text = ArNameS.Text
        Emplo_in.f.Text = "EmploGovSpendingMain"
        Emplo_in.fill_all_kinds()
        Emplo_in.Focus()
        Emplo_in.ListView1.Items(0).Selected = True
        Emplo_in.ListView1.Items(0).Focused = True

        ' The fields are taken by sub-item position: 0 is oto, 1 is GID, 2 is the name, 3 is the
        ' cost center id and 4 is its name. This layout must match what fill_all_kinds builds when
        ' f is "EmploGovSpendingMain".
        If Emplo_in.ShowDialog() = Windows.Forms.DialogResult.OK Then
            If Emplo_in.ListView1.SelectedItems.Count > 0 Then
                Emplo_in.oto.Text = Emplo_in.ListView1.SelectedItems(0).Text
                Emplo_in.GID.Text = Emplo_in.ListView1.SelectedItems(0).SubItems(1).Text
                '---------------
                ArNameS.Text = Emplo_in.ListView1.SelectedItems(0).SubItems(2).Text
                CostCenterIDS.Text = Emplo_in.ListView1.SelectedItems(0).SubItems(3).Text
                CostCenterNameS.Text = Emplo_in.ListView1.SelectedItems(0).SubItems(4).Text

                EmploGIDS.Text = Emplo_in.GID.Text
                '-----------------
            End If
        End If
        '----------------------------


    End Sub

    Private Sub dg_CellFormatting(ByVal sender As Object, ByVal e As DataGridViewCellFormattingEventArgs) Handles dg.CellFormatting
        'Color the cell values with differet color
        With dg
            ' Even-indexed rows get Gainsboro and odd-indexed rows get GhostWhite. The same values
            ' are reassigned on each format event.
            .RowsDefaultCellStyle.BackColor = Color.Gainsboro
            .AlternatingRowsDefaultCellStyle.BackColor = Color.GhostWhite
        End With
    End Sub


    Private Sub Button17_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub Button16_Click_4(sender As Object, e As EventArgs)
    End Sub
    Private Sub countt_KeyPress(sender As Object, e As KeyPressEventArgs) Handles GovSpendingCutS.KeyPress
        ' Allows digits, backspace and dots. Several dots can still be typed; "1.2.3" passes here
        ' and Val later reads it as 1.2.
        If Not IsNumeric(e.KeyChar) AndAlso e.KeyChar <> ControlChars.Back AndAlso e.KeyChar <> "." Then
            e.Handled = True
        End If
    End Sub

    Private Sub sale_p_KeyPress(sender As Object, e As KeyPressEventArgs) Handles GovSpendingAmountS.KeyPress
        If Not IsNumeric(e.KeyChar) AndAlso e.KeyChar <> ControlChars.Back AndAlso e.KeyChar <> "." Then
            e.Handled = True
        End If
    End Sub

    Private Sub ArNameS_Leave(sender As Object, e As EventArgs) Handles ArNameS.Leave
        leave_code()
    End Sub

    Private Sub GovNameS_EditValueChanged(sender As Object, e As EventArgs) Handles GovNameS.EditValueChanged
        ON ERROR Resume Next
        ' Finds the PropGovID for the chosen name, doubling any apostrophes to keep the SQL string
        ' intact. On failure GovIDS keeps its previous value.
        GovIDS.Text = DLookup("PropGovID", "PropGovSpending", "PropGovName='" & GovNameS.Text.Replace("'", "''") & "'")
    End Sub

    Private Sub dg_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles dg.CellContentClick
        If dg.Columns(e.ColumnIndex).Index = -1 Then

        ElseIf dg.Columns(e.ColumnIndex).Name = "Dell" Then
            ' The answer is read back from msgbox_3's DialogResult after the confirmation closes.
            msgbox_30("هل أنت متأكد   ")
            If msgbox_3.DialogResult = DialogResult.Yes Then
                ' In edit mode the bound DataRow is marked deleted, so Button4 sends a DELETE.
                ' Otherwise the unbound row is simply removed, and it was never stored.
                If hala.Text = "edit" Then CType(dg.CurrentRow.DataBoundItem, DataRowView).Delete() Else dg.Rows.RemoveAt(dg.CurrentRow.Index)
                sum_all_invoice()
                dg.ClearSelection()
            End If
        End If

    End Sub
    Private Sub dg_CellPainting(sender As Object, e As DataGridViewCellPaintingEventArgs) Handles dg.CellPainting
        ' Handles only column index 14 and leaves every other column to default painting. Header
        ' cells (RowIndex -1) are also left to default painting.
        If Not e.ColumnIndex = 14 Then Exit Sub
        If e.RowIndex >= 0 Then
            ' Paints the normal cell first, then draws the delete image 9 pixels in from the left
            ' and 3 down, at its natural size. Handled stops the default painting from drawing
            ' over the image. My.Resources returns a new bitmap on each access, so disposing it
            ' here is allowed.
            e.Paint(e.CellBounds, DataGridViewPaintParts.All)
            Dim bmp = My.Resources.delete
            e.Graphics.DrawImage(bmp, e.CellBounds.Left + 9, e.CellBounds.Top + 3, bmp.Width, bmp.Height)
            bmp.Dispose()
            e.Handled = True
        End If
    End Sub
End Class
