Partial Class Quote_Inputs_Universal
    Inherits DevExpress.XtraEditors.XtraUserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Private Sub InitializeComponentPart9()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Quote_Inputs_Universal))
        Dim SerializableAppearanceObject1 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject2 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject3 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject4 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Me.cMlb.Location = New System.Drawing.Point(7, 37)
        Me.cMlb.Name = "cMlb"
        Me.cMlb.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cMlb.Properties.Appearance.Options.UseFont = True
        Me.cMlb.Properties.Appearance.Options.UseTextOptions = True
        Me.cMlb.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.cMlb.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Right, "", -1, True, True, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, Nothing, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject1, "Select the Policy Limit (Advanced)", Nothing, Nothing, True), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "", -1, True, True, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, Nothing, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject2, "Select the Policy Limit", Nothing, Nothing, True)})
        Me.cMlb.Properties.DisplayFormat.FormatString = "$  #,##0"
        Me.cMlb.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cMlb.Properties.EditFormat.FormatString = "$  #,##0"
        Me.cMlb.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cMlb.Properties.EditValueChangedDelay = 2000
        Me.cMlb.Properties.NullText = "0"
        Me.cMlb.Properties.NullValuePrompt = "0"
        Me.cMlb.Properties.NullValuePromptShowForEmptyValue = True
        Me.cMlb.Properties.PopupControl = Me.cMlbContainer
        Me.cMlb.Properties.PopupSizeable = False
        Me.cMlb.Properties.ShowPopupCloseButton = False
        Me.cMlb.Properties.SuppressMouseEventOnOuterMouseClick = True
        Me.cMlb.Properties.Tag = "0"
        Me.cMlb.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.cMlb.Size = New System.Drawing.Size(104, 22)
        Me.cMlb.TabIndex = 53
        Me.cMlb.Tag = "0"
        '
        'cMlbContainer
        '
        Me.cMlbContainer.Appearance.BackColor = System.Drawing.Color.Black
        Me.cMlbContainer.Appearance.Options.UseBackColor = True
        Me.cMlbContainer.AutoSize = True
        Me.cMlbContainer.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.cMlbContainer.Controls.Add(Me.cMlbWarningPanel)
        Me.cMlbContainer.Controls.Add(Me.cMlbListbox)
        Me.cMlbContainer.Location = New System.Drawing.Point(198, -2)
        Me.cMlbContainer.Margin = New System.Windows.Forms.Padding(0)
        Me.cMlbContainer.Name = "cMlbContainer"
        Me.cMlbContainer.Padding = New System.Windows.Forms.Padding(2)
        Me.cMlbContainer.Size = New System.Drawing.Size(604, 245)
        Me.cMlbContainer.TabIndex = 243
        Me.cMlbContainer.Tag = "0"
        '
        'cMlbWarningPanel
        '
        Me.cMlbWarningPanel.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.cMlbWarningPanel.Appearance.Options.UseBackColor = True
        Me.cMlbWarningPanel.AutoSize = True
        Me.cMlbWarningPanel.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.cMlbWarningPanel.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.cMlbWarningPanel.Controls.Add(Me.LabelControl4)
        Me.cMlbWarningPanel.Controls.Add(Me.LabelControl3)
        Me.cMlbWarningPanel.Controls.Add(Me.cMlbWarningLabel)
        Me.cMlbWarningPanel.Location = New System.Drawing.Point(2, 164)
        Me.cMlbWarningPanel.Margin = New System.Windows.Forms.Padding(0)
        Me.cMlbWarningPanel.Name = "cMlbWarningPanel"
        Me.cMlbWarningPanel.Size = New System.Drawing.Size(600, 79)
        Me.cMlbWarningPanel.TabIndex = 245
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(160, Byte), Integer))
        Me.LabelControl4.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.LabelControl4.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl4.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl4.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.LabelControl4.Location = New System.Drawing.Point(0, 56)
        Me.LabelControl4.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(600, 23)
        Me.LabelControl4.TabIndex = 247
        Me.LabelControl4.Text = "If a yellow shaded Policy Limit is selected, you will also need to change the Mon" & _
    "thly Benefit."
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(160, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(160, Byte), Integer))
        Me.LabelControl3.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.LabelControl3.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl3.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl3.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.LabelControl3.Location = New System.Drawing.Point(0, 31)
        Me.LabelControl3.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(600, 23)
        Me.LabelControl3.TabIndex = 246
        Me.LabelControl3.Text = "Policy Limits shaded green are within the required ~2 to ~8 years."
        '
        'cMlbWarningLabel
        '
        Me.cMlbWarningLabel.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(96, Byte), Integer), CType(CType(96, Byte), Integer), CType(CType(96, Byte), Integer))
        Me.cMlbWarningLabel.Appearance.BackColor2 = System.Drawing.Color.Black
        Me.cMlbWarningLabel.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.cMlbWarningLabel.Appearance.ForeColor = System.Drawing.Color.White
        Me.cMlbWarningLabel.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.cMlbWarningLabel.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.cMlbWarningLabel.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.cMlbWarningLabel.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.cMlbWarningLabel.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.cMlbWarningLabel.Location = New System.Drawing.Point(0, 0)
        Me.cMlbWarningLabel.Margin = New System.Windows.Forms.Padding(0)
        Me.cMlbWarningLabel.Name = "cMlbWarningLabel"
        Me.cMlbWarningLabel.Size = New System.Drawing.Size(600, 29)
        Me.cMlbWarningLabel.TabIndex = 244
        Me.cMlbWarningLabel.Text = "The Policy Limit divided by the Monthly Benefit determines how long benefits last" & _
    "."
        '
        'cMlbListbox
        '
        Me.cMlbListbox.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(96, Byte), Integer), CType(CType(96, Byte), Integer), CType(CType(96, Byte), Integer))
        Me.cMlbListbox.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cMlbListbox.Appearance.Options.UseBackColor = True
        Me.cMlbListbox.Appearance.Options.UseFont = True
        Me.cMlbListbox.Appearance.Options.UseTextOptions = True
        Me.cMlbListbox.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.cMlbListbox.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.cMlbListbox.ColumnWidth = 60
        Me.cMlbListbox.HighlightedItemStyle = DevExpress.XtraEditors.HighlightStyle.Skinned
        Me.cMlbListbox.HotTrackItems = True
        Me.cMlbListbox.HotTrackSelectMode = DevExpress.XtraEditors.HotTrackSelectMode.SelectItemOnHotTrackEx
        Me.cMlbListbox.ItemHeight = 16
        Me.cMlbListbox.Items.AddRange(New Object() {" 50,000 ", " 55,000 ", " 60,000 ", " 65,000 ", " 70,000 ", " 75,000 ", " 80,000 ", " 85,000 ", " 90,000 ", " 95,000 ", " 100,000 ", " 105,000 ", " 110,000 ", " 115,000 ", " 120,000 ", " 125,000 ", " 130,000 ", " 135,000 ", " 140,000 ", " 145,000 ", " 150,000 ", " 155,000 ", " 160,000 ", " 165,000 ", " 170,000 ", " 175,000 ", " 180,000 ", " 185,000 ", " 190,000 ", " 195,000 ", " 200,000 ", " 205,000 ", " 210,000 ", " 215,000 ", " 220,000 ", " 225,000 ", " 230,000 ", " 235,000 ", " 240,000 ", " 245,000 ", " 250,000 ", " 255,000 ", " 260,000 ", " 265,000 ", " 270,000 ", " 275,000 ", " 280,000 ", " 285,000 ", " 290,000 ", " 295,000 ", " 300,000 ", " 305,000 ", " 310,000 ", " 315," & _
                   "000 ", " 320,000 ", " 325,000 ", " 330,000 ", " 335,000 ", " 340,000 ", " 345,000 ", " 350,000 ", " 355,000 ", " 360,000 ", " 365,000 ", " 370,000 ", " 375,000 ", " 380,000 ", " 385,000 ", " 390,000 ", " 395,000 ", " 400,000 ", " 405,000 ", " 410,000 ", " 415,000 ", " 420,000 ", " 425,000 ", " 430,000 ", " 435,000 ", " 440,000 ", " 445,000 ", " 450,000 ", " 455,000 ", " 460,000 ", " 465,000 ", " 470,000 ", " 475,000 ", " 480,000 ", " 485,000 ", " 490,000 ", " 495,000 ", " 500,000 "})
        Me.cMlbListbox.Location = New System.Drawing.Point(2, 2)
        Me.cMlbListbox.Margin = New System.Windows.Forms.Padding(0)
        Me.cMlbListbox.MultiColumn = True
        Me.cMlbListbox.Name = "cMlbListbox"
        Me.cMlbListbox.Size = New System.Drawing.Size(600, 160)
        Me.cMlbListbox.TabIndex = 242
        Me.cMlbListbox.Tag = "0"
        '
        'sMlb
        '
        Me.sMlb.EditValue = "$ 500,000"
        Me.sMlb.EnterMoveNextControl = True
        Me.sMlb.Location = New System.Drawing.Point(7, 62)
        Me.sMlb.Name = "sMlb"
        Me.sMlb.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sMlb.Properties.Appearance.Options.UseFont = True
        Me.sMlb.Properties.Appearance.Options.UseTextOptions = True
        Me.sMlb.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.sMlb.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Right, "", -1, True, True, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, Nothing, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject3, "Select the Policy Limit (Advanced)", Nothing, Nothing, True), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "", -1, True, True, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, Nothing, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject4, "Select the Policy Limit", Nothing, Nothing, True)})
        Me.sMlb.Properties.DisplayFormat.FormatString = "$  #,##0"
        Me.sMlb.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.sMlb.Properties.EditFormat.FormatString = "$  #,##0"
        Me.sMlb.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.sMlb.Properties.EditValueChangedDelay = 2000
        Me.sMlb.Properties.NullText = "0"
        Me.sMlb.Properties.NullValuePrompt = "0"
        Me.sMlb.Properties.NullValuePromptShowForEmptyValue = True
        Me.sMlb.Properties.PopupControl = Me.sMlbContainer
        Me.sMlb.Properties.PopupFormMinSize = New System.Drawing.Size(607, 210)
        Me.sMlb.Properties.PopupSizeable = False
        Me.sMlb.Properties.ShowPopupCloseButton = False
        Me.sMlb.Properties.SuppressMouseEventOnOuterMouseClick = True
        Me.sMlb.Properties.Tag = "1"
        Me.sMlb.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.sMlb.Size = New System.Drawing.Size(104, 22)
        Me.sMlb.TabIndex = 54
        Me.sMlb.Tag = "1"
        '
        'sMlbContainer
        '
        Me.sMlbContainer.Appearance.BackColor = System.Drawing.Color.Black
        Me.sMlbContainer.Appearance.Options.UseBackColor = True
        Me.sMlbContainer.AutoSize = True
        Me.sMlbContainer.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.sMlbContainer.Controls.Add(Me.sMlbWarningPanel)
        Me.sMlbContainer.Controls.Add(Me.sMlbListbox)
        Me.sMlbContainer.Location = New System.Drawing.Point(235, 20)
        Me.sMlbContainer.Margin = New System.Windows.Forms.Padding(0)
        Me.sMlbContainer.Name = "sMlbContainer"
        Me.sMlbContainer.Padding = New System.Windows.Forms.Padding(2)
        Me.sMlbContainer.Size = New System.Drawing.Size(604, 245)
        Me.sMlbContainer.TabIndex = 243
        Me.sMlbContainer.Tag = "1"
        '
        'sMlbWarningPanel
        '
        Me.sMlbWarningPanel.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.sMlbWarningPanel.Appearance.Options.UseBackColor = True
        Me.sMlbWarningPanel.AutoSize = True
        Me.sMlbWarningPanel.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.sMlbWarningPanel.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.sMlbWarningPanel.Controls.Add(Me.LabelControl2)
        Me.sMlbWarningPanel.Controls.Add(Me.LabelControl5)
        Me.sMlbWarningPanel.Controls.Add(Me.LabelControl6)
        Me.sMlbWarningPanel.Location = New System.Drawing.Point(2, 164)
        Me.sMlbWarningPanel.Margin = New System.Windows.Forms.Padding(0)
        Me.sMlbWarningPanel.Name = "sMlbWarningPanel"
        Me.sMlbWarningPanel.Size = New System.Drawing.Size(600, 79)
        Me.sMlbWarningPanel.TabIndex = 246
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(160, Byte), Integer))
        Me.LabelControl2.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.LabelControl2.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl2.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.LabelControl2.Location = New System.Drawing.Point(0, 56)
        Me.LabelControl2.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(600, 23)
        Me.LabelControl2.TabIndex = 247
        Me.LabelControl2.Text = "If a yellow shaded Policy Limit is selected, you will also need to change the Mon" & _
    "thly Benefit."
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(160, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(160, Byte), Integer))
        Me.LabelControl5.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.LabelControl5.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl5.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl5.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.LabelControl5.Location = New System.Drawing.Point(0, 31)
        Me.LabelControl5.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(600, 23)
        Me.LabelControl5.TabIndex = 246
        Me.LabelControl5.Text = "Policy Limits shaded green are within the required ~2 to ~8 years."
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(96, Byte), Integer), CType(CType(96, Byte), Integer), CType(CType(96, Byte), Integer))
        Me.LabelControl6.Appearance.BackColor2 = System.Drawing.Color.Black
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.LabelControl6.Appearance.ForeColor = System.Drawing.Color.White
        Me.LabelControl6.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.LabelControl6.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl6.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.LabelControl6.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl6.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.LabelControl6.Location = New System.Drawing.Point(0, 0)
        Me.LabelControl6.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(600, 29)
        Me.LabelControl6.TabIndex = 244
        Me.LabelControl6.Text = "The Policy Limit divided by the Monthly Benefit determines how long benefits last" & _
    "."
        '
        'sMlbListbox
        '
        Me.sMlbListbox.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(96, Byte), Integer), CType(CType(96, Byte), Integer), CType(CType(96, Byte), Integer))
        Me.sMlbListbox.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sMlbListbox.Appearance.Options.UseBackColor = True
        Me.sMlbListbox.Appearance.Options.UseFont = True
        Me.sMlbListbox.Appearance.Options.UseTextOptions = True
        Me.sMlbListbox.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.sMlbListbox.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.sMlbListbox.ColumnWidth = 60
        Me.sMlbListbox.HighlightedItemStyle = DevExpress.XtraEditors.HighlightStyle.Skinned
        Me.sMlbListbox.HotTrackItems = True
        Me.sMlbListbox.HotTrackSelectMode = DevExpress.XtraEditors.HotTrackSelectMode.SelectItemOnHotTrackEx
        Me.sMlbListbox.ItemHeight = 16
        Me.sMlbListbox.Items.AddRange(New Object() {" 50,000 ", " 55,000 ", " 60,000 ", " 65,000 ", " 70,000 ", " 75,000 ", " 80,000 ", " 85,000 ", " 90,000 ", " 95,000 ", " 100,000 ", " 105,000 ", " 110,000 ", " 115,000 ", " 120,000 ", " 125,000 ", " 130,000 ", " 135,000 ", " 140,000 ", " 145,000 ", " 150,000 ", " 155,000 ", " 160,000 ", " 165,000 ", " 170,000 ", " 175,000 ", " 180,000 ", " 185,000 ", " 190,000 ", " 195,000 ", " 200,000 ", " 205,000 ", " 210,000 ", " 215,000 ", " 220,000 ", " 225,000 ", " 230,000 ", " 235,000 ", " 240,000 ", " 245,000 ", " 250,000 ", " 255,000 ", " 260,000 ", " 265,000 ", " 270,000 ", " 275,000 ", " 280,000 ", " 285,000 ", " 290,000 ", " 295,000 ", " 300,000 ", " 305,000 ", " 310,000 ", " 315," & _
                   "000 ", " 320,000 ", " 325,000 ", " 330,000 ", " 335,000 ", " 340,000 ", " 345,000 ", " 350,000 ", " 355,000 ", " 360,000 ", " 365,000 ", " 370,000 ", " 375,000 ", " 380,000 ", " 385,000 ", " 390,000 ", " 395,000 ", " 400,000 ", " 405,000 ", " 410,000 ", " 415,000 ", " 420,000 ", " 425,000 ", " 430,000 ", " 435,000 ", " 440,000 ", " 445,000 ", " 450,000 ", " 455,000 ", " 460,000 ", " 465,000 ", " 470,000 ", " 475,000 ", " 480,000 ", " 485,000 ", " 490,000 ", " 495,000 ", " 500,000 "})
        Me.sMlbListbox.Location = New System.Drawing.Point(2, 2)
        Me.sMlbListbox.Margin = New System.Windows.Forms.Padding(0)
        Me.sMlbListbox.MultiColumn = True
        Me.sMlbListbox.Name = "sMlbListbox"
        Me.sMlbListbox.Size = New System.Drawing.Size(600, 160)
        Me.sMlbListbox.TabIndex = 242
        Me.sMlbListbox.Tag = "1"
        '
        'sYearsImage
        '
        Me.sYearsImage.EditValue = CType(resources.GetObject("sYearsImage.EditValue"), Object)
        Me.sYearsImage.Location = New System.Drawing.Point(192, 63)
        Me.sYearsImage.Name = "sYearsImage"
        Me.sYearsImage.Properties.AllowFocused = False
        Me.sYearsImage.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.sYearsImage.Properties.Appearance.Options.UseBackColor = True
        Me.sYearsImage.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.sYearsImage.Properties.ShowMenu = False
        Me.sYearsImage.Size = New System.Drawing.Size(16, 16)
        Me.sYearsImage.TabIndex = 251
        '
        'cYearsImage
        '
        Me.cYearsImage.EditValue = CType(resources.GetObject("cYearsImage.EditValue"), Object)
        Me.cYearsImage.Location = New System.Drawing.Point(192, 40)
        Me.cYearsImage.Name = "cYearsImage"
        Me.cYearsImage.Properties.AllowFocused = False
        Me.cYearsImage.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.cYearsImage.Properties.Appearance.Options.UseBackColor = True
        Me.cYearsImage.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.cYearsImage.Properties.ShowMenu = False
        Me.cYearsImage.Size = New System.Drawing.Size(16, 16)
        Me.cYearsImage.TabIndex = 250
        '
        'cashTotalPanel
        '
        Me.cashTotalPanel.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.cashTotalPanel.Appearance.Options.UseBackColor = True
        Me.cashTotalPanel.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.cashTotalPanel.Controls.Add(Me.CashMaxLabel2)
        Me.cashTotalPanel.Controls.Add(Me.cCashMaxLabel2)
        Me.cashTotalPanel.Controls.Add(Me.sCashMaxImage2)
        Me.cashTotalPanel.Controls.Add(Me.cashMaxDivider2)
        Me.cashTotalPanel.Controls.Add(Me.tCashMaxLabel2)
        Me.cashTotalPanel.Controls.Add(Me.sCashMaxLabel2)
        Me.cashTotalPanel.Controls.Add(Me.cCashMaxImage2)
        Me.cashTotalPanel.Controls.Add(Me.tCashMaxImage2)
        Me.cashTotalPanel.Location = New System.Drawing.Point(158, 22)
        Me.cashTotalPanel.Name = "cashTotalPanel"
        Me.cashTotalPanel.Size = New System.Drawing.Size(93, 115)
        Me.cashTotalPanel.TabIndex = 279
        '
        'CashMaxLabel2
        '
        Me.CashMaxLabel2.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.CashMaxLabel2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CashMaxLabel2.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.CashMaxLabel2.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.CashMaxLabel2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.CashMaxLabel2.Location = New System.Drawing.Point(0, 0)
        Me.CashMaxLabel2.Name = "CashMaxLabel2"
        Me.CashMaxLabel2.Size = New System.Drawing.Size(93, 37)
        Me.CashMaxLabel2.TabIndex = 277
        Me.CashMaxLabel2.Text = "Cash Benefit (Monthly)"
        '
        'cCashMaxLabel2
        '
        Me.cCashMaxLabel2.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.cCashMaxLabel2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cCashMaxLabel2.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(120, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(120, Byte), Integer))
        Me.cCashMaxLabel2.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.cCashMaxLabel2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.cCashMaxLabel2.Location = New System.Drawing.Point(2, 45)
        Me.cCashMaxLabel2.Name = "cCashMaxLabel2"
        Me.cCashMaxLabel2.Size = New System.Drawing.Size(66, 16)
        Me.cCashMaxLabel2.TabIndex = 252
        Me.cCashMaxLabel2.Text = "$8,888,888"
        '
        'sCashMaxImage2
        '
        Me.sCashMaxImage2.EditValue = CType(resources.GetObject("sCashMaxImage2.EditValue"), Object)
        Me.sCashMaxImage2.Location = New System.Drawing.Point(71, 70)
        Me.sCashMaxImage2.Name = "sCashMaxImage2"
        Me.sCashMaxImage2.Properties.AllowFocused = False
        Me.sCashMaxImage2.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.sCashMaxImage2.Properties.Appearance.Options.UseBackColor = True
        Me.sCashMaxImage2.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.sCashMaxImage2.Properties.ShowMenu = False
        Me.sCashMaxImage2.Size = New System.Drawing.Size(16, 16)
        Me.sCashMaxImage2.TabIndex = 251
        '
        'cashMaxDivider2
        '
        Me.cashMaxDivider2.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.cashMaxDivider2.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(120, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(120, Byte), Integer))
        Me.cashMaxDivider2.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(52, Byte), Integer), CType(CType(47, Byte), Integer), CType(CType(22, Byte), Integer))
        Me.cashMaxDivider2.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.cashMaxDivider2.Appearance.Options.UseBackColor = True
        Me.cashMaxDivider2.Appearance.Options.UseBorderColor = True
        Me.cashMaxDivider2.Appearance.Options.UseForeColor = True
        Me.cashMaxDivider2.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.cashMaxDivider2.Location = New System.Drawing.Point(4, 89)
        Me.cashMaxDivider2.Name = "cashMaxDivider2"
        Me.cashMaxDivider2.Size = New System.Drawing.Size(84, 3)
        Me.cashMaxDivider2.TabIndex = 274
        '
        'tCashMaxLabel2
        '
        Me.tCashMaxLabel2.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.tCashMaxLabel2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tCashMaxLabel2.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(120, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(120, Byte), Integer))
        Me.tCashMaxLabel2.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.tCashMaxLabel2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.tCashMaxLabel2.Location = New System.Drawing.Point(2, 93)
        Me.tCashMaxLabel2.Name = "tCashMaxLabel2"
        Me.tCashMaxLabel2.Size = New System.Drawing.Size(66, 16)
        Me.tCashMaxLabel2.TabIndex = 253
        Me.tCashMaxLabel2.Text = "$8,888,888"
        '
        'sCashMaxLabel2
        '
        Me.sCashMaxLabel2.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.sCashMaxLabel2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sCashMaxLabel2.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(120, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(120, Byte), Integer))
        Me.sCashMaxLabel2.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.sCashMaxLabel2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.sCashMaxLabel2.Location = New System.Drawing.Point(2, 69)
        Me.sCashMaxLabel2.Name = "sCashMaxLabel2"
        Me.sCashMaxLabel2.Size = New System.Drawing.Size(66, 16)
        Me.sCashMaxLabel2.TabIndex = 252
        Me.sCashMaxLabel2.Text = "$8,888,888"
        '
        'cCashMaxImage2
        '
        Me.cCashMaxImage2.EditValue = CType(resources.GetObject("cCashMaxImage2.EditValue"), Object)
        Me.cCashMaxImage2.Location = New System.Drawing.Point(71, 45)
        Me.cCashMaxImage2.Name = "cCashMaxImage2"
        Me.cCashMaxImage2.Properties.AllowFocused = False
        Me.cCashMaxImage2.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.cCashMaxImage2.Properties.Appearance.Options.UseBackColor = True
        Me.cCashMaxImage2.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.cCashMaxImage2.Properties.ShowMenu = False
        Me.cCashMaxImage2.Size = New System.Drawing.Size(16, 16)
        Me.cCashMaxImage2.TabIndex = 250
        '
        'tCashMaxImage2
        '
        Me.tCashMaxImage2.EditValue = CType(resources.GetObject("tCashMaxImage2.EditValue"), Object)
        Me.tCashMaxImage2.Location = New System.Drawing.Point(71, 93)
        Me.tCashMaxImage2.Name = "tCashMaxImage2"
        Me.tCashMaxImage2.Properties.AllowFocused = False
        Me.tCashMaxImage2.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.tCashMaxImage2.Properties.Appearance.Options.UseBackColor = True
        Me.tCashMaxImage2.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.tCashMaxImage2.Properties.ShowMenu = False
        Me.tCashMaxImage2.Size = New System.Drawing.Size(16, 16)
        Me.tCashMaxImage2.TabIndex = 254
        '
        'BirthdayLast30DaysLabel
        '
        Me.BirthdayLast30DaysLabel.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.BirthdayLast30DaysLabel.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BirthdayLast30DaysLabel.Location = New System.Drawing.Point(-25, 260)
        Me.BirthdayLast30DaysLabel.Name = "BirthdayLast30DaysLabel"
        Me.BirthdayLast30DaysLabel.Size = New System.Drawing.Size(67, 13)
        Me.BirthdayLast30DaysLabel.TabIndex = 122
        Me.BirthdayLast30DaysLabel.Text = "Last 30 Days?"
        Me.BirthdayLast30DaysLabel.Visible = False
        '
        'AgeAttainedLabel
        '
        Me.AgeAttainedLabel.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.AgeAttainedLabel.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AgeAttainedLabel.Location = New System.Drawing.Point(112, 304)
        Me.AgeAttainedLabel.Name = "AgeAttainedLabel"
        Me.AgeAttainedLabel.Size = New System.Drawing.Size(30, 13)
        Me.AgeAttainedLabel.TabIndex = 217
        Me.AgeAttainedLabel.Text = "Today"
        Me.AgeAttainedLabel.Visible = False
        '
        'AgeRatedLabel
        '
        Me.AgeRatedLabel.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.AgeRatedLabel.Appearance.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AgeRatedLabel.Location = New System.Drawing.Point(173, 304)
        Me.AgeRatedLabel.Margin = New System.Windows.Forms.Padding(0)
        Me.AgeRatedLabel.Name = "AgeRatedLabel"
        Me.AgeRatedLabel.Size = New System.Drawing.Size(35, 13)
        Me.AgeRatedLabel.TabIndex = 217
        Me.AgeRatedLabel.Text = "  Rated"
        Me.AgeRatedLabel.Visible = False
        '
        'SavedLabel
        '
        Me.SavedLabel.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.SavedLabel.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SavedLabel.Location = New System.Drawing.Point(269, 4)
        Me.SavedLabel.Name = "SavedLabel"
        Me.SavedLabel.Size = New System.Drawing.Size(35, 16)
        Me.SavedLabel.TabIndex = 217
        Me.SavedLabel.Text = "Saved"
        Me.SavedLabel.Visible = False
        '
        'AssociationDiscountLabel
        '
        Me.AssociationDiscountLabel.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.AssociationDiscountLabel.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AssociationDiscountLabel.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.AssociationDiscountLabel.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.AssociationDiscountLabel.Location = New System.Drawing.Point(1, 55)
        Me.AssociationDiscountLabel.Name = "AssociationDiscountLabel"
        Me.AssociationDiscountLabel.Size = New System.Drawing.Size(87, 19)
        Me.AssociationDiscountLabel.TabIndex = 277
        Me.AssociationDiscountLabel.Text = "Association"
        Me.AssociationDiscountLabel.ToolTip = "Association Group Discount"
        Me.AssociationDiscountLabel.ToolTipController = Me.ToolTipController1
        '
        'ProducerDiscountLabel
        '
        Me.ProducerDiscountLabel.Appearance.BackColor = System.Drawing.Color.Yellow
        Me.ProducerDiscountLabel.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProducerDiscountLabel.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.ProducerDiscountLabel.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.ProducerDiscountLabel.Location = New System.Drawing.Point(1, 25)
        Me.ProducerDiscountLabel.Name = "ProducerDiscountLabel"
        Me.ProducerDiscountLabel.Size = New System.Drawing.Size(87, 19)
        Me.ProducerDiscountLabel.TabIndex = 277
        Me.ProducerDiscountLabel.Text = "Producer"
        Me.ProducerDiscountLabel.ToolTip = "Producer Discount"
        Me.ProducerDiscountLabel.ToolTipController = Me.ToolTipController1
        '
        'ClientGroupPanel
        '
        Me.ClientGroupPanel.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClientGroupPanel.AppearanceCaption.Options.UseFont = True
        Me.ClientGroupPanel.Controls.Add(Me.sAgeContainerEdit)
        Me.ClientGroupPanel.Controls.Add(Me.cAgeContainerEdit)
        Me.ClientGroupPanel.Controls.Add(Me.PictureBox2)
        Me.ClientGroupPanel.Controls.Add(Me.sName)
        Me.ClientGroupPanel.Controls.Add(Me.cName)
        Me.ClientGroupPanel.Controls.Add(Me.BirthdayLast30DaysLabel)
        Me.ClientGroupPanel.Controls.Add(Me.AgeAttainedLabel)
        Me.ClientGroupPanel.Controls.Add(Me.sBirthdate)
        Me.ClientGroupPanel.Controls.Add(Me.cBirthdate)
        Me.ClientGroupPanel.Controls.Add(Me.sBirthdateImage)
        Me.ClientGroupPanel.Controls.Add(Me.sAgeImage)
        Me.ClientGroupPanel.Controls.Add(Me.tSavedImage)
        Me.ClientGroupPanel.Controls.Add(Me.sSavedImage)
        Me.ClientGroupPanel.Controls.Add(Me.cSavedImage)
        Me.ClientGroupPanel.Controls.Add(Me.cBirthdateImage)
        Me.ClientGroupPanel.Controls.Add(Me.cAgeImage)
        Me.ClientGroupPanel.Controls.Add(Me.ClientGridButton)
        Me.ClientGroupPanel.Controls.Add(Me.AgeGridButton)
        Me.ClientGroupPanel.Controls.Add(Me.sAgeAttained)
        Me.ClientGroupPanel.Controls.Add(Me.cAgeAttained)
        Me.ClientGroupPanel.Controls.Add(Me.sBirthdayLast30Days)
        Me.ClientGroupPanel.Controls.Add(Me.cBirthdayLast30Days)
        Me.ClientGroupPanel.Controls.Add(Me.tSavedLabel)
        Me.ClientGroupPanel.Controls.Add(Me.BirthdateLabel)
        Me.ClientGroupPanel.Controls.Add(Me.SavedLabel)
        Me.ClientGroupPanel.Controls.Add(Me.AgeLabel)
        Me.ClientGroupPanel.Controls.Add(Me.AgeRatedLabel)
        Me.ClientGroupPanel.Location = New System.Drawing.Point(549, 8)
        Me.ClientGroupPanel.Name = "ClientGroupPanel"
        Me.ClientGroupPanel.Size = New System.Drawing.Size(315, 98)
        Me.ClientGroupPanel.TabIndex = 273
        Me.ClientGroupPanel.Text = "Clients"
        '
        'sAgeContainerEdit
        '
        Me.sAgeContainerEdit.Location = New System.Drawing.Point(88, 53)
        Me.sAgeContainerEdit.Name = "sAgeContainerEdit"
    End Sub

End Class
