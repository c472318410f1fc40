' Assembles one outgoing mail message across several calls and sends it over SMTP with a user name
' and password. The message, the last attachment, the credential and the SMTP client are instance
' fields, so each call adds to the same message: recipients, CC addresses and attachments build up
' until the object is discarded. Callers set the sender, recipients, subject, body and attachments
' first, then call Senden_MitAuthenzierung, which sends whatever has been built so far.
Imports System.Net.Mail

Public Class ClassBWExportEmail
#Region "Declarations"
    Dim Message As New MailMessage
    Dim Attach As Attachment
    Dim SmtpUser As New Net.NetworkCredential
    Dim Smtp As New SmtpClient
#End Region

#Region "Methods"
    Public Function Absender(ByVal Address As String, ByVal DisplayName As String) As String
        Message.From = New MailAddress(Address, DisplayName)
        Return Address & " (" & DisplayName & ")"
    End Function

    Public Function Empfänger(ByVal Address As String, ByVal DisplayName As String) As String
        Message.To.Add(New MailAddress(Address, DisplayName))
        Return Address & " (" & DisplayName & ")"
    End Function

    Public Function WeitereEmpfänger(ByVal Addresses As String) As String
        Dim ccAddresses As String = ""

        Message.CC.Add(Addresses)
 
        For i As Integer = 0 To Message.CC.Count - 1
            ccAddresses &= Message.CC.Item(i).Address & "; "
        Next

        ' Removes the trailing separator; with no CC addresses the result stays an empty string.
        If ccAddresses.EndsWith("; ") Then ccAddresses = ccAddresses.Substring(0, ccAddresses.Length - 2)

        Return ccAddresses
    End Function

    Public Function Nachricht(ByVal Betreff As String, ByVal Text As String) As MailMessage
        Message.Subject = Betreff
        Message.Body = Text

        Return Message
    End Function

    Public Function Nachricht_Einstellungen(ByVal IsTextHTML As Boolean, ByVal Priorität As MailPriority) As MailMessage
        Message.IsBodyHtml = IsTextHTML
        Message.Priority = Priorität

        Return Message
    End Function

    Public Sub Anlage(ByVal Pfad As String)

        ' Each call adds another attachment to the message; Attach keeps only the most recent one.
        Attach = New Attachment(Pfad)
        Message.Attachments.Add(Attach)

    End Sub

    ''' <summary>
    ''' Returns True when Send completes and False on any exception; test only controls whether a
    ''' message box reports the outcome.
    ''' </summary>
    Public Function Senden_MitAuthenzierung(ByVal Kontoname As String, ByVal Password As String, ByVal SmtpAddress As String,
                             Optional ByVal test As Boolean = False) As Boolean
        SmtpUser.UserName = Kontoname
        SmtpUser.Password = Password

        Smtp.UseDefaultCredentials = False
        Smtp.Credentials = SmtpUser
        Smtp.Host = SmtpAddress
        Smtp.DeliveryMethod = SmtpDeliveryMethod.Network

        Try
            Smtp.Send(Message)

            If test Then
                MsgBox("Email erfolgreich versendet!", MsgBoxStyle.Information, "Erfolgsmeldung:")
            End If
            Return True
        Catch ex As Exception

            If test Then
                MsgBox(ex.Message, MsgBoxStyle.Critical, "Fehler in Send_EMail")
            End If
            ' The failure is logged whether or not test is set.
            ClassLoggerSW.Add("ACHTUNG_ FEHLERAUSNAHME", "Fehler in Send_EMail.", ex)
            Return False
        End Try

    End Function

#End Region

End Class
