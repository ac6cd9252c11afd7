' Lets the user write the text in tstPY into a column of table A01, where the column is named by
' the first four characters of the selected tvInfo node, a tree built from table D02. Loading
' creates db and then fills the staff grid and the tree, so db must exist before any query runs.
' Selecting a node or pressing tsbFind filters the grid to staff whose column matches tstPY.
' tsbSet writes tstPY into that column for each ticked row and then filters again. The fields SQL,
' dv and dt are scratch space shared by every query, and each loader moves pgbJD as a step
' counter.
Public Partial Class FrmXMJF
    Dim SQL As String
    Dim db As Database
    Dim dv As DataView
    Dim dt As DataTable
    Dim OldPY As String
    ''' <summary>
    ''' Fills the grid with every A01 row; column 0 holds the tick that PutInfo reads and
    ''' tsbAll_Click sets.
    ''' </summary>
    Private Sub SetInfo()
        dgvInfo.Columns.Clear()
        SQL = "Select 状态,姓名,部门 + ' , ' + 岗位 as 职位 from A01 order by 部门 + 岗位 + 姓名"
        With dgvInfo
            dv = db.Query(SQL)
            .DataSource = dv
            .Columns(0).Width = 40
            .Columns(0).Resizable = DataGridViewTriState.True
            .Columns(1).Width = 120
            .Columns(1).ReadOnly = True
            .Columns(2).Resizable = DataGridViewTriState.True
        End With
        pgbJD.Maximum = 100
        pgbJD.Value = 100

    End Sub

    Private Sub SetKM()

        Dim y As Integer
        Dim x As Integer
        tvInfo.Nodes.Clear()
        SQL = "Select * from D02 order by 科目号"
        dt = db.PutInfo(SQL)
        y = tvInfo.Nodes.Add(db.PutInfo(SQL, "KM"))
        ' The bar runs from y to y plus the row count minus one, so each row index x matches one
        ' step.
        pgbJD.Maximum = dt.Rows.Count - 1 + y
        pgbJD.Value = y

        While x <= dt.Rows.Count - 1
            ' Rows with 00 in characters five and six of the code add no child; each other row
            ' adds a node built from a query on the code's first four characters.
            If Mid(dt.Rows(x).Item(0).ToString, 5, 2) <> "00" Then
                pgbJD.Value = y + x
                SQL = "Select * from D02 where 科目号='" & Replace(Mid(dt.Rows(x).Item(0).ToString, 1, 4), "'", "''") & "' order by 科目号"
                tvInfo.Nodes(0).Nodes.Add(db.PutInfo(SQL, "KM"))
            End If

            x += 1
        End While

        pgbJD.Value = pgbJD.Maximum


    End Sub

    Private Sub SetKMMX()
        Dim I As Integer
        Dim W As Integer
        Dim Z As Integer
        Dim N As Integer
        W = pgbJD.Value
        Z = 1

        SQL = "Select * from D02 order by 科目号"
        With tvInfo.Nodes(0)
            .Nodes.Add(db.PutInfo(SQL, "KM"))
            ' Only the nodes there before the loop are walked, so the nodes it adds don't keep it
            ' going; the bar gets a step for each of them.
            N = .Nodes.Count - 1
            ' With W at 5 and N at 3, Maximum is 9, and Z runs from 1 to 4, so the last node, if
            ' it matches, fills the bar.
            pgbJD.Maximum = W + N + 1
            While I <= N
                If Mid(.Nodes(I).Text, 5, 2) <> "00" Then
                    pgbJD.Value = W + Z
                    SQL = "Select * from D02 where 科目号='" & Replace(Mid(.Nodes(I).Text, 1, 4), "'", "''") & "' order by 科目号"
                    tvInfo.Nodes(0).Nodes.Add(db.PutInfo(SQL, "KM"))
                End If
                I += 1
                Z += 1
            End While
        End With

        pgbJD.Value = pgbJD.Maximum

    End Sub

    Private Sub SetDetail()
        Dim x As String
        Dim y As String
        dgvInfo.Columns.Clear()
        If tvInfo.SelectedNode Is Nothing Then Exit Sub
        If tvInfo.SelectedNode.Tag = "KM" Then
            x = QuoteName(Mid(tvInfo.SelectedNode.Text, 1, 4))
            ' The closing quote is appended here, so LIKE takes tstPY as typed, with % and _
            ' acting as wildcards.
            y = Replace(tstPY.Text, "'", "''") & "'"
            SQL = "Select 状态,姓名,部门 + ' , ' + 岗位 as 职位," & x & " as 科目 from A01 " & _
                            "Where " & x & " like '" & y & " order by 部门 + 岗位 + 姓名"
            dv = db.Query(SQL)
            With dgvInfo
                .DataSource = dv
                .Columns(0).Width = 40
                .Columns(0).Resizable = DataGridViewTriState.True
                .Columns(1).Width = 120
                .Columns(1).ReadOnly = True
                .Columns(2).ReadOnly = True
                ' Column 3 holds the matched column's value; it only serves the filter and is
                ' hidden.
                .Columns(3).Visible = False
            End With
        End If
        pgbJD.Maximum = 100
        pgbJD.Value = 100

    End Sub

    Private Sub PutInfo()

        If tvInfo.SelectedNode Is Nothing Then Exit Sub

        For I = 0 To dgvInfo.Rows.Count - 1
            If dgvInfo.Rows.Item(I).Cells(0).Value = True Then
                SQL = "Select " & QuoteName(Mid(tvInfo.SelectedNode.Text, 1, 4)) & " from a01 where 姓名='" & Replace(dgvInfo.Rows.Item(I).Cells(1).Value & "", "'", "''") & "' and " & QuoteName(Mid(tvInfo.SelectedNode.Text, 1, 4)) & "='" & Replace(tstPY.Text, "'", "''") & "'"
                ' Only staff whose column doesn't already hold tstPY are updated, and the update
                ' matches on name alone, so every A01 row with that name changes.
                If db.PutInfo(SQL).Rows.Count = 0 Then
                    SQL = "Update a01 set " & QuoteName(Mid(tvInfo.SelectedNode.Text, 1, 4)) & "='" & Replace(tstPY.Text, "'", "''") & "' where 姓名='" & Replace(dgvInfo.Rows.Item(I).Cells(1).Value & "", "'", "''") & "'"
                    db.Operate(SQL)
                End If
            End If
        Next
        ' Reloads the grid so it shows the staff who now match.
        SetDetail()
    End Sub

    Private Sub EditInfo()

        If tvInfo.SelectedNode Is Nothing Then Exit Sub
        If tvInfo.SelectedNode.Tag = "KM" Then
            With tvInfo.SelectedNode
                If Mid(.Text, 5, 2) <> "00" Then
                    ' OldPY keeps the text from the seventh character on; the node is then renamed
                    ' to its first four characters followed by tstPY twice, and D02 gets tstPY in
                    ' both 部门 and 岗位.
                    OldPY = Mid(.Text, 7)
                    .Text = Mid(tvInfo.SelectedNode.Text, 1, 4) & tstPY.Text & tstPY.Text
                    SQL = "Update d02 set 部门='" & Replace(tstPY.Text, "'", "''") & "', 岗位='" & Replace(tstPY.Text, "'", "''") & "' where 科目号='" & Replace(Mid(tvInfo.SelectedNode.Text, 1, 4), "'", "''") & "'"
                    db.Operate(SQL)
                End If
            End With
        End If

    End Sub

    Private Sub tsbClose_Click(sender As System.Object, e As System.EventArgs) Handles tsbClose.Click
        Me.Close()
    End Sub

    Private Sub RefreshInfo_Handler(sender As System.Object, e As System.EventArgs) Handles tsbSX.Click
        RefreshInfo()
    End Sub

    Private Sub RefreshInfo()
        SetInfo()
        SetKM()
    End Sub

    Private Sub FrmXMJF_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        db = New Database
        RefreshInfo()
    End Sub

    Private Sub tvInfo_AfterSelect(sender As System.Object, e As System.EventArgs) Handles tvInfo.AfterSelect, tsbFind.Click
        SetDetail()
    End Sub

    Private Sub tvInfo_NodeMouseDoubleClick(sender As System.Object, e As System.EventArgs) Handles tvInfo.NodeMouseDoubleClick
        EditInfo()
    End Sub

    Private Sub tsbAll_Click(sender As System.Object, e As System.EventArgs) Handles tsbAll.Click, tsbClear.Click
        ' Commits any cell still being edited so that it can't overwrite the new tick values.
        dgvInfo.EndEdit()
        For Each row As DataGridViewRow In dgvInfo.Rows
            ' Ticks every row for tsbAll and clears every row for tsbClear.
            row.Cells(0).Value = sender Is tsbAll
        Next
    End Sub

    Private Sub tsbSet_Click(sender As System.Object, e As System.EventArgs) Handles tsbSet.Click
        ' A tick still being edited counts too.
        dgvInfo.EndEdit()
        PutInfo()
    End Sub

    Private Shared Function QuoteName(ByVal name As String) As String
        ' Closing brackets are doubled, so a]b becomes [a]]b], and Nothing becomes [].
        Return "[" & Replace(name & "", "]", "]]") & "]"
    End Function
End Class
