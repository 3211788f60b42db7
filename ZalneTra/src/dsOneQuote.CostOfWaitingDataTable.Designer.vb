Option Strict Off
Option Explicit On

Partial Public Class dsOneQuote
    Inherits Global.System.Data.DataSet
    
    Partial Public Class costOfWaitingDataTable
        Inherits Global.System.Data.TypedTableBase(Of costOfWaitingRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property same_as_quoteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsame_as_quote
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As costOfWaitingRow
            Get
                Return CType(Me.Rows(index),costOfWaitingRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddcostOfWaitingRow(ByVal row As costOfWaitingRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddcostOfWaitingRow( _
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
                    ByVal report_description As String,  _
                    ByVal disclaimer As String,  _
                    ByVal rate_class_a_header As String,  _
                    ByVal rate_class_b_header As String,  _
                    ByVal years_header As String,  _
                    ByVal age_header As String,  _
                    ByVal mmb_header As String,  _
                    ByVal mlb_header As String,  _
                    ByVal annual_premium_header As String,  _
                    ByVal total85_premium_header As String,  _
                    ByVal cost_of_waiting_header As String,  _
                    ByVal years As String,  _
                    ByVal age As String,  _
                    ByVal mmb_value As String,  _
                    ByVal mlb_value As String,  _
                    ByVal rate_class_a_annual_premium_value As String,  _
                    ByVal rate_class_a_total85_premium_value As String,  _
                    ByVal rate_class_a_cost_of_waiting_value As String,  _
                    ByVal rate_class_b_annual_premium_value As String,  _
                    ByVal rate_class_b_total85_premium_value As String,  _
                    ByVal rate_class_b_cost_of_waiting_value As String,  _
                    ByVal disclaimer_1_text As String,  _
                    ByVal disclaimer_2_text As String,  _
                    ByVal disclaimer_3_text As String,  _
                    ByVal disclaimer_4_text As String,  _
                    ByVal theorder As Integer,  _
                    ByVal same_as_quote As Integer,  _
                    ByVal quoteName As String) As costOfWaitingRow
            Dim rowcostOfWaitingRow As costOfWaitingRow = CType(Me.NewRow,costOfWaitingRow)
            Dim columnValuesArray() As Object = New Object() {header_designed_for, header_cf_benefit, header_mmb, header_benefit_duration, header_max_lifetime, header_rate_class, header_elimination_period, header_cf_elimination_period, header_inflation_protection, header_mode, report_title, report_description, disclaimer, rate_class_a_header, rate_class_b_header, years_header, age_header, mmb_header, mlb_header, annual_premium_header, total85_premium_header, cost_of_waiting_header, years, age, mmb_value, mlb_value, rate_class_a_annual_premium_value, rate_class_a_total85_premium_value, rate_class_a_cost_of_waiting_value, rate_class_b_annual_premium_value, rate_class_b_total85_premium_value, rate_class_b_cost_of_waiting_value, disclaimer_1_text, disclaimer_2_text, disclaimer_3_text, disclaimer_4_text, theorder, same_as_quote, quoteName}
            rowcostOfWaitingRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowcostOfWaitingRow)
            Return rowcostOfWaitingRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As costOfWaitingDataTable = CType(MyBase.Clone,costOfWaitingDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New costOfWaitingDataTable()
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
            Me.columnreport_description = MyBase.Columns("report_description")
            Me.columndisclaimer = MyBase.Columns("disclaimer")
            Me.columnrate_class_a_header = MyBase.Columns("rate_class_a_header")
            Me.columnrate_class_b_header = MyBase.Columns("rate_class_b_header")
            Me.columnyears_header = MyBase.Columns("years_header")
            Me.columnage_header = MyBase.Columns("age_header")
            Me.columnmmb_header = MyBase.Columns("mmb_header")
            Me.columnmlb_header = MyBase.Columns("mlb_header")
            Me.columnannual_premium_header = MyBase.Columns("annual_premium_header")
            Me.columntotal85_premium_header = MyBase.Columns("total85_premium_header")
            Me.columncost_of_waiting_header = MyBase.Columns("cost_of_waiting_header")
            Me.columnyears = MyBase.Columns("years")
            Me.columnage = MyBase.Columns("age")
            Me.columnmmb_value = MyBase.Columns("mmb_value")
            Me.columnmlb_value = MyBase.Columns("mlb_value")
            Me.columnrate_class_a_annual_premium_value = MyBase.Columns("rate_class_a_annual_premium_value")
            Me.columnrate_class_a_total85_premium_value = MyBase.Columns("rate_class_a_total85_premium_value")
            Me.columnrate_class_a_cost_of_waiting_value = MyBase.Columns("rate_class_a_cost_of_waiting_value")
            Me.columnrate_class_b_annual_premium_value = MyBase.Columns("rate_class_b_annual_premium_value")
            Me.columnrate_class_b_total85_premium_value = MyBase.Columns("rate_class_b_total85_premium_value")
            Me.columnrate_class_b_cost_of_waiting_value = MyBase.Columns("rate_class_b_cost_of_waiting_value")
            Me.columndisclaimer_1_text = MyBase.Columns("disclaimer_1_text")
            Me.columndisclaimer_2_text = MyBase.Columns("disclaimer_2_text")
            Me.columndisclaimer_3_text = MyBase.Columns("disclaimer_3_text")
            Me.columndisclaimer_4_text = MyBase.Columns("disclaimer_4_text")
            Me.columntheorder = MyBase.Columns("theorder")
            Me.columnsame_as_quote = MyBase.Columns("same_as_quote")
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
            Me.columnreport_description = New Global.System.Data.DataColumn("report_description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnreport_description)
            Me.columndisclaimer = New Global.System.Data.DataColumn("disclaimer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndisclaimer)
            Me.columnrate_class_a_header = New Global.System.Data.DataColumn("rate_class_a_header", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrate_class_a_header)
            Me.columnrate_class_b_header = New Global.System.Data.DataColumn("rate_class_b_header", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrate_class_b_header)
            Me.columnyears_header = New Global.System.Data.DataColumn("years_header", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnyears_header)
            Me.columnage_header = New Global.System.Data.DataColumn("age_header", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnage_header)
            Me.columnmmb_header = New Global.System.Data.DataColumn("mmb_header", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmmb_header)
            Me.columnmlb_header = New Global.System.Data.DataColumn("mlb_header", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmlb_header)
            Me.columnannual_premium_header = New Global.System.Data.DataColumn("annual_premium_header", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnannual_premium_header)
            Me.columntotal85_premium_header = New Global.System.Data.DataColumn("total85_premium_header", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntotal85_premium_header)
            Me.columncost_of_waiting_header = New Global.System.Data.DataColumn("cost_of_waiting_header", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncost_of_waiting_header)
            Me.columnyears = New Global.System.Data.DataColumn("years", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnyears)
            Me.columnage = New Global.System.Data.DataColumn("age", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnage)
            Me.columnmmb_value = New Global.System.Data.DataColumn("mmb_value", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmmb_value)
            Me.columnmlb_value = New Global.System.Data.DataColumn("mlb_value", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmlb_value)
            Me.columnrate_class_a_annual_premium_value = New Global.System.Data.DataColumn("rate_class_a_annual_premium_value", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrate_class_a_annual_premium_value)
            Me.columnrate_class_a_total85_premium_value = New Global.System.Data.DataColumn("rate_class_a_total85_premium_value", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrate_class_a_total85_premium_value)
            Me.columnrate_class_a_cost_of_waiting_value = New Global.System.Data.DataColumn("rate_class_a_cost_of_waiting_value", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrate_class_a_cost_of_waiting_value)
            Me.columnrate_class_b_annual_premium_value = New Global.System.Data.DataColumn("rate_class_b_annual_premium_value", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrate_class_b_annual_premium_value)
            Me.columnrate_class_b_total85_premium_value = New Global.System.Data.DataColumn("rate_class_b_total85_premium_value", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrate_class_b_total85_premium_value)
            Me.columnrate_class_b_cost_of_waiting_value = New Global.System.Data.DataColumn("rate_class_b_cost_of_waiting_value", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrate_class_b_cost_of_waiting_value)
            Me.columndisclaimer_1_text = New Global.System.Data.DataColumn("disclaimer_1_text", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndisclaimer_1_text)
            Me.columndisclaimer_2_text = New Global.System.Data.DataColumn("disclaimer_2_text", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndisclaimer_2_text)
            Me.columndisclaimer_3_text = New Global.System.Data.DataColumn("disclaimer_3_text", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndisclaimer_3_text)
            Me.columndisclaimer_4_text = New Global.System.Data.DataColumn("disclaimer_4_text", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndisclaimer_4_text)
            Me.columntheorder = New Global.System.Data.DataColumn("theorder", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntheorder)
            Me.columnsame_as_quote = New Global.System.Data.DataColumn("same_as_quote", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsame_as_quote)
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
            Me.columnreport_title.DefaultValue = CType("Cost of Waiting",String)
            Me.columnreport_description.DefaultValue = CType("What is the dollar cost of waiting? The chart below shows the increase in premium amo"& _ 
                    "unts if you delay purchasing coverage. These calculations assume that you would "& _ 
                    "be insurable, the premiums have not changed, and you purchase the coverage amoun"& _ 
                    "ts illustrated on page 1. These factors can change, which could alter any of the"& _ 
                    " results.",String)
            Me.columndisclaimer.DefaultValue = CType("The premiums above are based on the coverage illustrated on the first page of this quo"& _ 
                    "te.",String)
            Me.columnyears_header.DefaultValue = CType("Purchased",String)
            Me.columnage_header.DefaultValue = CType("Age",String)
            Me.columnmmb_header.DefaultValue = CType("Maximum Monthly Benefit",String)
            Me.columnmlb_header.DefaultValue = CType("Maximum Lifetime Benefit",String)
            Me.columnannual_premium_header.DefaultValue = CType("Annualized Premium",String)
            Me.columntotal85_premium_header.DefaultValue = CType("Premium Paid to Age 85",String)
            Me.columncost_of_waiting_header.DefaultValue = CType("Cost of Waiting",String)
            Me.columndisclaimer_1_text.DefaultValue = CType("Return of Premium at Death - new business rates do not extend beyond the maximum iss"& _ 
                    "ue age of 65.",String)
            Me.columndisclaimer_2_text.DefaultValue = CType("Spouse Benefit option - new business rates do not extend beyond the maximum issue age"& _ 
                    " of 69.",String)
            Me.columndisclaimer_3_text.DefaultValue = CType("10 year, 20 year, To age 65 and Single Premium limited pay options show total premium pa"& _ 
                    "id for payment period, NOT to age 85 as indicated in the column heading.",String)
            Me.columndisclaimer_4_text.DefaultValue = CType("Injury Benefit - new business rates do not extend beyond the maximum issue age of 64.",String)
            Me.columntheorder.AllowDBNull = false
            Me.columntheorder.DefaultValue = CType(0,Integer)
            Me.columnsame_as_quote.DefaultValue = CType(0,Integer)
            Me.columnquoteName.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewcostOfWaitingRow() As costOfWaitingRow
            Return CType(Me.NewRow,costOfWaitingRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New costOfWaitingRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(costOfWaitingRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.costOfWaitingRowChangedEvent) Is Nothing) Then
                RaiseEvent costOfWaitingRowChanged(Me, New costOfWaitingRowChangeEvent(CType(e.Row,costOfWaitingRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.costOfWaitingRowChangingEvent) Is Nothing) Then
                RaiseEvent costOfWaitingRowChanging(Me, New costOfWaitingRowChangeEvent(CType(e.Row,costOfWaitingRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.costOfWaitingRowDeletedEvent) Is Nothing) Then
                RaiseEvent costOfWaitingRowDeleted(Me, New costOfWaitingRowChangeEvent(CType(e.Row,costOfWaitingRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.costOfWaitingRowDeletingEvent) Is Nothing) Then
                RaiseEvent costOfWaitingRowDeleting(Me, New costOfWaitingRowChangeEvent(CType(e.Row,costOfWaitingRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemovecostOfWaitingRow(ByVal row As costOfWaitingRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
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
            attribute2.FixedValue = "costOfWaitingDataTable"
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
    Partial Public Class breakEvenDataTable
        Inherits Global.System.Data.TypedTableBase(Of breakEvenRow)
        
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
        
        Private columnyears_paid_header As Global.System.Data.DataColumn
        
        Private columnannualized_premium_header As Global.System.Data.DataColumn
        
        Private columnfuture_mmb_header As Global.System.Data.DataColumn
        
        Private columndays_to_recover_header As Global.System.Data.DataColumn
        
        Private columnyears As Global.System.Data.DataColumn
        
        Private columnannualized_premium As Global.System.Data.DataColumn
        
        Private columnfuture_mmb_benefit As Global.System.Data.DataColumn
        
        Private columndays_to_recover As Global.System.Data.DataColumn
        
        Private columnage_header As Global.System.Data.DataColumn
        
        Private columnage As Global.System.Data.DataColumn
        
        Private columnreport_description As Global.System.Data.DataColumn
        
        Private columnyearsorder As Global.System.Data.DataColumn
        
        Private columnquoteName As Global.System.Data.DataColumn
        
        Private columndisclaimer As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "breakEven"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event breakEvenRowChanging As breakEvenRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event breakEvenRowChanged As breakEvenRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event breakEvenRowDeleting As breakEvenRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event breakEvenRowDeleted As breakEvenRowChangeEventHandler
        
    End Class
    
End Class
