Imports System.Configuration
Partial Public Class Quote_Inputs_Universal
    Inherits DevExpress.XtraEditors.XtraUserControl

    ''' <summary>
    ''' Raises every grid toggle button to the top of its container's z-order so panels that are
    ''' moved, shown or resized elsewhere in this class do not draw over them. Where buttons overlap
    ''' each other, the last one called ends up on top.
    ''' </summary>
    Private Sub BringGridButtonsToFront()
        MlbGridButton.BringToFront()
        BenefitGridButton.BringToFront()
        MaximumBenefitsMmbGridButton.BringToFront()
        ClientGridButton.BringToFront()
        AgeGridButton.BringToFront()
        ProducerDiscountGridButton.BringToFront()
        CashGridButton.BringToFront()
        HhcGridButton.BringToFront()
        AlfGridButton.BringToFront()
        HhcProfessionalGridButton.BringToFront()
        InflationGridButton.BringToFront()
        InflationTypeGridButton.BringToFront()
        InflationTermGridButton.BringToFront()
        InflationOptionGridButton.BringToFront()
        PartnershipGridButton.BringToFront()
        NonforfeitureSBPGridButton.BringToFront()
        SpouseWaiverGridButton.BringToFront()
        SpouseSurvivorshipGridButton.BringToFront()
        SpouseSecurityGridButton.BringToFront()
        SpouseSharedGridButton.BringToFront()
        ModeGridButton.BringToFront()
        RopGridButton.BringToFront()
        LpoGridButton.BringToFront()
        HhcElimWaiverGridButton.BringToFront()
        ElimGridButton.BringToFront()
        PartnersGridButton.BringToFront()
        SexGridButton.BringToFront()
        RateclassGridButton.BringToFront()
        AssociationDiscountGridButton.BringToFront()
        CommonEmployerDiscountGridButton.BringToFront()
    End Sub

    ''' <summary>
    ''' Returns the screen to a no-error state. The error label is emptied and made transparent, and
    ''' the three premium boxes go back to white. Each clear* helper below then resets its own input
    ''' group, and the grid buttons are raised again at the end.
    ''' </summary>
    Private Sub ResetErrorMessage()
        ErrorLabel.BackColor = Color.Transparent
        ErrorLabel.Text = ""
        cPremium.BackColor = Color.White
        sPremium.BackColor = Color.White
        tPremium.BackColor = Color.White

        clearState()
        clearProduct()
        clearBirthdate()
        clearMlb()
        clearMmb()
        clearYears()
        clearHhc()
        clearBenefit()
        clearCash()
        clearPartners()
        clearAssociationDiscount()
        clearCommonEmployerDiscount()
        clearProducerDiscount()
        clearSpouseSecurity()
        clearSpouseWaiver()
        clearSpouseShared()
        clearSex()
        clearRateclass()
        clearSpouseSurvivorship()
        clearRop()
        clearLpo()
        clearAge()
        clearInflation()
        clearElim()
        clearAlf()
        clearMode()
        clearPsb()
        clearHhcElimWaiver()
        clearNonforfeitureSBP()
        clearPartnership()


        ' The max picker buttons are put back to the default border style here, because none of
        ' the clear* helpers above touch them.
        cMaxPickerButton.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Default
        sMaxPickerButton.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Default

        cMaxPickerButton.Appearance.BackColor = Color.Transparent
        sMaxPickerButton.Appearance.BackColor = Color.Transparent
        ' Runs last so the grid buttons end up above anything the clear calls above changed.
        BringGridButtonsToFront()
    End Sub

    ''' <summary>
    ''' Rebuilds the State combo from the rate engine's enabled flags. It keeps the first
    ''' applicant's state if that state is still offered, and otherwise selects the first state in
    ''' the list.
    ''' </summary>
    Private Sub setStateAvailable()
        Dim stateAvailableCount As Integer = -1
        Dim i As Integer
        Dim j As Integer
        ' Indexes 0 to 51 of re.StatesEnabled are copied to both applicants (j = 0 and 1), so both
        ' always get the same state availability.
        For i = 0 To 51
            For j = 0 To 1
                ui(4).Choices(i).Enabled(j) = re.StatesEnabled(i)
            Next
        Next
        ' aStateItems maps a combo position to a choice index: if only choices 3 and 7 are
        ' enabled, item 0 maps to 3 and item 1 to 7. Only applicant 0's flag is read, which the
        ' loop above keeps equal to applicant 1's.
        State.Properties.Items.Clear()
        For i = ui(4).Choices.Min To ui(4).Choices.Max
            If ui(4).Choices(i).Enabled(0) = True Then
                stateAvailableCount = stateAvailableCount + 1
                State.Properties.Items.Add(ui(4).Choices(i).Text)
                aStateItems(stateAvailableCount) = i
            End If
        Next
        ' When no state is enabled, stateAvailableCount stays -1 and this loop does not run. The
        ' fallback below then uses whatever aStateItems(0) held from an earlier call.
        Dim StillPresent As Boolean = False
        For i = 0 To stateAvailableCount
            If q(0).State = aStateItems(i) Then StillPresent = True
        Next
        ' The setState call runs with init raised by one and is skipped entirely once init has
        ' reached 1000. init is lowered again afterwards, so the count stays balanced.
        If init < 1000 Then
            init = init + 1
            If StillPresent = True Then
                setState(0, q(0).State)
            Else
                setState(0, aStateItems(0))
            End If
            init = init - 1
        End If
    End Sub

    ''' <summary>
    ''' Sets which products each applicant may choose and refills the Product combo. If the first
    ''' applicant's current product is no longer offered, it is moved to the first listed product.
    ''' </summary>
    Friend Sub setProductAvailable(v As MoORateEngine.Enums.Product)
        Dim i As Integer
        ' MainformRef is filled from ParentForm only when it is still Nothing.
        If IsNothing(MainformRef) Then MainformRef = ParentForm
        For i = 0 To 1
            ' Universal is enabled only when the UniversalProductEnabled setting exists and
            ' converts with CBool. A missing key, or a value CBool cannot convert (caught below),
            ' leaves it disabled.
            Try
                If ConfigurationManager.AppSettings("UniversalProductEnabled") IsNot Nothing Then
                    ui(29).Choices(0).Enabled(i) = CBool(ConfigurationManager.AppSettings("UniversalProductEnabled"))
                Else
                    ui(29).Choices(0).Enabled(i) = False
                End If
            Catch ex As Exception
                ui(29).Choices(0).Enabled(i) = False
            End Try

            ' Choices 1 and 2 are always enabled and choice 3 never is, in every state.
            ui(29).Choices(1).Enabled(i) = True
            ui(29).Choices(2).Enabled(i) = True

            ' Choice 4 can only be enabled for a Wisconsin quote, and then only as
            ' MainformRef.getEnableProductWISE() returns. The state is read from the first
            ' applicant.
            If q(0).State = MoORateEngine.Enums.State.Wisconsin Then
                ui(29).Choices(3).Enabled(i) = False                '####Secure WISE
                ui(29).Choices(4).Enabled(i) = MainformRef.getEnableProductWISE()              '####Custom WISE
            Else
                ui(29).Choices(3).Enabled(i) = False                '####Secure WISE
                ui(29).Choices(4).Enabled(i) = False                '####Custom WISE
            End If
        Next
        Dim ProductAvailableCount As Integer = -1
        Dim j As Integer
        ' The combo order is Custom, Custom WISE, Secure, Secure WISE, Universal, which differs
        ' from the choice index order. aProductItems maps each combo position to its product. For
        ' a Wisconsin quote with WISE enabled and Universal off, the list is Custom, Custom
        ' (Wisconsin State Employees), Secure, so position 1 maps to Custom_WISE.
        Product.Properties.Items.Clear()

        If ui(29).Choices(2).Enabled(0) = True Then        '####Custom
            ProductAvailableCount = ProductAvailableCount + 1
            Product.Properties.Items.Add("Custom")
            aProductItems(ProductAvailableCount) = MoORateEngine.Enums.Product.Custom
        End If

        If ui(29).Choices(4).Enabled(0) = True Then        '####Custom WISE
            ProductAvailableCount = ProductAvailableCount + 1
            Product.Properties.Items.Add("Custom (Wisconsin State Employees)")
            aProductItems(ProductAvailableCount) = MoORateEngine.Enums.Product.Custom_WISE
        End If

        If ui(29).Choices(1).Enabled(0) = True Then        '####Secure
            ProductAvailableCount = ProductAvailableCount + 1
            Product.Properties.Items.Add("Secure")
            aProductItems(ProductAvailableCount) = MoORateEngine.Enums.Product.Secure
        End If

        If ui(29).Choices(3).Enabled(0) = True Then        '####Secure WISE
            ProductAvailableCount = ProductAvailableCount + 1
            Product.Properties.Items.Add("Secure (Wisconsin State Employees)")
            aProductItems(ProductAvailableCount) = MoORateEngine.Enums.Product.Secure_WISE
        End If

        If ui(29).Choices(0).Enabled(0) = True Then        '####Universal
            ProductAvailableCount = ProductAvailableCount + 1
            Product.Properties.Items.Add("Universal")
            aProductItems(ProductAvailableCount) = MoORateEngine.Enums.Product.Universal
        End If


        ' If the first applicant's product is not among the listed ones, it is moved to
        ' aProductItems(0). Because choice 2 is always enabled above, that first item is always
        ' Custom.
        Dim StillPresent As Boolean = False
        For j = 0 To ProductAvailableCount
            If q(0).Product = aProductItems(j) Then StillPresent = True
        Next
        If Not StillPresent Then setProduct(0, aProductItems(0))
    End Sub

    ''' <summary>
    ''' Shows or hides the birthdate row and sets ui(33)'s enabled flag for both applicants to
    ''' match, so the row's visibility and its enabled state never disagree.
    ''' </summary>
    Private Sub setBirthdateAvailable(pBirthdate As Boolean)
        Dim i As Integer
        For i = 0 To 1
            ui(33).Enabled(i) = pBirthdate
        Next
        BirthdateLabel.Visible = pBirthdate
        cBirthdate.Visible = pBirthdate
        sBirthdate.Visible = pBirthdate
    End Sub

    ''' <summary>
    ''' Follows the same pattern as setBirthdateAvailable for the birthday-in-last-30-days boxes,
    ''' using ui(32). There is no label to toggle.
    ''' </summary>
    Private Sub setBirthdayLast30DaysAvailable(pBirthdayLast30Days As Boolean)
        Dim i As Integer
        For i = 0 To 1
            ui(32).Enabled(i) = pBirthdayLast30Days
        Next
        cBirthdayLast30Days.Visible = pBirthdayLast30Days
        sBirthdayLast30Days.Visible = pBirthdayLast30Days

    End Sub

    ''' <summary>
    ''' Enables the three partner status choices and stacks the visible rows without gaps. When an
    ''' applicant's checked option has just been hidden, that applicant is moved to the first option
    ''' still shown.
    ''' </summary>
    Private Sub setPartnersAvailable(pBothInsured As Boolean, pOneInsured As Boolean, pNone As Boolean)
        Dim i As Integer
        Dim AllChecksGood As Boolean
        ' Row height and first row top are design pixels scaled by DPIY; at DPIY 1, rows sit at
        ' 25, 42 and 59.
        Dim PartnersRowHeight As Integer = 17 * DPIY
        Dim sAllChecksGood As Boolean
        Dim ValTop As Integer = 25 * DPIY
        For i = 0 To 1
            ui(5).Choices(0).Enabled(i) = pBothInsured
            ui(5).Choices(1).Enabled(i) = pOneInsured
            ui(5).Choices(2).Enabled(i) = pNone
        Next
        ' Header
        If pBothInsured Or pOneInsured Or pNone Then
            PartnersGroupPanel.Visible = True
        Else
            PartnersGroupPanel.Visible = False
            PartnersGridButton.Checked = False
        End If
        ' Both Insured
        If pBothInsured Then
            PartnersBothInsuredLabel.Top = ValTop
            cPartnersBothInsured.Top = ValTop
            ' Only Both Insured has a second-applicant box, so the other rows position only the
            ' label and the first applicant's box.
            sPartnersBothInsured.Top = ValTop
            ValTop = ValTop + PartnersRowHeight
        End If
        ' One Insured
        If pOneInsured Then
            PartnersOneInsuredLabel.Top = ValTop
            cPartnersOneInsured.Top = ValTop
            ValTop = ValTop + PartnersRowHeight
        End If
        ' None
        If pNone Then
            PartnersNoneLabel.Top = ValTop
            cPartnersNone.Top = ValTop
            ValTop = ValTop + PartnersRowHeight
        End If

        PartnersBothInsuredLabel.Visible = pBothInsured
        PartnersOneInsuredLabel.Visible = pOneInsured
        PartnersNoneLabel.Visible = pNone

        cPartnersBothInsured.Visible = pBothInsured
        cPartnersOneInsured.Visible = pOneInsured
        cPartnersNone.Visible = pNone
        ' A checked box whose label is now hidden means the current choice is no longer allowed.
        ' Visible is read back from the label, and in WinForms it also reads False while any
        ' containing control is hidden, not only when it was set False above.
        AllChecksGood = True
        If AllChecksGood And cPartnersBothInsured.Checked Then
            If PartnersBothInsuredLabel.Visible = False Then AllChecksGood = False
        End If
        If AllChecksGood And cPartnersOneInsured.Checked Then
            If PartnersOneInsuredLabel.Visible = False Then AllChecksGood = False
        End If
        If AllChecksGood And cPartnersNone.Checked Then
            If PartnersNoneLabel.Visible = False Then AllChecksGood = False
        End If
        ' For the second applicant, only the Both Insured box is checked, matching the single
        ' second-applicant box positioned above.
        sAllChecksGood = True
        If sAllChecksGood And sPartnersBothInsured.Checked Then
            If PartnersBothInsuredLabel.Visible = False Then sAllChecksGood = False
        End If

        ' The fallback tries Both Insured, then One Insured, then None, and takes the first one
        ' shown. init is raised by 2 around the setPartners calls and lowered by the same amount.
        ' If no row is shown, no call is made.
        If Not AllChecksGood Then
            init = init + 2
            If AllChecksGood = False And PartnersBothInsuredLabel.Visible = True Then
                setPartners(0, MoORateEngine.Enums.Partners.BothInsured)
                AllChecksGood = True
            End If
            If AllChecksGood = False And PartnersOneInsuredLabel.Visible = True Then
                setPartners(0, MoORateEngine.Enums.Partners.OneInsured)
                AllChecksGood = True
            End If
            If AllChecksGood = False And PartnersNoneLabel.Visible = True Then
                setPartners(0, MoORateEngine.Enums.Partners.None)
                AllChecksGood = True
            End If
            init = init - 2
        End If
        ' Same fallback for the second applicant (index 1).
        If sAllChecksGood = False Then
            init = init + 2
            If sAllChecksGood = False And PartnersBothInsuredLabel.Visible = True Then
                setPartners(1, MoORateEngine.Enums.Partners.BothInsured)
                sAllChecksGood = True
            End If
            If sAllChecksGood = False And PartnersOneInsuredLabel.Visible = True Then
                setPartners(1, MoORateEngine.Enums.Partners.OneInsured)
                sAllChecksGood = True
            End If
            If sAllChecksGood = False And PartnersNoneLabel.Visible = True Then
                setPartners(1, MoORateEngine.Enums.Partners.None)
                sAllChecksGood = True
            End If
            init = init - 2
        End If
    End Sub

    ''' <summary>
    ''' Enables ages s to f for both applicants and disables every other choice up to 87. It then
    ''' refills both age lists and reapplies each applicant's previous age.
    ''' </summary>
    Private Sub setAgeAvailable(s As Integer, f As Integer)
        ' Both ages are read before the lists are cleared so they can be passed back to setAge at
        ' the end.
        Dim startingc As Integer = q(0).Age
        Dim startingd As Integer = q(1).Age
        Dim i As Integer
        Dim j As Integer
        Dim k As Integer
        For i = 0 To 1
            ' The three loops cover indexes 0 to 87, so ui(1).Choices must hold at least 88
            ' entries and f should not exceed 87. If s is 0, the first loop does nothing.
            For j = 0 To s - 1
                ui(1).Choices(j).Enabled(i) = False
            Next
            For j = s To f
                ui(1).Choices(j).Enabled(i) = True
            Next
            For j = f + 1 To 87
                ui(1).Choices(j).Enabled(i) = False
            Next
        Next

        cAgeListbox.Items.Clear()
        sAgeListbox.Items.Clear()
        ' List position k - s holds age k. For s = 40 and f = 79 there are 40 items: item 0 is "
        ' 40   " and item 39 is "   79   ".
        For k = s To f
            cAgeListbox.Items.Add("   " & k.ToString & "   ")
            sAgeListbox.Items.Add("   " & k.ToString & "   ")
        Next

        ' Switching through None and back to One resets each list's selection state before setAge
        ' applies the ages. An exception from the switch is ignored, and the ages are still
        ' applied.
        Try
            cAgeListbox.SelectionMode = System.Windows.Forms.SelectionMode.None
            sAgeListbox.SelectionMode = System.Windows.Forms.SelectionMode.None
            cAgeListbox.SelectionMode = System.Windows.Forms.SelectionMode.One
            sAgeListbox.SelectionMode = System.Windows.Forms.SelectionMode.One
        Catch ae As Exception

        End Try

        setAge(0, startingc)
        setAge(1, startingd)
    End Sub


    ''' <summary>
    ''' Offers male and female to both applicants and lays out the shown rows. An applicant whose
    ''' sex is no longer offered is moved to one that is.
    ''' </summary>
    Private Sub setSexAvailable(pSexMale As Boolean, pSexFemale As Boolean)
        Dim i As Integer
        Dim AllChecksGood As Boolean
        Dim SexRowHeight As Integer = 17 * DPIY
        Dim sAllChecksGood As Boolean
        Dim ValTop As Integer = 25 * DPIY
        ' Only choices 1 and 2 of ui(9) are set here; choice 0 keeps whatever flag it already had.
        For i = 0 To 1
            ui(9).Choices(1).Enabled(i) = pSexMale
            ui(9).Choices(2).Enabled(i) = pSexFemale
        Next
        ' Header
        If pSexMale Or pSexFemale Then
            SexGroupPanel.Visible = True
        Else
            SexGroupPanel.Visible = False
            SexGridButton.Checked = False
        End If
        ' Male
        If pSexMale Then
            SexMaleLabel.Top = ValTop
            cSexMale.Top = ValTop
            sSexMale.Top = ValTop
            ValTop = ValTop + SexRowHeight
        End If
        ' Female
        If pSexFemale Then
            SexFemaleLabel.Top = ValTop
            cSexFemale.Top = ValTop
            sSexFemale.Top = ValTop
            ValTop = ValTop + SexRowHeight
        End If

        SexMaleLabel.Visible = pSexMale
        cSexMale.Visible = pSexMale
        sSexMale.Visible = pSexMale

        SexFemaleLabel.Visible = pSexFemale
        cSexFemale.Visible = pSexFemale
        sSexFemale.Visible = pSexFemale
        ' Each applicant is checked separately. A checked box whose label is hidden marks that
        ' applicant's choice as no longer allowed.
        AllChecksGood = True
        If AllChecksGood And cSexMale.Checked Then
            If SexMaleLabel.Visible = False Then AllChecksGood = False
        End If
        If AllChecksGood And cSexFemale.Checked Then
            If SexFemaleLabel.Visible = False Then AllChecksGood = False
        End If
        sAllChecksGood = True
        If sAllChecksGood And sSexMale.Checked Then
            If SexMaleLabel.Visible = False Then sAllChecksGood = False
        End If
        If sAllChecksGood And sSexFemale.Checked Then
            If SexFemaleLabel.Visible = False Then sAllChecksGood = False
        End If
        ' For the first applicant, falls back to Male, then Female, inside the same init + 2 / - 2
        ' bracket used by setPartnersAvailable. If neither is offered, nothing is set.
        If Not AllChecksGood Then
            init = init + 2
            If AllChecksGood = False And SexMaleLabel.Visible = True Then
                setSex(0, MoORateEngine.Enums.Sex.Male)
                AllChecksGood = True
            End If
            If AllChecksGood = False And SexFemaleLabel.Visible = True Then
                setSex(0, MoORateEngine.Enums.Sex.Female)
                AllChecksGood = True
            End If
            init = init - 2
        End If
        ' Same fallback for the second applicant.
        If sAllChecksGood = False Then
            init = init + 2
            If sAllChecksGood = False And SexMaleLabel.Visible = True Then
                setSex(1, MoORateEngine.Enums.Sex.Male)
                sAllChecksGood = True
            End If
            If sAllChecksGood = False And SexFemaleLabel.Visible = True Then
                setSex(1, MoORateEngine.Enums.Sex.Female)
                sAllChecksGood = True
            End If
            init = init - 2
        End If
    End Sub

    ''' <summary>
    ''' Offers the four rate classes to both applicants and stacks the shown rows. An applicant
    ''' whose class has just been hidden is moved to the first class still shown.
    ''' </summary>
    Private Sub setRateclassAvailable(pRateclassClassPreferred As Boolean, pRateclassClassSelect As Boolean, pRateclassClassI As Boolean, pRateclassClassII As Boolean)
        Dim i As Integer
        Dim AllChecksGood As Boolean
        Dim RateclassRowHeight As Integer = 17 * DPIY
        Dim sAllChecksGood As Boolean
        Dim ValTop As Integer = 25 * DPIY
        For i = 0 To 1
            ui(10).Choices(0).Enabled(i) = pRateclassClassPreferred
            ui(10).Choices(1).Enabled(i) = pRateclassClassSelect
            ui(10).Choices(2).Enabled(i) = pRateclassClassI
            ui(10).Choices(3).Enabled(i) = pRateclassClassII
        Next
        ' Header
        If pRateclassClassPreferred Or pRateclassClassSelect Or pRateclassClassI Or pRateclassClassII Then
            RateclassGroupPanel.Visible = True
        Else
            RateclassGroupPanel.Visible = False
            RateclassGridButton.Checked = False
        End If
        ' Class Preferred
        If pRateclassClassPreferred Then
            RateclassClassPreferredLabel.Top = ValTop
            cRateclassPreferred.Top = ValTop
            sRateclassPreferred.Top = ValTop
            ValTop = ValTop + RateclassRowHeight
        End If
        ' Class Select
        If pRateclassClassSelect Then
            RateclassClassSelectLabel.Top = ValTop
            cRateclassSelect.Top = ValTop
            sRateclassSelect.Top = ValTop
            ValTop = ValTop + RateclassRowHeight
        End If
        ' Class I
        If pRateclassClassI Then
            RateclassClassILabel.Top = ValTop
            cRateclassClassI.Top = ValTop
            sRateclassClassI.Top = ValTop
            ValTop = ValTop + RateclassRowHeight
        End If
        ' Class II
        If pRateclassClassII Then
            RateclassClassIILabel.Top = ValTop
            cRateclassClassII.Top = ValTop
            sRateclassClassII.Top = ValTop
            ValTop = ValTop + RateclassRowHeight
        End If

        RateclassClassPreferredLabel.Visible = pRateclassClassPreferred
        cRateclassPreferred.Visible = pRateclassClassPreferred
        sRateclassPreferred.Visible = pRateclassClassPreferred

        RateclassClassSelectLabel.Visible = pRateclassClassSelect
        cRateclassSelect.Visible = pRateclassClassSelect
        sRateclassSelect.Visible = pRateclassClassSelect

        RateclassClassILabel.Visible = pRateclassClassI
        cRateclassClassI.Visible = pRateclassClassI
        sRateclassClassI.Visible = pRateclassClassI

        RateclassClassIILabel.Visible = pRateclassClassII
        cRateclassClassII.Visible = pRateclassClassII
        sRateclassClassII.Visible = pRateclassClassII
        ' A checked class whose label is hidden fails the check, for each applicant separately.
        AllChecksGood = True
        If AllChecksGood And cRateclassPreferred.Checked Then
            If RateclassClassPreferredLabel.Visible = False Then AllChecksGood = False
        End If
        If AllChecksGood And cRateclassSelect.Checked Then
            If RateclassClassSelectLabel.Visible = False Then AllChecksGood = False
        End If
        If AllChecksGood And cRateclassClassI.Checked Then
            If RateclassClassILabel.Visible = False Then AllChecksGood = False
        End If
        If AllChecksGood And cRateclassClassII.Checked Then
            If RateclassClassIILabel.Visible = False Then AllChecksGood = False
        End If
        sAllChecksGood = True
        If sAllChecksGood And sRateclassPreferred.Checked Then
            If RateclassClassPreferredLabel.Visible = False Then sAllChecksGood = False
        End If
        If sAllChecksGood And sRateclassSelect.Checked Then
            If RateclassClassSelectLabel.Visible = False Then sAllChecksGood = False
        End If
        If sAllChecksGood And sRateclassClassI.Checked Then
            If RateclassClassILabel.Visible = False Then sAllChecksGood = False
        End If
        If sAllChecksGood And sRateclassClassII.Checked Then
            If RateclassClassIILabel.Visible = False Then sAllChecksGood = False
        End If
        If Not AllChecksGood Then
            init = init + 2
            If AllChecksGood = False And RateclassClassPreferredLabel.Visible = True Then
                setRateclass(0, MoORateEngine.Enums.Rateclass.Preferred)
                AllChecksGood = True
            End If
            If AllChecksGood = False And RateclassClassSelectLabel.Visible = True Then
                setRateclass(0, MoORateEngine.Enums.Rateclass.Select)
                AllChecksGood = True
            End If
            If AllChecksGood = False And RateclassClassILabel.Visible = True Then
                setRateclass(0, MoORateEngine.Enums.Rateclass.ClassI)
                AllChecksGood = True
            End If
            If AllChecksGood = False And RateclassClassIILabel.Visible = True Then
                setRateclass(0, MoORateEngine.Enums.Rateclass.ClassII)
                AllChecksGood = True
            End If
            init = init - 2
        End If
        ' Same fallback for the second applicant.
        If sAllChecksGood = False Then
            init = init + 2
            If sAllChecksGood = False And RateclassClassPreferredLabel.Visible = True Then
                setRateclass(1, MoORateEngine.Enums.Rateclass.Preferred)
                sAllChecksGood = True
            End If
            If sAllChecksGood = False And RateclassClassSelectLabel.Visible = True Then
                setRateclass(1, MoORateEngine.Enums.Rateclass.Select)
                sAllChecksGood = True
            End If
            If sAllChecksGood = False And RateclassClassILabel.Visible = True Then
                setRateclass(1, MoORateEngine.Enums.Rateclass.ClassI)
                sAllChecksGood = True
            End If
            If sAllChecksGood = False And RateclassClassIILabel.Visible = True Then
                setRateclass(1, MoORateEngine.Enums.Rateclass.ClassII)
                sAllChecksGood = True
            End If
            init = init - 2
        End If
    End Sub

    ''' <summary>
    ''' Lays out the maximum-benefit group for the first applicant's product, choosing which benefit
    ''' panels and max picker buttons are shown and where they sit. A product not named in these
    ''' cases leaves the layout unchanged.
    ''' </summary>
    Private Sub setPolicyMaxAvailable()
        Select Case q(0).Product
            Case MoORateEngine.Enums.Product.Secure, MoORateEngine.Enums.Product.Secure_WISE       '####Quote for Secure
                MaximumBenefitsGroupPanel.Text = "Select Your Maximum Monthly Benefit and Benefit Period"
                ' Positions are design pixels scaled by DPIX and DPIY, and the group is 510 wide
                ' for every product.
                MaximumBenefitsGroupPanel.Width = 510 * DPIX
                MmbPanel.Left = 118 * DPIX
                MmbPanel.Top = 22 * DPIY
                MmbPanel.Visible = True
                cashTotalPanel.Location = New Point(158 * DPIX, 22 * DPIY)
                cashTotalPanel.Visible = True

                BenefitPanel.Visible = True
                BenefitPanel.Location = New Point(256 * DPIX, 22 * DPIY)


                PolicyMaximumsPanel.Location = New Point(400 * DPIX, 22 * DPIY)
                PolicyMaximumsPanel.Visible = True

                cMaxPickerButton.Visible = True
                sMaxPickerButton.Visible = True

                ' Secure shows the monthly benefit, cash total, benefit and policy maximum panels,
                ' but not mlbPanel.
                mlbPanel.Visible = False

            Case MoORateEngine.Enums.Product.Custom, MoORateEngine.Enums.Product.Custom_WISE       '####Quote for Custom
                MaximumBenefitsGroupPanel.Text = "Select Your Maximum Monthly Benefit and Policy Limit"
                MaximumBenefitsGroupPanel.Width = 510 * DPIX
                MmbPanel.Left = 130 * DPIX
                MmbPanel.Top = 22 * DPIY
                MmbPanel.Visible = True
                cashTotalPanel.Location = New Point(158 * DPIX, 22 * DPIY)
                cashTotalPanel.Visible = True
                ' For Custom, mlbPanel is placed at 290 and shown, while the Benefit and policy
                ' maximum panels are hidden.
                mlbPanel.Left = 290 * DPIX

                PolicyMaximumsPanel.Visible = False
                BenefitPanel.Visible = False

                cMaxPickerButton.Visible = True
                sMaxPickerButton.Visible = True

                mlbPanel.Visible = True
            Case MoORateEngine.Enums.Product.Universal
                MaximumBenefitsGroupPanel.Text = "Maximum Benefit"
                MaximumBenefitsGroupPanel.Width = 510 * DPIX
                ' Universal chains the panels left to right from each one's current width. With
                ' DPIX 1 and MmbPanel 100 wide, mlbPanel starts at 140; if mlbPanel is also 100
                ' wide, BenefitPanel starts at 260. MmbPanel.Top is not set in this case, so it
                ' keeps its previous value.
                MmbPanel.Left = 0
                MmbPanel.Visible = True
                mlbPanel.Left = MmbPanel.Left + MmbPanel.Width + 40 * DPIX
                mlbPanel.Visible = True
                cashTotalPanel.Location = New Point(158 * DPIX, 22 * DPIY)
                cashTotalPanel.Visible = True

                ' Must follow the mlbPanel placement above, because it reads mlbPanel.Left.
                BenefitPanel.Location = New Point(mlbPanel.Left + mlbPanel.Width + 20 * DPIX, 22 * DPIY)
                BenefitPanel.Visible = True

                ' Universal hides both max picker buttons and the policy maximum panel.
                cMaxPickerButton.Visible = False
                sMaxPickerButton.Visible = False

                PolicyMaximumsPanel.Visible = False
        End Select
    End Sub

End Class
