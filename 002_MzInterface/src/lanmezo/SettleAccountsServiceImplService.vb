Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace lanmezo
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="SettleAccountsServiceImplServiceSoapBinding", [Namespace]:="http://webservice.jaltanex.com/")>  _
    Partial Public Class SettleAccountsServiceImplService
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' The endpoint address is read from application settings.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.Url = My.MySettings.Default.MzInterface_lanmezo_SettleAccountsServiceImplService
            ' For a localhost URL on port 1024 or above, default credentials are switched on but
            ' recorded as not explicit. A later change to a remote URL can then switch them off
            ' again.
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                Me.UseDefaultCredentials = true
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub
        
        Public Shadows Property Url() As String
            Get
                Return MyBase.Url
            End Get
            Set
                ' Credentials are dropped only when moving from a local URL to a non-local one and
                ' the caller never set them. A choice made by the caller survives any URL change.
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    MyBase.UseDefaultCredentials = false
                End If
                MyBase.Url = value
            End Set
        End Property
        
        Public Shadows Property UseDefaultCredentials() As Boolean
            Get
                Return MyBase.UseDefaultCredentials
            End Get
            Set
                ' Records the value as the caller's choice, so the Url setter no longer overrides
                ' it.
                MyBase.UseDefaultCredentials = value
                Me.useDefaultCredentialsSetExplicitly = true
            End Set
        End Property
        
        ''' <summary>
        ''' RPC style with literal use and an empty SOAP action. Every operation takes one XML
        ''' string and returns one string.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://webservice.jaltanex.com/", ResponseNamespace:="http://webservice.jaltanex.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal)>  _
        Public Function toSettleAccounts(ByVal xml_arg As String) As <System.Xml.Serialization.XmlElementAttribute("return")> String
            ' Blocks until the service replies. The single return element arrives as a string in
            ' results(0), and a SOAP fault is thrown as a SoapException.
            Dim results() As Object = Me.Invoke("toSettleAccounts", New Object() {xml_arg})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub toSettleAccountsAsync(ByVal xml_arg As String)
            Me.toSettleAccountsAsync(xml_arg, Nothing)
        End Sub
        
        Public Overloads Sub toSettleAccountsAsync(ByVal xml_arg As String, ByVal userState As Object)
            ' The delegate is built once and reused for every later async call of this operation.
            If (Me.toSettleAccountsOperationCompleted Is Nothing) Then
                Me.toSettleAccountsOperationCompleted = AddressOf Me.OntoSettleAccountsOperationCompleted
            End If
            ' Returns at once. The reply arrives through toSettleAccountsCompleted.
            Me.InvokeAsync("toSettleAccounts", New Object() {xml_arg}, Me.toSettleAccountsOperationCompleted, userState)
        End Sub
        
        Private Sub OntoSettleAccountsOperationCompleted(ByVal arg As Object)
            ' With no subscriber the completion, including any error, is dropped.
            If (Not (Me.toSettleAccountsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Errors and cancellation travel in the event args. Reading Result in those cases
                ' throws.
                RaiseEvent toSettleAccountsCompleted(Me, New toSettleAccountsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://webservice.jaltanex.com/", ResponseNamespace:="http://webservice.jaltanex.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal)>  _
        Public Function correctDocument(ByVal xml_arg As String) As <System.Xml.Serialization.XmlElementAttribute("return")> String
            ' Same shape as toSettleAccounts: synchronous, one XML string in, one string out.
            Dim results() As Object = Me.Invoke("correctDocument", New Object() {xml_arg})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub correctDocumentAsync(ByVal xml_arg As String)
            Me.correctDocumentAsync(xml_arg, Nothing)
        End Sub
        
        Public Overloads Sub correctDocumentAsync(ByVal xml_arg As String, ByVal userState As Object)
            If (Me.correctDocumentOperationCompleted Is Nothing) Then
                Me.correctDocumentOperationCompleted = AddressOf Me.OncorrectDocumentOperationCompleted
            End If
            Me.InvokeAsync("correctDocument", New Object() {xml_arg}, Me.correctDocumentOperationCompleted, userState)
        End Sub
        
        Private Sub OncorrectDocumentOperationCompleted(ByVal arg As Object)
            If (Not (Me.correctDocumentCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent correctDocumentCompleted(Me, New correctDocumentCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://webservice.jaltanex.com/", ResponseNamespace:="http://webservice.jaltanex.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal)>  _
        Public Function undoDocument(ByVal xml_arg As String) As <System.Xml.Serialization.XmlElementAttribute("return")> String
            ' Same shape as toSettleAccounts: synchronous, one XML string in, one string out.
            Dim results() As Object = Me.Invoke("undoDocument", New Object() {xml_arg})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub undoDocumentAsync(ByVal xml_arg As String)
            Me.undoDocumentAsync(xml_arg, Nothing)
        End Sub
        
        Public Overloads Sub undoDocumentAsync(ByVal xml_arg As String, ByVal userState As Object)
            If (Me.undoDocumentOperationCompleted Is Nothing) Then
                Me.undoDocumentOperationCompleted = AddressOf Me.OnundoDocumentOperationCompleted
            End If
            Me.InvokeAsync("undoDocument", New Object() {xml_arg}, Me.undoDocumentOperationCompleted, userState)
        End Sub
        
        Private Sub OnundoDocumentOperationCompleted(ByVal arg As Object)
            If (Not (Me.undoDocumentCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent undoDocumentCompleted(Me, New undoDocumentCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://webservice.jaltanex.com/", ResponseNamespace:="http://webservice.jaltanex.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal)>  _
        Public Function printDocument(ByVal xml_arg As String) As <System.Xml.Serialization.XmlElementAttribute("return")> String
            ' Same shape as toSettleAccounts: synchronous, one XML string in, one string out.
            Dim results() As Object = Me.Invoke("printDocument", New Object() {xml_arg})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub printDocumentAsync(ByVal xml_arg As String)
            Me.printDocumentAsync(xml_arg, Nothing)
        End Sub
        
        Public Overloads Sub printDocumentAsync(ByVal xml_arg As String, ByVal userState As Object)
            If (Me.printDocumentOperationCompleted Is Nothing) Then
                Me.printDocumentOperationCompleted = AddressOf Me.OnprintDocumentOperationCompleted
            End If
            Me.InvokeAsync("printDocument", New Object() {xml_arg}, Me.printDocumentOperationCompleted, userState)
        End Sub
        
        Private Sub OnprintDocumentOperationCompleted(ByVal arg As Object)
            If (Not (Me.printDocumentCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent printDocumentCompleted(Me, New printDocumentCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://webservice.jaltanex.com/", ResponseNamespace:="http://webservice.jaltanex.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal)>  _
        Public Function authValidate(ByVal xml_arg As String) As <System.Xml.Serialization.XmlElementAttribute("return")> String
            ' Same shape as toSettleAccounts: synchronous, one XML string in, one string out.
            Dim results() As Object = Me.Invoke("authValidate", New Object() {xml_arg})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub authValidateAsync(ByVal xml_arg As String)
            Me.authValidateAsync(xml_arg, Nothing)
        End Sub
        
        Public Overloads Sub authValidateAsync(ByVal xml_arg As String, ByVal userState As Object)
            If (Me.authValidateOperationCompleted Is Nothing) Then
                Me.authValidateOperationCompleted = AddressOf Me.OnauthValidateOperationCompleted
            End If
            Me.InvokeAsync("authValidate", New Object() {xml_arg}, Me.authValidateOperationCompleted, userState)
        End Sub
        
        Private Sub OnauthValidateOperationCompleted(ByVal arg As Object)
            If (Not (Me.authValidateCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent authValidateCompleted(Me, New authValidateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://webservice.jaltanex.com/", ResponseNamespace:="http://webservice.jaltanex.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal)>  _
        Public Function preSettleAccounts(ByVal xml_arg As String) As <System.Xml.Serialization.XmlElementAttribute("return")> String
            ' Same shape as toSettleAccounts: synchronous, one XML string in, one string out.
            Dim results() As Object = Me.Invoke("preSettleAccounts", New Object() {xml_arg})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub preSettleAccountsAsync(ByVal xml_arg As String)
            Me.preSettleAccountsAsync(xml_arg, Nothing)
        End Sub
        
        Public Overloads Sub preSettleAccountsAsync(ByVal xml_arg As String, ByVal userState As Object)
            If (Me.preSettleAccountsOperationCompleted Is Nothing) Then
                Me.preSettleAccountsOperationCompleted = AddressOf Me.OnpreSettleAccountsOperationCompleted
            End If
            Me.InvokeAsync("preSettleAccounts", New Object() {xml_arg}, Me.preSettleAccountsOperationCompleted, userState)
        End Sub
        
        Private Sub OnpreSettleAccountsOperationCompleted(ByVal arg As Object)
            If (Not (Me.preSettleAccountsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent preSettleAccountsCompleted(Me, New preSettleAccountsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' userState selects which pending call to cancel. Its completion handler then sees
        ''' Cancelled set.
        ''' </summary>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            MyBase.CancelAsync(userState)
        End Sub
        
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            ' A null or empty URL counts as not local.
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                Return false
            End If
            ' A relative or malformed URL throws UriFormatException here, so the constructor or
            ' Url setter fails too.
            Dim wsUri As System.Uri = New System.Uri(url)
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                Return true
            End If
            Return false
        End Function
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class toSettleAccountsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Keeps the raw result array from the call. It is read only through Result.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                ' Throws when the call failed or was cancelled, so check Error and Cancelled
                ' before reading.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
End Namespace
