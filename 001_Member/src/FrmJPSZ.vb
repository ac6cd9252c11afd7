Imports CSkin

''' <summary>
''' Maintains redeemable gift items; controls are declared in the Designer partial.
''' </summary>
Public Class FrmJPSZ
    ''' <summary>
    ''' db is created in FrmJPSZ_Load and is used by every handler after that, so no handler can run
    ''' a query before Load has run.
    ''' </summary>
    Dim db As Database
    Dim dv As DataView
    Dim dt As DataTable
    ''' <summary>
    ''' flag is set to True by tsbAdd and to False by tsbEdit, and btnSave_Click uses it to choose
    ''' between an insert and an update.
    ''' </summary>
    Dim flag As Boolean
    ''' <summary>
    ''' keyValue keeps the 编码 the row had when editing began, so an update can change 编码 itself and
    ''' still find the original row.
    ''' </summary>
    Dim keyValue As String

    Private Sub tsbClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbClose.Click
        Me.Close()
    End Sub

    Private Sub FrmJPSZ_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        db = New Database
        ' Both combo lists are filled from ZDXX rows whose 类别 equals the passed value, and they
        ' show the 名称 column.
        cboBZ.DataSource = db.Query("Select 名称 from ZDXX where 类别 = ?", "备注")
        cboBZ.DisplayMember = "名称"
        cboZT.DataSource = db.Query("Select 名称 from ZDXX where 类别 = ?", "状态")
        cboZT.DisplayMember = "名称"
        ' cboLX must have a selection before SetInfo runs, because SetInfo places cboLX.Text into
        ' the query as a column name.
        cboLX.SelectedIndex = 0
        SetInfo()
    End Sub

    ''' <summary>
    ''' Lists the prizes whose field chosen in cboLX is like the text in txtCX.
    ''' </summary>
    Private Sub SetInfo()
        ' The search text is wrapped in % on both sides, so an empty txtCX matches every non-null
        ' value, and "12" matches "A123"; rows are sorted by 编码.
        dv = db.Query("Select 编码, 名称, 积分, 数量, 备注, 状态, 操作员, 日期 from JPXX where [" & cboLX.Text & "] like ? order by 编码", "%" & txtCX.Text & "%")
        dgvInfo.DataSource = dv
    End Sub

    Private Sub tsbFind_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbFind.Click
        SetInfo()
    End Sub

    Private Sub tsbAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbAdd.Click
        flag = True
        keyValue = ""
        txtBM.Text = ""
        txtMC.Text = ""
        cboJF.Text = ""
        txtSL.Text = ""
        cboBZ.Text = ""
        cboZT.Text = ""
        txtCZY.Text = ""
        dtpRQ.Value = Today
        grbInfo.Visible = True
    End Sub

    Private Sub tsbEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbEdit.Click
        If dgvInfo.CurrentRow Is Nothing Then Exit Sub
        ' The current row's DataBoundItem is a DataRowView because the grid is bound to the
        ' DataView that SetInfo loads.
        Dim row As DataRowView = dgvInfo.CurrentRow.DataBoundItem
        flag = False
        keyValue = row("编码")
        txtBM.Text = row("编码")
        txtMC.Text = row("名称")
        cboJF.Text = row("积分")
        txtSL.Text = row("数量")
        cboBZ.Text = row("备注")
        cboZT.Text = row("状态")
        txtCZY.Text = row("操作员")
        ' If the date is null, the picker keeps whatever value it already had.
        If Not IsDBNull(row("日期")) Then dtpRQ.Value = row("日期")
        grbInfo.Visible = True
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        ' Only 编码 and 名称 are required. 积分 and 数量 pass through Val, so "abc" is saved as 0 and
        ' "12a" as 12.
        If Trim(txtBM.Text) = "" Or Trim(txtMC.Text) = "" Then
            MsgBox("编码和名称不能为空。", MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        If flag Then
            db.Operate("Insert into JPXX (编码, 名称, 积分, 数量, 备注, 状态, 操作员, 日期) values (?, ?, ?, ?, ?, ?, ?, ?)",
                       Trim(txtBM.Text), Trim(txtMC.Text), Val(cboJF.Text), Val(txtSL.Text), cboBZ.Text, cboZT.Text, txtCZY.Text, dtpRQ.Value.Date)
        Else
            db.Operate("Update JPXX set 编码 = ?, 名称 = ?, 积分 = ?, 数量 = ?, 备注 = ?, 状态 = ?, 操作员 = ?, 日期 = ? where 编码 = ?",
                       Trim(txtBM.Text), Trim(txtMC.Text), Val(cboJF.Text), Val(txtSL.Text), cboBZ.Text, cboZT.Text, txtCZY.Text, dtpRQ.Value.Date, keyValue)
        End If
        ' After saving, the panel is hidden and the grid is reloaded with the current search
        ' filter.
        grbInfo.Visible = False
        SetInfo()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        grbInfo.Visible = False
    End Sub

    Private Sub tsbDel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbDel.Click
        If dgvInfo.CurrentRow Is Nothing Then Exit Sub
        Dim row As DataRowView = dgvInfo.CurrentRow.DataBoundItem
        If MsgBox("删除奖品 " & row("名称") & " 吗？", MsgBoxStyle.YesNo Or MsgBoxStyle.Question) = MsgBoxResult.Yes Then
            ' The row is deleted by its 编码, and only after the user answers Yes.
            db.Operate("Delete from JPXX where 编码 = ?", row("编码"))
            SetInfo()
        End If
    End Sub

    Private Sub tsbExcel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbExcel.Click
        ' Exporting to Excel is passed to the shared Database.DcExcel helper along with the grid.
        Database.DcExcel(dgvInfo)
    End Sub
End Class
