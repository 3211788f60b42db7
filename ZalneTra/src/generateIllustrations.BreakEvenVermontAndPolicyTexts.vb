Imports System.Drawing.Printing
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraPivotGrid
Imports System.Data.SqlClient
Imports MoORateEngine
Imports MoORateEngine.Enums

Partial Module generateIllustrations

    ''' <summary>
    ''' Adds one breakEven row for each year offset in colYears, as long as the attained age stays
    ''' at or under 100. Every row repeats the same header texts and adds the inflated monthly
    ''' benefit, the total premium paid so far and the days of benefit needed to recover it. input
    ''' is reset from the snapshot t after every Calculate call and again at the end, so the
    ''' caller's Inputs leave with the values they came in with.
    ''' </summary>
    Private Sub createData_BreakEvenPage(ByRef ds As dsOneQuote, first As String, last As String, input As Inputs, whichone As Integer, quoteName As String, quotepagenumber As Integer)
        ' Snapshot of the incoming options. It is copied back into input after each rate
        ' calculation and before returning.
        Dim t As New Inputs()
        t.Copy(input)
        Dim output As New Outputs
        Dim report_description As String = "The ""Future Monthly Benefit/Cost of Care"" shows the value of the policy's ""Maximum Monthly Benefit"" over time based on the Maximum Monthly Benefit and Inflation Protection option selected, as indicated at the top of this page. This illustration assumes that actual covered expenses are equal to or greater than your Maximum Monthly Benefit and that the full Maximum Monthly Benefit is paid for each month on claim.  The ""Days on Claim to Recover Premium Paid"" figures are calculated by taking the total premium paid divided by the ""Future Monthly Benefit/Cost of Care"" multiplied by 30."
        ' Gives "Client" plus whichone when the names are blank or read "client", so the header
        ' never shows an empty name.
        Dim name = getFullName(first, last, whichone)
        ' Header texts are built once, before the loop, and copied unchanged into every row of the
        ' table.
        Dim header_designed_for As String = "Designed for:  " + name + " - Age: " + t.Age.ToString
        Dim header_benefit_duration As String = "Benefit Duration (NH):  " + getBenefitDurationText(input, False)
        Dim header_mmb As String = "Maximum Monthly Benefit: " + getnursinghome(input.Mmb, True)
        Dim header_cf_benefit As String = "Monthly Cash Benefit (" + getcashpercentage(input) + "% of " + gethhcabbtext(input.State) + "):  " + getcashbenefittext(input.Mmb, input.Cash, input.HhcOption, True)
        Dim header_max_lifetime As String = "Policy Limit: " + getmaxlifetimetext(input.Mmb, input.BenefitPeriod, input.Mlb)
        Dim header_cf_elimination_period As String = "Cash Benefit Elimination Period: " + getcasheliminationtext(input)
        Dim header_rate_class As String = "Rate Classification:  " + getrateclass(t.Rateclass)
        Dim header_elimination_period As String = "Elimination Period:  " + geteliminationperiod(t.Elim, t.HhcElimWaiver, True, input.State)
        Dim header_inflation_protection As String = "Inflation Protection:  " + getinflationprotection(t.InflationOption, t.InflationTerm, t.InflationType, t.Product, t.Inflation)
        Dim header_mode As String = "Mode:  " + getmode(t.Mode, t.Lpo)
        Dim currentinflation = input.Inflation
        ' Number of years premiums are paid under the chosen pay option. Row offsets beyond it
        ' stop adding premium and show a zero annual premium.
        Dim yearsToPay As Integer = getYearsToPay(input.Lpo, input.Age)
        Dim maxdays As Integer = getmaxdays(input)
        Dim currentage As Decimal = input.Age
        ' Offsets 1 to 5 and then 10 to 40 in steps of 5, twelve in all. At issue age 65 every
        ' offset fits under the age-100 cap, so all twelve rows are made. At age 70 the offsets 35
        ' and 40 would pass 100 and are skipped, leaving ten rows.
        Dim colYears As New Collection
        For i As Integer = 1 To 5
            colYears.Add(i)
        Next
        For i As Integer = 10 To 40 Step 5
            colYears.Add(i)
        Next

        ' Year split between the two annual premiums. At 0, every y (at least 1) takes the y > x
        ' branches, and year10Annual times x adds nothing to the total.
        Dim x As Integer = 0
        ' Annualized total premium from the rate engine. input is restored from t right after the
        ' call, so the next calculation starts from the original options.
        output = re.Calculate(input, False)
        input.Copy(t)
        Dim year10Annual As Decimal = output.Total.Annualized
        output = re.Calculate(input, False)
        input.Copy(t)
        Dim yearless10Annual As Decimal = output.Total.Annualized

        For Each y As Integer In colYears
            ' Attained age cap: an offset whose age would pass 100 adds no row.
            If currentage + y <= MAXPROJECTAGE Then
                Dim r As DataRow = ds.Tables("breakEven").NewRow()
                r("header_designed_for") = header_designed_for
                r("header_benefit_duration") = header_benefit_duration
                r("age") = currentage + y
                r("age_header") = "Age"
                r("header_max_lifetime") = header_max_lifetime
                r("header_mmb") = header_mmb
                r("header_cf_benefit") = header_cf_benefit
                r("header_cf_elimination_period") = header_cf_elimination_period
                r("header_rate_class") = header_rate_class
                r("header_elimination_period") = header_elimination_period
                r("header_inflation_protection") = header_inflation_protection
                r("header_mode") = header_mode
                r("quoteName") = quoteName
                ' Monthly benefit after y years of growth. It starts from input.Mmb and uses the
                ' inflation percent and the growth method chosen by InflationTerm.
                Dim futureMmb As Decimal = getfuturevalue(input.Mmb, getinflationpercent(currentinflation), y, getinflationmethod(input.InflationTerm))
                ' Whole dollars with thousands separators; for example 6,500 prints as "$6,500".
                r("future_mmb_benefit") = Format(futureMmb, "$##,##0")
                Dim benefit As Decimal = 0
                Dim premium As Decimal = 0
                ' benefit holds the total premium paid, not a benefit. While premiums are still
                ' due (yearsToPay >= y), it covers y years and the row shows the current annual
                ' premium. After that it stops at yearsToPay years and the annual premium shows 0.
                ' Example with an annual premium of 2,400 and 20 paying years: y = 10 gives 24,000
                ' with 2,400 shown; y = 25 gives 48,000 with 0 shown.
                If yearsToPay >= y Then
                    If y > x Then
                        benefit = RoundToPenny(year10Annual * x)
                        benefit += RoundToPenny(yearless10Annual * (y - x))
                        premium = Format(yearless10Annual, "#,##0.00")
                    Else
                        benefit = RoundToPenny(year10Annual * y)
                        premium = Format(year10Annual, "#,##0.00")
                    End If
                Else
                    ' Payments ended before year y, so only yearsToPay years of premium count
                    ' toward the total.
                    If y > x Then
                        benefit = RoundToPenny(year10Annual * x)
                        benefit += RoundToPenny(yearless10Annual * (yearsToPay - x))
                    Else
                        benefit = RoundToPenny(year10Annual * yearsToPay)
                    End If
                    premium = Format(0, "#,##0.00")
                End If
                ' Months of full benefit needed to match the premium paid, times 30, rounded up to
                ' a whole day. For example, 24,000 / 7,000 = 3.43 months, giving 102.86 and then
                ' 103 days. A zero futureMmb would raise DivideByZeroException.
                Dim daysToRecover As Integer = Math.Ceiling(((benefit / futureMmb) * 30))
                ' premium is reformatted here with a dollar sign and two decimals for display.
                r("annualized_premium") = "$" + Format(premium, "#,##0.00")
                r("days_to_recover") = daysToRecover.ToString
                r("years") = y.ToString
                ' Numeric copy of the offset beside the text in years. Ordered by this column, 10
                ' comes after 5 rather than after 1.
                r("yearsorder") = y
                r("report_description") = report_description
                ' Disclaimer text depends on the page number passed in, so each printed page can
                ' carry its own.
                r("disclaimer") = getPageDisclaimer(quotepagenumber)
                ds.Tables("breakEven").Rows.Add(r)
                r = Nothing
            End If
        Next

        ' Final reset, so the caller's Inputs end with the values they had on entry.
        input.Copy(t)
        t = Nothing

    End Sub

    ''' <summary>
    ''' Adds three alternateVermont rows, for monthly benefits of 3,000, 4,500 and 6,000, each with
    ''' a 90-day elimination period and a duration label. For the Secure product each row also gets
    ''' two modal premiums: one with NLTPercent500 inflation and one with no inflation. input is
    ''' changed per row, reset from t after every Calculate call, and reset again at the end.
    ''' </summary>
    Private Sub createData_AlternateVermont(ByRef ds As dsOneQuote, first As String, last As String, input As Inputs, whichone As Integer, quoteName As String, quotepagenumber As Integer)
        Dim t As New Inputs()
        t.Copy(input)
        Dim output As New Outputs
        Dim name = getFullName(first, last, whichone)
        Dim header_designed_for As String = "Designed for:  " + name + " - Age: " + t.Age.ToString
        Dim header_benefit_duration As String = "Benefit Duration (NH):  " + getBenefitDurationText(input, False)
        Dim header_mmb As String = "Maximum Monthly Benefit: " + getnursinghome(input.Mmb, True)
        Dim header_cf_benefit As String = "Monthly Cash Benefit (" + getcashpercentage(input) + "% of " + gethhcabbtext(input.State) + "):  " + getcashbenefittext(input.Mmb, input.Cash, input.HhcOption, True)
        Dim header_max_lifetime As String = "Policy Limit: " + getmaxlifetimetext(input.Mmb, input.BenefitPeriod, input.Mlb)
        Dim header_cf_elimination_period As String = "Cash Benefit Elimination Period: " + getcasheliminationtext(input)
        Dim header_rate_class As String = "Rate Classification:  " + getrateclass(t.Rateclass)
        Dim header_elimination_period As String = "Elimination Period:  " + geteliminationperiod(t.Elim, t.HhcElimWaiver, True, input.State)
        Dim header_inflation_protection As String = "Inflation Protection:  " + getinflationprotection(t.InflationOption, t.InflationTerm, t.InflationType, t.Product, t.Inflation)
        Dim header_mode As String = "Mode:  " + getmode(t.Mode, t.Lpo)
        Dim colMmbs As New Collection

        ' A Decimal loop with step 1,500, so i takes exactly 3,000, 4,500 and 6,000.
        For i As Decimal = 3000 To 6000 Step 1500
            Dim r As DataRow = ds.Tables("alternateVermont").NewRow()
            r("header_designed_for") = header_designed_for
            r("header_benefit_duration") = header_benefit_duration
            r("header_max_lifetime") = header_max_lifetime
            r("header_mmb") = header_mmb
            r("header_cf_benefit") = header_cf_benefit
            r("header_cf_elimination_period") = header_cf_elimination_period
            r("header_rate_class") = header_rate_class
            r("header_elimination_period") = header_elimination_period
            r("header_inflation_protection") = header_inflation_protection
            r("header_mode") = header_mode
            r("quoteName") = quoteName
            ' Left blank rather than filled, unlike the break-even page.
            r("report_description") = ""
            r("disclaimer") = ""

            input.Elim = Elim.Days90
            r("elimination") = "90 Days"
            input.Mmb = i
            ' Adds one asterisk per step above 1,500: 3,000 gets one, 4,500 two and 6,000 three,
            ' for example "4,500.00**".
            r("mmb") = Format(i, "#,##0.00") + New String("*"c, Convert.ToInt32((i / 1500) - 1))
            ' Besides returning the label, this sets input.BenefitPeriod for the Secure product,
            ' so it has to run before Calculate.
            r("duration") = setAlternateBenefitsforVermont(i, input)

            ' Only the Secure product gets premiums. For other products both premium columns keep
            ' the table's default value.
            If input.Product = Product.Secure Then
                input.Inflation = Inflation.NLTPercent500
                ' Priced with the row's benefit, the 90-day elimination period, the matching
                ' benefit period and NLTPercent500 inflation.
                output = re.Calculate(input, False)
                input.Copy(t)
                ' A Decimal used as a condition is True when it is nonzero, so a zero modal
                ' premium prints as "N/A".
                If output.Total.Modal Then
                    r("inflation_1_premium") = Format(output.Total.Modal, "#,##0.00")
                Else
                    r("inflation_1_premium") = "N/A"
                End If

                ' Copying from t just reset Mmb, BenefitPeriod and Elim to the caller's values.
                ' They are set again here so that the no-inflation premium prices the same benefit
                ' as the first column.
                input.Mmb = i
                r("duration") = setAlternateBenefitsforVermont(i, input)
                input.Inflation = Inflation.None
                input.Elim = Elim.Days90
                output = re.Calculate(input, False)
                input.Copy(t)
                If output.Total.Modal Then
                    r("inflation_3_premium") = Format(output.Total.Modal, "#,##0.00")
                Else
                    r("inflation_3_premium") = "N/A"
                End If
            End If


            ds.Tables("alternateVermont").Rows.Add(r)
            r = Nothing
        Next
        input.Copy(t)
        t = Nothing
    End Sub

    ''' <summary>
    ''' Maps the three alternate benefit amounts to duration labels: 3,000 gives "2 years", 4,500
    ''' gives "3 years" and 6,000 gives "5 years". Any other amount gives an empty label. For the
    ''' Secure product it also writes the matching BenefitPeriod into input; other products leave
    ''' input unchanged.
    ''' </summary>
    Private Function setAlternateBenefitsforVermont(mmb As Integer, ByRef input As Inputs) As String
        Dim l_benefit_duration As String = ""
        Select Case mmb
            Case 3000
                l_benefit_duration = "2 years"
            Case 4500
                l_benefit_duration = "3 years"
            Case 6000
                l_benefit_duration = "5 years"
        End Select
        If input.Product = Product.Secure Then
            Select Case mmb
                Case 3000
                    input.BenefitPeriod = BenefitPeriod.Years2
                Case 4500
                    input.BenefitPeriod = BenefitPeriod.Years3
                Case 6000
                    input.BenefitPeriod = BenefitPeriod.Years5
            End Select
        End If


        Return l_benefit_duration
    End Function

    Private Sub createReport_AlternateVermont(ByRef rpt As report_alternate_vermont, input As Inputs)

    End Sub
    ''' <summary>
    ''' True only for the 20-pay, 10-pay and single-pay options. Lifetime pay and any other value
    ''' give False.
    ''' </summary>
    Public Function isLimitedPay(payperiod As Lpo) As Boolean
        Select Case payperiod
            Case Lpo.Pay20, Lpo.Pay10, Lpo.SinglePay
                Return True
            Case Else
                Return False
        End Select
    End Function

    ''' <summary>
    ''' Adds up the Height of each visible control the report enumerates. Hidden controls add
    ''' nothing, and a report with no visible controls gives 0.
    ''' </summary>
    Private Function getReportHeight(report As DevExpress.XtraReports.UI.XtraReport) As Integer
        Dim rtnHeight As Integer = 0
        For Each rc As DevExpress.XtraReports.UI.XRControl In report
            If rc.Visible Then
                rtnHeight += rc.Height
            End If
        Next
        Return rtnHeight
    End Function

    ''' <summary>
    ''' Lifetime pay counts to toAge (85 unless given) from the current age, so the result goes
    ''' negative once currentAge passes toAge. Pay10 and Pay20 count down from issue age and stop at
    ''' 0. Example: issue age 60 and current age 65 give 5 for Pay10, 15 for Pay20 and 20 for
    ''' Lifetime. Single pay and all other options give 0.
    ''' </summary>
    Public Function getYearsLeftToPay(payperiod As Lpo, issueAge As Integer, currentAge As Integer, Optional toAge As Integer = 85) As Integer
        Select Case payperiod
            Case Lpo.Lifetime
                Return toAge - currentAge
            Case Lpo.Pay10
                If currentAge - issueAge >= 10 Then
                    Return 0
                Else
                    Return 10 - (currentAge - issueAge)
                End If
            Case Lpo.Pay20
                If currentAge - issueAge >= 20 Then
                    Return 0
                Else
                    Return 20 - (currentAge - issueAge)
                End If
            Case Else
                Return 0
        End Select
    End Function

    ''' <summary>
    ''' Steps along the chain Preferred, Select, ClassI, ClassII. ClassII and any unlisted value
    ''' wrap around to Preferred.
    ''' </summary>
    Public Function getNextWorseRateClass(rate As Rateclass) As Rateclass
        Select Case rate
            Case Rateclass.Preferred
                Return Rateclass.Select
            Case Rateclass.Select
                Return Rateclass.ClassI
            Case Rateclass.ClassI
                Return Rateclass.ClassII
            Case Else
                Return Rateclass.Preferred
        End Select
    End Function

    ''' <summary>
    ''' Display name for each product. The two _WISE variants add a prefix to the name of their base
    ''' product, and any product not listed gives an empty string.
    ''' </summary>
    Public Function getProductName(p As Product) As String
        Dim rtn As String = ""
        Select Case p
            Case Product.Secure
                rtn = "ElbeVia" & Chr(174) & " Secure Solution"
            Case Product.Secure_WISE
                rtn = "Northfield Staff Plan ElbeVia" & Chr(174) & " Secure Solution"
            Case Product.Custom
                rtn = "ElbeVia" & Chr(174) & " Custom Solution"
            Case Product.Custom_WISE
                rtn = "Northfield Staff Plan ElbeVia" & Chr(174) & " Custom Solution"
            Case Product.Universal
                rtn = "ElbeVia" & Chr(174) & " Universal"
            Case Else
                rtn = ""
        End Select
        Return rtn
    End Function

    Public Function getProductDescription() As String
        Return "Tax Qualified Long-Term Care Insurance Policy Illustration"
    End Function

    Public Function getDisclaimerGeneral(state As State) As String
        Dim l_rtn As String = "This is a proposal, not an offer, and is subject to underwriting.  This policy may not cover all of the costs associated with long-term care incurred during the period of coverage.  Please carefully review the accompanying outline of coverage for a full description of policy benefits and policy limitations and exclusions. Premium rates are subject to increase. A medical exam may be required for coverage."
        Return l_rtn
    End Function

    ''' <summary>
    ''' Builds the policy form line for client 1. It adds a second form for client 2 only when both
    ''' clients are quoted and their association discounts differ. The base is LTC13, or LTC09M for
    ''' California. A state-specific state adds "-" and its abbreviation, and any of the three 5%
    ''' discounts adds "-AG". Example: a California client with a 5% producer discount gets "Policy
    ''' Form: LTC09M-CA-AG".
    ''' </summary>
    Public Function getPolicyForm(qt As quoteToPrint) As String
        Dim policyForm As String = "Policy Form: LTC13"
        If qt.c1_input.State = State.California Then
            policyForm = "Policy Form: LTC09M"
        End If

        If isPolicyFormStateSpecific(qt.c1_input.State) Then
            policyForm &= "-" + getStateAbb(qt.c1_input.State)
        End If
        ' Any one of the three 5% discounts is enough for the "-AG" suffix; it is appended once
        ' however many apply.
        If qt.c1_input.AssociationDiscount = AssociationDiscount.Percent5 Or
            qt.c1_input.CommonEmployerDiscount = CommonEmployerDiscount.Percent5 Or
            qt.c1_input.ProducerDiscount = ProducerDiscount.Percent5 Then
            policyForm &= "-AG"
        End If

        ' When both clients share the same association discount, one form covers them and nothing
        ' more is appended.
        If qt.quoteBoth = True And qt.c1_input.AssociationDiscount <> qt.c2_input.AssociationDiscount Then
            ' The second form's base is chosen from client 1's state. Its state suffix and
            ' discount suffix come from client 2's own inputs.
            If qt.c1_input.State <> State.California Then
                policyForm &= ", LTC13"
            Else
                policyForm += ", LTC09M"
            End If
            If isPolicyFormStateSpecific(qt.c2_input.State) Then
                policyForm &= "-" + getStateAbb(qt.c2_input.State)
            End If
            If qt.c2_input.AssociationDiscount = AssociationDiscount.Percent5 Or
                qt.c2_input.CommonEmployerDiscount = CommonEmployerDiscount.Percent5 Or
                qt.c2_input.ProducerDiscount = ProducerDiscount.Percent5 Then
                policyForm &= "-AG"
            End If

        End If
        Return policyForm
    End Function

    ''' <summary>
    ''' Only California returns True, so getPolicyForm adds a state suffix for California alone.
    ''' </summary>
    Public Function isPolicyFormStateSpecific(state As State) As Boolean
        Dim rtn As Boolean = False
        If state = State.California Then
            rtn = True
        End If
        Return rtn
    End Function

    Public Function getUoOFormNumber(state As State) As String
        getUoOFormNumber = ""
    End Function

    ''' <summary>
    ''' Two-letter postal code for each state, with the District of Columbia included. Any unlisted
    ''' value gives an empty string.
    ''' </summary>
    Public Function getStateAbb(state As State) As String
        Select Case state
            Case State.Alabama
                Return "AL"
            Case State.Alaska
                Return "AK"
            Case State.Arizona
                Return "AZ"
            Case State.Arkansas
                Return "AR"
            Case State.California
                Return "CA"
            Case State.Colorado
                Return "CO"
            Case State.Connecticut
                Return "CT"
            Case State.Delaware
                Return "DE"
            Case State.District_of_Columbia
                Return "DC"
            Case State.Florida
                Return "FL"
            Case State.Georgia
                Return "GA"
            Case State.Hawaii
                Return "HI"
            Case State.Idaho
                Return "ID"
            Case State.Illinois
                Return "IL"
            Case State.Indiana
                Return "IN"
            Case State.Iowa
                Return "IA"
            Case State.Kansas
                Return "KS"
            Case State.Kentucky
                Return "KY"
            Case State.Louisiana
                Return "LA"
            Case State.Maine
                Return "ME"
            Case State.Maryland
                Return "MD"
            Case State.Massachusetts
                Return "MA"
            Case State.Michigan
                Return "MI"
            Case State.Minnesota
                Return "MN"
            Case State.Mississippi
                Return "MS"
            Case State.Missouri
                Return "MO"
            Case State.Montana
                Return "MT"
            Case State.Nebraska
                Return "NE"
            Case State.Nevada
                Return "NV"
            Case State.New_Hampshire
                Return "NH"
            Case State.New_Jersey
                Return "NJ"
            Case State.New_Mexico
                Return "NM"
            Case State.New_York
                Return "NY"
            Case State.North_Carolina
                Return "NC"
            Case State.North_Dakota
                Return "ND"
            Case State.Ohio
                Return "OH"
            Case State.Oklahoma
                Return "OK"
            Case State.Oregon
                Return "OR"
            Case State.Pennsylvania
                Return "PA"
            Case State.Rhode_Island
                Return "RI"
            Case State.South_Carolina
                Return "SC"
            Case State.South_Dakota
                Return "SD"
            Case State.Tennessee
                Return "TN"
            Case State.Texas
                Return "TX"
            Case State.Utah
                Return "UT"
            Case State.Vermont
                Return "VT"
            Case State.Virginia
                Return "VA"
            Case State.Washington
                Return "WA"
            Case State.West_Virginia
                Return "WV"
            Case State.Wisconsin
                Return "WI"
            Case State.Wyoming
                Return "WY"
            Case Else
                Return ""
        End Select
    End Function

    Public Function getUnderwrittenBy(state As State) As String
        Dim rtn As String = "Underwritten by Northwind Life Company – 100 Harbor Plaza – Springfield, NE  68000"
        Return rtn
    End Function

    ''' <summary>
    ''' Replaces the placeholder names that getFullName makes for blank names with generic wording.
    ''' When both clients are quoted, "Client1" in the first name or "Client2" in the second gives
    ''' "Valued Clients" for both, even if the other name is real. A single "Client1" gives "Valued
    ''' Client".
    ''' </summary>
    Public Function getDesignedFor(quotingBoth As Boolean, c1name As String, Optional c2name As String = "") As String
        Dim rtn As String

        If quotingBoth Then
            If c1name = "Client1" Or c2name = "Client2" Then
                rtn = "Valued Clients"
            Else
                rtn = c1name + " & " + c2name
            End If

        Else
            If c1name = "Client1" Then
                rtn = "Valued Client"
            Else
                rtn = c1name
            End If
        End If
        Return rtn
    End Function

    ''' <summary>
    ''' With no last name, the first name is used as given. A blank first name, or one that reads
    ''' "client" in any case, becomes "Client" plus whichone, for example "Client2". With a last
    ''' name, both parts are trimmed and joined, and the outer Trim drops the leading space when the
    ''' first name is blank.
    ''' </summary>
    Public Function getFullName(first As String, last As String, Optional whichone As Integer = 1) As String
        Dim rtn As String
        If Trim(last) = "" Then
            If Trim(first) = "" Then
                rtn = "Client" + whichone.ToString
            Else
                If Trim(UCase(first)) = "CLIENT" Then
                    rtn = "Client" + whichone.ToString
                Else
                    rtn = first
                End If
            End If
        Else
            rtn = Trim(Trim(first) + " " + Trim(last))
        End If
        Return rtn

    End Function

    ''' <summary>
    ''' Custom and Custom_WISE products with a lifetime maximum (Mlb other than -1) get their
    ''' duration in months from Mlb / Mmb. Fixed periods give 24 to 72 months. Example: Mlb 150,000
    ''' and Mmb 4,000 give 37.5 months and print "3.1 years (37.5 months)"; condensed, they print
    ''' "3.1". A period with no month count gives an empty string.
    ''' </summary>
    Public Function getBenefitDurationText(input As Inputs, condensed As Boolean) As String
        Dim rtn As String = ""
        Dim benefitPeriodMonths As Decimal = 0
        Dim BenefitPeriod As BenefitPeriod = input.BenefitPeriod
        If (input.Product = MoORateEngine.Enums.Product.Custom And input.Mlb <> -1) Or (input.Product = MoORateEngine.Enums.Product.Custom_WISE And input.Mlb <> -1) Then
            BenefitPeriod = MoORateEngine.Enums.BenefitPeriod.UseMLB
        End If

        Select Case BenefitPeriod
            Case BenefitPeriod.Years2
                benefitPeriodMonths = 24
            Case BenefitPeriod.Years3
                benefitPeriodMonths = 36
            Case BenefitPeriod.Years4
                benefitPeriodMonths = 48
            Case BenefitPeriod.Years5
                benefitPeriodMonths = 60
            Case BenefitPeriod.Years6
                benefitPeriodMonths = 72
            Case BenefitPeriod.UseMLB
                benefitPeriodMonths = (input.Mlb / input.Mmb)
            Case Else
                benefitPeriodMonths = 0
        End Select

        If benefitPeriodMonths <> 0 Then
            If condensed Then
                ' Years are rounded to one decimal with midpoints away from zero, so 2.25 shows as
                ' 2.3.
                rtn = Math.Round((benefitPeriodMonths / 12), 1, MidpointRounding.AwayFromZero)
            Else
                rtn = Math.Round((benefitPeriodMonths / 12), 1, MidpointRounding.AwayFromZero) & " years" & rtn & " (" & Math.Round(benefitPeriodMonths, 1, MidpointRounding.AwayFromZero) & " months)"
            End If
        End If
        Return rtn
    End Function

    ''' <summary>
    ''' Duration of the cash benefit: the policy limit from getmaximumlifetime divided by the
    ''' monthly cash amount, given in years and months. For example, a 180,000 limit paid at 2,000 a
    ''' month lasts 90 months, or 7.5 years. A zero cash amount skips the division and gives "0
    ''' years (0.0 months)".
    ''' </summary>
    Public Function getCashBenefitDurationText(input As Inputs) As String
        Dim rtn As String = ""
        Dim balance As Decimal = 0
        Dim cashValue As Decimal = 0
        Dim BenefitPeriod As BenefitPeriod = input.BenefitPeriod
        Dim cbFactor = getcashbenefitfactor(input.Cash)
        Dim hhcFactor = gethhcfactor(input.HhcOption)

        If (input.Product = MoORateEngine.Enums.Product.Custom And input.Mlb <> -1) Or (input.Product = MoORateEngine.Enums.Product.Custom_WISE And input.Mlb <> -1) Then
            BenefitPeriod = MoORateEngine.Enums.BenefitPeriod.UseMLB
        End If
        cashValue = getcashbenefitdecimal(input.Mmb, input.Cash, input.HhcOption)
        If cashValue <> 0 Then
            balance = getmaximumlifetime(input.Mmb, input.BenefitPeriod, input.Mlb) / cashValue
        End If


        If balance <> 0 Then
            rtn = Math.Round((balance / 12), 1, MidpointRounding.AwayFromZero) & " years" & rtn & " (" & Math.Round(balance, 1, MidpointRounding.AwayFromZero) & " months)"
        Else
            rtn = "0 years (0.0 months)"
        End If
        Return rtn
    End Function

    ''' <summary>
    ''' Label only for the fixed benefit periods. UseMLB and any other value give an empty string.
    ''' </summary>
    Public Function getbenefitdurationYrs(ben As BenefitPeriod) As String
        Select Case ben
            Case BenefitPeriod.Years2
                Return "2 years"
            Case BenefitPeriod.Years3
                Return "3 years"
            Case BenefitPeriod.Years4
                Return "4 years"
            Case BenefitPeriod.Years5
                Return "5 years"
            Case BenefitPeriod.Years6
                Return "6 years"
            Case Else
                Return ""
        End Select
    End Function

    ''' <summary>
    ''' Display name for each rate class. Unlisted values give an empty string.
    ''' </summary>
    Public Function getrateclass(rc As Rateclass) As String
        Select Case rc
            Case Rateclass.ClassI
                Return "Class I"
            Case Rateclass.ClassII
                Return "Class II"
            Case Rateclass.Preferred
                Return "Preferred"
            Case Rateclass.Select
                Return "Select"
            Case Else
                Return ""
        End Select
    End Function

    ''' <summary>
    ''' Builds the elimination period text. Header text reads "Calendar Days" and shows a home care
    ''' waiver in parentheses; other text reads "Days" and adds " / 0 Days" and the abbreviation.
    ''' The waiver is shown only when the nursing home period is not already 0. Example: 90 days
    ''' with the waiver, in a header, reads "90 Calendar Days (0 Day for " plus the abbreviation and
    ''' ")". An Elim value outside the six listed leaves only the suffix.
    ''' </summary>
    Public Function geteliminationperiod(nhelim As Elim, hhcZero As HhcElimWaiver, forHeader As Boolean, state As State) As String
        Dim originaltext As String = ""
        Select Case nhelim
            Case Elim.Days0
                originaltext = "0"
            Case Elim.Days30
                originaltext = "30"
            Case Elim.Days60
                originaltext = "60"
            Case Elim.Days90
                originaltext = "90"
            Case Elim.Days180
                originaltext = "180"
            Case Elim.Days365
                originaltext = "365"
        End Select

        If forHeader Then
            originaltext = originaltext + " Calendar Days"

        Else
            originaltext = originaltext + " Days"
        End If
        If hhcZero = HhcElimWaiver.Yes And nhelim <> Elim.Days0 Then
            If forHeader Then
                originaltext = originaltext + " (0 Day for " + gethhcabbtext(state) + ")"
            Else
                originaltext = originaltext + " / 0 Days " & gethhcabbtext(state) & ""
            End If
        End If
        geteliminationperiod = originaltext
    End Function


    ''' <summary>
    ''' Two-line header with the cash benefit first and the monthly maximum second, split by a line
    ''' feed and shown in whole dollars. The cash amount is derived from mmb, cash and hhc.
    ''' </summary>
    Public Function getcashfirstmmbheader(mmb As Decimal, cash As Cash, hhc As HhcOption) As String
        Dim cashvalue As Decimal = getcashbenefitdecimal(mmb, cash, hhc)
        Return "$" + Format(cashvalue, "##,##0") + "/" + vbLf + "$" + (Format(mmb, "##,##0"))
    End Function

    ''' <summary>
    ''' Same two amounts as getcashfirstmmbheader, in reverse order: the monthly maximum on the
    ''' first line and the cash amount on the second.
    ''' </summary>
    Public Function getmmbcashfirstheader(mmb As Decimal, cash As Cash, hhc As HhcOption) As String
        Dim cashvalue As Decimal = getcashbenefitdecimal(mmb, cash, hhc)
        Return "$" + (Format(mmb, "##,##0")) + "/" + vbLf + "$" + Format(cashvalue, "##,##0")
    End Function

End Module
