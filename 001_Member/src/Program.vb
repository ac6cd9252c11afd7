''' <summary>
''' Opens the screen named by the first argument, e.g. Member.exe FrmJPSZ.
''' </summary>
Module Program
    Sub Main(ByVal args() As String)
        Application.Run(CallByName(My.Forms, args(0), CallType.Get))
    End Sub
End Module
