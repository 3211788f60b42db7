Partial Class Quote_Inputs_Universal
    Inherits DevExpress.XtraEditors.XtraUserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Private Sub InitializeComponentPart8()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Quote_Inputs_Universal))
        Dim SuperToolTip19 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem19 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem19 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SerializableAppearanceObject5 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SuperToolTip20 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem20 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem20 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Me.cBenefitPeriodYears5.Size = New System.Drawing.Size(19, 19)
        Me.cBenefitPeriodYears5.TabIndex = 70
        Me.cBenefitPeriodYears5.TabStop = False
        Me.cBenefitPeriodUseMLB.Location = New System.Drawing.Point(70, 105)
        Me.cBenefitPeriodUseMLB.Name = "cBenefitPeriodUseMLB"
        Me.cBenefitPeriodUseMLB.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.cBenefitPeriodUseMLB.Properties.Appearance.Options.UseBackColor = True
        Me.cBenefitPeriodUseMLB.Properties.AutoHeight = False
        Me.cBenefitPeriodUseMLB.Properties.Caption = ""
        Me.cBenefitPeriodUseMLB.Properties.RadioGroupIndex = 1
        Me.cBenefitPeriodUseMLB.Size = New System.Drawing.Size(19, 19)
        Me.cBenefitPeriodUseMLB.TabIndex = 74
        Me.cBenefitPeriodUseMLB.TabStop = False
        Me.sBenefitPeriodUseMLB.Location = New System.Drawing.Point(87, 105)
        Me.sBenefitPeriodUseMLB.Name = "sBenefitPeriodUseMLB"
        Me.sBenefitPeriodUseMLB.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.sBenefitPeriodUseMLB.Properties.Appearance.Options.UseBackColor = True
        Me.sBenefitPeriodUseMLB.Properties.AutoHeight = False
        Me.sBenefitPeriodUseMLB.Properties.Caption = ""
        Me.sBenefitPeriodUseMLB.Properties.RadioGroupIndex = 2
        Me.sBenefitPeriodUseMLB.Size = New System.Drawing.Size(19, 19)
        Me.sBenefitPeriodUseMLB.TabIndex = 82
        Me.sBenefitPeriodUseMLB.TabStop = False
        Me.sBenefitPeriodYears2.EditValue = True
        Me.sBenefitPeriodYears2.Location = New System.Drawing.Point(87, 28)
        Me.sBenefitPeriodYears2.Name = "sBenefitPeriodYears2"
        Me.sBenefitPeriodYears2.Properties.AutoHeight = False
        Me.sBenefitPeriodYears2.Properties.Caption = ""
        Me.sBenefitPeriodYears2.Properties.CheckStyle = CType(-1, DevExpress.XtraEditors.Controls.CheckStyles)
        Me.sBenefitPeriodYears2.Properties.RadioGroupIndex = 2
        Me.sBenefitPeriodYears2.Size = New System.Drawing.Size(19, 19)
        Me.sBenefitPeriodYears2.TabIndex = 75
        Me.sBenefitPeriodYears3.Location = New System.Drawing.Point(87, 43)
        Me.sBenefitPeriodYears3.Name = "sBenefitPeriodYears3"
        Me.sBenefitPeriodYears3.Properties.AutoHeight = False
        Me.sBenefitPeriodYears3.Properties.Caption = ""
        Me.sBenefitPeriodYears3.Properties.CheckStyle = CType(-1, DevExpress.XtraEditors.Controls.CheckStyles)
        Me.sBenefitPeriodYears3.Properties.RadioGroupIndex = 2
        Me.sBenefitPeriodYears3.Size = New System.Drawing.Size(19, 19)
        Me.sBenefitPeriodYears3.TabIndex = 76
        Me.sBenefitPeriodYears3.TabStop = False
        Me.sBenefitPeriodYears6.Location = New System.Drawing.Point(87, 88)
        Me.sBenefitPeriodYears6.Name = "sBenefitPeriodYears6"
        Me.sBenefitPeriodYears6.Properties.AutoHeight = False
        Me.sBenefitPeriodYears6.Properties.Caption = ""
        Me.sBenefitPeriodYears6.Properties.CheckStyle = CType(-1, DevExpress.XtraEditors.Controls.CheckStyles)
        Me.sBenefitPeriodYears6.Properties.RadioGroupIndex = 2
        Me.sBenefitPeriodYears6.Size = New System.Drawing.Size(19, 19)
        Me.sBenefitPeriodYears6.TabIndex = 79
        Me.sBenefitPeriodYears6.TabStop = False
        Me.sBenefitPeriodYears4.Location = New System.Drawing.Point(87, 58)
        Me.sBenefitPeriodYears4.Name = "sBenefitPeriodYears4"
        Me.sBenefitPeriodYears4.Properties.AutoHeight = False
        Me.sBenefitPeriodYears4.Properties.Caption = ""
        Me.sBenefitPeriodYears4.Properties.CheckStyle = CType(-1, DevExpress.XtraEditors.Controls.CheckStyles)
        Me.sBenefitPeriodYears4.Properties.RadioGroupIndex = 2
        Me.sBenefitPeriodYears4.Size = New System.Drawing.Size(19, 19)
        Me.sBenefitPeriodYears4.TabIndex = 77
        Me.sBenefitPeriodYears4.TabStop = False
        Me.sBenefitPeriodYears5.Location = New System.Drawing.Point(87, 73)
        Me.sBenefitPeriodYears5.Name = "sBenefitPeriodYears5"
        Me.sBenefitPeriodYears5.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.sBenefitPeriodYears5.Properties.Appearance.Options.UseBackColor = True
        Me.sBenefitPeriodYears5.Properties.AutoHeight = False
        Me.sBenefitPeriodYears5.Properties.Caption = ""
        Me.sBenefitPeriodYears5.Properties.CheckStyle = CType(-1, DevExpress.XtraEditors.Controls.CheckStyles)
        Me.sBenefitPeriodYears5.Properties.RadioGroupIndex = 2
        Me.sBenefitPeriodYears5.Size = New System.Drawing.Size(19, 19)
        Me.sBenefitPeriodYears5.TabIndex = 78
        Me.sBenefitPeriodYears5.TabStop = False
        Me.PanelControl7.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl7.Controls.Add(Me.BenefitPeriodLabel)
        Me.PanelControl7.Controls.Add(Me.cBenefitImage)
        Me.PanelControl7.Controls.Add(Me.sBenefitImage)
        Me.PanelControl7.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl7.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl7.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelControl7.Name = "PanelControl7"
        Me.PanelControl7.Size = New System.Drawing.Size(114, 26)
        Me.PanelControl7.TabIndex = 277
        Me.BenefitPeriodLabel.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.BenefitPeriodLabel.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BenefitPeriodLabel.Location = New System.Drawing.Point(25, 4)
        Me.BenefitPeriodLabel.Name = "BenefitPeriodLabel"
        Me.BenefitPeriodLabel.Size = New System.Drawing.Size(36, 16)
        Me.BenefitPeriodLabel.TabIndex = 252
        Me.BenefitPeriodLabel.Text = "Period"
        Me.cBenefitImage.EditValue = CType(resources.GetObject("cBenefitImage.EditValue"), Object)
        Me.cBenefitImage.Location = New System.Drawing.Point(72, 5)
        Me.cBenefitImage.Name = "cBenefitImage"
        Me.cBenefitImage.Properties.AllowFocused = False
        Me.cBenefitImage.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.cBenefitImage.Properties.Appearance.Options.UseBackColor = True
        Me.cBenefitImage.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.cBenefitImage.Properties.ShowMenu = False
        Me.cBenefitImage.Size = New System.Drawing.Size(16, 16)
        Me.cBenefitImage.TabIndex = 0
        Me.sBenefitImage.EditValue = CType(resources.GetObject("sBenefitImage.EditValue"), Object)
        Me.sBenefitImage.Location = New System.Drawing.Point(89, 5)
        Me.sBenefitImage.Name = "sBenefitImage"
        Me.sBenefitImage.Properties.AllowFocused = False
        Me.sBenefitImage.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.sBenefitImage.Properties.Appearance.Options.UseBackColor = True
        Me.sBenefitImage.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.sBenefitImage.Properties.ShowMenu = False
        Me.sBenefitImage.Size = New System.Drawing.Size(16, 16)
        Me.sBenefitImage.TabIndex = 109
        Me.targetIndicatorButton.AllowFocus = False
        Me.targetIndicatorButton.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.targetIndicatorButton.ImageIndex = 0
        Me.targetIndicatorButton.ImageList = Me.ImageCollection3232
        Me.targetIndicatorButton.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.targetIndicatorButton.Location = New System.Drawing.Point(35, 113)
        Me.targetIndicatorButton.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.targetIndicatorButton.Name = "targetIndicatorButton"
        Me.targetIndicatorButton.Size = New System.Drawing.Size(40, 40)
        Me.targetIndicatorButton.TabIndex = 295
        Me.targetIndicatorButton.ToolTip = "The Find Target Premium feature is currently enabled.  Click here to change or di" & _
    "sable the target premium(s)."
        Me.targetIndicatorButton.ToolTipController = Me.ToolTipController1
        Me.targetIndicatorButton.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        Me.targetIndicatorButton.Visible = False
        Me.MmbPanel.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.MmbPanel.Appearance.Options.UseBackColor = True
        Me.MmbPanel.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.MmbPanel.Controls.Add(Me.sMmb)
        Me.MmbPanel.Controls.Add(Me.PanelControl10)
        Me.MmbPanel.Controls.Add(Me.cMmb)
        Me.MmbPanel.Controls.Add(Me.cMmbImage)
        Me.MmbPanel.Controls.Add(Me.sMmbImage)
        Me.MmbPanel.Controls.Add(Me.tMmbLabel)
        Me.MmbPanel.Controls.Add(Me.tMmbImage)
        Me.MmbPanel.Controls.Add(Me.mmbMaxDivider)
        Me.MmbPanel.Location = New System.Drawing.Point(130, 22)
        Me.MmbPanel.Name = "MmbPanel"
        Me.MmbPanel.Size = New System.Drawing.Size(120, 115)
        Me.MmbPanel.TabIndex = 291
        Me.PanelControl10.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl10.Controls.Add(Me.MaximumBenefitsMmbGridButton)
        Me.PanelControl10.Controls.Add(Me.MaximumBenefitsMmbLabel)
        Me.PanelControl10.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl10.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl10.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelControl10.Name = "PanelControl10"
        Me.PanelControl10.Size = New System.Drawing.Size(120, 26)
        Me.PanelControl10.TabIndex = 277
        Me.MaximumBenefitsMmbGridButton.AllowFocus = False
        Me.MaximumBenefitsMmbGridButton.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.MaximumBenefitsMmbGridButton.Appearance.BorderColor = System.Drawing.Color.Transparent
        Me.MaximumBenefitsMmbGridButton.Appearance.ForeColor = System.Drawing.Color.Transparent
        Me.MaximumBenefitsMmbGridButton.Appearance.Options.UseBackColor = True
        Me.MaximumBenefitsMmbGridButton.Appearance.Options.UseBorderColor = True
        Me.MaximumBenefitsMmbGridButton.Appearance.Options.UseForeColor = True
        Me.MaximumBenefitsMmbGridButton.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.MaximumBenefitsMmbGridButton.ImageIndex = 0
        Me.MaximumBenefitsMmbGridButton.ImageList = Me.ImageList1
        Me.MaximumBenefitsMmbGridButton.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.MaximumBenefitsMmbGridButton.Location = New System.Drawing.Point(0, 7)
        Me.MaximumBenefitsMmbGridButton.Name = "MaximumBenefitsMmbGridButton"
        Me.MaximumBenefitsMmbGridButton.Size = New System.Drawing.Size(19, 11)
        SuperToolTip19.AllowHtmlText = DevExpress.Utils.DefaultBoolean.[True]
        ToolTipTitleItem19.Appearance.Image = CType(resources.GetObject("resource.Image9"), System.Drawing.Image)
        ToolTipTitleItem19.Appearance.Options.UseImage = True
        ToolTipTitleItem19.Image = CType(resources.GetObject("ToolTipTitleItem19.Image"), System.Drawing.Image)
        ToolTipTitleItem19.Text = "Show in the Premium Table"
        ToolTipItem19.LeftIndent = 6
        ToolTipItem19.Text = resources.GetString("ToolTipItem19.Text")
        SuperToolTip19.Items.Add(ToolTipTitleItem19)
        SuperToolTip19.Items.Add(ToolTipItem19)
        Me.MaximumBenefitsMmbGridButton.SuperTip = SuperToolTip19
        Me.MaximumBenefitsMmbGridButton.TabIndex = 241
        Me.MaximumBenefitsMmbGridButton.TabStop = False
        Me.MaximumBenefitsMmbGridButton.ToolTipController = Me.GridToolTipController
        Me.MaximumBenefitsMmbLabel.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.MaximumBenefitsMmbLabel.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaximumBenefitsMmbLabel.Location = New System.Drawing.Point(21, 4)
        Me.MaximumBenefitsMmbLabel.Name = "MaximumBenefitsMmbLabel"
        Me.MaximumBenefitsMmbLabel.Size = New System.Drawing.Size(87, 16)
        Me.MaximumBenefitsMmbLabel.TabIndex = 252
        Me.MaximumBenefitsMmbLabel.Text = "Monthly Benefit"
        Me.cMmbImage.EditValue = CType(resources.GetObject("cMmbImage.EditValue"), Object)
        Me.cMmbImage.Location = New System.Drawing.Point(100, 40)
        Me.cMmbImage.Name = "cMmbImage"
        Me.cMmbImage.Properties.AllowFocused = False
        Me.cMmbImage.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.cMmbImage.Properties.Appearance.Options.UseBackColor = True
        Me.cMmbImage.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.cMmbImage.Properties.ShowMenu = False
        Me.cMmbImage.Size = New System.Drawing.Size(16, 16)
        Me.cMmbImage.TabIndex = 0
        Me.cMmbImage.Tag = "0"
        Me.sMmbImage.EditValue = CType(resources.GetObject("sMmbImage.EditValue"), Object)
        Me.sMmbImage.Location = New System.Drawing.Point(100, 65)
        Me.sMmbImage.Name = "sMmbImage"
        Me.sMmbImage.Properties.AllowFocused = False
        Me.sMmbImage.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.sMmbImage.Properties.Appearance.Options.UseBackColor = True
        Me.sMmbImage.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.sMmbImage.Properties.ShowMenu = False
        Me.sMmbImage.Size = New System.Drawing.Size(16, 16)
        Me.sMmbImage.TabIndex = 109
        Me.sMmbImage.Tag = "1"
        Me.tMmbLabel.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.tMmbLabel.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tMmbLabel.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(120, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(120, Byte), Integer))
        Me.tMmbLabel.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.tMmbLabel.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.tMmbLabel.Location = New System.Drawing.Point(6, 93)
        Me.tMmbLabel.Name = "tMmbLabel"
        Me.tMmbLabel.Size = New System.Drawing.Size(57, 16)
        Me.tMmbLabel.TabIndex = 259
        Me.tMmbLabel.Text = "$88,888"
        Me.tMmbImage.EditValue = CType(resources.GetObject("tMmbImage.EditValue"), Object)
        Me.tMmbImage.Location = New System.Drawing.Point(100, 93)
        Me.tMmbImage.Name = "tMmbImage"
        Me.tMmbImage.Properties.AllowFocused = False
        Me.tMmbImage.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.tMmbImage.Properties.Appearance.Options.UseBackColor = True
        Me.tMmbImage.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.tMmbImage.Properties.ShowMenu = False
        Me.tMmbImage.Size = New System.Drawing.Size(16, 16)
        Me.tMmbImage.TabIndex = 260
        Me.mmbMaxDivider.Location = New System.Drawing.Point(4, 89)
        Me.mmbMaxDivider.Name = "mmbMaxDivider"
        Me.mmbMaxDivider.Size = New System.Drawing.Size(112, 3)
        Me.mmbMaxDivider.TabIndex = 275
        Me.PolicyMaximumsPanel.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PolicyMaximumsPanel.Appearance.Options.UseBackColor = True
        Me.PolicyMaximumsPanel.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PolicyMaximumsPanel.Controls.Add(Me.cPolicyMaxLabel)
        Me.PolicyMaximumsPanel.Controls.Add(Me.PolicyMaxDivider)
        Me.PolicyMaximumsPanel.Controls.Add(Me.PanelControl5)
        Me.PolicyMaximumsPanel.Controls.Add(Me.sPolicyMaxLabel)
        Me.PolicyMaximumsPanel.Controls.Add(Me.tPolicyMaxImage)
        Me.PolicyMaximumsPanel.Controls.Add(Me.cPolicyMaxImage)
        Me.PolicyMaximumsPanel.Controls.Add(Me.tPolicyMaxLabel)
        Me.PolicyMaximumsPanel.Controls.Add(Me.sPolicyMaxImage)
        Me.PolicyMaximumsPanel.Location = New System.Drawing.Point(648, 22)
        Me.PolicyMaximumsPanel.LookAndFeel.SkinName = "Black"
        Me.PolicyMaximumsPanel.Name = "PolicyMaximumsPanel"
        Me.PolicyMaximumsPanel.Size = New System.Drawing.Size(100, 135)
        Me.PolicyMaximumsPanel.TabIndex = 278
        Me.cPolicyMaxLabel.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.cPolicyMaxLabel.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cPolicyMaxLabel.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(120, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(120, Byte), Integer))
        Me.cPolicyMaxLabel.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.cPolicyMaxLabel.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.cPolicyMaxLabel.Location = New System.Drawing.Point(1, 40)
        Me.cPolicyMaxLabel.Name = "cPolicyMaxLabel"
        Me.cPolicyMaxLabel.Size = New System.Drawing.Size(75, 16)
        Me.cPolicyMaxLabel.TabIndex = 252
        Me.cPolicyMaxLabel.Text = "$8,888,888"
        Me.PolicyMaxDivider.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PolicyMaxDivider.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(120, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(120, Byte), Integer))
        Me.PolicyMaxDivider.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(52, Byte), Integer), CType(CType(47, Byte), Integer), CType(CType(22, Byte), Integer))
        Me.PolicyMaxDivider.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.PolicyMaxDivider.Appearance.Options.UseBackColor = True
        Me.PolicyMaxDivider.Appearance.Options.UseBorderColor = True
        Me.PolicyMaxDivider.Appearance.Options.UseForeColor = True
        Me.PolicyMaxDivider.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.PolicyMaxDivider.Location = New System.Drawing.Point(3, 91)
        Me.PolicyMaxDivider.Name = "PolicyMaxDivider"
        Me.PolicyMaxDivider.Size = New System.Drawing.Size(94, 3)
        Me.PolicyMaxDivider.TabIndex = 274
        Me.PanelControl5.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl5.Controls.Add(Me.PolicyMaxLabel)
        Me.PanelControl5.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl5.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl5.Name = "PanelControl5"
        Me.PanelControl5.Size = New System.Drawing.Size(100, 25)
        Me.PanelControl5.TabIndex = 280
        Me.PolicyMaxLabel.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PolicyMaxLabel.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PolicyMaxLabel.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.PolicyMaxLabel.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.PolicyMaxLabel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PolicyMaxLabel.Location = New System.Drawing.Point(0, 0)
        Me.PolicyMaxLabel.Name = "PolicyMaxLabel"
        Me.PolicyMaxLabel.Size = New System.Drawing.Size(100, 25)
        Me.PolicyMaxLabel.TabIndex = 277
        Me.PolicyMaxLabel.Text = "Policy Limit"
        Me.sPolicyMaxLabel.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.sPolicyMaxLabel.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sPolicyMaxLabel.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(120, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(120, Byte), Integer))
        Me.sPolicyMaxLabel.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.sPolicyMaxLabel.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.sPolicyMaxLabel.Location = New System.Drawing.Point(1, 66)
        Me.sPolicyMaxLabel.Name = "sPolicyMaxLabel"
        Me.sPolicyMaxLabel.Size = New System.Drawing.Size(75, 16)
        Me.sPolicyMaxLabel.TabIndex = 252
        Me.sPolicyMaxLabel.Text = "$8,888,888"
        Me.tPolicyMaxImage.EditValue = CType(resources.GetObject("tPolicyMaxImage.EditValue"), Object)
        Me.tPolicyMaxImage.Location = New System.Drawing.Point(80, 95)
        Me.tPolicyMaxImage.Name = "tPolicyMaxImage"
        Me.tPolicyMaxImage.Properties.AllowFocused = False
        Me.tPolicyMaxImage.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.tPolicyMaxImage.Properties.Appearance.Options.UseBackColor = True
        Me.tPolicyMaxImage.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.tPolicyMaxImage.Properties.ShowMenu = False
        Me.tPolicyMaxImage.Size = New System.Drawing.Size(16, 16)
        Me.tPolicyMaxImage.TabIndex = 254
        Me.cPolicyMaxImage.EditValue = CType(resources.GetObject("cPolicyMaxImage.EditValue"), Object)
        Me.cPolicyMaxImage.Location = New System.Drawing.Point(81, 40)
        Me.cPolicyMaxImage.Name = "cPolicyMaxImage"
        Me.cPolicyMaxImage.Properties.AllowFocused = False
        Me.cPolicyMaxImage.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.cPolicyMaxImage.Properties.Appearance.Options.UseBackColor = True
        Me.cPolicyMaxImage.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.cPolicyMaxImage.Properties.ShowMenu = False
        Me.cPolicyMaxImage.Size = New System.Drawing.Size(16, 16)
        Me.cPolicyMaxImage.TabIndex = 250
        Me.tPolicyMaxLabel.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.tPolicyMaxLabel.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tPolicyMaxLabel.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(120, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(120, Byte), Integer))
        Me.tPolicyMaxLabel.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.tPolicyMaxLabel.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.tPolicyMaxLabel.Location = New System.Drawing.Point(1, 95)
        Me.tPolicyMaxLabel.Name = "tPolicyMaxLabel"
        Me.tPolicyMaxLabel.Size = New System.Drawing.Size(75, 16)
        Me.tPolicyMaxLabel.TabIndex = 253
        Me.tPolicyMaxLabel.Text = "$8,888,888"
        Me.sPolicyMaxImage.EditValue = CType(resources.GetObject("sPolicyMaxImage.EditValue"), Object)
        Me.sPolicyMaxImage.Location = New System.Drawing.Point(80, 66)
        Me.sPolicyMaxImage.Name = "sPolicyMaxImage"
        Me.sPolicyMaxImage.Properties.AllowFocused = False
        Me.sPolicyMaxImage.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.sPolicyMaxImage.Properties.Appearance.Options.UseBackColor = True
        Me.sPolicyMaxImage.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.sPolicyMaxImage.Properties.ShowMenu = False
        Me.sPolicyMaxImage.Size = New System.Drawing.Size(16, 16)
        Me.sPolicyMaxImage.TabIndex = 251
        Me.sMaxPickerButton.AllowFocus = False
        Me.sMaxPickerButton.Appearance.BackColor = System.Drawing.Color.Yellow
        Me.sMaxPickerButton.Appearance.Options.UseBackColor = True
        Me.sMaxPickerButton.Appearance.Options.UseTextOptions = True
        Me.sMaxPickerButton.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.sMaxPickerButton.Image = CType(resources.GetObject("sMaxPickerButton.Image"), System.Drawing.Image)
        Me.sMaxPickerButton.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleRight
        Me.sMaxPickerButton.Location = New System.Drawing.Point(20, 84)
        Me.sMaxPickerButton.LookAndFeel.SkinName = "Universal"
        Me.sMaxPickerButton.LookAndFeel.UseDefaultLookAndFeel = False
        Me.sMaxPickerButton.Name = "sMaxPickerButton"
        Me.sMaxPickerButton.Size = New System.Drawing.Size(75, 22)
        Me.sMaxPickerButton.TabIndex = 276
        Me.sMaxPickerButton.Tag = "1"
        Me.sMaxPickerButton.Text = "Pick Max"
        Me.sMaxPickerButton.Visible = False
        Me.cMaxPickerButton.AllowFocus = False
        Me.cMaxPickerButton.Appearance.BackColor = System.Drawing.Color.Yellow
        Me.cMaxPickerButton.Appearance.Options.UseBackColor = True
        Me.cMaxPickerButton.Appearance.Options.UseTextOptions = True
        Me.cMaxPickerButton.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.cMaxPickerButton.Image = CType(resources.GetObject("cMaxPickerButton.Image"), System.Drawing.Image)
        Me.cMaxPickerButton.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleRight
        Me.cMaxPickerButton.Location = New System.Drawing.Point(20, 59)
        Me.cMaxPickerButton.LookAndFeel.SkinName = "Universal"
        Me.cMaxPickerButton.LookAndFeel.UseDefaultLookAndFeel = False
        Me.cMaxPickerButton.Name = "cMaxPickerButton"
        Me.cMaxPickerButton.Size = New System.Drawing.Size(75, 22)
        Me.cMaxPickerButton.TabIndex = 276
        Me.cMaxPickerButton.Tag = "0"
        Me.cMaxPickerButton.Text = "Pick Max"
        Me.cMaxPickerButton.Visible = False
        Me.mlbPanel.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.mlbPanel.Appearance.Options.UseBackColor = True
        Me.mlbPanel.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.mlbPanel.Controls.Add(Me.sYearsPopup)
        Me.mlbPanel.Controls.Add(Me.cYearsPopup)
        Me.mlbPanel.Controls.Add(Me.MlbHeaderPanel)
        Me.mlbPanel.Controls.Add(Me.cMlbImage)
        Me.mlbPanel.Controls.Add(Me.sMlbImage)
        Me.mlbPanel.Controls.Add(Me.tPolicyMax2Label)
        Me.mlbPanel.Controls.Add(Me.cYears)
        Me.mlbPanel.Controls.Add(Me.sYears)
        Me.mlbPanel.Controls.Add(Me.tPolicyMax2Image)
        Me.mlbPanel.Controls.Add(Me.PolicyMax2Divider)
        Me.mlbPanel.Controls.Add(Me.cMlb)
        Me.mlbPanel.Controls.Add(Me.sMlb)
        Me.mlbPanel.Controls.Add(Me.sYearsImage)
        Me.mlbPanel.Controls.Add(Me.cYearsImage)
        Me.mlbPanel.Location = New System.Drawing.Point(290, 22)
        Me.mlbPanel.Name = "mlbPanel"
        Me.mlbPanel.Size = New System.Drawing.Size(218, 115)
        Me.mlbPanel.TabIndex = 291
        Me.sYearsPopup.EnterMoveNextControl = True
        Me.sYearsPopup.Location = New System.Drawing.Point(172, 63)
        Me.sYearsPopup.Name = "sYearsPopup"
        Me.sYearsPopup.Properties.AllowFocused = False
        Me.sYearsPopup.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.sYearsPopup.Properties.PopupBorderStyle = DevExpress.XtraEditors.Controls.PopupBorderStyles.NoBorder
        Me.sYearsPopup.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.Never
        Me.sYearsPopup.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.sYearsPopup.Size = New System.Drawing.Size(20, 20)
        Me.sYearsPopup.TabIndex = 278
        Me.sYearsPopup.TabStop = False
        Me.cYearsPopup.EnterMoveNextControl = True
        Me.cYearsPopup.Location = New System.Drawing.Point(172, 38)
        Me.cYearsPopup.Name = "cYearsPopup"
        Me.cYearsPopup.Properties.AllowFocused = False
        Me.cYearsPopup.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Ellipsis, "", -1, True, True, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, Nothing, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject5, "Select the Years (Advanced)", Nothing, Nothing, True)})
        Me.cYearsPopup.Properties.PopupBorderStyle = DevExpress.XtraEditors.Controls.PopupBorderStyles.NoBorder
        Me.cYearsPopup.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.Never
        Me.cYearsPopup.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.cYearsPopup.Size = New System.Drawing.Size(20, 20)
        Me.cYearsPopup.TabIndex = 278
        Me.cYearsPopup.TabStop = False
        Me.MlbHeaderPanel.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.MlbHeaderPanel.Controls.Add(Me.YearsLabel)
        Me.MlbHeaderPanel.Controls.Add(Me.MlbGridButton)
        Me.MlbHeaderPanel.Controls.Add(Me.MaximumBenefitsMlbLabel)
        Me.MlbHeaderPanel.Location = New System.Drawing.Point(0, 0)
        Me.MlbHeaderPanel.Margin = New System.Windows.Forms.Padding(0)
        Me.MlbHeaderPanel.Name = "MlbHeaderPanel"
        Me.MlbHeaderPanel.Size = New System.Drawing.Size(210, 26)
        Me.MlbHeaderPanel.TabIndex = 277
        Me.YearsLabel.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.YearsLabel.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.YearsLabel.Location = New System.Drawing.Point(165, 4)
        Me.YearsLabel.Name = "YearsLabel"
        Me.YearsLabel.Size = New System.Drawing.Size(32, 16)
        Me.YearsLabel.TabIndex = 252
        Me.YearsLabel.Text = "Years"
        Me.MlbGridButton.AllowFocus = False
        Me.MlbGridButton.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.MlbGridButton.Appearance.Options.UseBackColor = True
        Me.MlbGridButton.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.MlbGridButton.ImageIndex = 0
        Me.MlbGridButton.ImageList = Me.ImageList1
        Me.MlbGridButton.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.MlbGridButton.Location = New System.Drawing.Point(0, 7)
        Me.MlbGridButton.Name = "MlbGridButton"
        Me.MlbGridButton.Size = New System.Drawing.Size(19, 11)
        SuperToolTip20.AllowHtmlText = DevExpress.Utils.DefaultBoolean.[True]
        ToolTipTitleItem20.Appearance.Image = CType(resources.GetObject("resource.Image10"), System.Drawing.Image)
        ToolTipTitleItem20.Appearance.Options.UseImage = True
        ToolTipTitleItem20.Image = CType(resources.GetObject("ToolTipTitleItem20.Image"), System.Drawing.Image)
        ToolTipTitleItem20.Text = "Show in the Premium Table"
        ToolTipItem20.LeftIndent = 6
        ToolTipItem20.Text = resources.GetString("ToolTipItem20.Text")
        SuperToolTip20.Items.Add(ToolTipTitleItem20)
        SuperToolTip20.Items.Add(ToolTipItem20)
        Me.MlbGridButton.SuperTip = SuperToolTip20
        Me.MlbGridButton.TabIndex = 241
        Me.MlbGridButton.TabStop = False
        Me.MlbGridButton.ToolTipController = Me.GridToolTipController
        Me.MaximumBenefitsMlbLabel.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.MaximumBenefitsMlbLabel.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaximumBenefitsMlbLabel.Location = New System.Drawing.Point(31, 4)
        Me.MaximumBenefitsMlbLabel.Name = "MaximumBenefitsMlbLabel"
        Me.MaximumBenefitsMlbLabel.Size = New System.Drawing.Size(63, 16)
        Me.MaximumBenefitsMlbLabel.TabIndex = 252
        Me.MaximumBenefitsMlbLabel.Text = "Policy Limit"
        Me.cMlbImage.EditValue = CType(resources.GetObject("cMlbImage.EditValue"), Object)
        Me.cMlbImage.Location = New System.Drawing.Point(112, 40)
        Me.cMlbImage.Name = "cMlbImage"
        Me.cMlbImage.Properties.AllowFocused = False
        Me.cMlbImage.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.cMlbImage.Properties.Appearance.Options.UseBackColor = True
        Me.cMlbImage.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.cMlbImage.Properties.ShowMenu = False
        Me.cMlbImage.Size = New System.Drawing.Size(16, 16)
        Me.cMlbImage.TabIndex = 0
        Me.sMlbImage.EditValue = CType(resources.GetObject("sMlbImage.EditValue"), Object)
        Me.sMlbImage.Location = New System.Drawing.Point(112, 65)
        Me.sMlbImage.Name = "sMlbImage"
        Me.sMlbImage.Properties.AllowFocused = False
        Me.sMlbImage.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.sMlbImage.Properties.Appearance.Options.UseBackColor = True
        Me.sMlbImage.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.sMlbImage.Properties.ShowMenu = False
        Me.sMlbImage.Size = New System.Drawing.Size(16, 16)
        Me.sMlbImage.TabIndex = 109
        Me.tPolicyMax2Label.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.tPolicyMax2Label.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tPolicyMax2Label.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(120, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(120, Byte), Integer))
        Me.tPolicyMax2Label.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.tPolicyMax2Label.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.tPolicyMax2Label.Location = New System.Drawing.Point(9, 93)
        Me.tPolicyMax2Label.Name = "tPolicyMax2Label"
        Me.tPolicyMax2Label.Size = New System.Drawing.Size(67, 16)
        Me.tPolicyMax2Label.TabIndex = 253
        Me.tPolicyMax2Label.Text = "$8,888,888"
        Me.cYears.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.cYears.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cYears.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.cYears.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.cYears.Location = New System.Drawing.Point(137, 40)
        Me.cYears.Name = "cYears"
        Me.cYears.Size = New System.Drawing.Size(31, 16)
        Me.cYears.TabIndex = 259
        Me.cYears.Text = "8.0"
        Me.sYears.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.sYears.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sYears.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.sYears.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.sYears.Location = New System.Drawing.Point(137, 65)
        Me.sYears.Name = "sYears"
        Me.sYears.Size = New System.Drawing.Size(31, 16)
        Me.sYears.TabIndex = 259
        Me.sYears.Text = "8.0"
        Me.tPolicyMax2Image.EditValue = CType(resources.GetObject("tPolicyMax2Image.EditValue"), Object)
        Me.tPolicyMax2Image.Location = New System.Drawing.Point(112, 93)
        Me.tPolicyMax2Image.Name = "tPolicyMax2Image"
        Me.tPolicyMax2Image.Properties.AllowFocused = False
        Me.tPolicyMax2Image.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.tPolicyMax2Image.Properties.Appearance.Options.UseBackColor = True
        Me.tPolicyMax2Image.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.tPolicyMax2Image.Properties.ShowMenu = False
        Me.tPolicyMax2Image.Size = New System.Drawing.Size(16, 16)
        Me.tPolicyMax2Image.TabIndex = 254
        Me.PolicyMax2Divider.Location = New System.Drawing.Point(7, 89)
        Me.PolicyMax2Divider.Name = "PolicyMax2Divider"
        Me.PolicyMax2Divider.Size = New System.Drawing.Size(120, 3)
        Me.PolicyMax2Divider.TabIndex = 274
        Me.cMlb.EditValue = "$ 500,000"
        Me.cMlb.EnterMoveNextControl = True
    End Sub

End Class
