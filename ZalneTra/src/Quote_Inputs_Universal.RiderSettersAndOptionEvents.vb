Imports PrivoVex

Partial Class Quote_Inputs_Universal
    Inherits DevExpress.XtraEditors.XtraUserControl

    ''' <summary>
    ''' Stores the return-of-premium choice for one person, where cs 0 is the applicant (c-prefixed
    ''' controls) and 1 the partner (s-prefixed), then checks the matching radio button so the
    ''' screen agrees with q(cs). A value with no listed button still updates q(cs) but leaves the
    ''' buttons as they were. A cs other than 0 or 1 changes nothing except the recalc at the end.
    ''' </summary>
    Private Sub setRop(ByVal cs As Integer, ByVal v As PrivoVex.Enums.Rop)
        ' init is raised for the whole programmatic update and lowered before recalc, so the count
        ' ends where it started. Every increment in this class is paired with a decrement in the
        ' same method, and an early exit between the two would leave the count raised.
        init += 1
        Select Case cs
            Case 0
                q(0).Rop = v
                Select Case v
                    Case PrivoVex.Enums.Rop.None
                        ' With cs 0, checking a button that was not already checked raises its
                        ' CheckedChanged handler. That handler writes q(0) again and mirrors the
                        ' choice to the partner through setRop(1, ...).
                        cRopNone.Checked = True
                    Case PrivoVex.Enums.Rop.MmbX3LessClaims
                        cRopMmbX3LessClaims.Checked = True
                    Case PrivoVex.Enums.Rop.LessClaims
                        cRopLessClaims.Checked = True
                    Case PrivoVex.Enums.Rop.BeforeAge65
                        cRopBeforeAge65.Checked = True
                End Select
            Case 1
                q(1).Rop = v
                Select Case v
                    Case PrivoVex.Enums.Rop.None
                        sRopNone.Checked = True
                    Case PrivoVex.Enums.Rop.MmbX3LessClaims
                        sRopMmbX3LessClaims.Checked = True
                    Case PrivoVex.Enums.Rop.LessClaims
                        sRopLessClaims.Checked = True
                    Case PrivoVex.Enums.Rop.BeforeAge65
                        sRopBeforeAge65.Checked = True
                End Select
        End Select
        init -= 1
        ' recalc runs here as well as in the handler that called this method, so one click on an
        ' applicant option recalculates at least twice.
        recalc()
    End Sub
    ''' <summary>
    ''' Same pattern as setRop, for the Lpo value: store it in q(cs), then check the button for
    ''' Lifetime, Pay10, Pay20, Pay65 or SinglePay on that person's side.
    ''' </summary>
    Private Sub setLpo(ByVal cs As Integer, ByVal v As PrivoVex.Enums.Lpo)
        init += 1
        Select Case cs
            Case 0
                q(0).Lpo = v
                Select Case v
                    Case PrivoVex.Enums.Lpo.Lifetime
                        cLpoLifetime.Checked = True
                    Case PrivoVex.Enums.Lpo.Pay10
                        cLpoPay10.Checked = True
                    Case PrivoVex.Enums.Lpo.Pay20
                        cLpoPay20.Checked = True
                    Case PrivoVex.Enums.Lpo.Pay65
                        cLpoPay65.Checked = True
                    Case PrivoVex.Enums.Lpo.SinglePay
                        cLpoSinglePay.Checked = True
                End Select
            Case 1
                q(1).Lpo = v
                Select Case v
                    Case PrivoVex.Enums.Lpo.Lifetime
                        sLpoLifetime.Checked = True
                    Case PrivoVex.Enums.Lpo.Pay10
                        sLpoPay10.Checked = True
                    Case PrivoVex.Enums.Lpo.Pay20
                        sLpoPay20.Checked = True
                    Case PrivoVex.Enums.Lpo.Pay65
                        sLpoPay65.Checked = True
                    Case PrivoVex.Enums.Lpo.SinglePay
                        sLpoSinglePay.Checked = True
                End Select
        End Select
        init -= 1
        recalc()
    End Sub
    ''' <summary>
    ''' Keeps one person's spouse waiver check box in step with q(cs).JointWop: None clears the box
    ''' and Yes sets it.
    ''' </summary>
    Private Sub setJointWop(ByVal cs As Integer, ByVal v As PrivoVex.Enums.JointWop)
        init += 1
        Select Case cs
            Case 0
                q(0).JointWop = v
                Select Case v
                    Case PrivoVex.Enums.JointWop.None
                        ' Setting cSpouseWaiver from here raises cSpouseWaiver_CheckChanged only
                        ' if the state actually flips. That handler calls setJointWop(1, ...), so
                        ' an applicant-side change made by this method still reaches the partner.
                        cSpouseWaiver.Checked = False
                    Case PrivoVex.Enums.JointWop.Yes
                        cSpouseWaiver.Checked = True
                End Select
            Case 1
                q(1).JointWop = v
                Select Case v
                    Case PrivoVex.Enums.JointWop.None
                        sSpouseWaiver.Checked = False
                    Case PrivoVex.Enums.JointWop.Yes
                        sSpouseWaiver.Checked = True
                End Select
        End Select
        init -= 1

        recalc()
    End Sub
    ''' <summary>
    ''' Mirrors q(cs).Security onto that person's spouse security check box, with None unchecked and
    ''' Yes checked, then recalculates.
    ''' </summary>
    Private Sub setSecurity(ByVal cs As Integer, ByVal v As PrivoVex.Enums.Security)

        init += 1
        Select Case cs
            Case 0
                q(0).Security = v
                Select Case v
                    Case PrivoVex.Enums.Security.None
                        cSpouseSecurity.Checked = False
                    Case PrivoVex.Enums.Security.Yes
                        ' For cs 0 this can raise cSpouseSecurity_CheckChanged, which also sets
                        ' the partner's value. For cs 1, the partner's handler does not copy the
                        ' value back to the applicant.
                        cSpouseSecurity.Checked = True
                End Select
            Case 1
                q(1).Security = v
                Select Case v
                    Case PrivoVex.Enums.Security.None
                        sSpouseSecurity.Checked = False
                    Case PrivoVex.Enums.Security.Yes
                        sSpouseSecurity.Checked = True
                End Select
        End Select
        init -= 1

        recalc()
    End Sub
    ''' <summary>
    ''' Looks v up in row cs of aCashItems and selects the found position in that person's cash
    ''' combo. This keeps q(cs).Cash and the combo index pointing at the same entry.
    ''' </summary>
    Private Sub setCash(ByVal cs As Integer, ByVal v As PrivoVex.Enums.Cash)
        'Confirm that cash is an option in the applicable list
        init += 1
        Dim idx As Integer
        Dim found As Boolean = False
        ' Positions 0 to cCash's item count minus one are scanned for either person. If v occurs
        ' more than once, the last matching position wins.
        For i = 0 To cCash.Properties.Items.Count - 1
            If aCashItems(cs, i) = v Then
                found = True : idx = i
            End If
        Next
        ' When v is absent, or the scan range is empty, the first entry of row cs replaces it.
        ' Example: if row 1 holds A, B and C and v is D, then q(1).Cash becomes A and sCash shows
        ' index 0.
        If found = False Then
            v = aCashItems(cs, 0) : idx = 0
        End If

        Select Case cs
            Case 0
                q(cs).Cash = v
                ' Changing SelectedIndex raises cCash_SelectedIndexChanged when the index actually
                ' moves, and that handler in turn calls setCash(1, ...) for the partner.
                cCash.SelectedIndex = idx
            Case 1
                q(cs).Cash = v
                sCash.SelectedIndex = idx
        End Select
        ' The cash combo is refreshed after the new value is stored. The grid is not rebuilt here;
        ' it is only flagged, by copying ui(2).InGrid into NeedToBuildGrid.
        UpdateCashCombo()
        NeedToBuildGrid = ui(2).InGrid
        init -= 1
        recalc()
    End Sub
    ''' <summary>
    ''' Writes the shared-care choice to q(cs) and to that person's spouse-shared box. Both the
    ''' applicant and partner handlers call this for the other person, so a change on either side
    ''' bounces once. It stops when both boxes agree, because assigning a check box the value it
    ''' already has raises no CheckedChanged.
    ''' </summary>
    Private Sub setSharedCare(ByVal cs As Integer, ByVal v As PrivoVex.Enums.SharedCare)
        init += 1
        Select Case cs
            Case 0
                q(0).SharedCare = v
                Select Case v
                    Case PrivoVex.Enums.SharedCare.None
                        cSpouseShared.Checked = False
                    Case PrivoVex.Enums.SharedCare.Yes
                        cSpouseShared.Checked = True
                End Select
            Case 1
                q(1).SharedCare = v
                Select Case v
                    Case PrivoVex.Enums.SharedCare.None
                        sSpouseShared.Checked = False
                    Case PrivoVex.Enums.SharedCare.Yes
                        sSpouseShared.Checked = True
                End Select
        End Select
        init -= 1
        recalc()
    End Sub
    ''' <summary>
    ''' A product change is mirrored to the partner. It is the one change here that rebuilds the
    ''' grid at once through buildGrid, instead of only setting NeedToBuildGrid.
    ''' </summary>
    Private Sub Product_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Product.SelectedIndexChanged
        init += 1
        ' changingProduct needs both the old and the new product, so it runs before q(0).Product
        ' is overwritten; swapping the next two lines would pass the new value twice.
        ' Product.SelectedIndex indexes aProductItems directly, so the combo items and that array
        ' must stay in the same order, and an index of -1 would throw.
        changingProduct(q(0).Product, aProductItems(Product.SelectedIndex))
        q(0).Product = aProductItems(Product.SelectedIndex)
        setProduct(1, aProductItems(Product.SelectedIndex))
        init -= 1
        ' buildGrid runs after init is back at its earlier level and before recalc.
        buildGrid()
        recalc()
    End Sub

    ''' <summary>
    ''' The applicant's state is stored and mirrored to the partner under one init bracket, before
    ''' changeState runs.
    ''' </summary>
    Private Sub State_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles State.SelectedIndexChanged
        init += 1
        q(0).State = aStateItems(State.SelectedIndex)
        setState(1, aStateItems(State.SelectedIndex))
        ' changeState reads the newly stored q(0).State together with the current product, so it
        ' must follow the assignment above.
        changeState(q(0).State, q(0).Product)
        init -= 1
        recalc()
    End Sub

    ''' <summary>
    ''' Clicking the state label opens a modal picker limited by re.StatesEnabled through
    ''' HideStates. ShowDialog blocks until the picker closes, and a picked state (OK) is then
    ''' applied to the applicant through setState(0, ...). This handler itself neither raises init nor calls
    ''' recalc.
    ''' </summary>
    Private Sub StateLabel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StateLabel.Click

        Dim o As New States
        o.HideStates(re.StatesEnabled)
        If o.ShowDialog() = DialogResult.OK Then setState(0, o.StatePicked)
        o = Nothing
    End Sub
    ''' <summary>
    ''' Radio buttons raise CheckedChanged both on the button being cleared and on the one being
    ''' set. The early exit on Checked = False means each choice is handled once, by the newly
    ''' selected button. Every radio-button handler below uses the same guard.
    ''' </summary>
    Private Sub cPartnersBothInsured_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cPartnersBothInsured.CheckedChanged
        If cPartnersBothInsured.Checked = False Then Exit Sub
        init += 1
        q(0).Partners = PrivoVex.Enums.Partners.BothInsured
        setPartners(1, PrivoVex.Enums.Partners.BothInsured)
        init -= 1
        recalc()
    End Sub

    Private Sub cPartnersOneInsured_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cPartnersOneInsured.CheckedChanged
        If cPartnersOneInsured.Checked = False Then Exit Sub
        init += 1
        q(0).Partners = PrivoVex.Enums.Partners.OneInsured
        ' OneInsured is copied to the partner only for the listed products. For any other product,
        ' the partner keeps its previous Partners value.
        Select Case q(0).Product
            Case Enums.Product.Universal, Enums.Product.Secure, Enums.Product.Custom, Enums.Product.Secure_WISE, Enums.Product.Custom_WISE
                setPartners(1, PrivoVex.Enums.Partners.OneInsured)
        End Select
        init -= 1
        recalc()
    End Sub

    ''' <summary>
    ''' None, like BothInsured, is mirrored to the partner for every product.
    ''' </summary>
    Private Sub cPartnersNone_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cPartnersNone.CheckedChanged
        If cPartnersNone.Checked = False Then Exit Sub
        init += 1
        q(0).Partners = PrivoVex.Enums.Partners.None
        setPartners(1, PrivoVex.Enums.Partners.None)
        init -= 1
        recalc()
    End Sub

    ''' <summary>
    ''' The partner's BothInsured choice is copied back to the applicant, unlike most partner-side
    ''' handlers, which change only q(1).
    ''' </summary>
    Private Sub sPartnersBothInsured_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sPartnersBothInsured.CheckedChanged
        If sPartnersBothInsured.Checked = False Then Exit Sub
        init += 1
        q(1).Partners = PrivoVex.Enums.Partners.BothInsured
        setPartners(0, PrivoVex.Enums.Partners.BothInsured)
        init -= 1
        recalc()
    End Sub

    ''' <summary>
    ''' The applicant's Alf option is read from aAlfItems by combo position and mirrored to the
    ''' partner.
    ''' </summary>
    Private Sub cAlf_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cAlf.SelectedIndexChanged
        init += 1
        q(0).AlfOption = aAlfItems(cAlf.SelectedIndex)
        setAlfOption(1, aAlfItems(cAlf.SelectedIndex))
        init -= 1
        recalc()
    End Sub

    ''' <summary>
    ''' Partner-side change: only q(1) is updated, and nothing is copied to the applicant.
    ''' </summary>
    Private Sub sAlf_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sAlf.SelectedIndexChanged
        init += 1
        q(1).AlfOption = aAlfItems(sAlf.SelectedIndex)
        init -= 1
        recalc()
    End Sub

    ''' <summary>
    ''' Home-care option changes refresh the cash combo and flag the grid for rebuilding, in
    ''' addition to the usual mirror to the partner.
    ''' </summary>
    Private Sub cHhc_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cHhc.SelectedIndexChanged
        init += 1
        q(0).HhcOption = aHhcPercentItems(cHhc.SelectedIndex)
        setHhcOption(1, aHhcPercentItems(cHhc.SelectedIndex))
        UpdateCashCombo()
        NeedToBuildGrid = ui(2).InGrid
        init -= 1
        recalc()
    End Sub
    ''' <summary>
    ''' The partner's home-care option updates q(1) only, but still refreshes the cash combo and the
    ''' grid flag.
    ''' </summary>
    Private Sub sHhc_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sHhc.SelectedIndexChanged
        init += 1
        q(1).HhcOption = aHhcPercentItems(sHhc.SelectedIndex)
        UpdateCashCombo()
        NeedToBuildGrid = ui(2).InGrid
        init -= 1
        recalc()
    End Sub
    ''' <summary>
    ''' Reads row 0 of aCashItems for the applicant and hands the same value to setCash(1, ...). If
    ''' the partner's row lacks that value, setCash swaps it for row 1's first entry.
    ''' </summary>
    Private Sub cCash_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cCash.SelectedIndexChanged
        init += 1
        q(0).Cash = aCashItems(0, cCash.SelectedIndex)
        setCash(1, aCashItems(0, cCash.SelectedIndex))
        UpdateCashCombo()
        NeedToBuildGrid = ui(2).InGrid
        init -= 1
        recalc()
    End Sub
    ''' <summary>
    ''' Uses row 1 of aCashItems, the partner's own list, and does not copy the choice to the
    ''' applicant.
    ''' </summary>
    Private Sub sCash_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sCash.SelectedIndexChanged
        init += 1
        q(1).Cash = aCashItems(1, sCash.SelectedIndex)
        UpdateCashCombo()
        NeedToBuildGrid = ui(2).InGrid
        init -= 1
        recalc()
    End Sub
    ''' <summary>
    ''' For the listed products, derives the quote type from the applicant's Partners setting and
    ''' stores it in qt and in both q entries, so all three agree.
    ''' </summary>
    Private Sub setQuoteType()
        ' MainformRef is filled lazily from ParentForm. If the control is not yet on a form,
        ' ParentForm is Nothing and the lookup is repeated on the next call.
        If IsNothing(MainformRef) Then
            MainformRef = Me.ParentForm
        End If
        Select Case q(0).Product
            Case PrivoVex.Enums.Product.Secure, PrivoVex.Enums.Product.Custom, PrivoVex.Enums.Product.Universal, PrivoVex.Enums.Product.Custom_WISE, PrivoVex.Enums.Product.Secure_WISE
                ' The partner's Partners value is first forced to the applicant's, so the quote
                ' type below rests on one shared value.
                If q(0).Partners <> q(1).Partners Then
                    setPartners(1, q(0).Partners)
                End If
                ' Example: BothInsured gives QuoteType.Two, while None or OneInsured gives
                ' QuoteType.One. For products outside this list, neither qt nor the q entries
                ' change.
                If q(0).Partners = Enums.Partners.BothInsured Then
                    qt = PrivoVex.Enums.QuoteType.Two
                    q(0).QuoteType = PrivoVex.Enums.QuoteType.Two
                    q(1).QuoteType = PrivoVex.Enums.QuoteType.Two
                ElseIf q(0).Partners = Enums.Partners.None Or q(0).Partners = Enums.Partners.OneInsured Then
                    qt = PrivoVex.Enums.QuoteType.One
                    q(0).QuoteType = PrivoVex.Enums.QuoteType.One
                    q(1).QuoteType = PrivoVex.Enums.QuoteType.One
                End If
        End Select
        ' SetClientImages runs for every product, including those that skip the block above.
        SetClientImages()

    End Sub

    ''' <summary>
    ''' Applicant rate class choices are mirrored to the partner through setRateclass(1, ...). The
    ''' partner-side rate class handlers further down do not copy back.
    ''' </summary>
    Private Sub cRateclassClassPreferred_CheckChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cRateclassPreferred.CheckedChanged
        If cRateclassPreferred.Checked = False Then Exit Sub
        init += 1
        q(0).Rateclass = Enums.Rateclass.Preferred
        setRateclass(1, Enums.Rateclass.Preferred)
        init -= 1
        recalc()
    End Sub

    Private Sub cRateclassClassSelect_CheckChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cRateclassSelect.CheckedChanged
        If cRateclassSelect.Checked = False Then Exit Sub
        init += 1
        q(0).Rateclass = Enums.Rateclass.Select
        setRateclass(1, Enums.Rateclass.Select)
        init -= 1
        recalc()
    End Sub

    Private Sub cRateclassClassI_CheckChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cRateclassClassI.CheckedChanged
        If cRateclassClassI.Checked = False Then Exit Sub
        init += 1
        q(0).Rateclass = Enums.Rateclass.ClassI
        setRateclass(1, Enums.Rateclass.ClassI)
        init -= 1
        recalc()
    End Sub

    Private Sub cRateclassClassII_CheckChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cRateclassClassII.CheckedChanged
        If cRateclassClassII.Checked = False Then Exit Sub
        init += 1
        q(0).Rateclass = Enums.Rateclass.ClassII
        setRateclass(1, Enums.Rateclass.ClassII)
        init -= 1
        recalc()
    End Sub

    ''' <summary>
    ''' The partner receives the same mode first. TargetPremiumChangeMode then runs while init is
    ''' still raised, after both q entries carry the new mode.
    ''' </summary>
    Private Sub cModeAnnual_CheckChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cModeAnnual.CheckedChanged
        If cModeAnnual.Checked = False Then Exit Sub
        init += 1
        q(0).Mode = Enums.Mode.Annual
        setMode(1, Enums.Mode.Annual)
        TargetPremiumChangeMode()
        init -= 1
        recalc()
    End Sub

    Private Sub cModeSemiAnnual_CheckChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cModeSemiAnnual.CheckedChanged
        If cModeSemiAnnual.Checked = False Then Exit Sub
        init += 1
        q(0).Mode = Enums.Mode.SemiAnnual
        setMode(1, Enums.Mode.SemiAnnual)
        TargetPremiumChangeMode()
        init -= 1
        recalc()
    End Sub

    Private Sub cModeQuarterly_CheckChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cModeQuarterly.CheckedChanged
        If cModeQuarterly.Checked = False Then Exit Sub
        init += 1
        q(0).Mode = Enums.Mode.Quarterly
        setMode(1, Enums.Mode.Quarterly)
        TargetPremiumChangeMode()
        init -= 1
        recalc()
    End Sub

    Private Sub cModeMonthly_CheckChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cModeMonthly.CheckedChanged
        If cModeMonthly.Checked = False Then Exit Sub
        init += 1
        q(0).Mode = Enums.Mode.Monthly
        setMode(1, Enums.Mode.Monthly)
        TargetPremiumChangeMode()
        init -= 1
        recalc()
    End Sub

    ''' <summary>
    ''' Applicant benefit period choices, including UseMLB, are mirrored to the partner. The
    ''' partner-side handlers change only q(1).
    ''' </summary>
    Private Sub cBenefitYears2_CheckChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cBenefitPeriodYears2.CheckedChanged
        If cBenefitPeriodYears2.Checked = False Then Exit Sub
        init += 1
        q(0).BenefitPeriod = Enums.BenefitPeriod.Years2
        setBenefitPeriod(1, Enums.BenefitPeriod.Years2)
        init -= 1
        recalc()
    End Sub

    Private Sub cBenefitYears3_CheckChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cBenefitPeriodYears3.CheckedChanged
        If cBenefitPeriodYears3.Checked = False Then Exit Sub
        init += 1
        q(0).BenefitPeriod = Enums.BenefitPeriod.Years3
        setBenefitPeriod(1, Enums.BenefitPeriod.Years3)

        init -= 1
        recalc()
    End Sub

    Private Sub cBenefitYears4_CheckChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cBenefitPeriodYears4.CheckedChanged
        If cBenefitPeriodYears4.Checked = False Then Exit Sub
        init += 1
        q(0).BenefitPeriod = Enums.BenefitPeriod.Years4
        setBenefitPeriod(1, Enums.BenefitPeriod.Years4)

        init -= 1
        recalc()
    End Sub

    Private Sub cBenefitYears5_CheckChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cBenefitPeriodYears5.CheckedChanged
        If cBenefitPeriodYears5.Checked = False Then Exit Sub
        init += 1
        q(0).BenefitPeriod = Enums.BenefitPeriod.Years5
        setBenefitPeriod(1, Enums.BenefitPeriod.Years5)

        init -= 1
        recalc()
    End Sub

    Private Sub cBenefitYears6_CheckChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cBenefitPeriodYears6.CheckedChanged
        If cBenefitPeriodYears6.Checked = False Then Exit Sub
        init += 1
        q(0).BenefitPeriod = Enums.BenefitPeriod.Years6
        setBenefitPeriod(1, Enums.BenefitPeriod.Years6)

        init -= 1
        recalc()
    End Sub

    Private Sub cBenefitUseMLB_CheckChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cBenefitPeriodUseMLB.CheckedChanged
        If cBenefitPeriodUseMLB.Checked = False Then Exit Sub
        init += 1
        q(0).BenefitPeriod = Enums.BenefitPeriod.UseMLB
        setBenefitPeriod(1, Enums.BenefitPeriod.UseMLB)
        init -= 1
        recalc()
    End Sub

    ''' <summary>
    ''' Applicant waiting period choices are mirrored to the partner through setElim(1, ...).
    ''' </summary>
    Private Sub cElimDays0_CheckChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cElimDays0.CheckedChanged
        If cElimDays0.Checked = False Then Exit Sub
        ' Update forces the button to repaint at once, so the new check mark shows before the
        ' recalculation that follows. The other waiting-period handlers do not do this.
        cElimDays0.Update()
        init += 1
        q(0).Elim = Enums.Elim.Days0
        setElim(1, Enums.Elim.Days0)

        init -= 1
        recalc()
    End Sub
    Private Sub cElimDays30_CheckChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cElimDays30.CheckedChanged
        If cElimDays30.Checked = False Then Exit Sub

        init += 1
        q(0).Elim = Enums.Elim.Days30
        setElim(1, Enums.Elim.Days30)

        init -= 1
        recalc()
    End Sub
    Private Sub cElimDays60_CheckChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cElimDays60.CheckedChanged
        If cElimDays60.Checked = False Then Exit Sub

        init += 1
        q(0).Elim = Enums.Elim.Days60
        setElim(1, Enums.Elim.Days60)

        init -= 1
        recalc()
    End Sub
    Private Sub cElimDays90_CheckChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cElimDays90.CheckedChanged
        If cElimDays90.Checked = False Then Exit Sub

        init += 1
        q(0).Elim = Enums.Elim.Days90
        setElim(1, Enums.Elim.Days90)

        init -= 1
        recalc()
    End Sub
    Private Sub cElimDays180_CheckChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cElimDays180.CheckedChanged
        If cElimDays180.Checked = False Then Exit Sub

        init += 1
        q(0).Elim = Enums.Elim.Days180
        setElim(1, Enums.Elim.Days180)

        init -= 1
        recalc()
    End Sub
    Private Sub cElimDays365_CheckChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cElimDays365.CheckedChanged
        If cElimDays365.Checked = False Then Exit Sub

        init += 1
        q(0).Elim = Enums.Elim.Days365
        setElim(1, Enums.Elim.Days365)

        init -= 1
        recalc()
    End Sub
    ''' <summary>
    ''' A single check box, so both states are handled here with no early exit. Checked maps to
    ''' Nfo.Yes and cleared maps to Nfo.None, and the result is mirrored to the partner.
    ''' </summary>
    Private Sub cNonforfeitureSBP_CheckChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cNfo.CheckedChanged
        init += 1
        If cNfo.Checked = True Then
            q(0).Nfo = Enums.Nfo.Yes
            setNfo(1, Enums.Nfo.Yes)
        Else
            q(0).Nfo = Enums.Nfo.None
            setNfo(1, Enums.Nfo.None)
        End If

        init -= 1
        recalc()
    End Sub
    ''' <summary>
    ''' Each of these four handlers sets q(0).Rop and then calls setRop(1, ...), which checks the
    ''' partner's matching button and recalculates before this handler does.
    ''' </summary>
    Private Sub cRopNone_CheckChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cRopNone.CheckedChanged
        If cRopNone.Checked = False Then Exit Sub

        init += 1
        q(0).Rop = Enums.Rop.None
        setRop(1, Enums.Rop.None)
        init -= 1
        recalc()
    End Sub
    Private Sub cRopMmbX3LessClaims_CheckChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cRopMmbX3LessClaims.CheckedChanged
        If cRopMmbX3LessClaims.Checked = False Then Exit Sub

        init += 1
        q(0).Rop = Enums.Rop.MmbX3LessClaims
        setRop(1, Enums.Rop.MmbX3LessClaims)
        init -= 1
        recalc()
    End Sub
    Private Sub cRopLessClaims_CheckChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cRopLessClaims.CheckedChanged
        If cRopLessClaims.Checked = False Then Exit Sub

        init += 1
        q(0).Rop = Enums.Rop.LessClaims
        setRop(1, Enums.Rop.LessClaims)
        init -= 1
        recalc()
    End Sub
    Private Sub cRopBeforeAge65_CheckChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cRopBeforeAge65.CheckedChanged
        If cRopBeforeAge65.Checked = False Then Exit Sub

        init += 1
        q(0).Rop = Enums.Rop.BeforeAge65
        setRop(1, Enums.Rop.BeforeAge65)
        init -= 1
        recalc()
    End Sub

    ''' <summary>
    ''' Checking or clearing the applicant's waiver sets JointWop to Yes or None. It pushes the same
    ''' value to the partner's box through setJointWop(1, ...).
    ''' </summary>
    Private Sub cSpouseWaiver_CheckChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cSpouseWaiver.CheckedChanged

        init += 1
        If cSpouseWaiver.Checked = True Then
            q(0).JointWop = Enums.JointWop.Yes
            setJointWop(1, PrivoVex.Enums.JointWop.Yes)
        Else
            q(0).JointWop = Enums.JointWop.None
            setJointWop(1, PrivoVex.Enums.JointWop.None)
        End If

        init -= 1

        recalc()
    End Sub
    ''' <summary>
    ''' The partner's waiver is mirrored back to the applicant. The resulting cSpouseWaiver event
    ''' calls setJointWop(1, ...), which finds sSpouseWaiver already matching, so the exchange ends
    ''' after one round.
    ''' </summary>
    Private Sub sSpouseWaiver_CheckChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles sSpouseWaiver.CheckedChanged

        init += 1
        If sSpouseWaiver.Checked = True Then
            q(1).JointWop = Enums.JointWop.Yes
            setJointWop(0, PrivoVex.Enums.JointWop.Yes)
        Else
            q(1).JointWop = Enums.JointWop.None
            setJointWop(0, PrivoVex.Enums.JointWop.None)
        End If
        init -= 1

        recalc()
    End Sub


    ''' <summary>
    ''' Applicant security is stored in q(0) and pushed to the partner's box through setSecurity(1,
    ''' ...).
    ''' </summary>
    Private Sub cSpouseSecurity_CheckChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cSpouseSecurity.CheckedChanged

        init += 1

        If cSpouseSecurity.Checked = True Then
            q(0).Security = Enums.Security.Yes
            setSecurity(1, PrivoVex.Enums.Security.Yes)
        Else
            q(0).Security = Enums.Security.None
            setSecurity(1, PrivoVex.Enums.Security.None)
        End If

        init -= 1

        recalc()
    End Sub

    ''' <summary>
    ''' Partner-side security changes update q(1) only, and the applicant's value is left as it is.
    ''' </summary>
    Private Sub sSpouseSecurity_CheckChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles sSpouseSecurity.CheckedChanged

        init += 1
        If sSpouseSecurity.Checked = True Then
            q(1).Security = Enums.Security.Yes

        Else
            q(1).Security = Enums.Security.None

        End If
        init -= 1

        recalc()
    End Sub
    ''' <summary>
    ''' Checked maps to Hhc.Professional and cleared maps to Hhc.Basic. The partner is given the
    ''' same value.
    ''' </summary>
    Private Sub cPsb_CheckChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cPsb.CheckedChanged

        init += 1
        If cPsb.Checked = True Then
            q(0).Hhc = Enums.Hhc.Professional
            setHhc(1, Enums.Hhc.Professional)
        Else
            q(0).Hhc = Enums.Hhc.Basic
            setHhc(1, Enums.Hhc.Basic)
        End If
        init -= 1
        recalc()
    End Sub

    ''' <summary>
    ''' Applicant shared care goes to q(0) and then to the partner through setSharedCare(1, ...).
    ''' </summary>
    Private Sub cSpouseShared_CheckChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cSpouseShared.CheckedChanged
        init += 1
        If cSpouseShared.Checked = True Then
            q(0).SharedCare = Enums.SharedCare.Yes
            setSharedCare(1, PrivoVex.Enums.SharedCare.Yes)
        Else
            q(0).SharedCare = Enums.SharedCare.None
            setSharedCare(1, PrivoVex.Enums.SharedCare.None)
        End If
        init -= 1
        recalc()
    End Sub

    ''' <summary>
    ''' The partner's shared care is copied back to the applicant. The two-way exchange settles once
    ''' both boxes hold the same state.
    ''' </summary>
    Private Sub sSpouseShared_CheckChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles sSpouseShared.CheckedChanged
        init += 1
        If sSpouseShared.Checked = True Then
            q(1).SharedCare = Enums.SharedCare.Yes
            setSharedCare(0, PrivoVex.Enums.SharedCare.Yes)
        Else
            q(1).SharedCare = Enums.SharedCare.None
            setSharedCare(0, PrivoVex.Enums.SharedCare.None)
        End If
        init -= 1
        recalc()
    End Sub

    ''' <summary>
    ''' The partnership check box maps to Partnership Yes or None for the applicant, and the partner
    ''' is given the same value.
    ''' </summary>
    Private Sub cPartnership_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cPartnership.CheckedChanged
        init += 1
        If cPartnership.Checked = True Then
            q(0).Partnership = Enums.Partnership.Yes
            setPartnership(1, PrivoVex.Enums.Partnership.Yes)
        Else
            q(0).Partnership = Enums.Partnership.None
            setPartnership(1, PrivoVex.Enums.Partnership.None)
        End If
        init -= 1
        recalc()
    End Sub

#Region "Sex & Rateclass Stuff"

    ''' <summary>
    ''' The partner is given the opposite sex. Choosing Male for the applicant calls setSex(1,
    ''' Female), and choosing Female calls setSex(1, Male).
    ''' </summary>
    Private Sub cSexMale_CheckChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cSexMale.CheckedChanged
        If cSexMale.Checked = False Then Exit Sub

        init += 1
        q(0).Sex = Enums.Sex.Male
        setSex(1, Enums.Sex.Female)


        init -= 1
        recalc()

    End Sub

    Private Sub cSexFemale_CheckChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cSexFemale.CheckedChanged
        If cSexFemale.Checked = False Then Exit Sub

        init += 1
        q(0).Sex = Enums.Sex.Female
        setSex(1, Enums.Sex.Male)

        init -= 1
        recalc()
    End Sub


    ''' <summary>
    ''' Partner sex changes touch only q(1). sSexMale is also wired to
    ''' sRateclassClassPreferred_CheckChanged, and sSexFemale to sRateclassClassSelect_CheckChanged,
    ''' so those handlers run on a sex change as well.
    ''' </summary>
    Private Sub sSexMale_CheckChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles sSexMale.CheckedChanged
        If sSexMale.Checked = False Then Exit Sub

        init += 1
        q(1).Sex = Enums.Sex.Male
        init -= 1

        recalc()
    End Sub
    Private Sub sSexFemale_CheckChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles sSexFemale.CheckedChanged
        If sSexFemale.Checked = False Then Exit Sub
        init += 1
        q(1).Sex = Enums.Sex.Female
        init -= 1
        recalc()
    End Sub

    ''' <summary>
    ''' This also handles sSexMale.CheckedChanged, so it can run when the sex changes. The guard on
    ''' sRateclassPreferred means it re-stores Preferred and recalculates again only when Preferred
    ''' is already the checked class.
    ''' </summary>
    Private Sub sRateclassClassPreferred_CheckChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles sRateclassPreferred.CheckedChanged, sSexMale.CheckedChanged
        If sRateclassPreferred.Checked = False Then Exit Sub
        init += 1
        q(1).Rateclass = Enums.Rateclass.Preferred
        init -= 1
        recalc()
    End Sub

    ''' <summary>
    ''' This also handles sSexFemale.CheckedChanged. It acts only when Select is the checked rate
    ''' class, re-storing Select and adding one more recalc.
    ''' </summary>
    Private Sub sRateclassClassSelect_CheckChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles sRateclassSelect.CheckedChanged, sSexFemale.CheckedChanged
        If sRateclassSelect.Checked = False Then Exit Sub
        init += 1
        q(1).Rateclass = Enums.Rateclass.Select
        init -= 1
        recalc()
    End Sub

    Private Sub sRateclassClassI_CheckChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles sRateclassClassI.CheckedChanged
        If sRateclassClassI.Checked = False Then Exit Sub
        init += 1
        q(1).Rateclass = Enums.Rateclass.ClassI
        init -= 1
        recalc()
    End Sub

    Private Sub sRateclassClassII_CheckChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles sRateclassClassII.CheckedChanged
        If sRateclassClassII.Checked = False Then Exit Sub
        init += 1
        q(1).Rateclass = Enums.Rateclass.ClassII
        init -= 1
        recalc()
    End Sub

    ''' <summary>
    ''' Partner payment mode changes update q(1) only. They still call TargetPremiumChangeMode
    ''' inside the init bracket, just as the applicant side does.
    ''' </summary>
    Private Sub sModeAnnual_CheckChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles sModeAnnual.CheckedChanged
        If sModeAnnual.Checked = False Then Exit Sub
        init += 1
        q(1).Mode = Enums.Mode.Annual
        TargetPremiumChangeMode()
        init -= 1
        recalc()
    End Sub

    Private Sub sModeSemiAnnual_CheckChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles sModeSemiAnnual.CheckedChanged
        If sModeSemiAnnual.Checked = False Then Exit Sub
        init += 1
        q(1).Mode = Enums.Mode.SemiAnnual
        TargetPremiumChangeMode()
        init -= 1
        recalc()
    End Sub

    Private Sub sModeQuarterly_CheckChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles sModeQuarterly.CheckedChanged
        If sModeQuarterly.Checked = False Then Exit Sub
        init += 1
        q(1).Mode = Enums.Mode.Quarterly
        TargetPremiumChangeMode()
        init -= 1
        recalc()
    End Sub

    Private Sub sModeMonthly_CheckChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles sModeMonthly.CheckedChanged
        If sModeMonthly.Checked = False Then Exit Sub
        init += 1
        q(1).Mode = Enums.Mode.Monthly
        TargetPremiumChangeMode()
        init -= 1
        recalc()
    End Sub

    ''' <summary>
    ''' Partner benefit period handlers set q(1).BenefitPeriod only, so the partner may end up
    ''' differing from the applicant.
    ''' </summary>
    Private Sub sBenefitYears2_CheckChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles sBenefitPeriodYears2.CheckedChanged
        If sBenefitPeriodYears2.Checked = False Then Exit Sub
        init += 1
        q(1).BenefitPeriod = Enums.BenefitPeriod.Years2

        init -= 1
        recalc()
    End Sub

    Private Sub sBenefitYears3_CheckChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles sBenefitPeriodYears3.CheckedChanged
        If sBenefitPeriodYears3.Checked = False Then Exit Sub
        init += 1
        q(1).BenefitPeriod = Enums.BenefitPeriod.Years3

        init -= 1
        recalc()
    End Sub

    Private Sub sBenefitYears4_CheckChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles sBenefitPeriodYears4.CheckedChanged
        If sBenefitPeriodYears4.Checked = False Then Exit Sub
        init += 1
        q(1).BenefitPeriod = Enums.BenefitPeriod.Years4

        init -= 1
        recalc()
    End Sub

    Private Sub sBenefitYears5_CheckChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles sBenefitPeriodYears5.CheckedChanged
        If sBenefitPeriodYears5.Checked = False Then Exit Sub
        init += 1
        q(1).BenefitPeriod = Enums.BenefitPeriod.Years5

        init -= 1
        recalc()
    End Sub

    Private Sub sBenefitYears6_CheckChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles sBenefitPeriodYears6.CheckedChanged
        If sBenefitPeriodYears6.Checked = False Then Exit Sub
        init += 1
        q(1).BenefitPeriod = Enums.BenefitPeriod.Years6

        init -= 1
        recalc()
    End Sub


    Private Sub sBenefitUseMLB_CheckChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles sBenefitPeriodUseMLB.CheckedChanged
        If sBenefitPeriodUseMLB.Checked = False Then Exit Sub
        init += 1
        q(1).BenefitPeriod = Enums.BenefitPeriod.UseMLB
        init -= 1
        recalc()
    End Sub


    ''' <summary>
    ''' Partner waiting period changes set q(1).Elim only, with no forced repaint as on cElimDays0.
    ''' </summary>
    Private Sub sElimDays0_CheckChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles sElimDays0.CheckedChanged
        If sElimDays0.Checked = False Then Exit Sub

        init += 1
        q(1).Elim = Enums.Elim.Days0

        init -= 1
        recalc()
    End Sub
    Private Sub sElimDays30_CheckChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles sElimDays30.CheckedChanged
        If sElimDays30.Checked = False Then Exit Sub

        init += 1
        q(1).Elim = Enums.Elim.Days30

        init -= 1
        recalc()
    End Sub
    Private Sub sElimDays60_CheckChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles sElimDays60.CheckedChanged
        If sElimDays60.Checked = False Then Exit Sub

        init += 1
        q(1).Elim = Enums.Elim.Days60

        init -= 1
        recalc()
    End Sub
    Private Sub sElimDays90_CheckChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles sElimDays90.CheckedChanged
        If sElimDays90.Checked = False Then Exit Sub

        init += 1
        q(1).Elim = Enums.Elim.Days90

        init -= 1
        recalc()
    End Sub
    Private Sub sElimDays180_CheckChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles sElimDays180.CheckedChanged
        If sElimDays180.Checked = False Then Exit Sub

        init += 1
        q(1).Elim = Enums.Elim.Days180

        init -= 1
        recalc()
    End Sub
    ''' <summary>
    ''' Like every handler in this group, this lowers init before calling recalc, the same order
    ''' used throughout the class.
    ''' </summary>
    Private Sub sElimDays365_CheckChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles sElimDays365.CheckedChanged
        If sElimDays365.Checked = False Then Exit Sub

        init += 1
        q(1).Elim = Enums.Elim.Days365

        init -= 1
        recalc()
    End Sub

#End Region

End Class
