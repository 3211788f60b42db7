Partial Module generateIllustrations

    ''' <summary>
    ''' Fills one row of the quotePage table from the quote's inputs. The row always has client 1's
    ''' columns, and also client 2's plus the combined totals when qt.quoteBoth is set. It adds the
    ''' row to ds and accepts changes on the whole dataset.
    ''' </summary>
    Private Sub createData_QuotePage(ByRef ds As dsOneQuote, ByVal qt As quoteToPrint) 'quotes for single client

        ' These two Inputs objects are snapshots taken before any calculation. qt's own inputs are
        ' restored from them afterwards, so every later read of qt.c1_input or qt.c2_input sees
        ' what was entered, not what Calculate may have changed.
        Dim c1_input As New MoORateEngine.Inputs
        Dim c2_input As New MoORateEngine.Inputs
        c1_input.Copy(qt.c1_input) 'this object can change when running quotes (e.g. 5 years),the copy saves it
        c2_input.Copy(qt.c2_input) 'this object can change when running quotes (e.g. 5 years),the copy saves it

        Dim quote As New MoORateEngine.Outputs
        ' Calculate is given qt.c1_input itself rather than the snapshot, so the restore on the
        ' next lines must come before any field below reads client 1's inputs.
        quote = re.Calculate(qt.c1_input, False) 'run the calculation
        Dim discount_count As Integer
        qt.c1_input.Copy(c1_input) 'this object can change when running quotes (e.g. 5 years),reset it here for use later

        ' NewRow only builds a detached row with the table's columns. The row joins the table near
        ' the end, after every column has been set, so columns never set here keep their column
        ' defaults.
        Dim dr As DataRow = ds.Tables("quotePage").NewRow
        ' Single-client wording at first; the quoteBoth branch overwrites it with both names.
        dr("designed_for") = getDesignedFor(False, getFullName(qt.client_1_first_name, qt.client_1_last_name, 1), "")
        ' Also overwritten in the quoteBoth branch, which keeps the mode word only when both
        ' clients' mode text matches.
        dr("header_modal_premium") = "Your " & getMode(qt.c1_input.Mode, qt.c1_input.Lpo) & " Premium"
        ' The cash header is built from client 1's inputs and state only, even on a joint quote.
        dr("header_cash_first") = "Cash Benefits (" & getCashPercentage(qt.c1_input) & "% of " & getHhcAbbtext(qt.c1_input.State) & ")"
        dr("client_1_name_and_age") = getfirstname(qt.client_1_first_name, 1) & ": Age " & qt.c1_input.Age
        dr("client_1_first_name") = getfirstname(qt.client_1_first_name, 1)
        dr("client_1_gender") = getgendertext(qt.c1_input)
        ' New Jersey gets a fixed header text; other states build it from the state's HHC wording
        ' and abbreviation. In a joint quote, client 2's state later overwrites this column.
        If qt.c1_input.State = MoORateEngine.Enums.State.New_Jersey Then
            dr("header_basic_services") = "Home Health Care (HHC) / Adult Day Care"
        Else
            dr("header_basic_services") = gethhctext(qt.c1_input.State) & " (" & getHhcAbbtext(qt.c1_input.State) & ")"
        End If
        ' The four spouse-benefit headers are set only for California; for other states these
        ' columns keep their defaults.
        If qt.c1_input.State = MoORateEngine.Enums.State.California Then
            dr("header_spouse_shared") = "Spouse Shared Care"
            dr("header_spouse_security") = "Spouse Security Benefit"
            dr("header_spouse_waiver") = "Spouse Waiver of Premium"
            dr("header_spouse_survivorship") = "Spouse Survivorship"
        End If
        dr("header_assisted_living") = getalftext(qt.c1_input.State)

        ' Only the Secure and Custom product families are matched. Secure products show "0"
        ' professional services; any other product leaves the column unset.
        Select Case qt.c1_input.Product
            Case MoORateEngine.Enums.Product.Secure, MoORateEngine.Enums.Product.Secure_WISE
                dr("client_1_professional_services") = "0"
            Case MoORateEngine.Enums.Product.Custom, MoORateEngine.Enums.Product.Custom_WISE
                dr("client_1_professional_services") = getProfessionalServices(qt.c1_input, False) 'professional services
        End Select
        dr("client_1_benefit_duration") = getBenefitDurationText(qt.c1_input, False)
        ' The maximum lifetime text is derived from the monthly maximum benefit, the benefit
        ' period and Mlb together.
        dr("client_1_maximum_lifetime") = getmaxlifetimetext(qt.c1_input.Mmb, qt.c1_input.BenefitPeriod, qt.c1_input.Mlb) 'maximum lifetime
        dr("client_1_basic_services") = getbasicservices(qt.c1_input.Mmb, qt.c1_input.HhcOption, False) 'basic services
        dr("client_1_cash_first_duration") = getCashBenefitDurationText(qt.c1_input)
        dr("client_1_rate_class") = getrateclass(qt.c1_input.Rateclass) 'rate class
        ' The HHC elimination waiver and state are passed along with Elim, so the displayed period
        ' depends on both.
        dr("client_1_elimination_period") = getEliminationPeriod(qt.c1_input.Elim, qt.c1_input.HhcElimWaiver, False, qt.c1_input.State) 'elimination period
        dr("client_1_inflation_protection") = getinflationprotection(qt.c1_input.InflationOption, qt.c1_input.InflationTerm, qt.c1_input.InflationType, qt.c1_input.Product, qt.c1_input.Inflation) 'inflation protection
        dr("quoteName") = qt.quoteName
        dr("client_1_nursing_home") = getnursinghome(qt.c1_input.Mmb, False)
        dr("client_1_assisted_living") = getassistedliving(qt.c1_input, False)
        dr("client_1_waiver_of_elimination") = getwaiverofelimination(qt.c1_input.HhcElimWaiver)
        dr("client_1_spouse_shared") = getspouseshared(qt.c1_input.SharedCare)
        dr("client_1_spouse_security") = getspousesecurity(qt.c1_input.Security)
        dr("client_1_spouse_waiver") = getspousewaiver(qt.c1_input.JointWop)
        dr("client_1_spouse_survivorship") = getspousesurvivorship(qt.c1_input.Survivorship)
        ' All three return-of-premium columns test the same Rop choice against a different Rop
        ' enum value. This gives the report one field per option.
        dr("client_1_return_of_premium") = getreturnofpremium(qt.c1_input.Rop, MoORateEngine.Enums.Rop.MmbX3LessClaims)
        dr("client_1_return_of_premium_65") = getreturnofpremium(qt.c1_input.Rop, MoORateEngine.Enums.Rop.BeforeAge65)
        dr("client_1_return_of_premium_full") = getreturnofpremium(qt.c1_input.Rop, MoORateEngine.Enums.Rop.LessClaims)

        dr("client_1_nonforfeiture") = getnonforfeiture(qt.c1_input.Nfo)
        'new cash first options
        dr("client_1_cash_first") = getcashbenefittext(qt.c1_input.Mmb, qt.c1_input.Cash, qt.c1_input.HhcOption, False)
        dr("client_1_cash_first_elimination") = getCashEliminationText(qt.c1_input)

        dr("client_1_professional_increase") = getprofessionalincrease(qt.c1_input)
        dr("client_1_partnership") = getpartnership(qt.c1_input.Partnership)
        dr("client_1_premium_payment_period") = getpremiumpaymentperiod(qt.c1_input.Lpo)

        'get the marriage status
        'Marriage details
        dr("client_1_marriage_household_value") = Getmarriagestatus(qt.c1_input.Partners, qt.c1_input.State)

        ' Format turns the modal total into text with thousands separators and two decimals. For
        ' example, 1234.5 becomes "1,234.50".
        dr("client_1_modal_premium") = Format(quote.Total.Modal, "#,##0.00") 'premium
        ' The amount to collect is derived from both the inputs and the calculated Outputs, not
        ' from the modal total alone.
        dr("client_1_amount_to_collect") = getamounttocollect(qt.c1_input, quote)

        'Premiums on other mode
        dr("client_1_annual_premium") = getotherModepremium(qt.c1_input, quote, MoORateEngine.Enums.Mode.Annual)
        dr("client_1_semi_annual_premium") = getotherModepremium(qt.c1_input, quote, MoORateEngine.Enums.Mode.SemiAnnual)
        dr("client_1_quarterly_premium") = getotherModepremium(qt.c1_input, quote, MoORateEngine.Enums.Mode.Quarterly)
        dr("client_1_monthly_premium") = getOtherModePremium(qt.c1_input, quote, MoORateEngine.Enums.Mode.Monthly)

        'Client premiums
        If qt.c1_input.State = MoORateEngine.Enums.State.Texas Then
            dr("client_1_inflation_protection_premium") = quote.Inflation.Modal
            dr("client_1_nonforfeiture_premium") = quote.Nfo.Modal
            dr("client_1_waiver_of_elimination_premium") = quote.HhcElimWaiver.Modal

            ' The professional increase premium is the Hhc component's modal amount and is filled
            ' in only when Hhc is Professional.
            If qt.c1_input.Hhc = MoORateEngine.Enums.Hhc.Professional Then
                dr("client_1_professional_increase_premium") = quote.Hhc.Modal
            End If

            dr("client_1_spouse_waiver_premium") = quote.JointWop.Modal
            dr("client_1_spouse_survivorship_premium") = quote.Survivorship.Modal
            dr("client_1_spouse_shared_premium") = quote.SharedCare.Modal
            dr("client_1_spouse_security_premium") = quote.Security.Modal
            dr("client_1_return_of_premium_premium") = quote.Rop.Modal
        End If
        ' The counter tracks how many of client 1's discounts are nonzero. For a single client,
        ' that count alone decides whether the discount headers get an asterisk.
        discount_count = 0
        'Client discounts
        dr("client_1_group_discount") = getdiscount(qt.c1_input, quote, "group")
        ' Each test reads back the value just stored in the row. For example, group 12.50 and
        ' married 30.00 with the rest zero gives a count of 2.
        If dr("client_1_group_discount") <> 0 Then discount_count += 1
        dr("client_1_marriage_household_discount") = getdiscount(qt.c1_input, quote, "married")
        If dr("client_1_marriage_household_discount") <> 0 Then discount_count += 1
        dr("client_1_rate_discount") = getdiscount(qt.c1_input, quote, "rateclass")
        If dr("client_1_rate_discount") <> 0 Then discount_count += 1
        dr("client_1_producer_discount") = getdiscount(qt.c1_input, quote, "producer")
        If dr("client_1_producer_discount") <> 0 Then discount_count += 1
        dr("client_1_common_employer_discount") = getdiscount(qt.c1_input, quote, "commonemployer")
        If dr("client_1_common_employer_discount") <> 0 Then discount_count += 1

        ' Joint quote: client 2 is calculated, and the shared headers are rewritten to suit both
        ' clients.
        If qt.quoteBoth Then
            Dim quote_2 As New MoORateEngine.Outputs
            ' Same pattern as client 1: calculate on qt.c2_input, then restore it from the
            ' snapshot before its fields are read below.
            quote_2 = re.Calculate(qt.c2_input, False) 'run the calculation
            qt.c2_input.Copy(c2_input) 'this object can change when running quotes (e.g. 5 years),reset it here for use later

            dr("designed_for") = getDesignedFor(True, getFullName(qt.client_1_first_name, qt.client_1_last_name, 1), getFullName(qt.client_2_first_name, qt.client_2_last_name, 2))
            Dim mode_1 As String = getMode(qt.c1_input.Mode, qt.c1_input.Lpo)
            Dim mode_2 As String = getMode(qt.c2_input.Mode, qt.c2_input.Lpo)
            ' For example, "Monthly" and "Monthly" give "Your Monthly Premium", while "Monthly"
            ' and "Annual" fall back to "Your Modal Premium".
            If mode_1 = mode_2 Then
                dr("header_modal_premium") = "Your " & mode_1 & " Premium"
            Else
                dr("header_modal_premium") = "Your Modal Premium"
            End If

            dr("client_2_name_and_age") = getfirstname(qt.client_2_first_name, 2) & ": Age " & qt.c2_input.Age
            dr("client_2_first_name") = getfirstname(qt.client_2_first_name, 2)
            dr("client_2_gender") = getgendertext(qt.c2_input)
            ' This overwrites the header set from client 1's state, so in a joint quote client 2's
            ' state decides the basic-services header.
            If qt.c2_input.State = MoORateEngine.Enums.State.New_Jersey Then
                dr("header_basic_services") = "Home Health Care (HHC) / Adult Day Care"
            Else
                dr("header_basic_services") = gethhctext(qt.c2_input.State) & " (" & getHhcAbbtext(qt.c2_input.State) & ")"
            End If
            ' As for client 1, only the Secure and Custom families set this column.
            Select Case qt.c2_input.Product
                Case MoORateEngine.Enums.Product.Secure, MoORateEngine.Enums.Product.Secure_WISE
                    dr("client_2_professional_services") = "0"
                Case MoORateEngine.Enums.Product.Custom, MoORateEngine.Enums.Product.Custom_WISE
                    dr("client_2_professional_services") = getProfessionalServices(qt.c2_input, False) 'professional services
            End Select
            dr("client_2_benefit_duration") = getBenefitDurationText(qt.c2_input, False)
            dr("client_2_maximum_lifetime") = getmaxlifetimetext(qt.c2_input.Mmb, qt.c2_input.BenefitPeriod, qt.c2_input.Mlb) 'maximum lifetime
            dr("client_2_basic_services") = getbasicservices(qt.c2_input.Mmb, qt.c2_input.HhcOption, False) 'basic services
            dr("client_2_cash_first_duration") = getCashBenefitDurationText(qt.c2_input)
            dr("client_2_rate_class") = getrateclass(qt.c2_input.Rateclass) 'rate class
            dr("client_2_elimination_period") = getEliminationPeriod(qt.c2_input.Elim, qt.c2_input.HhcElimWaiver, False, qt.c2_input.State) 'elimination period
            dr("client_2_inflation_protection") = getinflationprotection(qt.c2_input.InflationOption, qt.c2_input.InflationTerm, qt.c2_input.InflationType, qt.c2_input.Product, qt.c2_input.Inflation) 'inflation protection
            dr("client_2_nursing_home") = getnursinghome(qt.c2_input.Mmb, False)
            dr("client_2_assisted_living") = getassistedliving(qt.c2_input, False)
            dr("client_2_waiver_of_elimination") = getwaiverofelimination(qt.c2_input.HhcElimWaiver)
            dr("client_2_spouse_shared") = getspouseshared(qt.c2_input.SharedCare)
            dr("client_2_spouse_security") = getspousesecurity(qt.c2_input.Security)
            dr("client_2_spouse_waiver") = getspousewaiver(qt.c2_input.JointWop)
            dr("client_2_spouse_survivorship") = getspousesurvivorship(qt.c2_input.Survivorship)
            dr("client_2_return_of_premium") = getreturnofpremium(qt.c2_input.Rop, MoORateEngine.Enums.Rop.MmbX3LessClaims)
            dr("client_2_return_of_premium_65") = getreturnofpremium(qt.c2_input.Rop, MoORateEngine.Enums.Rop.BeforeAge65)
            dr("client_2_return_of_premium_full") = getreturnofpremium(qt.c2_input.Rop, MoORateEngine.Enums.Rop.LessClaims)
            dr("client_2_nonforfeiture") = getnonforfeiture(qt.c2_input.Nfo)
            dr("client_2_cash_first") = getcashbenefittext(qt.c2_input.Mmb, qt.c2_input.Cash, qt.c2_input.HhcOption, False)
            dr("client_2_cash_first_elimination") = getCashEliminationText(qt.c2_input)
            dr("client_2_professional_increase") = getprofessionalincrease(qt.c2_input)
            dr("client_2_partnership") = getpartnership(qt.c2_input.Partnership)
            dr("client_2_premium_payment_period") = getpremiumpaymentperiod(qt.c2_input.Lpo)

            'get the marriage status
            dr("client_2_marriage_household_value") = Getmarriagestatus(qt.c2_input.Partners, qt.c2_input.State)

            ' Formatted the same way as client 1's modal premium, with two decimals and thousands
            ' separators.
            dr("client_2_modal_premium") = Format(quote_2.Total.Modal, "#,##0.00")
            dr("client_2_amount_to_collect") = getamounttocollect(qt.c2_input, quote_2)

            dr("client_2_annual_premium") = getotherModepremium(qt.c2_input, quote_2, MoORateEngine.Enums.Mode.Annual)
            dr("client_2_semi_annual_premium") = getotherModepremium(qt.c2_input, quote_2, MoORateEngine.Enums.Mode.SemiAnnual)
            dr("client_2_quarterly_premium") = getotherModepremium(qt.c2_input, quote_2, MoORateEngine.Enums.Mode.Quarterly)
            dr("client_2_monthly_premium") = getotherModepremium(qt.c2_input, quote_2, MoORateEngine.Enums.Mode.Monthly)

            ' Client 2's discounts are not counted here; the counter is rebuilt from the combined
            ' totals further down.
            dr("client_2_group_discount") = getdiscount(qt.c2_input, quote_2, "group")
            dr("client_2_marriage_household_discount") = getdiscount(qt.c2_input, quote_2, "married")
            dr("client_2_rate_discount") = getdiscount(qt.c2_input, quote_2, "rateclass")
            dr("client_2_producer_discount") = getdiscount(qt.c2_input, quote_2, "producer")
            dr("client_2_common_employer_discount") = getdiscount(qt.c2_input, quote_2, "commonemployer")

            ' The Texas test uses client 2's own state, separate from client 1's test.
            If qt.c2_input.State = MoORateEngine.Enums.State.Texas Then
                dr("client_2_inflation_protection_premium") = quote_2.Inflation.Modal
                dr("client_2_nonforfeiture_premium") = quote_2.Nfo.Modal
                dr("client_2_waiver_of_elimination_premium") = quote_2.HhcElimWaiver.Modal

                If qt.c2_input.Hhc = MoORateEngine.Enums.Hhc.Professional Then
                    dr("client_2_professional_increase_premium") = quote_2.Hhc.Modal
                End If

                dr("client_2_spouse_waiver_premium") = quote_2.JointWop.Modal
                dr("client_2_spouse_survivorship_premium") = quote_2.Survivorship.Modal
                dr("client_2_spouse_shared_premium") = quote_2.SharedCare.Modal
                dr("client_2_spouse_security_premium") = quote_2.Security.Modal
                dr("client_2_return_of_premium_premium") = quote_2.Rop.Modal

                ' Each combined Texas figure adds the two clients' columns as stored in the row.
                ' Client 1's values come from client 1's own Texas block above.
                dr("combined_inflation_protection_premium") = dr("client_1_inflation_protection_premium") + dr("client_2_inflation_protection_premium")
                dr("combined_nonforfeiture_premium") = dr("client_1_nonforfeiture_premium") + dr("client_2_nonforfeiture_premium")
                dr("combined_waiver_of_elimination_premium") = dr("client_1_waiver_of_elimination_premium") + dr("client_2_waiver_of_elimination_premium")
                dr("combined_professional_increase_premium") = dr("client_1_professional_increase_premium") + dr("client_2_professional_increase_premium")
                dr("combined_spouse_waiver_premium") = dr("client_1_spouse_waiver_premium") + dr("client_2_spouse_waiver_premium")
                dr("combined_spouse_survivorship_premium") = dr("client_1_spouse_survivorship_premium") + dr("client_2_spouse_survivorship_premium")
                dr("combined_spouse_shared_premium") = dr("client_1_spouse_shared_premium") + dr("client_2_spouse_shared_premium")
                dr("combined_spouse_security_premium") = dr("client_1_spouse_security_premium") + dr("client_2_spouse_security_premium")
                ' The restoration and rate-guarantee sums read client columns this method does not
                ' write, so they hold whatever the row already has for them.
                dr("combined_restoration_premium") = dr("client_1_restoration_premium") + dr("client_2_restoration_premium")
                dr("combined_return_of_premium_premium") = dr("client_1_return_of_premium_premium") + dr("client_2_return_of_premium_premium")
                dr("combined_rate_guarantee_premium") = dr("client_1_rate_guarantee_premium") + dr("client_2_rate_guarantee_premium")
            End If

            ' Combined discounts are plain sums of the two clients' stored values. The recount
            ' below uses these sums.
            dr("combined_group_discount") = dr("client_1_group_discount") + dr("client_2_group_discount")
            dr("combined_marriage_household_discount") = dr("client_1_marriage_household_discount") + dr("client_2_marriage_household_discount")
            dr("combined_rate_discount") = dr("client_1_rate_discount") + dr("client_2_rate_discount")
            dr("combined_producer_discount") = dr("client_1_producer_discount") + dr("client_2_producer_discount")
            dr("combined_common_employer_discount") = dr("client_1_common_employer_discount") + dr("client_2_common_employer_discount")

            ' The combined modal premium is built from the two formatted client values held in the
            ' row.
            dr("combined_modal_premium") = dr("client_1_modal_premium") + dr("client_2_modal_premium")

            dr("combined_amount_to_collect") = dr("client_1_amount_to_collect") + dr("client_2_amount_to_collect")

            ' Combined alternate-mode premiums are per-mode sums of the two clients' values.
            dr("combined_annual_premium") = dr("client_1_annual_premium") + dr("client_2_annual_premium")
            dr("combined_semi_annual_premium") = dr("client_1_semi_annual_premium") + dr("client_2_semi_annual_premium")
            dr("combined_quarterly_premium") = dr("client_1_quarterly_premium") + dr("client_2_quarterly_premium")
            dr("combined_monthly_premium") = dr("client_1_monthly_premium") + dr("client_2_monthly_premium")

            ' The pay-N-payments sums read client columns this method does not write, so each
            ' result depends on what those columns already hold.
            dr("combined_pay_9_payments_premium") = dr("client_1_pay_9_payments_premium") + dr("client_2_pay_9_payments_premium")
            dr("combined_pay_10_payments_premium") = dr("client_1_pay_10_payments_premium") + dr("client_2_pay_10_payments_premium")
            dr("combined_pay_11_payments_premium") = dr("client_1_pay_11_payments_premium") + dr("client_2_pay_11_payments_premium")
            dr("combined_pay_24_payments_premium") = dr("client_1_pay_24_payments_premium") + dr("client_2_pay_24_payments_premium")
            dr("combined_pay_26_payments_premium") = dr("client_1_pay_26_payments_premium") + dr("client_2_pay_26_payments_premium")
            dr("combined_pay_52_payments_premium") = dr("client_1_pay_52_payments_premium") + dr("client_2_pay_52_payments_premium")

            ' The count restarts on the combined totals, so a discount that both clients share
            ' counts once. For example, group 10 + 12 = 22 and married 0 + 0 = 0 give a count of
            ' 1, so no asterisks.
            discount_count = 0
            If dr("combined_group_discount") <> 0 Then discount_count += 1
            If dr("combined_marriage_household_discount") <> 0 Then discount_count += 1
            If dr("combined_rate_discount") <> 0 Then discount_count += 1
            If dr("combined_producer_discount") <> 0 Then discount_count += 1
            If dr("combined_common_employer_discount") <> 0 Then discount_count += 1
            ' Runs after every client 2 value has been copied into the row.
            quote_2 = Nothing
        End If

        'These are discount headers
        dr("header_group_discount") = "5% Association Group Savings"
        ' Unlike the fixed headers, the marriage/household header is derived from the whole quote
        ' object.
        dr("header_marriage_household_discount") = getMarriageHouseholdHeader(qt)
        ' 15% is the default; a New York client 1 gets 13% instead. Client 2's state is not
        ' checked.
        dr("header_rate_discount") = "15% Preferred Rate Savings"
        If qt.c1_input.State = MoORateEngine.Enums.State.New_York Then
            dr("header_rate_discount") = "13% Preferred Rate Savings"
        End If
        ' The producer and common-employer headers are fixed texts for every state.
        dr("header_producer_discount") = "5% Producer Savings"
        dr("header_common_employer_discount") = "5% Common Employer Savings"
        ' When more than one discount is nonzero (client 1 alone, or the combined totals for a
        ' joint quote), all five headers get an asterisk, including those whose discount is zero.
        If discount_count > 1 Then
            dr("header_group_discount") = dr("header_group_discount") & "*"
            dr("header_marriage_household_discount") = dr("header_marriage_household_discount") & "*"
            dr("header_rate_discount") = dr("header_rate_discount") & "*"
            dr("header_producer_discount") = dr("header_producer_discount") & "*"
            dr("header_common_employer_discount") = dr("header_common_employer_discount") & "*"
        End If
        'End of discount headers

        quote = Nothing
        c1_input = Nothing
        c2_input = Nothing
        ' The row is added only after every column has been filled, so the table never holds a
        ' half-built quote row.
        ds.Tables("quotePage").Rows.Add(dr)
        dr = Nothing

        ' AcceptChanges applies to every table in ds, marking all rows unchanged, not just the row
        ' added here.
        ds.AcceptChanges()

    End Sub

End Module
