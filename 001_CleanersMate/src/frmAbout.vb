''' <summary>
''' Fills the About box from the assembly's metadata when it loads and shows a license line chosen
''' by utils.Is_Licensed. The OK button closes the form, and each of the two link labels opens its
''' own fixed web address through the shell, which normally means the default browser.
''' </summary>
Public NotInheritable Class frmAbout

    Private Sub frmAbout_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Set the title of the form.
        Dim applicationTitle As String
        ' When no Title is set, the assembly name is used instead; GetFileNameWithoutExtension
        ' drops everything after the last dot, so a name like "App.Core" would show as "App".
        If My.Application.Info.Title <> "" Then
            applicationTitle = My.Application.Info.Title
        Else
            applicationTitle = System.IO.Path.GetFileNameWithoutExtension(My.Application.Info.AssemblyName)
        End If
        Me.Text = String.Format("About {0}", applicationTitle)
        ' Initialize all of the text displayed on the About Box.
        Me.LabelProductName.Text = My.Application.Info.ProductName
        Me.LabelVersion.Text = String.Format("Version {0}", My.Application.Info.Version.ToString)
        Me.LabelCopyright.Text = My.Application.Info.Copyright
        Me.LabelCompanyName.Text = My.Application.Info.CompanyName
        Me.TextBoxDescription.Text = My.Application.Info.Description
        ' The label text depends only on the Boolean this returns.
        If utils.Is_Licensed() Then
            labelLicense.Text = "This Product has a Valid License"
        Else
            labelLicense.Text = "Evaluation Version"
        End If
    End Sub

    Private Sub OKButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OKButton.Click
        Me.Close()
    End Sub

    Private Sub lnkDevelopedWalk_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkDevelopedWalk.LinkClicked
        ' Process.Start passes the address to the shell, which opens it in the default browser.
        Process.Start("http://www.partner-site.example")
    End Sub

    Private Sub lnkDevelopedTorreRex_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkDevelopedTorreRex.LinkClicked
        Process.Start("http://www.vendor-site.example")
    End Sub
End Class
