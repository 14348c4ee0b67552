' Form for adding or editing one row of EmploSecurityGroups. maxid_SecurityGroupsID proposes the
' next ID for a new row. t_Open_EmploSecurityGroups binds the oto, ID and name boxes to a query
' result for editing. Button2 puts 0 in empty numeric boxes, then inserts or updates depending on
' whether hala holds "new" or "edit", closes the form and calls props.fill_EmploSecurityGroups.
' Each database step opens and closes the shared Conn itself, so Conn must be closed before each
' call.
Imports System.Data.SqlClient
Public Class PropsSecurityGroups
    ''' <summary>
    ''' Writes the highest stored ID plus one into the ID box; for example, a maximum of 7 gives 8.
    ''' Any error just closes the connection and leaves the box unchanged.
    ''' </summary>
    Public Sub maxid_SecurityGroupsID()
        Try
            Dim sql As String = "SELECT max(CONVERT(INT, SecurityGroupsID)) as SecurityGroupsID FROM EmploSecurityGroups"
            Dim cmd = New SqlCommand(sql, Conn)
            Conn.Open()
            Dim otr As SqlDataReader = cmd.ExecuteReader
            ' The reader must move onto the single aggregate row before its column can be read.
            otr.Read()      'in order to read from data reader
            Me.SecurityGroupsID.Text = NZ(otr("SecurityGroupsID")) + 1

            otr.Close()
            Conn.Close()
        Catch ex As Exception
            Conn.Close()

        End Try
    End Sub
    ''' <summary>
    ''' Fills a new DataSet table "Tble1" and binds the three boxes to its current row. Binding the
    ''' same Text property a second time raises an error, which the general handler reports.
    ''' </summary>
    Sub t_Open_EmploSecurityGroups()
        Try
            Dim dsthis As New DataSet
            Dim daEx As New SqlDataAdapter(SQLstr_EmploSecurityGroups, Conn)

            dsthis.Clear()
            daEx.Fill(dsthis, "Tble1")
            oto.DataBindings.Add("Text", dsthis, "Tble1.oto")
            SecurityGroupsID.DataBindings.Add("Text", dsthis, "Tble1.SecurityGroupsID")
            SecurityGroupsName.DataBindings.Add("Text", dsthis, "Tble1.SecurityGroupsName")

        Catch sqlExcept As SqlException
            MsgBox(sqlExcept.Message, MsgBoxStyle.Critical, _
            "SQL Error")
        Catch excpt As Exception
            MsgBox(excpt.Message, MsgBoxStyle.Critical, _
            "General Error")
        End Try
    End Sub
    ''' <summary>
    ''' Returns OK to a caller that opened the form with ShowDialog.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
        Me.Dispose()
    End Sub
    ''' <summary>
    ''' Depth-first walk that adds parent and each descendant whose runtime type is exactly
    ''' ctrlType, so subclasses do not match. It fills and returns the list passed in.
    ''' </summary>
    Public Shared Function FindControlRecursive(ByVal list As List(Of Control), ByVal parent As Control, ByVal ctrlType As System.Type) As List(Of Control)
        If parent Is Nothing Then Return list
        If parent.[GetType]() Is ctrlType Then
            list.Add(parent)
        End If
        For Each ctl As Control In parent.Controls
            FindControlRecursive(list, ctl, ctrlType)
        Next
        Return list
    End Function
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click

        Dim list As List(Of Control) = New List(Of Control)()
        ' The cast to TextBox holds because only exact TextBox matches are returned.
        For Each myTextBox As TextBox In FindControlRecursive(list, Me, GetType(TextBox))
            ' Boxes tagged "Num" get "0" when empty, so their Int parameters receive a number.
            If ((myTextBox.Tag) = "Num") And (String.IsNullOrEmpty(myTextBox.Text)) Then
                myTextBox.Text = "0"
            End If
        Next

        ' Any other hala value saves nothing, but the list is still refilled below.
        If Me.hala.Text = "new" Then

            Try

                Dim sql As String = "INSERT INTO EmploSecurityGroups (SecurityGroupsID,SecurityGroupsName
                                                    )values (
                                                         @SecurityGroupsID,@SecurityGroupsName
                                                    )"

                Dim cmd As New SqlCommand(sql, Conn)

                ' The text is converted to Int when the command runs. Non-numeric text raises an
                ' error that goes to the Catch.
                cmd.Parameters.Add("@SecurityGroupsID", SqlDbType.Int).Value = SecurityGroupsID.Text
                cmd.Parameters.Add("@SecurityGroupsName", SqlDbType.NVarChar).Value = SecurityGroupsName.Text


                Conn.Open()
                Dim it As Integer = cmd.ExecuteNonQuery
                If it <> 0 Then
                    msgbox_save2n("تم الحفظ  بنجاح ")
                End If
                Conn.Close()

                Me.Close()
            Catch ex As Exception

                msgbox_f0("حدث خطأ غير معروف أثناء تخزين البيانات يرجى التدقيق والمحاوله مره أخرى ")
                Conn.Close()

            End Try
        ElseIf Me.hala.Text = "edit" Then
            Try
                ' The row is found by oto, so SecurityGroupsID itself can be changed.
                Dim sql As String = "UPDATE EmploSecurityGroups SET SecurityGroupsID=@SecurityGroupsID
                                                        ,SecurityGroupsName=@SecurityGroupsName
                                                        WHERE oto=@oto "

                Dim cmd As New SqlCommand(sql, Conn)
                cmd.Parameters.Add("@oto", SqlDbType.Int).Value = oto.Text
                cmd.Parameters.Add("@SecurityGroupsID", SqlDbType.Int).Value = SecurityGroupsID.Text
                cmd.Parameters.Add("@SecurityGroupsName", SqlDbType.NVarChar).Value = SecurityGroupsName.Text


                Conn.Open()
                Dim it As Integer = cmd.ExecuteNonQuery
                If it <> 0 Then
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
        ' Runs after either branch, even when saving failed.
        props.fill_EmploSecurityGroups()
    End Sub
    ''' <summary>
    ''' Blocks every key except digits and backspace (Chr(8)). Pasted text does not pass through
    ''' this check.
    ''' </summary>
    Private Sub VacationID_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles SecurityGroupsID.KeyPress
        If Not IsNumeric(e.KeyChar) AndAlso Not e.KeyChar = Chr(8) Then
            e.Handled = True
        End If
    End Sub

End Class
