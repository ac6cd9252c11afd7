Imports System.Web.Services.Protocols

Public Class SettleTests
    <Fact>
    Public Sub EachClientCallsItsEndpointAndGetsTheReply()
        ' Each reply starts with the path the service was reached on, so this shows each client
        ' posts to its own endpoint.
        Assert.Equal("lanmezo toSettleAccounts: <a>1</a>", New lanmezo.SettleAccountsServiceImplService().toSettleAccounts("<a>1</a>"))
        Assert.Equal("zcjm preSettleAccounts: <b/>", New zcjm.SettleAccountsServiceImplService().preSettleAccounts("<b/>"))
        Assert.Equal("zcjmzy undoDocument: 单据", New zcjmzy.SettleAccountsServiceImplService().undoDocument("单据"))
    End Sub

    <Fact>
    Public Sub AnAsyncCallDeliversItsReplyThroughItsCompletedEvent()
        Dim client As New zcjmzy.SettleAccountsServiceImplService
        Dim reply As zcjmzy.printDocumentCompletedEventArgs = Nothing
        AddHandler client.printDocumentCompleted, Sub(sender, e) reply = e
        ' The completed event is delivered through the message loop, so the test pumps messages
        ' until it arrives or ten seconds pass.
        client.printDocumentAsync("<p/>", "state")
        Dim deadline = Now.AddSeconds(10)
        While reply Is Nothing AndAlso Now < deadline
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        End While
        Assert.Equal("zcjmzy printDocument: <p/>", reply.Result)
        Assert.Equal("state", reply.UserState)
    End Sub

    <Fact>
    Public Sub AFaultArrivesAsASoapException()
        ' The settlement service answers a request it cannot read with a SOAP fault, and the
        ' client is expected to raise it as SoapException carrying the fault text.
        Dim ex = Assert.Throws(Of SoapException)(Sub() Call New lanmezo.SettleAccountsServiceImplService().authValidate(Nothing))
        Assert.Contains("Unreadable request", ex.Message)
    End Sub

    <Fact>
    Public Sub MovingToARemoteEndpointDropsDefaultCredentialsUnlessTheCallerSetThem()
        Dim automatic As New zcjm.SettleAccountsServiceImplService
        ' A new client starts with default credentials, and pointing it at another host clears
        ' them.
        Assert.True(automatic.UseDefaultCredentials)
        automatic.Url = "http://settle.example/zcjm"
        Assert.False(automatic.UseDefaultCredentials)

        Dim chosen As New lanmezo.SettleAccountsServiceImplService
        ' Setting the value explicitly makes the later Url change keep it.
        chosen.UseDefaultCredentials = True
        chosen.Url = "http://settle.example/lanmezo"
        Assert.True(chosen.UseDefaultCredentials)
    End Sub
End Class
