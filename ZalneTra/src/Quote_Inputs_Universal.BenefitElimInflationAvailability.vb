Imports MoDataLib.Enums
Imports ProjectLib
Imports MoORateEngine.Enums

Partial Public Class Quote_Inputs_Universal
  Inherits DevExpress.XtraEditors.XtraUserControl


#Region "Version Optionety"

#Region "UI Optionality"

  ''' <summary>
  ''' Applies the flags to ui(12) for both cases and shows the benefit panel only if some choice is
  ''' enabled. It then stacks the visible rows from a product-dependent top with no gaps, and moves
  ''' either case off a checked row that is now hidden.
  ''' </summary>
  Private Sub setBenefitAvailable(ByVal pBenefitUseMLB As Boolean, ByVal pBenefitYears2 As Boolean, ByVal pBenefitYears3 As Boolean, ByVal pBenefitYears4 As Boolean, ByVal pBenefitYears5 As Boolean, ByVal pBenefitYears6 As Boolean, ByVal pBenefitYears8 As Boolean, ByVal pBenefitUnlimited As Boolean)

    Dim ok As Boolean
    Dim rowheight As Int32 = 17 * DPIY

    Dim visible As Boolean
    Dim sok As Boolean
    ' Sets the top for the first visible row. Secure and Secure_WISE start 10 units lower, at 31
    ' instead of 21, each times DPIY.
    Dim y As Int32 = 21 * DPIY
    If (q(0).Product = Enums.Product.Secure Or q(0).Product = Enums.Product.Secure_WISE) Then
      y = 31 * DPIY
    End If
    Dim i As Int32

    ' Show or hide all Benefit rows and set the top for each if visible.
    For i = 0 To 1
      ' Both cases always get the same enabled flags. Choices(1) is not written here, so whatever
      ' it already holds still counts in the panel test below.
      ui(12).Choices(0).Enabled(i) = pBenefitUseMLB
      ui(12).Choices(2).Enabled(i) = pBenefitYears2
      ui(12).Choices(3).Enabled(i) = pBenefitYears3
      ui(12).Choices(4).Enabled(i) = pBenefitYears4
      ui(12).Choices(5).Enabled(i) = pBenefitYears5
      ui(12).Choices(6).Enabled(i) = pBenefitYears6
    Next
    ' Show or hide the Benefit group panel.
    visible = False
    ' The panel stays visible if any of choices 0 to 6 is enabled for either case. When it hides,
    ' its grid button is also unchecked, so no checked grid button is left behind a hidden panel.
    For i = 0 To 1
      Dim k As Int32
      For k = 0 To 6
        If ui(12).Choices(k).Enabled(i) Then
          visible = True
        End If
      Next
    Next
    If visible Then
      BenefitPanel.Visible = True
    Else
      BenefitPanel.Visible = False
      BenefitGridButton.Checked = False
    End If

    ' Rows are packed in ascending year order, and each shown row adds rowheight. Example with
    ' DPIY of 1, a non-Secure product and only Years3 and Years5 enabled: the Years3 row sits at
    ' 21 and the Years5 row at 38. Hidden rows keep their old Top.
    If pBenefitYears2 Then
      BenefitYears2Label.Top = y
      cBenefitPeriodYears2.Top = y
      sBenefitPeriodYears2.Top = y
      y += rowheight
    End If
    If pBenefitYears3 Then
      BenefitYears3Label.Top = y
      cBenefitPeriodYears3.Top = y
      sBenefitPeriodYears3.Top = y
      y += rowheight
    End If
    If pBenefitYears4 Then
      BenefitYears4Label.Top = y
      cBenefitPeriodYears4.Top = y
      sBenefitPeriodYears4.Top = y
      y += rowheight
    End If
    If pBenefitYears5 Then
      BenefitYears5Label.Top = y
      cBenefitPeriodYears5.Top = y
      sBenefitPeriodYears5.Top = y
      y += rowheight
    End If
    If pBenefitYears6 Then
      BenefitYears6Label.Top = y
      cBenefitPeriodYears6.Top = y
      sBenefitPeriodYears6.Top = y
      y += rowheight
    End If

    ' Visibility is set after the layout, and these label Visible values are what the checks below
    ' read, so this block must come first. In Windows Forms the Visible getter also returns False
    ' while any parent is hidden.
    BenefitYears2Label.Visible = pBenefitYears2
    cBenefitPeriodYears2.Visible = pBenefitYears2
    sBenefitPeriodYears2.Visible = pBenefitYears2
    BenefitYears3Label.Visible = pBenefitYears3
    cBenefitPeriodYears3.Visible = pBenefitYears3
    sBenefitPeriodYears3.Visible = pBenefitYears3
    BenefitYears4Label.Visible = pBenefitYears4
    cBenefitPeriodYears4.Visible = pBenefitYears4
    sBenefitPeriodYears4.Visible = pBenefitYears4
    BenefitYears5Label.Visible = pBenefitYears5
    cBenefitPeriodYears5.Visible = pBenefitYears5
    sBenefitPeriodYears5.Visible = pBenefitYears5
    BenefitYears6Label.Visible = pBenefitYears6
    cBenefitPeriodYears6.Visible = pBenefitYears6
    sBenefitPeriodYears6.Visible = pBenefitYears6


    BenefitUseMLBLabel.Visible = pBenefitUseMLB
    cBenefitPeriodUseMLB.Visible = pBenefitUseMLB
    sBenefitPeriodUseMLB.Visible = pBenefitUseMLB

    ' ok covers case 0, the c controls. It turns False when a checked c option sits on a row that
    ' is now hidden, and once False it stays False.
    ok = True
    If ok And cBenefitPeriodUseMLB.Checked And BenefitUseMLBLabel.Visible = False Then
      ok = False
    End If
    If ok And cBenefitPeriodYears2.Checked And BenefitYears2Label.Visible = False Then
      ok = False
    End If
    If ok And cBenefitPeriodYears3.Checked And BenefitYears3Label.Visible = False Then
      ok = False
    End If
    If ok And cBenefitPeriodYears4.Checked And BenefitYears4Label.Visible = False Then
      ok = False
    End If
    If ok And cBenefitPeriodYears5.Checked And BenefitYears5Label.Visible = False Then
      ok = False
    End If
    If ok And cBenefitPeriodYears6.Checked And BenefitYears6Label.Visible = False Then
      ok = False
    End If

    ' Runs the same test for case 1 against the s controls. Both cases share row visibility, so
    ' they differ only in which option each has checked.
    sok = True
    If sok And sBenefitPeriodUseMLB.Checked And BenefitUseMLBLabel.Visible = False Then
      sok = False
    End If
    If sok And sBenefitPeriodYears2.Checked And BenefitYears2Label.Visible = False Then
      sok = False
    End If
    If sok And sBenefitPeriodYears3.Checked And BenefitYears3Label.Visible = False Then
      sok = False
    End If
    If sok And sBenefitPeriodYears4.Checked And BenefitYears4Label.Visible = False Then
      sok = False
    End If
    If sok And sBenefitPeriodYears5.Checked And BenefitYears5Label.Visible = False Then
      sok = False
    End If
    If sok And sBenefitPeriodYears6.Checked And BenefitYears6Label.Visible = False Then
      sok = False
    End If

    ' For case 0, picks the first visible row in the order 2, 3, 4, 5, 6 years and applies it
    ' through setBenefitPeriod(0, ...). Setting ok to True skips the rest. The MLB row is never
    ' picked here, and if no year row is visible the checked option is left alone. Example: Years4
    ' was checked and is now hidden, Years2 is hidden and Years3 is shown, so Years3 is applied.
    ' init is raised by 2 only for these calls, and the decrement must stay paired with it.
    If ok = False Then
      init += 2
      If ok = False And BenefitYears2Label.Visible Then
        setBenefitPeriod(0, BenefitPeriod.Years2)
        ok = True
      End If
      If ok = False And BenefitYears3Label.Visible Then
        setBenefitPeriod(0, BenefitPeriod.Years3)
        ok = True
      End If
      If ok = False And BenefitYears4Label.Visible Then
        setBenefitPeriod(0, BenefitPeriod.Years4)
        ok = True
      End If
      If ok = False And BenefitYears5Label.Visible Then
        setBenefitPeriod(0, BenefitPeriod.Years5)
        ok = True
      End If
      If ok = False And BenefitYears6Label.Visible Then
        setBenefitPeriod(0, BenefitPeriod.Years6)
        ok = True
      End If
      init -= 2
    End If

    ' Mirrors the step above for case 1 through setBenefitPeriod(1, ...). It is independent of
    ' case 0, so each case keeps its own selection while that row is still visible.
    If sok = False Then
      init += 2
      If sok = False And BenefitYears2Label.Visible Then
        setBenefitPeriod(1, BenefitPeriod.Years2)
        sok = True
      End If
      If sok = False And BenefitYears3Label.Visible Then
        setBenefitPeriod(1, BenefitPeriod.Years3)
        sok = True
      End If
      If sok = False And BenefitYears4Label.Visible Then
        setBenefitPeriod(1, BenefitPeriod.Years4)
        sok = True
      End If
      If sok = False And BenefitYears5Label.Visible Then
        setBenefitPeriod(1, BenefitPeriod.Years5)
        sok = True
      End If
      If sok = False And BenefitYears6Label.Visible Then
        setBenefitPeriod(1, BenefitPeriod.Years6)
        sok = True
      End If
      init -= 2
    End If

  End Sub
  ''' <summary>
  ''' Follows the same pattern as setBenefitAvailable for the waiting-period rows from 0 to 365
  ''' days. State rules first remove some days, and the zero-day waiver controls are shown or hidden
  ''' at the end.
  ''' </summary>
  Private Sub setElimAvailable(ByVal pElimDays0 As Boolean, ByVal pElimDays30 As Boolean, ByVal pElimDays60 As Boolean, ByVal pElimDays90 As Boolean, ByVal pElimDays180 As Boolean, ByVal pElimDays365 As Boolean, ByVal pZeroDay As Boolean)
#If 1 Then

    Dim ok As Boolean
    Dim rowheight As Int32 = 17 * DPIY
    Dim sok As Boolean

    ' Rows start at 25 times DPIY. For Secure products ElimLabel takes that position and the rows
    ' begin at 53 times DPIY instead.
    Dim y As Int32 = 25 * DPIY
    If (q(0).Product = Enums.Product.Secure Or q(0).Product = Enums.Product.Secure_WISE) Then
      ElimLabel.Top = y
      ElimLabel.Visible = True
      y = 53 * DPIY
    Else
      ElimLabel.Visible = False
    End If

    ' State rules override the caller's flags before anything reads them. New York, Vermont, South
    ' Dakota and Connecticut drop 180 and 365 days. Florida drops 0 and 365 days and the zero-day
    ' option. Other states keep the flags as passed.
    Select Case q(0).State
      Case MoORateEngine.Enums.State.New_York
        pElimDays180 = False
        pElimDays365 = False
      Case MoORateEngine.Enums.State.Vermont
        pElimDays180 = False
        pElimDays365 = False
      Case MoORateEngine.Enums.State.South_Dakota
        pElimDays180 = False
        pElimDays365 = False
      Case MoORateEngine.Enums.State.Florida
        pElimDays0 = False
        pElimDays365 = False
        pZeroDay = False
      Case MoORateEngine.Enums.State.Connecticut
        pElimDays180 = False
        pElimDays365 = False
    End Select

    Dim i As Int32
    For i = 0 To 1
      ' ui(18) takes the zero-day flag for each case. ui(13) choices 0 to 5 follow the six day
      ' flags in ascending order.
      ui(18).Enabled(i) = pZeroDay
      ui(13).Choices(0).Enabled(i) = pElimDays0
      ui(13).Choices(1).Enabled(i) = pElimDays30
      ui(13).Choices(2).Enabled(i) = pElimDays60
      ui(13).Choices(3).Enabled(i) = pElimDays90
      ui(13).Choices(4).Enabled(i) = pElimDays180
      ui(13).Choices(5).Enabled(i) = pElimDays365
    Next

    ' The panel shows if any of choices 0 to 5 is enabled for either case; otherwise it hides and
    ' its grid button is unchecked. Without zero-day, the waiver grid button is also unchecked,
    ' even while the panel stays.
    Dim visible As Boolean = False
    For i = 0 To 1
      Dim k As Int32
      For k = 0 To 5
        If ui(13).Choices(k).Enabled(i) Then
          visible = True
        End If
      Next
    Next
    If visible Then
      ElimGroupPanel.Visible = True
    Else
      ElimGroupPanel.Visible = False
      ElimGridButton.Checked = False
    End If
    If Not pZeroDay Then
      HhcElimWaiverGridButton.Checked = False
    End If

    ' Example with DPIY of 1, a non-Secure product in Florida, and 0, 30, 60 and 90 passed as
    ' True: 0 is forced off, so the 30 row sits at 25, the 60 row at 42 and the 90 row at 59.
    If pElimDays0 Then
      ElimDays0Label.Top = y
      cElimDays0.Top = y
      sElimDays0.Top = y
      y += rowheight
    End If
    If pElimDays30 Then
      ElimDays30Label.Top = y
      cElimDays30.Top = y
      sElimDays30.Top = y
      y += rowheight
    End If
    If pElimDays60 Then
      ElimDays60Label.Top = y
      cElimDays60.Top = y
      sElimDays60.Top = y
      y += rowheight
    End If
    If pElimDays90 Then
      ElimDays90Label.Top = y
      cElimDays90.Top = y
      sElimDays90.Top = y
      y += rowheight
    End If
    If pElimDays180 Then
      ElimDays180Label.Top = y
      cElimDays180.Top = y
      sElimDays180.Top = y
      y += rowheight
    End If
    If pElimDays365 Then
      ElimDays365Label.Top = y
      cElimDays365.Top = y
      sElimDays365.Top = y
      y += rowheight
    End If

    ElimDays0Label.Visible = pElimDays0
    cElimDays0.Visible = pElimDays0
    sElimDays0.Visible = pElimDays0
    ElimDays30Label.Visible = pElimDays30
    cElimDays30.Visible = pElimDays30
    sElimDays30.Visible = pElimDays30
    ElimDays60Label.Visible = pElimDays60
    cElimDays60.Visible = pElimDays60
    sElimDays60.Visible = pElimDays60
    ElimDays90Label.Visible = pElimDays90
    cElimDays90.Visible = pElimDays90
    sElimDays90.Visible = pElimDays90
    ElimDays180Label.Visible = pElimDays180
    cElimDays180.Visible = pElimDays180
    sElimDays180.Visible = pElimDays180
    ElimDays365Label.Visible = pElimDays365
    cElimDays365.Visible = pElimDays365
    sElimDays365.Visible = pElimDays365

    ' ok for case 0 (c controls) and sok for case 1 (s controls) turn False when a checked day
    ' option sits on a row that is now hidden.
    ok = True
    If ok And cElimDays0.Checked And ElimDays0Label.Visible = False Then
      ok = False
    End If
    If ok And cElimDays30.Checked And ElimDays30Label.Visible = False Then
      ok = False
    End If
    If ok And cElimDays60.Checked And ElimDays60Label.Visible = False Then
      ok = False
    End If
    If ok And cElimDays90.Checked And ElimDays90Label.Visible = False Then
      ok = False
    End If
    If ok And cElimDays180.Checked And ElimDays180Label.Visible = False Then
      ok = False
    End If
    If ok And cElimDays365.Checked And ElimDays365Label.Visible = False Then
      ok = False
    End If

    sok = True
    If sok And sElimDays0.Checked And ElimDays0Label.Visible = False Then
      sok = False
    End If
    If sok And sElimDays30.Checked And ElimDays30Label.Visible = False Then
      sok = False
    End If
    If sok And sElimDays60.Checked And ElimDays60Label.Visible = False Then
      sok = False
    End If
    If sok And sElimDays90.Checked And ElimDays90Label.Visible = False Then
      sok = False
    End If
    If sok And sElimDays180.Checked And ElimDays180Label.Visible = False Then
      sok = False
    End If
    If sok And sElimDays365.Checked And ElimDays365Label.Visible = False Then
      sok = False
    End If

    ' Walks 0, 30, 60, 90, 180 and 365 days and applies the first visible one through setElim. In
    ' Florida the 0 row is hidden, so a hidden selection moves to 30 when that row is shown. init
    ' is raised by 2 only around these calls.
    If ok = False Then
      init += 2
      If ok = False And ElimDays0Label.Visible Then
        setElim(0, Elim.Days0)
        ok = True
      End If
      If ok = False And ElimDays30Label.Visible Then
        setElim(0, Elim.Days30)
        ok = True
      End If
      If ok = False And ElimDays60Label.Visible Then
        setElim(0, Elim.Days60)
        ok = True
      End If
      If ok = False And ElimDays90Label.Visible Then
        setElim(0, Elim.Days90)
        ok = True
      End If
      If ok = False And ElimDays180Label.Visible Then
        setElim(0, Elim.Days180)
        ok = True
      End If
      If ok = False And ElimDays365Label.Visible Then
        setElim(0, Elim.Days365)
        ok = True
      End If
      init -= 2
    End If

    ' Does the same for case 1 through setElim(1, ...). It leaves case 0's result untouched.
    If sok = False Then
      init += 2
      If sok = False And ElimDays0Label.Visible Then
        setElim(1, Elim.Days0)
        sok = True
      End If
      If sok = False And ElimDays30Label.Visible Then
        setElim(1, Elim.Days30)
        sok = True
      End If
      If sok = False And ElimDays60Label.Visible Then
        setElim(1, Elim.Days60)
        sok = True
      End If
      If sok = False And ElimDays90Label.Visible Then
        setElim(1, Elim.Days90)
        sok = True
      End If
      If sok = False And ElimDays180Label.Visible Then
        setElim(1, Elim.Days180)
        sok = True
      End If
      If sok = False And ElimDays365Label.Visible Then
        setElim(1, Elim.Days365)
        sok = True
      End If
      init -= 2
    End If
#End If

    ' The waiver controls follow pZeroDay after the state rule, so in Florida they always hide.
    ' The grid button also needs gridbuttonsenabled.
    HhcElimWaiverGridButton.Visible = pZeroDay And gridbuttonsenabled
    hhcElimWaiverOptionalLabel.Visible = pZeroDay
    hhcElimWaiverLabel.Visible = pZeroDay
    cHhcElimWaiver.Visible = pZeroDay
    sHhcElimWaiver.Visible = pZeroDay

  End Sub
  ''' <summary>
  ''' Disables every choice in the four inflation tables for both cases, then re-enables a set
  ''' chosen by case 0's product. Each case's combo is then refilled from its enabled entries. The
  ''' case's current inflation is reselected if it is still listed, or else the first entry.
  ''' syncInflationTypeTermOption is called once at the end.
  ''' </summary>
  Private Sub setInflationAvailable()

    Dim inflationdefault As Boolean
    Dim choice As Int32 = -1
    Dim item As Int32
    ' Each case's inflation is read once, before any list is rebuilt, so the match later uses the
    ' values held on entry.
    Dim defaults(1) As Inflation
    defaults(0) = q(0).Inflation
    defaults(1) = q(1).Inflation
    Dim type As InflationType
    ' A full reset comes first, so each product only needs to enable its own subset. A product not
    ' matched below leaves every choice disabled.
    For type = InflationType.None To InflationType.NonBuyup
      Dim x As Int32
      For x = 0 To 1
        ui(15).Choices(type).Enabled(x) = False
      Next
    Next
    Dim term As InflationTerm
    For term = InflationTerm.None To InflationTerm.Years10
      Dim x As Int32
      For x = 0 To 1
        ui(16).Choices(term).Enabled(x) = False
      Next
    Next
    Dim iopt As InflationOption
    For iopt = InflationOption.None To InflationOption.Percent500
      Dim x As Int32
      For x = 0 To 1
        ui(uiEnum.InflationOption).Choices(iopt).Enabled(x) = False
      Next
    Next
    Dim inflation As Inflation
    For inflation = Inflation.None To Inflation.N10Percent100
      Dim x As Int32
      For x = 0 To 1
        ui(14).Choices(inflation).Enabled(x) = False
      Next
    Next

    ' Panel choice and captions depend on case 0's product only. Case 1 is shown the same way.
    Select Case q(0).Product
      Case Enums.Product.Universal
        InflationGroupPanel.Text = "Inflation Protection"
        InflationGroupPanel.Visible = False
        InflationCustomPanel.Visible = True
        InflationTypePanel.Visible = True
      Case Enums.Product.Custom
        InflationCustomPanel.Text = "Inflation Term               Inflation Percent"
        InflationCustomPanel.Visible = True
        InflationGroupPanel.Visible = False
        InflationTypePanel.Visible = False
      Case Enums.Product.Custom_WISE
        InflationCustomPanel.Text = "Inflation Term               Inflation Percent"
        InflationCustomPanel.Visible = True
        InflationGroupPanel.Visible = False
        InflationTypePanel.Visible = False
      Case Enums.Product.Secure, Enums.Product.Secure_WISE
        InflationGroupPanel.Text = "Inflation Protection (Compound, No Buy-Up)"
        InflationGroupPanel.Visible = True
        InflationCustomPanel.Visible = False
        InflationTypePanel.Visible = False
    End Select

    ' Universal enables all inflation values, both buy-up types, all terms, and options from
    ' Percent100 up. Custom and Custom_WISE enable None and the buy-up values with the same terms
    ' and options. Secure enables six fixed values (None, lifetime 3, 4 and 5%, 20 years 3 and 5%)
    ' and Secure_WISE two. InflationType.None and InflationOption.None stay disabled for every
    ' product.
    Select Case q(0).Product

      Case Enums.Product.Universal
        Dim infl As Inflation
        For infl = Inflation.None To Inflation.N10Percent100
          Dim x As Int32
          For x = 0 To 1
            ui(14).Choices(infl).Enabled(x) = True
          Next
        Next
        Dim infltype As InflationType
        For infltype = InflationType.Buyup To InflationType.NonBuyup
          Dim x As Int32
          For x = 0 To 1
            ui(15).Choices(infltype).Enabled(x) = True
          Next
        Next
        Dim infllterm As InflationTerm
        For infllterm = InflationTerm.None To InflationTerm.Years10
          Dim x As Int32
          For x = 0 To 1
            ui(16).Choices(infllterm).Enabled(x) = True
          Next
        Next
        Dim inflopt As InflationOption
        For inflopt = InflationOption.Percent100 To InflationOption.Percent500
          Dim x As Int32
          For x = 0 To 1
            ui(uiEnum.InflationOption).Choices(inflopt).Enabled(x) = True
          Next
        Next

      Case Enums.Product.Secure

        Dim x As Int32
        For x = 0 To 1
          ui(14).Choices(Inflation.None).Enabled(x) = True
          ui(14).Choices(Inflation.NLTPercent300).Enabled(x) = True
          ui(14).Choices(Inflation.NLTPercent400).Enabled(x) = True
          ui(14).Choices(Inflation.NLTPercent500).Enabled(x) = True
          ui(14).Choices(Inflation.N20Percent300).Enabled(x) = True
          ui(14).Choices(Inflation.N20Percent500).Enabled(x) = True
        Next

      Case Enums.Product.Custom
        Dim infl As Inflation
        For infl = Inflation.None To Inflation.B10Percent100
          Dim x As Int32
          For x = 0 To 1
            ui(14).Choices(infl).Enabled(x) = True
          Next
        Next
        Dim infllterm As InflationTerm
        For infllterm = InflationTerm.None To InflationTerm.Years10
          Dim x As Int32
          For x = 0 To 1
            ui(16).Choices(infllterm).Enabled(x) = True
          Next
        Next
        Dim inflopt As InflationOption
        For inflopt = InflationOption.Percent100 To InflationOption.Percent500
          Dim x As Int32
          For x = 0 To 1
            ui(uiEnum.InflationOption).Choices(inflopt).Enabled(x) = True
          Next
        Next

      Case Enums.Product.Custom_WISE
        Dim infl As Inflation
        For infl = Inflation.None To Inflation.B10Percent100
          Dim x As Int32
          For x = 0 To 1
            ui(14).Choices(infl).Enabled(x) = True
          Next
        Next
        Dim infllterm As InflationTerm
        For infllterm = InflationTerm.None To InflationTerm.Years10
          Dim x As Int32
          For x = 0 To 1
            ui(16).Choices(infllterm).Enabled(x) = True
          Next
        Next
        Dim inflopt As InflationOption
        For inflopt = InflationOption.Percent100 To InflationOption.Percent500
          Dim x As Int32
          For x = 0 To 1
            ui(uiEnum.InflationOption).Choices(inflopt).Enabled(x) = True
          Next
        Next

      Case Enums.Product.Secure_WISE
        Dim x As Int32
        For x = 0 To 1
          ui(14).Choices(Inflation.NLTPercent300).Enabled(x) = True
          ui(14).Choices(Inflation.N20Percent300).Enabled(x) = True
        Next

    End Select

    ' For each case...

    Dim combo As DevExpress.XtraEditors.ComboBoxEdit
    Dim i As Int32
    ' Index 0 fills cInflation and index 1 fills sInflation, and each reads its own column of
    ' Enabled.
    For i = 0 To 1

      choice = -1

      ' Bind the combobox and clear the items.
      Select Case i
        Case 0
          combo = cInflation
        Case 1
          combo = sInflation
      End Select
      ' Clearing is needed because items are appended and their positions become indexes into
      ' aInflationItems.
      combo.Properties.Items.Clear()

      ' Add the items & index them.
      Dim u As Int32
      ' Walks positions Min to Max through aInflationOrder, so combo order follows that table
      ' rather than enum order. aInflationItems(i, n) holds the Tag of combo item n. choice ends
      ' as the index of the last added item, or -1 if none was added. Universal cases show
      ' Fulltext and others show Text, decided per case by q(i).Product.
      For u = ui(14).Choices.Min To ui(14).Choices.Max
        If ui(14).Choices(aInflationOrder(u)).Enabled(i) Then
          choice += 1
          If q(i).Product = Enums.Product.Universal Then
            combo.Properties.Items.Add(ui(14).Choices(aInflationOrder(u)).Fulltext)
          Else
            combo.Properties.Items.Add(ui(14).Choices(aInflationOrder(u)).Text)
          End If
          aInflationItems(i, choice) = ui(14).Choices(aInflationOrder(u)).Tag
        End If
      Next

      ' Only entries 0 to choice are searched, so stale entries from a longer earlier list are
      ' ignored. Example: on Secure_WISE with the case at Inflation.None, only two entries exist
      ' and neither matches, so entry 0 is applied.
      inflationdefault = False
      For item = 0 To choice
        If defaults(i) = aInflationItems(i, item) Then
          inflationdefault = True
        End If
      Next
      ' init is raised by 1 only for the setInflation call.
      init += 1
      If inflationdefault Then
        setInflation(i, defaults(i))
      Else
        setInflation(i, aInflationItems(i, 0))
      End If
      init -= 1

    Next
    ' Runs once, after both combos are refilled and both selections are set.
    syncInflationTypeTermOption()

  End Sub
#End Region

#Region "HELPER FUNCTIONS"
  ''' <summary>
  ''' Looks up the skin for this control's LookAndFeel on each call and returns the border color of
  ''' its text border element, so the result follows the skin in use at that time.
  ''' </summary>
  Private Function getTextBorderColor() As System.Drawing.Color
    Dim skin As DevExpress.Skins.Skin = DevExpress.Skins.CommonSkins.GetSkin(Me.LookAndFeel)
    Dim borderColor As System.Drawing.Color = skin(DevExpress.Skins.CommonSkins.SkinTextBorder).Border.All
    Return borderColor
  End Function
#End Region

#End Region


End Class
