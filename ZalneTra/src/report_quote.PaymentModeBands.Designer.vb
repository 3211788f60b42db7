Partial Class report_quote
    Inherits DevExpress.XtraReports.UI.XtraReport

    'NOTE: The following procedure is required by the Microsoft Windows Forms Designer
    'It can be modified using the Microsoft Windows Form Designer.  
    'Do not modify it using the code editor.
    Private Sub InitializeComponentPart4()
        '
        'hdr9pay
        '
        Me.hdr9pay.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hdr9pay.KeepTogether = True
        Me.hdr9pay.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.hdr9pay.Name = "hdr9pay"
        Me.hdr9pay.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.hdr9pay.SizeF = New System.Drawing.SizeF(325.0!, 16.0!)
        Me.hdr9pay.Text = "hdr9pay"
        Me.hdr9pay.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'bandMonthly
        '
        Me.bandMonthly.BorderWidth = 0.0!
        Me.bandMonthly.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.combinedmonthly, Me.c2monthly, Me.c1monthly, Me.hdrMonthly})
        Me.bandMonthly.HeightF = 16.0!
        Me.bandMonthly.Level = 9
        Me.bandMonthly.Name = "bandMonthly"
        Me.bandMonthly.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.bandMonthly.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'combinedmonthly
        '
        Me.combinedmonthly.CanGrow = False
        Me.combinedmonthly.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.combined_monthly_premium", "{0:#,##0.00}")})
        Me.combinedmonthly.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.combinedmonthly.KeepTogether = True
        Me.combinedmonthly.LocationFloat = New DevExpress.Utils.PointFloat(650.0!, 0.0!)
        Me.combinedmonthly.Name = "combinedmonthly"
        Me.combinedmonthly.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.combinedmonthly.SizeF = New System.Drawing.SizeF(130.0!, 16.0!)
        Me.combinedmonthly.Text = "combinedmonthly"
        Me.combinedmonthly.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'c2monthly
        '
        Me.c2monthly.CanGrow = False
        Me.c2monthly.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.client_2_monthly_premium", "{0:#,##0.00}")})
        Me.c2monthly.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c2monthly.KeepTogether = True
        Me.c2monthly.LocationFloat = New DevExpress.Utils.PointFloat(500.0!, 0.0!)
        Me.c2monthly.Name = "c2monthly"
        Me.c2monthly.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.c2monthly.SizeF = New System.Drawing.SizeF(142.0!, 16.0!)
        Me.c2monthly.Text = "c2monthly"
        Me.c2monthly.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'c1monthly
        '
        Me.c1monthly.CanGrow = False
        Me.c1monthly.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.client_1_monthly_premium", "{0:#,##0.00}")})
        Me.c1monthly.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c1monthly.KeepTogether = True
        Me.c1monthly.LocationFloat = New DevExpress.Utils.PointFloat(333.0!, 0.0!)
        Me.c1monthly.Name = "c1monthly"
        Me.c1monthly.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.c1monthly.SizeF = New System.Drawing.SizeF(142.0!, 16.0!)
        Me.c1monthly.Text = "c1monthly"
        Me.c1monthly.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'hdrMonthly
        '
        Me.hdrMonthly.CanGrow = False
        Me.hdrMonthly.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.header_monthly_premium")})
        Me.hdrMonthly.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hdrMonthly.KeepTogether = True
        Me.hdrMonthly.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.hdrMonthly.Name = "hdrMonthly"
        Me.hdrMonthly.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.hdrMonthly.SizeF = New System.Drawing.SizeF(325.0!, 16.0!)
        Me.hdrMonthly.Text = "hdrMonthly"
        Me.hdrMonthly.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'bandQuarterly
        '
        Me.bandQuarterly.BorderWidth = 0.0!
        Me.bandQuarterly.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.combinedquarterly, Me.c2quarterly, Me.c1quarterly, Me.hdrQuarterly})
        Me.bandQuarterly.HeightF = 16.0!
        Me.bandQuarterly.Level = 10
        Me.bandQuarterly.Name = "bandQuarterly"
        Me.bandQuarterly.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.bandQuarterly.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'combinedquarterly
        '
        Me.combinedquarterly.CanGrow = False
        Me.combinedquarterly.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.combined_quarterly_premium", "{0:#,##0.00}")})
        Me.combinedquarterly.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.combinedquarterly.KeepTogether = True
        Me.combinedquarterly.LocationFloat = New DevExpress.Utils.PointFloat(650.0!, 0.0!)
        Me.combinedquarterly.Name = "combinedquarterly"
        Me.combinedquarterly.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.combinedquarterly.SizeF = New System.Drawing.SizeF(130.0!, 16.0!)
        Me.combinedquarterly.Text = "combinedquarterly"
        Me.combinedquarterly.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'c2quarterly
        '
        Me.c2quarterly.CanGrow = False
        Me.c2quarterly.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.client_2_quarterly_premium", "{0:#,##0.00}")})
        Me.c2quarterly.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c2quarterly.KeepTogether = True
        Me.c2quarterly.LocationFloat = New DevExpress.Utils.PointFloat(500.0!, 0.0!)
        Me.c2quarterly.Name = "c2quarterly"
        Me.c2quarterly.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.c2quarterly.SizeF = New System.Drawing.SizeF(142.0!, 16.0!)
        Me.c2quarterly.Text = "c2quarterly"
        Me.c2quarterly.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'c1quarterly
        '
        Me.c1quarterly.CanGrow = False
        Me.c1quarterly.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.client_1_quarterly_premium", "{0:#,##0.00}")})
        Me.c1quarterly.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c1quarterly.KeepTogether = True
        Me.c1quarterly.LocationFloat = New DevExpress.Utils.PointFloat(333.0!, 0.0!)
        Me.c1quarterly.Name = "c1quarterly"
        Me.c1quarterly.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.c1quarterly.SizeF = New System.Drawing.SizeF(142.0!, 16.0!)
        Me.c1quarterly.Text = "c1quarterly"
        Me.c1quarterly.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'hdrQuarterly
        '
        Me.hdrQuarterly.CanGrow = False
        Me.hdrQuarterly.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.header_quarterly_premium")})
        Me.hdrQuarterly.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hdrQuarterly.KeepTogether = True
        Me.hdrQuarterly.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.hdrQuarterly.Name = "hdrQuarterly"
        Me.hdrQuarterly.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.hdrQuarterly.SizeF = New System.Drawing.SizeF(325.0!, 16.0!)
        Me.hdrQuarterly.Text = "hdrQuarterly"
        Me.hdrQuarterly.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'bandSemi
        '
        Me.bandSemi.BorderWidth = 0.0!
        Me.bandSemi.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.combinedsemi, Me.c2semi, Me.c1semi, Me.hdrSemi})
        Me.bandSemi.HeightF = 16.0!
        Me.bandSemi.Level = 11
        Me.bandSemi.Name = "bandSemi"
        Me.bandSemi.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.bandSemi.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'combinedsemi
        '
        Me.combinedsemi.CanGrow = False
        Me.combinedsemi.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.combined_semi_annual_premium", "{0:#,##0.00}")})
        Me.combinedsemi.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.combinedsemi.KeepTogether = True
        Me.combinedsemi.LocationFloat = New DevExpress.Utils.PointFloat(650.0!, 0.0!)
        Me.combinedsemi.Name = "combinedsemi"
        Me.combinedsemi.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.combinedsemi.SizeF = New System.Drawing.SizeF(130.0!, 16.0!)
        Me.combinedsemi.Text = "combinedsemi"
        Me.combinedsemi.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'c2semi
        '
        Me.c2semi.CanGrow = False
        Me.c2semi.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.client_2_semi_annual_premium", "{0:#,##0.00}")})
        Me.c2semi.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c2semi.KeepTogether = True
        Me.c2semi.LocationFloat = New DevExpress.Utils.PointFloat(500.0!, 0.0!)
        Me.c2semi.Name = "c2semi"
        Me.c2semi.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.c2semi.SizeF = New System.Drawing.SizeF(142.0!, 16.0!)
        Me.c2semi.Text = "c2semi"
        Me.c2semi.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'c1semi
        '
        Me.c1semi.CanGrow = False
        Me.c1semi.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.client_1_semi_annual_premium", "{0:#,##0.00}")})
        Me.c1semi.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c1semi.KeepTogether = True
        Me.c1semi.LocationFloat = New DevExpress.Utils.PointFloat(333.0!, 0.0!)
        Me.c1semi.Name = "c1semi"
        Me.c1semi.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.c1semi.SizeF = New System.Drawing.SizeF(142.0!, 16.0!)
        Me.c1semi.Text = "c1semi"
        Me.c1semi.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'hdrSemi
        '
        Me.hdrSemi.CanGrow = False
        Me.hdrSemi.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.header_semi_annual_premium")})
        Me.hdrSemi.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hdrSemi.KeepTogether = True
        Me.hdrSemi.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.hdrSemi.Name = "hdrSemi"
        Me.hdrSemi.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.hdrSemi.SizeF = New System.Drawing.SizeF(325.0!, 16.0!)
        Me.hdrSemi.Text = "hdrSemi"
        Me.hdrSemi.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'bandAnnual
        '
        Me.bandAnnual.BorderWidth = 0.0!
        Me.bandAnnual.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.combinedannual, Me.c2annual, Me.c1annual, Me.hdrAnnual})
        Me.bandAnnual.HeightF = 16.0!
        Me.bandAnnual.Level = 12
        Me.bandAnnual.Name = "bandAnnual"
        Me.bandAnnual.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.bandAnnual.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'combinedannual
        '
        Me.combinedannual.CanGrow = False
        Me.combinedannual.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.combined_annual_premium", "{0:#,##0.00}")})
        Me.combinedannual.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.combinedannual.KeepTogether = True
        Me.combinedannual.LocationFloat = New DevExpress.Utils.PointFloat(650.0!, 0.0!)
        Me.combinedannual.Name = "combinedannual"
        Me.combinedannual.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.combinedannual.SizeF = New System.Drawing.SizeF(130.0!, 16.0!)
        Me.combinedannual.Text = "combinedannual"
        Me.combinedannual.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'c2annual
        '
        Me.c2annual.CanGrow = False
        Me.c2annual.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.client_2_annual_premium", "{0:#,##0.00}")})
        Me.c2annual.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c2annual.KeepTogether = True
        Me.c2annual.LocationFloat = New DevExpress.Utils.PointFloat(500.0!, 0.0!)
        Me.c2annual.Name = "c2annual"
        Me.c2annual.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.c2annual.SizeF = New System.Drawing.SizeF(142.0!, 16.0!)
        Me.c2annual.Text = "c2annual"
        Me.c2annual.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'c1annual
        '
        Me.c1annual.CanGrow = False
        Me.c1annual.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.client_1_annual_premium", "{0:#,##0.00}")})
        Me.c1annual.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c1annual.KeepTogether = True
        Me.c1annual.LocationFloat = New DevExpress.Utils.PointFloat(333.0!, 0.0!)
        Me.c1annual.Name = "c1annual"
        Me.c1annual.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.c1annual.SizeF = New System.Drawing.SizeF(142.0!, 16.0!)
        Me.c1annual.Text = "c1annual"
        Me.c1annual.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'hdrAnnual
        '
        Me.hdrAnnual.CanGrow = False
        Me.hdrAnnual.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.header_annual_premium")})
        Me.hdrAnnual.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hdrAnnual.KeepTogether = True
        Me.hdrAnnual.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.hdrAnnual.Name = "hdrAnnual"
        Me.hdrAnnual.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.hdrAnnual.SizeF = New System.Drawing.SizeF(325.0!, 16.0!)
        Me.hdrAnnual.Text = "hdrAnnual"
        Me.hdrAnnual.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'bandCollect
        '
        Me.bandCollect.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.combinedcollect, Me.c2collect, Me.c1collect, Me.hdrCollect})
        Me.bandCollect.HeightF = 16.0!
        Me.bandCollect.Level = 14
        Me.bandCollect.Name = "bandCollect"
        Me.bandCollect.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.bandCollect.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'combinedcollect
        '
        Me.combinedcollect.CanGrow = False
        Me.combinedcollect.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.combined_amount_to_collect", "{0:#,##0.00}")})
        Me.combinedcollect.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.combinedcollect.KeepTogether = True
        Me.combinedcollect.LocationFloat = New DevExpress.Utils.PointFloat(650.0!, 0.0!)
        Me.combinedcollect.Name = "combinedcollect"
        Me.combinedcollect.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.combinedcollect.SizeF = New System.Drawing.SizeF(130.0!, 16.0!)
        Me.combinedcollect.Text = "combinedcollect"
        Me.combinedcollect.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'c2collect
        '
        Me.c2collect.CanGrow = False
        Me.c2collect.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.client_2_amount_to_collect", "{0:#,##0.00}")})
        Me.c2collect.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c2collect.KeepTogether = True
        Me.c2collect.LocationFloat = New DevExpress.Utils.PointFloat(500.0!, 0.0!)
        Me.c2collect.Name = "c2collect"
        Me.c2collect.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.c2collect.SizeF = New System.Drawing.SizeF(142.0!, 16.0!)
        Me.c2collect.Text = "c2collect"
        Me.c2collect.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'c1collect
        '
        Me.c1collect.CanGrow = False
        Me.c1collect.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.client_1_amount_to_collect", "{0:#,##0.00}")})
        Me.c1collect.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c1collect.KeepTogether = True
        Me.c1collect.LocationFloat = New DevExpress.Utils.PointFloat(333.0!, 0.0!)
        Me.c1collect.Name = "c1collect"
        Me.c1collect.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.c1collect.SizeF = New System.Drawing.SizeF(142.0!, 16.0!)
        Me.c1collect.Text = "c1collect"
        Me.c1collect.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'hdrCollect
        '
        Me.hdrCollect.CanGrow = False
        Me.hdrCollect.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.header_amount_to_collect")})
        Me.hdrCollect.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hdrCollect.KeepTogether = True
        Me.hdrCollect.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.hdrCollect.Name = "hdrCollect"
        Me.hdrCollect.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.hdrCollect.SizeF = New System.Drawing.SizeF(325.0!, 16.0!)
        Me.hdrCollect.Text = "hdrCollect"
        Me.hdrCollect.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'bandModalPremium
        '
        Me.bandModalPremium.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.combinedmodal, Me.c2modal, Me.c1modal, Me.hdrModal})
        Me.bandModalPremium.HeightF = 16.0!
        Me.bandModalPremium.Level = 17
        Me.bandModalPremium.Name = "bandModalPremium"
        Me.bandModalPremium.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.bandModalPremium.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'combinedmodal
        '
        Me.combinedmodal.CanGrow = False
        Me.combinedmodal.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.combined_modal_premium", "{0:#,##0.00}")})
        Me.combinedmodal.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.combinedmodal.KeepTogether = True
        Me.combinedmodal.LocationFloat = New DevExpress.Utils.PointFloat(650.0!, 0.0!)
        Me.combinedmodal.Name = "combinedmodal"
        Me.combinedmodal.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.combinedmodal.SizeF = New System.Drawing.SizeF(130.0!, 16.0!)
        Me.combinedmodal.Text = "combinedmodal"
        Me.combinedmodal.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'c2modal
        '
        Me.c2modal.CanGrow = False
        Me.c2modal.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.client_2_modal_premium", "{0:#,##0.00}")})
        Me.c2modal.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c2modal.KeepTogether = True
        Me.c2modal.LocationFloat = New DevExpress.Utils.PointFloat(500.0!, 0.0!)
        Me.c2modal.Name = "c2modal"
        Me.c2modal.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.c2modal.SizeF = New System.Drawing.SizeF(142.0!, 16.0!)
        Me.c2modal.Text = "c2modal"
        Me.c2modal.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'c1modal
        '
        Me.c1modal.CanGrow = False
        Me.c1modal.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.client_1_modal_premium", "{0:#,##0.00}")})
        Me.c1modal.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c1modal.KeepTogether = True
        Me.c1modal.LocationFloat = New DevExpress.Utils.PointFloat(333.0!, 0.0!)
        Me.c1modal.Name = "c1modal"
        Me.c1modal.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.c1modal.SizeF = New System.Drawing.SizeF(142.0!, 16.0!)
        Me.c1modal.Text = "c1modal"
        Me.c1modal.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'hdrModal
        '
        Me.hdrModal.CanGrow = False
        Me.hdrModal.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.header_modal_premium")})
        Me.hdrModal.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hdrModal.KeepTogether = True
        Me.hdrModal.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.hdrModal.Name = "hdrModal"
        Me.hdrModal.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.hdrModal.SizeF = New System.Drawing.SizeF(325.0!, 16.0!)
        Me.hdrModal.Text = "hdrModal"
        Me.hdrModal.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'bandRateDiscount
        '
        Me.bandRateDiscount.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.combinedratediscount, Me.c2ratediscount, Me.c1ratediscount, Me.hdrRateDiscount})
        Me.bandRateDiscount.HeightF = 16.0!
        Me.bandRateDiscount.Level = 21
        Me.bandRateDiscount.Name = "bandRateDiscount"
        Me.bandRateDiscount.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.bandRateDiscount.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'combinedratediscount
        '
        Me.combinedratediscount.CanGrow = False
        Me.combinedratediscount.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.combined_rate_discount", "{0:#,##0.00}")})
        Me.combinedratediscount.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.combinedratediscount.KeepTogether = True
        Me.combinedratediscount.LocationFloat = New DevExpress.Utils.PointFloat(650.0!, 0.0!)
        Me.combinedratediscount.Name = "combinedratediscount"
        Me.combinedratediscount.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.combinedratediscount.SizeF = New System.Drawing.SizeF(130.0!, 16.0!)
        Me.combinedratediscount.Text = "combinedratediscount"
        Me.combinedratediscount.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'c2ratediscount
        '
        Me.c2ratediscount.CanGrow = False
        Me.c2ratediscount.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.client_2_rate_discount", "{0:#,##0.00}")})
        Me.c2ratediscount.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c2ratediscount.KeepTogether = True
        Me.c2ratediscount.LocationFloat = New DevExpress.Utils.PointFloat(500.0!, 0.0!)
        Me.c2ratediscount.Name = "c2ratediscount"
        Me.c2ratediscount.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.c2ratediscount.SizeF = New System.Drawing.SizeF(142.0!, 16.0!)
        Me.c2ratediscount.Text = "c2ratediscount"
        Me.c2ratediscount.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'c1ratediscount
        '
        Me.c1ratediscount.CanGrow = False
        Me.c1ratediscount.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.client_1_rate_discount", "{0:#,##0.00}")})
        Me.c1ratediscount.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c1ratediscount.KeepTogether = True
        Me.c1ratediscount.LocationFloat = New DevExpress.Utils.PointFloat(333.0!, 0.0!)
        Me.c1ratediscount.Name = "c1ratediscount"
        Me.c1ratediscount.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.c1ratediscount.SizeF = New System.Drawing.SizeF(142.0!, 16.0!)
        Me.c1ratediscount.Text = "c1ratediscount"
        Me.c1ratediscount.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'hdrRateDiscount
        '
        Me.hdrRateDiscount.CanGrow = False
        Me.hdrRateDiscount.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.header_rate_discount")})
        Me.hdrRateDiscount.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hdrRateDiscount.KeepTogether = True
        Me.hdrRateDiscount.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.hdrRateDiscount.Name = "hdrRateDiscount"
        Me.hdrRateDiscount.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.hdrRateDiscount.SizeF = New System.Drawing.SizeF(325.0!, 16.0!)
        Me.hdrRateDiscount.Text = "Preferred Rate Discount"
        Me.hdrRateDiscount.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'bandHouseholdDiscount
        '
        Me.bandHouseholdDiscount.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.combinedhouseholddiscount, Me.c2householddiscount, Me.c1householddiscount, Me.hdrMarriedDiscount})
        Me.bandHouseholdDiscount.HeightF = 16.0!
        Me.bandHouseholdDiscount.Level = 22
        Me.bandHouseholdDiscount.Name = "bandHouseholdDiscount"
        Me.bandHouseholdDiscount.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.bandHouseholdDiscount.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'combinedhouseholddiscount
        '
        Me.combinedhouseholddiscount.CanGrow = False
        Me.combinedhouseholddiscount.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.combined_marriage_household_discount", "{0:#,##0.00}")})
        Me.combinedhouseholddiscount.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.combinedhouseholddiscount.KeepTogether = True
        Me.combinedhouseholddiscount.LocationFloat = New DevExpress.Utils.PointFloat(650.0!, 0.0!)
        Me.combinedhouseholddiscount.Name = "combinedhouseholddiscount"
        Me.combinedhouseholddiscount.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.combinedhouseholddiscount.SizeF = New System.Drawing.SizeF(130.0!, 16.0!)
        Me.combinedhouseholddiscount.Text = "combinedhouseholddiscount"
        Me.combinedhouseholddiscount.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'c2householddiscount
        '
        Me.c2householddiscount.CanGrow = False
        Me.c2householddiscount.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.client_2_marriage_household_discount", "{0:#,##0.00}")})
        Me.c2householddiscount.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c2householddiscount.KeepTogether = True
        Me.c2householddiscount.LocationFloat = New DevExpress.Utils.PointFloat(500.0!, 0.0!)
        Me.c2householddiscount.Name = "c2householddiscount"
        Me.c2householddiscount.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.c2householddiscount.SizeF = New System.Drawing.SizeF(142.0!, 16.0!)
        Me.c2householddiscount.Text = "c2householddiscount"
        Me.c2householddiscount.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'c1householddiscount
        '
        Me.c1householddiscount.CanGrow = False
        Me.c1householddiscount.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.client_1_marriage_household_discount", "{0:#,##0.00}")})
        Me.c1householddiscount.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c1householddiscount.KeepTogether = True
        Me.c1householddiscount.LocationFloat = New DevExpress.Utils.PointFloat(333.0!, 0.0!)
        Me.c1householddiscount.Name = "c1householddiscount"
        Me.c1householddiscount.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.c1householddiscount.SizeF = New System.Drawing.SizeF(142.0!, 16.0!)
        Me.c1householddiscount.Text = "c1householddiscount"
        Me.c1householddiscount.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'hdrMarriedDiscount
        '
        Me.hdrMarriedDiscount.CanGrow = False
        Me.hdrMarriedDiscount.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.header_marriage_household_discount")})
        Me.hdrMarriedDiscount.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hdrMarriedDiscount.KeepTogether = True
        Me.hdrMarriedDiscount.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.hdrMarriedDiscount.Name = "hdrMarriedDiscount"
    End Sub

End Class
