Imports DevExpress.XtraBars.Docking
Imports DevExpress.XtraBars.Docking2010.Views.WindowsUI
Imports DevExpress.XtraBars.Docking2010.Views
Imports DevExpress.LookAndFeel
Imports DevExpress.XtraEditors.Filtering
Imports System.Runtime.InteropServices
Imports System.Threading
Imports System.ComponentModel
Imports System.ComponentModel.Design
Imports DevExpress.Utils.Drawing
Imports DevExpress.UserSkins
Imports DevExpress.Skins
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraBars
Imports DevExpress.Data
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.Data.Filtering
Imports DevExpress.Utils.Menu
Imports DevExpress.XtraBars.Helpers
Imports DevExpress.XtraTab

Partial Public Class Mainform
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Application Default Settings Variables"
#End Region
    Private an As Boolean

#Region "FOM - Agent and Client Quotes"
#Region "Set Look And Feel"
    ''' <summary>
    ''' Walks a control tree and pins each recognised DevExpress control to the given skin. Each
    ''' matched control opts out of the default look and feel, so later changes to the
    ''' application-wide skin no longer reach it. Editors, the tree list, the popup container and
    ''' panels also pass the skin on to their child controls.
    ''' </summary>
    Private Sub SetLookAndFeel(ByVal control As Control, ByVal skinName As String)
        ' The main panel and everything inside it are skipped entirely, so that subtree keeps
        ' following the application-wide skin set by SetTheme.
        If control.Name = "mainPanel" Then Return
        ' Select Case compares the exact runtime type, so a class derived from a listed editor
        ' does not match its base type's case. Such a control falls to Case Else, which only
        ' visits its children.
        Select Case control.GetType
            Case GetType(DevExpress.XtraEditors.ButtonEdit)
                Dim e As DevExpress.XtraEditors.ButtonEdit = TryCast(control, DevExpress.XtraEditors.ButtonEdit)
                If Not e Is Nothing Then
                    e.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
                    e.LookAndFeel.UseDefaultLookAndFeel = False
                    e.LookAndFeel.SetSkinStyle(skinName)
                End If
                If e.Controls IsNot Nothing Then
                    For Each subControl As Control In e.Controls
                        Me.SetLookAndFeel(subControl, skinName)
                    Next
                End If
            Case GetType(DevExpress.XtraEditors.MRUEdit)
                Dim e As DevExpress.XtraEditors.MRUEdit = TryCast(control, DevExpress.XtraEditors.MRUEdit)
                If Not e Is Nothing Then
                    e.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
                    e.LookAndFeel.UseDefaultLookAndFeel = False
                    e.LookAndFeel.SetSkinStyle(skinName)
                End If
                If e.Controls IsNot Nothing Then
                    For Each subControl As Control In e.Controls
                        Me.SetLookAndFeel(subControl, skinName)
                    Next
                End If
            Case GetType(DevExpress.XtraEditors.TextEdit)
                Dim e As DevExpress.XtraEditors.TextEdit = TryCast(control, DevExpress.XtraEditors.TextEdit)
                If Not e Is Nothing Then
                    e.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
                    e.LookAndFeel.UseDefaultLookAndFeel = False
                    e.LookAndFeel.SetSkinStyle(skinName)
                End If
                If e.Controls IsNot Nothing Then
                    For Each subControl As Control In e.Controls
                        Me.SetLookAndFeel(subControl, skinName)
                    Next
                End If
            Case GetType(DevExpress.XtraEditors.CheckEdit)
                Dim e As DevExpress.XtraEditors.CheckEdit = TryCast(control, DevExpress.XtraEditors.CheckEdit)
                If Not e Is Nothing Then
                    e.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
                    e.LookAndFeel.UseDefaultLookAndFeel = False
                    e.LookAndFeel.SetSkinStyle(skinName)
                End If
                If e.Controls IsNot Nothing Then
                    For Each subControl As Control In e.Controls
                        Me.SetLookAndFeel(subControl, skinName)
                    Next
                End If
            ' Buttons are themed, but their child controls are not visited.
            Case GetType(DevExpress.XtraEditors.SimpleButton)
                Dim e As DevExpress.XtraEditors.SimpleButton = TryCast(control, DevExpress.XtraEditors.SimpleButton)
                If Not e Is Nothing Then
                    e.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
                    e.LookAndFeel.UseDefaultLookAndFeel = False
                    e.LookAndFeel.SetSkinStyle(skinName)
                End If
            Case GetType(DevExpress.XtraTreeList.TreeList)
                Dim e As DevExpress.XtraTreeList.TreeList = TryCast(control, DevExpress.XtraTreeList.TreeList)
                If Not e Is Nothing Then
                    e.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
                    e.LookAndFeel.UseDefaultLookAndFeel = False
                    e.LookAndFeel.SetSkinStyle(skinName)
                End If
                If e.Controls IsNot Nothing Then
                    For Each subControl As Control In e.Controls
                        Me.SetLookAndFeel(subControl, skinName)
                    Next
                End If
            ' For the popup container, panel and label, only the skin name is set. Style is left
            ' as it was, unlike in the editor cases above.
            Case GetType(DevExpress.XtraBars.PopupControlContainer)
                Dim e As DevExpress.XtraBars.PopupControlContainer = TryCast(control, DevExpress.XtraBars.PopupControlContainer)
                If Not e Is Nothing Then
                    e.LookAndFeel.UseDefaultLookAndFeel = False
                    e.LookAndFeel.SkinName = skinName
                End If
                If e.Controls IsNot Nothing Then
                    For Each subControl As Control In e.Controls
                        Me.SetLookAndFeel(subControl, skinName)
                    Next
                End If
            Case GetType(DevExpress.XtraEditors.PanelControl)
                Dim e As DevExpress.XtraEditors.PanelControl = TryCast(control, DevExpress.XtraEditors.PanelControl)
                If Not e Is Nothing Then
                    e.LookAndFeel.UseDefaultLookAndFeel = False
                    e.LookAndFeel.SkinName = skinName
                End If
                If e.Controls IsNot Nothing Then
                    For Each subControl As Control In e.Controls
                        Me.SetLookAndFeel(subControl, skinName)
                    Next
                End If
            ' Labels, like buttons, end the recursion at this control.
            Case GetType(DevExpress.XtraEditors.LabelControl)
                Dim e As DevExpress.XtraEditors.LabelControl = TryCast(control, DevExpress.XtraEditors.LabelControl)
                If Not e Is Nothing Then
                    e.LookAndFeel.UseDefaultLookAndFeel = False
                    e.LookAndFeel.SkinName = skinName
                End If
            ' Controls of unlisted types keep their own look. The walk continues into their
            ' children, so recognised controls nested inside plain containers are still reached.
            Case Else
                For Each subControl As Control In control.Controls
                    Me.SetLookAndFeel(subControl, skinName)
                Next
                Return
        End Select
    End Sub
    ''' <summary>
    ''' Maps a product to its skin. The plain and _WISE variants of Secure and Custom share one
    ''' theme each, and any other product leaves the current skin unchanged. Layout of the input
    ''' panel is suspended during the switch, so the skin change does not lay it out again before
    ''' ResumeLayout.
    ''' </summary>
    Public Sub SetProductTheme(ByVal product As PrivoVex.Enums.Product)
        Quote_Inputs_Universal.SuspendLayout()
        Select Case product
            Case PrivoVex.Enums.Product.Secure, PrivoVex.Enums.Product.Secure_WISE
                SetTheme(Themes.Secure)
            Case PrivoVex.Enums.Product.Custom, PrivoVex.Enums.Product.Custom_WISE
                SetTheme(Themes.Custom)
            Case PrivoVex.Enums.Product.Universal
                SetTheme(Themes.Universal)
        End Select
        Quote_Inputs_Universal.ResumeLayout()
    End Sub
    ''' <summary>
    ''' Translates a Themes value into the exact skin name handed to the skin engine. A value with
    ''' no case here returns the initial empty string. For example, Themes.DarkSide gives "Dark
    ''' Side" with a space, so each spelling must match the registered skin name character for
    ''' character.
    ''' </summary>
    Private Function getThemeName(ByVal theTheme As Themes) As String
        Dim themeName As String = ""
        Select Case theTheme
            Case Themes.Mainform
                themeName = "Mainform"
            Case Themes.Secure
                themeName = "Secure"
            Case Themes.Custom
                themeName = "Custom"
            Case Themes.Universal
                themeName = "Universal"
            Case Themes.Black
                themeName = "Black"
            Case Themes.Blue
                themeName = "Blue"
            Case Themes.Blueprint
                themeName = "Blueprint"
            Case Themes.Caramel
                themeName = "Caramel"
            Case Themes.Coffee
                themeName = "Coffee"
            Case Themes.DarkSide
                themeName = "Dark Side"
            Case Themes.Darkroom
                themeName = "Darkroom"
            Case Themes.DevExpressDarkStyle
                themeName = "DevExpress Dark Style"
            Case Themes.DevExpressStyle
                themeName = "DevExpress Style"
            Case Themes.Foggy
                themeName = "Foggy"
            Case Themes.GlassOceans
                themeName = "Glass Oceans"
            Case Themes.HighContrast
                themeName = "High Contrast"
            Case Themes.iMaginary
                themeName = "iMaginary"
            Case Themes.Lilian
                themeName = "Lilian"
            Case Themes.LiquidSky
                themeName = "Liquid Sky"
            Case Themes.LondonLiquidSky
                themeName = "London Liquid Sky"
            Case Themes.McSkin
                themeName = "McSkin"
            Case Themes.Metropolis
                themeName = "Metropolis"
            Case Themes.MetropolisDark
                themeName = "Metropolis Dark"
            Case Themes.MoneyTwins
                themeName = "Money Twins"
            Case Themes.Office2007Black
                themeName = "Office 2007 Black"
            Case Themes.Office2007Blue
                themeName = "Office 2007 Blue"
            Case Themes.Office2007Green
                themeName = "Office 2007 Green"
            Case Themes.Office2007Pink
                themeName = "Office 2007 Pink"
            Case Themes.Office2007Silver
                themeName = "Office 2007 Silver"
            Case Themes.Office2010Black
                themeName = "Office 2010 Black"
            Case Themes.Office2010Blue
                themeName = "Office 2010 Blue"
            Case Themes.Office2010Silver
                themeName = "Office 2010 Silver"
            Case Themes.Office2013
                themeName = "Office 2013"
            Case Themes.Office2013DarkGray
                themeName = "Office 2013 Dark Gray"
            Case Themes.Office2013LightGray
                themeName = "Office 2013 Light Gray"
            Case Themes.Pumpkin
                themeName = "Pumpkin"
            Case Themes.Seven
                themeName = "Seven"
            Case Themes.SevenClassic
                themeName = "Seven Classic"
            Case Themes.Sharp
                themeName = "Sharp"
            Case Themes.SharpPlus
                themeName = "Sharp Plus"
            Case Themes.Springtime
                themeName = "Springtime"
            Case Themes.Stardust
                themeName = "Stardust"
            Case Themes.Summer2008
                themeName = "Summer 2008"
            Case Themes.TheAsphaltWorld
                themeName = "The Asphalt World"
            Case Themes.Valentine
                themeName = "Valentine"
            Case Themes.VS2010
                themeName = "VS2010"
            Case Themes.Whiteprint
                themeName = "Whiteprint"
            Case Themes.Xmas2008Blue
                themeName = "Xmas 2008 Blue"
        End Select
        Return themeName
    End Function
    ''' <summary>
    ''' Changes the application-wide default skin. This reaches every control still using the
    ''' default look and feel. Controls pinned by SetLookAndFeel keep their own skin.
    ''' </summary>
    Private Sub SetTheme(ByVal i As Themes)
        Dim themeName As String = getThemeName(i)
        DevExpress.LookAndFeel.UserLookAndFeel.Default.SetSkinStyle(themeName)
    End Sub


#End Region
    ''' <summary>
    ''' Asks only when the document is dirty, and turns the message box answer into the matching
    ''' DialogResult one for one. A clean document returns No, which the callers treat as "carry on
    ''' without saving". The callers stop on Cancel and run SaveClientDialog on Yes, and every other
    ''' answer lets the switch proceed.
    ''' </summary>
    Private Function SaveChanges(ByVal desiredaction As String) As DialogResult
        If cd.Dirty Then
            Select Case MsgBox("Before you " & desiredaction & ", do you want to save your changes to the current Client?", MsgBoxStyle.AbortRetryIgnore Or MsgBoxStyle.Question Or MsgBoxStyle.OkCancel, "Save Current Changes? - ElbeVia® Solutions")
                Case MsgBoxResult.Ok
                    Return DialogResult.OK
                Case MsgBoxResult.Cancel
                    Return DialogResult.Cancel
                Case MsgBoxResult.Yes
                    Return DialogResult.Yes
                Case MsgBoxResult.No
                    Return DialogResult.No
                Case MsgBoxResult.Abort
                    Return DialogResult.Abort
                Case MsgBoxResult.Retry
                    Return DialogResult.Retry
                Case MsgBoxResult.Ignore
                    Return DialogResult.Ignore
            End Select
        End If
        Return DialogResult.No
    End Function
    Private Sub CreateBlankClientDocument()
        Try
            ' Syncs the focused quote row into the document before the dirty check. If no row is
            ' focused, or anything in this block throws, the exception is swallowed and a blank
            ' document is still created.
            getActiveQuote(CType(tlQuotes.FocusedNode(0), String))
            Select Case Me.SaveChanges("create a new Client")
                Case DialogResult.Cancel
                    ' Return inside the Try leaves the whole method, so the current document is
                    ' kept.
                    Return
                Case DialogResult.Yes
                    ' Cancelling the save dialog abandons the switch. A save that runs falls
                    ' through and builds the new document.
                    If Me.SaveClientDialog = DialogResult.Cancel Then
                        Return
                    End If
            End Select
        Catch ex As Exception

        End Try

        cd = Nothing
        ' The old document is dropped before getDefaultQuote fills the new one, so nothing from
        ' the previous client carries over.
        cd = New ClientDocument()
        getDefaultQuote()
        ' Load the software settings and agent as the default for the new client
        If ApplicationDefaultSettings.RememberAgentChecked Then
            cd.AgentInfo.FullName = ApplicationDefaultSettings.RememberAgentFullname
            cd.AgentInfo.PhoneNumber = ApplicationDefaultSettings.RememberAgentPhoneNumber
            cd.AgentInfo.LicenseNumber = ApplicationDefaultSettings.RememberAgentLicenseNumber
        End If
        setDisplayNames()
        OpenAgentPhonenumber()
        ' Finally uncheck the dirty flag (the below line looks weird, but this code gets run twice for each new file, so we need to reset it each time)
        cd.Dirty = False
    End Sub

    Private Sub OpenDocumentDialog()
        ' Unlike CreateBlankClientDocument, there is no Try here, so an exception from
        ' getActiveQuote or SaveClientDialog reaches the caller.
        Dim QOC As New Quote_Open_Client

        getActiveQuote(CType(tlQuotes.FocusedNode(0), String))
        ' checking to see if the document has been modified
        Select Case Me.SaveChanges("open a different Client")
            Case DialogResult.Cancel
                Return
            Case DialogResult.Yes
                If Me.SaveClientDialog = DialogResult.Cancel Then
                    Return
                End If
        End Select
        ' Prefills the open dialog with the current settings and folder names, so it starts at the
        ' current agent and client.
        QOC.ApplicationDefaultSettings = ApplicationDefaultSettings
        QOC.AgentFileAs = cd.AgentInfo.FileAs
        QOC.FileAs = cd.FileAs
        If QOC.ShowDialog() = DialogResult.OK Then
            ' Builds root\AgentFileAs\FileAs\FileAs.MCSQUOTE. For example, with agent folder
            ' "AgentA" and client folder "ClientB", the file read is
            ' <root>\AgentA\ClientB\ClientB.MCSQUOTE. SaveClientDialog builds the same path, so
            ' both must change together.
            Dim QuotefileName As String = ApplicationDefaultSettings.DefaultLocationForQuotes

            QuotefileName = IO.Path.Combine(QuotefileName, QOC.AgentFileAs)
            QuotefileName = IO.Path.Combine(QuotefileName, QOC.FileAs)
            QuotefileName = IO.Path.Combine(QuotefileName, QOC.FileAs & ".MCSQUOTE")
            ' A chosen client folder that has no quote file produces a new default document named
            ' from the folder names, rather than an error.
            If IO.File.Exists(QuotefileName) Then
                OpenDocument(QuotefileName)
            Else
                ' Client file doesn't exist, create a new one with default options
                CreateBlankClientDocument()
                ' Then set the names in the quote
                cFullName.Text = getClientNameFromFileAs(QOC.FileAs)
                sFullName.Text = getSpouseNameFromFileAs(QOC.FileAs)
                aFullname.Text = getAgentNameFromFileAs(QOC.AgentFileAs)
                ' Notify the user a quote didn't exist and a default was created
                MsgBox("This client does not have a saved ElbeVia® Solutions quote." + vbNewLine + vbNewLine + "A quote with the default settings has been created instead.", MsgBoxStyle.Information, "ElbeVia® Solutions")
            End If
            ' Runs after both branches, so the display names and agent phone reflect either the
            ' opened document or the newly built default one.
            setDisplayNames()
            OpenAgentPhonenumber()

            ' Finally uncheck the dirty flag (the below line looks weird, but this code gets run twice for each new file, so we need to reset it each time)
            cd.Dirty = False
        End If
        QOC = Nothing
    End Sub
    ''' <summary>
    ''' Checks all three fields without stopping at the first failure, so every bad name gets its
    ''' own error mark and a single beep sounds for the lot. Returns True only when all three pass
    ''' isValidFilename.
    ''' </summary>
    Private Function checkAgentAndClientNames() As Boolean
        Dim OK As Boolean = True
        ErrorProvider1.SetError(cFullName, "")
        ErrorProvider1.SetError(sFullName, "")
        ErrorProvider1.SetError(aFullName, "")
        ' Check to make sure filenames are valid
        If Not isValidFilename(cFullName.Text) Then
            ErrorProvider1.SetError(cFullName, "Please enter a valid Client name.")

            OK = False
        End If
        If Not isValidFilename(sFullName.Text) Then
            ErrorProvider1.SetError(sFullName, "Please enter a valid Client name.")

            OK = False
        End If
        If Not isValidFilename(aFullName.Text) Then
            ErrorProvider1.SetError(aFullName, "Please enter a valid Agent name.")

            OK = False
        End If
        If Not OK Then Beep()
        Return OK
    End Function
    ''' <summary>
    ''' Shows the progress form modelessly, starts its timer, and then blocks here, pumping window
    ''' messages until the form's DialogResult becomes OK. Because DoEvents runs other UI events
    ''' during the wait, clicks or edits can re-enter this form's handlers while the progress form
    ''' is up.
    ''' </summary>
    Private Sub FakeSave()
        ' Display fake progress bar
        Dim qspb As New Quote_Progress_Bar_Save
        qspb.Show()
        qspb.Timer1.Enabled = True
        Do Until qspb.DialogResult = DialogResult.OK
            Application.DoEvents()
        Loop
        qspb = Nothing
    End Sub
    ''' <summary>
    ''' Returns Yes when the document was saved and Cancel when the names are invalid, the user
    ''' backs out or the save fails. Callers use Cancel to abandon whatever they were about to do.
    ''' The file path follows the same root\agent\client\client.MCSQUOTE layout that
    ''' OpenDocumentDialog reads.
    ''' </summary>
    Private Function SaveClientDialog() As DialogResult
        Dim RetValue As DialogResult = Windows.Forms.DialogResult.Cancel
        getActiveQuote(CType(tlQuotes.FocusedNode(0), String))
        ' First make sure the names are valid
        If Not checkAgentAndClientNames() Then
            MsgBox("Please check the Agent and Client names.  There is most likely an illegal character in one of the names." + vbNewLine + vbNewLine + "Since the Agent and Client names are used in folder and filenames, the names cannot contain some special characters:  / \ : * ? "" > < |", MsgBoxStyle.Critical, "ElbeVia® Solutions")
            Return DialogResult.Cancel
        End If
        ' An empty agent or client folder name means the document has never been saved, so the
        ' user picks the names in the save dialog first.
        If cd.AgentInfo.FileAs = "" Or cd.FileAs = "" Then
            'This document has not been saved yet.  Display dialog
            Dim newSCAD As New Quote_Save_Client
            newSCAD.ApplicationDefaultSettings = ApplicationDefaultSettings
            newSCAD.ClientFullname = cd.ClientInfo.FullName
            newSCAD.SpouseFullname = cd.SpouseInfo.FullName
            newSCAD.AgentFullname = cd.AgentInfo.FullName
            newSCAD.AgentFileAs = cd.AgentInfo.FileAs
            newSCAD.FileAs = cd.FileAs
            If newSCAD.ShowDialog() = Windows.Forms.DialogResult.OK Then
                ' Save the document here:
                RetValue = DialogResult.Yes
                ' The dialog's choices are written back into the document before the path is
                ' built, so the folders come from what the user confirmed.
                cd.ClientInfo.FullName = newSCAD.ClientFullname
                cd.SpouseInfo.FullName = newSCAD.SpouseFullname
                cd.AgentInfo.FullName = newSCAD.AgentFullname
                cd.FileAs = newSCAD.FileAs
                cd.AgentInfo.FileAs = newSCAD.AgentFileAs
                setDisplayNames()
                OpenAgentPhonenumber()

                Dim Quotefilename As String = ApplicationDefaultSettings.DefaultLocationForQuotes
                Quotefilename = IO.Path.Combine(Quotefilename, cd.AgentInfo.FileAs)
                Quotefilename = IO.Path.Combine(Quotefilename, cd.FileAs)

                ' A missing folder is created first, and then the same save steps run as in the
                ' existing-folder branch.
                If Not IO.Directory.Exists(Quotefilename) Then
                    Try
                        IO.Directory.CreateDirectory(Quotefilename)
                        Quotefilename = IO.Path.Combine(Quotefilename, cd.FileAs & ".MCSQUOTE")
                        If Not SaveDocument(Quotefilename) Then Return DialogResult.Cancel
                        FakeSave()
                        ' Both dirty flags are cleared only after SaveDocument and the progress
                        ' display finish. A failed save or an exception skips these lines, leaving
                        ' both flags set, and Cancel is returned.
                        cd.Dirty = False
                        Quote_Inputs_Universal.ChangedSinceLoaded = False

                    Catch ex As Exception
                        MsgBox("An error occurred while saving." & vbCrLf & vbCrLf & ex.Message, MsgBoxStyle.Critical, "ElbeVia" & ChrW(174) & " Solutions")
                        RetValue = DialogResult.Cancel
                    End Try
                Else
                    Try
                        Quotefilename = IO.Path.Combine(Quotefilename, cd.FileAs & ".MCSQUOTE")
                        If Not SaveDocument(Quotefilename) Then Return DialogResult.Cancel
                        FakeSave()
                        cd.Dirty = False
                        Quote_Inputs_Universal.ChangedSinceLoaded = False
                    Catch ex As Exception
                        MsgBox("An error occurred while saving." & vbCrLf & vbCrLf & ex.Message, MsgBoxStyle.Critical, "ElbeVia" & ChrW(174) & " Solutions")
                        RetValue = DialogResult.Cancel
                    End Try
                End If
            Else
                ' Return falses
                RetValue = DialogResult.Cancel
            End If
        Else
            ' This is an existing document, just save it
            Dim Quotefilename As String = ApplicationDefaultSettings.DefaultLocationForQuotes
            Quotefilename = IO.Path.Combine(Quotefilename, cd.AgentInfo.FileAs)
            Quotefilename = IO.Path.Combine(Quotefilename, cd.FileAs)
            If Not IO.Directory.Exists(Quotefilename) Then
                ' A saved document whose agent/client folder pair is missing needs confirmation
                ' before the folders are created. Declining returns Cancel and writes nothing.
                If MsgBox("Do you want to create this new Agent/Client combination?" & vbNewLine & vbNewLine & "Agent: " & cd.AgentInfo.FileAs & vbNewLine & "Client: " & cd.FileAs & vbNewLine & vbNewLine, MsgBoxStyle.OkCancel Or MsgBoxStyle.Question, "Create Agent-Client? - ElbeVia® Solutions") = MsgBoxResult.Ok Then
                    RetValue = DialogResult.Yes
                    Try
                        IO.Directory.CreateDirectory(Quotefilename)
                        Quotefilename = IO.Path.Combine(Quotefilename, cd.FileAs & ".MCSQUOTE")
                        If Not SaveDocument(Quotefilename) Then Return DialogResult.Cancel
                        FakeSave()
                        cd.Dirty = False
                        Quote_Inputs_Universal.ChangedSinceLoaded = False
                    Catch ex As Exception
                        MsgBox("An error occurred while saving." & vbCrLf & vbCrLf & ex.Message, MsgBoxStyle.Critical, "ElbeVia" & ChrW(174) & " Solutions")
                        RetValue = DialogResult.Cancel
                    End Try
                Else
                    RetValue = DialogResult.Cancel
                End If
            Else
                ' Yes is set before the save attempt; a failed save returns Cancel instead.
                RetValue = DialogResult.Yes
                Try
                    Quotefilename = IO.Path.Combine(Quotefilename, cd.FileAs & ".MCSQUOTE")
                    If Not SaveDocument(Quotefilename) Then Return DialogResult.Cancel
                    FakeSave()
                    cd.Dirty = False
                    Quote_Inputs_Universal.ChangedSinceLoaded = False
                Catch ex As Exception
                    MsgBox("An error occurred while saving." & vbCrLf & vbCrLf & ex.Message, MsgBoxStyle.Critical, "ElbeVia" & ChrW(174) & " Solutions")
                    RetValue = DialogResult.Cancel
                End Try
            End If
        End If
        Return RetValue
    End Function
#Region "Print Click"
    ''' <summary>
    ''' Counts the selected quotes and treats one as good only when both its client and spouse
    ''' premiums carry Err.None. It returns True to go ahead: either everything is valid, or the
    ''' user accepted building only the valid ones. It returns False when nothing valid is selected
    ''' or the user cancels.
    ''' </summary>
    Private Function CheckForErrorsBeforePrinting() As Boolean
        Dim BadQuotes As Integer = 0
        Dim GoodQuotes As Integer = 0
        Dim x As Integer = 0
        Dim QuoteIndex As Integer
        Dim BadQuoteTxt As String = ""
        Dim GoodQuoteTxt As String = ""
        Dim ErrString As String = ""
        Do Until x > tlQuotes.Selection.Count - 1
            ' The row's first cell is the quote key, which getIndexOfQuote turns into a position
            ' in cd.Quotes.
            QuoteIndex = getIndexOfQuote(CType(tlQuotes.Selection(x)(0), String))
            ' VB's And does not short-circuit, so both premiums' error codes are always read.
            If cd.Quotes(QuoteIndex).ClientPremium.ErrorMessage.Code = PrivoVex.Err.None And _
            cd.Quotes(QuoteIndex).SpousePremium.ErrorMessage.Code = PrivoVex.Err.None Then
                GoodQuotes += 1
            Else
                BadQuotes += 1
            End If
            x += 1
        Loop
        ' Mixed case. For example, with 3 selected and 1 bad, the text reads "One of the quotes
        ' (out of the 3 ...)", and since 2 are good it continues with the plural "only the valid
        ' quotes will be built". OK returns True.
        If GoodQuotes > 0 And BadQuotes > 0 Then
            If BadQuotes = 1 Then
                ErrString = "One of the quotes (out of the " & (GoodQuotes + BadQuotes).ToString & " you are trying to build) has an invalid option selected."
            Else
                ErrString = "There are " & BadQuotes.ToString & " quotes (out of the " & (GoodQuotes + BadQuotes).ToString & " you are trying to build) that have invalid options selected."
            End If
            ErrString = ErrString & vbNewLine & vbNewLine
            If GoodQuotes = 1 Then
                ErrString = ErrString & "If you continue, only the valid quote will be built."
            Else
                ErrString = ErrString & "If you continue, only the valid quotes will be built."
            End If
            If MsgBox(ErrString, MsgBoxStyle.Critical Or MsgBoxStyle.OkCancel Or MsgBoxStyle.Question, "ElbeVia® Solutions") = MsgBoxResult.Ok Then
                Return True
            Else
                Return False
            End If
        ElseIf GoodQuotes = 0 Then
            If BadQuotes = 1 Then
                ErrString = "The quote you are trying to build has an invalid option selected.  Please correct the error and try again."
            Else
                ErrString = "All the quotes you are trying to build have invalid options selected.  Please correct the errors and try again."
            End If
            MsgBox(ErrString, MsgBoxStyle.Critical, "ElbeVia® Solutions")
            Return False
        Else
            Return True
        End If

    End Function
    ''' <summary>
    ''' Print, preview and e-mail differ only in the mode they hand to PrintAction.
    ''' </summary>
    Private Sub biPrint_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles biPrint.ItemClick
        PrintAction(Quote_Print_Dialog.PrintModeEnum.PrintQuote)
    End Sub

    Private Sub biPrintPreview_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles biPrintPreview.ItemClick
        PrintAction(Quote_Print_Dialog.PrintModeEnum.PrintPreview)
    End Sub
    ''' <summary>
    ''' ItemIndex is cast straight to Themes, so the nth list entry selects the Themes member whose
    ''' value is n, and the list order must follow the enum. An index of -1 means nothing is
    ''' selected and is ignored.
    ''' </summary>
    Private Sub BarListItem1_ListItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ListItemClickEventArgs) Handles BarListItem1.ListItemClick
        If BarListItem1.ItemIndex > -1 Then
            SetTheme(CType(BarListItem1.ItemIndex, Themes))
        End If
    End Sub
    ''' <summary>
    ''' Uses the same index-to-Themes mapping, but passes the value to setMainTheme instead of
    ''' SetTheme.
    ''' </summary>
    Private Sub BarListItem2_ListItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ListItemClickEventArgs) Handles BarListItem2.ListItemClick
        If BarListItem2.ItemIndex > -1 Then
            setMainTheme(CType(BarListItem2.ItemIndex, Themes))
        End If
    End Sub
    ''' <summary>
    ''' The field is reset to Nothing after the modal dialog closes, so each click builds a fresh
    ''' form. State and product are taken from the first quote via getQ(0).
    ''' </summary>
    Private Sub DumpCoreRatesButton_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles DumpCoreRatesButton.ItemClick
        If DumpCoreRates Is Nothing Then
            DumpCoreRates = New Quote_Debug_Dump_Core_Rates
        End If
        DumpCoreRates.State = Quote_Inputs_Universal.getQ(0).State
        DumpCoreRates.Product = Quote_Inputs_Universal.getQ(0).Product
        DumpCoreRates.ShowDialog()
        DumpCoreRates = Nothing
    End Sub
    Private Sub DebugInputOutputButton_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles DebugInputOutputButton.ItemClick
        Quote_Inputs_Universal.DisplayDebugInputOutput()
    End Sub
#End Region
#End Region
    ''' <summary>
    ''' The subject carries Application.ProductVersion. Any failure to start the mail client is
    ''' shown in a message box instead of being passed up.
    ''' </summary>
    Private Sub LaunchEmailToSupport()
        Try
            StartDefaultMail("support@quotes.example", "", "ElbeVia® Solutions - Experience and Suggestions v." & Application.ProductVersion, "", "")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub biMailRecipient_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles biMailRecipient.ItemClick
        PrintAction(Quote_Print_Dialog.PrintModeEnum.EmailAPdfFile)
    End Sub

    Private Sub BarButtonItem1_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem1.ItemClick
        LaunchEmailToSupport()
    End Sub
    ''' <summary>
    ''' Fires for an edit in any column and stores the new value as that quote's description,
    ''' marking the document dirty. The node Id is used directly as the index into cd.Quotes, so
    ''' tree nodes must be created in the same order as the quotes list, with no gaps.
    ''' </summary>
    Public Sub UpdateDescription(ByVal sender As System.Object, ByVal e As DevExpress.XtraTreeList.CellValueChangedEventArgs) Handles tlQuotes.CellValueChanged
        cd.Dirty = True
        cd.Quotes(e.Node.Id).Description = e.Value.ToString
    End Sub

End Class
