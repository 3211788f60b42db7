Imports MoORateEngine

Partial Public Class Quote_Inputs_Universal
    Inherits DevExpress.XtraEditors.XtraUserControl

    ' The insured (Client, Spouse) and the ui keys (uiEnum) under the names used here.
    Private Const IPrimary As Integer = Client, ISpouse As Integer = Spouse
    Private Const IAge As Integer = uiEnum.Age, IBirthdate As Integer = uiEnum.Birthdate, IBirthdayLast30Days As Integer = uiEnum.BirthdayLast30Days, IPartners As Integer = uiEnum.Partners
    Private Const ISex As Integer = uiEnum.Sex, IRateclass As Integer = uiEnum.Rateclass, IMode As Integer = uiEnum.Mode, IMmb As Integer = uiEnum.Mmb
    Private Const IMlb As Integer = uiEnum.Mlb, IBenefitPeriod As Integer = uiEnum.BenefitPeriod, IElim As Integer = uiEnum.Elim, IInflation As Integer = uiEnum.Inflation
    Private Const IInflationTerm As Integer = uiEnum.InflationTerm, IHhcElimWaiver As Integer = uiEnum.HhcElimWaiver, INfo As Integer = uiEnum.Nfo, ISurvivorship As Integer = uiEnum.Survivorship
    Private Const IRop As Integer = uiEnum.Rop, ILpo As Integer = uiEnum.Lpo, ISecurity As Integer = uiEnum.Security, IPsb As Integer = uiEnum.Hhc
    Private Const IHhc As Integer = uiEnum.HhcPercent, IAlf As Integer = uiEnum.Alf, ICash As Integer = uiEnum.Cash, ISharedCare As Integer = uiEnum.SharedCare
    Private Const IWaiver As Integer = uiEnum.JointWop, IAssociationDiscount As Integer = uiEnum.AssociationDiscount, ICommonEmployerDiscount As Integer = uiEnum.CommonEmployerDiscount, IProducerDiscount As Integer = uiEnum.ProducerDiscount

    Private Sub ShowHideSpouseImages(ByVal hide As Boolean)

        sPartnersImage.Visible = hide
        sSexImage.Visible = hide
        sRateclassImage.Visible = hide
        sInflationImage.Visible = hide
        sInflationTermImage.Visible = hide
        sInflationTrackbarImage.Visible = hide
        sBirthdateImage.Visible = hide
        sMmbImage.Visible = hide
        ' The MLB and years icons need ui(IMlb).Enabled(1) as well as the flag, so both stay
        ' hidden in a joint quote whenever that entry is disabled.
        sMlbImage.Visible = hide And ui(IMlb).Enabled(1)
        sYearsImage.Visible = hide And ui(IMlb).Enabled(1)
        sAlfImage.Visible = hide
        sHhcImage.Visible = hide
        ' The cash icon follows the same rule and needs ui(ICash).Enabled(1) alongside the flag.
        sCashImage.Visible = hide And ui(ICash).Enabled(1)
        sBenefitImage.Visible = hide
        sElimImage.Visible = hide
        sRopImage.Visible = hide
        sLpoImage.Visible = hide
        sSpouseBenefitsImage.Visible = hide
        sOtherBenefitsImage.Visible = hide
        sModeImage.Visible = hide
        sPremiumImage.Visible = hide

        sPolicyMaxImage.Visible = hide
        sDiscountsImage.Visible = hide

        ' The policy max, cash max, ALF max, HHC max, second policy max and MMB groups below are
        ' toggled by the flag alone, with no Enabled check, so they appear whenever True is
        ' passed.
        PolicyMaxDivider.Visible = hide
        tPolicyMaxLabel.Visible = hide
        tPolicyMaxImage.Visible = hide

        cashMaxDivider2.Visible = hide
        sCashMaxImage2.Visible = hide
        sCashMaxLabel2.Visible = hide
        tCashMaxImage2.Visible = hide
        tCashMaxLabel2.Visible = hide

        alfMaxDivider.Visible = hide
        sAlfMaxImage.Visible = hide
        sAlfMaxLabel.Visible = hide
        tAlfMaxImage.Visible = hide
        tAlfMaxLabel.Visible = hide

        hhcMaxDivider.Visible = hide
        sHhcMaxImage.Visible = hide
        sHhcMaxLabel.Visible = hide
        tHhcMaxImage.Visible = hide
        tHhcMaxLabel.Visible = hide

        PolicyMax2Divider.Visible = hide
        tPolicyMax2Image.Visible = hide
        tPolicyMax2Label.Visible = hide


        mmbMaxDivider.Visible = hide
        tMmbImage.Visible = hide
        tMmbLabel.Visible = hide
    End Sub

    ''' <summary>
    ''' Passing True shows and False hides. Each input is visible only when the flag is True and its
    ''' ui entry, or the specific Choices entry for a radio option, reports Enabled(1). So False
    ''' hides everything, while True shows just what the ui table allows. Labels such as sName,
    ''' sPremium and sYears follow the flag alone.
    ''' </summary>
    Private Sub ShowHideSpouseControls(ByVal hide As Boolean)

        sPremium.Visible = hide

        sBirthdayLast30Days.Visible = hide And ui(IBirthdayLast30Days).Enabled(1)
        ' Choices are addressed by position: index 0 is UseMLB and indexes 2 through 6 are the
        ' two- to six-year boxes. Index 1 is not consulted by any control here.
        sBenefitPeriodUseMLB.Visible = hide And ui(IBenefitPeriod).Choices(0).Enabled(1)
        sBenefitPeriodYears2.Visible = hide And ui(IBenefitPeriod).Choices(2).Enabled(1)
        sBenefitPeriodYears3.Visible = hide And ui(IBenefitPeriod).Choices(3).Enabled(1)
        sBenefitPeriodYears4.Visible = hide And ui(IBenefitPeriod).Choices(4).Enabled(1)
        sBenefitPeriodYears5.Visible = hide And ui(IBenefitPeriod).Choices(5).Enabled(1)
        sBenefitPeriodYears6.Visible = hide And ui(IBenefitPeriod).Choices(6).Enabled(1)

        sBirthdate.Visible = hide And ui(IBirthdate).Enabled(1)
        sAgeContainerEdit.Visible = hide And ui(IAge).Enabled(1)
        ' The attained-age box is gated on the birthdate entry, not on IAge, so it tracks
        ' sBirthdate while sAgeImage tracks sAgeContainerEdit.
        sAgeAttained.Visible = hide And ui(IBirthdate).Enabled(1)
        sAgeImage.Visible = hide And ui(IAge).Enabled(1)
        sName.Visible = hide
        sAlf.Visible = hide And ui(IAlf).Enabled(1)
        sHhc.Visible = hide And ui(IHhc).Enabled(1)
        sMmb.Visible = hide And ui(IMmb).Enabled(1)
        ' The max picker button needs the flag, MMB enabled, and a product of Secure, Custom,
        ' Secure_WISE or Custom_WISE. The product test reads q(0), so that entry's product decides
        ' the button's visibility.
        sMaxPickerButton.Visible = hide And ui(IMmb).Enabled(1) And ((q(0).Product = Enums.Product.Secure) Or (q(0).Product = Enums.Product.Custom) Or (q(0).Product = Enums.Product.Secure_WISE) Or (q(0).Product = Enums.Product.Custom_WISE))
        sMlb.Visible = hide And ui(IMlb).Enabled(1)

        ' Elim choice indexes 0 to 5 stand for 0, 30, 60, 90, 180 and 365 days, although the lines
        ' below list them out of that order.
        sElimDays0.Visible = hide And ui(IElim).Choices(0).Enabled(1)
        sElimDays180.Visible = hide And ui(IElim).Choices(4).Enabled(1)
        sElimDays30.Visible = hide And ui(IElim).Choices(1).Enabled(1)
        sElimDays365.Visible = hide And ui(IElim).Choices(5).Enabled(1)
        sElimDays60.Visible = hide And ui(IElim).Choices(2).Enabled(1)
        sElimDays90.Visible = hide And ui(IElim).Choices(3).Enabled(1)

        sPsb.Visible = hide And ui(IPsb).Enabled(1)
        sCash.Visible = hide And ui(ICash).Enabled(1)
        sHhcElimWaiver.Visible = hide And ui(IHhcElimWaiver).Enabled(1)
        ' sZeroDayAlways shares the HHC elimination waiver gate with sHhcElimWaiver, so the two
        ' always appear and disappear together.
        sZeroDayAlways.Visible = hide And ui(IHhcElimWaiver).Enabled(1)
        sInflation.Visible = hide And ui(IInflation).Enabled(1)
        ' Inflation term choices are 0 None, 1 Lifetime, 2 twenty years, 3 fifteen and 4 ten.
        sInflationTermLifetime.Visible = hide And ui(IInflationTerm).Choices(1).Enabled(1)
        sInflationTermYears20.Visible = hide And ui(IInflationTerm).Choices(2).Enabled(1)
        sInflationTermYears15.Visible = hide And ui(IInflationTerm).Choices(3).Enabled(1)
        sInflationTermYears10.Visible = hide And ui(IInflationTerm).Choices(4).Enabled(1)
        sInflationTermNone.Visible = hide And ui(IInflationTerm).Choices(0).Enabled(1)
        sinflationOptionLabel.Visible = hide

        ' The trackbar is gated by q(1).InflationTerm rather than the ui table. With a term of
        ' None it stays hidden even when the flag is True, and this line reads the stored term at
        ' the moment it runs.
        sInflationTrackbar.Visible = hide And (q(1).InflationTerm <> Enums.InflationTerm.None)

        ' Mode choices are 0 Annual, 1 SemiAnnual, 2 Quarterly and 3 Monthly.
        sModeAnnual.Visible = hide And ui(IMode).Choices(0).Enabled(1)
        sModeMonthly.Visible = hide And ui(IMode).Choices(3).Enabled(1)
        sModeQuarterly.Visible = hide And ui(IMode).Choices(2).Enabled(1)
        sModeSemiAnnual.Visible = hide And ui(IMode).Choices(1).Enabled(1)
        sNfo.Visible = hide And ui(INfo).Enabled(1)
        sPartnersBothInsured.Visible = hide And ui(IPartners).Choices(0).Enabled(1)
        ' Sex choices start at 1 for Male and 2 for Female; index 0 is not used by any control
        ' here.
        sSexMale.Visible = hide And ui(ISex).Choices(1).Enabled(1)
        sSexFemale.Visible = hide And ui(ISex).Choices(2).Enabled(1)
        ' Rate class indexes are 0 Preferred, 1 Select, 2 ClassI and 3 ClassII.
        sRateclassClassII.Visible = hide And ui(IRateclass).Choices(3).Enabled(1)
        sRateclassClassI.Visible = hide And ui(IRateclass).Choices(2).Enabled(1)
        sRateclassPreferred.Visible = hide And ui(IRateclass).Choices(0).Enabled(1)
        sRateclassSelect.Visible = hide And ui(IRateclass).Choices(1).Enabled(1)
        ' Return-of-premium choices are 0 None, 1 before age 65, 2 MMB times three less claims and
        ' 3 less claims.
        sRopBeforeAge65.Visible = hide And ui(IRop).Choices(1).Enabled(1)
        sRopMmbX3LessClaims.Visible = hide And ui(IRop).Choices(2).Enabled(1)
        sRopLessClaims.Visible = hide And ui(IRop).Choices(3).Enabled(1)
        sRopNone.Visible = hide And ui(IRop).Choices(0).Enabled(1)
        ' Limited pay choices are 0 Lifetime, 1 Pay20, 2 Pay10, 3 Pay65 and 4 SinglePay, so
        ' indexes 1 and 2 are not in term-length order.
        sLpoLifetime.Visible = hide And ui(ILpo).Choices(0).Enabled(1)
        sLpoPay10.Visible = hide And ui(ILpo).Choices(2).Enabled(1)
        sLpoPay20.Visible = hide And ui(ILpo).Choices(1).Enabled(1)
        sLpoPay65.Visible = hide And ui(ILpo).Choices(3).Enabled(1)
        sLpoSinglePay.Visible = hide And ui(ILpo).Choices(4).Enabled(1)
        sSpouseSecurity.Visible = hide And ui(ISecurity).Enabled(1)
        sSpouseShared.Visible = hide And ui(ISharedCare).Enabled(1)
        sSpouseSurvivorship.Visible = hide And ui(ISurvivorship).Enabled(1)
        ' The seven-, eight- and ten-year survivorship boxes also require q(0).Product to be
        ' Universal. Choice 1 is seven years, 2 is eight and 3 is ten, while the parent
        ' sSpouseSurvivorship box needs only ISurvivorship enabled.
        sSpouseSurvivorshipYears10.Visible = hide And ui(ISurvivorship).Choices(3).Enabled(1) And q(0).Product = Enums.Product.Universal
        sSpouseSurvivorshipYears7.Visible = hide And ui(ISurvivorship).Choices(1).Enabled(1) And q(0).Product = Enums.Product.Universal
        sSpouseSurvivorshipYears8.Visible = hide And ui(ISurvivorship).Choices(2).Enabled(1) And q(0).Product = Enums.Product.Universal
        sSpouseWaiver.Visible = hide And ui(IWaiver).Enabled(1)

        sPolicyMaxLabel.Visible = hide

        sProducerDiscount.Visible = hide And ui(IProducerDiscount).Enabled(1)
        sAssociationDiscount.Visible = hide And ui(IAssociationDiscount).Enabled(1)
        sCommonEmployerDiscount.Visible = hide And ui(ICommonEmployerDiscount).Enabled(1)
        sPartnership.Visible = hide And ui(uiEnum.Partnership).Enabled(1)

        sYears.Visible = hide

    End Sub

    ''' <summary>
    ''' When qt is QuoteType.Two this passes True to ShowHideSpouse, otherwise False. It always
    ''' recalculates afterwards, so the quote reflects the new single or joint setting.
    ''' </summary>
    Private Sub SpouseChangeCheck()

        If qt = Enums.QuoteType.Two Then
            ShowHideSpouse(True)
        Else
            ShowHideSpouse(False)
        End If
        recalc()

    End Sub


    '------------STATE CHROUTINES-------------
    Private Sub changeState(ByVal state As Enums.State, ByVal product As Enums.Product)
        ' init is a counter, not a flag, so nested setters that also raise it keep it above its
        ' starting value until the outermost one lowers it. No recalc runs in this routine.
        init += 1

        changeLabels(state, product)
        checkProduct()

        init -= 1

    End Sub


    '------------PERSON CHROUTINES------------
    Private Sub SetControls(ByVal cs As Integer)
        ' Layout is suspended while every stored choice for applicant cs is pushed into its
        ' controls. Each setter still calls recalc itself, so one SetControls call recalculates
        ' once per setter.
        Me.SuspendLayout()
        ' The age is captured before the birthdate and birthday setters run. That way setAge
        ' receives the age as stored on entry, whatever those setters leave in q(cs).Age.
        Dim agetemp As Integer = q(cs).Age
        'without age resetting because age has not changed
        setBirthdate(cs, q(cs).Birthdate)
        setBirthdayLast30Days(cs, q(cs).BirthdayLast30Days)

        'with age resetting because age may have changed
        setAge(cs, agetemp)
        ' If Mmb or Mlb holds a fractional Double or Decimal, Convert.ToInt32 rounds it to the
        ' nearest whole number with ties to even, so 150.5 becomes 150 and 151.5 becomes 152.
        ' Values outside the Int32 range throw OverflowException, and the result is widened back
        ' to Decimal for the setter.
        setMmb(cs, CDec(Convert.ToInt32(q(cs).Mmb)))
        setMlb(cs, CDec(Convert.ToInt32(q(cs).Mlb)))
        setSex(cs, q(cs).Sex)
        setRateclass(cs, q(cs).Rateclass)
        setMode(cs, q(cs).Mode)
        setBenefitPeriod(cs, q(cs).BenefitPeriod)
        setElim(cs, q(cs).Elim)
        setInflation(cs, q(cs).Inflation)
        setHhcElimWaiver(cs, q(cs).HhcElimWaiver)
        setNfo(cs, q(cs).Nfo)
        setSurvivorship(cs, q(cs).Survivorship)
        setJointWop(cs, q(cs).JointWop)
        setRop(cs, q(cs).Rop)
        setLpo(cs, q(cs).Lpo)
        setSecurity(cs, q(cs).Security)
        setHhc(cs, q(cs).Hhc)
        setHhcOption(cs, q(cs).HhcOption)
        setAlfOption(cs, q(cs).AlfOption)
        setCash(cs, q(cs).Cash)
        setSharedCare(cs, q(cs).SharedCare)
        setAssociationDiscount(cs, q(cs).AssociationDiscount)
        setCommonEmployerDiscount(cs, q(cs).CommonEmployerDiscount)
        setProducerDiscount(cs, q(cs).ProducerDiscount)
        setPartnership(cs, q(cs).Partnership)

        Me.ResumeLayout()
    End Sub

    ''' <summary>
    ''' One state is written to both q(IPrimary) and q(ISpouse), and cs is not used. Target premium
    ''' is switched to Disabled before anything else.
    ''' </summary>
    Private Sub setState(ByVal cs As Integer, ByVal v As Enums.State)
        init += 1

        disableTargetPremium()
        Dim index As Integer
        Dim found = False
        ' The loop walks every combo item without exiting early, so if aStateItems repeats v, the
        ' last matching index wins. aStateItems must hold at least as many entries as the combo
        ' has items.
        For i = 0 To State.Properties.Items.Count - 1
            If (aStateItems(i) = v) Then
                found = True
                index = i
            End If
        Next
        ' An unlisted state falls back to the first entry. For example, if v is not among the
        ' entries, the combo shows index 0 and both applicants get aStateItems(0) instead of v.
        If (Not found) Then
            v = aStateItems(0)
            index = 0
        End If
        State.SelectedIndex = index

        q(IPrimary).State = v
        q(ISpouse).State = v
        ' init is lowered before recalc, so the recalculation runs at the caller's init level
        ' rather than inside this setter's bracket.
        init -= 1

        recalc()
    End Sub


    ''' <summary>
    ''' Stores v in the cs entry of q and checks the matching male or female option. A value other
    ''' than Male or Female is still stored but leaves both options untouched. A cs that is neither
    ''' IPrimary nor ISpouse changes nothing, yet still triggers recalc.
    ''' </summary>
    Private Sub setSex(ByVal cs As Integer, ByVal v As Enums.Sex)

        init += 1


        Select Case cs
            Case IPrimary
                q(IPrimary).Sex = v
                Select Case v
                    Case Enums.Sex.Male
                        cSexMale.Checked = True
                    Case Enums.Sex.Female
                        cSexFemale.Checked = True
                End Select
            Case ISpouse
                q(ISpouse).Sex = v
                Select Case v
                    Case Enums.Sex.Male
                        sSexMale.Checked = True
                    Case Enums.Sex.Female
                        sSexFemale.Checked = True
                End Select
        End Select

        init -= 1

        recalc()


    End Sub

    ''' <summary>
    ''' Rate class follows the same pattern: the stored value always takes v, while only the four
    ''' listed classes move a check.
    ''' </summary>
    Private Sub setRateclass(ByVal cs As Integer, ByVal v As Enums.Rateclass)
        init += 1

        Select Case cs
            Case IPrimary
                q(IPrimary).Rateclass = v
                Select Case v
                    Case Enums.Rateclass.Preferred
                        cRateclassPreferred.Checked = True
                    Case Enums.Rateclass.Select
                        cRateclassSelect.Checked = True
                    Case Enums.Rateclass.ClassI
                        cRateclassClassI.Checked = True
                    Case Enums.Rateclass.ClassII
                        cRateclassClassII.Checked = True
                End Select
            Case ISpouse
                q(ISpouse).Rateclass = v
                Select Case v
                    Case Enums.Rateclass.Preferred
                        sRateclassPreferred.Checked = True
                    Case Enums.Rateclass.Select
                        sRateclassSelect.Checked = True
                    Case Enums.Rateclass.ClassI
                        sRateclassClassI.Checked = True
                    Case Enums.Rateclass.ClassII
                        sRateclassClassII.Checked = True
                End Select
        End Select

        init -= 1

        recalc()
    End Sub

    ''' <summary>
    ''' Besides storing and checking the payment mode, this brings the target premium data in line
    ''' while init is still raised, then recalculates.
    ''' </summary>
    Private Sub setMode(ByVal cs As Integer, ByVal v As Enums.Mode)
        init += 1

        Select Case cs
            Case IPrimary
                q(IPrimary).Mode = v
                Select Case v
                    Case Enums.Mode.Annual
                        cModeAnnual.Checked = True
                    Case Enums.Mode.SemiAnnual
                        cModeSemiAnnual.Checked = True
                    Case Enums.Mode.Quarterly
                        cModeQuarterly.Checked = True
                    Case Enums.Mode.Monthly
                        cModeMonthly.Checked = True
                End Select
            Case ISpouse
                q(ISpouse).Mode = v
                Select Case v
                    Case Enums.Mode.Annual
                        sModeAnnual.Checked = True
                    Case Enums.Mode.SemiAnnual
                        sModeSemiAnnual.Checked = True
                    Case Enums.Mode.Quarterly
                        sModeQuarterly.Checked = True
                    Case Enums.Mode.Monthly
                        sModeMonthly.Checked = True
                End Select
        End Select
        TargetPremiumChangeMode()
        init -= 1

        recalc()
    End Sub

    ''' <summary>
    ''' Does nothing until tpd exists. The c and t modes both copy the primary's mode and sMode
    ''' copies the spouse's, whichever applicant changed, then checkTarget runs on the updated data.
    ''' </summary>
    Private Sub TargetPremiumChangeMode()
        If ((tpd IsNot Nothing)) Then
            tpd.cMode = q(IPrimary).Mode
            tpd.sMode = q(ISpouse).Mode
            tpd.tMode = q(IPrimary).Mode
            checkTarget()
        End If
    End Sub
    ''' <summary>
    ''' Called at the start of setState. It sets the target premium option to Disabled and re-runs
    ''' checkTarget, again only when tpd exists.
    ''' </summary>
    Private Sub disableTargetPremium()
        If ((tpd IsNot Nothing)) Then
            tpd.targetPremiumOption = TargetPremiumData.TargetPremiumOptionEnum.Disabled
            checkTarget()
        End If
    End Sub

    ''' <summary>
    ''' UseMLB and two to six years each map to one option per applicant. Other values are stored
    ''' without moving a check.
    ''' </summary>
    Private Sub setBenefitPeriod(ByVal cs As Integer, ByVal v As Enums.BenefitPeriod)
        init += 1

        Select Case cs
            Case IPrimary
                q(IPrimary).BenefitPeriod = v
                Select Case v
                    Case Enums.BenefitPeriod.UseMLB
                        cBenefitPeriodUseMLB.Checked = True
                    Case Enums.BenefitPeriod.Years2
                        cBenefitPeriodYears2.Checked = True
                    Case Enums.BenefitPeriod.Years3
                        cBenefitPeriodYears3.Checked = True
                    Case Enums.BenefitPeriod.Years4
                        cBenefitPeriodYears4.Checked = True
                    Case Enums.BenefitPeriod.Years5
                        cBenefitPeriodYears5.Checked = True
                    Case Enums.BenefitPeriod.Years6
                        cBenefitPeriodYears6.Checked = True
                End Select
            Case ISpouse
                q(ISpouse).BenefitPeriod = v
                Select Case v
                    Case Enums.BenefitPeriod.UseMLB
                        sBenefitPeriodUseMLB.Checked = True
                    Case Enums.BenefitPeriod.Years2
                        sBenefitPeriodYears2.Checked = True
                    Case Enums.BenefitPeriod.Years3
                        sBenefitPeriodYears3.Checked = True
                    Case Enums.BenefitPeriod.Years4
                        sBenefitPeriodYears4.Checked = True
                    Case Enums.BenefitPeriod.Years5
                        sBenefitPeriodYears5.Checked = True
                    Case Enums.BenefitPeriod.Years6
                        sBenefitPeriodYears6.Checked = True
                End Select
        End Select

        init -= 1

        recalc()
    End Sub

    ''' <summary>
    ''' Elimination period follows the same store-then-check pattern, with six day counts from 0 to
    ''' 365.
    ''' </summary>
    Private Sub setElim(ByVal cs As Integer, ByVal v As Enums.Elim)
        init += 1

        Select Case cs
            Case IPrimary
                q(IPrimary).Elim = v
                Select Case v
                    Case Enums.Elim.Days0
                        cElimDays0.Checked = True
                    Case Enums.Elim.Days30
                        cElimDays30.Checked = True
                    Case Enums.Elim.Days60
                        cElimDays60.Checked = True
                    Case Enums.Elim.Days90
                        cElimDays90.Checked = True
                    Case Enums.Elim.Days180
                        cElimDays180.Checked = True
                    Case Enums.Elim.Days365
                        cElimDays365.Checked = True
                End Select
            Case ISpouse
                q(ISpouse).Elim = v
                Select Case v
                    Case Enums.Elim.Days0
                        sElimDays0.Checked = True
                    Case Enums.Elim.Days30
                        sElimDays30.Checked = True
                    Case Enums.Elim.Days60
                        sElimDays60.Checked = True
                    Case Enums.Elim.Days90
                        sElimDays90.Checked = True
                    Case Enums.Elim.Days180
                        sElimDays180.Checked = True
                    Case Enums.Elim.Days365
                        sElimDays365.Checked = True
                End Select
        End Select

        init -= 1

        recalc()
    End Sub


    ''' <summary>
    ''' Picks the combo index for v with a three-step fallback: the requested value if the
    ''' applicant's list holds it, else the value already stored in q(cs).Inflation, else the first
    ''' entry. For example, if v is absent but the stored value sits at entry 2, the stored value is
    ''' kept and index 2 is selected.
    ''' </summary>
    Private Sub setInflation(ByVal cs As Integer, ByVal v As Enums.Inflation)
        init += 1

        Dim index As Integer
        Dim count As Integer
        Select Case cs
            Case IPrimary
                ' count is the last valid index, one less than the combo's item count.
                ' aInflationItems takes cs as its first index, so each applicant is matched
                ' against its own row.
                count = cInflation.Properties.Items.Count - 1
            Case ISpouse
                count = sInflation.Properties.Items.Count - 1
        End Select
        Dim found = False
        For i = 0 To count
            If (aInflationItems(cs, i) = v) Then
                found = True
                index = i
            End If
        Next
        If (Not found) Then
            For i = 0 To count
                If (aInflationItems(cs, i) = q(cs).Inflation) Then
                    v = q(cs).Inflation
                    found = True
                    index = i
                End If
            Next
        End If
        ' When neither value is listed, entry 0 of that applicant's row is stored and selected. If
        ' cs matches neither case, count stays 0 so only that entry is checked, and no combo is
        ' updated.
        If (Not found) Then
            v = aInflationItems(cs, 0)
            index = 0
        End If

        q(cs).Inflation = v
        Select Case cs
            Case IPrimary
                cInflation.SelectedIndex = index
            Case ISpouse
                sInflation.SelectedIndex = index
        End Select

        init -= 1

        recalc()
    End Sub

    ''' <summary>
    ''' Stores buy-up or non-buy-up by writing q(0) or q(1) directly, and checks the matching
    ''' option.
    ''' </summary>
    Private Sub setInflationType(ByVal cs As Integer, ByVal v As Enums.InflationType)
        init += 1

        Select Case cs
            Case IPrimary
                q(0).InflationType = v
                Select Case v
                    Case Enums.InflationType.Buyup
                        cInflationTypeBuyup.Checked = True
                    Case Enums.InflationType.NonBuyup
                        cInflationTypeNonBuyup.Checked = True
                End Select
            Case ISpouse
                q(1).InflationType = v
                Select Case v
                    Case Enums.InflationType.Buyup
                        sInflationTypeBuyup.Checked = True
                    Case Enums.InflationType.NonBuyup
                        sInflationTypeNonBuyup.Checked = True
                End Select
        End Select

        init -= 1

        recalc()
    End Sub

    ''' <summary>
    ''' Stores the term in q(0) or q(1) and checks one of five term options. ShowHideSpouseControls
    ''' reads this stored term for q(1) to decide whether the spouse trackbar shows.
    ''' </summary>
    Private Sub setInflationTerm(ByVal cs As Integer, ByVal v As Enums.InflationTerm)
        init += 1

        Select Case cs
            Case IPrimary
                q(0).InflationTerm = v
                Select Case v
                    Case Enums.InflationTerm.None
                        cInflationTermNone.Checked = True
                    Case Enums.InflationTerm.Lifetime
                        cInflationTermLifetime.Checked = True
                    Case Enums.InflationTerm.Years20
                        cInflationTermYears20.Checked = True
                    Case Enums.InflationTerm.Years15
                        cInflationTermYears15.Checked = True
                    Case Enums.InflationTerm.Years10
                        cInflationTermYears10.Checked = True
                End Select
            Case ISpouse
                q(1).InflationTerm = v
                Select Case v
                    Case Enums.InflationTerm.None
                        sInflationTermNone.Checked = True
                    Case Enums.InflationTerm.Lifetime
                        sInflationTermLifetime.Checked = True
                    Case Enums.InflationTerm.Years20
                        sInflationTermYears20.Checked = True
                    Case Enums.InflationTerm.Years15
                        sInflationTermYears15.Checked = True
                    Case Enums.InflationTerm.Years10
                        sInflationTermYears10.Checked = True
                End Select
        End Select

        init -= 1

        recalc()
    End Sub

    ''' <summary>
    ''' The trackbar position is the option's underlying value minus one, so an option whose value
    ''' is 3 lands at position 2.
    ''' </summary>
    Private Sub setInflationOption(ByVal cs As Integer, ByVal v As Enums.InflationOption)
        init += 1

        Select Case cs
            Case IPrimary
                q(cs).InflationOption = v
                cInflationTrackbar.Value = v - 1
            Case ISpouse
                q(cs).InflationOption = v
                sInflationTrackbar.Value = v - 1
        End Select

        init -= 1

        recalc()
    End Sub

    ''' <summary>
    ''' The waiver is a single check box: None clears it, Yes checks it, and any other value is
    ''' stored without changing the box.
    ''' </summary>
    Private Sub setHhcElimWaiver(ByVal cs As Integer, ByVal v As Enums.HhcElimWaiver)
        init += 1
        Select Case cs
            Case IPrimary
                q(cs).HhcElimWaiver = v
                Select Case v
                    Case Enums.HhcElimWaiver.None
                        cHhcElimWaiver.Checked = False
                    Case Enums.HhcElimWaiver.Yes
                        cHhcElimWaiver.Checked = True
                End Select
            Case ISpouse
                q(cs).HhcElimWaiver = v
                Select Case v
                    Case Enums.HhcElimWaiver.None
                        sHhcElimWaiver.Checked = False
                    Case Enums.HhcElimWaiver.Yes
                        sHhcElimWaiver.Checked = True
                End Select
        End Select
        init -= 1

        recalc()
    End Sub

    ''' <summary>
    ''' Nfo uses the same two-state mapping: None clears the box and Yes checks it.
    ''' </summary>
    Private Sub setNfo(ByVal cs As Integer, ByVal v As Enums.Nfo)
        init += 1
        Select Case cs
            Case IPrimary
                q(cs).Nfo = v
                Select Case v
                    Case Enums.Nfo.None
                        cNfo.Checked = False
                    Case Enums.Nfo.Yes
                        cNfo.Checked = True
                End Select
            Case ISpouse
                q(cs).Nfo = v
                Select Case v
                    Case Enums.Nfo.None
                        sNfo.Checked = False
                    Case Enums.Nfo.Yes
                        sNfo.Checked = True
                End Select
        End Select
        init -= 1

        recalc()
    End Sub

    ''' <summary>
    ''' None clears the parent survivorship box and all three year boxes. Days2520, Days2880 and
    ''' Days3600 check the seven-, eight- and ten-year box respectively along with the parent, and
    ''' this code does not itself clear the other year boxes in those cases.
    ''' </summary>
    Private Sub setSurvivorship(ByVal cs As Integer, ByVal v As Enums.Survivorship)
        init += 1

        Select Case cs
            Case IPrimary
                q(IPrimary).Survivorship = v
                Select Case v
                    Case Enums.Survivorship.None
                        cSpouseSurvivorshipYears7.Checked = False
                        cSpouseSurvivorshipYears8.Checked = False
                        cSpouseSurvivorshipYears10.Checked = False
                        cSpouseSurvivorship.Checked = False
                    Case Enums.Survivorship.Days2520
                        cSpouseSurvivorshipYears7.Checked = True
                        cSpouseSurvivorship.Checked = True
                    Case Enums.Survivorship.Days2880
                        cSpouseSurvivorshipYears8.Checked = True
                        cSpouseSurvivorship.Checked = True
                    Case Enums.Survivorship.Days3600
                        cSpouseSurvivorshipYears10.Checked = True
                        cSpouseSurvivorship.Checked = True
                End Select
            Case ISpouse
                q(ISpouse).Survivorship = v
                Select Case v
                    Case Enums.Survivorship.None
                        sSpouseSurvivorshipYears7.Checked = False
                        sSpouseSurvivorshipYears8.Checked = False
                        sSpouseSurvivorshipYears10.Checked = False
                        sSpouseSurvivorship.Checked = False
                    Case Enums.Survivorship.Days2520
                        sSpouseSurvivorshipYears7.Checked = True
                        sSpouseSurvivorship.Checked = True
                    Case Enums.Survivorship.Days2880
                        sSpouseSurvivorshipYears8.Checked = True
                        sSpouseSurvivorship.Checked = True
                    Case Enums.Survivorship.Days3600
                        sSpouseSurvivorshipYears10.Checked = True
                        sSpouseSurvivorship.Checked = True
                End Select
        End Select

        ' init is lowered before recalc, as in the other setters.
        init -= 1

        recalc()
    End Sub

End Class
