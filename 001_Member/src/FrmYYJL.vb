Public Partial Class FrmYYJL
    ''' <summary>
    ''' Like FrmDHJL, this form holds its own Database and DataView fields.
    ''' </summary>
    Dim db As Database
    Dim dv As DataView

    Private Sub btnClose_Click(sender As System.Object, e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub FrmYYJL_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        db = New Database
        dtpBegin.Value = Today.AddDays(1 - Today.Day)
    End Sub

    ''' <summary>
    ''' Lists the records of the card in txtKH, or of every card when it is empty, from dtpBegin to
    ''' dtpEnd inclusive.
    ''' </summary>
    Private Sub btnFind_Click(sender As System.Object, e As System.EventArgs) Handles btnFind.Click
        dv = db.Query("Select 会员卡号, 姓名, 预约日期, 项目, 备注 from YYJL where (? = '' or 会员卡号 = ?) and 预约日期 between ? and ? order by 预约日期",
                      Trim(txtKH.Text), Trim(txtKH.Text), dtpBegin.Value.Date, dtpEnd.Value.Date)
        dgvInfo.DataSource = dv
    End Sub

    Private Sub btnExcel_Click(sender As System.Object, e As System.EventArgs) Handles btnExcel.Click
        Database.DcExcel(dgvInfo)
    End Sub
End Class
