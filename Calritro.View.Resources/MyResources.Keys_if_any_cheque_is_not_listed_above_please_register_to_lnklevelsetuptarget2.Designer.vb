Namespace My.Resources

    Partial Public Class MyResources

        Public Shared ReadOnly Property if_any_cheque_is_not_listed_above_please_register() As String
            Get
                Return ResourceManager.GetString("if_any_cheque_is_not_listed_above_please_register", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property ignore() As String
            Get
                Return ResourceManager.GetString("ignore", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property ignore_failed_fields_and_save() As String
            Get
                Return ResourceManager.GetString("ignore_failed_fields_and_save", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property ignore_last_billing_date() As String
            Get
                Return ResourceManager.GetString("ignore_last_billing_date", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property ignore_search_criteria() As String
            Get
                Return ResourceManager.GetString("ignore_search_criteria", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property imei() As String
            Get
                Return ResourceManager.GetString("imei", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property import() As String
            Get
                Return ResourceManager.GetString("import", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property import__save() As String
            Get
                Return ResourceManager.GetString("import__save", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property import_and_save() As String
            Get
                Return ResourceManager.GetString("import_and_save", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property import_date() As String
            Get
                Return ResourceManager.GetString("import_date", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property import_despatch_details() As String
            Get
                Return ResourceManager.GetString("import_despatch_details", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property import_file() As String
            Get
                Return ResourceManager.GetString("import_file", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property import_from_asn_file() As String
            Get
                Return ResourceManager.GetString("import_from_asn_file", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property import_from_file() As String
            Get
                Return ResourceManager.GetString("import_from_file", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property import_internet_sales() As String
            Get
                Return ResourceManager.GetString("import_internet_sales", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property import_later() As String
            Get
                Return ResourceManager.GetString("import_later", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property import_leads() As String
            Get
                Return ResourceManager.GetString("import_leads", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property import_leads__information() As String
            Get
                Return ResourceManager.GetString("import_leads__information", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property import_leads__map_fields() As String
            Get
                Return ResourceManager.GetString("import_leads__map_fields", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property import_location() As String
            Get
                Return ResourceManager.GetString("import_location", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property import_name() As String
            Get
                Return ResourceManager.GetString("import_name", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property import_now() As String
            Get
                Return ResourceManager.GetString("import_now", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property import_processed_successfully() As String
            Get
                Return ResourceManager.GetString("import_processed_successfully", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property import_product_catalogue() As String
            Get
                Return ResourceManager.GetString("import_product_catalogue", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property import_products() As String
            Get
                Return ResourceManager.GetString("import_products", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property import_unidentified_dealer_connections() As String
            Get
                Return ResourceManager.GetString("import_unidentified_dealer_connections", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property import_unidentified_tariffs() As String
            Get
                Return ResourceManager.GetString("import_unidentified_tariffs", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property importconnectionid() As String
            Get
                Return ResourceManager.GetString("importconnectionid", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property imported__exported() As String
            Get
                Return ResourceManager.GetString("imported__exported", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property importing_status() As String
            Get
                Return ResourceManager.GetString("importing_status", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property in_hand() As String
            Get
                Return ResourceManager.GetString("in_hand", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property in_result() As String
            Get
                Return ResourceManager.GetString("in_result", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property in_stock() As String
            Get
                Return ResourceManager.GetString("in_stock", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property in_stock_quantity() As String
            Get
                Return ResourceManager.GetString("in_stock_quantity", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property in_the_system() As String
            Get
                Return ResourceManager.GetString("in_the_system", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property in_transit() As String
            Get
                Return ResourceManager.GetString("in_transit", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property in_transit_quantity() As String
            Get
                Return ResourceManager.GetString("in_transit_quantity", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property inadequate_connection_proof() As String
            Get
                Return ResourceManager.GetString("inadequate_connection_proof", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property inbound_call() As String
            Get
                Return ResourceManager.GetString("inbound_call", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property include_commission_breakdown() As String
            Get
                Return ResourceManager.GetString("include_commission_breakdown", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property include_customers() As String
            Get
                Return ResourceManager.GetString("include_customers", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property include_deleted_customers() As String
            Get
                Return ResourceManager.GetString("include_deleted_customers", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property include_deleted_leads() As String
            Get
                Return ResourceManager.GetString("include_deleted_leads", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property include_disconnected_components() As String
            Get
                Return ResourceManager.GetString("include_disconnected_components", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property include_inactive() As String
            Get
                Return ResourceManager.GetString("include_inactive", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property include_leads() As String
            Get
                Return ResourceManager.GetString("include_leads", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property include_leadscustomers_in_current_active_campaigns() As String
            Get
                Return ResourceManager.GetString("include_leadscustomers_in_current_active_campaigns", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property include_products() As String
            Get
                Return ResourceManager.GetString("include_products", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property include_verified_leads() As String
            Get
                Return ResourceManager.GetString("include_verified_leads", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property included_in_other_campaigns() As String
            Get
                Return ResourceManager.GetString("included_in_other_campaigns", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property inclusive() As String
            Get
                Return ResourceManager.GetString("inclusive", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property inclusive_vat() As String
            Get
                Return ResourceManager.GetString("inclusive_vat", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property incoming_from() As String
            Get
                Return ResourceManager.GetString("incoming_from", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property incomplete() As String
            Get
                Return ResourceManager.GetString("incomplete", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property incomplete_dealer_returns() As String
            Get
                Return ResourceManager.GetString("incomplete_dealer_returns", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property incomplete_grn() As String
            Get
                Return ResourceManager.GetString("incomplete_grn", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property incomplete_invoice() As String
            Get
                Return ResourceManager.GetString("incomplete_invoice", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property incomplete_order() As String
            Get
                Return ResourceManager.GetString("incomplete_order", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property incomplete_return_note() As String
            Get
                Return ResourceManager.GetString("incomplete_return_note", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property incomplete_return_orders() As String
            Get
                Return ResourceManager.GetString("incomplete_return_orders", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property increasing_quantity() As String
            Get
                Return ResourceManager.GetString("increasing_quantity", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property individual() As String
            Get
                Return ResourceManager.GetString("individual", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property industry() As String
            Get
                Return ResourceManager.GetString("industry", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property info() As String
            Get
                Return ResourceManager.GetString("info", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property initial_state() As String
            Get
                Return ResourceManager.GetString("initial_state", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property initials() As String
            Get
                Return ResourceManager.GetString("initials", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property input_the_quantity_to_be_disregarded_and_click_the_button() As String
            Get
                Return ResourceManager.GetString("input_the_quantity_to_be_disregarded_and_click_the_button", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property input_the_quantity_to_undo_disregarded_and_click_the_button() As String
            Get
                Return ResourceManager.GetString("input_the_quantity_to_undo_disregarded_and_click_the_button", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property installation_path() As String
            Get
                Return ResourceManager.GetString("installation_path", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property instock() As String
            Get
                Return ResourceManager.GetString("instock", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property insuarance() As String
            Get
                Return ResourceManager.GetString("insuarance", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property insurance() As String
            Get
                Return ResourceManager.GetString("insurance", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property insurance_application() As String
            Get
                Return ResourceManager.GetString("insurance_application", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property insurance_detail() As String
            Get
                Return ResourceManager.GetString("insurance_detail", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property insurance_review() As String
            Get
                Return ResourceManager.GetString("insurance_review", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property insurance_start_date() As String
            Get
                Return ResourceManager.GetString("insurance_start_date", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property insurance_status() As String
            Get
                Return ResourceManager.GetString("insurance_status", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property insurances_available_for_selected_connection() As String
            Get
                Return ResourceManager.GetString("insurances_available_for_selected_connection", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property integration_type() As String
            Get
                Return ResourceManager.GetString("integration_type", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property internal() As String
            Get
                Return ResourceManager.GetString("internal", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property internal_note() As String
            Get
                Return ResourceManager.GetString("internal_note", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property internal_note_max__displayed_in_despatch_screen__pick_list() As String
            Get
                Return ResourceManager.GetString("internal_note_max__displayed_in_despatch_screen__pick_list", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property internal_transfer() As String
            Get
                Return ResourceManager.GetString("internal_transfer", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property internet() As String
            Get
                Return ResourceManager.GetString("internet", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property interval() As String
            Get
                Return ResourceManager.GetString("interval", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property introduction_date() As String
            Get
                Return ResourceManager.GetString("introduction_date", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property invalid_transaction_details() As String
            Get
                Return ResourceManager.GetString("invalid_transaction_details", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property inventory_not_adequate() As String
            Get
                Return ResourceManager.GetString("inventory_not_adequate", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property inventory_updation_failed() As String
            Get
                Return ResourceManager.GetString("inventory_updation_failed", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property invoice() As String
            Get
                Return ResourceManager.GetString("invoice", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property invoice__credit_note_pending() As String
            Get
                Return ResourceManager.GetString("invoice__credit_note_pending", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property invoice_address() As String
            Get
                Return ResourceManager.GetString("invoice_address", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property invoice_address_is_not_available() As String
            Get
                Return ResourceManager.GetString("invoice_address_is_not_available", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property invoice_credit_note_print_pending() As String
            Get
                Return ResourceManager.GetString("invoice_credit_note_print_pending", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property invoice_date() As String
            Get
                Return ResourceManager.GetString("invoice_date", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property invoice_details() As String
            Get
                Return ResourceManager.GetString("invoice_details", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property invoice_format() As String
            Get
                Return ResourceManager.GetString("invoice_format", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property invoice_no() As String
            Get
                Return ResourceManager.GetString("invoice_no", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property invoice_note_max__printed_on_invoice() As String
            Get
                Return ResourceManager.GetString("invoice_note_max__printed_on_invoice", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property invoice_number() As String
            Get
                Return ResourceManager.GetString("invoice_number", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property invoice_ref() As String
            Get
                Return ResourceManager.GetString("invoice_ref", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property invoice_reference() As String
            Get
                Return ResourceManager.GetString("invoice_reference", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property invoice_report() As String
            Get
                Return ResourceManager.GetString("invoice_report", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property invoice_search() As String
            Get
                Return ResourceManager.GetString("invoice_search", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property invoice_status() As String
            Get
                Return ResourceManager.GetString("invoice_status", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property invoice_type() As String
            Get
                Return ResourceManager.GetString("invoice_type", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property invoiced_commission() As String
            Get
                Return ResourceManager.GetString("invoiced_commission", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property invoicedespatch_ref() As String
            Get
                Return ResourceManager.GetString("invoicedespatch_ref", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property ip_address() As String
            Get
                Return ResourceManager.GetString("ip_address", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property is_active() As String
            Get
                Return ResourceManager.GetString("is_active", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property is_decision_maker() As String
            Get
                Return ResourceManager.GetString("is_decision_maker", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property is_different() As String
            Get
                Return ResourceManager.GetString("is_different", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property is_not_an_account_manager_not_allowed_to_open_distribution_sale_screen() As String
            Get
                Return ResourceManager.GetString("is_not_an_account_manager_not_allowed_to_open_distribution_sale_screen", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property is_trial() As String
            Get
                Return ResourceManager.GetString("is_trial", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property issue_no() As String
            Get
                Return ResourceManager.GetString("issue_no", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property issue_number() As String
            Get
                Return ResourceManager.GetString("issue_number", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property issue_numberif_on_card() As String
            Get
                Return ResourceManager.GetString("issue_numberif_on_card", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property issued_date() As String
            Get
                Return ResourceManager.GetString("issued_date", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property it_was_discovered() As String
            Get
                Return ResourceManager.GetString("it_was_discovered", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property item() As String
            Get
                Return ResourceManager.GetString("item", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property item_age() As String
            Get
                Return ResourceManager.GetString("item_age", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property item_all() As String
            Get
                Return ResourceManager.GetString("item_all", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property item_cannot_use_for_a_new_connection_do_you_want_to_cancel() As String
            Get
                Return ResourceManager.GetString("item_cannot_use_for_a_new_connection_do_you_want_to_cancel", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property item_id() As String
            Get
                Return ResourceManager.GetString("item_id", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property item_location() As String
            Get
                Return ResourceManager.GetString("item_location", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property item_name() As String
            Get
                Return ResourceManager.GetString("item_name", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property item_quantity() As String
            Get
                Return ResourceManager.GetString("item_quantity", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property item_search() As String
            Get
                Return ResourceManager.GetString("item_search", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property item_status() As String
            Get
                Return ResourceManager.GetString("item_status", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property item_you_selected_not_available() As String
            Get
                Return ResourceManager.GetString("item_you_selected_not_available", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property january() As String
            Get
                Return ResourceManager.GetString("january", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property job_title() As String
            Get
                Return ResourceManager.GetString("job_title", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property july() As String
            Get
                Return ResourceManager.GetString("july", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property june() As String
            Get
                Return ResourceManager.GetString("june", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property key_indicators() As String
            Get
                Return ResourceManager.GetString("key_indicators", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property kit_fund() As String
            Get
                Return ResourceManager.GetString("kit_fund", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property kit_fund_balance() As String
            Get
                Return ResourceManager.GetString("kit_fund_balance", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property label() As String
            Get
                Return ResourceManager.GetString("label", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property label_printer() As String
            Get
                Return ResourceManager.GetString("label_printer", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property labels() As String
            Get
                Return ResourceManager.GetString("labels", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property land_line() As String
            Get
                Return ResourceManager.GetString("land_line", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property last__weeks_sale_quantity() As String
            Get
                Return ResourceManager.GetString("last__weeks_sale_quantity", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property last__weeks_sale_quantity1() As String
            Get
                Return ResourceManager.GetString("last__weeks_sale_quantity1", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property last_closing_cash() As String
            Get
                Return ResourceManager.GetString("last_closing_cash", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property last_contacted() As String
            Get
                Return ResourceManager.GetString("last_contacted", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property last_end_of_shift() As String
            Get
                Return ResourceManager.GetString("last_end_of_shift", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property last_name() As String
            Get
                Return ResourceManager.GetString("last_name", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property last_reconciled() As String
            Get
                Return ResourceManager.GetString("last_reconciled", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property last_update_on() As String
            Get
                Return ResourceManager.GetString("last_update_on", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property last_updated() As String
            Get
                Return ResourceManager.GetString("last_updated", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property last_week_sale_quantity() As String
            Get
                Return ResourceManager.GetString("last_week_sale_quantity", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property last_week_sales() As String
            Get
                Return ResourceManager.GetString("last_week_sales", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property late_absent() As String
            Get
                Return ResourceManager.GetString("late_absent", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property late_clock_in_reason() As String
            Get
                Return ResourceManager.GetString("late_clock_in_reason", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property late_reason() As String
            Get
                Return ResourceManager.GetString("late_reason", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property lateabsent_reason() As String
            Get
                Return ResourceManager.GetString("lateabsent_reason", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property latest_financial_details_as_at() As String
            Get
                Return ResourceManager.GetString("latest_financial_details_as_at", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property layaway() As String
            Get
                Return ResourceManager.GetString("layaway", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property layaway_the_sale_instead() As String
            Get
                Return ResourceManager.GetString("layaway_the_sale_instead", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property layaways() As String
            Get
                Return ResourceManager.GetString("layaways", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property lblactivatedon() As String
            Get
                Return ResourceManager.GetString("lblactivatedon", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property lblagreementreference() As String
            Get
                Return ResourceManager.GetString("lblagreementreference", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property lblcaption() As String
            Get
                Return ResourceManager.GetString("lblcaption", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property lblchannel() As String
            Get
                Return ResourceManager.GetString("lblchannel", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property lblcomment() As String
            Get
                Return ResourceManager.GetString("lblcomment", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property lblcommissionheadertariff() As String
            Get
                Return ResourceManager.GetString("lblcommissionheadertariff", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property lblconnectiontype() As String
            Get
                Return ResourceManager.GetString("lblconnectiontype", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property lblcreditcheckreference() As String
            Get
                Return ResourceManager.GetString("lblcreditcheckreference", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property lblcustomername() As String
            Get
                Return ResourceManager.GetString("lblcustomername", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property lblexchangeproductcode() As String
            Get
                Return ResourceManager.GetString("lblexchangeproductcode", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property lblexchangeproductname() As String
            Get
                Return ResourceManager.GetString("lblexchangeproductname", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property lblexpiry() As String
            Get
                Return ResourceManager.GetString("lblexpiry", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property lblgpheader() As String
            Get
                Return ResourceManager.GetString("lblgpheader", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property lblhandset() As String
            Get
                Return ResourceManager.GetString("lblhandset", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property lblhandsetname() As String
            Get
                Return ResourceManager.GetString("lblhandsetname", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property lblinfo() As String
            Get
                Return ResourceManager.GetString("lblinfo", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property lblinvoiceref() As String
            Get
                Return ResourceManager.GetString("lblinvoiceref", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property lblisexcustomer() As String
            Get
                Return ResourceManager.GetString("lblisexcustomer", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property lblleveldaytarget() As String
            Get
                Return ResourceManager.GetString("lblleveldaytarget", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property lblleveldaytarget1() As String
            Get
                Return ResourceManager.GetString("lblleveldaytarget1", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property lblleveldaytarget2() As String
            Get
                Return ResourceManager.GetString("lblleveldaytarget2", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property lblleveldaytarget3() As String
            Get
                Return ResourceManager.GetString("lblleveldaytarget3", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property lbllevelheading() As String
            Get
                Return ResourceManager.GetString("lbllevelheading", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property lbllevelheading1() As String
            Get
                Return ResourceManager.GetString("lbllevelheading1", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property lbllevelheading2() As String
            Get
                Return ResourceManager.GetString("lbllevelheading2", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property lbllevelheading3() As String
            Get
                Return ResourceManager.GetString("lbllevelheading3", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property lbllevelheadingday() As String
            Get
                Return ResourceManager.GetString("lbllevelheadingday", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property lbllevelheadingday1() As String
            Get
                Return ResourceManager.GetString("lbllevelheadingday1", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property lbllevelheadingday2() As String
            Get
                Return ResourceManager.GetString("lbllevelheadingday2", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property lbllevelheadingday3() As String
            Get
                Return ResourceManager.GetString("lbllevelheadingday3", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property lbllevelheadingmonth() As String
            Get
                Return ResourceManager.GetString("lbllevelheadingmonth", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property lbllevelheadingmonth1() As String
            Get
                Return ResourceManager.GetString("lbllevelheadingmonth1", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property lbllevelheadingmonth2() As String
            Get
                Return ResourceManager.GetString("lbllevelheadingmonth2", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property lbllevelheadingmonth3() As String
            Get
                Return ResourceManager.GetString("lbllevelheadingmonth3", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property lbllevelmonthtarget() As String
            Get
                Return ResourceManager.GetString("lbllevelmonthtarget", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property lbllevelmonthtarget1() As String
            Get
                Return ResourceManager.GetString("lbllevelmonthtarget1", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property lbllevelmonthtarget2() As String
            Get
                Return ResourceManager.GetString("lbllevelmonthtarget2", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property lbllevelmonthtargetfixed() As String
            Get
                Return ResourceManager.GetString("lbllevelmonthtargetfixed", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property lbllevelmonthtargetfixed1() As String
            Get
                Return ResourceManager.GetString("lbllevelmonthtargetfixed1", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property lbllevelmonthtargetfixed2() As String
            Get
                Return ResourceManager.GetString("lbllevelmonthtargetfixed2", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property lbllevelmonthtargetfixed3() As String
            Get
                Return ResourceManager.GetString("lbllevelmonthtargetfixed3", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property lblnetwork() As String
            Get
                Return ResourceManager.GetString("lblnetwork", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property lblnoproof() As String
            Get
                Return ResourceManager.GetString("lblnoproof", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property lblpendingcn() As String
            Get
                Return ResourceManager.GetString("lblpendingcn", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property lblpendingsr() As String
            Get
                Return ResourceManager.GetString("lblpendingsr", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property lblphonenumber() As String
            Get
                Return ResourceManager.GetString("lblphonenumber", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property lblproductname() As String
            Get
                Return ResourceManager.GetString("lblproductname", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property lblsaledate() As String
            Get
                Return ResourceManager.GetString("lblsaledate", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property lblsaleperson() As String
            Get
                Return ResourceManager.GetString("lblsaleperson", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property lblsalesperson() As String
            Get
                Return ResourceManager.GetString("lblsalesperson", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property lblselectedso() As String
            Get
                Return ResourceManager.GetString("lblselectedso", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property lblsim() As String
            Get
                Return ResourceManager.GetString("lblsim", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property lblsite() As String
            Get
                Return ResourceManager.GetString("lblsite", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property lblstockage() As String
            Get
                Return ResourceManager.GetString("lblstockage", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property lblsupplier() As String
            Get
                Return ResourceManager.GetString("lblsupplier", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property lbltariff() As String
            Get
                Return ResourceManager.GetString("lbltariff", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property lbltariffname() As String
            Get
                Return ResourceManager.GetString("lbltariffname", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property ldtopsname() As String
            Get
                Return ResourceManager.GetString("ldtopsname", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property ldtopsname1() As String
            Get
                Return ResourceManager.GetString("ldtopsname1", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property ldtopsname2() As String
            Get
                Return ResourceManager.GetString("ldtopsname2", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property lead() As String
            Get
                Return ResourceManager.GetString("lead", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property lead_information() As String
            Get
                Return ResourceManager.GetString("lead_information", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property lead_opportunity() As String
            Get
                Return ResourceManager.GetString("lead_opportunity", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property lead_reference() As String
            Get
                Return ResourceManager.GetString("lead_reference", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property lead_search() As String
            Get
                Return ResourceManager.GetString("lead_search", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property lead_source() As String
            Get
                Return ResourceManager.GetString("lead_source", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property lead_type() As String
            Get
                Return ResourceManager.GetString("lead_type", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property ledger() As String
            Get
                Return ResourceManager.GetString("ledger", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property length_of_handset_make_should_not_exceed__characters() As String
            Get
                Return ResourceManager.GetString("length_of_handset_make_should_not_exceed__characters", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property length_of_handset_model_should_not_exceed__characters() As String
            Get
                Return ResourceManager.GetString("length_of_handset_model_should_not_exceed__characters", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property level__password() As String
            Get
                Return ResourceManager.GetString("level__password", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property level__password1() As String
            Get
                Return ResourceManager.GetString("level__password1", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property license_not_valid() As String
            Get
                Return ResourceManager.GetString("license_not_valid", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property license_number() As String
            Get
                Return ResourceManager.GetString("license_number", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property license_state() As String
            Get
                Return ResourceManager.GetString("license_state", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property license_valid_untill() As String
            Get
                Return ResourceManager.GetString("license_valid_untill", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property licensed_address() As String
            Get
                Return ResourceManager.GetString("licensed_address", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property licensed_modules() As String
            Get
                Return ResourceManager.GetString("licensed_modules", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property licensed_name() As String
            Get
                Return ResourceManager.GetString("licensed_name", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property licensing_model() As String
            Get
                Return ResourceManager.GetString("licensing_model", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property limited_period() As String
            Get
                Return ResourceManager.GetString("limited_period", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property linklabel() As String
            Get
                Return ResourceManager.GetString("linklabel", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property list() As String
            Get
                Return ResourceManager.GetString("list", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property list_trackable_details() As String
            Get
                Return ResourceManager.GetString("list_trackable_details", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property listed__selected() As String
            Get
                Return ResourceManager.GetString("listed__selected", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property listen() As String
            Get
                Return ResourceManager.GetString("listen", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property lmtopsname() As String
            Get
                Return ResourceManager.GetString("lmtopsname", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property lmtopsname1() As String
            Get
                Return ResourceManager.GetString("lmtopsname1", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property lmtopsname2() As String
            Get
                Return ResourceManager.GetString("lmtopsname2", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property lmtopsname3() As String
            Get
                Return ResourceManager.GetString("lmtopsname3", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property lnklblcustomer() As String
            Get
                Return ResourceManager.GetString("lnklblcustomer", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property lnklevelsetuptarget() As String
            Get
                Return ResourceManager.GetString("lnklevelsetuptarget", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property lnklevelsetuptarget1() As String
            Get
                Return ResourceManager.GetString("lnklevelsetuptarget1", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property lnklevelsetuptarget2() As String
            Get
                Return ResourceManager.GetString("lnklevelsetuptarget2", resourceCulture)
            End Get
        End Property

    End Class
End Namespace
