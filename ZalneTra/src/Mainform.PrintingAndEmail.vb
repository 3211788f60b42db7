Option Strict On
Imports DevExpress.XtraReports.UI

Partial Public Class Mainform
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Module Level Variables and Properties"

#End Region

#Region "Printing and Emailing methods"
    ''' <summary>
    ''' PrintActionIndividual is the single entry point for printing, previewing, emailing and
    ''' saving. It checks the names, loads the focused quote and runs the error check, then builds
    ''' one combined report and sends it to the output routine for the chosen mode. Because
    ''' buildReport takes the mode ByRef, the mode picked in the print dialog replaces the requested
    ''' one before the Select Case runs.
    ''' </summary>
    Private Sub PrintActionIndividual(ByVal pm As Quote_Print_Dialog.PrintModeEnum)
        If Not checkAgentAndClientNames() Then
            MsgBox("Please check the Agent and Client names.  There is most likely an illegal character in one of the names." & vbNewLine & vbNewLine & "Since the Agent and Client names are used in folder and filenames, the names cannot contain some special characters:  / \ : * ? "" > < |", MsgBoxStyle.Critical, "ElbeVia® Solutions")
            Exit Sub
        End If

        ' The focused quote is loaded first so that CheckForErrorsBeforePrinting checks that
        ' quote.
        getActiveQuote(CStr(tlQuotes.FocusedNode.Item(0)))
        If Not CheckForErrorsBeforePrinting() Then
            Exit Sub
        End If

        ' The progress form is created once and reused. buildReport needs it before it shows the
        ' print dialog.
        If qpb Is Nothing Then qpb = New Quote_Progress_Bar()
        qpb.titlelabel.Text = "Building Report..."
        Dim mainReport As report_all_quotes = buildReport(pm)
        ' buildReport resets the DialogResult to None. If the user cancels the print dialog, it
        ' stays None and mainReport is Nothing, so the selected routine still runs; each routine
        ' then does nothing because it checks for a Nothing report.
        If qpb.DialogResult <> Windows.Forms.DialogResult.Cancel Then
            Select Case pm
                Case Quote_Print_Dialog.PrintModeEnum.PrintQuote
                    qpb.titlelabel.Text = "Printing..."
                    qpb.statuslabel.Text = "Please wait..."
                    qpb.Update()
                    PrintIt(mainReport)
                Case Quote_Print_Dialog.PrintModeEnum.PrintPreview
                    qpb.titlelabel.Text = "Previewing..."
                    qpb.statuslabel.Text = "Please wait..."
                    qpb.Update()
                    PrintPreviewIt(mainReport)
                Case Quote_Print_Dialog.PrintModeEnum.EmailAPdfFile
                    qpb.titlelabel.Text = "Creating Email..."
                    qpb.statuslabel.Text = "Please wait..."
                    qpb.Update()
                    EmailIt(mainReport)
                Case Quote_Print_Dialog.PrintModeEnum.SaveAPdfFile
                    qpb.titlelabel.Text = "Creating PDF..."
                    qpb.statuslabel.Text = "Please wait..."
                    qpb.Update()
                    PdfIt(mainReport)
            End Select
        End If
        mainReport = Nothing

        ' The progress form is hidden on every path, including a cancel or a report that was never
        ' built.
        qpb.Hide()
        Application.DoEvents()
    End Sub
    ''' <summary>
    ''' The progress form is hidden and pending messages are processed before printing, so the form
    ''' is not left showing while the report prints. Any exception thrown by Print is caught, and
    ''' its message is shown to the user.
    ''' </summary>
    Private Sub PrintIt(ByVal rpt As report_all_quotes)
        qpb.Hide()
        Application.DoEvents()
        If rpt IsNot Nothing Then
            Try
                DirectCast(rpt, DevExpress.XtraReports.IReport).Print()
            Catch ex As Exception
                MsgBox("The report could not be printed." & vbNewLine & vbNewLine & ex.Message, MsgBoxStyle.Critical, "ElbeVia® Solutions")
            End Try
        End If
    End Sub

    ''' <summary>
    ''' The string "Mainform" is passed as the skin name both to the shared look-and-feel object and
    ''' to the preview form.
    ''' </summary>
    Private Sub PrintPreviewIt(ByVal rpt As report_all_quotes)
        'Open the report in preview mode.
        Dim programName As String = "Mainform"

        ' Because this local is Static, the look-and-feel object is created on the first preview
        ' and reused for later ones.
        Static userLookAndFeel As DevExpress.LookAndFeel.UserLookAndFeel = Nothing
        If userLookAndFeel Is Nothing Then
            userLookAndFeel = New DevExpress.LookAndFeel.UserLookAndFeel(Me)
        End If
        userLookAndFeel.SetSkinStyle(programName)

        If rpt IsNot Nothing Then
            ' The Using block disposes the tool after the modal preview closes, and mainReportTool
            ' is set to Nothing just before that happens.
            Using tool As New DevExpress.XtraReports.UI.ReportPrintTool(rpt)
                tool.PreviewForm.LookAndFeel.SetSkinStyle(programName)


                mainReportTool = tool
                tool.PreviewForm.PrintingSystem.ShowMarginsWarning = False
                ' Preview commands are addressed by numeric code cast to PrintingSystemCommand.
                ' Every code in this block is hidden except the single one set to All.
                tool.PreviewForm.PrintingSystem.SetCommandVisibility(CType(8, DevExpress.XtraPrinting.PrintingSystemCommand), DevExpress.XtraPrinting.CommandVisibility.None)
                tool.PreviewForm.PrintingSystem.SetCommandVisibility(CType(62, DevExpress.XtraPrinting.PrintingSystemCommand), DevExpress.XtraPrinting.CommandVisibility.None)
                tool.PreviewForm.PrintingSystem.SetCommandVisibility(CType(63, DevExpress.XtraPrinting.PrintingSystemCommand), DevExpress.XtraPrinting.CommandVisibility.None)
                tool.PreviewForm.PrintingSystem.SetCommandVisibility(CType(58, DevExpress.XtraPrinting.PrintingSystemCommand), DevExpress.XtraPrinting.CommandVisibility.None)
                tool.PreviewForm.PrintingSystem.SetCommandVisibility(CType(57, DevExpress.XtraPrinting.PrintingSystemCommand), DevExpress.XtraPrinting.CommandVisibility.None)
                tool.PreviewForm.PrintingSystem.SetCommandVisibility(CType(27, DevExpress.XtraPrinting.PrintingSystemCommand), DevExpress.XtraPrinting.CommandVisibility.None)
                tool.PreviewForm.PrintingSystem.SetCommandVisibility(CType(28, DevExpress.XtraPrinting.PrintingSystemCommand), DevExpress.XtraPrinting.CommandVisibility.None)
                tool.PreviewForm.PrintingSystem.SetCommandVisibility(CType(32, DevExpress.XtraPrinting.PrintingSystemCommand), DevExpress.XtraPrinting.CommandVisibility.None)
                tool.PreviewForm.PrintingSystem.SetCommandVisibility(CType(29, DevExpress.XtraPrinting.PrintingSystemCommand), DevExpress.XtraPrinting.CommandVisibility.None)
                tool.PreviewForm.PrintingSystem.SetCommandVisibility(CType(37, DevExpress.XtraPrinting.PrintingSystemCommand), DevExpress.XtraPrinting.CommandVisibility.None)
                tool.PreviewForm.PrintingSystem.SetCommandVisibility(CType(33, DevExpress.XtraPrinting.PrintingSystemCommand), DevExpress.XtraPrinting.CommandVisibility.None)
                tool.PreviewForm.PrintingSystem.SetCommandVisibility(CType(36, DevExpress.XtraPrinting.PrintingSystemCommand), DevExpress.XtraPrinting.CommandVisibility.None)
                tool.PreviewForm.PrintingSystem.SetCommandVisibility(CType(31, DevExpress.XtraPrinting.PrintingSystemCommand), DevExpress.XtraPrinting.CommandVisibility.None)
                tool.PreviewForm.PrintingSystem.SetCommandVisibility(CType(34, DevExpress.XtraPrinting.PrintingSystemCommand), DevExpress.XtraPrinting.CommandVisibility.None)
                tool.PreviewForm.PrintingSystem.SetCommandVisibility(CType(42, DevExpress.XtraPrinting.PrintingSystemCommand), DevExpress.XtraPrinting.CommandVisibility.None)
                tool.PreviewForm.PrintingSystem.SetCommandVisibility(CType(39, DevExpress.XtraPrinting.PrintingSystemCommand), DevExpress.XtraPrinting.CommandVisibility.None)
                tool.PreviewForm.PrintingSystem.SetCommandVisibility(CType(43, DevExpress.XtraPrinting.PrintingSystemCommand), DevExpress.XtraPrinting.CommandVisibility.None)
                tool.PreviewForm.PrintingSystem.SetCommandVisibility(CType(46, DevExpress.XtraPrinting.PrintingSystemCommand), DevExpress.XtraPrinting.CommandVisibility.None)
                tool.PreviewForm.PrintingSystem.SetCommandVisibility(CType(41, DevExpress.XtraPrinting.PrintingSystemCommand), DevExpress.XtraPrinting.CommandVisibility.None)
                tool.PreviewForm.PrintingSystem.SetCommandVisibility(CType(44, DevExpress.XtraPrinting.PrintingSystemCommand), DevExpress.XtraPrinting.CommandVisibility.None)
                tool.PreviewForm.PrintingSystem.SetCommandVisibility(CType(25, DevExpress.XtraPrinting.PrintingSystemCommand), DevExpress.XtraPrinting.CommandVisibility.All)
                tool.PreviewForm.PrintingSystem.SetCommandVisibility(CType(1, DevExpress.XtraPrinting.PrintingSystemCommand), DevExpress.XtraPrinting.CommandVisibility.None)
                tool.PreviewForm.PrintingSystem.SetCommandVisibility(CType(23, DevExpress.XtraPrinting.PrintingSystemCommand), DevExpress.XtraPrinting.CommandVisibility.None)
                tool.PreviewForm.PrintingSystem.SetCommandVisibility(CType(24, DevExpress.XtraPrinting.PrintingSystemCommand), DevExpress.XtraPrinting.CommandVisibility.None)
                tool.PreviewForm.PrintingSystem.SetCommandVisibility(CType(4, DevExpress.XtraPrinting.PrintingSystemCommand), DevExpress.XtraPrinting.CommandVisibility.None)
                tool.PreviewForm.PrintingSystem.SetCommandVisibility(CType(26, DevExpress.XtraPrinting.PrintingSystemCommand), DevExpress.XtraPrinting.CommandVisibility.None)
                tool.PreviewForm.LookAndFeel.UseWindowsXPTheme = False
                tool.PreviewForm.LookAndFeel.UseDefaultLookAndFeel = False
                tool.PreviewForm.LookAndFeel.SetSkinStyle(programName)
                tool.PreviewForm.PrintBarManager.AllowCustomization = False
                tool.PreviewForm.PrintBarManager.AllowMoveBarOnToolbar = False

                Dim mainmenu As DevExpress.XtraBars.Bar = Nothing
                Dim secondbar As DevExpress.XtraBars.Bar = Nothing
                Dim statusbar As DevExpress.XtraBars.Bar = Nothing
                ' The bars are sorted by role. Any bar that is neither the main menu nor the
                ' status bar is stored in secondbar, so if there are several toolbars, the last
                ' one in the collection wins.
                For Each bar As DevExpress.XtraBars.Bar In tool.PreviewForm.PrintBarManager.Bars
                    If bar.IsMainMenu = True Then
                        mainmenu = bar
                    ElseIf bar.IsStatusBar = True Then
                        statusbar = bar
                    Else
                        secondbar = bar
                    End If
                Next

                ' The code assumes the preview has both a main menu and a toolbar bar. If either
                ' is missing, it will be Nothing when these lines run.
                secondbar.Manager.AllowCustomization = False
                secondbar.Manager.AllowQuickCustomization = False
                secondbar.Manager.Controller.LookAndFeel.UseDefaultLookAndFeel = False
                secondbar.Manager.Controller.LookAndFeel.SetSkinStyle(programName)
                secondbar.Manager.LargeIcons = False
                ' With UseWholeRow off, the menu and the toolbar can share dock row 0. The menu is
                ' placed at column 0 and the toolbar at column 200, which puts the toolbar to the
                ' right of the menu.
                mainmenu.CanDockStyle = DevExpress.XtraBars.BarCanDockStyle.Top
                mainmenu.Appearance.Font = New System.Drawing.Font("Tahoma", 10)
                mainmenu.OptionsBar.UseWholeRow = False
                mainmenu.DockRow = 0
                mainmenu.DockCol = 0
                mainmenu.ApplyDockRowCol()
                secondbar.CanDockStyle = DevExpress.XtraBars.BarCanDockStyle.Top
                secondbar.OptionsBar.UseWholeRow = False
                secondbar.DockRow = 0
                secondbar.DockCol = 200
                secondbar.ApplyDockRowCol()

                ' The progress form is hidden and the main form brought forward before the preview
                ' opens, so the preview does not appear behind them.
                qpb.Hide()
                Me.BringToFront()
                Application.DoEvents()

                tool.PreviewForm.SaveState = False
                Dim WorkingArea As Rectangle = Screen.PrimaryScreen.WorkingArea
                tool.PreviewForm.TopMost = True

                ' The width and height set here become the restore size. The form then opens
                ' maximized and topmost, owned by this form.
                tool.PreviewForm.Width = 920
                tool.PreviewForm.Height = WorkingArea.Height
                tool.PreviewForm.Top = 0
                tool.PreviewForm.WindowState = System.Windows.Forms.FormWindowState.Maximized


                tool.PreviewForm.Owner = Me

                ' Two more commands run by numeric code before the preview is shown; the second
                ' one receives True as its argument.
                tool.PreviewForm.PrintControl.ExecCommand(CType(15, DevExpress.XtraPrinting.PrintingSystemCommand))
                tool.PreviewForm.PrintControl.ExecCommand(CType(10, DevExpress.XtraPrinting.PrintingSystemCommand), New Object() {True})
                tool.PreviewForm.Text = "ElbeVia® Solutions - Preview"
                ' ShowPreviewDialog is modal, so the lines after it run only once the user closes
                ' the preview.
                tool.ShowPreviewDialog(Me, userLookAndFeel)
                mainReportTool = Nothing
            End Using
        End If

    End Sub
    ''' <summary>
    ''' EmailIt exports the report to a timestamped PDF in the user's temp folder and opens the
    ''' default mail client with that file attached. The subject and the file name both use the same
    ''' timestamp.
    ''' </summary>
    Private Sub EmailIt(ByVal rpt As report_all_quotes)
        Dim clientname As String
        Dim emailsubject As String
        Dim thetime As DateTime = Now
        If rpt IsNot Nothing Then
            emailsubject = getEmailSubject(cd.FileAs, thetime)
            clientname = System.IO.Path.GetTempPath()
            clientname = System.IO.Path.Combine(clientname, getPdfFilename(cd.FileAs, thetime))

            Try
                ' If the export throws, the exception is caught and shown to the user, and the file
                ' check below then skips starting the mail client.
                rpt.ExportToPdf(clientname)
            Catch ex As Exception
                MsgBox("The PDF file for the email could not be created." & vbNewLine & vbNewLine & ex.Message, MsgBoxStyle.Critical, "ElbeVia® Solutions")
            End Try
            qpb.Hide()
            Application.DoEvents()

            Try
                If System.IO.File.Exists(clientname) Then
                    StartDefaultMail("", "", emailsubject, "", clientname)
                End If
            Catch ex As Exception
                MsgBox("The default email program could not be started." & vbNewLine & vbNewLine & ex.Message, MsgBoxStyle.Critical, "ElbeVia® Solutions")
            End Try
        End If
    End Sub
    Private Sub PdfIt(ByVal rpt As report_all_quotes)
        Dim pathforsavingfile As String
        Dim usedefaultpath As Boolean
        Dim thetime As DateTime = Now
        If rpt IsNot Nothing Then
            If ApplicationDefaultSettings.DefaultLocationForQuotes = "" _
               Or cd.AgentInfo.FileAs = "" Or cd.FileAs = "" Then
                'use the last used folder if no application default path has been set or if agent or client does not have a name assigned yet
                pathforsavingfile = getPdfFilename("", thetime)
                pathforsavingfile = System.IO.Path.Combine(SavePDFInitialDirectory, pathforsavingfile)
                usedefaultpath = False
            Else
                pathforsavingfile = ApplicationDefaultSettings.DefaultLocationForQuotes
                pathforsavingfile = System.IO.Path.Combine(pathforsavingfile, cd.AgentInfo.FileAs)
                pathforsavingfile = System.IO.Path.Combine(pathforsavingfile, cd.FileAs)
                pathforsavingfile = System.IO.Path.Combine(pathforsavingfile, getPdfFilename(cd.FileAs, thetime))
                usedefaultpath = True
            End If

            qpb.Hide()
            Application.DoEvents()

            SavePdfDialog.FileName = System.IO.Path.GetFileName(pathforsavingfile)
            SavePdfDialog.InitialDirectory = System.IO.Path.GetDirectoryName(pathforsavingfile)
            ' The chosen folder is remembered only for saves that did not use the default path. A
            ' default-path save recomputes its folder every time.
            If SavePdfDialog.ShowDialog() = Windows.Forms.DialogResult.OK Then
                If usedefaultpath = False Then
                    SavePDFInitialDirectory = System.IO.Path.GetDirectoryName(SavePdfDialog.FileName)
                End If
                Try
                    ' If ExportToPdf throws, the exception is caught and the user is told that the
                    ' save failed.
                    rpt.ExportToPdf(SavePdfDialog.FileName)
                Catch ex As Exception
                    MsgBox("The PDF file could not be saved." & vbNewLine & vbNewLine & ex.Message, MsgBoxStyle.Critical, "ElbeVia® Solutions")
                End Try
            End If
        End If
    End Sub
    ''' <summary>
    ''' The file name is built as "&lt;client&gt; - &lt;label&gt; - MM-dd-yyyy hh.mmtt.pdf". An
    ''' empty client name drops the "&lt;client&gt; - " prefix. The time is in 12-hour form and
    ''' lower-cased, so 15:05 becomes "03.05pm".
    ''' </summary>
    Private Function getPdfFilename(ByVal clientname As String, ByVal thetime As DateTime) As String
        Dim datestr As String
        Dim timestr As String
        getPdfFilename = ""
        With thetime
            datestr = Format(thetime, "MM-dd-yyyy")
            timestr = LCase(Format(thetime, "hh.mmtt"))
            If clientname <> "" Then
                getPdfFilename &= clientname & " - "
            End If
            getPdfFilename &= "ElbeVia Solutions" & " - " & datestr & " " & timestr & ".pdf"
        End With
    End Function
    ''' <summary>
    ''' The subject uses the same date and time format as the PDF name. The client name is inserted
    ''' as "for &lt;client&gt; - " only when it is not empty, and the text also ends in ".pdf".
    ''' </summary>
    Private Function getEmailSubject(ByVal clientname As String, ByVal thetime As DateTime) As String
        Dim datestr As String
        Dim timestr As String
        getEmailSubject = ""
        With thetime
            datestr = Format(thetime, "MM-dd-yyyy")
            timestr = LCase(Format(thetime, "hh.mmtt"))
            getEmailSubject &= "ElbeVia® Solutions "
            If clientname <> "" Then
                getEmailSubject &= "for " & clientname & " - "
            End If
            getEmailSubject &= datestr & " " & timestr & ".pdf"
        End With
    End Function

    ''' <summary>
    ''' This gives the progress bar its maximum. The count is 3 per selected quote when the quote
    ''' page is checked, and 0 otherwise. For example, 4 selected quotes with the quote page checked
    ''' give 12.
    ''' </summary>
    Private Function numberOfReportsSelected() As Integer
        Dim NumReports As Integer = 0
        If qpd.showQuotePage.Checked Then
            NumReports += 1
        End If
        NumReports = NumReports * tlQuotes.Selection.Count
        'Total number of reports is 3 X number of pages selected
        Return NumReports * 3
    End Function
    ''' <summary>
    ''' buildReport shows the print dialog and turns each selected quote into a quoteToPrint. It
    ''' then has generateIllustrations combine them into one report. It returns Nothing if the
    ''' dialog is cancelled or no quote is valid, and it writes the dialog's final mode back through
    ''' pm.
    ''' </summary>
    Private Function buildReport(ByRef pm As Quote_Print_Dialog.PrintModeEnum) As report_all_quotes
        Dim allstuff As New Collection
        Dim savev As Integer
        Dim savew As Integer
        Dim q1 As quoteToPrint
        buildReport = Nothing

        getActiveQuote(CStr(tlQuotes.FocusedNode.Item(0)))
        ' If nothing is selected, the focused node is added, so at least one quote is always
        ' printed.
        If tlQuotes.Selection.Count = 0 Then
            tlQuotes.Selection.Add(tlQuotes.FocusedNode)
        End If

        If qpd Is Nothing Then qpd = New Quote_Print_Dialog()
        qpd.PrintMode = pm
        qpd.ApplicationDefaultSettings = ApplicationDefaultSettings
        ' The cancel state left from an earlier run is cleared, so it cannot stop this build.
        qpb.DialogResult = Windows.Forms.DialogResult.None
        qpb.ReportProgressBar.Position = 0
        qpb.ReportProgressBar.Properties.Minimum = 0
        qpb.ReportProgressBar.Properties.Step = 1
        'Next we want to get the quote
        'After doing all this correctly.  I am assuming that all
        'is a go and you want to print the report
        If qpd.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            ApplicationDefaultSettings = qpd.ApplicationDefaultSettings
            qpb.ReportProgressBar.Properties.Maximum = numberOfReportsSelected()
            qpb.Show()
            Application.DoEvents()
            pm = qpd.PrintMode
            savev = 0
            ' The loop runs over the selection in order and stops early once the progress form's
            ' DialogResult becomes Cancel.
            Do While savev <= tlQuotes.Selection.Count - 1 And qpb.DialogResult <> Windows.Forms.DialogResult.Cancel
                savew = getIndexOfQuote(CStr(tlQuotes.Selection.Item(savev)(0)))
                ' A quote whose rates have errors yields Nothing and is left out of the report.
                q1 = createASampleQuote(cd.Quotes(savew))
                If Not q1 Is Nothing Then
                    q1.showWatermark = False
                    q1.showFDICDisclosure = qpd.FDICDisclosure.Checked
                    ' Only the quote at selection position 0 can carry the cover page. If that
                    ' quote is left out because of a rate error, the report has no cover page.
                    If savev = 0 Then
                        q1.show_cover_page = qpd.showCoverPage.Checked
                    Else
                        q1.show_cover_page = False
                    End If
                    If AgentLicenseNumberTextbox Is Nothing Then
                        q1.agent_license = ""
                    Else
                        q1.agent_license = AgentLicenseNumberTextbox.Text
                    End If
                    ' The black bands are shown unless the settings ask for dark banners to be
                    ' removed.
                    q1.showBlackBands = Not ApplicationDefaultSettings.RemoveDarkReportBanners
                    q1.show_quote_page = qpd.showQuotePage.Checked
                    q1.show_alternate_1 = qpd.showAlternateInflationPage.Checked
                    q1.show_alternate_2 = qpd.showAlternateHHCALFPage.Checked
                    q1.show_inflation_projection = qpd.showInflationComparisonPage.Checked
                    q1.show_inflation_all = qpd.showInflationPremiumComparisonPage.Checked
                    q1.show_cost_of_waiting = False
                    q1.show_break_even = qpd.showBreakEvenAnalysisPage.Checked
                    allstuff.Add(q1)
                End If
                savev += 1
            Loop

            ' When every selected quote was left out, no report is assembled and the function
            ' returns Nothing.
            If allstuff.Count > 0 Then
                buildReport = generateIllustrations.assembleALLReports(allstuff, qpb)
                buildReport.Name = "ElbeVia® Solutions"
            End If
        End If
        q1 = Nothing
        allstuff = Nothing
    End Function

    ''' <summary>
    ''' createASampleQuote returns Nothing unless both the client premium and the spouse premium
    ''' have no error code. The constructor is given placeholder labels, and the names and agent
    ''' details are then copied from cd.
    ''' </summary>
    Private Function createASampleQuote(ByVal q As Quote) As quoteToPrint
        Dim q1 As quoteToPrint
        createASampleQuote = Nothing
        If q.ClientPremium.ErrorMessage.Code = MoORateEngine.Err.None _
           And q.SpousePremium.ErrorMessage.Code = MoORateEngine.Err.None Then
            'Set Quote to print on
            q1 = New quoteToPrint(q.ClientOptions, q.SpouseOptions, "", "", "", "Client 1", "", "Client 2", "", "")
            q1.quoteName = q.Description
            q1.agent_name = cd.AgentInfo.FullName
            q1.agent_phone = cd.AgentInfo.PhoneNumber
            q1.client_1_first_name = cd.ClientInfo.FirstName
            q1.client_1_last_name = cd.ClientInfo.LastName
            q1.client_2_first_name = cd.SpouseInfo.FirstName
            q1.client_2_last_name = cd.SpouseInfo.LastName
            createASampleQuote = q1
        End If
        q = Nothing
        q1 = Nothing
    End Function
    ''' <summary>
    ''' StartDefaultMail copies its arguments onto a StartDefaultEmailClient and starts it. Every
    ''' argument defaults to an empty string.
    ''' </summary>
    Public Sub StartDefaultMail(Optional ByVal [To] As String = "", Optional ByVal Cc As String = "", Optional ByVal Subject As String = "", Optional ByVal Body As String = "", Optional ByVal Attachment As String = "")
        'This code opens Default e-mail including Attachments 
        Dim Mail As New StartDefaultEmailClient
        Mail.to = [To]
        Mail.cc = Cc
        Mail.subject = Subject
        Mail.body = Body
        Mail.attachment = Attachment
        Mail.StartEmailClient()
    End Sub
#End Region

    ''' <summary>
    ''' This handler runs on every edit. When the first quote's state is Arkansas or California, the
    ''' license number is treated as required, and a blank or whitespace-only value turns the box
    ''' yellow.
    ''' </summary>
    Private Sub AgentLicenseNumberTextbox_EditValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles AgentLicenseNumberTextbox.EditValueChanged
        If Quote_Inputs_Universal.getQ(0).State = MoORateEngine.Enums.State.Arkansas _
        OrElse Quote_Inputs_Universal.getQ(0).State = MoORateEngine.Enums.State.California Then
            AgentLicenseNumberTextbox.Properties.NullValuePrompt = "Required License Number"
            If AgentLicenseNumberTextbox.Text Is Nothing _
            OrElse Trim(AgentLicenseNumberTextbox.Text) = "" Then
                AgentLicenseNumberTextbox.BackColor = Color.Yellow
            Else
                AgentLicenseNumberTextbox.BackColor = Color.White
            End If
        Else
            AgentLicenseNumberTextbox.Properties.NullValuePrompt = "Optional License Number"
            AgentLicenseNumberTextbox.BackColor = Color.White
        End If
        ' Each edit marks the document dirty. A blank or whitespace-only value is stored as
        ' Nothing, and any other text is stored as typed, without trimming.
        cd.Dirty = True
        If AgentLicenseNumberTextbox.Text Is Nothing _
        OrElse Trim(AgentLicenseNumberTextbox.Text) = "" Then
            cd.AgentInfo.LicenseNumber = Nothing
        Else
            cd.AgentInfo.LicenseNumber = AgentLicenseNumberTextbox.Text
        End If
        ' When the remember option is checked, the raw text is copied into the settings, including
        ' a blank value.
        If RememberAgentCheckbox.Checked = True Then
            ApplicationDefaultSettings.RememberAgentLicenseNumber = AgentLicenseNumberTextbox.Text
        End If
        setDisplayNames()
    End Sub

    ''' <summary>
    ''' The agent guide button has its click event handled here.
    ''' </summary>
    Private Sub SimpleButton1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles AgentGuideButton.Click
        Quote_Utilities.launchAgentGuide()
    End Sub

    ''' <summary>
    ''' If the phone box is blank or contains only whitespace, the text is set to "" and then to
    ''' Nothing, and Enabled is switched off and back on. This leaves the box empty and enabled.
    ''' </summary>
    Friend Sub CheckAgentPhoneNumber()
        If AgentPhonenumberTextbox.Text Is Nothing _
        OrElse Trim(AgentPhonenumberTextbox.Text) = "" Then
            AgentPhonenumberTextbox.Text = ""
            AgentPhonenumberTextbox.Text = Nothing
            AgentPhonenumberTextbox.Enabled = False
            AgentPhonenumberTextbox.Enabled = True
        End If
    End Sub
End Class
