Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraEditors
Imports DevExpress.XtraPrinting
Imports System.ComponentModel
Imports System.IO
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports System.Diagnostics
Imports System.Xml.Serialization
Imports System.Xml
Imports DevExpress.XtraBars
Imports System.Net

Partial Public Class Mainform
    Inherits DevExpress.XtraEditors.XtraForm

    Private Const DownloadTimeout As Integer = 30000


    Friend Sub CheckAgentLicenseNumber()
        AgentLicenseNumberTextbox.CausesValidation = False

        If Quote_Inputs_Universal.getQ(0).State = MoORateEngine.Enums.State.Arkansas _
            OrElse Quote_Inputs_Universal.getQ(0).State = MoORateEngine.Enums.State.California _
            Then
            AgentLicenseNumberTextbox.Properties.NullValuePrompt = "Required License Number"
            If AgentLicenseNumberTextbox.Text Is Nothing OrElse Trim(AgentLicenseNumberTextbox.Text) = "" Then
                AgentLicenseNumberTextbox.BackColor = Color.Yellow
                AgentLicenseNumberTextbox.Text = ""
                AgentLicenseNumberTextbox.Text = Nothing
                AgentLicenseNumberTextbox.Enabled = False : AgentLicenseNumberTextbox.Enabled = True
            Else
                AgentLicenseNumberTextbox.BackColor = Color.White
                AgentLicenseNumberTextbox.ErrorIcon = Nothing
                AgentLicenseNumberTextbox.Enabled = False : AgentLicenseNumberTextbox.Enabled = True
            End If

        Else
            AgentLicenseNumberTextbox.Properties.NullValuePrompt = "Optional License Number"
            AgentLicenseNumberTextbox.BackColor = Color.White
            If AgentLicenseNumberTextbox.Text Is Nothing OrElse Trim(AgentLicenseNumberTextbox.Text) = "" Then
                AgentLicenseNumberTextbox.Text = ""
                AgentLicenseNumberTextbox.Text = Nothing
                AgentLicenseNumberTextbox.ErrorIcon = Nothing
                AgentLicenseNumberTextbox.Enabled = False : AgentLicenseNumberTextbox.Enabled = True
            End If
        End If


    End Sub


    Private Sub AgentLicenseNumberTextbox_Leave(sender As Object, e As EventArgs) Handles AgentLicenseNumberTextbox.Leave
        CheckAgentLicenseNumber()
        SaveAgentPhonenumberAndLicenseNumber()

    End Sub

    Private Sub AgentLicenseNumberTextbox_LostFocus(sender As Object, e As EventArgs) Handles AgentLicenseNumberTextbox.LostFocus
        CheckAgentLicenseNumber()

    End Sub


    Private Sub AgentLicenseNumberTimer_Tick(sender As Object, e As EventArgs) Handles AgentLicenseNumberTimer.Tick
        AgentLicenseNumberTimer.Interval = 250
        AgentLicenseNumberTextbox.Visible = Not AgentLicenseNumberTextbox.Visible
    End Sub

    Private Sub deleteClient()
        ' Delete current client and replace with default client.  Warn user before deleting client.
        ' Make sure displayname is valid and make sure the folder written to the disk is valid
        If Not isValidFilename(cd.AgentInfo.FileAs) OrElse Not isValidFilename(cd.FileAs) Then
            Beep()
            Exit Sub
        End If

        Dim warning As String = "This will delete the displayed client (and the client's partner) and then " & _
            "create a new quote with the default values." & vbCrLf & vbCrLf & _
            "Any quotes saved for this client (and client's partner) will be deleted." & vbCrLf & vbCrLf & _
            "This is probably rare, but any other files you saved in the folder this software created for this client " & _
            "will also be deleted." & vbCrLf & vbCrLf & _
            "Are you sure you want to delete this client?"
        If MsgBox(warning, MsgBoxStyle.Critical + MsgBoxStyle.OkCancel + MsgBoxStyle.Question, "Are you sure? - ElbeVia® Solutions") <> Microsoft.VisualBasic.MsgBoxResult.Ok Then
            ' No was clicked
            Exit Sub
        End If

        Dim path As String = ""
        path = ApplicationDefaultSettings.DefaultLocationForQuotes
        path = System.IO.Path.Combine(path, cd.AgentInfo.FileAs)
        path = System.IO.Path.Combine(path, cd.FileAs)

        Try
            If cd.FileAs.Trim <> "" AndAlso isValidFilename(cd.AgentInfo.FileAs) AndAlso isValidFilename(cd.FileAs) AndAlso IO.Directory.Exists(path) Then
                IO.Directory.Delete(path, True)
            End If
        Catch ex As Exception
            MsgBox("The client could not be deleted." & vbCrLf & vbCrLf & ex.Message, MsgBoxStyle.Critical, "ElbeVia® Solutions")
            Exit Sub
        End Try

        Quote_Inputs_Universal.ChangedSinceLoaded = False
        cd.Dirty = False

        CreateBlankClientDocument()
        setDisplayNames()
        OpenAgentPhonenumber()

    End Sub

    Private Sub deleteAgent()
        ' Delete current agent (with all the agent's clients) and replace with default client.  Warn user before deleting agent.
        ' Make sure displayname is valid and make sure the folder written to the disk is valid
        If Not isValidFilename(cd.AgentInfo.FileAs) Then
            Beep()
            Exit Sub
        End If

        Dim warning As String = "This will delete the displayed agent and ALL the clients and quotes saved under this agent." & vbCrLf & vbCrLf & _
            "Are you sure you want to delete this agent?"
        If MsgBox(warning, MsgBoxStyle.Critical + MsgBoxStyle.OkCancel + MsgBoxStyle.Question, "Are you sure? - ElbeVia® Solutions") <> Microsoft.VisualBasic.MsgBoxResult.Ok Then
            ' No was clicked
            Exit Sub
        End If

        warning = "ALL clients saved with this agent will be deleted!" & vbCrLf & vbCrLf & _
           "Are you really sure you want to delete this agent?"
        If MsgBox(warning, MsgBoxStyle.Critical + MsgBoxStyle.OkCancel + MsgBoxStyle.Question, "Are you sure? - ElbeVia® Solutions") <> Microsoft.VisualBasic.MsgBoxResult.Ok Then
            ' No was clicked
            Exit Sub
        End If

        warning = "This is probably rare, but any other files you saved in the folder this software created for this agent " & _
            "and this agent's clients will also be deleted."
        If MsgBox(warning, MsgBoxStyle.Critical + MsgBoxStyle.OkCancel + MsgBoxStyle.Question, "Are you sure? - ElbeVia® Solutions") <> Microsoft.VisualBasic.MsgBoxResult.Ok Then
            ' No was clicked
            Exit Sub
        End If

        warning = "Last chance." & vbCrLf & vbCrLf & _
            "Are you REALLY sure you want to delete this agent?"
        If MsgBox(warning, MsgBoxStyle.Critical + MsgBoxStyle.OkCancel + MsgBoxStyle.Question, "Are you sure? - ElbeVia® Solutions") <> Microsoft.VisualBasic.MsgBoxResult.Ok Then
            ' No was clicked
            Exit Sub
        End If

        Dim path As String = ""
        path = ApplicationDefaultSettings.DefaultLocationForQuotes

        path = System.IO.Path.Combine(path, cd.AgentInfo.FileAs)

        Try
            If cd.AgentInfo.FileAs.Trim <> "" AndAlso isValidFilename(cd.AgentInfo.FileAs) AndAlso IO.Directory.Exists(path) Then
                IO.Directory.Delete(path, True)
            End If
        Catch ex As Exception
            MsgBox("The agent could not be deleted." & vbCrLf & vbCrLf & ex.Message, MsgBoxStyle.Critical, "ElbeVia® Solutions")
            Exit Sub
        End Try

        AgentLicenseNumberTextbox.Text = Nothing
        AgentPhonenumberTextbox.Text = Nothing
        aFullname.Text = ""

        Quote_Inputs_Universal.ChangedSinceLoaded = False
        cd.Dirty = False

        CreateBlankClientDocument()
        setDisplayNames()

        OpenAgentPhonenumber()
    End Sub

    Private Sub deleteClient_Click(sender As Object, e As EventArgs) Handles deleteClientLabel.Click
        deleteClient()

    End Sub

    Private Sub PictureBox2_Click(sender As Object, e As EventArgs) Handles PictureBox2.DoubleClick
        Static i As Int64 = 0
        i += 1
        If i >= 25 Then
            deleteAgent()
        End If
    End Sub

    Private Sub PictureBox1_DoubleClick(sender As Object, e As EventArgs) Handles PictureBox1.DoubleClick
        ' Open the folder with the PDFs saved for the current client.
        ' Make sure displayname is valid and make sure the folder written to the disk is valid
        If Not isValidFilename(cd.AgentInfo.FileAs) OrElse Not isValidFilename(cd.FileAs) Then
            Beep()
            Exit Sub
        End If


        Dim path As String = ""
        path = ApplicationDefaultSettings.DefaultLocationForQuotes
        path = System.IO.Path.Combine(path, cd.AgentInfo.FileAs)
        path = System.IO.Path.Combine(path, cd.FileAs)

        If cd.FileAs.Trim <> "" AndAlso isValidFilename(cd.AgentInfo.FileAs) AndAlso isValidFilename(cd.FileAs) AndAlso IO.Directory.Exists(path) _
                AndAlso IO.Directory.EnumerateFiles(path, "*.pdf").Count > 0 Then
            Dim warning As String = "This will open the folder used to store PDFs saved for this client." & vbCrLf & vbCrLf & _
                "This is a normal Windows folder so you can manage the PDFs and even delete the PDFs if you want." & vbCrLf & vbCrLf & _
                "There is a special .MCSQUOTE file that should not be deleted.  It is used to store the options selected for the current quote."
            If MsgBox(warning, MsgBoxStyle.Information + MsgBoxStyle.OkCancel, "ElbeVia® Solutions") <> Microsoft.VisualBasic.MsgBoxResult.Ok Then
                ' No was clicked
                Exit Sub
            End If
            Dim startInfo As System.Diagnostics.ProcessStartInfo
            Try
                startInfo = New System.Diagnostics.ProcessStartInfo()
                startInfo.FileName = path ' location of folder that exists
                startInfo.UseShellExecute = True
                Process.Start(startInfo)
            Catch ex As Exception
            Finally : startInfo = Nothing
            End Try
        Else
            ' Path does not exist or does not have PDFs saved under it
            Dim warning As String = "Normally this will open the folder used to store PDFs saved for this client." & vbCrLf & vbCrLf & _
                "However, currently there are no PDFs saved for this client."
            If MsgBox(warning, MsgBoxStyle.Information, "ElbeVia® Solutions") <> Microsoft.VisualBasic.MsgBoxResult.Ok Then
                ' No was clicked
                Exit Sub
            End If
        End If

    End Sub

    Private Sub AgentPhonenumberTextbox_Leave(sender As Object, e As EventArgs) Handles AgentPhonenumberTextbox.Leave
        CheckAgentPhoneNumber()
        SaveAgentPhonenumberAndLicenseNumber()


    End Sub

    Private Sub AgentPhonenumberTextbox_LostFocus(sender As Object, e As EventArgs) Handles AgentPhonenumberTextbox.LostFocus
        CheckAgentPhoneNumber()

    End Sub

    Private Sub Initwc()
        'Parameters: nothing
        'Returns: nothing
        AddHandler aus.WebClient.DownloadFileCompleted, AddressOf DownloadFileCallback
        AddHandler aus.WebClient.DownloadProgressChanged, AddressOf DownloadProgressCallback
        AddHandler aus.WebClient.DownloadStringCompleted, AddressOf DownloadStringCompletedCallback

    End Sub

    Private Event CheckForUpdates As CheckForUpdatesEventHandler
    Private Sub CheckForUpdatesEventH() Handles Me.CheckForUpdates
        'Parameters: nothing
        'Returns: nothing
        '
        'Primary AutoUpdate decision based on the current status of our AutoUpdate process.
        '
        'The AutoUpdate process starts by connecting to the web and downloading a text
        'file with the version number of the software available for download.
        'When that is completed, CheckForUpdatesEventH is called again, setting up for
        'code to handle the current status.


        Select Case aus.Status
            Case AutoUpdateStatusEnum.Initialize
                'The AutoUpdate has just been started.
                Initwc()

                'Prepare our status bar at the bottom of the screen to look good and hide it.
                uiHideAutoUpdateStatusBar()

                'Change our staus to the next step in this process - downloading the software versionn number from the web.
                AutoUpdateNextStep(AutoUpdateStatusEnum.aCheckUpdateVersionNumber)

            Case AutoUpdateStatusEnum.aCheckUpdateVersionNumber
                'Change the ribbon button indicating we are downloading the current software version from the web.
                'DownloadSoftwareVersionNumber_Wait() implements a Wait so it must be called in a Case statement calling a Wait function

                DownloadSoftwareVersionNumber_Wait()

            Case AutoUpdateStatusEnum.cCheckForUpdates
                'End of the AutoUpdate process.  Set the ribbon button back to normal.
                uiCheckForUpdates_Done()

            Case AutoUpdateStatusEnum.eCompareVersions
                'The software version number was downloaded. Compare versions to find the appropriate status.
                CompareVersions()

            Case AutoUpdateStatusEnum.fSoftwareIsCurrent
                'End of the AutoUpdate process.  The software is current.
                uiSoftwareIsCurrent_Done()

            Case AutoUpdateStatusEnum.jStartDownload
                'Start the download process.  It will eventually end in either DownloadFileCallback() or DownloadProgressCallback()
                StartDownloadOfNewVersion()

            Case AutoUpdateStatusEnum.iUpdatesAreAvailable
                'End of the AutoUpdate process.  Indicate that updates are available.
                uiUpdatesAreAvailable_Done()

            Case AutoUpdateStatusEnum.jDownloadingNewVersion
                'Change the ribbon button indicating we are downloading from the web.
                uiDownloading_Wait()

            Case AutoUpdateStatusEnum.mReadyToInstall
                'End of the AutoUpdate process.  The download was successful.
                'Change the ribbon buttons to indicate that we are ready to install an update.
                'Also change the text on the status bar.
                uiReadyToInstall_Done()

            Case AutoUpdateStatusEnum.lDownloadCanceled
                'End of the AutoUpdate process.  The user canceled the download.
                'This status also starts the entire AutoUpdate process over anew.
                uiDownloadCanceled_Done()

            Case AutoUpdateStatusEnum.lDownloadError
                'End of the AutoUpdate process.  Problem downloading the new version.
                'This status also starts the entire AutoUpdate process over anew.
                uiDownloadError_Done()
            Case AutoUpdateStatusEnum.dErrorGettingVersionNumber
                'End of the AutoUpdate process.  Problem downloading the text file
                'listing the most current software version that is available to download.
                uiErrorGettingVersionNumber()

        End Select
    End Sub

    Private Sub uiErrorGettingVersionNumber()
        'Parameters: nothing
        'Returns: nothing
        '
        'End of the AutoUpdate process.  There was an error or timeout downloading the software version that 
        'is available to download.
        aus.AutoUpdateWebVersion = New System.Version("0.0.0.0")
        DeleteAutoUpdateSavedFiles()
        AutoUpdateNextStep(AutoUpdateStatusEnum.cCheckForUpdates)
    End Sub

    Private Sub DownloadSoftwareVersionNumber_Wait()
        'Parameters: nothing
        'Returns: nothing
        'Wait while we download a text file with a version number.  DownloadStringCompletedCallback() 
        'will be called when the download is complete (success or failure).
        Try
            DownloadTimer.Interval = DownloadTimeout
            DownloadTimer.Enabled = True

            ' If Current Directory of application is not within Program Files or some other write-protected 
            ' location and another account on the computer downloads the updated application, the original 
            ' account will be unable to overwrite the older application, as it is locked due to being used.

            ' Solution is to [1] copy the connector to another directory to download and install the update,
            ' or [2] perform the download in the UserLocalCommonData directory. The final solution was
            ' to download all files to the UserLocalCommonData and change the current working directory to it
            ' to perform the installation.

            ' Start the download process.  It will end in DownloadStringCompletedCallback()
            System.Net.ServicePointManager.SecurityProtocol = Net.SecurityProtocolType.Tls12
            aus.WebClient.DownloadStringAsync(aus.AutoUpdateWebCurrentVersionFilenameUri)

        Catch ex As Exception

            AutoUpdateNextStep(AutoUpdateStatusEnum.dErrorGettingVersionNumber)
        End Try

    End Sub

    Private Sub DeleteAutoUpdateSavedFiles()
        'Parameters: nothing
        'Returns: nothing
        '
        'Delete any software downloads or text files that have what version of software was downloaded.
        Try : IO.File.Delete(aus.AutoUpdateSavedSoftwareFullFilename)
        Catch ex As Exception
        End Try

        Try : IO.File.Delete(aus.AutoUpdateSavedVersionTextFullFilename)
        Catch ex As Exception
        End Try

        Try : IO.File.Delete(aus.AutoUpdateOperationFilenameAndPath)
        Catch ex As Exception
        End Try

        Try : IO.File.Delete(aus.AutoUpdateExeFullFilename)
        Catch ex As Exception
        End Try

    End Sub

    Private Sub DownloadStringCompletedCallback(ByVal sender As Object, _
       ByVal e As System.Net.DownloadStringCompletedEventArgs)
        'Parameters: e
        'Returns: nothing
        '
        'The software version that is available to download is in a text file.  We downloaded that text 
        'file from the web.
        '
        'Signals:
        ' -Error
        'There was an error downloading the text file that has the current software version
        ' -Cancel
        'The user canceled the downaload
        ' -Done
        '   We downloaded the current software version - text file has been saved on the hard drive
        ' -ResultString
        '   We downloaded the current software version (string version of Version)

        'Here is the testing sequence.  In each case, we make sure we follow up with a call to 
        'AutoUpdateNextStep() which calls again with the correct status.
        'Test sequence assumes no software updates.
        'Check for updates button can be clicked anytime in the software (as long as it is running) and triggers Initialize.
        ' -Initialize
        '   Call DownloadString to download the text file from the web.  
        ' -Cancel
        '   Never tested outside of DownloadString.
        ' -Error
        '   This fails when we Stop the webserver while attempting run downloadstring.
        ' -Done
        '   We did the downloadstring both before and after downloads were implemented.
        '   This will always be done.
        ' -ResultString
        '   This fails when there is not a text file we can open or some other text file is in the 
        '   folder.  

        DownloadTimer.Enabled = False

        If e.Cancelled = True Then
            AutoUpdateNextStep(AutoUpdateStatusEnum.dErrorGettingVersionNumber)
        ElseIf Not e.Error Is Nothing Then
            AutoUpdateNextStep(AutoUpdateStatusEnum.dErrorGettingVersionNumber)
        Else
            'We downloaded the Current Version text file.  
            'Now only state to go to is compare versions.  Let the decision logic do that.
            Try
                If e.Result IsNot Nothing Then
                    ' If the downloaded version matches the version saved on the disk then do not download new file.
                    aus.AutoUpdateWebVersion = New System.Version(e.Result)
                    Try
                        If Not AlreadyDownloaded() Then
                            ' We are compare what is on the web to what is on the disk so we want better control 
                            ' over this function
                            DeleteAutoUpdateSavedFiles()
                        End If
                    Catch ex As Exception
                    End Try

                    AutoUpdateNextStep(AutoUpdateStatusEnum.eCompareVersions)
                Else
                    AutoUpdateNextStep(AutoUpdateStatusEnum.dErrorGettingVersionNumber)
                End If

            Catch ex As Exception
                AutoUpdateNextStep(AutoUpdateStatusEnum.dErrorGettingVersionNumber)
            End Try

        End If

    End Sub

    Private Sub uiHideAutoUpdateStatusBar()
        'Parameters: nothing
        'Returns: nothing
        'Hide the status bar so it is not visible at the bottom of the screen.
        BarStaticItem2.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        BarEditItem2.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
    End Sub

    Private Sub uiUpdatesAreAvailable_Done()
        'Parameters: nothing
        'Returns: nothing
        'Updates are available.  Set up the AutoUpdate ribbon buttons.
        uiHideAutoUpdateStatusBar()
        SoftwareUpdatesButton.Caption = "Update Available!"
        SoftwareUpdatesButton.LargeImageIndex = 13
        SoftwareUpdatesBar.Visible = True
        AutoUpdateNextStep(AutoUpdateStatusEnum.zDone)
    End Sub

    Private Sub uiCheckForUpdates_Done()
        'Parameters: nothing
        'Returns: nothing
        'End of the AutoUpdate process.  Set the ribbon button back to normal.

        SoftwareUpdatesButton.Caption = "Check for Updates"
        SoftwareUpdatesButton.LargeImageIndex = 28
        SoftwareUpdatesBar.Visible = True
        AutoUpdateNextStep(AutoUpdateStatusEnum.zDone)
    End Sub

    Private Sub uiDownloading_Wait()
        'Parameters: nothing
        'Returns: nothing
        'Change the ribbon button indicating we are downloading the current software from the web.

        SoftwareUpdatesButton.Caption = "Downloading..."
        SoftwareUpdatesButton.LargeImageIndex = 27
        SoftwareUpdatesBar.Visible = True
        AutoUpdateNextStep(AutoUpdateStatusEnum.zDone)
    End Sub

    Private Sub uiReadyToInstall_Done()
        'Parameters: nothing
        'Returns: nothing
        ' Indicate we are ready to install.
        BarStaticItem2.Caption = "Download Complete"
        SoftwareUpdatesButton.Caption = "Ready To Install Update"
        SoftwareUpdatesButton.LargeImageIndex = 29
        SoftwareUpdatesBar.Visible = True
        AutoUpdateNextStep(AutoUpdateStatusEnum.zDone)
    End Sub

    Private Sub uiDownloadCanceled_Done()
        'Parameters: nothing
        'Returns: nothing
        ' The user canceled the download.  Delete any files downloaded, set up the status bar,
        ' and move to the next state (which starts the AutoUpdate process).
        DeleteAutoUpdateSavedFiles()
        BarStaticItem2.Caption = "Download Canceled"
        BarEditItem2.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        AutoUpdateNextStep(AutoUpdateStatusEnum.aCheckUpdateVersionNumber)
    End Sub

    Private Sub uiDownloadError_Done()
        'Parameters: nothing
        'Returns: nothing
        '
        ' There was an error downloading from the web.  Delete any files downloaded, set up the 
        ' status bar, and move to the next state (which starts the AutoUpdate process).

        DeleteAutoUpdateSavedFiles()
        BarStaticItem2.Caption = "Download Error: " & aus.AutoUpdateDownloadLastError
        BarEditItem2.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        AutoUpdateNextStep(AutoUpdateStatusEnum.aCheckUpdateVersionNumber)
    End Sub

    Private Sub uiStartingDownload_Wait()
        'Parameters: nothing
        'Returns: nothing
        '
        'Set up the status bar for the new download.
        BarStaticItem2.Caption = "Starting Download..."
        BarEditItem2.EditValue = 0
        BarStaticItem2.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
        BarEditItem2.Visibility = DevExpress.XtraBars.BarItemVisibility.Always

    End Sub

    Private Sub uiSoftwareIsCurrent_Done()
        'Parameters: nothing
        'Returns: nothing
        '
        ' End of the AutoUpdate process.  The software is current - notify the user.
        DeleteAutoUpdateSavedFiles()
        SoftwareUpdatesButton.Caption = "Software is Current"
        SoftwareUpdatesButton.LargeImageIndex = 26
        SoftwareUpdatesBar.Visible = True
        AutoUpdateNextStep(AutoUpdateStatusEnum.zDone)
    End Sub

    Private Sub CompareVersions()
        'Parameters: nothing
        'Returns: nothing
        '
        'Compare the version of the software that is available to download from the web to 
        'what is currently running on the computer.
        '
        'Comparing the two versions will indicate three different outcomes:
        '   - The version on the web is newer and has already been downloaded.  The download is ready to be installed.
        '   - The version on the web is newer than the running software.  Updates are available.
        '   - Otherwise the Software is Current.


        If aus.AutoUpdateWebVersion = New System.Version("0.0.0.0") Then
            AutoUpdateNextStep(AutoUpdateStatusEnum.cCheckForUpdates)
            Exit Sub
        End If
        If aus.AutoUpdateWebVersion > New System.Version(Application.ProductVersion) AndAlso AlreadyDownloaded() Then
            'We already have downloaded the newest version (perhaps during a previous software run).
            ' Indicate we are ready to install where mReadyToInstall() is awaiting user response
            AutoUpdateNextStep(AutoUpdateStatusEnum.mReadyToInstall)
        ElseIf aus.AutoUpdateWebVersion > New System.Version(Application.ProductVersion) Then
            ' Indicate that updates are available where iUpdatesAreAvailable() is awaiting user response
            AutoUpdateNextStep(AutoUpdateStatusEnum.iUpdatesAreAvailable)
        Else
            ' AutoUpdateWebVersion is not newer than Application.ProductVersion
            ' Indicate that software is current where fSoftwareIsCurrent() is awaiting user response
            AutoUpdateNextStep(AutoUpdateStatusEnum.fSoftwareIsCurrent)
        End If
    End Sub

    Private Sub StartDownloadOfNewVersion()
        'Parameters: nothing
        'Returns: nothing
        '
        'Delete any old files from a previous download on AutoUpdate.
        'Start the download of the files needed to update the software.
        '
        'Signals:
        ' -Error
        'There was an error downloading the software
        ' -Cancel
        'The user canceled the downaload
        ' -ProgressPercentage
        '   A percentage of how many bytes were downloaded out of the total expected bytes
        ' -ProgressText
        '   A string indicating how many kilobytes out the expected kilobytes have been downloaded.
        ' -Done
        '   We downloaded the software to the user's computer.

        uiStartingDownload_Wait()

        DownloadTimer.Interval = DownloadTimeout
        DownloadTimer.Enabled = True


        DeleteAutoUpdateSavedFiles()

        ''Force .Net to use TLS12
        ' Start the download process.  It will end in DownloadFileCallback() or DownloadProgressCallback()
        System.Net.ServicePointManager.SecurityProtocol = Net.SecurityProtocolType.Tls12
        aus.WebClient.DownloadFileAsync(aus.AutoUpdateWebSoftwareFilenameUri, aus.AutoUpdateSavedSoftwareFullFilename)
        AutoUpdateNextStep(AutoUpdateStatusEnum.jDownloadingNewVersion)
    End Sub


    Private Sub DownloadProgressCallback(ByVal sender As Object, _
    ByVal e As System.Net.DownloadProgressChangedEventArgs)
        'Parameters: e
        'Returns: nothing
        '
        'Update the status bar for the download process with the number of kilobytes that have been downloaded so far.
        'Reset the expected download timeout.

        DownloadTimer.Enabled = False

        BarStaticItem2.Caption = String.Format("Downloading Update:  {0}KB of {1}KB...  ", _
              Format(e.BytesReceived / 1024, "#,##0"), _
              Format(e.TotalBytesToReceive / 1024, "#,##0"))
        BarEditItem2.EditValue = e.ProgressPercentage
        DownloadTimer.Interval = DownloadTimeout
        DownloadTimer.Enabled = True

    End Sub

    Private Sub DownloadFileCallback(ByVal sender As Object, _
        ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
        'Parameters: e
        'Returns: nothing
        '
        'We downloaded the software to the user's computer.
        '
        'Signals:
        ' -Error
        'There was an error downloading the software
        ' -Cancel
        'The user canceled the downaload
        ' -Done
        '   We downloaded the software to the user's computer.

        'Here is the testing sequence.  In each case, we make sure we follow up with a call to 
        'AutoUpdateNextStep() which calls again with the correct status.
        'Test sequence assumes no software updates.
        ' -Initialize
        'Never test this outside of DownloadFileAsync (variable not visible)
        ' -Cancel
        'Download the text file (if not already downloaded) and the software.  Cancel and make sure the 
        ' progress bar disappears and ribbon bar returns to normal.  Then restart the software and do 
        ' a check for updates. Software should still download again.
        ' -Error
        'Download the text file (if not already downloaded) and the software.  Stop the software server in the middle.  
        ' Make sure the progress bar disappears and ribbon bar returns to normal.  Then restart 
        'the software and do a check for updates. Software should still download again.
        ' -Done
        'Download the text file (if not already downloaded) and the software.  Wait to complete.  
        ' Make sure the progress bar disappears and ribbon bar reflects the user can Smash the 
        ' software update.  Simulate the software update.  Close the software.  Run the setups.
        ' -ResultString
        'Never test this outside of DownloadFileAsync (variable not visible)

        DownloadTimer.Enabled = False

        If e.Cancelled = True Then
            'The user canceled the download.
            AutoUpdateNextStep(AutoUpdateStatusEnum.lDownloadCanceled)
        ElseIf Not e.Error Is Nothing Then
            aus.AutoUpdateDownloadLastError = getAutoUpdateDownloadLastError(e)
            AutoUpdateNextStep(AutoUpdateStatusEnum.lDownloadError)

        Else
            'We downloaded the software.  
            'Save the version of the download and prepare the update for installation.

            Try
                SaveTextFileWithVersionNumberOfDownload()
                ExtractSoftwareUpdateEXE()
                AutoUpdateNextStep(AutoUpdateStatusEnum.mReadyToInstall)

            Catch ex As Exception
                aus.AutoUpdateDownloadLastError = ex.Message
                AutoUpdateNextStep(AutoUpdateStatusEnum.lDownloadError)

            End Try
        End If


    End Sub

    Private Sub AutoUpdateNextStep(ByVal s As AutoUpdateStatusEnum)
        'Parameters: s
        'Returns: na
        'Move to the next state of the AutoUpdate process.
        '
        'Indicate what AutoUpdate state we are moving to (s).
        'Raise CheckForUpdates which indicates to move to the next AutoUpdate state.

        aus.Status = s
        RaiseEvent CheckForUpdates()
    End Sub

    Private Function AlreadyDownloaded() As Boolean
        'Paramaters: na
        'Return: TRUE - version numbers match; else FALSE
        'We already have a previously downloaded version of the same software
        'that is available to download from the web.

        Try
            If IO.File.Exists(aus.AutoUpdateSavedVersionTextFullFilename) Then
                Using IR As IO.StreamReader = New IO.StreamReader(aus.AutoUpdateSavedVersionTextFullFilename)
                    Dim S As String = IR.ReadLine
                    IR.Close()
                    S = S.Trim
                    If New System.Version(S) = aus.AutoUpdateWebVersion Then
                        If IO.File.Exists(aus.AutoUpdateSavedSoftwareFullFilename) Then
                            Return True
                        End If
                    End If
                End Using
            End If
        Catch ex As Exception
            ' Something went wrong.  Delete all the files and go again.
            DeleteAutoUpdateSavedFiles()
        End Try

        Return False
    End Function

    Private Function getAutoUpdateDownloadLastError(e As System.ComponentModel.AsyncCompletedEventArgs) As String
        'Parameters: e
        'Returns: getAutoUpdateDownloadLastError
        '
        'Get the last download error from e.  Add the inner error if possible.
        getAutoUpdateDownloadLastError = e.Error.Message
        If CType(e.Error, System.Exception).InnerException IsNot Nothing Then
            getAutoUpdateDownloadLastError = getAutoUpdateDownloadLastError & " : " & CType(e.Error, System.Exception).InnerException.Message
        End If
    End Function

    Private Sub SaveTextFileWithVersionNumberOfDownload()
        'Parameters: nothing
        'Returns: nothing
        '
        '(1) Save a text file with the name of the downloaded software version.  
        '(2) Serialize aus.AutoUpdateOperation so that we know what to do after the user exits the software.

        'Save new version to text file - So text file has the version from web site that was downloaded.
        Using OW As System.IO.StreamWriter = New System.IO.StreamWriter(System.IO.Path.Combine(aus.AutoUpdateSavedLocation, aus.AutoUpdateSavedVersionTextFilename))
            OW.Write(aus.AutoUpdateWebVersion.ToString)
            OW.Close()
        End Using

        ' Serialize Operations.xml only with non-user related checking
        aus.AutoUpdateOperation.NewVersion = aus.AutoUpdateWebVersion.ToString
        aus.AutoUpdateOperation.OldVersion = Application.ProductVersion.ToString

        'Serialize Operations.xml for use between current running software and program that runs when application
        'is not running.
        Select Case aus.AutoUpdateWebSoftwareFilename
            Case "ElbeVia Solutions Software.exe"
                aus.AutoUpdateOperation.Operation = AutoUpdateOperationEnum.RenameAndLaunch
                aus.AutoUpdateOperation.OldFilenameAndPath = getAutoUpdateOldFilenameAndPath()
                aus.AutoUpdateOperation.OldFilenameAndPathNewName = getAutoUpdateOldFilenameAndPathNewName()
                aus.AutoUpdateOperation.NewFilenameAndPath = getAutoUpdateNewFilenameAndPath()
            Case "ElbeVia Solutions Setup.exe"
                aus.AutoUpdateOperation.Operation = AutoUpdateOperationEnum.RunInstaller
                aus.AutoUpdateOperation.InstallerFilenameAndPath = aus.AutoUpdateSavedSoftwareFullFilename
        End Select
        Try
            SaveAutoUpdateOperation()
        Catch ex As Exception
        End Try
    End Sub


    Private Function getAutoUpdateOldFilenameAndPath() As String
        'Paramters: nothing
        'Returns: getAutoUpdateOldFilenameAndPath
        '
        'Get the full path and filename of the parent process that executed the software 
        'that was being updated.  This should be "...\elbevia solutions software.exe".

        Dim S As String = getParentProcessPathFilename()
        If S IsNot Nothing AndAlso S.Trim <> "" AndAlso S.ToLower.Contains("\elbevia solutions software.exe") Then
            getAutoUpdateOldFilenameAndPath = S
        Else
            getAutoUpdateOldFilenameAndPath = ""
        End If

    End Function

    Private Function getAutoUpdateOldFilenameAndPathNewName() As String
        'Paramters: nothing
        'Returns: getAutoUpdateOldFilenameAndPathNewName
        'Indicate the new name to give the software that was running when it updates.
        'It should be called "ElbeVia Solutions Software v0.0.0.0.exe".

        Dim S As String = getParentProcessPathFilename()
        If S IsNot Nothing AndAlso S.Trim <> "" AndAlso S.ToLower.EndsWith("\elbevia solutions software.exe") Then
            S = Path.GetDirectoryName(S)
            S = System.IO.Path.Combine(S, "ElbeVia Solutions Software v" & Application.ProductVersion.ToString & ".exe")
            getAutoUpdateOldFilenameAndPathNewName = S
        Else
            getAutoUpdateOldFilenameAndPathNewName = ""
        End If

    End Function

    Private Function getAutoUpdateNewFilenameAndPath() As String
        'Paramters: nothing
        'Returns: getAutoUpdateNewFilenameAndPath

        Dim S As String = getParentProcessPathFilename()
        If S IsNot Nothing AndAlso S.Trim <> "" AndAlso S.ToLower.EndsWith("\elbevia solutions software.exe") Then
            S = aus.AutoUpdateSavedSoftwareFullFilename
            getAutoUpdateNewFilenameAndPath = S
        Else
            getAutoUpdateNewFilenameAndPath = ""
        End If

    End Function

    Private Event SoftwareUpdatesButtonEventHandler As SoftwareUpdatesButtonEventHandlerEventHandler

End Class
