Imports System.Xml.Serialization
Imports System.IO
Imports MoORateEngine
Imports DevExpress.XtraTreeList

Partial Public Class Mainform
    Inherits DevExpress.XtraEditors.XtraForm



    Private Sub myInitializeComponent()
        generateIllustrations.Initme()
        ' These report types and a printing Brick are each built and disposed at once and nothing
        ' is kept, so the cost of first constructing them falls inside the startup progress steps.
        Using rqr As New report_quote
            rqr.FilterString = ""
        End Using
        StepAboutboxProgressBar()
        Using rmr As New report_main
            rmr.FilterString = ""
        End Using
        Using b As New DevExpress.XtraPrinting.Brick
            b.Hint = ""
        End Using
        ' Layout stays suspended for the rest of startup and resumes only after the themes and
        ' position are applied.
        SuspendLayout()

        qpb = New Quote_Progress_Bar()

        ' Computed before getDefaultSettings, which uses DPIX for the default dock width. For
        ' example, a width of 120 gives 1.25 and a dock width of CInt(175 * 1.25) = 219.
        DPIX = Me.CurrentAutoScaleDimensions.Width / 96.0F
        DPIY = Me.CurrentAutoScaleDimensions.Height / 96.0F

        Me.Text = String.Format("{0} - v{1}", "ElbeVia® Solutions", Application.ProductVersion)

        ' MakeTlTable must run before initTreelist, which binds tlDataset.Tables(0) and would
        ' otherwise find no dataset.
        MakeTlTable()
        initTreelist()
        StepAboutboxProgressBar()

        ' Settings load before any quote opens, because getDefaultQuote reads
        ' DefaultLocationForQuotes and the built-in quote reads DefaultApplicationState.
        getDefaultSettings()
        StepAboutboxProgressBar()

        setHiddenFeatures()

        ' Command() returns the raw argument text. Surrounding quotes are stripped so a quoted
        ' path with spaces becomes a plain path. If the text is not an existing file, for instance
        ' when there are several arguments, the default quote is loaded instead.
        Dim aCommand As String = Command()
        aCommand = aCommand.Trim(ControlChars.Quote)
        If aCommand = "" Then ' if there is no path to load in a command line parameter
            getDefaultQuote()
        Else ' there is a path specified by a command line parameter, so use it
            If IO.File.Exists(aCommand) Then
                OpenDocument(aCommand)
            Else
                getDefaultQuote()
            End If
        End If
        StepAboutboxProgressBar()

        ' The remembered phone and license replace those in the loaded document only when
        ' remembering is on and the name in the editor still equals the saved name. A quote opened
        ' for another agent keeps its own details.
        If RememberAgentCheckbox.Checked AndAlso
           aFullname.Text = ApplicationDefaultSettings.RememberAgentFullname Then
            cd.AgentInfo.PhoneNumber = ApplicationDefaultSettings.RememberAgentPhoneNumber
            cd.AgentInfo.LicenseNumber = ApplicationDefaultSettings.RememberAgentLicenseNumber
        End If

        setDisplayNames()
        OpenAgentPhonenumber()


        StepAboutboxProgressBar()
        ' The main theme is applied first, then the product theme of the first quote in the inputs
        ' control, which the quote load above has set.
        setMainTheme(Themes.Mainform)
        SetProductTheme(Quote_Inputs_Universal.getQ(0).Product)
        StepAboutboxProgressBar()

        checkTopLocation()
        ResumeLayout()
    End Sub


    ''' <summary>
    ''' Maps the product to an image index: Universal 0, Secure 1, Custom 2, Secure_WISE 3,
    ''' Custom_WISE 4. Any other value keeps 0 and shows the Universal image.
    ''' TabControlBackgroundImages must hold at least five images for the WISE products to have one.
    ''' </summary>
    Public Sub changeTabControlBackground(ByVal i As Enums.Product)
        SuspendLayout()
        Dim idx As Integer = 0
        Select Case i
            Case Enums.Product.Universal : idx = 0
            Case Enums.Product.Secure : idx = 1
            Case Enums.Product.Custom : idx = 2
            Case Enums.Product.Secure_WISE : idx = 3
            Case Enums.Product.Custom_WISE : idx = 4
        End Select
        TabControl.BackgroundImage = TabControlBackgroundImages.Images(idx)
        ResumeLayout()
    End Sub

    ''' <summary>
    ''' With showProgressBar the box is shown modeless and topmost, and DoEvents lets it paint
    ''' before startup work continues. Otherwise it opens modally without the status area. If
    ''' ShowDialog throws, a fresh Aboutbox replaces the held one and is shown once more; a second
    ''' failure propagates.
    ''' </summary>
    Private Sub ShowAboutBox(ByVal showProgressBar As Boolean)
        If aboutboxform Is Nothing OrElse aboutboxform.IsDisposed Then aboutboxform = New Aboutbox
        If showProgressBar Then
            aboutboxform.ShowStatus = True
            aboutboxform.TopMost = True
            aboutboxform.Show()
            Application.DoEvents()
        Else
            Try
                aboutboxform.ShowStatus = False
                aboutboxform.ShowDialog()
            Catch ex As Exception
                aboutboxform = New Aboutbox
                aboutboxform.ShowStatus = False
                aboutboxform.ShowDialog()
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Advances the progress bar one step and repaints it at once, since startup holds the UI
    ''' thread. The Static flag persists across calls, so only the first call toggles TopMost on and
    ''' off with DoEvents between, bringing the box to the front once and then letting other windows
    ''' cover it.
    ''' </summary>
    Private Sub StepAboutboxProgressBar()
        Static fIsBoxMoved As Boolean = True
        If IsNothing(aboutboxform) Then Exit Sub
        aboutboxform.pb.PerformStep()
        aboutboxform.pb.Refresh()
        If fIsBoxMoved Then
            fIsBoxMoved = False
            aboutboxform.TopMost = True
            Application.DoEvents()
            aboutboxform.TopMost = False
            Application.DoEvents()
        End If
    End Sub

    ''' <summary>
    ''' Column indexes follow the order MakeTlTable adds them: 0 Guid, 1 Description, 2 Modified.
    ''' </summary>
    Private Sub initTreelist()
        tlQuotes.DataSource = tlDataset.Tables(0)
        tlQuotes.PopulateColumns()
        ' VisibleIndex -1 hides the Guid column while keeping it in the bound data.
        tlQuotes.Columns(0).VisibleIndex = -1

        tlQuotes.Columns(1).OptionsColumn.AllowEdit = True
        tlQuotes.Columns(1).OptionsColumn.AllowFocus = True
        tlQuotes.Columns(2).OptionsColumn.AllowEdit = False
        tlQuotes.Columns(2).OptionsColumn.AllowFocus = False
        tlQuotes.Columns(2).Format.FormatType = DevExpress.Utils.FormatType.DateTime
        tlQuotes.Columns(2).Format.FormatString = "MM/dd/yy  HH:mm"
        ' BestFitColumns sizes every column first. The fixed Description width set after it
        ' overrides the fitted width for that column only.
        tlQuotes.BestFitColumns()
        tlQuotes.Columns(1).Width = 75
        tlQuotes.ExpandAll()

    End Sub

    ''' <summary>
    ''' Builds an empty table with Guid and Description as strings and Modified as DateTime. No
    ''' column is unique, so repeated values are allowed, and initTreelist relies on this column
    ''' order.
    ''' </summary>
    Private Sub MakeTlTable()
        Dim oCol As DataColumn
        Dim orders As New DataTable("tlTable")

        oCol = New DataColumn
        oCol.DataType = System.Type.GetType("System.String")
        oCol.ColumnName = "Guid"
        oCol.ReadOnly = False
        oCol.Unique = False
        orders.Columns.Add(oCol)

        oCol = New DataColumn
        oCol.DataType = System.Type.GetType("System.String")
        oCol.ColumnName = "Description"
        oCol.ReadOnly = False
        oCol.Unique = False
        orders.Columns.Add(oCol)

        oCol = New DataColumn
        oCol.DataType = System.Type.GetType("System.DateTime")
        oCol.ColumnName = "Modified"
        oCol.ReadOnly = False
        oCol.Unique = False
        orders.Columns.Add(oCol)

        tlDataset = New DataSet("tlDataset")
        tlDataset.Tables.Add(orders)

    End Sub

    ''' <summary>
    ''' Each flag comes from an appSettings key parsed with CBool, so values like "True" or "1" turn
    ''' it on. A missing key or a value that fails to convert leaves it False, because each read has
    ''' its own empty Catch.
    ''' </summary>
    Private Sub setHiddenFeatures()
        Dim InputsAndOutputs As Boolean = False
        Dim DumpCoreRates As Boolean = False
        Dim WarningsForHHCValues As Boolean = False
        Dim Themes As Boolean = False


        Try
            If Not System.Configuration.ConfigurationManager.AppSettings("DebugInputsOutputs") Is Nothing Then
                InputsAndOutputs = CBool(System.Configuration.ConfigurationManager.AppSettings("DebugInputsOutputs"))
            End If
        Catch ex As Exception : End Try

        Try
            If Not System.Configuration.ConfigurationManager.AppSettings("DebugDumpCoreRates") Is Nothing Then
                DumpCoreRates = CBool(System.Configuration.ConfigurationManager.AppSettings("DebugDumpCoreRates"))
            End If
        Catch ex As Exception : End Try

        Try
            If Not System.Configuration.ConfigurationManager.AppSettings("DebugThemes") Is Nothing Then
                Themes = CBool(System.Configuration.ConfigurationManager.AppSettings("DebugThemes"))
            End If
        Catch ex As Exception : End Try

        ' The Debug menu shows when any flag is set. For example, only DebugThemes set shows the
        ' Debug menu and both theme subitems, and hides the input/output and core-rate buttons.
        If InputsAndOutputs Or DumpCoreRates Or Themes Then
            miDebug.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
        Else
            miDebug.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        End If

        If InputsAndOutputs Then
            DebugInputOutputButton.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
        Else
            DebugInputOutputButton.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        End If

        If DumpCoreRates Then
            DumpCoreRatesButton.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
        Else
            DumpCoreRatesButton.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        End If

        If Themes Then
            ThemesBarSubItem.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
            ThemesBarMainSubItem.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
        Else
            ThemesBarSubItem.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
            ThemesBarMainSubItem.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        End If

    End Sub

    ''' <summary>
    ''' Builds a two-person quote from fixed values when no default quote file exists. Only State
    ''' comes from the settings, so getDefaultSettings must have run first.
    ''' </summary>
    Private Sub getDefaultQuoteManually()
        Dim intQuote As New Quote
        intQuote.Id = Guid.NewGuid
        intQuote.ClientInputs.Age = 60
        intQuote.ClientInputs.AlfOption = Enums.AlfOption.Percent100
        intQuote.ClientInputs.BenefitPeriod = Enums.BenefitPeriod.Years3
        intQuote.ClientInputs.Birthdate = Nothing
        intQuote.ClientInputs.BirthdayLast30Days = Enums.BirthdayLast30Days.None
        intQuote.ClientInputs.Cash = Enums.Cash.Percent40
        intQuote.ClientInputs.Elim = Enums.Elim.Days90
        intQuote.ClientInputs.AssociationDiscount = Enums.AssociationDiscount.None
        intQuote.ClientInputs.HhcOption = Enums.HhcOption.Percent100
        intQuote.ClientInputs.Inflation = Enums.Inflation.BLTPercent300
        intQuote.ClientInputs.Partners = Enums.Partners.BothInsured
        intQuote.ClientInputs.Mlb = 100000
        intQuote.ClientInputs.Mmb = 3000
        intQuote.ClientInputs.Mode = Enums.Mode.Annual
        intQuote.ClientInputs.Nfo = Enums.Nfo.None
        intQuote.ClientInputs.Partnership = Enums.Partnership.None
        intQuote.ClientInputs.Product = Enums.Product.Custom
        intQuote.ClientInputs.Hhc = Enums.Hhc.Basic
        intQuote.ClientInputs.Sex = Enums.Sex.Male
        intQuote.ClientInputs.Rateclass = Enums.Rateclass.Select
        intQuote.ClientInputs.Rop = Enums.Rop.None
        intQuote.ClientInputs.Security = Enums.Security.None
        intQuote.ClientInputs.SharedCare = Enums.SharedCare.None
        intQuote.ClientInputs.Survivorship = Enums.Survivorship.None
        intQuote.ClientInputs.JointWop = Enums.JointWop.None
        intQuote.ClientInputs.State = ApplicationDefaultSettings.DefaultApplicationState
        intQuote.ClientInputs.HhcElimWaiver = Enums.HhcElimWaiver.None
        intQuote.ClientInputs.QuoteType = Enums.QuoteType.Two
        ' New York raises Mmb to at least 3100 and Mlb to at least 77500. With the values above,
        ' Mmb goes from 3000 to 3100 and Mlb stays at 100000.
        Select Case intQuote.ClientInputs.State
            Case Enums.State.New_York
                If intQuote.ClientInputs.Mmb < 3100 Then
                    intQuote.ClientInputs.Mmb = 3100
                End If
                If intQuote.ClientInputs.Mlb < 77500 Then
                    intQuote.ClientInputs.Mlb = 77500
                End If
        End Select
        ' Partnership becomes Yes only when the rate engine lists the state for partnership and
        ' VerifyPartnership for this age and inflation settings returns Err.None. Otherwise it
        ' stays None.
        If Quote_Inputs_Universal.getRE.isPartnershipState(intQuote.ClientInputs.State) AndAlso
          Quote_Inputs_Universal.getRE.VerifyPartnership(intQuote.ClientInputs.State, intQuote.ClientInputs.Age,
                        Enums.Partnership.Yes, intQuote.ClientInputs.InflationTerm, intQuote.ClientInputs.InflationOption) = MoORateEngine.Err.None Then
            intQuote.ClientInputs.Partnership = Enums.Partnership.Yes
        End If
        ' The spouse starts as a full copy of the client and then differs only in sex.
        intQuote.SpouseInputs.Copy(intQuote.ClientInputs)
        intQuote.SpouseInputs.Sex = Enums.Sex.Female
        ' tabpageinit is raised only for the duration of this programmatic tab switch.
        tabpageinit += 1
        TabControl.SelectedTabPage = TabPageQuote
        tabpageinit -= 1
        ' The quote is loaded into the inputs control before it is added to the document. Dirty is
        ' then cleared so the built-in quote does not count as unsaved, and fillTreelist refreshes
        ' the quote list.
        Quote_Inputs_Universal.setQuote(intQuote)
        cd.Quotes.Add(intQuote)
        cd.Dirty = False
        fillTreelist()
        intQuote = Nothing
    End Sub

    ''' <summary>
    ''' Resolves each path to a full path, trims it and lowercases it before comparing, so "C:\Data"
    ''' and "c:\data" match. An empty argument never matches. If resolving throws, control falls
    ''' through to True, so thisIsABadFolderForQuotes counts the folder as a match.
    ''' </summary>
    Private Function pathsAreEqual(ByVal a As String, ByVal b As String) As Boolean
        If a = "" Or b = "" Then Return False
        Try
            a = LCase(Trim(System.IO.Path.GetFullPath(a)))
            b = LCase(Trim(System.IO.Path.GetFullPath(b)))
            Return a = b
        Catch ex As Exception

        End Try
        Return True
    End Function

    ''' <summary>
    ''' Returns True when loc cannot store quotes. A blank value returns False because
    ''' getDefaultSettings then substitutes a folder under Personal.
    ''' </summary>
    Private Function thisIsABadFolderForQuotes(ByVal loc As String) As Boolean
        loc = Trim(loc)

        If loc = "" Then : Return False ' blank is fine
        End If

        ' One trailing separator of each kind is removed before the tests. A drive such as "C:\"
        ' becomes "c:", gets its separator back below, reaches the root test as "c:\" and is
        ' rejected.
        If loc.EndsWith(Path.DirectorySeparatorChar) Then ' trim off trailing slashes
            loc = loc.Remove(Len(loc) - 1, 1)
        End If
        If loc.EndsWith(Path.AltDirectorySeparatorChar) Then ' trim off trailing slashes
            loc = loc.Remove(Len(loc) - 1, 1)
        End If

        If loc.EndsWith(Path.VolumeSeparatorChar) Then ' add missing trailing slash to root directory
            loc = loc & Path.DirectorySeparatorChar
        End If

        ' Paths ending or starting with a dot, such as ".\quotes" or "quotes\..", are rejected
        ' before any existence check.
        If loc.EndsWith(".") Then : Return True
        End If
        If loc.StartsWith(".") Then : Return True

        End If

        ' The folder must already exist. getDefaultSettings resets a rejected location to blank,
        ' so the only folder it goes on to create is the fallback under Personal.
        If Not Directory.Exists(loc) Then : Return True ' directory does not exist
        End If

        If Path.GetPathRoot(loc) = loc Then
            Return True ' root folder cannot be used for quote location
        End If
        If Not Path.IsPathRooted(loc) Then
            Return True ' given path is not absolute
        End If

        '' these are specific folders that can never be used for saving quotes
        If pathsAreEqual(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData), loc) Then Return True
        ' Each special folder, the system drive root, windir and SystemRoot are compared through
        ' pathsAreEqual, so differences in case or relative form still match.
        If pathsAreEqual(Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData), loc) Then Return True
        If pathsAreEqual(Environment.GetFolderPath(Environment.SpecialFolder.CommonProgramFiles), loc) Then Return True
        If pathsAreEqual(Environment.GetFolderPath(Environment.SpecialFolder.Cookies), loc) Then Return True
        If pathsAreEqual(Environment.GetFolderPath(Environment.SpecialFolder.Desktop), loc) Then Return True
        If pathsAreEqual(Environment.GetFolderPath(Environment.SpecialFolder.DesktopDirectory), loc) Then Return True
        If pathsAreEqual(Environment.GetFolderPath(Environment.SpecialFolder.Favorites), loc) Then Return True
        If pathsAreEqual(Environment.GetFolderPath(Environment.SpecialFolder.History), loc) Then Return True
        If pathsAreEqual(Environment.GetFolderPath(Environment.SpecialFolder.InternetCache), loc) Then Return True
        If pathsAreEqual(Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData), loc) Then Return True
        If pathsAreEqual(Environment.GetFolderPath(Environment.SpecialFolder.MyComputer), loc) Then Return True
        If pathsAreEqual(Environment.GetFolderPath(Environment.SpecialFolder.MyMusic), loc) Then Return True
        If pathsAreEqual(Environment.GetFolderPath(Environment.SpecialFolder.MyPictures), loc) Then Return True
        If pathsAreEqual(Environment.GetFolderPath(Environment.SpecialFolder.Personal), loc) Then Return True
        If pathsAreEqual(Environment.GetFolderPath(Environment.SpecialFolder.ProgramFiles), loc) Then Return True
        If pathsAreEqual(Environment.GetFolderPath(Environment.SpecialFolder.Recent), loc) Then Return True
        If pathsAreEqual(Environment.GetFolderPath(Environment.SpecialFolder.SendTo), loc) Then Return True
        If pathsAreEqual(Environment.GetFolderPath(Environment.SpecialFolder.StartMenu), loc) Then Return True
        If pathsAreEqual(Environment.GetFolderPath(Environment.SpecialFolder.Startup), loc) Then Return True
        If pathsAreEqual(Environment.GetFolderPath(Environment.SpecialFolder.System), loc) Then Return True
        If pathsAreEqual(Environment.GetFolderPath(Environment.SpecialFolder.Templates), loc) Then Return True
        ' Mono has no system folder (an empty path, which GetPathRoot refuses).
        If Environment.GetFolderPath(Environment.SpecialFolder.System) <> "" AndAlso pathsAreEqual(System.IO.Path.GetPathRoot(Environment.GetFolderPath(Environment.SpecialFolder.System)), loc) Then Return True
        If pathsAreEqual(Environ("windir"), loc) Then Return True
        If pathsAreEqual(Environ("SystemRoot"), loc) Then Return True

        ' A path that passes every test above is accepted.
        Return False
    End Function

    ''' <summary>
    ''' A generic build always reports WISE as off, whatever the settings hold.
    ''' </summary>
    Function getEnableProductWISE() As Boolean
        If Quote_Strings.isForGeneric Then Return False
        Return ApplicationDefaultSettings.EnableProductWISE
    End Function

    ''' <summary>
    ''' A generic build stores False regardless of onoff.
    ''' </summary>
    Sub setEnableProductWISE(ByVal onoff As Boolean)
        If Quote_Strings.isForGeneric Then
            ApplicationDefaultSettings.EnableProductWISE = False
        Else
            ApplicationDefaultSettings.EnableProductWISE = onoff
        End If
    End Sub

    ''' <summary>
    ''' Sets the quote folder in this order: a nonblank appSettings value overrides the saved one, a
    ''' rejected folder is reported and blanked, and a blank becomes the fallback under Personal.
    ''' The settings are then saved, the folder is created, and the agent editors are filled.
    ''' </summary>
    Private Sub getDefaultSettings()
        Dim DefaultLocForQuotes As String = ""

        If Not System.Configuration.ConfigurationManager.AppSettings("DefaultLocationForQuotes") Is Nothing Then
            DefaultLocForQuotes = System.Configuration.ConfigurationManager.AppSettings("DefaultLocationForQuotes")
        Else
            DefaultLocForQuotes = ""
        End If

        UserAppDataPath = getUserAppDataPathWithoutVersion()
        UserAppDataFilename = IO.Path.Combine(UserAppDataPath, "ElbeVia Solutions.xml")
        Dim ser As XmlSerializer
        ser = New XmlSerializer(GetType(QuoteSoftwareSettings))

        ' A missing file and an unreadable file both produce the same defaults: Alabama, remember
        ' agent on, WISE off, zero window bounds, and a visible dock 175 pixels wide scaled by
        ' DPIX.
        Try
            If System.IO.File.Exists(UserAppDataFilename) Then
                ' file exists, so read it in - if possible
                Try
                    Dim SerializationReader As TextReader = New StreamReader(UserAppDataFilename)
                    Try
                        ApplicationDefaultSettings = DirectCast(ser.Deserialize(SerializationReader), QuoteSoftwareSettings)
                    Finally
                        SerializationReader.Close()
                    End Try
                    SerializationReader = Nothing ' explicitly close - just be safe
                Catch ex As Exception
                    ' deserialization failed, so generate defaults
                    ApplicationDefaultSettings = Nothing
                    ApplicationDefaultSettings = New QuoteSoftwareSettings
                    ApplicationDefaultSettings.DefaultLocationForQuotes = ""
                    ApplicationDefaultSettings.DefaultApplicationState = Enums.State.Alabama
                    ApplicationDefaultSettings.RememberAgentChecked = True
                    ApplicationDefaultSettings.LastWindowTop = 0
                    ApplicationDefaultSettings.LastWindowLeft = 0
                    ApplicationDefaultSettings.LastWindowState = Windows.Forms.FormWindowState.Normal
                    ApplicationDefaultSettings.EnableProductWISE = False
                    ApplicationDefaultSettings.LastWindowWidth = 0
                    ApplicationDefaultSettings.LastWindowHeight = 0
                    ApplicationDefaultSettings.LastDockVisibility = DevExpress.XtraBars.Docking.DockVisibility.Visible
                    ApplicationDefaultSettings.LastDockWidth = CInt(175.0F * DPIX)
                End Try
            Else
                ' no settings file, so generate defaults
                ApplicationDefaultSettings = Nothing
                ApplicationDefaultSettings = New QuoteSoftwareSettings
                ApplicationDefaultSettings.DefaultLocationForQuotes = ""
                ApplicationDefaultSettings.DefaultApplicationState = Enums.State.Alabama
                ApplicationDefaultSettings.RememberAgentChecked = True
                ApplicationDefaultSettings.LastWindowTop = 0
                ApplicationDefaultSettings.LastWindowLeft = 0
                ApplicationDefaultSettings.LastWindowState = Windows.Forms.FormWindowState.Normal
                ApplicationDefaultSettings.EnableProductWISE = False
                ApplicationDefaultSettings.LastWindowWidth = 0
                ApplicationDefaultSettings.LastWindowHeight = 0
                ApplicationDefaultSettings.LastDockVisibility = DevExpress.XtraBars.Docking.DockVisibility.Visible
                ApplicationDefaultSettings.LastDockWidth = CInt(175.0F * DPIX)
            End If
        Catch ex As Exception

        End Try

        ' The appSettings value wins over the saved one only when it is not blank.
        If DefaultLocForQuotes <> "" Then ApplicationDefaultSettings.DefaultLocationForQuotes = DefaultLocForQuotes

        If thisIsABadFolderForQuotes(ApplicationDefaultSettings.DefaultLocationForQuotes) Then
            MsgBox("The folder specified in the configuration file to store saved quotes is not valid." & vbCrLf & vbCrLf &
            "The folder """ & ApplicationDefaultSettings.DefaultLocationForQuotes &
            """ is most likely an invalid path or at the root of one of Windows' special folders." & vbCrLf & vbCrLf & "For now, quotes will be saved locally in the ""\My Documents\ElbeVia Solutions"" folder." & vbCrLf & vbCrLf & "Please check the configuration file, make sure the path exists and that you have permission to save there.", MsgBoxStyle.Critical Or MsgBoxStyle.OkOnly, "ElbeVia® Solutions")
            ApplicationDefaultSettings.DefaultLocationForQuotes = ""
        End If
        If ApplicationDefaultSettings.DefaultLocationForQuotes = "" Then
            ApplicationDefaultSettings.DefaultLocationForQuotes = IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.Personal), "ElbeVia Solutions")
        End If
        ' Saved before the folder is created, so the resolved location is written even if creating
        ' the folder fails.
        SaveApplicationDefaultSettings()

        Try
            If Not IO.Directory.Exists(ApplicationDefaultSettings.DefaultLocationForQuotes) Then IO.Directory.CreateDirectory(ApplicationDefaultSettings.DefaultLocationForQuotes)
        Catch ex As Exception

        End Try


        ' Remembered details fill the editors and tick the checkbox. myInitializeComponent later
        ' copies them into cd when the name still matches.
        If ApplicationDefaultSettings.RememberAgentChecked Then
            aFullname.Text = ApplicationDefaultSettings.RememberAgentFullname
            AgentPhonenumberTextbox.Text = ApplicationDefaultSettings.RememberAgentPhoneNumber
            AgentLicenseNumberTextbox.Text = ApplicationDefaultSettings.RememberAgentLicenseNumber
            RememberAgentCheckbox.Checked = True
            OpenAgentPhonenumber()
        End If
        ' WISE is forced off after the save above, so this call does not write the forced value to
        ' the file.
        If Quote_Strings.isForGeneric Then
            ApplicationDefaultSettings.EnableProductWISE = False
        End If
    End Sub

    ''' <summary>
    ''' Overwrites the settings file with the current ApplicationDefaultSettings. Any serialization
    ''' or I/O exception is ignored.
    ''' </summary>
    Private Sub SaveApplicationDefaultSettings()
        Dim SerializationWriter As TextWriter
        Dim ser As XmlSerializer
        ser = New XmlSerializer(GetType(QuoteSoftwareSettings))
        Try
            SerializationWriter = New StreamWriter(UserAppDataFilename)
            ser.Serialize(SerializationWriter, ApplicationDefaultSettings)
            SerializationWriter.Close()
        Catch ex As Exception
        Finally
            SerializationWriter = Nothing
        End Try
        ser = Nothing
    End Sub

    ''' <summary>
    ''' A file named Default.MCSQUOTE in the quote folder takes precedence over the built-in quote.
    ''' </summary>
    Private Sub getDefaultQuote()
        ' select folder for load file
        ' if it exists, load else get default quote manually

        If File.Exists(IO.Path.Combine(ApplicationDefaultSettings.DefaultLocationForQuotes, "Default.MCSQUOTE")) Then
            OpenDocument(IO.Path.Combine(ApplicationDefaultSettings.DefaultLocationForQuotes, "Default.MCSQUOTE"))
        Else
            getDefaultQuoteManually()
        End If
    End Sub

#Region "init form time consuming functions"

    Private Sub miExit_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles miExit.ItemClick
        ' Close runs the form's normal closing sequence.
        Close()
    End Sub

    ''' <summary>
    ''' Sets the skin on the bar manager's controller, then passes the same skin name to
    ''' SetLookAndFeel for each direct child control of the form.
    ''' </summary>
    Private Sub setMainTheme(ByVal thetheme As Themes)
        Dim themename As String = getThemeName(thetheme)
        Bm.GetController().LookAndFeel.SetSkinStyle(themename)

        For Each ctrl As Control In Controls
            SetLookAndFeel(ctrl, themename)
        Next
    End Sub

#End Region


End Class
