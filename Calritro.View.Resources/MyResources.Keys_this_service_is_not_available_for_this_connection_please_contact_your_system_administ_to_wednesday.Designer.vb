Namespace My.Resources
    
    Partial Public Class MyResources
        
        Public Shared ReadOnly Property this_service_is_not_available_for_this_connection_please_contact_your_system_administrator() As String
            Get
                Return ResourceManager.GetString("this_service_is_not_available_for_this_connection_please_contact_your_system_administ"& _ 
                        "rator", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property this_suppliers_products_only() As String
            Get
                Return ResourceManager.GetString("this_suppliers_products_only", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property this_tariff_is_not_supplied_by_the_selected_service_provider() As String
            Get
                Return ResourceManager.GetString("this_tariff_is_not_supplied_by_the_selected_service_provider", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property this_will_add_new__upgrade_or_prepay_connection() As String
            Get
                Return ResourceManager.GetString("this_will_add_new__upgrade_or_prepay_connection", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property this_will_add_new_trackable_item_into_stock_do_you() As String
            Get
                Return ResourceManager.GetString("this_will_add_new_trackable_item_into_stock_do_you", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property thursday() As String
            Get
                Return ResourceManager.GetString("thursday", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property tick_this_unless_complete_stock_is_counted() As String
            Get
                Return ResourceManager.GetString("tick_this_unless_complete_stock_is_counted", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property time() As String
            Get
                Return ResourceManager.GetString("time", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property time_with_address() As String
            Get
                Return ResourceManager.GetString("time_with_address", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property timeout() As String
            Get
                Return ResourceManager.GetString("timeout", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property title() As String
            Get
                Return ResourceManager.GetString("title", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property to_continue() As String
            Get
                Return ResourceManager.GetString("to_continue", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property to_continue_printing() As String
            Get
                Return ResourceManager.GetString("to_continue_printing", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property to_continue_with_sale_order_screen() As String
            Get
                Return ResourceManager.GetString("to_continue_with_sale_order_screen", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property to_date() As String
            Get
                Return ResourceManager.GetString("to_date", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property to_layaway() As String
            Get
                Return ResourceManager.GetString("to_layaway", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property to_location() As String
            Get
                Return ResourceManager.GetString("to_location", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property to_supplier() As String
            Get
                Return ResourceManager.GetString("to_supplier", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property today() As String
            Get
                Return ResourceManager.GetString("today", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property today_font_colour() As String
            Get
                Return ResourceManager.GetString("today_font_colour", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property todays_performance_by() As String
            Get
                Return ResourceManager.GetString("todays_performance_by", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property tools() As String
            Get
                Return ResourceManager.GetString("tools", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property toolstrip() As String
            Get
                Return ResourceManager.GetString("toolstrip", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property toolstripcontainer() As String
            Get
                Return ResourceManager.GetString("toolstripcontainer", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property toolstripmenuitem() As String
            Get
                Return ResourceManager.GetString("toolstripmenuitem", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property top_achievers() As String
            Get
                Return ResourceManager.GetString("top_achievers", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property top_grid_caption() As String
            Get
                Return ResourceManager.GetString("top_grid_caption", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property top_grid_detail() As String
            Get
                Return ResourceManager.GetString("top_grid_detail", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property top_grid_header() As String
            Get
                Return ResourceManager.GetString("top_grid_header", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property top_performance() As String
            Get
                Return ResourceManager.GetString("top_performance", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property total() As String
            Get
                Return ResourceManager.GetString("total", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property total_amount() As String
            Get
                Return ResourceManager.GetString("total_amount", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property total_amount_paid() As String
            Get
                Return ResourceManager.GetString("total_amount_paid", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property total_backorder_quantity() As String
            Get
                Return ResourceManager.GetString("total_backorder_quantity", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property total_batch_amount() As String
            Get
                Return ResourceManager.GetString("total_batch_amount", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property total_bonus() As String
            Get
                Return ResourceManager.GetString("total_bonus", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property total_calls_made__follow_up_numberaddress_dead_not_interestedvoice_mail() As String
            Get
                Return ResourceManager.GetString("total_calls_made__follow_up_numberaddress_dead_not_interestedvoice_mail", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property total_cash_back() As String
            Get
                Return ResourceManager.GetString("total_cash_back", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property total_cash_back__issued() As String
            Get
                Return ResourceManager.GetString("total_cash_back__issued", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property total_cash_back_paid() As String
            Get
                Return ResourceManager.GetString("total_cash_back_paid", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property total_commission() As String
            Get
                Return ResourceManager.GetString("total_commission", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property total_commission_paid() As String
            Get
                Return ResourceManager.GetString("total_commission_paid", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property total_connections() As String
            Get
                Return ResourceManager.GetString("total_connections", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property total_connections__disconnections_processed() As String
            Get
                Return ResourceManager.GetString("total_connections__disconnections_processed", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property total_cost() As String
            Get
                Return ResourceManager.GetString("total_cost", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property total_credit() As String
            Get
                Return ResourceManager.GetString("total_credit", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property total_credited_amount() As String
            Get
                Return ResourceManager.GetString("total_credited_amount", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property total_debit() As String
            Get
                Return ResourceManager.GetString("total_debit", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property total_discount() As String
            Get
                Return ResourceManager.GetString("total_discount", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property total_due_amount() As String
            Get
                Return ResourceManager.GetString("total_due_amount", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property total_fee() As String
            Get
                Return ResourceManager.GetString("total_fee", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property total_free_text_commission() As String
            Get
                Return ResourceManager.GetString("total_free_text_commission", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property total_gp() As String
            Get
                Return ResourceManager.GetString("total_gp", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property total_monthly_charge() As String
            Get
                Return ResourceManager.GetString("total_monthly_charge", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property total_no_of_days() As String
            Get
                Return ResourceManager.GetString("total_no_of_days", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property total_order_value() As String
            Get
                Return ResourceManager.GetString("total_order_value", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property total_ordered_quantity() As String
            Get
                Return ResourceManager.GetString("total_ordered_quantity", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property total_outstanding_quantity() As String
            Get
                Return ResourceManager.GetString("total_outstanding_quantity", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property total_paid_amount() As String
            Get
                Return ResourceManager.GetString("total_paid_amount", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property total_price() As String
            Get
                Return ResourceManager.GetString("total_price", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property total_qty_on_hand() As String
            Get
                Return ResourceManager.GetString("total_qty_on_hand", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property total_sale() As String
            Get
                Return ResourceManager.GetString("total_sale", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property total_sales() As String
            Get
                Return ResourceManager.GetString("total_sales", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property total_self_bill_adjustment_commission() As String
            Get
                Return ResourceManager.GetString("total_self_bill_adjustment_commission", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property total_self_bill_commission() As String
            Get
                Return ResourceManager.GetString("total_self_bill_commission", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property total_tax() As String
            Get
                Return ResourceManager.GetString("total_tax", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property total_value() As String
            Get
                Return ResourceManager.GetString("total_value", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property total_vat() As String
            Get
                Return ResourceManager.GetString("total_vat", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property town() As String
            Get
                Return ResourceManager.GetString("town", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property welsano() As String
            Get
                Return ResourceManager.GetString("welsano", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property tps() As String
            Get
                Return ResourceManager.GetString("tps", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property track() As String
            Get
                Return ResourceManager.GetString("track", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property track_items() As String
            Get
                Return ResourceManager.GetString("track_items", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property trackable_details() As String
            Get
                Return ResourceManager.GetString("trackable_details", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property trackable_format() As String
            Get
                Return ResourceManager.GetString("trackable_format", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property trackable_item() As String
            Get
                Return ResourceManager.GetString("trackable_item", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property trackable_item_detail() As String
            Get
                Return ResourceManager.GetString("trackable_item_detail", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property trackable_item_details() As String
            Get
                Return ResourceManager.GetString("trackable_item_details", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property trackable_item_you_entered_is_not_found() As String
            Get
                Return ResourceManager.GetString("trackable_item_you_entered_is_not_found", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property trackable_item_you_entered_is_not_supply() As String
            Get
                Return ResourceManager.GetString("trackable_item_you_entered_is_not_supply", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property trackable_items() As String
            Get
                Return ResourceManager.GetString("trackable_items", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property trackable_no() As String
            Get
                Return ResourceManager.GetString("trackable_no", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property trackable_number() As String
            Get
                Return ResourceManager.GetString("trackable_number", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property trackable_number_or_product_barcode() As String
            Get
                Return ResourceManager.GetString("trackable_number_or_product_barcode", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property trackable_numbers() As String
            Get
                Return ResourceManager.GetString("trackable_numbers", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property trackableformatname_you_entered_already_exists() As String
            Get
                Return ResourceManager.GetString("trackableformatname_you_entered_already_exists", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property tracking_no() As String
            Get
                Return ResourceManager.GetString("tracking_no", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property trading_address_detail() As String
            Get
                Return ResourceManager.GetString("trading_address_detail", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property trading_as() As String
            Get
                Return ResourceManager.GetString("trading_as", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property trading_name() As String
            Get
                Return ResourceManager.GetString("trading_name", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property transaction_amt() As String
            Get
                Return ResourceManager.GetString("transaction_amt", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property transaction_ref() As String
            Get
                Return ResourceManager.GetString("transaction_ref", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property transaction_reference() As String
            Get
                Return ResourceManager.GetString("transaction_reference", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property transaction_type() As String
            Get
                Return ResourceManager.GetString("transaction_type", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property transfer_quantity() As String
            Get
                Return ResourceManager.GetString("transfer_quantity", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property transfer_status() As String
            Get
                Return ResourceManager.GetString("transfer_status", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property transfer_to() As String
            Get
                Return ResourceManager.GetString("transfer_to", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property trend() As String
            Get
                Return ResourceManager.GetString("trend", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property trial_license_valid_untill() As String
            Get
                Return ResourceManager.GetString("trial_license_valid_untill", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property tuesday() As String
            Get
                Return ResourceManager.GetString("tuesday", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property turnover() As String
            Get
                Return ResourceManager.GetString("turnover", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property type() As String
            Get
                Return ResourceManager.GetString("type", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property type_of_discrepancy() As String
            Get
                Return ResourceManager.GetString("type_of_discrepancy", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property unallocate() As String
            Get
                Return ResourceManager.GetString("unallocate", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property unallocate_prospects_from_selected_usergroupssite() As String
            Get
                Return ResourceManager.GetString("unallocate_prospects_from_selected_usergroupssite", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property unallocated_adjustment() As String
            Get
                Return ResourceManager.GetString("unallocated_adjustment", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property unallocated_payments() As String
            Get
                Return ResourceManager.GetString("unallocated_payments", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property unallocated_refunds() As String
            Get
                Return ResourceManager.GetString("unallocated_refunds", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property unallocated_renewals() As String
            Get
                Return ResourceManager.GetString("unallocated_renewals", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property unattached_items() As String
            Get
                Return ResourceManager.GetString("unattached_items", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property unattached_phone_nos() As String
            Get
                Return ResourceManager.GetString("unattached_phone_nos", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property undefined_product_code() As String
            Get
                Return ResourceManager.GetString("undefined_product_code", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property under_paid() As String
            Get
                Return ResourceManager.GetString("under_paid", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property under_warranty_report() As String
            Get
                Return ResourceManager.GetString("under_warranty_report", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property undo() As String
            Get
                Return ResourceManager.GetString("undo", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property undo_allocate() As String
            Get
                Return ResourceManager.GetString("undo_allocate", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property undo_allocate_pick_list() As String
            Get
                Return ResourceManager.GetString("undo_allocate_pick_list", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property undo_allocatepick_list() As String
            Get
                Return ResourceManager.GetString("undo_allocatepick_list", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property undo_complete() As String
            Get
                Return ResourceManager.GetString("undo_complete", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property undo_connect() As String
            Get
                Return ResourceManager.GetString("undo_connect", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property undo_despatch() As String
            Get
                Return ResourceManager.GetString("undo_despatch", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property undo_disregard() As String
            Get
                Return ResourceManager.GetString("undo_disregard", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property undo_disregaring_connections() As String
            Get
                Return ResourceManager.GetString("undo_disregaring_connections", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property undo_exchange() As String
            Get
                Return ResourceManager.GetString("undo_exchange", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property undo_pick_list() As String
            Get
                Return ResourceManager.GetString("undo_pick_list", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property undo_receive() As String
            Get
                Return ResourceManager.GetString("undo_receive", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property undo_reject() As String
            Get
                Return ResourceManager.GetString("undo_reject", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property undo_reject_returns() As String
            Get
                Return ResourceManager.GetString("undo_reject_returns", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property undo_return() As String
            Get
                Return ResourceManager.GetString("undo_return", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property undo_validate() As String
            Get
                Return ResourceManager.GetString("undo_validate", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property unhandled_disputes() As String
            Get
                Return ResourceManager.GetString("unhandled_disputes", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property unknown_contract_main_tariff() As String
            Get
                Return ResourceManager.GetString("unknown_contract_main_tariff", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property unknown_contract_sharertariff() As String
            Get
                Return ResourceManager.GetString("unknown_contract_sharertariff", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property unknown_migration_tariff() As String
            Get
                Return ResourceManager.GetString("unknown_migration_tariff", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property unknown_upgrade_tariff() As String
            Get
                Return ResourceManager.GetString("unknown_upgrade_tariff", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property unlock() As String
            Get
                Return ResourceManager.GetString("unlock", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property unmatch() As String
            Get
                Return ResourceManager.GetString("unmatch", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property unmatched_product_code() As String
            Get
                Return ResourceManager.GetString("unmatched_product_code", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property unpick() As String
            Get
                Return ResourceManager.GetString("unpick", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property unpicked_item() As String
            Get
                Return ResourceManager.GetString("unpicked_item", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property unrecognised_payments() As String
            Get
                Return ResourceManager.GetString("unrecognised_payments", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property update_existing_products() As String
            Get
                Return ResourceManager.GetString("update_existing_products", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property update_new_and_existing_products() As String
            Get
                Return ResourceManager.GetString("update_new_and_existing_products", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property update_new_products() As String
            Get
                Return ResourceManager.GetString("update_new_products", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property update_permanently() As String
            Get
                Return ResourceManager.GetString("update_permanently", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property update_status() As String
            Get
                Return ResourceManager.GetString("update_status", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property updated_by() As String
            Get
                Return ResourceManager.GetString("updated_by", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property updated_date() As String
            Get
                Return ResourceManager.GetString("updated_date", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property upfront_subsidy_claim_report() As String
            Get
                Return ResourceManager.GetString("upfront_subsidy_claim_report", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property upgrade() As String
            Get
                Return ResourceManager.GetString("upgrade", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property upgrade_connection() As String
            Get
                Return ResourceManager.GetString("upgrade_connection", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property upgrade_eligibility_status() As String
            Get
                Return ResourceManager.GetString("upgrade_eligibility_status", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property upgrade_eligible_date() As String
            Get
                Return ResourceManager.GetString("upgrade_eligible_date", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property upgrade_offer_list() As String
            Get
                Return ResourceManager.GetString("upgrade_offer_list", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property upgrade_option() As String
            Get
                Return ResourceManager.GetString("upgrade_option", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property upgrade_reference_is_mandatory_for_this_connection() As String
            Get
                Return ResourceManager.GetString("upgrade_reference_is_mandatory_for_this_connection", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property upto() As String
            Get
                Return ResourceManager.GetString("upto", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property uru_profile_rule() As String
            Get
                Return ResourceManager.GetString("uru_profile_rule", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property use_dealer_price_as_cost() As String
            Get
                Return ResourceManager.GetString("use_dealer_price_as_cost", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property use_dealer_price_as_cost_for_gp() As String
            Get
                Return ResourceManager.GetString("use_dealer_price_as_cost_for_gp", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property use_default_credentials() As String
            Get
                Return ResourceManager.GetString("use_default_credentials", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property use_default_printer() As String
            Get
                Return ResourceManager.GetString("use_default_printer", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property use_either_option_a_or_b_to_select_products_for_the_connection() As String
            Get
                Return ResourceManager.GetString("use_either_option_a_or_b_to_select_products_for_the_connection", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property use_in_the_prospect_processing_shedule() As String
            Get
                Return ResourceManager.GetString("use_in_the_prospect_processing_shedule", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property use_manual_authentication() As String
            Get
                Return ResourceManager.GetString("use_manual_authentication", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property use_maximum_level() As String
            Get
                Return ResourceManager.GetString("use_maximum_level", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property use_maximum_stock_level() As String
            Get
                Return ResourceManager.GetString("use_maximum_stock_level", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property use_minimum_level() As String
            Get
                Return ResourceManager.GetString("use_minimum_level", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property use_minimum_stock_level() As String
            Get
                Return ResourceManager.GetString("use_minimum_stock_level", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property use_rules_to_select_commission_elements_for() As String
            Get
                Return ResourceManager.GetString("use_rules_to_select_commission_elements_for", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property use_special_price_as_cost() As String
            Get
                Return ResourceManager.GetString("use_special_price_as_cost", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property use_the_query() As String
            Get
                Return ResourceManager.GetString("use_the_query", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property use_when_loads_imported() As String
            Get
                Return ResourceManager.GetString("use_when_loads_imported", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property user() As String
            Get
                Return ResourceManager.GetString("user", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property user_category() As String
            Get
                Return ResourceManager.GetString("user_category", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property user_change_the_password_at_next_logon() As String
            Get
                Return ResourceManager.GetString("user_change_the_password_at_next_logon", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property user_comments() As String
            Get
                Return ResourceManager.GetString("user_comments", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property user_details() As String
            Get
                Return ResourceManager.GetString("user_details", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property user_group() As String
            Get
                Return ResourceManager.GetString("user_group", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property user_group_detail() As String
            Get
                Return ResourceManager.GetString("user_group_detail", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property user_name() As String
            Get
                Return ResourceManager.GetString("user_name", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property user_rights() As String
            Get
                Return ResourceManager.GetString("user_rights", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property user_target() As String
            Get
                Return ResourceManager.GetString("user_target", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property username() As String
            Get
                Return ResourceManager.GetString("username", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property users() As String
            Get
                Return ResourceManager.GetString("users", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property users1() As String
            Get
                Return ResourceManager.GetString("users1", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property usersgroups() As String
            Get
                Return ResourceManager.GetString("usersgroups", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property utilized_amount() As String
            Get
                Return ResourceManager.GetString("utilized_amount", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property valid_from() As String
            Get
                Return ResourceManager.GetString("valid_from", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property valid_to() As String
            Get
                Return ResourceManager.GetString("valid_to", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property valid_upto() As String
            Get
                Return ResourceManager.GetString("valid_upto", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property validate() As String
            Get
                Return ResourceManager.GetString("validate", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property validate_and_import_later() As String
            Get
                Return ResourceManager.GetString("validate_and_import_later", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property validate_and_import_now() As String
            Get
                Return ResourceManager.GetString("validate_and_import_now", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property validation() As String
            Get
                Return ResourceManager.GetString("validation", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property validation_failed() As String
            Get
                Return ResourceManager.GetString("validation_failed", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property validity_end_date() As String
            Get
                Return ResourceManager.GetString("validity_end_date", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property validity_start_date() As String
            Get
                Return ResourceManager.GetString("validity_start_date", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property value() As String
            Get
                Return ResourceManager.GetString("value", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property value_of__gbp() As String
            Get
                Return ResourceManager.GetString("value_of__gbp", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property various() As String
            Get
                Return ResourceManager.GetString("various", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property vat() As String
            Get
                Return ResourceManager.GetString("vat", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property vat_number() As String
            Get
                Return ResourceManager.GetString("vat_number", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property vat_reg_number() As String
            Get
                Return ResourceManager.GetString("vat_reg_number", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property vat_registration_number() As String
            Get
                Return ResourceManager.GetString("vat_registration_number", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property verified() As String
            Get
                Return ResourceManager.GetString("verified", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property view() As String
            Get
                Return ResourceManager.GetString("view", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property view_campaign_prospects() As String
            Get
                Return ResourceManager.GetString("view_campaign_prospects", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property view_connection() As String
            Get
                Return ResourceManager.GetString("view_connection", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property view_connection_note() As String
            Get
                Return ResourceManager.GetString("view_connection_note", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property view_connections() As String
            Get
                Return ResourceManager.GetString("view_connections", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property view_customer() As String
            Get
                Return ResourceManager.GetString("view_customer", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property view_edit() As String
            Get
                Return ResourceManager.GetString("view_edit", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property view_edit1() As String
            Get
                Return ResourceManager.GetString("view_edit1", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property view_full_size() As String
            Get
                Return ResourceManager.GetString("view_full_size", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property view_gp() As String
            Get
                Return ResourceManager.GetString("view_gp", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property view_history() As String
            Get
                Return ResourceManager.GetString("view_history", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property view_list__allocate() As String
            Get
                Return ResourceManager.GetString("view_list__allocate", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property view_listen() As String
            Get
                Return ResourceManager.GetString("view_listen", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property view_note() As String
            Get
                Return ResourceManager.GetString("view_note", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property view_orders() As String
            Get
                Return ResourceManager.GetString("view_orders", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property view_prices_as_of() As String
            Get
                Return ResourceManager.GetString("view_prices_as_of", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property view_report() As String
            Get
                Return ResourceManager.GetString("view_report", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property view_scheduler() As String
            Get
                Return ResourceManager.GetString("view_scheduler", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property view_shedule() As String
            Get
                Return ResourceManager.GetString("view_shedule", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property view_suspected_duplicates() As String
            Get
                Return ResourceManager.GetString("view_suspected_duplicates", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property view_tariffsupgrades() As String
            Get
                Return ResourceManager.GetString("view_tariffsupgrades", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property viewedit() As String
            Get
                Return ResourceManager.GetString("viewedit", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property viewedit_query() As String
            Get
                Return ResourceManager.GetString("viewedit_query", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property viewmodify() As String
            Get
                Return ResourceManager.GetString("viewmodify", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property viewprint_account_statment() As String
            Get
                Return ResourceManager.GetString("viewprint_account_statment", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property violation_of_unique_key_constraint() As String
            Get
                Return ResourceManager.GetString("violation_of_unique_key_constraint", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property virtual_site() As String
            Get
                Return ResourceManager.GetString("virtual_site", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property voice_recording() As String
            Get
                Return ResourceManager.GetString("voice_recording", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property volume_bonus() As String
            Get
                Return ResourceManager.GetString("volume_bonus", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property volume_bonus_calculate() As String
            Get
                Return ResourceManager.GetString("volume_bonus_calculate", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property volume_bonus_group() As String
            Get
                Return ResourceManager.GetString("volume_bonus_group", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property volume_bonus_matrix() As String
            Get
                Return ResourceManager.GetString("volume_bonus_matrix", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property voucher() As String
            Get
                Return ResourceManager.GetString("voucher", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property voucher_balance() As String
            Get
                Return ResourceManager.GetString("voucher_balance", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property voucher_issued() As String
            Get
                Return ResourceManager.GetString("voucher_issued", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property voucher_more_details() As String
            Get
                Return ResourceManager.GetString("voucher_more_details", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property voucher_number() As String
            Get
                Return ResourceManager.GetString("voucher_number", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property voucher_reference() As String
            Get
                Return ResourceManager.GetString("voucher_reference", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property voucher_status() As String
            Get
                Return ResourceManager.GetString("voucher_status", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property vouchers() As String
            Get
                Return ResourceManager.GetString("vouchers", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property vouchers_issued() As String
            Get
                Return ResourceManager.GetString("vouchers_issued", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property w() As String
            Get
                Return ResourceManager.GetString("w", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property want_to_continue() As String
            Get
                Return ResourceManager.GetString("want_to_continue", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property warehouse() As String
            Get
                Return ResourceManager.GetString("warehouse", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property warning_credit_card_details_should_not_be_stored_in_the_system() As String
            Get
                Return ResourceManager.GetString("warning_credit_card_details_should_not_be_stored_in_the_system", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property web() As String
            Get
                Return ResourceManager.GetString("web", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property web_picture() As String
            Get
                Return ResourceManager.GetString("web_picture", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property web_site() As String
            Get
                Return ResourceManager.GetString("web_site", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property wednesday() As String
            Get
                Return ResourceManager.GetString("wednesday", resourceCulture)
            End Get
        End Property
    End Class
End Namespace
