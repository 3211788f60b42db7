Partial Class report_main
    Inherits DevExpress.XtraReports.UI.XtraReport

    'XtraReport overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Designer
    Private components As System.ComponentModel.IContainer

    Public Sub New(ByVal Container As System.ComponentModel.IContainer)
        MyClass.New()

        'Required for Windows.Forms Class Composition Designer support
        Container.Add(Me)
    End Sub

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows.Forms Form Designer.
        InitializeComponent()

    End Sub

    'Do not modify - the following code is used by the Designer
    'It can be modified using the Designer.  
    'Initially do not modify in the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(report_main))
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.bandPageHeader = New DevExpress.XtraReports.UI.PageHeaderBand()
        Me.quoteid = New DevExpress.XtraReports.UI.XRLabel()
        Me.dalvitec = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLine1 = New DevExpress.XtraReports.UI.XRLine()
        Me.productName = New DevExpress.XtraReports.UI.XRLabel()
        Me.description = New DevExpress.XtraReports.UI.XRLabel()
        Me.bandPageFooter = New DevExpress.XtraReports.UI.PageFooterBand()
        Me.XrPageInfo1 = New DevExpress.XtraReports.UI.XRPageInfo()
        Me.XrLabel1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLine3 = New DevExpress.XtraReports.UI.XRLine()
        Me.agentlicense = New DevExpress.XtraReports.UI.XRLabel()
        Me.state = New DevExpress.XtraReports.UI.XRLabel()
        Me.agentNameNum = New DevExpress.XtraReports.UI.XRLabel()
        Me.quoteName = New DevExpress.XtraReports.UI.XRLabel()
        Me.disclaimerGeneral = New DevExpress.XtraReports.UI.XRLabel()
        Me.softwareVersion = New DevExpress.XtraReports.UI.XRLabel()
        Me.policyForm = New DevExpress.XtraReports.UI.XRLabel()
        Me.datePrinted = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLine2 = New DevExpress.XtraReports.UI.XRLine()
        Me.TopMarginBand1 = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.BottomMarginBand1 = New DevExpress.XtraReports.UI.BottomMarginBand()
        Dim XrPictureBox1 As DevExpress.XtraReports.UI.XRPictureBox = New DevExpress.XtraReports.UI.XRPictureBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'XrPictureBox1
        '
        XrPictureBox1.Image = CType(resources.GetObject("XrPictureMutual.Image"), System.Drawing.Image)
        XrPictureBox1.LocationFloat = New DevExpress.Utils.PointFloat(701.0!, 1.0!)
        XrPictureBox1.Name = "XrPictureMutual"
        XrPictureBox1.SizeF = New System.Drawing.SizeF(75.0!, 75.0!)
        XrPictureBox1.Sizing = DevExpress.XtraPrinting.ImageSizeMode.StretchImage
        '
        'Detail
        '
        Me.Detail.BackColor = System.Drawing.Color.Gainsboro
        Me.Detail.HeightF = 0.0!
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.Detail.Visible = False
        '
        'bandPageHeader
        '
        Me.bandPageHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.quoteid, Me.dalvitec, Me.XrLine1, Me.productName, Me.description, XrPictureBox1})
        Me.bandPageHeader.HeightF = 113.5417!
        Me.bandPageHeader.Name = "bandPageHeader"
        Me.bandPageHeader.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.bandPageHeader.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'quoteid
        '
        Me.quoteid.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Top
        Me.quoteid.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "main.quote_id")})
        Me.quoteid.LocationFloat = New DevExpress.Utils.PointFloat(600.9998!, 0.0!)
        Me.quoteid.Name = "quoteid"
        Me.quoteid.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.quoteid.SizeF = New System.Drawing.SizeF(100.0!, 17.00001!)
        Me.quoteid.Text = "quoteid"
        Me.quoteid.Visible = False
        '
        'dalvitec
        '
        Me.dalvitec.Font = New System.Drawing.Font("Times New Roman", 14.0!)
        Me.dalvitec.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 80.75001!)
        Me.dalvitec.Name = "dalvitec"
        Me.dalvitec.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.dalvitec.SizeF = New System.Drawing.SizeF(780.0!, 23.0!)
        Me.dalvitec.StylePriority.UseFont = False
        Me.dalvitec.StylePriority.UseTextAlignment = False
        Me.dalvitec.Text = "Harborline Life Assurance"
        Me.dalvitec.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLine1
        '
        Me.XrLine1.LineWidth = 3
        Me.XrLine1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 104.75!)
        Me.XrLine1.Name = "XrLine1"
        Me.XrLine1.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.XrLine1.SizeF = New System.Drawing.SizeF(780.0!, 3.0!)
        '
        'productName
        '
        Me.productName.CanGrow = False
        Me.productName.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "main.product")})
        Me.productName.Font = New System.Drawing.Font("Times New Roman", 18.0!, System.Drawing.FontStyle.Bold)
        Me.productName.KeepTogether = True
        Me.productName.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 17.00001!)
        Me.productName.Name = "productName"
        Me.productName.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.productName.SizeF = New System.Drawing.SizeF(700.9999!, 30.0!)
        Me.productName.StylePriority.UseFont = False
        Me.productName.Text = "productName"
        Me.productName.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'description
        '
        Me.description.CanGrow = False
        Me.description.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "main.description")})
        Me.description.Font = New System.Drawing.Font("Times New Roman", 14.0!)
        Me.description.KeepTogether = True
        Me.description.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 47.0!)
        Me.description.Name = "description"
        Me.description.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.description.SizeF = New System.Drawing.SizeF(700.9999!, 25.0!)
        Me.description.StylePriority.UseFont = False
        Me.description.Text = "description"
        Me.description.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'bandPageFooter
        '
        Me.bandPageFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrPageInfo1, Me.XrLabel1, Me.XrLine3, Me.agentlicense, Me.state, Me.agentNameNum, Me.quoteName, Me.disclaimerGeneral, Me.softwareVersion, Me.policyForm, Me.datePrinted, Me.XrLine2})
        Me.bandPageFooter.HeightF = 132.0!
        Me.bandPageFooter.Name = "bandPageFooter"
        Me.bandPageFooter.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.bandPageFooter.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'XrPageInfo1
        '
        Me.XrPageInfo1.Format = "Page {0} of {1}"
        Me.XrPageInfo1.LocationFloat = New DevExpress.Utils.PointFloat(590.0!, 110.0!)
        Me.XrPageInfo1.Name = "XrPageInfo1"
        Me.XrPageInfo1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrPageInfo1.SizeF = New System.Drawing.SizeF(190.0!, 17.0!)
        Me.XrPageInfo1.StylePriority.UseTextAlignment = False
        Me.XrPageInfo1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel1
        '
        Me.XrLabel1.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "main.underwritten_by")})
        Me.XrLabel1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 110.0!)
        Me.XrLabel1.Name = "XrLabel1"
        Me.XrLabel1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel1.SizeF = New System.Drawing.SizeF(570.0!, 17.0!)
        Me.XrLabel1.StylePriority.UseTextAlignment = False
        Me.XrLabel1.Text = "XrLabel1"
        Me.XrLabel1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLine3
        '
        Me.XrLine3.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 129.0!)
        Me.XrLine3.Name = "XrLine3"
        Me.XrLine3.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.XrLine3.SizeF = New System.Drawing.SizeF(780.0!, 3.0!)
        '
        'agentlicense
        '
        Me.agentlicense.CanGrow = False
        Me.agentlicense.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "main.agent_license")})
        Me.agentlicense.Font = New System.Drawing.Font("Times New Roman", 10.0!)
        Me.agentlicense.KeepTogether = True
        Me.agentlicense.LocationFloat = New DevExpress.Utils.PointFloat(324.5833!, 74.00001!)
        Me.agentlicense.Name = "agentlicense"
        Me.agentlicense.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.agentlicense.SizeF = New System.Drawing.SizeF(315.4167!, 17.0!)
        Me.agentlicense.Text = "agentlicense"
        Me.agentlicense.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'state
        '
        Me.state.CanGrow = False
        Me.state.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "main.state")})
        Me.state.KeepTogether = True
        Me.state.LocationFloat = New DevExpress.Utils.PointFloat(479.0!, 92.0!)
        Me.state.Name = "state"
        Me.state.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.state.SizeF = New System.Drawing.SizeF(154.0!, 17.0!)
        Me.state.Text = "state"
        Me.state.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'agentNameNum
        '
        Me.agentNameNum.CanGrow = False
        Me.agentNameNum.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "main.agent_name_and_number")})
        Me.agentNameNum.Font = New System.Drawing.Font("Times New Roman", 10.0!)
        Me.agentNameNum.KeepTogether = True
        Me.agentNameNum.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 74.00001!)
        Me.agentNameNum.Name = "agentNameNum"
        Me.agentNameNum.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.agentNameNum.SizeF = New System.Drawing.SizeF(324.5833!, 17.0!)
        Me.agentNameNum.StylePriority.UseTextAlignment = False
        Me.agentNameNum.Text = "agentNameNum"
        Me.agentNameNum.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'quoteName
        '
        Me.quoteName.CanGrow = False
        Me.quoteName.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "main.quoteName")})
        Me.quoteName.Font = New System.Drawing.Font("Times New Roman", 10.0!)
        Me.quoteName.KeepTogether = True
        Me.quoteName.LocationFloat = New DevExpress.Utils.PointFloat(640.0!, 74.00001!)
        Me.quoteName.Name = "quoteName"
        Me.quoteName.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.quoteName.SizeF = New System.Drawing.SizeF(140.0!, 17.0!)
        Me.quoteName.Text = "quoteName"
        Me.quoteName.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'disclaimerGeneral
        '
        Me.disclaimerGeneral.CanGrow = False
        Me.disclaimerGeneral.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "main.disclaimer_general")})
        Me.disclaimerGeneral.Font = New System.Drawing.Font("Times New Roman", 10.0!)
        Me.disclaimerGeneral.KeepTogether = True
        Me.disclaimerGeneral.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 4.5!)
        Me.disclaimerGeneral.Multiline = True
        Me.disclaimerGeneral.Name = "disclaimerGeneral"
        Me.disclaimerGeneral.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.disclaimerGeneral.SizeF = New System.Drawing.SizeF(780.0!, 58.0!)
        Me.disclaimerGeneral.Text = "disclaimerGeneral"
        Me.disclaimerGeneral.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'softwareVersion
        '
        Me.softwareVersion.CanGrow = False
        Me.softwareVersion.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "main.software_version")})
        Me.softwareVersion.Font = New System.Drawing.Font("Times New Roman", 10.0!)
        Me.softwareVersion.KeepTogether = True
        Me.softwareVersion.LocationFloat = New DevExpress.Utils.PointFloat(352.0!, 92.0!)
        Me.softwareVersion.Name = "softwareVersion"
        Me.softwareVersion.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.softwareVersion.SizeF = New System.Drawing.SizeF(127.0!, 17.0!)
        Me.softwareVersion.Text = "softwareVersion"
        Me.softwareVersion.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'policyForm
        '
        Me.policyForm.CanGrow = False
        Me.policyForm.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "main.policy_form")})
        Me.policyForm.Font = New System.Drawing.Font("Times New Roman", 10.0!)
        Me.policyForm.KeepTogether = True
        Me.policyForm.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 92.0!)
        Me.policyForm.Name = "policyForm"
        Me.policyForm.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.policyForm.SizeF = New System.Drawing.SizeF(350.0!, 17.0!)
        Me.policyForm.Text = "policyForm"
        Me.policyForm.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'datePrinted
        '
        Me.datePrinted.CanGrow = False
        Me.datePrinted.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "main.thedate")})
        Me.datePrinted.Font = New System.Drawing.Font("Times New Roman", 10.0!)
        Me.datePrinted.KeepTogether = True
        Me.datePrinted.LocationFloat = New DevExpress.Utils.PointFloat(640.0!, 92.00001!)
        Me.datePrinted.Name = "datePrinted"
        Me.datePrinted.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.datePrinted.SizeF = New System.Drawing.SizeF(140.0!, 17.0!)
        Me.datePrinted.Text = "datePrinted"
        Me.datePrinted.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLine2
        '
        Me.XrLine2.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrLine2.Name = "XrLine2"
        Me.XrLine2.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.XrLine2.SizeF = New System.Drawing.SizeF(780.0!, 4.0!)
        '
        'TopMarginBand1
        '
        Me.TopMarginBand1.HeightF = 35.0!
        Me.TopMarginBand1.Name = "TopMarginBand1"
        '
        'BottomMarginBand1
        '
        Me.BottomMarginBand1.HeightF = 35.29167!
        Me.BottomMarginBand1.Name = "BottomMarginBand1"
        '
        'report_main
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.bandPageHeader, Me.bandPageFooter, Me.TopMarginBand1, Me.BottomMarginBand1})
        Me.DataMember = "main"
        Me.DataSourceSchema = resources.GetString("$this.DataSourceSchema")
        Me.Margins = New System.Drawing.Printing.Margins(35, 35, 35, 35)
        Me.ScriptLanguage = DevExpress.XtraReports.ScriptLanguage.VisualBasic
        Me.Version = "13.1"
        Me.Watermark.Font = New System.Drawing.Font("Arial", 36.0!, System.Drawing.FontStyle.Bold)
        Me.Watermark.ForeColor = System.Drawing.Color.LightGray
        Me.Watermark.Text = "Not Approved for Agent Use"
        Me.Watermark.TextDirection = DevExpress.XtraPrinting.Drawing.DirectionMode.Horizontal
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents TopMarginBand1 As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents BottomMarginBand1 As DevExpress.XtraReports.UI.BottomMarginBand
    Friend WithEvents dalvitec As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents agentlicense As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLine3 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents quoteid As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrPageInfo1 As DevExpress.XtraReports.UI.XRPageInfo
    Friend WithEvents XrLabel1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents XrLine1 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLine2 As DevExpress.XtraReports.UI.XRLine
    Private WithEvents bandPageHeader As DevExpress.XtraReports.UI.PageHeaderBand
    Private WithEvents bandPageFooter As DevExpress.XtraReports.UI.PageFooterBand
    Friend WithEvents quoteName As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents productName As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents description As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents disclaimerGeneral As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents softwareVersion As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents policyForm As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents datePrinted As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents agentNameNum As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents state As DevExpress.XtraReports.UI.XRLabel
End Class
