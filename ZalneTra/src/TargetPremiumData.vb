''' <summary>
''' used to send target premium data to the rate engine
''' </summary>
Public Class TargetPremiumData
    ''' <summary>
    ''' Each of the c, s and t pairs keeps one premium and the payment mode it is expressed in; the
    ''' premiums start at 2000, 2000 and 4000.
    ''' </summary>
    Private mcPremium As Decimal = 2000
    Private msPremium As Decimal = 2000
    Private mtPremium As Decimal = 4000
    Private mQt As MoORateEngine.Enums.QuoteType
    Private mTargetPremiumOption As TargetPremiumOptionEnum

    ''' <summary>
    ''' All modes start as Annual, so the default premiums are annual amounts until a mode setter
    ''' rescales them.
    ''' </summary>
    Private mcMode As MoORateEngine.Enums.Mode = MoORateEngine.Enums.Mode.Annual
    Private msMode As MoORateEngine.Enums.Mode = MoORateEngine.Enums.Mode.Annual
    Private mtMode As MoORateEngine.Enums.Mode = MoORateEngine.Enums.Mode.Annual

    ''' <summary>
    ''' Returns the share of the annual premium paid per installment, and 1 for Annual or any
    ''' unlisted mode.
    ''' </summary>
    Private Function getModeFactor(ByVal m As MoORateEngine.Enums.Mode) As Decimal
        Select Case m
            Case MoORateEngine.Enums.Mode.Annual
                Return 1
            Case MoORateEngine.Enums.Mode.SemiAnnual
                Return 0.51
            Case MoORateEngine.Enums.Mode.Quarterly
                Return 0.26
            Case MoORateEngine.Enums.Mode.Monthly
                Return 0.09
            Case Else
                Return 1
        End Select
    End Function

    Public Property cMode() As MoORateEngine.Enums.Mode
        Get
            Return mcMode
        End Get
        Set(ByVal value As MoORateEngine.Enums.Mode)
            ' Values other than the four listed modes are ignored, leaving both the premium and
            ' the mode unchanged.
            If value = MoORateEngine.Enums.Mode.Annual _
            Or value = MoORateEngine.Enums.Mode.SemiAnnual _
            Or value = MoORateEngine.Enums.Mode.Quarterly _
            Or value = MoORateEngine.Enums.Mode.Monthly Then
                ' Dividing by the old mode's factor gives the annual amount, which is then scaled
                ' to the new mode. For example, 2000 Annual set to Monthly gives 2000 / 1 * 0.09 =
                ' 180, and setting Annual again gives 180 / 0.09 = 2000. The mode must be assigned
                ' after this line, because the division needs the old mode's factor.
                mcPremium = (mcPremium / getModeFactor(mcMode)) * getModeFactor(value)
                mcMode = value
            End If
        End Set
    End Property

    Public Property sMode() As MoORateEngine.Enums.Mode
        Get
            Return msMode
        End Get
        Set(ByVal value As MoORateEngine.Enums.Mode)
            If value = MoORateEngine.Enums.Mode.Annual _
            Or value = MoORateEngine.Enums.Mode.SemiAnnual _
            Or value = MoORateEngine.Enums.Mode.Quarterly _
            Or value = MoORateEngine.Enums.Mode.Monthly Then
                ' Same conversion as cMode, applied to the s premium and mode.
                msPremium = (msPremium / getModeFactor(msMode)) * getModeFactor(value)
                msMode = value
            End If
        End Set
    End Property

    Public Property tMode() As MoORateEngine.Enums.Mode
        Get
            Return mtMode
        End Get
        Set(ByVal value As MoORateEngine.Enums.Mode)
            If value = MoORateEngine.Enums.Mode.Annual _
            Or value = MoORateEngine.Enums.Mode.SemiAnnual _
            Or value = MoORateEngine.Enums.Mode.Quarterly _
            Or value = MoORateEngine.Enums.Mode.Monthly Then
                ' Same conversion as cMode, applied to the t premium and mode.
                mtPremium = (mtPremium / getModeFactor(mtMode)) * getModeFactor(value)
                mtMode = value
            End If
        End Set
    End Property

    Public Property cPremium() As Decimal
        Get
            ' Rounds only when read, so mode changes keep working on the unrounded value. For
            ' example, 1234.565 is returned as 1234.57.
            Return Math.Round(mcPremium, 2, MidpointRounding.AwayFromZero)
        End Get
        Set(ByVal value As Decimal)
            ' The value is stored as given and taken to be in the current cMode, without any
            ' rescaling.
            mcPremium = value
        End Set
    End Property

    Public Property sPremium() As Decimal
        Get
            Return Math.Round(msPremium, 2, MidpointRounding.AwayFromZero)
        End Get
        Set(ByVal value As Decimal)
            msPremium = value
        End Set
    End Property

    Public Property tPremium() As Decimal
        Get
            Return Math.Round(mtPremium, 2, MidpointRounding.AwayFromZero)
        End Get
        Set(ByVal value As Decimal)
            mtPremium = value
        End Set
    End Property

    Public Property qt() As MoORateEngine.Enums.QuoteType
        Get
            Return mQt
        End Get
        Set(ByVal value As MoORateEngine.Enums.QuoteType)
            mQt = value
        End Set
    End Property

    Public Enum TargetPremiumOptionEnum
        Disabled
        Clients
        Combined
    End Enum
    ''' <summary>
    ''' Only stored here, with no effect on the premiums or modes in this class.
    ''' </summary>
    Public Property targetPremiumOption() As TargetPremiumOptionEnum
        Get
            Return mTargetPremiumOption
        End Get
        Set(ByVal value As TargetPremiumOptionEnum)
            mTargetPremiumOption = value
        End Set
    End Property
End Class
