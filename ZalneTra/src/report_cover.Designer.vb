<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class report_cover
    Inherits DevExpress.XtraReports.UI.XtraReport

    'XtraReport overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Report Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Report Designer
    'It can be modified using the Report Designer.  
    'Do not modify it using the code editor.
    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents XrLabel1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents designedFor As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents quoteName As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents agentName As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents agentPhone As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents agentLicense As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents thedate As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLine1 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents fdicdisclosure As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents TopMarginBand1 As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents BottomMarginBand1 As DevExpress.XtraReports.UI.BottomMarginBand
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(report_cover))
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.XrLabel1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.designedFor = New DevExpress.XtraReports.UI.XRLabel()
        Me.quoteName = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.agentName = New DevExpress.XtraReports.UI.XRLabel()
        Me.agentPhone = New DevExpress.XtraReports.UI.XRLabel()
        Me.agentLicense = New DevExpress.XtraReports.UI.XRLabel()
        Me.thedate = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLine1 = New DevExpress.XtraReports.UI.XRLine()
        Me.fdicdisclosure = New DevExpress.XtraReports.UI.XRLabel()
        Me.TopMarginBand1 = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.BottomMarginBand1 = New DevExpress.XtraReports.UI.BottomMarginBand()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel1, Me.designedFor, Me.quoteName, Me.XrLabel2, Me.agentName, Me.agentPhone, Me.agentLicense, Me.thedate, Me.XrLine1, Me.fdicdisclosure})
        Me.Detail.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.Detail.HeightF = 750.0!
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel1
        '
        Me.XrLabel1.Font = New System.Drawing.Font("Arial", 14.0!)
        Me.XrLabel1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 100.0!)
        Me.XrLabel1.Name = "XrLabel1"
        Me.XrLabel1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel1.SizeF = New System.Drawing.SizeF(780.0!, 25.0!)
        Me.XrLabel1.Text = "Long-Term Care Insurance Illustration Designed for"
        Me.XrLabel1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'designedFor
        '
        Me.designedFor.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "coverPage.designed_for")})
        Me.designedFor.Font = New System.Drawing.Font("Arial", 20.0!, System.Drawing.FontStyle.Bold)
        Me.designedFor.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 135.0!)
        Me.designedFor.Name = "designedFor"
        Me.designedFor.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.designedFor.SizeF = New System.Drawing.SizeF(780.0!, 35.0!)
        Me.designedFor.Text = "designedFor"
        Me.designedFor.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'quoteName
        '
        Me.quoteName.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "coverPage.quoteName")})
        Me.quoteName.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.quoteName.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 180.0!)
        Me.quoteName.Name = "quoteName"
        Me.quoteName.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.quoteName.SizeF = New System.Drawing.SizeF(780.0!, 25.0!)
        Me.quoteName.Text = "quoteName"
        Me.quoteName.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'XrLabel2
        '
        Me.XrLabel2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel2.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 300.0!)
        Me.XrLabel2.Name = "XrLabel2"
        Me.XrLabel2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel2.SizeF = New System.Drawing.SizeF(780.0!, 20.0!)
        Me.XrLabel2.Text = "Presented by"
        Me.XrLabel2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'agentName
        '
        Me.agentName.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "coverPage.agent_name")})
        Me.agentName.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.agentName.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 325.0!)
        Me.agentName.Name = "agentName"
        Me.agentName.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.agentName.SizeF = New System.Drawing.SizeF(780.0!, 20.0!)
        Me.agentName.Text = "agentName"
        Me.agentName.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'agentPhone
        '
        Me.agentPhone.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "coverPage.agent_phone_number")})
        Me.agentPhone.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 345.0!)
        Me.agentPhone.Name = "agentPhone"
        Me.agentPhone.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.agentPhone.SizeF = New System.Drawing.SizeF(780.0!, 20.0!)
        Me.agentPhone.Text = "agentPhone"
        Me.agentPhone.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'agentLicense
        '
        Me.agentLicense.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "coverPage.agent_license")})
        Me.agentLicense.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 365.0!)
        Me.agentLicense.Name = "agentLicense"
        Me.agentLicense.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.agentLicense.SizeF = New System.Drawing.SizeF(780.0!, 20.0!)
        Me.agentLicense.Text = "agentLicense"
        Me.agentLicense.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'thedate
        '
        Me.thedate.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "coverPage.thedate")})
        Me.thedate.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 405.0!)
        Me.thedate.Name = "thedate"
        Me.thedate.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.thedate.SizeF = New System.Drawing.SizeF(780.0!, 20.0!)
        Me.thedate.Text = "thedate"
        Me.thedate.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'XrLine1
        '
        Me.XrLine1.LineWidth = 3
        Me.XrLine1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 680.0!)
        Me.XrLine1.Name = "XrLine1"
        Me.XrLine1.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.XrLine1.SizeF = New System.Drawing.SizeF(780.0!, 4.0!)
        '
        'fdicdisclosure
        '
        Me.fdicdisclosure.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.fdicdisclosure.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 695.0!)
        Me.fdicdisclosure.Multiline = True
        Me.fdicdisclosure.Name = "fdicdisclosure"
        Me.fdicdisclosure.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fdicdisclosure.SizeF = New System.Drawing.SizeF(780.0!, 40.0!)
        Me.fdicdisclosure.Text = "Not FDIC Insured - Not a Deposit - Not Guaranteed by Any Bank or Credit Union" & vbLf & "Not Insured by Any Federal Government Agency"
        Me.fdicdisclosure.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'TopMarginBand1
        '
        Me.TopMarginBand1.HeightF = 35.0!
        Me.TopMarginBand1.Name = "TopMarginBand1"
        '
        'BottomMarginBand1
        '
        Me.BottomMarginBand1.HeightF = 35.0!
        Me.BottomMarginBand1.Name = "BottomMarginBand1"
        '
        'report_cover
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMarginBand1, Me.BottomMarginBand1})
        Me.DataMember = "coverPage"
        Me.DataSourceSchema = resources.GetString("$this.DataSourceSchema")
        Me.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.Margins = New System.Drawing.Printing.Margins(35, 35, 35, 35)
        Me.Version = "13.1"
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

End Class
