#Region "Imports"

Imports DevExpress.Skins
Imports DevExpress.XtraGrid.Views.Base
Imports PrivoVex.Enums

#End Region

Partial Public Class Quote_Inflation_Picker
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Create Premium Data"

    ''' <summary>
    ''' Builds one premium row per available inflation option for each product. It works on copies
    ''' of ci and Me.si, so setting the option, term and partnership on each pass never changes the
    ''' form's own inputs. It also records which partnership outcomes occurred, for the legend
    ''' labels.
    ''' </summary>
    Private Sub CreatePremiumData()

        Dim i As PrivoVex.Inputs
        Dim si As PrivoVex.Inputs
        ' These flags start False and are only ever set True. A label therefore shows if at least
        ' one cell in the whole run produced its case.
        Dim isgreen As Boolean
        Dim isyellow As Boolean
        Dim isred As Boolean
        i = New PrivoVex.Inputs
        si = New PrivoVex.Inputs
        isgreen = False
        isyellow = False
        isred = False

        ' Copy is used so the loop can change the inputs freely. Me. is needed because the local
        ' si hides the field of the same name.
        i.Copy(ci)
        si.Copy(Me.si)

        ' Counts down, so rows are appended from option 17 to option 1. The tables are not cleared
        ' first, so each call adds to whatever rows they already hold.
        For I1 As Integer = 17 To 1 Step -1
            ' Both rows are created for every option, but they are added only after all four terms
            ' are filled. An option skipped by Continue For never reaches the tables.
            Dim cdr As InflationDataSet.PremiumRow = cPremium.Premium.NewPremiumRow
            Dim sdr As InflationDataSet.PremiumRow = sPremium.Premium.NewPremiumRow

            'loop inflationoptions
            i.InflationOption = I1
            ' Both copies always get the same option and term, so each pair of cells compares the
            ' two products at identical settings.
            si.InflationOption = I1
            ' Availability here is judged only from i's state and product. If none of the four
            ' terms is available, the option is dropped from both tables, including the si side.
            If isInflationChoiceAvailable(i.State, i.Product, InflationTerm.Lifetime, i.InflationOption) = True _
                    OrElse isInflationChoiceAvailable(i.State, i.Product, InflationTerm.Years20, i.InflationOption) = True _
                    OrElse isInflationChoiceAvailable(i.State, i.Product, InflationTerm.Years15, i.InflationOption) = True _
                    OrElse isInflationChoiceAvailable(i.State, i.Product, InflationTerm.Years10, i.InflationOption) = True Then
            Else
                'decrement loop and continue
                Continue For
            End If

            ' Terms 1 to 4 are assigned as integers and map to Lifetime, 20, 15 and 10 years,
            ' matching the Select Case below.
            For I2 As Integer = 1 To 4 Step 1
                Dim tcol As DataColumn = Nothing
                Dim ecol As DataColumn = Nothing
                Dim ccol As DataColumn = Nothing
                Dim stcol As DataColumn = Nothing
                Dim secol As DataColumn = Nothing
                Dim sccol As DataColumn = Nothing
                'set loop inflationterm
                i.InflationTerm = I2
                si.InflationTerm = I2
                ' For the Secure product, the percent text is cut to its first and last
                ' characters, so a text like "ABCD" becomes "AD". Both rows then get i's shortened
                ' text. Otherwise, each row gets its own option's text.
                If i.Product = Product.Secure Then
                    Dim s As String
                    s = Me.getInflationPercentText(i.InflationOption)
                    s = Strings.Left(s, 1) & Strings.Right(s, 1)
                    cdr.Percent = s
                    sdr.Percent = s
                Else
                    cdr.Percent = Me.getInflationPercentText(i.InflationOption)
                    sdr.Percent = Me.getInflationPercentText(si.InflationOption)
                End If
                cdr.InflationType = i.InflationType
                cdr.InflationOption = i.InflationOption
                sdr.InflationType = si.InflationType
                sdr.InflationOption = si.InflationOption

                ' Picks the term, error and colour columns for this term in both tables. Each I2
                ' value writes a different trio of columns in the same row.
                Select Case I2
                    Case 1
                        tcol = cPremium.Premium.TermLTColumn
                        ecol = cPremium.Premium.ErrorTermLTColumn
                        ccol = cPremium.Premium.ColorLTColumn
                        stcol = sPremium.Premium.TermLTColumn
                        secol = sPremium.Premium.ErrorTermLTColumn
                        sccol = sPremium.Premium.ColorLTColumn
                    Case 2
                        tcol = cPremium.Premium.Term20Column
                        ecol = cPremium.Premium.ErrorTerm20Column
                        ccol = cPremium.Premium.Color20Column
                        stcol = sPremium.Premium.Term20Column
                        secol = sPremium.Premium.ErrorTerm20Column
                        sccol = sPremium.Premium.Color20Column
                    Case 3
                        tcol = cPremium.Premium.Term15Column
                        ecol = cPremium.Premium.ErrorTerm15Column
                        ccol = cPremium.Premium.Color15Column
                        stcol = sPremium.Premium.Term15Column
                        secol = sPremium.Premium.ErrorTerm15Column
                        sccol = sPremium.Premium.Color15Column
                    Case 4
                        tcol = cPremium.Premium.Term10Column
                        ecol = cPremium.Premium.ErrorTerm10Column
                        ccol = cPremium.Premium.Color10Column
                        stcol = sPremium.Premium.Term10Column
                        secol = sPremium.Premium.ErrorTerm10Column
                        sccol = sPremium.Premium.Color10Column
                End Select
                ' Per-cell availability again uses only i's state, product, term and option. When
                ' it fails, both product cells are marked not available.
                If isInflationChoiceAvailable(i.State, i.Product, i.InflationTerm, i.InflationOption) = True Then
                    Dim err1 As PrivoVex.Err
                    ' The check is run with Partnership.None. A result of Err.None keeps the quote
                    ' non-partnership and sets the yellow flag; any error switches i to
                    ' Partnership.Yes and sets the green flag.
                    err1 = re.VerifyPartnership(i.State, _
                                               i.Age, _
                                               Partnership.None, _
                                               i.InflationTerm, _
                                               i.InflationOption)
                    If err1 = PrivoVex.Err.None Then
                        i.Partnership = Partnership.None
                        isyellow = True
                    Else
                        i.Partnership = Partnership.Yes
                        isgreen = True
                    End If
                    Dim err2 As PrivoVex.Err
                    err2 = re.VerifyPartnership(si.State, _
                                                si.Age, _
                                                Partnership.None, _
                                                si.InflationTerm, _
                                                si.InflationOption)
                    If err2 = PrivoVex.Err.None Then
                        si.Partnership = Partnership.None
                        ' The si outcome always sets si's partnership, but it only touches the
                        ' legend flags when the quote type is Two. Otherwise the flags come from i
                        ' alone.
                        If i.QuoteType = QuoteType.Two Then
                            isyellow = True
                        End If
                    Else
                        si.Partnership = Partnership.Yes
                        If i.QuoteType = QuoteType.Two Then
                            isgreen = True
                        End If
                    End If
                    Dim p As PrivoVex.Outputs
                    Dim sp As PrivoVex.Outputs
                    ' Runs after the partnership assignments, so each calculation sees the
                    ' partnership just chosen for its copy.
                    p = re.Calculate(i, False)
                    sp = re.Calculate(si, False)
                    ' The modal total is formatted as currency with two decimals, so 1234.5
                    ' becomes "$1,234.50". The calculation's error text is stored beside it.
                    cdr.Item(tcol) = Format(p.Total.Modal, "$#,##0.00")
                    cdr.Item(ecol) = p.ErrorMessage.Text
                    cdr.Item(ccol) = getPremiumColor(i.State, i.Product, i.Age, i.InflationTerm, i.InflationOption)
                    sdr.Item(stcol) = Format(sp.Total.Modal, "$#,##0.00")
                    sdr.Item(secol) = sp.ErrorMessage.Text
                    sdr.Item(sccol) = getPremiumColor(si.State, si.Product, si.Age, si.InflationTerm, si.InflationOption)
                Else
                    ' Every unavailable term sets the red flag. The colour column is still filled
                    ' from getPremiumColor, so the cell keeps a colour even without a premium.
                    isred = True
                    cdr.Item(tcol) = "n/a"
                    cdr.Item(ecol) = "This Inflation Option is not available."
                    cdr.Item(ccol) = getPremiumColor(i.State, i.Product, i.Age, i.InflationTerm, i.InflationOption)
                    sdr.Item(stcol) = "n/a"
                    sdr.Item(secol) = "This Inflation Option is not available."
                    sdr.Item(sccol) = getPremiumColor(si.State, si.Product, si.Age, si.InflationTerm, si.InflationOption)
                End If

            Next
            ' Rows are added only after the term loop, so each row carries all four terms at once.
            cPremium.Premium.Rows.Add(cdr)
            sPremium.Premium.Rows.Add(sdr)
        Next

        'determine if the greenlabel, yellowlabel, and redlabel should be displayed
        If re.isPartnershipState(ci.State) = True Then
            greenlabel.Visible = isgreen
            yellowlabel.Visible = isyellow
            redlabel.Visible = isred
        Else
            greenlabel.Visible = False
            yellowlabel.Visible = False
            redlabel.Visible = False
        End If

        'NOTE:
        'MUST UPDATE BOTH CREATEPREMIUM SUMMARY AND PRODUCEPREMIUMSUMMARY DATA PROCEDURES
        'WHEN ADDING OR CHANGING AGES OR COLOR SCHEMES
        'UNLESS SOME WAY OF SUMMARIZING A PREMIUM, INVOLVING ALL INFLATIONOPTIONS,
        'BY SOME KIND OF COLOR SCHEME BY AGE IS ABLE TO BE FIGURED OUT..
        'WHICH I DON'T THINK SHOULD BE UNLESS ACTUARIAL RECOMMENDATIONS ACCEPTED

    End Sub

#End Region

#Region "Create Summary Data"

    ''' <summary>
    ''' Clears the three summary tables, then rebuilds one row per inflation option, from 17 down to
    ''' 1, in each. Because of the clear, calling it again gives the same rows rather than
    ''' duplicates. percentsummary holds only the option and its percent text. The custom and secure
    ''' rows also hold the youngest-age text and colour for each of the four terms, which the grid
    ''' draw handlers read back by row index.
    ''' </summary>
    Private Sub CreateSummaryData()

        customsummary.Summary.Rows.Clear()
        securesummary.Summary.Rows.Clear()
        percentsummary.Summary.Rows.Clear()

        ' Row index 0 holds option 17 and index 16 holds option 1. That is the index the
        ' CustomDrawCell handlers use through e.RowHandle.
        For I1 As Integer = 17 To 1 Step -1
            Dim percent As InflationDataSet.SummaryRow = percentsummary.Summary.NewSummaryRow
            percent.InflationOption = I1
            percent.Percent = getInflationPercentText(I1)
            percentsummary.Summary.Rows.Add(percent)
            Dim dr As InflationDataSet.SummaryRow = customsummary.Summary.NewSummaryRow
            dr.InflationOption = I1
            dr.Percent = getInflationPercentText(I1)
            ' Any product other than Custom_WISE, Secure included, fills the custom table with
            ' Product.Custom values.
            If ci.Product = Product.Custom_WISE Then
                ' These age texts are what the draw handlers later compare with "76" to choose a
                ' cell's colours.
                dr.TermLT = Me.getYoungestAgeText(ci.State, Product.Custom_WISE, InflationTerm.Lifetime, I1).ToString
                dr.Term20 = Me.getYoungestAgeText(ci.State, Product.Custom_WISE, InflationTerm.Years20, I1).ToString
                dr.Term15 = Me.getYoungestAgeText(ci.State, Product.Custom_WISE, InflationTerm.Years15, I1).ToString
                dr.Term10 = Me.getYoungestAgeText(ci.State, Product.Custom_WISE, InflationTerm.Years10, I1).ToString
            Else
                dr.TermLT = Me.getYoungestAgeText(ci.State, Product.Custom, InflationTerm.Lifetime, I1).ToString
                dr.Term20 = Me.getYoungestAgeText(ci.State, Product.Custom, InflationTerm.Years20, I1).ToString
                dr.Term15 = Me.getYoungestAgeText(ci.State, Product.Custom, InflationTerm.Years15, I1).ToString
                dr.Term10 = Me.getYoungestAgeText(ci.State, Product.Custom, InflationTerm.Years10, I1).ToString
            End If
            If ci.Product = Product.Custom_WISE Then
                ' This four-argument getColor is a separate overload from the two-argument one in
                ' the Grid region. Its result is stored in the colour columns, which the draw
                ' handlers pass on as the colour name.
                dr.ColorLT = Me.getColor(ci.State, Product.Custom_WISE, InflationTerm.Lifetime, I1)
                dr.Color20 = Me.getColor(ci.State, Product.Custom_WISE, InflationTerm.Years20, I1)
                dr.Color15 = Me.getColor(ci.State, Product.Custom_WISE, InflationTerm.Years15, I1)
                dr.Color10 = Me.getColor(ci.State, Product.Custom_WISE, InflationTerm.Years10, I1)
            Else
                dr.ColorLT = Me.getColor(ci.State, Product.Custom, InflationTerm.Lifetime, I1)
                dr.Color20 = Me.getColor(ci.State, Product.Custom, InflationTerm.Years20, I1)
                dr.Color15 = Me.getColor(ci.State, Product.Custom, InflationTerm.Years15, I1)
                dr.Color10 = Me.getColor(ci.State, Product.Custom, InflationTerm.Years10, I1)
            End If
            customsummary.Summary.Rows.Add(dr)
            ' The secure table always uses Product.Secure with ci's state, whatever product ci
            ' holds.
            Dim dr2 As InflationDataSet.SummaryRow = Me.securesummary.Summary.NewSummaryRow
            dr2.InflationOption = I1
            dr2.Percent = getInflationPercentText(I1)
            dr2.TermLT = Me.getYoungestAgeText(ci.State, Product.Secure, InflationTerm.Lifetime, I1).ToString
            dr2.Term20 = Me.getYoungestAgeText(ci.State, Product.Secure, InflationTerm.Years20, I1).ToString
            dr2.Term15 = Me.getYoungestAgeText(ci.State, Product.Secure, InflationTerm.Years15, I1).ToString
            dr2.Term10 = Me.getYoungestAgeText(ci.State, Product.Secure, InflationTerm.Years10, I1).ToString
            dr2.ColorLT = Me.getColor(ci.State, Product.Secure, InflationTerm.Lifetime, I1)
            dr2.Color20 = Me.getColor(ci.State, Product.Secure, InflationTerm.Years20, I1)
            dr2.Color15 = Me.getColor(ci.State, Product.Secure, InflationTerm.Years15, I1)
            dr2.Color10 = Me.getColor(ci.State, Product.Secure, InflationTerm.Years10, I1)
            securesummary.Summary.Rows.Add(dr2)
        Next

        'NOTE:
        'MUST UPDATE BOTH CREATEPREMIUM SUMMARY AND PRODUCEPREMIUMSUMMARY DATA PROCEDURES
        'WHEN ADDING OR CHANGING AGES OR COLOR SCHEMES

    End Sub

#End Region

#Region "Background"

    'source vaguely according to following suggestions:
    'http://stackoverflow.com/questions/2877893/how-to-get-color-of-pixel-in-windows-form

    Private Sub setbackgroundimage(c1 As Color, c2 As Color)
        Dim bm As Bitmap
        Dim gfx As Graphics
        Dim gp As Drawing2D.GraphicsPath
        Dim pgb As Drawing2D.PathGradientBrush

        ' The bitmap covers the whole form size, while the gradient below covers only the client
        ' area.
        bm = New Bitmap(Width, Height, System.Drawing.Imaging.PixelFormat.Format32bppArgb)
        gfx = Graphics.FromImage(bm)

        gp = New Drawing2D.GraphicsPath
        ' The path is the ellipse inscribed in the client rectangle. The brush shades from c2 at
        ' its centre to c1 at its edge.
        gp.AddEllipse(ClientRectangle)

        pgb = New Drawing2D.PathGradientBrush(gp)
        pgb.SurroundColors = New Color() {c1}
        pgb.CenterColor = c2

        ' The whole bitmap is painted c1 first, so the corners outside the ellipse match the
        ' gradient's outer colour.
        Using sb As New SolidBrush(c1)
            gfx.FillRectangle(sb, 0, 0, Width, Height)
        End Using
        gfx.FillRectangle(pgb, ClientRectangle)
        gfx.Dispose()
        pgb.Dispose()
        gp.Dispose()

        Dim old As Image = BackgroundImage
        BackgroundImage = bm
        If old IsNot Nothing Then old.Dispose()

    End Sub

    ''' <summary>
    ''' Samples the first image of the current skin's panel caption top element, at pixel (3, 2)
    ''' near its top-left corner. Using disposes the bitmap copy even though Return happens inside
    ''' the block.
    ''' </summary>
    Private Function getTopPixelColorOfImage() As System.Drawing.Color
        Dim s As Skin
        Dim se As SkinElement
        s = CommonSkins.GetSkin(LookAndFeel)
        se = s(CommonSkins.SkinGroupPanelCaptionTop)
        Using bm As New Bitmap(se.Image.GetImages.Images(0))
            Return bm.GetPixel(3, 2)
        End Using
    End Function

    ''' <summary>
    ''' Samples the same skin image as the top-pixel read, but near the bottom edge. For an image 20
    ''' pixels high, it reads row 18.
    ''' </summary>
    Private Function getBottomPixelColorOfImage() As System.Drawing.Color
        Dim s As Skin
        Dim se As SkinElement
        s = CommonSkins.GetSkin(LookAndFeel)
        se = s(CommonSkins.SkinGroupPanelCaptionTop)
        Using bm As New Bitmap(se.Image.GetImages.Images(0))
            Return bm.GetPixel(3, bm.Height - 2)
        End Using
    End Function

    ''' <summary>
    ''' Reads the top-left pixel of the first image of the panel caption right element.
    ''' </summary>
    Private Function getBorderPixelColorOfImage() As System.Drawing.Color
        Dim s As Skin
        Dim se As SkinElement
        s = CommonSkins.GetSkin(LookAndFeel)
        se = s(CommonSkins.SkinGroupPanelCaptionRight)
        Using bm As New Bitmap(se.Image.GetImages.Images(0))
            Return bm.GetPixel(0, 0)
        End Using
    End Function

    ''' <summary>
    ''' Darkens the top skin colour by 40 on each channel, so (200, 210, 220) becomes (160, 170,
    ''' 180). The three-argument FromArgb gives a fully opaque colour.
    ''' </summary>
    Private Function getBackgroundColor1() As System.Drawing.Color
        Dim c As System.Drawing.Color
        Dim i As Integer
        c = Me.getTopPixelColorOfImage
        i = 40
        Return Color.FromArgb(Math.Max(0, c.R - i), Math.Max(0, c.G - i), Math.Max(0, c.B - i))
    End Function

    ''' <summary>
    ''' Darkens the bottom skin colour by the same 40 per channel, to pair with getBackgroundColor1.
    ''' </summary>
    Private Function getBackgroundColor2() As System.Drawing.Color
        Dim c As System.Drawing.Color
        Dim i As Integer
        c = Me.getBottomPixelColorOfImage
        i = 40
        Return Color.FromArgb(Math.Max(0, c.R - i), Math.Max(0, c.G - i), Math.Max(0, c.B - i))
    End Function

#End Region

#Region "Grid"

    ''' <summary>
    ''' Gives the cell's top gradient colour. An age text of "76" is checked first and wins over any
    ''' colour name. After that, "Red" or "Green" is mapped. The two Select blocks act as one. Any
    ''' other name returns the default Color value, an empty colour.
    ''' </summary>
    Private Function getColor(age As String, c As String) As System.Drawing.Color
        If age = "76" Then
            Return Color.DarkGreen
        End If
        Select Case c
            Case "Red"
                Return Color.FromArgb(22, 0, 0)
        End Select
        Select Case c
            Case "Green"
                Return Color.FromArgb(0, 192, 0)
        End Select
    End Function

    ''' <summary>
    ''' Gives the bottom gradient colour that pairs with getColor. Red cells shade from (22, 0, 0)
    ''' at the top to (80, 0, 0) at the bottom, and green cells from (0, 192, 0) to DarkGreen.
    ''' </summary>
    Private Function getColor2(age As String, c As String) As System.Drawing.Color
        If age = "76" Then
            Return Color.Green
        End If
        Select Case c
            Case "Red"
                Return Color.FromArgb(80, 0, 0)
        End Select
        Select Case c
            Case "Green"
                Return Color.DarkGreen
        End Select
    End Function

    ''' <summary>
    ''' Gives the text colour using the same age-then-name order, so "76" cells get pale green text
    ''' whatever their colour name.
    ''' </summary>
    Private Function getForeColor(age As String, c As String) As System.Drawing.Color
        If age = "76" Then
            Return Color.FromArgb(168, 204, 168)
        End If
        Select Case c
            Case "Red"
                Return Color.FromArgb(112, 0, 0)
        End Select
        Select Case c
            Case "Green"
                Return Color.White
        End Select
    End Function

    ''' <summary>
    ''' Looks up the row by e.RowHandle directly in customsummary's table. This relies on each row
    ''' handle equalling its table index, which holds while the grid shows rows in table order.
    ''' </summary>
    Private Sub _
        GridView1_CustomDrawCell _
        (sender As Object, _
         e As DevExpress.XtraGrid.Views.Base.RowCellCustomDrawEventArgs _
         ) Handles CustomGrid.CustomDrawCell

        Dim dr As InflationDataSet.SummaryRow
        dr = customsummary.Summary.Rows(e.RowHandle)
        ' The vertical gradient runs from BackColor at the top of the cell to BackColor2 at the
        ' bottom.
        e.Appearance.GradientMode = Drawing2D.LinearGradientMode.Vertical
        ' Only the four term columns are recoloured. Percent and any other column keep their
        ' normal appearance.
        Select Case e.Column.FieldName
            Case "TermLT"
                e.Appearance.BackColor = Me.getColor(dr.TermLT, dr.ColorLT)
                e.Appearance.BackColor2 = Me.getColor2(dr.TermLT, dr.ColorLT)
                e.Appearance.ForeColor = Me.getForeColor(dr.TermLT, dr.ColorLT)
            Case "Term20"
                e.Appearance.BackColor = Me.getColor(dr.Term20, dr.Color20)
                e.Appearance.BackColor2 = Me.getColor2(dr.Term20, dr.Color20)
                e.Appearance.ForeColor = Me.getForeColor(dr.Term20, dr.Color20)
            Case "Term15"
                e.Appearance.BackColor = Me.getColor(dr.Term15, dr.Color15)
                e.Appearance.BackColor2 = Me.getColor2(dr.Term15, dr.Color15)
                e.Appearance.ForeColor = Me.getForeColor(dr.Term15, dr.Color15)
            Case "Term10"
                e.Appearance.BackColor = Me.getColor(dr.Term10, dr.Color10)
                e.Appearance.BackColor2 = Me.getColor2(dr.Term10, dr.Color10)
                e.Appearance.ForeColor = Me.getForeColor(dr.Term10, dr.Color10)
        End Select
    End Sub

    Private Sub _
        GridView2_CustomDrawCell _
        (sender As Object, _
         e As DevExpress.XtraGrid.Views.Base.RowCellCustomDrawEventArgs _
         ) Handles SecureGrid.CustomDrawCell
        ' Reads securesummary by row handle, so the same row-order rule applies to the secure
        ' grid.
        Dim dr As InflationDataSet.SummaryRow
        dr = securesummary.Summary.Rows(e.RowHandle)
        e.Appearance.GradientMode = Drawing2D.LinearGradientMode.Vertical
        Select Case e.Column.FieldName
            Case "TermLT"
                e.Appearance.BackColor = Me.getColor(dr.TermLT, dr.ColorLT)
                e.Appearance.BackColor2 = Me.getColor2(dr.TermLT, dr.ColorLT)
                e.Appearance.ForeColor = Me.getForeColor(dr.TermLT, dr.ColorLT)
            Case "Term20"
                e.Appearance.BackColor = Me.getColor(dr.Term20, dr.Color20)
                e.Appearance.BackColor2 = Me.getColor2(dr.Term20, dr.Color20)
                e.Appearance.ForeColor = Me.getForeColor(dr.Term20, dr.Color20)
            Case "Term15"
                e.Appearance.BackColor = Me.getColor(dr.Term15, dr.Color15)
                e.Appearance.BackColor2 = Me.getColor2(dr.Term15, dr.Color15)
                e.Appearance.ForeColor = Me.getForeColor(dr.Term15, dr.Color15)
            Case "Term10"
                e.Appearance.BackColor = Me.getColor(dr.Term10, dr.Color10)
                e.Appearance.BackColor2 = Me.getColor2(dr.Term10, dr.Color10)
                e.Appearance.ForeColor = Me.getForeColor(dr.Term10, dr.Color10)
        End Select
    End Sub

#End Region

#Region "Premium Grid"

    ''' <summary>
    ''' Green, yellow and white return the same colour here as in getPremiumBackColor2, so those
    ''' cells look flat. Red shades from (22, 0, 0) to (80, 0, 0), matching the summary grid's red.
    ''' Unknown names return an empty colour.
    ''' </summary>
    Private Function getPremiumBackColor(c As String) As System.Drawing.Color
        Select Case c
            Case "Green"
                Return Color.FromArgb(160, 255, 160)
            Case "Yellow"
                Return Color.FromArgb(255, 255, 160)
            Case "Red"
                Return Color.FromArgb(22, 0, 0)
            Case "White"
                Return Color.White
        End Select
    End Function

    ''' <summary>
    ''' Bottom gradient colour paired with getPremiumBackColor. Only red differs from its top
    ''' colour.
    ''' </summary>
    Private Function getPremiumBackColor2(c As String) As System.Drawing.Color
        Select Case c
            Case "Green"
                Return Color.FromArgb(160, 255, 160)
            Case "Yellow"
                Return Color.FromArgb(255, 255, 160)
            Case "Red"
                Return Color.FromArgb(80, 0, 0)
            Case "White"
                Return Color.White
        End Select
    End Function

    ''' <summary>
    ''' Gives black text on the light green, yellow and white cells, and dark red text on the red
    ''' cells. Unknown names return an empty colour.
    ''' </summary>
    Private Function getPremiumForeColor(c As String) As System.Drawing.Color
        Select Case c
            Case "Green"
                Return Color.Black
            Case "Yellow"
                Return Color.Black
            Case "Red"
                Return Color.FromArgb(112, 0, 0)
            Case "White"
                Return Color.Black
        End Select
    End Function

#End Region

End Class
