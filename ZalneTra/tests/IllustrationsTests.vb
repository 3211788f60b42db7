Imports System.IO
Imports System.Text.RegularExpressions

''' <summary>
''' The illustrations: every selected quote priced again and laid out, page kind by page kind, in
''' one document that exports to PDF.
''' </summary>
Public Class IllustrationsTests

    Private Shared Function QuoteFor(state As State, product As Product, both As Boolean, name As String) As quoteToPrint
        Dim c As New Inputs With {.State = state, .Product = product, .Age = 55, .Sex = Sex.Male, .Mmb = 3200, .Mlb = 150000, .BenefitPeriod = BenefitPeriod.Years3}
        c.Inflation = Inflation.B20Percent300
        If Not both Then c.Partners = Partners.OneInsured
        Dim s As New Inputs
        s.Copy(c)
        s.Client = Client.Spouse
        s.Age = 52
        s.Sex = Sex.Female
        Dim q As New quoteToPrint(c, s, name, "Ann Agent", "555-0100", "John", "Doe", "Jane", "Doe", "LIC-42")
        q.show_alternate_1 = True
        q.show_alternate_2 = True
        q.show_inflation_projection = True
        q.show_inflation_all = True
        q.show_break_even = True
        Return q
    End Function

    Private Shared Function PdfText(rpt As report_all_quotes) As String
        Dim pdf = Path.Combine(Path.GetTempPath(), "ZalneTraTest-" & Guid.NewGuid.ToString("N") & ".pdf")
        rpt.ExportToPdf(pdf)
        Dim p = Process.Start(New ProcessStartInfo("pdftotext", """" & pdf & """ -") With {.UseShellExecute = False, .RedirectStandardOutput = True})
        Dim text = p.StandardOutput.ReadToEnd()
        p.WaitForExit()
        File.Delete(pdf)
        Return text
    End Function

    <Fact>
    Public Sub Two_quotes_make_one_document_with_every_page_kind_and_the_priced_figures()
        Dim one = QuoteFor(State.Alabama, Product.Secure, True, "Quote One")
        one.show_cover_page = True
        Dim two = QuoteFor(State.Vermont, Product.Custom, False, "Quote Two")
        Dim all As New Collection From {one, two}

        Dim rpt = generateIllustrations.assembleALLReports(all)

        ' Quote one: cover, quote, two alternates a client each, projection, break even (Secure has
        ' no all-inflations page); quote two adds the Vermont and all-inflations pages.
        Assert.Equal(17, rpt.Pages.Count)
        Dim text = PdfText(rpt)
        Assert.Contains("Ann Agent", text)
        ' The disclaimer's last sentence on every page: the PDF's fonts are as wide as the layout's.
        Assert.Equal(rpt.Pages.Count, Regex.Matches(text, "Premium rates are subject to increase\. A medical exam may be required for coverage\.").Count)
        Using re As New MoORateEngine
            For Each i In {one.c1_input, one.c2_input, two.c1_input}
                Dim copy As New Inputs
                copy.Copy(i)
                Assert.Contains(Format(re.Calculate(copy).Total.Modal, "#,##0.00"), text)
            Next
        End Using
    End Sub

End Class
