''' <summary>
''' Tests of FrmPrintMZTC. Slip seeds mz_mztc with two visits, sets the shared visit number,
''' facility code and title it reads, and opens the form. It then collects what the report viewer
''' shows, keyed by text box name.
''' </summary>
Public Class SlipTests
    Private Shared Function Slip(ByVal visit As String) As Dictionary(Of String, String)
        Db.Operate("Delete from mz_mztc")
        ' MZ1 has zt 0 and full amounts, while MZ2 has zt 1; MZ9 used below has no row at all.
        Db.Operate("Insert into mz_mztc (lsh, zt, xm, sfzh, grbh, jzrq, bnbx, fdx, bcfy, tcw, ylzf, tcje, ybx, ybzlf, zlfbx, zfy, tcbx, zfze) values " &
                   "('MZ1', '0', '张三', '110101199001011234', 'G1', '2026-12-01', 1200.5, 3000, 356.8, 20, 15.5, 321.3, 200.1, 10, 8, 5, 250.2, 106.6), " &
                   "('MZ2', '1', '李四', '', '', NULL, 1, 2, 3, 4, 5, 6, 7, 8, 9, 10, 11, 12)")
        Database.strZYH = visit
        FrmMZTC.strYLJGBM = "H0001"
        FrmMZTC.strBT = "门诊统筹结算单"
        Using form = Open(Of FrmPrintMZTC)()
            ' The report viewer shows each text box as a control named after it, so the dictionary
            ' maps box names to their shown text.
            Return form.ReportViewer1.Controls.Cast(Of Control).ToDictionary(Function(c) c.Name, Function(c) c.Text)
        End Using
    End Function

    <Fact>
    Public Sub ARowWithZt0FillsTheEighteenParameters()
        Dim shown = Slip("MZ1")
        ' Amounts are expected with two decimals, e.g. 1200.5 shows as 1200.50. yljgbh takes the
        ' facility code and yljgmc the title.
        Assert.Equal({"H0001", "门诊统筹结算单", "张三", "110101199001011234", "G1", "1200.50", "3000.00", "356.80", "20.00", "15.50", "321.30", "200.10", "10.00", "8.00", "5.00", "250.20", "106.60"},
                     {"yljgbh", "yljgmc", "xm", "sfzh", "grbh", "bnje", "bcfd", "bcfy", "tcw", "ylzf", "tcje", "ybx", "ybzlf", "zlfbx", "zfy", "tcbx", "zfze"}.Select(Function(n) shown(n)))
        ' The date is compared as a date because its text form depends on the culture.
        Assert.Equal(#12/1/2026#, CDate(shown("jzrq")))
        ' lbl_xm holds fixed report text, so it shows even when no parameter is set.
        Assert.Equal("姓名", shown("lbl_xm"))
    End Sub

    <Fact>
    Public Sub AVisitWithoutSuchARowSetsNoParameterAndStillShowsTheSlip()
        For Each visit In {"MZ2", "MZ9"}
            Dim shown = Slip(visit)
            Assert.Equal("", shown("xm"))
            Assert.Equal("", shown("yljgmc"))
            Assert.Equal("姓名", shown("lbl_xm"))
        Next
    End Sub
End Class
