' Implements a position picker dialog. On load and on every edit of the search box s1, it rebuilds
' ListView1 from three fixed rows plus the PropStructure rows whose PositionName contains the
' typed text. It closes with DialogResult.OK when a row is double-clicked or Enter is pressed in
' the list. The Up and Down arrow handlers move focus between s1 and the top of the list, so the
' whole picker works from the keyboard.
Imports System.Data.SqlClient


Public Class Position_in
    Private Sub all_acounts_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        fill_all_PropStructure()
        s1.Focus()

    End Sub

    ''' <summary>
    ''' Clears the list and then refills it on each call, so results never pile up across searches.
    ''' Each row has five columns: ST_oto, PositionID, PositionName, the parent name looked up from
    ''' PositionPerID, and PositionPerID itself.
    ''' </summary>
    Sub fill_all_PropStructure()
        ListView1.Items.Clear()

        ' The three fixed rows with IDs 1000, 1001 and 1002 always come first and appear whatever
        ' s1 holds. They have 0 in the first and last columns and an empty parent name.
        Dim lvi(4) As String
        lvi(0) = 0
        lvi(1) = 1000
        lvi(2) = "مقدم الطلب"
        lvi(3) = ""
        lvi(4) = 0

        Dim lt91 As ListViewItem
        lt91 = New ListViewItem(lvi)
        ListView1.Items.Add(lt91)

        Dim lvi1(4) As String
        lvi1(0) = 0
        lvi1(1) = 1001
        lvi1(2) = "المدير المباشر"
        lvi1(3) = ""
        lvi1(4) = 0

        Dim lt610 As ListViewItem
        lt610 = New ListViewItem(lvi1)
        ListView1.Items.Add(lt610)

        Dim lvi11(4) As String
        lvi11(0) = 0
        lvi11(1) = 1002
        lvi11(2) = "الترتيب الوظيفي كاملا"
        lvi11(3) = ""
        lvi11(4) = 0

        Dim lt611 As ListViewItem
        lt611 = New ListViewItem(lvi11)
        ListView1.Items.Add(lt611)

        Conn.Open()

        Try
            Dim dts As String = String.Empty
            ' The search text is passed as a parameter and wrapped in wildcards. An empty s1
            ' therefore matches every row with a non-null PositionName, and typing "Man" also
            ' matches "Sales Manager".
            dts = "SELECT * from PropStructure where PositionName like '%' + @PositionName + '%' "

            Dim objCommand As SqlCommand = New SqlCommand(dts, Conn)
            objCommand.Parameters.AddWithValue("@PositionName", s1.Text)
            Dim objDataAdapter As SqlDataAdapter = New SqlDataAdapter(objCommand)

            Dim objDataSet As DataSet = New DataSet()
            objDataAdapter.Fill(objDataSet, "Table")
            Dim p, cd As Integer

            p = 0
            cd = objDataSet.Tables(0).Rows.Count - 1
            For p = 0 To cd
                Dim lviRow(4) As String
                lviRow(0) = objDataSet.Tables(0).Rows(p).Item("ST_oto").ToString()
                lviRow(1) = objDataSet.Tables(0).Rows(p).Item("PositionID").ToString()
                lviRow(2) = objDataSet.Tables(0).Rows(p).Item("PositionName").ToString()
                ' DLookup is called once for every matched row, with a filter built from that
                ' row's PositionPerID.
                lviRow(3) = NZ(DLookup("PositionName", "PropStructure", "PositionID='" & objDataSet.Tables(0).Rows(p).Item("PositionPerID").ToString() & "'"))
                lviRow(4) = objDataSet.Tables(0).Rows(p).Item("PositionPerID").ToString()

                Dim ltRow As ListViewItem
                ltRow = New ListViewItem(lviRow)
                ListView1.Items.Add(ltRow)

            Next
        Finally
            ' Runs even when Fill throws, so Conn is closed before the next search opens it again.
            Conn.Close()
        End Try


    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        Me.Close()

    End Sub

    Private Sub s1_TextChanged(sender As Object, e As EventArgs) Handles s1.TextChanged
        fill_all_PropStructure()
    End Sub

    Private Sub ListView1_DoubleClick_1(sender As Object, e As EventArgs) Handles ListView1.DoubleClick
        ' Button5 closes without setting DialogResult, so only this path and Enter report a choice
        ' as OK.
        Me.DialogResult = DialogResult.OK
        Me.Close()

    End Sub

    Private Sub ListView1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ListView1.KeyPress
        If e.KeyChar = Chr(13) Then
            Me.DialogResult = DialogResult.OK
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' Moves focus to the first row and selects it, but only when the list has rows.
    ''' </summary>
    Private Sub s1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles s1.KeyDown
        If e.KeyCode = Keys.Down Then
            If ListView1.Items.Count > 0 Then
                ListView1.Focus()
                ListView1.Items(0).Selected = True
                ListView1.Items(0).Focused = True
            End If
        End If

    End Sub

    ''' <summary>
    ''' On the first row, Up returns focus to s1 and selects its text, so the next keystroke
    ''' replaces the search.
    ''' </summary>
    Private Sub ListView1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ListView1.KeyDown
        If e.KeyCode = Keys.Up Then
            If ListView1.FocusedItem IsNot Nothing AndAlso ListView1.FocusedItem.Index = 0 Then
                s1.Focus()
                s1.SelectAll()
            End If
        End If
    End Sub

End Class
