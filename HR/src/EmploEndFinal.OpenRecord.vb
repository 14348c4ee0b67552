' Works out the next record numbers, loads and binds a final-settlement record, and sets button
' states for the form's mode. maxid_EndID and maxid_EndEmploSeq each run a MAX query on the shared
' Conn, opening and closing it themselves, and write the next number into a text box.
' t_Open_EndFinal fills a DataSet from SQLstr_EndFinal and binds each field control to table
' "Tble1". lok_docs reads the mode held in hala.Text and enables or disables buttons to match it.
Imports System.Data.SqlClient
Imports System.Data.OleDb
Imports System.Data
Partial Public Class EmploEndFinal
    Inherits System.Windows.Forms.Form

    Public Sub maxid_EndID()
        Try
            Dim S As String
            ' CONVERT to INT makes MAX compare numbers, not text. With stored values "9" and "10",
            ' the text maximum would be "9", while the numeric maximum is 10, so the next ID
            ' becomes 11.
            S = "SELECT max(CONVERT(INT, EndID)) as EndID FROM EmploEndFinal"
            Dim com As New SqlCommand(S, Conn)
            Conn.Open()
            Dim dr As SqlDataReader = com.ExecuteReader
            dr.Read()
            ' When the table has no rows, MAX returns NULL, and that value goes through NZ before
            ' 1 is added.
            EndID.Text = NZ(dr("EndID")) + 1
            dr.Close()
            Conn.Close()
        Catch ex As Exception
            ' Any failure, such as a value that cannot be converted to INT, is swallowed here.
            ' EndID keeps its previous text and the connection is closed.
            Conn.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Numbers a settlement within one employee's own records, so EmploGID.Text must already hold
    ''' that employee's ID before this runs.
    ''' </summary>
    Public Sub maxid_EndEmploSeq()
        Try
            Dim S As String
            S = "SELECT max(CONVERT(INT, EndEmploSeq)) as Seq FROM EmploEndFinal where  EmploGID=@EmploGID"
            Dim com As New SqlCommand(S, Conn)
            ' Passing the ID as a parameter keeps the employee filter separate from the SQL text.
            com.Parameters.AddWithValue("@EmploGID", EmploGID.Text)
            Conn.Open()
            Dim dr As SqlDataReader = com.ExecuteReader
            dr.Read()
            ' An employee with no earlier settlements yields a NULL MAX, which goes through NZ.
            ' For example, an employee who already has sequences 1 and 2 gets 3.
            EndEmploSeq.Text = NZ(dr("Seq")) + 1
            dr.Close()
            Conn.Close()
        Catch ex As Exception
            Conn.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Call this only once per form instance, because a control property that is already bound
    ''' cannot take a second binding, and WinForms rejects it. All bindings share the same DataSet
    ''' and member "Tble1", so they follow one currency position and show the same row together.
    ''' </summary>
    Public Sub t_Open_EndFinal()
        Dim dts As New DataSet
        Dim ada As New System.Data.SqlClient.SqlDataAdapter(SQLstr_EndFinal, Conn)
        dts.Clear()
        ' Fill opens Conn itself if it is closed and returns it to its prior state afterwards, so
        ' no explicit Open or Close is needed here.
        ada.Fill(dts, "Tble1")
        oto.DataBindings.Add("Text", dts, "Tble1.oto")
        EmploGID.DataBindings.Add("Text", dts, "Tble1.EmploGID")
        ArName.DataBindings.Add("Text", dts, "Tble1.ArName")
        EndID.DataBindings.Add("Text", dts, "Tble1.EndID")
        EndEmploSeq.DataBindings.Add("Text", dts, "Tble1.EndEmploSeq")
        EndRequestID.DataBindings.Add("Text", dts, "Tble1.EndRequestID")
        EndEditDate.DataBindings.Add("Text", dts, "Tble1.EndEditDate")
        EndTtypeID.DataBindings.Add("Text", dts, "Tble1.EndTtypeID")
        EndTtype.DataBindings.Add("Text", dts, "Tble1.EndTtype")
        EndTargetDate.DataBindings.Add("Text", dts, "Tble1.EndTargetDate")
        GenerakHiringDate.DataBindings.Add("Text", dts, "Tble1.GenerakHiringDate")
        GeneralServiceDuration.DataBindings.Add("Text", dts, "Tble1.GeneralServiceDuration")
        ContractTypeEnd.DataBindings.Add("Text", dts, "Tble1.ContractTypeEnd")
        ' Check boxes bind their Checked property rather than Text, so their columns must hold
        ' values that convert to Boolean.
        VacationCalc.DataBindings.Add("Checked", dts, "Tble1.VacationCalc")
        VacationHiringDate.DataBindings.Add("Text", dts, "Tble1.VacationHiringDate")
        VacationServiceDuration.DataBindings.Add("Text", dts, "Tble1.VacationServiceDuration")
        NormalVacationDeserv.DataBindings.Add("Text", dts, "Tble1.NormalVacationDeserv")
        NormalVacationTaken.DataBindings.Add("Text", dts, "Tble1.NormalVacationTaken")
        NormalVacationTakenBefor.DataBindings.Add("Text", dts, "Tble1.NormalVacationTakenBefor")
        NormalVacationBalance.DataBindings.Add("Text", dts, "Tble1.NormalVacationBalance")
        NormalVacationBalanceCut.DataBindings.Add("Text", dts, "Tble1.NormalVacationBalanceCut")
        EndVacationAmount.DataBindings.Add("Text", dts, "Tble1.EndVacationAmount")

        EndCalc.DataBindings.Add("Checked", dts, "Tble1.EndCalc")
        EndHiringDate.DataBindings.Add("Text", dts, "Tble1.EndHiringDate")
        EndServiceDuration.DataBindings.Add("Text", dts, "Tble1.EndServiceDuration")
        EndDeserv.DataBindings.Add("Text", dts, "Tble1.EndDeserv")
        EndTotal.DataBindings.Add("Text", dts, "Tble1.EndTotal")
        EndServiceAdvancePayment.DataBindings.Add("Text", dts, "Tble1.EndServiceAdvancePayment")
        EndAmount.DataBindings.Add("Text", dts, "Tble1.EndAmount")

        DayLesthan5.DataBindings.Add("Text", dts, "Tble1.DayLesthan5")
        DayFrom5To10.DataBindings.Add("Text", dts, "Tble1.DayFrom5To10")
        DayMorThan10.DataBindings.Add("Text", dts, "Tble1.DayMorThan10")

        TicketCalc.DataBindings.Add("Checked", dts, "Tble1.TicketCalc")
        TicketsFull.DataBindings.Add("Text", dts, "Tble1.TicketsFull")
        TicketsHalf.DataBindings.Add("Text", dts, "Tble1.TicketsHalf")
        TicketValue.DataBindings.Add("Text", dts, "Tble1.TicketValue")
        TicketTotal.DataBindings.Add("Text", dts, "Tble1.TicketTotal")

        PayRollCalc.DataBindings.Add("Checked", dts, "Tble1.PayRollCalc")
        PayrollYear.DataBindings.Add("Text", dts, "Tble1.PayrollYear")
        PayrollMonthNum.DataBindings.Add("Text", dts, "Tble1.PayrollMonthNum")
        PayrollMonthName.DataBindings.Add("Text", dts, "Tble1.PayrollMonthName")
        PayrollCostCenterID.DataBindings.Add("Text", dts, "Tble1.PayrollCostCenterID")
        PayrollCostCenterName.DataBindings.Add("Text", dts, "Tble1.PayrollCostCenterName")

        PayrollMemo.DataBindings.Add("Text", dts, "Tble1.PayrollMemo")
        PayrollInDayes.DataBindings.Add("Text", dts, "Tble1.PayrollInDayes")
        PayrollSalaryBasic.DataBindings.Add("Text", dts, "Tble1.PayrollSalaryBasic")
        PayrollSalaryHousing.DataBindings.Add("Text", dts, "Tble1.PayrollSalaryHousing")
        PayrollSalaryTransportation.DataBindings.Add("Text", dts, "Tble1.PayrollSalaryTransportation")
        PayrollSalaryFood.DataBindings.Add("Text", dts, "Tble1.PayrollSalaryFood")
        PayrollSalaryContact.DataBindings.Add("Text", dts, "Tble1.PayrollSalaryContact")
        PayrollSalaryOther.DataBindings.Add("Text", dts, "Tble1.PayrollSalaryOther")
        PayrollTotalSalary.DataBindings.Add("Text", dts, "Tble1.PayrollTotalSalary")

        PayrollOvertimeHours.DataBindings.Add("Text", dts, "Tble1.PayrollOvertimeHours")
        PayrollOvertimeAmount.DataBindings.Add("Text", dts, "Tble1.PayrollOvertimeAmount")
        PayrollReward.DataBindings.Add("Text", dts, "Tble1.PayrollReward")
        PayrollOtherAdds.DataBindings.Add("Text", dts, "Tble1.PayrollOtherAdds")
        PayrollTotalAdds.DataBindings.Add("Text", dts, "Tble1.PayrollTotalAdds")

        PayrollEmploAbsenceDay.DataBindings.Add("Text", dts, "Tble1.PayrollEmploAbsenceDay")
        PayrollEmploAbsenceAmount.DataBindings.Add("Text", dts, "Tble1.PayrollEmploAbsenceAmount")
        PayrollPunishment.DataBindings.Add("Text", dts, "Tble1.PayrollPunishment")
        PayrollDelay.DataBindings.Add("Text", dts, "Tble1.PayrollDelay")
        PayrollLoans.DataBindings.Add("Text", dts, "Tble1.PayrollLoans")
        PayrollTotalLoans.DataBindings.Add("Text", dts, "Tble1.PayrollTotalLoans")
        PayrollEmploSocialSecurity.DataBindings.Add("Text", dts, "Tble1.PayrollEmploSocialSecurity")
        PayrollCompSocialSecurity.DataBindings.Add("Text", dts, "Tble1.PayrollCompSocialSecurity")
        PayrollOtherCut.DataBindings.Add("Text", dts, "Tble1.PayrollOtherCut")
        PayrollTotalCut.DataBindings.Add("Text", dts, "Tble1.PayrollTotalCut")
        PayrollNet.DataBindings.Add("Text", dts, "Tble1.PayrollNet")
        BindAmount.DataBindings.Add("Text", dts, "Tble1.BindAmount")

        PaymentHousingCut.DataBindings.Add("Text", dts, "Tble1.PaymentHousingCut")
        SpendCut.DataBindings.Add("Text", dts, "Tble1.SpendCut")
        OtherCuts.DataBindings.Add("Text", dts, "Tble1.OtherCuts")
        OtherAdds.DataBindings.Add("Text", dts, "Tble1.OtherAdds")

        FinalEndNet.DataBindings.Add("Text", dts, "Tble1.FinalEndNet")
        FinalEndMemo.DataBindings.Add("Text", dts, "Tble1.FinalEndMemo")

    End Sub
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Setting DialogResult to OK tells a caller that showed this form with ShowDialog that the
        ' user accepted it.
        DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
        ' Disposing here releases the form and its bindings, so the caller must not use this
        ' instance after the dialog returns.
        Me.Dispose()
    End Sub
    ' Mono validates every bound box on closing, and an empty number or date box cancels the close.
    Private Sub EmploEndFinal_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' Clearing Cancel lets the close go ahead whatever the validation of the bound boxes
        ' decided.
        e.Cancel = False
    End Sub
    Sub lok_docs()
        ' hala.Text holds the form's mode. Any value other than the three listed leaves every
        ' button as it was.
        Select Case hala.Text
            Case "view"
                Button16.Enabled = True
                Button17.Enabled = True
                ' Button4 is switched on only in view mode. The new and edit modes leave it in
                ' whatever state it already had.
                Button4.Enabled = True
                Button6.Enabled = False
            Case "new"
                ' For a new record, Button16 and Button17 stay off and only Button6 is switched
                ' on.
                Button16.Enabled = False
                Button17.Enabled = False
                Button6.Enabled = True

            Case "edit"
                Button16.Enabled = True
                Button17.Enabled = True
                Button6.Enabled = False
        End Select
    End Sub
End Class
