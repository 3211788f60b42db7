' Wraps Simple MAPI's MAPISendMail. Callers queue To and CC recipients and attachment paths on a
' MAPI instance. SendMailPopup then copies those lists into unmanaged arrays of the sequential
' Ansi structures declared below, passes a MapiMessage that points at them, and frees the arrays
' in a Finally whatever the call returns. The structure fields must keep the native order, since
' marshalling lays them out as declared.
Imports System.Runtime.InteropServices

Namespace SendFileTo
    ''' <summary>
    ''' Hands a message to the default mail client through Simple MAPI (MAPISendMail in MAPI32.DLL).
    ''' Recipients and attachments are collected first; SendMailPopup then lets the mail client show
    ''' the message for the user to finish and send.
    ''' </summary>
    Public Class MAPI
        ''' <summary>
        ''' The two flags are combined as 1 Or 8 = 9, which lets the mail client ask for a logon and
        ''' show the message for editing.
        ''' </summary>
        Private Const MAPI_LOGON_UI As Integer = &H1
        Private Const MAPI_DIALOG As Integer = &H8
        ''' <summary>
        ''' Results above this value are treated as errors. 0 and 1 are returned to the caller.
        ''' </summary>
        Private Const MAPI_USER_ABORT As Integer = 1
        ''' <summary>
        ''' These values go into ulRecipClass to mark a recipient as To or CC.
        ''' </summary>
        Private Const MAPI_TO As Integer = 1
        Private Const MAPI_CC As Integer = 2

        <DllImport("MAPI32.DLL")>
        Private Shared Function MAPISendMail(ByVal lhSession As IntPtr, ByVal ulUIParam As IntPtr, ByVal lpMessage As MapiMessage, ByVal flFlags As Integer, ByVal ulReserved As Integer) As Integer
        End Function

        ''' <summary>
        ''' These lists are only ever added to, so a second SendMailPopup on the same instance sends
        ''' to every recipient queued so far.
        ''' </summary>
        Private ReadOnly m_recipients As New List(Of MapiRecipDesc)
        Private ReadOnly m_attachments As New List(Of String)

        Public Sub AddRecipientTo(ByVal email As String)
            AddRecipient(email, MAPI_TO)
        End Sub

        Public Sub AddRecipientCC(ByVal email As String)
            AddRecipient(email, MAPI_CC)
        End Sub

        Public Sub AddAttachment(ByVal strAttachmentFileName As String)
            m_attachments.Add(strAttachmentFileName)
        End Sub

        ''' <summary>
        ''' Returns 0 when the mail client took the message and 1 when the user cancelled it; any
        ''' other answer of the mail client is thrown as an error.
        ''' </summary>
        Public Function SendMailPopup(ByVal strSubject As String, ByVal strBody As String) As Integer
            Dim msg As New MapiMessage()
            msg.lpszSubject = strSubject
            msg.lpszNoteText = strBody
            msg.nRecipCount = m_recipients.Count
            ' An empty list gives IntPtr.Zero, so a message with no recipients passes a null array
            ' with a count of 0.
            msg.lpRecips = ToArray(m_recipients)
            Dim files As New List(Of MapiFileDesc)
            For Each a As String In m_attachments
                Dim f As New MapiFileDesc()
                ' -1 keeps the attachment from being placed at a position in the body text.
                f.nPosition = -1
                f.lpszPathName = a
                ' This is the name shown for the attachment. For example, "C:\a\quote.pdf" gives
                ' "quote.pdf".
                f.lpszFileName = IO.Path.GetFileName(a)
                files.Add(f)
            Next
            msg.nFileCount = files.Count
            msg.lpFiles = ToArray(files)
            Dim result As Integer
            Try
                result = MAPISendMail(IntPtr.Zero, IntPtr.Zero, msg, MAPI_LOGON_UI Or MAPI_DIALOG, 0)
            Finally
                ' The counts must equal the ones ToArray used. The lists do not change during the
                ' call, so they still match.
                FreeArray(Of MapiRecipDesc)(msg.lpRecips, m_recipients.Count)
                FreeArray(Of MapiFileDesc)(msg.lpFiles, files.Count)
            End Try
            If result > MAPI_USER_ABORT Then
                Throw New Exception("The e-mail program could not send the message (MAPI error " & result & ").")
            End If
            Return result
        End Function

        Private Sub AddRecipient(ByVal email As String, ByVal recipClass As Integer)
            Dim r As New MapiRecipDesc()
            r.ulRecipClass = recipClass
            r.lpszName = email
            ' The name gets the bare address and the address gets an explicit SMTP type prefix.
            r.lpszAddress = "SMTP:" & email
            m_recipients.Add(r)
        End Sub

        Private Shared Function ToArray(Of T)(ByVal items As List(Of T)) As IntPtr
            If items.Count = 0 Then Return IntPtr.Zero
            Dim size As Integer = Marshal.SizeOf(GetType(T))
            ' Element i starts at p + i * size. With a size of 24 and 3 items, 72 bytes are
            ' allocated and the items start at offsets 0, 24 and 48.
            Dim p As IntPtr = Marshal.AllocHGlobal(size * items.Count)
            For i As Integer = 0 To items.Count - 1
                ' False is passed because the fresh block holds no earlier structure that would
                ' need freeing.
                Marshal.StructureToPtr(items(i), p + i * size, False)
            Next
            Return p
        End Function

        Private Shared Sub FreeArray(Of T)(ByVal p As IntPtr, ByVal count As Integer)
            ' A zero pointer comes from an empty list, so there is nothing to free.
            If p = IntPtr.Zero Then Return
            Dim size As Integer = Marshal.SizeOf(GetType(T))
            For i As Integer = 0 To count - 1
                ' Frees the Ansi strings that StructureToPtr allocated for each element before the
                ' block itself is released.
                Marshal.DestroyStructure(p + i * size, GetType(T))
            Next
            Marshal.FreeHGlobal(p)
        End Sub
    End Class

    <StructLayout(LayoutKind.Sequential, CharSet:=CharSet.Ansi)>
    Public Class MapiMessage
        Public ulReserved As Integer
        Public lpszSubject As String
        Public lpszNoteText As String
        Public lpszMessageType As String
        Public lpszDateReceived As String
        Public lpszConversationID As String
        Public flFlags As Integer
        Public lpOriginator As IntPtr
        Public nRecipCount As Integer
        Public lpRecips As IntPtr
        Public nFileCount As Integer
        Public lpFiles As IntPtr
    End Class

    <StructLayout(LayoutKind.Sequential, CharSet:=CharSet.Ansi)>
    Public Structure MapiRecipDesc
        Public ulReserved As Integer
        Public ulRecipClass As Integer
        Public lpszName As String
        Public lpszAddress As String
        Public ulEIDSize As Integer
        Public lpEntryID As IntPtr
    End Structure

    <StructLayout(LayoutKind.Sequential, CharSet:=CharSet.Ansi)>
    Public Structure MapiFileDesc
        Public ulReserved As Integer
        Public flFlags As Integer
        Public nPosition As Integer
        Public lpszPathName As String
        Public lpszFileName As String
        Public lpFileType As IntPtr
    End Structure
End Namespace
