Imports MoORateEngine
Imports System.IO
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraBars
Imports DevExpress.LookAndFeel
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraPrintingLinks
Imports DevExpress.XtraPivotGrid

Partial Public Class Mainform
    Inherits DevExpress.XtraEditors.XtraForm


#Region "Form Event Actions"

    ''' <summary>
    ''' When an update was detected at startup, the window is closed before anything else loads.
    ''' Mainform_Closing checks the same flag, so this early close skips the save prompt and leaves
    ''' the stored window settings as they were.
    ''' </summary>
    Private Sub Mainform_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If FoundNewVersion Then
            Me.Visible = False ' hide the window to avoid a distracting halfway appearance
            Me.Close()
            Return
        End If

        ' The title shows the application's product version. setDisplayNames later rebuilds the
        ' title in the same form, with the client names in front.
        Me.Text = String.Format("{0} - v{1}", "ElbeVia® Solutions", System.Windows.Forms.Application.ProductVersion)
        StepAboutboxProgressBar()

        TabControl.SelectedTabPageIndex = 0

        If Quote_Strings.isForGeneric Then
            ' replace copyright notice 
            BarStaticItem1.Caption = "Copyright © 2005-2019. This software is protected by copyright law and international treaties.  All rights reserved."

            ' hide the branded button
            BarButtonItem1.Visibility = BarItemVisibility.Never
        Else
            BarStaticItem1.Caption = "Copyright © 2005-2019, SelteBex and QuaroNorUSA"

            BarButtonItem1.Visibility = BarItemVisibility.Always
        End If

        ' keep 'Remember Company Group Name(s)' around
        OpenCompanyGroupNamesMRU()

        ' set the ImageIndex of the AgentGuideButton
        If Quote_Strings.isForGeneric Then
            ' Image 0 of the guide button's image list is used for the generic build and image 1
            ' for the branded build.
            AgentGuideButton.ImageIndex = 0
        Else
            AgentGuideButton.ImageIndex = 1
        End If

        ' check to see if there is a need for a program update
        RaiseEvent CheckForUpdates()

    End Sub

    ''' <summary>
    ''' Works out the window's starting bounds, using one of three cases picked from the saved
    ''' settings and the screen width. It only records the target window state, the dock width and
    ''' the auto-hide flag in fields; it does not apply them to the window or the dock itself.
    ''' </summary>
    Private Sub checkTopLocation()

        ' Restore the location and Dims of the window regarding the resolution of the monitor
        ' The arrangement is good with 1024 res or below

        Me.SuspendLayout()

        Dim rt As WindowRestoreType

        ' A non-zero saved width means an earlier close stored the bounds, so the saved bounds win
        ' over any screen-size rule.
        If ApplicationDefaultSettings.LastWindowWidth <> 0 Then
            rt = WindowRestoreType.SameAsLasttime
        ElseIf System.Windows.Forms.Screen.PrimaryScreen.WorkingArea.Width / DPIX <= 1024 Then
            rt = WindowRestoreType.Lowres
        Else
            rt = WindowRestoreType.Highres
        End If

        Select Case rt
            Case WindowRestoreType.SameAsLasttime
                ' The window is set to Normal before Left, Top, Width and Height are assigned, so
                ' those values become its restored bounds.
                Me.WindowState = FormWindowState.Normal
                Me.Left = ApplicationDefaultSettings.LastWindowLeft
                Me.Top = ApplicationDefaultSettings.LastWindowTop
                Me.Width = ApplicationDefaultSettings.LastWindowWidth
                Me.Height = ApplicationDefaultSettings.LastWindowHeight
                dockpanelwidth = ApplicationDefaultSettings.LastDockWidth
                If ApplicationDefaultSettings.LastDockVisibility = DevExpress.XtraBars.Docking.DockVisibility.AutoHide Then
                    needtoautohide = True
                End If

                Select Case ApplicationDefaultSettings.LastWindowState
                    Case FormWindowState.Maximized
                        theFormWindowState = FormWindowState.Maximized

                    ' A window that was closed while minimized is reopened in the Normal state.
                    Case FormWindowState.Minimized
                        ' should we restore it as normal?
                        theFormWindowState = FormWindowState.Normal

                    Case FormWindowState.Normal
                        theFormWindowState = FormWindowState.Normal

                    Case Else
                        theFormWindowState = FormWindowState.Normal

                End Select

            Case WindowRestoreType.Lowres
                ' for 800x600 displays and other low-res situations
                Me.WindowState = FormWindowState.Normal
                ' The form keeps its extra width around the inputs control, and the inputs area is
                ' made 975 scaled pixels wide. For example, a form 1100 wide holding a control 900
                ' wide gives 1100 - 900 + 975 = 1175 at DPIX 1.
                Me.Width = (Me.Width - Quote_Inputs_Universal.Width + 975 * DPIX)
                Me.Height = Me.Height - Quote_Inputs_Universal.Height + 570 * DPIY
                ' On small screens the navigation dock is marked for auto-hide, its width is
                ' reduced to 200 scaled pixels and the window state target is Maximized.
                needtoautohide = True
                dockpanelwidth = 200 * DPIX
                theFormWindowState = FormWindowState.Maximized

            Case WindowRestoreType.Highres
                ' high resolution 
                Me.WindowState = FormWindowState.Normal
                Me.Width = (Me.Width - Quote_Inputs_Universal.Width + 980 * DPIX)
                Me.Height = Me.Height - Quote_Inputs_Universal.Height + 570 * DPIY
                dockpanelwidth = 230 * DPIX
                theFormWindowState = FormWindowState.Normal
                ' Centres the window in the primary working area. For example, an area 1920 wide
                ' and a window 1000 wide give Left = 960 - 500 = 460.
                Me.Left = System.Windows.Forms.Screen.PrimaryScreen.WorkingArea.Width / 2 - Me.Width / 2
                Me.Top = System.Windows.Forms.Screen.PrimaryScreen.WorkingArea.Height / 2 - Me.Height / 2
                ' If the centred window sticks out above or below the working area, it is moved up
                ' so that its bottom lines up with the bottom of the area.
                If Me.Top < 0 OrElse Me.Top + Me.Height > System.Windows.Forms.Screen.PrimaryScreen.WorkingArea.Height Then
                    Me.Top = System.Windows.Forms.Screen.PrimaryScreen.WorkingArea.Height - Me.Height
                End If
                ' A window taller than the working area is pinned to the top and cut down to the
                ' area's height. This runs after the step above, so the window never starts off
                ' the top of the screen.
                If Me.Height > System.Windows.Forms.Screen.PrimaryScreen.WorkingArea.Height Then
                    Me.Top = 0
                    Me.Height = System.Windows.Forms.Screen.PrimaryScreen.WorkingArea.Height
                End If

        End Select

        Me.ResumeLayout(True)

    End Sub

#End Region

#Region "Menu Events"

    Private Sub miAbout_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles miAbout.ItemClick
        ShowAboutBox(False)
    End Sub
#End Region

#Region "Setting Client Name's Logic"
    ''' <summary>
    ''' Reparses all three names and then refreshes the title, the short client labels and the agent
    ''' and company boxes from the cd fields. Every handler that edits a name, phone number or
    ''' company calls it, so the screen follows the data.
    ''' </summary>
    Private Sub setDisplayNames()

        Dim csDisplayName_local As String
        Dim ssDisplayName_local As String
        Dim agentDisplayName_local As String

        ' used 'in-line' for speed, not beauty
        ParseNames()
        csDisplayName_local = cd.ClientInfo.FullName
        ssDisplayName_local = cd.SpouseInfo.FullName
        agentDisplayName_local = cd.AgentInfo.FullName

        ' set Me.Text to reflect changes to the names
        If csDisplayName_local = "" And ssDisplayName_local = "" Then
            Me.Text = "New Client" & " - " & "ElbeVia® Solutions" & " - v" + System.Windows.Forms.Application.ProductVersion
        ElseIf ssDisplayName_local = "" Then
            Me.Text = csDisplayName_local & " - " & "ElbeVia® Solutions" & " - v" + System.Windows.Forms.Application.ProductVersion
        Else
            Me.Text = csDisplayName_local & " & " & ssDisplayName_local & " - " & "ElbeVia® Solutions" & " - v" + System.Windows.Forms.Application.ProductVersion
        End If

        If csDisplayName_local = "" Then
            ' Blank names fall back to the labels Client1 and Client2. Otherwise the parsed first
            ' name is shown.
            Quote_Inputs_Universal.cName.Text = "Client1"
        Else
            Quote_Inputs_Universal.cName.Text = cd.ClientInfo.FirstName
        End If

        If ssDisplayName_local = "" Then
            Quote_Inputs_Universal.sName.Text = "Client2"
        Else
            Quote_Inputs_Universal.sName.Text = cd.SpouseInfo.FirstName
        End If

        Dim agentPhoneNumber_local As String = cd.AgentInfo.PhoneNumber
        ' A phone number or licence number that is empty or only spaces clears the box to Nothing.
        ' Any other value is shown trimmed.
        If agentPhoneNumber_local Is Nothing OrElse Trim(agentPhoneNumber_local) = "" Then
            AgentPhonenumberTextbox.Text = Nothing
        Else
            AgentPhonenumberTextbox.Text = Trim(agentPhoneNumber_local)
        End If

        Dim agentLicenseNumber_local As String = cd.AgentInfo.LicenseNumber
        If agentLicenseNumber_local Is Nothing OrElse Trim(agentLicenseNumber_local) = "" Then
            AgentLicenseNumberTextbox.Text = Nothing
        Else
            AgentLicenseNumberTextbox.Text = Trim(agentLicenseNumber_local)
        End If

        Dim companyGroupName_local As String = cd.ClientInfo.Company
        If companyGroupName_local Is Nothing OrElse Trim(companyGroupName_local) = "" Then
            CompanyGroupNameTextbox.Text = Nothing
        Else
            ' Unlike the phone and licence numbers, the company name is shown exactly as stored,
            ' without trimming.
            CompanyGroupNameTextbox.Text = companyGroupName_local
        End If
    End Sub

    ''' <summary>
    ''' Splits the client, spouse and agent full names into family, given and other parts and writes
    ''' them back into cd, together with each person's FileAs and the couple's FileAs. It also
    ''' pushes the full names back into the three name boxes.
    ''' </summary>
    Private Sub ParseNames()
        ' we do all 3 names here because they are so similar
        Dim thisCPN As FullNameParser = New FullNameParser
        Dim ncfn As String = cd.ClientInfo.FullName
        Dim nsfn As String = cd.SpouseInfo.FullName
        Dim nafn As String = cd.AgentInfo.FullName

        ' update form fields to be parsed
        cFullName.Text = ncfn
        sFullName.Text = nsfn
        aFullname.Text = nafn

        ' One parser instance is used for all three names, one after another.
        Dim cpn As ParsedName = thisCPN.Parse(ncfn)
        Dim spn As ParsedName = thisCPN.Parse(nsfn)
        Dim apn As ParsedName = thisCPN.Parse(nafn)

        ' set displayAs names -> Trim() is actually handled in the Set{} call
        cd.ClientInfo.DisplayAs = ncfn
        cd.SpouseInfo.DisplayAs = nsfn
        cd.AgentInfo.DisplayAs = nafn

        ' client
        cd.ClientInfo.LastName = cpn.Family
        cd.ClientInfo.FirstName = cpn.Given
        cd.ClientInfo.MiddleName = cpn.Other
        ' Each FileAs is built as "Family, Given Other". For example, "John Q. Doe" parsed as
        ' Family "Doe", Given "John" and Other "Q." gives "Doe, John Q".
        cd.ClientInfo.FileAs = parseFileAs(cpn.Family, cpn.Given, cpn.Other)

        ' spouse
        cd.SpouseInfo.LastName = spn.Family
        cd.SpouseInfo.FirstName = spn.Given
        cd.SpouseInfo.MiddleName = spn.Other
        cd.SpouseInfo.FileAs = parseFileAs(spn.Family, spn.Given, spn.Other)

        ' agent
        cd.AgentInfo.LastName = apn.Family
        cd.AgentInfo.FirstName = apn.Given
        cd.AgentInfo.MiddleName = apn.Other
        cd.AgentInfo.FileAs = parseFileAs(apn.Family, apn.Given, apn.Other)

        ' cd (quote) has the FileAs for a couple ( e.g. - "Doe, John & Jane" )
        cd.FileAs = parseFileAs(cd.ClientInfo.FileAs, cpn.Family, cpn.Given, cpn.Other, spn.Family, spn.Given, spn.Other)

        ' cleanup
        spn = Nothing
        cpn = Nothing
        apn = Nothing
        thisCPN = Nothing
    End Sub

    ''' <summary>
    ''' Builds "Family, Given Other" from the parts that are present. The comma goes in only when a
    ''' family name and at least one other part both exist, and the result is trimmed, with trailing
    ''' periods removed. For example, ("Doe", "", "") gives "Doe", ("", "John", "") gives "John",
    ''' and ("", "", "Q") gives " Q", which is trimmed to "Q".
    ''' </summary>
    Private Function parseFileAs(ByVal f As String, ByVal g As String, ByVal o As String) As String
        Dim fa As String = f
        ' format - last, first and middle
        If f <> "" And (g <> "" Or o <> "") Then fa += ", "
        If g <> "" Then fa += g
        ' no comma between first and middle names
        If o <> "" Then fa += " " & o
        Return removeTrailingPeriod(Trim(fa))
    End Function

    ''' <summary>
    ''' Strips every trailing period, not just one. For example, "Doe, John Q." becomes "Doe, John
    ''' Q". The Len check stops the loop on an empty string, so "..." becomes "".
    ''' </summary>
    Private Function removeTrailingPeriod(ByVal s As String) As String
        ' evidently sometimes we get a weird trailing period in the fileas string, remove it here
        While Len(s) > 0 AndAlso Strings.Right(s, 1) = "." ' remove trailing periods
            s = Strings.Left(s, Len(s) - 1)
        End While
        Return s
    End Function

    ''' <summary>
    ''' Adds the spouse to the client's FileAs after " &amp; ". The spouse's family name is written
    ''' only when it is not empty and differs from the client's. For example, John and Jane Doe give
    ''' "Doe, John &amp; Jane", while John Doe and Jane Roe give "Doe, John &amp; Roe, Jane".
    ''' </summary>
    Private Function parseFileAs(ByVal cfileas As String, ByVal cf As String, ByVal cg As String, ByVal co As String, ByVal sf As String, ByVal sg As String, ByVal so As String) As String
        Dim fa As String = cfileas
        ' format last, first and middle
        If sf <> "" Or sg <> "" Or so <> "" Then
            fa += " & "
            If cf <> sf AndAlso sf <> "" Then
                fa += sf
                If sg <> "" Or so <> "" Then fa += ", "
            End If
            If sg <> "" Then fa += sg
            ' no comma between first and middle names
            If so <> "" Then fa += " " & so
        End If

        Return removeTrailingPeriod(Trim(fa))
    End Function

    Private Sub cFullName_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cFullName.EditValueChanged

        ' Any change to the client name marks the quote as needing a save before the name is
        ' stored and parsed.
        cd.Dirty = True

        ' client name
        cd.ClientInfo.FullName = cFullName.Text

        ' parse names and set displaynames
        ParseNames()
        setDisplayNames()

    End Sub

    Private Sub sFullName_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles sFullName.EditValueChanged

        ' we've made a change to the quote -> it's now dirty
        cd.Dirty = True

        ' spouse name
        cd.SpouseInfo.FullName = sFullName.Text

        ' parse names and set displaynames
        ParseNames()
        setDisplayNames()

    End Sub

    Private Sub AgentPhonenumberTextbox_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles AgentPhonenumberTextbox.EditValueChanged
        ' A phone number that is blank or only spaces is stored as Nothing. Any other value is
        ' stored as typed, untrimmed.
        cd.Dirty = True

        If AgentPhonenumberTextbox.Text Is Nothing OrElse Trim(AgentPhonenumberTextbox.Text) = "" Then
            cd.AgentInfo.PhoneNumber = Nothing
        Else
            cd.AgentInfo.PhoneNumber = AgentPhonenumberTextbox.Text
        End If

        ' The remembered phone number follows the box only while the remember option is checked.
        If RememberAgentCheckbox.Checked Then
            ApplicationDefaultSettings.RememberAgentPhoneNumber = AgentPhonenumberTextbox.Text
        End If

        setDisplayNames()
    End Sub

    Private Sub CompanyGroupNameTextbox_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CompanyGroupNameTextbox.EditValueChanged

        cd.Dirty = True

        ' A blank company name is stored as Nothing, so the company box and cd.ClientInfo.Company
        ' agree on what "empty" means.
        If CompanyGroupNameTextbox.Text Is Nothing OrElse Trim(CompanyGroupNameTextbox.Text) = "" Then
            cd.ClientInfo.Company = Nothing
        Else
            cd.ClientInfo.Company = CompanyGroupNameTextbox.Text
        End If

        setDisplayNames()
    End Sub

    Private Sub aFullName_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles aFullname.EditValueChanged

        ' set that quote is dirty
        cd.Dirty = True

        cd.AgentInfo.FullName = aFullname.Text

        ' parse the names and set the displaynames
        ParseNames()

        ' if we have to remember the agent's fullname, take care of it
        If RememberAgentCheckbox.Checked Then
            ' The remembered agent name follows the box only while the remember option is checked.
            ApplicationDefaultSettings.RememberAgentFullname = aFullname.Text
        End If

        setDisplayNames()

        ' but check if this name is in the database so we can retrieve their phone number
        OpenAgentPhonenumber()

    End Sub

    ''' <summary>
    ''' While the spouse box is still blank, the first keystroke typed into it gets the client's
    ''' family name added after it. For example, with client "John Doe", typing "J" makes the box "J
    ''' Doe". The caret is then put after that first character, so the user keeps typing the given
    ''' name.
    ''' </summary>
    Private Sub sFullName_EditValueChanging(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.ChangingEventArgs) Handles sFullName.EditValueChanging
        ' if spouses name is modified and it is the same as the client's last name, 
        '  make this the default spouse name
        Static suppress As Integer = 0
        Dim thisCPN As New FullNameParser

        ' do we recurse?
        If suppress <> 0 Then Exit Sub
        suppress += 1

        ' if spouse name is currently blank and client's is not
        If Trim(cFullName.Text) <> "" AndAlso Trim(e.OldValue) = "" Then
            Dim cpn As ParsedName = thisCPN.Parse(cFullName.Text)
            sFullName.Text = Trim(e.NewValue & " " & cpn.Family)
            sFullName.SelectionStart = 1
            cpn = Nothing
        End If

        suppress -= 1
    End Sub

#Region "Validation"
    ''' <summary>
    ''' The client, spouse and agent names are checked by the file-name rules in isValidFilename.
    ''' e.Cancel stays False, so a bad name only gets a beep and an error icon and the user can
    ''' still leave the field.
    ''' </summary>
    Private Sub cFullName_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles cFullName.Validating
        ' Clears any earlier error first, so a corrected name loses its icon.
        ErrorProvider1.SetError(cFullName, "")

        e.Cancel = False
        If Not isValidFilename(cFullName.Text) Then
            Beep()
            ErrorProvider1.SetError(cFullName, "Please enter a valid Client name.")
        End If
    End Sub

    Private Sub sFullname_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles sFullName.Validating
        ErrorProvider1.SetError(sFullName, "")

        e.Cancel = False
        If Not isValidFilename(sFullName.Text) Then
            Beep()
            ErrorProvider1.SetError(sFullName, "Please enter a valid Client name.")
        End If
    End Sub

    Private Sub aFullname_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles aFullname.Validating
        ErrorProvider1.SetError(aFullname, "")

        e.Cancel = False
        If Not isValidFilename(aFullname.Text) Then
            Beep()
            ErrorProvider1.SetError(aFullname, "Please enter a valid Agent name.")
        End If
    End Sub

    ''' <summary>
    ''' Returns True for an empty string and for any name that could be used as one Windows file
    ''' name. Path characters, separators, a leading dot and reserved device names are all turned
    ''' away.
    ''' </summary>
    Private Function isValidFilename(ByVal filename As String) As Boolean
        Dim c As Char
        Dim ext As String

        ' allow blank entries
        If filename = "" Then
            Return True
        End If

        ' look for maximum length
        If filename.Length >= 250 Then
            Return (False)
        End If

        ' look for invalid characters
        For Each c In Path.GetInvalidPathChars
            If filename.IndexOf(c) >= 0 Then
                Return (False)
            End If
        Next
        For Each c In Path.GetInvalidFileNameChars
            If filename.IndexOf(c) >= 0 Then
                Return (False)
            End If
        Next

        ' look for unwanted characters
        If filename.IndexOf(Path.PathSeparator) >= 0 Then
            Return False
        End If
        If filename.IndexOf(Path.AltDirectorySeparatorChar) >= 0 Then
            Return False
        End If
        If filename.IndexOf(Path.DirectorySeparatorChar) >= 0 Then
            Return False
        End If
        If filename.IndexOf(Path.VolumeSeparatorChar) >= 0 Then
            Return False
        End If

        ' look for bad extensions
        If filename.StartsWith(".") Then
            Return False
        End If

        ' determine extension and if it is a device name
        ext = Path.GetFileNameWithoutExtension(filename)
        If ext <> "" Then
            ext = ext.ToUpper()
        End If

        If ext = "CON" Or ext = "PRN" Or ext = "AUX" Or ext = "NUL" Then
            Return False
        End If

        ' Four-character names COM0 to COM9 and LPT0 to LPT9 are rejected. "COMA" passes, because
        ' "A" sorts above "9".
        If ext.Length = 4 AndAlso (ext.StartsWith("COM") Or ext.StartsWith("LPT")) Then

            If Strings.Right(ext, 1) >= "0" And Strings.Right(ext, 1) <= "9" Then 'is this a COMn or LPTn field?
                Return False
            End If

        End If
        ' otherwise, it must be a valid name, but not a path or existing file
        Return True

    End Function
#End Region

#Region "Printing"
    ''' <summary>
    ''' The toolbar item and the menu item both save a PDF. Each print action goes through
    ''' PrintAction, so the licence-number check always runs first.
    ''' </summary>
    Private Sub biPdfFile_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles biPdfFile.ItemClick
        PrintAction(Quote_Print_Dialog.PrintModeEnum.SaveAPdfFile)
    End Sub

    Private Sub miMailRecipient_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles miMailRecipient.ItemClick
        PrintAction(Quote_Print_Dialog.PrintModeEnum.EmailAPdfFile)
    End Sub

    Private Sub miPdfFile_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles miPdfFile.ItemClick
        PrintAction(Quote_Print_Dialog.PrintModeEnum.SaveAPdfFile)
    End Sub

#End Region

    ''' <summary>
    ''' Only a Cancel from the save prompt, or from the save dialog after a Yes, keeps the form
    ''' open. No, or any other answer, goes on to save the settings and close.
    ''' </summary>
    Private Sub Mainform_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        ' getActiveQuote here to set the currently active client/quote
        ' we need this to set this correctly because of Validating Events
        If FoundNewVersion Then Exit Sub
        ' Makes the quote focused in the tree the active one before checking for unsaved changes,
        ' so the check and any save apply to the quote the user is looking at.
        getActiveQuote(tlQuotes.FocusedNode(0))

        ' check for unsaved changes
        Select Case SaveChanges("close the software")
            Case DialogResult.Cancel
                e.Cancel = True
                Exit Sub
            Case DialogResult.Yes
                If SaveClientDialog() = DialogResult.Cancel Then
                    e.Cancel = True
                    Exit Sub
                End If
            Case Else
                ' nothing to do
        End Select

        'close the MRU if necessary
        SaveCompanyGroupNamesMRU()

        ' conditions not to be saved: age, commission, branding, fullname, company/group name, 
        ' remember agent info - fullname, license number, phone number

        'save last left, top, width and height
        Try
            ' The first quote's state becomes the default state next time. A failure anywhere in
            ' this block, including at this line, skips the rest of the settings save without
            ' stopping the close.
            ApplicationDefaultSettings.DefaultApplicationState = cd.Quotes.Item(0).ClientInputs.State
            ApplicationDefaultSettings.LastWindowState = Me.WindowState
            ' Switching back to Normal before reading the bounds stores the restored size and
            ' place rather than the maximized one. The real state was already stored just above,
            ' and checkTopLocation reads both.
            Me.WindowState = FormWindowState.Normal
            ApplicationDefaultSettings.LastWindowLeft = Me.Left
            ApplicationDefaultSettings.LastWindowTop = Me.Top
            ApplicationDefaultSettings.LastWindowWidth = Me.Width
            ApplicationDefaultSettings.LastWindowHeight = Me.Height
            ApplicationDefaultSettings.LastDockVisibility = dpNavigate.Visibility
            ApplicationDefaultSettings.LastDockWidth = dpNavigate.Width
            SaveApplicationDefaultSettings()
        Catch ex As Exception
            ' there was some problem saving the settings
        End Try

        e.Cancel = False

    End Sub

#End Region

#Region "Remember Client Settings"

    ''' <summary>
    ''' Switching the option on copies the current agent name, phone number and licence number into
    ''' the settings. Switching it off leaves the last stored values in place.
    ''' </summary>
    Private Sub RememberAgentCheckbox_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RememberAgentCheckbox.CheckedChanged
        ApplicationDefaultSettings.RememberAgentChecked = RememberAgentCheckbox.Checked

        If ApplicationDefaultSettings.RememberAgentChecked Then
            ApplicationDefaultSettings.RememberAgentFullname = aFullname.Text
            ApplicationDefaultSettings.RememberAgentPhoneNumber = AgentPhonenumberTextbox.Text
            ApplicationDefaultSettings.RememberAgentLicenseNumber = AgentLicenseNumberTextbox.Text
        End If
    End Sub

#End Region

#Region "Helper functions"
    ''' <summary>
    ''' Turns a FileAs string back into "Given Family" order. For example, "Doe, John &amp; Jane"
    ''' splits into "Doe" and "John &amp; Jane", the part after "&amp;" is dropped, and the result
    ''' is "John Doe".
    ''' </summary>
    Private Function getClientNameFromFileAs(ByVal s As String) As String
        ' take a fileas string and derive the displayAsName
        Dim first As String = ""
        Dim last As String = ""
        Dim displayAsName As String = ""

        If s.Contains(",") Then
            ' something other than last name pops up first
            ' get the last name first
            first = Strings.Left(s, s.IndexOf(","))
            last = Strings.Right(s, Len(s) - (s.IndexOf(",") + 1))
            first = first.Trim
            last = last.Trim
            If last.Contains("&") Then
                last = Strings.Left(last, last.IndexOf("&"))
                last = Trim(last)
            End If
            displayAsName = last + " " + first
            displayAsName = displayAsName.Trim
        Else
            ' With no comma, the text before "&" is taken as the name. For example, "John & Jane"
            ' gives "John", and a string with neither mark is returned as it is.
            If s.Contains("&") Then
                ' there's a name attached to the fileas string
                ' simply assume this is the firstname
                displayAsName = Strings.Left(s, s.IndexOf("&"))
                displayAsName = Trim(displayAsName)
            Else
                displayAsName = s
            End If
        End If

        Return displayAsName
    End Function

    ''' <summary>
    ''' Returns the spouse's display name from a couple FileAs, or "" when there is no "&amp;". For
    ''' example, "Doe, John &amp; Jane" gives "Jane Doe" using the client's family name, "Doe, John
    ''' &amp; Roe, Jane" gives "Jane Roe", and "John &amp; Jane" gives "Jane".
    ''' </summary>
    Private Function getSpouseNameFromFileAs(ByVal s As String) As String
        ' take a fileas string and derive the displayAsName of the spouse
        Dim first As String = ""
        Dim last As String = ""
        Dim displayAsName As String = ""

        ' a little tricky here as string could take on 3 forms:
        ' "Last, First"   indicating no spouse
        ' "Last, First & First"  indicating spouse first name only
        ' "Last, First & Last, First"  showing full name spouse and client
        ' if there are both clientname and spouse name units in the fileas
        If s.Contains("&") Then
            ' spouse name (at least part of it) exists
            If s.Contains(",") Then  ' full spouse name
                ' something other than last name pops up first
                ' get the spouse last name first
                first = Strings.Left(s, s.IndexOf(","))
                last = Strings.Right(s, Len(s) - (s.IndexOf(",") + 1))
                first = first.Trim
                last = last.Trim

                ' Everything after the "&" is the spouse's part. A comma in it means the spouse
                ' has a family name of their own, and getClientNameFromFileAs reorders that part.
                If last.Contains("&") Then
                    last = Strings.Right(last, Len(last) - (last.IndexOf("&") + 1))
                    last = Trim(last)
                End If

                If last.Contains(",") Then
                    ' indicates full spouse name
                    last = getClientNameFromFileAs(last)
                    displayAsName = last
                Else
                    displayAsName = last + " " + first
                End If
                displayAsName = displayAsName.Trim
            Else
                ' there's a name attached to the fileas string
                ' simply assume this is the partial spouse name (first name)
                displayAsName = Strings.Right(s, Len(s) - (s.IndexOf("&") + 1))
                displayAsName = Trim(displayAsName)
            End If
        Else
            displayAsName = ""
        End If
        Return displayAsName
    End Function
#End Region

#Region "Agent Funtions"
    ''' <summary>
    ''' Turns the agent's FileAs back into "Given Family" order. It reverses the three-part
    ''' parseFileAs. For example, "Smith, Ann Marie" gives "Ann Marie Smith", and text without a
    ''' comma is returned as it is.
    ''' </summary>
    Private Function getAgentNameFromFileAs(ByVal s As String) As String
        ' take a fileas string and derive the displayAsName of the agent
        Dim first As String = ""
        Dim last As String = ""
        Dim displayAsName As String = ""

        If s.Contains(",") Then
            ' something other than last name pops up first
            ' get the last name first
            first = Strings.Left(s, s.IndexOf(","))
            last = Strings.Right(s, Len(s) - (s.IndexOf(",") + 1))
            first = first.Trim
            last = last.Trim
            displayAsName = last + " " + first
            displayAsName = displayAsName.Trim
        Else
            displayAsName = s
        End If

        Return displayAsName
    End Function

    ''' <summary>
    ''' Opens the agent search dialog after giving the user a chance to save or cancel. If an agent
    ''' is picked, their FileAs is converted back to the typed name form, placed in the agent box,
    ''' and the phone lookup runs.
    ''' </summary>
    Private Sub aFullname_ButtonClick(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles aFullname.ButtonClick

        Dim qfa As Quote_Find_Agent
        Dim agentname As String

        ' bring up a new modal dialog for searching the agent database
        qfa = New Quote_Find_Agent

        ' getActiveQuote here to set the currently active client/quote
        getActiveQuote(tlQuotes.FocusedNode(0))

        ' check for unsaved changes
        Select Case SaveChanges("select a different Agent")
            Case DialogResult.Cancel
                qfa.Dispose()
                Exit Sub
            Case DialogResult.Yes
                If SaveClientDialog() = DialogResult.Cancel Then
                    qfa.Dispose()
                    Exit Sub
                End If
            Case Else
                ' nothing to do
        End Select

        ' pass database infomation to the modal dialog
        qfa.ApplicationDefaultSettings = Me.ApplicationDefaultSettings

        ' pass the default location of the agent name
        qfa.AgentFileAs = cd.AgentInfo.FileAs

        ' pass the default location of the spouse name
        qfa.FileAs = cd.FileAs

        ' show the modal dialog and wait for it
        Dim dr As DialogResult = qfa.ShowDialog


        If dr = DialogResult.OK Then

            ' pass back information to the cd.AgnetInfo area
            agentname = qfa.AgentFileAs
            ' parse the agentname
            agentname = getAgentNameFromFileAs(agentname)
            ' The name goes into the box in "Given Family" form, so the parser reads it the same
            ' way as a typed name.
            aFullname.Text = agentname

            ' set the names
            setDisplayNames()

            ' but check if this name is in the database so we can retrieve their phone number
            OpenAgentPhonenumber()

            ' set dirty bit
            cd.Dirty = True

        End If

        ' destroy the modal dialog
        qfa.Dispose()
        qfa = Nothing

    End Sub

    ''' <summary>
    ''' A Friend member, so code elsewhere in the assembly can mark the quote as changed.
    ''' </summary>
    Friend Sub makeDirty()
        cd.Dirty = True
    End Sub

#End Region

#Region "RibbonForm Controls Options (a couple of soft add-ons)"
    Private Sub BarLargeButtonItem1_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarLargeButtonItem1.ItemClick
        ' A click on the large button opens its drop-down popup, so the button works only as a
        ' menu.
        CType(e.Link, DevExpress.XtraBars.BarButtonItemLink).ShowPopup()
    End Sub

    Private Sub BarButtonItem3_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem33.ItemClick
        Quote_Utilities.launchAgentGuide()
    End Sub

    ''' <summary>
    ''' Builds a print preview of the layout control as the user sees it. It restores the window and
    ''' widens it so that the whole inputs area fits, then puts back the original width and window
    ''' state.
    ''' </summary>
    Private Sub BarButtonItem4_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem4.ItemClick
        Dim localLink As PrintableComponentLink = New PrintableComponentLink(New PrintingSystem())
        Dim originalWidth As Integer
        Dim originalWindowState As FormWindowState

        ' Restore the window then stretch its width to get the best shot of what user sees.
        originalWindowState = Me.WindowState
        Me.WindowState = FormWindowState.Normal
        originalWidth = Me.Width
        ' The new width is the inputs control's offset inside the form plus 1010 scaled pixels,
        ' which is just wider than the 975 or 980 used in checkTopLocation.
        Me.Width = mainPanel.Left + Quote_Inputs_Universal.Left + 1010 * DPIX
        ' Refresh and DoEvents let the widened layout be painted before the component is captured
        ' into the document.
        Me.Refresh()
        Application.DoEvents()
        localLink.Component = Me.LayoutControl1

        ' Set margins to be very minimum so that more information can be printed
        localLink.Margins.Bottom = 25
        localLink.Margins.Top = 25
        localLink.Margins.Left = 2
        localLink.Margins.Right = 25


        localLink.CreateDocument()

        ' Shrinks the document so that it fits one page wide.
        localLink.PrintingSystem.Document.AutoFitToPagesWidth = 1
        ' Compose
        Dim uLF As New UserLookAndFeel(Me)
        uLF.SetSkinStyle("Mainform")
        localLink.ShowPreview(uLF)

        ' Set mainform back to how the user last sees it
        Me.Width = originalWidth
        Me.WindowState = originalWindowState
    End Sub

    ''' <summary>
    ''' Switches the premium table on or off. The caption and icon always show the action the next
    ''' click will do.
    ''' </summary>
    Private Sub BarCheckItem1_CheckedChanged(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarCheckItem1.CheckedChanged
        Dim senderBar As BarCheckItem = sender
        Dim senderChecked As Boolean = senderBar.Checked
        If senderChecked Then
            senderBar.Caption = "Hide Premium Table"
            senderBar.Glyph = gridiconon.Image
            ' When the table is shown, the window only grows, to at least 840 scaled pixels. When
            ' it is hidden, the window is set to exactly 715 scaled pixels, even if the user had
            ' made it taller.
            If Me.Height < 840 * DPIY Then Me.Height = 840 * DPIY ' make it higher so that the table looks right
        Else
            senderBar.Caption = "Show Premium Table"
            senderBar.Glyph = gridiconoff.Image
            Me.Height = 715 * DPIY
        End If

        ' show or hide the table - tell the controls that view changed
        Quote_Inputs_Universal.ShowHideGrid(senderChecked)
        ' The inputs control is told about the new view first and then recalculated, so the values
        ' fit the changed layout.
        Quote_Inputs_Universal.Recalculate()

    End Sub


#End Region

#Region "Event Helper Functions"

    ''' <summary>
    ''' Checks the licence-number rule and then hands over to PrintActionIndividual. In Arkansas and
    ''' California, if the first quote has no agent licence number, the user is told and nothing is
    ''' printed, saved or mailed.
    ''' </summary>
    Private Sub PrintAction(ByVal pm As Quote_Print_Dialog.PrintModeEnum)

        ' for certain states, we need the agent's license number for printing
        If Quote_Inputs_Universal.getQ(0).State = MoORateEngine.Enums.State.Arkansas OrElse _
            Quote_Inputs_Universal.getQ(0).State = MoORateEngine.Enums.State.California Then

            ' The state name is used only to fill in the message text.
            Dim statename As String = ""
            Select Case Quote_Inputs_Universal.getQ(0).State
                Case MoORateEngine.Enums.State.Arkansas
                    statename = "Arkansas"
                Case MoORateEngine.Enums.State.California
                    statename = "California"
            End Select

            ' update the AgentLicenseNumber field
            CheckAgentLicenseNumber()

            ' The field is checked again after CheckAgentLicenseNumber has had a chance to fill
            ' it.
            If AgentLicenseNumberTextbox.Text Is Nothing OrElse Trim(AgentLicenseNumberTextbox.Text) = "" Then
                AgentLicenseNumberTextbox.DoValidate()
                ' The 100 ms timer is switched on just before the modal message box and switched
                ' off right after it. The message box keeps the form's timers running while it is
                ' open, so the timer can fire then.
                AgentLicenseNumberTimer.Interval = 100 ' enable this timer to wait a bit so that focus does not set later than we want it to
                AgentLicenseNumberTimer.Enabled = True
                MsgBox("In " & statename & _
                       ", the Agent License Number is required on the proposal printout.  Please enter your Agent License Number on the main input screen.", MsgBoxStyle.Critical Or MsgBoxStyle.OkOnly, "ElbeVia® Solutions")
                AgentLicenseNumberTimer.Enabled = False
                ' The licence box is made visible so the user can enter the number before trying
                ' again.
                AgentLicenseNumberTextbox.Visible = True
                Exit Sub
            End If
        End If

        ' all states other than AR & CA have no problem
        PrintActionIndividual(pm)

    End Sub

#End Region

End Class
