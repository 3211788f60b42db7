Public Class Quote_Print_Dialog
    ''' <summary>
    ''' Settings object the caller supplies; the hidden options window reads and writes its
    ''' dark-banner flag, so it must be assigned before any icon is double-clicked, or the read
    ''' fails.
    ''' </summary>
    Private pApplicationDefaultSettings As QuoteSoftwareSettings



    Public Sub New()
        InitializeComponent()
    End Sub

    Public Property ApplicationDefaultSettings() As QuoteSoftwareSettings
        Get
            Return Me.pApplicationDefaultSettings
        End Get
        Set(ByVal value As QuoteSoftwareSettings)
            Me.pApplicationDefaultSettings = value
        End Set
    End Property

    Private Sub SimpleButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.showQuotePage.Checked = True
    End Sub


    ''' <summary>
    ''' Each value equals the index of its tab in XtraTabControl1 (Print, Preview, Email, Save).
    ''' Load and the tab handler rely on that match, so reordering either one breaks the mapping.
    ''' </summary>
    Public Enum PrintModeEnum
        PrintQuote = 0
        PrintPreview = 1
        EmailAPdfFile = 2
        SaveAPdfFile = 3
    End Enum

    ''' <summary>
    ''' Set PrintMode before showing the dialog to pick the starting tab. Read it after the dialog
    ''' closes to get the mode the agent chose.
    ''' </summary>
    Private pm As PrintModeEnum = PrintModeEnum.PrintQuote

    Public Property PrintMode() As PrintModeEnum
        Get
            Return Me.pm
        End Get
        Set(ByVal value As PrintModeEnum)
            pm = value
        End Set
    End Property


    ''' <summary>
    ''' One GroupControl1 and one FootnoteLabel are moved onto whichever page is selected. All four
    ''' modes therefore share the same checkboxes and their checked state. Exactly one of the four
    ''' icons, all stacked at the same spot, is left visible.
    ''' </summary>
    Private Sub XtraTabControl1_SelectedPageChanged(ByVal sender As Object, ByVal e As DevExpress.XtraTab.TabPageChangedEventArgs) Handles XtraTabControl1.SelectedPageChanged
        Select Case Me.XtraTabControl1.SelectedTabPageIndex
            Case 0
                pm = PrintModeEnum.PrintQuote
                Me.GroupControl1.Parent = Me.XtraTabPage1
                Me.FootnoteLabel.Parent = Me.XtraTabPage1
                Label1.Text = "Print a Quote"
                Me.PrintPicture.Visible = True
                Me.PreviewPicture.Visible = False
                Me.EmailPicture.Visible = False
                Me.PdfPicture.Visible = False
            Case 1
                pm = PrintModeEnum.PrintPreview
                Me.GroupControl1.Parent = Me.XtraTabPage2
                Me.FootnoteLabel.Parent = Me.XtraTabPage2
                Label1.Text = "Preview a Quote"
                Me.PrintPicture.Visible = False
                Me.PreviewPicture.Visible = True
                Me.EmailPicture.Visible = False
                Me.PdfPicture.Visible = False
            Case 2
                pm = PrintModeEnum.EmailAPdfFile
                Me.GroupControl1.Parent = Me.XtraTabPage3
                Me.FootnoteLabel.Parent = Me.XtraTabPage3
                Label1.Text = "Email a Quote (PDF)"
                Me.PrintPicture.Visible = False
                Me.PreviewPicture.Visible = False
                Me.EmailPicture.Visible = True
                Me.PdfPicture.Visible = False
            Case 3
                pm = PrintModeEnum.SaveAPdfFile
                Me.GroupControl1.Parent = Me.XtraTabPage4
                Me.FootnoteLabel.Parent = Me.XtraTabPage4
                Label1.Text = "Save a Quote as a PDF"
                Me.PrintPicture.Visible = False
                Me.PreviewPicture.Visible = False
                Me.EmailPicture.Visible = False
                Me.PdfPicture.Visible = True
        End Select
    End Sub

    ''' <summary>
    ''' Click runs before the dialog closes with DialogResult OK, so a caller reading the checkboxes
    ''' after OK always finds the quote page included.
    ''' </summary>
    Private Sub SimpleButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OkButton.Click
        Me.showQuotePage.Checked = True
    End Sub

    ''' <summary>
    ''' Builds a new Font from the label's current font with only the given style. Turning the
    ''' underline off therefore also drops any other style the font had.
    ''' </summary>
    Private Sub HotLinkHover(ByVal sender As Windows.Forms.Label, ByVal onOff As Boolean)
        If onOff Then
            sender.Font = New Font(sender.Font, FontStyle.Underline)
        Else
            sender.Font = New Font(sender.Font, FontStyle.Regular)
        End If

    End Sub

    ''' <summary>
    ''' Red while the mouse button is held down, back to the designer's blue on release.
    ''' </summary>
    Private Sub HotLinkActive(ByVal sender As Windows.Forms.Label, ByVal onOff As Boolean)
        If onOff Then
            sender.ForeColor = Color.Red
        Else
            sender.ForeColor = Color.Blue
        End If
    End Sub

    ''' <summary>
    ''' Also checks showCostOfWaitingPage, which the designer hides. Checking showCoverPage raises
    ''' its CheckedChanged, which enables FDICDisclosure.
    ''' </summary>
    Private Sub Label3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label3.Click
        showBreakEvenAnalysisPage.Checked = True
        showCostOfWaitingPage.Checked = True
        showInflationComparisonPage.Checked = True
        showAlternateHHCALFPage.Checked = True
        showAlternateInflationPage.Checked = True
        showQuotePage.Checked = True
        showCoverPage.Checked = True
        showInflationPremiumComparisonPage.Checked = True
    End Sub

    ''' <summary>
    ''' The quote page stays checked, so the quote page is always selected. Unchecking the cover
    ''' page disables FDICDisclosure through CheckedChanged but leaves its checked value as it was.
    ''' </summary>
    Private Sub Label4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label4.Click
        showBreakEvenAnalysisPage.Checked = False
        showCostOfWaitingPage.Checked = False
        showInflationComparisonPage.Checked = False
        showAlternateHHCALFPage.Checked = False
        showAlternateInflationPage.Checked = False
        showQuotePage.Checked = True
        showCoverPage.Checked = False
        showInflationPremiumComparisonPage.Checked = False
    End Sub

    Private Sub Label3_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label3.MouseEnter
        HotLinkHover(sender, True)
    End Sub
    Private Sub Label3_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label3.MouseLeave
        HotLinkHover(sender, False)
    End Sub
    Private Sub Label3_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label3.MouseDown
        HotLinkActive(sender, True)
    End Sub
    Private Sub Label3_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label3.MouseUp
        HotLinkActive(sender, False)
    End Sub

    Private Sub label4_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label4.MouseEnter
        HotLinkHover(sender, True)
    End Sub
    Private Sub label4_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label4.MouseLeave
        HotLinkHover(sender, False)
    End Sub
    Private Sub label4_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label4.MouseDown
        HotLinkActive(sender, True)
    End Sub
    Private Sub label4_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label4.MouseUp
        HotLinkActive(sender, False)
    End Sub

    Private Sub Quote_Print_Dialog_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The title shows the product version read from the running application.
        Me.Text = String.Format("{0} - v{1} - {2}", "ElbeVia® Solutions", Application.ProductVersion, "Print Quote")
        ' The enum converts to the tab index, for example SaveAPdfFile gives 3. For PrintQuote the
        ' index is already 0, so the layout the designer sets up for the first tab (group on page
        ' one, print icon shown) stands in for the handler.
        Me.XtraTabControl1.SelectedTabPageIndex = pm
        ' Syncs the FDIC checkbox with the initial cover-page state. CheckedChanged only covers
        ' later changes.
        Me.FDICDisclosure.Enabled = Me.showCoverPage.Checked
    End Sub

    ''' <summary>
    ''' Opens the options window preloaded with the current flag. The flag is written back only when
    ''' that window returns OK; Cancel leaves the settings untouched.
    ''' </summary>
    Private Sub getHiddenPrintOptions()
        Dim dlg As New Quote_Hidden_Print_Options()
        dlg.chkRemoveDarkReportBanners.Checked = pApplicationDefaultSettings.RemoveDarkReportBanners
        If dlg.ShowDialog() = Windows.Forms.DialogResult.OK Then
            pApplicationDefaultSettings.RemoveDarkReportBanners = dlg.chkRemoveDarkReportBanners.Checked
        End If
        dlg.Dispose()
        dlg = Nothing
    End Sub

    ''' <summary>
    ''' All four icons open the same options window, so it is reachable from whichever tab is
    ''' active.
    ''' </summary>
    Private Sub PrintPicture_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintPicture.DoubleClick
        getHiddenPrintOptions()
    End Sub

    Private Sub PreviewPicture_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PreviewPicture.DoubleClick
        getHiddenPrintOptions()
    End Sub

    Private Sub EmailPicture_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EmailPicture.DoubleClick
        getHiddenPrintOptions()
    End Sub

    Private Sub PdfPicture_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PdfPicture.DoubleClick
        getHiddenPrintOptions()
    End Sub

    ''' <summary>
    ''' The FDIC option can only be changed while the cover page is included. Its checked value is
    ''' kept while it is disabled.
    ''' </summary>
    Private Sub showCoverPage_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles showCoverPage.CheckedChanged
        Me.FDICDisclosure.Enabled = Me.showCoverPage.Checked
    End Sub
End Class
