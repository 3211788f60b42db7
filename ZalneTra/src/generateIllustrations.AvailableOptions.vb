Imports MoneyObjectsMLB
Imports System.Data.SqlClient
Imports ZalneTra.MCSPartners
Imports ZalneTra.Utils_and_Numbers


Partial Module generateIllustrations


#Region "get available lists of items"

    ''' <summary>
    ''' Lists the benefit periods for a quote in ascending order. Years2 is left out only for
    ''' Arizona with a shared-care option other than None; every other case, including Arizona with
    ''' SharedCare.None, gets 2 through 5 years.
    ''' </summary>
    Public Function getAvailableDurationsInYears(ByVal input As MoORateEngine.Inputs) As Collection
        Dim availableHHCs As New Collection
        If Not input.State = MoORateEngine.Enums.State.Arizona Or (input.State = MoORateEngine.Enums.State.Arizona And input.SharedCare = MoORateEngine.Enums.SharedCare.None) Then
            availableHHCs.Add(MoORateEngine.Enums.BenefitPeriod.Years2)
        End If
        availableHHCs.Add(MoORateEngine.Enums.BenefitPeriod.Years3)
        availableHHCs.Add(MoORateEngine.Enums.BenefitPeriod.Years4)
        availableHHCs.Add(MoORateEngine.Enums.BenefitPeriod.Years5)
        Return availableHHCs
    End Function
    ''' <summary>
    ''' Builds six monthly-benefit choices 500 apart, placed near input.Mmb and never ending above
    ''' the maximum. Here start holds the maximum and finish holds the minimum. Example: Mmb 3000 in
    ''' a state with a 1500 minimum gives balance 0 and a first point of max(2000, 1500) = 2000, so
    ''' the list runs from 2000 to 4500.
    ''' </summary>
    Public Function getavailableMMBsforYRS(ByVal input As MoORateEngine.Inputs) As Collection
        Dim mybuffer As Integer
        Dim availuops As Collection = New Collection
        Dim start As Decimal = 0.0
        Dim finish As Decimal = 0.0
        Dim increment As Decimal = 0.0
        Dim counter As Integer = 0

        start = getmaximumMMB(input)
        increment = 500
        counter = 6
        finish = getminimumMMB(input)
        mybuffer = 0

        Dim balance As Long

        ' balance is Mmb's remainder modulo 500, and it is added to the minimum in the next line,
        ' e.g. Mmb 3250 adds 250.
        Math.DivRem(CLng(input.Mmb), CLng(increment), balance)
        ' The list starts two steps below the input, but never below the minimum plus that
        ' remainder.
        Dim currentpoint As Decimal = Math.Max(input.Mmb - increment * 2, finish + balance)
        ' Slides down until six points from here end at or below the maximum. With a 10000 maximum
        ' the first point must be 7500 or less, so Mmb 9800 starts at 8800, steps down to 7300 and
        ' gives 7300 to 9800.
        Do While currentpoint > start - increment * (counter - 1)
            currentpoint -= increment
        Loop


        For i As Integer = 1 To counter
            availuops.Add(currentpoint)
            currentpoint += increment
        Next


        Return availuops
    End Function

    ''' <summary>
    ''' Fills the caller's collections with lifetime-benefit (mlbs) and monthly-benefit (mmbs)
    ''' choices around the input's values. Both windows span six points (25000 apart for MLB, 500
    ''' for MMB) and are clamped to the product's range. The MLB window is then moved until one of
    ''' its ends, divided by an MMB end, gives 25 to under 100 months of benefit. Items are appended
    ''' to whatever the collections already hold.
    ''' </summary>
    Public Sub getAvailableMMBsMLBs(ByVal input As MoORateEngine.Inputs, _
                                    ByRef mlbs As Collection, ByRef mmbs As Collection, ByVal howmanyMLBS As Integer)
        Dim totalcounter As Integer
        Dim MLBcurrentpoint As Decimal
        Dim valperfectdurationMet As Boolean = False
        Dim startMLB As Decimal = getminimumMLB(input)
        Dim finishMLB As Decimal
        ' Custom products cap the lifetime benefit at 500000; all others cap it at 600000.
        If input.Product = MoORateEngine.Enums.Product.Custom Or input.Product = MoORateEngine.Enums.Product.Custom_WISE Then
            finishMLB = 500000
        Else
            finishMLB = 600000
        End If
        Dim startMMB As Decimal = getminimumMMB(input)
        Dim finishMMB As Decimal = getmaximumMMB(input)
        Dim incrementMLB As Decimal = 25000
        Dim incrementMMB As Decimal = 500
        totalcounter = 6
        Dim balanceMLB As Long
        Dim balanceMMB As Long
        ' The first window runs from two steps below the input to three above it, cut to the
        ' allowed range; e.g. Mlb 150000 gives 100000 to 225000.
        Dim currentpointMLB As Decimal = Math.Max(input.Mlb - incrementMLB * 2, startMLB)
        Dim currentpointMLB2 As Decimal = Math.Min(input.Mlb + incrementMLB * 3, finishMLB)

        ' If clamping left too little room at the top, the window is pinned to end at the maximum.
        ' The next check does the same against the minimum, so the window keeps six points when
        ' the range is wide enough.
        If currentpointMLB > finishMLB - incrementMLB * (totalcounter - 1) Then
            currentpointMLB = finishMLB - incrementMLB * (totalcounter - 1)
            currentpointMLB2 = currentpointMLB + incrementMLB * (totalcounter - 1)
        End If
        If currentpointMLB2 < startMLB + incrementMLB * (totalcounter - 1) Then
            currentpointMLB2 = startMLB + incrementMLB * (totalcounter - 1)
            currentpointMLB = currentpointMLB2 - incrementMLB * (totalcounter - 1)
        End If

        ' The monthly benefit gets the same windowing in 500 steps; Mmb 3000 with a 1500 to 10000
        ' range gives 2000 to 4500.
        Dim currentpointMMB As Decimal = Math.Max(input.Mmb - incrementMMB * 2, startMMB)
        Dim currentpointMMB2 As Decimal = Math.Min(input.Mmb + incrementMMB * 3, finishMMB)

        If currentpointMMB > finishMMB - incrementMMB * (totalcounter - 1) Then
            currentpointMMB = finishMMB - incrementMMB * (totalcounter - 1)
            currentpointMMB2 = currentpointMMB + incrementMMB * (totalcounter - 1)
        End If
        If currentpointMMB2 < startMMB + incrementMMB * (totalcounter - 1) Then
            currentpointMMB2 = startMMB + incrementMMB * (totalcounter - 1)
            currentpointMMB = currentpointMMB2 - incrementMMB * (totalcounter - 1)
        End If

        valperfectdurationMet = False
        ' Mlb/Mmb/12 above 5 means the input covers more than 60 months. In that case the window
        ' moves down; otherwise it moves up. Both sides of each fit test are divided by 12, so the
        ' test reduces to 25 <= MLB/MMB < 100.
        If input.Mlb / input.Mmb / 12 > 5 Then
            Do While valperfectdurationMet = False
                ' For long input durations, each MLB end is tested against the highest MMB. Each
                ' miss lowers the window by 25000. Reaching the minimum MLB stops the search, with
                ' the lower end clamped to that minimum.
                If (currentpointMLB / currentpointMMB2) / 12 >= 25 / 12 And (currentpointMLB / currentpointMMB2) / 12 < 100 / 12 Or (currentpointMLB2 / currentpointMMB2) / 12 >= 25 / 12 And (currentpointMLB2 / currentpointMMB2) / 12 < 100 / 12 Then
                    valperfectdurationMet = True
                Else
                    currentpointMLB2 -= incrementMLB
                    currentpointMLB -= incrementMLB
                End If
                If currentpointMLB <= startMLB Then
                    valperfectdurationMet = True
                    currentpointMLB = startMLB
                End If
            Loop
            ' balanceMMB holds the remainder of the window's lower MLB end, not of an MMB. If the
            ' input MLB is off the 25000 grid but the window start is on it, the window moves half
            ' a step down, unless that would put the start below the minimum MLB. For example,
            ' Mlb 162500 moves a 100000 start to 87500. The shift is
            ' skipped when input.Mlb equals MoORateEngine.Enums.Mlb.Other.
            Math.DivRem(CLng(input.Mlb), CLng(incrementMLB), balanceMLB)
            Math.DivRem(CLng(currentpointMLB), CLng(incrementMLB), balanceMMB)
            If balanceMLB <> 0 And balanceMMB = 0 And input.Mlb <> MoORateEngine.Enums.Mlb.Other And currentpointMLB - incrementMLB / 2 >= startMLB Then
                currentpointMLB -= incrementMLB / 2
                currentpointMLB2 -= incrementMLB / 2
            End If
        Else
            ' For shorter durations, each MLB end is tested against the lowest MMB, and the window
            ' rises one step per miss until it fits or its upper end reaches the maximum. Example:
            ' Mlb 150000 with Mmb 3000 is 50 months, so this branch runs; 100000 / 2000 = 50
            ' months fits at once, and the window stays 100000 to 225000.
            Do While valperfectdurationMet = False
                If (currentpointMLB / currentpointMMB) / 12 >= 25 / 12 And (currentpointMLB / currentpointMMB) / 12 < 100 / 12 Or (currentpointMLB2 / currentpointMMB) / 12 >= 25 / 12 And (currentpointMLB2 / currentpointMMB) / 12 < 100 / 12 Then
                    valperfectdurationMet = True
                Else
                    currentpointMLB2 += incrementMLB
                    currentpointMLB += incrementMLB
                End If
                If currentpointMLB2 >= finishMLB Then
                    valperfectdurationMet = True
                    currentpointMLB2 = finishMLB
                End If
            Loop
            Math.DivRem(CLng(input.Mlb), CLng(incrementMLB), balanceMLB)
            Math.DivRem(CLng(currentpointMLB), CLng(incrementMLB), balanceMMB)
            ' The same half-step alignment as the downward branch, shifted upward here.
            If balanceMLB <> 0 And balanceMMB = 0 And input.Mlb <> MoORateEngine.Enums.Mlb.Other Then
                currentpointMLB += incrementMLB / 2
                currentpointMLB2 += incrementMLB / 2
            End If
        End If


        ' Points above the maximum are dropped, so after an upward half-step shift the list can
        ' hold fewer than six.
        For MLBcurrentpoint = currentpointMLB To currentpointMLB2 Step incrementMLB
            If MLBcurrentpoint <= finishMLB Then
                mlbs.Add(MLBcurrentpoint)
            End If
        Next

        ' When five MLB choices are wanted, the lowest is dropped if the input is one of the top
        ' two; otherwise the highest is dropped. Collection indexes start at 1.
        If howmanyMLBS = 5 Then
            If input.Mlb = mlbs.Item(mlbs.Count) Or input.Mlb = mlbs.Item(mlbs.Count - 1) Then
                mlbs.Remove(1)
            Else
                mlbs.Remove(mlbs.Count)
            End If
        End If

        If input.SharedCare = MoORateEngine.Enums.SharedCare.None Then
        End If

        ' MMB points are added without a maximum check, since that window was already clamped; the
        ' MLB loop variable is reused here.
        For MLBcurrentpoint = currentpointMMB To currentpointMMB2 Step incrementMMB
            mmbs.Add(MLBcurrentpoint)
        Next

    End Sub

    ''' <summary>
    ''' Sets the lowest monthly benefit by state, with product exceptions in Wisconsin and
    ''' California; every other state gets 1500.
    ''' </summary>
    Public Function getminimumMMB(ByVal input As MoORateEngine.Inputs) As Decimal
        getminimumMMB = 0
        Select Case input.State
            Case MoORateEngine.Enums.State.Vermont : getminimumMMB = 2300
            Case MoORateEngine.Enums.State.Wisconsin
                If input.Product = MoORateEngine.Enums.Product.Custom_WISE Or input.Product = MoORateEngine.Enums.Product.Secure_WISE Then
                    getminimumMMB = 3600
                Else
                    getminimumMMB = 1800
                End If
            Case MoORateEngine.Enums.State.South_Dakota : getminimumMMB = 3000
            Case MoORateEngine.Enums.State.California
                If input.Product = MoORateEngine.Enums.Product.Secure Then
                    getminimumMMB = 1500
                Else
                    getminimumMMB = 3000
                End If
            Case MoORateEngine.Enums.State.New_York : getminimumMMB = 3100
            Case Else : getminimumMMB = 1500
        End Select
    End Function
    ''' <summary>
    ''' Sets the lowest lifetime benefit by state. Afterwards, both WISE products override the state
    ''' figure with 120000, whatever the state.
    ''' </summary>
    Public Function getminimumMLB(ByVal input As MoORateEngine.Inputs) As Decimal
        getminimumMLB = 0
        Select Case input.State
            Case MoORateEngine.Enums.State.Vermont : getminimumMLB = 55500

            Case MoORateEngine.Enums.State.South_Dakota, MoORateEngine.Enums.State.California : getminimumMLB = 75000
            Case MoORateEngine.Enums.State.New_York
                If input.Product = MoORateEngine.Enums.Product.Secure Then
                    getminimumMLB = 74500
                Else
                    getminimumMLB = 77500
                End If
            Case Else : getminimumMLB = 50000
        End Select

        If input.Product = MoORateEngine.Enums.Product.Custom_WISE Or input.Product = MoORateEngine.Enums.Product.Secure_WISE Then
            getminimumMLB = 120000
        End If
    End Function
    ''' <summary>
    ''' Both branches give 10000, so the maximum monthly benefit is the same for every product.
    ''' </summary>
    Public Function getmaximumMMB(ByVal input As MoORateEngine.Inputs) As Decimal
        getmaximumMMB = 0
        If input.Product = MoORateEngine.Enums.Product.Custom Or input.Product = MoORateEngine.Enums.Product.Custom_WISE Then
            getmaximumMMB = 10000
        Else '-secure
            getmaximumMMB = 10000

        End If
    End Function
    ''' <summary>
    ''' Lists the home-health-care percentages, always ending with Percent100. Vermont gets only
    ''' 100, California adds 50 and 75 only for Custom, and Wisconsin's WISE products get 75 and
    ''' 100.
    ''' </summary>
    Public Function getAvailableHHCs(ByVal input As MoORateEngine.Inputs) As Collection
        Dim availableHHCs As New Collection
        Select Case input.State
            Case MoORateEngine.Enums.State.Vermont : availableHHCs.Add(MoORateEngine.Enums.HhcOption.Percent100)
            Case MoORateEngine.Enums.State.California
                If input.Product = MoORateEngine.Enums.Product.Custom Then
                    availableHHCs.Add(MoORateEngine.Enums.HhcOption.Percent50)
                    availableHHCs.Add(MoORateEngine.Enums.HhcOption.Percent75)
                End If
                availableHHCs.Add(MoORateEngine.Enums.HhcOption.Percent100)
            Case MoORateEngine.Enums.State.Wisconsin
                If input.Product = MoORateEngine.Enums.Product.Custom_WISE Or input.Product = MoORateEngine.Enums.Product.Secure_WISE Then
                    availableHHCs.Add(MoORateEngine.Enums.HhcOption.Percent75)
                    availableHHCs.Add(MoORateEngine.Enums.HhcOption.Percent100)
                Else
                    availableHHCs.Add(MoORateEngine.Enums.HhcOption.Percent50)
                    availableHHCs.Add(MoORateEngine.Enums.HhcOption.Percent75)
                    availableHHCs.Add(MoORateEngine.Enums.HhcOption.Percent100)
                End If
            Case Else
                availableHHCs.Add(MoORateEngine.Enums.HhcOption.Percent50)
                availableHHCs.Add(MoORateEngine.Enums.HhcOption.Percent75)
                availableHHCs.Add(MoORateEngine.Enums.HhcOption.Percent100)
        End Select

        Return availableHHCs
    End Function


    ''' <summary>
    ''' Lists the assisted-living percentages. Kansas and Maryland get only 100, California adds 75
    ''' only for Custom, and all other states get 50, 75 and 100.
    ''' </summary>
    Public Function getAvailableALFs(ByVal input As MoORateEngine.Inputs) As Collection
        Dim availableALF As New Collection
        Select Case input.State
            Case MoORateEngine.Enums.State.Kansas, MoORateEngine.Enums.State.Maryland : availableALF.Add(MoORateEngine.Enums.AlfOption.Percent100)
            Case MoORateEngine.Enums.State.California
                If input.Product = MoORateEngine.Enums.Product.Custom Then availableALF.Add(MoORateEngine.Enums.AlfOption.Percent75)
                availableALF.Add(MoORateEngine.Enums.AlfOption.Percent100)
            Case Else
                availableALF.Add(MoORateEngine.Enums.AlfOption.Percent50)
                availableALF.Add(MoORateEngine.Enums.AlfOption.Percent75)
                availableALF.Add(MoORateEngine.Enums.AlfOption.Percent100)
        End Select
        Return availableALF
    End Function

#End Region



    Public Function getNursingHomeName() As String
        getNursingHomeName = "Nursing Home (NH)"
    End Function


    ''' <summary>
    ''' Builds the footnote that points the premiums at the given page, e.g. 2 ends the text with
    ''' "page 2.".
    ''' </summary>
    Public Function getPageDisclaimer(ByVal quotepagenumber As Integer) As String
        getPageDisclaimer = "The premiums above are based on the coverage illustrated on page " & quotepagenumber.ToString & "."
    End Function

    ''' <summary>
    ''' ROP options not listed here give an empty string.
    ''' </summary>
    Public Function getROPdescription(ByRef input As MoORateEngine.Inputs) As String
        getROPdescription = ""
        Select Case input.Rop
            Case MoORateEngine.Enums.Rop.MmbX3LessClaims : getROPdescription = "Return of Premium - 3 x Max Monthly Benefit (NH)"
            Case MoORateEngine.Enums.Rop.LessClaims : getROPdescription = "Return of Premium - Full (Less Claims Paid)"
            Case MoORateEngine.Enums.Rop.BeforeAge65 : getROPdescription = "Return of Premium - Prior to Age 65"
        End Select

    End Function


    ''' <summary>
    ''' Returns True when at least one inflation option offered for the report gives a nonzero modal
    ''' premium. Each candidate is written into input and priced through re. input is then restored
    ''' from the snapshot, so every trial starts from the original values. The loop runs backwards
    ''' so that Remove does not shift the indexes still to be visited.
    ''' </summary>
    Public Function canHaveInflationProjectionReport(ByVal input As MoORateEngine.Inputs, ByVal report As String) As Boolean

        Dim counter As Integer
        Dim inputtemp As MoORateEngine.Inputs
        inputtemp = New MoORateEngine.Inputs
        inputtemp.Copy(input)
        Dim inflations As New Collection


        Dim outputtemp As New MoORateEngine.Outputs
        inflations = getAvailableInflations(input, report)
        Dim c As Integer = inflations.Count

        For counter = c To 1 Step -1
            input.Inflation = inflations.Item(counter)
            outputtemp = re.Calculate(input, False)
            input.Copy(inputtemp)
            If outputtemp.Total.Modal = 0 Then
                inflations.Remove(counter)
            End If

        Next

        canHaveInflationProjectionReport = True
        If inflations.Count < 1 Then canHaveInflationProjectionReport = False

    End Function


    ''' <summary>
    ''' No inflation, or a SinglePay premium option, rules out the break-even report.
    ''' </summary>
    Public Function canHaveBreakEvenReport(ByVal input As MoORateEngine.Inputs) As Boolean
        canHaveBreakEvenReport = True
        If input.Inflation = MoORateEngine.Enums.Inflation.None Then
            canHaveBreakEvenReport = False
        End If
        If input.Lpo = MoORateEngine.Enums.Lpo.SinglePay Then
            canHaveBreakEvenReport = False
        End If
    End Function


    ''' <summary>
    ''' Always returns True; the input is not inspected.
    ''' </summary>
    Public Function canHaveAlternateALFReport(ByVal input As MoORateEngine.Inputs) As Boolean
        canHaveAlternateALFReport = True
    End Function

    ''' <summary>
    ''' The last assignment wins, so this always returns False.
    ''' </summary>
    Public Function canHaveCostOfWaitingReport(ByVal input As MoORateEngine.Inputs) As Boolean

        canHaveCostOfWaitingReport = True
        canHaveCostOfWaitingReport = False
    End Function

    ''' <summary>
    ''' Returns True for every input, whether Custom or not.
    ''' </summary>
    Public Function canHaveAllInflations(ByVal input As MoORateEngine.Inputs) As Boolean
        canHaveAllInflations = True
        If input.Product = MoORateEngine.Enums.Product.Custom Then canHaveAllInflations = True
    End Function

    ''' <summary>
    ''' Copies s one character at a time, turning underscores into spaces. Mid is 1-based, and an
    ''' empty s gives an empty result.
    ''' </summary>
    Public Function removeUnderscores(ByVal s As String) As String
        Dim temp As String = ""
        For counter As Integer = 1 To Len(s)
            If Mid(s, counter, 1) = "_" Then
                temp &= " "
            Else
                temp &= Mid(s, counter, 1)
            End If
        Next
        Return temp
    End Function


    ''' <summary>
    ''' Blank or whitespace-only names fall back to "Client" plus the number with no space, e.g.
    ''' whichone 2 gives "Client2". Non-blank names are returned untrimmed.
    ''' </summary>
    Public Function getfirstname(ByVal s As String, ByVal whichone As Integer) As String
        If Trim(s) = "" Then
            Return "Client" & whichone
        Else : Return s
        End If
    End Function

    ''' <summary>
    ''' Returns False for every state.
    ''' </summary>
    Public Function doesStateHasPartnership(ByVal state As MoORateEngine.Enums.State) As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Counts the years of premium payments. Lifetime gives 999, the other listed periods give
    ''' their own count, and anything else pays up to age 85. For example, age 60 gives 25, age 85
    ''' gives 0, and older ages give a negative number.
    ''' </summary>
    Public Function getYearsToPay(ByVal payperiod As MoORateEngine.Enums.Lpo, ByVal age As Integer) As Integer
        Select Case payperiod
            Case MoORateEngine.Enums.Lpo.Lifetime : Return 999
            Case MoORateEngine.Enums.Lpo.Pay10 : Return 10
            Case MoORateEngine.Enums.Lpo.Pay20 : Return 20
            Case MoORateEngine.Enums.Lpo.SinglePay : Return 1
        End Select
        Return 85 - age
    End Function


    ''' <summary>
    ''' Converts the benefit period to days at 365 per year, e.g. Years3 gives 1095. UseMLB and any
    ''' unlisted period reach the MLB-based case, which turns Mlb/Mmb months into 30-day months:
    ''' 100000 / 3000 * 30 = 1000 days, with halves rounded away from zero.
    ''' </summary>
    Public Function getmaxdays(ByVal input As MoORateEngine.Inputs) As Integer
        Dim durationyrs As Integer = 0
        Select Case input.BenefitPeriod
            Case MoORateEngine.Enums.BenefitPeriod.Years2 : durationyrs = 730
            Case MoORateEngine.Enums.BenefitPeriod.Years3 : durationyrs = 1095
            Case MoORateEngine.Enums.BenefitPeriod.Years4 : durationyrs = 1460
            Case MoORateEngine.Enums.BenefitPeriod.Years5 : durationyrs = 1825
            Case MoORateEngine.Enums.BenefitPeriod.Years6 : durationyrs = 2190
            Case MoORateEngine.Enums.BenefitPeriod.UseMLB : durationyrs = 0
        End Select
        Select Case durationyrs
            Case -1 : Return 999999
            Case 0 : Return Math.Round(input.Mlb / input.Mmb * 30, 0, MidpointRounding.AwayFromZero)
        End Select
        Return durationyrs
    End Function

    ''' <summary>
    ''' Always returns True.
    ''' </summary>
    Public Function canHaveAlternateInflation(ByVal input As MoORateEngine.Inputs) As Boolean
        canHaveAlternateInflation = True
    End Function

    ''' <summary>
    ''' Alternate inflation across all options is allowed only for products other than Secure,
    ''' Secure_WISE and Custom_WISE, and never in Indiana or Connecticut.
    ''' </summary>
    Public Function canHaveAlternateInflationALL(ByVal input As MoORateEngine.Inputs) As Boolean
        canHaveAlternateInflationALL = True

        If input.Product = MoORateEngine.Enums.Product.Secure Or input.Product = MoORateEngine.Enums.Product.Secure_WISE Or input.Product = MoORateEngine.Enums.Product.Custom_WISE Then
            canHaveAlternateInflationALL = False
        End If
        If input.State = MoORateEngine.Enums.State.Indiana Or input.State = MoORateEngine.Enums.State.Connecticut Then
            canHaveAlternateInflationALL = False
        End If

    End Function

    ''' <summary>
    ''' Percent40 returns 0. Otherwise cashmodal is reduced by the share percentage40 /
    ''' percentage100. For HHC 100 outside Connecticut and Massachusetts, 1000 - 1000 * 0.02 / 0.132
    ''' = 848.4848..., which is then passed to RoundToPenny. Connecticut and Massachusetts add 0.07
    ''' to both rates. An HhcOption outside the three cases leaves percentage100 at zero, and the
    ''' division throws DivideByZeroException.
    ''' </summary>
    Public Function getCashIncreasePremiumCost(ByVal hhcpercent As MoORateEngine.Enums.HhcOption, ByVal state As MoORateEngine.Enums.State, ByVal cashmodal As Decimal, ByVal cash As MoORateEngine.Enums.Cash) As Decimal
        If cash = MoORateEngine.Enums.Cash.Percent40 Then
            Return 0
        End If

        Dim percentage100 As Decimal = 0
        Dim percentage40 As Decimal = 0
        Select Case hhcpercent
            Case MoORateEngine.Enums.HhcOption.Percent50
                percentage40 = 0.015
                percentage100 = 0.127
            Case MoORateEngine.Enums.HhcOption.Percent75
                percentage40 = 0.018
                percentage100 = 0.13
            Case MoORateEngine.Enums.HhcOption.Percent100
                percentage40 = 0.02
                percentage100 = 0.132
        End Select
        Select Case state
            Case MoORateEngine.Enums.State.Connecticut, MoORateEngine.Enums.State.Massachusetts
                percentage40 += 0.07
                percentage100 += 0.07
        End Select

        Dim NoCashModal As Decimal = RoundToPenny(cashmodal - ((cashmodal * percentage40) / percentage100))


        Return NoCashModal
    End Function

    ''' <summary>
    ''' Sex values other than Female and Male give an empty string.
    ''' </summary>
    Public Function getgendertext(ByRef input As MoORateEngine.Inputs) As String
        getgendertext = ""
        If input.Sex = MoORateEngine.Enums.Sex.Female Then
            getgendertext = "Female"
        ElseIf input.Sex = MoORateEngine.Enums.Sex.Male Then
            getgendertext = "Male"
        End If
    End Function

End Module
