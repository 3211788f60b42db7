' Checks two outputs. The e-mail test points ZALNETRA_MAIL_DIR at a new folder, sends a message
' with a PDF attachment, and inspects the one .eml file written there. The dump test shows the
' debug form for one state and product and checks its six grids.
Imports System.IO

''' <summary>
''' Output to the outside: the e-mail goes through Simple MAPI to the mail client (its stand-in
''' writes the message as an .eml file); the debug dump shows the rate tables of the quote's state.
''' </summary>
Public Class OutputTests

    <Fact>
    Public Sub E_mail_hands_the_message_and_its_attachment_to_the_mail_client()
        Dim folder = Path.Combine(Path.GetTempPath(), "ZalneTraMail-" & Guid.NewGuid.ToString("N"))
        ' An environment variable set here applies to the whole process for the rest of the run.
        Environment.SetEnvironmentVariable("ZALNETRA_MAIL_DIR", folder)
        Dim pdf = Path.Combine(Path.GetTempPath(), "Doe, John - Illustration.pdf")
        File.WriteAllText(pdf, "%PDF-1.4 illustration")
        Dim mail As New StartDefaultEmailClient With {.to = "agent@example.com", .subject = "Doe, John - Illustration", .body = "Attached.", .attachment = pdf}

        mail.StartEmailClient()

        Dim eml = File.ReadAllText(Directory.GetFiles(folder, "*.eml").Single())
        Assert.Contains("agent@example.com", eml)
        ' The subject is expected as an RFC 2047 encoded word: its UTF-8 bytes in base64 after the
        ' =?utf-8?B? marker.
        Assert.Contains("Subject: =?utf-8?B?" & Convert.ToBase64String(Text.Encoding.UTF8.GetBytes(mail.subject)), eml)
        Assert.Contains("Doe, John - Illustration.pdf", eml)
        ' MIME wraps base64 bodies into short lines, so both CRLF and LF breaks are stripped
        ' before searching for the file's encoded bytes.
        Assert.Contains(Convert.ToBase64String(File.ReadAllBytes(pdf)), eml.Replace(vbCrLf, "").Replace(vbLf, ""))
        File.Delete(pdf)
        Directory.Delete(folder, True)
    End Sub

    <Fact>
    Public Sub Debug_dump_shows_the_six_rate_tables_of_the_state()
        Using f As New Quote_Debug_Dump_Core_Rates With {.State = State.New_York, .Product = Product.Secure}
            f.Show()
            For Each g In {f.BaseGridControl, f.InflationGridControl, f.MiscGridControl, f.NfoGridControl, f.RopGridControl, f.LpoGridControl}
                Assert.True(CType(g.MainView, DevExpress.XtraGrid.Views.Grid.GridView).RowCount > 0, g.Name)
            Next
            ' The first Base row's Id begins with the state's code, so the rows come from the
            ' State set above.
            Assert.StartsWith("NY", CStr(CType(f.BaseGridControl.MainView, DevExpress.XtraGrid.Views.Grid.GridView).GetDataRow(0)("Id")))
        End Using
    End Sub

End Class
