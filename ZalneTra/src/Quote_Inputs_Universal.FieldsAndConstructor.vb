Imports ZalneTra.Quote_Inputs_Universal.uiInputs
Imports DevExpress.XtraBars.Helpers
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraExport
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.Utils.Menu
Imports DevExpress.XtraPivotGrid
Imports DevExpress.XtraPivotGrid.Data
Imports DevExpress.Data.PivotGrid
Imports DevExpress.XtraPivotGrid.PivotGridGroupInterval
Imports DevExpress.Export


Partial Public Class Quote_Inputs_Universal
    Inherits DevExpress.XtraEditors.XtraUserControl

    ''' <summary>
    ''' Both limits are Decimal literals, so their long repeating fractions keep Decimal precision
    ''' instead of being rounded as Double values would be.
    ''' </summary>
    Dim THEMIN As Decimal = 2.0833333333333333333333333333D
    Dim THEMAX As Decimal = 8.333333333333333333333333333D

    Dim NeedToBuildGrid As Boolean = False
    Dim ui As New uiInputs
    Dim gridbuttonsenabled As Boolean = True

    'Variables associated with rates
    Dim init As Integer = 0
    ''' <summary>
    ''' One rating engine instance serves the whole control, so every quote built here goes through
    ''' the same engine object.
    ''' </summary>
    Dim re As New MoORateEngine
    Dim qt As MoORateEngine.Enums.QuoteType = MoORateEngine.Enums.QuoteType.Two    'Only doing Universal in this form
    ''' <summary>
    ''' VB array bounds are inclusive, so each of these arrays declared with upper bound 1 has two
    ''' slots, index 0 and index 1. That fits the paired client (c-prefixed) and spouse (s-prefixed)
    ''' controls below.
    ''' </summary>
    Dim q(1) As MoORateEngine.Inputs
    Dim v(1) As MoORateEngine.Inputs    'validation object
    Dim o(1) As MoORateEngine.Outputs
    'These arrays exist to convert the combo box selected index to the
    'an Enum item - in some case there might be a lot of exceptions
    Dim aHhcPercentItems(2) As MoORateEngine.Enums.HhcOption
    ''' <summary>
    ''' This has two rows of four entries each (indexes 0..1 by 0..3), so a lookup needs a row index
    ''' as well as the combo box selected index.
    ''' </summary>
    Dim aCashItems(1, 3) As MoORateEngine.Enums.Cash
    Dim aAlfItems(5) As MoORateEngine.Enums.AlfOption
    ''' <summary>
    ''' Upper bound 51 gives 52 entries, indexes 0 through 51.
    ''' </summary>
    Dim aStateItems(51) As MoORateEngine.Enums.State
    ''' <summary>
    ''' Declaring the bound as MLBCOUNT - 1 gives exactly MLBCOUNT entries, indexes 0 through
    ''' MLBCOUNT - 1. The MMB array below follows the same pattern with MMBCOUNT.
    ''' </summary>
    Dim aMlbItems(MLBCOUNT - 1) As Integer                           'Holds list of mlb amounts in increments of 1000 for the pick list
    Dim aMmbItems(MMBCOUNT - 1) As Integer

    ''' <summary>
    ''' This holds 2 by 137 entries. aInflationOrder below has 137 entries, the same length as this
    ''' array's second dimension.
    ''' </summary>
    Dim aInflationItems(1, 136) As MoORateEngine.Enums.Inflation
    Dim aInflationOrder(136) As MoORateEngine.Enums.Inflation

    ''' <summary>
    ''' Upper bound 4 gives five product entries.
    ''' </summary>
    Dim aProductItems(4) As MoORateEngine.Enums.Product
    Dim qs(1) As MoORateEngine.Inputs

    Dim initproduct As Integer = 0
    ''' <summary>
    ''' Both scale factors start at 1.0, meaning no scaling, until something assigns them.
    ''' </summary>
    Dim DPIX As Single = 1.0F
    Dim DPIY As Single = 1.0F

    'Variables associated with pivot table
    Private ds As New DataSet("PivotDataSet")
    ''' <summary>
    ''' This table is Public, so code outside the control can reach the pivot data directly. The
    ''' table and the DataSet above are given fixed names, and those names are what appear when they
    ''' are referenced by name or written out.
    ''' </summary>
    Public dt As DataTable = New DataTable("PivotTable")
    Dim gq(1) As MoORateEngine.Inputs
    ''' <summary>
    ''' This counter lives at class level, so every method in the class that uses it shares one
    ''' value.
    ''' </summary>
    Dim i As Integer
    Dim TotalField As New PivotGridField
    ''' <summary>
    ''' A non-generic Hashtable stores keys and values as Object, so reads need a cast back to the
    ''' stored type.
    ''' </summary>
    Dim FieldnameHash As New Hashtable
    Dim maxlevels As Integer = 0

    Dim table As DataTable = New DataTable

    Dim AddToGridRow As Boolean = True
    Dim GridExportPasswordState As Integer = 0

    Dim tpd As New TargetPremiumData
    Dim targetTimerCounter As Integer = 0

    ''' <summary>
    ''' Both popup flags start False, so neither picker may open until code sets its flag.
    ''' </summary>
    Dim mmbAllowPopup As Boolean = False
    Dim mlbAllowPopup As Boolean = False
    Dim mlbmmbcomboHasFocus As Boolean = False
    Dim mmbmlbmousemove As Decimal = -1

    ''' <summary>
    ''' InitializeComponent runs first so every designer-created control exists before MyInit runs
    ''' and touches it.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
        MyInit()
    End Sub

    ''' <summary>
    ''' The components container is disposed only when disposing is True, meaning on an explicit
    ''' Dispose call and not from the finalizer. The base class is always called afterward so it can
    ''' release its own resources.
    ''' </summary>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

End Class
