Partial Class report_quote
    Inherits DevExpress.XtraReports.UI.XtraReport

    Private Sub InitializeComponentPart7()
        Me.c2waiverpremium.SizeF = New System.Drawing.SizeF(142.0!, 16.0!)
        Me.c2waiverpremium.Text = "c2waiverpremium"
        Me.c2waiverpremium.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.c1waiverpremium.CanGrow = False
        Me.c1waiverpremium.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.client_1_waiver_of_elimination_premium", "{0:#,##0.00}")})
        Me.c1waiverpremium.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c1waiverpremium.KeepTogether = True
        Me.c1waiverpremium.LocationFloat = New DevExpress.Utils.PointFloat(333.0!, 0.0!)
        Me.c1waiverpremium.Name = "c1waiverpremium"
        Me.c1waiverpremium.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.c1waiverpremium.SizeF = New System.Drawing.SizeF(142.0!, 16.0!)
        Me.c1waiverpremium.Text = "c1waiverpremium"
        Me.c1waiverpremium.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.XrLabel29.CanGrow = False
        Me.XrLabel29.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.header_waiver_of_elimination")})
        Me.XrLabel29.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel29.KeepTogether = True
        Me.XrLabel29.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrLabel29.Name = "XrLabel29"
        Me.XrLabel29.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel29.SizeF = New System.Drawing.SizeF(325.0!, 16.0!)
        Me.XrLabel29.Text = "XrLabel29"
        Me.XrLabel29.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'bandPremiumOptionalProfessional
        '
        Me.bandPremiumOptionalProfessional.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.combinedprofessionalpremium, Me.c2professionalpremium, Me.c1professionalpremium, Me.XrLabel33})
        Me.bandPremiumOptionalProfessional.HeightF = 16.0!
        Me.bandPremiumOptionalProfessional.Level = 30
        Me.bandPremiumOptionalProfessional.Name = "bandPremiumOptionalProfessional"
        Me.bandPremiumOptionalProfessional.Visible = False
        '
        'combinedprofessionalpremium
        '
        Me.combinedprofessionalpremium.CanGrow = False
        Me.combinedprofessionalpremium.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.combined_professional_increase_premium", "{0:#,##0.00}")})
        Me.combinedprofessionalpremium.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.combinedprofessionalpremium.KeepTogether = True
        Me.combinedprofessionalpremium.LocationFloat = New DevExpress.Utils.PointFloat(650.0!, 0.0!)
        Me.combinedprofessionalpremium.Name = "combinedprofessionalpremium"
        Me.combinedprofessionalpremium.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.combinedprofessionalpremium.SizeF = New System.Drawing.SizeF(130.0!, 16.0!)
        Me.combinedprofessionalpremium.Text = "combinedprofessionalpremium"
        Me.combinedprofessionalpremium.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'c2professionalpremium
        '
        Me.c2professionalpremium.CanGrow = False
        Me.c2professionalpremium.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.client_2_professional_increase_premium", "{0:#,##0.00}")})
        Me.c2professionalpremium.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c2professionalpremium.KeepTogether = True
        Me.c2professionalpremium.LocationFloat = New DevExpress.Utils.PointFloat(500.0!, 0.0!)
        Me.c2professionalpremium.Name = "c2professionalpremium"
        Me.c2professionalpremium.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.c2professionalpremium.SizeF = New System.Drawing.SizeF(142.0!, 16.0!)
        Me.c2professionalpremium.Text = "c2professionalpremium"
        Me.c2professionalpremium.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'c1professionalpremium
        '
        Me.c1professionalpremium.CanGrow = False
        Me.c1professionalpremium.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.client_1_professional_increase_premium", "{0:#,##0.00}")})
        Me.c1professionalpremium.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c1professionalpremium.KeepTogether = True
        Me.c1professionalpremium.LocationFloat = New DevExpress.Utils.PointFloat(333.0!, 0.0!)
        Me.c1professionalpremium.Name = "c1professionalpremium"
        Me.c1professionalpremium.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.c1professionalpremium.SizeF = New System.Drawing.SizeF(142.0!, 16.0!)
        Me.c1professionalpremium.Text = "c1professionalpremium"
        Me.c1professionalpremium.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel33
        '
        Me.XrLabel33.CanGrow = False
        Me.XrLabel33.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.header_professional_increase")})
        Me.XrLabel33.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel33.KeepTogether = True
        Me.XrLabel33.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrLabel33.Name = "XrLabel33"
        Me.XrLabel33.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel33.SizeF = New System.Drawing.SizeF(325.0!, 16.0!)
        Me.XrLabel33.Text = "XrLabel33"
        Me.XrLabel33.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'bandPremiumOptionalSpouseWaiver
        '
        Me.bandPremiumOptionalSpouseWaiver.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.combinedspousewaiverpremium, Me.c2spousewaiverpremium, Me.c1spousewaiverpremium, Me.XrLabel37})
        Me.bandPremiumOptionalSpouseWaiver.HeightF = 16.0!
        Me.bandPremiumOptionalSpouseWaiver.Level = 29
        Me.bandPremiumOptionalSpouseWaiver.Name = "bandPremiumOptionalSpouseWaiver"
        Me.bandPremiumOptionalSpouseWaiver.Visible = False
        '
        'combinedspousewaiverpremium
        '
        Me.combinedspousewaiverpremium.CanGrow = False
        Me.combinedspousewaiverpremium.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.combined_spouse_waiver_premium", "{0:#,##0.00}")})
        Me.combinedspousewaiverpremium.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.combinedspousewaiverpremium.KeepTogether = True
        Me.combinedspousewaiverpremium.LocationFloat = New DevExpress.Utils.PointFloat(650.0!, 0.0!)
        Me.combinedspousewaiverpremium.Name = "combinedspousewaiverpremium"
        Me.combinedspousewaiverpremium.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.combinedspousewaiverpremium.SizeF = New System.Drawing.SizeF(130.0!, 16.0!)
        Me.combinedspousewaiverpremium.Text = "combinedspousewaiverpremium"
        Me.combinedspousewaiverpremium.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'c2spousewaiverpremium
        '
        Me.c2spousewaiverpremium.CanGrow = False
        Me.c2spousewaiverpremium.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.client_2_spouse_waiver_premium", "{0:#,##0.00}")})
        Me.c2spousewaiverpremium.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c2spousewaiverpremium.KeepTogether = True
        Me.c2spousewaiverpremium.LocationFloat = New DevExpress.Utils.PointFloat(500.0!, 0.0!)
        Me.c2spousewaiverpremium.Name = "c2spousewaiverpremium"
        Me.c2spousewaiverpremium.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.c2spousewaiverpremium.SizeF = New System.Drawing.SizeF(142.0!, 16.0!)
        Me.c2spousewaiverpremium.Text = "c2spousewaiverpremium"
        Me.c2spousewaiverpremium.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'c1spousewaiverpremium
        '
        Me.c1spousewaiverpremium.CanGrow = False
        Me.c1spousewaiverpremium.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.client_1_spouse_waiver_premium", "{0:#,##0.00}")})
        Me.c1spousewaiverpremium.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c1spousewaiverpremium.KeepTogether = True
        Me.c1spousewaiverpremium.LocationFloat = New DevExpress.Utils.PointFloat(333.0!, 0.0!)
        Me.c1spousewaiverpremium.Name = "c1spousewaiverpremium"
        Me.c1spousewaiverpremium.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.c1spousewaiverpremium.SizeF = New System.Drawing.SizeF(142.0!, 16.0!)
        Me.c1spousewaiverpremium.Text = "c1spousewaiverpremium"
        Me.c1spousewaiverpremium.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel37
        '
        Me.XrLabel37.CanGrow = False
        Me.XrLabel37.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.header_spouse_waiver")})
        Me.XrLabel37.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel37.KeepTogether = True
        Me.XrLabel37.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrLabel37.Name = "XrLabel37"
        Me.XrLabel37.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel37.SizeF = New System.Drawing.SizeF(325.0!, 16.0!)
        Me.XrLabel37.Text = "XrLabel37"
        Me.XrLabel37.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'bandPremiumOptionalSpouseSurvive
        '
        Me.bandPremiumOptionalSpouseSurvive.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.combinedspousesurvivepremium, Me.c2spousesurvivepremium, Me.c1spousesurvivepremium, Me.XrLabel41})
        Me.bandPremiumOptionalSpouseSurvive.HeightF = 16.0!
        Me.bandPremiumOptionalSpouseSurvive.Level = 28
        Me.bandPremiumOptionalSpouseSurvive.Name = "bandPremiumOptionalSpouseSurvive"
        Me.bandPremiumOptionalSpouseSurvive.Visible = False
        '
        'combinedspousesurvivepremium
        '
        Me.combinedspousesurvivepremium.CanGrow = False
        Me.combinedspousesurvivepremium.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.combined_spouse_survivorship_premium", "{0:#,##0.00}")})
        Me.combinedspousesurvivepremium.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.combinedspousesurvivepremium.KeepTogether = True
        Me.combinedspousesurvivepremium.LocationFloat = New DevExpress.Utils.PointFloat(650.0!, 0.0!)
        Me.combinedspousesurvivepremium.Name = "combinedspousesurvivepremium"
        Me.combinedspousesurvivepremium.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.combinedspousesurvivepremium.SizeF = New System.Drawing.SizeF(130.0!, 16.0!)
        Me.combinedspousesurvivepremium.Text = "combinedspousesurvivepremium"
        Me.combinedspousesurvivepremium.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'c2spousesurvivepremium
        '
        Me.c2spousesurvivepremium.CanGrow = False
        Me.c2spousesurvivepremium.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.client_2_spouse_survivorship_premium", "{0:#,##0.00}")})
        Me.c2spousesurvivepremium.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c2spousesurvivepremium.KeepTogether = True
        Me.c2spousesurvivepremium.LocationFloat = New DevExpress.Utils.PointFloat(500.0!, 0.0!)
        Me.c2spousesurvivepremium.Name = "c2spousesurvivepremium"
        Me.c2spousesurvivepremium.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.c2spousesurvivepremium.SizeF = New System.Drawing.SizeF(142.0!, 16.0!)
        Me.c2spousesurvivepremium.Text = "c2spousesurvivepremium"
        Me.c2spousesurvivepremium.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'c1spousesurvivepremium
        '
        Me.c1spousesurvivepremium.CanGrow = False
        Me.c1spousesurvivepremium.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.client_1_spouse_survivorship_premium", "{0:#,##0.00}")})
        Me.c1spousesurvivepremium.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c1spousesurvivepremium.KeepTogether = True
        Me.c1spousesurvivepremium.LocationFloat = New DevExpress.Utils.PointFloat(333.0!, 0.0!)
        Me.c1spousesurvivepremium.Name = "c1spousesurvivepremium"
        Me.c1spousesurvivepremium.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.c1spousesurvivepremium.SizeF = New System.Drawing.SizeF(142.0!, 16.0!)
        Me.c1spousesurvivepremium.Text = "c1spousesurvivepremium"
        Me.c1spousesurvivepremium.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel41
        '
        Me.XrLabel41.CanGrow = False
        Me.XrLabel41.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.header_spouse_survivorship")})
        Me.XrLabel41.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel41.KeepTogether = True
        Me.XrLabel41.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrLabel41.Name = "XrLabel41"
        Me.XrLabel41.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel41.SizeF = New System.Drawing.SizeF(325.0!, 16.0!)
        Me.XrLabel41.Text = "XrLabel41"
        Me.XrLabel41.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'bandPremiumOptionalSpouseShared
        '
        Me.bandPremiumOptionalSpouseShared.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.combinedspousesharedpremium, Me.c2spousesharedpremium, Me.c1spousesharedpremium, Me.XrLabel45})
        Me.bandPremiumOptionalSpouseShared.HeightF = 16.0!
        Me.bandPremiumOptionalSpouseShared.Level = 27
        Me.bandPremiumOptionalSpouseShared.Name = "bandPremiumOptionalSpouseShared"
        Me.bandPremiumOptionalSpouseShared.Visible = False
        '
        'combinedspousesharedpremium
        '
        Me.combinedspousesharedpremium.CanGrow = False
        Me.combinedspousesharedpremium.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.combined_spouse_shared_premium", "{0:#,##0.00}")})
        Me.combinedspousesharedpremium.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.combinedspousesharedpremium.KeepTogether = True
        Me.combinedspousesharedpremium.LocationFloat = New DevExpress.Utils.PointFloat(650.0!, 0.0!)
        Me.combinedspousesharedpremium.Name = "combinedspousesharedpremium"
        Me.combinedspousesharedpremium.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.combinedspousesharedpremium.SizeF = New System.Drawing.SizeF(130.0!, 16.0!)
        Me.combinedspousesharedpremium.Text = "combinedspousesharedpremium"
        Me.combinedspousesharedpremium.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'c2spousesharedpremium
        '
        Me.c2spousesharedpremium.CanGrow = False
        Me.c2spousesharedpremium.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.client_2_spouse_shared_premium", "{0:#,##0.00}")})
        Me.c2spousesharedpremium.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c2spousesharedpremium.KeepTogether = True
        Me.c2spousesharedpremium.LocationFloat = New DevExpress.Utils.PointFloat(500.0!, 0.0!)
        Me.c2spousesharedpremium.Name = "c2spousesharedpremium"
        Me.c2spousesharedpremium.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.c2spousesharedpremium.SizeF = New System.Drawing.SizeF(142.0!, 16.0!)
        Me.c2spousesharedpremium.Text = "c2spousesharedpremium"
        Me.c2spousesharedpremium.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'c1spousesharedpremium
        '
        Me.c1spousesharedpremium.CanGrow = False
        Me.c1spousesharedpremium.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.client_1_spouse_shared_premium", "{0:#,##0.00}")})
        Me.c1spousesharedpremium.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c1spousesharedpremium.KeepTogether = True
        Me.c1spousesharedpremium.LocationFloat = New DevExpress.Utils.PointFloat(333.0!, 0.0!)
        Me.c1spousesharedpremium.Name = "c1spousesharedpremium"
        Me.c1spousesharedpremium.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.c1spousesharedpremium.SizeF = New System.Drawing.SizeF(142.0!, 16.0!)
        Me.c1spousesharedpremium.Text = "c1spousesharedpremium"
        Me.c1spousesharedpremium.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel45
        '
        Me.XrLabel45.CanGrow = False
        Me.XrLabel45.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.header_spouse_shared")})
        Me.XrLabel45.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel45.KeepTogether = True
        Me.XrLabel45.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrLabel45.Name = "XrLabel45"
        Me.XrLabel45.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel45.SizeF = New System.Drawing.SizeF(325.0!, 16.0!)
        Me.XrLabel45.Text = "XrLabel45"
        Me.XrLabel45.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'bandPremiumOptionalSecurity
        '
        Me.bandPremiumOptionalSecurity.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.combinedspousesecuritypremium, Me.c2spousesecuritypremium, Me.c1spousesecuritypremium, Me.XrLabel49})
        Me.bandPremiumOptionalSecurity.HeightF = 16.0!
        Me.bandPremiumOptionalSecurity.Level = 26
        Me.bandPremiumOptionalSecurity.Name = "bandPremiumOptionalSecurity"
        Me.bandPremiumOptionalSecurity.Visible = False
        '
        'combinedspousesecuritypremium
        '
        Me.combinedspousesecuritypremium.CanGrow = False
        Me.combinedspousesecuritypremium.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.combined_spouse_security_premium", "{0:#,##0.00}")})
        Me.combinedspousesecuritypremium.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.combinedspousesecuritypremium.KeepTogether = True
        Me.combinedspousesecuritypremium.LocationFloat = New DevExpress.Utils.PointFloat(650.0!, 0.0!)
        Me.combinedspousesecuritypremium.Name = "combinedspousesecuritypremium"
        Me.combinedspousesecuritypremium.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.combinedspousesecuritypremium.SizeF = New System.Drawing.SizeF(130.0!, 16.0!)
        Me.combinedspousesecuritypremium.Text = "combinedspousesecuritypremium"
        Me.combinedspousesecuritypremium.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'c2spousesecuritypremium
        '
        Me.c2spousesecuritypremium.CanGrow = False
        Me.c2spousesecuritypremium.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.client_2_spouse_security_premium", "{0:#,##0.00}")})
        Me.c2spousesecuritypremium.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c2spousesecuritypremium.KeepTogether = True
        Me.c2spousesecuritypremium.LocationFloat = New DevExpress.Utils.PointFloat(500.0!, 0.0!)
        Me.c2spousesecuritypremium.Name = "c2spousesecuritypremium"
        Me.c2spousesecuritypremium.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.c2spousesecuritypremium.SizeF = New System.Drawing.SizeF(142.0!, 16.0!)
        Me.c2spousesecuritypremium.Text = "c2spousesecuritypremium"
        Me.c2spousesecuritypremium.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'c1spousesecuritypremium
        '
        Me.c1spousesecuritypremium.CanGrow = False
        Me.c1spousesecuritypremium.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.client_1_spouse_security_premium", "{0:#,##0.00}")})
        Me.c1spousesecuritypremium.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c1spousesecuritypremium.KeepTogether = True
        Me.c1spousesecuritypremium.LocationFloat = New DevExpress.Utils.PointFloat(333.0!, 0.0!)
        Me.c1spousesecuritypremium.Name = "c1spousesecuritypremium"
        Me.c1spousesecuritypremium.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.c1spousesecuritypremium.SizeF = New System.Drawing.SizeF(142.0!, 16.0!)
        Me.c1spousesecuritypremium.Text = "c1spousesecuritypremium"
        Me.c1spousesecuritypremium.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel49
        '
        Me.XrLabel49.CanGrow = False
        Me.XrLabel49.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.header_spouse_security")})
        Me.XrLabel49.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel49.KeepTogether = True
        Me.XrLabel49.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrLabel49.Name = "XrLabel49"
        Me.XrLabel49.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel49.SizeF = New System.Drawing.SizeF(325.0!, 16.0!)
        Me.XrLabel49.Text = "XrLabel49"
        Me.XrLabel49.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'bandPremiumOptionalRestoration
        '
        Me.bandPremiumOptionalRestoration.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.combinedrestorationpremium, Me.c2restorationpremium, Me.c1restorationpremium, Me.XrLabel53})
        Me.bandPremiumOptionalRestoration.HeightF = 16.0!
        Me.bandPremiumOptionalRestoration.Level = 25
        Me.bandPremiumOptionalRestoration.Name = "bandPremiumOptionalRestoration"
        Me.bandPremiumOptionalRestoration.Visible = False
        '
        'combinedrestorationpremium
        '
        Me.combinedrestorationpremium.CanGrow = False
        Me.combinedrestorationpremium.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.combined_restoration_premium", "{0:#,##0.00}")})
        Me.combinedrestorationpremium.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.combinedrestorationpremium.KeepTogether = True
        Me.combinedrestorationpremium.LocationFloat = New DevExpress.Utils.PointFloat(650.0!, 0.0!)
        Me.combinedrestorationpremium.Name = "combinedrestorationpremium"
        Me.combinedrestorationpremium.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.combinedrestorationpremium.SizeF = New System.Drawing.SizeF(130.0!, 16.0!)
        Me.combinedrestorationpremium.Text = "combinedrestorationpremium"
        Me.combinedrestorationpremium.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'c2restorationpremium
        '
        Me.c2restorationpremium.CanGrow = False
        Me.c2restorationpremium.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.client_2_restoration_premium", "{0:#,##0.00}")})
        Me.c2restorationpremium.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c2restorationpremium.KeepTogether = True
        Me.c2restorationpremium.LocationFloat = New DevExpress.Utils.PointFloat(500.0!, 0.0!)
        Me.c2restorationpremium.Name = "c2restorationpremium"
        Me.c2restorationpremium.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.c2restorationpremium.SizeF = New System.Drawing.SizeF(142.0!, 16.0!)
        Me.c2restorationpremium.Text = "c2restorationpremium"
        Me.c2restorationpremium.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'c1restorationpremium
        '
        Me.c1restorationpremium.CanGrow = False
        Me.c1restorationpremium.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.client_1_restoration_premium", "{0:#,##0.00}")})
        Me.c1restorationpremium.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c1restorationpremium.KeepTogether = True
        Me.c1restorationpremium.LocationFloat = New DevExpress.Utils.PointFloat(333.0!, 0.0!)
        Me.c1restorationpremium.Name = "c1restorationpremium"
        Me.c1restorationpremium.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.c1restorationpremium.SizeF = New System.Drawing.SizeF(142.0!, 16.0!)
        Me.c1restorationpremium.Text = "c1restorationpremium"
        Me.c1restorationpremium.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel53
        '
        Me.XrLabel53.CanGrow = False
        Me.XrLabel53.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.header_restoration")})
        Me.XrLabel53.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel53.KeepTogether = True
        Me.XrLabel53.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrLabel53.Name = "XrLabel53"
        Me.XrLabel53.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel53.SizeF = New System.Drawing.SizeF(325.0!, 16.0!)
        Me.XrLabel53.Text = "XrLabel53"
        Me.XrLabel53.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'bandPremiumOptionalReturnOfPremium
        '
        Me.bandPremiumOptionalReturnOfPremium.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.combinedroppremium, Me.c2roppremium, Me.c1roppremium, Me.XrLabel61})
        Me.bandPremiumOptionalReturnOfPremium.HeightF = 16.0!
        Me.bandPremiumOptionalReturnOfPremium.Level = 24
        Me.bandPremiumOptionalReturnOfPremium.Name = "bandPremiumOptionalReturnOfPremium"
        Me.bandPremiumOptionalReturnOfPremium.Visible = False
        '
        'combinedroppremium
        '
        Me.combinedroppremium.CanGrow = False
        Me.combinedroppremium.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.combined_return_of_premium_premium", "{0:#,##0.00}")})
        Me.combinedroppremium.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.combinedroppremium.KeepTogether = True
        Me.combinedroppremium.LocationFloat = New DevExpress.Utils.PointFloat(650.0!, 0.0!)
        Me.combinedroppremium.Name = "combinedroppremium"
        Me.combinedroppremium.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.combinedroppremium.SizeF = New System.Drawing.SizeF(130.0!, 16.0!)
        Me.combinedroppremium.Text = "combinedroppremium"
        Me.combinedroppremium.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'c2roppremium
        '
        Me.c2roppremium.CanGrow = False
        Me.c2roppremium.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.client_2_return_of_premium_premium", "{0:#,##0.00}")})
        Me.c2roppremium.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c2roppremium.KeepTogether = True
        Me.c2roppremium.LocationFloat = New DevExpress.Utils.PointFloat(500.0!, 0.0!)
        Me.c2roppremium.Name = "c2roppremium"
        Me.c2roppremium.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.c2roppremium.SizeF = New System.Drawing.SizeF(142.0!, 16.0!)
        Me.c2roppremium.Text = "c2roppremium"
        Me.c2roppremium.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'c1roppremium
        '
        Me.c1roppremium.CanGrow = False
        Me.c1roppremium.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.client_1_return_of_premium_premium", "{0:#,##0.00}")})
        Me.c1roppremium.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c1roppremium.KeepTogether = True
        Me.c1roppremium.LocationFloat = New DevExpress.Utils.PointFloat(333.0!, 0.0!)
        Me.c1roppremium.Name = "c1roppremium"
        Me.c1roppremium.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.c1roppremium.SizeF = New System.Drawing.SizeF(142.0!, 16.0!)
        Me.c1roppremium.Text = "c1roppremium"
        Me.c1roppremium.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel61
        '
        Me.XrLabel61.CanGrow = False
        Me.XrLabel61.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.header_return_of_premium_premium")})
        Me.XrLabel61.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel61.KeepTogether = True
        Me.XrLabel61.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrLabel61.Name = "XrLabel61"
        Me.XrLabel61.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel61.SizeF = New System.Drawing.SizeF(325.0!, 16.0!)
        Me.XrLabel61.Text = "XrLabel61"
        Me.XrLabel61.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'bandPremiumOptionalRateGuarantee
        '
        Me.bandPremiumOptionalRateGuarantee.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.combinedrateguaranteepremium, Me.c2rateguaranteepremium, Me.c1rateguaranteepremium, Me.XrLabel65})
        Me.bandPremiumOptionalRateGuarantee.HeightF = 16.0!
        Me.bandPremiumOptionalRateGuarantee.Level = 23
        Me.bandPremiumOptionalRateGuarantee.Name = "bandPremiumOptionalRateGuarantee"
        Me.bandPremiumOptionalRateGuarantee.Visible = False
        '
        'combinedrateguaranteepremium
        '
        Me.combinedrateguaranteepremium.CanGrow = False
        Me.combinedrateguaranteepremium.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.combined_rate_guarantee_premium", "{0:#,##0.00}")})
        Me.combinedrateguaranteepremium.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.combinedrateguaranteepremium.KeepTogether = True
        Me.combinedrateguaranteepremium.LocationFloat = New DevExpress.Utils.PointFloat(650.0!, 0.0!)
        Me.combinedrateguaranteepremium.Name = "combinedrateguaranteepremium"
        Me.combinedrateguaranteepremium.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.combinedrateguaranteepremium.SizeF = New System.Drawing.SizeF(130.0!, 16.0!)
        Me.combinedrateguaranteepremium.Text = "combinedrateguaranteepremium"
        Me.combinedrateguaranteepremium.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'c2rateguaranteepremium
        '
        Me.c2rateguaranteepremium.CanGrow = False
    End Sub

End Class
