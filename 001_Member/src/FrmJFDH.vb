Imports CSkin
''' <summary>
''' Controls used here are declared in the Designer partial class.
''' </summary>
Public Class FrmJFDH

    Dim db As Database
    Dim dvBZ As DataView
    Dim dvJP As DataView
    Dim dvZT As DataView

    Private Sub tsbCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Close()
    End Sub

End Class
