Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo
Partial Public Class MmbPicker
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' State shared by the click handler. ci and si are the client and spouse rate inputs, and a
    ''' click overwrites their Mmb with Mlb or BenefitPeriod. cPremium, sPremium and the error texts
    ''' are copied from the clicked row.
    ''' </summary>
    Public Class PickerOptions
        Public ds As New MmbPickerDataSet
        Public mlbTag As Decimal = 50000
        Public mmbTag As Decimal = 500
        Public yearsTag As Decimal = 2
        Public ci As MoORateEngine.Inputs = New MoORateEngine.Inputs
        Public co As MoORateEngine.Outputs
        Public si As MoORateEngine.Inputs = New MoORateEngine.Inputs
        Public so As MoORateEngine.Outputs
        Public cPremium As Decimal
        Public sPremium As Decimal
        Public cErrorText As String = ""
        Public sErrorText As String = ""
        Public years As Decimal = 0.0
    End Class

    ''' <summary>
    ''' Holds the values of one premium row, with the same field names as the grid's data columns.
    ''' </summary>
    Public Class dsRowOptions
        Public mmb As Decimal = 0.0
        Public mlb As Decimal = 0.0
        Public years As Decimal = 0.0
        Public cPremium As Decimal = 0.0
        Public sPremium As Decimal = 0.0
        Public cErrorText As String = ""
        Public sErrorText As String = ""
    End Class
    Public Enum SortOrderEnum
        MLB
        MMB
        YEARS
    End Enum

    'every time the colors are updated, check to see if the summary needs updating.
    '  no point in testing the possibility of cell colors changing unless the info is captured on the summary panel.
    Public Delegate Sub updateSummaryEventHandler()

    'Datarow location from getMmbViewRow is zero based, whereas view rows are not.
    '  This explains the functions that show a plus 1 when setting focus 
    '  To compensate, it also explains functions that minus 1 when retrieving focus when searching datarows with mmb/mlb

    ''' <summary>
    ''' Applies a click in the premium grid to the client and spouse selections. A click on the
    ''' client premium column or on any mmb, mlb or years cell sets the client's choice. A left
    ''' click on those columns also gives the spouse the same row. A click on the spouse premium
    ''' column sets only the spouse. For example, a left click on row 3's mmb cell copies row 3's
    ''' mmb, its mlb or years, both premiums and both error texts into po.
    ''' </summary>
    Private Sub GridView1_RowCellClick(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Grid.RowCellClickEventArgs) Handles GridView1.RowCellClick
        If e.RowHandle < 0 Or e.Column Is Nothing Then
            Exit Sub
        End If
        ' These rows are looked up from the inputs before they are overwritten, so the previously
        ' chosen cells can be invalidated and redrawn without their selection.
        Dim cremium_selectedrow As Long = getMmbViewRow(po.ci.Mmb, po.ci.Mlb, po.ci.BenefitPeriod)
        Dim sremium_selectedrow As Long = getMmbViewRow(po.si.Mmb, po.si.Mlb, po.si.BenefitPeriod)
        Dim cremium_column As DevExpress.XtraGrid.Columns.GridColumn = GridView1.Columns.Item("cPremium")
        Dim sremium_column As DevExpress.XtraGrid.Columns.GridColumn = GridView1.Columns.Item("sPremium")
        ' Columns are matched by their Name property, so renaming a column in the designer
        ' silently disables this branch.
        If e.Column.Name = "cPremiumColumn" OrElse e.Column.Name = "mmbColumn" OrElse e.Column.Name = "mlbColumn" OrElse e.Column.Name = "yearsColumn" Then
            po.ci.Mmb = CType(GridView1.GetDataRow(e.RowHandle).Item("mmb"), Decimal)
            po.cPremium = CType(GridView1.GetDataRow(e.RowHandle).Item("cPremium"), Decimal)
            po.cErrorText = CType(GridView1.GetDataRow(e.RowHandle).Item("cErrorText"), String)
            cMmbChosen = po.ci.Mmb
            If UseMLB Then
                po.ci.Mlb = CType(GridView1.GetDataRow(e.RowHandle).Item("mlb"), Decimal)
                cMlbChosen = po.ci.Mlb
            Else
                ' The row's years value is converted as the numeric value of the BenefitPeriod
                ' enum.
                po.ci.BenefitPeriod = CType(GridView1.GetDataRow(e.RowHandle).Item("years"), MoORateEngine.Enums.BenefitPeriod)
                cBenefitPeriodChosen = CType(GridView1.GetDataRow(e.RowHandle).Item("years"), MoORateEngine.Enums.BenefitPeriod)
            End If
            ' Repaints the old and the new chosen client cells so the selection moves on screen.
            GridView1.InvalidateRowCell(CType(cremium_selectedrow, Integer), cremium_column)
            GridView1.InvalidateRowCell(e.RowHandle, cremium_column)
            ' A left click selects the same row for both people. Any other button on these columns
            ' changes only the client.
            If e.Button = Windows.Forms.MouseButtons.Left Then
                po.si.Mmb = CType(GridView1.GetDataRow(e.RowHandle).Item("mmb"), Decimal)
                po.sPremium = CType(GridView1.GetDataRow(e.RowHandle).Item("sPremium"), Decimal)
                po.sErrorText = CType(GridView1.GetDataRow(e.RowHandle).Item("sErrorText"), String)
                sMmbChosen = po.si.Mmb
                If UseMLB Then
                    po.si.Mlb = CType(GridView1.GetDataRow(e.RowHandle).Item("mlb"), Decimal)
                    sMlbChosen = po.si.Mlb
                Else
                    po.si.BenefitPeriod = CType(GridView1.GetDataRow(e.RowHandle).Item("years"), MoORateEngine.Enums.BenefitPeriod)
                    sBenefitPeriodChosen = CType(GridView1.GetDataRow(e.RowHandle).Item("years"), MoORateEngine.Enums.BenefitPeriod)
                End If
                GridView1.InvalidateRowCell(CType(sremium_selectedrow, Integer), sremium_column)
                GridView1.InvalidateRowCell(e.RowHandle, sremium_column)
            End If
        ElseIf e.Column.Name = "sPremiumColumn" Then
            ' A spouse-column click leaves the client's choice untouched.
            po.si.Mmb = CType(GridView1.GetDataRow(e.RowHandle).Item("mmb"), Decimal)
            po.sPremium = CType(GridView1.GetDataRow(e.RowHandle).Item("sPremium"), Decimal)
            po.sErrorText = CType(GridView1.GetDataRow(e.RowHandle).Item("sErrorText"), String)
            sMmbChosen = po.si.Mmb
            If UseMLB Then
                po.si.Mlb = CType(GridView1.GetDataRow(e.RowHandle).Item("mlb"), Decimal)
                sMlbChosen = po.si.Mlb
            Else
                po.si.BenefitPeriod = CType(GridView1.GetDataRow(e.RowHandle).Item("years"), MoORateEngine.Enums.BenefitPeriod)
                sBenefitPeriodChosen = CType(GridView1.GetDataRow(e.RowHandle).Item("years"), MoORateEngine.Enums.BenefitPeriod)
            End If
            GridView1.InvalidateRowCell(CType(sremium_selectedrow, Integer), sremium_column)
            GridView1.InvalidateRowCell(e.RowHandle, sremium_column)
        End If
        'update the summary if it is displayed
        RaiseEvent updateSummary()

        ' Marks the click handled so the grid skips its default processing of the click.
        CType(e, DevExpress.Utils.DXMouseEventArgs).Handled = True
    End Sub

    ''' <summary>
    ''' Maps the hovered column to an index from 0 to 4 and repaints the hovered and previous cells.
    ''' When the pointer reaches a new cell, it hides the old hint and shows that row's error text
    ''' for the client (3) or spouse (4) premium column.
    ''' </summary>
    Private Sub GridView1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles GridView1.MouseMove
        ' Ensure that the point coordinates do not correspond to an existing row handle.
        Dim loc As New Point(-1, -1)
        Dim hInfo As GridHitInfo

        Dim view As GridView = CType(sender, GridView)
        hInfo = view.CalcHitInfo(e.Location)

        ' Execute code only if the mouse is over a data cell.
        If hInfo.HitTest = GridHitTest.RowCell Then

            ' Obtain the hit column.
            currMmbColumn1 = hInfo.Column
            currMmbRowHandle1 = hInfo.RowHandle


            ' Populate the X coordinate from the hit column.
            If currMmbColumn1.Name = "mmbColumn" Then
                loc.X = 0
            ElseIf currMmbColumn1.Name = "mlbColumn" Then
                loc.X = 1
            ElseIf currMmbColumn1.Name = "yearsColumn" Then
                loc.X = 2
            ElseIf currMmbColumn1.Name = "cPremiumColumn" Then
                loc.X = 3
            ElseIf currMmbColumn1.Name = "sPremiumColumn" Then
                loc.X = 4
            Else
                loc.X = -1
            End If

            ' Populate the Y coordinate in the cell, if its row handle is non-negative.
            If currMmbRowHandle1 >= 0 Then loc.Y = CType(currMmbRowHandle1, Integer) _
            Else loc.Y = -1

            ' Refresh the previous and current cells to redraw their background.

            view.InvalidateRowCell(hInfo.RowHandle, hInfo.Column)
            ' Clears the hover background of the cell the pointer just left. On the first move
            ' prevMmbColumn1 is still Nothing.
            view.InvalidateRowCell(CType(prevMmbRowHandle1, Integer), prevMmbColumn1)
            prevMmbColumn1 = currMmbColumn1
            prevMmbRowHandle1 = currMmbRowHandle1
            ' transfer savedmouse coordinates
            Dim savemouse As Point = e.Location
            ' Compare the mouse cell coordinate with the previous one
            If (oldmouseloc1.X <> loc.X) Or (oldmouseloc1.Y <> loc.Y) Then
                ' If the mouse coordinates changed
                ' Hide the tooltip if shown
                If Not IsNothing(view.GridControl.ToolTipController) Then
                    ' Any hint belonging to the previous cell is removed before the new cell is
                    ' evaluated.
                    view.GridControl.ToolTipController.HideHint()
                End If
                ' Store the new mouse coordinates in the variable
                oldmouseloc1.X = loc.X
                oldmouseloc1.Y = loc.Y
                ' Check whether the cursor is positioned over a grid cell.
                If loc.X >= 0 And loc.Y >= 0 Then
                    Dim itooltip As String = ""
                    'check for no error
                    view.GridControl.ToolTipController.Active = False
                    Select Case loc.X
                        Case 1, 2
                        Case 3
                            ' loc.Y holds the row handle and is passed to GetDataRow as the row to
                            ' read.
                            itooltip = GridView1.GetDataRow(loc.Y).Item("cErrorText").ToString
                        Case 4
                            itooltip = GridView1.GetDataRow(loc.Y).Item("sErrorText").ToString
                    End Select

                    ' Show the tooltip with the error text.
                    If itooltip.Trim <> "" Then
                        If Not IsNothing(view.GridControl.ToolTipController) Then
                            view.GridControl.ToolTipController.Active = True
                            ' ShowHint needs screen coordinates, so the pointer position is
                            ' converted from grid client space.
                            view.GridControl.ToolTipController.ShowHint(itooltip, DevExpress.Utils.ToolTipLocation.BottomCenter, view.GridControl.PointToScreen(savemouse))
                        End If
                    End If

                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Leaving or entering the grid restarts the keyword, so "excel" must be typed within one focus
    ''' session.
    ''' </summary>
    Private Sub PivotGridControl1_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles GridControl1.LostFocus
        GridExportPasswordState = 0
    End Sub

    Private Sub PivotGridControl1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles GridControl1.GotFocus
        GridExportPasswordState = 0
    End Sub

    ''' <summary>
    ''' Counts consecutive matched letters of the case-insensitive keyword "excel". A wrong
    ''' character always resets the count to 0 without rechecking it as a first letter. So "eexcel"
    ''' fails: the second "e" resets to 0, and the later "l" arrives at state 1 and resets again.
    ''' </summary>
    Private Sub PivotGridControl1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles GridControl1.KeyPress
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
            Case 4
                If LCase(e.KeyChar) = "l" Then
                    ' Reset before exporting so another export needs the full keyword again.
                    GridExportPasswordState = 0
                    launchExcelWithGridData()
                Else
                    GridExportPasswordState = 0
                End If
            Case Else
                GridExportPasswordState = 0
        End Select
    End Sub

    ''' <summary>
    ''' Repaints the last hovered cell and forgets it so no hover background remains after the
    ''' pointer leaves the grid.
    ''' </summary>
    Private Sub GridView1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles GridView1.MouseLeave
        GridView1.InvalidateRowCell(CType(currMmbRowHandle1, Integer), currMmbColumn1)
        currMmbRowHandle1 = -1
        currMmbColumn1 = Nothing
    End Sub

    ''' <summary>
    ''' Same hover and tooltip logic as GridView1, but the previous cell is invalidated and the
    ''' current cell cleared first on every move. If the pointer is off any cell, the current cell
    ''' stays Nothing with handle -1. Only premiumCol produces a hint, taken from the row's
    ''' errorText.
    ''' </summary>
    Private Sub GridView2_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles GridView2.MouseMove
        ' Ensure that the point coordinates do not correspond to an existing row handle.
        Dim loc As New Point(-1, -1)
        Dim hInfo As GridHitInfo

        Dim view As GridView = CType(sender, GridView)
        hInfo = view.CalcHitInfo(e.Location)

        ' Runs before the hit test, so the old highlight is cleared even when the pointer is over
        ' a header or empty space.
        view.InvalidateRowCell(CType(prevMmbRowHandle2, Integer), prevMmbColumn2)
        currMmbColumn2 = Nothing
        currMmbRowHandle2 = -1

        ' Execute code only if the mouse is over a data cell.
        If hInfo.HitTest = GridHitTest.RowCell Then

            ' Obtain the hit column.
            currMmbColumn2 = hInfo.Column
            currMmbRowHandle2 = hInfo.RowHandle


            ' Populate the X coordinate in the cell, if it belongs to the premium column.
            If currMmbColumn2.Name = "premiumCol" Then
                loc.X = 1
            Else
                loc.X = -1
            End If

            ' Populate the Y coordinate in the cell, if its row handle is non-negative.
            If currMmbRowHandle2 >= 0 Then loc.Y = CType(currMmbRowHandle2, Integer) _
            Else loc.Y = -1

            ' Refresh the previous and current cells to redraw their background.

            view.InvalidateRowCell(hInfo.RowHandle, hInfo.Column)
            view.InvalidateRowCell(CType(prevMmbRowHandle2, Integer), prevMmbColumn2)
            prevMmbColumn2 = currMmbColumn2
            prevMmbRowHandle2 = currMmbRowHandle2
            ' transfer savedmouse coordinates
            Dim savemouse As Point = e.Location
            ' Compare the mouse cell coordinate with the previous one
            If (oldmouseloc2.X <> loc.X) Or (oldmouseloc2.Y <> loc.Y) Then
                ' If the mouse coordinates changed
                ' Hide the tooltip if shown
                view.GridControl.ToolTipController.HideHint()
                ' Store the new mouse coordinates in the variable
                oldmouseloc2.X = loc.X
                oldmouseloc2.Y = loc.Y
                ' Check whether the cursor is positioned over a grid cell.
                If loc.X >= 0 And loc.Y >= 0 Then
                    ' Define the text to display in the tooltip.
                    Dim itooltip As String = ""
                    If loc.X = 1 Then
                        ' loc.X is 1 here only for premiumCol, and loc.Y is the hovered row
                        ' handle.
                        itooltip = GridView2.GetDataRow(loc.Y).Item("errorText").ToString
                    End If
                    ' Show the tooltip with the error text.
                    If itooltip.Trim <> "" Then
                        view.GridControl.ToolTipController.ShowHint(itooltip, DevExpress.Utils.ToolTipLocation.BottomCenter, view.GridControl.PointToScreen(savemouse))
                    End If
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' Owner-draws every summary cell. It fills an enlarged background rectangle with the row's
    ''' gradient. The client column gets an icon chosen by the row's client value. Other cells show
    ''' their text, or a centered warning icon when the text is "$0.00".
    ''' </summary>
    Private Sub GridView2_CustomDrawCell(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.RowCellCustomDrawEventArgs) Handles GridView2.CustomDrawCell
        Dim foregroundbrush As Brush
        Dim newbnd As System.Drawing.Rectangle
        Dim rcLoc As Rectangle

        If e.Column.Name = "clientCol" Then

            If e.RowHandle = 2 Then
                ' Inflating by 2 scaled pixels per side lets the fill cover the grid lines. At
                ' DPIX 1.25, CType(2.5, Integer) rounds half to even, giving 2.
                Using bgBrush As New System.Drawing.Drawing2D.LinearGradientBrush(Rectangle.Inflate(e.Bounds, CType(2 * DPIX, Integer), CType(2 * DPIY, Integer)), theHeaderColor2, theHeaderColor1, Drawing2D.LinearGradientMode.Vertical)
                    e.Graphics.FillRectangle(bgBrush, Rectangle.Inflate(e.Bounds, CType(2 * DPIX, Integer), CType(2 * DPIY, Integer)))
                End Using
            Else
                Using bgBrush As New System.Drawing.Drawing2D.LinearGradientBrush(Rectangle.Inflate(e.Bounds, CType(2 * DPIX, Integer), CType(2 * DPIY, Integer)), theHeaderColor1, theHeaderColor1, Drawing2D.LinearGradientMode.Vertical)
                    e.Graphics.FillRectangle(bgBrush, Rectangle.Inflate(e.Bounds, CType(2 * DPIX, Integer), CType(2 * DPIY, Integer)))
                End Using
            End If

            Dim clnt As String = GridView2.GetDataRow(e.RowHandle).Item("client").ToString
            If clnt = "0" Then
                ' The icon is placed 2 scaled pixels from the left and 3 from the top, at 24 by 24
                ' scaled pixels.
                e.Graphics.DrawImage(clientImage24.Image, CType(e.Bounds.Left + (2 * DPIX), Single), CType(e.Bounds.Top + (3 * DPIY), Single), 24 * DPIX, 24 * DPIY)
            ElseIf clnt = "1" Then
                e.Graphics.DrawImage(spouseImage24.Image, CType(e.Bounds.Left + (2 * DPIX), Single), CType(e.Bounds.Top + (3 * DPIY), Single), 24 * DPIX, 24 * DPIY)
            ElseIf clnt = "2" Then
                e.Graphics.DrawImage(totalImage24.Image, CType(e.Bounds.Left + (2 * DPIX), Single), CType(e.Bounds.Top + (3 * DPIY), Single), 24 * DPIX, 24 * DPIY)
            End If

            ' Skips default painting so the cell's own text is not drawn over the icon.
            e.Handled = True
            Exit Sub
        End If

        If e.RowHandle = 2 Then
            Using bgBrush As New System.Drawing.Drawing2D.LinearGradientBrush(Rectangle.Inflate(e.Bounds, CType(2 * DPIX, Integer), CType(2 * DPIY, Integer)), theHeaderColor2, theHeaderColor1, Drawing2D.LinearGradientMode.Vertical)
                e.Graphics.FillRectangle(bgBrush, Rectangle.Inflate(e.Bounds, CType(2 * DPIX, Integer), CType(2 * DPIY, Integer)))
            End Using
        Else
            Using bgBrush As New System.Drawing.Drawing2D.LinearGradientBrush(Rectangle.Inflate(e.Bounds, CType(2 * DPIX, Integer), CType(2 * DPIY, Integer)), theHeaderColor1, theHeaderColor1, Drawing2D.LinearGradientMode.Vertical)
                e.Graphics.FillRectangle(bgBrush, Rectangle.Inflate(e.Bounds, CType(2 * DPIX, Integer), CType(2 * DPIY, Integer)))
            End Using
        End If

        newbnd = Rectangle.Inflate(e.Bounds, CType(-1 * DPIX, Integer), CType(-1 * DPIY, Integer))
        foregroundbrush = New System.Drawing.SolidBrush(Color.Black)

        'one of the cells may be $N/A$ in which case paint a warning symbol
        If (e.DisplayText.Trim = "$0.00") Then
            newbnd.Y -= 1 * DPIY
            rcLoc = New Rectangle
            ' Centers the 16-pixel icon. With Width 80, Left 10 and DPIX 1, X is 40 - 8 + 10 = 42.
            rcLoc.X = CType(CType(e.Bounds.Width / 2, Integer) - 8 * DPIX + e.Bounds.Left, Single)
            rcLoc.Y = CType(CType(e.Bounds.Height / 2, Integer) - 8 * DPIY + e.Bounds.Top, Single)
            rcLoc.Height = CType(16 * DPIY, Single)
            rcLoc.Width = CType(16 * DPIX, Single)
            e.Graphics.DrawImage(WarningImage.Image, rcLoc)
        Else
            newbnd.Y -= 1 * DPIY
            ' Draws the display text in black with the cell's own font and string format inside
            ' the original cell bounds.
            e.Cache.DrawString(e.DisplayText, e.Appearance.Font, foregroundbrush, e.Bounds, e.Appearance.GetStringFormat)
        End If
        foregroundbrush.Dispose()
        e.Handled = True


    End Sub

    ''' <summary>
    ''' Exports GridView1 to a temporary .xls path and opens it with the file's associated
    ''' application. Errors from the export and the launch are caught and reported to the user.
    ''' </summary>
    Private Sub launchExcelWithGridData()
        Dim path As String = System.IO.Path.GetTempFileName()
        ' GetTempFileName creates an empty file with its own name, deleted here, so appending
        ' ".xls" gives a different path that ExportToXls writes.
        System.IO.File.Delete(path)
        path &= ".xls"
        Dim p As System.Diagnostics.ProcessStartInfo
        Try
            GridView1.ExportToXls(path)
        Catch ex As Exception
            MsgBox("The grid could not be exported." & vbCrLf & vbCrLf & ex.Message, MsgBoxStyle.Exclamation, "ElbeVia® Solutions")
            Exit Sub
        End Try
        Try
            p = New System.Diagnostics.ProcessStartInfo
            p.FileName = path
            ' Shell execution opens the document through its file association instead of running
            ' it as a program.
            p.UseShellExecute = True
            System.Diagnostics.Process.Start(p)
        Catch ex As Exception
            MsgBox("The exported file could not be opened." & vbCrLf & vbCrLf & ex.Message, MsgBoxStyle.Exclamation, "ElbeVia® Solutions")
        Finally
            p = Nothing
        End Try
    End Sub

End Class
