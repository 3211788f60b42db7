Partial Class Quote_Debug_Dump_Core_Rates
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Quote_Debug_Dump_Core_Rates))
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.SimpleButton2 = New DevExpress.XtraEditors.SimpleButton()
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl()
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage()
        Me.ProgressPanel1 = New DevExpress.XtraWaitForm.ProgressPanel()
        Me.BaseGridControl = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colState = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPeriod = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSex = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAge18 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAge36 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAge37 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAge38 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAge39 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAge40 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAge41 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAge42 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAge43 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAge44 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAge45 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAge46 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAge47 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAge48 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAge49 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAge50 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAge51 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAge52 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAge53 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAge54 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAge55 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAge56 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAge57 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAge58 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAge59 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAge60 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAge61 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAge62 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAge63 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAge64 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAge65 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAge66 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAge67 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAge68 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAge69 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAge70 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAge71 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAge72 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAge73 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAge74 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAge75 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAge76 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAge77 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAge78 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAge79 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAge80 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAge81 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAge82 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAge83 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAge84 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAge85 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAge86 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAge87 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage()
        Me.InflationGridControl = New DevExpress.XtraGrid.GridControl()
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colId1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colState1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAge = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSex1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colInflationType = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colInflationTerm = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPercent100 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPercent125 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPercent150 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPercent175 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPercent200 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPercent225 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPercent250 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPercent275 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPercent300 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPercent325 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPercent350 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPercent375 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPercent400 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPercent425 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPercent450 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPercent475 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPercent500 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.XtraTabPage3 = New DevExpress.XtraTab.XtraTabPage()
        Me.MiscGridControl = New DevExpress.XtraGrid.GridControl()
        Me.GridView3 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colId2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colState2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colElimDays0 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colElimDays30 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colElimDays60 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colElimDays90 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colElimDays180 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colElimDays365 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colHhcBasicHhcOptionPercent50 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colHhcBasicHhcOptionPercent75 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colHhcBasicHhcOptionPercent100 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colHhcProfessionalHhcOptionPercent50 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colHhcProfessionalHhcOptionPercent75 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colHhcProfessionalHhcOptionPercent100 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colHhcElimWaiverNone = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colHhcElimWaiverYesElimDays0 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colHhcElimWaiverYesElimDays30 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colHhcElimWaiverYesElimDays60 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colHhcElimWaiverYesElimDays90 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colHhcElimWaiverYesElimDays180 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colHhcElimWaiverYesElimDays365 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSharedCareNone = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSharedCarePeriodDays720 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSharedCarePeriodDays1080 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSharedCarePeriodDays1440 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSharedCarePeriodDays1800 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSharedCarePeriodDays2160 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSharedCarePeriodDays2880 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSecurityNone = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSecurityYes = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colJointWopNone = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colJointWopYes = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCashNone = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCashPercent30HhcOptionPercent50 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCashPercent30HhcOptionPercent75 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCashPercent30HhcOptionPercent100 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCashPercent40HhcOptionPercent50 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCashPercent40HhcOptionPercent75 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCashPercent40HhcOptionPercent100 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSurvivorshipNone = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSurvivorshipDays2520 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSurvivorshipDays2880 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSurvivorshipDays3600 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlfOptionPercent50 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlfOptionPercent60 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlfOptionPercent70 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlfOptionPercent75 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlfOptionPercent80 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlfOptionPercent100 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colModeAnnual = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colModeSemiAnnual = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colModeQuarterly = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colModeMonthly = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colModeCreditCard = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRateclassPreferred = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRateclassSelect = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRateclassClassI = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRateclassClassII = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colProducerDiscountNone = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colProducerDiscountPercent5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAssociationDiscountNone = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAssociationDiscountPercent5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPartnersBothInsured = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPartnersOneInsured = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPartnersNone = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.XtraTabPage4 = New DevExpress.XtraTab.XtraTabPage()
        Me.NfoGridControl = New DevExpress.XtraGrid.GridControl()
        Me.GridView4 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colId3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colState3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAge1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNfoNone = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNfoYes = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.XtraTabPage5 = New DevExpress.XtraTab.XtraTabPage()
        Me.RopGridControl = New DevExpress.XtraGrid.GridControl()
        Me.GridView5 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colId4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colState4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAge2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSex2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRopNone = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRopLessClaims = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRopBeforeAge65 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRopMmbX3LessClaims = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.XtraTabPage6 = New DevExpress.XtraTab.XtraTabPage()
        Me.LpoGridControl = New DevExpress.XtraGrid.GridControl()
        Me.GridView6 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colId5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colState5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAge3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colLpoLifetime = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colLpoPay10 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colLpoPay20 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colLpoPay65 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colLpoSinglePay = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ProgressBarControl1 = New DevExpress.XtraEditors.ProgressBarControl()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.XtraTabPage1.SuspendLayout()
        CType(Me.BaseGridControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage2.SuspendLayout()
        CType(Me.InflationGridControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage3.SuspendLayout()
        CType(Me.MiscGridControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage4.SuspendLayout()
        CType(Me.NfoGridControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage5.SuspendLayout()
        CType(Me.RopGridControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage6.SuspendLayout()
        CType(Me.LpoGridControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProgressBarControl1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.SimpleButton2)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(784, 40)
        Me.PanelControl1.TabIndex = 0
        '
        'SimpleButton2
        '
        Me.SimpleButton2.Image = CType(resources.GetObject("SimpleButton2.Image"), System.Drawing.Image)
        Me.SimpleButton2.Location = New System.Drawing.Point(0, 0)
        Me.SimpleButton2.LookAndFeel.SkinName = "AimSkinBlue"
        Me.SimpleButton2.Name = "SimpleButton2"
        Me.SimpleButton2.Size = New System.Drawing.Size(136, 40)
        Me.SimpleButton2.TabIndex = 0
        Me.SimpleButton2.Text = "Export to Excel"
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.XtraTabControl1.Location = New System.Drawing.Point(0, 40)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage1
        Me.XtraTabControl1.Size = New System.Drawing.Size(784, 504)
        Me.XtraTabControl1.TabIndex = 1
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage1, Me.XtraTabPage2, Me.XtraTabPage3, Me.XtraTabPage4, Me.XtraTabPage5, Me.XtraTabPage6})
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Controls.Add(Me.ProgressPanel1)
        Me.XtraTabPage1.Controls.Add(Me.BaseGridControl)
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Size = New System.Drawing.Size(779, 479)
        Me.XtraTabPage1.Text = "Base"
        '
        'ProgressPanel1
        '
        Me.ProgressPanel1.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ProgressPanel1.Appearance.Options.UseBackColor = True
        Me.ProgressPanel1.AppearanceCaption.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.ProgressPanel1.AppearanceCaption.Options.UseFont = True
        Me.ProgressPanel1.AppearanceDescription.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.ProgressPanel1.AppearanceDescription.Options.UseFont = True
        Me.ProgressPanel1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.ProgressPanel1.Location = New System.Drawing.Point(167, 182)
        Me.ProgressPanel1.Margin = New System.Windows.Forms.Padding(20)
        Me.ProgressPanel1.Name = "ProgressPanel1"
        Me.ProgressPanel1.Padding = New System.Windows.Forms.Padding(20)
        Me.ProgressPanel1.Size = New System.Drawing.Size(444, 115)
        Me.ProgressPanel1.TabIndex = 5
        Me.ProgressPanel1.Text = "ProgressPanel1"
        Me.ProgressPanel1.Visible = False
        '
        'BaseGridControl
        '
        Me.BaseGridControl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BaseGridControl.Location = New System.Drawing.Point(0, 0)
        Me.BaseGridControl.MainView = Me.GridView1
        Me.BaseGridControl.Name = "BaseGridControl"
        Me.BaseGridControl.Size = New System.Drawing.Size(779, 479)
        Me.BaseGridControl.TabIndex = 0
        Me.BaseGridControl.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.BestFitMaxRowCount = 10
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colId, Me.colState, Me.colPeriod, Me.colSex, Me.colAge18, Me.colAge36, Me.colAge37, Me.colAge38, Me.colAge39, Me.colAge40, Me.colAge41, Me.colAge42, Me.colAge43, Me.colAge44, Me.colAge45, Me.colAge46, Me.colAge47, Me.colAge48, Me.colAge49, Me.colAge50, Me.colAge51, Me.colAge52, Me.colAge53, Me.colAge54, Me.colAge55, Me.colAge56, Me.colAge57, Me.colAge58, Me.colAge59, Me.colAge60, Me.colAge61, Me.colAge62, Me.colAge63, Me.colAge64, Me.colAge65, Me.colAge66, Me.colAge67, Me.colAge68, Me.colAge69, Me.colAge70, Me.colAge71, Me.colAge72, Me.colAge73, Me.colAge74, Me.colAge75, Me.colAge76, Me.colAge77, Me.colAge78, Me.colAge79, Me.colAge80, Me.colAge81, Me.colAge82, Me.colAge83, Me.colAge84, Me.colAge85, Me.colAge86, Me.colAge87})
        Me.GridView1.GridControl = Me.BaseGridControl
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsPrint.UsePrintStyles = False
        Me.GridView1.OptionsView.ColumnAutoWidth = False
        Me.GridView1.PreviewLineCount = 1
        '
        'colId
        '
        Me.colId.FieldName = "Id"
        Me.colId.Name = "colId"
        Me.colId.Visible = True
        Me.colId.VisibleIndex = 0
        '
        'colState
        '
        Me.colState.FieldName = "State"
        Me.colState.Name = "colState"
        Me.colState.Visible = True
        Me.colState.VisibleIndex = 1
        '
        'colPeriod
        '
        Me.colPeriod.FieldName = "Period"
        Me.colPeriod.Name = "colPeriod"
        Me.colPeriod.Visible = True
        Me.colPeriod.VisibleIndex = 2
        '
        'colSex
        '
        Me.colSex.FieldName = "Sex"
        Me.colSex.Name = "colSex"
        Me.colSex.Visible = True
        Me.colSex.VisibleIndex = 3
        '
        'colAge18
        '
        Me.colAge18.DisplayFormat.FormatString = "#,##0.000000"
        Me.colAge18.FieldName = "Age18"
        Me.colAge18.Name = "colAge18"
        Me.colAge18.Visible = True
        Me.colAge18.VisibleIndex = 4
        '
        'colAge36
        '
        Me.colAge36.DisplayFormat.FormatString = "#,##0.000000"
        Me.colAge36.FieldName = "Age36"
        Me.colAge36.Name = "colAge36"
        Me.colAge36.Visible = True
        Me.colAge36.VisibleIndex = 5
        '
        'colAge37
        '
        Me.colAge37.DisplayFormat.FormatString = "#,##0.000000"
        Me.colAge37.FieldName = "Age37"
        Me.colAge37.Name = "colAge37"
        Me.colAge37.Visible = True
        Me.colAge37.VisibleIndex = 6
        '
        'colAge38
        '
        Me.colAge38.DisplayFormat.FormatString = "#,##0.000000"
        Me.colAge38.FieldName = "Age38"
        Me.colAge38.Name = "colAge38"
        Me.colAge38.Visible = True
        Me.colAge38.VisibleIndex = 7
        '
        'colAge39
        '
        Me.colAge39.DisplayFormat.FormatString = "#,##0.000000"
        Me.colAge39.FieldName = "Age39"
        Me.colAge39.Name = "colAge39"
        Me.colAge39.Visible = True
        Me.colAge39.VisibleIndex = 8
        '
        'colAge40
        '
        Me.colAge40.DisplayFormat.FormatString = "#,##0.000000"
        Me.colAge40.FieldName = "Age40"
        Me.colAge40.Name = "colAge40"
        Me.colAge40.Visible = True
        Me.colAge40.VisibleIndex = 9
        '
        'colAge41
        '
        Me.colAge41.DisplayFormat.FormatString = "#,##0.000000"
        Me.colAge41.FieldName = "Age41"
        Me.colAge41.Name = "colAge41"
        Me.colAge41.Visible = True
        Me.colAge41.VisibleIndex = 10
        '
        'colAge42
        '
        Me.colAge42.DisplayFormat.FormatString = "#,##0.000000"
        Me.colAge42.FieldName = "Age42"
        Me.colAge42.Name = "colAge42"
        Me.colAge42.Visible = True
        Me.colAge42.VisibleIndex = 11
        '
        'colAge43
        '
        Me.colAge43.DisplayFormat.FormatString = "#,##0.000000"
        Me.colAge43.FieldName = "Age43"
        Me.colAge43.Name = "colAge43"
        Me.colAge43.Visible = True
        Me.colAge43.VisibleIndex = 12
        '
        'colAge44
        '
        Me.colAge44.DisplayFormat.FormatString = "#,##0.000000"
        Me.colAge44.FieldName = "Age44"
        Me.colAge44.Name = "colAge44"
        Me.colAge44.Visible = True
        Me.colAge44.VisibleIndex = 13
        '
        'colAge45
        '
        Me.colAge45.DisplayFormat.FormatString = "#,##0.000000"
        Me.colAge45.FieldName = "Age45"
        Me.colAge45.Name = "colAge45"
        Me.colAge45.Visible = True
        Me.colAge45.VisibleIndex = 14
        '
        'colAge46
        '
        Me.colAge46.DisplayFormat.FormatString = "#,##0.000000"
        Me.colAge46.FieldName = "Age46"
        Me.colAge46.Name = "colAge46"
        Me.colAge46.Visible = True
        Me.colAge46.VisibleIndex = 15
        '
        'colAge47
        '
        Me.colAge47.DisplayFormat.FormatString = "#,##0.000000"
        Me.colAge47.FieldName = "Age47"
        Me.colAge47.Name = "colAge47"
        Me.colAge47.Visible = True
        Me.colAge47.VisibleIndex = 16
        '
        'colAge48
        '
        Me.colAge48.DisplayFormat.FormatString = "#,##0.000000"
        Me.colAge48.FieldName = "Age48"
        Me.colAge48.Name = "colAge48"
        Me.colAge48.Visible = True
        Me.colAge48.VisibleIndex = 17
        '
        'colAge49
        '
        Me.colAge49.DisplayFormat.FormatString = "#,##0.000000"
        Me.colAge49.FieldName = "Age49"
        Me.colAge49.Name = "colAge49"
        Me.colAge49.Visible = True
        Me.colAge49.VisibleIndex = 18
        '
        'colAge50
        '
        Me.colAge50.DisplayFormat.FormatString = "#,##0.000000"
        Me.colAge50.FieldName = "Age50"
        Me.colAge50.Name = "colAge50"
        Me.colAge50.Visible = True
        Me.colAge50.VisibleIndex = 19
        '
        'colAge51
        '
        Me.colAge51.DisplayFormat.FormatString = "#,##0.000000"
        Me.colAge51.FieldName = "Age51"
        Me.colAge51.Name = "colAge51"
        Me.colAge51.Visible = True
        Me.colAge51.VisibleIndex = 20
        '
        'colAge52
        '
        Me.colAge52.DisplayFormat.FormatString = "#,##0.000000"
        Me.colAge52.FieldName = "Age52"
        Me.colAge52.Name = "colAge52"
        Me.colAge52.Visible = True
        Me.colAge52.VisibleIndex = 21
        '
        'colAge53
        '
        Me.colAge53.DisplayFormat.FormatString = "#,##0.000000"
        Me.colAge53.FieldName = "Age53"
        Me.colAge53.Name = "colAge53"
        Me.colAge53.Visible = True
        Me.colAge53.VisibleIndex = 22
        '
        'colAge54
        '
        Me.colAge54.DisplayFormat.FormatString = "#,##0.000000"
        Me.colAge54.FieldName = "Age54"
        Me.colAge54.Name = "colAge54"
        Me.colAge54.Visible = True
        Me.colAge54.VisibleIndex = 23
        '
        'colAge55
        '
        Me.colAge55.DisplayFormat.FormatString = "#,##0.000000"
        Me.colAge55.FieldName = "Age55"
        Me.colAge55.Name = "colAge55"
        Me.colAge55.Visible = True
        Me.colAge55.VisibleIndex = 24
        '
        'colAge56
        '
        Me.colAge56.DisplayFormat.FormatString = "#,##0.000000"
        Me.colAge56.FieldName = "Age56"
        Me.colAge56.Name = "colAge56"
        Me.colAge56.Visible = True
        Me.colAge56.VisibleIndex = 25
        '
        'colAge57
        '
        Me.colAge57.DisplayFormat.FormatString = "#,##0.000000"
        Me.colAge57.FieldName = "Age57"
        Me.colAge57.Name = "colAge57"
        Me.colAge57.Visible = True
        Me.colAge57.VisibleIndex = 26
        '
        'colAge58
        '
        Me.colAge58.DisplayFormat.FormatString = "#,##0.000000"
        Me.colAge58.FieldName = "Age58"
        Me.colAge58.Name = "colAge58"
        Me.colAge58.Visible = True
        Me.colAge58.VisibleIndex = 27
        '
        'colAge59
        '
        Me.colAge59.DisplayFormat.FormatString = "#,##0.000000"
        Me.colAge59.FieldName = "Age59"
        Me.colAge59.Name = "colAge59"
        Me.colAge59.Visible = True
        Me.colAge59.VisibleIndex = 28
        '
        'colAge60
        '
        Me.colAge60.DisplayFormat.FormatString = "#,##0.000000"
        Me.colAge60.FieldName = "Age60"
        Me.colAge60.Name = "colAge60"
        Me.colAge60.Visible = True
        Me.colAge60.VisibleIndex = 29
        '
        'colAge61
        '
        Me.colAge61.DisplayFormat.FormatString = "#,##0.000000"
        Me.colAge61.FieldName = "Age61"
        Me.colAge61.Name = "colAge61"
        Me.colAge61.Visible = True
        Me.colAge61.VisibleIndex = 30
        '
        'colAge62
        '
        Me.colAge62.DisplayFormat.FormatString = "#,##0.000000"
        Me.colAge62.FieldName = "Age62"
        Me.colAge62.Name = "colAge62"
        Me.colAge62.Visible = True
        Me.colAge62.VisibleIndex = 31
        '
        'colAge63
        '
        Me.colAge63.DisplayFormat.FormatString = "#,##0.000000"
        Me.colAge63.FieldName = "Age63"
        Me.colAge63.Name = "colAge63"
        Me.colAge63.Visible = True
        Me.colAge63.VisibleIndex = 32
        '
        'colAge64
        '
        Me.colAge64.DisplayFormat.FormatString = "#,##0.000000"
        Me.colAge64.FieldName = "Age64"
        Me.colAge64.Name = "colAge64"
        Me.colAge64.Visible = True
        Me.colAge64.VisibleIndex = 33
        '
        'colAge65
        '
        Me.colAge65.DisplayFormat.FormatString = "#,##0.000000"
        Me.colAge65.FieldName = "Age65"
        Me.colAge65.Name = "colAge65"
        Me.colAge65.Visible = True
        Me.colAge65.VisibleIndex = 34
        '
        'colAge66
        '
        Me.colAge66.DisplayFormat.FormatString = "#,##0.000000"
        Me.colAge66.FieldName = "Age66"
        Me.colAge66.Name = "colAge66"
        Me.colAge66.Visible = True
        Me.colAge66.VisibleIndex = 35
        '
        'colAge67
        '
        Me.colAge67.DisplayFormat.FormatString = "#,##0.000000"
        Me.colAge67.FieldName = "Age67"
        Me.colAge67.Name = "colAge67"
        Me.colAge67.Visible = True
        Me.colAge67.VisibleIndex = 36
        '
        'colAge68
        '
        Me.colAge68.DisplayFormat.FormatString = "#,##0.000000"
        Me.colAge68.FieldName = "Age68"
        Me.colAge68.Name = "colAge68"
        Me.colAge68.Visible = True
        Me.colAge68.VisibleIndex = 37
        '
        'colAge69
        '
        Me.colAge69.DisplayFormat.FormatString = "#,##0.000000"
        Me.colAge69.FieldName = "Age69"
        Me.colAge69.Name = "colAge69"
        Me.colAge69.Visible = True
        Me.colAge69.VisibleIndex = 38
        '
        'colAge70
        '
        Me.colAge70.DisplayFormat.FormatString = "#,##0.000000"
        Me.colAge70.FieldName = "Age70"
        Me.colAge70.Name = "colAge70"
        Me.colAge70.Visible = True
        Me.colAge70.VisibleIndex = 39
        '
        'colAge71
        '
        Me.colAge71.DisplayFormat.FormatString = "#,##0.000000"
        Me.colAge71.FieldName = "Age71"
        Me.colAge71.Name = "colAge71"
        Me.colAge71.Visible = True
        Me.colAge71.VisibleIndex = 40
        '
        'colAge72
        '
        Me.colAge72.DisplayFormat.FormatString = "#,##0.000000"
        Me.colAge72.FieldName = "Age72"
        Me.colAge72.Name = "colAge72"
        Me.colAge72.Visible = True
        Me.colAge72.VisibleIndex = 41
        '
        'colAge73
        '
        Me.colAge73.DisplayFormat.FormatString = "#,##0.000000"
        Me.colAge73.FieldName = "Age73"
        Me.colAge73.Name = "colAge73"
        Me.colAge73.Visible = True
        Me.colAge73.VisibleIndex = 42
        '
        'colAge74
        '
        Me.colAge74.DisplayFormat.FormatString = "#,##0.000000"
        Me.colAge74.FieldName = "Age74"
        Me.colAge74.Name = "colAge74"
        Me.colAge74.Visible = True
        Me.colAge74.VisibleIndex = 43
        '
        'colAge75
        '
        Me.colAge75.DisplayFormat.FormatString = "#,##0.000000"
        Me.colAge75.FieldName = "Age75"
        Me.colAge75.Name = "colAge75"
        Me.colAge75.Visible = True
        Me.colAge75.VisibleIndex = 44
        '
        'colAge76
        '
        Me.colAge76.DisplayFormat.FormatString = "#,##0.000000"
        Me.colAge76.FieldName = "Age76"
        Me.colAge76.Name = "colAge76"
        Me.colAge76.Visible = True
        Me.colAge76.VisibleIndex = 45
        '
        'colAge77
        '
        Me.colAge77.DisplayFormat.FormatString = "#,##0.000000"
        Me.colAge77.FieldName = "Age77"
        Me.colAge77.Name = "colAge77"
        Me.colAge77.Visible = True
        Me.colAge77.VisibleIndex = 46
        '
        'colAge78
        '
        Me.colAge78.DisplayFormat.FormatString = "#,##0.000000"
        Me.colAge78.FieldName = "Age78"
        Me.colAge78.Name = "colAge78"
        Me.colAge78.Visible = True
        Me.colAge78.VisibleIndex = 47
        '
        'colAge79
        '
        Me.colAge79.DisplayFormat.FormatString = "#,##0.000000"
        Me.colAge79.FieldName = "Age79"
        Me.colAge79.Name = "colAge79"
        Me.colAge79.Visible = True
        Me.colAge79.VisibleIndex = 48
        '
        'colAge80
        '
        Me.colAge80.DisplayFormat.FormatString = "#,##0.000000"
        Me.colAge80.FieldName = "Age80"
        Me.colAge80.Name = "colAge80"
        Me.colAge80.Visible = True
        Me.colAge80.VisibleIndex = 49
        '
        'colAge81
        '
        Me.colAge81.DisplayFormat.FormatString = "#,##0.000000"
        Me.colAge81.FieldName = "Age81"
        Me.colAge81.Name = "colAge81"
        Me.colAge81.Visible = True
        Me.colAge81.VisibleIndex = 50
        '
        'colAge82
        '
        Me.colAge82.DisplayFormat.FormatString = "#,##0.000000"
        Me.colAge82.FieldName = "Age82"
        Me.colAge82.Name = "colAge82"
        Me.colAge82.Visible = True
        Me.colAge82.VisibleIndex = 51
        '
        'colAge83
        '
        Me.colAge83.DisplayFormat.FormatString = "#,##0.000000"
        Me.colAge83.FieldName = "Age83"
        Me.colAge83.Name = "colAge83"
        Me.colAge83.Visible = True
        Me.colAge83.VisibleIndex = 52
        '
        'colAge84
        '
        Me.colAge84.DisplayFormat.FormatString = "#,##0.000000"
        Me.colAge84.FieldName = "Age84"
        Me.colAge84.Name = "colAge84"
        Me.colAge84.Visible = True
        Me.colAge84.VisibleIndex = 53
        '
        'colAge85
        '
        Me.colAge85.DisplayFormat.FormatString = "#,##0.000000"
        Me.colAge85.FieldName = "Age85"
        Me.colAge85.Name = "colAge85"
        Me.colAge85.Visible = True
        Me.colAge85.VisibleIndex = 54
        '
        'colAge86
        '
        Me.colAge86.DisplayFormat.FormatString = "#,##0.000000"
        Me.colAge86.FieldName = "Age86"
        Me.colAge86.Name = "colAge86"
        Me.colAge86.Visible = True
        Me.colAge86.VisibleIndex = 55
        '
        'colAge87
        '
        Me.colAge87.DisplayFormat.FormatString = "#,##0.000000"
        Me.colAge87.FieldName = "Age87"
        Me.colAge87.Name = "colAge87"
        Me.colAge87.Visible = True
        Me.colAge87.VisibleIndex = 56
        '
        'XtraTabPage2
        '
        Me.XtraTabPage2.Controls.Add(Me.InflationGridControl)
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.Size = New System.Drawing.Size(779, 479)
        Me.XtraTabPage2.Text = "Inflation"
        '
        'InflationGridControl
        '
        Me.InflationGridControl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.InflationGridControl.Location = New System.Drawing.Point(0, 0)
        Me.InflationGridControl.MainView = Me.GridView2
        Me.InflationGridControl.Name = "InflationGridControl"
        Me.InflationGridControl.Size = New System.Drawing.Size(837, 201)
        Me.InflationGridControl.TabIndex = 1
        Me.InflationGridControl.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView2})
        '
        'GridView2
        '
        Me.GridView2.BestFitMaxRowCount = 10
        Me.GridView2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colId1, Me.colState1, Me.colAge, Me.colSex1, Me.colInflationType, Me.colInflationTerm, Me.colPercent100, Me.colPercent125, Me.colPercent150, Me.colPercent175, Me.colPercent200, Me.colPercent225, Me.colPercent250, Me.colPercent275, Me.colPercent300, Me.colPercent325, Me.colPercent350, Me.colPercent375, Me.colPercent400, Me.colPercent425, Me.colPercent450, Me.colPercent475, Me.colPercent500})
        Me.GridView2.GridControl = Me.InflationGridControl
        Me.GridView2.Name = "GridView2"
        Me.GridView2.OptionsPrint.UsePrintStyles = False
        Me.GridView2.OptionsView.ColumnAutoWidth = False
        Me.GridView2.PreviewLineCount = 1
        '
        'colId1
        '
        Me.colId1.FieldName = "Id"
        Me.colId1.Name = "colId1"
        Me.colId1.Visible = True
        Me.colId1.VisibleIndex = 0
        '
        'colState1
        '
        Me.colState1.FieldName = "State"
        Me.colState1.Name = "colState1"
        Me.colState1.Visible = True
        Me.colState1.VisibleIndex = 1
        '
        'colAge
        '
        Me.colAge.FieldName = "Age"
        Me.colAge.Name = "colAge"
        Me.colAge.Visible = True
        Me.colAge.VisibleIndex = 2
        '
        'colSex1
        '
        Me.colSex1.FieldName = "Sex"
        Me.colSex1.Name = "colSex1"
        Me.colSex1.Visible = True
        Me.colSex1.VisibleIndex = 3
        '
        'colInflationType
        '
        Me.colInflationType.FieldName = "InflationType"
        Me.colInflationType.Name = "colInflationType"
        Me.colInflationType.Visible = True
        Me.colInflationType.VisibleIndex = 4
        '
        'colInflationTerm
        '
        Me.colInflationTerm.FieldName = "InflationTerm"
        Me.colInflationTerm.Name = "colInflationTerm"
        Me.colInflationTerm.Visible = True
        Me.colInflationTerm.VisibleIndex = 5
        '
        'colPercent100
        '
        Me.colPercent100.DisplayFormat.FormatString = "n3"
        Me.colPercent100.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPercent100.FieldName = "Percent100"
        Me.colPercent100.Name = "colPercent100"
        Me.colPercent100.Visible = True
        Me.colPercent100.VisibleIndex = 6
        '
        'colPercent125
        '
        Me.colPercent125.DisplayFormat.FormatString = "n3"
        Me.colPercent125.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPercent125.FieldName = "Percent125"
        Me.colPercent125.Name = "colPercent125"
        Me.colPercent125.Visible = True
        Me.colPercent125.VisibleIndex = 7
        '
        'colPercent150
        '
        Me.colPercent150.DisplayFormat.FormatString = "n3"
        Me.colPercent150.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPercent150.FieldName = "Percent150"
        Me.colPercent150.Name = "colPercent150"
        Me.colPercent150.Visible = True
        Me.colPercent150.VisibleIndex = 8
        '
        'colPercent175
        '
        Me.colPercent175.DisplayFormat.FormatString = "n3"
        Me.colPercent175.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPercent175.FieldName = "Percent175"
        Me.colPercent175.Name = "colPercent175"
        Me.colPercent175.Visible = True
        Me.colPercent175.VisibleIndex = 9
        '
        'colPercent200
        '
        Me.colPercent200.DisplayFormat.FormatString = "n3"
        Me.colPercent200.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPercent200.FieldName = "Percent200"
        Me.colPercent200.Name = "colPercent200"
        Me.colPercent200.Visible = True
        Me.colPercent200.VisibleIndex = 10
        '
        'colPercent225
        '
        Me.colPercent225.DisplayFormat.FormatString = "n3"
        Me.colPercent225.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPercent225.FieldName = "Percent225"
        Me.colPercent225.Name = "colPercent225"
        Me.colPercent225.Visible = True
        Me.colPercent225.VisibleIndex = 11
        '
        'colPercent250
        '
        Me.colPercent250.DisplayFormat.FormatString = "n3"
        Me.colPercent250.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPercent250.FieldName = "Percent250"
        Me.colPercent250.Name = "colPercent250"
        Me.colPercent250.Visible = True
        Me.colPercent250.VisibleIndex = 12
        '
        'colPercent275
        '
        Me.colPercent275.DisplayFormat.FormatString = "n3"
        Me.colPercent275.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPercent275.FieldName = "Percent275"
        Me.colPercent275.Name = "colPercent275"
        Me.colPercent275.Visible = True
        Me.colPercent275.VisibleIndex = 13
        '
        'colPercent300
        '
        Me.colPercent300.DisplayFormat.FormatString = "n3"
        Me.colPercent300.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPercent300.FieldName = "Percent300"
        Me.colPercent300.Name = "colPercent300"
        Me.colPercent300.Visible = True
        Me.colPercent300.VisibleIndex = 14
        '
        'colPercent325
        '
        Me.colPercent325.DisplayFormat.FormatString = "n3"
        Me.colPercent325.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPercent325.FieldName = "Percent325"
        Me.colPercent325.Name = "colPercent325"
        Me.colPercent325.Visible = True
        Me.colPercent325.VisibleIndex = 15
        '
        'colPercent350
        '
        Me.colPercent350.DisplayFormat.FormatString = "n3"
        Me.colPercent350.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPercent350.FieldName = "Percent350"
        Me.colPercent350.Name = "colPercent350"
        Me.colPercent350.Visible = True
        Me.colPercent350.VisibleIndex = 16
        '
        'colPercent375
        '
        Me.colPercent375.DisplayFormat.FormatString = "n3"
        Me.colPercent375.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPercent375.FieldName = "Percent375"
        Me.colPercent375.Name = "colPercent375"
        Me.colPercent375.Visible = True
        Me.colPercent375.VisibleIndex = 17
        '
        'colPercent400
        '
        Me.colPercent400.DisplayFormat.FormatString = "n3"
        Me.colPercent400.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPercent400.FieldName = "Percent400"
        Me.colPercent400.Name = "colPercent400"
        Me.colPercent400.Visible = True
        Me.colPercent400.VisibleIndex = 18
        '
        'colPercent425
        '
        Me.colPercent425.DisplayFormat.FormatString = "n3"
        Me.colPercent425.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPercent425.FieldName = "Percent425"
        Me.colPercent425.Name = "colPercent425"
        Me.colPercent425.Visible = True
        Me.colPercent425.VisibleIndex = 19
        '
        'colPercent450
        '
        Me.colPercent450.DisplayFormat.FormatString = "n3"
        Me.colPercent450.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPercent450.FieldName = "Percent450"
        Me.colPercent450.Name = "colPercent450"
        Me.colPercent450.Visible = True
        Me.colPercent450.VisibleIndex = 20
        '
        'colPercent475
        '
        Me.colPercent475.DisplayFormat.FormatString = "n3"
        Me.colPercent475.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPercent475.FieldName = "Percent475"
        Me.colPercent475.Name = "colPercent475"
        Me.colPercent475.Visible = True
        Me.colPercent475.VisibleIndex = 21
        '
        'colPercent500
        '
        Me.colPercent500.DisplayFormat.FormatString = "n3"
        Me.colPercent500.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPercent500.FieldName = "Percent500"
        Me.colPercent500.Name = "colPercent500"
        Me.colPercent500.Visible = True
        Me.colPercent500.VisibleIndex = 22
        '
        'XtraTabPage3
        '
        Me.XtraTabPage3.Controls.Add(Me.MiscGridControl)
        Me.XtraTabPage3.Name = "XtraTabPage3"
        Me.XtraTabPage3.Size = New System.Drawing.Size(779, 479)
        Me.XtraTabPage3.Text = "Misc"
        '
        'MiscGridControl
        '
        Me.MiscGridControl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MiscGridControl.Location = New System.Drawing.Point(0, 0)
        Me.MiscGridControl.MainView = Me.GridView3
        Me.MiscGridControl.Name = "MiscGridControl"
        Me.MiscGridControl.Size = New System.Drawing.Size(837, 201)
        Me.MiscGridControl.TabIndex = 0
        Me.MiscGridControl.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView3})
        '
        'GridView3
        '
        Me.GridView3.BestFitMaxRowCount = 10
        Me.GridView3.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colId2, Me.colState2, Me.colElimDays0, Me.colElimDays30, Me.colElimDays60, Me.colElimDays90, Me.colElimDays180, Me.colElimDays365, Me.colHhcBasicHhcOptionPercent50, Me.colHhcBasicHhcOptionPercent75, Me.colHhcBasicHhcOptionPercent100, Me.colHhcProfessionalHhcOptionPercent50, Me.colHhcProfessionalHhcOptionPercent75, Me.colHhcProfessionalHhcOptionPercent100, Me.colHhcElimWaiverNone, Me.colHhcElimWaiverYesElimDays0, Me.colHhcElimWaiverYesElimDays30, Me.colHhcElimWaiverYesElimDays60, Me.colHhcElimWaiverYesElimDays90, Me.colHhcElimWaiverYesElimDays180, Me.colHhcElimWaiverYesElimDays365, Me.colSharedCareNone, Me.colSharedCarePeriodDays720, Me.colSharedCarePeriodDays1080, Me.colSharedCarePeriodDays1440, Me.colSharedCarePeriodDays1800, Me.colSharedCarePeriodDays2160, Me.colSharedCarePeriodDays2880, Me.colSecurityNone, Me.colSecurityYes, Me.colJointWopNone, Me.colJointWopYes, Me.colCashNone, Me.colCashPercent30HhcOptionPercent50, Me.colCashPercent30HhcOptionPercent75, Me.colCashPercent30HhcOptionPercent100, Me.colCashPercent40HhcOptionPercent50, Me.colCashPercent40HhcOptionPercent75, Me.colCashPercent40HhcOptionPercent100, Me.colSurvivorshipNone, Me.colSurvivorshipDays2520, Me.colSurvivorshipDays2880, Me.colSurvivorshipDays3600, Me.colAlfOptionPercent50, Me.colAlfOptionPercent60, Me.colAlfOptionPercent70, Me.colAlfOptionPercent75, Me.colAlfOptionPercent80, Me.colAlfOptionPercent100, Me.colModeAnnual, Me.colModeSemiAnnual, Me.colModeQuarterly, Me.colModeMonthly, Me.colModeCreditCard, Me.colRateclassPreferred, Me.colRateclassSelect, Me.colRateclassClassI, Me.colRateclassClassII, Me.colProducerDiscountNone, Me.colProducerDiscountPercent5, Me.colAssociationDiscountNone, Me.colAssociationDiscountPercent5, Me.colPartnersBothInsured, Me.colPartnersOneInsured, Me.colPartnersNone})
        Me.GridView3.GridControl = Me.MiscGridControl
        Me.GridView3.Name = "GridView3"
        Me.GridView3.OptionsPrint.UsePrintStyles = False
        Me.GridView3.OptionsView.ColumnAutoWidth = False
        Me.GridView3.PreviewLineCount = 1
        '
        'colId2
        '
        Me.colId2.FieldName = "Id"
        Me.colId2.Name = "colId2"
        Me.colId2.Visible = True
        Me.colId2.VisibleIndex = 0
        '
        'colState2
        '
        Me.colState2.FieldName = "State"
        Me.colState2.Name = "colState2"
        Me.colState2.Visible = True
        Me.colState2.VisibleIndex = 1
        '
        'colElimDays0
        '
        Me.colElimDays0.DisplayFormat.FormatString = "n3"
        Me.colElimDays0.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colElimDays0.FieldName = "ElimDays0"
        Me.colElimDays0.Name = "colElimDays0"
        Me.colElimDays0.Visible = True
        Me.colElimDays0.VisibleIndex = 2
        '
        'colElimDays30
        '
        Me.colElimDays30.DisplayFormat.FormatString = "n3"
        Me.colElimDays30.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colElimDays30.FieldName = "ElimDays30"
        Me.colElimDays30.Name = "colElimDays30"
        Me.colElimDays30.Visible = True
        Me.colElimDays30.VisibleIndex = 3
        '
        'colElimDays60
        '
        Me.colElimDays60.DisplayFormat.FormatString = "n3"
        Me.colElimDays60.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colElimDays60.FieldName = "ElimDays60"
        Me.colElimDays60.Name = "colElimDays60"
        Me.colElimDays60.Visible = True
        Me.colElimDays60.VisibleIndex = 4
        '
        'colElimDays90
        '
        Me.colElimDays90.DisplayFormat.FormatString = "n3"
        Me.colElimDays90.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colElimDays90.FieldName = "ElimDays90"
        Me.colElimDays90.Name = "colElimDays90"
        Me.colElimDays90.Visible = True
        Me.colElimDays90.VisibleIndex = 5
        '
        'colElimDays180
        '
        Me.colElimDays180.DisplayFormat.FormatString = "n3"
        Me.colElimDays180.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colElimDays180.FieldName = "ElimDays180"
        Me.colElimDays180.Name = "colElimDays180"
        Me.colElimDays180.Visible = True
        Me.colElimDays180.VisibleIndex = 6
        '
        'colElimDays365
        '
        Me.colElimDays365.DisplayFormat.FormatString = "n3"
        Me.colElimDays365.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colElimDays365.FieldName = "ElimDays365"
        Me.colElimDays365.Name = "colElimDays365"
        Me.colElimDays365.Visible = True
        Me.colElimDays365.VisibleIndex = 7
        '
        'colHhcBasicHhcOptionPercent50
        '
        Me.colHhcBasicHhcOptionPercent50.DisplayFormat.FormatString = "n3"
        Me.colHhcBasicHhcOptionPercent50.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colHhcBasicHhcOptionPercent50.FieldName = "HhcBasicHhcOptionPercent50"
        Me.colHhcBasicHhcOptionPercent50.Name = "colHhcBasicHhcOptionPercent50"
        Me.colHhcBasicHhcOptionPercent50.Visible = True
        Me.colHhcBasicHhcOptionPercent50.VisibleIndex = 8
        '
        'colHhcBasicHhcOptionPercent75
        '
        Me.colHhcBasicHhcOptionPercent75.DisplayFormat.FormatString = "n3"
        Me.colHhcBasicHhcOptionPercent75.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colHhcBasicHhcOptionPercent75.FieldName = "HhcBasicHhcOptionPercent75"
        Me.colHhcBasicHhcOptionPercent75.Name = "colHhcBasicHhcOptionPercent75"
        Me.colHhcBasicHhcOptionPercent75.Visible = True
        Me.colHhcBasicHhcOptionPercent75.VisibleIndex = 9
        '
        'colHhcBasicHhcOptionPercent100
        '
        Me.colHhcBasicHhcOptionPercent100.DisplayFormat.FormatString = "n3"
        Me.colHhcBasicHhcOptionPercent100.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colHhcBasicHhcOptionPercent100.FieldName = "HhcBasicHhcOptionPercent100"
        Me.colHhcBasicHhcOptionPercent100.Name = "colHhcBasicHhcOptionPercent100"
        Me.colHhcBasicHhcOptionPercent100.Visible = True
        Me.colHhcBasicHhcOptionPercent100.VisibleIndex = 10
        '
        'colHhcProfessionalHhcOptionPercent50
        '
        Me.colHhcProfessionalHhcOptionPercent50.DisplayFormat.FormatString = "n3"
        Me.colHhcProfessionalHhcOptionPercent50.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colHhcProfessionalHhcOptionPercent50.FieldName = "HhcProfessionalHhcOptionPercent50"
        Me.colHhcProfessionalHhcOptionPercent50.Name = "colHhcProfessionalHhcOptionPercent50"
        Me.colHhcProfessionalHhcOptionPercent50.Visible = True
        Me.colHhcProfessionalHhcOptionPercent50.VisibleIndex = 11
        '
        'colHhcProfessionalHhcOptionPercent75
        '
        Me.colHhcProfessionalHhcOptionPercent75.DisplayFormat.FormatString = "n3"
        Me.colHhcProfessionalHhcOptionPercent75.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colHhcProfessionalHhcOptionPercent75.FieldName = "HhcProfessionalHhcOptionPercent75"
        Me.colHhcProfessionalHhcOptionPercent75.Name = "colHhcProfessionalHhcOptionPercent75"
        Me.colHhcProfessionalHhcOptionPercent75.Visible = True
        Me.colHhcProfessionalHhcOptionPercent75.VisibleIndex = 12
        '
        'colHhcProfessionalHhcOptionPercent100
        '
        Me.colHhcProfessionalHhcOptionPercent100.DisplayFormat.FormatString = "n3"
        Me.colHhcProfessionalHhcOptionPercent100.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colHhcProfessionalHhcOptionPercent100.FieldName = "HhcProfessionalHhcOptionPercent100"
        Me.colHhcProfessionalHhcOptionPercent100.Name = "colHhcProfessionalHhcOptionPercent100"
        Me.colHhcProfessionalHhcOptionPercent100.Visible = True
        Me.colHhcProfessionalHhcOptionPercent100.VisibleIndex = 13
        '
        'colHhcElimWaiverNone
        '
        Me.colHhcElimWaiverNone.DisplayFormat.FormatString = "n3"
        Me.colHhcElimWaiverNone.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colHhcElimWaiverNone.FieldName = "HhcElimWaiverNone"
        Me.colHhcElimWaiverNone.Name = "colHhcElimWaiverNone"
        Me.colHhcElimWaiverNone.Visible = True
        Me.colHhcElimWaiverNone.VisibleIndex = 14
        '
        'colHhcElimWaiverYesElimDays0
        '
        Me.colHhcElimWaiverYesElimDays0.DisplayFormat.FormatString = "n3"
        Me.colHhcElimWaiverYesElimDays0.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colHhcElimWaiverYesElimDays0.FieldName = "HhcElimWaiverYesElimDays0"
        Me.colHhcElimWaiverYesElimDays0.Name = "colHhcElimWaiverYesElimDays0"
        Me.colHhcElimWaiverYesElimDays0.Visible = True
        Me.colHhcElimWaiverYesElimDays0.VisibleIndex = 15
        '
        'colHhcElimWaiverYesElimDays30
        '
        Me.colHhcElimWaiverYesElimDays30.DisplayFormat.FormatString = "n3"
        Me.colHhcElimWaiverYesElimDays30.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colHhcElimWaiverYesElimDays30.FieldName = "HhcElimWaiverYesElimDays30"
        Me.colHhcElimWaiverYesElimDays30.Name = "colHhcElimWaiverYesElimDays30"
        Me.colHhcElimWaiverYesElimDays30.Visible = True
        Me.colHhcElimWaiverYesElimDays30.VisibleIndex = 16
        '
        'colHhcElimWaiverYesElimDays60
        '
        Me.colHhcElimWaiverYesElimDays60.DisplayFormat.FormatString = "n3"
        Me.colHhcElimWaiverYesElimDays60.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colHhcElimWaiverYesElimDays60.FieldName = "HhcElimWaiverYesElimDays60"
        Me.colHhcElimWaiverYesElimDays60.Name = "colHhcElimWaiverYesElimDays60"
        Me.colHhcElimWaiverYesElimDays60.Visible = True
        Me.colHhcElimWaiverYesElimDays60.VisibleIndex = 17
        '
        'colHhcElimWaiverYesElimDays90
        '
        Me.colHhcElimWaiverYesElimDays90.DisplayFormat.FormatString = "n3"
        Me.colHhcElimWaiverYesElimDays90.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colHhcElimWaiverYesElimDays90.FieldName = "HhcElimWaiverYesElimDays90"
        Me.colHhcElimWaiverYesElimDays90.Name = "colHhcElimWaiverYesElimDays90"
        Me.colHhcElimWaiverYesElimDays90.Visible = True
        Me.colHhcElimWaiverYesElimDays90.VisibleIndex = 18
        '
        'colHhcElimWaiverYesElimDays180
        '
        Me.colHhcElimWaiverYesElimDays180.DisplayFormat.FormatString = "n3"
        Me.colHhcElimWaiverYesElimDays180.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colHhcElimWaiverYesElimDays180.FieldName = "HhcElimWaiverYesElimDays180"
        Me.colHhcElimWaiverYesElimDays180.Name = "colHhcElimWaiverYesElimDays180"
        Me.colHhcElimWaiverYesElimDays180.Visible = True
        Me.colHhcElimWaiverYesElimDays180.VisibleIndex = 19
        '
        'colHhcElimWaiverYesElimDays365
        '
        Me.colHhcElimWaiverYesElimDays365.DisplayFormat.FormatString = "n3"
        Me.colHhcElimWaiverYesElimDays365.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colHhcElimWaiverYesElimDays365.FieldName = "HhcElimWaiverYesElimDays365"
        Me.colHhcElimWaiverYesElimDays365.Name = "colHhcElimWaiverYesElimDays365"
        Me.colHhcElimWaiverYesElimDays365.Visible = True
        Me.colHhcElimWaiverYesElimDays365.VisibleIndex = 20
        '
        'colSharedCareNone
        '
        Me.colSharedCareNone.DisplayFormat.FormatString = "n3"
        Me.colSharedCareNone.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colSharedCareNone.FieldName = "SharedCareNone"
        Me.colSharedCareNone.Name = "colSharedCareNone"
        Me.colSharedCareNone.Visible = True
        Me.colSharedCareNone.VisibleIndex = 21
        '
        'colSharedCarePeriodDays720
        '
        Me.colSharedCarePeriodDays720.DisplayFormat.FormatString = "n3"
        Me.colSharedCarePeriodDays720.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colSharedCarePeriodDays720.FieldName = "SharedCarePeriodDays720"
        Me.colSharedCarePeriodDays720.Name = "colSharedCarePeriodDays720"
        Me.colSharedCarePeriodDays720.Visible = True
        Me.colSharedCarePeriodDays720.VisibleIndex = 22
        '
        'colSharedCarePeriodDays1080
        '
        Me.colSharedCarePeriodDays1080.DisplayFormat.FormatString = "n3"
        Me.colSharedCarePeriodDays1080.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colSharedCarePeriodDays1080.FieldName = "SharedCarePeriodDays1080"
        Me.colSharedCarePeriodDays1080.Name = "colSharedCarePeriodDays1080"
        Me.colSharedCarePeriodDays1080.Visible = True
        Me.colSharedCarePeriodDays1080.VisibleIndex = 23
        '
        'colSharedCarePeriodDays1440
        '
        Me.colSharedCarePeriodDays1440.DisplayFormat.FormatString = "n3"
        Me.colSharedCarePeriodDays1440.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colSharedCarePeriodDays1440.FieldName = "SharedCarePeriodDays1440"
        Me.colSharedCarePeriodDays1440.Name = "colSharedCarePeriodDays1440"
        Me.colSharedCarePeriodDays1440.Visible = True
        Me.colSharedCarePeriodDays1440.VisibleIndex = 24
        '
        'colSharedCarePeriodDays1800
        '
        Me.colSharedCarePeriodDays1800.DisplayFormat.FormatString = "n3"
        Me.colSharedCarePeriodDays1800.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colSharedCarePeriodDays1800.FieldName = "SharedCarePeriodDays1800"
        Me.colSharedCarePeriodDays1800.Name = "colSharedCarePeriodDays1800"
        Me.colSharedCarePeriodDays1800.Visible = True
        Me.colSharedCarePeriodDays1800.VisibleIndex = 25
        '
        'colSharedCarePeriodDays2160
        '
        Me.colSharedCarePeriodDays2160.DisplayFormat.FormatString = "n3"
        Me.colSharedCarePeriodDays2160.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colSharedCarePeriodDays2160.FieldName = "SharedCarePeriodDays2160"
        Me.colSharedCarePeriodDays2160.Name = "colSharedCarePeriodDays2160"
        Me.colSharedCarePeriodDays2160.Visible = True
        Me.colSharedCarePeriodDays2160.VisibleIndex = 26
        '
        'colSharedCarePeriodDays2880
        '
        Me.colSharedCarePeriodDays2880.DisplayFormat.FormatString = "n3"
        Me.colSharedCarePeriodDays2880.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colSharedCarePeriodDays2880.FieldName = "SharedCarePeriodDays2880"
        Me.colSharedCarePeriodDays2880.Name = "colSharedCarePeriodDays2880"
        Me.colSharedCarePeriodDays2880.Visible = True
        Me.colSharedCarePeriodDays2880.VisibleIndex = 27
        '
        'colSecurityNone
        '
        Me.colSecurityNone.DisplayFormat.FormatString = "n3"
        Me.colSecurityNone.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colSecurityNone.FieldName = "SecurityNone"
        Me.colSecurityNone.Name = "colSecurityNone"
        Me.colSecurityNone.Visible = True
        Me.colSecurityNone.VisibleIndex = 28
        '
        'colSecurityYes
        '
        Me.colSecurityYes.DisplayFormat.FormatString = "n3"
        Me.colSecurityYes.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colSecurityYes.FieldName = "SecurityYes"
        Me.colSecurityYes.Name = "colSecurityYes"
        Me.colSecurityYes.Visible = True
        Me.colSecurityYes.VisibleIndex = 29
        '
        'colJointWopNone
        '
        Me.colJointWopNone.DisplayFormat.FormatString = "n3"
        Me.colJointWopNone.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colJointWopNone.FieldName = "JointWopNone"
        Me.colJointWopNone.Name = "colJointWopNone"
        Me.colJointWopNone.Visible = True
        Me.colJointWopNone.VisibleIndex = 30
        '
        'colJointWopYes
        '
        Me.colJointWopYes.DisplayFormat.FormatString = "n3"
        Me.colJointWopYes.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colJointWopYes.FieldName = "JointWopYes"
        Me.colJointWopYes.Name = "colJointWopYes"
        Me.colJointWopYes.Visible = True
        Me.colJointWopYes.VisibleIndex = 31
        '
        'colCashNone
        '
        Me.colCashNone.DisplayFormat.FormatString = "n3"
        Me.colCashNone.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCashNone.FieldName = "CashNone"
        Me.colCashNone.Name = "colCashNone"
        Me.colCashNone.Visible = True
        Me.colCashNone.VisibleIndex = 32
        '
        'colCashPercent30HhcOptionPercent50
        '
        Me.colCashPercent30HhcOptionPercent50.DisplayFormat.FormatString = "n3"
        Me.colCashPercent30HhcOptionPercent50.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCashPercent30HhcOptionPercent50.FieldName = "CashPercent30HhcOptionPercent50"
        Me.colCashPercent30HhcOptionPercent50.Name = "colCashPercent30HhcOptionPercent50"
        Me.colCashPercent30HhcOptionPercent50.Visible = True
        Me.colCashPercent30HhcOptionPercent50.VisibleIndex = 33
        '
        'colCashPercent30HhcOptionPercent75
        '
        Me.colCashPercent30HhcOptionPercent75.DisplayFormat.FormatString = "n3"
        Me.colCashPercent30HhcOptionPercent75.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCashPercent30HhcOptionPercent75.FieldName = "CashPercent30HhcOptionPercent75"
        Me.colCashPercent30HhcOptionPercent75.Name = "colCashPercent30HhcOptionPercent75"
        Me.colCashPercent30HhcOptionPercent75.Visible = True
        Me.colCashPercent30HhcOptionPercent75.VisibleIndex = 34
        '
        'colCashPercent30HhcOptionPercent100
        '
        Me.colCashPercent30HhcOptionPercent100.DisplayFormat.FormatString = "n3"
        Me.colCashPercent30HhcOptionPercent100.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCashPercent30HhcOptionPercent100.FieldName = "CashPercent30HhcOptionPercent100"
        Me.colCashPercent30HhcOptionPercent100.Name = "colCashPercent30HhcOptionPercent100"
        Me.colCashPercent30HhcOptionPercent100.Visible = True
        Me.colCashPercent30HhcOptionPercent100.VisibleIndex = 35
        '
        'colCashPercent40HhcOptionPercent50
        '
        Me.colCashPercent40HhcOptionPercent50.DisplayFormat.FormatString = "n3"
        Me.colCashPercent40HhcOptionPercent50.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCashPercent40HhcOptionPercent50.FieldName = "CashPercent40HhcOptionPercent50"
        Me.colCashPercent40HhcOptionPercent50.Name = "colCashPercent40HhcOptionPercent50"
        Me.colCashPercent40HhcOptionPercent50.Visible = True
        Me.colCashPercent40HhcOptionPercent50.VisibleIndex = 36
        '
        'colCashPercent40HhcOptionPercent75
        '
        Me.colCashPercent40HhcOptionPercent75.DisplayFormat.FormatString = "n3"
        Me.colCashPercent40HhcOptionPercent75.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCashPercent40HhcOptionPercent75.FieldName = "CashPercent40HhcOptionPercent75"
        Me.colCashPercent40HhcOptionPercent75.Name = "colCashPercent40HhcOptionPercent75"
        Me.colCashPercent40HhcOptionPercent75.Visible = True
        Me.colCashPercent40HhcOptionPercent75.VisibleIndex = 37
        '
        'colCashPercent40HhcOptionPercent100
        '
        Me.colCashPercent40HhcOptionPercent100.DisplayFormat.FormatString = "n3"
        Me.colCashPercent40HhcOptionPercent100.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCashPercent40HhcOptionPercent100.FieldName = "CashPercent40HhcOptionPercent100"
        Me.colCashPercent40HhcOptionPercent100.Name = "colCashPercent40HhcOptionPercent100"
        Me.colCashPercent40HhcOptionPercent100.Visible = True
        Me.colCashPercent40HhcOptionPercent100.VisibleIndex = 38
        '
        'colSurvivorshipNone
        '
        Me.colSurvivorshipNone.DisplayFormat.FormatString = "n3"
        Me.colSurvivorshipNone.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colSurvivorshipNone.FieldName = "SurvivorshipNone"
        Me.colSurvivorshipNone.Name = "colSurvivorshipNone"
        Me.colSurvivorshipNone.Visible = True
        Me.colSurvivorshipNone.VisibleIndex = 39
        '
        'colSurvivorshipDays2520
        '
        Me.colSurvivorshipDays2520.DisplayFormat.FormatString = "n3"
        Me.colSurvivorshipDays2520.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colSurvivorshipDays2520.FieldName = "SurvivorshipDays2520"
        Me.colSurvivorshipDays2520.Name = "colSurvivorshipDays2520"
        Me.colSurvivorshipDays2520.Visible = True
        Me.colSurvivorshipDays2520.VisibleIndex = 40
        '
        'colSurvivorshipDays2880
        '
        Me.colSurvivorshipDays2880.DisplayFormat.FormatString = "n3"
        Me.colSurvivorshipDays2880.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colSurvivorshipDays2880.FieldName = "SurvivorshipDays2880"
        Me.colSurvivorshipDays2880.Name = "colSurvivorshipDays2880"
        Me.colSurvivorshipDays2880.Visible = True
        Me.colSurvivorshipDays2880.VisibleIndex = 41
        '
        'colSurvivorshipDays3600
        '
        Me.colSurvivorshipDays3600.DisplayFormat.FormatString = "n3"
        Me.colSurvivorshipDays3600.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colSurvivorshipDays3600.FieldName = "SurvivorshipDays3600"
        Me.colSurvivorshipDays3600.Name = "colSurvivorshipDays3600"
        Me.colSurvivorshipDays3600.Visible = True
        Me.colSurvivorshipDays3600.VisibleIndex = 42
        '
        'colAlfOptionPercent50
        '
        Me.colAlfOptionPercent50.DisplayFormat.FormatString = "n3"
        Me.colAlfOptionPercent50.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colAlfOptionPercent50.FieldName = "AlfOptionPercent50"
        Me.colAlfOptionPercent50.Name = "colAlfOptionPercent50"
        Me.colAlfOptionPercent50.Visible = True
        Me.colAlfOptionPercent50.VisibleIndex = 43
        '
        'colAlfOptionPercent60
        '
        Me.colAlfOptionPercent60.DisplayFormat.FormatString = "n3"
        Me.colAlfOptionPercent60.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colAlfOptionPercent60.FieldName = "AlfOptionPercent60"
        Me.colAlfOptionPercent60.Name = "colAlfOptionPercent60"
        Me.colAlfOptionPercent60.Visible = True
        Me.colAlfOptionPercent60.VisibleIndex = 44
        '
        'colAlfOptionPercent70
        '
        Me.colAlfOptionPercent70.DisplayFormat.FormatString = "n3"
        Me.colAlfOptionPercent70.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colAlfOptionPercent70.FieldName = "AlfOptionPercent70"
        Me.colAlfOptionPercent70.Name = "colAlfOptionPercent70"
        Me.colAlfOptionPercent70.Visible = True
        Me.colAlfOptionPercent70.VisibleIndex = 45
        '
        'colAlfOptionPercent75
        '
        Me.colAlfOptionPercent75.DisplayFormat.FormatString = "n3"
        Me.colAlfOptionPercent75.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colAlfOptionPercent75.FieldName = "AlfOptionPercent75"
        Me.colAlfOptionPercent75.Name = "colAlfOptionPercent75"
        Me.colAlfOptionPercent75.Visible = True
        Me.colAlfOptionPercent75.VisibleIndex = 46
        '
        'colAlfOptionPercent80
        '
        Me.colAlfOptionPercent80.DisplayFormat.FormatString = "n3"
        Me.colAlfOptionPercent80.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colAlfOptionPercent80.FieldName = "AlfOptionPercent80"
        Me.colAlfOptionPercent80.Name = "colAlfOptionPercent80"
        Me.colAlfOptionPercent80.Visible = True
        Me.colAlfOptionPercent80.VisibleIndex = 47
        '
        'colAlfOptionPercent100
        '
        Me.colAlfOptionPercent100.DisplayFormat.FormatString = "n3"
        Me.colAlfOptionPercent100.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colAlfOptionPercent100.FieldName = "AlfOptionPercent100"
        Me.colAlfOptionPercent100.Name = "colAlfOptionPercent100"
        Me.colAlfOptionPercent100.Visible = True
        Me.colAlfOptionPercent100.VisibleIndex = 48
        '
        'colModeAnnual
        '
        Me.colModeAnnual.DisplayFormat.FormatString = "n3"
        Me.colModeAnnual.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colModeAnnual.FieldName = "ModeAnnual"
        Me.colModeAnnual.Name = "colModeAnnual"
        Me.colModeAnnual.Visible = True
        Me.colModeAnnual.VisibleIndex = 49
        '
        'colModeSemiAnnual
        '
        Me.colModeSemiAnnual.DisplayFormat.FormatString = "n3"
        Me.colModeSemiAnnual.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colModeSemiAnnual.FieldName = "ModeSemiAnnual"
        Me.colModeSemiAnnual.Name = "colModeSemiAnnual"
        Me.colModeSemiAnnual.Visible = True
        Me.colModeSemiAnnual.VisibleIndex = 50
        '
        'colModeQuarterly
        '
        Me.colModeQuarterly.DisplayFormat.FormatString = "n3"
        Me.colModeQuarterly.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colModeQuarterly.FieldName = "ModeQuarterly"
        Me.colModeQuarterly.Name = "colModeQuarterly"
        Me.colModeQuarterly.Visible = True
        Me.colModeQuarterly.VisibleIndex = 51
        '
        'colModeMonthly
        '
        Me.colModeMonthly.DisplayFormat.FormatString = "n3"
        Me.colModeMonthly.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colModeMonthly.FieldName = "ModeMonthly"
        Me.colModeMonthly.Name = "colModeMonthly"
        Me.colModeMonthly.Visible = True
        Me.colModeMonthly.VisibleIndex = 52
        '
        'colModeCreditCard
        '
        Me.colModeCreditCard.DisplayFormat.FormatString = "n3"
        Me.colModeCreditCard.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colModeCreditCard.FieldName = "ModeCreditCard"
        Me.colModeCreditCard.Name = "colModeCreditCard"
        Me.colModeCreditCard.Visible = True
        Me.colModeCreditCard.VisibleIndex = 53
        '
        'colRateclassPreferred
        '
        Me.colRateclassPreferred.DisplayFormat.FormatString = "n3"
        Me.colRateclassPreferred.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colRateclassPreferred.FieldName = "RateclassPreferred"
        Me.colRateclassPreferred.Name = "colRateclassPreferred"
        Me.colRateclassPreferred.Visible = True
        Me.colRateclassPreferred.VisibleIndex = 54
        '
        'colRateclassSelect
        '
        Me.colRateclassSelect.DisplayFormat.FormatString = "n3"
        Me.colRateclassSelect.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colRateclassSelect.FieldName = "RateclassSelect"
        Me.colRateclassSelect.Name = "colRateclassSelect"
        Me.colRateclassSelect.Visible = True
        Me.colRateclassSelect.VisibleIndex = 55
        '
        'colRateclassClassI
        '
        Me.colRateclassClassI.DisplayFormat.FormatString = "n3"
        Me.colRateclassClassI.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colRateclassClassI.FieldName = "RateclassClassI"
        Me.colRateclassClassI.Name = "colRateclassClassI"
        Me.colRateclassClassI.Visible = True
        Me.colRateclassClassI.VisibleIndex = 56
        '
        'colRateclassClassII
        '
        Me.colRateclassClassII.DisplayFormat.FormatString = "n3"
        Me.colRateclassClassII.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colRateclassClassII.FieldName = "RateclassClassII"
        Me.colRateclassClassII.Name = "colRateclassClassII"
        Me.colRateclassClassII.Visible = True
        Me.colRateclassClassII.VisibleIndex = 57
        '
        'colProducerDiscountNone
        '
        Me.colProducerDiscountNone.DisplayFormat.FormatString = "n3"
        Me.colProducerDiscountNone.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colProducerDiscountNone.FieldName = "ProducerDiscountNone"
        Me.colProducerDiscountNone.Name = "colProducerDiscountNone"
        Me.colProducerDiscountNone.Visible = True
        Me.colProducerDiscountNone.VisibleIndex = 58
        '
        'colProducerDiscountPercent5
        '
        Me.colProducerDiscountPercent5.DisplayFormat.FormatString = "n3"
        Me.colProducerDiscountPercent5.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colProducerDiscountPercent5.FieldName = "ProducerDiscountPercent5"
        Me.colProducerDiscountPercent5.Name = "colProducerDiscountPercent5"
        Me.colProducerDiscountPercent5.Visible = True
        Me.colProducerDiscountPercent5.VisibleIndex = 59
        '
        'colAssociationDiscountNone
        '
        Me.colAssociationDiscountNone.DisplayFormat.FormatString = "n3"
        Me.colAssociationDiscountNone.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colAssociationDiscountNone.FieldName = "AssociationDiscountNone"
        Me.colAssociationDiscountNone.Name = "colAssociationDiscountNone"
        Me.colAssociationDiscountNone.Visible = True
        Me.colAssociationDiscountNone.VisibleIndex = 60
        '
        'colAssociationDiscountPercent5
        '
        Me.colAssociationDiscountPercent5.DisplayFormat.FormatString = "n3"
        Me.colAssociationDiscountPercent5.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colAssociationDiscountPercent5.FieldName = "AssociationDiscountPercent5"
        Me.colAssociationDiscountPercent5.Name = "colAssociationDiscountPercent5"
        Me.colAssociationDiscountPercent5.Visible = True
        Me.colAssociationDiscountPercent5.VisibleIndex = 61
        '
        'colPartnersBothInsured
        '
        Me.colPartnersBothInsured.DisplayFormat.FormatString = "n3"
        Me.colPartnersBothInsured.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPartnersBothInsured.FieldName = "PartnersBothInsured"
        Me.colPartnersBothInsured.Name = "colPartnersBothInsured"
        Me.colPartnersBothInsured.Visible = True
        Me.colPartnersBothInsured.VisibleIndex = 62
        '
        'colPartnersOneInsured
        '
        Me.colPartnersOneInsured.DisplayFormat.FormatString = "n3"
        Me.colPartnersOneInsured.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPartnersOneInsured.FieldName = "PartnersOneInsured"
        Me.colPartnersOneInsured.Name = "colPartnersOneInsured"
        Me.colPartnersOneInsured.Visible = True
        Me.colPartnersOneInsured.VisibleIndex = 63
        '
        'colPartnersNone
        '
        Me.colPartnersNone.DisplayFormat.FormatString = "n3"
        Me.colPartnersNone.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPartnersNone.FieldName = "PartnersNone"
        Me.colPartnersNone.Name = "colPartnersNone"
        Me.colPartnersNone.Visible = True
        Me.colPartnersNone.VisibleIndex = 64
        '
        'XtraTabPage4
        '
        Me.XtraTabPage4.Controls.Add(Me.NfoGridControl)
        Me.XtraTabPage4.Name = "XtraTabPage4"
        Me.XtraTabPage4.Size = New System.Drawing.Size(779, 479)
        Me.XtraTabPage4.Text = "Nfo"
        '
        'NfoGridControl
        '
        Me.NfoGridControl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NfoGridControl.Location = New System.Drawing.Point(0, 0)
        Me.NfoGridControl.MainView = Me.GridView4
        Me.NfoGridControl.Name = "NfoGridControl"
        Me.NfoGridControl.Size = New System.Drawing.Size(837, 201)
        Me.NfoGridControl.TabIndex = 1
        Me.NfoGridControl.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView4})
        '
        'GridView4
        '
        Me.GridView4.BestFitMaxRowCount = 10
        Me.GridView4.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colId3, Me.colState3, Me.colAge1, Me.colNfoNone, Me.colNfoYes})
        Me.GridView4.GridControl = Me.NfoGridControl
        Me.GridView4.Name = "GridView4"
        Me.GridView4.OptionsPrint.UsePrintStyles = False
        Me.GridView4.OptionsView.ColumnAutoWidth = False
        Me.GridView4.PreviewLineCount = 1
        '
        'colId3
        '
        Me.colId3.FieldName = "Id"
        Me.colId3.Name = "colId3"
        Me.colId3.Visible = True
        Me.colId3.VisibleIndex = 0
        '
        'colState3
        '
        Me.colState3.FieldName = "State"
        Me.colState3.Name = "colState3"
        Me.colState3.Visible = True
        Me.colState3.VisibleIndex = 1
        '
        'colAge1
        '
        Me.colAge1.FieldName = "Age"
        Me.colAge1.Name = "colAge1"
        Me.colAge1.Visible = True
        Me.colAge1.VisibleIndex = 2
        '
        'colNfoNone
        '
        Me.colNfoNone.DisplayFormat.FormatString = "n2"
        Me.colNfoNone.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colNfoNone.FieldName = "NfoNone"
        Me.colNfoNone.Name = "colNfoNone"
        Me.colNfoNone.Visible = True
        Me.colNfoNone.VisibleIndex = 3
        '
        'colNfoYes
        '
        Me.colNfoYes.DisplayFormat.FormatString = "n2"
        Me.colNfoYes.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colNfoYes.FieldName = "NfoYes"
        Me.colNfoYes.Name = "colNfoYes"
        Me.colNfoYes.Visible = True
        Me.colNfoYes.VisibleIndex = 4
        '
        'XtraTabPage5
        '
        Me.XtraTabPage5.Controls.Add(Me.RopGridControl)
        Me.XtraTabPage5.Name = "XtraTabPage5"
        Me.XtraTabPage5.Size = New System.Drawing.Size(779, 479)
        Me.XtraTabPage5.Text = "Rop"
        '
        'RopGridControl
        '
        Me.RopGridControl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RopGridControl.Location = New System.Drawing.Point(0, 0)
        Me.RopGridControl.MainView = Me.GridView5
        Me.RopGridControl.Name = "RopGridControl"
        Me.RopGridControl.Size = New System.Drawing.Size(837, 201)
        Me.RopGridControl.TabIndex = 1
        Me.RopGridControl.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView5})
        '
        'GridView5
        '
        Me.GridView5.BestFitMaxRowCount = 10
        Me.GridView5.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colId4, Me.colState4, Me.colAge2, Me.colSex2, Me.colRopNone, Me.colRopLessClaims, Me.colRopBeforeAge65, Me.colRopMmbX3LessClaims})
        Me.GridView5.GridControl = Me.RopGridControl
        Me.GridView5.Name = "GridView5"
        Me.GridView5.OptionsPrint.UsePrintStyles = False
        Me.GridView5.OptionsView.ColumnAutoWidth = False
        Me.GridView5.PreviewLineCount = 1
        '
        'colId4
        '
        Me.colId4.FieldName = "Id"
        Me.colId4.Name = "colId4"
        Me.colId4.Visible = True
        Me.colId4.VisibleIndex = 0
        '
        'colState4
        '
        Me.colState4.FieldName = "State"
        Me.colState4.Name = "colState4"
        Me.colState4.Visible = True
        Me.colState4.VisibleIndex = 1
        '
        'colAge2
        '
        Me.colAge2.FieldName = "Age"
        Me.colAge2.Name = "colAge2"
        Me.colAge2.Visible = True
        Me.colAge2.VisibleIndex = 2
        '
        'colSex2
        '
        Me.colSex2.FieldName = "Sex"
        Me.colSex2.Name = "colSex2"
        Me.colSex2.Visible = True
        Me.colSex2.VisibleIndex = 3
        '
        'colRopNone
        '
        Me.colRopNone.DisplayFormat.FormatString = "n3"
        Me.colRopNone.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colRopNone.FieldName = "RopNone"
        Me.colRopNone.Name = "colRopNone"
        Me.colRopNone.Visible = True
        Me.colRopNone.VisibleIndex = 4
        '
        'colRopLessClaims
        '
        Me.colRopLessClaims.DisplayFormat.FormatString = "n3"
        Me.colRopLessClaims.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colRopLessClaims.FieldName = "RopLessClaims"
        Me.colRopLessClaims.Name = "colRopLessClaims"
        Me.colRopLessClaims.Visible = True
        Me.colRopLessClaims.VisibleIndex = 5
        '
        'colRopBeforeAge65
        '
        Me.colRopBeforeAge65.DisplayFormat.FormatString = "n3"
        Me.colRopBeforeAge65.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colRopBeforeAge65.FieldName = "RopBeforeAge65"
        Me.colRopBeforeAge65.Name = "colRopBeforeAge65"
        Me.colRopBeforeAge65.Visible = True
        Me.colRopBeforeAge65.VisibleIndex = 6
        '
        'colRopMmbX3LessClaims
        '
        Me.colRopMmbX3LessClaims.DisplayFormat.FormatString = "n3"
        Me.colRopMmbX3LessClaims.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colRopMmbX3LessClaims.FieldName = "RopMmbX3LessClaims"
        Me.colRopMmbX3LessClaims.Name = "colRopMmbX3LessClaims"
        Me.colRopMmbX3LessClaims.Visible = True
        Me.colRopMmbX3LessClaims.VisibleIndex = 7
        '
        'XtraTabPage6
        '
        Me.XtraTabPage6.Controls.Add(Me.LpoGridControl)
        Me.XtraTabPage6.Name = "XtraTabPage6"
        Me.XtraTabPage6.Size = New System.Drawing.Size(779, 479)
        Me.XtraTabPage6.Text = "Lpo"
        '
        'LpoGridControl
        '
        Me.LpoGridControl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LpoGridControl.Location = New System.Drawing.Point(0, 0)
        Me.LpoGridControl.MainView = Me.GridView6
        Me.LpoGridControl.Name = "LpoGridControl"
        Me.LpoGridControl.Size = New System.Drawing.Size(837, 201)
        Me.LpoGridControl.TabIndex = 1
        Me.LpoGridControl.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView6})
        '
        'GridView6
        '
        Me.GridView6.BestFitMaxRowCount = 10
        Me.GridView6.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colId5, Me.colState5, Me.colAge3, Me.colLpoLifetime, Me.colLpoPay10, Me.colLpoPay20, Me.colLpoPay65, Me.colLpoSinglePay})
        Me.GridView6.GridControl = Me.LpoGridControl
        Me.GridView6.Name = "GridView6"
        Me.GridView6.OptionsPrint.UsePrintStyles = False
        Me.GridView6.OptionsView.ColumnAutoWidth = False
        Me.GridView6.PreviewLineCount = 1
        '
        'colId5
        '
        Me.colId5.FieldName = "Id"
        Me.colId5.Name = "colId5"
        Me.colId5.Visible = True
        Me.colId5.VisibleIndex = 0
        '
        'colState5
        '
        Me.colState5.FieldName = "State"
        Me.colState5.Name = "colState5"
        Me.colState5.Visible = True
        Me.colState5.VisibleIndex = 1
        '
        'colAge3
        '
        Me.colAge3.FieldName = "Age"
        Me.colAge3.Name = "colAge3"
        Me.colAge3.Visible = True
        Me.colAge3.VisibleIndex = 2
        '
        'colLpoLifetime
        '
        Me.colLpoLifetime.DisplayFormat.FormatString = "n2"
        Me.colLpoLifetime.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colLpoLifetime.FieldName = "LpoLifetime"
        Me.colLpoLifetime.Name = "colLpoLifetime"
        Me.colLpoLifetime.Visible = True
        Me.colLpoLifetime.VisibleIndex = 3
        '
        'colLpoPay10
        '
        Me.colLpoPay10.DisplayFormat.FormatString = "n2"
        Me.colLpoPay10.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colLpoPay10.FieldName = "LpoPay10"
        Me.colLpoPay10.Name = "colLpoPay10"
        Me.colLpoPay10.Visible = True
        Me.colLpoPay10.VisibleIndex = 4
        '
        'colLpoPay20
        '
        Me.colLpoPay20.DisplayFormat.FormatString = "n2"
        Me.colLpoPay20.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colLpoPay20.FieldName = "LpoPay20"
        Me.colLpoPay20.Name = "colLpoPay20"
        Me.colLpoPay20.Visible = True
        Me.colLpoPay20.VisibleIndex = 5
        '
        'colLpoPay65
        '
        Me.colLpoPay65.DisplayFormat.FormatString = "n2"
        Me.colLpoPay65.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colLpoPay65.FieldName = "LpoPay65"
        Me.colLpoPay65.Name = "colLpoPay65"
        Me.colLpoPay65.Visible = True
        Me.colLpoPay65.VisibleIndex = 6
        '
        'colLpoSinglePay
        '
        Me.colLpoSinglePay.DisplayFormat.FormatString = "n2"
        Me.colLpoSinglePay.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colLpoSinglePay.FieldName = "LpoSinglePay"
        Me.colLpoSinglePay.Name = "colLpoSinglePay"
        Me.colLpoSinglePay.Visible = True
        Me.colLpoSinglePay.VisibleIndex = 7
        '
        'ProgressBarControl1
        '
        Me.ProgressBarControl1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ProgressBarControl1.Location = New System.Drawing.Point(0, 544)
        Me.ProgressBarControl1.Name = "ProgressBarControl1"
        Me.ProgressBarControl1.Size = New System.Drawing.Size(784, 18)
        Me.ProgressBarControl1.TabIndex = 4
        '
        'Quote_Debug_Dump_Core_Rates
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(784, 562)
        Me.Controls.Add(Me.XtraTabControl1)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.ProgressBarControl1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.LookAndFeel.SkinName = "Office 2007 Pink"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Name = "Quote_Debug_Dump_Core_Rates"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.XtraTabPage1.ResumeLayout(False)
        CType(Me.BaseGridControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage2.ResumeLayout(False)
        CType(Me.InflationGridControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage3.ResumeLayout(False)
        CType(Me.MiscGridControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage4.ResumeLayout(False)
        CType(Me.NfoGridControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage5.ResumeLayout(False)
        CType(Me.RopGridControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage6.ResumeLayout(False)
        CType(Me.LpoGridControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProgressBarControl1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
