Imports System.IO

''' <summary>
''' Output to the outside: the e-mail goes through Simple MAPI to the mail client (its stand-in
''' writes the message as an .eml file).
''' </summary>
Public Class OutputTests

    <Fact>
    Public Sub E_mail_hands_the_message_and_its_attachment_to_the_mail_client()
        Dim folder = Path.Combine(Path.GetTempPath(), "ZalneTraMail-" & Guid.NewGuid.ToString("N"))
        Environment.SetEnvironmentVariable("ZALNETRA_MAIL_DIR", folder)
        Dim pdf = Path.Combine(Path.GetTempPath(), "Doe, John - Illustration.pdf")
        File.WriteAllText(pdf, "%PDF-1.4 illustration")
        Dim mail As New StartDefaultEmailClient With {.to = "agent@example.com", .subject = "Doe, John - Illustration", .body = "Attached.", .attachment = pdf}

        mail.StartEmailClient()

        Dim eml = File.ReadAllText(Directory.GetFiles(folder, "*.eml").Single())
        Assert.Contains("agent@example.com", eml)
        Assert.Contains("Subject: =?utf-8?B?" & Convert.ToBase64String(Text.Encoding.UTF8.GetBytes(mail.subject)), eml)
        Assert.Contains("Doe, John - Illustration.pdf", eml)
        Assert.Contains(Convert.ToBase64String(File.ReadAllBytes(pdf)), eml.Replace(vbCrLf, "").Replace(vbLf, ""))
        File.Delete(pdf)
        Directory.Delete(folder, True)
    End Sub

End Class
