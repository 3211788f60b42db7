Option Strict Off
Option Explicit On

Imports MoORateEngine
Imports MoORateEngine.Enums

Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraGrid.Views
Imports DevExpress.XtraPivotGrid
Imports DevExpress.Data
Imports DevExpress.XtraPrinting
Imports System.IO

Imports System.ComponentModel


Partial Public Class Quote_Inputs_Universal
    Inherits DevExpress.XtraEditors.XtraUserControl

    ''' <summary>
    ''' Writes the pivot grid to a temporary .xlsx file and opens that file with whatever
    ''' application the shell has registered for the extension. A failure in either step is caught
    ''' and reported to the user in a message box.
    ''' </summary>
    Private Sub launchExcelWithGridData()
        Dim fName As String
        Dim oProcessInfo As ProcessStartInfo

        ' Path.GetTempFileName creates an empty .tmp file on disk, which is deleted here.
        ' Appending ".xlsx" gives a second path next to it for the export.
        fName = Path.GetTempFileName
        File.Delete(fName)
        fName = fName & ".xlsx"


        '''' to xlsx
        Try
            ' If the export throws, the user is told and the launch below is skipped.
            PivotGridControl1.ExportToXlsx(fName)
        Catch ex As Exception
            MsgBox("The grid could not be exported." & vbCrLf & vbCrLf & ex.Message, MsgBoxStyle.Exclamation, "ElbeVia® Solutions")
            Exit Sub
        End Try


        '''' launch excel
        Try
            oProcessInfo = New ProcessStartInfo
            oProcessInfo.FileName = fName
            ' UseShellExecute must be True for a document path to open in its associated program;
            ' with False, Process.Start would try to run the .xlsx file as an executable.
            oProcessInfo.UseShellExecute = True
            Process.Start(oProcessInfo)

        Catch ex As Exception
            MsgBox("The exported file could not be opened." & vbCrLf & vbCrLf & ex.Message, MsgBoxStyle.Exclamation, "ElbeVia® Solutions")
        Finally
            oProcessInfo = Nothing
        End Try
    End Sub

    Private Sub PivotGridControl1_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles PivotGridControl1.LostFocus
        ' Both gaining and losing focus reset GridExportPasswordState to 0, so whatever sequence
        ' it tracks must happen while the grid keeps focus.
        GridExportPasswordState = 0
    End Sub

    Private Sub PivotGridControl1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles PivotGridControl1.GotFocus
        GridExportPasswordState = 0
    End Sub

    ''' <summary>
    ''' Clamps a monthly benefit to themin..themax, then keeps it if it is an exact multiple of
    ''' theinc. Otherwise it rounds down to a multiple of 100, whatever theinc is. The min test
    ''' comes first, so if themin &gt; themax a low value still returns themin. theinc must be
    ''' nonzero, because Decimal division by zero throws. Example with min 1500, max 10000, inc 100:
    ''' 2550 gives 25.5 steps, which is not whole, so Int(25.5) = 25 and the result is 2500.
    ''' </summary>
    Private Function fixmmb(ByVal mmb As Decimal, ByVal themin As Decimal, ByVal themax As Decimal, ByVal theinc As Decimal) As Decimal
        If mmb < themin Then
            Return themin
        End If
        If mmb > themax Then
            Return themax
        End If
        If mmb / theinc = Int(mmb / theinc) Then
            Return mmb
        End If

        Return CInt(100 * Int(mmb / 100))
    End Function

    ''' <summary>
    ''' Same clamp-then-snap logic as fixmmb, for the lifetime benefit, except that an off-increment
    ''' value rounds down to a multiple of 500. Example within range with inc 500: 123700 / 500 =
    ''' 247.4, so the result is 500 * 247 = 123500.
    ''' </summary>
    Private Function fixmlb(ByVal mlb As Decimal, ByVal themin As Decimal, ByVal themax As Decimal, ByVal theinc As Decimal) As Decimal
        If mlb < themin Then
            Return themin
        End If
        If mlb > themax Then
            Return themax
        End If
        If mlb / theinc = Int(mlb / theinc) Then
            Return mlb
        End If

        Return CInt(500 * Int(mlb / 500))
    End Function

    ''' <summary>
    ''' Warns that the monthly benefit controls are locked while the target-premium search runs and
    ''' offers to turn the search off. It returns False after disableTargetPremium has run (Yes),
    ''' and True when the user keeps the feature (No).
    ''' </summary>
    Private Function TargetIsEnabledKeepEnabled() As Boolean
        Dim theMsg As String, theModelName As String, theEnd As String

        theEnd = "$1"
        ' theModelName is empty, so the message reads "The Monthly Benefit controls...".
        theModelName = ""

        '''' custom version
        If q(0).Product = Enums.Product.Custom OrElse q(0).Product = Enums.Product.Custom_WISE Then
            ' Only the product of q(0) decides the step shown. Custom products step in $50,
            ' matching the 50 rounding in mmbDigitsOnly, and every other product shows $1.
            theEnd = "$50"
        End If

        theMsg = "The " & theModelName & _
        "Monthly Benefit controls are disabled when the Find Target Premium feature is enabled." & vbCrLf & vbCrLf & _
         "The Find Target Premium feature works by automatically selecting the Monthly Benefit in " _
         & theEnd & " increments." & vbCrLf & vbCrLf & _
         "Would you like to disable the Find Target Premium feature to adjust the Monthly Benefit normally?" & vbCrLf

        If MsgBox(theMsg, MsgBoxStyle.Exclamation + MsgBoxStyle.YesNo, "ElbeVia® Solutions") = MsgBoxResult.Yes Then
            disableTargetPremium()
            Return False
        Else
            Return True
        End If

    End Function

    ''' <summary>
    ''' Shows an engine error in ErrorLabel and highlights the inputs behind it for person cs: 0
    ''' marks the client's controls, and any other value marks the spouse's. Several codes also mark
    ''' state-wide controls through markState or the spouse-shared pair, whatever cs is.
    ''' </summary>
    Private Sub UpdateErrorMessage(ByVal cs As Integer, ByVal theErr As MoORateEngine.ErrorMessageStructure)

        ' With no error, it returns before touching the label, the marks or the grid buttons, so
        ' nothing here clears highlights left by an earlier error.
        If theErr.Code = Err.None Then
            Exit Sub
        End If

        ErrorLabel.BackColor = System.Drawing.Color.Yellow
        ErrorLabel.Text = "  " & theErr.Text

        Select Case theErr.Code
            Case Err.State_Not_Available
                markState()

            Case Err.ApplicationAge
                markAge(cs)

            Case Err.ApplicationAgeUniversal
                markAge(cs)

            Case Err.ClassI_ClassII_Zeroday
                markHhcElimWaiver(cs)
                markRateclassClassI(cs)
                markRateclassClassII(cs)

            Case Err.ClassI_ClassII_Elim
                markRateclassClassI(cs)
                markRateclassClassII(cs)
                markElimDays0(cs)
                markElimDays30(cs)
                markElimDays60(cs)

            Case Err.ClassI_ClassII_SpouseWaiver
                markRateclassClassI(cs)
                markRateclassClassII(cs)
                markSpouseWaiver(cs)

            ' The MMB and MLB fields are marked only when they exceed these amounts. For example,
            ' an Mlb of 250000 with an Mmb of 6000 marks the rate classes and the MMB but not the
            ' MLB.
            Case Err.Product_Secure_ClassI_ClassII_BenefitPeriod_Mmb, Err.Product_Custom_ClassI_ClassII_Mlb_Mmb
                markRateclassClassI(cs)
                markRateclassClassII(cs)
                If q(cs).Mlb > 300000 Then markMlb(cs)
                If q(cs).Mmb > 5000 Then markMmb(cs)

            Case Err.Product_Secure_ClassI_SpouseShared, Err.Product_Custom_ClassI_SpouseShared
                markRateclassClassI(cs)
                markSpouseShared(cs)
                markBenefitYears4(cs)
                markBenefitYears5(cs)
                markBenefitYears6(cs)

                If q(cs).Mmb > 5000 Then markMmb(cs)

                If q(cs).Mlb > 180000 Then markMlb(cs)
                ' This test reads the product of q(cs), while the MLB_MMB and BenefitYears5 cases
                ' below read q(0). The max-picker button of the person in error turns yellow when
                ' the MMB is over 5000, or when a Custom product's MLB is over 180000.
                If q(cs).Mmb > 5000 OrElse ((q(cs).Product = Enums.Product.Custom OrElse q(cs).Product = Enums.Product.Custom_WISE) AndAlso q(cs).Mlb > 180000) Then

                    If cs = 0 Then
                        cMaxPickerButton.Appearance.BackColor = System.Drawing.Color.Yellow
                        cMaxPickerButton.ButtonStyle = BorderStyles.UltraFlat
                    Else
                        sMaxPickerButton.Appearance.BackColor = System.Drawing.Color.Yellow
                        sMaxPickerButton.ButtonStyle = BorderStyles.UltraFlat
                    End If
                End If


            Case Err.ClassII_SpouseShared
                markRateclassClassII(cs)
                markSpouseShared(cs)

            Case Err.ClassI_ClassII_SpouseSecurity
                markRateclassClassI(cs)
                markRateclassClassII(cs)
                markSpouseSecurity(cs)

            Case Err.ClassI_ClassII_SpouseSurvivorship
                markRateclassClassI(cs)
                markRateclassClassII(cs)
                markSpouseSurvivorshipNone(cs)
                markSpouseSurvivorshipYears7(cs)
                markSpouseSurvivorshipYears8(cs)
                markSpouseSurvivorshipYears10(cs)

            Case Err.Partners_JointWop
                markPartnersBothInsured(cs)
                markSpouseWaiver(cs)

            Case Err.SpouseWaiver_SpouseSecurity
                markSpouseSecurity(cs)
                markSpouseWaiver(cs)

            Case Err.SpouseSurvivorship_SpouseSecurity
                markSpouseSecurity(cs)
                markSpouseSurvivorshipNone(cs)
                markSpouseSurvivorshipYears7(cs)
                markSpouseSurvivorshipYears8(cs)
                markSpouseSurvivorshipYears10(cs)

            Case Err.SpouseSurvivorship_Both
                markSpouseSurvivorshipAll(cs)

            Case Err.SpouseShared_SpouseSecurity
                markSpouseShared(cs)
                markSpouseSecurity(cs)

            Case Err.SpouseSecurity_Age69
                markSpouseSecurity(cs)
                markAge(cs)

            Case Err.Partners_Security
                markPartnersOneInsured(cs)
                markSpouseSecurity(cs)

            Case Err.Partners_Survivorship
                markPartnersBothInsured(cs)
                markSpouseSurvivorshipNone(cs)
                markSpouseSurvivorshipYears7(cs)
                markSpouseSurvivorshipYears8(cs)
                markSpouseSurvivorshipYears10(cs)

            Case Err.Partners_SharedCare
                markPartnersBothInsured(cs)
                markSpouseShared(cs)

            Case Err.SpouseShared_Both
                markSpouseShared(cs)

            Case Err.SpouseShared_Rop3xMMB, Err.SpouseShared_RopFullRopLessClaims
                markSpouseShared(cs)
                markRopMmbX3LessClaims(cs)
                markRopLessClaims(cs)

            Case Err.SpouseShared_Identical
                markSpouseSharedBoth()
                markSpouseSharedIdentical()

            Case Err.Rop3xMmbLessClaims_Age64, Err.Rop3xMmbLessClaimsRopLessClaims_Age64
                markRopMmbX3LessClaims(cs)
                markRopLessClaims(cs)
                markAge(cs)

            Case Err.Partnership_Must_Pick_Inflation
                markAge(cs)
                markPartnership(cs)
                markInflation(cs)

            Case Err.Partnership_Qualified
                markPartnership(cs)

            Case Err.Wiconsin_MMB_1800, Err.Wisconsin_WISE_MMB_3600
                markState()
                markMmb(cs)

            Case Err.Vermont_MMB_2300
                markState()
                markMmb(cs)

            Case Err.Vermont_MLB_57500, Err.Wisconsin_WISE_MLB_120000
                markState()
                markMlb(cs)

            Case Err.South_Dakota_MMB_3000
                markState()
                markMmb(cs)

            Case Err.South_Dakota_MLB_75000
                markState()
                markMlb(cs)

            Case Err.California_MMB_3000
                markState()
                markMmb(cs)

            Case Err.California_MLB_75000
                markState()
                markMlb(cs)

            Case Err.New_York_MMB_3100
                markState()
                markMmb(cs)

            Case Err.New_York_MLB_77500
                markState()
                markMlb(cs)

            Case Err.MLB_MMB_YEARS2, Err.MLB_MMB_YEARS8
                markMlb(cs)
                markMmb(cs)
                markYears(cs)

                ' For Custom products it also flags the max-picker button of the person in error,
                ' in addition to the MMB, MLB and years fields already marked above.
                If q(0).Product = Enums.Product.Custom Or q(0).Product = Enums.Product.Custom_WISE Then
                    markMmb(cs)
                    markMlb(cs)
                    markYears(cs)
                    If cs = 0 Then
                        cMaxPickerButton.Appearance.BackColor = System.Drawing.Color.Yellow
                        cMaxPickerButton.ButtonStyle = BorderStyles.UltraFlat
                    Else
                        sMaxPickerButton.Appearance.BackColor = System.Drawing.Color.Yellow
                        sMaxPickerButton.ButtonStyle = BorderStyles.UltraFlat


                    End If
                End If

            Case Err.ROP_Age65
                markAge(cs)
                markRopBeforeAge65(cs)

            Case Err.ClassI_BenefitYears5, Err.ClassII_BenefitYears5

                ' Only the rate class the person actually has is marked. Any other rate class
                ' marks none, and only years 6 is flagged.
                If q(cs).Rateclass = Rateclass.ClassI Then
                    markRateclassClassI(cs)
                ElseIf q(cs).Rateclass = Rateclass.ClassII Then
                    markRateclassClassII(cs)
                End If
                markBenefitYears6(cs)

                '''' for Custom
                If (q(0).Product = Enums.Product.Custom Or q(0).Product = Enums.Product.Custom_WISE) Then
                    '''' mark MMB
                    markMmb(cs)
                    markMlb(cs)
                    markYears(cs)

                    If cs = 0 Then
                        cMaxPickerButton.Appearance.BackColor = System.Drawing.Color.Yellow
                        cMaxPickerButton.ButtonStyle = BorderStyles.UltraFlat
                    Else
                        sMaxPickerButton.Appearance.BackColor = System.Drawing.Color.Yellow
                        sMaxPickerButton.ButtonStyle = BorderStyles.UltraFlat

                    End If
                End If

            Case Err.ProducerDiscountOtherDiscounts
                markProducerDiscount(cs)
                markAssociationDiscount(cs)
                markCommonEmployerDiscount(cs)

            Case Err.AssociationDiscount_CommonEmployerDiscount
                markAssociationDiscount(cs)
                markCommonEmployerDiscount(cs)


                '''' change form mmb to range
            Case Err.MMB_1500_10000
                markMmb(cs)

                '''' change from mlb to range
            Case Err.MLB_50000_500000
                markMlb(cs)

            Case Err.MLB_500000
                markMlb(cs)

            ' The extra marks depend on the person's product. Secure products flag benefit years
            ' 2, and Custom products flag the MMB, MLB and years fields. Any other product gets
            ' only the state and spouse-shared marks.
            Case Err.Arizona_SharedCare_Must_Be_At_Least_3_Years, Err.New_York_SharedCare_Must_Be_At_Least_3_Years
                '''' this applies to arizona and new york shared care

                markState()
                '''' this gets all products
                markSpouseShared(cs)
                Select Case q(cs).Product
                    Case Enums.Product.Secure, Enums.Product.Secure_WISE
                        markBenefitYears2(cs)
                    Case Enums.Product.Custom, Enums.Product.Custom_WISE
                        markMmb(cs)
                        markMlb(cs)
                        markYears(cs)
                End Select

            Case Err.Indiana_Inflation_No_Limited_Period_At_Least_3_Percent
                markState()
                markInflationIndiana(cs)

            Case Err.Wisconsin_WISE_Inflation_At_Least_3_Percent
                markState()
                markInflationWisconsinWise(cs)

            Case Err.Connecticut_Inflation_No_Limited_Period
                markState()
                markInflationConnecticut(cs)
            Case Err.Wisconsin_WISE_Must_Have_Inflation
                markState()
                markInflationWisconsinWise2(cs)

        End Select

        ' Runs for every code that gets past the early exit, including codes with no matching
        ' case, where only the label has changed.
        BringGridButtonsToFront()
    End Sub

    Private Sub cBirthdate_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles sBirthdate.EditValueChanged, cBirthdate.EditValueChanged
        ' The same handler serves both birthdate editors; sender tells checkBirthdateTextColor
        ' which editor to recolour.
        checkBirthdateTextColor(sender)
    End Sub
    ''' <summary>
    ''' Stores the age picked in a popup list into q(cs) and mirrors it into the popup editor's
    ''' text. List index 0 stands for Minage, so index 3 gives Minage + 3.
    ''' </summary>
    Private Sub AgeSelected(ByVal cs As Integer, ByVal ageListbox As DevExpress.XtraEditors.ListBoxControl, ByVal ageContainerEdit As DevExpress.XtraEditors.PopupContainerEdit)
        ageContainerEdit.ClosePopup()

        ' init is raised around the edits and lowered before recalc, so recalc sees the counter at
        ' its outer value.
        init += 1
        If ageListbox.SelectedIndex >= 0 Then
            q(cs).Age = ageListbox.SelectedIndex + Minage
            ageContainerEdit.Text = q(cs).Age.ToString
        Else
            ' With no list selection, the age comes from the typed text. Text that CInt cannot
            ' convert throws, the error is caught, and the age stays 0.
            q(cs).Age = 0
            Try
                q(cs).Age = CInt(ageContainerEdit.Text)
            Catch ex As Exception

            End Try
        End If

        init -= 1
        recalc()
    End Sub
    Private Sub cAgeListbox_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles sAgeListbox.MouseClick, cAgeListbox.MouseClick
        ' Closes both popups on any click, whichever list was clicked.
        cAgeContainerEdit.ClosePopup()
        sAgeContainerEdit.ClosePopup()
    End Sub

    Private Sub cAgeListbox_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles sAgeListbox.SelectedIndexChanged, cAgeListbox.SelectedIndexChanged
        Try
            ' The list's Tag selects the person: 0 is the client and 1 is the spouse. Any other
            ' Tag does nothing, and a Tag that CInt cannot convert throws, which is swallowed.
            Select Case CInt(DirectCast(sender, DevExpress.XtraEditors.ListBoxControl).Tag)
                Case 0
                    AgeSelected(0, cAgeListbox, cAgeContainerEdit)
                Case 1
                    AgeSelected(1, sAgeListbox, sAgeContainerEdit)
                Case Else
            End Select

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Before a popup opens, it preselects the list row for the stored age, but only when that age
    ''' maps to an existing row (Minage up to Minage + Count - 1). Otherwise the previous selection
    ''' stays.
    ''' </summary>
    Private Sub cAgeContainerEdit_QueryPopUp(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles cAgeContainerEdit.QueryPopUp, sAgeContainerEdit.QueryPopUp
        init += 1
        Select Case CInt(DirectCast(sender, DevExpress.XtraEditors.PopupContainerEdit).Tag)
            Case 0
                If q(0).Age >= Minage And q(0).Age - Minage < cAgeListbox.Items.Count Then
                    ' Setting SelectedIndex to a new value raises SelectedIndexChanged, which runs
                    ' AgeSelected and, through it, recalc.
                    cAgeListbox.SelectedIndex = q(0).Age - Minage
                End If
            Case 1
                If q(1).Age >= Minage And q(1).Age - Minage < sAgeListbox.Items.Count Then
                    sAgeListbox.SelectedIndex = q(1).Age - Minage
                End If
        End Select
        init -= 1

    End Sub

    ''' <summary>
    ''' Sets person cs's age from code and syncs the list and text. Ages from Minage to Maxage
    ''' select their row; other ages clear the selection but still show the number.
    ''' </summary>
    Private Sub setAge(ByVal cs As Integer, ByVal v As Integer)
        init += 1
        Select Case cs
            Case 0
                q(0).Age = v
                '''' put listbox value in the container edit
                If v >= Minage And v <= Maxage Then
                    ' Changing SelectedIndex raises SelectedIndexChanged, so AgeSelected stores
                    ' index + Minage, which equals v, and rewrites the text.
                    cAgeListbox.SelectedIndex = v - Minage
                    cAgeContainerEdit.Text = v.ToString
                Else
                    ' The text is written before the selection is cleared. If the index changes to
                    ' -1, AgeSelected runs and reads the age back from this text, so it keeps v
                    ' instead of falling back to an older value. The text is written again
                    ' afterwards.
                    cAgeContainerEdit.Text = v.ToString
                    cAgeListbox.SelectedIndex = -1
                    cAgeContainerEdit.Text = v.ToString
                End If
            Case 1
                q(1).Age = v
                If v >= Minage And v <= Maxage Then
                    sAgeListbox.SelectedIndex = v - Minage
                    sAgeContainerEdit.Text = v.ToString
                Else
                    sAgeContainerEdit.Text = v.ToString
                    sAgeListbox.SelectedIndex = -1
                    sAgeContainerEdit.Text = v.ToString
                End If

        End Select
        init -= 1
        recalc()
    End Sub

    Private Sub cSavedImage_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles sSavedImage.MouseClick, cSavedImage.MouseClick
        Dim savedimage As DevExpress.XtraEditors.PictureEdit
        savedimage = DirectCast(sender, DevExpress.XtraEditors.PictureEdit)
        ' An empty tooltip means there is nothing to show, so the click is ignored.
        If savedimage.ToolTip <> "" Then
            MsgBox(savedimage.ToolTipTitle & vbCrLf & vbCrLf & savedimage.ToolTip, MsgBoxStyle.Information, "ElbeVia® Solutions")
        End If
    End Sub


    ''' <summary>
    ''' The client's checkbox drives both people: the client's value is set directly, and the
    ''' spouse's goes through setProducerDiscount. The spouse's own checkbox below changes only the
    ''' spouse.
    ''' </summary>
    Private Sub cProducerDiscount_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cProducerDiscount.CheckedChanged
        init += 1

        If cProducerDiscount.Checked Then
            q(0).ProducerDiscount = ProducerDiscount.Percent5
            setProducerDiscount(1, ProducerDiscount.Percent5)
        Else
            q(0).ProducerDiscount = ProducerDiscount.None
            setProducerDiscount(1, ProducerDiscount.None)
        End If

        init -= 1
        recalc()
    End Sub

    Private Sub sProducerDiscount_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles sProducerDiscount.CheckedChanged
        init += 1

        If sProducerDiscount.Checked Then
            q(1).ProducerDiscount = ProducerDiscount.Percent5
        Else
            q(1).ProducerDiscount = ProducerDiscount.None
        End If

        init -= 1
        recalc()
    End Sub

    Private Sub cAssociationDiscount_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cAssociationDiscount.CheckedChanged
        init += 1

        ' The client's box sets the client's field directly and then through
        ' setAssociationDiscount(0, ...) as well, and it copies the choice to the spouse.
        If cAssociationDiscount.Checked Then
            q(0).AssociationDiscount = AssociationDiscount.Percent5
            setAssociationDiscount(0, AssociationDiscount.Percent5)
            setAssociationDiscount(1, AssociationDiscount.Percent5)

        Else
            q(0).AssociationDiscount = AssociationDiscount.None
            setAssociationDiscount(0, AssociationDiscount.None)
            setAssociationDiscount(1, AssociationDiscount.None)
        End If

        init -= 1
        recalc()
    End Sub

    Private Sub sAssociationDiscount_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles sAssociationDiscount.CheckedChanged
        init += 1

        ' Changes only the spouse. The client's setting is left as it is.
        If sAssociationDiscount.Checked Then
            q(1).AssociationDiscount = AssociationDiscount.Percent5
            setAssociationDiscount(1, AssociationDiscount.Percent5)
        Else
            q(1).AssociationDiscount = AssociationDiscount.None
            setAssociationDiscount(1, AssociationDiscount.None)
        End If

        init -= 1
        recalc()
    End Sub

    Private Sub cCommonEmployerDiscount_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cCommonEmployerDiscount.CheckedChanged
        init += 1

        ' Same pattern as the association discount: the client's choice applies to both people,
        ' set directly and through setCommonEmployerDiscount.
        If cCommonEmployerDiscount.Checked Then
            q(0).CommonEmployerDiscount = CommonEmployerDiscount.Percent5
            setCommonEmployerDiscount(0, CommonEmployerDiscount.Percent5)
            setCommonEmployerDiscount(1, CommonEmployerDiscount.Percent5)
        Else
            q(0).CommonEmployerDiscount = CommonEmployerDiscount.None
            setCommonEmployerDiscount(0, CommonEmployerDiscount.None)
            setCommonEmployerDiscount(1, CommonEmployerDiscount.None)
        End If

        init -= 1
        recalc()
    End Sub

    Private Sub sCommonEmployerDiscount_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles sCommonEmployerDiscount.CheckedChanged
        init += 1

        ' Applies to the spouse alone.
        If sCommonEmployerDiscount.Checked Then
            q(1).CommonEmployerDiscount = CommonEmployerDiscount.Percent5
            setCommonEmployerDiscount(1, CommonEmployerDiscount.Percent5)
        Else
            q(1).CommonEmployerDiscount = CommonEmployerDiscount.None
            setCommonEmployerDiscount(1, CommonEmployerDiscount.None)
        End If

        init -= 1
        recalc()
    End Sub

    ''' <summary>
    ''' Hidden toggle for the Wisconsin employee products, offered only when the client's state is
    ''' Wisconsin and the build is not the generic one. The flag lives on the main form.
    ''' </summary>
    Private Sub ProductLabel_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ProductLabel.DoubleClick
        If q(0).State <> Enums.State.Wisconsin Then
            Exit Sub
        End If
        If Quote_Strings.isForGeneric() Then
            Exit Sub
        End If
        ' MainformRef is filled lazily from the parent form on first use.
        If IsNothing(MainformRef) Then
            MainformRef = CType(Me.ParentForm, Mainform)
        End If
        Dim ThisMsg As String = "Do you want to enable the Wisconsin State Employees (WISE) products?" & vbCrLf & vbCrLf & _
            "        The WISE products are currently "
        If MainformRef.getEnableProductWISE Then
            ThisMsg = ThisMsg & "enabled." & vbCrLf & vbCrLf & _
                "        Clicking ""Yes"" below will keep the WISE products enabled." & vbCrLf & _
                "        Clicking ""No"" below will disable the WISE products."
        Else
            ThisMsg = ThisMsg & "disabled." & vbCrLf & vbCrLf & _
                "        Clicking ""Yes"" below will enable the WISE products." & vbCrLf & _
                "        Clicking ""No"" below will keep the WISE products disabled."
        End If
        ThisMsg = ThisMsg & vbCrLf & vbCrLf & _
            "        If you do not write WISE products, please click ""No""."
        Dim ThisResult As MsgBoxResult = MsgBoxResult.Cancel
        ' Yes turns the products on and No turns them off. Cancel, or closing the dialog, returns
        ' early and skips the refresh below.
        ThisResult = MsgBox(ThisMsg, MsgBoxStyle.Exclamation + MsgBoxStyle.YesNoCancel, "Enable/Disable WISE")
        Select Case ThisResult
            Case MsgBoxResult.Yes
                MainformRef.setEnableProductWISE(True)
            Case MsgBoxResult.No
                MainformRef.setEnableProductWISE(False)
            Case MsgBoxResult.Cancel
                Exit Sub
        End Select
        init += 1
        ' The current state and product are reapplied so the product list reflects the new flag
        ' before recalc runs.
        changeState(q(0).State, q(0).Product)
        init -= 1
        recalc()


    End Sub

    ''' <summary>
    ''' Makes sure the client's product is allowed, then applies it and recalculates. While init is
    ''' at or above 1000 it returns at once and does nothing.
    ''' </summary>
    Private Sub checkProduct()

        If init >= 1000 Then
            Exit Sub
        End If
        Dim p As Product = q(0).Product

        If IsNothing(MainformRef) Then
            MainformRef = CType(Me.ParentForm, Mainform)
        End If

        init = init + 1


        ' The agent licence check runs on every pass that gets past the init guard, before any
        ' product change.
        If MainformRef IsNot Nothing Then MainformRef.CheckAgentLicenseNumber()


        '''' validate the product
        Select Case p
            ' A WISE product falls back to its non-WISE counterpart unless the state is Wisconsin
            ' and WISE is enabled. For example, Secure_WISE with the state set to Iowa becomes
            ' Secure. OrElse means the main form's flag is read only for Wisconsin.
            Case Enums.Product.Custom_WISE
                If q(0).State <> Enums.State.Wisconsin OrElse Not MainformRef.getEnableProductWISE Then
                    p = Enums.Product.Custom
                End If
            Case Enums.Product.Secure_WISE
                If q(0).State <> Enums.State.Wisconsin OrElse Not MainformRef.getEnableProductWISE Then
                    p = Enums.Product.Secure
                End If
        End Select

        ' The available-product list is set first, so setProduct picks from a list that already
        ' contains p.
        setProductAvailable(p)
        setProduct(0, p)

        init -= 1
        recalc()
    End Sub
    ''' <summary>
    ''' Opens the benefit picker dialog on copies of both people's inputs, so cancelling leaves q
    ''' untouched. The dialog instance is created once and reused on later calls.
    ''' </summary>
    Private Sub pickMmb(ByVal sortby As MmbPicker.SortOrderEnum)

        If fMmbPicker Is Nothing Then
            fMmbPicker = New MmbPicker
        End If

        fMmbPicker.SortOrder = sortby

        Dim cInp As New Inputs
        Dim sInp As New Inputs

        cInp.Copy(q(0))
        sInp.Copy(q(1))

        ' The picker shares the same re and qt objects as this control, not copies.
        fMmbPicker.re = re
        fMmbPicker.qt = qt

        fMmbPicker.cInp = cInp
        fMmbPicker.sInp = sInp

        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor
        If fMmbPicker.ShowDialog() = System.Windows.Forms.DialogResult.OK Then

            init = init + 1

            Dim sBenefitPeriod As MoORateEngine.Enums.BenefitPeriod
            Dim sMlb As Decimal
            Dim sMmb As Decimal

            ' The spouse's picked values are read into locals before any setter runs on q.
            sMmb = fMmbPicker.sInp.Mmb
            sMlb = fMmbPicker.sInp.Mlb
            sBenefitPeriod = fMmbPicker.sInp.BenefitPeriod
            ' CInt rounds a Decimal to the nearest whole number, with halves going to the even
            ' number.
            setMmb(0, CInt(fMmbPicker.cInp.Mmb))
            setMmb(1, CInt(sMmb))
            ' Only the client's picked benefit period decides the branch. UseMLB applies the
            ' picked lifetime benefits to both people; otherwise both get the picked benefit
            ' periods, even if the spouse's pick differs in kind.
            If fMmbPicker.cInp.BenefitPeriod = Enums.BenefitPeriod.UseMLB Then
                setMlb(0, CInt(fMmbPicker.cInp.Mlb))
                setMlb(1, CInt(sMlb))
            Else
                setBenefitPeriod(0, fMmbPicker.cInp.BenefitPeriod)
                setBenefitPeriod(1, sBenefitPeriod)
            End If

            cMmbImage.Focus()
            init = init - 1

            recalc()
        End If
    End Sub

    ''' <summary>
    ''' Parses a typed monthly benefit, and for Custom products rounds it to the nearest 50, with
    ''' halves going up. For example, 2524 leaves 24, which is under 25, so it becomes 2500; 2525
    ''' leaves 25, so it becomes 2550. Other products keep the parsed value.
    ''' </summary>
    Private Function mmbDigitsOnly(ByVal s As String) As Integer
        '''' returns 0 if s is empty

        mmbDigitsOnly = digitsonly(s)

        '''' custom version
        Try
            If q(0).Product = Enums.Product.Custom OrElse q(0).Product = Enums.Product.Custom_WISE Then

                Dim j As Integer

                j = mmbDigitsOnly Mod 50
                Select Case j
                    Case 0

                    Case Is < 25
                        mmbDigitsOnly = mmbDigitsOnly - (mmbDigitsOnly Mod 50)
                    Case Is >= 25
                        ' If adding the remainder overflows Integer, the exception is caught
                        ' before the assignment, so the unrounded value is returned.
                        mmbDigitsOnly = mmbDigitsOnly + (50 - j)
                End Select

            End If
        Catch ex As Exception

        End Try


    End Function

    ''' <summary>
    ''' Parses a typed lifetime benefit and rounds it to the nearest 500 for Custom, Custom_WISE and
    ''' Universal, with halves going up. For example, 123249 leaves 249, so it becomes 123000;
    ''' 123250 becomes 123500.
    ''' </summary>
    Private Function mlbDigitsOnly(ByVal s As String) As Integer
        '''' returns 0 if s is empty

        mlbDigitsOnly = digitsonly(s)

        '''' custom or universal version
        Try
            If q(0).Product = Enums.Product.Custom OrElse q(0).Product = Enums.Product.Custom_WISE OrElse q(0).Product = Enums.Product.Universal Then


                Dim j As Integer

                j = mlbDigitsOnly Mod 500
                Select Case j
                    Case 0

                    Case Is < 250
                        mlbDigitsOnly = mlbDigitsOnly - (mlbDigitsOnly Mod 500)
                    Case Is >= 250
                        ' As in mmbDigitsOnly, an overflow here is swallowed and leaves the
                        ' unrounded value.
                        mlbDigitsOnly = mlbDigitsOnly + (500 - j)
                End Select

            End If
        Catch ex As Exception

        End Try

    End Function

End Class
