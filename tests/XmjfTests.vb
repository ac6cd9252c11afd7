''' <summary>
''' Tests of FrmXMJF, whose tree lists the D02 subjects under one root node and whose grid lists the
''' A01 people. Each test empties A01, renames subject KM02 in D02, inserts three people with KM02
''' values and opens the screen. Choose then selects a subject node before the test finds, sets,
''' renames or refreshes.
''' </summary>
Public Class XmjfTests
    Private Shared Function OpenWithPeople() As FrmXMJF
        Db.Operate("Delete from A01")
        ' KM02's node text then reads KM02 followed by 02 and 推荐积分, since a node joins 科目号, 部门 and
        ' 岗位.
        Db.Operate("Update D02 set 部门 = '02', 岗位 = '推荐积分' where 科目号 = 'KM02'")
        ' KM02 values A, B, A let a find for A match 张三 and 王五 only.
        Db.Operate("Insert into A01 (姓名, 部门, 岗位, KM02) values ('张三', '销售部', '经理', 'A'), ('李四', '销售部', '店员', 'B'), ('王五', '客服部', '专员', 'A')")
        Return Open(Of FrmXMJF)()
    End Function

    Private Shared Function Choose(ByVal form As FrmXMJF, ByVal code As String) As TreeNode
        ' Takes the first child of the root whose text starts with the subject code.
        form.tvInfo.SelectedNode = form.tvInfo.Nodes(0).Nodes.Cast(Of TreeNode).First(Function(n) n.Text.StartsWith(code))
        Return form.tvInfo.SelectedNode
    End Function

    <Fact>
    Public Sub LoadFillsTheListAndTheTreeAndRefreshReloadsThem()
        Using form = OpenWithPeople()
            Assert.Equal({"KM0101消费积分", "KM0202推荐积分"}, form.tvInfo.Nodes(0).Nodes.Cast(Of TreeNode).Select(Function(n) n.Text))
            ' With no subject chosen, refresh is expected to list everyone, including the person
            ' inserted after opening.
            form.tvInfo.SelectedNode = Nothing
            Db.Operate("Insert into A01 (姓名) values ('赵六')")
            form.tsbSX.PerformClick()
            Assert.Equal(Sorted({"张三", "李四", "王五", "赵六"}), Names(form.dgvInfo))
            ' The tree is rebuilt rather than appended to, so it still holds two subject nodes.
            Assert.Equal(2, form.tvInfo.Nodes(0).Nodes.Count)
        End Using
    End Sub

    <Fact>
    Public Sub FindListsThePeopleOfTheChosenSubjectWithThatValue()
        Using form = OpenWithPeople()
            form.tstPY.Text = "A"
            Choose(form, "KM02")
            form.tsbFind.PerformClick()
            Assert.Equal(Sorted({"张三", "王五"}), Names(form.dgvInfo))
        End Using
    End Sub

    <Fact>
    Public Sub SetWritesTheValueToTheTickedPeopleOnly()
        Using form = OpenWithPeople()
            Choose(form, "KM01")
            form.tsbAll.PerformClick()
            ' Column 0 is the tick box, column 1 the name.
            Assert.All(form.dgvInfo.Rows.Cast(Of DataGridViewRow), Sub(r) Assert.Equal(True, r.Cells(0).Value))
            form.tsbClear.PerformClick()
            Assert.All(form.dgvInfo.Rows.Cast(Of DataGridViewRow), Sub(r) Assert.Equal(False, r.Cells(0).Value))
            form.dgvInfo.Rows.Cast(Of DataGridViewRow).First(Function(r) r.Cells(1).Value = "李四").Cells(0).Value = True
            form.tstPY.Text = "VIP"
            form.tsbSet.PerformClick()
            ' Only the ticked 李四 gets VIP in KM01, and the grid is expected to show that row alone
            ' afterwards.
            Assert.Equal(Sorted({"李四"}), Names(form.dgvInfo))
            Assert.Equal({"李四"}, Db.Query("Select 姓名 from A01 where KM01 = ?", "VIP").Cast(Of DataRowView).Select(Function(r) r(0)))
        End Using
    End Sub

    <Fact>
    Public Sub DoubleClickRenamesTheChosenSubject()
        Using form = OpenWithPeople()
            Dim node = Choose(form, "KM02")
            form.tstPY.Text = "会员积分"
            ' The protected double-click handler is invoked by reflection, with a left-button
            ' event on the chosen node.
            GetType(TreeView).GetMethod("OnNodeMouseDoubleClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(form.tvInfo, {New TreeNodeMouseClickEventArgs(node, MouseButtons.Left, 2, 0, 0)})
            ' Both 部门 and 岗位 take the typed text, so the node reads KM02 followed by it twice; the
            ' database row is checked to match.
            Assert.Equal("KM02会员积分会员积分", node.Text)
            Dim row = Db.Query("Select 部门, 岗位 from D02 where 科目号 = ?", "KM02")(0)
            Assert.Equal({"会员积分", "会员积分"}, {row("部门"), row("岗位")})
        End Using
    End Sub

    <Fact>
    Public Sub SubjectDetailAddsOneNodePerSubjectNodeAndEnds()
        Using form = OpenWithPeople()
            ' SetKMMX is private and runs by reflection. The test expects six root children
            ' afterwards and the progress bar at its maximum.
            GetType(FrmXMJF).GetMethod("SetKMMX", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(form, Nothing)
            Assert.Equal(6, form.tvInfo.Nodes(0).Nodes.Count)
            Assert.Equal(form.pgbJD.Maximum, form.pgbJD.Value)
        End Using
    End Sub
End Class
