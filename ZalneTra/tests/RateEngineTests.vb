''' <summary>
''' The rate engine prices quotes from the shipped rate sets: one test per job of MoORateEngine,
''' then the keys and layers the prices rest on.
''' </summary>
Public Class RateEngineTests

    ''' <summary>
    ''' Builds a client and spouse that differ only in role, age and sex. Both use a three-year
    ''' benefit period whatever the product.
    ''' </summary>
    Private Shared Function ClientAndSpouse(state As State, product As Product) As Inputs()
        Dim c As New Inputs With {.State = state, .Product = product, .Age = 55, .Sex = Sex.Male, .Mmb = 3200, .Mlb = 150000, .BenefitPeriod = BenefitPeriod.Years3}
        Dim s As New Inputs
        s.Copy(c)
        s.Client = Client.Spouse
        s.Age = 52
        s.Sex = Sex.Female
        Return {c, s}
    End Function

    <Theory>
    <InlineData(State.California)>
    <InlineData(State.Florida)>
    <InlineData(State.New_York)>
    <InlineData(State.Montana)>
    <InlineData(State.Alabama)>
    Public Sub Calculate_prices_client_and_spouse_on_every_product(state As State)
        Using re As New MoORateEngine
            ' Every member of the Product enum is priced for each state in the theory, so a new
            ' product is covered here without edits.
            For Each product As Product In [Enum].GetValues(GetType(Product))
                For Each i In ClientAndSpouse(state, product)
                    Dim o = re.Calculate(i)
                    Assert.True(o.ErrorMessage.Code = MoORateEngine.Err.None, $"{state} {product}: {o.ErrorMessage.Text}")
                    Assert.True(o.Total.Annualized > 0, $"{state} {product}")
                    ' Total must equal the sum of these fourteen layers exactly, so a priced layer
                    ' left out of this sum fails the test.
                    Dim layers = o.BenefitPeriod.Annualized + o.Elim.Annualized + o.HhcOption.Annualized + o.AlfOption.Annualized + o.Cash.Annualized +
                        o.Inflation.Annualized + o.HhcElimWaiver.Annualized + o.SharedCare.Annualized + o.JointWop.Annualized + o.Survivorship.Annualized +
                        o.Nfo.Annualized + o.Rop.Annualized + o.Security.Annualized + o.Lpo.Annualized
                    Assert.Equal(layers, o.Total.Annualized)
                Next
            Next
        End Using
    End Sub

    <Fact>
    Public Sub Calculate_refuses_an_age_out_of_range_with_its_text()
        Using re As New MoORateEngine
            Dim i = ClientAndSpouse(State.Alabama, Product.Secure)(0)
            ' Age 80 trips the age check. The failed quote still returns an output, with a zero
            ' total and the engine's own text for the code.
            i.Age = 80
            Dim o = re.Calculate(i)
            Assert.Equal(MoORateEngine.Err.ApplicationAge, o.ErrorMessage.Code)
            Assert.Equal(re.getErrorMessage(MoORateEngine.Err.ApplicationAge), o.ErrorMessage.Text)
            Assert.NotEqual("", o.ErrorMessage.Text)
            Assert.Equal(0D, o.Total.Annualized)
            ' New York's floor on the monthly benefit is a state rule that comes after the age check.
            i.Age = 55
            i.State = State.New_York
            i.Mmb = 3000
            Assert.Equal(MoORateEngine.Err.New_York_MMB_3100, re.Calculate(i).ErrorMessage.Code)
            ' A Universal policy limit with no monthly benefit is refused before it is divided by.
            i.Product = Product.Universal
            i.BenefitPeriod = BenefitPeriod.UseMLB
            i.Mmb = 0
            ' Verify hands back the error code itself, where Calculate wraps the code in
            ' ErrorMessage.
            Assert.Equal(MoORateEngine.Err.MMB_1500_10000, re.Verify(i))
        End Using
    End Sub

    <Fact>
    Public Sub Base_rate_is_read_under_the_state_duration_sex_and_age_key()
        Using re As New MoORateEngine
            ' Custom prices by policy limit: 100000 at 3100 a month is 968 days (rounded up).
            Dim i = ClientAndSpouse(State.California, Product.Custom)(1)
            i.Age = 33
            i.Mlb = 100000
            i.Mmb = 3100
            Dim o = re.Calculate(i)
            Dim rates = re.DumpCoreRates(State.California, Product.Custom)
            Assert.Equal(968D, o.Duration.Factor)
            ' The spouse side is female, so the row key is CA, then the duration padded to four
            ' digits, then F: CA0968F. Age 33 is read from its Age18 column.
            Assert.Equal(CDec(rates.Base.FindById("CA0968F").Item("Age18")), o.BenefitPeriod.Factor)
            ' The male row at the same duration gives a different factor, which shows that sex is
            ' part of the key.
            Assert.NotEqual(CDec(rates.Base.FindById("CA0968M").Item("Age18")), o.BenefitPeriod.Factor)
        End Using
    End Sub

    <Fact>
    Public Sub Florida_reads_NA_inflation_and_Montana_NA_return_of_premium()
        Using re As New MoORateEngine
            Dim i = ClientAndSpouse(State.Florida, Product.Universal)(0)
            i.Inflation = Inflation.B20Percent300
            i.Rop = Rop.BeforeAge65
            Dim fl = re.Calculate(i)
            ' Florida reads inflation from the NA55MB20 row but Rop from its own FL55M row.
            ' Montana below is the other way round, so which tables fall back to NA depends on the
            ' state.
            Assert.Equal(CDec(re.DumpCoreRates(State.Florida, Product.Universal).Inflation.FindById("NA55MB20").Item("Percent300")), fl.Inflation.Factor)
            Assert.Equal(CDec(re.DumpCoreRates(State.Florida, Product.Universal).Rop.FindById("FL55M").Item("RopBeforeAge65")), fl.Rop.Factor)
            i.State = State.Montana
            Dim mt = re.Calculate(i)
            Assert.Equal(CDec(re.DumpCoreRates(State.Montana, Product.Universal).Inflation.FindById("MT55MB20").Item("Percent300")), mt.Inflation.Factor)
            Assert.Equal(CDec(re.DumpCoreRates(State.Montana, Product.Universal).Rop.FindById("NA55M").Item("RopBeforeAge65")), mt.Rop.Factor)
        End Using
    End Sub

    <Fact>
    Public Sub Each_layer_adds_its_factor_on_the_running_total()
        Using re As New MoORateEngine
            Dim i = ClientAndSpouse(State.Alabama, Product.Universal)(0)
            i.Partners = Partners.None
            i.Elim = Elim.Days30
            i.Mode = Mode.Annual
            Dim o = re.Calculate(i)
            Dim misc = re.DumpCoreRates(State.Alabama, Product.Universal).Misc(0)
            ' Base is the benefit-period factor times Mmb, rounded to cents before any other
            ' factor. Decimal Math.Round rounds halves to even, as the expected values here do.
            Dim base = Math.Round(o.BenefitPeriod.Factor * i.Mmb, 2)
            ' Rate class is not set, so the default inputs are expected to read the Preferred
            ' column. Annual mode and no partners match the inputs above.
            Dim dist = CDec(misc.Item("RateclassPreferred")) * CDec(misc.Item("ModeAnnual")) * CDec(misc.Item("PartnersNone"))
            Assert.Equal(Math.Round(base * dist, 2), o.BenefitPeriod.Annualized)
            Assert.Equal(CDec(misc.Item("ElimDays30")), o.Elim.Factor)
            ' The Elim layer adds only its increase over base. With a base of 100.00 and a factor
            ' of 1.10 that is 10.00, which is then multiplied by dist and rounded to cents again.
            Assert.Equal(Math.Round(Math.Round(base * o.Elim.Factor - base, 2) * dist, 2), o.Elim.Annualized)
            ' Monthly mode rounds each payment, then annualizes it.
            i.Mode = Mode.Monthly
            Dim m = re.Calculate(i)
            ' Modal is the annualized total over twelve, rounded to cents: 1234.56 a year is
            ' 102.88 a month. The monthly annualized total must exceed the annual one.
            Assert.Equal(Math.Round(m.Total.Annualized / 12, 2), m.Total.Modal)
            Assert.True(m.Total.Annualized > o.Total.Annualized)
        End Using
    End Sub

    <Fact>
    Public Sub DumpCoreRates_returns_all_six_tables_filled()
        Using re As New MoORateEngine
            Dim ds = re.DumpCoreRates(State.New_York, Product.Secure)
            For Each t As DataTable In {ds.Base, ds.Inflation, ds.Lpo, ds.Misc, ds.Nfo, ds.Rop}
                Assert.True(t.Rows.Count > 0, t.TableName)
            Next
            ' Base keys follow the same pattern as CA0968F above: state code, four-digit duration,
            ' sex letter.
            Assert.NotNull(ds.Base.FindById("NY2160F"))
        End Using
    End Sub

    <Fact>
    Public Sub DebugData_sets_client_and_spouse_side_by_side()
        Using re As New MoORateEngine
            Dim q = ClientAndSpouse(State.Alabama, Product.Secure)
            Dim co = re.Calculate(q(0)), so = re.Calculate(q(1))
            Dim dt = re.DebugData(q(0), q(1), co, so)
            ' DebugData gives one row per Benefit name, with c and s columns for client and
            ' spouse. The Total row carries each side's annualized total.
            Dim total = dt.Select("Benefit = 'Total'")(0)
            Assert.Equal(co.Total.Annualized, CDec(total("cAnnualized")))
            Assert.Equal(so.Total.Annualized, CDec(total("sAnnualized")))
            ' Values are stored as text, so the client's age is compared as the string 55.
            Assert.Equal("55", dt.Select("Benefit = 'Age'")(0)("cValue"))
        End Using
    End Sub

End Class
