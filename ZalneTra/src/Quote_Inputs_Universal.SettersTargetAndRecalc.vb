Option Explicit On
Partial Public Class Quote_Inputs_Universal
    Inherits DevExpress.XtraEditors.XtraUserControl


#Region "get/set controls"
    ''' <summary>
    ''' The client's waiver choice is also passed to the spouse setter. Because init is raised, any
    ''' recalc inside setHhcElimWaiver is skipped, so one recalc at the end rates both people.
    ''' </summary>
    Private Sub cZeroDay_CheckChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cHhcElimWaiver.CheckedChanged
        init += 1
        If cHhcElimWaiver.Checked = True Then
            q(Client).HhcElimWaiver = MoORateEngine.Enums.HhcElimWaiver.Yes
            setHhcElimWaiver(Spouse, MoORateEngine.Enums.HhcElimWaiver.Yes)
        Else
            q(Client).HhcElimWaiver = MoORateEngine.Enums.HhcElimWaiver.None
            setHhcElimWaiver(Spouse, MoORateEngine.Enums.HhcElimWaiver.None)
        End If
        init -= 1
        recalc()
    End Sub

    ''' <summary>
    ''' Unlike the client handler, this changes only the spouse and passes nothing to the client.
    ''' </summary>
    Private Sub sZeroDay_CheckChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sHhcElimWaiver.CheckedChanged
        init += 1
        If sHhcElimWaiver.Checked = True Then
            q(Spouse).HhcElimWaiver = MoORateEngine.Enums.HhcElimWaiver.Yes
        Else
            q(Spouse).HhcElimWaiver = MoORateEngine.Enums.HhcElimWaiver.None
        End If
        init -= 1
        recalc()
    End Sub

    Private Sub sNonforfeitureSBP_CheckChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sNfo.CheckedChanged
        init += 1
        If sNfo.Checked = True Then
            q(Spouse).Nfo = MoORateEngine.Enums.Nfo.Yes
        Else
            q(Spouse).Nfo = MoORateEngine.Enums.Nfo.None
        End If
        init -= 1
        recalc()
    End Sub

    ''' <summary>
    ''' The four sRop boxes act as one choice. Only the box that becomes checked does anything, so
    ''' unchecking the previous box causes no second recalc.
    ''' </summary>
    Private Sub sRopNone_CheckChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sRopNone.CheckedChanged
        If sRopNone.Checked = True Then
            init += 1
            q(Spouse).Rop = MoORateEngine.Enums.Rop.None
            init -= 1
            recalc()
        End If
    End Sub

    Private Sub sRopMmbX3LessClaims_CheckChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sRopMmbX3LessClaims.CheckedChanged
        If sRopMmbX3LessClaims.Checked = True Then
            init += 1
            q(Spouse).Rop = MoORateEngine.Enums.Rop.MmbX3LessClaims
            init -= 1
            recalc()
        End If
    End Sub

    Private Sub sRopLessClaims_CheckChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sRopLessClaims.CheckedChanged
        If sRopLessClaims.Checked = True Then
            init += 1
            q(Spouse).Rop = MoORateEngine.Enums.Rop.LessClaims
            init -= 1
            recalc()
        End If
    End Sub

    Private Sub sRopBeforeAge65_CheckChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sRopBeforeAge65.CheckedChanged
        If sRopBeforeAge65.Checked = True Then
            init += 1
            q(Spouse).Rop = MoORateEngine.Enums.Rop.BeforeAge65
            init -= 1
            recalc()
        End If
    End Sub


    ''' <summary>
    ''' A checked box means Professional home care and an unchecked box means Basic, the same
    ''' mapping setHhc uses in the other direction.
    ''' </summary>
    Private Sub sPsb_CheckChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sPsb.CheckedChanged
        init += 1
        If sPsb.Checked = True Then
            q(Spouse).Hhc = MoORateEngine.Enums.Hhc.Professional
        Else
            q(Spouse).Hhc = MoORateEngine.Enums.Hhc.Basic
        End If
        init -= 1
        recalc()
    End Sub


    ''' <summary>
    ''' Changes only the spouse's partnership flag. setPartnership is the path that also sets the
    ''' checkbox.
    ''' </summary>
    Private Sub sPartnership_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sPartnership.CheckedChanged
        init += 1
        If sPartnership.Checked = True Then
            q(Spouse).Partnership = MoORateEngine.Enums.Partnership.Yes
        Else
            q(Spouse).Partnership = MoORateEngine.Enums.Partnership.None
        End If
        init -= 1
        recalc()
    End Sub


    ''' <summary>
    ''' Stores the value and mirrors it onto the person's Psb checkbox. The checkbox's own
    ''' CheckedChanged handler then fires, but its recalc is skipped because init is raised. Hhc
    ''' values other than Basic and Professional leave the checkbox unchanged.
    ''' </summary>
    Private Sub setHhc(ByVal cs As Integer, ByVal v As MoORateEngine.Enums.Hhc)
        init += 1
        Select Case cs
            Case Client
                q(Client).Hhc = v
                Select Case v
                    Case MoORateEngine.Enums.Hhc.Basic
                        cPsb.Checked = False
                    Case MoORateEngine.Enums.Hhc.Professional
                        cPsb.Checked = True
                End Select
            Case Spouse
                q(Spouse).Hhc = v
                Select Case v
                    Case MoORateEngine.Enums.Hhc.Basic
                        sPsb.Checked = False
                    Case MoORateEngine.Enums.Hhc.Professional
                        sPsb.Checked = True
                End Select
        End Select
        init -= 1
        recalc()
    End Sub

    ''' <summary>
    ''' Stores the maximum lifetime benefit and shows it with the format given. For example, 150000
    ''' is shown as "$ 150,000".
    ''' </summary>
    Private Sub setMlb(cs As Integer, v As Decimal)
        init += 1
        Select Case cs
            Case Client
                q(cs).Mlb = v
                cMlb.Text = Format(v, "$ #,##0")
            Case Spouse
                q(cs).Mlb = v
                sMlb.Text = Format(v, "$ #,##0")
        End Select
        init -= 1
        recalc()
    End Sub

    ''' <summary>
    ''' Finds the combo position of v. If several positions match, the last one wins. If v is not in
    ''' the list, it falls back to the first item and stores that item in q, so q and the combo
    ''' always agree.
    ''' </summary>
    Private Sub setAlfOption(ByVal cs As Integer, ByVal v As MoORateEngine.Enums.AlfOption)
        init += 1
        Dim item As Integer
        Dim found As Boolean = False
        ' The bound comes from cAlf's item count and is used for both people, so sAlf is expected
        ' to hold the same list in the same order.
        For i As Integer = 0 To cAlf.Properties.Items.Count - 1
            If aAlfItems(i) = v Then
                found = True
                item = i
            End If
        Next
        If found = False Then
            v = aAlfItems(0)
            item = 0
        End If

        Select Case cs
            Case Client
                q(cs).AlfOption = v
                cAlf.SelectedIndex = item
            Case Spouse
                q(cs).AlfOption = v
                sAlf.SelectedIndex = item
        End Select
        init -= 1
        recalc()
    End Sub


    ''' <summary>
    ''' Same lookup and fallback as setAlfOption, with the bound taken from cHhc for both people.
    ''' </summary>
    Private Sub setHhcOption(ByVal cs As Integer, ByVal v As MoORateEngine.Enums.HhcOption)
        init += 1

        Dim item As Integer
        Dim found As Boolean = False
        For i As Integer = 0 To cHhc.Properties.Items.Count - 1
            If aHhcPercentItems(i) = v Then
                found = True
                item = i
            End If
        Next
        If found = False Then
            v = aHhcPercentItems(0)
            item = 0
        End If

        Select Case cs
            Case Client
                q(cs).HhcOption = v
                cHhc.SelectedIndex = item
            Case Spouse
                q(cs).HhcOption = v
                sHhc.SelectedIndex = item
        End Select
        init -= 1
        recalc()
    End Sub

    ''' <summary>
    ''' The product is shared: both people always get the same value, whatever cs is.
    ''' </summary>
    Friend Sub setProduct(cs As Integer, v As MoORateEngine.Enums.Product)
        init += 1
        ' Disables target premium before the product changes.
        disableTargetPremium()

        Dim item As Integer
        Dim found As Boolean = False
        For i As Integer = 0 To Product.Properties.Items.Count - 1
            If aProductItems(i) = v Then
                found = True
                item = i
            End If
        Next
        If found = False Then
            v = aProductItems(0)
            item = 0
        End If
        ' initproduct marks that the selection change below comes from code and not from the user.
        initproduct += 1
        Product.SelectedIndex = item
        initproduct -= 1
        q(Client).Product = v
        q(Spouse).Product = v
        ' changeProduct is called with the client's state and runs under the raised init, so any
        ' recalc it triggers is skipped until the final one.
        changeProduct(q(Client).State, v)
        init -= 1
        recalc()
    End Sub

    ''' <summary>
    ''' For the spouse, only BothInsured is mirrored onto a checkbox; the other values are stored in
    ''' q only.
    ''' </summary>
    Private Sub setPartners(ByVal cs As Integer, v As MoORateEngine.Enums.Partners)
        init += 1
        disableTargetPremium()
        Select Case cs
            Case Client
                q(Client).Partners = v
                Select Case v
                    Case MoORateEngine.Enums.Partners.BothInsured
                        cPartnersBothInsured.Checked = True
                    Case MoORateEngine.Enums.Partners.OneInsured
                        cPartnersOneInsured.Checked = True
                    Case MoORateEngine.Enums.Partners.None
                        cPartnersNone.Checked = True
                End Select
            Case Spouse
                q(Spouse).Partners = v
                Select Case v
                    Case MoORateEngine.Enums.Partners.BothInsured
                        sPartnersBothInsured.Checked = True
                End Select
        End Select
        ' setQuoteType and SpouseChangeCheck run before the single recalc, so recalc sees their
        ' effect on the quote.
        setQuoteType()
        SpouseChangeCheck()
        init -= 1
        recalc()
    End Sub

    ''' <summary>
    ''' Stores the partnership flag and mirrors it onto the person's checkbox. Values other than
    ''' None and Yes leave the checkbox unchanged.
    ''' </summary>
    Private Sub setPartnership(ByVal cs As Integer, ByVal v As MoORateEngine.Enums.Partnership)
        init += 1
        Select Case cs
            Case Client
                q(Client).Partnership = v
                Select Case v
                    Case MoORateEngine.Enums.Partnership.None
                        cPartnership.Checked = False
                    Case MoORateEngine.Enums.Partnership.Yes
                        cPartnership.Checked = True
                End Select
            Case Spouse
                q(Spouse).Partnership = v
                Select Case v
                    Case MoORateEngine.Enums.Partnership.None
                        sPartnership.Checked = False
                    Case MoORateEngine.Enums.Partnership.Yes
                        sPartnership.Checked = True
                End Select
        End Select
        init -= 1
        recalc()
    End Sub

#End Region

    ''' <summary>
    ''' Rounds d down to a multiple of inc. For example, d=5775 and inc=50 give 5775/50 = 115.5, so
    ''' the result is 115 × 50 = 5750, while 5800 is returned unchanged. inc must not be zero.
    ''' </summary>
    Private Function roundfloor(ByVal d As Decimal, ByVal inc As Decimal) As Decimal
        If d / inc = Int(d / inc) Then
            Return d
        Else
            Return Int(d / inc) * inc
        End If
    End Function


    ''' <summary>
    ''' Raises bak.Mmb from themin in theinc steps until the engine rates without an error code,
    ''' giving the lowest valid benefit. For example, if 1500 errors and 1550 does not, the result
    ''' is 1550. If no value rates, it stops at themax or beyond. It leaves bak.Mmb at the returned
    ''' value.
    ''' </summary>
    Private Function getTargetMin(ByVal themin As Decimal, ByVal themax As Decimal, ByVal theinc As Decimal, bak As MoORateEngine.Inputs) As Decimal
        bak.Mmb = themin
        Dim o As MoORateEngine.Outputs
        o = re.Calculate(bak, False)
        ' themin < themax bounds the walk, so an engine that always errors cannot loop forever.
        While themin < themax AndAlso o.ErrorMessage.Code <> MoORateEngine.Err.None
            themin += theinc
            bak.Mmb = themin
            o = re.Calculate(bak, False)
        End While
        Return themin
    End Function

    ''' <summary>
    ''' The mirror of getTargetMin: it lowers bak.Mmb from themax until it rates, giving the highest
    ''' valid benefit, and it stops at themin.
    ''' </summary>
    Private Function getTargetMax(ByVal themin As Decimal, ByVal themax As Decimal, ByVal theinc As Decimal, bak As MoORateEngine.Inputs) As Decimal
        bak.Mmb = themax
        Dim o As MoORateEngine.Outputs
        o = re.Calculate(bak, False)
        While themin < themax AndAlso o.ErrorMessage.Code <> MoORateEngine.Err.None
            themax -= theinc
            bak.Mmb = themax
            o = re.Calculate(bak, False)
        End While
        Return themax
    End Function


    ''' <summary>
    ''' Bisection over Mmb to find the benefit whose modal premium matches targetpremium. Premium is
    ''' assumed to rise with Mmb, because a premium that is too high moves the upper bound down. The
    ''' probing changes only bak, so inp.Mmb keeps the current benefit and is used as the fallback.
    ''' </summary>
    Private Function targetRecalcClients(ByVal inp As MoORateEngine.Inputs, ByVal targetpremium As Decimal) As Decimal
        ' A target of zero means no target for this person, so the current benefit is returned
        ' unchanged.
        If targetpremium = 0 Then Return inp.Mmb

        Dim bak As New MoORateEngine.Inputs
        bak.Copy(inp)

        Dim o As MoORateEngine.Outputs = re.Calculate(bak, False)
        Dim omin As MoORateEngine.Outputs
        Dim omax As MoORateEngine.Outputs
        Dim themin, themax, theinc As Decimal
        ' The search is limited to Mmb values from 1500 to 10000.
        themin = 1500
        themax = 10000
        Dim result As Decimal = bak.Mmb
        ' With UseMLB the step is 50. Because 1500 is a multiple of 50 and the midpoints are
        ' rounded down with roundfloor, every probed Mmb stays on a multiple of 50.
        theinc = 1
        If bak.BenefitPeriod = MoORateEngine.Enums.BenefitPeriod.UseMLB Then
            theinc = 50
        End If

        ' Narrows the range to the benefits the engine can rate; the upper search starts from the
        ' new minimum.
        themin = getTargetMin(themin, themax, theinc, bak)
        themax = getTargetMax(themin, themax, theinc, bak)
        bak.Mmb = themin
        ' Probing starts from the lowest valid benefit.
        o = re.Calculate(bak, False)

        ' Worked trace with step 1: start at 1500, with a premium below the target. themin stays
        ' 1500, the next probe is Int(11500/2) = 5750, and if that premium is too high then themax
        ' = 5750 and the next probe is 3625. The loop ends on an exact premium match or when the
        ' bounds are no more than one step apart.
        While o.Total.Modal <> targetpremium AndAlso themax - themin > theinc
            If o.Total.Modal > targetpremium Then
                themax = bak.Mmb
            Else
                themin = bak.Mmb
            End If

            ' UseMLB midpoints are rounded down to the 50 step; other midpoints are truncated to
            ' whole units.
            If bak.BenefitPeriod = MoORateEngine.Enums.BenefitPeriod.UseMLB Then
                bak.Mmb = roundfloor((themin + themax) / 2, theinc)
            Else
                bak.Mmb = Int((themin + themax) / 2)
            End If
            o = re.Calculate(bak, False)
        End While

        omax = Nothing
        omin = Nothing
        ' A gap still wider than one step means the loop stopped on an exact match, so the last
        ' probed Mmb is the answer. Otherwise, the endpoint whose premium is closer to the target
        ' is chosen.
        If themax - themin > theinc Then
            result = bak.Mmb
        Else
            bak.Mmb = themin
            omin = re.Calculate(bak, False)
            bak.Mmb = themax
            omax = re.Calculate(bak, False)
            ' On a tie, themax is chosen.
            If Math.Abs(omin.Total.Modal - targetpremium) < Math.Abs(omax.Total.Modal - targetpremium) Then
                ' If the chosen endpoint gave no premium (zero), the original benefit is kept and
                ' not replaced by an unratable one.
                If omin.Total.Modal = 0 Then
                    result = inp.Mmb
                Else
                    result = themin
                End If
            Else
                If omax.Total.Modal = 0 Then
                    result = inp.Mmb
                Else
                    result = themax
                End If
            End If
        End If

        Return result
    End Function


    ''' <summary>
    ''' Finds one Mmb, used for both people, whose client plus spouse modal premiums match the
    ''' combined target. The step size comes from the client's benefit period only, and the result
    ''' falls back to the client's current Mmb.
    ''' </summary>
    Private Function targetRecalcCombined(ByVal cinp As MoORateEngine.Inputs, ByVal sinp As MoORateEngine.Inputs, ByVal ttargetpremium As Decimal) As Decimal
        ' A zero combined target keeps the client's current Mmb, which recalc then applies to both
        ' people.
        If ttargetpremium = 0 Then Return cinp.Mmb

        Dim cbak As New MoORateEngine.Inputs
        Dim sbak As New MoORateEngine.Inputs
        cbak.Copy(cinp)
        sbak.Copy(sinp)

        Dim co As MoORateEngine.Outputs = re.Calculate(cbak, False)
        Dim so As MoORateEngine.Outputs = re.Calculate(sbak, False)

        Dim comin As MoORateEngine.Outputs
        Dim somin As MoORateEngine.Outputs
        Dim comax As MoORateEngine.Outputs
        Dim somax As MoORateEngine.Outputs

        Dim themin, themax, theinc As Decimal
        themin = 1500
        themax = 10000
        Dim result As Decimal = cbak.Mmb
        theinc = 1
        If cbak.BenefitPeriod = MoORateEngine.Enums.BenefitPeriod.UseMLB Then
            theinc = 50
        End If


        ' The valid range must rate without error for both people at the same Mmb, so each bound
        ' moves until both engines succeed.
        cbak.Mmb = themin
        co = re.Calculate(cbak, False)
        sbak.Mmb = themin
        so = re.Calculate(sbak, False)
        While themin < themax AndAlso (co.ErrorMessage.Code <> MoORateEngine.Err.None OrElse so.ErrorMessage.Code <> MoORateEngine.Err.None)
            themin += theinc
            cbak.Mmb = themin
            co = re.Calculate(cbak, False)
            sbak.Mmb = themin
            so = re.Calculate(sbak, False)
        End While

        cbak.Mmb = themax
        co = re.Calculate(cbak, False)
        sbak.Mmb = themax
        so = re.Calculate(sbak, False)
        While themin < themax AndAlso (co.ErrorMessage.Code <> MoORateEngine.Err.None OrElse so.ErrorMessage.Code <> MoORateEngine.Err.None)
            themax -= theinc
            cbak.Mmb = themax
            co = re.Calculate(cbak, False)
            sbak.Mmb = themax
            so = re.Calculate(sbak, False)
        End While

        ' The two checks below handle targets outside the valid range. If the sum at the minimum
        ' already reaches the target, the minimum is the answer. If the sum at the maximum does
        ' not exceed the target, the maximum is the answer. In both cases the range collapses to
        ' that value and bisection is skipped. Both checks require both premiums to be above zero.
        Dim blnConverged As Boolean = True
        cbak.Mmb = themin
        sbak.Mmb = themin
        co = re.Calculate(cbak, False)
        so = re.Calculate(sbak, False)
        If co.Total.Modal > 0 AndAlso so.Total.Modal > 0 AndAlso co.Total.Modal + so.Total.Modal >= ttargetpremium Then
            blnConverged = False
            result = themin
            themax = themin
        End If

        cbak.Mmb = themax
        sbak.Mmb = themax
        co = re.Calculate(cbak, False)
        so = re.Calculate(sbak, False)
        If co.Total.Modal > 0 AndAlso so.Total.Modal > 0 AndAlso co.Total.Modal + so.Total.Modal <= ttargetpremium Then
            blnConverged = False
            result = themax
            themin = themax
        End If

        ' Bisection runs only when the target lies strictly between the sums at the two bounds.
        If blnConverged Then
            cbak.Mmb = themin
            sbak.Mmb = themin
            co = re.Calculate(cbak, False)
            so = re.Calculate(sbak, False)

            ' Same bisection as targetRecalcClients, but it compares the sum of both premiums and
            ' sets both people to the same midpoint. Bounds are moved using the client's probed
            ' Mmb.
            While co.Total.Modal + so.Total.Modal <> ttargetpremium AndAlso themax - themin > theinc
                If co.Total.Modal + so.Total.Modal > ttargetpremium Then
                    themax = cbak.Mmb
                Else
                    themin = cbak.Mmb
                End If

                ' Each person's midpoint is rounded according to that person's own benefit period.
                If cbak.BenefitPeriod = MoORateEngine.Enums.BenefitPeriod.UseMLB Then
                    cbak.Mmb = roundfloor((themin + themax) / 2, theinc)
                Else
                    cbak.Mmb = Int((themin + themax) / 2)
                End If
                If sbak.BenefitPeriod = MoORateEngine.Enums.BenefitPeriod.UseMLB Then
                    sbak.Mmb = roundfloor((themin + themax) / 2, theinc)
                Else
                    sbak.Mmb = Int((themin + themax) / 2)
                End If
                co = re.Calculate(cbak, False)
                so = re.Calculate(sbak, False)
            End While
        End If


        somax = Nothing
        comin = Nothing
        somin = Nothing
        comax = Nothing
        ' When the bounds are more than 1 apart, the last probed client Mmb is returned.
        ' Otherwise, the endpoint whose combined premium is nearer the target is chosen.
        If themax - themin > 1 Then
            result = cbak.Mmb
        Else
            cbak.Mmb = themin
            sbak.Mmb = themin
            comin = re.Calculate(cbak, False)
            somin = re.Calculate(sbak, False)
            cbak.Mmb = themax
            sbak.Mmb = themax
            comax = re.Calculate(cbak, False)
            somax = re.Calculate(sbak, False)
            If Math.Abs((comin.Total.Modal + somin.Total.Modal) - ttargetpremium) < Math.Abs((comax.Total.Modal + somax.Total.Modal) - ttargetpremium) Then
                ' If either person has no premium at the chosen endpoint, the client's original
                ' Mmb is returned instead.
                If comin.Total.Modal = 0 Or somin.Total.Modal = 0 Then
                    result = cinp.Mmb
                Else
                    result = themin
                End If
            Else
                If comax.Total.Modal = 0 Or somax.Total.Modal = 0 Then
                    result = cinp.Mmb
                Else
                    result = themax
                End If
            End If
        End If

        Return result
    End Function
#Region "recalc"
    ''' <summary>
    ''' Central recalculation. It runs the target premium search and copies q into v. Then it
    ''' validates birthdates, rates each person for the current quote type and applies the partners
    ''' rule. It shows the premiums or error icons, refreshes the dependent controls and grid, and
    ''' finally writes any target-driven Mmb back to the controls.
    ''' </summary>
    Private Sub recalc()
        ' init is an Integer read as a Boolean, so any nonzero count skips the whole
        ' recalculation.
        If init Then Exit Sub

        ' A suppressed recalc skips this line too, so the quote is marked modified only when a
        ' recalculation actually runs.
        If IsNothing(MainformRef) = False Then
            MainformRef.updateModifiedDateofActiveQuote()
        End If
        'Save for Targeted Premiums
        Dim bakcmmb As Decimal = q(Client).Mmb
        ' The pre-search benefits are kept so the later write-back can tell whether the search
        ' changed them.
        Dim bakscmmb As Decimal = q(Spouse).Mmb

        'Targeted Premiums
        If tpd IsNot Nothing Then
            ' Clients mode searches each person against their own target. Combined mode searches
            ' one shared Mmb against the total target.
            If tpd.targetPremiumOption = TargetPremiumData.TargetPremiumOptionEnum.Clients Then
                q(Client).Mmb = targetRecalcClients(q(Client), tpd.cPremium)
                q(Spouse).Mmb = targetRecalcClients(q(Spouse), tpd.sPremium)
            ElseIf tpd.targetPremiumOption = TargetPremiumData.TargetPremiumOptionEnum.Combined Then
                Dim dblmmb As Decimal
                dblmmb = 0
                ' dblmmb is set to 0 first and is then always replaced by the search result.
                dblmmb = targetRecalcCombined(q(Client), q(Spouse), tpd.tPremium)
                q(Client).Mmb = dblmmb
                q(Spouse).Mmb = dblmmb
            End If
        End If


        ' Fresh Inputs objects are built on each pass and filled from q below.
        v(Client) = New MoORateEngine.Inputs
        v(Spouse) = New MoORateEngine.Inputs
        ' The person flag is set on q before copying, so the engine and the debug window can tell
        ' the two people apart.
        q(Client).Client = MoORateEngine.Enums.Client.Client
        q(Spouse).Client = MoORateEngine.Enums.Client.Spouse

        v(Client).Copy(q(Client))
        v(Spouse).Copy(q(Spouse))

        ' Previous error codes and messages are cleared before the birthdate checks and rating, so
        ' stale errors do not carry over.
        o(Client).ResetErrorCode()
        o(Spouse).ResetErrorCode()
        ResetErrorMessage()
        validateBirthdateAge()
        checkBirthdateTextColor(cBirthdate)
        checkBirthdateTextColor(sBirthdate)
        checkSavedImage()

        Select Case qt
            ' Single-insured quote: the spouse is still calculated but then reset, so the spouse
            ' premium is zero and the combined total equals the client premium.
            Case MoORateEngine.Enums.QuoteType.One

                o(Client) = re.Calculate(v(Client), False)
                o(Spouse) = re.Calculate(v(Spouse), False)
                ' o(Spouse) is reset here, after Calculate returns.
                o(Spouse).Reset()
                o(Spouse).ResetErrorCode()
                ' The partners check runs only when the engine itself reported no error, so an
                ' engine error is never overwritten.
                If o(Client).ErrorMessage.Code = MoORateEngine.Err.None Then
                    o(Client).ErrorMessage.Code = checkForPartnersErrors(v(Client), v(Spouse))
                    o(Client).ErrorMessage.Text = re.getErrorMessage(o(Client).ErrorMessage.Code)
                End If
                UpdateErrorMessage(Client, o(Client).ErrorMessage)
                ' Resetting an output with an error zeroes its premium, which the display code
                ' below turns into the error icon.
                If o(Client).ErrorMessage.Code <> MoORateEngine.Err.None Then o(Client).Reset()

            Case MoORateEngine.Enums.QuoteType.Two

                o(Client) = re.Calculate(v(Client), False)
                o(Spouse) = re.Calculate(v(Spouse), False)
                ' The partners check runs only when both engine results are clean, and its outcome
                ' is copied to both people so they share one code and text.
                If o(Client).ErrorMessage.Code = MoORateEngine.Err.None And o(Spouse).ErrorMessage.Code = MoORateEngine.Err.None Then
                    o(Client).ErrorMessage.Code = checkForPartnersErrors(v(Client), v(Spouse))
                    o(Client).ErrorMessage.Text = re.getErrorMessage(o(Client).ErrorMessage.Code)
                    o(Spouse).ErrorMessage.Code = o(Client).ErrorMessage.Code
                    o(Spouse).ErrorMessage.Text = o(Client).ErrorMessage.Text
                End If
                UpdateErrorMessage(Client, o(Client).ErrorMessage)
                ' The spouse's message is passed to UpdateErrorMessage only when the client has no
                ' error, or when both people carry the same code.
                If o(Client).ErrorMessage.Code = MoORateEngine.Err.None Or o(Client).ErrorMessage.Code = o(Spouse).ErrorMessage.Code Then UpdateErrorMessage(Spouse, o(Spouse).ErrorMessage)
                If o(Client).ErrorMessage.Code <> MoORateEngine.Err.None Then o(Client).Reset()
                If o(Spouse).ErrorMessage.Code <> MoORateEngine.Err.None Then o(Spouse).Reset()

        End Select

        ' The total is always the sum of the two modal premiums. A person without a premium
        ' contributes zero.
        cPremium.Text = cPremium.Properties.DisplayFormat.GetDisplayText(o(Client).Total.Modal)
        sPremium.Text = sPremium.Properties.DisplayFormat.GetDisplayText(o(Spouse).Total.Modal)
        tPremium.Text = tPremium.Properties.DisplayFormat.GetDisplayText(o(Client).Total.Modal + o(Spouse).Total.Modal)
        Select Case qt
            Case MoORateEngine.Enums.QuoteType.One
                sPremium.Visible = False
                sPremiumErrorMessage.Visible = False

                tPremium.Visible = False
                tPremiumErrorMessage.Visible = False
                tPremiumErrorMessage.ToolTip = ""
                tPremiumImage.Visible = False

                ' A zero premium is shown as an error icon whose tooltip holds the engine or
                ' partners message.
                If o(Client).Total.Modal = 0 Then
                    cPremium.Visible = False
                    cPremiumErrorMessage.Visible = True
                    cPremiumErrorMessage.ToolTip = o(Client).ErrorMessage.Text
                Else
                    cPremium.Visible = True
                    cPremiumErrorMessage.Visible = False
                    cPremiumErrorMessage.ToolTip = ""
                End If

            Case MoORateEngine.Enums.QuoteType.Two
                tPremiumImage.Visible = True
                If o(Client).Total.Modal = 0 Then
                    cPremium.Visible = False
                    cPremiumErrorMessage.Visible = True
                    cPremiumErrorMessage.ToolTip = o(Client).ErrorMessage.Text
                Else
                    cPremium.Visible = True
                    cPremiumErrorMessage.Visible = False
                    cPremiumErrorMessage.ToolTip = ""
                End If

                If o(Spouse).Total.Modal = 0 Then
                    sPremium.Visible = False
                    sPremiumErrorMessage.Visible = True
                    sPremiumErrorMessage.ToolTip = o(Spouse).ErrorMessage.Text
                Else
                    sPremium.Visible = True
                    sPremiumErrorMessage.Visible = False
                    sPremiumErrorMessage.ToolTip = ""
                End If


                ' The total is shown only when both people have a premium. Otherwise its tooltip
                ' lists each failing person on its own line, for example "Client1: …" and then
                ' "Client2: …".
                If o(Client).Total.Modal <> 0 And o(Spouse).Total.Modal <> 0 Then
                    tPremium.Visible = True
                    tPremiumErrorMessage.Visible = False
                    tPremiumErrorMessage.ToolTip = ""
                Else
                    tPremium.Visible = False
                    tPremiumErrorMessage.Visible = True

                    Dim s As String = ""
                    If o(Client).Total.Modal = 0 Then s = "Client1: " & o(Client).ErrorMessage.Text
                    If o(Spouse).Total.Modal = 0 Then
                        If s <> "" Then s &= vbCrLf
                        s &= "Client2: " & o(Spouse).ErrorMessage.Text
                    End If
                    tPremiumErrorMessage.ToolTip = s
                End If

        End Select

        ' Runs after the premiums are set, so the debug window shows the same inputs and outputs
        ' that were displayed.
        If DebugInputOutput IsNot Nothing Then 'debug window
            DebugInputOutput.UpdateData(True, v(Client), v(Spouse), o(Client), o(Spouse))
            DebugInputOutput.Update()
        End If

        ' These refreshes use the values just rated, including any Mmb found by the target search.
        UpdateZeroDayAlways(v(Client), v(Spouse))
        UpdatePolicyMax()
        updateInflationTrackbars()
        If gridbuttonsenabled Then
            If NeedToBuildGrid Then buildGrid()
            fillGrid(q)
        End If
        updateCurrentHighlight()


        'Reset targeted premiums after recalcs
        If tpd IsNot Nothing AndAlso tpd.targetPremiumOption <> TargetPremiumData.TargetPremiumOptionEnum.Disabled Then
            ' The write-back runs under a raised init, so the recalc inside setMmb is skipped and
            ' only the controls and q are updated.
            init += 1
            Dim shouldClientRecalc As Boolean = q(Client).Mmb <> bakcmmb
            ' The spouse is written back when the client changed too, because in Combined mode
            ' both share one Mmb. This happens only for two-person quotes.
            Dim shouldSpouseRecalc As Boolean = (shouldClientRecalc Or q(Spouse).Mmb <> bakscmmb) And qt = MoORateEngine.Enums.QuoteType.Two
            Dim scmmb As Decimal = q(Spouse).Mmb
            If shouldClientRecalc Then setMmb(Client, CInt(q(Client).Mmb))
            If shouldSpouseRecalc Then setMmb(Spouse, CInt(scmmb)) 'Use scmmb as the working value because scmmb may have changed with the first recalc from the client recalc
            ' The timer is stopped and restarted, so each targeted recalc starts a new countdown
            ' from 8.
            TargetTimer.Enabled = False
            targetTimerCounter = 8
            TargetTimer.Enabled = True
            init -= 1
        End If
    End Sub
#End Region

#Region "fillcontrols"
    ''' <summary>
    ''' Shows either the elimination waiver checkbox or the zero-day-always marker for each person,
    ''' depending on whether their elimination period is 0 days. The client's state is used for both
    ''' people, so in Florida all of these controls are hidden.
    ''' </summary>
    Private Sub UpdateZeroDayAlways(ByVal c As MoORateEngine.Inputs, ByVal s As MoORateEngine.Inputs)
        Dim zeroday, visible, svisible As Boolean
        If c.Elim = MoORateEngine.Enums.Elim.Days0 Then
            zeroday = True
        Else
            zeroday = False
        End If
        visible = True
        ' The client's state alone controls visibility for both people.
        If c.State = MoORateEngine.Enums.State.Florida Then
            visible = False
        End If

        cHhcElimWaiver.Visible = Not zeroday And visible
        cZeroDayAlways.Visible = zeroday And visible


        ' The spouse controls are changed only in two-person quotes; in a single-insured quote
        ' they keep their last visibility.
        If qt = MoORateEngine.Enums.QuoteType.Two Then
            If s.Elim = MoORateEngine.Enums.Elim.Days0 Then
                svisible = True
            Else
                svisible = False
            End If
            sHhcElimWaiver.Visible = Not svisible And visible
            sZeroDayAlways.Visible = svisible And visible
        End If
    End Sub


    ''' <summary>
    ''' Converts an assisted living option to its fraction. For example, Percent75 gives 0.75.
    ''' Unlisted options give 1.
    ''' </summary>
    Private Function getAlfFactor(ByVal alf As MoORateEngine.Enums.AlfOption) As Decimal
        Select Case alf
            Case MoORateEngine.Enums.AlfOption.Percent50
                Return 0.5D
            Case MoORateEngine.Enums.AlfOption.Percent60
                Return 0.6D
            Case MoORateEngine.Enums.AlfOption.Percent70
                Return 0.7D
            Case MoORateEngine.Enums.AlfOption.Percent75
                Return 0.75D
            Case MoORateEngine.Enums.AlfOption.Percent80
                Return 0.8D
            Case MoORateEngine.Enums.AlfOption.Percent100
                Return 1
            ' Unlisted options fall back to the full benefit.
            Case Else
                Return 1
        End Select
    End Function

    ''' <summary>
    ''' Converts a home care option to its fraction, then doubles it for Professional. For example,
    ''' Percent75 with Professional gives 1.5. An unlisted option gives 0 whatever profbasic is.
    ''' </summary>
    Private Function getHhcFactor(ByVal hhc As MoORateEngine.Enums.HhcOption, ByVal profbasic As MoORateEngine.Enums.Hhc) As Decimal
        Dim r As Decimal = 0
        Select Case hhc
            Case MoORateEngine.Enums.HhcOption.Percent100
                r = 1
            Case MoORateEngine.Enums.HhcOption.Percent75
                r = 0.75D
            Case MoORateEngine.Enums.HhcOption.Percent50
                r = 0.5D
        End Select
        ' Doubling is applied after the option is chosen, so the Professional factor for
        ' Percent100 is 2.
        If profbasic = MoORateEngine.Enums.Hhc.Professional Then
            r *= 2
        End If
        Return r
    End Function

#End Region

End Class
