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
        
        '''<remarks/>
        Public Sub New()
            MyBase.New
            ' The address is read from application settings and assigned through this class's Url
            ' property, so the credential rules in the setter apply from the start.
            Me.Url = My.MySettings.Default.MzInterface_zcjmzy_SettleAccountsServiceImplService
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                ' A local development server receives the Windows credentials of the current user
                ' without further setup.
                Me.UseDefaultCredentials = true
                ' Has to come after the line above, since that setter marks the value as the
                ' caller's choice; clearing the mark lets the Url setter withdraw the credentials
                ' if the address later moves off the local server.
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                ' For any other address the present credential setting is treated as deliberate,
                ' so later changes to Url never alter it.
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub
        
        Public Overloads Property Url() As String
            Get
                Return MyBase.Url
            End Get
            Set
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    ' The base property is written directly so the flag stays false; going through
                    ' this class's property would mark the setting as the caller's choice.
                    MyBase.UseDefaultCredentials = false
                End If
                ' The new address is stored only after the check, because the check has to read
                ' the old one from MyBase.Url.
                MyBase.Url = value
            End Set
        End Property
        
        Public Overloads Property UseDefaultCredentials() As Boolean
            Get
                Return MyBase.UseDefaultCredentials
            End Get
            Set
                MyBase.UseDefaultCredentials = value
                ' Any caller assignment, true or false, fixes the setting so the Url setter no
                ' longer changes it.
                Me.useDefaultCredentialsSetExplicitly = true
            End Set
        End Property
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://webservice.jaltanex.com/", ResponseNamespace:="http://webservice.jaltanex.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal)>  _
        Public Function toSettleAccounts(ByVal xml_arg As String) As <System.Xml.Serialization.XmlElementAttribute("return")> String
            ' Blocks until the service answers. A SOAP fault from the service is thrown as
            ' SoapException, and transport failures as WebException. The single return value,
            ' element "return", sits in the first slot; a reply without a value yields Nothing.
            Dim results() As Object = Me.Invoke("toSettleAccounts", New Object() {xml_arg})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub toSettleAccountsAsync(ByVal xml_arg As String)
            ' Starts the call with no user state, so the completion event carries Nothing in
            ' UserState.
            Me.toSettleAccountsAsync(xml_arg, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub toSettleAccountsAsync(ByVal xml_arg As String, ByVal userState As Object)
            ' Only the first background call creates the delegate; later calls reuse it.
            If (Me.toSettleAccountsOperationCompleted Is Nothing) Then
                Me.toSettleAccountsOperationCompleted = AddressOf Me.OntoSettleAccountsOperationCompleted
            End If
            ' Returns at once while the request runs in the background; completion is posted
            ' through the synchronization context current at this point, so in Windows Forms the
            ' event is raised on the thread that started the call. userState comes back unchanged
            ' in the event and picks this call out for CancelAsync.
            Me.InvokeAsync("toSettleAccounts", New Object() {xml_arg}, Me.toSettleAccountsOperationCompleted, userState)
        End Sub
        
        Private Sub OntoSettleAccountsOperationCompleted(ByVal arg As Object)
            ' With no handler subscribed, the outcome of the call, including any error, is dropped
            ' without notice.
            If (Not (Me.toSettleAccountsCompletedEvent) Is Nothing) Then
                ' The base class passes InvokeCompletedEventArgs to this callback, carrying the
                ' reply values, the error and the cancel flag.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The error is handed on unchecked; reading Result on these arguments rethrows it.
                RaiseEvent toSettleAccountsCompleted(Me, New toSettleAccountsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://webservice.jaltanex.com/", ResponseNamespace:="http://webservice.jaltanex.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal)>  _
        Public Function correctDocument(ByVal xml_arg As String) As <System.Xml.Serialization.XmlElementAttribute("return")> String
            ' Blocking, with the same fault and empty-reply rules as toSettleAccounts.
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
            Me.InvokeAsync("correctDocument", New Object() {xml_arg}, Me.correctDocumentOperationCompleted, userState)
        End Sub
        
        Private Sub OncorrectDocumentOperationCompleted(ByVal arg As Object)
            If (Not (Me.correctDocumentCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent correctDocumentCompleted(Me, New correctDocumentCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://webservice.jaltanex.com/", ResponseNamespace:="http://webservice.jaltanex.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal)>  _
        Public Function undoDocument(ByVal xml_arg As String) As <System.Xml.Serialization.XmlElementAttribute("return")> String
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
            Me.InvokeAsync("undoDocument", New Object() {xml_arg}, Me.undoDocumentOperationCompleted, userState)
        End Sub
        
        Private Sub OnundoDocumentOperationCompleted(ByVal arg As Object)
            If (Not (Me.undoDocumentCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent undoDocumentCompleted(Me, New undoDocumentCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://webservice.jaltanex.com/", ResponseNamespace:="http://webservice.jaltanex.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal)>  _
        Public Function printDocument(ByVal xml_arg As String) As <System.Xml.Serialization.XmlElementAttribute("return")> String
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
            Me.InvokeAsync("printDocument", New Object() {xml_arg}, Me.printDocumentOperationCompleted, userState)
        End Sub
        
        Private Sub OnprintDocumentOperationCompleted(ByVal arg As Object)
            If (Not (Me.printDocumentCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent printDocumentCompleted(Me, New printDocumentCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://webservice.jaltanex.com/", ResponseNamespace:="http://webservice.jaltanex.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal)>  _
        Public Function authValidate(ByVal xml_arg As String) As <System.Xml.Serialization.XmlElementAttribute("return")> String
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
            Me.InvokeAsync("preSettleAccounts", New Object() {xml_arg}, Me.preSettleAccountsOperationCompleted, userState)
        End Sub
        
        Private Sub OnpreSettleAccountsOperationCompleted(ByVal arg As Object)
            If (Not (Me.preSettleAccountsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent preSettleAccountsCompleted(Me, New preSettleAccountsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            ' Cancels the pending background call started with this same userState object; calls
            ' started with another state keep running.
            MyBase.CancelAsync(userState)
        End Sub
        
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            ' A missing address counts as not local, so an address that has not been set yet never
            ' turns on default credentials.
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                Return false
            End If
            ' A relative or malformed address throws UriFormatException here, and that exception
            ' then comes out of the constructor or the Url setter.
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
    Partial Public Class toSettleAccountsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' Throws when the call failed or was cancelled: the error comes wrapped in
                ' TargetInvocationException and a cancelled call gives InvalidOperationException.
                ' Handlers should check Error and Cancelled before reading Result.
                Me.RaiseExceptionIfNecessary
                ' Reached only after success; a reply without a value gives Nothing.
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
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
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
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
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
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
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
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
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
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
End Namespace
