' Loads and saves one employment-status record, with its key in oto and its name in Hname.
' t_Open_PropEmploStatus binds the two text boxes to the rows returned by SQLstr_PropEmploStatus
' over the shared Conn. Button2 then inserts or updates depending on hala's text and reloads props
' through fill_EmploStatus, while Button1 closes the form with an OK result.
Imports System.Data.SqlClient

Public Class PropsEmploStatus
    Sub t_Open_PropEmploStatus()
        Try
            Dim ds As New DataSet
            Dim da As New SqlDataAdapter(SQLstr_PropEmploStatus, Conn)
            ds.Clear()
            da.Fill(ds, "Tble1")
            ' Both boxes bind to the current row of Tble1, so they show the first row the query
            ' returns.
            oto.DataBindings.Add("Text", ds, "Tble1.oto")
            Hname.DataBindings.Add("Text", ds, "Tble1.Hname")
        Catch ex As SqlException
            MsgBox(ex.Message, MsgBoxStyle.Critical, "SQL Error")
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "General Error")
        End Try
    End Sub
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
        Dispose()
    End Sub
    ''' <summary>
    ''' Walks depth-first, adding every control whose exact runtime type equals ctrlType, so
    ''' subclasses don't match. It returns the list it was given, so a TextBox inside a Panel ends
    ''' up in it too.
    ''' </summary>
    Public Shared Function FindControlRecursive(list As List(Of Control), parent As Control, ctrlType As Type) As List(Of Control)
        If parent Is Nothing Then Return list
        If parent.[GetType]() Is ctrlType Then
            list.Add(parent)
        End If
        For Each child As Control In parent.Controls
            FindControlRecursive(list, child, ctrlType)
        Next
        Return list
    End Function

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click

        Dim tboxes As New List(Of Control)()

        ' Empty boxes tagged "Num" become "0" before saving.
        For Each ctrl As TextBox In FindControlRecursive(tboxes, Me, GetType(TextBox))
            If (ctrl.Tag = "Num" And String.IsNullOrEmpty(ctrl.Text)) Then
                ctrl.Text = "0"
            End If

        Next

        ' "new" inserts a row holding only Hname, and "edit" updates Hname where oto matches. Any
        ' other value saves nothing but still reaches the refresh below.
        If (hala.Text = "new") Then

            Try
                Dim INSERT_key As String = "INSERT INTO EmploStatus (Hname)values (@Hname)"
                Dim cmd As New SqlCommand(INSERT_key, Conn)

                cmd.Parameters.Add("@Hname", SqlDbType.NVarChar).Value = Hname.Text

                Conn.Open()
                ' ExecuteNonQuery returns the count of affected rows; any nonzero count converts
                ' to True, so the message appears only when a row was written.
                If cmd.ExecuteNonQuery Then
                    msgbox_save2n("تم الحفظ  بنجاح ")

                End If
                Conn.Close()
                Me.Close()
            Catch ex As Exception
                msgbox_f0("حدث خطأ غير معروف أثناء تخزين البيانات يرجى التدقيق والمحاوله مره أخرى ")
                Conn.Close()
            End Try


        ElseIf (hala.Text = "edit") Then

            Try
                Dim EDIT_key As String = "UPDATE EmploStatus SET Hname=@Hname WHERE oto=@oto "
                Dim cmd As New SqlCommand(EDIT_key, Conn)

                ' oto's text is converted to Int when the command runs, so non-numeric text throws
                ' into the Catch.
                cmd.Parameters.Add("@oto", SqlDbType.Int).Value = oto.Text
                cmd.Parameters.Add("@Hname", SqlDbType.NVarChar).Value = Hname.Text


                Conn.Open()
                If cmd.ExecuteNonQuery Then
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

        ' Runs after either branch, even after a failed save.
        props.fill_EmploStatus()
    End Sub

    Private Sub VacationID_KeyPress(sender As Object, e As KeyPressEventArgs)
        ' Allows digits, backspace (code 8) and the period; every other key is marked handled and
        ' dropped.
        If Not IsNumeric(e.KeyChar) AndAlso Asc(e.KeyChar) <> 8 AndAlso e.KeyChar <> "." Then e.Handled = True
    End Sub

    Private Sub PropsEmploStatus_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub
End Class
