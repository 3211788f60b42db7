Partial Public Class LTC13DataSet
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class MiscDataTable
        Inherits Global.System.Data.TypedTableBase(Of MiscRow)
        
        Private columnId As Global.System.Data.DataColumn
        
        Private columnState As Global.System.Data.DataColumn
        
        Private columnElimDays0 As Global.System.Data.DataColumn
        
        Private columnElimDays30 As Global.System.Data.DataColumn
        
        Private columnElimDays60 As Global.System.Data.DataColumn
        
        Private columnElimDays90 As Global.System.Data.DataColumn
        
        Private columnElimDays180 As Global.System.Data.DataColumn
        
        Private columnElimDays365 As Global.System.Data.DataColumn
        
        Private columnHhcBasicHhcOptionPercent50 As Global.System.Data.DataColumn
        
        Private columnHhcBasicHhcOptionPercent75 As Global.System.Data.DataColumn
        
        Private columnHhcBasicHhcOptionPercent100 As Global.System.Data.DataColumn
        
        Private columnHhcProfessionalHhcOptionPercent50 As Global.System.Data.DataColumn
        
        Private columnHhcProfessionalHhcOptionPercent75 As Global.System.Data.DataColumn
        
        Private columnHhcProfessionalHhcOptionPercent100 As Global.System.Data.DataColumn
        
        Private columnHhcElimWaiverNone As Global.System.Data.DataColumn
        
        Private columnHhcElimWaiverYesElimDays0 As Global.System.Data.DataColumn
        
        Private columnHhcElimWaiverYesElimDays30 As Global.System.Data.DataColumn
        
        Private columnHhcElimWaiverYesElimDays60 As Global.System.Data.DataColumn
        
        Private columnHhcElimWaiverYesElimDays90 As Global.System.Data.DataColumn
        
        Private columnHhcElimWaiverYesElimDays180 As Global.System.Data.DataColumn
        
        Private columnHhcElimWaiverYesElimDays365 As Global.System.Data.DataColumn
        
        Private columnSharedCareNone As Global.System.Data.DataColumn
        
        Private columnSharedCarePeriodDays720 As Global.System.Data.DataColumn
        
        Private columnSharedCarePeriodDays1080 As Global.System.Data.DataColumn
        
        Private columnSharedCarePeriodDays1440 As Global.System.Data.DataColumn
        
        Private columnSharedCarePeriodDays1800 As Global.System.Data.DataColumn
        
        Private columnSharedCarePeriodDays2160 As Global.System.Data.DataColumn
        
        Private columnSharedCarePeriodDays2880 As Global.System.Data.DataColumn
        
        Private columnSecurityNone As Global.System.Data.DataColumn
        
        Private columnSecurityYes As Global.System.Data.DataColumn
        
        Private columnJointWopNone As Global.System.Data.DataColumn
        
        Private columnJointWopYes As Global.System.Data.DataColumn
        
        Private columnCashNone As Global.System.Data.DataColumn
        
        Private columnCashPercent30HhcOptionPercent50 As Global.System.Data.DataColumn
        
        Private columnCashPercent30HhcOptionPercent75 As Global.System.Data.DataColumn
        
        Private columnCashPercent30HhcOptionPercent100 As Global.System.Data.DataColumn
        
        Private columnCashPercent40HhcOptionPercent50 As Global.System.Data.DataColumn
        
        Private columnCashPercent40HhcOptionPercent75 As Global.System.Data.DataColumn
        
        Private columnCashPercent40HhcOptionPercent100 As Global.System.Data.DataColumn
        
        Private columnSurvivorshipNone As Global.System.Data.DataColumn
        
        Private columnSurvivorshipDays2520 As Global.System.Data.DataColumn
        
        Private columnSurvivorshipDays2880 As Global.System.Data.DataColumn
        
        Private columnSurvivorshipDays3600 As Global.System.Data.DataColumn
        
        Private columnAlfOptionPercent50 As Global.System.Data.DataColumn
        
        Private columnAlfOptionPercent60 As Global.System.Data.DataColumn
        
        Private columnAlfOptionPercent70 As Global.System.Data.DataColumn
        
        Private columnAlfOptionPercent75 As Global.System.Data.DataColumn
        
        Private columnAlfOptionPercent80 As Global.System.Data.DataColumn
        
        Private columnAlfOptionPercent100 As Global.System.Data.DataColumn
        
        Private columnModeAnnual As Global.System.Data.DataColumn
        
        Private columnModeSemiAnnual As Global.System.Data.DataColumn
        
        Private columnModeQuarterly As Global.System.Data.DataColumn
        
        Private columnModeMonthly As Global.System.Data.DataColumn
        
        Private columnModeCreditCard As Global.System.Data.DataColumn
        
        Private columnRateclassPreferred As Global.System.Data.DataColumn
        
        Private columnRateclassSelect As Global.System.Data.DataColumn
        
        Private columnRateclassClassI As Global.System.Data.DataColumn
        
        Private columnRateclassClassII As Global.System.Data.DataColumn
        
        Private columnProducerDiscountNone As Global.System.Data.DataColumn
        
        Private columnProducerDiscountPercent5 As Global.System.Data.DataColumn
        
        Private columnAssociationDiscountNone As Global.System.Data.DataColumn
        
        Private columnAssociationDiscountPercent5 As Global.System.Data.DataColumn
        
        Private columnCommonEmployerDiscountNone As Global.System.Data.DataColumn
        
        Private columnCommonEmployerDiscountPercent5 As Global.System.Data.DataColumn
        
        Private columnPartnersBothInsured As Global.System.Data.DataColumn
        
        Private columnPartnersOneInsured As Global.System.Data.DataColumn
        
        Private columnPartnersNone As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Misc"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property StateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnState
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ElimDays0Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnElimDays0
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ElimDays30Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnElimDays30
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ElimDays60Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnElimDays60
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ElimDays90Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnElimDays90
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ElimDays180Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnElimDays180
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ElimDays365Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnElimDays365
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HhcBasicHhcOptionPercent50Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHhcBasicHhcOptionPercent50
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HhcBasicHhcOptionPercent75Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHhcBasicHhcOptionPercent75
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HhcBasicHhcOptionPercent100Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHhcBasicHhcOptionPercent100
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HhcProfessionalHhcOptionPercent50Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHhcProfessionalHhcOptionPercent50
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HhcProfessionalHhcOptionPercent75Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHhcProfessionalHhcOptionPercent75
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HhcProfessionalHhcOptionPercent100Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHhcProfessionalHhcOptionPercent100
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HhcElimWaiverNoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHhcElimWaiverNone
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HhcElimWaiverYesElimDays0Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHhcElimWaiverYesElimDays0
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HhcElimWaiverYesElimDays30Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHhcElimWaiverYesElimDays30
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HhcElimWaiverYesElimDays60Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHhcElimWaiverYesElimDays60
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HhcElimWaiverYesElimDays90Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHhcElimWaiverYesElimDays90
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HhcElimWaiverYesElimDays180Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHhcElimWaiverYesElimDays180
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HhcElimWaiverYesElimDays365Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHhcElimWaiverYesElimDays365
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SharedCareNoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSharedCareNone
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SharedCarePeriodDays720Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSharedCarePeriodDays720
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SharedCarePeriodDays1080Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSharedCarePeriodDays1080
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SharedCarePeriodDays1440Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSharedCarePeriodDays1440
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SharedCarePeriodDays1800Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSharedCarePeriodDays1800
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SharedCarePeriodDays2160Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSharedCarePeriodDays2160
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SharedCarePeriodDays2880Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSharedCarePeriodDays2880
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SecurityNoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSecurityNone
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SecurityYesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSecurityYes
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JointWopNoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJointWopNone
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JointWopYesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJointWopYes
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CashNoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCashNone
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CashPercent30HhcOptionPercent50Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCashPercent30HhcOptionPercent50
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CashPercent30HhcOptionPercent75Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCashPercent30HhcOptionPercent75
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CashPercent30HhcOptionPercent100Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCashPercent30HhcOptionPercent100
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CashPercent40HhcOptionPercent50Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCashPercent40HhcOptionPercent50
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CashPercent40HhcOptionPercent75Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCashPercent40HhcOptionPercent75
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CashPercent40HhcOptionPercent100Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCashPercent40HhcOptionPercent100
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SurvivorshipNoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSurvivorshipNone
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SurvivorshipDays2520Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSurvivorshipDays2520
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SurvivorshipDays2880Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSurvivorshipDays2880
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SurvivorshipDays3600Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSurvivorshipDays3600
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AlfOptionPercent50Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAlfOptionPercent50
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AlfOptionPercent60Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAlfOptionPercent60
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AlfOptionPercent70Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAlfOptionPercent70
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AlfOptionPercent75Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAlfOptionPercent75
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AlfOptionPercent80Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAlfOptionPercent80
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AlfOptionPercent100Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAlfOptionPercent100
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ModeAnnualColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnModeAnnual
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ModeSemiAnnualColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnModeSemiAnnual
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ModeQuarterlyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnModeQuarterly
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ModeMonthlyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnModeMonthly
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ModeCreditCardColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnModeCreditCard
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RateclassPreferredColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRateclassPreferred
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RateclassSelectColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRateclassSelect
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RateclassClassIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRateclassClassI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RateclassClassIIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRateclassClassII
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ProducerDiscountNoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProducerDiscountNone
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ProducerDiscountPercent5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnProducerDiscountPercent5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AssociationDiscountNoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAssociationDiscountNone
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AssociationDiscountPercent5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAssociationDiscountPercent5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CommonEmployerDiscountNoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCommonEmployerDiscountNone
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CommonEmployerDiscountPercent5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCommonEmployerDiscountPercent5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PartnersBothInsuredColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPartnersBothInsured
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PartnersOneInsuredColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPartnersOneInsured
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PartnersNoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPartnersNone
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As MiscRow
            Get
                Return CType(Me.Rows(index),MiscRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event MiscRowChanging As MiscRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event MiscRowChanged As MiscRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event MiscRowDeleting As MiscRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event MiscRowDeleted As MiscRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddMiscRow(ByVal row As MiscRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddMiscRow( _
                    ByVal Id As String,  _
                    ByVal State As String,  _
                    ByVal ElimDays0 As Decimal,  _
                    ByVal ElimDays30 As Decimal,  _
                    ByVal ElimDays60 As Decimal,  _
                    ByVal ElimDays90 As Decimal,  _
                    ByVal ElimDays180 As Decimal,  _
                    ByVal ElimDays365 As Decimal,  _
                    ByVal HhcBasicHhcOptionPercent50 As Decimal,  _
                    ByVal HhcBasicHhcOptionPercent75 As Decimal,  _
                    ByVal HhcBasicHhcOptionPercent100 As Decimal,  _
                    ByVal HhcProfessionalHhcOptionPercent50 As Decimal,  _
                    ByVal HhcProfessionalHhcOptionPercent75 As Decimal,  _
                    ByVal HhcProfessionalHhcOptionPercent100 As Decimal,  _
                    ByVal HhcElimWaiverNone As Decimal,  _
                    ByVal HhcElimWaiverYesElimDays0 As Decimal,  _
                    ByVal HhcElimWaiverYesElimDays30 As Decimal,  _
                    ByVal HhcElimWaiverYesElimDays60 As Decimal,  _
                    ByVal HhcElimWaiverYesElimDays90 As Decimal,  _
                    ByVal HhcElimWaiverYesElimDays180 As Decimal,  _
                    ByVal HhcElimWaiverYesElimDays365 As Decimal,  _
                    ByVal SharedCareNone As Decimal,  _
                    ByVal SharedCarePeriodDays720 As Decimal,  _
                    ByVal SharedCarePeriodDays1080 As Decimal,  _
                    ByVal SharedCarePeriodDays1440 As Decimal,  _
                    ByVal SharedCarePeriodDays1800 As Decimal,  _
                    ByVal SharedCarePeriodDays2160 As Decimal,  _
                    ByVal SharedCarePeriodDays2880 As Decimal,  _
                    ByVal SecurityNone As Decimal,  _
                    ByVal SecurityYes As Decimal,  _
                    ByVal JointWopNone As Decimal,  _
                    ByVal JointWopYes As Decimal,  _
                    ByVal CashNone As Decimal,  _
                    ByVal CashPercent30HhcOptionPercent50 As Decimal,  _
                    ByVal CashPercent30HhcOptionPercent75 As Decimal,  _
                    ByVal CashPercent30HhcOptionPercent100 As Decimal,  _
                    ByVal CashPercent40HhcOptionPercent50 As Decimal,  _
                    ByVal CashPercent40HhcOptionPercent75 As Decimal,  _
                    ByVal CashPercent40HhcOptionPercent100 As Decimal,  _
                    ByVal SurvivorshipNone As Decimal,  _
                    ByVal SurvivorshipDays2520 As Decimal,  _
                    ByVal SurvivorshipDays2880 As Decimal,  _
                    ByVal SurvivorshipDays3600 As Decimal,  _
                    ByVal AlfOptionPercent50 As Decimal,  _
                    ByVal AlfOptionPercent60 As Decimal,  _
                    ByVal AlfOptionPercent70 As Decimal,  _
                    ByVal AlfOptionPercent75 As Decimal,  _
                    ByVal AlfOptionPercent80 As Decimal,  _
                    ByVal AlfOptionPercent100 As Decimal,  _
                    ByVal ModeAnnual As Decimal,  _
                    ByVal ModeSemiAnnual As Decimal,  _
                    ByVal ModeQuarterly As Decimal,  _
                    ByVal ModeMonthly As Decimal,  _
                    ByVal ModeCreditCard As Decimal,  _
                    ByVal RateclassPreferred As Decimal,  _
                    ByVal RateclassSelect As Decimal,  _
                    ByVal RateclassClassI As Decimal,  _
                    ByVal RateclassClassII As Decimal,  _
                    ByVal ProducerDiscountNone As Decimal,  _
                    ByVal ProducerDiscountPercent5 As Decimal,  _
                    ByVal AssociationDiscountNone As Decimal,  _
                    ByVal AssociationDiscountPercent5 As Decimal,  _
                    ByVal CommonEmployerDiscountNone As Decimal,  _
                    ByVal CommonEmployerDiscountPercent5 As Decimal,  _
                    ByVal PartnersBothInsured As Decimal,  _
                    ByVal PartnersOneInsured As Decimal,  _
                    ByVal PartnersNone As Decimal) As MiscRow
            Dim rowMiscRow As MiscRow = CType(Me.NewRow,MiscRow)
            Dim columnValuesArray() As Object = New Object() {Id, State, ElimDays0, ElimDays30, ElimDays60, ElimDays90, ElimDays180, ElimDays365, HhcBasicHhcOptionPercent50, HhcBasicHhcOptionPercent75, HhcBasicHhcOptionPercent100, HhcProfessionalHhcOptionPercent50, HhcProfessionalHhcOptionPercent75, HhcProfessionalHhcOptionPercent100, HhcElimWaiverNone, HhcElimWaiverYesElimDays0, HhcElimWaiverYesElimDays30, HhcElimWaiverYesElimDays60, HhcElimWaiverYesElimDays90, HhcElimWaiverYesElimDays180, HhcElimWaiverYesElimDays365, SharedCareNone, SharedCarePeriodDays720, SharedCarePeriodDays1080, SharedCarePeriodDays1440, SharedCarePeriodDays1800, SharedCarePeriodDays2160, SharedCarePeriodDays2880, SecurityNone, SecurityYes, JointWopNone, JointWopYes, CashNone, CashPercent30HhcOptionPercent50, CashPercent30HhcOptionPercent75, CashPercent30HhcOptionPercent100, CashPercent40HhcOptionPercent50, CashPercent40HhcOptionPercent75, CashPercent40HhcOptionPercent100, SurvivorshipNone, SurvivorshipDays2520, SurvivorshipDays2880, SurvivorshipDays3600, AlfOptionPercent50, AlfOptionPercent60, AlfOptionPercent70, AlfOptionPercent75, AlfOptionPercent80, AlfOptionPercent100, ModeAnnual, ModeSemiAnnual, ModeQuarterly, ModeMonthly, ModeCreditCard, RateclassPreferred, RateclassSelect, RateclassClassI, RateclassClassII, ProducerDiscountNone, ProducerDiscountPercent5, AssociationDiscountNone, AssociationDiscountPercent5, CommonEmployerDiscountNone, CommonEmployerDiscountPercent5, PartnersBothInsured, PartnersOneInsured, PartnersNone}
            rowMiscRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowMiscRow)
            Return rowMiscRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindById(ByVal Id As String) As MiscRow
            Return CType(Me.Rows.Find(New Object() {Id}),MiscRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As MiscDataTable = CType(MyBase.Clone,MiscDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New MiscDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnId = MyBase.Columns("Id")
            Me.columnState = MyBase.Columns("State")
            Me.columnElimDays0 = MyBase.Columns("ElimDays0")
            Me.columnElimDays30 = MyBase.Columns("ElimDays30")
            Me.columnElimDays60 = MyBase.Columns("ElimDays60")
            Me.columnElimDays90 = MyBase.Columns("ElimDays90")
            Me.columnElimDays180 = MyBase.Columns("ElimDays180")
            Me.columnElimDays365 = MyBase.Columns("ElimDays365")
            Me.columnHhcBasicHhcOptionPercent50 = MyBase.Columns("HhcBasicHhcOptionPercent50")
            Me.columnHhcBasicHhcOptionPercent75 = MyBase.Columns("HhcBasicHhcOptionPercent75")
            Me.columnHhcBasicHhcOptionPercent100 = MyBase.Columns("HhcBasicHhcOptionPercent100")
            Me.columnHhcProfessionalHhcOptionPercent50 = MyBase.Columns("HhcProfessionalHhcOptionPercent50")
            Me.columnHhcProfessionalHhcOptionPercent75 = MyBase.Columns("HhcProfessionalHhcOptionPercent75")
            Me.columnHhcProfessionalHhcOptionPercent100 = MyBase.Columns("HhcProfessionalHhcOptionPercent100")
            Me.columnHhcElimWaiverNone = MyBase.Columns("HhcElimWaiverNone")
            Me.columnHhcElimWaiverYesElimDays0 = MyBase.Columns("HhcElimWaiverYesElimDays0")
            Me.columnHhcElimWaiverYesElimDays30 = MyBase.Columns("HhcElimWaiverYesElimDays30")
            Me.columnHhcElimWaiverYesElimDays60 = MyBase.Columns("HhcElimWaiverYesElimDays60")
            Me.columnHhcElimWaiverYesElimDays90 = MyBase.Columns("HhcElimWaiverYesElimDays90")
            Me.columnHhcElimWaiverYesElimDays180 = MyBase.Columns("HhcElimWaiverYesElimDays180")
            Me.columnHhcElimWaiverYesElimDays365 = MyBase.Columns("HhcElimWaiverYesElimDays365")
            Me.columnSharedCareNone = MyBase.Columns("SharedCareNone")
            Me.columnSharedCarePeriodDays720 = MyBase.Columns("SharedCarePeriodDays720")
            Me.columnSharedCarePeriodDays1080 = MyBase.Columns("SharedCarePeriodDays1080")
            Me.columnSharedCarePeriodDays1440 = MyBase.Columns("SharedCarePeriodDays1440")
            Me.columnSharedCarePeriodDays1800 = MyBase.Columns("SharedCarePeriodDays1800")
            Me.columnSharedCarePeriodDays2160 = MyBase.Columns("SharedCarePeriodDays2160")
            Me.columnSharedCarePeriodDays2880 = MyBase.Columns("SharedCarePeriodDays2880")
            Me.columnSecurityNone = MyBase.Columns("SecurityNone")
            Me.columnSecurityYes = MyBase.Columns("SecurityYes")
            Me.columnJointWopNone = MyBase.Columns("JointWopNone")
            Me.columnJointWopYes = MyBase.Columns("JointWopYes")
            Me.columnCashNone = MyBase.Columns("CashNone")
            Me.columnCashPercent30HhcOptionPercent50 = MyBase.Columns("CashPercent30HhcOptionPercent50")
            Me.columnCashPercent30HhcOptionPercent75 = MyBase.Columns("CashPercent30HhcOptionPercent75")
            Me.columnCashPercent30HhcOptionPercent100 = MyBase.Columns("CashPercent30HhcOptionPercent100")
            Me.columnCashPercent40HhcOptionPercent50 = MyBase.Columns("CashPercent40HhcOptionPercent50")
            Me.columnCashPercent40HhcOptionPercent75 = MyBase.Columns("CashPercent40HhcOptionPercent75")
            Me.columnCashPercent40HhcOptionPercent100 = MyBase.Columns("CashPercent40HhcOptionPercent100")
            Me.columnSurvivorshipNone = MyBase.Columns("SurvivorshipNone")
            Me.columnSurvivorshipDays2520 = MyBase.Columns("SurvivorshipDays2520")
            Me.columnSurvivorshipDays2880 = MyBase.Columns("SurvivorshipDays2880")
            Me.columnSurvivorshipDays3600 = MyBase.Columns("SurvivorshipDays3600")
            Me.columnAlfOptionPercent50 = MyBase.Columns("AlfOptionPercent50")
            Me.columnAlfOptionPercent60 = MyBase.Columns("AlfOptionPercent60")
            Me.columnAlfOptionPercent70 = MyBase.Columns("AlfOptionPercent70")
            Me.columnAlfOptionPercent75 = MyBase.Columns("AlfOptionPercent75")
            Me.columnAlfOptionPercent80 = MyBase.Columns("AlfOptionPercent80")
            Me.columnAlfOptionPercent100 = MyBase.Columns("AlfOptionPercent100")
            Me.columnModeAnnual = MyBase.Columns("ModeAnnual")
            Me.columnModeSemiAnnual = MyBase.Columns("ModeSemiAnnual")
            Me.columnModeQuarterly = MyBase.Columns("ModeQuarterly")
            Me.columnModeMonthly = MyBase.Columns("ModeMonthly")
            Me.columnModeCreditCard = MyBase.Columns("ModeCreditCard")
            Me.columnRateclassPreferred = MyBase.Columns("RateclassPreferred")
            Me.columnRateclassSelect = MyBase.Columns("RateclassSelect")
            Me.columnRateclassClassI = MyBase.Columns("RateclassClassI")
            Me.columnRateclassClassII = MyBase.Columns("RateclassClassII")
            Me.columnProducerDiscountNone = MyBase.Columns("ProducerDiscountNone")
            Me.columnProducerDiscountPercent5 = MyBase.Columns("ProducerDiscountPercent5")
            Me.columnAssociationDiscountNone = MyBase.Columns("AssociationDiscountNone")
            Me.columnAssociationDiscountPercent5 = MyBase.Columns("AssociationDiscountPercent5")
            Me.columnCommonEmployerDiscountNone = MyBase.Columns("CommonEmployerDiscountNone")
            Me.columnCommonEmployerDiscountPercent5 = MyBase.Columns("CommonEmployerDiscountPercent5")
            Me.columnPartnersBothInsured = MyBase.Columns("PartnersBothInsured")
            Me.columnPartnersOneInsured = MyBase.Columns("PartnersOneInsured")
            Me.columnPartnersNone = MyBase.Columns("PartnersNone")
        End Sub
        
    End Class
    
End Class
