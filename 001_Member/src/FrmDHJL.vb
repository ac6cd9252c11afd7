Public Partial Class FrmDHJL
    ''' <summary>
    ''' Each search form keeps its own Database and DataView rather than sharing one.
    ''' </summary>
    Dim db As Database
    Dim dv As DataView

    Private Sub btnClose_Click(sender As System.Object, e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

End Class
