Imports PrivoVex
Imports PrivoVex.Enums
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Partial Public Class Quote_Inputs_Universal
    Inherits DevExpress.XtraEditors.XtraUserControl

    ''' <summary>
    ''' Pulls every character between "0" and "9" out of the text in order and converts the result.
    ''' For example, "$ 3,000" gives "3000", which gives 3000. Text with no digits, or too many
    ''' digits for an Integer, makes CInt throw, and the catch turns that into 0.
    ''' </summary>
    Private Function digitsonly(ByVal s As String) As Integer
        Dim r As String = ""
        For x As Integer = 1 To Len(s)
            If Mid(s, x, 1) >= "0" AndAlso Mid(s, x, 1) <= "9" Then
                r = r & Mid(s, x, 1)
            End If
        Next
        Dim result As Integer = 0
        Try
            result = CInt(r)
        Catch ex As Exception
            result = 0
        End Try
        Return result
    End Function

    ''' <summary>
    ''' Writes the amount into q(cs) and shows it in the matching box: cs 0 uses cMmb and cs 1 uses
    ''' sMmb. For example, 3000 is shown as "$ 3,000". Any other cs changes nothing, but recalc
    ''' still runs.
    ''' </summary>
    Private Sub setMmb(ByVal cs As Integer, ByVal v As Decimal)
        ' init is a nesting count, so this pair must stay balanced. Callers such as the picker
        ' handlers raise it themselves, so the recalc at the end of this method can run while the
        ' caller's count is still above zero.
        init += 1
        Select Case cs
            Case 0
                q(cs).Mmb = v
                cMmb.Text = Format(v, "$ #,##0")
            Case 1
                q(cs).Mmb = v
                sMmb.Text = Format(v, "$ #,##0")
        End Select
        init -= 1
        recalc()
    End Sub

    ''' <summary>
    ''' Maps the Hhc option to the factor handed to the maximum pickers. Any value not listed,
    ''' including an unexpected one, is treated like Percent100 and gives 1.
    ''' </summary>
    Private Function getHhcPercent(ByVal hhcoption As Enums.HhcOption) As Decimal
        Select Case hhcoption
            Case Enums.HhcOption.Percent100
                Return 1
            Case Enums.HhcOption.Percent75
                Return 0.75D
            Case Enums.HhcOption.Percent50
                Return 0.5D
            Case Else
                Return 1
        End Select
    End Function

    Private Sub cMaxPickerButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
      cMaxPickerButton.Click, sMaxPickerButton.Click
        ' The button's Tag chooses the column: 0 for the c-prefixed button and 1 for the
        ' s-prefixed one.
        Dim cs As Integer = CInt(DirectCast(sender, DevExpress.XtraEditors.SimpleButton).Tag)

        ' While a target premium option is active, the picker opens only if
        ' TargetIsEnabledKeepEnabled returns False.
        If Not tpd Is Nothing Then
            If tpd.targetPremiumOption <> TargetPremiumData.TargetPremiumOptionEnum.Disabled Then
                If TargetIsEnabledKeepEnabled() = True Then
                    Exit Sub
                End If
            End If
        End If
        Select Case q(0).Product
            Case Enums.Product.Secure, Enums.Product.Secure_WISE

                ' The dialog is created the first time it is needed and reused after that, so it
                ' keeps its own state between openings.
                If IsNothing(pickmaxSecure) = True Then
                    pickmaxSecure = New MaximumPickerSecure
                End If

                ' The picker gets new Inputs objects filled by Copy and prepared by SetupVerify.
                ' It never receives q(0) or q(1) themselves, so a cancelled dialog leaves the
                ' quote as it was.
                Dim recInputs As Inputs
                recInputs = New Inputs
                recInputs.Copy(q(0))
                re.SetupVerify(recInputs)
                pickmaxSecure.MaxPicker1.recInputs = recInputs

                Dim resInputs As Inputs
                resInputs = New Inputs
                resInputs.Copy(q(1))
                re.SetupVerify(resInputs)
                pickmaxSecure.MaxPicker1.resInputs = resInputs

                pickmaxSecure.MaxPicker1.CashFactor = 0.3D
                pickmaxSecure.MaxPicker1.re = re
                pickmaxSecure.MaxPicker1.cs = cs
                pickmaxSecure.MaxPicker1.qt = qt

                ' A single-person quote, or a click in the first column, seeds the picker from the
                ' first copy. Only the second column of a two-person quote seeds it from the
                ' second copy.
                If qt = Enums.QuoteType.One OrElse cs = 0 Then
                    pickmaxSecure.MaxPicker1.MMB = recInputs.Mmb
                    pickmaxSecure.MaxPicker1.BP = recInputs.BenefitPeriod
                    pickmaxSecure.MaxPicker1.HhcFactor = getHhcPercent(recInputs.HhcOption)
                Else
                    pickmaxSecure.MaxPicker1.MMB = resInputs.Mmb
                    pickmaxSecure.MaxPicker1.BP = resInputs.BenefitPeriod
                    pickmaxSecure.MaxPicker1.HhcFactor = getHhcPercent(resInputs.HhcOption)
                End If

                pickmaxSecure.ShowDialog()
                Select Case pickmaxSecure.DialogResult
                    Case DialogResult.OK
                        ' init is raised around both setter pairs. The recalc calls inside setMmb
                        ' therefore run while the count is still raised, and the final recalc runs
                        ' after it drops back.
                        init += 1
                        ' The benefit period is set before the amount, for the chosen column only.
                        setBenefitPeriod(cs, CInt(pickmaxSecure.MaxPicker1.BP))
                        setMmb(cs, pickmaxSecure.MaxPicker1.MMB)
                        ' A choice made in the first column is copied to the second column as
                        ' well. A choice made in the second column affects only that column.
                        If cs = 0 Then
                            setBenefitPeriod(1, CInt(pickmaxSecure.MaxPicker1.BP))
                            setMmb(1, pickmaxSecure.MaxPicker1.MMB)
                        End If
                        init -= 1
                        recalc()
                    ' Cancel leaves every value and box untouched.
                    Case DialogResult.Cancel
                End Select

            ' Works like the Secure branch, except that the picker works with the Mlb limit
            ' instead of a benefit period, and it uses its own cash factor.
            Case Enums.Product.Custom, Enums.Product.Custom_WISE

                If IsNothing(pickmaxCustom) = True Then
                    pickmaxCustom = New MaximumPickerCustom
                End If

                Dim recInputs As Inputs
                recInputs = New Inputs
                recInputs.Copy(q(0))
                re.SetupVerify(recInputs)
                pickmaxCustom.MaxPicker1.recInputs = recInputs

                Dim resInputs As Inputs
                resInputs = New Inputs
                resInputs.Copy(q(1))
                re.SetupVerify(resInputs)
                pickmaxCustom.MaxPicker1.resInputs = resInputs

                pickmaxCustom.MaxPicker1.CashFactor = 0.4D
                pickmaxCustom.MaxPicker1.re = re
                pickmaxCustom.MaxPicker1.cs = cs
                pickmaxCustom.MaxPicker1.qt = qt

                If qt = Enums.QuoteType.One OrElse cs = 0 Then
                    pickmaxCustom.MaxPicker1.MMB = recInputs.Mmb
                    pickmaxCustom.MaxPicker1.MLB = recInputs.Mlb
                    pickmaxCustom.MaxPicker1.HhcFactor = getHhcPercent(recInputs.HhcOption)
                Else
                    pickmaxCustom.MaxPicker1.MMB = resInputs.Mmb
                    pickmaxCustom.MaxPicker1.MLB = resInputs.Mlb
                    pickmaxCustom.MaxPicker1.HhcFactor = getHhcPercent(resInputs.HhcOption)
                End If

                pickmaxCustom.ShowDialog()
                ' Only OK falls through to apply the values. Cancel and every other dialog result
                ' leave at once.
                Select Case pickmaxCustom.DialogResult
                    Case DialogResult.OK

                    Case DialogResult.Cancel
                        Exit Sub
                    Case Else
                        Exit Sub
                End Select
                ' Sets the limit first and then the amount, and copies both to the second column
                ' when the first column was picked.
                init += 1
                setMlb(cs, pickmaxCustom.MaxPicker1.MLB)
                setMmb(cs, pickmaxCustom.MaxPicker1.MMB)
                If cs = 0 Then
                    setMlb(1, pickmaxCustom.MaxPicker1.MLB)
                    setMmb(1, pickmaxCustom.MaxPicker1.MMB)
                End If
                init -= 1
                recalc()

            ' Products other than Secure and Custom and their WISE variants have no maximum
            ' picker, so the click does nothing.
            Case Else

        End Select
    End Sub

    Private Sub setTargetPremiumButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles setTargetPremiumButton.Click, _
                                                                                                                 targetIndicatorButton.Click, _
                                                                                                                 changeTargetPremiumButton.Click
        ' A new dialog is built on every click, but the premium figures stay in the shared tpd.
        ' That way earlier entries are offered again the next time.
        Dim targetpremium As TargetPremium
        targetpremium = New TargetPremium
        ' The dialog works from tpd, so the quote type must be copied into it before the dialog
        ' opens.
        tpd.qt = qt
        ' A premium that is still zero gets a starting suggestion: 2000 for each person and 4000
        ' for the total. A value the user entered before, which is non-zero, is kept.
        If tpd.cPremium = 0 Then
            Try
                tpd.cPremium = 2000
            Catch ex As Exception
                tpd.cPremium = 0
            End Try
        End If
        If tpd.sPremium = 0 Then
            Try
                tpd.sPremium = 2000
            Catch ex As Exception
                tpd.sPremium = 0
            End Try
        End If
        If tpd.tPremium = 0 Then
            Try
                tpd.tPremium = 4000
            Catch ex As Exception
                tpd.tPremium = 0
            End Try
        End If
        targetpremium.tpd = tpd
        targetpremium.Product = q(0).Product
        ' Only OK re-applies the target state to the controls and recalculates. Closing the dialog
        ' any other way leaves the controls as they were, although tpd may have been edited.
        If targetpremium.ShowDialog() = Windows.Forms.DialogResult.OK Then
            checkTarget()
            recalc()
        End If
        targetpremium.Dispose()
        targetpremium = Nothing
    End Sub

    ''' <summary>
    ''' Makes the controls match tpd.targetPremiumOption. It also forces the option back to Disabled
    ''' for any product outside the Secure and Custom families, so those products never run with a
    ''' target.
    ''' </summary>
    Public Sub checkTarget()
        If q(0).Product = Enums.Product.Secure Or q(0).Product = Enums.Product.Secure_WISE Or q(0).Product = Enums.Product.Custom Or q(0).Product = Enums.Product.Custom_WISE Then
        Else
            tpd.targetPremiumOption = TargetPremiumData.TargetPremiumOptionEnum.Disabled
        End If
        ' Each label shows two decimals. For example, 2000 is shown as "$2,000.00".
        cTargetLabel.Text = Format(tpd.cPremium, "$#,##0.00")
        sTargetLabel.Text = Format(tpd.sPremium, "$#,##0.00")
        tTargetLabel.Text = Format(tpd.tPremium, "$#,##0.00")
        Select Case tpd.targetPremiumOption
            ' With no target set, both amount boxes can be edited again and their buttons are
            ' enabled. The "set target" button is shown only for the four products that allow a
            ' target.
            Case TargetPremiumData.TargetPremiumOptionEnum.Disabled
                cMmb.Properties.ReadOnly = False
                sMmb.Properties.ReadOnly = False
                cMmb.Properties.Buttons(0).Enabled = True
                cMmb.Properties.Buttons(1).Enabled = True
                sMmb.Properties.Buttons(0).Enabled = True
                sMmb.Properties.Buttons(1).Enabled = True

                targetPremiumPanel.Visible = False
                changeTargetPremiumButton.Visible = False
                setTargetPremiumButton.Visible = q(0).Product = Enums.Product.Secure Or q(0).Product = Enums.Product.Secure_WISE Or q(0).Product = Enums.Product.Custom Or q(0).Product = Enums.Product.Custom_WISE
                targetIndicatorButton.Visible = False
            ' A separate target for each person locks both amount boxes, because the target now
            ' drives them. The second person's panel appears only on a two-person quote, and the
            ' change button moves down to Top 77, scaled by DPIY.
            Case TargetPremiumData.TargetPremiumOptionEnum.Clients
                cMmb.Properties.ReadOnly = True
                sMmb.Properties.ReadOnly = True
                cMmb.Properties.Buttons(0).Enabled = False
                cMmb.Properties.Buttons(1).Enabled = False
                sMmb.Properties.Buttons(0).Enabled = False
                sMmb.Properties.Buttons(1).Enabled = False

                setTargetPremiumButton.Visible = False
                cTargetPanel.Visible = True
                If qt = Enums.QuoteType.Two Then
                    sTargetPanel.Visible = True
                Else
                    sTargetPanel.Visible = False
                End If
                tTargetPanel.Visible = False
                targetPremiumPanel.Visible = True
                changeTargetPremiumButton.Top = CSng(77 * DPIY)
                changeTargetPremiumButton.Visible = True
                targetIndicatorButton.Visible = True
            ' A combined target shows only the total panel and places the change button higher, at
            ' 37 scaled by DPIY. Any option value not listed here leaves the controls as they are.
            Case TargetPremiumData.TargetPremiumOptionEnum.Combined
                cMmb.Properties.ReadOnly = True
                sMmb.Properties.ReadOnly = True
                cMmb.Properties.Buttons(0).Enabled = False
                cMmb.Properties.Buttons(1).Enabled = False
                sMmb.Properties.Buttons(0).Enabled = False
                sMmb.Properties.Buttons(1).Enabled = False

                setTargetPremiumButton.Visible = False
                cTargetPanel.Visible = False
                sTargetPanel.Visible = False
                tTargetPanel.Visible = True
                targetPremiumPanel.Visible = True
                changeTargetPremiumButton.Top = CSng(37 * DPIY)
                changeTargetPremiumButton.Visible = True
                targetIndicatorButton.Visible = True
        End Select
    End Sub

    ''' <summary>
    ''' Blinks the target indicator and the amount boxes. Each tick stops the timer, sets the next
    ''' interval to 100 ms, and restarts the timer only while targetTimerCounter is still positive.
    ''' </summary>
    Private Sub TargetTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TargetTimer.Tick
        TargetTimer.Enabled = False
        TargetTimer.Interval = 100
        ' Int(n / 2) = n / 2 is true only for an even count. Even ticks show the controls and odd
        ' ticks hide them. For example, a count of 4 runs show, hide, show, hide and then a final
        ' show. With no target active, every tick takes the hide branch.
        If tpd.targetPremiumOption <> TargetPremiumData.TargetPremiumOptionEnum.Disabled AndAlso Int(targetTimerCounter / 2) = (targetTimerCounter / 2) Then
            targetIndicatorButton.Visible = True
            cMmb.Visible = True
            If qt = Enums.QuoteType.Two Then
                sMmb.Visible = True
            End If
        Else
            targetIndicatorButton.Visible = False
            cMmb.Visible = False
            sMmb.Visible = False
        End If
        If targetTimerCounter > 0 Then
            targetTimerCounter -= 1
            TargetTimer.Enabled = True
        End If
        ' When the count runs out, the amount boxes are always left visible, whatever the target
        ' state. The indicator is shown again only when a target is active.
        If targetTimerCounter <= 0 AndAlso Not TargetTimer.Enabled Then
            If tpd.targetPremiumOption <> TargetPremiumData.TargetPremiumOptionEnum.Disabled Then
                targetIndicatorButton.Visible = True
            End If
            cMmb.Visible = True
            If qt = Enums.QuoteType.Two Then
                sMmb.Visible = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Only the option being checked acts. The event raised when an option loses its check exits
    ''' here. A choice in the first column is also applied to the second column through setLpo,
    ''' while the s-prefixed handlers change only q(1).
    ''' </summary>
    Private Sub cLpoLifetime_CheckChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cLpoLifetime.CheckedChanged
        If cLpoLifetime.Checked = False Then Exit Sub
        init += 1
        q(0).Lpo = Enums.Lpo.Lifetime
        setLpo(1, Enums.Lpo.Lifetime)
        init -= 1
        recalc()
    End Sub

    Private Sub sLpoLifetime_CheckChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sLpoLifetime.CheckedChanged
        If sLpoLifetime.Checked = False Then Exit Sub
        init += 1
        q(1).Lpo = Enums.Lpo.Lifetime
        init -= 1
        recalc()
    End Sub

    Private Sub cLpoPay20_CheckChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cLpoPay20.CheckedChanged
        If cLpoPay20.Checked = False Then Exit Sub
        init += 1
        q(0).Lpo = Enums.Lpo.Pay20
        setLpo(1, Enums.Lpo.Pay20)
        init -= 1
        recalc()
    End Sub

    Private Sub sLpoPay20_CheckChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sLpoPay20.CheckedChanged
        If sLpoPay20.Checked = False Then Exit Sub
        init += 1
        q(1).Lpo = Enums.Lpo.Pay20
        init -= 1
        recalc()
    End Sub

    Private Sub cLpoPay10_CheckChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cLpoPay10.CheckedChanged
        If cLpoPay10.Checked = False Then Exit Sub
        init += 1
        q(0).Lpo = Enums.Lpo.Pay10
        setLpo(1, Enums.Lpo.Pay10)
        init -= 1
        recalc()
    End Sub

    Private Sub sLpoPay10_CheckChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sLpoPay10.CheckedChanged
        If sLpoPay10.Checked = False Then Exit Sub
        init += 1
        q(1).Lpo = Enums.Lpo.Pay10
        init -= 1
        recalc()
    End Sub

    Private Sub cLpoPay65_CheckChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cLpoPay65.CheckedChanged
        If cLpoPay65.Checked = False Then Exit Sub
        init += 1
        q(0).Lpo = Enums.Lpo.Pay65
        setLpo(1, Enums.Lpo.Pay65)
        init -= 1
        recalc()
    End Sub

    Private Sub sLpoPay65_CheckChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sLpoPay65.CheckedChanged
        If sLpoPay65.Checked = False Then Exit Sub
        init += 1
        q(1).Lpo = Enums.Lpo.Pay65
        init -= 1
        recalc()
    End Sub

    Private Sub cLpoSinglePay_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cLpoSinglePay.CheckedChanged
        If cLpoSinglePay.Checked = False Then Exit Sub
        init += 1
        q(0).Lpo = Enums.Lpo.SinglePay
        setLpo(1, Enums.Lpo.SinglePay)
        init -= 1
        recalc()
    End Sub

    Private Sub sLpoSinglePay_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sLpoSinglePay.CheckedChanged
        If sLpoSinglePay.Checked = False Then Exit Sub
        init += 1
        q(1).Lpo = Enums.Lpo.SinglePay
        init -= 1
        recalc()
    End Sub

    ''' <summary>
    ''' The target check is the only effect of entering the box. The Exit Sub is the last statement,
    ''' so whatever TargetIsEnabledKeepEnabled does happens either way.
    ''' </summary>
    Private Sub cMmb_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cMmb.Enter
        If tpd.targetPremiumOption <> TargetPremiumData.TargetPremiumOptionEnum.Disabled Then
            If TargetIsEnabledKeepEnabled() = True Then
                Exit Sub
            End If
        End If
    End Sub

    Private Sub sMmb_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sMmb.Enter
        If tpd.targetPremiumOption <> TargetPremiumData.TargetPremiumOptionEnum.Disabled Then
            If TargetIsEnabledKeepEnabled() = True Then
                Exit Sub
            End If
        End If

    End Sub

    ''' <summary>
    ''' The dropdown may open only right after the combo button sets mmbAllowPopup. The flag is
    ''' cleared at once, so any later attempt to open it, from the keyboard or the mouse, is
    ''' cancelled until the combo button is pressed again.
    ''' </summary>
    Private Sub mmb_QueryPopUp(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles _
       cMmb.QueryPopUp, sMmb.QueryPopUp

        If mmbAllowPopup = False Then
            e.Cancel = True
            Exit Sub
        Else
            mmbAllowPopup = False
        End If
        init += 1
        ' Preselects the list row that matches the current amount. Rows 0 to 4 hold no amount, so
        ' row j matches aMmbItems(j - 5). If several rows match, the last one wins. If none match,
        ' the list is left with no selection.
        Select Case CInt(DirectCast(sender, DevExpress.XtraEditors.PopupContainerEdit).Tag)
            Case 0
                Dim i As Integer = -1
                For j As Integer = 5 To cMmbListbox.Items.Count - 1
                    If aMmbItems(j - 5) = q(0).Mmb Then
                        i = j
                    End If
                Next
                If i > -1 Then
                    cMmbListbox.SelectedIndex = i
                Else
                    cMmbListbox.SelectedIndex = -1
                End If
            Case 1
                Dim i As Integer = -1
                For j As Integer = 5 To sMmbListbox.Items.Count - 1
                    If aMmbItems(j - 5) = q(1).Mmb Then
                        i = j
                    End If
                Next
                If i > -1 Then
                    sMmbListbox.SelectedIndex = i
                Else
                    sMmbListbox.SelectedIndex = -1
                End If
        End Select
        init -= 1
    End Sub

    Private Sub cMmbListbox_DrawItem(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.ListBoxDrawItemEventArgs) Handles _
       cMmbListbox.DrawItem, sMmbListbox.DrawItem
        Dim listbox As ListBoxControl = DirectCast(sender, ListBoxControl)
        Dim cs As Integer
        cs = CInt(DirectCast(sender, ListBoxControl).Tag)
        Try
            Dim dmmb As Decimal
            Dim dmlb As Decimal
            ' Rows below 5 are drawn as a plain dark grey band. Amount rows are coloured only when
            ' the benefit period is UseMLB. Otherwise they are drawn white.
            If e.Index >= 5 Then
                Select Case v(cs).BenefitPeriod
                    Case Enums.BenefitPeriod.UseMLB
                        Select Case cs
                            Case 0
                                dmlb = q(0).Mlb
                                dmmb = mmbDigitsOnly(cMmbListbox.Items(e.Index))
                            Case 1
                                dmlb = q(1).Mlb
                                dmmb = mmbDigitsOnly(sMmbListbox.Items(e.Index))
                        End Select
                        e.Appearance.ForeColor = Color.Black
                        ' Gives the number of years the lifetime limit lasts at this monthly
                        ' amount. For example, Mlb 180000 at 3000 a month is 60 months, which is 5
                        ' years. A result inside THEMIN to THEMAX is drawn green, and anything
                        ' else yellow. A zero amount throws, and the catch below lets the row fall
                        ' back to default drawing.
                        Dim year As Decimal = (dmlb / dmmb) / 12
                        If year >= THEMIN AndAlso year <= THEMAX Then
                            e.Appearance.BackColor = Color.FromArgb(160, 255, 160)
                            e.Appearance.GradientMode = Drawing2D.LinearGradientMode.Vertical
                        Else
                            e.Appearance.BackColor = Color.FromArgb(255, 255, 160)
                            e.Appearance.GradientMode = Drawing2D.LinearGradientMode.Vertical
                        End If
                    Case Else
                        If e.Index >= 5 Then
                            e.Appearance.BackColor = Color.White
                            e.Appearance.ForeColor = Color.Black
                        End If
                End Select
            Else
                e.Appearance.BackColor = Color.FromArgb(96, 96, 96)
                e.Handled = True
            End If

            ' Paints the chosen background and adds a dotted border when the row is selected. The
            ' text is always drawn in black, and Handled stops the default painting.
            Dim backgroundBrush As System.Drawing.SolidBrush = New System.Drawing.SolidBrush(e.Appearance.BackColor)
            Dim itemText As String = listbox.GetItemText(e.Index)
            e.Cache.FillRectangle(backgroundBrush, e.Bounds)
            If (e.State And DrawItemState.Selected) <> 0 Then ControlPaint.DrawBorder(e.Graphics, e.Bounds, Color.Black, ButtonBorderStyle.Dotted)
            e.Cache.DrawString(itemText, e.Appearance.Font, System.Drawing.Brushes.Black, e.Bounds, e.Appearance.GetStringFormat)
            backgroundBrush.Dispose()
            e.Handled = True
        Catch ex As Exception
        End Try
    End Sub

    Private Sub mmbListbox_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles _
       cMmbListbox.MouseClick, sMmbListbox.MouseClick
        ' A click anywhere in either list closes both dropdowns. Because only one can be open,
        ' this simply closes the one in use.
        cMmb.ClosePopup()
        sMmb.ClosePopup()
    End Sub

    Private Sub mmbListbox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
       cMmbListbox.SelectedIndexChanged, sMmbListbox.SelectedIndexChanged
        ' The list's Tag chooses which column is updated. Any exception raised while applying the
        ' choice is swallowed, so the selection stays and no message is shown.
        Try
            Dim cs As Integer
            cs = CInt(DirectCast(sender, ListBoxControl).Tag)
            Select Case cs
                Case 0
                    mmbSelected(0, cMmbListbox, cMmb)
                Case 1
                    mmbSelected(1, sMmbListbox, sMmb)
            End Select
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Closes the dropdown first and then stores the amount. Selecting an amount row uses the
    ''' stored list value. Selecting one of the first five rows parses whatever is typed in the box
    ''' instead.
    ''' </summary>
    Private Sub mmbSelected(ByVal cs As Integer, ByVal mmbListbox As ListBoxControl, ByVal mmb As PopupContainerEdit)
        mmb.ClosePopup()
        init += 1
        If mmbListbox.SelectedIndex >= 5 Then
            q(cs).Mmb = aMmbItems(mmbListbox.SelectedIndex - 5)
            mmb.Text = Format(q(cs).Mmb, "$ #,##0")
            ' A first-column change is copied to the second column through setMmb. setMmb also
            ' refreshes the second box and recalculates.
            If cs = 0 Then
                setMmb(1, CInt(q(0).Mmb))
            End If
        Else
            ' The amount is cleared before the text is parsed. If the parse throws, the amount
            ' stays at 0 rather than keeping the old value.
            q(cs).Mmb = 0
            Try
                q(cs).Mmb = mmbDigitsOnly(mmb.Text)
                If cs = 0 Then
                    setMmb(1, CInt(q(0).Mmb))
                End If
            Catch ex As Exception

            End Try
        End If
        init -= 1
        recalc()
    End Sub

    Private Sub YearsPopup_ButtonPressed(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles _
       cYearsPopup.ButtonPressed, sYearsPopup.ButtonPressed
        If tpd.targetPremiumOption <> TargetPremiumData.TargetPremiumOptionEnum.Disabled Then
            If TargetIsEnabledKeepEnabled() = True Then
                Exit Sub
            End If
        End If

        ' Opens the amount picker sorted by years rather than by amount. The same target check as
        ' the other entry points runs first.
        pickMmb(MmbPicker.SortOrderEnum.YEARS)
    End Sub

    Private Sub mmb_ButtonPressed(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles _
       cMmb.ButtonPressed, sMmb.ButtonPressed
        If tpd.targetPremiumOption <> TargetPremiumData.TargetPremiumOptionEnum.Disabled Then
            If TargetIsEnabledKeepEnabled() = True Then
                Exit Sub
            End If
        End If
        ' The combo button opens the dropdown list, and setting mmbAllowPopup first lets
        ' QueryPopUp accept the request. Every other button opens the full amount picker sorted by
        ' amount.
        If DirectCast(e.Button, DevExpress.XtraEditors.Controls.EditorButton).Kind = DevExpress.XtraEditors.Controls.ButtonPredefines.Combo Then
            mmbAllowPopup = True

            Select Case CInt(DirectCast(sender, DevExpress.XtraEditors.PopupContainerEdit).Tag)
                Case 0
                    cMmb.ShowPopup()
                Case 1
                    sMmb.ShowPopup()
            End Select
            Exit Sub
        End If
        pickMmb(MmbPicker.SortOrderEnum.MMB)
        Exit Sub
    End Sub

    Private Sub mmb_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
       cMmb.EditValueChanged, sMmb.EditValueChanged
        Dim mmb As PopupContainerEdit = DirectCast(sender, PopupContainerEdit)
        Dim v As Integer
        ' Both q entries must exist, because a first-column edit also writes the second one.
        If q(0) Is Nothing Then Exit Sub
        If q(1) Is Nothing Then Exit Sub
        Select Case CInt(DirectCast(sender, DevExpress.XtraEditors.PopupContainerEdit).Tag)
            Case 0
                ' Typing in the first box also copies the amount into the second column. Typing in
                ' the second box changes only that column.
                If Not cMmb.EditValue Is Nothing Then
                    init += 1
                    q(0).Mmb = mmbDigitsOnly(cMmb.EditValue.ToString)
                    q(1).Mmb = q(0).Mmb
                    sMmb.Text = Format(q(1).Mmb, "$ #,##0")
                    init -= 1
                    recalc()
                End If
            Case 1
                If Not sMmb.EditValue Is Nothing Then
                    init += 1
                    q(1).Mmb = mmbDigitsOnly(sMmb.EditValue.ToString)
                    init -= 1
                    recalc()
                End If
        End Select
        ' Rewrites the box in the currency form. For example, "3000" becomes "$ 3,000".
        If Not mmb.EditValue Is Nothing Then
            v = mmbDigitsOnly(mmb.EditValue.ToString)
            DirectCast(sender, DevExpress.XtraEditors.PopupContainerEdit).Text = Format(v, "$ #,##0")
        End If
    End Sub

    ''' <summary>
    ''' Commits the typed amount when focus leaves a box. Unlike editing the value directly, this
    ''' does not copy the first column's amount to the second.
    ''' </summary>
    Private Sub mmb_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
       cMmb.Leave, sMmb.Leave
        Dim mmb As PopupContainerEdit = DirectCast(sender, PopupContainerEdit)
        Dim v As Integer
        Select Case CInt(DirectCast(sender, DevExpress.XtraEditors.PopupContainerEdit).Tag)
            Case 0
                If Not cMmb.EditValue Is Nothing Then
                    init += 1
                    q(0).Mmb = mmbDigitsOnly(cMmb.EditValue.ToString)
                    init -= 1
                    recalc()
                End If
            Case 1
                If Not sMmb.EditValue Is Nothing Then
                    init += 1
                    q(1).Mmb = mmbDigitsOnly(sMmb.EditValue.ToString)
                    init -= 1
                    recalc()
                End If
        End Select
        ' Rewrites the box in the currency form when focus leaves it, so the text always shows "$
        ' #,##0".
        If Not mmb.EditValue Is Nothing Then
            v = mmbDigitsOnly(mmb.EditValue.ToString)
            DirectCast(sender, DevExpress.XtraEditors.PopupContainerEdit).Text = Format(v, "$ #,##0")
        End If
    End Sub

End Class
