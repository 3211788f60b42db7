Option Explicit On
Imports DevExpress.XtraTab
Imports DevExpress.XtraEditors
Imports System.IO

''' <summary>
''' Dialog that takes agent, client and spouse names plus settings from the caller, keeps the
''' computed target folder shown in DefaultRootPath while the user edits, and leaves FileAs and
''' AgentFileAs set when it closes with OK after validation.
''' </summary>
Public Class Quote_Save_Client

    ' set these properties when the form is constructed
    Private parser As New FullNameParser
    ''' <summary>
    ''' Must be assigned before the form loads, since Load reads DefaultLocationForQuotes from it
    ''' directly.
    ''' </summary>
    Private pApplicationDefaultSettings As QuoteSoftwareSettings
    ''' <summary>
    ''' Client folder name: "Family, Given Other" for the client, optionally followed by " &amp; "
    ''' and the spouse part. Every ParseNames call that has a name to work with rewrites it.
    ''' </summary>
    Private pFileAs As String = ""
    ''' <summary>
    ''' Agent folder name. On input it picks the node to focus in Load; afterwards ParseNames
    ''' rebuilds it from pAgentFullname.
    ''' </summary>
    Private pAgentFileAs As String = ""
    Private pClientFullname As String = ""
    Private pSpouseFullname As String = ""
    Private pAgentFullname As String = ""

    Private Sub Quote_Save_Client_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Title combines a fixed caption with the running application's product version.
        Me.Text = String.Format("{0} - v{1} - {2}", _
                                "ElbeVia® Solutions", Application.ProductVersion, _
                                "Save Client")
        ' The focus-change handler and ParseNames both rewrite pAgentFullname and pAgentFileAs, so
        ' the caller's values are captured before the tree is filled and focused.
        Dim savedAgentFullname As String = pAgentFullname
        Dim savedAgentFileas As String = pAgentFileAs
        Dim node As DevExpress.XtraTreeList.Nodes.TreeListNode
        DefaultRootPath.Text = pApplicationDefaultSettings.DefaultLocationForQuotes

        ' First pass shows the path from the names the caller supplied, before the agent list
        ' exists.
        ParseNames()

        fillAgentNameTreeList()
        AgentNameTreeList.Columns(0).SortOrder = Windows.Forms.SortOrder.Ascending
        ' With no agent folders under the root, the select page is hidden and only the new-agent
        ' entry remains.
        If AgentNameTreeList.Nodes.Count = 0 Then
            SelectExistingAgent.PageVisible = False
            AgentTabControl.SelectedTabPage = CreateNewAgent
        Else
            If savedAgentFileas = "" Then
                AgentTabControl.SelectedTabPage = SelectExistingAgent
            Else
                ' A saved agent whose folder is not found is treated as a new agent, and its full
                ' name is put into the entry box.
                node = AgentNameTreeList.FindNodeByFieldValue("AgentName", savedAgentFileas)
                If node Is Nothing Then
                    AgentTabControl.SelectedTabPage = CreateNewAgent
                    aFullName.Text = savedAgentFullname
                Else
                    AgentNameTreeList.FocusedNode = node
                    ' Scrolls so the focused node sits about four rows below the top. For Id 10
                    ' the top visible index becomes 6, while Ids up to 4 leave the list at the
                    ' top.
                    If AgentNameTreeList.FocusedNode.Id > 4 Then
                        AgentNameTreeList.TopVisibleNodeIndex = AgentNameTreeList.FocusedNode.Id - 4
                    End If
                End If
            End If
        End If

        ' Setting these texts raises the edit handlers, which copy them back into the fields and
        ' recompute; the last ParseNames then refreshes the path from the final state.
        sFullName.Text = pSpouseFullname
        cFullName.Text = pClientFullname
        ParseNames()
    End Sub

    Property ApplicationDefaultSettings() As QuoteSoftwareSettings
        Set(ByVal value As QuoteSoftwareSettings)
            pApplicationDefaultSettings = value
        End Set
        Get
            Return pApplicationDefaultSettings
        End Get
    End Property

    ''' <summary>
    ''' Read in Load; the edit handlers also update the backing field live, so after close it holds
    ''' the text as last edited.
    ''' </summary>
    Property ClientFullname() As String
        Set(ByVal value As String)
            pClientFullname = value
        End Set
        Get
            Return pClientFullname
        End Get
    End Property

    Property SpouseFullname() As String
        Set(ByVal value As String)
            pSpouseFullname = value
        End Set
        Get
            Return pSpouseFullname
        End Get
    End Property

    Property AgentFullname() As String
        Set(ByVal value As String)
            pAgentFullname = value
        End Set
        Get
            Return pAgentFullname
        End Get
    End Property

    ''' <summary>
    ''' In practice an output: ParseNames overwrites it whenever any name is set. If the parser
    ''' yields Smith/John/A. for the client and Smith/Mary for the spouse, it becomes "Smith, John A
    ''' &amp; Mary".
    ''' </summary>
    Property FileAs() As String
        Set(ByVal value As String)
            pFileAs = value
        End Set
        Get
            Return pFileAs
        End Get
    End Property

    Property AgentFileAs() As String
        Set(ByVal value As String)
            pAgentFileAs = value
        End Set
        Get
            Return pAgentFileAs
        End Get
    End Property

    Private Sub client2Name_EditValueChanging(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.ChangingEventArgs) Handles sFullName.EditValueChanging
        ' Static counter guards against re-entry: assigning sFullName.Text below raises this same
        ' event again, and the nested call must return at once.
        Static Entered As Integer = 0
        Dim pName As ParsedName

        If Entered Then
            Exit Sub
        Else
            Entered += 1
        End If

        ' Acts only when the spouse box was empty and a client name exists. The first keystroke is
        ' joined with the client's family name, so typing "M" with client family "Smith" gives "M
        ' Smith", and the caret goes after the first character so typing continues before the
        ' surname.
        If Trim(cFullName.Text) <> "" Then
            If Trim(CStr(e.OldValue)) = "" Then
                pName = parser.Parse(cFullName.Text)
                sFullName.Text = Trim(CStr(e.NewValue) & " " & pName.Family)
                sFullName.SelectionStart = 1
                pName = Nothing
            End If
        End If

        Entered -= 1
    End Sub

    Private Sub fillAgentNameTreeList()
        Dim drInfo As DirectoryInfo
        Dim savedCursor As Cursor = Cursor.Current
        Cursor.Current = Cursors.WaitCursor
        Dim rootNode As DevExpress.XtraTreeList.Nodes.TreeListNode = Nothing
        Dim node As DevExpress.XtraTreeList.Nodes.TreeListNode = Nothing
        Dim eStr As Exception 'created for catching errors 

        ' Cleared first so repeated calls do not duplicate entries.
        AgentNameTreeList.Nodes.Clear()

        drInfo = New DirectoryInfo(pApplicationDefaultSettings.DefaultLocationForQuotes)

        ' Any exception while listing folders, such as a missing root, is swallowed and the list
        ' keeps whatever was added. An empty list makes Load hide the select page.
        Try

            ' Each subfolder of the quotes root becomes one top-level node (rootNode stays
            ' Nothing). The node holds the folder name for the AgentName column and the folder's
            ' last write time for Modified.
            For Each eDirInfo As DirectoryInfo In drInfo.GetDirectories

                node = AgentNameTreeList.AppendNode(New Object() {eDirInfo.Name, eDirInfo.LastWriteTime}, rootNode)

            Next
        Catch eStr

        End Try

        ' Restores the cursor saved on entry.
        Cursor.Current = savedCursor
    End Sub

    Private Sub AgentNameTreeList_FocusedNodeChanged(ByVal sender As Object, ByVal e As DevExpress.XtraTreeList.FocusedNodeChangedEventArgs) Handles AgentNameTreeList.FocusedNodeChanged
        If Not e.Node Is Nothing Then
            ' Ignores nodes with an empty name cell. Otherwise the folder name becomes the agent
            ' file-as and is turned back into a display name for ParseNames.
            If CStr(e.Node(0)) <> "" Then
                pAgentFileAs = CStr(AgentNameTreeList.FocusedNode(0))
                pAgentFullname = unparse(pAgentFileAs)
                ParseNames()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Reverses the "Family, Given" form. For s = "Smith, John A", IndexOf gives 5 and firstcomma
    ''' becomes 6, the 1-based comma position. The loop copies from position 8, skipping the comma
    ''' and one following character, giving "John A", then appends " Smith". A string without a
    ''' comma is returned unchanged.
    ''' </summary>
    Private Function unparse(s As String) As String
        ' this converts the file name from "<lastname>, <firstname>" back to "<firstname> <lastname>"
        Dim firstcomma As Integer
        Dim i As Integer
        Dim r As String = ""

        firstcomma = s.IndexOf(",")

        If firstcomma = -1 Then
            Return s
        End If

        firstcomma += 1

        For i = firstcomma + 2 To Len(s)
            r = r & Mid(s, i, 1)
        Next i

        ' A comma in the first position leaves only the text after it, with no family part
        ' appended.
        If (firstcomma) > 1 Then
            r = r & " "
            For i = 1 To firstcomma - 1
                r = r & Mid(s, i, 1)
            Next i
        End If

        Return r
    End Function
    Private Sub TextEdit1_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextEdit1.EditValueChanged

        Dim result As Boolean = False
        Dim test As String
        Dim srch As String
        Dim i As Integer

        If AgentNameTreeList.Nodes.Count = 0 Then
            Exit Sub
        Else
            ' Forces an ascending sort on the name column and clears sorting on Modified, so that
            ' a scan for the first entry not below the search text lands on the alphabetical
            ' match.
            If AgentNameTreeList.Columns(0).SortOrder <> Windows.Forms.SortOrder.Ascending Or _
               AgentNameTreeList.Columns(0).SortIndex <> 0 Then
                AgentNameTreeList.Columns(1).SortOrder = Windows.Forms.SortOrder.None
                AgentNameTreeList.Columns(0).SortOrder = Windows.Forms.SortOrder.Ascending
            End If
        End If

        i = 0
        srch = UCase(TextEdit1.Text)
        Do While i <= AgentNameTreeList.Nodes.Count - 1 And Not result

            test = UCase(CType(AgentNameTreeList.Nodes(i)(0), String))

            ' Each upper-cased name is cut to the search length before comparing. For search "BZ",
            ' the names "ADAMS", "BAKER" and "CLARK" compare as "AD", "BA" and "CL", so "CLARK" is
            ' the first that is not less and gets focus.
            If Len(test) > Len(srch) Then
                test = Strings.Left(test, Len(srch))
            End If
            If test >= srch Then
                result = True
                AgentNameTreeList.FocusedNode = AgentNameTreeList.Nodes(i)
                If AgentNameTreeList.FocusedNode.Id > 4 Then
                    AgentNameTreeList.TopVisibleNodeIndex = AgentNameTreeList.FocusedNode.Id - 4
                End If
            End If

            i += 1
        Loop
        ' When nothing matched, the loop ran off the end and the last node is focused instead. A
        ' match on the final node also ends here, and MoveLast then focuses that same node.
        If i = AgentNameTreeList.Nodes.Count Then
            AgentNameTreeList.MoveLast()
        End If
    End Sub

    Private Sub Quote_Save_Client_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        ' Each activation puts the caret in the search box when it can take focus.
        If TextEdit1.CanFocus = True Then TextEdit1.Focus()
    End Sub

    ''' <summary>
    ''' Up and Down in the search box move the tree focus instead of the caret, so the user can step
    ''' to a neighbouring agent without leaving the box.
    ''' </summary>
    Private Sub TextEdit1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextEdit1.KeyDown
        Select Case e.KeyCode
            Case Keys.Down
                e.Handled = True
                AgentNameTreeList.MoveNext()
            Case Keys.Up
                e.Handled = True
                AgentNameTreeList.MovePrev()
            Case Else
                e.Handled = False
        End Select
    End Sub

    ''' <summary>
    ''' Recomputes pAgentFileAs and pFileAs from the three full names and shows root\agent\client in
    ''' DefaultRootPath, which Closing later tests as a folder. With all three names empty, only the
    ''' root is shown and the file-as fields are left unchanged.
    ''' </summary>
    Private Sub ParseNames()

        If pClientFullname = "" And pSpouseFullname = "" And pAgentFullname = "" Then
            If Not pApplicationDefaultSettings Is Nothing Then
                DefaultRootPath.Text = pApplicationDefaultSettings.DefaultLocationForQuotes
            End If
        Else

            Dim parser As New FullNameParser
            Dim cName As ParsedName
            Dim sName As ParsedName
            Dim aName As ParsedName
            Dim s As String
            Dim t As String
            Dim u As String
            Dim clientFileas As String
            Dim trimmedClientName As String
            Dim trimmedAgentName As String
            Dim trimmedSpouseName As String

            trimmedClientName = Trim(pClientFullname)
            trimmedSpouseName = Trim(pSpouseFullname)
            trimmedAgentName = Trim(pAgentFullname)

            cName = parser.Parse(trimmedClientName)
            sName = parser.Parse(trimmedSpouseName)
            aName = parser.Parse(trimmedAgentName)

            ' Agent and client use the single-person form; the couple form below appends the
            ' spouse to the client part.
            clientFileas = parseFileAs(cName.Family, cName.Given, cName.Other)
            pAgentFileAs = parseFileAs(aName.Family, aName.Given, aName.Other)

            pFileAs = parseFileAs(clientFileas, _
                                  cName.Family, cName.Given, cName.Other, _
                                  sName.Family, sName.Given, sName.Other)

            s = pApplicationDefaultSettings.DefaultLocationForQuotes
            ' Path.Combine inserts the separators; an empty agent part leaves just the root before
            ' the client folder.
            t = System.IO.Path.Combine(s, pAgentFileAs)
            u = System.IO.Path.Combine(t, pFileAs)
            DefaultRootPath.Text = u
            sName = Nothing
            cName = Nothing
            aName = Nothing
            parser = Nothing
        End If
    End Sub

    ''' <summary>
    ''' Strips every trailing period, so "Smith, John A." ends as "Smith, John A" and "Jr.." as
    ''' "Jr". The folder names built here therefore never end in a dot.
    ''' </summary>
    Private Function removeTrailingPeriod(ByVal s As String) As String
        While Len(s) > 0 AndAlso Strings.Right(s, 1) = "."
            s = Strings.Left(s, Len(s) - 1)
        End While
        Return s
    End Function

    ''' <summary>
    ''' Builds "Family, Given Other". The comma appears only when there is a family name and also a
    ''' given or other part: ("Smith","John","A.") gives "Smith, John A", and ("","John","") gives
    ''' "John".
    ''' </summary>
    Private Function parseFileAs(ByVal f As String, ByVal g As String, ByVal o As String) As String
        Dim s As String

        s = f
        If f <> "" And (g <> "" Or o <> "") Then
            s = s & ", "
        End If
        If g <> "" Then s = s & g
        If o <> "" Then s = s & " " & o
        parseFileAs = removeTrailingPeriod(Trim(s))
    End Function

    ''' <summary>
    ''' Appends " &amp; " and the spouse when any spouse part exists. The spouse's family name is
    ''' repeated only when it differs from the client's: "Smith, John" with spouse Jones/Mary gives
    ''' "Smith, John &amp; Jones, Mary", and with Smith/Mary gives "Smith, John &amp; Mary".
    ''' </summary>
    Private Function parseFileAs(ByVal cfileas As String, _
                                 ByVal cf As String, ByVal cg As String, ByVal co As String, _
                                 ByVal sf As String, ByVal sg As String, ByVal so As String) As String

        Dim s As String

        s = cfileas
        If sf <> "" Or sg <> "" Or so <> "" Then
            s = s & " & "
            If cf <> sf And sf <> "" Then
                s = s & sf
                If sg <> "" Or so <> "" Then s = s & ", "
            End If
            If sg <> "" Then s = s & sg
            If so <> "" Then s = s & " " & so
        End If
        parseFileAs = removeTrailingPeriod(Trim(s))
    End Function

    Private Sub cFullName_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cFullName.EditValueChanged
        ' Clears any earlier validation mark as soon as the user edits.
        ErrorProvider1.SetError(cFullName, "")
        pClientFullname = cFullName.Text
        ParseNames()
    End Sub

    Private Sub sFullName_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles sFullName.EditValueChanged
        pSpouseFullname = sFullName.Text
        ParseNames()
    End Sub

    Private Sub aFullName_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles aFullName.EditValueChanged
        ErrorProvider1.SetError(aFullName, "")
        pAgentFullname = aFullName.Text
        ParseNames()
    End Sub

    Private Sub AgentTabControl_SelectedPageChanged(ByVal sender As Object, ByVal e As DevExpress.XtraTab.TabPageChangedEventArgs) Handles AgentTabControl.SelectedPageChanged
        ErrorProvider1.SetError(aFullName, "")
        ' Index 0 is the select-existing page and 1 the new-agent page, in the order the pages
        ' were added. The agent name is taken from whichever source that page uses before the path
        ' is rebuilt.
        Select Case AgentTabControl.SelectedTabPageIndex
            Case 0
                Label2.Text = "1.  Select Agent"
                pAgentFullname = unparse(CType(AgentNameTreeList.FocusedNode(0), String))
                If TextEdit1.CanFocus = True Then TextEdit1.Focus()
            Case 1
                Label2.Text = "1.  Enter Agent"
                pAgentFullname = aFullName.Text
                If aFullName.CanFocus = True Then aFullName.Focus()
        End Select
        ParseNames()
    End Sub

    ''' <summary>
    ''' Runs for every close, but validation happens only for OK. Any failure cancels the close,
    ''' marks the fields and beeps.
    ''' </summary>
    Private Sub Quote_Save_Client_Closing(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        Dim button As MsgBoxResult
        Dim cancel_bool As Boolean = False

        e.Cancel = False
        ErrorProvider1.SetError(aFullName, "")
        ErrorProvider1.SetError(cFullName, "")
        If Me.DialogResult = Windows.Forms.DialogResult.OK Then
            ' The agent name is checked only on the new-agent page; a picked agent comes from an
            ' existing folder name.
            If AgentTabControl.SelectedTabPageIndex = 1 Then
                If Trim(aFullName.Text) = "" Then
                    cancel_bool = True
                    ErrorProvider1.SetError(aFullName, "Please enter a valid Agent name.")
                    e.Cancel = True
                End If
                If Not isValidFilename(aFullName.Text) Then
                    cancel_bool = True
                    ErrorProvider1.SetError(aFullName, "Please enter a valid Agent name.")
                    e.Cancel = True
                End If
            End If
            If Trim(cFullName.Text) = "" Then
                cancel_bool = True
                ErrorProvider1.SetError(cFullName, "Please enter a valid Client name.")
                e.Cancel = True
            End If
            If Not isValidFilename(cFullName.Text) Then
                cancel_bool = True
                ErrorProvider1.SetError(cFullName, "Please enter a valid Client name.")
                e.Cancel = True
            End If
            ' The spouse is optional: isValidFilename accepts an empty string, so only a non-empty
            ' invalid spouse name blocks closing.
            If Not isValidFilename(sFullName.Text) Then
                cancel_bool = True
                ErrorProvider1.SetError(sFullName, "Please enter a valid Client name.")
                e.Cancel = True
            End If
        End If
        If cancel_bool Then
            Beep()
        Else
            ' The path is rebuilt before the existence check so it reflects the final names.
            ' Answering No to the replace prompt keeps the dialog open.
            ParseNames()
            ' this allows the user to replace an existing Agent/Client
            If Me.DialogResult = Windows.Forms.DialogResult.OK Then
                If Directory.Exists(DefaultRootPath.Text) Then
                    button = MsgBox("This Agent/Client combination already exists." & vbCrLf & vbCrLf & _
                                    "Do you want to replace the existing Agent/Client/Quotes?" & vbCrLf & vbCrLf & _
                                    "     Agent: " & pAgentFileAs & vbCrLf & _
                                    "     Client: " & pFileAs & vbCrLf & vbCrLf, _
                                    vbYesNo Or vbQuestion, _
                                    "Replace Agent-Client...")

                    If button = vbYes Then
                        e.Cancel = False
                    Else
                        e.Cancel = True
                    End If
                End If
            End If
        End If

    End Sub
    ''' <summary>
    ''' Checks a single folder-name segment. Empty passes; it fails at 250 or more characters, on
    ''' invalid path or file-name characters, on any separator, on a leading dot, or on a reserved
    ''' device name compared case-insensitively without its extension.
    ''' </summary>
    Private Function isValidFilename([filename] As String) As Boolean
        If String.IsNullOrEmpty([filename]) Then
            Return True
        End If
        If filename.Length >= 250 Then
            Return False
        End If

        Dim c As Char

        For Each c In System.IO.Path.GetInvalidPathChars()
            'Check if any illegal characters in filename
            If filename.IndexOf(c) >= 0 Then
                Return False
            End If
        Next

        For Each c In System.IO.Path.GetInvalidFileNameChars()
            'Check if any illegal characters in filename
            If filename.IndexOf(c) >= 0 Then
                Return False
            End If
        Next

        If filename.IndexOf(System.IO.Path.PathSeparator) >= 0 Then
            Return False
        End If
        If filename.IndexOf(System.IO.Path.AltDirectorySeparatorChar) >= 0 Then
            Return False
        End If
        If filename.IndexOf(System.IO.Path.DirectorySeparatorChar) >= 0 Then
            Return False
        End If
        If filename.IndexOf(System.IO.Path.VolumeSeparatorChar) >= 0 Then
            Return False
        End If
        If filename.StartsWith(".") Then
            Return False
        End If

        Dim fn As String
        fn = System.IO.Path.GetFileNameWithoutExtension([filename])

        If fn <> "" Then
            fn = fn.ToUpper()
        End If

        ' "con.txt" reduces to "CON" and is rejected. "COM1" and "LPT9" are rejected by the next
        ' check, while "COM10" has five characters and passes.
        If fn = "CON" Or fn = "PRN" Or fn = "AUX" Or fn = "NUL" Then
            Return False
        End If
        If fn.Length = 4 AndAlso (fn.StartsWith("COM") Or fn.StartsWith("LPT")) Then
            If Strings.Right(fn, 1) >= "0" And Strings.Right(fn, 1) <= "9" Then
                Return False
            End If
        End If
        Return True
    End Function

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click

    End Sub
End Class
