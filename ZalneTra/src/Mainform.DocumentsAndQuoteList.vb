Option Strict On
Option Explicit On

Imports DevExpress.XtraBars
Imports System.Xml.Serialization
Imports System.IO
Imports System.IO.Path
Imports System.Windows.Forms

Partial Public Class Mainform
    Inherits DevExpress.XtraEditors.XtraForm


#Region "Member Variables"

#End Region

#Region "Member Functions"
#Region "Open and Save, Read Agent, MRUs"
#Region "Open and Save"

    ''' <summary>
    ''' Serializes the whole ClientDocument to filename as XML, replacing any existing file.
    ''' DoEvents lets the wait cursor appear before the work starts. Errors are shown to the agent
    ''' and not rethrown; it returns False then, so callers can tell that nothing was saved.
    ''' </summary>
    Public Function SaveDocument(ByVal filename As String) As Boolean
        Dim txtWriter As TextWriter
        Dim xs As XmlSerializer

        Dim crsrHold As Cursor = Cursor.Current
        Cursor = Cursors.WaitCursor
        Application.DoEvents()

        Try

            xs = New XmlSerializer(GetType(ClientDocument))
            txtWriter = New StreamWriter(filename)
            xs.Serialize(txtWriter, cd)
            txtWriter.Close()
            txtWriter = Nothing

            'save a second copy in case of corruption of first
            txtWriter = New StreamWriter(filename & "2")
            xs.Serialize(txtWriter, cd)
            txtWriter.Close()
            File.Delete(filename & "2")
            txtWriter = Nothing

            xs = Nothing
            SaveDocument = True

        Catch ex As Exception
            MsgBox("An error occurred while saving.  " & _
           "Please make sure you have permission to save to the " & _
           "folder/file """ & filename & _
           """." & vbCrLf & vbCrLf & _
           "The following message may be helpful:" & vbCrLf & vbCrLf & _
           ex.Message, _
           MsgBoxStyle.Critical, "ElbeVia" & ChrW(174) & " Solutions")
        End Try

        ' This sits outside the Try, so the agent's phone and licence are written whether or not
        ' the document save succeeded.
        SaveAgentPhonenumberAndLicenseNumber()

        Cursor = crsrHold
    End Function

    ''' <summary>
    ''' Replaces the current document with the one in filename and fills in missing inflation
    ''' settings. On any failure it falls back to a blank document. It then switches the tab, loads
    ''' the first quote into the editor, rebuilds the quote list and reads the agent info.
    ''' Everything after the Try reads Quotes(0), so the loaded or blank document must hold at least
    ''' one quote.
    ''' </summary>
    Public Sub OpenDocument(ByVal filename As String)
        Dim txtReader As TextReader
        Dim xs As XmlSerializer

        Try
            xs = New XmlSerializer(GetType(ClientDocument))
            txtReader = New StreamReader(filename)
            ' If Deserialize throws, cd stays Nothing until the Catch replaces it with a blank
            ' document.
            cd = Nothing
            cd = CType(xs.Deserialize(System.Xml.XmlReader.Create(txtReader)), ClientDocument)
            txtReader.Close()
            txtReader = Nothing
            xs = Nothing

            ' Each of the four input and option blocks gets the same defaults. InflationType None
            ' becomes NonBuyup for Product.Secure and Buyup for every other product, including
            ' Secure_WISE. InflationOption None becomes Percent300. For example, a Custom quote
            ' saved with InflationType None loads as Buyup with Percent300.
            If Not cd Is Nothing Then
                If Not cd.Quotes Is Nothing Then
                    Dim q As Quote
                    For Each q In cd.Quotes
                        With q.ClientInputs
                            If .InflationType = MoORateEngine.Enums.InflationType.None Then
                                If .Product = MoORateEngine.Enums.Product.Secure Then
                                    .InflationType = MoORateEngine.Enums.InflationType.NonBuyup
                                Else
                                    .InflationType = MoORateEngine.Enums.InflationType.Buyup
                                End If
                            End If
                            If .InflationOption = MoORateEngine.Enums.InflationOption.None Then
                                .InflationOption = MoORateEngine.Enums.InflationOption.Percent300
                            End If
                        End With
                        With q.ClientOptions
                            If .InflationType = MoORateEngine.Enums.InflationType.None Then
                                If .Product = MoORateEngine.Enums.Product.Secure Then
                                    .InflationType = MoORateEngine.Enums.InflationType.NonBuyup
                                Else
                                    .InflationType = MoORateEngine.Enums.InflationType.Buyup
                                End If
                            End If
                            If .InflationOption = MoORateEngine.Enums.InflationOption.None Then
                                .InflationOption = MoORateEngine.Enums.InflationOption.Percent300
                            End If
                        End With
                        With q.SpouseInputs
                            If .InflationType = MoORateEngine.Enums.InflationType.None Then
                                If .Product = MoORateEngine.Enums.Product.Secure Then
                                    .InflationType = MoORateEngine.Enums.InflationType.NonBuyup
                                Else
                                    .InflationType = MoORateEngine.Enums.InflationType.Buyup
                                End If
                            End If
                            If .InflationOption = MoORateEngine.Enums.InflationOption.None Then
                                .InflationOption = MoORateEngine.Enums.InflationOption.Percent300
                            End If
                        End With
                        With q.SpouseOptions
                            If .InflationType = MoORateEngine.Enums.InflationType.None Then
                                If .Product = MoORateEngine.Enums.Product.Secure Then
                                    .InflationType = MoORateEngine.Enums.InflationType.NonBuyup
                                Else
                                    .InflationType = MoORateEngine.Enums.InflationType.Buyup
                                End If
                            End If
                            If .InflationOption = MoORateEngine.Enums.InflationOption.None Then
                                .InflationOption = MoORateEngine.Enums.InflationOption.Percent300
                            End If
                        End With
                    Next q
                End If
            End If
        Catch ex As Exception
            If txtReader IsNot Nothing Then txtReader.Close()
            MsgBox("An error occurred while opening.  " & _
           "Please make sure you have permission to read from the " & _
           "folder/file """ & filename & _
           """." & vbCrLf & vbCrLf & _
           "The following message may be helpful:" & vbCrLf & vbCrLf & _
           ex.Message, _
           MsgBoxStyle.Critical, "ElbeVia" & ChrW(174) & " Solutions")

            CreateBlankClientDocument()
        End Try

        tabpageinit += 1
        ' Only the two WISE products turn setEnableProductWISE on. Nothing here turns it off for
        ' other products.
        If (cd.Quotes(0).ClientInputs.Product = MoORateEngine.Enums.Product.Secure_WISE) Or _
            (cd.Quotes(0).ClientInputs.Product = MoORateEngine.Enums.Product.Custom_WISE) Then
            setEnableProductWISE(True)
        End If

        ' Every listed product shows TabPageQuote. Any other product leaves the current tab
        ' unchanged.
        Select Case cd.Quotes(0).ClientInputs.Product
            Case MoORateEngine.Enums.Product.Universal, _
                MoORateEngine.Enums.Product.Secure, _
                MoORateEngine.Enums.Product.Custom, _
                MoORateEngine.Enums.Product.Secure_WISE, _
                MoORateEngine.Enums.Product.Custom_WISE
                TabControl.SelectedTabPage = TabPageQuote
            Case Else

        End Select
        tabpageinit -= 1
        ' The editor is loaded after the tab switch, and before fillTreelist moves focus with
        ' initializingTreelist raised, so the editor's previous contents are never copied into the
        ' new document.
        Quote_Inputs_Universal.setQuote(cd.Quotes(0))

        fillTreelist()
        setDisplayNames()

        ' Runs last because the agent file path is built from the newly loaded document's
        ' AgentInfo.FileAs.
        Me.OpenAgentPhonenumber()
    End Sub

    ''' <summary>
    ''' Reads phone and licence from DefaultLocationForQuotes, then the agent's FileAs folder, then
    ''' AgentInfoXML.xml. For example, "C:\Quotes" plus "Agent1" gives
    ''' "C:\Quotes\Agent1\AgentInfoXML.xml". Both values are cleared when the file exists, so an
    ''' unreadable file leaves them Nothing; with no file (a new agent) they keep what was typed.
    ''' The text boxes change only on a successful read and otherwise keep their previous text.
    ''' </summary>
    Private Sub OpenAgentPhonenumber()
        Dim AgentPhonenumberAndLicense As AgentInfo
        Dim fn As String
        fn = ""
        Try

            fn = ApplicationDefaultSettings.DefaultLocationForQuotes
            ' With an empty base, Combine returns the folder name alone, so the path becomes
            ' relative to the current directory.
            If fn Is Nothing Then fn = ""
            fn = Combine(fn, cd.AgentInfo.FileAs)

            fn = Combine(fn, "AgentInfoXML.xml")

            Dim txtReader As TextReader
            Dim xs As XmlSerializer
            If File.Exists(fn) Then
                cd.AgentInfo.PhoneNumber = Nothing
                cd.AgentInfo.LicenseNumber = Nothing
                Try

                    xs = New XmlSerializer(GetType(AgentInfo))
                    txtReader = New StreamReader(fn)
                    AgentPhonenumberAndLicense = Nothing
                    AgentPhonenumberAndLicense = CType(xs.Deserialize(System.Xml.XmlReader.Create(txtReader)), AgentInfo)
                    txtReader.Close()
                    txtReader = Nothing
                    xs = Nothing

                    cd.AgentInfo.PhoneNumber = AgentPhonenumberAndLicense.PhoneNumber
                    cd.AgentInfo.LicenseNumber = AgentPhonenumberAndLicense.LicenseNumber
                    AgentPhonenumberTextbox.Text = AgentPhonenumberAndLicense.PhoneNumber
                    AgentLicenseNumberTextbox.Text = AgentPhonenumberAndLicense.LicenseNumber

                Catch ex As Exception
                    If txtReader IsNot Nothing Then txtReader.Close()
                End Try


            End If

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Writes the document's phone and licence numbers to AgentInfoXML.xml inside the agent's
    ''' folder, the same path OpenAgentPhonenumber reads. The file is written only when that folder
    ''' already exists; this method never creates it. All write errors are swallowed.
    ''' </summary>
    Private Sub SaveAgentPhonenumberAndLicenseNumber()
        Dim AgentPhonenumberAndLicense As AgentInfo
        Dim fn As String
        Dim fn2 As String
        fn = ""
        fn2 = ""
        AgentPhonenumberAndLicense = New AgentInfo

        '_____________________________________________________________________
        fn = ApplicationDefaultSettings.DefaultLocationForQuotes
        fn = Combine(fn, cd.AgentInfo.FileAs)
        ' Kept separately so the folder check below looks at the directory, not at the XML file.
        fn2 = fn 'this is the path only, not the full path + filename
        fn = Combine(fn, "AgentInfoXML.xml")
        '_____________________________________________________________________

        Try
            AgentPhonenumberAndLicense.PhoneNumber = cd.AgentInfo.PhoneNumber
            AgentPhonenumberAndLicense.LicenseNumber = cd.AgentInfo.LicenseNumber

            If System.IO.Directory.Exists(fn2) Then
                Dim txtWriter As TextWriter
                Dim xs As XmlSerializer
                xs = New XmlSerializer(GetType(AgentInfo))
                txtWriter = New StreamWriter(fn)
                xs.Serialize(txtWriter, AgentPhonenumberAndLicense)
                txtWriter.Close()
                txtWriter = Nothing

                'save a second copy in case of corruption of first
                txtWriter = New StreamWriter(fn & "2")
                xs.Serialize(txtWriter, AgentPhonenumberAndLicense)
                txtWriter.Close()
                File.Delete(fn & "2")
                txtWriter = Nothing

                xs = Nothing
            End If

        Catch ex As Exception

        End Try

    End Sub


#End Region

    ''' <summary>
    ''' Loads the company group name list from CompanyGroupNamesMRU.xml under UserAppDataPath. It
    ''' reads the "mru" column of the first table, in stored order. The list is cleared only after
    ''' the file opens, so a missing file keeps the current items. A read that fails after the Clear
    ''' leaves the list empty or partly filled.
    ''' </summary>
    Private Sub OpenCompanyGroupNamesMRU()
        Dim fn As String
        fn = ""
        Try
            fn = UserAppDataPath
            fn = Combine(fn, "CompanyGroupNamesMRU.xml")

            Dim txtReader As TextReader
            Dim xs As XmlSerializer
            Dim ds As DataSet
            Dim dr As DataRow
            If File.Exists(fn) Then
                Try
                    xs = New XmlSerializer(GetType(DataSet))
                    txtReader = New StreamReader(fn)
                    CompanyGroupNameTextbox.Properties.Items.Clear()

                    ds = CType(xs.Deserialize(System.Xml.XmlReader.Create(txtReader)), DataSet)
                    For Each dr In ds.Tables(0).Rows
                        CompanyGroupNameTextbox.Properties.Items.Add(dr.Item("mru"))
                    Next
                    txtReader.Close()
                    txtReader = Nothing
                    xs = Nothing
                Catch ex As Exception
                    If txtReader IsNot Nothing Then txtReader.Close()
                End Try

            End If

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Writes the company group name items, in their current order, as one string row each in the
    ''' "mru" column of a single table. This is the same shape OpenCompanyGroupNamesMRU reads back
    ''' through Tables(0). Any failure is swallowed and no error is shown.
    ''' </summary>
    Private Sub SaveCompanyGroupNamesMRU()

        Dim fn As String
        fn = ""
        fn = UserAppDataPath
        fn = Combine(fn, "CompanyGroupNamesMRU.xml")

        Try

            Dim ds As DataSet
            Dim dt As DataTable
            Dim dr As DataRow
            ds = New DataSet("DataSet")
            dt = New DataTable("DataTable")
            dt.Columns.Add("mru", Type.GetType("System.String"))
            ds.Tables.Add(dt)

            Dim s As String
            ' The loop variable is a String, so every item must be a string. A non-string item
            ' throws, the Catch swallows it, and no file is written.
            For Each s In CompanyGroupNameTextbox.Properties.Items
                dr = dt.NewRow
                dr.Item("mru") = s
                dt.Rows.Add(dr)
            Next

            ds.AcceptChanges()

            Dim txtWriter As TextWriter
            Dim xs As XmlSerializer
            xs = New XmlSerializer(GetType(DataSet))
            txtWriter = New StreamWriter(fn)
            xs.Serialize(txtWriter, ds)
            txtWriter.Close()
            txtWriter = Nothing
            xs = Nothing

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Uses a local variable that shadows the form's document, so peeking at another file never
    ''' disturbs the open document. It returns an empty string when the file can't be read or
    ''' parsed.
    ''' </summary>
    Public Function ReadAgentFullNameFromDocument(ByVal filename As String) As String
        Dim txtReader As TextReader
        Dim xs As XmlSerializer
        Dim cd As ClientDocument
        Dim s As String
        s = ""
        Try
            xs = New XmlSerializer(GetType(ClientDocument))
            txtReader = New StreamReader(filename)
            cd = Nothing
            cd = CType(xs.Deserialize(System.Xml.XmlReader.Create(txtReader)), ClientDocument)
            txtReader.Close()
            txtReader = Nothing
            xs = Nothing

            s = cd.AgentInfo.FullName
            cd = Nothing

        Catch ex As Exception
            If txtReader IsNot Nothing Then txtReader.Close()
        End Try
        Return s
    End Function
#End Region

#Region "Quotes MRU"

    ''' <summary>
    ''' Stamps the focused quote's ModifyDate with the current time and copies it into node column
    ''' 2. It returns early when there is no tree list or focused node, and it skips exactly one
    ''' call after getActiveQuote has run.
    ''' </summary>
    Friend Sub updateModifiedDateofActiveQuote()
        If IsNothing(tlQuotes) Then Exit Sub
        If IsNothing(tlQuotes.FocusedNode) Then Exit Sub
        If notthistime Then
            notthistime = False
            Exit Sub
        End If
        Dim i, j As Integer
        Try
            j = 0
            ' Column 0 holds the quote's Guid string. The result is -1 when no quote matches, and
            ' then nothing is stamped.
            i = getIndexOfQuote(CStr(tlQuotes.FocusedNode.Item(0)))
            If i > -1 Then
                Try
                    cd.Quotes(i).ModifyDate = Now
                    tlQuotes.FocusedNode.Item(2) = cd.Quotes(i).ModifyDate
                Catch ex As Exception
                End Try
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Copies the editor's current quote into the stored quote whose Id string is g. Only the six
    ''' input, option and premium parts are copied, through their Copy methods, so the stored Id,
    ''' Description and dates stay as they were. Dirty can only go from False to True here.
    ''' notthistime is set even when g isn't found.
    ''' </summary>
    Private Sub getActiveQuote(ByVal g As String)
        notthistime = True
        Dim i As Integer
        Dim j As Integer
        j = 0
        If cd Is Nothing Then
            cd = New ClientDocument
        End If
        If Not cd Is Nothing Then
            If Not cd.Dirty Then
                cd.Dirty = Quote_Inputs_Universal.ChangedSinceLoaded
            End If
        End If
        i = getIndexOfQuote(g)
        Dim q As Quote
        q = Quote_Inputs_Universal.GetQuote()
        If i >= 0 Then
            cd.Quotes(i).ClientInputs.Copy(q.ClientInputs)
            cd.Quotes(i).ClientOptions.Copy(q.ClientOptions)
            cd.Quotes(i).ClientPremium.Copy(q.ClientPremium)

            cd.Quotes(i).SpouseInputs.Copy(q.SpouseInputs)
            cd.Quotes(i).SpouseOptions.Copy(q.SpouseOptions)
            cd.Quotes(i).SpousePremium.Copy(q.SpousePremium)

            cd.Quotes(i).ProductVersion = Application.ProductVersion
        End If
        q = Nothing
    End Sub

    ''' <summary>
    ''' The counter is increased before it is used, so NextQuoteId 4 yields "Quote 005". The "000"
    ''' format pads to at least three digits, so 1000 gives "Quote 1000". The counter never goes
    ''' down, so names freed by deleted quotes are not reused.
    ''' </summary>
    Private Function getNextQuoteDescription() As String
        cd.NextQuoteId = cd.NextQuoteId + 1
        getNextQuoteDescription = "Quote " & Format$(cd.NextQuoteId, "000")
    End Function
#End Region
#End Region

#Region "Open and Save Commands for Buttons and Tableaus"

    ''' <summary>
    ''' Toolbar and menu items share the same three actions, so New, Open and Save behave the same
    ''' from either place.
    ''' </summary>
    Private Sub biNew_ItemClick(ByVal sender As Object, ByVal e As ItemClickEventArgs) Handles biNew.ItemClick
        CreateBlankClientDocument()
    End Sub

    Private Sub biOpen_ItemClick(ByVal sender As Object, ByVal e As ItemClickEventArgs) Handles biOpen.ItemClick
        OpenDocumentDialog()
    End Sub

    Private Sub biSave_ItemClick(ByVal sender As Object, ByVal e As ItemClickEventArgs) Handles biSave.ItemClick
        SaveClientDialog()
    End Sub

    Private Sub miNew_ItemClick(ByVal sender As Object, ByVal e As ItemClickEventArgs) Handles miNew.ItemClick
        CreateBlankClientDocument()
    End Sub

    Private Sub miOpen_ItemClick(ByVal sender As Object, ByVal e As ItemClickEventArgs) Handles miOpen.ItemClick
        OpenDocumentDialog()
    End Sub

    Private Sub miSave_ItemClick(ByVal sender As Object, ByVal e As ItemClickEventArgs) Handles miSave.ItemClick
        SaveClientDialog()
    End Sub

    Private Sub miPrint_ItemClick(ByVal sender As Object, ByVal e As ItemClickEventArgs) Handles miPrint.ItemClick
        PrintAction(Quote_Print_Dialog.PrintModeEnum.PrintQuote)
    End Sub

    Private Sub miPrintPreview_ItemClick(ByVal sender As Object, ByVal e As ItemClickEventArgs) Handles miPrintPreview.ItemClick
        PrintAction(Quote_Print_Dialog.PrintModeEnum.PrintPreview)
    End Sub

#End Region

#Region "Treelist Functions"

    ''' <summary>
    ''' Nodes holds only top-level nodes, so only those are selected. The quote list is flat, as
    ''' fillTreelist adds rows without parents.
    ''' </summary>
    Private Sub SelectAllTreeList()
        tlQuotes.Selection.Clear()
        tlQuotes.Selection.Add(CType(tlQuotes.Nodes, Collections.IEnumerable))
    End Sub

    ''' <summary>
    ''' Leaves exactly the focused node selected. fillTreelist uses this after MoveFirst.
    ''' </summary>
    Private Sub UnselectAllTreeList()
        tlQuotes.Selection.Clear()
        tlQuotes.Selection.Add(tlQuotes.FocusedNode)
    End Sub

    Private Sub sbQuoteAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sbQuoteAdd.Click
        tlAdd()
        tlQuotes.Refresh()
    End Sub

    ''' <summary>
    ''' With nothing selected it returns False without asking. Otherwise the wording follows the
    ''' count, so 3 selected nodes give "delete the 3 selected quotes?". Only the OK button returns
    ''' True.
    ''' </summary>
    Private Function confirmDelete() As Boolean
        Dim message As String
        message = "Are you sure you want to delete the "
        Select Case tlQuotes.Selection.Count
            Case 0
                Return False
            Case 1
                message = message & "selected quote?"
            Case Else
                message = message & tlQuotes.Selection.Count.ToString() & " selected quotes?"
        End Select

        If MsgBox(message, MsgBoxStyle.OkCancel Or MsgBoxStyle.Critical Or MsgBoxStyle.Question, "Are you sure? - ElbeVia" & ChrW(174) & " Solutions") <> MsgBoxResult.Ok Then
            Return False
        End If
        Return True
    End Function

    ''' <summary>
    ''' Delete is refused with a beep when fewer than two quotes are listed. With two or more the
    ''' agent can still select them all, and AddQuoteIfEmpty then creates a replacement.
    ''' </summary>
    Private Sub sbQuoteDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sbQuoteDelete.Click
        If tlQuotes.Nodes.Count < 2 Then Beep() : Exit Sub

        If Not confirmDelete() Then Exit Sub

        deleteSelected()
    End Sub

    ''' <summary>
    ''' For each selected node, finds the first quote whose Id string equals column 0 and removes
    ''' it. It must run before deleteSelectedFromTreeList, because it reads the selection that
    ''' method destroys.
    ''' </summary>
    Private Sub deleteSelectedFromDocument()
        Dim s As String
        Dim i, j As Integer
        j = -1
        Dim tn As DevExpress.XtraTreeList.Nodes.TreeListNode
        For Each tn In tlQuotes.Selection
            s = CStr(tn.Item(0))
            j = -1
            i = 0
            ' The loop stops at the first match because j is no longer -1. A node with no matching
            ' quote removes nothing.
            While i <= cd.Quotes.Count - 1 And j = -1
                If cd.Quotes(i).Id.ToString() = s Then
                    j = i
                End If
                i += 1
            End While
            If j <> -1 Then
                cd.Quotes.RemoveAt(j)
            End If
        Next
    End Sub

    ''' <summary>
    ''' Copies the selection into a Hashtable keyed by node before deleting anything, so deleting
    ''' does not change the collection being walked. The nodes are deleted in hash order, not in
    ''' selection order.
    ''' </summary>
    Private Sub deleteSelectedFromTreeList()
        Dim tn As DevExpress.XtraTreeList.Nodes.TreeListNode
        Dim enumerator As IDictionaryEnumerator
        Dim myHT As New Hashtable
        'make a list of the nodes to delete and then delete them
        Dim e As IEnumerator
        'populate the lists
        e = CType(tlQuotes.Selection, Collections.IEnumerable).GetEnumerator
        e.Reset()
        While e.MoveNext()
            myHT(CType(e.Current, DevExpress.XtraTreeList.Nodes.TreeListNode)) = CType(e.Current, DevExpress.XtraTreeList.Nodes.TreeListNode)
        End While
        'delete the items in the lists
        enumerator = myHT.GetEnumerator()
        enumerator.Reset()
        While enumerator.MoveNext()
            tn = CType(enumerator.Value, DevExpress.XtraTreeList.Nodes.TreeListNode)
            tlQuotes.DeleteNode(tn)
            tlQuotes.EndCurrentEdit()
        End While
        enumerator = Nothing
        myHT = Nothing
        e = Nothing
    End Sub

    ''' <summary>
    ''' Deletes the selected quotes from the document, then from the list, and adds a fresh quote if
    ''' none remain. It then loads the newly focused quote into the editor and focuses it again.
    ''' initializingTreelist stays raised throughout, so the focus changes caused by deleting never
    ''' copy editor contents into a quote. The method relies on the list having a focused node after
    ''' the deletions.
    ''' </summary>
    Private Sub deleteSelected()

        Dim s As String
        Dim j As Integer

        Dim drg As Windows.Forms.Cursor = Cursor
        Cursor = Cursors.WaitCursor
        initializingTreelist += 1

        deleteSelectedFromDocument()
        deleteSelectedFromTreeList()
        AddQuoteIfEmpty()

        ' s is the node the tree list focused after the deletions, read before focus is cleared so
        ' it can be restored by tlSelect.
        s = CStr(tlQuotes.FocusedNode.Item(0))
        j = getIndexOfQuote(s)


        tabpageinit += 1
        Select Case cd.Quotes(j).ClientInputs.Product
            Case MoORateEngine.Enums.Product.Universal, MoORateEngine.Enums.Product.Secure, MoORateEngine.Enums.Product.Custom, _
                 MoORateEngine.Enums.Product.Secure_WISE, MoORateEngine.Enums.Product.Custom_WISE
                TabControl.SelectedTabPage = TabPageQuote
            Case Else
        End Select
        tabpageinit -= 1
        Quote_Inputs_Universal.setQuote(cd.Quotes(j))

        tlQuotes.Selection.Clear()
        ' Focus is cleared and then set back to the same node through tlSelect. This leaves it
        ' both focused and selected while change handling is still suppressed.
        tlQuotes.FocusedNode = Nothing
        tlSelect(s)

        initializingTreelist -= 1
        tlQuotes.Refresh()
        Cursor = drg
        drg = Nothing

        cd.Dirty = True
    End Sub

#Region "Treelist Events"

    ''' <summary>
    ''' First writes the editor back into the quote of the node losing focus, then loads the quote
    ''' of the node gaining focus. Reversing the order would copy the newly loaded quote over the
    ''' old one. The DBNull checks skip nodes whose Guid cell is empty. An Id with no matching quote
    ''' leaves the editor as it is.
    ''' </summary>
    Private Sub tlQuotes_FocusedNodeChanged(ByVal sender As Object, ByVal e As DevExpress.XtraTreeList.FocusedNodeChangedEventArgs) Handles tlQuotes.FocusedNodeChanged
        Dim index As Integer
        If initializingTreelist > 0 Then Exit Sub
        If Not IsNothing(e.OldNode) Then
            If Not IsDBNull(e.OldNode.Item(0)) Then
                getActiveQuote(CStr(e.OldNode.Item(0)))
            End If
        End If
        If Not IsNothing(e.Node) Then
            If Not IsDBNull(e.Node.Item(0)) Then
                index = getIndexOfQuote(CStr(e.Node.Item(0)))
                If index <> -1 Then

                    tabpageinit += 1
                    Select Case cd.Quotes(index).ClientInputs.Product
                        Case MoORateEngine.Enums.Product.Universal, MoORateEngine.Enums.Product.Secure, MoORateEngine.Enums.Product.Custom, _
                             MoORateEngine.Enums.Product.Secure_WISE, MoORateEngine.Enums.Product.Custom_WISE
                            TabControl.SelectedTabPage = TabPageQuote
                        Case Else
                    End Select
                    tabpageinit -= 1
                    Quote_Inputs_Universal.setQuote(cd.Quotes(index))
                End If
            End If
        End If
        tlQuotes.Refresh()
    End Sub
#End Region

    ''' <summary>
    ''' Rebuilds every row from the document's quotes in document order, with change handling
    ''' suppressed. A quote with an empty Description gets the next "Quote nnn" name, which also
    ''' advances NextQuoteId. Afterwards the first node is focused and is the only one selected.
    ''' </summary>
    Private Sub fillTreelist()
        Dim dr As DataRow
        Dim tln As DevExpress.XtraTreeList.Nodes.TreeListNode
        Dim q As Quote

        initializingTreelist += 1
        tlQuotes.Nodes.Clear()
        tlDataset.Tables(0).Rows.Clear()


        For Each q In cd.Quotes
            If q.Description = "" Then
                q.Description = getNextQuoteDescription()
            End If

            dr = tlDataset.Tables(0).NewRow
            dr("Guid") = q.Id.ToString
            dr("Description") = q.Description
            dr("Modified") = q.ModifyDate
            tlDataset.Tables(0).Rows.Add(dr)

        Next

        tln = tlQuotes.MoveFirst()

        UnselectAllTreeList()

        tlQuotes.Refresh()
        q = Nothing
        tln = Nothing
        initializingTreelist -= 1

    End Sub

    ''' <summary>
    ''' Returns the position of the quote whose Guid.ToString equals g, or -1. The strings match
    ''' because the list's Guid column was filled with the same ToString output.
    ''' </summary>
    Private Function getIndexOfQuote(ByVal g As String) As Integer
        Dim i As Integer
        For i = 0 To cd.Quotes.Count - 1
            If (g = cd.Quotes(i).Id.ToString) Then
                Return i
            End If
        Next
        Return -1
    End Function

    ''' <summary>
    ''' Adds a new quote that starts as a copy of the editor's current contents, with a new Guid,
    ''' matching create and modify dates, and the next description. It is appended to the document
    ''' and to the list, then focused. Focusing runs tlQuotes_FocusedNodeChanged unless suppressed,
    ''' which first saves the editor into the old quote. The new quote's Guid string is returned.
    ''' </summary>
    Private Function tlAdd() As String
        Dim i As Integer
        Dim g As System.Guid = Guid.NewGuid()
        Dim dr As DataRow

        Dim q As Quote
        q = Quote_Inputs_Universal.GetQuote()
        q.Id = g
        q.CreateDate = Now()
        q.ModifyDate = q.CreateDate
        q.ProductVersion = Application.ProductVersion
        cd.Quotes.Add(q)
        q.Description = getNextQuoteDescription()

        ' The quote was just appended, so this finds the last index.
        i = getIndexOfQuote(q.Id.ToString)

        dr = tlDataset.Tables(0).NewRow
        dr("Guid") = cd.Quotes(i).Id.ToString
        dr("Description") = q.Description
        dr("Modified") = q.ModifyDate
        tlDataset.Tables(0).Rows.Add(dr)

        dr = Nothing
        q = Nothing

        tlSelect(g.ToString)
        cd.Dirty = True
        Return g.ToString

    End Function

    ''' <summary>
    ''' Searches the top-level nodes for the one whose column 0 equals g, and focuses and selects
    ''' it. When nothing matches, focus and selection stay unchanged.
    ''' </summary>
    Private Sub tlSelect(ByVal g As String)
        Dim i As Integer
        Dim j As Integer
        j = 0
        i = -1
        While j <= tlQuotes.Nodes.Count - 1 And i = -1
            If CStr(tlQuotes.Nodes(j).Item(0)) = g Then
                i = j
            End If
            j += 1
        End While
        If i <> -1 Then
            tlQuotes.SetFocusedNode(tlQuotes.Nodes(i))
            tlQuotes.Nodes(i).Selected = True
        End If
    End Sub

    ''' <summary>
    ''' Makes sure at least one quote exists once both the list and the document are empty. The new
    ''' quote takes the editor's current contents.
    ''' </summary>
    Private Sub AddQuoteIfEmpty()
        If tlQuotes.Nodes.Count = 0 And cd.Quotes.Count = 0 Then
            Dim g As String
            g = tlAdd()
        End If
    End Sub

#End Region

''' <summary>
''' Skipped entirely while a new version has been found. Otherwise it applies the pending window
''' state, dock width and auto-hide once, and calls ShowOK on the about box on the first activation
''' only. Because DoAboutBox is Static, that flag lasts for the life of this form instance.
''' Shown runs it too: Mono raises no Activated where no window manager activates the window.
''' </summary>
<System.Diagnostics.DebuggerStepThrough()> _
    Private Sub Mainform_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated, Me.Shown
        Static DoAboutBox As Boolean
        If FoundNewVersion Then Exit Sub

        If needtosetformwindowstate Then
            needtosetformwindowstate = False
            Me.WindowState = theFormWindowState
            dpNavigate.Width = dockpanelwidth
            If needtoautohide Then
                needtoautohide = False
                dpNavigate.Visibility = DevExpress.XtraBars.Docking.DockVisibility.AutoHide
            End If
        End If

        If Not DoAboutBox Then

            DoAboutBox = True
            If Not IsNothing(AboutBoxForm) Then AboutBoxForm.ShowOK()

        End If


    End Sub

#Region "Select All and Select One"
    ''' <summary>
    ''' Builds a new Font from the label's current one. Underline on hover; Regular removes all
    ''' styles, so any bold or italic is lost as well.
    ''' </summary>
    Private Sub HotLinkHover(ByVal sender As DevExpress.XtraEditors.LabelControl, ByVal onOff As Boolean)
        If onOff = True Then
            sender.Font = New System.Drawing.Font(sender.Font, FontStyle.Underline)
        Else
            sender.Font = New System.Drawing.Font(sender.Font, FontStyle.Regular)
        End If
    End Sub
    ''' <summary>
    ''' Turns the label red while the mouse button is down and white on release.
    ''' </summary>
    Private Sub HotLinkActive(ByVal sender As DevExpress.XtraEditors.LabelControl, ByVal onOff As Boolean)
        If onOff = True Then
            sender.ForeColor = Drawing.Color.Red
        Else
            sender.ForeColor = Drawing.Color.White
        End If
    End Sub

    ''' <summary>
    ''' Set replaces the whole selection with every top-level node.
    ''' </summary>
    Private Sub SelectAllQuotes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SelectAllQuotes.Click
        tlQuotes.Selection.Set(CType(tlQuotes.Nodes, Collections.IEnumerable))
    End Sub

    ''' <summary>
    ''' The hover and press handlers here also serve deleteClientLabel, so both labels get the same
    ''' link look.
    ''' </summary>
    Private Sub SelectAllQuotes_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles SelectAllQuotes.MouseEnter, deleteClientLabel.MouseEnter
        HotLinkHover(CType(sender, DevExpress.XtraEditors.LabelControl), True)
    End Sub

    Private Sub SelectAllQuotes_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles SelectAllQuotes.MouseLeave, deleteClientLabel.MouseLeave
        HotLinkHover(CType(sender, DevExpress.XtraEditors.LabelControl), False)
    End Sub

    Private Sub SelectAllQuotes_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles SelectAllQuotes.MouseDown, deleteClientLabel.MouseDown
        HotLinkActive(CType(sender, DevExpress.XtraEditors.LabelControl), True)
    End Sub

    Private Sub SelectAllQuotes_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles SelectAllQuotes.MouseUp, deleteClientLabel.MouseUp
        HotLinkActive(CType(sender, DevExpress.XtraEditors.LabelControl), False)
    End Sub


    ''' <summary>
    ''' Reduces the selection to the focused node alone.
    ''' </summary>
    Private Sub SelectOneQuote_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SelectOneQuote.Click
        tlQuotes.Selection.Set(tlQuotes.FocusedNode)
    End Sub

    Private Sub SelectOneQuote_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles SelectOneQuote.MouseEnter
        HotLinkHover(CType(sender, DevExpress.XtraEditors.LabelControl), True)
    End Sub

    Private Sub SelectOneQuote_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles SelectOneQuote.MouseLeave
        HotLinkHover(CType(sender, DevExpress.XtraEditors.LabelControl), False)
    End Sub

    Private Sub SelectOneQuote_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles SelectOneQuote.MouseDown
        HotLinkActive(CType(sender, DevExpress.XtraEditors.LabelControl), True)
    End Sub

    Private Sub SelectOneQuote_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles SelectOneQuote.MouseUp
        HotLinkActive(CType(sender, DevExpress.XtraEditors.LabelControl), False)
    End Sub

#End Region

End Class
