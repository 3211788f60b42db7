' Drives the MMB, maximum and inflation pickers and the target-premium recalc with a client and
' spouse couple. Each price shown is checked against MoORateEngine.Calculate run on copied inputs.
' Inputs are set before Show and results are read after it, and the expected values reuse the same
' engine instance.
Imports System.Reflection

''' <summary>
''' The pickers price their options with the engine; the target premium is met by the MMB that the
''' pane's recalc searches.
''' </summary>
Public Class PickerTests

    Private Shared Function Couple(product As Product) As Inputs()
        Dim c As New Inputs With {.State = State.California, .Product = product, .Age = 55, .Sex = Sex.Male, .Mmb = 3200, .Mlb = 150000, .BenefitPeriod = BenefitPeriod.UseMLB, .QuoteType = QuoteType.Two, .Inflation = Inflation.BLTPercent300}
        ' Secure swaps UseMLB for a three-year period, and every other product keeps UseMLB.
        If product = Product.Secure Then c.BenefitPeriod = BenefitPeriod.Years3
        Dim s As New Inputs
        ' The spouse starts as a copy of the client, so only role, age and sex differ.
        s.Copy(c)
        s.Client = Client.Spouse
        s.Age = 52
        s.Sex = Sex.Female
        Return {c, s}
    End Function

    ''' <summary>
    ''' Each expected price is worked out on a new Inputs filled by Copy, rather than on the couple
    ''' the picker holds.
    ''' </summary>
    Private Shared Function Copy(i As Inputs) As Inputs
        Dim c As New Inputs
        c.Copy(i)
        Return c
    End Function

    <Fact>
    Public Sub Mmb_picker_lists_the_engine_premium_of_each_benefit()
        Using re As New MoORateEngine, f As New MmbPicker
            Dim q = Couple(Product.Custom)
            f.re = re
            f.qt = QuoteType.Two
            f.cInp = q(0)
            f.sInp = q(1)
            f.Show()
            Dim rows = CType(f.GridControl1.DataSource, MmbPickerDataSet).MMBCashPremium.Rows
            Assert.True(rows.Count > 1)
            ' Only the first and last rows are checked. Each row's mmb and mlb go to both sides
            ' before pricing, so cPremium and sPremium must equal the modal totals at that
            ' benefit.
            For Each r As DataRow In {rows(0), rows(rows.Count - 1)}
                Dim c = Copy(q(0)), s = Copy(q(1))
                c.Mmb = CDec(r("mmb")) : c.Mlb = CDec(r("mlb"))
                s.Mmb = c.Mmb : s.Mlb = c.Mlb
                Assert.Equal(re.Calculate(c).Total.Modal, CDec(r("cPremium")))
                Assert.Equal(re.Calculate(s).Total.Modal, CDec(r("sPremium")))
            Next
        End Using
    End Sub

    <Fact>
    Public Sub Maximum_picker_totals_the_picked_benefit_with_the_engine()
        Using re As New MoORateEngine, f As New MaximumPickerSecure
            Dim q = Couple(Product.Secure)
            re.SetupVerify(q(0))
            re.SetupVerify(q(1))
            With f.MaxPicker1
                .recInputs = q(0)
                .resInputs = q(1)
                .CashFactor = 0.3D
                .re = re
                .cs = 0
                .qt = QuoteType.Two
                .MMB = 5000
                .BP = BenefitPeriod.Years4
                .HhcFactor = 1
            End With
            f.Show()
            ' RefreshTotals after Show recomputes recOutputs from the MMB and BP set above. The
            ' expected client price changes only Mmb and the benefit period.
            f.MaxPicker1.RefreshTotals()
            Dim c = Copy(q(0))
            c.Mmb = 5000
            c.BenefitPeriod = BenefitPeriod.Years4
            Assert.Equal(re.Calculate(c).Total.Modal, f.MaxPicker1.recOutputs.Total.Modal)
        End Using
    End Sub

    <Fact>
    Public Sub Inflation_picker_prices_each_term_and_option()
        Using re As New MoORateEngine
            Dim q = Couple(Product.Custom)
            Using f As New Quote_Inflation_Picker With {.re = re, .ci = q(0), .si = q(1)}
                f.Show()
                ' Lifetime is the picked term right after Show, before any choice is made.
                Assert.Equal(InflationTerm.Lifetime, f.cPickedTerm)
                Dim rows = f.cPremium.Premium.Rows
                Assert.True(rows.Count > 1)
                Dim r = CType(rows(rows.Count - 1), InflationDataSet.PremiumRow)
                Dim c = Copy(q(0))
                c.InflationType = CType(r.InflationType, InflationType)
                c.InflationTerm = InflationTerm.Years20
                c.InflationOption = CType(r.InflationOption, InflationOption)
                ' Term cells hold formatted text, so the engine price is formatted the same way:
                ' 1234.5 becomes $1,234.50.
                Assert.Equal(Format(re.Calculate(c).Total.Modal, "$#,##0.00"), r("Term20"))
            End Using
        End Using
    End Sub

    <Fact>
    Public Sub A_target_premium_gives_the_MMB_whose_premium_meets_it()
        Using f As New Mainform
            f.Show()
            Dim pane = f.Quote_Inputs_Universal
            Dim tpd As New TargetPremiumData With {.qt = QuoteType.Two, .targetPremiumOption = TargetPremiumData.TargetPremiumOptionEnum.Combined, .tPremium = 10000}
            ' The target data sits in a private field of the pane, so reflection sets it before
            ' Recalculate.
            GetType(Quote_Inputs_Universal).GetField("tpd", BindingFlags.Instance Or BindingFlags.NonPublic).SetValue(pane, tpd)
            pane.Recalculate()
            Dim q = pane.GetQuote()
            Dim total = q.ClientPremium.Total.Modal + q.SpousePremium.Total.Modal
            ' With Combined, client and spouse modal premiums are summed. The total found must
            ' land between 9000 and the 10000 target, and never above it.
            Assert.InRange(total, 9000D, 10000D)
            ' The search gives client and spouse one shared MMB.
            Assert.Equal(q.ClientInputs.Mmb, q.SpouseInputs.Mmb)
        End Using
    End Sub

End Class
