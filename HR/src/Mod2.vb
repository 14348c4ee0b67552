''' <summary>
''' The program's message boxes, combo fills and table lookups. Table, column and criteria text
''' come from the callers as they write them. Each lookup runs on its own connection with Conn's
''' connection string, so it works whether Conn is open or closed at the time.
''' </summary>
Module Mod2

    Public recSetting As DataRow()
    Public App_Arabic_Lanquage As Integer = 1
    Public App_Defualt_Lanquage As Integer = 1
    ''' <summary>Copies printed by each report print job.</summary>
    Public c_print As Integer = 1

#Region "Messages"
    Public Sub msgbox_f0(ByVal msg As String)
        MessageBox.Show(msg, "تنبيه", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1, MessageBoxOptions.RightAlign Or MessageBoxOptions.RtlReading)
    End Sub

    Public Sub msgbox_save2n(ByVal msg As String)
        MessageBox.Show(msg, "تم", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1, MessageBoxOptions.RightAlign Or MessageBoxOptions.RtlReading)
    End Sub

    ''' <summary>
    ''' Asks the question on msgbox_3; the answer stays on msgbox_3.DialogResult (Yes or No).
    ''' </summary>
    Public Sub msgbox_30(ByVal msg As String)
        msgbox_3.Label1.Text = msg
        msgbox_3.ShowDialog()
    End Sub

    ''' <summary>
    ''' Asks the question on msgbox_In; the answer stays on msgbox_In.DialogResult (Yes or No).
    ''' </summary>
    Public Sub msgbox_in0(ByVal msg As String)
        msgbox_In.Label1.Text = msg
        msgbox_In.ShowDialog()
    End Sub
#End Region

#Region "Combo fills"
    Private Sub FillCombo(ByVal cbo As ComboBox, ByVal sql As String)
        cbo.Items.Clear()
        Using cn As New SqlConnection(ConnString), cmd As New SqlCommand(sql, cn)
            cn.Open()
            Using rd As SqlDataReader = cmd.ExecuteReader()
                While rd.Read()
                    Dim s As String = rd(0).ToString
                    If s <> "" Then cbo.Items.Add(s)
                End While
            End Using
        End Using
    End Sub

    ''' <summary>Column values of the rows that criteria selects, ordered by orderBy.</summary>
    Public Sub ComboBoxData_non(ByVal cbo As ComboBox, ByVal table As String, ByVal column As String, ByVal criteria As String, ByVal orderBy As String)
        FillCombo(cbo, "SELECT " & column & " FROM " & table & " WHERE " & criteria & " ORDER BY " & orderBy)
    End Sub

    Public Sub ComboBoxData_non2(ByVal cbo As ComboBox, ByVal table As String, ByVal column As String, ByVal orderBy As String)
        FillCombo(cbo, "SELECT " & column & " FROM " & table & " ORDER BY " & orderBy)
    End Sub

    ''' <summary>Each distinct value once, for free-text columns such as EmploMain.Owner.</summary>
    Public Sub ComboBoxData_non3(ByVal cbo As ComboBox, ByVal table As String, ByVal column As String, ByVal orderBy As String)
        FillCombo(cbo, "SELECT DISTINCT " & column & " FROM " & table & " WHERE " & column & " IS NOT NULL ORDER BY " & orderBy)
    End Sub

    ''' <summary>Ordered by another column, e.g. month names in PropMonthID order.</summary>
    Public Sub ComboBoxData_non_orderby(ByVal cbo As ComboBox, ByVal table As String, ByVal column As String, ByVal orderBy As String)
        FillCombo(cbo, "SELECT " & column & " FROM " & table & " ORDER BY " & orderBy)
    End Sub

    Public Sub ComboBoxData_all(ByVal cbo As ComboBox, ByVal table As String, ByVal column As String, ByVal orderBy As String)
        FillCombo(cbo, "SELECT " & column & " FROM " & table & " ORDER BY " & orderBy)
    End Sub

    ''' <summary>
    ''' Binds a LookUpEdit to the fields of table, showing displayMember and keeping valueMember.
    ''' </summary>
    Public Sub devLoadComboBoxData(ByVal lookUp As DevExpress.XtraEditors.LookUpEdit, ByVal fields As String, ByVal table As String, ByVal displayMember As String, ByVal valueMember As String)
        Dim dt As New DataTable
        Using da As New SqlDataAdapter("SELECT " & fields & " FROM " & table & " ORDER BY " & displayMember, ConnString)
            da.Fill(dt)
        End Using
        lookUp.Properties.DataSource = dt
        lookUp.Properties.DisplayMember = displayMember
        lookUp.Properties.ValueMember = valueMember
    End Sub
#End Region

#Region "Lookups"
    ''' <summary>Nothing or DBNull gives valueIfNull (0 unless the caller gives one).</summary>
    Public Function NZ(ByVal value As Object, Optional ByVal valueIfNull As Object = 0) As Object
        If value Is Nothing OrElse IsDBNull(value) Then Return valueIfNull
        Return value
    End Function

    Private Function Scalar(ByVal sql As String) As Object
        Using cn As New SqlConnection(ConnString), cmd As New SqlCommand(sql, cn)
            cn.Open()
            Dim v As Object = cmd.ExecuteScalar()
            If v Is Nothing Then Return DBNull.Value
            Return v
        End Using
    End Function

    ''' <summary>The field of the first row that criteria selects; DBNull when there is none.</summary>
    Public Function DLookup(ByVal field As String, ByVal table As String, ByVal criteria As String) As Object
        Return Scalar("SELECT TOP 1 " & field & " FROM " & table & " WHERE " & criteria)
    End Function

    ''' <summary>The field of the table's first row as text ("" when there is none).</summary>
    Public Function DLookup2(ByVal field As String, ByVal table As String) As String
        Return Scalar("SELECT TOP 1 " & field & " FROM " & table).ToString
    End Function

    ''' <summary>The picture stored in the field of the table's first row; Nothing when empty.</summary>
    Public Function DLookup2streem(ByVal field As String, ByVal table As String) As Image
        Dim v As Object = Scalar("SELECT TOP 1 " & field & " FROM " & table)
        If IsDBNull(v) Then Return Nothing
        Return Image.FromStream(New IO.MemoryStream(CType(v, Byte())))
    End Function

    Public Function Dsum(ByVal field As String, ByVal table As String, ByVal criteria As String) As Object
        Return Scalar("SELECT SUM(" & field & ") FROM " & table & " WHERE " & criteria)
    End Function

    Public Function Dcount(ByVal field As String, ByVal table As String, ByVal criteria As String) As Integer
        Return Scalar("SELECT COUNT(" & field & ") FROM " & table & " WHERE " & criteria)
    End Function

    Public Function DcountAll(ByVal field As String, ByVal table As String) As Integer
        Return Scalar("SELECT COUNT(" & field & ") FROM " & table)
    End Function

    ''' <summary>The largest value of field; DBNull for an empty table.</summary>
    Public Function Dmax2022(ByVal field As String, ByVal table As String) As Object
        Return Scalar("SELECT MAX(" & field & ") FROM " & table)
    End Function

    ''' <summary>Sum of a grid column over its rows, e.g. the spending amounts in GovSpending.</summary>
    Public Function gerTotal_name(ByVal dg As DataGridView, ByVal columnName As String) As Decimal
        Dim total As Decimal = 0
        For Each r As DataGridViewRow In dg.Rows
            If Not r.IsNewRow Then total += Val(NZ(r.Cells(columnName).Value, ""))
        Next
        Return total
    End Function
#End Region

#Region "Dates"
    ''' <summary>
    ''' A Gregorian date as Umm al-Qura Hijri text dd/MM/yyyy, e.g. 01/01/2025 gives 01/07/1446.
    ''' A date whose year is below 1800 is taken as Hijri already and given back as it is.
    ''' </summary>
    Public Function DateConvert(ByVal gregorianDate As String) As String
        Dim d As Date = CDate(gregorianDate)
        If d.Year < 1800 Then Return d.ToString("dd/MM/yyyy", Globalization.CultureInfo.InvariantCulture)
        Dim h As New Globalization.UmAlQuraCalendar
        Return h.GetDayOfMonth(d).ToString("00") & "/" & h.GetMonth(d).ToString("00") & "/" & h.GetYear(d).ToString("0000")
    End Function

    ''' <summary>
    ''' Checks the day/month/year typed into a 00/00/0000 masked box and writes it back as
    ''' dd/MM/yyyy. An untouched box is left alone; a date that does not exist is refused with a
    ''' message and the box is emptied.
    ''' </summary>
    Public Sub ChekDateFildAndConvert(ByVal txt As MaskedTextBox)
        ' The mask shows its "/" as the culture's date separator.
        Dim sep As String = Globalization.CultureInfo.CurrentCulture.DateTimeFormat.DateSeparator
        Dim s As String = txt.Text.Replace(" ", "").Replace(sep, "/")
        If s.Replace("/", "") = "" Then Exit Sub
        Dim d As Date
        If Date.TryParseExact(s, "d/M/yyyy", Globalization.CultureInfo.InvariantCulture, Globalization.DateTimeStyles.None, d) Then
            txt.Text = d.ToString("dd/MM/yyyy", Globalization.CultureInfo.InvariantCulture).Replace("/", sep)
        Else
            msgbox_f0("التاريخ المدخل غير صحيح، يرجى إدخاله بالصيغة يوم/شهر/سنة")
            txt.Text = ""
            txt.Focus()
        End If
    End Sub
#End Region

End Module
