Public Partial Class FrmDHJL
    ''' <summary>
    ''' Each search form keeps its own Database and DataView rather than sharing one.
    ''' </summary>
    Dim db As Database
    Dim dv As DataView

    Private Sub btnClose_Click(sender As System.Object, e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub FrmDHJL_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        db = New Database
        dtpBegin.Value = Today.AddDays(1 - Today.Day)
    End Sub

    ''' <summary>
    ''' Lists the records of the card in txtKH, or of every card when it is empty, from dtpBegin to
    ''' dtpEnd inclusive.
    ''' </summary>
    Private Sub btnFind_Click(sender As System.Object, e As System.EventArgs) Handles btnFind.Click
        dv = db.Query("Select 会员卡号, 姓名, 消费类型, 消费日期, 奖品, 分值, 数量, 审核日期, 操作员, 备注, 状态, 店面 from DHJL where (? = '' or 会员卡号 = ?) and 消费日期 between ? and ? order by 消费日期",
                      Trim(txtKH.Text), Trim(txtKH.Text), dtpBegin.Value.Date, dtpEnd.Value.Date)
        dgvInfo.DataSource = dv
    End Sub

    Private Sub btnExcel_Click(sender As System.Object, e As System.EventArgs) Handles btnExcel.Click
        Database.DcExcel(dgvInfo)
    End Sub

End Class
