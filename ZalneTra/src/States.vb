Imports System
Imports System.ComponentModel
Imports System.Drawing
Imports System.Windows.Forms
''' <summary>
''' Modal map dialog for picking a state. MyInit lays one LinkLabel per State value over the
''' stretched map image. Clicking a label stores its index and sets DialogResult to OK, which closes
''' the dialog. A caller may hide labels with HideStates before showing it and reads StatePicked
''' afterwards. The enum, both text arrays and the label array all share the same integer index.
''' </summary>
Public Class States

    ''' <summary>
    ''' InitializeComponent must run first, because MyInit parents the labels to Panel2, which does
    ''' not exist until then.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
        MyInit()
    End Sub ' New

    ''' <summary>
    ''' Members take the implicit values 0 to 51 in declaration order, and that integer indexes
    ''' GetNames, GetAbbrs and stateLabels; for example District_of_Columbia is 8, which gives "DC".
    ''' Adding or reordering a member means changing both arrays, the stateLabels bound and the
    ''' HideStates loop bound to match. This enum is separate from the state type taken by
    ''' Quote_Strings.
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
    ''' Builds a new array on every call, so callers may change it freely; entries are display names
    ''' with spaces where the enum has underscores.
    ''' </summary>
    Friend Shared Function GetNames() As String()
        Dim AbbrArray As String() = {"Alabama", _
                                     "Alaska", _
                                     "Arizona", _
                                     "Arkansas", _
                                     "California", _
                                     "Colorado", _
                                     "Connecticut", _
                                     "Delaware", _
                                     "District of Columbia", _
 "Florida", _
                                     "Georgia", _
                                     "Hawaii", _
                                     "Idaho", _
                                     "Illinois", _
                                     "Indiana", _
                                     "Iowa", _
                                     "Kansas", _
                                     "Kentucky", _
                                     "Louisiana", _
                                     "Maine", _
                                     "Maryland", _
                                     "Massachusetts", _
                                     "Michigan", _
                                     "Minnesota", _
                                     "Mississippi", _
                                     "Missouri", _
                                     "Montana", _
                                     "Nebraska", _
                                     "Nevada", _
                                     "New Hampshire", _
                                     "New Jersey", _
                                     "New Mexico", _
                                     "New York", _
                                     "North Carolina", _
                                     "North Dakota", _
                                     "Ohio", _
                                     "Oklahoma", _
                                     "Oregon", _
                                     "Pennsylvania", _
                                     "Rhode Island", _
                                     "South Carolina", _
                                     "South Dakota", _
                                     "Tennessee", _
                                     "Texas", _
                                     "Utah", _
                                     "Vermont", _
                                     "Virginia", _
                                     "Washington", _
                                     "West Virginia", _
                                     "Wisconsin", _
                                     "Wyoming", _
                                     "Virgin Islands"}
        Return AbbrArray
    End Function

    ''' <summary>
    ''' Two-letter postal codes in the same order as the enum; MyInit uses these as the label texts.
    ''' </summary>
    Friend Shared Function GetAbbrs() As String()
        Dim AbbrArray As String() = {"AL", _
                                     "AK", _
                                     "AZ", _
                                     "AR", _
                                     "CA", _
                                     "CO", _
                                     "CT", _
                                     "DE", _
                                     "DC", _
                                     "FL", _
                                     "GA", _
                                     "HI", _
                                     "ID", _
                                     "IL", _
                                     "IN", _
                                     "IA", _
                                     "KS", _
                                     "KY", _
                                     "LA", _
                                     "ME", _
                                     "MD", _
                                     "MA", _
                                     "MI", _
                                     "MN", _
                                     "MS", _
                                     "MO", _
                                     "MT", _
                                     "NE", _
                                     "NV", _
                                     "NH", _
                                     "NJ", _
                                     "NM", _
                                     "NY", _
                                     "NC", _
                                     "ND", _
                                     "OH", _
                                     "OK", _
                                     "OR", _
                                     "PA", _
                                     "RI", _
                                     "SC", _
                                     "SD", _
                                     "TN", _
                                     "TX", _
                                     "UT", _
                                     "VT", _
                                     "VA", _
                                     "WA", _
                                     "WV", _
                                     "WI", _
                                     "WY", _
                                     "VI"}
        Return AbbrArray
    End Function

    ''' <summary>
    ''' Indexes the array with the enum value: New_York is 32, which gives "NY". A value cast from
    ''' an integer outside 0 to 51 throws IndexOutOfRangeException.
    ''' </summary>
    Public Shared Function GetAbbr(ByVal i As State) As String
        Dim a As String() = GetAbbrs()
        Return a(i)
    End Function

    ''' <summary>
    ''' Same lookup for the full name, so New_York gives "New York".
    ''' </summary>
    Public Shared Function GetName(ByVal i As State) As String
        Dim a As String() = GetNames()
        Return a(i)
    End Function

    ''' <summary>
    ''' Holds the enum integer of the clicked label. It stays 0, which is Alabama, until a click
    ''' happens, so read it only after ShowDialog returns OK.
    ''' </summary>
    Friend ReadOnly Property StatePicked() As Integer
        Get
            Return mStatePicked
        End Get
    End Property

    ''' <summary>
    ''' Defined as the complement of IsAimState, so the 28 values not listed there, including
    ''' District_of_Columbia and Virgin_Islands, all return True here.
    ''' </summary>
    Public Shared Function IsDaldaRixState(ByVal WhichState As States.State) As Boolean
        Return Not IsAimState(WhichState)
    End Function

    ''' <summary>
    ''' True for exactly the 24 states listed; every other value falls to Case Else.
    ''' </summary>
    Public Shared Function IsAimState(ByVal WhichState As States.State) As Boolean
        Select Case WhichState
            Case States.State.Alaska, _
            States.State.Arizona, _
            States.State.Arkansas, _
            States.State.California, _
            States.State.Colorado, _
            States.State.Hawaii, _
            States.State.Idaho, _
            States.State.Kansas, _
            States.State.Louisiana, _
            States.State.Maine, _
            States.State.Michigan, _
            States.State.Montana, _
            States.State.Nebraska, _
            States.State.Nevada, _
            States.State.New_Hampshire, _
            States.State.New_Mexico, _
            States.State.New_York, _
            States.State.Oklahoma, _
            States.State.Oregon, _
            States.State.Texas, _
            States.State.Utah, _
            States.State.Vermont, _
            States.State.Washington, _
            States.State.Wyoming
                Return True
            Case Else
                Return False
        End Select
    End Function

    ''' <summary>
    ''' Set only by lblstateclick.
    ''' </summary>
    Private mStatePicked As Integer ' Declare member variable for Get & Set.
    ''' <summary>
    ''' Foreground color captured on mouse-down and restored on mouse-up; one field serves all
    ''' labels.
    ''' </summary>
    Private saveColor As System.Drawing.Color

    ''' <summary>
    ''' An upper bound of 51 gives 52 slots, one per enum value, each filled by addState.
    ''' </summary>
    Private stateLabels(51) As LinkLabel

    ''' <summary>
    ''' Creates one label. Adding it to the form and then setting Parent moves it into Panel2, so
    ''' Left and Top are relative to that panel and the map picture. Tag keeps the enum value, so
    ''' the shared click handler knows which state was chosen. A newly added control sits at the
    ''' back of the z-order, so BringToFront is what lifts it above the PictureBox.
    ''' </summary>
    Private Sub addState(ByVal stateText As String, ByVal whichState As State, ByVal leftPos As Integer, ByVal topPos As Integer, ByVal labelBackColor As System.Drawing.Color)
        stateLabels(whichState) = New System.Windows.Forms.LinkLabel
        Me.Controls.Add(stateLabels(whichState))
        With stateLabels(whichState)
            .Tag = whichState
            .Left = leftPos
            .Top = topPos
            .AutoSize = True
            .Height = 14
            .Text = stateText
            .Parent = Me.Panel2
            .BackColor = labelBackColor
            .ForeColor = System.Drawing.Color.Blue
            .Visible = True
            .LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
            .BringToFront()

            ' Click chooses the state, and mouse-down and mouse-up turn the text red while the
            ' button is held.
            AddHandler .Click, AddressOf lblstateclick
            AddHandler .MouseDown, AddressOf lblMouseDown
            AddHandler .MouseUp, AddressOf lblMouseUp
            AddHandler .KeyUp, AddressOf mykeyup

        End With
    End Sub ' addState

    ''' <summary>
    ''' Positions are pixel offsets within Panel2 that match the 439 by 255 stretched map image, so
    ''' changing the image or the panel size means moving every label. Each call takes its text and
    ''' its Tag from the same enum value, which keeps label and index in step. The second background
    ''' color marks eleven labels: the small eastern states, Hawaii and Virgin_Islands.
    ''' </summary>
    Private Sub MyInit()
        Dim bkcolor As System.Drawing.Color = System.Drawing.Color.FromArgb(240, 240, 240)
        Dim greencolor As System.Drawing.Color = System.Drawing.Color.FromArgb(156, 182, 206)
        Dim abbrs As String() = GetAbbrs()
        addState(abbrs(CInt(State.Alabama)), State.Alabama, 281, 174, bkcolor)
        addState(abbrs(CInt(State.Alaska)), State.Alaska, 48, 204, bkcolor)
        addState(abbrs(CInt(State.Arizona)), State.Arizona, 80, 154, bkcolor)
        addState(abbrs(CInt(State.Arkansas)), State.Arkansas, 232, 156, bkcolor)
        addState(abbrs(CInt(State.California)), State.California, 21, 118, bkcolor)
        addState(abbrs(CInt(State.Colorado)), State.Colorado, 131, 113, bkcolor)
        addState(abbrs(CInt(State.Connecticut)), State.Connecticut, 402, 80, greencolor)
        addState(abbrs(CInt(State.Delaware)), State.Delaware, 390, 106, greencolor)
        addState(abbrs(CInt(State.District_of_Columbia)), State.District_of_Columbia, 384, 133, greencolor)
        addState(abbrs(CInt(State.Florida)), State.Florida, 333, 216, bkcolor)
        addState(abbrs(CInt(State.Georgia)), State.Georgia, 308, 170, bkcolor)
        addState(abbrs(CInt(State.Hawaii)), State.Hawaii, 119, 230, greencolor)
        addState(abbrs(CInt(State.Idaho)), State.Idaho, 73, 60, bkcolor)
        addState(abbrs(CInt(State.Illinois)), State.Illinois, 257, 102, bkcolor)
        addState(abbrs(CInt(State.Indiana)), State.Indiana, 278, 101, bkcolor)
        addState(abbrs(CInt(State.Iowa)), State.Iowa, 223, 84, bkcolor)
        addState(abbrs(CInt(State.Kansas)), State.Kansas, 187, 120, bkcolor)
        addState(abbrs(CInt(State.Kentucky)), State.Kentucky, 292, 123, bkcolor)
        addState(abbrs(CInt(State.Louisiana)), State.Louisiana, 235, 192, bkcolor)
        addState(abbrs(CInt(State.Maine)), State.Maine, 387, 23, bkcolor)
        addState(abbrs(CInt(State.Maryland)), State.Maryland, 387, 119, greencolor)
        addState(abbrs(CInt(State.Massachusetts)), State.Massachusetts, 409, 48, greencolor)
        addState(abbrs(CInt(State.Michigan)), State.Michigan, 285, 70, bkcolor)
        addState(abbrs(CInt(State.Minnesota)), State.Minnesota, 211, 47, bkcolor)
        addState(abbrs(CInt(State.Mississippi)), State.Mississippi, 256, 174, bkcolor)
        addState(abbrs(CInt(State.Missouri)), State.Missouri, 229, 121, bkcolor)
        addState(abbrs(CInt(State.Montana)), State.Montana, 111, 32, bkcolor)
        addState(abbrs(CInt(State.Nebraska)), State.Nebraska, 178, 90, bkcolor)
        addState(abbrs(CInt(State.Nevada)), State.Nevada, 49, 98, bkcolor)
        addState(abbrs(CInt(State.New_Hampshire)), State.New_Hampshire, 406, 34, greencolor)
        addState(abbrs(CInt(State.New_Jersey)), State.New_Jersey, 393, 92, greencolor)
        addState(abbrs(CInt(State.New_Mexico)), State.New_Mexico, 124, 158, bkcolor)
        addState(abbrs(CInt(State.New_York)), State.New_York, 353, 57, bkcolor)
        addState(abbrs(CInt(State.North_Carolina)), State.North_Carolina, 340, 135, bkcolor)
        addState(abbrs(CInt(State.North_Dakota)), State.North_Dakota, 173, 32, bkcolor)
        addState(abbrs(CInt(State.Ohio)), State.Ohio, 300, 94, bkcolor)
        addState(abbrs(CInt(State.Oklahoma)), State.Oklahoma, 196, 150, bkcolor)
        addState(abbrs(CInt(State.Oregon)), State.Oregon, 30, 49, bkcolor)
        addState(abbrs(CInt(State.Pennsylvania)), State.Pennsylvania, 338, 82, bkcolor)
        addState(abbrs(CInt(State.Rhode_Island)), State.Rhode_Island, 406, 66, greencolor)
        addState(abbrs(CInt(State.South_Carolina)), State.South_Carolina, 327, 154, bkcolor)
        addState(abbrs(CInt(State.South_Dakota)), State.South_Dakota, 174, 61, bkcolor)
        addState(abbrs(CInt(State.Tennessee)), State.Tennessee, 280, 142, bkcolor)
        addState(abbrs(CInt(State.Texas)), State.Texas, 181, 190, bkcolor)
        addState(abbrs(CInt(State.Utah)), State.Utah, 88, 108, bkcolor)
        addState(abbrs(CInt(State.Vermont)), State.Vermont, 361, 12, greencolor)
        addState(abbrs(CInt(State.Virginia)), State.Virginia, 339, 115, bkcolor)
        addState(abbrs(CInt(State.Washington)), State.Washington, 39, 17, bkcolor)
        addState(abbrs(CInt(State.West_Virginia)), State.West_Virginia, 316, 111, bkcolor)
        addState(abbrs(CInt(State.Wisconsin)), State.Wisconsin, 246, 59, bkcolor)
        addState(abbrs(CInt(State.Wyoming)), State.Wyoming, 119, 72, bkcolor)
        addState(abbrs(CInt(State.Virgin_Islands)), State.Virgin_Islands, 384, 230, greencolor)
        ' These eight crowded labels are raised again after all the others, in this order, so
        ' where their bounds overlap a neighbour they are drawn and clicked on top;
        ' District_of_Columbia is raised last and ends up topmost. For example, DC at top 133 sits
        ' 14 pixels below Maryland at 119, which is about the label height set in addState.
        stateLabels(CInt(State.New_Hampshire)).BringToFront()
        stateLabels(CInt(State.Massachusetts)).BringToFront()
        stateLabels(CInt(State.Rhode_Island)).BringToFront()
        stateLabels(CInt(State.Connecticut)).BringToFront()
        stateLabels(CInt(State.New_Jersey)).BringToFront()
        stateLabels(CInt(State.Delaware)).BringToFront()
        stateLabels(CInt(State.Maryland)).BringToFront()
        stateLabels(CInt(State.District_of_Columbia)).BringToFront()

    End Sub
    ''' <summary>
    ''' The array must hold at least 52 entries indexed by the enum; True shows a label and False
    ''' hides it, and a shorter array throws IndexOutOfRangeException.
    ''' </summary>
    Friend Sub HideStates(ByVal s As Boolean())
        For i = 0 To 51
            stateLabels(i).Visible = s(i)
        Next
    End Sub
    ''' <summary>
    ''' Tag holds the enum value boxed as State, and CInt turns it back into its index. Setting
    ''' DialogResult on a modal form closes it and makes ShowDialog return OK.
    ''' </summary>
    Private Sub lblstateclick(ByVal lbl As Object, ByVal e As EventArgs)
        Dim lnk As LinkLabel = DirectCast(lbl, LinkLabel)
        mStatePicked = CInt(lnk.Tag)
        Me.DialogResult = DialogResult.OK
    End Sub

    ''' <summary>
    ''' Puts the cursor back to the default arrow whenever the dialog gains focus.
    ''' </summary>
    Private Sub States_GotFocus(ByVal sender As Object, ByVal e As EventArgs) Handles Me.GotFocus
        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
    End Sub

    Private Sub PictureBox1_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBox1.Paint

    End Sub

    ''' <summary>
    ''' Saves the current color, normally the blue set in addState, then shows red while the button
    ''' is pressed.
    ''' </summary>
    Private Sub lblMouseDown(ByVal lbl As Object, ByVal e As MouseEventArgs)
        Dim lnk As LinkLabel = DirectCast(lbl, LinkLabel)
        Me.saveColor = lnk.ForeColor
        lnk.ForeColor = System.Drawing.Color.Red
    End Sub

    Private Sub lblMouseUp(ByVal lbl As Object, ByVal e As MouseEventArgs)
        Dim lnk As LinkLabel = DirectCast(lbl, LinkLabel)
        lnk.ForeColor = Me.saveColor
    End Sub

    Private Sub mykeyup(ByVal sender As Object, ByVal e As KeyEventArgs)

    End Sub

    ''' <summary>
    ''' The title joins the display name, the product version and the dialog's purpose, giving
    ''' "&lt;display name&gt; - v&lt;version&gt; - Select State".
    ''' </summary>
    Private Sub States_Load(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Load
        Me.Text = String.Format("{0} - v{1} - {2}", Quote_Strings.APPNAMEDISPLAY, Application.ProductVersion, "Select State")
    End Sub

End Class ' States
