' Calls a remote SOAP service over HTTP through six operations, each sending one string argument
' and getting back one string. A blocking call goes through Invoke and returns the reply directly.
' An asynchronous call goes through InvokeAsync with a per-operation callback that is created on
' first use; that callback wraps the outcome in the operation's own event-args class and raises
' the matching Completed event. The constructor and the shadowed Url and UseDefaultCredentials
' properties share one flag, so that default credentials switched on automatically for a localhost
' URL are switched off again when the URL moves elsewhere.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace zcjm
    
    ''' <summary>
    ''' Client for the zcjm settlement endpoint and its six operations. Each takes one XML
    ''' string and returns one string, either blocking or through an Async method and its Completed
    ''' event.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="SettleAccountsServiceImplServiceSoapBinding", [Namespace]:="http://webservice.jaltanex.com/")>  _
    Public Class SettleAccountsServiceImplService
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Holds the callback for toSettleAccountsAsync. It stays Nothing until the first
        ''' asynchronous call, which stores it and reuses it for every later call on this instance.
        ''' </summary>
        Private toSettleAccountsOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Holds the callback for correctDocumentAsync, created on its first asynchronous call and
        ''' then reused.
        ''' </summary>
        Private correctDocumentOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Holds the callback for undoDocumentAsync, created on its first asynchronous call and
        ''' then reused.
        ''' </summary>
        Private undoDocumentOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Holds the callback for printDocumentAsync, created on its first asynchronous call and
        ''' then reused.
        ''' </summary>
        Private printDocumentOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Holds the callback for authValidateAsync, created on its first asynchronous call and
        ''' then reused.
        ''' </summary>
        Private authValidateOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Holds the callback for preSettleAccountsAsync, created on its first asynchronous call
        ''' and then reused.
        ''' </summary>
        Private preSettleAccountsOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This flag is False only while default credentials are on because the constructor found a
        ''' local URL. Any write through this class's UseDefaultCredentials, and a non-local
        ''' starting URL, set it to True. Once it is True, the Url setter never changes credentials
        ''' again.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        '''<remarks/>
        Public Sub New()
            MyBase.New
            ' Taken from application settings and routed through this class's Url property, so
            ' the credential rules hold even during construction.
            Me.Url = My.MySettings.Default.MzInterface_zcjm_SettleAccountsServiceImplService
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                Me.UseDefaultCredentials = true
                ' This must come after the line above. Assigning through this class's
                ' UseDefaultCredentials sets the flag to True, so resetting it here marks the
                ' choice as automatic.
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                ' With a non-local starting URL, the flag is set so that later Url changes never
                ' touch UseDefaultCredentials.
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub
        
        ''' <summary>
        ''' Shadows rather than overrides the base property. Code holding the object as a
        ''' SoapHttpClientProtocol or WebClientProtocol reaches the base Url directly and skips the
        ''' credential handling here.
        ''' </summary>
        Public Shadows Property Url() As String
            Get
                Return MyBase.Url
            End Get
            Set
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    ' Written to the base property so the automatic state is kept; this class's
                    ' setter would mark it as chosen by the caller.
                    MyBase.UseDefaultCredentials = false
                End If
                ' The URL is stored whether or not credentials were changed above.
                MyBase.Url = value
            End Set
        End Property
        
        ''' <summary>
        ''' Like Url, this is reached only through a reference typed as this class. Any assignment,
        ''' even of False, marks the setting as chosen by the caller.
        ''' </summary>
        Public Shadows Property UseDefaultCredentials() As Boolean
            Get
                Return MyBase.UseDefaultCredentials
            End Get
            Set
                MyBase.UseDefaultCredentials = value
                ' Set after the base write, so a later Url change leaves the caller's value alone.
                Me.useDefaultCredentialsSetExplicitly = true
            End Set
        End Property
        
        '''<remarks/>
        Public Event toSettleAccountsCompleted As toSettleAccountsCompletedEventHandler
        
        '''<remarks/>
        Public Event correctDocumentCompleted As correctDocumentCompletedEventHandler
        
        '''<remarks/>
        Public Event undoDocumentCompleted As undoDocumentCompletedEventHandler
        
        '''<remarks/>
        Public Event printDocumentCompleted As printDocumentCompletedEventHandler
        
        '''<remarks/>
        Public Event authValidateCompleted As authValidateCompletedEventHandler
        
        '''<remarks/>
        Public Event preSettleAccountsCompleted As preSettleAccountsCompletedEventHandler
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://webservice.jaltanex.com/", ResponseNamespace:="http://webservice.jaltanex.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal)>  _
        Public Function toSettleAccounts(ByVal xml_arg As String) As <System.Xml.Serialization.XmlElementAttribute("return")> String
            ' Invoke sends the named operation with a one-element argument array and returns the
            ' reply parts. Element 0 is the single string return value, and CType yields Nothing
            ' if that part is null. A SOAP fault or transport error surfaces as an exception from
            ' Invoke.
            Dim results() As Object = Me.Invoke("toSettleAccounts", New Object() {xml_arg})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub toSettleAccountsAsync(ByVal xml_arg As String)
            ' Starts the call with a Nothing user state, so the Completed event carries no caller
            ' token for telling calls apart.
            Me.toSettleAccountsAsync(xml_arg, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub toSettleAccountsAsync(ByVal xml_arg As String, ByVal userState As Object)
            ' Created lazily so that the one delegate serves every call. Completion for all
            ' toSettleAccounts calls is routed to OntoSettleAccountsOperationCompleted.
            If (Me.toSettleAccountsOperationCompleted Is Nothing) Then
                Me.toSettleAccountsOperationCompleted = AddressOf Me.OntoSettleAccountsOperationCompleted
            End If
            ' The base class runs the request in the background and later posts the callback with
            ' the userState given here. That same object comes back in the event args and
            ' identifies this call to CancelAsync.
            Me.InvokeAsync("toSettleAccounts", New Object() {xml_arg}, Me.toSettleAccountsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Receives an InvokeCompletedEventArgs from the base class. If nothing is subscribed to
        ''' toSettleAccountsCompleted, the outcome, including any error, is dropped silently.
        ''' </summary>
        Private Sub OntoSettleAccountsOperationCompleted(ByVal arg As Object)
            ' toSettleAccountsCompletedEvent is the backing delegate that Visual Basic creates for
            ' the event, and it is Nothing when there are no handlers.
            If (Not (Me.toSettleAccountsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error and Cancelled are all passed on as they are. The args class
                ' decides when reading Result must throw.
                RaiseEvent toSettleAccountsCompleted(Me, New toSettleAccountsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://webservice.jaltanex.com/", ResponseNamespace:="http://webservice.jaltanex.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal)>  _
        Public Function correctDocument(ByVal xml_arg As String) As <System.Xml.Serialization.XmlElementAttribute("return")> String
            ' Works the same way as toSettleAccounts, but sends the operation name
            ' correctDocument. The reply is the first and only returned part.
            Dim results() As Object = Me.Invoke("correctDocument", New Object() {xml_arg})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub correctDocumentAsync(ByVal xml_arg As String)
            ' Delegates to the two-argument overload with no user state.
            Me.correctDocumentAsync(xml_arg, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub correctDocumentAsync(ByVal xml_arg As String, ByVal userState As Object)
            ' The callback is made once per instance and then shared by all correctDocument calls.
            If (Me.correctDocumentOperationCompleted Is Nothing) Then
                Me.correctDocumentOperationCompleted = AddressOf Me.OncorrectDocumentOperationCompleted
            End If
            ' The argument array must hold exactly the single string this operation takes,
            ' matching the blocking call.
            Me.InvokeAsync("correctDocument", New Object() {xml_arg}, Me.correctDocumentOperationCompleted, userState)
        End Sub
        
        Private Sub OncorrectDocumentOperationCompleted(ByVal arg As Object)
            ' Checks for subscribers first so that no event-args object is built when nobody
            ' listens.
            If (Not (Me.correctDocumentCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Repackages the generic completion data into correctDocumentCompletedEventArgs,
                ' whose Result is typed as String.
                RaiseEvent correctDocumentCompleted(Me, New correctDocumentCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://webservice.jaltanex.com/", ResponseNamespace:="http://webservice.jaltanex.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal)>  _
        Public Function undoDocument(ByVal xml_arg As String) As <System.Xml.Serialization.XmlElementAttribute("return")> String
            ' Blocking undoDocument call. The thread waits until the reply or an exception comes
            ' back.
            Dim results() As Object = Me.Invoke("undoDocument", New Object() {xml_arg})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub undoDocumentAsync(ByVal xml_arg As String)
            ' Delegates to the two-argument overload with no user state.
            Me.undoDocumentAsync(xml_arg, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub undoDocumentAsync(ByVal xml_arg As String, ByVal userState As Object)
            ' The callback is made on first use and reused afterward.
            If (Me.undoDocumentOperationCompleted Is Nothing) Then
                Me.undoDocumentOperationCompleted = AddressOf Me.OnundoDocumentOperationCompleted
            End If
            ' Starts undoDocument in the background. Completion arrives through
            ' OnundoDocumentOperationCompleted.
            Me.InvokeAsync("undoDocument", New Object() {xml_arg}, Me.undoDocumentOperationCompleted, userState)
        End Sub
        
        Private Sub OnundoDocumentOperationCompleted(ByVal arg As Object)
            ' Checks the event's backing delegate, so an operation with no handlers ends without
            ' any notification.
            If (Not (Me.undoDocumentCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The args wrap the results array and the completion state, and the error check is
                ' left to the Result property.
                RaiseEvent undoDocumentCompleted(Me, New undoDocumentCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://webservice.jaltanex.com/", ResponseNamespace:="http://webservice.jaltanex.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal)>  _
        Public Function printDocument(ByVal xml_arg As String) As <System.Xml.Serialization.XmlElementAttribute("return")> String
            ' Blocking printDocument call with the same single-string request and reply shape as
            ' the other operations.
            Dim results() As Object = Me.Invoke("printDocument", New Object() {xml_arg})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub printDocumentAsync(ByVal xml_arg As String)
            ' Delegates to the two-argument overload with no user state.
            Me.printDocumentAsync(xml_arg, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub printDocumentAsync(ByVal xml_arg As String, ByVal userState As Object)
            ' The callback is made on first use and reused afterward.
            If (Me.printDocumentOperationCompleted Is Nothing) Then
                Me.printDocumentOperationCompleted = AddressOf Me.OnprintDocumentOperationCompleted
            End If
            ' Starts printDocument in the background with the caller's token.
            Me.InvokeAsync("printDocument", New Object() {xml_arg}, Me.printDocumentOperationCompleted, userState)
        End Sub
        
        Private Sub OnprintDocumentOperationCompleted(ByVal arg As Object)
            ' Checks for handlers before casting and raising the event.
            If (Not (Me.printDocumentCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises printDocumentCompleted with this client as the sender.
                RaiseEvent printDocumentCompleted(Me, New printDocumentCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://webservice.jaltanex.com/", ResponseNamespace:="http://webservice.jaltanex.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal)>  _
        Public Function authValidate(ByVal xml_arg As String) As <System.Xml.Serialization.XmlElementAttribute("return")> String
            ' Blocking authValidate call. The string argument is sent as is, and the reply string
            ' is returned unparsed.
            Dim results() As Object = Me.Invoke("authValidate", New Object() {xml_arg})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub authValidateAsync(ByVal xml_arg As String)
            ' Delegates to the two-argument overload with no user state.
            Me.authValidateAsync(xml_arg, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub authValidateAsync(ByVal xml_arg As String, ByVal userState As Object)
            ' The callback is made on first use and reused afterward.
            If (Me.authValidateOperationCompleted Is Nothing) Then
                Me.authValidateOperationCompleted = AddressOf Me.OnauthValidateOperationCompleted
            End If
            ' Starts authValidate in the background. Completion is reported through
            ' authValidateCompleted.
            Me.InvokeAsync("authValidate", New Object() {xml_arg}, Me.authValidateOperationCompleted, userState)
        End Sub
        
        Private Sub OnauthValidateOperationCompleted(ByVal arg As Object)
            ' Checks for handlers before casting and raising the event.
            If (Not (Me.authValidateCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Builds authValidateCompletedEventArgs from the base completion data.
                RaiseEvent authValidateCompleted(Me, New authValidateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://webservice.jaltanex.com/", ResponseNamespace:="http://webservice.jaltanex.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal)>  _
        Public Function preSettleAccounts(ByVal xml_arg As String) As <System.Xml.Serialization.XmlElementAttribute("return")> String
            ' Blocking preSettleAccounts call with a single string in and a single string out.
            Dim results() As Object = Me.Invoke("preSettleAccounts", New Object() {xml_arg})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub preSettleAccountsAsync(ByVal xml_arg As String)
            ' Delegates to the two-argument overload with no user state.
            Me.preSettleAccountsAsync(xml_arg, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub preSettleAccountsAsync(ByVal xml_arg As String, ByVal userState As Object)
            ' The callback is made on first use and reused afterward.
            If (Me.preSettleAccountsOperationCompleted Is Nothing) Then
                Me.preSettleAccountsOperationCompleted = AddressOf Me.OnpreSettleAccountsOperationCompleted
            End If
            ' Starts preSettleAccounts in the background with the caller's token.
            Me.InvokeAsync("preSettleAccounts", New Object() {xml_arg}, Me.preSettleAccountsOperationCompleted, userState)
        End Sub
        
        Private Sub OnpreSettleAccountsOperationCompleted(ByVal arg As Object)
            ' Checks for handlers before casting and raising the event.
            If (Not (Me.preSettleAccountsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises preSettleAccountsCompleted with the results and completion state.
                RaiseEvent preSettleAccountsCompleted(Me, New preSettleAccountsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            ' Passes the token to the base class, which cancels the pending call started with that
            ' same userState. Its Completed event then reports Cancelled, and reading Result
            ' throws.
            MyBase.CancelAsync(userState)
        End Sub
        
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                ' A missing URL counts as not local, so the constructor and the Url setter leave
                ' credentials untouched.
                Return false
            End If
            ' Parsing needs an absolute URI; a relative or malformed string makes the constructor
            ' throw UriFormatException.
            Dim wsUri As System.Uri = New System.Uri(url)
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                Return true
            End If
            Return false
        End Function
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub authValidateCompletedEventHandler(ByVal sender As Object, ByVal e As authValidateCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub correctDocumentCompletedEventHandler(ByVal sender As Object, ByVal e As correctDocumentCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub preSettleAccountsCompletedEventHandler(ByVal sender As Object, ByVal e As preSettleAccountsCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub printDocumentCompletedEventHandler(ByVal sender As Object, ByVal e As printDocumentCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub toSettleAccountsCompletedEventHandler(ByVal sender As Object, ByVal e As toSettleAccountsCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub undoDocumentCompletedEventHandler(ByVal sender As Object, ByVal e As undoDocumentCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class toSettleAccountsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the reply parts from the base completion args. Element 0 is the operation's string
        ''' result.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend, so only code in this assembly, such as the client's completion callback, can
        ''' create these args.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' RaiseExceptionIfNecessary throws if the call failed or was cancelled. A failure
                ' comes back as a TargetInvocationException wrapping Error, and a cancellation as
                ' an InvalidOperationException, so results are read only after success.
                Me.RaiseExceptionIfNecessary
                ' The single returned part is cast to String and may be Nothing if the service
                ' sent no value.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class correctDocumentCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the reply parts for correctDocument. Element 0 is the string result.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Stores the reply parts so that Result can read them later.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' Throws for a failed or cancelled call before the results array is read.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class undoDocumentCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the reply parts for undoDocument. Element 0 is the string result.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Stores the reply parts so that Result can read them later.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' Throws for a failed or cancelled call, so callers check Error or Cancelled first
                ' or handle the exception.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class printDocumentCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the reply parts for printDocument. Element 0 is the string result.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Stores the reply parts so that Result can read them later.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' Throws for a failed or cancelled call before the results array is read.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class authValidateCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the reply parts for authValidate. Element 0 is the string result.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Stores the reply parts so that Result can read them later.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' Throws for a failed or cancelled call before the results array is read.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class preSettleAccountsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the reply parts for preSettleAccounts. Element 0 is the string result.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Stores the reply parts so that Result can read them later.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' Throws for a failed or cancelled call before the results array is read.
                Me.RaiseExceptionIfNecessary
                ' Returns the first reply part as a String, or Nothing when the service returned
                ' no value.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
End Namespace
