Imports PrivoVex
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo
Imports DevExpress.XtraGrid.Views.Grid

Partial Public Class MmbPicker
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' The getter writes the current second-applicant choice into po.si before returning it, so
    ''' callers always get the picked values rather than the ones first passed in.
    ''' </summary>
    Public Property sInp As Inputs
        Get
            po.si.Mmb = sMmbChosen
            ' Only one of Mlb or BenefitPeriod is written back, so a UseMLB period stays in place
            ' and marks the inputs as lifetime-limit based.
            If po.si.BenefitPeriod = Enums.BenefitPeriod.UseMLB Then
                po.si.Mlb = sMlbChosen
            Else
                po.si.BenefitPeriod = sBenefitPeriodChosen
            End If

            Return po.si
        End Get
        Set(value As Inputs)

            ' The chosen values are read after re.SetupVerify has run, so they match whatever that
            ' call leaves in po.si.
            po.si.Copy(value)
            re.SetupVerify(po.si)

            sMmbChosen = po.si.Mmb
            If po.si.BenefitPeriod = Enums.BenefitPeriod.UseMLB Then
                sMlbChosen = po.si.Mlb
            Else
                sBenefitPeriodChosen = po.si.BenefitPeriod
            End If

        End Set
    End Property

    ''' <summary>
    ''' Tests whether cmmb is a whole multiple of inc, and for a two-applicant quote smmb as well;
    ''' the test compares the quotient with its Int value.
    ''' </summary>
    Private Function checkMmbIncOne(ByVal cmmb As Decimal, ByVal smmb As Decimal, ByVal inc As Decimal) As Boolean

        Dim t As Boolean
        t = qt = Enums.QuoteType.Two

        If (cmmb / inc <> Int(cmmb / inc)) Then
            Return False
        End If

        If t Then
            If (smmb / inc <> Int(smmb / inc)) Then
                Return False
            End If

        End If

        Return True
    End Function

    ''' <summary>
    ''' Returns the largest step in the list that divides both amounts evenly, with 1 as the
    ''' fallback. Example with two applicants at 3750 and 3000: 500 fails (3750/500 = 7.5), while
    ''' 250 passes (15 and 12), so the result is 250.
    ''' </summary>
    Private Function checkMmbInc(ByVal cmmb As Decimal, ByVal smmb As Decimal) As Decimal

        If (checkMmbIncOne(cmmb, smmb, 500)) Then
            Return 500
        End If

        If (checkMmbIncOne(cmmb, smmb, 250)) Then
            Return 250
        End If

        If (checkMmbIncOne(cmmb, smmb, 100)) Then
            Return 100
        End If

        If (checkMmbIncOne(cmmb, smmb, 50)) Then
            Return 50
        End If

        If (checkMmbIncOne(cmmb, smmb, 25)) Then
            Return 25
        End If

        If (checkMmbIncOne(cmmb, smmb, 10)) Then
            Return 10
        End If

        If (checkMmbIncOne(cmmb, smmb, 5)) Then
            Return 5
        End If

        Return 1

    End Function

    Private Function checkMlbIncOne(ByVal cmlb As Decimal, ByVal smlb As Decimal, ByVal inc As Decimal) As Boolean

        Dim t As Boolean
        t = qt = Enums.QuoteType.Two

        If (cmlb / inc <> Int(cmlb / inc)) Then
            Return False
        End If

        If t Then
            If (smlb / inc <> Int(smlb / inc)) Then
                Return False
            End If

        End If

        Return True

    End Function

    ''' <summary>
    ''' Same scheme as checkMmbInc but with lifetime-limit steps and 500 as the floor. Example:
    ''' 75000 and 120000 fail 50000, 25000 and 10000, then pass 5000 (15 and 24), so the result is
    ''' 5000.
    ''' </summary>
    Private Function checkMlbInc(ByVal cmlb As Decimal, ByVal smlb As Decimal) As Decimal


        If (checkMlbIncOne(cmlb, smlb, 50000)) Then
            Return 50000
        End If

        If (checkMlbIncOne(cmlb, smlb, 25000)) Then
            Return 25000
        End If

        If (checkMlbIncOne(cmlb, smlb, 10000)) Then
            Return 10000
        End If

        If (checkMlbIncOne(cmlb, smlb, 5000)) Then
            Return 5000
        End If

        If (checkMlbIncOne(cmlb, smlb, 2500)) Then
            Return 2500
        End If

        If (checkMlbIncOne(cmlb, smlb, 1000)) Then
            Return 1000
        End If

        Return 500


    End Function

    ''' <summary>
    ''' Reads the grid view's non-public fViewInfo instance field through reflection, so it works
    ''' only while GridView keeps a field with that name.
    ''' </summary>
    Public Function GetGridViewInfo(ByVal view As GridView) As GridViewInfo
        Dim fi As Reflection.FieldInfo = GetType(GridView).GetField("fViewInfo", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic)
        Return DirectCast(fi.GetValue(view), GridViewInfo)
    End Function

    ''' <summary>
    ''' Rebuilds the MMBCashPremium table by pricing every combination of monthly amount, lifetime
    ''' limit and period for both applicants with re.Calculate, binds the result to GridControl1,
    ''' then restores the inputs and calls findclosest to reselect the current choice.
    ''' </summary>
    Public Sub fillby()

        Dim r As New dsRowOptions
        Dim mlbtag As Decimal
        Dim yearsTag As Long
        Dim SAVECI, SAVESI As Inputs

        Dim r2 As New dsRowOptions
        ' Copies are taken first because the loops overwrite po.ci and po.si on every combination;
        ' they are copied back after the loops.
        SAVECI = New PrivoVex.Inputs
        SAVECI.Copy(po.ci)

        SAVESI = New PrivoVex.Inputs
        SAVESI.Copy(po.si)

        yearsTag = -1
        po.ds.MMBCashPremium.Rows.Clear()

        ' In period mode the step of 1000000 makes the lifetime-limit loop run only once, at
        ' 50000, so that loop adds no extra rows.
        mlbtag = 1000000

        If (UseMLB) Then
            mlbtag = po.mlbTag
        End If

        Dim YEARSBY As Decimal
        ' The year loop likewise runs once, at 2, unless period mode has the tag 999; then it
        ' steps 2, 3, 4, 5 and gives one row per period for each monthly amount.
        YEARSBY = 1000000
        If (Not UseMLB) AndAlso po.yearsTag = 999 Then
            YEARSBY = 1
        End If

        Dim mmmax As Decimal
        mmmax = 1500

        Dim mlbmax As Decimal
        mlbmax = 10000

        ' The monthly amount runs from 1500 to 10000 inclusive in the step chosen by the
        ' monthly-amount buttons; a step of 500 gives 18 amounts.
        For mmbtag As Decimal = mmmax To mlbmax Step po.mmbTag


            For beni As Decimal = 50000 To 500000 Step mlbtag

                For yearst As Decimal = 2 To 5 Step YEARSBY
                    Dim actyears As Decimal
                    ' Years of coverage implied by the lifetime limit. Example: 120000 / 2000 / 12
                    ' = 5.
                    actyears = beni / mmbtag / 12

                    If (UseMLB) Then
                        If actyears >= THEMIN AndAlso actyears <= THEMAX Then
                        Else
                            Continue For
                        End If
                    End If

                    Dim yearsvalid, mlbvalid As Boolean

                    yearsvalid = False


                    If UseMLB Then
                        ' With tag 999 every row within THEMIN to THEMAX is kept; otherwise only
                        ' rows whose years lie in [tag, tag + 1) are kept. For example, tag 3
                        ' keeps 3.0 to 3.99.
                        If (po.yearsTag = 999) Then
                            yearsvalid = True
                        ElseIf actyears >= po.yearsTag AndAlso actyears < po.yearsTag + 1 Then
                            yearsvalid = True
                        End If
                    Else
                        yearsvalid = True
                    End If

                    mlbvalid = yearsvalid

                    If yearsvalid AndAlso mlbvalid Then
                        r.mmb = mmbtag

                        po.ci.Mmb = mmbtag
                        If (UseMLB) Then
                            r.mlb = beni
                            po.ci.Mlb = beni
                        Else

                            If po.yearsTag = 999 Then
                                po.ci.BenefitPeriod = yearst
                            Else
                                po.ci.BenefitPeriod = po.yearsTag
                            End If
                        End If

                        ' Each applicant is priced on its own inputs; r.years is set again from
                        ' po.si below, so in period mode the row's years come from
                        ' po.si.BenefitPeriod.
                        po.co = re.Calculate(po.ci, False)
                        r.years = getYears(mmbtag, po.ci.BenefitPeriod, po.ci.Mlb)
                        r.cPremium = po.co.Total.Modal
                        r.cErrorText = po.co.ErrorMessage.Text.Trim()

                        po.si.Mmb = mmbtag

                        If (UseMLB) Then
                            r.mlb = beni
                            po.si.Mlb = beni
                        Else

                            If po.yearsTag = 999 Then
                                po.si.BenefitPeriod = yearst
                            Else
                                po.si.BenefitPeriod = po.yearsTag
                            End If
                        End If

                        po.so = re.Calculate(po.si, False)
                        r.years = getYears(mmbtag, po.si.BenefitPeriod, po.si.Mlb)
                        r.sPremium = po.so.Total.Modal
                        r.sErrorText = po.so.ErrorMessage.Text.Trim
                        ' A row is dropped only when both applicants hit one of the state-limit
                        ' codes; if only one applicant hits it, the row is kept and shows that
                        ' applicant's error text.
                        If Not (isStateRangeError(po.co.ErrorMessage.Code) AndAlso isStateRangeError(po.so.ErrorMessage.Code)) Then

                            If (UseMLB) Then
                                po.ds.MMBCashPremium.Rows.Add(r.mmb, r.mlb, r.years, r.cPremium, r.sPremium, r.cErrorText, r.sErrorText)
                            Else
                                ' In period mode the mlb column is derived from the other values.
                                ' Example: 3000 a month for 3 years gives 3000 * 3 * 12 = 108000.
                                po.ds.MMBCashPremium.Rows.Add(r.mmb, (r.mmb * r.years * 12), r.years, r.cPremium, r.sPremium, r.cErrorText, r.sErrorText)
                            End If
                        End If
                    End If
                Next

            Next

        Next

        GridControl1.DataSource = po.ds

        po.ci.Copy(SAVECI)
        po.si.Copy(SAVESI)
        findclosest()

    End Sub


    ''' <summary>
    ''' True for the listed state monthly-amount and lifetime-limit codes, False for every other
    ''' code; fillby uses it to hide combinations that break state limits.
    ''' </summary>
    Public Function isStateRangeError(e As PrivoVex.Err) As Boolean


        Select Case e
            Case PrivoVex.Err.Wiconsin_MMB_1800, _
                PrivoVex.Err.Wisconsin_WISE_MMB_3600, _
                PrivoVex.Err.Vermont_MMB_2300, _
                PrivoVex.Err.Vermont_MLB_57500, _
                PrivoVex.Err.Wisconsin_WISE_MLB_120000, _
                PrivoVex.Err.South_Dakota_MMB_3000, _
                PrivoVex.Err.South_Dakota_MLB_75000, _
                PrivoVex.Err.California_MMB_3000, _
                PrivoVex.Err.California_MLB_75000, _
                PrivoVex.Err.New_York_MMB_3100, _
                PrivoVex.Err.New_York_MLB_77500

                Return True
            Case Else

        End Select
        Return False

    End Function


    ''' <summary>
    ''' Finds the grid row matching each applicant's chosen values, copies that row's amount,
    ''' premium and error text into po, then scrolls to the first applicant's row, raises
    ''' updateSummary and repaints the grid.
    ''' </summary>
    Private Sub findclosest()
        Dim L, LF As Long

        Dim turnfilteringon As Boolean
        turnfilteringon = GridView1.ActiveFilterEnabled
        ' The filter is turned off during the scan so every row of the table can be reached by
        ' index; its previous state is restored afterwards.
        GridView1.ActiveFilterEnabled = False

        LF = -1
        ' The scan runs over every row without stopping, so when several rows match, the last one
        ' wins.
        For L = 0 To po.ds.MMBCashPremium.Rows.Count - 1

            If cMmbChosen = CDec(GridView1.GetDataRow(L)("mmb")) Then
                If (Not UseMLB) AndAlso cBenefitPeriodChosen = CInt(GridView1.GetDataRow(L)("years")) OrElse _
                    (UseMLB) AndAlso cMlbChosen = CDec(GridView1.GetDataRow(L)("mlb")) Then
                    LF = L
                End If
            End If
        Next

        Dim crownumber As Long
        ' When nothing matches, row 0 is used, so the first row's values take the place of the
        ' choice.
        If LF < 0 Then
            crownumber = 0
        Else

            If LF > (po.ds.MMBCashPremium.Rows.Count - 1) Then
                crownumber = po.ds.MMBCashPremium.Rows.Count - 1
            Else
                crownumber = LF
            End If

        End If

        po.ci.Mmb = GridView1.GetDataRow(crownumber)("mmb")
        po.cPremium = GridView1.GetDataRow(crownumber)("cPremium")
        po.cErrorText = GridView1.GetDataRow(crownumber)("cErrorText")
        If UseMLB Then
            po.ci.Mlb = GridView1.GetDataRow(crownumber)("mlb")
        End If

        ' The second applicant's scan has the same structure, but its result goes into po.si,
        ' po.sPremium and po.sErrorText.
        LF = -1
        For L = 0 To po.ds.MMBCashPremium.Rows.Count - 1

            If sMmbChosen = CDec(GridView1.GetDataRow(L)("mmb")) Then
                If (Not UseMLB) AndAlso sBenefitPeriodChosen = CInt(GridView1.GetDataRow(L)("years")) OrElse _
                    sMlbChosen = CDec(GridView1.GetDataRow(L)("mlb")) Then
                    LF = L
                End If
            End If
        Next

        If LF < 0 Then
            crownumber = 0
        Else

            If LF > (po.ds.MMBCashPremium.Rows.Count - 1) Then
                crownumber = po.ds.MMBCashPremium.Rows.Count - 1
            Else
                crownumber = LF
            End If
        End If

        po.si.Mmb = GridView1.GetDataRow(crownumber)("mmb")
        po.sPremium = GridView1.GetDataRow(crownumber)("sPremium")
        po.sErrorText = GridView1.GetDataRow(crownumber)("sErrorText")
        If UseMLB Then
            po.si.Mlb = GridView1.GetDataRow(crownumber)("mlb")
        End If

        GridView1.ActiveFilterEnabled = turnfilteringon

        findcrow()

        ' Raised after po holds both applicants' premiums and errors, so handlers see the values
        ' just selected.
        RaiseEvent updateSummary()

        GridView1.InvalidateRows()

    End Sub

    ''' <summary>
    ''' Scrolls GridView1 so that the last row matching the first applicant's choice appears six
    ''' rows below the top. If no row matches, L2F stays -1.
    ''' </summary>
    Private Sub findcrow()
        Dim LF, L2F As Long
        Dim L, L2 As Long

        L2 = 0
        LF = 0
        L2F = -1
        L = -1

        For L = 0 To GridView1.RowCount() - 1
            If CDec(GridView1.GetDataRow(L)("mmb")) = cMmbChosen Then
                If (Not UseMLB) AndAlso cBenefitPeriodChosen = CInt(GridView1.GetDataRow(L)("years")) OrElse _
                    ((UseMLB) AndAlso (CDec(GridView1.GetDataRow(L)("mlb")) = cMlbChosen)) Then
                    L2F = L
                End If
            End If
        Next


        For L = L2F To GridView1.RowCount() - 1
            If GridView1.GetVisibleIndex(L) < 0 Then
                Exit For
            End If
        Next

        LF = L

        ' Example: a match at row 20 puts row 14 at the top of the view.
        GridView1.TopRowIndex = L2F - 6


    End Sub
    ''' <summary>
    ''' In lifetime-limit mode the years are limit / amount / 12, for example 90000 / 2500 / 12 = 3;
    ''' in period mode the benefit period value itself is returned.
    ''' </summary>
    Private Function getYears(ByVal mmb As Decimal, ByVal benefit As Enums.BenefitPeriod, ByVal mlb As Decimal) As Decimal
        Dim years As Decimal
        years = 0
        If UseMLB Then
            years = ((mlb / mmb) / 12)
        Else
            years = benefit
        End If
        Return years
    End Function
    ''' <summary>
    ''' Paints a form-sized bitmap with c1, then fills an ellipse over the client area that blends
    ''' from c2 at the centre to c1 at its edge, and sets it as the background.
    ''' </summary>
    Private Sub setbackgroundimage(ByVal c1 As System.Drawing.Color, ByVal c2 As Drawing.Color)

        Dim myImage As Bitmap = New Bitmap(Me.Width, Me.Height, System.Drawing.Imaging.PixelFormat.Format32bppArgb)
        Dim g As Drawing.Graphics = Drawing.Graphics.FromImage(myImage)
        Dim p As New Drawing.Drawing2D.GraphicsPath()
        p.AddEllipse(Me.ClientRectangle)
        Dim c As New Drawing.Drawing2D.PathGradientBrush(p) With {.SurroundColors = New Drawing.Color() {c1}, .CenterColor = c2}
        Using b As New Drawing.SolidBrush(c1)
            g.FillRectangle(b, 0, 0, Me.Width, Me.Height)
        End Using
        g.FillRectangle(c, Me.ClientRectangle)
        g.Dispose()
        c.Dispose()
        p.Dispose()

        Dim old As Image = Me.BackgroundImage
        Me.BackgroundImage = myImage
        If old IsNot Nothing Then old.Dispose()

    End Sub

    ''' <summary>
    ''' Samples the skin's top panel-caption image at pixel (3, 2); the Using block releases the
    ''' bitmap copy once the colour has been read.
    ''' </summary>
    Private Function getTopPixelColorOfImage() As Color
        Dim skn As DevExpress.Skins.Skin = DevExpress.Skins.CommonSkins.GetSkin(Me.LookAndFeel)
        Dim el As DevExpress.Skins.SkinElement = skn.Item(DevExpress.Skins.CommonSkins.SkinGroupPanelCaptionTop)
        Using mybitmap As New Bitmap(el.Image.GetImages.Images(0))

            getTopPixelColorOfImage = mybitmap.GetPixel(3, 2)

        End Using

    End Function

    ''' <summary>
    ''' Same source image as the top sample, read at x = 3 and two pixels above the bottom edge.
    ''' </summary>
    Private Function getBottomPixelColorOfImage() As Color
        Dim skn As DevExpress.Skins.Skin = DevExpress.Skins.CommonSkins.GetSkin(Me.LookAndFeel)
        Dim el As DevExpress.Skins.SkinElement = skn.Item(DevExpress.Skins.CommonSkins.SkinGroupPanelCaptionTop)
        Using mybitmap As New Bitmap(el.Image.GetImages.Images(0))

            getBottomPixelColorOfImage = mybitmap.GetPixel(3, mybitmap.Height - 2)

        End Using
    End Function

    ''' <summary>
    ''' Reads the top-left pixel of the skin's right-side panel-caption image.
    ''' </summary>
    Private Function getBorderPixelColorOfImage() As Color
        Dim skn As DevExpress.Skins.Skin = DevExpress.Skins.CommonSkins.GetSkin(Me.LookAndFeel)
        Dim el As DevExpress.Skins.SkinElement = skn.Item(DevExpress.Skins.CommonSkins.SkinGroupPanelCaptionRight)

        Using mybitmap As New Bitmap(el.Image.GetImages.Images(0))

            getBorderPixelColorOfImage = mybitmap.GetPixel(0, 0)

        End Using

    End Function
    ''' <summary>
    ''' Returns the first view row whose amount and lifetime limit (or amount and period) match, or
    ''' -1 if none does; the grid values are converted with CInt before comparing.
    ''' </summary>
    Private Function getMmbViewRow(ByVal mmb As Decimal, ByVal mlb As Decimal, ByVal benefitperiod As Enums.BenefitPeriod) As Long

        If UseMLB Then
            For i As Long = 0 To GridView1.RowCount() - 1
                If CInt(GridView1.GetDataRow(i)("mmb")) = mmb AndAlso CInt(GridView1.GetDataRow(i)("mlb")) = mlb Then
                    Return i
                End If
            Next
        Else
            For i As Long = 0 To GridView1.RowCount() - 1
                If CInt(GridView1.GetDataRow(i)("mmb")) = mmb AndAlso CInt(GridView1.GetDataRow(i)("years")) = benefitperiod Then
                    Return i
                End If
            Next

        End If
        Return -1
    End Function

    ''' <summary>
    ''' Joins the trimmed messages with a line break between them; the second message counts only
    ''' for two-applicant quotes, and if both are blank the result is an empty string.
    ''' </summary>
    Private Function combineerrors(ByVal c As String, ByVal s As String) As String

        Dim msg As String = ""

        If (c.Trim() <> "") Then
            msg = msg + c.Trim
        End If

        If mQt = Enums.QuoteType.Two AndAlso Len(s.Trim) > 0 Then
            If Len(msg) > 0 Then
                msg = msg + Chr(13) + Chr(10)
            End If

            msg = msg + s.Trim
        End If


        Return msg

    End Function

    ''' <summary>
    ''' Rebuilds the Summary table with a fresh calculation for the chosen values: row "0" for the
    ''' first applicant, and for two-applicant quotes row "1" for the second and row "2" for the
    ''' combined totals. The grid height is then sized to fit.
    ''' </summary>
    Private Sub updateSum() Handles Me.updateSummary

        MmbPickerDataSet.Summary.Rows.Clear()

        Dim smlb As Decimal

        Dim SAVECI, SAVESI As Inputs

        ' The calculation runs on verified copies, so po.ci and po.si are left untouched.
        SAVECI = New PrivoVex.Inputs
        SAVECI.Copy(po.ci)

        SAVESI = New PrivoVex.Inputs
        SAVESI.Copy(po.si)
        re.SetupVerify(SAVECI)
        re.SetupVerify(SAVESI)

        SAVECI.Mmb = cMmbChosen

        SAVECI.Mlb = cMlbChosen
        SAVECI.BenefitPeriod = cBenefitPeriodChosen

        SAVESI.Mmb = sMmbChosen
        SAVESI.Mlb = sMlbChosen
        SAVESI.BenefitPeriod = sBenefitPeriodChosen

        Dim co, so As Outputs


        co = re.Calculate(SAVECI, False)
        so = re.Calculate(SAVESI, False)
        Dim mlb As Decimal
        mlb = SAVECI.Mlb

        smlb = SAVESI.Mlb
        ' Only the first applicant's period is checked, and both lifetime limits are then derived
        ' from it. Example: 4 years * 12 * 3000 = 144000.
        If SAVECI.BenefitPeriod <> Enums.BenefitPeriod.UseMLB Then
            mlb = (SAVECI.BenefitPeriod * 12) * SAVECI.Mmb
            smlb = (SAVESI.BenefitPeriod * 12) * SAVESI.Mmb

        End If
        MmbPickerDataSet.Summary.Rows.Add("0", SAVECI.Mmb, mlb, co.Total.Modal, co.ErrorMessage.Text.Trim)

        If (mQt = Enums.QuoteType.Two) Then

            Dim totalc2 As Decimal
            totalc2 = co.Total.Modal

            ' The combined premium is shown as 0 when either applicant's premium is 0. For
            ' example, 0 and 85 give 0, not 85.
            If co.Total.Modal = 0 OrElse (so.Total.Modal = 0) Then
                totalc2 = 0
            Else
                totalc2 = co.Total.Modal + so.Total.Modal
            End If

            MmbPickerDataSet.Summary.Rows.Add("1", SAVESI.Mmb, smlb, so.Total.Modal, so.ErrorMessage.Text.Trim)
            MmbPickerDataSet.Summary.Rows.Add("2", (SAVECI.Mmb + SAVESI.Mmb), (mlb + smlb), totalc2, combineerrors(co.ErrorMessage.Text.Trim, so.ErrorMessage.Text.Trim))

            GridControl2.Height = 142 * DPIY

            GridView2.ColumnPanelRowHeight = 45
            GridView2.RowHeight = 30

        Else
            GridControl2.Height = 80 * DPIY
            GridView2.ColumnPanelRowHeight = 45
            GridView2.RowHeight = 30

        End If

        GridView2.Appearance.Empty.BackColor = theHeaderColor1
        GridView2.Invalidate()

    End Sub


    ''' <summary>
    ''' Shared handler for the period buttons; each button's Tag holds its period, and 999 means all
    ''' periods.
    ''' </summary>
    Private Sub YearCheckButtons_CheckChanged(sender As System.Object, e As System.EventArgs) Handles Years8CheckButton.CheckedChanged, Years6CheckButton.CheckedChanged, Years7CheckButton.CheckedChanged, Years5CheckButton.CheckedChanged, Years4CheckButton.CheckedChanged, Years3CheckButton.CheckedChanged, Years2CheckButton.CheckedChanged, YearsAllCheckButton.CheckedChanged
        If init > 0 Then Return

        Dim CurrentCursor As Cursor
        Dim t As Long
        CurrentCursor = Cursor.Current
        Cursor.Current = Cursors.WaitCursor

        ' Tag is converted to Long by late binding, so each button's Tag must hold a number.
        t = CType(sender, DevExpress.XtraEditors.CheckButton).Tag
        po.yearsTag = t

        ' In period mode with a specific period, both applicants switch to it right away; the tag
        ' 999 leaves their current periods unchanged.
        If Not (UseMLB) AndAlso t <> 999 Then
            po.ci.BenefitPeriod = t
            po.si.BenefitPeriod = t
        End If

        ' A tag of zero or less only records the value and does not rebuild the grid.
        If t > 0 Then
            fillby()
        End If
        Cursor.Current = CurrentCursor
    End Sub

    ''' <summary>
    ''' Records the lifetime-limit step used by fillby's middle loop; the step has an effect only in
    ''' lifetime-limit mode.
    ''' </summary>
    Private Sub MlbCheckButtons_CheckedChanged(sender As Object, e As EventArgs) Handles Mlb500CheckButton.CheckedChanged, Mlb2500CheckButton.CheckedChanged, Mlb1000CheckButton.CheckedChanged, Mlb5000CheckButton.CheckedChanged, Mlb10000CheckButton.CheckedChanged, Mlb25000CheckButton.CheckedChanged, Mlb50000CheckButton.CheckedChanged
        If init > 0 Then Return

        Dim CurrentCursor As Cursor
        CurrentCursor = Cursor.Current
        Cursor.Current = Cursors.WaitCursor

        Dim t As Long
        t = CType(sender, DevExpress.XtraEditors.CheckButton).Tag
        po.mlbTag = t

        If t > 0 Then
            fillby()
        End If

        Cursor.Current = CurrentCursor

    End Sub


    ''' <summary>
    ''' Records the monthly-amount step used by fillby's outer loop and rebuilds the grid when the
    ''' tag is positive.
    ''' </summary>
    Private Sub MmbCheckButtons_CheckedChanged(sender As Object, e As EventArgs) Handles Mmb5CheckButton.CheckedChanged, Mmb1CheckButton.CheckedChanged, Mmb25CheckButton.CheckedChanged, Mmb10CheckButton.CheckedChanged, Mmb50CheckButton.CheckedChanged, Mmb100CheckButton.CheckedChanged, Mmb250CheckButton.CheckedChanged, Mmb500CheckButton.CheckedChanged
        If init > 0 Then Return
        Dim CurrentCursor As Cursor
        CurrentCursor = Cursor.Current
        Cursor.Current = Cursors.WaitCursor

        Dim t As Long
        t = CType(sender, DevExpress.XtraEditors.CheckButton).Tag
        po.mmbTag = t

        If t > 0 Then
            fillby()
        End If

        Cursor.Current = CurrentCursor
    End Sub

    ''' <summary>
    ''' Hiding the panel hides every lifetime-limit step button in it at once.
    ''' </summary>
    Private Sub ShowHideMlbButtons(ByVal b As Boolean)
        MlbPanelControl.Visible = b
    End Sub

End Class
