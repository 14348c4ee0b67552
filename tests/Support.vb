''' <summary>
''' What the tests share: HR connected to a fresh copy of the schema (database AspEmplo_test, made by
''' run.sh through the SQL Server stand-in), the conn.txt written the way ConnectionStringDialogTest
''' writes it, the main window signed in through its own Admin window, and answers for the modal
''' windows the forms open while a test drives them.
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

    ''' <summary>g_mainform shown as the program starts it, its Admin window answered with the administrator, so the MDI children the screens open are shown.</summary>
    Public Function MainWindow() As g_mainform
        Dim m = HR.My.MyProject.Forms.g_mainform
        If m.Visible Then Return m
        ' Its Shown pop-ups run inside DoEvents, while their messages are still answered.
        Choosing(Of Admin)(Sub()
                               m.Show()
                               Application.DoEvents()
                           End Sub,
                           Sub(a)
                               a.txt_userName.Text = "admin"
                               a.txt_Password.Text = "admin"
                               a.btn_ok.PerformClick()
                           End Sub)
        Return m
    End Function

    ''' <summary>
    ''' Runs action; each modal window it opens goes to handle first (which returns True when it dealt with it);
    ''' any other but a sign-in window (MainWindow signs that in) is answered with answer and its texts kept in Shown.
    ''' </summary>
    Public Sub Driving(action As Action, handle As Func(Of Form, Boolean), Optional answer As DialogResult = DialogResult.Yes)
        Dim t As New Timer With {.Interval = 100}
        AddHandler t.Tick, Sub()
                               For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                                   If f.Modal AndAlso f.Visible AndAlso Not handle(f) AndAlso Not TypeOf f Is Admin Then
                                       Shown.Add(Texts(f))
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

    ''' <summary>Runs action; every modal window it opens (message boxes, msgbox_3, msgbox_In) is answered with answer.</summary>
    Public Sub Answering(action As Action, Optional answer As DialogResult = DialogResult.Yes)
        Driving(action, Function(f) False, answer)
    End Sub

    ''' <summary>Runs action; a modal window of type T is handed to choose (which picks and sets DialogResult), any other is answered Yes.</summary>
    Public Sub Choosing(Of T As Form)(action As Action, choose As Action(Of T))
        Driving(action, Function(f)
                            If Not TypeOf f Is T Then Return False
                            choose(DirectCast(f, T))
                            Return True
                        End Function)
    End Sub

    ''' <summary>Answers an open-file dialog with file, as a user types its name and presses Open once the dialog has listed its folder.</summary>
    Public Function OpeningFile(file As String) As Func(Of Form, Boolean)
        Dim seen As Form = Nothing
        Return Function(d)
                   If Not d.GetType().FullName.Contains("CommonDialog") Then Return False
                   If seen IsNot d Then
                       seen = d
                       Return True
                   End If
                   Dim box = d.Controls.OfType(Of ComboBox)().FirstOrDefault(Function(c) c.GetType() Is GetType(ComboBox) AndAlso c.DropDownStyle <> ComboBoxStyle.DropDownList)
                   Dim open = d.Controls.OfType(Of Button)().FirstOrDefault(Function(b) b.Text = "Open")
                   If box Is Nothing OrElse open Is Nothing Then Return True
                   box.Text = file
                   open.PerformClick()
                   Return True
               End Function
    End Function

    Private Declare Function XOpenDisplay Lib "libX11.so.6" (name As IntPtr) As IntPtr
    Private Declare Function XCloseDisplay Lib "libX11.so.6" (display As IntPtr) As Integer
    Private Declare Function XTestFakeMotionEvent Lib "libXtst.so.6" (display As IntPtr, screen As Integer, x As Integer, y As Integer, delay As IntPtr) As Integer
    Private Declare Function XTestFakeButtonEvent Lib "libXtst.so.6" (display As IntPtr, button As Integer, press As Integer, delay As IntPtr) As Integer

    ''' <summary>Double-clicks a point of a control with the X server's own mouse (XTEST), as a user does; the form gets it once messages are pumped.</summary>
    Public Sub DoubleClick(c As Control, at As Point)
        Click(c, at, {1, 0, 1, 0})
    End Sub

    ''' <summary>Clicks a point of a control with the X server's own mouse (XTEST), as DoubleClick does.</summary>
    Public Sub Click(c As Control, at As Point, Optional presses As Integer() = Nothing)
        Dim p = c.PointToScreen(at)
        Dim d = XOpenDisplay(IntPtr.Zero)
        XTestFakeMotionEvent(d, -1, p.X, p.Y, IntPtr.Zero)
        For Each press In If(presses, {1, 0})
            XTestFakeButtonEvent(d, 1, press, IntPtr.Zero)
        Next
        XCloseDisplay(d)
    End Sub

    ''' <summary>The user clicks the first row's delete cell ("Dell") and answers Yes.</summary>
    Public Sub ClickFirstDelete(dg As DataGridView)
        dg.CurrentCell = dg("Dell", 0)
        Dim click = GetType(DataGridView).GetMethod("OnCellContentClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        Answering(Sub() click.Invoke(dg, {New DataGridViewCellEventArgs(dg.Columns("Dell").Index, 0)}))
    End Sub

    ''' <summary>A path in a folder of the tests' own, so a file dialog has little to list.</summary>
    Public Function TestFile(name As String) As String
        Dim folder = IO.Directory.CreateDirectory(IO.Path.Combine(IO.Path.GetTempPath(), "hr-tests")).FullName
        Return IO.Path.Combine(folder, name)
    End Function

    ''' <summary>A window's texts; under Mono a message box draws its message, kept in a private field of its form.</summary>
    Private Function Texts(c As Control) As String
        Dim s As String = c.Text
        If c.GetType().FullName.Contains("MessageBox") Then
            For Each fi In c.GetType().GetFields(Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                If fi.FieldType Is GetType(String) Then s &= " " & CStr(fi.GetValue(c))
            Next
        End If
        For Each child As Control In c.Controls
            s &= " " & Texts(child)
        Next
        Return s
    End Function

    ''' <summary>The newest open form of a kind (the one a click just opened).</summary>
    Public Function Newest(Of T As Form)() As T
        Return Application.OpenForms.OfType(Of T)().Last()
    End Function

    ''' <summary>First value of a query on the test database, read outside the program.</summary>
    Public Function Scalar(sql As String) As Object
        Using c As New SqlConnection(TestConnection)
            c.Open()
            Return New SqlCommand(sql, c).ExecuteScalar()
        End Using
    End Function
End Module
