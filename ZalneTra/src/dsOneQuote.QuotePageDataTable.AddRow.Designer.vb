Option Strict Off
Option Explicit On

Partial Public Class dsOneQuote
    Inherits Global.System.Data.DataSet
    
    Partial Public Class quotePageDataTable
        Inherits Global.System.Data.TypedTableBase(Of quotePageRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddquotePageRow(ByVal row As quotePageRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddquotePageRow( _
                    ByVal show_client_2 As Boolean,  _
                    ByVal show_all_modes As Boolean,  _
                    ByVal client_1_first_name As String,  _
                    ByVal client_2_first_name As String,  _
                    ByVal client_1_name_and_age As String,  _
                    ByVal client_2_name_and_age As String,  _
                    ByVal designed_for As String,  _
                    ByVal disclaimer_footer_1 As String,  _
                    ByVal disclaimer_footer_2 As String,  _
                    ByVal underwritten_by As String,  _
                    ByVal header_cash_first As String,  _
                    ByVal header_cash_first_duration As String,  _
                    ByVal header_cash_first_elimination As String,  _
                    ByVal header_reimbursement As String,  _
                    ByVal header_benefit_duration As String,  _
                    ByVal header_nursing_home As String,  _
                    ByVal header_rate_class As String,  _
                    ByVal header_elimination_period As String,  _
                    ByVal header_inflation_protection As String,  _
                    ByVal header_maximum_lifetime As String,  _
                    ByVal header_assisted_living As String,  _
                    ByVal header_professional_services As String,  _
                    ByVal header_basic_services As String,  _
                    ByVal header_waiver_of_elimination As String,  _
                    ByVal header_spouse_shared As String,  _
                    ByVal header_spouse_security As String,  _
                    ByVal header_spouse_waiver As String,  _
                    ByVal header_spouse_survivorship As String,  _
                    ByVal header_rate_guarantee As String,  _
                    ByVal header_restoration As String,  _
                    ByVal header_return_of_premium As String,  _
                    ByVal header_nonforfeiture As String,  _
                    ByVal header_professional_increase As String,  _
                    ByVal header_injury_benefit As String,  _
                    ByVal header_partnership As String,  _
                    ByVal header_premium_payment_period As String,  _
                    ByVal header_group_discount As String,  _
                    ByVal header_marriage_household_discount As String,  _
                    ByVal header_marriage_household_value As String,  _
                    ByVal header_gender As String,  _
                    ByVal header_rate_discount As String,  _
                    ByVal header_producer_discount As String,  _
                    ByVal header_medsup_discount As String,  _
                    ByVal header_modal_premium As String,  _
                    ByVal header_employer_contribution As String,  _
                    ByVal header_employee_contribution As String,  _
                    ByVal header_amount_to_collect As String,  _
                    ByVal header_annual_premium As String,  _
                    ByVal header_semi_annual_premium As String,  _
                    ByVal header_quarterly_premium As String,  _
                    ByVal header_monthly_premium As String,  _
                    ByVal header_9_payments_premium As String,  _
                    ByVal header_10_payments_premium As String,  _
                    ByVal header_11_payments_premium As String,  _
                    ByVal header_24_payments_premium As String,  _
                    ByVal header_26_payments_premium As String,  _
                    ByVal header_52_payments_premium As String,  _
                    ByVal mainheader_plan_design As String,  _
                    ByVal mainheader_inflation_protection As String,  _
                    ByVal mainheader_optional_features As String,  _
                    ByVal mainheader_total_premium As String,  _
                    ByVal mainheader_other_modes As String,  _
                    ByVal client_1_cash_first As String,  _
                    ByVal client_1_cash_first_duration As String,  _
                    ByVal client_1_cash_first_elimination As String,  _
                    ByVal client_1_benefit_duration As String,  _
                    ByVal client_1_nursing_home As String,  _
                    ByVal client_1_rate_class As String,  _
                    ByVal client_1_elimination_period As String,  _
                    ByVal client_1_inflation_protection As String,  _
                    ByVal client_1_maximum_lifetime As String,  _
                    ByVal client_1_assisted_living As String,  _
                    ByVal client_1_professional_services As String,  _
                    ByVal client_1_basic_services As String,  _
                    ByVal client_1_waiver_of_elimination As String,  _
                    ByVal client_1_spouse_shared As String,  _
                    ByVal client_1_spouse_security As String,  _
                    ByVal client_1_spouse_waiver As String,  _
                    ByVal client_1_spouse_survivorship As String,  _
                    ByVal client_1_rate_guarantee As String,  _
                    ByVal client_1_restoration As String,  _
                    ByVal client_1_return_of_premium As String,  _
                    ByVal client_1_nonforfeiture As String,  _
                    ByVal client_1_professional_increase As String,  _
                    ByVal client_1_injury_benefit As String,  _
                    ByVal client_1_partnership As String,  _
                    ByVal client_1_premium_payment_period As String,  _
                    ByVal client_1_group_discount As Decimal,  _
                    ByVal client_1_marriage_household_discount As Decimal,  _
                    ByVal client_1_marriage_household_value As String,  _
                    ByVal client_1_gender As String,  _
                    ByVal client_1_rate_discount As Decimal,  _
                    ByVal client_1_producer_discount As Decimal,  _
                    ByVal client_1_medsup_discount As Decimal,  _
                    ByVal client_1_modal_premium As Decimal,  _
                    ByVal client_1_employer_contribution As Decimal,  _
                    ByVal client_1_employee_contribution As Decimal,  _
                    ByVal client_1_amount_to_collect As Decimal,  _
                    ByVal client_1_annual_premium As Decimal,  _
                    ByVal client_1_semi_annual_premium As Decimal,  _
                    ByVal client_1_quarterly_premium As Decimal,  _
                    ByVal client_1_monthly_premium As Decimal,  _
                    ByVal client_1_pay_9_payments_premium As Decimal,  _
                    ByVal client_1_pay_10_payments_premium As Decimal,  _
                    ByVal client_1_pay_11_payments_premium As Decimal,  _
                    ByVal client_1_pay_24_payments_premium As Decimal,  _
                    ByVal client_1_pay_26_payments_premium As Decimal,  _
                    ByVal client_1_pay_52_payments_premium As Decimal,  _
                    ByVal client_2_cash_first As String,  _
                    ByVal client_2_cash_first_duration As String,  _
                    ByVal client_2_cash_first_elimination As String,  _
                    ByVal client_2_benefit_duration As String,  _
                    ByVal client_2_nursing_home As String,  _
                    ByVal client_2_rate_class As String,  _
                    ByVal client_2_elimination_period As String,  _
                    ByVal client_2_inflation_protection As String,  _
                    ByVal client_2_maximum_lifetime As String,  _
                    ByVal client_2_assisted_living As String,  _
                    ByVal client_2_professional_services As String,  _
                    ByVal client_2_basic_services As String,  _
                    ByVal client_2_waiver_of_elimination As String,  _
                    ByVal client_2_spouse_shared As String,  _
                    ByVal client_2_spouse_security As String,  _
                    ByVal client_2_spouse_waiver As String,  _
                    ByVal client_2_spouse_survivorship As String,  _
                    ByVal client_2_rate_guarantee As String,  _
                    ByVal client_2_restoration As String,  _
                    ByVal client_2_return_of_premium As String,  _
                    ByVal client_2_nonforfeiture As String,  _
                    ByVal client_2_professional_increase As String,  _
                    ByVal client_2_injury_benefit As String,  _
                    ByVal client_2_partnership As String,  _
                    ByVal client_2_premium_payment_period As String,  _
                    ByVal client_2_group_discount As Decimal,  _
                    ByVal client_2_marriage_household_discount As Decimal,  _
                    ByVal client_2_marriage_household_value As String,  _
                    ByVal client_2_gender As String,  _
                    ByVal client_2_rate_discount As Decimal,  _
                    ByVal client_2_producer_discount As Decimal,  _
                    ByVal client_2_medsup_discount As Decimal,  _
                    ByVal client_2_modal_premium As Decimal,  _
                    ByVal client_2_employer_contribution As Decimal,  _
                    ByVal client_2_employee_contribution As Decimal,  _
                    ByVal client_2_amount_to_collect As Decimal,  _
                    ByVal client_2_annual_premium As Decimal,  _
                    ByVal client_2_semi_annual_premium As Decimal,  _
                    ByVal client_2_quarterly_premium As Decimal,  _
                    ByVal client_2_monthly_premium As Decimal,  _
                    ByVal client_2_pay_9_payments_premium As Decimal,  _
                    ByVal client_2_pay_10_payments_premium As Decimal,  _
                    ByVal client_2_pay_11_payments_premium As Decimal,  _
                    ByVal client_2_pay_24_payments_premium As Decimal,  _
                    ByVal client_2_pay_26_payments_premium As Decimal,  _
                    ByVal client_2_pay_52_payments_premium As Decimal,  _
                    ByVal combined_group_discount As Decimal,  _
                    ByVal combined_marriage_household_discount As Decimal,  _
                    ByVal combined_rate_discount As Decimal,  _
                    ByVal combined_producer_discount As Decimal,  _
                    ByVal combined_medsup_discount As Decimal,  _
                    ByVal combined_modal_premium As Decimal,  _
                    ByVal combined_employer_contribution As Decimal,  _
                    ByVal combined_employee_contribution As Decimal,  _
                    ByVal combined_amount_to_collect As Decimal,  _
                    ByVal combined_annual_premium As Decimal,  _
                    ByVal combined_semi_annual_premium As Decimal,  _
                    ByVal combined_quarterly_premium As Decimal,  _
                    ByVal combined_monthly_premium As Decimal,  _
                    ByVal combined_pay_9_payments_premium As Decimal,  _
                    ByVal combined_pay_10_payments_premium As Decimal,  _
                    ByVal combined_pay_11_payments_premium As Decimal,  _
                    ByVal combined_pay_24_payments_premium As Decimal,  _
                    ByVal combined_pay_26_payments_premium As Decimal,  _
                    ByVal combined_pay_52_payments_premium As Decimal,  _
                    ByVal quoteName As String,  _
                    ByVal disclaimer_footer_3 As String,  _
                    ByVal client_1_inflation_protection_premium As Decimal,  _
                    ByVal client_1_nonforfeiture_premium As Decimal,  _
                    ByVal client_1_waiver_of_elimination_premium As Decimal,  _
                    ByVal client_1_professional_increase_premium As Decimal,  _
                    ByVal client_1_spouse_waiver_premium As Decimal,  _
                    ByVal client_1_spouse_survivorship_premium As Decimal,  _
                    ByVal client_1_spouse_shared_premium As Decimal,  _
                    ByVal client_1_spouse_security_premium As Decimal,  _
                    ByVal client_1_restoration_premium As Decimal,  _
                    ByVal client_1_injury_benefit_premium As Decimal,  _
                    ByVal client_1_return_of_premium_premium As Decimal,  _
                    ByVal client_1_rate_guarantee_premium As Decimal,  _
                    ByVal client_2_inflation_protection_premium As Decimal,  _
                    ByVal client_2_nonforfeiture_premium As Decimal,  _
                    ByVal client_2_waiver_of_elimination_premium As Decimal,  _
                    ByVal client_2_professional_increase_premium As Decimal,  _
                    ByVal client_2_spouse_waiver_premium As Decimal,  _
                    ByVal client_2_spouse_survivorship_premium As Decimal,  _
                    ByVal client_2_spouse_shared_premium As Decimal,  _
                    ByVal client_2_spouse_security_premium As Decimal,  _
                    ByVal client_2_restoration_premium As Decimal,  _
                    ByVal client_2_injury_benefit_premium As Decimal,  _
                    ByVal client_2_return_of_premium_premium As Decimal,  _
                    ByVal client_2_rate_guarantee_premium As Decimal,  _
                    ByVal combined_inflation_protection_premium As Decimal,  _
                    ByVal combined_nonforfeiture_premium As Decimal,  _
                    ByVal combined_waiver_of_elimination_premium As Decimal,  _
                    ByVal combined_professional_increase_premium As Decimal,  _
                    ByVal combined_spouse_waiver_premium As Decimal,  _
                    ByVal combined_spouse_survivorship_premium As Decimal,  _
                    ByVal combined_spouse_shared_premium As Decimal,  _
                    ByVal combined_spouse_security_premium As Decimal,  _
                    ByVal combined_restoration_premium As Decimal,  _
                    ByVal combined_injury_benefit_premium As Decimal,  _
                    ByVal combined_return_of_premium_premium As Decimal,  _
                    ByVal combined_rate_guarantee_premium As Decimal,  _
                    ByVal header_return_of_premium_65 As String,  _
                    ByVal header_return_of_premium_full As String,  _
                    ByVal client_1_return_of_premium_65 As String,  _
                    ByVal client_2_return_of_premium_65 As String,  _
                    ByVal client_1_return_of_premium_full As String,  _
                    ByVal client_2_return_of_premium_full As String,  _
                    ByVal header_return_of_premium_premium As String,  _
                    ByVal header_common_employer_discount As String,  _
                    ByVal client_1_common_employer_discount As Decimal,  _
                    ByVal client_2_common_employer_discount As Decimal,  _
                    ByVal combined_common_employer_discount As Decimal) As quotePageRow
            Dim rowquotePageRow As quotePageRow = CType(Me.NewRow,quotePageRow)
            Dim columnValuesArray() As Object = New Object() {show_client_2, show_all_modes, client_1_first_name, client_2_first_name, client_1_name_and_age, client_2_name_and_age, designed_for, disclaimer_footer_1, disclaimer_footer_2, underwritten_by, header_cash_first, header_cash_first_duration, header_cash_first_elimination, header_reimbursement, header_benefit_duration, header_nursing_home, header_rate_class, header_elimination_period, header_inflation_protection, header_maximum_lifetime, header_assisted_living, header_professional_services, header_basic_services, header_waiver_of_elimination, header_spouse_shared, header_spouse_security, header_spouse_waiver, header_spouse_survivorship, header_rate_guarantee, header_restoration, header_return_of_premium, header_nonforfeiture, header_professional_increase, header_injury_benefit, header_partnership, header_premium_payment_period, header_group_discount, header_marriage_household_discount, header_marriage_household_value, header_gender, header_rate_discount, header_producer_discount, header_medsup_discount, header_modal_premium, header_employer_contribution, header_employee_contribution, header_amount_to_collect, header_annual_premium, header_semi_annual_premium, header_quarterly_premium, header_monthly_premium, header_9_payments_premium, header_10_payments_premium, header_11_payments_premium, header_24_payments_premium, header_26_payments_premium, header_52_payments_premium, mainheader_plan_design, mainheader_inflation_protection, mainheader_optional_features, mainheader_total_premium, mainheader_other_modes, client_1_cash_first, client_1_cash_first_duration, client_1_cash_first_elimination, client_1_benefit_duration, client_1_nursing_home, client_1_rate_class, client_1_elimination_period, client_1_inflation_protection, client_1_maximum_lifetime, client_1_assisted_living, client_1_professional_services, client_1_basic_services, client_1_waiver_of_elimination, client_1_spouse_shared, client_1_spouse_security, client_1_spouse_waiver, client_1_spouse_survivorship, client_1_rate_guarantee, client_1_restoration, client_1_return_of_premium, client_1_nonforfeiture, client_1_professional_increase, client_1_injury_benefit, client_1_partnership, client_1_premium_payment_period, client_1_group_discount, client_1_marriage_household_discount, client_1_marriage_household_value, client_1_gender, client_1_rate_discount, client_1_producer_discount, client_1_medsup_discount, client_1_modal_premium, client_1_employer_contribution, client_1_employee_contribution, client_1_amount_to_collect, client_1_annual_premium, client_1_semi_annual_premium, client_1_quarterly_premium, client_1_monthly_premium, client_1_pay_9_payments_premium, client_1_pay_10_payments_premium, client_1_pay_11_payments_premium, client_1_pay_24_payments_premium, client_1_pay_26_payments_premium, client_1_pay_52_payments_premium, client_2_cash_first, client_2_cash_first_duration, client_2_cash_first_elimination, client_2_benefit_duration, client_2_nursing_home, client_2_rate_class, client_2_elimination_period, client_2_inflation_protection, client_2_maximum_lifetime, client_2_assisted_living, client_2_professional_services, client_2_basic_services, client_2_waiver_of_elimination, client_2_spouse_shared, client_2_spouse_security, client_2_spouse_waiver, client_2_spouse_survivorship, client_2_rate_guarantee, client_2_restoration, client_2_return_of_premium, client_2_nonforfeiture, client_2_professional_increase, client_2_injury_benefit, client_2_partnership, client_2_premium_payment_period, client_2_group_discount, client_2_marriage_household_discount, client_2_marriage_household_value, client_2_gender, client_2_rate_discount, client_2_producer_discount, client_2_medsup_discount, client_2_modal_premium, client_2_employer_contribution, client_2_employee_contribution, client_2_amount_to_collect, client_2_annual_premium, client_2_semi_annual_premium, client_2_quarterly_premium, client_2_monthly_premium, client_2_pay_9_payments_premium, client_2_pay_10_payments_premium, client_2_pay_11_payments_premium, client_2_pay_24_payments_premium, client_2_pay_26_payments_premium, client_2_pay_52_payments_premium, combined_group_discount, combined_marriage_household_discount, combined_rate_discount, combined_producer_discount, combined_medsup_discount, combined_modal_premium, combined_employer_contribution, combined_employee_contribution, combined_amount_to_collect, combined_annual_premium, combined_semi_annual_premium, combined_quarterly_premium, combined_monthly_premium, combined_pay_9_payments_premium, combined_pay_10_payments_premium, combined_pay_11_payments_premium, combined_pay_24_payments_premium, combined_pay_26_payments_premium, combined_pay_52_payments_premium, quoteName, disclaimer_footer_3, client_1_inflation_protection_premium, client_1_nonforfeiture_premium, client_1_waiver_of_elimination_premium, client_1_professional_increase_premium, client_1_spouse_waiver_premium, client_1_spouse_survivorship_premium, client_1_spouse_shared_premium, client_1_spouse_security_premium, client_1_restoration_premium, client_1_injury_benefit_premium, client_1_return_of_premium_premium, client_1_rate_guarantee_premium, client_2_inflation_protection_premium, client_2_nonforfeiture_premium, client_2_waiver_of_elimination_premium, client_2_professional_increase_premium, client_2_spouse_waiver_premium, client_2_spouse_survivorship_premium, client_2_spouse_shared_premium, client_2_spouse_security_premium, client_2_restoration_premium, client_2_injury_benefit_premium, client_2_return_of_premium_premium, client_2_rate_guarantee_premium, combined_inflation_protection_premium, combined_nonforfeiture_premium, combined_waiver_of_elimination_premium, combined_professional_increase_premium, combined_spouse_waiver_premium, combined_spouse_survivorship_premium, combined_spouse_shared_premium, combined_spouse_security_premium, combined_restoration_premium, combined_injury_benefit_premium, combined_return_of_premium_premium, combined_rate_guarantee_premium, header_return_of_premium_65, header_return_of_premium_full, client_1_return_of_premium_65, client_2_return_of_premium_65, client_1_return_of_premium_full, client_2_return_of_premium_full, header_return_of_premium_premium, header_common_employer_discount, client_1_common_employer_discount, client_2_common_employer_discount, combined_common_employer_discount}
            rowquotePageRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowquotePageRow)
            Return rowquotePageRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As quotePageDataTable = CType(MyBase.Clone,quotePageDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New quotePageDataTable()
        End Function
        
    End Class
    
End Class
