' Loads one request record into this form and lists its approvals. One query fills a dataset, and
' its columns are bound to the form's text boxes. The approvals query then uses the request number
' that the binding put into RequestID. maxid_RequestID suggests the next request number by adding
' one to the highest numeric RequestID. lok_docs enables or disables two buttons based on the mode
' text in hala. Every database method here uses the shared Conn, and each closes it again whether
' it succeeds or fails.
Imports DevExpress.XtraPrinting
Imports System.Drawing.Printing

Imports System.Data.SqlClient
Imports System.Data
Imports System.Data.DataTable

Imports System.Security.Cryptography
Imports System.Data.Common
Imports HR.Security2
Imports HR.Mod2
Imports HR.GlobalVariables2

Imports HR.ModRequestAprove
Imports HR.model111
Imports HR.frmLoginForm

Partial Public Class Request
    Inherits System.Windows.Forms.Form

    Sub maxid_RequestID()

        Try
            '-----------------------------استخراج اكبر واحد في حقل رقم الحاله****************
            Dim L0_sql_text As String = "SELECT max(CONVERT(INT, RequestID)) as RequestID " &
                                        "FROM RequestMain"
            Dim com As New SqlCommand(L0_sql_text, Conn)
            Conn.Open()
            Dim reader As SqlDataReader = com.ExecuteReader
            reader.Read()
            RequestID.Text = NZ(reader("RequestID")) + 1
            reader.Close()
            Conn.Close()
        Catch ex As Exception
            ' Closing an already closed connection does nothing, so this covers failures both
            ' before and after Open.
            Conn.Close()
            ' A blank box marks that no number could be suggested.
            RequestID.Text = String.Empty
            MsgBox(ex.Message, MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "General Error")

        End Try

    End Sub

    Sub t_Open_RequestMain()
        Try


            Dim ds As New DataSet
            ' Fill opens and closes Conn on its own when it starts closed, which is why this
            ' method never calls Open.
            Dim Da As New SqlDataAdapter(SQLstr_Request, Conn)
            ds.Clear()
            Da.Fill(ds, "Tble1")
            ' Each call adds new bindings, so calling this twice on the same controls throws
            ' because Text is already bound, and the catch reports it as a general error.
            oto.DataBindings.Add("Text", ds, "Tble1.oto")
            RequestID.DataBindings.Add("Text", ds, "Tble1.RequestID")
            RequestDate.DataBindings.Add("Text", ds, "Tble1.RequestDate")
            RequestType.DataBindings.Add("Text", ds, "Tble1.RequestType")
            RequestTypeID.DataBindings.Add("Text", ds, "Tble1.RequestTypeID")
            RequestEmploGID.DataBindings.Add("Text", ds, "Tble1.RequestEmploGID")
            RequestEmploArName.DataBindings.Add("Text", ds, "Tble1.RequestEmploArName")
            EOrgID.DataBindings.Add("Text", ds, "Tble1.EOrgID")
            EOrgArName.DataBindings.Add("Text", ds, "Tble1.EOrgArName")

            RequestRequestDate.DataBindings.Add("Text", ds, "Tble1.RequestRequestDate")

            RequestText.DataBindings.Add("Text", ds, "Tble1.RequestText")

            SanctionsDate.DataBindings.Add("Text", ds, "Tble1.SanctionsDate")
            SanctionsType.DataBindings.Add("Text", ds, "Tble1.SanctionsType")
            SanctionsID.DataBindings.Add("Text", ds, "Tble1.SanctionsID")
            SanctionsName.DataBindings.Add("Text", ds, "Tble1.SanctionsName")
            SanctionsRepet.DataBindings.Add("Text", ds, "Tble1.SanctionsRepet")
            SanctionsAction.DataBindings.Add("Text", ds, "Tble1.SanctionsAction")
            SanctionsAmount.DataBindings.Add("Text", ds, "Tble1.SanctionsAmount")
            ' With formatting on, the box shows only month and year. Each edit is pushed back to
            ' the dataset at once, and DBNull is the value for an empty cell.
            SanctionsCutDate.DataBindings.Add("Text", ds, "Tble1.SanctionsCutDate", True, DataSourceUpdateMode.OnPropertyChanged, DBNull.Value, "MM/yyyy")

            ' This must come after the bindings, because the approvals query reads RequestID.Text,
            ' which the binding has just filled from the first row.
            fill_AproveRequest()
            fill_steps()


        Catch ex As SqlException

            MsgBox(ex.Message, MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "SQL Error")
        Catch ex As Exception

            MsgBox(ex.Message, MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "General Error")
        End Try


    End Sub


    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Setting OK lets a caller using ShowDialog tell a confirmed close from a cancelled one.
        Me.DialogResult = DialogResult.OK
        Me.Close()
        Me.Dispose()
    End Sub
    ' Mono validates every bound box on closing, and an empty number or date box cancels the close.
    Private Sub Request_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        e.Cancel = False
    End Sub
    Sub lok_docs()

        ' Only "new" disables both buttons. Any other hala value leaves them as they were.
        Select Case hala.Text

            Case "view"
                Button16.Enabled = True
                Button17.Enabled = True

            Case "new"
                Button16.Enabled = False
                Button17.Enabled = False

            Case "edit"
                Button16.Enabled = True
                Button17.Enabled = True
            Case "Aprove"

                Button16.Enabled = True
                Button17.Enabled = True
        End Select
    End Sub

    ''' <summary>
    ''' Walks depth first and collects the parent and every descendant whose exact runtime type is
    ''' ctrlType, so subclasses are not matched. The list passed in is filled and returned.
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
    Sub fill_AproveRequest()
        Try
            ListAprove.Items.Clear()
            Conn.Open()
            Dim L0_sql_text As String = String.Empty
            L0_sql_text = "Select * from RequestAproves WHERE  RequestID=@RequestID"
            Dim cmd As New SqlCommand(L0_sql_text, Conn)
            ' The request number is passed as text from the bound box, so an empty box matches no
            ' rows.
            cmd.Parameters.AddWithValue("@RequestID", RequestID.Text)
            Dim da As New SqlDataAdapter(cmd)
            Dim ds As New DataSet

            ds.Clear()

            da.Fill(ds, "Table1")

            Dim item As ListViewItem
            Dim Z As Integer = 0
            For Z = 0 To ds.Tables(0).Rows.Count - 1

                Dim rowString As String() = New String(7) {}

                rowString(0) = ds.Tables(0).Rows(Z).Item("Aprove_oto").ToString()
                rowString(1) = ds.Tables(0).Rows(Z).Item("AproveOrder").ToString()
                rowString(2) = ds.Tables(0).Rows(Z).Item("AproveCase").ToString()
                ' A null date turns into an empty string through ToString, so the cell stays
                ' blank. Otherwise the late-bound call shortens the DateTime to its date part.
                If Not String.IsNullOrEmpty(ds.Tables(0).Rows(Z).Item("AproveDate").ToString()) Then
                    rowString(3) = ds.Tables(0).Rows(Z).Item("AproveDate").ToShortDateString()
                Else
                    rowString(3) = ds.Tables(0).Rows(Z).Item("AproveDate").ToString()
                End If
                rowString(4) = ds.Tables(0).Rows(Z).Item("AprovePositionName").ToString()
                rowString(5) = ds.Tables(0).Rows(Z).Item("AproveArName").ToString()
                rowString(6) = ds.Tables(0).Rows(Z).Item("AproveMemo").ToString()

                item = New ListViewItem(rowString)
                ListAprove.Items.Add(item)
                ListAprove.EndUpdate()
            Next
            Conn.Close()

        Catch ex As Exception
            ' Any failure, including Open on a connection that is already open, shows this fixed
            ' message and then closes Conn.
            msgbox_f0("حدث خطأ غير معروف أثناء تخزين البيانات يرجى التدقيق والمحاوله مره أخرى ")

            Conn.Close()

        End Try
    End Sub
End Class
