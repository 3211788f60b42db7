Partial Class Quote_Inputs_Universal
    Inherits DevExpress.XtraEditors.XtraUserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Quote_Inputs_Universal))
        Dim SuperToolTip11 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem66 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem41 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip12 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem67 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem42 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip13 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem68 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem43 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        CType(Me.cInflationTrackbar.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cInflationTermImage.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sInflationTermImage.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sInflationTrackbar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sInflationTrackbar.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ErrorPanel
        '
        Me.ErrorPanel.Controls.Add(Me.gridProgress)
        Me.ErrorPanel.Controls.Add(Me.ErrorLabel)
        Me.ErrorPanel.Location = New System.Drawing.Point(7, 531)
        Me.ErrorPanel.Margin = New System.Windows.Forms.Padding(0, 0, 0, 10)
        Me.ErrorPanel.Name = "ErrorPanel"
        Me.ErrorPanel.Size = New System.Drawing.Size(962, 29)
        Me.ErrorPanel.TabIndex = 289
        '
        'gridProgress
        '
        Me.gridProgress.Location = New System.Drawing.Point(3, 3)
        Me.gridProgress.Name = "gridProgress"
        Me.gridProgress.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.gridProgress.Properties.Step = 1
        Me.gridProgress.Size = New System.Drawing.Size(956, 23)
        Me.gridProgress.TabIndex = 278
        Me.gridProgress.Visible = False
        '
        'ErrorLabel
        '
        Me.ErrorLabel.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ErrorLabel.Appearance.Font = New System.Drawing.Font("Verdana", 9.75!)
        Me.ErrorLabel.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.ErrorLabel.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.ErrorLabel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ErrorLabel.Location = New System.Drawing.Point(2, 2)
        Me.ErrorLabel.Name = "ErrorLabel"
        Me.ErrorLabel.Size = New System.Drawing.Size(958, 25)
        Me.ErrorLabel.TabIndex = 277
        '
        'PremiumsGroupPanel
        '
        Me.PremiumsGroupPanel.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PremiumsGroupPanel.AppearanceCaption.Options.UseFont = True
        Me.PremiumsGroupPanel.Controls.Add(Me.changeTargetPremiumButton)
        Me.PremiumsGroupPanel.Controls.Add(Me.LabelControl1)
        Me.PremiumsGroupPanel.Controls.Add(Me.setTargetPremiumButton)
        Me.PremiumsGroupPanel.Controls.Add(Me.PremiumPanel)
        Me.PremiumsGroupPanel.Controls.Add(Me.targetPremiumPanel)
        Me.PremiumsGroupPanel.Location = New System.Drawing.Point(523, 417)
        Me.PremiumsGroupPanel.Name = "PremiumsGroupPanel"
        Me.PremiumsGroupPanel.Size = New System.Drawing.Size(315, 108)
        Me.PremiumsGroupPanel.TabIndex = 288
        Me.PremiumsGroupPanel.Text = "Premiums"
        '
        'changeTargetPremiumButton
        '
        Me.changeTargetPremiumButton.AllowFocus = False
        Me.changeTargetPremiumButton.Appearance.Options.UseTextOptions = True
        Me.changeTargetPremiumButton.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.changeTargetPremiumButton.ImageIndex = 0
        Me.changeTargetPremiumButton.ImageList = Me.ImageCollection1616
        Me.changeTargetPremiumButton.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.changeTargetPremiumButton.Location = New System.Drawing.Point(191, 39)
        Me.changeTargetPremiumButton.LookAndFeel.SkinName = "Universal"
        Me.changeTargetPremiumButton.LookAndFeel.UseDefaultLookAndFeel = False
        Me.changeTargetPremiumButton.Name = "changeTargetPremiumButton"
        Me.changeTargetPremiumButton.Size = New System.Drawing.Size(111, 25)
        Me.changeTargetPremiumButton.TabIndex = 283
        Me.changeTargetPremiumButton.Text = "Change/Disable"
        Me.changeTargetPremiumButton.Visible = False
        '
        'ImageCollection1616
        '
        Me.ImageCollection1616.ImageStream = CType(resources.GetObject("ImageCollection1616.ImageStream"), DevExpress.Utils.ImageCollectionStreamer)
        Me.ImageCollection1616.Images.SetKeyName(0, "target.png")
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl1.Location = New System.Drawing.Point(187, 4)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(119, 16)
        Me.LabelControl1.TabIndex = 252
        Me.LabelControl1.Text = "Target Premium"
        '
        'setTargetPremiumButton
        '
        Me.setTargetPremiumButton.AllowFocus = False
        Me.setTargetPremiumButton.Appearance.Options.UseTextOptions = True
        Me.setTargetPremiumButton.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.setTargetPremiumButton.ImageIndex = 0
        Me.setTargetPremiumButton.ImageList = Me.ImageCollection3232
        Me.setTargetPremiumButton.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.setTargetPremiumButton.Location = New System.Drawing.Point(191, 36)
        Me.setTargetPremiumButton.LookAndFeel.SkinName = "Universal"
        Me.setTargetPremiumButton.LookAndFeel.UseDefaultLookAndFeel = False
        Me.setTargetPremiumButton.Name = "setTargetPremiumButton"
        Me.setTargetPremiumButton.Size = New System.Drawing.Size(111, 51)
        Me.setTargetPremiumButton.TabIndex = 282
        Me.setTargetPremiumButton.Text = "Set Target Premium"
        '
        'ImageCollection3232
        '
        Me.ImageCollection3232.ImageSize = New System.Drawing.Size(32, 32)
        Me.ImageCollection3232.ImageStream = CType(resources.GetObject("ImageCollection3232.ImageStream"), DevExpress.Utils.ImageCollectionStreamer)
        Me.ImageCollection3232.Images.SetKeyName(0, "target.png")
        '
        'PremiumPanel
        '
        Me.PremiumPanel.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PremiumPanel.Appearance.Options.UseBackColor = True
        Me.PremiumPanel.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PremiumPanel.Controls.Add(Me.cPremium)
        Me.PremiumPanel.Controls.Add(Me.tPremiumImage)
        Me.PremiumPanel.Controls.Add(Me.sPremium)
        Me.PremiumPanel.Controls.Add(Me.sPremiumImage)
        Me.PremiumPanel.Controls.Add(Me.tPremium)
        Me.PremiumPanel.Controls.Add(Me.cPremiumImage)
        Me.PremiumPanel.Controls.Add(Me.sPremiumErrorMessage)
        Me.PremiumPanel.Controls.Add(Me.tPremiumErrorMessage)
        Me.PremiumPanel.Controls.Add(Me.cPremiumErrorMessage)
        Me.PremiumPanel.Location = New System.Drawing.Point(8, 27)
        Me.PremiumPanel.Name = "PremiumPanel"
        Me.PremiumPanel.Size = New System.Drawing.Size(169, 78)
        Me.PremiumPanel.TabIndex = 278
        '
        'cPremium
        '
        Me.cPremium.EditValue = "$999,999.99"
        Me.cPremium.Location = New System.Drawing.Point(0, 0)
        Me.cPremium.Name = "cPremium"
        Me.cPremium.Properties.AllowFocused = False
        Me.cPremium.Properties.Appearance.BackColor = System.Drawing.SystemColors.Window
        Me.cPremium.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cPremium.Properties.Appearance.Options.UseBackColor = True
        Me.cPremium.Properties.Appearance.Options.UseFont = True
        Me.cPremium.Properties.Appearance.Options.UseTextOptions = True
        Me.cPremium.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.cPremium.Properties.AutoHeight = False
        Me.cPremium.Properties.DisplayFormat.FormatString = "$ #,##0.00  "
        Me.cPremium.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cPremium.Properties.ReadOnly = True
        Me.cPremium.Size = New System.Drawing.Size(146, 25)
        Me.cPremium.TabIndex = 0
        '
        'tPremiumImage
        '
        Me.tPremiumImage.EditValue = CType(resources.GetObject("tPremiumImage.EditValue"), Object)
        Me.tPremiumImage.Location = New System.Drawing.Point(147, 54)
        Me.tPremiumImage.Name = "tPremiumImage"
        Me.tPremiumImage.Properties.AllowFocused = False
        Me.tPremiumImage.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.tPremiumImage.Properties.Appearance.Options.UseBackColor = True
        Me.tPremiumImage.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.tPremiumImage.Properties.ShowMenu = False
        Me.tPremiumImage.Size = New System.Drawing.Size(16, 16)
        Me.tPremiumImage.TabIndex = 5
        '
        'sPremium
        '
        Me.sPremium.EditValue = "$999,999.99"
        Me.sPremium.Location = New System.Drawing.Point(0, 24)
        Me.sPremium.Name = "sPremium"
        Me.sPremium.Properties.Appearance.BackColor = System.Drawing.SystemColors.Window
        Me.sPremium.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sPremium.Properties.Appearance.Options.UseBackColor = True
        Me.sPremium.Properties.Appearance.Options.UseFont = True
        Me.sPremium.Properties.Appearance.Options.UseTextOptions = True
        Me.sPremium.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.sPremium.Properties.AutoHeight = False
        Me.sPremium.Properties.DisplayFormat.FormatString = "$ #,##0.00  "
        Me.sPremium.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.sPremium.Properties.ReadOnly = True
        Me.sPremium.Size = New System.Drawing.Size(146, 25)
        Me.sPremium.TabIndex = 2
        '
        'sPremiumImage
        '
        Me.sPremiumImage.EditValue = CType(resources.GetObject("sPremiumImage.EditValue"), Object)
        Me.sPremiumImage.Location = New System.Drawing.Point(147, 28)
        Me.sPremiumImage.Name = "sPremiumImage"
        Me.sPremiumImage.Properties.AllowFocused = False
        Me.sPremiumImage.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.sPremiumImage.Properties.Appearance.Options.UseBackColor = True
        Me.sPremiumImage.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.sPremiumImage.Properties.ShowMenu = False
        Me.sPremiumImage.Size = New System.Drawing.Size(16, 16)
        Me.sPremiumImage.TabIndex = 3
        '
        'tPremium
        '
        Me.tPremium.EditValue = "$999,999.99"
        Me.tPremium.Location = New System.Drawing.Point(0, 50)
        Me.tPremium.Name = "tPremium"
        Me.tPremium.Properties.Appearance.BackColor = System.Drawing.SystemColors.Window
        Me.tPremium.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tPremium.Properties.Appearance.Options.UseBackColor = True
        Me.tPremium.Properties.Appearance.Options.UseFont = True
        Me.tPremium.Properties.Appearance.Options.UseTextOptions = True
        Me.tPremium.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.tPremium.Properties.AutoHeight = False
        Me.tPremium.Properties.DisplayFormat.FormatString = "$ #,##0.00  "
        Me.tPremium.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.tPremium.Properties.ReadOnly = True
        Me.tPremium.Size = New System.Drawing.Size(146, 25)
        Me.tPremium.TabIndex = 4
        '
        'cPremiumImage
        '
        Me.cPremiumImage.EditValue = CType(resources.GetObject("cPremiumImage.EditValue"), Object)
        Me.cPremiumImage.Location = New System.Drawing.Point(147, 4)
        Me.cPremiumImage.Name = "cPremiumImage"
        Me.cPremiumImage.Properties.AllowFocused = False
        Me.cPremiumImage.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.cPremiumImage.Properties.Appearance.Options.UseBackColor = True
        Me.cPremiumImage.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.cPremiumImage.Properties.ShowMenu = False
        Me.cPremiumImage.Size = New System.Drawing.Size(16, 16)
        Me.cPremiumImage.TabIndex = 1
        '
        'sPremiumErrorMessage
        '
        Me.sPremiumErrorMessage.EditValue = CType(resources.GetObject("sPremiumErrorMessage.EditValue"), Object)
        Me.sPremiumErrorMessage.Location = New System.Drawing.Point(0, 24)
        Me.sPremiumErrorMessage.Margin = New System.Windows.Forms.Padding(0)
        Me.sPremiumErrorMessage.Name = "sPremiumErrorMessage"
        Me.sPremiumErrorMessage.Properties.ShowMenu = False
        Me.sPremiumErrorMessage.Size = New System.Drawing.Size(146, 25)
        Me.sPremiumErrorMessage.TabIndex = 238
        Me.sPremiumErrorMessage.ToolTipController = Me.ToolTipController2
        Me.sPremiumErrorMessage.Visible = False
        '
        'ToolTipController2
        '
        Me.ToolTipController2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolTipController2.Appearance.Options.UseFont = True
        Me.ToolTipController2.AppearanceTitle.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolTipController2.AppearanceTitle.Options.UseFont = True
        Me.ToolTipController2.AutoPopDelay = 15000
        Me.ToolTipController2.ImageIndex = 1
        Me.ToolTipController2.ImageList = Me.ImageList2
        Me.ToolTipController2.Rounded = True
        Me.ToolTipController2.ShowBeak = True
        '
        'ImageList2
        '
        Me.ImageList2.ImageStream = CType(resources.GetObject("ImageList2.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList2.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList2.Images.SetKeyName(0, "information.png")
        Me.ImageList2.Images.SetKeyName(1, "warning.png")
        Me.ImageList2.Images.SetKeyName(2, "delete.png")
        Me.ImageList2.Images.SetKeyName(3, "gridiconoff.png")
        Me.ImageList2.Images.SetKeyName(4, "user1.png")
        Me.ImageList2.Images.SetKeyName(5, "user3.png")
        Me.ImageList2.Images.SetKeyName(6, "users2.png")
        '
        'tPremiumErrorMessage
        '
        Me.tPremiumErrorMessage.EditValue = CType(resources.GetObject("tPremiumErrorMessage.EditValue"), Object)
        Me.tPremiumErrorMessage.Location = New System.Drawing.Point(0, 50)
        Me.tPremiumErrorMessage.Margin = New System.Windows.Forms.Padding(0)
        Me.tPremiumErrorMessage.Name = "tPremiumErrorMessage"
        Me.tPremiumErrorMessage.Properties.ShowMenu = False
        Me.tPremiumErrorMessage.Size = New System.Drawing.Size(146, 25)
        Me.tPremiumErrorMessage.TabIndex = 238
        Me.tPremiumErrorMessage.ToolTipController = Me.ToolTipController2
        Me.tPremiumErrorMessage.Visible = False
        '
        'cPremiumErrorMessage
        '
        Me.cPremiumErrorMessage.EditValue = CType(resources.GetObject("cPremiumErrorMessage.EditValue"), Object)
        Me.cPremiumErrorMessage.Location = New System.Drawing.Point(0, 0)
        Me.cPremiumErrorMessage.Margin = New System.Windows.Forms.Padding(0)
        Me.cPremiumErrorMessage.Name = "cPremiumErrorMessage"
        Me.cPremiumErrorMessage.Properties.ShowMenu = False
        Me.cPremiumErrorMessage.Size = New System.Drawing.Size(146, 25)
        Me.cPremiumErrorMessage.TabIndex = 238
        Me.cPremiumErrorMessage.ToolTipController = Me.ToolTipController2
        Me.cPremiumErrorMessage.Visible = False
        '
        'targetPremiumPanel
        '
        Me.targetPremiumPanel.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.targetPremiumPanel.Controls.Add(Me.tTargetPanel)
        Me.targetPremiumPanel.Controls.Add(Me.sTargetPanel)
        Me.targetPremiumPanel.Controls.Add(Me.cTargetPanel)
        Me.targetPremiumPanel.Location = New System.Drawing.Point(187, 24)
        Me.targetPremiumPanel.Name = "targetPremiumPanel"
        Me.targetPremiumPanel.Size = New System.Drawing.Size(119, 80)
        Me.targetPremiumPanel.TabIndex = 281
        Me.targetPremiumPanel.Visible = False
        '
        'tTargetPanel
        '
        Me.tTargetPanel.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.tTargetPanel.Controls.Add(Me.tTargetImage)
        Me.tTargetPanel.Controls.Add(Me.tTargetLabel)
        Me.tTargetPanel.Location = New System.Drawing.Point(8, 54)
        Me.tTargetPanel.Name = "tTargetPanel"
        Me.tTargetPanel.Size = New System.Drawing.Size(100, 20)
        Me.tTargetPanel.TabIndex = 281
        '
        'tTargetImage
        '
        Me.tTargetImage.EditValue = CType(resources.GetObject("tTargetImage.EditValue"), Object)
        Me.tTargetImage.Location = New System.Drawing.Point(82, 2)
        Me.tTargetImage.Name = "tTargetImage"
        Me.tTargetImage.Properties.AllowFocused = False
        Me.tTargetImage.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.tTargetImage.Properties.Appearance.Options.UseBackColor = True
        Me.tTargetImage.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.tTargetImage.Properties.ShowMenu = False
        Me.tTargetImage.Size = New System.Drawing.Size(16, 16)
        Me.tTargetImage.TabIndex = 282
        '
        'tTargetLabel
        '
        Me.tTargetLabel.BackColor = System.Drawing.Color.Transparent
        Me.tTargetLabel.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tTargetLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(120, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(120, Byte), Integer))
        Me.tTargetLabel.Location = New System.Drawing.Point(2, 2)
        Me.tTargetLabel.Name = "tTargetLabel"
        Me.tTargetLabel.Size = New System.Drawing.Size(76, 16)
        Me.tTargetLabel.TabIndex = 281
        Me.tTargetLabel.Text = "$8,888,888"
        Me.tTargetLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sTargetPanel
        '
        Me.sTargetPanel.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.sTargetPanel.Controls.Add(Me.sTargetImage)
        Me.sTargetPanel.Controls.Add(Me.sTargetLabel)
        Me.sTargetPanel.Location = New System.Drawing.Point(8, 28)
        Me.sTargetPanel.Name = "sTargetPanel"
        Me.sTargetPanel.Size = New System.Drawing.Size(100, 20)
        Me.sTargetPanel.TabIndex = 281
        '
        'sTargetImage
        '
        Me.sTargetImage.EditValue = CType(resources.GetObject("sTargetImage.EditValue"), Object)
        Me.sTargetImage.Location = New System.Drawing.Point(82, 2)
        Me.sTargetImage.Name = "sTargetImage"
        Me.sTargetImage.Properties.AllowFocused = False
        Me.sTargetImage.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.sTargetImage.Properties.Appearance.Options.UseBackColor = True
        Me.sTargetImage.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.sTargetImage.Properties.ShowMenu = False
        Me.sTargetImage.Size = New System.Drawing.Size(16, 16)
        Me.sTargetImage.TabIndex = 276
        '
        'sTargetLabel
        '
        Me.sTargetLabel.BackColor = System.Drawing.Color.Transparent
        Me.sTargetLabel.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sTargetLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(120, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(120, Byte), Integer))
        Me.sTargetLabel.Location = New System.Drawing.Point(2, 2)
        Me.sTargetLabel.Name = "sTargetLabel"
        Me.sTargetLabel.Size = New System.Drawing.Size(76, 16)
        Me.sTargetLabel.TabIndex = 278
        Me.sTargetLabel.Text = "$8,888,888"
        Me.sTargetLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cTargetPanel
        '
        Me.cTargetPanel.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.cTargetPanel.Controls.Add(Me.cTargetImage)
        Me.cTargetPanel.Controls.Add(Me.cTargetLabel)
        Me.cTargetPanel.Location = New System.Drawing.Point(8, 4)
        Me.cTargetPanel.Name = "cTargetPanel"
        Me.cTargetPanel.Size = New System.Drawing.Size(100, 20)
        Me.cTargetPanel.TabIndex = 281
        '
        'cTargetImage
        '
        Me.cTargetImage.EditValue = CType(resources.GetObject("cTargetImage.EditValue"), Object)
        Me.cTargetImage.Location = New System.Drawing.Point(82, 2)
        Me.cTargetImage.Name = "cTargetImage"
        Me.cTargetImage.Properties.AllowFocused = False
        Me.cTargetImage.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.cTargetImage.Properties.Appearance.Options.UseBackColor = True
        Me.cTargetImage.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.cTargetImage.Properties.ShowMenu = False
        Me.cTargetImage.Size = New System.Drawing.Size(16, 16)
        Me.cTargetImage.TabIndex = 275
        '
        'cTargetLabel
        '
        Me.cTargetLabel.BackColor = System.Drawing.Color.Transparent
        Me.cTargetLabel.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cTargetLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(120, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(120, Byte), Integer))
        Me.cTargetLabel.Location = New System.Drawing.Point(2, 2)
        Me.cTargetLabel.Name = "cTargetLabel"
        Me.cTargetLabel.Size = New System.Drawing.Size(76, 16)
        Me.cTargetLabel.TabIndex = 277
        Me.cTargetLabel.Text = "$8,888,888"
        Me.cTargetLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'OtherBenefitsGroupPanel
        '
        Me.OtherBenefitsGroupPanel.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OtherBenefitsGroupPanel.AppearanceCaption.Options.UseFont = True
        Me.OtherBenefitsGroupPanel.Controls.Add(Me.PartnershipGridButton)
        Me.OtherBenefitsGroupPanel.Controls.Add(Me.NonforfeitureSBPGridButton)
        Me.OtherBenefitsGroupPanel.Controls.Add(Me.cPartnership)
        Me.OtherBenefitsGroupPanel.Controls.Add(Me.sPartnership)
        Me.OtherBenefitsGroupPanel.Controls.Add(Me.PartnershipLabel)
        Me.OtherBenefitsGroupPanel.Controls.Add(Me.HhcProfessionalGridButton)
        Me.OtherBenefitsGroupPanel.Controls.Add(Me.sOtherBenefitsImage)
        Me.OtherBenefitsGroupPanel.Controls.Add(Me.cOtherBenefitsImage)
        Me.OtherBenefitsGroupPanel.Controls.Add(Me.NonforfeitureSBPLabel)
        Me.OtherBenefitsGroupPanel.Controls.Add(Me.sNfo)
        Me.OtherBenefitsGroupPanel.Controls.Add(Me.cNfo)
        Me.OtherBenefitsGroupPanel.Controls.Add(Me.PsbLabel)
        Me.OtherBenefitsGroupPanel.Controls.Add(Me.sPsb)
        Me.OtherBenefitsGroupPanel.Controls.Add(Me.cPsb)
        Me.OtherBenefitsGroupPanel.Location = New System.Drawing.Point(7, 417)
        Me.OtherBenefitsGroupPanel.Name = "OtherBenefitsGroupPanel"
        Me.OtherBenefitsGroupPanel.Size = New System.Drawing.Size(203, 108)
        Me.OtherBenefitsGroupPanel.TabIndex = 287
        Me.OtherBenefitsGroupPanel.Text = "Other Optional Benefits"
        '
        'PartnershipGridButton
        '
        Me.PartnershipGridButton.AllowFocus = False
        Me.PartnershipGridButton.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PartnershipGridButton.Appearance.Options.UseBackColor = True
        Me.PartnershipGridButton.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.PartnershipGridButton.ImageIndex = 0
        Me.PartnershipGridButton.ImageList = Me.ImageList1
        Me.PartnershipGridButton.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopLeft
        Me.PartnershipGridButton.Location = New System.Drawing.Point(3, 73)
        Me.PartnershipGridButton.Name = "PartnershipGridButton"
        Me.PartnershipGridButton.Size = New System.Drawing.Size(19, 11)
        SuperToolTip11.AllowHtmlText = DevExpress.Utils.DefaultBoolean.[True]
        ToolTipTitleItem66.Text = "Show in the Premium Table"
        ToolTipItem41.LeftIndent = 6
        SuperToolTip11.Items.Add(ToolTipTitleItem66)
        SuperToolTip11.Items.Add(ToolTipItem41)
        Me.PartnershipGridButton.SuperTip = SuperToolTip11
        Me.PartnershipGridButton.TabIndex = 295
        Me.PartnershipGridButton.TabStop = False
        Me.PartnershipGridButton.ToolTipController = Me.GridToolTipController
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "gridicon4.png")
        Me.ImageList1.Images.SetKeyName(1, "gridiconrow8.png")
        Me.ImageList1.Images.SetKeyName(2, "gridiconcol8.png")
        '
        'GridToolTipController
        '
        Me.GridToolTipController.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridToolTipController.Appearance.Options.UseFont = True
        Me.GridToolTipController.AppearanceTitle.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridToolTipController.AppearanceTitle.Options.UseFont = True
        Me.GridToolTipController.AutoPopDelay = 15000
        Me.GridToolTipController.ImageIndex = 0
        Me.GridToolTipController.ImageList = Me.ImageList1
        Me.GridToolTipController.Rounded = True
        Me.GridToolTipController.ShowBeak = True
        Me.GridToolTipController.ToolTipType = DevExpress.Utils.ToolTipType.SuperTip
        '
        'NonforfeitureSBPGridButton
        '
        Me.NonforfeitureSBPGridButton.AllowFocus = False
        Me.NonforfeitureSBPGridButton.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.NonforfeitureSBPGridButton.Appearance.Options.UseBackColor = True
        Me.NonforfeitureSBPGridButton.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.NonforfeitureSBPGridButton.ImageIndex = 0
        Me.NonforfeitureSBPGridButton.ImageList = Me.ImageList1
        Me.NonforfeitureSBPGridButton.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopLeft
        Me.NonforfeitureSBPGridButton.Location = New System.Drawing.Point(3, 43)
        Me.NonforfeitureSBPGridButton.Name = "NonforfeitureSBPGridButton"
        Me.NonforfeitureSBPGridButton.Size = New System.Drawing.Size(19, 11)
        SuperToolTip12.AllowHtmlText = DevExpress.Utils.DefaultBoolean.[True]
        ToolTipTitleItem67.Text = "Show in the Premium Table"
        ToolTipItem42.LeftIndent = 6
        ToolTipItem42.Text = resources.GetString("ToolTipItem2.Text")
        SuperToolTip12.Items.Add(ToolTipTitleItem67)
        SuperToolTip12.Items.Add(ToolTipItem42)
        Me.NonforfeitureSBPGridButton.SuperTip = SuperToolTip12
        Me.NonforfeitureSBPGridButton.TabIndex = 290
        Me.NonforfeitureSBPGridButton.TabStop = False
        Me.NonforfeitureSBPGridButton.ToolTipController = Me.GridToolTipController
        '
        'cPartnership
        '
        Me.cPartnership.Location = New System.Drawing.Point(166, 70)
        Me.cPartnership.Name = "cPartnership"
        Me.cPartnership.Properties.AutoHeight = False
        Me.cPartnership.Properties.Caption = ""
        Me.cPartnership.Size = New System.Drawing.Size(19, 19)
        Me.cPartnership.TabIndex = 292
        '
        'sPartnership
        '
        Me.sPartnership.Location = New System.Drawing.Point(183, 70)
        Me.sPartnership.Name = "sPartnership"
        Me.sPartnership.Properties.AutoHeight = False
        Me.sPartnership.Properties.Caption = ""
        Me.sPartnership.Size = New System.Drawing.Size(19, 19)
        Me.sPartnership.TabIndex = 293
        '
        'PartnershipLabel
        '
        Me.PartnershipLabel.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PartnershipLabel.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PartnershipLabel.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.PartnershipLabel.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.PartnershipLabel.Location = New System.Drawing.Point(1, 70)
        Me.PartnershipLabel.Name = "PartnershipLabel"
        Me.PartnershipLabel.Size = New System.Drawing.Size(165, 19)
        Me.PartnershipLabel.TabIndex = 294
        Me.PartnershipLabel.Text = "Partnership"
        Me.PartnershipLabel.ToolTip = "Partnership Qualified"
        Me.PartnershipLabel.ToolTipController = Me.ToolTipController1
        '
        'ToolTipController1
        '
        Me.ToolTipController1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolTipController1.Appearance.Options.UseFont = True
        Me.ToolTipController1.AppearanceTitle.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolTipController1.AppearanceTitle.Options.UseFont = True
        Me.ToolTipController1.AutoPopDelay = 15000
        Me.ToolTipController1.ImageIndex = 0
        Me.ToolTipController1.ImageList = Me.ImageList2
        Me.ToolTipController1.Rounded = True
        Me.ToolTipController1.ShowBeak = True
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(71, 322)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox2.TabIndex = 243
        Me.PictureBox2.TabStop = False
        Me.ToolTipController1.SetTitle(Me.PictureBox2, "Birthday in Last 30 Days?")
        Me.ToolTipController1.SetToolTip(Me.PictureBox2, "If the client had a birthday within the last 30 days, the ""Rated"" age will be one" & _
                " year less than the ""Attained"" age.")
        Me.ToolTipController1.SetToolTipIconType(Me.PictureBox2, DevExpress.Utils.ToolTipIconType.Information)
        Me.PictureBox2.Visible = False
        '
        'HhcProfessionalGridButton
        '
        Me.HhcProfessionalGridButton.AllowFocus = False
        Me.HhcProfessionalGridButton.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.HhcProfessionalGridButton.ImageIndex = 0
        Me.HhcProfessionalGridButton.ImageList = Me.ImageList1
        Me.HhcProfessionalGridButton.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopLeft
        Me.HhcProfessionalGridButton.Location = New System.Drawing.Point(3, 26)
        Me.HhcProfessionalGridButton.Name = "HhcProfessionalGridButton"
        Me.HhcProfessionalGridButton.Size = New System.Drawing.Size(19, 11)
        SuperToolTip13.AllowHtmlText = DevExpress.Utils.DefaultBoolean.[True]
        ToolTipTitleItem68.Text = "Show in the Premium Table"
        ToolTipItem43.LeftIndent = 6
        ToolTipItem43.Text = resources.GetString("ToolTipItem3.Text")
        SuperToolTip13.Items.Add(ToolTipTitleItem68)
        SuperToolTip13.Items.Add(ToolTipItem43)
        Me.HhcProfessionalGridButton.SuperTip = SuperToolTip13
        Me.HhcProfessionalGridButton.TabIndex = 246
        Me.HhcProfessionalGridButton.TabStop = False
        Me.HhcProfessionalGridButton.ToolTipController = Me.GridToolTipController
        '
        'sOtherBenefitsImage
        '
        Me.sOtherBenefitsImage.EditValue = CType(resources.GetObject("sOtherBenefitsImage.EditValue"), Object)
        Me.sOtherBenefitsImage.Location = New System.Drawing.Point(185, 3)
        Me.sOtherBenefitsImage.Name = "sOtherBenefitsImage"
        Me.sOtherBenefitsImage.Properties.AllowFocused = False
        Me.sOtherBenefitsImage.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.sOtherBenefitsImage.Properties.Appearance.Options.UseBackColor = True
        Me.sOtherBenefitsImage.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.sOtherBenefitsImage.Properties.ShowMenu = False
        Me.sOtherBenefitsImage.Size = New System.Drawing.Size(16, 16)
        Me.sOtherBenefitsImage.TabIndex = 109
        '
        'cOtherBenefitsImage
        '
        Me.cOtherBenefitsImage.EditValue = CType(resources.GetObject("cOtherBenefitsImage.EditValue"), Object)
        Me.cOtherBenefitsImage.Location = New System.Drawing.Point(168, 3)
        Me.cOtherBenefitsImage.Name = "cOtherBenefitsImage"
        Me.cOtherBenefitsImage.Properties.AllowFocused = False
        Me.cOtherBenefitsImage.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.cOtherBenefitsImage.Properties.Appearance.Options.UseBackColor = True
        Me.cOtherBenefitsImage.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.cOtherBenefitsImage.Properties.ShowMenu = False
        Me.cOtherBenefitsImage.Size = New System.Drawing.Size(16, 16)
        Me.cOtherBenefitsImage.TabIndex = 0
        '
        'NonforfeitureSBPLabel
        '
        Me.NonforfeitureSBPLabel.Appearance.BackColor = System.Drawing.Color.Yellow
        Me.NonforfeitureSBPLabel.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NonforfeitureSBPLabel.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.NonforfeitureSBPLabel.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.NonforfeitureSBPLabel.Location = New System.Drawing.Point(1, 40)
        Me.NonforfeitureSBPLabel.Name = "NonforfeitureSBPLabel"
        Me.NonforfeitureSBPLabel.Size = New System.Drawing.Size(165, 19)
        Me.NonforfeitureSBPLabel.TabIndex = 284
        Me.NonforfeitureSBPLabel.Text = "Nonforfeiture - SBP"
        Me.NonforfeitureSBPLabel.ToolTip = "Nonforfeiture Benefit - Shortened Benefit Period"
        Me.NonforfeitureSBPLabel.ToolTipController = Me.ToolTipController1
        '
        'sNfo
        '
        Me.sNfo.Location = New System.Drawing.Point(183, 40)
        Me.sNfo.Name = "sNfo"
        Me.sNfo.Properties.Appearance.BackColor = System.Drawing.Color.Yellow
        Me.sNfo.Properties.Appearance.Options.UseBackColor = True
        Me.sNfo.Properties.AutoHeight = False
        Me.sNfo.Properties.Caption = ""
        Me.sNfo.Size = New System.Drawing.Size(19, 19)
        Me.sNfo.TabIndex = 150
        '
        'cNfo
        '
        Me.cNfo.Location = New System.Drawing.Point(166, 40)
        Me.cNfo.Name = "cNfo"
        Me.cNfo.Properties.Appearance.BackColor = System.Drawing.Color.Yellow
        Me.cNfo.Properties.Appearance.Options.UseBackColor = True
        Me.cNfo.Properties.AutoHeight = False
        Me.cNfo.Properties.Caption = ""
        Me.cNfo.Size = New System.Drawing.Size(19, 19)
        Me.cNfo.TabIndex = 145
        '
        'PsbLabel
        '
        Me.PsbLabel.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PsbLabel.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PsbLabel.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.PsbLabel.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.PsbLabel.Location = New System.Drawing.Point(1, 24)
        Me.PsbLabel.Name = "PsbLabel"
        Me.PsbLabel.Size = New System.Drawing.Size(165, 19)
        Me.PsbLabel.TabIndex = 243
        Me.PsbLabel.Text = "200% Professional HHC"
        Me.PsbLabel.ToolTip = "Professional Home Health Care Benefit"
        Me.PsbLabel.ToolTipController = Me.ToolTipController1
        '
        'sPsb
        '
        Me.sPsb.Location = New System.Drawing.Point(183, 25)
        Me.sPsb.Name = "sPsb"
        Me.sPsb.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.sPsb.Properties.Appearance.Options.UseBackColor = True
        Me.sPsb.Properties.AutoHeight = False
        Me.sPsb.Properties.Caption = ""
        Me.sPsb.Size = New System.Drawing.Size(19, 19)
        Me.sPsb.TabIndex = 63
        '
        'cPsb
        '
        Me.cPsb.Location = New System.Drawing.Point(166, 25)
        Me.cPsb.Name = "cPsb"
        Me.cPsb.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.cPsb.Properties.Appearance.Options.UseBackColor = True
        Me.cPsb.Properties.AutoHeight = False
        Me.cPsb.Properties.Caption = ""
        Me.cPsb.Size = New System.Drawing.Size(19, 19)
        Me.cPsb.TabIndex = 59
        '
        'ModeGroupPanel
        '
        Me.ModeGroupPanel.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ModeGroupPanel.AppearanceCaption.Options.UseFont = True
        Me.ModeGroupPanel.Controls.Add(Me.cModeMonthly)
        Me.ModeGroupPanel.Controls.Add(Me.cModeQuarterly)
        Me.ModeGroupPanel.Controls.Add(Me.cModeSemiAnnual)
        Me.ModeGroupPanel.Controls.Add(Me.cModeAnnual)
        Me.ModeGroupPanel.Controls.Add(Me.sModeMonthly)
        Me.ModeGroupPanel.Controls.Add(Me.ModeMonthlyLabel)
        Me.ModeGroupPanel.Controls.Add(Me.sModeQuarterly)
        Me.ModeGroupPanel.Controls.Add(Me.ModeQuarterlyLabel)
        Me.ModeGroupPanel.Controls.Add(Me.sModeSemiAnnual)
        Me.ModeGroupPanel.Controls.Add(Me.ModeSemiAnnualLabel)
        Me.ModeGroupPanel.Controls.Add(Me.sModeAnnual)
        Me.ModeGroupPanel.Controls.Add(Me.ModeAnnualLabel)
        Me.ModeGroupPanel.Controls.Add(Me.sModeImage)
        Me.ModeGroupPanel.Controls.Add(Me.cModeImage)
        Me.ModeGroupPanel.Controls.Add(Me.ModeGridButton)
        Me.ModeGroupPanel.Location = New System.Drawing.Point(384, 417)
        Me.ModeGroupPanel.Name = "ModeGroupPanel"
    End Sub

End Class
