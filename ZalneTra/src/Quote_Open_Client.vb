''' <summary>
''' This form lists the agents in the Quote default folder in the first tab
''' until a selection is made.  Then lists the folders under the agent name
''' in the chosen Quote default folder in the second tab.
''' </summary>
Public Class Quote_Open_Client
    ''' <summary>
    ''' Settings supplied by the caller. Load and both fill methods read its
    ''' DefaultLocationForQuotes as the root folder with no null check, so it must be set before the
    ''' form loads.
    ''' </summary>
    Private pApplicationDefaultSettings As QuoteSoftwareSettings
    ''' <summary>
    ''' Client folder name. On Load it seeds the preselection; after that, the client focus handler
    ''' overwrites it, so after the dialog closes it holds the last client focused.
    ''' </summary>
    Private pFileAs As String = ""
    ''' <summary>
    ''' Agent folder name, with the same two roles: a preselection input on Load, then overwritten
    ''' whenever focus moves in the agent list.
    ''' </summary>
    Private pAgentFileAs As String = ""

    Private Sub Quote_Open_Client_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Me.Text = String.Format("{0} - v{1} - {2}", _
                    "ElbeVia® Solutions", _
                    Application.ProductVersion, _
                    "Open Client" _
                    )
        ' The footer starts by showing the root folder alone; the client focus handler later
        ' replaces it with the full root, agent and client path.
        DefaultRootPath.Text = ApplicationDefaultSettings.DefaultLocationForQuotes

        ' Both values are copied first because the focus handlers overwrite pAgentFileAs and
        ' pFileAs whenever a node gets focus. findAgent moving focus also refills the client list.
        Dim SaveAgentFileAs As String = pAgentFileAs
        Dim SaveFileAs As String = pFileAs

        fillAgentNameTreeList()
        ' Ascending name order is what the search functions' "first name at or after the typed
        ' text" rule relies on.
        AgentNameTreeList.Columns(0).SortOrder = SortOrder.Ascending
        ClientNameTreeList.Columns(0).SortOrder = SortOrder.Ascending

        ' The client search runs only when an agent was focused, because the client list is filled
        ' by the agent focus handler. Pending window messages are processed in between.
        If findAgent(SaveAgentFileAs) = True Then
            Application.DoEvents()
            findClient(SaveFileAs)
        End If

    End Sub

    Public Property ApplicationDefaultSettings() As QuoteSoftwareSettings
        Get
            Return pApplicationDefaultSettings
        End Get
        Set(ByVal Value As QuoteSoftwareSettings)
            pApplicationDefaultSettings = Value
        End Set
    End Property

    ''' <summary>
    ''' Set before showing to preselect a client; read after an OK result to get the chosen client
    ''' folder name.
    ''' </summary>
    Public Property FileAs() As String
        Get
            Return pFileAs
        End Get
        Set(ByVal Value As String)
            pFileAs = Value
        End Set
    End Property
    ''' <summary>
    ''' Set before showing to preselect an agent; read after an OK result to get the chosen agent
    ''' folder name.
    ''' </summary>
    Public Property AgentFileAs() As String
        Get
            Return pAgentFileAs
        End Get
        Set(ByVal Value As String)
            pAgentFileAs = Value
        End Set
    End Property

    '-----------------------------------------------------------------------------+
    'Fill the Client Tree with the Folders under the selected agent name         |
    '-----------------------------------------------------------------------------+
    Private Sub fillClientNameTreeList(ByVal agentname As String)
        ' Client folders sit directly under the agent folder. For example, root R and agent
        ' "AgentA" give R\AgentA.
        Dim defaultdir As String = IO.Path.Combine(ApplicationDefaultSettings.DefaultLocationForQuotes, agentname)

        Dim Node1 As DevExpress.XtraTreeList.Nodes.TreeListNode
        Dim Node2 As DevExpress.XtraTreeList.Nodes.TreeListNode = Nothing
        Node1 = Nothing

        '---------------------------------------------------------------------------+
        'Get the folders from the agent directory and add them to the client        |
        'treelist                                                                   |
        '---------------------------------------------------------------------------+
        ClientNameTreeList.Nodes.Clear()
        ' Any exception, such as a missing agent folder from GetDirectories, ends filling silently
        ' and leaves whatever nodes were already appended.
        Try
            Dim ClientDirectoryInfo As New IO.DirectoryInfo(defaultdir)

            '-----------------------------------------------------------------------+
            'For each Agent subfolder gather info and append to node               |
            '-----------------------------------------------------------------------+

            Dim DirArray() As IO.DirectoryInfo = ClientDirectoryInfo.GetDirectories()

            For Each DirObject As IO.DirectoryInfo In DirArray
                Dim FileCol() As IO.FileInfo
                Try
                    FileCol = DirObject.GetFiles("*.MCSQUOTE")
                Catch exFiles As Exception
                    FileCol = New IO.FileInfo() {}
                End Try

                ' Modified shows the folder's own write time when it holds no *.MCSQUOTE files.
                ' Otherwise this loop leaves the latest write time among those files.
                Dim MostRecentTime As DateTime = DirObject.LastWriteTime
                For Each FileObject As IO.FileInfo In FileCol
                    If FileObject Is FileCol(0) OrElse FileObject.LastWriteTime > MostRecentTime Then
                        MostRecentTime = FileObject.LastWriteTime
                    End If
                Next

                ' Node1 stays Nothing, so every client is a top-level node. The array fills the
                ' name and Modified columns in column order.
                Node2 = ClientNameTreeList.AppendNode(New Object() {DirObject.Name, MostRecentTime}, Node1)
            Next

        Catch ex As Exception

        End Try

    End Sub

    '-----------------------------------------------------------------------------+
    'Fill the Agent Tree with the Folders in the quotes path                 |
    '-----------------------------------------------------------------------------+
    Private Sub fillAgentNameTreeList()
        ' The wait cursor covers the directory scan and is restored at the end. The DirectoryInfo
        ' constructor runs outside the Try, so its exceptions reach Load.
        Dim curCursor As Cursor = Cursor.Current
        Cursor.Current = Cursors.WaitCursor
        Dim Node2 As DevExpress.XtraTreeList.Nodes.TreeListNode
        Dim Node3 As DevExpress.XtraTreeList.Nodes.TreeListNode
        Node3 = Nothing
        Node2 = Nothing

        '---------------------------------------------------------------------------+
        'Get the folders from the default directory and add them to the agent      |
        'treelist                                                                   |
        '---------------------------------------------------------------------------+
        AgentNameTreeList.Nodes.Clear()

        Dim AgentDirectoryInfo As New IO.DirectoryInfo(ApplicationDefaultSettings.DefaultLocationForQuotes)
        Try
            Dim DirArray() As IO.DirectoryInfo = AgentDirectoryInfo.GetDirectories()
            For Each DirObject As IO.DirectoryInfo In DirArray
                ' Each agent folder becomes a top-level node holding its name and the folder's
                ' last write time; any failure inside the Try is ignored.
                Node3 = AgentNameTreeList.AppendNode(New Object() {DirObject.Name, DirObject.LastWriteTime}, Node2)
            Next
        Catch ex As Exception

        End Try
        Cursor.Current = curCursor
    End Sub

    '-----------------------------------------------------------------------------+
    'If the focus moves to a diff. record in the Agent Tree then fill the        |
    'Client TreeList with the folders from that directory.                       |
    '-----------------------------------------------------------------------------+
    Private Sub AgentNameTreeList_FocusedNodeChanged(ByVal sender As Object, ByVal e As DevExpress.XtraTreeList.FocusedNodeChangedEventArgs) Handles AgentNameTreeList.FocusedNodeChanged
        ' The client list is cleared before the checks, so a null or blank agent leaves it empty
        ' rather than showing the previous agent's clients.
        ClientNameTreeList.Nodes.Clear()
        If e.Node Is Nothing OrElse CStr(e.Node.Item(0)) = "" Then
            Exit Sub
        End If

        ' The agent is recorded before filling, so the client handler that fires during the fill
        ' builds its path from the new agent.
        pAgentFileAs = AgentNameTreeList.FocusedNode.Item(0)
        fillClientNameTreeList(e.Node.Item(0))

    End Sub

    '-----------------------------------------------------------------------------+
    'Client Name has changed, show the combined Agent and Client path            |
    '-----------------------------------------------------------------------------+
    Private Sub ClientNameTreeList_FocusedNodeChanged(ByVal sender As Object, ByVal e As DevExpress.XtraTreeList.FocusedNodeChangedEventArgs) Handles ClientNameTreeList.FocusedNodeChanged
        ' A null or blank client keeps the previous pFileAs and footer text.
        If e.Node Is Nothing OrElse CStr(e.Node.Item(0)) = "" Then
            Exit Sub
        End If

        pFileAs = ClientNameTreeList.FocusedNode.Item(0)

        ' For example, root R, agent "AgentA" and client "ClientB" show R\AgentA\ClientB.
        DefaultRootPath.Text = IO.Path.Combine(ApplicationDefaultSettings.DefaultLocationForQuotes, pAgentFileAs)
        DefaultRootPath.Text = IO.Path.Combine(DefaultRootPath.Text, pFileAs)
    End Sub

    '----------------------------------------------------------------------------+
    'Find starting characters of the filter text in the Agent Name        |
    '----------------------------------------------------------------------------+
    '  searchText = source text to search -- normally last piece of input
    Private Function findAgent(ByVal searchText As String) As Boolean

        Dim Check As String
        Dim i As Integer
        Dim found As Boolean = False
        ' With an empty list it returns False and leaves the focus untouched.
        If AgentNameTreeList.Nodes.Count = 0 Then Return False

        ' Restores column 0 as the only ascending sort key if a user has re-sorted by clicking a
        ' header.
        If Not (AgentNameTreeList.Columns(0).SortOrder = SortOrder.Ascending) _
                    Or Not (AgentNameTreeList.Columns(0).SortIndex = 0) Then
            AgentNameTreeList.Columns(1).SortOrder = SortOrder.None
            AgentNameTreeList.Columns(0).SortOrder = SortOrder.Ascending
        End If

        i = 0
        ' Upper-casing both sides makes the comparison case-insensitive.
        searchText = UCase(searchText)
        While i <= AgentNameTreeList.Nodes.Count - 1 And found = False
            Check = UCase(AgentNameTreeList.Nodes(i).Item(0))
            If Len(Check) > Len(searchText) Then
                Check = Microsoft.VisualBasic.Left(Check, Len(searchText))
            End If
            ' Each name is cut to the search length, and the first one at or after the text wins.
            ' With ABLE, BAKER, CARTER, "b" matches BAKER, but "bz" compares "BA" < "BZ" and lands
            ' on CARTER.
            If Check >= searchText Then
                found = True
                AgentNameTreeList.FocusedNode = AgentNameTreeList.Nodes(i)
                ' This scrolls so the focused row sits about four rows below the top; for example,
                ' Id 10 gives a top index of 6.
                If AgentNameTreeList.FocusedNode.Id > 4 Then
                    AgentNameTreeList.TopVisibleNodeIndex = AgentNameTreeList.FocusedNode.Id - 4
                End If
            End If
            i = i + 1
        End While
        ' i reaches Count either when nothing matched or when the match was the last node, so a
        ' search past every name focuses the last node.
        If i = AgentNameTreeList.Nodes.Count Then
            AgentNameTreeList.MoveLast()
        End If
        ' True only when some name compared at or after the text, which need not be an exact
        ' prefix match.
        Return found

    End Function

    Private Sub TextEdit1_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextEdit1.EditValueChanged
        ' Every keystroke searches again, and each focus change refills the client list for the
        ' new agent.
        findAgent(TextEdit1.Text)
    End Sub
    '----------------------------------------------------------------------------+
    'Find starting characters of the filter text in the Client Name        |
    '----------------------------------------------------------------------------+
    '  searchText = source text to search -- normally last piece of input
    Private Function findClient(ByVal searchText As String) As Boolean

        Dim Check As String
        Dim i As Integer
        Dim found As Boolean = False
        ' findClient follows the same rules as findAgent; here, focusing a node fires the client
        ' handler, which updates pFileAs and the footer path.
        If ClientNameTreeList.Nodes.Count = 0 Then Return False

        If Not (ClientNameTreeList.Columns(0).SortOrder = SortOrder.Ascending) _
                    Or Not (ClientNameTreeList.Columns(0).SortIndex = 0) Then
            ClientNameTreeList.Columns(1).SortOrder = SortOrder.None
            ClientNameTreeList.Columns(0).SortOrder = SortOrder.Ascending
        End If

        i = 0
        searchText = UCase(searchText)
        While i <= ClientNameTreeList.Nodes.Count - 1 And found = False
            Check = UCase(ClientNameTreeList.Nodes(i).Item(0))
            If Len(Check) > Len(searchText) Then
                Check = Microsoft.VisualBasic.Left(Check, Len(searchText))
            End If
            If Check >= searchText Then
                found = True
                ClientNameTreeList.FocusedNode = ClientNameTreeList.Nodes(i)
                If ClientNameTreeList.FocusedNode.Id > 4 Then
                    ClientNameTreeList.TopVisibleNodeIndex = ClientNameTreeList.FocusedNode.Id - 4
                End If
            End If
            i = i + 1
        End While
        If i = ClientNameTreeList.Nodes.Count Then
            ClientNameTreeList.MoveLast()
        End If
        Return found
    End Function
    Private Sub TextEdit2_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextEdit2.EditValueChanged
        ' Every keystroke re-runs the client search against the current client list.
        findClient(TextEdit2.Text)
    End Sub

    Private Sub Quote_Open_Client_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        ' Each time the form is activated, typing goes straight into the agent search box.
        If TextEdit1.CanFocus Then
            TextEdit1.Focus()
        End If
    End Sub

    Private Sub TextEdit1_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextEdit1.KeyDown
        ' Up and Down move the agent list focus while the caret stays in the box. Handled keeps
        ' the text box from acting on those keys; other keys reach it as usual.
        If e.KeyCode = Keys.Down Then
            e.Handled = True
            AgentNameTreeList.MoveNext()
        ElseIf e.KeyCode = Keys.Up Then
            e.Handled = True
            AgentNameTreeList.MovePrev()
        Else
            e.Handled = False
        End If
    End Sub

    Private Sub TextEdit2_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextEdit2.KeyDown
        ' Same arrow-key handling as the agent box, applied to the client list.
        If e.KeyCode = Keys.Down Then
            e.Handled = True
            ClientNameTreeList.MoveNext()
        ElseIf e.KeyCode = Keys.Up Then
            e.Handled = True
            ClientNameTreeList.MovePrev()
        Else
            e.Handled = False
        End If
    End Sub

    Private Sub ClientNameTreeList_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ClientNameTreeList.DoubleClick
        ' A double-click on a client accepts the dialog with the same OK result as the OK button;
        ' the caller then reads AgentFileAs and FileAs.
        If ClientNameTreeList.FocusedNode Is Nothing Then
            Exit Sub
        End If
        Me.DialogResult = DialogResult.OK
        Me.Close()
    End Sub
End Class
