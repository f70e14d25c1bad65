' Stand-in for eBay's Trading API and the mail service, not the real service. This file answers
' /EmailService.asmx: SOAP 1.1 wrapped SendEmail(Info, IncludeIP). Each accepted message is
' appended to mailbox.txt beside the catalogue; the answer is the service's reply string.
Imports System.IO
Imports System.Xml.Linq
Imports <xmlns="http://www.belvirio.com/belvirio/jigarosoftware/">
Imports <xmlns:soap="http://schemas.xmlsoap.org/soap/envelope/">

Public Module Mail

    Public Function Answer(body As Stream) As String
        Dim send = XDocument.Load(body).Root.<soap:Body>.<SendEmail>
        Dim info = send.<Info>
        Dim recipient = info.<Recipient>.Value
        Dim reply As String
        If String.IsNullOrEmpty(recipient) Then
            reply = "Message refused: it has no recipient."
        Else
            File.AppendAllText(MailboxPath,
                "Date: " & Date.UtcNow.ToString("u") & vbLf &
                "From: " & info.<Sender>.Value & vbLf &
                "To: " & recipient & vbLf &
                "Reply-To: " & info.<ReplyTo>.Value & vbLf &
                "Subject: " & info.<Subject>.Value & vbLf &
                "IncludeIP: " & send.<IncludeIP>.Value & vbLf & vbLf &
                info.<Body>.Value & vbLf & "----" & vbLf)
            reply = "Message sent to " & recipient
        End If
        Dim answerXml = <soap:Envelope>
                            <soap:Body>
                                <SendEmailResponse>
                                    <SendEmailResult><%= reply %></SendEmailResult>
                                </SendEmailResponse>
                            </soap:Body>
                        </soap:Envelope>
        Return "<?xml version=""1.0"" encoding=""utf-8""?>" & answerXml.ToString(SaveOptions.DisableFormatting)
    End Function

End Module
