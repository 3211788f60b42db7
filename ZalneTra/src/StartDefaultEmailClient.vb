''' <summary>
''' Holds recipient, copy, subject, body and attachment path in public fields that must be set
''' before StartEmailClient, which passes the non-blank values to a SendFileTo.MAPI object and calls
''' SendMailPopup.
''' </summary>
Public Class StartDefaultEmailClient
    Public [to] As String = ""
    Public cc As String = ""
    Public subject As String = ""
    Public body As String = ""
    Public attachment As String = ""

    Public Sub StartEmailClient()

        Try


            Dim oMAPI As New SendFileTo.MAPI


            If Trim([to]) <> "" Then
                oMAPI.AddRecipientTo([to])
            End If

            If Trim(cc) <> "" Then
                oMAPI.AddRecipientCC(cc)
            End If


            If Trim(attachment) <> "" Then
                ' An attachment path whose file does not exist is skipped silently.
                If IO.File.Exists(attachment) = True Then
                    oMAPI.AddAttachment(attachment)
                End If

            End If

            oMAPI.SendMailPopup(subject, body)
            oMAPI = Nothing
        Catch ex As Exception
            ' Exceptions stop here in a message box, so callers never see them.
            MsgBox(ex.Message, MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "ElbeVia® Solutions")
        End Try


    End Sub
End Class
