Imports System.Runtime.InteropServices

Namespace SendFileTo

    ''' <summary>
    ''' Opens a new message in the user's own email program through Simple MAPI (MAPISendMail of
    ''' the Windows MAPI32.DLL), with the recipients and attachments added beforehand, so the user
    ''' can check and send it there. Where MAPI32.DLL can't be loaded the call throws, and a failure
    ''' that the email program reports is thrown as an exception too; the user closing the message
    ''' unsent is no failure.
    ''' </summary>
    Public Class MAPI

        Private Const MAPI_LOGON_UI As Integer = &H1
        Private Const MAPI_DIALOG As Integer = &H8
        Private Const MAPI_TO As Integer = 1
        Private Const MAPI_USER_ABORT As Integer = 1

        Private m_Recipients As New List(Of MapiRecipDesc)
        Private m_Attachments As New List(Of String)

        <DllImport("MAPI32.DLL", CharSet:=CharSet.Ansi)> _
        Private Shared Function MAPISendMail(ByVal session As IntPtr, ByVal hwnd As IntPtr, ByVal message As MapiMessage, ByVal flags As Integer, ByVal reserved As Integer) As Integer
        End Function

        Public Sub AddRecipientTo(ByVal email As String)
            Dim recipient As New MapiRecipDesc
            recipient.recipClass = MAPI_TO
            recipient.name = email
            recipient.address = "SMTP:" & email
            m_Recipients.Add(recipient)
        End Sub

        Public Sub AddAttachment(ByVal strAttachmentFileName As String)
            m_Attachments.Add(strAttachmentFileName)
        End Sub

        ''' <summary>
        ''' Shows the new message in the email program, logging on to it first if it asks.
        ''' </summary>
        Public Sub SendMailPopup(ByVal strSubject As String, ByVal strBody As String)
            Dim msg As New MapiMessage
            Dim result As Integer

            msg.subject = strSubject
            msg.noteText = strBody
            msg.recipCount = m_Recipients.Count
            msg.recips = ToUnmanagedArray(m_Recipients)

            Dim files As New List(Of MapiFileDesc)
            For Each strFile As String In m_Attachments
                Dim file As New MapiFileDesc
                ' -1: the attachment is not placed inside the text.
                file.position = -1
                file.path = strFile
                file.name = System.IO.Path.GetFileName(strFile)
                files.Add(file)
            Next
            msg.fileCount = files.Count
            msg.files = ToUnmanagedArray(files)

            Try
                result = MAPISendMail(IntPtr.Zero, IntPtr.Zero, msg, MAPI_LOGON_UI Or MAPI_DIALOG, 0)
            Finally
                FreeUnmanagedArray(Of MapiRecipDesc)(msg.recips, msg.recipCount)
                FreeUnmanagedArray(Of MapiFileDesc)(msg.files, msg.fileCount)
            End Try

            If result > MAPI_USER_ABORT Then
                Throw New Exception("Your email program could not create the email (MAPI error " & result & ").")
            End If
        End Sub

        ''' <summary>
        ''' Copies the items into one block of unmanaged memory, as MAPISendMail reads them.
        ''' </summary>
        Private Shared Function ToUnmanagedArray(Of T)(ByVal items As List(Of T)) As IntPtr
            If items.Count = 0 Then Return IntPtr.Zero

            Dim size As Integer = Marshal.SizeOf(GetType(T))
            Dim block As IntPtr = Marshal.AllocHGlobal(size * items.Count)
            For i As Integer = 0 To items.Count - 1
                Marshal.StructureToPtr(items(i), New IntPtr(block.ToInt64() + i * size), False)
            Next
            Return block
        End Function

        Private Shared Sub FreeUnmanagedArray(Of T)(ByVal block As IntPtr, ByVal count As Integer)
            If block = IntPtr.Zero Then Exit Sub

            Dim size As Integer = Marshal.SizeOf(GetType(T))
            For i As Integer = 0 To count - 1
                Marshal.DestroyStructure(New IntPtr(block.ToInt64() + i * size), GetType(T))
            Next
            Marshal.FreeHGlobal(block)
        End Sub
    End Class

    <StructLayout(LayoutKind.Sequential, CharSet:=CharSet.Ansi)> _
    Friend Class MapiMessage
        Public reserved As Integer
        Public subject As String
        Public noteText As String
        Public messageType As String
        Public dateReceived As String
        Public conversationID As String
        Public flags As Integer
        Public originator As IntPtr
        Public recipCount As Integer
        Public recips As IntPtr
        Public fileCount As Integer
        Public files As IntPtr
    End Class

    <StructLayout(LayoutKind.Sequential, CharSet:=CharSet.Ansi)> _
    Friend Class MapiRecipDesc
        Public reserved As Integer
        Public recipClass As Integer
        Public name As String
        Public address As String
        Public eIDSize As Integer
        Public entryID As IntPtr
    End Class

    <StructLayout(LayoutKind.Sequential, CharSet:=CharSet.Ansi)> _
    Friend Class MapiFileDesc
        Public reserved As Integer
        Public flags As Integer
        Public position As Integer
        Public path As String
        Public name As String
        Public type As IntPtr
    End Class
End Namespace
