Partial Class Mainform
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Mainform))
        Me.Bdc = New DevExpress.XtraBars.DefaultBarAndDockingController(Me.components)
        Me.Dm = New DevExpress.XtraBars.Docking.DockManager(Me.components)
        Me.Bm = New DevExpress.XtraBars.BarManager(Me.components)
        Me.barMenu = New DevExpress.XtraBars.Bar()
        Me.miFile = New DevExpress.XtraBars.BarSubItem()
        Me.miNew = New DevExpress.XtraBars.BarButtonItem()
        Me.miOpen = New DevExpress.XtraBars.BarButtonItem()
        Me.miSave = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem2 = New DevExpress.XtraBars.BarButtonItem()
        Me.miPageSetup = New DevExpress.XtraBars.BarButtonItem()
        Me.miPrintPreview = New DevExpress.XtraBars.BarButtonItem()
        Me.miPrint = New DevExpress.XtraBars.BarButtonItem()
        Me.miSendTo = New DevExpress.XtraBars.BarSubItem()
        Me.miMailRecipient = New DevExpress.XtraBars.BarButtonItem()
        Me.miPdfFile = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem4 = New DevExpress.XtraBars.BarButtonItem()
        Me.miRecent = New DevExpress.XtraBars.BarListItem()
        Me.miExit = New DevExpress.XtraBars.BarButtonItem()
        Me.miEdit = New DevExpress.XtraBars.BarSubItem()
        Me.miUndo = New DevExpress.XtraBars.BarButtonItem()
        Me.miRedo = New DevExpress.XtraBars.BarButtonItem()
        Me.miCut = New DevExpress.XtraBars.BarButtonItem()
        Me.miCopy = New DevExpress.XtraBars.BarButtonItem()
        Me.miPaste = New DevExpress.XtraBars.BarButtonItem()
        Me.miDelete = New DevExpress.XtraBars.BarButtonItem()
        Me.miSelectAll = New DevExpress.XtraBars.BarButtonItem()
        Me.miFind = New DevExpress.XtraBars.BarButtonItem()
        Me.miView = New DevExpress.XtraBars.BarSubItem()
        Me.miQuotes = New DevExpress.XtraBars.BarSubItem()
        Me.miTools = New DevExpress.XtraBars.BarSubItem()
        Me.BarCheckItem1 = New DevExpress.XtraBars.BarCheckItem()
        Me.EmailClient64bitBarCheckItem = New DevExpress.XtraBars.BarCheckItem()
        Me.miDebug = New DevExpress.XtraBars.BarSubItem()
        Me.DebugInputOutputButton = New DevExpress.XtraBars.BarButtonItem()
        Me.DumpCoreRatesButton = New DevExpress.XtraBars.BarButtonItem()
        Me.ThemesBarSubItem = New DevExpress.XtraBars.BarSubItem()
        Me.BarListItem1 = New DevExpress.XtraBars.BarListItem()
        Me.ThemesBarMainSubItem = New DevExpress.XtraBars.BarSubItem()
        Me.BarListItem2 = New DevExpress.XtraBars.BarListItem()
        Me.miHelp = New DevExpress.XtraBars.BarSubItem()
        Me.miAbout = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem1 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem33 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem3 = New DevExpress.XtraBars.BarButtonItem()
        Me.barStatus = New DevExpress.XtraBars.Bar()
        Me.BarStaticItem1 = New DevExpress.XtraBars.BarStaticItem()
        Me.BarStaticItem2 = New DevExpress.XtraBars.BarStaticItem()
        Me.BarEditItem2 = New DevExpress.XtraBars.BarEditItem()
        Me.RepositoryItemProgressBar1 = New DevExpress.XtraEditors.Repository.RepositoryItemProgressBar()
        Me.barStandard = New DevExpress.XtraBars.Bar()
        Me.biNew = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.biOpen = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.biSave = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.biPrint = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.biPrintPreview = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.biMailRecipient = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.biPdfFile = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.BarLargeButtonItem1 = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.agentguidePopup = New DevExpress.XtraBars.PopupControlContainer(Me.components)
        Me.AgentGuideButton = New DevExpress.XtraEditors.SimpleButton()
        Me.AgentGuideImageCollection = New DevExpress.Utils.ImageCollection(Me.components)
        Me.SoftwareUpdatesBar = New DevExpress.XtraBars.Bar()
        Me.SoftwareUpdatesButton = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.ImagesSmall = New System.Windows.Forms.ImageList(Me.components)
        Me.biCut = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.biCopy = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.biPaste = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.biDelete = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.biUndo = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.biRedo = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.biSelectAll = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.biFind = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.BarSubItem2 = New DevExpress.XtraBars.BarSubItem()
        Me.BarEditItem1 = New DevExpress.XtraBars.BarEditItem()
        Me.RepositoryItemPopupContainerEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemPopupContainerEdit()
        Me.BarButtonItem5 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem6 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarSubItem1 = New DevExpress.XtraBars.BarSubItem()
        Me.ImageCollection1 = New DevExpress.Utils.ImageCollection(Me.components)
        Me.RepositoryItemTextEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.dpNavigate = New DevExpress.XtraBars.Docking.DockPanel()
        Me.DockPanel6_Container = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.gridiconon = New System.Windows.Forms.PictureBox()
        Me.gridiconoff = New System.Windows.Forms.PictureBox()
        Me.PanelControl6 = New DevExpress.XtraEditors.PanelControl()
        Me.SelectOneQuote = New DevExpress.XtraEditors.LabelControl()
        Me.SelectAllQuotes = New DevExpress.XtraEditors.LabelControl()
        Me.tlQuotes = New DevExpress.XtraTreeList.TreeList()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.sbQuoteAdd = New DevExpress.XtraEditors.SimpleButton()
        Me.sbQuoteDelete = New DevExpress.XtraEditors.SimpleButton()
        Me.PanelControl7 = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.aFullname = New DevExpress.XtraEditors.ButtonEdit()
        Me.ToolTipController1 = New DevExpress.Utils.ToolTipController(Me.components)
        Me.PictureEdit4 = New DevExpress.XtraEditors.PictureEdit()
        Me.PictureEdit3 = New DevExpress.XtraEditors.PictureEdit()
        Me.PictureEdit1 = New DevExpress.XtraEditors.PictureEdit()
        Me.RememberAgentCheckbox = New DevExpress.XtraEditors.CheckEdit()
        Me.AgentLicenseNumberTextbox = New DevExpress.XtraEditors.TextEdit()
        Me.AgentPhonenumberTextbox = New DevExpress.XtraEditors.TextEdit()
        Me.PanelControl5 = New DevExpress.XtraEditors.PanelControl()
        Me.deleteClientLabel = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.CompanyGroupNameTextbox = New DevExpress.XtraEditors.MRUEdit()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.PictureEdit2 = New DevExpress.XtraEditors.PictureEdit()
        Me.sPolicyMaxImage = New DevExpress.XtraEditors.PictureEdit()
        Me.cPolicyMaxImage = New DevExpress.XtraEditors.PictureEdit()
        Me.cFullName = New DevExpress.XtraEditors.TextEdit()
        Me.sFullName = New DevExpress.XtraEditors.TextEdit()
        Me.ImagesLarge = New System.Windows.Forms.ImageList(Me.components)
        Me.TabControl = New DevExpress.XtraTab.XtraTabControl()
        Me.TabPageQuote = New DevExpress.XtraTab.XtraTabPage()
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
        Me.Quote_Inputs_Universal = New Quote_Inputs_Universal()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlGroup2 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.dlf = New DevExpress.LookAndFeel.DefaultLookAndFeel(Me.components)
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.mainPanel = New DevExpress.XtraEditors.PanelControl()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.TabControlBackgroundImages = New DevExpress.Utils.ImageCollection(Me.components)
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.SavePdfDialog = New System.Windows.Forms.SaveFileDialog()
        Me.AgentLicenseNumberTimer = New System.Windows.Forms.Timer(Me.components)
        Me.DownloadTimer = New System.Windows.Forms.Timer(Me.components)
        CType(Me.Bdc.Controller, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Dm, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Bm, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemProgressBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.agentguidePopup, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.agentguidePopup.SuspendLayout()
        CType(Me.AgentGuideImageCollection, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemPopupContainerEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ImageCollection1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTextEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.dpNavigate.SuspendLayout()
        Me.DockPanel6_Container.SuspendLayout()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        CType(Me.gridiconon, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gridiconoff, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl6.SuspendLayout()
        CType(Me.tlQuotes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl7.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.aFullname.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureEdit4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureEdit3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RememberAgentCheckbox.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AgentLicenseNumberTextbox.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AgentPhonenumberTextbox.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl5.SuspendLayout()
        CType(Me.CompanyGroupNameTextbox.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureEdit2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sPolicyMaxImage.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cPolicyMaxImage.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cFullName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sFullName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TabControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl.SuspendLayout()
        Me.TabPageQuote.SuspendLayout()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl1.SuspendLayout()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.mainPanel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.mainPanel.SuspendLayout()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TabControlBackgroundImages, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Bdc
        '
        Me.Bdc.Controller.AppearancesBar.BarAppearance.Hovered.ForeColor = System.Drawing.Color.Black
        Me.Bdc.Controller.AppearancesBar.BarAppearance.Hovered.Options.UseForeColor = True
        Me.Bdc.Controller.AppearancesBar.BarAppearance.Pressed.ForeColor = System.Drawing.Color.Black
        Me.Bdc.Controller.AppearancesBar.BarAppearance.Pressed.Options.UseForeColor = True
        Me.Bdc.Controller.AppearancesBar.ItemsFont = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bdc.Controller.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Bdc.Controller.PaintStyleName = "Skin"
        Me.Bdc.Controller.PropertiesBar.DefaultGlyphSize = New System.Drawing.Size(16, 16)
        Me.Bdc.Controller.PropertiesBar.DefaultLargeGlyphSize = New System.Drawing.Size(32, 32)
        '
        'Dm
        '
        Me.Dm.AutoHideSpeed = 5
        Me.Dm.DockingOptions.HideImmediatelyOnAutoHide = True
        Me.Dm.DockingOptions.ShowCloseButton = False
        Me.Dm.DockModeVS2005FadeFramesCount = 24
        Me.Dm.Form = Me
        Me.Dm.MenuManager = Me.Bm
        Me.Dm.RootPanels.AddRange(New DevExpress.XtraBars.Docking.DockPanel() {Me.dpNavigate})
        Me.Dm.TopZIndexControls.AddRange(New String() {"DevExpress.XtraBars.BarDockControl", "System.Windows.Forms.StatusBar"})
        '
        'Bm
        '
        Me.Bm.AllowCustomization = False
        Me.Bm.AllowQuickCustomization = False
        Me.Bm.AllowShowToolbarsPopup = False
        Me.Bm.Bars.AddRange(New DevExpress.XtraBars.Bar() {Me.barMenu, Me.barStatus, Me.barStandard, Me.SoftwareUpdatesBar})
        Me.Bm.Categories.AddRange(New DevExpress.XtraBars.BarManagerCategory() {New DevExpress.XtraBars.BarManagerCategory("File", New System.Guid("c81992a9-080a-4ea5-abac-d8841444acaf")), New DevExpress.XtraBars.BarManagerCategory("Edit", New System.Guid("bccb58da-88c2-4d89-a9e3-0b2ef3649a5d")), New DevExpress.XtraBars.BarManagerCategory("View", New System.Guid("9e37eba8-ecc4-4519-a9ba-ac3c1c72160e")), New DevExpress.XtraBars.BarManagerCategory("Quotes", New System.Guid("f9ee95c3-a35c-4314-a59b-4756427b2078")), New DevExpress.XtraBars.BarManagerCategory("Tools", New System.Guid("6480530c-4d0d-4a12-b4ce-f190a30c8f4e")), New DevExpress.XtraBars.BarManagerCategory("Help", New System.Guid("a9e9ea0b-8bc8-489d-9dd3-54beb6b7a686")), New DevExpress.XtraBars.BarManagerCategory("Menu", New System.Guid("1b5208a4-2b58-4a97-b409-d5823975f457")), New DevExpress.XtraBars.BarManagerCategory("Status Bar", New System.Guid("ee70eab9-8105-49db-b4f4-587a2f004825"), False)})
        Me.Bm.CloseButtonAffectAllTabs = False
        Me.Bm.Controller = Me.Bdc.Controller
        Me.Bm.DockControls.Add(Me.barDockControlTop)
        Me.Bm.DockControls.Add(Me.barDockControlBottom)
        Me.Bm.DockControls.Add(Me.barDockControlLeft)
        Me.Bm.DockControls.Add(Me.barDockControlRight)
        Me.Bm.DockManager = Me.Dm
        Me.Bm.Form = Me
        Me.Bm.Images = Me.ImagesSmall
        Me.Bm.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarStaticItem1, Me.miFile, Me.miEdit, Me.miView, Me.miQuotes, Me.miTools, Me.miHelp, Me.miDebug, Me.miNew, Me.miOpen, Me.miSave, Me.miPageSetup, Me.miPrintPreview, Me.miSendTo, Me.miMailRecipient, Me.miPdfFile, Me.miRecent, Me.miExit, Me.miCut, Me.miCopy, Me.miPaste, Me.miUndo, Me.miRedo, Me.miDelete, Me.miSelectAll, Me.miFind, Me.miPrint, Me.biNew, Me.biOpen, Me.biSave, Me.biPrint, Me.biPrintPreview, Me.biMailRecipient, Me.biPdfFile, Me.biCut, Me.biCopy, Me.biPaste, Me.biDelete, Me.biUndo, Me.biRedo, Me.biSelectAll, Me.biFind, Me.BarLargeButtonItem1, Me.ThemesBarSubItem, Me.BarListItem1, Me.BarSubItem2, Me.DumpCoreRatesButton, Me.DebugInputOutputButton, Me.BarButtonItem1, Me.BarButtonItem2, Me.miAbout, Me.BarButtonItem33, Me.BarButtonItem4, Me.BarCheckItem1, Me.BarEditItem1, Me.BarButtonItem5, Me.BarButtonItem6, Me.EmailClient64bitBarCheckItem, Me.ThemesBarMainSubItem, Me.BarListItem2, Me.SoftwareUpdatesButton, Me.BarStaticItem2, Me.BarEditItem2, Me.BarSubItem1, Me.BarButtonItem3})
        Me.Bm.LargeImages = Me.ImageCollection1
        Me.Bm.MainMenu = Me.barMenu
        Me.Bm.MaxItemId = 115
        Me.Bm.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemTextEdit1, Me.RepositoryItemPopupContainerEdit1, Me.RepositoryItemProgressBar1})
        Me.Bm.StatusBar = Me.barStatus
        '
        'barMenu
        '
        Me.barMenu.BarAppearance.Normal.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(83, Byte), Integer), CType(CType(149, Byte), Integer))
        Me.barMenu.BarAppearance.Normal.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.barMenu.BarAppearance.Normal.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.barMenu.BarAppearance.Normal.Options.UseBackColor = True
        Me.barMenu.BarAppearance.Normal.Options.UseFont = True
        Me.barMenu.BarName = "Custom 1"
        Me.barMenu.DockCol = 0
        Me.barMenu.DockRow = 0
        Me.barMenu.DockStyle = DevExpress.XtraBars.BarDockStyle.Top
        Me.barMenu.FloatLocation = New System.Drawing.Point(42, 151)
        Me.barMenu.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.miFile), New DevExpress.XtraBars.LinkPersistInfo(Me.miEdit), New DevExpress.XtraBars.LinkPersistInfo(Me.miView), New DevExpress.XtraBars.LinkPersistInfo(Me.miQuotes), New DevExpress.XtraBars.LinkPersistInfo(Me.miTools), New DevExpress.XtraBars.LinkPersistInfo(Me.miDebug), New DevExpress.XtraBars.LinkPersistInfo(Me.miHelp)})
        Me.barMenu.OptionsBar.AllowQuickCustomization = False
        Me.barMenu.OptionsBar.DisableClose = True
        Me.barMenu.OptionsBar.DisableCustomization = True
        Me.barMenu.Text = "Main Menu"
        '
        'miFile
        '
        Me.miFile.Caption = " File "
        Me.miFile.CategoryGuid = New System.Guid("1b5208a4-2b58-4a97-b409-d5823975f457")
        Me.miFile.Id = 27
        Me.miFile.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.miNew), New DevExpress.XtraBars.LinkPersistInfo(Me.miOpen), New DevExpress.XtraBars.LinkPersistInfo(Me.miSave, True), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem2), New DevExpress.XtraBars.LinkPersistInfo(Me.miPageSetup, True), New DevExpress.XtraBars.LinkPersistInfo(Me.miPrintPreview), New DevExpress.XtraBars.LinkPersistInfo(Me.miPrint), New DevExpress.XtraBars.LinkPersistInfo(Me.miSendTo, True), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem4, True), New DevExpress.XtraBars.LinkPersistInfo(Me.miRecent, True), New DevExpress.XtraBars.LinkPersistInfo(Me.miExit, True)})
        Me.miFile.Name = "miFile"
        '
        'miNew
        '
        Me.miNew.Caption = "New Client..."
        Me.miNew.CategoryGuid = New System.Guid("c81992a9-080a-4ea5-abac-d8841444acaf")
        Me.miNew.Id = 35
        Me.miNew.ImageIndex = 0
        Me.miNew.ItemShortcut = New DevExpress.XtraBars.BarShortcut((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.N))
        Me.miNew.Name = "miNew"
        '
        'miOpen
        '
        Me.miOpen.Caption = "Open Client..."
        Me.miOpen.CategoryGuid = New System.Guid("c81992a9-080a-4ea5-abac-d8841444acaf")
        Me.miOpen.Id = 36
        Me.miOpen.ImageIndex = 1
        Me.miOpen.ItemShortcut = New DevExpress.XtraBars.BarShortcut((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.O))
        Me.miOpen.Name = "miOpen"
        '
        'miSave
        '
        Me.miSave.Caption = "Save Client..."
        Me.miSave.CategoryGuid = New System.Guid("c81992a9-080a-4ea5-abac-d8841444acaf")
        Me.miSave.Id = 37
        Me.miSave.ImageIndex = 2
        Me.miSave.ItemShortcut = New DevExpress.XtraBars.BarShortcut((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.S))
        Me.miSave.Name = "miSave"
        '
        'BarButtonItem2
        '
        Me.BarButtonItem2.Caption = "Save Client As..."
        Me.BarButtonItem2.Id = 95
        Me.BarButtonItem2.ImageIndex = 24
        Me.BarButtonItem2.Name = "BarButtonItem2"
        Me.BarButtonItem2.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'miPageSetup
        '
        Me.miPageSetup.Caption = "Page Setup..."
        Me.miPageSetup.CategoryGuid = New System.Guid("c81992a9-080a-4ea5-abac-d8841444acaf")
        Me.miPageSetup.Enabled = False
        Me.miPageSetup.Id = 38
        Me.miPageSetup.Name = "miPageSetup"
        '
        'miPrintPreview
        '
        Me.miPrintPreview.Caption = "Print Preview"
        Me.miPrintPreview.CategoryGuid = New System.Guid("c81992a9-080a-4ea5-abac-d8841444acaf")
        Me.miPrintPreview.Id = 39
        Me.miPrintPreview.ImageIndex = 3
        Me.miPrintPreview.Name = "miPrintPreview"
        '
        'miPrint
        '
        Me.miPrint.Caption = "Print"
        Me.miPrint.Id = 62
        Me.miPrint.ImageIndex = 4
        Me.miPrint.ItemShortcut = New DevExpress.XtraBars.BarShortcut((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.P))
        Me.miPrint.Name = "miPrint"
        '
        'miSendTo
        '
        Me.miSendTo.Caption = "Send To"
        Me.miSendTo.CategoryGuid = New System.Guid("c81992a9-080a-4ea5-abac-d8841444acaf")
        Me.miSendTo.Id = 41
        Me.miSendTo.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.miMailRecipient), New DevExpress.XtraBars.LinkPersistInfo(Me.miPdfFile)})
        Me.miSendTo.Name = "miSendTo"
        '
        'miMailRecipient
        '
        Me.miMailRecipient.Caption = "Mail Recipient..."
        Me.miMailRecipient.CategoryGuid = New System.Guid("c81992a9-080a-4ea5-abac-d8841444acaf")
        Me.miMailRecipient.Id = 42
        Me.miMailRecipient.ImageIndex = 5
        Me.miMailRecipient.Name = "miMailRecipient"
        '
        'miPdfFile
        '
        Me.miPdfFile.Caption = "PDF File..."
        Me.miPdfFile.CategoryGuid = New System.Guid("c81992a9-080a-4ea5-abac-d8841444acaf")
        Me.miPdfFile.Id = 43
        Me.miPdfFile.ImageIndex = 6
        Me.miPdfFile.Name = "miPdfFile"
        '
        'BarButtonItem4
        '
        Me.BarButtonItem4.Caption = "Print Screen Preview..."
        Me.BarButtonItem4.Id = 98
        Me.BarButtonItem4.Name = "BarButtonItem4"
        '
        'miRecent
        '
        Me.miRecent.Caption = "Recent"
        Me.miRecent.CategoryGuid = New System.Guid("c81992a9-080a-4ea5-abac-d8841444acaf")
        Me.miRecent.Enabled = False
        Me.miRecent.Id = 45
        Me.miRecent.Name = "miRecent"
        '
        'miExit
        '
        Me.miExit.Caption = "Exit"
        Me.miExit.CategoryGuid = New System.Guid("c81992a9-080a-4ea5-abac-d8841444acaf")
        Me.miExit.Id = 46
        Me.miExit.ItemShortcut = New DevExpress.XtraBars.BarShortcut((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.F4))
        Me.miExit.Name = "miExit"
        '
        'miEdit
        '
        Me.miEdit.Caption = " Edit "
        Me.miEdit.CategoryGuid = New System.Guid("1b5208a4-2b58-4a97-b409-d5823975f457")
        Me.miEdit.Id = 28
        Me.miEdit.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.miUndo), New DevExpress.XtraBars.LinkPersistInfo(Me.miRedo), New DevExpress.XtraBars.LinkPersistInfo(Me.miCut, True), New DevExpress.XtraBars.LinkPersistInfo(Me.miCopy), New DevExpress.XtraBars.LinkPersistInfo(Me.miPaste), New DevExpress.XtraBars.LinkPersistInfo(Me.miDelete), New DevExpress.XtraBars.LinkPersistInfo(Me.miSelectAll, True), New DevExpress.XtraBars.LinkPersistInfo(Me.miFind, True)})
        Me.miEdit.Name = "miEdit"
        Me.miEdit.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'miUndo
        '
        Me.miUndo.Caption = "Undo"
        Me.miUndo.CategoryGuid = New System.Guid("bccb58da-88c2-4d89-a9e3-0b2ef3649a5d")
        Me.miUndo.Enabled = False
        Me.miUndo.Id = 50
        Me.miUndo.ImageIndex = 7
        Me.miUndo.ItemShortcut = New DevExpress.XtraBars.BarShortcut((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Z))
        Me.miUndo.Name = "miUndo"
        '
        'miRedo
        '
        Me.miRedo.Caption = "Redo"
        Me.miRedo.CategoryGuid = New System.Guid("bccb58da-88c2-4d89-a9e3-0b2ef3649a5d")
        Me.miRedo.Enabled = False
        Me.miRedo.Id = 51
        Me.miRedo.ImageIndex = 8
        Me.miRedo.ItemShortcut = New DevExpress.XtraBars.BarShortcut((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Y))
        Me.miRedo.Name = "miRedo"
        '
        'miCut
        '
        Me.miCut.Caption = "Cut"
        Me.miCut.CategoryGuid = New System.Guid("bccb58da-88c2-4d89-a9e3-0b2ef3649a5d")
        Me.miCut.Enabled = False
        Me.miCut.Id = 47
        Me.miCut.ImageIndex = 9
        Me.miCut.ItemShortcut = New DevExpress.XtraBars.BarShortcut((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.X))
        Me.miCut.Name = "miCut"
        '
        'miCopy
        '
        Me.miCopy.Caption = "Copy"
        Me.miCopy.CategoryGuid = New System.Guid("bccb58da-88c2-4d89-a9e3-0b2ef3649a5d")
        Me.miCopy.Enabled = False
        Me.miCopy.Id = 48
        Me.miCopy.ImageIndex = 10
        Me.miCopy.ItemShortcut = New DevExpress.XtraBars.BarShortcut((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.C))
        Me.miCopy.Name = "miCopy"
        '
        'miPaste
        '
        Me.miPaste.Caption = "Paste"
        Me.miPaste.CategoryGuid = New System.Guid("bccb58da-88c2-4d89-a9e3-0b2ef3649a5d")
        Me.miPaste.Enabled = False
        Me.miPaste.Id = 49
        Me.miPaste.ImageIndex = 11
        Me.miPaste.ItemShortcut = New DevExpress.XtraBars.BarShortcut((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.V))
        Me.miPaste.Name = "miPaste"
        '
        'miDelete
        '
        Me.miDelete.Caption = "Delete"
        Me.miDelete.CategoryGuid = New System.Guid("bccb58da-88c2-4d89-a9e3-0b2ef3649a5d")
        Me.miDelete.Enabled = False
        Me.miDelete.Id = 52
        Me.miDelete.ImageIndex = 12
        Me.miDelete.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.Delete)
        Me.miDelete.Name = "miDelete"
        '
        'miSelectAll
        '
        Me.miSelectAll.Caption = "Select All"
        Me.miSelectAll.CategoryGuid = New System.Guid("bccb58da-88c2-4d89-a9e3-0b2ef3649a5d")
        Me.miSelectAll.Enabled = False
        Me.miSelectAll.Id = 53
        Me.miSelectAll.ImageIndex = 13
        Me.miSelectAll.ItemShortcut = New DevExpress.XtraBars.BarShortcut((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.A))
        Me.miSelectAll.Name = "miSelectAll"
        '
        'miFind
        '
        Me.miFind.Caption = "Find..."
        Me.miFind.CategoryGuid = New System.Guid("bccb58da-88c2-4d89-a9e3-0b2ef3649a5d")
        Me.miFind.Enabled = False
        Me.miFind.Id = 54
        Me.miFind.ImageIndex = 14
        Me.miFind.ItemShortcut = New DevExpress.XtraBars.BarShortcut((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.F))
        Me.miFind.Name = "miFind"
        '
        'miView
        '
        Me.miView.Caption = " View "
        Me.miView.CategoryGuid = New System.Guid("1b5208a4-2b58-4a97-b409-d5823975f457")
        Me.miView.Id = 29
        Me.miView.Name = "miView"
        Me.miView.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'miQuotes
        '
        Me.miQuotes.Caption = " Quotes "
        Me.miQuotes.CategoryGuid = New System.Guid("1b5208a4-2b58-4a97-b409-d5823975f457")
        Me.miQuotes.Id = 30
        Me.miQuotes.Name = "miQuotes"
        Me.miQuotes.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'miTools
        '
        Me.miTools.Caption = " Tools "
        Me.miTools.CategoryGuid = New System.Guid("1b5208a4-2b58-4a97-b409-d5823975f457")
        Me.miTools.Id = 31
        Me.miTools.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.BarCheckItem1), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.EmailClient64bitBarCheckItem, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph)})
        Me.miTools.Name = "miTools"
        '
        'BarCheckItem1
        '
        Me.BarCheckItem1.Caption = "Show Premium Table"
        Me.BarCheckItem1.Glyph = CType(resources.GetObject("BarCheckItem1.Glyph"), System.Drawing.Image)
        Me.BarCheckItem1.Id = 101
        Me.BarCheckItem1.Name = "BarCheckItem1"
        '
        'EmailClient64bitBarCheckItem
        '
        Me.EmailClient64bitBarCheckItem.Caption = "Use 64-bit Email Client"
        Me.EmailClient64bitBarCheckItem.Id = 107
        Me.EmailClient64bitBarCheckItem.Name = "EmailClient64bitBarCheckItem"
        Me.EmailClient64bitBarCheckItem.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'miDebug
        '
        Me.miDebug.Caption = " Debug "
        Me.miDebug.CategoryGuid = New System.Guid("1b5208a4-2b58-4a97-b409-d5823975f457")
        Me.miDebug.Id = 33
        Me.miDebug.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.DebugInputOutputButton), New DevExpress.XtraBars.LinkPersistInfo(Me.DumpCoreRatesButton), New DevExpress.XtraBars.LinkPersistInfo(Me.ThemesBarSubItem, True), New DevExpress.XtraBars.LinkPersistInfo(Me.ThemesBarMainSubItem)})
        Me.miDebug.Name = "miDebug"
        '
        'DebugInputOutputButton
        '
        Me.DebugInputOutputButton.Caption = "Inputs / Outputs"
        Me.DebugInputOutputButton.Id = 92
        Me.DebugInputOutputButton.Name = "DebugInputOutputButton"
        '
        'DumpCoreRatesButton
        '
        Me.DumpCoreRatesButton.Caption = "Dump Core Rates"
        Me.DumpCoreRatesButton.Id = 91
        Me.DumpCoreRatesButton.Name = "DumpCoreRatesButton"
        '
        'ThemesBarSubItem
        '
        Me.ThemesBarSubItem.Caption = "Themes"
        Me.ThemesBarSubItem.Id = 88
        Me.ThemesBarSubItem.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.BarListItem1)})
        Me.ThemesBarSubItem.Name = "ThemesBarSubItem"
        Me.ThemesBarSubItem.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'BarListItem1
        '
        Me.BarListItem1.Caption = "BarListItem1"
        Me.BarListItem1.Id = 89
        Me.BarListItem1.Name = "BarListItem1"
        Me.BarListItem1.Strings.AddRange(New Object() {"Mainform", "Secure", "Custom", "Universal", "Black", "Blue", "Blueprint", "Caramel", "Coffee", "DarkSide", "Darkroom", "DevExpressDarkStyle", "DevExpressStyle", "Foggy", "GlassOceans", "HighContrast", "iMaginary", "Lilian", "LiquidSky", "LondonLiquidSky", "McSkin", "Metropolis", "MetropolisDark", "MoneyTwins", "Office2007Black", "Office2007Blue", "Office2007Green", "Office2007Pink", "Office2007Silver", "Office2010Black", "Office2010Blue", "Office2010Silver", "Office2013", "Office2013DarkGray", "Office2013LightGray", "Pumpkin", "Seven", "SevenClassic", "Sharp", "SharpPlus", "Springtime", "Stardust", "Summer2008", "TheAsphaltWorld", "Valentine", "VS2010", "Whiteprint", "Xmas2008Blue"})
        '
        'ThemesBarMainSubItem
        '
        Me.ThemesBarMainSubItem.Caption = "Themes (Main)"
        Me.ThemesBarMainSubItem.Id = 108
        Me.ThemesBarMainSubItem.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.BarListItem2)})
        Me.ThemesBarMainSubItem.Name = "ThemesBarMainSubItem"
        '
        'BarListItem2
        '
        Me.BarListItem2.Caption = "BarListItem2"
        Me.BarListItem2.Id = 109
        Me.BarListItem2.Name = "BarListItem2"
        Me.BarListItem2.Strings.AddRange(New Object() {"Mainform", "Secure", "Custom", "Universal", "Black", "Blue", "Blueprint", "Caramel", "Coffee", "DarkSide", "Darkroom", "DevExpressDarkStyle", "DevExpressStyle", "Foggy", "GlassOceans", "HighContrast", "iMaginary", "Lilian", "LiquidSky", "LondonLiquidSky", "McSkin", "Metropolis", "MetropolisDark", "MoneyTwins", "Office2007Black", "Office2007Blue", "Office2007Green", "Office2007Pink", "Office2007Silver", "Office2010Black", "Office2010Blue", "Office2010Silver", "Office2013", "Office2013DarkGray", "Office2013LightGray", "Pumpkin", "Seven", "SevenClassic", "Sharp", "SharpPlus", "Springtime", "Stardust", "Summer2008", "TheAsphaltWorld", "Valentine", "VS2010", "Whiteprint", "Xmas2008Blue"})
        '
        'miHelp
        '
        Me.miHelp.Caption = " Help "
        Me.miHelp.CategoryGuid = New System.Guid("1b5208a4-2b58-4a97-b409-d5823975f457")
        Me.miHelp.Id = 32
        Me.miHelp.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.miAbout), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem33), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem3)})
        Me.miHelp.Name = "miHelp"
        '
        'miAbout
        '
        Me.miAbout.Caption = "About"
        Me.miAbout.Id = 96
        Me.miAbout.Name = "miAbout"
        '
        'BarButtonItem1
        '
        Me.BarButtonItem1.Caption = "Send Email to Developers"
        Me.BarButtonItem1.Id = 94
        Me.BarButtonItem1.Name = "BarButtonItem1"
        '
        'BarButtonItem33
        '
        Me.BarButtonItem33.Caption = "Agent and Underwriting Guide"
        Me.BarButtonItem33.Glyph = CType(resources.GetObject("BarButtonItem33.Glyph"), System.Drawing.Image)
        Me.BarButtonItem33.Id = 97
        Me.BarButtonItem33.Name = "BarButtonItem33"
        '
        'BarButtonItem3
        '
        Me.BarButtonItem3.Caption = "Check for Updates (Again)"
        Me.BarButtonItem3.Id = 114
        Me.BarButtonItem3.Name = "BarButtonItem3"
        '
        'barStatus
        '
        Me.barStatus.BarName = "Status Bar"
        Me.barStatus.CanDockStyle = DevExpress.XtraBars.BarCanDockStyle.Bottom
        Me.barStatus.DockCol = 0
        Me.barStatus.DockRow = 0
        Me.barStatus.DockStyle = DevExpress.XtraBars.BarDockStyle.Bottom
        Me.barStatus.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.BarStaticItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.BarStaticItem2), New DevExpress.XtraBars.LinkPersistInfo(Me.BarEditItem2)})
        Me.barStatus.OptionsBar.AllowQuickCustomization = False
        Me.barStatus.OptionsBar.DrawDragBorder = False
        Me.barStatus.OptionsBar.UseWholeRow = True
        Me.barStatus.Text = "Status Bar"
        '
        'BarStaticItem1
        '
        Me.BarStaticItem1.AutoSize = DevExpress.XtraBars.BarStaticItemSize.Spring
        Me.BarStaticItem1.CategoryGuid = New System.Guid("ee70eab9-8105-49db-b4f4-587a2f004825")
        Me.BarStaticItem1.Id = 0
        Me.BarStaticItem1.Name = "BarStaticItem1"
        Me.BarStaticItem1.TextAlignment = System.Drawing.StringAlignment.Center
        Me.BarStaticItem1.Width = 32
        '
        'BarStaticItem2
        '
        Me.BarStaticItem2.Id = 111
        Me.BarStaticItem2.Name = "BarStaticItem2"
        Me.BarStaticItem2.TextAlignment = System.Drawing.StringAlignment.Near
        '
        'BarEditItem2
        '
        Me.BarEditItem2.Edit = Me.RepositoryItemProgressBar1
        Me.BarEditItem2.Id = 112
        Me.BarEditItem2.Name = "BarEditItem2"
        Me.BarEditItem2.Width = 100
        '
        'RepositoryItemProgressBar1
        '
        Me.RepositoryItemProgressBar1.Name = "RepositoryItemProgressBar1"
        Me.RepositoryItemProgressBar1.ShowTitle = True
        '
        'barStandard
        '
        Me.barStandard.BarAppearance.Normal.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(83, Byte), Integer), CType(CType(149, Byte), Integer))
        Me.barStandard.BarAppearance.Normal.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.barStandard.BarAppearance.Normal.Options.UseBackColor = True
        Me.barStandard.BarAppearance.Normal.Options.UseFont = True
        Me.barStandard.BarName = "Custom 4"
        Me.barStandard.DockCol = 1
        Me.barStandard.DockRow = 0
        Me.barStandard.DockStyle = DevExpress.XtraBars.BarDockStyle.Top
        Me.barStandard.FloatLocation = New System.Drawing.Point(366, 161)
        Me.barStandard.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.biNew), New DevExpress.XtraBars.LinkPersistInfo(Me.biOpen), New DevExpress.XtraBars.LinkPersistInfo(Me.biSave), New DevExpress.XtraBars.LinkPersistInfo(Me.biPrint, True), New DevExpress.XtraBars.LinkPersistInfo(Me.biPrintPreview), New DevExpress.XtraBars.LinkPersistInfo(Me.biMailRecipient), New DevExpress.XtraBars.LinkPersistInfo(Me.biPdfFile), New DevExpress.XtraBars.LinkPersistInfo(Me.BarLargeButtonItem1, True)})
        Me.barStandard.Offset = 230
        Me.barStandard.OptionsBar.AllowQuickCustomization = False
        Me.barStandard.OptionsBar.DisableClose = True
        Me.barStandard.OptionsBar.DisableCustomization = True
        Me.barStandard.Text = "Standard"
        '
        'biNew
        '
        Me.biNew.Caption = "New Client "
        Me.biNew.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Top
        Me.biNew.Id = 64
        Me.biNew.ImageIndex = 0
        Me.biNew.LargeImageIndex = 0
        Me.biNew.Name = "biNew"
        '
        'biOpen
        '
        Me.biOpen.Caption = "Open Client "
        Me.biOpen.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Top
        Me.biOpen.Id = 65
        Me.biOpen.LargeImageIndex = 1
        Me.biOpen.Name = "biOpen"
        '
        'biSave
        '
        Me.biSave.Caption = "Save Client "
        Me.biSave.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Top
        Me.biSave.Id = 66
        Me.biSave.LargeImageIndex = 2
        Me.biSave.Name = "biSave"
        '
        'biPrint
        '
        Me.biPrint.Caption = "Print "
        Me.biPrint.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Top
        Me.biPrint.Id = 67
        Me.biPrint.LargeImageIndex = 4
        Me.biPrint.Name = "biPrint"
        '
        'biPrintPreview
        '
        Me.biPrintPreview.Caption = "Preview "
        Me.biPrintPreview.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Top
        Me.biPrintPreview.Id = 68
        Me.biPrintPreview.LargeImageIndex = 3
        Me.biPrintPreview.Name = "biPrintPreview"
        '
        'biMailRecipient
        '
        Me.biMailRecipient.Caption = "Email "
        Me.biMailRecipient.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Top
        Me.biMailRecipient.Id = 69
        Me.biMailRecipient.LargeImageIndex = 5
        Me.biMailRecipient.Name = "biMailRecipient"
        '
        'biPdfFile
        '
        Me.biPdfFile.Caption = "PDF "
        Me.biPdfFile.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Top
        Me.biPdfFile.Id = 70
        Me.biPdfFile.LargeImageIndex = 6
        Me.biPdfFile.Name = "biPdfFile"
        '
        'BarLargeButtonItem1
        '
        Me.BarLargeButtonItem1.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.DropDown
        Me.BarLargeButtonItem1.Caption = "Guide "
        Me.BarLargeButtonItem1.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Top
        Me.BarLargeButtonItem1.DropDownControl = Me.agentguidePopup
        Me.BarLargeButtonItem1.Id = 85
        Me.BarLargeButtonItem1.LargeGlyph = CType(resources.GetObject("BarLargeButtonItem1.LargeGlyph"), System.Drawing.Image)
        Me.BarLargeButtonItem1.Name = "BarLargeButtonItem1"
        '
        'agentguidePopup
        '
        Me.agentguidePopup.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(61, Byte), Integer), CType(CType(121, Byte), Integer))
        Me.agentguidePopup.Appearance.Options.UseBackColor = True
        Me.agentguidePopup.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.agentguidePopup.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.agentguidePopup.Controls.Add(Me.AgentGuideButton)
        Me.agentguidePopup.Location = New System.Drawing.Point(757, 284)
        Me.agentguidePopup.LookAndFeel.SkinName = "Mainform"
        Me.agentguidePopup.LookAndFeel.UseDefaultLookAndFeel = False
        Me.agentguidePopup.Manager = Me.Bm
        Me.agentguidePopup.Margin = New System.Windows.Forms.Padding(0)
        Me.agentguidePopup.Name = "agentguidePopup"
        Me.agentguidePopup.Padding = New System.Windows.Forms.Padding(5)
        Me.agentguidePopup.Size = New System.Drawing.Size(182, 227)
        Me.agentguidePopup.TabIndex = 4
        Me.agentguidePopup.Visible = False
        '
        'AgentGuideButton
        '
        Me.AgentGuideButton.Dock = System.Windows.Forms.DockStyle.Fill
        Me.AgentGuideButton.ImageIndex = 1
        Me.AgentGuideButton.ImageList = Me.AgentGuideImageCollection
        Me.AgentGuideButton.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.AgentGuideButton.Location = New System.Drawing.Point(5, 5)
        Me.AgentGuideButton.LookAndFeel.SkinName = "Mainform"
        Me.AgentGuideButton.LookAndFeel.UseDefaultLookAndFeel = False
        Me.AgentGuideButton.Margin = New System.Windows.Forms.Padding(0)
        Me.AgentGuideButton.Name = "AgentGuideButton"
        Me.AgentGuideButton.Size = New System.Drawing.Size(172, 217)
        Me.AgentGuideButton.TabIndex = 0
        '
        'AgentGuideImageCollection
        '
        Me.AgentGuideImageCollection.ImageSize = New System.Drawing.Size(148, 192)
        Me.AgentGuideImageCollection.ImageStream = CType(resources.GetObject("AgentGuideImageCollection.ImageStream"), DevExpress.Utils.ImageCollectionStreamer)
        Me.AgentGuideImageCollection.Images.SetKeyName(0, "ZalneTraAgentGuide.pdf.png")
        Me.AgentGuideImageCollection.Images.SetKeyName(1, "ZalneTraAgentGuideZENRAFEN.pdf.png")
        '
        'SoftwareUpdatesBar
        '
        Me.SoftwareUpdatesBar.BarAppearance.Normal.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(83, Byte), Integer), CType(CType(149, Byte), Integer))
        Me.SoftwareUpdatesBar.BarAppearance.Normal.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SoftwareUpdatesBar.BarAppearance.Normal.Options.UseBackColor = True
        Me.SoftwareUpdatesBar.BarAppearance.Normal.Options.UseFont = True
        Me.SoftwareUpdatesBar.BarName = "Software Updates"
        Me.SoftwareUpdatesBar.DockCol = 2
        Me.SoftwareUpdatesBar.DockRow = 0
        Me.SoftwareUpdatesBar.DockStyle = DevExpress.XtraBars.BarDockStyle.Top
        Me.SoftwareUpdatesBar.FloatLocation = New System.Drawing.Point(1129, 171)
        Me.SoftwareUpdatesBar.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.SoftwareUpdatesButton)})
        Me.SoftwareUpdatesBar.Offset = 2000
        Me.SoftwareUpdatesBar.OptionsBar.AllowQuickCustomization = False
        Me.SoftwareUpdatesBar.OptionsBar.DisableClose = True
        Me.SoftwareUpdatesBar.OptionsBar.DisableCustomization = True
        Me.SoftwareUpdatesBar.Text = "Software Updates"
        Me.SoftwareUpdatesBar.Visible = False
        '
        'SoftwareUpdatesButton
        '
        Me.SoftwareUpdatesButton.Caption = "Software is Current"
        Me.SoftwareUpdatesButton.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Top
        Me.SoftwareUpdatesButton.Id = 110
        Me.SoftwareUpdatesButton.LargeImageIndex = 26
        Me.SoftwareUpdatesButton.Name = "SoftwareUpdatesButton"
        '
        'barDockControlTop
        '
        Me.barDockControlTop.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.barDockControlTop.CausesValidation = False
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlTop.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.barDockControlTop.Size = New System.Drawing.Size(1164, 39)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 654)
        Me.barDockControlBottom.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.barDockControlBottom.Size = New System.Drawing.Size(1164, 26)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 39)
        Me.barDockControlLeft.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 615)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(1164, 39)
        Me.barDockControlRight.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 615)
        '
        'ImagesSmall
        '
        Me.ImagesSmall.ImageStream = CType(resources.GetObject("ImagesSmall.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImagesSmall.TransparentColor = System.Drawing.Color.Transparent
        Me.ImagesSmall.Images.SetKeyName(0, "")
        Me.ImagesSmall.Images.SetKeyName(1, "")
        Me.ImagesSmall.Images.SetKeyName(2, "")
        Me.ImagesSmall.Images.SetKeyName(3, "")
        Me.ImagesSmall.Images.SetKeyName(4, "")
        Me.ImagesSmall.Images.SetKeyName(5, "")
        Me.ImagesSmall.Images.SetKeyName(6, "")
        Me.ImagesSmall.Images.SetKeyName(7, "")
        Me.ImagesSmall.Images.SetKeyName(8, "")
        Me.ImagesSmall.Images.SetKeyName(9, "")
        Me.ImagesSmall.Images.SetKeyName(10, "")
        Me.ImagesSmall.Images.SetKeyName(11, "")
        Me.ImagesSmall.Images.SetKeyName(12, "")
        Me.ImagesSmall.Images.SetKeyName(13, "")
        Me.ImagesSmall.Images.SetKeyName(14, "")
        Me.ImagesSmall.Images.SetKeyName(15, "")
        Me.ImagesSmall.Images.SetKeyName(16, "")
        Me.ImagesSmall.Images.SetKeyName(17, "")
        Me.ImagesSmall.Images.SetKeyName(18, "")
        Me.ImagesSmall.Images.SetKeyName(19, "")
        Me.ImagesSmall.Images.SetKeyName(20, "")
        Me.ImagesSmall.Images.SetKeyName(21, "")
        Me.ImagesSmall.Images.SetKeyName(22, "")
        Me.ImagesSmall.Images.SetKeyName(23, "")
        Me.ImagesSmall.Images.SetKeyName(24, "")
        Me.ImagesSmall.Images.SetKeyName(25, "gridiconoff.png")
        Me.ImagesSmall.Images.SetKeyName(26, "information.png")
        '
        'biCut
        '
        Me.biCut.Caption = "Cut"
        Me.biCut.Id = 71
        Me.biCut.LargeImageIndex = 9
        Me.biCut.Name = "biCut"
        Me.biCut.ShowCaptionOnBar = False
        '
        'biCopy
        '
        Me.biCopy.Caption = "Copy"
        Me.biCopy.Id = 72
        Me.biCopy.LargeImageIndex = 10
        Me.biCopy.Name = "biCopy"
        Me.biCopy.ShowCaptionOnBar = False
        '
        'biPaste
        '
        Me.biPaste.Caption = "Paste"
        Me.biPaste.Id = 73
        Me.biPaste.LargeImageIndex = 11
        Me.biPaste.Name = "biPaste"
        Me.biPaste.ShowCaptionOnBar = False
        '
        'biDelete
        '
        Me.biDelete.Caption = "Delete"
        Me.biDelete.Enabled = False
        Me.biDelete.Id = 74
        Me.biDelete.LargeImageIndex = 12
        Me.biDelete.Name = "biDelete"
        Me.biDelete.ShowCaptionOnBar = False
        '
        'biUndo
        '
        Me.biUndo.Caption = "Undo"
        Me.biUndo.Id = 75
        Me.biUndo.LargeImageIndex = 7
        Me.biUndo.Name = "biUndo"
        Me.biUndo.ShowCaptionOnBar = False
        '
        'biRedo
        '
        Me.biRedo.Caption = "Redo"
        Me.biRedo.Id = 76
        Me.biRedo.LargeImageIndex = 8
        Me.biRedo.Name = "biRedo"
        Me.biRedo.ShowCaptionOnBar = False
        '
        'biSelectAll
        '
        Me.biSelectAll.Caption = "Select All"
        Me.biSelectAll.Id = 77
        Me.biSelectAll.LargeImageIndex = 13
        Me.biSelectAll.Name = "biSelectAll"
        Me.biSelectAll.ShowCaptionOnBar = False
        '
        'biFind
        '
        Me.biFind.Caption = "Find"
        Me.biFind.Id = 78
        Me.biFind.LargeImageIndex = 14
        Me.biFind.Name = "biFind"
        Me.biFind.ShowCaptionOnBar = False
        '
        'BarSubItem2
        '
        Me.BarSubItem2.Caption = "Rates"
        Me.BarSubItem2.Id = 90
        Me.BarSubItem2.Name = "BarSubItem2"
        '
        'BarEditItem1
        '
        Me.BarEditItem1.Caption = "BarEditItem1"
        Me.BarEditItem1.Edit = Me.RepositoryItemPopupContainerEdit1
        Me.BarEditItem1.Id = 102
        Me.BarEditItem1.Name = "BarEditItem1"
        '
        'RepositoryItemPopupContainerEdit1
        '
        Me.RepositoryItemPopupContainerEdit1.AutoHeight = False
        Me.RepositoryItemPopupContainerEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemPopupContainerEdit1.Name = "RepositoryItemPopupContainerEdit1"
        '
        'BarButtonItem5
        '
        Me.BarButtonItem5.Caption = "BarButtonItem5"
        Me.BarButtonItem5.Id = 103
        Me.BarButtonItem5.Name = "BarButtonItem5"
        '
        'BarButtonItem6
        '
        Me.BarButtonItem6.Caption = "Fit"
        Me.BarButtonItem6.Id = 106
        Me.BarButtonItem6.Name = "BarButtonItem6"
        '
        'BarSubItem1
        '
        Me.BarSubItem1.Caption = "Check for Updates (Again)"
        Me.BarSubItem1.Id = 113
        Me.BarSubItem1.Name = "BarSubItem1"
        '
        'ImageCollection1
        '
        Me.ImageCollection1.ImageSize = New System.Drawing.Size(24, 24)
        Me.ImageCollection1.ImageStream = CType(resources.GetObject("ImageCollection1.ImageStream"), DevExpress.Utils.ImageCollectionStreamer)
        Me.ImageCollection1.Images.SetKeyName(0, "document_plain.png")
        Me.ImageCollection1.Images.SetKeyName(1, "folder_out.png")
        Me.ImageCollection1.Images.SetKeyName(2, "disk_blue.png")
        Me.ImageCollection1.Images.SetKeyName(3, "document_view.png")
        Me.ImageCollection1.Images.SetKeyName(4, "printer.png")
        Me.ImageCollection1.Images.SetKeyName(5, "mail_new.png")
        Me.ImageCollection1.Images.SetKeyName(6, "acrobat24x24.png")
        Me.ImageCollection1.Images.SetKeyName(7, "undo.png")
        Me.ImageCollection1.Images.SetKeyName(8, "redo.png")
        Me.ImageCollection1.Images.SetKeyName(9, "cut.png")
        Me.ImageCollection1.Images.SetKeyName(10, "copy.png")
        Me.ImageCollection1.Images.SetKeyName(11, "paste.png")
        Me.ImageCollection1.Images.SetKeyName(12, "delete2.png")
        Me.ImageCollection1.Images.SetKeyName(13, "warning.png")
        Me.ImageCollection1.Images.SetKeyName(14, "find.png")
        Me.ImageCollection1.Images.SetKeyName(15, "businessman.png")
        Me.ImageCollection1.Images.SetKeyName(16, "users2.png")
        Me.ImageCollection1.Images.SetKeyName(17, "gridiconon8.png")
        Me.ImageCollection1.Images.SetKeyName(18, "document_text.png")
        Me.ImageCollection1.Images.SetKeyName(19, "user1.png")
        Me.ImageCollection1.Images.SetKeyName(20, "user3.png")
        Me.ImageCollection1.Images.SetKeyName(21, "users_family.png")
        Me.ImageCollection1.Images.SetKeyName(22, "client_network.png")
        Me.ImageCollection1.Images.SetKeyName(23, "doctorbook.png")
        Me.ImageCollection1.Images.SetKeyName(24, "money2.png")
        Me.ImageCollection1.Images.SetKeyName(25, "fiposchedule.png")
        Me.ImageCollection1.Images.SetKeyName(26, "check.png")
        Me.ImageCollection1.Images.SetKeyName(27, "download.png")
        Me.ImageCollection1.Images.SetKeyName(28, "refresh.png")
        Me.ImageCollection1.Images.SetKeyName(29, "box_software.png")
        '
        'RepositoryItemTextEdit1
        '
        Me.RepositoryItemTextEdit1.AutoHeight = False
        Me.RepositoryItemTextEdit1.Name = "RepositoryItemTextEdit1"
        '
        'dpNavigate
        '
        Me.dpNavigate.Controls.Add(Me.DockPanel6_Container)
        Me.dpNavigate.Dock = DevExpress.XtraBars.Docking.DockingStyle.Left
        Me.dpNavigate.FloatSize = New System.Drawing.Size(230, 600)
        Me.dpNavigate.ID = New System.Guid("e3cca51c-8785-401d-84c2-6a67a8d8e2ba")
        Me.dpNavigate.Location = New System.Drawing.Point(0, 39)
        Me.dpNavigate.Margin = New System.Windows.Forms.Padding(0)
        Me.dpNavigate.Name = "dpNavigate"
        Me.dpNavigate.Options.AllowDockBottom = False
        Me.dpNavigate.Options.AllowDockFill = False
        Me.dpNavigate.Options.AllowDockTop = False
        Me.dpNavigate.Options.ShowCloseButton = False
        Me.dpNavigate.Options.ShowMaximizeButton = False
        Me.dpNavigate.OriginalSize = New System.Drawing.Size(230, 200)
        Me.dpNavigate.Size = New System.Drawing.Size(230, 615)
        Me.dpNavigate.TabText = "Move your mouse here to select the Client and Quotes"
        Me.dpNavigate.Text = "Select Client & Quotes"
        '
        'DockPanel6_Container
        '
        Me.DockPanel6_Container.Controls.Add(Me.PanelControl3)
        Me.DockPanel6_Container.Controls.Add(Me.PanelControl7)
        Me.DockPanel6_Container.Controls.Add(Me.PanelControl5)
        Me.DockPanel6_Container.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DockPanel6_Container.Location = New System.Drawing.Point(4, 23)
        Me.DockPanel6_Container.Margin = New System.Windows.Forms.Padding(0)
        Me.DockPanel6_Container.Name = "DockPanel6_Container"
        Me.DockPanel6_Container.Size = New System.Drawing.Size(222, 588)
        Me.DockPanel6_Container.TabIndex = 0
        '
        'PanelControl3
        '
        Me.PanelControl3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.PanelControl3.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.PanelControl3.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.PanelControl3.Controls.Add(Me.LabelControl3)
        Me.PanelControl3.Controls.Add(Me.gridiconon)
        Me.PanelControl3.Controls.Add(Me.gridiconoff)
        Me.PanelControl3.Controls.Add(Me.PanelControl6)
        Me.PanelControl3.Controls.Add(Me.tlQuotes)
        Me.PanelControl3.Controls.Add(Me.PictureBox3)
        Me.PanelControl3.Controls.Add(Me.sbQuoteAdd)
        Me.PanelControl3.Controls.Add(Me.sbQuoteDelete)
        Me.PanelControl3.Location = New System.Drawing.Point(0, 379)
        Me.PanelControl3.LookAndFeel.UseDefaultLookAndFeel = False
        Me.PanelControl3.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(227, 210)
        Me.PanelControl3.TabIndex = 7
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Appearance.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.LabelControl3.Location = New System.Drawing.Point(48, 10)
        Me.LabelControl3.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.LabelControl3.LookAndFeel.UseDefaultLookAndFeel = False
        Me.LabelControl3.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(103, 35)
        Me.LabelControl3.TabIndex = 255
        Me.LabelControl3.Text = "Quotes"
        '
        'gridiconon
        '
        Me.gridiconon.Image = CType(resources.GetObject("gridiconon.Image"), System.Drawing.Image)
        Me.gridiconon.Location = New System.Drawing.Point(255, 38)
        Me.gridiconon.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.gridiconon.Name = "gridiconon"
        Me.gridiconon.Size = New System.Drawing.Size(19, 11)
        Me.gridiconon.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.gridiconon.TabIndex = 256
        Me.gridiconon.TabStop = False
        Me.gridiconon.Visible = False
        '
        'gridiconoff
        '
        Me.gridiconoff.Image = CType(resources.GetObject("gridiconoff.Image"), System.Drawing.Image)
        Me.gridiconoff.Location = New System.Drawing.Point(255, 11)
        Me.gridiconoff.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.gridiconoff.Name = "gridiconoff"
        Me.gridiconoff.Size = New System.Drawing.Size(19, 11)
        Me.gridiconoff.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.gridiconoff.TabIndex = 256
        Me.gridiconoff.TabStop = False
        Me.gridiconoff.Visible = False
        '
        'PanelControl6
        '
        Me.PanelControl6.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelControl6.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PanelControl6.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(136, Byte), Integer), CType(CType(176, Byte), Integer), CType(CType(228, Byte), Integer))
        Me.PanelControl6.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.PanelControl6.Appearance.Options.UseBackColor = True
        Me.PanelControl6.Appearance.Options.UseBorderColor = True
        Me.PanelControl6.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl6.Controls.Add(Me.SelectOneQuote)
        Me.PanelControl6.Controls.Add(Me.SelectAllQuotes)
        Me.PanelControl6.Location = New System.Drawing.Point(2, 86)
        Me.PanelControl6.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.PanelControl6.Name = "PanelControl6"
        Me.PanelControl6.Size = New System.Drawing.Size(221, 19)
        Me.PanelControl6.TabIndex = 245
        '
        'SelectOneQuote
        '
        Me.SelectOneQuote.Appearance.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.SelectOneQuote.Location = New System.Drawing.Point(84, 3)
        Me.SelectOneQuote.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.SelectOneQuote.LookAndFeel.UseDefaultLookAndFeel = False
        Me.SelectOneQuote.Name = "SelectOneQuote"
        Me.SelectOneQuote.Size = New System.Drawing.Size(57, 13)
        Me.SelectOneQuote.TabIndex = 11
        Me.SelectOneQuote.Text = "Select None"
        '
        'SelectAllQuotes
        '
        Me.SelectAllQuotes.Appearance.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.SelectAllQuotes.Location = New System.Drawing.Point(28, 3)
        Me.SelectAllQuotes.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.SelectAllQuotes.LookAndFeel.UseDefaultLookAndFeel = False
        Me.SelectAllQuotes.Name = "SelectAllQuotes"
        Me.SelectAllQuotes.Size = New System.Drawing.Size(43, 13)
        Me.SelectAllQuotes.TabIndex = 10
        Me.SelectAllQuotes.Text = "Select All"
        '
        'tlQuotes
        '
        Me.tlQuotes.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.tlQuotes.Appearance.FocusedCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tlQuotes.Location = New System.Drawing.Point(6, 107)
        Me.tlQuotes.LookAndFeel.UseDefaultLookAndFeel = False
        Me.tlQuotes.Margin = New System.Windows.Forms.Padding(0)
        Me.tlQuotes.Name = "tlQuotes"
        Me.tlQuotes.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.tlQuotes.OptionsSelection.MultiSelect = True
        Me.tlQuotes.OptionsView.FocusRectStyle = DevExpress.XtraTreeList.DrawFocusRectStyle.None
        Me.tlQuotes.OptionsView.ShowIndentAsRowStyle = True
        Me.tlQuotes.OptionsView.ShowRoot = False
        Me.tlQuotes.Size = New System.Drawing.Size(211, 97)
        Me.tlQuotes.TabIndex = 12
        '
        'PictureBox3
        '
        Me.PictureBox3.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(3, 5)
        Me.PictureBox3.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(48, 48)
        Me.PictureBox3.TabIndex = 254
        Me.PictureBox3.TabStop = False
        '
        'sbQuoteAdd
        '
        Me.sbQuoteAdd.AllowFocus = False
        Me.sbQuoteAdd.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.sbQuoteAdd.ImageIndex = 19
        Me.sbQuoteAdd.ImageList = Me.ImagesSmall
        Me.sbQuoteAdd.Location = New System.Drawing.Point(8, 58)
        Me.sbQuoteAdd.LookAndFeel.UseDefaultLookAndFeel = False
        Me.sbQuoteAdd.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.sbQuoteAdd.Name = "sbQuoteAdd"
        Me.sbQuoteAdd.Size = New System.Drawing.Size(148, 27)
        Me.sbQuoteAdd.TabIndex = 8
        Me.sbQuoteAdd.Text = "Copy Current"
        Me.sbQuoteAdd.ToolTip = "Add a new quote by copying the currently displayed quote."
        '
        'sbQuoteDelete
        '
        Me.sbQuoteDelete.AllowFocus = False
        Me.sbQuoteDelete.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.sbQuoteDelete.ImageIndex = 20
        Me.sbQuoteDelete.ImageList = Me.ImagesSmall
        Me.sbQuoteDelete.Location = New System.Drawing.Point(156, 58)
        Me.sbQuoteDelete.LookAndFeel.UseDefaultLookAndFeel = False
        Me.sbQuoteDelete.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.sbQuoteDelete.Name = "sbQuoteDelete"
        Me.sbQuoteDelete.Size = New System.Drawing.Size(64, 27)
        Me.sbQuoteDelete.TabIndex = 9
        Me.sbQuoteDelete.Text = "Delete"
        '
        'PanelControl7
        '
        Me.PanelControl7.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelControl7.Appearance.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(188, Byte), Integer), CType(CType(209, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.PanelControl7.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.PanelControl7.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.PanelControl7.Controls.Add(Me.LabelControl6)
        Me.PanelControl7.Controls.Add(Me.LabelControl5)
        Me.PanelControl7.Controls.Add(Me.LabelControl2)
        Me.PanelControl7.Controls.Add(Me.PictureBox2)
        Me.PanelControl7.Controls.Add(Me.aFullname)
        Me.PanelControl7.Controls.Add(Me.PictureEdit4)
        Me.PanelControl7.Controls.Add(Me.PictureEdit3)
        Me.PanelControl7.Controls.Add(Me.PictureEdit1)
        Me.PanelControl7.Controls.Add(Me.RememberAgentCheckbox)
        Me.PanelControl7.Controls.Add(Me.AgentLicenseNumberTextbox)
        Me.PanelControl7.Controls.Add(Me.AgentPhonenumberTextbox)
        Me.PanelControl7.Location = New System.Drawing.Point(0, 181)
        Me.PanelControl7.LookAndFeel.UseDefaultLookAndFeel = False
        Me.PanelControl7.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.PanelControl7.Name = "PanelControl7"
        Me.PanelControl7.Size = New System.Drawing.Size(227, 197)
        Me.PanelControl7.TabIndex = 2
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.LabelControl6.Location = New System.Drawing.Point(24, 169)
        Me.LabelControl6.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.LabelControl6.LookAndFeel.UseDefaultLookAndFeel = False
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(126, 13)
        Me.LabelControl6.TabIndex = 256
        Me.LabelControl6.Text = " Remember for next Client"
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.LabelControl5.Location = New System.Drawing.Point(12, 57)
        Me.LabelControl5.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.LabelControl5.LookAndFeel.UseDefaultLookAndFeel = False
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(134, 13)
        Me.LabelControl5.TabIndex = 256
        Me.LabelControl5.Text = "Full Name (First Middle Last)"
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.LabelControl2.Location = New System.Drawing.Point(48, 10)
        Me.LabelControl2.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.LabelControl2.LookAndFeel.UseDefaultLookAndFeel = False
        Me.LabelControl2.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(86, 35)
        Me.LabelControl2.TabIndex = 255
        Me.LabelControl2.Text = "Agent"
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(3, 5)
        Me.PictureBox2.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(48, 48)
        Me.PictureBox2.TabIndex = 254
        Me.PictureBox2.TabStop = False
        '
        'aFullname
        '
        Me.aFullname.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.aFullname.EditValue = ""
        Me.aFullname.Location = New System.Drawing.Point(25, 78)
        Me.aFullname.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.aFullname.Name = "aFullname"
        Me.aFullname.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aFullname.Properties.Appearance.Options.UseFont = True
        Me.aFullname.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.aFullname.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.aFullname.Size = New System.Drawing.Size(181, 20)
        Me.aFullname.TabIndex = 4
        Me.aFullname.ToolTip = "The Agent Name is displayed on the printouts and is used for saving and retrievin" & _
    "g quotes."
        Me.aFullname.ToolTipController = Me.ToolTipController1
        Me.aFullname.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        Me.aFullname.ToolTipTitle = "Agent Name"
        '
        'ToolTipController1
        '
        Me.ToolTipController1.AutoPopDelay = 10000
        Me.ToolTipController1.ImageIndex = 26
        Me.ToolTipController1.ImageList = Me.ImagesSmall
        '
        'PictureEdit4
        '
        Me.PictureEdit4.EditValue = CType(resources.GetObject("PictureEdit4.EditValue"), Object)
        Me.PictureEdit4.Location = New System.Drawing.Point(2, 137)
        Me.PictureEdit4.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.PictureEdit4.Name = "PictureEdit4"
        Me.PictureEdit4.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PictureEdit4.Properties.Appearance.Options.UseBackColor = True
        Me.PictureEdit4.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PictureEdit4.Properties.ReadOnly = True
        Me.PictureEdit4.Properties.ShowMenu = False
        Me.PictureEdit4.Size = New System.Drawing.Size(22, 25)
        Me.PictureEdit4.TabIndex = 253
        '
        'PictureEdit3
        '
        Me.PictureEdit3.EditValue = CType(resources.GetObject("PictureEdit3.EditValue"), Object)
        Me.PictureEdit3.Location = New System.Drawing.Point(2, 107)
        Me.PictureEdit3.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.PictureEdit3.Name = "PictureEdit3"
        Me.PictureEdit3.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PictureEdit3.Properties.Appearance.Options.UseBackColor = True
        Me.PictureEdit3.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PictureEdit3.Properties.ReadOnly = True
        Me.PictureEdit3.Properties.ShowMenu = False
        Me.PictureEdit3.Size = New System.Drawing.Size(22, 25)
        Me.PictureEdit3.TabIndex = 253
        '
        'PictureEdit1
        '
        Me.PictureEdit1.EditValue = CType(resources.GetObject("PictureEdit1.EditValue"), Object)
        Me.PictureEdit1.Location = New System.Drawing.Point(2, 77)
        Me.PictureEdit1.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.PictureEdit1.Name = "PictureEdit1"
        Me.PictureEdit1.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PictureEdit1.Properties.Appearance.Options.UseBackColor = True
        Me.PictureEdit1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PictureEdit1.Properties.ReadOnly = True
        Me.PictureEdit1.Properties.ShowMenu = False
        Me.PictureEdit1.Size = New System.Drawing.Size(22, 25)
        Me.PictureEdit1.TabIndex = 253
        '
        'RememberAgentCheckbox
        '
        Me.RememberAgentCheckbox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RememberAgentCheckbox.Location = New System.Drawing.Point(3, 161)
        Me.RememberAgentCheckbox.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.RememberAgentCheckbox.Name = "RememberAgentCheckbox"
        Me.RememberAgentCheckbox.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.RememberAgentCheckbox.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RememberAgentCheckbox.Properties.Appearance.Options.UseBackColor = True
        Me.RememberAgentCheckbox.Properties.Appearance.Options.UseFont = True
        Me.RememberAgentCheckbox.Properties.AutoHeight = False
        Me.RememberAgentCheckbox.Properties.Caption = ""
        Me.RememberAgentCheckbox.Size = New System.Drawing.Size(83, 32)
        Me.RememberAgentCheckbox.TabIndex = 7
        Me.RememberAgentCheckbox.TabStop = False
        '
        'AgentLicenseNumberTextbox
        '
        Me.AgentLicenseNumberTextbox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.AgentLicenseNumberTextbox.EditValue = ""
        Me.AgentLicenseNumberTextbox.Location = New System.Drawing.Point(25, 138)
        Me.AgentLicenseNumberTextbox.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.AgentLicenseNumberTextbox.Name = "AgentLicenseNumberTextbox"
        Me.AgentLicenseNumberTextbox.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AgentLicenseNumberTextbox.Properties.Appearance.Options.UseFont = True
        Me.AgentLicenseNumberTextbox.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.AgentLicenseNumberTextbox.Properties.NullValuePrompt = "Optional License Number"
        Me.AgentLicenseNumberTextbox.Properties.NullValuePromptShowForEmptyValue = True
        Me.AgentLicenseNumberTextbox.Size = New System.Drawing.Size(181, 20)
        Me.AgentLicenseNumberTextbox.TabIndex = 6
        Me.AgentLicenseNumberTextbox.ToolTip = "The Agent License Number is displayed on the printouts.   It is required in some " & _
    "states."
        Me.AgentLicenseNumberTextbox.ToolTipController = Me.ToolTipController1
        Me.AgentLicenseNumberTextbox.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        Me.AgentLicenseNumberTextbox.ToolTipTitle = "Agent License Number"
        '
        'AgentPhonenumberTextbox
        '
        Me.AgentPhonenumberTextbox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.AgentPhonenumberTextbox.EditValue = ""
        Me.AgentPhonenumberTextbox.Location = New System.Drawing.Point(25, 108)
        Me.AgentPhonenumberTextbox.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.AgentPhonenumberTextbox.Name = "AgentPhonenumberTextbox"
        Me.AgentPhonenumberTextbox.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AgentPhonenumberTextbox.Properties.Appearance.Options.UseFont = True
        Me.AgentPhonenumberTextbox.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.AgentPhonenumberTextbox.Properties.NullValuePrompt = "Optional Phone Number"
        Me.AgentPhonenumberTextbox.Size = New System.Drawing.Size(181, 20)
        Me.AgentPhonenumberTextbox.TabIndex = 5
        Me.AgentPhonenumberTextbox.ToolTip = "The Agent Phone Number is displayed on the printouts."
        Me.AgentPhonenumberTextbox.ToolTipController = Me.ToolTipController1
        Me.AgentPhonenumberTextbox.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        Me.AgentPhonenumberTextbox.ToolTipTitle = "Agent Phone Number"
        '
        'PanelControl5
        '
        Me.PanelControl5.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelControl5.Appearance.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(188, Byte), Integer), CType(CType(209, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.PanelControl5.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.PanelControl5.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.PanelControl5.Controls.Add(Me.deleteClientLabel)
        Me.PanelControl5.Controls.Add(Me.LabelControl4)
        Me.PanelControl5.Controls.Add(Me.LabelControl1)
        Me.PanelControl5.Controls.Add(Me.CompanyGroupNameTextbox)
        Me.PanelControl5.Controls.Add(Me.PictureBox1)
        Me.PanelControl5.Controls.Add(Me.PictureEdit2)
        Me.PanelControl5.Controls.Add(Me.sPolicyMaxImage)
        Me.PanelControl5.Controls.Add(Me.cPolicyMaxImage)
        Me.PanelControl5.Controls.Add(Me.cFullName)
        Me.PanelControl5.Controls.Add(Me.sFullName)
        Me.PanelControl5.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl5.LookAndFeel.UseDefaultLookAndFeel = False
        Me.PanelControl5.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelControl5.Name = "PanelControl5"
        Me.PanelControl5.Size = New System.Drawing.Size(227, 180)
        Me.PanelControl5.TabIndex = 1
        '
        'deleteClientLabel
        '
        Me.deleteClientLabel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.deleteClientLabel.Appearance.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.deleteClientLabel.Appearance.Image = CType(resources.GetObject("deleteClientLabel.Appearance.Image"), System.Drawing.Image)
        Me.deleteClientLabel.ImageAlignToText = DevExpress.XtraEditors.ImageAlignToText.LeftCenter
        Me.deleteClientLabel.Location = New System.Drawing.Point(168, 5)
        Me.deleteClientLabel.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.deleteClientLabel.LookAndFeel.UseDefaultLookAndFeel = False
        Me.deleteClientLabel.Name = "deleteClientLabel"
        Me.deleteClientLabel.Size = New System.Drawing.Size(52, 20)
        Me.deleteClientLabel.TabIndex = 10
        Me.deleteClientLabel.Text = "Delete"
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.LabelControl4.Location = New System.Drawing.Point(12, 55)
        Me.LabelControl4.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.LabelControl4.LookAndFeel.UseDefaultLookAndFeel = False
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(134, 13)
        Me.LabelControl4.TabIndex = 256
        Me.LabelControl4.Text = "Full Name (First Middle Last)"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.LabelControl1.Location = New System.Drawing.Point(48, 10)
        Me.LabelControl1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.LabelControl1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.LabelControl1.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(85, 35)
        Me.LabelControl1.TabIndex = 255
        Me.LabelControl1.Text = "Client"
        '
        'CompanyGroupNameTextbox
        '
        Me.CompanyGroupNameTextbox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CompanyGroupNameTextbox.EditValue = ""
        Me.CompanyGroupNameTextbox.Location = New System.Drawing.Point(25, 138)
        Me.CompanyGroupNameTextbox.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.CompanyGroupNameTextbox.MenuManager = Me.Bm
        Me.CompanyGroupNameTextbox.Name = "CompanyGroupNameTextbox"
        Me.CompanyGroupNameTextbox.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CompanyGroupNameTextbox.Properties.Appearance.Options.UseFont = True
        Me.CompanyGroupNameTextbox.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CompanyGroupNameTextbox.Properties.AppearanceDropDown.Options.UseFont = True
        Me.CompanyGroupNameTextbox.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.CompanyGroupNameTextbox.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CompanyGroupNameTextbox.Properties.NullValuePrompt = "Optional Group Name"
        Me.CompanyGroupNameTextbox.Size = New System.Drawing.Size(181, 20)
        Me.CompanyGroupNameTextbox.TabIndex = 3
        Me.CompanyGroupNameTextbox.ToolTip = "The Group Name is optional.  It can be used to help remember a client when you re" & _
    "-open the quote at a later date."
        Me.CompanyGroupNameTextbox.ToolTipController = Me.ToolTipController1
        Me.CompanyGroupNameTextbox.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        Me.CompanyGroupNameTextbox.ToolTipTitle = "Group Name"
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(3, 5)
        Me.PictureBox1.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(48, 48)
        Me.PictureBox1.TabIndex = 254
        Me.PictureBox1.TabStop = False
        '
        'PictureEdit2
        '
        Me.PictureEdit2.EditValue = CType(resources.GetObject("PictureEdit2.EditValue"), Object)
        Me.PictureEdit2.Location = New System.Drawing.Point(2, 137)
        Me.PictureEdit2.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.PictureEdit2.Name = "PictureEdit2"
        Me.PictureEdit2.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PictureEdit2.Properties.Appearance.Options.UseBackColor = True
        Me.PictureEdit2.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PictureEdit2.Properties.ReadOnly = True
        Me.PictureEdit2.Properties.ShowMenu = False
        Me.PictureEdit2.Size = New System.Drawing.Size(22, 25)
        Me.PictureEdit2.TabIndex = 253
        '
        'sPolicyMaxImage
        '
        Me.sPolicyMaxImage.EditValue = CType(resources.GetObject("sPolicyMaxImage.EditValue"), Object)
        Me.sPolicyMaxImage.Location = New System.Drawing.Point(2, 107)
        Me.sPolicyMaxImage.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.sPolicyMaxImage.Name = "sPolicyMaxImage"
        Me.sPolicyMaxImage.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.sPolicyMaxImage.Properties.Appearance.Options.UseBackColor = True
        Me.sPolicyMaxImage.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.sPolicyMaxImage.Properties.ReadOnly = True
        Me.sPolicyMaxImage.Properties.ShowMenu = False
        Me.sPolicyMaxImage.Size = New System.Drawing.Size(22, 25)
        Me.sPolicyMaxImage.TabIndex = 253
        '
        'cPolicyMaxImage
        '
        Me.cPolicyMaxImage.EditValue = CType(resources.GetObject("cPolicyMaxImage.EditValue"), Object)
        Me.cPolicyMaxImage.Location = New System.Drawing.Point(2, 77)
        Me.cPolicyMaxImage.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.cPolicyMaxImage.Name = "cPolicyMaxImage"
        Me.cPolicyMaxImage.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.cPolicyMaxImage.Properties.Appearance.Options.UseBackColor = True
        Me.cPolicyMaxImage.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.cPolicyMaxImage.Properties.ReadOnly = True
        Me.cPolicyMaxImage.Properties.ShowMenu = False
        Me.cPolicyMaxImage.Size = New System.Drawing.Size(22, 25)
        Me.cPolicyMaxImage.TabIndex = 252
        '
        'cFullName
        '
        Me.cFullName.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cFullName.EditValue = ""
        Me.cFullName.Location = New System.Drawing.Point(25, 78)
        Me.cFullName.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.cFullName.Name = "cFullName"
        Me.cFullName.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cFullName.Properties.Appearance.Options.UseFont = True
        Me.cFullName.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.cFullName.Size = New System.Drawing.Size(181, 20)
        Me.cFullName.TabIndex = 1
        Me.cFullName.ToolTip = "The Client's Name is displayed on the printouts and is used for saving and retrie" & _
    "ving quotes."
        Me.cFullName.ToolTipController = Me.ToolTipController1
        Me.cFullName.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        Me.cFullName.ToolTipTitle = "Client's Name"
        '
        'sFullName
        '
        Me.sFullName.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.sFullName.EditValue = ""
        Me.sFullName.Location = New System.Drawing.Point(25, 108)
        Me.sFullName.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.sFullName.Name = "sFullName"
        Me.sFullName.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sFullName.Properties.Appearance.Options.UseFont = True
        Me.sFullName.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.sFullName.Size = New System.Drawing.Size(181, 20)
        Me.sFullName.TabIndex = 2
        Me.sFullName.ToolTip = "The Partner's Name is displayed on the printouts and is used for saving and retri" & _
    "eving quotes."
        Me.sFullName.ToolTipController = Me.ToolTipController1
        Me.sFullName.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        Me.sFullName.ToolTipTitle = "Partner's Name"
        '
        'ImagesLarge
        '
        Me.ImagesLarge.ImageStream = CType(resources.GetObject("ImagesLarge.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImagesLarge.TransparentColor = System.Drawing.Color.Transparent
        Me.ImagesLarge.Images.SetKeyName(0, "")
        Me.ImagesLarge.Images.SetKeyName(1, "")
        Me.ImagesLarge.Images.SetKeyName(2, "")
        Me.ImagesLarge.Images.SetKeyName(3, "")
        Me.ImagesLarge.Images.SetKeyName(4, "")
        Me.ImagesLarge.Images.SetKeyName(5, "")
        Me.ImagesLarge.Images.SetKeyName(6, "")
        Me.ImagesLarge.Images.SetKeyName(7, "")
        Me.ImagesLarge.Images.SetKeyName(8, "")
        Me.ImagesLarge.Images.SetKeyName(9, "")
        Me.ImagesLarge.Images.SetKeyName(10, "")
        Me.ImagesLarge.Images.SetKeyName(11, "")
        Me.ImagesLarge.Images.SetKeyName(12, "")
        Me.ImagesLarge.Images.SetKeyName(13, "")
        Me.ImagesLarge.Images.SetKeyName(14, "")
        Me.ImagesLarge.Images.SetKeyName(15, "")
        Me.ImagesLarge.Images.SetKeyName(16, "")
        Me.ImagesLarge.Images.SetKeyName(17, "")
        Me.ImagesLarge.Images.SetKeyName(18, "")
        Me.ImagesLarge.Images.SetKeyName(19, "")
        Me.ImagesLarge.Images.SetKeyName(20, "")
        Me.ImagesLarge.Images.SetKeyName(21, "")
        Me.ImagesLarge.Images.SetKeyName(22, "")
        Me.ImagesLarge.Images.SetKeyName(23, "")
        Me.ImagesLarge.Images.SetKeyName(24, "money2.png")
        Me.ImagesLarge.Images.SetKeyName(25, "")
        Me.ImagesLarge.Images.SetKeyName(26, "check.png")
        '
        'TabControl
        '
        Me.TabControl.Appearance.BorderColor = System.Drawing.Color.Transparent
        Me.TabControl.Appearance.Options.UseBorderColor = True
        Me.TabControl.AppearancePage.Header.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabControl.AppearancePage.Header.Options.UseFont = True
        Me.TabControl.AppearancePage.HeaderActive.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabControl.AppearancePage.HeaderActive.Options.UseFont = True
        Me.TabControl.AppearancePage.HeaderHotTracked.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabControl.AppearancePage.HeaderHotTracked.Options.UseFont = True
        Me.TabControl.AppearancePage.PageClient.BorderColor = System.Drawing.Color.Transparent
        Me.TabControl.AppearancePage.PageClient.Options.UseBorderColor = True
        Me.TabControl.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.TabControl.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.TabControl.BorderStylePage = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.TabControl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl.HeaderAutoFill = DevExpress.Utils.DefaultBoolean.[False]
        Me.TabControl.Images = Me.ImagesLarge
        Me.TabControl.Location = New System.Drawing.Point(8, 0)
        Me.TabControl.Margin = New System.Windows.Forms.Padding(0)
        Me.TabControl.Name = "TabControl"
        Me.TabControl.SelectedTabPage = Me.TabPageQuote
        Me.TabControl.ShowTabHeader = DevExpress.Utils.DefaultBoolean.[True]
        Me.TabControl.Size = New System.Drawing.Size(926, 615)
        Me.TabControl.TabIndex = 0
        Me.TabControl.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.TabPageQuote})
        '
        'TabPageQuote
        '
        Me.TabPageQuote.Appearance.PageClient.BorderColor = System.Drawing.Color.Transparent
        Me.TabPageQuote.Appearance.PageClient.Options.UseBorderColor = True
        Me.TabPageQuote.Controls.Add(Me.LayoutControl1)
        Me.TabPageQuote.ImageIndex = 16
        Me.TabPageQuote.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.TabPageQuote.Name = "TabPageQuote"
        Me.TabPageQuote.Size = New System.Drawing.Size(920, 575)
        Me.TabPageQuote.Text = "Individual Products"
        '
        'LayoutControl1
        '
        Me.LayoutControl1.Appearance.Control.BorderColor = System.Drawing.Color.Transparent
        Me.LayoutControl1.Appearance.Control.Options.UseBorderColor = True
        Me.LayoutControl1.Controls.Add(Me.agentguidePopup)
        Me.LayoutControl1.Controls.Add(Me.Quote_Inputs_Universal)
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl1.Margin = New System.Windows.Forms.Padding(0)
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.OptionsView.ItemBorderColor = System.Drawing.Color.Transparent
        Me.LayoutControl1.Root = Me.LayoutControlGroup1
        Me.LayoutControl1.Size = New System.Drawing.Size(920, 575)
        Me.LayoutControl1.TabIndex = 1
        Me.LayoutControl1.Text = "LayoutControl1"
        '
        'Quote_Inputs_Universal
        '
        Me.Quote_Inputs_Universal.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.Quote_Inputs_Universal.Appearance.BorderColor = System.Drawing.Color.Transparent
        Me.Quote_Inputs_Universal.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Quote_Inputs_Universal.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.Quote_Inputs_Universal.Appearance.Options.UseBackColor = True
        Me.Quote_Inputs_Universal.Appearance.Options.UseBorderColor = True
        Me.Quote_Inputs_Universal.Appearance.Options.UseFont = True
        Me.Quote_Inputs_Universal.AutoScroll = True
        Me.Quote_Inputs_Universal.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Quote_Inputs_Universal.ChangedSinceLoaded = False
        Me.Quote_Inputs_Universal.Location = New System.Drawing.Point(0, 0)
        Me.Quote_Inputs_Universal.Name = "Quote_Inputs_Universal"
        Me.Quote_Inputs_Universal.Size = New System.Drawing.Size(920, 575)
        Me.Quote_Inputs_Universal.TabIndex = 0
        '
        'LayoutControlGroup1
        '
        Me.LayoutControlGroup1.AppearanceGroup.BackColor = System.Drawing.Color.Transparent
        Me.LayoutControlGroup1.AppearanceGroup.BorderColor = System.Drawing.Color.Transparent
        Me.LayoutControlGroup1.AppearanceGroup.Options.UseBackColor = True
        Me.LayoutControlGroup1.AppearanceGroup.Options.UseBorderColor = True
        Me.LayoutControlGroup1.AppearanceTabPage.PageClient.BorderColor = System.Drawing.Color.Transparent
        Me.LayoutControlGroup1.AppearanceTabPage.PageClient.Options.UseBorderColor = True
        Me.LayoutControlGroup1.CustomizationFormText = "LayoutControlGroup1"
        Me.LayoutControlGroup1.GroupBordersVisible = False
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem1})
        Me.LayoutControlGroup1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup1.Name = "LayoutControlGroup1"
        Me.LayoutControlGroup1.OptionsItemText.TextToControlDistance = 5
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(920, 575)
        Me.LayoutControlGroup1.TextVisible = False
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.Control = Me.Quote_Inputs_Universal
        Me.LayoutControlItem1.CustomizationFormText = "LayoutControlItem1"
        Me.LayoutControlItem1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.Padding = New DevExpress.XtraLayout.Utils.Padding(0, 0, 0, 0)
        Me.LayoutControlItem1.Size = New System.Drawing.Size(920, 575)
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem1.TextVisible = False
        '
        'LayoutControlGroup2
        '
        Me.LayoutControlGroup2.CaptionImagePadding = New DevExpress.XtraLayout.Utils.Padding(0, 0, 0, 0)
        Me.LayoutControlGroup2.CustomizationFormText = "LayoutControlGroup2"
        Me.LayoutControlGroup2.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[False]
        Me.LayoutControlGroup2.GroupBordersVisible = False
        Me.LayoutControlGroup2.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem2})
        Me.LayoutControlGroup2.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup2.Name = "LayoutControlGroup2"
        Me.LayoutControlGroup2.OptionsItemText.TextToControlDistance = 5
        Me.LayoutControlGroup2.Size = New System.Drawing.Size(980, 576)
        Me.LayoutControlGroup2.TextVisible = False
        '
        'LayoutControlItem2
        '
        Me.LayoutControlItem2.CustomizationFormText = "LayoutControlItem2"
        Me.LayoutControlItem2.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem2.Name = "LayoutControlItem2"
        Me.LayoutControlItem2.Size = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem2.TextSize = New System.Drawing.Size(50, 20)
        '
        'Timer1
        '
        Me.Timer1.Interval = 5000
        '
        'mainPanel
        '
        Me.mainPanel.AlwaysScrollActiveControlIntoView = False
        Me.mainPanel.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mainPanel.Appearance.Options.UseFont = True
        Me.mainPanel.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.mainPanel.Controls.Add(Me.TabControl)
        Me.mainPanel.Controls.Add(Me.PictureBox5)
        Me.mainPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.mainPanel.Location = New System.Drawing.Point(230, 39)
        Me.mainPanel.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.mainPanel.Name = "mainPanel"
        Me.mainPanel.Size = New System.Drawing.Size(934, 615)
        Me.mainPanel.TabIndex = 232
        '
        'PictureBox5
        '
        Me.PictureBox5.Dock = System.Windows.Forms.DockStyle.Left
        Me.PictureBox5.Image = CType(resources.GetObject("PictureBox5.Image"), System.Drawing.Image)
        Me.PictureBox5.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox5.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(8, 615)
        Me.PictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox5.TabIndex = 4
        Me.PictureBox5.TabStop = False
        '
        'TabControlBackgroundImages
        '
        Me.TabControlBackgroundImages.ImageSize = New System.Drawing.Size(2000, 34)
        Me.TabControlBackgroundImages.ImageStream = CType(resources.GetObject("TabControlBackgroundImages.ImageStream"), DevExpress.Utils.ImageCollectionStreamer)
        Me.TabControlBackgroundImages.Images.SetKeyName(0, "Tabpages Background MoO Universal.png")
        Me.TabControlBackgroundImages.Images.SetKeyName(1, "Tabpages Background MoO Secure.png")
        Me.TabControlBackgroundImages.Images.SetKeyName(2, "Tabpages Background MoO Custom.png")
        Me.TabControlBackgroundImages.Images.SetKeyName(3, "Tabpages Background MoO Secure WISE.png")
        Me.TabControlBackgroundImages.Images.SetKeyName(4, "Tabpages Background MoO Custom WISE.png")
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
        '
        'SavePdfDialog
        '
        Me.SavePdfDialog.DefaultExt = "PDF"
        Me.SavePdfDialog.Filter = "Adobe PDF Files (*.pdf)|*.pdf"
        Me.SavePdfDialog.Title = "Save PDF..."
        '
        'AgentLicenseNumberTimer
        '
        Me.AgentLicenseNumberTimer.Interval = 500
        '
        'DownloadTimer
        '
        Me.DownloadTimer.Interval = 20000
        '
        'Mainform
        '
        Me.Appearance.BackColor = System.Drawing.SystemColors.Control
        Me.Appearance.Options.UseBackColor = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(1164, 680)
        Me.Controls.Add(Me.mainPanel)
        Me.Controls.Add(Me.dpNavigate)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.DoubleBuffered = True
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.Name = "Mainform"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        CType(Me.Bdc.Controller, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Dm, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Bm, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemProgressBar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.agentguidePopup, System.ComponentModel.ISupportInitialize).EndInit()
        Me.agentguidePopup.ResumeLayout(False)
        CType(Me.AgentGuideImageCollection, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemPopupContainerEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ImageCollection1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTextEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.dpNavigate.ResumeLayout(False)
        Me.DockPanel6_Container.ResumeLayout(False)
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        Me.PanelControl3.PerformLayout()
        CType(Me.gridiconon, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gridiconoff, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl6.ResumeLayout(False)
        Me.PanelControl6.PerformLayout()
        CType(Me.tlQuotes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl7.ResumeLayout(False)
        Me.PanelControl7.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.aFullname.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureEdit4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureEdit3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RememberAgentCheckbox.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AgentLicenseNumberTextbox.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AgentPhonenumberTextbox.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl5.ResumeLayout(False)
        Me.PanelControl5.PerformLayout()
        CType(Me.CompanyGroupNameTextbox.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureEdit2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sPolicyMaxImage.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cPolicyMaxImage.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cFullName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sFullName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TabControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl.ResumeLayout(False)
        Me.TabPageQuote.ResumeLayout(False)
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.mainPanel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.mainPanel.ResumeLayout(False)
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TabControlBackgroundImages, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
