Imports ZalneTra.LandeNexRateEngine

Partial Public Class Quote_Inputs_Universal
    Inherits DevExpress.XtraEditors.XtraUserControl

    ''' <summary>
    ''' Adds or removes a three-space indent on group captions so a grid button shown at the
    ''' caption's left does not cover the text. Each caption is trimmed before the indent is
    ''' added, so repeated calls never stack more than three spaces.
    ''' </summary>
    Private Sub AdjustLabelsForGrid()
        If gridbuttonsenabled Then
            PartnersGroupPanel.Text = Space(3) & Trim(PartnersGroupPanel.Text)
            SexGroupPanel.Text = Space(3) & Trim(SexGroupPanel.Text)
            ClientGroupPanel.Text = Space(3) & Trim(ClientGroupPanel.Text)
            RateclassGroupPanel.Text = Space(3) & Trim(RateclassGroupPanel.Text)
            ElimGroupPanel.Text = Space(3) & Trim(ElimGroupPanel.Text)
            InflationGroupPanel.Text = Space(3) & Trim(InflationGroupPanel.Text)
            ' This caption is rebuilt from a literal, not trimmed, because it holds inner
            ' padding that Trim would keep but the indent would shift; the grid version has
            ' fewer inner spaces so "Inflation Percent" stays roughly aligned with its column.
            InflationCustomPanel.Text = Space(3) & "Inflation Term               Inflation Percent"
            LpoGroupPanel.Text = Space(3) & Trim(LpoGroupPanel.Text)
            RopGroupPanel.Text = Space(3) & Trim(RopGroupPanel.Text)
            ModeGroupPanel.Text = Space(3) & Trim(ModeGroupPanel.Text)

            ' Moves the Mmb label right to make room for its grid button; the Mlb label stays
            ' at 31 in both modes.
            MaximumBenefitsMmbLabel.Left = 21 * DPIX

            MaximumBenefitsMlbLabel.Left = 31 * DPIX
            hhcElimWaiverOptionalLabel.Left = 25 * DPIX
            ' Both branches set SpouseWaiverLabel again, so whichever of this method or
            ' changeLabels runs last decides that text; in grid mode outside California it
            ' gets the shorter "Prem." wording.
            If q(0).State = Enums.State.California Then
                SpouseWaiverLabel.Text = "Spouse Waiver of Prem."
            Else
                SpouseWaiverLabel.Text = "Joint Waiver of Prem."
            End If

        Else
            ' Trimming removes the indent added in grid mode and leaves already-plain captions
            ' unchanged.
            PartnersGroupPanel.Text = Trim(PartnersGroupPanel.Text)
            SexGroupPanel.Text = Trim(SexGroupPanel.Text)
            ClientGroupPanel.Text = Trim(ClientGroupPanel.Text)
            RateclassGroupPanel.Text = Trim(RateclassGroupPanel.Text)
            ElimGroupPanel.Text = Trim(ElimGroupPanel.Text)
            InflationGroupPanel.Text = Trim(InflationGroupPanel.Text)
            InflationCustomPanel.Text = "Inflation Term                  Inflation Percent"
            LpoGroupPanel.Text = Trim(LpoGroupPanel.Text)
            RopGroupPanel.Text = Trim(RopGroupPanel.Text)
            ModeGroupPanel.Text = Trim(ModeGroupPanel.Text)

            MaximumBenefitsMmbLabel.Left = 8 * DPIX

            MaximumBenefitsMlbLabel.Left = 31 * DPIX
            hhcElimWaiverOptionalLabel.Left = 8 * DPIX
            If q(0).State = Enums.State.California Then
                SpouseWaiverLabel.Text = "Spouse Waiver of Prem."
            Else
                SpouseWaiverLabel.Text = "Joint Waiver of Premium"
            End If
        End If
    End Sub

    ''' <summary>
    ''' Turns the comparison grid mode on or off: records the mode, shows or hides the premium
    ''' dock panel, sets each option's grid button, places the pivot grid, then reindents
    ''' captions through AdjustLabelsForGrid.
    ''' </summary>
    Public Sub ShowHideGrid(ByVal b As Boolean)
        gridbuttonsenabled = b
        If b Then
            ' The dock panel is left alone while init is above zero, and any exception from
            ' changing its visibility is swallowed, so the button and label updates below
            ' still run.
            Try
                If init = 0 Then
                    Me.PremiumPivotTableDockPanel.Visibility = DevExpress.XtraBars.Docking.DockVisibility.Visible
                End If
            Catch ex As Exception
            End Try

        Else
            Try
                If init = 0 Then
                    Me.PremiumPivotTableDockPanel.Visibility = DevExpress.XtraBars.Docking.DockVisibility.Hidden
                End If
            Catch ex As Exception
            End Try
        End If

        ' On show, a button becomes visible only when the first Enabled entry of its ui option
        ' is set; buttons for disabled options keep their current visibility instead of being
        ' forced hidden.
        If b Then
            If ui(uiText.MlbTab).Enabled(0) Then MlbGridButton.Visible = b
            If ui(uiText.Bene).Enabled(0) Then BenefitGridButton.Visible = b
            If ui(uiText.MaximumBenefitsMmbTab).Enabled(0) Then MaximumBenefitsMmbGridButton.Visible = b
            If ui(uiText.ClientTab).Enabled(0) Then ClientGridButton.Visible = b
            If ui(uiText.Age1Tab).Enabled(0) Then AgeGridButton.Visible = b
            If ui(uiText.ProducerDiscountTab).Enabled(0) Then ProducerDiscountGridButton.Visible = b
            If ui(uiText.CashTab).Enabled(0) Then CashGridButton.Visible = b
            If ui(uiText.HhcTab).Enabled(0) Then HhcGridButton.Visible = b
            If ui(uiText.AlfTab).Enabled(0) Then AlfGridButton.Visible = b
            If ui(uiText.HhcProfTab).Enabled(0) Then HhcProfessionalGridButton.Visible = b
            If ui(uiText.InflationTab).Enabled(0) Then InflationGridButton.Visible = b
            ' The inflation type button is shown only for the Universal product, in both
            ' branches.
            If ui(uiText.InflationTypeTab).Enabled(0) Then InflationTypeGridButton.Visible = b And q(0).Product = Enums.Product.Universal
            If ui(uiText.InflationTermTab).Enabled(0) Then InflationTermGridButton.Visible = b
            If ui(uiText.InflationOptionTab).Enabled(0) Then InflationOptionGridButton.Visible = b
            If ui(uiText.PartnershipTab).Enabled(0) Then PartnershipGridButton.Visible = b
            If ui(uiText.NfoTab).Enabled(0) Then NonforfeitureSBPGridButton.Visible = b
            If ui(uiText.SpouseWaiverTab).Enabled(0) Then SpouseWaiverGridButton.Visible = b
            If ui(uiText.SpouseSurvivorshipTab).Enabled(0) Then SpouseSurvivorshipGridButton.Visible = b
            If ui(uiText.SpouseSecurityTab).Enabled(0) Then SpouseSecurityGridButton.Visible = b
            If ui(uiText.SpouseSharedCareTab).Enabled(0) Then SpouseSharedGridButton.Visible = b
            If ui(uiText.ModeTab).Enabled(0) Then ModeGridButton.Visible = b
            If ui(uiText.RopTab).Enabled(0) Then RopGridButton.Visible = b
            If ui(uiText.LpoTab).Enabled(0) Then LpoGridButton.Visible = b
            If ui(uiText.HhcElimWaiverTab).Enabled(0) Then HhcElimWaiverGridButton.Visible = b
            If ui(uiText.Elim).Enabled(0) Then ElimGridButton.Visible = b
            If ui(uiText.PartnersTab).Enabled(0) Then PartnersGridButton.Visible = b
            If ui(uiText.SexTab).Enabled(0) Then SexGridButton.Visible = b
            If ui(uiText.RateclassTab).Enabled(0) Then RateclassGridButton.Visible = b
            If ui(uiText.AssociationDiscountTab).Enabled(0) Then AssociationDiscountGridButton.Visible = b
            If ui(uiText.CommonEmployerDiscountTab).Enabled(0) Then CommonEmployerDiscountGridButton.Visible = b
        Else
            MlbGridButton.Visible = b
            BenefitGridButton.Visible = b
            MaximumBenefitsMmbGridButton.Visible = b
            ClientGridButton.Visible = b
            AgeGridButton.Visible = b
            ProducerDiscountGridButton.Visible = b
            CashGridButton.Visible = b
            HhcGridButton.Visible = b
            AlfGridButton.Visible = b
            HhcProfessionalGridButton.Visible = b
            InflationGridButton.Visible = b
            InflationTypeGridButton.Visible = b And q(0).Product = Enums.Product.Universal
            InflationTermGridButton.Visible = b
            InflationOptionGridButton.Visible = b
            PartnershipGridButton.Visible = b
            NonforfeitureSBPGridButton.Visible = b
            SpouseWaiverGridButton.Visible = b
            SpouseSurvivorshipGridButton.Visible = b
            SpouseSecurityGridButton.Visible = b
            SpouseSharedGridButton.Visible = b
            ModeGridButton.Visible = b
            RopGridButton.Visible = b
            LpoGridButton.Visible = b
            HhcElimWaiverGridButton.Visible = b
            ElimGridButton.Visible = b
            PartnersGridButton.Visible = b
            SexGridButton.Visible = b
            RateclassGridButton.Visible = b
            AssociationDiscountGridButton.Visible = b
            CommonEmployerDiscountGridButton.Visible = b
        End If

        ' Places the pivot grid at the error panel's left edge, 8 scaled pixels below its
        ' bottom, then shows or hides it with the mode.
        PivotGridControl1.Left = ErrorPanel.Left
        PivotGridControl1.Top = ErrorPanel.Top + ErrorPanel.Height + 8 * DPIY
        PivotGridControl1.Visible = b
        PivotGridControl1.Refresh()
        ' Must come after gridbuttonsenabled is assigned above, because the indent choice
        ' reads that field.
        AdjustLabelsForGrid()

    End Sub

    Friend Sub Recalculate()
        recalc()
    End Sub

    Friend ReadOnly Property getQT() As Enums.QuoteType
        Get
            Return qt
        End Get
    End Property

    Friend ReadOnly Property getRE() As LandeNexRateEngine
        Get
            Return re
        End Get
    End Property

    ''' <summary>
    ''' Returns the array held in q itself, not a new array, so callers that change its entries
    ''' change this control's inputs.
    ''' </summary>
    Friend ReadOnly Property getQ() As LandeNexRateEngine.Inputs()
        Get
            Return q
        End Get
    End Property

    ''' <summary>
    ''' Reading reports whether any compared field of either entry in q differs from qs.
    ''' Assigning makes the current inputs the new baseline; the assigned value itself is never
    ''' read.
    ''' </summary>
    Public Property ChangedSinceLoaded() As Boolean
        Get
            ' c starts True and becomes False at the first differing field; every later
            ' comparison is skipped, including those for the spouse entry.
            Dim c As Boolean = True
            Dim i As Integer = 0
            ' Runs for indexes 0 and 1 only. Example: if only the spouse Age differs, all
            ' client fields match, c turns False at the spouse Age check, and the property
            ' returns True.
            Do
                If c Then c = q(i).Age = qs(i).Age
                If c Then c = q(i).Sex = qs(i).Sex
                If c Then c = q(i).AlfOption = qs(i).AlfOption
                If c Then c = q(i).BenefitPeriod = qs(i).BenefitPeriod
                If c Then c = q(i).Birthdate = qs(i).Birthdate
                If c Then c = q(i).BirthdayLast30Days = qs(i).BirthdayLast30Days
                If c Then c = q(i).Cash = qs(i).Cash
                If c Then c = q(i).Client = qs(i).Client
                If c Then c = q(i).Elim = qs(i).Elim
                If c Then c = q(i).AssociationDiscount = qs(i).AssociationDiscount
                If c Then c = q(i).CommonEmployerDiscount = qs(i).CommonEmployerDiscount
                If c Then c = q(i).HhcOption = qs(i).HhcOption
                If c Then c = q(i).Inflation = qs(i).Inflation
                If c Then c = q(i).Partners = qs(i).Partners
                If c Then c = q(i).Mlb = qs(i).Mlb
                If c Then c = q(i).Mmb = qs(i).Mmb
                If c Then c = q(i).Mode = qs(i).Mode
                If c Then c = q(i).Nfo = qs(i).Nfo
                If c Then c = q(i).Partnership = qs(i).Partnership
                If c Then c = q(i).ProducerDiscount = qs(i).ProducerDiscount
                If c Then c = q(i).Product = qs(i).Product
                If c Then c = q(i).Hhc = qs(i).Hhc
                If c Then c = q(i).QuoteType = qs(i).QuoteType
                If c Then c = q(i).Sex = qs(i).Sex
                If c Then c = q(i).Rateclass = qs(i).Rateclass
                If c Then c = q(i).Rop = qs(i).Rop
                If c Then c = q(i).Lpo = qs(i).Lpo
                If c Then c = q(i).Security = qs(i).Security
                If c Then c = q(i).SharedCare = qs(i).SharedCare
                If c Then c = q(i).Survivorship = qs(i).Survivorship
                If c Then c = q(i).JointWop = qs(i).JointWop
                If c Then c = q(i).State = qs(i).State
                If c Then c = q(i).HhcElimWaiver = qs(i).HhcElimWaiver
                i += 1
            Loop While i < 2
            Return Not c
        End Get
        Set(value As Boolean)
            ' Refreshes the baseline by calling Copy on each qs entry with the matching q
            ' entry, so the next read returns False until something is edited.
            qs(Client).Copy(q(Client))
            qs(Spouse).Copy(q(Spouse))
        End Set
    End Property

    ''' <summary>
    ''' Converts client and spouse inputs when the product line changes between the Secure and
    ''' Custom families. Moves within a family change nothing here, and a move from Custom
    ''' converts only when the target is Secure or Secure_WISE.
    ''' </summary>
    Private Sub changingProduct(ByVal oldproduct As Enums.Product, ByVal newproduct As Enums.Product)
        ' A VB Static local in an instance method keeps its value per control instance, so the
        ' benefit recalculation below runs at most once per instance, whichever direction of
        ' switch uses it first.
        Static first As Boolean = True

        Select Case oldproduct
            Case Enums.Product.Secure, Enums.Product.Secure_WISE
                Select Case newproduct
                    Case Enums.Product.Secure, Enums.Product.Secure_WISE

                    ' Custom lines always get buy-up inflation; the benefit conversion runs
                    ' only on the first switch.
                    Case Enums.Product.Custom, Enums.Product.Custom_WISE
                        q(Client).InflationType = Enums.InflationType.Buyup
                        q(Spouse).InflationType = Enums.InflationType.Buyup
                        If first Then
                            first = False

                            ' Passes Mmb times 12 times BenefitPeriod to fixmlb along with
                            ' 50000, 500000 and 1000; for example Mmb 4000 and BenefitPeriod 3
                            ' give 144000.
                            q(Client).Mlb = fixmlb(q(Client).Mmb * 12 * q(Client).BenefitPeriod, 50000, 500000, 1000)
                            q(Spouse).Mlb = fixmlb(q(Spouse).Mmb * 12 * q(Spouse).BenefitPeriod, 50000, 500000, 1000)
                        End If
                End Select


            Case Enums.Product.Custom, Enums.Product.Custom_WISE
                Select Case newproduct
                    ' The Secure and Secure_WISE cases are empty, so execution leaves the
                    ' Select and goes on to the conversion; Custom_WISE and every other
                    ' target, including Custom itself, exit without changes.
                    Case Enums.Product.Secure
                    Case Enums.Product.Secure_WISE
                    Case Enums.Product.Custom_WISE
                        Exit Sub
                    Case Else
                        Exit Sub
                End Select
                ' Secure lines use non-buy-up inflation, and inflation options are snapped
                ' onto the values these branches assign.
                For i As Integer = Client To Spouse
                    q(i).InflationType = Enums.InflationType.NonBuyup
                    ' Options are compared by their numeric enum value. With a Lifetime term,
                    ' values below 11 become Percent300, 11 to 14 become Percent400, 15 and 16
                    ' become Percent500, and 17 or more are left as they are.
                    Select Case q(i).InflationTerm
                        Case Enums.InflationTerm.Lifetime
                            If q(i).InflationOption < 11 Then
                                q(i).InflationOption = Enums.InflationOption.Percent300
                            ElseIf q(i).InflationOption < 15 Then
                                q(i).InflationOption = Enums.InflationOption.Percent400
                            ElseIf q(i).InflationOption < GAPGAP Then
                                q(i).InflationOption = Enums.InflationOption.Percent500
                            End If
                        ' A 10, 15 or 20 year term is changed to 20 years; option values below
                        ' 9 become Percent300, 9 to 16 become Percent500, and 17 or more are
                        ' unchanged. Any other term keeps its option.
                        Case Enums.InflationTerm.Years10, Enums.InflationTerm.Years15, Enums.InflationTerm.Years20
                            q(i).InflationTerm = Enums.InflationTerm.Years20
                            If q(i).InflationOption < 9 Then
                                q(i).InflationOption = Enums.InflationOption.Percent300
                            ElseIf q(i).InflationOption < GAPGAP Then
                                q(i).InflationOption = Enums.InflationOption.Percent500
                            End If

                    End Select
                Next
                If first Then
                    first = False
                    ' Gives the benefit period in years from Mlb and Mmb, rounding halves up.
                    ' Example: Mlb 150000 and Mmb 5000 give 30 months, 2.5 years, rounded to
                    ' 3.
                    Dim bpc As Decimal = Math.Round((q(Client).Mlb / q(Client).Mmb) / 12, 0, MidpointRounding.AwayFromZero)
                    Dim bps As Decimal = Math.Round((q(Spouse).Mlb / q(Spouse).Mmb) / 12, 0, MidpointRounding.AwayFromZero)

                    ' Clamps the result to between 2 and 5 years; Mlb 500000 with Mmb 3000
                    ' gives about 13.9, rounded to 14, then clamped to 5.
                    If bpc < 2 Then bpc = 2
                    If bpc > 5 Then bpc = 5
                    If bps < 2 Then bps = 2
                    If bps > 5 Then bps = 5
                    ' init is raised around setBenefitPeriod so code that checks it, such as
                    ' ShowHideGrid, treats this as an internal change.
                    init += 1
                    setBenefitPeriod(Client, bpc)
                    setBenefitPeriod(Spouse, bps)
                    init -= 1
                End If
        End Select

    End Sub

    ''' <summary>
    ''' Rewrites on-screen labels, tooltips and the ui Fulltext and LabelText entries for the
    ''' given state and product, with layout suspended so the panel redraws once at the end.
    ''' </summary>
    Private Sub changeLabels(ByVal stateValue As Enums.State, ByVal productValue As Enums.Product)
        ' Raised for the whole relabeling and lowered at the end, so work triggered meanwhile
        ' sees init above zero.
        init += 1
        Me.SuspendLayout()

        ' The return-of-premium texts are the same for every state and product, and are reset
        ' on every call.
        RopGroupPanel.Text = "Return of Prem."
        ToolTipController1.SetToolTip(RopGroupPanel, "Return of Premium Option")
        ui(uiText.RopTab).Fulltext = "Return of Premium"

        ' California uses residential care and home care wording; every other state gets the
        ' assisted living and home health care wording in the Case Else branch.
        Select Case stateValue
            Case Enums.State.California
                hhcElimWaiverLabel.Text = "HC Waiver"
                AlfLabel.Text = "Residential Care Facility Reduction"
                alfMaxLabel.Text = "RCF Benefit (Monthly)"
                HhcLabel.Text = "Home Care Reduction"
                hhcMaxLabel.Text = "Basic HC (Monthly)"
                ' The cash formula label shows 30% for Secure and Secure_WISE and 40% for
                ' every other product.
                If productValue = Enums.Product.Secure Or productValue = Enums.Product.Secure_WISE Then
                    CashLabelNew2.Text = "Cash* = MMB x HC% x 30%"
                Else
                    CashLabelNew2.Text = "Cash* = MMB x HC% x 40%"
                End If
                PsbLabel.Text = "200% Professional HC"
                SpouseWaiverLabel.Text = "Spouse Waiver of Prem."
                SpouseSharedLabel.Text = "Spouse Shared Care"
                SpouseSecurityLabel.Text = "Spouse Security Benefit"
                SpouseSurvivorshipLabel.Text = "Spouse Survivorship"
                ui(uiText.HhcProfTab).Fulltext = "200% Professional HC"
                ui(uiText.HhcElimWaiverTab).Fulltext = "Waiver of HC Elimination"
                ui(uiText.AlfTab).Fulltext = "Residential Care Facility Reduction"
                ui(uiText.HhcTab).Fulltext = "Home Care Reduction"
                ui(uiText.SpouseWaiverTab).Fulltext = "Spouse Waiver of Prem."
                ui(uiText.SpouseSharedCareTab).Fulltext = "Spouse Shared Care"
                ui(uiText.SpouseSecurityTab).Fulltext = "Spouse Security Benefit"
                ui(uiText.SpouseSurvivorshipTab).Fulltext = "Spouse Survivorship"


                ui(uiText.HhcProfTab).LabelText = "200% Professional HC"
                ui(uiText.HhcElimWaiverTab).LabelText = "HC Elim Waiver"
                ui(uiText.AlfTab).LabelText = "RCF%"
                ui(uiText.HhcTab).LabelText = "HC%"
                ui(uiText.SpouseWaiverTab).LabelText = "Spouse Waiver of Prem."
                ui(uiText.SpouseSharedCareTab).LabelText = "Spouse Shared Care"
                ui(uiText.SpouseSecurityTab).LabelText = "Spouse Security Benefit"
                ui(uiText.SpouseSurvivorshipTab).LabelText = "Spouse Survivorship"
                ' Only plain Secure in California drops "Reduction" from the facility and home
                ' care captions; Secure_WISE keeps the wording set above, and LabelText is
                ' unchanged either way.
                If productValue = Enums.Product.Secure Then
                    AlfLabel.Text = "Residential Care Facility"
                    ui(uiText.AlfTab).Fulltext = "Residential Care Facility"
                    HhcLabel.Text = "Home Care"
                    ui(uiText.HhcTab).Fulltext = "Home Care"
                End If

            Case Else
                hhcElimWaiverLabel.Text = "HHC Waiver"
                AlfLabel.Text = "Assisted Living Facility Reduction"
                alfMaxLabel.Text = "ALF Benefit (Monthly)"
                HhcLabel.Text = "Home Health Care Reduction"
                hhcMaxLabel.Text = "Basic HHC (Monthly)"
                If productValue = Enums.Product.Secure Or productValue = Enums.Product.Secure_WISE Then
                    CashLabelNew2.Text = "Cash* = MMB x HHC% x 30%"
                Else
                    CashLabelNew2.Text = "Cash* = MMB x HHC% x 40%"
                End If
                PsbLabel.Text = "200% Professional HHC"
                SpouseWaiverLabel.Text = "Joint Waiver of Premium"
                SpouseSharedLabel.Text = "Shared Care"
                SpouseSecurityLabel.Text = "Security"
                SpouseSurvivorshipLabel.Text = "Survivorship"
                ui(uiText.HhcProfTab).Fulltext = "200% Professional HHC"
                ui(uiText.HhcElimWaiverTab).Fulltext = "Waiver of HHC Elimination"
                ui(uiText.AlfTab).Fulltext = "Assisted Living Facility Reduction"
                ui(uiText.HhcTab).Fulltext = "Home Health Care Reduction"
                ui(uiText.SpouseWaiverTab).Fulltext = "Joint Waiver of Premium Benefit"
                ui(uiText.SpouseSharedCareTab).Fulltext = "Shared Care Benefit"
                ui(uiText.SpouseSecurityTab).Fulltext = "Security Benefit"
                ui(uiText.SpouseSurvivorshipTab).Fulltext = "Survivorship Benefit"

                ui(uiText.HhcProfTab).LabelText = "200% Professional HHC"
                ui(uiText.HhcElimWaiverTab).LabelText = "HHC Elim Waiver"
                ui(uiText.AlfTab).LabelText = "ALF%"
                ui(uiText.HhcTab).LabelText = "HHC%"
                ui(uiText.SpouseWaiverTab).LabelText = "Joint Waiver of Premium"
                ui(uiText.SpouseSharedCareTab).LabelText = "Shared Care Benefit"
                ui(uiText.SpouseSecurityTab).LabelText = "Security Benefit"
                ui(uiText.SpouseSurvivorshipTab).LabelText = "Survivorship Benefit"

        End Select

        ' Flags that the grid must be rebuilt, since its headers come from the ui texts
        ' rewritten above.
        NeedToBuildGrid = True
        Me.ResumeLayout()
        init -= 1

    End Sub

End Class
