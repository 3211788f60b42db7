Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraEditors
Imports DevExpress.XtraTreeList
Imports DevExpress.Data
Imports DevExpress.Utils
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Base
Imports System.Math
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.Skins
Imports MoQRCode
Imports MoQRCode.QRCodeImage



Partial Public Class Quote_Inputs_Universal
    Inherits XtraUserControl

#Region "Product/Quote Change"
    ''' <summary>
    ''' Reconfigures the long-term care quote inputs whenever the product changes: it clears the
    ''' premiums, keeps the current client and spouse benefit amounts, and then, per product, sets
    ''' visibility, widths and which benefit, discount, spouse and other options are offered and in
    ''' what range. Two counters coordinate with loading: initproduct makes changeProduct return at
    ''' once, and init is raised around bulk changes. setQuote raises both while it copies a saved
    ''' quote into the inputs, lowers initproduct only before setProduct, and restores the loaded
    ''' values afterwards. GetQuote packs the current client and spouse inputs, premiums and options
    ''' into a new Quote. Helpers cover the debug window, the per-field client images and spouse
    ''' visibility.
    ''' </summary>
    Private Sub changeProduct(state As MoORateEngine.Enums.State, product As MoORateEngine.Enums.Product)
        If initproduct > 0 Then Return

        ' mlb and mmb hold the client's current amounts, and smlb and smmb the spouse's, read from
        ' q before any setter runs so the values survive the product switch.
        Dim mlb, mmb As Integer
        ' The caller's cursor is saved so it can be put back once the rebuild and recalc at the
        ' end have finished.
        Dim oldCursor As Cursor = Cursor.Current
        Cursor.Current = Cursors.WaitCursor
        ' MainformRef is filled from the parent form only when it is still Nothing; with no parent
        ' form, the main-form layout, tab background and theme calls are skipped.
        If IsNothing(MainformRef) Then MainformRef = Me.ParentForm
        If Not IsNothing(MainformRef) Then MainformRef.SuspendLayout()
        Me.SuspendLayout()
        ' Earlier premiums are cleared and repainted at once, so stale figures for the old product
        ' never show while the rebuild runs.
        disableTargetPremium()
        cPremium.Text = ""
        sPremium.Text = ""
        tPremium.Text = ""
        cPremium.Refresh()
        sPremium.Refresh()
        tPremium.Refresh()
        ShowHideGrid(gridbuttonsenabled)
        ' These values are read before setMmb and setMlb overwrite them in each product branch
        ' below; moving these reads after the Select would lose the user's amounts.
        mmb = CInt(q(0).Mmb)
        Dim smmb As Integer = CInt(q(1).Mmb)
        mlb = CInt(q(0).Mlb)
        Dim smlb As Integer = CInt(q(1).Mlb)

        If Not IsNothing(MainformRef) Then
            MainformRef.changeTabControlBackground(product)
            MainformRef.SetProductTheme(product)

            ' Label colours are taken from the skin only after SetProductTheme has run, so they
            ' match the new product's theme and not the old one.
            Dim currentSkin As Skin = CommonSkins.GetSkin(LookAndFeel)
            AgeLabel.Appearance.ForeColor = currentSkin.Colors("ControlText")
            BirthdateLabel.Appearance.ForeColor = currentSkin.Colors("ControlText")
            SavedLabel.Appearance.ForeColor = currentSkin.Colors("ControlText")
        End If
        ' init stays raised through every option setter and is lowered only before changeLabels,
        ' buildGrid and recalc; the += and -= must stay paired or init is left permanently raised.
        init += 1
        ' The policy-max label is sized from the client benefit editor, 41 pixels narrower, so a
        ' width change there carries over here.
        tPolicyMax2Label.Width = cMlb.Width - 41
        ' This flag is set before the branches so that buildGrid, called at the end, sees it for
        ' every product.
        NeedToBuildGrid = True
        Select Case product
            Case MoORateEngine.Enums.Product.Secure
                InflationPickerButtonSecure.Visible = True
                InflationOptionGridButton.Checked = False
                InflationTermGridButton.Checked = False
                InflationTypeGridButton.Checked = False
                CashMaxLabel2.Text = "Cash Benefit (Monthly)"

                cMmbWarningPanel.Visible = False
                cMlbWarningPanel.Visible = False
                sMmbWarningPanel.Visible = False
                sMlbWarningPanel.Visible = False
                tMmbLabel.Width = cMmb.Width - 41


                setTargetPremiumButton.Visible = True
                PremiumPanel.Left = 7 * DPIX
                PremiumsGroupPanel.Text = "Premiums"

                cMmb.Properties.Buttons(0).Visible = True
                cMmb.Properties.Buttons(1).Visible = True
                Me.sMmb.Properties.Buttons(0).Visible = True
                Me.sMmb.Properties.Buttons(1).Visible = True

                ' Secure passes both amounts through fixmmb with 1500 and 10000 and through fixmlb
                ' with 50000 and 500000, with 1 as the last argument; the Custom branches pass 50
                ' and 500 instead.
                setMmb(0, CInt(fixmmb(mmb, 1500, 10000, 1)))
                setMmb(1, CInt(fixmmb(smmb, 1500, 10000, 1)))
                setMlb(0, CInt(fixmlb(mlb, 50000, 500000, 1)))
                setMlb(1, CInt(fixmlb(smlb, 50000, 500000, 1)))

                cMmb.Properties.TextEditStyle = TextEditStyles.Standard
                Me.sMmb.Properties.TextEditStyle = TextEditStyles.Standard
                setBirthdateAvailable(True)
                setBirthdayLast30DaysAvailable(False)

                'Chalk this up as a convenient hack to get banner ads for a possibly merged product.
                setAssociationDiscountAvailable(True, True)
                setCommonEmployerDiscountAvailable(True, True)
                setDiscountsAvailable(True, True, True)


                setPartnersAvailable(True, True, True)
                setAgeAvailable(Minage, Maxage)
                setSexAvailable(True, True)
                setRateclassAvailable(True, True, True, True)
                ' The second flag is False here but True for Custom and Universal, and the last
                ' flag is True only for the two Custom products.
                setMaximumBenefitsAvailable(True, False, MMBMIN, MMBMAX, MLBMIN, mlbmax, False)
                setAlfAvailable(True, False, False, True, False, True)
                setHhcPercentAvailable(True, True, True)
                ' Compared with Custom and Universal, Secure turns off the first three elimination
                ' choices and keeps the last four.
                setElimAvailable(False, False, False, True, True, True, True)
                setCashAvailable(False, True, False)
                setHhcOptionsAvailable(True, True, False)
                setBenefitAvailable(False, True, True, True, True, False, False, False) 'Adding ShowAll 3/25
                setRopAvailable(True, False, False, True)
                setLpoAvailable(False, False, False, False, False)
                setInflationAvailable()
                ' Only the second and third spouse options are offered for Secure and Secure_WISE;
                ' Custom offers five and Universal all eight.
                setSpouseOptionsAvailable(False, True, True, False, False, False, False, False)
                setOtherOptionsAvailable(True, True, False) 'Adding True to Standardized Lives 4/23
                setModeAvailable(True, True, True, True)
                setPolicyMaxAvailable()
                ' The 10-year survivorship controls are hidden in every branch except Universal,
                ' which leaves their visibility as it was before the switch.
                SpouseSurvivorshipYears10Label.Visible = False
                cSpouseSurvivorshipYears10.Visible = False
                sSpouseSurvivorshipYears10.Visible = False
                ' All five branches set the same state panel and combo widths, scaled by DPIX: 248
                ' times a DPIX of 1.25 gives 310.
                StateGroupPanel.Width = 248 * DPIX
                Me.State.Width = 190 * DPIX
                Me.Product.Width = 190 * DPIX

            Case MoORateEngine.Enums.Product.Custom
                InflationPickerButtonCustom.Visible = True
                InflationGridButton.Checked = False
                InflationTypeGridButton.Checked = False
                CashMaxLabel2.Text = "Cash Benefit (Monthly)"

                ' Custom shows all four warning panels for the benefit amounts, while both Secure
                ' branches hide them.
                cMmbWarningPanel.Visible = True
                cMlbWarningPanel.Visible = True
                sMmbWarningPanel.Visible = True
                sMlbWarningPanel.Visible = True
                tMmbLabel.Width = cMmb.Width - 41

                setTargetPremiumButton.Visible = True
                PremiumPanel.Left = 7 * DPIX
                PremiumsGroupPanel.Text = "Premiums"

                ' A step-style argument of 50 for the monthly amount and 500 for the lifetime
                ' amount is passed only for Custom and Custom_WISE.
                setMmb(0, CInt(fixmmb(mmb, 1500, 10000, 50)))
                setMmb(1, CInt(fixmmb(smmb, 1500, 10000, 50)))
                setMlb(0, CInt(fixmlb(mlb, 50000, 500000, 500)))
                setMlb(1, CInt(fixmlb(smlb, 50000, 500000, 500)))

                cMmb.Properties.Buttons(0).Visible = True
                cMmb.Properties.Buttons(1).Visible = True
                Me.sMmb.Properties.Buttons(0).Visible = True
                Me.sMmb.Properties.Buttons(1).Visible = True

                cMmb.Properties.TextEditStyle = TextEditStyles.Standard
                Me.sMmb.Properties.TextEditStyle = TextEditStyles.Standard
                setBirthdateAvailable(True)
                setBirthdayLast30DaysAvailable(False)
                setAssociationDiscountAvailable(True, True)
                setCommonEmployerDiscountAvailable(True, True)
                setDiscountsAvailable(True, True, True)

                setPartnersAvailable(True, True, True)
                setAgeAvailable(Minage, Maxage)
                setSexAvailable(True, True)
                setRateclassAvailable(True, True, True, True)
                setMaximumBenefitsAvailable(True, True, MMBMIN, MMBMAX, MLBMIN, mlbmax, True)
                setAlfAvailable(True, False, False, True, False, True)
                setHhcPercentAvailable(True, True, True)

                setElimAvailable(True, True, True, True, True, True, True)
                setCashAvailable(False, False, True)
                setHhcOptionsAvailable(True, True, False)
                ' With every benefit flag False, Custom offers none of the benefit choices that
                ' Secure and Universal offer.
                setBenefitAvailable(False, False, False, False, False, False, False, False) 'Adding ShowAll 3/25
                setRopAvailable(True, True, True, True)
                setLpoAvailable(False, False, False, False, False)
                setInflationAvailable()
                setSpouseOptionsAvailable(True, True, True, True, True, False, False, True)
                setOtherOptionsAvailable(True, True, True)
                setModeAvailable(True, True, True, True)
                setPolicyMaxAvailable()
                SpouseSurvivorshipYears10Label.Visible = False
                cSpouseSurvivorshipYears10.Visible = False
                sSpouseSurvivorshipYears10.Visible = False
                StateGroupPanel.Width = 248 * DPIX
                Me.State.Width = 190 * DPIX
                Me.Product.Width = 190 * DPIX

            Case MoORateEngine.Enums.Product.Universal
                ' Universal is the only product that hides the target-premium button, and it
                ' leaves InflationTypeGridButton unchanged.
                InflationPickerButtonCustom.Visible = False
                InflationGridButton.Checked = False
                CashMaxLabel2.Text = "Cash Benefit (Monthly)"

                cMmbWarningPanel.Visible = True
                cMlbWarningPanel.Visible = True
                sMmbWarningPanel.Visible = True
                sMlbWarningPanel.Visible = True
                tMmbLabel.Width = cMmb.Width - 41

                setTargetPremiumButton.Visible = False
                PremiumPanel.Left = 7 * DPIX
                PremiumsGroupPanel.Text = "Premiums"

                setMmb(0, CInt(fixmmb(mmb, 1500, 10000, 1)))
                setMmb(1, CInt(fixmmb(smmb, 1500, 10000, 1)))
                setMlb(0, CInt(fixmlb(mlb, 50000, 500000, 1)))
                setMlb(1, CInt(fixmlb(smlb, 50000, 500000, 1)))

                cMmb.Properties.Buttons(0).Visible = True
                cMmb.Properties.Buttons(1).Visible = True
                Me.sMmb.Properties.Buttons(0).Visible = True
                Me.sMmb.Properties.Buttons(1).Visible = True
                cMmb.Properties.TextEditStyle = TextEditStyles.Standard
                Me.sMmb.Properties.TextEditStyle = TextEditStyles.Standard
                setBirthdateAvailable(True)
                setBirthdayLast30DaysAvailable(False)

                setAssociationDiscountAvailable(True, True)  'Adding association discouont 4/23
                setCommonEmployerDiscountAvailable(True, True)
                setDiscountsAvailable(True, True, True)

                setPartnersAvailable(True, True, True)
                ' Universal caps the age range at 87 instead of Maxage, while the lower bound
                ' stays Minage.
                setAgeAvailable(Minage, 87)
                setSexAvailable(True, True)
                setRateclassAvailable(True, True, True, True)
                setMaximumBenefitsAvailable(True, True, MMBMIN, MMBMAX, MLBMIN, mlbmax, False)
                ' Universal passes True for every flag of every option setter, so it offers the
                ' widest set of choices of all the products.
                setAlfAvailable(True, True, True, True, True, True)
                setHhcPercentAvailable(True, True, True)
                setElimAvailable(True, True, True, True, True, True, True)
                setCashAvailable(True, True, True)
                setHhcOptionsAvailable(True, True, True)
                setBenefitAvailable(True, True, True, True, True, True, True, True) 'Adding ShowAll 3/25
                setRopAvailable(True, True, True, True)
                setLpoAvailable(True, True, True, True, True)
                setInflationAvailable()
                setSpouseOptionsAvailable(True, True, True, True, True, True, True, True)
                setOtherOptionsAvailable(True, True, True) 'Adding True to set Standardized Lives = T
                setModeAvailable(True, True, True, True)
                setPolicyMaxAvailable()
                StateGroupPanel.Width = 248 * DPIX
                Me.State.Width = 190 * DPIX
                Me.Product.Width = 190 * DPIX

            Case MoORateEngine.Enums.Product.Secure_WISE
                InflationPickerButtonSecure.Visible = False
                InflationOptionGridButton.Checked = False
                InflationTermGridButton.Checked = False
                InflationTypeGridButton.Checked = False
                CashMaxLabel2.Text = "Cash Benefit (Monthly)"

                cMmbWarningPanel.Visible = False
                cMlbWarningPanel.Visible = False
                sMmbWarningPanel.Visible = False
                sMlbWarningPanel.Visible = False
                tMmbLabel.Width = cMmb.Width - 41


                setTargetPremiumButton.Visible = True
                PremiumPanel.Left = 7 * DPIX
                PremiumsGroupPanel.Text = "Premiums"

                cMmb.Properties.Buttons(0).Visible = True
                cMmb.Properties.Buttons(1).Visible = True
                Me.sMmb.Properties.Buttons(0).Visible = True
                Me.sMmb.Properties.Buttons(1).Visible = True
                setMmb(0, CInt(fixmmb(mmb, 1500, 10000, 1)))
                setMmb(1, CInt(fixmmb(smmb, 1500, 10000, 1)))
                setMlb(0, CInt(fixmlb(mlb, 50000, 500000, 1)))
                setMlb(1, CInt(fixmlb(smlb, 50000, 500000, 1)))

                cMmb.Properties.TextEditStyle = TextEditStyles.Standard
                Me.sMmb.Properties.TextEditStyle = TextEditStyles.Standard
                setBirthdateAvailable(True)
                setBirthdayLast30DaysAvailable(False)
                ' Secure_WISE turns off association, common-employer and other discounts and, as
                ' the existing comment says, return of premium.
                setAssociationDiscountAvailable(False, False)
                setCommonEmployerDiscountAvailable(False, False)
                setDiscountsAvailable(False, False, False)
                setPartnersAvailable(True, True, True)
                setAgeAvailable(Minage, Maxage)
                setSexAvailable(True, True)
                setRateclassAvailable(True, True, True, True)
                setMaximumBenefitsAvailable(True, False, MMBMIN, MMBMAX, MLBMIN, mlbmax, False)
                setAlfAvailable(True, False, False, True, False, True)
                ' In both WISE products the first home-care percent choice and the fifth and sixth
                ' elimination choices are turned off.
                setHhcPercentAvailable(False, True, True)
                setElimAvailable(True, True, True, True, False, False, True)
                setCashAvailable(False, True, False)
                setHhcOptionsAvailable(True, True, False)
                setBenefitAvailable(False, True, True, True, True, False, False, False) 'Adding ShowAll 3/25
                setRopAvailable(False, False, False, False) '1/18/17 Turning off ROP for WISE
                setLpoAvailable(False, False, False, False, False)
                setInflationAvailable()
                setSpouseOptionsAvailable(False, True, True, False, False, False, False, False)
                setOtherOptionsAvailable(True, True, False) 'Adding True to Standardized Lives 4/23
                setModeAvailable(True, True, True, True)
                setPolicyMaxAvailable()
                SpouseSurvivorshipYears10Label.Visible = False
                cSpouseSurvivorshipYears10.Visible = False
                sSpouseSurvivorshipYears10.Visible = False
                StateGroupPanel.Width = 248 * DPIX
                Me.State.Width = 190 * DPIX
                Me.Product.Width = 190 * DPIX

            ' Custom_WISE keeps Custom's amounts, warning panels and spouse options but drops
            ' discounts and return of premium as Secure_WISE does.
            Case MoORateEngine.Enums.Product.Custom_WISE
                InflationPickerButtonSecure.Visible = False
                InflationGridButton.Checked = False
                CashMaxLabel2.Text = "Cash Benefit (Monthly)"

                cMmbWarningPanel.Visible = True
                cMlbWarningPanel.Visible = True
                sMmbWarningPanel.Visible = True
                sMlbWarningPanel.Visible = True
                tMmbLabel.Width = cMmb.Width - 41

                setTargetPremiumButton.Visible = True
                PremiumPanel.Left = 7 * DPIX
                PremiumsGroupPanel.Text = "Premiums"


                setMmb(0, CInt(fixmmb(mmb, 1500, 10000, 50)))
                setMmb(1, CInt(fixmmb(smmb, 1500, 10000, 50)))
                setMlb(0, CInt(fixmlb(mlb, 50000, 500000, 500)))
                setMlb(1, CInt(fixmlb(smlb, 50000, 500000, 500)))

                cMmb.Properties.Buttons(0).Visible = True
                cMmb.Properties.Buttons(1).Visible = True
                Me.sMmb.Properties.Buttons(0).Visible = True
                Me.sMmb.Properties.Buttons(1).Visible = True

                cMmb.Properties.TextEditStyle = TextEditStyles.Standard
                Me.sMmb.Properties.TextEditStyle = TextEditStyles.Standard
                setBirthdateAvailable(True)
                setBirthdayLast30DaysAvailable(False)
                setAssociationDiscountAvailable(False, False)
                setCommonEmployerDiscountAvailable(False, False)
                setDiscountsAvailable(False, False, False)
                setPartnersAvailable(True, True, True)
                setAgeAvailable(Minage, Maxage)
                setSexAvailable(True, True)
                setRateclassAvailable(True, True, True, True)
                setMaximumBenefitsAvailable(True, True, MMBMIN, MMBMAX, MLBMIN, mlbmax, True)
                setAlfAvailable(True, False, False, True, False, True)
                setHhcPercentAvailable(False, True, True)
                setElimAvailable(True, True, True, True, False, False, True)
                setCashAvailable(False, False, True)
                setHhcOptionsAvailable(True, True, False)
                setBenefitAvailable(False, False, False, False, False, False, False, False) 'Adding ShowAll 3/25
                setRopAvailable(False, False, False, False) '1/18/17 Turning off ROP for WISE
                setLpoAvailable(False, False, False, False, False)
                setInflationAvailable()
                setSpouseOptionsAvailable(True, True, True, True, True, False, False, True)
                setOtherOptionsAvailable(True, True, True)
                setModeAvailable(True, True, True, True)
                setPolicyMaxAvailable()
                SpouseSurvivorshipYears10Label.Visible = False
                cSpouseSurvivorshipYears10.Visible = False
                sSpouseSurvivorshipYears10.Visible = False
                StateGroupPanel.Width = 248 * DPIX
                Me.State.Width = 190 * DPIX
                Me.Product.Width = 190 * DPIX

        End Select
        ' Quote type and spouse checks run after the branch, so they see the options for the new
        ' product.
        setQuoteType()
        SpouseChangeCheck()

        ' Labels are adjusted for the grid while layout is still suspended, so the new widths
        ' appear in one repaint.
        AdjustLabelsForGrid()

        Me.ResumeLayout()
        If Not IsNothing(MainformRef) Then MainformRef.ResumeLayout()
        ' init is lowered before changeLabels, buildGrid and recalc, so these three run against
        ' the finished product setup.
        init -= 1
        changeLabels(state, product)
        buildGrid()
        recalc()
        Cursor.Current = oldCursor

    End Sub

    ''' <summary>
    ''' The debug window is created only on first use and reused after that; re is passed to it each
    ''' time before it is shown.
    ''' </summary>
    Public Sub DisplayDebugInputOutput()
        If IsNothing(DebugInputOutput) Then DebugInputOutput = New Quote_Debug_Input_Output
        DebugInputOutput.re = re
        DebugInputOutput.Show()
        ' Its right edge is placed at the right edge of the primary screen: a 1920-pixel screen
        ' and a 400-pixel window give Left = 1520.
        DebugInputOutput.Left = Screen.PrimaryScreen.Bounds.Width - DebugInputOutput.Width
        ' recalc runs after the window is shown and has been given re.
        recalc()
    End Sub

    ''' <summary>
    ''' Sets the per-field client icons from ClientImage and the total-premium icon by quote type.
    ''' </summary>
    Private Sub SetClientImages()
        ' Starts as a clone of ClientImage, so for a quote type other than One or Two the fields
        ' still get the client image, while tPremiumImage keeps its previous image.
        Dim cimage As Bitmap = ClientImage.Image.Clone
        Select Case qt
            Case MoORateEngine.Enums.QuoteType.One
                cimage = ClientImage.Image.Clone
                tPremiumImage.Image = ClientImage.Image.Clone
            ' For a two-person quote only the total premium shows the combined client-and-spouse
            ' image; the per-field images stay client-only.
            Case MoORateEngine.Enums.QuoteType.Two
                cimage = ClientImage.Image.Clone
                tPremiumImage.Image = ClientSpouseImage.Image.Clone
        End Select
        ' Each control gets its own clone, so no two controls share one Bitmap instance.
        cAgeImage.Image = cimage.Clone
        cRateclassImage.Image = cimage.Clone
        cInflationImage.Image = cimage.Clone
        cMlbImage.Image = cimage.Clone
        cMmbImage.Image = cimage.Clone
        cHhcImage.Image = cimage.Clone
        cCashImage.Image = cimage.Clone
        cMaxPickerButton.Image = cimage.Clone
        cAlfImage.Image = cimage.Clone
        cBenefitImage.Image = cimage.Clone
        cElimImage.Image = cimage.Clone
        cRopImage.Image = cimage.Clone
        cLpoImage.Image = cimage.Clone
        cSpouseBenefitsImage.Image = cimage.Clone
        cOtherBenefitsImage.Image = cimage.Clone
        cModeImage.Image = cimage.Clone
        cPolicyMaxImage.Image = cimage.Clone
        cPartnersImage.Image = cimage.Clone
    End Sub
#End Region


    'Salesbook calls this routine to get a quote from Quote_Inputs and merge it into a Salesbook.
    Friend Function GetQuote() As Quote
        ' This local q hides the field of the same name, which is why the field is reached below
        ' as Me.q.
        Dim q As New Quote

        q.Id = qid
        ' Index 0 of q, o and v goes to the client parts and index 1 to the spouse parts.
        q.ClientInputs.Copy(Me.q(0))
        q.SpouseInputs.Copy(Me.q(1))

        q.ClientPremium.Copy(o(0))
        q.SpousePremium.Copy(o(1))

        q.ClientOptions.Copy(v(0))
        q.SpouseOptions.Copy(v(1))

        Return q
    End Function

    Friend Sub setQuote(cdq As Quote)
        ' With As New, cq and sq are each a new Inputs object.
        Dim cq, sq As New MoORateEngine.Inputs
        ' Both counters are raised while the saved quote is applied; initproduct makes
        ' changeProduct return at once during the product, state and partner setters below.
        init += 1
        initproduct += 1
        ClientGroupPanel.Visible = True
        qid = cdq.Id
        Me.q(0).Copy(cdq.ClientInputs)
        Me.q(1).Copy(cdq.SpouseInputs)

        If IsNothing(MainformRef) Then MainformRef = Me.ParentForm
        ' The loaded inputs are snapshotted here, before any setter runs, so they can be written
        ' back into Me.q once the controls are set up.
        cq.Copy(Me.q(0))
        sq.Copy(Me.q(1))

        setProductAvailable(Me.q(0).Product)
        ' Quote type is set before SetClientImages, since SetClientImages picks the total-premium
        ' image from qt.
        setQuoteType()
        SetClientImages()
        setState(0, Me.q(0).State)
        setPartners(0, Me.q(0).Partners)
        setPartners(1, Me.q(1).Partners)

        ' initproduct is lowered just before setProduct, so the guard at the top of changeProduct
        ' no longer blocks it, while init stays raised.
        initproduct -= 1
        setProduct(0, q(0).Product)


        'SetControls 0
        cq.Partners = Me.q(0).Partners
        ' The client snapshot is restored, but with Partners taken from Me.q(0) as it stands after
        ' setPartners.
        Me.q(0).Copy(cq)
        SetControls(0)

        'SetControls 1
        Me.q(1).Copy(sq)
        ' Spouse state, product and partners are forced to match the client's, whatever the saved
        ' spouse record held.
        Me.q(1).State = Me.q(0).State
        Me.q(1).Product = Me.q(0).Product
        Me.q(1).Partners = Me.q(0).Partners
        SetControls(1)

        ' init is lowered before recalc, so recalc runs with the counter back at the level it had
        ' before setQuote.
        init -= 1
        recalc()
        ' Once both snapshots are cleared, the finished inputs are copied into qs(0) and qs(1).
        cq = Nothing
        sq = Nothing
        qs(0).Copy(Me.q(0))
        qs(1).Copy(Me.q(1))

    End Sub

    ''' <summary>
    ''' The same hide value goes to both Enabled entries of ui(0).Choices(1) and to the spouse image
    ''' and control helpers, so these stay in step.
    ''' </summary>
    Private Sub ShowHideSpouse(hide As Boolean)


        ui(0).Choices(1).Enabled(0) = hide
        ui(0).Choices(1).Enabled(1) = hide
        ShowHideSpouseImages(hide)
        ShowHideSpouseControls(hide)


    End Sub

End Class
