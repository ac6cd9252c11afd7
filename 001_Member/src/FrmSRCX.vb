''' <summary>
''' Lists members whose birthdays fall within a given number of days.
''' </summary>
Public Class FrmSRCX
    Dim db As Database
    Dim dv As DataView
    Dim keyValue As String

    Private Sub tsbClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Close()
    End Sub

    Private Sub tsbExcel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Database.DcExcel(dgvInfo)
    End Sub
End Class
