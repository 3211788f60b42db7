Imports Microsoft.VisualBasic.FileIO
Imports System.Configuration.ConfigurationManager
Imports DevExpress
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraEditors
Imports DevExpress.XtraPrinting
Imports DevExpress.Utils.Menu
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraEditors.ViewInfo
Imports DevExpress.XtraPivotGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.BandedGrid
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo
Imports DevExpress.XtraTreeList
Imports MoBLL = MoGlobal.BenefitLimitationsBLL
Imports MoORateEngine
Imports MoORateEngine.Enums
Imports MoAgentToolbox

Partial Public Class Quote_Inputs_Universal
    Inherits DevExpress.XtraEditors.XtraUserControl

    ''' <summary>
    ''' Colours the birthdate box, the age popup and the attained-age box for the client (index 0)
    ''' and the spouse (index 1). Green means the age worked out from q(cs).Birthdate matches
    ''' q(cs).Age, pink means it does not, and the default colours come back when no birthdate is
    ''' entered.
    ''' </summary>
    Private Sub validateBirthdateAge()
        Dim okay As Color = Color.FromArgb(192, 255, 192)
        Dim bAD As Color = Color.FromArgb(255, 192, 192)
        ' The three control arrays are parallel: slot 0 holds the client's controls and slot 1 the
        ' spouse's, the same index as q(cs), so one loop handles both people.
        Dim birthdate(1) As ButtonEdit
        Dim containeredit(1) As PopupContainerEdit
        Dim age(1) As TextEdit
        birthdate(0) = cBirthdate
        birthdate(1) = sBirthdate
        containeredit(0) = cAgeContainerEdit
        containeredit(1) = sAgeContainerEdit
        age(0) = cAgeAttained
        age(1) = sAgeAttained
        For cs As Integer = 0 To 1
            ' Nothing, blank or whitespace-only text and the "Optional" placeholder all count as
            ' no birthdate, so no age check is done for that person.
            If q(cs).Birthdate Is Nothing OrElse q(cs).Birthdate.Trim = "" OrElse q(cs).Birthdate.Trim = "Optional" Then
                birthdate(cs).BackColor = Color.FromKnownColor(KnownColor.Window)
                containeredit(cs).BackColor = Color.FromKnownColor(KnownColor.Window)
                age(cs).BackColor = Color.FromKnownColor(KnownColor.LightGoldenrodYellow)
            Else
                Dim bDate As DateTime
                ' Assigning Text to a DateTime uses VB's implicit string-to-date conversion, so
                ' text that cannot be parsed throws here and the birthdate box turns pink.
                Try
                    bDate = birthdate(cs).Text
                Catch ex As Exception
                    birthdate(cs).BackColor = bAD
                End Try
                ' When BirthdayLast30Days is Yes, the stated age is checked against
                ' getCurrentAge30DaysAgo instead of getCurrentAge. The check compares text: the
                ' helper's result must equal q(cs).Age.ToString, so an age of 45 must come back as
                ' "45".
                If q(cs).BirthdayLast30Days = BirthdayLast30Days.Yes Then
                    If getCurrentAge30DaysAgo(q(cs).Birthdate) <> q(cs).Age.ToString Then
                        birthdate(cs).BackColor = bAD
                        containeredit(cs).BackColor = bAD
                        age(cs).BackColor = bAD
                    Else
                        birthdate(cs).BackColor = okay
                        containeredit(cs).BackColor = okay
                        age(cs).BackColor = okay
                    End If
                Else
                    If getCurrentAge(q(cs).Birthdate) <> q(cs).Age.ToString Then
                        birthdate(cs).BackColor = bAD
                        containeredit(cs).BackColor = bAD
                        age(cs).BackColor = bAD
                    Else
                        birthdate(cs).BackColor = okay
                        containeredit(cs).BackColor = okay
                        age(cs).BackColor = okay
                    End If
                End If
            End If
        Next
    End Sub

    ''' <summary>
    ''' Stores one option value v in gq(cs), with n choosing the property, so callers can set any
    ''' input by looping over uiEnum. Birthdate has no integer form, so that case does nothing.
    ''' </summary>
    Private Sub setNthInput(cs As Integer, n As uiEnum, v As Integer)
        Select Case n
            Case uiEnum.Client : gq(cs).Client = v
            Case uiEnum.Age : gq(cs).Age = v
            Case uiEnum.Alf : gq(cs).AlfOption = v
            Case uiEnum.BenefitPeriod : gq(cs).BenefitPeriod = v
            Case uiEnum.Birthdate
            Case uiEnum.BirthdayLast30Days : gq(cs).BirthdayLast30Days = v
            Case uiEnum.Cash : gq(cs).Cash = v
            Case uiEnum.Elim : gq(cs).Elim = v
            Case uiEnum.AssociationDiscount : gq(cs).AssociationDiscount = v
            Case uiEnum.CommonEmployerDiscount : gq(cs).CommonEmployerDiscount = v
            Case uiEnum.ProducerDiscount : gq(cs).ProducerDiscount = v
            Case uiEnum.HhcPercent : gq(cs).HhcOption = v
            Case uiEnum.Inflation : gq(cs).Inflation = v
            Case uiEnum.InflationType : gq(cs).InflationType = v
            Case uiEnum.InflationTerm : gq(cs).InflationTerm = v
            Case uiEnum.InflationOption : gq(cs).InflationOption = v
            Case uiEnum.Partners : gq(cs).Partners = v
            ' Mlb and Mmb arrive as choice indexes and are stored as amounts, index * increment +
            ' minimum. getNthInput reverses this.
            Case uiEnum.Mlb : gq(cs).Mlb = v * MLBINC + MLBMIN
            Case uiEnum.Mmb : gq(cs).Mmb = v * MMBINC + MMBMIN
            Case uiEnum.Mode : gq(cs).Mode = v
            Case uiEnum.Nfo : gq(cs).Nfo = v
            Case uiEnum.Partnership : gq(cs).Partnership = v
            Case uiEnum.Product : gq(cs).Product = v
            Case uiEnum.Hhc : gq(cs).Hhc = v
            Case uiEnum.Sex : gq(cs).Sex = v
            Case uiEnum.Rateclass : gq(cs).Rateclass = v
            Case uiEnum.Rop : gq(cs).Rop = v
            Case uiEnum.Lpo : gq(cs).Lpo = v
            Case uiEnum.Security : gq(cs).Security = v
            Case uiEnum.SharedCare : gq(cs).SharedCare = v
            Case uiEnum.Survivorship : gq(cs).Survivorship = v
            Case uiEnum.JointWop : gq(cs).JointWop = v
            Case uiEnum.State : gq(cs).State = v
            Case uiEnum.HhcElimWaiver : gq(cs).HhcElimWaiver = v
        End Select
    End Sub

    ''' <summary>
    ''' Pushes a value into the on-screen control through the matching setXxx helper. For shared
    ''' options, a change made on the client (cs = 0) is copied to the spouse as well. Age,
    ''' BirthdayLast30Days, Partners, Product, Sex and State only ever change the given person, and
    ''' a change on the spouse never reaches the client. Client and Birthdate do nothing.
    ''' </summary>
    Private Sub setControl(cs As Integer, n As uiEnum, v As Integer)
        Select Case n
            Case uiEnum.Client
            Case uiEnum.Age : setAge(cs, v)
            Case uiEnum.Alf : setAlfOption(cs, v) : If cs = 0 Then setAlfOption(1, v)
            Case uiEnum.BenefitPeriod : setBenefitPeriod(cs, v) : If cs = 0 Then setBenefitPeriod(1, v)
            Case uiEnum.Birthdate
            Case uiEnum.BirthdayLast30Days : setBirthdayLast30Days(cs, v)
            Case uiEnum.Cash : setCash(cs, v) : If cs = 0 Then setCash(1, v)
            Case uiEnum.Elim : setElim(cs, v) : If cs = 0 Then setElim(1, v)
            Case uiEnum.AssociationDiscount : setAssociationDiscount(cs, v) : If cs = 0 Then setAssociationDiscount(1, v)
            Case uiEnum.CommonEmployerDiscount : setCommonEmployerDiscount(cs, v) : If cs = 0 Then setCommonEmployerDiscount(1, v)
            Case uiEnum.ProducerDiscount : setProducerDiscount(cs, v) : If cs = 0 Then setProducerDiscount(1, v)
            Case uiEnum.HhcPercent : setHhcOption(cs, v) : If cs = 0 Then setHhcOption(1, v)
            Case uiEnum.Inflation : setInflation(cs, v) : If cs = 0 Then setInflation(1, v)
            Case uiEnum.InflationType : setInflationType(cs, v) : If cs = 0 Then setInflationType(1, v)
            Case uiEnum.InflationTerm : setInflationTerm(cs, v) : If cs = 0 Then setInflationTerm(1, v)
            Case uiEnum.InflationOption : setInflationOption(cs, v) : If cs = 0 Then setInflationOption(1, v)
            Case uiEnum.Partners : setPartners(cs, v)
            ' Same index-to-amount conversion as setNthInput, done once for each person it is
            ' applied to.
            Case uiEnum.Mlb : setMlb(cs, v * MLBINC + MLBMIN) : If cs = 0 Then setMlb(1, v * MLBINC + MLBMIN)
            Case uiEnum.Mmb : setMmb(cs, v * MMBINC + MMBMIN) : If cs = 0 Then setMmb(1, v * MMBINC + MMBMIN)
            Case uiEnum.Mode : setMode(cs, v) : If cs = 0 Then setMode(1, v)
            Case uiEnum.Nfo : setNfo(cs, v) : If cs = 0 Then setNfo(1, v)
            Case uiEnum.Partnership : setPartnership(cs, v) : If cs = 0 Then setPartnership(1, v)
            Case uiEnum.Product : setProduct(cs, v)
            Case uiEnum.Hhc : setHhc(cs, v) : If cs = 0 Then setHhc(1, v)
            Case uiEnum.Sex : setSex(cs, v)
            Case uiEnum.Rateclass : setRateclass(cs, v) : If cs = 0 Then setRateclass(1, v)
            Case uiEnum.Rop : setRop(cs, v) : If cs = 0 Then setRop(1, v)
            Case uiEnum.Lpo : setLpo(cs, v) : If cs = 0 Then setLpo(1, v)
            Case uiEnum.Security : setSecurity(cs, v) : If cs = 0 Then setSecurity(1, v)
            Case uiEnum.SharedCare : setSharedCare(cs, v) : If cs = 0 Then setSharedCare(1, v)
            Case uiEnum.Survivorship : setSurvivorship(cs, v) : If cs = 0 Then setSurvivorship(1, v)
            Case uiEnum.JointWop : setJointWop(cs, v) : If cs = 0 Then setJointWop(1, v)
            Case uiEnum.State : setState(cs, v)
            Case uiEnum.HhcElimWaiver : setHhcElimWaiver(cs, v) : If cs = 0 Then setHhcElimWaiver(1, v)
        End Select
    End Sub

    ''' <summary>
    ''' Reverse of setNthInput: reads the property picked by n from inp and returns it as an
    ''' Integer. The first assignment means any uiEnum value without a case returns 0.
    ''' </summary>
    Private Function getNthInput(cs As Integer, inp As Inputs, n As uiEnum) As Integer
        getNthInput = 0
        Select Case n
            Case uiEnum.Client : Return inp.Client
            Case uiEnum.Age : Return inp.Age
            Case uiEnum.Alf : Return inp.AlfOption
            Case uiEnum.BenefitPeriod : Return inp.BenefitPeriod
            Case uiEnum.Birthdate : Return 0
            Case uiEnum.BirthdayLast30Days : Return inp.BirthdayLast30Days
            Case uiEnum.Cash : Return inp.Cash
            Case uiEnum.Elim : Return inp.Elim
            Case uiEnum.AssociationDiscount : Return inp.AssociationDiscount
            Case uiEnum.CommonEmployerDiscount : Return inp.CommonEmployerDiscount
            Case uiEnum.ProducerDiscount : Return inp.ProducerDiscount
            Case uiEnum.HhcPercent : Return inp.HhcOption
            Case uiEnum.Inflation : Return inp.Inflation
            Case uiEnum.InflationType : Return inp.InflationType
            Case uiEnum.InflationTerm : Return inp.InflationTerm
            Case uiEnum.InflationOption : Return inp.InflationOption
            Case uiEnum.Partners : Return inp.Partners
            ' Converts the amount back to a choice index. For example, Mlb 75000 gives (75000 -
            ' 50000) / 5000 = 5 and Mmb 2000 gives (2000 - 1500) / 100 = 5. CInt rounds a result
            ' that falls between two indexes to the nearest whole number.
            Case uiEnum.Mlb : Return CInt((inp.Mlb - MLBMIN) / MLBINC)
            Case uiEnum.Mmb : Return CInt((inp.Mmb - MMBMIN) / MMBINC)
            Case uiEnum.Mode : Return inp.Mode
            Case uiEnum.Nfo : Return inp.Nfo
            Case uiEnum.Partnership : Return inp.Partnership
            Case uiEnum.Product : Return inp.Product
            Case uiEnum.Hhc : Return inp.Hhc
            Case uiEnum.Sex : Return inp.Sex
            Case uiEnum.Rateclass : Return inp.Rateclass
            Case uiEnum.Rop : Return inp.Rop
            Case uiEnum.Lpo : Return inp.Lpo
            Case uiEnum.Security : Return inp.Security
            Case uiEnum.SharedCare : Return inp.SharedCare
            Case uiEnum.Survivorship : Return inp.Survivorship
            Case uiEnum.JointWop : Return inp.JointWop
            Case uiEnum.State : Return inp.State
            Case uiEnum.HhcElimWaiver : Return inp.HhcElimWaiver
        End Select
    End Function

    ''' <summary>
    ''' Sets each option's grid toggle image: 2 when its pivot field is in the column area, 1 in the
    ''' row area, 0 when the option is not in the grid. An in-grid field in any other area keeps its
    ''' current image. GridButton is only checked for Nothing on options that are not in the grid.
    ''' </summary>
    Private Sub fixgridbuttons()
        For n As Integer = ui.Min To ui.Max
            If ui(n).InGrid Then
                If ui(n).PivotField.field.Area = PivotArea.ColumnArea Then
                    ui(n).GridButton.ImageIndex = 2
                End If
                If ui(n).PivotField.field.Area = PivotArea.RowArea Then
                    ui(n).GridButton.ImageIndex = 1
                End If
            Else
                If ui(n).GridButton IsNot Nothing Then
                    ui(n).GridButton.ImageIndex = 0
                End If
            End If
        Next
    End Sub

    ''' <summary>
    ''' Rebuilds the pivot fields and the columns of the backing table dt from the options marked
    ''' InGrid, then calls recalcInGridWeights. While init &gt; 0 it returns before clearing
    ''' NeedToBuildGrid, so a pending rebuild stays flagged.
    ''' </summary>
    Public Sub buildGrid()
        If init > 0 Then Return

        NeedToBuildGrid = False

        With PivotGridControl1
            .SuspendLayout()
        End With
        ' The progress bar moves one step at a time. Its Maximum is set in recalcInGridWeights.
        gridProgress.Properties.Step = 1
        gridProgress.Properties.PercentView = True
        gridProgress.Properties.Minimum = 0

        ' When the monthly maximum benefit is in the grid, its label and every choice text are
        ' rewritten to also show derived amounts, one for each included combination of a cash
        ' choice and an HHC choice.
        If ui(uiEnum.Mmb).InGrid Then
            ' MmbUi is indexed by cash choice and CashUi by HHC choice. The multipliers are 0, 0.3
            ' and 0.4 for cash and 1, 0.75 and 0.5 for HHC.
            Dim MmbUi(2), CashUi(2) As Boolean, CashMultX(2), HhcMultX(2) As Decimal
            CashMultX(0) = 0
            CashMultX(1) = 0.3
            CashMultX(2) = 0.4
            For n As Integer = 0 To 2
                ' A cash choice is included only when Cash is itself in the grid and that choice
                ' is enabled for the client (Enabled(0)). HHC choices follow the same rule below.
                If ui(uiEnum.Cash).InGrid AndAlso ui(uiEnum.Cash).Choices(n).Enabled(0) Then
                    MmbUi(n) = True
                End If
            Next
            HhcMultX(0) = 1
            HhcMultX(1) = 0.75
            HhcMultX(2) = 0.5
            For n As Integer = 0 To 2
                If ui(uiEnum.Hhc).InGrid AndAlso ui(uiEnum.Hhc).Choices(n).Enabled(0) Then
                    CashUi(n) = True
                End If
            Next
            ' The client's own Cash and HhcOption are always included, and so are the spouse's
            ' when Client is in the grid on a two-person quote. These values are used directly as
            ' indexes, so they must lie between 0 and 2.
            MmbUi(q(0).Cash) = True
            CashUi(q(0).HhcOption) = True
            If ui(uiEnum.Client).InGrid AndAlso qt = QuoteType.Two Then
                MmbUi(q(1).Cash) = True
                CashUi(q(1).HhcOption) = True
            End If

            Dim label As String
            Dim first As Boolean
            ' The label becomes "Monthly / Cash " followed by the text of each included cash
            ' choice, joined with " / ". With choices 0 and 2 included, that is "Monthly / Cash "
            ' & Choices(0).Text & " / " & Choices(2).Text.
            label = "Monthly"
            label &= " / Cash "
            first = True
            For m As Integer = 0 To 2
                If MmbUi(m) Then
                    If first Then
                        first = False
                    Else
                        label &= " / "
                    End If
                    label &= ui(uiEnum.Cash).Choices(m).Text
                End If
            Next

            ui(uiEnum.Mmb).LabelText = label
            ui(uiEnum.Mmb).Fulltext = label

            ' Each choice text is the base amount followed by one figure per included pair, in
            ' cash-major order: base * cash multiplier * HHC multiplier, capped at $2,400. A base
            ' of $3,000 with cash choice 1 and HHC choice 0 gives "$3,000 / $900". A base of
            ' $10,000 with cash choice 2 gives 4000, shown as "$2,400". Cash choice 0 always shows
            ' "$0".
            For n As Integer = ui(uiEnum.Mmb).Choices.Min To ui(uiEnum.Mmb).Choices.Max
                label = Format$((n * MMBINC + MMBMIN), "$#,##0")
                For cash As Integer = 0 To 2
                    For hhc As Integer = 0 To 2
                        If MmbUi(cash) And CashUi(hhc) Then
                            Dim d As Decimal
                            d = (n * MMBINC + MMBMIN) * CashMultX(cash) * HhcMultX(hhc)
                            label &= " / " & Format$(Math.Min(2400D, d), "$#,##0")
                        End If
                    Next
                Next
                ui(uiEnum.Mmb).Choices(n).Text = label
                ui(uiEnum.Mmb).Choices(n).Fulltext = label
            Next
        End If


        ' The fields, FieldnameHash and dt (its rows and its columns) are all rebuilt from
        ' scratch. As a result, Mmb's column takes the label rewritten just above.
        Me.PivotGridControl1.Fields.Clear()
        FieldnameHash.Clear()

        dt.Clear()
        dt.Columns.Clear()
        Dim cols As New Collection

        ' The fixed columns come first: premium, error code and the client/spouse value.
        ' TotalField is always the first pivot field.
        cols.Add(New DataColumn("Premium", GetType(Decimal)))
        cols.Add(New DataColumn("ErrorCode", GetType(Integer)))
        cols.Add(New DataColumn("ClientSpouseEnum", GetType(Integer)))

        PivotGridControl1.Fields.Add(TotalField)

        ' Each in-grid option gets three columns named from its LabelText: the display text,
        ' "<label>Enum" with its integer value, and "<label>Sort", which drives SortBySummaryInfo.
        ' FieldnameHash maps "<label>Enum" back to the ui index so recalcInGridWeights can
        ' identify fields by caption. The last ui entry is never given a column by this loop.
        For n As Integer = ui.Min To ui.Max - 1
            If ui(n).InGrid Then
                cols.Add(New DataColumn(ui(n).LabelText, GetType(String)))
                cols.Add(New DataColumn(ui(n).LabelText & "Enum", GetType(Integer)))
                cols.Add(New DataColumn(ui(n).LabelText & "Sort", GetType(Integer)))
                FieldnameHash.Add(ui(n).LabelText & "Enum", n)
                ui(n).PivotField.field.FieldName = ui(n).LabelText
                ui(n).PivotField.field.Caption = ui(n).LabelText
                ui(n).PivotField.field.SortBySummaryInfo.FieldName = ui(n).LabelText & "Sort"
                PivotGridControl1.Fields.Add(ui(n).PivotField.field)
            End If
        Next

        ' Columns are gathered in a Collection first, then added to dt in the same order.
        For Each cc As DataColumn In cols
            dt.Columns.Add(cc)
        Next

        With PivotGridControl1
            .ResumeLayout(True)
        End With
        PivotGridControl1.Refresh()

        ' The weights read the grid's cell layout, so they are worked out only after layout
        ' resumes and the grid refreshes.
        recalcInGridWeights()
    End Sub

    ''' <summary>
    ''' For each in-grid option, marks which choices are shown, numbers them 0, 1, 2… in InGridNth
    ''' and stores the count. The progress Maximum becomes the product of the counts, so 3 and 4
    ''' visible choices give 12. Each option then gets a place-value weight within its axis. For
    ''' column fields A (2 visible) and then B (3 visible), B gets 1 and A gets 3, so A's InGridNth
    ''' * 3 + B's InGridNth numbers the six combinations 0 to 5. Row fields are weighted on their
    ''' own.
    ''' </summary>
    Private Sub recalcInGridWeights()
        maxlevels = 0
        gridProgress.Properties.Maximum = 1
        For n As Integer = ui.Min To ui.Max - 1
            If ui(n).InGrid Then
                maxlevels += 1
                ui(n).InGridStart = ui(n).Choices.Min
                ui(n).InGridFinish = ui(n).Choices.Max
                Dim countvisible As Integer = 0
                For x As Integer = ui(n).Choices.Min To ui(n).Choices.Max
                    Dim y As Integer = x
                    ' Inflation choices are visited through aInflationOrder, so their InGridNth
                    ' numbering follows that order rather than index order.
                    If n = uiEnum.Inflation Then
                        y = aInflationOrder(x)
                    End If
                    ' Each choice starts out of the grid, so a choice disabled for both people
                    ' stays out.
                    ui(n).Choices(y).InGrid = False
                    If ui(n).Choices(y).Enabled(0) Or ui(n).Choices(y).Enabled(1) Then
                        Dim filteredOut As Boolean = False
                        Dim z As Integer = 0
                        ' A choice counts as filtered out when its Text equals, as a string, any
                        ' value in the pivot field's FilterValues. With no filter values, every
                        ' enabled choice is shown.
                        While Not filteredOut And z <= ui(n).PivotField.field.FilterValues.Count - 1
                            If ui(n).PivotField.field.FilterValues.Values(z).ToString = ui(n).Choices(y).Text Then
                                filteredOut = True
                            End If
                            z += 1
                        End While

                        If Not filteredOut Then
                            ui(n).Choices(y).InGridNth = countvisible
                            countvisible += 1
                        End If
                        ui(n).Choices(y).InGrid = Not filteredOut

                    End If
                Next
                ui(n).InGridChoicesVisible = countvisible
                ' An in-grid option with no visible choices drives the Maximum to 0.
                gridProgress.Properties.Maximum *= countvisible
            Else
                ' A value of -1 marks an option that is not in the grid.
                ui(n).InGridStart = -1
                ui(n).InGridFinish = -1
            End If
        Next
        ' Every weight is reset, including the last ui entry. Fields missing from cell (0, 0)'s
        ' column and row lists keep a weight of 0.
        For n As Integer = ui.Min To ui.Max
            ui(n).InGridBaseWeight = 0
        Next

        'compute inGridBaseWeights by values in Cells collection instead
        'of by Fields collections' order, because pivotgridfield order can change when
        'filtered-out fields are tuned off and back on.
        Dim gridcells As PivotGridCells = PivotGridControl1.Cells
        Dim colfields As PivotGridField() = gridcells.GetCellInfo(0, 0).GetColumnFields
        Dim rowfields As PivotGridField() = gridcells.GetCellInfo(0, 0).GetRowFields
        Dim accumulator As Integer
        Dim nn As uiEnum
        Dim mm As uiEnum

        accumulator = 1
        For n As Integer = colfields.Length - 1 To 0 Step -1
            ' Finding the ui index relies on each caption equalling LabelText, as set in
            ' buildGrid. Fields are walked from the innermost one outward, so the last field gets
            ' weight 1.
            nn = FieldnameHash(colfields(n).Caption & "Enum")
            'assign
            ui(nn).InGridBaseWeight = accumulator
            accumulator *= ui(nn).InGridChoicesVisible
        Next
        accumulator = 1
        For n As Integer = rowfields.Length - 1 To 0 Step -1
            mm = FieldnameHash(rowfields(n).Caption & "Enum")
            ui(mm).InGridBaseWeight = accumulator
            accumulator *= ui(mm).InGridChoicesVisible
        Next
    End Sub

    ''' <summary>
    ''' Returns the position of i in aInflationOrder. The For loop variable is the function's return
    ''' value, so Exit For leaves it on the match. If nothing matches, the loop runs out and the
    ''' result is Choices.Max + 1.
    ''' </summary>
    Private Function getInflationOrder(i As Inflation) As Integer
        For getInflationOrder = ui(uiEnum.Inflation).Choices.Min To ui(uiEnum.Inflation).Choices.Max
            If aInflationOrder(getInflationOrder) = i Then Exit For
        Next
    End Function
End Class
