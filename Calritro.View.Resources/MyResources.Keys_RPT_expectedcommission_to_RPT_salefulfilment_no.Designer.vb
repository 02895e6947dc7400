Namespace My.Resources
    
    Partial Public Class MyResources
        
        Public Shared ReadOnly Property RPT_expectedcommission() As String
            Get
                Return ResourceManager.GetString("RPT_expectedcommission", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property RPT_expiary_date() As String
            Get
                Return ResourceManager.GetString("RPT_expiary_date", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property RPT_expiry_date() As String
            Get
                Return ResourceManager.GetString("RPT_expiry_date", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property RPT_extensive_connection_report() As String
            Get
                Return ResourceManager.GetString("RPT_extensive_connection_report", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property RPT_extensive_dealer_connection_report() As String
            Get
                Return ResourceManager.GetString("RPT_extensive_dealer_connection_report", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property RPT_extensive_non_connection_report() As String
            Get
                Return ResourceManager.GetString("RPT_extensive_non_connection_report", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property RPT_fax() As String
            Get
                Return ResourceManager.GetString("RPT_fax", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property RPT_fold_and_tear_along_the_line() As String
            Get
                Return ResourceManager.GetString("RPT_fold_and_tear_along_the_line", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property RPT_torvebex_suite__chalkwell_lawns__london_road_westcliff_on_sea_essex_ss_hr() As String
            Get
                Return ResourceManager.GetString("RPT_torvebex_suite__chalkwell_lawns__london_road_westcliff_on_sea_essex_ss_hr", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property RPT_forecast() As String
            Get
                Return ResourceManager.GetString("RPT_forecast", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property RPT_free_text_products() As String
            Get
                Return ResourceManager.GetString("RPT_free_text_products", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property RPT_fs() As String
            Get
                Return ResourceManager.GetString("RPT_fs", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property RPT_generated_period() As String
            Get
                Return ResourceManager.GetString("RPT_generated_period", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property RPT_goods_received_note() As String
            Get
                Return ResourceManager.GetString("RPT_goods_received_note", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property RPT_goods_value() As String
            Get
                Return ResourceManager.GetString("RPT_goods_value", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property RPT_gp() As String
            Get
                Return ResourceManager.GetString("RPT_gp", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property RPT_gp_analysis_report() As String
            Get
                Return ResourceManager.GetString("RPT_gp_analysis_report", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property RPT_gp_component_detail_report() As String
            Get
                Return ResourceManager.GetString("RPT_gp_component_detail_report", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property RPT_gp_connection_detail_report() As String
            Get
                Return ResourceManager.GetString("RPT_gp_connection_detail_report", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property RPT_gp_totals__employee_report() As String
            Get
                Return ResourceManager.GetString("RPT_gp_totals__employee_report", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property RPT_gp_totals__site_report() As String
            Get
                Return ResourceManager.GetString("RPT_gp_totals__site_report", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property RPT_gra_issued_date() As String
            Get
                Return ResourceManager.GetString("RPT_gra_issued_date", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property RPT_gra_no() As String
            Get
                Return ResourceManager.GetString("RPT_gra_no", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property RPT_gra_number() As String
            Get
                Return ResourceManager.GetString("RPT_gra_number", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property RPT_gra_quantity() As String
            Get
                Return ResourceManager.GetString("RPT_gra_quantity", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property RPT_grand_total() As String
            Get
                Return ResourceManager.GetString("RPT_grand_total", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property RPT_grn_status() As String
            Get
                Return ResourceManager.GetString("RPT_grn_status", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property RPT_grnid() As String
            Get
                Return ResourceManager.GetString("RPT_grnid", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property RPT_gross() As String
            Get
                Return ResourceManager.GetString("RPT_gross", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property RPT_gross__sale() As String
            Get
                Return ResourceManager.GetString("RPT_gross__sale", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property RPT_gross_profit() As String
            Get
                Return ResourceManager.GetString("RPT_gross_profit", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property RPT_gross_sale() As String
            Get
                Return ResourceManager.GetString("RPT_gross_sale", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property RPT_gross_sales() As String
            Get
                Return ResourceManager.GetString("RPT_gross_sales", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property RPT_handset() As String
            Get
                Return ResourceManager.GetString("RPT_handset", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property RPT_handset_model() As String
            Get
                Return ResourceManager.GetString("RPT_handset_model", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property RPT_handset_purchase_date() As String
            Get
                Return ResourceManager.GetString("RPT_handset_purchase_date", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property RPT_handsetimei() As String
            Get
                Return ResourceManager.GetString("RPT_handsetimei", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property RPT_head_office() As String
            Get
                Return ResourceManager.GetString("RPT_head_office", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property RPT_head_office__tel____fax___stoke_on_trent_tel____fax___customer_service_tel____fax___returns_dept() As String
            Get
                Return ResourceManager.GetString("RPT_head_office__tel____fax___stoke_on_trent_tel____fax___customer_service_tel____fax___r" & _ 
                        "eturns_dept", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property RPT_head_office_return_note() As String
            Get
                Return ResourceManager.GetString("RPT_head_office_return_note", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property RPT_i_we_declare_that_i__we_have_not_sustained_any_losses_had_any_insurance_declined_cancelled_refus() As String
            Get
                Return ResourceManager.GetString("RPT_i_we_declare_that_i__we_have_not_sustained_any_losses_had_any_insurance_declined_cancel" & _ 
                        "led_refus", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property RPT_iccid() As String
            Get
                Return ResourceManager.GetString("RPT_iccid", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property RPT_imei() As String
            Get
                Return ResourceManager.GetString("RPT_imei", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property RPT_in_transit() As String
            Get
                Return ResourceManager.GetString("RPT_in_transit", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property RPT_inc_vat() As String
            Get
                Return ResourceManager.GetString("RPT_inc_vat", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property RPT_inc_vattext() As String
            Get
                Return ResourceManager.GetString("RPT_inc_vattext", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property RPT_include_dealer_connection() As String
            Get
                Return ResourceManager.GetString("RPT_include_dealer_connection", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property RPT_include_gp_workings() As String
            Get
                Return ResourceManager.GetString("RPT_include_gp_workings", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property RPT_include_products() As String
            Get
                Return ResourceManager.GetString("RPT_include_products", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property RPT_include_target() As String
            Get
                Return ResourceManager.GetString("RPT_include_target", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property RPT_instruction_to_your_bank_or_building_society_please_pay_torvebex_direct_debits_from_the_account_() As String
            Get
                Return ResourceManager.GetString("RPT_instruction_to_your_bank_or_building_society_please_pay_torvebex_direct_debits_from_the" & _ 
                        "_account_", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property RPT_instruction_to_your_bank_or_building_society_please_pay_warranty__creditor_services_direct_debit() As String
            Get
                Return ResourceManager.GetString("RPT_instruction_to_your_bank_or_building_society_please_pay_warranty__creditor_services_di" & _ 
                        "rect_debit", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property RPT_instructions_to_your_bank_or_building_society_to_pay_by_direct_debit() As String
            Get
                Return ResourceManager.GetString("RPT_instructions_to_your_bank_or_building_society_to_pay_by_direct_debit", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property RPT_insurance_application_date() As String
            Get
                Return ResourceManager.GetString("RPT_insurance_application_date", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property RPT_insuranceapplicationselectsalesman() As String
            Get
                Return ResourceManager.GetString("RPT_insuranceapplicationselectsalesman", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property RPT_international_roaming() As String
            Get
                Return ResourceManager.GetString("RPT_international_roaming", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property RPT_invoice() As String
            Get
                Return ResourceManager.GetString("RPT_invoice", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property RPT_invoice_address() As String
            Get
                Return ResourceManager.GetString("RPT_invoice_address", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property RPT_invoice_date() As String
            Get
                Return ResourceManager.GetString("RPT_invoice_date", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property RPT_invoice_no() As String
            Get
                Return ResourceManager.GetString("RPT_invoice_no", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property RPT_invoice_number() As String
            Get
                Return ResourceManager.GetString("RPT_invoice_number", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property RPT_invoice_ref() As String
            Get
                Return ResourceManager.GetString("RPT_invoice_ref", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property RPT_invoice_reference() As String
            Get
                Return ResourceManager.GetString("RPT_invoice_reference", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property RPT_invoice_status() As String
            Get
                Return ResourceManager.GetString("RPT_invoice_status", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property RPT_invoice_to() As String
            Get
                Return ResourceManager.GetString("RPT_invoice_to", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property RPT_invoicedqty() As String
            Get
                Return ResourceManager.GetString("RPT_invoicedqty", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property RPT_invoicereference() As String
            Get
                Return ResourceManager.GetString("RPT_invoicereference", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property RPT_issue_date() As String
            Get
                Return ResourceManager.GetString("RPT_issue_date", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property RPT_issue_date1() As String
            Get
                Return ResourceManager.GetString("RPT_issue_date1", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property RPT_issue_number() As String
            Get
                Return ResourceManager.GetString("RPT_issue_number", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property RPT_issued_at() As String
            Get
                Return ResourceManager.GetString("RPT_issued_at", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property RPT_issued_by() As String
            Get
                Return ResourceManager.GetString("RPT_issued_by", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property RPT_issued_on() As String
            Get
                Return ResourceManager.GetString("RPT_issued_on", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property RPT_item() As String
            Get
                Return ResourceManager.GetString("RPT_item", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property RPT_item_total() As String
            Get
                Return ResourceManager.GetString("RPT_item_total", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property RPT_kg() As String
            Get
                Return ResourceManager.GetString("RPT_kg", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property RPT_last_days_to_look_at() As String
            Get
                Return ResourceManager.GetString("RPT_last_days_to_look_at", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property RPT_last_statement_processed() As String
            Get
                Return ResourceManager.GetString("RPT_last_statement_processed", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property RPT_less_than__days() As String
            Get
                Return ResourceManager.GetString("RPT_less_than__days", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property RPT_list_of_self_bills_to_be_paid_by_end_of_enddate() As String
            Get
                Return ResourceManager.GetString("RPT_list_of_self_bills_to_be_paid_by_end_of_enddate", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property RPT_ln() As String
            Get
                Return ResourceManager.GetString("RPT_ln", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property RPT_location() As String
            Get
                Return ResourceManager.GetString("RPT_location", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property RPT_make_and_model() As String
            Get
                Return ResourceManager.GetString("RPT_make_and_model", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property RPT_margin() As String
            Get
                Return ResourceManager.GetString("RPT_margin", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property RPT_minimum_order() As String
            Get
                Return ResourceManager.GetString("RPT_minimum_order", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property RPT_mobile_number() As String
            Get
                Return ResourceManager.GetString("RPT_mobile_number", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property RPT_mpn() As String
            Get
                Return ResourceManager.GetString("RPT_mpn", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property RPT_msisdn() As String
            Get
                Return ResourceManager.GetString("RPT_msisdn", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property RPT_name() As String
            Get
                Return ResourceManager.GetString("RPT_name", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property RPT_name_and_full_postal_address_of_your_bank_or_building_society() As String
            Get
                Return ResourceManager.GetString("RPT_name_and_full_postal_address_of_your_bank_or_building_society", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property RPT_names_of_account_holders() As String
            Get
                Return ResourceManager.GetString("RPT_names_of_account_holders", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property RPT_net() As String
            Get
                Return ResourceManager.GetString("RPT_net", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property RPT_net_balance() As String
            Get
                Return ResourceManager.GetString("RPT_net_balance", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property RPT_net_commission_value() As String
            Get
                Return ResourceManager.GetString("RPT_net_commission_value", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property RPT_net_price() As String
            Get
                Return ResourceManager.GetString("RPT_net_price", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property RPT_net_sales() As String
            Get
                Return ResourceManager.GetString("RPT_net_sales", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property RPT_network() As String
            Get
                Return ResourceManager.GetString("RPT_network", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property RPT_network_disconnection_code() As String
            Get
                Return ResourceManager.GetString("RPT_network_disconnection_code", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property RPT_note() As String
            Get
                Return ResourceManager.GetString("RPT_note", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property RPT_notes() As String
            Get
                Return ResourceManager.GetString("RPT_notes", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property RPT_number_porting() As String
            Get
                Return ResourceManager.GetString("RPT_number_porting", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property RPT_on() As String
            Get
                Return ResourceManager.GetString("RPT_on", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property RPT_on_hand() As String
            Get
                Return ResourceManager.GetString("RPT_on_hand", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property RPT_on_order() As String
            Get
                Return ResourceManager.GetString("RPT_on_order", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property RPT_only_renewal_pending() As String
            Get
                Return ResourceManager.GetString("RPT_only_renewal_pending", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property RPT_opening_balance() As String
            Get
                Return ResourceManager.GetString("RPT_opening_balance", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property RPT_order_date() As String
            Get
                Return ResourceManager.GetString("RPT_order_date", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property RPT_order_id() As String
            Get
                Return ResourceManager.GetString("RPT_order_id", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property RPT_order_no() As String
            Get
                Return ResourceManager.GetString("RPT_order_no", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property RPT_original_price() As String
            Get
                Return ResourceManager.GetString("RPT_original_price", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property RPT_originators_identification_number() As String
            Get
                Return ResourceManager.GetString("RPT_originators_identification_number", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property RPT_other() As String
            Get
                Return ResourceManager.GetString("RPT_other", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property RPT_outstanding() As String
            Get
                Return ResourceManager.GetString("RPT_outstanding", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property RPT_outstanding_amount() As String
            Get
                Return ResourceManager.GetString("RPT_outstanding_amount", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property RPT_outstanding_balance() As String
            Get
                Return ResourceManager.GetString("RPT_outstanding_balance", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property RPT_outstanding_recipts_and_____payment() As String
            Get
                Return ResourceManager.GetString("RPT_outstanding_recipts_and_____payment", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property RPT_over() As String
            Get
                Return ResourceManager.GetString("RPT_over", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property RPT_over__days() As String
            Get
                Return ResourceManager.GetString("RPT_over__days", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property RPT_p_o_date() As String
            Get
                Return ResourceManager.GetString("RPT_p_o_date", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property RPT_p_o_no() As String
            Get
                Return ResourceManager.GetString("RPT_p_o_no", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property RPT_pac_no() As String
            Get
                Return ResourceManager.GetString("RPT_pac_no", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property RPT_page() As String
            Get
                Return ResourceManager.GetString("RPT_page", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property RPT_page_no() As String
            Get
                Return ResourceManager.GetString("RPT_page_no", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property RPT_paid_amount() As String
            Get
                Return ResourceManager.GetString("RPT_paid_amount", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property RPT_paidcashback() As String
            Get
                Return ResourceManager.GetString("RPT_paidcashback", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property RPT_paidcommission() As String
            Get
                Return ResourceManager.GetString("RPT_paidcommission", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property RPT_payment_options() As String
            Get
                Return ResourceManager.GetString("RPT_payment_options", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property RPT_payment_terms() As String
            Get
                Return ResourceManager.GetString("RPT_payment_terms", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property RPT_period() As String
            Get
                Return ResourceManager.GetString("RPT_period", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property RPT_phone() As String
            Get
                Return ResourceManager.GetString("RPT_phone", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property RPT_phone_no() As String
            Get
                Return ResourceManager.GetString("RPT_phone_no", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property RPT_phone_nofax() As String
            Get
                Return ResourceManager.GetString("RPT_phone_nofax", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property RPT_phone_number() As String
            Get
                Return ResourceManager.GetString("RPT_phone_number", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property RPT_pick_list() As String
            Get
                Return ResourceManager.GetString("RPT_pick_list", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property RPT_pick_list_return() As String
            Get
                Return ResourceManager.GetString("RPT_pick_list_return", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property RPT_picked_by() As String
            Get
                Return ResourceManager.GetString("RPT_picked_by", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property RPT_please_fill_in_the_whole_form_and_send_to() As String
            Get
                Return ResourceManager.GetString("RPT_please_fill_in_the_whole_form_and_send_to", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property RPT_please_notify_us_immediately_if_your_vat_registration_is_cancelled_or_you_are_issued_with_a_new_() As String
            Get
                Return ResourceManager.GetString("RPT_please_notify_us_immediately_if_your_vat_registration_is_cancelled_or_you_are_issued_wi" & _ 
                        "th_a_new_", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property RPT_please_pay_direct_debit_from_the_account_detailed_in_this_instruction_subject_to_the_safeguard_a() As String
            Get
                Return ResourceManager.GetString("RPT_please_pay_direct_debit_from_the_account_detailed_in_this_instruction_subject_to_the_saf" & _ 
                        "eguard_a", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property RPT_please_send_this_voucher_and_copy_of_last_phone_bill_to_the_address_at_the_top_in_order_to_claim() As String
            Get
                Return ResourceManager.GetString("RPT_please_send_this_voucher_and_copy_of_last_phone_bill_to_the_address_at_the_top_in_order_" & _ 
                        "to_claim", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property RPT_po_reference() As String
            Get
                Return ResourceManager.GetString("RPT_po_reference", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property RPT_post_code() As String
            Get
                Return ResourceManager.GetString("RPT_post_code", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property RPT_postal_delivery_reference() As String
            Get
                Return ResourceManager.GetString("RPT_postal_delivery_reference", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property RPT_premium_payable() As String
            Get
                Return ResourceManager.GetString("RPT_premium_payable", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property RPT_previous_address() As String
            Get
                Return ResourceManager.GetString("RPT_previous_address", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property RPT_price() As String
            Get
                Return ResourceManager.GetString("RPT_price", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property RPT_price_drop_currencysymbol() As String
            Get
                Return ResourceManager.GetString("RPT_price_drop_currencysymbol", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property RPT_price_protection() As String
            Get
                Return ResourceManager.GetString("RPT_price_protection", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property RPT_price_protection_report() As String
            Get
                Return ResourceManager.GetString("RPT_price_protection_report", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property RPT_printed_by() As String
            Get
                Return ResourceManager.GetString("RPT_printed_by", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property RPT_printed_date() As String
            Get
                Return ResourceManager.GetString("RPT_printed_date", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property RPT_printed_on() As String
            Get
                Return ResourceManager.GetString("RPT_printed_on", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property RPT_product() As String
            Get
                Return ResourceManager.GetString("RPT_product", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property RPT_product__connection() As String
            Get
                Return ResourceManager.GetString("RPT_product__connection", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property RPT_product__trackable_details() As String
            Get
                Return ResourceManager.GetString("RPT_product__trackable_details", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property RPT_product_category() As String
            Get
                Return ResourceManager.GetString("RPT_product_category", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property RPT_product_catergory() As String
            Get
                Return ResourceManager.GetString("RPT_product_catergory", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property RPT_product_code() As String
            Get
                Return ResourceManager.GetString("RPT_product_code", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property RPT_product_codename() As String
            Get
                Return ResourceManager.GetString("RPT_product_codename", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property RPT_product_department() As String
            Get
                Return ResourceManager.GetString("RPT_product_department", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property RPT_product_description() As String
            Get
                Return ResourceManager.GetString("RPT_product_description", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property RPT_product_name() As String
            Get
                Return ResourceManager.GetString("RPT_product_name", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property RPT_product_price() As String
            Get
                Return ResourceManager.GetString("RPT_product_price", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property RPT_productname() As String
            Get
                Return ResourceManager.GetString("RPT_productname", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property RPT_purchase_date_between() As String
            Get
                Return ResourceManager.GetString("RPT_purchase_date_between", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property RPT_purchase_ledger_balance() As String
            Get
                Return ResourceManager.GetString("RPT_purchase_ledger_balance", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property RPT_purchase_order() As String
            Get
                Return ResourceManager.GetString("RPT_purchase_order", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property RPT_purchase_price() As String
            Get
                Return ResourceManager.GetString("RPT_purchase_price", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property RPT_purchase_price_trackable_only() As String
            Get
                Return ResourceManager.GetString("RPT_purchase_price_trackable_only", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property RPT_purchaseorderid() As String
            Get
                Return ResourceManager.GetString("RPT_purchaseorderid", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property RPT_purchaser_details() As String
            Get
                Return ResourceManager.GetString("RPT_purchaser_details", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property RPT_qty() As String
            Get
                Return ResourceManager.GetString("RPT_qty", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property RPT_quantity() As String
            Get
                Return ResourceManager.GetString("RPT_quantity", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property RPT_ra_number() As String
            Get
                Return ResourceManager.GetString("RPT_ra_number", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property RPT_rate() As String
            Get
                Return ResourceManager.GetString("RPT_rate", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property RPT_receipt() As String
            Get
                Return ResourceManager.GetString("RPT_receipt", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property RPT_receive_date() As String
            Get
                Return ResourceManager.GetString("RPT_receive_date", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property RPT_receive_returned_stock_note() As String
            Get
                Return ResourceManager.GetString("RPT_receive_returned_stock_note", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property RPT_received_at() As String
            Get
                Return ResourceManager.GetString("RPT_received_at", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property RPT_received_date() As String
            Get
                Return ResourceManager.GetString("RPT_received_date", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property RPT_received_on() As String
            Get
                Return ResourceManager.GetString("RPT_received_on", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property RPT_received_quantity() As String
            Get
                Return ResourceManager.GetString("RPT_received_quantity", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property RPT_receiving_address() As String
            Get
                Return ResourceManager.GetString("RPT_receiving_address", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property RPT_receiving_site() As String
            Get
                Return ResourceManager.GetString("RPT_receiving_site", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property RPT_receiving_site_address() As String
            Get
                Return ResourceManager.GetString("RPT_receiving_site_address", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property RPT_recieving_status() As String
            Get
                Return ResourceManager.GetString("RPT_recieving_status", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property RPT_reference() As String
            Get
                Return ResourceManager.GetString("RPT_reference", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property RPT_reference_no() As String
            Get
                Return ResourceManager.GetString("RPT_reference_no", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property RPT_reference_number() As String
            Get
                Return ResourceManager.GetString("RPT_reference_number", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property RPT_region() As String
            Get
                Return ResourceManager.GetString("RPT_region", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property RPT_regionid() As String
            Get
                Return ResourceManager.GetString("RPT_regionid", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property RPT_registered_office() As String
            Get
                Return ResourceManager.GetString("RPT_registered_office", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property RPT_registeredname_trading_as_companyname() As String
            Get
                Return ResourceManager.GetString("RPT_registeredname_trading_as_companyname", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property RPT_rejectedcashback() As String
            Get
                Return ResourceManager.GetString("RPT_rejectedcashback", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property RPT_remarks() As String
            Get
                Return ResourceManager.GetString("RPT_remarks", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property RPT_renewal_eligibility_date() As String
            Get
                Return ResourceManager.GetString("RPT_renewal_eligibility_date", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property RPT_request_submitted_by() As String
            Get
                Return ResourceManager.GetString("RPT_request_submitted_by", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property RPT_request_submitted_on() As String
            Get
                Return ResourceManager.GetString("RPT_request_submitted_on", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property RPT_requisition_by() As String
            Get
                Return ResourceManager.GetString("RPT_requisition_by", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property RPT_rest_fee() As String
            Get
                Return ResourceManager.GetString("RPT_rest_fee", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property RPT_restocking() As String
            Get
                Return ResourceManager.GetString("RPT_restocking", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property RPT_return__reference() As String
            Get
                Return ResourceManager.GetString("RPT_return__reference", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property RPT_return_comment() As String
            Get
                Return ResourceManager.GetString("RPT_return_comment", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property RPT_return_note() As String
            Get
                Return ResourceManager.GetString("RPT_return_note", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property RPT_return_reason() As String
            Get
                Return ResourceManager.GetString("RPT_return_reason", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property RPT_returned() As String
            Get
                Return ResourceManager.GetString("RPT_returned", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property RPT_returned__date() As String
            Get
                Return ResourceManager.GetString("RPT_returned__date", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property RPT_returneddate() As String
            Get
                Return ResourceManager.GetString("RPT_returneddate", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property RPT_returning__site() As String
            Get
                Return ResourceManager.GetString("RPT_returning__site", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property RPT_returning_site_address() As String
            Get
                Return ResourceManager.GetString("RPT_returning_site_address", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property RPT_ro_no() As String
            Get
                Return ResourceManager.GetString("RPT_ro_no", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property RPT_ro_number() As String
            Get
                Return ResourceManager.GetString("RPT_ro_number", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property RPT_s_person() As String
            Get
                Return ResourceManager.GetString("RPT_s_person", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property RPT_sale_created_on() As String
            Get
                Return ResourceManager.GetString("RPT_sale_created_on", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property RPT_sale_date() As String
            Get
                Return ResourceManager.GetString("RPT_sale_date", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property RPT_sale_no() As String
            Get
                Return ResourceManager.GetString("RPT_sale_no", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property RPT_sale_order_ref() As String
            Get
                Return ResourceManager.GetString("RPT_sale_order_ref", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property RPT_sale_orderqty() As String
            Get
                Return ResourceManager.GetString("RPT_sale_orderqty", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property RPT_sale_person() As String
            Get
                Return ResourceManager.GetString("RPT_sale_person", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property RPT_sale_ref() As String
            Get
                Return ResourceManager.GetString("RPT_sale_ref", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property RPT_sale_referencesale__reference() As String
            Get
                Return ResourceManager.GetString("RPT_sale_referencesale__reference", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property RPT_sale_report() As String
            Get
                Return ResourceManager.GetString("RPT_sale_report", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property RPT_salefulfilment_no() As String
            Get
                Return ResourceManager.GetString("RPT_salefulfilment_no", resourceCulture)
            End Get
        End Property
        
    End Class
    
End Namespace
