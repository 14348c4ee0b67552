' Lists sanction records in a ListView, filtered by the San_Type code and the text in s1, and lets
' the user pick one, closing the form with DialogResult OK. Loading the form, typing in s1 and
' clicking any of the four radio buttons all rerun fill_PropSanctions, which opens the shared
' Conn, queries and then closes it each time. Down and Up arrows move focus between s1 and the
' list, and Enter or a double-click confirms the choice.
Imports System.Data.SqlClient

Public Class Sanctions_in
  Private Sub all_acounts_Load(sender As Object, e As EventArgs) Handles MyBase.Load
    fill_PropSanctions()
    s1.Focus()
  End Sub
  Sub fill_PropSanctions()
    Try
      ListView1.Items.Clear()
      Conn.Open()
      Dim sk As String = String.Empty

      ' Both filters are wrapped in wildcards, so a San_Type of "SO" becomes the pattern '%SO%'
      ' and matches any Stype containing it.
      sk = "Select * from PropSanctions  where Stype like '%' + @Stype + '%' and Sanctions like '%' + @Sanctions + '%' "

      Dim Sel As New SqlClient.SqlCommand(sk, Conn)
      Sel.Parameters.AddWithValue("@Stype", San_Type.Text)
      Sel.Parameters.AddWithValue("@Sanctions", s1.Text)
      Dim cmd As New SqlClient.SqlDataAdapter(Sel)
      Dim dsusers As DataSet = New DataSet
      dsusers.Clear()
      cmd.Fill(dsusers, "Table1")
      Dim iId2 As Integer = 0

      While iId2 <= dsusers.Tables(0).Rows.Count - 1
        Dim abc(6) As String
        ' Columns are filled by position: 0 is oto, 1 is ID, 2 is a readable label for the type
        ' code and 3 is the sanction text.
        abc(0) = dsusers.Tables(0).Rows(iId2).Item("oto").ToString
        abc(1) = dsusers.Tables(0).Rows(iId2).Item("ID").ToString
        ' A Stype other than SB, SO or ST matches no case, so column 2 is left unset for that row.
        Select Case dsusers.Tables(0).Rows(iId2).Item("Stype").ToString
          Case "SB"
            abc(2) = "مواعيد العمل"
          Case "SO"
            abc(2) = "تنظيم العمل"
          Case "ST"
            abc(2) = "سلوك العمل"
        End Select
        abc(3) = dsusers.Tables(0).Rows(iId2).Item("Sanctions").ToString
        Dim lvt As New ListViewItem(abc)
        ListView1.Items.Add(lvt)
        ListView1.EndUpdate()
        iId2 += 1
      End While
      Conn.Close()

    Catch ex As Exception
      ' Any failure while opening, querying or filling shows this message and closes Conn, so the
      ' next fill can open it again.
      msgbox_f0("حدث خطأ غير معروف أثناء تخزين البيانات يرجى التدقيق والمحاوله مره أخرى ")
      Conn.Close()
    End Try
  End Sub
  Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
    Me.Close()
  End Sub

  Private Sub s1_TextChanged(sender As Object, e As EventArgs) Handles s1.TextChanged
    Call fill_PropSanctions()
  End Sub

  Private Sub ListView1_DoubleClick_1(sender As Object, e As EventArgs) Handles ListView1.DoubleClick
    Me.DialogResult = DialogResult.OK
    Me.Close()
  End Sub

  ''' <summary>
  ''' Only Enter sets OK and closes the form. Any other key press leaves it open.
  ''' </summary>
  Private Sub ListView1_KeyPress(sender As Object, e As KeyPressEventArgs) Handles ListView1.KeyPress
    If e.KeyChar = vbCr Then
      Me.DialogResult = DialogResult.OK
      Me.Close()
    End If
  End Sub

  Private Sub s1_KeyDown(sender As Object, e As KeyEventArgs) Handles s1.KeyDown
    If e.KeyCode = Keys.Down Then
      ' Without this guard, Items(0) would throw on an empty list.
      If ListView1.Items.Count > 0 Then
        ListView1.Focus()
        ListView1.Items(0).Selected = True
        ListView1.Items(0).Focused = True
      End If
    End If
  End Sub

  Private Sub ListView1_KeyDown(sender As Object, e As KeyEventArgs) Handles ListView1.KeyDown
    If e.KeyCode = Keys.Up Then
      ' Up returns to s1 only from the first item, and the text is selected so new typing replaces
      ' it.
      If ListView1.FocusedItem IsNot Nothing AndAlso ListView1.FocusedItem.Index = 0 Then
        s1.Focus()
        s1.SelectAll()
      End If
    End If
  End Sub

  Private Sub RadAll_Click(sender As Object, e As EventArgs) Handles RadAll.Click
    ' With no type code, the filter is only wildcards, so sanctions of every type are listed.
    San_Type.Text = ""
    fill_PropSanctions()
  End Sub

  Private Sub Rad1_Click(sender As Object, e As EventArgs) Handles Rad1.Click
    San_Type.Text = "SB"
    fill_PropSanctions()
  End Sub

  Private Sub Rad2_Click(sender As Object, e As EventArgs) Handles Rad2.Click
    San_Type.Text = "SO"
    fill_PropSanctions()
  End Sub

  Private Sub Rad3_Click(sender As Object, e As EventArgs) Handles Rad3.Click
    San_Type.Text = "ST"
    fill_PropSanctions()
  End Sub
End Class
