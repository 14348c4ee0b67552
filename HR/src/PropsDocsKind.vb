' A dialog for adding or editing one document kind in the PropDocKind table, sharing the
' connection Conn, which each operation opens and closes itself. maxid_DocKind proposes the next
' DocID for a new record, while t_Open_PropDocKind loads the rows from a shared query and binds
' the form's controls to them for editing. The text of hala picks the save path in Button2_Click:
' "new" inserts and "edit" updates by oto. After saving, the document list on the props form is
' refilled.
Imports System.Data.SqlClient

Public Class PropsDocsKind
    Public Sub maxid_DocKind()
        Try
            Dim strSQL1 As String
            Dim cmd As SqlCommand

            ' The cast to INT makes the maximum numeric rather than textual, so with IDs '9' and
            ' '10' it returns 10, not '9'.
            strSQL1 = "SELECT max(CONVERT(INT, DocID)) as DocID FROM PropDocKind"
            cmd = New SqlCommand(strSQL1, Conn)
            Conn.Open()
            Dim reader As SqlDataReader
            reader = cmd.ExecuteReader()
            reader.Read()


            ' The proposed ID is the largest existing one plus one, so a maximum of 10 puts 11 in
            ' DocID.
            DocID.Text = NZ(reader.Item("DocID")) + 1


            reader.Close()
            Conn.Close()
        Catch ex As Exception
            Conn.Close()
        End Try
    End Sub

    Public Sub t_Open_PropDocKind()
        Try
            Dim ds As New DataSet
            Dim da As SqlDataAdapter
            da = New SqlDataAdapter(GlobalVariables2.SQLstr_PropDocKind, Conn)
            ds.Clear()

            da.Fill(ds, "Tble1")

            ' The controls show the current row of Tble1, which is the first row right after the
            ' fill.
            oto.DataBindings.Add("Text", ds, "Tble1.oto")
            DocID.DataBindings.Add("Text", ds, "Tble1.DocID")
            DocName.DataBindings.Add("Text", ds, "Tble1.DocName")
            DocAttDayes.DataBindings.Add("Value", ds, "Tble1.DocAttDayes")

            ' Name editing is locked for these two fixed document kinds, so their names cannot be
            ' changed here.
            If DocName.Text = "الهوية" Or DocName.Text = "جواز السفر" Then
                DocName.Enabled = False
            Else
                DocName.Enabled = True
            End If


        Catch ex As SqlException
            MsgBox(ex.Message, MsgBoxStyle.Critical, "SQL Error")
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "General Error")
        End Try
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
        Dispose()
    End Sub

    ''' <summary>
    ''' This is a depth-first walk that adds every control whose type is exactly ctrlType, so
    ''' subclasses are not matched. It appends to the list passed in and returns that same list.
    ''' </summary>
    Public Shared Function FindControlRecursive(ByVal list As List(Of Control), ByVal parent As Control, ByVal ctrlType As System.Type) As List(Of Control)
        If parent Is Nothing Then Return list
        If parent.GetType() Is ctrlType Then list.Add(parent)
        For Each Ctl As Control In parent.Controls
            FindControlRecursive(list, Ctl, ctrlType)
        Next
        Return list
    End Function

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click

        Dim ctlList As New List(Of Control)
        ' Text boxes tagged "Num" that are left empty get "0", so their values still convert to
        ' numbers when saved.
        For Each txt As TextBox In FindControlRecursive(ctlList, Me, GetType(TextBox))
            If txt.Tag = "Num" And String.IsNullOrEmpty(txt.Text) Then
                txt.Text = "0"
            End If
        Next
        ' Any value of hala other than "new" or "edit" saves nothing but still refreshes the list
        ' below.
        If hala.Text = "new" Then
            Try
                Dim tsql_strSQL As String
                tsql_strSQL = "INSERT INTO PropDocKind (DocID,DocName,DocAttDayes
                                                    )values (
                                                         @DocID,@DocName,@DocAttDayes
                                                    )"
                Dim tsql_cmd As SqlCommand


                tsql_cmd = New SqlCommand(tsql_strSQL, Conn)
                tsql_cmd.Parameters.Add("@DocID", SqlDbType.Int).Value = DocID.Text
                tsql_cmd.Parameters.Add("@DocName", SqlDbType.NVarChar).Value = DocName.Text
                tsql_cmd.Parameters.Add("@DocAttDayes", SqlDbType.Int).Value = DocAttDayes.Value


                Conn.Open()
                ' ExecuteNonQuery returns the count of affected rows, and any nonzero count
                ' converts to True.
                If tsql_cmd.ExecuteNonQuery Then
                    msgbox_save2n("تم الحفظ  بنجاح ")
                End If
                Conn.Close()
                Me.Close()

            Catch ex As Exception
                msgbox_f0("حدث خطأ غير معروف أثناء تخزين البيانات يرجى التدقيق والمحاوله مره أخرى ")
                Conn.Close()
            End Try
        ElseIf hala.Text = "edit" Then
            Try
                Dim tsql_strSQL As String
                ' Rows are matched by the oto key, so an edit never changes DocID.
                tsql_strSQL = "UPDATE PropDocKind SET DocName=@DocName
                                                        ,DocAttDayes=@DocAttDayes
                                                        WHERE oto=@oto "
                Dim tsql_cmd As SqlCommand

                tsql_cmd = New SqlCommand(tsql_strSQL, Conn)
                tsql_cmd.Parameters.Add("@oto", SqlDbType.Int).Value = oto.Text
                tsql_cmd.Parameters.Add("@DocName", SqlDbType.NVarChar).Value = DocName.Text
                tsql_cmd.Parameters.Add("@DocAttDayes", SqlDbType.Int).Value = DocAttDayes.Value

                Conn.Open()
                If tsql_cmd.ExecuteNonQuery Then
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
        ' The list is refilled after both save paths, including when a save failed.
        props.fill_ListDoc()
    End Sub
    Private Sub VacationID_KeyPress(sender As Object, e As KeyPressEventArgs) Handles DocID.KeyPress
        ' Only digits, Backspace and the period get through to DocID; any other key is marked
        ' handled and dropped.
        If Not IsNumeric(e.KeyChar) AndAlso e.KeyChar <> ChrW(Keys.Back) AndAlso e.KeyChar <> "." Then
            e.Handled = True
        End If
    End Sub
    Private Sub PropsDocs_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub
End Class
