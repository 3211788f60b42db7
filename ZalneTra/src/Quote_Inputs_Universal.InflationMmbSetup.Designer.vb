Partial Class Quote_Inputs_Universal
    Inherits DevExpress.XtraEditors.XtraUserControl

    Private Sub InitializeComponentPart5()

        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Quote_Inputs_Universal))
        Dim SuperToolTip12 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip
        Dim ToolTipTitleItem12 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem
        Dim ToolTipItem12 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem
        Dim SerializableAppearanceObject1 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject
        Dim SerializableAppearanceObject2 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject
        Dim SerializableAppearanceObject3 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject
        Dim SerializableAppearanceObject4 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject
        Me.cSpouseBenefitsImage.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.cSpouseBenefitsImage.Properties.ShowMenu = False
        Me.cSpouseBenefitsImage.Size = New System.Drawing.Size(16, 16)
        Me.cSpouseBenefitsImage.TabIndex = 0
        Me.SpouseSurvivorshipLabel.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.SpouseSurvivorshipLabel.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpouseSurvivorshipLabel.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.SpouseSurvivorshipLabel.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.SpouseSurvivorshipLabel.Location = New System.Drawing.Point(1, 70)
        Me.SpouseSurvivorshipLabel.Name = "SpouseSurvivorshipLabel"
        Me.SpouseSurvivorshipLabel.Size = New System.Drawing.Size(150, 19)
        Me.SpouseSurvivorshipLabel.TabIndex = 229
        Me.SpouseSurvivorshipLabel.Text = "Survivorship"
        Me.SpouseSecurityLabel.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.SpouseSecurityLabel.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpouseSecurityLabel.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.SpouseSecurityLabel.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.SpouseSecurityLabel.Location = New System.Drawing.Point(1, 55)
        Me.SpouseSecurityLabel.Name = "SpouseSecurityLabel"
        Me.SpouseSecurityLabel.Size = New System.Drawing.Size(150, 19)
        Me.SpouseSecurityLabel.TabIndex = 229
        Me.SpouseSecurityLabel.Text = "Security"
        Me.InflationGroupPanel.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InflationGroupPanel.AppearanceCaption.Options.UseFont = True
        Me.InflationGroupPanel.Controls.Add(Me.InflationPickerButtonSecure)
        Me.InflationGroupPanel.Controls.Add(Me.sInflation)
        Me.InflationGroupPanel.Controls.Add(Me.cInflation)
        Me.InflationGroupPanel.Controls.Add(Me.sInflationImage)
        Me.InflationGroupPanel.Controls.Add(Me.cInflationImage)
        Me.InflationGroupPanel.Controls.Add(Me.InflationGridButton)
        Me.InflationGroupPanel.Location = New System.Drawing.Point(649, 112)
        Me.InflationGroupPanel.Margin = New System.Windows.Forms.Padding(0)
        Me.InflationGroupPanel.Name = "InflationGroupPanel"
        Me.InflationGroupPanel.Padding = New System.Windows.Forms.Padding(2)
        Me.InflationGroupPanel.Size = New System.Drawing.Size(320, 158)
        Me.InflationGroupPanel.TabIndex = 281
        Me.InflationGroupPanel.Text = "Inflation Protection"
        Me.InflationPickerButtonSecure.AllowFocus = False
        Me.InflationPickerButtonSecure.Image = CType(resources.GetObject("InflationPickerButtonSecure.Image"), System.Drawing.Image)
        Me.InflationPickerButtonSecure.Location = New System.Drawing.Point(103, 123)
        Me.InflationPickerButtonSecure.LookAndFeel.SkinName = "Universal"
        Me.InflationPickerButtonSecure.LookAndFeel.UseDefaultLookAndFeel = False
        Me.InflationPickerButtonSecure.Name = "InflationPickerButtonSecure"
        Me.InflationPickerButtonSecure.Size = New System.Drawing.Size(95, 27)
        Me.InflationPickerButtonSecure.TabIndex = 261
        Me.InflationPickerButtonSecure.Text = "Pick Inflation"
        Me.sInflation.EditValue = "Compound 5.0%"
        Me.sInflation.Location = New System.Drawing.Point(36, 84)
        Me.sInflation.Name = "sInflation"
        Me.sInflation.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sInflation.Properties.Appearance.Options.UseFont = True
        Me.sInflation.Properties.Appearance.Options.UseTextOptions = True
        Me.sInflation.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.sInflation.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sInflation.Properties.AppearanceDropDown.Options.UseFont = True
        Me.sInflation.Properties.AppearanceDropDown.Options.UseTextOptions = True
        Me.sInflation.Properties.AppearanceDropDown.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.sInflation.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.sInflation.Properties.DisplayFormat.FormatString = "c0"
        Me.sInflation.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.sInflation.Properties.DropDownRows = 100
        Me.sInflation.Properties.HighlightedItemStyle = DevExpress.XtraEditors.HighlightStyle.Skinned
        Me.sInflation.Properties.Items.AddRange(New Object() {"None", "Future Purchase Option", "Simple Inflation 5%", "Compound - Lifetime - 5.0%", "Compound - Lifetime - 4.5%", "Compound - Lifetime - 4.0%", "Compound - Lifetime - 3.5%", "Compound - Lifetime - 3.0%", "Compound - Lifetime - 2.5%", "Compound - Lifetime - Buy-Up to Age 65 - 5.0%", "Compound - Lifetime - Buy-Up to Age 65 - 4.5%", "Compound - Lifetime - Buy-Up to Age 65 - 4.0%", "Compound - Lifetime - Buy-Up to Age 65 - 3.5%", "Compound - Lifetime - Buy-Up to Age 65 - 3.0%", "Compound - Lifetime - Buy-Up to Age 65 - 2.5%", "Compound - Lifetime - Buy-Up to Age 85 - 5.0%", "Compound - Lifetime - Buy-Up to Age 85 - 4.5%", "Compound - Lifetime - Buy-Up to Age 85 - 4.0%", "Compound - Lifetime - Buy-Up to Age 85 - 3.5%", "Compound - Lifetime - Buy-Up to Age 85 - 3.0%", "Compound - Lifetime - Buy-Up to Age 85 - 2.5%", "Compound - For 20 Years - 5.0%", "Compound 5.0% - Maximum Increase Cap - 2X", "Compound 5.0% - Maximum Increase Cap - 3X", "Compound 5.0% - Maximum Increase Cap - 4X", "Graded Compound - 5.0%", "Graded Compound - 3.0%"})
        Me.sInflation.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.sInflation.Size = New System.Drawing.Size(228, 22)
        Me.sInflation.TabIndex = 54
        Me.cInflation.EditValue = "5.00% - Lifetime (No Buy-Up)"
        Me.cInflation.Location = New System.Drawing.Point(36, 59)
        Me.cInflation.Name = "cInflation"
        Me.cInflation.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cInflation.Properties.Appearance.Options.UseFont = True
        Me.cInflation.Properties.Appearance.Options.UseTextOptions = True
        Me.cInflation.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.cInflation.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cInflation.Properties.AppearanceDropDown.Options.UseFont = True
        Me.cInflation.Properties.AppearanceDropDown.Options.UseTextOptions = True
        Me.cInflation.Properties.AppearanceDropDown.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.cInflation.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cInflation.Properties.DisplayFormat.FormatString = "c0"
        Me.cInflation.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cInflation.Properties.DropDownRows = 100
        Me.cInflation.Properties.HighlightedItemStyle = DevExpress.XtraEditors.HighlightStyle.Skinned
        Me.cInflation.Properties.Items.AddRange(New Object() {"None", "Future Purchase Option", "Simple Inflation 5%", "Compound - Lifetime - 5.0%", "Compound - Lifetime - 4.5%", "Compound - Lifetime - 4.0%", "Compound - Lifetime - 3.5%", "Compound - Lifetime - 3.0%", "Compound - Lifetime - 2.5%", "Compound - Lifetime - Buy-Up to Age 65 - 5.0%", "Compound - Lifetime - Buy-Up to Age 65 - 4.5%", "Compound - Lifetime - Buy-Up to Age 65 - 4.0%", "Compound - Lifetime - Buy-Up to Age 65 - 3.5%", "Compound - Lifetime - Buy-Up to Age 65 - 3.0%", "Compound - Lifetime - Buy-Up to Age 65 - 2.5%", "Compound - Lifetime - Buy-Up to Age 85 - 5.0%", "Compound - Lifetime - Buy-Up to Age 85 - 4.5%", "Compound - Lifetime - Buy-Up to Age 85 - 4.0%", "Compound - Lifetime - Buy-Up to Age 85 - 3.5%", "Compound - Lifetime - Buy-Up to Age 85 - 3.0%", "Compound - Lifetime - Buy-Up to Age 85 - 2.5%", "Compound - For 20 Years - 5.0%", "Compound 5.0% - Maximum Increase Cap - 2X", "Compound 5.0% - Maximum Increase Cap - 3X", "Compound 5.0% - Maximum Increase Cap - 4X", "Graded Compound - 5.0%", "Graded Compound - 3.0%"})
        Me.cInflation.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cInflation.Size = New System.Drawing.Size(228, 22)
        Me.cInflation.TabIndex = 53
        Me.sInflationImage.EditValue = resources.GetObject("sInflationImage.EditValue")
        Me.sInflationImage.Location = New System.Drawing.Point(265, 87)
        Me.sInflationImage.Name = "sInflationImage"
        Me.sInflationImage.Properties.AllowFocused = False
        Me.sInflationImage.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.sInflationImage.Properties.Appearance.Options.UseBackColor = True
        Me.sInflationImage.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.sInflationImage.Properties.ShowMenu = False
        Me.sInflationImage.Size = New System.Drawing.Size(16, 16)
        Me.sInflationImage.TabIndex = 109
        Me.cInflationImage.EditValue = resources.GetObject("cInflationImage.EditValue")
        Me.cInflationImage.Location = New System.Drawing.Point(265, 62)
        Me.cInflationImage.Name = "cInflationImage"
        Me.cInflationImage.Properties.AllowFocused = False
        Me.cInflationImage.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.cInflationImage.Properties.Appearance.Options.UseBackColor = True
        Me.cInflationImage.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.cInflationImage.Properties.ShowMenu = False
        Me.cInflationImage.Size = New System.Drawing.Size(16, 16)
        Me.cInflationImage.TabIndex = 0
        Me.InflationGridButton.AllowFocus = False
        Me.InflationGridButton.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.InflationGridButton.Appearance.Options.UseBackColor = True
        Me.InflationGridButton.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.InflationGridButton.ImageIndex = 0
        Me.InflationGridButton.ImageList = Me.ImageList1
        Me.InflationGridButton.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.InflationGridButton.Location = New System.Drawing.Point(3, 7)
        Me.InflationGridButton.Name = "InflationGridButton"
        Me.InflationGridButton.Size = New System.Drawing.Size(19, 11)
        SuperToolTip12.AllowHtmlText = DevExpress.Utils.DefaultBoolean.[True]
        ToolTipTitleItem12.Appearance.Image = CType(resources.GetObject("resource.Image2"), System.Drawing.Image)
        ToolTipTitleItem12.Appearance.Options.UseImage = True
        ToolTipTitleItem12.Image = CType(resources.GetObject("ToolTipTitleItem12.Image"), System.Drawing.Image)
        ToolTipTitleItem12.Text = "Show in the Premium Table"
        ToolTipItem12.LeftIndent = 6
        ToolTipItem12.Text = resources.GetString("ToolTipItem12.Text")
        SuperToolTip12.Items.Add(ToolTipTitleItem12)
        SuperToolTip12.Items.Add(ToolTipItem12)
        Me.InflationGridButton.SuperTip = SuperToolTip12
        Me.InflationGridButton.TabIndex = 240
        Me.InflationGridButton.TabStop = False
        Me.InflationGridButton.ToolTipController = Me.GridToolTipController
        Me.sMmb.EditValue = "$ 1,500 "
        Me.sMmb.EnterMoveNextControl = True
        Me.sMmb.Location = New System.Drawing.Point(4, 62)
        Me.sMmb.Name = "sMmb"
        Me.sMmb.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sMmb.Properties.Appearance.Options.UseFont = True
        Me.sMmb.Properties.Appearance.Options.UseTextOptions = True
        Me.sMmb.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.sMmb.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Ellipsis, "", -1, True, True, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, Nothing, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject1, "Select the Monthly Benefit (Advanced)", Nothing, Nothing, True), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", -1, True, True, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, Nothing, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject2, "Select the Monthly Benefit", Nothing, Nothing, True)})
        Me.sMmb.Properties.DisplayFormat.FormatString = "$  #,##0"
        Me.sMmb.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.sMmb.Properties.EditFormat.FormatString = "$  #,##0"
        Me.sMmb.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.sMmb.Properties.EditValueChangedDelay = 2000
        Me.sMmb.Properties.NullText = "0"
        Me.sMmb.Properties.NullValuePrompt = "0"
        Me.sMmb.Properties.NullValuePromptShowForEmptyValue = True
        Me.sMmb.Properties.PopupControl = Me.sMmbContainer
        Me.sMmb.Properties.PopupFormMinSize = New System.Drawing.Size(208, 195)
        Me.sMmb.Properties.PopupSizeable = False
        Me.sMmb.Properties.ShowPopupCloseButton = False
        Me.sMmb.Properties.SuppressMouseEventOnOuterMouseClick = True
        Me.sMmb.Properties.Tag = "1"
        Me.sMmb.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.sMmb.Size = New System.Drawing.Size(95, 22)
        Me.sMmb.TabIndex = 242
        Me.sMmb.Tag = "1"
        Me.sMmbContainer.Appearance.BackColor = System.Drawing.Color.Black
        Me.sMmbContainer.Appearance.Options.UseBackColor = True
        Me.sMmbContainer.AutoSize = True
        Me.sMmbContainer.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.sMmbContainer.Controls.Add(Me.sMmbWarningPanel)
        Me.sMmbContainer.Controls.Add(Me.sMmbListbox)
        Me.sMmbContainer.Location = New System.Drawing.Point(296, 39)
        Me.sMmbContainer.Margin = New System.Windows.Forms.Padding(0)
        Me.sMmbContainer.Name = "sMmbContainer"
        Me.sMmbContainer.Padding = New System.Windows.Forms.Padding(2)
        Me.sMmbContainer.Size = New System.Drawing.Size(504, 245)
        Me.sMmbContainer.TabIndex = 243
        Me.sMmbContainer.Tag = "1"
        Me.sMmbWarningPanel.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.sMmbWarningPanel.Appearance.Options.UseBackColor = True
        Me.sMmbWarningPanel.AutoSize = True
        Me.sMmbWarningPanel.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.sMmbWarningPanel.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.sMmbWarningPanel.Controls.Add(Me.LabelControl10)
        Me.sMmbWarningPanel.Controls.Add(Me.LabelControl11)
        Me.sMmbWarningPanel.Controls.Add(Me.LabelControl12)
        Me.sMmbWarningPanel.Location = New System.Drawing.Point(2, 164)
        Me.sMmbWarningPanel.Margin = New System.Windows.Forms.Padding(0)
        Me.sMmbWarningPanel.Name = "sMmbWarningPanel"
        Me.sMmbWarningPanel.Size = New System.Drawing.Size(500, 79)
        Me.sMmbWarningPanel.TabIndex = 247
        Me.LabelControl10.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(160, Byte), Integer))
        Me.LabelControl10.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.LabelControl10.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl10.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl10.Location = New System.Drawing.Point(0, 56)
        Me.LabelControl10.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(500, 23)
        Me.LabelControl10.TabIndex = 247
        Me.LabelControl10.Text = "If a yellow shaded Monthly Benefit is selected, you will also need to change the P" & _
            "olicy Limit."
        Me.LabelControl11.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(160, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(160, Byte), Integer))
        Me.LabelControl11.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.LabelControl11.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl11.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl11.Location = New System.Drawing.Point(0, 31)
        Me.LabelControl11.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(500, 23)
        Me.LabelControl11.TabIndex = 246
        Me.LabelControl11.Text = "Monthly Benefits shaded green are within the required ~2 to ~8 years."
        Me.LabelControl12.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(96, Byte), Integer), CType(CType(96, Byte), Integer), CType(CType(96, Byte), Integer))
        Me.LabelControl12.Appearance.BackColor2 = System.Drawing.Color.Black
        Me.LabelControl12.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.LabelControl12.Appearance.ForeColor = System.Drawing.Color.White
        Me.LabelControl12.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.LabelControl12.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl12.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelControl12.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl12.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.LabelControl12.Location = New System.Drawing.Point(0, 0)
        Me.LabelControl12.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(500, 29)
        Me.LabelControl12.TabIndex = 244
        Me.LabelControl12.Text = "The Policy Limit divided by the Monthly Benefit determines how long benefits last." & _
            ""
        Me.sMmbListbox.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(96, Byte), Integer), CType(CType(96, Byte), Integer), CType(CType(96, Byte), Integer))
        Me.sMmbListbox.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sMmbListbox.Appearance.Options.UseBackColor = True
        Me.sMmbListbox.Appearance.Options.UseFont = True
        Me.sMmbListbox.Appearance.Options.UseTextOptions = True
        Me.sMmbListbox.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.sMmbListbox.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.sMmbListbox.ColumnWidth = 50
        Me.sMmbListbox.HighlightedItemStyle = DevExpress.XtraEditors.HighlightStyle.Skinned
        Me.sMmbListbox.HotTrackItems = True
        Me.sMmbListbox.HotTrackSelectMode = DevExpress.XtraEditors.HotTrackSelectMode.SelectItemOnClick
        Me.sMmbListbox.ItemHeight = 16
        Me.sMmbListbox.Items.AddRange(New Object() {"", "", "", "", "", "   1,500 ", "   1,600 ", "   1,700 ", "   1,800 ", "   1,900 ", "   2,000 ", "   2,100 ", "   2,200 ", "   2,300 ", "   2,400 ", "   2,500 ", "   2,600 ", "   2,700 ", "   2,800 ", "   2,900 ", "   3,000 ", "   3,100 ", "   3,200 ", "   3,300 ", "   3,400 ", "   3,500 ", "   3,600 ", "   3,700 ", "   3,800 ", "   3,900 ", "   4,000 ", "   4,100 ", "   4,200 ", "   4,300 ", "   4,400 ", "   4,500 ", "   4,600 ", "   4,700 ", "   4,800 ", "   4,900 ", "   5,000 ", "   5,100 ", "   5,200 ", "   5,300 ", "   5,400 ", "   5,500 ", "   5,600 ", "   5,700 ", "   5,800 ", "   5,900 ", "   6,000 ", "   6,100 ", "   6,200 ", "   6,300 ", "   6,400 ", "   6,500 ", "   6,600 ", "   6,700 ", "   6,800 ", "   6,900 ", "   7,000 ", "   7,100 ", "   7,200 ", "   7,300 ", "   7,400 ", "   7,500 ", "   7,600 ", "   7,700 ", "   7,800 ", "   7,900 ", "   8,000 ", "   8,100 ", "   8,200 ", "   8,300 ", "   8,400 ", "   8,500 ", "   8,600 ", "   8,700 ", "   8,800 ", "   8,900 ", "   9,000 ", "   9,100 ", "   9,200 ", "   9,300 ", "   9,400 ", "   9,500 ", "   9,600 ", "   9,700 ", "   9,800 ", "   9,900 ", " 10,000 "})
        Me.sMmbListbox.Location = New System.Drawing.Point(2, 2)
        Me.sMmbListbox.Margin = New System.Windows.Forms.Padding(0)
        Me.sMmbListbox.MultiColumn = True
        Me.sMmbListbox.Name = "sMmbListbox"
        Me.sMmbListbox.Size = New System.Drawing.Size(500, 160)
        Me.sMmbListbox.TabIndex = 242
        Me.sMmbListbox.Tag = "1"
        Me.cMmb.EditValue = "$ 1,500 "
        Me.cMmb.EnterMoveNextControl = True
        Me.cMmb.Location = New System.Drawing.Point(4, 37)
        Me.cMmb.Name = "cMmb"
        Me.cMmb.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cMmb.Properties.Appearance.Options.UseFont = True
        Me.cMmb.Properties.Appearance.Options.UseTextOptions = True
        Me.cMmb.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.cMmb.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Ellipsis, "", -1, True, True, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, Nothing, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject3, "Select the Monthly Benefit (Advanced)", Nothing, Nothing, True), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", -1, True, True, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, Nothing, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject4, "Select the Monthly Benefit", Nothing, Nothing, True)})
        Me.cMmb.Properties.DisplayFormat.FormatString = "$  #,##0"
        Me.cMmb.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cMmb.Properties.EditFormat.FormatString = "$  #,##0"
        Me.cMmb.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cMmb.Properties.EditValueChangedDelay = 2000
        Me.cMmb.Properties.NullText = "0"
        Me.cMmb.Properties.NullValuePrompt = "0"
        Me.cMmb.Properties.NullValuePromptShowForEmptyValue = True
        Me.cMmb.Properties.PopupControl = Me.cMmbContainer
        Me.cMmb.Properties.PopupSizeable = False
        Me.cMmb.Properties.ShowPopupCloseButton = False
        Me.cMmb.Properties.SuppressMouseEventOnOuterMouseClick = True
        Me.cMmb.Properties.Tag = "0"
        Me.cMmb.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.cMmb.Size = New System.Drawing.Size(95, 22)
        Me.cMmb.TabIndex = 242
        Me.cMmb.Tag = "0"
        Me.cMmbContainer.Appearance.BackColor = System.Drawing.Color.Black
        Me.cMmbContainer.Appearance.Options.UseBackColor = True
        Me.cMmbContainer.AutoSize = True
        Me.cMmbContainer.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.cMmbContainer.Controls.Add(Me.cMmbListbox)
        Me.cMmbContainer.Controls.Add(Me.cMmbWarningPanel)
        Me.cMmbContainer.Location = New System.Drawing.Point(323, 57)
        Me.cMmbContainer.Margin = New System.Windows.Forms.Padding(0)
        Me.cMmbContainer.Name = "cMmbContainer"
        Me.cMmbContainer.Padding = New System.Windows.Forms.Padding(2)
        Me.cMmbContainer.Size = New System.Drawing.Size(504, 245)
        Me.cMmbContainer.TabIndex = 243
        Me.cMmbContainer.Tag = "0"
        Me.cMmbListbox.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(96, Byte), Integer), CType(CType(96, Byte), Integer), CType(CType(96, Byte), Integer))
        Me.cMmbListbox.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cMmbListbox.Appearance.Options.UseBackColor = True
        Me.cMmbListbox.Appearance.Options.UseFont = True
        Me.cMmbListbox.Appearance.Options.UseTextOptions = True
        Me.cMmbListbox.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.cMmbListbox.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.cMmbListbox.ColumnWidth = 50
        Me.cMmbListbox.HighlightedItemStyle = DevExpress.XtraEditors.HighlightStyle.Skinned
        Me.cMmbListbox.HotTrackItems = True
        Me.cMmbListbox.HotTrackSelectMode = DevExpress.XtraEditors.HotTrackSelectMode.SelectItemOnClick
        Me.cMmbListbox.ItemHeight = 16
        Me.cMmbListbox.Items.AddRange(New Object() {"", "", "", "", "", "   1,500 ", "   1,600 ", "   1,700 ", "   1,800 ", "   1,900 ", "   2,000 ", "   2,100 ", "   2,200 ", "   2,300 ", "   2,400 ", "   2,500 ", "   2,600 ", "   2,700 ", "   2,800 ", "   2,900 ", "   3,000 ", "   3,100 ", "   3,200 ", "   3,300 ", "   3,400 ", "   3,500 ", "   3,600 ", "   3,700 ", "   3,800 ", "   3,900 ", "   4,000 ", "   4,100 ", "   4,200 ", "   4,300 ", "   4,400 ", "   4,500 ", "   4,600 ", "   4,700 ", "   4,800 ", "   4,900 ", "   5,000 ", "   5,100 ", "   5,200 ", "   5,300 ", "   5,400 ", "   5,500 ", "   5,600 ", "   5,700 ", "   5,800 ", "   5,900 ", "   6,000 ", "   6,100 ", "   6,200 ", "   6,300 ", "   6,400 ", "   6,500 ", "   6,600 ", "   6,700 ", "   6,800 ", "   6,900 ", "   7,000 ", "   7,100 ", "   7,200 ", "   7,300 ", "   7,400 ", "   7,500 ", "   7,600 ", "   7,700 ", "   7,800 ", "   7,900 ", "   8,000 ", "   8,100 ", "   8,200 ", "   8,300 ", "   8,400 ", "   8,500 ", "   8,600 ", "   8,700 ", "   8,800 ", "   8,900 ", "   9,000 ", "   9,100 ", "   9,200 ", "   9,300 ", "   9,400 ", "   9,500 ", "   9,600 ", "   9,700 ", "   9,800 ", "   9,900 ", " 10,000 "})
        Me.cMmbListbox.Location = New System.Drawing.Point(2, 2)
        Me.cMmbListbox.LookAndFeel.SkinName = "Custom"
        Me.cMmbListbox.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.cMmbListbox.LookAndFeel.UseDefaultLookAndFeel = False
        Me.cMmbListbox.Margin = New System.Windows.Forms.Padding(0)
        Me.cMmbListbox.MultiColumn = True
        Me.cMmbListbox.Name = "cMmbListbox"
        Me.cMmbListbox.Size = New System.Drawing.Size(500, 160)
        Me.cMmbListbox.TabIndex = 242
        Me.cMmbListbox.Tag = "0"
        Me.cMmbWarningPanel.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.cMmbWarningPanel.Appearance.Options.UseBackColor = True
        Me.cMmbWarningPanel.AutoSize = True
        Me.cMmbWarningPanel.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.cMmbWarningPanel.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.cMmbWarningPanel.Controls.Add(Me.LabelControl7)
        Me.cMmbWarningPanel.Controls.Add(Me.LabelControl8)
        Me.cMmbWarningPanel.Controls.Add(Me.LabelControl9)
        Me.cMmbWarningPanel.Location = New System.Drawing.Point(2, 164)
        Me.cMmbWarningPanel.Margin = New System.Windows.Forms.Padding(0)
        Me.cMmbWarningPanel.Name = "cMmbWarningPanel"
        Me.cMmbWarningPanel.Size = New System.Drawing.Size(500, 79)
        Me.cMmbWarningPanel.TabIndex = 246
        Me.LabelControl7.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(160, Byte), Integer))
        Me.LabelControl7.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.LabelControl7.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl7.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl7.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.LabelControl7.Location = New System.Drawing.Point(0, 56)
        Me.LabelControl7.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(500, 23)
        Me.LabelControl7.TabIndex = 247
        Me.LabelControl7.Text = "If a yellow shaded Monthly Benefit is selected, you will also need to change the P" & _
            "olicy Limit."
        Me.LabelControl8.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(160, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(160, Byte), Integer))
        Me.LabelControl8.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.LabelControl8.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl8.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl8.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.LabelControl8.Location = New System.Drawing.Point(0, 31)
        Me.LabelControl8.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(500, 23)
        Me.LabelControl8.TabIndex = 246
        Me.LabelControl8.Text = "Monthly Benefits shaded green are within the required ~2 to ~8 years."
        Me.LabelControl9.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(96, Byte), Integer), CType(CType(96, Byte), Integer), CType(CType(96, Byte), Integer))
        Me.LabelControl9.Appearance.BackColor2 = System.Drawing.Color.Black
        Me.LabelControl9.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.LabelControl9.Appearance.ForeColor = System.Drawing.Color.White
        Me.LabelControl9.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.LabelControl9.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl9.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelControl9.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl9.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.LabelControl9.Location = New System.Drawing.Point(0, 0)
        Me.LabelControl9.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(500, 29)
        Me.LabelControl9.TabIndex = 244
        Me.LabelControl9.Text = "The Policy Limit divided by the Monthly Benefit determines how long benefits last." & _
            ""
        Me.HhcGroupPanel.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HhcGroupPanel.AppearanceCaption.Options.UseFont = True
        Me.HhcGroupPanel.Controls.Add(Me.PanelControl4)
        Me.HhcGroupPanel.Controls.Add(Me.CashFirstHHCCombosPanel)
        Me.HhcGroupPanel.Controls.Add(Me.AlfPanel)
        Me.HhcGroupPanel.Controls.Add(Me.PanelControl2)
        Me.HhcGroupPanel.Location = New System.Drawing.Point(7, 276)
        Me.HhcGroupPanel.Name = "HhcGroupPanel"
        Me.HhcGroupPanel.Size = New System.Drawing.Size(510, 137)
        Me.HhcGroupPanel.TabIndex = 278
        Me.HhcGroupPanel.Text = "Monthly Benefit Adjustment Options"
        Me.PanelControl4.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PanelControl4.Appearance.Options.UseBackColor = True
        Me.PanelControl4.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl4.Controls.Add(Me.hhcMaxLabel)
        Me.PanelControl4.Controls.Add(Me.cHhcMaxLabel)
        Me.PanelControl4.Controls.Add(Me.sHhcMaxImage)
        Me.PanelControl4.Controls.Add(Me.hhcMaxDivider)
        Me.PanelControl4.Controls.Add(Me.tHhcMaxLabel)
        Me.PanelControl4.Controls.Add(Me.sHhcMaxLabel)
        Me.PanelControl4.Controls.Add(Me.cHhcMaxImage)
        Me.PanelControl4.Controls.Add(Me.tHhcMaxImage)
        Me.PanelControl4.Location = New System.Drawing.Point(409, 22)
        Me.PanelControl4.Name = "PanelControl4"
        Me.PanelControl4.Size = New System.Drawing.Size(97, 115)
        Me.PanelControl4.TabIndex = 279
        Me.hhcMaxLabel.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.hhcMaxLabel.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hhcMaxLabel.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.hhcMaxLabel.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.hhcMaxLabel.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.hhcMaxLabel.Location = New System.Drawing.Point(0, 0)
        Me.hhcMaxLabel.Name = "hhcMaxLabel"
        Me.hhcMaxLabel.Size = New System.Drawing.Size(97, 37)
        Me.hhcMaxLabel.TabIndex = 277
        Me.hhcMaxLabel.Text = "Professional HHC  (Monthly)"
        Me.cHhcMaxLabel.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.cHhcMaxLabel.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cHhcMaxLabel.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(120, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(120, Byte), Integer))
        Me.cHhcMaxLabel.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.cHhcMaxLabel.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
    End Sub
End Class
