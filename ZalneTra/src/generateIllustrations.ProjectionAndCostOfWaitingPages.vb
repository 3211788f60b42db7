Imports DB = ZalneTra.dbFunctions

Partial Module generateIllustrations



    ''' <summary>
    ''' Adds one "alternatealfCF" row for each pair of available HHC option and ALF option. Each row
    ''' holds one premium column per entry of avaliableMMBs, priced by setting Mlb, AlfOption and
    ''' HhcOption on input. After each call input is restored from input2, and it is restored again
    ''' at the end, so the caller gets its original values back.
    ''' </summary>
    Private Sub createData_AlternateAlfPageCF(ByRef ds As dsOneQuote, _
                                              ByVal first As String, _
                                              ByVal last As String, _
                                              ByVal input As MoORateEngine.Inputs, _
                                              ByVal whichone As Integer, _
                                              ByVal quoteName As String, _
                                              ByVal quotepagenumber As Integer)

        ' mmbCounter is the position of the current ALF option within the current HHC option and
        ' restarts at 1 for each HHC option. hhcCounter is the position of the HHC option. Both
        ' are written to the row so the report can order its groups.
        Dim mmbCounter, hhcCounter As Integer

        Dim disc, designedFor, cashBenefit, benefitDuration, cashElim, policyLimit, rateClass, mmb, elimPeriod, infProt, mode As String

        Dim avaliableALFs As Microsoft.VisualBasic.Collection
        Dim hhcOpts As Microsoft.VisualBasic.Collection
        Dim output As New MoORateEngine.Outputs

        ' Snapshot of the quote as passed in. It is used to restore input after every pricing call
        ' and to build the header text.
        Dim input2 As New MoORateEngine.Inputs
        input2.Copy(input)

        Dim alternateMLBs As New Collection


        Dim avaliableMMBs As New Collection

        ' The loop below assigns each entry of avaliableMMBs to input.Mlb, one premium column per
        ' entry. The dataset therefore needs premium_N and cf_mmb_theader_N columns up to that
        ' count.
        getAvailableMMBsMLBs(input, avaliableMMBs, alternateMLBs, 6)

        avaliableALFs = New Microsoft.VisualBasic.Collection
        avaliableALFs = getAvailableALFs(input)

        hhcOpts = New Microsoft.VisualBasic.Collection
        hhcOpts = getAvailableHHCs(input)


        mmbCounter = 1
        hhcCounter = 1


        ' Header strings are built once, before input is changed, so every row repeats the quoted
        ' values.
        designedFor = "Designed for:  " & getFullName(first, last, whichone) & " - " & "Age: " & input2.Age.ToString
        benefitDuration = "Benefit Duration (NH):  " + getBenefitDurationText(input, False)
        mmb = "Maximum Monthly Benefit: " & getnursinghome(input.Mmb, True)

        ' This uses input.HhcOption while it still holds the quoted option. The loop later sets
        ' other options only for pricing.
        cashBenefit = "Monthly Cash Benefit" & " (" & getcashpercentage(input) & "% of " & gethhcabbtext(input.State) & "):  " & getcashbenefittext(input.Mmb, input.Cash, input.HhcOption, True)
        policyLimit = "Policy Limit: " & getmaxlifetimetext(input.Mmb, input.BenefitPeriod, input.Mlb)
        cashElim = "Cash Benefit Elimination Period: " & getcasheliminationtext(input)

        '' Net
        rateClass = "Rate Classification:  " & getrateclass(input2.Rateclass)
        elimPeriod = "Elimination Period:  " & geteliminationperiod(input2.Elim, input2.HhcElimWaiver, True, input.State)
        infProt = "Inflation Protection:  " & getinflationprotection(input2.InflationOption, input2.InflationTerm, input2.InflationType, input2.Product, input2.Inflation)
        mode = "Mode:  " & getmode(input2.Mode, input2.Lpo)

        ''page disclamer
        disc = getPageDisclaimer(quotepagenumber)


        ' HHC options form the outer loop and ALF options the inner loop. The rows therefore come
        ' out grouped by HHC option, with one row per ALF option inside each group.
        For Each hhcOption As MoORateEngine.Enums.HhcOption In hhcOpts

            For Each alfOption As MoORateEngine.Enums.AlfOption In avaliableALFs

                Dim newRow As DataRow = ds.Tables("alternatealfCF").NewRow()

                newRow("header_designed_for") = designedFor
                newRow("header_benefit_duration") = benefitDuration
                newRow("header_max_lifetime") = policyLimit
                newRow("header_mmb") = mmb

                newRow("header_cf_benefit") = cashBenefit
                newRow("header_cf_elimination_period") = cashElim

                newRow("header_rate_class") = rateClass
                newRow("header_elimination_period") = elimPeriod
                newRow("header_inflation_protection") = infProt
                newRow("header_mode") = mode

                newRow("quoteName") = quoteName

                newRow("cf_mmb_theader") = vbLf & "Policy Limit"

                ' New Jersey gets a fixed combined heading and title. Every other state builds its
                ' wording from gethhctext and getalftext.
                If input.State = MoORateEngine.Enums.State.New_Jersey Then
                    newRow("hhc_theader") = "Home Health Care/" & vbLf & "Adult Day Care"
                    newRow("report_title") = "Alternate Home Health Care / Adult Day Care & Assisted Living Options"
                Else
                    newRow("hhc_theader") = gethhctext(input.State)
                    newRow("report_title") = "Alternate " & gethhctext(input.State) & " & " & getalftext(input.State) & " Options"
                End If

                newRow("alf_theader") = getalftext(input.State)

                newRow("disclaimer") = disc

                newRow("hhc_alf_theader") = "% of Nursing Home" & vbLf & "Maximum Monthly Benefit"

                ' Only the last ALF row of each HHC group carries the HHC percentage text. For
                ' example, with three ALF options, rows 1 and 2 get "" and row 3 gets the value.
                If mmbCounter = avaliableALFs.Count Then
                    newRow("hhc_value") = gethhcpercentvaluetext(hhcOption, input.Mmb)
                Else
                    newRow("hhc_value") = ""
                End If

                newRow("alf_value") = getalfpercentvaluetext(alfOption, input.Mmb)

                newRow("hhcorder") = hhcCounter
                newRow("alforder") = mmbCounter

                ' Counts the columns in this row whose premium came back as zero. The Dim sits
                ' inside the loop, so the explicit reset on the next line is what restarts the
                ' count for each row.
                Dim mmbCountForReportHasTotalPremiumCounter As Integer

                mmbCountForReportHasTotalPremiumCounter = 0

                ' For each policy-limit column i, this sets the column's Mlb and the row's ALF and
                ' HHC options, prices them, records the results and then restores the quote.
                For i As Integer = 1 To avaliableMMBs.Count

                    input.Mlb = avaliableMMBs(i)
                    input.AlfOption = alfOption
                    input.HhcOption = hhcOption

                    output = re.Calculate(input, False)

                    newRow("cf_mmb_theader_" & i) = getmaxlifetimetext(input.Mmb, input.BenefitPeriod, input.Mlb)

                    newRow("premium_" & i) = Format(output.Total.Modal, "#,##0.00")

                    ' The restore must happen before the match test below. That test compares
                    ' against input.HhcOption, input.AlfOption and input.Mlb, which must hold the
                    ' quoted values again rather than the ones just set for pricing.
                    input.Copy(input2)

                    ' A zero modal premium formats as "0.00". Such a column is shown as N/A and
                    ' counted toward dropping the row.
                    If newRow("premium_" & i) = "0.00" Then
                        mmbCountForReportHasTotalPremiumCounter = mmbCountForReportHasTotalPremiumCounter + 1
                        newRow("premium_" & i) = "N/A"
                    End If

                    If input.Product = MoORateEngine.Enums.Product.Custom Or _
                        input.Product = MoORateEngine.Enums.Product.Custom_WISE Then

                        ' Marks column i as the quoted choice when this row's HHC and ALF options
                        ' and the column's Mlb all equal the quote. In New York, a 3000 column
                        ' also counts as a match when the quoted Mmb is 3100. If several columns
                        ' match, the last one written wins.
                        If ((hhcOption = input.HhcOption And alfOption = input.AlfOption) And _
                            (((avaliableMMBs(i) = input.Mlb)) Or (input.State = MoORateEngine.Enums.State.New_York And avaliableMMBs(i) = 3000 And Convert.ToDouble(input.Mmb) = 3100))) Then
                            newRow("same_as_quote") = i.ToString
                        End If
                    Else
                        If (hhcOption = input.HhcOption And alfOption = input.AlfOption) And _
                            ((avaliableMMBs(i) = input.Mlb) Or (input.State = MoORateEngine.Enums.State.New_York And avaliableMMBs(i) = 3000 And Convert.ToDouble(input.Mmb) = 3100)) Then

                            newRow("same_as_quote") = i.ToString

                        End If
                    End If
                Next

                ' The row is kept only if at least one column has a premium. For example, with 4
                ' columns all "N/A" the counter reaches 4, which equals the count, so the row is
                ' dropped. mmbCounter still advances, so the alforder values can have gaps.
                If mmbCountForReportHasTotalPremiumCounter < avaliableMMBs.Count Then
                    ds.Tables("alternatealfCF").Rows.Add(newRow)
                End If
                newRow = Nothing

                mmbCounter = mmbCounter + 1

            Next

            ' Restarts the ALF position so that alforder counts from 1 again within the next HHC
            ' group.
            mmbCounter = 1
            hhcCounter = hhcCounter + 1
        Next

        'demand
        input.Copy(input2)
        input2 = Nothing
        output = Nothing


        avaliableMMBs = Nothing
        avaliableALFs = Nothing
    End Sub

    Private Sub createReport_AlternateAlfPage(ByRef rpt As report_alternate_alf, qt As quoteToPrint)

    End Sub

    Private Sub createReport_AlternateAlfPageCF(ByRef rpt As report_alternate_alf_cf, qt As quoteToPrint)

    End Sub

    ''' <summary>
    ''' Adds "inflationprojection" rows: for each benefit section (cash benefit, maximum monthly
    ''' benefit, policy limit) and each year offset, one future-value column per inflation option
    ''' that the engine prices. Quoted values are restored from input2 after each pricing call and
    ''' at the end.
    ''' </summary>
    Private Sub createData_InflationProjectionPage(ByRef ds As dsOneQuote, _
                                                   ByVal first As String, _
                                                   ByVal last As String, _
                                                   ByVal input As MoORateEngine.Inputs,
                                                   ByVal whichone As Integer, _
                                                   ByVal quoteName As String)
        Dim designedFor, benefitDuration, cashBenefit, policyLimit, maxBenefit, cashElim, rateClass, elimPeriod, infProt, mode As String

        Dim input2 As New MoORateEngine.Inputs
        input2.Copy(input)


        ' Year offsets for the projection. 40 is left out for Custom_WISE, and offsets past
        ' MAXPROJECTAGE are skipped later.
        Dim yearsList As New Collection
        yearsList.Add(0)
        yearsList.Add(10)
        yearsList.Add(15)
        yearsList.Add(20)
        yearsList.Add(30)
        If input.Product <> MoORateEngine.Enums.Product.Custom_WISE Then
            yearsList.Add(40)
        End If


        Dim ipcol As Microsoft.VisualBasic.Collection
        ipcol = New Microsoft.VisualBasic.Collection
        Dim output As New MoORateEngine.Outputs
        ipcol = getAvailableInflations(input, "INFPRO")

        Dim ipCtr As Integer
        Dim ipCount As Integer
        ipCount = ipcol.Count

        ' Walks backwards so that Remove only shifts items that have already been visited. Options
        ' that are None, or that price to a zero modal premium, are removed, so only the remaining
        ' options become columns.
        For ipCtr = ipCount To 1 Step -1
            input.Inflation = ipcol(ipCtr)
            output = re.Calculate(input, False)
            ' Puts the quoted Inflation back before the next candidate and before the test against
            ' input.Inflation further down.
            input.Copy(input2)
            If ipcol(ipCtr) = MoORateEngine.Enums.Inflation.None Or output.Total.Modal = 0 Then
                ipcol.Remove(ipCtr)
            End If
        Next

        Dim benefitsList As New Microsoft.VisualBasic.Collection
        ' Sections are read back by position through Item(ctr): 1 is the cash benefit, 2 is Mmb
        ' and 3 is the policy limit. The string keys only have to be unique.
        benefitsList.Add(getcashbenefitdecimal(input.Mmb, input.Cash, input.HhcOption), "1")
        benefitsList.Add(input.Mmb, "2")
        benefitsList.Add(getmaximumlifetime(input.Mmb, input.BenefitPeriod, input.Mlb), "3")

        designedFor = "Designed for:  " & getFullName(first, last, whichone) & " - " & "Age: " & input2.Age.ToString
        benefitDuration = "Benefit Duration (NH):  " + getBenefitDurationText(input, False)
        maxBenefit = "Maximum Monthly Benefit: " & getnursinghome(input.Mmb, True)

        cashBenefit = "Monthly Cash Benefit" & " (" & getcashpercentage(input) & "% of " & gethhcabbtext(input.State) & "):  " & getcashbenefittext(input.Mmb, input.Cash, input.HhcOption, True)
        policyLimit = "Policy Limit: " & getmaxlifetimetext(input.Mmb, input.BenefitPeriod, input.Mlb)
        cashElim = "Cash Benefit Elimination Period: " & getcasheliminationtext(input)
        rateClass = "Rate Classification:  " & getrateclass(input2.Rateclass)
        elimPeriod = "Elimination Period:  " & geteliminationperiod(input2.Elim, input2.HhcElimWaiver, True, input.State)
        infProt = "Inflation Protection:  " & getinflationprotection(input2.InflationOption, input2.InflationTerm, input2.InflationType, input2.Product, input2.Inflation)
        mode = "Mode:  " & getmode(input2.Mode, input2.Lpo)


        ' Sections form the outer loop and year offsets the inner loop. sectionOrder and
        ' yearsorder let the report sort the rows the same way.
        For ctr As Integer = 1 To benefitsList.Count

            For Each yrs As Integer In yearsList

                ' For example, age 72 keeps offsets 0, 10, 15, 20 and, because 72 + 30 = 102
                ' exceeds the limit, drops 30 and 40.
                If input.Age + yrs <= MAXPROJECTAGE Then


                    Dim newRow As DataRow = ds.Tables("inflationprojection").NewRow

                    newRow("header_designed_for") = designedFor
                    newRow("header_benefit_duration") = benefitDuration
                    newRow("header_max_lifetime") = policyLimit
                    newRow("header_mmb") = maxBenefit

                    newRow("header_cf_benefit") = cashBenefit
                    newRow("header_cf_elimination_period") = cashElim

                    newRow("header_rate_class") = rateClass
                    newRow("header_elimination_period") = elimPeriod
                    newRow("header_inflation_protection") = infProt
                    newRow("header_mode") = mode

                    newRow("quoteName") = quoteName

                    If ctr = 1 Then
                        newRow("sectionTitle") = "Monthly Cash Benefit" & " (" & getcashpercentage(input) & "% of " & gethhcabbtext(input.State) & "):  "
                    ElseIf ctr = 2 Then
                        newRow("sectionTitle") = "Maximum Monthly Benefit"
                    ElseIf ctr = 3 Then
                        newRow("sectionTitle") = "Policy Limit"
                    End If

                    For i As Integer = 1 To ipcol.Count

                        ' Each column is the section's benefit grown for yrs years at that
                        ' option's percent and method. The format keeps whole dollars only.
                        newRow("premium_" & i) = Format(getfuturevalue(benefitsList.Item(ctr), getinflationpercent(ipcol(i)), yrs, getinflationmethodIP(ipcol(i))), "$##,##0")
                        newRow("inflation_protection_header_" & i) = getinflationprotectionAbb(ipcol.Item(i), input.Product)
                        ' The quoted inflation column is marked only on the "Today" row, so each
                        ' section highlights one cell.
                        If ipcol(i) = input.Inflation And yrs = 0 Then
                            newRow("same_as_quote") = i.ToString
                        End If
                    Next

                    If yrs = 0 Then
                        newRow("years") = "Today"
                    Else
                        newRow("years") = "In " & yrs & " years"
                    End If

                    newRow("yearsorder") = yrs
                    newRow("sectionOrder") = ctr

                    ' Section 1 rows are dropped when the quote has no cash benefit. Only the Else
                    ' branch adds the row.
                    If ctr = 1 And (input.Cash = MoORateEngine.Enums.Cash.None) Then
                    Else
                        ds.Tables("inflationprojection").Rows.Add(newRow)
                    End If

                    newRow = Nothing

                End If

            Next

        Next




        'demand
        benefitsList = Nothing
        ipcol = Nothing
        input.Copy(input2)
        input2 = Nothing

    End Sub


    ''' <summary>
    ''' Only makes the title visible. All figures come from the rows built by
    ''' createData_InflationProjectionPage.
    ''' </summary>
    Private Sub createReport_InflationProjectionPage(ByRef rpt As report_inflation_projection)
        rpt.reportTitle.Visible = True
    End Sub

    ''' <summary>
    ''' Adds one "costofwaiting" row per delay offset. Each row reprices the quote at the older age
    ''' with the monthly benefit grown by inflation and the policy limit scaled to match. It then
    ''' compares the premium paid up to age 85 with buying today. A second column set repeats this
    ''' at getNextWorseRateClass's class unless that class is Preferred.
    ''' </summary>
    Private Sub createData_CostOfWaitingPage(ByRef ds As dsOneQuote, _
                                             ByVal first As String, _
                                             ByVal last As String, _
                                             ByVal input As MoORateEngine.Inputs, _
                                             ByVal whichone As Integer, _
                                             ByVal quoteName As String, _
                                             ByVal quotepagenumber As Integer)

        Dim designedFor, benefitDuration, cashBenefit, policyLimit, maxBenefit, cashElim, rateClass, elimPeriod, infProt, mode, disc As String

        ' Fixed offsets 0, 2, 5, 10 and 20, plus the years until age 65 when that is not already
        ' listed. For example, age 58 adds 7, while age 60 adds nothing because 5 is already
        ' present.
        Dim yearsList As New Collection

        yearsList.Add(0)
        yearsList.Add(2)
        yearsList.Add(5)
        yearsList.Add(10)
        yearsList.Add(20)
        If input.Age < 65 Then
            If 65 - input.Age <> 2 And 65 - input.Age <> 5 And 65 - input.Age <> 10 And 65 - input.Age <> 20 Then
                yearsList.Add(65 - input.Age)
            End If
        End If

        Dim input2 As New MoORateEngine.Inputs
        input2.Copy(input)


        Dim worseRateClass As MoORateEngine.Enums.Rateclass
        worseRateClass = getNextWorseRateClass(input2.Rateclass)

        Dim output As New MoORateEngine.Outputs

        Dim t As Integer
        t = 0

        Dim annualQuotedPremium As Decimal

        ' Annualized premium for the quote exactly as given. It is the base for the "today" total
        ' below.
        output = re.Calculate(input, False)
        annualQuotedPremium = output.Total.Annualized


        input.Copy(input2)


        Dim annualWorsePremium As Decimal

        output = re.Calculate(input, False)
        annualWorsePremium = output.Total.Annualized


        input.Copy(input2)

        Dim y As Integer
        Dim quotedRateClamount85 As Decimal

        y = 0

        ' Number of payment years from the current age to 85 under the quoted Lpo.
        Dim lefttopay As Integer = getYearsLeftToPay(input.Lpo, input.Age, input.Age, 85)

        ' A single-pay quote's total to 85 is the one premium itself. Other modes total the annual
        ' premium over the years left to pay.
        If input.Lpo = MoORateEngine.Enums.Lpo.SinglePay Then
            quotedRateClamount85 = annualQuotedPremium
        Else
            If t > y Then
                quotedRateClamount85 = RoundToPenny(annualQuotedPremium * t)
                quotedRateClamount85 = quotedRateClamount85 + RoundToPenny(annualWorsePremium * (lefttopay - t))
            Else
                ' For example, an annual premium of 2,000.00 over 20 years left gives 40,000.00.
                ' Every cost-of-waiting value is measured against this amount.
                quotedRateClamount85 = RoundToPenny(annualQuotedPremium * lefttopay)
            End If
        End If

        designedFor = "Designed for:  " & getFullName(first, last, whichone) & " - " & "Age: " & input2.Age.ToString
        benefitDuration = "Benefit Duration (NH):  " + getBenefitDurationText(input, False)
        maxBenefit = "Maximum Monthly Benefit: " & getnursinghome(input.Mmb, True)
        cashBenefit = "Monthly Cash Benefit" & " (" & getcashpercentage(input) & "% of " & gethhcabbtext(input.State) & "):  " & getcashbenefittext(input.Mmb, input.Cash, input.HhcOption, True)
        policyLimit = "Policy Limit: " & getmaxlifetimetext(input.Mmb, input.BenefitPeriod, input.Mlb)
        cashElim = "Cash Benefit Elimination Period: " & getcasheliminationtext(input)
        rateClass = "Rate Classification:  " & getrateclass(input2.Rateclass)
        elimPeriod = "Elimination Period:  " & geteliminationperiod(input2.Elim, input2.HhcElimWaiver, True, input.State)
        infProt = "Inflation Protection:  " & getinflationprotection(input2.InflationOption, input2.InflationTerm, input2.InflationType, input2.Product, input2.Inflation)
        mode = "Mode:  " & getmode(input2.Mode, input2.Lpo)

        disc = getPageDisclaimer(quotepagenumber)

        ' Growth option used to inflate Mmb over the delay. When the quote has no inflation, it
        ' falls back to BLTPercent500 for Custom and Custom_WISE and to NLTPercent500 for other
        ' products.
        Dim inflationProt As MoORateEngine.Enums.Inflation
        If input.Inflation = MoORateEngine.Enums.Inflation.None Then
            If input.Product = MoORateEngine.Enums.Product.Custom Or input.Product = MoORateEngine.Enums.Product.Custom_WISE Then
                inflationProt = MoORateEngine.Enums.Inflation.BLTPercent500
            Else
                inflationProt = MoORateEngine.Enums.Inflation.NLTPercent500
            End If
        Else
            inflationProt = input.Inflation
        End If


        ' Scratch copy of the per-row inputs, used to restore them between the pricing calls
        ' below.
        Dim input3 As New MoORateEngine.Inputs

        For Each yrs As Integer In yearsList

            Dim newRow As DataRow = ds.Tables("costofwaiting").NewRow()

            newRow("header_designed_for") = designedFor
            newRow("header_benefit_duration") = benefitDuration
            newRow("header_max_lifetime") = policyLimit
            newRow("header_mmb") = maxBenefit
            newRow("header_cf_benefit") = cashBenefit
            newRow("header_cf_elimination_period") = cashElim
            newRow("header_rate_class") = rateClass
            newRow("header_elimination_period") = elimPeriod
            newRow("header_inflation_protection") = infProt
            newRow("header_mode") = mode
            newRow("quoteName") = quoteName
            newRow("disclaimer") = disc
            newRow("disclaimer_1_text") = "Return of Premium at Death Prior to Age 65 - new business rates do not extend beyond the maximum issue age of 64."
            newRow("disclaimer_4_text") = ""

            newRow("report_description") = "What is the dollar cost of waiting? The chart below shows the increase in premium amounts if you delay purchasing coverage. These calculations assume that you would be insurable, the premiums have not changed, and you purchase the coverage amounts illustrated on page " & quotepagenumber.ToString & ". These factors can change, which could alter any of the results."

            If yrs = 0 Then
                newRow("years") = "Today"
            Else
                newRow("years") = "In " & yrs & " years"
            End If


            ' input is still at the quoted values here, because each row ends by copying input2
            ' back. So this age is the quoted age plus the offset, and the next header shows the
            ' quoted rate class.
            newRow("age") = input.Age + yrs
            newRow("rate_class_a_header") = "Rate Classification: " & getrateclass(input.Rateclass)

            ' Every row starts from the quoted snapshot, so offsets never build on the previous
            ' row's changes.
            input.Copy(input2)

            input.Age = input2.Age + yrs

            ' Mmb at the delayed purchase is the quoted Mmb grown for yrs years. It uses
            ' inflationProt and the quoted InflationTerm.
            input.Mmb = getfuturevalue(input2.Mmb, getinflationpercent(inflationProt), yrs, getinflationmethod(input.InflationTerm))
            newRow("mmb_value") = Format(input.Mmb, "##,##0")

            ' For Custom, return of premium before 65 is removed once the delayed age passes 64,
            ' which matches the disclaimer text about maximum issue age 64.
            If input.Age > 64 And input.Rop = MoORateEngine.Enums.Rop.BeforeAge65 And input.Product = MoORateEngine.Enums.Product.Custom Then
                input.Rop = MoORateEngine.Enums.Rop.None
            End If

            Dim mlbAmount, mlbFactor, mlb As Decimal

            ' A getmaximumlifetime result of -1 means a lifetime limit: the row shows "Lifetime"
            ' and the quoted Mlb is kept. Otherwise the limit keeps its ratio to Mmb. For example,
            ' 108,000 on a 3,000 Mmb gives a factor of 36, so a grown Mmb of 4,000 gets 144,000.
            mlbAmount = getmaximumlifetime(input2.Mmb, input2.BenefitPeriod, input2.Mlb)
            mlbFactor = 0
            mlb = 0

            If mlbAmount <> -1 Then
                mlbFactor = mlbAmount / input2.Mmb
                mlb = input.Mmb * mlbFactor
                input.Mlb = mlb
            End If

            If mlbAmount = -1 Then
                newRow("mlb_value") = "Lifetime"
            Else
                ' Only the displayed limit is rounded to whole dollars. input.Mlb keeps the
                ' unrounded product.
                newRow("mlb_value") = Format(Math.Round(mlb, 0, MidpointRounding.AwayFromZero), "##,##0")
            End If


            input3.Copy(input)

            output = re.Calculate(input, False)
            Dim premiumAtYearsOut As Decimal
            premiumAtYearsOut = output.Total.Annualized

            input.Copy(input3)

            output = re.Calculate(input, False)
            Dim total85 As Decimal

            Dim premiumAtYearsOut85 As Decimal
            premiumAtYearsOut85 = output.Total.Annualized
            input.Copy(input3)

            ' A zero annualized premium means the engine gave no price for this age and benefit.
            ' All three rate class A cells then show N/A.
            If premiumAtYearsOut = 0 Then
                newRow("rate_class_a_annual_premium_value") = "N/A"
                newRow("rate_class_a_total85_premium_value") = "N/A"
                newRow("rate_class_a_cost_of_waiting_value") = "N/A"
            Else
                newRow("rate_class_a_annual_premium_value") = Format(premiumAtYearsOut, "##,##0.00")

                total85 = 0

                ' Payment years are counted from the delayed age. For example, delaying from 60 to
                ' 70 leaves fewer years to 85 at a higher premium.
                Dim lefttopay85 As Integer = getYearsLeftToPay(input.Lpo, input.Age, input.Age, 85)

                If input.Lpo = MoORateEngine.Enums.Lpo.SinglePay Then
                    total85 = premiumAtYearsOut
                Else
                    If t > y Then
                        total85 = RoundToPenny(premiumAtYearsOut * t)
                        total85 = total85 + RoundToPenny(premiumAtYearsOut85 * (lefttopay85 - t))
                    Else
                        total85 = RoundToPenny(premiumAtYearsOut * lefttopay85)
                    End If
                End If

                newRow("rate_class_a_total85_premium_value") = Format(total85, "##,##0.00")


                ' Cost of waiting is the delayed total to 85 minus the today total. For example,
                ' 46,500.00 − 40,000.00 = 6,500.00. The offset-0 row shows 0.00 and is marked as
                ' the quote.
                If yrs <> 0 Then
                    newRow("rate_class_a_cost_of_waiting_value") = Format(total85 - quotedRateClamount85, "##,##0.00")
                Else
                    newRow("rate_class_a_cost_of_waiting_value") = Format(0, "##,##0.00")
                    newRow("same_as_quote") = "1"
                End If


            End If

            ' Restores the quote before the rate class B pass.
            input.Copy(input2)

            ''worse cost

            input.Rateclass = worseRateClass

            Dim b As Boolean
            ' Rate class B columns are filled only when the worse class is not Preferred.
            ' Otherwise those cells stay empty and the row keeps only the rate class A figures.
            b = input.Rateclass <> MoORateEngine.Enums.Rateclass.Preferred

            If b Then
                ' The copy on the previous step's restore undoes the worse rate class, so age,
                ' Mmb, rate class, ROP and Mlb are all set again below.
                input.Copy(input2)

                input.Age = input2.Age + yrs


                Dim mmb2 As Decimal
                mmb2 = getfuturevalue(input2.Mmb, getinflationpercent(inflationProt), yrs, getinflationmethod(input.InflationTerm))
                ' Passing mmb2 through Format rounds it to whole dollars before it is priced.
                mmb2 = Format(mmb2, "##,##0")
                input.Mmb = mmb2

                input.Rateclass = worseRateClass

                If input.Age > 64 And input.Rop = MoORateEngine.Enums.Rop.BeforeAge65 And input.Product = MoORateEngine.Enums.Product.Custom Then
                    input.Rop = MoORateEngine.Enums.Rop.None
                End If


                newRow("mmb_value") = Format(input.Mmb, "##,##0")

                ' Reuses the limit scaled in the rate class A pass. A lifetime limit keeps the
                ' quoted Mlb.
                If mlbAmount <> -1 Then
                    input.Mlb = mlb
                End If

                ' check for affects

                input3.Copy(input)
                Dim annualPremiumAt2 As Decimal

                output = re.Calculate(input, False)
                annualPremiumAt2 = output.Total.Annualized

                input.Copy(input3)

                output = re.Calculate(input, False)

                Dim premiumAtYearsOut2 As Decimal
                premiumAtYearsOut2 = output.Total.Annualized

                input.Copy(input3)


                ' Same layout as rate class A, but priced at the worse class.
                If annualPremiumAt2 = 0 Then
                    newRow("rate_class_b_annual_premium_value") = "N/A"
                    newRow("rate_class_b_total85_premium_value") = "N/A"
                    newRow("rate_class_b_cost_of_waiting_value") = "N/A"
                Else
                    newRow("rate_class_b_annual_premium_value") = Format(annualPremiumAt2, "##,##0.00")

                    Dim ratClBtotal85 As Decimal = 0

                    Dim lefttopay85 As Integer = getYearsLeftToPay(input.Lpo, input.Age, input.Age, 85)

                    If input.Lpo = MoORateEngine.Enums.Lpo.SinglePay Then
                        ratClBtotal85 = annualPremiumAt2
                    Else
                        If t > y Then
                            ratClBtotal85 = RoundToPenny(annualPremiumAt2 * t)
                            ratClBtotal85 = ratClBtotal85 + RoundToPenny(premiumAtYearsOut2 * (lefttopay85 - t))
                        Else
                            ratClBtotal85 = RoundToPenny(annualPremiumAt2 * lefttopay85)
                        End If
                    End If

                    newRow("rate_class_b_total85_premium_value") = Format(ratClBtotal85, "##,##0.00")

                    ' The difference is measured against the today total at the quoted class. It
                    ' therefore reflects both the delay and the class change, and the offset-0 row
                    ' still shows 0.00.
                    If yrs <> 0 Then
                        newRow("rate_class_b_cost_of_waiting_value") = Format(ratClBtotal85 - quotedRateClamount85, "##,##0.00")
                    Else
                        newRow("rate_class_b_cost_of_waiting_value") = Format(0, "##,##0.00")
                    End If


                End If

                newRow("rate_class_b_header") = "Rate Classification: " & getrateclass(input.Rateclass)
            End If
            input.Copy(input2)

            ' Sort key for the report. An added offset such as 7 falls between 5 and 10.
            newRow("theorder") = yrs

            ' Every offset gets a row, even when all of its figures are N/A.
            ds.Tables("costofwaiting").Rows.Add(newRow)

            newRow = Nothing

        Next

        input.Copy(input2)
        input2 = Nothing
        input3 = Nothing

        output = Nothing
        yearsList = Nothing

    End Sub

    ''' <summary>
    ''' Adjusts the cost-of-waiting layout. ClassII hides the rate class B headers and lines and
    ''' widens XrLine1. Lifetime pay hides disclaimer3. Custom with return of premium before 65
    ''' shows disclaimer1, which createData_CostOfWaitingPage fills with the issue-age text.
    ''' </summary>
    Private Sub createReport_CostOfWaitingPage(ByRef rpt As report_costOfWaiting, ByVal input As MoORateEngine.Inputs)

        If input.Rateclass = MoORateEngine.Enums.Rateclass.ClassII Then
            rpt.bheaderRateClass.Visible = False
            rpt.bheaderAnnualized.Visible = False
            rpt.bheaderCost.Visible = False
            rpt.bheaderTotal.Visible = False
            rpt.XrLine2.Visible = False
            rpt.XrLine3.Visible = False
            rpt.XrLine1.Width = 500
        End If

        If input.Lpo = MoORateEngine.Enums.Lpo.Lifetime Then
            rpt.disclaimer3.Visible = False
        End If

        If input.Product = MoORateEngine.Enums.Product.Custom And input.Rop = MoORateEngine.Enums.Rop.BeforeAge65 Then
            rpt.disclaimer1.Visible = True
        End If

    End Sub


End Module
