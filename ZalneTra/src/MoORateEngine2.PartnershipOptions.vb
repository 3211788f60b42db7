Partial Public Class MoORateEngine

    ''' <summary>
    ''' The common partnership pattern: lifetime inflation at any rate from age 18, 20-year terms
    ''' from 56, 15-year terms from 61 and 10-year terms from 66. YoungestAge takes the smallest
    ''' start age among matching rows, so the two lifetime rows together give 18.
    ''' </summary>
    Private Sub initPartnershipNational(ByVal i As Enums.State)
        PartnershipState(i) = New PartnershipOptionCollection
        With PartnershipState(i)
            .Add(Enums.InflationTerm.Lifetime, 18, 60, Enums.InflationOption.Percent100, Enums.InflationOption.Percent500)
            .Add(Enums.InflationTerm.Lifetime, 61, 75, Enums.InflationOption.Percent100, Enums.InflationOption.Percent500)
            .Add(Enums.InflationTerm.Years20, 56, 60, Enums.InflationOption.Percent100, Enums.InflationOption.Percent500)
            .Add(Enums.InflationTerm.Years20, 61, 75, Enums.InflationOption.Percent100, Enums.InflationOption.Percent500)
            .Add(Enums.InflationTerm.Years15, 61, 75, Enums.InflationOption.Percent100, Enums.InflationOption.Percent500)
            .Add(Enums.InflationTerm.Years10, 66, 75, Enums.InflationOption.Percent100, Enums.InflationOption.Percent500)
        End With
    End Sub
    ''' <summary>
    ''' The same ages as the national set, but only options of 3% and up qualify. For example,
    ''' Lifetime with Percent200 matches no row, so YoungestAge returns 76 and no age under 76
    ''' qualifies.
    ''' </summary>
    Private Sub initPartnershipVersion2(ByVal i As Enums.State)
        PartnershipState(i) = New PartnershipOptionCollection
        With PartnershipState(i)
            .Add(Enums.InflationTerm.Lifetime, 18, 60, Enums.InflationOption.Percent300, Enums.InflationOption.Percent500)
            .Add(Enums.InflationTerm.Lifetime, 61, 75, Enums.InflationOption.Percent300, Enums.InflationOption.Percent500)
            .Add(Enums.InflationTerm.Years20, 56, 60, Enums.InflationOption.Percent300, Enums.InflationOption.Percent500)
            .Add(Enums.InflationTerm.Years20, 61, 75, Enums.InflationOption.Percent300, Enums.InflationOption.Percent500)
            .Add(Enums.InflationTerm.Years15, 61, 75, Enums.InflationOption.Percent300, Enums.InflationOption.Percent500)
            .Add(Enums.InflationTerm.Years10, 66, 75, Enums.InflationOption.Percent300, Enums.InflationOption.Percent500)
        End With
    End Sub
    ''' <summary>
    ''' Below age 61, only options of 3% and up qualify; from 61, any rate does. For example,
    ''' Lifetime with Percent200 gives a youngest age of 61, while Percent300 gives 18.
    ''' </summary>
    Private Sub initPartnershipMissouriRhode_IslandNorth_Carolina(ByVal i As Enums.State)
        PartnershipState(i) = New PartnershipOptionCollection
        With PartnershipState(i)
            .Add(Enums.InflationTerm.Lifetime, 18, 60, Enums.InflationOption.Percent300, Enums.InflationOption.Percent500)
            .Add(Enums.InflationTerm.Lifetime, 61, 75, Enums.InflationOption.Percent100, Enums.InflationOption.Percent500)

            .Add(Enums.InflationTerm.Years20, 56, 60, Enums.InflationOption.Percent300, Enums.InflationOption.Percent500)
            .Add(Enums.InflationTerm.Years20, 61, 75, Enums.InflationOption.Percent100, Enums.InflationOption.Percent500)

            .Add(Enums.InflationTerm.Years15, 61, 75, Enums.InflationOption.Percent100, Enums.InflationOption.Percent500)

            .Add(Enums.InflationTerm.Years10, 66, 75, Enums.InflationOption.Percent100, Enums.InflationOption.Percent500)
        End With
    End Sub
    ''' <summary>
    ''' Only lifetime inflation at 3% and up qualifies, so any limited term gives 76.
    ''' </summary>
    Private Sub initPartnershipOhioOklahomaNew_Jersey(ByVal i As Enums.State)
        PartnershipState(i) = New PartnershipOptionCollection
        With PartnershipState(i)
            .Add(Enums.InflationTerm.Lifetime, 18, 60, Enums.InflationOption.Percent300, Enums.InflationOption.Percent500)
            .Add(Enums.InflationTerm.Lifetime, 61, 75, Enums.InflationOption.Percent300, Enums.InflationOption.Percent500)
        End With
    End Sub
    ''' <summary>
    ''' Only lifetime inflation qualifies, at any rate.
    ''' </summary>
    Private Sub initPartnershipPennsylvania(ByVal i As Enums.State)
        PartnershipState(i) = New PartnershipOptionCollection
        With PartnershipState(i)
            .Add(Enums.InflationTerm.Lifetime, 18, 60, Enums.InflationOption.Percent100, Enums.InflationOption.Percent500)
            .Add(Enums.InflationTerm.Lifetime, 61, 75, Enums.InflationOption.Percent100, Enums.InflationOption.Percent500)
        End With
    End Sub
    ''' <summary>
    ''' Like the Missouri set, but with no 20-year row for ages 56–60, so Years20 gives a youngest
    ''' age of 61.
    ''' </summary>
    Private Sub initPartnershipVirginia(ByVal i As Enums.State)
        PartnershipState(i) = New PartnershipOptionCollection
        With PartnershipState(i)
            .Add(Enums.InflationTerm.Lifetime, 18, 60, Enums.InflationOption.Percent300, Enums.InflationOption.Percent500)
            .Add(Enums.InflationTerm.Lifetime, 61, 75, Enums.InflationOption.Percent100, Enums.InflationOption.Percent500)
            ' No 20 year option for ages 56-60.
            .Add(Enums.InflationTerm.Years20, 61, 75, Enums.InflationOption.Percent100, Enums.InflationOption.Percent500)
            .Add(Enums.InflationTerm.Years15, 61, 75, Enums.InflationOption.Percent100, Enums.InflationOption.Percent500)
            .Add(Enums.InflationTerm.Years10, 66, 75, Enums.InflationOption.Percent100, Enums.InflationOption.Percent500)
        End With
    End Sub
    ''' <summary>
    ''' Fills PartnershipState for every partnership state. States not listed here, such as
    ''' California, New York and Connecticut, stay Nothing; SetupVerify then forces Partnership None
    ''' for them and VerifyPartnership returns None.
    ''' </summary>
    Private Sub initPartnership()
        initPartnershipNational(Enums.State.Alabama)
        initPartnershipNational(Enums.State.Arizona)
        initPartnershipNational(Enums.State.Arkansas)

        initPartnershipNational(Enums.State.Colorado)
        initPartnershipNational(Enums.State.Florida)
        initPartnershipNational(Enums.State.Georgia)

        initPartnershipNational(Enums.State.Idaho)
        initPartnershipNational(Enums.State.Kansas)
        initPartnershipNational(Enums.State.Louisiana)

        initPartnershipNational(Enums.State.Maine)
        initPartnershipNational(Enums.State.Maryland)
        initPartnershipNational(Enums.State.Michigan)
        initPartnershipNational(Enums.State.Minnesota)

        initPartnershipNational(Enums.State.Montana)
        initPartnershipNational(Enums.State.Nebraska)
        initPartnershipNational(Enums.State.Nevada)

        initPartnershipNational(Enums.State.New_Hampshire)
        initPartnershipNational(Enums.State.North_Dakota)

        initPartnershipNational(Enums.State.South_Dakota)
        initPartnershipNational(Enums.State.Tennessee)
        initPartnershipNational(Enums.State.Texas)

        initPartnershipNational(Enums.State.West_Virginia)
        initPartnershipNational(Enums.State.Wyoming)
        '' Version2s:
        initPartnershipVersion2(Enums.State.Delaware)
        initPartnershipVersion2(Enums.State.Illinois)
        initPartnershipVersion2(Enums.State.Iowa)
        initPartnershipVersion2(Enums.State.Oregon)
        initPartnershipVersion2(Enums.State.South_Carolina)
        initPartnershipVersion2(Enums.State.Washington)
        initPartnershipVersion2(Enums.State.Wisconsin)
        '' Missouri Rhode-Island North Carolina
        initPartnershipMissouriRhode_IslandNorth_Carolina(Enums.State.Missouri)
        initPartnershipMissouriRhode_IslandNorth_Carolina(Enums.State.Rhode_Island)
        initPartnershipMissouriRhode_IslandNorth_Carolina(Enums.State.North_Carolina)
        '' Ohio Oklahoma New Jersey
        initPartnershipOhioOklahomaNew_Jersey(Enums.State.New_Jersey)
        initPartnershipOhioOklahomaNew_Jersey(Enums.State.Ohio)
        initPartnershipOhioOklahomaNew_Jersey(Enums.State.Oklahoma)
        '' Pennsylvania
        initPartnershipPennsylvania(Enums.State.Pennsylvania)
        '' Virginia
        initPartnershipVirginia(Enums.State.Virginia)
    End Sub

    ''' <summary>
    ''' A state counts as a partnership state when initPartnership filled its slot.
    ''' </summary>
    Public Function isPartnershipState(ByVal i As Enums.State) As Boolean
        If PartnershipState(i) Is Nothing Then Return False Else Return True
    End Function
    ''' <summary>
    ''' Compares the partnership choice with whether the chosen inflation qualifies at this age.
    ''' Take the national set with Years20 and Percent300, where the youngest age is 56: choosing
    ''' Yes at 58 gives None and at 50 gives Partnership_Must_Pick_Inflation; choosing No at 58
    ''' gives Partnership_Qualified and at 50 gives None.
    ''' </summary>
    Public Function VerifyPartnership(ByVal state As Enums.State, _
                                          ByVal age As Integer, _
                                          ByVal partnership As Enums.Partnership, _
                                          ByVal inflationterm As Enums.InflationTerm, _
                                          ByVal inflationoption As Enums.InflationOption) As Err
        If PartnershipState(state) Is Nothing Then Return Err.None
        If partnership = Enums.Partnership.Yes Then
            ' 76 is also YoungestAge's value when no row matches, so a term with no matching row
            ' sends every age below 76 to Partnership_Must_Pick_Inflation.
            If age < 76 Then
                If age >= PartnershipState(state).YoungestAge(inflationterm, inflationoption) Then
                    Return Err.None
                Else
                    Return Err.Partnership_Must_Pick_Inflation
                End If
            End If
        Else ' Partnership is "[ ] No" this implies they do not want partnership.
            ' From 76 up, declining partnership always returns the Qualified message, whatever
            ' inflation was picked. Choosing Yes at 76 or over falls through to None.
            If age >= 76 Then
                Return Err.Partnership_Qualified
            Else
                If age >= PartnershipState(state).YoungestAge(inflationterm, inflationoption) Then
                    Return Err.Partnership_Qualified
                End If
            End If
        End If
        Return Err.None
    End Function
    ''' <summary>
    ''' Returns 0 for states with no partnership table. Otherwise it returns YoungestAge, which is
    ''' 76 when no row matches.
    ''' </summary>
    Public Function getPartnershipYoungestAge(ByVal state As Enums.State, ByVal InflationTerm As Enums.InflationTerm, ByVal InflationOption As Enums.InflationOption) As Integer
        If isPartnershipState(state) Then
            Return PartnershipState(state).YoungestAge(InflationTerm, InflationOption)
        End If
        Return 0
    End Function
    ''' <summary>
    ''' Indexed by Enums.State, 52 slots. ReadOnly fixes the array itself, not its slots, which
    ''' initPartnership fills.
    ''' </summary>
    Private ReadOnly PartnershipState(51) As PartnershipOptionCollection
    ''' <summary>
    ''' The qualifying rows for one state: each row pairs an inflation term with a start age and a
    ''' range of inflation options.
    ''' </summary>
    Friend Class PartnershipOptionCollection
        Private ReadOnly coll As List(Of PartnershipOption)
        Public Sub New()
            coll = New List(Of PartnershipOption)
        End Sub
        Friend Sub Add(ByVal InflationTerm As Enums.InflationTerm, ByVal agestart As Integer, ByVal agefinish As Integer, ByVal percentstart As Enums.InflationOption, ByVal percentfinish As Enums.InflationOption)
            coll.Add(New PartnershipOption(InflationTerm, agestart, agefinish, percentstart, percentfinish))
        End Sub
        ''' <summary>
        ''' The default property, so PartnershipState(state)(term, option) works too. It scans every
        ''' row and returns the smallest start age among rows with the same term whose option range
        ''' contains the given option; it starts at 76, which is returned when nothing matches. Only
        ''' each row's term, option range and StartAge affect the result.
        ''' </summary>
        Default Friend ReadOnly Property YoungestAge(ByVal InflationTerm As Enums.InflationTerm, ByVal InflationOption As Enums.InflationOption) As Integer
            Get
                Dim output As Integer = 76
                For Each o As PartnershipOption In coll
                    If o.InflationTerm = InflationTerm Then
                        If InflationOption >= o.StartPercent AndAlso InflationOption <= o.FinishPercent Then
                            If o.StartAge < output Then
                                output = o.StartAge
                            End If
                        End If
                    End If
                Next
                Return output
            End Get
        End Property
        ''' <summary>
        ''' One qualifying row. The option bounds are inclusive in YoungestAge's comparison.
        ''' </summary>
        Friend Class PartnershipOption
            Private _InflationTerm As Enums.InflationTerm
            Private _StartAge As Integer
            Private _FinishAge As Integer
            Private _StartPercent As Enums.InflationOption
            Private _FinishPercent As Enums.InflationOption
            ''' <summary>
            ''' Stores the five values through the properties below.
            ''' </summary>
            Friend Sub New(ByVal terminflation As Enums.InflationTerm, ByVal agestart As Integer, ByVal agefinish As Integer, ByVal percentstart As Enums.InflationOption, ByVal percentfinish As Enums.InflationOption)
                Me.StartAge = agestart
                Me.FinishAge = agefinish
                Me.StartPercent = percentstart
                Me.FinishPercent = percentfinish
                Me.InflationTerm = terminflation
            End Sub
            Friend Property InflationTerm As Enums.InflationTerm
                Get
                    Return _InflationTerm
                End Get
                Set(ByVal value As Enums.InflationTerm)
                    _InflationTerm = value
                End Set
            End Property
            Friend Property StartAge As Integer
                Get
                    Return _StartAge
                End Get
                Set(ByVal value As Integer)
                    _StartAge = value
                End Set
            End Property
            Friend Property FinishAge As Integer
                Get
                    Return _FinishAge
                End Get
                Set(ByVal value As Integer)
                    _FinishAge = value
                End Set
            End Property
            Friend Property StartPercent As Enums.InflationOption
                Get
                    Return _StartPercent
                End Get
                Set(ByVal value As Enums.InflationOption)
                    _StartPercent = value
                End Set
            End Property
            Friend Property FinishPercent As Enums.InflationOption
                Get
                    Return _FinishPercent
                End Get
                Set(ByVal value As Enums.InflationOption)
                    _FinishPercent = value
                End Set
            End Property
        End Class
    End Class
End Class
