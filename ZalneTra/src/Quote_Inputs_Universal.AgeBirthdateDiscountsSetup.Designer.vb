Partial Class Quote_Inputs_Universal
    Inherits DevExpress.XtraEditors.XtraUserControl

    Private Sub InitializeComponentPart10()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Quote_Inputs_Universal))
        Dim SuperToolTip1 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem1 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem1 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip2 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem2 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem2 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip3 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem3 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem3 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip4 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem4 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem4 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        '
        'sAgeContainerEdit
        '
        Me.sAgeContainerEdit.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sAgeContainerEdit.Properties.Appearance.Options.UseFont = True
        Me.sAgeContainerEdit.Properties.Appearance.Options.UseTextOptions = True
        Me.sAgeContainerEdit.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.sAgeContainerEdit.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.sAgeContainerEdit.Properties.PopupControl = Me.sAgeContainer
        Me.sAgeContainerEdit.Properties.PopupFormMinSize = New System.Drawing.Size(208, 195)
        Me.sAgeContainerEdit.Properties.PopupSizeable = False
        Me.sAgeContainerEdit.Properties.ShowPopupCloseButton = False
        Me.sAgeContainerEdit.Size = New System.Drawing.Size(44, 22)
        Me.sAgeContainerEdit.TabIndex = 242
        Me.sAgeContainerEdit.Tag = "1"
        '
        'sAgeContainer
        '
        Me.sAgeContainer.AlwaysScrollActiveControlIntoView = False
        Me.sAgeContainer.AutoSize = True
        Me.sAgeContainer.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.sAgeContainer.Controls.Add(Me.sAgeListbox)
        Me.sAgeContainer.Location = New System.Drawing.Point(977, 70)
        Me.sAgeContainer.Margin = New System.Windows.Forms.Padding(0)
        Me.sAgeContainer.Name = "sAgeContainer"
        Me.sAgeContainer.Size = New System.Drawing.Size(170, 180)
        Me.sAgeContainer.TabIndex = 243
        Me.sAgeContainer.Tag = "1"
        '
        'sAgeListbox
        '
        Me.sAgeListbox.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sAgeListbox.Appearance.Options.UseFont = True
        Me.sAgeListbox.Appearance.Options.UseTextOptions = True
        Me.sAgeListbox.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.sAgeListbox.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.sAgeListbox.ColumnWidth = 34
        Me.sAgeListbox.HighlightedItemStyle = DevExpress.XtraEditors.HighlightStyle.Standard
        Me.sAgeListbox.HotTrackItems = True
        Me.sAgeListbox.HotTrackSelectMode = DevExpress.XtraEditors.HotTrackSelectMode.SelectItemOnHotTrackEx
        Me.sAgeListbox.ItemHeight = 18
        Me.sAgeListbox.Items.AddRange(New Object() {" 30", " 31", " 32", " 33", " 34", " 35", " 36", " 37", " 38", " 39", " 40", " 41", " 42", " 43", " 44", " 45", " 46", " 47", " 48", " 49", " 50", " 51", " 52", " 53", " 54", " 55", " 56", " 57", " 58", " 59", " 60", " 61", " 62", " 63", " 64", " 65", " 66", " 67", " 68", " 69", " 70", " 71", " 72", " 73", " 74", " 75", " 76", " 77", " 78", " 79"})
        Me.sAgeListbox.Location = New System.Drawing.Point(0, 0)
        Me.sAgeListbox.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.sAgeListbox.LookAndFeel.UseDefaultLookAndFeel = False
        Me.sAgeListbox.Margin = New System.Windows.Forms.Padding(0)
        Me.sAgeListbox.MultiColumn = True
        Me.sAgeListbox.Name = "sAgeListbox"
        Me.sAgeListbox.Size = New System.Drawing.Size(170, 180)
        Me.sAgeListbox.TabIndex = 241
        Me.sAgeListbox.Tag = "1"
        '
        'cAgeContainerEdit
        '
        Me.cAgeContainerEdit.Location = New System.Drawing.Point(88, 26)
        Me.cAgeContainerEdit.Name = "cAgeContainerEdit"
        Me.cAgeContainerEdit.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cAgeContainerEdit.Properties.Appearance.Options.UseFont = True
        Me.cAgeContainerEdit.Properties.Appearance.Options.UseTextOptions = True
        Me.cAgeContainerEdit.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.cAgeContainerEdit.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cAgeContainerEdit.Properties.PopupControl = Me.cAgeContainer
        Me.cAgeContainerEdit.Properties.PopupFormMinSize = New System.Drawing.Size(208, 195)
        Me.cAgeContainerEdit.Properties.PopupSizeable = False
        Me.cAgeContainerEdit.Properties.ShowPopupCloseButton = False
        Me.cAgeContainerEdit.Size = New System.Drawing.Size(44, 22)
        Me.cAgeContainerEdit.TabIndex = 242
        Me.cAgeContainerEdit.Tag = "0"
        '
        'cAgeContainer
        '
        Me.cAgeContainer.AlwaysScrollActiveControlIntoView = False
        Me.cAgeContainer.AutoSize = True
        Me.cAgeContainer.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.cAgeContainer.Controls.Add(Me.cAgeListbox)
        Me.cAgeContainer.Location = New System.Drawing.Point(985, 287)
        Me.cAgeContainer.Margin = New System.Windows.Forms.Padding(0)
        Me.cAgeContainer.Name = "cAgeContainer"
        Me.cAgeContainer.Size = New System.Drawing.Size(170, 180)
        Me.cAgeContainer.TabIndex = 243
        Me.cAgeContainer.Tag = "0"
        '
        'cAgeListbox
        '
        Me.cAgeListbox.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cAgeListbox.Appearance.Options.UseFont = True
        Me.cAgeListbox.Appearance.Options.UseTextOptions = True
        Me.cAgeListbox.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.cAgeListbox.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.cAgeListbox.ColumnWidth = 34
        Me.cAgeListbox.HighlightedItemStyle = DevExpress.XtraEditors.HighlightStyle.Standard
        Me.cAgeListbox.HotTrackItems = True
        Me.cAgeListbox.HotTrackSelectMode = DevExpress.XtraEditors.HotTrackSelectMode.SelectItemOnHotTrackEx
        Me.cAgeListbox.ItemHeight = 18
        Me.cAgeListbox.Items.AddRange(New Object() {" 30", " 31", " 32", " 33", " 34", " 35", " 36", " 37", " 38", " 39", " 40", " 41", " 42", " 43", " 44", " 45", " 46", " 47", " 48", " 49", " 50", " 51", " 52", " 53", " 54", " 55", " 56", " 57", " 58", " 59", " 60", " 61", " 62", " 63", " 64", " 65", " 66", " 67", " 68", " 69", " 70", " 71", " 72", " 73", " 74", " 75", " 76", " 77", " 78", " 79"})
        Me.cAgeListbox.Location = New System.Drawing.Point(0, 0)
        Me.cAgeListbox.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.cAgeListbox.LookAndFeel.UseDefaultLookAndFeel = False
        Me.cAgeListbox.Margin = New System.Windows.Forms.Padding(0)
        Me.cAgeListbox.MultiColumn = True
        Me.cAgeListbox.Name = "cAgeListbox"
        Me.cAgeListbox.Size = New System.Drawing.Size(170, 180)
        Me.cAgeListbox.TabIndex = 241
        Me.cAgeListbox.Tag = "0"
        '
        'sName
        '
        Me.sName.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.sName.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sName.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.sName.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.sName.Location = New System.Drawing.Point(21, 55)
        Me.sName.Name = "sName"
        Me.sName.Size = New System.Drawing.Size(64, 19)
        Me.sName.TabIndex = 122
        Me.sName.Text = "Client 2"
        '
        'cName
        '
        Me.cName.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.cName.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cName.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.cName.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.cName.Location = New System.Drawing.Point(21, 28)
        Me.cName.Name = "cName"
        Me.cName.Size = New System.Drawing.Size(64, 19)
        Me.cName.TabIndex = 122
        Me.cName.Text = "Client 1"
        '
        'sBirthdate
        '
        Me.sBirthdate.EditValue = "Optional"
        Me.sBirthdate.EnterMoveNextControl = True
        Me.sBirthdate.Location = New System.Drawing.Point(159, 53)
        Me.sBirthdate.Name = "sBirthdate"
        Me.sBirthdate.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sBirthdate.Properties.Appearance.Options.UseFont = True
        Me.sBirthdate.Properties.Appearance.Options.UseTextOptions = True
        Me.sBirthdate.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.sBirthdate.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.sBirthdate.Properties.NullText = "Optional"
        Me.sBirthdate.Size = New System.Drawing.Size(94, 22)
        Me.sBirthdate.TabIndex = 238
        Me.sBirthdate.Tag = "1"
        '
        'cBirthdate
        '
        Me.cBirthdate.EditValue = "12/31/1999"
        Me.cBirthdate.EnterMoveNextControl = True
        Me.cBirthdate.Location = New System.Drawing.Point(159, 26)
        Me.cBirthdate.Name = "cBirthdate"
        Me.cBirthdate.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cBirthdate.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cBirthdate.Properties.Appearance.Options.UseBackColor = True
        Me.cBirthdate.Properties.Appearance.Options.UseFont = True
        Me.cBirthdate.Properties.Appearance.Options.UseTextOptions = True
        Me.cBirthdate.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.cBirthdate.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.cBirthdate.Properties.NullText = "Optional"
        Me.cBirthdate.Size = New System.Drawing.Size(94, 22)
        Me.cBirthdate.TabIndex = 237
        Me.cBirthdate.Tag = "0"
        '
        'sBirthdateImage
        '
        Me.sBirthdateImage.EditValue = CType(resources.GetObject("sBirthdateImage.EditValue"), Object)
        Me.sBirthdateImage.Location = New System.Drawing.Point(255, 56)
        Me.sBirthdateImage.Name = "sBirthdateImage"
        Me.sBirthdateImage.Properties.AllowFocused = False
        Me.sBirthdateImage.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.sBirthdateImage.Properties.Appearance.Options.UseBackColor = True
        Me.sBirthdateImage.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.sBirthdateImage.Properties.ShowMenu = False
        Me.sBirthdateImage.Size = New System.Drawing.Size(16, 16)
        Me.sBirthdateImage.TabIndex = 230
        '
        'sAgeImage
        '
        Me.sAgeImage.EditValue = CType(resources.GetObject("sAgeImage.EditValue"), Object)
        Me.sAgeImage.Location = New System.Drawing.Point(134, 56)
        Me.sAgeImage.Name = "sAgeImage"
        Me.sAgeImage.Properties.AllowFocused = False
        Me.sAgeImage.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.sAgeImage.Properties.Appearance.Options.UseBackColor = True
        Me.sAgeImage.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.sAgeImage.Properties.ShowMenu = False
        Me.sAgeImage.Size = New System.Drawing.Size(16, 16)
        Me.sAgeImage.TabIndex = 230
        '
        'tSavedImage
        '
        Me.tSavedImage.EditValue = CType(resources.GetObject("tSavedImage.EditValue"), Object)
        Me.tSavedImage.Location = New System.Drawing.Point(9, 73)
        Me.tSavedImage.Name = "tSavedImage"
        Me.tSavedImage.Properties.AllowFocused = False
        Me.tSavedImage.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.tSavedImage.Properties.Appearance.Options.UseBackColor = True
        Me.tSavedImage.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.tSavedImage.Properties.ShowMenu = False
        Me.tSavedImage.Size = New System.Drawing.Size(22, 22)
        Me.tSavedImage.TabIndex = 229
        Me.tSavedImage.ToolTip = "Since the client had a birthday less than 30 days ago, the client's pre-birthday, ""Saved"" age can be" & _
    " quoted."
        Me.tSavedImage.ToolTipController = Me.ToolTipController1
        Me.tSavedImage.Visible = False
        '
        'sSavedImage
        '
        Me.sSavedImage.EditValue = CType(resources.GetObject("sSavedImage.EditValue"), Object)
        Me.sSavedImage.Location = New System.Drawing.Point(279, 51)
        Me.sSavedImage.Name = "sSavedImage"
        Me.sSavedImage.Properties.AllowFocused = False
        Me.sSavedImage.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.sSavedImage.Properties.Appearance.Options.UseBackColor = True
        Me.sSavedImage.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.sSavedImage.Properties.ShowMenu = False
        Me.sSavedImage.Size = New System.Drawing.Size(22, 22)
        Me.sSavedImage.TabIndex = 229
        Me.sSavedImage.Tag = "1"
        Me.sSavedImage.ToolTip = "If the client had a birthday in the last 30 days, their age is ""Saved"" and the pr" & _
    "e-birthday age is quoted."
        Me.sSavedImage.ToolTipController = Me.ToolTipController1
        Me.sSavedImage.Visible = False
        '
        'cSavedImage
        '
        Me.cSavedImage.EditValue = CType(resources.GetObject("cSavedImage.EditValue"), Object)
        Me.cSavedImage.Location = New System.Drawing.Point(279, 25)
        Me.cSavedImage.Name = "cSavedImage"
        Me.cSavedImage.Properties.AllowFocused = False
        Me.cSavedImage.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.cSavedImage.Properties.Appearance.Options.UseBackColor = True
        Me.cSavedImage.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.cSavedImage.Properties.ShowMenu = False
        Me.cSavedImage.Size = New System.Drawing.Size(22, 22)
        Me.cSavedImage.TabIndex = 229
        Me.cSavedImage.Tag = "0"
        Me.cSavedImage.ToolTip = "If the client had a birthday in the last 30 days, their age is ""Saved"" and the pr" & _
    "e-birthday age is quoted."
        Me.cSavedImage.ToolTipController = Me.ToolTipController1
        Me.cSavedImage.Visible = False
        '
        'cBirthdateImage
        '
        Me.cBirthdateImage.EditValue = CType(resources.GetObject("cBirthdateImage.EditValue"), Object)
        Me.cBirthdateImage.Location = New System.Drawing.Point(255, 29)
        Me.cBirthdateImage.Name = "cBirthdateImage"
        Me.cBirthdateImage.Properties.AllowFocused = False
        Me.cBirthdateImage.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.cBirthdateImage.Properties.Appearance.Options.UseBackColor = True
        Me.cBirthdateImage.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.cBirthdateImage.Properties.ShowMenu = False
        Me.cBirthdateImage.Size = New System.Drawing.Size(16, 16)
        Me.cBirthdateImage.TabIndex = 229
        '
        'cAgeImage
        '
        Me.cAgeImage.EditValue = CType(resources.GetObject("cAgeImage.EditValue"), Object)
        Me.cAgeImage.Location = New System.Drawing.Point(134, 29)
        Me.cAgeImage.Name = "cAgeImage"
        Me.cAgeImage.Properties.AllowFocused = False
        Me.cAgeImage.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.cAgeImage.Properties.Appearance.Options.UseBackColor = True
        Me.cAgeImage.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.cAgeImage.Properties.ShowMenu = False
        Me.cAgeImage.Size = New System.Drawing.Size(16, 16)
        Me.cAgeImage.TabIndex = 229
        '
        'ClientGridButton
        '
        Me.ClientGridButton.AllowFocus = False
        Me.ClientGridButton.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ClientGridButton.Appearance.Options.UseBackColor = True
        Me.ClientGridButton.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.ClientGridButton.ImageIndex = 0
        Me.ClientGridButton.ImageList = Me.ImageList1
        Me.ClientGridButton.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.ClientGridButton.Location = New System.Drawing.Point(3, 7)
        Me.ClientGridButton.Name = "ClientGridButton"
        Me.ClientGridButton.Size = New System.Drawing.Size(19, 11)
        SuperToolTip1.AllowHtmlText = DevExpress.Utils.DefaultBoolean.[True]
        ToolTipTitleItem1.Text = "Show in the Premium Table"
        ToolTipItem1.LeftIndent = 6
        ToolTipItem1.Text = resources.GetString("ToolTipItem21.Text")
        SuperToolTip1.Items.Add(ToolTipTitleItem1)
        SuperToolTip1.Items.Add(ToolTipItem1)
        Me.ClientGridButton.SuperTip = SuperToolTip1
        Me.ClientGridButton.TabIndex = 240
        Me.ClientGridButton.TabStop = False
        Me.ClientGridButton.ToolTipController = Me.GridToolTipController
        '
        'AgeGridButton
        '
        Me.AgeGridButton.AllowFocus = False
        Me.AgeGridButton.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.AgeGridButton.Appearance.Options.UseBackColor = True
        Me.AgeGridButton.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.AgeGridButton.ImageIndex = 0
        Me.AgeGridButton.ImageList = Me.ImageList1
        Me.AgeGridButton.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.AgeGridButton.Location = New System.Drawing.Point(77, 7)
        Me.AgeGridButton.Name = "AgeGridButton"
        Me.AgeGridButton.Size = New System.Drawing.Size(19, 11)
        SuperToolTip2.AllowHtmlText = DevExpress.Utils.DefaultBoolean.[True]
        ToolTipTitleItem2.Text = "Show in the Premium Table"
        ToolTipItem2.LeftIndent = 6
        ToolTipItem2.Text = resources.GetString("ToolTipItem22.Text")
        SuperToolTip2.Items.Add(ToolTipTitleItem2)
        SuperToolTip2.Items.Add(ToolTipItem2)
        Me.AgeGridButton.SuperTip = SuperToolTip2
        Me.AgeGridButton.TabIndex = 240
        Me.AgeGridButton.TabStop = False
        Me.AgeGridButton.ToolTipController = Me.GridToolTipController
        '
        'sAgeAttained
        '
        Me.sAgeAttained.EditValue = "188"
        Me.sAgeAttained.Enabled = False
        Me.sAgeAttained.Location = New System.Drawing.Point(119, 347)
        Me.sAgeAttained.Name = "sAgeAttained"
        Me.sAgeAttained.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sAgeAttained.Properties.Appearance.Options.UseFont = True
        Me.sAgeAttained.Properties.Appearance.Options.UseTextOptions = True
        Me.sAgeAttained.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.sAgeAttained.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sAgeAttained.Properties.AppearanceDisabled.Options.UseFont = True
        Me.sAgeAttained.Properties.AppearanceFocused.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sAgeAttained.Properties.AppearanceFocused.Options.UseFont = True
        Me.sAgeAttained.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sAgeAttained.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.sAgeAttained.Properties.ReadOnly = True
        Me.sAgeAttained.Size = New System.Drawing.Size(27, 22)
        Me.sAgeAttained.TabIndex = 5
        Me.sAgeAttained.Visible = False
        '
        'cAgeAttained
        '
        Me.cAgeAttained.EditValue = "188"
        Me.cAgeAttained.Enabled = False
        Me.cAgeAttained.Location = New System.Drawing.Point(119, 320)
        Me.cAgeAttained.Name = "cAgeAttained"
        Me.cAgeAttained.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cAgeAttained.Properties.Appearance.Options.UseFont = True
        Me.cAgeAttained.Properties.Appearance.Options.UseTextOptions = True
        Me.cAgeAttained.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.cAgeAttained.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cAgeAttained.Properties.AppearanceDisabled.Options.UseFont = True
        Me.cAgeAttained.Properties.AppearanceFocused.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cAgeAttained.Properties.AppearanceFocused.Options.UseFont = True
        Me.cAgeAttained.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cAgeAttained.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.cAgeAttained.Properties.ReadOnly = True
        Me.cAgeAttained.Size = New System.Drawing.Size(27, 22)
        Me.cAgeAttained.TabIndex = 4
        Me.cAgeAttained.Visible = False
        '
        'sBirthdayLast30Days
        '
        Me.sBirthdayLast30Days.Enabled = False
        Me.sBirthdayLast30Days.Location = New System.Drawing.Point(70, 369)
        Me.sBirthdayLast30Days.Name = "sBirthdayLast30Days"
        Me.sBirthdayLast30Days.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.sBirthdayLast30Days.Properties.Appearance.Options.UseBackColor = True
        Me.sBirthdayLast30Days.Properties.AutoHeight = False
        Me.sBirthdayLast30Days.Properties.Caption = ""
        Me.sBirthdayLast30Days.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.UserDefined
        Me.sBirthdayLast30Days.Size = New System.Drawing.Size(19, 19)
        Me.sBirthdayLast30Days.TabIndex = 242
        Me.sBirthdayLast30Days.ToolTip = "If the client had a birthday within the last 30 days, the ""Rated"" age will be one" & _
    " year less than the ""Attained"" age."
        Me.sBirthdayLast30Days.ToolTipController = Me.ToolTipController1
        Me.sBirthdayLast30Days.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        Me.sBirthdayLast30Days.ToolTipTitle = "Birthday in Last 30 Days?"
        Me.sBirthdayLast30Days.Visible = False
        '
        'cBirthdayLast30Days
        '
        Me.cBirthdayLast30Days.Enabled = False
        Me.cBirthdayLast30Days.Location = New System.Drawing.Point(70, 341)
        Me.cBirthdayLast30Days.Name = "cBirthdayLast30Days"
        Me.cBirthdayLast30Days.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.cBirthdayLast30Days.Properties.Appearance.Options.UseBackColor = True
        Me.cBirthdayLast30Days.Properties.AutoHeight = False
        Me.cBirthdayLast30Days.Properties.Caption = ""
        Me.cBirthdayLast30Days.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.UserDefined
        Me.cBirthdayLast30Days.Size = New System.Drawing.Size(19, 19)
        Me.cBirthdayLast30Days.TabIndex = 241
        Me.cBirthdayLast30Days.ToolTip = "If the client had a birthday within the last 30 days, the ""Rated"" age will be one" & _
    " year less than the ""Attained"" age."
        Me.cBirthdayLast30Days.ToolTipController = Me.ToolTipController1
        Me.cBirthdayLast30Days.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        Me.cBirthdayLast30Days.ToolTipTitle = "Birthday in Last 30 Days?"
        Me.cBirthdayLast30Days.Visible = False
        '
        'tSavedLabel
        '
        Me.tSavedLabel.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.tSavedLabel.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tSavedLabel.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(120, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(120, Byte), Integer))
        Me.tSavedLabel.Location = New System.Drawing.Point(37, 79)
        Me.tSavedLabel.Name = "tSavedLabel"
        Me.tSavedLabel.Size = New System.Drawing.Size(263, 13)
        Me.tSavedLabel.TabIndex = 217
        Me.tSavedLabel.Text = "=  Saved Age -- Quote using Client's pre-birthday age."
        '
        'BirthdateLabel
        '
        Me.BirthdateLabel.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.BirthdateLabel.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BirthdateLabel.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BirthdateLabel.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.BirthdateLabel.Location = New System.Drawing.Point(159, 4)
        Me.BirthdateLabel.Name = "BirthdateLabel"
        Me.BirthdateLabel.Size = New System.Drawing.Size(94, 16)
        Me.BirthdateLabel.TabIndex = 217
        Me.BirthdateLabel.Text = "or Birthdate"
        '
        'AgeLabel
        '
        Me.AgeLabel.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.AgeLabel.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AgeLabel.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.AgeLabel.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.AgeLabel.Location = New System.Drawing.Point(88, 4)
        Me.AgeLabel.Name = "AgeLabel"
        Me.AgeLabel.Size = New System.Drawing.Size(44, 16)
        Me.AgeLabel.TabIndex = 217
        Me.AgeLabel.Text = "Age"
        '
        'DiscountsGroupPanel
        '
        Me.DiscountsGroupPanel.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DiscountsGroupPanel.AppearanceCaption.Options.UseFont = True
        Me.DiscountsGroupPanel.Controls.Add(Me.CommonEmployerDiscountGridButton)
        Me.DiscountsGroupPanel.Controls.Add(Me.cCommonEmployerDiscount)
        Me.DiscountsGroupPanel.Controls.Add(Me.sCommonEmployerDiscount)
        Me.DiscountsGroupPanel.Controls.Add(Me.CommonEmployerDiscountLabel)
        Me.DiscountsGroupPanel.Controls.Add(Me.sDiscountsImage)
        Me.DiscountsGroupPanel.Controls.Add(Me.cDiscountsImage)
        Me.DiscountsGroupPanel.Controls.Add(Me.AssociationDiscountGridButton)
        Me.DiscountsGroupPanel.Controls.Add(Me.ProducerDiscountGridButton)
        Me.DiscountsGroupPanel.Controls.Add(Me.cAssociationDiscount)
        Me.DiscountsGroupPanel.Controls.Add(Me.sAssociationDiscount)
        Me.DiscountsGroupPanel.Controls.Add(Me.cProducerDiscount)
        Me.DiscountsGroupPanel.Controls.Add(Me.sProducerDiscount)
        Me.DiscountsGroupPanel.Controls.Add(Me.AssociationDiscountLabel)
        Me.DiscountsGroupPanel.Controls.Add(Me.ProducerDiscountLabel)
        Me.DiscountsGroupPanel.Location = New System.Drawing.Point(844, 417)
        Me.DiscountsGroupPanel.Name = "DiscountsGroupPanel"
        Me.DiscountsGroupPanel.Size = New System.Drawing.Size(125, 108)
        Me.DiscountsGroupPanel.TabIndex = 284
        Me.DiscountsGroupPanel.Text = "Discounts"
        '
        'CommonEmployerDiscountGridButton
        '
        Me.CommonEmployerDiscountGridButton.AllowFocus = False
        Me.CommonEmployerDiscountGridButton.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.CommonEmployerDiscountGridButton.Appearance.Options.UseBackColor = True
        Me.CommonEmployerDiscountGridButton.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.CommonEmployerDiscountGridButton.ImageIndex = 0
        Me.CommonEmployerDiscountGridButton.ImageList = Me.ImageList1
        Me.CommonEmployerDiscountGridButton.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.CommonEmployerDiscountGridButton.Location = New System.Drawing.Point(3, 76)
        Me.CommonEmployerDiscountGridButton.Name = "CommonEmployerDiscountGridButton"
        Me.CommonEmployerDiscountGridButton.Size = New System.Drawing.Size(19, 11)
        SuperToolTip3.AllowHtmlText = DevExpress.Utils.DefaultBoolean.[True]
        ToolTipTitleItem3.Text = "Show in the Premium Table"
        ToolTipItem3.LeftIndent = 6
        ToolTipItem3.Text = resources.GetString("ToolTipItem23.Text")
        SuperToolTip3.Items.Add(ToolTipTitleItem3)
        SuperToolTip3.Items.Add(ToolTipItem3)
        Me.CommonEmployerDiscountGridButton.SuperTip = SuperToolTip3
        Me.CommonEmployerDiscountGridButton.TabIndex = 280
        Me.CommonEmployerDiscountGridButton.TabStop = False
        Me.CommonEmployerDiscountGridButton.ToolTipController = Me.GridToolTipController
        '
        'cCommonEmployerDiscount
        '
        Me.cCommonEmployerDiscount.Location = New System.Drawing.Point(88, 73)
        Me.cCommonEmployerDiscount.Name = "cCommonEmployerDiscount"
        Me.cCommonEmployerDiscount.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.cCommonEmployerDiscount.Properties.Appearance.Options.UseBackColor = True
        Me.cCommonEmployerDiscount.Properties.AutoHeight = False
        Me.cCommonEmployerDiscount.Properties.Caption = ""
        Me.cCommonEmployerDiscount.Size = New System.Drawing.Size(19, 19)
        Me.cCommonEmployerDiscount.TabIndex = 278
        '
        'sCommonEmployerDiscount
        '
        Me.sCommonEmployerDiscount.Location = New System.Drawing.Point(105, 73)
        Me.sCommonEmployerDiscount.Name = "sCommonEmployerDiscount"
        Me.sCommonEmployerDiscount.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.sCommonEmployerDiscount.Properties.Appearance.Options.UseBackColor = True
        Me.sCommonEmployerDiscount.Properties.AutoHeight = False
        Me.sCommonEmployerDiscount.Properties.Caption = ""
        Me.sCommonEmployerDiscount.Size = New System.Drawing.Size(19, 19)
        Me.sCommonEmployerDiscount.TabIndex = 279
        '
        'CommonEmployerDiscountLabel
        '
        Me.CommonEmployerDiscountLabel.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.CommonEmployerDiscountLabel.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CommonEmployerDiscountLabel.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.CommonEmployerDiscountLabel.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.CommonEmployerDiscountLabel.Location = New System.Drawing.Point(1, 73)
        Me.CommonEmployerDiscountLabel.Name = "CommonEmployerDiscountLabel"
        Me.CommonEmployerDiscountLabel.Size = New System.Drawing.Size(87, 19)
        Me.CommonEmployerDiscountLabel.TabIndex = 281
        Me.CommonEmployerDiscountLabel.Text = "Employer"
        Me.CommonEmployerDiscountLabel.ToolTip = "Common Employer Discount"
        Me.CommonEmployerDiscountLabel.ToolTipController = Me.ToolTipController1
        '
        'sDiscountsImage
        '
        Me.sDiscountsImage.EditValue = CType(resources.GetObject("sDiscountsImage.EditValue"), Object)
        Me.sDiscountsImage.Location = New System.Drawing.Point(107, 3)
        Me.sDiscountsImage.Name = "sDiscountsImage"
        Me.sDiscountsImage.Properties.AllowFocused = False
        Me.sDiscountsImage.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.sDiscountsImage.Properties.Appearance.Options.UseBackColor = True
        Me.sDiscountsImage.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.sDiscountsImage.Properties.ShowMenu = False
        Me.sDiscountsImage.Size = New System.Drawing.Size(16, 16)
        Me.sDiscountsImage.TabIndex = 109
        '
        'cDiscountsImage
        '
        Me.cDiscountsImage.EditValue = CType(resources.GetObject("cDiscountsImage.EditValue"), Object)
        Me.cDiscountsImage.Location = New System.Drawing.Point(90, 3)
        Me.cDiscountsImage.Name = "cDiscountsImage"
        Me.cDiscountsImage.Properties.AllowFocused = False
        Me.cDiscountsImage.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.cDiscountsImage.Properties.Appearance.Options.UseBackColor = True
        Me.cDiscountsImage.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.cDiscountsImage.Properties.ShowMenu = False
        Me.cDiscountsImage.Size = New System.Drawing.Size(16, 16)
        Me.cDiscountsImage.TabIndex = 0
        '
        'AssociationDiscountGridButton
        '
        Me.AssociationDiscountGridButton.AllowFocus = False
        Me.AssociationDiscountGridButton.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.AssociationDiscountGridButton.Appearance.Options.UseBackColor = True
        Me.AssociationDiscountGridButton.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.AssociationDiscountGridButton.ImageIndex = 0
        Me.AssociationDiscountGridButton.ImageList = Me.ImageList1
        Me.AssociationDiscountGridButton.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.AssociationDiscountGridButton.Location = New System.Drawing.Point(3, 58)
        Me.AssociationDiscountGridButton.Name = "AssociationDiscountGridButton"
        Me.AssociationDiscountGridButton.Size = New System.Drawing.Size(19, 11)
        SuperToolTip4.AllowHtmlText = DevExpress.Utils.DefaultBoolean.[True]
        ToolTipTitleItem4.Text = "Show in the Premium Table"
        ToolTipItem4.LeftIndent = 6
        ToolTipItem4.Text = resources.GetString("ToolTipItem24.Text")
        SuperToolTip4.Items.Add(ToolTipTitleItem4)
        SuperToolTip4.Items.Add(ToolTipItem4)
        Me.AssociationDiscountGridButton.SuperTip = SuperToolTip4
        Me.AssociationDiscountGridButton.TabIndex = 240
        Me.AssociationDiscountGridButton.TabStop = False
        Me.AssociationDiscountGridButton.ToolTipController = Me.GridToolTipController
        '
        'ProducerDiscountGridButton
        '
        Me.ProducerDiscountGridButton.AllowFocus = False
        Me.ProducerDiscountGridButton.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ProducerDiscountGridButton.Appearance.Options.UseBackColor = True
        Me.ProducerDiscountGridButton.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.ProducerDiscountGridButton.ImageIndex = 0
        Me.ProducerDiscountGridButton.ImageList = Me.ImageList1
        Me.ProducerDiscountGridButton.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.ProducerDiscountGridButton.Location = New System.Drawing.Point(3, 28)
        Me.ProducerDiscountGridButton.Name = "ProducerDiscountGridButton"
        Me.ProducerDiscountGridButton.Size = New System.Drawing.Size(19, 11)
    End Sub

End Class
