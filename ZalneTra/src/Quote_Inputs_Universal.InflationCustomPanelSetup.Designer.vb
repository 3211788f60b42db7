Partial Class Quote_Inputs_Universal
    Inherits DevExpress.XtraEditors.XtraUserControl

    Private Sub InitializeComponentPart12()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Quote_Inputs_Universal))
        '
        'DockPanel1_Container
        '
        Me.DockPanel1_Container.Name = "DockPanel1_Container"
        Me.DockPanel1_Container.Size = New System.Drawing.Size(970, 173)
        Me.DockPanel1_Container.TabIndex = 0
        '
        'PanelControl1
        '
        Me.PanelControl1.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PanelControl1.Appearance.BorderColor = System.Drawing.Color.Transparent
        Me.PanelControl1.Appearance.Options.UseBackColor = True
        Me.PanelControl1.Appearance.Options.UseBorderColor = True
        Me.PanelControl1.AutoSize = True
        Me.PanelControl1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.PanelControl1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl1.Controls.Add(Me.InflationGroupPanel)
        Me.PanelControl1.Controls.Add(Me.YearsPopup)
        Me.PanelControl1.Controls.Add(Me.SpouseBenefitsGroupPanel)
        Me.PanelControl1.Controls.Add(Me.CashBenefitGroup)
        Me.PanelControl1.Controls.Add(Me.StateGroupPanel)
        Me.PanelControl1.Controls.Add(Me.ErrorPanel)
        Me.PanelControl1.Controls.Add(Me.HhcGroupPanel)
        Me.PanelControl1.Controls.Add(Me.RateclassGroupPanel)
        Me.PanelControl1.Controls.Add(Me.SexGroupPanel)
        Me.PanelControl1.Controls.Add(Me.MaximumBenefitsGroupPanel)
        Me.PanelControl1.Controls.Add(Me.PartnersGroupPanel)
        Me.PanelControl1.Controls.Add(Me.ClientGroupPanel)
        Me.PanelControl1.Controls.Add(Me.ElimGroupPanel)
        Me.PanelControl1.Controls.Add(Me.DiscountsGroupPanel)
        Me.PanelControl1.Controls.Add(Me.RopGroupPanel)
        Me.PanelControl1.Controls.Add(Me.ModeGroupPanel)
        Me.PanelControl1.Controls.Add(Me.OtherBenefitsGroupPanel)
        Me.PanelControl1.Controls.Add(Me.PremiumsGroupPanel)
        Me.PanelControl1.Controls.Add(Me.cMmbContainer)
        Me.PanelControl1.Controls.Add(Me.sMmbContainer)
        Me.PanelControl1.Controls.Add(Me.sMlbContainer)
        Me.PanelControl1.Controls.Add(Me.cMlbContainer)
        Me.PanelControl1.Controls.Add(Me.cAgeContainer)
        Me.PanelControl1.Controls.Add(Me.sAgeContainer)
        Me.PanelControl1.Controls.Add(Me.LpoGroupPanel)
        Me.PanelControl1.Controls.Add(Me.InflationCustomPanel)
        Me.PanelControl1.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(1155, 570)
        Me.PanelControl1.TabIndex = 293
        '
        'YearsPopup
        '
        Me.YearsPopup.AutoSize = True
        Me.YearsPopup.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.YearsPopup.Controls.Add(Me.YearsPopupPremiumLabel)
        Me.YearsPopup.Controls.Add(Me.YearsPopupYearsLabel)
        Me.YearsPopup.Location = New System.Drawing.Point(987, 15)
        Me.YearsPopup.Margin = New System.Windows.Forms.Padding(0)
        Me.YearsPopup.Name = "YearsPopup"
        Me.YearsPopup.Padding = New System.Windows.Forms.Padding(2, 2, 1, 1)
        Me.YearsPopup.Size = New System.Drawing.Size(74, 36)
        Me.YearsPopup.TabIndex = 293
        Me.YearsPopup.Visible = False
        '
        'YearsPopupPremiumLabel
        '
        Me.YearsPopupPremiumLabel.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.YearsPopupPremiumLabel.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.YearsPopupPremiumLabel.Location = New System.Drawing.Point(4, 18)
        Me.YearsPopupPremiumLabel.Margin = New System.Windows.Forms.Padding(0)
        Me.YearsPopupPremiumLabel.Name = "YearsPopupPremiumLabel"
        Me.YearsPopupPremiumLabel.Size = New System.Drawing.Size(65, 13)
        Me.YearsPopupPremiumLabel.TabIndex = 1
        Me.YearsPopupPremiumLabel.Text = "$ 123,456.78"
        '
        'YearsPopupYearsLabel
        '
        Me.YearsPopupYearsLabel.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.YearsPopupYearsLabel.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.YearsPopupYearsLabel.Location = New System.Drawing.Point(4, 4)
        Me.YearsPopupYearsLabel.Margin = New System.Windows.Forms.Padding(0)
        Me.YearsPopupYearsLabel.Name = "YearsPopupYearsLabel"
        Me.YearsPopupYearsLabel.Size = New System.Drawing.Size(56, 13)
        Me.YearsPopupYearsLabel.TabIndex = 0
        Me.YearsPopupYearsLabel.Text = "Years: 8.88"
        '
        'CashBenefitGroup
        '
        Me.CashBenefitGroup.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CashBenefitGroup.AppearanceCaption.Options.UseFont = True
        Me.CashBenefitGroup.Controls.Add(Me.LabelControl13)
        Me.CashBenefitGroup.Controls.Add(Me.CashGridButton)
        Me.CashBenefitGroup.Controls.Add(Me.CashLabelNew2)
        Me.CashBenefitGroup.Controls.Add(Me.CashLabelNew)
        Me.CashBenefitGroup.Controls.Add(Me.cCash)
        Me.CashBenefitGroup.Controls.Add(Me.CashLabel)
        Me.CashBenefitGroup.Controls.Add(Me.sCashImage)
        Me.CashBenefitGroup.Controls.Add(Me.sCash)
        Me.CashBenefitGroup.Controls.Add(Me.cCashImage)
        Me.CashBenefitGroup.Controls.Add(Me.cashTotalPanel)
        Me.CashBenefitGroup.Location = New System.Drawing.Point(523, 276)
        Me.CashBenefitGroup.Name = "CashBenefitGroup"
        Me.CashBenefitGroup.Size = New System.Drawing.Size(252, 140)
        Me.CashBenefitGroup.TabIndex = 283
        Me.CashBenefitGroup.Text = "Built-in Cash Benefit"
        '
        'LabelControl13
        '
        Me.LabelControl13.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl13.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl13.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(120, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(120, Byte), Integer))
        Me.LabelControl13.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl13.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl13.Location = New System.Drawing.Point(0, 118)
        Me.LabelControl13.Name = "LabelControl13"
        Me.LabelControl13.Size = New System.Drawing.Size(150, 11)
        Me.LabelControl13.TabIndex = 122
        Me.LabelControl13.Text = "* Maximum of $2,400"
        '
        'CashLabelNew2
        '
        Me.CashLabelNew2.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CashLabelNew2.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.CashLabelNew2.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.CashLabelNew2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.CashLabelNew2.Location = New System.Drawing.Point(0, 41)
        Me.CashLabelNew2.Name = "CashLabelNew2"
        Me.CashLabelNew2.Size = New System.Drawing.Size(158, 16)
        Me.CashLabelNew2.TabIndex = 232
        Me.CashLabelNew2.Text = "Cash* = MMB x HHC% x 40%"
        '
        'InflationCustomPanel
        '
        Me.InflationCustomPanel.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InflationCustomPanel.AppearanceCaption.Options.UseFont = True
        Me.InflationCustomPanel.Controls.Add(Me.sinflationOptionAsterickLabel)
        Me.InflationCustomPanel.Controls.Add(Me.cinflationOptionAsterickLabel)
        Me.InflationCustomPanel.Controls.Add(Me.InflationPickerButtonCustom)
        Me.InflationCustomPanel.Controls.Add(Me.cInflationTermNone)
        Me.InflationCustomPanel.Controls.Add(Me.inflationTermNoneLabel)
        Me.InflationCustomPanel.Controls.Add(Me.sInflationTermNone)
        Me.InflationCustomPanel.Controls.Add(Me.cInflationTermYears10)
        Me.InflationCustomPanel.Controls.Add(Me.inflationTermYears10Label)
        Me.InflationCustomPanel.Controls.Add(Me.sInflationTermYears10)
        Me.InflationCustomPanel.Controls.Add(Me.cInflationTermYears15)
        Me.InflationCustomPanel.Controls.Add(Me.inflationTermYears15Label)
        Me.InflationCustomPanel.Controls.Add(Me.sInflationTermYears15)
        Me.InflationCustomPanel.Controls.Add(Me.inflationTermYears20Label)
        Me.InflationCustomPanel.Controls.Add(Me.sInflationTermYears20)
        Me.InflationCustomPanel.Controls.Add(Me.cInflationTermYears20)
        Me.InflationCustomPanel.Controls.Add(Me.cInflationTermLifetime)
        Me.InflationCustomPanel.Controls.Add(Me.sInflationTermLifetime)
        Me.InflationCustomPanel.Controls.Add(Me.inflationTermLifetimeLabel)
        Me.InflationCustomPanel.Controls.Add(Me.cinflationOptionLabel)
        Me.InflationCustomPanel.Controls.Add(Me.sInflationTrackbarImage)
        Me.InflationCustomPanel.Controls.Add(Me.cInflationTrackbarImage)
        Me.InflationCustomPanel.Controls.Add(Me.InflationLabel5)
        Me.InflationCustomPanel.Controls.Add(Me.InflationLabel3)
        Me.InflationCustomPanel.Controls.Add(Me.InflationLabel4)
        Me.InflationCustomPanel.Controls.Add(Me.InflationLabel2)
        Me.InflationCustomPanel.Controls.Add(Me.InflationLabel1)
        Me.InflationCustomPanel.Controls.Add(Me.InflationTypePanel)
        Me.InflationCustomPanel.Controls.Add(Me.InflationTypeGridButton)
        Me.InflationCustomPanel.Controls.Add(Me.InflationOptionGridButton)
        Me.InflationCustomPanel.Controls.Add(Me.sinflationOptionLabel)
        Me.InflationCustomPanel.Controls.Add(Me.cInflationTrackbar)
        Me.InflationCustomPanel.Controls.Add(Me.buyupLabel)
        Me.InflationCustomPanel.Controls.Add(Me.InflationTermGridButton)
        Me.InflationCustomPanel.Controls.Add(Me.cInflationTermImage)
        Me.InflationCustomPanel.Controls.Add(Me.sInflationTermImage)
        Me.InflationCustomPanel.Controls.Add(Me.sInflationTrackbar)
        Me.InflationCustomPanel.Location = New System.Drawing.Point(649, 112)
        Me.InflationCustomPanel.Margin = New System.Windows.Forms.Padding(0)
        Me.InflationCustomPanel.Name = "InflationCustomPanel"
        Me.InflationCustomPanel.Size = New System.Drawing.Size(320, 164)
        Me.InflationCustomPanel.TabIndex = 281
        Me.InflationCustomPanel.Text = "   Inflation Term               Inflation Percent"
        '
        'sinflationOptionAsterickLabel
        '
        Me.sinflationOptionAsterickLabel.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(174, Byte), Integer))
        Me.sinflationOptionAsterickLabel.ImageAlignToText = DevExpress.XtraEditors.ImageAlignToText.LeftCenter
        Me.sinflationOptionAsterickLabel.Location = New System.Drawing.Point(296, 60)
        Me.sinflationOptionAsterickLabel.Margin = New System.Windows.Forms.Padding(0)
        Me.sinflationOptionAsterickLabel.Name = "sinflationOptionAsterickLabel"
        Me.sinflationOptionAsterickLabel.Size = New System.Drawing.Size(6, 13)
        Me.sinflationOptionAsterickLabel.TabIndex = 263
        Me.sinflationOptionAsterickLabel.Text = "*"
        '
        'cinflationOptionAsterickLabel
        '
        Me.cinflationOptionAsterickLabel.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(174, Byte), Integer))
        Me.cinflationOptionAsterickLabel.ImageAlignToText = DevExpress.XtraEditors.ImageAlignToText.LeftCenter
        Me.cinflationOptionAsterickLabel.Location = New System.Drawing.Point(151, 60)
        Me.cinflationOptionAsterickLabel.Margin = New System.Windows.Forms.Padding(0)
        Me.cinflationOptionAsterickLabel.Name = "cinflationOptionAsterickLabel"
        Me.cinflationOptionAsterickLabel.Size = New System.Drawing.Size(6, 13)
        Me.cinflationOptionAsterickLabel.TabIndex = 262
        Me.cinflationOptionAsterickLabel.Text = "*"
        '
        'InflationPickerButtonCustom
        '
        Me.InflationPickerButtonCustom.AllowFocus = False
        Me.InflationPickerButtonCustom.Image = CType(resources.GetObject("InflationPickerButtonCustom.Image"), System.Drawing.Image)
        Me.InflationPickerButtonCustom.Location = New System.Drawing.Point(9, 131)
        Me.InflationPickerButtonCustom.LookAndFeel.SkinName = "Universal"
        Me.InflationPickerButtonCustom.LookAndFeel.UseDefaultLookAndFeel = False
        Me.InflationPickerButtonCustom.Name = "InflationPickerButtonCustom"
        Me.InflationPickerButtonCustom.Size = New System.Drawing.Size(95, 27)
        Me.InflationPickerButtonCustom.TabIndex = 261
        Me.InflationPickerButtonCustom.Text = "Pick Inflation"
        '
        'cInflationTermNone
        '
        Me.cInflationTermNone.Location = New System.Drawing.Point(63, 109)
        Me.cInflationTermNone.Margin = New System.Windows.Forms.Padding(0)
        Me.cInflationTermNone.Name = "cInflationTermNone"
        Me.cInflationTermNone.Properties.AutoHeight = False
        Me.cInflationTermNone.Properties.Caption = ""
        Me.cInflationTermNone.Properties.CheckStyle = CType(-1, DevExpress.XtraEditors.Controls.CheckStyles)
        Me.cInflationTermNone.Properties.RadioGroupIndex = 1
        Me.cInflationTermNone.Size = New System.Drawing.Size(19, 19)
        Me.cInflationTermNone.TabIndex = 88
        Me.cInflationTermNone.TabStop = False
        '
        'inflationTermNoneLabel
        '
        Me.inflationTermNoneLabel.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.inflationTermNoneLabel.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.inflationTermNoneLabel.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.inflationTermNoneLabel.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.inflationTermNoneLabel.Location = New System.Drawing.Point(1, 109)
        Me.inflationTermNoneLabel.Name = "inflationTermNoneLabel"
        Me.inflationTermNoneLabel.Size = New System.Drawing.Size(62, 19)
        Me.inflationTermNoneLabel.TabIndex = 250
        Me.inflationTermNoneLabel.Text = "None"
        '
        'sInflationTermNone
        '
        Me.sInflationTermNone.Location = New System.Drawing.Point(80, 109)
        Me.sInflationTermNone.Margin = New System.Windows.Forms.Padding(0)
        Me.sInflationTermNone.Name = "sInflationTermNone"
        Me.sInflationTermNone.Properties.AutoHeight = False
        Me.sInflationTermNone.Properties.Caption = ""
        Me.sInflationTermNone.Properties.CheckStyle = CType(-1, DevExpress.XtraEditors.Controls.CheckStyles)
        Me.sInflationTermNone.Properties.RadioGroupIndex = 2
        Me.sInflationTermNone.Size = New System.Drawing.Size(19, 19)
        Me.sInflationTermNone.TabIndex = 97
        Me.sInflationTermNone.TabStop = False
        '
        'cInflationTermYears10
        '
        Me.cInflationTermYears10.Location = New System.Drawing.Point(63, 92)
        Me.cInflationTermYears10.Margin = New System.Windows.Forms.Padding(0)
        Me.cInflationTermYears10.Name = "cInflationTermYears10"
        Me.cInflationTermYears10.Properties.AutoHeight = False
        Me.cInflationTermYears10.Properties.Caption = ""
        Me.cInflationTermYears10.Properties.CheckStyle = CType(-1, DevExpress.XtraEditors.Controls.CheckStyles)
        Me.cInflationTermYears10.Properties.RadioGroupIndex = 1
        Me.cInflationTermYears10.Size = New System.Drawing.Size(19, 19)
        Me.cInflationTermYears10.TabIndex = 86
        Me.cInflationTermYears10.TabStop = False
        '
        'inflationTermYears10Label
        '
        Me.inflationTermYears10Label.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.inflationTermYears10Label.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.inflationTermYears10Label.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.inflationTermYears10Label.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.inflationTermYears10Label.Location = New System.Drawing.Point(1, 92)
        Me.inflationTermYears10Label.Name = "inflationTermYears10Label"
        Me.inflationTermYears10Label.Size = New System.Drawing.Size(62, 19)
        Me.inflationTermYears10Label.TabIndex = 244
        Me.inflationTermYears10Label.Text = "10 Years"
        '
        'sInflationTermYears10
        '
        Me.sInflationTermYears10.Location = New System.Drawing.Point(80, 92)
        Me.sInflationTermYears10.Margin = New System.Windows.Forms.Padding(0)
        Me.sInflationTermYears10.Name = "sInflationTermYears10"
        Me.sInflationTermYears10.Properties.AutoHeight = False
        Me.sInflationTermYears10.Properties.Caption = ""
        Me.sInflationTermYears10.Properties.CheckStyle = CType(-1, DevExpress.XtraEditors.Controls.CheckStyles)
        Me.sInflationTermYears10.Properties.RadioGroupIndex = 2
        Me.sInflationTermYears10.Size = New System.Drawing.Size(19, 19)
        Me.sInflationTermYears10.TabIndex = 95
        Me.sInflationTermYears10.TabStop = False
        '
        'cInflationTermYears15
        '
        Me.cInflationTermYears15.Location = New System.Drawing.Point(63, 75)
        Me.cInflationTermYears15.Margin = New System.Windows.Forms.Padding(0)
        Me.cInflationTermYears15.Name = "cInflationTermYears15"
        Me.cInflationTermYears15.Properties.AutoHeight = False
        Me.cInflationTermYears15.Properties.Caption = ""
        Me.cInflationTermYears15.Properties.CheckStyle = CType(-1, DevExpress.XtraEditors.Controls.CheckStyles)
        Me.cInflationTermYears15.Properties.RadioGroupIndex = 1
        Me.cInflationTermYears15.Size = New System.Drawing.Size(19, 19)
        Me.cInflationTermYears15.TabIndex = 85
        Me.cInflationTermYears15.TabStop = False
        '
        'inflationTermYears15Label
        '
        Me.inflationTermYears15Label.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.inflationTermYears15Label.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.inflationTermYears15Label.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.inflationTermYears15Label.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.inflationTermYears15Label.Location = New System.Drawing.Point(1, 75)
        Me.inflationTermYears15Label.Name = "inflationTermYears15Label"
        Me.inflationTermYears15Label.Size = New System.Drawing.Size(62, 19)
        Me.inflationTermYears15Label.TabIndex = 241
        Me.inflationTermYears15Label.Text = "15 Years"
        '
        'sInflationTermYears15
        '
        Me.sInflationTermYears15.Location = New System.Drawing.Point(80, 75)
        Me.sInflationTermYears15.Margin = New System.Windows.Forms.Padding(0)
        Me.sInflationTermYears15.Name = "sInflationTermYears15"
        Me.sInflationTermYears15.Properties.AutoHeight = False
        Me.sInflationTermYears15.Properties.Caption = ""
        Me.sInflationTermYears15.Properties.CheckStyle = CType(-1, DevExpress.XtraEditors.Controls.CheckStyles)
        Me.sInflationTermYears15.Properties.RadioGroupIndex = 2
        Me.sInflationTermYears15.Size = New System.Drawing.Size(19, 19)
        Me.sInflationTermYears15.TabIndex = 94
        Me.sInflationTermYears15.TabStop = False
        '
        'inflationTermYears20Label
        '
        Me.inflationTermYears20Label.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.inflationTermYears20Label.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.inflationTermYears20Label.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.inflationTermYears20Label.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.inflationTermYears20Label.Location = New System.Drawing.Point(1, 58)
        Me.inflationTermYears20Label.Name = "inflationTermYears20Label"
        Me.inflationTermYears20Label.Size = New System.Drawing.Size(62, 19)
        Me.inflationTermYears20Label.TabIndex = 235
        Me.inflationTermYears20Label.Text = "20 Years"
        '
        'sInflationTermYears20
        '
        Me.sInflationTermYears20.Location = New System.Drawing.Point(80, 58)
        Me.sInflationTermYears20.Margin = New System.Windows.Forms.Padding(0)
        Me.sInflationTermYears20.Name = "sInflationTermYears20"
        Me.sInflationTermYears20.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.sInflationTermYears20.Properties.Appearance.Options.UseBackColor = True
        Me.sInflationTermYears20.Properties.AutoHeight = False
        Me.sInflationTermYears20.Properties.Caption = ""
        Me.sInflationTermYears20.Properties.CheckStyle = CType(-1, DevExpress.XtraEditors.Controls.CheckStyles)
        Me.sInflationTermYears20.Properties.RadioGroupIndex = 2
        Me.sInflationTermYears20.Size = New System.Drawing.Size(19, 19)
        Me.sInflationTermYears20.TabIndex = 93
        Me.sInflationTermYears20.TabStop = False
        '
        'cInflationTermYears20
        '
        Me.cInflationTermYears20.Location = New System.Drawing.Point(63, 58)
        Me.cInflationTermYears20.Margin = New System.Windows.Forms.Padding(0)
        Me.cInflationTermYears20.Name = "cInflationTermYears20"
        Me.cInflationTermYears20.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.cInflationTermYears20.Properties.Appearance.Options.UseBackColor = True
        Me.cInflationTermYears20.Properties.AutoHeight = False
        Me.cInflationTermYears20.Properties.Caption = ""
        Me.cInflationTermYears20.Properties.CheckStyle = CType(-1, DevExpress.XtraEditors.Controls.CheckStyles)
        Me.cInflationTermYears20.Properties.RadioGroupIndex = 1
        Me.cInflationTermYears20.Size = New System.Drawing.Size(19, 19)
        Me.cInflationTermYears20.TabIndex = 84
        Me.cInflationTermYears20.TabStop = False
        '
        'cInflationTermLifetime
        '
        Me.cInflationTermLifetime.EditValue = True
        Me.cInflationTermLifetime.Location = New System.Drawing.Point(63, 41)
        Me.cInflationTermLifetime.Margin = New System.Windows.Forms.Padding(0)
        Me.cInflationTermLifetime.Name = "cInflationTermLifetime"
        Me.cInflationTermLifetime.Properties.AutoHeight = False
        Me.cInflationTermLifetime.Properties.Caption = ""
        Me.cInflationTermLifetime.Properties.CheckStyle = CType(-1, DevExpress.XtraEditors.Controls.CheckStyles)
        Me.cInflationTermLifetime.Properties.RadioGroupIndex = 1
        Me.cInflationTermLifetime.Size = New System.Drawing.Size(19, 19)
        Me.cInflationTermLifetime.TabIndex = 81
        '
        'sInflationTermLifetime
        '
        Me.sInflationTermLifetime.EditValue = True
        Me.sInflationTermLifetime.Location = New System.Drawing.Point(80, 41)
        Me.sInflationTermLifetime.Margin = New System.Windows.Forms.Padding(0)
        Me.sInflationTermLifetime.Name = "sInflationTermLifetime"
        Me.sInflationTermLifetime.Properties.AutoHeight = False
        Me.sInflationTermLifetime.Properties.Caption = ""
        Me.sInflationTermLifetime.Properties.CheckStyle = CType(-1, DevExpress.XtraEditors.Controls.CheckStyles)
        Me.sInflationTermLifetime.Properties.RadioGroupIndex = 2
        Me.sInflationTermLifetime.Size = New System.Drawing.Size(19, 19)
        Me.sInflationTermLifetime.TabIndex = 90
        '
        'inflationTermLifetimeLabel
        '
        Me.inflationTermLifetimeLabel.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.inflationTermLifetimeLabel.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.inflationTermLifetimeLabel.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.inflationTermLifetimeLabel.Location = New System.Drawing.Point(1, 41)
        Me.inflationTermLifetimeLabel.Name = "inflationTermLifetimeLabel"
        Me.inflationTermLifetimeLabel.Size = New System.Drawing.Size(62, 19)
        Me.inflationTermLifetimeLabel.TabIndex = 122
        Me.inflationTermLifetimeLabel.Text = "Lifetime"
        '
        'cinflationOptionLabel
        '
        Me.cinflationOptionLabel.Appearance.BackColor = System.Drawing.Color.Moccasin
        Me.cinflationOptionLabel.Appearance.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.cinflationOptionLabel.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(198, Byte), Integer), CType(CType(165, Byte), Integer), CType(CType(114, Byte), Integer))
        Me.cinflationOptionLabel.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cinflationOptionLabel.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.cinflationOptionLabel.Appearance.Image = CType(resources.GetObject("cinflationOptionLabel.Appearance.Image"), System.Drawing.Image)
        Me.cinflationOptionLabel.Appearance.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cinflationOptionLabel.Appearance.ImageIndex = 4
        Me.cinflationOptionLabel.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.cinflationOptionLabel.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Bottom
        Me.cinflationOptionLabel.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.cinflationOptionLabel.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.cinflationOptionLabel.ImageAlignToText = DevExpress.XtraEditors.ImageAlignToText.TopCenter
        Me.cinflationOptionLabel.Location = New System.Drawing.Point(115, 56)
        Me.cinflationOptionLabel.Name = "cinflationOptionLabel"
        Me.cinflationOptionLabel.Padding = New System.Windows.Forms.Padding(3)
        Me.cinflationOptionLabel.Size = New System.Drawing.Size(55, 45)
        Me.cinflationOptionLabel.TabIndex = 252
        Me.cinflationOptionLabel.Text = "9.00%"
        '
        'sInflationTrackbarImage
        '
        Me.sInflationTrackbarImage.EditValue = CType(resources.GetObject("sInflationTrackbarImage.EditValue"), Object)
        Me.sInflationTrackbarImage.Location = New System.Drawing.Point(233, 25)
        Me.sInflationTrackbarImage.Name = "sInflationTrackbarImage"
        Me.sInflationTrackbarImage.Properties.AllowFocused = False
        Me.sInflationTrackbarImage.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.sInflationTrackbarImage.Properties.Appearance.Options.UseBackColor = True
        Me.sInflationTrackbarImage.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.sInflationTrackbarImage.Properties.ShowMenu = False
        Me.sInflationTrackbarImage.Size = New System.Drawing.Size(16, 16)
        Me.sInflationTrackbarImage.TabIndex = 109
        '
        'cInflationTrackbarImage
        '
        Me.cInflationTrackbarImage.EditValue = CType(resources.GetObject("cInflationTrackbarImage.EditValue"), Object)
        Me.cInflationTrackbarImage.Location = New System.Drawing.Point(178, 25)
        Me.cInflationTrackbarImage.Name = "cInflationTrackbarImage"
        Me.cInflationTrackbarImage.Properties.AllowFocused = False
        Me.cInflationTrackbarImage.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.cInflationTrackbarImage.Properties.Appearance.Options.UseBackColor = True
        Me.cInflationTrackbarImage.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.cInflationTrackbarImage.Properties.ShowMenu = False
        Me.cInflationTrackbarImage.Size = New System.Drawing.Size(16, 16)
        Me.cInflationTrackbarImage.TabIndex = 0
        '
        'InflationLabel5
        '
        Me.InflationLabel5.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InflationLabel5.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.InflationLabel5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.InflationLabel5.Location = New System.Drawing.Point(206, 51)
        Me.InflationLabel5.Name = "InflationLabel5"
        Me.InflationLabel5.Size = New System.Drawing.Size(15, 11)
        Me.InflationLabel5.TabIndex = 259
        Me.InflationLabel5.Tag = "5"
        Me.InflationLabel5.Text = "5%"
        '
        'InflationLabel3
        '
        Me.InflationLabel3.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InflationLabel3.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.InflationLabel3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.InflationLabel3.Location = New System.Drawing.Point(206, 83)
        Me.InflationLabel3.Name = "InflationLabel3"
        Me.InflationLabel3.Size = New System.Drawing.Size(15, 11)
        Me.InflationLabel3.TabIndex = 259
        Me.InflationLabel3.Tag = "3"
        Me.InflationLabel3.Text = "3%"
        '
        'InflationLabel4
        '
        Me.InflationLabel4.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InflationLabel4.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.InflationLabel4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.InflationLabel4.Location = New System.Drawing.Point(206, 67)
        Me.InflationLabel4.Name = "InflationLabel4"
        Me.InflationLabel4.Size = New System.Drawing.Size(15, 11)
        Me.InflationLabel4.TabIndex = 259
        Me.InflationLabel4.Tag = "4"
        Me.InflationLabel4.Text = "4%"
        '
        'InflationLabel2
        '
        Me.InflationLabel2.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InflationLabel2.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.InflationLabel2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.InflationLabel2.Location = New System.Drawing.Point(206, 99)
        Me.InflationLabel2.Name = "InflationLabel2"
        Me.InflationLabel2.Size = New System.Drawing.Size(15, 11)
        Me.InflationLabel2.TabIndex = 259
        Me.InflationLabel2.Tag = "2"
        Me.InflationLabel2.Text = "2%"
        '
        'InflationLabel1
        '
        Me.InflationLabel1.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InflationLabel1.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.InflationLabel1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.InflationLabel1.Location = New System.Drawing.Point(206, 115)
        Me.InflationLabel1.Name = "InflationLabel1"
        Me.InflationLabel1.Size = New System.Drawing.Size(15, 11)
        Me.InflationLabel1.TabIndex = 259
        Me.InflationLabel1.Tag = "1"
        Me.InflationLabel1.Text = "1%"
        '
        'InflationTypePanel
        '
        Me.InflationTypePanel.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.InflationTypePanel.Controls.Add(Me.LabelControl26)
        Me.InflationTypePanel.Controls.Add(Me.sInflationTypeBuyup)
        Me.InflationTypePanel.Controls.Add(Me.cInflationTypeBuyup)
        Me.InflationTypePanel.Controls.Add(Me.cInflationTypeNonBuyup)
        Me.InflationTypePanel.Controls.Add(Me.sInflationTypeNonBuyup)
        Me.InflationTypePanel.Controls.Add(Me.LabelControl25)
        Me.InflationTypePanel.Location = New System.Drawing.Point(248, 24)
        Me.InflationTypePanel.Name = "InflationTypePanel"
        Me.InflationTypePanel.Size = New System.Drawing.Size(70, 29)
        Me.InflationTypePanel.TabIndex = 260
        Me.InflationTypePanel.Visible = False
        '
        'LabelControl26
        '
        Me.LabelControl26.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl26.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl26.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl26.Location = New System.Drawing.Point(0, -1)
        Me.LabelControl26.Name = "LabelControl26"
        Me.LabelControl26.Size = New System.Drawing.Size(34, 19)
        Me.LabelControl26.TabIndex = 122
        Me.LabelControl26.Text = "Buyup"
        '
        'sInflationTypeBuyup
        '
        Me.sInflationTypeBuyup.EditValue = True
        Me.sInflationTypeBuyup.Location = New System.Drawing.Point(51, -1)
        Me.sInflationTypeBuyup.Margin = New System.Windows.Forms.Padding(0)
        Me.sInflationTypeBuyup.Name = "sInflationTypeBuyup"
        Me.sInflationTypeBuyup.Properties.AutoHeight = False
        Me.sInflationTypeBuyup.Properties.Caption = ""
        Me.sInflationTypeBuyup.Properties.CheckStyle = CType(-1, DevExpress.XtraEditors.Controls.CheckStyles)
        Me.sInflationTypeBuyup.Properties.RadioGroupIndex = 2
        Me.sInflationTypeBuyup.Size = New System.Drawing.Size(19, 19)
        Me.sInflationTypeBuyup.TabIndex = 90
        '
        'cInflationTypeBuyup
        '
        Me.cInflationTypeBuyup.EditValue = True
        Me.cInflationTypeBuyup.Location = New System.Drawing.Point(34, -1)
        Me.cInflationTypeBuyup.Margin = New System.Windows.Forms.Padding(0)
        Me.cInflationTypeBuyup.Name = "cInflationTypeBuyup"
        Me.cInflationTypeBuyup.Properties.AutoHeight = False
        Me.cInflationTypeBuyup.Properties.Caption = ""
        Me.cInflationTypeBuyup.Properties.CheckStyle = CType(-1, DevExpress.XtraEditors.Controls.CheckStyles)
        Me.cInflationTypeBuyup.Properties.RadioGroupIndex = 1
        Me.cInflationTypeBuyup.Size = New System.Drawing.Size(19, 19)
        Me.cInflationTypeBuyup.TabIndex = 81
        '
        'cInflationTypeNonBuyup
        '
        Me.cInflationTypeNonBuyup.Location = New System.Drawing.Point(34, 14)
        Me.cInflationTypeNonBuyup.Margin = New System.Windows.Forms.Padding(0)
        Me.cInflationTypeNonBuyup.Name = "cInflationTypeNonBuyup"
        Me.cInflationTypeNonBuyup.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.cInflationTypeNonBuyup.Properties.Appearance.Options.UseBackColor = True
        Me.cInflationTypeNonBuyup.Properties.AutoHeight = False
        Me.cInflationTypeNonBuyup.Properties.Caption = ""
        Me.cInflationTypeNonBuyup.Properties.CheckStyle = CType(-1, DevExpress.XtraEditors.Controls.CheckStyles)
        Me.cInflationTypeNonBuyup.Properties.RadioGroupIndex = 1
        Me.cInflationTypeNonBuyup.Size = New System.Drawing.Size(19, 19)
        Me.cInflationTypeNonBuyup.TabIndex = 84
        Me.cInflationTypeNonBuyup.TabStop = False
        '
        'sInflationTypeNonBuyup
        '
        Me.sInflationTypeNonBuyup.Location = New System.Drawing.Point(51, 14)
        Me.sInflationTypeNonBuyup.Margin = New System.Windows.Forms.Padding(0)
        Me.sInflationTypeNonBuyup.Name = "sInflationTypeNonBuyup"
        Me.sInflationTypeNonBuyup.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.sInflationTypeNonBuyup.Properties.Appearance.Options.UseBackColor = True
        Me.sInflationTypeNonBuyup.Properties.AutoHeight = False
        Me.sInflationTypeNonBuyup.Properties.Caption = ""
        Me.sInflationTypeNonBuyup.Properties.CheckStyle = CType(-1, DevExpress.XtraEditors.Controls.CheckStyles)
        Me.sInflationTypeNonBuyup.Properties.RadioGroupIndex = 2
        Me.sInflationTypeNonBuyup.Size = New System.Drawing.Size(19, 19)
        Me.sInflationTypeNonBuyup.TabIndex = 93
        Me.sInflationTypeNonBuyup.TabStop = False
        '
        'LabelControl25
        '
        Me.LabelControl25.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl25.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl25.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl25.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl25.Location = New System.Drawing.Point(0, 14)
        Me.LabelControl25.Name = "LabelControl25"
        Me.LabelControl25.Size = New System.Drawing.Size(34, 19)
        Me.LabelControl25.TabIndex = 235
        Me.LabelControl25.Text = "None"
        '
        'InflationTypeGridButton
        '
        Me.InflationTypeGridButton.AllowFocus = False
        Me.InflationTypeGridButton.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.InflationTypeGridButton.Appearance.Options.UseBackColor = True
        Me.InflationTypeGridButton.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.InflationTypeGridButton.ImageIndex = 0
        Me.InflationTypeGridButton.ImageList = Me.ImageList1
        Me.InflationTypeGridButton.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.InflationTypeGridButton.Location = New System.Drawing.Point(290, 7)
        Me.InflationTypeGridButton.Name = "InflationTypeGridButton"
        Me.InflationTypeGridButton.Size = New System.Drawing.Size(19, 11)
    End Sub

    ''' <summary>
    ''' Sets up the inflation panel's grid buttons, the second insured's rate label, the buy-up note,
    ''' the term images, the first insured's trackbar and the start of the second's, on the pattern of
    ''' their twins.
    ''' </summary>
    Private Sub InitializeComponentPart13()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Quote_Inputs_Universal))
        Dim SuperToolTip1 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip
        Dim ToolTipTitleItem1 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem
        Dim ToolTipItem1 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem
        Dim TrackBarLabel1 As DevExpress.XtraEditors.Repository.TrackBarLabel = New DevExpress.XtraEditors.Repository.TrackBarLabel()
        Dim TrackBarLabel2 As DevExpress.XtraEditors.Repository.TrackBarLabel = New DevExpress.XtraEditors.Repository.TrackBarLabel()
        Dim TrackBarLabel3 As DevExpress.XtraEditors.Repository.TrackBarLabel = New DevExpress.XtraEditors.Repository.TrackBarLabel()
        Dim TrackBarLabel4 As DevExpress.XtraEditors.Repository.TrackBarLabel = New DevExpress.XtraEditors.Repository.TrackBarLabel()
        Dim TrackBarLabel5 As DevExpress.XtraEditors.Repository.TrackBarLabel = New DevExpress.XtraEditors.Repository.TrackBarLabel()
        Dim TrackBarLabel6 As DevExpress.XtraEditors.Repository.TrackBarLabel = New DevExpress.XtraEditors.Repository.TrackBarLabel()
        Dim TrackBarLabel7 As DevExpress.XtraEditors.Repository.TrackBarLabel = New DevExpress.XtraEditors.Repository.TrackBarLabel()
        Dim TrackBarLabel8 As DevExpress.XtraEditors.Repository.TrackBarLabel = New DevExpress.XtraEditors.Repository.TrackBarLabel()
        Dim TrackBarLabel9 As DevExpress.XtraEditors.Repository.TrackBarLabel = New DevExpress.XtraEditors.Repository.TrackBarLabel()
        Dim TrackBarLabel10 As DevExpress.XtraEditors.Repository.TrackBarLabel = New DevExpress.XtraEditors.Repository.TrackBarLabel()
        Dim TrackBarLabel11 As DevExpress.XtraEditors.Repository.TrackBarLabel = New DevExpress.XtraEditors.Repository.TrackBarLabel()
        Dim TrackBarLabel12 As DevExpress.XtraEditors.Repository.TrackBarLabel = New DevExpress.XtraEditors.Repository.TrackBarLabel()
        Dim TrackBarLabel13 As DevExpress.XtraEditors.Repository.TrackBarLabel = New DevExpress.XtraEditors.Repository.TrackBarLabel()
        Dim TrackBarLabel14 As DevExpress.XtraEditors.Repository.TrackBarLabel = New DevExpress.XtraEditors.Repository.TrackBarLabel()
        Dim TrackBarLabel15 As DevExpress.XtraEditors.Repository.TrackBarLabel = New DevExpress.XtraEditors.Repository.TrackBarLabel()
        Dim TrackBarLabel16 As DevExpress.XtraEditors.Repository.TrackBarLabel = New DevExpress.XtraEditors.Repository.TrackBarLabel()
        Dim TrackBarLabel17 As DevExpress.XtraEditors.Repository.TrackBarLabel = New DevExpress.XtraEditors.Repository.TrackBarLabel()
        SuperToolTip1.AllowHtmlText = DevExpress.Utils.DefaultBoolean.[True]
        ToolTipTitleItem1.Appearance.Image = CType(resources.GetObject("resource.Image2"), System.Drawing.Image)
        ToolTipTitleItem1.Appearance.Options.UseImage = True
        ToolTipTitleItem1.Image = CType(resources.GetObject("ToolTipTitleItem12.Image"), System.Drawing.Image)
        ToolTipTitleItem1.Text = "Show in the Premium Table"
        ToolTipItem1.LeftIndent = 6
        ToolTipItem1.Text = resources.GetString("ToolTipItem12.Text")
        SuperToolTip1.Items.Add(ToolTipTitleItem1)
        SuperToolTip1.Items.Add(ToolTipItem1)
        Me.InflationTypeGridButton.SuperTip = SuperToolTip1
        Me.InflationTypeGridButton.TabIndex = 240
        Me.InflationTypeGridButton.TabStop = False
        Me.InflationTypeGridButton.ToolTipController = Me.GridToolTipController
        '
        'InflationOptionGridButton
        '
        Me.InflationOptionGridButton.AllowFocus = False
        Me.InflationOptionGridButton.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.InflationOptionGridButton.Appearance.Options.UseBackColor = True
        Me.InflationOptionGridButton.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.InflationOptionGridButton.ImageIndex = 0
        Me.InflationOptionGridButton.ImageList = Me.ImageList1
        Me.InflationOptionGridButton.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.InflationOptionGridButton.Location = New System.Drawing.Point(137, 7)
        Me.InflationOptionGridButton.Name = "InflationOptionGridButton"
        Me.InflationOptionGridButton.Size = New System.Drawing.Size(19, 11)
        Me.InflationOptionGridButton.SuperTip = SuperToolTip1
        Me.InflationOptionGridButton.TabIndex = 240
        Me.InflationOptionGridButton.TabStop = False
        Me.InflationOptionGridButton.ToolTipController = Me.GridToolTipController
        '
        'InflationTermGridButton
        '
        Me.InflationTermGridButton.AllowFocus = False
        Me.InflationTermGridButton.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.InflationTermGridButton.Appearance.Options.UseBackColor = True
        Me.InflationTermGridButton.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.InflationTermGridButton.ImageIndex = 0
        Me.InflationTermGridButton.ImageList = Me.ImageList1
        Me.InflationTermGridButton.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.InflationTermGridButton.Location = New System.Drawing.Point(3, 7)
        Me.InflationTermGridButton.Name = "InflationTermGridButton"
        Me.InflationTermGridButton.Size = New System.Drawing.Size(19, 11)
        Me.InflationTermGridButton.SuperTip = SuperToolTip1
        Me.InflationTermGridButton.TabIndex = 240
        Me.InflationTermGridButton.TabStop = False
        Me.InflationTermGridButton.ToolTipController = Me.GridToolTipController
        '
        'sinflationOptionLabel
        '
        Me.sinflationOptionLabel.Appearance.BackColor = System.Drawing.Color.Moccasin
        Me.sinflationOptionLabel.Appearance.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.sinflationOptionLabel.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(198, Byte), Integer), CType(CType(165, Byte), Integer), CType(CType(114, Byte), Integer))
        Me.sinflationOptionLabel.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sinflationOptionLabel.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.sinflationOptionLabel.Appearance.Image = CType(resources.GetObject("sinflationOptionLabel.Appearance.Image"), System.Drawing.Image)
        Me.sinflationOptionLabel.Appearance.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.sinflationOptionLabel.Appearance.ImageIndex = 4
        Me.sinflationOptionLabel.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.sinflationOptionLabel.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Bottom
        Me.sinflationOptionLabel.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.sinflationOptionLabel.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.sinflationOptionLabel.ImageAlignToText = DevExpress.XtraEditors.ImageAlignToText.TopCenter
        Me.sinflationOptionLabel.Location = New System.Drawing.Point(260, 56)
        Me.sinflationOptionLabel.Name = "sinflationOptionLabel"
        Me.sinflationOptionLabel.Padding = New System.Windows.Forms.Padding(3)
        Me.sinflationOptionLabel.Size = New System.Drawing.Size(55, 45)
        Me.sinflationOptionLabel.TabIndex = 253
        Me.sinflationOptionLabel.Text = "9.00%"
        '
        'buyupLabel
        '
        Me.buyupLabel.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.buyupLabel.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.buyupLabel.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.buyupLabel.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.buyupLabel.Location = New System.Drawing.Point(100, 140)
        Me.buyupLabel.Name = "buyupLabel"
        Me.buyupLabel.Size = New System.Drawing.Size(215, 19)
        Me.buyupLabel.TabIndex = 254
        Me.buyupLabel.Text = "* Rate closes the gap in the Buy-Up benefit"
        Me.buyupLabel.Visible = False
        '
        'cInflationTermImage
        '
        Me.cInflationTermImage.EditValue = CType(resources.GetObject("cInflationTermImage.EditValue"), Object)
        Me.cInflationTermImage.Location = New System.Drawing.Point(65, 25)
        Me.cInflationTermImage.Name = "cInflationTermImage"
        Me.cInflationTermImage.Properties.AllowFocused = False
        Me.cInflationTermImage.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.cInflationTermImage.Properties.Appearance.Options.UseBackColor = True
        Me.cInflationTermImage.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.cInflationTermImage.Properties.ShowMenu = False
        Me.cInflationTermImage.Size = New System.Drawing.Size(16, 16)
        Me.cInflationTermImage.TabIndex = 0
        '
        'sInflationTermImage
        '
        Me.sInflationTermImage.EditValue = CType(resources.GetObject("sInflationTermImage.EditValue"), Object)
        Me.sInflationTermImage.Location = New System.Drawing.Point(82, 25)
        Me.sInflationTermImage.Name = "sInflationTermImage"
        Me.sInflationTermImage.Properties.AllowFocused = False
        Me.sInflationTermImage.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.sInflationTermImage.Properties.Appearance.Options.UseBackColor = True
        Me.sInflationTermImage.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.sInflationTermImage.Properties.ShowMenu = False
        Me.sInflationTermImage.Size = New System.Drawing.Size(16, 16)
        Me.sInflationTermImage.TabIndex = 0
        '
        'cInflationTrackbar
        '
        Me.cInflationTrackbar.EditValue = 8
        Me.cInflationTrackbar.Location = New System.Drawing.Point(169, 43)
        Me.cInflationTrackbar.Name = "cInflationTrackbar"
        TrackBarLabel1.Label = "1.00%"
        TrackBarLabel2.Label = "1.25%"
        TrackBarLabel2.Value = 1
        TrackBarLabel3.Label = "1.50%"
        TrackBarLabel3.Value = 2
        TrackBarLabel4.Label = "1.75%"
        TrackBarLabel4.Value = 3
        TrackBarLabel5.Label = "2.00%"
        TrackBarLabel5.Value = 4
        TrackBarLabel6.Label = "2.25%"
        TrackBarLabel6.Value = 5
        TrackBarLabel7.Label = "2.50%"
        TrackBarLabel7.Value = 6
        TrackBarLabel8.Label = "2.75%"
        TrackBarLabel8.Value = 7
        TrackBarLabel9.Label = "3.00%"
        TrackBarLabel9.Value = 8
        TrackBarLabel10.Label = "3.25%"
        TrackBarLabel10.Value = 9
        TrackBarLabel11.Label = "3.50%"
        TrackBarLabel11.Value = 10
        TrackBarLabel12.Label = "3.75%"
        TrackBarLabel12.Value = 11
        TrackBarLabel13.Label = "4.00%"
        TrackBarLabel13.Value = 12
        TrackBarLabel14.Label = "4.25%"
        TrackBarLabel14.Value = 13
        TrackBarLabel15.Label = "4.50%"
        TrackBarLabel15.Value = 14
        TrackBarLabel16.Label = "4.75%"
        TrackBarLabel16.Value = 15
        TrackBarLabel17.Label = "5.00%"
        TrackBarLabel17.Value = 16
        Me.cInflationTrackbar.Properties.Labels.AddRange(New DevExpress.XtraEditors.Repository.TrackBarLabel() {TrackBarLabel1, TrackBarLabel2, TrackBarLabel3, TrackBarLabel4, TrackBarLabel5, TrackBarLabel6, TrackBarLabel7, TrackBarLabel8, TrackBarLabel9, TrackBarLabel10, TrackBarLabel11, TrackBarLabel12, TrackBarLabel13, TrackBarLabel14, TrackBarLabel15, TrackBarLabel16, TrackBarLabel17})
        Me.cInflationTrackbar.Properties.LargeChange = 4
        Me.cInflationTrackbar.Properties.LookAndFeel.SkinName = "Custom"
        Me.cInflationTrackbar.Properties.Maximum = 16
        Me.cInflationTrackbar.Properties.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.cInflationTrackbar.Properties.Tag = "0"
        Me.cInflationTrackbar.Properties.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        Me.cInflationTrackbar.Size = New System.Drawing.Size(34, 93)
        Me.cInflationTrackbar.TabIndex = 250
        Me.cInflationTrackbar.Value = 8
        Me.sInflationTrackbar.EditValue = 8
        Me.sInflationTrackbar.Location = New System.Drawing.Point(224, 43)
        Me.sInflationTrackbar.Name = "sInflationTrackbar"
    End Sub

End Class
