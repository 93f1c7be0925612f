' Stand-in for the SMS gateway (Text Local), which can't be had here: a local HTTP service on
' 127.0.0.1 that keeps one account (user, password, credits) and answers the program's requests.
'   /credits  uname, pword                       -> the credits left, or "ERROR: ..." for a bad login
'   /send     uname, pword, from, message,       -> a report of the send (HTML lines), or "ERROR: ..."
'             selectednums (comma-separated), test
'   /messages                                    -> each text accepted, one a line:
'                                                   number TAB sender TAB message (URL-encoded)
' A number is valid when it is 10 to 15 digits; each text takes one credit a number for each 160
' characters, and a send that the credits don't cover is refused whole.
Imports System.Collections.Specialized
Imports System.IO
Imports System.Net
Imports System.Web

Namespace SmsGateway

    Public Class Gateway

        Private ReadOnly listener As New HttpListener
        Private ReadOnly accountUser As String
        Private ReadOnly accountPassword As String
        Private accountCredits As Integer
        Private ReadOnly sentMessages As New List(Of String)

        Public Sub New(ByVal port As Integer, ByVal user As String, ByVal password As String, ByVal credits As Integer)
            accountUser = user
            accountPassword = password
            accountCredits = credits
            listener.Prefixes.Add("http://127.0.0.1:" & port & "/")
        End Sub

        ''' <summary>
        ''' Starts answering requests on a background thread.
        ''' </summary>
        Public Sub Start()
            listener.Start()
            Dim worker As New Threading.Thread(AddressOf Listen)
            worker.IsBackground = True
            worker.Start()
        End Sub

        Public Sub [Stop]()
            listener.Close()
        End Sub

        Private Sub Listen()
            Do While listener.IsListening
                Dim context As HttpListenerContext
                Try
                    context = listener.GetContext()
                Catch ex As Exception
                    Exit Do
                End Try
                Dim answer As String
                Using reader As New StreamReader(context.Request.InputStream, Text.Encoding.UTF8)
                    Dim fields As NameValueCollection = HttpUtility.ParseQueryString(reader.ReadToEnd())
                    fields.Add(context.Request.QueryString)
                    SyncLock sentMessages
                        answer = Answer_Request(context.Request.Url.AbsolutePath.Trim("/"c).ToLowerInvariant(), fields)
                    End SyncLock
                End Using
                Dim body() As Byte = Text.Encoding.UTF8.GetBytes(answer)
                context.Response.ContentType = "text/plain; charset=utf-8"
                context.Response.OutputStream.Write(body, 0, body.Length)
                context.Response.Close()
            Loop
        End Sub

        Private Function Answer_Request(ByVal request As String, ByVal fields As NameValueCollection) As String
            If request = "messages" Then Return String.Join(vbLf, sentMessages)
            If request <> "credits" AndAlso request <> "send" Then Return "ERROR: Unknown request " & request
            If fields("uname") <> accountUser OrElse fields("pword") <> accountPassword Then
                Return "ERROR: Invalid login details"
            End If
            If request = "credits" Then Return accountCredits.ToString()

            Dim message As String = If(fields("message"), "")
            Dim sender As String = If(fields("from"), "")
            If message = "" Then Return "ERROR: No message"
            If sender.Length < 3 OrElse sender.Length > 11 Then Return "ERROR: The sender must be 3 to 11 characters"
            Dim valid As New List(Of String)
            Dim invalid As New List(Of String)
            For Each number As String In If(fields("selectednums"), "").Split(","c)
                number = number.Trim()
                If number = "" Then Continue For
                If number.Length >= 10 AndAlso number.Length <= 15 AndAlso number.All(AddressOf Char.IsDigit) Then
                    valid.Add(number)
                Else
                    invalid.Add(number)
                End If
            Next
            If valid.Count = 0 Then Return "ERROR: No valid numbers" & If(invalid.Count > 0, " (" & String.Join(",", invalid) & ")", "")
            Dim parts As Integer = (message.Length + 159) \ 160
            Dim creditsRequired As Integer = valid.Count * parts
            If creditsRequired > accountCredits Then
                Return "ERROR: Not enough credits (" & accountCredits & " available, " & creditsRequired & " required)"
            End If
            Dim testMode As Boolean = fields("test") = "1"
            If Not testMode Then
                accountCredits -= creditsRequired
                For Each number As String In valid
                    sentMessages.Add(number & vbTab & sender & vbTab & Uri.EscapeDataString(message))
                Next
            End If
            Return "TestMode=" & If(testMode, "1", "0") & "<br>" & _
                   "From=" & HttpUtility.HtmlEncode(sender) & "<br>" & _
                   "MessageReceived=" & HttpUtility.HtmlEncode(message) & "<br>" & _
                   "NumberContacts=" & valid.Count & "<br>" & _
                   "InvalidNumbers=" & HttpUtility.HtmlEncode(String.Join(",", invalid)) & "<br>" & _
                   "CreditsRequired=" & creditsRequired & "<br>" & _
                   "CreditsRemaining=" & accountCredits & "<br>"
        End Function
    End Class

    Public Module Program

        ''' <summary>
        ''' SmsGateway port user password credits: answers on http://127.0.0.1:port/ until Enter is
        ''' pressed or the process ends.
        ''' </summary>
        Public Function Main(ByVal args() As String) As Integer
            If args.Length <> 4 Then
                Console.Error.WriteLine("usage: SmsGateway port user password credits")
                Return 2
            End If
            Dim gateway As New Gateway(CInt(args(0)), args(1), args(2), CInt(args(3)))
            gateway.Start()
            Console.WriteLine("SMS gateway on http://127.0.0.1:" & args(0) & "/ (credits, send, messages)")
            If Console.In.ReadLine() Is Nothing Then Threading.Thread.Sleep(Threading.Timeout.Infinite)
            gateway.Stop()
            Return 0
        End Function
    End Module
End Namespace
