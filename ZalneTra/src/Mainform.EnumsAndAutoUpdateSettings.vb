' Drives the main form's software-update flow. The update button's caption shows the current
' stage, and a click leads to a prompt that passes the next status to AutoUpdateNextStep. A timer
' cancels a download that runs too long. An AutoUpdateOperation record is written as XML into the
' user's AutoUpdate folder, and AutoUpdateIsReady reads it at a later start to decide whether an
' update is waiting. The AutoUpdateSettings instance in aus holds the WebClient, the file paths
' and the status that these handlers share.
Imports System.Data.SqlClient
Imports ZalneTra.TableColumns
Imports GarlaLia
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Views.Base
Partial Public Class Mainform
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Values are numbered in declaration order from 0, so Mainform is 0 and inserting a name
    ''' shifts the value of every later name.
    ''' </summary>
    Private Enum Themes
        Mainform
        Secure
        Custom
        Universal
        Black
        Blue
        Blueprint
        Caramel
        Coffee
        DarkSide
        Darkroom
        DevExpressDarkStyle
        DevExpressStyle
        Foggy
        GlassOceans
        HighContrast
        iMaginary
        Lilian
        LiquidSky
        LondonLiquidSky
        McSkin
        Metropolis
        MetropolisDark
        MoneyTwins
        Office2007Black
        Office2007Blue
        Office2007Green
        Office2007Pink
        Office2007Silver
        Office2010Black
        Office2010Blue
        Office2010Silver
        Office2013
        Office2013DarkGray
        Office2013LightGray
        Pumpkin
        Seven
        SevenClassic
        Sharp
        SharpPlus
        Springtime
        Stardust
        Summer2008
        TheAsphaltWorld
        Valentine
        VS2010
        Whiteprint
        Xmas2008Blue
    End Enum


    Private Delegate Sub CheckForUpdatesEventHandler()
    Private Delegate Sub SoftwareUpdatesButtonEventHandlerEventHandler()

    ''' <summary>
    ''' Chooses its prompt by matching the button's caption exactly. A caption that matches none of
    ''' the cases makes the click do nothing.
    ''' </summary>
    Private Sub DoSoftwareUpdatesButtonEH() Handles Me.SoftwareUpdatesButtonEventHandler
        Select Case (SoftwareUpdatesButton).Caption
            Case "Update Available!"
                ' When the configuration switches updating off, the user is only told and the flow
                ' goes straight to zDone, with no download offered.
                If aus.AutoUpdateDisabled = True Then
                    MsgBox("There is a new version of the software available." & vbCrLf & vbCrLf &
                    "You are using a special, shared version of the software that cannot be automatically updated." & vbCrLf & vbCrLf &
                    "Please contact your network administrator for an updated version of the software.", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "ElbeVia® Solutions")
                    AutoUpdateNextStep(AutoUpdateStatusEnum.zDone)
                Else
                    If MsgBox("Would you like to download the update now?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "ElbeVia® Solutions") = MsgBoxResult.Yes Then
                        AutoUpdateNextStep(AutoUpdateStatusEnum.jStartDownload)
                    End If
                End If
            Case "Check for Updates"
                If MsgBox("Normally the software checks for updates when the software starts." & vbCrLf & vbCrLf &
                    "For some reason the software was not able to check for updates." & vbCrLf & vbCrLf &
                    "Please be sure you are connected to the Internet and have accepted any firewall warnings." & vbCrLf & vbCrLf &
                    "Would you like to check for updates again?",
                    MsgBoxStyle.Question + MsgBoxStyle.YesNo, "ElbeVia® Solutions") = MsgBoxResult.Yes Then
                    ' The bar is hidden before the version check is requested again.
                    SoftwareUpdatesBar.Visible = False
                    AutoUpdateNextStep(AutoUpdateStatusEnum.aCheckUpdateVersionNumber)
                End If
            Case "Downloading..."
                If MsgBox("The software is currently downloading updates." & vbCrLf & vbCrLf &
                         "The current status of the download is shown in the status bar at the bottom of the screen." & vbCrLf & vbCrLf &
                         "Would you like to cancel the download?",
                    MsgBoxStyle.Question + MsgBoxStyle.YesNo, "ElbeVia® Solutions") = MsgBoxResult.Yes Then
                    ' The running download is cancelled before any status step is issued. The
                    ' error step is passed first and the fresh version check second.
                    aus.WebClient.CancelAsync()
                    AutoUpdateNextStep(AutoUpdateStatusEnum.dErrorGettingVersionNumber)
                    AutoUpdateNextStep(AutoUpdateStatusEnum.aCheckUpdateVersionNumber)
                End If
            Case "Ready To Install Update"
                ' The If has an empty body, so the message box result has no effect.
                If MsgBox("The next time the software is opened you will be asked if you are ready to install the updates.", MsgBoxStyle.Information, "ElbeVia® Solutions") = MsgBoxResult.Ok Then
                End If
            Case "Software is Current"
                If MsgBox("The software successfully checked and this version is the current version.", MsgBoxStyle.Information, "ElbeVia® Solutions") = MsgBoxResult.Ok Then
                End If
        End Select
    End Sub

    ''' <summary>
    ''' The click only raises the event, and DoSoftwareUpdatesButtonEH handles it, so the
    ''' caption-based choice lives in one place.
    ''' </summary>
    Private Sub SoftwareUpdatesButton_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles SoftwareUpdatesButton.ItemClick
        RaiseEvent SoftwareUpdatesButtonEventHandler()
    End Sub

    ''' <summary>
    ''' Works as a download timeout. Disabling itself on the first tick makes it fire once, then the
    ''' download is cancelled and reported as a download error.
    ''' </summary>
    Private Sub DownloadFileTimer_Tick(sender As Object, e As EventArgs) Handles DownloadTimer.Tick
        DownloadTimer.Enabled = False
        aus.WebClient.CancelAsync()
        AutoUpdateNextStep(AutoUpdateStatusEnum.lDownloadError)
    End Sub

    ''' <summary>
    ''' The letter prefixes sort in the same order as the declarations. Initialize is 0 and zDone is
    ''' 12, and jStartDownload and jDownloadingNewVersion share a letter but keep separate values.
    ''' </summary>
    Public Enum AutoUpdateStatusEnum
        Initialize
        aCheckUpdateVersionNumber
        cCheckForUpdates
        dErrorGettingVersionNumber
        eCompareVersions
        fSoftwareIsCurrent
        iUpdatesAreAvailable
        jStartDownload
        jDownloadingNewVersion
        lDownloadCanceled
        lDownloadError
        mReadyToInstall
        zDone
    End Enum

    ''' <summary>
    ''' checkTopLocation picks one of these to decide how the window's first bounds are set.
    ''' </summary>
    Private Enum WindowRestoreType
        Lowres
        Highres
        SameAsLasttime
    End Enum


    ''' <summary>
    ''' Writes aus.AutoUpdateOperation as XML to the same folder and file name that
    ''' AutoUpdateIsReady reads. Any exception is swallowed, so a failed save leaves no sign apart
    ''' from a missing or stale file.
    ''' </summary>
    Private Sub SaveAutoUpdateOperation()
        Dim oTextWriter As System.IO.TextWriter
        Dim oSerializer As New System.Xml.Serialization.XmlSerializer(GetType(AutoUpdateOperation))
        Try
            ' A StreamWriter opened on a path replaces any earlier file there, so only the latest
            ' operation is kept.
            oTextWriter = New System.IO.StreamWriter(aus.AutoUpdateOperationFilenameAndPath)
            oSerializer.Serialize(oTextWriter, aus.AutoUpdateOperation)
            oTextWriter.Close()
        Catch ex As Exception

        Finally
            oTextWriter = Nothing
        End Try
        oSerializer = Nothing
    End Sub


    ''' <summary>
    ''' Launchexe2 takes no arguments, so the file name reaches the new thread through the
    ''' myfilename field, which is set before the thread starts.
    ''' </summary>
    Private Sub launchexe(filename As String)
        myfilename = filename
        Dim mythread As New System.Threading.Thread(AddressOf Launchexe2)
        mythread.Start()
    End Sub
    Friend Sub Launchexe2()
        Dim proc As System.Diagnostics.ProcessStartInfo
        Try
            proc = New System.Diagnostics.ProcessStartInfo
            proc.FileName = myfilename
            ' With shell execute on, Windows opens the file through its file association rather
            ' than needing it to be a program.
            proc.UseShellExecute = True
            System.Diagnostics.Process.Start(proc)
        Catch ex As Exception
            ' A start failure is reported from the worker thread in a message box that includes
            ' the exception text.
            MsgBox("The software update could not be started." & vbCrLf & vbCrLf & ex.Message, MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "ElbeVia® Solutions")
        Finally
            proc = Nothing
        End Try
    End Sub

    ''' <summary>
    ''' DoNothing is 0, so a new AutoUpdateOperation, whose Operation field starts at its default,
    ''' means "do nothing" until it is set.
    ''' </summary>
    Public Enum AutoUpdateOperationEnum
        DoNothing
        RenameAndLaunch
        RunInstaller
    End Enum

    ''' <summary>
    ''' XmlSerializer writes these public fields, and AutoUpdateIsReady checks them after reading
    ''' them back.
    ''' </summary>
    Public Class AutoUpdateOperation
        Public Operation As AutoUpdateOperationEnum
        Public NewVersion As String
        Public OldVersion As String
        Public OldFilenameAndPath As String
        Public OldFilenameAndPathNewName As String
        Public NewFilenameAndPath As String
        Public InstallerFilenameAndPath As String


    End Class

    ''' <summary>
    ''' Rebuilds the path that AutoUpdateOperationFilenameAndPath uses and reads the record there. A
    ''' missing or unreadable file gives False. So does DoNothing, or any other operation whose
    ''' required paths are blank or whose NewVersion is not newer than the running version.
    ''' </summary>
    Public Function AutoUpdateIsReady() As Boolean
        Dim ApplicationDataFolder As String = IO.Path.Combine(getUserAppDataPathWithoutVersion, "AutoUpdate")
        Dim filename As String = IO.Path.Combine(ApplicationDataFolder, "AutoUpdateOperation.xml")

        Dim oSerializer As New System.Xml.Serialization.XmlSerializer(GetType(AutoUpdateOperation))
        Dim WhatToDoAccordingToXML As AutoUpdateOperation = Nothing
        Try
            If System.IO.File.Exists(filename) = True Then
                Try
                    Using oTextReader As System.IO.TextReader = New System.IO.StreamReader(filename)
                        WhatToDoAccordingToXML = CType(oSerializer.Deserialize(oTextReader), AutoUpdateOperation)
                    End Using
                Catch ex As Exception

                End Try

            End If
        Catch ex As Exception

        End Try
        ' A record that failed to deserialize stays Nothing and falls through to False.
        If WhatToDoAccordingToXML Is Nothing = False Then
            Select Case WhatToDoAccordingToXML.Operation
                Case AutoUpdateOperationEnum.DoNothing
                    Return False
                Case AutoUpdateOperationEnum.RenameAndLaunch
                    Try
                        If WhatToDoAccordingToXML.NewFilenameAndPath Is Nothing = False AndAlso WhatToDoAccordingToXML.NewFilenameAndPath <> "" Then
                            If WhatToDoAccordingToXML.OldFilenameAndPath Is Nothing = False AndAlso WhatToDoAccordingToXML.OldFilenameAndPath <> "" Then
                                If WhatToDoAccordingToXML.OldFilenameAndPathNewName Is Nothing = False AndAlso WhatToDoAccordingToXML.OldFilenameAndPathNewName <> "" Then
                                    If New Version(WhatToDoAccordingToXML.NewVersion) > New Version(Application.ProductVersion) Then
                                        Return True
                                    End If
                                End If
                            End If

                        End If
                    Catch ex As Exception

                    End Try
                Case AutoUpdateOperationEnum.RunInstaller
                    Try
                        If WhatToDoAccordingToXML.InstallerFilenameAndPath Is Nothing = False AndAlso WhatToDoAccordingToXML.InstallerFilenameAndPath <> "" Then
                            If New Version(WhatToDoAccordingToXML.NewVersion) > New Version(Application.ProductVersion) Then

                                Return True
                            End If

                        End If
                    Catch ex As Exception

                    End Try
            End Select
        End If
        Return False
    End Function

    ''' <summary>
    ''' Dispose releases the WebClient, and a second call does nothing because the field is set to
    ''' Nothing.
    ''' </summary>
    Public Class AutoUpdateSettings
        Implements IDisposable
        Public Sub Dispose() Implements IDisposable.Dispose
            If WebClient Is Nothing = False Then
                WebClient.Dispose()
                WebClient = Nothing
            End If
        End Sub

        Private mAutoUpdateWebVersion As Version
        Public Status As AutoUpdateStatusEnum
        Public WebClient As New System.Net.WebClient

        ''' <summary>
        ''' Setting the version also rebuilds the download URI. For example, version 3.2.1 adds
        ''' "v3.2.1/", then the MarketingOrganization value, then the software file name to
        ''' AutoUpdateWebURL.
        ''' </summary>
        Public Property AutoUpdateWebVersion As Version
            Get
                Return mAutoUpdateWebVersion
            End Get
            Set(ByVal value As Version)
                mAutoUpdateWebVersion = value
                AutoUpdateWebSoftwareFilenameUri = New Uri(IO.Path.Combine(AutoUpdateWebURL, "v" & mAutoUpdateWebVersion.ToString() & "/" & MarketingOrganization & "/" & AutoUpdateWebSoftwareFilename))
            End Set
        End Property

        ''' <summary>
        ''' Field initializers run in declaration order, and the fields below build on earlier ones.
        ''' Moving a field above one it depends on would make it use Nothing.
        ''' </summary>
        Public AutoUpdateSavedLocation As String = System.IO.Path.Combine(getUserAppDataPathWithoutVersion(), "AutoUpdate")
        Public AutoUpdateWebCurrentVersionFilename As String = Configuration.ConfigurationManager.AppSettings("AutoUpdateWebCurrentVersionFilename")
        Public AutoUpdateWebSoftwareFilename As String = Configuration.ConfigurationManager.AppSettings("AutoUpdateWebSoftwareFilename")
        Public MarketingOrganization As String = Configuration.ConfigurationManager.AppSettings("MarketingOrganization")
        Public AutoUpdateWebURL As String = Configuration.ConfigurationManager.AppSettings("AutoUpdateWebURL")
        Public AutoUpdateWebSoftwareFilenameUri As Uri
        Public AutoUpdateWebCurrentVersionFilenameUri As Uri = New Uri(IO.Path.Combine(AutoUpdateWebURL, AutoUpdateWebCurrentVersionFilename))
        ''' <summary>
        ''' For example, a software file name of "Setup.exe" gives "Setup.exe.txt" in the saved
        ''' folder.
        ''' </summary>
        Public AutoUpdateSavedVersionTextFilename As String = AutoUpdateWebSoftwareFilename & ".txt"
        Public AutoUpdateSavedVersionTextFullFilename As String = IO.Path.Combine(AutoUpdateSavedLocation, AutoUpdateSavedVersionTextFilename)
        Public AutoUpdateSavedSoftwareFullFilename As String = IO.Path.Combine(AutoUpdateSavedLocation, AutoUpdateWebSoftwareFilename)
        Public AutoUpdateDownloadLastError As String = ""
        Public AutoUpdateOperation As New AutoUpdateOperation()
        Public AutoUpdateOperationFilenameAndPath As String = System.IO.Path.Combine(AutoUpdateSavedLocation, "AutoUpdateOperation.xml")
        Public AutoUpdateExeFullFilename As String = IO.Path.Combine(AutoUpdateSavedLocation, "ElbeVia Solutions Software Update.exe")

        ''' <summary>
        ''' Reads the setting on each access. "True" gives True, a missing value converts to False,
        ''' and text that cannot convert throws inside the Try and gives False.
        ''' </summary>
        Public ReadOnly Property AutoUpdateDisabled As Boolean
            Get
                Try
                    If CBool(Configuration.ConfigurationManager.AppSettings("AutoUpdateDisabled")) = True Then
                        Return True
                    End If

                Catch ex As Exception

                End Try
                Return False
            End Get
        End Property

        ''' <summary>
        ''' The WebClient uses the system default proxy, and the current user's credentials serve
        ''' both the server and the proxy. If the AutoUpdate folder cannot be created, Status is set
        ''' to zDone.
        ''' </summary>
        Public Sub New()
            Status = AutoUpdateStatusEnum.Initialize
            WebClient.Proxy = System.Net.WebRequest.DefaultWebProxy
            WebClient.Credentials = System.Net.CredentialCache.DefaultCredentials
            WebClient.Proxy.Credentials = System.Net.CredentialCache.DefaultCredentials
            Try
                If System.IO.Directory.Exists(AutoUpdateSavedLocation) = False Then
                    System.IO.Directory.CreateDirectory(AutoUpdateSavedLocation)
                End If

            Catch ex As Exception
                Status = AutoUpdateStatusEnum.zDone
            End Try
        End Sub

    End Class

    ''' <summary>
    ''' Cancels any download and passes only the error step. Unlike the Downloading case in
    ''' DoSoftwareUpdatesButtonEH, it does not request a new version check itself, so the user
    ''' starts that from the update button.
    ''' </summary>
    Private Sub BarButtonItem3_ItemClick_1(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem3.ItemClick
        If MsgBox("If you suspect checking for updates did not work correctly when the software started, you can try resetting the update information and check for updates again." & vbCrLf & vbCrLf &
                         "This will delete any downloaded updates that have not been installed and try again." & vbCrLf & vbCrLf &
                         "After clicking Yes below, click on the ""Check for Updates"" button that will appear in the upper right corner of the screen." & vbCrLf & vbCrLf &
                         "Would you like to check for updates again?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "ElbeVia® Solutions") = MsgBoxResult.Yes Then
            aus.WebClient.CancelAsync()
            AutoUpdateNextStep(AutoUpdateStatusEnum.dErrorGettingVersionNumber)

        End If
    End Sub


End Class
