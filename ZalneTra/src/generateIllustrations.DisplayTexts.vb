Imports PrivoVex

Partial Module generateIllustrations

#Region "GetDisplay Texts for Report"


    ''' <summary>
    ''' The option picks the rate text, and the term is added on the same line after a space. Buy-up
    ''' and GPO notes are each added on a new line. For example, Percent300 with Years20 gives "3%
    ''' Compound 20 Years". The inflation value decides the buy-up note and the final None override,
    ''' so it must agree with the option and term passed alongside it.
    ''' </summary>
    Public Function getinflationprotection(ByVal infoption As PrivoVex.Enums.InflationOption, ByVal term As PrivoVex.Enums.InflationTerm, ByVal type As PrivoVex.Enums.InflationType, product As PrivoVex.Enums.Product, inf As PrivoVex.Enums.Inflation) As String
        'This function concatenates option and term selected
        Dim txt As String = ""
        Select Case infoption
            Case Enums.InflationOption.Percent100
                txt = "1% Compound"
            Case Enums.InflationOption.Percent125
                txt = "1.25% Compound"
            Case Enums.InflationOption.Percent150
                txt = "1.5% Compound"
            Case Enums.InflationOption.Percent175
                txt = "1.75% Compound"
            Case Enums.InflationOption.Percent200
                txt = "2% Compound"
            Case Enums.InflationOption.Percent225
                txt = "2.25% Compound"
            Case Enums.InflationOption.Percent250
                txt = "2.5% Compound"
            Case Enums.InflationOption.Percent275
                txt = "2.75% Compound"
            Case Enums.InflationOption.Percent300
                txt = "3% Compound"
            Case Enums.InflationOption.Percent325
                txt = "3.25% Compound"
            Case Enums.InflationOption.Percent350
                txt = "3.5% Compound"
            Case Enums.InflationOption.Percent375
                txt = "3.75% Compound"
            Case Enums.InflationOption.Percent400
                txt = "4% Compound"
            Case Enums.InflationOption.Percent425
                txt = "4.25% Compound"
            Case Enums.InflationOption.Percent450
                txt = "4.5% Compound"
            Case Enums.InflationOption.Percent475
                txt = "4.75% Compound"
            Case Enums.InflationOption.Percent500
                txt = "5% Compound"
        End Select
        ' An unmatched term adds nothing, and an unmatched option leaves the rate text empty, so a
        ' term alone can appear, such as " Lifetime".
        Select Case term
            Case Enums.InflationTerm.Lifetime
                txt &= " Lifetime"
            Case Enums.InflationTerm.Years10
                txt &= " 10 Years"
            Case Enums.InflationTerm.Years15
                txt &= " 15 Years"
            Case Enums.InflationTerm.Years20
                txt &= " 20 Years"
        End Select
        ' The test reads the enum member's name, not its value, so renaming an Inflation member
        ' changes whether the buy-up line shows. And evaluates both sides; it does not
        ' short-circuit.
        If Left(inf.ToString, 1) = "B" And Right(inf.ToString, 3) <> "500" Then
            txt &= vbLf & " with Buy Up Option"
        End If

        If product = Enums.Product.Custom_WISE Or product = Enums.Product.Secure_WISE Then
            txt &= vbLf & " +GPO"
        End If
        ' This check comes last, so None replaces everything built above, including the GPO line.
        If inf = Enums.Inflation.None Then
            txt = "No Inflation Protection"
        End If

        Return txt
    End Function


    ''' <summary>
    ''' Builds the same facts as getinflationprotection from the single Inflation value by parsing
    ''' its member name. The last three characters are the rate in hundredths of a percent, and
    ''' characters two and three are the term code. The ByRef parameters are only read here, never
    ''' assigned.
    ''' </summary>
    Public Function getinflationprotectionAbb(ByRef infoption As PrivoVex.Enums.Inflation,
                                              ByRef product As PrivoVex.Enums.Product) _
        As String
        'This function concatenates option and term selected using abbreviated method
        Dim txt As String = ""
        Dim amt As Double
        If infoption <> Enums.Inflation.None Then

            ' A name ending in "225" becomes 225 / 100 = 2.25, shown as "2.25% Compound". These
            ' three characters must be digits, or CDbl throws. Double.ToString uses the current
            ' culture, so the decimal separator can differ between machines.
            txt = Right(infoption.ToString, 3)
            amt = CDbl(txt) / 100
            txt = amt.ToString
            txt &= "% Compound"
            Dim term As String = ""
            ' Mid is 1-based, so this takes the second and third characters. The codes must match
            ' those read by getinflationmethodIP, so both must change together.
            term = Mid(infoption.ToString, 2, 2)
            Select Case term
                Case "LT"
                    txt &= vbLf & " Lifetime"
                Case "10"
                    txt &= vbLf & " 10 Years"
                Case "15"
                    txt &= vbLf & " 15 Years"
                Case "20"
                    txt &= vbLf & " 20 Years"
            End Select
            If Left(infoption.ToString, 1) = "B" And Right(infoption.ToString, 3) <> "500" Then
                txt &= vbLf & " with Buy Up"
            End If
            ' Unlike the long form, the GPO line here has no leading space.
            If product = Enums.Product.Custom_WISE Or product = Enums.Product.Secure_WISE Then
                txt &= vbLf + "+GPO"
            End If
        Else
            txt = "No Inflation- Not Partnership" + vbLf + "Qualified for ages under 76"
        End If
        Return txt
    End Function


    ''' <summary>
    ''' Turns a benefit period into a count of months and multiplies it by the monthly benefit. For
    ''' example, Years3 with mmb 4,500 gives 36 × 4,500 = 162,000. A fractional product rounds away
    ''' from zero, so 1,000.02 × 24 = 24,000.48 gives 24,000. UseMLB returns mlb unchanged.
    ''' </summary>
    Public Function getmaximumlifetime(ByVal mmb As Decimal, ByVal benefit As Enums.BenefitPeriod, ByVal mlb As Decimal) _
        As Decimal
        'This function gets maximum lifetime benefit
        Dim factor As Integer
        ' Any period not listed leaves factor at its default of 0, so it also returns mlb, as
        ' UseMLB does.
        Select Case benefit
            Case Enums.BenefitPeriod.Years2
                factor = 24
            Case Enums.BenefitPeriod.Years3
                factor = 36
            Case Enums.BenefitPeriod.Years4
                factor = 48
            Case Enums.BenefitPeriod.Years5
                factor = 60
            Case Enums.BenefitPeriod.Years6
                factor = 72
            Case Enums.BenefitPeriod.UseMLB
                factor = 0
        End Select
        Select Case factor
            Case -1
                Return -1
            Case 0
                Return mlb
            Case Else
                Return CDec(Math.Round(factor*mmb, 0, MidpointRounding.AwayFromZero))
        End Select
    End Function

    ''' <summary>
    ''' Must keep the same month table as getmaximumlifetime so the printed text and the computed
    ''' amount agree. Years5 with mmb 3,000 gives "$180,000". Periods not listed also fall through
    ''' to the formatted mlb.
    ''' </summary>
    Public Function getmaxlifetimetext(ByVal mmb As Decimal, ByVal benefit As Enums.BenefitPeriod, ByVal mlb As Decimal) _
        As String

        'This function concatenates method used for calculating maximum lifetime benefit
        Dim factor As Integer
        Select Case benefit
            Case Enums.BenefitPeriod.Years2
                factor = 24
            Case Enums.BenefitPeriod.Years3
                factor = 36
            Case Enums.BenefitPeriod.Years4
                factor = 48
            Case Enums.BenefitPeriod.Years5
                factor = 60
            Case Enums.BenefitPeriod.Years6
                factor = 72
            Case Enums.BenefitPeriod.UseMLB
                factor = 0
        End Select
        Dim maxdays As Integer = factor
        Select Case maxdays
            Case 999
                Return "Lifetime"
            Case 0
                Return "$" & Format(mlb, "#,##0")
            Case Else
                Return "$" & Format(CDec(Math.Round(factor*mmb, 0, MidpointRounding.AwayFromZero)), "#,##0")
        End Select
    End Function

    ''' <summary>
    ''' Applies the assisted-living percentage to the monthly benefit and rounds half up by adding
    ''' 0.5 before Math.Floor. For example, mmb 4,150 at 75% gives 3,112.5, which becomes 3,113 and
    ''' prints as "Up to $3,113 per month". Condensed returns only the dollar amount for narrow
    ''' table cells.
    ''' </summary>
    Public Function getassistedliving(input As PrivoVex.Inputs, condensed As Boolean) As String
        'This function concatenates text with alf percent time decimal to display "up to" amount
        Dim alffactor = getalffactor(input.AlfOption)
        If condensed = True Then
            Return "$" & Format(Math.Floor(Convert.ToDouble(input.Mmb*alffactor) + 0.5), "##,##0").ToString
        End If
        Return _
            "Up to $" & Format(Math.Floor(Convert.ToDouble(input.Mmb*alffactor) + 0.5), "##,##0").ToString & " per month"
    End Function

    ''' <summary>
    ''' Shows the whole monthly benefit, rounded half up the same way as assisted living, so 4,150.5
    ''' prints as "$4,151".
    ''' </summary>
    Public Function getnursinghome(ByVal mmb As Decimal, condensed As Boolean) As String
        'This function concatenates text with section 5 factor time mmb to display "up to" amount
        If condensed = True Then
            Return "$" & Format(Math.Floor(Convert.ToDouble(mmb) + 0.5), "##,##0").ToString
        End If
        Return "Up to $" & Format(Math.Floor(Convert.ToDouble(mmb) + 0.5), "##,##0").ToString & " per month"
    End Function

    ''' <summary>
    ''' Maps the assisted-living option to a multiplier. Any option not listed falls to 1, the full
    ''' monthly benefit.
    ''' </summary>
    Public Function getalffactor(ByVal alf As Enums.AlfOption) As Decimal
        Select Case alf
            Case Enums.AlfOption.Percent50
                Return 0.5
            Case Enums.AlfOption.Percent60
                Return 0.6
            Case Enums.AlfOption.Percent70
                Return 0.7
            Case Enums.AlfOption.Percent75
                Return 0.75
            Case Enums.AlfOption.Percent80
                Return 0.8
            Case Enums.AlfOption.Percent100
                Return 1.0
        End Select
        Return 1
    End Function

    ''' <summary>
    ''' Maps the home-care option to a multiplier, and options not listed also default to 1.
    ''' getcashbenefitdecimal and the percent-value text use this factor too.
    ''' </summary>
    Public Function gethhcfactor(ByVal hhc As Enums.HhcOption) As Decimal
        Select Case hhc
            Case Enums.HhcOption.Percent100
                Return 1.0
            Case Enums.HhcOption.Percent75
                Return 0.75
            Case Enums.HhcOption.Percent50
                Return 0.5
        End Select
        Return 1
    End Function

    ''' <summary>
    ''' Takes the home-care percentage of the monthly benefit and doubles it when professional
    ''' services are chosen. For example, mmb 3,000 at 75% with Professional gives 2,250 × 2 =
    ''' 4,500, printed as "Up to $4,500 per month". An HhcOption not listed leaves amt at 0, and the
    ''' doubling still keeps it 0.
    ''' </summary>
    Public Function getprofessionalservices(input As PrivoVex.Inputs, condensed As Boolean) _
        As String
        'This function concatenates text with hhc percent time mmb to display "up to" amount
        ' modified to account for professional services 8/20/12
        Dim amt As Decimal
        Select Case input.HhcOption
            Case Enums.HhcOption.Percent50
                amt = input.Mmb*0.5
            Case Enums.HhcOption.Percent75
                amt = input.Mmb*0.75
            Case Enums.HhcOption.Percent100
                amt = input.Mmb*1.0
        End Select
        If input.Hhc = Enums.Hhc.Professional Then amt *= 2
        ' No rounding step is applied first. Format with "##,##0" rounds to whole dollars as it
        ' formats.
        If condensed = False Then
            Return "Up to $" & Format(amt, "##,##0").ToString & " per month"
        Else
            Return "$" & Format(amt, "##,##0").ToString
        End If

    End Function

    ''' <summary>
    ''' Works like getprofessionalservices but never doubles, so it gives the basic home-care amount
    ''' for the same percentage.
    ''' </summary>
    Public Function getbasicservices(ByVal mmb As Decimal, ByVal hhcpercent As Enums.HhcOption, condensed As Boolean) _
        As String
        'This function concatenates text with hhc percent time mmb to display "up to" amount
        ' modified to account for professional services 8/20/12
        Dim amt As Decimal

        Select Case hhcpercent
            Case Enums.HhcOption.Percent50
                amt = mmb*0.5
            Case Enums.HhcOption.Percent75
                amt = mmb*0.75
            Case Enums.HhcOption.Percent100
                amt = mmb*1.0
        End Select

        If condensed = False Then
            Return "Up to $" & Format(amt, "##,##0") & " per month"
        Else
            Return "$" & Format(amt, "##,##0")
        End If
    End Function

    ''' <summary>
    ''' Builds a two-line table cell: the percentage, padded to four characters so the column lines
    ''' up, then the dollar amount. For example, mmb 5,000 at 50% gives " 50%", a line feed, then
    ''' "$2,500". An option not listed returns an empty string.
    ''' </summary>
    Public Function gethhcpercentvaluetext(ByVal hhc As Enums.HhcOption, mmb As Decimal) As String
        'This function concatenates table text to display hhc percent and time mmb factor to display home health care amount
        ' modified for professional service 8/20/12
        Select Case hhc
            Case Enums.HhcOption.Percent50
                Return " 50%" & vbLf & "$" & Format(mmb*gethhcfactor(hhc), "##,##0")
            Case Enums.HhcOption.Percent75
                Return " 75%" & vbLf & "$" & Format(mmb*gethhcfactor(hhc), "##,##0")
            Case Enums.HhcOption.Percent100
                Return "100%" & vbLf & "$" & Format(mmb*gethhcfactor(hhc), "##,##0")
        End Select
        Return ""
    End Function


    ''' <summary>
    ''' California gets its own label wording. Every other state shares the default.
    ''' </summary>
    Public Function gethhctext(ByVal state As Enums.State) As String
        'This function returns site specific text
        If state = Enums.State.California Then
            Return "Home Care"
        Else
            Return "Home Health Care"
        End If
    End Function


    Public Function gethhcabbtext(ByVal state As Enums.State) As String
        'This function returns site specific text
        If state = Enums.State.California Then
            Return "HC"
        Else
            Return "HHC"
        End If
    End Function

    Public Function getalftext(ByVal state As Enums.State) As String

        'This function returns site specific text
        If state = Enums.State.California Then
            Return "Residential Care Facility"
        Else
            Return "Assisted Living"
        End If
    End Function

    ''' <summary>
    ''' Assisted-living counterpart of gethhcpercentvaluetext. It uses the same padding and the
    ''' factor from getalffactor, so 80% of 4,000 gives " 80%", a line feed, then "$3,200". An
    ''' option not listed gives an empty string.
    ''' </summary>
    Public Function getalfpercentvaluetext(ByVal alf As Enums.AlfOption, mmb As Decimal) As String
        'This function concatenates table text to display assisted living percent and time mmb factor to display assisted living amount
        Select Case alf
            Case Enums.AlfOption.Percent50
                Return " 50%" & vbLf & "$" & Format(mmb*getalffactor(alf), "##,##0")
            Case Enums.AlfOption.Percent60
                Return " 60%" & vbLf & "$" & Format(mmb*getalffactor(alf), "##,##0")
            Case Enums.AlfOption.Percent70
                Return " 70%" & vbLf & "$" & Format(mmb*getalffactor(alf), "##,##0")
            Case Enums.AlfOption.Percent75
                Return " 75%" & vbLf & "$" & Format(mmb*getalffactor(alf), "##,##0")
            Case Enums.AlfOption.Percent80
                Return " 80%" & vbLf & "$" & Format(mmb*getalffactor(alf), "##,##0")
            Case Enums.AlfOption.Percent100
                Return "100%" & vbLf & "$" & Format(mmb*getalffactor(alf), "##,##0")
        End Select
        Return ""
    End Function

    Public Function getwaiverofelimination(ByVal zeroday As Enums.HhcElimWaiver) As String
        'This function returns yes or no for home health care elimination days
        If zeroday = Enums.HhcElimWaiver.Yes Then
            Return "Yes"
        End If
        Return NOTELECTED
    End Function

    Public Function getspouseshared(ByVal spouseshared As Enums.SharedCare) As String
        'This function returns yes or no for spouse shared care
        If spouseshared = Enums.SharedCare.Yes Then
            Return "Yes"
        End If
        Return NOTELECTED
    End Function

    Public Function getspousesecurity(ByVal security As Enums.Security) As String
        'This function returns yes or no for spouse security
        If security = Enums.Security.Yes Then
            Return "Yes"
        End If
        Return NOTELECTED
    End Function

    ''' <summary>
    ''' Days3600 shows a plain "Yes", while the shorter periods show their length in years. Any
    ''' other value, including no survivorship, reports NOTELECTED.
    ''' </summary>
    Public Function getspousesurvivorship(ByVal survive As Enums.Survivorship) As String
        'This function returns survivorship period for spouse
        Select Case survive
            Case Enums.Survivorship.Days3600
                Return "Yes"
            Case Enums.Survivorship.Days2520
                Return "Yes - 7 years"
            Case Enums.Survivorship.Days2880
                Return "Yes - 8 years"
            Case Else
                Return NOTELECTED
        End Select
    End Function

    Public Function getspousewaiver(ByVal waiver As Enums.JointWop) As String
        'This function returns yes or no for spouse waiver of premium
        Select Case waiver
            Case Enums.JointWop.Yes
                Return "Yes"
            Case Else
                Return NOTELECTED
        End Select
    End Function

    Public Function getrestoration(ByRef input As Inputs) As String
        'This function returns "Yes" if restoration measure chosen 
        Return NOTELECTED
    End Function

    ''' <summary>
    ''' Returns the percentage as bare digits with no "%" sign. A Cash value not listed returns an
    ''' empty string rather than "0".
    ''' </summary>
    Public Function getcashpercentage(ByRef input As Inputs) As String
        'This function returns negotiated percentage of cash benefit
        Dim percent As String = ""
        Select Case input.Cash
            Case Enums.Cash.Percent30
                percent = "30"
            Case Enums.Cash.Percent40
                percent = "40"
            Case Enums.Cash.None
                percent = "0"
        End Select
        Return percent
    End Function

    ''' <summary>
    ''' The caller passes the option chosen and the option a report row stands for, so only the
    ''' matching row shows "Yes".
    ''' </summary>
    Public Function getreturnofpremium(ByVal roppicked As Enums.Rop, ByVal ropchecking As Enums.Rop) As String
        'This function compares return of premium setting to option type to determine what should be reported
        If roppicked = ropchecking Then
            Return "Yes"
        End If
        Return NOTELECTED
    End Function

    Public Function getnonforfeiture(ByVal sbp As Enums.Nfo) As String
        'This function returns text "yes" if selected
        If sbp = Enums.Nfo.Yes Then
            Return "Yes"
        End If
        Return NOTELECTED
    End Function

    ''' <summary>
    ''' Gets the amount from getcashbenefitdecimal, so the printed cash benefit carries the same
    ''' rounding and cap as the calculated one.
    ''' </summary>
    Public Function getcashbenefittext(ByVal mmb As Decimal, ByVal cash As Enums.Cash, hhc As Enums.HhcOption,
                                       condensed As Boolean) As String
        'This function returns formatted text for cash benefit
        Dim amt As Decimal = getcashbenefitdecimal(mmb, cash, hhc)
        If condensed = False Then
            Return "$" & Format(amt, "##,##0") & " per month"
        Else
            Return "$" & Format(amt, "##,##0")
        End If
    End Function

    ''' <summary>
    ''' Any cash option other than None reports "0 Days". This is fixed text, not read from the
    ''' inputs.
    ''' </summary>
    Public Function getcasheliminationtext(ByRef input As Inputs) As String
        'This function returns elimination days for cash option
        Dim elim As String = "0 Days"
        If (input.Cash = Enums.Cash.None) Then
            elim = "N/A"
        End If

        Return elim
    End Function

    ''' <summary>
    ''' Options not listed give 0. getcashbenefitdecimal repeats the 0.3 and 0.4 rates instead of
    ''' calling this function, so a rate change must be made in both places.
    ''' </summary>
    Public Function getcashbenefitfactor(ByVal cashoption As Enums.Cash) As Decimal
        'This function returns percentage factor related to cash benefit selected
        Select Case cashoption
            Case Enums.Cash.Percent30
                Return 0.3
            Case Enums.Cash.Percent40
                Return 0.4
            Case Enums.Cash.None
                Return 0
        End Select
        Return 0
    End Function

    ''' <summary>
    ''' The cash benefit is the monthly benefit times the cash rate times the home-care factor,
    ''' rounded half up, then capped. For example, mmb 4,125 at 30% with 75% home care gives
    ''' 928.125, which becomes 928. mmb 9,000 at 40% with 75% gives 2,700, which the cap brings down
    ''' to 2,400.
    ''' </summary>
    Public Function getcashbenefitdecimal(ByVal mmb As Decimal, ByVal cashoption As Enums.Cash,
                                          hhcoption As Enums.HhcOption) As Decimal
        'This function returns mmb time percentage related to cash benefit selected
        Dim hhcpercent As Decimal = gethhcfactor(hhcoption)
        Dim amt As Decimal
        Select Case cashoption
            Case Enums.Cash.Percent30
                amt = CDec(Math.Floor(CDbl(mmb*0.3*hhcpercent) + 0.5))
            Case Enums.Cash.Percent40
                amt = CDec(Math.Floor(CDbl(mmb*0.4*hhcpercent) + 0.5))
            Case Enums.Cash.None
                amt = 0
        End Select
        ' The cap is applied after rounding, so 2,400 is the largest value this can return.
        If amt > 2400 Then
            amt = 2400
        End If
        Return amt
    End Function

    Public Function getprofessionalincrease(ByVal input As PrivoVex.Inputs) _
        As String
        'This function returns yes if professional home health care is selected
        If input.Hhc = Enums.Hhc.Professional Then

            Return "Yes"
        Else
            Return NOTELECTED
        End If

    End Function


    Public Function getpartnership(ByVal partnership As Enums.Partnership) As String
        'This function returns partnership and appropriate footnote based on type of partnership
        If partnership = Enums.Partnership.None Then
            Return NOTELECTED
        Else
            Return "Yes**"
        End If

    End Function

    ''' <summary>
    ''' Single pay is named as a premium period here, while getmode separately renames the payment
    ''' mode for it. A value not listed gives an empty string.
    ''' </summary>
    Public Function getpremiumpaymentperiod(ByVal ppp As Enums.Lpo) As String
        'This function returns text for premium payment period
        Select Case ppp
            Case Enums.Lpo.Lifetime
                Return "Lifetime"
            Case Enums.Lpo.Pay10
                Return "10 Year Pay"
            Case Enums.Lpo.Pay20
                Return "20 Year Pay"
            Case Enums.Lpo.SinglePay
                Return "Single Premium"
        End Select
        Return ""
    End Function

    ''' <summary>
    ''' Inflates a value year by year and rounds to whole units after every year, so rounding builds
    ''' up along the way. Compound at 0.03 from 1,000 over three years gives 1,030, 1,061, 1,093.
    ''' Simple adds the same begvalue × percent each year, giving 1,030, 1,060, 1,090. Percent is a
    ''' fraction such as 0.03, as getinflationpercent returns.
    ''' </summary>
    Public Function getfuturevalue(ByVal begvalue As Decimal, ByVal percent As Decimal, ByVal yeardesired As Integer,
                                   Optional ByVal method As String = "Compound") As Decimal
        'This function calculates compound, compound ten, compound fifteen, and compound twenty inflation
        ' It can be used for either simple or compound inflation.  Method may be "None", "Compound20", "Compound15", 
        '"Compound10", "Simple" or "Compound" variable.  There is an option to not pass a method, in which case the
        ' function will default to "Compound" which is the standard method referred to as compound inflation.
        '
        '  begvalue is the beginning value

        'percent is the present multiplier that is to be utilized each year to calculate inflation
        'yeardesired is the year that you desire to return the value that has been inflated to that year
        'method should be a string variable with either "None", "Simple", "Compound20", "Compound15" or "Compound10"
        '  five different values that have this meaning: 
        '  With a value of "None", no inflation will be calculated and begvalue will be returned to the calling module
        '  With a value of "Compound10", the inflation compounded at percent over a maximum of 10 years will be calculated
        '            and value returned to calling module
        '  With a value of "Compound15", the inflation compounded at percent over a maximum of 15 years will be calculated
        '            and value returned to calling module
        '  With a value of "Compound20", the inflation compounded at percent over a maximum of 20 years will be calculated
        '            and value returned to calling module
        '  With a value of "Simple", the inflation compounded at percent for an unlimited amount of years will be calculated
        '            and value returned to calling module
        '  With a value of "Compound", the inflation compounded at percent for an unlimited amount of years will be calculated
        '            and value returned to calling module
        '  Note:  All values returned to the calling module are rounded to the unit
        '   
        Dim numberyears As Integer
        ' The function name serves as the running total, so it starts at the unrounded beginning
        ' value.
        getfuturevalue = begvalue
        ' Early exits return begvalue without rounding. A negative year count also skips the loops
        ' below, so it too comes back unrounded.
        If yeardesired = 0 Or method = "None" Or percent = 0 Then
            Return begvalue
        End If
        ' The Compound10, 15 and 20 methods cap the number of years, so Compound10 asked for year
        ' 25 grows for only 10 years and then stays flat. Any method string not recognised falls
        ' to the uncapped compound loop.
        If method = "Compound20" And yeardesired > 20 Then
            yeardesired = 20
        End If
        If method = "Compound15" And yeardesired > 15 Then
            yeardesired = 15
        End If
        If method = "Compound10" And yeardesired > 10 Then
            yeardesired = 10
        End If
        If method = "Simple" Then
            For numberyears = 1 To yeardesired
                getfuturevalue = CDec(Math.Floor(CDbl(getfuturevalue + (begvalue*percent)) + 0.5))
            Next
        Else
            For numberyears = 1 To yeardesired
                getfuturevalue = CDec(Math.Floor(CDbl(getfuturevalue*(1 + percent)) + 0.5))
            Next
        End If
        Return getfuturevalue
    End Function

    ''' <summary>
    ''' Reads the last three characters of the enum name as hundredths of a percent and divides by
    ''' 10,000 to get a fraction, so "300" becomes 0.03. This matches the display parsing in
    ''' getinflationprotectionAbb, which divides by 100 instead. A zero value there returns 0.
    ''' </summary>
    Public Function getinflationpercent(ByVal inf As Enums.Inflation) As Decimal
        'This function gets inflation percent
        If inf = Enums.Inflation.None Then Return 0D
        If (CDec(Right(inf.ToString, 3))) > 0 Then
            Return CDec(Right(inf.ToString, 3))/10000
        End If
        Return 0D
    End Function

    ''' <summary>
    ''' Produces the method string that getfuturevalue expects. Lifetime and any term not listed
    ''' fall to the default "Compound", which has no year cap.
    ''' </summary>
    Public Function getinflationmethod(ByVal term As Enums.InflationTerm) As String
        'This function returns and appropriate inflation method from GetFutureValue function following this one
        Select Case term
            Case Enums.InflationTerm.None
                Return "None"
            Case Enums.InflationTerm.Years10
                Return "Compound10"
            Case Enums.InflationTerm.Years15
                Return "Compound15"
            Case Enums.InflationTerm.Years20
                Return "Compound20"
        End Select
        Return "Compound"
    End Function

    ''' <summary>
    ''' Gets the same method from the Inflation member name (characters two and three) instead of an
    ''' InflationTerm. Here an unrecognised code gives "None", meaning no growth, whereas
    ''' getinflationmethod defaults to uncapped compound.
    ''' </summary>
    Public Function getinflationmethodIP(ByVal inf As Enums.Inflation) As String

        '8/5/10 for idaho need to do SBP by inf selection
        Dim term As String = Mid(inf.ToString, 2, 2)
        Select Case term
            Case "10"
                Return "Compound10"
            Case "15"
                Return "Compound15"
            Case "20"
                Return "Compound20"
            Case "LT"
                Return "Compound"
            Case Else
                Return "None"
        End Select
    End Function

    ''' <summary>
    ''' An unknown Partners value gives an empty string, so the heading below ends up with just "
    ''' Savings".
    ''' </summary>
    Public Function getmarriagestatus(ByVal mh As Enums.Partners, ByVal state As Enums.State) As String
        'This function returns text displaying marriage status based on constants held in allCareRateEngine
        Select Case mh
            Case Enums.Partners.OneInsured
                Return "Partner - One Insured"
            Case Enums.Partners.BothInsured
                Return "Partner - Both Insured"
            Case Enums.Partners.None
                Return "Single"
            Case Else
                Return ""
        End Select
    End Function

    ''' <summary>
    ''' Puts the discount percentage in front of the status text. For example, BothInsured in New
    ''' York gives "25% Partner - Both Insured Savings", and a single applicant gives "Single
    ''' Savings" with no percentage.
    ''' </summary>
    Public Function getmarriagehouseholdheader(ByVal qt As quoteToPrint) As String
        'This function returns text displaying marriage discount savings and status based on constants held in allCareRateEngine
        Dim heading As String = ""
        Select Case qt.c1_input.Partners
            Case Enums.Partners.OneInsured
                heading = "15% "
            Case Enums.Partners.BothInsured
                If qt.c1_input.State = Enums.State.New_York Then
                    'make NY exception
                    heading = "25% "
                Else
                    heading = "30% "
                End If
            Case Else
                heading = ""
        End Select
        heading &= getmarriagestatus(qt.c1_input.Partners, qt.c1_input.State) & " Savings"
        Return heading
    End Function


    ''' <summary>
    ''' Single pay overrides the chosen mode, so its text never depends on the mode.
    ''' </summary>
    Public Function getmode(ByVal mode As Enums.Mode, payperiod As Enums.Lpo) As String
        'This function returns mode of payment, matches payment type to the mode of payment
        Dim modetext As String = ""
        Select Case mode
            Case Enums.Mode.Annual
                modetext = "Annual"
            Case Enums.Mode.SemiAnnual
                modetext = "Semi-Annual"
            Case Enums.Mode.Quarterly
                modetext = "Quarterly"
            Case Enums.Mode.Monthly
                modetext = "Monthly"
            Case Else
                modetext = ""
        End Select
        ' This check runs after the mode lookup, so it wins even when mode is not listed.
        If payperiod = Enums.Lpo.SinglePay Then
            modetext = "Single Payment"
        End If
        Return modetext
    End Function

    ''' <summary>
    ''' Returns how many payments are made per year, for example 12 for Monthly. The string is
    ''' converted to Decimal on return, and modes not listed count as one payment a year.
    ''' </summary>
    Public Function getannualizedpremiumfactor(ByVal mode As Enums.Mode) As Decimal
        'This is associated with Enums.MODE, if you change that enum you must re-order these factors in the same manner
        Dim factor As String = ""
        Select Case mode
            Case Enums.Mode.Annual
                factor = "1"
            Case Enums.Mode.SemiAnnual
                factor = "2"
            Case Enums.Mode.Quarterly
                factor = "4"
            Case Enums.Mode.Monthly
                factor = "12"
            Case Else
                factor = "1"
        End Select
        Return factor
    End Function

    ''' <summary>
    ''' Always yields the monthly modal premium. If the policy is already monthly, the computed
    ''' value is used directly. Otherwise the premium is recalculated for monthly mode through
    ''' getOtherModePremium. No mode factor is applied to the result.
    ''' </summary>
    Public Function getamounttocollect(ByVal input As Inputs, output As PrivoVex.Outputs) _
        As Decimal
        'This function needs to recalculate the rate for the mode as returned (By Design)
        'then amound to collect is the calculated modal * mode factor

        Dim holdamt As Decimal
        If input.Mode = Enums.Mode.Monthly Then
            holdamt = output.Total.Modal
        Else
            holdamt = getOtherModePremium(input, output, Enums.Mode.Monthly)
        End If

        Return holdamt

    End Function

    ''' <summary>
    ''' Reprices the same inputs under another payment mode and returns that total modal premium. It
    ''' snapshots the inputs and outputs, changes the mode on the caller's Inputs object,
    ''' recalculates, and then copies the snapshot back.
    ''' </summary>
    Public Function getOtherModePremium(ByVal input As Inputs, output As PrivoVex.Outputs,
                                        ByVal mode As Enums.Mode) _
        As Decimal

        Dim hold_output As New Outputs

        hold_output.Copy(output)

        ' The snapshot must be taken before the mode is changed below, because that change is made
        ' on the caller's own object.
        Dim hold_input As New Inputs

        hold_input.Copy(input)

        ' If Calculate throws, the restore steps below never run, so the caller's input keeps this
        ' new mode.
        input.Mode = mode

        ' After this assignment, output refers to whatever Calculate returned, not to the object
        ' the caller passed in.
        output = re.Calculate(input, False)
        ' The amount is read before any restore step, because the copy on the following lines
        ' overwrites the recalculated totals.
        Dim holdamt As Decimal = output.Total.Modal

        input.Copy(hold_input)
        ' Copies the saved values into the object that output now refers to, which is the one
        ' Calculate returned.
        output.Copy(hold_output)
        hold_output = Nothing
        hold_input = Nothing
        Return holdamt

    End Function
#End Region
End Module
