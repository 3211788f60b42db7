Imports DevExpress.XtraGrid.Views.Grid.ViewInfo

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Quote_Inflation_Picker
    Inherits DevExpress.XtraEditors.XtraForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Each GridControl below is paired with the GridView declared after it, and each view's
    ''' GridColumn fields follow that view; the columns repeat one set of terms (percent, LT, 20,
    ''' 15, 10) per grid, so a column added to one grid does not appear in the others.
    ''' </summary>
    Friend WithEvents CustomGridControl As DevExpress.XtraGrid.GridControl
    Friend WithEvents CustomGrid As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents CustomPictureEdit As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents SecurePictureEdit As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents colPercent As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTermLT As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTerm20 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTerm15 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTerm10 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents SecureGridControl As DevExpress.XtraGrid.GridControl
    Friend WithEvents SecureGrid As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colPercentSecure As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTermLTSecure As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTerm20Secure As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTerm15Secure As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTerm10Secure As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridControl3 As DevExpress.XtraGrid.GridControl
    Friend WithEvents PercentGrid As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    ''' <summary>
    ''' Five separate InflationDataSet instances are declared, so data put into one of them is not
    ''' seen by the others.
    ''' </summary>
    Friend WithEvents customsummary As InflationDataSet
    Friend WithEvents securesummary As InflationDataSet
    Friend WithEvents percentsummary As InflationDataSet
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents stateLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents mainLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SpouseGridControl As DevExpress.XtraGrid.GridControl
    Friend WithEvents SpouseGrid As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colsPremiumPercent As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colsPremiumLT As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colsPremium20 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colsPremium15 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colsPremium10 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ClientGridControl As DevExpress.XtraGrid.GridControl
    Friend WithEvents ClientGrid As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colcPremiumPercent As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colcPremiumLT As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colcPremium20 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colcPremium15 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colcPremium10 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents greenlabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents yellowlabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents spouseLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents clientLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents redlabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cPremium As InflationDataSet
    Friend WithEvents sPremium As InflationDataSet
    Friend WithEvents SimpleButton2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PanelControl3 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents WarningImage As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents ToolTipController2 As DevExpress.Utils.ToolTipController
    Friend WithEvents ImageCollection2 As DevExpress.Utils.ImageCollection
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents mainlabel2 As DevExpress.XtraEditors.LabelControl

    ''' <summary>
    ''' These initializers run inside New before InitializeComponent, so the five color functions
    ''' they call must not touch any of the form's controls, which are still Nothing at that point.
    ''' </summary>
    Dim theHeaderColor1 As Color = getTopPixelColorOfImage()
    Dim theHeaderColor2 As Color = getBottomPixelColorOfImage()
    Dim theBorderColor As Color = getBorderPixelColorOfImage()
    Dim theBackgroundColor1 As Color = getBackgroundColor1()
    Dim theBackgroundColor2 As Color = getBackgroundColor2()

    ''' <summary>
    ''' Both axes start at 96, the Windows baseline for 100 percent display scaling.
    ''' </summary>
    Dim DPIX As Single = 96.0!
    Dim DPIY As Single = 96.0!

    ''' <summary>
    ''' The mc and ms prefixes give two independent term-and-option pairs; as enum fields each
    ''' starts at the enum's zero value until it is assigned.
    ''' </summary>
    Dim mcPickedTerm As MoORateEngine.Enums.InflationTerm
    Dim mcPickedOption As MoORateEngine.Enums.InflationOption
    Dim msPickedTerm As MoORateEngine.Enums.InflationTerm
    Dim msPickedOption As MoORateEngine.Enums.InflationOption

    ''' <summary>
    ''' These typed-by-value constants (Integer) are the only indexes the two-slot arrays below
    ''' accept.
    ''' </summary>
    Const Client = 0
    Const Spouse = 1

    ''' <summary>
    ''' Declaring with an upper bound of 1 gives two elements, index 0 (Client) and index 1
    ''' (Spouse), so each array keeps separate mouse-tracking state per grid owner; any other index
    ''' throws IndexOutOfRangeException.
    ''' </summary>
    Dim oldMouseLocation(1) As Point
    Dim previousHitColumn(1) As DevExpress.XtraGrid.Columns.GridColumn
    ''' <summary>
    ''' Row slots start at 0 and column slots at Nothing, so a previous-versus-current comparison
    ''' sees no earlier hit until one is stored.
    ''' </summary>
    Dim previousHitRow(1) As Integer
    Dim currentHitColumn(1) As DevExpress.XtraGrid.Columns.GridColumn
    Dim currentHitRow(1) As Integer

    ''' <summary>
    ''' Starts at 0 for every new form instance.
    ''' </summary>
    Private GridExportPasswordState As Long = 0

    ''' <summary>
    ''' InitializeComponent creates and wires every WithEvents control above; event handlers on them
    ''' cannot fire before it runs.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' components is only created when the designer adds non-control components such as the
        ' tooltip controller or image collection, hence the null check; when disposing is False
        ' (finalizer path) managed components are left alone.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Always reached, so the base form releases its handle and child controls on both paths.
        MyBase.Dispose(disposing)
    End Sub
End Class
