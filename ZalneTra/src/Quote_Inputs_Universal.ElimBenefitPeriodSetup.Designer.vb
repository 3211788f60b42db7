Partial Class Quote_Inputs_Universal
    Inherits DevExpress.XtraEditors.XtraUserControl

    Private Sub InitializeComponentPart7()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Quote_Inputs_Universal))
        Dim SuperToolTip28 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem28 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem28 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip29 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem29 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem29 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip30 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem30 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem30 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip31 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem31 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem31 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        '
        'SuperToolTip28
        '
        SuperToolTip28.AllowHtmlText = DevExpress.Utils.DefaultBoolean.[True]
        ToolTipTitleItem28.Appearance.Image = CType(resources.GetObject("resource.Image5"), System.Drawing.Image)
        ToolTipTitleItem28.Appearance.Options.UseImage = True
        ToolTipTitleItem28.Image = CType(resources.GetObject("ToolTipTitleItem15.Image"), System.Drawing.Image)
        ToolTipTitleItem28.Text = "Show in the Premium Table"
        ToolTipItem28.LeftIndent = 6
        ToolTipItem28.Text = resources.GetString("ToolTipItem15.Text")
        SuperToolTip28.Items.Add(ToolTipTitleItem28)
        SuperToolTip28.Items.Add(ToolTipItem28)
        Me.CashGridButton.SuperTip = SuperToolTip28
        Me.CashGridButton.TabIndex = 242
        Me.CashGridButton.TabStop = False
        Me.CashGridButton.ToolTipController = Me.GridToolTipController
        '
        'hhcElimWaiverOptionalLabel
        '
        Me.hhcElimWaiverOptionalLabel.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.hhcElimWaiverOptionalLabel.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hhcElimWaiverOptionalLabel.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(120, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(120, Byte), Integer))
        Me.hhcElimWaiverOptionalLabel.Location = New System.Drawing.Point(24, 129)
        Me.hhcElimWaiverOptionalLabel.Name = "hhcElimWaiverOptionalLabel"
        Me.hhcElimWaiverOptionalLabel.Size = New System.Drawing.Size(41, 11)
        Me.hhcElimWaiverOptionalLabel.TabIndex = 122
        Me.hhcElimWaiverOptionalLabel.Text = "(Optional)"
        '
        'HhcElimWaiverGridButton
        '
        Me.HhcElimWaiverGridButton.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.HhcElimWaiverGridButton.Appearance.Options.UseBackColor = True
        Me.HhcElimWaiverGridButton.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.HhcElimWaiverGridButton.ImageIndex = 0
        Me.HhcElimWaiverGridButton.ImageList = Me.ImageList1
        Me.HhcElimWaiverGridButton.ImageLocation = CType(2, DevExpress.XtraEditors.ImageLocation)
        Me.HhcElimWaiverGridButton.Location = New System.Drawing.Point(3, 129)
        Me.HhcElimWaiverGridButton.Name = "HhcElimWaiverGridButton"
        Me.HhcElimWaiverGridButton.Size = New System.Drawing.Size(19, 11)
        SuperToolTip29.AllowHtmlText = DevExpress.Utils.DefaultBoolean.[True]
        ToolTipTitleItem29.Appearance.Image = CType(resources.GetObject("resource.Image6"), System.Drawing.Image)
        ToolTipTitleItem29.Appearance.Options.UseImage = True
        ToolTipTitleItem29.Image = CType(resources.GetObject("ToolTipTitleItem16.Image"), System.Drawing.Image)
        ToolTipTitleItem29.Text = "Show in the Premium Table"
        ToolTipItem29.LeftIndent = 6
        ToolTipItem29.Text = resources.GetString("ToolTipItem16.Text")
        SuperToolTip29.Items.Add(ToolTipTitleItem29)
        SuperToolTip29.Items.Add(ToolTipItem29)
        Me.HhcElimWaiverGridButton.SuperTip = SuperToolTip29
        Me.HhcElimWaiverGridButton.TabIndex = 240
        Me.HhcElimWaiverGridButton.TabStop = False
        Me.HhcElimWaiverGridButton.ToolTipController = Me.GridToolTipController
        '
        'ElimGroupPanel
        '
        Me.ElimGroupPanel.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ElimGroupPanel.AppearanceCaption.Options.UseFont = True
        Me.ElimGroupPanel.Controls.Add(Me.cElimDays0)
        Me.ElimGroupPanel.Controls.Add(Me.sElimDays0)
        Me.ElimGroupPanel.Controls.Add(Me.ElimDays0Label)
        Me.ElimGroupPanel.Controls.Add(Me.cElimDays365)
        Me.ElimGroupPanel.Controls.Add(Me.cElimDays180)
        Me.ElimGroupPanel.Controls.Add(Me.ElimLabel)
        Me.ElimGroupPanel.Controls.Add(Me.cElimDays90)
        Me.ElimGroupPanel.Controls.Add(Me.cElimDays60)
        Me.ElimGroupPanel.Controls.Add(Me.cElimDays30)
        Me.ElimGroupPanel.Controls.Add(Me.hhcElimWaiverOptionalLabel)
        Me.ElimGroupPanel.Controls.Add(Me.HhcElimWaiverGridButton)
        Me.ElimGroupPanel.Controls.Add(Me.sElimDays365)
        Me.ElimGroupPanel.Controls.Add(Me.ElimDays365Label)
        Me.ElimGroupPanel.Controls.Add(Me.sElimDays180)
        Me.ElimGroupPanel.Controls.Add(Me.ElimDays180Label)
        Me.ElimGroupPanel.Controls.Add(Me.sElimDays90)
        Me.ElimGroupPanel.Controls.Add(Me.ElimDays90Label)
        Me.ElimGroupPanel.Controls.Add(Me.sElimDays60)
        Me.ElimGroupPanel.Controls.Add(Me.ElimDays60Label)
        Me.ElimGroupPanel.Controls.Add(Me.sElimDays30)
        Me.ElimGroupPanel.Controls.Add(Me.ElimDays30Label)
        Me.ElimGroupPanel.Controls.Add(Me.sElimImage)
        Me.ElimGroupPanel.Controls.Add(Me.cElimImage)
        Me.ElimGroupPanel.Controls.Add(Me.ElimGridButton)
        Me.ElimGroupPanel.Controls.Add(Me.sHhcElimWaiver)
        Me.ElimGroupPanel.Controls.Add(Me.cHhcElimWaiver)
        Me.ElimGroupPanel.Controls.Add(Me.cZeroDayAlways)
        Me.ElimGroupPanel.Controls.Add(Me.sZeroDayAlways)
        Me.ElimGroupPanel.Controls.Add(Me.hhcElimWaiverLabel)
        Me.ElimGroupPanel.Location = New System.Drawing.Point(523, 112)
        Me.ElimGroupPanel.Name = "ElimGroupPanel"
        Me.ElimGroupPanel.Size = New System.Drawing.Size(120, 158)
        Me.ElimGroupPanel.TabIndex = 277
        Me.ElimGroupPanel.Text = "Elim"
        '
        'cElimDays0
        '
        Me.cElimDays0.EditValue = True
        Me.cElimDays0.Location = New System.Drawing.Point(83, 25)
        Me.cElimDays0.Margin = New System.Windows.Forms.Padding(0)
        Me.cElimDays0.Name = "cElimDays0"
        Me.cElimDays0.Properties.Appearance.BackColor = System.Drawing.Color.Yellow
        Me.cElimDays0.Properties.Appearance.Options.UseBackColor = True
        Me.cElimDays0.Properties.AutoHeight = False
        Me.cElimDays0.Properties.Caption = ""
        Me.cElimDays0.Properties.CheckStyle = CType(-1, DevExpress.XtraEditors.Controls.CheckStyles)
        Me.cElimDays0.Properties.RadioGroupIndex = 1
        Me.cElimDays0.Size = New System.Drawing.Size(19, 19)
        Me.cElimDays0.TabIndex = 81
        '
        'sElimDays0
        '
        Me.sElimDays0.EditValue = True
        Me.sElimDays0.Location = New System.Drawing.Point(100, 25)
        Me.sElimDays0.Margin = New System.Windows.Forms.Padding(0)
        Me.sElimDays0.Name = "sElimDays0"
        Me.sElimDays0.Properties.Appearance.BackColor = System.Drawing.Color.Yellow
        Me.sElimDays0.Properties.Appearance.Options.UseBackColor = True
        Me.sElimDays0.Properties.AutoHeight = False
        Me.sElimDays0.Properties.Caption = ""
        Me.sElimDays0.Properties.CheckStyle = CType(-1, DevExpress.XtraEditors.Controls.CheckStyles)
        Me.sElimDays0.Properties.RadioGroupIndex = 2
        Me.sElimDays0.Size = New System.Drawing.Size(19, 19)
        Me.sElimDays0.TabIndex = 90
        '
        'ElimDays0Label
        '
        Me.ElimDays0Label.Appearance.BackColor = System.Drawing.Color.Yellow
        Me.ElimDays0Label.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ElimDays0Label.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.ElimDays0Label.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.ElimDays0Label.Location = New System.Drawing.Point(1, 25)
        Me.ElimDays0Label.Name = "ElimDays0Label"
        Me.ElimDays0Label.Size = New System.Drawing.Size(82, 19)
        Me.ElimDays0Label.TabIndex = 122
        Me.ElimDays0Label.Text = "0 Days"
        '
        'cElimDays365
        '
        Me.cElimDays365.Location = New System.Drawing.Point(83, 100)
        Me.cElimDays365.Margin = New System.Windows.Forms.Padding(0)
        Me.cElimDays365.Name = "cElimDays365"
        Me.cElimDays365.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.cElimDays365.Properties.Appearance.Options.UseBackColor = True
        Me.cElimDays365.Properties.AutoHeight = False
        Me.cElimDays365.Properties.Caption = ""
        Me.cElimDays365.Properties.CheckStyle = CType(-1, DevExpress.XtraEditors.Controls.CheckStyles)
        Me.cElimDays365.Properties.RadioGroupIndex = 1
        Me.cElimDays365.Size = New System.Drawing.Size(19, 19)
        Me.cElimDays365.TabIndex = 89
        Me.cElimDays365.TabStop = False
        '
        'cElimDays180
        '
        Me.cElimDays180.Location = New System.Drawing.Point(83, 85)
        Me.cElimDays180.Margin = New System.Windows.Forms.Padding(0)
        Me.cElimDays180.Name = "cElimDays180"
        Me.cElimDays180.Properties.AutoHeight = False
        Me.cElimDays180.Properties.Caption = ""
        Me.cElimDays180.Properties.CheckStyle = CType(-1, DevExpress.XtraEditors.Controls.CheckStyles)
        Me.cElimDays180.Properties.RadioGroupIndex = 1
        Me.cElimDays180.Size = New System.Drawing.Size(19, 19)
        Me.cElimDays180.TabIndex = 88
        Me.cElimDays180.TabStop = False
        '
        'ElimLabel
        '
        Me.ElimLabel.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ElimLabel.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ElimLabel.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.ElimLabel.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.ElimLabel.Location = New System.Drawing.Point(0, 114)
        Me.ElimLabel.Name = "ElimLabel"
        Me.ElimLabel.Size = New System.Drawing.Size(120, 19)
        Me.ElimLabel.TabIndex = 235
        Me.ElimLabel.Text = "Elimination Period"
        '
        'cElimDays90
        '
        Me.cElimDays90.Location = New System.Drawing.Point(83, 70)
        Me.cElimDays90.Margin = New System.Windows.Forms.Padding(0)
        Me.cElimDays90.Name = "cElimDays90"
        Me.cElimDays90.Properties.AutoHeight = False
        Me.cElimDays90.Properties.Caption = ""
        Me.cElimDays90.Properties.CheckStyle = CType(-1, DevExpress.XtraEditors.Controls.CheckStyles)
        Me.cElimDays90.Properties.RadioGroupIndex = 1
        Me.cElimDays90.Size = New System.Drawing.Size(19, 19)
        Me.cElimDays90.TabIndex = 86
        Me.cElimDays90.TabStop = False
        '
        'cElimDays60
        '
        Me.cElimDays60.Location = New System.Drawing.Point(83, 55)
        Me.cElimDays60.Margin = New System.Windows.Forms.Padding(0)
        Me.cElimDays60.Name = "cElimDays60"
        Me.cElimDays60.Properties.AutoHeight = False
        Me.cElimDays60.Properties.Caption = ""
        Me.cElimDays60.Properties.CheckStyle = CType(-1, DevExpress.XtraEditors.Controls.CheckStyles)
        Me.cElimDays60.Properties.RadioGroupIndex = 1
        Me.cElimDays60.Size = New System.Drawing.Size(19, 19)
        Me.cElimDays60.TabIndex = 85
        Me.cElimDays60.TabStop = False
        '
        'cElimDays30
        '
        Me.cElimDays30.Location = New System.Drawing.Point(83, 40)
        Me.cElimDays30.Margin = New System.Windows.Forms.Padding(0)
        Me.cElimDays30.Name = "cElimDays30"
        Me.cElimDays30.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.cElimDays30.Properties.Appearance.Options.UseBackColor = True
        Me.cElimDays30.Properties.AutoHeight = False
        Me.cElimDays30.Properties.Caption = ""
        Me.cElimDays30.Properties.CheckStyle = CType(-1, DevExpress.XtraEditors.Controls.CheckStyles)
        Me.cElimDays30.Properties.RadioGroupIndex = 1
        Me.cElimDays30.Size = New System.Drawing.Size(19, 19)
        Me.cElimDays30.TabIndex = 84
        Me.cElimDays30.TabStop = False
        '
        'sElimDays365
        '
        Me.sElimDays365.Location = New System.Drawing.Point(100, 100)
        Me.sElimDays365.Margin = New System.Windows.Forms.Padding(0)
        Me.sElimDays365.Name = "sElimDays365"
        Me.sElimDays365.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.sElimDays365.Properties.Appearance.Options.UseBackColor = True
        Me.sElimDays365.Properties.AutoHeight = False
        Me.sElimDays365.Properties.Caption = ""
        Me.sElimDays365.Properties.CheckStyle = CType(-1, DevExpress.XtraEditors.Controls.CheckStyles)
        Me.sElimDays365.Properties.RadioGroupIndex = 2
        Me.sElimDays365.Size = New System.Drawing.Size(19, 19)
        Me.sElimDays365.TabIndex = 98
        Me.sElimDays365.TabStop = False
        '
        'ElimDays365Label
        '
        Me.ElimDays365Label.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ElimDays365Label.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ElimDays365Label.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.ElimDays365Label.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.ElimDays365Label.Location = New System.Drawing.Point(1, 100)
        Me.ElimDays365Label.Name = "ElimDays365Label"
        Me.ElimDays365Label.Size = New System.Drawing.Size(82, 19)
        Me.ElimDays365Label.TabIndex = 253
        Me.ElimDays365Label.Text = "365 Days"
        '
        'sElimDays180
        '
        Me.sElimDays180.Location = New System.Drawing.Point(100, 85)
        Me.sElimDays180.Margin = New System.Windows.Forms.Padding(0)
        Me.sElimDays180.Name = "sElimDays180"
        Me.sElimDays180.Properties.AutoHeight = False
        Me.sElimDays180.Properties.Caption = ""
        Me.sElimDays180.Properties.CheckStyle = CType(-1, DevExpress.XtraEditors.Controls.CheckStyles)
        Me.sElimDays180.Properties.RadioGroupIndex = 2
        Me.sElimDays180.Size = New System.Drawing.Size(19, 19)
        Me.sElimDays180.TabIndex = 97
        Me.sElimDays180.TabStop = False
        '
        'ElimDays180Label
        '
        Me.ElimDays180Label.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ElimDays180Label.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ElimDays180Label.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.ElimDays180Label.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.ElimDays180Label.Location = New System.Drawing.Point(1, 85)
        Me.ElimDays180Label.Name = "ElimDays180Label"
        Me.ElimDays180Label.Size = New System.Drawing.Size(82, 19)
        Me.ElimDays180Label.TabIndex = 250
        Me.ElimDays180Label.Text = "180 Days"
        '
        'sElimDays90
        '
        Me.sElimDays90.Location = New System.Drawing.Point(100, 70)
        Me.sElimDays90.Margin = New System.Windows.Forms.Padding(0)
        Me.sElimDays90.Name = "sElimDays90"
        Me.sElimDays90.Properties.AutoHeight = False
        Me.sElimDays90.Properties.Caption = ""
        Me.sElimDays90.Properties.CheckStyle = CType(-1, DevExpress.XtraEditors.Controls.CheckStyles)
        Me.sElimDays90.Properties.RadioGroupIndex = 2
        Me.sElimDays90.Size = New System.Drawing.Size(19, 19)
        Me.sElimDays90.TabIndex = 95
        Me.sElimDays90.TabStop = False
        '
        'ElimDays90Label
        '
        Me.ElimDays90Label.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ElimDays90Label.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ElimDays90Label.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.ElimDays90Label.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.ElimDays90Label.Location = New System.Drawing.Point(1, 70)
        Me.ElimDays90Label.Name = "ElimDays90Label"
        Me.ElimDays90Label.Size = New System.Drawing.Size(82, 19)
        Me.ElimDays90Label.TabIndex = 244
        Me.ElimDays90Label.Text = "90 Days"
        '
        'sElimDays60
        '
        Me.sElimDays60.Location = New System.Drawing.Point(100, 55)
        Me.sElimDays60.Margin = New System.Windows.Forms.Padding(0)
        Me.sElimDays60.Name = "sElimDays60"
        Me.sElimDays60.Properties.AutoHeight = False
        Me.sElimDays60.Properties.Caption = ""
        Me.sElimDays60.Properties.CheckStyle = CType(-1, DevExpress.XtraEditors.Controls.CheckStyles)
        Me.sElimDays60.Properties.RadioGroupIndex = 2
        Me.sElimDays60.Size = New System.Drawing.Size(19, 19)
        Me.sElimDays60.TabIndex = 94
        Me.sElimDays60.TabStop = False
        '
        'ElimDays60Label
        '
        Me.ElimDays60Label.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ElimDays60Label.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ElimDays60Label.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.ElimDays60Label.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.ElimDays60Label.Location = New System.Drawing.Point(1, 55)
        Me.ElimDays60Label.Name = "ElimDays60Label"
        Me.ElimDays60Label.Size = New System.Drawing.Size(82, 19)
        Me.ElimDays60Label.TabIndex = 241
        Me.ElimDays60Label.Text = "60 Days"
        '
        'sElimDays30
        '
        Me.sElimDays30.Location = New System.Drawing.Point(100, 40)
        Me.sElimDays30.Margin = New System.Windows.Forms.Padding(0)
        Me.sElimDays30.Name = "sElimDays30"
        Me.sElimDays30.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.sElimDays30.Properties.Appearance.Options.UseBackColor = True
        Me.sElimDays30.Properties.AutoHeight = False
        Me.sElimDays30.Properties.Caption = ""
        Me.sElimDays30.Properties.CheckStyle = CType(-1, DevExpress.XtraEditors.Controls.CheckStyles)
        Me.sElimDays30.Properties.RadioGroupIndex = 2
        Me.sElimDays30.Size = New System.Drawing.Size(19, 19)
        Me.sElimDays30.TabIndex = 93
        Me.sElimDays30.TabStop = False
        '
        'ElimDays30Label
        '
        Me.ElimDays30Label.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ElimDays30Label.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ElimDays30Label.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.ElimDays30Label.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.ElimDays30Label.Location = New System.Drawing.Point(1, 40)
        Me.ElimDays30Label.Name = "ElimDays30Label"
        Me.ElimDays30Label.Size = New System.Drawing.Size(82, 19)
        Me.ElimDays30Label.TabIndex = 235
        Me.ElimDays30Label.Text = "30 Days"
        '
        'sElimImage
        '
        Me.sElimImage.EditValue = CType(resources.GetObject("sElimImage.EditValue"), Object)
        Me.sElimImage.Location = New System.Drawing.Point(102, 3)
        Me.sElimImage.Name = "sElimImage"
        Me.sElimImage.Properties.AllowFocused = False
        Me.sElimImage.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.sElimImage.Properties.Appearance.Options.UseBackColor = True
        Me.sElimImage.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.sElimImage.Properties.ShowMenu = False
        Me.sElimImage.Size = New System.Drawing.Size(16, 16)
        Me.sElimImage.TabIndex = 109
        '
        'cElimImage
        '
        Me.cElimImage.EditValue = CType(resources.GetObject("cElimImage.EditValue"), Object)
        Me.cElimImage.Location = New System.Drawing.Point(85, 3)
        Me.cElimImage.Name = "cElimImage"
        Me.cElimImage.Properties.AllowFocused = False
        Me.cElimImage.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.cElimImage.Properties.Appearance.Options.UseBackColor = True
        Me.cElimImage.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.cElimImage.Properties.ShowMenu = False
        Me.cElimImage.Size = New System.Drawing.Size(16, 16)
        Me.cElimImage.TabIndex = 0
        '
        'ElimGridButton
        '
        Me.ElimGridButton.AllowFocus = False
        Me.ElimGridButton.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ElimGridButton.Appearance.Options.UseBackColor = True
        Me.ElimGridButton.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.ElimGridButton.ImageIndex = 0
        Me.ElimGridButton.ImageList = Me.ImageList1
        Me.ElimGridButton.ImageLocation = CType(2, DevExpress.XtraEditors.ImageLocation)
        Me.ElimGridButton.Location = New System.Drawing.Point(3, 7)
        Me.ElimGridButton.Name = "ElimGridButton"
        Me.ElimGridButton.Size = New System.Drawing.Size(19, 11)
        SuperToolTip30.AllowHtmlText = DevExpress.Utils.DefaultBoolean.[True]
        ToolTipTitleItem30.Appearance.Image = CType(resources.GetObject("resource.Image7"), System.Drawing.Image)
        ToolTipTitleItem30.Appearance.Options.UseImage = True
        ToolTipTitleItem30.Image = CType(resources.GetObject("ToolTipTitleItem17.Image"), System.Drawing.Image)
        ToolTipTitleItem30.Text = "Show in the Premium Table"
        ToolTipItem30.LeftIndent = 6
        ToolTipItem30.Text = resources.GetString("ToolTipItem17.Text")
        SuperToolTip30.Items.Add(ToolTipTitleItem30)
        SuperToolTip30.Items.Add(ToolTipItem30)
        Me.ElimGridButton.SuperTip = SuperToolTip30
        Me.ElimGridButton.TabIndex = 240
        Me.ElimGridButton.TabStop = False
        Me.ElimGridButton.ToolTipController = Me.GridToolTipController
        '
        'sHhcElimWaiver
        '
        Me.sHhcElimWaiver.Location = New System.Drawing.Point(100, 140)
        Me.sHhcElimWaiver.Name = "sHhcElimWaiver"
        Me.sHhcElimWaiver.Properties.Appearance.BackColor = System.Drawing.Color.Yellow
        Me.sHhcElimWaiver.Properties.Appearance.Options.UseBackColor = True
        Me.sHhcElimWaiver.Properties.AutoHeight = False
        Me.sHhcElimWaiver.Properties.Caption = ""
        Me.sHhcElimWaiver.Size = New System.Drawing.Size(19, 19)
        Me.sHhcElimWaiver.TabIndex = 64
        '
        'cHhcElimWaiver
        '
        Me.cHhcElimWaiver.Location = New System.Drawing.Point(83, 140)
        Me.cHhcElimWaiver.Name = "cHhcElimWaiver"
        Me.cHhcElimWaiver.Properties.Appearance.BackColor = System.Drawing.Color.Yellow
        Me.cHhcElimWaiver.Properties.Appearance.Options.UseBackColor = True
        Me.cHhcElimWaiver.Properties.AutoHeight = False
        Me.cHhcElimWaiver.Properties.Caption = ""
        Me.cHhcElimWaiver.Size = New System.Drawing.Size(19, 19)
        Me.cHhcElimWaiver.TabIndex = 59
        '
        'cZeroDayAlways
        '
        Me.cZeroDayAlways.EditValue = True
        Me.cZeroDayAlways.Enabled = False
        Me.cZeroDayAlways.Location = New System.Drawing.Point(83, 140)
        Me.cZeroDayAlways.Name = "cZeroDayAlways"
        Me.cZeroDayAlways.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.cZeroDayAlways.Properties.Appearance.Options.UseBackColor = True
        Me.cZeroDayAlways.Properties.AutoHeight = False
        Me.cZeroDayAlways.Properties.Caption = ""
        Me.cZeroDayAlways.Size = New System.Drawing.Size(19, 19)
        Me.cZeroDayAlways.TabIndex = 247
        Me.cZeroDayAlways.Visible = False
        '
        'sZeroDayAlways
        '
        Me.sZeroDayAlways.EditValue = True
        Me.sZeroDayAlways.Enabled = False
        Me.sZeroDayAlways.Location = New System.Drawing.Point(100, 140)
        Me.sZeroDayAlways.Name = "sZeroDayAlways"
        Me.sZeroDayAlways.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.sZeroDayAlways.Properties.Appearance.Options.UseBackColor = True
        Me.sZeroDayAlways.Properties.AutoHeight = False
        Me.sZeroDayAlways.Properties.Caption = ""
        Me.sZeroDayAlways.Size = New System.Drawing.Size(19, 19)
        Me.sZeroDayAlways.TabIndex = 248
        Me.sZeroDayAlways.Visible = False
        '
        'hhcElimWaiverLabel
        '
        Me.hhcElimWaiverLabel.Appearance.BackColor = System.Drawing.Color.Yellow
        Me.hhcElimWaiverLabel.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hhcElimWaiverLabel.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.hhcElimWaiverLabel.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.hhcElimWaiverLabel.Location = New System.Drawing.Point(1, 140)
        Me.hhcElimWaiverLabel.Name = "hhcElimWaiverLabel"
        Me.hhcElimWaiverLabel.Size = New System.Drawing.Size(82, 19)
        Me.hhcElimWaiverLabel.TabIndex = 252
        Me.hhcElimWaiverLabel.Text = "HHC Waiver"
        '
        'BenefitYears4Label
        '
        Me.BenefitYears4Label.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.BenefitYears4Label.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BenefitYears4Label.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.BenefitYears4Label.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.BenefitYears4Label.Location = New System.Drawing.Point(1, 58)
        Me.BenefitYears4Label.Name = "BenefitYears4Label"
        Me.BenefitYears4Label.Size = New System.Drawing.Size(69, 19)
        Me.BenefitYears4Label.TabIndex = 232
        Me.BenefitYears4Label.Text = "4 Years"
        '
        'BenefitUseMLBLabel
        '
        Me.BenefitUseMLBLabel.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.BenefitUseMLBLabel.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BenefitUseMLBLabel.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.BenefitUseMLBLabel.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.BenefitUseMLBLabel.Location = New System.Drawing.Point(1, 106)
        Me.BenefitUseMLBLabel.Name = "BenefitUseMLBLabel"
        Me.BenefitUseMLBLabel.Size = New System.Drawing.Size(69, 19)
        Me.BenefitUseMLBLabel.TabIndex = 247
        Me.BenefitUseMLBLabel.Text = "Use MLB"
        '
        'BenefitYears6Label
        '
        Me.BenefitYears6Label.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.BenefitYears6Label.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BenefitYears6Label.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.BenefitYears6Label.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.BenefitYears6Label.Location = New System.Drawing.Point(1, 88)
        Me.BenefitYears6Label.Name = "BenefitYears6Label"
        Me.BenefitYears6Label.Size = New System.Drawing.Size(69, 19)
        Me.BenefitYears6Label.TabIndex = 241
        Me.BenefitYears6Label.Text = "6 Years"
        '
        'BenefitYears5Label
        '
        Me.BenefitYears5Label.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.BenefitYears5Label.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BenefitYears5Label.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.BenefitYears5Label.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.BenefitYears5Label.Location = New System.Drawing.Point(1, 73)
        Me.BenefitYears5Label.Name = "BenefitYears5Label"
        Me.BenefitYears5Label.Size = New System.Drawing.Size(69, 19)
        Me.BenefitYears5Label.TabIndex = 235
        Me.BenefitYears5Label.Text = "5 Years"
        '
        'BenefitYears3Label
        '
        Me.BenefitYears3Label.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.BenefitYears3Label.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BenefitYears3Label.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.BenefitYears3Label.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.BenefitYears3Label.Location = New System.Drawing.Point(1, 43)
        Me.BenefitYears3Label.Name = "BenefitYears3Label"
        Me.BenefitYears3Label.Size = New System.Drawing.Size(69, 19)
        Me.BenefitYears3Label.TabIndex = 229
        Me.BenefitYears3Label.Text = "3 Years"
        '
        'BenefitYears2Label
        '
        Me.BenefitYears2Label.Appearance.BackColor = System.Drawing.Color.Yellow
        Me.BenefitYears2Label.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BenefitYears2Label.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.BenefitYears2Label.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.BenefitYears2Label.Location = New System.Drawing.Point(1, 28)
        Me.BenefitYears2Label.Name = "BenefitYears2Label"
        Me.BenefitYears2Label.Size = New System.Drawing.Size(69, 19)
        Me.BenefitYears2Label.TabIndex = 122
        Me.BenefitYears2Label.Text = "2 Years"
        '
        'BenefitGridButton
        '
        Me.BenefitGridButton.AllowFocus = False
        Me.BenefitGridButton.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.BenefitGridButton.Appearance.Options.UseBackColor = True
        Me.BenefitGridButton.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.BenefitGridButton.ImageIndex = 0
        Me.BenefitGridButton.ImageList = Me.ImageList1
        Me.BenefitGridButton.ImageLocation = CType(2, DevExpress.XtraEditors.ImageLocation)
        Me.BenefitGridButton.Location = New System.Drawing.Point(1, 7)
        Me.BenefitGridButton.Name = "BenefitGridButton"
        Me.BenefitGridButton.Size = New System.Drawing.Size(19, 11)
        SuperToolTip31.AllowHtmlText = DevExpress.Utils.DefaultBoolean.[True]
        ToolTipTitleItem31.Appearance.Image = CType(resources.GetObject("resource.Image8"), System.Drawing.Image)
        ToolTipTitleItem31.Appearance.Options.UseImage = True
        ToolTipTitleItem31.Image = CType(resources.GetObject("ToolTipTitleItem18.Image"), System.Drawing.Image)
        ToolTipTitleItem31.Text = "Show in the Premium Table"
        ToolTipItem31.LeftIndent = 6
        ToolTipItem31.Text = resources.GetString("ToolTipItem18.Text")
        SuperToolTip31.Items.Add(ToolTipTitleItem31)
        SuperToolTip31.Items.Add(ToolTipItem31)
        Me.BenefitGridButton.SuperTip = SuperToolTip31
        Me.BenefitGridButton.TabIndex = 240
        Me.BenefitGridButton.TabStop = False
        Me.BenefitGridButton.ToolTipController = Me.GridToolTipController
        '
        'MaximumBenefitsGroupPanel
        '
        Me.MaximumBenefitsGroupPanel.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaximumBenefitsGroupPanel.AppearanceCaption.Options.UseFont = True
        Me.MaximumBenefitsGroupPanel.Controls.Add(Me.BenefitPanel)
        Me.MaximumBenefitsGroupPanel.Controls.Add(Me.ClientImage)
        Me.MaximumBenefitsGroupPanel.Controls.Add(Me.SpouseImage)
        Me.MaximumBenefitsGroupPanel.Controls.Add(Me.targetIndicatorButton)
        Me.MaximumBenefitsGroupPanel.Controls.Add(Me.MmbPanel)
        Me.MaximumBenefitsGroupPanel.Controls.Add(Me.WarningImage)
        Me.MaximumBenefitsGroupPanel.Controls.Add(Me.PolicyMaximumsPanel)
        Me.MaximumBenefitsGroupPanel.Controls.Add(Me.ClientSpouseImage)
        Me.MaximumBenefitsGroupPanel.Controls.Add(Me.sMaxPickerButton)
        Me.MaximumBenefitsGroupPanel.Controls.Add(Me.cMaxPickerButton)
        Me.MaximumBenefitsGroupPanel.Controls.Add(Me.mlbPanel)
        Me.MaximumBenefitsGroupPanel.Location = New System.Drawing.Point(7, 112)
        Me.MaximumBenefitsGroupPanel.Name = "MaximumBenefitsGroupPanel"
        Me.MaximumBenefitsGroupPanel.Size = New System.Drawing.Size(510, 158)
        Me.MaximumBenefitsGroupPanel.TabIndex = 275
        Me.MaximumBenefitsGroupPanel.Text = "Maximum Benefits"
        '
        'BenefitPanel
        '
        Me.BenefitPanel.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.BenefitPanel.Appearance.Options.UseBackColor = True
        Me.BenefitPanel.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.BenefitPanel.Controls.Add(Me.cBenefitPeriodYears2)
        Me.BenefitPanel.Controls.Add(Me.cBenefitPeriodYears3)
        Me.BenefitPanel.Controls.Add(Me.cBenefitPeriodYears4)
        Me.BenefitPanel.Controls.Add(Me.cBenefitPeriodYears6)
        Me.BenefitPanel.Controls.Add(Me.cBenefitPeriodYears5)
        Me.BenefitPanel.Controls.Add(Me.cBenefitPeriodUseMLB)
        Me.BenefitPanel.Controls.Add(Me.sBenefitPeriodUseMLB)
        Me.BenefitPanel.Controls.Add(Me.BenefitUseMLBLabel)
        Me.BenefitPanel.Controls.Add(Me.BenefitYears4Label)
        Me.BenefitPanel.Controls.Add(Me.BenefitYears2Label)
        Me.BenefitPanel.Controls.Add(Me.BenefitGridButton)
        Me.BenefitPanel.Controls.Add(Me.sBenefitPeriodYears2)
        Me.BenefitPanel.Controls.Add(Me.BenefitYears3Label)
        Me.BenefitPanel.Controls.Add(Me.sBenefitPeriodYears3)
        Me.BenefitPanel.Controls.Add(Me.sBenefitPeriodYears6)
        Me.BenefitPanel.Controls.Add(Me.sBenefitPeriodYears4)
        Me.BenefitPanel.Controls.Add(Me.BenefitYears6Label)
        Me.BenefitPanel.Controls.Add(Me.BenefitYears5Label)
        Me.BenefitPanel.Controls.Add(Me.sBenefitPeriodYears5)
        Me.BenefitPanel.Controls.Add(Me.PanelControl7)
        Me.BenefitPanel.Location = New System.Drawing.Point(535, 22)
        Me.BenefitPanel.Name = "BenefitPanel"
        Me.BenefitPanel.Size = New System.Drawing.Size(114, 136)
        Me.BenefitPanel.TabIndex = 291
        '
        'cBenefitPeriodYears2
        '
        Me.cBenefitPeriodYears2.EditValue = True
        Me.cBenefitPeriodYears2.Location = New System.Drawing.Point(70, 28)
        Me.cBenefitPeriodYears2.Name = "cBenefitPeriodYears2"
        Me.cBenefitPeriodYears2.Properties.Appearance.BackColor = System.Drawing.Color.Yellow
        Me.cBenefitPeriodYears2.Properties.Appearance.Options.UseBackColor = True
        Me.cBenefitPeriodYears2.Properties.AutoHeight = False
        Me.cBenefitPeriodYears2.Properties.Caption = ""
        Me.cBenefitPeriodYears2.Properties.CheckStyle = CType(-1, DevExpress.XtraEditors.Controls.CheckStyles)
        Me.cBenefitPeriodYears2.Properties.RadioGroupIndex = 1
        Me.cBenefitPeriodYears2.Size = New System.Drawing.Size(19, 19)
        Me.cBenefitPeriodYears2.TabIndex = 67
        '
        'cBenefitPeriodYears3
        '
        Me.cBenefitPeriodYears3.Location = New System.Drawing.Point(70, 43)
        Me.cBenefitPeriodYears3.Name = "cBenefitPeriodYears3"
        Me.cBenefitPeriodYears3.Properties.AutoHeight = False
        Me.cBenefitPeriodYears3.Properties.Caption = ""
        Me.cBenefitPeriodYears3.Properties.CheckStyle = CType(-1, DevExpress.XtraEditors.Controls.CheckStyles)
        Me.cBenefitPeriodYears3.Properties.RadioGroupIndex = 1
        Me.cBenefitPeriodYears3.Size = New System.Drawing.Size(19, 19)
        Me.cBenefitPeriodYears3.TabIndex = 68
        Me.cBenefitPeriodYears3.TabStop = False
        '
        'cBenefitPeriodYears4
        '
        Me.cBenefitPeriodYears4.Location = New System.Drawing.Point(70, 58)
        Me.cBenefitPeriodYears4.Name = "cBenefitPeriodYears4"
        Me.cBenefitPeriodYears4.Properties.AutoHeight = False
        Me.cBenefitPeriodYears4.Properties.Caption = ""
        Me.cBenefitPeriodYears4.Properties.CheckStyle = CType(-1, DevExpress.XtraEditors.Controls.CheckStyles)
        Me.cBenefitPeriodYears4.Properties.RadioGroupIndex = 1
        Me.cBenefitPeriodYears4.Size = New System.Drawing.Size(19, 19)
        Me.cBenefitPeriodYears4.TabIndex = 69
        Me.cBenefitPeriodYears4.TabStop = False
        '
        'cBenefitPeriodYears6
        '
        Me.cBenefitPeriodYears6.Location = New System.Drawing.Point(70, 88)
        Me.cBenefitPeriodYears6.Name = "cBenefitPeriodYears6"
        Me.cBenefitPeriodYears6.Properties.AutoHeight = False
        Me.cBenefitPeriodYears6.Properties.Caption = ""
        Me.cBenefitPeriodYears6.Properties.CheckStyle = CType(-1, DevExpress.XtraEditors.Controls.CheckStyles)
        Me.cBenefitPeriodYears6.Properties.RadioGroupIndex = 1
        Me.cBenefitPeriodYears6.Size = New System.Drawing.Size(19, 19)
        Me.cBenefitPeriodYears6.TabIndex = 71
        Me.cBenefitPeriodYears6.TabStop = False
        '
        'cBenefitPeriodYears5
        '
        Me.cBenefitPeriodYears5.Location = New System.Drawing.Point(70, 73)
        Me.cBenefitPeriodYears5.Name = "cBenefitPeriodYears5"
        Me.cBenefitPeriodYears5.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.cBenefitPeriodYears5.Properties.Appearance.Options.UseBackColor = True
        Me.cBenefitPeriodYears5.Properties.AutoHeight = False
        Me.cBenefitPeriodYears5.Properties.Caption = ""
        Me.cBenefitPeriodYears5.Properties.CheckStyle = CType(-1, DevExpress.XtraEditors.Controls.CheckStyles)
        Me.cBenefitPeriodYears5.Properties.RadioGroupIndex = 1
    End Sub

End Class
