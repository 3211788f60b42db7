Imports MoORateEngine.Enums
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.Utils
Imports DevExpress.LookAndFeel
Imports System.Drawing.Drawing2D
Imports DevExpress.Skins

Partial Public Class Quote_Inputs_Universal
    Inherits DevExpress.XtraEditors.XtraUserControl

#Region "Fields"

    'Configurable constants

    'Component references

#End Region

#Region "MLB events"

    ''' <summary>
    ''' Commits a typed or picked MLB only when both insureds' inputs exist. A first-insured value
    ''' is written to both q entries and shown in sMlb, while a second-insured value stays with
    ''' q(1).
    ''' </summary>
    Private Sub cMlb_EditValueChanged(sender As Object, e As EventArgs) Handles cMlb.EditValueChanged, sMlb.EditValueChanged
        Dim ctrl As PopupContainerEdit = DirectCast(sender, PopupContainerEdit)
        If q(0) Is Nothing Then Exit Sub
        If q(1) Is Nothing Then Exit Sub
        Select Case CInt(ctrl.Tag)
            Case 0
                If cMlb.EditValue IsNot Nothing Then
                    init += 1
                    q(0).Mlb = mlbDigitsOnly(cMlb.EditValue.ToString)
                    q(1).Mlb = q(0).Mlb
                    ' sMlb.Text is set while init is still raised, so the mirrored value is in
                    ' place before recalc runs.
                    sMlb.Text = Format(q(1).Mlb, "$ #,##0")
                    init -= 1
                    recalc()

                End If
            Case 1
                If sMlb.EditValue IsNot Nothing Then
                    init += 1
                    q(1).Mlb = mlbDigitsOnly(sMlb.EditValue.ToString)
                    init -= 1
                    recalc()
                End If
        End Select

        ' Rewrites the edited box in display form, so "250000" becomes "$ 250,000".
        If ctrl.EditValue IsNot Nothing Then
            Dim v As Integer = mlbDigitsOnly(ctrl.EditValue.ToString)
            ctrl.Text = Format(v, "$ #,##0")
        End If
    End Sub

    ''' <summary>
    ''' Runs before either MLB popup opens. It lets the popup through only once per button press,
    ''' then pre-selects the row matching that insured's current Mlb, with init raised.
    ''' </summary>
    Private Sub mlb_QueryPopUp(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles cMlb.QueryPopUp, sMlb.QueryPopUp
        If mlbAllowPopup = False Then
            e.Cancel = True
            Exit Sub
        Else
            mlbAllowPopup = False
        End If
        init += 1

        Select Case CInt(DirectCast(sender, PopupContainerEdit).Tag)
            Case 0
                Dim idx As Integer = -1
                ' The list is cleared first. If aMlbItems holds the same value twice, the last
                ' matching row wins, and if nothing matches, no row is selected.
                cMlbListbox.SelectedIndex = -1
                For t As Integer = 0 To cMlbListbox.Items.Count - 1
                    If aMlbItems(t) = q(0).Mlb Then
                        idx = t
                    End If
                Next
                If idx > -1 Then
                    cMlbListbox.SelectedIndex = idx
                Else
                    cMlbListbox.SelectedIndex = -1
                End If
            Case 1
                Dim idx As Integer = -1
                sMlbListbox.SelectedIndex = -1
                For t As Integer = 0 To sMlbListbox.Items.Count - 1
                    If aMlbItems(t) = q(1).Mlb Then
                        idx = t
                    End If
                Next
                If idx > -1 Then
                    sMlbListbox.SelectedIndex = idx
                Else
                    sMlbListbox.SelectedIndex = -1
                End If
        End Select

        init -= 1
    End Sub

    ''' <summary>
    ''' Owner-draws both MLB lists. The row colour depends on q(0).Product for both lists: for
    ''' Custom, Universal and Custom_WISE the row is shaded by the ratio test, for Secure and
    ''' Secure_WISE it is white, and any other product keeps its current appearance.
    ''' </summary>
    Private Sub cMlbListbox_DrawItem(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.ListBoxDrawItemEventArgs) Handles cMlbListbox.DrawItem, sMlbListbox.DrawItem
        Dim listBoxControl1 As ListBoxControl = DirectCast(sender, ListBoxControl)
        Dim itemText As String
        Dim Mlb As Decimal
        Dim Mmb As Decimal
        ' The list's Tag chooses which list's item text and which insured's Mmb feed the ratio.
        Dim csidx As Integer = CInt(DirectCast(sender, ListBoxControl).Tag)
        Try
            Select Case q(0).Product
                Case MoORateEngine.Enums.Product.Custom, MoORateEngine.Enums.Product.Universal, MoORateEngine.Enums.Product.[Custom_WISE]
                    Select Case csidx
                        Case 0
                            Mlb = mlbDigitsOnly(cMlbListbox.Items(e.Index))
                            Mmb = q(0).Mmb
                        Case 1
                            Mlb = mlbDigitsOnly(sMlbListbox.Items(e.Index))
                            Mmb = q(1).Mmb
                    End Select

                    If e.Index >= 0 Then
                        e.Appearance.ForeColor = Color.Black
                        ' For example, a $180,000 row with an Mmb of 5,000 gives 180000 / 5000 /
                        ' 12 = 3. An Mmb of 0 makes this Decimal division throw, and the Catch
                        ' below then skips e.Handled.
                        Dim issueAge As Decimal = Mlb / Mmb / 12

                        If issueAge >= THEMIN AndAlso issueAge <= THEMAX Then
                            e.Appearance.BackColor = Color.FromArgb(160, 255, 160)
                            e.Appearance.GradientMode = LinearGradientMode.Vertical
                        Else
                            e.Appearance.BackColor = Color.FromArgb(255, 255, 160)
                            e.Appearance.GradientMode = LinearGradientMode.Vertical
                        End If

                    End If
                Case MoORateEngine.Enums.Product.Secure, MoORateEngine.Enums.Product.[Secure_WISE]
                    e.Appearance.BackColor = Color.White
                    e.Appearance.ForeColor = Color.Black


            End Select


            ' The fill, the optional border and the text are all drawn here. Setting e.Handled
            ' tells the list not to paint the row again itself.
            Using listBoxBrush As New SolidBrush(e.Appearance.BackColor)
                itemText = listBoxControl1.GetItemText(e.Index)
                e.Cache.FillRectangle(listBoxBrush, e.Bounds)
            End Using
            ' A selected row gets a dotted black border instead of the default highlight, so its
            ' green or yellow shading stays visible.
            If (e.State And DrawItemState.Selected) <> 0 Then
                ControlPaint.DrawBorder(e.Graphics, e.Bounds, Color.Black, ButtonBorderStyle.Dotted)
            End If
            ' Text is always drawn in black, whatever ForeColor was set above.
            e.Cache.DrawString(itemText, e.Appearance.Font, Brushes.Black, e.Bounds, e.Appearance.GetStringFormat())

            e.Handled = True
        Catch x As Exception

        End Try
    End Sub

    ''' <summary>
    ''' A click in either list closes both popups. The value itself is committed by
    ''' mlbListbox_SelectedIndexChanged.
    ''' </summary>
    Private Sub mlbListbox_MouseClick(sender As Object, e As MouseEventArgs) Handles sMlbListbox.MouseClick, cMlbListbox.MouseClick
        cMlb.ClosePopup()
        sMlb.ClosePopup()
    End Sub

    ''' <summary>
    ''' Sends the change to mlbSelected with the list's Tag as the insured index. Any exception is
    ''' swallowed, so a failed selection leaves q unchanged from that point on.
    ''' </summary>
    Private Sub mlbListbox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cMlbListbox.SelectedIndexChanged, sMlbListbox.SelectedIndexChanged
        Try
            Select Case CInt(DirectCast(sender, ListBoxControl).Tag)
                Case 0
                    mlbSelected(0, cMlbListbox, cMlb)
                Case 1
                    mlbSelected(1, sMlbListbox, sMlb)
            End Select
        Catch x As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Commits the chosen MLB for insured cs and then recalculates. A choice for the first insured
    ''' is also pushed to the second through setMlb.
    ''' </summary>
    Private Sub mlbSelected(ByVal cs As Integer, ByVal mlbListbox As ListBoxControl, ByVal mlb As PopupContainerEdit)
        mlb.ClosePopup()
        init += 1
        ' A selected row supplies its aMlbItems value directly and reformats the box as "$ #,##0".
        If mlbListbox.SelectedIndex >= 0 Then
            q(cs).Mlb = aMlbItems(mlbListbox.SelectedIndex)
            mlb.Text = Format(q(cs).Mlb, "$ #,##0")
            If cs = 0 Then
                setMlb(1, CInt(q(0).Mlb))
            End If
        Else
            ' With no row selected, the typed text is used instead. Mlb stays 0 if mlbDigitsOnly
            ' throws on that text, and in that case the second insured is not updated.
            q(cs).Mlb = 0
            Try
                q(cs).Mlb = mlbDigitsOnly(mlb.Text)
                If cs = 0 Then
                    setMlb(1, CInt(q(0).Mlb))
                End If
            Catch x As Exception

            End Try
        End If
        init -= 1
        recalc()
    End Sub

    ''' <summary>
    ''' A button whose Kind converts to -1 opens that insured's list, setting the gate first so
    ''' mlb_QueryPopUp allows it. Any other button opens the MMB picker sorted by MLB.
    ''' </summary>
    Private Sub mlb_ButtonPressed(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles cMlb.ButtonPressed, sMlb.ButtonPressed
        If CInt(e.Button.Kind) = -1 Then
            mlbAllowPopup = True
            Select Case CInt(DirectCast(sender, PopupContainerEdit).Tag)
                Case 0
                    cMlb.ShowPopup()
                Case 1
                    sMlb.ShowPopup()
            End Select
        Else
            pickMmb(MmbPicker.SortOrderEnum.MLB)
        End If

    End Sub

    ''' <summary>
    ''' Commits the typed MLB when the editor loses focus. Unlike cMlb_EditValueChanged, it never
    ''' copies the first insured's value to the second.
    ''' </summary>
    Private Sub mlb_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cMlb.Leave, sMlb.Leave
        Dim ctrl As PopupContainerEdit = DirectCast(sender, PopupContainerEdit)
        If q(0) Is Nothing Then Exit Sub
        If q(1) Is Nothing Then Exit Sub

        Select Case CInt(ctrl.Tag)
            Case 0
                If cMlb.EditValue IsNot Nothing Then
                    init += 1
                    q(0).Mlb = mlbDigitsOnly(cMlb.EditValue.ToString)
                    init -= 1
                    recalc()
                End If

            Case 1
                If sMlb.EditValue IsNot Nothing Then
                    init += 1
                    q(1).Mlb = mlbDigitsOnly(sMlb.EditValue.ToString)
                    init -= 1
                    recalc()
                End If

        End Select
        If ctrl.EditValue IsNot Nothing Then
            Dim v As Integer = mlbDigitsOnly(ctrl.EditValue.ToString)
            ctrl.Text = Format(v, "$ #,##0")
        End If
    End Sub

    ''' <summary>
    ''' The same focus and click handlers serve the MMB and MLB editors of both insureds. Together
    ''' they select the whole text when the editor is entered, so typing replaces the old amount.
    ''' </summary>
    Private Sub cMmb_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cMmb.GotFocus, sMmb.GotFocus, cMlb.GotFocus, sMlb.GotFocus
        Dim ctrl As PopupContainerEdit = DirectCast(sender, PopupContainerEdit)
        If ctrl.EditorContainsFocus = True Then
            If ctrl.SelectedText <> ctrl.Text Then
                ctrl.SelectAll()
            End If
        End If

    End Sub

    Private Sub cMmb_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cMmb.LostFocus, sMmb.LostFocus, cMlb.LostFocus, sMlb.LostFocus
        mlbmmbcomboHasFocus = False
    End Sub

    ''' <summary>
    ''' Only the first click after focus arrives selects all the text, because mlbmmbcomboHasFocus
    ''' stays True until cMmb_LostFocus clears it.
    ''' </summary>
    Private Sub cMmb_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cMmb.Click, sMmb.Click, cMlb.Click, sMlb.Click
        If mlbmmbcomboHasFocus = False Then
            mlbmmbcomboHasFocus = True
            Dim ctrl As PopupContainerEdit = DirectCast(sender, PopupContainerEdit)
            ctrl.SelectAll()
        End If

    End Sub

#End Region

#Region "Inflation trackbar events"

    ''' <summary>
    ''' Samples a pixel near the top-left of the first image of the current skin's group panel
    ''' caption. That colour becomes the gradient start for the highlighted labels, so they follow
    ''' whichever skin is active.
    ''' </summary>
    Private Function getTopPixelColorOfImage() As Color
        Dim currentSkin As Skin = CommonSkins.GetSkin(LookAndFeel)
        Dim element As SkinElement
        Dim elementName As String = CommonSkins.SkinGroupPanelCaptionTop
        element = currentSkin(elementName)
        Dim pixelColor As Color
        Using bmp As New Bitmap(element.Image.GetImages().Images(0))
            pixelColor = bmp.GetPixel(3, 2)
        End Using
        Return pixelColor
    End Function

    ''' <summary>
    ''' Samples the same skin image two rows above its bottom edge, giving the gradient end colour.
    ''' The image must be at least 4 pixels wide and 3 tall.
    ''' </summary>
    Private Function getBottomPixelColorOfImage() As Color
        Dim currentSkin As Skin = CommonSkins.GetSkin(LookAndFeel)
        Dim element As SkinElement
        Dim elementName As String = CommonSkins.SkinGroupPanelCaptionTop
        element = currentSkin(elementName)
        Dim pixelColor As Color
        Using bmp As New Bitmap(element.Image.GetImages().Images(0))
            pixelColor = bmp.GetPixel(3, bmp.Height - 2)
        End Using
        Return pixelColor
    End Function

    ''' <summary>
    ''' Refreshes the rate text, the buy-up highlight, the asterisks and the trackbar visibility for
    ''' both insureds from q and qt.
    ''' </summary>
    Private Sub updateInflationTrackbars()
        Dim TopPixel As Color = getTopPixelColorOfImage()
        Dim BottomPixel As Color = getBottomPixelColorOfImage()

        ' Option n shows 1% + 0.25% × (n − 1). Option 1 shows 1.00%, option 5 shows 2.00% and
        ' option 17 shows 5.00%.
        cinflationOptionLabel.Text = Format(((CInt(q(0).InflationOption) - 1) * 0.25D + 1) / 100, "0.00%")
        sinflationOptionLabel.Text = Format(((CInt(q(1).InflationOption) - 1) * 0.25D + 1) / 100, "0.00%")

        'Set the flag to indicate whether to show the inflation option label coloring and asterick indicating the inflation option is changed due to the option closeing the gap in the buyup benefit
        Dim showcinflationGAPGAPColor As Boolean = If(q(0).InflationOption < GAPGAP AndAlso q(0).InflationTerm <> InflationTerm.None, True, False)
        ' With GAPGAP at 17, a rate below 5.00% is flagged whenever a term other than None is
        ' chosen. The second insured is flagged only on a two-person quote.
        Dim showsinflationGAPGAPColor As Boolean = If(qt = QuoteType.Two AndAlso q(1).InflationOption < GAPGAP AndAlso q(1).InflationTerm <> InflationTerm.None, True, False)

        'if any inflation option color is showing show the inflation ofestting label
        If showcinflationGAPGAPColor Then
            ' A flagged rate gets a bordered gradient in the skin's caption colours and shows its
            ' asterisk label. An unflagged rate goes back to a transparent background.
            cinflationOptionLabel.BorderStyle = BorderStyles.Simple
            cinflationOptionLabel.Appearance.BackColor = TopPixel
            cinflationOptionLabel.Appearance.BackColor2 = BottomPixel
            cinflationOptionLabel.Appearance.GradientMode = Drawing2D.LinearGradientMode.ForwardDiagonal
            cinflationOptionAsterickLabel.Visible = True
        Else
            cinflationOptionLabel.BorderStyle = BorderStyles.Default
            cinflationOptionLabel.Appearance.BackColor = Color.Transparent
            cinflationOptionLabel.Appearance.BackColor2 = Color.Transparent
            cinflationOptionAsterickLabel.Visible = False
        End If
        'if any inflation option color is showing show the inflation ofestting label
        If showsinflationGAPGAPColor Then
            sinflationOptionLabel.BorderStyle = BorderStyles.Simple
            sinflationOptionLabel.Appearance.BackColor = TopPixel
            sinflationOptionLabel.Appearance.BackColor2 = BottomPixel
            sinflationOptionLabel.Appearance.GradientMode = Drawing2D.LinearGradientMode.ForwardDiagonal
            sinflationOptionAsterickLabel.Visible = True
        Else
            sinflationOptionLabel.BorderStyle = BorderStyles.Default
            sinflationOptionLabel.Appearance.BackColor = Color.Transparent
            sinflationOptionLabel.Appearance.BackColor2 = Color.Transparent
            sinflationOptionAsterickLabel.Visible = False
        End If


        ' buyupLabel appears when either insured is flagged, in the same skin gradient.
        If showcinflationGAPGAPColor OrElse showsinflationGAPGAPColor Then
            buyupLabel.Appearance.BackColor = TopPixel
            buyupLabel.Appearance.BackColor2 = BottomPixel
            buyupLabel.Appearance.GradientMode = Drawing2D.LinearGradientMode.ForwardDiagonal
            buyupLabel.Visible = True
        Else
            buyupLabel.Visible = False
        End If

        ' This runs after the percentage was written, so a term of None replaces the rate with
        ' "None" and hides that insured's trackbar.
        If q(0).InflationTerm = InflationTerm.None Then
            cInflationTrackbar.Visible = False

            cInflationTrackbarImage.Enabled = False
            cinflationOptionLabel.Text = "None"
        Else
            cInflationTrackbar.Visible = True
            cInflationTrackbarImage.Enabled = True
        End If

        If q(1).InflationTerm = InflationTerm.None Then
            sInflationTrackbar.Visible = False

            sInflationTrackbarImage.Enabled = False
            sinflationOptionLabel.Text = "None"
        Else
            ' The second insured's trackbar and image show only for a two-person quote, even when
            ' a term is set.
            sInflationTrackbar.Visible = (qt = QuoteType.Two)

            sInflationTrackbarImage.Enabled = (qt = QuoteType.Two)
        End If

    End Sub

    ''' <summary>
    ''' Trackbar position v stores option v + 1 for both insureds and moves the second trackbar to
    ''' the same position. For example, position 8 gives option 9, which is 3.00%.
    ''' </summary>
    Private Sub TrackBarControl1_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cInflationTrackbar.EditValueChanged
        If q(0) Is Nothing Then Exit Sub
        init += 1
        Dim TrackBarControl1 As TrackBarControl = DirectCast(sender, TrackBarControl)
        q(0).InflationOption = CType(TrackBarControl1.Value + 1, InflationOption)
        q(1).InflationOption = q(0).InflationOption
        sInflationTrackbar.Value = cInflationTrackbar.Value
        init -= 1

        recalc()
    End Sub

    ''' <summary>
    ''' Changes only the second insured's option. The first insured keeps its own value.
    ''' </summary>
    Private Sub TrackBarControl2_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sInflationTrackbar.EditValueChanged
        If q(0) Is Nothing Then Exit Sub
        init += 1
        Dim TrackBarControl2 As TrackBarControl = DirectCast(sender, TrackBarControl)
        q(1).InflationOption = CType(TrackBarControl2.Value + 1, InflationOption)

        init -= 1
        recalc()
    End Sub

#End Region

#Region "Inflation term radios events"

    ''' <summary>
    ''' CheckedChanged also fires on the radio being cleared, so only the newly checked one acts. A
    ''' first-insured term is pushed to the second through setInflationTerm before recalc.
    ''' </summary>
    Private Sub cInflationTermLifetime_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cInflationTermLifetime.CheckedChanged
        If cInflationTermLifetime.Checked = False Then Exit Sub
        init += 1
        q(0).InflationTerm = InflationTerm.Lifetime
        setInflationTerm(1, InflationTerm.Lifetime)
        init -= 1
        recalc()
    End Sub

    Private Sub cInflationTermYears20_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cInflationTermYears20.CheckedChanged
        If cInflationTermYears20.Checked = False Then Exit Sub
        init += 1
        q(0).InflationTerm = InflationTerm.Years20
        setInflationTerm(1, InflationTerm.Years20)
        init -= 1
        recalc()
    End Sub

    Private Sub cInflationTermYears15_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cInflationTermYears15.CheckedChanged
        If cInflationTermYears15.Checked = False Then Exit Sub
        init += 1
        q(0).InflationTerm = InflationTerm.Years15
        setInflationTerm(1, InflationTerm.Years15)
        init -= 1
        recalc()
    End Sub

    Private Sub cInflationTermYears10_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cInflationTermYears10.CheckedChanged
        If cInflationTermYears10.Checked = False Then Exit Sub
        init += 1
        q(0).InflationTerm = InflationTerm.Years10
        setInflationTerm(1, InflationTerm.Years10)
        init -= 1
        recalc()
    End Sub

    Private Sub cInflationTermNone_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cInflationTermNone.CheckedChanged
        If cInflationTermNone.Checked = False Then Exit Sub
        init += 1
        q(0).InflationTerm = InflationTerm.None
        setInflationTerm(1, InflationTerm.None)
        init -= 1
        recalc()
    End Sub

    ''' <summary>
    ''' Second-insured term radios update q(1) alone and never touch the first insured.
    ''' </summary>
    Private Sub sInflationTermLifetime_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sInflationTermLifetime.CheckedChanged
        If sInflationTermLifetime.Checked = False Then Exit Sub
        init += 1
        q(1).InflationTerm = InflationTerm.Lifetime
        init -= 1
        recalc()
    End Sub

    Private Sub sInflationTermYears20_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sInflationTermYears20.CheckedChanged
        If sInflationTermYears20.Checked = False Then Exit Sub
        init += 1
        q(1).InflationTerm = InflationTerm.Years20
        init -= 1
        recalc()
    End Sub

    Private Sub sInflationTermYears15_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sInflationTermYears15.CheckedChanged
        If sInflationTermYears15.Checked = False Then Exit Sub
        init += 1
        q(1).InflationTerm = InflationTerm.Years15
        init -= 1
        recalc()
    End Sub

    Private Sub sInflationTermYears10_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sInflationTermYears10.CheckedChanged
        If sInflationTermYears10.Checked = False Then Exit Sub
        init += 1
        q(1).InflationTerm = InflationTerm.Years10
        init -= 1
        recalc()
    End Sub

    Private Sub sInflationTermNone_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sInflationTermNone.CheckedChanged
        If sInflationTermNone.Checked = False Then Exit Sub
        init += 1
        q(1).InflationTerm = InflationTerm.None
        init -= 1
        recalc()
    End Sub

#End Region

#Region "Inflation label click events"

    ''' <summary>
    ''' Each rate label moves both trackbars to (Tag − 1) × 4. Tag 1 gives position 0 (1.00%), Tag 3
    ''' gives 8 (3.00%) and Tag 5 gives 16 (5.00%).
    ''' </summary>
    Private Sub InflationLabel1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InflationLabel5.Click, InflationLabel1.Click, InflationLabel3.Click, InflationLabel4.Click, InflationLabel2.Click
        Dim InflationLabel1 As LabelControl = DirectCast(sender, LabelControl)
        cInflationTrackbar.Value = (CInt(InflationLabel1.Tag) - 1) * 4
        sInflationTrackbar.Value = (CInt(InflationLabel1.Tag) - 1) * 4

    End Sub

#End Region

#Region "Label mouse events"

    ''' <summary>
    ''' Hovering a rate label turns it blue, and leaving it turns it back to black.
    ''' </summary>
    Private Sub InflationLabel1_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InflationLabel5.MouseEnter, InflationLabel1.MouseEnter, InflationLabel3.MouseEnter, InflationLabel4.MouseEnter, InflationLabel2.MouseEnter
        Dim InflationLabel1 As LabelControl = DirectCast(sender, LabelControl)
        InflationLabel1.ForeColor = Color.Blue
    End Sub

    Private Sub InflationLabel1_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InflationLabel5.MouseLeave, InflationLabel1.MouseLeave, InflationLabel3.MouseLeave, InflationLabel4.MouseLeave, InflationLabel2.MouseLeave
        Dim InflationLabel1 As LabelControl = DirectCast(sender, LabelControl)
        InflationLabel1.ForeColor = Color.Black
    End Sub

#End Region

#Region "Inflation buyup type events"

    ''' <summary>
    ''' Choosing buy-up or non-buy-up for the first insured also sets the second through
    ''' setInflationType. The s radios change only q(1).
    ''' </summary>
    Private Sub cInflationTypeBuyup_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cInflationTypeBuyup.CheckedChanged
        If cInflationTypeBuyup.Checked = False Then Exit Sub
        init += 1
        q(0).InflationType = InflationType.Buyup
        setInflationType(1, InflationType.Buyup)
        init -= 1
        recalc()

    End Sub

    Private Sub sInflationTypeBuyup_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sInflationTypeBuyup.CheckedChanged
        If sInflationTypeBuyup.Checked = False Then Exit Sub
        init += 1
        q(1).InflationType = InflationType.Buyup
        init -= 1
        recalc()
    End Sub

    Private Sub cInflationTypeNonBuyup_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cInflationTypeNonBuyup.CheckedChanged
        If cInflationTypeNonBuyup.Checked = False Then Exit Sub
        init += 1
        q(0).InflationType = InflationType.NonBuyup
        setInflationType(1, InflationType.NonBuyup)
        init -= 1
        recalc()
    End Sub

    Private Sub sInflationTypeNonBuyup_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sInflationTypeNonBuyup.CheckedChanged
        If sInflationTypeNonBuyup.Checked = False Then Exit Sub
        init += 1
        q(1).InflationType = InflationType.NonBuyup
        init -= 1
        recalc()
    End Sub

#End Region
   
End Class
