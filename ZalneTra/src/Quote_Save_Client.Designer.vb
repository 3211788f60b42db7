<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Quote_Save_Client
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Quote_Save_Client))
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton2 = New DevExpress.XtraEditors.SimpleButton()
        Me.aFullName = New DevExpress.XtraEditors.TextEdit()
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog()
        Me.AgentNameTreeList = New DevExpress.XtraTreeList.TreeList()
        Me.TreeListColumn1 = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.TreeListColumn2 = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.AgentTabControl = New DevExpress.XtraTab.XtraTabControl()
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.SelectExistingAgent = New DevExpress.XtraTab.XtraTabPage()
        Me.TextEdit1 = New DevExpress.XtraEditors.TextEdit()
        Me.CreateNewAgent = New DevExpress.XtraTab.XtraTabPage()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.PictureEdit2 = New DevExpress.XtraEditors.PictureEdit()
        Me.SavePicture = New DevExpress.XtraEditors.PictureEdit()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.DefaultRootPath = New System.Windows.Forms.Label()
        Me.ClientTabControl = New DevExpress.XtraTab.XtraTabControl()
        Me.CreateNewClient = New DevExpress.XtraTab.XtraTabPage()
        Me.sPolicyMaxImage = New DevExpress.XtraEditors.PictureEdit()
        Me.cPolicyMaxImage = New DevExpress.XtraEditors.PictureEdit()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.cFullName = New DevExpress.XtraEditors.TextEdit()
        Me.sFullName = New DevExpress.XtraEditors.TextEdit()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.TreeListColumn3 = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.TreeListColumn4 = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        CType(Me.aFullName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AgentNameTreeList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AgentTabControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.AgentTabControl.SuspendLayout()
        Me.SelectExistingAgent.SuspendLayout()
        CType(Me.TextEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CreateNewAgent.SuspendLayout()
        CType(Me.PictureEdit2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SavePicture.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.ClientTabControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ClientTabControl.SuspendLayout()
        Me.CreateNewClient.SuspendLayout()
        CType(Me.sPolicyMaxImage.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cPolicyMaxImage.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cFullName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sFullName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton1.Appearance.Options.UseFont = True
        Me.SimpleButton1.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.SimpleButton1.Location = New System.Drawing.Point(296, 478)
        Me.SimpleButton1.LookAndFeel.SkinName = "AimSkinBlack"
        Me.SimpleButton1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.SimpleButton1.LookAndFeel.UseWindowsXPTheme = True
        Me.SimpleButton1.Margin = New System.Windows.Forms.Padding(3, 7, 3, 7)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(88, 32)
        Me.SimpleButton1.TabIndex = 2
        Me.SimpleButton1.Text = "OK"
        '
        'SimpleButton2
        '
        Me.SimpleButton2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton2.Appearance.Options.UseFont = True
        Me.SimpleButton2.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.SimpleButton2.Location = New System.Drawing.Point(400, 478)
        Me.SimpleButton2.LookAndFeel.SkinName = "AimSkinBlack"
        Me.SimpleButton2.LookAndFeel.UseDefaultLookAndFeel = False
        Me.SimpleButton2.LookAndFeel.UseWindowsXPTheme = True
        Me.SimpleButton2.Margin = New System.Windows.Forms.Padding(3, 7, 3, 7)
        Me.SimpleButton2.Name = "SimpleButton2"
        Me.SimpleButton2.Size = New System.Drawing.Size(88, 32)
        Me.SimpleButton2.TabIndex = 3
        Me.SimpleButton2.Text = "Cancel"
        '
        'aFullName
        '
        Me.aFullName.EditValue = ""
        Me.aFullName.Location = New System.Drawing.Point(47, 75)
        Me.aFullName.Margin = New System.Windows.Forms.Padding(3, 7, 3, 7)
        Me.aFullName.Name = "aFullName"
        Me.aFullName.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aFullName.Properties.Appearance.Options.UseFont = True
        Me.aFullName.Properties.LookAndFeel.SkinName = "AimSkinBlack"
        Me.aFullName.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.aFullName.Size = New System.Drawing.Size(282, 22)
        Me.aFullName.TabIndex = 0
        '
        'AgentNameTreeList
        '
        Me.AgentNameTreeList.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.AgentNameTreeList.Appearance.CustomizationFormHint.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AgentNameTreeList.Appearance.CustomizationFormHint.Options.UseFont = True
        Me.AgentNameTreeList.Appearance.Empty.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AgentNameTreeList.Appearance.Empty.Options.UseFont = True
        Me.AgentNameTreeList.Appearance.EvenRow.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AgentNameTreeList.Appearance.EvenRow.Options.UseFont = True
        Me.AgentNameTreeList.Appearance.FixedLine.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AgentNameTreeList.Appearance.FixedLine.Options.UseFont = True
        Me.AgentNameTreeList.Appearance.FocusedCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AgentNameTreeList.Appearance.FocusedCell.Options.UseFont = True
        Me.AgentNameTreeList.Appearance.FocusedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(31, Byte), Integer), CType(CType(36, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.AgentNameTreeList.Appearance.FocusedRow.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(23, Byte), Integer), CType(CType(161, Byte), Integer))
        Me.AgentNameTreeList.Appearance.FocusedRow.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AgentNameTreeList.Appearance.FocusedRow.ForeColor = System.Drawing.Color.White
        Me.AgentNameTreeList.Appearance.FocusedRow.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.AgentNameTreeList.Appearance.FocusedRow.Options.UseBackColor = True
        Me.AgentNameTreeList.Appearance.FocusedRow.Options.UseFont = True
        Me.AgentNameTreeList.Appearance.FocusedRow.Options.UseForeColor = True
        Me.AgentNameTreeList.Appearance.FooterPanel.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AgentNameTreeList.Appearance.FooterPanel.Options.UseFont = True
        Me.AgentNameTreeList.Appearance.GroupButton.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AgentNameTreeList.Appearance.GroupButton.Options.UseFont = True
        Me.AgentNameTreeList.Appearance.GroupFooter.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AgentNameTreeList.Appearance.GroupFooter.Options.UseFont = True
        Me.AgentNameTreeList.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AgentNameTreeList.Appearance.HeaderPanel.Options.UseFont = True
        Me.AgentNameTreeList.Appearance.HideSelectionRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(31, Byte), Integer), CType(CType(36, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.AgentNameTreeList.Appearance.HideSelectionRow.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(23, Byte), Integer), CType(CType(161, Byte), Integer))
        Me.AgentNameTreeList.Appearance.HideSelectionRow.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AgentNameTreeList.Appearance.HideSelectionRow.ForeColor = System.Drawing.Color.White
        Me.AgentNameTreeList.Appearance.HideSelectionRow.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.AgentNameTreeList.Appearance.HideSelectionRow.Options.UseBackColor = True
        Me.AgentNameTreeList.Appearance.HideSelectionRow.Options.UseFont = True
        Me.AgentNameTreeList.Appearance.HideSelectionRow.Options.UseForeColor = True
        Me.AgentNameTreeList.Appearance.HorzLine.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AgentNameTreeList.Appearance.HorzLine.Options.UseFont = True
        Me.AgentNameTreeList.Appearance.OddRow.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AgentNameTreeList.Appearance.OddRow.Options.UseFont = True
        Me.AgentNameTreeList.Appearance.Preview.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AgentNameTreeList.Appearance.Preview.Options.UseFont = True
        Me.AgentNameTreeList.Appearance.Row.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AgentNameTreeList.Appearance.Row.Options.UseFont = True
        Me.AgentNameTreeList.Appearance.SelectedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(31, Byte), Integer), CType(CType(36, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.AgentNameTreeList.Appearance.SelectedRow.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(23, Byte), Integer), CType(CType(161, Byte), Integer))
        Me.AgentNameTreeList.Appearance.SelectedRow.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AgentNameTreeList.Appearance.SelectedRow.ForeColor = System.Drawing.Color.White
        Me.AgentNameTreeList.Appearance.SelectedRow.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.AgentNameTreeList.Appearance.SelectedRow.Options.UseBackColor = True
        Me.AgentNameTreeList.Appearance.SelectedRow.Options.UseFont = True
        Me.AgentNameTreeList.Appearance.SelectedRow.Options.UseForeColor = True
        Me.AgentNameTreeList.Appearance.TreeLine.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AgentNameTreeList.Appearance.TreeLine.Options.UseFont = True
        Me.AgentNameTreeList.Appearance.VertLine.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AgentNameTreeList.Appearance.VertLine.Options.UseFont = True
        Me.AgentNameTreeList.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.AgentNameTreeList.Columns.AddRange(New DevExpress.XtraTreeList.Columns.TreeListColumn() {Me.TreeListColumn1, Me.TreeListColumn2})
        Me.AgentNameTreeList.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AgentNameTreeList.Location = New System.Drawing.Point(8, 36)
        Me.AgentNameTreeList.LookAndFeel.SkinName = "AimSkinBlack"
        Me.AgentNameTreeList.LookAndFeel.UseDefaultLookAndFeel = False
        Me.AgentNameTreeList.LookAndFeel.UseWindowsXPTheme = True
        Me.AgentNameTreeList.Margin = New System.Windows.Forms.Padding(3, 7, 3, 7)
        Me.AgentNameTreeList.Name = "AgentNameTreeList"
        Me.AgentNameTreeList.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.AgentNameTreeList.OptionsView.FocusRectStyle = DevExpress.XtraTreeList.DrawFocusRectStyle.None
        Me.AgentNameTreeList.OptionsView.ShowIndentAsRowStyle = True
        Me.AgentNameTreeList.OptionsView.ShowIndicator = False
        Me.AgentNameTreeList.OptionsView.ShowRoot = False
        Me.AgentNameTreeList.Size = New System.Drawing.Size(341, 214)
        Me.AgentNameTreeList.TabIndex = 15
        Me.AgentNameTreeList.TabStop = False
        '
        'TreeListColumn1
        '
        Me.TreeListColumn1.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TreeListColumn1.AppearanceCell.Options.UseFont = True
        Me.TreeListColumn1.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TreeListColumn1.AppearanceHeader.Options.UseFont = True
        Me.TreeListColumn1.Caption = "Agent Name"
        Me.TreeListColumn1.FieldName = "AgentName"
        Me.TreeListColumn1.Name = "TreeListColumn1"
        Me.TreeListColumn1.OptionsColumn.AllowEdit = False
        Me.TreeListColumn1.OptionsColumn.ReadOnly = True
        Me.TreeListColumn1.Visible = True
        Me.TreeListColumn1.VisibleIndex = 0
        '
        'TreeListColumn2
        '
        Me.TreeListColumn2.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TreeListColumn2.AppearanceCell.Options.UseFont = True
        Me.TreeListColumn2.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TreeListColumn2.AppearanceHeader.Options.UseFont = True
        Me.TreeListColumn2.Caption = "Modified"
        Me.TreeListColumn2.FieldName = "Modified"
        Me.TreeListColumn2.Name = "TreeListColumn2"
        Me.TreeListColumn2.OptionsColumn.AllowEdit = False
        Me.TreeListColumn2.OptionsColumn.ReadOnly = True
        Me.TreeListColumn2.Visible = True
        Me.TreeListColumn2.VisibleIndex = 1
        '
        'AgentTabControl
        '
        Me.AgentTabControl.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.AgentTabControl.HeaderAutoFill = DevExpress.Utils.DefaultBoolean.[True]
        Me.AgentTabControl.Images = Me.ImageList1
        Me.AgentTabControl.Location = New System.Drawing.Point(18, 144)
        Me.AgentTabControl.LookAndFeel.SkinName = "AimSkinBlack"
        Me.AgentTabControl.LookAndFeel.UseDefaultLookAndFeel = False
        Me.AgentTabControl.LookAndFeel.UseWindowsXPTheme = True
        Me.AgentTabControl.Margin = New System.Windows.Forms.Padding(3, 7, 3, 7)
        Me.AgentTabControl.Name = "AgentTabControl"
        Me.AgentTabControl.PaintStyleName = "WindowsXP"
        Me.AgentTabControl.SelectedTabPage = Me.SelectExistingAgent
        Me.AgentTabControl.Size = New System.Drawing.Size(366, 302)
        Me.AgentTabControl.TabIndex = 18
        Me.AgentTabControl.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.SelectExistingAgent, Me.CreateNewAgent})
        Me.AgentTabControl.TabStop = False
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "")
        Me.ImageList1.Images.SetKeyName(1, "")
        Me.ImageList1.Images.SetKeyName(2, "")
        Me.ImageList1.Images.SetKeyName(3, "")
        Me.ImageList1.Images.SetKeyName(4, "")
        Me.ImageList1.Images.SetKeyName(5, "")
        '
        'SelectExistingAgent
        '
        Me.SelectExistingAgent.Appearance.Header.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SelectExistingAgent.Appearance.Header.Options.UseFont = True
        Me.SelectExistingAgent.Appearance.HeaderActive.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SelectExistingAgent.Appearance.HeaderActive.Options.UseFont = True
        Me.SelectExistingAgent.Appearance.HeaderDisabled.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SelectExistingAgent.Appearance.HeaderDisabled.Options.UseFont = True
        Me.SelectExistingAgent.Appearance.HeaderHotTracked.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SelectExistingAgent.Appearance.HeaderHotTracked.Options.UseFont = True
        Me.SelectExistingAgent.Controls.Add(Me.TextEdit1)
        Me.SelectExistingAgent.Controls.Add(Me.AgentNameTreeList)
        Me.SelectExistingAgent.ImageIndex = 0
        Me.SelectExistingAgent.Margin = New System.Windows.Forms.Padding(3, 7, 3, 7)
        Me.SelectExistingAgent.Name = "SelectExistingAgent"
        Me.SelectExistingAgent.Size = New System.Drawing.Size(358, 255)
        Me.SelectExistingAgent.Text = "Select an Existing Agent"
        '
        'TextEdit1
        '
        Me.TextEdit1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextEdit1.EditValue = ""
        Me.TextEdit1.Location = New System.Drawing.Point(8, 6)
        Me.TextEdit1.Margin = New System.Windows.Forms.Padding(3, 7, 3, 7)
        Me.TextEdit1.Name = "TextEdit1"
        Me.TextEdit1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit1.Properties.Appearance.Options.UseFont = True
        Me.TextEdit1.Properties.LookAndFeel.SkinName = "AimSkinBlack"
        Me.TextEdit1.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.TextEdit1.Properties.LookAndFeel.UseWindowsXPTheme = True
        Me.TextEdit1.Size = New System.Drawing.Size(341, 22)
        Me.TextEdit1.TabIndex = 0
        '
        'CreateNewAgent
        '
        Me.CreateNewAgent.Appearance.Header.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CreateNewAgent.Appearance.Header.Options.UseFont = True
        Me.CreateNewAgent.Appearance.HeaderActive.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CreateNewAgent.Appearance.HeaderActive.Options.UseFont = True
        Me.CreateNewAgent.Appearance.HeaderDisabled.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CreateNewAgent.Appearance.HeaderDisabled.Options.UseFont = True
        Me.CreateNewAgent.Appearance.HeaderHotTracked.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CreateNewAgent.Appearance.HeaderHotTracked.Options.UseFont = True
        Me.CreateNewAgent.Controls.Add(Me.Label5)
        Me.CreateNewAgent.Controls.Add(Me.PictureEdit2)
        Me.CreateNewAgent.Controls.Add(Me.aFullName)
        Me.CreateNewAgent.ImageIndex = 1
        Me.CreateNewAgent.Margin = New System.Windows.Forms.Padding(3, 7, 3, 7)
        Me.CreateNewAgent.Name = "CreateNewAgent"
        Me.CreateNewAgent.Size = New System.Drawing.Size(358, 255)
        Me.CreateNewAgent.Text = "Create a New Agent"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label5.Location = New System.Drawing.Point(47, 51)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(172, 16)
        Me.Label5.TabIndex = 254
        Me.Label5.Text = "Full Name (First Middle Last)"
        '
        'PictureEdit2
        '
        Me.PictureEdit2.EditValue = CType(resources.GetObject("PictureEdit2.EditValue"), Object)
        Me.PictureEdit2.Location = New System.Drawing.Point(25, 78)
        Me.PictureEdit2.Margin = New System.Windows.Forms.Padding(3, 7, 3, 7)
        Me.PictureEdit2.Name = "PictureEdit2"
        Me.PictureEdit2.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PictureEdit2.Properties.Appearance.Options.UseBackColor = True
        Me.PictureEdit2.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PictureEdit2.Size = New System.Drawing.Size(16, 16)
        Me.PictureEdit2.TabIndex = 255
        '
        'SavePicture
        '
        Me.SavePicture.EditValue = CType(resources.GetObject("SavePicture.EditValue"), Object)
        Me.SavePicture.Location = New System.Drawing.Point(8, 8)
        Me.SavePicture.Margin = New System.Windows.Forms.Padding(3, 7, 3, 7)
        Me.SavePicture.Name = "SavePicture"
        Me.SavePicture.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.SavePicture.Size = New System.Drawing.Size(48, 48)
        Me.SavePicture.TabIndex = 19
        '
        'PanelControl1
        '
        Me.PanelControl1.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(151, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.PanelControl1.Appearance.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(2, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(154, Byte), Integer))
        Me.PanelControl1.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.PanelControl1.Appearance.Options.UseBackColor = True
        Me.PanelControl1.Controls.Add(Me.Label2)
        Me.PanelControl1.Controls.Add(Me.PanelControl3)
        Me.PanelControl1.Controls.Add(Me.PanelControl2)
        Me.PanelControl1.Controls.Add(Me.AgentTabControl)
        Me.PanelControl1.Controls.Add(Me.ClientTabControl)
        Me.PanelControl1.Controls.Add(Me.SimpleButton2)
        Me.PanelControl1.Controls.Add(Me.SimpleButton1)
        Me.PanelControl1.Controls.Add(Me.Label6)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl1.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.PanelControl1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.PanelControl1.Margin = New System.Windows.Forms.Padding(3, 7, 3, 7)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(784, 524)
        Me.PanelControl1.TabIndex = 20
        '
        'Label2
        '
        Me.Label2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 24.0!, System.Drawing.FontStyle.Bold)
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(19, 96)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(372, 40)
        Me.Label2.TabIndex = 22
        Me.Label2.Text = "1.  Select Agent"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PanelControl3
        '
        Me.PanelControl3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelControl3.Appearance.BackColor = System.Drawing.Color.White
        Me.PanelControl3.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(2, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(154, Byte), Integer))
        Me.PanelControl3.Appearance.Options.UseBackColor = True
        Me.PanelControl3.Appearance.Options.UseBorderColor = True
        Me.PanelControl3.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.PanelControl3.Controls.Add(Me.Label3)
        Me.PanelControl3.Controls.Add(Me.SavePicture)
        Me.PanelControl3.Location = New System.Drawing.Point(16, 16)
        Me.PanelControl3.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.PanelControl3.LookAndFeel.UseDefaultLookAndFeel = False
        Me.PanelControl3.Margin = New System.Windows.Forms.Padding(3, 7, 3, 7)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(756, 64)
        Me.PanelControl3.TabIndex = 21
        '
        'Label3
        '
        Me.Label3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 28.0!, System.Drawing.FontStyle.Bold)
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(2, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(154, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(72, 8)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(625, 48)
        Me.Label3.TabIndex = 21
        Me.Label3.Text = "Save Client"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PanelControl2
        '
        Me.PanelControl2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelControl2.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PanelControl2.Appearance.BorderColor = System.Drawing.Color.SteelBlue
        Me.PanelControl2.Appearance.Options.UseBackColor = True
        Me.PanelControl2.Appearance.Options.UseBorderColor = True
        Me.PanelControl2.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl2.Controls.Add(Me.DefaultRootPath)
        Me.PanelControl2.Location = New System.Drawing.Point(16, 454)
        Me.PanelControl2.LookAndFeel.UseDefaultLookAndFeel = False
        Me.PanelControl2.Margin = New System.Windows.Forms.Padding(3, 7, 3, 7)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Padding = New System.Windows.Forms.Padding(19, 0, 19, 0)
        Me.PanelControl2.Size = New System.Drawing.Size(750, 20)
        Me.PanelControl2.TabIndex = 20
        '
        'DefaultRootPath
        '
        Me.DefaultRootPath.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DefaultRootPath.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(151, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.DefaultRootPath.Location = New System.Drawing.Point(19, 0)
        Me.DefaultRootPath.Name = "DefaultRootPath"
        Me.DefaultRootPath.Size = New System.Drawing.Size(712, 20)
        Me.DefaultRootPath.TabIndex = 0
        Me.DefaultRootPath.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.DefaultRootPath.UseMnemonic = False
        '
        'ClientTabControl
        '
        Me.ClientTabControl.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ClientTabControl.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.ClientTabControl.HeaderAutoFill = DevExpress.Utils.DefaultBoolean.[True]
        Me.ClientTabControl.Images = Me.ImageList1
        Me.ClientTabControl.Location = New System.Drawing.Point(400, 144)
        Me.ClientTabControl.LookAndFeel.SkinName = "AimSkinBlack"
        Me.ClientTabControl.LookAndFeel.UseDefaultLookAndFeel = False
        Me.ClientTabControl.LookAndFeel.UseWindowsXPTheme = True
        Me.ClientTabControl.Margin = New System.Windows.Forms.Padding(3, 7, 3, 7)
        Me.ClientTabControl.Name = "ClientTabControl"
        Me.ClientTabControl.PaintStyleName = "WindowsXP"
        Me.ClientTabControl.SelectedTabPage = Me.CreateNewClient
        Me.ClientTabControl.Size = New System.Drawing.Size(366, 302)
        Me.ClientTabControl.TabIndex = 18
        Me.ClientTabControl.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.CreateNewClient})
        Me.ClientTabControl.TabStop = False
        '
        'CreateNewClient
        '
        Me.CreateNewClient.Appearance.Header.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CreateNewClient.Appearance.Header.Options.UseFont = True
        Me.CreateNewClient.Appearance.HeaderActive.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CreateNewClient.Appearance.HeaderActive.Options.UseFont = True
        Me.CreateNewClient.Appearance.HeaderDisabled.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CreateNewClient.Appearance.HeaderDisabled.Options.UseFont = True
        Me.CreateNewClient.Appearance.HeaderHotTracked.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CreateNewClient.Appearance.HeaderHotTracked.Options.UseFont = True
        Me.CreateNewClient.Controls.Add(Me.sPolicyMaxImage)
        Me.CreateNewClient.Controls.Add(Me.cPolicyMaxImage)
        Me.CreateNewClient.Controls.Add(Me.Label1)
        Me.CreateNewClient.Controls.Add(Me.cFullName)
        Me.CreateNewClient.Controls.Add(Me.sFullName)
        Me.CreateNewClient.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.CreateNewClient.ImageIndex = 4
        Me.CreateNewClient.Margin = New System.Windows.Forms.Padding(3, 7, 3, 7)
        Me.CreateNewClient.Name = "CreateNewClient"
        Me.CreateNewClient.Size = New System.Drawing.Size(358, 255)
        Me.CreateNewClient.Text = "Create a New Client"
        '
        'sPolicyMaxImage
        '
        Me.sPolicyMaxImage.EditValue = CType(resources.GetObject("sPolicyMaxImage.EditValue"), Object)
        Me.sPolicyMaxImage.Location = New System.Drawing.Point(25, 114)
        Me.sPolicyMaxImage.Margin = New System.Windows.Forms.Padding(3, 7, 3, 7)
        Me.sPolicyMaxImage.Name = "sPolicyMaxImage"
        Me.sPolicyMaxImage.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.sPolicyMaxImage.Properties.Appearance.Options.UseBackColor = True
        Me.sPolicyMaxImage.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.sPolicyMaxImage.Size = New System.Drawing.Size(16, 16)
        Me.sPolicyMaxImage.TabIndex = 256
        '
        'cPolicyMaxImage
        '
        Me.cPolicyMaxImage.EditValue = CType(resources.GetObject("cPolicyMaxImage.EditValue"), Object)
        Me.cPolicyMaxImage.Location = New System.Drawing.Point(25, 78)
        Me.cPolicyMaxImage.Margin = New System.Windows.Forms.Padding(3, 7, 3, 7)
        Me.cPolicyMaxImage.Name = "cPolicyMaxImage"
        Me.cPolicyMaxImage.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.cPolicyMaxImage.Properties.Appearance.Options.UseBackColor = True
        Me.cPolicyMaxImage.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.cPolicyMaxImage.Size = New System.Drawing.Size(16, 16)
        Me.cPolicyMaxImage.TabIndex = 255
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label1.Location = New System.Drawing.Point(47, 51)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(172, 16)
        Me.Label1.TabIndex = 254
        Me.Label1.Text = "Full Name (First Middle Last)"
        '
        'cFullName
        '
        Me.cFullName.EditValue = ""
        Me.cFullName.Location = New System.Drawing.Point(47, 75)
        Me.cFullName.Margin = New System.Windows.Forms.Padding(3, 7, 3, 7)
        Me.cFullName.Name = "cFullName"
        Me.cFullName.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cFullName.Properties.Appearance.Options.UseFont = True
        Me.cFullName.Properties.LookAndFeel.SkinName = "AimSkinBlack"
        Me.cFullName.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.cFullName.Size = New System.Drawing.Size(282, 22)
        Me.cFullName.TabIndex = 1
        '
        'sFullName
        '
        Me.sFullName.EditValue = ""
        Me.sFullName.Location = New System.Drawing.Point(47, 111)
        Me.sFullName.Margin = New System.Windows.Forms.Padding(3, 7, 3, 7)
        Me.sFullName.Name = "sFullName"
        Me.sFullName.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sFullName.Properties.Appearance.Options.UseFont = True
        Me.sFullName.Properties.LookAndFeel.SkinName = "AimSkinBlack"
        Me.sFullName.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.sFullName.Size = New System.Drawing.Size(282, 22)
        Me.sFullName.TabIndex = 2
        '
        'Label6
        '
        Me.Label6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 24.0!, System.Drawing.FontStyle.Bold)
        Me.Label6.ForeColor = System.Drawing.Color.White
        Me.Label6.Location = New System.Drawing.Point(405, 96)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(357, 40)
        Me.Label6.TabIndex = 22
        Me.Label6.Text = "2.  Enter Client"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TreeListColumn3
        '
        Me.TreeListColumn3.Caption = "Client Name"
        Me.TreeListColumn3.FieldName = "Client Name"
        Me.TreeListColumn3.Name = "TreeListColumn3"
        Me.TreeListColumn3.OptionsColumn.AllowEdit = False
        Me.TreeListColumn3.OptionsColumn.ReadOnly = True
        Me.TreeListColumn3.Visible = True
        Me.TreeListColumn3.VisibleIndex = 0
        Me.TreeListColumn3.Width = 208
        '
        'TreeListColumn4
        '
        Me.TreeListColumn4.Caption = "Modified"
        Me.TreeListColumn4.FieldName = "Modified"
        Me.TreeListColumn4.Name = "TreeListColumn4"
        Me.TreeListColumn4.OptionsColumn.AllowEdit = False
        Me.TreeListColumn4.OptionsColumn.ReadOnly = True
        Me.TreeListColumn4.Visible = True
        Me.TreeListColumn4.VisibleIndex = 1
        Me.TreeListColumn4.Width = 152
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
        '
        'Quote_Save_Client
        '
        Me.AcceptButton = Me.SimpleButton1
        Me.AllowFormSkin = False
        Me.Appearance.BackColor = System.Drawing.Color.White
        Me.Appearance.BackColor2 = System.Drawing.Color.DarkSlateGray
        Me.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.Appearance.Options.UseBackColor = True
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.SimpleButton2
        Me.ClientSize = New System.Drawing.Size(784, 524)
        Me.Controls.Add(Me.PanelControl1)
        Me.DoubleBuffered = True
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(3, 7, 3, 7)
        Me.MinimumSize = New System.Drawing.Size(800, 560)
        Me.Name = "Quote_Save_Client"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = ""
        CType(Me.aFullName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AgentNameTreeList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AgentTabControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.AgentTabControl.ResumeLayout(False)
        Me.SelectExistingAgent.ResumeLayout(False)
        CType(Me.TextEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CreateNewAgent.ResumeLayout(False)
        Me.CreateNewAgent.PerformLayout()
        CType(Me.PictureEdit2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SavePicture.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        CType(Me.ClientTabControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ClientTabControl.ResumeLayout(False)
        Me.CreateNewClient.ResumeLayout(False)
        Me.CreateNewClient.PerformLayout()
        CType(Me.sPolicyMaxImage.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cPolicyMaxImage.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cFullName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sFullName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents aFullName As DevExpress.XtraEditors.TextEdit
    Friend WithEvents SelectExistingAgent As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents CreateNewAgent As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents TreeListColumn1 As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents AgentNameTreeList As DevExpress.XtraTreeList.TreeList
    Friend WithEvents TreeListColumn2 As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents TextEdit1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents DefaultRootPath As System.Windows.Forms.Label
    Friend WithEvents PanelControl3 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents AgentTabControl As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents PictureEdit2 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents SavePicture As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents CreateNewClient As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents sPolicyMaxImage As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents cPolicyMaxImage As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cFullName As DevExpress.XtraEditors.TextEdit
    Friend WithEvents sFullName As DevExpress.XtraEditors.TextEdit
    Friend WithEvents ClientTabControl As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents TreeListColumn3 As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents TreeListColumn4 As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents ErrorProvider1 As System.Windows.Forms.ErrorProvider
    Friend WithEvents Label3 As System.Windows.Forms.Label
End Class
