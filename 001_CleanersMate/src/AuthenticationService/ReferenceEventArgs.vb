Option Strict Off
Option Explicit On
Imports System.ComponentModel


Namespace AuthenticationService

    ''' <summary>
    ''' The results of an Authenticate call, handed to AuthenticateCompletedEventHandler.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code")> _
    Partial Public Class AuthenticateCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' Holds the values returned by the Authenticate call, exactly as the constructor received
        ''' them.
        ''' </summary>
        Private results() As Object

        ''' <summary>
        ''' Because it is Friend, only code in this assembly can create these arguments.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The base class keeps the error, the cancel flag and the caller's state, so a handler
            ' should check Error and Cancelled before it relies on the results.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
    End Class

    ''' <summary>
    ''' The results of a GetAuthenticationData call, handed to GetAuthenticationDataCompletedEventHandler.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code")> _
    Partial Public Class GetAuthenticationDataCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' Holds the values returned by the GetAuthenticationData call, exactly as the constructor
        ''' received them.
        ''' </summary>
        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' As with the Authenticate arguments, a handler should check Error and Cancelled
            ' before it relies on the results.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
    End Class
End Namespace
