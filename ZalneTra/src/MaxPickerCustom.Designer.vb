<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MaxPickerCustom
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MaxPickerCustom))
        Me.gridPicturebox = New System.Windows.Forms.PictureBox()
        Me.Cash100Picturebox = New System.Windows.Forms.PictureBox()
        Me.mmbPictureBox = New System.Windows.Forms.PictureBox()
        Me.mlbPictureBox = New System.Windows.Forms.PictureBox()
        Me.Cash50PictureBox = New System.Windows.Forms.PictureBox()
        Me.totalPanel = New System.Windows.Forms.Panel()
        Me.gridPanel = New System.Windows.Forms.Panel()
        Me.cashPanel = New System.Windows.Forms.Panel()
        Me.mmbPanel = New System.Windows.Forms.Panel()
        Me.mlbPanel = New System.Windows.Forms.Panel()
        Me.gridcolorsPicturebox = New System.Windows.Forms.PictureBox()
        Me.totalPictureBox = New System.Windows.Forms.PictureBox()
        Me.Cash75Picturebox = New System.Windows.Forms.PictureBox()
        Me.premiumPanel = New System.Windows.Forms.Panel()
        Me.clientPremiumPicturebox = New System.Windows.Forms.PictureBox()
        Me.premiumPicturebox = New System.Windows.Forms.PictureBox()
        Me.hhcWarningLabel = New DevExpress.XtraEditors.LabelControl()
        Me.spousePremiumPicturebox = New System.Windows.Forms.PictureBox()
        Me.WarningPictureBox = New System.Windows.Forms.PictureBox()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        CType(Me.gridPicturebox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Cash100Picturebox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.mmbPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.mlbPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Cash50PictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gridcolorsPicturebox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.totalPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Cash75Picturebox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.clientPremiumPicturebox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.premiumPicturebox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.spousePremiumPicturebox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WarningPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'gridPicturebox
        '
        Me.gridPicturebox.Image = CType(resources.GetObject("gridPicturebox.Image"), System.Drawing.Image)
        Me.gridPicturebox.Location = New System.Drawing.Point(105, 93)
        Me.gridPicturebox.Name = "gridPicturebox"
        Me.gridPicturebox.Size = New System.Drawing.Size(625, 433)
        Me.gridPicturebox.TabIndex = 5
        Me.gridPicturebox.TabStop = False
        '
        'Cash100Picturebox
        '
        Me.Cash100Picturebox.BackColor = System.Drawing.Color.Transparent
        Me.Cash100Picturebox.Image = CType(resources.GetObject("Cash100Picturebox.Image"), System.Drawing.Image)
        Me.Cash100Picturebox.Location = New System.Drawing.Point(105, 51)
        Me.Cash100Picturebox.Name = "Cash100Picturebox"
        Me.Cash100Picturebox.Size = New System.Drawing.Size(625, 42)
        Me.Cash100Picturebox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Cash100Picturebox.TabIndex = 14
        Me.Cash100Picturebox.TabStop = False
        '
        'mmbPictureBox
        '
        Me.mmbPictureBox.BackColor = System.Drawing.Color.Transparent
        Me.mmbPictureBox.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.mmbPictureBox.Image = CType(resources.GetObject("mmbPictureBox.Image"), System.Drawing.Image)
        Me.mmbPictureBox.Location = New System.Drawing.Point(105, 526)
        Me.mmbPictureBox.Name = "mmbPictureBox"
        Me.mmbPictureBox.Size = New System.Drawing.Size(625, 48)
        Me.mmbPictureBox.TabIndex = 15
        Me.mmbPictureBox.TabStop = False
        '
        'mlbPictureBox
        '
        Me.mlbPictureBox.BackColor = System.Drawing.Color.Transparent
        Me.mlbPictureBox.Image = CType(resources.GetObject("mlbPictureBox.Image"), System.Drawing.Image)
        Me.mlbPictureBox.Location = New System.Drawing.Point(49, 93)
        Me.mlbPictureBox.Name = "mlbPictureBox"
        Me.mlbPictureBox.Size = New System.Drawing.Size(56, 433)
        Me.mlbPictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.mlbPictureBox.TabIndex = 16
        Me.mlbPictureBox.TabStop = False
        '
        'Cash50PictureBox
        '
        Me.Cash50PictureBox.Image = CType(resources.GetObject("Cash50PictureBox.Image"), System.Drawing.Image)
        Me.Cash50PictureBox.Location = New System.Drawing.Point(105, 51)
        Me.Cash50PictureBox.Name = "Cash50PictureBox"
        Me.Cash50PictureBox.Size = New System.Drawing.Size(625, 42)
        Me.Cash50PictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Cash50PictureBox.TabIndex = 14
        Me.Cash50PictureBox.TabStop = False
        '
        'totalPanel
        '
        Me.totalPanel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.totalPanel.Location = New System.Drawing.Point(730, 150)
        Me.totalPanel.Name = "totalPanel"
        Me.totalPanel.Size = New System.Drawing.Size(246, 240)
        Me.totalPanel.TabIndex = 17
        '
        'gridPanel
        '
        Me.gridPanel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.gridPanel.Location = New System.Drawing.Point(105, 93)
        Me.gridPanel.Name = "gridPanel"
        Me.gridPanel.Size = New System.Drawing.Size(625, 433)
        Me.gridPanel.TabIndex = 18
        '
        'cashPanel
        '
        Me.cashPanel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.cashPanel.Location = New System.Drawing.Point(105, 51)
        Me.cashPanel.Name = "cashPanel"
        Me.cashPanel.Size = New System.Drawing.Size(625, 42)
        Me.cashPanel.TabIndex = 0
        '
        'mmbPanel
        '
        Me.mmbPanel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.mmbPanel.Location = New System.Drawing.Point(105, 526)
        Me.mmbPanel.Name = "mmbPanel"
        Me.mmbPanel.Size = New System.Drawing.Size(625, 48)
        Me.mmbPanel.TabIndex = 0
        '
        'mlbPanel
        '
        Me.mlbPanel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.mlbPanel.Location = New System.Drawing.Point(49, 93)
        Me.mlbPanel.Name = "mlbPanel"
        Me.mlbPanel.Size = New System.Drawing.Size(56, 433)
        Me.mlbPanel.TabIndex = 19
        '
        'gridcolorsPicturebox
        '
        Me.gridcolorsPicturebox.Image = CType(resources.GetObject("gridcolorsPicturebox.Image"), System.Drawing.Image)
        Me.gridcolorsPicturebox.Location = New System.Drawing.Point(105, 578)
        Me.gridcolorsPicturebox.Name = "gridcolorsPicturebox"
        Me.gridcolorsPicturebox.Size = New System.Drawing.Size(81, 20)
        Me.gridcolorsPicturebox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.gridcolorsPicturebox.TabIndex = 20
        Me.gridcolorsPicturebox.TabStop = False
        Me.gridcolorsPicturebox.Visible = False
        '
        'totalPictureBox
        '
        Me.totalPictureBox.ErrorImage = Nothing
        Me.totalPictureBox.Image = CType(resources.GetObject("totalPictureBox.Image"), System.Drawing.Image)
        Me.totalPictureBox.InitialImage = Nothing
        Me.totalPictureBox.Location = New System.Drawing.Point(730, 150)
        Me.totalPictureBox.Name = "totalPictureBox"
        Me.totalPictureBox.Size = New System.Drawing.Size(246, 240)
        Me.totalPictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.totalPictureBox.TabIndex = 21
        Me.totalPictureBox.TabStop = False
        Me.totalPictureBox.Visible = False
        '
        'Cash75Picturebox
        '
        Me.Cash75Picturebox.BackColor = System.Drawing.Color.Transparent
        Me.Cash75Picturebox.Image = CType(resources.GetObject("Cash75Picturebox.Image"), System.Drawing.Image)
        Me.Cash75Picturebox.Location = New System.Drawing.Point(105, 51)
        Me.Cash75Picturebox.Name = "Cash75Picturebox"
        Me.Cash75Picturebox.Size = New System.Drawing.Size(625, 42)
        Me.Cash75Picturebox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Cash75Picturebox.TabIndex = 22
        Me.Cash75Picturebox.TabStop = False
        '
        'premiumPanel
        '
        Me.premiumPanel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.premiumPanel.Location = New System.Drawing.Point(730, 380)
        Me.premiumPanel.Name = "premiumPanel"
        Me.premiumPanel.Size = New System.Drawing.Size(246, 170)
        Me.premiumPanel.TabIndex = 17
        '
        'clientPremiumPicturebox
        '
        Me.clientPremiumPicturebox.ErrorImage = Nothing
        Me.clientPremiumPicturebox.Image = CType(resources.GetObject("clientPremiumPicturebox.Image"), System.Drawing.Image)
        Me.clientPremiumPicturebox.InitialImage = Nothing
        Me.clientPremiumPicturebox.Location = New System.Drawing.Point(730, 380)
        Me.clientPremiumPicturebox.Name = "clientPremiumPicturebox"
        Me.clientPremiumPicturebox.Size = New System.Drawing.Size(246, 75)
        Me.clientPremiumPicturebox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.clientPremiumPicturebox.TabIndex = 21
        Me.clientPremiumPicturebox.TabStop = False
        Me.clientPremiumPicturebox.Visible = False
        '
        'premiumPicturebox
        '
        Me.premiumPicturebox.ErrorImage = Nothing
        Me.premiumPicturebox.Image = CType(resources.GetObject("premiumPicturebox.Image"), System.Drawing.Image)
        Me.premiumPicturebox.InitialImage = Nothing
        Me.premiumPicturebox.Location = New System.Drawing.Point(730, 380)
        Me.premiumPicturebox.Name = "premiumPicturebox"
        Me.premiumPicturebox.Size = New System.Drawing.Size(246, 170)
        Me.premiumPicturebox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.premiumPicturebox.TabIndex = 21
        Me.premiumPicturebox.TabStop = False
        Me.premiumPicturebox.Visible = False
        '
        'hhcWarningLabel
        '
        Me.hhcWarningLabel.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.hhcWarningLabel.Appearance.BackColor2 = System.Drawing.Color.Transparent
        Me.hhcWarningLabel.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.hhcWarningLabel.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.hhcWarningLabel.Appearance.Image = CType(resources.GetObject("hhcWarningLabel.Appearance.Image"), System.Drawing.Image)
        Me.hhcWarningLabel.Appearance.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.hhcWarningLabel.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.hhcWarningLabel.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.hhcWarningLabel.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.hhcWarningLabel.ImageAlignToText = DevExpress.XtraEditors.ImageAlignToText.LeftCenter
        Me.hhcWarningLabel.Location = New System.Drawing.Point(659, 9)
        Me.hhcWarningLabel.Name = "hhcWarningLabel"
        Me.hhcWarningLabel.Padding = New System.Windows.Forms.Padding(3)
        Me.hhcWarningLabel.Size = New System.Drawing.Size(299, 33)
        Me.hhcWarningLabel.TabIndex = 23
        Me.hhcWarningLabel.Text = "Client 1 and Client 2 have different MMB amounts.  This is only showing the Cash " & _
    "Benefit for Client 1."
        Me.hhcWarningLabel.Visible = False
        '
        'spousePremiumPicturebox
        '
        Me.spousePremiumPicturebox.ErrorImage = Nothing
        Me.spousePremiumPicturebox.Image = CType(resources.GetObject("spousePremiumPicturebox.Image"), System.Drawing.Image)
        Me.spousePremiumPicturebox.InitialImage = Nothing
        Me.spousePremiumPicturebox.Location = New System.Drawing.Point(730, 380)
        Me.spousePremiumPicturebox.Name = "spousePremiumPicturebox"
        Me.spousePremiumPicturebox.Size = New System.Drawing.Size(246, 121)
        Me.spousePremiumPicturebox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.spousePremiumPicturebox.TabIndex = 21
        Me.spousePremiumPicturebox.TabStop = False
        Me.spousePremiumPicturebox.Visible = False
        '
        'WarningPictureBox
        '
        Me.WarningPictureBox.Image = CType(resources.GetObject("WarningPictureBox.Image"), System.Drawing.Image)
        Me.WarningPictureBox.Location = New System.Drawing.Point(0, 0)
        Me.WarningPictureBox.Margin = New System.Windows.Forms.Padding(0)
        Me.WarningPictureBox.Name = "WarningPictureBox"
        Me.WarningPictureBox.Size = New System.Drawing.Size(24, 24)
        Me.WarningPictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.WarningPictureBox.TabIndex = 24
        Me.WarningPictureBox.TabStop = False
        Me.WarningPictureBox.Visible = False
        '
        'Timer1
        '
        Me.Timer1.Interval = 5000
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(730, 0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(246, 136)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 25
        Me.PictureBox1.TabStop = False
        '
        'MaxPickerCustom
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.BackColor = System.Drawing.Color.Transparent
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Controls.Add(Me.hhcWarningLabel)
        Me.Controls.Add(Me.WarningPictureBox)
        Me.Controls.Add(Me.gridcolorsPicturebox)
        Me.Controls.Add(Me.gridPanel)
        Me.Controls.Add(Me.gridPicturebox)
        Me.Controls.Add(Me.cashPanel)
        Me.Controls.Add(Me.Cash50PictureBox)
        Me.Controls.Add(Me.Cash100Picturebox)
        Me.Controls.Add(Me.Cash75Picturebox)
        Me.Controls.Add(Me.mlbPanel)
        Me.Controls.Add(Me.mlbPictureBox)
        Me.Controls.Add(Me.mmbPanel)
        Me.Controls.Add(Me.mmbPictureBox)
        Me.Controls.Add(Me.premiumPanel)
        Me.Controls.Add(Me.premiumPicturebox)
        Me.Controls.Add(Me.spousePremiumPicturebox)
        Me.Controls.Add(Me.clientPremiumPicturebox)
        Me.Controls.Add(Me.totalPanel)
        Me.Controls.Add(Me.totalPictureBox)
        Me.Controls.Add(Me.PictureBox1)
        Me.DoubleBuffered = True
        Me.Margin = New System.Windows.Forms.Padding(0)
        Me.Name = "MaxPickerCustom"
        Me.Size = New System.Drawing.Size(976, 620)
        CType(Me.gridPicturebox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Cash100Picturebox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.mmbPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.mlbPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Cash50PictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gridcolorsPicturebox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.totalPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Cash75Picturebox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.clientPremiumPicturebox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.premiumPicturebox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.spousePremiumPicturebox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WarningPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents gridPicturebox As System.Windows.Forms.PictureBox
    Friend WithEvents Cash100Picturebox As System.Windows.Forms.PictureBox
    Friend WithEvents mmbPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents mlbPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents Cash50PictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents totalPanel As System.Windows.Forms.Panel
    Friend WithEvents gridPanel As System.Windows.Forms.Panel
    Friend WithEvents cashPanel As System.Windows.Forms.Panel
    Friend WithEvents mmbPanel As System.Windows.Forms.Panel
    Friend WithEvents mlbPanel As System.Windows.Forms.Panel
    Friend WithEvents gridcolorsPicturebox As System.Windows.Forms.PictureBox
    Friend WithEvents totalPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents Cash75Picturebox As System.Windows.Forms.PictureBox
    Friend WithEvents premiumPanel As System.Windows.Forms.Panel
    Friend WithEvents clientPremiumPicturebox As System.Windows.Forms.PictureBox
    Friend WithEvents premiumPicturebox As System.Windows.Forms.PictureBox
    Friend WithEvents hhcWarningLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents spousePremiumPicturebox As System.Windows.Forms.PictureBox
    Friend WithEvents WarningPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
End Class
