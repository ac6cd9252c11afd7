' Wraps six remote SOAP operations, each taking one XML text argument and answering with one
' string, in a SoapHttpClientProtocol subclass. A blocking call hands the operation name and
' argument to the inherited Invoke and returns the first reply value. The matching Async call
' hands the same data to InvokeAsync together with a private callback kept in a per-operation
' field. When the request ends, that callback copies the framework's InvokeCompletedEventArgs into
' an operation-specific args class and raises the operation's Completed event, whose Result
' property rethrows any failure or cancellation. CancelAsync stops a pending background call,
' identified by the userState object it was started with.
Option Strict Off
Option Explicit On 

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace lanmezo
    
    ''' <summary>
    ''' Client for the lanmezo settlement endpoint and its six operations: each sends one XML
    ''' string and returns one string, blocking or through an Async method plus a Completed event.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="SettleAccountsServiceImplServiceSoapBinding", [Namespace]:="http://webservice.jaltanex.com/")>  _
    Partial Public Class SettleAccountsServiceImplService
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Callbacks for background calls are created on first use and reused afterwards.
        ''' </summary>
        Private toSettleAccountsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private correctDocumentOperationCompleted As System.Threading.SendOrPostCallback
        
        Private undoDocumentOperationCompleted As System.Threading.SendOrPostCallback
        
        Private printDocumentOperationCompleted As System.Threading.SendOrPostCallback
        
        Private authValidateOperationCompleted As System.Threading.SendOrPostCallback
        
        Private preSettleAccountsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private useDefaultCredentialsSetExplicitly As Boolean
        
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
        
        ''' <summary>
        ''' Marks the call as RPC style with literal use. The request body is a wrapper element
        ''' named after the method in the given namespace, the argument travels as an element named
        ''' xml_arg, and the empty first argument sends an empty SOAPAction. The return attribute on
        ''' the result tells the serializer to read the reply from an element named return.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://webservice.jaltanex.com/", ResponseNamespace:="http://webservice.jaltanex.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal)>  _
        Public Function toSettleAccounts(ByVal xml_arg As String) As <System.Xml.Serialization.XmlElementAttribute("return")> String
            ' Invoke uses the operation name to find this method and its SOAP attributes,
            ' serializes the argument array in order, posts it to the inherited Url and blocks
            ' until the reply arrives. A SOAP fault surfaces as a SoapException and a transport
            ' failure as a WebException, so no value is returned in those cases.
            Dim results() As Object = Me.Invoke("toSettleAccounts", New Object() {xml_arg})
            ' The reply array has one entry per response value, and this operation declares a
            ' single String result, so index 0 is the whole answer and the cast only narrows from
            ' Object.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub toSettleAccountsAsync(ByVal xml_arg As String)
            ' Starts the call with userState Nothing, so a handler can't tell overlapping calls of
            ' this kind apart through e.UserState.
            Me.toSettleAccountsAsync(xml_arg, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub toSettleAccountsAsync(ByVal xml_arg As String, ByVal userState As Object)
            ' This Nothing check is what makes the first background call of this operation the one
            ' that builds the delegate. Two threads starting at once may each build one, which
            ' costs only an extra allocation because both point at the same method.
            If (Me.toSettleAccountsOperationCompleted Is Nothing) Then
                Me.toSettleAccountsOperationCompleted = AddressOf Me.OntoSettleAccountsOperationCompleted
            End If
            ' InvokeAsync returns at once and the request runs in the background. The stored
            ' callback is later posted through the synchronization context current at this call,
            ' so in a forms application the Completed event arrives on the thread that started the
            ' call.
            Me.InvokeAsync("toSettleAccounts", New Object() {xml_arg}, Me.toSettleAccountsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs once for each finished background call of this operation, whether it succeeded,
        ''' faulted or was cancelled, and receives the InvokeCompletedEventArgs built for that call.
        ''' </summary>
        Private Sub OntoSettleAccountsOperationCompleted(ByVal arg As Object)
            ' toSettleAccountsCompletedEvent is the backing delegate VB keeps for the event. With
            ' no handler attached, the args object isn't built and the reply is dropped.
            If (Not (Me.toSettleAccountsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are passed on unchanged, so a handler
                ' reads the reply through Result and matches it to its call through UserState.
                RaiseEvent toSettleAccountsCompleted(Me, New toSettleAccountsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://webservice.jaltanex.com/", ResponseNamespace:="http://webservice.jaltanex.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal)>  _
        Public Function correctDocument(ByVal xml_arg As String) As <System.Xml.Serialization.XmlElementAttribute("return")> String
            ' The name given to Invoke must equal this method's own name, because Invoke uses it
            ' to find the SOAP attributes above. Otherwise the request shape is the same as for
            ' the other five operations.
            Dim results() As Object = Me.Invoke("correctDocument", New Object() {xml_arg})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub correctDocumentAsync(ByVal xml_arg As String)
            ' Same as toSettleAccountsAsync without state: e.UserState will be Nothing in the
            ' handler.
            Me.correctDocumentAsync(xml_arg, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub correctDocumentAsync(ByVal xml_arg As String, ByVal userState As Object)
            If (Me.correctDocumentOperationCompleted Is Nothing) Then
                Me.correctDocumentOperationCompleted = AddressOf Me.OncorrectDocumentOperationCompleted
            End If
            ' A second correctDocumentAsync started before the first ends runs alongside it. Give
            ' each a distinct userState so the handler and CancelAsync can single one out.
            Me.InvokeAsync("correctDocument", New Object() {xml_arg}, Me.correctDocumentOperationCompleted, userState)
        End Sub
        
        Private Sub OncorrectDocumentOperationCompleted(ByVal arg As Object)
            ' The handler list is read only when the reply arrives, so handlers attached after the
            ' call was started still receive it.
            If (Not (Me.correctDocumentCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent correctDocumentCompleted(Me, New correctDocumentCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://webservice.jaltanex.com/", ResponseNamespace:="http://webservice.jaltanex.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal)>  _
        Public Function undoDocument(ByVal xml_arg As String) As <System.Xml.Serialization.XmlElementAttribute("return")> String
            ' Blocks the calling thread for the whole round trip, bounded by the inherited
            ' Timeout. On a UI thread, undoDocumentAsync keeps the interface responsive.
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
            ' Shares the undo callback field with every other undoDocumentAsync call; each call's
            ' userState, not the delegate, is what tells the results apart.
            Me.InvokeAsync("undoDocument", New Object() {xml_arg}, Me.undoDocumentOperationCompleted, userState)
        End Sub
        
        Private Sub OnundoDocumentOperationCompleted(ByVal arg As Object)
            If (Not (Me.undoDocumentCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' A failed undo still raises this event; the failure travels in invokeArgs.Error
                ' and only shows when the handler reads Result.
                RaiseEvent undoDocumentCompleted(Me, New undoDocumentCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://webservice.jaltanex.com/", ResponseNamespace:="http://webservice.jaltanex.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal)>  _
        Public Function printDocument(ByVal xml_arg As String) As <System.Xml.Serialization.XmlElementAttribute("return")> String
            ' The string returned is whatever the service put in its return element. This class
            ' neither parses nor checks it.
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
            ' The argument array is built fresh on every call, so the caller may reuse or change
            ' its string after this returns.
            Me.InvokeAsync("printDocument", New Object() {xml_arg}, Me.printDocumentOperationCompleted, userState)
        End Sub
        
        Private Sub OnprintDocumentOperationCompleted(ByVal arg As Object)
            ' When no handler is attached to printDocumentCompleted, a finished print request
            ' leaves no trace here, including any error it carried.
            If (Not (Me.printDocumentCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent printDocumentCompleted(Me, New printDocumentCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://webservice.jaltanex.com/", ResponseNamespace:="http://webservice.jaltanex.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal)>  _
        Public Function authValidate(ByVal xml_arg As String) As <System.Xml.Serialization.XmlElementAttribute("return")> String
            ' Sends the XML text as given and returns the reply string. Any meaning of the answer
            ' is left to the caller.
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
            ' The completion reaches authValidateCompleted handlers only; the blocking
            ' authValidate never raises that event.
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
            ' Like the other blocking calls, an exception leaves this method before the return
            ' line, so callers must catch SoapException and WebException to handle a refusal.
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
            ' The reply for this call arrives through preSettleAccountsCompleted, not through a
            ' return value.
            Me.InvokeAsync("preSettleAccounts", New Object() {xml_arg}, Me.preSettleAccountsOperationCompleted, userState)
        End Sub
        
        Private Sub OnpreSettleAccountsOperationCompleted(ByVal arg As Object)
            If (Not (Me.preSettleAccountsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Handlers must test e.Error and e.Cancelled before reading e.Result, because
                ' Result throws in both cases.
                RaiseEvent preSettleAccountsCompleted(Me, New preSettleAccountsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Shadows replaces the inherited CancelAsync for callers that hold this type, and the call
        ''' goes straight to the base. The base cancels the pending background call started with
        ''' that same userState object, whose Completed event then reports Cancelled and whose
        ''' Result throws.
        ''' </summary>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            MyBase.CancelAsync(userState)
        End Sub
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
        ''' Holds the reply array as the completion callback handed it over. It is read only after
        ''' the error and cancel checks in Result pass.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend, so only code in this assembly, here the completion callback, builds these args.
        ''' Exception and cancelled go to the base class, which exposes them as Error and Cancelled.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' Throws a TargetInvocationException wrapping Error when the call failed, or an
                ' InvalidOperationException when it was cancelled. So reading Result is only safe
                ' after checking those two properties.
                Me.RaiseExceptionIfNecessary
                ' Reached only on success, where the single declared return value sits at index 0.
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
            ' Stores the array reference as given, without copying it.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' The same error and cancel checks as the other result classes run before the
                ' reply is read.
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
            ' The reply of an undo call is kept here until a handler reads Result.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' Success path: the undo reply string, or Nothing when the reply carried no value.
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
                ' Reached only when neither an error nor a cancellation was recorded.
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
                ' A rejected or failed authValidate call makes this line throw instead of
                ' returning a string.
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
