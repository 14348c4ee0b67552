' A Windows Forms popup that lists car and license alerts from the V_CarsAttention view, colors
' each row by its day count, opens the selected record for editing and previews the listed rows as
' a report. Loading resets the datasets and, for users at the "مستخدم" level, gathers their
' security group IDs into GroupsText. The refresh button fills ListView1 through fill_alle_cars,
' which also pushes counts to contorolform. Printing first copies the list view into dsa through
' FromListView, then print_report binds that table. The shared Conn is opened and closed inside
' each query method, and cars_oto carries the selected oto value to the edit button.
Imports System.Data.SqlClient
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraReports.UI
Imports System.Windows.Forms.ListView
Imports System.Drawing.Printing


Public Class PupUpCarsAttention
    Dim cmd As SqlCommand
    Dim da As SqlDataAdapter
    ''' <summary>
    ''' Reused by fill_alle_cars on every refresh, while da is also handed to the report in
    ''' print_report.
    ''' </summary>
    Dim ds As DataSet
    Dim CON As New ClassConvertNO
    ''' <summary>
    ''' Holds the single table copied from the list view for printing and is replaced on each print.
    ''' </summary>
    Dim dsa As New DataSet

    Private Sub all_acounts_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ds = New DataSet
        dsa = New DataSet
        ' Group IDs are loaded only for this exact level string, and other levels leave GroupsText
        ' untouched.
        If U_ULevel = "مستخدم" Then
            get_User_groups()
        End If
    End Sub
    ''' <summary>
    ''' Joins every SecurityGroupsID of the current user with commas, so rows 3, 7 and 9 give
    ''' "3,7,9", and no rows leave the text empty.
    ''' </summary>
    Sub get_User_groups()
        Try
            GroupsText.Text = ""

            Conn.Open()
            Dim StrSQL As String = String.Empty
            StrSQL = "Select SecurityGroupsID from UsersSecurityGroups where UserID = @UserID"
            Dim Cmd1 As New SqlCommand(StrSQL, Conn)
            Cmd1.Parameters.AddWithValue("@UserID", U_UserID)
            Dim da1 As New SqlDataAdapter(Cmd1)
            Dim dS1 As New DataSet
            dS1.Clear()
            da1.Fill(dS1, "Table1")

            Dim S As Integer = 0
            For S = 0 To dS1.Tables(0).Rows.Count - 1
                Select Case S
                    Case 0
                        GroupsText.Text = dS1.Tables(0).Rows(S).Item("SecurityGroupsID").ToString
                    Case Else
                        GroupsText.Text = GroupsText.Text & "," & dS1.Tables(0).Rows(S).Item("SecurityGroupsID").ToString
                End Select


                Dim arr(6) As String
            Next
            Conn.Close()
        Catch ex As Exception
            ' Any failure ends silently with the shared connection closed so later queries can
            ' open it.
            Conn.Close()

        End Try
    End Sub

    Private Sub Button10_Click(sender As Object, e As EventArgs) Handles Button10.Click
        Close()
    End Sub
    ''' <summary>
    ''' Rebuilds ListView1 from alerts whose PupUp is zero or less, then colors the day column and
    ''' updates the counts on contorolform.
    ''' </summary>
    Sub fill_alle_cars()

        ListView1.Items.Clear()
        Try
            Conn.Open()
            Dim strSQL As String = String.Empty
            strSQL = "Select * from V_CarsAttention  where PupUp <= 0 "

            ' ImageIndex 2 sorts by end date descending and 1 ascending, while any other index
            ' adds no ORDER BY.
            If atoz.ImageIndex = 2 Then strSQL = strSQL & "  ORDER BY CALEndDate DESC " Else If atoz.ImageIndex = 1 Then strSQL = strSQL & "  ORDER BY CALEndDate  "

            cmd = New SqlCommand(strSQL, Conn)
            da = New SqlDataAdapter(cmd)
            ' Clearing the reused dataset stops a refresh from appending rows to the previous
            ' results.
            ds.Clear()
            da.Fill(ds, "Table1")

            Dim novf As Integer = 0
            For novf = 0 To ds.Tables(0).Rows.Count - 1
                Dim arr(13) As String
                arr(0) = ds.Tables(0).Rows(novf).Item("oto").ToString
                arr(1) = ds.Tables(0).Rows(novf).Item("CALID").ToString
                arr(2) = ds.Tables(0).Rows(novf).Item("CALType").ToString
                arr(3) = ds.Tables(0).Rows(novf).Item("CALName").ToString
                arr(4) = ds.Tables(0).Rows(novf).Item("CALNumber").ToString
                arr(5) = ds.Tables(0).Rows(novf).Item("CALSPNumber").ToString

                ' A DBNull date gives empty text and is copied as is, while a real date is
                ' formatted late-bound as a short date.
                If Not String.IsNullOrEmpty(ds.Tables(0).Rows(novf).Item("CALStartDate").ToString) Then

                    arr(6) = ds.Tables(0).Rows(novf).Item("CALStartDate").ToShortDateString
                Else

                    arr(6) = ds.Tables(0).Rows(novf).Item("CALStartDate").ToString
                End If
                If Not String.IsNullOrEmpty(ds.Tables(0).Rows(novf).Item("CALEndDate").ToString) Then

                    arr(7) = ds.Tables(0).Rows(novf).Item("CALEndDate").ToShortDateString
                Else

                    arr(7) = ds.Tables(0).Rows(novf).Item("CALEndDate").ToString
                End If


                ' The sign of betdayes picks the status label, so -3 gives "مضى", 5 gives "متبقى"
                ' and 0 gives "اليوم", and an empty value also counts as 0 because Val returns 0.
                If Val(ds.Tables(0).Rows(novf).Item("betdayes").ToString) < 0 Then
                    arr(8) = "مضى"
                ElseIf Val(ds.Tables(0).Rows(novf).Item("betdayes").ToString) > 0 Then
                    arr(8) = "متبقى"
                ElseIf Val(ds.Tables(0).Rows(novf).Item("betdayes").ToString) = 0 Then
                    arr(8) = "اليوم"
                End If

                ' The raw day count is kept in column 9 because the coloring loop below reads it
                ' back from there.
                arr(9) = ds.Tables(0).Rows(novf).Item("betdayes").ToString


                Dim itm As ListViewItem
                itm = New ListViewItem(arr)
                ListView1.Items.Add(itm)
                ListView1.EndUpdate()
                ' Shows a running count that ends at the number of rows loaded.
                coo.Text = novf + 1
            Next
            Conn.Close()
            Dim IAA As Integer
            For IAA = 0 To ListView1.Items.Count - 1

                ' Without this, the item's own style would override the per-cell colors set below.
                ListView1.Items.Item(IAA).UseItemStyleForSubItems = False
                If ListView1.Items(IAA).SubItems.Count > 1 Then

                    ' Zero days is royal blue, positive days sea green and negative days indian
                    ' red, all with white text.
                    If Val(ListView1.Items(IAA).SubItems.Item(9).Text) = 0 Then
                        ListView1.Items(IAA).SubItems.Item(9).BackColor = Color.RoyalBlue
                        ListView1.Items(IAA).SubItems.Item(9).ForeColor = Color.White
                    ElseIf Val(ListView1.Items(IAA).SubItems.Item(9).Text) > 0 Then
                        ListView1.Items(IAA).SubItems.Item(9).BackColor = Color.SeaGreen
                        ListView1.Items(IAA).SubItems.Item(9).ForeColor = Color.White
                    ElseIf Val(ListView1.Items(IAA).SubItems.Item(9).Text) < 0 Then
                        ListView1.Items(IAA).SubItems.Item(9).BackColor = Color.IndianRed
                        ListView1.Items(IAA).SubItems.Item(9).ForeColor = Color.White
                    End If

                End If


            Next

        Catch ex As Exception
            msgbox_f0("يوجد خطأ في تحميل البيانات")
            Conn.Close()
        End Try

        ' Runs even after a load error and expects ListEmploCount to hold integer text, since
        ' Att_Count is the sum of both counts.
        contorolform.listCarCout.Text = ListView1.Items.Count
        contorolform.Att_Count.Text = CInt(contorolform.ListEmploCount.Text) + CInt(contorolform.listCarCout.Text)
    End Sub

    Private Sub Button9_Click(sender As Object, e As EventArgs) Handles Button9.Click
        ' Clearing the selection fields first keeps the edit button from acting on a row that may
        ' be gone after the reload.
        cars_oto.Text = ""
        m_GID.Text = ""

        fill_alle_cars()
        coo.Text = ListView1.Items.Count
    End Sub

    Private Sub ListView1_SelectedIndexChanged(sender As Object, e As EventArgs)

        On Error Resume Next
        If ListView1.SelectedItems.Count > 0 Then
            cars_oto.Text = ListView1.SelectedItems(0).Text
            m_GID.Text = ListView1.SelectedItems(0).SubItems(1).Text
        End If
    End Sub
    ''' <summary>
    ''' A "مستخدم" user without U_CarsEdit is refused, and everyone else needs a selected alert
    ''' first.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click

        If U_ULevel = "مستخدم" And U_CarsEdit = False Then
            msgbox_f0("عفوا يا سيد :   " & My.Settings.user_in & "  ليس لديك صلاحية")
            Exit Sub
        End If

        If String.IsNullOrEmpty(cars_oto.Text) Then
            msgbox_f0("يرجى اختيار ملف تنبيه ")
        Else
            Dim F1 As New CarsAndLicen()
            F1.hala.Text = "edit"
            F1.hala2.Text = "تعديل"
            F1.Show()

            ' Doubling single quotes keeps an oto value containing an apostrophe literal. The
            ' global query is set just before t_Open_CarsAndLicenses is called on the new form.
            SQLstr_CarsAndLicenses = "SELECT * FROM CarsAndLicenses WHERE oto='" & Replace(cars_oto.Text, "'", "''") & "'"
            F1.t_Open_CarsAndLicenses()


            F1.lok_docs()
            F1.TopMost = True

        End If

    End Sub
    ''' <summary>
    ''' Adds one column per list view column, named by its Tag, and then one row of subitem texts
    ''' per item. Resume Next skips errors such as a repeated column name, and a cell that fails to
    ''' read stays Nothing.
    ''' </summary>
    Public Shared Sub FromListView(table As DataTable, lvw As ListView)
        On Error Resume Next
        table.Clear()

        Dim i As Integer, colCount As Integer = lvw.Columns.Count

        For i = 0 To lvw.Columns.Count - 1
            Call table.Columns.Add(lvw.Columns(i).Tag)
        Next

        For Each row As ListViewItem In lvw.Items
            Dim items(colCount - 1) As Object
            For i = 0 To colCount - 1
                items(i) = row.SubItems(i).Text
            Next i

            table.Rows.Add(items)
        Next
    End Sub
    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        ' A fresh table and dataset on each click keep the columns from being added twice.
        Dim table As DataTable = New DataTable()
        FromListView(table, ListView1)
        dsa = New DataSet
        dsa.Tables.Add(table)

        print_report()

    End Sub
    ''' <summary>
    ''' The unnamed table added to dsa receives the default name, which "table1" resolves to. The
    ''' bound field names must match the Tag values of ListView1's columns, because those became the
    ''' column names.
    ''' </summary>
    Sub print_report()
        Dim A4rep As New EmploAll_03
        A4rep.GroupLogo.Image = DLookup2streem("GroupLogo", "Prop")

        CType(A4rep.GroupArName, XRLabel).Text = G_GroupArName
        CType(A4rep.GroupEnName, XRLabel).Text = G_GroupEnName
        CType(A4rep.GroupAdress, XRLabel).Text = G_GroupAdress
        CType(A4rep.user, XRLabel).Text = U_UserName

        A4rep.DataAdapter = Nothing
        A4rep.DataMember = Nothing
        A4rep.DataSource = Nothing
        A4rep.DataAdapter = da
        A4rep.DataMember = "table1"
        A4rep.DataSource = dsa

        Dim RGID As XRBinding = New XRBinding("Text", dsa, "table1.GID")
        A4rep.GID.DataBindings.Add(RGID)

        Dim RArName As XRBinding = New XRBinding("Text", dsa, "table1.ArName")
        A4rep.ArName.DataBindings.Add(RArName)

        Dim REnName As XRBinding = New XRBinding("Text", dsa, "table1.EnName")
        A4rep.EnName.DataBindings.Add(REnName)


        Dim Nationality As XRBinding = New XRBinding("Text", dsa, "table1.Nationality")
        A4rep.Nationality.DataBindings.Add(Nationality)

        Dim EOrgArName As XRBinding = New XRBinding("Text", dsa, "table1.EOrgArName")
        A4rep.EOrgArName.DataBindings.Add(EOrgArName)

        ' The quoted slashes print a literal "/" whatever separator the current culture uses.
        Dim REndDate As XRBinding = New XRBinding("Text", dsa, "table1.EndDate", "{0:dd'/'MM'/'yyyy}")
        A4rep.EndDate.DataBindings.Add(REndDate)

        Dim RSteu As XRBinding = New XRBinding("Text", dsa, "table1.Steu")
        A4rep.Steu.DataBindings.Add(RSteu)

        Dim RDayes As XRBinding = New XRBinding("Text", dsa, "table1.Dayes")
        A4rep.Dayes.DataBindings.Add(RDayes)


        A4rep.ShowPreview()
    End Sub
    Private Sub ReportOnStartPrint(sender As Object, e As PrintDocumentEventArgs)
        ' Sets the number of printed copies from c_print.
        e.PrintDocument.PrinterSettings.Copies = c_print
    End Sub

    ''' <summary>
    ''' Switches between the two sort directions and only takes effect on the next refresh, and any
    ''' other index is left as it is.
    ''' </summary>
    Private Sub atoz_Click_1(sender As Object, e As EventArgs) Handles atoz.Click
        If atoz.ImageIndex = 1 Then
            atoz.ImageIndex = 2
        ElseIf atoz.ImageIndex = 2 Then
            atoz.ImageIndex = 1
        End If
    End Sub

    Private Sub DateFrom_Leave(sender As Object, e As EventArgs)
        On Error Resume Next
        ' Errors from the date check are ignored so leaving the field never stops the user.
        ChekDateFildAndConvert(sender)
    End Sub


    Private Sub DateTo_Leave(sender As Object, e As EventArgs)
        On Error Resume Next
        ChekDateFildAndConvert(sender)
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick

        ' Alternates the panel between two colors on each tick, and any other starting color turns
        ' SeaGreen first.
        Panel1.BackColor = If(Panel1.BackColor = Color.SeaGreen, Color.Firebrick, Color.SeaGreen)
    End Sub

    ''' <summary>
    ''' Stores the first column (oto) of the selected row, which the edit button uses to load the
    ''' record.
    ''' </summary>
    Private Sub ListView1_SelectedIndexChanged_1(sender As Object, e As EventArgs) Handles ListView1.SelectedIndexChanged
        On Error Resume Next
        If ListView1.SelectedItems.Count > 0 Then
            cars_oto.Text = ListView1.SelectedItems(0).Text
        End If
    End Sub
End Class
