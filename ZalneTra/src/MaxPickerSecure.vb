Imports System.Drawing.Imaging
Imports System.Drawing.Drawing2D
Imports DevExpress.XtraEditors

''' <summary>
''' Tracks the current grid position as a pair of indices into fixed MMB and BP tables and rebuilds
''' the derived amounts (MCB, PL) on every change. Each panel is redrawn by composing an off-screen
''' bitmap and copying it onto the panel with CreateGraphics. Callers must set re, recInputs,
''' resInputs, qt and cs before the control loads, because painting the grid recalculates premiums
''' from them. Results leave through recOutputs, resOutputs and the Done and TotalsUpdated events.
''' </summary>
Public Class MaxPickerSecure

    'Up/down index for MMB
    Private mMmbIndex As Integer = 0
    'Left/right index for BP
    Private mBpIndex As Integer = 0
    'Current MMB and BP.
    Private mMmb As Decimal = 1500
    ''' <summary>
    ''' mMmb and mBp always mirror mmbValues(mMmbIndex) and bpValues(mBpIndex). The starting values
    ''' 1500 and 2 match index 0 of each table. The initial MCB of 450 equals 1500 × 0.3 × 1.0, and
    ''' the initial PL of 36000 equals 1500 × 12 × 2.
    ''' </summary>
    Private mBp As Decimal = 2
    'Current MCB
    Private mMcb As Decimal = 450
    'Current PL
    Private mPl As Decimal = mMmb * 12 * mBp
    'Cash factor and HHC factor variables.
    Private mCashFactor As Decimal = 0.3D
    ''' <summary>
    ''' Both factors multiply into every cash amount. paintcash picks its background by comparing
    ''' mHhcFactor exactly with 0.5, 0.75 or 1.
    ''' </summary>
    Private mHhcFactor As Decimal = 1.0D
    'RateEngine variable holding reference to the RateEngine object.
    Private mRe As moRateEngine
    'Inputs of the Recommended Solution.
    Private mcInp As moRateEngine.Inputs
    'Inputs of the Special Solution.
    Private msInp As moRateEngine.Inputs
    'Outputs for the current Recommended Solution.
    Private mcOut As New moRateEngine.Outputs
    'Outputs for the current Special Solution.
    Private msOut As New moRateEngine.Outputs
    'The quote type (Package or Flex)
    Private mQt As moRateEngine.Enums.QuoteType
    'Event raised whenever the control is done - user either double-clicks
    'on a cell, or presses Enter.
    Public Event Done()
    'Event raised whenever the control is cancelled - user presses Esc.
    Public Event Cancel()
    ''' <summary>
    ''' Raised at the end of every RefreshTotals, which runs on every grid repaint, so handlers can
    ''' fire many times during a drag and on each Paint of gridPanel.
    ''' </summary>
    Public Event TotalsUpdated()

    ''' <summary>
    ''' Highest valid index of mmbValues, so the table has 39 entries and the grid accepts columns 0
    ''' through 38.
    ''' </summary>
    Private Const MMBMAXINDEX As Integer = 38
    ''' <summary>
    ''' Highest valid index of bpValues (4 entries). The hit tests compare the row against the
    ''' literal 3, so the two must change together.
    ''' </summary>
    Private Const BPMAXINDEX As Integer = 3
    'Array used to calculate MMB
    Private mmbValues(MMBMAXINDEX) As Decimal
    'Array used to calculate BP
    Private bpValues(BPMAXINDEX) As Decimal
    'Indicates which client the premium is displayed on when their is spousal discounting
    Private _cs As Integer
    ''' <summary>
    ''' Cell size in pixels at 96 DPI; the constructor rescales both to the current DPI. Cells sit
    ''' at a pitch of cellwidth + linewidth, which is 16 pixels at 96 DPI.
    ''' </summary>
    Private cellwidth As Integer = 15
    Private cellheight As Integer = 15
    'Width of the border (in pixels).
    Private Const borderwidth As Integer = 0
    'Height of the border (in pixels).
    Private Const borderheight As Integer = 0
    'Width of the line between cells (in pixels).
    Private Const linewidth As Integer = 1
    'Height of the line between cells (in pixels).
    Private Const lineheight As Integer = 1
    ''' <summary>
    ''' Scale from 96 DPI to the current auto-scale dimensions, used to place text, bars and icons
    ''' in painttotals and paintpremiums; 1.0 until the constructor sets them.
    ''' </summary>
    Private DPIX As Single = 1.0F
    Private DPIY As Single = 1.0F

    ''' <summary>
    ''' Fills the tables that map grid indices to amounts. It must run before anything reads them,
    ''' which is why the constructor calls it right after InitializeComponent. Both tables are
    ''' ascending, which the MMB and BP setters and painttotals rely on for their linear searches.
    ''' </summary>
    Private Sub MyInit()
        'Combined amount for MMB values
        mmbValues(0) = 1500
        ' Steps are uneven: 500 apart up to 3000, 100 apart from 3000 to 6000, then 500 and 1000
        ' apart up to 10000, so equal grid columns do not stand for equal amounts.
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
        'Combined amounts for BP values
        bpValues(0) = 2
        ' BP runs 2 to 5 in whole steps; row 0 of the grid is the bottom row and holds 2.
        bpValues(1) = 3
        bpValues(2) = 4
        bpValues(3) = 5
    End Sub
    ''' <summary>
    ''' Return Cash amount for the given MMB and Cash Factor.
    ''' We neet to do this in two places - when setting Cash Factor, and
    ''' when we do MMB picking on the grid.
    ''' </summary>
    ''' <param name="mmb"></param>
    ''' <param name="cf"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function getCashAmount(ByVal mmb As Decimal, ByVal cf As Decimal, ByVal hf As Decimal) As Decimal
        Dim temp As Decimal

        ' Cash = MMB × cash factor × HHC factor, capped at 2400. Example: 3000 × 0.3 × 1.0 = 900
        ' is kept; 10000 × 0.3 × 1.0 = 3000 is capped to 2400.
        temp = mmb * cf * hf
        getCashAmount = Math.Min(2400, temp)
    End Function
    ''' <summary>
    ''' Move MMB index by given amount (positive or negative).
    ''' </summary>
    ''' <param name="amount"></param>
    ''' <remarks></remarks>
    Private Sub moveMmb(ByVal amount As Integer)
        ' Moves only if the target index stays inside 0..MMBMAXINDEX. At either end the key is
        ' ignored and nothing is repainted: for example, index 38 plus 1 gives 39, so nothing
        ' changes.
        If ((mMmbIndex + amount >= 0) And (mMmbIndex + amount <= MMBMAXINDEX)) Then
            mMmbIndex += amount
            mMmb = mmbValues(mMmbIndex)
            ' BP is re-read as well, so all four derived values are rebuilt from the two indices
            ' before the repaint.
            mBp = bpValues(mBpIndex)
            mMcb = getCashAmount(mMmb, mCashFactor, mHhcFactor)
            mPl = mMmb * 12 * mBp
            invalidatethem()
        End If
    End Sub
    ''' <summary>
    ''' Move BP index by given amount (positive or negative)
    ''' </summary>
    ''' <param name="amount"></param>
    ''' <remarks></remarks>
    Private Sub moveMlb(ByVal amount As Integer)
        ' Same bounds rule for the BP index (0..BPMAXINDEX): Up at BP 5 or Down at BP 2 does
        ' nothing.
        If ((mBpIndex + amount >= 0) And (mBpIndex + amount <= BPMAXINDEX)) Then
            mBpIndex += amount
            mMmb = mmbValues(mMmbIndex)
            mBp = bpValues(mBpIndex)
            mMcb = getCashAmount(mMmb, mCashFactor, mHhcFactor)
            mPl = mMmb * 12 * mBp
            invalidatethem()
        End If
    End Sub
    ''' <summary>
    ''' Property to return Outputs value.
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public ReadOnly Property recOutputs() As moRateEngine.Outputs
        Get
            ' Result of the latest RefreshTotals for the recommended inputs; an empty Outputs
            ' until the rate engine has run.
            Return mcOut
        End Get
    End Property
    ''' <summary>
    ''' Property to return Outputs value.
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public ReadOnly Property resOutputs() As moRateEngine.Outputs
        Get
            ' Result of the latest RefreshTotals for the special inputs; an empty Outputs until
            ' the rate engine has run.
            Return msOut
        End Get
    End Property
    ''' <summary>
    ''' Property to set recommended Inputs.
    ''' </summary>
    ''' <value></value>
    ''' <remarks></remarks>
    Public Property recInputs() As moRateEngine.Inputs
        Get
            Return mcInp
        End Get
        Set(ByVal Value As moRateEngine.Inputs)
            ' Stored as given. RefreshTotals copies from it before each calculation and changes
            ' only the copy, so this object keeps its own MMB and BP.
            mcInp = Value
        End Set
    End Property
    ''' <summary>
    ''' Property to Set special inputs.
    ''' </summary>
    ''' <value></value>
    ''' <remarks></remarks>
    Public Property resInputs() As moRateEngine.Inputs
        Get
            Return msInp
        End Get
        Set(ByVal Value As moRateEngine.Inputs)
            ' Kept as given. RefreshTotals only copies from it, the same as the recommended
            ' inputs.
            msInp = Value
        End Set
    End Property
    ''' <summary>
    ''' Property to set quote type
    ''' </summary>
    ''' <value></value>
    ''' <remarks></remarks>
    Public Property qt() As moRateEngine.Enums.QuoteType
        Get
            Return (mQt)
        End Get
        Set(ByVal Value As moRateEngine.Enums.QuoteType)
            ' One or Two picks the premium background and rows in paintpremiums. Two also turns on
            ' the HHC mismatch check at load.
            mQt = Value
        End Set
    End Property
    ''' <summary>
    ''' Pass reference to RateEngine object to the MaxPicker.
    ''' </summary>
    ''' <value></value>
    ''' <remarks></remarks>
    Public Property re() As moRateEngine
        Get
            Return (mRe)
        End Get
        Set(ByVal Value As moRateEngine)
            ' While this is Nothing, RefreshTotals returns at once and the premium outputs keep
            ' their last values.
            mRe = Value
        End Set
    End Property
    ''' <summary>
    ''' Property to set Cash Factor. Initial Cash Factor is set at 30%.
    ''' </summary>
    ''' <value></value>
    ''' <remarks></remarks>
    Public Property CashFactor() As Decimal
        Get
            Return (mCashFactor)
        End Get
        Set(ByVal Value As Decimal)
            mCashFactor = Value
            ' Only the stored amount changes; nothing is repainted here, so the panels show the
            ' new cash amount at the next repaint.
            mMcb = getCashAmount(mMmb, mCashFactor, mHhcFactor)  'Refresh the cash amount paneL.
        End Set
    End Property
    ''' <summary>
    ''' Property to set HHC Factor. Initial HHC Factor is 100%.
    ''' </summary>
    ''' <value></value>
    ''' <remarks></remarks>
    Public Property HhcFactor() As Decimal
        Get
            Return (mHhcFactor)
        End Get
        Set(ByVal Value As Decimal)
            mHhcFactor = Value
            ' Besides the amount, the new factor decides which cash background paintcash draws the
            ' next time it runs; no repaint happens here.
            mMcb = getCashAmount(mMmb, mCashFactor, mHhcFactor)  'Refresh the cash amount paneL.
        End Set
    End Property
    ''' <summary>
    ''' Property to obtain and set MMB. For setting, we allow only amounts that
    ''' are present in our list of amounts allowed for MMB - any intermediate 
    ''' amounts get rounded up to the nearest one.
    ''' </summary>
    ''' <value></value>
    ''' <remarks></remarks>
    Public Property MMB() As Decimal
        Get
            ' Reads through the index rather than returning mMmb; the two agree because every
            ' mutator sets them together.
            Return (mmbValues(mMmbIndex))
        End Get
        Set(ByVal Value As Decimal)
            ' Linear search for the first entry not below Value, which rounds up. Example: 3050
            ' stops at index 4 (3100); 1000 stays at index 0 (1500); 20000 runs past the end and
            ' is clamped to 38 (10000). AndAlso stops the comparison before it indexes past
            ' MMBMAXINDEX.
            mMmbIndex = 0
            While mMmbIndex <= MMBMAXINDEX AndAlso Value > mmbValues(mMmbIndex)
                mMmbIndex += 1
            End While
            If mMmbIndex > MMBMAXINDEX Then
                mMmbIndex = MMBMAXINDEX
            End If
            mMmb = mmbValues(mMmbIndex)
            mMcb = getCashAmount(mMmb, mCashFactor, mHhcFactor)
            ' PL uses the current mBp. No repaint happens here, so setting MMB and BP before load
            ' shows both in the first paint.
            mPl = mMmb * 12 * mBp
        End Set
    End Property
    ''' <summary>
    ''' Property to obtain and set BP. For setting, we allow only amounts that
    ''' are present in our list of amounts allowed for BP - any intermediate 
    ''' amounts get rounded up to the nearest one.
    ''' </summary>
    ''' <value></value>
    ''' <remarks></remarks>
    Public Property BP() As Decimal
        Get
            Return (bpValues(mBpIndex))
        End Get
        Set(ByVal Value As Decimal)
            ' Same rounding-up search over bpValues: 2.5 becomes 3, and 7 is clamped to 5. MCB is
            ' not recalculated because it does not depend on BP.
            mBpIndex = 0
            While mBpIndex <= BPMAXINDEX AndAlso Value > bpValues(mBpIndex)
                mBpIndex += 1
            End While
            If mBpIndex > BPMAXINDEX Then
                mBpIndex = BPMAXINDEX
            End If
            mBp = bpValues(mBpIndex)
            mPl = mMmb * 12 * mBp
        End Set
    End Property
    ''' <summary>
    ''' Property to determine which client the premium is displayed on
    ''' during spousal discounting.
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property cs() As Integer
        Get
            Return (_cs)
        End Get
        Set(ByVal Value As Integer)
            ' Value 1 selects the spouse premium image and only the special row. Value 0 shows the
            ' recommended row; for QuoteType Two it also shows the special row and the sum.
            _cs = Value
        End Set
    End Property

    Public Sub New()
        InitializeComponent()
        ' The tables must be filled before invalidatethem runs, because every painter reads them.
        MyInit()
        ' Ratio of the current auto-scale dimensions to 96; at 120 DPI this gives 1.25.
        DPIX = Me.CurrentAutoScaleDimensions.Width / 96.0F
        DPIY = Me.CurrentAutoScaleDimensions.Height / 96.0F
        ' Assigning the Single product to an Integer rounds it: 15 × 1.25 = 18.75 becomes 19.
        cellwidth = 15 * DPIX
        cellheight = 15 * DPIY
        ' First paint of every panel. mRe is still Nothing at this point, so RefreshTotals inside
        ' paintgrid does no calculation.
        invalidatethem()
    End Sub

    ''' <summary>
    ''' Maps a plan to a colour by its share of the largest possible PL. The colour is sampled from
    ''' the first pixel row of gridcolorsPicturebox's image, which is hidden but loaded.
    ''' </summary>
    Public Function getcolor(ByVal bp As Decimal, ByVal mmb As Decimal) As Color
        'First, figure out the index the gradient bitmap is drawn to
        Dim urPl As Decimal = mmb * 12 * bp
        ' Largest PL = 5 × 10000 × 12 = 600000.
        Dim maxPl As Decimal = bpValues(BPMAXINDEX) * mmbValues(MMBMAXINDEX) * 12
        Dim currentRatio As Decimal = urPl / maxPl
        ' Scales the share to 0..80 and rounds half up to a pixel column. Example: BP 2 and MMB
        ' 1500 give 36000 / 600000 = 0.06, × 80 = 4.8, column 5. The largest plan gives column 80,
        ' so GetPixel needs an image at least 81 pixels wide.
        currentRatio *= 80
        currentRatio = Int(CType(currentRatio, Double) + 0.5)
        'Use it to pick the color from the gradient bitmap.
        Dim gridbmp As Bitmap = CType(gridcolorsPicturebox.Image, Bitmap)
        getcolor = gridbmp.GetPixel(CInt(currentRatio), 0)
    End Function
    ''' <summary>
    ''' Refresh Total benefit numbers for the current MMB and BP.
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub RefreshTotals()
        'Local reference to our RateEngine object.
        Dim re As moRateEngine = mRe
        ' A fresh Inputs for each calculation, so the stored inputs are never modified.
        Dim tempInp As moRateEngine.Inputs
        Dim tempOut As New moRateEngine.Outputs
        'Make sure we have rateengine.
        If re Is Nothing Then Return
        'Update the Rec inputs with the current MMB and BP values.
        tempInp = New moRateEngine.Inputs
        ' Only the copy gets the grid's current BP and MMB; every other input comes from mcInp
        ' unchanged.
        tempInp.Copy(mcInp)
        tempInp.BenefitPeriod = bpValues(mBpIndex)
        tempInp.Mmb = mmbValues(mMmbIndex)
        ' mcOut is replaced by the engine's result, which paintpremiums and recOutputs read later.
        mcOut = re.Calculate(tempInp, False)
        tempInp = Nothing
        'Update the Sale inputs with the current MMB and BP values.
        tempInp = New moRateEngine.Inputs
        ' Same for the special inputs. mcInp and msInp must both be set whenever mRe is, because
        ' both are copied here on every grid repaint.
        tempInp.Copy(msInp)
        tempInp.BenefitPeriod = bpValues(mBpIndex)
        tempInp.Mmb = mmbValues(mMmbIndex)
        msOut = re.Calculate(tempInp, False)
        tempInp = Nothing
        'Raise the event - the controller will then use the outputs
        'to display totals.
        RaiseEvent TotalsUpdated()
    End Sub
    ''' <summary>
    ''' Process left mouse click on the grid - the MMB and BP are set off the cell
    ''' user clicked on.
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub gridpanel_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles gridPanel.MouseClick
        ' Hit test at 96 DPI: column = (X − 8) / 16 and row = (Height − (Y + 8)) / 16, with row 0
        ' at the bottom. Assigning the Double quotient to Integer rounds it, with halves going to
        ' even. Example on the 65-pixel grid: X 40 and Y 50 give 32/16 = 2 and 7/16 ≈ 0.44, so
        ' column 2 (MMB 2500) and row 0 (BP 2).
        Dim newMmb, newBp As Integer
        ' Coordinates left of or above the panel are ignored.
        If ((e.X < 0) Or (e.Y < 0)) Then
            Return
        End If
        Dim p As Panel = CType(sender, Panel)
        'Figure out what cell we are at.
        newMmb = (e.X - borderwidth - 8) / (cellwidth + linewidth)
        ' Results outside columns 0..38 or rows 0..3 fail the range test below and leave the
        ' selection as it is.
        newBp = (p.Height - (e.Y + borderheight + 8)) / (cellheight + lineheight)
        'Flip the flag.
        If newMmb >= 0 And newMmb <= MMBMAXINDEX And newBp >= 0 And newBp <= BPMAXINDEX Then
            mMmbIndex = newMmb
            mBpIndex = newBp
            mMmb = mmbValues(newMmb)
            mBp = bpValues(newBp)
            mMcb = getCashAmount(mMmb, mCashFactor, mHhcFactor)
            mPl = mMmb * 12 * mBp
            invalidatethem()
        End If
    End Sub
    ''' <summary>
    ''' Process mouse double-click on panel - the MMB and BP are set off the cell
    ''' user clicked on. After double-clicking, MaxPicker is done, so raise the 
    ''' Done event as well so the controller can take appropriate actions.
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub gridPanel_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles gridPanel.MouseDoubleClick
        Dim newMmb, newBp As Integer
        Dim p As Panel = CType(sender, Panel)

        'Figure out what cell we are at.
        newMmb = (e.X - borderwidth - 8) / (cellwidth + linewidth)
        newBp = (p.Height - (e.Y + borderheight + 8)) / (cellheight + lineheight)

        ' Done is raised only when the double-clicked cell is already current. The MouseClick
        ' handler selects the cell on the first click, so this test passes when both clicks land
        ' in the same cell.
        If newMmb = mMmbIndex And newBp = mBpIndex Then
            'Flip the flag.
            mMmbIndex = newMmb
            mBpIndex = newBp
            mMmb = mmbValues(newMmb)
            mBp = bpValues(newBp)
            mMcb = getCashAmount(mMmb, mCashFactor, mHhcFactor)
            mPl = mMmb * 12 * mBp
            invalidatethem()
            ' Done fires after the repaint, so the outputs already reflect the final cell.
            RaiseEvent Done()
        End If
    End Sub
    Private Sub gridPanel_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles gridPanel.MouseDown
        ' Any press on the grid stops the blink timer and leaves PictureBox1 shown.
        Timer1.Enabled = False
        PictureBox1.Visible = True
    End Sub
    ''' <summary>
    ''' Process mouse click on the panel - if the left mouse button is down,
    ''' calculate the cell user is on, and if it's different from the current
    ''' one, set the MMB and BP to that cell's value and update screen.
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub panel1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles gridPanel.MouseMove
        Dim newMmb, newBp As Integer

        ' Only drags with the left button change the selection; hovering does nothing.
        If (e.Button <> Windows.Forms.MouseButtons.Left) Then
            Return
        End If
        If ((e.X < 0) Or (e.Y < 0)) Then
            Return
        End If
        Dim p As Panel = CType(sender, Panel)
        'Figure out what cell we are at.
        newMmb = (e.X - borderwidth - 8) / (cellwidth + linewidth)
        newBp = (p.Height - (e.Y + borderheight + 8)) / (cellheight + lineheight)
        'If same as current one, do nothing.
        If newMmb = mMmbIndex And newBp = mBpIndex Then
            Return
        End If
        'Flip the flag.
        If newMmb >= 0 And newMmb <= MMBMAXINDEX And newBp >= 0 And newBp <= BPMAXINDEX Then
            mMmbIndex = newMmb
            mBpIndex = newBp
            mMmb = mmbValues(newMmb)
            mBp = bpValues(newBp)
            mMcb = getCashAmount(mMmb, mCashFactor, mHhcFactor)
            mPl = mMmb * 12 * mBp
            invalidatethem()
        End If
    End Sub
    ''' <summary>
    ''' Repaint everything.
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub invalidatethem()
        ' Order matters. paintgrid calls RefreshTotals, which refreshes mcOut and msOut, and
        ' paintpremiums reads them afterwards. Painting premiums before the grid would show the
        ' previous cell's figures.
        paintcash()
        paintbp()
        paintmmb()
        paintgrid()
        painttotals()
        paintpremiums()
    End Sub
    ''' <summary>
    ''' Last valid column (u) and row (r) that paintgrid used; they are the fallback if the indices
    ''' are ever outside the tables.
    ''' </summary>
    Private r, u As Integer
    ''' <summary>
    ''' Paint grid on the gridpanel.
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub paintgrid()
        ' Any exception from drawing, RefreshTotals or the rate engine is caught and discarded.
        ' Everything after the failing step, including TotalsUpdated and the copy to the panel, is
        ' skipped for that paint.
        Try


            ' Draws into an off-screen ARGB bitmap first, then copies it to the panel in one
            ' DrawImage call.
            Dim gridbmp As New Bitmap(gridPanel.Width, gridPanel.Height, PixelFormat.Format32bppArgb)
            Dim gridgfx As Graphics = Graphics.FromImage(gridbmp)
            'First load the gridPanelPicturebox into the grid bitmap. We will
            'use it as a background. This allows the grid to be independent of
            'how it's drawn.
            Dim rc As Rectangle
            rc = New Rectangle(0, 0, gridPicturebox.Size.Width, gridPicturebox.Height)
            ' The background image is stretched to gridPicturebox's size, which matches gridPanel
            ' (625 × 65).
            gridgfx.DrawImage(gridPicturebox.Image, rc)
            gridgfx.TextRenderingHint = Drawing.Text.TextRenderingHint.ClearTypeGridFit


            'Now calculate the starting(lower left) coordinates of the mmb and bp lines.
            Dim xpos, ypos As Integer
            Dim newMmb As Integer = mMmbIndex
            Dim newBp As Integer = mBpIndex
            Dim tmpMmb As Integer = newMmb
            Dim tmpBp As Integer = newBp
            If tmpMmb < 0 Or tmpMmb > MMBMAXINDEX Or tmpBp < 0 Or tmpBp > BPMAXINDEX Then
                tmpMmb = u
                tmpBp = r
            End If
            u = tmpMmb
            r = tmpBp
            'MMB line is drawn from xpos upwards.
            xpos = (Int(newMmb) * (cellwidth + linewidth)) + borderwidth + linewidth
            'BP line is drawn from ypos up to xpos rightwards.
            ypos = (Int(newBp) + 1) * (cellheight + lineheight) + borderheight
            ' Example at 96 DPI with column 2 and row 0: xpos = 2 × 16 + 1 = 33 and ypos = 16, so
            ' the column band starts at x 33 and the row band at y 65 − 16 = 49.
            Dim background As Brush
            background = New System.Drawing.SolidBrush(Color.FromArgb(16, 255, 255, 255))
            Dim lineColor As New Pen(Color.FromArgb(255, Color.White))
            Dim maxMmb As Integer = MMBMAXINDEX + 1
            ' A faint white band (alpha 16) marks the whole column and the whole row, each
            ' outlined in white. Their crossing is then filled orange as the current cell.
            gridgfx.FillRectangle(background, xpos, 0, cellwidth, rc.Height)
            ' The row band spans all 39 columns: 39 × 16 + 1 = 625 pixels, the full panel width at
            ' 96 DPI.
            gridgfx.FillRectangle(background, 0, rc.Height - ypos, (maxMmb) * (cellwidth + linewidth) + linewidth, cellheight)
            gridgfx.DrawRectangle(lineColor, xpos - 1, -1, cellwidth + 1, rc.Height + 1)
            gridgfx.DrawRectangle(lineColor, -1, rc.Height - ypos - 1, (maxMmb) * (cellwidth + linewidth) + linewidth, cellheight + 1)
            'Draw the current cell with orange.
            Dim orange As Brush
            orange = New System.Drawing.SolidBrush(Color.Orange)
            gridgfx.FillRectangle(orange, xpos, rc.Height - ypos, cellwidth, cellheight)
            'Set the grid font options. Default font is largeish.
            Dim fnt As New Font("Tahoma", 24, FontStyle.Bold)
            Dim whitebrush As Brush
            whitebrush = Brushes.Black

            'Refresh the totals.
            RefreshTotals()

            'Finally, paint the resulting bitmap on the gridpanel.
            Dim g As Graphics = gridPanel.CreateGraphics
            Dim temp As New System.Drawing.Point
            temp.X = 0
            temp.Y = 0
            ' RefreshTotals has already run, so TotalsUpdated handlers see the new outputs before
            ' the grid shows the new cell.
            g.DrawImage(gridbmp, temp)
            gridbmp.Dispose()
            gridgfx.Dispose()
            g.Dispose()
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Handle paint event for the grid panel by calling paintgrid
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub panel1_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles gridPanel.Paint
        ' Draws through CreateGraphics rather than e.Graphics, and each such repaint also reruns
        ' the rate engine through RefreshTotals.
        paintgrid()
    End Sub
    ''' <summary>
    ''' Paint the totals panel.
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub painttotals()
        ' Skips drawing in the designer, where the rate engine and inputs are not set.
        If Me.DesignMode Then
            Return
        End If
        Dim totalbmp As New Bitmap(totalPanel.Width, totalPanel.Height, PixelFormat.Format32bppArgb)
        Dim totalgfx As Graphics = Graphics.FromImage(totalbmp)
        'First load the totalPictureBox into the totals bitmap. We will
        'use it as a background. This allows the totals to be independent of
        'how it's drawn.
        Dim ro As Rectangle
        ro = New Rectangle(0, 0, totalPictureBox.Size.Width, totalPictureBox.Height)
        totalgfx.DrawImage(totalPictureBox.Image, ro)
        totalgfx.TextRenderingHint = Drawing.Text.TextRenderingHint.ClearTypeGridFit
        Dim largeFont As New Font("Arial", 24, FontStyle.Bold)
        Dim smallFont As New Font("Arial", 18, FontStyle.Bold)
        Dim textBrush As Brush = Brushes.Black
        ' Money is formatted as whole dollars, and BP with two decimals.
        Dim plText As String = Format(mPl, "$#,##0")
        Dim mcbText As String = Format(mMcb, "$#,##0")
        Dim mmbText As String = Format(mMmb, "$#,##0")
        Dim bpText As String = Format(mBp, "0.00")
        ' Example: PL 36000 and MCB 450 give 36000 / 450 / 12 = 6.67.
        Dim mbpText As String = Format(mPl / mMcb / 12, "0.00")
        Dim plTextSize As SizeF = totalgfx.MeasureString(plText, largeFont)
        Dim mcbTextSize As SizeF = totalgfx.MeasureString(mcbText, largeFont)
        Dim mmbTextSize As SizeF = totalgfx.MeasureString(mmbText, largeFont)
        Dim mbpTextSize As SizeF = totalgfx.MeasureString(mbpText, smallFont)
        Dim bpTextSize As SizeF = totalgfx.MeasureString(bpText, smallFont)
        ' Large amounts are right-aligned at x 196 (scaled); the two small figures are centred on
        ' x 86 and x 160.
        totalgfx.DrawString(plText, largeFont, textBrush, (196.0F * DPIX) - plTextSize.Width, 22 * DPIY)
        totalgfx.DrawString(mcbText, largeFont, textBrush, (196.0F * DPIX) - mcbTextSize.Width, 82 * DPIY)
        totalgfx.DrawString(mmbText, largeFont, textBrush, (196.0F * DPIX) - mmbTextSize.Width, 124 * DPIY)
        totalgfx.DrawString(mbpText, smallFont, textBrush, (86.0F * DPIX) - (mbpTextSize.Width / 2.0F), 180 * DPIY)
        totalgfx.DrawString(bpText, smallFont, textBrush, (160.0F * DPIX) - (bpTextSize.Width / 2.0F), 180 * DPIY)
        'draw the bar charts
        'five lines for every 12 months - see if we can clever this math
        Dim maxlines As Integer = 1
        ' BP bar height in steps = round((BP − 1) / 4 × 17), so BP 2 gives 4.25 → 4 and BP 5 gives
        ' 17. Each step is 3 pixels above a base at y 220.
        Dim amtToSteps As Integer = CInt(Int((((mBp - 1) / 4) * 17) + 0.5D))
        Dim gold As Brush = New System.Drawing.SolidBrush(Color.Orange)
        Dim ltgray As Brush = New SolidBrush(System.Drawing.Color.FromArgb(96, &HE2, &HE2, &HE2))
        ' maxlines = steps − 1, so BP 2 draws a bar of 3 × 3 + 2 = 11 pixels and BP 5 one of 16 ×
        ' 3 + 2 = 50.
        maxlines = amtToSteps - 1
        totalgfx.FillRectangle(gold, 196.0F * DPIX, CInt(220.0F * DPIY - maxlines * (3 * DPIY)), 34 * DPIX, 2 + maxlines * (3 * DPIY))
        ' Light grey one-pixel lines every 3 pixels, drawn from the base upward over the gold bar,
        ' give it a striped look.
        For x As Integer = CInt(220.0F * DPIY - 1) To 220 * DPIY - maxlines * (3 * DPIY) Step -3
            'fill in light gray
            totalgfx.FillRectangle(ltgray, 196.0F * DPIX, x, 34 * DPIX, 1)
        Next
        'fill in the mmb
        gold = New SolidBrush(getcolor(mBp, mMmb))
        ' PL bar: share of the largest PL (600000) times 56 pixels, rounded. Example: 36000 → 0.06
        ' × 56 = 3.36 → 3 pixels, rising from y 67. The bar is filled with the same gradient
        ' colour the grid uses for this plan.
        Dim mmbPercent As Decimal = mPl / (mmbValues(MMBMAXINDEX) * 12 * bpValues(BPMAXINDEX))
        amtToSteps = Int(56.0F * DPIY * CType(mmbPercent, Single) + 0.5)
        totalgfx.FillRectangle(gold, 196 * DPIX, CInt(67 * DPIY - amtToSteps), 34 * DPIX, amtToSteps)
        For x As Integer = CType((67.0F * DPIY) - 3, Integer) To 67 * DPIY - amtToSteps Step -3
            'fill in light gray
            totalgfx.FillRectangle(ltgray, 196.0F * DPIX, x, 34 * DPIX, 1)
        Next
        'fill mbp
        Dim ix As Integer = 0
        ' Finds the last entry not above mMmb. Because mMmb is always a table value, this lands on
        ' mMmbIndex.
        For x = 0 To MMBMAXINDEX
            If mMmb >= mmbValues(x) Then
                ix = x
            Else
                Exit For
            End If
        Next
        gold = New SolidBrush(Color.Orange)
        ' MMB bar: MMB / 10000 × 83 pixels. Example: 1500 → 0.15 × 83 = 12.45 → 12 pixels, rising
        ' from y 161.
        mmbPercent = mmbValues(ix) / mmbValues(MMBMAXINDEX)
        amtToSteps = Int(83.0F * DPIY * CType(mmbPercent, Single) + 0.5)
        totalgfx.FillRectangle(gold, 196 * DPIX, CInt((161.0F * DPIY) - amtToSteps), 34 * DPIX, amtToSteps)
        For x As Integer = CType((161.0F * DPIY) - 3, Integer) To 161 * DPIY - amtToSteps Step -3
            'fill in light gray
            totalgfx.FillRectangle(ltgray, 196.0F * DPIX, x, 34 * DPIX, 1)
        Next
        ' The finished bitmap is copied onto totalPanel in one call, then the bitmap and both
        ' Graphics objects are released.
        Dim g As Graphics = totalPanel.CreateGraphics
        g.DrawImage(totalbmp, New Point(0, 0))
        totalbmp.Dispose()
        totalgfx.Dispose()
        g.Dispose()


    End Sub
    ''' <summary>
    ''' Handle the paint event for the totals panel.
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub totalpanel_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles totalPanel.Paint
        ' Like the grid, this draws through CreateGraphics; it does not call the rate engine.
        painttotals()
    End Sub
    ''' <summary>
    ''' Paint the MMB on the MMB panel.
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub paintmmb()
        If Me.DesignMode Then
            Return
        End If
        Dim mmbbmp As New Bitmap(mmbPanel.Width, mmbPanel.Height, PixelFormat.Format32bppArgb)
        Dim mmbgfx As Graphics = Graphics.FromImage(mmbbmp)
        'First load the mmbPanelPicturebox into the mmb bitmap. We will
        'use it as a background. This allows the grid to be independent of
        'how it's drawn.
        Dim r As Rectangle
        ' The strip's background image is stretched to mmbPictureBox's size, 625 × 48, the same
        ' width as the grid.
        r = New Rectangle(0, 0, mmbPictureBox.Size.Width, mmbPictureBox.Height)
        mmbgfx.DrawImage(mmbPictureBox.Image, r)
        'Now calculate the starting(lower left) coordinates of the mmb and bp lines.
        Dim xpos, ypos As Integer
        'MMB line is drawn from xpos upwards.
        xpos = (Int(mMmbIndex) * (cellwidth + linewidth)) + borderwidth + linewidth
        'BP line is drawn from ypos up to xpos rightwards.
        ypos = (Int(mBpIndex) + 1) * (cellheight + lineheight) + borderheight
        Dim background As Brush
        background = New System.Drawing.SolidBrush(Color.FromArgb(16, 255, 255, 255))
        Dim lineColor As New Pen(Color.FromArgb(255, Color.White))
        ' Repeats the grid's column highlight at the same xpos, so the strip's columns line up
        ' with gridPanel, which has the same left edge and width.
        mmbgfx.FillRectangle(background, xpos, 0, cellwidth, mmbPanel.Height)
        mmbgfx.DrawRectangle(lineColor, xpos - 1, -1, cellwidth + 1, mmbPanel.Height - 1)
        'Flush the bitmap in MMB Panel.
        Dim g As Graphics = mmbPanel.CreateGraphics
        g.DrawImage(mmbbmp, New Point(0, 0))
    End Sub
    ''' <summary>
    ''' Handle the paint event for the MMB panel.
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub mmbPanel_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles mmbPanel.Paint
        paintmmb()
    End Sub
    ''' <summary>
    ''' Paint the BP on the BP panel.
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub paintbp()
        If Me.DesignMode Then
            Return
        End If
        Dim bpbmp As New Bitmap(mlbPanel.Width, mlbPanel.Height, PixelFormat.Format32bppArgb)
        Dim bpgfx As Graphics = Graphics.FromImage(bpbmp)
        'First load the mlbPanelPicturebox into the bp bitmap. We will
        'use it as a background. This allows the grid to be independent of
        'how it's drawn.
        Dim r As Rectangle
        r = New Rectangle(0, 0, mlbPictureBox.Size.Width, mlbPictureBox.Height)
        ' The background is stretched to mlbPictureBox's size, 54 × 65, the same height as the
        ' grid beside it.
        bpgfx.DrawImage(mlbPictureBox.Image, r)
        'Now calculate the starting(lower left) coordinates of the mmb and bp lines.
        Dim xpos, ypos As Integer
        'MMB line is drawn from xpos upwards.
        xpos = (Int(mBpIndex) * (cellwidth + linewidth)) + borderwidth + linewidth
        'BP line is drawn from ypos up to xpos rightwards.
        ypos = (Int(mBpIndex) + 1) * (cellheight + lineheight) + borderheight
        Dim background As Brush
        background = New System.Drawing.SolidBrush(Color.FromArgb(16, 255, 255, 255))
        Dim lineColor As New Pen(Color.FromArgb(255, Color.White))
        ' Row band at Height − ypos: on the 65-pixel strip, BP index 0 gives y 49 and index 3
        ' gives 65 − 64 = 1, matching the grid rows beside it.
        bpgfx.FillRectangle(background, 0, mlbPanel.Height - ypos, mlbPanel.Width, cellheight)
        bpgfx.DrawRectangle(lineColor, 0, mlbPanel.Height - ypos - 1, mlbPanel.Width, cellheight + 1)
        'Flush the bitmap in MLB Panel.
        Dim g As Graphics = mlbPanel.CreateGraphics
        g.DrawImage(bpbmp, New Point(0, 0))
        bpbmp.Dispose()
        bpgfx.Dispose()
        g.Dispose()
    End Sub
    ''' <summary>
    ''' Handle paint event for the BP panel.
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub mlbPanel_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles mlbPanel.Paint
        paintbp()
    End Sub

    ''' <summary>
    ''' Paint the Cash on the Cash panel.
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub paintcash()
        If Me.DesignMode Then
            Return
        End If
        Dim cashbmp As New Bitmap(cashPanel.Width, cashPanel.Height, PixelFormat.Format32bppArgb)
        Dim cashgfx As Graphics = Graphics.FromImage(cashbmp)
        Dim g As Graphics
        'Load the cash picturebox for the current HHC factor into the cash bitmap.
        If mHhcFactor = 0.5D Then
            Dim r As Rectangle
            r = New Rectangle(0, 0, Cash50PictureBox.Size.Width, Cash50PictureBox.Height)
            cashgfx.DrawImage(Cash50PictureBox.Image, r)
        ElseIf mHhcFactor = 0.75D Then
            Dim r As Rectangle
            r = New Rectangle(0, 0, Cash75Picturebox.Size.Width, Cash75Picturebox.Height)
            cashgfx.DrawImage(Cash75Picturebox.Image, r)
        ElseIf mHhcFactor = 1D Then
            Dim r As Rectangle
            r = New Rectangle(0, 0, Cash100Picturebox.Size.Width, Cash100Picturebox.Height)
            cashgfx.DrawImage(Cash100Picturebox.Image, r)
        End If
        'Now calculate the starting(lower left) coordinates of the mmb and bp lines.
        Dim xpos, ypos As Integer
        'MMB line is drawn from xpos upwards.
        xpos = (Int(mMmbIndex) * (cellwidth + linewidth)) + borderwidth + linewidth
        'BP line is drawn from ypos up to xpos rightwards.
        ypos = (Int(mBpIndex) + 1) * (cellheight + lineheight) + borderheight
        Dim background As Brush
        background = New System.Drawing.SolidBrush(Color.FromArgb(16, 255, 255, 255))
        Dim lineColor As New Pen(Color.FromArgb(255, Color.White))

        'Flush the bitmap in Cash Panel.
        g = cashPanel.CreateGraphics
        ' Column highlight at the same xpos as the grid, because cashPanel shares gridPanel's left
        ' edge and width.
        cashgfx.FillRectangle(background, xpos, 0, cellwidth, cashPanel.Height)
        cashgfx.DrawRectangle(lineColor, xpos - 1, 0, cellwidth + 1, cashPanel.Height + 1)
        g.DrawImage(cashbmp, New Point(0, 0))
        cashbmp.Dispose()
        cashgfx.Dispose()
        g.Dispose()
    End Sub
    ''' <summary>
    ''' Handle paint event for the Cash panel.
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub cashPanel_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles cashPanel.Paint
        paintcash()
    End Sub
    ''' <summary>
    ''' Process special keys.
    ''' </summary>
    ''' <param name="keyData"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Protected Overrides Function ProcessDialogKey(ByVal keyData As System.Windows.Forms.Keys) As Boolean
        ' Arrow keys are caught here before a focused child sees them, and returning True marks
        ' them handled. Esc raises Cancel; Enter and every other key reach Case Else and are passed
        ' on.
        Select Case keyData
            'Arrow keys move us in the relevant direction (respecting boundaries).
            Case Keys.Right
                moveMmb(1)
                Return True
            Case Keys.Left
                moveMmb(-1)
                Return True
            Case Keys.Up
                ' Up raises BP because row 0 is at the bottom of the grid.
                moveMlb(1)
                Return True
            Case Keys.Down
                moveMlb(-1)
                Return True
            Case Keys.Escape
                RaiseEvent Cancel()
                Return True
            Case Else
                Return False
        End Select

    End Function
    ''' <summary>
    ''' Common code to handle a click or double-click on the MLB panel
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub calcMlbClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        ' Shared by clicks, left-button drags and double-clicks on the BP strip.
        Dim newMmb, newBp As Integer
        If ((e.X < 0) Or (e.Y < 0)) Then
            Return
        End If
        Dim p As Panel = CType(sender, Panel)
        'Use coordinates to determine which cell we are in.
        newMmb = (e.X - borderwidth - 8) / (cellwidth + linewidth)
        newBp = (p.Height - (e.Y + borderheight + 8)) / (cellheight + lineheight)
        'If same as current, nothing to do.
        If newBp = mBpIndex Then
            Return
        End If
        'Make the change and flip the flag.
        If newMmb >= 0 And newMmb <= MMBMAXINDEX And newBp >= 0 And newBp <= BPMAXINDEX Then
            mBpIndex = newBp
            mBp = bpValues(newBp)
            ' MCB does not depend on BP; it is recomputed so every path that changes the plan
            ' rebuilds all derived values.
            mMcb = getCashAmount(mMmb, mCashFactor, mHhcFactor)
            mPl = mMmb * 12 * mBp
            invalidatethem()
        End If
    End Sub
    ''' <summary>
    ''' Common code to handle a click or double-click on the MMB panel
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub calcMmbClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        ' Shared by clicks, drags and double-clicks on both the MMB strip and the cash strip,
        ' whose events are wired to the same handlers.
        Dim newMmb, newBp As Integer

        If ((e.X < 0) Or (e.Y < 0)) Then
            Return
        End If
        Dim p As Panel = CType(sender, Panel)
        'Use coordinates to determine which cell we are in.
        newMmb = (e.X - borderwidth - 8) / (cellwidth + linewidth)
        newBp = (p.Height - (e.Y + borderheight + 8)) / (cellheight + lineheight)
        'If same as current, nothing to do.
        If newMmb = mMmbIndex Then
            Return
        End If
        'Make the change and flip the flag.
        If newMmb >= 0 And newMmb <= MMBMAXINDEX And newBp >= 0 And newBp <= BPMAXINDEX Then
            mMmbIndex = newMmb
            mMmb = mmbValues(newMmb)
            mMcb = getCashAmount(mMmb, mCashFactor, mHhcFactor)
            mPl = mMmb * 12 * mBp
            invalidatethem()
        End If
    End Sub
    ''' <summary>
    ''' Handle click on the MLB panel.
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub mlbPanel_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles mlbPanel.MouseClick
        calcMlbClick(sender, e)
    End Sub
    ''' <summary>
    ''' Handle moues move on the MLB panel.
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub mlbPanel_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles mlbPanel.MouseMove
        ' The selection changes only while the left button is held.
        If (e.Button <> Windows.Forms.MouseButtons.Left) Then
            Return
        End If
        calcMlbClick(sender, e)
    End Sub
    ''' <summary>
    ''' Handle double-click on the MLB panel.
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub mlbPanel_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles mlbPanel.MouseDoubleClick
        ' Unlike the grid, a double-click here always raises Done, whether or not the row changed.
        calcMlbClick(sender, e)
        RaiseEvent Done()
    End Sub
    ''' <summary>
    ''' Handle click on the MMB panel.
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub mmbPanel_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles mmbPanel.MouseClick, cashPanel.MouseClick
        ' The MMB and cash strips are column-aligned with the grid, so the same X-to-column maths
        ' serves both.
        calcMmbClick(sender, e)
    End Sub
    ''' <summary>
    ''' Handle drag on the MMB panel (i.e. mouse move while left button is down).
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub mmbPanel_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles mmbPanel.MouseMove, cashPanel.MouseMove
        If (e.Button <> Windows.Forms.MouseButtons.Left) Then
            Return
        End If
        calcMmbClick(sender, e)
    End Sub
    ''' <summary>
    ''' Handle double-click on the MMB panel.
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub mmbPanel_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles mmbPanel.MouseDoubleClick, cashPanel.MouseDoubleClick
        calcMmbClick(sender, e)
        ' Done is raised whether or not the column changed.
        RaiseEvent Done()
    End Sub
    ''' <summary>
    ''' This routine paints the premium totals. Two premium totals are shown here, so we paint
    ''' the premiumPanel twice. 
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub paintpremiums()
        If Me.DesignMode Then
            Return
        End If
        Dim premiumbmp As New Bitmap(premiumPanel.Width, premiumPanel.Width, PixelFormat.Format32bppArgb)
        Dim premiumgfx As Graphics = Graphics.FromImage(premiumbmp)
        Dim r As Rectangle
        ' The background depends on quote type and cs: One uses the client image; Two with cs 1
        ' uses the spouse image; Two with any other cs uses the full premium image.
        If mQt = moRateEngine.Enums.QuoteType.One Then
            r = New Rectangle(0, 0, clientPremiumPicturebox.Width, clientPremiumPicturebox.Height)
            premiumgfx.DrawImage(clientPremiumPicturebox.Image, r)
        Else
            If cs = 1 Then
                r = New Rectangle(0, 0, spousePremiumPicturebox.Width, spousePremiumPicturebox.Height)
                premiumgfx.DrawImage(spousePremiumPicturebox.Image, r)
            Else
                r = New Rectangle(0, 0, premiumPicturebox.Width, premiumPicturebox.Height)
                premiumgfx.DrawImage(premiumPicturebox.Image, r)
            End If

        End If
        premiumgfx.TextRenderingHint = Drawing.Text.TextRenderingHint.ClearTypeGridFit
        Dim largeFont As New Font("Arial", 22, FontStyle.Bold)
        Dim textBrush As Brush = Brushes.Black

        ' Totals get two decimals and read mcOut and msOut as left by the last RefreshTotals,
        ' which invalidatethem runs just before this.
        Dim numorigText As String = Format(mcOut.Total.Modal, "$ #,##0.00")
        Dim numrevText As String = Format(msOut.Total.Modal, "$ #,##0.00")
        Dim numbothText As String = Format(mcOut.Total.Modal + msOut.Total.Modal, "$ #,##0.00")
        Dim numOrigTextSize As SizeF = premiumgfx.MeasureString(numorigText, largeFont)
        Dim numrevTextSize As SizeF = premiumgfx.MeasureString(numrevText, largeFont)
        Dim numbothTextSize As SizeF = premiumgfx.MeasureString(numbothText, largeFont)
        ' Row 1 (y 22) holds the recommended total, for QuoteType One or when cs is 0. A modal
        ' total of exactly 0 draws the warning icon at x 127 instead of the number.
        If mQt = moRateEngine.Enums.QuoteType.One OrElse cs = 0 Then
            If mcOut.Total.Modal = 0 Then
                Dim p2 As New Point(127 * DPIX, 26 * DPIY)
                r = New Rectangle(p2, New Size(WarningPictureBox.Width, WarningPictureBox.Height))
                premiumgfx.DrawImage(WarningPictureBox.Image, r)
            Else
                ' Right-aligned so the amount ends at x 228 (scaled).
                premiumgfx.DrawString(numorigText, largeFont, textBrush, (228.0F * DPIX) - numOrigTextSize.Width, 22 * DPIY)
            End If
        End If
        ' Row 2 (y 64) holds the special total, for QuoteType Two or when cs is 1, with the same
        ' zero-means-warning rule.
        If mQt = moRateEngine.Enums.QuoteType.Two OrElse cs = 1 Then
            If msOut.Total.Modal = 0 Then
                Dim p2 As New Point(127 * DPIX, 68 * DPIY)
                r = New Rectangle(p2, New Size(WarningPictureBox.Width, WarningPictureBox.Height))
                premiumgfx.DrawImage(WarningPictureBox.Image, r)
            Else
                premiumgfx.DrawString(numrevText, largeFont, textBrush, (228.0F * DPIX) - numrevTextSize.Width, 64 * DPIY)
            End If
        End If
        ' Row 3 (y 108) holds the sum of both totals, only for QuoteType Two with cs 0. A zero on
        ' either side shows the warning instead of the sum.
        If mQt = moRateEngine.Enums.QuoteType.Two AndAlso cs = 0 Then
            If mcOut.Total.Modal = 0 OrElse msOut.Total.Modal = 0 Then
                Dim p2 As New Point(127 * DPIX, 112 * DPIY)
                r = New Rectangle(p2, New Size(WarningPictureBox.Width, WarningPictureBox.Height))
                premiumgfx.DrawImage(WarningPictureBox.Image, r)
            Else
                premiumgfx.DrawString(numbothText, largeFont, textBrush, (228.0F * DPIX) - numbothTextSize.Width, 108 * DPIY)
            End If
        End If
        'And put the bitmap on screen.
        Dim g As Graphics = premiumPanel.CreateGraphics
        g.TextRenderingHint = Drawing.Text.TextRenderingHint.ClearTypeGridFit
        g.DrawImage(premiumbmp, New Point(0, 0))
        premiumbmp.Dispose()
        premiumgfx.Dispose()
        g.Dispose()
    End Sub
    ''' <summary>
    ''' Handle Paint of the totals panel. 
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub premiumTotalPanel_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles premiumPanel.Paint
        paintpremiums()
    End Sub
    Private Sub MaxPicker_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        hhcWarningLabel.Visible = False
        ' Runs once at load. AndAlso means the HHC options are compared only for a two-client
        ' quote with cs 0, and both inputs must be set in that case. The label tells the user the
        ' cash strip reflects only the first client.
        If mQt = moRateEngine.Enums.QuoteType.Two AndAlso cs = 0 AndAlso mcInp.HhcOption <> msInp.HhcOption Then
            hhcWarningLabel.Text = "Client 1 and Client 2 have different HHC percents.  This is only showing the Cash Benefit for Client 1."
            hhcWarningLabel.Visible = True
        End If
        ' Repaints with qt, cs, the inputs and the rate engine in place, so the first shown frame
        ' carries calculated premiums.
        invalidatethem()
        ' Starts the blink cycle of PictureBox1; a press on the grid stops it.
        Timer1.Enabled = True
    End Sub
    Private Sub Timer1_Tick(sender As System.Object, e As System.EventArgs) Handles Timer1.Tick
        ' Each tick keeps PictureBox1 behind the other controls and toggles it. The interval set
        ' before the toggle means 5 seconds visible and 0.25 seconds hidden: a visible icon gets
        ' 250 and is hidden, a hidden one gets 5000 and is shown.
        PictureBox1.SendToBack()
        If PictureBox1.Visible Then
            Timer1.Interval = 250
        Else
            Timer1.Interval = 5000
        End If
        PictureBox1.Visible = Not PictureBox1.Visible

    End Sub
End Class
