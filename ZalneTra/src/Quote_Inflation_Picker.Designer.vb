Partial Class Quote_Inflation_Picker
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Quote_Inflation_Picker))
        Me.CustomGridControl = New DevExpress.XtraGrid.GridControl()
        Me.customsummary = New ZalneTra.InflationDataSet()
        Me.CustomGrid = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colPercent = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTermLT = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTerm20 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTerm15 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTerm10 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.CustomPictureEdit = New DevExpress.XtraEditors.PictureEdit()
        Me.SecurePictureEdit = New DevExpress.XtraEditors.PictureEdit()
        Me.SecureGridControl = New DevExpress.XtraGrid.GridControl()
        Me.securesummary = New ZalneTra.InflationDataSet()
        Me.SecureGrid = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colPercentSecure = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTermLTSecure = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTerm20Secure = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTerm15Secure = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTerm10Secure = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridControl3 = New DevExpress.XtraGrid.GridControl()
        Me.percentsummary = New ZalneTra.InflationDataSet()
        Me.PercentGrid = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.stateLabel = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.mainLabel = New DevExpress.XtraEditors.LabelControl()
        Me.WarningImage = New DevExpress.XtraEditors.PictureEdit()
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl()
        Me.redlabel = New DevExpress.XtraEditors.LabelControl()
        Me.yellowlabel = New DevExpress.XtraEditors.LabelControl()
        Me.greenlabel = New DevExpress.XtraEditors.LabelControl()
        Me.SimpleButton2 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.spouseLabel = New DevExpress.XtraEditors.LabelControl()
        Me.clientLabel = New DevExpress.XtraEditors.LabelControl()
        Me.mainlabel2 = New DevExpress.XtraEditors.LabelControl()
        Me.SpouseGridControl = New DevExpress.XtraGrid.GridControl()
        Me.sPremium = New ZalneTra.InflationDataSet()
        Me.SpouseGrid = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colsPremiumPercent = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colsPremiumLT = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colsPremium20 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colsPremium15 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colsPremium10 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ToolTipController2 = New DevExpress.Utils.ToolTipController(Me.components)
        Me.ImageCollection2 = New DevExpress.Utils.ImageCollection(Me.components)
        Me.ClientGridControl = New DevExpress.XtraGrid.GridControl()
        Me.cPremium = New ZalneTra.InflationDataSet()
        Me.ClientGrid = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colcPremiumPercent = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colcPremiumLT = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colcPremium20 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colcPremium15 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colcPremium10 = New DevExpress.XtraGrid.Columns.GridColumn()
        CType(Me.CustomGridControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.customsummary, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CustomGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CustomPictureEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SecurePictureEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SecureGridControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.securesummary, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SecureGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.percentsummary, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PercentGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.WarningImage.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        CType(Me.SpouseGridControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sPremium, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SpouseGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ImageCollection2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ClientGridControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cPremium, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ClientGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'CustomGridControl
        '
        Me.CustomGridControl.DataMember = "Summary"
        Me.CustomGridControl.DataSource = Me.customsummary
        Me.CustomGridControl.Location = New System.Drawing.Point(60, 125)
        Me.CustomGridControl.LookAndFeel.SkinName = "Custom"
        Me.CustomGridControl.LookAndFeel.UseDefaultLookAndFeel = False
        Me.CustomGridControl.MainView = Me.CustomGrid
        Me.CustomGridControl.Margin = New System.Windows.Forms.Padding(0)
        Me.CustomGridControl.Name = "CustomGridControl"
        Me.CustomGridControl.Size = New System.Drawing.Size(120, 360)
        Me.CustomGridControl.TabIndex = 0
        Me.CustomGridControl.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.CustomGrid})
        '
        'customsummary
        '
        Me.customsummary.DataSetName = "InflationDataSet"
        Me.customsummary.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'CustomGrid
        '
        Me.CustomGrid.Appearance.Empty.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(83, Byte), Integer), CType(CType(149, Byte), Integer))
        Me.CustomGrid.Appearance.Empty.Options.UseBackColor = True
        Me.CustomGrid.Appearance.HorzLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(184, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(99, Byte), Integer))
        Me.CustomGrid.Appearance.HorzLine.Options.UseBackColor = True
        Me.CustomGrid.Appearance.VertLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(184, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(99, Byte), Integer))
        Me.CustomGrid.Appearance.VertLine.Options.UseBackColor = True
        Me.CustomGrid.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.CustomGrid.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colPercent, Me.colTermLT, Me.colTerm20, Me.colTerm15, Me.colTerm10})
        Me.CustomGrid.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.None
        Me.CustomGrid.GridControl = Me.CustomGridControl
        Me.CustomGrid.HorzScrollVisibility = DevExpress.XtraGrid.Views.Base.ScrollVisibility.Never
        Me.CustomGrid.Name = "CustomGrid"
        Me.CustomGrid.OptionsBehavior.AllowAddRows = DevExpress.Utils.DefaultBoolean.[False]
        Me.CustomGrid.OptionsBehavior.AllowDeleteRows = DevExpress.Utils.DefaultBoolean.[False]
        Me.CustomGrid.OptionsBehavior.AllowFixedGroups = DevExpress.Utils.DefaultBoolean.[False]
        Me.CustomGrid.OptionsBehavior.Editable = False
        Me.CustomGrid.OptionsBehavior.ReadOnly = True
        Me.CustomGrid.OptionsCustomization.AllowColumnMoving = False
        Me.CustomGrid.OptionsCustomization.AllowColumnResizing = False
        Me.CustomGrid.OptionsCustomization.AllowFilter = False
        Me.CustomGrid.OptionsCustomization.AllowGroup = False
        Me.CustomGrid.OptionsCustomization.AllowQuickHideColumns = False
        Me.CustomGrid.OptionsCustomization.AllowSort = False
        Me.CustomGrid.OptionsFilter.AllowColumnMRUFilterList = False
        Me.CustomGrid.OptionsFilter.AllowFilterEditor = False
        Me.CustomGrid.OptionsFilter.AllowFilterIncrementalSearch = False
        Me.CustomGrid.OptionsFilter.AllowMRUFilterList = False
        Me.CustomGrid.OptionsFilter.AllowMultiSelectInCheckedFilterPopup = False
        Me.CustomGrid.OptionsFind.AllowFindPanel = False
        Me.CustomGrid.OptionsFind.ShowClearButton = False
        Me.CustomGrid.OptionsFind.ShowCloseButton = False
        Me.CustomGrid.OptionsFind.ShowFindButton = False
        Me.CustomGrid.OptionsHint.ShowCellHints = False
        Me.CustomGrid.OptionsHint.ShowColumnHeaderHints = False
        Me.CustomGrid.OptionsHint.ShowFooterHints = False
        Me.CustomGrid.OptionsMenu.EnableColumnMenu = False
        Me.CustomGrid.OptionsMenu.EnableFooterMenu = False
        Me.CustomGrid.OptionsMenu.EnableGroupPanelMenu = False
        Me.CustomGrid.OptionsMenu.ShowAddNewSummaryItem = DevExpress.Utils.DefaultBoolean.[False]
        Me.CustomGrid.OptionsMenu.ShowAutoFilterRowItem = False
        Me.CustomGrid.OptionsMenu.ShowDateTimeGroupIntervalItems = False
        Me.CustomGrid.OptionsMenu.ShowGroupSortSummaryItems = False
        Me.CustomGrid.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.CustomGrid.OptionsSelection.EnableAppearanceFocusedRow = False
        Me.CustomGrid.OptionsSelection.EnableAppearanceHideSelection = False
        Me.CustomGrid.OptionsSelection.UseIndicatorForSelection = False
        Me.CustomGrid.OptionsView.AnimationType = DevExpress.XtraGrid.Views.Base.GridAnimationType.AnimateAllContent
        Me.CustomGrid.OptionsView.ColumnAutoWidth = False
        Me.CustomGrid.OptionsView.ShowGroupPanel = False
        Me.CustomGrid.OptionsView.ShowIndicator = False
        Me.CustomGrid.VertScrollVisibility = DevExpress.XtraGrid.Views.Base.ScrollVisibility.Never
        '
        'colPercent
        '
        Me.colPercent.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colPercent.AppearanceCell.Options.UseFont = True
        Me.colPercent.AppearanceCell.Options.UseTextOptions = True
        Me.colPercent.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPercent.AppearanceHeader.BackColor = System.Drawing.Color.Navy
        Me.colPercent.AppearanceHeader.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.colPercent.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colPercent.AppearanceHeader.ForeColor = System.Drawing.Color.White
        Me.colPercent.AppearanceHeader.Options.UseBackColor = True
        Me.colPercent.AppearanceHeader.Options.UseFont = True
        Me.colPercent.AppearanceHeader.Options.UseForeColor = True
        Me.colPercent.AppearanceHeader.Options.UseTextOptions = True
        Me.colPercent.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPercent.Caption = "%"
        Me.colPercent.FieldName = "Percent"
        Me.colPercent.Name = "colPercent"
        Me.colPercent.Width = 45
        '
        'colTermLT
        '
        Me.colTermLT.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colTermLT.AppearanceCell.Options.UseFont = True
        Me.colTermLT.AppearanceCell.Options.UseTextOptions = True
        Me.colTermLT.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colTermLT.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colTermLT.AppearanceHeader.Options.UseFont = True
        Me.colTermLT.AppearanceHeader.Options.UseTextOptions = True
        Me.colTermLT.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colTermLT.Caption = "LT"
        Me.colTermLT.FieldName = "TermLT"
        Me.colTermLT.Name = "colTermLT"
        Me.colTermLT.Visible = True
        Me.colTermLT.VisibleIndex = 0
        Me.colTermLT.Width = 30
        '
        'colTerm20
        '
        Me.colTerm20.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colTerm20.AppearanceCell.Options.UseFont = True
        Me.colTerm20.AppearanceCell.Options.UseTextOptions = True
        Me.colTerm20.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colTerm20.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colTerm20.AppearanceHeader.Options.UseFont = True
        Me.colTerm20.AppearanceHeader.Options.UseTextOptions = True
        Me.colTerm20.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colTerm20.Caption = "20"
        Me.colTerm20.FieldName = "Term20"
        Me.colTerm20.Name = "colTerm20"
        Me.colTerm20.Visible = True
        Me.colTerm20.VisibleIndex = 1
        Me.colTerm20.Width = 30
        '
        'colTerm15
        '
        Me.colTerm15.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colTerm15.AppearanceCell.Options.UseFont = True
        Me.colTerm15.AppearanceCell.Options.UseTextOptions = True
        Me.colTerm15.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colTerm15.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colTerm15.AppearanceHeader.Options.UseFont = True
        Me.colTerm15.AppearanceHeader.Options.UseTextOptions = True
        Me.colTerm15.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colTerm15.Caption = "15"
        Me.colTerm15.FieldName = "Term15"
        Me.colTerm15.Name = "colTerm15"
        Me.colTerm15.Visible = True
        Me.colTerm15.VisibleIndex = 2
        Me.colTerm15.Width = 30
        '
        'colTerm10
        '
        Me.colTerm10.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colTerm10.AppearanceCell.Options.UseFont = True
        Me.colTerm10.AppearanceCell.Options.UseTextOptions = True
        Me.colTerm10.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colTerm10.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colTerm10.AppearanceHeader.Options.UseFont = True
        Me.colTerm10.AppearanceHeader.Options.UseTextOptions = True
        Me.colTerm10.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colTerm10.Caption = "10"
        Me.colTerm10.FieldName = "Term10"
        Me.colTerm10.Name = "colTerm10"
        Me.colTerm10.Visible = True
        Me.colTerm10.VisibleIndex = 3
        Me.colTerm10.Width = 30
        '
        'CustomPictureEdit
        '
        Me.CustomPictureEdit.EditValue = CType(resources.GetObject("CustomPictureEdit.EditValue"), Object)
        Me.CustomPictureEdit.Location = New System.Drawing.Point(60, 92)
        Me.CustomPictureEdit.Name = "CustomPictureEdit"
        Me.CustomPictureEdit.Properties.AllowFocused = False
        Me.CustomPictureEdit.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(198, Byte), Integer), CType(CType(165, Byte), Integer), CType(CType(114, Byte), Integer))
        Me.CustomPictureEdit.Properties.Appearance.Options.UseBackColor = True
        Me.CustomPictureEdit.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.CustomPictureEdit.Properties.ReadOnly = True
        Me.CustomPictureEdit.Properties.ShowMenu = False
        Me.CustomPictureEdit.Size = New System.Drawing.Size(120, 34)
        Me.CustomPictureEdit.TabIndex = 3
        '
        'SecurePictureEdit
        '
        Me.SecurePictureEdit.EditValue = CType(resources.GetObject("SecurePictureEdit.EditValue"), Object)
        Me.SecurePictureEdit.Location = New System.Drawing.Point(184, 92)
        Me.SecurePictureEdit.Name = "SecurePictureEdit"
        Me.SecurePictureEdit.Properties.AllowFocused = False
        Me.SecurePictureEdit.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(115, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.SecurePictureEdit.Properties.Appearance.Options.UseBackColor = True
        Me.SecurePictureEdit.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.SecurePictureEdit.Properties.ReadOnly = True
        Me.SecurePictureEdit.Properties.ShowMenu = False
        Me.SecurePictureEdit.Size = New System.Drawing.Size(120, 34)
        Me.SecurePictureEdit.TabIndex = 3
        '
        'SecureGridControl
        '
        Me.SecureGridControl.DataMember = "Summary"
        Me.SecureGridControl.DataSource = Me.securesummary
        Me.SecureGridControl.Location = New System.Drawing.Point(184, 125)
        Me.SecureGridControl.LookAndFeel.SkinName = "Secure"
        Me.SecureGridControl.LookAndFeel.UseDefaultLookAndFeel = False
        Me.SecureGridControl.MainView = Me.SecureGrid
        Me.SecureGridControl.Margin = New System.Windows.Forms.Padding(0)
        Me.SecureGridControl.Name = "SecureGridControl"
        Me.SecureGridControl.Size = New System.Drawing.Size(120, 360)
        Me.SecureGridControl.TabIndex = 0
        Me.SecureGridControl.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.SecureGrid})
        '
        'securesummary
        '
        Me.securesummary.DataSetName = "InflationDataSet"
        Me.securesummary.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'SecureGrid
        '
        Me.SecureGrid.Appearance.Empty.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(83, Byte), Integer), CType(CType(149, Byte), Integer))
        Me.SecureGrid.Appearance.Empty.Options.UseBackColor = True
        Me.SecureGrid.Appearance.HorzLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(126, Byte), Integer), CType(CType(160, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.SecureGrid.Appearance.HorzLine.Options.UseBackColor = True
        Me.SecureGrid.Appearance.VertLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(126, Byte), Integer), CType(CType(160, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.SecureGrid.Appearance.VertLine.Options.UseBackColor = True
        Me.SecureGrid.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.SecureGrid.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colPercentSecure, Me.colTermLTSecure, Me.colTerm20Secure, Me.colTerm15Secure, Me.colTerm10Secure})
        Me.SecureGrid.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.None
        Me.SecureGrid.GridControl = Me.SecureGridControl
        Me.SecureGrid.HorzScrollVisibility = DevExpress.XtraGrid.Views.Base.ScrollVisibility.Never
        Me.SecureGrid.Name = "SecureGrid"
        Me.SecureGrid.OptionsBehavior.AllowAddRows = DevExpress.Utils.DefaultBoolean.[False]
        Me.SecureGrid.OptionsBehavior.AllowDeleteRows = DevExpress.Utils.DefaultBoolean.[False]
        Me.SecureGrid.OptionsBehavior.AllowFixedGroups = DevExpress.Utils.DefaultBoolean.[False]
        Me.SecureGrid.OptionsBehavior.Editable = False
        Me.SecureGrid.OptionsBehavior.ReadOnly = True
        Me.SecureGrid.OptionsCustomization.AllowColumnMoving = False
        Me.SecureGrid.OptionsCustomization.AllowColumnResizing = False
        Me.SecureGrid.OptionsCustomization.AllowFilter = False
        Me.SecureGrid.OptionsCustomization.AllowGroup = False
        Me.SecureGrid.OptionsCustomization.AllowQuickHideColumns = False
        Me.SecureGrid.OptionsCustomization.AllowSort = False
        Me.SecureGrid.OptionsFilter.AllowColumnMRUFilterList = False
        Me.SecureGrid.OptionsFilter.AllowFilterEditor = False
        Me.SecureGrid.OptionsFilter.AllowFilterIncrementalSearch = False
        Me.SecureGrid.OptionsFilter.AllowMRUFilterList = False
        Me.SecureGrid.OptionsFilter.AllowMultiSelectInCheckedFilterPopup = False
        Me.SecureGrid.OptionsFind.AllowFindPanel = False
        Me.SecureGrid.OptionsFind.ShowClearButton = False
        Me.SecureGrid.OptionsFind.ShowCloseButton = False
        Me.SecureGrid.OptionsFind.ShowFindButton = False
        Me.SecureGrid.OptionsMenu.EnableColumnMenu = False
        Me.SecureGrid.OptionsMenu.EnableFooterMenu = False
        Me.SecureGrid.OptionsMenu.EnableGroupPanelMenu = False
        Me.SecureGrid.OptionsMenu.ShowAddNewSummaryItem = DevExpress.Utils.DefaultBoolean.[False]
        Me.SecureGrid.OptionsMenu.ShowAutoFilterRowItem = False
        Me.SecureGrid.OptionsMenu.ShowDateTimeGroupIntervalItems = False
        Me.SecureGrid.OptionsMenu.ShowGroupSortSummaryItems = False
        Me.SecureGrid.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.SecureGrid.OptionsSelection.EnableAppearanceFocusedRow = False
        Me.SecureGrid.OptionsSelection.EnableAppearanceHideSelection = False
        Me.SecureGrid.OptionsSelection.UseIndicatorForSelection = False
        Me.SecureGrid.OptionsView.ColumnAutoWidth = False
        Me.SecureGrid.OptionsView.ShowGroupPanel = False
        Me.SecureGrid.OptionsView.ShowIndicator = False
        Me.SecureGrid.VertScrollVisibility = DevExpress.XtraGrid.Views.Base.ScrollVisibility.Never
        '
        'colPercentSecure
        '
        Me.colPercentSecure.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colPercentSecure.AppearanceCell.Options.UseFont = True
        Me.colPercentSecure.AppearanceCell.Options.UseTextOptions = True
        Me.colPercentSecure.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPercentSecure.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colPercentSecure.AppearanceHeader.Options.UseFont = True
        Me.colPercentSecure.AppearanceHeader.Options.UseTextOptions = True
        Me.colPercentSecure.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPercentSecure.Caption = "%"
        Me.colPercentSecure.FieldName = "Percent"
        Me.colPercentSecure.Name = "colPercentSecure"
        Me.colPercentSecure.Width = 45
        '
        'colTermLTSecure
        '
        Me.colTermLTSecure.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colTermLTSecure.AppearanceCell.Options.UseFont = True
        Me.colTermLTSecure.AppearanceCell.Options.UseTextOptions = True
        Me.colTermLTSecure.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colTermLTSecure.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colTermLTSecure.AppearanceHeader.Options.UseFont = True
        Me.colTermLTSecure.AppearanceHeader.Options.UseTextOptions = True
        Me.colTermLTSecure.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colTermLTSecure.Caption = "LT"
        Me.colTermLTSecure.FieldName = "TermLT"
        Me.colTermLTSecure.Name = "colTermLTSecure"
        Me.colTermLTSecure.Visible = True
        Me.colTermLTSecure.VisibleIndex = 0
        Me.colTermLTSecure.Width = 30
        '
        'colTerm20Secure
        '
        Me.colTerm20Secure.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colTerm20Secure.AppearanceCell.Options.UseFont = True
        Me.colTerm20Secure.AppearanceCell.Options.UseTextOptions = True
        Me.colTerm20Secure.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colTerm20Secure.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colTerm20Secure.AppearanceHeader.Options.UseFont = True
        Me.colTerm20Secure.AppearanceHeader.Options.UseTextOptions = True
        Me.colTerm20Secure.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colTerm20Secure.Caption = "20"
        Me.colTerm20Secure.FieldName = "Term20"
        Me.colTerm20Secure.Name = "colTerm20Secure"
        Me.colTerm20Secure.Visible = True
        Me.colTerm20Secure.VisibleIndex = 1
        Me.colTerm20Secure.Width = 30
        '
        'colTerm15Secure
        '
        Me.colTerm15Secure.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colTerm15Secure.AppearanceCell.Options.UseFont = True
        Me.colTerm15Secure.AppearanceCell.Options.UseTextOptions = True
        Me.colTerm15Secure.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colTerm15Secure.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colTerm15Secure.AppearanceHeader.Options.UseFont = True
        Me.colTerm15Secure.AppearanceHeader.Options.UseTextOptions = True
        Me.colTerm15Secure.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colTerm15Secure.Caption = "15"
        Me.colTerm15Secure.FieldName = "Term15"
        Me.colTerm15Secure.Name = "colTerm15Secure"
        Me.colTerm15Secure.Visible = True
        Me.colTerm15Secure.VisibleIndex = 2
        Me.colTerm15Secure.Width = 30
        '
        'colTerm10Secure
        '
        Me.colTerm10Secure.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colTerm10Secure.AppearanceCell.Options.UseFont = True
        Me.colTerm10Secure.AppearanceCell.Options.UseTextOptions = True
        Me.colTerm10Secure.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colTerm10Secure.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colTerm10Secure.AppearanceHeader.Options.UseFont = True
        Me.colTerm10Secure.AppearanceHeader.Options.UseTextOptions = True
        Me.colTerm10Secure.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colTerm10Secure.Caption = "10"
        Me.colTerm10Secure.FieldName = "Term10"
        Me.colTerm10Secure.Name = "colTerm10Secure"
        Me.colTerm10Secure.Visible = True
        Me.colTerm10Secure.VisibleIndex = 3
        Me.colTerm10Secure.Width = 30
        '
        'GridControl3
        '
        Me.GridControl3.DataMember = "Summary"
        Me.GridControl3.DataSource = Me.percentsummary
        Me.GridControl3.Location = New System.Drawing.Point(11, 125)
        Me.GridControl3.LookAndFeel.SkinName = "Mainform"
        Me.GridControl3.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GridControl3.MainView = Me.PercentGrid
        Me.GridControl3.Margin = New System.Windows.Forms.Padding(0)
        Me.GridControl3.Name = "GridControl3"
        Me.GridControl3.Size = New System.Drawing.Size(45, 361)
        Me.GridControl3.TabIndex = 0
        Me.GridControl3.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.PercentGrid})
        '
        'percentsummary
        '
        Me.percentsummary.DataSetName = "InflationDataSet"
        Me.percentsummary.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'PercentGrid
        '
        Me.PercentGrid.Appearance.Empty.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(83, Byte), Integer), CType(CType(149, Byte), Integer))
        Me.PercentGrid.Appearance.Empty.Options.UseBackColor = True
        Me.PercentGrid.Appearance.HorzLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(95, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(148, Byte), Integer))
        Me.PercentGrid.Appearance.HorzLine.Options.UseBackColor = True
        Me.PercentGrid.Appearance.VertLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(95, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(148, Byte), Integer))
        Me.PercentGrid.Appearance.VertLine.Options.UseBackColor = True
        Me.PercentGrid.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PercentGrid.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn1})
        Me.PercentGrid.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.None
        Me.PercentGrid.GridControl = Me.GridControl3
        Me.PercentGrid.HorzScrollVisibility = DevExpress.XtraGrid.Views.Base.ScrollVisibility.Never
        Me.PercentGrid.Name = "PercentGrid"
        Me.PercentGrid.OptionsBehavior.AllowAddRows = DevExpress.Utils.DefaultBoolean.[False]
        Me.PercentGrid.OptionsBehavior.AllowDeleteRows = DevExpress.Utils.DefaultBoolean.[False]
        Me.PercentGrid.OptionsBehavior.AllowFixedGroups = DevExpress.Utils.DefaultBoolean.[False]
        Me.PercentGrid.OptionsBehavior.Editable = False
        Me.PercentGrid.OptionsBehavior.ReadOnly = True
        Me.PercentGrid.OptionsCustomization.AllowColumnMoving = False
        Me.PercentGrid.OptionsCustomization.AllowColumnResizing = False
        Me.PercentGrid.OptionsCustomization.AllowFilter = False
        Me.PercentGrid.OptionsCustomization.AllowGroup = False
        Me.PercentGrid.OptionsCustomization.AllowQuickHideColumns = False
        Me.PercentGrid.OptionsCustomization.AllowSort = False
        Me.PercentGrid.OptionsFilter.AllowColumnMRUFilterList = False
        Me.PercentGrid.OptionsFilter.AllowFilterEditor = False
        Me.PercentGrid.OptionsFilter.AllowFilterIncrementalSearch = False
        Me.PercentGrid.OptionsFilter.AllowMRUFilterList = False
        Me.PercentGrid.OptionsFilter.AllowMultiSelectInCheckedFilterPopup = False
        Me.PercentGrid.OptionsFind.AllowFindPanel = False
        Me.PercentGrid.OptionsFind.ShowClearButton = False
        Me.PercentGrid.OptionsFind.ShowCloseButton = False
        Me.PercentGrid.OptionsFind.ShowFindButton = False
        Me.PercentGrid.OptionsMenu.EnableColumnMenu = False
        Me.PercentGrid.OptionsMenu.EnableFooterMenu = False
        Me.PercentGrid.OptionsMenu.EnableGroupPanelMenu = False
        Me.PercentGrid.OptionsMenu.ShowAddNewSummaryItem = DevExpress.Utils.DefaultBoolean.[False]
        Me.PercentGrid.OptionsMenu.ShowAutoFilterRowItem = False
        Me.PercentGrid.OptionsMenu.ShowDateTimeGroupIntervalItems = False
        Me.PercentGrid.OptionsMenu.ShowGroupSortSummaryItems = False
        Me.PercentGrid.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.PercentGrid.OptionsSelection.EnableAppearanceFocusedRow = False
        Me.PercentGrid.OptionsSelection.EnableAppearanceHideSelection = False
        Me.PercentGrid.OptionsSelection.UseIndicatorForSelection = False
        Me.PercentGrid.OptionsView.ColumnAutoWidth = False
        Me.PercentGrid.OptionsView.ShowGroupPanel = False
        Me.PercentGrid.OptionsView.ShowIndicator = False
        Me.PercentGrid.VertScrollVisibility = DevExpress.XtraGrid.Views.Base.ScrollVisibility.Never
        '
        'GridColumn1
        '
        Me.GridColumn1.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn1.AppearanceCell.Options.UseFont = True
        Me.GridColumn1.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn1.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn1.AppearanceHeader.BackColor = System.Drawing.Color.Navy
        Me.GridColumn1.AppearanceHeader.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.GridColumn1.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn1.AppearanceHeader.ForeColor = System.Drawing.Color.White
        Me.GridColumn1.AppearanceHeader.Options.UseBackColor = True
        Me.GridColumn1.AppearanceHeader.Options.UseFont = True
        Me.GridColumn1.AppearanceHeader.Options.UseForeColor = True
        Me.GridColumn1.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn1.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn1.Caption = "%"
        Me.GridColumn1.FieldName = "Percent"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 0
        Me.GridColumn1.Width = 45
        '
        'PanelControl1
        '
        Me.PanelControl1.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(83, Byte), Integer), CType(CType(149, Byte), Integer))
        Me.PanelControl1.Appearance.BorderColor = System.Drawing.Color.Black
        Me.PanelControl1.Appearance.Options.UseBackColor = True
        Me.PanelControl1.Appearance.Options.UseBorderColor = True
        Me.PanelControl1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.PanelControl1.Controls.Add(Me.LabelControl6)
        Me.PanelControl1.Controls.Add(Me.stateLabel)
        Me.PanelControl1.Controls.Add(Me.GridControl3)
        Me.PanelControl1.Controls.Add(Me.LabelControl2)
        Me.PanelControl1.Controls.Add(Me.LabelControl3)
        Me.PanelControl1.Controls.Add(Me.SecurePictureEdit)
        Me.PanelControl1.Controls.Add(Me.SecureGridControl)
        Me.PanelControl1.Controls.Add(Me.CustomPictureEdit)
        Me.PanelControl1.Controls.Add(Me.CustomGridControl)
        Me.PanelControl1.Location = New System.Drawing.Point(704, 0)
        Me.PanelControl1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.PanelControl1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.PanelControl1.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Padding = New System.Windows.Forms.Padding(3, 3, 0, 2)
        Me.PanelControl1.Size = New System.Drawing.Size(312, 570)
        Me.PanelControl1.TabIndex = 4
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LabelControl6.Appearance.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LabelControl6.Appearance.BorderColor = System.Drawing.Color.White
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl6.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.LabelControl6.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.LabelControl6.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl6.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelControl6.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl6.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.LabelControl6.Location = New System.Drawing.Point(11, 535)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(291, 22)
        Me.LabelControl6.TabIndex = 2
        Me.LabelControl6.Text = "Inflation Option is not available."
        '
        'stateLabel
        '
        Me.stateLabel.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(84, Byte), Integer), CType(CType(160, Byte), Integer))
        Me.stateLabel.Appearance.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.stateLabel.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.stateLabel.Appearance.Font = New System.Drawing.Font("Tahoma", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.stateLabel.Appearance.ForeColor = System.Drawing.Color.White
        Me.stateLabel.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.stateLabel.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.stateLabel.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.stateLabel.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.stateLabel.Location = New System.Drawing.Point(0, 0)
        Me.stateLabel.Name = "stateLabel"
        Me.stateLabel.Size = New System.Drawing.Size(312, 43)
        Me.stateLabel.TabIndex = 2
        Me.stateLabel.Text = "Washington"
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LabelControl2.Appearance.BackColor2 = System.Drawing.Color.DarkGreen
        Me.LabelControl2.Appearance.BorderColor = System.Drawing.Color.White
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.ForeColor = System.Drawing.Color.White
        Me.LabelControl2.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.LabelControl2.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl2.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelControl2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl2.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.LabelControl2.Location = New System.Drawing.Point(11, 514)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(291, 22)
        Me.LabelControl2.TabIndex = 2
        Me.LabelControl2.Text = "Minimum Age Required to be ""Partnership Qualified"""
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.LabelControl3.Appearance.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(83, Byte), Integer), CType(CType(149, Byte), Integer))
        Me.LabelControl3.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(10, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Appearance.ForeColor = System.Drawing.Color.White
        Me.LabelControl3.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.LabelControl3.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl3.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelControl3.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl3.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.LabelControl3.Location = New System.Drawing.Point(0, 42)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(312, 42)
        Me.LabelControl3.TabIndex = 2
        Me.LabelControl3.Text = "Minimum ages for ""Partnership Qualified"" Inflation Options can vary by state.  Be" & _
            "low is a summary."
        '
        'PanelControl2
        '
        Me.PanelControl2.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PanelControl2.Appearance.BorderColor = System.Drawing.Color.Black
        Me.PanelControl2.Appearance.Options.UseBackColor = True
        Me.PanelControl2.Appearance.Options.UseBorderColor = True
        Me.PanelControl2.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.PanelControl2.Controls.Add(Me.mainLabel)
        Me.PanelControl2.Controls.Add(Me.WarningImage)
        Me.PanelControl2.Controls.Add(Me.PanelControl3)
        Me.PanelControl2.Controls.Add(Me.SimpleButton2)
        Me.PanelControl2.Controls.Add(Me.SimpleButton1)
        Me.PanelControl2.Controls.Add(Me.spouseLabel)
        Me.PanelControl2.Controls.Add(Me.clientLabel)
        Me.PanelControl2.Controls.Add(Me.mainlabel2)
        Me.PanelControl2.Controls.Add(Me.SpouseGridControl)
        Me.PanelControl2.Controls.Add(Me.ClientGridControl)
        Me.PanelControl2.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl2.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.PanelControl2.LookAndFeel.UseDefaultLookAndFeel = False
        Me.PanelControl2.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Padding = New System.Windows.Forms.Padding(5)
        Me.PanelControl2.Size = New System.Drawing.Size(702, 570)
        Me.PanelControl2.TabIndex = 4
        '
        'mainLabel
        '
        Me.mainLabel.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(149, Byte), Integer), CType(CType(175, Byte), Integer), CType(CType(209, Byte), Integer))
        Me.mainLabel.Appearance.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(142, Byte), Integer))
        Me.mainLabel.Appearance.BorderColor = System.Drawing.Color.Black
        Me.mainLabel.Appearance.Font = New System.Drawing.Font("Tahoma", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mainLabel.Appearance.ForeColor = System.Drawing.Color.White
        Me.mainLabel.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.mainLabel.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.mainLabel.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.mainLabel.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.mainLabel.Location = New System.Drawing.Point(0, 0)
        Me.mainLabel.Name = "mainLabel"
        Me.mainLabel.Size = New System.Drawing.Size(702, 43)
        Me.mainLabel.TabIndex = 2
        Me.mainLabel.Text = "Inflation and Partnership Options"
        '
        'WarningImage
        '
        Me.WarningImage.EditValue = CType(resources.GetObject("WarningImage.EditValue"), Object)
        Me.WarningImage.Location = New System.Drawing.Point(345, 92)
        Me.WarningImage.Name = "WarningImage"
        Me.WarningImage.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.WarningImage.Size = New System.Drawing.Size(16, 16)
        Me.WarningImage.TabIndex = 6
        Me.WarningImage.Visible = False
        '
        'PanelControl3
        '
        Me.PanelControl3.Appearance.BackColor = System.Drawing.Color.Red
        Me.PanelControl3.Appearance.BorderColor = System.Drawing.Color.Fuchsia
        Me.PanelControl3.Appearance.Options.UseBackColor = True
        Me.PanelControl3.Appearance.Options.UseBorderColor = True
        Me.PanelControl3.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.PanelControl3.Controls.Add(Me.redlabel)
        Me.PanelControl3.Controls.Add(Me.yellowlabel)
        Me.PanelControl3.Controls.Add(Me.greenlabel)
        Me.PanelControl3.Location = New System.Drawing.Point(10, 498)
        Me.PanelControl3.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.PanelControl3.LookAndFeel.UseDefaultLookAndFeel = False
        Me.PanelControl3.MinimumSize = New System.Drawing.Size(337, 0)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(337, 70)
        Me.PanelControl3.TabIndex = 5
        '
        'redlabel
        '
        Me.redlabel.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.redlabel.Appearance.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.redlabel.Appearance.BorderColor = System.Drawing.Color.White
        Me.redlabel.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.redlabel.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.redlabel.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.redlabel.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.redlabel.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.redlabel.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.redlabel.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.redlabel.Location = New System.Drawing.Point(1, 47)
        Me.redlabel.Name = "redlabel"
        Me.redlabel.Size = New System.Drawing.Size(335, 22)
        Me.redlabel.TabIndex = 2
        Me.redlabel.Text = "Inflation Option is not available."
        '
        'yellowlabel
        '
        Me.yellowlabel.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(160, Byte), Integer))
        Me.yellowlabel.Appearance.BorderColor = System.Drawing.Color.White
        Me.yellowlabel.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.yellowlabel.Appearance.ForeColor = System.Drawing.Color.Black
        Me.yellowlabel.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.yellowlabel.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.yellowlabel.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.yellowlabel.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.yellowlabel.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.yellowlabel.Location = New System.Drawing.Point(1, 24)
        Me.yellowlabel.Name = "yellowlabel"
        Me.yellowlabel.Size = New System.Drawing.Size(335, 22)
        Me.yellowlabel.TabIndex = 2
        Me.yellowlabel.Text = "Available Inflation Option, but not ""Partnership Qualified"""
        '
        'greenlabel
        '
        Me.greenlabel.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(160, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(160, Byte), Integer))
        Me.greenlabel.Appearance.BorderColor = System.Drawing.Color.White
        Me.greenlabel.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.greenlabel.Appearance.ForeColor = System.Drawing.Color.Black
        Me.greenlabel.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.greenlabel.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.greenlabel.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.greenlabel.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.greenlabel.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.greenlabel.Location = New System.Drawing.Point(1, 1)
        Me.greenlabel.Name = "greenlabel"
        Me.greenlabel.Size = New System.Drawing.Size(335, 22)
        Me.greenlabel.TabIndex = 2
        Me.greenlabel.Text = """Partnership Qualified"" Inflation Option"
        '
        'SimpleButton2
        '
        Me.SimpleButton2.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.SimpleButton2.Location = New System.Drawing.Point(531, 516)
        Me.SimpleButton2.Name = "SimpleButton2"
        Me.SimpleButton2.Size = New System.Drawing.Size(109, 40)
        Me.SimpleButton2.TabIndex = 4
        Me.SimpleButton2.Text = "Cancel"
        '
        'SimpleButton1
        '
        Me.SimpleButton1.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.SimpleButton1.Location = New System.Drawing.Point(416, 516)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(109, 40)
        Me.SimpleButton1.TabIndex = 4
        Me.SimpleButton1.Text = "OK"
        '
        'spouseLabel
        '
        Me.spouseLabel.Appearance.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.spouseLabel.Appearance.Image = CType(resources.GetObject("spouseLabel.Appearance.Image"), System.Drawing.Image)
        Me.spouseLabel.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.spouseLabel.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.spouseLabel.ImageAlignToText = DevExpress.XtraEditors.ImageAlignToText.LeftCenter
        Me.spouseLabel.Location = New System.Drawing.Point(357, 86)
        Me.spouseLabel.Name = "spouseLabel"
        Me.spouseLabel.Size = New System.Drawing.Size(313, 32)
        Me.spouseLabel.TabIndex = 3
        Me.spouseLabel.Text = "  Age:  61"
        '
        'clientLabel
        '
        Me.clientLabel.Appearance.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.clientLabel.Appearance.Image = CType(resources.GetObject("clientLabel.Appearance.Image"), System.Drawing.Image)
        Me.clientLabel.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.clientLabel.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.clientLabel.ImageAlignToText = DevExpress.XtraEditors.ImageAlignToText.LeftCenter
        Me.clientLabel.Location = New System.Drawing.Point(10, 86)
        Me.clientLabel.Name = "clientLabel"
        Me.clientLabel.Size = New System.Drawing.Size(313, 32)
        Me.clientLabel.TabIndex = 3
        Me.clientLabel.Text = "  Age:  60"
        '
        'mainlabel2
        '
        Me.mainlabel2.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(12, Byte), Integer), CType(CType(19, Byte), Integer), CType(CType(28, Byte), Integer))
        Me.mainlabel2.Appearance.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(115, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.mainlabel2.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.mainlabel2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mainlabel2.Appearance.ForeColor = System.Drawing.Color.White
        Me.mainlabel2.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.mainlabel2.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.mainlabel2.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.mainlabel2.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.mainlabel2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.mainlabel2.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.mainlabel2.Location = New System.Drawing.Point(0, 42)
        Me.mainlabel2.Name = "mainlabel2"
        Me.mainlabel2.Size = New System.Drawing.Size(702, 42)
        Me.mainlabel2.TabIndex = 2
        Me.mainlabel2.Text = "The client's premium is highlighted in the table below.   To select a new Inflatio" & _
            "n Option, click on its premium."
        '
        'SpouseGridControl
        '
        Me.SpouseGridControl.DataMember = "Premium"
        Me.SpouseGridControl.DataSource = Me.sPremium
        Me.SpouseGridControl.Location = New System.Drawing.Point(357, 123)
        Me.SpouseGridControl.LookAndFeel.SkinName = "Secure"
        Me.SpouseGridControl.MainView = Me.SpouseGrid
        Me.SpouseGridControl.Margin = New System.Windows.Forms.Padding(0)
        Me.SpouseGridControl.Name = "SpouseGridControl"
        Me.SpouseGridControl.Size = New System.Drawing.Size(337, 378)
        Me.SpouseGridControl.TabIndex = 0
        Me.SpouseGridControl.Tag = "1"
        Me.SpouseGridControl.ToolTipController = Me.ToolTipController2
        Me.SpouseGridControl.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.SpouseGrid})
        '
        'sPremium
        '
        Me.sPremium.DataSetName = "InflationDataSet"
        Me.sPremium.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'SpouseGrid
        '
        Me.SpouseGrid.Appearance.FocusedCell.BorderColor = System.Drawing.Color.Blue
        Me.SpouseGrid.Appearance.FocusedCell.Options.UseBorderColor = True
        Me.SpouseGrid.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colsPremiumPercent, Me.colsPremiumLT, Me.colsPremium20, Me.colsPremium15, Me.colsPremium10})
        Me.SpouseGrid.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.None
        Me.SpouseGrid.GridControl = Me.SpouseGridControl
        Me.SpouseGrid.HorzScrollVisibility = DevExpress.XtraGrid.Views.Base.ScrollVisibility.Never
        Me.SpouseGrid.Name = "SpouseGrid"
        Me.SpouseGrid.OptionsBehavior.AllowAddRows = DevExpress.Utils.DefaultBoolean.[False]
        Me.SpouseGrid.OptionsBehavior.AllowDeleteRows = DevExpress.Utils.DefaultBoolean.[False]
        Me.SpouseGrid.OptionsBehavior.AllowFixedGroups = DevExpress.Utils.DefaultBoolean.[False]
        Me.SpouseGrid.OptionsBehavior.Editable = False
        Me.SpouseGrid.OptionsBehavior.ReadOnly = True
        Me.SpouseGrid.OptionsCustomization.AllowColumnMoving = False
        Me.SpouseGrid.OptionsCustomization.AllowColumnResizing = False
        Me.SpouseGrid.OptionsCustomization.AllowFilter = False
        Me.SpouseGrid.OptionsCustomization.AllowGroup = False
        Me.SpouseGrid.OptionsCustomization.AllowQuickHideColumns = False
        Me.SpouseGrid.OptionsCustomization.AllowSort = False
        Me.SpouseGrid.OptionsFilter.AllowColumnMRUFilterList = False
        Me.SpouseGrid.OptionsFilter.AllowFilterEditor = False
        Me.SpouseGrid.OptionsFilter.AllowFilterIncrementalSearch = False
        Me.SpouseGrid.OptionsFilter.AllowMRUFilterList = False
        Me.SpouseGrid.OptionsFilter.AllowMultiSelectInCheckedFilterPopup = False
        Me.SpouseGrid.OptionsFind.AllowFindPanel = False
        Me.SpouseGrid.OptionsFind.ShowClearButton = False
        Me.SpouseGrid.OptionsFind.ShowCloseButton = False
        Me.SpouseGrid.OptionsFind.ShowFindButton = False
        Me.SpouseGrid.OptionsMenu.EnableColumnMenu = False
        Me.SpouseGrid.OptionsMenu.EnableFooterMenu = False
        Me.SpouseGrid.OptionsMenu.EnableGroupPanelMenu = False
        Me.SpouseGrid.OptionsMenu.ShowAddNewSummaryItem = DevExpress.Utils.DefaultBoolean.[False]
        Me.SpouseGrid.OptionsMenu.ShowAutoFilterRowItem = False
        Me.SpouseGrid.OptionsMenu.ShowDateTimeGroupIntervalItems = False
        Me.SpouseGrid.OptionsMenu.ShowGroupSortSummaryItems = False
        Me.SpouseGrid.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.SpouseGrid.OptionsSelection.EnableAppearanceFocusedRow = False
        Me.SpouseGrid.OptionsSelection.EnableAppearanceHideSelection = False
        Me.SpouseGrid.OptionsSelection.UseIndicatorForSelection = False
        Me.SpouseGrid.OptionsView.ColumnAutoWidth = False
        Me.SpouseGrid.OptionsView.ShowGroupPanel = False
        Me.SpouseGrid.OptionsView.ShowIndicator = False
        Me.SpouseGrid.Tag = "1"
        Me.SpouseGrid.VertScrollVisibility = DevExpress.XtraGrid.Views.Base.ScrollVisibility.Never
        '
        'colsPremiumPercent
        '
        Me.colsPremiumPercent.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colsPremiumPercent.AppearanceCell.Options.UseFont = True
        Me.colsPremiumPercent.AppearanceCell.Options.UseTextOptions = True
        Me.colsPremiumPercent.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colsPremiumPercent.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colsPremiumPercent.AppearanceHeader.Options.UseFont = True
        Me.colsPremiumPercent.AppearanceHeader.Options.UseTextOptions = True
        Me.colsPremiumPercent.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colsPremiumPercent.Caption = "%"
        Me.colsPremiumPercent.FieldName = "Percent"
        Me.colsPremiumPercent.Name = "colsPremiumPercent"
        Me.colsPremiumPercent.Visible = True
        Me.colsPremiumPercent.VisibleIndex = 0
        Me.colsPremiumPercent.Width = 45
        '
        'colsPremiumLT
        '
        Me.colsPremiumLT.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colsPremiumLT.AppearanceCell.Options.UseFont = True
        Me.colsPremiumLT.AppearanceCell.Options.UseTextOptions = True
        Me.colsPremiumLT.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colsPremiumLT.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colsPremiumLT.AppearanceHeader.Options.UseFont = True
        Me.colsPremiumLT.AppearanceHeader.Options.UseTextOptions = True
        Me.colsPremiumLT.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colsPremiumLT.Caption = "Lifetime"
        Me.colsPremiumLT.FieldName = "TermLT"
        Me.colsPremiumLT.Name = "colsPremiumLT"
        Me.colsPremiumLT.Visible = True
        Me.colsPremiumLT.VisibleIndex = 1
        Me.colsPremiumLT.Width = 72
        '
        'colsPremium20
        '
        Me.colsPremium20.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colsPremium20.AppearanceCell.Options.UseFont = True
        Me.colsPremium20.AppearanceCell.Options.UseTextOptions = True
        Me.colsPremium20.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colsPremium20.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colsPremium20.AppearanceHeader.Options.UseFont = True
        Me.colsPremium20.AppearanceHeader.Options.UseTextOptions = True
        Me.colsPremium20.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colsPremium20.Caption = "20 Years"
        Me.colsPremium20.FieldName = "Term20"
        Me.colsPremium20.Name = "colsPremium20"
        Me.colsPremium20.Visible = True
        Me.colsPremium20.VisibleIndex = 2
        Me.colsPremium20.Width = 72
        '
        'colsPremium15
        '
        Me.colsPremium15.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colsPremium15.AppearanceCell.Options.UseFont = True
        Me.colsPremium15.AppearanceCell.Options.UseTextOptions = True
        Me.colsPremium15.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colsPremium15.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colsPremium15.AppearanceHeader.Options.UseFont = True
        Me.colsPremium15.AppearanceHeader.Options.UseTextOptions = True
        Me.colsPremium15.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colsPremium15.Caption = "15 Years"
        Me.colsPremium15.FieldName = "Term15"
        Me.colsPremium15.Name = "colsPremium15"
        Me.colsPremium15.Visible = True
        Me.colsPremium15.VisibleIndex = 3
        Me.colsPremium15.Width = 72
        '
        'colsPremium10
        '
        Me.colsPremium10.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colsPremium10.AppearanceCell.Options.UseFont = True
        Me.colsPremium10.AppearanceCell.Options.UseTextOptions = True
        Me.colsPremium10.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colsPremium10.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colsPremium10.AppearanceHeader.Options.UseFont = True
        Me.colsPremium10.AppearanceHeader.Options.UseTextOptions = True
        Me.colsPremium10.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colsPremium10.Caption = "10 Years"
        Me.colsPremium10.FieldName = "Term10"
        Me.colsPremium10.Name = "colsPremium10"
        Me.colsPremium10.Visible = True
        Me.colsPremium10.VisibleIndex = 4
        Me.colsPremium10.Width = 72
        '
        'ToolTipController2
        '
        Me.ToolTipController2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolTipController2.Appearance.Options.UseFont = True
        Me.ToolTipController2.AppearanceTitle.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolTipController2.AppearanceTitle.Options.UseFont = True
        Me.ToolTipController2.ImageIndex = 0
        Me.ToolTipController2.ImageList = Me.ImageCollection2
        Me.ToolTipController2.Rounded = True
        '
        'ImageCollection2
        '
        Me.ImageCollection2.ImageStream = CType(resources.GetObject("ImageCollection2.ImageStream"), DevExpress.Utils.ImageCollectionStreamer)
        Me.ImageCollection2.Images.SetKeyName(0, "warning.png")
        '
        'ClientGridControl
        '
        Me.ClientGridControl.DataMember = "Premium"
        Me.ClientGridControl.DataSource = Me.cPremium
        Me.ClientGridControl.Location = New System.Drawing.Point(10, 123)
        Me.ClientGridControl.LookAndFeel.SkinName = "Custom"
        Me.ClientGridControl.MainView = Me.ClientGrid
        Me.ClientGridControl.Margin = New System.Windows.Forms.Padding(0)
        Me.ClientGridControl.Name = "ClientGridControl"
        Me.ClientGridControl.Size = New System.Drawing.Size(337, 378)
        Me.ClientGridControl.TabIndex = 0
        Me.ClientGridControl.Tag = "0"
        Me.ClientGridControl.ToolTipController = Me.ToolTipController2
        Me.ClientGridControl.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.ClientGrid})
        '
        'cPremium
        '
        Me.cPremium.DataSetName = "InflationDataSet"
        Me.cPremium.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ClientGrid
        '
        Me.ClientGrid.Appearance.FocusedCell.BorderColor = System.Drawing.Color.Blue
        Me.ClientGrid.Appearance.FocusedCell.Options.UseBorderColor = True
        Me.ClientGrid.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colcPremiumPercent, Me.colcPremiumLT, Me.colcPremium20, Me.colcPremium15, Me.colcPremium10})
        Me.ClientGrid.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.None
        Me.ClientGrid.GridControl = Me.ClientGridControl
        Me.ClientGrid.HorzScrollVisibility = DevExpress.XtraGrid.Views.Base.ScrollVisibility.Never
        Me.ClientGrid.Name = "ClientGrid"
        Me.ClientGrid.OptionsBehavior.AllowAddRows = DevExpress.Utils.DefaultBoolean.[False]
        Me.ClientGrid.OptionsBehavior.AllowDeleteRows = DevExpress.Utils.DefaultBoolean.[False]
        Me.ClientGrid.OptionsBehavior.AllowFixedGroups = DevExpress.Utils.DefaultBoolean.[False]
        Me.ClientGrid.OptionsBehavior.Editable = False
        Me.ClientGrid.OptionsBehavior.ReadOnly = True
        Me.ClientGrid.OptionsCustomization.AllowColumnMoving = False
        Me.ClientGrid.OptionsCustomization.AllowColumnResizing = False
        Me.ClientGrid.OptionsCustomization.AllowFilter = False
        Me.ClientGrid.OptionsCustomization.AllowGroup = False
        Me.ClientGrid.OptionsCustomization.AllowQuickHideColumns = False
        Me.ClientGrid.OptionsCustomization.AllowSort = False
        Me.ClientGrid.OptionsFilter.AllowColumnMRUFilterList = False
        Me.ClientGrid.OptionsFilter.AllowFilterEditor = False
        Me.ClientGrid.OptionsFilter.AllowFilterIncrementalSearch = False
        Me.ClientGrid.OptionsFilter.AllowMRUFilterList = False
        Me.ClientGrid.OptionsFilter.AllowMultiSelectInCheckedFilterPopup = False
        Me.ClientGrid.OptionsFind.AllowFindPanel = False
        Me.ClientGrid.OptionsFind.ShowClearButton = False
        Me.ClientGrid.OptionsFind.ShowCloseButton = False
        Me.ClientGrid.OptionsFind.ShowFindButton = False
        Me.ClientGrid.OptionsMenu.EnableColumnMenu = False
        Me.ClientGrid.OptionsMenu.EnableFooterMenu = False
        Me.ClientGrid.OptionsMenu.EnableGroupPanelMenu = False
        Me.ClientGrid.OptionsMenu.ShowAddNewSummaryItem = DevExpress.Utils.DefaultBoolean.[False]
        Me.ClientGrid.OptionsMenu.ShowAutoFilterRowItem = False
        Me.ClientGrid.OptionsMenu.ShowDateTimeGroupIntervalItems = False
        Me.ClientGrid.OptionsMenu.ShowGroupSortSummaryItems = False
        Me.ClientGrid.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.ClientGrid.OptionsSelection.EnableAppearanceFocusedRow = False
        Me.ClientGrid.OptionsSelection.EnableAppearanceHideSelection = False
        Me.ClientGrid.OptionsSelection.UseIndicatorForSelection = False
        Me.ClientGrid.OptionsView.ColumnAutoWidth = False
        Me.ClientGrid.OptionsView.ShowGroupPanel = False
        Me.ClientGrid.OptionsView.ShowIndicator = False
        Me.ClientGrid.Tag = "0"
        Me.ClientGrid.VertScrollVisibility = DevExpress.XtraGrid.Views.Base.ScrollVisibility.Never
        '
        'colcPremiumPercent
        '
        Me.colcPremiumPercent.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colcPremiumPercent.AppearanceCell.Options.UseFont = True
        Me.colcPremiumPercent.AppearanceCell.Options.UseTextOptions = True
        Me.colcPremiumPercent.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colcPremiumPercent.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colcPremiumPercent.AppearanceHeader.Options.UseFont = True
        Me.colcPremiumPercent.AppearanceHeader.Options.UseTextOptions = True
        Me.colcPremiumPercent.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colcPremiumPercent.Caption = "%"
        Me.colcPremiumPercent.FieldName = "Percent"
        Me.colcPremiumPercent.Name = "colcPremiumPercent"
        Me.colcPremiumPercent.Visible = True
        Me.colcPremiumPercent.VisibleIndex = 0
        Me.colcPremiumPercent.Width = 45
        '
        'colcPremiumLT
        '
        Me.colcPremiumLT.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colcPremiumLT.AppearanceCell.Options.UseFont = True
        Me.colcPremiumLT.AppearanceCell.Options.UseTextOptions = True
        Me.colcPremiumLT.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colcPremiumLT.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colcPremiumLT.AppearanceHeader.Options.UseFont = True
        Me.colcPremiumLT.AppearanceHeader.Options.UseTextOptions = True
        Me.colcPremiumLT.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colcPremiumLT.Caption = "Lifetime"
        Me.colcPremiumLT.FieldName = "TermLT"
        Me.colcPremiumLT.Name = "colcPremiumLT"
        Me.colcPremiumLT.Visible = True
        Me.colcPremiumLT.VisibleIndex = 1
        Me.colcPremiumLT.Width = 72
        '
        'colcPremium20
        '
        Me.colcPremium20.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colcPremium20.AppearanceCell.Options.UseFont = True
        Me.colcPremium20.AppearanceCell.Options.UseTextOptions = True
        Me.colcPremium20.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colcPremium20.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colcPremium20.AppearanceHeader.Options.UseFont = True
        Me.colcPremium20.AppearanceHeader.Options.UseTextOptions = True
        Me.colcPremium20.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colcPremium20.Caption = "20 Years"
        Me.colcPremium20.FieldName = "Term20"
        Me.colcPremium20.Name = "colcPremium20"
        Me.colcPremium20.Visible = True
        Me.colcPremium20.VisibleIndex = 2
        Me.colcPremium20.Width = 72
        '
        'colcPremium15
        '
        Me.colcPremium15.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colcPremium15.AppearanceCell.Options.UseFont = True
        Me.colcPremium15.AppearanceCell.Options.UseTextOptions = True
        Me.colcPremium15.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colcPremium15.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colcPremium15.AppearanceHeader.Options.UseFont = True
        Me.colcPremium15.AppearanceHeader.Options.UseTextOptions = True
        Me.colcPremium15.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colcPremium15.Caption = "15 Years"
        Me.colcPremium15.FieldName = "Term15"
        Me.colcPremium15.Name = "colcPremium15"
        Me.colcPremium15.Visible = True
        Me.colcPremium15.VisibleIndex = 3
        Me.colcPremium15.Width = 72
        '
        'colcPremium10
        '
        Me.colcPremium10.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colcPremium10.AppearanceCell.Options.UseFont = True
        Me.colcPremium10.AppearanceCell.Options.UseTextOptions = True
        Me.colcPremium10.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colcPremium10.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colcPremium10.AppearanceHeader.Options.UseFont = True
        Me.colcPremium10.AppearanceHeader.Options.UseTextOptions = True
        Me.colcPremium10.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colcPremium10.Caption = "10 Years"
        Me.colcPremium10.FieldName = "Term10"
        Me.colcPremium10.Name = "colcPremium10"
        Me.colcPremium10.Visible = True
        Me.colcPremium10.VisibleIndex = 4
        Me.colcPremium10.Width = 72
        '
        'Quote_Inflation_Picker
        '
        Me.AcceptButton = Me.SimpleButton1
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.CancelButton = Me.SimpleButton2
        Me.ClientSize = New System.Drawing.Size(1016, 570)
        Me.Controls.Add(Me.PanelControl2)
        Me.Controls.Add(Me.PanelControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Quote_Inflation_Picker"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Quote_Inflation_Picker"
        CType(Me.CustomGridControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.customsummary, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CustomGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CustomPictureEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SecurePictureEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SecureGridControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.securesummary, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SecureGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.percentsummary, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PercentGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        CType(Me.WarningImage.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        CType(Me.SpouseGridControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sPremium, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SpouseGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ImageCollection2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ClientGridControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cPremium, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ClientGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
