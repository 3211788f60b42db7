Imports MoAppDB
Imports MoORateEngine
Imports MoORateEngine.Enums
Imports ObteniaAnnuity

Partial Module generateIllustrations


#Region "Report Mode"

    '*****Helpers*****
    Function getAvailableInflations(ByVal input As Inputs, ByVal report As String) As Collection

        Dim input_copy As New Inputs
        ' Offered inflations in display order. The Collection is 1-based, and since Add is called
        ' without keys it keeps duplicates. Later passes may Clear it and start over, so the last
        ' pass that matches decides what is returned.
        Dim InfColl As New Collection

        ' input_copy keeps the starting inflation, option and term. The ALTINF and Connecticut
        ' branches can then add the original choice and take every offset from it, even after
        ' input has been changed by earlier steps.
        input_copy.Copy(input)

        ' Only Custom and Secure are handled here; any other product leaves the list empty until
        ' the Indiana, Custom_WISE and Connecticut passes below. Every pass reads input.Inflation
        ' after setting InflationTerm or InflationOption, relying on Inflation being derived from
        ' those two, and these writes are made on input itself rather than on input_copy.
        Select Case input.Product
            Case Product.Custom
                ' For a projection with an inflation already chosen, lists that inflation at each
                ' of the four terms, then an option four enum steps away at the same four terms,
                ' eight entries in all.
                If report = "INFPRO" Then
                    If Not input.Inflation = Enums.Inflation.None Then
                        ' Only the term changes here, so the first four entries share the chosen
                        ' option and differ only in term.
                        input.InflationTerm = InflationTerm.Years10
                        InfColl.Add(input.Inflation)

                        input.InflationTerm = InflationTerm.Years15
                        InfColl.Add(input.Inflation)

                        input.InflationTerm = InflationTerm.Years20
                        InfColl.Add(input.Inflation)

                        input.InflationTerm = InflationTerm.Lifetime
                        InfColl.Add(input.Inflation)
                        Dim Percent As Double
                        ' The last three characters of the enum name are taken as the percent,
                        ' e.g. B20Percent300 gives "300", which is implicitly converted to 300. A
                        ' name that does not end in three digits makes the conversion throw.
                        Percent = Right(input.Inflation.ToString, 3)
                        ' At 400 or below the option is raised four enum steps, above 400 it is
                        ' lowered four. For example, 300 moves up and 450 moves down, so the
                        ' second set lies on the other side of the chosen option.
                        If Percent <= 400 Then
                            ' Shifts from input's current option, which is still the starting one
                            ' here because only the term has been changed so far.
                            input.InflationOption = CType(input.InflationOption + 4, InflationOption)
                            ' The term is reset to Years10 because the first set left it at
                            ' Lifetime.
                            input.InflationTerm = InflationTerm.Years10
                            InfColl.Add(input.Inflation)

                            input.InflationTerm = InflationTerm.Years15
                            InfColl.Add(input.Inflation)

                            input.InflationTerm = InflationTerm.Years20
                            InfColl.Add(input.Inflation)

                            input.InflationTerm = InflationTerm.Lifetime
                            InfColl.Add(input.Inflation)
                        Else
                            input.InflationOption = CType(input.InflationOption - 4, InflationOption)
                            input.InflationTerm = InflationTerm.Years10
                            InfColl.Add(input.Inflation)

                            input.InflationTerm = InflationTerm.Years15
                            InfColl.Add(input.Inflation)

                            input.InflationTerm = InflationTerm.Years20
                            InfColl.Add(input.Inflation)

                            input.InflationTerm = InflationTerm.Lifetime
                            InfColl.Add(input.Inflation)
                        End If
                    Else
                        ' With no inflation chosen, a fixed set of eight B-series entries, the 200
                        ' and 400 names at each term, is offered instead.
                        InfColl.Add(Inflation.B10Percent200)
                        InfColl.Add(Inflation.B15Percent200)
                        InfColl.Add(Inflation.B20Percent200)
                        InfColl.Add(Inflation.BLTPercent200)

                        InfColl.Add(Inflation.B10Percent400)
                        InfColl.Add(Inflation.B15Percent400)
                        InfColl.Add(Inflation.B20Percent400)
                        InfColl.Add(Inflation.BLTPercent400)
                    End If
                ElseIf report = "ALTINF" Then
                    ' The comparison report always puts None first, ahead of the inflated choices.
                    InfColl.Add(Inflation.None)
                    If Not input.Inflation = Enums.Inflation.None Then
                        ' Comparing the string to a number converts it to a number. Each range
                        ' picks five entries spaced two enum steps apart around the original. The
                        ' original comes first below 150, second from 150 to under 200, third from
                        ' 200 to 400, fourth above 400 to 450 and last above 450 to 500. For
                        ' example, B20Percent300 gives option −4, −2, original, +2, +4. A percent
                        ' above 500 matches no range and leaves only None.
                        If Right(input.Inflation.ToString, 3) < 150 Then
                            ' input_copy.Inflation is the starting choice, added unchanged.
                            InfColl.Add(input_copy.Inflation)

                            ' Offsets are taken from input_copy rather than from input, so each
                            ' step lands a fixed distance from the original instead of building on
                            ' the previous step.
                            input.InflationOption = CType(input_copy.InflationOption + 2, InflationOption)
                            InfColl.Add(input.Inflation)

                            input.InflationOption = CType(input_copy.InflationOption + 4, InflationOption)
                            InfColl.Add(input.Inflation)

                            input.InflationOption = CType(input_copy.InflationOption + 6, InflationOption)
                            InfColl.Add(input.Inflation)

                            input.InflationOption = CType(input_copy.InflationOption + 8, InflationOption)
                            InfColl.Add(input.Inflation)

                        ElseIf Right(input.Inflation.ToString, 3) >= 150 And Right(input.Inflation.ToString, 3) < 200 Then
                            ' Starts two enum steps below the original so that the original sits
                            ' second.
                            input.InflationOption = CType(input_copy.InflationOption - 2, InflationOption)
                            InfColl.Add(input.Inflation)

                            InfColl.Add(input_copy.Inflation)

                            input.InflationOption = CType(input_copy.InflationOption + 2, InflationOption)
                            InfColl.Add(input.Inflation)

                            input.InflationOption = CType(input_copy.InflationOption + 4, InflationOption)
                            InfColl.Add(input.Inflation)

                            input.InflationOption = CType(input_copy.InflationOption + 6, InflationOption)
                            InfColl.Add(input.Inflation)

                        ElseIf Right(input.Inflation.ToString, 3) >= 200 And Right(input.Inflation.ToString, 3) <= 400 Then

                            ' The original sits in the middle here, two entries on either side.
                            input.InflationOption = CType(input_copy.InflationOption - 4, InflationOption)
                            InfColl.Add(input.Inflation)

                            input.InflationOption = CType(input_copy.InflationOption - 2, InflationOption)
                            InfColl.Add(input.Inflation)

                            InfColl.Add(input_copy.Inflation)

                            input.InflationOption = CType(input_copy.InflationOption + 2, InflationOption)
                            InfColl.Add(input.Inflation)

                            input.InflationOption = CType(input_copy.InflationOption + 4, InflationOption)
                            InfColl.Add(input.Inflation)

                        ElseIf Right(input.Inflation.ToString, 3) > 400 And Right(input.Inflation.ToString, 3) <= 450 Then

                            input.InflationOption = CType(input_copy.InflationOption - 6, InflationOption)
                            InfColl.Add(input.Inflation)

                            input.InflationOption = CType(input_copy.InflationOption - 4, InflationOption)
                            InfColl.Add(input.Inflation)

                            input.InflationOption = CType(input_copy.InflationOption - 2, InflationOption)
                            InfColl.Add(input.Inflation)

                            InfColl.Add(input_copy.Inflation)

                            input.InflationOption = CType(input_copy.InflationOption + 2, InflationOption)
                            InfColl.Add(input.Inflation)

                        ElseIf Right(input.Inflation.ToString, 3) > 450 And Right(input.Inflation.ToString, 3) <= 500 Then

                            ' Top range: all four extra entries lie below the original, which is
                            ' added last.
                            input.InflationOption = CType(input_copy.InflationOption - 8, InflationOption)
                            InfColl.Add(input.Inflation)

                            input.InflationOption = CType(input_copy.InflationOption - 6, InflationOption)
                            InfColl.Add(input.Inflation)

                            input.InflationOption = CType(input_copy.InflationOption - 4, InflationOption)
                            InfColl.Add(input.Inflation)

                            input.InflationOption = CType(input_copy.InflationOption - 2, InflationOption)
                            InfColl.Add(input.Inflation)

                            InfColl.Add(input_copy.Inflation)

                        End If
                    Else
                        ' With no inflation chosen, Connecticut gets five BLT entries from 100 to
                        ' 500, and other states get the 10 and 20 entries at 200 and 400.
                        If input.State <> Enums.State.Connecticut Then
                            InfColl.Add(Inflation.B10Percent200)
                            InfColl.Add(Inflation.B20Percent200)
                            InfColl.Add(Inflation.B10Percent400)
                            InfColl.Add(Inflation.B20Percent400)
                        Else
                            InfColl.Add(Inflation.BLTPercent100)
                            InfColl.Add(Inflation.BLTPercent200)
                            InfColl.Add(Inflation.BLTPercent300)
                            InfColl.Add(Inflation.BLTPercent400)
                            InfColl.Add(Inflation.BLTPercent500)
                        End If
                    End If
                End If
            Case Product.Secure
                ' Secure ignores the chosen inflation and offers a fixed list; None is put first
                ' only for the comparison report.
                If report = "ALTINF" Then InfColl.Add(Inflation.None)
                ' Connecticut drops the two N20 entries and keeps only the three NLT entries.
                If Not input.State = Enums.State.Connecticut Then InfColl.Add(Inflation.N20Percent300)
                If Not input.State = Enums.State.Connecticut Then InfColl.Add(Inflation.N20Percent500)
                InfColl.Add(Inflation.NLTPercent300)
                InfColl.Add(Inflation.NLTPercent400)
                InfColl.Add(Inflation.NLTPercent500)
        End Select
        ' Indiana replaces everything built above with a fixed list that begins with None for both
        ' report types. Secure gets the NLT entries, and every other product gets the BLT entries
        ' from 300 to 500 in steps of 50.
        If input.State = Enums.State.Indiana Then
            InfColl.Clear()
            If input.Product = Enums.Product.Secure Then
                InfColl.Add(Inflation.None)
                InfColl.Add(Inflation.NLTPercent300)
                InfColl.Add(Inflation.NLTPercent400)
                InfColl.Add(Inflation.NLTPercent500)
            Else
                InfColl.Add(Inflation.None)
                InfColl.Add(Inflation.BLTPercent300)
                InfColl.Add(Inflation.BLTPercent350)
                InfColl.Add(Inflation.BLTPercent400)
                InfColl.Add(Inflation.BLTPercent450)
                InfColl.Add(Inflation.BLTPercent500)
            End If
        End If
        ' Custom_WISE is not in the Select Case, so this block alone fills its list. Because it
        ' runs after the Indiana block, it also overrides Indiana's list for this product.
        If input.Product = Enums.Product.Custom_WISE Then
            InfColl.Clear()
            ' Same eight-entry projection as Custom: the four terms at the chosen option, then
            ' four at an option four steps up (at 400 or below) or down (above 400). There is no
            ' None branch, so the chosen inflation's name must end in a percent because Right is
            ' applied to it directly.
            If report = "INFPRO" Then
                input.InflationTerm = InflationTerm.Years10
                InfColl.Add(input.Inflation)

                input.InflationTerm = InflationTerm.Years15
                InfColl.Add(input.Inflation)

                input.InflationTerm = InflationTerm.Years20
                InfColl.Add(input.Inflation)

                input.InflationTerm = InflationTerm.Lifetime
                InfColl.Add(input.Inflation)
                Dim Percent As Double
                Percent = Right(input.Inflation.ToString, 3)
                If Percent <= 400 Then
                    ' Shifts from the starting option, since only the term has been changed above.
                    input.InflationOption = CType(input.InflationOption + 4, InflationOption)
                    input.InflationTerm = InflationTerm.Years10
                    InfColl.Add(input.Inflation)

                    input.InflationTerm = InflationTerm.Years15
                    InfColl.Add(input.Inflation)

                    input.InflationTerm = InflationTerm.Years20
                    InfColl.Add(input.Inflation)

                    input.InflationTerm = InflationTerm.Lifetime
                    InfColl.Add(input.Inflation)
                Else
                    input.InflationOption = CType(input.InflationOption - 4, InflationOption)
                    input.InflationTerm = InflationTerm.Years10
                    InfColl.Add(input.Inflation)

                    input.InflationTerm = InflationTerm.Years15
                    InfColl.Add(input.Inflation)

                    input.InflationTerm = InflationTerm.Years20
                    InfColl.Add(input.Inflation)

                    input.InflationTerm = InflationTerm.Lifetime
                    InfColl.Add(input.Inflation)
                End If
            ElseIf report = "ALTINF" Then
                ' Comparison windows for Custom_WISE hold four entries spaced two enum steps
                ' apart. The original sits first from 300 to 350, second above 350 to 400, third
                ' above 400 to 450 and fourth above 450 to 500. No None entry is added, and a
                ' percent outside 300 to 500 leaves the list empty.
                If Right(input.Inflation.ToString, 3) >= 300 And Right(input.Inflation.ToString, 3) <= 350 Then

                    ' The starting choice, added unchanged; the following steps are offsets from
                    ' input_copy.
                    InfColl.Add(input_copy.Inflation)

                    input.InflationOption = CType(input_copy.InflationOption + 2, InflationOption)
                    InfColl.Add(input.Inflation)

                    input.InflationOption = CType(input_copy.InflationOption + 4, InflationOption)
                    InfColl.Add(input.Inflation)

                    input.InflationOption = CType(input_copy.InflationOption + 6, InflationOption)
                    InfColl.Add(input.Inflation)

                ElseIf Right(input.Inflation.ToString, 3) > 350 And Right(input.Inflation.ToString, 3) <= 400 Then

                    input.InflationOption = CType(input_copy.InflationOption - 2, InflationOption)
                    InfColl.Add(input.Inflation)

                    InfColl.Add(input_copy.Inflation)

                    input.InflationOption = CType(input_copy.InflationOption + 2, InflationOption)
                    InfColl.Add(input.Inflation)

                    input.InflationOption = CType(input_copy.InflationOption + 4, InflationOption)
                    InfColl.Add(input.Inflation)

                ElseIf Right(input.Inflation.ToString, 3) > 400 And Right(input.Inflation.ToString, 3) <= 450 Then

                    input.InflationOption = CType(input_copy.InflationOption - 4, InflationOption)
                    InfColl.Add(input.Inflation)

                    input.InflationOption = CType(input_copy.InflationOption - 2, InflationOption)
                    InfColl.Add(input.Inflation)

                    InfColl.Add(input_copy.Inflation)

                    input.InflationOption = CType(input_copy.InflationOption + 2, InflationOption)
                    InfColl.Add(input.Inflation)

                ElseIf Right(input.Inflation.ToString, 3) > 450 And Right(input.Inflation.ToString, 3) <= 500 Then

                    input.InflationOption = CType(input_copy.InflationOption - 6, InflationOption)
                    InfColl.Add(input.Inflation)

                    input.InflationOption = CType(input_copy.InflationOption - 4, InflationOption)
                    InfColl.Add(input.Inflation)

                    input.InflationOption = CType(input_copy.InflationOption - 2, InflationOption)
                    InfColl.Add(input.Inflation)

                    InfColl.Add(input_copy.Inflation)

                End If
            End If



        End If
        ' CT Case
        If input.State = Enums.State.Connecticut And _
            report = "INFPRO" And _
            input.Product = Enums.Product.Custom Then
            ' Connecticut Custom projections are rebuilt with the same five-entry windows as the
            ' ALTINF branch instead of the eight term-based entries. input's term and option are
            ' first set back to the starting ones from input_copy, and the added offsets come from
            ' input_copy.
            InfColl.Clear()
            input.InflationTerm = input_copy.InflationTerm
            input.InflationOption = input_copy.InflationOption

            ' A chosen inflation gets the five-entry window around it; with none chosen, a fixed
            ' lifetime list follows.
            If Not input.Inflation = Enums.Inflation.None Then
                ' Same ranges as the ALTINF branch: below 150 the original comes first and four
                ' entries follow it, two enum steps apart.
                If Right(input.Inflation.ToString, 3) < 150 Then
                    InfColl.Add(input_copy.Inflation)

                    input.InflationOption = CType(input_copy.InflationOption + 2, InflationOption)
                    InfColl.Add(input.Inflation)

                    input.InflationOption = CType(input_copy.InflationOption + 4, InflationOption)
                    InfColl.Add(input.Inflation)

                    input.InflationOption = CType(input_copy.InflationOption + 6, InflationOption)
                    InfColl.Add(input.Inflation)

                    input.InflationOption = CType(input_copy.InflationOption + 8, InflationOption)
                    InfColl.Add(input.Inflation)

                ElseIf Right(input.Inflation.ToString, 3) >= 150 And Right(input.Inflation.ToString, 3) < 200 Then
                    input.InflationOption = CType(input_copy.InflationOption - 2, InflationOption)
                    InfColl.Add(input.Inflation)

                    InfColl.Add(input_copy.Inflation)

                    input.InflationOption = CType(input_copy.InflationOption + 2, InflationOption)
                    InfColl.Add(input.Inflation)

                    input.InflationOption = CType(input_copy.InflationOption + 4, InflationOption)
                    InfColl.Add(input.Inflation)

                    input.InflationOption = CType(input_copy.InflationOption + 6, InflationOption)
                    InfColl.Add(input.Inflation)

                ElseIf Right(input.Inflation.ToString, 3) >= 200 And Right(input.Inflation.ToString, 3) <= 400 Then

                    ' From 200 to 400 the original is placed third, with two entries below and two
                    ' above.
                    input.InflationOption = CType(input_copy.InflationOption - 4, InflationOption)
                    InfColl.Add(input.Inflation)

                    input.InflationOption = CType(input_copy.InflationOption - 2, InflationOption)
                    InfColl.Add(input.Inflation)

                    InfColl.Add(input_copy.Inflation)

                    input.InflationOption = CType(input_copy.InflationOption + 2, InflationOption)
                    InfColl.Add(input.Inflation)

                    input.InflationOption = CType(input_copy.InflationOption + 4, InflationOption)
                    InfColl.Add(input.Inflation)

                ElseIf Right(input.Inflation.ToString, 3) > 400 And Right(input.Inflation.ToString, 3) <= 450 Then

                    input.InflationOption = CType(input_copy.InflationOption - 6, InflationOption)
                    InfColl.Add(input.Inflation)

                    input.InflationOption = CType(input_copy.InflationOption - 4, InflationOption)
                    InfColl.Add(input.Inflation)

                    input.InflationOption = CType(input_copy.InflationOption - 2, InflationOption)
                    InfColl.Add(input.Inflation)

                    InfColl.Add(input_copy.Inflation)

                    input.InflationOption = CType(input_copy.InflationOption + 2, InflationOption)
                    InfColl.Add(input.Inflation)

                ElseIf Right(input.Inflation.ToString, 3) > 450 And Right(input.Inflation.ToString, 3) <= 500 Then

                    input.InflationOption = CType(input_copy.InflationOption - 8, InflationOption)
                    InfColl.Add(input.Inflation)

                    input.InflationOption = CType(input_copy.InflationOption - 6, InflationOption)
                    InfColl.Add(input.Inflation)

                    input.InflationOption = CType(input_copy.InflationOption - 4, InflationOption)
                    InfColl.Add(input.Inflation)

                    input.InflationOption = CType(input_copy.InflationOption - 2, InflationOption)
                    InfColl.Add(input.Inflation)

                    InfColl.Add(input_copy.Inflation)

                End If
            Else
                ' With no inflation chosen, None leads the list, followed by the BLT entries from
                ' 100 to 500.
                InfColl.Add(Inflation.None)

                InfColl.Add(Inflation.BLTPercent100)
                InfColl.Add(Inflation.BLTPercent200)
                InfColl.Add(Inflation.BLTPercent300)
                InfColl.Add(Inflation.BLTPercent400)
                InfColl.Add(Inflation.BLTPercent500)
            End If
        End If
        ' The list reflects only the last pass that matched: Connecticut Custom projection over
        ' Custom_WISE, which runs after Indiana, which in turn overrides the Select Case.
        Return InfColl
    End Function

    ''' <summary>
    ''' Gives the seventeen options named Percent100 through Percent500, ascending by the number in
    ''' their names. A new Collection is built on each call, so callers may change it without
    ''' affecting later calls.
    ''' </summary>
    Function getALLInflationOptions() As Collection
        Dim InfColl As New Collection
        InfColl.Add(InflationOption.Percent100)
        InfColl.Add(InflationOption.Percent125)
        InfColl.Add(InflationOption.Percent150)
        InfColl.Add(InflationOption.Percent175)
        InfColl.Add(InflationOption.Percent200)
        InfColl.Add(InflationOption.Percent225)
        InfColl.Add(InflationOption.Percent250)
        InfColl.Add(InflationOption.Percent275)
        InfColl.Add(InflationOption.Percent300)
        InfColl.Add(InflationOption.Percent325)
        InfColl.Add(InflationOption.Percent350)
        InfColl.Add(InflationOption.Percent375)
        InfColl.Add(InflationOption.Percent400)
        InfColl.Add(InflationOption.Percent425)
        InfColl.Add(InflationOption.Percent450)
        InfColl.Add(InflationOption.Percent475)
        InfColl.Add(InflationOption.Percent500)
        Return InfColl
    End Function

    ''' <summary>
    ''' Wisconsin is the only state that gets False; every other state, including any not named,
    ''' gets True.
    ''' </summary>
    Function canHaveSimpleInflation(ByVal state As State) As Boolean
        Return state <> Enums.State.Wisconsin
    End Function

    ''' <summary>
    ''' Gives True for every state passed in.
    ''' </summary>
    Function canHaveNon5Inflation(ByVal state As State) As Boolean
        Return True
    End Function


#End Region


End Module
