Imports System.IO
Imports System.IO.Compression
Imports System.Xml.Serialization

''' <summary>
''' Rates Engine version 2 (Needed for easy rate updates AFTER shipping for the initial source)
''' </summary>
Partial Public Class MoORateEngine
    Implements IDisposable

    ''' <summary>
    ''' Holds the manifest resource name that LoadStateRates built last, for example
    ''' "ZalneTra.LTC13DataSet_NY.xml" for the key "NY". readzipresource opens the stream by this
    ''' exact name, so every rate set embedded in the assembly must follow the same naming pattern.
    ''' </summary>
    Private RatesStream As String = ""

    ''' <summary>
    ''' The rate tables in memory, shared by every get* lookup below. LoadStateRates replaces the
    ''' whole object when it switches to another state key, so all factors for one Calculate call
    ''' come from the one set loaded at the start of that call.
    ''' </summary>
    Private LTC13DataSet As LTC13DataSet

    ''' <summary>
    ''' Top application age for the Universal product only. Verify2 caps the other four products at
    ''' 79.
    ''' </summary>
    Const FINAL_AGE As Integer = 87
    ''' <summary>
    ''' Every age up to and including this value shares the age key "18" in getAgeKey, so all of
    ''' those ages price from the same rate row.
    ''' </summary>
    Const START_AGE As Integer = 35
    Const COUNT_AGE As Integer = 53
    ''' <summary>
    ''' The highest index in the state-indexed arrays. The State enum runs from Alabama (0) to
    ''' Virgin_Islands (51), so an array declared with this bound has 52 slots, one for each enum
    ''' member.
    ''' </summary>
    Const COUNT_STATE As Integer = 51
    ''' <summary>
    ''' Indexed directly by Enums.State. Verify2 rejects a quote whose slot is False before it
    ''' checks any other rule. InitStates fills it from the constructor.
    ''' </summary>
    Public StatesEnabled(COUNT_STATE) As Boolean


    ''' <summary>
    ''' Releases the loaded rate tables and clears the field that holds them.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        If Not LTC13DataSet Is Nothing Then
            LTC13DataSet.Dispose()
            LTC13DataSet = Nothing
        End If
    End Sub

#Region " State Keys "
    ''' <summary>
    ''' Maps a state to the key that picks both the embedded resource file and the Base table rows.
    ''' Only California, Florida, New York and Montana have their own sets. Every other state,
    ''' Connecticut included, prices from the shared "NA" set.
    ''' </summary>
    Private Function getBaseStateKey(ByVal state As Enums.State) As String
        Select Case state
            Case Enums.State.California : Return "CA"
            Case Enums.State.Florida : Return "FL"
            Case Enums.State.New_York : Return "NY"
            Case Enums.State.Montana : Return "MT"
            Case Else : Return "NA"
        End Select
    End Function
    ''' <summary>
    ''' Key prefix for Inflation table rows. Florida is not listed here, so a Florida quote loads
    ''' the "FL" resource but finds its inflation rows under the "NA" prefix inside it.
    ''' </summary>
    Private Function getInflationStateKey(ByVal state As Enums.State) As String
        Select Case state
            Case Enums.State.California : Return "CA"
            Case Enums.State.New_York : Return "NY"
            Case Enums.State.Montana : Return "MT"
            Case Else : Return "NA"
        End Select
    End Function
    ''' <summary>
    ''' Key prefix for Rop table rows. Montana falls to "NA" here, although its base tables load
    ''' under "MT".
    ''' </summary>
    Private Function getRopStateKey(ByVal state As Enums.State) As String
        Select Case state
            Case Enums.State.California : Return "CA"
            Case Enums.State.Florida : Return "FL"
            Case Enums.State.New_York : Return "NY"
            Case Else : Return "NA"
        End Select
    End Function
    ''' <summary>
    ''' Only New York maps to its own key. Every other state gives "NA".
    ''' </summary>
    Private Function getMiscStateKey(ByVal state As Enums.State) As String
        Select Case state
            Case Enums.State.New_York : Return "NY"
            Case Else : Return "NA"
        End Select
    End Function
#End Region

#Region " Load Rates "
    ''' <summary>
    ''' Loads the compressed rate set for a state key, and does nothing when the key matches the one
    ''' loaded last. The Static local keeps that key between calls on this instance, so repeated
    ''' quotes for one state skip the decompress-and-parse work. A new key builds a fresh
    ''' LTC13DataSet.
    ''' </summary>
    Private Sub LoadStateRates(ByVal StateKey As String)
        Static CurrentState As String = ""


        ' The cache check. For example, two New York quotes in a row load the "NY" resource only
        ' once.
        If CurrentState = StateKey Then Exit Sub
        CurrentState = StateKey

        ' For example, StateKey "CA" gives the resource name "ZalneTra.LTC13DataSet_CA.xml".
        RatesStream = String.Format("ZalneTra.LTC13DataSet_{0}.xml", StateKey)

        ' A fresh DataSet is created before reading, so rows from the state loaded before cannot
        ' mix with the new ones. readzipresource clears this field before it reads, so the field
        ' must already be assigned here.
        LTC13DataSet = New LTC13DataSet
        LTC13DataSet.Clear()
        readzipresource(RatesStream, LTC13DataSet)

    End Sub

    ''' <summary>
    ''' Writes a DataSet as gzip-compressed XML to a file, the same format that readzip and
    ''' readzipresource read back. FileMode.CreateNew throws if the file already exists, so an
    ''' existing table file is never overwritten.
    ''' </summary>
    Private Sub writezip(ByVal filename As String, ByVal ds As LTC13DataSet)
        Using fs As New FileStream(filename, FileMode.CreateNew, FileAccess.Write, FileShare.Write)
            Using csw As New GZipStream(fs, CompressionMode.Compress)
                ds.WriteXml(csw)
            End Using
        End Using
    End Sub

    ''' <summary>
    ''' Reads gzip-compressed XML from a file on disk into the given DataSet and returns that same
    ''' instance. ReadXml merges into whatever rows the DataSet already holds, so a caller that
    ''' wants only the file's contents must pass an empty set.
    ''' </summary>
    Private Function readzip(ByVal filename As String, ByVal ds As LTC13DataSet) As LTC13DataSet
        Using fs As New FileStream(filename, FileMode.Open, FileAccess.Read, FileShare.Read)
            Using csr As New GZipStream(fs, CompressionMode.Decompress)
                ds.ReadXml(csr)
            End Using
        End Using
        Return ds
    End Function
    ''' <summary>
    ''' Reads a gzip-compressed XML resource embedded in this assembly into ds and returns ds. The
    ''' resource name must match exactly, including the namespace prefix that LoadStateRates builds.
    ''' </summary>
    Private Function readzipresource(ByVal resourcename As String, ByVal ds As LTC13DataSet) As LTC13DataSet
        LTC13DataSet.Clear()
        ' GetManifestResourceStream returns Nothing when no resource has the given name. The
        ' GZipStream constructor then throws, so a state key with no matching resource ends in an
        ' exception from the constructor or from Calculate.
        Using fs As Stream = Me.GetType.Assembly.GetManifestResourceStream(resourcename)
            Using csr As New GZipStream(fs, CompressionMode.Decompress)
                ds.ReadXml(csr)
            End Using
        End Using
        Return ds
    End Function
#End Region

#Region "Get"
    ''' <summary>
    ''' Misc-table factors like this one live in a single row, Misc(0). Each column name is the
    ''' enum's type name followed by the member name, so Partners.OneInsured reads the column
    ''' "PartnersOneInsured". The simple Misc lookups below all use this pattern, so a new enum
    ''' member needs a matching column in every state's Misc table.
    ''' </summary>
    Private Function getPartnersFactor(ByVal StateKey As String, ByVal Partners As Enums.Partners) As Decimal
        Return LTC13DataSet.Misc(0).Item(TypeName(Partners) & Partners.ToString)
    End Function
    ''' <summary>
    ''' Reads a column such as "AssociationDiscountPercent5". SetupVerify turns ReallyNone into None
    ''' before Calculate gets here, so Calculate never looks up a ReallyNone column.
    ''' </summary>
    Private Function getAssociationDiscountFactor(ByVal StateKey As String, ByVal AssociationDiscount As Enums.AssociationDiscount) As Decimal
        Return LTC13DataSet.Misc(0).Item(TypeName(AssociationDiscount) & AssociationDiscount.ToString)
    End Function
    ''' <summary>
    ''' Reads a column such as "CommonEmployerDiscountNone". Calculate multiplies this factor into
    ''' ModalDistribution, so it scales every layer's modal amount rather than adding a layer of its
    ''' own.
    ''' </summary>
    Private Function getCommonEmployerDiscountFactor(ByVal StateKey As String, ByVal CommonEmployerDiscount As Enums.CommonEmployerDiscount) As Decimal
        Return LTC13DataSet.Misc(0).Item(TypeName(CommonEmployerDiscount) & CommonEmployerDiscount.ToString)
    End Function
    ''' <summary>
    ''' Same pattern, for example "ProducerDiscountPercent5". Like the other discounts, it enters
    ''' ModalDistribution rather than the layered total.
    ''' </summary>
    Private Function getProducerDiscountFactor(ByVal StateKey As String, ByVal ProducerDiscount As Enums.ProducerDiscount) As Decimal
        Return LTC13DataSet.Misc(0).Item(TypeName(ProducerDiscount) & ProducerDiscount.ToString)
    End Function
    ''' <summary>
    ''' Reads a column such as "RateclassClassI". For the bracketed member [Select], ToString gives
    ''' "Select", so the column is "RateclassSelect".
    ''' </summary>
    Private Function getRateclassFactor(ByVal StateKey As String, ByVal Rateclass As Enums.Rateclass) As Decimal
        Return LTC13DataSet.Misc(0).Item(TypeName(Rateclass) & Rateclass.ToString)
    End Function
    ''' <summary>
    ''' Reads a column such as "ModeMonthly". Calculate divides this loading by the payments per
    ''' year from getModalFrequencyFactors to build ModalDistribution.
    ''' </summary>
    Private Function getModeFactor(ByVal StateKey As String, ByVal Mode As Enums.Mode) As Decimal
        Return LTC13DataSet.Misc(0).Item(TypeName(Mode) & Mode.ToString)
    End Function
    ''' <summary>
    ''' Only Male maps to "M". Female and Sex.None both fall to "F", so a quote with no sex set is
    ''' priced on the female rows.
    ''' </summary>
    Private Function getSexKey(ByVal Sex As Enums.Sex) As String
        Select Case Sex
            Case Enums.Sex.Male : Return "M"
            Case Else : Return "F"
        End Select
    End Function
    ''' <summary>
    ''' Returns the base premium per unit of monthly benefit. The row id joins the state key, the
    ''' four-digit duration and the sex, and the column is the age. For example, state "NA",
    ''' duration "1080", Male and age 50 give row "NA1080M" and column "Age50". A typed FindBy
    ''' returns Nothing for a missing row, so a duration the table does not hold makes .Item throw.
    ''' </summary>
    Private Function getBaseRate(ByVal StateKey As String, ByVal AgeKey As String, ByVal SexKey As String, ByVal DurationKey As String) As Decimal
        Dim ColumnKey As String = "Age" & AgeKey
        Dim BaseKey As String = StateKey & DurationKey & SexKey
        Return LTC13DataSet.Base.FindById(BaseKey).Item(ColumnKey)
    End Function
    ''' <summary>
    ''' Elimination-period factor, for example the column "ElimDays90". Calculate uses it to
    ''' multiply the running annual total.
    ''' </summary>
    Private Function getElimFactor(ByVal StateKey As String, ByVal Elim As Enums.Elim) As Decimal
        Return LTC13DataSet.Misc(0).Item(TypeName(Elim) & Elim.ToString)
    End Function
    ''' <summary>
    ''' Inflation rider factor from the Inflation table, keyed by parts of the enum member's name.
    ''' For BLTPercent300 with state "NA", age key "50" and "M", the column is "Percent300" and the
    ''' row is "NA50M" &amp; "B" &amp; "LT" = "NA50MBLT". A B20 member gives "20" from the same Mid
    ''' call. The member names must therefore keep this layout: one letter, a two-character term,
    ''' "Percent", then three digits.
    ''' </summary>
    Private Function getInflationFactor(ByVal stateabbr As String, ByVal AgeKey As String, ByVal SexKey As String, ByVal Inflation As Enums.Inflation, ByVal product As Enums.Product) As Decimal
        ' No inflation gives a factor of 1, which adds a zero layer in Calculate. The table holds
        ' no row for None.
        If Inflation = Enums.Inflation.None Then Return 1

        Dim colname As String = "Percent" & Right(Inflation.ToString, 3)
        Dim inflationkey As String = stateabbr & AgeKey & SexKey & Left(Inflation.ToString, 1) & Mid(Inflation.ToString, 2, 2)
        Dim f As Decimal = LTC13DataSet.Inflation.FindById(inflationkey).Item(colname)
        ' Both WISE products take a 3% load on the table factor. For example, a table value of
        ' 1.50 becomes 1.545.
        If product = Enums.Product.Custom_WISE OrElse product = MoORateEngine.Enums.Product.Secure_WISE Then
            f *= 1.03D
        End If

        Return f

    End Function
    ''' <summary>
    ''' Non-forfeiture factor by state and age. Calculate passes the key "NA", so the row is, for
    ''' example, "NA50" and the column is "NfoYes" or "NfoNone".
    ''' </summary>
    Private Function getNfoFactor(ByVal StateKey As String, ByVal AgeKey As String, ByVal Nfo As Enums.Nfo) As Decimal
        Dim ColumnKey As String = TypeName(Nfo) & Nfo.ToString
        Dim NfoKey As String = StateKey & AgeKey
        Return LTC13DataSet.Nfo.FindById(NfoKey).Item(ColumnKey)
    End Function
    ''' <summary>
    ''' Return-of-premium factor by state, age and sex, for example row "CA50F" and column
    ''' "RopBeforeAge65". The state part comes from getRopStateKey, not from the base key.
    ''' </summary>
    Private Function getRopFactor(ByVal StateKey As String, ByVal AgeKey As String, ByVal SexKey As String, ByVal Rop As Enums.Rop) As Decimal
        Dim ColumnKey As String = TypeName(Rop) & Rop.ToString
        Dim RopKey As String = StateKey & AgeKey & SexKey
        Return LTC13DataSet.Rop.FindById(RopKey).Item(ColumnKey)
    End Function
    ''' <summary>
    ''' Limited-pay factor by age, for example row "NA50" and column "LpoPay20". SetupVerify forces
    ''' Lifetime for all four non-Universal products, so those products always read "LpoLifetime".
    ''' </summary>
    Private Function getLpoFactor(ByVal StateKey As String, ByVal AgeKey As String, ByVal Lpo As Enums.Lpo) As Decimal
        Dim ColumnKey As String = TypeName(Lpo) & Lpo.ToString
        Dim LpoKey As String = StateKey & AgeKey
        Return LTC13DataSet.Lpo.FindById(LpoKey).Item(ColumnKey)
    End Function
    ''' <summary>
    ''' When the waiver is chosen, its price depends on the elimination period: Yes with Days90
    ''' reads "HhcElimWaiverYesElimDays90". Without the waiver, the flat column "HhcElimWaiverNone"
    ''' is read.
    ''' </summary>
    Private Function getHhcElimWaiverFactor(ByVal StateKey As String, ByVal HhcElimWaiver As Enums.HhcElimWaiver, ByVal Elim As Enums.Elim) As Decimal
        If HhcElimWaiver = Enums.HhcElimWaiver.Yes Then
            Return LTC13DataSet.Misc(0).Item(TypeName(HhcElimWaiver) & HhcElimWaiver.ToString & TypeName(Elim) & Elim.ToString)
        Else
            Return LTC13DataSet.Misc(0).Item(TypeName(HhcElimWaiver) & HhcElimWaiver.ToString)
        End If
    End Function
    ''' <summary>
    ''' Survivorship factor, for example the column "SurvivorshipDays2880".
    ''' </summary>
    Private Function getSurvivorshipFactor(ByVal StateKey As String, ByVal Survivorship As Enums.Survivorship) As Decimal
        Return LTC13DataSet.Misc(0).Item(TypeName(Survivorship) & Survivorship.ToString)
    End Function
    ''' <summary>
    ''' Security factor, for example "SecurityYes". SetupVerify sets None for Connecticut and New
    ''' York, so those states always read "SecurityNone".
    ''' </summary>
    Private Function getSecurityFactor(ByVal StateKey As String, ByVal Security As Enums.Security) As Decimal
        Return LTC13DataSet.Misc(0).Item(TypeName(Security) & Security.ToString)
    End Function
    ''' <summary>
    ''' Joint waiver-of-premium factor, read from "JointWopYes" or "JointWopNone".
    ''' </summary>
    Private Function getJointWopFactor(ByVal StateKey As String, ByVal JointWop As Enums.JointWop) As Decimal
        Return LTC13DataSet.Misc(0).Item(TypeName(JointWop) & JointWop.ToString)
    End Function
    ''' <summary>
    ''' The home care factor combines the care level and the benefit percentage in one column. For
    ''' example, Professional at 75% reads "HhcProfessionalHhcOptionPercent75".
    ''' </summary>
    Private Function getHhcFactor(ByVal StateKey As String, ByVal Hhc As Enums.Hhc, ByVal HhcOption As Enums.HhcOption) As Decimal
        Return LTC13DataSet.Misc(0).Item(TypeName(Hhc) & Hhc.ToString & TypeName(HhcOption) & HhcOption.ToString)
    End Function
    ''' <summary>
    ''' Assisted-living factor, for example the column "AlfOptionPercent80".
    ''' </summary>
    Private Function getAlfFactor(ByVal StateKey As String, ByVal AlfOption As Enums.AlfOption) As Decimal
        Return LTC13DataSet.Misc(0).Item(TypeName(AlfOption) & AlfOption.ToString)
    End Function
    ''' <summary>
    ''' Cash benefit factor. No cash reads the flat column "CashNone". With cash, the column also
    ''' carries the home care percentage, for example "CashPercent30HhcOptionPercent50".
    ''' </summary>
    Private Function getCashFactor(ByVal StateKey As String, ByVal state As Enums.State, ByVal Cash As Enums.Cash, ByVal HhcOption As Enums.HhcOption) As Decimal
        If Cash = Enums.Cash.None Then Return LTC13DataSet.Misc(0).Item(TypeName(Cash) & Cash.ToString)

        Select Case state
            ' Connecticut adds 0.13 to the table factor, so a table value of 1.20 becomes 1.33
            ' there. CDec converts the Object cell first so the addition is done in Decimal.
            Case Enums.State.Connecticut : Return CDec(LTC13DataSet.Misc(0).Item(TypeName(Cash) & Cash.ToString & TypeName(HhcOption) & HhcOption.ToString)) + 0.13D
            Case Else : Return LTC13DataSet.Misc(0).Item(TypeName(Cash) & Cash.ToString & TypeName(HhcOption) & HhcOption.ToString)
        End Select


    End Function
    ''' <summary>
    ''' Shared-care factor. When shared care is chosen, the price depends on a period bucket taken
    ''' from the duration in days; for example, a duration of 1500 reads "SharedCarePeriodDays1440".
    ''' Without it, the flat column "SharedCareNone" is read.
    ''' </summary>
    Private Function getSharedCareFactor(ByVal StateKey As String, ByVal SharedCare As Enums.SharedCare, ByVal Duration As Decimal) As Decimal
        If SharedCare = Enums.SharedCare.Yes Then
            Dim aSharedCarePeriod As Enums.SharedCarePeriod = getSpouseSharedCarePeriod(StateKey, Duration)
            Return LTC13DataSet.Misc(0).Item(TypeName(aSharedCarePeriod) & aSharedCarePeriod.ToString)
        Else
            Return LTC13DataSet.Misc(0).Item(TypeName(SharedCare) & SharedCare.ToString)
        End If
    End Function
    ''' <summary>
    ''' Buckets a duration in days down to the nearest listed period, with 720 as the floor. For
    ''' example, 1000 days gives Days720, 1080 gives Days1080, 2500 gives Days2160, and anything
    ''' from 2880 up gives Days2880. A duration of 0 also lands in Days720.
    ''' </summary>
    Private Function getSpouseSharedCarePeriod(ByVal StateKey As String, ByVal Duration As Decimal) As Enums.SharedCarePeriod
        Select Case Duration
            Case Is < 1080 : Return Enums.SharedCarePeriod.Days720
            Case Is < 1440 : Return Enums.SharedCarePeriod.Days1080
            Case Is < 1800 : Return Enums.SharedCarePeriod.Days1440
            Case Is < 2160 : Return Enums.SharedCarePeriod.Days1800
            Case Is < 2880 : Return Enums.SharedCarePeriod.Days2160
            Case Else : Return Enums.SharedCarePeriod.Days2880
        End Select
    End Function
#End Region

#Region "Calculate"
    ''' <summary>
    ''' Payments per year for each mode. Calculate divides an annual layer by this to get a
    ''' per-payment amount and multiplies back to annualize it. An unexpected mode is treated as
    ''' annual.
    ''' </summary>
    Private Function getModalFrequencyFactors(ByVal StateKey As String, ByVal Mode As Enums.Mode) As Decimal
        Select Case Mode
            Case Enums.Mode.Annual : Return 1
            Case Enums.Mode.SemiAnnual : Return 2
            Case Enums.Mode.Quarterly : Return 4
            Case Enums.Mode.Monthly : Return 12
            Case Else : Return 1
        End Select
    End Function
    ''' <summary>
    ''' Age key for rate rows. Every age up to START_AGE shares the key "18", so age 33 gives "18"
    ''' while age 50 gives "50". The rate tables therefore need a row keyed 18 plus one for each age
    ''' above START_AGE that is quoted.
    ''' </summary>
    Private Function getAgeKey(ByVal age As Integer) As String
        If age <= START_AGE Then age = 18
        Return age.ToString
    End Function
    ''' <summary>
    ''' Benefit duration in days, using 30-day months and 360-day years. With UseMLB it is the
    ''' policy limit spread over the monthly benefit, rounded up: 150000 at 3000 gives 1500 days,
    ''' and 100000 at 3000 gives exactly 1000. Otherwise the enum's numeric value is the number of
    ''' years, so Years3 gives 1080.
    ''' </summary>
    Private Function getDurationFactor(ByVal benefitperiod As Enums.BenefitPeriod, ByVal mlb As Decimal, ByVal mmb As Decimal) As Decimal
        Try
            If benefitperiod = Enums.BenefitPeriod.UseMLB Then
                ' An Mmb of 0 raises a Decimal division error here. The Catch swallows it and the
                ' function falls through to return 0.
                Return Math.Ceiling(mlb * 30 / mmb)
            Else
                Return benefitperiod * 360
            End If
        Catch ex As Exception
        End Try
        ' Reached only when the arithmetic above threw. A 0 duration formats as the key "0000".
        Return 0
    End Function
    ''' <summary>
    ''' Four-digit, zero-padded duration key for the Base table rows: 720 gives "0720" and 1500
    ''' gives "1500".
    ''' </summary>
    Private Function getDurationKey(ByVal duration As Decimal) As String
        Return Format(duration, "0000")
    End Function
#End Region

    ''' <summary>
    ''' Fills the state availability and partnership tables, then loads the shared "NA" rate set, so
    ''' lookups have data before the first Calculate.
    ''' </summary>
    Public Sub New()
        InitStates()
        ' Must run before any call to SetupVerify or VerifyPartnership, both of which read
        ' PartnershipState.
        initPartnership()
        LoadStateRates("NA")
    End Sub

    ''' <summary>
    ''' Marks which states may be quoted. Every slot is cleared first, then each listed state is
    ''' switched on. Virgin_Islands (index 51) is not listed, so Verify2 rejects it with
    ''' State_Not_Available.
    ''' </summary>
    Private Sub InitStates()

        For i As Integer = 0 To COUNT_STATE
            StatesEnabled(i) = False
        Next

        StatesEnabled(Enums.State.Alabama) = True
        StatesEnabled(Enums.State.Alaska) = True
        StatesEnabled(Enums.State.Arizona) = True
        StatesEnabled(Enums.State.Arkansas) = True
        StatesEnabled(Enums.State.California) = True
        StatesEnabled(Enums.State.Colorado) = True
        StatesEnabled(Enums.State.Connecticut) = True
        StatesEnabled(Enums.State.Delaware) = True
        StatesEnabled(Enums.State.District_of_Columbia) = True
        StatesEnabled(Enums.State.Florida) = True
        StatesEnabled(Enums.State.Georgia) = True
        StatesEnabled(Enums.State.Hawaii) = True
        StatesEnabled(Enums.State.Idaho) = True
        StatesEnabled(Enums.State.Illinois) = True
        StatesEnabled(Enums.State.Indiana) = True
        StatesEnabled(Enums.State.Iowa) = True
        StatesEnabled(Enums.State.Kansas) = True
        StatesEnabled(Enums.State.Kentucky) = True
        StatesEnabled(Enums.State.Louisiana) = True
        StatesEnabled(Enums.State.Maine) = True
        StatesEnabled(Enums.State.Maryland) = True
        StatesEnabled(Enums.State.Massachusetts) = True
        StatesEnabled(Enums.State.Michigan) = True
        StatesEnabled(Enums.State.Minnesota) = True
        StatesEnabled(Enums.State.Mississippi) = True
        StatesEnabled(Enums.State.Missouri) = True
        StatesEnabled(Enums.State.Montana) = True
        StatesEnabled(Enums.State.Nebraska) = True
        StatesEnabled(Enums.State.Nevada) = True
        StatesEnabled(Enums.State.New_Hampshire) = True
        StatesEnabled(Enums.State.New_Jersey) = True
        StatesEnabled(Enums.State.New_Mexico) = True
        StatesEnabled(Enums.State.New_York) = True
        StatesEnabled(Enums.State.North_Carolina) = True
        StatesEnabled(Enums.State.North_Dakota) = True
        StatesEnabled(Enums.State.Ohio) = True
        StatesEnabled(Enums.State.Oklahoma) = True
        StatesEnabled(Enums.State.Oregon) = True
        StatesEnabled(Enums.State.Pennsylvania) = True
        StatesEnabled(Enums.State.Rhode_Island) = True
        StatesEnabled(Enums.State.South_Carolina) = True
        StatesEnabled(Enums.State.South_Dakota) = True
        StatesEnabled(Enums.State.Tennessee) = True
        StatesEnabled(Enums.State.Texas) = True
        StatesEnabled(Enums.State.Utah) = True
        StatesEnabled(Enums.State.Vermont) = True
        StatesEnabled(Enums.State.Virginia) = True
        StatesEnabled(Enums.State.Washington) = True
        StatesEnabled(Enums.State.West_Virginia) = True
        StatesEnabled(Enums.State.Wisconsin) = True
        StatesEnabled(Enums.State.Wyoming) = True

    End Sub
    ''' <summary>
    ''' Normalizes a quote's inputs in place before they are checked and priced. Inputs is a class,
    ''' so the caller's own object sees every change. The method forces the options each product
    ''' fixes, drops choices a state does not offer, and resolves the ReallyNone discount value.
    ''' Calculate runs it after loading rates and before Verify, so the rule checks see the adjusted
    ''' values.
    ''' </summary>
    Public Sub SetupVerify(ByVal i As Inputs)
        ' Read first, because the WISE branches below overwrite AssociationDiscount with Percent5.
        ' ReallyNone therefore means no association discount even where a product would force one,
        ' and it is turned into plain None at the end.
        Dim NoMaximumDiscount As Boolean = (i.AssociationDiscount = Enums.AssociationDiscount.ReallyNone)


        'Force no Partnership for states without partnership options
        If PartnershipState(i.State) Is Nothing Then i.Partnership = Enums.Partnership.None

        'Which product set the results
        Select Case i.Product
            ' Secure fixes Basic home care, lifetime pay, no spouse riders and non-buy-up
            ' inflation. Setting InflationType also rebuilds Inputs.Inflation from the current
            ' term and option.
            Case Enums.Product.Secure
                i.Hhc = Enums.Hhc.Basic
                i.Lpo = Enums.Lpo.Lifetime
                i.JointWop = Enums.JointWop.None
                i.Survivorship = Enums.Survivorship.None
                i.InflationType = Enums.InflationType.NonBuyup

                ' Connecticut keeps the caller's cash choice for Secure; every other state gets
                ' 30% cash.
                Select Case i.State
                    Case Enums.State.Connecticut
                    Case Else
                        i.Cash = Enums.Cash.Percent30
                End Select

            ' Custom is priced by policy limit, so the benefit period is forced to UseMLB and the
            ' duration then comes from Mlb and Mmb.
            Case Enums.Product.Custom
                i.BenefitPeriod = Enums.BenefitPeriod.UseMLB
                i.Lpo = Enums.Lpo.Lifetime
                i.InflationType = Enums.InflationType.Buyup

                ' As with Secure, Connecticut keeps the caller's cash choice. Everywhere else,
                ' Custom gets 40% cash.
                Select Case i.State
                    Case Enums.State.Connecticut
                    Case Else
                        i.Cash = Enums.Cash.Percent40
                End Select

            ' Secure_WISE fixes the same benefits as Secure. It also forces a 5% association
            ' discount, no other discounts, no return of premium and 30% cash in every state,
            ' Connecticut included.
            Case Enums.Product.Secure_WISE
                i.Hhc = Enums.Hhc.Basic
                i.Lpo = Enums.Lpo.Lifetime
                i.JointWop = Enums.JointWop.None
                i.Survivorship = Enums.Survivorship.None
                i.AssociationDiscount = Enums.AssociationDiscount.Percent5
                i.CommonEmployerDiscount = Enums.CommonEmployerDiscount.None
                i.ProducerDiscount = Enums.ProducerDiscount.None
                i.Rop = Enums.Rop.None
                i.Cash = Enums.Cash.Percent30
                i.InflationType = Enums.InflationType.NonBuyup

            ' Custom_WISE mirrors Custom, with the same WISE discount and rider settings and 40%
            ' cash in every state.
            Case Enums.Product.Custom_WISE
                i.BenefitPeriod = Enums.BenefitPeriod.UseMLB
                i.Lpo = Enums.Lpo.Lifetime
                i.AssociationDiscount = Enums.AssociationDiscount.Percent5
                i.CommonEmployerDiscount = Enums.CommonEmployerDiscount.None
                i.ProducerDiscount = Enums.ProducerDiscount.None
                i.Rop = Enums.Rop.None
                i.Cash = Enums.Cash.Percent40
                i.InflationType = Enums.InflationType.Buyup
        End Select

        ' A zero-day elimination period leaves nothing for the home care waiver to waive, so the
        ' waiver is cleared.
        If i.Elim = Enums.Elim.Days0 Then
            i.HhcElimWaiver = Enums.HhcElimWaiver.None
        End If

        ' Florida quotes never carry the home care elimination waiver.
        If i.State = Enums.State.Florida Then
            i.HhcElimWaiver = Enums.HhcElimWaiver.None
        End If
        ' California quotes are priced only on Basic home care.
        If i.State = Enums.State.California Then
            i.Hhc = MoORateEngine.Enums.Hhc.Basic
        End If
        ' Connecticut should not get Security; the Secure product gets no Rop there.
        If i.State = Enums.State.Connecticut Then
            i.Security = Enums.Security.None
            If i.Product = Enums.Product.Secure Then
                i.Rop = Enums.Rop.None
            End If
        End If
        ' New York should not get Security.
        If i.State = Enums.State.New_York Then
            i.Security = Enums.Security.None
        End If

        ' Runs last so it overrides the WISE Percent5 set above. For example, a Secure_WISE quote
        ' entered with ReallyNone ends with AssociationDiscount None, and its factor comes from
        ' the "AssociationDiscountNone" column.
        If NoMaximumDiscount Then
            i.AssociationDiscount = Enums.AssociationDiscount.None
        End If
    End Sub
    ''' <summary>
    ''' Public entry point for the rule checks; it forwards to Verify2 unchanged. The result is the
    ''' first rule broken, in Verify2's order, or a partnership result from the final step.
    ''' </summary>
    Public Function Verify(ByVal i As Inputs, Optional ByVal LimitedErrorChecking As Boolean = False) As Err
        Return Verify2(i, LimitedErrorChecking)
    End Function
    ''' <summary>
    ''' Checks a quote against the product, rate class, state and benefit rules and returns the
    ''' first error found. Order matters, because an earlier rule hides any later one. The inputs
    ''' are read as given, so callers that want the product defaults applied must run SetupVerify
    ''' first, as Calculate does. The last step hands off to VerifyPartnership, which may return
    ''' None, Partnership_Must_Pick_Inflation or Partnership_Qualified.
    ''' </summary>
    Public Function Verify2(ByVal i As Inputs, Optional ByVal LimitedErrorChecking As Boolean = False) As Err
        Dim productX As Decimal

        'Check Errors
        If Not StatesEnabled(i.State) Then Return Err.State_Not_Available

        ' Universal returns inside this block, so none of the rules below, the partnership check
        ' included, apply to it.
        If i.Product = Enums.Product.Universal Then ' Product universal.
            If i.Age < 30 Or i.Age > FINAL_AGE Then Return Err.ApplicationAgeUniversal
            If i.BenefitPeriod = Enums.BenefitPeriod.UseMLB Then
                If i.Mmb = 0 Then Return Err.MMB_1500_10000
                ' Uses the same duration formula as getDurationFactor. At an MMB of 3000, a limit
                ' of 60000 gives 600 days and fails; the allowed span is 720 to 3000 days.
                If Math.Ceiling((i.Mlb * 30) / i.Mmb) < 720 Then Return Err.MLB_MMB_YEARS2
                If Math.Ceiling((i.Mlb * 30) / i.Mmb) > 3000 Then Return Err.MLB_MMB_YEARS8
            End If
            Return Err.None
        End If
        ' Below here are the Secure, Custom, Secure-WISE and Custom-WISE products.
        If i.Age < 30 Or i.Age > 79 Then Return Err.ApplicationAge
        ' Placed before every rule that divides by Mmb (Arizona, New York and the years check), so
        ' those divisions never see zero or a negative value. This case reuses the 1500–10000
        ' error code.
        If i.Mmb <= 0 Then Return Err.MMB_1500_10000 ' Always (all products).
        ' An early upper-bound check for the Custom-type products. The full 50000–500000 range is
        ' checked near the end.
        If i.Product = Enums.Product.Custom OrElse i.Product = Enums.Product.Custom_WISE Then
            If i.Mlb > 500000 Then Return Err.MLB_500000
        End If

        'Partnership checks
        If i.Partners <> Enums.Partners.BothInsured Then
            ' Spouse riders need both partners insured, so any other Partners value rejects shared
            ' care, survivorship and joint waiver.
            If i.SharedCare = Enums.SharedCare.Yes Then Return Err.Partners_SharedCare
            If i.Survivorship <> Enums.Survivorship.None Then Return Err.Partners_Survivorship
            If i.JointWop = Enums.JointWop.Yes Then Return Err.Partners_JointWop
        End If

        ' Security works the other way round: any Partners value other than OneInsured rejects it.
        If i.Partners <> Enums.Partners.OneInsured Then
            If i.Security = Enums.Security.Yes Then Return Err.Partners_Security
        End If



        'Class I and Class II should not have spouse benefits included.
        If i.Rateclass = Enums.Rateclass.ClassI AndAlso i.SharedCare = Enums.SharedCare.Yes Then
            Select Case i.Product
                Case Enums.Product.Secure, Enums.Product.Secure_WISE
                    If i.BenefitPeriod > Enums.BenefitPeriod.Years3 OrElse i.Mmb > 5000 Then Return Err.Product_Secure_ClassI_SpouseShared
                Case Enums.Product.Custom, Enums.Product.Custom_WISE
                    If i.Mmb > 5000 OrElse i.Mlb > 180000 Then Return Err.Product_Custom_ClassI_SpouseShared
            End Select
        End If
        If i.Rateclass = Enums.Rateclass.ClassI OrElse i.Rateclass = Enums.Rateclass.ClassII Then
            Select Case i.Product
                Case Enums.Product.Custom, Enums.Product.Custom_WISE
                    If i.Mlb > 300000 OrElse i.Mmb > 5000 Then Return Err.Product_Custom_ClassI_ClassII_Mlb_Mmb
                Case Enums.Product.Secure, Enums.Product.Secure_WISE
                    If i.BenefitPeriod > Enums.BenefitPeriod.Years5 OrElse i.Mmb > 5000 Then Return Err.Product_Secure_ClassI_ClassII_BenefitPeriod_Mmb
            End Select
            ' Elimination periods before Days90 are refused, so these rate classes need at least a
            ' 90-day period.
            If i.Elim = Enums.Elim.Days0 Or i.Elim = Enums.Elim.Days30 Or i.Elim = Enums.Elim.Days60 Then Return Err.ClassI_ClassII_Elim

            If i.Survivorship <> Enums.Survivorship.None Then Return Err.ClassI_ClassII_SpouseSurvivorship
            If i.JointWop = Enums.JointWop.Yes Then Return Err.ClassI_ClassII_SpouseWaiver
            If i.Security = Enums.Security.Yes Then Return Err.ClassI_ClassII_SpouseSecurity
        End If


        If i.Rateclass = Enums.Rateclass.ClassII AndAlso i.SharedCare = Enums.SharedCare.Yes Then
            Return Err.ClassII_SpouseShared
        End If

        'State Specific rules
        Select Case i.State
            ' Arizona, with shared care: Secure-type quotes need Years3 or more, and Custom-type
            ' quotes need MLB/MMB/12 of at least 3. For example, 100000 at 3000 gives about 2.78
            ' years and fails, while 108000 gives exactly 3 and passes.
            Case Enums.State.Arizona
                'Shared Care must be 3 or greater Benefit Years
                If i.SharedCare = Enums.SharedCare.Yes Then
                    Select Case i.Product
                        Case Enums.Product.Secure, Enums.Product.Secure_WISE
                            If i.BenefitPeriod < Enums.BenefitPeriod.Years3 Then Return Err.Arizona_SharedCare_Must_Be_At_Least_3_Years
                        Case Enums.Product.Custom, Enums.Product.Custom_WISE
                            If (i.Mlb / i.Mmb) / 12 < 3 Then Return Err.Arizona_SharedCare_Must_Be_At_Least_3_Years
                    End Select
                End If
            ' New York needs an MMB of at least 3100 for every product. Only plain Custom also
            ' needs a 77500 limit. Shared care needs at least three years, measured as in Arizona.
            Case Enums.State.New_York
                If i.Mmb < 3100 Then Return Err.New_York_MMB_3100 ' Always MMB>=3100
                If i.Product = Enums.Product.Custom Then
                    If i.Mlb < 77500 Then Return Err.New_York_MLB_77500
                End If
                If i.SharedCare = Enums.SharedCare.Yes Then
                    Select Case i.Product
                        Case Enums.Product.Secure, Enums.Product.Secure_WISE
                            If i.BenefitPeriod < Enums.BenefitPeriod.Years3 Then Return Err.New_York_SharedCare_Must_Be_At_Least_3_Years
                        Case Enums.Product.Custom, Enums.Product.Custom_WISE
                            If (i.Mlb / i.Mmb) / 12 < 3 Then Return Err.New_York_SharedCare_Must_Be_At_Least_3_Years
                    End Select
                End If
            ' Vermont's floors apply to the MMB for all products and to the limit for Custom-type
            ' products.
            Case Enums.State.Vermont
                If i.Mmb < 2300 Then Return Err.Vermont_MMB_2300 ' Always
                Select Case i.Product
                    Case Enums.Product.Custom, Enums.Product.Custom_WISE
                        If i.Mlb < 57500 Then Return Err.Vermont_MLB_57500
                End Select
            ' South Dakota follows the same pattern, with floors of 3000 and 75000.
            Case Enums.State.South_Dakota
                If i.Mmb < 3000 Then Return Err.South_Dakota_MMB_3000 ' Always
                Select Case i.Product
                    Case Enums.Product.Custom, Enums.Product.Custom_WISE
                        If i.Mlb < 75000 Then Return Err.South_Dakota_MLB_75000
                End Select
            ' California's floors apply only to plain Custom, not to Custom_WISE.
            Case Enums.State.California
                Select Case i.Product
                    Case Enums.Product.Custom
                        If i.Mmb < 3000 Then Return Err.California_MMB_3000
                        If i.Mlb < 75000 Then Return Err.California_MLB_75000
                End Select
            Case Enums.State.Wisconsin
                Select Case i.Product ' Non-WISE versus WISE.
                    Case Enums.Product.Secure, Enums.Product.Custom
                        ' Floor for the non-WISE products in Wisconsin.
                        If i.Mmb < 1800 Then Return Err.Wiconsin_MMB_1800
                    ' Wisconsin WISE quotes need an MMB of 3600, a 120000 limit, an inflation
                    ' term, and an inflation option of at least 3%.
                    Case Enums.Product.Secure_WISE, Enums.Product.Custom_WISE
                        If i.Mmb < 3600 Then Return Err.Wisconsin_WISE_MMB_3600
                        If i.Mlb < 120000 Then Return Err.Wisconsin_WISE_MLB_120000
                        If i.InflationTerm = Enums.InflationTerm.None Then Return Err.Wisconsin_WISE_Must_Have_Inflation
                        ' The InflationOption members are declared in ascending order, so
                        ' Percent100 through Percent275 covers every option below 3%; Percent300
                        ' passes.
                        If i.InflationOption >= Enums.InflationOption.Percent100 AndAlso i.InflationOption <= Enums.InflationOption.Percent275 Then Return Err.Wisconsin_WISE_Inflation_At_Least_3_Percent
                End Select
            Case Enums.State.Indiana
                Select Case i.Product
                    Case Enums.Product.Secure
                        ' Ranges over the Inflation enum's declaration order. N20Percent500
                        ' through N10Percent100 covers every N20, N15 and N10 member, that is, all
                        ' limited-period non-buy-up choices. The NLT lifetime members are declared
                        ' before this range and pass.
                        If i.Inflation >= Enums.Inflation.N20Percent500 AndAlso i.Inflation <= Enums.Inflation.N10Percent100 Then Return Err.Indiana_Inflation_No_Limited_Period_At_Least_3_Percent
                    Case Enums.Product.Custom
                        ' If inflation term is limited...
                        If Not i.InflationTerm = Enums.InflationTerm.None Then
                            ' In declaration order, this range runs from BLTPercent275 through
                            ' every B20, B15 and B10 member. It therefore catches lifetime buy-up
                            ' below 3% as well as every limited buy-up term.
                            If i.Inflation >= Enums.Inflation.BLTPercent275 AndAlso i.Inflation <= Enums.Inflation.B10Percent100 Then Return Err.Indiana_Inflation_No_Limited_Period_At_Least_3_Percent
                            ' Catches options below 3% under any term, non-buy-up included.
                            If i.InflationOption >= Enums.InflationOption.Percent100 AndAlso i.InflationOption <= Enums.InflationOption.Percent275 Then Return Err.Indiana_Inflation_No_Limited_Period_At_Least_3_Percent
                            ' Years20, Years15 and Years10 sit together between these bounds, so
                            ' any limited term is refused and Lifetime passes.
                            If i.InflationTerm >= Enums.InflationTerm.Years20 AndAlso i.InflationTerm <= Enums.InflationTerm.Years10 Then Return Err.Indiana_Inflation_No_Limited_Period_At_Least_3_Percent
                        End If
                End Select
            ' Connecticut refuses limited-period inflation but, unlike Indiana, sets no floor on
            ' the percentage.
            Case Enums.State.Connecticut
                Select Case i.Product
                    Case Enums.Product.Secure
                        ' The same ordinal range as Indiana's Secure rule: every N20, N15 and N10
                        ' member.
                        If i.Inflation >= Enums.Inflation.N20Percent500 AndAlso i.Inflation <= Enums.Inflation.N10Percent100 Then Return Err.Connecticut_Inflation_No_Limited_Period
                    Case Enums.Product.Custom
                        If Not i.InflationTerm = Enums.InflationTerm.None Then
                            ' Lifetime passes; Years20, Years15 and Years10 are refused.
                            If i.InflationTerm >= Enums.InflationTerm.Years20 AndAlso i.InflationTerm <= Enums.InflationTerm.Years10 Then Return Err.Connecticut_Inflation_No_Limited_Period
                        End If
                End Select
        End Select

        'Spouse Benefit Rules
        If i.JointWop = Enums.JointWop.Yes AndAlso i.Security = Enums.Security.Yes Then Return Err.SpouseWaiver_SpouseSecurity


        ' Survivorship and Security cannot be combined, just as joint waiver and Security cannot
        ' (checked just above).
        If i.Survivorship <> Enums.Survivorship.None AndAlso i.Security = Enums.Security.Yes Then Return Err.SpouseSurvivorship_SpouseSecurity


        ' Shared care limits return-of-premium choices. Secure-type products lose only the 3×MMB
        ' option, Custom-type products lose both claim-offset options, and Security is refused for
        ' all products.
        If i.SharedCare = Enums.SharedCare.Yes Then
            Select Case i.Product
                Case Enums.Product.Secure, Enums.Product.Secure_WISE
                    If i.Rop = Enums.Rop.MmbX3LessClaims Then Return Err.SpouseShared_Rop3xMMB
                Case Enums.Product.Custom, Enums.Product.Custom_WISE
                    If i.Rop = Enums.Rop.MmbX3LessClaims OrElse i.Rop = Enums.Rop.LessClaims Then Return Err.SpouseShared_RopFullRopLessClaims
            End Select
            If i.Security = Enums.Security.Yes Then Return Err.SpouseShared_SpouseSecurity
        End If

        'Class I and Class II should not be eligible for the Home Health Care Waiver of Elimination Period
        If i.HhcElimWaiver = Enums.HhcElimWaiver.Yes AndAlso (i.Rateclass = Enums.Rateclass.ClassI Or i.Rateclass = Enums.Rateclass.ClassII) Then Return Err.ClassI_ClassII_Zeroday

        'If Spouse Security and Age > 69 then show message (available for ages 30 thru 69)
        If i.Security = Enums.Security.Yes AndAlso i.Age > 69 Then Return Err.SpouseSecurity_Age69

        'Display message if age > 64 for 3xMMB Less Claims ROP options.
        If i.Age > 64 AndAlso (i.Rop = Enums.Rop.MmbX3LessClaims Or i.Rop = Enums.Rop.LessClaims) Then
            ' Both claim-offset options trigger this at age 65 and up. Secure-type products get
            ' the code whose message names only the 3×MMB option; the others get the code naming
            ' both.
            If i.Product = Enums.Product.Secure Or i.Product = Enums.Product.Secure_WISE Then
                Return Err.Rop3xMmbLessClaims_Age64
            Else
                Return Err.Rop3xMmbLessClaimsRopLessClaims_Age64
            End If
        End If

        'Display message if age >= 65 for ROP Before 65 option
        If i.Rop = Enums.Rop.BeforeAge65 AndAlso i.Age >= 65 Then Return Err.ROP_Age65

        'Display message is Producer Discount and (Association Group Discount or Common Employer Discount)are both selected
        If i.ProducerDiscount <> Enums.ProducerDiscount.None Then
            ' The producer discount excludes both of the other discounts.
            If i.AssociationDiscount <> Enums.AssociationDiscount.None OrElse i.CommonEmployerDiscount <> Enums.CommonEmployerDiscount.None Then
                Return Err.ProducerDiscountOtherDiscounts
            End If
        End If

        'Display message is Association Group Discount and Common Employer Discount are both selected
        If i.AssociationDiscount <> Enums.AssociationDiscount.None AndAlso i.CommonEmployerDiscount <> Enums.CommonEmployerDiscount.None Then
            Return Err.AssociationDiscount_CommonEmployerDiscount
        End If

        'MMB must be >= 1500 and <= 10000
        If i.Product <> Enums.Product.Universal Then
            ' Universal has already returned above, so this applies to every remaining product. An
            ' MMB of zero or below was caught earlier with the same code.
            If i.Mmb < 1500 OrElse i.Mmb > 10000 Then Return Err.MMB_1500_10000
        End If

        'For Custom and Custom_WISE
        If i.Product = Enums.Product.Custom Or i.Product = Enums.Product.Custom_WISE Then
            ' MLB must be within 50000.00 and 500000
            If i.Mlb < 50000 OrElse i.Mlb > 500000 Then Return Err.MLB_50000_500000
            'MLB/MMB/12 must be >= 2.08 and <= 8.33 Years
            If i.Mmb > 0 Then
                ' Years of cover, computed as limit ÷ monthly benefit ÷ 12.
                productX = (i.Mlb / i.Mmb) / 12
                ' The bounds are 25 months and 100 months expressed in years. For example, 60000
                ' at 3000 gives 1.67 years and fails, 240000 at 3000 gives 6.67 and passes, and
                ' 500000 at 3000 gives 13.9 and fails.
                If productX < 2.0833333333333333333333333333D Then Return Err.MLB_MMB_YEARS2
                If productX > 8.333333333333333333333333333D Then Return Err.MLB_MMB_YEARS8
            End If
        End If

        'Errorcheck Partnership here
        Return VerifyPartnership(i.State, i.Age, i.Partnership, i.InflationTerm, i.InflationOption)


    End Function

    ''' <summary>
    ''' Prices one insured's quote. It loads the state's rate set, normalizes the inputs with
    ''' SetupVerify, builds the lookup keys and verifies. The three benefit amounts are always
    ''' filled, but any code other than None, the informational Partnership_Qualified included,
    ''' returns before pricing and leaves the premiums at zero. Otherwise each factor is read and
    ''' the premium is built in layers: each layer is the extra cost a rider's factor adds on top of
    ''' the running annual total.
    ''' </summary>
    Public Function Calculate(ByVal i As Inputs, Optional ByVal LimitedErrorChecking As Boolean = False) As Outputs

        Dim AgeKey As String
        Dim SexKey As String

        ' Running annual premium before discounts and modal loading. Each layer's factor
        ' multiplies this total, so the riders compound in the fixed order below.
        Dim TotalAnnualized As Decimal = 0
        ' Sum of the rounded annualized amounts shown on each row. The quote total is taken from
        ' this, so it always equals the sum of the displayed rows.
        Dim ProductAnnualized As Decimal = 0

        Dim StateBaseKey As String
        Dim StateInflationKey As String
        Dim StateRopKey As String
        Dim StateMiscKey As String

        Dim DurationKey As String
        Dim BenefitPeriodApplied As Decimal
        Dim CalculateBase As Decimal

        Dim ModalFrequency As Decimal
        Dim Mode As Decimal
        Dim ModalDistribution As Decimal


        Dim o As New Outputs

        StateBaseKey = getBaseStateKey(i.State)
        StateInflationKey = getInflationStateKey(i.State)
        StateRopKey = getRopStateKey(i.State)
        ' Misc, Nfo and Lpo lookups always use the "NA" key, whichever state is quoted. The loaded
        ' resource still differs by state through the base key.
        StateMiscKey = "NA"

        ' Must come before every factor lookup so they read this state's tables. The resource is
        ' chosen by the base key alone.
        LoadStateRates(StateBaseKey)
        ' Runs before the keys below and before Verify, so both see the product-forced values. For
        ' example, Custom's forced UseMLB period decides the duration key.
        SetupVerify(i)

        AgeKey = getAgeKey(i.Age)
        SexKey = getSexKey(i.Sex)

        ' Built before verification. With an invalid Mmb the duration becomes 0 and the key
        ' "0000", but the early return below keeps it from reaching a lookup.
        DurationKey = getDurationKey(getDurationFactor(i.BenefitPeriod, i.Mlb, i.Mmb))

        o.ErrorMessage.Code = Verify(i, LimitedErrorChecking)
        ' The text is empty for Err.None.
        o.ErrorMessage.Text = getErrorMessage(o.ErrorMessage.Code)

        ' These three amounts are set before the error return, so a quote that fails verification
        ' still shows its policy maximum, monthly cash and MMB.
        o.MaximumLifetimeBenefit.Factor = getPolicyMax(i)
        o.MonthlyCashBenefit.Factor = getMonthlyCash(i)
        o.MaximumMonthlyBenefit.Factor = getActualMMB(i)


        ' Any code other than None ends the call here with all premiums still zero.
        If o.ErrorMessage.Code <> Err.None Then Return o

        o.Age.Factor = i.Age
        ' The discount, rate class and mode factors are not layers. They are combined into
        ' ModalDistribution below and scale every layer's modal amount.
        o.Partners.Factor = getPartnersFactor(StateMiscKey, i.Partners)
        o.AssociationDiscount.Factor = getAssociationDiscountFactor(StateMiscKey, i.AssociationDiscount)
        o.CommonEmployerDiscount.Factor = getCommonEmployerDiscountFactor(StateMiscKey, i.CommonEmployerDiscount)
        o.ProducerDiscount.Factor = getProducerDiscountFactor(StateMiscKey, i.ProducerDiscount)
        o.Rateclass.Factor = getRateclassFactor(StateMiscKey, i.Rateclass)
        o.Mode.Factor = getModeFactor(StateMiscKey, i.Mode)
        ' Duration in days, kept for display and reused by the shared-care lookup below.
        o.Duration.Factor = getDurationFactor(i.BenefitPeriod, i.Mlb, i.Mmb)
        ' Base rate per unit of MMB; it is multiplied by Mmb below to give the starting annual
        ' premium.
        o.BenefitPeriod.Factor = getBaseRate(StateBaseKey, AgeKey, SexKey, DurationKey)

        o.Elim.Factor = getElimFactor(StateMiscKey, i.Elim)
        ' Inflation and Rop use their own state keys; the other lookups use the shared "NA" key.
        o.Inflation.Factor = getInflationFactor(StateInflationKey, AgeKey, SexKey, i.Inflation, i.Product)
        o.HhcElimWaiver.Factor = getHhcElimWaiverFactor(StateMiscKey, i.HhcElimWaiver, i.Elim)
        o.Nfo.Factor = getNfoFactor(StateMiscKey, AgeKey, i.Nfo)
        o.Survivorship.Factor = getSurvivorshipFactor(StateMiscKey, i.Survivorship)
        o.Rop.Factor = getRopFactor(StateRopKey, AgeKey, SexKey, i.Rop)
        o.Lpo.Factor = getLpoFactor(StateMiscKey, AgeKey, i.Lpo)
        o.Security.Factor = getSecurityFactor(StateMiscKey, i.Security)
        o.JointWop.Factor = getJointWopFactor(StateMiscKey, i.JointWop)
        o.HhcOption.Factor = getHhcFactor(StateMiscKey, i.Hhc, i.HhcOption)
        o.AlfOption.Factor = getAlfFactor(StateMiscKey, i.AlfOption)
        o.Cash.Factor = getCashFactor(StateMiscKey, i.State, i.Cash, i.HhcOption)
        ' Takes the duration from o.Duration.Factor, so it must come after the line that sets it.
        o.SharedCare.Factor = getSharedCareFactor(StateMiscKey, i.SharedCare, o.Duration.Factor)


        ' Starting annual premium: base rate times monthly benefit. For example, 0.5 × 3000 =
        ' 1500.00.
        BenefitPeriodApplied = RoundToPenny(o.BenefitPeriod.Factor * i.Mmb)
        ModalFrequency = getModalFrequencyFactors(StateMiscKey, i.Mode)
        Mode = o.Mode.Factor
        ' Turns an annual amount into a per-payment amount, with discounts, rate class and modal
        ' loading applied. With the three discount factors, the rate class and the partners factor
        ' all at 1, a mode factor of 1.08 and Monthly (12 payments), it is 0.09, so a 1500.00
        ' layer costs 135.00 a month.
        ModalDistribution = (o.ProducerDiscount.Factor * o.AssociationDiscount.Factor * o.CommonEmployerDiscount.Factor * o.Rateclass.Factor * o.Partners.Factor * Mode / ModalFrequency)

        CalculateBase = BenefitPeriodApplied
        TotalAnnualized += CalculateBase
        ' Each layer's modal amount is rounded first, and its annualized amount is that rounded
        ' figure times the payments per year; for example, 135.00 × 12 = 1620.00. Annualized rows
        ' can therefore differ by a few cents from the unrounded annual figures.
        o.BenefitPeriod.Modal = RoundToPenny(CalculateBase * ModalDistribution)
        o.BenefitPeriod.Annualized = RoundToPenny(o.BenefitPeriod.Modal * ModalFrequency)
        ProductAnnualized += o.BenefitPeriod.Annualized

        ' Each later layer adds the factor's increase on the running total. With 1500.00 so far
        ' and an Elim factor of 1.10, the layer is 150.00 and the total becomes 1650.00. A factor
        ' of 1 adds a zero layer, and a factor below 1 gives a negative layer, a credit.
        CalculateBase = RoundToPenny(TotalAnnualized * o.Elim.Factor - TotalAnnualized)
        TotalAnnualized += CalculateBase
        o.Elim.Modal = RoundToPenny(CalculateBase * ModalDistribution)
        o.Elim.Annualized = RoundToPenny(o.Elim.Modal * ModalFrequency)
        ProductAnnualized += o.Elim.Annualized

        ' Home care is applied to a total that already includes the elimination layer, so its
        ' layer grows with every layer before it.
        CalculateBase = RoundToPenny(TotalAnnualized * o.HhcOption.Factor - TotalAnnualized)
        TotalAnnualized += CalculateBase
        o.HhcOption.Modal = RoundToPenny(CalculateBase * ModalDistribution)
        o.HhcOption.Annualized = RoundToPenny(o.HhcOption.Modal * ModalFrequency)
        ProductAnnualized += o.HhcOption.Annualized

        CalculateBase = RoundToPenny(TotalAnnualized * o.AlfOption.Factor - TotalAnnualized)
        TotalAnnualized += CalculateBase
        o.AlfOption.Modal = RoundToPenny(CalculateBase * ModalDistribution)
        o.AlfOption.Annualized = RoundToPenny(o.AlfOption.Modal * ModalFrequency)
        ProductAnnualized += o.AlfOption.Annualized

        CalculateBase = RoundToPenny(TotalAnnualized * o.Cash.Factor - TotalAnnualized)
        TotalAnnualized += CalculateBase
        o.Cash.Modal = RoundToPenny(CalculateBase * ModalDistribution)
        o.Cash.Annualized = RoundToPenny(o.Cash.Modal * ModalFrequency)
        ProductAnnualized += o.Cash.Annualized


        ' The 3×MMB return-of-premium option is layered here, before inflation, so inflation
        ' compounds on it. Every other ROP choice is layered after Nfo below, so exactly one of
        ' the two ROP blocks runs for a quote.
        If i.Rop = Enums.Rop.MmbX3LessClaims Then
            CalculateBase = RoundToPenny(TotalAnnualized * o.Rop.Factor - TotalAnnualized)
            TotalAnnualized += CalculateBase
            o.Rop.Modal = RoundToPenny(CalculateBase * ModalDistribution)
            o.Rop.Annualized = RoundToPenny(o.Rop.Modal * ModalFrequency)
            ProductAnnualized += o.Rop.Annualized
        End If


        ' Inflation is applied to a total that already includes base, elimination, home care,
        ' assisted living, cash and, when chosen, the 3×MMB ROP layer.
        CalculateBase = RoundToPenny(TotalAnnualized * o.Inflation.Factor - TotalAnnualized)
        TotalAnnualized += CalculateBase
        o.Inflation.Modal = RoundToPenny(CalculateBase * ModalDistribution)
        o.Inflation.Annualized = RoundToPenny(o.Inflation.Modal * ModalFrequency)
        ProductAnnualized += o.Inflation.Annualized

        CalculateBase = RoundToPenny(TotalAnnualized * o.HhcElimWaiver.Factor - TotalAnnualized)
        TotalAnnualized += CalculateBase
        o.HhcElimWaiver.Modal = RoundToPenny(CalculateBase * ModalDistribution)
        o.HhcElimWaiver.Annualized = RoundToPenny(o.HhcElimWaiver.Modal * ModalFrequency)
        ProductAnnualized += o.HhcElimWaiver.Annualized

        ' Shared care, joint waiver and survivorship are all layered on a total that already
        ' includes inflation.
        CalculateBase = RoundToPenny(TotalAnnualized * o.SharedCare.Factor - TotalAnnualized)
        TotalAnnualized += CalculateBase
        o.SharedCare.Modal = RoundToPenny(CalculateBase * ModalDistribution)
        o.SharedCare.Annualized = RoundToPenny(o.SharedCare.Modal * ModalFrequency)
        ProductAnnualized += o.SharedCare.Annualized

        CalculateBase = RoundToPenny(TotalAnnualized * o.JointWop.Factor - TotalAnnualized)
        TotalAnnualized += CalculateBase
        o.JointWop.Modal = RoundToPenny(CalculateBase * ModalDistribution)
        o.JointWop.Annualized = RoundToPenny(o.JointWop.Modal * ModalFrequency)
        ProductAnnualized += o.JointWop.Annualized

        CalculateBase = RoundToPenny(TotalAnnualized * o.Survivorship.Factor - TotalAnnualized)
        TotalAnnualized += CalculateBase
        o.Survivorship.Modal = RoundToPenny(CalculateBase * ModalDistribution)
        o.Survivorship.Annualized = RoundToPenny(o.Survivorship.Modal * ModalFrequency)
        ProductAnnualized += o.Survivorship.Annualized

        ' Non-forfeiture comes after the spouse riders, so its factor applies to all of them.
        CalculateBase = RoundToPenny(TotalAnnualized * o.Nfo.Factor - TotalAnnualized)
        TotalAnnualized += CalculateBase
        o.Nfo.Modal = RoundToPenny(CalculateBase * ModalDistribution)
        o.Nfo.Annualized = RoundToPenny(o.Nfo.Modal * ModalFrequency)
        ProductAnnualized += o.Nfo.Annualized

        ' The complement of the 3×MMB block above, so o.Rop is filled exactly once per quote.
        If i.Rop <> Enums.Rop.MmbX3LessClaims Then
            CalculateBase = RoundToPenny(TotalAnnualized * o.Rop.Factor - TotalAnnualized)
            TotalAnnualized += CalculateBase
            o.Rop.Modal = RoundToPenny(CalculateBase * ModalDistribution)
            o.Rop.Annualized = RoundToPenny(o.Rop.Modal * ModalFrequency)
            ProductAnnualized += o.Rop.Annualized
        End If

        ' Security and limited pay come last, so their factors apply to every rider already
        ' layered.
        CalculateBase = RoundToPenny(TotalAnnualized * o.Security.Factor - TotalAnnualized)
        TotalAnnualized += CalculateBase
        o.Security.Modal = RoundToPenny(CalculateBase * ModalDistribution)
        o.Security.Annualized = RoundToPenny(o.Security.Modal * ModalFrequency)
        ProductAnnualized += o.Security.Annualized

        CalculateBase = RoundToPenny(TotalAnnualized * o.Lpo.Factor - TotalAnnualized)
        TotalAnnualized += CalculateBase
        o.Lpo.Modal = RoundToPenny(CalculateBase * ModalDistribution)
        o.Lpo.Annualized = RoundToPenny(o.Lpo.Modal * ModalFrequency)
        ProductAnnualized += o.Lpo.Annualized

        ' The annual total is the sum of the rounded row amounts. The modal total is that sum
        ' divided back by the payments per year and rounded; for example, 1782.00 / 12 = 148.50.
        o.Total.Annualized = ProductAnnualized
        o.Total.Modal = RoundToPenny(ProductAnnualized / ModalFrequency)

        Return o
    End Function
    ''' <summary>
    ''' Adds one row to the comparison table, with the client on the "c" columns and the spouse on
    ''' the "s" columns. Values are turned into text, with Nothing becoming an empty string. Factor,
    ''' modal and annual figures are formatted to six decimal places with thousands separators.
    ''' </summary>
    Public Sub DebugDataAddRow(ByVal dt As DataTable, ByVal benefit As String, ByVal cvalue As Object, ByVal cfactor As Decimal, ByVal cmodal As Decimal, ByVal cannualized As Decimal, ByVal svalue As Object, ByVal sfactor As Decimal, ByVal smodal As Decimal, ByVal sannualized As Decimal)
        If cvalue Is Nothing Then
            cvalue = ""
        Else
            cvalue = cvalue.ToString
        End If
        If svalue Is Nothing Then
            svalue = ""
        Else
            svalue = svalue.ToString
        End If
        Dim row As DataRow = dt.NewRow
        row.Item("Benefit") = benefit
        row.Item("cValue") = cvalue
        row.Item("cFactor") = Format$(cfactor, "#,##0.000000")
        row.Item("cModal") = Format$(cmodal, "#,##0.000000")
        row.Item("cAnnualized") = Format$(cannualized, "#,##0.000000")
        row.Item("sValue") = svalue
        row.Item("sFactor") = Format$(sfactor, "#,##0.000000")
        row.Item("sModal") = Format$(smodal, "#,##0.000000")
        row.Item("sAnnualized") = Format$(sannualized, "#,##0.000000")
        dt.Rows.Add(row)
    End Sub
    ''' <summary>
    ''' Builds a side-by-side table of inputs, factors and premium layers for a client quote and a
    ''' spouse quote, listed in the order Calculate layers them. Rows with no factor pass zeros for
    ''' the number columns. Each Outputs is expected to come from Calculate on the matching Inputs.
    ''' </summary>
    Public Function DebugData(ByVal ci As Inputs, ByVal si As Inputs, ByVal co As Outputs, ByVal so As Outputs) As DataTable

        ' Calculate layers the 3×MMB ROP at a different point from the other ROP choices. The
        ' table therefore gives it its own "Rop3xMmb" row where it was applied and blanks it from
        ' the later "Rop" row.
        Dim client_ROP_MmbX3 As Boolean = ci.Rop = Enums.Rop.MmbX3LessClaims
        Dim spouse_ROP_MmbX3 As Boolean = si.Rop = Enums.Rop.MmbX3LessClaims


        Dim DebugDT As New DataTable("DebugData")

        DebugDT.Columns.Add("Benefit", GetType(String))
        DebugDT.Columns.Add("cValue", GetType(String))
        DebugDT.Columns.Add("cFactor", GetType(String))
        DebugDT.Columns.Add("cModal", GetType(Decimal))
        DebugDT.Columns.Add("cAnnualized", GetType(Decimal))
        DebugDT.Columns.Add("sValue", GetType(String))
        DebugDT.Columns.Add("sFactor", GetType(String))
        DebugDT.Columns.Add("sModal", GetType(Decimal))
        DebugDT.Columns.Add("sAnnualized", GetType(Decimal))

        DebugDataAddRow(DebugDT, "State", ci.State, 0, 0, 0, si.State, 0, 0, 0)
        DebugDataAddRow(DebugDT, "Product", ci.Product, 0, 0, 0, si.Product, 0, 0, 0)
        DebugDataAddRow(DebugDT, "Age", ci.Age, co.Age.Factor, 0, 0, si.Age, so.Age.Factor, 0, 0)
        DebugDataAddRow(DebugDT, "Sex", ci.Sex, co.Sex.Factor, 0, 0, si.Sex, so.Sex.Factor, 0, 0)
        DebugDataAddRow(DebugDT, "Birthdate", ci.Birthdate, 0, 0, 0, si.Birthdate, 0, 0, 0)
        DebugDataAddRow(DebugDT, "BirthdayLast30Days", ci.BirthdayLast30Days, 0, 0, 0, si.BirthdayLast30Days, 0, 0, 0)
        DebugDataAddRow(DebugDT, "ProducerDiscount", ci.ProducerDiscount, co.ProducerDiscount.Factor, co.ProducerDiscount.Modal, co.ProducerDiscount.Annualized, si.ProducerDiscount, so.ProducerDiscount.Factor, so.ProducerDiscount.Modal, so.ProducerDiscount.Annualized)
        DebugDataAddRow(DebugDT, "AssociationDiscount", ci.AssociationDiscount, co.AssociationDiscount.Factor, co.AssociationDiscount.Modal, co.AssociationDiscount.Annualized, si.AssociationDiscount, so.AssociationDiscount.Factor, so.AssociationDiscount.Modal, so.AssociationDiscount.Annualized)
        DebugDataAddRow(DebugDT, "CommonEmployerDiscount", ci.CommonEmployerDiscount, co.CommonEmployerDiscount.Factor, co.CommonEmployerDiscount.Modal, co.CommonEmployerDiscount.Annualized, si.CommonEmployerDiscount, so.CommonEmployerDiscount.Factor, so.CommonEmployerDiscount.Modal, so.CommonEmployerDiscount.Annualized)
        DebugDataAddRow(DebugDT, "Rateclass", ci.Rateclass, co.Rateclass.Factor, co.Rateclass.Modal, co.Rateclass.Annualized, si.Rateclass, so.Rateclass.Factor, so.Rateclass.Modal, so.Rateclass.Annualized)
        DebugDataAddRow(DebugDT, "Partners", ci.Partners, co.Partners.Factor, co.Partners.Modal, co.Partners.Annualized, si.Partners, so.Partners.Factor, so.Partners.Modal, so.Partners.Annualized)
        DebugDataAddRow(DebugDT, "Mode", ci.Mode, co.Mode.Factor, co.Mode.Modal, co.Mode.Annualized, si.Mode, so.Mode.Factor, so.Mode.Modal, so.Mode.Annualized)
        DebugDataAddRow(DebugDT, "MMB", ci.Mmb, 0, 0, 0, si.Mmb, 0, 0, 0)
        DebugDataAddRow(DebugDT, "MLB", ci.Mlb, 0, 0, 0, si.Mlb, 0, 0, 0)
        DebugDataAddRow(DebugDT, "Duration", ci.BenefitPeriod, co.Duration.Factor, co.Duration.Modal, co.Duration.Annualized, si.BenefitPeriod, so.Duration.Factor, so.Duration.Modal, so.Duration.Annualized)
        DebugDataAddRow(DebugDT, "BenefitPeriod", ci.BenefitPeriod, co.BenefitPeriod.Factor, co.BenefitPeriod.Modal, co.BenefitPeriod.Annualized, si.BenefitPeriod, so.BenefitPeriod.Factor, so.BenefitPeriod.Modal, so.BenefitPeriod.Annualized)
        DebugDataAddRow(DebugDT, "Elim", ci.Elim, co.Elim.Factor, co.Elim.Modal, co.Elim.Annualized, si.Elim, so.Elim.Factor, so.Elim.Modal, so.Elim.Annualized)
        DebugDataAddRow(DebugDT, "Hhc", ci.Hhc.ToString & ci.HhcOption.ToString, co.HhcOption.Factor, co.HhcOption.Modal, co.HhcOption.Annualized, si.Hhc.ToString & si.HhcOption.ToString, so.HhcOption.Factor, so.HhcOption.Modal, so.HhcOption.Annualized)
        DebugDataAddRow(DebugDT, "Alf", ci.AlfOption, co.AlfOption.Factor, co.AlfOption.Modal, co.AlfOption.Annualized, si.AlfOption, so.AlfOption.Factor, so.AlfOption.Modal, so.AlfOption.Annualized)
        DebugDataAddRow(DebugDT, "Cash", ci.Cash, co.Cash.Factor, co.Cash.Modal, co.Cash.Annualized, si.Cash, so.Cash.Factor, so.Cash.Modal, so.Cash.Annualized)
        ' IIf evaluates both branches and returns Object, so CDec turns the chosen figure back
        ' into Decimal. When the choice is not 3×MMB, the value column gets an empty string and
        ' the figures get zeros.
        DebugDataAddRow(DebugDT, "Rop3xMmb", IIf(client_ROP_MmbX3, ci.Rop, ""), CDec(IIf(client_ROP_MmbX3, co.Rop.Factor, 0)), CDec(IIf(client_ROP_MmbX3, co.Rop.Modal, 0)), CDec(IIf(client_ROP_MmbX3, co.Rop.Annualized, 0)), IIf(spouse_ROP_MmbX3, si.Rop, ""), CDec(IIf(spouse_ROP_MmbX3, so.Rop.Factor, 0)), CDec(IIf(spouse_ROP_MmbX3, so.Rop.Modal, 0)), CDec(IIf(spouse_ROP_MmbX3, so.Rop.Annualized, 0)))

        DebugDataAddRow(DebugDT, "InflationType", ci.InflationType, co.InflationType.Factor, co.InflationType.Modal, co.InflationType.Annualized, si.InflationType, so.InflationType.Factor, so.InflationType.Modal, so.InflationType.Annualized)
        DebugDataAddRow(DebugDT, "InflationTerm", ci.InflationTerm, co.InflationTerm.Factor, co.InflationTerm.Modal, co.InflationTerm.Annualized, si.InflationTerm, so.InflationTerm.Factor, so.InflationTerm.Modal, so.InflationTerm.Annualized)
        DebugDataAddRow(DebugDT, "InflationOption", ci.InflationOption, co.InflationOption.Factor, co.InflationOption.Modal, co.InflationOption.Annualized, si.InflationOption, so.InflationOption.Factor, so.InflationOption.Modal, so.InflationOption.Annualized)
        DebugDataAddRow(DebugDT, "Inflation", ci.Inflation, co.Inflation.Factor, co.Inflation.Modal, co.Inflation.Annualized, si.Inflation, so.Inflation.Factor, so.Inflation.Modal, so.Inflation.Annualized)
        DebugDataAddRow(DebugDT, "HhcElimWaiver", ci.HhcElimWaiver, co.HhcElimWaiver.Factor, co.HhcElimWaiver.Modal, co.HhcElimWaiver.Annualized, si.HhcElimWaiver, so.HhcElimWaiver.Factor, so.HhcElimWaiver.Modal, so.HhcElimWaiver.Annualized)
        DebugDataAddRow(DebugDT, "SharedCare", ci.SharedCare, co.SharedCare.Factor, co.SharedCare.Modal, co.SharedCare.Annualized, si.SharedCare, so.SharedCare.Factor, so.SharedCare.Modal, so.SharedCare.Annualized)
        DebugDataAddRow(DebugDT, "JointWop", ci.JointWop, co.JointWop.Factor, co.JointWop.Modal, co.JointWop.Annualized, si.JointWop, so.JointWop.Factor, so.JointWop.Modal, so.JointWop.Annualized)
        DebugDataAddRow(DebugDT, "Survivorship", ci.Survivorship, co.Survivorship.Factor, co.Survivorship.Modal, co.Survivorship.Annualized, si.Survivorship, so.Survivorship.Factor, so.Survivorship.Modal, so.Survivorship.Annualized)
        DebugDataAddRow(DebugDT, "Nfo", ci.Nfo, co.Nfo.Factor, co.Nfo.Modal, co.Nfo.Annualized, si.Nfo, so.Nfo.Factor, so.Nfo.Modal, so.Nfo.Annualized)
        ' Mirror of the Rop3xMmb row: it carries figures only when the ROP choice is not 3×MMB.
        DebugDataAddRow(DebugDT, "Rop", IIf(client_ROP_MmbX3, "", ci.Rop), CDec(IIf(client_ROP_MmbX3, 0, co.Rop.Factor)), CDec(IIf(client_ROP_MmbX3, 0, co.Rop.Modal)), CDec(IIf(client_ROP_MmbX3, 0, co.Rop.Annualized)), IIf(spouse_ROP_MmbX3, "", si.Rop), CDec(IIf(spouse_ROP_MmbX3, 0, so.Rop.Factor)), CDec(IIf(spouse_ROP_MmbX3, 0, so.Rop.Modal)), CDec(IIf(spouse_ROP_MmbX3, 0, so.Rop.Annualized)))
        DebugDataAddRow(DebugDT, "Security", ci.Security, co.Security.Factor, co.Security.Modal, co.Security.Annualized, si.Security, so.Security.Factor, so.Security.Modal, so.Security.Annualized)
        DebugDataAddRow(DebugDT, "Lpo", ci.Lpo, co.Lpo.Factor, co.Lpo.Modal, co.Lpo.Annualized, si.Lpo, so.Lpo.Factor, so.Lpo.Modal, so.Lpo.Annualized)
        ' The total row has no input value, so both value columns are blank.
        DebugDataAddRow(DebugDT, "Total", "", co.Total.Factor, co.Total.Modal, co.Total.Annualized, "", so.Total.Factor, so.Total.Modal, so.Total.Annualized)

        Return DebugDT
    End Function
    ''' <summary>
    ''' Loads the rate set for the state's base key and returns the engine's own DataSet object. A
    ''' later load for another state assigns a new DataSet to the field, so the returned object
    ''' keeps the earlier state's rows.
    ''' </summary>
    Public Function DumpCoreRates(ByVal state As Enums.State, ByVal product As Enums.Product) As LTC13DataSet
        LoadStateRates(getBaseStateKey(state))

        Return Me.LTC13DataSet
    End Function

    ''' <summary>
    ''' Rounds to cents with halves away from zero, working on the magnitude and then restoring the
    ''' sign. For example, 2.345 gives 2.35, −2.345 gives −2.35 and 1.234 gives 1.23. Negative
    ''' layers (credits) therefore round symmetrically with positive ones.
    ''' </summary>
    Private Function RoundToPenny(ByVal d As Decimal) As Decimal
        Dim sign As Decimal
        If d < 0 Then
            sign = -1
            d = d * -1
        Else
            sign = 1
        End If
        d = Int(d * 100 + 0.5D) / 100
        Return d * sign
    End Function

    ''' <summary>
    ''' The monthly benefit as entered, reported as MaximumMonthlyBenefit.
    ''' </summary>
    Private Function getActualMMB(ByVal v As Inputs) As Decimal
        Return v.Mmb
    End Function


    ''' <summary>
    ''' Monthly cash benefit: the MMB scaled by the home care percentage, times the cash percentage,
    ''' rounded to whole dollars away from zero and capped at 2400. For example, MMB 5000 with
    ''' HhcOption Percent75 and Cash Percent40 gives 5000 × 0.75 × 0.4 = 1500. MMB 10000 at 100% and
    ''' 40% gives 4000, which is capped to 2400. Cash None gives 0.
    ''' </summary>
    Private Function getMonthlyCash(ByVal v As Inputs) As Decimal

        Dim cashpercent As Decimal
        Dim output As Decimal = 0
        Select Case v.Cash
            Case Enums.Cash.None : cashpercent = 0
            Case Enums.Cash.Percent30 : cashpercent = 0.3D
            Case Enums.Cash.Percent40 : cashpercent = 0.4D
        End Select

        output = v.Mmb
        Select Case v.HhcOption
            Case Enums.HhcOption.Percent50 : output /= 2
            Case Enums.HhcOption.Percent75 : output *= 0.75D
            Case Enums.HhcOption.Percent100
        End Select
        ' AwayFromZero sends halves up, so 1234.5 becomes 1235 rather than the banker's 1234.
        output = Math.Round(output * cashpercent, 0, MidpointRounding.AwayFromZero)
        If output > 2400 Then output = 2400
        Return output
    End Function
    ''' <summary>
    ''' Policy maximum: years × 12 months × MMB. A fixed period gives, for example, Years3 at 3000 =
    ''' 108000. With UseMLB the years come from the limit itself, so the result gives back the
    ''' limit, for example 150000, up to Decimal rounding. A zero Mmb with UseMLB throws, the Catch
    ''' swallows it, and the result is 0.
    ''' </summary>
    Private Function getPolicyMax(ByVal v As Inputs) As Decimal
        Dim output As Decimal = 0
        Dim ppy As Decimal = 0
        Try
            Select Case v.BenefitPeriod
                Case Enums.BenefitPeriod.UseMLB : ppy = ((v.Mlb / 12) / v.Mmb)
                Case Enums.BenefitPeriod.Years2 : ppy = 2
                Case Enums.BenefitPeriod.Years3 : ppy = 3
                Case Enums.BenefitPeriod.Years4 : ppy = 4
                Case Enums.BenefitPeriod.Years5 : ppy = 5
                Case Enums.BenefitPeriod.Years6 : ppy = 6
            End Select
            output = ppy * 12 * v.Mmb
        Catch ex As Exception

        End Try
        Return output
    End Function
#Region "Error Descriptions"
    ''' <summary>
    ''' Codes that Verify returns, plus informational codes such as Partnership_Qualified. Calculate
    ''' stops on any code other than None.
    ''' </summary>
    Public Enum Err
        None
        State_Not_Available
        ApplicationAge
        ApplicationAgeUniversal
        ClassI_BenefitYears5
        ClassI_ClassII_Elim
        ClassI_ClassII_SpouseWaiver
        Product_Secure_ClassI_SpouseShared
        Product_Custom_ClassI_SpouseShared
        Product_Secure_ClassI_ClassII_BenefitPeriod_Mmb
        Product_Custom_ClassI_ClassII_Mlb_Mmb
        ClassI_ClassII_SpouseSurvivorship
        ClassII_BenefitYears5
        ClassII_SpouseShared
        ClassI_ClassII_Zeroday
        ClassI_ClassII_SpouseSecurity
        Partners_JointWop
        SpouseWaiver_SpouseSecurity
        SpouseSurvivorship_SpouseSecurity
        SpouseSurvivorship_Both
        SpouseShared_SpouseSecurity
        SpouseSecurity_Age69
        Partners_Security
        Partners_Survivorship
        Partners_SharedCare
        SpouseShared_Both
        SpouseWaiver_Both
        SpouseShared_Rop3xMMB
        SpouseShared_RopFullRopLessClaims
        SpouseShared_Identical
        Rop3xMmbLessClaims_Age64
        Rop3xMmbLessClaimsRopLessClaims_Age64
        Partnership_Qualified
        Partnership_Must_Pick_Inflation
        Wiconsin_MMB_1800
        Wisconsin_WISE_MMB_3600
        MLB_MMB_YEARS2
        MLB_MMB_YEARS8
        ROP_Age65
        ProducerDiscountOtherDiscounts
        AssociationDiscount_CommonEmployerDiscount
        Vermont_MMB_2300
        Vermont_MLB_57500
        Wisconsin_WISE_MLB_120000
        MMB_1500_10000
        South_Dakota_MMB_3000
        South_Dakota_MLB_75000
        Arizona_SharedCare_Must_Be_At_Least_3_Years
        Indiana_Inflation_No_Limited_Period_At_Least_3_Percent
        Wisconsin_WISE_Inflation_At_Least_3_Percent
        Connecticut_Inflation_No_Limited_Period
        Wisconsin_WISE_Must_Have_Inflation
        MLB_500000
        California_MMB_3000
        California_MLB_75000
        MLB_50000_500000
        New_York_MMB_3100
        New_York_MLB_77500
        New_York_SharedCare_Must_Be_At_Least_3_Years
    End Enum
    ''' <summary>
    ''' Maps each code to the text shown to the user; None gives an empty string. Every member of
    ''' Err has a case, so Case Else only catches values outside the enum.
    ''' </summary>
    Public Function getErrorMessage(ByVal n As Err) As String
        Select Case n
            Case Err.None : Return ""
            Case Err.State_Not_Available : Return "This state is not currently approved for use."
            Case Err.ApplicationAge : Return "Please select an Application Age between 30 and 79."
            Case Err.ApplicationAgeUniversal : Return "Please select an Application Age between 30 and 87."
            Case Err.ClassI_ClassII_Zeroday : Return "The Home Health Care Waiver of Elimination Period is not available with the ""Class I"" or ""Class II"" rate class."
            Case Err.ClassI_BenefitYears5 : Return "Benefit Periods greater than 5 years are not available with the ""Class I"" rate class."
            Case Err.ClassII_BenefitYears5 : Return "Benefit Periods greater than 5 years are not available with the ""Class II"" rate class."
            Case Err.ClassI_ClassII_Elim : Return "Elimination periods shorter than 90 days are not available with the ""Class I"" or ""Class II"" rate class."
            Case Err.ClassI_ClassII_SpouseWaiver : Return "The Waiver of Premium Benefit is not available with the ""Class I"" or ""Class II"" rate class."
            Case Err.Product_Secure_ClassI_ClassII_BenefitPeriod_Mmb : Return "For the ""Class I"" and ""Class II"" rate classes, the Maximum Monthly Benefit cannot be greater than $5,000."
            Case Err.Product_Custom_ClassI_ClassII_Mlb_Mmb : Return "For ""Class I"" and ""Class II"", the Policy Limit cannot be greater than $300,000.  The Maximum Monthly Benefit cannot be greater than $5,000."
            Case Err.Product_Secure_ClassI_SpouseShared : Return "The Shared Care Benefit is not available with the ""Class I"" rate class for MMBs greater than $5,000 or Benefit Periods greater than 3 years."
            Case Err.Product_Custom_ClassI_SpouseShared : Return "The Shared Care Benefit is not available with the ""Class I"" rate class for MMBs greater than $5,000 or Policy Limits greater than $180,000."
            Case Err.ClassII_SpouseShared : Return "The Shared Care Benefit is not available with the ""Class II"" rate class."
            Case Err.ClassI_ClassII_SpouseSecurity : Return "The Security Benefit is not available with the ""Class I"" or ""Class II"" rate class."
            Case Err.ClassI_ClassII_SpouseSurvivorship : Return "The Survivorship Benefit is not available with the ""Class I"" or ""Class II"" rate class."
            Case Err.Partners_JointWop : Return "The Waiver of Premium Benefit is only available for partners that are both insured."
            Case Err.SpouseWaiver_SpouseSecurity : Return "The Waiver of Premium Benefit is not available with the Security Benefit."
            Case Err.SpouseSurvivorship_SpouseSecurity : Return "The Survivorship Benefit is not available with the Security Benefit."
            Case Err.SpouseSurvivorship_Both : Return "If the Survivorship Benefit is selected, both clients must select it."
            Case Err.SpouseShared_SpouseSecurity : Return "The Shared Care Benefit is not available with the Security Benefit."
            Case Err.SpouseSecurity_Age69 : Return "The Security Benefit is only available to Ages 30-69."
            Case Err.Partners_Security : Return "The Security Benefit is available for partners only when one is insured."
            Case Err.Partners_Survivorship : Return "The Survivorship Benefit is only available for partners that are both insured."
            Case Err.Partners_SharedCare : Return "The Shared Care Benefit is only available for partners that are both insured."
            Case Err.SpouseShared_Both : Return "If the Shared Care Benefit is selected, both partners must select it."
            Case Err.SpouseWaiver_Both : Return "If the Waiver of Premium Benefit is selected, both partners must select it."
            Case Err.SpouseShared_Rop3xMMB : Return "The ""3 x MMB"" Return of Premium Benefit is not available with the Shared Care Benefit."
            Case Err.SpouseShared_RopFullRopLessClaims : Return "The ""3 x MMB"" and ""Less Claims"" Return of Premium Benefits are not available with the Shared Care Benefit."
            Case Err.SpouseShared_Identical : Return "When the Shared Care Benefit is selected, both partners must choose identical benefits."
            Case Err.Rop3xMmbLessClaims_Age64 : Return "The ""3 x MMB"" Return of Premium Benefit is only available to Ages 30-64."
            Case Err.Rop3xMmbLessClaimsRopLessClaims_Age64 : Return "The ""3 x MMB"" and ""Less Claims"" Return of Premium options are only available to Ages 30-64."
            Case Err.Partnership_Qualified : Return "This plan qualifies for Partnership.  Selecting Partnership does not add any additional premium."
            Case Err.Partnership_Must_Pick_Inflation : Return "The selected Inflation is not Partnership qualified for this age."
            Case Err.Wiconsin_MMB_1800 : Return "The Maximum Monthly Benefit in Wisconsin must be at least $1,800."
            Case Err.Wisconsin_WISE_MMB_3600 : Return "The Maximum Monthly Benefit in Wisconsin (State Employees) must be at least $3,600."
            Case Err.MLB_MMB_YEARS2 : Return "Please select a smaller Monthly Benefit or a larger Policy Limit.  Years must be between ~2.08 and ~8.33.  (Years = Limit / MMB / 12)"
            Case Err.MLB_MMB_YEARS8 : Return "Please select a larger Monthly Benefit or a smaller Policy Limit.  Years must be between ~2.08 and ~8.33.  (Years = Limit / MMB / 12)"
            Case Err.ROP_Age65 : Return "The ""Before Age 65"" Return of Premium Benefit is only available to Ages 30-64."
            Case Err.ProducerDiscountOtherDiscounts : Return "The Producer Discount is not available with the Association Group discount or the Common Employer discount."
            Case Err.AssociationDiscount_CommonEmployerDiscount : Return "The Association Discount is not available with the Common Employer discount."
            Case Err.Vermont_MMB_2300 : Return "The Maximum Monthly Benefit in Vermont must be at least $2,300."
            Case Err.Vermont_MLB_57500 : Return "The Policy Limit in Vermont must be at least $57,500."
            Case Err.Wisconsin_WISE_MLB_120000 : Return "The Policy Limit in Wisconsin (State Employees) must be at least $120,000."
            Case Err.MMB_1500_10000 : Return "The Maximum Monthly Benefit must be between $1,500 and $10,000."
            Case Err.MLB_50000_500000 : Return "The Maximum Lifetime Benefit must be between $50,000 and $500,000."
            Case Err.MLB_500000 : Return "The Maximum Lifetime Benefit must be less than or equal to $500,000."
            Case Err.South_Dakota_MMB_3000 : Return "The Maximum Monthly Benefit in South Dakota must be at least $3,000."
            Case Err.South_Dakota_MLB_75000 : Return "The Policy Limit in South Dakota must be at least $75,000."
            Case Err.California_MMB_3000 : Return "The Maximum Monthly Benefit in California must be at least $3,000."
            Case Err.California_MLB_75000 : Return "The Policy Limit in California must be at least $75,000."
            Case Err.New_York_MMB_3100 : Return "The Maximum Monthly Benefit in New York must be at least $3,100."
            Case Err.New_York_MLB_77500 : Return "The Policy Limit in New York must be at least $77,500."
            Case Err.Arizona_SharedCare_Must_Be_At_Least_3_Years : Return "In Arizona, the Benefit Period must be at least 3 years with Shared Care."
            Case Err.New_York_SharedCare_Must_Be_At_Least_3_Years : Return "In New York, the Benefit Period must be at least 3 years with Shared Care."
            Case Err.Indiana_Inflation_No_Limited_Period_At_Least_3_Percent : Return "In Indiana, the Limited Period Inflation Options are not available and the Inflation Percent must be at least 3%."
            Case Err.Wisconsin_WISE_Inflation_At_Least_3_Percent : Return "In Wisconsin (State Employees), the Inflation Percent must be at least 3%."
            Case Err.Connecticut_Inflation_No_Limited_Period : Return "In Connecticut, the Limited Period Inflation Options are not available."
            Case Err.Wisconsin_WISE_Must_Have_Inflation : Return "In Wisconsin (State Employees), you must pick an Inflation Option."
            Case Else
                Return ""
        End Select
    End Function
#End Region
    ''' <summary>
    ''' Option enums shared by inputs, verification and table lookups. Verify2 and the partnership
    ''' checks compare these by numeric order, and the get* lookups build table column and row names
    ''' from member names. Reordering or renaming members therefore changes both the rules and the
    ''' lookups.
    ''' </summary>
    Public Class Enums
            ''' <summary>
            ''' Member names become Misc column suffixes, for example "AlfOptionPercent70".
            ''' </summary>
            Public Enum AlfOption
                Percent100
                Percent80
                Percent75
                Percent70
                Percent60
                Percent50
            End Enum
            ''' <summary>
            ''' ReallyNone marks "no association discount, even for WISE products". SetupVerify
            ''' turns it into None after the product defaults.
            ''' </summary>
            Public Enum AssociationDiscount
                None
                Percent5
                ReallyNone
            End Enum
            ''' <summary>
            ''' The explicit Years2 = 2 makes each value equal its number of years, which
            ''' getDurationFactor multiplies by 360. UseMLB is 0, below every year value, so
            ''' comparisons such as "greater than Years3" never reject it.
            ''' </summary>
            Public Enum BenefitPeriod
                UseMLB
                Years2 = 2
                Years3
                Years4
                Years5
                Years6
            End Enum
            ''' <summary>
            ''' In this class, only DebugData reads this choice.
            ''' </summary>
            Public Enum BirthdayLast30Days
                None
                Yes
            End Enum
            ''' <summary>
            ''' getMonthlyCash turns Percent30 and Percent40 into 0.3 and 0.4 of the scaled MMB.
            ''' </summary>
            Public Enum Cash
                None
                Percent30
                Percent40
            End Enum
            ''' <summary>
            ''' Whose quote an Inputs holds, client or spouse.
            ''' </summary>
            Public Enum Client
                Client
                Spouse
            End Enum
            Public Enum CommonEmployerDiscount
                None
                Percent5
            End Enum
            Public Enum Elim
                Days0
                Days30
                Days60
                Days90
                Days180
                Days365
            End Enum
            ''' <summary>
            ''' SetupVerify forces Basic for Secure-type products and for California.
            ''' </summary>
            Public Enum Hhc
                Basic
                Professional
            End Enum
            ''' <summary>
            ''' The waiver's Misc column also includes the elimination period when Yes is chosen.
            ''' </summary>
            Public Enum HhcElimWaiver
                None
                Yes
            End Enum
            ''' <summary>
            ''' getMonthlyCash scales the MMB by these percentages: 100%, 75% or 50%.
            ''' </summary>
            Public Enum HhcOption
                Percent100
                Percent75
                Percent50
            End Enum
            ''' <summary>
            ''' Each member name encodes a combined choice: B or N for buy-up or non-buy-up, LT, 20,
            ''' 15 or 10 for the term, then "Percent" and three digits, where 300 stands for 3%.
            ''' Groups are declared BLT, B20, B15, B10, NLT, N20, N15, N10, each running from 500
            ''' down to 100. Verify2's ordinal ranges depend on exactly this order.
            ''' </summary>
            Public Enum Inflation
                ''' <summary>
                ''' None is 0, so a new Inputs starts with no inflation.
                ''' </summary>
                None

                BLTPercent500
                BLTPercent475
                BLTPercent450
                BLTPercent425
                BLTPercent400
                BLTPercent375
                BLTPercent350
                BLTPercent325
                BLTPercent300
                BLTPercent275
                BLTPercent250
                BLTPercent225
                BLTPercent200
                BLTPercent175
                BLTPercent150
                BLTPercent125
                BLTPercent100

                B20Percent500
                B20Percent475
                B20Percent450
                B20Percent425
                B20Percent400
                B20Percent375
                B20Percent350
                B20Percent325
                B20Percent300
                B20Percent275
                B20Percent250
                B20Percent225
                B20Percent200
                B20Percent175
                B20Percent150
                B20Percent125
                B20Percent100

                B15Percent500
                B15Percent475
                B15Percent450
                B15Percent425
                B15Percent400
                B15Percent375
                B15Percent350
                B15Percent325
                B15Percent300
                B15Percent275
                B15Percent250
                B15Percent225
                B15Percent200
                B15Percent175
                B15Percent150
                B15Percent125
                B15Percent100

                B10Percent500
                B10Percent475
                B10Percent450
                B10Percent425
                B10Percent400
                B10Percent375
                B10Percent350
                B10Percent325
                B10Percent300
                B10Percent275
                B10Percent250
                B10Percent225
                B10Percent200
                B10Percent175
                B10Percent150
                B10Percent125
                B10Percent100

                NLTPercent500
                NLTPercent475
                NLTPercent450
                NLTPercent425
                NLTPercent400
                NLTPercent375
                NLTPercent350
                NLTPercent325
                NLTPercent300
                NLTPercent275
                NLTPercent250
                NLTPercent225
                NLTPercent200
                NLTPercent175
                NLTPercent150
                NLTPercent125
                NLTPercent100

                N20Percent500
                N20Percent475
                N20Percent450
                N20Percent425
                N20Percent400
                N20Percent375
                N20Percent350
                N20Percent325
                N20Percent300
                N20Percent275
                N20Percent250
                N20Percent225
                N20Percent200
                N20Percent175
                N20Percent150
                N20Percent125
                N20Percent100

                N15Percent500
                N15Percent475
                N15Percent450
                N15Percent425
                N15Percent400
                N15Percent375
                N15Percent350
                N15Percent325
                N15Percent300
                N15Percent275
                N15Percent250
                N15Percent225
                N15Percent200
                N15Percent175
                N15Percent150
                N15Percent125
                N15Percent100

                N10Percent500
                N10Percent475
                N10Percent450
                N10Percent425
                N10Percent400
                N10Percent375
                N10Percent350
                N10Percent325
                N10Percent300
                N10Percent275
                N10Percent250
                N10Percent225
                N10Percent200
                N10Percent175
                N10Percent150
                N10Percent125
                N10Percent100


            End Enum
            ''' <summary>
            ''' Declared in ascending order, so Wisconsin's, Indiana's and the partnership tables'
            ''' range tests compare options numerically. None is 0 and below every rate.
            ''' </summary>
            Public Enum InflationOption
                None
                Percent100
                Percent125
                Percent150
                Percent175
                Percent200
                Percent225
                Percent250
                Percent275
                Percent300
                Percent325
                Percent350
                Percent375
                Percent400
                Percent425
                Percent450
                Percent475
                Percent500
            End Enum
            ''' <summary>
            ''' Lifetime comes before the limited terms, so Years20 through Years10 form one
            ''' contiguous range for the state checks.
            ''' </summary>
            Public Enum InflationTerm
                None
                Lifetime
                Years20
                Years15
                Years10
            End Enum
            ''' <summary>
            ''' Buy-up or non-buy-up. SetupVerify fixes NonBuyup for Secure-type products and Buyup
            ''' for Custom-type products.
            ''' </summary>
            Public Enum InflationType
                None
                Buyup
                NonBuyup
            End Enum
            Public Enum JointWop
                None
                Yes
            End Enum
            ''' <summary>
            ''' Limited-pay choices; the member name becomes the Lpo table column suffix.
            ''' </summary>
            Public Enum Lpo
                Lifetime
                Pay20
                Pay10
                Pay65
                SinglePay
            End Enum
            ''' <summary>
            ''' A policy limit that is none of the listed amounts; the illustrations compare an Mlb
            ''' amount with it.
            ''' </summary>
            Public Enum Mlb
                Other
            End Enum
            ''' <summary>
            ''' getModalFrequencyFactors maps these to 1, 2, 4 and 12 payments per year.
            ''' </summary>
            Public Enum Mode
                Annual
                SemiAnnual
                Quarterly
                Monthly
            End Enum
            Public Enum Nfo
                None
                Yes
            End Enum
            ''' <summary>
            ''' BothInsured is 0 and the Inputs default. The spouse-rider checks in Verify2 depend
            ''' on it.
            ''' </summary>
            Public Enum Partners
                BothInsured
                OneInsured
                None
            End Enum
            Public Enum Partnership
                None
                Yes
            End Enum
            Public Enum ProducerDiscount
                None
                Percent5
            End Enum
            ''' <summary>
            ''' Universal is 0 and the Inputs default; it takes the short path through Verify2.
            ''' </summary>
            Public Enum Product
                Universal
                Secure
                Custom
                Secure_WISE
                Custom_WISE
            End Enum
            Public Enum QuoteType
                One
                Two
            End Enum
            ''' <summary>
            ''' [Select] is bracketed because Select is a keyword; its ToString is "Select".
            ''' </summary>
            Public Enum Rateclass
                Preferred
                [Select]
                ClassI
                ClassII
            End Enum
            ''' <summary>
            ''' MmbX3LessClaims is layered at a different point in Calculate from the other members.
            ''' </summary>
            Public Enum Rop
                None
                BeforeAge65
                MmbX3LessClaims
                LessClaims
            End Enum
            Public Enum Security
                None
                Yes
            End Enum
            ''' <summary>
            ''' None is priced as female by getSexKey.
            ''' </summary>
            Public Enum Sex
                None
                Male
                Female
            End Enum
            Public Enum SharedCare
                None
                Yes
            End Enum
            ''' <summary>
            ''' Each name gives the period in days. getSpouseSharedCarePeriod picks one from the
            ''' duration, and the name becomes the Misc column suffix.
            ''' </summary>
            Public Enum SharedCarePeriod
                None
                Days720
                Days1080
                Days1440
                Days1800
                Days2160
                Days2880
            End Enum
            ''' <summary>
            ''' A member's position is its index into StatesEnabled and PartnershipState, so the
            ''' order must stay in step with those 52-slot arrays. Virgin_Islands (51) is the last
            ''' slot.
            ''' </summary>
            Public Enum State
                Alabama
                Alaska
                Arizona
                Arkansas
                California
                Colorado
                Connecticut
                Delaware
                District_of_Columbia
                Florida
                Georgia
                Hawaii
                Idaho
                Illinois
                Indiana
                Iowa
                Kansas
                Kentucky
                Louisiana
                Maine
                Maryland
                Massachusetts
                Michigan
                Minnesota
                Mississippi
                Missouri
                Montana
                Nebraska
                Nevada
                New_Hampshire
                New_Jersey
                New_Mexico
                New_York
                North_Carolina
                North_Dakota
                Ohio
                Oklahoma
                Oregon
                Pennsylvania
                Rhode_Island
                South_Carolina
                South_Dakota
                Tennessee
                Texas
                Utah
                Vermont
                Virginia
                Washington
                West_Virginia
                Wisconsin
                Wyoming
                Virgin_Islands
            End Enum
            ''' <summary>
            ''' Survivorship periods in days; the name becomes the Misc column suffix.
            ''' </summary>
            Public Enum Survivorship
                None
                Days2520
                Days2880
                Days3600
            End Enum
        End Class
#Region "Structures for Inputs, Outputs, and Errors"
    ''' <summary>
    ''' One insured's quote choices. Most are plain fields, but the four inflation values stay in
    ''' step through properties: the combined Inflation choice and its type, term and option parts.
    ''' </summary>
    Public Class Inputs
        Public QuoteType As Enums.QuoteType
        Public Client As Enums.Client
        Public Age As Integer
        Public Sex As Enums.Sex
        Public Mmb As Decimal
        Public Mlb As Decimal
        Public State As Enums.State
        Public Partners As Enums.Partners
        Public AssociationDiscount As Enums.AssociationDiscount             ' To union with partner.
        Public CommonEmployerDiscount As Enums.CommonEmployerDiscount
        Public ProducerDiscount As Enums.ProducerDiscount
        Public Rateclass As Enums.Rateclass
        Public Mode As Enums.Mode
        Public BenefitPeriod As Enums.BenefitPeriod
        Public Elim As Enums.Elim
        ''' <summary>
        ''' The combined inflation choice. Setting Inflation splits it into the three parts below,
        ''' and setting any part rebuilds it from all three.
        ''' </summary>
        Private mInflation As Enums.Inflation
        Private mInflationType As Enums.InflationType
        Private mInflationTerm As Enums.InflationTerm
        Private mInflationOption As Enums.InflationOption
        Public HhcElimWaiver As Enums.HhcElimWaiver
        Public Nfo As Enums.Nfo
        Public Survivorship As Enums.Survivorship                           ' To union with partner.
        Public Rop As Enums.Rop                                             ' To union with partner.
        Public Lpo As Enums.Lpo
        Public Security As Enums.Security
        Public Hhc As Enums.Hhc
        Public HhcOption As Enums.HhcOption
        Public AlfOption As Enums.AlfOption
        Public Cash As Enums.Cash
        Public SharedCare As Enums.SharedCare
        Public Product As Enums.Product
        Public Partnership As Enums.Partnership
        Public JointWop As Enums.JointWop
        Public BirthdayLast30Days As Enums.BirthdayLast30Days
        Public Birthdate As String

        ''' <summary>
        ''' Type, term and option are set through their properties, and each one rebuilds
        ''' mInflation. Because the term is None, Inflation stays None while the option keeps
        ''' Percent300 for when a term is picked.
        ''' </summary>
        Sub New()
            QuoteType = Enums.QuoteType.Two
            Client = Enums.Client.Client
            Age = 50
            Sex = Enums.Sex.Male
            Mmb = 1500
            Mlb = 50000
            State = Enums.State.Alabama
            Partners = Enums.Partners.BothInsured
            AssociationDiscount = Enums.AssociationDiscount.None
            CommonEmployerDiscount = Enums.CommonEmployerDiscount.None
            ProducerDiscount = Enums.ProducerDiscount.None
            Rateclass = Enums.Rateclass.Preferred
            Mode = Enums.Mode.Annual
            BenefitPeriod = Enums.BenefitPeriod.Years2
            Elim = Enums.Elim.Days90
            mInflation = MoORateEngine.Enums.Inflation.None
            InflationType = MoORateEngine.Enums.InflationType.Buyup
            InflationTerm = MoORateEngine.Enums.InflationTerm.None
            InflationOption = MoORateEngine.Enums.InflationOption.Percent300
            HhcElimWaiver = Enums.HhcElimWaiver.None
            Nfo = Enums.Nfo.None
            Survivorship = Enums.Survivorship.None
            Rop = Enums.Rop.None
            Lpo = Enums.Lpo.Lifetime
            Security = Enums.Security.None
            Hhc = Enums.Hhc.Basic
            HhcOption = Enums.HhcOption.Percent100
            AlfOption = Enums.AlfOption.Percent100
            Cash = Enums.Cash.None
            SharedCare = Enums.SharedCare.None
            Product = Enums.Product.Universal
            Partnership = Enums.Partnership.None
            JointWop = Enums.JointWop.None
            BirthdayLast30Days = Enums.BirthdayLast30Days.None
            Birthdate = ""
        End Sub
        ''' <summary>
        ''' Copies every choice from i. The three inflation parts go through their properties, each
        ''' rebuilding mInflation from the parts set so far. After the last one, mInflation is
        ''' rebuilt from i's three parts rather than kept from i.mInflation.
        ''' </summary>
        Public Sub Copy(ByVal i As Inputs)
            QuoteType = i.QuoteType
            Client = i.Client
            Age = i.Age
            Sex = i.Sex
            Mmb = i.Mmb
            Mlb = i.Mlb
            State = i.State
            Partners = i.Partners
            AssociationDiscount = i.AssociationDiscount
            CommonEmployerDiscount = i.CommonEmployerDiscount
            ProducerDiscount = i.ProducerDiscount
            Rateclass = i.Rateclass
            Mode = i.Mode
            BenefitPeriod = i.BenefitPeriod
            Elim = i.Elim
            mInflation = i.mInflation
            InflationType = i.InflationType
            InflationTerm = i.InflationTerm
            InflationOption = i.InflationOption
            HhcElimWaiver = i.HhcElimWaiver
            Nfo = i.Nfo
            Survivorship = i.Survivorship
            Rop = i.Rop
            Lpo = i.Lpo
            Security = i.Security
            Hhc = i.Hhc
            HhcOption = i.HhcOption
            AlfOption = i.AlfOption
            Cash = i.Cash
            SharedCare = i.SharedCare
            Product = i.Product
            Partnership = i.Partnership
            JointWop = i.JointWop
            BirthdayLast30Days = i.BirthdayLast30Days
            Birthdate = i.Birthdate
        End Sub
        ''' <summary>
        ''' Setting a combined choice updates all three parts. For example, B15Percent325 gives
        ''' Buyup, Years15 and Percent325.
        ''' </summary>
        Public Property Inflation As Enums.Inflation
            Get
                Return mInflation
            End Get
            Set(ByVal v As Enums.Inflation)
                mInflation = v
                ' When v is None, the type and option keep their previous values and only the term
                ' becomes None, so turning inflation off and on again restores the earlier type
                ' and rate.
                mInflationType = getInflationType(mInflation)
                mInflationTerm = getInflationTerm(mInflation)
                mInflationOption = getInflationOption(mInflation)
            End Set
        End Property
        ''' <summary>
        ''' Rebuilds the combined value from all three parts. While the term is None, the result is
        ''' None whatever the option.
        ''' </summary>
        Public Property InflationOption As Enums.InflationOption
            Get
                Return mInflationOption
            End Get
            Set(ByVal v As Enums.InflationOption)
                mInflationOption = v
                mInflation = getInflation(mInflationType, mInflationTerm, mInflationOption)
            End Set
        End Property
        ''' <summary>
        ''' Setting the term None turns the combined choice off. Picking a term again brings back
        ''' the stored type and option.
        ''' </summary>
        Public Property InflationTerm As Enums.InflationTerm
            Get
                Return mInflationTerm
            End Get
            Set(ByVal v As Enums.InflationTerm)
                mInflationTerm = v
                mInflation = getInflation(mInflationType, mInflationTerm, mInflationOption)
            End Set
        End Property
        ''' <summary>
        ''' Changing the type swaps, for example, B20Percent300 for N20Percent300 while keeping the
        ''' term and option.
        ''' </summary>
        Public Property InflationType As Enums.InflationType
            Get
                Return mInflationType
            End Get
            Set(ByVal v As Enums.InflationType)
                mInflationType = v
                mInflation = getInflation(mInflationType, mInflationTerm, mInflationOption)
            End Set
        End Property
        ''' <summary>
        ''' Reads the first letter of the member name: "N" means non-buy-up and anything else
        ''' buy-up. None keeps the current type.
        ''' </summary>
        Private Function getInflationType(ByVal v As Enums.Inflation) As Enums.InflationType
            If v = Enums.Inflation.None Then Return mInflationType
            Select Case Left(v.ToString, 1)
                Case "N" : Return MoORateEngine.Enums.InflationType.NonBuyup
                Case "B" : Return MoORateEngine.Enums.InflationType.Buyup
                Case Else : Return MoORateEngine.Enums.InflationType.Buyup
            End Select
        End Function
        ''' <summary>
        ''' Reads characters 2–3 of the member name: "LT", "20", "15" or "10". For example,
        ''' "N15Percent250" gives Years15.
        ''' </summary>
        Private Function getInflationTerm(ByVal v As Enums.Inflation) As Enums.InflationTerm
            If v = Enums.Inflation.None Then Return MoORateEngine.Enums.InflationTerm.None
            Select Case Mid(v.ToString, 2, 2)
                Case "LT" : Return MoORateEngine.Enums.InflationTerm.Lifetime
                Case "20" : Return MoORateEngine.Enums.InflationTerm.Years20
                Case "15" : Return MoORateEngine.Enums.InflationTerm.Years15
                Case "10" : Return MoORateEngine.Enums.InflationTerm.Years10
                Case Else : Return MoORateEngine.Enums.InflationTerm.None
            End Select
        End Function
        ''' <summary>
        ''' Reads the last three characters of the member name; for example, "325" gives Percent325.
        ''' None keeps the current option.
        ''' </summary>
        Private Function getInflationOption(ByVal v As Enums.Inflation) As Enums.InflationOption
            If v = Enums.Inflation.None Then Return mInflationOption
            Select Case Right(v.ToString, 3)
                Case "500" : Return MoORateEngine.Enums.InflationOption.Percent500
                Case "475" : Return MoORateEngine.Enums.InflationOption.Percent475
                Case "450" : Return MoORateEngine.Enums.InflationOption.Percent450
                Case "425" : Return MoORateEngine.Enums.InflationOption.Percent425
                Case "400" : Return MoORateEngine.Enums.InflationOption.Percent400
                Case "375" : Return MoORateEngine.Enums.InflationOption.Percent375
                Case "350" : Return MoORateEngine.Enums.InflationOption.Percent350
                Case "325" : Return MoORateEngine.Enums.InflationOption.Percent325
                Case "300" : Return MoORateEngine.Enums.InflationOption.Percent300
                Case "275" : Return MoORateEngine.Enums.InflationOption.Percent275
                Case "250" : Return MoORateEngine.Enums.InflationOption.Percent250
                Case "225" : Return MoORateEngine.Enums.InflationOption.Percent225
                Case "200" : Return MoORateEngine.Enums.InflationOption.Percent200
                Case "175" : Return MoORateEngine.Enums.InflationOption.Percent175
                Case "150" : Return MoORateEngine.Enums.InflationOption.Percent150
                Case "125" : Return MoORateEngine.Enums.InflationOption.Percent125
                Case "100" : Return MoORateEngine.Enums.InflationOption.Percent100
                Case Else : Return MoORateEngine.Enums.InflationOption.Percent100
            End Select
        End Function
        ''' <summary>
        ''' The inverse of the three parsers: picks the combined member from type, term and option.
        ''' A type of None, a term of None, or an option of None all give Inflation.None, because
        ''' none of them matches an inner case and control falls to the final return.
        ''' </summary>
        Public Function getInflation(ByVal pInflationType As MoORateEngine.Enums.InflationType, ByVal pInflationTerm As MoORateEngine.Enums.InflationTerm, ByVal pInflationOption As MoORateEngine.Enums.InflationOption) As MoORateEngine.Enums.Inflation
            Select Case pInflationType
                Case MoORateEngine.Enums.InflationType.NonBuyup
                    Select Case pInflationTerm
                        Case Enums.InflationTerm.None : Return MoORateEngine.Enums.Inflation.None
                        Case Enums.InflationTerm.Lifetime
                            Select Case pInflationOption
                                Case MoORateEngine.Enums.InflationOption.Percent100 : Return MoORateEngine.Enums.Inflation.NLTPercent100
                                Case MoORateEngine.Enums.InflationOption.Percent125 : Return MoORateEngine.Enums.Inflation.NLTPercent125
                                Case MoORateEngine.Enums.InflationOption.Percent150 : Return MoORateEngine.Enums.Inflation.NLTPercent150
                                Case MoORateEngine.Enums.InflationOption.Percent175 : Return MoORateEngine.Enums.Inflation.NLTPercent175
                                Case MoORateEngine.Enums.InflationOption.Percent200 : Return MoORateEngine.Enums.Inflation.NLTPercent200
                                Case MoORateEngine.Enums.InflationOption.Percent225 : Return MoORateEngine.Enums.Inflation.NLTPercent225
                                Case MoORateEngine.Enums.InflationOption.Percent250 : Return MoORateEngine.Enums.Inflation.NLTPercent250
                                Case MoORateEngine.Enums.InflationOption.Percent275 : Return MoORateEngine.Enums.Inflation.NLTPercent275
                                Case MoORateEngine.Enums.InflationOption.Percent300 : Return MoORateEngine.Enums.Inflation.NLTPercent300
                                Case MoORateEngine.Enums.InflationOption.Percent325 : Return MoORateEngine.Enums.Inflation.NLTPercent325
                                Case MoORateEngine.Enums.InflationOption.Percent350 : Return MoORateEngine.Enums.Inflation.NLTPercent350
                                Case MoORateEngine.Enums.InflationOption.Percent375 : Return MoORateEngine.Enums.Inflation.NLTPercent375
                                Case MoORateEngine.Enums.InflationOption.Percent400 : Return MoORateEngine.Enums.Inflation.NLTPercent400
                                Case MoORateEngine.Enums.InflationOption.Percent425 : Return MoORateEngine.Enums.Inflation.NLTPercent425
                                Case MoORateEngine.Enums.InflationOption.Percent450 : Return MoORateEngine.Enums.Inflation.NLTPercent450
                                Case MoORateEngine.Enums.InflationOption.Percent475 : Return MoORateEngine.Enums.Inflation.NLTPercent475
                                Case MoORateEngine.Enums.InflationOption.Percent500 : Return MoORateEngine.Enums.Inflation.NLTPercent500
                            End Select
                        Case Enums.InflationTerm.Years20
                            Select Case pInflationOption
                                Case MoORateEngine.Enums.InflationOption.Percent100 : Return MoORateEngine.Enums.Inflation.N20Percent100
                                Case MoORateEngine.Enums.InflationOption.Percent125 : Return MoORateEngine.Enums.Inflation.N20Percent125
                                Case MoORateEngine.Enums.InflationOption.Percent150 : Return MoORateEngine.Enums.Inflation.N20Percent150
                                Case MoORateEngine.Enums.InflationOption.Percent175 : Return MoORateEngine.Enums.Inflation.N20Percent175
                                Case MoORateEngine.Enums.InflationOption.Percent200 : Return MoORateEngine.Enums.Inflation.N20Percent200
                                Case MoORateEngine.Enums.InflationOption.Percent225 : Return MoORateEngine.Enums.Inflation.N20Percent225
                                Case MoORateEngine.Enums.InflationOption.Percent250 : Return MoORateEngine.Enums.Inflation.N20Percent250
                                Case MoORateEngine.Enums.InflationOption.Percent275 : Return MoORateEngine.Enums.Inflation.N20Percent275
                                Case MoORateEngine.Enums.InflationOption.Percent300 : Return MoORateEngine.Enums.Inflation.N20Percent300
                                Case MoORateEngine.Enums.InflationOption.Percent325 : Return MoORateEngine.Enums.Inflation.N20Percent325
                                Case MoORateEngine.Enums.InflationOption.Percent350 : Return MoORateEngine.Enums.Inflation.N20Percent350
                                Case MoORateEngine.Enums.InflationOption.Percent375 : Return MoORateEngine.Enums.Inflation.N20Percent375
                                Case MoORateEngine.Enums.InflationOption.Percent400 : Return MoORateEngine.Enums.Inflation.N20Percent400
                                Case MoORateEngine.Enums.InflationOption.Percent425 : Return MoORateEngine.Enums.Inflation.N20Percent425
                                Case MoORateEngine.Enums.InflationOption.Percent450 : Return MoORateEngine.Enums.Inflation.N20Percent450
                                Case MoORateEngine.Enums.InflationOption.Percent475 : Return MoORateEngine.Enums.Inflation.N20Percent475
                                Case MoORateEngine.Enums.InflationOption.Percent500 : Return MoORateEngine.Enums.Inflation.N20Percent500
                            End Select
                        Case Enums.InflationTerm.Years15
                            Select Case pInflationOption
                                Case MoORateEngine.Enums.InflationOption.Percent100 : Return MoORateEngine.Enums.Inflation.N15Percent100
                                Case MoORateEngine.Enums.InflationOption.Percent125 : Return MoORateEngine.Enums.Inflation.N15Percent125
                                Case MoORateEngine.Enums.InflationOption.Percent150 : Return MoORateEngine.Enums.Inflation.N15Percent150
                                Case MoORateEngine.Enums.InflationOption.Percent175 : Return MoORateEngine.Enums.Inflation.N15Percent175
                                Case MoORateEngine.Enums.InflationOption.Percent200 : Return MoORateEngine.Enums.Inflation.N15Percent200
                                Case MoORateEngine.Enums.InflationOption.Percent225 : Return MoORateEngine.Enums.Inflation.N15Percent225
                                Case MoORateEngine.Enums.InflationOption.Percent250 : Return MoORateEngine.Enums.Inflation.N15Percent250
                                Case MoORateEngine.Enums.InflationOption.Percent275 : Return MoORateEngine.Enums.Inflation.N15Percent275
                                Case MoORateEngine.Enums.InflationOption.Percent300 : Return MoORateEngine.Enums.Inflation.N15Percent300
                                Case MoORateEngine.Enums.InflationOption.Percent325 : Return MoORateEngine.Enums.Inflation.N15Percent325
                                Case MoORateEngine.Enums.InflationOption.Percent350 : Return MoORateEngine.Enums.Inflation.N15Percent350
                                Case MoORateEngine.Enums.InflationOption.Percent375 : Return MoORateEngine.Enums.Inflation.N15Percent375
                                Case MoORateEngine.Enums.InflationOption.Percent400 : Return MoORateEngine.Enums.Inflation.N15Percent400
                                Case MoORateEngine.Enums.InflationOption.Percent425 : Return MoORateEngine.Enums.Inflation.N15Percent425
                                Case MoORateEngine.Enums.InflationOption.Percent450 : Return MoORateEngine.Enums.Inflation.N15Percent450
                                Case MoORateEngine.Enums.InflationOption.Percent475 : Return MoORateEngine.Enums.Inflation.N15Percent475
                                Case MoORateEngine.Enums.InflationOption.Percent500 : Return MoORateEngine.Enums.Inflation.N15Percent500
                            End Select
                        Case Enums.InflationTerm.Years10
                            Select Case pInflationOption
                                Case MoORateEngine.Enums.InflationOption.Percent100 : Return MoORateEngine.Enums.Inflation.N10Percent100
                                Case MoORateEngine.Enums.InflationOption.Percent125 : Return MoORateEngine.Enums.Inflation.N10Percent125
                                Case MoORateEngine.Enums.InflationOption.Percent150 : Return MoORateEngine.Enums.Inflation.N10Percent150
                                Case MoORateEngine.Enums.InflationOption.Percent175 : Return MoORateEngine.Enums.Inflation.N10Percent175
                                Case MoORateEngine.Enums.InflationOption.Percent200 : Return MoORateEngine.Enums.Inflation.N10Percent200
                                Case MoORateEngine.Enums.InflationOption.Percent225 : Return MoORateEngine.Enums.Inflation.N10Percent225
                                Case MoORateEngine.Enums.InflationOption.Percent250 : Return MoORateEngine.Enums.Inflation.N10Percent250
                                Case MoORateEngine.Enums.InflationOption.Percent275 : Return MoORateEngine.Enums.Inflation.N10Percent275
                                Case MoORateEngine.Enums.InflationOption.Percent300 : Return MoORateEngine.Enums.Inflation.N10Percent300
                                Case MoORateEngine.Enums.InflationOption.Percent325 : Return MoORateEngine.Enums.Inflation.N10Percent325
                                Case MoORateEngine.Enums.InflationOption.Percent350 : Return MoORateEngine.Enums.Inflation.N10Percent350
                                Case MoORateEngine.Enums.InflationOption.Percent375 : Return MoORateEngine.Enums.Inflation.N10Percent375
                                Case MoORateEngine.Enums.InflationOption.Percent400 : Return MoORateEngine.Enums.Inflation.N10Percent400
                                Case MoORateEngine.Enums.InflationOption.Percent425 : Return MoORateEngine.Enums.Inflation.N10Percent425
                                Case MoORateEngine.Enums.InflationOption.Percent450 : Return MoORateEngine.Enums.Inflation.N10Percent450
                                Case MoORateEngine.Enums.InflationOption.Percent475 : Return MoORateEngine.Enums.Inflation.N10Percent475
                                Case MoORateEngine.Enums.InflationOption.Percent500 : Return MoORateEngine.Enums.Inflation.N10Percent500
                            End Select
                    End Select
                Case MoORateEngine.Enums.InflationType.Buyup
                    Select Case pInflationTerm
                        Case Enums.InflationTerm.None : Return MoORateEngine.Enums.Inflation.None
                        Case Enums.InflationTerm.Lifetime
                            Select Case pInflationOption
                                Case MoORateEngine.Enums.InflationOption.Percent100 : Return MoORateEngine.Enums.Inflation.BLTPercent100
                                Case MoORateEngine.Enums.InflationOption.Percent125 : Return MoORateEngine.Enums.Inflation.BLTPercent125
                                Case MoORateEngine.Enums.InflationOption.Percent150 : Return MoORateEngine.Enums.Inflation.BLTPercent150
                                Case MoORateEngine.Enums.InflationOption.Percent175 : Return MoORateEngine.Enums.Inflation.BLTPercent175
                                Case MoORateEngine.Enums.InflationOption.Percent200 : Return MoORateEngine.Enums.Inflation.BLTPercent200
                                Case MoORateEngine.Enums.InflationOption.Percent225 : Return MoORateEngine.Enums.Inflation.BLTPercent225
                                Case MoORateEngine.Enums.InflationOption.Percent250 : Return MoORateEngine.Enums.Inflation.BLTPercent250
                                Case MoORateEngine.Enums.InflationOption.Percent275 : Return MoORateEngine.Enums.Inflation.BLTPercent275
                                Case MoORateEngine.Enums.InflationOption.Percent300 : Return MoORateEngine.Enums.Inflation.BLTPercent300
                                Case MoORateEngine.Enums.InflationOption.Percent325 : Return MoORateEngine.Enums.Inflation.BLTPercent325
                                Case MoORateEngine.Enums.InflationOption.Percent350 : Return MoORateEngine.Enums.Inflation.BLTPercent350
                                Case MoORateEngine.Enums.InflationOption.Percent375 : Return MoORateEngine.Enums.Inflation.BLTPercent375
                                Case MoORateEngine.Enums.InflationOption.Percent400 : Return MoORateEngine.Enums.Inflation.BLTPercent400
                                Case MoORateEngine.Enums.InflationOption.Percent425 : Return MoORateEngine.Enums.Inflation.BLTPercent425
                                Case MoORateEngine.Enums.InflationOption.Percent450 : Return MoORateEngine.Enums.Inflation.BLTPercent450
                                Case MoORateEngine.Enums.InflationOption.Percent475 : Return MoORateEngine.Enums.Inflation.BLTPercent475
                                Case MoORateEngine.Enums.InflationOption.Percent500 : Return MoORateEngine.Enums.Inflation.BLTPercent500
                            End Select
                        Case Enums.InflationTerm.Years20
                            Select Case pInflationOption
                                Case MoORateEngine.Enums.InflationOption.Percent100 : Return MoORateEngine.Enums.Inflation.B20Percent100
                                Case MoORateEngine.Enums.InflationOption.Percent125 : Return MoORateEngine.Enums.Inflation.B20Percent125
                                Case MoORateEngine.Enums.InflationOption.Percent150 : Return MoORateEngine.Enums.Inflation.B20Percent150
                                Case MoORateEngine.Enums.InflationOption.Percent175 : Return MoORateEngine.Enums.Inflation.B20Percent175
                                Case MoORateEngine.Enums.InflationOption.Percent200 : Return MoORateEngine.Enums.Inflation.B20Percent200
                                Case MoORateEngine.Enums.InflationOption.Percent225 : Return MoORateEngine.Enums.Inflation.B20Percent225
                                Case MoORateEngine.Enums.InflationOption.Percent250 : Return MoORateEngine.Enums.Inflation.B20Percent250
                                Case MoORateEngine.Enums.InflationOption.Percent275 : Return MoORateEngine.Enums.Inflation.B20Percent275
                                Case MoORateEngine.Enums.InflationOption.Percent300 : Return MoORateEngine.Enums.Inflation.B20Percent300
                                Case MoORateEngine.Enums.InflationOption.Percent325 : Return MoORateEngine.Enums.Inflation.B20Percent325
                                Case MoORateEngine.Enums.InflationOption.Percent350 : Return MoORateEngine.Enums.Inflation.B20Percent350
                                Case MoORateEngine.Enums.InflationOption.Percent375 : Return MoORateEngine.Enums.Inflation.B20Percent375
                                Case MoORateEngine.Enums.InflationOption.Percent400 : Return MoORateEngine.Enums.Inflation.B20Percent400
                                Case MoORateEngine.Enums.InflationOption.Percent425 : Return MoORateEngine.Enums.Inflation.B20Percent425
                                Case MoORateEngine.Enums.InflationOption.Percent450 : Return MoORateEngine.Enums.Inflation.B20Percent450
                                Case MoORateEngine.Enums.InflationOption.Percent475 : Return MoORateEngine.Enums.Inflation.B20Percent475
                                Case MoORateEngine.Enums.InflationOption.Percent500 : Return MoORateEngine.Enums.Inflation.B20Percent500
                            End Select
                        Case Enums.InflationTerm.Years15
                            Select Case pInflationOption
                                Case MoORateEngine.Enums.InflationOption.Percent100 : Return MoORateEngine.Enums.Inflation.B15Percent100
                                Case MoORateEngine.Enums.InflationOption.Percent125 : Return MoORateEngine.Enums.Inflation.B15Percent125
                                Case MoORateEngine.Enums.InflationOption.Percent150 : Return MoORateEngine.Enums.Inflation.B15Percent150
                                Case MoORateEngine.Enums.InflationOption.Percent175 : Return MoORateEngine.Enums.Inflation.B15Percent175
                                Case MoORateEngine.Enums.InflationOption.Percent200 : Return MoORateEngine.Enums.Inflation.B15Percent200
                                Case MoORateEngine.Enums.InflationOption.Percent225 : Return MoORateEngine.Enums.Inflation.B15Percent225
                                Case MoORateEngine.Enums.InflationOption.Percent250 : Return MoORateEngine.Enums.Inflation.B15Percent250
                                Case MoORateEngine.Enums.InflationOption.Percent275 : Return MoORateEngine.Enums.Inflation.B15Percent275
                                Case MoORateEngine.Enums.InflationOption.Percent300 : Return MoORateEngine.Enums.Inflation.B15Percent300
                                Case MoORateEngine.Enums.InflationOption.Percent325 : Return MoORateEngine.Enums.Inflation.B15Percent325
                                Case MoORateEngine.Enums.InflationOption.Percent350 : Return MoORateEngine.Enums.Inflation.B15Percent350
                                Case MoORateEngine.Enums.InflationOption.Percent375 : Return MoORateEngine.Enums.Inflation.B15Percent375
                                Case MoORateEngine.Enums.InflationOption.Percent400 : Return MoORateEngine.Enums.Inflation.B15Percent400
                                Case MoORateEngine.Enums.InflationOption.Percent425 : Return MoORateEngine.Enums.Inflation.B15Percent425
                                Case MoORateEngine.Enums.InflationOption.Percent450 : Return MoORateEngine.Enums.Inflation.B15Percent450
                                Case MoORateEngine.Enums.InflationOption.Percent475 : Return MoORateEngine.Enums.Inflation.B15Percent475
                                Case MoORateEngine.Enums.InflationOption.Percent500 : Return MoORateEngine.Enums.Inflation.B15Percent500
                            End Select
                        Case Enums.InflationTerm.Years10
                            Select Case pInflationOption
                                Case MoORateEngine.Enums.InflationOption.Percent100 : Return MoORateEngine.Enums.Inflation.B10Percent100
                                Case MoORateEngine.Enums.InflationOption.Percent125 : Return MoORateEngine.Enums.Inflation.B10Percent125
                                Case MoORateEngine.Enums.InflationOption.Percent150 : Return MoORateEngine.Enums.Inflation.B10Percent150
                                Case MoORateEngine.Enums.InflationOption.Percent175 : Return MoORateEngine.Enums.Inflation.B10Percent175
                                Case MoORateEngine.Enums.InflationOption.Percent200 : Return MoORateEngine.Enums.Inflation.B10Percent200
                                Case MoORateEngine.Enums.InflationOption.Percent225 : Return MoORateEngine.Enums.Inflation.B10Percent225
                                Case MoORateEngine.Enums.InflationOption.Percent250 : Return MoORateEngine.Enums.Inflation.B10Percent250
                                Case MoORateEngine.Enums.InflationOption.Percent275 : Return MoORateEngine.Enums.Inflation.B10Percent275
                                Case MoORateEngine.Enums.InflationOption.Percent300 : Return MoORateEngine.Enums.Inflation.B10Percent300
                                Case MoORateEngine.Enums.InflationOption.Percent325 : Return MoORateEngine.Enums.Inflation.B10Percent325
                                Case MoORateEngine.Enums.InflationOption.Percent350 : Return MoORateEngine.Enums.Inflation.B10Percent350
                                Case MoORateEngine.Enums.InflationOption.Percent375 : Return MoORateEngine.Enums.Inflation.B10Percent375
                                Case MoORateEngine.Enums.InflationOption.Percent400 : Return MoORateEngine.Enums.Inflation.B10Percent400
                                Case MoORateEngine.Enums.InflationOption.Percent425 : Return MoORateEngine.Enums.Inflation.B10Percent425
                                Case MoORateEngine.Enums.InflationOption.Percent450 : Return MoORateEngine.Enums.Inflation.B10Percent450
                                Case MoORateEngine.Enums.InflationOption.Percent475 : Return MoORateEngine.Enums.Inflation.B10Percent475
                                Case MoORateEngine.Enums.InflationOption.Percent500 : Return MoORateEngine.Enums.Inflation.B10Percent500
                            End Select
                    End Select
            End Select
            ' Fallback for type None and for option None under any term.
            Return MoORateEngine.Enums.Inflation.None
        End Function
    End Class
    ''' <summary>
    ''' An error code and its text, which Calculate fills together.
    ''' </summary>
    Public Structure ErrorMessageStructure
        Public Code As MoORateEngine.Err
        Public Text As String
    End Structure
    ''' <summary>
    ''' Per-benefit pricing results for one quote. Only Total and ErrorMessage lack XmlIgnore, and
    ''' within OutputStructure only Modal lacks it. XML serialization therefore writes just
    ''' Total.Modal and the error code and text.
    ''' </summary>
    Public Class Outputs
        <XmlIgnore()> Public Age As OutputStructure
        <XmlIgnore()> Public Sex As OutputStructure
        <XmlIgnore()> Public State As OutputStructure
        <XmlIgnore()> Public Partners As OutputStructure
        <XmlIgnore()> Public AssociationDiscount As OutputStructure
        <XmlIgnore()> Public CommonEmployerDiscount As OutputStructure
        <XmlIgnore()> Public ProducerDiscount As OutputStructure
        <XmlIgnore()> Public Rateclass As OutputStructure
        <XmlIgnore()> Public Mode As OutputStructure
        <XmlIgnore()> Public BenefitPeriod As OutputStructure
        <XmlIgnore()> Public Duration As OutputStructure
        <XmlIgnore()> Public Elim As OutputStructure
        <XmlIgnore()> Public Inflation As OutputStructure
        <XmlIgnore()> Public InflationType As OutputStructure
        <XmlIgnore()> Public InflationTerm As OutputStructure
        <XmlIgnore()> Public InflationOption As OutputStructure
        <XmlIgnore()> Public HhcElimWaiver As OutputStructure
        <XmlIgnore()> Public Nfo As OutputStructure
        <XmlIgnore()> Public Survivorship As OutputStructure
        <XmlIgnore()> Public Rop As OutputStructure
        <XmlIgnore()> Public Lpo As OutputStructure
        <XmlIgnore()> Public Security As OutputStructure
        <XmlIgnore()> Public Hhc As OutputStructure
        <XmlIgnore()> Public HhcOption As OutputStructure
        <XmlIgnore()> Public AlfOption As OutputStructure
        <XmlIgnore()> Public Cash As OutputStructure
        <XmlIgnore()> Public SharedCare As OutputStructure
        <XmlIgnore()> Public JointWop As OutputStructure
        <XmlIgnore()> Public Product As OutputStructure
        ''' <summary>
        ''' These three carry amounts, not multipliers, in Factor: the policy maximum, the monthly
        ''' cash benefit and the MMB, set by Calculate even when verification fails.
        ''' </summary>
        <XmlIgnore()> Public MaximumLifetimeBenefit As OutputStructure
        <XmlIgnore()> Public MonthlyCashBenefit As OutputStructure
        <XmlIgnore()> Public MaximumMonthlyBenefit As OutputStructure
        Public Total As OutputStructure
        Public ErrorMessage As ErrorMessageStructure

        ''' <summary>
        ''' Starts every figure at zero and the error at None, so an Outputs that Calculate returns
        ''' early shows zero premiums.
        ''' </summary>
        Sub New()
            Age.Factor = 0
            Age.Modal = 0
            Age.Annualized = 0
            Sex.Factor = 0
            Sex.Modal = 0
            Sex.Annualized = 0
            State.Factor = 0
            State.Modal = 0
            State.Annualized = 0
            Partners.Factor = 0
            Partners.Modal = 0
            Partners.Annualized = 0
            AssociationDiscount.Factor = 0
            AssociationDiscount.Modal = 0
            AssociationDiscount.Annualized = 0
            CommonEmployerDiscount.Factor = 0
            CommonEmployerDiscount.Modal = 0
            CommonEmployerDiscount.Annualized = 0
            ProducerDiscount.Factor = 0
            ProducerDiscount.Modal = 0
            ProducerDiscount.Annualized = 0
            Rateclass.Factor = 0
            Rateclass.Modal = 0
            Rateclass.Annualized = 0
            Mode.Factor = 0
            Mode.Modal = 0
            Mode.Annualized = 0
            BenefitPeriod.Factor = 0
            BenefitPeriod.Modal = 0
            BenefitPeriod.Annualized = 0
            Duration.Factor = 0
            Duration.Modal = 0
            Duration.Annualized = 0
            Elim.Factor = 0
            Elim.Modal = 0
            Elim.Annualized = 0
            Inflation.Factor = 0
            Inflation.Modal = 0
            Inflation.Annualized = 0
            InflationType.Factor = 0
            InflationType.Modal = 0
            InflationType.Annualized = 0
            InflationTerm.Factor = 0
            InflationTerm.Modal = 0
            InflationTerm.Annualized = 0
            InflationOption.Factor = 0
            InflationOption.Modal = 0
            InflationOption.Annualized = 0
            HhcElimWaiver.Factor = 0
            HhcElimWaiver.Modal = 0
            HhcElimWaiver.Annualized = 0
            Nfo.Factor = 0
            Nfo.Modal = 0
            Nfo.Annualized = 0
            Survivorship.Factor = 0
            Survivorship.Modal = 0
            Survivorship.Annualized = 0
            Rop.Factor = 0
            Rop.Modal = 0
            Rop.Annualized = 0
            Lpo.Factor = 0
            Lpo.Modal = 0
            Lpo.Annualized = 0
            Security.Factor = 0
            Security.Modal = 0
            Security.Annualized = 0
            Hhc.Factor = 0
            Hhc.Modal = 0
            Hhc.Annualized = 0
            HhcOption.Factor = 0
            HhcOption.Modal = 0
            HhcOption.Annualized = 0
            AlfOption.Factor = 0
            AlfOption.Modal = 0
            AlfOption.Annualized = 0
            Cash.Factor = 0
            Cash.Modal = 0
            Cash.Annualized = 0
            SharedCare.Factor = 0
            SharedCare.Modal = 0
            SharedCare.Annualized = 0
            JointWop.Factor = 0
            JointWop.Modal = 0
            JointWop.Annualized = 0
            Product.Factor = 0
            Product.Modal = 0
            Product.Annualized = 0
            MaximumLifetimeBenefit.Factor = 0
            MaximumLifetimeBenefit.Annualized = 0
            MaximumLifetimeBenefit.Modal = 0
            MonthlyCashBenefit.Factor = 0
            MonthlyCashBenefit.Annualized = 0
            MonthlyCashBenefit.Modal = 0
            MaximumMonthlyBenefit.Factor = 0
            MaximumMonthlyBenefit.Annualized = 0
            MaximumMonthlyBenefit.Modal = 0
            Total.Factor = 0
            Total.Modal = 0
            Total.Annualized = 0
            ErrorMessage.Code = Err.None
            ErrorMessage.Text = ""
        End Sub
        ''' <summary>
        ''' Copies every figure and the error from o one value at a time, so this object shares
        ''' nothing with o afterwards.
        ''' </summary>
        Public Sub Copy(ByVal o As Outputs)
            Age.Factor = o.Age.Factor
            Age.Modal = o.Age.Modal
            Age.Annualized = o.Age.Annualized
            Sex.Factor = o.Sex.Factor
            Sex.Modal = o.Sex.Modal
            Sex.Annualized = o.Sex.Annualized
            State.Factor = o.State.Factor
            State.Modal = o.State.Modal
            State.Annualized = o.State.Annualized
            Partners.Factor = o.Partners.Factor
            Partners.Modal = o.Partners.Modal
            Partners.Annualized = o.Partners.Annualized
            AssociationDiscount.Factor = o.AssociationDiscount.Factor
            AssociationDiscount.Modal = o.AssociationDiscount.Modal
            AssociationDiscount.Annualized = o.AssociationDiscount.Annualized
            CommonEmployerDiscount.Factor = o.CommonEmployerDiscount.Factor
            CommonEmployerDiscount.Modal = o.CommonEmployerDiscount.Modal
            CommonEmployerDiscount.Annualized = o.CommonEmployerDiscount.Annualized
            ProducerDiscount.Factor = o.ProducerDiscount.Factor
            ProducerDiscount.Modal = o.ProducerDiscount.Modal
            ProducerDiscount.Annualized = o.ProducerDiscount.Annualized
            Rateclass.Factor = o.Rateclass.Factor
            Rateclass.Modal = o.Rateclass.Modal
            Rateclass.Annualized = o.Rateclass.Annualized
            Mode.Factor = o.Mode.Factor
            Mode.Modal = o.Mode.Modal
            Mode.Annualized = o.Mode.Annualized
            BenefitPeriod.Factor = o.BenefitPeriod.Factor
            BenefitPeriod.Modal = o.BenefitPeriod.Modal
            BenefitPeriod.Annualized = o.BenefitPeriod.Annualized
            Duration.Factor = o.Duration.Factor
            Duration.Modal = o.Duration.Modal
            Duration.Annualized = o.Duration.Annualized
            Elim.Factor = o.Elim.Factor
            Elim.Modal = o.Elim.Modal
            Elim.Annualized = o.Elim.Annualized
            Inflation.Factor = o.Inflation.Factor
            Inflation.Modal = o.Inflation.Modal
            Inflation.Annualized = o.Inflation.Annualized
            InflationType.Factor = o.InflationType.Factor
            InflationType.Modal = o.InflationType.Modal
            InflationType.Annualized = o.InflationType.Annualized
            InflationTerm.Factor = o.InflationTerm.Factor
            InflationTerm.Modal = o.InflationTerm.Modal
            InflationTerm.Annualized = o.InflationTerm.Annualized
            InflationOption.Factor = o.InflationOption.Factor
            InflationOption.Modal = o.InflationOption.Modal
            InflationOption.Annualized = o.InflationOption.Annualized
            HhcElimWaiver.Factor = o.HhcElimWaiver.Factor
            HhcElimWaiver.Modal = o.HhcElimWaiver.Modal
            HhcElimWaiver.Annualized = o.HhcElimWaiver.Annualized
            Nfo.Factor = o.Nfo.Factor
            Nfo.Modal = o.Nfo.Modal
            Nfo.Annualized = o.Nfo.Annualized
            Survivorship.Factor = o.Survivorship.Factor
            Survivorship.Modal = o.Survivorship.Modal
            Survivorship.Annualized = o.Survivorship.Annualized
            Rop.Factor = o.Rop.Factor
            Rop.Modal = o.Rop.Modal
            Rop.Annualized = o.Rop.Annualized
            Lpo.Factor = o.Lpo.Factor
            Lpo.Modal = o.Lpo.Modal
            Lpo.Annualized = o.Lpo.Annualized
            Security.Factor = o.Security.Factor
            Security.Modal = o.Security.Modal
            Security.Annualized = o.Security.Annualized
            Hhc.Factor = o.Hhc.Factor
            Hhc.Modal = o.Hhc.Modal
            Hhc.Annualized = o.Hhc.Annualized
            HhcOption.Factor = o.HhcOption.Factor
            HhcOption.Modal = o.HhcOption.Modal
            HhcOption.Annualized = o.HhcOption.Annualized
            AlfOption.Factor = o.AlfOption.Factor
            AlfOption.Modal = o.AlfOption.Modal
            AlfOption.Annualized = o.AlfOption.Annualized
            Cash.Factor = o.Cash.Factor
            Cash.Modal = o.Cash.Modal
            Cash.Annualized = o.Cash.Annualized
            SharedCare.Factor = o.SharedCare.Factor
            SharedCare.Modal = o.SharedCare.Modal
            SharedCare.Annualized = o.SharedCare.Annualized
            JointWop.Factor = o.JointWop.Factor
            JointWop.Modal = o.JointWop.Modal
            JointWop.Annualized = o.JointWop.Annualized
            Product.Factor = o.Product.Factor
            Product.Modal = o.Product.Modal
            Product.Annualized = o.Product.Annualized
            MaximumLifetimeBenefit.Factor = o.MaximumLifetimeBenefit.Factor
            MaximumLifetimeBenefit.Annualized = o.MaximumLifetimeBenefit.Annualized
            MaximumLifetimeBenefit.Modal = o.MaximumLifetimeBenefit.Modal
            MonthlyCashBenefit.Factor = o.MonthlyCashBenefit.Factor
            MonthlyCashBenefit.Annualized = o.MonthlyCashBenefit.Annualized
            MonthlyCashBenefit.Modal = o.MonthlyCashBenefit.Modal
            MaximumMonthlyBenefit.Factor = o.MaximumMonthlyBenefit.Factor
            MaximumMonthlyBenefit.Annualized = o.MaximumMonthlyBenefit.Annualized
            MaximumMonthlyBenefit.Modal = o.MaximumMonthlyBenefit.Modal
            Total.Factor = o.Total.Factor
            Total.Modal = o.Total.Modal
            Total.Annualized = o.Total.Annualized
            ErrorMessage.Code = o.ErrorMessage.Code
            ErrorMessage.Text = o.ErrorMessage.Text
        End Sub
        ''' <summary>
        ''' Zeroes the pricing figures and the total. The three benefit amounts and the error are
        ''' left as they were; ResetErrorCode clears the error separately.
        ''' </summary>
        Public Sub Reset()

            Age.Factor = 0
            Age.Modal = 0
            Age.Annualized = 0
            Sex.Factor = 0
            Sex.Modal = 0
            Sex.Annualized = 0
            State.Factor = 0
            State.Modal = 0
            State.Annualized = 0
            Partners.Factor = 0
            Partners.Modal = 0
            Partners.Annualized = 0
            AssociationDiscount.Factor = 0
            AssociationDiscount.Modal = 0
            AssociationDiscount.Annualized = 0
            CommonEmployerDiscount.Factor = 0
            CommonEmployerDiscount.Modal = 0
            CommonEmployerDiscount.Annualized = 0
            ProducerDiscount.Factor = 0
            ProducerDiscount.Modal = 0
            ProducerDiscount.Annualized = 0
            Rateclass.Factor = 0
            Rateclass.Modal = 0
            Rateclass.Annualized = 0
            Mode.Factor = 0
            Mode.Modal = 0
            Mode.Annualized = 0
            BenefitPeriod.Factor = 0
            BenefitPeriod.Modal = 0
            BenefitPeriod.Annualized = 0
            Duration.Factor = 0
            Duration.Modal = 0
            Duration.Annualized = 0
            Elim.Factor = 0
            Elim.Modal = 0
            Elim.Annualized = 0
            Inflation.Factor = 0
            Inflation.Modal = 0
            Inflation.Annualized = 0
            InflationType.Factor = 0
            InflationType.Modal = 0
            InflationType.Annualized = 0
            InflationTerm.Factor = 0
            InflationTerm.Modal = 0
            InflationTerm.Annualized = 0
            InflationOption.Factor = 0
            InflationOption.Modal = 0
            InflationOption.Annualized = 0
            HhcElimWaiver.Factor = 0
            HhcElimWaiver.Modal = 0
            HhcElimWaiver.Annualized = 0
            Nfo.Factor = 0
            Nfo.Modal = 0
            Nfo.Annualized = 0
            Survivorship.Factor = 0
            Survivorship.Modal = 0
            Survivorship.Annualized = 0
            Rop.Factor = 0
            Rop.Modal = 0
            Rop.Annualized = 0
            Lpo.Factor = 0
            Lpo.Modal = 0
            Lpo.Annualized = 0
            Security.Factor = 0
            Security.Modal = 0
            Security.Annualized = 0
            Hhc.Factor = 0
            Hhc.Modal = 0
            Hhc.Annualized = 0
            HhcOption.Factor = 0
            HhcOption.Modal = 0
            HhcOption.Annualized = 0
            AlfOption.Factor = 0
            AlfOption.Modal = 0
            AlfOption.Annualized = 0
            Cash.Factor = 0
            Cash.Modal = 0
            Cash.Annualized = 0
            SharedCare.Factor = 0
            SharedCare.Modal = 0
            SharedCare.Annualized = 0
            JointWop.Factor = 0
            JointWop.Modal = 0
            JointWop.Annualized = 0
            Product.Factor = 0
            Product.Modal = 0
            Product.Annualized = 0

            Total.Factor = 0
            Total.Modal = 0
            Total.Annualized = 0
        End Sub
        ''' <summary>
        ''' Clears only the error, leaving all figures untouched.
        ''' </summary>
        Public Sub ResetErrorCode()
            ErrorMessage.Code = Err.None
            ErrorMessage.Text = ""
        End Sub
    End Class
    ''' <summary>
    ''' Factor is the table multiplier (or the amount, for the three benefit fields), Modal is the
    ''' per-payment premium, and Annualized is Modal times the payments per year.
    ''' </summary>
    Public Structure OutputStructure
        <XmlIgnore()> Public Factor As Decimal
        Public Modal As Decimal
        <XmlIgnore()> Public Annualized As Decimal
    End Structure
#End Region
End Class
