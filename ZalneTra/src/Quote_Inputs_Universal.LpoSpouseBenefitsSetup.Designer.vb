Partial Class Quote_Inputs_Universal
    Inherits DevExpress.XtraEditors.XtraUserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Private Sub InitializeComponentPart4()
 Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Quote_Inputs_Universal))
        Dim SuperToolTip1 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem7 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem7 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip4 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem8 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem8 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip3 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem9 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem9 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip7 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem10 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem10 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip6 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem11 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem11 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Me.RateclassGridButton.TabIndex = 240
        Me.RateclassGridButton.TabStop = False
        Me.RateclassGridButton.ToolTipController = Me.GridToolTipController
        '
        'LpoGroupPanel
        '
        Me.LpoGroupPanel.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LpoGroupPanel.AppearanceCaption.Options.UseFont = True
        Me.LpoGroupPanel.Controls.Add(Me.cLpoLifetime)
        Me.LpoGroupPanel.Controls.Add(Me.sLpoLifetime)
        Me.LpoGroupPanel.Controls.Add(Me.LpoLifetimeLabel)
        Me.LpoGroupPanel.Controls.Add(Me.cLpoSinglePay)
        Me.LpoGroupPanel.Controls.Add(Me.cLpoPay65)
        Me.LpoGroupPanel.Controls.Add(Me.cLpoPay20)
        Me.LpoGroupPanel.Controls.Add(Me.cLpoPay10)
        Me.LpoGroupPanel.Controls.Add(Me.sLpoSinglePay)
        Me.LpoGroupPanel.Controls.Add(Me.LpoSinglePayLabel)
        Me.LpoGroupPanel.Controls.Add(Me.sLpoPay65)
        Me.LpoGroupPanel.Controls.Add(Me.LpoPay65Label)
        Me.LpoGroupPanel.Controls.Add(Me.sLpoPay20)
        Me.LpoGroupPanel.Controls.Add(Me.LpoPay20Label)
        Me.LpoGroupPanel.Controls.Add(Me.sLpoPay10)
        Me.LpoGroupPanel.Controls.Add(Me.LpoPay10Label)
        Me.LpoGroupPanel.Controls.Add(Me.sLpoImage)
        Me.LpoGroupPanel.Controls.Add(Me.cLpoImage)
        Me.LpoGroupPanel.Controls.Add(Me.LpoGridButton)
        Me.LpoGroupPanel.Location = New System.Drawing.Point(975, 276)
        Me.LpoGroupPanel.LookAndFeel.SkinName = "AimSkin"
        Me.LpoGroupPanel.Name = "LpoGroupPanel"
        Me.LpoGroupPanel.Size = New System.Drawing.Size(125, 137)
        Me.LpoGroupPanel.TabIndex = 291
        Me.LpoGroupPanel.Text = "Pay Period"
        '
        'cLpoLifetime
        '
        Me.cLpoLifetime.EditValue = True
        Me.cLpoLifetime.Location = New System.Drawing.Point(88, 28)
        Me.cLpoLifetime.Margin = New System.Windows.Forms.Padding(0)
        Me.cLpoLifetime.Name = "cLpoLifetime"
        Me.cLpoLifetime.Properties.Appearance.BackColor = System.Drawing.Color.Yellow
        Me.cLpoLifetime.Properties.Appearance.Options.UseBackColor = True
        Me.cLpoLifetime.Properties.AutoHeight = False
        Me.cLpoLifetime.Properties.Caption = ""
        Me.cLpoLifetime.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Radio
        Me.cLpoLifetime.Properties.RadioGroupIndex = 1
        Me.cLpoLifetime.Size = New System.Drawing.Size(19, 19)
        Me.cLpoLifetime.TabIndex = 251
        '
        'sLpoLifetime
        '
        Me.sLpoLifetime.EditValue = True
        Me.sLpoLifetime.Location = New System.Drawing.Point(105, 28)
        Me.sLpoLifetime.Margin = New System.Windows.Forms.Padding(0)
        Me.sLpoLifetime.Name = "sLpoLifetime"
        Me.sLpoLifetime.Properties.Appearance.BackColor = System.Drawing.Color.Yellow
        Me.sLpoLifetime.Properties.Appearance.Options.UseBackColor = True
        Me.sLpoLifetime.Properties.AutoHeight = False
        Me.sLpoLifetime.Properties.Caption = ""
        Me.sLpoLifetime.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Radio
        Me.sLpoLifetime.Properties.RadioGroupIndex = 2
        Me.sLpoLifetime.Size = New System.Drawing.Size(19, 19)
        Me.sLpoLifetime.TabIndex = 256
        '
        'LpoLifetimeLabel
        '
        Me.LpoLifetimeLabel.Appearance.BackColor = System.Drawing.Color.Yellow
        Me.LpoLifetimeLabel.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LpoLifetimeLabel.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LpoLifetimeLabel.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LpoLifetimeLabel.Location = New System.Drawing.Point(2, 28)
        Me.LpoLifetimeLabel.Name = "LpoLifetimeLabel"
        Me.LpoLifetimeLabel.Size = New System.Drawing.Size(86, 19)
        Me.LpoLifetimeLabel.TabIndex = 261
        Me.LpoLifetimeLabel.Text = "Lifetime"
        '
        'cLpoSinglePay
        '
        Me.cLpoSinglePay.Location = New System.Drawing.Point(88, 88)
        Me.cLpoSinglePay.Margin = New System.Windows.Forms.Padding(0)
        Me.cLpoSinglePay.Name = "cLpoSinglePay"
        Me.cLpoSinglePay.Properties.AutoHeight = False
        Me.cLpoSinglePay.Properties.Caption = ""
        Me.cLpoSinglePay.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Radio
        Me.cLpoSinglePay.Properties.RadioGroupIndex = 1
        Me.cLpoSinglePay.Size = New System.Drawing.Size(19, 19)
        Me.cLpoSinglePay.TabIndex = 255
        Me.cLpoSinglePay.TabStop = False
        '
        'cLpoPay65
        '
        Me.cLpoPay65.Location = New System.Drawing.Point(88, 73)
        Me.cLpoPay65.Margin = New System.Windows.Forms.Padding(0)
        Me.cLpoPay65.Name = "cLpoPay65"
        Me.cLpoPay65.Properties.AutoHeight = False
        Me.cLpoPay65.Properties.Caption = ""
        Me.cLpoPay65.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Radio
        Me.cLpoPay65.Properties.RadioGroupIndex = 1
        Me.cLpoPay65.Size = New System.Drawing.Size(19, 19)
        Me.cLpoPay65.TabIndex = 254
        Me.cLpoPay65.TabStop = False
        '
        'cLpoPay20
        '
        Me.cLpoPay20.Location = New System.Drawing.Point(88, 58)
        Me.cLpoPay20.Margin = New System.Windows.Forms.Padding(0)
        Me.cLpoPay20.Name = "cLpoPay20"
        Me.cLpoPay20.Properties.AutoHeight = False
        Me.cLpoPay20.Properties.Caption = ""
        Me.cLpoPay20.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Radio
        Me.cLpoPay20.Properties.RadioGroupIndex = 1
        Me.cLpoPay20.Size = New System.Drawing.Size(19, 19)
        Me.cLpoPay20.TabIndex = 253
        Me.cLpoPay20.TabStop = False
        '
        'cLpoPay10
        '
        Me.cLpoPay10.Location = New System.Drawing.Point(88, 43)
        Me.cLpoPay10.Margin = New System.Windows.Forms.Padding(0)
        Me.cLpoPay10.Name = "cLpoPay10"
        Me.cLpoPay10.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.cLpoPay10.Properties.Appearance.Options.UseBackColor = True
        Me.cLpoPay10.Properties.AutoHeight = False
        Me.cLpoPay10.Properties.Caption = ""
        Me.cLpoPay10.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Radio
        Me.cLpoPay10.Properties.RadioGroupIndex = 1
        Me.cLpoPay10.Size = New System.Drawing.Size(19, 19)
        Me.cLpoPay10.TabIndex = 252
        Me.cLpoPay10.TabStop = False
        '
        'sLpoSinglePay
        '
        Me.sLpoSinglePay.Location = New System.Drawing.Point(105, 88)
        Me.sLpoSinglePay.Margin = New System.Windows.Forms.Padding(0)
        Me.sLpoSinglePay.Name = "sLpoSinglePay"
        Me.sLpoSinglePay.Properties.AutoHeight = False
        Me.sLpoSinglePay.Properties.Caption = ""
        Me.sLpoSinglePay.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Radio
        Me.sLpoSinglePay.Properties.RadioGroupIndex = 2
        Me.sLpoSinglePay.Size = New System.Drawing.Size(19, 19)
        Me.sLpoSinglePay.TabIndex = 260
        Me.sLpoSinglePay.TabStop = False
        '
        'LpoSinglePayLabel
        '
        Me.LpoSinglePayLabel.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LpoSinglePayLabel.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LpoSinglePayLabel.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LpoSinglePayLabel.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LpoSinglePayLabel.Location = New System.Drawing.Point(2, 88)
        Me.LpoSinglePayLabel.Name = "LpoSinglePayLabel"
        Me.LpoSinglePayLabel.Size = New System.Drawing.Size(86, 19)
        Me.LpoSinglePayLabel.TabIndex = 265
        Me.LpoSinglePayLabel.Text = "Single Pay"
        '
        'sLpoPay65
        '
        Me.sLpoPay65.Location = New System.Drawing.Point(105, 73)
        Me.sLpoPay65.Margin = New System.Windows.Forms.Padding(0)
        Me.sLpoPay65.Name = "sLpoPay65"
        Me.sLpoPay65.Properties.AutoHeight = False
        Me.sLpoPay65.Properties.Caption = ""
        Me.sLpoPay65.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Radio
        Me.sLpoPay65.Properties.RadioGroupIndex = 2
        Me.sLpoPay65.Size = New System.Drawing.Size(19, 19)
        Me.sLpoPay65.TabIndex = 259
        Me.sLpoPay65.TabStop = False
        '
        'LpoPay65Label
        '
        Me.LpoPay65Label.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LpoPay65Label.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LpoPay65Label.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LpoPay65Label.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LpoPay65Label.Location = New System.Drawing.Point(2, 73)
        Me.LpoPay65Label.Name = "LpoPay65Label"
        Me.LpoPay65Label.Size = New System.Drawing.Size(86, 19)
        Me.LpoPay65Label.TabIndex = 264
        Me.LpoPay65Label.Text = "Pay to 65"
        '
        'sLpoPay20
        '
        Me.sLpoPay20.Location = New System.Drawing.Point(105, 58)
        Me.sLpoPay20.Margin = New System.Windows.Forms.Padding(0)
        Me.sLpoPay20.Name = "sLpoPay20"
        Me.sLpoPay20.Properties.AutoHeight = False
        Me.sLpoPay20.Properties.Caption = ""
        Me.sLpoPay20.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Radio
        Me.sLpoPay20.Properties.RadioGroupIndex = 2
        Me.sLpoPay20.Size = New System.Drawing.Size(19, 19)
        Me.sLpoPay20.TabIndex = 258
        Me.sLpoPay20.TabStop = False
        '
        'LpoPay20Label
        '
        Me.LpoPay20Label.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LpoPay20Label.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LpoPay20Label.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LpoPay20Label.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LpoPay20Label.Location = New System.Drawing.Point(2, 58)
        Me.LpoPay20Label.Name = "LpoPay20Label"
        Me.LpoPay20Label.Size = New System.Drawing.Size(86, 19)
        Me.LpoPay20Label.TabIndex = 263
        Me.LpoPay20Label.Text = "20 Pay"
        '
        'sLpoPay10
        '
        Me.sLpoPay10.Location = New System.Drawing.Point(105, 43)
        Me.sLpoPay10.Margin = New System.Windows.Forms.Padding(0)
        Me.sLpoPay10.Name = "sLpoPay10"
        Me.sLpoPay10.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.sLpoPay10.Properties.Appearance.Options.UseBackColor = True
        Me.sLpoPay10.Properties.AutoHeight = False
        Me.sLpoPay10.Properties.Caption = ""
        Me.sLpoPay10.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Radio
        Me.sLpoPay10.Properties.RadioGroupIndex = 2
        Me.sLpoPay10.Size = New System.Drawing.Size(19, 19)
        Me.sLpoPay10.TabIndex = 257
        Me.sLpoPay10.TabStop = False
        '
        'LpoPay10Label
        '
        Me.LpoPay10Label.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LpoPay10Label.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LpoPay10Label.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LpoPay10Label.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LpoPay10Label.Location = New System.Drawing.Point(2, 43)
        Me.LpoPay10Label.Name = "LpoPay10Label"
        Me.LpoPay10Label.Size = New System.Drawing.Size(86, 19)
        Me.LpoPay10Label.TabIndex = 262
        Me.LpoPay10Label.Text = "10 Pay"
        '
        'sLpoImage
        '
        Me.sLpoImage.EditValue = CType(resources.GetObject("sLpoImage.EditValue"), Object)
        Me.sLpoImage.Location = New System.Drawing.Point(107, 3)
        Me.sLpoImage.Name = "sLpoImage"
        Me.sLpoImage.Properties.AllowFocused = False
        Me.sLpoImage.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.sLpoImage.Properties.Appearance.Options.UseBackColor = True
        Me.sLpoImage.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        Me.sLpoImage.Properties.ShowMenu = False
        Me.sLpoImage.Size = New System.Drawing.Size(16, 16)
        Me.sLpoImage.TabIndex = 109
        '
        'cLpoImage
        '
        Me.cLpoImage.EditValue = CType(resources.GetObject("cLpoImage.EditValue"), Object)
        Me.cLpoImage.Location = New System.Drawing.Point(90, 3)
        Me.cLpoImage.Name = "cLpoImage"
        Me.cLpoImage.Properties.AllowFocused = False
        Me.cLpoImage.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.cLpoImage.Properties.Appearance.Options.UseBackColor = True
        Me.cLpoImage.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        Me.cLpoImage.Properties.ShowMenu = False
        Me.cLpoImage.Size = New System.Drawing.Size(16, 16)
        Me.cLpoImage.TabIndex = 0
        '
        'LpoGridButton
        '
        Me.LpoGridButton.AllowFocus = False
        Me.LpoGridButton.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LpoGridButton.Appearance.Options.UseBackColor = True
        Me.LpoGridButton.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Style3D]
        Me.LpoGridButton.ImageIndex = 0
        Me.LpoGridButton.ImageList = Me.ImageList1
        Me.LpoGridButton.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.LpoGridButton.Location = New System.Drawing.Point(3, 7)
        Me.LpoGridButton.Name = "LpoGridButton"
        Me.LpoGridButton.Size = New System.Drawing.Size(19, 11)
        '
        'ToolTipItem7
        '
        SuperToolTip1.AllowHtmlText = DevExpress.Utils.DefaultBoolean.[True]
        ToolTipTitleItem7.Text = "Show in the Premium Table"
        ToolTipItem7.LeftIndent = 6
        ToolTipItem7.Text = resources.GetString("ToolTipItem7.Text")
        SuperToolTip1.Items.Add(ToolTipTitleItem7)
        SuperToolTip1.Items.Add(ToolTipItem7)
        Me.LpoGridButton.SuperTip = SuperToolTip1
        Me.LpoGridButton.TabIndex = 240
        Me.LpoGridButton.TabStop = False
        Me.LpoGridButton.ToolTipController = Me.GridToolTipController
        '
        'SpouseSurvivorshipYears10Label
        '
        Me.SpouseSurvivorshipYears10Label.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.SpouseSurvivorshipYears10Label.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpouseSurvivorshipYears10Label.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.SpouseSurvivorshipYears10Label.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.SpouseSurvivorshipYears10Label.Location = New System.Drawing.Point(1, 115)
        Me.SpouseSurvivorshipYears10Label.Name = "SpouseSurvivorshipYears10Label"
        Me.SpouseSurvivorshipYears10Label.Size = New System.Drawing.Size(150, 19)
        Me.SpouseSurvivorshipYears10Label.TabIndex = 250
        Me.SpouseSurvivorshipYears10Label.Text = "10 Years"
        '
        'SpouseSurvivorshipYears8Label
        '
        Me.SpouseSurvivorshipYears8Label.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.SpouseSurvivorshipYears8Label.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpouseSurvivorshipYears8Label.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.SpouseSurvivorshipYears8Label.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.SpouseSurvivorshipYears8Label.Location = New System.Drawing.Point(1, 100)
        Me.SpouseSurvivorshipYears8Label.Name = "SpouseSurvivorshipYears8Label"
        Me.SpouseSurvivorshipYears8Label.Size = New System.Drawing.Size(150, 19)
        Me.SpouseSurvivorshipYears8Label.TabIndex = 247
        Me.SpouseSurvivorshipYears8Label.Text = "8 Years"
        '
        'SpouseSurvivorshipYears7Label
        '
        Me.SpouseSurvivorshipYears7Label.Appearance.BackColor = System.Drawing.Color.Yellow
        Me.SpouseSurvivorshipYears7Label.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpouseSurvivorshipYears7Label.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.SpouseSurvivorshipYears7Label.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.SpouseSurvivorshipYears7Label.Location = New System.Drawing.Point(1, 85)
        Me.SpouseSurvivorshipYears7Label.Name = "SpouseSurvivorshipYears7Label"
        Me.SpouseSurvivorshipYears7Label.Size = New System.Drawing.Size(150, 19)
        Me.SpouseSurvivorshipYears7Label.TabIndex = 244
        Me.SpouseSurvivorshipYears7Label.Text = "7 Years"
        '
        'SpouseSurvivorshipGridButton
        '
        Me.SpouseSurvivorshipGridButton.AllowFocus = False
        Me.SpouseSurvivorshipGridButton.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.SpouseSurvivorshipGridButton.Appearance.Options.UseBackColor = True
        Me.SpouseSurvivorshipGridButton.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Style3D]
        Me.SpouseSurvivorshipGridButton.ImageIndex = 0
        Me.SpouseSurvivorshipGridButton.ImageList = Me.ImageList1
        Me.SpouseSurvivorshipGridButton.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.SpouseSurvivorshipGridButton.Location = New System.Drawing.Point(3, 73)
        Me.SpouseSurvivorshipGridButton.Name = "SpouseSurvivorshipGridButton"
        Me.SpouseSurvivorshipGridButton.Size = New System.Drawing.Size(19, 11)
        '
        'ToolTipItem8
        '
        SuperToolTip4.AllowHtmlText = DevExpress.Utils.DefaultBoolean.[True]
        ToolTipTitleItem8.Text = "Show in the Premium Table"
        ToolTipItem8.LeftIndent = 6
        ToolTipItem8.Text = resources.GetString("ToolTipItem8.Text")
        SuperToolTip4.Items.Add(ToolTipTitleItem8)
        SuperToolTip4.Items.Add(ToolTipItem8)
        Me.SpouseSurvivorshipGridButton.SuperTip = SuperToolTip4
        Me.SpouseSurvivorshipGridButton.TabIndex = 240
        Me.SpouseSurvivorshipGridButton.TabStop = False
        Me.SpouseSurvivorshipGridButton.ToolTipController = Me.GridToolTipController
        '
        'SpouseBenefitsGroupPanel
        '
        Me.SpouseBenefitsGroupPanel.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpouseBenefitsGroupPanel.AppearanceCaption.Options.UseFont = True
        Me.SpouseBenefitsGroupPanel.Controls.Add(Me.SpouseSecurityGridButton)
        Me.SpouseBenefitsGroupPanel.Controls.Add(Me.cSpouseSecurity)
        Me.SpouseBenefitsGroupPanel.Controls.Add(Me.cSpouseSurvivorship)
        Me.SpouseBenefitsGroupPanel.Controls.Add(Me.cSpouseSurvivorshipYears10)
        Me.SpouseBenefitsGroupPanel.Controls.Add(Me.cSpouseSurvivorshipYears8)
        Me.SpouseBenefitsGroupPanel.Controls.Add(Me.cSpouseWaiver)
        Me.SpouseBenefitsGroupPanel.Controls.Add(Me.cSpouseSurvivorshipYears7)
        Me.SpouseBenefitsGroupPanel.Controls.Add(Me.cSpouseShared)
        Me.SpouseBenefitsGroupPanel.Controls.Add(Me.sSpouseSecurity)
        Me.SpouseBenefitsGroupPanel.Controls.Add(Me.sSpouseSurvivorship)
        Me.SpouseBenefitsGroupPanel.Controls.Add(Me.sSpouseSurvivorshipYears10)
        Me.SpouseBenefitsGroupPanel.Controls.Add(Me.SpouseWaiverGridButton)
        Me.SpouseBenefitsGroupPanel.Controls.Add(Me.SpouseSurvivorshipGridButton)
        Me.SpouseBenefitsGroupPanel.Controls.Add(Me.SpouseSurvivorshipYears10Label)
        Me.SpouseBenefitsGroupPanel.Controls.Add(Me.SpouseSharedGridButton)
        Me.SpouseBenefitsGroupPanel.Controls.Add(Me.sSpouseSurvivorshipYears8)
        Me.SpouseBenefitsGroupPanel.Controls.Add(Me.sSpouseWaiver)
        Me.SpouseBenefitsGroupPanel.Controls.Add(Me.SpouseSurvivorshipYears8Label)
        Me.SpouseBenefitsGroupPanel.Controls.Add(Me.sSpouseSurvivorshipYears7)
        Me.SpouseBenefitsGroupPanel.Controls.Add(Me.SpouseWaiverLabel)
        Me.SpouseBenefitsGroupPanel.Controls.Add(Me.SpouseSurvivorshipYears7Label)
        Me.SpouseBenefitsGroupPanel.Controls.Add(Me.sSpouseShared)
        Me.SpouseBenefitsGroupPanel.Controls.Add(Me.SpouseSharedLabel)
        Me.SpouseBenefitsGroupPanel.Controls.Add(Me.sSpouseBenefitsImage)
        Me.SpouseBenefitsGroupPanel.Controls.Add(Me.cSpouseBenefitsImage)
        Me.SpouseBenefitsGroupPanel.Controls.Add(Me.SpouseSurvivorshipLabel)
        Me.SpouseBenefitsGroupPanel.Controls.Add(Me.SpouseSecurityLabel)
        Me.SpouseBenefitsGroupPanel.Location = New System.Drawing.Point(781, 276)
        Me.SpouseBenefitsGroupPanel.Name = "SpouseBenefitsGroupPanel"
        Me.SpouseBenefitsGroupPanel.Size = New System.Drawing.Size(188, 137)
        Me.SpouseBenefitsGroupPanel.TabIndex = 285
        Me.SpouseBenefitsGroupPanel.Text = "Partner Benefit Options"
        '
        'SpouseSecurityGridButton
        '
        Me.SpouseSecurityGridButton.AllowFocus = False
        Me.SpouseSecurityGridButton.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.SpouseSecurityGridButton.Appearance.Options.UseBackColor = True
        Me.SpouseSecurityGridButton.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Style3D]
        Me.SpouseSecurityGridButton.ImageIndex = 0
        Me.SpouseSecurityGridButton.ImageList = Me.ImageList1
        Me.SpouseSecurityGridButton.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.SpouseSecurityGridButton.Location = New System.Drawing.Point(3, 58)
        Me.SpouseSecurityGridButton.Name = "SpouseSecurityGridButton"
        Me.SpouseSecurityGridButton.Size = New System.Drawing.Size(19, 11)
        '
        'ToolTipItem9
        '
        SuperToolTip3.AllowHtmlText = DevExpress.Utils.DefaultBoolean.[True]
        ToolTipTitleItem9.Text = "Show in the Premium Table"
        ToolTipItem9.LeftIndent = 6
        ToolTipItem9.Text = resources.GetString("ToolTipItem9.Text")
        SuperToolTip3.Items.Add(ToolTipTitleItem9)
        SuperToolTip3.Items.Add(ToolTipItem9)
        Me.SpouseSecurityGridButton.SuperTip = SuperToolTip3
        Me.SpouseSecurityGridButton.TabIndex = 275
        Me.SpouseSecurityGridButton.TabStop = False
        Me.SpouseSecurityGridButton.ToolTipController = Me.GridToolTipController
        '
        'cSpouseSecurity
        '
        Me.cSpouseSecurity.Location = New System.Drawing.Point(151, 55)
        Me.cSpouseSecurity.Name = "cSpouseSecurity"
        Me.cSpouseSecurity.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.cSpouseSecurity.Properties.Appearance.Options.UseBackColor = True
        Me.cSpouseSecurity.Properties.AutoHeight = False
        Me.cSpouseSecurity.Properties.Caption = ""
        Me.cSpouseSecurity.Size = New System.Drawing.Size(19, 19)
        Me.cSpouseSecurity.TabIndex = 140
        '
        'cSpouseSurvivorship
        '
        Me.cSpouseSurvivorship.Location = New System.Drawing.Point(151, 70)
        Me.cSpouseSurvivorship.Name = "cSpouseSurvivorship"
        Me.cSpouseSurvivorship.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.cSpouseSurvivorship.Properties.Appearance.Options.UseBackColor = True
        Me.cSpouseSurvivorship.Properties.AutoHeight = False
        Me.cSpouseSurvivorship.Properties.Caption = ""
        Me.cSpouseSurvivorship.Size = New System.Drawing.Size(19, 19)
        Me.cSpouseSurvivorship.TabIndex = 276
        '
        'cSpouseSurvivorshipYears10
        '
        Me.cSpouseSurvivorshipYears10.Location = New System.Drawing.Point(151, 115)
        Me.cSpouseSurvivorshipYears10.Name = "cSpouseSurvivorshipYears10"
        Me.cSpouseSurvivorshipYears10.Properties.AutoHeight = False
        Me.cSpouseSurvivorshipYears10.Properties.Caption = ""
        Me.cSpouseSurvivorshipYears10.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Radio
        Me.cSpouseSurvivorshipYears10.Properties.RadioGroupIndex = 1
        Me.cSpouseSurvivorshipYears10.Size = New System.Drawing.Size(19, 19)
        Me.cSpouseSurvivorshipYears10.TabIndex = 134
        Me.cSpouseSurvivorshipYears10.TabStop = False
        '
        'cSpouseSurvivorshipYears8
        '
        Me.cSpouseSurvivorshipYears8.Location = New System.Drawing.Point(151, 100)
        Me.cSpouseSurvivorshipYears8.Name = "cSpouseSurvivorshipYears8"
        Me.cSpouseSurvivorshipYears8.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.cSpouseSurvivorshipYears8.Properties.Appearance.Options.UseBackColor = True
        Me.cSpouseSurvivorshipYears8.Properties.AutoHeight = False
        Me.cSpouseSurvivorshipYears8.Properties.Caption = ""
        Me.cSpouseSurvivorshipYears8.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Radio
        Me.cSpouseSurvivorshipYears8.Properties.RadioGroupIndex = 1
        Me.cSpouseSurvivorshipYears8.Size = New System.Drawing.Size(19, 19)
        Me.cSpouseSurvivorshipYears8.TabIndex = 133
        Me.cSpouseSurvivorshipYears8.TabStop = False
        '
        'cSpouseWaiver
        '
        Me.cSpouseWaiver.EditValue = True
        Me.cSpouseWaiver.Location = New System.Drawing.Point(151, 25)
        Me.cSpouseWaiver.Name = "cSpouseWaiver"
        Me.cSpouseWaiver.Properties.Appearance.BackColor = System.Drawing.Color.Yellow
        Me.cSpouseWaiver.Properties.Appearance.Options.UseBackColor = True
        Me.cSpouseWaiver.Properties.AutoHeight = False
        Me.cSpouseWaiver.Properties.Caption = ""
        Me.cSpouseWaiver.Size = New System.Drawing.Size(19, 19)
        Me.cSpouseWaiver.TabIndex = 140
        '
        'cSpouseSurvivorshipYears7
        '
        Me.cSpouseSurvivorshipYears7.Location = New System.Drawing.Point(151, 85)
        Me.cSpouseSurvivorshipYears7.Name = "cSpouseSurvivorshipYears7"
        Me.cSpouseSurvivorshipYears7.Properties.Appearance.BackColor = System.Drawing.Color.Yellow
        Me.cSpouseSurvivorshipYears7.Properties.Appearance.Options.UseBackColor = True
        Me.cSpouseSurvivorshipYears7.Properties.AutoHeight = False
        Me.cSpouseSurvivorshipYears7.Properties.Caption = ""
        Me.cSpouseSurvivorshipYears7.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Radio
        Me.cSpouseSurvivorshipYears7.Properties.RadioGroupIndex = 1
        Me.cSpouseSurvivorshipYears7.Size = New System.Drawing.Size(19, 19)
        Me.cSpouseSurvivorshipYears7.TabIndex = 132
        Me.cSpouseSurvivorshipYears7.TabStop = False
        '
        'cSpouseShared
        '
        Me.cSpouseShared.Location = New System.Drawing.Point(151, 40)
        Me.cSpouseShared.Name = "cSpouseShared"
        Me.cSpouseShared.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.cSpouseShared.Properties.Appearance.Options.UseBackColor = True
        Me.cSpouseShared.Properties.AutoHeight = False
        Me.cSpouseShared.Properties.Caption = ""
        Me.cSpouseShared.Size = New System.Drawing.Size(19, 19)
        Me.cSpouseShared.TabIndex = 139
        '
        'sSpouseSecurity
        '
        Me.sSpouseSecurity.Location = New System.Drawing.Point(168, 55)
        Me.sSpouseSecurity.Name = "sSpouseSecurity"
        Me.sSpouseSecurity.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.sSpouseSecurity.Properties.Appearance.Options.UseBackColor = True
        Me.sSpouseSecurity.Properties.AutoHeight = False
        Me.sSpouseSecurity.Properties.Caption = ""
        Me.sSpouseSecurity.Size = New System.Drawing.Size(19, 19)
        Me.sSpouseSecurity.TabIndex = 142
        '
        'sSpouseSurvivorship
        '
        Me.sSpouseSurvivorship.Location = New System.Drawing.Point(168, 70)
        Me.sSpouseSurvivorship.Name = "sSpouseSurvivorship"
        Me.sSpouseSurvivorship.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.sSpouseSurvivorship.Properties.Appearance.Options.UseBackColor = True
        Me.sSpouseSurvivorship.Properties.AutoHeight = False
        Me.sSpouseSurvivorship.Properties.Caption = ""
        Me.sSpouseSurvivorship.Size = New System.Drawing.Size(19, 19)
        Me.sSpouseSurvivorship.TabIndex = 277
        '
        'sSpouseSurvivorshipYears10
        '
        Me.sSpouseSurvivorshipYears10.Location = New System.Drawing.Point(168, 115)
        Me.sSpouseSurvivorshipYears10.Name = "sSpouseSurvivorshipYears10"
        Me.sSpouseSurvivorshipYears10.Properties.AutoHeight = False
        Me.sSpouseSurvivorshipYears10.Properties.Caption = ""
        Me.sSpouseSurvivorshipYears10.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Radio
        Me.sSpouseSurvivorshipYears10.Properties.RadioGroupIndex = 2
        Me.sSpouseSurvivorshipYears10.Size = New System.Drawing.Size(19, 19)
        Me.sSpouseSurvivorshipYears10.TabIndex = 138
        Me.sSpouseSurvivorshipYears10.TabStop = False
        '
        'SpouseWaiverGridButton
        '
        Me.SpouseWaiverGridButton.AllowFocus = False
        Me.SpouseWaiverGridButton.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.SpouseWaiverGridButton.Appearance.Options.UseBackColor = True
        Me.SpouseWaiverGridButton.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Style3D]
        Me.SpouseWaiverGridButton.ImageIndex = 0
        Me.SpouseWaiverGridButton.ImageList = Me.ImageList1
        Me.SpouseWaiverGridButton.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.SpouseWaiverGridButton.Location = New System.Drawing.Point(3, 28)
        Me.SpouseWaiverGridButton.Name = "SpouseWaiverGridButton"
        Me.SpouseWaiverGridButton.Size = New System.Drawing.Size(19, 11)
        '
        'ToolTipItem10
        '
        SuperToolTip7.AllowHtmlText = DevExpress.Utils.DefaultBoolean.[True]
        ToolTipTitleItem10.Text = "Show in the Premium Table"
        ToolTipItem10.LeftIndent = 6
        ToolTipItem10.Text = resources.GetString("ToolTipItem10.Text")
        SuperToolTip7.Items.Add(ToolTipTitleItem10)
        SuperToolTip7.Items.Add(ToolTipItem10)
        Me.SpouseWaiverGridButton.SuperTip = SuperToolTip7
        Me.SpouseWaiverGridButton.TabIndex = 275
        Me.SpouseWaiverGridButton.TabStop = False
        Me.SpouseWaiverGridButton.ToolTipController = Me.GridToolTipController
        '
        'SpouseSharedGridButton
        '
        Me.SpouseSharedGridButton.AllowFocus = False
        Me.SpouseSharedGridButton.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.SpouseSharedGridButton.Appearance.Options.UseBackColor = True
        Me.SpouseSharedGridButton.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Style3D]
        Me.SpouseSharedGridButton.ImageIndex = 0
        Me.SpouseSharedGridButton.ImageList = Me.ImageList1
        Me.SpouseSharedGridButton.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.SpouseSharedGridButton.Location = New System.Drawing.Point(3, 43)
        Me.SpouseSharedGridButton.Name = "SpouseSharedGridButton"
        Me.SpouseSharedGridButton.Size = New System.Drawing.Size(19, 11)
        '
        'ToolTipItem11
        '
        SuperToolTip6.AllowHtmlText = DevExpress.Utils.DefaultBoolean.[True]
        ToolTipTitleItem11.Text = "Show in the Premium Table"
        ToolTipItem11.LeftIndent = 6
        ToolTipItem11.Text = resources.GetString("ToolTipItem11.Text")
        SuperToolTip6.Items.Add(ToolTipTitleItem11)
        SuperToolTip6.Items.Add(ToolTipItem11)
        Me.SpouseSharedGridButton.SuperTip = SuperToolTip6
        Me.SpouseSharedGridButton.TabIndex = 274
        Me.SpouseSharedGridButton.TabStop = False
        Me.SpouseSharedGridButton.ToolTipController = Me.GridToolTipController
        '
        'sSpouseSurvivorshipYears8
        '
        Me.sSpouseSurvivorshipYears8.Location = New System.Drawing.Point(168, 100)
        Me.sSpouseSurvivorshipYears8.Name = "sSpouseSurvivorshipYears8"
        Me.sSpouseSurvivorshipYears8.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.sSpouseSurvivorshipYears8.Properties.Appearance.Options.UseBackColor = True
        Me.sSpouseSurvivorshipYears8.Properties.AutoHeight = False
        Me.sSpouseSurvivorshipYears8.Properties.Caption = ""
        Me.sSpouseSurvivorshipYears8.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Radio
        Me.sSpouseSurvivorshipYears8.Properties.RadioGroupIndex = 2
        Me.sSpouseSurvivorshipYears8.Size = New System.Drawing.Size(19, 19)
        Me.sSpouseSurvivorshipYears8.TabIndex = 137
        Me.sSpouseSurvivorshipYears8.TabStop = False
        '
        'sSpouseWaiver
        '
        Me.sSpouseWaiver.EditValue = True
        Me.sSpouseWaiver.Location = New System.Drawing.Point(168, 25)
        Me.sSpouseWaiver.Name = "sSpouseWaiver"
        Me.sSpouseWaiver.Properties.Appearance.BackColor = System.Drawing.Color.Yellow
        Me.sSpouseWaiver.Properties.Appearance.Options.UseBackColor = True
        Me.sSpouseWaiver.Properties.AutoHeight = False
        Me.sSpouseWaiver.Properties.Caption = ""
        Me.sSpouseWaiver.Size = New System.Drawing.Size(19, 19)
        Me.sSpouseWaiver.TabIndex = 142
        '
        'sSpouseSurvivorshipYears7
        '
        Me.sSpouseSurvivorshipYears7.Location = New System.Drawing.Point(168, 85)
        Me.sSpouseSurvivorshipYears7.Name = "sSpouseSurvivorshipYears7"
        Me.sSpouseSurvivorshipYears7.Properties.Appearance.BackColor = System.Drawing.Color.Yellow
        Me.sSpouseSurvivorshipYears7.Properties.Appearance.Options.UseBackColor = True
        Me.sSpouseSurvivorshipYears7.Properties.AutoHeight = False
        Me.sSpouseSurvivorshipYears7.Properties.Caption = ""
        Me.sSpouseSurvivorshipYears7.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Radio
        Me.sSpouseSurvivorshipYears7.Properties.RadioGroupIndex = 2
        Me.sSpouseSurvivorshipYears7.Size = New System.Drawing.Size(19, 19)
        Me.sSpouseSurvivorshipYears7.TabIndex = 136
        Me.sSpouseSurvivorshipYears7.TabStop = False
        '
        'SpouseWaiverLabel
        '
        Me.SpouseWaiverLabel.Appearance.BackColor = System.Drawing.Color.Yellow
        Me.SpouseWaiverLabel.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpouseWaiverLabel.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.SpouseWaiverLabel.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.SpouseWaiverLabel.Location = New System.Drawing.Point(1, 25)
        Me.SpouseWaiverLabel.Name = "SpouseWaiverLabel"
        Me.SpouseWaiverLabel.Size = New System.Drawing.Size(150, 19)
        Me.SpouseWaiverLabel.TabIndex = 229
        Me.SpouseWaiverLabel.Text = "Joint Waiver of Premium"
        '
        'sSpouseShared
        '
        Me.sSpouseShared.Location = New System.Drawing.Point(168, 40)
        Me.sSpouseShared.Name = "sSpouseShared"
        Me.sSpouseShared.Properties.AutoHeight = False
        Me.sSpouseShared.Properties.Caption = ""
        Me.sSpouseShared.Size = New System.Drawing.Size(19, 19)
        Me.sSpouseShared.TabIndex = 141
        '
        'SpouseSharedLabel
        '
        Me.SpouseSharedLabel.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.SpouseSharedLabel.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpouseSharedLabel.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.SpouseSharedLabel.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.SpouseSharedLabel.Location = New System.Drawing.Point(1, 40)
        Me.SpouseSharedLabel.Name = "SpouseSharedLabel"
        Me.SpouseSharedLabel.Size = New System.Drawing.Size(150, 19)
        Me.SpouseSharedLabel.TabIndex = 122
        Me.SpouseSharedLabel.Text = "Shared Care"
        '
        'sSpouseBenefitsImage
        '
        Me.sSpouseBenefitsImage.EditValue = CType(resources.GetObject("sSpouseBenefitsImage.EditValue"), Object)
        Me.sSpouseBenefitsImage.Location = New System.Drawing.Point(170, 3)
        Me.sSpouseBenefitsImage.Name = "sSpouseBenefitsImage"
        Me.sSpouseBenefitsImage.Properties.AllowFocused = False
        Me.sSpouseBenefitsImage.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.sSpouseBenefitsImage.Properties.Appearance.Options.UseBackColor = True
        Me.sSpouseBenefitsImage.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        Me.sSpouseBenefitsImage.Properties.ShowMenu = False
        Me.sSpouseBenefitsImage.Size = New System.Drawing.Size(16, 16)
        Me.sSpouseBenefitsImage.TabIndex = 109
        '
        'cSpouseBenefitsImage
        '
        Me.cSpouseBenefitsImage.EditValue = CType(resources.GetObject("cSpouseBenefitsImage.EditValue"), Object)
        Me.cSpouseBenefitsImage.Location = New System.Drawing.Point(153, 3)
        Me.cSpouseBenefitsImage.Name = "cSpouseBenefitsImage"
        Me.cSpouseBenefitsImage.Properties.AllowFocused = False
        Me.cSpouseBenefitsImage.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.cSpouseBenefitsImage.Properties.Appearance.Options.UseBackColor = True

    End Sub
End Class
