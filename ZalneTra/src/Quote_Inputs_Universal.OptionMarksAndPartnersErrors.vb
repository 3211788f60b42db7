Imports PrivoVex

Partial Public Class Quote_Inputs_Universal
    Inherits DevExpress.XtraEditors.XtraUserControl

#Region "Functions and Sub Routines"

    ''' <summary>
    ''' Highlights the shared label and exactly one of the two input controls: cs 0 selects the
    ''' c-prefixed control and any other value selects the s-prefixed one. BringToFront raises each
    ''' highlighted control in its parent's z-order, so the yellow is not drawn beneath overlapping
    ''' siblings.
    ''' </summary>
    Private Sub markSpouseSurvivorshipNone(cs As Integer)
        SpouseSurvivorshipLabel.BringToFront()
        SpouseSurvivorshipLabel.BackColor = Color.Yellow
        If cs = 0 Then
            cSpouseSurvivorship.BringToFront()
            cSpouseSurvivorship.BackColor = Color.Yellow
        Else
            sSpouseSurvivorship.BringToFront()
            sSpouseSurvivorship.BackColor = Color.Yellow
        End If

    End Sub
    ''' <summary>
    ''' The Years7, Years8 and Years10 variants only change BackColor and never call BringToFront,
    ''' so these controls keep their current z-order.
    ''' </summary>
    Private Sub markSpouseSurvivorshipYears7(cs As Integer)
        SpouseSurvivorshipYears7Label.BackColor = Color.Yellow
        If cs = 0 Then
            cSpouseSurvivorshipYears7.BackColor = Color.Yellow
        Else
            sSpouseSurvivorshipYears7.BackColor = Color.Yellow
        End If

    End Sub
    Private Sub markSpouseSurvivorshipYears8(cs As Integer)
        SpouseSurvivorshipYears8Label.BackColor = Color.Yellow
        If cs = 0 Then
            cSpouseSurvivorshipYears8.BackColor = Color.Yellow
        Else
            sSpouseSurvivorshipYears8.BackColor = Color.Yellow
        End If

    End Sub
    Private Sub markSpouseSurvivorshipYears10(cs As Integer)
        SpouseSurvivorshipYears10Label.BackColor = Color.Yellow
        If cs = 0 Then
            cSpouseSurvivorshipYears10.BackColor = Color.Yellow
        Else
            sSpouseSurvivorshipYears10.BackColor = Color.Yellow
        End If

    End Sub
    ''' <summary>
    ''' Resets the label and both input controls of every survivorship choice, whatever cs was used
    ''' to mark them. Controls raised by BringToFront stay at the front of the z-order.
    ''' </summary>
    Private Sub clearSpouseSurvivorship()
        SpouseSurvivorshipLabel.BackColor = Color.Transparent
        cSpouseSurvivorship.BackColor = Color.Transparent
        sSpouseSurvivorship.BackColor = Color.Transparent

        SpouseSurvivorshipYears7Label.BackColor = Color.Transparent
        cSpouseSurvivorshipYears7.BackColor = Color.Transparent
        sSpouseSurvivorshipYears7.BackColor = Color.Transparent

        SpouseSurvivorshipYears8Label.BackColor = Color.Transparent
        cSpouseSurvivorshipYears8.BackColor = Color.Transparent
        sSpouseSurvivorshipYears8.BackColor = Color.Transparent

        SpouseSurvivorshipYears10Label.BackColor = Color.Transparent
        cSpouseSurvivorshipYears10.BackColor = Color.Transparent
        sSpouseSurvivorshipYears10.BackColor = Color.Transparent
    End Sub

    ''''''''''''''''''''Rop''''''''''''''''''''
    Private Sub markRopBoth()
        ' Runs markRopAll for cs 0 and then for cs 1, so both input columns are highlighted. The
        ' shared labels are set twice with the same colour, which changes nothing.
        markRopAll(0)
        markRopAll(1)
    End Sub
    ''' <summary>
    ''' Marks all four Rop choices for one side. This is used when a mismatch cannot be pinned to a
    ''' single choice, so the whole group is highlighted.
    ''' </summary>
    Private Sub markRopAll(cs As Integer)
        markRopNone(cs)
        markRopMmbX3LessClaims(cs)
        markRopLessClaims(cs)
        markRopBeforeAge65(cs)
    End Sub
    Private Sub markRopNone(cs As Integer)

        RopNoneLabel.BringToFront()
        RopNoneLabel.BackColor = Color.Yellow
        If cs = 0 Then
            cRopNone.BringToFront()
            cRopNone.BackColor = Color.Yellow

        Else

            sRopNone.BringToFront()
            sRopNone.BackColor = Color.Yellow

        End If

    End Sub
    Private Sub markRopMmbX3LessClaims(cs As Integer)

        RopMmbX3LessClaimsLabel.BringToFront()
        RopMmbX3LessClaimsLabel.BackColor = Color.Yellow
        If cs = 0 Then
            cRopMmbX3LessClaims.BringToFront()
            cRopMmbX3LessClaims.BackColor = Color.Yellow
        Else

            sRopMmbX3LessClaims.BringToFront()
            sRopMmbX3LessClaims.BackColor = Color.Yellow

        End If

    End Sub
    Private Sub markRopLessClaims(cs As Integer)
        RopLessClaimsLabel.BringToFront()
        RopLessClaimsLabel.BackColor = Color.Yellow
        If cs = 0 Then

            cRopLessClaims.BringToFront()
            cRopLessClaims.BackColor = Color.Yellow

        Else
            sRopLessClaims.BringToFront()
            sRopLessClaims.BackColor = Color.Yellow

        End If

    End Sub
    Private Sub markRopBeforeAge65(cs As Integer)
        RopBeforeAge65Label.BringToFront()
        RopBeforeAge65Label.BackColor = Color.Yellow
        If cs = 0 Then
            cRopBeforeAge65.BringToFront()
            cRopBeforeAge65.BackColor = Color.Yellow

        Else

            sRopBeforeAge65.BringToFront()
            sRopBeforeAge65.BackColor = Color.Yellow

        End If

    End Sub
    ''' <summary>
    ''' Makes every Rop label and both input controls Transparent. This undoes markRopBoth or any
    ''' number of markRopAll calls.
    ''' </summary>
    Private Sub clearRop()
        RopNoneLabel.BackColor = Color.Transparent
        cRopNone.BackColor = Color.Transparent
        sRopNone.BackColor = Color.Transparent

        RopMmbX3LessClaimsLabel.BackColor = Color.Transparent
        cRopMmbX3LessClaims.BackColor = Color.Transparent
        sRopMmbX3LessClaims.BackColor = Color.Transparent

        RopLessClaimsLabel.BackColor = Color.Transparent
        cRopLessClaims.BackColor = Color.Transparent
        sRopLessClaims.BackColor = Color.Transparent

        RopBeforeAge65Label.BackColor = Color.Transparent
        cRopBeforeAge65.BackColor = Color.Transparent
        sRopBeforeAge65.BackColor = Color.Transparent
    End Sub

    ''''''''''''''''''''''Lpo''''''''''''''''''''
    Private Sub markLpoBoth()
        ' Marks all five Lpo payment choices on both sides, cs 0 first and then cs 1.
        markLpoAll(0)
        markLpoAll(1)
    End Sub
    ''' <summary>
    ''' Calls the five per-choice markers in a fixed order. Each one highlights the shared label and
    ''' the control for the given side.
    ''' </summary>
    Private Sub markLpoAll(cs As Integer)
        markLpoLifetime(cs)
        markLpoPay10(cs)
        markLpoPay20(cs)
        markLpoPay65(cs)
        markLpoSinglePay(cs)
    End Sub
    Private Sub markLpoLifetime(cs As Integer)

        LpoLifetimeLabel.BringToFront()
        LpoLifetimeLabel.BackColor = Color.Yellow
        If cs = 0 Then
            cLpoLifetime.BringToFront()
            cLpoLifetime.BackColor = Color.Yellow

        Else

            sLpoLifetime.BringToFront()
            sLpoLifetime.BackColor = Color.Yellow

        End If

    End Sub
    Private Sub markLpoPay10(cs As Integer)

        LpoPay10Label.BringToFront()
        LpoPay10Label.BackColor = Color.Yellow
        If cs = 0 Then
            cLpoPay10.BringToFront()
            cLpoPay10.BackColor = Color.Yellow

        Else

            sLpoPay10.BringToFront()
            sLpoPay10.BackColor = Color.Yellow

        End If

    End Sub
    Private Sub markLpoPay20(cs As Integer)

        LpoPay20Label.BringToFront()
        LpoPay20Label.BackColor = Color.Yellow
        If cs = 0 Then
            cLpoPay20.BringToFront()
            cLpoPay20.BackColor = Color.Yellow
        Else

            sLpoPay20.BringToFront()
            sLpoPay20.BackColor = Color.Yellow

        End If

    End Sub
    Private Sub markLpoPay65(cs As Integer)

        LpoPay65Label.BringToFront()
        LpoPay65Label.BackColor = Color.Yellow
        If cs = 0 Then
            cLpoPay65.BringToFront()
            cLpoPay65.BackColor = Color.Yellow

        Else

            sLpoPay65.BringToFront()
            sLpoPay65.BackColor = Color.Yellow

        End If

    End Sub
    Private Sub markLpoSinglePay(cs As Integer)

        LpoSinglePayLabel.BringToFront()
        LpoSinglePayLabel.BackColor = Color.Yellow
        If cs = 0 Then
            cLpoSinglePay.BringToFront()
            cLpoSinglePay.BackColor = Color.Yellow

        Else

            sLpoSinglePay.BringToFront()
            sLpoSinglePay.BackColor = Color.Yellow

        End If

    End Sub
    ''' <summary>
    ''' Makes all five Lpo labels and both sides' controls Transparent. No mark state is tracked, so
    ''' it is harmless to call when nothing is highlighted.
    ''' </summary>
    Private Sub clearLpo()

        LpoLifetimeLabel.BackColor = Color.Transparent
        cLpoLifetime.BackColor = Color.Transparent
        sLpoLifetime.BackColor = Color.Transparent

        LpoPay10Label.BackColor = Color.Transparent
        cLpoPay10.BackColor = Color.Transparent
        sLpoPay10.BackColor = Color.Transparent

        LpoPay20Label.BackColor = Color.Transparent
        cLpoPay20.BackColor = Color.Transparent
        sLpoPay20.BackColor = Color.Transparent

        LpoPay65Label.BackColor = Color.Transparent
        cLpoPay65.BackColor = Color.Transparent
        sLpoPay65.BackColor = Color.Transparent

        LpoSinglePayLabel.BackColor = Color.Transparent
        cLpoSinglePay.BackColor = Color.Transparent
        sLpoSinglePay.BackColor = Color.Transparent

    End Sub


    Private Sub markSpouseSecurityBoth()
        ' Single-option groups keep the Both→All→single call shape of the multi-option groups, so
        ' callers can treat every group the same way.
        markSpouseSecurityAll(0)
        markSpouseSecurityAll(1)
    End Sub
    Private Sub markSpouseSecurityAll(cs As Integer)
        markSpouseSecurity(cs)
    End Sub
    Private Sub markSpouseSecurity(cs As Integer)

        SpouseSecurityLabel.BringToFront()
        SpouseSecurityLabel.BackColor = Color.Yellow
        If cs = 0 Then
            cSpouseSecurity.BringToFront()
            cSpouseSecurity.BackColor = Color.Yellow

        Else
            sSpouseSecurity.BringToFront()
            sSpouseSecurity.BackColor = Color.Yellow

        End If

    End Sub
    ''' <summary>
    ''' Resets the security label and both input controls in one pass.
    ''' </summary>
    Private Sub clearSpouseSecurity()
        SpouseSecurityLabel.BackColor = Color.Transparent
        cSpouseSecurity.BackColor = Color.Transparent
        sSpouseSecurity.BackColor = Color.Transparent
    End Sub

    Private Sub markSpouseWaiverBoth()
        markSpouseWaiverAll(0)
        markSpouseWaiverAll(1)
    End Sub
    Private Sub markSpouseWaiverAll(cs As Integer)
        markSpouseWaiver(cs)
    End Sub
    ''' <summary>
    ''' Marks the label and one side's waiver control, raising both in the z-order, and chooses the
    ''' side by whether cs is 0.
    ''' </summary>
    Private Sub markSpouseWaiver(cs As Integer)
        SpouseWaiverLabel.BringToFront()
        SpouseWaiverLabel.BackColor = Color.Yellow

        If cs = 0 Then
            cSpouseWaiver.BringToFront()
            cSpouseWaiver.BackColor = Color.Yellow

        Else
            sSpouseWaiver.BringToFront()
            sSpouseWaiver.BackColor = Color.Yellow

        End If

    End Sub
    Private Sub clearSpouseWaiver()
        SpouseWaiverLabel.BackColor = Color.Transparent
        cSpouseWaiver.BackColor = Color.Transparent
        sSpouseWaiver.BackColor = Color.Transparent
    End Sub

    Private Sub markPsbBoth()
        markPsbAll(0)
        markPsbAll(1)
    End Sub
    Private Sub markPsbAll(cs As Integer)
        markPsb(cs)
    End Sub
    Private Sub markPsb(cs As Integer)
        ' Unlike the survivorship, Rop and Lpo markers, this marker changes BackColor only and
        ' never calls BringToFront.
        PsbLabel.BackColor = Color.Yellow
        If cs = 0 Then
            cPsb.BackColor = Color.Yellow
        Else

            sPsb.BackColor = Color.Yellow
        End If
    End Sub
    Private Sub clearPsb()
        PsbLabel.BackColor = Color.Transparent
        cPsb.BackColor = Color.Transparent
        sPsb.BackColor = Color.Transparent
    End Sub

    '''''''''''''''''''''''''''hhc
    Private Sub markHhcBoth()
        markHhcAll(0)
        markHhcAll(1)
    End Sub
    Private Sub markHhcAll(cs As Integer)
        markHhc(cs)
    End Sub
    Private Sub markHhc(cs As Integer)
        HhcLabel.BackColor = Color.Yellow
        If cs = 0 Then
            cHhc.BackColor = Color.Yellow
        Else
            sHhc.BackColor = Color.Yellow
        End If
    End Sub
    ''' <summary>
    ''' The label returns to Transparent, but the two input controls return to the system Window
    ''' colour instead. A change to this reset must keep that split.
    ''' </summary>
    Private Sub clearHhc()
        HhcLabel.BackColor = Color.Transparent
        cHhc.BackColor = Color.FromKnownColor(KnownColor.Window)
        sHhc.BackColor = Color.FromKnownColor(KnownColor.Window)
    End Sub
    ''''''''''''''''''''''Alf''''''''''''''''''''
    Private Sub markAlfBoth()
        markAlfAll(0)
        markAlfAll(1)
    End Sub
    Private Sub markAlfAll(cs As Integer)
        markAlf(cs)
    End Sub
    Private Sub markAlf(cs As Integer)
        AlfLabel.BackColor = Color.Yellow
        If cs = 0 Then
            cAlf.BackColor = Color.Yellow
        Else
            sAlf.BackColor = Color.Yellow
        End If
    End Sub
    ''' <summary>
    ''' Uses the same reset as clearHhc: the label goes Transparent and the inputs go to
    ''' KnownColor.Window.
    ''' </summary>
    Private Sub clearAlf()
        AlfLabel.BackColor = Color.Transparent
        cAlf.BackColor = Color.FromKnownColor(KnownColor.Window)
        sAlf.BackColor = Color.FromKnownColor(KnownColor.Window)
    End Sub

    ''''''''''''''''''''Cash
    Private Sub markCashBoth()
        markCashAll(0)
        markCashAll(1)
    End Sub
    Private Sub markCashAll(cs As Integer)
        markCash(cs)
    End Sub
    Private Sub markCash(cs As Integer)
        CashLabel.BackColor = Color.Yellow
        If cs = 0 Then
            cCash.BackColor = Color.Yellow
        Else
            sCash.BackColor = Color.Yellow
        End If
    End Sub
    ''' <summary>
    ''' Uses the same label and input reset as clearHhc and clearAlf.
    ''' </summary>
    Private Sub clearCash()
        CashLabel.BackColor = Color.Transparent
        cCash.BackColor = Color.FromKnownColor(KnownColor.Window)
        sCash.BackColor = Color.FromKnownColor(KnownColor.Window)
    End Sub
    ''''''''''''''''''''Shared Spouse
    Private Sub markSpouseSharedBoth()
        markSpouseSharedAll(0)
        markSpouseSharedAll(1)
    End Sub
    Private Sub markSpouseSharedAll(cs As Integer)
        markSpouseShared(cs)
    End Sub
    ''' <summary>
    ''' Marks the shared-care label and one side's control, raising both to the front of their
    ''' parent's z-order.
    ''' </summary>
    Private Sub markSpouseShared(cs As Integer)
        SpouseSharedLabel.BringToFront()
        SpouseSharedLabel.BackColor = Color.Yellow
        If cs = 0 Then
            cSpouseShared.BringToFront()
            cSpouseShared.BackColor = Color.Yellow

        Else
            sSpouseShared.BringToFront()
            sSpouseShared.BackColor = Color.Yellow

        End If
    End Sub
    ''' <summary>
    ''' All three shared-care controls are reset to Transparent, not to KnownColor.Window.
    ''' </summary>
    Private Sub clearSpouseShared()
        SpouseSharedLabel.BackColor = Color.Transparent
        cSpouseShared.BackColor = Color.Transparent
        sSpouseShared.BackColor = Color.Transparent
    End Sub
    Private Sub markPartnershipBoth()
        markPartnershipAll(0)
        markPartnershipAll(1)
    End Sub
    Private Sub markPartnershipAll(cs As Integer)
        markPartnership(cs)
    End Sub
    ''' <summary>
    ''' A generic marker that skips any control passed as Nothing, so one side or the label can be
    ''' left out. Among the markers here, only markPartnership calls it.
    ''' </summary>
    Private Sub markControl(cs As Integer, labelControl As Control, cControl As Control, sControl As Control, highlight As Color)
        If labelControl IsNot Nothing Then
            labelControl.BringToFront()
            labelControl.BackColor = highlight
        End If
        If cs = 0 Then
            If cControl IsNot Nothing Then
                cControl.BringToFront()
                cControl.BackColor = highlight
            End If
        Else
            If sControl IsNot Nothing Then
                sControl.BringToFront()
                sControl.BackColor = highlight
            End If
        End If
    End Sub
    ''' <summary>
    ''' Passes both side controls, and markControl picks between them by cs exactly as the
    ''' hand-written markers do.
    ''' </summary>
    Private Sub markPartnership(cs As Integer)
        markControl(cs, PartnershipLabel, cPartnership, sPartnership, Color.Yellow)
    End Sub
    Private Sub clearPartnership()
        PartnershipLabel.BackColor = Color.Transparent
        cPartnership.BackColor = Color.Transparent
        sPartnership.BackColor = Color.Transparent
    End Sub

    ''' <summary>
    ''' There is no cs argument here: only one Product control exists, so the Both and All wrappers
    ''' just forward to markProduct.
    ''' </summary>
    Private Sub markProductBoth()
        markProductAll()
    End Sub

    Private Sub markProductAll()
        markProduct()
    End Sub
    ''' <summary>
    ''' Product has one control for both sides, so marking it highlights that single selector
    ''' together with its label.
    ''' </summary>
    Private Sub markProduct()
        ProductLabel.BackColor = Color.Yellow
        Product.BackColor = Color.Yellow
    End Sub
    Private Sub markState()
        StateLabel.BackColor = Color.Yellow
        State.BackColor = Color.Yellow
    End Sub
    ''' <summary>
    ''' Resets the label to Transparent and the State input to KnownColor.Window, the same split as
    ''' clearProduct.
    ''' </summary>
    Private Sub clearState()
        StateLabel.BackColor = Color.Transparent
        State.BackColor = Color.FromKnownColor(KnownColor.Window)
    End Sub

    Private Sub clearProduct()
        ProductLabel.BackColor = Color.Transparent
        Product.BackColor = Color.FromKnownColor(KnownColor.Window)
    End Sub
    ''' <summary>
    ''' Both birthdate inputs return to KnownColor.Window and the label returns to Transparent.
    ''' </summary>
    Private Sub clearBirthdate()
        BirthdateLabel.BackColor = Color.Transparent
        cBirthdate.BackColor = Color.FromKnownColor(KnownColor.Window)
        sBirthdate.BackColor = Color.FromKnownColor(KnownColor.Window)
    End Sub

    ''' <summary>
    ''' For the Universal product this returns Err.None without running checkForPartnersErrors2. The
    ''' Universal cases in that function therefore apply only when it is called directly.
    ''' </summary>
    Private Function checkForPartnersErrors(c1 As Inputs, s1 As Inputs) As Err
        If c1.Product = Enums.Product.Universal Then Return Err.None
        checkForPartnersErrors = checkForPartnersErrors2(c1, s1)
    End Function
    ''' <summary>
    ''' Returns the first rule the pair breaks, so the order of the checks decides which error is
    ''' reported when several apply. Err.None means every check passed.
    ''' </summary>
    Private Function checkForPartnersErrors2(c1 As Inputs, s1 As Inputs) As Err
        Dim same As Boolean
        Dim c, s As Inputs
        ' same starts True and becomes False at the first differing field. Every later "If same
        ' Then" then skips its comparison, so the result shows only whether all fields matched,
        ' not which one differed.
        same = True
        ' The checks run on new Inputs objects filled by Copy, so re.SetupVerify is applied to
        ' these copies rather than to the objects passed in as c1 and s1.
        c = New Inputs
        s = New Inputs
        c.Copy(c1)
        s.Copy(s1)

        re.SetupVerify(c)
        re.SetupVerify(s)

        Select Case c.Product
            Case Enums.Product.Universal, Enums.Product.Secure, Enums.Product.Custom, Enums.Product.Secure_WISE, Enums.Product.Custom_WISE
                ' When the partners are not both insured, c must have Survivorship None and
                ' SharedCare not Yes. Survivorship is tested first, so a pair breaking both rules
                ' reports Err.Partners_Survivorship. Only c's values are checked here.
                If Not c.Partners = Enums.Partners.BothInsured Then
                    If c.Survivorship <> Enums.Survivorship.None Then Return Err.Partners_Survivorship
                    If c.SharedCare = Enums.SharedCare.Yes Then Return Err.Partners_SharedCare
                End If
        End Select
        ' This applies only when the product is one of the five listed and c.Partners is
        ' BothInsured.
        If (c.Product = Enums.Product.Secure Or c.Product = Enums.Product.Custom Or c.Product = Enums.Product.Universal Or c.Product = Enums.Product.Secure_WISE Or c.Product = Enums.Product.Custom_WISE) And c.Partners = Enums.Partners.BothInsured Then
            If Not c.Survivorship = Enums.Survivorship.None And qt = Enums.QuoteType.Two And Not s.Survivorship = Enums.Survivorship.None And Not c.Survivorship = s.Survivorship Then Return Err.SpouseSurvivorship_Both
            ' If either side has SharedCare Yes, the other side must match it. For example, c Yes
            ' and s No gives Err.SpouseShared_Both before the identical-options block below is
            ' reached.
            If (c.SharedCare = Enums.SharedCare.Yes Or s.SharedCare = Enums.SharedCare.Yes) And Not c.SharedCare = s.SharedCare Then Return Err.SpouseShared_Both
            ' JointWop follows the same rule: once either side is Yes, both must be equal.
            If (c.JointWop = Enums.JointWop.Yes Or s.JointWop = Enums.JointWop.Yes) And Not c.JointWop = s.JointWop Then Return Err.SpouseWaiver_Both

            ' Reached only when both sides share care. Every benefit option listed below must then
            ' agree, otherwise the result is Err.SpouseShared_Identical.
            If c.SharedCare = Enums.SharedCare.Yes And s.SharedCare = Enums.SharedCare.Yes Then
                If same Then same = c.Mmb = s.Mmb
                ' Custom products compare Mlb and all other products compare BenefitPeriod. Only
                ' one of the two is ever checked.
                If c.Product = Enums.Product.Custom Or c.Product = Enums.Product.Custom_WISE Then
                    If same Then same = c.Mlb = s.Mlb
                Else
                    If same Then same = c.BenefitPeriod = s.BenefitPeriod
                End If
                If same Then same = c.Elim = s.Elim
                If same Then same = c.Inflation = s.Inflation
                If same Then same = c.Hhc = s.Hhc
                If same Then same = c.HhcElimWaiver = s.HhcElimWaiver Or (c.Elim = Enums.Elim.Days0 And s.HhcElimWaiver = Enums.HhcElimWaiver.Yes) Or (s.Elim = Enums.Elim.Days0 And c.HhcElimWaiver = Enums.HhcElimWaiver.Yes)
                If same Then same = c.AlfOption = s.AlfOption
                If same Then same = c.HhcOption = s.HhcOption
                If same Then same = c.Cash = s.Cash
                If same Then same = c.JointWop = s.JointWop
                If same Then same = c.Security = s.Security
                If same Then same = c.Survivorship = s.Survivorship
                If same Then same = c.Nfo = s.Nfo
                ' Rop is compared only when both ages are on the same side of 65. Ages 64 and 64
                ' are compared, ages 64 and 65 are not, and ages 63 and 70 are not.
                If (c.Age <= 64 AndAlso s.Age <= 64) OrElse (c.Age >= 65 AndAlso s.Age >= 65) Then
                    If same Then same = c.Rop = s.Rop
                End If
                If Not same Then Return Err.SpouseShared_Identical
            End If
        End If
        ' Also reached for products outside the listed five, and for partners not both insured who
        ' pass the checks above.
        Return Err.None
    End Function
    ''' <summary>
    ''' Unlike checkForPartnersErrors2, this does not stop at the first difference. It highlights
    ''' every option group that differs, so all conflicts show at once.
    ''' </summary>
    Private Sub markSpouseSharedIdentical()
        Dim c, s As Inputs
        c = New Inputs
        s = New Inputs
        ' It reads q(0) into c and q(1) into s. Marking only changes control colours and never
        ' writes back to these copies.
        c.Copy(q(0))
        s.Copy(q(1))
        ' It also runs when c is OneInsured but s is BothInsured, a pair that
        ' checkForPartnersErrors2 never reaches because that function only tests c.Partners.
        If (c.Partners = Enums.Partners.BothInsured Or (c.Partners = Enums.Partners.OneInsured And s.Partners = Enums.Partners.BothInsured)) Then
            If c.SharedCare = Enums.SharedCare.Yes And s.SharedCare = Enums.SharedCare.Yes Then
                If Not c.AlfOption = s.AlfOption Then markAlfBoth()
                If Not c.Cash = s.Cash Then markCashBoth()
                If Not c.Elim = s.Elim Then markElimBoth()
                If Not c.HhcElimWaiver = s.HhcElimWaiver And Not ((c.Elim = Enums.Elim.Days0 And s.HhcElimWaiver = Enums.HhcElimWaiver.Yes) Or (s.Elim = Enums.Elim.Days0 And c.HhcElimWaiver = Enums.HhcElimWaiver.Yes)) Then markHhcElimWaiverBoth()
                If Not c.HhcOption = s.HhcOption Then markHhcBoth()
                If Not c.Inflation = s.Inflation Then markInflationBoth()
                ' Here an HhcOption difference highlights through markHhcBoth, while an Hhc
                ' difference highlights through markPsbBoth.
                If Not c.Hhc = s.Hhc Then markPsbBoth()
                ' Uses the same age rule as the Rop comparison in checkForPartnersErrors2, so the
                ' highlight appears for exactly the cases that check can reject.
                If (c.Age <= 64 AndAlso s.Age <= 64) OrElse (c.Age >= 65 AndAlso s.Age >= 65) Then
                    If Not c.Rop = s.Rop Then markRopBoth()
                End If
                If Not c.Nfo = s.Nfo Then markNonforfeitureSBPBoth()
                If Not c.Security = s.Security Then markSpouseSecurityBoth()
                If Not c.Survivorship = s.Survivorship Then markSpouseSurvivorshipBoth()
                If Not c.JointWop = s.JointWop Then markSpouseWaiverBoth()
                If c.Mmb <> s.Mmb Then markMmbBoth()
                If c.Product = Enums.Product.Custom Or c.Product = Enums.Product.Custom_WISE Then
                    If Not c.Mlb = s.Mlb Then markmlbBoth()
                Else
                    If Not c.BenefitPeriod = s.BenefitPeriod Then markBenefitBoth()
                End If
            End If
        End If

        c = Nothing
        s = Nothing
    End Sub

#End Region
End Class
