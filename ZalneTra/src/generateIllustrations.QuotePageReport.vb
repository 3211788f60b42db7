Imports DevExpress.XtraReports.UI

Partial Module generateIllustrations

    ''' <summary>
    ''' Sets what the quote summary page shows for the report's current data row, using column
    ''' values read with GetCurrentColumnValue and the client inputs held in qt. For a joint quote,
    ''' an optional benefit, discount or home-care band stays visible when either client has it; for
    ''' a single quote, second-client and combined labels are hidden and only client 1's values are
    ''' tested. Partnership, discount-disclaimer and optional-features-header decisions run after
    ''' both branches, because they depend on what the earlier steps hid or counted. The
    ''' payment-mode bands are then trimmed, and the header labels are restyled when
    ''' qt.showBlackBands is False.
    ''' </summary>
    Private Sub createReport_QuotePage(ByRef rpt As report_quote, qt As quoteToPrint)

        Dim band As XRControl
        Dim label As XRLabel
        ' Counts how many discount kinds have a value other than "0.00", across whichever branch
        ' runs; it later decides whether disclaimer_footer_1 is shown.
        Dim cnt4 As Integer = 0

        'client 1 input sheet bands
        If qt.quoteBoth Then
            'optional sheet bands
            If rpt.GetCurrentColumnValue("client_1_spouse_shared") = NOTELECTED And rpt.GetCurrentColumnValue("client_2_spouse_shared") = NOTELECTED Then
                ' In a joint quote, each optional benefit's detail band and its premium band are
                ' hidden only when both clients' columns equal NOTELECTED, so one client electing
                ' it keeps both. Nothing in this method sets these bands back to visible, so a
                ' band hidden here stays hidden.
                rpt.bandOptionalSpouseShared.Visible = False
                rpt.bandPremiumOptionalSpouseShared.Visible = False
            End If
            If rpt.GetCurrentColumnValue("client_1_spouse_security") = NOTELECTED And rpt.GetCurrentColumnValue("client_2_spouse_security") = NOTELECTED Then
                rpt.bandOptionalSpouseSecurity.Visible = False
                rpt.bandPremiumOptionalSecurity.Visible = False
            End If
            If rpt.GetCurrentColumnValue("client_1_spouse_waiver") = NOTELECTED And rpt.GetCurrentColumnValue("client_2_spouse_waiver") = NOTELECTED Then
                rpt.bandOptionalSpouseWaiver.Visible = False
                rpt.bandPremiumOptionalSpouseWaiver.Visible = False
            End If
            If rpt.GetCurrentColumnValue("client_1_spouse_survivorship") = NOTELECTED And rpt.GetCurrentColumnValue("client_2_spouse_survivorship") = NOTELECTED Then
                rpt.bandOptionalSpouseSurvive.Visible = False
                rpt.bandPremiumOptionalSpouseSurvive.Visible = False
            End If
            If (UCase(rpt.GetCurrentColumnValue("client_1_rate_guarantee")) = "NONE" Or _
            UCase(rpt.GetCurrentColumnValue("client_1_rate_guarantee")) = "5 YRS (5 YRS BUILT-IN)" Or _
            UCase(rpt.GetCurrentColumnValue("client_1_rate_guarantee")) = "3 YRS BUILT-IN") And _
            (UCase(rpt.GetCurrentColumnValue("client_2_rate_guarantee")) = "NONE" Or _
            UCase(rpt.GetCurrentColumnValue("client_2_rate_guarantee")) = "5 YRS (5 YRS BUILT-IN)" Or _
            UCase(rpt.GetCurrentColumnValue("client_2_rate_guarantee")) = "3 YRS BUILT-IN") Then

                ' Reached only when both clients' rate guarantee, uppercased so case does not
                ' matter, is one of the three listed texts. For example, "None" with "3 yrs
                ' built-in" hides both bands, while any other text for either client keeps them.
                rpt.bandOptionalRateGuarantee.Visible = False
                rpt.bandPremiumOptionalRateGuarantee.Visible = False
            End If
            If rpt.GetCurrentColumnValue("client_1_professional_increase") = NOTELECTED And rpt.GetCurrentColumnValue("client_2_professional_increase") = NOTELECTED Then
                rpt.bandOptionalProfessional.Visible = False
                rpt.bandPremiumOptionalProfessional.Visible = False
            End If
            If rpt.GetCurrentColumnValue("client_1_restoration") = NOTELECTED And rpt.GetCurrentColumnValue("client_2_restoration") = NOTELECTED Then
                rpt.bandOptionalRestoration.Visible = False
                rpt.bandPremiumOptionalRestoration.Visible = False
            End If
            If rpt.GetCurrentColumnValue("client_1_return_of_premium") = NOTELECTED And rpt.GetCurrentColumnValue("client_2_return_of_premium") = NOTELECTED Then
                ' The three return-of-premium variants each have their own detail band but share
                ' the single premium band tested below.
                rpt.bandOptionalReturnOfPremium.Visible = False
            End If
            If rpt.GetCurrentColumnValue("client_1_return_of_premium_65") = NOTELECTED And rpt.GetCurrentColumnValue("client_2_return_of_premium_65") = NOTELECTED Then
                rpt.bandOptionalReturnOfPremium65.Visible = False
            End If
            If rpt.GetCurrentColumnValue("client_1_return_of_premium_full") = NOTELECTED And rpt.GetCurrentColumnValue("client_2_return_of_premium_full") = NOTELECTED Then
                rpt.bandOptionalReturnOfPremiumFull.Visible = False
            End If
            If rpt.GetCurrentColumnValue("client_1_return_of_premium") = NOTELECTED And _
            rpt.GetCurrentColumnValue("client_2_return_of_premium") = NOTELECTED And _
            rpt.GetCurrentColumnValue("client_1_return_of_premium_65") = NOTELECTED And _
            rpt.GetCurrentColumnValue("client_2_return_of_premium_65") = NOTELECTED And _
            rpt.GetCurrentColumnValue("client_1_return_of_premium_full") = NOTELECTED And _
            rpt.GetCurrentColumnValue("client_2_return_of_premium_full") = NOTELECTED Then

                ' The shared premium band is hidden only when all six return-of-premium columns
                ' are NOTELECTED. For example, if only client 2 elects the full variant, this band
                ' stays and only the full variant's detail band shows.
                rpt.bandPremiumOptionalReturnOfPremium.Visible = False
            End If
            If rpt.GetCurrentColumnValue("client_1_nonforfeiture") = NOTELECTED And rpt.GetCurrentColumnValue("client_2_nonforfeiture") = NOTELECTED Then
                rpt.bandOptionalNonforfeiture.Visible = False
                rpt.bandPremiumOptionalNonforfeiture.Visible = False
            End If
            If Not qt.c1_input.Rateclass = MoORateEngine.Enums.Rateclass.Preferred And Not qt.c2_input.Rateclass = MoORateEngine.Enums.Rateclass.Preferred Then
                ' Hides the rate discount band unless at least one client is in the Preferred rate
                ' class; the discount check below can hide it again but never shows it again.
                rpt.bandRateDiscount.Visible = False
            End If


            'end plan design sheet bands
            If rpt.GetCurrentColumnValue("client_1_marriage_household_discount") = "0.00" And rpt.GetCurrentColumnValue("client_2_marriage_household_discount") = "0.00" Then
                ' Discounts are compared with the text "0.00", so only a value in exactly that
                ' form counts as zero; anything else, including "0", counts as a discount.
                rpt.bandHouseholdDiscount.Visible = False
            Else
                cnt4 += 1
            End If
            If rpt.GetCurrentColumnValue("client_1_rate_discount") = "0.00" And rpt.GetCurrentColumnValue("client_2_rate_discount") = "0.00" Then
                rpt.bandRateDiscount.Visible = False
            Else
                ' Counted even when the band was already hidden by the rate-class test above, so
                ' the footer count can include a discount whose band does not show.
                cnt4 += 1
            End If
            If rpt.GetCurrentColumnValue("client_1_group_discount") = "0.00" And rpt.GetCurrentColumnValue("client_2_group_discount") = "0.00" Then
                rpt.bandGroupDiscount.Visible = False
            Else
                cnt4 += 1
            End If
            If rpt.GetCurrentColumnValue("client_1_common_employer_discount") = "0.00" And rpt.GetCurrentColumnValue("client_2_common_employer_discount") = "0.00" Then
                rpt.bandCommonEmployerDiscount.Visible = False
            Else
                cnt4 += 1
            End If
            If rpt.GetCurrentColumnValue("client_1_producer_discount") = "0.00" And rpt.GetCurrentColumnValue("client_2_producer_discount") = "0.00" Then
                rpt.bandProducerDiscount.Visible = False
            Else
                cnt4 += 1
            End If
            If qt.c1_input.Product = MoORateEngine.Enums.Product.Secure Or qt.c1_input.Product = MoORateEngine.Enums.Product.Secure_WISE _
                Or ((qt.c1_input.Product = MoORateEngine.Enums.Product.Custom Or qt.c1_input.Product = MoORateEngine.Enums.Product.Custom_WISE) _
               And qt.c1_input.Hhc = MoORateEngine.Enums.Hhc.Basic And qt.c2_input.Hhc = MoORateEngine.Enums.Hhc.Basic) Then
                ' Professional home-care band is hidden for client 1's Secure products, or for
                ' client 1's Custom products when both clients have Basic home care; only client
                ' 1's product is tested.
                rpt.bandProfessionalHHC.Visible = False
            End If

            ' The contribution bands are hidden for every joint quote, and again for every quote
            ' further down.
            rpt.bandEmployeeContribution.Visible = False
            rpt.bandEmployerContribution.Visible = False

            If rpt.GetCurrentColumnValue("client_1_waiver_of_elimination") = NOTELECTED And rpt.GetCurrentColumnValue("client_2_waiver_of_elimination") = NOTELECTED Then
                rpt.bandOptionalWaiverOfElimination.Visible = False
                rpt.bandPremiumOptionalWaiverOfElimination.Visible = False
            End If

            ' Only client 1's state decides whether the partnership band shows; the second
            ' disclaimer shows when either client chose partnership.
            If re.isPartnershipState(qt.c1_input.State) Then
                rpt.bandPartnership.Visible = True
                If qt.c1_input.Partnership = MoORateEngine.Enums.Partnership.Yes Or qt.c2_input.Partnership = MoORateEngine.Enums.Partnership.Yes Then
                    rpt.disclaimer_footer_2.Visible = True
                End If
            End If

            'end individual sheet bands
        End If

        If Not qt.quoteBoth Then
            ' Each control inside each band of a single quote is treated as an XRLabel and hidden
            ' when its uppercased name contains "C2" or "COMBINED". For example, names such as
            ' c2FirstName and hdrcombined would be hidden.
            For Each band In rpt
                For Each label In band
                    If InStr(UCase(label.Name), "C2") > 0 Or InStr(UCase(label.Name), "COMBINED") > 0 Then
                        label.Visible = False
                    End If
                Next
            Next

            'client 1 plan design sheet bands
            'optional sheet bands
            If rpt.GetCurrentColumnValue("client_1_spouse_shared") = NOTELECTED Then
                ' The single-quote checks repeat the joint ones but test only client 1's columns,
                ' so the one value alone decides each band.
                rpt.bandOptionalSpouseShared.Visible = False
                rpt.bandPremiumOptionalSpouseShared.Visible = False
            End If
            If rpt.GetCurrentColumnValue("client_1_spouse_security") = NOTELECTED Then
                rpt.bandOptionalSpouseSecurity.Visible = False
                rpt.bandPremiumOptionalSecurity.Visible = False
            End If
            If rpt.GetCurrentColumnValue("client_1_spouse_waiver") = NOTELECTED Then
                rpt.bandOptionalSpouseWaiver.Visible = False
                rpt.bandPremiumOptionalSpouseWaiver.Visible = False
            End If
            If rpt.GetCurrentColumnValue("client_1_spouse_survivorship") = NOTELECTED Then
                rpt.bandOptionalSpouseSurvive.Visible = False
                rpt.bandPremiumOptionalSpouseSurvive.Visible = False
            End If

            If UCase(rpt.GetCurrentColumnValue("client_1_rate_guarantee")) = "NONE" Or _
            UCase(rpt.GetCurrentColumnValue("client_1_rate_guarantee")) = "5 YRS (5 YRS BUILT-IN)" Or _
            UCase(rpt.GetCurrentColumnValue("client_1_rate_guarantee")) = "3 YRS BUILT-IN" Then

                ' Same three rate-guarantee texts as the joint test, applied to client 1 only.
                rpt.bandOptionalRateGuarantee.Visible = False
                rpt.bandPremiumOptionalRateGuarantee.Visible = False
            End If
            If rpt.GetCurrentColumnValue("client_1_professional_increase") = NOTELECTED Then
                rpt.bandOptionalProfessional.Visible = False
                rpt.bandPremiumOptionalProfessional.Visible = False
            End If
            If rpt.GetCurrentColumnValue("client_1_restoration") = NOTELECTED Then
                rpt.bandOptionalRestoration.Visible = False
                rpt.bandPremiumOptionalRestoration.Visible = False
            End If
            If rpt.GetCurrentColumnValue("client_1_return_of_premium") = NOTELECTED Then
                rpt.bandOptionalReturnOfPremium.Visible = False
            End If
            If rpt.GetCurrentColumnValue("client_1_return_of_premium_65") = NOTELECTED Then
                rpt.bandOptionalReturnOfPremium65.Visible = False
            End If
            If rpt.GetCurrentColumnValue("client_1_return_of_premium_full") = NOTELECTED Then
                rpt.bandOptionalReturnOfPremiumFull.Visible = False
            End If
            If rpt.GetCurrentColumnValue("client_1_return_of_premium") = NOTELECTED _
            And rpt.GetCurrentColumnValue("client_1_return_of_premium_65") = NOTELECTED _
            And rpt.GetCurrentColumnValue("client_1_return_of_premium_full") = NOTELECTED Then
                ' The shared premium band goes only when all three of client 1's return-of-premium
                ' variants are NOTELECTED.
                rpt.bandPremiumOptionalReturnOfPremium.Visible = False
            End If
            If rpt.GetCurrentColumnValue("client_1_nonforfeiture") = NOTELECTED Then
                rpt.bandOptionalNonforfeiture.Visible = False
                rpt.bandPremiumOptionalNonforfeiture.Visible = False
            End If

            'end plan design sheet bands
            If rpt.GetCurrentColumnValue("client_1_rate_discount") = "0.00" Then
                ' These checks run in a different order from the joint branch; only the count and
                ' the hidden bands matter, so the order has no effect.
                rpt.bandRateDiscount.Visible = False
            Else
                cnt4 += 1
            End If
            If rpt.GetCurrentColumnValue("client_1_marriage_household_discount") = "0.00" Then
                rpt.bandHouseholdDiscount.Visible = False
            Else
                cnt4 += 1
            End If


            If rpt.GetCurrentColumnValue("client_1_group_discount") = "0.00" Then
                rpt.bandGroupDiscount.Visible = False
            Else
                cnt4 += 1
            End If
            If rpt.GetCurrentColumnValue("client_1_common_employer_discount") = "0.00" Then
                rpt.bandCommonEmployerDiscount.Visible = False
            Else
                cnt4 += 1
            End If
            If rpt.GetCurrentColumnValue("client_1_producer_discount") = "0.00" Then
                rpt.bandProducerDiscount.Visible = False
            Else
                cnt4 += 1
            End If
            If qt.c1_input.Product = MoORateEngine.Enums.Product.Secure Or qt.c1_input.Product = MoORateEngine.Enums.Product.Secure_WISE _
                Or (qt.c1_input.Hhc = MoORateEngine.Enums.Hhc.Basic And (qt.c1_input.Product = MoORateEngine.Enums.Product.Custom Or qt.c1_input.Product = MoORateEngine.Enums.Product.Custom_WISE)) Then
                ' Here Basic home care hides the band only together with a Custom product; Secure
                ' products hide it whatever the home-care level.
                rpt.bandProfessionalHHC.Visible = False
            End If

            If rpt.GetCurrentColumnValue("client_1_waiver_of_elimination") = NOTELECTED Then
                rpt.bandOptionalWaiverOfElimination.Visible = False
                rpt.bandPremiumOptionalWaiverOfElimination.Visible = False
            End If
        End If

        ' Runs for every quote, so a joint quote passes this test twice. Because this block only
        ' ever sets True, a disclaimer shown earlier for client 2's partnership choice is kept
        ' even when client 1 did not choose it.
        If re.isPartnershipState(qt.c1_input.State) Then
            rpt.bandPartnership.Visible = True
            If qt.c1_input.Partnership = MoORateEngine.Enums.Partnership.Yes Then
                rpt.disclaimer_footer_2.Visible = True
            End If
        End If

        If rpt.GetCurrentColumnValue("header_group_discount") = "None" Then
            ' Checked after cnt4 was counted, so hiding the group discount band here does not
            ' lower the footer count.
            rpt.bandGroupDiscount.Visible = False
        End If
        ' Both contribution bands are hidden for every quote, whatever the branch.
        rpt.bandEmployeeContribution.Visible = False
        rpt.bandEmployerContribution.Visible = False



        Dim cnt As Integer
        cnt = 0
        ' Counts visible option bands whose uppercased name contains OPTIONAL but not HEADER or
        ' PREMIUMOPTIONAL. For example, bandOptionalRestoration counts, while
        ' bandPremiumOptionalRestoration and bandOptionalFeaturesHeader do not. This must run
        ' after all option bands have been hidden.
        For Each band In rpt
            If InStr(UCase(band.Name), "OPTIONAL") > 0 And InStr(UCase(band.Name), "HEADER") = 0 And InStr(UCase(band.Name), "PREMIUMOPTIONAL") = 0 Then If band.Visible Then cnt = cnt + 1
        Next
        If cnt <= 0 Then
            ' With no option detail band left, the shared option features header is hidden as
            ' well.
            rpt.bandOptionalFeaturesHeader.Visible = False
        End If

        ' Shows the first disclaimer only when two or more discount kinds are non-zero. For
        ' example, household and group discounts give 2 and show it, while a lone rate discount
        ' gives 1 and hides it.
        If cnt4 > 1 Then
            rpt.disclaimer_footer_1.Visible = True
        Else
            rpt.disclaimer_footer_1.Visible = False
        End If

        ' These six payment-mode bands are hidden for every quote.
        rpt.band9Pay.Visible = False
        rpt.band10Pay.Visible = False
        rpt.band11Pay.Visible = False
        rpt.band24Pay.Visible = False
        rpt.band26Pay.Visible = False
        rpt.band52Pay.Visible = False

        ' A single-pay choice by either client removes every periodic payment-mode band, including
        ' the other-modes band.
        If qt.c1_input.Lpo = MoORateEngine.Enums.Lpo.SinglePay Or qt.c2_input.Lpo = MoORateEngine.Enums.Lpo.SinglePay Then
            rpt.bandAnnual.Visible = False
            rpt.bandSemi.Visible = False
            rpt.bandQuarterly.Visible = False
            rpt.bandMonthly.Visible = False
            rpt.bandOtherModes.Visible = False
        End If

        ' The collect band is hidden for every quote.
        rpt.bandCollect.Visible = False

        If qt.showBlackBands = False Then
            ' When showBlackBands is False, the main headers, the name labels and the combined
            ' header get black text on a transparent background; when it is True, their designed
            ' colours are left unchanged.
            rpt.mainhdrInflation.ForeColor = Color.Black
            rpt.mainhdrOptional.ForeColor = Color.Black
            rpt.mainhdrPlanDesign.ForeColor = Color.Black
            rpt.mainhdrTotal.ForeColor = Color.Black
            rpt.mainhdrOtherModes.ForeColor = Color.Black
            rpt.c1nameandage.ForeColor = Color.Black
            rpt.c2nameandage.ForeColor = Color.Black
            rpt.c1FirstName.ForeColor = Color.Black
            rpt.c2FirstName.ForeColor = Color.Black
            rpt.hdrcombined.ForeColor = Color.Black
            rpt.mainhdrInflation.BackColor = Color.Transparent
            rpt.mainhdrOptional.BackColor = Color.Transparent
            rpt.mainhdrPlanDesign.BackColor = Color.Transparent
            rpt.mainhdrTotal.BackColor = Color.Transparent
            rpt.mainhdrOtherModes.BackColor = Color.Transparent
            rpt.c1nameandage.BackColor = Color.Transparent
            rpt.c2nameandage.BackColor = Color.Transparent
            rpt.c1FirstName.BackColor = Color.Transparent
            rpt.c2FirstName.BackColor = Color.Transparent
            rpt.hdrcombined.BackColor = Color.Transparent

        End If

    End Sub


End Module
