Partial Class report_quote
    Inherits DevExpress.XtraReports.UI.XtraReport

    Private Sub InitializeComponent()
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.bandPageHeader = New DevExpress.XtraReports.UI.PageHeaderBand()
        Me.hdrDesignedFor = New DevExpress.XtraReports.UI.XRLabel()
        Me.designedFor = New DevExpress.XtraReports.UI.XRLabel()
        Me.bandPageFooter = New DevExpress.XtraReports.UI.PageFooterBand()
        Me.bandOptionalReturnOfPremium = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.c2Rop = New DevExpress.XtraReports.UI.XRLabel()
        Me.c1Rop = New DevExpress.XtraReports.UI.XRLabel()
        Me.hdrRop = New DevExpress.XtraReports.UI.XRLabel()
        Me.bandOptionalRestoration = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.c2Restore = New DevExpress.XtraReports.UI.XRLabel()
        Me.c1Restore = New DevExpress.XtraReports.UI.XRLabel()
        Me.hdrRestore = New DevExpress.XtraReports.UI.XRLabel()
        Me.bandOptionalRateGuarantee = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.c2RateGuar = New DevExpress.XtraReports.UI.XRLabel()
        Me.c1RateGuar = New DevExpress.XtraReports.UI.XRLabel()
        Me.hdrRateGuar = New DevExpress.XtraReports.UI.XRLabel()
        Me.bandOptionalSpouseWaiver = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.c2SpouseWaiver = New DevExpress.XtraReports.UI.XRLabel()
        Me.c1SpouseWaiver = New DevExpress.XtraReports.UI.XRLabel()
        Me.hdrSpouseWaiver = New DevExpress.XtraReports.UI.XRLabel()
        Me.bandOptionalSpouseSecurity = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.c2Security = New DevExpress.XtraReports.UI.XRLabel()
        Me.c1Security = New DevExpress.XtraReports.UI.XRLabel()
        Me.hdrSecurity = New DevExpress.XtraReports.UI.XRLabel()
        Me.bandOptionalSpouseShared = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.c2SpouseShared = New DevExpress.XtraReports.UI.XRLabel()
        Me.c1SpouseShared = New DevExpress.XtraReports.UI.XRLabel()
        Me.hdrSpouseShared = New DevExpress.XtraReports.UI.XRLabel()
        Me.bandOptionalWaiverOfElimination = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.c2WaiverOfElim = New DevExpress.XtraReports.UI.XRLabel()
        Me.c1WaiverOfElim = New DevExpress.XtraReports.UI.XRLabel()
        Me.hdrWaiverOfElim = New DevExpress.XtraReports.UI.XRLabel()
        Me.bandOptionalFeaturesHeader = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.mainhdrOptional = New DevExpress.XtraReports.UI.XRLabel()
        Me.bandInflationProtection = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.c2Inflation = New DevExpress.XtraReports.UI.XRLabel()
        Me.c1Inflation = New DevExpress.XtraReports.UI.XRLabel()
        Me.hdrInflation = New DevExpress.XtraReports.UI.XRLabel()
        Me.bandInflationProtectionHeader = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.mainhdrInflation = New DevExpress.XtraReports.UI.XRLabel()
        Me.bandBasicHHC = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.c2BasicMdb = New DevExpress.XtraReports.UI.XRLabel()
        Me.c1BasicMdb = New DevExpress.XtraReports.UI.XRLabel()
        Me.hdrBasicMdb = New DevExpress.XtraReports.UI.XRLabel()
        Me.bandProfessionalHHC = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.c2ProfMdb = New DevExpress.XtraReports.UI.XRLabel()
        Me.c1ProfMdb = New DevExpress.XtraReports.UI.XRLabel()
        Me.hdrProfMdb = New DevExpress.XtraReports.UI.XRLabel()
        Me.bandAssistedLiving = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.c2AlfMdb = New DevExpress.XtraReports.UI.XRLabel()
        Me.c1AlfMdb = New DevExpress.XtraReports.UI.XRLabel()
        Me.hdrAlfMdb = New DevExpress.XtraReports.UI.XRLabel()
        Me.bandNursingHome = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.c2NhMdb = New DevExpress.XtraReports.UI.XRLabel()
        Me.c1NhMdb = New DevExpress.XtraReports.UI.XRLabel()
        Me.hdrNhAlf = New DevExpress.XtraReports.UI.XRLabel()
        Me.bandBenefitMultiplier = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.c2Multiplier = New DevExpress.XtraReports.UI.XRLabel()
        Me.c1Multiplier = New DevExpress.XtraReports.UI.XRLabel()
        Me.hdrMultiplier = New DevExpress.XtraReports.UI.XRLabel()
        Me.bandMaximumLifetime = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.c1MaxLifetime = New DevExpress.XtraReports.UI.XRLabel()
        Me.c2MaxLifetime = New DevExpress.XtraReports.UI.XRLabel()
        Me.hdrMaxLifetime = New DevExpress.XtraReports.UI.XRLabel()
        Me.bandRateClassification = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.c2RateClass = New DevExpress.XtraReports.UI.XRLabel()
        Me.c1RateClass = New DevExpress.XtraReports.UI.XRLabel()
        Me.hdrRateClass = New DevExpress.XtraReports.UI.XRLabel()
        Me.bandPlanDesignHeader = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.c2nameandage = New DevExpress.XtraReports.UI.XRLabel()
        Me.c1nameandage = New DevExpress.XtraReports.UI.XRLabel()
        Me.mainhdrPlanDesign = New DevExpress.XtraReports.UI.XRLabel()
        Me.bandOptionalNonforfeiture = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.c2Sbp = New DevExpress.XtraReports.UI.XRLabel()
        Me.c1Sbp = New DevExpress.XtraReports.UI.XRLabel()
        Me.hdrSbp = New DevExpress.XtraReports.UI.XRLabel()
        Me.bandElimination = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.c2Elim = New DevExpress.XtraReports.UI.XRLabel()
        Me.c1Elim = New DevExpress.XtraReports.UI.XRLabel()
        Me.hdrElim = New DevExpress.XtraReports.UI.XRLabel()
        Me.band52Pay = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.combinedpay52 = New DevExpress.XtraReports.UI.XRLabel()
        Me.c2pay52 = New DevExpress.XtraReports.UI.XRLabel()
        Me.c1pay52 = New DevExpress.XtraReports.UI.XRLabel()
        Me.hdr52pay = New DevExpress.XtraReports.UI.XRLabel()
        Me.band26Pay = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.combinedpay26 = New DevExpress.XtraReports.UI.XRLabel()
        Me.c2pay26 = New DevExpress.XtraReports.UI.XRLabel()
        Me.c1pay26 = New DevExpress.XtraReports.UI.XRLabel()
        Me.hdr26pay = New DevExpress.XtraReports.UI.XRLabel()
        Me.band24Pay = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.combinedpay24 = New DevExpress.XtraReports.UI.XRLabel()
        Me.c2pay24 = New DevExpress.XtraReports.UI.XRLabel()
        Me.c1pay24 = New DevExpress.XtraReports.UI.XRLabel()
        Me.hdr24pay = New DevExpress.XtraReports.UI.XRLabel()
        Me.band11Pay = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.combinedpay11 = New DevExpress.XtraReports.UI.XRLabel()
        Me.c2pay11 = New DevExpress.XtraReports.UI.XRLabel()
        Me.c1pay11 = New DevExpress.XtraReports.UI.XRLabel()
        Me.hdr11pay = New DevExpress.XtraReports.UI.XRLabel()
        Me.band10Pay = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.combinedpay10 = New DevExpress.XtraReports.UI.XRLabel()
        Me.c2pay10 = New DevExpress.XtraReports.UI.XRLabel()
        Me.c1pay10 = New DevExpress.XtraReports.UI.XRLabel()
        Me.hdr10pay = New DevExpress.XtraReports.UI.XRLabel()
        Me.band9Pay = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.combinedpay9 = New DevExpress.XtraReports.UI.XRLabel()
        Me.c2pay9 = New DevExpress.XtraReports.UI.XRLabel()
        Me.c1pay9 = New DevExpress.XtraReports.UI.XRLabel()
        Me.hdr9pay = New DevExpress.XtraReports.UI.XRLabel()
        Me.bandMonthly = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.combinedmonthly = New DevExpress.XtraReports.UI.XRLabel()
        Me.c2monthly = New DevExpress.XtraReports.UI.XRLabel()
        Me.c1monthly = New DevExpress.XtraReports.UI.XRLabel()
        Me.hdrMonthly = New DevExpress.XtraReports.UI.XRLabel()
        Me.bandQuarterly = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.combinedquarterly = New DevExpress.XtraReports.UI.XRLabel()
        Me.c2quarterly = New DevExpress.XtraReports.UI.XRLabel()
        Me.c1quarterly = New DevExpress.XtraReports.UI.XRLabel()
        Me.hdrQuarterly = New DevExpress.XtraReports.UI.XRLabel()
        Me.bandSemi = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.combinedsemi = New DevExpress.XtraReports.UI.XRLabel()
        Me.c2semi = New DevExpress.XtraReports.UI.XRLabel()
        Me.c1semi = New DevExpress.XtraReports.UI.XRLabel()
        Me.hdrSemi = New DevExpress.XtraReports.UI.XRLabel()
        Me.bandAnnual = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.combinedannual = New DevExpress.XtraReports.UI.XRLabel()
        Me.c2annual = New DevExpress.XtraReports.UI.XRLabel()
        Me.c1annual = New DevExpress.XtraReports.UI.XRLabel()
        Me.hdrAnnual = New DevExpress.XtraReports.UI.XRLabel()
        Me.bandCollect = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.combinedcollect = New DevExpress.XtraReports.UI.XRLabel()
        Me.c2collect = New DevExpress.XtraReports.UI.XRLabel()
        Me.c1collect = New DevExpress.XtraReports.UI.XRLabel()
        Me.hdrCollect = New DevExpress.XtraReports.UI.XRLabel()
        Me.bandModalPremium = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.combinedmodal = New DevExpress.XtraReports.UI.XRLabel()
        Me.c2modal = New DevExpress.XtraReports.UI.XRLabel()
        Me.c1modal = New DevExpress.XtraReports.UI.XRLabel()
        Me.hdrModal = New DevExpress.XtraReports.UI.XRLabel()
        Me.bandRateDiscount = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.combinedratediscount = New DevExpress.XtraReports.UI.XRLabel()
        Me.c2ratediscount = New DevExpress.XtraReports.UI.XRLabel()
        Me.c1ratediscount = New DevExpress.XtraReports.UI.XRLabel()
        Me.hdrRateDiscount = New DevExpress.XtraReports.UI.XRLabel()
        Me.bandHouseholdDiscount = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.combinedhouseholddiscount = New DevExpress.XtraReports.UI.XRLabel()
        Me.c2householddiscount = New DevExpress.XtraReports.UI.XRLabel()
        Me.c1householddiscount = New DevExpress.XtraReports.UI.XRLabel()
        Me.hdrMarriedDiscount = New DevExpress.XtraReports.UI.XRLabel()
        Me.bandGroupDiscount = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.combinedgroupdiscount = New DevExpress.XtraReports.UI.XRLabel()
        Me.c2groupdiscount = New DevExpress.XtraReports.UI.XRLabel()
        Me.c1groupdiscount = New DevExpress.XtraReports.UI.XRLabel()
        Me.hdrGroupDiscount = New DevExpress.XtraReports.UI.XRLabel()
        Me.bandPremiumPay = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.c2ppp = New DevExpress.XtraReports.UI.XRLabel()
        Me.c1ppp = New DevExpress.XtraReports.UI.XRLabel()
        Me.hdrPPP = New DevExpress.XtraReports.UI.XRLabel()
        Me.bandTotalPremiumHeader = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.c1FirstName = New DevExpress.XtraReports.UI.XRLabel()
        Me.c2FirstName = New DevExpress.XtraReports.UI.XRLabel()
        Me.hdrcombined = New DevExpress.XtraReports.UI.XRLabel()
        Me.mainhdrTotal = New DevExpress.XtraReports.UI.XRLabel()
        Me.bandOptionalProfessional = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.c2Professional = New DevExpress.XtraReports.UI.XRLabel()
        Me.c1Professional = New DevExpress.XtraReports.UI.XRLabel()
        Me.hdrProfessional = New DevExpress.XtraReports.UI.XRLabel()
        Me.bandOptionalSpouseSurvive = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.c2SpouseSurvive = New DevExpress.XtraReports.UI.XRLabel()
        Me.c1SpouseSurvive = New DevExpress.XtraReports.UI.XRLabel()
        Me.hdrProf2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.bandOtherModes = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.mainhdrOtherModes = New DevExpress.XtraReports.UI.XRLabel()
        Me.bandHouseholdValues = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.c2householdvalue = New DevExpress.XtraReports.UI.XRLabel()
        Me.c1householdvalue = New DevExpress.XtraReports.UI.XRLabel()
        Me.hdrMarriageDiscountValue = New DevExpress.XtraReports.UI.XRLabel()
        Me.disclaimer_footer_2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.discountFooter = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.monthlyHhcFooter = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.disclaimer_footer_1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.bandPartnership = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.c2partnership = New DevExpress.XtraReports.UI.XRLabel()
        Me.c1partnership = New DevExpress.XtraReports.UI.XRLabel()
        Me.hdrPartnership = New DevExpress.XtraReports.UI.XRLabel()
        Me.bandCashFirst = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.c2CashFirst = New DevExpress.XtraReports.UI.XRLabel()
        Me.c1cashfirst = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.bandCashFirstDuration = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.c2CashFirstDuration = New DevExpress.XtraReports.UI.XRLabel()
        Me.c1CashFirstDuration = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel7 = New DevExpress.XtraReports.UI.XRLabel()
        Me.bandCashFirstElimination = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.c2CashFirstElimination = New DevExpress.XtraReports.UI.XRLabel()
        Me.c1CashFirstElimination = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.bandReimbursement = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.XrLabel10 = New DevExpress.XtraReports.UI.XRLabel()
        Me.bandEmployeeContribution = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.XrLabel18 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel17 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel16 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel15 = New DevExpress.XtraReports.UI.XRLabel()
        Me.bandEmployerContribution = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.XrLabel14 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel13 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel12 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel11 = New DevExpress.XtraReports.UI.XRLabel()
        Me.bandProducerDiscount = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.hdrProducerDiscount = New DevExpress.XtraReports.UI.XRLabel()
        Me.c1producerdiscount = New DevExpress.XtraReports.UI.XRLabel()
        Me.c2producerdiscount = New DevExpress.XtraReports.UI.XRLabel()
        Me.combinedproducerdiscount = New DevExpress.XtraReports.UI.XRLabel()
        Me.bandCommonEmployerDiscount = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.hdrMedsupDiscount = New DevExpress.XtraReports.UI.XRLabel()
        Me.c1medsupdiscount = New DevExpress.XtraReports.UI.XRLabel()
        Me.c2medsupdiscount = New DevExpress.XtraReports.UI.XRLabel()
        Me.combinedmedsupdiscount = New DevExpress.XtraReports.UI.XRLabel()
        Me.bandPremiumOptionalInflation = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.combinedinflationpremium = New DevExpress.XtraReports.UI.XRLabel()
        Me.c2inflationpremium = New DevExpress.XtraReports.UI.XRLabel()
        Me.c1inflationpremium = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel21 = New DevExpress.XtraReports.UI.XRLabel()
        Me.bandPremiumOptionalNonforfeiture = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.combinednonforfeiturepremium = New DevExpress.XtraReports.UI.XRLabel()
        Me.c2nonforfeiturepremium = New DevExpress.XtraReports.UI.XRLabel()
        Me.c1nonforfeiturepremium = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel25 = New DevExpress.XtraReports.UI.XRLabel()
        Me.bandPremiumOptionalWaiverOfElimination = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.combinedwaiverpremium = New DevExpress.XtraReports.UI.XRLabel()
        Me.c2waiverpremium = New DevExpress.XtraReports.UI.XRLabel()
        Me.c1waiverpremium = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel29 = New DevExpress.XtraReports.UI.XRLabel()
        Me.bandPremiumOptionalProfessional = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.combinedprofessionalpremium = New DevExpress.XtraReports.UI.XRLabel()
        Me.c2professionalpremium = New DevExpress.XtraReports.UI.XRLabel()
        Me.c1professionalpremium = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel33 = New DevExpress.XtraReports.UI.XRLabel()
        Me.bandPremiumOptionalSpouseWaiver = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.combinedspousewaiverpremium = New DevExpress.XtraReports.UI.XRLabel()
        Me.c2spousewaiverpremium = New DevExpress.XtraReports.UI.XRLabel()
        Me.c1spousewaiverpremium = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel37 = New DevExpress.XtraReports.UI.XRLabel()
        Me.bandPremiumOptionalSpouseSurvive = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.combinedspousesurvivepremium = New DevExpress.XtraReports.UI.XRLabel()
        Me.c2spousesurvivepremium = New DevExpress.XtraReports.UI.XRLabel()
        Me.c1spousesurvivepremium = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel41 = New DevExpress.XtraReports.UI.XRLabel()
        Me.bandPremiumOptionalSpouseShared = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.combinedspousesharedpremium = New DevExpress.XtraReports.UI.XRLabel()
        Me.c2spousesharedpremium = New DevExpress.XtraReports.UI.XRLabel()
        Me.c1spousesharedpremium = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel45 = New DevExpress.XtraReports.UI.XRLabel()
        Me.bandPremiumOptionalSecurity = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.combinedspousesecuritypremium = New DevExpress.XtraReports.UI.XRLabel()
        Me.c2spousesecuritypremium = New DevExpress.XtraReports.UI.XRLabel()
        Me.c1spousesecuritypremium = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel49 = New DevExpress.XtraReports.UI.XRLabel()
        Me.bandPremiumOptionalRestoration = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.combinedrestorationpremium = New DevExpress.XtraReports.UI.XRLabel()
        Me.c2restorationpremium = New DevExpress.XtraReports.UI.XRLabel()
        Me.c1restorationpremium = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel53 = New DevExpress.XtraReports.UI.XRLabel()
        Me.bandPremiumOptionalReturnOfPremium = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.combinedroppremium = New DevExpress.XtraReports.UI.XRLabel()
        Me.c2roppremium = New DevExpress.XtraReports.UI.XRLabel()
        Me.c1roppremium = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel61 = New DevExpress.XtraReports.UI.XRLabel()
        Me.bandPremiumOptionalRateGuarantee = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.combinedrateguaranteepremium = New DevExpress.XtraReports.UI.XRLabel()
        Me.c2rateguaranteepremium = New DevExpress.XtraReports.UI.XRLabel()
        Me.c1rateguaranteepremium = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel65 = New DevExpress.XtraReports.UI.XRLabel()
        Me.texasFooter = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.disclaimer_footer_3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.TopMarginBand1 = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.BottomMarginBand1 = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.bandGender = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.c2gender = New DevExpress.XtraReports.UI.XRLabel()
        Me.c1gender = New DevExpress.XtraReports.UI.XRLabel()
        Me.hdrGender = New DevExpress.XtraReports.UI.XRLabel()
        Me.bandOptionalReturnOfPremium65 = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.c2Rop65 = New DevExpress.XtraReports.UI.XRLabel()
        Me.c1Rop65 = New DevExpress.XtraReports.UI.XRLabel()
        Me.hdrRop65 = New DevExpress.XtraReports.UI.XRLabel()
        Me.bandOptionalReturnOfPremiumFull = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.c2RopFull = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel8 = New DevExpress.XtraReports.UI.XRLabel()
        Me.hdrRobFull = New DevExpress.XtraReports.UI.XRLabel()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.HeightF = 0.0!
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'bandPageHeader
        '
        Me.bandPageHeader.HeightF = 0.0!
        Me.bandPageHeader.Name = "bandPageHeader"
        Me.bandPageHeader.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.bandPageHeader.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'hdrDesignedFor
        '
        Me.hdrDesignedFor.CanGrow = False
        Me.hdrDesignedFor.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.hdrDesignedFor.KeepTogether = True
        Me.hdrDesignedFor.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.hdrDesignedFor.Name = "hdrDesignedFor"
        Me.hdrDesignedFor.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.hdrDesignedFor.SizeF = New System.Drawing.SizeF(100.0!, 18.0!)
        Me.hdrDesignedFor.Text = "Designed for: "
        Me.hdrDesignedFor.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'designedFor
        '
        Me.designedFor.CanGrow = False
        Me.designedFor.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.designed_for")})
        Me.designedFor.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.designedFor.KeepTogether = True
        Me.designedFor.LocationFloat = New DevExpress.Utils.PointFloat(100.0!, 0.0!)
        Me.designedFor.Name = "designedFor"
        Me.designedFor.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.designedFor.SizeF = New System.Drawing.SizeF(675.0!, 18.0!)
        Me.designedFor.Text = "designedFor"
        Me.designedFor.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'bandPageFooter
        '
        Me.bandPageFooter.HeightF = 0.0!
        Me.bandPageFooter.Name = "bandPageFooter"
        Me.bandPageFooter.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.bandPageFooter.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.bandPageFooter.Visible = False
        '
        'bandOptionalReturnOfPremium
        '
        Me.bandOptionalReturnOfPremium.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.c2Rop, Me.c1Rop, Me.hdrRop})
        Me.bandOptionalReturnOfPremium.HeightF = 16.0!
        Me.bandOptionalReturnOfPremium.Level = 39
        Me.bandOptionalReturnOfPremium.Name = "bandOptionalReturnOfPremium"
        Me.bandOptionalReturnOfPremium.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.bandOptionalReturnOfPremium.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'c2Rop
        '
        Me.c2Rop.CanGrow = False
        Me.c2Rop.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.client_2_return_of_premium")})
        Me.c2Rop.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c2Rop.KeepTogether = True
        Me.c2Rop.LocationFloat = New DevExpress.Utils.PointFloat(552.0!, 0.0!)
        Me.c2Rop.Name = "c2Rop"
        Me.c2Rop.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.c2Rop.SizeF = New System.Drawing.SizeF(228.0!, 16.0!)
        Me.c2Rop.Text = "c2Rop"
        Me.c2Rop.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'c1Rop
        '
        Me.c1Rop.CanGrow = False
        Me.c1Rop.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.client_1_return_of_premium")})
        Me.c1Rop.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c1Rop.KeepTogether = True
        Me.c1Rop.LocationFloat = New DevExpress.Utils.PointFloat(317.0!, 0.0!)
        Me.c1Rop.Name = "c1Rop"
        Me.c1Rop.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.c1Rop.SizeF = New System.Drawing.SizeF(228.0!, 16.0!)
        Me.c1Rop.Text = "c1Rop"
        Me.c1Rop.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'hdrRop
        '
        Me.hdrRop.CanGrow = False
        Me.hdrRop.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.header_return_of_premium")})
        Me.hdrRop.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hdrRop.KeepTogether = True
        Me.hdrRop.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.hdrRop.Name = "hdrRop"
        Me.hdrRop.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.hdrRop.SizeF = New System.Drawing.SizeF(310.0!, 16.0!)
        Me.hdrRop.Text = "hdrRop"
        Me.hdrRop.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'bandOptionalRestoration
        '
        Me.bandOptionalRestoration.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.c2Restore, Me.c1Restore, Me.hdrRestore})
        Me.bandOptionalRestoration.HeightF = 16.0!
        Me.bandOptionalRestoration.Level = 40
        Me.bandOptionalRestoration.Name = "bandOptionalRestoration"
        Me.bandOptionalRestoration.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.bandOptionalRestoration.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'c2Restore
        '
        Me.c2Restore.CanGrow = False
        Me.c2Restore.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.client_2_restoration")})
        Me.c2Restore.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c2Restore.KeepTogether = True
        Me.c2Restore.LocationFloat = New DevExpress.Utils.PointFloat(552.0!, 0.0!)
        Me.c2Restore.Name = "c2Restore"
        Me.c2Restore.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.c2Restore.SizeF = New System.Drawing.SizeF(228.0!, 16.0!)
        Me.c2Restore.Text = "c2Restore"
        Me.c2Restore.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'c1Restore
        '
        Me.c1Restore.CanGrow = False
        Me.c1Restore.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.client_1_restoration")})
        Me.c1Restore.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c1Restore.KeepTogether = True
        Me.c1Restore.LocationFloat = New DevExpress.Utils.PointFloat(317.0!, 0.0!)
        Me.c1Restore.Name = "c1Restore"
        Me.c1Restore.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.c1Restore.SizeF = New System.Drawing.SizeF(228.0!, 16.0!)
        Me.c1Restore.Text = "c1Restore"
        Me.c1Restore.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'hdrRestore
        '
        Me.hdrRestore.CanGrow = False
        Me.hdrRestore.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.header_restoration")})
        Me.hdrRestore.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hdrRestore.KeepTogether = True
        Me.hdrRestore.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.hdrRestore.Name = "hdrRestore"
        Me.hdrRestore.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.hdrRestore.SizeF = New System.Drawing.SizeF(310.0!, 16.0!)
        Me.hdrRestore.Text = "hdrRestore"
        Me.hdrRestore.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'bandOptionalRateGuarantee
        '
        Me.bandOptionalRateGuarantee.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.c2RateGuar, Me.c1RateGuar, Me.hdrRateGuar})
        Me.bandOptionalRateGuarantee.HeightF = 16.0!
        Me.bandOptionalRateGuarantee.Level = 36
        Me.bandOptionalRateGuarantee.Name = "bandOptionalRateGuarantee"
        Me.bandOptionalRateGuarantee.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.bandOptionalRateGuarantee.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.bandOptionalRateGuarantee.Visible = False
        '
        'c2RateGuar
        '
        Me.c2RateGuar.CanGrow = False
        Me.c2RateGuar.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.client_2_rate_guarantee")})
        Me.c2RateGuar.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c2RateGuar.KeepTogether = True
        Me.c2RateGuar.LocationFloat = New DevExpress.Utils.PointFloat(552.0!, 0.0!)
        Me.c2RateGuar.Name = "c2RateGuar"
        Me.c2RateGuar.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.c2RateGuar.SizeF = New System.Drawing.SizeF(228.0!, 16.0!)
        Me.c2RateGuar.Text = "c2RateGuar"
        Me.c2RateGuar.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'c1RateGuar
        '
        Me.c1RateGuar.CanGrow = False
        Me.c1RateGuar.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.client_1_rate_guarantee")})
        Me.c1RateGuar.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c1RateGuar.KeepTogether = True
        Me.c1RateGuar.LocationFloat = New DevExpress.Utils.PointFloat(317.0!, 0.0!)
        Me.c1RateGuar.Name = "c1RateGuar"
        Me.c1RateGuar.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.c1RateGuar.SizeF = New System.Drawing.SizeF(228.0!, 16.0!)
        Me.c1RateGuar.Text = "c1RateGuar"
        Me.c1RateGuar.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'hdrRateGuar
        '
        Me.hdrRateGuar.CanGrow = False
        Me.hdrRateGuar.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.header_rate_guarantee")})
        Me.hdrRateGuar.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hdrRateGuar.KeepTogether = True
        Me.hdrRateGuar.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.hdrRateGuar.Name = "hdrRateGuar"
        Me.hdrRateGuar.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.hdrRateGuar.SizeF = New System.Drawing.SizeF(310.0!, 16.0!)
        Me.hdrRateGuar.Text = "hdrRateGuar"
        Me.hdrRateGuar.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'bandOptionalSpouseWaiver
        '
        Me.bandOptionalSpouseWaiver.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.c2SpouseWaiver, Me.c1SpouseWaiver, Me.hdrSpouseWaiver})
        Me.bandOptionalSpouseWaiver.HeightF = 16.0!
        Me.bandOptionalSpouseWaiver.Level = 44
        Me.bandOptionalSpouseWaiver.Name = "bandOptionalSpouseWaiver"
        Me.bandOptionalSpouseWaiver.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.bandOptionalSpouseWaiver.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'c2SpouseWaiver
        '
        Me.c2SpouseWaiver.CanGrow = False
        Me.c2SpouseWaiver.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.client_2_spouse_waiver")})
        Me.c2SpouseWaiver.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c2SpouseWaiver.KeepTogether = True
        Me.c2SpouseWaiver.LocationFloat = New DevExpress.Utils.PointFloat(552.0!, 0.0!)
        Me.c2SpouseWaiver.Name = "c2SpouseWaiver"
        Me.c2SpouseWaiver.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.c2SpouseWaiver.SizeF = New System.Drawing.SizeF(228.0!, 16.0!)
        Me.c2SpouseWaiver.Text = "c2SpouseWaiver"
        Me.c2SpouseWaiver.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'c1SpouseWaiver
        '
        Me.c1SpouseWaiver.CanGrow = False
        Me.c1SpouseWaiver.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.client_1_spouse_waiver")})
        Me.c1SpouseWaiver.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c1SpouseWaiver.KeepTogether = True
        Me.c1SpouseWaiver.LocationFloat = New DevExpress.Utils.PointFloat(317.0!, 0.0!)
        Me.c1SpouseWaiver.Name = "c1SpouseWaiver"
        Me.c1SpouseWaiver.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.c1SpouseWaiver.SizeF = New System.Drawing.SizeF(228.0!, 16.0!)
        Me.c1SpouseWaiver.Text = "c1SpouseWaiver"
        Me.c1SpouseWaiver.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'hdrSpouseWaiver
        '
        Me.hdrSpouseWaiver.CanGrow = False
        Me.hdrSpouseWaiver.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.header_spouse_waiver")})
        Me.hdrSpouseWaiver.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hdrSpouseWaiver.KeepTogether = True
        Me.hdrSpouseWaiver.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.hdrSpouseWaiver.Name = "hdrSpouseWaiver"
        Me.hdrSpouseWaiver.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.hdrSpouseWaiver.SizeF = New System.Drawing.SizeF(310.0!, 16.0!)
        Me.hdrSpouseWaiver.Text = "hdrSpouseWaiver"
        Me.hdrSpouseWaiver.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'bandOptionalSpouseSecurity
        '
        Me.bandOptionalSpouseSecurity.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.c2Security, Me.c1Security, Me.hdrSecurity})
        Me.bandOptionalSpouseSecurity.HeightF = 16.0!
        Me.bandOptionalSpouseSecurity.Level = 41
        Me.bandOptionalSpouseSecurity.Name = "bandOptionalSpouseSecurity"
        Me.bandOptionalSpouseSecurity.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.bandOptionalSpouseSecurity.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'c2Security
        '
        Me.c2Security.CanGrow = False
        Me.c2Security.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.client_2_spouse_security")})
        Me.c2Security.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c2Security.KeepTogether = True
        Me.c2Security.LocationFloat = New DevExpress.Utils.PointFloat(552.0!, 0.0!)
        Me.c2Security.Name = "c2Security"
        Me.c2Security.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.c2Security.SizeF = New System.Drawing.SizeF(228.0!, 16.0!)
        Me.c2Security.Text = "c2Security"
        Me.c2Security.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'c1Security
        '
        Me.c1Security.CanGrow = False
        Me.c1Security.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.client_1_spouse_security")})
        Me.c1Security.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c1Security.KeepTogether = True
        Me.c1Security.LocationFloat = New DevExpress.Utils.PointFloat(317.0!, 0.0!)
        Me.c1Security.Name = "c1Security"
        Me.c1Security.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.c1Security.SizeF = New System.Drawing.SizeF(228.0!, 16.0!)
        Me.c1Security.Text = "c1Security"
        Me.c1Security.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'hdrSecurity
        '
        Me.hdrSecurity.CanGrow = False
        Me.hdrSecurity.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.header_spouse_security")})
        Me.hdrSecurity.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hdrSecurity.KeepTogether = True
        Me.hdrSecurity.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.hdrSecurity.Name = "hdrSecurity"
        Me.hdrSecurity.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.hdrSecurity.SizeF = New System.Drawing.SizeF(310.0!, 16.0!)
        Me.hdrSecurity.Text = "hdrSecurity"
        Me.hdrSecurity.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'bandOptionalSpouseShared
        '
        Me.bandOptionalSpouseShared.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.c2SpouseShared, Me.c1SpouseShared, Me.hdrSpouseShared})
        Me.bandOptionalSpouseShared.HeightF = 16.0!
        Me.bandOptionalSpouseShared.Level = 42
        Me.bandOptionalSpouseShared.Name = "bandOptionalSpouseShared"
        Me.bandOptionalSpouseShared.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.bandOptionalSpouseShared.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'c2SpouseShared
        '
        Me.c2SpouseShared.CanGrow = False
        Me.c2SpouseShared.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.client_2_spouse_shared")})
        Me.c2SpouseShared.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c2SpouseShared.KeepTogether = True
        Me.c2SpouseShared.LocationFloat = New DevExpress.Utils.PointFloat(552.0!, 0.0!)
        Me.c2SpouseShared.Name = "c2SpouseShared"
        Me.c2SpouseShared.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.c2SpouseShared.SizeF = New System.Drawing.SizeF(228.0!, 16.0!)
        Me.c2SpouseShared.Text = "c2SpouseShared"
        Me.c2SpouseShared.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'c1SpouseShared
        '
        Me.c1SpouseShared.CanGrow = False
        Me.c1SpouseShared.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.client_1_spouse_shared")})
        Me.c1SpouseShared.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c1SpouseShared.KeepTogether = True
        Me.c1SpouseShared.LocationFloat = New DevExpress.Utils.PointFloat(317.0!, 0.0!)
        Me.c1SpouseShared.Name = "c1SpouseShared"
        Me.c1SpouseShared.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.c1SpouseShared.SizeF = New System.Drawing.SizeF(228.0!, 16.0!)
        Me.c1SpouseShared.Text = "c1SpouseShared"
        Me.c1SpouseShared.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'hdrSpouseShared
        '
        Me.hdrSpouseShared.CanGrow = False
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
        InitializeComponentPart7()
        InitializeComponentPart8()
    End Sub
End Class
