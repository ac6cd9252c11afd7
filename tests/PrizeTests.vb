''' <summary>
''' Tests of FrmJPSZ, the JPXX screen. Each test empties JPXX and drives the screen through its tool
''' buttons and the grbInfo entry panel, answering message boxes with Answer. It then checks both
''' the table, read through Prizes in 编码 order, and the dgvInfo grid. Add and edit share btnSave, so
''' the same panel fields carry both.
''' </summary>
Public Class PrizeTests
    Private Shared Function Prizes() As String()
        Return Db.Query("Select 名称 from JPXX order by 编码").Cast(Of DataRowView).Select(Function(r) CStr(r(0))).ToArray()
    End Function

    ''' <summary>
    ''' 积分 and 数量 stay fixed, so only the code and name differ between the cases that use this.
    ''' </summary>
    Private Shared Sub Fill(ByVal form As FrmJPSZ, ByVal code As String, ByVal name As String)
        form.txtBM.Text = code
        form.txtMC.Text = name
        form.cboJF.Text = "200"
        form.txtSL.Text = "10"
    End Sub

    <Fact>
    Public Sub APrizeIsAddedEditedAndDeletedThroughTheScreen()
        Db.Operate("Delete from JPXX")
        Using form = Open(Of FrmJPSZ)()
            form.tsbAdd.PerformClick()
            Assert.True(form.grbInfo.Visible)
            Fill(form, "P01", "保温杯")
            form.btnSave.PerformClick()
            Assert.False(form.grbInfo.Visible)
            Assert.Equal({"保温杯"}, Prizes())
            ' The 积分 typed into the combo box as text is expected to be stored as the number 200.
            Assert.Equal(200, Db.Query("Select 积分 from JPXX")(0)(0))

            form.tsbEdit.PerformClick()
            Assert.Equal("保温杯", form.txtMC.Text)
            form.txtMC.Text = "保温杯大号"
            form.btnSave.PerformClick()
            Assert.Equal({"保温杯大号"}, Prizes())
            ' The grid is expected to show the edited row after saving, without a separate
            ' refresh.
            Assert.Equal(Sorted({"保温杯大号"}), Names(form.dgvInfo, "名称"))

            ' A non-Nothing result proves a confirmation box was shown; answering No must leave
            ' the row in place.
            Assert.NotNull(Answer(Sub() form.tsbDel.PerformClick(), DialogResult.No))
            Assert.Equal({"保温杯大号"}, Prizes())
            Answer(Sub() form.tsbDel.PerformClick(), DialogResult.Yes)
            Assert.Empty(Prizes())
            Assert.Empty(Names(form.dgvInfo, "名称"))
        End Using
    End Sub

    <Fact>
    Public Sub SavingWithoutCodeOrNameSaysSoAndSavesNothing()
        Db.Operate("Delete from JPXX")
        Using form = Open(Of FrmJPSZ)()
            form.tsbAdd.PerformClick()
            Fill(form, "", "保温杯")
            Assert.Contains("不能为空", Answer(Sub() form.btnSave.PerformClick()))
            ' A name made only of a space is expected to count as empty as well.
            Fill(form, "P01", " ")
            Assert.Contains("不能为空", Answer(Sub() form.btnSave.PerformClick()))
            Assert.Empty(Prizes())
            form.btnCancel.PerformClick()
            Assert.False(form.grbInfo.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub FindListsThePrizesWhoseChosenFieldIsLikeTheText()
        Db.Operate("Delete from JPXX")
        ' 名称 containing 杯 matches P01 and P03, while 备注 containing 活动 matches P02 and P03. The two
        ' searches therefore prove the field chosen in cboLX is the one searched.
        Db.Operate("Insert into JPXX (编码, 名称, 备注) values ('P01', '保温杯', '积分兑换'), ('P02', '雨伞', '活动赠送'), ('P03', '水杯', '活动赠送')")
        Using form = Open(Of FrmJPSZ)()
            form.cboLX.Text = "名称"
            form.txtCX.Text = "杯"
            form.tsbFind.PerformClick()
            Assert.Equal(Sorted({"保温杯", "水杯"}), Names(form.dgvInfo, "名称"))
            form.cboLX.Text = "备注"
            form.txtCX.Text = "活动"
            form.tsbFind.PerformClick()
            Assert.Equal(Sorted({"水杯", "雨伞"}), Names(form.dgvInfo, "名称"))
        End Using
    End Sub
End Class
