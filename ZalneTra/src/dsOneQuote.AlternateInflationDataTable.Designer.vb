Partial Public Class dsOneQuote
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class alternateInflationDataTable
        Inherits Global.System.Data.TypedTableBase(Of alternateInflationRow)
        
        Private columnheader_designed_for As Global.System.Data.DataColumn
        
        Private columnheader_cf_benefit As Global.System.Data.DataColumn
        
        Private columnheader_mmb As Global.System.Data.DataColumn
        
        Private columnheader_benefit_duration As Global.System.Data.DataColumn
        
        Private columnheader_max_lifetime As Global.System.Data.DataColumn
        
        Private columnheader_rate_class As Global.System.Data.DataColumn
        
        Private columnheader_elimination_period As Global.System.Data.DataColumn
        
        Private columnheader_cf_elimination_period As Global.System.Data.DataColumn
        
        Private columnheader_inflation_protection As Global.System.Data.DataColumn
        
        Private columnheader_mode As Global.System.Data.DataColumn
        
        Private columnreport_title As Global.System.Data.DataColumn
        
        Private columndisclaimer As Global.System.Data.DataColumn
        
        Private columninflation_protection_theader As Global.System.Data.DataColumn
        
        Private columnbenefit_multiplier_theader As Global.System.Data.DataColumn
        
        Private columntheader As Global.System.Data.DataColumn
        
        Private columntheader_1 As Global.System.Data.DataColumn
        
        Private columntheader_2 As Global.System.Data.DataColumn
        
        Private columntheader_3 As Global.System.Data.DataColumn
        
        Private columntheader_4 As Global.System.Data.DataColumn
        
        Private columntheader_5 As Global.System.Data.DataColumn
        
        Private columntheader_6 As Global.System.Data.DataColumn
        
        Private columninflation_protection_value As Global.System.Data.DataColumn
        
        Private columnbenefit_multiplier_value As Global.System.Data.DataColumn
        
        Private columnpremium_1 As Global.System.Data.DataColumn
        
        Private columnpremium_2 As Global.System.Data.DataColumn
        
        Private columnpremium_3 As Global.System.Data.DataColumn
        
        Private columnpremium_4 As Global.System.Data.DataColumn
        
        Private columnpremium_5 As Global.System.Data.DataColumn
        
        Private columnpremium_6 As Global.System.Data.DataColumn
        
        Private columnsame_as_quote As Global.System.Data.DataColumn
        
        Private columninflationorder As Global.System.Data.DataColumn
        
        Private columnmultiplierorder As Global.System.Data.DataColumn
        
        Private columnquoteName As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "alternateInflation"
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
        Public ReadOnly Property header_designed_forColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnheader_designed_for
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property header_cf_benefitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnheader_cf_benefit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property header_mmbColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnheader_mmb
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property header_benefit_durationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnheader_benefit_duration
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property header_max_lifetimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnheader_max_lifetime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property header_rate_classColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnheader_rate_class
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property header_elimination_periodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnheader_elimination_period
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property header_cf_elimination_periodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnheader_cf_elimination_period
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property header_inflation_protectionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnheader_inflation_protection
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property header_modeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnheader_mode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property report_titleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnreport_title
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property disclaimerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndisclaimer
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property inflation_protection_theaderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninflation_protection_theader
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property benefit_multiplier_theaderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbenefit_multiplier_theader
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property theaderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntheader
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property theader_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntheader_1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property theader_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntheader_2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property theader_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntheader_3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property theader_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntheader_4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property theader_5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntheader_5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property theader_6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntheader_6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property inflation_protection_valueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninflation_protection_value
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property benefit_multiplier_valueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbenefit_multiplier_value
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property premium_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnpremium_1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property premium_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnpremium_2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property premium_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnpremium_3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property premium_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnpremium_4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property premium_5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnpremium_5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property premium_6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnpremium_6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property same_as_quoteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsame_as_quote
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property inflationorderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninflationorder
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property multiplierorderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmultiplierorder
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property quoteNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnquoteName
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As alternateInflationRow
            Get
                Return CType(Me.Rows(index),alternateInflationRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event alternateInflationRowChanging As alternateInflationRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event alternateInflationRowChanged As alternateInflationRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event alternateInflationRowDeleting As alternateInflationRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event alternateInflationRowDeleted As alternateInflationRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddalternateInflationRow(ByVal row As alternateInflationRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddalternateInflationRow( _
                    ByVal header_designed_for As String,  _
                    ByVal header_cf_benefit As String,  _
                    ByVal header_mmb As String,  _
                    ByVal header_benefit_duration As String,  _
                    ByVal header_max_lifetime As String,  _
                    ByVal header_rate_class As String,  _
                    ByVal header_elimination_period As String,  _
                    ByVal header_cf_elimination_period As String,  _
                    ByVal header_inflation_protection As String,  _
                    ByVal header_mode As String,  _
                    ByVal report_title As String,  _
                    ByVal disclaimer As String,  _
                    ByVal inflation_protection_theader As String,  _
                    ByVal benefit_multiplier_theader As String,  _
                    ByVal theader As String,  _
                    ByVal theader_1 As String,  _
                    ByVal theader_2 As String,  _
                    ByVal theader_3 As String,  _
                    ByVal theader_4 As String,  _
                    ByVal theader_5 As String,  _
                    ByVal theader_6 As String,  _
                    ByVal inflation_protection_value As String,  _
                    ByVal benefit_multiplier_value As String,  _
                    ByVal premium_1 As String,  _
                    ByVal premium_2 As String,  _
                    ByVal premium_3 As String,  _
                    ByVal premium_4 As String,  _
                    ByVal premium_5 As String,  _
                    ByVal premium_6 As String,  _
                    ByVal same_as_quote As Integer,  _
                    ByVal inflationorder As Integer,  _
                    ByVal multiplierorder As Integer,  _
                    ByVal quoteName As String) As alternateInflationRow
            Dim rowalternateInflationRow As alternateInflationRow = CType(Me.NewRow,alternateInflationRow)
            Dim columnValuesArray() As Object = New Object() {header_designed_for, header_cf_benefit, header_mmb, header_benefit_duration, header_max_lifetime, header_rate_class, header_elimination_period, header_cf_elimination_period, header_inflation_protection, header_mode, report_title, disclaimer, inflation_protection_theader, benefit_multiplier_theader, theader, theader_1, theader_2, theader_3, theader_4, theader_5, theader_6, inflation_protection_value, benefit_multiplier_value, premium_1, premium_2, premium_3, premium_4, premium_5, premium_6, same_as_quote, inflationorder, multiplierorder, quoteName}
            rowalternateInflationRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowalternateInflationRow)
            Return rowalternateInflationRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As alternateInflationDataTable = CType(MyBase.Clone,alternateInflationDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New alternateInflationDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnheader_designed_for = MyBase.Columns("header_designed_for")
            Me.columnheader_cf_benefit = MyBase.Columns("header_cf_benefit")
            Me.columnheader_mmb = MyBase.Columns("header_mmb")
            Me.columnheader_benefit_duration = MyBase.Columns("header_benefit_duration")
            Me.columnheader_max_lifetime = MyBase.Columns("header_max_lifetime")
            Me.columnheader_rate_class = MyBase.Columns("header_rate_class")
            Me.columnheader_elimination_period = MyBase.Columns("header_elimination_period")
            Me.columnheader_cf_elimination_period = MyBase.Columns("header_cf_elimination_period")
            Me.columnheader_inflation_protection = MyBase.Columns("header_inflation_protection")
            Me.columnheader_mode = MyBase.Columns("header_mode")
            Me.columnreport_title = MyBase.Columns("report_title")
            Me.columndisclaimer = MyBase.Columns("disclaimer")
            Me.columninflation_protection_theader = MyBase.Columns("inflation_protection_theader")
            Me.columnbenefit_multiplier_theader = MyBase.Columns("benefit_multiplier_theader")
            Me.columntheader = MyBase.Columns("theader")
            Me.columntheader_1 = MyBase.Columns("theader_1")
            Me.columntheader_2 = MyBase.Columns("theader_2")
            Me.columntheader_3 = MyBase.Columns("theader_3")
            Me.columntheader_4 = MyBase.Columns("theader_4")
            Me.columntheader_5 = MyBase.Columns("theader_5")
            Me.columntheader_6 = MyBase.Columns("theader_6")
            Me.columninflation_protection_value = MyBase.Columns("inflation_protection_value")
            Me.columnbenefit_multiplier_value = MyBase.Columns("benefit_multiplier_value")
            Me.columnpremium_1 = MyBase.Columns("premium_1")
            Me.columnpremium_2 = MyBase.Columns("premium_2")
            Me.columnpremium_3 = MyBase.Columns("premium_3")
            Me.columnpremium_4 = MyBase.Columns("premium_4")
            Me.columnpremium_5 = MyBase.Columns("premium_5")
            Me.columnpremium_6 = MyBase.Columns("premium_6")
            Me.columnsame_as_quote = MyBase.Columns("same_as_quote")
            Me.columninflationorder = MyBase.Columns("inflationorder")
            Me.columnmultiplierorder = MyBase.Columns("multiplierorder")
            Me.columnquoteName = MyBase.Columns("quoteName")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnheader_designed_for = New Global.System.Data.DataColumn("header_designed_for", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnheader_designed_for)
            Me.columnheader_cf_benefit = New Global.System.Data.DataColumn("header_cf_benefit", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnheader_cf_benefit)
            Me.columnheader_mmb = New Global.System.Data.DataColumn("header_mmb", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnheader_mmb)
            Me.columnheader_benefit_duration = New Global.System.Data.DataColumn("header_benefit_duration", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnheader_benefit_duration)
            Me.columnheader_max_lifetime = New Global.System.Data.DataColumn("header_max_lifetime", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnheader_max_lifetime)
            Me.columnheader_rate_class = New Global.System.Data.DataColumn("header_rate_class", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnheader_rate_class)
            Me.columnheader_elimination_period = New Global.System.Data.DataColumn("header_elimination_period", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnheader_elimination_period)
            Me.columnheader_cf_elimination_period = New Global.System.Data.DataColumn("header_cf_elimination_period", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnheader_cf_elimination_period)
            Me.columnheader_inflation_protection = New Global.System.Data.DataColumn("header_inflation_protection", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnheader_inflation_protection)
            Me.columnheader_mode = New Global.System.Data.DataColumn("header_mode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnheader_mode)
            Me.columnreport_title = New Global.System.Data.DataColumn("report_title", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnreport_title)
            Me.columndisclaimer = New Global.System.Data.DataColumn("disclaimer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndisclaimer)
            Me.columninflation_protection_theader = New Global.System.Data.DataColumn("inflation_protection_theader", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninflation_protection_theader)
            Me.columnbenefit_multiplier_theader = New Global.System.Data.DataColumn("benefit_multiplier_theader", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbenefit_multiplier_theader)
            Me.columntheader = New Global.System.Data.DataColumn("theader", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntheader)
            Me.columntheader_1 = New Global.System.Data.DataColumn("theader_1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntheader_1)
            Me.columntheader_2 = New Global.System.Data.DataColumn("theader_2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntheader_2)
            Me.columntheader_3 = New Global.System.Data.DataColumn("theader_3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntheader_3)
            Me.columntheader_4 = New Global.System.Data.DataColumn("theader_4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntheader_4)
            Me.columntheader_5 = New Global.System.Data.DataColumn("theader_5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntheader_5)
            Me.columntheader_6 = New Global.System.Data.DataColumn("theader_6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntheader_6)
            Me.columninflation_protection_value = New Global.System.Data.DataColumn("inflation_protection_value", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninflation_protection_value)
            Me.columnbenefit_multiplier_value = New Global.System.Data.DataColumn("benefit_multiplier_value", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbenefit_multiplier_value)
            Me.columnpremium_1 = New Global.System.Data.DataColumn("premium_1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpremium_1)
            Me.columnpremium_2 = New Global.System.Data.DataColumn("premium_2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpremium_2)
            Me.columnpremium_3 = New Global.System.Data.DataColumn("premium_3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpremium_3)
            Me.columnpremium_4 = New Global.System.Data.DataColumn("premium_4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpremium_4)
            Me.columnpremium_5 = New Global.System.Data.DataColumn("premium_5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpremium_5)
            Me.columnpremium_6 = New Global.System.Data.DataColumn("premium_6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpremium_6)
            Me.columnsame_as_quote = New Global.System.Data.DataColumn("same_as_quote", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsame_as_quote)
            Me.columninflationorder = New Global.System.Data.DataColumn("inflationorder", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninflationorder)
            Me.columnmultiplierorder = New Global.System.Data.DataColumn("multiplierorder", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmultiplierorder)
            Me.columnquoteName = New Global.System.Data.DataColumn("quoteName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnquoteName)
            Me.columnheader_designed_for.DefaultValue = CType("Designed for:",String)
            Me.columnheader_cf_benefit.DefaultValue = CType("Monthly Cash-First Benefit:",String)
            Me.columnheader_mmb.DefaultValue = CType("Maximum Monthly Benefit:",String)
            Me.columnheader_benefit_duration.DefaultValue = CType("Benefit Duration (NH):",String)
            Me.columnheader_max_lifetime.DefaultValue = CType("Maximum Lifetime Benefit:",String)
            Me.columnheader_rate_class.DefaultValue = CType("Rate Classification:",String)
            Me.columnheader_elimination_period.DefaultValue = CType("Elimination Period:",String)
            Me.columnheader_cf_elimination_period.DefaultValue = CType("Cash-First Benefit Elimination Period:",String)
            Me.columnheader_inflation_protection.DefaultValue = CType("Inflation Protection:",String)
            Me.columnheader_mode.DefaultValue = CType("Mode:",String)
            Me.columnreport_title.DefaultValue = CType("Alternate Coverage Options",String)
            Me.columndisclaimer.DefaultValue = CType("The premiums above are based on the coverage illustrated on the first page of this qu"& _ 
                    "ote.",String)
            Me.columninflation_protection_theader.DefaultValue = CType("Inflation Rider",String)
            Me.columnsame_as_quote.AllowDBNull = false
            Me.columnsame_as_quote.DefaultValue = CType(0,Integer)
            Me.columninflationorder.AllowDBNull = false
            Me.columninflationorder.DefaultValue = CType(0,Integer)
            Me.columnmultiplierorder.AllowDBNull = false
            Me.columnmultiplierorder.DefaultValue = CType(0,Integer)
            Me.columnquoteName.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewalternateInflationRow() As alternateInflationRow
            Return CType(Me.NewRow,alternateInflationRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New alternateInflationRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(alternateInflationRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.alternateInflationRowChangedEvent) Is Nothing) Then
                RaiseEvent alternateInflationRowChanged(Me, New alternateInflationRowChangeEvent(CType(e.Row,alternateInflationRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.alternateInflationRowChangingEvent) Is Nothing) Then
                RaiseEvent alternateInflationRowChanging(Me, New alternateInflationRowChangeEvent(CType(e.Row,alternateInflationRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.alternateInflationRowDeletedEvent) Is Nothing) Then
                RaiseEvent alternateInflationRowDeleted(Me, New alternateInflationRowChangeEvent(CType(e.Row,alternateInflationRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.alternateInflationRowDeletingEvent) Is Nothing) Then
                RaiseEvent alternateInflationRowDeleting(Me, New alternateInflationRowChangeEvent(CType(e.Row,alternateInflationRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemovealternateInflationRow(ByVal row As alternateInflationRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public  Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsOneQuote = New dsOneQuote()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "alternateInflationDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class alternateAlfDataTable
        Inherits Global.System.Data.TypedTableBase(Of alternateAlfRow)
        
        Private columnheader_designed_for As Global.System.Data.DataColumn
        
        Private columnheader_cf_benefit As Global.System.Data.DataColumn
        
        Private columnheader_mmb As Global.System.Data.DataColumn
        
        Private columnheader_benefit_duration As Global.System.Data.DataColumn
        
        Private columnheader_max_lifetime As Global.System.Data.DataColumn
        
        Private columnheader_rate_class As Global.System.Data.DataColumn
        
        Private columnheader_elimination_period As Global.System.Data.DataColumn
        
        Private columnheader_cf_elimination_period As Global.System.Data.DataColumn
        
        Private columnheader_inflation_protection As Global.System.Data.DataColumn
        
        Private columnheader_mode As Global.System.Data.DataColumn
        
        Private columnreport_title As Global.System.Data.DataColumn
        
        Private columndisclaimer As Global.System.Data.DataColumn
        
        Private columnhhcalf_theader As Global.System.Data.DataColumn
        
        Private columnhhc_theader As Global.System.Data.DataColumn
        
        Private columnalf_theader As Global.System.Data.DataColumn
        
        Private columnbenefit_duration_theader As Global.System.Data.DataColumn
        
        Private columnbenefit_duration_theader_1 As Global.System.Data.DataColumn
        
        Private columnbenefit_duration_theader_2 As Global.System.Data.DataColumn
        
        Private columnbenefit_duration_theader_3 As Global.System.Data.DataColumn
        
        Private columnbenefit_duration_theader_4 As Global.System.Data.DataColumn
        
        Private columnbenefit_duration_theader_5 As Global.System.Data.DataColumn
        
        Private columnbenefit_duration_theader_6 As Global.System.Data.DataColumn
        
        Private columnbenefit_duration_theader_7 As Global.System.Data.DataColumn
        
        Private columnhhc_value As Global.System.Data.DataColumn
        
        Private columnalf_value As Global.System.Data.DataColumn
        
        Private columnpremium_1 As Global.System.Data.DataColumn
        
        Private columnpremium_2 As Global.System.Data.DataColumn
        
        Private columnpremium_3 As Global.System.Data.DataColumn
        
        Private columnpremium_4 As Global.System.Data.DataColumn
        
        Private columnpremium_5 As Global.System.Data.DataColumn
        
        Private columnpremium_6 As Global.System.Data.DataColumn
        
        Private columnpremium_7 As Global.System.Data.DataColumn
        
        Private columnsame_as_quote As Global.System.Data.DataColumn
        
        Private columnhhcorder As Global.System.Data.DataColumn
        
        Private columnalforder As Global.System.Data.DataColumn
        
        Private columnquoteName As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "alternateAlf"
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
        Public ReadOnly Property header_designed_forColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnheader_designed_for
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property header_cf_benefitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnheader_cf_benefit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property header_mmbColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnheader_mmb
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property header_benefit_durationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnheader_benefit_duration
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property header_max_lifetimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnheader_max_lifetime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property header_rate_classColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnheader_rate_class
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property header_elimination_periodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnheader_elimination_period
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event alternateAlfRowChanging As alternateAlfRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event alternateAlfRowChanged As alternateAlfRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event alternateAlfRowDeleting As alternateAlfRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event alternateAlfRowDeleted As alternateAlfRowChangeEventHandler
        
    End Class
    
End Class
