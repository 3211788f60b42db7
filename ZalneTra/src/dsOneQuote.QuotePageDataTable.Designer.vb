Partial Public Class dsOneQuote
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class quotePageDataTable
        Inherits Global.System.Data.TypedTableBase(Of quotePageRow)
        
        Private columnshow_client_2 As Global.System.Data.DataColumn
        
        Private columnshow_all_modes As Global.System.Data.DataColumn
        
        Private columnclient_1_first_name As Global.System.Data.DataColumn
        
        Private columnclient_2_first_name As Global.System.Data.DataColumn
        
        Private columnclient_1_name_and_age As Global.System.Data.DataColumn
        
        Private columnclient_2_name_and_age As Global.System.Data.DataColumn
        
        Private columndesigned_for As Global.System.Data.DataColumn
        
        Private columndisclaimer_footer_1 As Global.System.Data.DataColumn
        
        Private columndisclaimer_footer_2 As Global.System.Data.DataColumn
        
        Private columnunderwritten_by As Global.System.Data.DataColumn
        
        Private columnheader_cash_first As Global.System.Data.DataColumn
        
        Private columnheader_cash_first_duration As Global.System.Data.DataColumn
        
        Private columnheader_cash_first_elimination As Global.System.Data.DataColumn
        
        Private columnheader_reimbursement As Global.System.Data.DataColumn
        
        Private columnheader_benefit_duration As Global.System.Data.DataColumn
        
        Private columnheader_nursing_home As Global.System.Data.DataColumn
        
        Private columnheader_rate_class As Global.System.Data.DataColumn
        
        Private columnheader_elimination_period As Global.System.Data.DataColumn
        
        Private columnheader_inflation_protection As Global.System.Data.DataColumn
        
        Private columnheader_maximum_lifetime As Global.System.Data.DataColumn
        
        Private columnheader_assisted_living As Global.System.Data.DataColumn
        
        Private columnheader_professional_services As Global.System.Data.DataColumn
        
        Private columnheader_basic_services As Global.System.Data.DataColumn
        
        Private columnheader_waiver_of_elimination As Global.System.Data.DataColumn
        
        Private columnheader_spouse_shared As Global.System.Data.DataColumn
        
        Private columnheader_spouse_security As Global.System.Data.DataColumn
        
        Private columnheader_spouse_waiver As Global.System.Data.DataColumn
        
        Private columnheader_spouse_survivorship As Global.System.Data.DataColumn
        
        Private columnheader_rate_guarantee As Global.System.Data.DataColumn
        
        Private columnheader_restoration As Global.System.Data.DataColumn
        
        Private columnheader_return_of_premium As Global.System.Data.DataColumn
        
        Private columnheader_nonforfeiture As Global.System.Data.DataColumn
        
        Private columnheader_professional_increase As Global.System.Data.DataColumn
        
        Private columnheader_injury_benefit As Global.System.Data.DataColumn
        
        Private columnheader_partnership As Global.System.Data.DataColumn
        
        Private columnheader_premium_payment_period As Global.System.Data.DataColumn
        
        Private columnheader_group_discount As Global.System.Data.DataColumn
        
        Private columnheader_marriage_household_discount As Global.System.Data.DataColumn
        
        Private columnheader_marriage_household_value As Global.System.Data.DataColumn
        
        Private columnheader_gender As Global.System.Data.DataColumn
        
        Private columnheader_rate_discount As Global.System.Data.DataColumn
        
        Private columnheader_producer_discount As Global.System.Data.DataColumn
        
        Private columnheader_medsup_discount As Global.System.Data.DataColumn
        
        Private columnheader_modal_premium As Global.System.Data.DataColumn
        
        Private columnheader_employer_contribution As Global.System.Data.DataColumn
        
        Private columnheader_employee_contribution As Global.System.Data.DataColumn
        
        Private columnheader_amount_to_collect As Global.System.Data.DataColumn
        
        Private columnheader_annual_premium As Global.System.Data.DataColumn
        
        Private columnheader_semi_annual_premium As Global.System.Data.DataColumn
        
        Private columnheader_quarterly_premium As Global.System.Data.DataColumn
        
        Private columnheader_monthly_premium As Global.System.Data.DataColumn
        
        Private columnheader_9_payments_premium As Global.System.Data.DataColumn
        
        Private columnheader_10_payments_premium As Global.System.Data.DataColumn
        
        Private columnheader_11_payments_premium As Global.System.Data.DataColumn
        
        Private columnheader_24_payments_premium As Global.System.Data.DataColumn
        
        Private columnheader_26_payments_premium As Global.System.Data.DataColumn
        
        Private columnheader_52_payments_premium As Global.System.Data.DataColumn
        
        Private columnmainheader_plan_design As Global.System.Data.DataColumn
        
        Private columnmainheader_inflation_protection As Global.System.Data.DataColumn
        
        Private columnmainheader_optional_features As Global.System.Data.DataColumn
        
        Private columnmainheader_total_premium As Global.System.Data.DataColumn
        
        Private columnmainheader_other_modes As Global.System.Data.DataColumn
        
        Private columnclient_1_cash_first As Global.System.Data.DataColumn
        
        Private columnclient_1_cash_first_duration As Global.System.Data.DataColumn
        
        Private columnclient_1_cash_first_elimination As Global.System.Data.DataColumn
        
        Private columnclient_1_benefit_duration As Global.System.Data.DataColumn
        
        Private columnclient_1_nursing_home As Global.System.Data.DataColumn
        
        Private columnclient_1_rate_class As Global.System.Data.DataColumn
        
        Private columnclient_1_elimination_period As Global.System.Data.DataColumn
        
        Private columnclient_1_inflation_protection As Global.System.Data.DataColumn
        
        Private columnclient_1_maximum_lifetime As Global.System.Data.DataColumn
        
        Private columnclient_1_assisted_living As Global.System.Data.DataColumn
        
        Private columnclient_1_professional_services As Global.System.Data.DataColumn
        
        Private columnclient_1_basic_services As Global.System.Data.DataColumn
        
        Private columnclient_1_waiver_of_elimination As Global.System.Data.DataColumn
        
        Private columnclient_1_spouse_shared As Global.System.Data.DataColumn
        
        Private columnclient_1_spouse_security As Global.System.Data.DataColumn
        
        Private columnclient_1_spouse_waiver As Global.System.Data.DataColumn
        
        Private columnclient_1_spouse_survivorship As Global.System.Data.DataColumn
        
        Private columnclient_1_rate_guarantee As Global.System.Data.DataColumn
        
        Private columnclient_1_restoration As Global.System.Data.DataColumn
        
        Private columnclient_1_return_of_premium As Global.System.Data.DataColumn
        
        Private columnclient_1_nonforfeiture As Global.System.Data.DataColumn
        
        Private columnclient_1_professional_increase As Global.System.Data.DataColumn
        
        Private columnclient_1_injury_benefit As Global.System.Data.DataColumn
        
        Private columnclient_1_partnership As Global.System.Data.DataColumn
        
        Private columnclient_1_premium_payment_period As Global.System.Data.DataColumn
        
        Private columnclient_1_group_discount As Global.System.Data.DataColumn
        
        Private columnclient_1_marriage_household_discount As Global.System.Data.DataColumn
        
        Private columnclient_1_marriage_household_value As Global.System.Data.DataColumn
        
        Private columnclient_1_gender As Global.System.Data.DataColumn
        
        Private columnclient_1_rate_discount As Global.System.Data.DataColumn
        
        Private columnclient_1_producer_discount As Global.System.Data.DataColumn
        
        Private columnclient_1_medsup_discount As Global.System.Data.DataColumn
        
        Private columnclient_1_modal_premium As Global.System.Data.DataColumn
        
        Private columnclient_1_employer_contribution As Global.System.Data.DataColumn
        
        Private columnclient_1_employee_contribution As Global.System.Data.DataColumn
        
        Private columnclient_1_amount_to_collect As Global.System.Data.DataColumn
        
        Private columnclient_1_annual_premium As Global.System.Data.DataColumn
        
        Private columnclient_1_semi_annual_premium As Global.System.Data.DataColumn
        
        Private columnclient_1_quarterly_premium As Global.System.Data.DataColumn
        
        Private columnclient_1_monthly_premium As Global.System.Data.DataColumn
        
        Private columnclient_1_pay_9_payments_premium As Global.System.Data.DataColumn
        
        Private columnclient_1_pay_10_payments_premium As Global.System.Data.DataColumn
        
        Private columnclient_1_pay_11_payments_premium As Global.System.Data.DataColumn
        
        Private columnclient_1_pay_24_payments_premium As Global.System.Data.DataColumn
        
        Private columnclient_1_pay_26_payments_premium As Global.System.Data.DataColumn
        
        Private columnclient_1_pay_52_payments_premium As Global.System.Data.DataColumn
        
        Private columnclient_2_cash_first As Global.System.Data.DataColumn
        
        Private columnclient_2_cash_first_duration As Global.System.Data.DataColumn
        
        Private columnclient_2_cash_first_elimination As Global.System.Data.DataColumn
        
        Private columnclient_2_benefit_duration As Global.System.Data.DataColumn
        
        Private columnclient_2_nursing_home As Global.System.Data.DataColumn
        
        Private columnclient_2_rate_class As Global.System.Data.DataColumn
        
        Private columnclient_2_elimination_period As Global.System.Data.DataColumn
        
        Private columnclient_2_inflation_protection As Global.System.Data.DataColumn
        
        Private columnclient_2_maximum_lifetime As Global.System.Data.DataColumn
        
        Private columnclient_2_assisted_living As Global.System.Data.DataColumn
        
        Private columnclient_2_professional_services As Global.System.Data.DataColumn
        
        Private columnclient_2_basic_services As Global.System.Data.DataColumn
        
        Private columnclient_2_waiver_of_elimination As Global.System.Data.DataColumn
        
        Private columnclient_2_spouse_shared As Global.System.Data.DataColumn
        
        Private columnclient_2_spouse_security As Global.System.Data.DataColumn
        
        Private columnclient_2_spouse_waiver As Global.System.Data.DataColumn
        
        Private columnclient_2_spouse_survivorship As Global.System.Data.DataColumn
        
        Private columnclient_2_rate_guarantee As Global.System.Data.DataColumn
        
        Private columnclient_2_restoration As Global.System.Data.DataColumn
        
        Private columnclient_2_return_of_premium As Global.System.Data.DataColumn
        
        Private columnclient_2_nonforfeiture As Global.System.Data.DataColumn
        
        Private columnclient_2_professional_increase As Global.System.Data.DataColumn
        
        Private columnclient_2_injury_benefit As Global.System.Data.DataColumn
        
        Private columnclient_2_partnership As Global.System.Data.DataColumn
        
        Private columnclient_2_premium_payment_period As Global.System.Data.DataColumn
        
        Private columnclient_2_group_discount As Global.System.Data.DataColumn
        
        Private columnclient_2_marriage_household_discount As Global.System.Data.DataColumn
        
        Private columnclient_2_marriage_household_value As Global.System.Data.DataColumn
        
        Private columnclient_2_gender As Global.System.Data.DataColumn
        
        Private columnclient_2_rate_discount As Global.System.Data.DataColumn
        
        Private columnclient_2_producer_discount As Global.System.Data.DataColumn
        
        Private columnclient_2_medsup_discount As Global.System.Data.DataColumn
        
        Private columnclient_2_modal_premium As Global.System.Data.DataColumn
        
        Private columnclient_2_employer_contribution As Global.System.Data.DataColumn
        
        Private columnclient_2_employee_contribution As Global.System.Data.DataColumn
        
        Private columnclient_2_amount_to_collect As Global.System.Data.DataColumn
        
        Private columnclient_2_annual_premium As Global.System.Data.DataColumn
        
        Private columnclient_2_semi_annual_premium As Global.System.Data.DataColumn
        
        Private columnclient_2_quarterly_premium As Global.System.Data.DataColumn
        
        Private columnclient_2_monthly_premium As Global.System.Data.DataColumn
        
        Private columnclient_2_pay_9_payments_premium As Global.System.Data.DataColumn
        
        Private columnclient_2_pay_10_payments_premium As Global.System.Data.DataColumn
        
        Private columnclient_2_pay_11_payments_premium As Global.System.Data.DataColumn
        
        Private columnclient_2_pay_24_payments_premium As Global.System.Data.DataColumn
        
        Private columnclient_2_pay_26_payments_premium As Global.System.Data.DataColumn
        
        Private columnclient_2_pay_52_payments_premium As Global.System.Data.DataColumn
        
        Private columncombined_group_discount As Global.System.Data.DataColumn
        
        Private columncombined_marriage_household_discount As Global.System.Data.DataColumn
        
        Private columncombined_rate_discount As Global.System.Data.DataColumn
        
        Private columncombined_producer_discount As Global.System.Data.DataColumn
        
        Private columncombined_medsup_discount As Global.System.Data.DataColumn
        
        Private columncombined_modal_premium As Global.System.Data.DataColumn
        
        Private columncombined_employer_contribution As Global.System.Data.DataColumn
        
        Private columncombined_employee_contribution As Global.System.Data.DataColumn
        
        Private columncombined_amount_to_collect As Global.System.Data.DataColumn
        
        Private columncombined_annual_premium As Global.System.Data.DataColumn
        
        Private columncombined_semi_annual_premium As Global.System.Data.DataColumn
        
        Private columncombined_quarterly_premium As Global.System.Data.DataColumn
        
        Private columncombined_monthly_premium As Global.System.Data.DataColumn
        
        Private columncombined_pay_9_payments_premium As Global.System.Data.DataColumn
        
        Private columncombined_pay_10_payments_premium As Global.System.Data.DataColumn
        
        Private columncombined_pay_11_payments_premium As Global.System.Data.DataColumn
        
        Private columncombined_pay_24_payments_premium As Global.System.Data.DataColumn
        
        Private columncombined_pay_26_payments_premium As Global.System.Data.DataColumn
        
        Private columncombined_pay_52_payments_premium As Global.System.Data.DataColumn
        
        Private columnquoteName As Global.System.Data.DataColumn
        
        Private columndisclaimer_footer_3 As Global.System.Data.DataColumn
        
        Private columnclient_1_inflation_protection_premium As Global.System.Data.DataColumn
        
        Private columnclient_1_nonforfeiture_premium As Global.System.Data.DataColumn
        
        Private columnclient_1_waiver_of_elimination_premium As Global.System.Data.DataColumn
        
        Private columnclient_1_professional_increase_premium As Global.System.Data.DataColumn
        
        Private columnclient_1_spouse_waiver_premium As Global.System.Data.DataColumn
        
        Private columnclient_1_spouse_survivorship_premium As Global.System.Data.DataColumn
        
        Private columnclient_1_spouse_shared_premium As Global.System.Data.DataColumn
        
        Private columnclient_1_spouse_security_premium As Global.System.Data.DataColumn
        
        Private columnclient_1_restoration_premium As Global.System.Data.DataColumn
        
        Private columnclient_1_injury_benefit_premium As Global.System.Data.DataColumn
        
        Private columnclient_1_return_of_premium_premium As Global.System.Data.DataColumn
        
        Private columnclient_1_rate_guarantee_premium As Global.System.Data.DataColumn
        
        Private columnclient_2_inflation_protection_premium As Global.System.Data.DataColumn
        
        Private columnclient_2_nonforfeiture_premium As Global.System.Data.DataColumn
        
        Private columnclient_2_waiver_of_elimination_premium As Global.System.Data.DataColumn
        
        Private columnclient_2_professional_increase_premium As Global.System.Data.DataColumn
        
        Private columnclient_2_spouse_waiver_premium As Global.System.Data.DataColumn
        
        Private columnclient_2_spouse_survivorship_premium As Global.System.Data.DataColumn
        
        Private columnclient_2_spouse_shared_premium As Global.System.Data.DataColumn
        
        Private columnclient_2_spouse_security_premium As Global.System.Data.DataColumn
        
        Private columnclient_2_restoration_premium As Global.System.Data.DataColumn
        
        Private columnclient_2_injury_benefit_premium As Global.System.Data.DataColumn
        
        Private columnclient_2_return_of_premium_premium As Global.System.Data.DataColumn
        
        Private columnclient_2_rate_guarantee_premium As Global.System.Data.DataColumn
        
        Private columncombined_inflation_protection_premium As Global.System.Data.DataColumn
        
        Private columncombined_nonforfeiture_premium As Global.System.Data.DataColumn
        
        Private columncombined_waiver_of_elimination_premium As Global.System.Data.DataColumn
        
        Private columncombined_professional_increase_premium As Global.System.Data.DataColumn
        
        Private columncombined_spouse_waiver_premium As Global.System.Data.DataColumn
        
        Private columncombined_spouse_survivorship_premium As Global.System.Data.DataColumn
        
        Private columncombined_spouse_shared_premium As Global.System.Data.DataColumn
        
        Private columncombined_spouse_security_premium As Global.System.Data.DataColumn
        
        Private columncombined_restoration_premium As Global.System.Data.DataColumn
        
        Private columncombined_injury_benefit_premium As Global.System.Data.DataColumn
        
        Private columncombined_return_of_premium_premium As Global.System.Data.DataColumn
        
        Private columncombined_rate_guarantee_premium As Global.System.Data.DataColumn
        
        Private columnheader_return_of_premium_65 As Global.System.Data.DataColumn
        
        Private columnheader_return_of_premium_full As Global.System.Data.DataColumn
        
        Private columnclient_1_return_of_premium_65 As Global.System.Data.DataColumn
        
        Private columnclient_2_return_of_premium_65 As Global.System.Data.DataColumn
        
        Private columnclient_1_return_of_premium_full As Global.System.Data.DataColumn
        
        Private columnclient_2_return_of_premium_full As Global.System.Data.DataColumn
        
        Private columnheader_return_of_premium_premium As Global.System.Data.DataColumn
        
        Private columnheader_common_employer_discount As Global.System.Data.DataColumn
        
        Private columnclient_1_common_employer_discount As Global.System.Data.DataColumn
        
        Private columnclient_2_common_employer_discount As Global.System.Data.DataColumn
        
        Private columncombined_common_employer_discount As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "quotePage"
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
        Public ReadOnly Property show_client_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnshow_client_2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property show_all_modesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnshow_all_modes
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property client_1_first_nameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_1_first_name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property client_2_first_nameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_2_first_name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property client_1_name_and_ageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_1_name_and_age
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property client_2_name_and_ageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_2_name_and_age
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property designed_forColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndesigned_for
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property disclaimer_footer_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columndisclaimer_footer_1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property disclaimer_footer_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columndisclaimer_footer_2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property underwritten_byColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnunderwritten_by
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property header_cash_firstColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnheader_cash_first
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property header_cash_first_durationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnheader_cash_first_duration
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property header_cash_first_eliminationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnheader_cash_first_elimination
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property header_reimbursementColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnheader_reimbursement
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
        Public ReadOnly Property header_nursing_homeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnheader_nursing_home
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
        Public ReadOnly Property header_inflation_protectionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnheader_inflation_protection
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property header_maximum_lifetimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnheader_maximum_lifetime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property header_assisted_livingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnheader_assisted_living
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property header_professional_servicesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnheader_professional_services
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property header_basic_servicesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnheader_basic_services
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property header_waiver_of_eliminationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnheader_waiver_of_elimination
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property header_spouse_sharedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnheader_spouse_shared
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property header_spouse_securityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnheader_spouse_security
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property header_spouse_waiverColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnheader_spouse_waiver
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property header_spouse_survivorshipColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnheader_spouse_survivorship
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property header_rate_guaranteeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnheader_rate_guarantee
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property header_restorationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnheader_restoration
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property header_return_of_premiumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnheader_return_of_premium
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property header_nonforfeitureColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnheader_nonforfeiture
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property header_professional_increaseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnheader_professional_increase
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property header_injury_benefitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnheader_injury_benefit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property header_partnershipColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnheader_partnership
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property header_premium_payment_periodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnheader_premium_payment_period
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property header_group_discountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnheader_group_discount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property header_marriage_household_discountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnheader_marriage_household_discount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property header_marriage_household_valueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnheader_marriage_household_value
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property header_genderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnheader_gender
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property header_rate_discountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnheader_rate_discount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property header_producer_discountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnheader_producer_discount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property header_medsup_discountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnheader_medsup_discount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property header_modal_premiumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnheader_modal_premium
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property header_employer_contributionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnheader_employer_contribution
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property header_employee_contributionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnheader_employee_contribution
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property header_amount_to_collectColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnheader_amount_to_collect
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property header_annual_premiumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnheader_annual_premium
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property header_semi_annual_premiumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnheader_semi_annual_premium
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property header_quarterly_premiumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnheader_quarterly_premium
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property header_monthly_premiumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnheader_monthly_premium
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property header_9_payments_premiumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnheader_9_payments_premium
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property header_10_payments_premiumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnheader_10_payments_premium
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property header_11_payments_premiumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnheader_11_payments_premium
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property header_24_payments_premiumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnheader_24_payments_premium
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property header_26_payments_premiumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnheader_26_payments_premium
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property header_52_payments_premiumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnheader_52_payments_premium
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property mainheader_plan_designColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmainheader_plan_design
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property mainheader_inflation_protectionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmainheader_inflation_protection
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property mainheader_optional_featuresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmainheader_optional_features
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property mainheader_total_premiumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmainheader_total_premium
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property mainheader_other_modesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmainheader_other_modes
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property client_1_cash_firstColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_1_cash_first
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property client_1_cash_first_durationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_1_cash_first_duration
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property client_1_cash_first_eliminationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_1_cash_first_elimination
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property client_1_benefit_durationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_1_benefit_duration
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property client_1_nursing_homeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_1_nursing_home
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property client_1_rate_classColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_1_rate_class
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property client_1_elimination_periodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_1_elimination_period
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property client_1_inflation_protectionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_1_inflation_protection
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property client_1_maximum_lifetimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_1_maximum_lifetime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property client_1_assisted_livingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_1_assisted_living
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property client_1_professional_servicesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_1_professional_services
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property client_1_basic_servicesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_1_basic_services
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property client_1_waiver_of_eliminationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_1_waiver_of_elimination
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property client_1_spouse_sharedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_1_spouse_shared
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property client_1_spouse_securityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_1_spouse_security
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property client_1_spouse_waiverColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_1_spouse_waiver
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property client_1_spouse_survivorshipColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_1_spouse_survivorship
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property client_1_rate_guaranteeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_1_rate_guarantee
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property client_1_restorationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_1_restoration
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property client_1_return_of_premiumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_1_return_of_premium
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property client_1_nonforfeitureColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_1_nonforfeiture
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property client_1_professional_increaseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_1_professional_increase
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property client_1_injury_benefitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_1_injury_benefit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property client_1_partnershipColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_1_partnership
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property client_1_premium_payment_periodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_1_premium_payment_period
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property client_1_group_discountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_1_group_discount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property client_1_marriage_household_discountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_1_marriage_household_discount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property client_1_marriage_household_valueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_1_marriage_household_value
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property client_1_genderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_1_gender
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property client_1_rate_discountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_1_rate_discount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property client_1_producer_discountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_1_producer_discount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property client_1_medsup_discountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_1_medsup_discount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property client_1_modal_premiumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_1_modal_premium
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property client_1_employer_contributionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_1_employer_contribution
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property client_1_employee_contributionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_1_employee_contribution
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property client_1_amount_to_collectColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_1_amount_to_collect
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property client_1_annual_premiumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_1_annual_premium
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property client_1_semi_annual_premiumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_1_semi_annual_premium
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property client_1_quarterly_premiumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_1_quarterly_premium
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property client_1_monthly_premiumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_1_monthly_premium
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property client_1_pay_9_payments_premiumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_1_pay_9_payments_premium
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property client_1_pay_10_payments_premiumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_1_pay_10_payments_premium
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property client_1_pay_11_payments_premiumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_1_pay_11_payments_premium
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property client_1_pay_24_payments_premiumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_1_pay_24_payments_premium
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property client_1_pay_26_payments_premiumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_1_pay_26_payments_premium
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property client_1_pay_52_payments_premiumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_1_pay_52_payments_premium
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property client_2_cash_firstColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_2_cash_first
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property client_2_cash_first_durationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_2_cash_first_duration
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property client_2_cash_first_eliminationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_2_cash_first_elimination
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property client_2_benefit_durationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_2_benefit_duration
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property client_2_nursing_homeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_2_nursing_home
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property client_2_rate_classColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_2_rate_class
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property client_2_elimination_periodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_2_elimination_period
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property client_2_inflation_protectionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_2_inflation_protection
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property client_2_maximum_lifetimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_2_maximum_lifetime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property client_2_assisted_livingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_2_assisted_living
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property client_2_professional_servicesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_2_professional_services
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property client_2_basic_servicesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_2_basic_services
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property client_2_waiver_of_eliminationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_2_waiver_of_elimination
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property client_2_spouse_sharedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_2_spouse_shared
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property client_2_spouse_securityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_2_spouse_security
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property client_2_spouse_waiverColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_2_spouse_waiver
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property client_2_spouse_survivorshipColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_2_spouse_survivorship
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property client_2_rate_guaranteeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_2_rate_guarantee
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property client_2_restorationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_2_restoration
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property client_2_return_of_premiumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_2_return_of_premium
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property client_2_nonforfeitureColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_2_nonforfeiture
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property client_2_professional_increaseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_2_professional_increase
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property client_2_injury_benefitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_2_injury_benefit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property client_2_partnershipColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_2_partnership
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property client_2_premium_payment_periodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_2_premium_payment_period
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property client_2_group_discountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_2_group_discount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property client_2_marriage_household_discountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_2_marriage_household_discount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property client_2_marriage_household_valueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_2_marriage_household_value
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property client_2_genderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_2_gender
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property client_2_rate_discountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_2_rate_discount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property client_2_producer_discountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_2_producer_discount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property client_2_medsup_discountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_2_medsup_discount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property client_2_modal_premiumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_2_modal_premium
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property client_2_employer_contributionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_2_employer_contribution
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property client_2_employee_contributionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_2_employee_contribution
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property client_2_amount_to_collectColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_2_amount_to_collect
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property client_2_annual_premiumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_2_annual_premium
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property client_2_semi_annual_premiumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_2_semi_annual_premium
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property client_2_quarterly_premiumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_2_quarterly_premium
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property client_2_monthly_premiumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_2_monthly_premium
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property client_2_pay_9_payments_premiumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_2_pay_9_payments_premium
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property client_2_pay_10_payments_premiumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_2_pay_10_payments_premium
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property client_2_pay_11_payments_premiumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_2_pay_11_payments_premium
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property client_2_pay_24_payments_premiumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_2_pay_24_payments_premium
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property client_2_pay_26_payments_premiumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_2_pay_26_payments_premium
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property client_2_pay_52_payments_premiumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_2_pay_52_payments_premium
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property combined_group_discountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncombined_group_discount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property combined_marriage_household_discountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncombined_marriage_household_discount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property combined_rate_discountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncombined_rate_discount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property combined_producer_discountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncombined_producer_discount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property combined_medsup_discountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncombined_medsup_discount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property combined_modal_premiumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncombined_modal_premium
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property combined_employer_contributionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncombined_employer_contribution
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property combined_employee_contributionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncombined_employee_contribution
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property combined_amount_to_collectColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncombined_amount_to_collect
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property combined_annual_premiumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncombined_annual_premium
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property combined_semi_annual_premiumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncombined_semi_annual_premium
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property combined_quarterly_premiumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncombined_quarterly_premium
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property combined_monthly_premiumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncombined_monthly_premium
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property combined_pay_9_payments_premiumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncombined_pay_9_payments_premium
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property combined_pay_10_payments_premiumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncombined_pay_10_payments_premium
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property combined_pay_11_payments_premiumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncombined_pay_11_payments_premium
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property combined_pay_24_payments_premiumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncombined_pay_24_payments_premium
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property combined_pay_26_payments_premiumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncombined_pay_26_payments_premium
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property combined_pay_52_payments_premiumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncombined_pay_52_payments_premium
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property disclaimer_footer_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columndisclaimer_footer_3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property client_1_inflation_protection_premiumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_1_inflation_protection_premium
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property client_1_nonforfeiture_premiumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_1_nonforfeiture_premium
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property client_1_waiver_of_elimination_premiumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_1_waiver_of_elimination_premium
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property client_1_professional_increase_premiumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_1_professional_increase_premium
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property client_1_spouse_waiver_premiumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_1_spouse_waiver_premium
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property client_1_spouse_survivorship_premiumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_1_spouse_survivorship_premium
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property client_1_spouse_shared_premiumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_1_spouse_shared_premium
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property client_1_spouse_security_premiumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_1_spouse_security_premium
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property client_1_restoration_premiumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_1_restoration_premium
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property client_1_injury_benefit_premiumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_1_injury_benefit_premium
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property client_1_return_of_premium_premiumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_1_return_of_premium_premium
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property client_1_rate_guarantee_premiumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_1_rate_guarantee_premium
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property client_2_inflation_protection_premiumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_2_inflation_protection_premium
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property client_2_nonforfeiture_premiumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_2_nonforfeiture_premium
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property client_2_waiver_of_elimination_premiumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_2_waiver_of_elimination_premium
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property client_2_professional_increase_premiumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_2_professional_increase_premium
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property client_2_spouse_waiver_premiumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_2_spouse_waiver_premium
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property client_2_spouse_survivorship_premiumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_2_spouse_survivorship_premium
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property client_2_spouse_shared_premiumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_2_spouse_shared_premium
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property client_2_spouse_security_premiumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_2_spouse_security_premium
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property client_2_restoration_premiumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_2_restoration_premium
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property client_2_injury_benefit_premiumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_2_injury_benefit_premium
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property client_2_return_of_premium_premiumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_2_return_of_premium_premium
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property client_2_rate_guarantee_premiumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_2_rate_guarantee_premium
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property combined_inflation_protection_premiumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncombined_inflation_protection_premium
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property combined_nonforfeiture_premiumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncombined_nonforfeiture_premium
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property combined_waiver_of_elimination_premiumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncombined_waiver_of_elimination_premium
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property combined_professional_increase_premiumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncombined_professional_increase_premium
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property combined_spouse_waiver_premiumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncombined_spouse_waiver_premium
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property combined_spouse_survivorship_premiumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncombined_spouse_survivorship_premium
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property combined_spouse_shared_premiumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncombined_spouse_shared_premium
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property combined_spouse_security_premiumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncombined_spouse_security_premium
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property combined_restoration_premiumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncombined_restoration_premium
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property combined_injury_benefit_premiumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncombined_injury_benefit_premium
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property combined_return_of_premium_premiumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncombined_return_of_premium_premium
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property combined_rate_guarantee_premiumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncombined_rate_guarantee_premium
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property header_return_of_premium_65Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnheader_return_of_premium_65
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property header_return_of_premium_fullColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnheader_return_of_premium_full
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property client_1_return_of_premium_65Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_1_return_of_premium_65
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property client_2_return_of_premium_65Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_2_return_of_premium_65
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property client_1_return_of_premium_fullColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_1_return_of_premium_full
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property client_2_return_of_premium_fullColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_2_return_of_premium_full
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property header_return_of_premium_premiumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnheader_return_of_premium_premium
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property header_common_employer_discountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnheader_common_employer_discount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property client_1_common_employer_discountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_1_common_employer_discount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property client_2_common_employer_discountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_2_common_employer_discount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property combined_common_employer_discountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncombined_common_employer_discount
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As quotePageRow
            Get
                Return CType(Me.Rows(index),quotePageRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event quotePageRowChanging As quotePageRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event quotePageRowChanged As quotePageRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event quotePageRowDeleting As quotePageRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event quotePageRowDeleted As quotePageRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnshow_client_2 = MyBase.Columns("show_client_2")
            Me.columnshow_all_modes = MyBase.Columns("show_all_modes")
            Me.columnclient_1_first_name = MyBase.Columns("client_1_first_name")
            Me.columnclient_2_first_name = MyBase.Columns("client_2_first_name")
            Me.columnclient_1_name_and_age = MyBase.Columns("client_1_name_and_age")
            Me.columnclient_2_name_and_age = MyBase.Columns("client_2_name_and_age")
            Me.columndesigned_for = MyBase.Columns("designed_for")
            Me.columndisclaimer_footer_1 = MyBase.Columns("disclaimer_footer_1")
            Me.columndisclaimer_footer_2 = MyBase.Columns("disclaimer_footer_2")
            Me.columnunderwritten_by = MyBase.Columns("underwritten_by")
            Me.columnheader_cash_first = MyBase.Columns("header_cash_first")
            Me.columnheader_cash_first_duration = MyBase.Columns("header_cash_first_duration")
            Me.columnheader_cash_first_elimination = MyBase.Columns("header_cash_first_elimination")
            Me.columnheader_reimbursement = MyBase.Columns("header_reimbursement")
            Me.columnheader_benefit_duration = MyBase.Columns("header_benefit_duration")
            Me.columnheader_nursing_home = MyBase.Columns("header_nursing_home")
            Me.columnheader_rate_class = MyBase.Columns("header_rate_class")
            Me.columnheader_elimination_period = MyBase.Columns("header_elimination_period")
            Me.columnheader_inflation_protection = MyBase.Columns("header_inflation_protection")
            Me.columnheader_maximum_lifetime = MyBase.Columns("header_maximum_lifetime")
            Me.columnheader_assisted_living = MyBase.Columns("header_assisted_living")
            Me.columnheader_professional_services = MyBase.Columns("header_professional_services")
            Me.columnheader_basic_services = MyBase.Columns("header_basic_services")
            Me.columnheader_waiver_of_elimination = MyBase.Columns("header_waiver_of_elimination")
            Me.columnheader_spouse_shared = MyBase.Columns("header_spouse_shared")
            Me.columnheader_spouse_security = MyBase.Columns("header_spouse_security")
            Me.columnheader_spouse_waiver = MyBase.Columns("header_spouse_waiver")
            Me.columnheader_spouse_survivorship = MyBase.Columns("header_spouse_survivorship")
            Me.columnheader_rate_guarantee = MyBase.Columns("header_rate_guarantee")
            Me.columnheader_restoration = MyBase.Columns("header_restoration")
            Me.columnheader_return_of_premium = MyBase.Columns("header_return_of_premium")
            Me.columnheader_nonforfeiture = MyBase.Columns("header_nonforfeiture")
            Me.columnheader_professional_increase = MyBase.Columns("header_professional_increase")
            Me.columnheader_injury_benefit = MyBase.Columns("header_injury_benefit")
            Me.columnheader_partnership = MyBase.Columns("header_partnership")
            Me.columnheader_premium_payment_period = MyBase.Columns("header_premium_payment_period")
            Me.columnheader_group_discount = MyBase.Columns("header_group_discount")
            Me.columnheader_marriage_household_discount = MyBase.Columns("header_marriage_household_discount")
            Me.columnheader_marriage_household_value = MyBase.Columns("header_marriage_household_value")
            Me.columnheader_gender = MyBase.Columns("header_gender")
            Me.columnheader_rate_discount = MyBase.Columns("header_rate_discount")
            Me.columnheader_producer_discount = MyBase.Columns("header_producer_discount")
            Me.columnheader_medsup_discount = MyBase.Columns("header_medsup_discount")
            Me.columnheader_modal_premium = MyBase.Columns("header_modal_premium")
            Me.columnheader_employer_contribution = MyBase.Columns("header_employer_contribution")
            Me.columnheader_employee_contribution = MyBase.Columns("header_employee_contribution")
            Me.columnheader_amount_to_collect = MyBase.Columns("header_amount_to_collect")
            Me.columnheader_annual_premium = MyBase.Columns("header_annual_premium")
            Me.columnheader_semi_annual_premium = MyBase.Columns("header_semi_annual_premium")
            Me.columnheader_quarterly_premium = MyBase.Columns("header_quarterly_premium")
            Me.columnheader_monthly_premium = MyBase.Columns("header_monthly_premium")
            Me.columnheader_9_payments_premium = MyBase.Columns("header_9_payments_premium")
            Me.columnheader_10_payments_premium = MyBase.Columns("header_10_payments_premium")
            Me.columnheader_11_payments_premium = MyBase.Columns("header_11_payments_premium")
            Me.columnheader_24_payments_premium = MyBase.Columns("header_24_payments_premium")
            Me.columnheader_26_payments_premium = MyBase.Columns("header_26_payments_premium")
            Me.columnheader_52_payments_premium = MyBase.Columns("header_52_payments_premium")
            Me.columnmainheader_plan_design = MyBase.Columns("mainheader_plan_design")
            Me.columnmainheader_inflation_protection = MyBase.Columns("mainheader_inflation_protection")
            Me.columnmainheader_optional_features = MyBase.Columns("mainheader_optional_features")
            Me.columnmainheader_total_premium = MyBase.Columns("mainheader_total_premium")
            Me.columnmainheader_other_modes = MyBase.Columns("mainheader_other_modes")
            Me.columnclient_1_cash_first = MyBase.Columns("client_1_cash_first")
            Me.columnclient_1_cash_first_duration = MyBase.Columns("client_1_cash_first_duration")
            Me.columnclient_1_cash_first_elimination = MyBase.Columns("client_1_cash_first_elimination")
            Me.columnclient_1_benefit_duration = MyBase.Columns("client_1_benefit_duration")
            Me.columnclient_1_nursing_home = MyBase.Columns("client_1_nursing_home")
            Me.columnclient_1_rate_class = MyBase.Columns("client_1_rate_class")
            Me.columnclient_1_elimination_period = MyBase.Columns("client_1_elimination_period")
            Me.columnclient_1_inflation_protection = MyBase.Columns("client_1_inflation_protection")
            Me.columnclient_1_maximum_lifetime = MyBase.Columns("client_1_maximum_lifetime")
            Me.columnclient_1_assisted_living = MyBase.Columns("client_1_assisted_living")
            Me.columnclient_1_professional_services = MyBase.Columns("client_1_professional_services")
            Me.columnclient_1_basic_services = MyBase.Columns("client_1_basic_services")
            Me.columnclient_1_waiver_of_elimination = MyBase.Columns("client_1_waiver_of_elimination")
            Me.columnclient_1_spouse_shared = MyBase.Columns("client_1_spouse_shared")
            Me.columnclient_1_spouse_security = MyBase.Columns("client_1_spouse_security")
            Me.columnclient_1_spouse_waiver = MyBase.Columns("client_1_spouse_waiver")
            Me.columnclient_1_spouse_survivorship = MyBase.Columns("client_1_spouse_survivorship")
            Me.columnclient_1_rate_guarantee = MyBase.Columns("client_1_rate_guarantee")
            Me.columnclient_1_restoration = MyBase.Columns("client_1_restoration")
            Me.columnclient_1_return_of_premium = MyBase.Columns("client_1_return_of_premium")
            Me.columnclient_1_nonforfeiture = MyBase.Columns("client_1_nonforfeiture")
            Me.columnclient_1_professional_increase = MyBase.Columns("client_1_professional_increase")
            Me.columnclient_1_injury_benefit = MyBase.Columns("client_1_injury_benefit")
            Me.columnclient_1_partnership = MyBase.Columns("client_1_partnership")
            Me.columnclient_1_premium_payment_period = MyBase.Columns("client_1_premium_payment_period")
            Me.columnclient_1_group_discount = MyBase.Columns("client_1_group_discount")
            Me.columnclient_1_marriage_household_discount = MyBase.Columns("client_1_marriage_household_discount")
            Me.columnclient_1_marriage_household_value = MyBase.Columns("client_1_marriage_household_value")
            Me.columnclient_1_gender = MyBase.Columns("client_1_gender")
            Me.columnclient_1_rate_discount = MyBase.Columns("client_1_rate_discount")
            Me.columnclient_1_producer_discount = MyBase.Columns("client_1_producer_discount")
            Me.columnclient_1_medsup_discount = MyBase.Columns("client_1_medsup_discount")
            Me.columnclient_1_modal_premium = MyBase.Columns("client_1_modal_premium")
            Me.columnclient_1_employer_contribution = MyBase.Columns("client_1_employer_contribution")
            Me.columnclient_1_employee_contribution = MyBase.Columns("client_1_employee_contribution")
            Me.columnclient_1_amount_to_collect = MyBase.Columns("client_1_amount_to_collect")
            Me.columnclient_1_annual_premium = MyBase.Columns("client_1_annual_premium")
            Me.columnclient_1_semi_annual_premium = MyBase.Columns("client_1_semi_annual_premium")
            Me.columnclient_1_quarterly_premium = MyBase.Columns("client_1_quarterly_premium")
            Me.columnclient_1_monthly_premium = MyBase.Columns("client_1_monthly_premium")
            Me.columnclient_1_pay_9_payments_premium = MyBase.Columns("client_1_pay_9_payments_premium")
            Me.columnclient_1_pay_10_payments_premium = MyBase.Columns("client_1_pay_10_payments_premium")
            Me.columnclient_1_pay_11_payments_premium = MyBase.Columns("client_1_pay_11_payments_premium")
            Me.columnclient_1_pay_24_payments_premium = MyBase.Columns("client_1_pay_24_payments_premium")
            Me.columnclient_1_pay_26_payments_premium = MyBase.Columns("client_1_pay_26_payments_premium")
            Me.columnclient_1_pay_52_payments_premium = MyBase.Columns("client_1_pay_52_payments_premium")
            Me.columnclient_2_cash_first = MyBase.Columns("client_2_cash_first")
            Me.columnclient_2_cash_first_duration = MyBase.Columns("client_2_cash_first_duration")
            Me.columnclient_2_cash_first_elimination = MyBase.Columns("client_2_cash_first_elimination")
            Me.columnclient_2_benefit_duration = MyBase.Columns("client_2_benefit_duration")
            Me.columnclient_2_nursing_home = MyBase.Columns("client_2_nursing_home")
            Me.columnclient_2_rate_class = MyBase.Columns("client_2_rate_class")
            Me.columnclient_2_elimination_period = MyBase.Columns("client_2_elimination_period")
            Me.columnclient_2_inflation_protection = MyBase.Columns("client_2_inflation_protection")
            Me.columnclient_2_maximum_lifetime = MyBase.Columns("client_2_maximum_lifetime")
            Me.columnclient_2_assisted_living = MyBase.Columns("client_2_assisted_living")
            Me.columnclient_2_professional_services = MyBase.Columns("client_2_professional_services")
            Me.columnclient_2_basic_services = MyBase.Columns("client_2_basic_services")
            Me.columnclient_2_waiver_of_elimination = MyBase.Columns("client_2_waiver_of_elimination")
            Me.columnclient_2_spouse_shared = MyBase.Columns("client_2_spouse_shared")
            Me.columnclient_2_spouse_security = MyBase.Columns("client_2_spouse_security")
            Me.columnclient_2_spouse_waiver = MyBase.Columns("client_2_spouse_waiver")
            Me.columnclient_2_spouse_survivorship = MyBase.Columns("client_2_spouse_survivorship")
            Me.columnclient_2_rate_guarantee = MyBase.Columns("client_2_rate_guarantee")
            Me.columnclient_2_restoration = MyBase.Columns("client_2_restoration")
            Me.columnclient_2_return_of_premium = MyBase.Columns("client_2_return_of_premium")
            Me.columnclient_2_nonforfeiture = MyBase.Columns("client_2_nonforfeiture")
            Me.columnclient_2_professional_increase = MyBase.Columns("client_2_professional_increase")
            Me.columnclient_2_injury_benefit = MyBase.Columns("client_2_injury_benefit")
            Me.columnclient_2_partnership = MyBase.Columns("client_2_partnership")
            Me.columnclient_2_premium_payment_period = MyBase.Columns("client_2_premium_payment_period")
            Me.columnclient_2_group_discount = MyBase.Columns("client_2_group_discount")
            Me.columnclient_2_marriage_household_discount = MyBase.Columns("client_2_marriage_household_discount")
            Me.columnclient_2_marriage_household_value = MyBase.Columns("client_2_marriage_household_value")
            Me.columnclient_2_gender = MyBase.Columns("client_2_gender")
            Me.columnclient_2_rate_discount = MyBase.Columns("client_2_rate_discount")
            Me.columnclient_2_producer_discount = MyBase.Columns("client_2_producer_discount")
            Me.columnclient_2_medsup_discount = MyBase.Columns("client_2_medsup_discount")
            Me.columnclient_2_modal_premium = MyBase.Columns("client_2_modal_premium")
            Me.columnclient_2_employer_contribution = MyBase.Columns("client_2_employer_contribution")
            Me.columnclient_2_employee_contribution = MyBase.Columns("client_2_employee_contribution")
            Me.columnclient_2_amount_to_collect = MyBase.Columns("client_2_amount_to_collect")
            Me.columnclient_2_annual_premium = MyBase.Columns("client_2_annual_premium")
            Me.columnclient_2_semi_annual_premium = MyBase.Columns("client_2_semi_annual_premium")
            Me.columnclient_2_quarterly_premium = MyBase.Columns("client_2_quarterly_premium")
            Me.columnclient_2_monthly_premium = MyBase.Columns("client_2_monthly_premium")
            Me.columnclient_2_pay_9_payments_premium = MyBase.Columns("client_2_pay_9_payments_premium")
            Me.columnclient_2_pay_10_payments_premium = MyBase.Columns("client_2_pay_10_payments_premium")
            Me.columnclient_2_pay_11_payments_premium = MyBase.Columns("client_2_pay_11_payments_premium")
            Me.columnclient_2_pay_24_payments_premium = MyBase.Columns("client_2_pay_24_payments_premium")
            Me.columnclient_2_pay_26_payments_premium = MyBase.Columns("client_2_pay_26_payments_premium")
            Me.columnclient_2_pay_52_payments_premium = MyBase.Columns("client_2_pay_52_payments_premium")
            Me.columncombined_group_discount = MyBase.Columns("combined_group_discount")
            Me.columncombined_marriage_household_discount = MyBase.Columns("combined_marriage_household_discount")
            Me.columncombined_rate_discount = MyBase.Columns("combined_rate_discount")
            Me.columncombined_producer_discount = MyBase.Columns("combined_producer_discount")
            Me.columncombined_medsup_discount = MyBase.Columns("combined_medsup_discount")
            Me.columncombined_modal_premium = MyBase.Columns("combined_modal_premium")
            Me.columncombined_employer_contribution = MyBase.Columns("combined_employer_contribution")
            Me.columncombined_employee_contribution = MyBase.Columns("combined_employee_contribution")
            Me.columncombined_amount_to_collect = MyBase.Columns("combined_amount_to_collect")
            Me.columncombined_annual_premium = MyBase.Columns("combined_annual_premium")
            Me.columncombined_semi_annual_premium = MyBase.Columns("combined_semi_annual_premium")
            Me.columncombined_quarterly_premium = MyBase.Columns("combined_quarterly_premium")
            Me.columncombined_monthly_premium = MyBase.Columns("combined_monthly_premium")
            Me.columncombined_pay_9_payments_premium = MyBase.Columns("combined_pay_9_payments_premium")
            Me.columncombined_pay_10_payments_premium = MyBase.Columns("combined_pay_10_payments_premium")
            Me.columncombined_pay_11_payments_premium = MyBase.Columns("combined_pay_11_payments_premium")
            Me.columncombined_pay_24_payments_premium = MyBase.Columns("combined_pay_24_payments_premium")
            Me.columncombined_pay_26_payments_premium = MyBase.Columns("combined_pay_26_payments_premium")
            Me.columncombined_pay_52_payments_premium = MyBase.Columns("combined_pay_52_payments_premium")
            Me.columnquoteName = MyBase.Columns("quoteName")
            Me.columndisclaimer_footer_3 = MyBase.Columns("disclaimer_footer_3")
            Me.columnclient_1_inflation_protection_premium = MyBase.Columns("client_1_inflation_protection_premium")
            Me.columnclient_1_nonforfeiture_premium = MyBase.Columns("client_1_nonforfeiture_premium")
            Me.columnclient_1_waiver_of_elimination_premium = MyBase.Columns("client_1_waiver_of_elimination_premium")
            Me.columnclient_1_professional_increase_premium = MyBase.Columns("client_1_professional_increase_premium")
            Me.columnclient_1_spouse_waiver_premium = MyBase.Columns("client_1_spouse_waiver_premium")
            Me.columnclient_1_spouse_survivorship_premium = MyBase.Columns("client_1_spouse_survivorship_premium")
            Me.columnclient_1_spouse_shared_premium = MyBase.Columns("client_1_spouse_shared_premium")
            Me.columnclient_1_spouse_security_premium = MyBase.Columns("client_1_spouse_security_premium")
            Me.columnclient_1_restoration_premium = MyBase.Columns("client_1_restoration_premium")
            Me.columnclient_1_injury_benefit_premium = MyBase.Columns("client_1_injury_benefit_premium")
            Me.columnclient_1_return_of_premium_premium = MyBase.Columns("client_1_return_of_premium_premium")
            Me.columnclient_1_rate_guarantee_premium = MyBase.Columns("client_1_rate_guarantee_premium")
            Me.columnclient_2_inflation_protection_premium = MyBase.Columns("client_2_inflation_protection_premium")
            Me.columnclient_2_nonforfeiture_premium = MyBase.Columns("client_2_nonforfeiture_premium")
            Me.columnclient_2_waiver_of_elimination_premium = MyBase.Columns("client_2_waiver_of_elimination_premium")
            Me.columnclient_2_professional_increase_premium = MyBase.Columns("client_2_professional_increase_premium")
            Me.columnclient_2_spouse_waiver_premium = MyBase.Columns("client_2_spouse_waiver_premium")
            Me.columnclient_2_spouse_survivorship_premium = MyBase.Columns("client_2_spouse_survivorship_premium")
            Me.columnclient_2_spouse_shared_premium = MyBase.Columns("client_2_spouse_shared_premium")
            Me.columnclient_2_spouse_security_premium = MyBase.Columns("client_2_spouse_security_premium")
            Me.columnclient_2_restoration_premium = MyBase.Columns("client_2_restoration_premium")
            Me.columnclient_2_injury_benefit_premium = MyBase.Columns("client_2_injury_benefit_premium")
            Me.columnclient_2_return_of_premium_premium = MyBase.Columns("client_2_return_of_premium_premium")
            Me.columnclient_2_rate_guarantee_premium = MyBase.Columns("client_2_rate_guarantee_premium")
            Me.columncombined_inflation_protection_premium = MyBase.Columns("combined_inflation_protection_premium")
            Me.columncombined_nonforfeiture_premium = MyBase.Columns("combined_nonforfeiture_premium")
            Me.columncombined_waiver_of_elimination_premium = MyBase.Columns("combined_waiver_of_elimination_premium")
            Me.columncombined_professional_increase_premium = MyBase.Columns("combined_professional_increase_premium")
            Me.columncombined_spouse_waiver_premium = MyBase.Columns("combined_spouse_waiver_premium")
            Me.columncombined_spouse_survivorship_premium = MyBase.Columns("combined_spouse_survivorship_premium")
            Me.columncombined_spouse_shared_premium = MyBase.Columns("combined_spouse_shared_premium")
            Me.columncombined_spouse_security_premium = MyBase.Columns("combined_spouse_security_premium")
            Me.columncombined_restoration_premium = MyBase.Columns("combined_restoration_premium")
            Me.columncombined_injury_benefit_premium = MyBase.Columns("combined_injury_benefit_premium")
            Me.columncombined_return_of_premium_premium = MyBase.Columns("combined_return_of_premium_premium")
            Me.columncombined_rate_guarantee_premium = MyBase.Columns("combined_rate_guarantee_premium")
            Me.columnheader_return_of_premium_65 = MyBase.Columns("header_return_of_premium_65")
            Me.columnheader_return_of_premium_full = MyBase.Columns("header_return_of_premium_full")
            Me.columnclient_1_return_of_premium_65 = MyBase.Columns("client_1_return_of_premium_65")
            Me.columnclient_2_return_of_premium_65 = MyBase.Columns("client_2_return_of_premium_65")
            Me.columnclient_1_return_of_premium_full = MyBase.Columns("client_1_return_of_premium_full")
            Me.columnclient_2_return_of_premium_full = MyBase.Columns("client_2_return_of_premium_full")
            Me.columnheader_return_of_premium_premium = MyBase.Columns("header_return_of_premium_premium")
            Me.columnheader_common_employer_discount = MyBase.Columns("header_common_employer_discount")
            Me.columnclient_1_common_employer_discount = MyBase.Columns("client_1_common_employer_discount")
            Me.columnclient_2_common_employer_discount = MyBase.Columns("client_2_common_employer_discount")
            Me.columncombined_common_employer_discount = MyBase.Columns("combined_common_employer_discount")
        End Sub
        
    End Class
    
End Class
