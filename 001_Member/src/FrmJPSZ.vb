Imports CSkin

''' <summary>
''' Maintains redeemable gift items; controls are declared in the Designer partial.
''' </summary>
Public Class FrmJPSZ
    Dim db As Database
    Dim dv As DataView
    Dim dt As DataTable
    Dim flag As Boolean
    Dim keyValue As String

    Private Sub tsbClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Close()
    End Sub
End Class
