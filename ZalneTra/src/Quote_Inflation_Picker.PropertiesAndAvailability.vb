Partial Public Class Quote_Inflation_Picker
    Inherits DevExpress.XtraEditors.XtraForm

    Public Property ci As PrivoVex.Inputs

    ''' <summary>
    ''' The getter and setter only pass the value to and from the backing field, so any
    ''' InflationTerm value is stored without checks.
    ''' </summary>
    Public Property cPickedTerm As PrivoVex.Enums.InflationTerm
        Get
            Return mcPickedTerm
        End Get
        Set(ByVal value As PrivoVex.Enums.InflationTerm)
            mcPickedTerm = value
        End Set
    End Property

    ''' <summary>
    ''' Like the term properties, this stores whatever option it is given; checking that the option
    ''' is allowed is left to isInflationChoiceAvailable.
    ''' </summary>
    Public Property cPickedOption As PrivoVex.Enums.InflationOption
        Get
            Return mcPickedOption
        End Get
        Set(ByVal value As PrivoVex.Enums.InflationOption)
            mcPickedOption = value
        End Set
    End Property

    Public Property sPickedOption As PrivoVex.Enums.InflationOption
        Get
            Return msPickedOption
        End Get
        Set(ByVal value As PrivoVex.Enums.InflationOption)
            msPickedOption = value
        End Set
    End Property

    Public Property sPickedTerm As PrivoVex.Enums.InflationTerm
        Get
            Return msPickedTerm
        End Get
        Set(ByVal value As PrivoVex.Enums.InflationTerm)
            msPickedTerm = value
        End Set
    End Property

    ''' <summary>
    ''' ci, si and re are public auto-properties with no default, so they stay Nothing until a
    ''' caller sets them.
    ''' </summary>
    Public Property si As PrivoVex.Inputs
    Public Property re As PrivoVex

    ''' <summary>
    ''' Takes the last three characters of the option's enum name as basis points, so Percent300
    ''' gives 300 / 10000 = 0.03, which the "0.00%" format shows as "3.00%"; a name not ending in
    ''' three digits makes CDec throw.
    ''' </summary>
    Private Function getInflationPercentText(ByVal o As PrivoVex.Enums.InflationOption) As String
        Return Format((CDec(Microsoft.VisualBasic.Right(o.ToString, 3)) / CDec(10000)), "0.00%")
    End Function

    ''' <summary>
    ''' Custom and Custom_WISE accept every term and option; Secure accepts Lifetime with 300, 400
    ''' or 500, Years20 with 300 or 500, and None with any option. Any other product or term, or an
    ''' option missing from an inner Select, reaches the final Return False, so Secure, Years20,
    ''' Percent400 is unavailable.
    ''' </summary>
    Private Function isInflationChoiceAvailable(ByVal s As PrivoVex.Enums.State, ByVal p As PrivoVex.Enums.Product, ByVal t As PrivoVex.Enums.InflationTerm, ByVal o As PrivoVex.Enums.InflationOption) As Boolean
        ' A VB Select never falls through between Case blocks, so an inner Select that finds no
        ' match leaves the outer Select rather than trying another term.
        Select Case p
            Case PrivoVex.Enums.Product.Custom
                Return True
            Case PrivoVex.Enums.Product.Custom_WISE
                Return True
            Case PrivoVex.Enums.Product.Secure
                Select Case t
                    Case PrivoVex.Enums.InflationTerm.Lifetime
                        Select Case o
                            Case PrivoVex.Enums.InflationOption.Percent300
                                Return True
                            Case PrivoVex.Enums.InflationOption.Percent400
                                Return True
                            Case PrivoVex.Enums.InflationOption.Percent500
                                Return True
                        End Select
                    Case PrivoVex.Enums.InflationTerm.Years20
                        Select Case o
                            Case PrivoVex.Enums.InflationOption.Percent300
                                Return True
                            Case PrivoVex.Enums.InflationOption.Percent500
                                Return True
                        End Select
                    ' With no inflation term the option value is not checked at all.
                    Case PrivoVex.Enums.InflationTerm.None
                        Return True
                End Select
        End Select

        Return False
    End Function

    Private Function getYoungestAge(ByVal state As PrivoVex.Enums.State, ByVal t As PrivoVex.Enums.InflationTerm, ByVal o As PrivoVex.Enums.InflationOption) As Integer
        ' The lookup goes through re, so re must be assigned before any youngest age or premium
        ' colour is asked for, or this line throws a NullReferenceException.
        Dim age As Integer = re.getPartnershipYoungestAge(state, t, o)
        ' Only a result of exactly 18 is raised to 30; every other age returned by the lookup
        ' passes through unchanged, so 18 shows as 30 while 40 stays 40.
        If age = 18 Then
            age = 30
        End If
        Return age
    End Function

    Private Function getYoungestAgeText(ByVal state As PrivoVex.Enums.State, ByVal p As PrivoVex.Enums.Product, ByVal t As PrivoVex.Enums.InflationTerm, ByVal o As PrivoVex.Enums.InflationOption) As String
        ' Custom_WISE options whose enum value is below 9 are rejected here before
        ' isInflationChoiceAvailable, which would otherwise report every Custom_WISE choice as
        ' available.
        If p = PrivoVex.Enums.Product.Custom_WISE AndAlso o < 9 Then
            Return "n/a"
        End If
        ' The age is fetched before availability is tested, so re is queried even for cells that
        ' end up as "n/a".
        Dim i As Integer = getYoungestAge(state, t, o)
        ' An available choice shows the number and an unavailable one shows "n/a", matching the
        ' Green and Red results of getColor for the same arguments.
        If isInflationChoiceAvailable(state, p, t, o) = True Then
            Return i.ToString
        Else
            Return "n/a"
        End If
    End Function

    ''' <summary>
    ''' Returns a colour name as a string rather than a Color, so callers must map "Green" and "Red"
    ''' themselves; it applies the same Custom_WISE cutoff as getYoungestAgeText so colour and age
    ''' text agree.
    ''' </summary>
    Private Function getColor(ByVal s As PrivoVex.Enums.State, ByVal p As PrivoVex.Enums.Product, ByVal t As PrivoVex.Enums.InflationTerm, ByVal o As PrivoVex.Enums.InflationOption) As String
        If p = PrivoVex.Enums.Product.Custom_WISE AndAlso o < 9 Then
            Return "Red"
        End If
        If isInflationChoiceAvailable(s, p, t, o) = True Then
            Return "Green"
        Else
            Return "Red"
        End If
    End Function

    ''' <summary>
    ''' Unlike getColor, this takes an age and does not apply the Custom_WISE cutoff below 9, so
    ''' such a choice can be coloured here even though its age text is "n/a".
    ''' </summary>
    Private Function getPremiumColor(ByVal s As PrivoVex.Enums.State, ByVal p As PrivoVex.Enums.Product, ByVal a As Integer, ByVal t As PrivoVex.Enums.InflationTerm, ByVal o As PrivoVex.Enums.InflationOption) As String
        ' Availability is checked first, so an unavailable choice is Red whether or not the state
        ' has a partnership.
        If isInflationChoiceAvailable(s, p, t, o) = False Then Return "Red"
        ' In a partnership state the age a is verified against Partnership.Yes for this term and
        ' option; Err.None gives Green and any other error gives Yellow. For example, an available
        ' choice whose verification returns an error is Yellow.
        If re.isPartnershipState(s) Then
            If re.VerifyPartnership(s, a, PrivoVex.Enums.Partnership.Yes, t, o) = PrivoVex.Err.None Then Return "Green"
            Return "Yellow"
        End If
        ' White is returned only for an available choice in a state that is not a partnership
        ' state, where eligibility is not checked.
        Return "White"
    End Function
End Class
