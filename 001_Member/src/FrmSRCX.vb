''' <summary>
''' Lists members whose birthdays fall within a given number of days.
''' </summary>
Public Class FrmSRCX
    Dim db As Database
    Dim dv As DataView
    Dim keyValue As String

    Private Sub tsbClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbClose.Click
        Me.Close()
    End Sub

    Private Sub tsbExcel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbExcel.Click
        Database.DcExcel(dgvInfo)
    End Sub

    Private Sub FrmSRCX_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        db = New Database
    End Sub

    ''' <summary>
    ''' Lists the members whose next birthday is within tstDay days from today, across the year's
    ''' end; birthdays are compared as month * 100 + day.
    ''' </summary>
    Private Sub tsbFind_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbFind.Click
        Dim days As Integer
        dgvInfo.DataSource = Nothing
        If Not Integer.TryParse(tstDay.Text, days) OrElse days < 0 Then
            MsgBox("天数要是一个整数。", MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        Dim until As Date = Today.AddDays(days)
        Dim first As Integer = Today.Month * 100 + Today.Day
        Dim last As Integer = until.Month * 100 + until.Day
        If days >= 365 Then last = first - 1
        dv = db.Query("Select 会员卡号, 姓名, 生日, 会员积分 from HYXX where MONTH(生日) * 100 + DAY(生日) >= ? " & If(first <= last, "and", "or") &
                      " MONTH(生日) * 100 + DAY(生日) <= ? order by MONTH(生日), DAY(生日)", first, last)
        dgvInfo.DataSource = dv
    End Sub

    ''' <summary>
    ''' Lists the members whose birthday is the month and day typed in tstSR, e.g. 12-25.
    ''' </summary>
    Private Sub tsbSR_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbSR.Click
        Dim sr As Date
        If Not Date.TryParse("2000-" & tstSR.Text, sr) Then
            MsgBox("生日请按 月-日 输入，例如 12-25。", MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        dv = db.Query("Select 会员卡号, 姓名, 生日, 会员积分 from HYXX where MONTH(生日) = ? and DAY(生日) = ? order by 姓名", sr.Month, sr.Day)
        dgvInfo.DataSource = dv
    End Sub
End Class
