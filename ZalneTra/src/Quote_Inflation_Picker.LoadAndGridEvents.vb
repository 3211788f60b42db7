Partial Public Class Quote_Inflation_Picker
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' The grid a view belongs to; its value is the view's Tag and the index of the per-grid arrays.
    ''' </summary>
    Private Enum GridType
        ClientGrid = 0
        SpouseGrid = 1
    End Enum

    ''' <summary>
    ''' Takes the picks, scale, state and ages from the inputs, then fills and paints the tables.
    ''' </summary>
    Private Sub Quote_Inflation_Picker_Load(sender As Object, e As System.EventArgs) Handles Me.Load
        DPIX = CurrentAutoScaleDimensions.Width / 96.0!
        DPIY = CurrentAutoScaleDimensions.Height / 96.0!
        mcPickedTerm = ci.InflationTerm
        mcPickedOption = ci.InflationOption
        msPickedTerm = si.InflationTerm
        msPickedOption = si.InflationOption
        stateLabel.Text = States.GetName(ci.State)
        clientLabel.Text = "  Age:  " & ci.Age
        spouseLabel.Text = "  Age:  " & si.Age
        If ci.QuoteType <> MoORateEngine.Enums.QuoteType.Two Then
            SpouseGridControl.Visible = False
            spouseLabel.Visible = False
        End If
        CreateSummaryData()
        CreatePremiumData()
        setbackgroundimage(theBackgroundColor1, theBackgroundColor2)
    End Sub

    ''' <summary>
    ''' Once the mouse is off a grid, drops that grid's hover outline and hint.
    ''' </summary>
    Private Sub MouseMoved(g As GridType)
        If currentHitColumn(g) Is Nothing Then Exit Sub
        Dim view As DevExpress.XtraGrid.Views.Grid.GridView = If(g = GridType.ClientGrid, ClientGrid, SpouseGrid)
        view.InvalidateRowCell(currentHitRow(g), currentHitColumn(g))
        currentHitColumn(g) = Nothing
        currentHitRow(g) = -1
        oldMouseLocation(g) = New Point(-1, -1)
        If view.GridControl.ToolTipController IsNot Nothing Then view.GridControl.ToolTipController.HideHint()
    End Sub

    ''' <summary>
    ''' Paints one cell of either premium grid by hand: the gradient comes from the row's colour
    ''' column for that term, the picked cell is recoloured, and then the text or a warning icon is
    ''' drawn with a hover outline.
    ''' </summary>
    Private Sub GridView6_CustomDrawCell(sender As Object, e As DevExpress.XtraGrid.Views.Base.RowCellCustomDrawEventArgs) Handles SpouseGrid.CustomDrawCell, ClientGrid.CustomDrawCell
        Dim theProduct As Integer
        Dim theMatchColumns() As String
        Dim theOption As MoORateEngine.Enums.InflationOption
        Dim theTerm As MoORateEngine.Enums.InflationTerm
        Dim theBrush As Brush
        Dim theHighlightBrush As Brush
        Dim theHighlightRectBack As Rectangle
        Dim replaceColor As Color
        Dim replaceColor2 As Color
        Dim foreColor As Color
        Dim theMatchReplaceColor() As Color
        Dim theMatchReplaceColorBack() As Color
        Dim thePremiumTable As InflationDataSet.PremiumDataTable
        Dim theHoverRectBack As Rectangle
        Dim theInputs As MoORateEngine.Inputs
        Dim thePremiumRow As InflationDataSet.PremiumRow
        Dim me1 As DevExpress.XtraGrid.Views.Grid.GridView
        Dim theGridType As Integer
        Dim e1 As DevExpress.XtraGrid.Views.Grid.GridView
        Dim destRect As Rectangle
        Dim theIconRect As Rectangle

        e1 = sender
        theGridType = CInt(e1.Tag)
        thePremiumTable = Nothing
        thePremiumRow = Nothing
        theInputs = New MoORateEngine.Inputs
        theBrush = New SolidBrush(Color.Black)

        Select Case theGridType
            Case GridType.ClientGrid
                theInputs.Copy(ci)
                thePremiumTable = cPremium.Premium
                theOption = mcPickedOption
                theTerm = mcPickedTerm
            Case GridType.SpouseGrid
                theInputs.Copy(si)
                thePremiumTable = sPremium.Premium
                theOption = msPickedOption
                theTerm = msPickedTerm
        End Select

        ' The row handle is used directly as a table row index, which assumes the view shows the
        ' table's rows unsorted and unfiltered.
        thePremiumRow = thePremiumTable.Rows(e.RowHandle)
        e.Appearance.GradientMode = Drawing2D.LinearGradientMode.Vertical

        Dim theColumn As DataColumn = Nothing

        ' Each term column has a matching colour column whose value drives the three
        ' getPremium*Color helpers; Percent only gets the header gradient, and both it and any
        ' other column return early and keep the default drawing.
        Select Case e.Column.FieldName
            Case "TermLT"
                theColumn = thePremiumTable.ColorLTColumn
            Case "Term20"
                theColumn = thePremiumTable.Color20Column
            Case "Term15"
                theColumn = thePremiumTable.Color15Column
            Case "Term10"
                theColumn = thePremiumTable.Color10Column
            Case "Percent"
                e.Appearance.BackColor = theHeaderColor1
                e.Appearance.BackColor2 = theHeaderColor2
                e.Appearance.GradientMode = Drawing2D.LinearGradientMode.Vertical
                Exit Sub
            Case Else
                Exit Sub
        End Select

        e.Appearance.BackColor = getPremiumBackColor(thePremiumRow.Item(theColumn))
        e.Appearance.BackColor2 = getPremiumBackColor2(thePremiumRow.Item(theColumn))
        e.Appearance.ForeColor = getPremiumForeColor(thePremiumRow.Item(theColumn))

        theBrush = New SolidBrush(getPremiumForeColor(thePremiumRow.Item(theColumn)))

        If Not (e.Column.FieldName = "TermLT" Or e.Column.FieldName = "Term20" Or e.Column.FieldName = "Term15" Or e.Column.FieldName = "Term10") AndAlso e.RowHandle >= 0 Then
            e.Handled = False
            Exit Sub
        End If


        ' Two-slot colour tables indexed by grid type; both grids currently map to the same green
        ' pair.
        ReDim theMatchReplaceColor(1)
        ReDim theMatchReplaceColorBack(1)

        theMatchReplaceColor(GridType.ClientGrid) = Color.DarkGreen
        theMatchReplaceColorBack(GridType.ClientGrid) = Color.FromArgb(0, 192, 0)

        theMatchReplaceColor(GridType.SpouseGrid) = Color.DarkGreen
        theMatchReplaceColorBack(GridType.SpouseGrid) = Color.FromArgb(0, 192, 0)



        replaceColor = Color.FromArgb(255, 255, 255)
        replaceColor2 = theHeaderColor1


        theHighlightRectBack = Rectangle.Inflate(e.Bounds, 1 * DPIX, 1 * DPIY)
        theHoverRectBack = Rectangle.Inflate(e.Bounds, 1 * DPIX, 1 * DPIY)
        theIconRect = Rectangle.Inflate(e.Bounds, -2 * DPIX, -2 * DPIY)
        theIconRect = New Rectangle(theIconRect.X, theIconRect.Y - (1 * DPIY), theIconRect.Width, theIconRect.Height)
        ' Icon box whose top-left is 8 pixels left of and above the cell centre; e.g. a cell at
        ' Left 100, Width 60 gives X = 30 - 8 + 100 = 122, and the width and height are 16 scaled
        ' by DPIX/DPIY.
        Dim bRect As Rectangle = New Rectangle(CInt(e.Bounds.Width / 2) - 16 \ 2 + e.Bounds.Left,
                 CInt(e.Bounds.Height / 2) - 16 \ 2 + e.Bounds.Top,
                 16 * DPIX,
                 16 * DPIY)

        ' Only the cell whose column matches the picked term and whose row's InflationOption
        ' equals the picked option is recoloured, so exactly one cell per grid shows as picked.
        If (e.Column.FieldName = "TermLT" AndAlso theTerm = MoORateEngine.Enums.InflationTerm.Lifetime) _
        OrElse (e.Column.FieldName = "Term20" AndAlso theTerm = MoORateEngine.Enums.InflationTerm.Years20) _
        OrElse (e.Column.FieldName = "Term15" AndAlso theTerm = MoORateEngine.Enums.InflationTerm.Years15) _
        OrElse (e.Column.FieldName = "Term10" AndAlso theTerm = MoORateEngine.Enums.InflationTerm.Years10) Then
            If CInt(theOption) = CInt(e1.GetDataRow(e.RowHandle).Item("InflationOption")) Then

                ' For a partnership state the pick is checked with VerifyPartnership: Err.None
                ' paints yellow/olive with black text, any other result paints green with white
                ' text; outside those states the green pair from the table above is used.
                If re.isPartnershipState(theInputs.State) Then
                    Dim theError As MoORateEngine.Err

                    theError = re.VerifyPartnership(theInputs.State,
                                                    theInputs.Age,
                                                    MoORateEngine.Enums.Partnership.None,
                                                    theTerm, theOption)

                    If theError = MoORateEngine.Err.None Then
                        replaceColor = Color.Yellow
                        replaceColor2 = Color.Olive
                        foreColor = Color.Black
                    Else
                        replaceColor = Color.FromArgb(0, 192, 0)
                        replaceColor2 = Color.DarkGreen
                        foreColor = Color.White
                    End If
                Else
                    replaceColor2 = theMatchReplaceColor(theGridType)
                    replaceColor = theMatchReplaceColorBack(theGridType)
                    foreColor = Color.White
                End If

                e.Appearance.BackColor = replaceColor
                e.Appearance.BackColor2 = replaceColor2
                e.Appearance.ForeColor = foreColor
                theBrush = New SolidBrush(foreColor)
            End If
        End If

        ' The gradient brush spans a rectangle inflated by 2, but the fill covers only the bounds
        ' inflated by 1, so the ends of the gradient fall just outside the painted area.
        e.Cache.FillRectangle(New System.Drawing.Drawing2D.LinearGradientBrush(Rectangle.Inflate(e.Bounds, 2 * DPIX, 2 * DPIY),
                                                                         e.Appearance.BackColor,
                                                                         e.Appearance.BackColor2,
                                                                         e.Appearance.GradientMode),
                               theHoverRectBack)

        ' A premium displayed as $0.00 is replaced by the warning icon instead of text.
        If e.DisplayText.Trim() = "$0.00" Then
            e.Graphics.DrawImage(WarningImage.Image, bRect)
        Else

            e.Cache.DrawString(e.DisplayText,
                                e.Appearance.Font,
                                theBrush,
                                theIconRect,
                                e.Appearance.GetStringFormat())
        End If


        ' The hovered cell, as recorded by the MouseMove handler, gets an orange outline one pixel
        ' outside its bounds.
        If currentHitRow(theGridType) <> -1 AndAlso currentHitColumn(theGridType) IsNot Nothing AndAlso currentHitColumn(theGridType).Name = e.Column.Name AndAlso currentHitRow(theGridType) = e.RowHandle Then
            e.Cache.DrawRectangle(New Pen(Color.Orange), theHighlightRectBack)
        End If


        ' Setting Handled stops the grid's default drawing, which is why the text and icon are
        ' drawn by hand above.
        e.Handled = True

    End Sub

    ''' <summary>
    ''' A double-click on either grid accepts the dialog, with the same result as the OK button but
    ''' without the explicit Close call.
    ''' </summary>
    Private Sub GridView6_DoubleClick(sender As Object, e As System.EventArgs) Handles SpouseGrid.DoubleClick, ClientGrid.DoubleClick

        Me.DialogResult = Windows.Forms.DialogResult.OK

    End Sub

    ''' <summary>
    ''' Linear scan that returns the first visible row whose InflationOption equals o, or -1 when no
    ''' row matches, including on an empty view.
    ''' </summary>
    Private Function getViewOptionRow(view As DevExpress.XtraGrid.Views.Grid.GridView,
                                      o As MoORateEngine.Enums.InflationOption) As Long
        Dim i As Long

        For i = 0 To view.RowCount - 1
            If CInt(view.GetDataRow(i).Item("InflationOption")) = CInt(o) Then Return i
        Next

        Return -1
    End Function

    ''' <summary>
    ''' Maps a term to its grid column by field name; any term other than the four listed gives
    ''' Nothing.
    ''' </summary>
    Private Function getViewTermColumn(view As DevExpress.XtraGrid.Views.Grid.GridView,
                                       t As MoORateEngine.Enums.InflationTerm) As DevExpress.XtraGrid.Columns.GridColumn
        Select Case t
            Case MoORateEngine.Enums.InflationTerm.Lifetime
                Return view.Columns("TermLT")
            Case MoORateEngine.Enums.InflationTerm.Years20
                Return view.Columns("Term20")
            Case MoORateEngine.Enums.InflationTerm.Years15
                Return view.Columns("Term15")
            Case MoORateEngine.Enums.InflationTerm.Years10
                Return view.Columns("Term10")
        End Select

        Return Nothing
    End Function

    ''' <summary>
    ''' Records a click on a term cell as the new pick and repaints only the cells affected, so the
    ''' painter moves the highlight.
    ''' </summary>
    Private Sub GridView6_RowCellClick(sender As Object, e As DevExpress.XtraGrid.Views.Grid.RowCellClickEventArgs) Handles SpouseGrid.RowCellClick, ClientGrid.RowCellClick
        Dim theOption As MoORateEngine.Enums.InflationOption
        Dim theTerm As MoORateEngine.Enums.InflationTerm
        Dim me1 As DevExpress.XtraGrid.Views.Grid.GridView
        Dim theGridType As Integer
        Dim e1 As DevExpress.XtraGrid.Views.Grid.GridView

        ' Clicks on headers or other non-data rows (negative handles), or outside any column, are
        ' ignored.
        If e.RowHandle < 0 Or e.Column Is Nothing Then Exit Sub

        e1 = sender
        me1 = SpouseGrid
        theGridType = CInt(e1.Tag)

        Select Case theGridType
            Case GridType.ClientGrid
                theOption = mcPickedOption
                theTerm = mcPickedTerm
            Case GridType.SpouseGrid
                theOption = msPickedOption
                theTerm = msPickedTerm
        End Select

        ' When the Product is Secure, a click on Term20 in the row whose InflationOption is 13
        ' changes nothing.
        If ci.Product = MoORateEngine.Enums.Product.Secure Then
            If CInt(e1.GetDataRow(e.RowHandle).Item("InflationOption")) = 13 Then
                If e.Column.FieldName = "Term20" Then Exit Sub
            End If
        End If

        Dim theClientCurrentRow As Long
        Dim theClientCurrentColumn As DevExpress.XtraGrid.Columns.GridColumn
        Dim theSpouseCurrentRow As Long
        Dim theSpouseCurrentColumn As DevExpress.XtraGrid.Columns.GridColumn
        Dim theSpouseColumn As DevExpress.XtraGrid.Columns.GridColumn
        Dim theClientColumn As DevExpress.XtraGrid.Columns.GridColumn

        ' The old pick's row and column are looked up before the pick fields change, so that the
        ' previously highlighted cell can be invalidated and repainted plain.
        theClientCurrentRow = getViewOptionRow(e1, theOption)
        theClientCurrentColumn = getViewTermColumn(e1, theTerm)

        theSpouseCurrentRow = getViewOptionRow(me1, msPickedOption)
        theSpouseCurrentColumn = getViewTermColumn(me1, msPickedTerm)

        theClientColumn = e.Column
        theSpouseColumn = SpouseGrid.Columns(e.Column.FieldName)

        ' Clicks on any column other than the four term columns are consumed without changing the
        ' pick.
        Select Case e.Column.FieldName
            Case "TermLT", "Term20", "Term15", "Term10"
            Case Else
                e.Handled = True
                Exit Sub

        End Select

        'getTerm
        theOption = e1.GetDataRow(e.RowHandle).Item("InflationOption")

        Select Case e.Column.FieldName
            Case "TermLT"
                theTerm = MoORateEngine.Enums.InflationTerm.Lifetime
            Case "Term20"
                theTerm = MoORateEngine.Enums.InflationTerm.Years20
            Case "Term15"
                theTerm = MoORateEngine.Enums.InflationTerm.Years15
            Case "Term10"
                theTerm = MoORateEngine.Enums.InflationTerm.Years10
        End Select

        ' A client pick is copied to the spouse fields too and both the spouse's old and new cells
        ' are repainted, whereas a spouse pick changes only the spouse fields.
        Select Case theGridType
            Case GridType.ClientGrid
                mcPickedTerm = theTerm
                mcPickedOption = theOption
                msPickedTerm = theTerm
                msPickedOption = theOption
                me1.InvalidateRowCell(theSpouseCurrentRow, theSpouseCurrentColumn)
                me1.InvalidateRowCell(e.RowHandle, theSpouseColumn)
            Case GridType.SpouseGrid
                msPickedTerm = theTerm
                msPickedOption = theOption
        End Select

        ' Repaints the sender grid's old and new picked cells; the painter then redraws them from
        ' the updated fields.
        e1.InvalidateRowCell(theClientCurrentRow, theClientCurrentColumn)
        e1.InvalidateRowCell(e.RowHandle, theClientColumn)

        e.Handled = True

    End Sub
    ''' <summary>
    ''' Tracks which cell is under the mouse for the hover outline and shows that cell's error text
    ''' as a tooltip.
    ''' </summary>
    Private Sub GridView6_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles SpouseGrid.MouseMove, ClientGrid.MouseMove
        Dim hitPoint As New Point(-1, -1)
        Dim theHitInfo As DevExpress.XtraGrid.Views.Grid.ViewInfo.GridHitInfo
        Dim theGridType As Integer
        Dim e1 As DevExpress.XtraGrid.Views.Grid.GridView

        e1 = sender
        theHitInfo = e1.CalcHitInfo(e.Location)
        theGridType = CInt(e1.Tag)

        If theHitInfo.HitTest = DevExpress.XtraGrid.Views.Grid.ViewInfo.GridHitTest.RowCell Then
            currentHitColumn(theGridType) = theHitInfo.Column
            currentHitRow(theGridType) = theHitInfo.RowHandle

            ' Converts the hovered cell to a column index (Percent 0, terms 1 to 4, otherwise -1)
            ' and a row index, so that a change of cell can be detected by comparing points.
            If currentHitColumn(theGridType).FieldName = "Percent" Then
                hitPoint.X = 0
            ElseIf currentHitColumn(theGridType).FieldName = "TermLT" Then
                hitPoint.X = 1
            ElseIf currentHitColumn(theGridType).FieldName = "Term20" Then
                hitPoint.X = 2
            ElseIf currentHitColumn(theGridType).FieldName = "Term15" Then
                hitPoint.X = 3
            ElseIf currentHitColumn(theGridType).FieldName = "Term10" Then
                hitPoint.X = 4
            Else
                hitPoint.X = -1
            End If

            If currentHitRow(theGridType) >= 0 Then
                hitPoint.Y = currentHitRow(theGridType)
            Else
                hitPoint.Y = -1
            End If


            ' Invalidates both the new and the previous hovered cell so that the orange outline
            ' moves instead of building up.
            e1.InvalidateRowCell(theHitInfo.RowHandle, theHitInfo.Column)
            e1.InvalidateRowCell(previousHitRow(theGridType), previousHitColumn(theGridType))
            previousHitRow(theGridType) = currentHitRow(theGridType)
            previousHitColumn(theGridType) = currentHitColumn(theGridType)
            Dim point As Point = e.Location
            ' The hint is hidden and rebuilt only when the hovered cell changes, so moving within
            ' one cell keeps the current tooltip steady.
            If oldMouseLocation(theGridType).X <> hitPoint.X Or oldMouseLocation(theGridType).Y <> hitPoint.Y Then
                If Not IsNothing(e1.GridControl.ToolTipController) Then e1.GridControl.ToolTipController.HideHint()

                oldMouseLocation(theGridType).X = hitPoint.X
                oldMouseLocation(theGridType).Y = hitPoint.Y

                If hitPoint.X >= 0 And hitPoint.Y >= 0 Then
                    Dim msg As String = ""

                    e1.GridControl.ToolTipController.Active = False


                    ' Each term column has a matching ErrorTerm column in the row; Percent (index
                    ' 0) reads none, so it never shows a tooltip.
                    If hitPoint.X = 1 Then
                        msg = e1.GetDataRow(hitPoint.Y).Item("ErrorTermLT").ToString
                    ElseIf hitPoint.X = 2 Then
                        msg = e1.GetDataRow(hitPoint.Y).Item("ErrorTerm20").ToString

                    ElseIf hitPoint.X = 3 Then
                        msg = e1.GetDataRow(hitPoint.Y).Item("ErrorTerm15").ToString


                    ElseIf hitPoint.X = 4 Then
                        msg = e1.GetDataRow(hitPoint.Y).Item("ErrorTerm10").ToString
                    End If


                    ' A blank or whitespace-only error message shows no tooltip.
                    If msg.Trim <> "" Then
                        If Not IsNothing(e1.GridControl.ToolTipController) Then
                            e1.GridControl.ToolTipController.Active = True

                            e1.GridControl.ToolTipController.ShowHint(msg, CType(2, DevExpress.Utils.ToolTipLocation), e1.GridControl.PointToScreen(point))
                        End If

                    End If
                End If
            End If
        End If


    End Sub

    ''' <summary>
    ''' Sets a fixed dark-blue gradient with light text for every cell of the percent grid; Handled
    ''' is not set, so the grid still draws the text with this appearance.
    ''' </summary>
    Private Sub GridView3_CustomDrawCell(sender As Object, e As DevExpress.XtraGrid.Views.Base.RowCellCustomDrawEventArgs) Handles PercentGrid.CustomDrawCell
        e.Appearance.BackColor = Color.FromArgb(0, 61, 121)
        e.Appearance.BackColor2 = Color.FromArgb(0, 21, 40)
        e.Appearance.GradientMode = Drawing2D.LinearGradientMode.Vertical
        e.Appearance.ForeColor = Color.GhostWhite
    End Sub

    Private Sub SimpleButton1_Click(sender As System.Object, e As System.EventArgs) Handles SimpleButton1.Click
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub SimpleButton2_Click(sender As System.Object, e As System.EventArgs) Handles SimpleButton2.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub


    ''' <summary>
    ''' Mouse movement over the form or its panels calls MouseMoved for both grid types.
    ''' </summary>
    Private Sub PanelControl2_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove, PanelControl1.MouseMove, PanelControl2.MouseMove, PanelControl3.MouseMove
        MouseMoved(GridType.ClientGrid)
        MouseMoved(GridType.SpouseGrid)
    End Sub
    ''' <summary>
    ''' Entering or leaving one grid calls MouseMoved with a grid type: the other grid's type on
    ''' enter and its own type on leave.
    ''' </summary>
    Private Sub GridView5_MouseEnter(sender As Object, e As System.EventArgs) Handles SpouseGrid.MouseEnter
        MouseMoved(GridType.ClientGrid)
    End Sub
    Private Sub GridView5_MouseLeave(sender As Object, e As System.EventArgs) Handles SpouseGrid.MouseLeave
        MouseMoved(GridType.SpouseGrid)
    End Sub

    Private Sub GridView6_MouseEnter(sender As Object, e As System.EventArgs) Handles ClientGrid.MouseEnter
        MouseMoved(GridType.SpouseGrid)
    End Sub
    Private Sub GridView6_MouseLeave(sender As Object, e As System.EventArgs) Handles ClientGrid.MouseLeave
        MouseMoved(GridType.ClientGrid)
    End Sub

    ''' <summary>
    ''' Exports the grid to a temporary path with .xls appended and opens it through the shell, so
    ''' whatever program is associated with that extension starts.
    ''' </summary>
    Private Sub launchExcelWithGridData(sender As DevExpress.XtraGrid.GridControl)
        ' GetTempFileName creates an empty file, deleted here, and the export goes to a different
        ' path, the same name plus .xls.
        Dim tempFileName As String = System.IO.Path.GetTempFileName
        System.IO.File.Delete(tempFileName)
        tempFileName = tempFileName & ".xls"

        ' A failed export is reported and the launch is skipped.
        Try
            sender.ExportToXls(tempFileName)
        Catch ex As Exception
            MsgBox("The grid could not be exported." & vbCrLf & vbCrLf & ex.Message, MsgBoxStyle.Exclamation, "ElbeVia® Solutions")
            Exit Sub
        End Try

        Try
            Dim psi As System.Diagnostics.ProcessStartInfo
            psi = New System.Diagnostics.ProcessStartInfo()
            psi.FileName = tempFileName
            psi.UseShellExecute = True
            System.Diagnostics.Process.Start(psi)
        Catch ex As Exception
            MsgBox("The exported file could not be opened." & vbCrLf & vbCrLf & ex.Message, MsgBoxStyle.Exclamation, "ElbeVia® Solutions")
        End Try

    End Sub

    ''' <summary>
    ''' Losing or gaining focus resets the export key sequence, so the letters must be typed in one
    ''' focused stretch.
    ''' </summary>
    Private Sub PivotGridControl1_LostFocus(sender As Object, e As System.EventArgs) Handles SpouseGridControl.LostFocus, ClientGridControl.LostFocus
        GridExportPasswordState = 0
    End Sub

    Private Sub PivotGridControl1_GotFocus(sender As Object, e As System.EventArgs) Handles SpouseGridControl.GotFocus, ClientGridControl.GotFocus
        GridExportPasswordState = 0
    End Sub
    ''' <summary>
    ''' Advances through the letters e, x, c, e, l one key at a time without regard to case, and any
    ''' wrong key resets to the start without re-checking that key; so typing "eexcel" fails,
    ''' because the second e resets the state and the x then fails at state 0.
    ''' </summary>
    Private Sub PivotGridControl1_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles SpouseGridControl.KeyPress, ClientGridControl.KeyPress
        Dim grid As DevExpress.XtraGrid.GridControl = sender

        Select Case GridExportPasswordState
            Case 0
                If LCase(e.KeyChar) = "e" Then
                    GridExportPasswordState += 1
                Else
                    GridExportPasswordState = 0
                End If
            Case 1
                If LCase(e.KeyChar) = "x" Then
                    GridExportPasswordState += 1
                Else
                    GridExportPasswordState = 0
                End If
            Case 2
                If LCase(e.KeyChar) = "c" Then
                    GridExportPasswordState += 1
                Else
                    GridExportPasswordState = 0
                End If
            Case 3
                If LCase(e.KeyChar) = "e" Then
                    GridExportPasswordState += 1
                Else
                    GridExportPasswordState = 0
                End If
            ' The final letter resets the state before exporting, so a further sequence starts
            ' fresh.
            Case 4
                If LCase(e.KeyChar) = "l" Then
                    GridExportPasswordState = 0
                    launchExcelWithGridData(grid)
                Else
                    GridExportPasswordState = 0
                End If
            Case Else
                GridExportPasswordState = 0
        End Select
    End Sub


End Class
