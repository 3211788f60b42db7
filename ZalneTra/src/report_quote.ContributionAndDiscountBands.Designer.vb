Partial Class report_quote
    Inherits DevExpress.XtraReports.UI.XtraReport

    Private Sub InitializeComponentPart6()
        '
        'c2CashFirstDuration
        '
        Me.c2CashFirstDuration.Text = "c2CashFirstDuration"
        Me.c2CashFirstDuration.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'c1CashFirstDuration
        '
        Me.c1CashFirstDuration.CanGrow = False
        Me.c1CashFirstDuration.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.client_1_cash_first_duration")})
        Me.c1CashFirstDuration.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c1CashFirstDuration.KeepTogether = True
        Me.c1CashFirstDuration.LocationFloat = New DevExpress.Utils.PointFloat(317.0!, 0.0!)
        Me.c1CashFirstDuration.Name = "c1CashFirstDuration"
        Me.c1CashFirstDuration.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.c1CashFirstDuration.SizeF = New System.Drawing.SizeF(228.0!, 16.0!)
        Me.c1CashFirstDuration.Text = "c1CashFirstDuration"
        Me.c1CashFirstDuration.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel7
        '
        Me.XrLabel7.CanGrow = False
        Me.XrLabel7.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.header_cash_first_duration")})
        Me.XrLabel7.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel7.KeepTogether = True
        Me.XrLabel7.LocationFloat = New DevExpress.Utils.PointFloat(20.0!, 0.0!)
        Me.XrLabel7.Name = "XrLabel7"
        Me.XrLabel7.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel7.SizeF = New System.Drawing.SizeF(272.0!, 16.0!)
        Me.XrLabel7.Text = "hdrCashFirstDuration"
        Me.XrLabel7.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'bandCashFirstElimination
        '
        Me.bandCashFirstElimination.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.c2CashFirstElimination, Me.c1CashFirstElimination, Me.XrLabel4})
        Me.bandCashFirstElimination.HeightF = 16.0!
        Me.bandCashFirstElimination.Level = 60
        Me.bandCashFirstElimination.Name = "bandCashFirstElimination"
        '
        'c2CashFirstElimination
        '
        Me.c2CashFirstElimination.CanGrow = False
        Me.c2CashFirstElimination.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.client_2_cash_first_elimination")})
        Me.c2CashFirstElimination.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c2CashFirstElimination.KeepTogether = True
        Me.c2CashFirstElimination.LocationFloat = New DevExpress.Utils.PointFloat(552.0!, 0.0!)
        Me.c2CashFirstElimination.Name = "c2CashFirstElimination"
        Me.c2CashFirstElimination.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.c2CashFirstElimination.SizeF = New System.Drawing.SizeF(228.0!, 16.0!)
        Me.c2CashFirstElimination.Text = "c2CashFirstElimination"
        Me.c2CashFirstElimination.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'c1CashFirstElimination
        '
        Me.c1CashFirstElimination.CanGrow = False
        Me.c1CashFirstElimination.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.client_1_cash_first_elimination")})
        Me.c1CashFirstElimination.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c1CashFirstElimination.KeepTogether = True
        Me.c1CashFirstElimination.LocationFloat = New DevExpress.Utils.PointFloat(317.0!, 0.0!)
        Me.c1CashFirstElimination.Name = "c1CashFirstElimination"
        Me.c1CashFirstElimination.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.c1CashFirstElimination.SizeF = New System.Drawing.SizeF(228.0!, 16.0!)
        Me.c1CashFirstElimination.Text = "c1CashFirstElimination"
        Me.c1CashFirstElimination.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel4
        '
        Me.XrLabel4.CanGrow = False
        Me.XrLabel4.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.header_cash_first_elimination")})
        Me.XrLabel4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel4.KeepTogether = True
        Me.XrLabel4.LocationFloat = New DevExpress.Utils.PointFloat(20.0!, 0.0!)
        Me.XrLabel4.Name = "XrLabel4"
        Me.XrLabel4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel4.SizeF = New System.Drawing.SizeF(272.0!, 16.0!)
        Me.XrLabel4.Text = "hdrCashFirstElim"
        Me.XrLabel4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'bandReimbursement
        '
        Me.bandReimbursement.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel10})
        Me.bandReimbursement.HeightF = 16.0!
        Me.bandReimbursement.Level = 58
        Me.bandReimbursement.Name = "bandReimbursement"
        '
        'XrLabel10
        '
        Me.XrLabel10.CanGrow = False
        Me.XrLabel10.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.header_reimbursement")})
        Me.XrLabel10.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.XrLabel10.KeepTogether = True
        Me.XrLabel10.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrLabel10.Name = "XrLabel10"
        Me.XrLabel10.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel10.SizeF = New System.Drawing.SizeF(292.0!, 16.0!)
        Me.XrLabel10.StylePriority.UseFont = False
        Me.XrLabel10.Text = "hdrReimbursement"
        Me.XrLabel10.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'bandEmployeeContribution
        '
        Me.bandEmployeeContribution.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel18, Me.XrLabel17, Me.XrLabel16, Me.XrLabel15})
        Me.bandEmployeeContribution.HeightF = 16.0!
        Me.bandEmployeeContribution.Level = 15
        Me.bandEmployeeContribution.Name = "bandEmployeeContribution"
        '
        'XrLabel18
        '
        Me.XrLabel18.CanGrow = False
        Me.XrLabel18.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.header_employee_contribution")})
        Me.XrLabel18.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel18.KeepTogether = True
        Me.XrLabel18.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrLabel18.Name = "XrLabel18"
        Me.XrLabel18.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel18.SizeF = New System.Drawing.SizeF(325.0!, 16.0!)
        Me.XrLabel18.Text = "hdrEmployeeContribution"
        Me.XrLabel18.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel17
        '
        Me.XrLabel17.CanGrow = False
        Me.XrLabel17.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.client_1_employee_contribution", "{0:#,##0.00}")})
        Me.XrLabel17.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel17.KeepTogether = True
        Me.XrLabel17.LocationFloat = New DevExpress.Utils.PointFloat(333.0!, 0.0!)
        Me.XrLabel17.Name = "XrLabel17"
        Me.XrLabel17.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel17.SizeF = New System.Drawing.SizeF(142.0!, 16.0!)
        Me.XrLabel17.StylePriority.UseTextAlignment = False
        Me.XrLabel17.Text = "c1employee"
        Me.XrLabel17.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel16
        '
        Me.XrLabel16.CanGrow = False
        Me.XrLabel16.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.client_2_employee_contribution", "{0:#,##0.00}")})
        Me.XrLabel16.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel16.KeepTogether = True
        Me.XrLabel16.LocationFloat = New DevExpress.Utils.PointFloat(500.0!, 0.0!)
        Me.XrLabel16.Name = "XrLabel16"
        Me.XrLabel16.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel16.SizeF = New System.Drawing.SizeF(142.0!, 16.0!)
        Me.XrLabel16.StylePriority.UseTextAlignment = False
        Me.XrLabel16.Text = "c2employee"
        Me.XrLabel16.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel15
        '
        Me.XrLabel15.CanGrow = False
        Me.XrLabel15.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.combined_employee_contribution", "{0:#,##0.00}")})
        Me.XrLabel15.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel15.KeepTogether = True
        Me.XrLabel15.LocationFloat = New DevExpress.Utils.PointFloat(650.0!, 0.0!)
        Me.XrLabel15.Name = "XrLabel15"
        Me.XrLabel15.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel15.SizeF = New System.Drawing.SizeF(130.0!, 16.0!)
        Me.XrLabel15.StylePriority.UseTextAlignment = False
        Me.XrLabel15.Text = "combEmployee"
        Me.XrLabel15.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'bandEmployerContribution
        '
        Me.bandEmployerContribution.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel14, Me.XrLabel13, Me.XrLabel12, Me.XrLabel11})
        Me.bandEmployerContribution.HeightF = 16.0!
        Me.bandEmployerContribution.Level = 16
        Me.bandEmployerContribution.Name = "bandEmployerContribution"
        '
        'XrLabel14
        '
        Me.XrLabel14.CanGrow = False
        Me.XrLabel14.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.header_employer_contribution")})
        Me.XrLabel14.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel14.KeepTogether = True
        Me.XrLabel14.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrLabel14.Name = "XrLabel14"
        Me.XrLabel14.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel14.SizeF = New System.Drawing.SizeF(325.0!, 16.0!)
        Me.XrLabel14.Text = "hdrEmployerContribution"
        Me.XrLabel14.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel13
        '
        Me.XrLabel13.CanGrow = False
        Me.XrLabel13.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.client_1_employer_contribution", "{0:#,##0.00}")})
        Me.XrLabel13.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel13.KeepTogether = True
        Me.XrLabel13.LocationFloat = New DevExpress.Utils.PointFloat(333.0!, 0.0!)
        Me.XrLabel13.Name = "XrLabel13"
        Me.XrLabel13.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel13.SizeF = New System.Drawing.SizeF(142.0!, 16.0!)
        Me.XrLabel13.StylePriority.UseTextAlignment = False
        Me.XrLabel13.Text = "c1employer"
        Me.XrLabel13.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel12
        '
        Me.XrLabel12.CanGrow = False
        Me.XrLabel12.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.client_2_employer_contribution", "{0:#,##0.00}")})
        Me.XrLabel12.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel12.KeepTogether = True
        Me.XrLabel12.LocationFloat = New DevExpress.Utils.PointFloat(500.0!, 0.0!)
        Me.XrLabel12.Name = "XrLabel12"
        Me.XrLabel12.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel12.SizeF = New System.Drawing.SizeF(142.0!, 16.0!)
        Me.XrLabel12.StylePriority.UseTextAlignment = False
        Me.XrLabel12.Text = "c2employer"
        Me.XrLabel12.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel11
        '
        Me.XrLabel11.CanGrow = False
        Me.XrLabel11.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.combined_employer_contribution", "{0:#,##0.00}")})
        Me.XrLabel11.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel11.KeepTogether = True
        Me.XrLabel11.LocationFloat = New DevExpress.Utils.PointFloat(650.0!, 0.0!)
        Me.XrLabel11.Name = "XrLabel11"
        Me.XrLabel11.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel11.SizeF = New System.Drawing.SizeF(130.0!, 16.0!)
        Me.XrLabel11.StylePriority.UseTextAlignment = False
        Me.XrLabel11.Text = "combEmployer"
        Me.XrLabel11.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'bandProducerDiscount
        '
        Me.bandProducerDiscount.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.hdrProducerDiscount, Me.c1producerdiscount, Me.c2producerdiscount, Me.combinedproducerdiscount})
        Me.bandProducerDiscount.HeightF = 16.0!
        Me.bandProducerDiscount.Level = 19
        Me.bandProducerDiscount.Name = "bandProducerDiscount"
        '
        'hdrProducerDiscount
        '
        Me.hdrProducerDiscount.CanGrow = False
        Me.hdrProducerDiscount.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.header_producer_discount")})
        Me.hdrProducerDiscount.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hdrProducerDiscount.KeepTogether = True
        Me.hdrProducerDiscount.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.hdrProducerDiscount.Name = "hdrProducerDiscount"
        Me.hdrProducerDiscount.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.hdrProducerDiscount.SizeF = New System.Drawing.SizeF(325.0!, 16.0!)
        Me.hdrProducerDiscount.Text = "hdrProducerDiscount"
        Me.hdrProducerDiscount.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'c1producerdiscount
        '
        Me.c1producerdiscount.CanGrow = False
        Me.c1producerdiscount.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.client_1_producer_discount", "{0:#,##0.00}")})
        Me.c1producerdiscount.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c1producerdiscount.KeepTogether = True
        Me.c1producerdiscount.LocationFloat = New DevExpress.Utils.PointFloat(333.0!, 0.0!)
        Me.c1producerdiscount.Name = "c1producerdiscount"
        Me.c1producerdiscount.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.c1producerdiscount.SizeF = New System.Drawing.SizeF(142.0!, 16.0!)
        Me.c1producerdiscount.Text = "c1producerdiscount"
        Me.c1producerdiscount.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'c2producerdiscount
        '
        Me.c2producerdiscount.CanGrow = False
        Me.c2producerdiscount.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.client_2_producer_discount", "{0:#,##0.00}")})
        Me.c2producerdiscount.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c2producerdiscount.KeepTogether = True
        Me.c2producerdiscount.LocationFloat = New DevExpress.Utils.PointFloat(500.0!, 0.0!)
        Me.c2producerdiscount.Name = "c2producerdiscount"
        Me.c2producerdiscount.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.c2producerdiscount.SizeF = New System.Drawing.SizeF(142.0!, 16.0!)
        Me.c2producerdiscount.Text = "c2producerdiscount"
        Me.c2producerdiscount.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'combinedproducerdiscount
        '
        Me.combinedproducerdiscount.CanGrow = False
        Me.combinedproducerdiscount.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.combined_producer_discount", "{0:#,##0.00}")})
        Me.combinedproducerdiscount.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.combinedproducerdiscount.KeepTogether = True
        Me.combinedproducerdiscount.LocationFloat = New DevExpress.Utils.PointFloat(650.0!, 0.0!)
        Me.combinedproducerdiscount.Name = "combinedproducerdiscount"
        Me.combinedproducerdiscount.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.combinedproducerdiscount.SizeF = New System.Drawing.SizeF(130.0!, 16.0!)
        Me.combinedproducerdiscount.Text = "combinedproducerdiscount"
        Me.combinedproducerdiscount.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'bandCommonEmployerDiscount
        '
        Me.bandCommonEmployerDiscount.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.hdrMedsupDiscount, Me.c1medsupdiscount, Me.c2medsupdiscount, Me.combinedmedsupdiscount})
        Me.bandCommonEmployerDiscount.HeightF = 16.0!
        Me.bandCommonEmployerDiscount.Level = 18
        Me.bandCommonEmployerDiscount.Name = "bandCommonEmployerDiscount"
        '
        'hdrMedsupDiscount
        '
        Me.hdrMedsupDiscount.CanGrow = False
        Me.hdrMedsupDiscount.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.header_common_employer_discount")})
        Me.hdrMedsupDiscount.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hdrMedsupDiscount.KeepTogether = True
        Me.hdrMedsupDiscount.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.hdrMedsupDiscount.Name = "hdrMedsupDiscount"
        Me.hdrMedsupDiscount.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.hdrMedsupDiscount.SizeF = New System.Drawing.SizeF(325.0!, 16.0!)
        Me.hdrMedsupDiscount.Text = "hdrMedsupDiscount"
        Me.hdrMedsupDiscount.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'c1medsupdiscount
        '
        Me.c1medsupdiscount.CanGrow = False
        Me.c1medsupdiscount.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.client_1_common_employer_discount", "{0:#,##0.00}")})
        Me.c1medsupdiscount.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c1medsupdiscount.KeepTogether = True
        Me.c1medsupdiscount.LocationFloat = New DevExpress.Utils.PointFloat(333.0!, 0.0!)
        Me.c1medsupdiscount.Name = "c1medsupdiscount"
        Me.c1medsupdiscount.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.c1medsupdiscount.SizeF = New System.Drawing.SizeF(142.0!, 16.0!)
        Me.c1medsupdiscount.Text = "c1medsupdiscount"
        Me.c1medsupdiscount.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'c2medsupdiscount
        '
        Me.c2medsupdiscount.CanGrow = False
        Me.c2medsupdiscount.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.client_2_common_employer_discount", "{0:#,##0.00}")})
        Me.c2medsupdiscount.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c2medsupdiscount.KeepTogether = True
        Me.c2medsupdiscount.LocationFloat = New DevExpress.Utils.PointFloat(500.0!, 0.0!)
        Me.c2medsupdiscount.Name = "c2medsupdiscount"
        Me.c2medsupdiscount.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.c2medsupdiscount.SizeF = New System.Drawing.SizeF(142.0!, 16.0!)
        Me.c2medsupdiscount.Text = "c2medsupdiscount"
        Me.c2medsupdiscount.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'combinedmedsupdiscount
        '
        Me.combinedmedsupdiscount.CanGrow = False
        Me.combinedmedsupdiscount.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.combined_common_employer_discount", "{0:#,##0.00}")})
        Me.combinedmedsupdiscount.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.combinedmedsupdiscount.KeepTogether = True
        Me.combinedmedsupdiscount.LocationFloat = New DevExpress.Utils.PointFloat(650.0!, 0.0!)
        Me.combinedmedsupdiscount.Name = "combinedmedsupdiscount"
        Me.combinedmedsupdiscount.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.combinedmedsupdiscount.SizeF = New System.Drawing.SizeF(130.0!, 16.0!)
        Me.combinedmedsupdiscount.Text = "combinedmedsupdiscount"
        Me.combinedmedsupdiscount.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'bandPremiumOptionalInflation
        '
        Me.bandPremiumOptionalInflation.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.combinedinflationpremium, Me.c2inflationpremium, Me.c1inflationpremium, Me.XrLabel21})
        Me.bandPremiumOptionalInflation.HeightF = 16.0!
        Me.bandPremiumOptionalInflation.Level = 33
        Me.bandPremiumOptionalInflation.Name = "bandPremiumOptionalInflation"
        Me.bandPremiumOptionalInflation.Visible = False
        '
        'combinedinflationpremium
        '
        Me.combinedinflationpremium.CanGrow = False
        Me.combinedinflationpremium.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.combined_inflation_protection_premium", "{0:#,##0.00}")})
        Me.combinedinflationpremium.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.combinedinflationpremium.KeepTogether = True
        Me.combinedinflationpremium.LocationFloat = New DevExpress.Utils.PointFloat(650.0!, 0.0!)
        Me.combinedinflationpremium.Name = "combinedinflationpremium"
        Me.combinedinflationpremium.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.combinedinflationpremium.SizeF = New System.Drawing.SizeF(130.0!, 16.0!)
        Me.combinedinflationpremium.Text = "combinedinflationpremium"
        Me.combinedinflationpremium.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'c2inflationpremium
        '
        Me.c2inflationpremium.CanGrow = False
        Me.c2inflationpremium.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.client_2_inflation_protection_premium", "{0:#,##0.00}")})
        Me.c2inflationpremium.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c2inflationpremium.KeepTogether = True
        Me.c2inflationpremium.LocationFloat = New DevExpress.Utils.PointFloat(500.0!, 0.0!)
        Me.c2inflationpremium.Name = "c2inflationpremium"
        Me.c2inflationpremium.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.c2inflationpremium.SizeF = New System.Drawing.SizeF(142.0!, 16.0!)
        Me.c2inflationpremium.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'c1inflationpremium
        '
        Me.c1inflationpremium.CanGrow = False
        Me.c1inflationpremium.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.client_1_inflation_protection_premium", "{0:#,##0.00}")})
        Me.c1inflationpremium.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c1inflationpremium.KeepTogether = True
        Me.c1inflationpremium.LocationFloat = New DevExpress.Utils.PointFloat(333.0!, 0.0!)
        Me.c1inflationpremium.Name = "c1inflationpremium"
        Me.c1inflationpremium.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.c1inflationpremium.SizeF = New System.Drawing.SizeF(142.0!, 16.0!)
        Me.c1inflationpremium.Text = "c1inflationpremium"
        Me.c1inflationpremium.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel21
        '
        Me.XrLabel21.CanGrow = False
        Me.XrLabel21.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.header_inflation_protection")})
        Me.XrLabel21.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel21.KeepTogether = True
        Me.XrLabel21.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrLabel21.Name = "XrLabel21"
        Me.XrLabel21.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel21.SizeF = New System.Drawing.SizeF(325.0!, 16.0!)
        Me.XrLabel21.Text = "XrLabel21"
        Me.XrLabel21.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'bandPremiumOptionalNonforfeiture
        '
        Me.bandPremiumOptionalNonforfeiture.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.combinednonforfeiturepremium, Me.c2nonforfeiturepremium, Me.c1nonforfeiturepremium, Me.XrLabel25})
        Me.bandPremiumOptionalNonforfeiture.HeightF = 16.0!
        Me.bandPremiumOptionalNonforfeiture.Level = 32
        Me.bandPremiumOptionalNonforfeiture.Name = "bandPremiumOptionalNonforfeiture"
        Me.bandPremiumOptionalNonforfeiture.Visible = False
        '
        'combinednonforfeiturepremium
        '
        Me.combinednonforfeiturepremium.CanGrow = False
        Me.combinednonforfeiturepremium.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.combined_nonforfeiture_premium", "{0:#,##0.00}")})
        Me.combinednonforfeiturepremium.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.combinednonforfeiturepremium.KeepTogether = True
        Me.combinednonforfeiturepremium.LocationFloat = New DevExpress.Utils.PointFloat(650.0!, 0.0!)
        Me.combinednonforfeiturepremium.Name = "combinednonforfeiturepremium"
        Me.combinednonforfeiturepremium.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.combinednonforfeiturepremium.SizeF = New System.Drawing.SizeF(130.0!, 16.0!)
        Me.combinednonforfeiturepremium.Text = "combinednonforfeiturepremium"
        Me.combinednonforfeiturepremium.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'c2nonforfeiturepremium
        '
        Me.c2nonforfeiturepremium.CanGrow = False
        Me.c2nonforfeiturepremium.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.client_2_nonforfeiture_premium", "{0:#,##0.00}")})
        Me.c2nonforfeiturepremium.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c2nonforfeiturepremium.KeepTogether = True
        Me.c2nonforfeiturepremium.LocationFloat = New DevExpress.Utils.PointFloat(500.0!, 0.0!)
        Me.c2nonforfeiturepremium.Name = "c2nonforfeiturepremium"
        Me.c2nonforfeiturepremium.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.c2nonforfeiturepremium.SizeF = New System.Drawing.SizeF(142.0!, 16.0!)
        Me.c2nonforfeiturepremium.Text = "c2nonforfeiturepremium"
        Me.c2nonforfeiturepremium.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'c1nonforfeiturepremium
        '
        Me.c1nonforfeiturepremium.CanGrow = False
        Me.c1nonforfeiturepremium.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.client_1_nonforfeiture_premium", "{0:#,##0.00}")})
        Me.c1nonforfeiturepremium.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c1nonforfeiturepremium.KeepTogether = True
        Me.c1nonforfeiturepremium.LocationFloat = New DevExpress.Utils.PointFloat(333.0!, 0.0!)
        Me.c1nonforfeiturepremium.Name = "c1nonforfeiturepremium"
        Me.c1nonforfeiturepremium.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.c1nonforfeiturepremium.SizeF = New System.Drawing.SizeF(142.0!, 16.0!)
        Me.c1nonforfeiturepremium.Text = "c1nonforfeiturepremium"
        Me.c1nonforfeiturepremium.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel25
        '
        Me.XrLabel25.CanGrow = False
        Me.XrLabel25.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.header_nonforfeiture")})
        Me.XrLabel25.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel25.KeepTogether = True
        Me.XrLabel25.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrLabel25.Name = "XrLabel25"
        Me.XrLabel25.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel25.SizeF = New System.Drawing.SizeF(325.0!, 16.0!)
        Me.XrLabel25.Text = "XrLabel25"
        Me.XrLabel25.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'bandPremiumOptionalWaiverOfElimination
        '
        Me.bandPremiumOptionalWaiverOfElimination.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.combinedwaiverpremium, Me.c2waiverpremium, Me.c1waiverpremium, Me.XrLabel29})
        Me.bandPremiumOptionalWaiverOfElimination.HeightF = 16.0!
        Me.bandPremiumOptionalWaiverOfElimination.Level = 31
        Me.bandPremiumOptionalWaiverOfElimination.Name = "bandPremiumOptionalWaiverOfElimination"
        Me.bandPremiumOptionalWaiverOfElimination.Visible = False
        '
        'combinedwaiverpremium
        '
        Me.combinedwaiverpremium.CanGrow = False
        Me.combinedwaiverpremium.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.combined_waiver_of_elimination_premium", "{0:#,##0.00}")})
        Me.combinedwaiverpremium.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.combinedwaiverpremium.KeepTogether = True
        Me.combinedwaiverpremium.LocationFloat = New DevExpress.Utils.PointFloat(650.0!, 0.0!)
        Me.combinedwaiverpremium.Name = "combinedwaiverpremium"
        Me.combinedwaiverpremium.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.combinedwaiverpremium.SizeF = New System.Drawing.SizeF(130.0!, 16.0!)
        Me.combinedwaiverpremium.Text = "combinedwaiverpremium"
        Me.combinedwaiverpremium.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'c2waiverpremium
        '
        Me.c2waiverpremium.CanGrow = False
        Me.c2waiverpremium.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.client_2_waiver_of_elimination_premium", "{0:#,##0.00}")})
        Me.c2waiverpremium.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c2waiverpremium.KeepTogether = True
        Me.c2waiverpremium.LocationFloat = New DevExpress.Utils.PointFloat(500.0!, 0.0!)
        Me.c2waiverpremium.Name = "c2waiverpremium"
        Me.c2waiverpremium.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
    End Sub
End Class
