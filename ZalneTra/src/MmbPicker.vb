Imports DevExpress.XtraEditors
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class MmbPicker
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The designer only creates the components container when the form uses non-visual
        ' components, so it can be Nothing; on the finalizer path (disposing False) managed
        ' objects are left alone.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call runs on both paths, so the form's window handle and child controls are
        ' released even when there is no components container.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets procedures that use Handles on these fields attach automatically, and
    ''' assigning a new object to a field moves those handlers to it.
    ''' </summary>
    Friend WithEvents GridControl2 As DevExpress.XtraGrid.GridControl
    Friend WithEvents MmbPickerDataSet As ZalneTra.MmbPickerDataSet
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents clientCol As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents mmbCol As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents premiumCol As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ToolTipController2 As DevExpress.Utils.ToolTipController
    Friend WithEvents ImageCollection2 As DevExpress.Utils.ImageCollection
    Friend WithEvents totalImage As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents totalImage24 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents spouseImage24 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents spouseImage As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents clientImage24 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents clientImage As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents WarningImage As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents SimpleButton2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Mmb5CheckButton As DevExpress.XtraEditors.CheckButton
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    ''' <summary>
    ''' A BindingSource keeps a current position and passes change notifications on to any controls
    ''' bound through it.
    ''' </summary>
    Friend WithEvents MmbPickerDataSetBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents mmbColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents cPremiumColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents sPremiumColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents mlbColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ImageCollection1 As DevExpress.Utils.ImageCollection
    Friend WithEvents Mmb1CheckButton As DevExpress.XtraEditors.CheckButton
    Friend WithEvents Mmb25CheckButton As DevExpress.XtraEditors.CheckButton
    Friend WithEvents Mmb10CheckButton As DevExpress.XtraEditors.CheckButton
    Friend WithEvents Mmb50CheckButton As DevExpress.XtraEditors.CheckButton
    Friend WithEvents Mmb100CheckButton As DevExpress.XtraEditors.CheckButton
    Friend WithEvents Mmb250CheckButton As DevExpress.XtraEditors.CheckButton
    Friend WithEvents Mmb500CheckButton As DevExpress.XtraEditors.CheckButton
    Friend WithEvents ToolTipController1 As DevExpress.Utils.ToolTipController
    Friend WithEvents yearsColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents Years8CheckButton As DevExpress.XtraEditors.CheckButton
    Friend WithEvents Years6CheckButton As DevExpress.XtraEditors.CheckButton
    Friend WithEvents Years7CheckButton As DevExpress.XtraEditors.CheckButton
    Friend WithEvents Years5CheckButton As DevExpress.XtraEditors.CheckButton
    Friend WithEvents Years4CheckButton As DevExpress.XtraEditors.CheckButton
    Friend WithEvents Years3CheckButton As DevExpress.XtraEditors.CheckButton
    Friend WithEvents Years2CheckButton As DevExpress.XtraEditors.CheckButton
    Friend WithEvents Mlb500CheckButton As DevExpress.XtraEditors.CheckButton
    Friend WithEvents Mlb2500CheckButton As DevExpress.XtraEditors.CheckButton
    Friend WithEvents Mlb1000CheckButton As DevExpress.XtraEditors.CheckButton
    Friend WithEvents Mlb5000CheckButton As DevExpress.XtraEditors.CheckButton
    Friend WithEvents Mlb10000CheckButton As DevExpress.XtraEditors.CheckButton
    Friend WithEvents Mlb25000CheckButton As DevExpress.XtraEditors.CheckButton
    Friend WithEvents Mlb50000CheckButton As DevExpress.XtraEditors.CheckButton
    Friend WithEvents mlbCol As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents YearsAllCheckButton As DevExpress.XtraEditors.CheckButton
    Friend WithEvents YearsPanelControl As DevExpress.XtraEditors.GroupControl
    Friend WithEvents MmbPanelControl As DevExpress.XtraEditors.GroupControl
    Friend WithEvents MlbPanelControl As DevExpress.XtraEditors.GroupControl
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl

    ''' <summary>
    ''' Both names on one declaration share the type Single and start at zero until assigned.
    ''' </summary>
    Private DPIX, DPIY As Single

    ''' <summary>
    ''' The years range (Limit / MMB / 12) that the rate engine accepts, ~2.08 to ~8.33; Decimal keeps
    ''' the comparison free of binary rounding error.
    ''' </summary>
    Private Const THEMIN As Decimal = 2.0833333333333333333333333333D
    Private Const THEMAX As Decimal = 8.333333333333333333333333333D
    ''' <summary>
    ''' A Long field starts at 0, so code that reads it before any assignment sees 0.
    ''' </summary>
    Private init As Long
    Private UseMLB As Boolean
    ''' <summary>
    ''' The four picks start at 0, which cannot be told apart from an unset pick unless other code
    ''' records that a choice was made.
    ''' </summary>
    Private cMmbChosen, cMlbChosen, sMmbChosen, sMlbChosen As Decimal
    ''' <summary>
    ''' Enum fields start at the underlying value 0, which is the enum's first member only when that
    ''' member has value 0.
    ''' </summary>
    Private cBenefitPeriodChosen, sBenefitPeriodChosen As MoORateEngine.Enums.BenefitPeriod
    ''' <summary>
    ''' po is created with the form; mRe stays Nothing until re is set, and any member access on it
    ''' before then throws NullReferenceException.
    ''' </summary>
    Private po As New MmbPicker.PickerOptions
    Private mRe As MoORateEngine
    Private mQt As MoORateEngine.Enums.QuoteType

    ''' <summary>
    ''' Each grid has a previous and a current column plus row-handle pair, and the pair ending in 1
    ''' is kept apart from the pair ending in 2 so the two grids never share a selection.
    ''' </summary>
    Dim prevMmbColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    ''' <summary>
    ''' Row handles are held in Long fields, so passing them to grid APIs that take Integer needs a
    ''' narrowing conversion. The default 0 is itself a valid handle for a data row.
    ''' </summary>
    Dim prevMmbRowHandle1 As Long
    Dim currMmbColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Dim currMmbRowHandle1 As Long

    Dim prevMmbColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Dim prevMmbRowHandle2 As Long
    Dim currMmbColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Dim currMmbRowHandle2 As Long

    ''' <summary>
    ''' Color is a structure whose default is Color.Empty, so these fields hold no usable color
    ''' until assigned.
    ''' </summary>
    Dim theBorderColor As Color
    Dim theHeaderColor1 As Color
    Dim theHeaderColor2 As Color

    Dim theBackgroundColor1 As Color
    Dim theBackgroundColor2 As Color

    ''' <summary>
    ''' RaiseEvent on this event does nothing when no handler is attached, so the form runs without
    ''' a subscriber.
    ''' </summary>
    Public Event updateSummary As updateSummaryEventHandler

    Private mSortOrder As SortOrderEnum

    ''' <summary>
    ''' Point fields start at (0, 0), so a first comparison against a real mouse location differs
    ''' unless the pointer is at the origin.
    ''' </summary>
    Private oldmouseloc1 As Point
    Private oldmouseloc2 As Point

    ''' <summary>
    ''' This state starts at 0 like the other Long fields.
    ''' </summary>
    Dim GridExportPasswordState As Long
End Class
