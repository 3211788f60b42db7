Partial Class Quote_Inputs_Universal
    Inherits DevExpress.XtraEditors.XtraUserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Private Sub InitializeComponentPart11()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Quote_Inputs_Universal))
        Dim SuperToolTip77 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem77 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem77 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip78 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem78 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem78 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip79 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem79 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem79 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        '
        'ProducerDiscountGridButton
        '
        SuperToolTip77.AllowHtmlText = DevExpress.Utils.DefaultBoolean.[True]
        ToolTipTitleItem77.Text = "Show in the Premium Table"
        ToolTipItem77.LeftIndent = 6
        ToolTipItem77.Text = resources.GetString("ToolTipItem25.Text")
        SuperToolTip77.Items.Add(ToolTipTitleItem77)
        SuperToolTip77.Items.Add(ToolTipItem77)
        Me.ProducerDiscountGridButton.SuperTip = SuperToolTip77
        Me.ProducerDiscountGridButton.TabIndex = 240
        Me.ProducerDiscountGridButton.TabStop = False
        Me.ProducerDiscountGridButton.ToolTipController = Me.GridToolTipController
        '
        'cAssociationDiscount
        '
        Me.cAssociationDiscount.Location = New System.Drawing.Point(88, 55)
        Me.cAssociationDiscount.Name = "cAssociationDiscount"
        Me.cAssociationDiscount.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.cAssociationDiscount.Properties.Appearance.Options.UseBackColor = True
        Me.cAssociationDiscount.Properties.AutoHeight = False
        Me.cAssociationDiscount.Properties.Caption = ""
        Me.cAssociationDiscount.Size = New System.Drawing.Size(19, 19)
        Me.cAssociationDiscount.TabIndex = 144
        '
        'sAssociationDiscount
        '
        Me.sAssociationDiscount.Location = New System.Drawing.Point(105, 55)
        Me.sAssociationDiscount.Name = "sAssociationDiscount"
        Me.sAssociationDiscount.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.sAssociationDiscount.Properties.Appearance.Options.UseBackColor = True
        Me.sAssociationDiscount.Properties.AutoHeight = False
        Me.sAssociationDiscount.Properties.Caption = ""
        Me.sAssociationDiscount.Size = New System.Drawing.Size(19, 19)
        Me.sAssociationDiscount.TabIndex = 149
        '
        'cProducerDiscount
        '
        Me.cProducerDiscount.Location = New System.Drawing.Point(88, 25)
        Me.cProducerDiscount.Name = "cProducerDiscount"
        Me.cProducerDiscount.Properties.Appearance.BackColor = System.Drawing.Color.Yellow
        Me.cProducerDiscount.Properties.Appearance.Options.UseBackColor = True
        Me.cProducerDiscount.Properties.AutoHeight = False
        Me.cProducerDiscount.Properties.Caption = ""
        Me.cProducerDiscount.Size = New System.Drawing.Size(19, 19)
        Me.cProducerDiscount.TabIndex = 144
        '
        'sProducerDiscount
        '
        Me.sProducerDiscount.Location = New System.Drawing.Point(105, 25)
        Me.sProducerDiscount.Name = "sProducerDiscount"
        Me.sProducerDiscount.Properties.Appearance.BackColor = System.Drawing.Color.Yellow
        Me.sProducerDiscount.Properties.Appearance.Options.UseBackColor = True
        Me.sProducerDiscount.Properties.AutoHeight = False
        Me.sProducerDiscount.Properties.Caption = ""
        Me.sProducerDiscount.Size = New System.Drawing.Size(19, 19)
        Me.sProducerDiscount.TabIndex = 149
        '
        'StateGroupPanel
        '
        Me.StateGroupPanel.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StateGroupPanel.AppearanceCaption.Options.UseFont = True
        Me.StateGroupPanel.Controls.Add(Me.Product)
        Me.StateGroupPanel.Controls.Add(Me.State)
        Me.StateGroupPanel.Controls.Add(Me.StateLabel)
        Me.StateGroupPanel.Controls.Add(Me.ProductLabel)
        Me.StateGroupPanel.Location = New System.Drawing.Point(7, 8)
        Me.StateGroupPanel.Name = "StateGroupPanel"
        Me.StateGroupPanel.Padding = New System.Windows.Forms.Padding(3)
        Me.StateGroupPanel.Size = New System.Drawing.Size(248, 98)
        Me.StateGroupPanel.TabIndex = 272
        Me.StateGroupPanel.Text = "Application State - Product"
        '
        'Product
        '
        Me.Product.EditValue = "ElbeVia Secure"
        Me.Product.Location = New System.Drawing.Point(53, 59)
        Me.Product.Name = "Product"
        Me.Product.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Product.Properties.Appearance.Options.UseFont = True
        Me.Product.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Product.Properties.AppearanceDropDown.Options.UseFont = True
        Me.Product.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.Product.Properties.DropDownRows = 6
        Me.Product.Properties.HighlightedItemStyle = DevExpress.XtraEditors.HighlightStyle.Skinned
        Me.Product.Properties.Items.AddRange(New Object() {"ElbeVia Custom", "ElbeVia Secure", "Universal"})
        Me.Product.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.Product.Size = New System.Drawing.Size(190, 22)
        Me.Product.TabIndex = 2
        '
        'State
        '
        Me.State.EditValue = "District of Columbia"
        Me.State.Location = New System.Drawing.Point(53, 31)
        Me.State.Name = "State"
        Me.State.Properties.Appearance.BackColor = System.Drawing.Color.Yellow
        Me.State.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.State.Properties.Appearance.Options.UseBackColor = True
        Me.State.Properties.Appearance.Options.UseFont = True
        Me.State.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.State.Properties.AppearanceDropDown.Options.UseFont = True
        Me.State.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.State.Properties.DropDownRows = 100
        Me.State.Properties.HighlightedItemStyle = DevExpress.XtraEditors.HighlightStyle.Skinned
        Me.State.Properties.Items.AddRange(New Object() {""})
        Me.State.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.State.Size = New System.Drawing.Size(190, 22)
        Me.State.TabIndex = 1
        '
        'StateLabel
        '
        Me.StateLabel.Appearance.BackColor = System.Drawing.Color.Yellow
        Me.StateLabel.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StateLabel.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.StateLabel.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.StateLabel.Location = New System.Drawing.Point(1, 32)
        Me.StateLabel.Name = "StateLabel"
        Me.StateLabel.Size = New System.Drawing.Size(52, 20)
        Me.StateLabel.TabIndex = 109
        Me.StateLabel.Text = "State "
        '
        'ProductLabel
        '
        Me.ProductLabel.Appearance.BackColor = System.Drawing.Color.Yellow
        Me.ProductLabel.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProductLabel.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.ProductLabel.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.ProductLabel.Location = New System.Drawing.Point(1, 60)
        Me.ProductLabel.Name = "ProductLabel"
        Me.ProductLabel.Size = New System.Drawing.Size(52, 20)
        Me.ProductLabel.TabIndex = 209
        Me.ProductLabel.Text = "Product "
        '
        'PartnersGroupPanel
        '
        Me.PartnersGroupPanel.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PartnersGroupPanel.AppearanceCaption.Options.UseFont = True
        Me.PartnersGroupPanel.Controls.Add(Me.cPartnersBothInsured)
        Me.PartnersGroupPanel.Controls.Add(Me.sPartnersBothInsured)
        Me.PartnersGroupPanel.Controls.Add(Me.cPartnersNone)
        Me.PartnersGroupPanel.Controls.Add(Me.cPartnersOneInsured)
        Me.PartnersGroupPanel.Controls.Add(Me.sPartnersImage)
        Me.PartnersGroupPanel.Controls.Add(Me.cPartnersImage)
        Me.PartnersGroupPanel.Controls.Add(Me.PartnersNoneLabel)
        Me.PartnersGroupPanel.Controls.Add(Me.PartnersBothInsuredLabel)
        Me.PartnersGroupPanel.Controls.Add(Me.PartnersGridButton)
        Me.PartnersGroupPanel.Controls.Add(Me.PartnersOneInsuredLabel)
        Me.PartnersGroupPanel.Location = New System.Drawing.Point(261, 8)
        Me.PartnersGroupPanel.Name = "PartnersGroupPanel"
        Me.PartnersGroupPanel.Size = New System.Drawing.Size(177, 98)
        Me.PartnersGroupPanel.TabIndex = 274
        Me.PartnersGroupPanel.Text = "Partner Status"
        '
        'cPartnersBothInsured
        '
        Me.cPartnersBothInsured.EditValue = True
        Me.cPartnersBothInsured.Location = New System.Drawing.Point(140, 25)
        Me.cPartnersBothInsured.Margin = New System.Windows.Forms.Padding(0)
        Me.cPartnersBothInsured.Name = "cPartnersBothInsured"
        Me.cPartnersBothInsured.Properties.Appearance.BackColor = System.Drawing.Color.Yellow
        Me.cPartnersBothInsured.Properties.Appearance.Options.UseBackColor = True
        Me.cPartnersBothInsured.Properties.AutoHeight = False
        Me.cPartnersBothInsured.Properties.Caption = ""
        Me.cPartnersBothInsured.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Radio
        Me.cPartnersBothInsured.Properties.RadioGroupIndex = 1
        Me.cPartnersBothInsured.Size = New System.Drawing.Size(19, 19)
        Me.cPartnersBothInsured.TabIndex = 9
        '
        'sPartnersBothInsured
        '
        Me.sPartnersBothInsured.EditValue = True
        Me.sPartnersBothInsured.Location = New System.Drawing.Point(157, 25)
        Me.sPartnersBothInsured.Margin = New System.Windows.Forms.Padding(0)
        Me.sPartnersBothInsured.Name = "sPartnersBothInsured"
        Me.sPartnersBothInsured.Properties.Appearance.BackColor = System.Drawing.Color.Yellow
        Me.sPartnersBothInsured.Properties.Appearance.Options.UseBackColor = True
        Me.sPartnersBothInsured.Properties.AutoHeight = False
        Me.sPartnersBothInsured.Properties.Caption = ""
        Me.sPartnersBothInsured.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Radio
        Me.sPartnersBothInsured.Properties.RadioGroupIndex = 2
        Me.sPartnersBothInsured.Size = New System.Drawing.Size(19, 19)
        Me.sPartnersBothInsured.TabIndex = 9
        '
        'cPartnersNone
        '
        Me.cPartnersNone.Location = New System.Drawing.Point(140, 70)
        Me.cPartnersNone.Margin = New System.Windows.Forms.Padding(0)
        Me.cPartnersNone.Name = "cPartnersNone"
        Me.cPartnersNone.Properties.AutoHeight = False
        Me.cPartnersNone.Properties.Caption = ""
        Me.cPartnersNone.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Radio
        Me.cPartnersNone.Properties.RadioGroupIndex = 1
        Me.cPartnersNone.Size = New System.Drawing.Size(19, 19)
        Me.cPartnersNone.TabIndex = 12
        Me.cPartnersNone.TabStop = False
        '
        'cPartnersOneInsured
        '
        Me.cPartnersOneInsured.Location = New System.Drawing.Point(140, 40)
        Me.cPartnersOneInsured.Margin = New System.Windows.Forms.Padding(0)
        Me.cPartnersOneInsured.Name = "cPartnersOneInsured"
        Me.cPartnersOneInsured.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.cPartnersOneInsured.Properties.Appearance.Options.UseBackColor = True
        Me.cPartnersOneInsured.Properties.AutoHeight = False
        Me.cPartnersOneInsured.Properties.Caption = ""
        Me.cPartnersOneInsured.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Radio
        Me.cPartnersOneInsured.Properties.RadioGroupIndex = 1
        Me.cPartnersOneInsured.Size = New System.Drawing.Size(19, 19)
        Me.cPartnersOneInsured.TabIndex = 10
        Me.cPartnersOneInsured.TabStop = False
        '
        'sPartnersImage
        '
        Me.sPartnersImage.EditValue = CType(resources.GetObject("sPartnersImage.EditValue"), Object)
        Me.sPartnersImage.Location = New System.Drawing.Point(159, 3)
        Me.sPartnersImage.Name = "sPartnersImage"
        Me.sPartnersImage.Properties.AllowFocused = False
        Me.sPartnersImage.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.sPartnersImage.Properties.Appearance.Options.UseBackColor = True
        Me.sPartnersImage.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.sPartnersImage.Properties.ShowMenu = False
        Me.sPartnersImage.Size = New System.Drawing.Size(16, 16)
        Me.sPartnersImage.TabIndex = 109
        '
        'cPartnersImage
        '
        Me.cPartnersImage.EditValue = CType(resources.GetObject("cPartnersImage.EditValue"), Object)
        Me.cPartnersImage.Location = New System.Drawing.Point(142, 3)
        Me.cPartnersImage.Name = "cPartnersImage"
        Me.cPartnersImage.Properties.AllowFocused = False
        Me.cPartnersImage.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.cPartnersImage.Properties.Appearance.Options.UseBackColor = True
        Me.cPartnersImage.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.cPartnersImage.Properties.ShowMenu = False
        Me.cPartnersImage.Size = New System.Drawing.Size(16, 16)
        Me.cPartnersImage.TabIndex = 0
        '
        'PartnersNoneLabel
        '
        Me.PartnersNoneLabel.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PartnersNoneLabel.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PartnersNoneLabel.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.PartnersNoneLabel.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.PartnersNoneLabel.Location = New System.Drawing.Point(1, 70)
        Me.PartnersNoneLabel.Name = "PartnersNoneLabel"
        Me.PartnersNoneLabel.Size = New System.Drawing.Size(139, 19)
        Me.PartnersNoneLabel.TabIndex = 235
        Me.PartnersNoneLabel.Text = "Single"
        '
        'PartnersBothInsuredLabel
        '
        Me.PartnersBothInsuredLabel.Appearance.BackColor = System.Drawing.Color.Yellow
        Me.PartnersBothInsuredLabel.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PartnersBothInsuredLabel.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.PartnersBothInsuredLabel.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.PartnersBothInsuredLabel.Location = New System.Drawing.Point(1, 25)
        Me.PartnersBothInsuredLabel.Name = "PartnersBothInsuredLabel"
        Me.PartnersBothInsuredLabel.Size = New System.Drawing.Size(139, 19)
        Me.PartnersBothInsuredLabel.TabIndex = 122
        Me.PartnersBothInsuredLabel.Text = "Partners, Both Insured"
        '
        'PartnersGridButton
        '
        Me.PartnersGridButton.AllowFocus = False
        Me.PartnersGridButton.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PartnersGridButton.Appearance.Options.UseBackColor = True
        Me.PartnersGridButton.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.PartnersGridButton.ImageIndex = 0
        Me.PartnersGridButton.ImageList = Me.ImageList1
        Me.PartnersGridButton.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.PartnersGridButton.Location = New System.Drawing.Point(3, 7)
        Me.PartnersGridButton.Name = "PartnersGridButton"
        Me.PartnersGridButton.Size = New System.Drawing.Size(19, 11)
        SuperToolTip78.AllowHtmlText = DevExpress.Utils.DefaultBoolean.[True]
        ToolTipTitleItem78.Text = "Show in the Premium Table"
        ToolTipItem78.LeftIndent = 6
        ToolTipItem78.Text = resources.GetString("ToolTipItem26.Text")
        SuperToolTip78.Items.Add(ToolTipTitleItem78)
        SuperToolTip78.Items.Add(ToolTipItem78)
        Me.PartnersGridButton.SuperTip = SuperToolTip78
        Me.PartnersGridButton.TabIndex = 240
        Me.PartnersGridButton.TabStop = False
        Me.PartnersGridButton.ToolTipController = Me.GridToolTipController
        '
        'PartnersOneInsuredLabel
        '
        Me.PartnersOneInsuredLabel.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PartnersOneInsuredLabel.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PartnersOneInsuredLabel.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.PartnersOneInsuredLabel.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.PartnersOneInsuredLabel.Location = New System.Drawing.Point(1, 40)
        Me.PartnersOneInsuredLabel.Name = "PartnersOneInsuredLabel"
        Me.PartnersOneInsuredLabel.Size = New System.Drawing.Size(139, 19)
        Me.PartnersOneInsuredLabel.TabIndex = 229
        Me.PartnersOneInsuredLabel.Text = "Partners, One Insured"
        '
        'PivotGridControl1
        '
        Me.PivotGridControl1.AllowDrop = True
        Me.PivotGridControl1.Appearance.Cell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PivotGridControl1.Appearance.Cell.Options.UseFont = True
        Me.PivotGridControl1.Appearance.ColumnHeaderArea.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PivotGridControl1.Appearance.ColumnHeaderArea.Options.UseFont = True
        Me.PivotGridControl1.Appearance.ColumnHeaderArea.Options.UseTextOptions = True
        Me.PivotGridControl1.Appearance.ColumnHeaderArea.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.PivotGridControl1.Appearance.CustomTotalCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PivotGridControl1.Appearance.CustomTotalCell.Options.UseFont = True
        Me.PivotGridControl1.Appearance.DataHeaderArea.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PivotGridControl1.Appearance.DataHeaderArea.Options.UseFont = True
        Me.PivotGridControl1.Appearance.DataHeaderArea.Options.UseTextOptions = True
        Me.PivotGridControl1.Appearance.DataHeaderArea.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.PivotGridControl1.Appearance.Empty.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PivotGridControl1.Appearance.Empty.Options.UseFont = True
        Me.PivotGridControl1.Appearance.ExpandButton.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PivotGridControl1.Appearance.ExpandButton.Options.UseFont = True
        Me.PivotGridControl1.Appearance.FieldHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PivotGridControl1.Appearance.FieldHeader.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.PivotGridControl1.Appearance.FieldHeader.Options.UseFont = True
        Me.PivotGridControl1.Appearance.FieldHeader.Options.UseTextOptions = True
        Me.PivotGridControl1.Appearance.FieldHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.PivotGridControl1.Appearance.FieldValue.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PivotGridControl1.Appearance.FieldValue.Options.UseFont = True
        Me.PivotGridControl1.Appearance.FieldValue.Options.UseTextOptions = True
        Me.PivotGridControl1.Appearance.FieldValue.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.PivotGridControl1.Appearance.FieldValueGrandTotal.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PivotGridControl1.Appearance.FieldValueGrandTotal.Options.UseFont = True
        Me.PivotGridControl1.Appearance.FieldValueTotal.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PivotGridControl1.Appearance.FieldValueTotal.Options.UseFont = True
        Me.PivotGridControl1.Appearance.FilterHeaderArea.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PivotGridControl1.Appearance.FilterHeaderArea.Options.UseFont = True
        Me.PivotGridControl1.Appearance.FilterSeparator.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PivotGridControl1.Appearance.FilterSeparator.Options.UseFont = True
        Me.PivotGridControl1.Appearance.FocusedCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PivotGridControl1.Appearance.FocusedCell.Options.UseFont = True
        Me.PivotGridControl1.Appearance.GrandTotalCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PivotGridControl1.Appearance.GrandTotalCell.Options.UseFont = True
        Me.PivotGridControl1.Appearance.HeaderArea.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PivotGridControl1.Appearance.HeaderArea.Options.UseFont = True
        Me.PivotGridControl1.Appearance.HeaderArea.Options.UseTextOptions = True
        Me.PivotGridControl1.Appearance.HeaderArea.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.PivotGridControl1.Appearance.HeaderFilterButton.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PivotGridControl1.Appearance.HeaderFilterButton.Options.UseFont = True
        Me.PivotGridControl1.Appearance.HeaderFilterButtonActive.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PivotGridControl1.Appearance.HeaderFilterButtonActive.Options.UseFont = True
        Me.PivotGridControl1.Appearance.HeaderGroupLine.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PivotGridControl1.Appearance.HeaderGroupLine.Options.UseFont = True
        Me.PivotGridControl1.Appearance.Lines.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PivotGridControl1.Appearance.Lines.Options.UseFont = True
        Me.PivotGridControl1.Appearance.PrefilterPanel.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PivotGridControl1.Appearance.PrefilterPanel.Options.UseFont = True
        Me.PivotGridControl1.Appearance.RowHeaderArea.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PivotGridControl1.Appearance.RowHeaderArea.Options.UseFont = True
        Me.PivotGridControl1.Appearance.SelectedCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PivotGridControl1.Appearance.SelectedCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.PivotGridControl1.Appearance.SelectedCell.Options.UseFont = True
        Me.PivotGridControl1.Appearance.TotalCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PivotGridControl1.Appearance.TotalCell.Options.UseFont = True
        Me.PivotGridControl1.Cursor = System.Windows.Forms.Cursors.Default
        Me.PivotGridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PivotGridControl1.Fields.AddRange(New DevExpress.XtraPivotGrid.PivotGridField() {Me.PivotGridField5})
        Me.PivotGridControl1.Location = New System.Drawing.Point(0, 0)
        Me.PivotGridControl1.Margin = New System.Windows.Forms.Padding(0)
        Me.PivotGridControl1.Name = "PivotGridControl1"
        Me.PivotGridControl1.OptionsBehavior.ApplyBestFitOnFieldDragging = True
        Me.PivotGridControl1.OptionsBehavior.CopyToClipboardWithFieldValues = True
        Me.PivotGridControl1.OptionsChartDataSource.ProvideDataByColumns = False
        Me.PivotGridControl1.OptionsChartDataSource.SelectionOnly = False
        Me.PivotGridControl1.OptionsCustomization.AllowExpand = False
        Me.PivotGridControl1.OptionsCustomization.AllowHideFields = DevExpress.XtraPivotGrid.AllowHideFieldsType.Never
        Me.PivotGridControl1.OptionsCustomization.AllowPrefilter = False
        Me.PivotGridControl1.OptionsCustomization.AllowSort = False
        Me.PivotGridControl1.OptionsCustomization.AllowSortBySummary = False
        Me.PivotGridControl1.OptionsData.AllowCrossGroupVariation = False
        Me.PivotGridControl1.OptionsDataField.RowHeaderWidth = 60
        Me.PivotGridControl1.OptionsMenu.EnableFieldValueMenu = False
        Me.PivotGridControl1.OptionsMenu.EnableHeaderAreaMenu = False
        Me.PivotGridControl1.OptionsMenu.EnableHeaderMenu = False
        Me.PivotGridControl1.OptionsPrint.PageSettings.Landscape = True
        Me.PivotGridControl1.OptionsPrint.PageSettings.Margins = New System.Drawing.Printing.Margins(25, 25, 25, 25)
        Me.PivotGridControl1.OptionsPrint.PrintColumnHeaders = DevExpress.Utils.DefaultBoolean.[True]
        Me.PivotGridControl1.OptionsPrint.PrintFilterHeaders = DevExpress.Utils.DefaultBoolean.[True]
        Me.PivotGridControl1.OptionsPrint.PrintHeadersOnEveryPage = True
        Me.PivotGridControl1.OptionsPrint.PrintRowHeaders = DevExpress.Utils.DefaultBoolean.[True]
        Me.PivotGridControl1.OptionsPrint.UsePrintAppearance = True
        Me.PivotGridControl1.OptionsSelection.CellSelection = False
        Me.PivotGridControl1.OptionsSelection.MultiSelect = False
        Me.PivotGridControl1.OptionsView.DrawFocusedCellRect = False
        Me.PivotGridControl1.OptionsView.FilterSeparatorBarPadding = 0
        Me.PivotGridControl1.OptionsView.HeaderFilterButtonShowMode = DevExpress.XtraEditors.Controls.FilterButtonShowMode.Button
        Me.PivotGridControl1.OptionsView.HeaderHeightOffset = 0
        Me.PivotGridControl1.OptionsView.HeaderWidthOffset = 0
        Me.PivotGridControl1.OptionsView.ShowColumnGrandTotals = False
        Me.PivotGridControl1.OptionsView.ShowColumnTotals = False
        Me.PivotGridControl1.OptionsView.ShowDataHeaders = False
        Me.PivotGridControl1.OptionsView.ShowFilterHeaders = False
        Me.PivotGridControl1.OptionsView.ShowFilterSeparatorBar = False
        Me.PivotGridControl1.OptionsView.ShowRowGrandTotals = False
        Me.PivotGridControl1.OptionsView.ShowRowTotals = False
        Me.PivotGridControl1.Size = New System.Drawing.Size(970, 173)
        Me.PivotGridControl1.TabIndex = 290
        Me.PivotGridControl1.ToolTipController = Me.ToolTipController1
        Me.PivotGridControl1.ValueImages = Me.ImageList1
        '
        'PivotGridField5
        '
        Me.PivotGridField5.AllowedAreas = DevExpress.XtraPivotGrid.PivotGridAllowedAreas.DataArea
        Me.PivotGridField5.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.PivotGridField5.AreaIndex = 0
        Me.PivotGridField5.Caption = "Total"
        Me.PivotGridField5.CellFormat.FormatString = "n2"
        Me.PivotGridField5.CellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.PivotGridField5.FieldName = "Total"
        Me.PivotGridField5.Name = "PivotGridField5"
        Me.PivotGridField5.TotalCellFormat.FormatString = "n2"
        Me.PivotGridField5.TotalCellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.PivotGridField5.TotalValueFormat.FormatString = "n2"
        Me.PivotGridField5.TotalValueFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.PivotGridField5.ValueFormat.FormatString = "n2"
        Me.PivotGridField5.ValueFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.PivotGridField5.Width = 75
        '
        'ImageCollection2424
        '
        Me.ImageCollection2424.ImageSize = New System.Drawing.Size(24, 24)
        Me.ImageCollection2424.ImageStream = CType(resources.GetObject("ImageCollection2424.ImageStream"), DevExpress.Utils.ImageCollectionStreamer)
        Me.ImageCollection2424.Images.SetKeyName(0, "target.png")
        '
        'SexGroupPanel
        '
        Me.SexGroupPanel.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SexGroupPanel.AppearanceCaption.Options.UseFont = True
        Me.SexGroupPanel.Controls.Add(Me.cSexFemale)
        Me.SexGroupPanel.Controls.Add(Me.cSexMale)
        Me.SexGroupPanel.Controls.Add(Me.sSexFemale)
        Me.SexGroupPanel.Controls.Add(Me.SexFemaleLabel)
        Me.SexGroupPanel.Controls.Add(Me.sSexMale)
        Me.SexGroupPanel.Controls.Add(Me.SexMaleLabel)
        Me.SexGroupPanel.Controls.Add(Me.sSexImage)
        Me.SexGroupPanel.Controls.Add(Me.cSexImage)
        Me.SexGroupPanel.Controls.Add(Me.SexGridButton)
        Me.SexGroupPanel.Location = New System.Drawing.Point(444, 8)
        Me.SexGroupPanel.Name = "SexGroupPanel"
        Me.SexGroupPanel.Size = New System.Drawing.Size(99, 98)
        Me.SexGroupPanel.TabIndex = 274
        Me.SexGroupPanel.Text = "Sex"
        '
        'cSexFemale
        '
        Me.cSexFemale.Location = New System.Drawing.Point(62, 40)
        Me.cSexFemale.Name = "cSexFemale"
        Me.cSexFemale.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.cSexFemale.Properties.Appearance.Options.UseBackColor = True
        Me.cSexFemale.Properties.AutoHeight = False
        Me.cSexFemale.Properties.Caption = ""
        Me.cSexFemale.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Radio
        Me.cSexFemale.Properties.RadioGroupIndex = 1
        Me.cSexFemale.Size = New System.Drawing.Size(19, 19)
        Me.cSexFemale.TabIndex = 10
        Me.cSexFemale.TabStop = False
        '
        'cSexMale
        '
        Me.cSexMale.EditValue = True
        Me.cSexMale.Location = New System.Drawing.Point(62, 25)
        Me.cSexMale.Name = "cSexMale"
        Me.cSexMale.Properties.Appearance.BackColor = System.Drawing.Color.Yellow
        Me.cSexMale.Properties.Appearance.Options.UseBackColor = True
        Me.cSexMale.Properties.AutoHeight = False
        Me.cSexMale.Properties.Caption = ""
        Me.cSexMale.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Radio
        Me.cSexMale.Properties.RadioGroupIndex = 1
        Me.cSexMale.Size = New System.Drawing.Size(19, 19)
        Me.cSexMale.TabIndex = 9
        '
        'sSexFemale
        '
        Me.sSexFemale.EditValue = True
        Me.sSexFemale.Location = New System.Drawing.Point(79, 40)
        Me.sSexFemale.Name = "sSexFemale"
        Me.sSexFemale.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.sSexFemale.Properties.Appearance.Options.UseBackColor = True
        Me.sSexFemale.Properties.AutoHeight = False
        Me.sSexFemale.Properties.Caption = ""
        Me.sSexFemale.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Radio
        Me.sSexFemale.Properties.RadioGroupIndex = 2
        Me.sSexFemale.Size = New System.Drawing.Size(19, 19)
        Me.sSexFemale.TabIndex = 14
        '
        'SexFemaleLabel
        '
        Me.SexFemaleLabel.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.SexFemaleLabel.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SexFemaleLabel.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.SexFemaleLabel.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.SexFemaleLabel.Location = New System.Drawing.Point(1, 40)
        Me.SexFemaleLabel.Name = "SexFemaleLabel"
        Me.SexFemaleLabel.Size = New System.Drawing.Size(61, 19)
        Me.SexFemaleLabel.TabIndex = 229
        Me.SexFemaleLabel.Text = "Female"
        '
        'sSexMale
        '
        Me.sSexMale.Location = New System.Drawing.Point(79, 25)
        Me.sSexMale.Name = "sSexMale"
        Me.sSexMale.Properties.Appearance.BackColor = System.Drawing.Color.Yellow
        Me.sSexMale.Properties.Appearance.Options.UseBackColor = True
        Me.sSexMale.Properties.AutoHeight = False
        Me.sSexMale.Properties.Caption = ""
        Me.sSexMale.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Radio
        Me.sSexMale.Properties.RadioGroupIndex = 2
        Me.sSexMale.Size = New System.Drawing.Size(19, 19)
        Me.sSexMale.TabIndex = 13
        Me.sSexMale.TabStop = False
        '
        'SexMaleLabel
        '
        Me.SexMaleLabel.Appearance.BackColor = System.Drawing.Color.Yellow
        Me.SexMaleLabel.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SexMaleLabel.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.SexMaleLabel.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.SexMaleLabel.Location = New System.Drawing.Point(1, 25)
        Me.SexMaleLabel.Name = "SexMaleLabel"
        Me.SexMaleLabel.Size = New System.Drawing.Size(61, 19)
        Me.SexMaleLabel.TabIndex = 122
        Me.SexMaleLabel.Text = "Male"
        '
        'sSexImage
        '
        Me.sSexImage.EditValue = CType(resources.GetObject("sSexImage.EditValue"), Object)
        Me.sSexImage.Location = New System.Drawing.Point(81, 3)
        Me.sSexImage.Name = "sSexImage"
        Me.sSexImage.Properties.AllowFocused = False
        Me.sSexImage.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.sSexImage.Properties.Appearance.Options.UseBackColor = True
        Me.sSexImage.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.sSexImage.Properties.ShowMenu = False
        Me.sSexImage.Size = New System.Drawing.Size(16, 16)
        Me.sSexImage.TabIndex = 109
        '
        'cSexImage
        '
        Me.cSexImage.EditValue = CType(resources.GetObject("cSexImage.EditValue"), Object)
        Me.cSexImage.Location = New System.Drawing.Point(64, 3)
        Me.cSexImage.Name = "cSexImage"
        Me.cSexImage.Properties.AllowFocused = False
        Me.cSexImage.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.cSexImage.Properties.Appearance.Options.UseBackColor = True
        Me.cSexImage.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.cSexImage.Properties.ShowMenu = False
        Me.cSexImage.Size = New System.Drawing.Size(16, 16)
        Me.cSexImage.TabIndex = 0
        '
        'SexGridButton
        '
        Me.SexGridButton.AllowFocus = False
        Me.SexGridButton.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.SexGridButton.Appearance.Options.UseBackColor = True
        Me.SexGridButton.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.SexGridButton.ImageIndex = 0
        Me.SexGridButton.ImageList = Me.ImageList1
        Me.SexGridButton.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.SexGridButton.Location = New System.Drawing.Point(3, 7)
        Me.SexGridButton.Name = "SexGridButton"
        Me.SexGridButton.Size = New System.Drawing.Size(19, 11)
        SuperToolTip79.AllowHtmlText = DevExpress.Utils.DefaultBoolean.[True]
        ToolTipTitleItem79.Text = "Show in the Premium Table"
        ToolTipItem79.LeftIndent = 6
        ToolTipItem79.Text = resources.GetString("ToolTipItem27.Text")
        SuperToolTip79.Items.Add(ToolTipTitleItem79)
        SuperToolTip79.Items.Add(ToolTipItem79)
        Me.SexGridButton.SuperTip = SuperToolTip79
        Me.SexGridButton.TabIndex = 240
        Me.SexGridButton.TabStop = False
        '
        'TargetTimer
        '
        Me.TargetTimer.Interval = 400
        '
        'DockManager1
        '
        Me.DockManager1.Form = Me
        Me.DockManager1.HiddenPanels.AddRange(New DevExpress.XtraBars.Docking.DockPanel() {Me.PremiumPivotTableDockPanel})
        Me.DockManager1.TopZIndexControls.AddRange(New String() {"DevExpress.XtraBars.BarDockControl", "DevExpress.XtraBars.StandaloneBarDockControl", "System.Windows.Forms.StatusBar", "System.Windows.Forms.MenuStrip", "System.Windows.Forms.StatusStrip", "DevExpress.XtraBars.Ribbon.RibbonStatusBar", "DevExpress.XtraBars.Ribbon.RibbonControl"})
        '
        'PremiumPivotTableDockPanel
        '
        Me.PremiumPivotTableDockPanel.Controls.Add(Me.DockPanel1_Container)
        Me.PremiumPivotTableDockPanel.Dock = DevExpress.XtraBars.Docking.DockingStyle.Bottom
        Me.PremiumPivotTableDockPanel.FloatSize = New System.Drawing.Size(800, 500)
        Me.PremiumPivotTableDockPanel.FloatVertical = True
        Me.PremiumPivotTableDockPanel.ID = New System.Guid("722b0489-bce9-48ff-a111-4c7740a293fa")
        Me.PremiumPivotTableDockPanel.Location = New System.Drawing.Point(0, 700)
        Me.PremiumPivotTableDockPanel.Name = "PremiumPivotTableDockPanel"
        Me.PremiumPivotTableDockPanel.Options.AllowDockAsTabbedDocument = False
        Me.PremiumPivotTableDockPanel.Options.AllowDockFill = False
        Me.PremiumPivotTableDockPanel.Options.AllowDockLeft = False
        Me.PremiumPivotTableDockPanel.Options.AllowDockTop = False
        Me.PremiumPivotTableDockPanel.Options.ShowAutoHideButton = False
        Me.PremiumPivotTableDockPanel.Options.ShowCloseButton = False
        Me.PremiumPivotTableDockPanel.Options.ShowMaximizeButton = False
        Me.PremiumPivotTableDockPanel.OriginalSize = New System.Drawing.Size(200, 200)
        Me.PremiumPivotTableDockPanel.SavedDock = DevExpress.XtraBars.Docking.DockingStyle.Bottom
        Me.PremiumPivotTableDockPanel.SavedIndex = 0
        Me.PremiumPivotTableDockPanel.Size = New System.Drawing.Size(978, 200)
        Me.PremiumPivotTableDockPanel.Text = "Premium Pivot Table"
        Me.PremiumPivotTableDockPanel.Visibility = DevExpress.XtraBars.Docking.DockVisibility.Hidden
        '
        'DockPanel1_Container
        '
        Me.DockPanel1_Container.Controls.Add(Me.PivotGridControl1)
        Me.DockPanel1_Container.Location = New System.Drawing.Point(4, 23)
    End Sub

End Class
