''' <summary>
''' The quote input pane: each input it takes prices both insureds again with the engine, and a
''' refused quote shows the engine's text.
''' </summary>
Public Class InputPaneTests

    ''' <summary>
    ''' The expected figures come from a separate engine, disposed by Using, that is given a copy
    ''' rather than the quote's own Inputs object.
    ''' </summary>
    Private Shared Function Engine(i As Inputs) As Outputs
        Using re As New MoORateEngine
            Dim copy As New Inputs
            copy.Copy(i)
            Return re.Calculate(copy)
        End Using
    End Function

    <Fact>
    Public Sub An_input_changed_in_the_pane_prices_both_insureds_again()
        Using f As New Mainform
            f.Show()
            Dim pane = f.Quote_Inputs_Universal
            ' Read before the mode and elimination boxes change, so the NotEqual check shows the
            ' pane priced the quote again.
            Dim before = pane.GetQuote().ClientPremium.Total.Modal
            pane.cModeMonthly.Checked = True
            pane.cElimDays30.Checked = True
            Dim q = pane.GetQuote()
            Assert.Equal(Mode.Monthly, q.ClientInputs.Mode)
            Assert.Equal(Elim.Days30, q.SpouseInputs.Elim)
            Assert.NotEqual(before, q.ClientPremium.Total.Modal)
            Assert.Equal(Engine(q.ClientInputs).Total.Modal, q.ClientPremium.Total.Modal)
            Assert.Equal(Engine(q.SpouseInputs).Total.Modal, q.SpousePremium.Total.Modal)
            ' The premium box shows both insureds' modal totals summed, with thousands separators
            ' and two decimals; the dollar sign and spaces are stripped before comparing.
            Assert.Equal(Format(q.ClientPremium.Total.Modal + q.SpousePremium.Total.Modal, "#,##0.00"), pane.tPremium.Text.Replace("$", "").Trim())
        End Using
    End Sub

    <Fact>
    Public Sub A_refused_quote_shows_the_engine_text_instead_of_a_premium()
        Using f As New Mainform
            f.Show()
            Dim pane = f.Quote_Inputs_Universal
            Dim q = pane.GetQuote()
            q.ClientInputs.Product = Product.Secure
            q.SpouseInputs.Product = Product.Secure
            ' At age 85 on Secure, the test expects the engine to refuse the client, so the
            ' premium reads 0 and the error marker carries the engine's text.
            q.ClientInputs.Age = 85
            pane.setQuote(q)
            Dim shown = pane.GetQuote()
            Assert.Equal(0D, shown.ClientPremium.Total.Modal)
            Assert.True(pane.cPremiumErrorMessage.Visible)
            Assert.Equal(Engine(shown.ClientInputs).ErrorMessage.Text, pane.cPremiumErrorMessage.ToolTip)
        End Using
    End Sub

End Class
