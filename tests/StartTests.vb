''' <summary>
''' Checks that Main opens the form named on the command line.
''' </summary>
Public Class StartTests
    <Fact>
    Public Sub OpensTheScreenNamedOnTheCommandLine()
        Dim opened As String = Nothing
        ' Main blocks in Application.Run, so the timer records the name of the last open form and
        ' closes it, which lets Main return.
        Dim timer As New Timer With {.Interval = 200}
        AddHandler timer.Tick, Sub()
                                   timer.Stop()
                                   Dim shown = Application.OpenForms.Cast(Of Form).Last()
                                   opened = shown.Name
                                   shown.Close()
                               End Sub
        timer.Start()
        Program.Main({"FrmJPSZ"})
        Assert.Equal("FrmJPSZ", opened)
    End Sub
End Class
