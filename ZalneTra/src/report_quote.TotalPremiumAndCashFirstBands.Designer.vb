Partial Class report_quote
    Inherits DevExpress.XtraReports.UI.XtraReport

    'NOTE: The following procedure is required by the report designer
    'It can be modified using the report designer.
    Private Sub InitializeComponentPart5()
        '
        'hdrMarriedDiscount
        '
        Me.hdrMarriedDiscount.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.hdrMarriedDiscount.SizeF = New System.Drawing.SizeF(325.0!, 16.0!)
        Me.hdrMarriedDiscount.Text = "hdrMarriedDiscount"
        Me.hdrMarriedDiscount.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'bandGroupDiscount
        '
        Me.bandGroupDiscount.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.combinedgroupdiscount, Me.c2groupdiscount, Me.c1groupdiscount, Me.hdrGroupDiscount})
        Me.bandGroupDiscount.HeightF = 16.0!
        Me.bandGroupDiscount.Level = 20
        Me.bandGroupDiscount.Name = "bandGroupDiscount"
        Me.bandGroupDiscount.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.bandGroupDiscount.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'combinedgroupdiscount
        '
        Me.combinedgroupdiscount.CanGrow = False
        Me.combinedgroupdiscount.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.combined_group_discount", "{0:#,##0.00}")})
        Me.combinedgroupdiscount.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.combinedgroupdiscount.KeepTogether = True
        Me.combinedgroupdiscount.LocationFloat = New DevExpress.Utils.PointFloat(650.0!, 0.0!)
        Me.combinedgroupdiscount.Name = "combinedgroupdiscount"
        Me.combinedgroupdiscount.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.combinedgroupdiscount.SizeF = New System.Drawing.SizeF(130.0!, 16.0!)
        Me.combinedgroupdiscount.Text = "combinedgroupdiscount"
        Me.combinedgroupdiscount.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'c2groupdiscount
        '
        Me.c2groupdiscount.CanGrow = False
        Me.c2groupdiscount.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.client_2_group_discount", "{0:#,##0.00}")})
        Me.c2groupdiscount.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c2groupdiscount.KeepTogether = True
        Me.c2groupdiscount.LocationFloat = New DevExpress.Utils.PointFloat(500.0!, 0.0!)
        Me.c2groupdiscount.Name = "c2groupdiscount"
        Me.c2groupdiscount.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.c2groupdiscount.SizeF = New System.Drawing.SizeF(142.0!, 16.0!)
        Me.c2groupdiscount.Text = "c2groupdiscount"
        Me.c2groupdiscount.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'c1groupdiscount
        '
        Me.c1groupdiscount.CanGrow = False
        Me.c1groupdiscount.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.client_1_group_discount", "{0:#,##0.00}")})
        Me.c1groupdiscount.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c1groupdiscount.KeepTogether = True
        Me.c1groupdiscount.LocationFloat = New DevExpress.Utils.PointFloat(333.0!, 0.0!)
        Me.c1groupdiscount.Name = "c1groupdiscount"
        Me.c1groupdiscount.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.c1groupdiscount.SizeF = New System.Drawing.SizeF(142.0!, 16.0!)
        Me.c1groupdiscount.Text = "c1groupdiscount"
        Me.c1groupdiscount.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'hdrGroupDiscount
        '
        Me.hdrGroupDiscount.CanGrow = False
        Me.hdrGroupDiscount.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.header_group_discount")})
        Me.hdrGroupDiscount.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hdrGroupDiscount.KeepTogether = True
        Me.hdrGroupDiscount.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.hdrGroupDiscount.Name = "hdrGroupDiscount"
        Me.hdrGroupDiscount.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.hdrGroupDiscount.SizeF = New System.Drawing.SizeF(325.0!, 16.0!)
        Me.hdrGroupDiscount.Text = "hdrGroupDiscount"
        Me.hdrGroupDiscount.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'bandPremiumPay
        '
        Me.bandPremiumPay.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.c2ppp, Me.c1ppp, Me.hdrPPP})
        Me.bandPremiumPay.HeightF = 16.0!
        Me.bandPremiumPay.Level = 34
        Me.bandPremiumPay.Name = "bandPremiumPay"
        Me.bandPremiumPay.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.bandPremiumPay.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.bandPremiumPay.Visible = False
        '
        'c2ppp
        '
        Me.c2ppp.CanGrow = False
        Me.c2ppp.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.client_2_premium_payment_period")})
        Me.c2ppp.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c2ppp.KeepTogether = True
        Me.c2ppp.LocationFloat = New DevExpress.Utils.PointFloat(500.0!, 0.0!)
        Me.c2ppp.Name = "c2ppp"
        Me.c2ppp.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.c2ppp.SizeF = New System.Drawing.SizeF(142.0!, 16.0!)
        Me.c2ppp.Text = "c2ppp"
        Me.c2ppp.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'c1ppp
        '
        Me.c1ppp.CanGrow = False
        Me.c1ppp.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.client_1_premium_payment_period")})
        Me.c1ppp.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c1ppp.KeepTogether = True
        Me.c1ppp.LocationFloat = New DevExpress.Utils.PointFloat(333.0!, 0.0!)
        Me.c1ppp.Name = "c1ppp"
        Me.c1ppp.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.c1ppp.SizeF = New System.Drawing.SizeF(142.0!, 16.0!)
        Me.c1ppp.Text = "c1ppp"
        Me.c1ppp.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'hdrPPP
        '
        Me.hdrPPP.CanGrow = False
        Me.hdrPPP.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.header_premium_payment_period")})
        Me.hdrPPP.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hdrPPP.KeepTogether = True
        Me.hdrPPP.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.hdrPPP.Name = "hdrPPP"
        Me.hdrPPP.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.hdrPPP.SizeF = New System.Drawing.SizeF(325.0!, 16.0!)
        Me.hdrPPP.Text = "hdrPPP"
        Me.hdrPPP.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'bandTotalPremiumHeader
        '
        Me.bandTotalPremiumHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.c1FirstName, Me.c2FirstName, Me.hdrcombined, Me.mainhdrTotal})
        Me.bandTotalPremiumHeader.HeightF = 19.0!
        Me.bandTotalPremiumHeader.Level = 35
        Me.bandTotalPremiumHeader.Name = "bandTotalPremiumHeader"
        Me.bandTotalPremiumHeader.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.bandTotalPremiumHeader.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'c1FirstName
        '
        Me.c1FirstName.Borders = CType(DevExpress.XtraPrinting.BorderSide.Top, DevExpress.XtraPrinting.BorderSide)
        Me.c1FirstName.CanGrow = False
        Me.c1FirstName.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.client_1_first_name")})
        Me.c1FirstName.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.c1FirstName.ForeColor = System.Drawing.Color.White
        Me.c1FirstName.KeepTogether = True
        Me.c1FirstName.LocationFloat = New DevExpress.Utils.PointFloat(307.0!, 0.0!)
        Me.c1FirstName.Name = "c1FirstName"
        Me.c1FirstName.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.c1FirstName.SizeF = New System.Drawing.SizeF(159.0!, 19.0!)
        Me.c1FirstName.Text = "c1FirstName"
        Me.c1FirstName.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'c2FirstName
        '
        Me.c2FirstName.Borders = CType(DevExpress.XtraPrinting.BorderSide.Top, DevExpress.XtraPrinting.BorderSide)
        Me.c2FirstName.CanGrow = False
        Me.c2FirstName.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.client_2_first_name")})
        Me.c2FirstName.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.c2FirstName.ForeColor = System.Drawing.Color.White
        Me.c2FirstName.KeepTogether = True
        Me.c2FirstName.LocationFloat = New DevExpress.Utils.PointFloat(475.0!, 0.0!)
        Me.c2FirstName.Name = "c2FirstName"
        Me.c2FirstName.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.c2FirstName.SizeF = New System.Drawing.SizeF(159.0!, 19.0!)
        Me.c2FirstName.Text = "c2FirstName"
        Me.c2FirstName.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'hdrcombined
        '
        Me.hdrcombined.Borders = CType(DevExpress.XtraPrinting.BorderSide.Top, DevExpress.XtraPrinting.BorderSide)
        Me.hdrcombined.CanGrow = False
        Me.hdrcombined.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.hdrcombined.ForeColor = System.Drawing.Color.White
        Me.hdrcombined.KeepTogether = True
        Me.hdrcombined.LocationFloat = New DevExpress.Utils.PointFloat(658.0!, 0.0!)
        Me.hdrcombined.Name = "hdrcombined"
        Me.hdrcombined.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.hdrcombined.SizeF = New System.Drawing.SizeF(117.0!, 19.0!)
        Me.hdrcombined.Text = "Combined"
        Me.hdrcombined.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'mainhdrTotal
        '
        Me.mainhdrTotal.BackColor = System.Drawing.Color.Black
        Me.mainhdrTotal.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.mainhdrTotal.CanGrow = False
        Me.mainhdrTotal.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.mainheader_total_premium")})
        Me.mainhdrTotal.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.mainhdrTotal.ForeColor = System.Drawing.Color.White
        Me.mainhdrTotal.KeepTogether = True
        Me.mainhdrTotal.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.mainhdrTotal.Name = "mainhdrTotal"
        Me.mainhdrTotal.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.mainhdrTotal.SizeF = New System.Drawing.SizeF(780.0!, 19.0!)
        Me.mainhdrTotal.Text = "mainhdrTotal"
        Me.mainhdrTotal.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'bandOptionalProfessional
        '
        Me.bandOptionalProfessional.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.c2Professional, Me.c1Professional, Me.hdrProfessional})
        Me.bandOptionalProfessional.HeightF = 16.0!
        Me.bandOptionalProfessional.Level = 45
        Me.bandOptionalProfessional.Name = "bandOptionalProfessional"
        Me.bandOptionalProfessional.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.bandOptionalProfessional.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'c2Professional
        '
        Me.c2Professional.CanGrow = False
        Me.c2Professional.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.client_2_professional_increase")})
        Me.c2Professional.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c2Professional.KeepTogether = True
        Me.c2Professional.LocationFloat = New DevExpress.Utils.PointFloat(552.0!, 0.0!)
        Me.c2Professional.Name = "c2Professional"
        Me.c2Professional.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.c2Professional.SizeF = New System.Drawing.SizeF(228.0!, 16.0!)
        Me.c2Professional.Text = "c2Professional"
        Me.c2Professional.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'c1Professional
        '
        Me.c1Professional.CanGrow = False
        Me.c1Professional.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.client_1_professional_increase")})
        Me.c1Professional.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c1Professional.KeepTogether = True
        Me.c1Professional.LocationFloat = New DevExpress.Utils.PointFloat(317.0!, 0.0!)
        Me.c1Professional.Name = "c1Professional"
        Me.c1Professional.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.c1Professional.SizeF = New System.Drawing.SizeF(228.0!, 16.0!)
        Me.c1Professional.Text = "c1Professional"
        Me.c1Professional.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'hdrProfessional
        '
        Me.hdrProfessional.CanGrow = False
        Me.hdrProfessional.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.header_professional_increase")})
        Me.hdrProfessional.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hdrProfessional.KeepTogether = True
        Me.hdrProfessional.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.hdrProfessional.Name = "hdrProfessional"
        Me.hdrProfessional.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.hdrProfessional.SizeF = New System.Drawing.SizeF(310.0!, 16.0!)
        Me.hdrProfessional.Text = "hdrProfessional"
        Me.hdrProfessional.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'bandOptionalSpouseSurvive
        '
        Me.bandOptionalSpouseSurvive.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.c2SpouseSurvive, Me.c1SpouseSurvive, Me.hdrProf2})
        Me.bandOptionalSpouseSurvive.HeightF = 16.0!
        Me.bandOptionalSpouseSurvive.Level = 43
        Me.bandOptionalSpouseSurvive.Name = "bandOptionalSpouseSurvive"
        Me.bandOptionalSpouseSurvive.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.bandOptionalSpouseSurvive.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'c2SpouseSurvive
        '
        Me.c2SpouseSurvive.CanGrow = False
        Me.c2SpouseSurvive.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.client_2_spouse_survivorship")})
        Me.c2SpouseSurvive.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c2SpouseSurvive.KeepTogether = True
        Me.c2SpouseSurvive.LocationFloat = New DevExpress.Utils.PointFloat(552.0!, 0.0!)
        Me.c2SpouseSurvive.Name = "c2SpouseSurvive"
        Me.c2SpouseSurvive.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.c2SpouseSurvive.SizeF = New System.Drawing.SizeF(228.0!, 16.0!)
        Me.c2SpouseSurvive.Text = "c2SpouseSurvive"
        Me.c2SpouseSurvive.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'c1SpouseSurvive
        '
        Me.c1SpouseSurvive.CanGrow = False
        Me.c1SpouseSurvive.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.client_1_spouse_survivorship")})
        Me.c1SpouseSurvive.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c1SpouseSurvive.KeepTogether = True
        Me.c1SpouseSurvive.LocationFloat = New DevExpress.Utils.PointFloat(317.0!, 0.0!)
        Me.c1SpouseSurvive.Name = "c1SpouseSurvive"
        Me.c1SpouseSurvive.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.c1SpouseSurvive.SizeF = New System.Drawing.SizeF(228.0!, 16.0!)
        Me.c1SpouseSurvive.Text = "c1SpouseSurvive"
        Me.c1SpouseSurvive.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'hdrProf2
        '
        Me.hdrProf2.CanGrow = False
        Me.hdrProf2.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.header_spouse_survivorship")})
        Me.hdrProf2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hdrProf2.KeepTogether = True
        Me.hdrProf2.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.hdrProf2.Name = "hdrProf2"
        Me.hdrProf2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.hdrProf2.SizeF = New System.Drawing.SizeF(310.0!, 16.0!)
        Me.hdrProf2.Text = "hdrSpouseSurvive"
        Me.hdrProf2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'bandOtherModes
        '
        Me.bandOtherModes.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.mainhdrOtherModes})
        Me.bandOtherModes.HeightF = 19.0!
        Me.bandOtherModes.Level = 13
        Me.bandOtherModes.Name = "bandOtherModes"
        Me.bandOtherModes.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.bandOtherModes.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'mainhdrOtherModes
        '
        Me.mainhdrOtherModes.BackColor = System.Drawing.Color.Black
        Me.mainhdrOtherModes.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.mainhdrOtherModes.CanGrow = False
        Me.mainhdrOtherModes.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.mainheader_other_modes")})
        Me.mainhdrOtherModes.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.mainhdrOtherModes.ForeColor = System.Drawing.Color.White
        Me.mainhdrOtherModes.KeepTogether = True
        Me.mainhdrOtherModes.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.mainhdrOtherModes.Name = "mainhdrOtherModes"
        Me.mainhdrOtherModes.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.mainhdrOtherModes.SizeF = New System.Drawing.SizeF(780.0!, 19.0!)
        Me.mainhdrOtherModes.Text = "mainhdrOtherModes"
        Me.mainhdrOtherModes.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'bandHouseholdValues
        '
        Me.bandHouseholdValues.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.c2householdvalue, Me.c1householdvalue, Me.hdrMarriageDiscountValue})
        Me.bandHouseholdValues.HeightF = 16.0!
        Me.bandHouseholdValues.Level = 65
        Me.bandHouseholdValues.Name = "bandHouseholdValues"
        Me.bandHouseholdValues.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.bandHouseholdValues.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'c2householdvalue
        '
        Me.c2householdvalue.CanGrow = False
        Me.c2householdvalue.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.client_2_marriage_household_value")})
        Me.c2householdvalue.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c2householdvalue.KeepTogether = True
        Me.c2householdvalue.LocationFloat = New DevExpress.Utils.PointFloat(552.0!, 0.0!)
        Me.c2householdvalue.Name = "c2householdvalue"
        Me.c2householdvalue.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.c2householdvalue.SizeF = New System.Drawing.SizeF(228.0!, 16.0!)
        Me.c2householdvalue.Text = "c2householdvalue"
        Me.c2householdvalue.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'c1householdvalue
        '
        Me.c1householdvalue.CanGrow = False
        Me.c1householdvalue.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.client_1_marriage_household_value")})
        Me.c1householdvalue.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c1householdvalue.KeepTogether = True
        Me.c1householdvalue.LocationFloat = New DevExpress.Utils.PointFloat(317.0!, 0.0!)
        Me.c1householdvalue.Name = "c1householdvalue"
        Me.c1householdvalue.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.c1householdvalue.SizeF = New System.Drawing.SizeF(228.0!, 16.0!)
        Me.c1householdvalue.Text = "c1householdvalue"
        Me.c1householdvalue.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'hdrMarriageDiscountValue
        '
        Me.hdrMarriageDiscountValue.CanGrow = False
        Me.hdrMarriageDiscountValue.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.header_marriage_household_value")})
        Me.hdrMarriageDiscountValue.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hdrMarriageDiscountValue.KeepTogether = True
        Me.hdrMarriageDiscountValue.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.hdrMarriageDiscountValue.Name = "hdrMarriageDiscountValue"
        Me.hdrMarriageDiscountValue.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.hdrMarriageDiscountValue.SizeF = New System.Drawing.SizeF(292.0!, 16.0!)
        Me.hdrMarriageDiscountValue.Text = "hdrMarriageDiscountValue"
        Me.hdrMarriageDiscountValue.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'disclaimer_footer_2
        '
        Me.disclaimer_footer_2.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.disclaimer_footer_2")})
        Me.disclaimer_footer_2.Font = New System.Drawing.Font("Times New Roman", 10.0!)
        Me.disclaimer_footer_2.KeepTogether = True
        Me.disclaimer_footer_2.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 6.0!)
        Me.disclaimer_footer_2.Name = "disclaimer_footer_2"
        Me.disclaimer_footer_2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.disclaimer_footer_2.SizeF = New System.Drawing.SizeF(780.0!, 32.0!)
        Me.disclaimer_footer_2.Text = "disclaimer_footer_2"
        Me.disclaimer_footer_2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.disclaimer_footer_2.Visible = False
        '
        'discountFooter
        '
        Me.discountFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.disclaimer_footer_2})
        Me.discountFooter.HeightF = 38.0!
        Me.discountFooter.Level = 1
        Me.discountFooter.Name = "discountFooter"
        Me.discountFooter.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.discountFooter.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'monthlyHhcFooter
        '
        Me.monthlyHhcFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.disclaimer_footer_1})
        Me.monthlyHhcFooter.HeightF = 38.0!
        Me.monthlyHhcFooter.Level = 2
        Me.monthlyHhcFooter.Name = "monthlyHhcFooter"
        Me.monthlyHhcFooter.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.monthlyHhcFooter.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'disclaimer_footer_1
        '
        Me.disclaimer_footer_1.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.disclaimer_footer_1")})
        Me.disclaimer_footer_1.Font = New System.Drawing.Font("Times New Roman", 10.0!)
        Me.disclaimer_footer_1.KeepTogether = True
        Me.disclaimer_footer_1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 6.0!)
        Me.disclaimer_footer_1.Name = "disclaimer_footer_1"
        Me.disclaimer_footer_1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.disclaimer_footer_1.SizeF = New System.Drawing.SizeF(780.0!, 32.0!)
        Me.disclaimer_footer_1.Text = "disclaimer_footer_1"
        Me.disclaimer_footer_1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'bandPartnership
        '
        Me.bandPartnership.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.c2partnership, Me.c1partnership, Me.hdrPartnership})
        Me.bandPartnership.HeightF = 16.0!
        Me.bandPartnership.Level = 51
        Me.bandPartnership.Name = "bandPartnership"
        Me.bandPartnership.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.bandPartnership.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.bandPartnership.Visible = False
        '
        'c2partnership
        '
        Me.c2partnership.CanGrow = False
        Me.c2partnership.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.client_2_partnership")})
        Me.c2partnership.KeepTogether = True
        Me.c2partnership.LocationFloat = New DevExpress.Utils.PointFloat(552.0!, 0.0!)
        Me.c2partnership.Name = "c2partnership"
        Me.c2partnership.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.c2partnership.SizeF = New System.Drawing.SizeF(228.0!, 16.0!)
        Me.c2partnership.Text = "c2partnership"
        Me.c2partnership.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'c1partnership
        '
        Me.c1partnership.CanGrow = False
        Me.c1partnership.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.client_1_partnership")})
        Me.c1partnership.KeepTogether = True
        Me.c1partnership.LocationFloat = New DevExpress.Utils.PointFloat(317.0!, 0.0!)
        Me.c1partnership.Name = "c1partnership"
        Me.c1partnership.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.c1partnership.SizeF = New System.Drawing.SizeF(228.0!, 16.0!)
        Me.c1partnership.Text = "c1partnership"
        Me.c1partnership.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'hdrPartnership
        '
        Me.hdrPartnership.CanGrow = False
        Me.hdrPartnership.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.header_partnership")})
        Me.hdrPartnership.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.hdrPartnership.KeepTogether = True
        Me.hdrPartnership.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.hdrPartnership.Name = "hdrPartnership"
        Me.hdrPartnership.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.hdrPartnership.SizeF = New System.Drawing.SizeF(310.0!, 16.0!)
        Me.hdrPartnership.Text = "hdrPartnership"
        Me.hdrPartnership.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'bandCashFirst
        '
        Me.bandCashFirst.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.c2CashFirst, Me.c1cashfirst, Me.XrLabel1})
        Me.bandCashFirst.HeightF = 16.0!
        Me.bandCashFirst.Level = 61
        Me.bandCashFirst.Name = "bandCashFirst"
        '
        'c2CashFirst
        '
        Me.c2CashFirst.CanGrow = False
        Me.c2CashFirst.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.client_2_cash_first")})
        Me.c2CashFirst.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c2CashFirst.KeepTogether = True
        Me.c2CashFirst.LocationFloat = New DevExpress.Utils.PointFloat(552.0!, 0.0!)
        Me.c2CashFirst.Name = "c2CashFirst"
        Me.c2CashFirst.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.c2CashFirst.SizeF = New System.Drawing.SizeF(228.0!, 16.0!)
        Me.c2CashFirst.Text = "c2CashFirst"
        Me.c2CashFirst.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'c1cashfirst
        '
        Me.c1cashfirst.CanGrow = False
        Me.c1cashfirst.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.client_1_cash_first")})
        Me.c1cashfirst.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c1cashfirst.KeepTogether = True
        Me.c1cashfirst.LocationFloat = New DevExpress.Utils.PointFloat(317.0!, 0.0!)
        Me.c1cashfirst.Name = "c1cashfirst"
        Me.c1cashfirst.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.c1cashfirst.SizeF = New System.Drawing.SizeF(228.0!, 16.0!)
        Me.c1cashfirst.Text = "c1cashfirst"
        Me.c1cashfirst.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel1
        '
        Me.XrLabel1.CanGrow = False
        Me.XrLabel1.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.header_cash_first")})
        Me.XrLabel1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.XrLabel1.KeepTogether = True
        Me.XrLabel1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrLabel1.Name = "XrLabel1"
        Me.XrLabel1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel1.SizeF = New System.Drawing.SizeF(292.0!, 16.0!)
        Me.XrLabel1.StylePriority.UseFont = False
        Me.XrLabel1.Text = "hdrCashFirst"
        Me.XrLabel1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'bandCashFirstDuration
        '
        Me.bandCashFirstDuration.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.c2CashFirstDuration, Me.c1CashFirstDuration, Me.XrLabel7})
        Me.bandCashFirstDuration.HeightF = 16.0!
        Me.bandCashFirstDuration.Level = 59
        Me.bandCashFirstDuration.Name = "bandCashFirstDuration"
        '
        'c2CashFirstDuration
        '
        Me.c2CashFirstDuration.CanGrow = False
        Me.c2CashFirstDuration.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.client_2_cash_first_duration")})
        Me.c2CashFirstDuration.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c2CashFirstDuration.KeepTogether = True
        Me.c2CashFirstDuration.LocationFloat = New DevExpress.Utils.PointFloat(552.0!, 0.0!)
        Me.c2CashFirstDuration.Name = "c2CashFirstDuration"
        Me.c2CashFirstDuration.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.c2CashFirstDuration.SizeF = New System.Drawing.SizeF(228.0!, 16.0!)

    End Sub

End Class
