Partial Module generateIllustrations

#Region "ALTERNATE BENEFIT PERIOD Illustrration"


#Region "CREATE DATA"

    ''' <summary>
    ''' Fills the "alternateInflation" table with one row per available inflation and benefit
    ''' duration. Each row has one premium column per available monthly benefit. The caller's Input
    ''' object is changed for each price and then restored from a snapshot, so the caller gets it
    ''' back holding the quoted values. A row is only added when at least one of its premiums is not
    ''' N/A.
    ''' </summary>
    Private Sub createData_AlternateInflationPage(ByRef ds As dsOneQuote, first As String, last As String, Input As MoORateEngine.Inputs, whichone As Integer, quoteName As String, quotepagenumber As Integer)
        Dim mo As MoORateEngine.Outputs = New MoORateEngine.Outputs
        Dim designedfor, benefitduration, maxlifetime, mmb, cashbenefit, eliminationperiod As String
        Dim m, inflationprotection, mode, rateclass, disclaimers As String
        Dim inf As MoORateEngine.Enums.Inflation
        Dim durin As Integer
        Dim dur As MoORateEngine.Enums.BenefitPeriod
        Dim newInput As New MoORateEngine.Inputs

        ' Snapshot of the quote. Every later Input.Copy(newInput) returns Input to these values,
        ' and the same-as-quote and product checks further down depend on that restore having
        ' happened first.
        newInput.Copy(Input)

        'inflations
        Dim inflations As New Collection
        inflations = getAvailableInflations(Input, "ALTINF")

        'Durations
        Dim durations As New Collection
        durations = getAvailableDurationsInYears(Input)

        'Mmbs
        Dim mmbs As New Collection
        mmbs = getavailableMMBsforYRS(Input)

        Dim mmbcount As Integer
        Dim maxmbcount As Integer

        ' maxmbcount numbers the duration rows within one inflation and is reset to 1 for each
        ' inflation; inforder numbers the inflations. Both are written to each row so the report
        ' can sort rows.
        maxmbcount = 1

        Dim inforder As Integer
        inforder = 1

        designedfor = "Designed for:  " + getFullName(first, last, whichone) + " - Age: " + newInput.Age.ToString
        benefitduration = "Benefit Duration (NH):  " + getBenefitDurationText(Input, False)
        mmb = "Maximum Monthly Benefit: " + getnursinghome(Input.Mmb, True)
        cashbenefit = "Monthly Cash Benefit (" + getcashpercentage(Input) + "% of " + gethhcabbtext(Input.State) + "):  " + getcashbenefittext(Input.Mmb, Input.Cash, Input.HhcOption, True)
        maxlifetime = "Policy Limit: " + getmaxlifetimetext(Input.Mmb, Input.BenefitPeriod, Input.Mlb)
        eliminationperiod = "Cash Benefit Elimination Period: " + getcasheliminationtext(Input)
        rateclass = "Rate Classification:  " + getrateclass(newInput.Rateclass)
        ' The variable names do not match the text they hold: inflationprotection holds the
        ' elimination period text, mode holds the inflation text and m holds the mode text. The
        ' column each one is written to below does match its text.
        inflationprotection = "Elimination Period:  " + geteliminationperiod(newInput.Elim, newInput.HhcElimWaiver, True, Input.State)
        mode = "Inflation Protection:  " + getinflationprotection(newInput.InflationOption, newInput.InflationTerm, newInput.InflationType, newInput.Product, newInput.Inflation)
        m = "Mode:  " + getmode(newInput.Mode, newInput.Lpo)
        disclaimers = getPageDisclaimer(quotepagenumber)

        '' Begin Inflations
        For Each inf In inflations
            ' durin counts only rows that are actually added for this inflation, because it grows
            ' only inside the add branch. It decides which part of the inflation label a row
            ' shows.
            durin = 1

            ' Begin Durations
            For Each dur In durations

                Dim nrow As DataRow
                nrow = ds.Tables("alternateInflation").NewRow

                nrow("header_designed_for") = designedfor
                nrow("header_benefit_duration") = benefitduration
                nrow("header_max_lifetime") = maxlifetime
                nrow("header_mmb") = mmb
                nrow("header_cf_benefit") = cashbenefit
                nrow("header_cf_elimination_period") = eliminationperiod
                nrow("header_rate_class") = rateclass
                nrow("header_elimination_period") = inflationprotection
                nrow("header_inflation_protection") = mode
                nrow("header_mode") = m
                nrow("quoteName") = quoteName
                nrow("inflation_protection_theader") = "Inflation Rider"
                nrow("benefit_multiplier_theader") = "Benefit " + vbLf + "Duration" + vbLf + "(NH)"
                nrow("disclaimer") = disclaimers
                nrow("benefit_multiplier_value") = getbenefitdurationYrs(dur)
                Dim counter As Integer = 0
                ' VB Collections are 1-based, so the columns are theader_1..N and premium_1..N.
                ' The table must have at least mmbs.Count of each.
                For mmbcount = 1 To mmbs.Count

                    ' Input holds the quoted values here, so only benefit, duration and inflation
                    ' differ from the quote when it is priced.
                    Input.Mmb = mmbs(mmbcount)
                    Input.BenefitPeriod = dur

                    Input.Inflation = inf
                    mo = re.Calculate(Input, False)

                    ' The header is read before the restore, so it labels this column's
                    ' alternative benefit together with the quoted cash and home care options.
                    nrow("theader_" + mmbcount.ToString) = getmmbcashfirstheader(Input.Mmb, Input.Cash, Input.HhcOption)
                    nrow("theader") = "Maximum Monthly Benefit / Cash Benefit"
                    Input.Copy(newInput)
                    ' A zero total formats as "0.00", and that exact text is the no-premium marker
                    ' tested next. For example, 1234.5 gives "1,234.50", and any total that rounds
                    ' to zero counts as missing.
                    nrow("premium_" + mmbcount.ToString) = Format(mo.Total.Modal, "#,##0.00")


                    If nrow("premium_" + mmbcount.ToString) = "0.00" Then
                        ' Input has been restored, so Partnership here is the quoted value. When
                        ' the quote is a partnership policy and this row has no inflation, the
                        ' same combination is priced again as non-partnership before the cell
                        ' falls back to N/A.
                        If inf = MoORateEngine.Enums.Inflation.None And Input.Partnership = MoORateEngine.Enums.Partnership.Yes Then
                            Input.Mmb = mmbs(mmbcount)
                            Input.BenefitPeriod = dur
                            Input.Inflation = inf
                            Input.Partnership = MoORateEngine.Enums.Partnership.None
                            mo = re.Calculate(Input, False)
                            nrow("premium_" + mmbcount.ToString) = Format(mo.Total.Modal, "#,##0.00")
                            Input.Copy(newInput)
                            If nrow("premium_" + mmbcount.ToString) = "0.00" Then
                                ' counter counts the N/A cells in this row and is compared with
                                ' the column count once the row is filled.
                                counter += 1

                                nrow("premium_" + mmbcount.ToString) = "N/A"
                            End If


                        Else

                            counter += 1
                            nrow("premium_" + mmbcount.ToString) = "N/A"

                        End If
                    End If


                    ' Input is back at the quoted values, so this marks the column that matches
                    ' the quoted inflation, duration and benefit. In New York a 3000 column also
                    ' matches a quoted 3100 benefit. If several columns match, the last one wins.
                    If inf = Input.Inflation And dur = Input.BenefitPeriod And (mmbs(mmbcount) = Input.Mmb Or (Input.State = MoORateEngine.Enums.State.New_York And mmbs(mmbcount) = 3000 And Input.Mmb = 3100.0)) Then
                        nrow("same_as_quote") = mmbcount.ToString
                    End If

                    nrow("inflationorder") = inforder
                    nrow("multiplierorder") = maxmbcount


                Next
                ' A row whose every cell is N/A is dropped. For example, with 4 benefits and 4 N/A
                ' cells, 4 < 4 is false and nothing is added. durin then stays the same, but
                ' maxmbcount still grows, so multiplierorder can skip numbers.
                If counter < mmbs.Count Then

                    Dim inflationtheader As String
                    inflationtheader = getinflationprotectionAbb(inf, Input.Product)
                    ' The label is split at its first line feed across the first two added rows.
                    ' With "X" & vbLf & "Y", row 1 gets "X", row 2 gets "Y" and later rows get "".
                    ' With no line feed, row 1 gets the whole text and row 2 gets "". InStr is
                    ' 1-based: for a 7-character text with the line feed at 3, Left takes 2
                    ' characters and Right takes 4.
                    If durin = 1 Then
                        If InStr(inflationtheader, vbLf) > 0 Then
                            inflationtheader = Left(inflationtheader, InStr(inflationtheader, vbLf) - 1)
                        End If
                    ElseIf durin = 2 Then
                        If InStr(inflationtheader, vbLf) > 0 Then
                            inflationtheader = Right(inflationtheader, Len(inflationtheader) - InStr(inflationtheader, vbLf))
                        Else
                            inflationtheader = ""
                        End If
                    Else
                        inflationtheader = ""
                    End If
                    nrow("inflation_protection_value") = inflationtheader

                    durin += 1
                    ' DataTableCollection name lookup falls back to a case-insensitive match, so
                    ' this lower-case name reaches the table the row was created from.
                    ds.Tables("alternateinflation").Rows.Add(nrow)

                End If
                ' Rows that were never added stay detached and are simply dropped here.
                nrow = Nothing

                maxmbcount += 1
            Next
            maxmbcount = 1
            inforder += 1
        Next
        ' Leaves the caller's Input at the quoted values, which the per-cell restores have already
        ' done.
        Input.Copy(newInput)

        newInput = Nothing
        mo = Nothing
        inflations = Nothing
        durations = Nothing
    End Sub

    ''' <summary>
    ''' Fills "inflationALL" with one row per inflation option returned by getALLInflationOptions.
    ''' Each row has four premium cells, one per inflation term. Unlike the other builders, every
    ''' row is added even when all four cells are N/A.
    ''' </summary>
    Private Sub createData_AlternateInflationALL(ByRef ds As dsOneQuote, first As String, last As String, Input As MoORateEngine.Inputs, whichone As Integer, quoteName As String, quotepagenumber As Integer)
        Dim newInput As New MoORateEngine.Inputs
        newInput.Copy(Input)

        Dim mo As New MoORateEngine.Outputs
        Dim designedfor, benefitduration, maxlifetime, mmb, cashbenefit, eliminationperiod As String
        Dim m, inflationprotection, mode, rateclass, disclaimers As String
        Dim inf As MoORateEngine.Enums.InflationOption
        Dim dur As MoORateEngine.Enums.InflationTerm
        Dim infcount As Integer
        Dim Inflations, terms As Collection

        ' The order of terms must match header_term1..4 below, since infcount maps the n-th term
        ' to premium_termn.
        Inflations = getALLInflationOptions()
        terms = New Collection
        terms.Add(MoORateEngine.Enums.InflationTerm.Lifetime)
        terms.Add(MoORateEngine.Enums.InflationTerm.Years10)
        terms.Add(MoORateEngine.Enums.InflationTerm.Years15)
        terms.Add(MoORateEngine.Enums.InflationTerm.Years20)
        designedfor = "Designed for:  " + getFullName(first, last, whichone) + " - Age: " + newInput.Age.ToString
        benefitduration = "Benefit Duration (NH):  " + getBenefitDurationText(Input, False)
        mmb = "Maximum Monthly Benefit: " + getnursinghome(Input.Mmb, True)
        cashbenefit = "Monthly Cash Benefit (" + getcashpercentage(Input) + "% of " + gethhcabbtext(Input.State) + "):  " + getcashbenefittext(Input.Mmb, Input.Cash, Input.HhcOption, True)
        maxlifetime = "Policy Limit: " + getmaxlifetimetext(Input.Mmb, Input.BenefitPeriod, Input.Mlb)
        eliminationperiod = "Cash Benefit Elimination Period: " + getcasheliminationtext(Input)
        rateclass = "Rate Classification:  " + getrateclass(newInput.Rateclass)
        inflationprotection = "Elimination Period:  " + geteliminationperiod(newInput.Elim, newInput.HhcElimWaiver, True, Input.State)
        mode = "Inflation Protection:  " + getinflationprotection(newInput.InflationOption, newInput.InflationTerm, newInput.InflationType, newInput.Product, newInput.Inflation)
        m = "Mode:  " + getmode(newInput.Mode, newInput.Lpo)
        disclaimers = getPageDisclaimer(quotepagenumber)
        For Each inf In Inflations
            infcount = 1
            Dim nrow As DataRow
            ' One row per option is filled across the four terms. The header fields are rewritten
            ' on each pass with the same values.
            nrow = ds.Tables("inflationALL").NewRow
            For Each dur In terms
                nrow("header_designed_for") = designedfor
                nrow("header_benefit_duration") = benefitduration
                nrow("header_max_lifetime") = maxlifetime
                nrow("header_mmb") = mmb
                nrow("header_cf_benefit") = cashbenefit
                nrow("header_cf_elimination_period") = eliminationperiod
                nrow("header_rate_class") = rateclass
                nrow("header_elimination_period") = inflationprotection
                nrow("header_inflation_protection") = mode
                nrow("header_mode") = m
                nrow("quoteName") = quoteName
                nrow("inflation_header") = "Inflation"
                nrow("header_term1") = "Lifetime"
                nrow("header_term2") = "10 Year"
                nrow("header_term3") = "15 Year"
                nrow("header_term4") = "20 Year"
                nrow("disclaimer") = disclaimers

                ' Only the option and term change. The quoted Inflation and every other input stay
                ' as they are for the price.
                Input.InflationOption = inf
                Input.InflationTerm = dur

                ' Input has been changed by this point, so the comparison uses the snapshot. A
                ' cell is marked only when the quoted inflation is not None, and the mark is the
                ' term's column number, 1 to 4.
                If inf = newInput.InflationOption And newInput.InflationTerm = dur And newInput.Inflation <> MoORateEngine.Enums.Inflation.None Then
                    nrow("same_as_quote") = infcount
                End If
                mo = re.Calculate(Input, False)

                ' Takes the last three characters of the quoted Inflation enum name as a number,
                ' divides by 100 and adds "%". For example, a name ending in "250" gives "2.5%".
                ' The enum name must end in three digits for the implicit conversion to succeed.
                ' When the quoted Inflation is None the cell is left blank.
                If Input.Inflation = MoORateEngine.Enums.Inflation.None Then
                    nrow("inflation") = ""
                Else
                    nrow("inflation") = (Right(Input.Inflation.ToString(), 3) / 100) & "%"
                End If
                Input.Copy(newInput)
                ' Here only an exact zero total becomes N/A. The other builders test the formatted
                ' "0.00" text instead.
                If mo.Total.Modal <> 0 Then
                    nrow("premium_term" + infcount.ToString) = Format(mo.Total.Modal, "#,##0.00")
                Else
                    nrow("premium_term" + infcount.ToString) = "N/A"
                End If
                infcount += 1
            Next
            ds.Tables("inflationALL").Rows.Add(nrow)
            nrow = Nothing
        Next
        Input.Copy(newInput)

        newInput = Nothing
        mo = Nothing
        Inflations = Nothing
    End Sub

    ''' <summary>
    ''' Adds rows to the same "alternateInflation" table, one per available inflation and policy
    ''' limit, with a premium column per monthly benefit and cash-first headers. The values in
    ''' cashbenefits are used as policy limits, and -1 stands for Lifetime. It follows the same
    ''' change, price and restore pattern and the same drop-all-N/A rule as the inflation and
    ''' duration page.
    ''' </summary>
    Private Sub createData_AlternateInflationPageCF(ByRef ds As dsOneQuote, first As String, last As String, Input As MoORateEngine.Inputs, whichone As Integer, quoteName As String, quotepagenumber As Integer)
        Dim mo As MoORateEngine.Outputs = New MoORateEngine.Outputs
        Dim designedfor, benefitduration, maxlifetime, mmb, cashbenefit, eliminationperiod As String
        Dim m, inflationprotection, mode, rateclass, disclaimers As String
        Dim inf As MoORateEngine.Enums.Inflation
        Dim durin As Integer
        Dim dur As Decimal
        Dim newInput As New MoORateEngine.Inputs

        newInput.Copy(Input)

        'inflations
        Dim inflations As New Collection
        inflations = getAvailableInflations(Input, "ALTINF")

        Dim cashbenefits As New Collection
        Dim mmbs As New Collection
        ' Fills both collections passed to it; 5 is passed as is.
        getAvailableMMBsMLBs(Input, cashbenefits, mmbs, 5)

        Dim mmbcount As Integer
        Dim maxmbcount As Integer

        maxmbcount = 1

        Dim inforder As Integer
        inforder = 1

        designedfor = "Designed for:  " + getFullName(first, last, whichone) + " - Age: " + newInput.Age.ToString
        benefitduration = "Benefit Duration (NH):  " + getBenefitDurationText(Input, False)
        mmb = "Maximum Monthly Benefit: " + getnursinghome(Input.Mmb, True)
        cashbenefit = "Monthly Cash Benefit (" + getcashpercentage(Input) + "% of " + gethhcabbtext(Input.State) + "):  " + getcashbenefittext(Input.Mmb, Input.Cash, Input.HhcOption, True)
        maxlifetime = "Policy Limit: " + getmaxlifetimetext(Input.Mmb, Input.BenefitPeriod, Input.Mlb)
        eliminationperiod = "Cash Benefit Elimination Period: " + getcasheliminationtext(Input)
        rateclass = "Rate Classification:  " + getrateclass(newInput.Rateclass)
        inflationprotection = "Elimination Period:  " + geteliminationperiod(newInput.Elim, newInput.HhcElimWaiver, True, Input.State)
        mode = "Inflation Protection:  " + getinflationprotection(newInput.InflationOption, newInput.InflationTerm, newInput.InflationType, newInput.Product, newInput.Inflation)
        m = "Mode:  " + getmode(newInput.Mode, newInput.Lpo)
        disclaimers = getPageDisclaimer(quotepagenumber)

        '' Begin Inflations
        For Each inf In inflations
            durin = 1

            For Each dur In cashbenefits
                Dim nrow As DataRow
                nrow = ds.Tables("alternateInflation").NewRow

                nrow("header_designed_for") = designedfor
                nrow("header_benefit_duration") = benefitduration
                nrow("header_max_lifetime") = maxlifetime
                nrow("header_mmb") = mmb
                nrow("header_cf_benefit") = cashbenefit
                nrow("header_cf_elimination_period") = eliminationperiod
                nrow("header_rate_class") = rateclass
                nrow("header_elimination_period") = inflationprotection
                nrow("header_inflation_protection") = mode
                nrow("header_mode") = m
                nrow("quoteName") = quoteName
                nrow("inflation_protection_theader") = "Inflation Rider"
                nrow("benefit_multiplier_theader") = vbLf + "Policy" + vbLf + "Limit"
                nrow("disclaimer") = disclaimers
                ' This full inflation text is replaced by the split label below before any row is
                ' added, so added rows never keep it.
                nrow("inflation_protection_value") = getinflationprotection(Input.InflationOption, Input.InflationTerm, Input.InflationType, Input.Product, Input.Inflation)
                If dur <> -1 Then
                    ' For example, 150000 shows as "$150,000". The -1 entry shows "Lifetime".
                    nrow("benefit_multiplier_value") = Format(dur, "$##,##0")
                Else
                    nrow("benefit_multiplier_value") = "Lifetime"
                End If
                Dim counter As Integer = 0
                For mmbcount = 1 To mmbs.Count

                    Input.Mmb = mmbs(mmbcount)
                    ' For the -1 Lifetime entry, Mlb keeps the quoted policy limit, so that row is
                    ' priced at the quote's own limit.
                    If dur <> -1 Then
                        Input.Mlb = dur
                    End If
                    Input.Inflation = inf
                    mo = re.Calculate(Input, False)

                    nrow("theader_" + mmbcount.ToString) = getcashfirstmmbheader(Input.Mmb, Input.Cash, Input.HhcOption)
                    ' The title is built while Input still holds the alternative values, but the
                    ' cash percentage and state it reads are never changed in this loop.
                    nrow("theader") = "Cash Benefit (" + getcashpercentage(Input) + "% of " + gethhcabbtext(Input.State) + ") / Maximum Monthly Benefit"
                    Input.Copy(newInput)
                    nrow("premium_" + mmbcount.ToString) = Format(mo.Total.Modal, "#,##0.00")


                    If nrow("premium_" + mmbcount.ToString) = "0.00" Then
                        ' Same partnership retry as the other page: with no inflation and a
                        ' partnership quote, the cell is repriced as non-partnership before it
                        ' becomes N/A.
                        If inf = MoORateEngine.Enums.Inflation.None And Input.Partnership = MoORateEngine.Enums.Partnership.Yes Then
                            Input.Mmb = mmbs(mmbcount)
                            If dur <> -1 Then
                                Input.Mlb = dur
                            End If
                            Input.Inflation = inf
                            Input.Partnership = MoORateEngine.Enums.Partnership.None
                            mo = re.Calculate(Input, False)
                            nrow("premium_" + mmbcount.ToString) = Format(mo.Total.Modal, "#,##0.00")
                            Input.Copy(newInput)
                            If nrow("premium_" + mmbcount.ToString) = "0.00" Then
                                counter += 1

                                nrow("premium_" + mmbcount.ToString) = "N/A"
                            End If


                        Else

                            counter += 1
                            nrow("premium_" + mmbcount.ToString) = "N/A"

                        End If
                    End If


                    ' Matches on inflation and monthly benefit (with the New York 3000/3100 rule)
                    ' but not on benefit period. The Lifetime row is never marked, because the
                    ' limit must equal a real dur value.
                    If inf = Input.Inflation And (mmbs(mmbcount) = Input.Mmb Or (Input.State = MoORateEngine.Enums.State.New_York And mmbs(mmbcount) = 3000 And Input.Mmb = 3100.0)) Then
                        If dur <> -1 And Input.Mlb = dur Then
                            nrow("same_as_quote") = mmbcount.ToString
                        End If
                    End If
                    nrow("inflationorder") = inforder
                    nrow("multiplierorder") = maxmbcount


                Next
                If counter < mmbs.Count Then

                    Dim inflationtheader As String
                    ' Input is restored, so the label uses the quoted product.
                    inflationtheader = getinflationprotectionAbb(inf, Input.Product)
                    If durin = 1 Then
                        If InStr(inflationtheader, vbLf) > 0 Then
                            inflationtheader = Left(inflationtheader, InStr(inflationtheader, vbLf) - 1)
                        End If
                    ElseIf durin = 2 Then
                        If InStr(inflationtheader, vbLf) > 0 Then
                            inflationtheader = Right(inflationtheader, Len(inflationtheader) - InStr(inflationtheader, vbLf))
                        Else
                            inflationtheader = ""
                        End If
                    Else
                        inflationtheader = ""
                    End If
                    nrow("inflation_protection_value") = inflationtheader

                    durin += 1
                    ds.Tables("alternateinflation").Rows.Add(nrow)

                End If
                nrow = Nothing

                maxmbcount += 1
            Next
            maxmbcount = 1
            inforder += 1
        Next
        Input.Copy(newInput)

        newInput = Nothing
        mo = Nothing
        inflations = Nothing
        cashbenefits = Nothing
        mmbs = Nothing
    End Sub

#End Region

#Region "Create Report"

    Private Sub createReport_AlternateInflationPage(ByRef rpt As report_alternate_inflation)




    End Sub

#End Region

#End Region

#Region "ALTERNATE HHC/ALF"

    ''' <summary>
    ''' Fills "alternatealf" with one row per home care option and assisted living option, with one
    ''' premium column per available benefit duration. Each price changes the caller's Input and
    ''' restores it right after Calculate. A row is added only when at least one duration has a
    ''' premium.
    ''' </summary>
    Private Sub createData_AlternateAlfPage(ByRef ds As dsOneQuote, first As String, last As String, Input As MoORateEngine.Inputs, whichone As Integer, quoteName As String, quotepagenumber As Integer)
        Dim mo As New MoORateEngine.Outputs
        Dim newInput As New MoORateEngine.Inputs
        newInput.Copy(Input)

        Dim hhcs, durations, alfs As Collection
        Dim hhc As MoORateEngine.Enums.HhcOption
        Dim durcount As Integer
        Dim hhccount As Integer
        Dim alf As MoORateEngine.Enums.AlfOption
        Dim alfcount As Integer
        hhcs = getAvailableHHCs(Input)
        durations = getAvailableDurationsInYears(Input)
        alfs = getAvailableALFs(Input)
        alfcount = 1
        ' hhccount numbers the home care groups; alfcount numbers the assisted living options
        ' within a group and is reset per group. Both become sort orders on the row.
        hhccount = 1
        Dim designedfor, m, benefitduration, maxlifetime, mmb, cashbenefit, eliminationperiod As String
        Dim inflationprotection, mode, rateclass, disclaimers As String
        designedfor = "Designed for:  " + getFullName(first, last, whichone) + " - Age: " + newInput.Age.ToString
        benefitduration = "Benefit Duration (NH):  " + getBenefitDurationText(Input, False)
        mmb = "Maximum Monthly Benefit: " + getnursinghome(Input.Mmb, True)
        cashbenefit = "Monthly Cash Benefit (" + getcashpercentage(Input) + "% of " + gethhcabbtext(Input.State) + "):  " + getcashbenefittext(Input.Mmb, Input.Cash, Input.HhcOption, True)
        maxlifetime = "Policy Limit: " + getmaxlifetimetext(Input.Mmb, Input.BenefitPeriod, Input.Mlb)
        eliminationperiod = "Cash Benefit Elimination Period: " + getcasheliminationtext(Input)
        rateclass = "Rate Classification:  " + getrateclass(newInput.Rateclass)
        inflationprotection = "Elimination Period:  " + geteliminationperiod(newInput.Elim, newInput.HhcElimWaiver, True, Input.State)
        mode = "Inflation Protection:  " + getinflationprotection(newInput.InflationOption, newInput.InflationTerm, newInput.InflationType, newInput.Product, newInput.Inflation)
        m = "Mode:  " + getmode(newInput.Mode, newInput.Lpo)
        disclaimers = getPageDisclaimer(quotepagenumber)

        For Each hhc In hhcs
            For Each alf In alfs
                Dim nrow As DataRow
                nrow = ds.Tables("alternatealf").NewRow
                nrow("header_designed_for") = designedfor
                nrow("header_benefit_duration") = benefitduration
                nrow("header_max_lifetime") = maxlifetime
                nrow("header_mmb") = mmb
                nrow("header_cf_benefit") = cashbenefit
                nrow("header_cf_elimination_period") = eliminationperiod
                nrow("header_rate_class") = rateclass
                nrow("header_elimination_period") = inflationprotection
                nrow("header_inflation_protection") = mode
                nrow("header_mode") = m
                nrow("quoteName") = quoteName
                nrow("benefit_duration_theader") = "Benefit Duration (NH)"
                nrow("hhcalf_theader") = "% of Nursing Home" + vbLf + "Maximum Monthly Benefit"
                ' New Jersey uses fixed home care wording. Every other state takes its wording
                ' from gethhctext and getalftext.
                If Input.State = MoORateEngine.Enums.State.New_Jersey Then
                    nrow("hhc_theader") = "Home Health Care/" + vbLf + "Adult Day Care"
                    nrow("report_title") = "Alternate Home Health Care / Adult Day Care and Assisted Living Options"
                Else
                    nrow("hhc_theader") = gethhctext(Input.State)
                    nrow("report_title") = "Alternate " + gethhctext(Input.State) + " and " + getalftext(Input.State) + " Options"
                End If
                nrow("alf_theader") = getalftext(Input.State)
                nrow("disclaimer") = disclaimers
                ' The home care value is written only on the row of the last assisted living
                ' option in each group. alfcount counts every option, including ones whose row is
                ' later dropped.
                If alfcount = alfs.Count Then
                    nrow("hhc_value") = gethhcpercentvaluetext(hhc, Input.Mmb)
                Else
                    nrow("hhc_value") = ""
                End If
                nrow("alf_value") = getalfpercentvaluetext(alf, Input.Mmb)
                nrow("hhcorder") = hhccount
                nrow("alforder") = alfcount


                Dim counter As Integer = 0
                For durcount = 1 To durations.Count
                    ' The duration headers are written into the row itself as
                    ' benefit_duration_theader_1..N, one per column.
                    nrow("benefit_duration_theader_" + durcount.ToString) = getbenefitdurationYrs(durations(durcount))
                    Input.BenefitPeriod = durations(durcount)
                    Input.AlfOption = alf
                    Input.HhcOption = hhc
                    mo = re.Calculate(Input, False)
                    ' The restore happens right after Calculate, so the same-as-quote test below
                    ' compares against quoted values.
                    Input.Copy(newInput)


                    nrow("premium_" + durcount.ToString) = Format(mo.Total.Modal, "#,##0.00")

                    ' Unlike the inflation pages, there is no partnership retry here: a total that
                    ' rounds to zero becomes N/A straight away.
                    If nrow("premium_" + durcount.ToString) = "0.00" Then
                        counter += 1
                        nrow("premium_" + durcount.ToString) = "N/A"


                    End If
                    ' Marks the duration column whose home care, assisted living and duration all
                    ' equal the quote.
                    If hhc = Input.HhcOption And durations(durcount) = Input.BenefitPeriod And alf = Input.AlfOption Then
                        nrow("same_as_quote") = durcount.ToString
                    End If

                Next


                ' All-N/A rows are dropped. For example, with 3 durations and 3 N/A cells, the row
                ' is not added but alfcount still grows.
                If counter < durations.Count Then

                    ds.Tables("alternatealf").Rows.Add(nrow)


                End If
                nrow = Nothing
                alfcount += 1
            Next
            alfcount = 1
            hhccount += 1
        Next
        ' Leaves the caller's Input holding the quoted values.
        Input.Copy(newInput)

        newInput = Nothing
        mo = Nothing
        hhcs = Nothing
        durations = Nothing
        alfs = Nothing
    End Sub

#End Region

End Module
