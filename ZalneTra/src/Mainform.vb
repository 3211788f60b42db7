Imports System.Threading
Imports System.Data
Imports DevExpress.XtraTab
Imports DevExpress.XtraTreeList
Imports DevExpress.XtraEditors
Imports DevExpress.Utils
Imports DevExpress.LookAndFeel
Imports System.Drawing.Printing
Imports DevExpress.XtraBars.Docking
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraBars
Imports DevExpress.XtraGrid.Views.Grid
Imports System.Configuration
Imports System.Reflection
Imports System.ComponentModel
Imports DevExpress.XtraGrid.Views.Card
Imports DevExpress.Accessibility
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Selection
Imports DevExpress.Skins

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Mainform
    Inherits DevExpress.XtraEditors.XtraForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' These Friend WithEvents fields stay Nothing until InitializeComponent runs, and WithEvents
    ''' lets other members of the class attach to their events with Handles clauses. Any code
    ''' reached before that call, or when the constructor returns early, must not touch them.
    ''' </summary>
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents BarCheckItem1 As DevExpress.XtraBars.BarCheckItem
    Friend WithEvents BarEditItem1 As DevExpress.XtraBars.BarEditItem
    Friend WithEvents RepositoryItemPopupContainerEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemPopupContainerEdit
    Friend WithEvents BarButtonItem5 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents CompanyGroupNameTextbox As DevExpress.XtraEditors.MRUEdit
    Friend WithEvents PictureEdit2 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents AgentPhonenumberTextbox As DevExpress.XtraEditors.TextEdit
    Friend WithEvents PictureEdit3 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents LayoutControlGroup2 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents BarButtonItem6 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents EmailClient64bitBarCheckItem As DevExpress.XtraBars.BarCheckItem
    Friend WithEvents PanelControl3 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents gridiconon As System.Windows.Forms.PictureBox
    Friend WithEvents gridiconoff As System.Windows.Forms.PictureBox
    Friend WithEvents PanelControl6 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents SelectOneQuote As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SelectAllQuotes As DevExpress.XtraEditors.LabelControl
    Friend WithEvents tlQuotes As DevExpress.XtraTreeList.TreeList
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents sbQuoteAdd As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents sbQuoteDelete As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ThemesBarMainSubItem As DevExpress.XtraBars.BarSubItem
    Friend WithEvents BarListItem2 As DevExpress.XtraBars.BarListItem
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureEdit4 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents AgentLicenseNumberTextbox As DevExpress.XtraEditors.TextEdit
    Friend WithEvents ToolTipController1 As DevExpress.Utils.ToolTipController
    Friend WithEvents agentguidePopup As DevExpress.XtraBars.PopupControlContainer
    Friend WithEvents AgentGuideButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents AgentLicenseNumberTimer As System.Windows.Forms.Timer
    Friend WithEvents deleteClientLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SoftwareUpdatesBar As DevExpress.XtraBars.Bar
    Friend WithEvents SoftwareUpdatesButton As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents ImageCollection1 As DevExpress.Utils.ImageCollection
    Friend WithEvents BarStaticItem2 As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents BarEditItem2 As DevExpress.XtraBars.BarEditItem
    Friend WithEvents RepositoryItemProgressBar1 As DevExpress.XtraEditors.Repository.RepositoryItemProgressBar
    Friend WithEvents DownloadTimer As System.Windows.Forms.Timer
    Friend WithEvents BarButtonItem3 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarSubItem1 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents AgentGuideImageCollection As DevExpress.Utils.ImageCollection

    ''' <summary>
    ''' Starts False and is set True only on the update path of the constructor, just before it
    ''' stops the message loop and returns without building any controls.
    ''' </summary>
    Private FoundNewVersion As Boolean = False

    ''' <summary>
    ''' Stays Nothing unless ShowAboutBox assigns it, which is why the constructor tests it for
    ''' Nothing before setting TopMost or calling Close.
    ''' </summary>
    Private AboutBoxForm As Aboutbox

    Dim cd As New ClientDocument

    ''' <summary>
    ''' Created together with the form, so a settings object exists before InitializeComponent or
    ''' any handler runs.
    ''' </summary>
    Dim ApplicationDefaultSettings As New QuoteSoftwareSettings

    ''' <summary>
    ''' Declared as an Integer starting at 0 rather than as a Boolean.
    ''' </summary>
    Dim initializingTreelist As Integer = 0

    Dim DumpCoreRates As Quote_Debug_Dump_Core_Rates

    Dim tlDataset As DataSet

#Region "pdf"
    Dim qpd As Quote_Print_Dialog
    ''' <summary>
    ''' Evaluated when the instance is created, so the first PDF save dialog opens in the current
    ''' user's Personal (My Documents) folder.
    ''' </summary>
    Dim SavePDFInitialDirectory As String = Environment.GetFolderPath(Environment.SpecialFolder.Personal)
#End Region

    Dim qpb As Quote_Progress_Bar

#Region "User Application Data"
    ''' <summary>
    ''' Both names are declared by one Dim, so both are String and both start as Nothing until
    ''' something assigns them.
    ''' </summary>
    Dim UserAppDataFilename, UserAppDataPath As String
#End Region

#Region "Window Management"

    ''' <summary>
    ''' Both scale factors start at 1.0 (the ! suffix makes the literal a Single), so any size
    ''' multiplied by them stays the same until they are set from the display.
    ''' </summary>
    Dim DPIX As Single = 1.0!
    Dim DPIY As Single = 1.0!
    ''' <summary>
    ''' The form should have its window state set, with Normal as the starting value kept in
    ''' theFormWindowState.
    ''' </summary>
    Dim needtosetformwindowstate As Boolean = True
    Dim theFormWindowState As FormWindowState = FormWindowState.Normal
    Dim needtoautohide As Boolean = False
    ''' <summary>
    ''' The starting dock panel width is 230, in the units of whatever code uses it.
    ''' </summary>
    Dim dockpanelwidth As Integer = 230

#End Region

    ''' <summary>
    ''' Starts at 0, like initializingTreelist.
    ''' </summary>
    Dim tabpageinit As Integer = 0

    ''' <summary>
    ''' Starts True.
    ''' </summary>
    Dim notthistime As Boolean = True

#Region "printing"
    Dim mainReportTool As ReportPrintTool
#End Region

#Region "Auto Update Code"
    Dim aus As New AutoUpdateSettings

#End Region

    Public myfilename As String

    ''' <summary>
    ''' Windows Forms needs the single-threaded apartment for COM-based features such as the
    ''' clipboard and common dialogs, so the entry point carries STAThread.
    ''' </summary>
    <STAThread()> _
    Public Shared Sub Main()
        ' Reading My.Forms.Mainform creates the default instance, so the whole constructor,
        ' including the update check and any startup error dialog, runs before Application.Run
        ' starts the message loop.
        Application.Run(My.Forms.Mainform)
    End Sub

    Public Sub New()
        MyBase.New()

        ' The version check runs before any skin registration or designer setup. When it reports a
        ' newer version, the constructor flags it, asks the thread's message loop to end, and
        ' returns, so none of the controls declared above are created.
        If CheckToSeeIfThereIsANewVersion() = True Then
            FoundNewVersion = True
            System.Windows.Forms.Application.ExitThread()
            Return
        End If

        ' Every later startup step sits inside this Try, so a failure in skin registration, config
        ' reading, InitializeComponent or myInitializeComponent reaches the error report below
        ' instead of crashing silently.
        Try
            ' The skin assemblies are registered before InitializeComponent, so skin names set by
            ' the designer code or the look-and-feel component can be found when the controls are
            ' built.
            DevExpress.Skins.SkinManager.Default.RegisterAssembly(GetType(DevExpress.UserSkins.BonusSkins).Assembly)
            DevExpress.Skins.SkinManager.Default.RegisterAssembly(GetType(DevExpress.UserSkins.OfficeSkins).Assembly)
            DevExpress.Skins.SkinManager.Default.RegisterAssembly(GetType(DevExpress.UserSkins.GarlaLia).Assembly)

            Dim showaboutbox As Boolean = True

            Try
                ' A missing key leaves the splash box on. CType from String to Boolean accepts
                ' "True" or "False" in any case, so a value of "True" hides the box. Text that
                ' cannot be converted throws, and the inner Catch turns that back into showing the
                ' box.
                If Not ConfigurationManager.AppSettings("HideAboutBoxAtStartup") Is Nothing Then
                    showaboutbox = Not CType(ConfigurationManager.AppSettings("HideAboutBoxAtStartup"), Boolean)
                Else
                    showaboutbox = True
                End If
            Catch ex As Exception
                showaboutbox = True
            End Try

            If showaboutbox Then
                Me.ShowAboutBox(True)
                ' DoEvents handles pending window messages so the splash box can paint before the
                ' long InitializeComponent call keeps the UI thread busy.
                System.Windows.Forms.Application.DoEvents()
            End If

            ' These two progress steps run whether or not ShowAboutBox was called. They bracket
            ' InitializeComponent, so the bar moves once before and once after the designer setup.
            StepAboutboxProgressBar()

            InitializeComponent()

            StepAboutboxProgressBar()

            ' The custom setup runs only after InitializeComponent, so every designer-created
            ' control already exists when it starts.
            myInitializeComponent()
            If Not AboutBoxForm Is Nothing Then
                ' Once the main form's controls are built, the splash box is kept on top so the
                ' form being built behind it does not cover it.
                AboutBoxForm.TopMost = True
            End If

        Catch ex As Exception
            ' The splash box is closed first so it cannot stay on top of the modal error window
            ' shown below.
            If Not AboutBoxForm Is Nothing Then
                AboutBoxForm.Close()
            End If

            Dim f As Form
            Dim mytextbox As TextBox

            Dim bigerror As String = _
                ControlChars.CrLf + _
                "A serious error has occurred in ElbeVia® Solutions.  The information below will help troubleshoot the problem.  Please take a moment and copy/paste the information below into an email and send it to"

            ' The message text is the same in both cases except for the final clause, which
            ' isForGeneric chooses: either "your marketer" or a support mailbox address.
            If Quote_Strings.isForGeneric() Then
                bigerror = bigerror + " your marketer."
            Else
                bigerror = bigerror + ":  SoftwareDevelopers@support.example"
            End If

            bigerror = bigerror + ControlChars.CrLf + ControlChars.CrLf + _
                "Thank you for helping us make the software even better!" + ControlChars.CrLf + ControlChars.CrLf

            If Not ex Is Nothing Then
                ' The report lists the exception's message and stack trace, then those of one
                ' inner exception only. Exceptions nested deeper than that are not included.
                bigerror = bigerror & ex.Message & ControlChars.CrLf & ControlChars.CrLf & ex.StackTrace & ControlChars.CrLf & ControlChars.CrLf
            End If

            If Not ex.InnerException Is Nothing Then
                bigerror = bigerror & ex.InnerException.Message & ControlChars.CrLf & ControlChars.CrLf & ex.InnerException.StackTrace & ControlChars.CrLf & ControlChars.CrLf
            End If

            ' A plain Windows Forms window is built here rather than a DevExpress one. A multiline
            ' text box filling the form lets the user select and copy the whole report.
            f = New Form
            mytextbox = New TextBox

            mytextbox.Multiline = True
            mytextbox.Font = New Font("Arial", 12)
            mytextbox.Text = bigerror
            f.Controls.Add(mytextbox)
            mytextbox.Dock = DockStyle.Fill
            f.Size = New System.Drawing.Size(640, 480)
            ' With Manual start position and Left and Top at 0, the 640 by 480 window opens at the
            ' screen's top-left corner.
            f.StartPosition = FormStartPosition.Manual
            f.Left = 0
            f.Top = 0
            ' ShowDialog blocks until the user closes the report. After that, End ends the process
            ' immediately, so Application.Run in Main is never reached with a partly built form.
            f.ShowDialog()

            mytextbox = Nothing
            f = Nothing
            End
        End Try
    End Sub

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Components held in the designer's container are disposed only on an explicit Dispose
        ' (disposing True). The base XtraForm.Dispose is always called so that its own resources
        ' and child controls are released.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

End Class
