Imports MoORateEngine

Public Class TargetPremium
    Private mQt As Enums.QuoteType
    Private mtpd As TargetPremiumData
    Public Property tpd() As TargetPremiumData
        Get
            Return mtpd
        End Get
        Set(ByVal value As TargetPremiumData)
            mtpd = value
        End Set
    End Property
    Private _Product As Enums.Product
    Public Property Product() As Enums.Product
        Get
            Return _Product
        End Get
        Set(ByVal value As Enums.Product)
            _Product = value
        End Set
    End Property
    ''' <summary>
    ''' Handles all three check buttons. They share GroupIndex 1, so checking one unchecks the
    ''' others and the event can fire for more than one button. The handler reads the current state
    ''' of all three, so the order of those events does not matter. The final Else is the Combined
    ''' mode. Only the Clients branch reads mtpd, so the Off branch works even before tpd is
    ''' assigned.
    ''' </summary>
    Private Sub ClientsButton_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClientsButton.CheckedChanged, CombinedButton.CheckedChanged, DisabledButton.CheckedChanged
        If DisabledButton.Checked Then
            cPremium.Visible = False
            cPremiumImage.Visible = False
            sPremium.Visible = False
            sPremiumImage.Visible = False
            tPremium.Visible = False
            tPremiumImage.Visible = False
        ElseIf ClientsButton.Checked Then
            cPremium.Visible = True
            cPremiumImage.Visible = True
            ' The second client's field appears only on a two-client quote. On a one-client quote
            ' only cPremium is shown.
            If mtpd.qt = Enums.QuoteType.Two Then
                sPremium.Visible = True
                sPremiumImage.Visible = True
            Else
                sPremium.Visible = False
                sPremiumImage.Visible = False
            End If
            tPremium.Visible = False
            tPremiumImage.Visible = False
            ' Focus moves to the first visible amount, and the GotFocus handler then selects its
            ' text.
            cPremium.Focus()
        Else
            cPremium.Visible = False
            cPremiumImage.Visible = False
            sPremium.Visible = False
            sPremiumImage.Visible = False
            tPremium.Visible = True
            tPremiumImage.Visible = True
            tPremium.Focus()
        End If

    End Sub

    ''' <summary>
    ''' Selecting the whole value on focus means typing replaces the amount instead of appending to
    ''' it.
    ''' </summary>
    Private Sub cPremium_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cPremium.GotFocus, sPremium.GotFocus, tPremium.GotFocus
        CType(sender, DevExpress.XtraEditors.TextEdit).SelectAll()
    End Sub
    Private Sub cPremium_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles cPremium.Leave
        ' Copies the first client's premium into the second field only when that field is blank.
        ' An amount already entered for the second client is kept.
        If Me.sPremium.Text.Trim = "" Then
            sPremium.Text = cPremium.Text
        End If
    End Sub
    Private Sub TargetPremium_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Nothing is written back unless the dialog closed with OK. On Cancel, tpd keeps the
        ' values it had before the dialog opened.
        If Me.DialogResult = Windows.Forms.DialogResult.OK Then
            ' The option follows whichever button is checked. Combined is the fallback when
            ' neither Off nor Clients is checked.
            If DisabledButton.Checked Then
                mtpd.targetPremiumOption = TargetPremiumData.TargetPremiumOptionEnum.Disabled
            ElseIf ClientsButton.Checked Then
                mtpd.targetPremiumOption = TargetPremiumData.TargetPremiumOptionEnum.Clients
            Else
                mtpd.targetPremiumOption = TargetPremiumData.TargetPremiumOptionEnum.Combined
            End If
            ' All three amounts are saved whatever mode is chosen, so switching modes later keeps
            ' earlier entries. Text that CDec cannot convert becomes 0. For example, a blank field
            ' makes CDec("") throw, and 0 is stored.
            Try
                mtpd.cPremium = CDec(cPremium.Text.ToString)
            Catch ex As Exception
                mtpd.cPremium = 0
            End Try
            Try
                mtpd.sPremium = CDec(sPremium.Text.ToString)
            Catch ex As Exception
                mtpd.sPremium = 0
            End Try
            Try
                mtpd.tPremium = CDec(tPremium.Text.ToString)
            Catch ex As Exception
                mtpd.tPremium = 0
            End Try
        Else
            'form closed and canceled
        End If

    End Sub
    Private Sub TargetPremium_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = String.Format("{0} - v{1} - {2}", "ElbeVia® Solutions", Application.ProductVersion, "Target Premium")

        ' toption is the button to preselect and may differ from the stored option. For example, a
        ' one-client quote stored as Combined becomes Off here. The next check tests the stored
        ' value, so it stays Off.
        Dim toption As TargetPremiumData.TargetPremiumOptionEnum = mtpd.targetPremiumOption
        'deal with the basic and standard by disabling the combined button and if the toption is set to combined, make it disabled
        If mtpd.qt = Enums.QuoteType.One Then
            If toption = TargetPremiumData.TargetPremiumOptionEnum.Combined Then
                toption = TargetPremiumData.TargetPremiumOptionEnum.Disabled
            End If
            ' A one-client quote cannot target a combined premium, so that button and its
            ' description are hidden.
            combinedText.Visible = False
            CombinedButton.Visible = False
        ElseIf mtpd.qt = Enums.QuoteType.Two Then
            combinedText.Visible = True
            CombinedButton.Visible = True
        End If

        ' A stored Off opens with the matching mode preselected: Clients for a one-client quote,
        ' Combined for two. Off is checked only in the case changed above.
        If mtpd.targetPremiumOption = TargetPremiumData.TargetPremiumOptionEnum.Disabled Then
            If mtpd.qt = Enums.QuoteType.One Then
                toption = TargetPremiumData.TargetPremiumOptionEnum.Clients
            ElseIf mtpd.qt = Enums.QuoteType.Two Then
                toption = TargetPremiumData.TargetPremiumOptionEnum.Combined
            End If
        End If

        ' Setting Checked raises the shared CheckedChanged handler, which shows the amount fields
        ' for that mode.
        Select Case toption
            Case TargetPremiumData.TargetPremiumOptionEnum.Disabled
                DisabledButton.Checked = True
            Case TargetPremiumData.TargetPremiumOptionEnum.Clients
                ClientsButton.Checked = True
            Case TargetPremiumData.TargetPremiumOptionEnum.Combined
                CombinedButton.Checked = True
        End Select
        ' The Decimal amounts are written as plain text. For example, 0 becomes "0", so the second
        ' field starts non-blank.
        cPremium.Text = mtpd.cPremium.ToString
        sPremium.Text = mtpd.sPremium.ToString
        tPremium.Text = mtpd.tPremium.ToString

        'get gradient
        'getcolorofprimarypanel
        Dim c1 As System.Drawing.Color
        Dim c2 As System.Drawing.Color
        Dim c3 As System.Drawing.Color = getBorderPixelColorOfImage()
        Dim c4 As System.Drawing.Color = getTopPixelColorOfImage()
        Dim c5 As System.Drawing.Color = getBottomPixelColorOfImage()
        ' The gradient runs between the top and bottom pixel colors of the current skin's panel
        ' caption image.
        c1 = c4
        c2 = c5
        setbackgroundimage(c1, c2)
    End Sub
    Private Sub setbackgroundimage(ByVal c1 As System.Drawing.Color, ByVal c2 As System.Drawing.Color)
        ' The bitmap uses the form's size at load time. The dialog is fixed-size, so the image is
        ' never rebuilt.
        Dim BackgroundImage As New System.Drawing.Bitmap(Me.Width, Me.Height, System.Drawing.Imaging.PixelFormat.Format32bppArgb)
        Dim backgroundGraphic As System.Drawing.Graphics = System.Drawing.Graphics.FromImage(BackgroundImage)
        ' The ForwardDiagonal brush goes from c2 (the caption's bottom color) at the top-left to
        ' c1 (its top color) at the bottom-right.
        backgroundGraphic.FillRectangle(New System.Drawing.Drawing2D.LinearGradientBrush(backgroundGraphic.VisibleClipBounds, c2, c1, System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal), backgroundGraphic.VisibleClipBounds)
        Me.BackgroundImage = BackgroundImage
    End Sub
    Private Function getTopPixelColorOfImage() As System.Drawing.Color
        Dim skin As DevExpress.Skins.Skin = DevExpress.Skins.CommonSkins.GetSkin(LookAndFeel)
        Dim sen As DevExpress.Skins.SkinElement = skin.Item(DevExpress.Skins.CommonSkins.SkinGroupPanelCaptionTop)
        Dim c As System.Drawing.Color
        ' Copies the first frame of the caption image into a Bitmap so GetPixel can read it. The
        ' Using block disposes the copy. The frame must be at least 4 pixels wide and 3 tall, or
        ' GetPixel throws.
        Using bmp As New System.Drawing.Bitmap(sen.Image.GetImages.Images(0))
            c = bmp.GetPixel(3, 2)
        End Using
        Return c
    End Function

    Private Function getBottomPixelColorOfImage() As System.Drawing.Color
        Dim skin As DevExpress.Skins.Skin = DevExpress.Skins.CommonSkins.GetSkin(LookAndFeel)
        Dim sen As DevExpress.Skins.SkinElement = skin.Item(DevExpress.Skins.CommonSkins.SkinGroupPanelCaptionTop)
        Dim c As System.Drawing.Color
        Using bmp As New System.Drawing.Bitmap(sen.Image.GetImages.Images(0))
            ' Samples two rows above the bottom edge, mirroring the top sample at row 2.
            c = bmp.GetPixel(3, bmp.Height - 2)
        End Using
        Return c
    End Function

    Private Function getBorderPixelColorOfImage() As System.Drawing.Color
        Dim skin As DevExpress.Skins.Skin = DevExpress.Skins.CommonSkins.GetSkin(LookAndFeel)
        Dim sen As DevExpress.Skins.SkinElement = skin.Item(DevExpress.Skins.CommonSkins.SkinGroupPanelCaptionRight)
        Dim c As System.Drawing.Color
        Using bmp As New System.Drawing.Bitmap(sen.Image.GetImages.Images(0))
            ' Reads the top-left pixel of the first frame of the caption's right-edge image.
            c = bmp.GetPixel(0, 0)
        End Using
        Return c
    End Function


End Class
