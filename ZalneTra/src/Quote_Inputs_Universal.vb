Option Strict On
Option Explicit On


Imports System.Data.SqlClient
Imports DevExpress
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraEditors
Imports DevExpress.Utils
Imports DevExpress.XtraGrid
Imports DevExpress.XtraBars
Imports DevExpress.XtraBars.Ribbon
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.Data
Imports System.ComponentModel
Imports DevExpress.PivotGrid.Printing
Imports DevExpress.XtraPivotGrid
Imports DevExpress.PivotGrid.CriteriaExpression
Imports DevExpress.Utils.Controls
Imports DevExpress.Utils.Taskbar
Imports DevExpress.Utils.Frames
Imports DevExpress.Utils.Design
Imports DevExpress.Skins
Imports System.Threading
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraTabbedMdi
Imports DevExpress.XtraGrid.Columns.GridColumn
Imports DevExpress.XtraTreeList.Nodes
Imports System.Drawing

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class Quote_Inputs_Universal
    Inherits DevExpress.XtraEditors.XtraUserControl

    ''' <summary>
    ''' Nothing until assigned. A System.ComponentModel.Container placed here disposes every
    ''' component added to it when it is disposed itself, which covers non-visual items such as
    ''' timers, image lists and tooltip controllers.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Each WithEvents field lets methods of this class attach to the control's events with a
    ''' Handles clause. Assigning a different control to the field moves those handlers to the new
    ''' instance, and setting it to Nothing detaches them.
    ''' </summary>
    Friend WithEvents PremiumsGroupPanel As DevExpress.XtraEditors.GroupControl
    Friend WithEvents OtherBenefitsGroupPanel As DevExpress.XtraEditors.GroupControl
    ''' <summary>
    ''' A DevExpress CheckButton flips its Checked property on each click and raises CheckedChanged.
    ''' Every GridButton field below therefore carries an on/off state rather than acting as a
    ''' one-shot button.
    ''' </summary>
    Friend WithEvents SpouseSurvivorshipGridButton As DevExpress.XtraEditors.CheckButton
    Friend WithEvents SpouseBenefitsGroupPanel As DevExpress.XtraEditors.GroupControl
    ''' <summary>
    ''' Most editors and images from here on come in pairs whose names differ only in a leading s or
    ''' c, in line with the Spouse and Client index constants declared further down. A change to one
    ''' member of a pair generally needs the same change to its twin so the two sides stay aligned.
    ''' </summary>
    Friend WithEvents sSpouseBenefitsImage As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents cSpouseBenefitsImage As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents ModeGroupPanel As DevExpress.XtraEditors.GroupControl
    Friend WithEvents RopGroupPanel As DevExpress.XtraEditors.GroupControl
    Friend WithEvents sRopBeforeAge65 As MyCheckDevEdit
    Friend WithEvents cRopBeforeAge65 As MyCheckDevEdit
    Friend WithEvents RopBeforeAge65Label As DevExpress.XtraEditors.LabelControl
    Friend WithEvents sRopLessClaims As MyCheckDevEdit
    Friend WithEvents cRopLessClaims As MyCheckDevEdit
    Friend WithEvents RopLessClaimsLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents sRopMmbX3LessClaims As MyCheckDevEdit
    Friend WithEvents cRopMmbX3LessClaims As MyCheckDevEdit
    Friend WithEvents RopMmbX3LessClaimsLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents sRopNone As MyCheckDevEdit
    Friend WithEvents cRopNone As MyCheckDevEdit
    Friend WithEvents RopNoneLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents sRopImage As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents cRopImage As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents RopGridButton As DevExpress.XtraEditors.CheckButton
    Friend WithEvents InflationGroupPanel As DevExpress.XtraEditors.GroupControl
    Friend WithEvents sInflationImage As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents cInflationImage As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents InflationGridButton As DevExpress.XtraEditors.CheckButton
    Friend WithEvents ElimGroupPanel As DevExpress.XtraEditors.GroupControl
    Friend WithEvents sElimImage As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents cElimImage As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents ElimGridButton As DevExpress.XtraEditors.CheckButton
    Friend WithEvents sBenefitImage As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents cBenefitImage As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents BenefitGridButton As DevExpress.XtraEditors.CheckButton
    Friend WithEvents MaximumBenefitsGroupPanel As DevExpress.XtraEditors.GroupControl
    Friend WithEvents AlfLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents AlfGridButton As DevExpress.XtraEditors.CheckButton
    Friend WithEvents HhcLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents HhcGridButton As DevExpress.XtraEditors.CheckButton
    Friend WithEvents MaximumBenefitsMmbGridButton As DevExpress.XtraEditors.CheckButton
    Friend WithEvents sMmbImage As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents cMmbImage As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents RateclassGroupPanel As DevExpress.XtraEditors.GroupControl
    Friend WithEvents sRateclassClassII As MyCheckDevEdit
    Friend WithEvents cRateclassClassII As MyCheckDevEdit
    Friend WithEvents sRateclassClassI As MyCheckDevEdit
    Friend WithEvents cRateclassClassI As MyCheckDevEdit
    Friend WithEvents sRateclassImage As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents cRateclassImage As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents RateclassGridButton As DevExpress.XtraEditors.CheckButton
    Friend WithEvents ClientGroupPanel As DevExpress.XtraEditors.GroupControl
    Friend WithEvents AgeRatedLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents StateGroupPanel As DevExpress.XtraEditors.GroupControl
    Friend WithEvents sBenefitPeriodYears2 As MyCheckDevEdit
    Friend WithEvents cBenefitPeriodYears2 As MyCheckDevEdit
    Friend WithEvents sRateclassSelect As MyCheckDevEdit
    Friend WithEvents cRateclassSelect As MyCheckDevEdit
    Friend WithEvents RateclassClassSelectLabel As XtraEditors.LabelControl
    Friend WithEvents sRateclassPreferred As MyCheckDevEdit
    Friend WithEvents cRateclassPreferred As MyCheckDevEdit
    Friend WithEvents RateclassClassPreferredLabel As XtraEditors.LabelControl
    Friend WithEvents sElimDays365 As MyCheckDevEdit
    Friend WithEvents cElimDays365 As MyCheckDevEdit
    Friend WithEvents ElimDays365Label As XtraEditors.LabelControl
    Friend WithEvents sElimDays180 As MyCheckDevEdit
    Friend WithEvents cElimDays180 As MyCheckDevEdit
    Friend WithEvents ElimDays180Label As XtraEditors.LabelControl
    Friend WithEvents sElimDays90 As MyCheckDevEdit
    Friend WithEvents cElimDays90 As MyCheckDevEdit
    Friend WithEvents ElimDays90Label As XtraEditors.LabelControl
    Friend WithEvents sElimDays60 As MyCheckDevEdit
    Friend WithEvents cElimDays60 As MyCheckDevEdit
    Friend WithEvents ElimDays60Label As XtraEditors.LabelControl
    Friend WithEvents sElimDays30 As MyCheckDevEdit
    Friend WithEvents cElimDays30 As MyCheckDevEdit
    Friend WithEvents ElimDays30Label As XtraEditors.LabelControl
    Friend WithEvents sElimDays0 As MyCheckDevEdit
    Friend WithEvents cElimDays0 As MyCheckDevEdit
    Friend WithEvents ElimDays0Label As XtraEditors.LabelControl
    Friend WithEvents sSpouseSurvivorshipYears10 As MyCheckDevEdit
    Friend WithEvents cSpouseSurvivorshipYears10 As MyCheckDevEdit
    Friend WithEvents SpouseSurvivorshipYears10Label As XtraEditors.LabelControl
    Friend WithEvents sSpouseSurvivorshipYears8 As MyCheckDevEdit
    Friend WithEvents cSpouseSurvivorshipYears8 As MyCheckDevEdit
    Friend WithEvents SpouseSurvivorshipYears8Label As XtraEditors.LabelControl
    Friend WithEvents sSpouseSurvivorshipYears7 As MyCheckDevEdit
    Friend WithEvents cSpouseSurvivorshipYears7 As MyCheckDevEdit
    Friend WithEvents SpouseSurvivorshipYears7Label As XtraEditors.LabelControl
    Friend WithEvents BenefitYears6Label As XtraEditors.LabelControl
    Friend WithEvents BenefitYears5Label As XtraEditors.LabelControl
    Friend WithEvents BenefitYears4Label As XtraEditors.LabelControl
    Friend WithEvents BenefitYears3Label As XtraEditors.LabelControl
    Friend WithEvents BenefitYears2Label As XtraEditors.LabelControl
    Friend WithEvents ClientSpouseImage As XtraEditors.PictureEdit
    Friend WithEvents sPsb As MyCheckDevEdit
    Friend WithEvents cPsb As MyCheckDevEdit
    Friend WithEvents PsbLabel As XtraEditors.LabelControl
    Friend WithEvents HhcProfessionalGridButton As XtraEditors.CheckButton
    Friend WithEvents sPolicyMaxImage As XtraEditors.PictureEdit
    Friend WithEvents cPolicyMaxImage As XtraEditors.PictureEdit
    ''' <summary>
    ''' A WinForms ImageList hands out images by index or key from its Images collection. Reordering
    ''' its images changes what every index-based lookup returns.
    ''' </summary>
    Friend WithEvents ImageList1 As ImageList
    ''' <summary>
    ''' ComboBoxEdit exposes its choice as an Object EditValue and as SelectedIndex, which is -1
    ''' when nothing is selected. Under Option Strict On, reading the value needs an explicit cast,
    ''' and code must allow for the -1 case before using the index in an array.
    ''' </summary>
    Friend WithEvents sHhc As XtraEditors.ComboBoxEdit
    Friend WithEvents cHhc As XtraEditors.ComboBoxEdit
    Friend WithEvents sAlf As XtraEditors.ComboBoxEdit
    Friend WithEvents cAlf As XtraEditors.ComboBoxEdit
    Friend WithEvents RateclassClassIILabel As XtraEditors.LabelControl
    Friend WithEvents RateclassClassILabel As XtraEditors.LabelControl
    ''' <summary>
    ''' Product and State are declared once with no s or c prefix, unlike the paired editors around
    ''' them. The panel therefore holds a single selection of each.
    ''' </summary>
    Friend WithEvents Product As XtraEditors.ComboBoxEdit
    Friend WithEvents sZeroDayAlways As MyCheckDevEdit
    Friend WithEvents cZeroDayAlways As MyCheckDevEdit
    Friend WithEvents State As XtraEditors.ComboBoxEdit
    Friend WithEvents AssociationDiscountGridButton As XtraEditors.CheckButton
    Friend WithEvents cPolicyMaxLabel As XtraEditors.LabelControl
    Friend WithEvents sPolicyMaxLabel As XtraEditors.LabelControl
    ''' <summary>
    ''' Public rather than Friend, so this field can be read or replaced from outside the assembly.
    ''' Replacing it through WithEvents moves any Handles methods over to the new control.
    ''' </summary>
    Public WithEvents tPolicyMax2Image As DevExpress.XtraEditors.PictureEdit
    Public WithEvents tMmbImage As DevExpress.XtraEditors.PictureEdit

    Public WithEvents sMaxPickerButton As DevExpress.XtraEditors.SimpleButton
    Public WithEvents tCashMaxLabel2 As DevExpress.XtraEditors.LabelControl
    Public WithEvents tCashMaxImage2 As DevExpress.XtraEditors.PictureEdit
    Public WithEvents cProducerDiscount As MyCheckDevEdit
    Public WithEvents sProducerDiscount As MyCheckDevEdit
    Public WithEvents cAssociationDiscount As MyCheckDevEdit
    Public WithEvents sAssociationDiscount As MyCheckDevEdit
    Public WithEvents cSexFemale As MyCheckDevEdit
    Public WithEvents cSexMale As MyCheckDevEdit
    Public WithEvents sSexFemale As MyCheckDevEdit
    Public WithEvents sSexMale As MyCheckDevEdit
    Public WithEvents cLpoLifetime As MyCheckDevEdit
    Public WithEvents sLpoLifetime As MyCheckDevEdit
    Public WithEvents cLpoSinglePay As MyCheckDevEdit
    Public WithEvents cLpoPay65 As MyCheckDevEdit
    Public WithEvents cLpoPay20 As MyCheckDevEdit
    Public WithEvents cLpoPay10 As MyCheckDevEdit
    Public WithEvents sLpoSinglePay As MyCheckDevEdit
    Public WithEvents sLpoPay65 As MyCheckDevEdit
    Public WithEvents sLpoPay20 As MyCheckDevEdit
    Public WithEvents sLpoPay10 As MyCheckDevEdit
    Public WithEvents cCommonEmployerDiscount As MyCheckDevEdit
    Public WithEvents sCommonEmployerDiscount As MyCheckDevEdit
    ''' <summary>
    ''' cMmb, sMmb, cMlb and sMlb are Public PopupContainerEdits. Each has a matching Container and
    ''' Listbox field, and, as with the age editors, a list shows only inside the container linked
    ''' through Properties.PopupControl.
    ''' </summary>
    Public WithEvents cMmb As DevExpress.XtraEditors.PopupContainerEdit
    Public WithEvents sMmb As DevExpress.XtraEditors.PopupContainerEdit
    Public WithEvents cMlb As DevExpress.XtraEditors.PopupContainerEdit
    Public WithEvents sMlb As DevExpress.XtraEditors.PopupContainerEdit
    Public WithEvents tAlfMaxLabel As DevExpress.XtraEditors.LabelControl
    Public WithEvents tAlfMaxImage As DevExpress.XtraEditors.PictureEdit
    Public WithEvents tHhcMaxLabel As DevExpress.XtraEditors.LabelControl
    Public WithEvents tHhcMaxImage As DevExpress.XtraEditors.PictureEdit
    Public WithEvents cInflationTermLifetime As MyCheckDevEdit
    Public WithEvents sInflationTermLifetime As MyCheckDevEdit
    Public WithEvents cInflationTermNone As MyCheckDevEdit
    Public WithEvents cInflationTermYears10 As MyCheckDevEdit
    Public WithEvents cInflationTermYears15 As MyCheckDevEdit
    Public WithEvents sInflationTermYears20 As MyCheckDevEdit
    Public WithEvents cInflationTermYears20 As MyCheckDevEdit
    Public WithEvents sInflationTermYears15 As MyCheckDevEdit
    Public WithEvents sInflationTermYears10 As MyCheckDevEdit
    Public WithEvents sInflationTermNone As MyCheckDevEdit
    ''' <summary>
    ''' TrackBarControl holds an Integer Value that it keeps between Properties.Minimum and
    ''' Properties.Maximum. Code that uses that value as an index into an array can skip range
    ''' checks only if those limits match the array's bounds.
    ''' </summary>
    Public WithEvents cInflationTrackbar As DevExpress.XtraEditors.TrackBarControl
    Public WithEvents sInflationTrackbar As DevExpress.XtraEditors.TrackBarControl
    Friend WithEvents cinflationOptionLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents InflationLabel5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents InflationLabel1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents InflationLabel3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents InflationLabel4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents InflationLabel2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents InflationOptionGridButton As DevExpress.XtraEditors.CheckButton
    Friend WithEvents InflationTypeGridButton As DevExpress.XtraEditors.CheckButton
    Friend WithEvents InflationTypePanel As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl26 As DevExpress.XtraEditors.LabelControl
    Public WithEvents cInflationTypeNonBuyup As MyCheckDevEdit
    Public WithEvents sInflationTypeNonBuyup As MyCheckDevEdit
    Friend WithEvents LabelControl25 As DevExpress.XtraEditors.LabelControl
    Public WithEvents sInflationTypeBuyup As MyCheckDevEdit
    Public WithEvents cInflationTypeBuyup As MyCheckDevEdit
    Friend WithEvents YearsPopupPremiumLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents YearsPopupYearsLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents YearsPopup As DevExpress.XtraEditors.PanelControl
    Friend WithEvents InflationPickerButtonCustom As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents InflationPickerButtonSecure As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents sinflationOptionAsterickLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cinflationOptionAsterickLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents sYearsPopup As DevExpress.XtraEditors.PopupContainerEdit
    Friend WithEvents cYearsPopup As DevExpress.XtraEditors.PopupContainerEdit

    ''' <summary>
    ''' A Const cannot change at run time, unlike THEMIN and THEMAX above, so any value derived from
    ''' GAPGAP is fixed for the life of the panel.
    ''' </summary>
    Private Const GAPGAP As Integer = 17
    ''' <summary>
    ''' Stepping from MMBMIN to MMBMAX by MMBINC gives (10000 - 1500) / 100 + 1 = 86 values, which
    ''' is MMBCOUNT. Changing the minimum, maximum or step without recomputing the count leaves the
    ''' four constants out of agreement. MMBBLANKS does not enter that figure.
    ''' </summary>
    Private Const MMBINC As Integer = 100
    Private Const MMBMIN As Integer = 1500
    Private Const MMBMAX As Integer = 10000
    Private Const MMBCOUNT As Integer = 86
    Private Const MMBBLANKS As Integer = 5

    ''' <summary>
    ''' The same relation holds here: (500000 - 50000) / 5000 + 1 = 91, which is MLBCOUNT.
    ''' MLBBLANKS, at 0, does not enter it.
    ''' </summary>
    Private Const MLBINC As Integer = 5000
    Private Const MLBMIN As Integer = 50000
    Private Const MLBMAX As Integer = 500000
    Private Const MLBCOUNT As Integer = 91
    Private Const MLBBLANKS As Integer = 0

    ''' <summary>
    ''' Client is 0 and Spouse is 1. An array indexed with both needs the two elements 0 and 1,
    ''' which in Visual Basic ReDim x(1) provides, because the bound given is the upper index, not
    ''' the count.
    ''' </summary>
    Private Const Client As Integer = 0
    Private Const Spouse As Integer = 1

    ''' <summary>
    ''' System.Guid is a value type, so qid always holds a Guid and is never Nothing. Assigning it
    ''' elsewhere copies the value.
    ''' </summary>
    Private qid As System.Guid

    ''' <summary>
    ''' From Minage 30 to Maxage 79 inclusive is 79 - 30 + 1 = 50 ages. A test written as age &gt;=
    ''' Minage AndAlso age &lt;= Maxage accepts both ends.
    ''' </summary>
    Private Const Maxage As Integer = 79
    Private Const Minage As Integer = 30

    Private MainformRef As Mainform

    Private DebugInputOutput As Quote_Debug_Input_Output

    ''' <summary>
    ''' Declared Private WithEvents, unlike the Friend PivotGridField5 above. Its events can be
    ''' handled here, but the field cannot be reached from elsewhere in the assembly.
    ''' </summary>
    Private WithEvents PivotGridField10 As PivotGridField

    ''' <summary>
    ''' A DataRow belongs to the DataTable that created it and appears in that table's Rows only
    ''' after Rows.Add. Adding it to a different table throws ArgumentException.
    ''' </summary>
    Private gridrow As DataRow

    ''' <summary>
    ''' System.Drawing.Point is a structure. Both fields start at (0, 0), and changing X or Y on a
    ''' copy taken from them leaves the field itself unchanged, so an updated point must be assigned
    ''' back.
    ''' </summary>
    Private cCurrentGridPoint As Point
    Private sCurrentGridPoint As Point

#Region "Gridbutton Clicking"

#End Region

    ''' <summary>
    ''' Two independent picker fields, each Nothing until created. Code that chooses between them
    ''' must check that the one it is about to use exists.
    ''' </summary>
    Private pickmaxCustom As MaximumPickerCustom
    Private pickmaxSecure As MaximumPickerSecure
#Region "Monthly Benefit Picker"
    Private fMmbPicker As MmbPicker


#End Region

#Region "Mouse Move"
    ''' <summary>
    ''' The premium table cell the pointer was last over, (-1, -1) when none.
    ''' </summary>
    Private gridHintCell As New Point(-1, -1)

    ''' <summary>
    ''' Shows the refusal text of the premium table cell under the pointer as a hint, as the pickers
    ''' do for their grids. The hint is rebuilt only when the pointer reaches another cell, and a
    ''' cell whose rows all priced shows none.
    ''' </summary>
    Private Sub PivotGridControl1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PivotGridControl1.MouseMove
        Dim hitInfo As PivotGridHitInfo = PivotGridControl1.CalcHitInfo(e.Location)
        Dim cell As New Point(-1, -1)
        If hitInfo.HitTest = PivotGridHitTest.Cell Then cell = New Point(hitInfo.CellInfo.ColumnIndex, hitInfo.CellInfo.RowIndex)
        If cell = gridHintCell Then Exit Sub
        gridHintCell = cell
        PivotGridControl1.ToolTipController.HideHint()
        If cell.X < 0 Then Exit Sub

        Dim rows As PivotDrillDownDataSource = hitInfo.CellInfo.CreateDrillDownDataSource()
        For r As Integer = 0 To rows.RowCount - 1
            Dim code As MoORateEngine.Err = CType(rows(r)("ErrorCode"), MoORateEngine.Err)
            If code <> MoORateEngine.Err.None Then
                PivotGridControl1.ToolTipController.ShowHint(re.getErrorMessage(code), ToolTipLocation.BottomCenter, PivotGridControl1.PointToScreen(e.Location))
                Exit For
            End If
        Next
    End Sub
#End Region


End Class
