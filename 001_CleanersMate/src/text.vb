''' <summary>
''' The SMS gateway (Text Local) over HTTP. The account (tblSettxtUser, tblSettxtPass) and the two
''' gateway addresses (tblSettxtURL sends, tblSettxtURLCredit answers the balance) are read from
''' tblSettings on each call, so a change saved in Settings is used at once.
''' </summary>
Module text

    ''' <summary>
    ''' Returns the gateway's answer: the number of credits left, any other text when the login is
    ''' refused, or "" when no address is set.
    ''' </summary>
    Public Function creditBalance_txtLocal() As String
        Dim strData As String = "uname=" & Uri.EscapeDataString(Get_Settings_Value("tblSettxtUser")) & _
                                "&pword=" & Uri.EscapeDataString(Get_Settings_Value("tblSettxtPass"))
        Return Post_txtLocal(Get_Settings_Value("tblSettxtURLCredit"), strData)
    End Function

    ''' <summary>
    ''' Sends message from the sender name to the comma-separated numbers (447... form). test asks the
    ''' gateway to check the send without sending; extra holds further request fields
    ''' ("&amp;name=value"). Returns the gateway's report as HTML, or "" when no address is set.
    ''' </summary>
    Public Function SendSMS_txtLocal(ByVal test As Boolean, ByVal from As String, ByVal message As String, ByVal numbers As String, ByVal extra As String) As String
        Dim strData As String = "uname=" & Uri.EscapeDataString(Get_Settings_Value("tblSettxtUser")) & _
                                "&pword=" & Uri.EscapeDataString(Get_Settings_Value("tblSettxtPass")) & _
                                "&from=" & Uri.EscapeDataString(from) & _
                                "&message=" & Uri.EscapeDataString(message) & _
                                "&selectednums=" & Uri.EscapeDataString(numbers) & _
                                "&info=1&test=" & IIf(test, "1", "0") & extra
        Return Post_txtLocal(Get_Settings_Value("tblSettxtURL"), strData)
    End Function

    ''' <summary>
    ''' Posts the form data to the gateway address and returns its answer, trimmed. Errors reaching
    ''' the gateway are raised to the caller.
    ''' </summary>
    Private Function Post_txtLocal(ByVal strURL As String, ByVal strData As String) As String
        If strURL = "" Then Return ""
        Using client As New Net.WebClient
            client.Encoding = System.Text.Encoding.UTF8
            client.Headers.Add(Net.HttpRequestHeader.ContentType, "application/x-www-form-urlencoded")
            Return client.UploadString(strURL, strData).Trim()
        End Using
    End Function

End Module
