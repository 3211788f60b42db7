Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.Utils.Drawing
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports System.Windows.Forms.PropertyGrid
Partial Public Class MmbPicker
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub MmbPicker_Load(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Load
        ' Builds the caption from the application's product version plus a fixed prompt.
        Me.Text = String.Format("{0} - v{1} - {2}", "ElbeVia® Solutions", Application.ProductVersion, "Please select your Policy Limit and Maximum Monthly Benefit")

        ' Sorting is cleared first so the three SortIndex values alone decide the priority, lowest
        ' index first.
        If mSortOrder = SortOrderEnum.MMB Then
            Me.GridView1.SortInfo.ClearSorting()
            Me.GridView1.Columns("mmb").SortIndex = 1
            Me.GridView1.Columns("mlb").SortIndex = 2
            Me.GridView1.Columns("years").SortIndex = 3
            Me.GridView1.Columns("mlb").AppearanceHeader.Font = New Font("Tahoma", 10, FontStyle.Regular)
            Me.GridView1.Columns("mmb").AppearanceHeader.Font = New Font("Tahoma", 10, FontStyle.Bold)
            Me.GridView1.Columns("mlb").AppearanceCell.Font = New Font("Tahoma", 10, FontStyle.Regular)
            Me.GridView1.Columns("mmb").AppearanceCell.Font = New Font("Tahoma", 10, FontStyle.Bold)
        ElseIf mSortOrder = SortOrderEnum.MLB Then
            Me.GridView1.SortInfo.ClearSorting()
            Me.GridView1.Columns("mlb").SortIndex = 1
            Me.GridView1.Columns("mmb").SortIndex = 2
            Me.GridView1.Columns("years").SortIndex = 3
            Me.GridView1.Columns("mlb").AppearanceHeader.Font = New Font("Tahoma", 10, FontStyle.Bold)
            Me.GridView1.Columns("mmb").AppearanceHeader.Font = New Font("Tahoma", 10, FontStyle.Regular)
            Me.GridView1.Columns("mlb").AppearanceCell.Font = New Font("Tahoma", 10, FontStyle.Bold)
            Me.GridView1.Columns("mmb").AppearanceCell.Font = New Font("Tahoma", 10, FontStyle.Regular)
        ElseIf mSortOrder = SortOrderEnum.YEARS Then
            Me.GridView1.SortInfo.ClearSorting()
            Me.GridView1.Columns("years").SortIndex = 1
            Me.GridView1.Columns("mlb").SortIndex = 2
            Me.GridView1.Columns("mmb").SortIndex = 3
            Me.GridView1.Columns("mlb").AppearanceHeader.Font = New Font("Tahoma", 10, FontStyle.Bold)
            Me.GridView1.Columns("mmb").AppearanceHeader.Font = New Font("Tahoma", 10, FontStyle.Regular)
            Me.GridView1.Columns("mlb").AppearanceCell.Font = New Font("Tahoma", 10, FontStyle.Bold)
            Me.GridView1.Columns("mmb").AppearanceCell.Font = New Font("Tahoma", 10, FontStyle.Regular)
        End If
        ' CurrentAutoScaleDimensions over 96 gives the scale factor. At 144 DPI it is 1.5, so the
        ' 922-pixel width becomes 1383.
        Me.DPIX = Me.CurrentAutoScaleDimensions.Width / 96.0F
        Me.DPIY = Me.CurrentAutoScaleDimensions.Height / 96.0F

        ' The Custom and Universal products get a taller form than Secure. Any other product keeps
        ' the designer size.
        Select Case Me.po.ci.Product
            Case PrivoVex.Enums.Product.Custom, PrivoVex.Enums.Product.Custom_WISE
                Me.Width = 922 * Me.DPIX
                Me.Height = 736 * Me.DPIY
            Case PrivoVex.Enums.Product.Secure, PrivoVex.Enums.Product.Secure_WISE
                Me.Width = 922 * Me.DPIX
                Me.Height = 576 * Me.DPIY
            Case PrivoVex.Enums.Product.Universal
                Me.Width = 922 * Me.DPIX
                Me.Height = 736 * Me.DPIY
        End Select

        Me.GridView1.ActiveFilterString = ""
        ' Working area of the screen holding point (0,0). If the bottom edge passes it, the form
        ' moves to the top and is shrunk only if still too tall. Example: with Top 400, Height 920
        ' and a working height of 1040, 1320 > 1040 moves Top to 0, and 920 fits, so the height
        ' stays.
        If Me.Top + Me.Height > Screen.GetWorkingArea(New Point(0, 0)).Height Then
            Me.Top = 0
            If Me.Height > Screen.GetWorkingArea(New Point(0, 0)).Height Then
                Me.Height = Screen.GetWorkingArea(New Point(0, 0)).Height
            End If
        End If

        Me.UseMLB = (po.ci.BenefitPeriod = PrivoVex.Enums.BenefitPeriod.UseMLB)
        ' The second premium column appears only when two quotes are compared.
        If Me.mQt = PrivoVex.Enums.QuoteType.Two Then
            Me.GridView1.Columns("sPremium").Visible = True

        Else
            Me.GridView1.Columns("sPremium").Visible = False
        End If

        ' mmbTag takes the result of checkMmbInc for the two Mmb values. The Select further down
        ' maps it to a button.
        Me.po.mmbTag = checkMmbInc(Me.po.ci.Mmb, Me.po.si.Mmb)
        If Me.UseMLB Then
            Me.po.mlbTag = checkMlbInc(Me.po.ci.Mlb, Me.po.si.Mlb)
        End If

        If Me.UseMLB Then
            ShowHideMlbButtons(True)
            ' Years the limit lasts at the monthly benefit, floored and clamped to 2..8. Example:
            ' Mlb 150000 / Mmb 3000 = 50 months, /12 = 4.17, giving 4. Mlb 50000 / Mmb 5000 = 10
            ' months gives 0, clamped to 2.
            Me.po.yearsTag = Math.Floor((Me.po.ci.Mlb / Me.po.ci.Mmb) / 12)
            If Me.po.yearsTag < 2 Then
                Me.po.yearsTag = 2
            ElseIf Me.po.yearsTag > 8 Then
                Me.po.yearsTag = 8
            End If
            YearsPanelControl.Text = "Show Plans Lasting ... (Years)"
        Else
            ShowHideMlbButtons(False)
            ' Without a lifetime limit the benefit period's integer value is the years tag. The
            ' Select below accepts 2 to 8 or 999, and anything else falls to 2.
            Me.po.yearsTag = CInt(po.ci.BenefitPeriod)
            YearsPanelControl.Text = "Benefit Period (Years)"
        End If

        ' Custom hides the four smallest benefit increments, Secure hides the 6 to 8 year buttons,
        ' and Universal shows all of them.
        Select Case po.ci.Product
            Case PrivoVex.Enums.Product.Custom, PrivoVex.Enums.Product.Custom_WISE
                Mmb1CheckButton.Visible = False
                Mmb5CheckButton.Visible = False
                Mmb10CheckButton.Visible = False
                Mmb25CheckButton.Visible = False
                Years6CheckButton.Visible = True
                Years7CheckButton.Visible = True
                Years8CheckButton.Visible = True
            Case PrivoVex.Enums.Product.Secure, PrivoVex.Enums.Product.Secure_WISE
                Mmb1CheckButton.Visible = True
                Mmb5CheckButton.Visible = True
                Mmb10CheckButton.Visible = True
                Mmb25CheckButton.Visible = True
                Years6CheckButton.Visible = False
                Years7CheckButton.Visible = False
                Years8CheckButton.Visible = False
            Case PrivoVex.Enums.Product.Universal
                Mmb1CheckButton.Visible = True
                Mmb5CheckButton.Visible = True
                Mmb10CheckButton.Visible = True
                Mmb25CheckButton.Visible = True
                Years6CheckButton.Visible = True
                Years7CheckButton.Visible = True
                Years8CheckButton.Visible = True
        End Select

        ' Border and header colors come from the image. The background reuses the two header
        ' colors.
        Me.theBorderColor = getBorderPixelColorOfImage()
        Me.theHeaderColor1 = getTopPixelColorOfImage()
        Me.theHeaderColor2 = getBottomPixelColorOfImage()
        Me.theBackgroundColor1 = Me.theHeaderColor1
        Me.theBackgroundColor2 = Me.theHeaderColor2

        Me.GridView1.Appearance.VertLine.BackColor = Me.theHeaderColor1
        Me.GridView1.Appearance.HorzLine.BackColor = Me.theHeaderColor1

        ' The colors are passed second one first.
        setbackgroundimage(Me.theBackgroundColor2, Me.theBackgroundColor1)
        ' Everything between this increment and the decrement below is programmatic checking, not
        ' user input.
        Me.init = Me.init + 1
        ' Any unlisted mmbTag checks the 1 button.
        Select Case po.mmbTag
            Case 500
                Me.Mmb500CheckButton.Checked = True
            Case 250
                Me.Mmb250CheckButton.Checked = True
            Case 100
                Me.Mmb100CheckButton.Checked = True
            Case 50
                Me.Mmb50CheckButton.Checked = True
            Case 25
                Me.Mmb25CheckButton.Checked = True
            Case 10
                Me.Mmb10CheckButton.Checked = True
            Case 5
                Me.Mmb5CheckButton.Checked = True
            Case Else
                Me.Mmb1CheckButton.Checked = True
        End Select
        If Me.UseMLB Then
            ' Any unlisted mlbTag checks the 50000 button, the same as the top case.
            Select Case po.mlbTag
                Case 50000
                    Me.Mlb50000CheckButton.Checked = True
                Case 25000
                    Me.Mlb25000CheckButton.Checked = True
                Case 10000
                    Me.Mlb10000CheckButton.Checked = True
                Case 5000
                    Me.Mlb5000CheckButton.Checked = True
                Case 2500
                    Me.Mlb2500CheckButton.Checked = True
                Case 1000
                    Me.Mlb1000CheckButton.Checked = True
                Case 500
                    Me.Mlb500CheckButton.Checked = True
                Case Else
                    Me.Mlb50000CheckButton.Checked = True
            End Select
        End If
        ' 999 checks the All button. Any value outside 2 to 8 and 999 checks 2 years.
        Select Case po.yearsTag
            Case 2
                Me.Years2CheckButton.Checked = True
            Case 3
                Me.Years3CheckButton.Checked = True
            Case 4
                Me.Years4CheckButton.Checked = True
            Case 5
                Me.Years5CheckButton.Checked = True
            Case 6
                Me.Years6CheckButton.Checked = True
            Case 7
                Me.Years7CheckButton.Checked = True
            Case 8
                Me.Years8CheckButton.Checked = True
            Case 999
                Me.YearsAllCheckButton.Checked = True
            Case Else
                Me.Years2CheckButton.Checked = True
        End Select
        Me.init = Me.init - 1
        ' MaxWidth and Width are both scaled by DPIX, so the columns keep the same physical size
        ' at any DPI. GridView2's premium column gets a width but no maximum.
        Me.GridView1.Columns("mmb").MaxWidth = 75 * DPIX
        Me.GridView1.Columns("mlb").MaxWidth = 75 * DPIX
        Me.GridView1.Columns("years").MaxWidth = 65 * DPIX
        Me.GridView1.Columns("cPremium").MaxWidth = 100 * DPIX
        Me.GridView1.Columns("sPremium").MaxWidth = 100 * DPIX
        Me.GridView2.Columns("client").MaxWidth = 32 * DPIX
        Me.GridView2.Columns("mmb").MaxWidth = 75 * DPIX
        Me.GridView2.Columns("mlb").MaxWidth = 75 * DPIX


        Me.GridView1.Columns("mmb").Width = 75 * DPIX
        Me.GridView1.Columns("mlb").Width = 75 * DPIX
        Me.GridView1.Columns("years").Width = 65 * DPIX
        Me.GridView1.Columns("cPremium").Width = 100 * DPIX
        Me.GridView1.Columns("sPremium").Width = 100 * DPIX
        Me.GridView2.Columns("client").Width = 32 * DPIX
        Me.GridView2.Columns("mmb").Width = 75 * DPIX
        Me.GridView2.Columns("mlb").Width = 75 * DPIX

        Me.GridView2.Columns("premium").Width = 100 * DPIX

        ' Row heights are fixed pixels and are not DPI-scaled, unlike the widths above.
        Me.GridView1.RowHeight = 20
        Me.GridView2.RowHeight = 30

        ' Filling comes after the buttons, widths and visibility are set. Focus then goes to
        ' GridControl2.
        Me.fillby()
        Me.GridControl2.Focus()
        Cursor.Current = System.Windows.Forms.Cursors.Default

    End Sub
    Private Sub MmbPicker_FormClosed(ByVal sender As Object, ByVal e As FormClosedEventArgs) Handles Me.FormClosed
        If Me.DialogResult = DialogResult.OK Then

        End If


    End Sub

    ''' <summary>
    ''' Custom-paints the five key and premium columns for data rows, where the row handle is 0 or
    ''' more. Everything else falls back to the grid's default drawing because Handled stays False.
    ''' </summary>
    Private Sub GridView1_CustomDrawCell(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.RowCellCustomDrawEventArgs) Handles GridView1.CustomDrawCell

        Dim view1 As GridView = DirectCast(sender, GridView)
        ' Columns are identified by their Name property (mmbColumn and so on), not by field names.
        If (e.Column.Name = "cPremiumColumn" Or e.Column.Name = "sPremiumColumn" Or e.Column.Name = "mmbColumn" Or e.Column.Name = "mlbColumn" Or e.Column.Name = "yearsColumn") And e.RowHandle >= 0 Then
            Dim ForeBrush As Brush

            ' The red pair marks the first quote's plan and the blue pair the second's. White is
            ' the unmatched default.
            Dim DarkColor As Color = Color.FromArgb(140, 23, 8)
            Dim LightColor As Color = Color.FromArgb(199, 68, 21)
            Dim DarkColor1 As Color = Color.FromArgb(8, 23, 140)
            Dim LightColor1 As Color = Color.FromArgb(21, 68, 199)
            Dim BackColor As Color = Color.FromArgb(255, 255, 255)
            Dim ForeColor As Color = Me.theHeaderColor1

            ' The cell bounds are widened by one scaled pixel on each side so the fill covers the
            ' grid lines. Example at DPI factor 1: bounds (10,20,75,20) become (9,19,77,22).
            Dim rct = New Rectangle(e.Bounds.Left - 1 * Me.DPIX, e.Bounds.Top - 1 * Me.DPIY, e.Bounds.Width + 2 * Me.DPIX, e.Bounds.Height + 2 * Me.DPIY)

            ' A cPremium cell matches when mmb is equal and, depending on UseMLB, either mlb or
            ' years is equal too. It gets a red gradient with white text, and the jump skips the
            ' default colors.
            If e.Column.Name = "cPremiumColumn" AndAlso Me.cMmbChosen = CDec(Me.GridView1.GetDataRow(e.RowHandle).Item("mmb")) Then
                If (Me.UseMLB = True AndAlso Me.cMlbChosen = CDec(Me.GridView1.GetDataRow(e.RowHandle).Item("mlb"))) Or (Me.UseMLB = False And Me.cBenefitPeriodChosen = CInt(Me.GridView1.GetDataRow(e.RowHandle).Item("years"))) Then
                    BackColor = DarkColor
                    ForeColor = LightColor
                    ForeBrush = New SolidBrush(Color.White)
                    GoTo Continue1
                End If
            End If
            ' This is the same test for the second quote, applied only to sPremium cells.
            If e.Column.Name = "sPremiumColumn" AndAlso Me.sMmbChosen = CDec(Me.GridView1.GetDataRow(e.RowHandle).Item("mmb")) Then

                If (Me.UseMLB = True AndAlso Me.sMlbChosen = CDec(Me.GridView1.GetDataRow(e.RowHandle).Item("mlb"))) Or (Me.UseMLB = False And Me.sBenefitPeriodChosen = CInt(Me.GridView1.GetDataRow(e.RowHandle).Item("years"))) Then
                    BackColor = DarkColor1
                    ForeColor = LightColor1
                    ForeBrush = New SolidBrush(Color.White)
                    GoTo Continue1
                End If
            End If

            ' Unmatched premium cells, and every key column, reach here. They get black text.
            BackColor = Color.White
            ForeColor = Color.White
            ForeBrush = New SolidBrush(Color.Black)
Continue1:
            ' Key columns always get the header gradient. Their text stays black because only
            ' premium columns can match above.
            If e.Column.Name = "mmbColumn" OrElse e.Column.Name = "mlbColumn" OrElse e.Column.Name = "yearsColumn" Then
                Using gb As New Drawing2D.LinearGradientBrush(rct, Me.theHeaderColor1, Me.theHeaderColor2, Drawing2D.LinearGradientMode.Vertical)
                    e.Cache.FillRectangle(gb, rct)
                End Using
            Else
                Using gb As New Drawing2D.LinearGradientBrush(rct, ForeColor, BackColor, Drawing2D.LinearGradientMode.Vertical)
                    e.Cache.FillRectangle(gb, rct)
                End Using
            End If

            ' A zero premium is shown as the 16x16 warning image, centered in the widened
            ' rectangle, instead of text. Example: rct (9,19,77,22) gives x = 38 - 8 + 9 = 39 and
            ' y = 11 - 8 + 19 = 22.
            If e.DisplayText.Trim = "$0.00" Then
                Dim ip As Image = Me.WarningImage.Image
                Dim ir As New Rectangle
                ir.X = CInt(rct.Width / 2) - 8 * Me.DPIX + rct.Left
                ir.Y = CInt(rct.Height / 2) - 8 * Me.DPIY + rct.Top
                ir.Height = 16 * Me.DPIY
                ir.Width = 16 * Me.DPIX

                e.Graphics.DrawImage(ip, ir)

            Else
                e.Cache.DrawString(e.DisplayText, e.Appearance.Font, ForeBrush, e.Bounds, e.Appearance.GetStringFormat())
            End If
            ForeBrush.Dispose()
            ' Where mlb differs from the row above or below, in the grid's current row order, a
            ' 2-pixel band in the border color is drawn on that edge. The comparison is by string.
            ' The handle checks keep the first and last rows from reading past the ends.
            If Me.UseMLB Then
                If e.RowHandle > 0 AndAlso CStr(Me.GridView1.GetDataRow(e.RowHandle - 1).Item("mlb")) <> CStr(Me.GridView1.GetDataRow(e.RowHandle).Item("mlb")) Then


                    Dim r As New Rectangle(rct.Left, rct.Top - 1 * Me.DPIY, rct.Width, 2 * Me.DPIY)
                    Using p As New Pen(Me.theBorderColor)
                        e.Cache.DrawRectangle(p, r)
                    End Using

                End If
                If e.RowHandle < Me.GridView1.RowCount - 1 AndAlso CStr(Me.GridView1.GetDataRow(e.RowHandle + 1).Item("mlb")) <> CStr(Me.GridView1.GetDataRow(e.RowHandle).Item("mlb")) Then
                    Dim r As New Rectangle(rct.Left, rct.Bottom - 1 * Me.DPIY, rct.Width, 2 * Me.DPIY)
                    Using p As New Pen(Me.theBorderColor)
                        e.Cache.DrawRectangle(p, r)
                    End Using
                End If
            End If

            ' The orange outline is drawn last so it sits over the fill, the text and any
            ' separator.
            If e.Column Is Me.currMmbColumn1 And e.RowHandle = Me.currMmbRowHandle1 Then
                Using p As New Pen(Color.Orange)
                    e.Cache.DrawRectangle(p, rct)
                End Using
            End If
            ' Handled stops the grid from painting over this drawing.
            e.Handled = True
        Else
            e.Handled = False
        End If

    End Sub

    Private Sub GridView1_RowCellStyle(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Grid.RowCellStyleEventArgs) Handles GridView1.RowCellStyle
        ' For this specific row handle, both back colors are set to theHeaderColor2, which gives a
        ' flat fill with no gradient.
        If e.RowHandle = -2147483646 Then
            e.Appearance.BackColor = Me.theHeaderColor2
            e.Appearance.BackColor2 = Me.theHeaderColor2
        End If
    End Sub

    ''' <summary>
    ''' Setting DialogResult on a form shown modally closes it and returns OK to the caller. The
    ''' selected row is not read here.
    ''' </summary>
    Private Sub GridView1_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles GridView1.DoubleClick
        Me.DialogResult = DialogResult.OK

    End Sub

End Class
