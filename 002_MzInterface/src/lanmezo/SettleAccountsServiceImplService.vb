' Acts as a SOAP client proxy for a settlement web service and takes its endpoint from application
' settings. Url and UseDefaultCredentials are shadowed so the class can track whether the caller
' chose the credentials. An endpoint on localhost at port 1024 or above gets default credentials
' automatically. Moving away from such an endpoint turns them off again unless the caller had set
' them.
Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace lanmezo
    
    Partial Public Class SettleAccountsServiceImplService
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Assigning Me.Url goes through the shadowed setter below. The explicit flag stays false
        ''' only in the automatic localhost case, so a later Url change can undo that choice.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.Url = My.MySettings.Default.MzInterface_lanmezo_SettleAccountsServiceImplService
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
                ' Default credentials are dropped only when moving from a local endpoint to a
                ' non-local one, for example from localhost on port 8080 to a remote host, and
                ' only if they were set automatically.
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
                MyBase.UseDefaultCredentials = value
                ' Marks the choice as the caller's, so later Url changes keep it.
                Me.useDefaultCredentialsSetExplicitly = true
            End Set
        End Property
        
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                Return false
            End If
            ' A relative or malformed URL makes this constructor throw UriFormatException.
            Dim wsUri As System.Uri = New System.Uri(url)
            ' Localhost on port 8080 counts as local, but port 80 does not. A numeric loopback
            ' address does not count either, because only the host name is compared, ignoring
            ' case.
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                Return true
            End If
            Return false
        End Function
    End Class
    
End Namespace
