Imports PrivoVex.Enums

Partial Class Quote_Inputs_Universal
    Inherits DevExpress.XtraEditors.XtraUserControl

    ''' <summary>
    ''' Computes each insured's benefit maximums from the factors in o (the outputs) and
    ''' q (the inputs). It then writes the per-insured values and their sums into the labels: index 0
    ''' feeds the c-prefixed controls, index 1 the s-prefixed ones, and t-prefixed labels get the
    ''' totals. It also rewrites hhcMaxLabel, so it must run after the product, quote type, state
    ''' and HHC selections in q are current. Both indexes are read every time, so both
    ''' arrays need at least two entries even when one insured is quoted.
    ''' </summary>
    Private Sub UpdatePolicyMax()
        'Calculate the monthly dollar amount max bens based on the factors.
        'Then, write out the values.

        Dim cTotPolicyMax As Decimal = o(0).MaximumLifetimeBenefit.Factor
        ' The lifetime maximum is shown exactly as the factor holds it; unlike ALF and HHC it is
        ' not derived from the monthly benefit.
        Dim sTotPolicyMax As Decimal = o(1).MaximumLifetimeBenefit.Factor

        ' Cash maximums also come straight from the factor with no rounding, so any cents are only
        ' dropped by the display format later.
        Dim cTotCashMax As Decimal = o(0).MonthlyCashBenefit.Factor
        Dim sTotCashMax As Decimal = o(1).MonthlyCashBenefit.Factor

        Dim cAlfMax As Decimal
        Dim sAlfMax As Decimal

        Dim cTotHhcMax As Decimal
        Dim sTotHhcMax As Decimal

        ' The monthly benefit factor is the base that the ALF and HHC maximums below are
        ' multiplied from, and the divisor for benefit years.
        Dim cMmb As Decimal = o(0).MaximumMonthlyBenefit.Factor
        Dim sMmb As Decimal = o(1).MaximumMonthlyBenefit.Factor

        ' Years stay zero when the monthly benefit factor is not positive, and the display then
        ' shows 0.00.
        Dim years As Decimal = 0
        Dim sYears As Decimal = 0

        Dim tMaxDisplayFormat As String

        '12/15/2015 don't include reserve of ALF for this newly calc'd quote
        cAlfMax = Math.Round(cMmb * getAlfFactor(q(0).AlfOption), 0, MidpointRounding.AwayFromZero)
        ' The ALF maximum is the monthly benefit times the factor getAlfFactor returns for that
        ' insured's AlfOption, rounded to whole dollars with midpoints going away from zero. A
        ' product of 2000.5 becomes 2001, where the default banker's rounding would give 2000. The
        ' line above does the same for the first insured with q(0).
        sAlfMax = Math.Round(sMmb * getAlfFactor(q(1).AlfOption), 0, MidpointRounding.AwayFromZero)

        ' Both HHC values start at zero, but every branch below assigns both, so this is only a
        ' starting value.
        cTotHhcMax = 0
        sTotHhcMax = 0

        ' Ends True only when professional HHC is in effect, and True sends both insureds through
        ' the professional branch below.
        Dim basicHhc As Boolean = False

        ' Only the Custom, Custom_WISE and Universal products split HHC into professional and
        ' basic; any other product takes the final Else with the generic label wording.
        If (q(0).Product = Enums.Product.Custom OrElse q(0).Product = Enums.Product.Custom_WISE) Or q(0).Product = Enums.Product.Universal Then
            ' With QuoteType.Two, professional HHC applies only when both insureds chose it; if
            ' either did not, both fall to basic. With any other quote type, the first insured's
            ' choice alone decides.
            If (q(0).QuoteType = QuoteType.Two) Then
                If q(0).Hhc = Hhc.Professional AndAlso q(1).Hhc = Hhc.Professional Then
                    basicHhc = True
                End If
            Else
                If q(0).Hhc = Hhc.Professional Then
                    basicHhc = True
                End If
            End If

            If basicHhc Then
                ' Each insured's own Hhc selection is passed to getHhcFactor. With a quote type
                ' other than Two, the second insured's factor therefore follows
                ' q(1).Hhc even though only q(0) was tested.
                cTotHhcMax = Math.Round(cMmb * getHhcFactor(q(0).HhcOption, q(0).Hhc), 0, MidpointRounding.AwayFromZero)
                sTotHhcMax = Math.Round(sMmb * getHhcFactor(q(1).HhcOption, q(1).Hhc), 0, MidpointRounding.AwayFromZero)
                ' The label wording depends only on the first insured's state: California and New
                ' Jersey each get their own text, and every other state shares the default.
                Select Case q(0).State
                    Case Enums.State.California
                        hhcMaxLabel.Text = "Professional HC (Monthly)"
                    Case Enums.State.New_Jersey
                        hhcMaxLabel.Text = "Prof. HHC/ADC (Monthly)"
                    Case Else
                        hhcMaxLabel.Text = "Professional HHC (Monthly)"
                End Select
            Else
                ' Hhc.Basic is passed for both insureds whatever each selected. In a two-insured
                ' quote, one Professional choice is therefore computed as basic for both.
                cTotHhcMax = Math.Round(cMmb * getHhcFactor(q(0).HhcOption, Hhc.Basic), 0, MidpointRounding.AwayFromZero)
                sTotHhcMax = Math.Round(sMmb * getHhcFactor(q(1).HhcOption, Hhc.Basic), 0, MidpointRounding.AwayFromZero)
                Select Case q(0).State
                    Case Enums.State.California
                        hhcMaxLabel.Text = "Basic HC (Monthly)"
                    Case Enums.State.New_Jersey
                        hhcMaxLabel.Text = "Basic HHC/ADC (Monthly)"
                    Case Else
                        hhcMaxLabel.Text = "Basic HHC (Monthly)"
                End Select
            End If
        Else
            ' Products outside the three above use each insured's selected HHC level directly,
            ' with neutral label wording.
            cTotHhcMax = Math.Round(cMmb * getHhcFactor(q(0).HhcOption, q(0).Hhc), 0, MidpointRounding.AwayFromZero)
            sTotHhcMax = Math.Round(sMmb * getHhcFactor(q(1).HhcOption, q(1).Hhc), 0, MidpointRounding.AwayFromZero)
            Select Case q(0).State
                Case Enums.State.California
                    hhcMaxLabel.Text = "HC Benefit (Monthly)"
                Case Enums.State.New_Jersey
                    hhcMaxLabel.Text = "HHC/ADC Benefit (Monthly)"
                Case Else
                    hhcMaxLabel.Text = "HHC Benefit (Monthly)"
            End Select
        End If

        ' Benefit years are the lifetime maximum divided by the monthly maximum, divided by 12:
        ' 180,000 / 5,000 / 12 = 3.00. The guard skips a zero or negative monthly factor, because
        ' Decimal division by zero would throw.
        If o(0).MaximumMonthlyBenefit.Factor > 0 Then
            years = o(0).MaximumLifetimeBenefit.Factor / o(0).MaximumMonthlyBenefit.Factor / 12
        End If

        If o(1).MaximumMonthlyBenefit.Factor > 0 Then
            sYears = o(1).MaximumLifetimeBenefit.Factor / o(1).MaximumMonthlyBenefit.Factor / 12
        End If

        ' "0.00" always shows two decimals, so 3.333 displays as 3.33, and a one-month result of
        ' 1/12 displays as 0.08.
        Me.cYears.Text = Format(years, "0.00")
        Me.sYears.Text = Format(sYears, "0.00")
        ' "$#,##0" drops cents and groups thousands, so 123456.7 displays as $123,457.
        cPolicyMaxLabel.Text = Format(cTotPolicyMax, "$#,##0")
        sPolicyMaxLabel.Text = Format(sTotPolicyMax, "$#,##0")
        ' Both combined policy labels show the same value, the sum of the two insureds' lifetime
        ' maximums.
        tPolicyMaxLabel.Text = Format(cTotPolicyMax + sTotPolicyMax, "$#,##0")
        tPolicyMax2Label.Text = Format(cTotPolicyMax + sTotPolicyMax, "$#,##0")

        ' The cash, ALF and HHC labels take their pattern from getMaxDisplayFormat, while policy
        ' max and total MMB use the literal pattern. Changing the function therefore affects only
        ' these three groups.
        tMaxDisplayFormat = getMaxDisplayFormat()
        cCashMaxLabel2.Text = Format(cTotCashMax, tMaxDisplayFormat)
        sCashMaxLabel2.Text = Format(sTotCashMax, tMaxDisplayFormat)
        ' The cash total is formatted from the unrounded sum, so when the factors carry cents it
        ' can differ by a dollar from the two displayed figures added together.
        tCashMaxLabel2.Text = Format(cTotCashMax + sTotCashMax, tMaxDisplayFormat)

        ' ALF and HHC values were already rounded to whole dollars, so their displayed totals
        ' always equal the sum of the two displayed figures.
        cAlfMaxLabel.Text = Format(cAlfMax, tMaxDisplayFormat)
        sAlfMaxLabel.Text = Format(sAlfMax, tMaxDisplayFormat)
        tAlfMaxLabel.Text = Format(cAlfMax + sAlfMax, tMaxDisplayFormat)

        cHhcMaxLabel.Text = Format(cTotHhcMax, tMaxDisplayFormat)
        sHhcMaxLabel.Text = Format(sTotHhcMax, tMaxDisplayFormat)
        tHhcMaxLabel.Text = Format(cTotHhcMax + sTotHhcMax, tMaxDisplayFormat)

        ' The total monthly benefit is the raw sum of both factors, with no Math.Round step like
        ' ALF and HHC.
        tMmbLabel.Text = Format(cMmb + sMmb, "$#,##0")
    End Sub

    ''' <summary>
    ''' Returns a fixed whole-dollar pattern and is the only place that sets the format for the
    ''' cash, ALF and HHC maximum labels.
    ''' </summary>
    Private Function getMaxDisplayFormat() As String
        Return "$#,##0"
    End Function

    ''' <summary>
    ''' Highlights the MMB row for both insureds, marking the Client side and then the Spouse
    ''' side.
    ''' </summary>
    Private Sub markMmbBoth()
        markMmbAll(Client)
        markMmbAll(Spouse)
    End Sub
    ''' <summary>
    ''' Passes straight to markMmb; it follows the Both/All/single layering of the other field
    ''' groups, where All marks several options.
    ''' </summary>
    Private Sub markMmbAll(ByVal insured As Integer)
        markMmb(insured)
    End Sub
    ''' <summary>
    ''' Turns the shared row label and one insured's editor yellow. Client marks the c-prefixed
    ''' editor and any other value marks the s-prefixed one. Nothing is reset here, so clearMmb must
    ''' run first if earlier highlights should go.
    ''' </summary>
    Private Sub markMmb(ByVal insured As Integer)
        MaximumBenefitsMmbLabel.BackColor = Color.Yellow
        If (insured = Client) Then
            Me.cMmb.BackColor = Color.Yellow
        Else
            Me.sMmb.BackColor = Color.Yellow
        End If
    End Sub
    ''' <summary>
    ''' Returns both editors to the system Window color rather than transparent, so the edit boxes
    ''' keep a normal input background; the row label goes back to transparent.
    ''' </summary>
    Private Sub clearMmb()
        MaximumBenefitsMmbLabel.BackColor = Color.Transparent
        cMmb.BackColor = Color.FromKnownColor(KnownColor.Window)
        sMmb.BackColor = Color.FromKnownColor(KnownColor.Window)
    End Sub

    ''' <summary>
    ''' Highlights the lifetime benefit row for both insureds, in the same way as the MMB group.
    ''' </summary>
    Private Sub markmlbBoth()
        markMlbAll(Client)
        markMlbAll(Spouse)
    End Sub
    Private Sub markMlbAll(ByVal insured As Integer)
        markMlb(insured)
    End Sub
    ''' <summary>
    ''' Client selects cMlb; any other insured value selects sMlb, and the shared row label is
    ''' marked either way.
    ''' </summary>
    Private Sub markMlb(ByVal insured As Integer)
        MaximumBenefitsMlbLabel.BackColor = Color.Yellow
        If (insured = Client) Then
            Me.cMlb.BackColor = Color.Yellow
        Else
            Me.sMlb.BackColor = Color.Yellow
        End If
    End Sub

    ''' <summary>
    ''' Has no Both or All wrapper, so callers mark each insured's years field one at a time.
    ''' </summary>
    Private Sub markYears(ByVal insured As Integer)
        YearsLabel.BackColor = Color.Yellow
        If (insured = Client) Then
            Me.cYears.BackColor = Color.Yellow
        Else
            Me.sYears.BackColor = Color.Yellow
        End If
    End Sub
    ''' <summary>
    ''' Unlike the MMB and MLB editors, the years fields go back to transparent rather than the
    ''' Window color.
    ''' </summary>
    Private Sub clearYears()
        YearsLabel.BackColor = Color.FromKnownColor(KnownColor.Transparent)
        cYears.BackColor = Color.FromKnownColor(KnownColor.Transparent)
        sYears.BackColor = Color.FromKnownColor(KnownColor.Transparent)
    End Sub

    Private Sub clearMlb()
        MaximumBenefitsMlbLabel.BackColor = Color.Transparent
        cMlb.BackColor = Color.FromKnownColor(KnownColor.Window)
        sMlb.BackColor = Color.FromKnownColor(KnownColor.Window)
    End Sub

    '---------------------------------------------------------------------------------------------------
    '
    ' Mark Age
    '
    '---------------------------------------------------------------------------------------------------
    Private Sub markAgeBoth()
        ' Highlights the age row for the c side and then the s side.
        markAgeAll(Client)
        markAgeAll(Spouse)
    End Sub
    Private Sub markAgeAll(ByVal insured As Integer)
        markAge(insured)
    End Sub
    ''' <summary>
    ''' Also highlights AgeRatedLabel, so the age-rated row is flagged whenever age is flagged, for
    ''' either insured.
    ''' </summary>
    Private Sub markAge(ByVal insured As Integer)
        AgeLabel.BackColor = Color.Yellow
        AgeRatedLabel.BackColor = Color.Yellow
        If (insured = Client) Then
            Me.cAgeContainerEdit.BackColor = Color.Yellow
        Else
            Me.sAgeContainerEdit.BackColor = Color.Yellow
        End If
    End Sub
    ''' <summary>
    ''' Resets both age row labels and both containers together. The containers return to the Window
    ''' color, matching the other editable fields.
    ''' </summary>
    Private Sub clearAge()
        AgeLabel.BackColor = Color.Transparent
        AgeRatedLabel.BackColor = Color.Transparent
        cAgeContainerEdit.BackColor = Color.FromKnownColor(KnownColor.Window)
        sAgeContainerEdit.BackColor = Color.FromKnownColor(KnownColor.Window)
    End Sub

    ''' <summary>
    ''' Only BackColor is reset here; z-order changes made by the mark methods' BringToFront calls
    ''' stay in place. It covers the three row labels, all three c-prefixed options and
    ''' sPartnersBothInsured.
    ''' </summary>
    Private Sub clearPartners()
        PartnersBothInsuredLabel.BackColor = Color.Transparent
        PartnersOneInsuredLabel.BackColor = Color.Transparent
        PartnersNoneLabel.BackColor = Color.Transparent
        cPartnersBothInsured.BackColor = Color.Transparent
        cPartnersOneInsured.BackColor = Color.Transparent
        cPartnersNone.BackColor = Color.Transparent
        sPartnersBothInsured.BackColor = Color.Transparent
    End Sub
    ''' <summary>
    ''' BringToFront moves the label and the chosen control to the top of their parent's z-order, so
    ''' overlapping sibling controls do not hide the yellow. Client marks the c-prefixed option;
    ''' any other value marks the s-prefixed one.
    ''' </summary>
    Private Sub markPartnersBothInsured(ByVal insured As Integer)
        PartnersBothInsuredLabel.BringToFront()
        PartnersBothInsuredLabel.BackColor = Color.Yellow
        If (insured = Client) Then
            cPartnersBothInsured.BringToFront()
            cPartnersBothInsured.BackColor = Color.Yellow
        Else
            sPartnersBothInsured.BringToFront()
            sPartnersBothInsured.BackColor = Color.Yellow
        End If
    End Sub
    ''' <summary>
    ''' Only the Client side has a control to mark here; for any other insured value only the row
    ''' label is highlighted.
    ''' </summary>
    Private Sub markPartnersOneInsured(ByVal insured As Integer)
        PartnersOneInsuredLabel.BringToFront()
        PartnersOneInsuredLabel.BackColor = Color.Yellow
        If (insured = Client) Then
            cPartnersOneInsured.BringToFront()
            cPartnersOneInsured.BackColor = Color.Yellow
        End If
    End Sub
    ''' <summary>
    ''' Works like the one-insured row: a value other than Client highlights the label alone.
    ''' </summary>
    Private Sub markPartnersNone(ByVal insured As Integer)
        PartnersNoneLabel.BringToFront()
        PartnersNoneLabel.BackColor = Color.Yellow
        If (insured = Client) Then
            cPartnersNone.BringToFront()
            cPartnersNone.BackColor = Color.Yellow
        End If
    End Sub

    '---------------------------------------------------------------------------------------------------
    '
    ' AssociationDiscount
    '
    '---------------------------------------------------------------------------------------------------
    Private Sub markAssociationDiscountBoth()
        ' Marks the association discount for the c side and then the s side.
        markAssociationDiscountAll(Client)
        markAssociationDiscountAll(Spouse)
    End Sub
    Private Sub markAssociationDiscountAll(ByVal insured As Integer)
        markAssociationDiscount(insured)
    End Sub
    ''' <summary>
    ''' Brings the label and the control to the front before coloring them, so the highlight stays
    ''' visible over overlapping controls.
    ''' </summary>
    Private Sub markAssociationDiscount(ByVal insured As Integer)
        AssociationDiscountLabel.BringToFront()
        AssociationDiscountLabel.BackColor = Color.Yellow
        If (insured = Client) Then
            cAssociationDiscount.BringToFront()
            cAssociationDiscount.BackColor = Color.Yellow
        Else
            sAssociationDiscount.BringToFront()
            sAssociationDiscount.BackColor = Color.Yellow
        End If
    End Sub
    ''' <summary>
    ''' Clears the label and both sides together, so one insured cannot be cleared while the other
    ''' stays marked.
    ''' </summary>
    Private Sub clearAssociationDiscount()
        AssociationDiscountLabel.BackColor = Color.FromKnownColor(KnownColor.Transparent)
        cAssociationDiscount.BackColor = Color.FromKnownColor(KnownColor.Transparent)
        sAssociationDiscount.BackColor = Color.FromKnownColor(KnownColor.Transparent)
    End Sub

    '---------------------------------------------------------------------------------------------------
    '
    ' CommonEmployerDiscount
    '
    '---------------------------------------------------------------------------------------------------
    Private Sub markCommonEmployerDiscountBoth()
        ' Marks the common employer discount for both insureds in turn.
        markCommonEmployerDiscountAll(Client)
        markCommonEmployerDiscountAll(Spouse)
    End Sub
    Private Sub markCommonEmployerDiscountAll(ByVal insured As Integer)
        markCommonEmployerDiscount(insured)
    End Sub
    ''' <summary>
    ''' Client selects the c-prefixed control and any other value the s-prefixed one; the row
    ''' label is raised and colored every time.
    ''' </summary>
    Private Sub markCommonEmployerDiscount(ByVal insured As Integer)
        CommonEmployerDiscountLabel.BringToFront()
        CommonEmployerDiscountLabel.BackColor = Color.Yellow
        If (insured = Client) Then
            cCommonEmployerDiscount.BringToFront()
            cCommonEmployerDiscount.BackColor = Color.Yellow
        Else
            sCommonEmployerDiscount.BringToFront()
            sCommonEmployerDiscount.BackColor = Color.Yellow
        End If
    End Sub
    ''' <summary>
    ''' Resets the label and both insureds' controls to transparent without undoing their z-order.
    ''' </summary>
    Private Sub clearCommonEmployerDiscount()
        CommonEmployerDiscountLabel.BackColor = Color.FromKnownColor(KnownColor.Transparent)
        cCommonEmployerDiscount.BackColor = Color.FromKnownColor(KnownColor.Transparent)
        sCommonEmployerDiscount.BackColor = Color.FromKnownColor(KnownColor.Transparent)
    End Sub

    '---------------------------------------------------------------------------------------------------
    '
    ' ProducerDiscount
    '
    '---------------------------------------------------------------------------------------------------
    Private Sub markProducerDiscountBoth()
        ' Marks the producer discount for both insureds in turn.
        markProducerDiscountAll(Client)
        markProducerDiscountAll(Spouse)
    End Sub
    Private Sub markProducerDiscountAll(ByVal insured As Integer)
        markProducerDiscount(insured)
    End Sub
    ''' <summary>
    ''' Same pattern as the other discounts: the label is always marked, plus one side chosen by
    ''' comparing with Client.
    ''' </summary>
    Private Sub markProducerDiscount(ByVal insured As Integer)
        ProducerDiscountLabel.BringToFront()
        ProducerDiscountLabel.BackColor = Color.Yellow
        If (insured = Client) Then
            cProducerDiscount.BringToFront()
            cProducerDiscount.BackColor = Color.Yellow
        Else
            sProducerDiscount.BringToFront()
            sProducerDiscount.BackColor = Color.Yellow
        End If
    End Sub
    ''' <summary>
    ''' Clears the producer discount highlight for the label and both sides at once.
    ''' </summary>
    Private Sub clearProducerDiscount()
        ProducerDiscountLabel.BackColor = Color.FromKnownColor(KnownColor.Transparent)
        cProducerDiscount.BackColor = Color.FromKnownColor(KnownColor.Transparent)
        sProducerDiscount.BackColor = Color.FromKnownColor(KnownColor.Transparent)
    End Sub

    '---------------------------------------------------------------------------------------------------
    '
    ' Sex
    '
    '---------------------------------------------------------------------------------------------------
    Private Sub markSexBoth()
        ' Flags both sex options on both sides, four controls plus two labels in all.
        markSexAll(Client)
        markSexAll(Spouse)
    End Sub
    ''' <summary>
    ''' Marks both the male and female options, so the whole choice is highlighted rather than a
    ''' single button.
    ''' </summary>
    Private Sub markSexAll(ByVal insured As Integer)
        markSexMale(insured)
        markSexFemale(insured)
    End Sub
    ''' <summary>
    ''' Raises and colors the male label and one insured's male option.
    ''' </summary>
    Private Sub markSexMale(ByVal insured As Integer)
        SexMaleLabel.BringToFront()
        SexMaleLabel.BackColor = Color.Yellow
        If (insured = Client) Then
            cSexMale.BringToFront()
            cSexMale.BackColor = Color.Yellow
        Else
            sSexMale.BringToFront()
            sSexMale.BackColor = Color.Yellow
        End If
    End Sub
    Private Sub markSexFemale(ByVal insured As Integer)
        SexFemaleLabel.BringToFront()
        SexFemaleLabel.BackColor = Color.Yellow
        If (insured = Client) Then
            cSexFemale.BringToFront()
            cSexFemale.BackColor = Color.Yellow
        Else
            sSexFemale.BringToFront()
            sSexFemale.BackColor = Color.Yellow
        End If
    End Sub
    ''' <summary>
    ''' Resets all six sex controls, whichever insured was marked.
    ''' </summary>
    Private Sub clearSex()
        SexMaleLabel.BackColor = Color.Transparent
        cSexMale.BackColor = Color.Transparent
        sSexMale.BackColor = Color.Transparent
        SexFemaleLabel.BackColor = Color.Transparent
        cSexFemale.BackColor = Color.Transparent
        sSexFemale.BackColor = Color.Transparent
    End Sub

    '---------------------------------------------------------------------------------------------------
    '
    ' Rateclass UL
    '
    '---------------------------------------------------------------------------------------------------
    Private Sub markRateclassBoth()
        ' Flags every rate class option for both insureds.
        markRateclassAll(Client)
        markRateclassAll(Spouse)
    End Sub
    ''' <summary>
    ''' Marks all four rate class options for one insured, so the whole choice is highlighted
    ''' together.
    ''' </summary>
    Private Sub markRateclassAll(ByVal insured As Integer)
        markRateclassClassPreferred(insured)
        markRateclassClassSelect(insured)
        markRateclassClassI(insured)
        markRateclassClassII(insured)
    End Sub
    ''' <summary>
    ''' Each rate class method raises its row label and the matching c or s control, chosen by
    ''' comparing with Client.
    ''' </summary>
    Private Sub markRateclassClassPreferred(ByVal insured As Integer)
        RateclassClassPreferredLabel.BringToFront()
        RateclassClassPreferredLabel.BackColor = Color.Yellow
        If (insured = Client) Then
            cRateclassPreferred.BringToFront()
            cRateclassPreferred.BackColor = Color.Yellow
        Else
            sRateclassPreferred.BringToFront()
            sRateclassPreferred.BackColor = Color.Yellow
        End If
    End Sub
    Private Sub markRateclassClassSelect(ByVal insured As Integer)
        RateclassClassSelectLabel.BringToFront()
        RateclassClassSelectLabel.BackColor = Color.Yellow
        If (insured = Client) Then
            cRateclassSelect.BringToFront()
            cRateclassSelect.BackColor = Color.Yellow
        Else
            sRateclassSelect.BringToFront()
            sRateclassSelect.BackColor = Color.Yellow
        End If
    End Sub
    Private Sub markRateclassClassI(ByVal insured As Integer)
        RateclassClassILabel.BringToFront()
        RateclassClassILabel.BackColor = Color.Yellow
        If (insured = Client) Then
            cRateclassClassI.BringToFront()
            cRateclassClassI.BackColor = Color.Yellow
        Else
            sRateclassClassI.BringToFront()
            sRateclassClassI.BackColor = Color.Yellow
        End If
    End Sub
    Private Sub markRateclassClassII(ByVal insured As Integer)
        RateclassClassIILabel.BringToFront()
        RateclassClassIILabel.BackColor = Color.Yellow
        If (insured = Client) Then
            cRateclassClassII.BringToFront()
            cRateclassClassII.BackColor = Color.Yellow
        Else
            sRateclassClassII.BringToFront()
            sRateclassClassII.BackColor = Color.Yellow
        End If
    End Sub
    ''' <summary>
    ''' Resets all four rate class rows for both insureds; z-order set by earlier marks is
    ''' unchanged.
    ''' </summary>
    Private Sub clearRateclass()
        RateclassClassPreferredLabel.BackColor = Color.Transparent
        cRateclassPreferred.BackColor = Color.Transparent
        sRateclassPreferred.BackColor = Color.Transparent
        RateclassClassSelectLabel.BackColor = Color.Transparent
        cRateclassSelect.BackColor = Color.Transparent
        sRateclassSelect.BackColor = Color.Transparent
        RateclassClassILabel.BackColor = Color.Transparent
        cRateclassClassI.BackColor = Color.Transparent
        sRateclassClassI.BackColor = Color.Transparent
        RateclassClassIILabel.BackColor = Color.Transparent
        cRateclassClassII.BackColor = Color.Transparent
        sRateclassClassII.BackColor = Color.Transparent
    End Sub

    '---------------------------------------------------------------------------------------------------
    '
    ' Mode
    '
    '---------------------------------------------------------------------------------------------------
    Private Sub markModeBoth()
        ' Flags every payment mode option for both insureds.
        markModeAll(Client)
        markModeAll(Spouse)
    End Sub
    ''' <summary>
    ''' Marks annual, semi-annual, quarterly and monthly together for one insured.
    ''' </summary>
    Private Sub markModeAll(ByVal insured As Integer)
        markModeAnnual(insured)
        markModeSemiAnnual(insured)
        markModeQuarterly(insured)
        markModeMonthly(insured)
    End Sub
    ''' <summary>
    ''' Each mode method raises and colors its row label plus one side's option, chosen by comparing
    ''' with Client.
    ''' </summary>
    Private Sub markModeAnnual(ByVal insured As Integer)
        ModeAnnualLabel.BringToFront()
        ModeAnnualLabel.BackColor = Color.Yellow
        If (insured = Client) Then
            cModeAnnual.BringToFront()
            cModeAnnual.BackColor = Color.Yellow
        Else
            sModeAnnual.BringToFront()
            sModeAnnual.BackColor = Color.Yellow
        End If
    End Sub
    Private Sub markModeSemiAnnual(ByVal insured As Integer)
        ModeSemiAnnualLabel.BringToFront()
        ModeSemiAnnualLabel.BackColor = Color.Yellow
        If (insured = Client) Then
            cModeSemiAnnual.BringToFront()
            cModeSemiAnnual.BackColor = Color.Yellow
        Else
            sModeSemiAnnual.BringToFront()
            sModeSemiAnnual.BackColor = Color.Yellow
        End If
    End Sub
    Private Sub markModeQuarterly(ByVal insured As Integer)
        ModeQuarterlyLabel.BringToFront()
        ModeQuarterlyLabel.BackColor = Color.Yellow
        If (insured = Client) Then
            cModeQuarterly.BringToFront()
            cModeQuarterly.BackColor = Color.Yellow
        Else
            sModeQuarterly.BringToFront()
            sModeQuarterly.BackColor = Color.Yellow
        End If
    End Sub
    Private Sub markModeMonthly(ByVal insured As Integer)
        ModeMonthlyLabel.BringToFront()
        ModeMonthlyLabel.BackColor = Color.Yellow
        If (insured = Client) Then
            cModeMonthly.BringToFront()
            cModeMonthly.BackColor = Color.Yellow
        Else
            sModeMonthly.BringToFront()
            sModeMonthly.BackColor = Color.Yellow
        End If
    End Sub
    ''' <summary>
    ''' Clears all four mode rows on both sides in one call.
    ''' </summary>
    Private Sub clearMode()
        ModeAnnualLabel.BackColor = Color.Transparent
        cModeAnnual.BackColor = Color.Transparent
        sModeAnnual.BackColor = Color.Transparent
        ModeSemiAnnualLabel.BackColor = Color.Transparent
        cModeSemiAnnual.BackColor = Color.Transparent
        sModeSemiAnnual.BackColor = Color.Transparent
        ModeQuarterlyLabel.BackColor = Color.Transparent
        cModeQuarterly.BackColor = Color.Transparent
        sModeQuarterly.BackColor = Color.Transparent
        ModeMonthlyLabel.BackColor = Color.Transparent
        cModeMonthly.BackColor = Color.Transparent
        sModeMonthly.BackColor = Color.Transparent
    End Sub

    '---------------------------------------------------------------------------------------------------
    '
    ' Benefits
    '
    '---------------------------------------------------------------------------------------------------
    Private Sub markBenefitBoth()
        ' Flags the whole benefit period choice for both insureds.
        markBenefitAll(Client)
        markBenefitAll(Spouse)
    End Sub
    ''' <summary>
    ''' Marks the use-MLB option and each benefit-years option for one insured, so every choice in
    ''' the row is highlighted.
    ''' </summary>
    Private Sub markBenefitAll(ByVal insured As Integer)
        markBenefitUseMLB(insured)
        markBenefitYears2(insured)
        markBenefitYears3(insured)
        markBenefitYears4(insured)
        markBenefitYears5(insured)
        markBenefitYears6(insured)
    End Sub
    ''' <summary>
    ''' Marks the use-MLB row label and the c or s benefit period control, chosen by comparing with
    ''' Client.
    ''' </summary>
    Private Sub markBenefitUseMLB(ByVal insured As Integer)
        BenefitUseMLBLabel.BringToFront()
        BenefitUseMLBLabel.BackColor = Color.Yellow
        If (insured = Client) Then
            cBenefitPeriodUseMLB.BringToFront()
            cBenefitPeriodUseMLB.BackColor = Color.Yellow
        Else
            sBenefitPeriodUseMLB.BringToFront()
            sBenefitPeriodUseMLB.BackColor = Color.Yellow
        End If
    End Sub
    ''' <summary>
    ''' Each benefit-years method follows the same pattern, differing only in which row label and
    ''' period controls it raises and colors.
    ''' </summary>
    Private Sub markBenefitYears2(ByVal insured As Integer)
        BenefitYears2Label.BringToFront()
        BenefitYears2Label.BackColor = Color.Yellow
        If (insured = Client) Then
            cBenefitPeriodYears2.BringToFront()
            cBenefitPeriodYears2.BackColor = Color.Yellow
        Else
            sBenefitPeriodYears2.BringToFront()
            sBenefitPeriodYears2.BackColor = Color.Yellow
        End If
    End Sub
    Private Sub markBenefitYears3(ByVal insured As Integer)
        BenefitYears3Label.BringToFront()
        BenefitYears3Label.BackColor = Color.Yellow
        If (insured = Client) Then
            cBenefitPeriodYears3.BringToFront()
            cBenefitPeriodYears3.BackColor = Color.Yellow
        Else
            sBenefitPeriodYears3.BringToFront()
            sBenefitPeriodYears3.BackColor = Color.Yellow
        End If
    End Sub
    Private Sub markBenefitYears4(ByVal insured As Integer)
        BenefitYears4Label.BringToFront()
        BenefitYears4Label.BackColor = Color.Yellow
        If (insured = Client) Then
            cBenefitPeriodYears4.BringToFront()
            cBenefitPeriodYears4.BackColor = Color.Yellow
        Else
            sBenefitPeriodYears4.BringToFront()
            sBenefitPeriodYears4.BackColor = Color.Yellow
        End If
    End Sub
End Class
