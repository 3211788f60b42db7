<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Quote_Print_Dialog
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents showCostOfWaitingPage As System.Windows.Forms.CheckBox
    Friend WithEvents showInflationComparisonPage As System.Windows.Forms.CheckBox
    Friend WithEvents showAlternateHHCALFPage As System.Windows.Forms.CheckBox
    Friend WithEvents showAlternateInflationPage As System.Windows.Forms.CheckBox
    Friend WithEvents showQuotePage As System.Windows.Forms.CheckBox
    Friend WithEvents showCoverPage As System.Windows.Forms.CheckBox
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl3 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PrintPicture As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents PreviewPicture As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents EmailPicture As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents PdfPicture As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents XtraTabControl1 As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents XtraTabPage1 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents XtraTabPage2 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents ImageCollection1 As DevExpress.Utils.ImageCollection
    Friend WithEvents XtraTabPage3 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents XtraTabPage4 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents OkButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents SimpleCancelButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents showBreakEvenAnalysisPage As System.Windows.Forms.CheckBox
    Friend WithEvents showInflationPremiumComparisonPage As System.Windows.Forms.CheckBox
    Friend WithEvents FDICDisclosure As System.Windows.Forms.CheckBox
    Friend WithEvents FootnoteLabel As System.Windows.Forms.Label

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Quote_Print_Dialog))
        Me.showCostOfWaitingPage = New System.Windows.Forms.CheckBox()
        Me.showInflationComparisonPage = New System.Windows.Forms.CheckBox()
        Me.showAlternateHHCALFPage = New System.Windows.Forms.CheckBox()
        Me.showAlternateInflationPage = New System.Windows.Forms.CheckBox()
        Me.showQuotePage = New System.Windows.Forms.CheckBox()
        Me.showCoverPage = New System.Windows.Forms.CheckBox()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl()
        Me.ImageCollection1 = New DevExpress.Utils.ImageCollection(Me.components)
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage()
        Me.FootnoteLabel = New System.Windows.Forms.Label()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.showBreakEvenAnalysisPage = New System.Windows.Forms.CheckBox()
        Me.showInflationPremiumComparisonPage = New System.Windows.Forms.CheckBox()
        Me.FDICDisclosure = New System.Windows.Forms.CheckBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage()
        Me.XtraTabPage3 = New DevExpress.XtraTab.XtraTabPage()
        Me.XtraTabPage4 = New DevExpress.XtraTab.XtraTabPage()
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.PdfPicture = New DevExpress.XtraEditors.PictureEdit()
        Me.PrintPicture = New DevExpress.XtraEditors.PictureEdit()
        Me.PreviewPicture = New DevExpress.XtraEditors.PictureEdit()
        Me.EmailPicture = New DevExpress.XtraEditors.PictureEdit()
        Me.SimpleCancelButton = New DevExpress.XtraEditors.SimpleButton()
        Me.OkButton = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        CType(Me.ImageCollection1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage1.SuspendLayout()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        CType(Me.PdfPicture.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PrintPicture.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PreviewPicture.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmailPicture.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'showCostOfWaitingPage
        '
        Me.showCostOfWaitingPage.AutoSize = True
        Me.showCostOfWaitingPage.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.showCostOfWaitingPage.ForeColor = System.Drawing.Color.MidnightBlue
        Me.showCostOfWaitingPage.Location = New System.Drawing.Point(22, 188)
        Me.showCostOfWaitingPage.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.showCostOfWaitingPage.Name = "showCostOfWaitingPage"
        Me.showCostOfWaitingPage.Size = New System.Drawing.Size(122, 20)
        Me.showCostOfWaitingPage.TabIndex = 11
        Me.showCostOfWaitingPage.Text = "Cost of Waiting*"
        Me.showCostOfWaitingPage.Visible = False
        '
        'showInflationComparisonPage
        '
        Me.showInflationComparisonPage.AutoSize = True
        Me.showInflationComparisonPage.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.showInflationComparisonPage.ForeColor = System.Drawing.Color.MidnightBlue
        Me.showInflationComparisonPage.Location = New System.Drawing.Point(22, 128)
        Me.showInflationComparisonPage.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.showInflationComparisonPage.Name = "showInflationComparisonPage"
        Me.showInflationComparisonPage.Size = New System.Drawing.Size(214, 20)
        Me.showInflationComparisonPage.TabIndex = 10
        Me.showInflationComparisonPage.Text = "Inflation Protection Comparison*"
        '
        'showAlternateHHCALFPage
        '
        Me.showAlternateHHCALFPage.AutoSize = True
        Me.showAlternateHHCALFPage.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.showAlternateHHCALFPage.ForeColor = System.Drawing.Color.MidnightBlue
        Me.showAlternateHHCALFPage.Location = New System.Drawing.Point(22, 108)
        Me.showAlternateHHCALFPage.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.showAlternateHHCALFPage.Name = "showAlternateHHCALFPage"
        Me.showAlternateHHCALFPage.Size = New System.Drawing.Size(183, 20)
        Me.showAlternateHHCALFPage.TabIndex = 9
        Me.showAlternateHHCALFPage.Text = "Alternate HHC & ALF Options"
        '
        'showAlternateInflationPage
        '
        Me.showAlternateInflationPage.AutoSize = True
        Me.showAlternateInflationPage.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.showAlternateInflationPage.ForeColor = System.Drawing.Color.MidnightBlue
        Me.showAlternateInflationPage.Location = New System.Drawing.Point(22, 88)
        Me.showAlternateInflationPage.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.showAlternateInflationPage.Name = "showAlternateInflationPage"
        Me.showAlternateInflationPage.Size = New System.Drawing.Size(184, 20)
        Me.showAlternateInflationPage.TabIndex = 8
        Me.showAlternateInflationPage.Text = "Alternate Inflation Options*"
        '
        'showQuotePage
        '
        Me.showQuotePage.AutoSize = True
        Me.showQuotePage.Checked = True
        Me.showQuotePage.CheckState = System.Windows.Forms.CheckState.Checked
        Me.showQuotePage.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.showQuotePage.ForeColor = System.Drawing.Color.MidnightBlue
        Me.showQuotePage.Location = New System.Drawing.Point(22, 68)
        Me.showQuotePage.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.showQuotePage.Name = "showQuotePage"
        Me.showQuotePage.Size = New System.Drawing.Size(93, 20)
        Me.showQuotePage.TabIndex = 7
        Me.showQuotePage.Text = "Quote Page"
        '
        'showCoverPage
        '
        Me.showCoverPage.AutoSize = True
        Me.showCoverPage.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.showCoverPage.ForeColor = System.Drawing.Color.MidnightBlue
        Me.showCoverPage.Location = New System.Drawing.Point(22, 48)
        Me.showCoverPage.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.showCoverPage.Name = "showCoverPage"
        Me.showCoverPage.Size = New System.Drawing.Size(92, 20)
        Me.showCoverPage.TabIndex = 6
        Me.showCoverPage.Text = "Cover Page"
        '
        'PanelControl1
        '
        Me.PanelControl1.Appearance.BackColor = System.Drawing.Color.LightSteelBlue
        Me.PanelControl1.Appearance.BackColor2 = System.Drawing.Color.SteelBlue
        Me.PanelControl1.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.PanelControl1.Appearance.Options.UseBackColor = True
        Me.PanelControl1.Controls.Add(Me.XtraTabControl1)
        Me.PanelControl1.Controls.Add(Me.PanelControl3)
        Me.PanelControl1.Controls.Add(Me.SimpleCancelButton)
        Me.PanelControl1.Controls.Add(Me.OkButton)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl1.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.PanelControl1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.PanelControl1.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(784, 524)
        Me.PanelControl1.TabIndex = 21
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.XtraTabControl1.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.XtraTabControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XtraTabControl1.Appearance.Options.UseBackColor = True
        Me.XtraTabControl1.Appearance.Options.UseFont = True
        Me.XtraTabControl1.HeaderAutoFill = DevExpress.Utils.DefaultBoolean.[True]
        Me.XtraTabControl1.HeaderOrientation = DevExpress.XtraTab.TabOrientation.Horizontal
        Me.XtraTabControl1.Images = Me.ImageCollection1
        Me.XtraTabControl1.Location = New System.Drawing.Point(16, 100)
        Me.XtraTabControl1.LookAndFeel.SkinName = "AimSkinBlack"
        Me.XtraTabControl1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.XtraTabControl1.Margin = New System.Windows.Forms.Padding(0)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage1
        Me.XtraTabControl1.Size = New System.Drawing.Size(757, 352)
        Me.XtraTabControl1.TabIndex = 23
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage1, Me.XtraTabPage2, Me.XtraTabPage3, Me.XtraTabPage4})
        '
        'ImageCollection1
        '
        Me.ImageCollection1.ImageSize = New System.Drawing.Size(32, 32)
        Me.ImageCollection1.ImageStream = CType(resources.GetObject("ImageCollection1.ImageStream"), DevExpress.Utils.ImageCollectionStreamer)
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Appearance.Header.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XtraTabPage1.Appearance.Header.Options.UseFont = True
        Me.XtraTabPage1.Appearance.HeaderActive.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XtraTabPage1.Appearance.HeaderActive.Options.UseFont = True
        Me.XtraTabPage1.Appearance.HeaderDisabled.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XtraTabPage1.Appearance.HeaderDisabled.Options.UseFont = True
        Me.XtraTabPage1.Appearance.HeaderHotTracked.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XtraTabPage1.Appearance.HeaderHotTracked.Options.UseFont = True
        Me.XtraTabPage1.Controls.Add(Me.FootnoteLabel)
        Me.XtraTabPage1.Controls.Add(Me.GroupControl1)
        Me.XtraTabPage1.ImageIndex = 0
        Me.XtraTabPage1.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Size = New System.Drawing.Size(751, 305)
        Me.XtraTabPage1.Text = "Print a Quote"
        '
        'FootnoteLabel
        '
        Me.FootnoteLabel.AutoSize = True
        Me.FootnoteLabel.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FootnoteLabel.ForeColor = System.Drawing.Color.MidnightBlue
        Me.FootnoteLabel.Location = New System.Drawing.Point(101, 269)
        Me.FootnoteLabel.Name = "FootnoteLabel"
        Me.FootnoteLabel.Size = New System.Drawing.Size(547, 16)
        Me.FootnoteLabel.TabIndex = 24
        Me.FootnoteLabel.Text = "*These pages may not be available depending on the selected State, Age and Inflati" & _
            "on option."
        Me.FootnoteLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupControl1
        '
        Me.GroupControl1.Appearance.BorderColor = System.Drawing.Color.MidnightBlue
        Me.GroupControl1.Appearance.Options.UseBorderColor = True
        Me.GroupControl1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.GroupControl1.Controls.Add(Me.showBreakEvenAnalysisPage)
        Me.GroupControl1.Controls.Add(Me.showInflationPremiumComparisonPage)
        Me.GroupControl1.Controls.Add(Me.showCostOfWaitingPage)
        Me.GroupControl1.Controls.Add(Me.showInflationComparisonPage)
        Me.GroupControl1.Controls.Add(Me.showAlternateHHCALFPage)
        Me.GroupControl1.Controls.Add(Me.showAlternateInflationPage)
        Me.GroupControl1.Controls.Add(Me.showQuotePage)
        Me.GroupControl1.Controls.Add(Me.FDICDisclosure)
        Me.GroupControl1.Controls.Add(Me.showCoverPage)
        Me.GroupControl1.Controls.Add(Me.Label3)
        Me.GroupControl1.Controls.Add(Me.Label4)
        Me.GroupControl1.Controls.Add(Me.Label2)
        Me.GroupControl1.Location = New System.Drawing.Point(256, 7)
        Me.GroupControl1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GroupControl1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GroupControl1.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(269, 248)
        Me.GroupControl1.TabIndex = 23
        '
        'showBreakEvenAnalysisPage
        '
        Me.showBreakEvenAnalysisPage.AutoSize = True
        Me.showBreakEvenAnalysisPage.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.showBreakEvenAnalysisPage.ForeColor = System.Drawing.Color.MidnightBlue
        Me.showBreakEvenAnalysisPage.Location = New System.Drawing.Point(22, 168)
        Me.showBreakEvenAnalysisPage.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.showBreakEvenAnalysisPage.Name = "showBreakEvenAnalysisPage"
        Me.showBreakEvenAnalysisPage.Size = New System.Drawing.Size(148, 20)
        Me.showBreakEvenAnalysisPage.TabIndex = 26
        Me.showBreakEvenAnalysisPage.Text = "Break Even Analysis*"
        '
        'showInflationPremiumComparisonPage
        '
        Me.showInflationPremiumComparisonPage.AutoSize = True
        Me.showInflationPremiumComparisonPage.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.showInflationPremiumComparisonPage.ForeColor = System.Drawing.Color.MidnightBlue
        Me.showInflationPremiumComparisonPage.Location = New System.Drawing.Point(22, 148)
        Me.showInflationPremiumComparisonPage.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.showInflationPremiumComparisonPage.Name = "showInflationPremiumComparisonPage"
        Me.showInflationPremiumComparisonPage.Size = New System.Drawing.Size(208, 20)
        Me.showInflationPremiumComparisonPage.TabIndex = 11
        Me.showInflationPremiumComparisonPage.Text = "Inflation Premium Comparison*"
        '
        'FDICDisclosure
        '
        Me.FDICDisclosure.AutoSize = True
        Me.FDICDisclosure.Checked = True
        Me.FDICDisclosure.CheckState = System.Windows.Forms.CheckState.Checked
        Me.FDICDisclosure.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FDICDisclosure.ForeColor = System.Drawing.Color.DarkGreen
        Me.FDICDisclosure.Location = New System.Drawing.Point(134, 48)
        Me.FDICDisclosure.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.FDICDisclosure.Name = "FDICDisclosure"
        Me.FDICDisclosure.Size = New System.Drawing.Size(116, 20)
        Me.FDICDisclosure.TabIndex = 6
        Me.FDICDisclosure.Text = "FDIC Disclosure"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Blue
        Me.Label3.Location = New System.Drawing.Point(20, 217)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(61, 16)
        Me.Label3.TabIndex = 25
        Me.Label3.Text = "Select All"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Blue
        Me.Label4.Location = New System.Drawing.Point(146, 217)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(76, 16)
        Me.Label4.TabIndex = 25
        Me.Label4.Text = "Select None"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.Label2.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label2.Location = New System.Drawing.Point(10, 16)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(201, 17)
        Me.Label2.TabIndex = 24
        Me.Label2.Text = "Select the Pages to Include:"
        '
        'XtraTabPage2
        '
        Me.XtraTabPage2.Appearance.Header.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XtraTabPage2.Appearance.Header.Options.UseFont = True
        Me.XtraTabPage2.Appearance.HeaderActive.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XtraTabPage2.Appearance.HeaderActive.Options.UseFont = True
        Me.XtraTabPage2.Appearance.HeaderDisabled.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XtraTabPage2.Appearance.HeaderDisabled.Options.UseFont = True
        Me.XtraTabPage2.Appearance.HeaderHotTracked.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XtraTabPage2.Appearance.HeaderHotTracked.Options.UseFont = True
        Me.XtraTabPage2.ImageIndex = 1
        Me.XtraTabPage2.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.Size = New System.Drawing.Size(751, 305)
        Me.XtraTabPage2.Text = "Preview a Quote"
        '
        'XtraTabPage3
        '
        Me.XtraTabPage3.Appearance.Header.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XtraTabPage3.Appearance.Header.Options.UseFont = True
        Me.XtraTabPage3.Appearance.HeaderActive.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XtraTabPage3.Appearance.HeaderActive.Options.UseFont = True
        Me.XtraTabPage3.Appearance.HeaderDisabled.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XtraTabPage3.Appearance.HeaderDisabled.Options.UseFont = True
        Me.XtraTabPage3.Appearance.HeaderHotTracked.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XtraTabPage3.Appearance.HeaderHotTracked.Options.UseFont = True
        Me.XtraTabPage3.ImageIndex = 2
        Me.XtraTabPage3.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.XtraTabPage3.Name = "XtraTabPage3"
        Me.XtraTabPage3.Size = New System.Drawing.Size(751, 305)
        Me.XtraTabPage3.Text = "Email a Quote (PDF)"
        '
        'XtraTabPage4
        '
        Me.XtraTabPage4.Appearance.Header.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XtraTabPage4.Appearance.Header.Options.UseFont = True
        Me.XtraTabPage4.Appearance.HeaderActive.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XtraTabPage4.Appearance.HeaderActive.Options.UseFont = True
        Me.XtraTabPage4.Appearance.HeaderDisabled.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XtraTabPage4.Appearance.HeaderDisabled.Options.UseFont = True
        Me.XtraTabPage4.Appearance.HeaderHotTracked.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XtraTabPage4.Appearance.HeaderHotTracked.Options.UseFont = True
        Me.XtraTabPage4.ImageIndex = 3
        Me.XtraTabPage4.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.XtraTabPage4.Name = "XtraTabPage4"
        Me.XtraTabPage4.Size = New System.Drawing.Size(751, 305)
        Me.XtraTabPage4.Text = "Save a Quote as a PDF"
        '
        'PanelControl3
        '
        Me.PanelControl3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelControl3.Appearance.BackColor = System.Drawing.Color.White
        Me.PanelControl3.Appearance.BorderColor = System.Drawing.Color.SteelBlue
        Me.PanelControl3.Appearance.Options.UseBackColor = True
        Me.PanelControl3.Appearance.Options.UseBorderColor = True
        Me.PanelControl3.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.PanelControl3.Controls.Add(Me.Label1)
        Me.PanelControl3.Controls.Add(Me.PdfPicture)
        Me.PanelControl3.Controls.Add(Me.PrintPicture)
        Me.PanelControl3.Controls.Add(Me.PreviewPicture)
        Me.PanelControl3.Controls.Add(Me.EmailPicture)
        Me.PanelControl3.Location = New System.Drawing.Point(16, 16)
        Me.PanelControl3.LookAndFeel.SkinName = "AimSkinBlue"
        Me.PanelControl3.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.PanelControl3.LookAndFeel.UseDefaultLookAndFeel = False
        Me.PanelControl3.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(757, 64)
        Me.PanelControl3.TabIndex = 21
        '
        'Label1
        '
        Me.Label1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 28.0!, System.Drawing.FontStyle.Bold)
        Me.Label1.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label1.Location = New System.Drawing.Point(72, 4)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(647, 56)
        Me.Label1.TabIndex = 20
        Me.Label1.Text = "Print Quote"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PdfPicture
        '
        Me.PdfPicture.EditValue = CType(resources.GetObject("PdfPicture.EditValue"), Object)
        Me.PdfPicture.Location = New System.Drawing.Point(8, 8)
        Me.PdfPicture.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.PdfPicture.Name = "PdfPicture"
        Me.PdfPicture.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PdfPicture.Size = New System.Drawing.Size(48, 48)
        Me.PdfPicture.TabIndex = 19
        Me.PdfPicture.Visible = False
        '
        'PrintPicture
        '
        Me.PrintPicture.EditValue = CType(resources.GetObject("PrintPicture.EditValue"), Object)
        Me.PrintPicture.Location = New System.Drawing.Point(8, 8)
        Me.PrintPicture.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.PrintPicture.Name = "PrintPicture"
        Me.PrintPicture.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PrintPicture.Size = New System.Drawing.Size(48, 48)
        Me.PrintPicture.TabIndex = 19
        '
        'PreviewPicture
        '
        Me.PreviewPicture.EditValue = CType(resources.GetObject("PreviewPicture.EditValue"), Object)
        Me.PreviewPicture.Location = New System.Drawing.Point(8, 8)
        Me.PreviewPicture.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.PreviewPicture.Name = "PreviewPicture"
        Me.PreviewPicture.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PreviewPicture.Size = New System.Drawing.Size(48, 48)
        Me.PreviewPicture.TabIndex = 19
        Me.PreviewPicture.Visible = False
        '
        'EmailPicture
        '
        Me.EmailPicture.EditValue = CType(resources.GetObject("EmailPicture.EditValue"), Object)
        Me.EmailPicture.Location = New System.Drawing.Point(8, 8)
        Me.EmailPicture.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.EmailPicture.Name = "EmailPicture"
        Me.EmailPicture.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.EmailPicture.Size = New System.Drawing.Size(48, 48)
        Me.EmailPicture.TabIndex = 19
        Me.EmailPicture.Visible = False
        '
        'SimpleCancelButton
        '
        Me.SimpleCancelButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SimpleCancelButton.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleCancelButton.Appearance.Options.UseFont = True
        Me.SimpleCancelButton.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.SimpleCancelButton.Location = New System.Drawing.Point(403, 468)
        Me.SimpleCancelButton.LookAndFeel.SkinName = "AimSkinBlack"
        Me.SimpleCancelButton.LookAndFeel.UseDefaultLookAndFeel = False
        Me.SimpleCancelButton.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.SimpleCancelButton.Name = "SimpleCancelButton"
        Me.SimpleCancelButton.Size = New System.Drawing.Size(120, 40)
        Me.SimpleCancelButton.TabIndex = 3
        Me.SimpleCancelButton.Text = "Cancel"
        '
        'OkButton
        '
        Me.OkButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.OkButton.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OkButton.Appearance.Options.UseFont = True
        Me.OkButton.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.OkButton.Location = New System.Drawing.Point(262, 468)
        Me.OkButton.LookAndFeel.SkinName = "AimSkinBlack"
        Me.OkButton.LookAndFeel.UseDefaultLookAndFeel = False
        Me.OkButton.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.OkButton.Name = "OkButton"
        Me.OkButton.Size = New System.Drawing.Size(120, 40)
        Me.OkButton.TabIndex = 2
        Me.OkButton.Text = "OK"
        '
        'Quote_Print_Dialog
        '
        Me.AcceptButton = Me.OkButton
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.SimpleCancelButton
        Me.ClientSize = New System.Drawing.Size(784, 524)
        Me.Controls.Add(Me.PanelControl1)
        Me.DoubleBuffered = True
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(800, 560)
        Me.Name = "Quote_Print_Dialog"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        CType(Me.ImageCollection1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage1.ResumeLayout(False)
        Me.XtraTabPage1.PerformLayout()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        CType(Me.PdfPicture.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PrintPicture.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PreviewPicture.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmailPicture.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
