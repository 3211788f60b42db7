Imports MoORateEngine.Enums

Partial Public Class Quote_Debug_Dump_Core_Rates
    Inherits DevExpress.XtraEditors.XtraForm

    Public Sub New()
        InitializeComponent()
    End Sub

#Region "Class Attributes"
    Private mState As State = State.Nebraska ' the current state getting data filtered on
    Private mProduct As Product = Product.Secure ' current product getting data filtered on

#End Region

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents XtraTabControl1 As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents XtraTabPage1 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents BaseGridControl As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents XtraTabPage2 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents InflationGridControl As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colState As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPeriod As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSex As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAge18 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAge36 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAge37 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAge38 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAge39 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAge40 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAge41 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAge42 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAge43 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAge44 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAge45 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAge46 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAge47 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAge48 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAge49 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAge50 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAge51 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAge52 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAge53 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAge54 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAge55 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAge56 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAge57 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAge58 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAge59 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAge60 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAge61 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAge62 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAge63 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAge64 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAge65 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAge66 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAge67 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAge68 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAge69 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAge70 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAge71 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAge72 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAge73 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAge74 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAge75 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAge76 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAge77 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAge78 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAge79 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAge80 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAge81 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAge82 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAge83 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAge84 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAge85 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAge86 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAge87 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colId1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colState1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAge As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSex1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colInflationType As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colInflationTerm As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPercent100 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPercent125 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPercent150 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPercent175 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPercent200 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPercent225 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPercent250 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPercent275 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPercent300 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPercent325 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPercent350 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPercent375 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPercent400 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPercent425 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPercent450 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPercent475 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPercent500 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents XtraTabPage3 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents MiscGridControl As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView3 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents XtraTabPage4 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents NfoGridControl As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView4 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents XtraTabPage5 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents RopGridControl As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView5 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents XtraTabPage6 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents LpoGridControl As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView6 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colId2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colState2 As DevExpress.XtraGrid.Columns.GridColumn

End Class
