Partial Class report_quote
    Inherits DevExpress.XtraReports.UI.XtraReport

    'NOTE: The following procedure is required by the Designer
    'It can be modified using the Designer.  
    'Do not modify it using the code editor.
    Private Sub InitializeComponentPart2()
        '
        'hdrSpouseShared
        '
        Me.hdrSpouseShared.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.header_spouse_shared")})
        Me.hdrSpouseShared.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hdrSpouseShared.KeepTogether = True
        Me.hdrSpouseShared.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.hdrSpouseShared.Name = "hdrSpouseShared"
        Me.hdrSpouseShared.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.hdrSpouseShared.SizeF = New System.Drawing.SizeF(310.0!, 16.0!)
        Me.hdrSpouseShared.Text = "hdrSpouseShared"
        Me.hdrSpouseShared.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'bandOptionalWaiverOfElimination
        '
        Me.bandOptionalWaiverOfElimination.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.c2WaiverOfElim, Me.c1WaiverOfElim, Me.hdrWaiverOfElim})
        Me.bandOptionalWaiverOfElimination.HeightF = 16.0!
        Me.bandOptionalWaiverOfElimination.Level = 46
        Me.bandOptionalWaiverOfElimination.Name = "bandOptionalWaiverOfElimination"
        Me.bandOptionalWaiverOfElimination.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.bandOptionalWaiverOfElimination.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'c2WaiverOfElim
        '
        Me.c2WaiverOfElim.CanGrow = False
        Me.c2WaiverOfElim.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.client_2_waiver_of_elimination")})
        Me.c2WaiverOfElim.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c2WaiverOfElim.KeepTogether = True
        Me.c2WaiverOfElim.LocationFloat = New DevExpress.Utils.PointFloat(552.0!, 0.0!)
        Me.c2WaiverOfElim.Name = "c2WaiverOfElim"
        Me.c2WaiverOfElim.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.c2WaiverOfElim.SizeF = New System.Drawing.SizeF(228.0!, 16.0!)
        Me.c2WaiverOfElim.Text = "c2WaiverOfElim"
        Me.c2WaiverOfElim.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'c1WaiverOfElim
        '
        Me.c1WaiverOfElim.CanGrow = False
        Me.c1WaiverOfElim.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.client_1_waiver_of_elimination")})
        Me.c1WaiverOfElim.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c1WaiverOfElim.KeepTogether = True
        Me.c1WaiverOfElim.LocationFloat = New DevExpress.Utils.PointFloat(317.0!, 0.0!)
        Me.c1WaiverOfElim.Name = "c1WaiverOfElim"
        Me.c1WaiverOfElim.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.c1WaiverOfElim.SizeF = New System.Drawing.SizeF(228.0!, 16.0!)
        Me.c1WaiverOfElim.Text = "c1WaiverOfElim"
        Me.c1WaiverOfElim.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'hdrWaiverOfElim
        '
        Me.hdrWaiverOfElim.CanGrow = False
        Me.hdrWaiverOfElim.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.header_waiver_of_elimination")})
        Me.hdrWaiverOfElim.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hdrWaiverOfElim.KeepTogether = True
        Me.hdrWaiverOfElim.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.hdrWaiverOfElim.Name = "hdrWaiverOfElim"
        Me.hdrWaiverOfElim.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.hdrWaiverOfElim.SizeF = New System.Drawing.SizeF(310.0!, 16.0!)
        Me.hdrWaiverOfElim.Text = "hdrWaiverOfElim"
        Me.hdrWaiverOfElim.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'bandOptionalFeaturesHeader
        '
        Me.bandOptionalFeaturesHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.mainhdrOptional})
        Me.bandOptionalFeaturesHeader.HeightF = 19.0!
        Me.bandOptionalFeaturesHeader.Level = 48
        Me.bandOptionalFeaturesHeader.Name = "bandOptionalFeaturesHeader"
        Me.bandOptionalFeaturesHeader.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.bandOptionalFeaturesHeader.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'mainhdrOptional
        '
        Me.mainhdrOptional.BackColor = System.Drawing.Color.Black
        Me.mainhdrOptional.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.mainhdrOptional.CanGrow = False
        Me.mainhdrOptional.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.mainheader_optional_features")})
        Me.mainhdrOptional.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.mainhdrOptional.ForeColor = System.Drawing.Color.White
        Me.mainhdrOptional.KeepTogether = True
        Me.mainhdrOptional.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.mainhdrOptional.Name = "mainhdrOptional"
        Me.mainhdrOptional.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.mainhdrOptional.SizeF = New System.Drawing.SizeF(780.0!, 19.0!)
        Me.mainhdrOptional.Text = "mainhdrOptional"
        Me.mainhdrOptional.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'bandInflationProtection
        '
        Me.bandInflationProtection.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.c2Inflation, Me.c1Inflation, Me.hdrInflation})
        Me.bandInflationProtection.HeightF = 16.0!
        Me.bandInflationProtection.Level = 49
        Me.bandInflationProtection.Name = "bandInflationProtection"
        Me.bandInflationProtection.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.bandInflationProtection.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'c2Inflation
        '
        Me.c2Inflation.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.client_2_inflation_protection")})
        Me.c2Inflation.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c2Inflation.KeepTogether = True
        Me.c2Inflation.LocationFloat = New DevExpress.Utils.PointFloat(552.0!, 0.0!)
        Me.c2Inflation.Multiline = True
        Me.c2Inflation.Name = "c2Inflation"
        Me.c2Inflation.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.c2Inflation.SizeF = New System.Drawing.SizeF(228.0!, 16.0!)
        Me.c2Inflation.Text = "c2Inflation"
        Me.c2Inflation.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'c1Inflation
        '
        Me.c1Inflation.BackColor = System.Drawing.Color.Transparent
        Me.c1Inflation.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.client_1_inflation_protection")})
        Me.c1Inflation.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c1Inflation.KeepTogether = True
        Me.c1Inflation.LocationFloat = New DevExpress.Utils.PointFloat(317.0!, 0.0!)
        Me.c1Inflation.Multiline = True
        Me.c1Inflation.Name = "c1Inflation"
        Me.c1Inflation.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.c1Inflation.SizeF = New System.Drawing.SizeF(228.0!, 16.0!)
        Me.c1Inflation.Text = "c1Inflation"
        Me.c1Inflation.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'hdrInflation
        '
        Me.hdrInflation.CanGrow = False
        Me.hdrInflation.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.header_inflation_protection")})
        Me.hdrInflation.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hdrInflation.KeepTogether = True
        Me.hdrInflation.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.hdrInflation.Name = "hdrInflation"
        Me.hdrInflation.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.hdrInflation.SizeF = New System.Drawing.SizeF(310.0!, 16.0!)
        Me.hdrInflation.Text = "hdrInflation"
        Me.hdrInflation.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'bandInflationProtectionHeader
        '
        Me.bandInflationProtectionHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.mainhdrInflation})
        Me.bandInflationProtectionHeader.HeightF = 19.0!
        Me.bandInflationProtectionHeader.Level = 50
        Me.bandInflationProtectionHeader.Name = "bandInflationProtectionHeader"
        Me.bandInflationProtectionHeader.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.bandInflationProtectionHeader.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'mainhdrInflation
        '
        Me.mainhdrInflation.BackColor = System.Drawing.Color.Black
        Me.mainhdrInflation.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.mainhdrInflation.CanGrow = False
        Me.mainhdrInflation.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.mainheader_inflation_protection")})
        Me.mainhdrInflation.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.mainhdrInflation.ForeColor = System.Drawing.Color.White
        Me.mainhdrInflation.KeepTogether = True
        Me.mainhdrInflation.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.mainhdrInflation.Name = "mainhdrInflation"
        Me.mainhdrInflation.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.mainhdrInflation.SizeF = New System.Drawing.SizeF(780.0!, 19.0!)
        Me.mainhdrInflation.Text = "mainhdrInflation"
        Me.mainhdrInflation.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'bandBasicHHC
        '
        Me.bandBasicHHC.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.c2BasicMdb, Me.c1BasicMdb, Me.hdrBasicMdb})
        Me.bandBasicHHC.HeightF = 16.0!
        Me.bandBasicHHC.Level = 55
        Me.bandBasicHHC.Name = "bandBasicHHC"
        Me.bandBasicHHC.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.bandBasicHHC.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'c2BasicMdb
        '
        Me.c2BasicMdb.CanGrow = False
        Me.c2BasicMdb.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.client_2_basic_services")})
        Me.c2BasicMdb.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c2BasicMdb.KeepTogether = True
        Me.c2BasicMdb.LocationFloat = New DevExpress.Utils.PointFloat(552.0!, 0.0!)
        Me.c2BasicMdb.Name = "c2BasicMdb"
        Me.c2BasicMdb.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.c2BasicMdb.SizeF = New System.Drawing.SizeF(228.0!, 16.0!)
        Me.c2BasicMdb.Text = "c2Basic"
        Me.c2BasicMdb.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'c1BasicMdb
        '
        Me.c1BasicMdb.BackColor = System.Drawing.Color.Transparent
        Me.c1BasicMdb.CanGrow = False
        Me.c1BasicMdb.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.client_1_basic_services")})
        Me.c1BasicMdb.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c1BasicMdb.KeepTogether = True
        Me.c1BasicMdb.LocationFloat = New DevExpress.Utils.PointFloat(317.0!, 0.0!)
        Me.c1BasicMdb.Name = "c1BasicMdb"
        Me.c1BasicMdb.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.c1BasicMdb.SizeF = New System.Drawing.SizeF(228.0!, 16.0!)
        Me.c1BasicMdb.Text = "c1Basic"
        Me.c1BasicMdb.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'hdrBasicMdb
        '
        Me.hdrBasicMdb.CanGrow = False
        Me.hdrBasicMdb.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.header_basic_services")})
        Me.hdrBasicMdb.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hdrBasicMdb.KeepTogether = True
        Me.hdrBasicMdb.LocationFloat = New DevExpress.Utils.PointFloat(20.0!, 0.0!)
        Me.hdrBasicMdb.Name = "hdrBasicMdb"
        Me.hdrBasicMdb.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.hdrBasicMdb.SizeF = New System.Drawing.SizeF(272.0!, 16.0!)
        Me.hdrBasicMdb.Text = "hdrBasic"
        Me.hdrBasicMdb.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'bandProfessionalHHC
        '
        Me.bandProfessionalHHC.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.c2ProfMdb, Me.c1ProfMdb, Me.hdrProfMdb})
        Me.bandProfessionalHHC.HeightF = 16.0!
        Me.bandProfessionalHHC.Level = 54
        Me.bandProfessionalHHC.Name = "bandProfessionalHHC"
        Me.bandProfessionalHHC.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.bandProfessionalHHC.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'c2ProfMdb
        '
        Me.c2ProfMdb.CanGrow = False
        Me.c2ProfMdb.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.client_2_professional_services")})
        Me.c2ProfMdb.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c2ProfMdb.KeepTogether = True
        Me.c2ProfMdb.LocationFloat = New DevExpress.Utils.PointFloat(552.0!, 0.0!)
        Me.c2ProfMdb.Name = "c2ProfMdb"
        Me.c2ProfMdb.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.c2ProfMdb.SizeF = New System.Drawing.SizeF(228.0!, 16.0!)
        Me.c2ProfMdb.Text = "c2Prof"
        Me.c2ProfMdb.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'c1ProfMdb
        '
        Me.c1ProfMdb.BackColor = System.Drawing.Color.Transparent
        Me.c1ProfMdb.CanGrow = False
        Me.c1ProfMdb.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.client_1_professional_services")})
        Me.c1ProfMdb.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c1ProfMdb.KeepTogether = True
        Me.c1ProfMdb.LocationFloat = New DevExpress.Utils.PointFloat(317.0!, 0.0!)
        Me.c1ProfMdb.Name = "c1ProfMdb"
        Me.c1ProfMdb.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.c1ProfMdb.SizeF = New System.Drawing.SizeF(228.0!, 16.0!)
        Me.c1ProfMdb.Text = "c1Prof"
        Me.c1ProfMdb.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'hdrProfMdb
        '
        Me.hdrProfMdb.CanGrow = False
        Me.hdrProfMdb.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.header_professional_services")})
        Me.hdrProfMdb.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hdrProfMdb.KeepTogether = True
        Me.hdrProfMdb.LocationFloat = New DevExpress.Utils.PointFloat(20.0!, 0.0!)
        Me.hdrProfMdb.Name = "hdrProfMdb"
        Me.hdrProfMdb.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.hdrProfMdb.SizeF = New System.Drawing.SizeF(272.0!, 16.0!)
        Me.hdrProfMdb.Text = "hdrProf"
        Me.hdrProfMdb.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'bandAssistedLiving
        '
        Me.bandAssistedLiving.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.c2AlfMdb, Me.c1AlfMdb, Me.hdrAlfMdb})
        Me.bandAssistedLiving.HeightF = 16.0!
        Me.bandAssistedLiving.Level = 56
        Me.bandAssistedLiving.Name = "bandAssistedLiving"
        Me.bandAssistedLiving.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.bandAssistedLiving.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'c2AlfMdb
        '
        Me.c2AlfMdb.CanGrow = False
        Me.c2AlfMdb.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.client_2_assisted_living")})
        Me.c2AlfMdb.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c2AlfMdb.KeepTogether = True
        Me.c2AlfMdb.LocationFloat = New DevExpress.Utils.PointFloat(552.0!, 0.0!)
        Me.c2AlfMdb.Name = "c2AlfMdb"
        Me.c2AlfMdb.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.c2AlfMdb.SizeF = New System.Drawing.SizeF(228.0!, 16.0!)
        Me.c2AlfMdb.Text = "c2Alf"
        Me.c2AlfMdb.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'c1AlfMdb
        '
        Me.c1AlfMdb.BackColor = System.Drawing.Color.Transparent
        Me.c1AlfMdb.CanGrow = False
        Me.c1AlfMdb.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.client_1_assisted_living")})
        Me.c1AlfMdb.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c1AlfMdb.KeepTogether = True
        Me.c1AlfMdb.LocationFloat = New DevExpress.Utils.PointFloat(317.0!, 0.0!)
        Me.c1AlfMdb.Name = "c1AlfMdb"
        Me.c1AlfMdb.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.c1AlfMdb.SizeF = New System.Drawing.SizeF(228.0!, 16.0!)
        Me.c1AlfMdb.Text = "c1Alf"
        Me.c1AlfMdb.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'hdrAlfMdb
        '
        Me.hdrAlfMdb.CanGrow = False
        Me.hdrAlfMdb.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.header_assisted_living")})
        Me.hdrAlfMdb.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hdrAlfMdb.KeepTogether = True
        Me.hdrAlfMdb.LocationFloat = New DevExpress.Utils.PointFloat(20.0!, 0.0!)
        Me.hdrAlfMdb.Name = "hdrAlfMdb"
        Me.hdrAlfMdb.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.hdrAlfMdb.SizeF = New System.Drawing.SizeF(272.0!, 16.0!)
        Me.hdrAlfMdb.Text = "hdrAlf"
        Me.hdrAlfMdb.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'bandNursingHome
        '
        Me.bandNursingHome.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.c2NhMdb, Me.c1NhMdb, Me.hdrNhAlf})
        Me.bandNursingHome.HeightF = 16.0!
        Me.bandNursingHome.Level = 57
        Me.bandNursingHome.Name = "bandNursingHome"
        Me.bandNursingHome.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.bandNursingHome.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'c2NhMdb
        '
        Me.c2NhMdb.CanGrow = False
        Me.c2NhMdb.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.client_2_nursing_home")})
        Me.c2NhMdb.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c2NhMdb.KeepTogether = True
        Me.c2NhMdb.LocationFloat = New DevExpress.Utils.PointFloat(552.0!, 0.0!)
        Me.c2NhMdb.Name = "c2NhMdb"
        Me.c2NhMdb.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.c2NhMdb.SizeF = New System.Drawing.SizeF(228.0!, 16.0!)
        Me.c2NhMdb.Text = "c2Nh"
        Me.c2NhMdb.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'c1NhMdb
        '
        Me.c1NhMdb.BackColor = System.Drawing.Color.Transparent
        Me.c1NhMdb.CanGrow = False
        Me.c1NhMdb.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.client_1_nursing_home")})
        Me.c1NhMdb.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c1NhMdb.KeepTogether = True
        Me.c1NhMdb.LocationFloat = New DevExpress.Utils.PointFloat(317.0!, 0.0!)
        Me.c1NhMdb.Name = "c1NhMdb"
        Me.c1NhMdb.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.c1NhMdb.SizeF = New System.Drawing.SizeF(228.0!, 16.0!)
        Me.c1NhMdb.Text = "c1Nh"
        Me.c1NhMdb.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'hdrNhAlf
        '
        Me.hdrNhAlf.CanGrow = False
        Me.hdrNhAlf.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.header_nursing_home")})
        Me.hdrNhAlf.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hdrNhAlf.KeepTogether = True
        Me.hdrNhAlf.LocationFloat = New DevExpress.Utils.PointFloat(20.0!, 0.0!)
        Me.hdrNhAlf.Name = "hdrNhAlf"
        Me.hdrNhAlf.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.hdrNhAlf.SizeF = New System.Drawing.SizeF(272.0!, 16.0!)
        Me.hdrNhAlf.Text = "hdrNh"
        Me.hdrNhAlf.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'bandBenefitMultiplier
        '
        Me.bandBenefitMultiplier.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.c2Multiplier, Me.c1Multiplier, Me.hdrMultiplier})
        Me.bandBenefitMultiplier.HeightF = 16.0!
        Me.bandBenefitMultiplier.Level = 52
        Me.bandBenefitMultiplier.Name = "bandBenefitMultiplier"
        Me.bandBenefitMultiplier.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.bandBenefitMultiplier.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'c2Multiplier
        '
        Me.c2Multiplier.CanGrow = False
        Me.c2Multiplier.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.client_2_benefit_duration")})
        Me.c2Multiplier.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c2Multiplier.KeepTogether = True
        Me.c2Multiplier.LocationFloat = New DevExpress.Utils.PointFloat(552.0!, 0.0!)
        Me.c2Multiplier.Name = "c2Multiplier"
        Me.c2Multiplier.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.c2Multiplier.SizeF = New System.Drawing.SizeF(228.0!, 16.0!)
        Me.c2Multiplier.Text = "c2duratoin"
        Me.c2Multiplier.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'c1Multiplier
        '
        Me.c1Multiplier.BackColor = System.Drawing.Color.Transparent
        Me.c1Multiplier.CanGrow = False
        Me.c1Multiplier.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.client_1_benefit_duration")})
        Me.c1Multiplier.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c1Multiplier.KeepTogether = True
        Me.c1Multiplier.LocationFloat = New DevExpress.Utils.PointFloat(317.0!, 0.0!)
        Me.c1Multiplier.Name = "c1Multiplier"
        Me.c1Multiplier.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.c1Multiplier.SizeF = New System.Drawing.SizeF(228.0!, 16.0!)
        Me.c1Multiplier.Text = "c1duration"
        Me.c1Multiplier.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'hdrMultiplier
        '
        Me.hdrMultiplier.CanGrow = False
        Me.hdrMultiplier.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.header_benefit_duration")})
        Me.hdrMultiplier.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hdrMultiplier.KeepTogether = True
        Me.hdrMultiplier.LocationFloat = New DevExpress.Utils.PointFloat(20.0!, 0.0!)
        Me.hdrMultiplier.Name = "hdrMultiplier"
        Me.hdrMultiplier.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.hdrMultiplier.SizeF = New System.Drawing.SizeF(293.0!, 16.0!)
        Me.hdrMultiplier.Text = "hdrDuration"
        Me.hdrMultiplier.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'bandMaximumLifetime
        '
        Me.bandMaximumLifetime.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.c1MaxLifetime, Me.c2MaxLifetime, Me.hdrMaxLifetime})
        Me.bandMaximumLifetime.HeightF = 16.0!
        Me.bandMaximumLifetime.Level = 62
        Me.bandMaximumLifetime.Name = "bandMaximumLifetime"
        Me.bandMaximumLifetime.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.bandMaximumLifetime.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'c1MaxLifetime
        '
        Me.c1MaxLifetime.CanGrow = False
        Me.c1MaxLifetime.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.client_1_maximum_lifetime")})
        Me.c1MaxLifetime.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c1MaxLifetime.KeepTogether = True
        Me.c1MaxLifetime.LocationFloat = New DevExpress.Utils.PointFloat(317.0!, 0.0!)
        Me.c1MaxLifetime.Name = "c1MaxLifetime"
        Me.c1MaxLifetime.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.c1MaxLifetime.SizeF = New System.Drawing.SizeF(228.0!, 16.0!)
        Me.c1MaxLifetime.Text = "c1MaxLifetime"
        Me.c1MaxLifetime.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'c2MaxLifetime
        '
        Me.c2MaxLifetime.CanGrow = False
        Me.c2MaxLifetime.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.client_2_maximum_lifetime")})
        Me.c2MaxLifetime.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c2MaxLifetime.KeepTogether = True
        Me.c2MaxLifetime.LocationFloat = New DevExpress.Utils.PointFloat(552.0!, 0.0!)
        Me.c2MaxLifetime.Name = "c2MaxLifetime"
        Me.c2MaxLifetime.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.c2MaxLifetime.SizeF = New System.Drawing.SizeF(228.0!, 16.0!)
        Me.c2MaxLifetime.Text = "c2MaxLifetime"
        Me.c2MaxLifetime.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'hdrMaxLifetime
        '
        Me.hdrMaxLifetime.CanGrow = False
        Me.hdrMaxLifetime.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.header_maximum_lifetime")})
        Me.hdrMaxLifetime.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hdrMaxLifetime.KeepTogether = True
        Me.hdrMaxLifetime.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.hdrMaxLifetime.Name = "hdrMaxLifetime"
        Me.hdrMaxLifetime.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.hdrMaxLifetime.SizeF = New System.Drawing.SizeF(292.0!, 16.0!)
        Me.hdrMaxLifetime.Text = "hdrMaxLifetime"
        Me.hdrMaxLifetime.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'bandRateClassification
        '
        Me.bandRateClassification.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.c2RateClass, Me.c1RateClass, Me.hdrRateClass})
        Me.bandRateClassification.HeightF = 16.0!
        Me.bandRateClassification.Level = 63
        Me.bandRateClassification.Name = "bandRateClassification"
        Me.bandRateClassification.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.bandRateClassification.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'c2RateClass
        '
        Me.c2RateClass.CanGrow = False
        Me.c2RateClass.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.client_2_rate_class")})
        Me.c2RateClass.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c2RateClass.KeepTogether = True
        Me.c2RateClass.LocationFloat = New DevExpress.Utils.PointFloat(552.0!, 0.0!)
        Me.c2RateClass.Name = "c2RateClass"
        Me.c2RateClass.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.c2RateClass.SizeF = New System.Drawing.SizeF(228.0!, 16.0!)
        Me.c2RateClass.Text = "c2RateClass"
        Me.c2RateClass.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'c1RateClass
        '
        Me.c1RateClass.BackColor = System.Drawing.Color.Transparent
        Me.c1RateClass.CanGrow = False
        Me.c1RateClass.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.client_1_rate_class")})
        Me.c1RateClass.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c1RateClass.KeepTogether = True
        Me.c1RateClass.LocationFloat = New DevExpress.Utils.PointFloat(317.0!, 0.0!)
        Me.c1RateClass.Name = "c1RateClass"
        Me.c1RateClass.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.c1RateClass.SizeF = New System.Drawing.SizeF(228.0!, 16.0!)
        Me.c1RateClass.Text = "c1RateClass"
        Me.c1RateClass.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'hdrRateClass
        '
        Me.hdrRateClass.CanGrow = False
        Me.hdrRateClass.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "quotePage.header_rate_class")})
        Me.hdrRateClass.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hdrRateClass.KeepTogether = True
        Me.hdrRateClass.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.hdrRateClass.Name = "hdrRateClass"
        Me.hdrRateClass.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.hdrRateClass.SizeF = New System.Drawing.SizeF(292.0!, 16.0!)
        Me.hdrRateClass.Text = "hdrRateClass"
        Me.hdrRateClass.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'bandPlanDesignHeader
        '
        Me.bandPlanDesignHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.designedFor, Me.hdrDesignedFor, Me.c2nameandage, Me.c1nameandage, Me.mainhdrPlanDesign})

    End Sub

End Class
