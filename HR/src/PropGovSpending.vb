' Data-entry form for one PropGovSpending row, with columns oto, PropGovID and PropGovName.
' maxid_PropGovID proposes the next PropGovID, and t_Open_PropGovSpending binds the text boxes to
' an existing row. Button2 then inserts or updates depending on hala.Text, and afterwards calls
' props.fill_PropGovSpending. Every database step opens and closes the shared Conn itself.
Imports System.Data.SqlClient
Public Class PropGovSpending

    Sub maxid_PropGovID()
        Try

            Dim Strsql As String

            ' CONVERT makes max compare numbers rather than text, so between 9 and 10 it picks 10.
            ' The result goes through NZ before adding 1, so a max of 41 shows 42.
            Strsql = "SELECT max(CONVERT(INT, PropGovID)) as PropGovID FROM PropGovSpending"
            Dim COM As New SqlCommand(Strsql, Conn)
            Conn.Open()
            Dim DR As SqlDataReader
            DR = COM.ExecuteReader

            DR.Read()
            PropGovID.Text = NZ(DR("PropGovID")) + 1
            DR.Close()
            Conn.Close()
        Catch ex As Exception
            ' Any failure leaves PropGovID as it was, shows no message and only closes the
            ' connection.
            Conn.Close()
        End Try
    End Sub
    Sub t_Open_PropGovSpending()

        Try

            Dim ds1 As New DataSet
            ' The adapter's result table is named Tble1, and the binding paths below depend on
            ' that name.
            Dim da1 As New SqlDataAdapter(SQLstr_PropGovSpending, Conn)
            ds1.Clear()
            da1.Fill(ds1, "Tble1")

            ' Each call adds new Text bindings, so a second call on the same form fails and ends
            ' in the general error message.
            oto.DataBindings.Add("Text", ds1, "Tble1.oto")
            PropGovID.DataBindings.Add("Text", ds1, "Tble1.PropGovID")
            PropGovName.DataBindings.Add("Text", ds1, "Tble1.PropGovName")

        Catch ex As SqlException
            MsgBox(ex.Message, MsgBoxStyle.Critical, "SQL Error")
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "General Error")
        End Try

    End Sub
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Walks the control tree depth-first and matches the exact type only, so subclasses of
    ''' ctrlType are skipped. It fills and returns the list passed in.
    ''' </summary>
    Public Shared Function FindControlRecursive(list As List(Of Control), parent As Control, ctrlType As System.Type) As List(Of Control)
        If parent Is Nothing Then Return list
        If parent.GetType Is ctrlType Then
            list.Add(parent)
        End If
        For Each child As Control In parent.Controls
            FindControlRecursive(list, child, ctrlType)
        Next
        Return list
    End Function
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click

        Dim list As List(Of Control) = New List(Of Control)()
        If True Then
            ' Empty text boxes tagged "Num" become "0" before saving, so numeric fields never go
            ' out blank.
            For Each textbox As TextBox In FindControlRecursive(list, Me, GetType(TextBox))
                If textbox.Tag = "Num" And String.IsNullOrEmpty(textbox.Text) Then
                    textbox.Text = "0"
                End If
            Next
        End If


        ' The value of hala.Text chooses the mode. Any value other than "new" or "edit" saves
        ' nothing but still refreshes.
        If hala.Text = "new" Then
            Try

                Dim sql As String

                sql = "INSERT INTO PropGovSpending (PropGovID,PropGovName
                                                    )values (
                                                         @PropGovID,@PropGovName
                                                    )"

                Dim Comm As New SqlCommand(sql, Conn)

                ' The text is converted to Int when the command runs, so non-numeric text fails
                ' there and shows the error message.
                Comm.Parameters.Add("@PropGovID", SqlDbType.Int).Value = PropGovID.Text
                Comm.Parameters.Add("@PropGovName", SqlDbType.NVarChar).Value = PropGovName.Text
                If True Then
                    Conn.Open()
                    Dim check As Integer = Comm.ExecuteNonQuery()
                    ' When zero rows are affected, no message is shown, yet the form still closes.
                    If check = 0 Then

                    Else
                        msgbox_save2n("تم الحفظ  بنجاح ")
                    End If
                    Conn.Close()
                End If
                Me.Close()
            Catch ex As Exception
                msgbox_f0("حدث خطأ غير معروف أثناء تخزين البيانات يرجى التدقيق والمحاوله مره أخرى ")
                Conn.Close()
            End Try
        ElseIf hala.Text = "edit" Then
            Try
                Dim sql As String

                ' Rows are matched on oto, so PropGovID itself can be changed by an edit.
                sql = "UPDATE PropGovSpending SET PropGovID=@PropGovID
                                                        ,PropGovName=@PropGovName
                                                        WHERE oto=@oto "
                Dim Comm As New SqlCommand(sql, Conn)

                Comm.Parameters.Add("@oto", SqlDbType.Int).Value = oto.Text
                Comm.Parameters.Add("@PropGovID", SqlDbType.Int).Value = PropGovID.Text
                Comm.Parameters.Add("@PropGovName", SqlDbType.NVarChar).Value = PropGovName.Text

                Conn.Open()
                Dim check As Integer = Comm.ExecuteNonQuery()
                If check = 0 Then

                Else
                    msgbox_save2n("تم التعديل  بنجاح ")
                    Conn.Close()
                End If
                Conn.Close()
                Me.Close()
            Catch ex As Exception
                msgbox_f0("حدث خطأ غير معروف أثناء تخزين البيانات يرجى التدقيق والمحاوله مره أخرى ")
                Conn.Close()
            End Try
        End If
        ' This runs after either branch, including after a failed save.
        props.fill_PropGovSpending()
    End Sub

    Private Sub VacationID_KeyPress(sender As Object, e As KeyPressEventArgs) Handles PropGovID.KeyPress
        ' Only digits and Backspace get through, and pasted text is not checked here.
        If Not IsNumeric(e.KeyChar) AndAlso e.KeyChar <> ChrW(Keys.Back) Then
            e.Handled = True
        End If
    End Sub

    Private Sub PropGovSpending_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub
End Class
