''' <summary>
''' What the tests share: HR connected to a fresh copy of the schema (database AspEmplo_test, made by
''' run.sh through the SQL Server stand-in), the conn.txt written the way ConnectionStringDialogTest
''' writes it, and answers for the modal windows the forms open while a test drives them.
''' </summary>
Public Module Support
    Public ReadOnly TestConnection As String = "Data Source=127.0.0.1,1433;Initial Catalog=" & If(Environment.GetEnvironmentVariable("HR_TEST_DB"), "AspEmplo_test") & ";User ID=sa;Password=HrSql2024"
    Private connected As Boolean
    ''' <summary>Texts of the modal windows answered so far.</summary>
    Public Shown As New List(Of String)

    ''' <summary>Writes conn.txt through ConnectionStringDialogTest's own save button, then signs in as the seeded administrator.</summary>
    Public Sub SignIn()
        If connected Then Return
        Dim f As New ConnectionStringDialogTest.MainForm
        f.Show()
        f.CnnStrTextBox.Text = TestConnection
        f.Button1.PerformClick()
        Dim admin As New Admin
        admin.Show()
        admin.txt_userName.Text = "admin"
        admin.txt_Password.Text = "admin"
        admin.btn_ok.PerformClick()
        load_user("admin", "admin")
        load_settings()
        connected = True
    End Sub

    ''' <summary>Runs action; every modal window it opens is answered with answer (message boxes, msgbox_3, msgbox_In).</summary>
    Public Sub Answering(action As Action, Optional answer As DialogResult = DialogResult.Yes)
        Dim t As New Timer With {.Interval = 100}
        AddHandler t.Tick, Sub()
                               For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                                   If f.Modal AndAlso f.Visible Then
                                       Shown.Add(String.Join(" ", AllTexts(f)))
                                       f.DialogResult = answer
                                   End If
                               Next
                           End Sub
        t.Start()
        Try
            action()
        Finally
            t.Stop()
            t.Dispose()
        End Try
    End Sub

    Private Function AllTexts(c As Control) As IEnumerable(Of String)
        Dim l As New List(Of String) From {c.Text}
        For Each child As Control In c.Controls
            l.AddRange(AllTexts(child))
        Next
        Return l
    End Function

    ''' <summary>First value of a query on the test database, read outside the program.</summary>
    Public Function Scalar(sql As String) As Object
        Using c As New SqlConnection(TestConnection)
            c.Open()
            Return New SqlCommand(sql, c).ExecuteScalar()
        End Using
    End Function
End Module
