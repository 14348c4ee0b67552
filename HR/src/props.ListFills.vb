' The props form fills three lookup ListViews (employment statuses, security groups and government
' spending entries) from database tables, and prepares a new organisation-structure entry under
' the focused tree node. Every fill method opens the shared Conn, loads one table into a fresh
' DataSet, adds a ListViewItem per row, then closes Conn, so the methods must run one after
' another. CustomNodeOperation is a tree-list operation that copies the data row behind each
' visited node into its own DataTable, which is read back through Table.
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraTreeList.Nodes
Imports DevExpress.XtraTreeList.Nodes.Operations
Imports DevExpress.XtraTreeList

Partial Public Class props
    Inherits System.Windows.Forms.Form

    Private Sub ToolStripMenuItem1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ToolStripMenuItem1.Click
        ' Without a focused node there is no parent key, so the new entry cannot be placed in the
        ' tree.
        If TreeList1.FocusedNode Is Nothing Then
            msgbox_f0("يرجى اختيار عنصر من الشجرة أولاً")
            Exit Sub
        End If
        tree_text_clear()
        Dim pid As Object
        Dim xID As Object
        ' The parent ID is read from the focused node's key field.
        pid = TreeList1.FocusedNode(TreeList1.KeyFieldName)
        ' The new key is one more than the value Dmax2022 returns for OrgID over OrganStructure,
        ' wrapped in NZ; if that value is 41, the new entry gets 42.
        xID = NZ(Dmax2022("OrgID", "OrganStructure")) + 1
        OrgID.Text = xID
        ' The focused node becomes the parent of the entry being created.
        OrgPrID.Text = pid
        OrgArName.Focus()
        hala.Text = "جديد"
    End Sub

    Sub fill_EmploStatus()
        Try


            ' Clearing first keeps repeated calls from stacking duplicate rows.
            ListEmploStatus.Items.Clear()
            Call Conn.Open()
            Dim sqlcom As SqlClient.SqlCommand
            Dim sqladp As SqlClient.SqlDataAdapter
            Dim sqlst As String = String.Empty
            Dim sqlds As DataSet

            sqlst = "Select * from EmploStatus  "

            sqlcom = New SqlClient.SqlCommand(sqlst, Conn)
            sqladp = New SqlClient.SqlDataAdapter(sqlcom)
            sqlds = New DataSet()
            sqlds.Clear()
            ' The DataSet is new, so Tables(0) is the "Table1" table filled here.
            Call sqladp.Fill(sqlds, "Table1")


            Dim i As Integer = 0
            For i = 0 To sqlds.Tables(0).Rows.Count - 1
                Dim lvwitem(6) As String


                ' The first column shows oto and the second shows Hname; a DBNull value becomes
                ' empty text through ToString.
                lvwitem(0) = sqlds.Tables(0).Rows(i).Item("oto").ToString

                lvwitem(1) = sqlds.Tables(0).Rows(i).Item("Hname").ToString


                Dim listviewitems1 As New ListViewItem(lvwitem)
                ListEmploStatus.Items.Add(listviewitems1)
                ListEmploStatus.EndUpdate()
            Next
            Conn.Close()
        Catch ex As Exception
            msgbox_f0("حدث خطأ غير معروف أثناء تخزين البيانات يرجى التدقيق والمحاوله مره أخرى ")
            Conn.Close()
        End Try
    End Sub

    Sub fill_EmploSecurityGroups()
        Try


            ListSecurityGroups.Items.Clear()
            Call Conn.Open()
            Dim sqlcom As SqlClient.SqlCommand
            Dim sqladp As SqlClient.SqlDataAdapter
            Dim sqlst As String = String.Empty
            Dim sqlds As DataSet

            sqlst = "Select * from EmploSecurityGroups  "

            sqlcom = New SqlClient.SqlCommand(sqlst, Conn)
            sqladp = New SqlClient.SqlDataAdapter(sqlcom)
            sqlds = New DataSet()
            sqlds.Clear()
            Call sqladp.Fill(sqlds, "Table1")


            Dim i As Integer = 0
            For i = 0 To sqlds.Tables(0).Rows.Count - 1
                Dim lvwitem(6) As String


                ' Columns run oto, SecurityGroupsID, SecurityGroupsName, so the ID sits in subitem
                ' 1, not subitem 0.
                lvwitem(0) = sqlds.Tables(0).Rows(i).Item("oto").ToString

                lvwitem(1) = sqlds.Tables(0).Rows(i).Item("SecurityGroupsID").ToString

                lvwitem(2) = sqlds.Tables(0).Rows(i).Item("SecurityGroupsName").ToString


                Dim listviewitems1 As New ListViewItem(lvwitem)
                ListSecurityGroups.Items.Add(listviewitems1)
                ListSecurityGroups.EndUpdate()
            Next
            Conn.Close()
        Catch ex As Exception
            msgbox_f0("حدث خطأ غير معروف أثناء تخزين البيانات يرجى التدقيق والمحاوله مره أخرى ")
            Conn.Close()
        End Try

    End Sub

    Sub fill_PropGovSpending()
        Try


            ListPropGovSpending.Items.Clear()
            Call Conn.Open()
            Dim sqlcom As SqlClient.SqlCommand
            Dim sqladp As SqlClient.SqlDataAdapter
            Dim sqlst As String = String.Empty
            Dim sqlds As DataSet

            sqlst = "Select * from PropGovSpending  "

            sqlcom = New SqlClient.SqlCommand(sqlst, Conn)
            sqladp = New SqlClient.SqlDataAdapter(sqlcom)
            sqlds = New DataSet()
            sqlds.Clear()
            Call sqladp.Fill(sqlds, "Table1")


            Dim i As Integer = 0
            For i = 0 To sqlds.Tables(0).Rows.Count - 1
                Dim lvwitem(6) As String


                ' Subitem order is oto, PropGovID, PropGovName, matching the other fill methods
                ' that have three columns.
                lvwitem(0) = sqlds.Tables(0).Rows(i).Item("oto").ToString

                lvwitem(1) = sqlds.Tables(0).Rows(i).Item("PropGovID").ToString

                lvwitem(2) = sqlds.Tables(0).Rows(i).Item("PropGovName").ToString


                Dim listviewitems1 As New ListViewItem(lvwitem)
                ListPropGovSpending.Items.Add(listviewitems1)
                ListPropGovSpending.EndUpdate()
            Next
            Conn.Close()
        Catch ex As Exception
            msgbox_f0("حدث خطأ غير معروف أثناء تخزين البيانات يرجى التدقيق والمحاوله مره أخرى ")
            Conn.Close()
        End Try
    End Sub
End Class

Class CustomNodeOperation
    Inherits TreeListOperation

    ''' <summary>
    ''' Only ID, ParentID and Name exist here, so ImportRow keeps those matching source columns and
    ''' drops any others.
    ''' </summary>
    Private _table As DataTable
    Public Sub New()
        _table = New DataTable()
        _table.TableName = "SecondTable"
        _table.Columns.Add("ID", GetType(Integer))
        _table.Columns.Add("ParentID", GetType(Integer))
        _table.Columns.Add("Name", GetType(String))
    End Sub
    Public Overrides Sub Execute(ByVal node As TreeListNode)
        ' The node's data record is taken as a DataRowView, which expects the tree to be bound to
        ' a DataTable or DataView.
        Dim row As DataRowView = node.TreeList.GetDataRecordByNode(node)
        ' ImportRow copies the row's values into this table, leaving the bound source unchanged.
        _table.ImportRow(row.Row)
    End Sub
    Public ReadOnly Property Table() As DataTable
        Get
            Return _table
        End Get
    End Property
End Class
