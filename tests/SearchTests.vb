''' <summary>
''' Tests of the three search screens FrmDHJL, FrmYYJL and FrmSRCX. Each test seeds its table with
''' rows placed just inside and just outside the search range, then clicks the screen's find button.
''' The dgvInfo column named in each check is compared sorted with Names.
''' </summary>
Public Class SearchTests
    <Fact>
    Public Sub RedemptionRecordsOfTheCardWithinTheDatesAndExcelGetsTheGrid()
        Db.Operate("Delete from DHJL")
        ' H001 has rows on both ends of the range and one the day after it, and H002 has a row
        ' inside it.
        Db.Operate("Insert into DHJL (会员卡号, 姓名, 消费日期, 奖品, 分值, 数量) values ('H001', '张三', '2026-03-01', '雨伞', 200, 1), ('H001', '张三', '2026-03-31', '水杯', 100, 2), " &
                   "('H001', '张三', '2026-04-01', '毛巾', 50, 1), ('H002', '李四', '2026-03-15', '雨伞', 200, 1)")
        Using form = Open(Of FrmDHJL)()
            form.dtpBegin.Value = #3/1/2026#
            form.dtpEnd.Value = #3/31/2026#
            form.txtKH.Text = "H001"
            form.btnFind.PerformClick()
            ' Both ends of the range are expected to count, while the day after it is left out.
            Assert.Equal(Sorted({"水杯", "雨伞"}), Names(form.dgvInfo, "奖品"))
            form.txtKH.Text = ""
            form.btnFind.PerformClick()
            ' With no card typed, every card's rows within the dates are listed, so 雨伞 appears
            ' twice.
            Assert.Equal(Sorted({"水杯", "雨伞", "雨伞"}), Names(form.dgvInfo, "奖品"))

            form.btnExcel.PerformClick()
            Dim cells = ExcelCells()
            Assert.Equal({"会员卡号", "姓名", "消费类型", "消费日期", "奖品", "分值", "数量", "审核日期", "操作员", "备注", "状态", "店面"}, cells(0))
            ' A header row plus the three rows the grid shows, so Excel gets what is currently
            ' listed, not the whole table.
            Assert.Equal(4, cells.Count)
            ' The date cell is turned back into date form because its text depends on the culture.
            ' 消费类型 was never inserted, so it is empty.
            Assert.Equal({"H001", "张三", "", "2026-03-01", "雨伞", "200", "1"}, cells(1).Take(7).Select(Function(c) If(c.Contains("2026"), CDate(c).ToString("yyyy-MM-dd"), c)))
        End Using
    End Sub

    <Fact>
    Public Sub AppointmentRecordsOfTheCardWithinTheDates()
        Db.Operate("Delete from YYJL")
        Db.Operate("Insert into YYJL (会员卡号, 姓名, 预约日期, 项目) values ('H001', '张三', '2026-05-10', '护理'), ('H001', '张三', '2026-05-11', '理发'), ('H002', '李四', '2026-05-10', '按摩')")
        Using form = Open(Of FrmYYJL)()
            form.dtpBegin.Value = #5/10/2026#
            form.dtpEnd.Value = #5/10/2026#
            form.txtKH.Text = "H001"
            form.btnFind.PerformClick()
            Assert.Equal(Sorted({"护理"}), Names(form.dgvInfo, "项目"))
            ' A card of only a space is expected to count as no card.
            form.txtKH.Text = " "
            form.btnFind.PerformClick()
            Assert.Equal(Sorted({"按摩", "护理"}), Names(form.dgvInfo, "项目"))
        End Using
    End Sub

    <Fact>
    Public Sub BirthdaysWithinTheDaysAcrossTheYearsEndOrOnTheTypedDay()
        Dim yearEnd As New Date(Today.Year, 12, 31)
        Db.Operate("Delete from HYXX")
        ' Every birthday falls in 1990, so only month and day can matter. H1 is today, H2 and H3
        ' fall early in January, and H4 was yesterday.
        Db.Operate("Insert into HYXX (会员卡号, 姓名, 生日) values ('H1', '今天', ?), ('H2', '年后', ?), ('H3', '太远', ?), ('H4', '昨天', ?)",
                   New Date(1990, Today.Month, Today.Day), #1/3/1990#, #1/9/1990#, Today.AddDays(-1).AddYears(1990 - Today.Year))
        Using form = Open(Of FrmSRCX)()
            ' Days to year end plus five reaches five days into next January, so H2 on the 3rd is
            ' inside and H3 on the 9th is outside. H4 has already passed this year.
            form.tstDay.Text = (yearEnd - Today).Days + 5
            form.tsbFind.PerformClick()
            Assert.Equal(Sorted({"今天", "年后"}), Names(form.dgvInfo))
            form.tstDay.Text = "abc"
            Assert.Contains("整数", Answer(Sub() form.tsbFind.PerformClick()))
            ' A non-integer day count is refused before any query, so the grid never gets a data
            ' source.
            Assert.Null(form.dgvInfo.DataSource)
            ' A month-day typed here matches only that day's birthday, whatever the day range.
            form.tstSR.Text = "1-9"
            form.tsbSR.PerformClick()
            Assert.Equal(Sorted({"太远"}), Names(form.dgvInfo))
        End Using
    End Sub
End Class
