' Stand-in for the settlement web service, a billing server that is not rebuilt here. It listens
' on localhost:18080 at the three endpoints lanmezo, zcjm and zcjmzy and answers the six
' operations in the SOAP RPC/literal form the clients send, with a reply made from the request:
' the endpoint, the operation's name and the xml_arg it received. A request it can't read gets a
' SOAP fault.
Imports System.Net

Module SettleService
    ReadOnly Operations As String() = {"toSettleAccounts", "preSettleAccounts", "correctDocument", "undoDocument", "printDocument", "authValidate"}
    ReadOnly Soap As XNamespace = "http://schemas.xmlsoap.org/soap/envelope/"
    ReadOnly Service As XNamespace = "http://webservice.jaltanex.com/"

    Sub Main()
        Dim listener As New HttpListener
        For Each endpoint As String In {"lanmezo", "zcjm", "zcjmzy"}
            listener.Prefixes.Add("http://localhost:18080/" & endpoint & "/")
        Next
        listener.Start()
        Console.WriteLine("listening on http://localhost:18080/")
        Do
            Dim context As HttpListenerContext = listener.GetContext()
            Dim reply As XElement
            Try
                Dim request As XElement = XDocument.Load(context.Request.InputStream).Root.Element(Soap + "Body").Elements().First()
                Dim operation As String = request.Name.LocalName
                If request.Name.Namespace <> Service OrElse Not Operations.Contains(operation) Then Throw New ArgumentException("Unknown operation " & request.Name.ToString())
                reply = New XElement(Service + (operation & "Response"),
                    New XElement("return", context.Request.Url.AbsolutePath.Trim("/"c) & " " & operation & ": " & request.Element("xml_arg").Value))
                context.Response.StatusCode = 200
            Catch ex As Exception
                reply = New XElement(Soap + "Fault", New XElement("faultcode", "soap:Client"), New XElement("faultstring", "Unreadable request: " & ex.Message), New XElement("detail"))
                context.Response.StatusCode = 500
            End Try
            Dim body As Byte() = Text.Encoding.UTF8.GetBytes(New XElement(Soap + "Envelope", New XAttribute(XNamespace.Xmlns + "soap", Soap), New XElement(Soap + "Body", reply)).ToString())
            context.Response.ContentType = "text/xml; charset=utf-8"
            context.Response.OutputStream.Write(body, 0, body.Length)
            context.Response.Close()
        Loop
    End Sub
End Module
