Imports CSkin
''' <summary>
''' Controls used here are declared in the Designer partial class.
''' </summary>
Public Class FrmJFDH

    ''' <summary>
    ''' Created in FrmJFDH_Load and shared by the lookup and save handlers, so their queries rely on
    ''' Load having run first.
    ''' </summary>
    Dim db As Database
    Dim dvBZ As DataView
    Dim dvJP As DataView
    Dim dvZT As DataView

    Private Sub tsbCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbCancel.Click
        Me.Close()
    End Sub

    Private Sub FrmJFDH_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        db = New Database
        dvJP = db.Query("Select 编码, 名称, 积分 from JPXX order by 编码")
        dvBZ = db.Query("Select 名称 from ZDXX where 类别 = ?", "备注")
        dvZT = db.Query("Select 名称 from ZDXX where 类别 = ?", "状态")
        cboBZ.DataSource = dvBZ
        cboBZ.DisplayMember = "名称"
        cboZT.DataSource = dvZT
        cboZT.DisplayMember = "名称"
        ' DisplayMember and ValueMember are set before DataSource, so once the prizes are bound,
        ' cboJP.SelectedValue already returns 积分, which cboJP_SelectedIndexChanged copies into
        ' txtFZ.
        cboJP.DisplayMember = "名称"
        cboJP.ValueMember = "积分"
        cboJP.DataSource = dvJP
        cboXFLX.SelectedIndex = 0
        cboDM.SelectedIndex = 0
    End Sub

    ''' <summary>
    ''' Shows the name and points of the member whose card number is entered.
    ''' </summary>
    Private Sub txtHYKH_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtHYKH.TextChanged
        ' Runs on every keystroke, so an incomplete or unknown card number matches no row and
        ' clears both boxes.
        Dim hy As DataView = db.Query("Select 姓名, 会员积分 from HYXX where 会员卡号 = ?", Trim(txtHYKH.Text))
        txtXM.Text = If(hy.Count > 0, hy(0)("姓名"), "")
        txtHYJF.Text = If(hy.Count > 0, hy(0)("会员积分"), "")
    End Sub

    Private Sub cboJP_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboJP.SelectedIndexChanged
        ' Appending "" turns a Nothing SelectedValue, when no prize is selected, into empty text.
        txtFZ.Text = cboJP.SelectedValue & ""
    End Sub

    ''' <summary>
    ''' Records the redemption and takes 分值 × 数量 off the member's points.
    ''' </summary>
    Private Sub tsbSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbSave.Click
        ' The balance is read again from HYXX rather than from txtHYJF, so the check uses the
        ' stored value.
        Dim hy As DataView = db.Query("Select 会员积分 from HYXX where 会员卡号 = ?", Trim(txtHYKH.Text))
        ' Val reads text that is not a number as 0; for example, 分值 "50" and 数量 "3" give 150,
        ' while an empty quantity gives 0.
        Dim points As Integer = Val(txtFZ.Text) * Val(txtSL.Text)
        If hy.Count = 0 Then
            MsgBox("没有这个会员卡号。", MsgBoxStyle.Exclamation)
        ElseIf hy(0)("会员积分") < points Then
            MsgBox("会员积分不足，兑换需要 " & points & " 分。", MsgBoxStyle.Exclamation)
        Else
            ' The subtraction is done in SQL against the stored balance rather than by writing
            ' back a computed total.
            db.Operate("Update HYXX set 会员积分 = 会员积分 - ? where 会员卡号 = ?", points, Trim(txtHYKH.Text))
            db.Operate("Insert into DHJL (会员卡号, 姓名, 消费类型, 消费日期, 奖品, 分值, 数量, 审核日期, 操作员, 备注, 状态, 店面) values (?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?)",
                       Trim(txtHYKH.Text), txtXM.Text, cboXFLX.Text, dtpXFRQ.Value.Date, cboJP.Text, Val(txtFZ.Text), Val(txtSL.Text), dtpSHRQ.Value.Date, txtCZY.Text, cboBZ.Text, cboZT.Text, cboDM.Text)
            ' Shows the new balance without another query, for example 200 read above minus 150
            ' gives 50.
            txtHYJF.Text = hy(0)("会员积分") - points
            MsgBox("兑换成功。", MsgBoxStyle.Information)
        End If
    End Sub

End Class
