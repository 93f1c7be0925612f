' Client proxy for a SOAP authentication web service, built on SoapHttpClientProtocol. The
' constructor, the shadowed Url setter and the shadowed UseDefaultCredentials setter share one
' flag that records whether default credentials were chosen by the caller. Default credentials
' switch on automatically for a localhost endpoint. They switch off again when the client is
' pointed at a non-local address, unless the caller set them. Completion callbacks, events and
' delegate types support asynchronous use of the service operations.
Option Strict Off
Option Explicit On
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


Namespace AuthenticationService

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Web.Services.WebServiceBindingAttribute(Name:="AuthenticationServiceSoap", [Namespace]:="http://tempuri.org/")> _
    Partial Public Class AuthenticationService
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol

        ''' <summary>
        ''' Callbacks of this type post work back through a SynchronizationContext, so completions
        ''' can reach the caller's context.
        ''' </summary>
        Private DeleteAuthenticationOperationCompleted As System.Threading.SendOrPostCallback

        Private DeleteAllAuthenticationsOperationCompleted As System.Threading.SendOrPostCallback

        Private SetAuthenticationLimitsOperationCompleted As System.Threading.SendOrPostCallback

        Private AuthenticateOperationCompleted As System.Threading.SendOrPostCallback

        Private GetAuthenticationDataOperationCompleted As System.Threading.SendOrPostCallback

        ''' <summary>
        ''' False only while the constructor enabled default credentials on its own. Any assignment
        ''' through UseDefaultCredentials makes it True.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean

        Public Sub New()
            MyBase.New()
            ' Checks the base URL at construction. For a local address, credentials are enabled
            ' implicitly; otherwise the flag is marked explicit so the Url setter never changes
            ' credentials later.
            If (Me.IsLocalFileSystemWebService(Me.Url) = True) Then
                Me.UseDefaultCredentials = True
                Me.useDefaultCredentialsSetExplicitly = False
            Else
                Me.useDefaultCredentialsSetExplicitly = True
            End If
        End Sub

        Public Shadows Property Url() As String
            Get
                Return MyBase.Url
            End Get
            Set(ByVal value As String)
                ' Clears default credentials only when moving from a local URL to a non-local one,
                ' and only if they were enabled implicitly. For example, a localhost URL on port
                ' 8080 changed to a remote host turns them off; a caller-set value is left alone.
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = True) _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = False)) _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = False)) Then
                    MyBase.UseDefaultCredentials = False
                End If
                ' Assigned after the check, because the check must read the old value from
                ' MyBase.Url.
                MyBase.Url = value
            End Set
        End Property

        ''' <summary>
        ''' Shadows the base property so that each assignment, True or False, is recorded as
        ''' explicit.
        ''' </summary>
        Public Shadows Property UseDefaultCredentials() As Boolean
            Get
                Return MyBase.UseDefaultCredentials
            End Get
            Set(ByVal value As Boolean)
                MyBase.UseDefaultCredentials = value
                Me.useDefaultCredentialsSetExplicitly = True
            End Set
        End Property

        Public Event DeleteAuthenticationCompleted As DeleteAuthenticationCompletedEventHandler

        Public Event DeleteAllAuthenticationsCompleted As DeleteAllAuthenticationsCompletedEventHandler

        Public Event SetAuthenticationLimitsCompleted As SetAuthenticationLimitsCompletedEventHandler

        Public Event AuthenticateCompleted As AuthenticateCompletedEventHandler

        Public Event GetAuthenticationDataCompleted As GetAuthenticationDataCompletedEventHandler

        ''' <summary>
        ''' Local means the host equals localhost, ignoring case, and the port is at least 1024. For
        ''' example, LOCALHOST:8080 gives True, while localhost with no port uses the http default
        ''' of 80 and gives False. A relative URL makes the Uri constructor throw.
        ''' </summary>
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            If ((url Is Nothing) _
                        OrElse (url Is String.Empty)) Then
                Return False
            End If
            Dim wsUri As System.Uri = New System.Uri(url)
            If ((wsUri.Port >= 1024) _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                Return True
            End If
            Return False
        End Function
    End Class

    ''' <summary>
    ''' The delete and set-limits handlers receive plain AsyncCompletedEventArgs, while the
    ''' Authenticate and GetAuthenticationData handlers take their own argument types.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")> _
    Public Delegate Sub AuthenticateCompletedEventHandler(ByVal sender As Object, ByVal e As AuthenticateCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")> _
    Public Delegate Sub DeleteAllAuthenticationsCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")> _
    Public Delegate Sub DeleteAuthenticationCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")> _
    Public Delegate Sub GetAuthenticationDataCompletedEventHandler(ByVal sender As Object, ByVal e As GetAuthenticationDataCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")> _
    Public Delegate Sub SetAuthenticationLimitsCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
End Namespace
