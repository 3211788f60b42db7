Imports DevExpress.XtraTreeList.Nodes
Imports DevExpress.XtraTreeList
Imports DevExpress.XtraTreeList.Columns

Imports System
Imports System.IO
Imports System.Windows.Forms
''' <summary>
''' Lets the user pick an agent folder under the quotes root and one of that agent's client folders.
''' The result is read back through AgentFileAs and FileAs, which serve both as the starting
''' selection and as the answer.
''' </summary>
Public Class Quote_Find_Agent


    ''' <summary>
    ''' Runs once before the form is shown, so ApplicationDefaultSettings must already be set. The
    ''' root path is shown until a client is chosen.
    ''' </summary>
    Private Sub Quote_Find_Client_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = String.Format("{0} - v{1} - {2}", "ElbeVia® Solutions", System.Windows.Forms.Application.ProductVersion, "Select Existing Agent")
        DefaultRootPath.Text = ApplicationDefaultSettings.DefaultLocationForQuotes

        Dim hold_agent As String
        Dim hold_client As String

        ' The focus-change handlers overwrite pAgentFileAs and pFileAs as soon as findAgent moves
        ' focus, so the names passed in by the caller are copied first.
        hold_agent = pAgentFileAs
        hold_client = pFileAs

        Call fillAgentNameTreeList()

        'Update the column header to show a "flag" denoting the 'sorted' column.
        AgentNameTreeList.Columns(0).SortOrder = SortOrder.Ascending
        ' Both searches stop at the first name that sorts at or after the typed text, so the name
        ' column must be sorted ascending before they run.
        ClientNameTreeList.Columns(0).SortOrder = SortOrder.Ascending

        ' The client list is only filled when an agent gets focus, so a client is looked up only
        ' after findAgent succeeds.
        If findAgent(hold_agent) = True Then
            'allow the grid to update
            Application.DoEvents()

            findClient(hold_client)
        End If
    End Sub

    Private pApplicationDefaultSettings As QuoteSoftwareSettings
    ''' <summary>
    ''' Supplies DefaultLocationForQuotes, the folder whose subfolders are the agents.
    ''' </summary>
    Public Property ApplicationDefaultSettings As QuoteSoftwareSettings
        Get
            Return pApplicationDefaultSettings

        End Get
        Set(value As QuoteSoftwareSettings)
            pApplicationDefaultSettings = value
        End Set
    End Property

    ''' <summary>
    ''' Holds the client folder name. It is set from outside to preselect a client, and by
    ''' ClientNameTreeList_FocusedNodeChanged.
    ''' </summary>
    Private pFileAs As String = ""

    Public Property FileAs() As String
        Get
            Return pFileAs
        End Get
        Set(value As String)
            pFileAs = value
        End Set
    End Property

    ''' <summary>
    ''' Holds the agent folder name. It is set from outside to preselect an agent, and by
    ''' AgentNameTreeList_FocusedNodeChanged.
    ''' </summary>
    Private pAgentFileAs As String = ""

    Public Property AgentFileAs As String
        Get
            Return pAgentFileAs
        End Get
        Set(value As String)
            pAgentFileAs = value
        End Set
    End Property


    ''' <summary>
    ''' Lists the subfolders of root\agentname as top-level nodes holding the folder name and its
    ''' last write time, which feed the Client Name and Modified columns. Files are ignored. If the
    ''' folder can't be read, the exception is caught and the list keeps whatever was added before
    ''' it.
    ''' </summary>
    Private Sub fillClientNameTreeList(ByVal agentname As String)
        Dim drc As DirectoryInfo
        Dim dri As DirectoryInfo
        Dim sDir As String = String.Empty
        Dim ChildNode As TreeListNode = Nothing
        Dim ParentCheckNode As TreeListNode = Nothing

        'Find the directories (clients) of the selected agent
        sDir = Path.Combine(ApplicationDefaultSettings.DefaultLocationForQuotes, agentname)
        ParentCheckNode = Nothing

        ClientNameTreeList.Nodes.Clear()
        Try
            drc = New DirectoryInfo(sDir)
            Dim DIs As IO.DirectoryInfo() = drc.GetDirectories()
            For Each dri In DIs

                'only clients (directories) are shown, not the files
                ChildNode = ClientNameTreeList.AppendNode(New Object() {dri.Name, dri.LastWriteTime}, ParentCheckNode)

            Next

        Catch ex As Exception
        End Try
    End Sub



    ''' <summary>
    ''' Lists each subfolder of the quotes root as an agent node holding its name and last write
    ''' time. A wait cursor is shown while it runs, and the earlier cursor is put back afterwards.
    ''' </summary>
    Private Sub fillAgentNameTreeList()
        Dim myCursor As Cursor
        Dim ChildNode As TreeListNode = Nothing
        Dim ParentCheckNode As TreeListNode = Nothing
        Dim dir As DirectoryInfo

        'Need this in case the user abandons, then I need to fix the cursor here.
        myCursor = Cursor.Current
        ' Set the Current cursor.
        Cursor.Current = Cursors.WaitCursor

        ChildNode = Nothing
        ParentCheckNode = Nothing

        AgentNameTreeList.Nodes.Clear()
        dir = New DirectoryInfo(ApplicationDefaultSettings.DefaultLocationForQuotes)
        Try
            For Each foundDir As DirectoryInfo In dir.GetDirectories
                ChildNode = AgentNameTreeList.AppendNode(New Object() {foundDir.Name, foundDir.LastWriteTime}, ParentCheckNode)
            Next
        Catch ex As Exception
            MessageBox.Show(ex.Message, Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End Try
        Cursor.Current = myCursor
    End Sub


    Private Sub AgentNameTreeList_FocusedNodeChanged(ByVal sender As Object, ByVal e As DevExpress.XtraTreeList.FocusedNodeChangedEventArgs) Handles AgentNameTreeList.FocusedNodeChanged
        ' The old agent's clients are cleared first, so a null or blank node leaves the client
        ' list empty.
        ClientNameTreeList.Nodes.Clear()
        pFileAs = ""

        'allow for someone to click the + or - icon
        If e.Node Is Nothing Then
            Exit Sub
        Else
            If CStr(e.Node.Item(0)) = "" Then
                Exit Sub
            End If
        End If

        ' The focused node is the same node as e.Node here. Its first cell is the agent folder
        ' name used in later paths.
        pAgentFileAs = Me.AgentNameTreeList.FocusedNode.Item(0)

        Call fillClientNameTreeList(e.Node.Item(0))
    End Sub

    Private Sub ClientNameTreeList_FocusedNodeChanged(ByVal sender As Object, ByVal e As DevExpress.XtraTreeList.FocusedNodeChangedEventArgs) Handles ClientNameTreeList.FocusedNodeChanged

        'allow for someone to click the + or - icon
        If e.Node Is Nothing Then
            Exit Sub
        Else
            If CStr(e.Node.Item(0)) = "" Then
                Exit Sub
            End If
        End If

        pFileAs = Me.ClientNameTreeList.FocusedNode.Item(0)

        ' Builds root\agent\client in two steps. For example, root Q:\Quotes, agent ADAMS and
        ' client SMITH give Q:\Quotes\ADAMS\SMITH.
        Me.DefaultRootPath.Text = Path.Combine(ApplicationDefaultSettings.DefaultLocationForQuotes, pAgentFileAs)
        Me.DefaultRootPath.Text = Path.Combine(Me.DefaultRootPath.Text, pFileAs)
    End Sub


    ''' <summary>
    ''' Moves focus to the first agent whose name, cut to the length of searchText, compares at or
    ''' after searchText ignoring case. It returns True only if such an agent exists.
    ''' </summary>
    Private Function findAgent(ByVal searchText As String) As Boolean
        Dim s As String
        Dim found As Boolean = False
        Dim i As Integer

        If AgentNameTreeList.Nodes.Count = 0 Then
            'nothing is any use here
            Return False
        End If

        ' If the user re-sorted by another column, the sort goes back to name ascending, which the
        ' early stop below relies on.
        If AgentNameTreeList.Columns(0).SortOrder <> SortOrder.Ascending Or AgentNameTreeList.Columns(0).SortIndex <> 0 Then
            AgentNameTreeList.Columns(1).SortOrder = SortOrder.None
            AgentNameTreeList.Columns(0).SortOrder = SortOrder.Ascending
        End If


        'loop through the agents trying to match on the first characters
        'or until you hit the end of the list, whichever comes first
        i = 0
        searchText = UCase(searchText)
        ' With agents ADAMS, BAKER and CARTER: typing "BA" matches BAKER. Typing "BZ" compares AD,
        ' BA, then CA >= BZ, so CARTER, the next later name, is chosen. Empty text matches the
        ' first node, because "" >= "".
        Do Until (found = True Or i > (AgentNameTreeList.Nodes.Count - 1))
            'convert the nodes to uppercase (just once)
            s = UCase(CStr(AgentNameTreeList.Nodes.Item(i).Item(0)))
            'only check the number of characters entered
            If Len(s) > Len(searchText) Then s = Strings.Left(s, Len(searchText))
            'first try and match
            If s >= searchText Then
                'got it
                found = True
                'don't try and look for any other accounts
                AgentNameTreeList.FocusedNode = AgentNameTreeList.Nodes.Item(i)
                'scroll the account display
                If AgentNameTreeList.FocusedNode.Id > 4 Then
                    ' Scrolls so the top visible row is the focused node's Id minus 4.
                    AgentNameTreeList.TopVisibleNodeIndex = AgentNameTreeList.FocusedNode.Id - 4
                End If
            End If
            i = i + 1
        Loop

        ' i reaches Count when nothing matched, so focus goes to the last agent. It also reaches
        ' Count when the match was the last node, and MoveLast then leaves focus on that node.
        If i = AgentNameTreeList.Nodes.Count Then
            'last account in the list
            AgentNameTreeList.MoveLast()
        End If
        Return (found)
    End Function

    ''' <summary>
    ''' Searches again on every edit, so the focus follows the text as the user types.
    ''' </summary>
    Private Sub TextEdit1_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextEdit1.EditValueChanged
        findAgent(TextEdit1.Text)
    End Sub


    ''' <summary>
    ''' Works the same way as findAgent, but on the client list of the focused agent.
    ''' </summary>
    Private Function findClient(ByVal searchText As String) As Boolean
        Dim s As String
        Dim found As Boolean = False
        Dim i As Integer

        'Sanity check, if there is no items in the list, then don't bother
        If ClientNameTreeList.Nodes.Count = 0 Then
            'nothing is any use here
            Return False
        End If

        If ClientNameTreeList.Columns(0).SortOrder <> SortOrder.Ascending Or ClientNameTreeList.Columns(0).SortIndex <> 0 Then
            ClientNameTreeList.Columns(1).SortOrder = SortOrder.None
            ClientNameTreeList.Columns(0).SortOrder = SortOrder.Ascending
        End If

        ' Here is the logic behind this routine.  It is going to loop through to get the upper case 
        ' of the let say first 3 characters, from the sorted data, which should be Ascending.  It
        ' to see if the user wants to see a "later" location, by comparing the type in, with the 
        ' sorted list.  Once it finds the closest match that is LATER in the sort, it stops looking.
        i = 0
        searchText = UCase(searchText)
        Do Until (found = True Or i > (ClientNameTreeList.Nodes.Count - 1))
            'convert the nodes to uppercase (just once)
            s = UCase(CStr(ClientNameTreeList.Nodes.Item(i).Item(0)))
            'only check the number of characters entered
            If Len(s) > Len(searchText) Then s = Strings.Left(s, Len(searchText))
            'first try and match
            If s >= searchText Then
                'got it
                found = True
                'don't try and look for any other accounts
                ClientNameTreeList.FocusedNode = ClientNameTreeList.Nodes.Item(i)
                'scroll the account display
                If ClientNameTreeList.FocusedNode.Id > 4 Then
                    ClientNameTreeList.TopVisibleNodeIndex = ClientNameTreeList.FocusedNode.Id - 4
                End If
            End If
            i = i + 1
        Loop

        ' When no client matches, focus goes to the last client.
        If i = ClientNameTreeList.Nodes.Count Then
            'last account in the list
            ClientNameTreeList.MoveLast()
        End If
        Return (found)
    End Function

    Private Sub TextEdit2_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextEdit2.EditValueChanged
        findClient(TextEdit2.Text)
    End Sub

    ''' <summary>
    ''' Each time the form is activated, focus returns to the agent search box, so typing goes
    ''' straight into the search.
    ''' </summary>
    Private Sub Quote_Open_Client_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        If TextEdit1.CanFocus Then TextEdit1.Focus()
    End Sub

    Private Sub TextEdit1_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextEdit1.KeyDown

        ' Key code 40 is the Down arrow and 38 is the Up arrow. Setting Handled stops the text box
        ' from acting on them and moves the focused agent instead. All other keys pass through to
        ' the text box.
        Select Case e.KeyCode
            Case 40
                e.Handled = True
                AgentNameTreeList.MoveNext()
            Case 38
                e.Handled = True
                AgentNameTreeList.MovePrev()
            Case Else
                e.Handled = False
        End Select
    End Sub

    Private Sub TextEdit2_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextEdit2.KeyDown

        ' The Up and Down arrows move the focus in the client list in the same way.
        Select Case e.KeyCode
            Case 40
                e.Handled = True
                ClientNameTreeList.MoveNext()
            Case 38
                e.Handled = True
                ClientNameTreeList.MovePrev()
            Case Else
                e.Handled = False
        End Select
    End Sub

    Private Sub AgentNameTreeList_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles AgentNameTreeList.DoubleClick

        ' A double-click accepts the dialog the same way as the OK button. The caller then reads
        ' AgentFileAs and FileAs as set by the last focus changes.
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()

    End Sub

End Class
