' Wraps six remote SOAP operations, each sending one XML text argument and returning one string,
' in a SoapHttpClientProtocol subclass whose endpoint comes from the setting
' MzInterface_zcjmzy_SettleAccountsServiceImplService. Blocking calls go through the inherited
' Invoke and return the first reply value. Async calls go through InvokeAsync with a per-operation
' callback, built on first use, that copies the outcome into a typed args object and raises the
' matching Completed event. A private flag records whether UseDefaultCredentials was chosen
' deliberately. The constructor and the shadowed Url setter use it to turn the current user's
' default credentials on for a localhost endpoint on port 1024 or above, and off again when Url
' moves away from such an endpoint.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace zcjmzy
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="SettleAccountsServiceImplServiceSoapBinding", [Namespace]:="http://webservice.jaltanex.com/")>  _
    Partial Public Class SettleAccountsServiceImplService
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Each of these six fields holds the completion delegate of one operation and stays
        ''' Nothing until that operation's first Async call.
        ''' </summary>
        Private toSettleAccountsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private correctDocumentOperationCompleted As System.Threading.SendOrPostCallback
        
        Private undoDocumentOperationCompleted As System.Threading.SendOrPostCallback
        
        Private printDocumentOperationCompleted As System.Threading.SendOrPostCallback
        
        Private authValidateOperationCompleted As System.Threading.SendOrPostCallback
        
        Private preSettleAccountsOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' True once the credential choice counts as deliberate, either because a caller set
        ''' UseDefaultCredentials through this type or because the constructor found a non-local
        ''' endpoint. Only while it is False does a move away from a local Url turn default
        ''' credentials off.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        '''<remarks/>
        Public Sub New()
            MyBase.New
            ' Goes through the shadowed Url setter, whose credential reset needs a previously
            ' local endpoint, so here it just stores the configured value. A later change to the
            ' setting doesn't affect an instance that already exists.
            Me.Url = Global.MzInterface.My.MySettings.Default.MzInterface_zcjmzy_SettleAccountsServiceImplService
            ' Example: a localhost endpoint on port 8080 makes the check True and default
            ' credentials are sent; a localhost endpoint on the default http port 80, or any other
            ' host, makes it False.
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                ' Assigning through the shadowed property also sets the flag to True as a side
                ' effect.
                Me.UseDefaultCredentials = true
                ' Must come after the line above, because it undoes that side effect. The
                ' credential choice then counts as automatic, so a later move to a non-local Url
                ' can turn it off.
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                ' A non-local endpoint marks the flag as deliberate although UseDefaultCredentials
                ' was left untouched. The flag is set back to False only on the local branch
                ' above, so Url changes never turn credentials off for this instance.
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub
        
        ''' <summary>
        ''' Shadows, not Overrides: code that holds this object typed as SoapHttpClientProtocol or
        ''' another base class sets the inherited Url directly and skips the credential reset below.
        ''' </summary>
        Public Shadows Property Url() As String
            Get
                Return MyBase.Url
            End Get
            Set
                ' All three must hold: the current endpoint is local, the credentials weren't set
                ' deliberately, and the new one isn't local. Example: an instance built for
                ' localhost port 8080 has default credentials on and the flag False. Setting Url
                ' to a remote host turns them off, while switching to localhost port 9090 keeps
                ' them on.
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    ' Writes the base property directly so the flag stays False. Going through the
                    ' shadowed setter would mark the choice as deliberate.
                    MyBase.UseDefaultCredentials = false
                End If
                ' Stored only after the check, because the check needs the previous value still
                ' held in MyBase.Url.
                MyBase.Url = value
            End Set
        End Property
        
        ''' <summary>
        ''' Shadows the inherited property so that each assignment made through this type is
        ''' recorded as deliberate.
        ''' </summary>
        Public Shadows Property UseDefaultCredentials() As Boolean
            Get
                Return MyBase.UseDefaultCredentials
            End Get
            Set
                MyBase.UseDefaultCredentials = value
                ' After any assignment here, later Url changes leave the credentials alone,
                ' because only the constructor's local branch sets the flag back to False.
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
            ' Invoke uses the operation name to find this method's attributes, serializes the
            ' argument, posts to Url and blocks until the reply or an exception, SoapException for
            ' a fault and WebException for transport errors.
            Dim results() As Object = Me.Invoke("toSettleAccounts", New Object() {xml_arg})
            ' The declared result is a single String, so index 0 is the whole reply and the cast
            ' only narrows from Object.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub toSettleAccountsAsync(ByVal xml_arg As String)
            ' Starts the call with userState Nothing, so overlapping calls of this kind look the
            ' same to a handler.
            Me.toSettleAccountsAsync(xml_arg, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub toSettleAccountsAsync(ByVal xml_arg As String, ByVal userState As Object)
            ' The first background call of this operation builds the delegate and later calls
            ' reuse it. The check isn't locked, but a duplicate build would point at the same
            ' method.
            If (Me.toSettleAccountsOperationCompleted Is Nothing) Then
                Me.toSettleAccountsOperationCompleted = AddressOf Me.OntoSettleAccountsOperationCompleted
            End If
            ' Returns at once. The callback is later posted through the synchronization context
            ' current at this call, so a forms application gets the Completed event on the thread
            ' that started it.
            Me.InvokeAsync("toSettleAccounts", New Object() {xml_arg}, Me.toSettleAccountsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs once for each finished background call of this operation, whether it succeeded,
        ''' faulted or was cancelled.
        ''' </summary>
        Private Sub OntoSettleAccountsOperationCompleted(ByVal arg As Object)
            ' The event's backing delegate is Nothing while no handler is attached; then no args
            ' are built and the outcome is dropped.
            If (Not (Me.toSettleAccountsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes Results, Error, Cancelled and UserState on unchanged, so handlers match
                ' replies to calls by UserState.
                RaiseEvent toSettleAccountsCompleted(Me, New toSettleAccountsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://webservice.jaltanex.com/", ResponseNamespace:="http://webservice.jaltanex.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal)>  _
        Public Function correctDocument(ByVal xml_arg As String) As <System.Xml.Serialization.XmlElementAttribute("return")> String
            ' The name passed to Invoke must equal this method's name, or Invoke can't find the
            ' SOAP attributes above.
            Dim results() As Object = Me.Invoke("correctDocument", New Object() {xml_arg})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub correctDocumentAsync(ByVal xml_arg As String)
            Me.correctDocumentAsync(xml_arg, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub correctDocumentAsync(ByVal xml_arg As String, ByVal userState As Object)
            If (Me.correctDocumentOperationCompleted Is Nothing) Then
                Me.correctDocumentOperationCompleted = AddressOf Me.OncorrectDocumentOperationCompleted
            End If
            ' Parallel correctDocumentAsync calls are allowed; distinct userState objects let the
            ' handler and CancelAsync tell them apart.
            Me.InvokeAsync("correctDocument", New Object() {xml_arg}, Me.correctDocumentOperationCompleted, userState)
        End Sub
        
        Private Sub OncorrectDocumentOperationCompleted(ByVal arg As Object)
            ' Handlers attached after the call started still receive it, because this check runs
            ' only when the reply arrives.
            If (Not (Me.correctDocumentCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent correctDocumentCompleted(Me, New correctDocumentCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://webservice.jaltanex.com/", ResponseNamespace:="http://webservice.jaltanex.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal)>  _
        Public Function undoDocument(ByVal xml_arg As String) As <System.Xml.Serialization.XmlElementAttribute("return")> String
            ' Blocks for the whole round trip, bounded by the inherited Timeout. undoDocumentAsync
            ' avoids freezing a UI thread.
            Dim results() As Object = Me.Invoke("undoDocument", New Object() {xml_arg})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub undoDocumentAsync(ByVal xml_arg As String)
            Me.undoDocumentAsync(xml_arg, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub undoDocumentAsync(ByVal xml_arg As String, ByVal userState As Object)
            If (Me.undoDocumentOperationCompleted Is Nothing) Then
                Me.undoDocumentOperationCompleted = AddressOf Me.OnundoDocumentOperationCompleted
            End If
            ' Every undo call shares one callback, and userState is what separates their results.
            Me.InvokeAsync("undoDocument", New Object() {xml_arg}, Me.undoDocumentOperationCompleted, userState)
        End Sub
        
        Private Sub OnundoDocumentOperationCompleted(ByVal arg As Object)
            If (Not (Me.undoDocumentCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' A failed undo still raises this event; its exception stays in Error until the
                ' handler reads Result.
                RaiseEvent undoDocumentCompleted(Me, New undoDocumentCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://webservice.jaltanex.com/", ResponseNamespace:="http://webservice.jaltanex.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal)>  _
        Public Function printDocument(ByVal xml_arg As String) As <System.Xml.Serialization.XmlElementAttribute("return")> String
            ' Returns the service's reply string without parsing or checking it.
            Dim results() As Object = Me.Invoke("printDocument", New Object() {xml_arg})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub printDocumentAsync(ByVal xml_arg As String)
            Me.printDocumentAsync(xml_arg, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub printDocumentAsync(ByVal xml_arg As String, ByVal userState As Object)
            If (Me.printDocumentOperationCompleted Is Nothing) Then
                Me.printDocumentOperationCompleted = AddressOf Me.OnprintDocumentOperationCompleted
            End If
            ' The argument array is built fresh for each call, so the caller's string can be
            ' reused once this returns.
            Me.InvokeAsync("printDocument", New Object() {xml_arg}, Me.printDocumentOperationCompleted, userState)
        End Sub
        
        Private Sub OnprintDocumentOperationCompleted(ByVal arg As Object)
            ' With no printDocumentCompleted handler, a finished print call, including any error,
            ' goes unseen here.
            If (Not (Me.printDocumentCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent printDocumentCompleted(Me, New printDocumentCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://webservice.jaltanex.com/", ResponseNamespace:="http://webservice.jaltanex.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal)>  _
        Public Function authValidate(ByVal xml_arg As String) As <System.Xml.Serialization.XmlElementAttribute("return")> String
            ' The XML text goes out as given and the reply string comes back; interpreting it is
            ' left to the caller.
            Dim results() As Object = Me.Invoke("authValidate", New Object() {xml_arg})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub authValidateAsync(ByVal xml_arg As String)
            Me.authValidateAsync(xml_arg, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub authValidateAsync(ByVal xml_arg As String, ByVal userState As Object)
            If (Me.authValidateOperationCompleted Is Nothing) Then
                Me.authValidateOperationCompleted = AddressOf Me.OnauthValidateOperationCompleted
            End If
            ' The outcome reaches authValidateCompleted handlers only; the blocking authValidate
            ' never raises that event.
            Me.InvokeAsync("authValidate", New Object() {xml_arg}, Me.authValidateOperationCompleted, userState)
        End Sub
        
        Private Sub OnauthValidateOperationCompleted(ByVal arg As Object)
            If (Not (Me.authValidateCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent authValidateCompleted(Me, New authValidateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://webservice.jaltanex.com/", ResponseNamespace:="http://webservice.jaltanex.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal)>  _
        Public Function preSettleAccounts(ByVal xml_arg As String) As <System.Xml.Serialization.XmlElementAttribute("return")> String
            ' An exception leaves this method before the return line, so callers catch
            ' SoapException and WebException to handle a refusal.
            Dim results() As Object = Me.Invoke("preSettleAccounts", New Object() {xml_arg})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub preSettleAccountsAsync(ByVal xml_arg As String)
            Me.preSettleAccountsAsync(xml_arg, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub preSettleAccountsAsync(ByVal xml_arg As String, ByVal userState As Object)
            If (Me.preSettleAccountsOperationCompleted Is Nothing) Then
                Me.preSettleAccountsOperationCompleted = AddressOf Me.OnpreSettleAccountsOperationCompleted
            End If
            ' The reply of this call arrives only through preSettleAccountsCompleted.
            Me.InvokeAsync("preSettleAccounts", New Object() {xml_arg}, Me.preSettleAccountsOperationCompleted, userState)
        End Sub
        
        Private Sub OnpreSettleAccountsOperationCompleted(ByVal arg As Object)
            If (Not (Me.preSettleAccountsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Handlers must test e.Error and e.Cancelled first, because Result throws in both
                ' cases.
                RaiseEvent preSettleAccountsCompleted(Me, New preSettleAccountsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            ' Passes the token to the base cancellation, which cancels the pending call started
            ' with that same userState object. Its Completed event then reports Cancelled and its
            ' Result throws.
            MyBase.CancelAsync(userState)
        End Sub
        
        ''' <summary>
        ''' Counts an endpoint as local only when its host name is localhost, compared without
        ''' regard to case, and its port is 1024 or above.
        ''' </summary>
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            ' Nothing and the shared empty string return False before parsing, since the Uri
            ' constructor can't take them.
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                Return false
            End If
            ' Any other string must be an absolute URI. A relative or malformed one makes the Uri
            ' constructor throw UriFormatException, which reaches the constructor or Url setter
            ' that called this.
            Dim wsUri As System.Uri = New System.Uri(url)
            ' Port is the written port or the scheme's default, so localhost without a port on
            ' http (80) is not local. A numeric loopback address isn't either, because only the
            ' host name is compared with localhost.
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
    Partial Public Class toSettleAccountsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the reply array as delivered by the completion callback; it is read only after
        ''' Result's checks pass.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend, so only this assembly builds these args. Exception and cancelled become the base
        ''' class's Error and Cancelled.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' Throws a TargetInvocationException wrapping Error after a failure, or an
                ' InvalidOperationException after cancellation, so handlers check those first.
                Me.RaiseExceptionIfNecessary
                ' Reached only on success, where the single return value is at index 0.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class correctDocumentCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Stores the array reference without copying it.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' Same failure and cancellation checks as the other result classes.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class undoDocumentCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Keeps the undo reply array until Result is read.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' The undo reply string, or Nothing when the reply carried no value.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class printDocumentCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Keeps the print reply array for Result.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' Reached only when no error or cancellation was recorded.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class authValidateCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Keeps the authValidate reply array for Result.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' A failed or cancelled authValidate call makes this throw instead of returning a
                ' string.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class preSettleAccountsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Keeps the preSettleAccounts reply array for Result.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' Index 0 holds the single reply value of preSettleAccounts.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
End Namespace
