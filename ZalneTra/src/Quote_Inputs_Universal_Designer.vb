Partial Public Class Quote_Inputs_Universal
    Inherits DevExpress.XtraEditors.XtraUserControl

#Region "Designer Procedure"

#Region "Tab Index Order"

    ''' <summary>
    ''' Gives every input, label, image and panel on the quote screen an ascending TabIndex, section
    ''' by section from state and product down to discounts and the error area. It then stores a
    ''' uiEnum value in the Tag of each grid button. A single running counter produces the tab
    ''' numbers, so the order of the statements alone fixes the keyboard order and no number is
    ''' written by hand. The two halves share no state: the tab numbers never feed the Tag values,
    ''' and the Tags are only stored here, not read. Every referenced control must already exist
    ''' when this runs, because a field that is still Nothing would throw NullReferenceException and
    ''' leave all later controls unnumbered.
    ''' </summary>
    Private Sub ControlTabIndexOrder()
        ' Starts at 1 and is incremented after every assignment, so each control gets one more
        ' than the control before it. The last one, ClientSpouseImage, ends at 277, which leaves
        ' the counter at 278 and unused.
        Dim nextTabIndex As Integer = 1

        ' Each statement uses the colon separator to assign the current value and then increment
        ' it on one line; StateGroupPanel takes 1. Inserting or deleting a statement shifts every
        ' later number by one but keeps their relative order, and that order is all that Windows
        ' Forms compares.
        StateGroupPanel.TabIndex = nextTabIndex : nextTabIndex += 1

        ' Windows Forms compares TabIndex only among controls with the same parent, so the values
        ' 2 to 5 matter only as an order against their siblings. Gaps left by numbers given to
        ' controls in other containers do not change the tab sequence.
        StateLabel.TabIndex = nextTabIndex : nextTabIndex += 1
        State.TabIndex = nextTabIndex : nextTabIndex += 1
        ProductLabel.TabIndex = nextTabIndex : nextTabIndex += 1
        Product.TabIndex = nextTabIndex : nextTabIndex += 1

        ' The Sex section runs from 6 to 15: panel, grid button, the two images, the two shared
        ' labels, then both c-prefixed choices before both s-prefixed ones. Tab therefore walks
        ' through one set of options completely before reaching the other.
        SexGroupPanel.TabIndex = nextTabIndex : nextTabIndex += 1
        SexGridButton.TabIndex = nextTabIndex : nextTabIndex += 1
        cSexImage.TabIndex = nextTabIndex : nextTabIndex += 1
        sSexImage.TabIndex = nextTabIndex : nextTabIndex += 1
        SexMaleLabel.TabIndex = nextTabIndex : nextTabIndex += 1
        SexFemaleLabel.TabIndex = nextTabIndex : nextTabIndex += 1
        cSexMale.TabIndex = nextTabIndex : nextTabIndex += 1
        cSexFemale.TabIndex = nextTabIndex : nextTabIndex += 1
        sSexMale.TabIndex = nextTabIndex : nextTabIndex += 1
        sSexFemale.TabIndex = nextTabIndex : nextTabIndex += 1

        ' PartnersGroupPanel gets 16, one more than sSexFemale. This section has only a c-prefixed
        ' image and c-prefixed choices, so there is no second run of options to step through.
        PartnersGroupPanel.TabIndex = nextTabIndex : nextTabIndex += 1
        PartnersGridButton.TabIndex = nextTabIndex : nextTabIndex += 1
        cPartnersImage.TabIndex = nextTabIndex : nextTabIndex += 1
        PartnersBothInsuredLabel.TabIndex = nextTabIndex : nextTabIndex += 1
        PartnersOneInsuredLabel.TabIndex = nextTabIndex : nextTabIndex += 1
        PartnersNoneLabel.TabIndex = nextTabIndex : nextTabIndex += 1
        cPartnersBothInsured.TabIndex = nextTabIndex : nextTabIndex += 1
        cPartnersOneInsured.TabIndex = nextTabIndex : nextTabIndex += 1
        cPartnersNone.TabIndex = nextTabIndex : nextTabIndex += 1

        ' ClientGroupPanel starts at 25. Within it, the name, age and birthdate rows each place
        ' the c-prefixed control directly before its s-prefixed partner, unlike the option
        ' sections, so Tab alternates between the pair on each row.
        ClientGroupPanel.TabIndex = nextTabIndex : nextTabIndex += 1
        AgeGridButton.TabIndex = nextTabIndex : nextTabIndex += 1
        cName.TabIndex = nextTabIndex : nextTabIndex += 1
        sName.TabIndex = nextTabIndex : nextTabIndex += 1
        AgeRatedLabel.TabIndex = nextTabIndex : nextTabIndex += 1
        cAgeContainerEdit.TabIndex = nextTabIndex : nextTabIndex += 1
        sAgeContainerEdit.TabIndex = nextTabIndex : nextTabIndex += 1
        BirthdateLabel.TabIndex = nextTabIndex : nextTabIndex += 1
        cBirthdate.TabIndex = nextTabIndex : nextTabIndex += 1
        sBirthdate.TabIndex = nextTabIndex : nextTabIndex += 1
        ' The two BirthdayLast30Days controls close the section at 35 and 36, after both
        ' birthdates, so they are reached only once both dates have been passed.
        cBirthdayLast30Days.TabIndex = nextTabIndex : nextTabIndex += 1
        sBirthdayLast30Days.TabIndex = nextTabIndex : nextTabIndex += 1

        ' RateclassGroupPanel takes 37 and follows the usual option-section pattern: button,
        ' images, the four labels, then four c-prefixed choices (45 to 48) before four s-prefixed
        ' ones (49 to 52).
        RateclassGroupPanel.TabIndex = nextTabIndex : nextTabIndex += 1
        RateclassGridButton.TabIndex = nextTabIndex : nextTabIndex += 1
        cRateclassImage.TabIndex = nextTabIndex : nextTabIndex += 1
        sRateclassImage.TabIndex = nextTabIndex : nextTabIndex += 1
        RateclassClassPreferredLabel.TabIndex = nextTabIndex : nextTabIndex += 1
        RateclassClassSelectLabel.TabIndex = nextTabIndex : nextTabIndex += 1
        RateclassClassILabel.TabIndex = nextTabIndex : nextTabIndex += 1
        RateclassClassIILabel.TabIndex = nextTabIndex : nextTabIndex += 1
        cRateclassPreferred.TabIndex = nextTabIndex : nextTabIndex += 1
        cRateclassSelect.TabIndex = nextTabIndex : nextTabIndex += 1
        cRateclassClassI.TabIndex = nextTabIndex : nextTabIndex += 1
        cRateclassClassII.TabIndex = nextTabIndex : nextTabIndex += 1
        sRateclassPreferred.TabIndex = nextTabIndex : nextTabIndex += 1
        sRateclassSelect.TabIndex = nextTabIndex : nextTabIndex += 1
        sRateclassClassI.TabIndex = nextTabIndex : nextTabIndex += 1
        sRateclassClassII.TabIndex = nextTabIndex : nextTabIndex += 1

        ' MaximumBenefitsGroupPanel takes 53 and interleaves differently. Each c-prefixed edit
        ' comes right before its own image, and MlbGridButton (60) and its label (61) sit between
        ' the c-prefixed and s-prefixed groups, so that button is reached mid-section rather than
        ' first.
        MaximumBenefitsGroupPanel.TabIndex = nextTabIndex : nextTabIndex += 1
        MaximumBenefitsMmbGridButton.TabIndex = nextTabIndex : nextTabIndex += 1
        MaximumBenefitsMmbLabel.TabIndex = nextTabIndex : nextTabIndex += 1
        cMmb.TabIndex = nextTabIndex : nextTabIndex += 1
        cMmbImage.TabIndex = nextTabIndex : nextTabIndex += 1
        cMlb.TabIndex = nextTabIndex : nextTabIndex += 1
        cMlbImage.TabIndex = nextTabIndex : nextTabIndex += 1
        MlbGridButton.TabIndex = nextTabIndex : nextTabIndex += 1
        MaximumBenefitsMlbLabel.TabIndex = nextTabIndex : nextTabIndex += 1
        sMmb.TabIndex = nextTabIndex : nextTabIndex += 1
        sMmbImage.TabIndex = nextTabIndex : nextTabIndex += 1
        sMlb.TabIndex = nextTabIndex : nextTabIndex += 1
        sMlbImage.TabIndex = nextTabIndex : nextTabIndex += 1

        ' BenefitPanel takes 66, and the six period labels take 70 to 75. The c-prefixed periods
        ' take 76 to 81 and the s-prefixed ones 82 to 87, with the UseMLB choice last in each run,
        ' so every choice keeps its label's position.
        BenefitPanel.TabIndex = nextTabIndex : nextTabIndex += 1
        BenefitGridButton.TabIndex = nextTabIndex : nextTabIndex += 1
        cBenefitImage.TabIndex = nextTabIndex : nextTabIndex += 1
        sBenefitImage.TabIndex = nextTabIndex : nextTabIndex += 1
        BenefitYears2Label.TabIndex = nextTabIndex : nextTabIndex += 1
        BenefitYears3Label.TabIndex = nextTabIndex : nextTabIndex += 1
        BenefitYears4Label.TabIndex = nextTabIndex : nextTabIndex += 1
        BenefitYears5Label.TabIndex = nextTabIndex : nextTabIndex += 1
        BenefitYears6Label.TabIndex = nextTabIndex : nextTabIndex += 1
        BenefitUseMLBLabel.TabIndex = nextTabIndex : nextTabIndex += 1
        cBenefitPeriodYears2.TabIndex = nextTabIndex : nextTabIndex += 1
        cBenefitPeriodYears3.TabIndex = nextTabIndex : nextTabIndex += 1
        cBenefitPeriodYears4.TabIndex = nextTabIndex : nextTabIndex += 1
        cBenefitPeriodYears5.TabIndex = nextTabIndex : nextTabIndex += 1
        cBenefitPeriodYears6.TabIndex = nextTabIndex : nextTabIndex += 1
        cBenefitPeriodUseMLB.TabIndex = nextTabIndex : nextTabIndex += 1
        sBenefitPeriodYears2.TabIndex = nextTabIndex : nextTabIndex += 1
        sBenefitPeriodYears3.TabIndex = nextTabIndex : nextTabIndex += 1
        sBenefitPeriodYears4.TabIndex = nextTabIndex : nextTabIndex += 1
        sBenefitPeriodYears5.TabIndex = nextTabIndex : nextTabIndex += 1
        sBenefitPeriodYears6.TabIndex = nextTabIndex : nextTabIndex += 1
        sBenefitPeriodUseMLB.TabIndex = nextTabIndex : nextTabIndex += 1

        ' ElimGroupPanel takes 88. The day choices run in ascending day order from 0 to 365, first
        ' the c-prefixed ones (98 to 103) and then the s-prefixed ones (104 to 109).
        ElimGroupPanel.TabIndex = nextTabIndex : nextTabIndex += 1
        ElimGridButton.TabIndex = nextTabIndex : nextTabIndex += 1
        cElimImage.TabIndex = nextTabIndex : nextTabIndex += 1
        sElimImage.TabIndex = nextTabIndex : nextTabIndex += 1
        ElimDays0Label.TabIndex = nextTabIndex : nextTabIndex += 1
        ElimDays30Label.TabIndex = nextTabIndex : nextTabIndex += 1
        ElimDays60Label.TabIndex = nextTabIndex : nextTabIndex += 1
        ElimDays90Label.TabIndex = nextTabIndex : nextTabIndex += 1
        ElimDays180Label.TabIndex = nextTabIndex : nextTabIndex += 1
        ElimDays365Label.TabIndex = nextTabIndex : nextTabIndex += 1
        cElimDays0.TabIndex = nextTabIndex : nextTabIndex += 1
        cElimDays30.TabIndex = nextTabIndex : nextTabIndex += 1
        cElimDays60.TabIndex = nextTabIndex : nextTabIndex += 1
        cElimDays90.TabIndex = nextTabIndex : nextTabIndex += 1
        cElimDays180.TabIndex = nextTabIndex : nextTabIndex += 1
        cElimDays365.TabIndex = nextTabIndex : nextTabIndex += 1
        sElimDays0.TabIndex = nextTabIndex : nextTabIndex += 1
        sElimDays30.TabIndex = nextTabIndex : nextTabIndex += 1
        sElimDays60.TabIndex = nextTabIndex : nextTabIndex += 1
        sElimDays90.TabIndex = nextTabIndex : nextTabIndex += 1
        sElimDays180.TabIndex = nextTabIndex : nextTabIndex += 1
        sElimDays365.TabIndex = nextTabIndex : nextTabIndex += 1

        ' InflationGroupPanel takes 110 and holds one edit and one image per side, numbered 112 to
        ' 115, so cInflation is reached before sInflation.
        InflationGroupPanel.TabIndex = nextTabIndex : nextTabIndex += 1
        InflationGridButton.TabIndex = nextTabIndex : nextTabIndex += 1
        cInflation.TabIndex = nextTabIndex : nextTabIndex += 1
        cInflationImage.TabIndex = nextTabIndex : nextTabIndex += 1
        sInflation.TabIndex = nextTabIndex : nextTabIndex += 1
        sInflationImage.TabIndex = nextTabIndex : nextTabIndex += 1

        ' InflationCustomPanel takes 116 and gets its own number after InflationGroupPanel. Its
        ' three grid buttons (117 to 119) come before any term choice in the order Term, Option,
        ' Type, which differs from the order their Tags are set below.
        InflationCustomPanel.TabIndex = nextTabIndex : nextTabIndex += 1
        InflationTermGridButton.TabIndex = nextTabIndex : nextTabIndex += 1
        InflationOptionGridButton.TabIndex = nextTabIndex : nextTabIndex += 1
        InflationTypeGridButton.TabIndex = nextTabIndex : nextTabIndex += 1
        ' Term choices run from Lifetime down to None on each side: c-prefixed from 120 to 124,
        ' then s-prefixed from 125 to 129.
        cInflationTermLifetime.TabIndex = nextTabIndex : nextTabIndex += 1
        cInflationTermYears20.TabIndex = nextTabIndex : nextTabIndex += 1
        cInflationTermYears15.TabIndex = nextTabIndex : nextTabIndex += 1
        cInflationTermYears10.TabIndex = nextTabIndex : nextTabIndex += 1
        cInflationTermNone.TabIndex = nextTabIndex : nextTabIndex += 1
        sInflationTermLifetime.TabIndex = nextTabIndex : nextTabIndex += 1
        sInflationTermYears20.TabIndex = nextTabIndex : nextTabIndex += 1
        sInflationTermYears15.TabIndex = nextTabIndex : nextTabIndex += 1
        sInflationTermYears10.TabIndex = nextTabIndex : nextTabIndex += 1
        sInflationTermNone.TabIndex = nextTabIndex : nextTabIndex += 1
        ' The two trackbars come last, at 130 and 131, after every term choice on both sides.
        cInflationTrackbar.TabIndex = nextTabIndex : nextTabIndex += 1
        sInflationTrackbar.TabIndex = nextTabIndex : nextTabIndex += 1

        ' HhcGroupPanel takes 132. Here the two images (133, 134) come right after the panel, then
        ' the five grid buttons (135 to 139) and the five labels (140 to 144).
        HhcGroupPanel.TabIndex = nextTabIndex : nextTabIndex += 1
        cAlfImage.TabIndex = nextTabIndex : nextTabIndex += 1
        sAlfImage.TabIndex = nextTabIndex : nextTabIndex += 1
        HhcProfessionalGridButton.TabIndex = nextTabIndex : nextTabIndex += 1
        HhcElimWaiverGridButton.TabIndex = nextTabIndex : nextTabIndex += 1
        AlfGridButton.TabIndex = nextTabIndex : nextTabIndex += 1
        HhcGridButton.TabIndex = nextTabIndex : nextTabIndex += 1
        CashGridButton.TabIndex = nextTabIndex : nextTabIndex += 1
        PsbLabel.TabIndex = nextTabIndex : nextTabIndex += 1
        hhcElimWaiverOptionalLabel.TabIndex = nextTabIndex : nextTabIndex += 1
        AlfLabel.TabIndex = nextTabIndex : nextTabIndex += 1
        HhcLabel.TabIndex = nextTabIndex : nextTabIndex += 1
        CashLabel.TabIndex = nextTabIndex : nextTabIndex += 1
        cPsb.TabIndex = nextTabIndex : nextTabIndex += 1
        cHhcElimWaiver.TabIndex = nextTabIndex : nextTabIndex += 1
        ' cZeroDayAlways and its s-prefixed partner have no label or grid button of their own, so
        ' each side has six choices (145 to 150 and 151 to 156) against five labels.
        cZeroDayAlways.TabIndex = nextTabIndex : nextTabIndex += 1
        cAlf.TabIndex = nextTabIndex : nextTabIndex += 1
        cHhc.TabIndex = nextTabIndex : nextTabIndex += 1
        cCash.TabIndex = nextTabIndex : nextTabIndex += 1
        sPsb.TabIndex = nextTabIndex : nextTabIndex += 1
        sHhcElimWaiver.TabIndex = nextTabIndex : nextTabIndex += 1
        sZeroDayAlways.TabIndex = nextTabIndex : nextTabIndex += 1
        sAlf.TabIndex = nextTabIndex : nextTabIndex += 1
        sHhc.TabIndex = nextTabIndex : nextTabIndex += 1
        sCash.TabIndex = nextTabIndex : nextTabIndex += 1

        ' SpouseBenefitsGroupPanel takes 157. The four grid buttons (160 to 163) and seven labels
        ' (164 to 170) come before seven c-prefixed choices (171 to 177) and seven s-prefixed ones
        ' (178 to 184).
        SpouseBenefitsGroupPanel.TabIndex = nextTabIndex : nextTabIndex += 1
        cSpouseBenefitsImage.TabIndex = nextTabIndex : nextTabIndex += 1
        sSpouseBenefitsImage.TabIndex = nextTabIndex : nextTabIndex += 1
        SpouseWaiverGridButton.TabIndex = nextTabIndex : nextTabIndex += 1
        SpouseSharedGridButton.TabIndex = nextTabIndex : nextTabIndex += 1
        SpouseSecurityGridButton.TabIndex = nextTabIndex : nextTabIndex += 1
        SpouseSurvivorshipGridButton.TabIndex = nextTabIndex : nextTabIndex += 1
        SpouseWaiverLabel.TabIndex = nextTabIndex : nextTabIndex += 1
        SpouseSharedLabel.TabIndex = nextTabIndex : nextTabIndex += 1
        SpouseSecurityLabel.TabIndex = nextTabIndex : nextTabIndex += 1
        SpouseSurvivorshipLabel.TabIndex = nextTabIndex : nextTabIndex += 1
        ' The year labels, and likewise the year choices on each side, come right after their
        ' Survivorship entry in the order 7, 8, 10.
        SpouseSurvivorshipYears7Label.TabIndex = nextTabIndex : nextTabIndex += 1
        SpouseSurvivorshipYears8Label.TabIndex = nextTabIndex : nextTabIndex += 1
        SpouseSurvivorshipYears10Label.TabIndex = nextTabIndex : nextTabIndex += 1
        cSpouseWaiver.TabIndex = nextTabIndex : nextTabIndex += 1
        cSpouseShared.TabIndex = nextTabIndex : nextTabIndex += 1
        cSpouseSecurity.TabIndex = nextTabIndex : nextTabIndex += 1
        cSpouseSurvivorship.TabIndex = nextTabIndex : nextTabIndex += 1
        cSpouseSurvivorshipYears7.TabIndex = nextTabIndex : nextTabIndex += 1
        cSpouseSurvivorshipYears8.TabIndex = nextTabIndex : nextTabIndex += 1
        cSpouseSurvivorshipYears10.TabIndex = nextTabIndex : nextTabIndex += 1
        sSpouseWaiver.TabIndex = nextTabIndex : nextTabIndex += 1
        sSpouseShared.TabIndex = nextTabIndex : nextTabIndex += 1
        sSpouseSecurity.TabIndex = nextTabIndex : nextTabIndex += 1
        sSpouseSurvivorship.TabIndex = nextTabIndex : nextTabIndex += 1
        sSpouseSurvivorshipYears7.TabIndex = nextTabIndex : nextTabIndex += 1
        sSpouseSurvivorshipYears8.TabIndex = nextTabIndex : nextTabIndex += 1
        sSpouseSurvivorshipYears10.TabIndex = nextTabIndex : nextTabIndex += 1

        ' LpoGroupPanel takes 185. Its labels take 189 to 193, the c-prefixed payment choices 194
        ' to 198, and the s-prefixed ones 199 to 203.
        LpoGroupPanel.TabIndex = nextTabIndex : nextTabIndex += 1
        LpoGridButton.TabIndex = nextTabIndex : nextTabIndex += 1
        cLpoImage.TabIndex = nextTabIndex : nextTabIndex += 1
        sLpoImage.TabIndex = nextTabIndex : nextTabIndex += 1
        LpoLifetimeLabel.TabIndex = nextTabIndex : nextTabIndex += 1
        LpoPay10Label.TabIndex = nextTabIndex : nextTabIndex += 1
        LpoPay20Label.TabIndex = nextTabIndex : nextTabIndex += 1
        LpoPay65Label.TabIndex = nextTabIndex : nextTabIndex += 1
        LpoSinglePayLabel.TabIndex = nextTabIndex : nextTabIndex += 1
        cLpoLifetime.TabIndex = nextTabIndex : nextTabIndex += 1
        cLpoPay10.TabIndex = nextTabIndex : nextTabIndex += 1
        cLpoPay20.TabIndex = nextTabIndex : nextTabIndex += 1
        cLpoPay65.TabIndex = nextTabIndex : nextTabIndex += 1
        cLpoSinglePay.TabIndex = nextTabIndex : nextTabIndex += 1
        sLpoLifetime.TabIndex = nextTabIndex : nextTabIndex += 1
        sLpoPay10.TabIndex = nextTabIndex : nextTabIndex += 1
        sLpoPay20.TabIndex = nextTabIndex : nextTabIndex += 1
        sLpoPay65.TabIndex = nextTabIndex : nextTabIndex += 1
        sLpoSinglePay.TabIndex = nextTabIndex : nextTabIndex += 1

        ' PolicyMaximumsPanel takes 204 and holds only labels, images and a divider. Its order
        ' mixes prefixes instead of grouping them, for example tPolicyMaxImage at 207,
        ' cPolicyMaxLabel at 209 and cPolicyMaxImage at 211.
        PolicyMaximumsPanel.TabIndex = nextTabIndex : nextTabIndex += 1
        PolicyMaxLabel.TabIndex = nextTabIndex : nextTabIndex += 1
        PolicyMaxDivider.TabIndex = nextTabIndex : nextTabIndex += 1
        tPolicyMaxImage.TabIndex = nextTabIndex : nextTabIndex += 1
        tPolicyMaxLabel.TabIndex = nextTabIndex : nextTabIndex += 1
        cPolicyMaxLabel.TabIndex = nextTabIndex : nextTabIndex += 1
        sPolicyMaxImage.TabIndex = nextTabIndex : nextTabIndex += 1
        cPolicyMaxImage.TabIndex = nextTabIndex : nextTabIndex += 1
        sPolicyMaxLabel.TabIndex = nextTabIndex : nextTabIndex += 1

        ' OtherBenefitsGroupPanel takes 213. Both grid buttons (216, 217) and both labels (218,
        ' 219) come before the choices, which run c-prefixed Nfo and Partnership (220, 221), then
        ' the s-prefixed pair (222, 223).
        OtherBenefitsGroupPanel.TabIndex = nextTabIndex : nextTabIndex += 1
        cOtherBenefitsImage.TabIndex = nextTabIndex : nextTabIndex += 1
        sOtherBenefitsImage.TabIndex = nextTabIndex : nextTabIndex += 1
        NonforfeitureSBPGridButton.TabIndex = nextTabIndex : nextTabIndex += 1
        PartnershipGridButton.TabIndex = nextTabIndex : nextTabIndex += 1
        NonforfeitureSBPLabel.TabIndex = nextTabIndex : nextTabIndex += 1
        PartnershipLabel.TabIndex = nextTabIndex : nextTabIndex += 1
        cNfo.TabIndex = nextTabIndex : nextTabIndex += 1
        cPartnership.TabIndex = nextTabIndex : nextTabIndex += 1
        sNfo.TabIndex = nextTabIndex : nextTabIndex += 1
        sPartnership.TabIndex = nextTabIndex : nextTabIndex += 1

        ' RopGroupPanel takes 224. Its labels take 228 to 231, the c-prefixed choices 232 to 235,
        ' and the s-prefixed ones 236 to 239, all in the same option order.
        RopGroupPanel.TabIndex = nextTabIndex : nextTabIndex += 1
        RopGridButton.TabIndex = nextTabIndex : nextTabIndex += 1
        cRopImage.TabIndex = nextTabIndex : nextTabIndex += 1
        sRopImage.TabIndex = nextTabIndex : nextTabIndex += 1
        RopNoneLabel.TabIndex = nextTabIndex : nextTabIndex += 1
        RopBeforeAge65Label.TabIndex = nextTabIndex : nextTabIndex += 1
        RopMmbX3LessClaimsLabel.TabIndex = nextTabIndex : nextTabIndex += 1
        RopLessClaimsLabel.TabIndex = nextTabIndex : nextTabIndex += 1
        cRopNone.TabIndex = nextTabIndex : nextTabIndex += 1
        cRopBeforeAge65.TabIndex = nextTabIndex : nextTabIndex += 1
        cRopMmbX3LessClaims.TabIndex = nextTabIndex : nextTabIndex += 1
        cRopLessClaims.TabIndex = nextTabIndex : nextTabIndex += 1
        sRopNone.TabIndex = nextTabIndex : nextTabIndex += 1
        sRopBeforeAge65.TabIndex = nextTabIndex : nextTabIndex += 1
        sRopMmbX3LessClaims.TabIndex = nextTabIndex : nextTabIndex += 1
        sRopLessClaims.TabIndex = nextTabIndex : nextTabIndex += 1

        ' ModeGroupPanel takes 240. The modes run Annual, SemiAnnual, Quarterly, Monthly in the
        ' labels (244 to 247), the c-prefixed choices (248 to 251) and the s-prefixed choices (252
        ' to 255), so each choice has the same place in its run as its label.
        ModeGroupPanel.TabIndex = nextTabIndex : nextTabIndex += 1
        ModeGridButton.TabIndex = nextTabIndex : nextTabIndex += 1
        cModeImage.TabIndex = nextTabIndex : nextTabIndex += 1
        sModeImage.TabIndex = nextTabIndex : nextTabIndex += 1
        ModeAnnualLabel.TabIndex = nextTabIndex : nextTabIndex += 1
        ModeSemiAnnualLabel.TabIndex = nextTabIndex : nextTabIndex += 1
        ModeQuarterlyLabel.TabIndex = nextTabIndex : nextTabIndex += 1
        ModeMonthlyLabel.TabIndex = nextTabIndex : nextTabIndex += 1
        cModeAnnual.TabIndex = nextTabIndex : nextTabIndex += 1
        cModeSemiAnnual.TabIndex = nextTabIndex : nextTabIndex += 1
        cModeQuarterly.TabIndex = nextTabIndex : nextTabIndex += 1
        cModeMonthly.TabIndex = nextTabIndex : nextTabIndex += 1
        sModeAnnual.TabIndex = nextTabIndex : nextTabIndex += 1
        sModeSemiAnnual.TabIndex = nextTabIndex : nextTabIndex += 1
        sModeQuarterly.TabIndex = nextTabIndex : nextTabIndex += 1
        sModeMonthly.TabIndex = nextTabIndex : nextTabIndex += 1

        ' PremiumsGroupPanel takes 256. The three premium controls (257 to 259) come before their
        ' three images, unlike most sections, where images come before the choices.
        PremiumsGroupPanel.TabIndex = nextTabIndex : nextTabIndex += 1
        cPremium.TabIndex = nextTabIndex : nextTabIndex += 1
        sPremium.TabIndex = nextTabIndex : nextTabIndex += 1
        tPremium.TabIndex = nextTabIndex : nextTabIndex += 1
        cPremiumImage.TabIndex = nextTabIndex : nextTabIndex += 1
        sPremiumImage.TabIndex = nextTabIndex : nextTabIndex += 1
        tPremiumImage.TabIndex = nextTabIndex : nextTabIndex += 1

        ' The association discount trio follows the premium images at 263 to 265 with no panel
        ' numbered between them. The grid button comes before its two edits, the same
        ' button-then-pair pattern used twice in the discounts panel below.
        AssociationDiscountGridButton.TabIndex = nextTabIndex : nextTabIndex += 1
        cAssociationDiscount.TabIndex = nextTabIndex : nextTabIndex += 1
        sAssociationDiscount.TabIndex = nextTabIndex : nextTabIndex += 1

        ' DiscountsGroupPanel takes 266. Producer discount (267 to 269) comes before common
        ' employer discount (270 to 272), the reverse of the order in which their Tags are set
        ' below.
        DiscountsGroupPanel.TabIndex = nextTabIndex : nextTabIndex += 1
        ProducerDiscountGridButton.TabIndex = nextTabIndex : nextTabIndex += 1
        cProducerDiscount.TabIndex = nextTabIndex : nextTabIndex += 1
        sProducerDiscount.TabIndex = nextTabIndex : nextTabIndex += 1
        CommonEmployerDiscountGridButton.TabIndex = nextTabIndex : nextTabIndex += 1
        cCommonEmployerDiscount.TabIndex = nextTabIndex : nextTabIndex += 1
        sCommonEmployerDiscount.TabIndex = nextTabIndex : nextTabIndex += 1

        ' The error area is numbered last, 273 to 277, so it comes after every input it shares a
        ' parent with.
        ErrorPanel.TabIndex = nextTabIndex : nextTabIndex += 1
        ErrorLabel.TabIndex = nextTabIndex : nextTabIndex += 1
        ClientImage.TabIndex = nextTabIndex : nextTabIndex += 1
        SpouseImage.TabIndex = nextTabIndex : nextTabIndex += 1
        ClientSpouseImage.TabIndex = nextTabIndex : nextTabIndex += 1

        ' Client & Spouse to Grid Button UIEnum Connection

        ClientGridButton.Tag = uiEnum.Client
        ' Tag is typed Object, so each uiEnum value is boxed and must be converted back to uiEnum
        ' when read. These assignments are independent of the tab numbers and of each other, so
        ' their order does not matter.
        PartnersGridButton.Tag = uiEnum.Partners
        AgeGridButton.Tag = uiEnum.Age
        SexGridButton.Tag = uiEnum.Sex
        RateclassGridButton.Tag = uiEnum.Rateclass
        LpoGridButton.Tag = uiEnum.Lpo
        ' Button names and tags differ here: MaximumBenefitsMmbGridButton carries uiEnum.Mmb, and
        ' BenefitGridButton below carries BenefitPeriod. The mapping has to be read from these
        ' lines, not inferred from the names.
        MaximumBenefitsMmbGridButton.Tag = uiEnum.Mmb
        MlbGridButton.Tag = uiEnum.Mlb
        BenefitGridButton.Tag = uiEnum.BenefitPeriod
        ElimGridButton.Tag = uiEnum.Elim
        InflationGridButton.Tag = uiEnum.Inflation
        InflationTypeGridButton.Tag = uiEnum.InflationType
        InflationTermGridButton.Tag = uiEnum.InflationTerm
        InflationOptionGridButton.Tag = uiEnum.InflationOption
        ' The Hhc pair is easy to swap by mistake: HhcProfessionalGridButton carries uiEnum.Hhc,
        ' while HhcGridButton carries uiEnum.HhcPercent.
        HhcProfessionalGridButton.Tag = uiEnum.Hhc
        HhcElimWaiverGridButton.Tag = uiEnum.HhcElimWaiver
        AlfGridButton.Tag = uiEnum.Alf
        HhcGridButton.Tag = uiEnum.HhcPercent
        CashGridButton.Tag = uiEnum.Cash
        ' The four spouse buttons map to JointWop, SharedCare, Security and Survivorship; only the
        ' last two match their button names directly.
        SpouseWaiverGridButton.Tag = uiEnum.JointWop
        SpouseSharedGridButton.Tag = uiEnum.SharedCare
        SpouseSecurityGridButton.Tag = uiEnum.Security
        SpouseSurvivorshipGridButton.Tag = uiEnum.Survivorship
        ' NonforfeitureSBPGridButton carries uiEnum.Nfo, matching the cNfo and sNfo controls
        ' rather than its own name.
        NonforfeitureSBPGridButton.Tag = uiEnum.Nfo
        PartnershipGridButton.Tag = uiEnum.Partnership
        RopGridButton.Tag = uiEnum.Rop
        ModeGridButton.Tag = uiEnum.Mode
        AssociationDiscountGridButton.Tag = uiEnum.AssociationDiscount
        CommonEmployerDiscountGridButton.Tag = uiEnum.CommonEmployerDiscount
        ' ProducerDiscountGridButton is tagged last, although it comes before
        ' CommonEmployerDiscountGridButton in tab order. Each uiEnum value in this list is given
        ' to exactly one button.
        ProducerDiscountGridButton.Tag = uiEnum.ProducerDiscount
    End Sub

#End Region

#End Region

End Class
