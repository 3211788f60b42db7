Partial Public Class Quote_Inputs_Universal
    Inherits DevExpress.XtraEditors.XtraUserControl

#Region "INPUTS CLASSES"
    ''' <summary>
    ''' Holds the settings for one pivot grid field; field is created with the object, and the other
    ''' members stay at their defaults until they are assigned.
    ''' </summary>
    Public Class uiPivotField
        Public field As New DevExpress.XtraPivotGrid.PivotGridField
        Public area As DevExpress.XtraPivotGrid.PivotArea
        Public caption As String
        Public fieldname As String
        Public name As String
    End Class
    ''' <summary>
    ''' Keeps uiInput objects in an array indexed directly by Tag, so Item(Tag) returns the entry
    ''' added under that Tag. Every slot from 0 to Max holds an object, even for tags that were
    ''' never added.
    ''' </summary>
    Public Class uiInputs
        Private mC() As uiInput
        ''' <summary>
        ''' Max starts at -1, so EnableAll and DisableAll do nothing until the first Add.
        ''' </summary>
        Private mMax As Integer = -1
        ''' <summary>
        ''' Sets both slots of each input's Enabled array, but leaves its Choices as they are.
        ''' </summary>
        Public Sub EnableAll()
            For i As Integer = 0 To mMax
                mC(i).Enabled(0) = True
                mC(i).Enabled(1) = True
            Next
        End Sub
        Public Sub DisableAll()
            For i As Integer = 0 To mMax
                mC(i).Enabled(0) = False
                mC(i).Enabled(1) = False
            Next
        End Sub
        ''' <summary>
        ''' Adding a Tag past the end grows the array to Tag + 1 slots and fills every gap with a
        ''' blank uiInput. For example, adding Tag 3 first creates slots 0 to 3, and 0 to 2 stay
        ''' empty. Adding a Tag that already exists reuses that object and overwrites only its text
        ''' and flags.
        ''' </summary>
        Public Sub Add(ByVal Tag As Integer, ByVal LabelText As String, ByVal FullText As String, ByVal Enabled As Boolean)
            If mC Is Nothing OrElse Tag > UBound(mC) Then
                ReDim Preserve mC(Tag)
            End If
            For i As Integer = 0 To UBound(mC)
                If mC(i) Is Nothing Then
                    mC(i) = New uiInput
                End If
            Next
            With mC(Tag)
                .Tag = Tag
                .LabelText = LabelText
                .Fulltext = FullText
                .Enabled(0) = Enabled
                .Enabled(1) = Enabled
            End With
            mMax = UBound(mC)
        End Sub
        ''' <summary>
        ''' Index is the Tag itself. An index above Max raises an out-of-range error rather than
        ''' returning Nothing.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal Index As Integer) As uiInput
            Get
                Return mC(Index)
            End Get
        End Property
        Public ReadOnly Property Min() As Integer
            Get
                Return 0
            End Get
        End Property
        Public ReadOnly Property Max() As Integer
            Get
                Return mMax
            End Get
        End Property
    End Class
    ''' <summary>
    ''' Choices uses the same tag-indexed, gap-filled array scheme as uiInputs. Each entry also
    ''' records a ParentTag.
    ''' </summary>
    Public Class Choices
        Private mC() As Choice
        Private mMax As Integer = -1
        ''' <summary>
        ''' As in uiInputs.Add, a repeated tag overwrites the existing Choice in place, and skipped
        ''' tags get blank Choice objects.
        ''' </summary>
        Public Sub Add(ByVal tag As Integer, ByVal parenttag As Integer, ByVal text As String, ByVal fulltext As String, ByVal enabled As Boolean)
            If mC Is Nothing OrElse tag > UBound(mC) Then
                ReDim Preserve mC(tag)
            End If
            For i As Integer = 0 To UBound(mC)
                If mC(i) Is Nothing Then
                    mC(i) = New Choice
                End If
            Next
            With mC(tag)
                .Tag = tag
                .ParentTag = parenttag
                .Text = text
                .Fulltext = fulltext
                .Enabled(0) = enabled
                .Enabled(1) = enabled
            End With
            mMax = UBound(mC)
        End Sub
        Default Public ReadOnly Property Item(ByVal Index As Integer) As Choice
            Get
                Return mC(Index)
            End Get
        End Property
        Public ReadOnly Property Min() As Integer
            Get
                Return 0
            End Get
        End Property
        Public ReadOnly Property Max() As Integer
            Get
                Return mMax
            End Get
        End Property
        Public Sub EnableAll()
            For i As Integer = 0 To mMax
                mC(i).Enabled(0) = True
                mC(i).Enabled(1) = True
            Next
        End Sub
        Public Sub DisableAll()
            For i As Integer = 0 To mMax
                mC(i).Enabled(0) = False
                mC(i).Enabled(1) = False
            Next
        End Sub
    End Class
    Public Class Choice
        Public Tag As Integer
        Public ParentTag As Integer
        Public Text As String = ""
        Public Fulltext As String = ""
        ''' <summary>
        ''' Enabled(1) declares two flags, indexes 0 and 1, and Add, EnableAll and DisableAll always
        ''' set both together.
        ''' </summary>
        Public Enabled(1) As Boolean
        Public Type As System.Type
        Public InGrid As Boolean
        Public InGridNth As Integer
    End Class
    Public Class uiInput
        Public Tag As Integer
        Public LabelText As String = ""
        Public Fulltext As String = ""
        ''' <summary>
        ''' The two Enabled flags are always set together by uiInputs.Add, EnableAll and DisableAll.
        ''' </summary>
        Public Enabled(1) As Boolean
        Public Choices As New Choices
        Public Type As System.Type
        Public PivotField As New uiPivotField
        Public InGrid As Boolean
        Public InGridStart As Integer
        Public InGridFinish As Integer
        Public InGridChoicesVisible As Integer
        Public InGridBaseWeight As Integer
        Public GridButton As DevExpress.XtraEditors.CheckButton
    End Class

#End Region

#Region "ENUMSTES"
    ''' <summary>
    ''' Members take the values 0, 1, 2 and so on in declaration order, so inserting or reordering a
    ''' member changes the number of every member after it.
    ''' </summary>
    Private Enum uiEnum
        Client
        Age
        Mmb
        Mlb
        State
        Partners
        AssociationDiscount
        CommonEmployerDiscount
        ProducerDiscount
        Sex
        Rateclass
        Mode
        BenefitPeriod
        Elim
        Inflation
        InflationType
        InflationTerm
        InflationOption
        HhcElimWaiver
        Nfo
        Survivorship
        Rop
        Lpo
        Security
        Hhc
        HhcPercent
        Alf
        Cash
        SharedCare
        Product
        Partnership
        JointWop
        BirthdayLast30Days
        Birthdate
    End Enum
    ''' <summary>
    ''' The same keys as uiEnum under the names of the option tabs, for indexing ui by tab.
    ''' </summary>
    Private Enum uiText
        ClientTab = uiEnum.Client
        Age1Tab = uiEnum.Age
        MaximumBenefitsMmbTab = uiEnum.Mmb
        MlbTab = uiEnum.Mlb
        PartnersTab = uiEnum.Partners
        AssociationDiscountTab = uiEnum.AssociationDiscount
        CommonEmployerDiscountTab = uiEnum.CommonEmployerDiscount
        ProducerDiscountTab = uiEnum.ProducerDiscount
        SexTab = uiEnum.Sex
        RateclassTab = uiEnum.Rateclass
        ModeTab = uiEnum.Mode
        Bene = uiEnum.BenefitPeriod
        Elim = uiEnum.Elim
        InflationTab = uiEnum.Inflation
        InflationTypeTab = uiEnum.InflationType
        InflationTermTab = uiEnum.InflationTerm
        InflationOptionTab = uiEnum.InflationOption
        HhcElimWaiverTab = uiEnum.HhcElimWaiver
        NfoTab = uiEnum.Nfo
        SpouseSurvivorshipTab = uiEnum.Survivorship
        RopTab = uiEnum.Rop
        LpoTab = uiEnum.Lpo
        SpouseSecurityTab = uiEnum.Security
        HhcProfTab = uiEnum.Hhc
        HhcTab = uiEnum.HhcPercent
        AlfTab = uiEnum.Alf
        CashTab = uiEnum.Cash
        SpouseSharedCareTab = uiEnum.SharedCare
        PartnershipTab = uiEnum.Partnership
        SpouseWaiverTab = uiEnum.JointWop
    End Enum
#End Region

#Region "mmb mlb"
#End Region



#Region "Events"

    Public Enum PickMmbSortOrder
        MMB
        MLB
        YEARS
    End Enum
    Public Delegate Sub SetAutoScrollPositionDelegate(ByVal sender As System.Windows.Forms.ScrollableControl, ByVal p As System.Drawing.Point)

    ''' <summary>
    ''' Turns the cursor position into a grid cell and the cell into a trial amount, then prices
    ''' that amount. For example, with ColumnWidth 60, ItemHeight 16 and the cursor at (130, 40),
    ''' the cell is column 3, row 3. In an MMB list that gives 3*1000 + 2*100 = 3200. In an MLB list
    ''' it gives 3*50000 + 2*5000 = 160000.
    ''' </summary>
    Private Sub cMmbListbox_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles cMmbListbox.MouseMove, cMlbListbox.MouseMove, sMmbListbox.MouseMove, sMlbListbox.MouseMove
        MyBase.OnMouseMove(e)
        Dim column As Integer
        Dim c As DevExpress.XtraEditors.ListBoxControl = sender
        ' The list's Tag selects the q entry that is priced, so every hooked list must carry a Tag
        ' that is a valid index into q.
        Dim i As Integer = c.Tag
        Dim InMmbMlb As Boolean

        column = Int(e.X / c.ColumnWidth) + 1
        Dim row As Integer = Int(e.Y / c.ItemHeight) + 1

        Dim fakeMlb As Decimal = 0
        Dim fakeMmb As Decimal = 0
        Dim mytest As Decimal = -1


        ' Only the two Mmb lists vary the monthly amount and keep q(i).Mlb. The Mlb lists do the
        ' reverse.
        If c.Name = "cMmbListbox" OrElse c.Name = "sMmbListbox" Then
            InMmbMlb = True
        Else
            InMmbMlb = False
        End If

        If InMmbMlb Then
            fakeMmb = column * 1000 + (row - 1) * MMBINC
            fakeMlb = q(i).Mlb
            mytest = fakeMmb
        Else
            fakeMmb = q(i).Mmb
            fakeMlb = column * 50000 + (row - 1) * MLBINC
            mytest = fakeMlb
        End If

        Dim p As System.Drawing.Point
        ' The popup normally sits 15 px right of and 28 px below the cursor. When it would
        ' overflow the hovered list's width or height, it is flipped left and/or above. The point is
        ' mapped through screen coordinates into the popup parent's client space.
        p = YearsPopup.Parent.PointToClient(c.PointToScreen(New System.Drawing.Point(e.X + 15, e.Y + 28)))
        If p.X + YearsPopup.Width > c.Width AndAlso p.Y + YearsPopup.Height > c.Height Then
            p = YearsPopup.Parent.PointToClient(c.PointToScreen(New System.Drawing.Point(e.X - YearsPopup.Width, e.Y - YearsPopup.Height - 20)))
        ElseIf p.X + YearsPopup.Width > c.Width Then
            p = YearsPopup.Parent.PointToClient(c.PointToScreen(New System.Drawing.Point(e.X - YearsPopup.Width, e.Y + 28)))
        ElseIf p.Y + YearsPopup.Height > c.Height Then
            p = YearsPopup.Parent.PointToClient(c.PointToScreen(New System.Drawing.Point(e.X + 15, e.Y - YearsPopup.Height - 20)))
        End If

        YearsPopup.Location = p
        cMmbListbox.Invalidate()
        cMmbContainer.Invalidate()
        ' The popup has already moved above. Only the costly premium calculation is skipped when
        ' the amount has not changed.
        If mmbmlbmousemove = mytest Or mmbmlbmousemove = mytest Then Exit Sub
        ' Years is the lifetime amount divided by the monthly amount, in months, then divided by
        ' 12. For example, 160000 / 3200 = 50 months, which is about 4.17 years.
        Dim years As Decimal = (fakeMlb / fakeMmb) / 12
        Dim isGreaterThan150 As Boolean
        isGreaterThan150 = v(0).BenefitPeriod = MoORateEngine.Enums.BenefitPeriod.UseMLB
        ' When the benefit period is not UseMLB, any MMB of 1500 or more is shown without the
        ' years or upper-limit checks. Otherwise the amount is hidden if the MMB is outside 1500
        ' to 10000 or the years are outside THEMIN to THEMAX.
        If Not isGreaterThan150 AndAlso fakeMmb >= MMBMIN Then
        ElseIf fakeMmb < MMBMIN OrElse fakeMmb > MMBMAX OrElse years < THEMIN OrElse years > THEMAX Then
            GoTo hide
        End If
        ' The cache is updated only for amounts that are shown. Hidden ones reset it to -1 at
        ' hide.
        mmbmlbmousemove = mytest

        YearsPopupYearsLabel.Text = Format(years, "0.00") & " Years"

        ' The trial amounts go into a separate Inputs object filled from q(i), so q(i)'s own Mmb
        ' and Mlb are never assigned here.
        Dim tempI As New MoORateEngine.Inputs
        tempI.Copy(q(i))
        tempI.Mmb = fakeMmb
        tempI.Mlb = fakeMlb
        Dim tempO As MoORateEngine.Outputs = re.Calculate(tempI, False)
        YearsPopupPremiumLabel.Text = Format(tempO.Total.Modal, "$ #,##0.00")

        ' Both labels are centered in a common width starting at x = 6. The years label is counted
        ' only in UseMLB mode, where it is visible. For example, with a premium width of 80 and a
        ' years width of 100, the premium label sits at 16 and the years label at 6.
        Dim w As Integer
        w = YearsPopupPremiumLabel.Width
        If isGreaterThan150 Then
            If YearsPopupYearsLabel.Width > w Then
                w = YearsPopupYearsLabel.Width
            End If
        End If
        YearsPopupPremiumLabel.Left = 6 + (w - YearsPopupPremiumLabel.Width) / 2
        YearsPopupYearsLabel.Left = 6 + (w - YearsPopupYearsLabel.Width) / 2
        tempI = Nothing
        tempO = Nothing
        YearsPopup.BringToFront()
        YearsPopupYearsLabel.Invalidate()
        YearsPopupPremiumLabel.Invalidate()
        YearsPopup.Invalidate()
        YearsPopup.Visible = True
        Exit Sub
hide:
        mmbmlbmousemove = -1
        YearsPopup.Visible = False
    End Sub


    ''' <summary>
    ''' Hides the popup and clears the cache, so re-entering the same cell recalculates and shows it
    ''' again.
    ''' </summary>
    Private Sub cMmbListbox_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles cMmbListbox.MouseLeave, cMlbListbox.MouseLeave, sMmbListbox.MouseLeave, sMlbListbox.MouseLeave
        YearsPopup.Visible = False
        mmbmlbmousemove = -1
    End Sub

    Private Sub cMmbListbox_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles cMmbListbox.MouseEnter, cMlbListbox.MouseEnter, sMmbListbox.MouseEnter, sMlbListbox.MouseEnter
        Dim a As DevExpress.XtraEditors.ListBoxControl
        a = sender

        ' The popup is reparented into the hovered list's container so it can appear over
        ' whichever of the four lists is active.
        YearsPopup.Parent = a.Parent
        mmbmlbmousemove = -1
        ' In UseMLB mode there are two lines, with the years label above the premium at Top 18.
        ' Otherwise only the premium shows, at Top 4.
        If v(0).BenefitPeriod = MoORateEngine.Enums.BenefitPeriod.UseMLB Then
            YearsPopupYearsLabel.Visible = True
            YearsPopupPremiumLabel.Top = 18
        Else
            YearsPopupYearsLabel.Visible = False
            YearsPopupPremiumLabel.Top = 4
        End If
        YearsPopup.Visible = False
    End Sub
    ''' <summary>
    ''' Opens the inflation picker on q(0) and q(1). On OK, it writes the picked term and option
    ''' back and recalculates once, after init has been lowered again.
    ''' </summary>
    Private Sub SimpleButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InflationPickerButtonCustom.Click, InflationPickerButtonSecure.Click
        Using p As New Quote_Inflation_Picker With {.re = re, .ci = q(0), .si = q(1)}
            Cursor.Current = Cursors.WaitCursor
            p.ShowDialog()
            If p.DialogResult = System.Windows.Forms.DialogResult.OK Then
                init += 1
                ' Secure stores one combined inflation value built by getInflation from the
                ' current type, term and option. Other products set term and option separately.
                Select Case q(0).Product
                    Case MoORateEngine.Enums.Product.Secure
                        setInflation(0, q(0).getInflation(q(0).InflationType, p.cPickedTerm, p.cPickedOption))
                        If qt = MoORateEngine.Enums.QuoteType.Two Then
                            setInflation(1, q(1).getInflation(q(1).InflationType, p.sPickedTerm, p.sPickedOption))
                        Else
                            setInflation(1, q(1).getInflation(q(1).InflationType, p.cPickedTerm, p.cPickedOption))
                        End If
                    Case Else
                        setInflationTerm(0, p.cPickedTerm)
                        setInflationOption(0, p.cPickedOption)
                        ' For a single quote, slot 1 gets the picks made for slot 0, so both slots
                        ' hold the same term and option.
                        If qt = MoORateEngine.Enums.QuoteType.Two Then
                            setInflationTerm(1, p.sPickedTerm)
                            setInflationOption(1, p.sPickedOption)
                        Else
                            setInflationTerm(1, p.cPickedTerm)
                            setInflationOption(1, p.cPickedOption)
                        End If
                End Select
                init -= 1
                Call recalc()
            End If
        End Using
    End Sub

#End Region


End Class
