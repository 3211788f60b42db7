Partial Class MmbPicker
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MmbPicker))
        Me.Mlb50000CheckButton = New DevExpress.XtraEditors.CheckButton()
        Me.Mlb25000CheckButton = New DevExpress.XtraEditors.CheckButton()
        Me.Mlb500CheckButton = New DevExpress.XtraEditors.CheckButton()
        Me.Mlb10000CheckButton = New DevExpress.XtraEditors.CheckButton()
        Me.Mlb5000CheckButton = New DevExpress.XtraEditors.CheckButton()
        Me.Mlb1000CheckButton = New DevExpress.XtraEditors.CheckButton()
        Me.Mlb2500CheckButton = New DevExpress.XtraEditors.CheckButton()
        Me.Mmb500CheckButton = New DevExpress.XtraEditors.CheckButton()
        Me.Mmb5CheckButton = New DevExpress.XtraEditors.CheckButton()
        Me.Mmb1CheckButton = New DevExpress.XtraEditors.CheckButton()
        Me.Mmb25CheckButton = New DevExpress.XtraEditors.CheckButton()
        Me.Mmb250CheckButton = New DevExpress.XtraEditors.CheckButton()
        Me.Mmb10CheckButton = New DevExpress.XtraEditors.CheckButton()
        Me.Mmb50CheckButton = New DevExpress.XtraEditors.CheckButton()
        Me.Mmb100CheckButton = New DevExpress.XtraEditors.CheckButton()
        Me.Years2CheckButton = New DevExpress.XtraEditors.CheckButton()
        Me.Years3CheckButton = New DevExpress.XtraEditors.CheckButton()
        Me.Years4CheckButton = New DevExpress.XtraEditors.CheckButton()
        Me.Years5CheckButton = New DevExpress.XtraEditors.CheckButton()
        Me.Years7CheckButton = New DevExpress.XtraEditors.CheckButton()
        Me.Years6CheckButton = New DevExpress.XtraEditors.CheckButton()
        Me.YearsAllCheckButton = New DevExpress.XtraEditors.CheckButton()
        Me.Years8CheckButton = New DevExpress.XtraEditors.CheckButton()
        Me.GridControl2 = New DevExpress.XtraGrid.GridControl()
        Me.MmbPickerDataSet = New ZalneTra.MmbPickerDataSet()
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.clientCol = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.mmbCol = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.mlbCol = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.premiumCol = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ToolTipController2 = New DevExpress.Utils.ToolTipController(Me.components)
        Me.ImageCollection2 = New DevExpress.Utils.ImageCollection(Me.components)
        Me.totalImage = New DevExpress.XtraEditors.PictureEdit()
        Me.totalImage24 = New DevExpress.XtraEditors.PictureEdit()
        Me.spouseImage24 = New DevExpress.XtraEditors.PictureEdit()
        Me.spouseImage = New DevExpress.XtraEditors.PictureEdit()
        Me.clientImage24 = New DevExpress.XtraEditors.PictureEdit()
        Me.clientImage = New DevExpress.XtraEditors.PictureEdit()
        Me.WarningImage = New DevExpress.XtraEditors.PictureEdit()
        Me.SimpleButton2 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.MmbPickerDataSetBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.mmbColumn = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.mlbColumn = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.yearsColumn = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.cPremiumColumn = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.sPremiumColumn = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ImageCollection1 = New DevExpress.Utils.ImageCollection(Me.components)
        Me.ToolTipController1 = New DevExpress.Utils.ToolTipController(Me.components)
        Me.YearsPanelControl = New DevExpress.XtraEditors.GroupControl()
        Me.MmbPanelControl = New DevExpress.XtraEditors.GroupControl()
        Me.MlbPanelControl = New DevExpress.XtraEditors.GroupControl()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MmbPickerDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ImageCollection2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.totalImage.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.totalImage24.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.spouseImage24.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.spouseImage.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.clientImage24.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.clientImage.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WarningImage.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MmbPickerDataSetBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ImageCollection1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.YearsPanelControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.YearsPanelControl.SuspendLayout()
        CType(Me.MmbPanelControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MmbPanelControl.SuspendLayout()
        CType(Me.MlbPanelControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MlbPanelControl.SuspendLayout()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Mlb50000CheckButton
        '
        Me.Mlb50000CheckButton.AllowFocus = False
        Me.Mlb50000CheckButton.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Mlb50000CheckButton.Appearance.Options.UseFont = True
        Me.Mlb50000CheckButton.Checked = True
        Me.Mlb50000CheckButton.GroupIndex = 3
        Me.Mlb50000CheckButton.Location = New System.Drawing.Point(7, 29)
        Me.Mlb50000CheckButton.Margin = New System.Windows.Forms.Padding(5)
        Me.Mlb50000CheckButton.Name = "Mlb50000CheckButton"
        Me.Mlb50000CheckButton.Size = New System.Drawing.Size(40, 25)
        Me.Mlb50000CheckButton.TabIndex = 247
        Me.Mlb50000CheckButton.Tag = "50000"
        Me.Mlb50000CheckButton.Text = "$50K"
        '
        'Mlb25000CheckButton
        '
        Me.Mlb25000CheckButton.AllowFocus = False
        Me.Mlb25000CheckButton.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Mlb25000CheckButton.Appearance.Options.UseFont = True
        Me.Mlb25000CheckButton.GroupIndex = 3
        Me.Mlb25000CheckButton.Location = New System.Drawing.Point(57, 29)
        Me.Mlb25000CheckButton.Margin = New System.Windows.Forms.Padding(5)
        Me.Mlb25000CheckButton.Name = "Mlb25000CheckButton"
        Me.Mlb25000CheckButton.Size = New System.Drawing.Size(40, 25)
        Me.Mlb25000CheckButton.TabIndex = 246
        Me.Mlb25000CheckButton.TabStop = False
        Me.Mlb25000CheckButton.Tag = "25000"
        Me.Mlb25000CheckButton.Text = "$25K"
        '
        'Mlb500CheckButton
        '
        Me.Mlb500CheckButton.AllowFocus = False
        Me.Mlb500CheckButton.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Mlb500CheckButton.Appearance.Options.UseFont = True
        Me.Mlb500CheckButton.GroupIndex = 3
        Me.Mlb500CheckButton.Location = New System.Drawing.Point(307, 29)
        Me.Mlb500CheckButton.Margin = New System.Windows.Forms.Padding(5)
        Me.Mlb500CheckButton.Name = "Mlb500CheckButton"
        Me.Mlb500CheckButton.Size = New System.Drawing.Size(40, 25)
        Me.Mlb500CheckButton.TabIndex = 244
        Me.Mlb500CheckButton.TabStop = False
        Me.Mlb500CheckButton.Tag = "500"
        Me.Mlb500CheckButton.Text = "$500"
        '
        'Mlb10000CheckButton
        '
        Me.Mlb10000CheckButton.AllowFocus = False
        Me.Mlb10000CheckButton.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Mlb10000CheckButton.Appearance.Options.UseFont = True
        Me.Mlb10000CheckButton.GroupIndex = 3
        Me.Mlb10000CheckButton.Location = New System.Drawing.Point(107, 29)
        Me.Mlb10000CheckButton.Margin = New System.Windows.Forms.Padding(5)
        Me.Mlb10000CheckButton.Name = "Mlb10000CheckButton"
        Me.Mlb10000CheckButton.Size = New System.Drawing.Size(40, 25)
        Me.Mlb10000CheckButton.TabIndex = 249
        Me.Mlb10000CheckButton.TabStop = False
        Me.Mlb10000CheckButton.Tag = "10000"
        Me.Mlb10000CheckButton.Text = "$10K"
        '
        'Mlb5000CheckButton
        '
        Me.Mlb5000CheckButton.AllowFocus = False
        Me.Mlb5000CheckButton.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Mlb5000CheckButton.Appearance.Options.UseFont = True
        Me.Mlb5000CheckButton.GroupIndex = 3
        Me.Mlb5000CheckButton.Location = New System.Drawing.Point(157, 29)
        Me.Mlb5000CheckButton.Margin = New System.Windows.Forms.Padding(5)
        Me.Mlb5000CheckButton.Name = "Mlb5000CheckButton"
        Me.Mlb5000CheckButton.Size = New System.Drawing.Size(40, 25)
        Me.Mlb5000CheckButton.TabIndex = 248
        Me.Mlb5000CheckButton.TabStop = False
        Me.Mlb5000CheckButton.Tag = "5000"
        Me.Mlb5000CheckButton.Text = "$5K"
        '
        'Mlb1000CheckButton
        '
        Me.Mlb1000CheckButton.AllowFocus = False
        Me.Mlb1000CheckButton.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Mlb1000CheckButton.Appearance.Options.UseFont = True
        Me.Mlb1000CheckButton.GroupIndex = 3
        Me.Mlb1000CheckButton.Location = New System.Drawing.Point(257, 29)
        Me.Mlb1000CheckButton.Margin = New System.Windows.Forms.Padding(5)
        Me.Mlb1000CheckButton.Name = "Mlb1000CheckButton"
        Me.Mlb1000CheckButton.Size = New System.Drawing.Size(40, 25)
        Me.Mlb1000CheckButton.TabIndex = 245
        Me.Mlb1000CheckButton.TabStop = False
        Me.Mlb1000CheckButton.Tag = "1000"
        Me.Mlb1000CheckButton.Text = "$1K"
        '
        'Mlb2500CheckButton
        '
        Me.Mlb2500CheckButton.AllowFocus = False
        Me.Mlb2500CheckButton.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Mlb2500CheckButton.Appearance.Options.UseFont = True
        Me.Mlb2500CheckButton.GroupIndex = 3
        Me.Mlb2500CheckButton.Location = New System.Drawing.Point(207, 29)
        Me.Mlb2500CheckButton.Margin = New System.Windows.Forms.Padding(5)
        Me.Mlb2500CheckButton.Name = "Mlb2500CheckButton"
        Me.Mlb2500CheckButton.Size = New System.Drawing.Size(40, 25)
        Me.Mlb2500CheckButton.TabIndex = 242
        Me.Mlb2500CheckButton.TabStop = False
        Me.Mlb2500CheckButton.Tag = "2500"
        Me.Mlb2500CheckButton.Text = "$2.5K"
        '
        'Mmb500CheckButton
        '
        Me.Mmb500CheckButton.AllowFocus = False
        Me.Mmb500CheckButton.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Mmb500CheckButton.Appearance.Options.UseFont = True
        Me.Mmb500CheckButton.Checked = True
        Me.Mmb500CheckButton.GroupIndex = 1
        Me.Mmb500CheckButton.Location = New System.Drawing.Point(7, 29)
        Me.Mmb500CheckButton.Margin = New System.Windows.Forms.Padding(5)
        Me.Mmb500CheckButton.Name = "Mmb500CheckButton"
        Me.Mmb500CheckButton.Size = New System.Drawing.Size(40, 25)
        Me.Mmb500CheckButton.TabIndex = 247
        Me.Mmb500CheckButton.Tag = "500"
        Me.Mmb500CheckButton.Text = "$500"
        '
        'Mmb5CheckButton
        '
        Me.Mmb5CheckButton.AllowFocus = False
        Me.Mmb5CheckButton.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Mmb5CheckButton.Appearance.Options.UseFont = True
        Me.Mmb5CheckButton.GroupIndex = 1
        Me.Mmb5CheckButton.Location = New System.Drawing.Point(307, 29)
        Me.Mmb5CheckButton.Margin = New System.Windows.Forms.Padding(5)
        Me.Mmb5CheckButton.Name = "Mmb5CheckButton"
        Me.Mmb5CheckButton.Size = New System.Drawing.Size(40, 25)
        Me.Mmb5CheckButton.TabIndex = 244
        Me.Mmb5CheckButton.TabStop = False
        Me.Mmb5CheckButton.Tag = "5"
        Me.Mmb5CheckButton.Text = "$5"
        '
        'Mmb1CheckButton
        '
        Me.Mmb1CheckButton.AllowFocus = False
        Me.Mmb1CheckButton.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Mmb1CheckButton.Appearance.Options.UseFont = True
        Me.Mmb1CheckButton.GroupIndex = 1
        Me.Mmb1CheckButton.Location = New System.Drawing.Point(357, 29)
        Me.Mmb1CheckButton.Margin = New System.Windows.Forms.Padding(5)
        Me.Mmb1CheckButton.Name = "Mmb1CheckButton"
        Me.Mmb1CheckButton.Size = New System.Drawing.Size(40, 25)
        Me.Mmb1CheckButton.TabIndex = 243
        Me.Mmb1CheckButton.TabStop = False
        Me.Mmb1CheckButton.Tag = "1"
        Me.Mmb1CheckButton.Text = "$1"
        '
        'Mmb25CheckButton
        '
        Me.Mmb25CheckButton.AllowFocus = False
        Me.Mmb25CheckButton.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Mmb25CheckButton.Appearance.Options.UseFont = True
        Me.Mmb25CheckButton.GroupIndex = 1
        Me.Mmb25CheckButton.Location = New System.Drawing.Point(207, 29)
        Me.Mmb25CheckButton.Margin = New System.Windows.Forms.Padding(5)
        Me.Mmb25CheckButton.Name = "Mmb25CheckButton"
        Me.Mmb25CheckButton.Size = New System.Drawing.Size(40, 25)
        Me.Mmb25CheckButton.TabIndex = 242
        Me.Mmb25CheckButton.TabStop = False
        Me.Mmb25CheckButton.Tag = "25"
        Me.Mmb25CheckButton.Text = "$25"
        '
        'Mmb250CheckButton
        '
        Me.Mmb250CheckButton.AllowFocus = False
        Me.Mmb250CheckButton.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Mmb250CheckButton.Appearance.Options.UseFont = True
        Me.Mmb250CheckButton.GroupIndex = 1
        Me.Mmb250CheckButton.Location = New System.Drawing.Point(57, 29)
        Me.Mmb250CheckButton.Margin = New System.Windows.Forms.Padding(5)
        Me.Mmb250CheckButton.Name = "Mmb250CheckButton"
        Me.Mmb250CheckButton.Size = New System.Drawing.Size(40, 25)
        Me.Mmb250CheckButton.TabIndex = 246
        Me.Mmb250CheckButton.TabStop = False
        Me.Mmb250CheckButton.Tag = "250"
        Me.Mmb250CheckButton.Text = "$250"
        '
        'Mmb10CheckButton
        '
        Me.Mmb10CheckButton.AllowFocus = False
        Me.Mmb10CheckButton.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Mmb10CheckButton.Appearance.Options.UseFont = True
        Me.Mmb10CheckButton.GroupIndex = 1
        Me.Mmb10CheckButton.Location = New System.Drawing.Point(257, 29)
        Me.Mmb10CheckButton.Margin = New System.Windows.Forms.Padding(5)
        Me.Mmb10CheckButton.Name = "Mmb10CheckButton"
        Me.Mmb10CheckButton.Size = New System.Drawing.Size(40, 25)
        Me.Mmb10CheckButton.TabIndex = 245
        Me.Mmb10CheckButton.TabStop = False
        Me.Mmb10CheckButton.Tag = "10"
        Me.Mmb10CheckButton.Text = "$10"
        '
        'Mmb50CheckButton
        '
        Me.Mmb50CheckButton.AllowFocus = False
        Me.Mmb50CheckButton.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Mmb50CheckButton.Appearance.Options.UseFont = True
        Me.Mmb50CheckButton.GroupIndex = 1
        Me.Mmb50CheckButton.Location = New System.Drawing.Point(157, 29)
        Me.Mmb50CheckButton.Margin = New System.Windows.Forms.Padding(5)
        Me.Mmb50CheckButton.Name = "Mmb50CheckButton"
        Me.Mmb50CheckButton.Size = New System.Drawing.Size(40, 25)
        Me.Mmb50CheckButton.TabIndex = 248
        Me.Mmb50CheckButton.TabStop = False
        Me.Mmb50CheckButton.Tag = "50"
        Me.Mmb50CheckButton.Text = "$50"
        '
        'Mmb100CheckButton
        '
        Me.Mmb100CheckButton.AllowFocus = False
        Me.Mmb100CheckButton.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Mmb100CheckButton.Appearance.Options.UseFont = True
        Me.Mmb100CheckButton.GroupIndex = 1
        Me.Mmb100CheckButton.Location = New System.Drawing.Point(107, 29)
        Me.Mmb100CheckButton.Margin = New System.Windows.Forms.Padding(5)
        Me.Mmb100CheckButton.Name = "Mmb100CheckButton"
        Me.Mmb100CheckButton.Size = New System.Drawing.Size(40, 25)
        Me.Mmb100CheckButton.TabIndex = 249
        Me.Mmb100CheckButton.TabStop = False
        Me.Mmb100CheckButton.Tag = "100"
        Me.Mmb100CheckButton.Text = "$100"
        '
        'Years2CheckButton
        '
        Me.Years2CheckButton.AllowFocus = False
        Me.Years2CheckButton.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Years2CheckButton.Appearance.Options.UseFont = True
        Me.Years2CheckButton.Checked = True
        Me.Years2CheckButton.GroupIndex = 2
        Me.Years2CheckButton.Location = New System.Drawing.Point(7, 29)
        Me.Years2CheckButton.Margin = New System.Windows.Forms.Padding(5)
        Me.Years2CheckButton.Name = "Years2CheckButton"
        Me.Years2CheckButton.Size = New System.Drawing.Size(40, 25)
        Me.Years2CheckButton.TabIndex = 247
        Me.Years2CheckButton.Tag = "2"
        Me.Years2CheckButton.Text = "2"
        '
        'Years3CheckButton
        '
        Me.Years3CheckButton.AllowFocus = False
        Me.Years3CheckButton.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Years3CheckButton.Appearance.Options.UseFont = True
        Me.Years3CheckButton.GroupIndex = 2
        Me.Years3CheckButton.Location = New System.Drawing.Point(57, 29)
        Me.Years3CheckButton.Margin = New System.Windows.Forms.Padding(5)
        Me.Years3CheckButton.Name = "Years3CheckButton"
        Me.Years3CheckButton.Size = New System.Drawing.Size(40, 25)
        Me.Years3CheckButton.TabIndex = 246
        Me.Years3CheckButton.TabStop = False
        Me.Years3CheckButton.Tag = "3"
        Me.Years3CheckButton.Text = "3"
        '
        'Years4CheckButton
        '
        Me.Years4CheckButton.AllowFocus = False
        Me.Years4CheckButton.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Years4CheckButton.Appearance.Options.UseFont = True
        Me.Years4CheckButton.GroupIndex = 2
        Me.Years4CheckButton.Location = New System.Drawing.Point(107, 29)
        Me.Years4CheckButton.Margin = New System.Windows.Forms.Padding(5)
        Me.Years4CheckButton.Name = "Years4CheckButton"
        Me.Years4CheckButton.Size = New System.Drawing.Size(40, 25)
        Me.Years4CheckButton.TabIndex = 249
        Me.Years4CheckButton.TabStop = False
        Me.Years4CheckButton.Tag = "4"
        Me.Years4CheckButton.Text = "4"
        '
        'Years5CheckButton
        '
        Me.Years5CheckButton.AllowFocus = False
        Me.Years5CheckButton.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Years5CheckButton.Appearance.Options.UseFont = True
        Me.Years5CheckButton.GroupIndex = 2
        Me.Years5CheckButton.Location = New System.Drawing.Point(157, 29)
        Me.Years5CheckButton.Margin = New System.Windows.Forms.Padding(5)
        Me.Years5CheckButton.Name = "Years5CheckButton"
        Me.Years5CheckButton.Size = New System.Drawing.Size(40, 25)
        Me.Years5CheckButton.TabIndex = 248
        Me.Years5CheckButton.TabStop = False
        Me.Years5CheckButton.Tag = "5"
        Me.Years5CheckButton.Text = "5"
        '
        'Years7CheckButton
        '
        Me.Years7CheckButton.AllowFocus = False
        Me.Years7CheckButton.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Years7CheckButton.Appearance.Options.UseFont = True
        Me.Years7CheckButton.GroupIndex = 2
        Me.Years7CheckButton.Location = New System.Drawing.Point(257, 29)
        Me.Years7CheckButton.Margin = New System.Windows.Forms.Padding(5)
        Me.Years7CheckButton.Name = "Years7CheckButton"
        Me.Years7CheckButton.Size = New System.Drawing.Size(40, 25)
        Me.Years7CheckButton.TabIndex = 245
        Me.Years7CheckButton.TabStop = False
        Me.Years7CheckButton.Tag = "7"
        Me.Years7CheckButton.Text = "7"
        '
        'Years6CheckButton
        '
        Me.Years6CheckButton.AllowFocus = False
        Me.Years6CheckButton.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Years6CheckButton.Appearance.Options.UseFont = True
        Me.Years6CheckButton.GroupIndex = 2
        Me.Years6CheckButton.Location = New System.Drawing.Point(207, 29)
        Me.Years6CheckButton.Margin = New System.Windows.Forms.Padding(5)
        Me.Years6CheckButton.Name = "Years6CheckButton"
        Me.Years6CheckButton.Size = New System.Drawing.Size(40, 25)
        Me.Years6CheckButton.TabIndex = 242
        Me.Years6CheckButton.TabStop = False
        Me.Years6CheckButton.Tag = "6"
        Me.Years6CheckButton.Text = "6"
        '
        'YearsAllCheckButton
        '
        Me.YearsAllCheckButton.AllowFocus = False
        Me.YearsAllCheckButton.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.YearsAllCheckButton.Appearance.Options.UseFont = True
        Me.YearsAllCheckButton.GroupIndex = 2
        Me.YearsAllCheckButton.Location = New System.Drawing.Point(357, 29)
        Me.YearsAllCheckButton.Margin = New System.Windows.Forms.Padding(5)
        Me.YearsAllCheckButton.Name = "YearsAllCheckButton"
        Me.YearsAllCheckButton.Size = New System.Drawing.Size(40, 25)
        Me.YearsAllCheckButton.TabIndex = 244
        Me.YearsAllCheckButton.TabStop = False
        Me.YearsAllCheckButton.Tag = "999"
        Me.YearsAllCheckButton.Text = "All"
        '
        'Years8CheckButton
        '
        Me.Years8CheckButton.AllowFocus = False
        Me.Years8CheckButton.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Years8CheckButton.Appearance.Options.UseFont = True
        Me.Years8CheckButton.GroupIndex = 2
        Me.Years8CheckButton.Location = New System.Drawing.Point(307, 29)
        Me.Years8CheckButton.Margin = New System.Windows.Forms.Padding(5)
        Me.Years8CheckButton.Name = "Years8CheckButton"
        Me.Years8CheckButton.Size = New System.Drawing.Size(40, 25)
        Me.Years8CheckButton.TabIndex = 244
        Me.Years8CheckButton.TabStop = False
        Me.Years8CheckButton.Tag = "8"
        Me.Years8CheckButton.Text = "8"
        '
        'GridControl2
        '
        Me.GridControl2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.GridControl2.DataMember = "Summary"
        Me.GridControl2.DataSource = Me.MmbPickerDataSet
        Me.GridControl2.Location = New System.Drawing.Point(523, 330)
        Me.GridControl2.MainView = Me.GridView2
        Me.GridControl2.Margin = New System.Windows.Forms.Padding(5)
        Me.GridControl2.Name = "GridControl2"
        Me.GridControl2.Size = New System.Drawing.Size(316, 142)
        Me.GridControl2.TabIndex = 266
        Me.GridControl2.ToolTipController = Me.ToolTipController2
        Me.GridControl2.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView2})
        '
        'MmbPickerDataSet
        '
        Me.MmbPickerDataSet.DataSetName = "MmbPickerDataSet"
        Me.MmbPickerDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GridView2
        '
        Me.GridView2.Appearance.ColumnFilterButton.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView2.Appearance.ColumnFilterButton.Options.UseFont = True
        Me.GridView2.Appearance.ColumnFilterButtonActive.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView2.Appearance.ColumnFilterButtonActive.Options.UseFont = True
        Me.GridView2.Appearance.CustomizationFormHint.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView2.Appearance.CustomizationFormHint.Options.UseFont = True
        Me.GridView2.Appearance.DetailTip.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView2.Appearance.DetailTip.Options.UseFont = True
        Me.GridView2.Appearance.Empty.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView2.Appearance.Empty.Options.UseFont = True
        Me.GridView2.Appearance.EvenRow.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView2.Appearance.EvenRow.Options.UseFont = True
        Me.GridView2.Appearance.FilterCloseButton.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView2.Appearance.FilterCloseButton.Options.UseFont = True
        Me.GridView2.Appearance.FilterPanel.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView2.Appearance.FilterPanel.Options.UseFont = True
        Me.GridView2.Appearance.FixedLine.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView2.Appearance.FixedLine.Options.UseFont = True
        Me.GridView2.Appearance.FocusedCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView2.Appearance.FocusedCell.Options.UseFont = True
        Me.GridView2.Appearance.FocusedRow.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView2.Appearance.FocusedRow.Options.UseFont = True
        Me.GridView2.Appearance.FooterPanel.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView2.Appearance.FooterPanel.Options.UseFont = True
        Me.GridView2.Appearance.GroupButton.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView2.Appearance.GroupButton.Options.UseFont = True
        Me.GridView2.Appearance.GroupFooter.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView2.Appearance.GroupFooter.Options.UseFont = True
        Me.GridView2.Appearance.GroupPanel.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView2.Appearance.GroupPanel.Options.UseFont = True
        Me.GridView2.Appearance.GroupRow.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView2.Appearance.GroupRow.Options.UseFont = True
        Me.GridView2.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView2.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridView2.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.GridView2.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridView2.Appearance.HeaderPanel.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridView2.Appearance.HideSelectionRow.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView2.Appearance.HideSelectionRow.Options.UseFont = True
        Me.GridView2.Appearance.HorzLine.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView2.Appearance.HorzLine.Options.UseFont = True
        Me.GridView2.Appearance.OddRow.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView2.Appearance.OddRow.Options.UseFont = True
        Me.GridView2.Appearance.Preview.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView2.Appearance.Preview.Options.UseFont = True
        Me.GridView2.Appearance.Row.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView2.Appearance.Row.Options.UseFont = True
        Me.GridView2.Appearance.RowSeparator.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView2.Appearance.RowSeparator.Options.UseFont = True
        Me.GridView2.Appearance.SelectedRow.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView2.Appearance.SelectedRow.Options.UseFont = True
        Me.GridView2.Appearance.TopNewRow.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView2.Appearance.TopNewRow.Options.UseFont = True
        Me.GridView2.Appearance.VertLine.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView2.Appearance.VertLine.Options.UseFont = True
        Me.GridView2.Appearance.ViewCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView2.Appearance.ViewCaption.Options.UseFont = True
        Me.GridView2.BestFitMaxRowCount = 10
        Me.GridView2.ColumnPanelRowHeight = 40
        Me.GridView2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.clientCol, Me.mmbCol, Me.mlbCol, Me.premiumCol})
        Me.GridView2.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.None
        Me.GridView2.GridControl = Me.GridControl2
        Me.GridView2.Name = "GridView2"
        Me.GridView2.OptionsBehavior.AllowAddRows = DevExpress.Utils.DefaultBoolean.[False]
        Me.GridView2.OptionsBehavior.AllowDeleteRows = DevExpress.Utils.DefaultBoolean.[False]
        Me.GridView2.OptionsBehavior.Editable = False
        Me.GridView2.OptionsBehavior.ReadOnly = True
        Me.GridView2.OptionsCustomization.AllowColumnMoving = False
        Me.GridView2.OptionsCustomization.AllowFilter = False
        Me.GridView2.OptionsCustomization.AllowGroup = False
        Me.GridView2.OptionsCustomization.AllowSort = False
        Me.GridView2.OptionsHint.ShowColumnHeaderHints = False
        Me.GridView2.OptionsMenu.EnableColumnMenu = False
        Me.GridView2.OptionsMenu.EnableFooterMenu = False
        Me.GridView2.OptionsMenu.EnableGroupPanelMenu = False
        Me.GridView2.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridView2.OptionsSelection.EnableAppearanceFocusedRow = False
        Me.GridView2.OptionsSelection.UseIndicatorForSelection = False
        Me.GridView2.OptionsView.ShowGroupPanel = False
        Me.GridView2.OptionsView.ShowIndicator = False
        Me.GridView2.RowHeight = 30
        '
        'clientCol
        '
        Me.clientCol.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.clientCol.AppearanceHeader.Options.UseTextOptions = True
        Me.clientCol.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.clientCol.Caption = " "
        Me.clientCol.FieldName = "client"
        Me.clientCol.MaxWidth = 32
        Me.clientCol.MinWidth = 32
        Me.clientCol.Name = "clientCol"
        Me.clientCol.OptionsColumn.AllowEdit = False
        Me.clientCol.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[False]
        Me.clientCol.OptionsColumn.AllowIncrementalSearch = False
        Me.clientCol.OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.[False]
        Me.clientCol.OptionsColumn.AllowMove = False
        Me.clientCol.OptionsColumn.ReadOnly = True
        Me.clientCol.OptionsFilter.AllowAutoFilter = False
        Me.clientCol.OptionsFilter.AllowFilter = False
        Me.clientCol.Visible = True
        Me.clientCol.VisibleIndex = 3
        Me.clientCol.Width = 32
        '
        'mmbCol
        '
        Me.mmbCol.AppearanceHeader.Options.UseTextOptions = True
        Me.mmbCol.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.mmbCol.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.mmbCol.Caption = "Monthly Benefit"
        Me.mmbCol.DisplayFormat.FormatString = "#,##0  "
        Me.mmbCol.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.mmbCol.FieldName = "mmb"
        Me.mmbCol.MaxWidth = 75
        Me.mmbCol.MinWidth = 75
        Me.mmbCol.Name = "mmbCol"
        Me.mmbCol.OptionsColumn.AllowEdit = False
        Me.mmbCol.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[False]
        Me.mmbCol.OptionsColumn.AllowIncrementalSearch = False
        Me.mmbCol.OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.[False]
        Me.mmbCol.OptionsColumn.AllowMove = False
        Me.mmbCol.OptionsColumn.ReadOnly = True
        Me.mmbCol.OptionsFilter.AllowAutoFilter = False
        Me.mmbCol.OptionsFilter.AllowFilter = False
        Me.mmbCol.Visible = True
        Me.mmbCol.VisibleIndex = 0
        '
        'mlbCol
        '
        Me.mlbCol.AppearanceHeader.Options.UseTextOptions = True
        Me.mlbCol.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.mlbCol.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.mlbCol.Caption = "Policy Limit"
        Me.mlbCol.DisplayFormat.FormatString = "#,##0  "
        Me.mlbCol.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.mlbCol.FieldName = "mlb"
        Me.mlbCol.MaxWidth = 75
        Me.mlbCol.MinWidth = 75
        Me.mlbCol.Name = "mlbCol"
        Me.mlbCol.OptionsColumn.AllowEdit = False
        Me.mlbCol.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[False]
        Me.mlbCol.OptionsColumn.AllowIncrementalSearch = False
        Me.mlbCol.OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.[False]
        Me.mlbCol.OptionsColumn.AllowMove = False
        Me.mlbCol.OptionsColumn.ReadOnly = True
        Me.mlbCol.OptionsFilter.AllowAutoFilter = False
        Me.mlbCol.OptionsFilter.AllowFilter = False
        Me.mlbCol.Visible = True
        Me.mlbCol.VisibleIndex = 1
        '
        'premiumCol
        '
        Me.premiumCol.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.premiumCol.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.premiumCol.AppearanceCell.Options.UseFont = True
        Me.premiumCol.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.premiumCol.AppearanceHeader.Options.UseFont = True
        Me.premiumCol.AppearanceHeader.Options.UseTextOptions = True
        Me.premiumCol.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.premiumCol.Caption = "Premium"
        Me.premiumCol.DisplayFormat.FormatString = "$#,##0.00  "
        Me.premiumCol.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.premiumCol.FieldName = "premium"
        Me.premiumCol.MinWidth = 100
        Me.premiumCol.Name = "premiumCol"
        Me.premiumCol.OptionsColumn.AllowEdit = False
        Me.premiumCol.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[False]
        Me.premiumCol.OptionsColumn.AllowIncrementalSearch = False
        Me.premiumCol.OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.[False]
        Me.premiumCol.OptionsColumn.AllowMove = False
        Me.premiumCol.OptionsColumn.ReadOnly = True
        Me.premiumCol.OptionsFilter.AllowAutoFilter = False
        Me.premiumCol.OptionsFilter.AllowFilter = False
        Me.premiumCol.Visible = True
        Me.premiumCol.VisibleIndex = 2
        Me.premiumCol.Width = 100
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
        'totalImage
        '
        Me.totalImage.EditValue = resources.GetObject("totalImage.EditValue")
        Me.totalImage.Location = New System.Drawing.Point(665, 246)
        Me.totalImage.Name = "totalImage"
        Me.totalImage.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.totalImage.Properties.Appearance.Options.UseBackColor = True
        Me.totalImage.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.totalImage.Properties.ShowMenu = False
        Me.totalImage.Size = New System.Drawing.Size(16, 16)
        Me.totalImage.TabIndex = 261
        Me.totalImage.Visible = False
        '
        'totalImage24
        '
        Me.totalImage24.EditValue = resources.GetObject("totalImage24.EditValue")
        Me.totalImage24.Location = New System.Drawing.Point(675, 238)
        Me.totalImage24.Name = "totalImage24"
        Me.totalImage24.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.totalImage24.Properties.Appearance.Options.UseBackColor = True
        Me.totalImage24.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.totalImage24.Properties.ShowMenu = False
        Me.totalImage24.Size = New System.Drawing.Size(24, 24)
        Me.totalImage24.TabIndex = 260
        Me.totalImage24.Visible = False
        '
        'spouseImage24
        '
        Me.spouseImage24.EditValue = resources.GetObject("spouseImage24.EditValue")
        Me.spouseImage24.Location = New System.Drawing.Point(654, 238)
        Me.spouseImage24.Name = "spouseImage24"
        Me.spouseImage24.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.spouseImage24.Properties.Appearance.Options.UseBackColor = True
        Me.spouseImage24.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.spouseImage24.Properties.ShowMenu = False
        Me.spouseImage24.Size = New System.Drawing.Size(24, 24)
        Me.spouseImage24.TabIndex = 259
        Me.spouseImage24.Visible = False
        '
        'spouseImage
        '
        Me.spouseImage.EditValue = resources.GetObject("spouseImage.EditValue")
        Me.spouseImage.Location = New System.Drawing.Point(656, 246)
        Me.spouseImage.Name = "spouseImage"
        Me.spouseImage.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.spouseImage.Properties.Appearance.Options.UseBackColor = True
        Me.spouseImage.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.spouseImage.Properties.ShowMenu = False
        Me.spouseImage.Size = New System.Drawing.Size(16, 16)
        Me.spouseImage.TabIndex = 262
        Me.spouseImage.Visible = False
        '
        'clientImage24
        '
        Me.clientImage24.EditValue = resources.GetObject("clientImage24.EditValue")
        Me.clientImage24.Location = New System.Drawing.Point(636, 238)
        Me.clientImage24.Name = "clientImage24"
        Me.clientImage24.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.clientImage24.Properties.Appearance.Options.UseBackColor = True
        Me.clientImage24.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.clientImage24.Properties.ShowMenu = False
        Me.clientImage24.Size = New System.Drawing.Size(24, 24)
        Me.clientImage24.TabIndex = 265
        Me.clientImage24.Visible = False
        '
        'clientImage
        '
        Me.clientImage.EditValue = resources.GetObject("clientImage.EditValue")
        Me.clientImage.Location = New System.Drawing.Point(642, 246)
        Me.clientImage.Name = "clientImage"
        Me.clientImage.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.clientImage.Properties.Appearance.Options.UseBackColor = True
        Me.clientImage.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.clientImage.Properties.ShowMenu = False
        Me.clientImage.Size = New System.Drawing.Size(16, 16)
        Me.clientImage.TabIndex = 264
        Me.clientImage.Visible = False
        '
        'WarningImage
        '
        Me.WarningImage.EditValue = resources.GetObject("WarningImage.EditValue")
        Me.WarningImage.Location = New System.Drawing.Point(635, 246)
        Me.WarningImage.Name = "WarningImage"
        Me.WarningImage.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.WarningImage.Properties.Appearance.Options.UseBackColor = True
        Me.WarningImage.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.WarningImage.Properties.ShowMenu = False
        Me.WarningImage.Size = New System.Drawing.Size(16, 16)
        Me.WarningImage.TabIndex = 263
        Me.WarningImage.Visible = False
        '
        'SimpleButton2
        '
        Me.SimpleButton2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton2.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton2.Appearance.Options.UseFont = True
        Me.SimpleButton2.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.SimpleButton2.Location = New System.Drawing.Point(688, 487)
        Me.SimpleButton2.Name = "SimpleButton2"
        Me.SimpleButton2.Size = New System.Drawing.Size(94, 36)
        Me.SimpleButton2.TabIndex = 258
        Me.SimpleButton2.Text = "Cancel"
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton1.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton1.Appearance.Options.UseFont = True
        Me.SimpleButton1.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.SimpleButton1.Location = New System.Drawing.Point(584, 487)
        Me.SimpleButton1.Margin = New System.Windows.Forms.Padding(10)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(94, 36)
        Me.SimpleButton1.TabIndex = 257
        Me.SimpleButton1.Text = "OK"
        '
        'LabelControl3
        '
        Me.LabelControl3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Location = New System.Drawing.Point(130, 485)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(217, 16)
        Me.LabelControl3.TabIndex = 255
        Me.LabelControl3.Text = "Hint:  Double-click to select and close."
        '
        'GridControl1
        '
        Me.GridControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.GridControl1.DataMember = "MMBCashPremium"
        Me.GridControl1.DataSource = Me.MmbPickerDataSetBindingSource
        Me.GridControl1.Location = New System.Drawing.Point(20, 44)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Margin = New System.Windows.Forms.Padding(10)
        Me.GridControl1.MinimumSize = New System.Drawing.Size(436, 428)
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Padding = New System.Windows.Forms.Padding(5)
        Me.GridControl1.Size = New System.Drawing.Size(436, 428)
        Me.GridControl1.TabIndex = 241
        Me.GridControl1.ToolTipController = Me.ToolTipController2
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'MmbPickerDataSetBindingSource
        '
        Me.MmbPickerDataSetBindingSource.DataSource = Me.MmbPickerDataSet
        Me.MmbPickerDataSetBindingSource.Position = 0
        '
        'GridView1
        '
        Me.GridView1.Appearance.ColumnFilterButton.Font = New System.Drawing.Font("Tahoma", 9.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView1.Appearance.ColumnFilterButton.Options.UseFont = True
        Me.GridView1.Appearance.ColumnFilterButtonActive.Font = New System.Drawing.Font("Tahoma", 9.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView1.Appearance.ColumnFilterButtonActive.Options.UseFont = True
        Me.GridView1.Appearance.CustomizationFormHint.Font = New System.Drawing.Font("Tahoma", 9.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView1.Appearance.CustomizationFormHint.Options.UseFont = True
        Me.GridView1.Appearance.DetailTip.Font = New System.Drawing.Font("Tahoma", 9.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView1.Appearance.DetailTip.Options.UseFont = True
        Me.GridView1.Appearance.Empty.Font = New System.Drawing.Font("Tahoma", 9.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView1.Appearance.Empty.Options.UseFont = True
        Me.GridView1.Appearance.EvenRow.Font = New System.Drawing.Font("Tahoma", 9.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView1.Appearance.EvenRow.Options.UseFont = True
        Me.GridView1.Appearance.FilterCloseButton.Font = New System.Drawing.Font("Tahoma", 9.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView1.Appearance.FilterCloseButton.Options.UseFont = True
        Me.GridView1.Appearance.FilterPanel.Font = New System.Drawing.Font("Tahoma", 9.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView1.Appearance.FilterPanel.Options.UseFont = True
        Me.GridView1.Appearance.FixedLine.Font = New System.Drawing.Font("Tahoma", 9.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView1.Appearance.FixedLine.Options.UseFont = True
        Me.GridView1.Appearance.FocusedCell.Font = New System.Drawing.Font("Tahoma", 9.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView1.Appearance.FocusedCell.Options.UseFont = True
        Me.GridView1.Appearance.FocusedRow.Font = New System.Drawing.Font("Tahoma", 9.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView1.Appearance.FocusedRow.Options.UseFont = True
        Me.GridView1.Appearance.FooterPanel.Font = New System.Drawing.Font("Tahoma", 9.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView1.Appearance.FooterPanel.Options.UseFont = True
        Me.GridView1.Appearance.GroupButton.Font = New System.Drawing.Font("Tahoma", 9.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView1.Appearance.GroupButton.Options.UseFont = True
        Me.GridView1.Appearance.GroupFooter.Font = New System.Drawing.Font("Tahoma", 9.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView1.Appearance.GroupFooter.Options.UseFont = True
        Me.GridView1.Appearance.GroupPanel.Font = New System.Drawing.Font("Tahoma", 9.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView1.Appearance.GroupPanel.Options.UseFont = True
        Me.GridView1.Appearance.GroupRow.Font = New System.Drawing.Font("Tahoma", 9.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView1.Appearance.GroupRow.Options.UseFont = True
        Me.GridView1.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 9.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView1.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridView1.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.GridView1.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridView1.Appearance.HeaderPanel.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridView1.Appearance.HideSelectionRow.Font = New System.Drawing.Font("Tahoma", 9.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView1.Appearance.HideSelectionRow.Options.UseFont = True
        Me.GridView1.Appearance.HorzLine.Font = New System.Drawing.Font("Tahoma", 9.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView1.Appearance.HorzLine.Options.UseFont = True
        Me.GridView1.Appearance.OddRow.Font = New System.Drawing.Font("Tahoma", 9.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView1.Appearance.OddRow.Options.UseFont = True
        Me.GridView1.Appearance.Preview.Font = New System.Drawing.Font("Tahoma", 9.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView1.Appearance.Preview.Options.UseFont = True
        Me.GridView1.Appearance.Row.Font = New System.Drawing.Font("Tahoma", 9.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView1.Appearance.Row.Options.UseFont = True
        Me.GridView1.Appearance.RowSeparator.Font = New System.Drawing.Font("Tahoma", 9.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView1.Appearance.RowSeparator.Options.UseFont = True
        Me.GridView1.Appearance.SelectedRow.Font = New System.Drawing.Font("Tahoma", 9.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView1.Appearance.SelectedRow.Options.UseFont = True
        Me.GridView1.Appearance.TopNewRow.Font = New System.Drawing.Font("Tahoma", 9.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView1.Appearance.TopNewRow.Options.UseFont = True
        Me.GridView1.Appearance.VertLine.Font = New System.Drawing.Font("Tahoma", 9.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView1.Appearance.VertLine.Options.UseFont = True
        Me.GridView1.Appearance.ViewCaption.Font = New System.Drawing.Font("Tahoma", 9.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView1.Appearance.ViewCaption.Options.UseFont = True
        Me.GridView1.BestFitMaxRowCount = 10
        Me.GridView1.ColumnPanelRowHeight = 40
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.mmbColumn, Me.mlbColumn, Me.yearsColumn, Me.cPremiumColumn, Me.sPremiumColumn})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Images = Me.ImageCollection1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsBehavior.Editable = False
        Me.GridView1.OptionsBehavior.ReadOnly = True
        Me.GridView1.OptionsCustomization.AllowColumnMoving = False
        Me.GridView1.OptionsCustomization.AllowFilter = False
        Me.GridView1.OptionsCustomization.AllowGroup = False
        Me.GridView1.OptionsHint.ShowColumnHeaderHints = False
        Me.GridView1.OptionsMenu.EnableColumnMenu = False
        Me.GridView1.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridView1.OptionsSelection.EnableAppearanceFocusedRow = False
        Me.GridView1.OptionsView.ColumnAutoWidth = False
        Me.GridView1.OptionsView.ShowAutoFilterRow = True
        Me.GridView1.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
        Me.GridView1.OptionsView.ShowGroupPanel = False
        Me.GridView1.OptionsView.ShowHorizontalLines = DevExpress.Utils.DefaultBoolean.[True]
        Me.GridView1.OptionsView.ShowIndicator = False
        Me.GridView1.OptionsView.ShowVerticalLines = DevExpress.Utils.DefaultBoolean.[False]
        Me.GridView1.RowHeight = 18
        Me.GridView1.ScrollStyle = DevExpress.XtraGrid.Views.Grid.ScrollStyleFlags.LiveHorzScroll
        Me.GridView1.OptionsView.ShowButtonMode = DevExpress.XtraGrid.Views.Base.ShowButtonModeEnum.[Default]
        Me.GridView1.VertScrollVisibility = DevExpress.XtraGrid.Views.Base.ScrollVisibility.Always
        '
        'mmbColumn
        '
        Me.mmbColumn.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mmbColumn.AppearanceCell.Options.UseFont = True
        Me.mmbColumn.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mmbColumn.AppearanceHeader.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.mmbColumn.AppearanceHeader.Options.UseFont = True
        Me.mmbColumn.AppearanceHeader.Options.UseTextOptions = True
        Me.mmbColumn.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.mmbColumn.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.mmbColumn.Caption = "Monthly Benefit"
        Me.mmbColumn.DisplayFormat.FormatString = "#,##0  "
        Me.mmbColumn.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.mmbColumn.FieldName = "mmb"
        Me.mmbColumn.MaxWidth = 75
        Me.mmbColumn.MinWidth = 75
        Me.mmbColumn.Name = "mmbColumn"
        Me.mmbColumn.OptionsColumn.ReadOnly = True
        Me.mmbColumn.Visible = True
        Me.mmbColumn.VisibleIndex = 1
        '
        'mlbColumn
        '
        Me.mlbColumn.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mlbColumn.AppearanceCell.Options.UseFont = True
        Me.mlbColumn.AppearanceCell.Options.UseTextOptions = True
        Me.mlbColumn.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.mlbColumn.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mlbColumn.AppearanceHeader.Options.UseFont = True
        Me.mlbColumn.AppearanceHeader.Options.UseTextOptions = True
        Me.mlbColumn.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.mlbColumn.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.mlbColumn.Caption = "Policy Limit"
        Me.mlbColumn.DisplayFormat.FormatString = "#,##0  "
        Me.mlbColumn.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.mlbColumn.FieldName = "mlb"
        Me.mlbColumn.MaxWidth = 75
        Me.mlbColumn.MinWidth = 75
        Me.mlbColumn.Name = "mlbColumn"
        Me.mlbColumn.OptionsColumn.ReadOnly = True
        Me.mlbColumn.Visible = True
        Me.mlbColumn.VisibleIndex = 0
        '
        'yearsColumn
        '
        Me.yearsColumn.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.yearsColumn.AppearanceCell.Options.UseFont = True
        Me.yearsColumn.AppearanceCell.Options.UseTextOptions = True
        Me.yearsColumn.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.yearsColumn.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.yearsColumn.AppearanceHeader.Options.UseFont = True
        Me.yearsColumn.AppearanceHeader.Options.UseTextOptions = True
        Me.yearsColumn.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.yearsColumn.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.yearsColumn.Caption = "Years"
        Me.yearsColumn.DisplayFormat.FormatString = "#,##0.00  "
        Me.yearsColumn.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.yearsColumn.FieldName = "years"
        Me.yearsColumn.MaxWidth = 65
        Me.yearsColumn.MinWidth = 65
        Me.yearsColumn.Name = "yearsColumn"
        Me.yearsColumn.OptionsColumn.ReadOnly = True
        Me.yearsColumn.Visible = True
        Me.yearsColumn.VisibleIndex = 2
        Me.yearsColumn.Width = 65
        '
        'cPremiumColumn
        '
        Me.cPremiumColumn.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cPremiumColumn.AppearanceCell.Options.UseFont = True
        Me.cPremiumColumn.AppearanceCell.Options.UseTextOptions = True
        Me.cPremiumColumn.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.cPremiumColumn.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cPremiumColumn.AppearanceHeader.Options.UseFont = True
        Me.cPremiumColumn.AppearanceHeader.Options.UseTextOptions = True
        Me.cPremiumColumn.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.cPremiumColumn.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.cPremiumColumn.Caption = "Client 1 Premium"
        Me.cPremiumColumn.DisplayFormat.FormatString = "$#,##0.00  "
        Me.cPremiumColumn.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cPremiumColumn.FieldName = "cPremium"
        Me.cPremiumColumn.ImageAlignment = System.Drawing.StringAlignment.Far
        Me.cPremiumColumn.ImageIndex = 0
        Me.cPremiumColumn.MaxWidth = 100
        Me.cPremiumColumn.MinWidth = 100
        Me.cPremiumColumn.Name = "cPremiumColumn"
        Me.cPremiumColumn.OptionsColumn.ReadOnly = True
        Me.cPremiumColumn.Visible = True
        Me.cPremiumColumn.VisibleIndex = 3
        Me.cPremiumColumn.Width = 100
        '
        'sPremiumColumn
        '
        Me.sPremiumColumn.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sPremiumColumn.AppearanceCell.Options.UseFont = True
        Me.sPremiumColumn.AppearanceCell.Options.UseTextOptions = True
        Me.sPremiumColumn.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.sPremiumColumn.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sPremiumColumn.AppearanceHeader.Options.UseFont = True
        Me.sPremiumColumn.AppearanceHeader.Options.UseTextOptions = True
        Me.sPremiumColumn.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.sPremiumColumn.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.sPremiumColumn.Caption = "Client 2 Premium"
        Me.sPremiumColumn.DisplayFormat.FormatString = "$#,##0.00  "
        Me.sPremiumColumn.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.sPremiumColumn.FieldName = "sPremium"
        Me.sPremiumColumn.ImageAlignment = System.Drawing.StringAlignment.Far
        Me.sPremiumColumn.ImageIndex = 1
        Me.sPremiumColumn.MaxWidth = 100
        Me.sPremiumColumn.MinWidth = 100
        Me.sPremiumColumn.Name = "sPremiumColumn"
        Me.sPremiumColumn.OptionsColumn.ReadOnly = True
        Me.sPremiumColumn.Visible = True
        Me.sPremiumColumn.VisibleIndex = 4
        Me.sPremiumColumn.Width = 100
        '
        'ImageCollection1
        '
        Me.ImageCollection1.ImageSize = New System.Drawing.Size(24, 24)
        Me.ImageCollection1.ImageStream = CType(resources.GetObject("ImageCollection1.ImageStream"), DevExpress.Utils.ImageCollectionStreamer)
        Me.ImageCollection1.Images.SetKeyName(0, "user1.png")
        Me.ImageCollection1.Images.SetKeyName(1, "user3.png")
        Me.ImageCollection1.Images.SetKeyName(2, "users2.png")
        '
        'ToolTipController1
        '
        Me.ToolTipController1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolTipController1.Appearance.Options.UseFont = True
        Me.ToolTipController1.AppearanceTitle.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolTipController1.AppearanceTitle.Options.UseFont = True
        Me.ToolTipController1.AutoPopDelay = 15000
        Me.ToolTipController1.Rounded = True
        '
        'YearsPanelControl
        '
        Me.YearsPanelControl.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.YearsPanelControl.Appearance.Options.UseFont = True
        Me.YearsPanelControl.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.YearsPanelControl.AppearanceCaption.Options.UseFont = True
        Me.YearsPanelControl.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.YearsPanelControl.Controls.Add(Me.Years2CheckButton)
        Me.YearsPanelControl.Controls.Add(Me.Years8CheckButton)
        Me.YearsPanelControl.Controls.Add(Me.Years3CheckButton)
        Me.YearsPanelControl.Controls.Add(Me.YearsAllCheckButton)
        Me.YearsPanelControl.Controls.Add(Me.Years4CheckButton)
        Me.YearsPanelControl.Controls.Add(Me.Years6CheckButton)
        Me.YearsPanelControl.Controls.Add(Me.Years5CheckButton)
        Me.YearsPanelControl.Controls.Add(Me.Years7CheckButton)
        Me.YearsPanelControl.Dock = System.Windows.Forms.DockStyle.Top
        Me.YearsPanelControl.Location = New System.Drawing.Point(2, 122)
        Me.YearsPanelControl.Margin = New System.Windows.Forms.Padding(0)
        Me.YearsPanelControl.Name = "YearsPanelControl"
        Me.YearsPanelControl.Size = New System.Drawing.Size(404, 59)
        Me.YearsPanelControl.TabIndex = 269
        Me.YearsPanelControl.Text = "Show Plans Lasting ... (Years)"
        '
        'MmbPanelControl
        '
        Me.MmbPanelControl.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MmbPanelControl.Appearance.Options.UseFont = True
        Me.MmbPanelControl.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MmbPanelControl.AppearanceCaption.Options.UseFont = True
        Me.MmbPanelControl.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.MmbPanelControl.Controls.Add(Me.Mmb500CheckButton)
        Me.MmbPanelControl.Controls.Add(Me.Mmb100CheckButton)
        Me.MmbPanelControl.Controls.Add(Me.Mmb5CheckButton)
        Me.MmbPanelControl.Controls.Add(Me.Mmb50CheckButton)
        Me.MmbPanelControl.Controls.Add(Me.Mmb1CheckButton)
        Me.MmbPanelControl.Controls.Add(Me.Mmb10CheckButton)
        Me.MmbPanelControl.Controls.Add(Me.Mmb25CheckButton)
        Me.MmbPanelControl.Controls.Add(Me.Mmb250CheckButton)
        Me.MmbPanelControl.Dock = System.Windows.Forms.DockStyle.Top
        Me.MmbPanelControl.Location = New System.Drawing.Point(2, 62)
        Me.MmbPanelControl.Margin = New System.Windows.Forms.Padding(0)
        Me.MmbPanelControl.Name = "MmbPanelControl"
        Me.MmbPanelControl.Size = New System.Drawing.Size(404, 60)
        Me.MmbPanelControl.TabIndex = 269
        Me.MmbPanelControl.Text = "Monthly Benefit Increments"
        '
        'MlbPanelControl
        '
        Me.MlbPanelControl.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.MlbPanelControl.Appearance.BorderColor = System.Drawing.Color.Black
        Me.MlbPanelControl.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MlbPanelControl.Appearance.Options.UseBackColor = True
        Me.MlbPanelControl.Appearance.Options.UseBorderColor = True
        Me.MlbPanelControl.Appearance.Options.UseFont = True
        Me.MlbPanelControl.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MlbPanelControl.AppearanceCaption.Options.UseFont = True
        Me.MlbPanelControl.Controls.Add(Me.Mlb50000CheckButton)
        Me.MlbPanelControl.Controls.Add(Me.Mlb2500CheckButton)
        Me.MlbPanelControl.Controls.Add(Me.Mlb25000CheckButton)
        Me.MlbPanelControl.Controls.Add(Me.Mlb1000CheckButton)
        Me.MlbPanelControl.Controls.Add(Me.Mlb500CheckButton)
        Me.MlbPanelControl.Controls.Add(Me.Mlb5000CheckButton)
        Me.MlbPanelControl.Controls.Add(Me.Mlb10000CheckButton)
        Me.MlbPanelControl.Dock = System.Windows.Forms.DockStyle.Top
        Me.MlbPanelControl.Location = New System.Drawing.Point(2, 2)
        Me.MlbPanelControl.Margin = New System.Windows.Forms.Padding(0)
        Me.MlbPanelControl.Name = "MlbPanelControl"
        Me.MlbPanelControl.Size = New System.Drawing.Size(404, 60)
        Me.MlbPanelControl.TabIndex = 269
        Me.MlbPanelControl.Text = "Policy Limit Increments"
        '
        'PanelControl1
        '
        Me.PanelControl1.AutoSize = True
        Me.PanelControl1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.PanelControl1.Controls.Add(Me.YearsPanelControl)
        Me.PanelControl1.Controls.Add(Me.MmbPanelControl)
        Me.PanelControl1.Controls.Add(Me.MlbPanelControl)
        Me.PanelControl1.Location = New System.Drawing.Point(476, 44)
        Me.PanelControl1.MinimumSize = New System.Drawing.Size(408, 0)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(408, 183)
        Me.PanelControl1.TabIndex = 270
        '
        'LabelControl2
        '
        Me.LabelControl2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl2.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(96, Byte), Integer), CType(CType(96, Byte), Integer), CType(CType(96, Byte), Integer))
        Me.LabelControl2.Appearance.BackColor2 = System.Drawing.Color.Black
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.ForeColor = System.Drawing.Color.White
        Me.LabelControl2.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.LabelControl2.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl2.Location = New System.Drawing.Point(523, 306)
        Me.LabelControl2.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(316, 25)
        Me.LabelControl2.TabIndex = 255
        Me.LabelControl2.Text = "The selected amounts are summarized below."
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(96, Byte), Integer), CType(CType(96, Byte), Integer), CType(CType(96, Byte), Integer))
        Me.LabelControl4.Appearance.BackColor2 = System.Drawing.Color.Black
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl4.Appearance.ForeColor = System.Drawing.Color.White
        Me.LabelControl4.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.LabelControl4.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl4.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl4.Location = New System.Drawing.Point(476, 20)
        Me.LabelControl4.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(408, 25)
        Me.LabelControl4.TabIndex = 255
        Me.LabelControl4.Text = "Change the increments of the Policy Limit table here."
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(96, Byte), Integer), CType(CType(96, Byte), Integer), CType(CType(96, Byte), Integer))
        Me.LabelControl5.Appearance.BackColor2 = System.Drawing.Color.Black
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl5.Appearance.ForeColor = System.Drawing.Color.White
        Me.LabelControl5.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.LabelControl5.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl5.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl5.Location = New System.Drawing.Point(20, 20)
        Me.LabelControl5.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(436, 25)
        Me.LabelControl5.TabIndex = 255
        Me.LabelControl5.Text = "Select your Policy Limit by clicking on the amounts below."
        '
        'MmbPicker
        '
        Me.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(906, 538)
        Me.Controls.Add(Me.LabelControl4)
        Me.Controls.Add(Me.LabelControl5)
        Me.Controls.Add(Me.LabelControl2)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.WarningImage)
        Me.Controls.Add(Me.GridControl1)
        Me.Controls.Add(Me.GridControl2)
        Me.Controls.Add(Me.LabelControl3)
        Me.Controls.Add(Me.totalImage)
        Me.Controls.Add(Me.totalImage24)
        Me.Controls.Add(Me.SimpleButton1)
        Me.Controls.Add(Me.SimpleButton2)
        Me.Controls.Add(Me.spouseImage)
        Me.Controls.Add(Me.clientImage)
        Me.Controls.Add(Me.clientImage24)
        Me.Controls.Add(Me.spouseImage24)
        Me.DoubleBuffered = True
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximumSize = New System.Drawing.Size(922, 3000)
        Me.MinimumSize = New System.Drawing.Size(922, 576)
        Me.Name = "MmbPicker"
        Me.Padding = New System.Windows.Forms.Padding(10)
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MmbPickerDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ImageCollection2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.totalImage.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.totalImage24.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.spouseImage24.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.spouseImage.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.clientImage24.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.clientImage.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WarningImage.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MmbPickerDataSetBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ImageCollection1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.YearsPanelControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.YearsPanelControl.ResumeLayout(False)
        CType(Me.MmbPanelControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MmbPanelControl.ResumeLayout(False)
        CType(Me.MlbPanelControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MlbPanelControl.ResumeLayout(False)
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
