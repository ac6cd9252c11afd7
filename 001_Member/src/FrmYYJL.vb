Public Partial Class FrmYYJL
    ''' <summary>
    ''' Like FrmDHJL, this form holds its own Database and DataView fields.
    ''' </summary>
    Dim db As Database
    Dim dv As DataView

    Private Sub btnClose_Click(sender As System.Object, e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub
End Class
