Imports ZalneTra.clsConvert
Imports ZalneTra.clsSubstance
Imports ZalneTra.clsDatabase
Imports System.Deployment.Internal
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports DevExpress.XtraBars
Imports DevExpress.XtraPivotGrid
Imports DevExpress.XtraReports.UI
Imports DevExpress.Export
Imports DevExpress.Data.PivotGrid
Imports System.Data.OleDb
Imports DevExpress.XtraGrid
Imports System.Data.SqlClient

Partial Public Class Quote_Inputs_Universal
    Inherits DevExpress.XtraEditors.XtraUserControl

    ''' <summary>
    ''' Shows, hides, enables and stacks the optional benefit rows for the state and product in
    ''' q(0), with one routine per group: home care and cash, spouse benefits with survivorship
    ''' years, nonforfeiture with partnership and Psb, and return of premium. Each routine first
    ''' narrows its availability flags by state or product. It then copies them into the Enabled
    ''' flags of fixed ui entries for indexes 0 and 1, unchecks the grid buttons of options no
    ''' longer offered, and hides the group panel when nothing is left. Shown rows are stacked
    ''' top-down from a DPIY-scaled start, and hidden rows take no slot. Controls prefixed c follow
    ''' index 0 and those prefixed s follow index 1; where a checked survivorship or
    ''' return-of-premium choice is now hidden, the first choice still shown is selected for that
    ''' index instead.
    ''' </summary>
    Private Sub setHhcOptionsAvailable(ByVal pAlf As Boolean, ByVal pHhc As Boolean, ByVal pCash As Boolean)

        ' fCashHHC starts True and nothing here changes it, so CashLabel below is always shown
        ' whatever pCash is.
        Dim fCashHHC As Boolean = True
        Dim s As String

        Dim ys11 As Integer = 25 * DPIY  'starting y location
        Dim ys22 As Integer = 29 * DPIY

        Dim n As Integer

        'default to show Cash/HHC for Connecticut.
        Select Case q(0).State
            ' Connecticut forces cash on before pCash is read, so the enabled flags, the panel
            ' test and the row visibility below all treat cash as offered there.
            Case Enums.State.Connecticut
                pCash = True
        End Select

        ' Indexes 0 and 1 get the same flag, so each option is offered for both or for neither.
        For n = 0 To 1
            ui(26).Enabled(n) = pAlf
            ui(25).Enabled(n) = pHhc
            ui(27).Enabled(n) = pCash
        Next

        ' An option that is no longer offered has its grid button cleared, so it cannot stay
        ' selected while hidden.
        If pHhc = False Then HhcGridButton.Checked = False
        If pAlf = False Then AlfGridButton.Checked = False
        If pCash = False Then CashGridButton.Checked = False

        ' The panel is hidden only when all three flags are off; one flag alone keeps it visible.
        If pAlf = True Or pHhc = True Or pCash = True Then
            HhcGroupPanel.Visible = True
        Else
            HhcGroupPanel.Visible = False

        End If

        ' A grid button also needs gridbuttonsenabled, while the row's label, checkboxes and panel
        ' follow the flag alone.
        AlfGridButton.Visible = (pAlf = True And gridbuttonsenabled)
        AlfLabel.Visible = pAlf
        cAlf.Visible = pAlf
        sAlf.Visible = pAlf
        AlfPanel.Visible = pAlf


        HhcGridButton.Visible = (pHhc = True And gridbuttonsenabled)
        HhcLabel.Visible = pHhc
        cHhc.Visible = pHhc
        sHhc.Visible = pHhc

        HhcGroupPanel.Text = "Monthly Benefit Adjustment Options"

        CashFirstHHCCombosPanel.Visible = True

        CashGridButton.Visible = (pCash = True And gridbuttonsenabled)
        CashLabel.Visible = (pCash = True Or fCashHHC = True)

        cCash.Visible = pCash
        sCash.Visible = pCash

        ' The wording depends on the product, and for Secure and Custom also on the state; for
        ' example, Custom in California reads "Residential Care Facility Reduction" and "Home Care
        ' Reduction", while WISE and other products use the plain names without "Reduction".
        Select Case q(0).Product
            Case Enums.Product.Secure, Enums.Product.Custom
                Select Case q(0).State
                    Case Enums.State.California
                        AlfLabel.Text = "Residential Care Facility Reduction"
                        HhcLabel.Text = "Home Care Reduction"
                    Case Enums.State.New_Jersey
                        AlfLabel.Text = "Assisted Living Facility Reduction"
                        HhcLabel.Text = "Home Health Care / Adult Day Care"
                    Case Else
                        AlfLabel.Text = "Assisted Living Facility Reduction"
                        HhcLabel.Text = "Home Health Care Reduction"
                End Select

            Case Enums.Product.Secure_WISE, Enums.Product.Custom_WISE
                AlfLabel.Text = "Assisted Living Facility"
                HhcLabel.Text = "Home Health Care"

            Case Else

                AlfLabel.Text = "Assisted Living Facility"
                HhcLabel.Text = "Home Health Care"

        End Select

        CashLabelNew.ForeColor = getTextBorderColor()

        ' s is put into the formula text, so Secure in California shows "Cash* = MMB x HC% x 30%"
        ' and Secure in any other state shows "Cash* = MMB x HHC% x 30%".
        s = "HHC%"
        If q(0).State = Enums.State.California Then
            s = "HC%"
        End If
        ' Secure shows a fixed 30% and Custom a fixed 40% as text, and both hide the cash
        ' checkboxes, their images and the grid button; this overrides what pCash set above.
        ' Universal does the reverse. Any other product keeps the earlier settings.
        Select Case q(0).Product

            Case Enums.Product.Secure, Enums.Product.Secure_WISE
                CashLabelNew.Text = "30%"
                CashLabelNew.Visible = True
                CashLabelNew2.Text = "Cash* = MMB x " & s & " x 30%"
                CashLabelNew2.Visible = True

                cCash.Visible = False
                sCash.Visible = False
                cCashImage.Visible = False
                sCashImage.Visible = False

                CashGridButton.Visible = False

            Case Enums.Product.Custom, Enums.Product.Custom_WISE
                CashLabelNew.Text = "40%"
                CashLabelNew.Visible = True
                CashLabelNew2.Text = "Cash* = MMB x " & s & " x 40%"
                CashLabelNew2.Visible = True

                cCash.Visible = False
                sCash.Visible = False
                cCashImage.Visible = False
                sCashImage.Visible = False

                CashGridButton.Visible = False

            Case Enums.Product.Universal

                CashLabelNew.Visible = False
                CashLabelNew2.Visible = False

                cCash.Visible = True
                sCash.Visible = True
                cCashImage.Visible = True
                sCashImage.Visible = True

                CashGridButton.Visible = gridbuttonsenabled

        End Select

        ' if the state is Connecticut we want to override it to maintain legacy
        Select Case q(0).State
            ' This block runs after the product switch, so in Connecticut it wins for every
            ' product: the cash checkboxes, images and grid button are shown, the percentage label
            ' is hidden and the formula line stays visible.
            Case Enums.State.Connecticut
                CashLabelNew.Visible = False
                CashLabelNew2.Visible = True

                cCash.Visible = True
                sCash.Visible = True
                cCashImage.Visible = True
                sCashImage.Visible = True

                CashGridButton.Visible = gridbuttonsenabled

        End Select

    End Sub

    ''' <summary>
    ''' Enables, shows and stacks the shared, survivorship, waiver and security rows, then resets
    ''' any checked survivorship choice whose row is now hidden. pSpouseSurvivorship enables ui
    ''' entry 20 itself, and the none, 7-, 8- and 10-year flags enable its choices 0 to 3 for both
    ''' indexes.
    ''' </summary>
    Private Sub setSpouseOptionsAvailable(ByVal pSpouseWaiver As Boolean, ByVal pSpouseShared As Boolean, ByVal pSpouseSecurity As Boolean, ByVal pSpouseSurvivorship As Boolean, ByVal pSpouseSurvivorshipNone As Boolean, ByVal pSpouseSurvivorshipYears7 As Boolean, ByVal pSpouseSurvivorshipYears8 As Boolean, ByVal pSpouseSurvivorshipYears10 As Boolean)

        Dim yd As Integer = 17 * DPIY    'y delta

        Dim ys11 As Integer = 25 * DPIY  'starting y location
        Dim ys22 As Integer = 29 * DPIY

        Dim n As Integer
        Dim x11, x22 As Boolean

        ' Connecticut and New York drop spouse security whatever the caller passed, and this
        ' happens before the flag drives the enabling, unchecking, layout and visibility below.
        Select Case q(0).State
            Case Enums.State.Connecticut, Enums.State.New_York
                pSpouseSecurity = False
        End Select

        If pSpouseWaiver = False Then SpouseWaiverGridButton.Checked = False
        If pSpouseShared = False Then SpouseSharedGridButton.Checked = False
        If pSpouseSecurity = False Then SpouseSecurityGridButton.Checked = False
        If pSpouseSurvivorship = False Then SpouseSurvivorshipGridButton.Checked = False

        ' Only the four main flags keep the panel visible; the year flags on their own do not.
        If pSpouseWaiver = True Or pSpouseShared = True Or pSpouseSecurity = True Or pSpouseSurvivorship = True Then
            SpouseBenefitsGroupPanel.Visible = True
        Else
            SpouseBenefitsGroupPanel.Visible = False
        End If

        For n = 0 To 1
            ui(31).Enabled(n) = pSpouseWaiver
            ui(28).Enabled(n) = pSpouseShared
            ui(23).Enabled(n) = pSpouseSecurity

            ui(20).Enabled(n) = pSpouseSurvivorship
            ui(20).Choices(0).Enabled(n) = pSpouseSurvivorshipNone
            ui(20).Choices(1).Enabled(n) = pSpouseSurvivorshipYears7
            ui(20).Choices(2).Enabled(n) = pSpouseSurvivorshipYears8
            ui(20).Choices(3).Enabled(n) = pSpouseSurvivorshipYears10
        Next n

        ' Rows are stacked in the fixed order shared, survivorship, 7, 8 and 10 years, waiver,
        ' security, and a row gets a slot only when its flag is on. Grid buttons sit at ys22, 4
        ' scaled pixels below their row. With DPIY 1 and only shared and waiver on, shared lands
        ' at 25 (button 29) and waiver at 42 (button 46).
        If pSpouseShared = True Then
            SpouseSharedGridButton.Top = ys22
            SpouseSharedLabel.Top = ys11
            cSpouseShared.Top = ys11
            sSpouseShared.Top = ys11

            ys11 = ys11 + yd
            ys22 = ys22 + yd
        End If

        If pSpouseSurvivorship = True Then
            SpouseSurvivorshipGridButton.Top = ys22
            SpouseSurvivorshipLabel.Top = ys11
            cSpouseSurvivorship.Top = ys11
            sSpouseSurvivorship.Top = ys11

            ys11 = ys11 + yd
            ys22 = ys22 + yd
        End If

        ' Each year row is lifted 2 unscaled pixels, and the lift carries into every later row.
        ' With DPIY 1 and shared, survivorship, 7 and 8 years on, rows land at 25, 42, 57 and 72,
        ' and the waiver at 89. BringToFront draws these rows over neighbours they overlap.
        If pSpouseSurvivorshipYears7 = True Then
            ys11 = ys11 - 2
            ys22 = ys22 - 2
            SpouseSurvivorshipYears7Label.Top = ys11
            cSpouseSurvivorshipYears7.Top = ys11
            sSpouseSurvivorshipYears7.Top = ys11

            SpouseSurvivorshipYears7Label.BringToFront()
            cSpouseSurvivorshipYears7.BringToFront()
            sSpouseSurvivorshipYears7.BringToFront()

            ys11 = ys11 + yd
            ys22 = ys22 + yd
        End If

        If pSpouseSurvivorshipYears8 = True Then
            ys11 = ys11 - 2
            ys22 = ys22 - 2
            SpouseSurvivorshipYears8Label.Top = ys11
            cSpouseSurvivorshipYears8.Top = ys11
            sSpouseSurvivorshipYears8.Top = ys11

            SpouseSurvivorshipYears8Label.BringToFront()
            cSpouseSurvivorshipYears8.BringToFront()
            sSpouseSurvivorshipYears8.BringToFront()

            ys11 = ys11 + yd
            ys22 = ys22 + yd
        End If
        ' The 10-year row is moved only for Universal; for other products it keeps its previous
        ' Top, while its visibility below follows its flag alone.
        If pSpouseSurvivorshipYears10 = True And q(0).Product = Enums.Product.Universal Then
            ys11 = ys11 - 2
            ys22 = ys22 - 2
            SpouseSurvivorshipYears10Label.Top = ys11
            cSpouseSurvivorshipYears10.Top = ys11
            sSpouseSurvivorshipYears10.Top = ys11
            SpouseSurvivorshipYears10Label.BringToFront()
            cSpouseSurvivorshipYears10.BringToFront()
            sSpouseSurvivorshipYears10.BringToFront()
            ys11 = ys11 + yd
            ys22 = ys22 + yd
        End If

        If pSpouseWaiver = True Then
            SpouseWaiverGridButton.Top = ys22
            SpouseWaiverLabel.Top = ys11
            cSpouseWaiver.Top = ys11
            sSpouseWaiver.Top = ys11

            ys11 = ys11 + yd
            ys22 = ys22 + yd
        End If

        If pSpouseSecurity = True Then
            SpouseSecurityGridButton.Top = ys22
            SpouseSecurityLabel.Top = ys11
            cSpouseSecurity.Top = ys11
            sSpouseSecurity.Top = ys11

            ys11 = ys11 + yd
            ys22 = ys22 + yd
        End If

        ' Row visibility is set before the checks below, so those checks see this call's
        ' availability rather than the previous one.
        SpouseWaiverGridButton.Visible = (pSpouseWaiver = True And gridbuttonsenabled)
        SpouseWaiverLabel.Visible = pSpouseWaiver
        cSpouseWaiver.Visible = pSpouseWaiver
        sSpouseWaiver.Visible = pSpouseWaiver

        SpouseSharedGridButton.Visible = (pSpouseShared = True And gridbuttonsenabled)
        SpouseSharedLabel.Visible = pSpouseShared
        cSpouseShared.Visible = pSpouseShared
        sSpouseShared.Visible = pSpouseShared

        SpouseSecurityGridButton.Visible = (pSpouseSecurity = True And gridbuttonsenabled)
        SpouseSecurityLabel.Visible = pSpouseSecurity
        cSpouseSecurity.Visible = pSpouseSecurity
        sSpouseSecurity.Visible = pSpouseSecurity

        SpouseSurvivorshipGridButton.Visible = (pSpouseSurvivorship = True And gridbuttonsenabled)
        SpouseSurvivorshipLabel.Visible = pSpouseSurvivorship
        cSpouseSurvivorship.Visible = pSpouseSurvivorship
        sSpouseSurvivorship.Visible = pSpouseSurvivorship

        SpouseSurvivorshipYears7Label.Visible = pSpouseSurvivorshipYears7
        cSpouseSurvivorshipYears7.Visible = pSpouseSurvivorshipYears7
        sSpouseSurvivorshipYears7.Visible = pSpouseSurvivorshipYears7

        SpouseSurvivorshipYears8Label.Visible = pSpouseSurvivorshipYears8
        cSpouseSurvivorshipYears8.Visible = pSpouseSurvivorshipYears8
        sSpouseSurvivorshipYears8.Visible = pSpouseSurvivorshipYears8
        SpouseSurvivorshipYears10Label.Visible = pSpouseSurvivorshipYears10
        cSpouseSurvivorshipYears10.Visible = pSpouseSurvivorshipYears10
        sSpouseSurvivorshipYears10.Visible = pSpouseSurvivorshipYears10

        ' x11 turns False when a c-prefixed survivorship choice is checked but its row label is
        ' hidden; x22 does the same for the s-prefixed controls and index 1.
        x11 = True
        If x11 = True And cSpouseSurvivorship.Checked = True And SpouseSurvivorshipLabel.Visible = False Then x11 = False
        If x11 = True And cSpouseSurvivorshipYears7.Checked = True And SpouseSurvivorshipYears7Label.Visible = False Then x11 = False
        If x11 = True And cSpouseSurvivorshipYears8.Checked = True And SpouseSurvivorshipYears8Label.Visible = False Then x11 = False
        If x11 = True And cSpouseSurvivorshipYears10.Checked = True And SpouseSurvivorshipYears10Label.Visible = False Then x11 = False

        x22 = True
        If x22 = True And sSpouseSurvivorship.Checked = True And SpouseSurvivorshipLabel.Visible = False Then x22 = False
        If x22 = True And sSpouseSurvivorshipYears7.Checked = True And SpouseSurvivorshipYears7Label.Visible = False Then x22 = False
        If x22 = True And sSpouseSurvivorshipYears8.Checked = True And SpouseSurvivorshipYears8Label.Visible = False Then x22 = False
        If x22 = True And sSpouseSurvivorshipYears10.Checked = True And SpouseSurvivorshipYears10Label.Visible = False Then x22 = False

        'Let's fix up the value for survivorship so that it can't override the previous answers
        If x11 = False Then
            ' init is raised by 2 during the reset and lowered again, so it ends at its entry
            ' value. Index 0 falls to the first shown row in the order none, 7, 8, 10 years. For
            ' example, a checked 8-year row that is hidden while the none row is shown gives
            ' setSurvivorship(0, None). If no row is shown, nothing is set.
            init = init + 2
            If x11 = False And SpouseSurvivorshipLabel.Visible = True Then
                setSurvivorship(0, Enums.Survivorship.None)
                x11 = True
            End If
            If x11 = False And SpouseSurvivorshipYears7Label.Visible = True Then
                setSurvivorship(0, Enums.Survivorship.Days2520)
                x11 = True
            End If
            If x11 = False And SpouseSurvivorshipYears8Label.Visible = True Then
                setSurvivorship(0, Enums.Survivorship.Days2880)
                x11 = True
            End If
            If x11 = False And SpouseSurvivorshipYears10Label.Visible = True Then
                setSurvivorship(0, Enums.Survivorship.Days3600)
                x11 = True
            End If
            init = init - 2
        End If

        ' Same fallback for index 1, checked independently, so one index can be reset while the
        ' other keeps its choice.
        If x22 = False Then
            init = init + 2
            If x22 = False And SpouseSurvivorshipLabel.Visible = True Then
                setSurvivorship(1, Enums.Survivorship.None)
                x22 = True
            End If
            If x22 = False And SpouseSurvivorshipYears7Label.Visible = True Then
                setSurvivorship(1, Enums.Survivorship.Days2520)
                x22 = True
            End If
            If x22 = False And SpouseSurvivorshipYears8Label.Visible = True Then
                setSurvivorship(1, Enums.Survivorship.Days2880)
                x22 = True
            End If
            If x22 = False And SpouseSurvivorshipYears10Label.Visible = True Then
                setSurvivorship(1, Enums.Survivorship.Days3600)
                x22 = True
            End If
            init = init - 2
        End If

    End Sub

    ''' <summary>
    ''' Enables, shows and stacks the nonforfeiture, Psb and partnership rows. California drops Psb,
    ''' and partnership is kept only where re.isPartnershipState returns True for the state of q(0).
    ''' The narrowed flags then drive the ui flags, grid button checks, panel visibility and row
    ''' visibility alike.
    ''' </summary>
    Private Sub setOtherOptionsAvailable(ByVal pNonforfeitureSBP As Boolean, ByVal pPartnership As Boolean, ByVal pPsb As Boolean)

        Dim yd As Integer = 17 * DPIY    'y delta
        Dim ys11 As Integer = 25 * DPIY  'starting y location
        Dim ys22 As Integer = 29 * DPIY

        If q(0).State = Enums.State.California Then
            pPsb = False
        End If

        ' The state lookup runs only when partnership was requested; a False flag stays False.
        If pPartnership = True Then
            If re.isPartnershipState(q(0).State) = False Then
                pPartnership = False
            End If
        End If

        For n As Integer = 0 To 1
            ui(19).Enabled(n) = pNonforfeitureSBP
            ui(30).Enabled(n) = pPartnership
            ui(24).Enabled(n) = pPsb
        Next

        ' Grid buttons of options dropped by the state checks above are cleared too, because the
        ' checks ran first.
        If pNonforfeitureSBP = False Then NonforfeitureSBPGridButton.Checked = False
        If pPartnership = False Then PartnershipGridButton.Checked = False
        If pPsb = False Then HhcProfessionalGridButton.Checked = False

        ' The panel is hidden only when all three flags are off.
        If pNonforfeitureSBP = True Or pPartnership = True Or pPsb = True Then
            OtherBenefitsGroupPanel.Visible = True
        Else
            OtherBenefitsGroupPanel.Visible = False
        End If

        ' For the listed products, rows stack in the order nonforfeiture, Psb, partnership, and
        ' only rows that are on take a slot. Any other product keeps the previous Top values. With
        ' DPIY 1 and only nonforfeiture and partnership on, they land at 25 and 42, with buttons
        ' at 29 and 46.
        Select Case q(0).Product
            Case Enums.Product.Secure_WISE,
                 Enums.Product.Custom_WISE,
                 Enums.Product.Custom,
                 Enums.Product.Secure,
                 Enums.Product.Universal
                If pNonforfeitureSBP = True Then
                    NonforfeitureSBPGridButton.Top = ys22
                    NonforfeitureSBPLabel.Top = ys11
                    cNfo.Top = ys11
                    sNfo.Top = ys11

                    ys11 = ys11 + yd
                    ys22 = ys22 + yd
                End If

                If pPsb = True Then
                    HhcProfessionalGridButton.Top = ys22
                    PsbLabel.Top = ys11
                    cPsb.Top = ys11
                    sPsb.Top = ys11

                    ys11 = ys11 + yd
                    ys22 = ys22 + yd
                End If

                If pPartnership = True Then
                    PartnershipGridButton.Top = ys22
                    PartnershipLabel.Top = ys11
                    cPartnership.Top = ys11
                    sPartnership.Top = ys11

                    ys11 = ys11 + yd
                    ys22 = ys22 + yd
                End If

        End Select

        ' Grid buttons also need gridbuttonsenabled; labels and checkboxes follow the flags alone.
        NonforfeitureSBPGridButton.Visible = (pNonforfeitureSBP = True And gridbuttonsenabled)
        NonforfeitureSBPLabel.Visible = pNonforfeitureSBP
        cNfo.Visible = pNonforfeitureSBP
        sNfo.Visible = pNonforfeitureSBP

        PartnershipGridButton.Visible = (pPartnership = True And gridbuttonsenabled)
        PartnershipLabel.Visible = pPartnership
        cPartnership.Visible = pPartnership
        sPartnership.Visible = pPartnership

        HhcProfessionalGridButton.Visible = (pPsb = True And gridbuttonsenabled)
        PsbLabel.Visible = pPsb
        cPsb.Visible = pPsb
        sPsb.Visible = pPsb

    End Sub

    ''' <summary>
    ''' Enables and shows the return-of-premium choices of ui entry 21 per index (0 none, 1 before
    ''' age 65, 2 MMBx3 less claims, 3 less claims), stacks the rows, places the group panel, and
    ''' resets any checked choice whose control is now hidden.
    ''' </summary>
    Private Sub setRopAvailable(ByVal pNone As Boolean, ByVal pBeforeAge65 As Boolean, ByVal pLessClaims As Boolean, ByVal pMMBx3LessClaims As Boolean)

        Dim fRopBefore As Boolean = True

        Dim yd As Integer = 17 * DPIY    'y delta
        Dim I As Integer, J As Integer
        Dim ys11 As Integer = 25 * DPIY  'starting y location
        Dim x11, x22, anyNoneAvailable, anyPatients As Boolean

        ' In Connecticut, MMBx3LessClaims is never offered, and None is also dropped for Secure.
        Select Case q(0).State

            Case Enums.State.Connecticut
                If q(0).Product = Enums.Product.Secure Then
                    pNone = False
                End If

                pMMBx3LessClaims = False

        End Select

        For j = 0 To 1
            ui(21).Choices(0).Enabled(j) = pNone
            ui(21).Choices(2).Enabled(j) = pMMBx3LessClaims
            ui(21).Choices(3).Enabled(j) = pLessClaims
            ui(21).Choices(1).Enabled(j) = pBeforeAge65
        Next j

        ' Unless qt is QuoteType.Two, every choice is off for index 1, so all s-prefixed ROP
        ' checkboxes are hidden below and index 1 is never reset.
        If qt <> QuoteType.Two Then
            ui(21).Choices(0).Enabled(1) = False
            ui(21).Choices(2).Enabled(1) = False
            ui(21).Choices(3).Enabled(1) = False
            ui(21).Choices(1).Enabled(1) = False
        End If

        ' The panel is shown when any of choices 0 to 2 is enabled for either index; otherwise its
        ' grid button is cleared and it is hidden.
        anyPatients = False
        For j = 0 To 1
            For i = 0 To 2
                If ui(21).Choices(I).Enabled(j) = True Then anyPatients = True
            Next i
        Next j

        If anyPatients = True Then    'if no patients, then there is no ROP

            ' The panel takes the same Top as OtherBenefitsGroupPanel and sits 6 DPIX-scaled
            ' pixels right of its right edge. That position is read now, so the other panel must
            ' already be placed.
            RopGroupPanel.Top = OtherBenefitsGroupPanel.Top
            RopGroupPanel.Left = OtherBenefitsGroupPanel.Right + 6 * DPIX
            RopGroupPanel.Visible = True
        Else
            RopGridButton.Checked = False
            RopGroupPanel.Visible = False
        End If

        ' A row takes a slot when its choice is enabled for either index. With DPIY 1 and only
        ' None and LessClaims on, they land at 25 and 42. This group has no grid button offset.
        If ui(21).Choices(0).Enabled(0) = True Or ui(21).Choices(0).Enabled(1) = True Then
            RopNoneLabel.Top = ys11
            cRopNone.Top = ys11
            sRopNone.Top = ys11

            ys11 = ys11 + yd
        End If

        If ui(21).Choices(1).Enabled(0) = True Or ui(21).Choices(1).Enabled(1) = True Then
            RopBeforeAge65Label.Top = ys11
            cRopBeforeAge65.Top = ys11
            sRopBeforeAge65.Top = ys11

            ys11 = ys11 + yd
        End If

        If ui(21).Choices(2).Enabled(0) = True Or ui(21).Choices(2).Enabled(1) = True Then
            RopMmbX3LessClaimsLabel.Top = ys11
            cRopMmbX3LessClaims.Top = ys11
            sRopMmbX3LessClaims.Top = ys11

            ys11 = ys11 + yd
        End If

        If ui(21).Choices(3).Enabled(0) = True Or ui(21).Choices(3).Enabled(1) = True Then
            RopLessClaimsLabel.Top = ys11
            cRopLessClaims.Top = ys11
            sRopLessClaims.Top = ys11

            ys11 = ys11 + yd
        End If

        ' A label shows when either index offers the choice; the c checkbox follows index 0 and
        ' the s checkbox follows index 1, so one row can show a single checkbox.
        RopNoneLabel.Visible = (ui(21).Choices(0).Enabled(0) = True Or ui(21).Choices(0).Enabled(1) = True)
        cRopNone.Visible = (ui(21).Choices(0).Enabled(0) = True)
        sRopNone.Visible = (ui(21).Choices(0).Enabled(1) = True)

        RopMmbX3LessClaimsLabel.Visible = (ui(21).Choices(2).Enabled(0) = True Or ui(21).Choices(2).Enabled(1) = True)
        cRopMmbX3LessClaims.Visible = (ui(21).Choices(2).Enabled(0) = True)
        sRopMmbX3LessClaims.Visible = (ui(21).Choices(2).Enabled(1) = True)

        RopLessClaimsLabel.Visible = (ui(21).Choices(3).Enabled(0) = True Or ui(21).Choices(3).Enabled(1) = True)
        cRopLessClaims.Visible = (ui(21).Choices(3).Enabled(0) = True)
        sRopLessClaims.Visible = (ui(21).Choices(3).Enabled(1) = True)

        RopBeforeAge65Label.Visible = (ui(21).Choices(1).Enabled(0) = True Or ui(21).Choices(1).Enabled(1) = True)
        cRopBeforeAge65.Visible = (ui(21).Choices(1).Enabled(0) = True)
        sRopBeforeAge65.Visible = (ui(21).Choices(1).Enabled(1) = True)

        ' x11 turns False when an index-0 choice is checked but hidden. For none and before age 65
        ' the test reads the checkbox; for the last two it reads the shared label.
        x11 = True
        If x11 = True And cRopNone.Checked = True And cRopNone.Visible = False Then x11 = False
        If x11 = True And cRopBeforeAge65.Checked = True And cRopBeforeAge65.Visible = False Then x11 = False
        If x11 = True And cRopMmbX3LessClaims.Checked = True And RopMmbX3LessClaimsLabel.Visible = False Then x11 = False
        If x11 = True And cRopLessClaims.Checked = True And RopLessClaimsLabel.Visible = False Then x11 = False

        x22 = True
        ' Index 1 is checked only for QuoteType.Two, so for other quote types x22 stays True.
        If qt = QuoteType.Two Then

            If x22 = True And sRopNone.Checked = True And sRopNone.Visible = False Then x22 = False
            If x22 = True And sRopBeforeAge65.Checked = True And sRopBeforeAge65.Visible = False Then x22 = False
            If x22 = True And sRopMmbX3LessClaims.Checked = True And RopMmbX3LessClaimsLabel.Visible = False Then x22 = False
            If x22 = True And sRopLessClaims.Checked = True And RopLessClaimsLabel.Visible = False Then x22 = False

        End If
        If x11 = False Then
            ' init is raised by 2 during the reset and then restored. Index 0 falls to the first
            ' shown choice in the order None, BeforeAge65, MmbX3LessClaims, LessClaims. For
            ' example, Connecticut Secure with None checked hides cRopNone, so if BeforeAge65 is
            ' offered it calls setRop(0, BeforeAge65).
            init = init + 2
            If x11 = False And cRopNone.Visible = True Then
                setRop(0, Enums.Rop.None)
                x11 = True
            End If
            If x11 = False And cRopBeforeAge65.Visible = True Then
                setRop(0, Enums.Rop.BeforeAge65)
                x11 = True
            End If
            If x11 = False And RopMmbX3LessClaimsLabel.Visible = True Then
                setRop(0, Enums.Rop.MmbX3LessClaims)
                x11 = True
            End If
            If x11 = False And RopLessClaimsLabel.Visible = True Then
                setRop(0, Enums.Rop.LessClaims)
                x11 = True
            End If
            init = init - 2
        End If

        ' Same fallback for index 1, reached only for QuoteType.Two, since x22 is otherwise never
        ' False.
        If x22 = False Then
            init = init + 2
            If x22 = False And sRopNone.Visible = True Then
                setRop(1, Enums.Rop.None)
                x22 = True
            End If
            If x22 = False And sRopBeforeAge65.Visible = True Then
                setRop(1, Enums.Rop.BeforeAge65)
                x22 = True
            End If
            If x22 = False And RopMmbX3LessClaimsLabel.Visible = True Then
                setRop(1, Enums.Rop.MmbX3LessClaims)
                x22 = True
            End If
            If x22 = False And RopLessClaimsLabel.Visible = True Then
                setRop(1, Enums.Rop.LessClaims)
                x22 = True
            End If
            init = init - 2
        End If

    End Sub

End Class
