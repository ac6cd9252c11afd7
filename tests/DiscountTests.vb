''' <summary>
''' Tests of FrmXMZK. Each test reseeds XMXX with four items in three categories and opens the
''' screen. It opens the category list, ticks two categories and closes the list, then sets a
''' discount and saves. The stored 折扣 values are read back in 编号 order, so each position stands for
''' X1 to X4.
''' </summary>
Public Class DiscountTests
    Private Shared Function OpenWithTwoTicked() As FrmXMZK
        Db.Operate("Delete from XMXX")
        Db.Operate("Insert into XMXX (编号, 名称, 类别, 价格) values ('X1', '洗发', '美发', 30), ('X2', '烫发', '美发', 200), ('X3', '面膜', '美容', 80), ('X4', '足疗', '保健', 120)")
        Dim form = Open(Of FrmXMZK)()
        ' Four rows with 美发 twice give three distinct categories.
        Assert.Equal(3, form.clbLB.Items.Count)
        form.tsbOpen.PerformClick()
        Assert.True(form.clbLB.Visible)
        form.clbLB.SetItemChecked(form.clbLB.Items.IndexOf("美发"), True)
        form.clbLB.SetItemChecked(form.clbLB.Items.IndexOf("美容"), True)
        ' A headless test never moves focus, so the protected OnLostFocus is invoked by
        ' reflection; the list is expected to close on losing focus.
        GetType(Control).GetMethod("OnLostFocus", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(form.clbLB, {EventArgs.Empty})
        Assert.False(form.clbLB.Visible)
        form.tsbLB.PerformClick()
        Return form
    End Function

    Private Shared Function Discounts() As Decimal()
        Return Db.Query("Select 折扣 from XMXX order by 编号").Cast(Of DataRowView).Select(Function(r) CDec(r(0))).ToArray()
    End Function

    <Fact>
    Public Sub TickedCategoriesListTheirItemsAndASetDiscountIsSaved()
        Using form = OpenWithTwoTicked()
            Assert.Equal("美发,美容", form.tbLB.Text)
            Assert.Equal(Sorted({"洗发", "烫发", "面膜"}), Names(form.dgvInfo, "名称"))
            form.txtZK.Text = "0.85"
            form.tsbZK.PerformClick()
            form.tsbSave.PerformClick()
            ' X1 to X3 belong to the ticked 美发 and 美容 and take 0.85, while X4 in 保健 keeps 1. The
            ' progress bar ends at 3, one step per saved item.
            Assert.Equal({0.85D, 0.85D, 0.85D, 1D}, Discounts())
            Assert.Equal(3, form.pgbJD.Value)
        End Using
    End Sub

    <Fact>
    Public Sub AnEmptyOrNonNumericDiscountSaysSoAndStoresNothing()
        Using form = OpenWithTwoTicked()
            For Each discount In {"", "abc"}
                form.txtZK.Text = discount
                Assert.Contains("折扣", Answer(Sub() form.tsbZK.PerformClick()))
                form.tsbSave.PerformClick()
            Next
            ' Both bad entries are refused with a message naming 折扣, and saving after each still
            ' leaves all four discounts at 1.
            Assert.Equal({1D, 1D, 1D, 1D}, Discounts())
        End Using
    End Sub
End Class
