Imports VeldaDex.com.belvirio.Email

<Collection("program")>
Public Class MailTests

    Private Shared Function Message(ByVal recipient As String) As EmailInfo
        Dim info As New EmailInfo
        info.Subject = "Bid placed"
        info.Sender = "buyer@veldadex.example"
        info.Recipient = recipient
        info.ReplyTo = "buyer@veldadex.example"
        info.Body = "Maximum bid 46.00 on item 110000000001."
        Return info
    End Function

    <Fact>
    Public Sub SendEmailReachesTheMailboxAndGetsTheReply()
        Dim mailbox As String = IO.Path.Combine(ProgramFixture.Stubs, "mailbox.txt")
        ' The mailbox's length before sending, or 0 when the file doesn't exist yet, lets the test
        ' check only the text this send added, even when the file already holds earlier messages.
        Dim before As Long = If(IO.File.Exists(mailbox), New IO.FileInfo(mailbox).Length, 0)
        Dim reply As String = New EmailService().SendEmail(Message("friend@mail.example"), True)
        Assert.Contains("friend@mail.example", reply)
        Dim added As String = IO.File.ReadAllText(mailbox).Substring(CInt(before))
        Assert.Contains("Bid placed", added)
        Assert.Contains("Maximum bid 46.00 on item 110000000001.", added)
    End Sub

    <Fact>
    Public Sub SendEmailWithoutRecipientIsRefused()
        Dim reply As String = New EmailService().SendEmail(Message(""), False)
        Assert.Contains("no recipient", reply)
    End Sub
End Class
