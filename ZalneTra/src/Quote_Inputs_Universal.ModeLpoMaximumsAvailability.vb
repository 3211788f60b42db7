Imports ZalneTra.MoORateEngine
Imports DevExpress.XtraEditors
Imports System.Windows.Forms

Partial Public Class Quote_Inputs_Universal
    Inherits XtraUserControl

    ''' <summary>
    ''' Shows only the premium-mode rows passed in as True and restacks them with no gaps. It
    ''' records the same availability in ui(11) for both insured people. It then moves either person
    ''' onto the first visible mode if their checked button is in a hidden row or their stored mode
    ''' is not one of the four listed modes.
    ''' </summary>
    Private Sub setModeAvailable(ByVal pModeAnnual As Boolean, ByVal pModeSemiAnnual As Boolean, ByVal pModeQuarterly As Boolean, ByVal pModeMonthly As Boolean)

        ' Row spacing and the first row's offset are scaled by DPIY, so the stacked layout keeps
        ' its proportions at other screen scalings.
        Dim YINC As Integer = 17 * DPIY
        Dim i As Integer

        Dim anythingVisible As Boolean
        Dim top As Integer
        top = 25 * DPIY

        ' Choice indexes in ui(11) are fixed as 0 Annual, 1 SemiAnnual, 2 Quarterly and 3 Monthly.
        ' The Enabled index i is the insured person: 0 is the one set through the c-prefixed
        ' controls and setMode(0, ...), and 1 is the s-prefixed one.
        For i = 0 To 1
            ui(11).Choices(0).Enabled(i) = pModeAnnual
            ui(11).Choices(1).Enabled(i) = pModeSemiAnnual
            ui(11).Choices(2).Enabled(i) = pModeQuarterly
            ui(11).Choices(3).Enabled(i) = pModeMonthly
        Next

        ' The flags were just written from the parameters, so this scan is True exactly when at
        ' least one of the four parameters is True.
        anythingVisible = False
        For i = 0 To 1
            For va = 0 To 3
                If ui(11).Choices(va).Enabled(i) = True Then anythingVisible = True
            Next
        Next

        If anythingVisible Then
            ModeGroupPanel.Visible = True
        Else
            ' With no mode offered, the whole group is hidden and its grid button unchecked, so
            ' the button cannot stay on for a group that isn't shown.
            ModeGroupPanel.Visible = False
            ModeGridButton.Checked = False
        End If

        ' Each offered row takes the current top and pushes it down by one step, while hidden rows
        ' keep their old Top. Example: with only SemiAnnual and Monthly offered, SemiAnnual lands
        ' at 25*DPIY and Monthly at 42*DPIY.
        If pModeAnnual = True Then
            ModeAnnualLabel.Top = top
            cModeAnnual.Top = top
            sModeAnnual.Top = top
            top += YINC
        End If
        If pModeSemiAnnual = True Then
            ModeSemiAnnualLabel.Top = top
            cModeSemiAnnual.Top = top
            sModeSemiAnnual.Top = top
            top += YINC
        End If
        If pModeQuarterly = True Then
            ModeQuarterlyLabel.Top = top
            cModeQuarterly.Top = top
            sModeQuarterly.Top = top
            top += YINC
        End If
        If pModeMonthly = True Then
            ModeMonthlyLabel.Top = top
            cModeMonthly.Top = top
            sModeMonthly.Top = top
            top += YINC
        End If

        ' Visibility is set before the checks below, because those checks read each label's
        ' Visible to decide whether a checked button sits in a hidden row.
        ModeAnnualLabel.Visible = pModeAnnual
        cModeAnnual.Visible = pModeAnnual
        sModeAnnual.Visible = pModeAnnual
        ModeSemiAnnualLabel.Visible = pModeSemiAnnual
        cModeSemiAnnual.Visible = pModeSemiAnnual
        sModeSemiAnnual.Visible = pModeSemiAnnual
        ModeQuarterlyLabel.Visible = pModeQuarterly
        cModeQuarterly.Visible = pModeQuarterly
        sModeQuarterly.Visible = pModeQuarterly
        ModeMonthlyLabel.Visible = pModeMonthly
        cModeMonthly.Visible = pModeMonthly
        sModeMonthly.Visible = pModeMonthly

        Dim cOk As Boolean
        Dim sOk As Boolean

        cOk = True

        ' cOk drops to False when the first person's checked mode button is in a hidden row.
        ' Control.Visible also reads False while any parent is hidden, so these results depend on
        ' the group and the control being shown.
        If cOk And cModeAnnual.Checked And Not ModeAnnualLabel.Visible Then cOk = False
        If cOk And cModeSemiAnnual.Checked And Not ModeSemiAnnualLabel.Visible Then cOk = False
        If cOk And cModeQuarterly.Checked And Not ModeQuarterlyLabel.Visible Then cOk = False
        If cOk And cModeMonthly.Checked And Not ModeMonthlyLabel.Visible Then cOk = False

        sOk = True

        If sOk And sModeAnnual.Checked And Not ModeAnnualLabel.Visible Then sOk = False
        If sOk And sModeSemiAnnual.Checked And Not ModeSemiAnnualLabel.Visible Then sOk = False
        If sOk And sModeQuarterly.Checked And Not ModeQuarterlyLabel.Visible Then sOk = False
        If sOk And sModeMonthly.Checked And Not ModeMonthlyLabel.Visible Then sOk = False

        ' A stored mode outside the four listed values also counts as invalid. The first person
        ' then gets a default even when every checked button is in a visible row.
        If q(0).Mode <> MoORateEngine.Enums.Mode.Annual And q(0).Mode <> MoORateEngine.Enums.Mode.SemiAnnual And q(0).Mode <> MoORateEngine.Enums.Mode.Quarterly And q(0).Mode <> MoORateEngine.Enums.Mode.Monthly Then cOk = False
        If q(1).Mode <> MoORateEngine.Enums.Mode.Annual And q(1).Mode <> MoORateEngine.Enums.Mode.SemiAnnual And q(1).Mode <> MoORateEngine.Enums.Mode.Quarterly And q(1).Mode <> MoORateEngine.Enums.Mode.Monthly Then sOk = False

        ' init is raised by 2 while the default is applied and lowered by the same amount
        ' afterwards, so it returns to its earlier value. Rows are tried in the order Annual,
        ' SemiAnnual, Quarterly, Monthly, and the first visible one wins. With Annual hidden and
        ' SemiAnnual shown, the person gets SemiAnnual. If no row is visible, nothing is set.
        If cOk = False Then
            init += 2
            If cOk = False And ModeAnnualLabel.Visible = True Then
                setMode(0, Enums.Mode.Annual)
                cOk = True
            End If
            If cOk = False And ModeSemiAnnualLabel.Visible = True Then
                setMode(0, Enums.Mode.SemiAnnual)
                cOk = True
            End If
            If cOk = False And ModeQuarterlyLabel.Visible = True Then
                setMode(0, Enums.Mode.Quarterly)
                cOk = True
            End If
            If cOk = False And ModeMonthlyLabel.Visible = True Then
                setMode(0, Enums.Mode.Monthly)
                cOk = True
            End If
            init -= 2
        End If

        ' Same fallback for the second person, using index 1 in setMode and driven by sOk, which
        ' comes from the s-prefixed buttons and q(1).Mode.
        If sOk = False Then
            init += 2
            If sOk = False And ModeAnnualLabel.Visible = True Then
                setMode(1, Enums.Mode.Annual)
                sOk = True
            End If
            If sOk = False And ModeSemiAnnualLabel.Visible = True Then
                setMode(1, Enums.Mode.SemiAnnual)
                sOk = True
            End If
            If sOk = False And ModeQuarterlyLabel.Visible = True Then
                setMode(1, Enums.Mode.Quarterly)
                sOk = True
            End If
            If sOk = False And ModeMonthlyLabel.Visible = True Then
                setMode(1, Enums.Mode.Monthly)
                sOk = True
            End If
            init -= 2
        End If


    End Sub

    ''' <summary>
    ''' Works on fresh Inputs objects filled by Copy from q(0) and q(1), so SetupVerify runs on
    ''' those objects rather than on q itself.
    ''' </summary>
    Private Sub UpdateCashCombo()
        Dim cashValue(1) As Decimal
        Dim hhcValue(1) As Decimal
        cashValue(0) = 0
        cashValue(1) = 0

        hhcValue(0) = 0
        hhcValue(1) = 0

        Dim qq(1) As MoORateEngine.Inputs
        qq(0) = New Inputs
        qq(1) = New Inputs
        qq(0).Copy(q(0))
        qq(1).Copy(q(1))

        re.SetupVerify(qq(0))
        re.SetupVerify(qq(1))
        Dim i As Integer
        For i = 0 To 1
            Select Case qq(i).Cash
                Case Enums.Cash.None
                    cashValue(i) = 0
                Case Enums.Cash.Percent30

                    cashValue(i) = 30 / 100
                Case Enums.Cash.Percent40
                    cashValue(i) = 40 / 100
            End Select
            Select Case qq(i).HhcOption
                Case Enums.HhcOption.Percent100
                    hhcValue(i) = 1
                Case Enums.HhcOption.Percent75
                    hhcValue(i) = 75 / 100
                Case Enums.HhcOption.Percent50
                    hhcValue(i) = 50 / 100
            End Select
        Next
        qq(0) = Nothing
        qq(1) = Nothing

    End Sub

    ''' <summary>
    ''' Follows the same pattern as setModeAvailable for the payment plans in ui(22). Offered rows
    ''' are shown and stacked, hidden ones are dropped, and each person checked on a hidden row is
    ''' moved to the first visible plan.
    ''' </summary>
    Private Sub setLpoAvailable(ByVal pLpoLifetime As Boolean, ByVal pLpoPay10 As Boolean, ByVal pLpoPay20 As Boolean, ByVal pLpoPay65 As Boolean, ByVal pLpoSinglePay As Boolean)

        Dim YINC As Integer = 17 * DPIY
        Dim i As Integer

        Dim top As Integer
        top = 25 * DPIY

        ' ui(22) indexes are 0 Lifetime, 1 Pay20, 2 Pay10, 3 Pay65 and 4 SinglePay, which is also
        ' the top-to-bottom order of the rows laid out below.
        For i = 0 To 1
            ui(22).Choices(0).Enabled(i) = pLpoLifetime
            ui(22).Choices(2).Enabled(i) = pLpoPay10
            ui(22).Choices(1).Enabled(i) = pLpoPay20
            ui(22).Choices(3).Enabled(i) = pLpoPay65
            ui(22).Choices(4).Enabled(i) = pLpoSinglePay
        Next

        ' Group visibility comes straight from the parameters; when none is offered, the grid
        ' button is unchecked as well.
        If pLpoLifetime = True Or pLpoPay10 = True Or pLpoPay20 = True Or pLpoPay65 = True Or pLpoSinglePay = True Then
            LpoGroupPanel.Visible = True
        Else
            LpoGroupPanel.Visible = False
            LpoGridButton.Checked = False
        End If

        If pLpoLifetime = True Then
            LpoLifetimeLabel.Top = top
            cLpoLifetime.Top = top
            sLpoLifetime.Top = top
            top += YINC
        End If
        If pLpoPay20 = True Then
            LpoPay20Label.Top = top
            cLpoPay20.Top = top
            sLpoPay20.Top = top
            top += YINC
        End If
        If pLpoPay10 = True Then
            LpoPay10Label.Top = top
            cLpoPay10.Top = top
            sLpoPay10.Top = top
            top += YINC
        End If
        If pLpoPay65 = True Then
            LpoPay65Label.Top = top
            cLpoPay65.Top = top
            sLpoPay65.Top = top
            top += YINC
        End If
        If pLpoSinglePay = True Then
            LpoSinglePayLabel.Top = top
            cLpoSinglePay.Top = top
            sLpoSinglePay.Top = top
            top += YINC
        End If


        LpoLifetimeLabel.Visible = pLpoLifetime
        cLpoLifetime.Visible = pLpoLifetime
        sLpoLifetime.Visible = pLpoLifetime
        LpoPay10Label.Visible = pLpoPay10
        cLpoPay10.Visible = pLpoPay10
        sLpoPay10.Visible = pLpoPay10
        LpoPay20Label.Visible = pLpoPay20
        cLpoPay20.Visible = pLpoPay20
        sLpoPay20.Visible = pLpoPay20
        LpoPay65Label.Visible = pLpoPay65
        cLpoPay65.Visible = pLpoPay65
        sLpoPay65.Visible = pLpoPay65
        LpoSinglePayLabel.Visible = pLpoSinglePay
        cLpoSinglePay.Visible = pLpoSinglePay
        sLpoSinglePay.Visible = pLpoSinglePay

        Dim cOk As Boolean
        Dim sOk As Boolean

        cOk = True

        ' Unlike the mode check, only the checked buttons are tested here; the plan stored in q is
        ' not compared against the offered ones.
        If cOk And cLpoLifetime.Checked And Not LpoLifetimeLabel.Visible Then cOk = False
        If cOk And cLpoPay10.Checked And Not LpoPay10Label.Visible Then cOk = False
        If cOk And cLpoPay20.Checked And Not LpoPay20Label.Visible Then cOk = False
        If cOk And cLpoPay65.Checked And Not LpoPay65Label.Visible Then cOk = False
        If cOk And cLpoSinglePay.Checked And Not LpoSinglePayLabel.Visible Then cOk = False

        sOk = True

        If sOk And sLpoLifetime.Checked And Not LpoLifetimeLabel.Visible Then sOk = False
        If sOk And sLpoPay10.Checked And Not LpoPay10Label.Visible Then sOk = False
        If sOk And sLpoPay20.Checked And Not LpoPay20Label.Visible Then sOk = False
        If sOk And sLpoPay65.Checked And Not LpoPay65Label.Visible Then sOk = False
        If sOk And sLpoSinglePay.Checked And Not LpoSinglePayLabel.Visible Then sOk = False

        ' The fallback tries Lifetime, then Pay10, Pay20, Pay65 and SinglePay, so Pay10 is
        ' preferred over Pay20 even though Pay20 is drawn above it. Example: with Lifetime hidden
        ' and both Pay20 and Pay10 shown, the person gets Pay10. init is raised by 2 around the
        ' call and restored after.
        If cOk = False Then
            init += 2
            If cOk = False And LpoLifetimeLabel.Visible = True Then
                setLpo(0, Enums.Lpo.Lifetime)
                cOk = True
            End If
            If cOk = False And LpoPay10Label.Visible = True Then
                setLpo(0, Enums.Lpo.Pay10)
                cOk = True
            End If
            If cOk = False And LpoPay20Label.Visible = True Then
                setLpo(0, Enums.Lpo.Pay20)
                cOk = True
            End If
            If cOk = False And LpoPay65Label.Visible = True Then
                setLpo(0, Enums.Lpo.Pay65)
                cOk = True
            End If
            If cOk = False And LpoSinglePayLabel.Visible = True Then
                setLpo(0, Enums.Lpo.SinglePay)
                cOk = True
            End If
            init -= 2
        End If

        ' Same fallback for the second person, using index 1 in setLpo.
        If sOk = False Then
            init += 2
            If sOk = False And LpoLifetimeLabel.Visible = True Then
                setLpo(1, Enums.Lpo.Lifetime)
                sOk = True
            End If
            If sOk = False And LpoPay10Label.Visible = True Then
                setLpo(1, Enums.Lpo.Pay10)
                sOk = True
            End If
            If sOk = False And LpoPay20Label.Visible = True Then
                setLpo(1, Enums.Lpo.Pay20)
                sOk = True
            End If
            If sOk = False And LpoPay65Label.Visible = True Then
                setLpo(1, Enums.Lpo.Pay65)
                sOk = True
            End If
            If sOk = False And LpoSinglePayLabel.Visible = True Then
                setLpo(1, Enums.Lpo.SinglePay)
                sOk = True
            End If
            init -= 2
        End If

    End Sub

    ''' <summary>
    ''' Rebuilds the Mmb and Mlb lists for both people from the given ranges and enables only the
    ''' matching ui(2) and ui(3) choices. It then reapplies each person's current amount with setMmb
    ''' and setMlb. Each category flag also decides whether that category's label, fields, images
    ''' and grid button are visible.
    ''' </summary>
    Private Sub setMaximumBenefitsAvailable(ByVal pMmb As Boolean, ByVal pMlb As Boolean, ByVal pMmbMin As Integer, ByVal pMmbMax As Integer, ByVal pMlbMin As Integer, ByVal pMlbMax As Integer, ByVal useCash As Boolean)

        Dim top As Integer
        Dim dTop As Integer

        Dim fTop As Integer
        Dim fdTop As Integer

        Dim dMmb As Decimal
        Dim dMlb As Decimal
        Dim dsMmb As Decimal
        Dim dsMlb As Decimal

        top = 30 * DPIY
        dTop = 33 * DPIY

        fTop = 55 * DPIY
        fdTop = 58 * DPIY

        ' init is held one higher for the whole rebuild and lowered only at the end, so the
        ' clearing, re-adding and setMmb/setMlb calls all run with it raised.
        init += 1

        If pMmb = False Then
            MaximumBenefitsMmbGridButton.Checked = False
        End If
        If pMlb = False Then
            MlbGridButton.Checked = False
        End If

        If pMmb = True Or pMlb = True Then
            MaximumBenefitsGroupPanel.Visible = True
        Else
            MaximumBenefitsGroupPanel.Visible = False
        End If
        Dim i As Integer
        Dim q As Integer
        ' ui(2) and ui(3) are enabled as a whole for both people, and then every single choice is
        ' disabled. As a result, only amounts inside the new ranges end up enabled by the loops
        ' below.
        For i = 0 To 1
            ui(2).Enabled(i) = pMmb
            ui(3).Enabled(i) = pMlb
        Next

        ' must disable ALL of the others here.. not just disable it but set it disabled

        Dim m As Integer
        For m = ui(2).Choices.Min To ui(2).Choices.Max
            ui(2).Choices(m).Enabled(0) = False
            ui(2).Choices(m).Enabled(1) = False
        Next

        For m = ui(3).Choices.Min To ui(3).Choices.Max
            ui(3).Choices(m).Enabled(0) = False
            ui(3).Choices(m).Enabled(1) = False
        Next

        ' Current amounts are read from the text fields before the lists are cleared. This lets
        ' each person's amount survive the rebuild and be reapplied by setMmb and setMlb further
        ' down.
        dMmb = mmbDigitsOnly(cMmb.Text)
        dMlb = mlbDigitsOnly(cMlb.Text)
        dsMmb = mmbDigitsOnly(sMmb.Text)
        dsMlb = mlbDigitsOnly(sMlb.Text)

        cMmbListbox.Items.Clear()
        sMmbListbox.Items.Clear()

        Dim ii As Integer
        ' Five blank entries head each Mmb list, so the first amount sits at listbox index 5 while
        ' aMmbItems starts at 0. The Mlb lists have no padding, so their indexes match aMlbItems
        ' directly.
        For ii = 1 To 5
            cMmbListbox.Items.Add("")
            sMmbListbox.Items.Add("")
        Next

        ' de-select..
        Try
            ' The Try with an empty Catch lets the rebuild continue even if switching
            ' SelectionMode raises an exception.
            cMmbListbox.SelectionMode = Windows.Forms.SelectionMode.None
            sMmbListbox.SelectionMode = Windows.Forms.SelectionMode.None
            cMmbListbox.SelectionMode = Windows.Forms.SelectionMode.One
            sMmbListbox.SelectionMode = Windows.Forms.SelectionMode.One
        Catch ex As Exception

        End Try

        q = -1
        ' Amounts run from pMmbMin to pMmbMax in steps of MMBINC and go into both lists and
        ' aMmbItems in the same order. The ui(2) choice index is the distance from MMBMIN in
        ' hundreds, so MMBMIN + 300 maps to choice 3. This requires every listed amount to be
        ' MMBMIN plus a multiple of 100.
        For i = pMmbMin To pMmbMax Step MMBINC
            Dim r As Integer = i
            cMmbListbox.Items.Add(Format(r, "#,##0 "))
            sMmbListbox.Items.Add(Format(r, "#,##0 "))

            ui(2).Choices(((i - MMBMIN) / 100)).Enabled(0) = True
            ui(2).Choices(((i - MMBMIN) / 100)).Enabled(1) = True

            q = q + 1
            aMmbItems(q) = r
        Next
        Dim xx As Integer = q


        cMlbListbox.Items.Clear()
        sMlbListbox.Items.Clear()
        q = -1
        ' Same scheme for Mlb, stepping by MLBINC. The ui(3) choice index is the distance from
        ' MLBMIN in units of 5000, so MLBMIN + 15000 maps to choice 3.
        For i = pMlbMin To pMlbMax Step MLBINC
            cMlbListbox.Items.Add(Format(i, "#,##0 "))
            sMlbListbox.Items.Add(Format(i, "#,##0 "))

            ui(3).Choices(((i - MLBMIN) / 5000)).Enabled(0) = True
            ui(3).Choices(((i - MLBMIN) / 5000)).Enabled(1) = True

            q = q + 1
            aMlbItems(q) = i

        Next

        Try
            cMlbListbox.SelectionMode = Windows.Forms.SelectionMode.None
            sMlbListbox.SelectionMode = Windows.Forms.SelectionMode.None
            cMlbListbox.SelectionMode = Windows.Forms.SelectionMode.One
            sMlbListbox.SelectionMode = Windows.Forms.SelectionMode.One
        Catch ex As Exception

        End Try

        ' Convert.ToInt32 rounds the parsed Decimal to the nearest integer, with ties going to
        ' even, and throws OverflowException outside the Int32 range. The values are the ones
        ' captured from the text fields before the lists were rebuilt.
        setMmb(0, Convert.ToInt32(dMmb))
        setMmb(1, Convert.ToInt32(dsMmb))
        setMlb(0, Convert.ToInt32(dMlb))
        setMlb(1, Convert.ToInt32(dsMlb))
        UpdateCashCombo()

        ' A grid button appears only when its category is offered and gridbuttonsenabled is True,
        ' while the other controls follow the category flag alone. cYearsImage and sYearsImage
        ' follow the Mlb flag.
        MaximumBenefitsMmbGridButton.Visible = (pMmb) And gridbuttonsenabled
        MaximumBenefitsMmbLabel.Visible = pMmb
        cMmb.Visible = pMmb
        sMmb.Visible = pMmb
        cMmbImage.Visible = pMmb
        sMmbImage.Visible = pMmb

        MlbGridButton.Visible = (pMlb) And gridbuttonsenabled
        MaximumBenefitsMlbLabel.Visible = pMlb
        cMlb.Visible = pMlb
        sMlb.Visible = pMlb
        cMlbImage.Visible = pMlb
        sMlbImage.Visible = pMlb
        cYearsImage.Visible = pMlb
        sYearsImage.Visible = pMlb

        init -= 1

    End Sub

    ''' <summary>
    ''' Builds the Alf percentage lists for both people, highest first, after state rules narrow
    ''' what the caller offered. aAlfItems is kept aligned with the list positions. Each person
    ''' keeps their current option if it is still offered and is otherwise moved to the first entry.
    ''' </summary>
    Private Sub setAlfAvailable(ByVal pAlf50 As Boolean, ByVal pAlf60 As Boolean, ByVal pAlf70 As Boolean, ByVal pAlf75 As Boolean, ByVal pAlf80 As Boolean, ByVal pAlf100 As Boolean)

        Dim m As Integer
        m = -1

        ' State and product come from q(0) only and apply to both people. Kansas and Maryland
        ' leave only 100%. California drops 50%, and for the Secure product it leaves only 100%.
        Select Case q(0).State
            Case Enums.State.Kansas, Enums.State.Maryland
                pAlf80 = False
                pAlf75 = False
                pAlf70 = False
                pAlf60 = False
                pAlf50 = False
            Case Enums.State.California
                pAlf50 = False
                If q(0).Product = Enums.Product.Secure Then
                    pAlf80 = False
                    pAlf75 = False
                    pAlf70 = False
                    pAlf60 = False
                    pAlf50 = False
                End If

        End Select

        ' ui(26) indexes run from 0 for 100% down to 5 for 50%, in the same descending order as
        ' the combo items.
        Dim i As Integer
        For i = 0 To 1
            ui(26).Choices(0).Enabled(i) = pAlf100
            ui(26).Choices(1).Enabled(i) = pAlf80
            ui(26).Choices(2).Enabled(i) = pAlf75
            ui(26).Choices(3).Enabled(i) = pAlf70
            ui(26).Choices(4).Enabled(i) = pAlf60
            ui(26).Choices(5).Enabled(i) = pAlf50
        Next

        cAlf.Properties.Items.Clear()
        sAlf.Properties.Items.Clear()

        ' Universal lists a plain 100%, while every other product shows it as 100% (Built-In).
        ' Each added item raises m, so aAlfItems(m) holds the option behind combo position m.
        If pAlf100 = True Then
            Select Case q(0).Product
                Case Enums.Product.Universal
                    cAlf.Properties.Items.Add("100%")
                    sAlf.Properties.Items.Add("100%")
                Case Else
                    cAlf.Properties.Items.Add("100% (Built-In)")
                    sAlf.Properties.Items.Add("100% (Built-In)")
            End Select
            m += 1
            aAlfItems(m) = Enums.AlfOption.Percent100
        End If
        If pAlf80 = True Then
            cAlf.Properties.Items.Add(" 80%")
            sAlf.Properties.Items.Add(" 80%")
            m += 1
            aAlfItems(m) = Enums.AlfOption.Percent80
        End If
        If pAlf75 = True Then
            cAlf.Properties.Items.Add(" 75%")
            sAlf.Properties.Items.Add(" 75%")
            m += 1
            aAlfItems(m) = Enums.AlfOption.Percent75
        End If
        If pAlf70 = True Then
            cAlf.Properties.Items.Add(" 70%")
            sAlf.Properties.Items.Add(" 70%")
            m += 1
            aAlfItems(m) = Enums.AlfOption.Percent70
        End If
        If pAlf60 = True Then
            cAlf.Properties.Items.Add(" 60%")
            sAlf.Properties.Items.Add(" 60%")
            m += 1
            aAlfItems(m) = Enums.AlfOption.Percent60
        End If
        If pAlf50 = True Then
            cAlf.Properties.Items.Add(" 50%")
            sAlf.Properties.Items.Add(" 50%")
            m += 1
            aAlfItems(m) = Enums.AlfOption.Percent50
        End If

        ' Example: California Universal with all six offered gives 100, 80, 75, 70 and 60. A
        ' person on Percent50 is not found, so they get aAlfItems(0), which is Percent100. Only
        ' positions 0 to m are searched, so entries left from an earlier, longer build are
        ' ignored.
        Dim found1 As Boolean = False
        Dim found2 As Boolean = False
        init += 1
        For i = 0 To m
            If q(0).AlfOption = aAlfItems(i) Then found1 = True
            If q(1).AlfOption = aAlfItems(i) Then found2 = True
        Next
        If found1 = True Then
            setAlfOption(0, q(0).AlfOption)
        Else
            setAlfOption(0, aAlfItems(0))
        End If
        If found2 = True Then
            setAlfOption(1, q(1).AlfOption)
        Else
            setAlfOption(1, aAlfItems(0))
        End If
        init -= 1


    End Sub
    ''' <summary>
    ''' Follows the same pattern as setAlfAvailable for the Hhc percentages 100, 75 and 50, with
    ''' aHhcPercentItems holding the option at each combo position.
    ''' </summary>
    Private Sub setHhcPercentAvailable(ByVal p50 As Boolean, ByVal p75 As Boolean, ByVal p100 As Boolean)

        Dim m As Integer
        Dim i As Integer
        m = -1
        ' Vermont, and California with the Secure product, leave only 100%. State and product are
        ' taken from q(0) and apply to both people.
        Select Case q(0).State
            Case Enums.State.Vermont
                p50 = False
                p75 = False
            Case Enums.State.California
                If q(0).Product = Enums.Product.Secure Then
                    p50 = False
                    p75 = False
                End If
        End Select

        cHhc.Properties.Items.Clear()
        sHhc.Properties.Items.Clear()

        ' ui(25) indexes are 0 for 100%, 1 for 75% and 2 for 50%, matching the descending order of
        ' the combo items.
        For i = 0 To 1
            ui(25).Choices(0).Enabled(i) = p100
            ui(25).Choices(1).Enabled(i) = p75
            ui(25).Choices(2).Enabled(i) = p50
        Next

        If p100 = True Then
            Select Case q(0).Product
                Case Enums.Product.Universal
                    cHhc.Properties.Items.Add("100%")
                    sHhc.Properties.Items.Add("100%")
                Case Else
                    cHhc.Properties.Items.Add("100% (Built-In)")
                    sHhc.Properties.Items.Add("100% (Built-In)")
            End Select
            m += 1
            aHhcPercentItems(m) = Enums.HhcOption.Percent100
        End If
        If p75 = True Then
            cHhc.Properties.Items.Add("  75%")
            sHhc.Properties.Items.Add("  75%")
            m += 1
            aHhcPercentItems(m) = Enums.HhcOption.Percent75
        End If
        If p50 = True Then
            cHhc.Properties.Items.Add("  50%")
            sHhc.Properties.Items.Add("  50%")
            m += 1
            aHhcPercentItems(m) = Enums.HhcOption.Percent50
        End If


        ' A person whose HhcOption is among positions 0 to m keeps it; otherwise they get
        ' aHhcPercentItems(0), the highest one offered. Example: in Vermont, a person on Percent75
        ' is moved to Percent100. The search runs before init is raised, so only the setHhcOption
        ' calls run with it raised.
        Dim foundC = False
        Dim foundS = False
        For i = 0 To m
            If q(0).HhcOption = aHhcPercentItems(i) Then foundC = True
            If q(1).HhcOption = aHhcPercentItems(i) Then foundS = True
        Next

        init += 1

        If foundC = True Then
            setHhcOption(0, q(0).HhcOption)
        Else
            setHhcOption(0, aHhcPercentItems(0))
        End If
        If foundS = True Then
            setHhcOption(1, q(1).HhcOption)
        Else
            setHhcOption(1, aHhcPercentItems(0))
        End If

        init -= 1

    End Sub

End Class
