<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TargetPremium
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(TargetPremium))
        Me.cPremium = New DevExpress.XtraEditors.TextEdit()
        Me.tPremiumImage = New DevExpress.XtraEditors.PictureEdit()
        Me.sPremiumImage = New DevExpress.XtraEditors.PictureEdit()
        Me.cPremiumImage = New DevExpress.XtraEditors.PictureEdit()
        Me.sPremium = New DevExpress.XtraEditors.TextEdit()
        Me.tPremium = New DevExpress.XtraEditors.TextEdit()
        Me.okButton = New DevExpress.XtraEditors.SimpleButton()
        Me.ClientsButton = New DevExpress.XtraEditors.CheckButton()
        Me.ImageCollection1 = New DevExpress.Utils.ImageCollection(Me.components)
        Me.CombinedButton = New DevExpress.XtraEditors.CheckButton()
        Me.DisabledButton = New DevExpress.XtraEditors.CheckButton()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.combinedText = New DevExpress.XtraEditors.LabelControl()
        Me.PictureEdit1 = New DevExpress.XtraEditors.PictureEdit()
        Me.PictureEdit2 = New DevExpress.XtraEditors.PictureEdit()
        Me.cancelmeButton = New DevExpress.XtraEditors.SimpleButton()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        CType(Me.cPremium.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tPremiumImage.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sPremiumImage.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cPremiumImage.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sPremium.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tPremium.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ImageCollection1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureEdit2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        Me.SuspendLayout()
        '
        'cPremium
        '
        Me.cPremium.EditValue = ""
        Me.cPremium.Location = New System.Drawing.Point(312, 334)
        Me.cPremium.Name = "cPremium"
        Me.cPremium.Properties.AllowFocused = False
        Me.cPremium.Properties.Appearance.BackColor = System.Drawing.SystemColors.Window
        Me.cPremium.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cPremium.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.cPremium.Properties.Appearance.Options.UseBackColor = True
        Me.cPremium.Properties.Appearance.Options.UseFont = True
        Me.cPremium.Properties.Appearance.Options.UseForeColor = True
        Me.cPremium.Properties.Appearance.Options.UseTextOptions = True
        Me.cPremium.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.cPremium.Properties.AutoHeight = False
        Me.cPremium.Properties.DisplayFormat.FormatString = "$#,##0.00"
        Me.cPremium.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cPremium.Properties.EditFormat.FormatString = "0"
        Me.cPremium.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cPremium.Properties.Mask.EditMask = "\d{0,6}\.\d{0,2}"
        Me.cPremium.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.cPremium.Properties.Mask.PlaceHolder = Global.Microsoft.VisualBasic.ChrW(48)
        Me.cPremium.Properties.MaxLength = 10
        Me.cPremium.Size = New System.Drawing.Size(146, 30)
        Me.cPremium.TabIndex = 0
        '
        'tPremiumImage
        '
        Me.tPremiumImage.EditValue = CType(resources.GetObject("tPremiumImage.EditValue"), Object)
        Me.tPremiumImage.Location = New System.Drawing.Point(720, 333)
        Me.tPremiumImage.Name = "tPremiumImage"
        Me.tPremiumImage.Properties.AllowFocused = False
        Me.tPremiumImage.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.tPremiumImage.Properties.Appearance.Options.UseBackColor = True
        Me.tPremiumImage.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.tPremiumImage.Properties.ShowMenu = False
        Me.tPremiumImage.Size = New System.Drawing.Size(32, 32)
        Me.tPremiumImage.TabIndex = 5
        '
        'sPremiumImage
        '
        Me.sPremiumImage.EditValue = CType(resources.GetObject("sPremiumImage.EditValue"), Object)
        Me.sPremiumImage.Location = New System.Drawing.Point(464, 374)
        Me.sPremiumImage.Name = "sPremiumImage"
        Me.sPremiumImage.Properties.AllowFocused = False
        Me.sPremiumImage.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.sPremiumImage.Properties.Appearance.Options.UseBackColor = True
        Me.sPremiumImage.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.sPremiumImage.Properties.ShowMenu = False
        Me.sPremiumImage.Size = New System.Drawing.Size(32, 32)
        Me.sPremiumImage.TabIndex = 3
        '
        'cPremiumImage
        '
        Me.cPremiumImage.EditValue = CType(resources.GetObject("cPremiumImage.EditValue"), Object)
        Me.cPremiumImage.Location = New System.Drawing.Point(464, 333)
        Me.cPremiumImage.Name = "cPremiumImage"
        Me.cPremiumImage.Properties.AllowFocused = False
        Me.cPremiumImage.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.cPremiumImage.Properties.Appearance.Options.UseBackColor = True
        Me.cPremiumImage.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.cPremiumImage.Properties.ShowMenu = False
        Me.cPremiumImage.Size = New System.Drawing.Size(32, 32)
        Me.cPremiumImage.TabIndex = 1
        '
        'sPremium
        '
        Me.sPremium.EditValue = ""
        Me.sPremium.Location = New System.Drawing.Point(312, 375)
        Me.sPremium.Name = "sPremium"
        Me.sPremium.Properties.AllowFocused = False
        Me.sPremium.Properties.Appearance.BackColor = System.Drawing.SystemColors.Window
        Me.sPremium.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sPremium.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.sPremium.Properties.Appearance.Options.UseBackColor = True
        Me.sPremium.Properties.Appearance.Options.UseFont = True
        Me.sPremium.Properties.Appearance.Options.UseForeColor = True
        Me.sPremium.Properties.Appearance.Options.UseTextOptions = True
        Me.sPremium.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.sPremium.Properties.AutoHeight = False
        Me.sPremium.Properties.DisplayFormat.FormatString = "$#,##0.00"
        Me.sPremium.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.sPremium.Properties.EditFormat.FormatString = "0"
        Me.sPremium.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.sPremium.Properties.Mask.EditMask = "\d{0,6}\.\d{0,2}"
        Me.sPremium.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.sPremium.Properties.Mask.PlaceHolder = Global.Microsoft.VisualBasic.ChrW(48)
        Me.sPremium.Properties.MaxLength = 10
        Me.sPremium.Size = New System.Drawing.Size(146, 30)
        Me.sPremium.TabIndex = 2
        '
        'tPremium
        '
        Me.tPremium.EditValue = ""
        Me.tPremium.Location = New System.Drawing.Point(568, 334)
        Me.tPremium.Name = "tPremium"
        Me.tPremium.Properties.AllowFocused = False
        Me.tPremium.Properties.Appearance.BackColor = System.Drawing.SystemColors.Window
        Me.tPremium.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tPremium.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.tPremium.Properties.Appearance.Options.UseBackColor = True
        Me.tPremium.Properties.Appearance.Options.UseFont = True
        Me.tPremium.Properties.Appearance.Options.UseForeColor = True
        Me.tPremium.Properties.Appearance.Options.UseTextOptions = True
        Me.tPremium.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.tPremium.Properties.AutoHeight = False
        Me.tPremium.Properties.DisplayFormat.FormatString = "$#,##0.00"
        Me.tPremium.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.tPremium.Properties.EditFormat.FormatString = "0"
        Me.tPremium.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.tPremium.Properties.Mask.EditMask = "\d{0,6}\.\d{0,2}"
        Me.tPremium.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.tPremium.Properties.Mask.PlaceHolder = Global.Microsoft.VisualBasic.ChrW(48)
        Me.tPremium.Properties.MaxLength = 10
        Me.tPremium.Size = New System.Drawing.Size(146, 30)
        Me.tPremium.TabIndex = 4
        '
        'okButton
        '
        Me.okButton.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.okButton.Appearance.Options.UseFont = True
        Me.okButton.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.okButton.Location = New System.Drawing.Point(278, 437)
        Me.okButton.Name = "okButton"
        Me.okButton.Size = New System.Drawing.Size(99, 43)
        Me.okButton.TabIndex = 280
        Me.okButton.Text = "OK"
        '
        'ClientsButton
        '
        Me.ClientsButton.AllowFocus = False
        Me.ClientsButton.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClientsButton.Appearance.Options.UseFont = True
        Me.ClientsButton.Appearance.Options.UseTextOptions = True
        Me.ClientsButton.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.ClientsButton.GroupIndex = 1
        Me.ClientsButton.ImageIndex = 0
        Me.ClientsButton.ImageList = Me.ImageCollection1
        Me.ClientsButton.Location = New System.Drawing.Point(278, 256)
        Me.ClientsButton.Name = "ClientsButton"
        Me.ClientsButton.Size = New System.Drawing.Size(228, 58)
        Me.ClientsButton.TabIndex = 281
        Me.ClientsButton.TabStop = False
        Me.ClientsButton.Text = "Target the Client's Premium"
        '
        'ImageCollection1
        '
        Me.ImageCollection1.ImageSize = New System.Drawing.Size(32, 32)
        Me.ImageCollection1.ImageStream = CType(resources.GetObject("ImageCollection1.ImageStream"), DevExpress.Utils.ImageCollectionStreamer)
        Me.ImageCollection1.Images.SetKeyName(0, "user1.png")
        Me.ImageCollection1.Images.SetKeyName(1, "user3.png")
        Me.ImageCollection1.Images.SetKeyName(2, "users2.png")
        Me.ImageCollection1.Images.SetKeyName(3, "error.png")
        '
        'CombinedButton
        '
        Me.CombinedButton.AllowFocus = False
        Me.CombinedButton.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CombinedButton.Appearance.Options.UseFont = True
        Me.CombinedButton.Appearance.Options.UseTextOptions = True
        Me.CombinedButton.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.CombinedButton.GroupIndex = 1
        Me.CombinedButton.ImageIndex = 2
        Me.CombinedButton.ImageList = Me.ImageCollection1
        Me.CombinedButton.Location = New System.Drawing.Point(534, 256)
        Me.CombinedButton.Name = "CombinedButton"
        Me.CombinedButton.Size = New System.Drawing.Size(228, 58)
        Me.CombinedButton.TabIndex = 281
        Me.CombinedButton.TabStop = False
        Me.CombinedButton.Text = "Target the Combined Premium"
        '
        'DisabledButton
        '
        Me.DisabledButton.AllowFocus = False
        Me.DisabledButton.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DisabledButton.Appearance.Options.UseFont = True
        Me.DisabledButton.Appearance.Options.UseTextOptions = True
        Me.DisabledButton.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.DisabledButton.Checked = True
        Me.DisabledButton.GroupIndex = 1
        Me.DisabledButton.ImageIndex = 3
        Me.DisabledButton.ImageList = Me.ImageCollection1
        Me.DisabledButton.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.DisabledButton.Location = New System.Drawing.Point(22, 256)
        Me.DisabledButton.Name = "DisabledButton"
        Me.DisabledButton.Size = New System.Drawing.Size(228, 58)
        Me.DisabledButton.TabIndex = 281
        Me.DisabledButton.Text = "Off"
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl2.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelControl2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl2.Location = New System.Drawing.Point(89, 82)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(606, 58)
        Me.LabelControl2.TabIndex = 282
        Me.LabelControl2.Text = "When the Target Premium feature is enabled, the software will automatically adjus" & _
    "t the Monthly Benefit to find a calculated premium that closely matches the targ" & _
    "et premium entered below (if possible)."
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl4.Appearance.ForeColor = System.Drawing.Color.White
        Me.LabelControl4.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.LabelControl4.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl4.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl4.Dock = System.Windows.Forms.DockStyle.Top
        Me.LabelControl4.Location = New System.Drawing.Point(0, 0)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(784, 60)
        Me.LabelControl4.TabIndex = 282
        Me.LabelControl4.Text = "Target Premium"
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl5.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl5.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.LabelControl5.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelControl5.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl5.Location = New System.Drawing.Point(30, 160)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(211, 80)
        Me.LabelControl5.TabIndex = 282
        Me.LabelControl5.Text = "Select this to disable the Target Premium feature to adjust the Monthly Benefit n" & _
    "ormally."
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl6.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl6.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.LabelControl6.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelControl6.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl6.Location = New System.Drawing.Point(278, 160)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(228, 80)
        Me.LabelControl6.TabIndex = 282
        Me.LabelControl6.Text = "Select this to automatically adjust the Monthly Benefit so the calculated premium" & _
    " matches each client's target premium entered below."
        '
        'combinedText
        '
        Me.combinedText.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.combinedText.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.combinedText.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.combinedText.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.combinedText.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.combinedText.Location = New System.Drawing.Point(524, 139)
        Me.combinedText.Name = "combinedText"
        Me.combinedText.Size = New System.Drawing.Size(248, 101)
        Me.combinedText.TabIndex = 282
        Me.combinedText.Text = "Select this to automatically adjust the Monthly Benefit so the calculated combined" & _
    " premium matches the combined target premium entered below.  Both clients' Monthl" & _
    "y Benefit will be the same."
        '
        'PictureEdit1
        '
        Me.PictureEdit1.EditValue = CType(resources.GetObject("PictureEdit1.EditValue"), Object)
        Me.PictureEdit1.Location = New System.Drawing.Point(193, 6)
        Me.PictureEdit1.Name = "PictureEdit1"
        Me.PictureEdit1.Properties.AllowFocused = False
        Me.PictureEdit1.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PictureEdit1.Properties.Appearance.Options.UseBackColor = True
        Me.PictureEdit1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PictureEdit1.Properties.ShowMenu = False
        Me.PictureEdit1.Size = New System.Drawing.Size(48, 48)
        Me.PictureEdit1.TabIndex = 1
        '
        'PictureEdit2
        '
        Me.PictureEdit2.EditValue = CType(resources.GetObject("PictureEdit2.EditValue"), Object)
        Me.PictureEdit2.Location = New System.Drawing.Point(544, 6)
        Me.PictureEdit2.Name = "PictureEdit2"
        Me.PictureEdit2.Properties.AllowFocused = False
        Me.PictureEdit2.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PictureEdit2.Properties.Appearance.BackColor2 = System.Drawing.Color.Transparent
        Me.PictureEdit2.Properties.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.PictureEdit2.Properties.Appearance.Options.UseBackColor = True
        Me.PictureEdit2.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PictureEdit2.Properties.ShowMenu = False
        Me.PictureEdit2.Size = New System.Drawing.Size(48, 48)
        Me.PictureEdit2.TabIndex = 1
        '
        'cancelmeButton
        '
        Me.cancelmeButton.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cancelmeButton.Appearance.Options.UseFont = True
        Me.cancelmeButton.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cancelmeButton.Location = New System.Drawing.Point(407, 437)
        Me.cancelmeButton.Name = "cancelmeButton"
        Me.cancelmeButton.Size = New System.Drawing.Size(99, 43)
        Me.cancelmeButton.TabIndex = 280
        Me.cancelmeButton.Text = "Cancel"
        '
        'PanelControl1
        '
        Me.PanelControl1.Appearance.BackColor = System.Drawing.Color.DarkOrange
        Me.PanelControl1.Appearance.BackColor2 = System.Drawing.Color.Maroon
        Me.PanelControl1.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.PanelControl1.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.PanelControl1.Appearance.Options.UseBackColor = True
        Me.PanelControl1.Appearance.Options.UseBorderColor = True
        Me.PanelControl1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl1.Controls.Add(Me.PictureEdit2)
        Me.PanelControl1.Controls.Add(Me.PictureEdit1)
        Me.PanelControl1.Controls.Add(Me.LabelControl4)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(784, 60)
        Me.PanelControl1.TabIndex = 283
        '
        'TargetPremium
        '
        Me.AcceptButton = Me.okButton
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.cancelmeButton
        Me.ClientSize = New System.Drawing.Size(784, 508)
        Me.Controls.Add(Me.combinedText)
        Me.Controls.Add(Me.LabelControl6)
        Me.Controls.Add(Me.LabelControl5)
        Me.Controls.Add(Me.DisabledButton)
        Me.Controls.Add(Me.CombinedButton)
        Me.Controls.Add(Me.ClientsButton)
        Me.Controls.Add(Me.cPremium)
        Me.Controls.Add(Me.tPremiumImage)
        Me.Controls.Add(Me.cancelmeButton)
        Me.Controls.Add(Me.sPremiumImage)
        Me.Controls.Add(Me.okButton)
        Me.Controls.Add(Me.cPremiumImage)
        Me.Controls.Add(Me.sPremium)
        Me.Controls.Add(Me.tPremium)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.LabelControl2)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.LookAndFeel.SkinName = "Custom"
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "TargetPremium"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        CType(Me.cPremium.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tPremiumImage.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sPremiumImage.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cPremiumImage.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sPremium.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tPremium.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ImageCollection1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureEdit2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents cPremium As DevExpress.XtraEditors.TextEdit
    Friend WithEvents tPremiumImage As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents sPremiumImage As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents cPremiumImage As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents sPremium As DevExpress.XtraEditors.TextEdit
    Friend WithEvents tPremium As DevExpress.XtraEditors.TextEdit
    Friend WithEvents okButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents ClientsButton As DevExpress.XtraEditors.CheckButton
    Friend WithEvents CombinedButton As DevExpress.XtraEditors.CheckButton
    Friend WithEvents DisabledButton As DevExpress.XtraEditors.CheckButton
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents combinedText As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PictureEdit1 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents PictureEdit2 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents ImageCollection1 As DevExpress.Utils.ImageCollection
    Friend WithEvents cancelmeButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
End Class
