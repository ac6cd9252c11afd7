Public Class StartTests
    <Fact>
    Public Sub OpensTheScreenNamedOnTheCommandLine()
        Dim opened As String = Nothing
        Dim timer As New Timer With {.Interval = 200}
        AddHandler timer.Tick, Sub()
                                   timer.Stop()
                                   opened = Application.OpenForms(0).Name
                                   Application.OpenForms(0).Close()
                               End Sub
        timer.Start()
        Program.Main({"FrmJPSZ"})
        Assert.Equal("FrmJPSZ", opened)
    End Sub
End Class
