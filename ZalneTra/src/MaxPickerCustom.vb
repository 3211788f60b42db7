Imports DevExpress.XtraEditors

Public Class MaxPickerCustom

    ''' <summary>
    ''' Raised when a double-click confirms a selection: on the grid only when the double-clicked
    ''' cell is already the selected one, and always on the MLB scale, the MMB scale and the cash
    ''' strip.
    ''' </summary>
    Public Event Done()
    Public Event Cancel()
    ''' <summary>
    ''' Raised at the end of every RefreshTotals, which runs on each grid repaint, so handlers can
    ''' read recOutputs and resOutputs after it.
    ''' </summary>
    Public Event TotalsUpdated()

    ''' <summary>
    ''' Current column (MMB) and row (MLB) into mmbValues and mlbValues; every selection path
    ''' updates these together with the cached mMmb, mMlb, mMcb and mYears below.
    ''' </summary>
    Private mMmbIndex As Integer = 0
    Private mMlbIndex As Integer = 0

    ''' <summary>
    ''' Lower and upper bounds, in years, of mlb / mmb / 12 for a cell to be selectable; getcolor
    ''' also uses the lower bound as the origin of its colour strip index.
    ''' </summary>
    Private Const THEMIN As Decimal = 2.0833333333333333333333333333D
    Private Const THEMAX As Decimal = 8.333333333333333333333333333D

    Private mMmb As Decimal = 1500
    Private mMlb As Decimal = 50000
    Private mMcb As Decimal = 600
    ''' <summary>
    ''' Field initializers run in declaration order, so mMlb and mMmb are already set here: 50000 /
    ''' 1500 / 12 gives about 2.78 years.
    ''' </summary>
    Private mYears As Decimal = (mMlb / mMmb) / 12D
    ''' <summary>
    ''' getCashAmount multiplies this with the MMB and mHhcFactor; the default 0.4 turns the 1500
    ''' default into the 600 held in mMcb.
    ''' </summary>
    Private mCashFactor As Decimal = 0.4D
    ''' <summary>
    ''' paintcash only has a background strip for 0.5, 0.75 and 1.0; any other value leaves the cash
    ''' strip without its background image.
    ''' </summary>
    Private mHhcFactor As Decimal = 1.0D

    ''' <summary>
    ''' Rate engine used by RefreshTotals; while it is Nothing no premiums are computed and mcOut
    ''' and msOut keep their last values.
    ''' </summary>
    Private mRe As MoORateEngine

    ''' <summary>
    ''' Client (mc) and spouse (ms) inputs set by the host; RefreshTotals copies each, sets Mlb and
    ''' Mmb on the copy from the grid selection and stores the results in mcOut and msOut.
    ''' </summary>
    Private mcInp As MoORateEngine.Inputs
    Private msInp As MoORateEngine.Inputs
    Private mcOut As New MoORateEngine.Outputs
    Private msOut As New MoORateEngine.Outputs

    Private mQt As MoORateEngine.Enums.QuoteType

#Region "nested calculations"


    ''' <summary>
    ''' Upper bounds, not counts: the arrays below hold 39 MMB columns and 27 MLB rows.
    ''' </summary>
    Private Const MMBMAXINDEX As Integer = 38
    Private Const MLBMAXINDEX As Integer = 26

    ''' <summary>
    ''' Both tables must stay in ascending order, because the MMB and MLB setters and painttotals
    ''' search them linearly for the first or last value past a threshold.
    ''' </summary>
    Private mmbValues(MMBMAXINDEX) As Decimal
    Private mlbValues(MLBMAXINDEX) As Decimal

    ''' <summary>
    ''' Fills the lookup tables; the constructor calls it before anything reads them.
    ''' </summary>
    Private Sub MyInit()
        mmbValues(0) = 1500
        mmbValues(1) = 2000
        mmbValues(2) = 2500
        mmbValues(3) = 3000
        mmbValues(4) = 3100
        mmbValues(5) = 3200
        mmbValues(6) = 3300
        mmbValues(7) = 3400
        mmbValues(8) = 3500
        mmbValues(9) = 3600
        mmbValues(10) = 3700
        mmbValues(11) = 3800
        mmbValues(12) = 3900
        mmbValues(13) = 4000
        mmbValues(14) = 4100
        mmbValues(15) = 4200
        mmbValues(16) = 4300
        mmbValues(17) = 4400
        mmbValues(18) = 4500
        mmbValues(19) = 4600
        mmbValues(20) = 4700
        mmbValues(21) = 4800
        mmbValues(22) = 4900
        mmbValues(23) = 5000
        mmbValues(24) = 5100
        mmbValues(25) = 5200
        mmbValues(26) = 5300
        mmbValues(27) = 5400
        mmbValues(28) = 5500
        mmbValues(29) = 5600
        mmbValues(30) = 5700
        mmbValues(31) = 5800
        mmbValues(32) = 5900
        mmbValues(33) = 6000
        mmbValues(34) = 6500
        mmbValues(35) = 7000
        mmbValues(36) = 8000
        mmbValues(37) = 9000
        mmbValues(38) = 10000

        mlbValues(0) = 50000
        mlbValues(1) = 75000
        mlbValues(2) = 100000
        mlbValues(3) = 110000
        mlbValues(4) = 120000
        mlbValues(5) = 130000
        mlbValues(6) = 140000
        mlbValues(7) = 150000
        mlbValues(8) = 160000
        mlbValues(9) = 170000
        mlbValues(10) = 180000
        mlbValues(11) = 190000
        mlbValues(12) = 200000
        mlbValues(13) = 210000
        mlbValues(14) = 220000
        mlbValues(15) = 230000
        mlbValues(16) = 240000
        mlbValues(17) = 250000
        mlbValues(18) = 260000
        mlbValues(19) = 270000
        mlbValues(20) = 280000
        mlbValues(21) = 290000
        mlbValues(22) = 300000
        mlbValues(23) = 350000
        mlbValues(24) = 400000
        mlbValues(25) = 450000
        mlbValues(26) = 500000
    End Sub

    ''' <summary>
    ''' Computes benefit years as mlb / mmb / 12 and accepts them only within THEMIN..THEMAX.
    ''' Example: 50000 and 1500 give 2.78, accepted; 50000 and 2500 give 1.67, rejected. An mmb of
    ''' zero or less is always rejected, which also avoids dividing by zero.
    ''' </summary>
    Private Function inYearsRange(mlb As Decimal, mmb As Decimal) As Boolean
        Dim lMmb As Decimal = mmb
        Dim lMlb As Decimal = mlb
        If (lMmb > 0D) Then
            Dim y As Decimal = (lMlb / lMmb) / 12.0D
            If (y < THEMIN OrElse y > THEMAX) Then
                Return False
            Else
                Return True
            End If
        End If
        Return False
    End Function

    ''' <summary>
    ''' Index form used by the grid and keyboard paths; callers check both indexes against the
    ''' bounds first, because it indexes the arrays directly.
    ''' </summary>
    Private Function inYearsRange(mlbIndex As Integer, mmbIndex As Integer) As Boolean
        Return inYearsRange(mlbValues(mlbIndex), mmbValues(mmbIndex))
    End Function

    ''' <summary>
    ''' The cash benefit is mmb times both factors, capped at 2400: 1500 x 0.4 x 1.0 gives 600,
    ''' while 10000 x 0.4 x 1.0 would give 4000 and is capped.
    ''' </summary>
    Private Function getCashAmount(mmb As Decimal, cf As Decimal, hf As Decimal) As Decimal
        Return Math.Min(2400D, mmb * cf * hf)
    End Function

    ''' <summary>
    ''' Moves the column by amount steps for the arrow keys. The two bound checks are evaluated
    ''' before the AndAlso, so inYearsRange only ever sees an index in range. A move onto an
    ''' out-of-range cell is ignored rather than skipped over, so the selection stops at the edge of
    ''' the coloured area.
    ''' </summary>
    Private Sub moveMmb(amount As Integer)
        If mMmbIndex + amount >= 0 And mMmbIndex + amount <= MMBMAXINDEX AndAlso inYearsRange(mMlbIndex, mMmbIndex + amount) Then
            mMmbIndex += amount
            mMmb = mmbValues(mMmbIndex)
            mMlb = mlbValues(mMlbIndex)
            mMcb = getCashAmount(mMmb, mCashFactor, mHhcFactor)
            mYears = (mMlb / mMmb) / 12.0D
            Me.invalidatethem()
        End If
    End Sub

    ''' <summary>
    ''' Same as moveMmb for rows; a positive amount moves up the grid because rows are drawn from
    ''' the bottom.
    ''' </summary>
    Private Sub moveMlb(amount As Integer)
        If mMlbIndex + amount >= 0 And mMlbIndex + amount <= MLBMAXINDEX AndAlso inYearsRange(mMlbIndex + amount, mMmbIndex) Then
            mMlbIndex += amount
            mMmb = mmbValues(mMmbIndex)
            mMlb = mlbValues(mMlbIndex)
            mMcb = getCashAmount(mMmb, mCashFactor, mHhcFactor)
            mYears = (mMlb / mMmb) / 12.0D
            Me.invalidatethem()
        End If
    End Sub

    ''' <summary>
    ''' Read by paintpremiums and MaxPicker_Load: 1 selects the spouse-only premium layout, while 0
    ''' with a two-person quote shows both premiums and their sum.
    ''' </summary>
    Private _cs As Integer

    Public Property cs() As Integer
        Get
            Return _cs
        End Get
        Set(ByVal value As Integer)
            _cs = value
        End Set
    End Property

    ''' <summary>
    ''' Client outputs from the latest RefreshTotals; the field is reassigned on every refresh, so
    ''' read it after TotalsUpdated rather than keeping the reference.
    ''' </summary>
    ReadOnly Property recOutputs() As MoORateEngine.Outputs
        Get
            Return mcOut
        End Get
    End Property

    ReadOnly Property resOutputs() As MoORateEngine.Outputs
        Get
            Return msOut
        End Get
    End Property

    ''' <summary>
    ''' Must be set before the control loads or paints with an engine, since RefreshTotals copies it
    ''' and MaxPicker_Load reads its HhcOption on two-person quotes.
    ''' </summary>
    Property recInputs() As MoORateEngine.Inputs
        Get
            Return mcInp
        End Get
        Set(ByVal value As MoORateEngine.Inputs)
            mcInp = value
        End Set
    End Property
    ''' <summary>
    ''' RefreshTotals copies this on every refresh whatever the quote type, so it is expected to be
    ''' set along with recInputs.
    ''' </summary>
    Property resInputs() As MoORateEngine.Inputs
        Get
            Return msInp
        End Get
        Set(value As MoORateEngine.Inputs)
            msInp = value
        End Set
    End Property

    ''' <summary>
    ''' One shows the client premium only; Two shows the spouse premium and, when cs is 0, the
    ''' client premium and the combined total as well.
    ''' </summary>
    Property qt() As MoORateEngine.Enums.QuoteType
        Get
            Return mQt
        End Get
        Set(value As MoORateEngine.Enums.QuoteType)
            mQt = value
        End Set
    End Property

    ''' <summary>
    ''' Setting this enables premium calculation in RefreshTotals; nothing is recalculated until the
    ''' next grid repaint.
    ''' </summary>
    Property re() As MoORateEngine
        Get
            Return mRe
        End Get
        Set(value As MoORateEngine)
            mRe = value
        End Set
    End Property

    ''' <summary>
    ''' Recomputes the cash benefit at once but does not repaint; the new figure appears on the next
    ''' invalidatethem or panel paint.
    ''' </summary>
    Property CashFactor() As Decimal
        Get
            Return mCashFactor
        End Get
        Set(ByVal value As Decimal)
            mCashFactor = value
            mMcb = getCashAmount(mMmb, mCashFactor, mHhcFactor)
        End Set
    End Property

    ''' <summary>
    ''' Also chooses the cash strip background in paintcash; like CashFactor, it only updates mMcb
    ''' and does not repaint.
    ''' </summary>
    Property HhcFactor() As Decimal
        Get
            Return mHhcFactor
        End Get
        Set(ByVal value As Decimal)
            mHhcFactor = value
            mMcb = getCashAmount(mMmb, mCashFactor, mHhcFactor)
        End Set
    End Property

    ''' <summary>
    ''' The getter reads the table by index, so it returns the snapped value, not the value that was
    ''' assigned.
    ''' </summary>
    Property MMB() As Decimal
        ' in dollars
        Get
            Return mmbValues(mMmbIndex)
        End Get
        Set(ByVal value As Decimal)
            ' Snaps up to the first table value not below value: 3150 lands on index 6, which
            ' holds 3200. Anything above 10000 runs past the end and is clamped to index 38. No
            ' years-range check is made, so a host can select a cell that the mouse and keys would
            ' refuse.
            mMmbIndex = 0
            While mMmbIndex <= MMBMAXINDEX AndAlso value > mmbValues(mMmbIndex)
                mMmbIndex += 1
            End While
            If mMmbIndex > MMBMAXINDEX Then
                mMmbIndex = MMBMAXINDEX
            End If
            mMmb = mmbValues(mMmbIndex)
            mMcb = getCashAmount(mMmb, mCashFactor, mHhcFactor)
            ' Uses the current mMlb; if MLB is set afterwards its setter recomputes mYears, so
            ' either order of setting ends consistent. mMcb is refreshed here because cash depends
            ' only on MMB.
            mYears = (mMlb / mMmb) / 12.0D
        End Set
    End Property

    Property MLB() As Decimal
        'in dollars
        Get
            Return mlbValues(mMlbIndex)
        End Get
        Set(ByVal value As Decimal)
            ' Same snapping rule as MMB: 55000 becomes 75000, and anything above 500000 clamps to
            ' index 26. mMcb is left alone because the cash benefit does not depend on MLB.
            mMlbIndex = 0
            While mMlbIndex <= MLBMAXINDEX AndAlso value > mlbValues(mMlbIndex)
                mMlbIndex += 1
            End While
            If mMlbIndex > MLBMAXINDEX Then
                mMlbIndex = MLBMAXINDEX
            End If
            mMlb = mlbValues(mMlbIndex)
            mYears = (mMlb / mMmb) / 12.0D
        End Set
    End Property

#End Region

#Region "main"


    ''' <summary>
    ''' Cell size in pixels at 96 DPI, which the constructor rescales. Cells sit on a pitch of size
    ''' + 1 because of the one-pixel line between them.
    ''' </summary>
    Private cellwidth As Integer = 15
    Private cellheight As Integer = 15

    Private Const borderwidth As Integer = 0
    Private Const borderheight As Integer = 0

    Private Const linewidth As Integer = 1
    Private Const lineheight As Integer = 1

    ''' <summary>
    ''' Scale factors of the current DPI relative to 96; painttotals and paintpremiums multiply
    ''' their layout coordinates by them.
    ''' </summary>
    Private DPIX As Single = 1
    Private DPIY As Single = 1


    Public Sub New()
        InitializeComponent()

        MyInit()

        ' At 120 DPI both factors are 1.25, so the cells become CInt(18.75) = 19 pixels.
        DPIX = CurrentAutoScaleDimensions.Width / 96.0!
        DPIY = CurrentAutoScaleDimensions.Height / 96.0!

        cellwidth = CInt(15 * DPIX)
        cellheight = CInt(15 * DPIY)

        ' Paints once with the initial 1500 / 50000 selection.
        invalidatethem()

    End Sub

    ''' <summary>
    ''' Returns Yellow for a cell outside the years range. Otherwise it samples the first pixel row
    ''' of the hidden gridcolors strip, one pixel per tenth of a year above THEMIN: 2.78 years gives
    ''' Int(27.8 - 20.83) = 6, so pixel 6. The years argument has to lie inside the range for the
    ''' index to be non-negative.
    ''' </summary>
    Public Function getcolor(years As Decimal, mlb As Decimal, mmb As Decimal) As Color

        If Not inYearsRange(mlb, mmb) Then
            Return Color.Yellow
        End If

        Dim BMP As Bitmap = CType(gridcolorsPicturebox.Image, Bitmap)
        Dim index As Integer = CInt(Int((years * 10.0D) - (THEMIN * 10D)))
        Dim mycolor As Color = BMP.GetPixel(index, 0)

        Return mycolor

    End Function

    ''' <summary>
    ''' Works on a new Inputs filled by Copy, so Mlb and Mmb are set on that object and not on
    ''' recInputs or resInputs themselves.
    ''' </summary>
    Public Sub RefreshTotals()
        Dim rst As New MoORateEngine.Outputs
        Dim totalsbmi As MoORateEngine.Inputs

        ' Without an engine nothing is computed and TotalsUpdated is not raised.
        If mRe Is Nothing Then
            Exit Sub
        End If

        totalsbmi = New MoORateEngine.Inputs

        totalsbmi.Copy(mcInp)
        totalsbmi.Mlb = mlbValues(mMlbIndex)
        totalsbmi.Mmb = mmbValues(mMmbIndex)

        mcOut = mRe.Calculate(totalsbmi, False)
        totalsbmi = Nothing

        totalsbmi = New MoORateEngine.Inputs

        totalsbmi.Copy(msInp)
        totalsbmi.Mlb = mlbValues(mMlbIndex)
        totalsbmi.Mmb = mmbValues(mMmbIndex)
        msOut = mRe.Calculate(totalsbmi, False)
        totalsbmi = Nothing

        RaiseEvent TotalsUpdated()

    End Sub

    ''' <summary>
    ''' Maps the click to a cell and selects it only when it lies on the grid and within the years
    ''' range; clicks on yellow or off-grid cells are ignored.
    ''' </summary>
    Private Sub gridpanel_MouseClick(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles gridPanel.MouseClick

        If e.X < 0 Or e.Y < 0 Then
            Exit Sub
        End If

        Dim gridcontainer As Panel = CType(sender, Panel)

        Dim cmmbindex As Integer
        Dim cmlbindex As Integer

        'Since each cell is drawn with a thin line around it, we must remove them, hence cell+1
        cmmbindex = CInt((e.X - borderwidth - 8) / (cellwidth + linewidth))
        ' Subtracting 8, about half a cell, and rounding with CInt turns a pixel into the nearest
        ' cell index on a pitch of cell plus line (16 px at 96 DPI): x = 40 gives 32 / 16 = 2.
        ' Rows count up from the bottom, so the panel height minus y is used: on the 433 px panel,
        ' y = 400 gives (433 - 408) / 16 = 1.56, which rounds to row 2.
        cmlbindex = CInt((gridcontainer.Height - ((e.Y + borderheight) + 8)) / (cellheight + lineheight))

        If cmmbindex >= 0 AndAlso cmmbindex <= MMBMAXINDEX AndAlso cmlbindex >= 0 AndAlso cmlbindex <= MLBMAXINDEX AndAlso inYearsRange(cmlbindex, cmmbindex) Then
            mMmbIndex = cmmbindex
            mMlbIndex = cmlbindex
            mMmb = mmbValues(cmmbindex)
            mMlb = mlbValues(cmlbindex)
            mMcb = getCashAmount(mMmb, mCashFactor, mHhcFactor)
            mYears = (mMlb / mMmb) / 12.0D
            invalidatethem()
        End If

    End Sub

    ''' <summary>
    ''' A double-click arrives after the clicks, so MouseClick has already tried to select the cell;
    ''' Done is raised only when the double-clicked cell is the current selection.
    ''' </summary>
    Private Sub gridPanel_MouseDoubleClick(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles gridPanel.MouseDoubleClick

        Dim gridcontainer As Panel = CType(sender, Panel)

        Dim cmmbindex As Integer
        Dim cmlbindex As Integer

        'Since each cell is drawn with a thin line around it, we must remove them, hence cell+1
        cmmbindex = CInt((e.X - borderwidth - 8) / (cellwidth + linewidth))
        cmlbindex = CInt((gridcontainer.Height - ((e.Y + borderheight) + 8)) / (cellheight + lineheight))

        If cmmbindex = mMmbIndex And cmlbindex = mMlbIndex Then
            mMmbIndex = cmmbindex
            mMlbIndex = cmlbindex
            mMmb = mmbValues(cmmbindex)
            mMlb = mlbValues(cmlbindex)
            mMcb = getCashAmount(mMmb, mCashFactor, mHhcFactor)
            mYears = (mMlb / mMmb) / 12.0D
            invalidatethem()
            ' Lets the host close the picker with the confirmed values.
            RaiseEvent Done()
        End If


    End Sub

    ''' <summary>
    ''' Pressing on the grid stops the blinking hint and leaves PictureBox1 showing; only
    ''' MaxPicker_Load starts the timer.
    ''' </summary>
    Private Sub gridPanel_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles gridPanel.MouseDown
        Timer1.Enabled = False
        PictureBox1.Visible = True
    End Sub

    ''' <summary>
    ''' Dragging with the left button moves the selection cell by cell; the early return on an
    ''' unchanged cell avoids recalculating premiums for every mouse move within one cell.
    ''' </summary>
    Private Sub panel1_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles gridPanel.MouseMove

        If Not e.Button = System.Windows.Forms.MouseButtons.Left Then
            Exit Sub
        End If

        If e.X < 0 Or e.Y < 0 Then
            Exit Sub
        End If

        Dim gridcontainer As Panel = CType(sender, Panel)


        Dim cmmbindex As Integer
        Dim cmlbindex As Integer

        'Since each cell is drawn with a thin line around it, we must remove them, hence cell+1
        cmmbindex = CInt((e.X - borderwidth - 8) / (cellwidth + linewidth))
        cmlbindex = CInt((gridcontainer.Height - ((e.Y + borderheight) + 8)) / (cellheight + lineheight))

        If cmmbindex = mMmbIndex And cmlbindex = mMlbIndex Then
            Return
        End If

        If cmmbindex >= 0 AndAlso cmmbindex <= MMBMAXINDEX AndAlso cmlbindex >= 0 AndAlso cmlbindex <= MLBMAXINDEX AndAlso inYearsRange(cmlbindex, cmmbindex) Then
            mMmbIndex = cmmbindex
            mMlbIndex = cmlbindex
            mMmb = mmbValues(cmmbindex)
            mMlb = mlbValues(cmlbindex)
            mMcb = getCashAmount(mMmb, mCashFactor, mHhcFactor)
            mYears = (mMlb / mMmb) / 12.0D
            invalidatethem()
        End If

    End Sub

    ''' <summary>
    ''' Order matters: paintgrid calls RefreshTotals, so it must run before paintpremiums, which
    ''' draws the mcOut and msOut that the refresh produced.
    ''' </summary>
    Private Sub invalidatethem()
        paintcash()
        paintmlb()
        paintmmb()
        paintgrid()
        painttotals()
        paintpremiums()
    End Sub

    ''' <summary>
    ''' Draws the grid background image, highlights the selected column and row, and fills the
    ''' selected cell in blue. The result goes straight onto gridPanel through CreateGraphics, so
    ''' the same routine serves both the Paint handler and selection changes. Any exception,
    ''' including one from RefreshTotals, is caught and leaves the panel as it was.
    ''' </summary>
    Private Sub paintgrid()
        ' These Static locals keep the last valid selection per instance between calls; they stand
        ' in when the current indexes are off the grid or out of range.
        Static lastMmbIndex As Integer
        Static lastMlbIndex As Integer
        Try
            ' grab a bitmap that corresponds with the panel's size
            Dim bgImage As System.Drawing.Bitmap = New System.Drawing.Bitmap(gridPanel.Width, gridPanel.Height, System.Drawing.Imaging.PixelFormat.Format32bppArgb)
            ' get a Graphics object for the background image
            Dim bgGraphics As System.Drawing.Graphics = System.Drawing.Graphics.FromImage(bgImage)
            ' draw the grid picture as the background of the image
            Dim bgRect As New Rectangle(0, 0, gridPicturebox.Size.Width, gridPicturebox.Height)
            bgGraphics.DrawImage(gridPicturebox.Image, bgRect)

            'some flags for make the result text smooth
            bgGraphics.TextRenderingHint = Drawing.Text.TextRenderingHint.ClearTypeGridFit

            Dim cmmbindex As Integer = mMmbIndex
            Dim cmlbindex As Integer = mMlbIndex
            Dim xSize As Integer
            Dim ySize As Integer

            xSize = cmmbindex
            ySize = cmlbindex

            If xSize < 0 OrElse xSize > MMBMAXINDEX OrElse ySize < 0 OrElse ySize > MLBMAXINDEX OrElse Not inYearsRange(ySize, xSize) Then
                xSize = lastMmbIndex
                ySize = lastMlbIndex
            End If

            lastMmbIndex = xSize
            lastMlbIndex = ySize

            ' The column highlight uses the current index directly, while the length of the row
            ' highlight below comes from the checked ySize.
            Dim mmbCoord As Integer = (Int(cmmbindex)) * (cellwidth + 1) + borderwidth + 1
            ' Y is measured from the bottom: on the 433 px panel, row 0 has its top at height - 16
            ' and row 26 at height - 432.
            Dim mlbCoord As Integer = (Int(cmlbindex) + 1) * (cellheight + 1) + borderheight

            Dim hoverbrush As Brush = New SolidBrush(Color.FromArgb(16, 255, 255, 255))
            Dim hoverpen As Pen = New Pen(Color.FromArgb(255, Color.White))

            Dim ix As Integer = 0

            ' Counts the columns from the left whose years for the selected row stay at or above
            ' THEMIN. The row highlight therefore stops at the first column that falls below the
            ' minimum. For the 500000 row every column qualifies, so ix is 39 and the band is 39 x
            ' 16 + 1 = 625 px, the full width.
            While ix <= MMBMAXINDEX AndAlso ((mlbValues(ySize) / mmbValues(ix)) / 12D >= THEMIN)
                ix += 1
            End While

            'draw white over column
            bgGraphics.FillRectangle(hoverbrush, mmbCoord, 0, cellwidth, bgRect.Height)
            'draw white over row
            bgGraphics.FillRectangle(hoverbrush, 0, bgRect.Height - mlbCoord, ix * (cellwidth + 1) + 1, cellheight)

            'draw rectangle around column
            bgGraphics.DrawRectangle(hoverpen, mmbCoord - 1, -1, cellwidth + 1, bgRect.Height + 1)
            'draw rectangle around row
            bgGraphics.DrawRectangle(hoverpen, -1, bgRect.Height - mlbCoord - 1, ix * (cellwidth + 1) + 1, cellheight + 1)

            Dim tempbrush As Brush = New SolidBrush(Color.FromArgb(99, 138, 255))
            bgGraphics.FillRectangle(tempbrush, mmbCoord, bgRect.Height - mlbCoord, cellwidth, cellheight)

            Dim myFont As System.Drawing.Font = New System.Drawing.Font("Tahoma", 24, FontStyle.Bold)
            tempbrush = Brushes.Black
            ' Premiums are recalculated on every grid paint, including ordinary Paint events, not
            ' only on selection changes.
            RefreshTotals()

            ' paint the newly drawn image to the panel
            Dim g As Graphics = Me.gridPanel.CreateGraphics()
            g.DrawImage(bgImage, New Point(0, 0))

            bgImage.Dispose()
            bgGraphics.Dispose()
            g.Dispose()
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Renders the full cell map: every cell is filled with getcolor's colour, which is yellow when
    ''' out of range, inside black column and row lines, with the row lines spanning all 39 columns.
    ''' </summary>
    Private Sub paintgrid(designtime As Boolean)
        Static lastMmbIndex As Integer
        Static lastMlbIndex As Integer

        Try
            Dim cmmbindex As Integer
            Dim cmlbindex As Integer

            Dim xSize As Integer
            Dim ySize As Integer

            Dim mmbCoord As Integer
            Dim mlbCoord As Integer

            Dim fillbrush As Brush

            Dim mycolor As Color
            Dim mybrush As Brush

            Dim linepen As Pen

            Dim bgImage As System.Drawing.Bitmap = New System.Drawing.Bitmap(gridPanel.Width, gridPanel.Height, System.Drawing.Imaging.PixelFormat.Format32bppArgb)

            Dim bgGraphics As System.Drawing.Graphics = System.Drawing.Graphics.FromImage(bgImage)

            bgGraphics.TextRenderingHint = Drawing.Text.TextRenderingHint.ClearTypeGridFit

            Dim icontainer As Panel = gridPanel
            Dim g As Graphics = icontainer.CreateGraphics()

            For xindex As Integer = 0 To MMBMAXINDEX
                For yindex As Integer = 0 To MLBMAXINDEX

                    xSize = xindex
                    ySize = yindex

                    ' The fallback only affects the static indexes; the drawing below uses xindex
                    ' and yindex directly.
                    If xSize < 0 OrElse xSize > MMBMAXINDEX OrElse ySize < 0 OrElse ySize > MLBMAXINDEX OrElse Not inYearsRange(ySize, xSize) Then
                        xSize = lastMmbIndex
                        ySize = lastMlbIndex
                    End If

                    lastMmbIndex = xSize
                    lastMlbIndex = ySize

                    'Since each cell is drawn with a thin line around it, we must add it, hence cell+1
                    'then shift it by the linewidth and border to get it within the border
                    mmbCoord = (Int(xindex)) * (cellwidth + 1) + borderwidth + 1
                    mlbCoord = (Int(yindex) + 1) * (cellheight + 1) + borderheight


                    fillbrush = New SolidBrush(Color.FromArgb(64, 255, 255, 255))
                    linepen = New Pen(Color.FromArgb(255, Color.Black))

                    bgGraphics.DrawRectangle(linepen, mmbCoord - 1, -1, cellwidth + 1, icontainer.Height + 1)

                    bgGraphics.DrawRectangle(linepen, -1, icontainer.Height - mlbCoord - 1, 39 * (cellwidth + 1) + 1, cellheight + 1)

                    ' The years passed here are mlb / mmb / 12, the same ratio inYearsRange
                    ' checks, so in-range cells always give getcolor a non-negative strip index.
                    mycolor = getcolor(mlbValues(yindex) / mmbValues(xindex) / 12, mlbValues(yindex), mmbValues(xindex))

                    mybrush = New SolidBrush(mycolor)
                    bgGraphics.FillRectangle(mybrush, mmbCoord, icontainer.Height - mlbCoord, cellwidth, cellheight)

                Next yindex
            Next xindex

            Dim ib2 As Graphics = g
            ib2.DrawImage(bgImage, New Point(0, 0))

            bgImage.Dispose()
            bgGraphics.Dispose()
            g.Dispose()
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Redraws the whole grid, including a premium recalculation, whenever Windows asks the panel
    ''' to repaint.
    ''' </summary>
    Private Sub panel1_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles gridPanel.Paint
        paintgrid()
    End Sub

    ''' <summary>
    ''' Builds the totals card: the MLB, cash and MMB figures right-aligned at x = 196, two year
    ''' figures, and three bars to their right. Nothing here catches exceptions, unlike paintgrid.
    ''' </summary>
    Private Sub painttotals()

        If DesignMode Then ' Get out quick!
            Return
        End If

        Dim myImage As New Bitmap(totalPanel.Width, totalPanel.Height, System.Drawing.Imaging.PixelFormat.Format32bppArgb)
        Dim myGraphics As Graphics = Graphics.FromImage(myImage)

        Dim bgRect As New Rectangle(0, 0, totalPictureBox.Size.Width, totalPictureBox.Height)
        myGraphics.DrawImage(totalPictureBox.Image, bgRect)
        myGraphics.TextRenderingHint = Drawing.Text.TextRenderingHint.ClearTypeGridFit

        Dim tmpFont As New System.Drawing.Font("Arial", 24, FontStyle.Bold)
        Dim tmpFont2 As New System.Drawing.Font("Arial", 18, FontStyle.Bold)
        Dim tmpBrush As Brush = Brushes.Black
        Dim mlbValueS As String = Format(mMlb, "$#,##0")
        Dim mcbValueS As String = Format(mMcb, "$#,##0")
        Dim mmbValueS As String = Format(mMmb, "$#,##0")
        Dim mcbYearsS As String = Format(mYears, "0.00")
        ' Years the lifetime benefit lasts when paid at the cash rate: with the defaults, 50000 /
        ' 600 / 12 gives 6.94, shown beside mYears of 2.78 for the monthly benefit.
        Dim r As Decimal = ((mMlb / mMcb) / 12D)
        Dim ry As String = Format(r, "0.00")

        Dim lblMlbSize As SizeF = myGraphics.MeasureString(mlbValueS, tmpFont)
        Dim lblMcbSize As SizeF = myGraphics.MeasureString(mcbValueS, tmpFont)
        Dim lblMmbSize As SizeF = myGraphics.MeasureString(mmbValueS, tmpFont)
        Dim lblResMcbYearsSize As SizeF = myGraphics.MeasureString(ry, tmpFont2)
        Dim lblRecMcbYearsSize As SizeF = myGraphics.MeasureString(mcbYearsS, tmpFont2)

        ' Subtracting the measured width right-aligns each amount at 196; the year figures below
        ' are centred on 86 and 160 by subtracting half their width.
        myGraphics.DrawString(mlbValueS, tmpFont, tmpBrush, (196 * DPIX) - lblMlbSize.Width, (22 * DPIY))
        myGraphics.DrawString(mcbValueS, tmpFont, tmpBrush, (196 * DPIX) - lblMcbSize.Width, (82 * DPIY))
        myGraphics.DrawString(mmbValueS, tmpFont, tmpBrush, (196 * DPIX) - lblMmbSize.Width, (124 * DPIY))
        myGraphics.DrawString(ry, tmpFont2, tmpBrush, (86 * DPIX) - lblResMcbYearsSize.Width / 2, (180 * DPIY))
        myGraphics.DrawString(mcbYearsS, tmpFont2, tmpBrush, (160 * DPIX) - lblRecMcbYearsSize.Width / 2, (180 * DPIY))

        Dim tmp As Integer = 1

        ' The years bar clamps to THEMIN..THEMAX so that its height and its getcolor index stay
        ' within range.
        r = mYears
        If r > THEMAX Then
            r = THEMAX
        End If

        If r < THEMIN Then
            r = THEMIN
        End If

        ' Scales years to 0..17 steps: 2.78 / 8.33 x 17 + 0.5 = 6.17, and Int gives 6. The bar is
        ' then 2 + (6 - 1) x 3 = 17 px tall and ends at y = 222 at 96 DPI.
        Dim pMYears As Integer = CInt(Int(((r / THEMAX) * 17) + 0.5D))
        Dim yhi As Color = getcolor(r, mMlb, mMmb)
        Dim c1 As Brush = New SolidBrush(yhi)
        Dim c3 As Color = Color.FromArgb(96, 226, 226, 226)
        Dim c4 As Brush = New SolidBrush(c3)

        tmp = pMYears - 1
        myGraphics.FillRectangle(c1, 196 * DPIX, CInt((220 * DPIY) - (tmp * (3 * DPIY))), 34 * DPIX, 2 + (tmp * (3 * DPIY)))

        Dim from As Integer = CInt((220 * DPIY) - (tmp * (3 * DPIY)))
        Dim too As Integer = CInt((220 * DPIY) - 1)
        ' Lays a translucent grey line over every third pixel from the bottom up to the bar top,
        ' giving the bar its striped look; the other two bars repeat the pattern.
        For tmp = too To from Step -3
            myGraphics.FillRectangle(c4, 196 * DPIX, tmp, 34 * DPIX, 1)
        Next

        c1 = New SolidBrush(Color.FromArgb(99, 138, 255))
        Dim perc As Decimal = 0D

        tmp = 0
        pMYears = 0
        ' Finds the last table index whose value does not exceed mMlb; with ascending values that
        ' is the selected row.
        While tmp <= MLBMAXINDEX AndAlso mMlb >= Me.mlbValues(tmp)
            pMYears = tmp
            tmp += 1
        End While

        ' The MLB bar height is that value's share of the largest MLB, applied to 56 px: 50000 /
        ' 500000 x 56 = 5.6, rounded to 6.
        perc = Me.mlbValues(pMYears) / Me.mlbValues(MLBMAXINDEX)

        Dim barHeight As Integer = CInt(Int(((56 * DPIY) * CSng(perc)) + 0.5))

        myGraphics.FillRectangle(c1, 196 * DPIX, CInt((67 * DPIY) - barHeight), 34 * DPIX, barHeight)

        Dim mlbTop As Decimal = 67 * DPIY - 3
        from = CInt((67 * DPIY) - barHeight)
        too = CInt(mlbTop)
        For tmp = too To from Step -3
            myGraphics.FillRectangle(c4, 196 * DPIX, tmp, 34 * DPIX, 1)
        Next

        tmp = 0
        pMYears = 0
        While tmp <= MMBMAXINDEX AndAlso mMmb >= Me.mmbValues(tmp)
            pMYears = tmp
            tmp += 1
        End While

        ' Same for MMB over 83 px: 1500 / 10000 x 83 = 12.45, rounded to 12.
        perc = Me.mmbValues(pMYears) / Me.mmbValues(MMBMAXINDEX)

        barHeight = CInt(Int(((83 * DPIY) * CSng(perc)) + 0.5))

        myGraphics.FillRectangle(c1, 196 * DPIX, CInt((161 * DPIY) - barHeight), 34 * DPIX, barHeight)

        from = CInt((161 * DPIY) - barHeight)
        too = CInt(161 * DPIY - 3)
        For tmp = too To from Step -3
            myGraphics.FillRectangle(c4, 196 * DPIX, tmp, 34 * DPIX, 1)
        Next

        Dim i2 As Graphics = totalPanel.CreateGraphics
        i2.DrawImage(myImage, New Point(0, 0))

        myImage.Dispose()
        myGraphics.Dispose()
        i2.Dispose()


    End Sub

    Private Sub totalpanel_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles totalPanel.Paint
        painttotals()
    End Sub

#Region "MMB"

    ''' <summary>
    ''' Redraws the MMB scale below the grid with the selected column highlighted. It shares the
    ''' grid's column geometry because mmbPanel has the same x origin and 625 px width as gridPanel.
    ''' </summary>
    Private Sub paintmmb()
        If DesignMode Then ' Get out quick!
            Return
        End If

        'get the bitmap for the bar image
        Dim myImage As New Bitmap(mmbPanel.Width, mmbPanel.Height, System.Drawing.Imaging.PixelFormat.Format32bppArgb)
        'get a Graphics object for the bar image
        Dim myGraphics As Graphics = Graphics.FromImage(myImage)

        Dim bgRect As New Rectangle(0, 0, mmbPictureBox.Size.Width, mmbPictureBox.Height)
        myGraphics.DrawImage(mmbPictureBox.Image, bgRect)

        Dim mmbCoord As Integer = (Int(mMmbIndex)) * (cellwidth + 1) + borderwidth + 1
        Dim mlbCoord As Integer = (Int(mMlbIndex) + 1) * (cellheight + 1) + borderheight

        Dim m_brush As Brush = New SolidBrush(Color.FromArgb(16, 255, 255, 255))
        Dim m_pen As Pen = New Pen(Color.FromArgb(255, Color.White))

        'draw white within
        myGraphics.FillRectangle(m_brush, mmbCoord, 0, cellwidth, mmbPanel.Height)

        'draw rectangle around  
        myGraphics.DrawRectangle(m_pen, mmbCoord - 1, -1, cellwidth + 1, mmbPanel.Height - 1)

        Dim ib2 As Graphics = mmbPanel.CreateGraphics
        ib2.DrawImage(myImage, New Point(0, 0))
    End Sub

    Private Sub mmbPanel_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles mmbPanel.Paint
        paintmmb()
    End Sub

#End Region

#Region "MLB"

    ''' <summary>
    ''' Redraws the MLB scale to the left of the grid, highlighting the selected row across the
    ''' panel width. mlbPanel is 433 px high like gridPanel, so its rows line up with the grid's.
    ''' </summary>
    Private Sub paintmlb()
        If DesignMode Then ' Get out quick!
            Return
        End If

        'get the bitmap for the bar image
        Dim myImage As New Bitmap(mlbPanel.Width, mlbPanel.Height, System.Drawing.Imaging.PixelFormat.Format32bppArgb)
        'get a Graphics object for the bar image
        Dim myGraphics As Graphics = Graphics.FromImage(myImage)

        Dim bgRect As New Rectangle(0, 0, mlbPictureBox.Size.Width, mlbPictureBox.Height)
        myGraphics.DrawImage(mlbPictureBox.Image, bgRect)


        Dim mmbCoord As Integer = (Int(mMlbIndex)) * (cellwidth + 1) + borderwidth + 1
        ' Same bottom-up row position as in paintgrid.
        Dim mlbCoord As Integer = (Int(mMlbIndex) + 1) * (cellheight + 1) + borderheight

        Dim m_brush As Brush = New SolidBrush(Color.FromArgb(16, 255, 255, 255))
        Dim m_pen As Pen = New Pen(Color.FromArgb(255, Color.White))

        'draw white within
        myGraphics.FillRectangle(m_brush, 0, mlbPanel.Height - mlbCoord, mlbPanel.Width, cellheight)

        'draw rectangle around 
        myGraphics.DrawRectangle(m_pen, 0, mlbPanel.Height - mlbCoord - 1, mlbPanel.Width, cellheight + 1)

        Dim i2 As Graphics = mlbPanel.CreateGraphics
        i2.DrawImage(myImage, New Point(0, 0))

        myImage.Dispose()
        myGraphics.Dispose()
        i2.Dispose()
    End Sub

    Private Sub mlbPanel_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles mlbPanel.Paint
        paintmlb()
    End Sub

#End Region

#Region "CASH"

    ''' <summary>
    ''' Redraws the cash strip above the grid. The background image follows the HHC factor, and the
    ''' selected column is highlighted with the same geometry as in paintmmb.
    ''' </summary>
    Private Sub paintcash()

        If DesignMode Then ' Get out quick!
            Return
        End If

        'get the bitmap for the bar image
        Dim myImage As New Bitmap(cashPanel.Width, cashPanel.Height, System.Drawing.Imaging.PixelFormat.Format32bppArgb)
        'get a Graphics object for the bar image
        Dim myGraphics As Graphics = Graphics.FromImage(myImage)

        ' Decimal comparison is exact, so only exactly 0.5, 0.75 or 1.0 selects an image.
        Select Case mHhcFactor
            Case 0.5D
                Dim bgRect As New Rectangle(0, 0, Cash50PictureBox.Size.Width, Cash50PictureBox.Height)
                myGraphics.DrawImage(Cash50PictureBox.Image, bgRect)
            Case 0.75D
                Dim bgRect As New Rectangle(0, 0, Cash75Picturebox.Size.Width, Cash75Picturebox.Height)
                myGraphics.DrawImage(Cash75Picturebox.Image, bgRect)
            Case 1.0D
                Dim bgRect As New Rectangle(0, 0, Cash100Picturebox.Size.Width, Cash100Picturebox.Height)
                myGraphics.DrawImage(Cash100Picturebox.Image, bgRect)
        End Select

        Dim mmbCoord As Integer = (Int(mMmbIndex)) * (cellwidth + 1) + borderwidth + 1
        Dim mlbCoord As Integer = (Int(mMlbIndex) + 1) * (cellheight + 1) + borderheight

        Dim m_brush As Brush = New SolidBrush(Color.FromArgb(16, 255, 255, 255))
        Dim m_pen As Pen = New Pen(Color.FromArgb(255, Color.White))

        Dim g As Graphics = cashPanel.CreateGraphics()

        'draw white within
        myGraphics.FillRectangle(m_brush, mmbCoord, 0, cellwidth, cashPanel.Height)
        'draw rectangle around 
        myGraphics.DrawRectangle(m_pen, mmbCoord - 1, 0, cellwidth + 1, cashPanel.Height + 1)

        Dim ib2 As Graphics = g
        ib2.DrawImage(myImage, New Point(0, 0))

        myImage.Dispose()
        myGraphics.Dispose()
        g.Dispose()
    End Sub

    Private Sub cashPanel_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles cashPanel.Paint
        paintcash()
    End Sub

#End Region

#End Region

    ''' <summary>
    ''' Arrow keys are dialog keys, so they reach this method while a child such as gridPanel has
    ''' focus; returning True marks them handled so focus does not move. Esc raises Cancel. Other keys
    ''' return False.
    ''' </summary>
    Protected Overrides Function ProcessDialogKey(keyData As System.Windows.Forms.Keys) As Boolean
        Select Case keyData

            Case Keys.Right
                moveMmb(1)
                Return True
            Case Keys.Left
                moveMmb(-1)
                Return True
            Case Keys.Up
                moveMlb(1)
                Return True
            Case Keys.Down
                moveMlb(-1)
                Return True
            Case Keys.Escape
                RaiseEvent Cancel()
                Return True
        End Select

        Return False
    End Function

#Region "new stuff"

    ''' <summary>
    ''' Given a row, walks the current column right while years exceed THEMAX and left while they
    ''' fall below THEMIN, stopping at the table ends. Example: row 260000 from column 1500 gives
    ''' 14.4 years, then 10.8, 8.67, and 7.22 at 3000, so index 3 is returned.
    ''' </summary>
    Private Function fixMmb(mlb As Integer) As Integer
        Dim mmb As Integer = mMmbIndex
        Dim y As Decimal = ((mlbValues(mlb) / mmbValues(mmb)) / 12D)

        If y > THEMAX Then
            While mmb < MMBMAXINDEX And y > THEMAX
                mmb += 1
                y = ((mlbValues(mlb) / mmbValues(mmb)) / 12D)
            End While
        End If

        If y < THEMIN Then
            While mmb > 0 And y < THEMIN
                mmb -= 1
                y = ((mlbValues(mlb) / mmbValues(mmb)) / 12D)
            End While
        End If

        Return mmb
    End Function

    ''' <summary>
    ''' The mirror for a column: raises the row while years are below THEMIN and lowers it while
    ''' they are above THEMAX. Example: column 7000 from row 50000 gives 0.60 years; stepping up,
    ''' 170000 still gives 2.02 and 180000 gives 2.14, so index 10 is returned.
    ''' </summary>
    Private Function fixMlb(mmb As Integer) As Integer
        Dim mlb As Integer = mMlbIndex
        Dim y As Decimal = ((mlbValues(mlb) / mmbValues(mmb)) / 12D)

        If y < THEMIN Then
            While mlb < MLBMAXINDEX AndAlso y < THEMIN
                mlb += 1
                y = ((mlbValues(mlb) / mmbValues(mmb)) / 12D)
            End While
        End If

        If y > THEMAX Then
            While mlb > 0 AndAlso y > THEMAX
                mlb -= 1
                y = ((mlbValues(mlb) / mmbValues(mmb)) / 12D)
            End While
        End If

        Return mlb
    End Function

    ''' <summary>
    ''' Handles a click or drag on the MLB scale. Only the row matters, and instead of refusing the
    ''' row, fixMmb moves the column so the cell stays inside the years range.
    ''' </summary>
    Private Sub calcMlbClick(sender As Object, e As System.Windows.Forms.MouseEventArgs)

        If e.X < 0 Or e.Y < 0 Then
            Exit Sub
        End If

        Dim gridcontainer As Panel = CType(sender, Panel)

        Dim xindex As Integer
        Dim yindex As Integer

        xindex = CInt((e.X - borderwidth - 8) / (cellwidth + linewidth))
        yindex = CInt((gridcontainer.Height - ((e.Y + borderheight) + 8)) / (cellheight + lineheight))

        ' Clicking the row already selected does nothing, which also keeps drags within one row
        ' from recalculating.
        If yindex = mMlbIndex Then
            Exit Sub
        End If

        ' Integer flags combined with bitwise And: the result is non-zero only when the x check
        ' and both y checks all give 1, and VB converts that to True.
        Dim cmmbindexinvalid As Integer = If(xindex < 0 OrElse xindex > MMBMAXINDEX, 0, 1)

        If cmmbindexinvalid And If(yindex >= 0, 1, 0) And If(yindex <= MLBMAXINDEX, 1, 0) Then
            mMlbIndex = yindex

            mMmbIndex = fixMmb(mMlbIndex)

            mMmb = mmbValues(mMmbIndex)
            mMlb = mlbValues(yindex)
            mMcb = getCashAmount(mMmb, mCashFactor, mHhcFactor)
            mYears = (mMlb / mMmb) / 12.0D
            invalidatethem()
        End If


    End Sub

    ''' <summary>
    ''' Column counterpart of calcMlbClick for the MMB scale and the cash strip: the clicked column
    ''' is taken, and fixMlb moves the row into range. At 96 DPI every point inside these short
    ''' panels gives a y index of 0 to 2, so the row check passes.
    ''' </summary>
    Private Sub calcMmbClick(sender As Object, e As System.Windows.Forms.MouseEventArgs)

        If e.X < 0 Or e.Y < 0 Then
            Exit Sub
        End If

        Dim gridcontainer As Panel = CType(sender, Panel)

        Dim xindex As Integer
        Dim yindex As Integer

        xindex = CInt((e.X - borderwidth - 8) / (cellwidth + linewidth))
        yindex = CInt((gridcontainer.Height - ((e.Y + borderheight) + 8)) / (cellheight + lineheight))

        If xindex = mMmbIndex Then
            Exit Sub
        End If

        If xindex >= 0 AndAlso xindex <= MMBMAXINDEX AndAlso yindex >= 0 AndAlso yindex <= MLBMAXINDEX Then
            mMmbIndex = xindex

            mMlbIndex = fixMlb(mMmbIndex)

            mMmb = mmbValues(xindex)
            mMlb = mlbValues(mMlbIndex)
            mMcb = getCashAmount(mMmb, mCashFactor, mHhcFactor)
            mYears = (mMlb / mMmb) / 12.0D
            invalidatethem()
        End If


    End Sub

#End Region


    ''' <summary>
    ''' Single click, left-button drag and double-click all go through calcMlbClick; the
    ''' double-click also raises Done.
    ''' </summary>
    Private Sub mlbPanel_MouseClick(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles mlbPanel.MouseClick
        calcMlbClick(sender, e)
    End Sub

    Private Sub mlbPanel_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles mlbPanel.MouseMove
        If Not e.Button = System.Windows.Forms.MouseButtons.Left Then
            Exit Sub
        End If

        calcMlbClick(sender, e)
    End Sub

    Private Sub mlbPanel_MouseDoubleClick(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles mlbPanel.MouseDoubleClick
        calcMlbClick(sender, e)
        ' Done is raised even when calcMlbClick changed nothing, for example on the row already
        ' selected.
        RaiseEvent Done()
    End Sub

    ''' <summary>
    ''' cashPanel shares these handlers, so clicking the cash strip picks a column just as the MMB
    ''' scale does.
    ''' </summary>
    Private Sub mmbPanel_MouseClick(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles mmbPanel.MouseClick, cashPanel.MouseClick
        calcMmbClick(sender, e)
    End Sub

    Private Sub mmbPanel_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles mmbPanel.MouseMove, cashPanel.MouseMove
        If Not e.Button = System.Windows.Forms.MouseButtons.Left Then
            Exit Sub
        End If

        calcMmbClick(sender, e)
    End Sub

    Private Sub mmbPanel_MouseDoubleClick(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles mmbPanel.MouseDoubleClick, cashPanel.MouseDoubleClick
        calcMmbClick(sender, e)
        RaiseEvent Done()
    End Sub

    ''' <summary>
    ''' Draws the premium card. The background depends on the quote type and cs. The client, spouse
    ''' and total amounts are right-aligned at x = 228 on rows 22, 64 and 108, and each is replaced
    ''' by the warning icon when its modal premium is 0.
    ''' </summary>
    Private Sub paintpremiums()
        If DesignMode Then ' Get out quick!
            Return
        End If

        'get the bitmap for the premium image
        Dim myImage As New Bitmap(premiumPanel.Width, premiumPanel.Width, System.Drawing.Imaging.PixelFormat.Format32bppArgb)
        'get a Graphics object for the premium image
        Dim myGraphics As Graphics = Graphics.FromImage(myImage)

        If mQt = MoORateEngine.Enums.QuoteType.One Then
            Dim bgRect As New Rectangle(0, 0, clientPremiumPicturebox.Width, clientPremiumPicturebox.Height)
            myGraphics.DrawImage(clientPremiumPicturebox.Image, bgRect)
        Else
            If cs = 1 Then
                Dim bgRect As New Rectangle(0, 0, spousePremiumPicturebox.Width, spousePremiumPicturebox.Height)
                myGraphics.DrawImage(spousePremiumPicturebox.Image, bgRect)
            Else
                Dim bgRect As New Rectangle(0, 0, premiumPicturebox.Width, premiumPicturebox.Height)
                myGraphics.DrawImage(premiumPicturebox.Image, bgRect)
            End If
        End If

        'some flags for make the result text smooth
        myGraphics.TextRenderingHint = Drawing.Text.TextRenderingHint.ClearTypeGridFit

        Dim myFont As New System.Drawing.Font("Arial", 22, FontStyle.Bold)

        Dim myBrush As Brush = Brushes.Black
        ' These read the outputs of the latest RefreshTotals; the total row is the sum of both
        ' modal premiums.
        Dim recurringMoneyamount As String = Format(mcOut.Total.Modal, "$ #,##0.00")
        Dim residualMoneyamount As String = Format(msOut.Total.Modal, "$ #,##0.00")
        Dim premiumMoneyamount As String = Format(mcOut.Total.Modal + msOut.Total.Modal, "$ #,##0.00")

        Dim lblRecSize As SizeF = myGraphics.MeasureString(recurringMoneyamount, myFont)
        Dim lblResSize As SizeF = myGraphics.MeasureString(residualMoneyamount, myFont)
        Dim lblPreSize As SizeF = myGraphics.MeasureString(premiumMoneyamount, myFont)

        ' Client row: shown for a single quote, or for a two-person quote when cs is 0.
        If mQt = MoORateEngine.Enums.QuoteType.One OrElse cs = 0 Then
            If mcOut.Total.Modal = 0 Then
                Dim pp As New Point(CInt(127 * DPIX), CInt(26 * DPIY))
                myGraphics.DrawImage(WarningPictureBox.Image, New Rectangle(pp, New Size(WarningPictureBox.Width, WarningPictureBox.Height)))
            Else
                myGraphics.DrawString(recurringMoneyamount, myFont, myBrush, (228 * DPIX) - lblRecSize.Width, (22 * DPIY))

            End If
        End If

        ' Spouse row: shown for a two-person quote or whenever cs is 1.
        If mQt = MoORateEngine.Enums.QuoteType.Two OrElse cs = 1 Then
            If msOut.Total.Modal = 0 Then
                Dim pp As New Point(CInt(127 * DPIX), CInt(68 * DPIY))
                myGraphics.DrawImage(WarningPictureBox.Image, New Rectangle(pp, New Size(WarningPictureBox.Width, WarningPictureBox.Height)))
            Else
                myGraphics.DrawString(residualMoneyamount, myFont, myBrush, (228 * DPIX) - lblResSize.Width, (64 * DPIY))
            End If
        End If

        ' The total row appears only for a two-person quote with cs 0; a zero on either side shows
        ' the warning instead of a partial sum.
        If mQt = MoORateEngine.Enums.QuoteType.Two AndAlso cs = 0 Then
            If mcOut.Total.Modal = 0 OrElse msOut.Total.Modal = 0 Then
                Dim pp As New Point(CInt(127 * DPIX), CInt(112 * DPIY))
                myGraphics.DrawImage(WarningPictureBox.Image, New Rectangle(pp, New Size(WarningPictureBox.Width, WarningPictureBox.Height)))
            Else
                myGraphics.DrawString(premiumMoneyamount, myFont, myBrush, (228 * DPIX) - lblPreSize.Width, (108 * DPIY))
            End If

        End If

        ' paint the newly drawn image to the panel
        Dim g As Graphics = Me.premiumPanel.CreateGraphics()
        g.TextRenderingHint = Drawing.Text.TextRenderingHint.ClearTypeGridFit
        g.DrawImage(myImage, New Point(0, 0))

        myImage.Dispose()
        myGraphics.Dispose()
        g.Dispose()
    End Sub

    Private Sub premiumTotalPanel_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles premiumPanel.Paint
        paintpremiums()
    End Sub


    ''' <summary>
    ''' The HHC warning appears only for a two-person quote with cs 0 whose two inputs have
    ''' different HhcOption values, and its text is replaced here. Focusing gridPanel lets the arrow
    ''' keys reach ProcessDialogKey; after that everything is painted and the hint timer starts.
    ''' </summary>
    Private Sub MaxPicker_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        hhcWarningLabel.Visible = False

        If qt = MoORateEngine.Enums.QuoteType.Two AndAlso cs = 0 AndAlso mcInp.HhcOption <> msInp.HhcOption Then
            hhcWarningLabel.Text = "Client 1 and Client 2 have different HHC percents.  This is only showing the Cash Benefit for Client 1."
            hhcWarningLabel.Visible = True
            hhcWarningLabel.BringToFront()
        End If
        Me.gridPanel.Focus()
        Me.invalidatethem()
        Me.Timer1.Enabled = True

    End Sub

    ''' <summary>
    ''' Blinks the PictureBox1 hint: it stays visible for 5000 ms, hides for 250 ms, then shows
    ''' again. From load, it hides at 5 s with the interval set to 250 and returns at 5.25 s with
    ''' the interval back at 5000. SendToBack keeps it beneath hhcWarningLabel, which overlaps it.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As System.EventArgs) Handles Timer1.Tick
        PictureBox1.SendToBack()
        If PictureBox1.Visible Then
            Timer1.Interval = 250
        Else
            Timer1.Interval = 5000

        End If

        PictureBox1.Visible = Not PictureBox1.Visible
    End Sub

End Class
