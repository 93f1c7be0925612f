Imports System.Net
Imports System.Net.Sockets
Imports Xunit
Imports CleanersMate

''' <summary>
''' Texts sent through frmSendSMS to the SMS gateway that the settings name (the SmsGateway
''' stand-in on 127.0.0.1, with 10 credits).
''' </summary>
Public Class SendSMSTests
    Implements IDisposable

    Private ReadOnly data As New TestData()
    Private ReadOnly boxes As New MessageBoxes()
    Private ReadOnly gatewayURL As String
    Private ReadOnly gateway As SmsGateway.Gateway

    Public Sub New()
        ' Listening on port 0 lets the system choose a free port; the port is read back and
        ' released, so the gateway can listen on it.
        Dim free As New TcpListener(IPAddress.Loopback, 0)
        free.Start()
        Dim port As Integer = CType(free.LocalEndpoint, IPEndPoint).Port
        free.Stop()
        ' The gateway accepts this user name and password and starts with 10 credits, so each text
        ' sent can be counted from what is left.
        gateway = New SmsGateway.Gateway(port, "cleaner", "secret", 10)
        gateway.Start()
        gatewayURL = "http://127.0.0.1:" & port & "/"
        ' Both the send URL and the credit URL in the settings point at the gateway's base URL.
        data.Run("UPDATE tblSettings SET tblSettxtUser = 'cleaner', tblSettxtPass = 'secret', tblSettxtFrom = 'Cleaners', " & _
                 "tblSettxtURL = '" & gatewayURL & "send', tblSettxtURLCredit = '" & gatewayURL & "credits'")
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        gateway.Stop()
        boxes.Dispose()
        data.Dispose()
    End Sub

    ''' <summary>
    ''' The gateway lists its messages one per line, as number, sender and text separated by tabs;
    ''' empty entries are dropped, so no messages gives an empty array.
    ''' </summary>
    Private Function Sent() As String()
        Using client As New WebClient()
            Return client.DownloadString(gatewayURL & "messages").Split({vbLf}, StringSplitOptions.RemoveEmptyEntries)
        End Using
    End Function

    Private Function Credits() As String
        Using client As New WebClient()
            ' The balance is queried with the same account as the settings, so the reply shows
            ' what the sends have used.
            Return client.DownloadString(gatewayURL & "credits?uname=cleaner&pword=secret")
        End Using
    End Function

    <Fact>
    Public Sub A_receipt_is_sent_to_the_clients_mobile()
        Using form As New frmSendSMS("447700900123", "Jane Smith", 1, Nothing)
            AddHandler form.Shown, Sub()
                                       form.txtMessage.Text = "Thank you for your payment"
                                       form.btnSend.PerformClick()
                                       form.Close()
                                   End Sub
            form.ShowDialog()
        End Using
        ' The text reaches the gateway URL-encoded, with spaces as %20, and the sender is the one
        ' named in the settings.
        Assert.Equal({"447700900123" & vbTab & "Cleaners" & vbTab & "Thank%20you%20for%20your%20payment"}, Sent())
        ' One text spends one of the 10 credits, leaving 9.
        Assert.Equal("9", Credits())
    End Sub

    <Fact>
    Public Sub A_bulk_text_leaves_out_a_number_that_is_not_a_mobile()
        Dim clients As New DataTable()
        clients.Columns.Add("ClientID", GetType(Integer))
        clients.Columns.Add("Mobile", GetType(String))
        data.Run("INSERT INTO tblClient (cliClientFirstName) VALUES ('Mobile')")
        Dim mobileClient As Integer = CInt(utils.Create_DataTable("SELECT MAX(cliClientID) FROM tblClient").Rows(0)(0))
        data.Run("INSERT INTO tblClient (cliClientFirstName) VALUES ('Landline')")
        ' One number is a mobile and the other a landline; only the mobile, with its leading 0
        ' turned into 44, is expected in the list and the send.
        clients.Rows.Add(mobileClient, "07700 900123")
        clients.Rows.Add(mobileClient + 1, "01234 567890")

        Dim numbers As String = ""
        Using form As New frmSendSMS("", "", 2, clients)
            ' Added after the form's own Shown handler, which lists the numbers and checks the credits.
            AddHandler form.Shown, Sub()
                                       numbers = form.richNumbers.Text
                                       form.txtMessage.Text = "Spring clean offer"
                                       form.btnSend.PerformClick()
                                       form.Close()
                                   End Sub
            form.ShowDialog()
        End Using
        Assert.Equal("447700900123", numbers)
        Assert.Equal({"447700900123" & vbTab & "Cleaners" & vbTab & "Spring%20clean%20offer"}, Sent())
        ' The bulk send is expected to make a marketing entry named after the message and to link
        ' it to each client who was texted.
        Dim texted As DataTable = utils.Create_DataTable("SELECT lnkCliMrkClientID FROM lnkClientMarketing l JOIN tblMarketing m ON m.mrkMarketingID = l.lnkCliMrkMarkID " & _
                                                         "WHERE m.mrkName = 'Spring clean offer'")
        ' Only the mobile client is linked, so the landline client's leftover entry never counts
        ' as texted.
        Assert.Equal(mobileClient, CInt(Assert.Single(texted.Rows).Item(0)))
    End Sub
End Class
