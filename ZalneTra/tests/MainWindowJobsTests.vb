' Drives Mainform through its menu items, buttons, boxes and the dialogs they open, then checks
' the files written under the documents and app-data folders. Menu items are found by caption with
' a recursive search of tool strips and their drop-downs. Modal dialogs and message boxes are
' answered by a Windows Forms Timer, whose Tick runs on the UI thread while the modal loop pumps
' messages. Each test builds a GUID-based family name so it touches only its own folders, and
' removes them and the settings files in Finally.
Imports System.Drawing
Imports System.IO
Imports System.Reflection
Imports System.Windows.Forms
Imports DevExpress.XtraBars.Docking
Imports DevExpress.XtraTreeList

''' <summary>
''' The main window's jobs, through its own menus, buttons and boxes and the dialogs they open.
''' </summary>
Public Class MainWindowJobsTests

    ''' <summary>Clicks the menu or toolbar item with this caption, as the user does.</summary>
    Private Shared Sub ClickItem(c As Control, caption As String)
        Dim item = FindItem(c, caption)
        Assert.NotNull(item)
        item.PerformClick()
    End Sub

    ''' <summary>
    ''' Depth-first: a ToolStrip's own items are searched before its child controls. The first match
    ''' wins; Nothing, when no caption matches, makes ClickItem's assertion fail.
    ''' </summary>
    Private Shared Function FindItem(c As Control, caption As String) As ToolStripItem
        Dim strip = TryCast(c, ToolStrip)
        If strip IsNot Nothing Then
            Dim found = FindItem(strip.Items, caption)
            If found IsNot Nothing Then Return found
        End If
        For Each child As Control In c.Controls
            Dim found = FindItem(child, caption)
            If found IsNot Nothing Then Return found
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' The caption must match exactly, ellipsis included. Drop-down items are searched recursively,
    ''' so submenu items are found too.
    ''' </summary>
    Private Shared Function FindItem(items As ToolStripItemCollection, caption As String) As ToolStripItem
        For Each i As ToolStripItem In items
            If i.Text = caption Then Return i
            Dim d = TryCast(i, ToolStripDropDownItem)
            If d IsNot Nothing AndAlso FindItem(d.DropDownItems, caption) IsNot Nothing Then Return FindItem(d.DropDownItems, caption)
        Next
        Return Nothing
    End Function

    Private Shared Sub ClickLabel(label As Control)
        ' OnClick is protected and a plain Control has no PerformClick, so reflection raises the
        ' label's Click event.
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(label, {EventArgs.Empty})
    End Sub

    <Fact>
    Public Sub Saves_into_the_agent_and_client_folders_and_the_next_start_remembers_agent_company_and_dock()
        ' "Tst" plus eight hex digits gives a family name no existing agent folder has.
        Dim family = "Tst" & Guid.NewGuid.ToString("N").Substring(0, 8)
        Dim agentDir = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.Personal), "ElbeVia Solutions", family & ", Zoe")
        Dim clientDir = Path.Combine(agentDir, "Doe, John & Jane")
        ' No timer answers a dialog in this test, so the save has to go straight into this client
        ' folder.
        Directory.CreateDirectory(clientDir)
        Try
            Using f As New Mainform
                f.Show()
                f.cFullName.Text = "John Doe"
                f.sFullName.Text = "Jane Doe"
                f.aFullname.Text = "Zoe " & family
                f.AgentPhonenumberTextbox.Text = "555-0101"
                f.AgentLicenseNumberTextbox.Text = "L-42"
                ' Added to the drop-down list, not typed. The second window finds it as item 0, so
                ' the list is kept between starts, and Finally deletes its file.
                f.CompanyGroupNameTextbox.Properties.Items.Add("Acme Group")
                ClickItem(f, "Save Client...")
                Assert.True(File.Exists(Path.Combine(clientDir, "Doe, John & Jane.MCSQUOTE")))
                Assert.Contains("555-0101", File.ReadAllText(Path.Combine(agentDir, "AgentInfoXML.xml")))
                ClickItem(f, "New Client...")
                Assert.Equal("", f.cFullName.Text)
                Assert.Equal("Zoe " & family, f.aFullname.Text)
                f.dpNavigate.Visibility = DockVisibility.AutoHide
                ClickItem(f, "Exit")
                Assert.False(f.Visible)
            End Using
            ' The next start is a new Mainform in the same process; DoEvents lets queued start-up
            ' work run before the remembered values are checked.
            Using f As New Mainform
                f.Show()
                Application.DoEvents()
                Assert.Equal("Zoe " & family, f.aFullname.Text)
                Assert.Equal("L-42", f.AgentLicenseNumberTextbox.Text)
                Assert.Equal("Acme Group", f.CompanyGroupNameTextbox.Properties.Items(0))
                Assert.Equal(DockVisibility.AutoHide, f.dpNavigate.Visibility)
            End Using
        Finally
            Directory.Delete(agentDir, True)
            File.Delete(Path.Combine(Quote_Utilities.getUserAppDataPathWithoutVersion(), "ElbeVia Solutions.xml"))
            File.Delete(Path.Combine(Quote_Utilities.getUserAppDataPathWithoutVersion(), "CompanyGroupNamesMRU.xml"))
        End Try
    End Sub

    <Fact>
    Public Sub The_first_save_of_a_new_agent_makes_his_folder_with_the_phone_and_licence_typed()
        Dim family = "Tst" & Guid.NewGuid.ToString("N").Substring(0, 8)
        Dim agentDir = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.Personal), "ElbeVia Solutions", family & ", Zoe")
        Dim agentBoxShown = False
        Try
            ' Polls every 100 ms until the Save Client dialog is open.
            Using f As New Mainform, t As New Timer With {.Interval = 100}
                f.Show()
                f.AgentPhonenumberTextbox.Text = "555-0101"
                f.AgentLicenseNumberTextbox.Text = "L-42"
                ' Fills in the Save Client dialog, on its new-agent page, once the program has opened it.
                AddHandler t.Tick, Sub()
                                       Dim d = Application.OpenForms.OfType(Of Quote_Save_Client)().FirstOrDefault()
                                       If d Is Nothing Then Return
                                       ' Stopped first, so the dialog is filled in only once.
                                       t.Stop()
                                       d.AgentTabControl.SelectedTabPage = d.CreateNewAgent
                                       ' Recorded while the dialog is open; the assertion runs
                                       ' after Using ends.
                                       agentBoxShown = d.aFullName.Visible
                                       d.aFullName.Text = "Zoe " & family
                                       d.cFullName.Text = "John Doe"
                                       d.DialogResult = DialogResult.OK
                                   End Sub
                t.Start()
                ClickItem(f, "Save Client...")
            End Using
            Assert.True(agentBoxShown)
            ' With no client folder made beforehand, the save creates "Doe, John" from the single
            ' client name.
            Assert.True(File.Exists(Path.Combine(agentDir, "Doe, John", "Doe, John.MCSQUOTE")))
            Dim agentXml = File.ReadAllText(Path.Combine(agentDir, "AgentInfoXML.xml"))
            Assert.Contains("<PhoneNumber>555-0101</PhoneNumber>", agentXml)
            Assert.Contains("<LicenseNumber>L-42</LicenseNumber>", agentXml)
        Finally
            If Directory.Exists(agentDir) Then Directory.Delete(agentDir, True)
            File.Delete(Path.Combine(Quote_Utilities.getUserAppDataPathWithoutVersion(), "ElbeVia Solutions.xml"))
        End Try
    End Sub

    <Fact>
    Public Sub A_save_that_fails_keeps_the_client_and_is_asked_for_again_before_a_new_one()
        Dim family = "Tst" & Guid.NewGuid.ToString("N").Substring(0, 8)
        Dim agentDir = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.Personal), "ElbeVia Solutions", family & ", Zoe")
        Dim errors = 0
        ' A file where the agent's folder goes, so the folders can't be made.
        Directory.CreateDirectory(Path.GetDirectoryName(agentDir))
        File.WriteAllText(agentDir, "")
        Try
            Using f As New Mainform, t As New Timer With {.Interval = 100}
                f.Show()
                ' Fills in the Save Client dialog and answers Yes or OK to each message box.
                AddHandler t.Tick, Sub()
                                       Dim d = Application.OpenForms.OfType(Of Quote_Save_Client)().FirstOrDefault()
                                       If d IsNot Nothing Then
                                           d.AgentTabControl.SelectedTabPage = d.CreateNewAgent
                                           d.aFullName.Text = "Zoe " & family
                                           d.cFullName.Text = "John Doe"
                                           d.DialogResult = DialogResult.OK
                                       End If
                                       ' Message boxes are found by their form's class name. A box
                                       ' with one button counts as an error; boxes with more
                                       ' buttons are answered but not counted.
                                       For Each box In Application.OpenForms.Cast(Of Form)().Where(Function(x) x.GetType().Name = "MessageBoxForm").ToList()
                                           If box.Controls.OfType(Of Button)().Count() = 1 Then errors += 1
                                           box.Controls.OfType(Of Button)().First().PerformClick()
                                       Next
                                   End Sub
                t.Start()
                ' First save, through the dialog: the folders can't be made.
                ClickItem(f, "Save Client...")
                ClickItem(f, "New Client...")
                ' The failed save leaves the client's name in place after New Client is answered;
                ' two one-button boxes appeared across the save and New Client.
                Assert.Equal("John Doe", f.cFullName.Text)
                Assert.Equal(2, errors)
                ' A save into the client's folder: the file can't be written.
                File.Delete(agentDir)
                Directory.CreateDirectory(Path.Combine(agentDir, "Doe, John & Jane", "Doe, John & Jane.MCSQUOTE"))
                f.sFullName.Text = "Jane Doe"
                ClickItem(f, "Save Client...")
                ClickItem(f, "New Client...")
                Assert.Equal("Jane Doe", f.sFullName.Text)
                ' errors is never reset, so two more boxes bring it to 4.
                Assert.Equal(4, errors)
            End Using
        Finally
            ' The path may end as a file or a directory, depending on where the test stopped.
            If File.Exists(agentDir) Then File.Delete(agentDir)
            If Directory.Exists(agentDir) Then Directory.Delete(agentDir, True)
            File.Delete(Path.Combine(Quote_Utilities.getUserAppDataPathWithoutVersion(), "ElbeVia Solutions.xml"))
        End Try
    End Sub

    <Fact>
    Public Sub Names_typed_are_parsed_into_display_and_file_names()
        Dim name = Path.Combine(Path.GetTempPath(), "ZalneTraTest-" & Guid.NewGuid.ToString("N") & ".MCSQUOTE")
        Using f As New Mainform
            f.Show()
            f.cFullName.Text = "John Q. Doe"
            f.sFullName.Text = "Jane Roe"
            f.aFullname.Text = "Mary Ann Smith Jr."
            Assert.StartsWith("John Q. Doe & Jane Roe - ", f.Text)
            Assert.Equal("John", f.Quote_Inputs_Universal.cName.Text)
            Assert.Equal("Jane", f.Quote_Inputs_Universal.sName.Text)
            f.SaveDocument(name)
        End Using
        Dim xml = File.ReadAllText(name)
        File.Delete(name)
        ' FileAs puts the last name first and drops periods and suffixes: "John Q. Doe" becomes
        ' "Doe, John Q" and "Mary Ann Smith Jr." becomes "Smith, Mary Ann"; the couple is joined
        ' by an escaped ampersand.
        Assert.Contains("<FileAs>Doe, John Q &amp; Roe, Jane</FileAs>", xml)
        Assert.Contains("<FileAs>Smith, Mary Ann</FileAs>", xml)
    End Sub

    <Fact>
    Public Sub Quotes_are_added_switched_renamed_and_selected()
        Dim name = Path.Combine(Path.GetTempPath(), "ZalneTraTest-" & Guid.NewGuid.ToString("N") & ".MCSQUOTE")
        Using f As New Mainform
            f.Show()
            Dim pane = f.Quote_Inputs_Universal
            f.sbQuoteAdd.PerformClick()
            ' The added quote is left focused, so Monthly goes to quote 2 only; focusing node 0
            ' shows quote 1 still Annual.
            Assert.Equal(2, f.tlQuotes.Nodes.Count)
            pane.cModeMonthly.Checked = True
            f.tlQuotes.FocusedNode = f.tlQuotes.Nodes(0)
            Assert.Equal(Mode.Annual, pane.GetQuote().ClientInputs.Mode)
            f.tlQuotes.FocusedNode = f.tlQuotes.Nodes(1)
            Assert.Equal(Mode.Monthly, pane.GetQuote().ClientInputs.Mode)
            ' Called directly with the arguments an in-place edit of column 1 would raise; the
            ' saved XML then carries the description.
            f.UpdateDescription(f.tlQuotes, New CellValueChangedEventArgs(f.tlQuotes.Nodes(1), f.tlQuotes.Columns(1), "Monthly plan"))
            ClickLabel(f.SelectAllQuotes)
            Assert.Equal(2, f.tlQuotes.Selection.Count)
            ClickLabel(f.SelectOneQuote)
            Assert.Equal(1, f.tlQuotes.Selection.Count)
            f.SaveDocument(name)
        End Using
        Dim xml = File.ReadAllText(name)
        File.Delete(name)
        Assert.Contains("<Description>Monthly plan</Description>", xml)
    End Sub

    <Fact>
    Public Sub The_licence_number_is_asked_for_in_California_and_the_premium_table_toggles()
        Using f As New Mainform
            f.Show()
            Dim q = f.Quote_Inputs_Universal.GetQuote()
            q.ClientInputs.State = State.California
            q.SpouseInputs.State = State.California
            f.Quote_Inputs_Universal.setQuote(q)
            f.AgentLicenseNumberTextbox.Text = "x"
            f.AgentLicenseNumberTextbox.Text = ""
            ' Typing "x" and clearing it raises a change with an empty value; in California the
            ' empty box then turns yellow with a required prompt.
            Assert.Equal(Color.Yellow, f.AgentLicenseNumberTextbox.BackColor)
            Assert.Equal("Required License Number", f.AgentLicenseNumberTextbox.Properties.NullValuePrompt)
            ClickItem(f, "Show Premium Table")
            Assert.Equal("Hide Premium Table", f.BarCheckItem1.Caption)
            Assert.True(f.Height >= 840)
            ClickItem(f, "Hide Premium Table")
            Assert.Equal("Show Premium Table", f.BarCheckItem1.Caption)
        End Using
    End Sub

    <Fact>
    Public Sub The_agent_guide_is_written_from_the_program()
        Dim name = Path.Combine(Path.GetTempPath(), "ZalneTraTest-" & Guid.NewGuid.ToString("N") & ".pdf")
        ' A PDF starts with "%PDF", so reading the written file as text checks its header.
        Quote_Utilities.CreateFileResource("ZalneTraAgentGuideAIMGCUSA.pdf", name)
        Dim text = File.ReadAllText(name)
        File.Delete(name)
        Assert.StartsWith("%PDF", text)
    End Sub

End Class
