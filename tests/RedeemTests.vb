''' <summary>
''' Tests of FrmJFDH, the redemption screen. Each test seeds one member with 1000 points and two
''' prizes, then types a card, picks 雨伞 at 200 points and a quantity. Saving is checked against the
''' member's points and the DHJL records.
''' </summary>
Public Class RedeemTests
    ''' <summary>
    ''' The fields are set only after the form is open, so whatever the screen does on typing a card
    ''' or picking a prize has run before the test reads it.
    ''' </summary>
    Private Shared Function OpenForCard(ByVal card As String, ByVal quantity As String) As FrmJFDH
        Db.Operate("Delete from HYXX")
        Db.Operate("Delete from JPXX")
        Db.Operate("Delete from DHJL")
        Db.Operate("Insert into HYXX (会员卡号, 姓名, 会员积分) values ('H001', '张三', 1000)")
        Db.Operate("Insert into JPXX (编码, 名称, 积分) values ('P01', '保温杯', 300), ('P02', '雨伞', 200)")
        Dim form = Open(Of FrmJFDH)()
        form.txtHYKH.Text = card
        form.cboJP.Text = "雨伞"
        form.txtSL.Text = quantity
        Return form
    End Function

    Private Shared Function Points() As Integer
        Return Db.Query("Select 会员积分 from HYXX")(0)(0)
    End Function

    <Fact>
    Public Sub ARedemptionIsRecordedAndItsPointsDeducted()
        Using form = OpenForCard("H001", "2")
            ' Typing the card is expected to fill the name and points, and picking the prize to
            ' fill its value.
            Assert.Equal({"张三", "1000", "200"}, {form.txtXM.Text, form.txtHYJF.Text, form.txtFZ.Text})
            Assert.Contains("成功", Answer(Sub() form.tsbSave.PerformClick()))
            ' 1000 − 200 × 2 = 600, stored and shown alike.
            Assert.Equal(600, Points())
            Assert.Equal("600", form.txtHYJF.Text)
            Dim record = Db.Query("Select 会员卡号, 姓名, 奖品, 分值, 数量, 备注, 状态 from DHJL")
            Assert.Equal(1, record.Count)
            Assert.Equal({"H001", "张三", "雨伞", "200", "2", "积分兑换", "正常"}, record(0).Row.ItemArray.Select(Function(v) CStr(v)))
        End Using
    End Sub

    <Fact>
    Public Sub ARedemptionIsRefusedForAnUnknownCardOrTooFewPoints()
        Using form = OpenForCard("H001", "6")
            ' 6 × 200 = 1200 points exceeds the 1000 held, so the save is refused.
            Assert.Contains("积分不足", Answer(Sub() form.tsbSave.PerformClick()))
            form.txtHYKH.Text = "H999"
            ' An unknown card is expected to clear the name left from H001.
            Assert.Equal("", form.txtXM.Text)
            form.txtSL.Text = "1"
            Assert.Contains("没有这个会员卡号", Answer(Sub() form.tsbSave.PerformClick()))
            ' Neither refusal may touch the member's points or write a record.
            Assert.Equal(1000, Points())
            Assert.Empty(Db.Query("Select * from DHJL").Cast(Of DataRowView))
        End Using
    End Sub
End Class
