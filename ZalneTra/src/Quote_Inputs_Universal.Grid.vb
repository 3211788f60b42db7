Imports DevExpress.XtraPivotGrid
Imports DevExpress.XtraPivotGrid.ViewInfo

Partial Public Class Quote_Inputs_Universal
    Inherits DevExpress.XtraEditors.XtraUserControl

    '-----------------------Commonly used constants-------------------
    '----------------------------------------------

    '-------------------------Universal Quote Inputs------------------------------

    '-----------------------Client Spouse Data------------------------------------

    ''' <summary>
    ''' Rebuilds the premium table from the given client and spouse inputs, then binds it, fits the
    ''' fields and resizes the control. i needs at least two elements. Rows are cleared first, so no
    ''' combination from an earlier build survives.
    ''' </summary>
    Public Sub fillGrid(ByVal i() As MoORateEngine.Inputs)

        ' The wait cursor is shown while every combination is priced, and the saved cursor is put
        ' back at the end.
        Dim previousCursor As System.Windows.Forms.Cursor = System.Windows.Forms.Cursor.Current
        System.Windows.Forms.Cursor.Current = Cursors.WaitCursor

        gridProgress.Visible = True

        dt.Rows.Clear()


        ' Seeds the working inputs that doone varies from the caller's client and spouse.
        gq(0).Copy(i(0))
        gq(1).Copy(i(1))

        ' doone steps the progress bar once for each row it writes.
        gridProgress.Position = 0
        ' Starts the recursion at input 0 with depth 0.
        doone(0, ui(0).InGridStart, ui(0).InGridFinish, 0, maxlevels)
        dt.AcceptChanges()
        ds.AcceptChanges()
        gridProgress.Visible = False


        With PivotGridControl1
            .DataSource = dt
            .Refresh()
            recalcInGridWeights()
            Dim f As PivotGridField
            For Each f In .Fields
                f.BestFit()
            Next
            .Refresh()
            'see this link if beatfit does not work
            'http://www.devexpress.com/Support/Center/Question/Details/Q411983

        End With


        ' Sizes the control to the newly bound content.
        fixGridHeight()


        Cursor.Current = previousCursor

    End Sub

    ''' <summary>
    ''' Walks every combination of the grid inputs depth first. Each InGrid input adds one level and
    ''' loops over its enabled choices from start to finish, setting that choice on both people and
    ''' then recursing into the next input. At full depth it prices the combination and writes rows.
    ''' Example: Age with 3 enabled choices and Benefit with 2, both in the grid and maxlevels 2,
    ''' gives 6 leaves, so 6 rows in quote One.
    ''' </summary>
    Private Sub doone(ByVal whichinput As Int32, ByVal start As Int32, ByVal finish As Int32, ByVal level As Int32, ByVal maxlevels As Int32)

        ' An input that is not in the grid adds no level and keeps whatever value gq already
        ' holds. Control simply passes to the next input, and the last input ends the chain.
        If Not ui(whichinput).InGrid Then
            If whichinput + 1 <= ui.Max - 1 Then
                doone(whichinput + 1, ui(whichinput + 1).InGridStart, ui(whichinput + 1).InGridFinish, level, maxlevels)
            End If
            Exit Sub
        End If

        level += 1

        Dim r As MoORateEngine.Inputs()
        ' p is a snapshot of gq on entry. Each loop pass restores gq from it so that a sibling
        ' choice, or changes made deeper in the recursion, do not leak into the next choice.
        Dim p(1) As MoORateEngine.Inputs
        ReDim r(1)

        r(Client) = New MoORateEngine.Inputs
        r(Spouse) = New MoORateEngine.Inputs


        'because of setNthInput will always set the spouse equal to the client unless spouse already exists we need to define these (ahead of time so they are not equal
        gq(Client).Client = MoORateEngine.Enums.Client.Client
        gq(Spouse).Client = MoORateEngine.Enums.Client.Spouse

        p(Client) = New MoORateEngine.Inputs
        p(Spouse) = New MoORateEngine.Inputs

        p(Client).Copy(gq(Client))
        p(Spouse).Copy(gq(Spouse))


        ' For the Client input the loop runs at most once. The client/spouse split comes from the
        ' row loop at full depth, not from iterating choices.
        If whichinput = uiEnum.Client Then
            finish = 0
        End If

        For i1 = start To finish
            ' A choice counts if it is enabled for the client, or for the spouse in a two-person
            ' quote. Disabled choices produce no rows and no recursion.
            If ui(whichinput).Choices(i1).Enabled(MoORateEngine.Enums.Client.Client) Or (qt = MoORateEngine.Enums.QuoteType.Two And ui(whichinput).Choices(i1).Enabled(MoORateEngine.Enums.Client.Spouse)) Then

                gq(Client).Copy(p(Client))
                gq(Spouse).Copy(p(Spouse))

                ' For the Client input each side gets its own enum (client gets Client, spouse
                ' gets Spouse). Every other input gets the same choice index i1 on both sides.
                If whichinput = uiEnum.Client Then
                    setNthInput(Client, whichinput, Client)
                    setNthInput(Spouse, whichinput, Spouse)
                Else
                    setNthInput(Client, whichinput, i1)
                    setNthInput(Spouse, whichinput, i1)
                End If

                ' Rows are written only once every InGrid input on this path has a choice set.
                If level = maxlevels Then

                    Dim Output() As MoORateEngine.Outputs
                    ReDim Output(1)

                    'the spouse is added even during quote 1. When the spouse box is added to the incoming inputs, what happens is the spouse is being
                    'compared to the choices fot he menu, and the semi is being chose as the spouse, which was wrong for stages 1-10.
                    'i wanted to add the spouse becuase of the option 2 versus prev option for partnership client checked. so the sol is to switch the spouse semi to none.

                    r(Client).Copy(gq(0))
                    r(Spouse).Copy(gq(1))

                    ' Partnership is set to None when the engine accepts None for this state, age
                    ' and inflation term and option; otherwise it is set to Yes. This change is
                    ' made only on the r copies, not on gq.
                    If re.VerifyPartnership(r(Client).State, r(Client).Age, MoORateEngine.Enums.Partnership.None, r(Client).InflationTerm, r(Client).InflationOption) = MoORateEngine.Err.None Then
                        r(Client).Partnership = MoORateEngine.Enums.Partnership.None
                    ElseIf re.VerifyPartnership(r(Client).State, r(Client).Age, MoORateEngine.Enums.Partnership.None, r(Client).InflationTerm, r(Client).InflationOption) <> MoORateEngine.Err.None Then
                        r(Client).Partnership = MoORateEngine.Enums.Partnership.Yes
                    End If


                    If re.VerifyPartnership(r(Spouse).State, r(Spouse).Age, MoORateEngine.Enums.Partnership.None, r(Spouse).InflationTerm, r(Spouse).InflationOption) = MoORateEngine.Err.None Then
                        r(Spouse).Partnership = MoORateEngine.Enums.Partnership.None
                    ElseIf re.VerifyPartnership(r(Spouse).State, r(Spouse).Age, MoORateEngine.Enums.Partnership.None, r(Spouse).InflationTerm, r(Spouse).InflationOption) <> MoORateEngine.Err.None Then
                        r(Spouse).Partnership = MoORateEngine.Enums.Partnership.Yes
                    End If

                    ' In quote One the spouse output is calculated but then reset, along with its
                    ' error code. The client's output also goes through the partners check when it
                    ' has no error, and any error resets it. The error code still goes into the
                    ' ErrorCode column.
                    Select Case qt
                        Case MoORateEngine.Enums.QuoteType.One

                            Output(MoORateEngine.Enums.Client.Client) = re.Calculate(r(Client), False)
                            'only one quotetype holding premium (ahlep)
                            Output(MoORateEngine.Enums.Client.Spouse) = re.Calculate(r(Spouse), False)
                            Output(MoORateEngine.Enums.Client.Spouse).Reset()
                            Output(MoORateEngine.Enums.Client.Spouse).ResetErrorCode()
                            If Output(MoORateEngine.Enums.Client.Client).ErrorMessage.Code = MoORateEngine.Err.None Then
                                Output(MoORateEngine.Enums.Client.Client).ErrorMessage.Code = checkForPartnersErrors(r(Client), r(Spouse))
                            End If
                            If Output(MoORateEngine.Enums.Client.Client).ErrorMessage.Code <> MoORateEngine.Err.None Then Output(MoORateEngine.Enums.Client.Client).Reset()

                        ' In quote Two the partners check runs only when both calculations
                        ' succeeded. Its result is copied to both people so that both rows are
                        ' flagged together.
                        Case MoORateEngine.Enums.QuoteType.Two

                            Output(MoORateEngine.Enums.Client.Client) = re.Calculate(r(Client), False)
                            Output(MoORateEngine.Enums.Client.Spouse) = re.Calculate(r(Spouse), False)
                            If (Output(MoORateEngine.Enums.Client.Client).ErrorMessage.Code = MoORateEngine.Err.None And Output(MoORateEngine.Enums.Client.Spouse).ErrorMessage.Code = MoORateEngine.Err.None) Then
                                Output(MoORateEngine.Enums.Client.Client).ErrorMessage.Code = checkForPartnersErrors(r(Client), r(Spouse))
                                Output(MoORateEngine.Enums.Client.Spouse).ErrorMessage.Code = Output(MoORateEngine.Enums.Client.Client).ErrorMessage.Code
                            End If
                            If Output(MoORateEngine.Enums.Client.Client).ErrorMessage.Code <> MoORateEngine.Err.None Then Output(MoORateEngine.Enums.Client.Client).Reset()
                            If Output(MoORateEngine.Enums.Client.Spouse).ErrorMessage.Code <> MoORateEngine.Err.None Then Output(MoORateEngine.Enums.Client.Spouse).Reset()

                    End Select


                    ' gq is reset to the entry snapshot and this level's choice is applied again,
                    ' so the choice values read into the rows below belong to this combination.
                    gq(Client).Copy(p(Client))
                    gq(Spouse).Copy(p(Spouse))

                    If whichinput = uiEnum.Client Then
                        setNthInput(Client, whichinput, Client)
                        setNthInput(Spouse, whichinput, Spouse)
                    Else
                        setNthInput(Client, whichinput, i1)
                        setNthInput(Spouse, whichinput, i1)
                    End If


                    'if client is in grid and not quote 2 then we dont do the spouse, but if client is in grid sometimes we only want to show data and not add for spouse
                    Dim sp As Int32 = 0
                    ' A spouse row is added only when the Client input is in the grid and the
                    ' quote is for two; otherwise only the client row is written.
                    If ui(0).InGrid And qt = MoORateEngine.Enums.QuoteType.Two Then
                        sp = Spouse
                    End If

                    ' s indexes both Output and gq, and it is stored in ClientSpouseEnum so each
                    ' row records whose premium it is.
                    For s = MoORateEngine.Enums.Client.Client To sp

                        gridProgress.PerformStep()
                        gridProgress.Update()

                        gridrow = dt.NewRow
                        gridrow("ErrorCode") = Output(s).ErrorMessage.Code
                        gridrow("Premium") = Output(s).Total.Modal
                        gridrow("ClientSpouseEnum") = s
                        ' Each InGrid input whose chosen value is enabled fills three columns:
                        ' LabelText gets the display text, LabelText & "Enum" gets the choice
                        ' index, and LabelText & "Sort" gets the ordering key.
                        For i2 = ui.Min To ui.Max - 1
                            If ui(i2).InGrid AndAlso (ui(i2).Choices(getNthInput(s, gq(s), i2)).Enabled(0) Or (qt = MoORateEngine.Enums.QuoteType.Two And ui(i2).Choices(getNthInput(s, gq(s), i2)).Enabled(1))) Then
                                gridrow(ui(i2).LabelText) = ui(i2).Choices(getNthInput(s, gq(s), i2)).Text
                                gridrow(ui(i2).LabelText & "Enum") = getNthInput(s, gq(s), i2) 'used for inflation grouping
                                Select Case i2
                                    Case uiEnum.InflationOption
                                        ' Inflation option sorts by getInflationOrder instead of
                                        ' by its raw choice index.
                                        gridrow(ui(i2).LabelText & "Sort") = getInflationOrder(getNthInput(s, gq(s), i2))
                                    Case Else
                                        gridrow(ui(i2).LabelText & "Sort") = getNthInput(s, gq(s), i2)
                                End Select
                            End If
                        Next
                        dt.Rows.Add(gridrow)

                    Next

                End If


                ' Recursion continues after every enabled choice, including at full depth. Any
                ' later inputs that are not in the grid just pass control along to the end.
                If whichinput + 1 <= ui.Max - 1 Then
                    doone(whichinput + 1, ui(whichinput + 1).InGridStart, ui(whichinput + 1).InGridFinish, level, maxlevels)
                End If

            End If
        Next
    End Sub
    ''' <summary>
    ''' Shows the given table in a grid on a modal form. After the form closes it exports the grid
    ''' to an xls file and disposes the form. The form's top-left corner is at (100, 100).
    ''' </summary>
    Private Sub DebugShowDataInAForm(ByVal dt As DataTable)

        Dim f As New Form
        Dim g As New DevExpress.XtraGrid.GridControl
        g.Parent = f
        g.Dock = DockStyle.Fill
        g.DataSource = dt
        g.Refresh()

        f.Bounds = New Rectangle(100, 100, 1280, 400)
        f.ShowDialog()
        g.ExportToXls("C:\users\user1\desktop\pivot.xls")
        f.Dispose()

    End Sub
    ''' <summary>
    ''' Reads the pivot grid's non-public ViewInfo through reflection and sizes the control to fit
    ''' its content. Height is the column fields, column headers, cells and filter headers plus 6,
    ''' with the scroll bar added when the horizontal bar is visible. Width is computed into the
    ''' same variable with a floor of 962, so a content width of 700 becomes 962. Any exception
    ''' leaves that dimension unchanged.
    ''' </summary>
    Private Sub fixGridHeight()


        Dim vi() As PivotGridViewInfo = Nothing

        'http://www.devexpress.com/Support/Center/Question/Details/Q386978
        Dim pi As System.Reflection.PropertyInfo
        pi = Me.PivotGridControl1.GetType().GetProperty("ViewInfo", System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.NonPublic)
        ' vi is Nothing, so the property is read with no index arguments.
        Dim viewInfo As PivotGridViewInfo = pi.GetValue(Me.PivotGridControl1, vi)

        ' The bounds are read after this refresh.
        PivotGridControl1.Refresh()

        Dim newheight As Int32 = 0
        Dim currentheight As Int32 = Me.PivotGridControl1.Height
        Dim currentwidth As Int32 = Me.PivotGridControl1.Width

        Try
            newheight = viewInfo.ColumnAreaFields.Bounds.Height + viewInfo.ColumnHeaders.Bounds.Height + viewInfo.CellsArea.Bounds.Height + 6 + viewInfo.FilterHeaders.Bounds.Height
            If viewInfo.IsHScrollBarVisible Then
                newheight += viewInfo.ScrollBarSize.Height
            End If
            If currentheight <> newheight Then
                Me.PivotGridControl1.Height = newheight
            End If
        Catch ex As Exception

        End Try

        Try
            ' newheight holds the width from here on.
            newheight = viewInfo.RowAreaFields.Bounds.Width + viewInfo.CellsArea.Bounds.Width + 6
            If viewInfo.IsVScrollBarVisible Then
                newheight += viewInfo.ScrollBarSize.Width
            End If
            If newheight < 962 Then newheight = 962
            If currentwidth <> newheight Then
                Me.PivotGridControl1.Width = newheight
            End If
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' AutoScrollPosition reads back as negative offsets but must be set with positive ones. Taking
    ''' the absolute values lets a value that was read be passed straight back.
    ''' </summary>
    Private Sub SetAutoScrollPosition(ByVal sender As System.Windows.Forms.ScrollableControl, ByVal p As System.Drawing.Point) Handles Me.DelPanelAutoScrollPos
        p.X = Math.Abs(p.X)
        p.Y = Math.Abs(p.Y)
        sender.AutoScrollPosition = p
    End Sub

    Private Event DelPanelAutoScrollPos As SetAutoScrollPositionDelegate


    ''' <summary>
    ''' Applies the options behind a clicked cell to the inputs. It copies the drill-down rows into
    ''' table with the same columns, takes ClientEnum from the first row, and calls setControl for
    ''' each column listed in FieldnameHash using that first row's value. init is raised around the
    ''' setControl loop, and afterwards the highlight and the premiums are refreshed. An empty
    ''' drill-down makes no setControl calls.
    ''' </summary>
    Private Sub gridSetControls(ByVal ds As PivotDrillDownDataSource)

        'how i do init - after getting gridsetcontrols the first time, but this may not be enoubh for multiple stages.
        'init used to be like myflag 

        Dim dpd As ComponentModel.PropertyDescriptorCollection = CType(ds, System.ComponentModel.ITypedList).GetItemProperties(Nothing)

        ' Rows and then columns are cleared so the columns can be rebuilt to match this
        ' drill-down's schema.
        table.Clear()

        table.Columns.Clear()

        For Each p As PivotDrillDownPropertyDescriptor In dpd
            table.Columns.Add(p.Name, p.PropertyType)
        Next

        ' One array is reused for every row, because Rows.Add builds a new row from the array's
        ' values.
        Dim ogridrow(dpd.Count - 1) As Object

        For r = 0 To ds.RowCount - 1
            For c = 0 To dpd.Count - 1
                ogridrow(c) = ds.Item(r).Item(c)
            Next
            table.Rows.Add(ogridrow)
        Next

        init += 1

        ' Stays 0, meaning the client, when there is no ClientEnum column or no rows.
        Dim clientenum As Int32 = 0
        For c = 0 To table.Columns.Count - 1
            Dim fn As String = table.Columns.Item(c).ColumnName
            Select Case fn
                Case "ClientEnum"
                    If table.Rows.Count > 0 Then clientenum = table.Rows.Item(0).Item(fn)
            End Select
        Next


        For c = 0 To table.Columns.Count - 1
            Dim fn As String = table.Columns.Item(c).ColumnName
            If Me.FieldnameHash(fn) IsNot Nothing Then
                If table.Rows.Count > 0 Then
                    setControl(clientenum, FieldnameHash(fn), table.Rows.Item(0).Item(fn))
                End If
            End If
        Next


        init -= 1

        ' The controls now hold the clicked combination, so the highlighted cells and the premiums
        ' are recomputed from them.
        updateCurrentHighlight()
        recalc()

    End Sub

    ''' <summary>
    ''' Refreshes the grid buttons, finds both highlight cells again, then invalidates and refreshes
    ''' so CustomDrawCell repaints with the new points.
    ''' </summary>
    Private Sub updateCurrentHighlight()
        fixgridbuttons()
        cCurrentGridPoint = getcurrenthighlightcell(Client)
        sCurrentGridPoint = getcurrenthighlightcell(Spouse)
        PivotGridControl1.Invalidate()
        PivotGridControl1.Refresh()
    End Sub
    ''' <summary>
    ''' Turns one person's current choices into pivot cell coordinates. For each row-area field it
    ''' adds InGridNth × InGridBaseWeight to Y, and for each column-area field it adds the same
    ''' product to X. Example: row fields Age (weight 2, nth 1) and Benefit (weight 1, nth 1) give y
    ''' = 1×2 + 1×1 = 3. The field lists come from cell (0,0), so the grid needs at least one cell.
    ''' </summary>
    Private Function getcurrenthighlightcell(ByVal cs As Int32) As Point
        'the question is, is does focused cell give me a command that i can use the index
        Dim c As PivotGridCells = PivotGridControl1.Cells
        Dim crf() As PivotGridField = CType(c.GetCellInfo(0, 0), PivotCellBaseEventArgs).GetColumnFields()
        Dim rrf() As PivotGridField = CType(c.GetCellInfo(0, 0), PivotCellBaseEventArgs).GetRowFields()

        Dim y As Int32 = 0 'row
        Dim inray As Boolean = True
        For Each Field As PivotGridField In rrf
            Dim i As uiEnum = FieldnameHash(Field.Caption & "Enum")
            Dim choice As Int32
            If i = uiEnum.Inflation Then
                choice = getNthInput(0, q(cs), i)
            Else
                choice = getNthInput(0, q(cs), i)
            End If
            If Not ui(i).Choices(choice).InGrid Then inray = False
            y += ui(i).Choices(choice).InGridNth * ui(i).InGridBaseWeight
        Next
        Dim x As Int32 = 0 'column
        For Each Field As PivotGridField In crf
            Dim i As uiEnum = FieldnameHash(Field.Caption & "Enum")
            Dim Choice As Int32 = getNthInput(0, q(cs), i)
            x += ui(i).Choices(Choice).InGridNth * ui(i).InGridBaseWeight
            If Not ui(i).Choices(Choice).InGrid Then inray = False
        Next

        ' Both assignments belong to the single-line If, so either both coordinates are -1 or
        ' neither is.
        If Not inray Then x = -1 : y = -1

        Dim cell As New Point(x, y)
        ' This also moves focus, so the spouse call, which is made last in updateCurrentHighlight,
        ' decides the focused cell.
        c.FocusedCell = cell
        Return cell

    End Function

    ''' <summary>
    ''' Applies the focused cell's underlying rows to the inputs through gridSetControls.
    ''' </summary>
    Private Sub PivotGridControl1_CellClick(ByVal sender As Object, ByVal e As DevExpress.XtraPivotGrid.PivotCellEventArgs) Handles PivotGridControl1.CellClick
        Dim pivotGridCellInfo As PivotCellEventArgs = PivotGridControl1.Cells.GetFocusedCellInfo()
        Dim pivotDrillDownDatasource As PivotDrillDownDataSource = pivotGridCellInfo.CreateDrillDownDataSource()
        gridSetControls(pivotDrillDownDatasource)
    End Sub
    ''' <summary>
    ''' Click and MouseDown both record which mouse button was used. MouseDown runs before the click
    ''' that toggles the button, so CheckedChanged sees the flag.
    ''' </summary>
    Private Sub GridButton_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles SpouseSurvivorshipGridButton.MouseClick, RopGridButton.MouseClick, InflationGridButton.MouseClick, ElimGridButton.MouseClick, BenefitGridButton.MouseClick, AlfGridButton.MouseClick, HhcGridButton.MouseClick, MaximumBenefitsMmbGridButton.MouseClick, RateclassGridButton.MouseClick, NonforfeitureSBPGridButton.MouseClick, SpouseSecurityGridButton.MouseClick, ModeGridButton.MouseClick, CashGridButton.MouseClick, HhcElimWaiverGridButton.MouseClick, SpouseSharedGridButton.MouseClick, HhcProfessionalGridButton.MouseClick, AssociationDiscountGridButton.MouseClick, PartnershipGridButton.MouseClick, PartnersGridButton.MouseClick, SpouseWaiverGridButton.MouseClick, MlbGridButton.MouseClick, AgeGridButton.MouseClick, ClientGridButton.MouseClick, ProducerDiscountGridButton.MouseClick, SexGridButton.MouseClick, LpoGridButton.MouseClick, CommonEmployerDiscountGridButton.MouseClick, InflationTermGridButton.MouseClick, InflationOptionGridButton.MouseClick, InflationTypeGridButton.MouseClick
        If e.Button = Windows.Forms.MouseButtons.Right Then
            AddToGridRow = False
        Else
            AddToGridRow = True
        End If
    End Sub

    Private Sub GridButton_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles SpouseSurvivorshipGridButton.MouseDown, RopGridButton.MouseDown, InflationGridButton.MouseDown, ElimGridButton.MouseDown, BenefitGridButton.MouseDown, AlfGridButton.MouseDown, HhcGridButton.MouseDown, MaximumBenefitsMmbGridButton.MouseDown, RateclassGridButton.MouseDown, NonforfeitureSBPGridButton.MouseDown, SpouseSecurityGridButton.MouseDown, ModeGridButton.MouseDown, CashGridButton.MouseDown, HhcElimWaiverGridButton.MouseDown, SpouseSharedGridButton.MouseDown, HhcProfessionalGridButton.MouseDown, AssociationDiscountGridButton.MouseDown, PartnershipGridButton.MouseDown, PartnersGridButton.MouseDown, SpouseWaiverGridButton.MouseDown, MlbGridButton.MouseDown, AgeGridButton.MouseDown, ClientGridButton.MouseDown, ProducerDiscountGridButton.MouseDown, SexGridButton.MouseDown, LpoGridButton.MouseDown, CommonEmployerDiscountGridButton.MouseDown, InflationTermGridButton.MouseDown, InflationOptionGridButton.MouseDown, InflationTypeGridButton.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Right Then
            AddToGridRow = False
        Else
            AddToGridRow = True
        End If
    End Sub

    ''' <summary>
    ''' Adds an input to the grid or removes it. Before checking, it multiplies the client-enabled
    ''' choice counts of every InGrid input and of this input. A product over 75000 is refused and
    ''' the button is unchecked. Example: 30 × 50 × 60 = 90000 is refused. Unchecking raises this
    ''' handler again with Checked False, which removes the input.
    ''' </summary>
    Private Sub GridButton_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles SpouseSurvivorshipGridButton.CheckedChanged, RopGridButton.CheckedChanged, InflationGridButton.CheckedChanged, ElimGridButton.CheckedChanged, BenefitGridButton.CheckedChanged, AlfGridButton.CheckedChanged, HhcGridButton.CheckedChanged, MaximumBenefitsMmbGridButton.CheckedChanged, RateclassGridButton.CheckedChanged, NonforfeitureSBPGridButton.CheckedChanged, SpouseSecurityGridButton.CheckedChanged, ModeGridButton.CheckedChanged, CashGridButton.CheckedChanged, HhcElimWaiverGridButton.CheckedChanged, SpouseSharedGridButton.CheckedChanged, HhcProfessionalGridButton.CheckedChanged, AssociationDiscountGridButton.CheckedChanged, PartnershipGridButton.CheckedChanged, PartnersGridButton.CheckedChanged, SpouseWaiverGridButton.CheckedChanged, MlbGridButton.CheckedChanged, AgeGridButton.CheckedChanged, ClientGridButton.CheckedChanged, ProducerDiscountGridButton.CheckedChanged, SexGridButton.CheckedChanged, LpoGridButton.CheckedChanged, CommonEmployerDiscountGridButton.CheckedChanged, InflationTermGridButton.CheckedChanged, InflationOptionGridButton.CheckedChanged, InflationTypeGridButton.CheckedChanged
        Dim button As DevExpress.XtraEditors.CheckButton = sender
        Dim i As uiEnum = button.Tag
        'trap for too many combinations
        If button.Checked Then
            Dim c As Int32 = 1
            Dim ct As Int32 = 0
            For r = ui.Min To ui.Max
                ct = 0
                If ui(r).InGrid Then
                    For c1 = ui(r).Choices.Min To ui(r).Choices.Max
                        If ui(r).Choices(c1).Enabled(MoORateEngine.Enums.Client.Client) Then
                            ct += 1
                        End If
                    Next
                    c *= ct
                End If
            Next
            ct = 0
            For c1 = ui(i).Choices.Min To ui(i).Choices.Max
                If ui(i).Choices(c1).Enabled(MoORateEngine.Enums.Client.Client) Then
                    ct += 1
                End If
            Next
            c *= ct

            If c > 75000 Then
                MsgBox("Adding this option to the Premium Table will create too many combinations." & vbNewLine & vbNewLine & _
                       "Try removing an option from the Premium Table then try to add this option again." & vbNewLine, vbCritical + vbOKOnly, "ElbeVia® Solutions")
                button.Checked = False
                Exit Sub
            End If
        End If

        ' The area is assigned on uncheck too, using the last mouse button recorded.
        ui(i).InGrid = button.Checked

        If AddToGridRow Then
            ui(i).PivotField.field.Area = PivotArea.RowArea
        Else
            ui(i).PivotField.field.Area = PivotArea.ColumnArea
        End If

        buildGrid()
        recalc()

    End Sub

    ''' <summary>
    ''' The debugger steps over this handler. Every cell is painted with a vertical gradient. The
    ''' client's current cell gets the fcol/tcol pair with white text. The spouse's current cell
    ''' gets the bcol/stcol pair, only in two-person quotes with the Client input in the grid. All
    ''' other cells are white with black text.
    ''' </summary>
    <System.Diagnostics.DebuggerHidden()> _
    Private Sub PivotGridControl1_CustomDrawCell(ByVal sender As Object, ByVal e As DevExpress.XtraPivotGrid.PivotCustomDrawCellEventArgs) Handles PivotGridControl1.CustomDrawCell

        'http://www.devexpress.com/Support/Center/Question/Details/A1721/how-set-focusedcell-ignore-hour-glass-symbol
        'search custom condition formatting - devexpress 
        'http://www.devexpress.com/Support/Center/Do/esd.aspx?E=5012&S=7267&ID=m9382


        Dim fcol As Color = Color.FromArgb(140, 23, 8)
        Dim tcol As Color = Color.FromArgb(199, 68, 21)
        Dim bcol As Color = Color.FromArgb(8, 23, 140)
        Dim stcol As Color = Color.FromArgb(21, 68, 199)
        Dim b As Brush
        Dim t1col As Color = Color.FromArgb(255, 255, 255)
        Dim b1col As Color = Color.White

        ' The same gradient fills the full bounds and then the inner rectangle, which is inset 3
        ' pixels on every side.
        Dim newbounds As Rectangle = Rectangle.Inflate(e.Bounds, -3, -3)

        If cCurrentGridPoint.X = e.ColumnIndex And cCurrentGridPoint.Y = e.RowIndex Then
            b1col = fcol
            t1col = tcol
            b = New SolidBrush(Color.White)
        ElseIf sCurrentGridPoint.X = e.ColumnIndex And sCurrentGridPoint.Y = e.RowIndex And qt = MoORateEngine.Enums.QuoteType.Two And ui(uiEnum.Client).InGrid Then
            b1col = bcol
            t1col = stcol
            b = New SolidBrush(Color.White)
        Else
            b = New SolidBrush(Color.Black)
        End If

        Using gb As New Drawing2D.LinearGradientBrush(e.Bounds, b1col, t1col, Drawing2D.LinearGradientMode.Vertical)
            e.GraphicsCache.FillRectangle(gb, e.Bounds)
            e.GraphicsCache.FillRectangle(gb, newbounds)
        End Using

        ' A premium shown as "0.00" is replaced by the warning image, 16 by 16 and centered. A
        ' 120×30 cell at (0,0) puts it at (52,7).
        If e.DisplayText = "0.00" Then
            newbounds.Y = newbounds.Y - 1
            Dim xx As New Rectangle
            xx.X = CInt(e.Bounds.Width / 2) - 8 + e.Bounds.Left
            xx.Y = CInt(e.Bounds.Height / 2) - 8 + e.Bounds.Top
            xx.Height = 16
            xx.Width = 16
            e.Graphics.DrawImage(WarningImage.Image, xx)

        Else
            newbounds.Y = newbounds.Y - 1
            e.GraphicsCache.DrawString(e.DisplayText, e.Appearance.Font, b, newbounds, e.Appearance.GetStringFormat())

        End If

        b.Dispose()

        ' Suppresses the grid's default painting of the cell.
        e.Handled = True
    End Sub

    ''' <summary>
    ''' Moving a field changes which cell each combination occupies, so the size, the weights and
    ''' the highlight points are recomputed.
    ''' </summary>
    Private Sub PivotGridControl1_FieldAreaChanged(ByVal sender As Object, ByVal e As DevExpress.XtraPivotGrid.PivotFieldEventArgs) Handles PivotGridControl1.FieldAreaChanged
        fixGridHeight()
        recalcInGridWeights()
        updateCurrentHighlight()

    End Sub

    Private Sub PivotGridControl1_FieldFilterChanged(ByVal sender As Object, ByVal e As DevExpress.XtraPivotGrid.PivotFieldEventArgs) Handles PivotGridControl1.FieldFilterChanged

        Dim vals As DevExpress.XtraPivotGrid.PivotGridFieldFilterValues = e.Field.FilterValues

        ' Filtering changes the visible cells, so the same recomputation follows.
        fixGridHeight()
        recalcInGridWeights()
        updateCurrentHighlight()

    End Sub

    ''' <summary>
    ''' Scales the list box column widths and item heights by the DPI factors. For example, a DPIX
    ''' of 1.5 turns 50 into 75.
    ''' </summary>
    Private Sub Quote_Inputs_Universal_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        cMmbListbox.ColumnWidth = 50 * DPIX
        cMmbListbox.ItemHeight = 16 * DPIY

        sMmbListbox.ColumnWidth = 50 * DPIX
        sMmbListbox.ItemHeight = 16 * DPIY

        cMlbListbox.ColumnWidth = 60 * DPIX
        cMlbListbox.ItemHeight = 16 * DPIY

        sMlbListbox.ColumnWidth = 60 * DPIX
        sMlbListbox.ItemHeight = 16 * DPIY

        cAgeListbox.ColumnWidth = 34 * DPIX
        cAgeListbox.ItemHeight = 18 * DPIY

        sAgeListbox.ColumnWidth = 34 * DPIX
        sAgeListbox.ItemHeight = 18 * DPIY

    End Sub

    ''' <summary>
    ''' The same resize and highlight refresh runs on visibility change, wrapped in SuspendLayout
    ''' and ResumeLayout so layout is done once.
    ''' </summary>
    Private Sub Quote_Inputs_Universal_VisibleChanged(ByVal sender As Object, ByVal e As EventArgs) Handles Me.VisibleChanged


        Me.SuspendLayout()

        fixGridHeight()
        recalcInGridWeights()
        updateCurrentHighlight()

        Me.ResumeLayout()

    End Sub

    ''' <summary>
    ''' Each matching letter, in either case, advances the state; any other key resets it to 0, and
    ''' a full match resets it before launching the export. A wrong letter never counts as a fresh
    ''' start, so "eexcel" does not match.
    ''' </summary>
    Private Sub PivotGridControl1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles PivotGridControl1.KeyPress

        'password to export to excel is "excel"
        Select Case GridExportPasswordState
            Case 0
                If LCase(e.KeyChar) = "e" Then GridExportPasswordState += 1 Else GridExportPasswordState = 0
            Case 1
                If LCase(e.KeyChar) = "x" Then GridExportPasswordState += 1 Else GridExportPasswordState = 0
            Case 2
                If LCase(e.KeyChar) = "c" Then GridExportPasswordState += 1 Else GridExportPasswordState = 0
            Case 3
                If LCase(e.KeyChar) = "e" Then GridExportPasswordState += 1 Else GridExportPasswordState = 0
            Case 4
                If LCase(e.KeyChar) = "l" Then
                    GridExportPasswordState = 0
                    launchExcelWithGridData()
                Else
                    GridExportPasswordState = 0
                End If
            Case Else
                GridExportPasswordState = 0
        End Select

    End Sub


End Class
