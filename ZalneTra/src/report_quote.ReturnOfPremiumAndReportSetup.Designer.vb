Partial Class report_quote
    Inherits DevExpress.XtraReports.UI.XtraReport

    'NOTE: The following procedure is required by the DevExpress Report Designer
    'It can be modified using the DevExpress Report Designer.  
    'Do not modify it using the code editor.
    Private Sub InitializeComponentPart8()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(report_quote))
        '
        'c2rateguaranteepremium
        '
        Me.c2rateguaranteepremium.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.client_2_rate_guarantee_premium", "{0:#,##0.00}")})
        Me.c2rateguaranteepremium.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c2rateguaranteepremium.KeepTogether = True
        Me.c2rateguaranteepremium.LocationFloat = New DevExpress.Utils.PointFloat(500.0!, 0.0!)
        Me.c2rateguaranteepremium.Name = "c2rateguaranteepremium"
        Me.c2rateguaranteepremium.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.c2rateguaranteepremium.SizeF = New System.Drawing.SizeF(142.0!, 16.0!)
        Me.c2rateguaranteepremium.Text = "c2rateguaranteepremium"
        Me.c2rateguaranteepremium.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'c1rateguaranteepremium
        '
        Me.c1rateguaranteepremium.CanGrow = False
        Me.c1rateguaranteepremium.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.client_1_rate_guarantee_premium", "{0:#,##0.00}")})
        Me.c1rateguaranteepremium.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c1rateguaranteepremium.KeepTogether = True
        Me.c1rateguaranteepremium.LocationFloat = New DevExpress.Utils.PointFloat(333.0!, 0.0!)
        Me.c1rateguaranteepremium.Name = "c1rateguaranteepremium"
        Me.c1rateguaranteepremium.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.c1rateguaranteepremium.SizeF = New System.Drawing.SizeF(142.0!, 16.0!)
        Me.c1rateguaranteepremium.Text = "c1rateguaranteepremium"
        Me.c1rateguaranteepremium.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel65
        '
        Me.XrLabel65.CanGrow = False
        Me.XrLabel65.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.header_rate_guarantee")})
        Me.XrLabel65.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel65.KeepTogether = True
        Me.XrLabel65.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrLabel65.Name = "XrLabel65"
        Me.XrLabel65.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel65.SizeF = New System.Drawing.SizeF(325.0!, 16.0!)
        Me.XrLabel65.Text = "XrLabel65"
        Me.XrLabel65.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'texasFooter
        '
        Me.texasFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.disclaimer_footer_3})
        Me.texasFooter.HeightF = 54.0!
        Me.texasFooter.Name = "texasFooter"
        Me.texasFooter.Visible = False
        '
        'disclaimer_footer_3
        '
        Me.disclaimer_footer_3.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.disclaimer_footer_3")})
        Me.disclaimer_footer_3.Font = New System.Drawing.Font("Times New Roman", 10.0!)
        Me.disclaimer_footer_3.KeepTogether = True
        Me.disclaimer_footer_3.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 6.0!)
        Me.disclaimer_footer_3.Name = "disclaimer_footer_3"
        Me.disclaimer_footer_3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.disclaimer_footer_3.SizeF = New System.Drawing.SizeF(780.0!, 48.0!)
        Me.disclaimer_footer_3.Text = "disclaimer_footer_3"
        Me.disclaimer_footer_3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'TopMarginBand1
        '
        Me.TopMarginBand1.HeightF = 35.00001!
        Me.TopMarginBand1.Name = "TopMarginBand1"
        '
        'BottomMarginBand1
        '
        Me.BottomMarginBand1.HeightF = 35.0!
        Me.BottomMarginBand1.Name = "BottomMarginBand1"
        '
        'bandGender
        '
        Me.bandGender.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.c2gender, Me.c1gender, Me.hdrGender})
        Me.bandGender.HeightF = 16.0!
        Me.bandGender.Level = 64
        Me.bandGender.Name = "bandGender"
        '
        'c2gender
        '
        Me.c2gender.CanGrow = False
        Me.c2gender.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.client_2_gender")})
        Me.c2gender.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c2gender.KeepTogether = True
        Me.c2gender.LocationFloat = New DevExpress.Utils.PointFloat(552.0!, 0.0!)
        Me.c2gender.Name = "c2gender"
        Me.c2gender.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.c2gender.SizeF = New System.Drawing.SizeF(228.0!, 16.0!)
        Me.c2gender.Text = "c2gender"
        Me.c2gender.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'c1gender
        '
        Me.c1gender.CanGrow = False
        Me.c1gender.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.client_1_gender")})
        Me.c1gender.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c1gender.KeepTogether = True
        Me.c1gender.LocationFloat = New DevExpress.Utils.PointFloat(317.0!, 0.0!)
        Me.c1gender.Name = "c1gender"
        Me.c1gender.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.c1gender.SizeF = New System.Drawing.SizeF(228.0!, 16.0!)
        Me.c1gender.Text = "c1gender"
        Me.c1gender.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'hdrGender
        '
        Me.hdrGender.CanGrow = False
        Me.hdrGender.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.header_gender")})
        Me.hdrGender.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hdrGender.KeepTogether = True
        Me.hdrGender.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.hdrGender.Name = "hdrGender"
        Me.hdrGender.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.hdrGender.SizeF = New System.Drawing.SizeF(292.0!, 16.0!)
        Me.hdrGender.Text = "hdrGender"
        Me.hdrGender.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'bandOptionalReturnOfPremium65
        '
        Me.bandOptionalReturnOfPremium65.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.c2Rop65, Me.c1Rop65, Me.hdrRop65})
        Me.bandOptionalReturnOfPremium65.HeightF = 16.0!
        Me.bandOptionalReturnOfPremium65.Level = 38
        Me.bandOptionalReturnOfPremium65.Name = "bandOptionalReturnOfPremium65"
        '
        'c2Rop65
        '
        Me.c2Rop65.CanGrow = False
        Me.c2Rop65.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.client_2_return_of_premium_65")})
        Me.c2Rop65.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c2Rop65.KeepTogether = True
        Me.c2Rop65.LocationFloat = New DevExpress.Utils.PointFloat(552.0!, 0.0!)
        Me.c2Rop65.Name = "c2Rop65"
        Me.c2Rop65.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.c2Rop65.SizeF = New System.Drawing.SizeF(228.0!, 16.0!)
        Me.c2Rop65.Text = "c2Rop65"
        Me.c2Rop65.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'c1Rop65
        '
        Me.c1Rop65.CanGrow = False
        Me.c1Rop65.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.client_1_return_of_premium_65")})
        Me.c1Rop65.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c1Rop65.KeepTogether = True
        Me.c1Rop65.LocationFloat = New DevExpress.Utils.PointFloat(317.0!, 0.0!)
        Me.c1Rop65.Name = "c1Rop65"
        Me.c1Rop65.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.c1Rop65.SizeF = New System.Drawing.SizeF(228.0!, 16.0!)
        Me.c1Rop65.Text = "c1Rop65"
        Me.c1Rop65.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'hdrRop65
        '
        Me.hdrRop65.CanGrow = False
        Me.hdrRop65.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.header_return_of_premium_65")})
        Me.hdrRop65.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hdrRop65.KeepTogether = True
        Me.hdrRop65.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.hdrRop65.Name = "hdrRop65"
        Me.hdrRop65.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.hdrRop65.SizeF = New System.Drawing.SizeF(310.0!, 16.0!)
        Me.hdrRop65.Text = "hdrRop65"
        Me.hdrRop65.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'bandOptionalReturnOfPremiumFull
        '
        Me.bandOptionalReturnOfPremiumFull.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.c2RopFull, Me.XrLabel8, Me.hdrRobFull})
        Me.bandOptionalReturnOfPremiumFull.HeightF = 16.0!
        Me.bandOptionalReturnOfPremiumFull.Level = 37
        Me.bandOptionalReturnOfPremiumFull.Name = "bandOptionalReturnOfPremiumFull"
        '
        'c2RopFull
        '
        Me.c2RopFull.CanGrow = False
        Me.c2RopFull.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.client_2_return_of_premium_full")})
        Me.c2RopFull.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c2RopFull.KeepTogether = True
        Me.c2RopFull.LocationFloat = New DevExpress.Utils.PointFloat(552.0!, 0.0!)
        Me.c2RopFull.Name = "c2RopFull"
        Me.c2RopFull.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.c2RopFull.SizeF = New System.Drawing.SizeF(228.0!, 16.0!)
        Me.c2RopFull.Text = "c2RopFull"
        Me.c2RopFull.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel8
        '
        Me.XrLabel8.CanGrow = False
        Me.XrLabel8.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.client_1_return_of_premium_full")})
        Me.XrLabel8.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel8.KeepTogether = True
        Me.XrLabel8.LocationFloat = New DevExpress.Utils.PointFloat(317.0!, 0.0!)
        Me.XrLabel8.Name = "XrLabel8"
        Me.XrLabel8.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel8.SizeF = New System.Drawing.SizeF(228.0!, 16.0!)
        Me.XrLabel8.Text = "c1RopFull"
        Me.XrLabel8.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'hdrRobFull
        '
        Me.hdrRobFull.CanGrow = False
        Me.hdrRobFull.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.header_return_of_premium_full")})
        Me.hdrRobFull.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hdrRobFull.KeepTogether = True
        Me.hdrRobFull.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.hdrRobFull.Name = "hdrRobFull"
        Me.hdrRobFull.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.hdrRobFull.SizeF = New System.Drawing.SizeF(310.0!, 16.0!)
        Me.hdrRobFull.Text = "hdrRobFull"
        Me.hdrRobFull.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'report_quote
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.bandPageHeader, Me.bandPageFooter, Me.bandOptionalReturnOfPremium, Me.bandOptionalRestoration, Me.bandOptionalRateGuarantee, Me.bandOptionalSpouseWaiver, Me.bandOptionalSpouseSecurity, Me.bandOptionalSpouseShared, Me.bandOptionalWaiverOfElimination, Me.bandOptionalFeaturesHeader, Me.bandInflationProtection, Me.bandInflationProtectionHeader, Me.bandBasicHHC, Me.bandProfessionalHHC, Me.bandAssistedLiving, Me.bandNursingHome, Me.bandBenefitMultiplier, Me.bandMaximumLifetime, Me.bandRateClassification, Me.bandPlanDesignHeader, Me.bandOptionalNonforfeiture, Me.bandElimination, Me.band52Pay, Me.band26Pay, Me.band24Pay, Me.band11Pay, Me.band10Pay, Me.band9Pay, Me.bandMonthly, Me.bandQuarterly, Me.bandSemi, Me.bandAnnual, Me.bandCollect, Me.bandModalPremium, Me.bandRateDiscount, Me.bandHouseholdDiscount, Me.bandGroupDiscount, Me.bandPremiumPay, Me.bandTotalPremiumHeader, Me.bandOptionalProfessional, Me.bandOptionalSpouseSurvive, Me.bandOtherModes, Me.bandHouseholdValues, Me.discountFooter, Me.monthlyHhcFooter, Me.bandPartnership, Me.bandCashFirst, Me.bandCashFirstDuration, Me.bandCashFirstElimination, Me.bandReimbursement, Me.bandEmployeeContribution, Me.bandEmployerContribution, Me.bandProducerDiscount, Me.bandCommonEmployerDiscount, Me.bandPremiumOptionalInflation, Me.bandPremiumOptionalNonforfeiture, Me.bandPremiumOptionalWaiverOfElimination, Me.bandPremiumOptionalProfessional, Me.bandPremiumOptionalSpouseWaiver, Me.bandPremiumOptionalSpouseSurvive, Me.bandPremiumOptionalSpouseShared, Me.bandPremiumOptionalSecurity, Me.bandPremiumOptionalRestoration, Me.bandPremiumOptionalReturnOfPremium, Me.bandPremiumOptionalRateGuarantee, Me.texasFooter, Me.TopMarginBand1, Me.BottomMarginBand1, Me.bandGender, Me.bandOptionalReturnOfPremium65, Me.bandOptionalReturnOfPremiumFull})
        Me.DataMember = "quotePage"
        Me.DataSourceSchema = resources.GetString("$this.DataSourceSchema")
        Me.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margins = New System.Drawing.Printing.Margins(35, 35, 35, 35)
        Me.Version = "13.1"
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

End Class
