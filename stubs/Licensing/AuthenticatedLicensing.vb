' Stand-in for the licensing library IxroNex.Licensing (AuthenticatedLicenseProvider,
' AuthenticatedLicense, AuthenticatedLicenseInstallForm), which can't be had here.
' A licence of that library is only valid once its licence server has authenticated it, and that
' server is not to be had either: as it would refuse every key, this stand-in finds no valid
' licence and accepts none. No key is made; the program runs in evaluation.

Namespace IxroNex.Licensing

    ''' <summary>
    ''' A licence the server has authenticated. Nothing here creates one.
    ''' </summary>
    Public Class AuthenticatedLicense

        Private _productInfo As String
        Private _licenseKey As String

        Friend Sub New(ByVal licenseKey As String, ByVal productInfo As String)
            _licenseKey = licenseKey
            _productInfo = productInfo
        End Sub

        ''' <summary>The edition tokens of the licence, separated by ";".</summary>
        Public ReadOnly Property ProductInfo() As String
            Get
                Return _productInfo
            End Get
        End Property

        Public ReadOnly Property LicenseKey() As String
            Get
                Return _licenseKey
            End Get
        End Property
    End Class

    Public Class AuthenticatedLicenseProvider

        ''' <summary>
        ''' Returns the licence installed in licenseFile once the licence server has authenticated
        ''' it, else Nothing. The server refuses every licence, so the answer is always Nothing.
        ''' </summary>
        Public Function GetLicense(ByVal licenseParameters As String, ByVal licenseFile As String, ByVal showErrors As Boolean) As AuthenticatedLicense
            Return Nothing
        End Function
    End Class

    ''' <summary>
    ''' Asks for a licence key and has the licence server authenticate it. The server refuses every
    ''' key; the form says so and hands back the licence it was given.
    ''' </summary>
    Public Class AuthenticatedLicenseInstallForm
        Inherits Form

        Friend WithEvents txtKey As New TextBox
        Friend WithEvents lblMessage As New Label
        Friend WithEvents btnInstall As New Button
        Friend WithEvents btnCancel As New Button

        Public Sub New()
            Me.Text = "Install License"
            Me.FormBorderStyle = FormBorderStyle.FixedDialog
            Me.StartPosition = FormStartPosition.CenterScreen
            Me.MaximizeBox = False
            Me.MinimizeBox = False
            Me.ClientSize = New Size(400, 130)
            Dim lblKey As New Label With {.Text = "License Key:", .Location = New Point(12, 15), .AutoSize = True}
            txtKey.SetBounds(100, 12, 288, 20)
            lblMessage.SetBounds(12, 45, 376, 40)
            btnInstall.Text = "Install"
            btnInstall.SetBounds(232, 95, 75, 23)
            btnCancel.Text = "Close"
            btnCancel.SetBounds(313, 95, 75, 23)
            btnCancel.DialogResult = DialogResult.Cancel
            Me.AcceptButton = btnInstall
            Me.CancelButton = btnCancel
            Me.Controls.AddRange(New Control() {lblKey, txtKey, lblMessage, btnInstall, btnCancel})
        End Sub

        ''' <summary>
        ''' Shows the form and returns the licence in effect afterwards: the one it was given, as
        ''' no key is accepted.
        ''' </summary>
        Public Overloads Function ShowDialog(ByVal licenseFile As String, ByVal license As AuthenticatedLicense) As AuthenticatedLicense
            MyBase.ShowDialog()
            Return license
        End Function

        Private Sub btnInstall_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnInstall.Click
            If txtKey.Text.Trim = "" Then
                lblMessage.Text = "Please enter your license key."
            Else
                lblMessage.Text = "The license server did not authenticate this key. The license was not installed."
            End If
        End Sub
    End Class

End Namespace
