' Fills the vacation form, computes the next numbers for new records and sets which buttons are
' enabled for the current mode. Both number helpers share the form's single connection Conn,
' opening and closing it within each call, so neither may run while Conn is open.
' t_Open_EmploVacation loads the rows through one adapter and binds each control to the same
' table, so moving through that table updates every control together. The number helpers write
' into VacationID and VacationEmploSeq, which that binding also uses.
Imports System.Data.SqlClient

Partial Public Class EmploVacations
    Inherits System.Windows.Forms.Form

    Public Sub maxid_VacatinID()
        Try
            ' CONVERT to INT makes MAX compare numbers, not text, so stored values 9 and 10 give
            ' 10 rather than 9.
            Dim selctstr As String = "SELECT max(CONVERT(INT, VacationID)) as VacationID FROM EmploVacations"
            Dim Cmd As New SqlCommand(selctstr, Conn)
            ' Conn must be closed on entry, because Open throws on an open connection. That error
            ' is reported and the catch closes the connection.
            Conn.Open()
            Dim rder As SqlDataReader
            rder = Cmd.ExecuteReader
            ' An aggregate query returns one row even on an empty table, so Read always finds a
            ' row, with a null maximum in that case.
            rder.Read()
            ' The new ID is the largest existing one plus one, so a maximum of 41 puts 42 in the
            ' box.
            VacationID.Text = NZ(rder("VacationID")) + 1
            rder.Close()
            Conn.Close()
        Catch ex As Exception
            Conn.Close()
            MsgBox(ex.Message, MsgBoxStyle.Critical, "General Error")
        End Try
    End Sub
    Public Sub maxid_VacationEmploSeq()
        Try
            ' The sequence counts only this employee's rows, so EmploGID must already hold the
            ' employee before the call, and each employee's numbering starts on its own.
            Dim selctstr As String = "SELECT max(CONVERT(INT, VacationEmploSeq)) as Seq FROM EmploVacations where  EmploGID=@EmploGID"
            Dim Cmd As New SqlCommand(selctstr, Conn)
            Cmd.Parameters.AddWithValue("@EmploGID", EmploGID.Text)
            Conn.Open()
            Dim rder As SqlDataReader
            rder = Cmd.ExecuteReader
            rder.Read()
            VacationEmploSeq.Text = NZ(rder("Seq")) + 1
            rder.Close()
            Conn.Close()
        Catch ex As Exception
            Conn.Close()
            MsgBox(ex.Message, MsgBoxStyle.Critical, "General Error")
        End Try
    End Sub
    Public Sub t_Open_EmploVacation()
        Try
            Dim Ds As New DataSet()
            ' The query text comes from GlobalVariables2, and the filled table is named Tble1,
            ' which every binding below refers to.
            Dim Da As New SqlDataAdapter(GlobalVariables2.SQLstr_EmploVacations, Conn)
            Ds.Clear()
            Da.Fill(Ds, "Tble1")
            ' Call this once per form instance, because a second call would add a second binding
            ' to each control property already bound, and WinForms rejects that.
            oto.DataBindings.Add("Text", Ds, "Tble1.oto")
            EmploGID.DataBindings.Add("Text", Ds, "Tble1.EmploGID")
            VacationID.DataBindings.Add("Text", Ds, "Tble1.VacationID")
            VacationEmploSeq.DataBindings.Add("Text", Ds, "Tble1.VacationEmploSeq")
            VacationRequestID.DataBindings.Add("Text", Ds, "Tble1.VacationRequestID")
            VacationTtypeID.DataBindings.Add("Text", Ds, "Tble1.VacationTtypeID")
            VacationTtype.DataBindings.Add("Text", Ds, "Tble1.VacationTtype")
            VacationCalculationID.DataBindings.Add("Text", Ds, "Tble1.VacationCalculationID")
            VacationCalculation.DataBindings.Add("Text", Ds, "Tble1.VacationCalculation")
            VacationDays.DataBindings.Add("Text", Ds, "Tble1.VacationDays")
            VacationFromDate.DataBindings.Add("Text", Ds, "Tble1.VacationFromDate")
            VacationToDate.DataBindings.Add("Text", Ds, "Tble1.VacationToDate")
            VacationReturn.DataBindings.Add("Checked", Ds, "Tble1.VacationReturn")
            VacationReturnDate.DataBindings.Add("Text", Ds, "Tble1.VacationReturnDate")
            ' Only this binding and MoveToPayRoll turn formatting on, which lets the value be
            ' converted for display.
            VacationOver.DataBindings.Add("Checked", Ds, "Tble1.VacationOver", True)
            VacationOverDayes.DataBindings.Add("Text", Ds, "Tble1.VacationOverDayes")
            VacationOverCut.DataBindings.Add("Checked", Ds, "Tble1.VacationOverCut")
            VacationMemo.DataBindings.Add("Text", Ds, "Tble1.VacationMemo")
            VacationTurnOffAlerts.DataBindings.Add("Checked", Ds, "Tble1.VacationTurnOffAlerts")
            VacationAlertsDayes.DataBindings.Add("Text", Ds, "Tble1.VacationAlertsDayes")
            VacationEditDate.DataBindings.Add("Text", Ds, "Tble1.VacationEditDate")
            HiringDate.DataBindings.Add("Text", Ds, "Tble1.HiringDate")
            ServiceDuration.DataBindings.Add("Text", Ds, "Tble1.ServiceDuration")
            NormalVacationDeserv.DataBindings.Add("Text", Ds, "Tble1.NormalVacationDeserv")
            NormalVacationTaken.DataBindings.Add("Text", Ds, "Tble1.NormalVacationTaken")
            NormalVacationTakenBefor.DataBindings.Add("Text", Ds, "Tble1.NormalVacationTakenBefor")
            NormalVacationBalance.DataBindings.Add("Text", Ds, "Tble1.NormalVacationBalance")
            MakeEndVacation.DataBindings.Add("Checked", Ds, "Tble1.MakeEndVacation")
            NormalVacationBalanceCut.DataBindings.Add("Text", Ds, "Tble1.NormalVacationBalanceCut")
            EndVacationAmount.DataBindings.Add("Text", Ds, "Tble1.EndVacationAmount")
            ' This box shows only the month and four-digit year. An empty box writes DBNull to the
            ' row, and each change goes to the row as soon as the property changes.
            MoveToPayRoll.DataBindings.Add("Text", Ds, "Tble1.MoveToPayRoll", True, DataSourceUpdateMode.OnPropertyChanged, DBNull.Value, "MM/yyyy")
        Catch ex As SqlException
            MsgBox(ex.Message, MsgBoxStyle.Critical, "SQL Error")                           ' If SQL error occur
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "General Error")                       'Any general error
        End Try
    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        ' The caller of ShowDialog sees OK as the result.
        Me.DialogResult = DialogResult.OK
        Me.Close()
        Me.Dispose()
    End Sub
    ' Mono validates every bound box on closing, and an empty number or date box cancels the close.
    Private Sub EmploVacations_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        e.Cancel = False
    End Sub
    Sub lok_docs()

        ' View and edit both enable the three buttons, while new disables them. Any other value in
        ' hala leaves them in their current state.
        Select Case hala.Text
            Case "view"
                Button16.Enabled = True
                Button17.Enabled = True
                Button4.Enabled = True
            Case "new"
                Button16.Enabled = False
                Button17.Enabled = False
                Button4.Enabled = False
            Case "edit"
                Button16.Enabled = True
                Button17.Enabled = True
                Button4.Enabled = True
        End Select
    End Sub
    ''' <summary>
    ''' Walks the control tree depth first. It adds the parent itself when its type matches exactly,
    ''' so subclasses of ctrlType are not included. Results go into the list that was passed in, and
    ''' that same list is returned. A Nothing parent returns it unchanged.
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
End Class
