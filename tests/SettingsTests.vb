''' <summary>
''' Steps the settings tests share (ids 96001 on are this file's own): props opened from the main
''' menu on one of its pages, a node of its trees found by key, a user saved through userscontrol.
''' </summary>
Public MustInherit Class SettingsSteps
    Inherits PayrollSeed

    ''' <summary>props from the main window's menu, showing the page given.</summary>
    Protected Shared Function OpenProps(page As Func(Of props, DevExpress.XtraBars.Navigation.NavigationPage)) As props
        ' The click runs inside Answering, the same wrapper the tests use around every click that
        ' can raise a message, so opening props does not stop at one.
        Dim main = MainWindow()
        Answering(Sub() main.propsMenu.PerformClick())
        ' Reads the default instance of props through My.Forms; the selector then sets a page on
        ' that same instance, and the caller gets it back to drive its controls.
        Dim f = HR.My.MyProject.Forms.props
        ' The page is chosen by the caller's lambda, for example Function(p) p.Nav7 for the users
        ' page, because the page controls exist only once the form instance does.
        f.NavPane1.SelectedPage = page(f)
        Return f
    End Function

    ''' <summary>The node of a tree whose key field holds id.</summary>
    Protected Shared Function NodeOf(tree As DevExpress.XtraTreeList.TreeList, id As Object) As DevExpress.XtraTreeList.Nodes.TreeListNode
        ' Collects every node of the tree, at any depth, so the key can be matched below without
        ' knowing where the node sits.
        Dim all As New List(Of DevExpress.XtraTreeList.Nodes.TreeListNode)
        ' Depth first: each node is added before its children, then walk recurses into n.Nodes.
        ' The lambda can call walk because the variable is assigned before the first call.
        Dim walk As Action(Of TreeNodeCollection) = Sub(nodes)
                                                        For Each n As DevExpress.XtraTreeList.Nodes.TreeListNode In nodes
                                                            all.Add(n)
                                                            walk(n.Nodes)
                                                        Next
                                                    End Sub
        ' Starts the walk from the top-level nodes; a node with no children adds itself and
        ' nothing else.
        walk(tree.Nodes)
        ' Both sides go through CStr, so an Integer id and an Object read back by Scalar match
        ' when their text matches, for example 42 and "42". Single throws when no node, or more
        ' than one node, holds the key, and the test fails at that point.
        Return all.Single(Function(n) CStr(n(tree.KeyFieldName)) = CStr(id))
    End Function

    ''' <summary>props.Button17's userscontrol filled with a user, level مستخدم, his view groups picked in Defults_in (Button4).</summary>
    Protected Shared Function NewUser(p As props, name As String, ParamArray groups() As Integer) As userscontrol
        ' Button17 is on the users page, so that page is selected before the click.
        p.NavPane1.SelectedPage = p.Nav7
        p.Button17.PerformClick()
        ' The userscontrol that Button17 showed is read from its My.Forms default instance.
        Dim u = HR.My.MyProject.Forms.userscontrol
        u.UserName.Text = name
        ' The password is always "pw" followed by the name, which is what the sign-in tests type
        ' into Admin later.
        u.Password.Text = "pw" & name
        u.ULevel.Text = "مستخدم"
        u.FullName.Text = "موظف " & name
        u.UserPositionName.Text = "موظف"
        ' Page1 is shown before the groups are picked.
        u.XTabCl1.SelectedTabPage = u.Page1
        ' Each group id costs one round through Defults_in. With no groups passed, no round runs
        ' and the user is filled but given no groups.
        For Each g In groups
            u.Button4.PerformClick()
            Dim pick = HR.My.MyProject.Forms.Defults_in
            ' The picker's list must hold exactly one item whose text is the group id, for example
            ' "1"; otherwise Single throws.
            pick.ListView1.Items.Cast(Of ListViewItem).Single(Function(i) i.Text = CStr(g)).Selected = True
            ' in_ac is called directly, and the picker is closed after each round, so every group
            ' begins from its own Button4 click.
            pick.in_ac()
            pick.Close()
        Next
        ' The user is filled but not saved; each caller saves it with Button2, inside Answering.
        Return u
    End Function
End Class

''' <summary>props: the company and job structure trees, the document kinds, statuses, groups, users, spending bodies, violations and request types kept on its pages.</summary>
Public Class PropsListsTests
    Inherits SettingsSteps

    <Fact> Public Sub CompanyUnitIsSavedOfferedAndKeptWhileItHasSubUnits()
        SignIn()
        ' Date.Now.Ticks makes the name differ between runs, so the later lookups by name find
        ' only this run's row.
        Dim name = "وحدة 96001 " & Date.Now.Ticks
        Dim f = OpenProps(Function(p) p.Nav2)
        f.Button50.PerformClick()
        f.OrgArName.Text = name
        Answering(Sub() f.Button15.PerformClick())
        ' The new unit's id is read back by its name, the only key the test knows after saving.
        Dim id = CInt(Scalar("SELECT OrgID FROM OrganStructure WHERE OrgArName=N'" & name & "'"))
        ' The nom column is expected to hold the unit's own id as text.
        Assert.Equal(CStr(id), Scalar("SELECT nom FROM OrganStructure WHERE OrgID=" & id))
        ' The acount_in picker is expected to offer the new unit: filtering by its name in s1 must
        ' leave exactly one row, and that row shows the name in column 3.
        Dim picker As New acount_in
        picker.Show()
        picker.s1.Text = name
        Assert.Equal(name, picker.ListView1.Items.Cast(Of ListViewItem).Single().SubItems(3).Text)
        picker.Close()

        ' The new unit is focused before Button44, so the unit added next is its child; the
        ' OrgPrID=id query below depends on this.
        f.TreeList1.FocusedNode = NodeOf(f.TreeList1, id)
        f.Button44.PerformClick()
        f.OrgArName.Text = "فرع " & name
        Answering(Sub() f.Button15.PerformClick())
        ' The child's stored full path joins the parent's name and the child's name with " / ".
        Assert.Equal(name & " / فرع " & name, Scalar("SELECT OrgFullPath FROM OrganStructure WHERE OrgPrID=" & id))
        f.TreeList1.FocusedNode = NodeOf(f.TreeList1, id)
        ' Clearing Shown first means the Contains check below can match only text added during
        ' this delete.
        Shown.Clear()
        Answering(Sub() f.Button16.PerformClick())
        Assert.Contains(Shown, Function(s) s.Contains("كيانات فرعية"))
        ' The refused delete leaves the parent row in place.
        Assert.Equal(1, Scalar("SELECT COUNT(*) FROM OrganStructure WHERE OrgID=" & id))
        ' Once its sub-unit is gone, it is deleted.
        For Each unit In {CInt(Scalar("SELECT OrgID FROM OrganStructure WHERE OrgPrID=" & id)), id}
            ' The node is looked up again for each unit instead of being kept from before. The
            ' child comes first in the array; with the parent first, that delete would be refused
            ' as before.
            f.TreeList1.FocusedNode = NodeOf(f.TreeList1, unit)
            Answering(Sub() f.Button16.PerformClick())
        Next
        ' Both deletes together remove the parent row.
        Assert.Equal(0, Scalar("SELECT COUNT(*) FROM OrganStructure WHERE OrgID=" & id))
        f.Close()
    End Sub

    <Fact> Public Sub MainPositionIsAddedAndKeptWhileItHasSubPositions()
        SignIn()
        Dim name = "موقع 96002 " & Date.Now.Ticks
        Dim f = OpenProps(Function(p) p.Nav9)
        ' Tool2 starts a top-level position; the query below finds it with PositionPerID=0.
        f.Tool2.PerformClick()
        f.PositionName.Text = name
        Answering(Sub() f.Button13.PerformClick())
        Dim id = Scalar("SELECT PositionID FROM PropStructure WHERE PositionName=N'" & name & "' AND PositionPerID=0")
        Assert.NotNull(id)
        ' Focusing the node loads its name back into PositionName, which the next assert checks.
        f.TreeList2.FocusedNode = NodeOf(f.TreeList2, id)
        Assert.Equal(name, f.PositionName.Text)
        ' Tool3 adds a sub-position under the focused node; the child is then found by
        ' PositionPerID equal to the parent's id.
        f.Tool3.PerformClick()
        f.PositionName.Text = "فرعي " & name
        Answering(Sub() f.Button13.PerformClick())
        Dim child = Scalar("SELECT PositionID FROM PropStructure WHERE PositionPerID=" & CStr(id))
        f.TreeList2.FocusedNode = NodeOf(f.TreeList2, id)
        Shown.Clear()
        ' With the sub-position still present, Button14 must show the refusal and keep the parent
        ' row, as the two checks after it require.
        Answering(Sub() f.Button14.PerformClick())
        Assert.Contains(Shown, Function(s) s.Contains("مواقع فرعية"))
        Assert.Equal(1, Scalar("SELECT COUNT(*) FROM PropStructure WHERE PositionID=" & CStr(id)))
        ' Child first, then parent, so the parent no longer has a sub-position when its turn
        ' comes.
        For Each position In {child, id}
            f.TreeList2.FocusedNode = NodeOf(f.TreeList2, position)
            Answering(Sub() f.Button14.PerformClick())
        Next
        Assert.Equal(0, Scalar("SELECT COUNT(*) FROM PropStructure WHERE PositionID IN (" & CStr(id) & "," & CStr(child) & ")"))
        f.Close()
    End Sub

    <Fact> Public Sub DocumentKindIsAddedEditedAndDeleted()
        SignIn()
        Dim name = "وثيقة 96003 " & Date.Now.Ticks
        Dim f = OpenProps(Function(p) p.Nav4)
        f.Button7.PerformClick()
        ' Button7 opens a PropsDocsKind instance that is not the My.Forms default, so Newest
        ' fetches the latest one shown.
        Dim k = Newest(Of PropsDocsKind)()
        k.DocName.Text = name
        k.DocAttDayes.Value = 45
        Answering(Sub() k.Button2.PerformClick())
        ' After the save, ListDoc must hold exactly one row with the name in column 2, and the 45
        ' days show in column 3.
        Dim row = f.ListDoc.Items.Cast(Of ListViewItem).Single(Function(i) i.SubItems(2).Text = name)
        Assert.Equal("45", row.SubItems(3).Text)
        row.Selected = True
        ' Button6 opens an edit window for the selected row; the next assert checks that it
        ' arrives filled with the stored name.
        f.Button6.PerformClick()
        Dim edit = Newest(Of PropsDocsKind)()
        Assert.Equal(name, edit.DocName.Text)
        edit.DocAttDayes.Value = 60
        Answering(Sub() edit.Button2.PerformClick())
        ' The edit changes the stored days from 45 to 60, on the row found by name.
        Assert.Equal(60, Scalar("SELECT DocAttDayes FROM PropDocKind WHERE DocName=N'" & name & "'"))
        ' The row is searched for again before the delete, instead of the earlier row object being
        ' reused.
        f.ListDoc.Items.Cast(Of ListViewItem).Single(Function(i) i.SubItems(2).Text = name).Selected = True
        Answering(Sub() f.Button8.PerformClick())
        Assert.Equal(0, Scalar("SELECT COUNT(*) FROM PropDocKind WHERE DocName=N'" & name & "'"))
        ' The delete removes the row both from the table and from ListDoc.
        Assert.DoesNotContain(f.ListDoc.Items.Cast(Of ListViewItem), Function(i) i.SubItems(2).Text = name)
        f.Close()
    End Sub

    <Fact> Public Sub EmployeeStatusIsAddedAndDeleted()
        SignIn()
        Dim name = "حالة 96004 " & Date.Now.Ticks
        Dim f = OpenProps(Function(p) p.Nav6)
        f.Button36.PerformClick()
        Dim s = Newest(Of PropsEmploStatus)()
        s.Hname.Text = name
        Answering(Sub() s.Button2.PerformClick())
        Assert.Equal(1, Scalar("SELECT COUNT(*) FROM EmploStatus WHERE Hname=N'" & name & "'"))
        ' In ListEmploStatus the name sits in column 1, not column 2 as in the document kinds
        ' list.
        f.ListEmploStatus.Items.Cast(Of ListViewItem).Single(Function(i) i.SubItems(1).Text = name).Selected = True
        Answering(Sub() f.Button39.PerformClick())
        Assert.Equal(0, Scalar("SELECT COUNT(*) FROM EmploStatus WHERE Hname=N'" & name & "'"))
        f.Close()
    End Sub

    <Fact> Public Sub SecurityGroupIsAddedEditedAndDeleted()
        SignIn()
        Dim name = "مجموعة 96005 " & Date.Now.Ticks
        Dim f = OpenProps(Function(p) p.Nav6)
        f.Button19.PerformClick()
        Dim g = Newest(Of PropsSecurityGroups)()
        g.SecurityGroupsName.Text = name
        Answering(Sub() g.Button2.PerformClick())
        Dim id = Scalar("SELECT SecurityGroupsID FROM EmploSecurityGroups WHERE SecurityGroupsName=N'" & name & "'")
        ' After the save the form's SecurityGroupsID box shows the id the database gave the new
        ' group.
        Assert.Equal(CStr(id), g.SecurityGroupsID.Text)
        f.ListSecurityGroups.Items.Cast(Of ListViewItem).Single(Function(i) i.SubItems(2).Text = name).Selected = True
        f.Button3.PerformClick()
        Dim edit = Newest(Of PropsSecurityGroups)()
        Assert.Equal(name, edit.SecurityGroupsName.Text)
        ' The " م" suffix makes the new name differ from the old one, so the check by id shows
        ' that the same row was renamed.
        edit.SecurityGroupsName.Text = name & " م"
        Answering(Sub() edit.Button2.PerformClick())
        Assert.Equal(name & " م", Scalar("SELECT SecurityGroupsName FROM EmploSecurityGroups WHERE SecurityGroupsID=" & CStr(id)))
        ' The list is searched by the new name, so it must already show the rename before the
        ' delete.
        f.ListSecurityGroups.Items.Cast(Of ListViewItem).Single(Function(i) i.SubItems(2).Text = name & " م").Selected = True
        Answering(Sub() f.Button4.PerformClick())
        Assert.Equal(0, Scalar("SELECT COUNT(*) FROM EmploSecurityGroups WHERE SecurityGroupsID=" & CStr(id)))
        f.Close()
    End Sub

    <Fact> Public Sub NewUserIsListedAndDeleted()
        SignIn()
        ' Mod binds tighter than &, so only the last five digits of the ticks are appended, with
        ' leading zeros dropped: ticks ending in 12345 give "u9600612345", and ticks ending in
        ' 00042 give "u9600642".
        Dim name = "u96006" & Date.Now.Ticks Mod 100000
        Dim f = OpenProps(Function(p) p.Nav7)
        Dim u = NewUser(f, name, 1)
        Answering(Sub() u.Button2.PerformClick())
        ' A successful save disposes the userscontrol; a later NewUser call therefore gets a fresh
        ' default instance from My.Forms.
        Assert.True(u.IsDisposed)
        Dim row = f.users_list.Items.Cast(Of ListViewItem).Single(Function(i) i.SubItems(1).Text = name)
        ' Column 4 shows the position name that NewUser typed.
        Assert.Equal("موظف", row.SubItems(4).Text)
        row.Selected = True
        Answering(Sub() f.Button32.PerformClick())
        ' The user row is gone from Users as well as from users_list.
        Assert.Equal(0, Scalar("SELECT COUNT(*) FROM Users WHERE UserName='" & name & "'"))
        Assert.DoesNotContain(f.users_list.Items.Cast(Of ListViewItem), Function(i) i.SubItems(1).Text = name)
        f.Close()
    End Sub

    <Fact> Public Sub SpendingBodyIsAddedAndDeleted()
        SignIn()
        Dim name = "جهة 96007 " & Date.Now.Ticks
        Dim f = OpenProps(Function(p) p.Nav8)
        f.Button11.PerformClick()
        Dim b = Newest(Of PropGovSpending)()
        b.PropGovName.Text = name
        Answering(Sub() b.Button2.PerformClick())
        Dim row = f.ListPropGovSpending.Items.Cast(Of ListViewItem).Single(Function(i) i.SubItems(2).Text = name)
        ' Column 1 of the list row must equal the PropGovID stored for the name.
        Assert.Equal(row.SubItems(1).Text, CStr(Scalar("SELECT PropGovID FROM PropGovSpending WHERE PropGovName=N'" & name & "'")))
        row.Selected = True
        Answering(Sub() f.Button12.PerformClick())
        Assert.Equal(0, Scalar("SELECT COUNT(*) FROM PropGovSpending WHERE PropGovName=N'" & name & "'"))
        f.Close()
    End Sub

    <Fact> Public Sub ViolationsAreFilteredByKind()
        SignIn()
        Dim f = OpenProps(Function(p) p.Nav11)
        ' Rad3 narrows the list to the single kind checked in column 2.
        f.Rad3.PerformClick()
        ' NotEmpty comes first because Assert.All on an empty list would pass without checking
        ' anything.
        Assert.NotEmpty(f.ListPropSanctions.Items)
        Assert.All(f.ListPropSanctions.Items.Cast(Of ListViewItem), Sub(i) Assert.Equal("سلوك العمل", i.SubItems(2).Text))
        f.RadAll.PerformClick()
        ' With RadAll, the list must hold at least the two other kinds checked below.
        Dim kinds = f.ListPropSanctions.Items.Cast(Of ListViewItem).Select(Function(i) i.SubItems(2).Text).Distinct().ToList()
        Assert.Contains("مواعيد العمل", kinds)
        Assert.Contains("تنظيم العمل", kinds)
        f.Rad1.PerformClick()
        f.Button18.PerformClick()
        ' Rad1 followed by the Button18 reload must show exactly as many rows as PropSanctions has
        ' whose Stype contains SB.
        Assert.Equal(CInt(Scalar("SELECT COUNT(*) FROM PropSanctions WHERE Stype LIKE '%SB%'")), f.ListPropSanctions.Items.Count)
        f.Close()
    End Sub

    <Fact> Public Sub RequestTypeStepsAreOrderedSavedAndDeleted()
        SignIn()
        Dim name = "طلب 96008 " & Date.Now.Ticks
        Dim f = OpenProps(Function(p) p.Nav12)
        ' started makes the handler fill only the first PropRequestAdd window it meets; any later
        ' one returns True without being touched.
        Dim started = False
        Dim picked As New List(Of String)
        Driving(Sub() f.Button30.PerformClick(),
                Function(w)
                    ' Position_in windows return True straight away; they are handled by the
                    ' Choosing calls inside the handler.
                    If TypeOf w Is Position_in Then Return True
                    ' Any window that is neither Position_in nor PropRequestAdd returns False.
                    If Not TypeOf w Is PropRequestAdd Then Return False
                    If started Then Return True
                    started = True
                    Dim r = DirectCast(w, PropRequestAdd)
                    r.RequestType.Text = "داخلي"
                    r.RequestName.Text = name
                    ' Two steps are added: row 0 of the Position_in list, then row 1. The text of
                    ' each row's column 1 is kept in picked, in that order.
                    For Each i In {0, 1}
                        Choosing(Of Position_in)(Sub() r.Button16.PerformClick(),
                                                 Sub(p)
                                                     p.ListView1.Items(i).Selected = True
                                                     picked.Add(p.ListView1.Items(i).SubItems(1).Text)
                                                     p.DialogResult = DialogResult.OK
                                                 End Sub)
                        ' Button3 adds the step whose position was just picked.
                        r.Button3.PerformClick()
                    Next
                    ' The second step is moved up, then the steps are numbered in their new order.
                    r.ListPropRequestSub.Items(1).Selected = True
                    r.Button1.PerformClick()
                    r.Button6.PerformClick()
                    ' The path is saved only after the move and the renumbering, so the stored
                    ' steps keep the new order.
                    Answering(Sub() r.Button4.PerformClick())
                    ' Setting DialogResult closes the editor as accepted.
                    r.DialogResult = DialogResult.OK
                    Return True
                End Function)
        Dim id = Scalar("SELECT RequestID FROM PropRequest WHERE RequestName=N'" & name & "'")
        ' Because the second pick was moved up, step 1 must hold picked(1). For example, picks "7"
        ' then "9" leave PositionID 9 at step 1. CInt also requires column 1 of Position_in to
        ' hold a numeric id.
        Assert.Equal(CInt(picked(1)), Scalar("SELECT PositionID FROM PropRequestSub WHERE RequestStep=1 AND RequestID=" & CStr(id)))
        ' The move reorders the steps without adding or dropping any: the path still has two.
        Assert.Equal(2, Scalar("SELECT COUNT(*) FROM PropRequestSub WHERE RequestID=" & CStr(id)))
        f.ListPropRequest.Items.Cast(Of ListViewItem).Single(Function(i) i.SubItems(2).Text = name).Selected = True
        Answering(Sub() f.Button31.PerformClick())
        Assert.Equal(0, Scalar("SELECT COUNT(*) FROM PropRequest WHERE RequestID=" & CStr(id)))
        ' The delete removes the request's steps along with the request.
        Assert.Equal(0, Scalar("SELECT COUNT(*) FROM PropRequestSub WHERE RequestID=" & CStr(id)))
        f.Close()
    End Sub

    ''' <summary>Button31: a request type linked to a table, such as the vacation request, is not deleted.</summary>
    <Fact> Public Sub LinkedRequestTypeIsNotDeleted()
        SignIn()
        ' Deleting first makes the fixed id 96009 reusable across runs, so the INSERT cannot
        ' collide with an earlier run's row.
        Exec("DELETE FROM PropRequest WHERE RequestID=96009")
        ' RequestLinkTable is what sets this type apart from the one deleted in the previous test.
        Exec("INSERT INTO PropRequest (RequestID, RequestType, RequestLinkTable, RequestName) VALUES (96009, N'داخلي', N'EmploVacations', N'طلب إجازة 96009')")
        Dim f = OpenProps(Function(p) p.Nav12)
        ' Button28 reloads the list so that it includes the row inserted behind the form's back.
        f.Button28.PerformClick()
        f.ListPropRequest.Items.Cast(Of ListViewItem).Single(Function(i) i.SubItems(1).Text = "96009").Selected = True
        Shown.Clear()
        Answering(Sub() f.Button31.PerformClick())
        Assert.Contains(Shown, Function(s) s.Contains("لا يمكن حذف هذا النوع"))
        Assert.Equal(1, Scalar("SELECT COUNT(*) FROM PropRequest WHERE RequestID=96009"))
        f.Close()
    End Sub

    ''' <summary>Button29: a path whose new step was typed, not picked (so it has no position id), is not saved; the stored path stays whole.</summary>
    <Fact> Public Sub PathWithAnUnpickedStepKeepsTheStoredPath()
        SignIn()
        ' Both tables are cleared for 96011 first, so exactly the two steps inserted below exist.
        Exec("DELETE FROM PropRequest WHERE RequestID=96011")
        Exec("DELETE FROM PropRequestSub WHERE RequestID=96011")
        Exec("INSERT INTO PropRequest (RequestID, RequestType, RequestName) VALUES (96011, N'داخلي', N'طلب 96011')")
        Exec("INSERT INTO PropRequestSub (RequestID, RequestStep, PositionID, PositionName, PositionPerID, SMSToMe, SMSToNext, EmailToNext)" &
             " VALUES (96011, 1, 1000, N'مقدم الطلب', 0, 0, 0, 0), (96011, 2, 1001, N'المدير المباشر', 0, 0, 0, 0)")
        Dim f = OpenProps(Function(p) p.Nav12)
        f.Button28.PerformClick()
        f.ListPropRequest.Items.Cast(Of ListViewItem).Single(Function(i) i.SubItems(1).Text = "96011").Selected = True
        ' Button29 opens the selected type for editing; Newest fetches the PropRequestAdd it
        ' showed.
        Answering(Sub() f.Button29.PerformClick())
        Dim r = Newest(Of PropRequestAdd)()
        ' The second step is removed and a new one typed in the position box in its place.
        r.ListPropRequestSub.Items(1).Selected = True
        ' Button2 removes the selected step, the one stored with PositionID 1001.
        r.Button2.PerformClick()
        ' The position name is typed, not picked through Button16, so the new step has no position
        ' id.
        r.AddPositionName.Text = "مدير القسم"
        r.Button3.PerformClick()
        Shown.Clear()
        ' The save is attempted with Shown cleared, so the message check below sees only what this
        ' save adds.
        Answering(Sub() r.Button4.PerformClick())
        ' Two stored steps remain, and step 2 still holds 1001: the stored path is unchanged.
        Assert.Equal(2, Scalar("SELECT COUNT(*) FROM PropRequestSub WHERE RequestID=96011"))
        Assert.Equal(1001, Scalar("SELECT PositionID FROM PropRequestSub WHERE RequestStep=2 AND RequestID=96011"))
        Assert.Contains(Shown, Function(s) s.Contains("حدث خطأ غير معروف"))
        f.Close()
    End Sub

    ''' <summary>userscontrol refuses a second user with a name already taken.</summary>
    <Fact> Public Sub TakenUserNameIsRefused()
        SignIn()
        Dim name = "u96010" & Date.Now.Ticks Mod 100000
        Dim f = OpenProps(Function(p) p.Nav7)
        ' The first user is saved, and that save disposes the userscontrol.
        Dim first = NewUser(f, name, 1)
        Answering(Sub() first.Button2.PerformClick())
        ' NewUser runs again on the same props page and fills a new userscontrol with the same
        ' name.
        Dim again = NewUser(f, name, 1)
        Shown.Clear()
        Answering(Sub() again.Button2.PerformClick())
        Assert.Contains(Shown, Function(s) s.Contains("موجود مسبقا"))
        ' Only one Users row carries the name after the refused second save.
        Assert.Equal(1, Scalar("SELECT COUNT(*) FROM Users WHERE UserName='" & name & "'"))
        ' The refused userscontrol is closed here, so no open form carries over past this test.
        again.Close()
        f.Close()
    End Sub
End Class

''' <summary>userscontrol: a saved user signs in through Admin with his rights (the settings screen only with its right, not while suspended), his sign-ins are logged and shown, his view groups are added and removed.</summary>
Public Class UsersControlTests
    Inherits SettingsSteps

    <Fact> Public Sub SavedUserSignsInThroughAdminWithHisRights()
        SignIn()
        Dim name = "u96101" & Date.Now.Ticks Mod 100000
        Dim f = OpenProps(Function(p) p.Nav7)
        Dim u = NewUser(f, name, 1)
        ' Only the vacations view right is granted; the add right is left unchecked, and the
        ' sign-in below asserts both.
        u.EmploVacationsExplor.Checked = True
        ' The id is read from the form before saving; the signed-in id is compared with it later.
        Dim id = CInt(u.UserID.Text)
        Answering(Sub() u.Button2.PerformClick())
        ' props is closed before switching users.
        f.Close()
        ' Finally signs admin back in even when an assert fails, so the tests that follow still
        ' run as admin.
        Try
            SignInFromLock(name, "pw" & name)
            ' These globals are filled by the sign-in; each one is checked against what NewUser
            ' and this test set.
            Assert.Equal(id, userinfo.User_ID)
            Assert.Equal("موظف " & name, userinfo.UsrName)
            Assert.Equal(name, U_UserName)
            Assert.Equal("مستخدم", U_ULevel)
            Assert.True(U_EmploVacationsExplor)
            Assert.False(U_EmploVacationsAdd)
        Finally
            SignInFromLock("admin", "admin")
        End Try
        ' Confirms that the Finally sign-in restored the admin level.
        Assert.Equal("مسئول نظام", U_ULevel)
    End Sub

    ''' <summary>The box labelled "إضافة" in the vacations row of the rights page grants adding vacations, not editing them.</summary>
    <Fact> Public Sub VacationsAddBoxGrantsAdd()
        SignIn()
        Dim name = "u96106" & Date.Now.Ticks Mod 100000
        Dim f = OpenProps(Function(p) p.Nav7)
        Dim u = NewUser(f, name, 1)
        u.XTabCl1.SelectedTabPage = u.Page2
        ' Exactly one label on Page2 may carry this text; Single fails otherwise. The box is then
        ' found only among boxes lying within the label's top and bottom, taking the one whose
        ' Left is closest to the label's.
        Dim row = u.Page2.Controls.OfType(Of Label)().Single(Function(l) l.Text = "الأجازات")
        ' The page has two columns of rows: the row's boxes are those on its line nearest its label.
        u.Page2.Controls.OfType(Of CheckBox)().Where(Function(c) c.Text = "إضافة" AndAlso c.Top >= row.Top AndAlso c.Bottom <= row.Bottom).
            OrderBy(Function(c) Math.Abs(c.Left - row.Left)).First().Checked = True
        ' Only the box found above is added to what NewUser set, so the sign-in must show add
        ' granted and edit not granted.
        Answering(Sub() u.Button2.PerformClick())
        f.Close()
        Try
            SignInFromLock(name, "pw" & name)
            Assert.Equal(name, U_UserName)
            Assert.True(U_EmploVacationsAdd)
            Assert.False(U_EmploVacationsEdit)
        Finally
            SignInFromLock("admin", "admin")
        End Try
    End Sub

    ''' <summary>The main window's Lock menu (g_mainform.sign_in), its Admin window answered once with these; its wrong-user message answered, a refused sign-in is cancelled.</summary>
    Shared Sub SignInFromLock(user As String, password As String)
        Dim m = MainWindow()
        ' Counts how many times an Admin window is handled during this one Lock click.
        Dim tries = 0
        Choosing(Of Admin)(Sub() m.LockMenu.PerformClick(),
                           Sub(w)
                               ' A second Admin window during the same click means the first
                               ' attempt was refused; that window is cancelled instead of being
                               ' tried again with the same details.
                               tries += 1
                               If tries > 1 Then
                                   w.btn_cancel.PerformClick()
                                   Return
                               End If
                               w.txt_userName.Text = user
                               w.txt_Password.Text = password
                               ' OK is clicked inside Answering, so a wrong-user message does not
                               ' hold the sign-in.
                               Answering(Sub() w.btn_ok.PerformClick())
                           End Sub)
    End Sub

    ''' <summary>Each good sign-in is logged; the user's log, opened from the users page, lists them newest first.</summary>
    <Fact> Public Sub SignInsAreLoggedAndShown()
        SignIn()
        Dim name = "u96102" & Date.Now.Ticks Mod 100000
        Dim f = OpenProps(Function(p) p.Nav7)
        Dim u = NewUser(f, name, 1)
        Answering(Sub() u.Button2.PerformClick())
        f.Close()
        ' The lower bound comes from the database clock rather than the test machine's, with one
        ' second of slack. Example: if GETDATE() returns 10:00:05, before is 10:00:04.
        Dim before = CDate(Scalar("SELECT GETDATE()")).AddSeconds(-1)
        Try
            SignInFromLock(name, "pw" & name)
            ' Two good sign-ins should leave two log rows.
            SignInFromLock(name, "pw" & name)
        Finally
            ' The admin sign-in is not counted: the log is read for the new user only.
            SignInFromLock("admin", "admin")
        End Try
        Dim edit = EditUser(name)
        edit.XTabCl1.SelectedTabPage = edit.Page3
        ' Button16 fills logs on Page3.
        edit.Button16.PerformClick()
        Dim rows = edit.logs.Items.Cast(Of ListViewItem).ToList()
        ' Exactly two rows are expected, and both must name this machine.
        Assert.Equal({Environment.MachineName, Environment.MachineName}, rows.Select(Function(i) i.Text).ToArray())
        Dim times = rows.Select(Function(i) CDate(i.SubItems(1).Text)).ToArray()
        ' The list is newest first, so the second row is the older sign-in. It must fall between
        ' before and the first row's time.
        Assert.InRange(times(1), before, times(0))
        edit.Close()
        ' EditUser left the default props instance open, so it is closed through My.Forms.
        HR.My.MyProject.Forms.props.Close()
    End Sub

    ''' <summary>The users page of props from the main menu, the user picked in its list and opened with Button25.</summary>
    Shared Function EditUser(name As String) As userscontrol
        Dim f = OpenProps(Function(p) p.Nav7)
        ' The user must appear exactly once in users_list, by the name in column 1.
        f.users_list.Items.Cast(Of ListViewItem).Single(Function(i) i.SubItems(1).Text = name).Selected = True
        f.Button25.PerformClick()
        ' Button25 shows the userscontrol default instance, which is returned already filled for
        ' the picked user.
        Return HR.My.MyProject.Forms.userscontrol
    End Function

    ''' <summary>The settings screen opens only with its right; a مستخدم with it is refused the users page's new, edit and delete.</summary>
    <Fact> Public Sub SettingsScreenNeedsTheSettingsRight()
        SignIn()
        Dim name = "u96104" & Date.Now.Ticks Mod 100000
        Dim f = OpenProps(Function(p) p.Nav7)
        ' Two users are saved: the plain name without the settings right, and the name plus "p"
        ' with it.
        For Each granted In {False, True}
            Dim u = NewUser(f, name & If(granted, "p", ""), 1)
            u.PropEdit.Checked = granted
            Answering(Sub() u.Button2.PerformClick())
        Next
        f.Close()
        Dim main = MainWindow()
        Try
            SignInFromLock(name, "pw" & name)
            Shown.Clear()
            ' The first user's try must show the refusal and leave no props open.
            Answering(Sub() main.propsMenu.PerformClick())
            Assert.Contains(Shown, Function(s) s.Contains("ليس لديك صلاحية"))
            Assert.Empty(Application.OpenForms.OfType(Of props)())
            SignInFromLock(name & "p", "pw" & name & "p")
            Answering(Sub() main.propsMenu.PerformClick())
            ' The second user's try must leave exactly one props window open.
            Dim p = Assert.Single(Application.OpenForms.OfType(Of props)())
            p.NavPane1.SelectedPage = p.Nav7
            p.users_list.Items.Cast(Of ListViewItem).Single(Function(i) i.SubItems(1).Text = name).Selected = True
            Shown.Clear()
            ' New, edit and delete are each tried once, each inside its own Answering.
            For Each b In {p.Button17, p.Button25, p.Button32}
                Answering(Sub() b.PerformClick())
            Next
            ' Three refusals are counted, one for each button.
            Assert.Equal(3, Shown.Where(Function(s) s.Contains("ليس لديك صلاحية")).Count())
            ' The refusals must leave no userscontrol open and the picked user still stored.
            Assert.Empty(Application.OpenForms.OfType(Of userscontrol)())
            Assert.Equal(1, Scalar("SELECT COUNT(*) FROM Users WHERE UserName='" & name & "'"))
            p.Close()
        Finally
            SignInFromLock("admin", "admin")
        End Try
    End Sub

    ''' <summary>A suspended user is refused as a wrong user (the refused Lock sign-in closes the main window); once the box is cleared he signs in.</summary>
    <Fact> Public Sub SuspendedUserCannotSignIn()
        SignIn()
        Dim name = "u96105" & Date.Now.Ticks Mod 100000
        Dim f = OpenProps(Function(p) p.Nav7)
        Dim u = NewUser(f, name, 1)
        ' Stop0 is checked before the save, so the user is stored suspended.
        u.Stop0.Checked = True
        Answering(Sub() u.Button2.PerformClick())
        f.Close()
        Shown.Clear()
        ' No Try here: this sign-in is expected to be refused, and the admin session is not
        ' switched away.
        SignInFromLock(name, "pw" & name)
        Assert.Contains(Shown, Function(s) s.Contains("اسم المستخدم أو كلمة المرور غير صحيحة"))
        ' A refused sign-in leaves U_UserName at its previous value.
        Assert.NotEqual(name, U_UserName)
        Dim edit = EditUser(name)
        ' The stored suspension comes back when the user is reopened.
        Assert.True(edit.Stop0.Checked)
        edit.Stop0.Checked = False
        Answering(Sub() edit.Button2.PerformClick())
        ' EditUser left the default props open; it is closed before the second attempt.
        HR.My.MyProject.Forms.props.Close()
        Try
            SignInFromLock(name, "pw" & name)
            ' With Stop0 cleared, the same details now sign in.
            Assert.Equal(name, U_UserName)
        Finally
            SignInFromLock("admin", "admin")
        End Try
    End Sub

    <Fact> Public Sub GroupRemovedBeforeSaveIsNotKept()
        SignIn()
        Dim name = "u96103" & Date.Now.Ticks Mod 100000
        ' Delete then insert keeps group 96103 at one known row on each run.
        Exec("DELETE FROM EmploSecurityGroups WHERE SecurityGroupsID=96103")
        Exec("INSERT INTO EmploSecurityGroups (SecurityGroupsID, SecurityGroupsName) VALUES (96103, N'مجموعة 96103')")
        Dim f = OpenProps(Function(p) p.Nav7)
        ' The user gets two groups, 1 and then 96103, both picked before the save.
        Dim u = NewUser(f, name, 1, 96103)
        Dim id = u.UserID.Text
        ' Group 1 is removed from ListGroup with Button6 before the save.
        u.ListGroup.Items.Cast(Of ListViewItem).Single(Function(i) i.Text = "1").Selected = True
        u.Button6.PerformClick()
        Answering(Sub() u.Button2.PerformClick())
        ' After the save, the user's only stored group is 96103.
        Assert.Equal(96103, Scalar("SELECT SecurityGroupsID FROM UsersSecurityGroups WHERE UserID=" & id))
        Assert.Equal(1, Scalar("SELECT COUNT(*) FROM UsersSecurityGroups WHERE UserID=" & id))
        f.Close()
    End Sub
End Class

''' <summary>Payroll screens' smaller jobs: month vacations and temporary-row delete (ADDPayroll), voucher-line delete (AllGovSpending), loaded lines shown and deleted (BindGovSpend), settlements deleted and printed (AllEndFinal, EmploEndFinal).</summary>
Public Class PayrollExtrasTests
    Inherits SettingsSteps

    ''' <summary>ADDPayroll from the menu, March 2025, this employee computed (which fills GID).</summary>
    Shared Function PayrollFor(gid As Integer) As ADDPayroll
        Dim main = MainWindow()
        Answering(Sub() main.ADDPayrollMenu.PerformClick())
        Dim f = HR.My.MyProject.Forms.ADDPayroll
        ' Year, month and employee are set before Button2, and the employee's row is picked before
        ' SimpleButton1.
        f.S_Year.SelectedItem = "2025"
        f.S_MonthName.SelectedItem = "مارس"
        f.S_GID.Text = CStr(gid)
        f.Button2.PerformClick()
        f.RadioButton4.Checked = True
        ' The first row of List1 is selected; each caller seeds a single employee for the gid it
        ' passes.
        f.List1.Items(0).Selected = True
        ' SimpleButton1 runs the compute inside Answering; the form is returned with its results
        ' on screen.
        Answering(Sub() f.SimpleButton1.PerformClick())
        Return f
    End Function

    ''' <summary>Button3 is hidden (Visible False in the designer); the compute lists the month's vacation days the same way.</summary>
    <Fact> Public Sub MonthVacationDaysAreListed()
        SignIn()
        Employee(96201, "مقيم")
        ' The employee's earlier vacations are removed, so the five days counted come from this
        ' row alone.
        Exec("DELETE FROM EmploVacations WHERE EmploGID=96201")
        ' Three days of March inside the vacation, then two overstayed days before the return on 6 March.
        Exec("INSERT INTO EmploVacations (EmploGID, VacationID, VacationCalculationID, VacationFromDate, VacationToDate, VacationOverCut, VacationReturnDate)" &
             " VALUES (96201, 96201, 1, '2025-02-27', '2025-03-03', 1, '2025-03-06')")
        Dim f = PayrollFor(96201)
        ' February 27 and 28 fall outside March, so 1 to 3 March give three normal days, and 4 and
        ' 5 March, before the return on the 6th, give two overstayed days: 3 + 2 = 5.
        Assert.Equal("5", f.VacDayesCout.Text)
        ' The kind column is matched as the list shows it, "Noraml" included, in date order.
        Assert.Equal({"Noraml", "Noraml", "Noraml", "Over", "Over"}, f.ListVac.Items.Cast(Of ListViewItem).Select(Function(i) i.SubItems(2).Text).ToArray())
        f.Close()
    End Sub

    <Fact> Public Sub TemporaryPayrollRowIsDeleted()
        SignIn()
        Employee(96202, "مقيم")
        Dim f = PayrollFor(96202)
        ' After SimpleButton2, ListPayroll must show exactly one row for the employee, with the
        ' gid in column 2.
        Answering(Sub() f.SimpleButton2.PerformClick())
        f.ListPayroll.Items.Cast(Of ListViewItem).Single(Function(i) i.SubItems(2).Text = "96202").Selected = True
        Answering(Sub() f.Button5.PerformClick())
        ' Button5 removes the row from EmploPayroll and from the list.
        Assert.Equal(0, Scalar("SELECT COUNT(*) FROM EmploPayroll WHERE EmploGID=96202"))
        Assert.DoesNotContain(f.ListPayroll.Items.Cast(Of ListViewItem), Function(i) i.SubItems(2).Text = "96202")
        f.Close()
    End Sub

    <Fact> Public Sub VoucherLineIsDeleted()
        SignIn()
        Dim name = Employee(96203, "مقيم")
        Exec("DELETE FROM EmploGovSpendingMain WHERE GovSpendingID=96203")
        ' The total of 700 and count of 2 match the two sub lines inserted below, 300 + 400.
        Exec("INSERT INTO EmploGovSpendingMain (GovSpendingID, GovSpendingDate, GovSpendingTotal, GovSpendingCount) VALUES (96203, '2025-03-10', 700, 2)")
        For Each amount In {300, 400}
            ' The values fill @p0 to @p4 in order: name, BodyID, BodyName, SiteID, amount. @p4 is
            ' used twice, so each line's sub id equals its amount, for example 300 and 300.
            Exec("INSERT INTO EmploGrovSpendingSub (GovSpendingIDMain, GovSpendingIDSub, EmploGID, ArName, GovID, GovName, GovSpendingAmount, GovSpendingCut, CostCenterID, CostCenterName, MainDate, MainYear, MainMonth)" &
                 " VALUES (96203, @p4, 96203, @p0, @p1, @p2, @p4, 100, @p3, N'', '2025-03-10', 2025, 3)", name, BodyID, BodyName, SiteID, amount)
        Next
        Dim main = MainWindow()
        Answering(Sub() main.AllGovSpendingMenu.PerformClick())
        Dim l = HR.My.MyProject.Forms.AllGovSpending
        ' The dates are typed day first.
        l.DateFrom.Text = "01/03/2025"
        l.DateTo.Text = "31/03/2025"
        l.S_GID.Text = "96203"
        l.Button9.PerformClick()
        ' The 300 line is matched with or without decimals, since the amount can be shown as
        ' "300.00" or "300".
        l.ListView1.Items.Cast(Of ListViewItem).Single(Function(i) i.SubItems(6).Text = "300.00" OrElse i.SubItems(6).Text = "300").Selected = True
        Answering(Sub() l.Button1.PerformClick())
        ' Only the 400 line is left, so Scalar reads that amount.
        Assert.Equal(400D, CDec(Scalar("SELECT GovSpendingAmount FROM EmploGrovSpendingSub WHERE EmploGID=96203")))
        Assert.Equal(1, l.ListView1.Items.Count)
        l.Close()
    End Sub

    <Fact> Public Sub LoadedLinesAreShownAndDeleted()
        SignIn()
        Dim name = Employee(96204, "مقيم")
        ' One loaded line of 250, with a memo carrying the gid, so the row can be told apart in
        ' ListBind.
        Exec("INSERT INTO EmploBindSpend (BindID, BindDate, BindYear, BindMonth, EmploGID, ArName, GovID, GovName, AmountCutD, BindMemo) VALUES (96204, '2025-03-25', 2025, 3, 96204, @p0, @p1, @p2, 250, N'تحميل 96204')", name, BodyID, BodyName)
        Dim main = MainWindow()
        Answering(Sub() main.BindGovSpendMenu.PerformClick())
        Dim b = HR.My.MyProject.Forms.BindGovSpend
        b.S_Year.SelectedItem = "2025"
        b.S_MonthName.SelectedItem = "مارس"
        ' Button1 lists March 2025; the employee's row must appear once, with the memo in column
        ' 5.
        b.Button1.PerformClick()
        Dim row = b.ListBind.Items.Cast(Of ListViewItem).Single(Function(i) i.SubItems(1).Text = "96204")
        Assert.Equal("تحميل 96204", row.SubItems(5).Text)
        row.Selected = True
        Answering(Sub() b.Button2.PerformClick())
        Assert.Equal(0, Scalar("SELECT COUNT(*) FROM EmploBindSpend WHERE EmploGID=96204"))
        Assert.DoesNotContain(b.ListBind.Items.Cast(Of ListViewItem), Function(i) i.SubItems(1).Text = "96204")
        b.Close()
    End Sub

    ''' <summary>A settlement row with two lines for the employee (EndID = gid), and AllEndFinal from the menu listing it selected.</summary>
    Shared Function SettlementListed(gid As Integer) As AllEndFinal
        Dim name = Employee(gid, "مقيم")
        ' The earlier lines for this EndID are cleared before two new ones are inserted.
        Exec("DELETE FROM EmploEndFinalDessc WHERE EndID=@p0", gid)
        ' @p0 fills both EmploGID and EndID, so the settlement's EndID equals the gid.
        Exec("INSERT INTO EmploEndFinal (EmploGID, ArName, EndID, EndEditDate, EndTtypeID, EndTtype, EndTargetDate, PayrollCostCenterID, PayrollCostCenterName, VacationCalc, EndCalc, TicketCalc, PayRollCalc, EndAmount, FinalEndNet)" &
             " VALUES (@p0, @p1, @p0, '2025-03-20', 1, N'استقالة', '2025-03-20', @p2, @p3, 0, 1, 0, 0, 5000, 5000)", gid, name, SiteID, SiteName)
        ' Both descriptions end with the gid, for example "مكافأة 96207", which the statement test
        ' looks for in the printout.
        Exec("INSERT INTO EmploEndFinalDessc (EndID, Type, Description, AmountM, AmountD) VALUES (@p0, N'مكافأة نهاية خدمة', N'مكافأة ' + @p1, 0, 5000), (@p0, N'سلفة', N'سلفة ' + @p1, 0, 0)", gid, CStr(gid))
        Dim main = MainWindow()
        Answering(Sub() main.AllEndFinalMenu.PerformClick())
        Dim l = HR.My.MyProject.Forms.AllEndFinal
        l.DateFrom.Text = "01/03/2025"
        l.DateTo.Text = "31/03/2025"
        ' The employee is picked in EmploIN_in before Button9 lists March.
        Choosing(Of EmploIN_in)(Sub() l.Button4.PerformClick(), PickEmployee(name))
        l.Button9.PerformClick()
        ' Exactly one settlement must be listed for the employee in that range; it is selected and
        ' handed to the caller.
        l.ListView1.Items.Cast(Of ListViewItem).Single().Selected = True
        Return l
    End Function

    <Fact> Public Sub SettlementIsDeletedWithItsLines()
        SignIn()
        Dim l = SettlementListed(96205)
        ' Button1 deletes the selected settlement; both tables and the list must then be empty for
        ' it.
        Answering(Sub() l.Button1.PerformClick())
        Assert.Equal(0, Scalar("SELECT COUNT(*) FROM EmploEndFinal WHERE EmploGID=96205"))
        Assert.Equal(0, Scalar("SELECT COUNT(*) FROM EmploEndFinalDessc WHERE EndID=96205"))
        Assert.Empty(l.ListView1.Items)
        l.Close()
    End Sub

    <Fact> Public Sub SettlementListIsPrinted()
        SignIn()
        Dim l = SettlementListed(96206)
        ' Button6 opens a report preview; Newest fetches it.
        l.Button6.PerformClick()
        Dim preview = Newest(Of DevExpress.XtraReports.UI.ReportPreviewForm)()
        Assert.IsType(Of EmploAllFinalEnd)(preview.Report)
        ' The rendered pages are searched as text for the line expected for this gid.
        Assert.Contains(preview.Report.RenderedPages.SelectMany(Function(p) p), Function(line) line.Contains("موظف رواتب 96206"))
        preview.Close()
        l.Close()
    End Sub

    <Fact> Public Sub SettlementStatementIsPrintedAndStatusUpdated()
        SignIn()
        Dim l = SettlementListed(96207)
        ' Button2 opens the selected settlement in EmploEndFinal, filled for gid 96207.
        l.Button2.PerformClick()
        Dim e = Newest(Of EmploEndFinal)()
        Assert.Equal("96207", e.EmploGID.Text)
        ' Button4 prints the statement; both inserted lines must appear in it.
        e.Button4.PerformClick()
        Dim preview = Newest(Of DevExpress.XtraReports.UI.ReportPreviewForm)()
        Assert.IsType(Of PrintEndFinal)(preview.Report)
        Dim lines = preview.Report.RenderedPages.SelectMany(Function(p) p).ToList()
        Assert.Contains(lines, Function(s) s.Contains("مكافأة 96207"))
        Assert.Contains(lines, Function(s) s.Contains("سلفة 96207"))
        preview.Close()

        e.EmploStatus.Text = "منتهي الخدمة"
        e.StopEmployeeSalary.Checked = True
        e.TurnOffAlerts.Checked = True
        ' Button8 writes the status and both boxes to the employee's EmploMain row, which the
        ' three queries check.
        Answering(Sub() e.Button8.PerformClick())
        Assert.Equal("منتهي الخدمة", Scalar("SELECT EmploStatus FROM EmploMain WHERE GID=96207"))
        Assert.Equal(True, Scalar("SELECT StopEmployeeSalary FROM EmploMain WHERE GID=96207"))
        Assert.Equal(True, Scalar("SELECT TurnOffAlerts FROM EmploMain WHERE GID=96207"))
        ' Its hiring dates are empty, as in a settlement saved before it was computed.
        e.Close()
        ' A form shown without ShowDialog is disposed when closed, which the assert confirms.
        Assert.True(e.IsDisposed)
        l.Close()
    End Sub
End Class
