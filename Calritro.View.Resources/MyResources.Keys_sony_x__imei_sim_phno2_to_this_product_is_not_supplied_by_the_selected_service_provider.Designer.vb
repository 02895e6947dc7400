Namespace My.Resources

    Partial Public Class MyResources

        Public Shared ReadOnly Property sony_x__imei_sim_phno2() As String
            Get
                Return ResourceManager.GetString("sony_x__imei_sim_phno2", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property sony_x_imei__sim() As String
            Get
                Return ResourceManager.GetString("sony_x_imei__sim", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property sort_by_gp_option() As String
            Get
                Return ResourceManager.GetString("sort_by_gp_option", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property sort_code() As String
            Get
                Return ResourceManager.GetString("sort_code", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property source() As String
            Get
                Return ResourceManager.GetString("source", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property source_field() As String
            Get
                Return ResourceManager.GetString("source_field", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property source_notes() As String
            Get
                Return ResourceManager.GetString("source_notes", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property sp_name() As String
            Get
                Return ResourceManager.GetString("sp_name", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property special_dealer() As String
            Get
                Return ResourceManager.GetString("special_dealer", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property special_instructions() As String
            Get
                Return ResourceManager.GetString("special_instructions", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property special_margin() As String
            Get
                Return ResourceManager.GetString("special_margin", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property special_price() As String
            Get
                Return ResourceManager.GetString("special_price", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property specifed_site() As String
            Get
                Return ResourceManager.GetString("specifed_site", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property specified_category() As String
            Get
                Return ResourceManager.GetString("specified_category", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property specified_customer_category() As String
            Get
                Return ResourceManager.GetString("specified_customer_category", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property specified_site() As String
            Get
                Return ResourceManager.GetString("specified_site", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property specify_communication_information() As String
            Get
                Return ResourceManager.GetString("specify_communication_information", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property square_foot() As String
            Get
                Return ResourceManager.GetString("square_foot", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property srn_reference() As String
            Get
                Return ResourceManager.GetString("srn_reference", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property staff() As String
            Get
                Return ResourceManager.GetString("staff", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property staff_commission() As String
            Get
                Return ResourceManager.GetString("staff_commission", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property staff_commission_as_of() As String
            Get
                Return ResourceManager.GetString("staff_commission_as_of", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property staff_commission_employee_detail_report() As String
            Get
                Return ResourceManager.GetString("staff_commission_employee_detail_report", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property staff_commission_for_tariff_options() As String
            Get
                Return ResourceManager.GetString("staff_commission_for_tariff_options", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property staff_commission_setup() As String
            Get
                Return ResourceManager.GetString("staff_commission_setup", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property staff_commission_summary_report() As String
            Get
                Return ResourceManager.GetString("staff_commission_summary_report", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property standard() As String
            Get
                Return ResourceManager.GetString("standard", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property start_campaign() As String
            Get
                Return ResourceManager.GetString("start_campaign", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property start_date() As String
            Get
                Return ResourceManager.GetString("start_date", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property start_file_import() As String
            Get
                Return ResourceManager.GetString("start_file_import", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property start_scanning() As String
            Get
                Return ResourceManager.GetString("start_scanning", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property start_time() As String
            Get
                Return ResourceManager.GetString("start_time", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property starting() As String
            Get
                Return ResourceManager.GetString("starting", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property starts_with() As String
            Get
                Return ResourceManager.GetString("starts_with", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property state() As String
            Get
                Return ResourceManager.GetString("state", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property statement() As String
            Get
                Return ResourceManager.GetString("statement", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property statement_date() As String
            Get
                Return ResourceManager.GetString("statement_date", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property statement_date_from() As String
            Get
                Return ResourceManager.GetString("statement_date_from", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property statement_date_to() As String
            Get
                Return ResourceManager.GetString("statement_date_to", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property statement_description() As String
            Get
                Return ResourceManager.GetString("statement_description", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property statement_reference() As String
            Get
                Return ResourceManager.GetString("statement_reference", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property status() As String
            Get
                Return ResourceManager.GetString("status", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property status_type() As String
            Get
                Return ResourceManager.GetString("status_type", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property statusbar() As String
            Get
                Return ResourceManager.GetString("statusbar", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property step__select_a_rule() As String
            Get
                Return ResourceManager.GetString("step__select_a_rule", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property step__set_rule_detail() As String
            Get
                Return ResourceManager.GetString("step__set_rule_detail", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property stock_age_days() As String
            Get
                Return ResourceManager.GetString("stock_age_days", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property stock_availability() As String
            Get
                Return ResourceManager.GetString("stock_availability", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property stock_credit_period() As String
            Get
                Return ResourceManager.GetString("stock_credit_period", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property stock_discrepancies() As String
            Get
                Return ResourceManager.GetString("stock_discrepancies", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property stock_discrepancy_overview() As String
            Get
                Return ResourceManager.GetString("stock_discrepancy_overview", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property stock_forecast_report() As String
            Get
                Return ResourceManager.GetString("stock_forecast_report", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property stock_inventory() As String
            Get
                Return ResourceManager.GetString("stock_inventory", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property stock_inventory_detail() As String
            Get
                Return ResourceManager.GetString("stock_inventory_detail", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property stock_inventory_location() As String
            Get
                Return ResourceManager.GetString("stock_inventory_location", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property stock_movement() As String
            Get
                Return ResourceManager.GetString("stock_movement", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property stock_report() As String
            Get
                Return ResourceManager.GetString("stock_report", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property stock_return_receive_search() As String
            Get
                Return ResourceManager.GetString("stock_return_receive_search", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property stock_take() As String
            Get
                Return ResourceManager.GetString("stock_take", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property stock_take_mandatory() As String
            Get
                Return ResourceManager.GetString("stock_take_mandatory", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property stock_take_report() As String
            Get
                Return ResourceManager.GetString("stock_take_report", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property stock_take_request() As String
            Get
                Return ResourceManager.GetString("stock_take_request", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property stock_take_request_scheduler() As String
            Get
                Return ResourceManager.GetString("stock_take_request_scheduler", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property stock_take_search() As String
            Get
                Return ResourceManager.GetString("stock_take_search", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property stock_tracker() As String
            Get
                Return ResourceManager.GetString("stock_tracker", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property stock_transfer() As String
            Get
                Return ResourceManager.GetString("stock_transfer", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property stock_transfer_detail() As String
            Get
                Return ResourceManager.GetString("stock_transfer_detail", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property stock_transfer_notes() As String
            Get
                Return ResourceManager.GetString("stock_transfer_notes", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property stock_transfer_order_ref() As String
            Get
                Return ResourceManager.GetString("stock_transfer_order_ref", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property stock_transfer_ref() As String
            Get
                Return ResourceManager.GetString("stock_transfer_ref", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property stock_transfer_search() As String
            Get
                Return ResourceManager.GetString("stock_transfer_search", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property stock_type() As String
            Get
                Return ResourceManager.GetString("stock_type", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property stop_auto_refresh() As String
            Get
                Return ResourceManager.GetString("stop_auto_refresh", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property stop_campaign() As String
            Get
                Return ResourceManager.GetString("stop_campaign", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property stop_reason() As String
            Get
                Return ResourceManager.GetString("stop_reason", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property stopped() As String
            Get
                Return ResourceManager.GetString("stopped", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property store() As String
            Get
                Return ResourceManager.GetString("store", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property store_code() As String
            Get
                Return ResourceManager.GetString("store_code", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property store_name() As String
            Get
                Return ResourceManager.GetString("store_name", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property street() As String
            Get
                Return ResourceManager.GetString("street", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property sub_total() As String
            Get
                Return ResourceManager.GetString("sub_total", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property subject() As String
            Get
                Return ResourceManager.GetString("subject", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property submit() As String
            Get
                Return ResourceManager.GetString("submit", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property successfully_despatched() As String
            Get
                Return ResourceManager.GetString("successfully_despatched", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property successfully_disregarded() As String
            Get
                Return ResourceManager.GetString("successfully_disregarded", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property successfully_products_downloaded() As String
            Get
                Return ResourceManager.GetString("successfully_products_downloaded", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property successfully_saved() As String
            Get
                Return ResourceManager.GetString("successfully_saved", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property successfully_undodespatched() As String
            Get
                Return ResourceManager.GetString("successfully_undodespatched", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property successfully_undodisregarded() As String
            Get
                Return ResourceManager.GetString("successfully_undodisregarded", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property suggested_order_quantity() As String
            Get
                Return ResourceManager.GetString("suggested_order_quantity", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property suggested_qty___calculated_qty__total_qty_on_hand() As String
            Get
                Return ResourceManager.GetString("suggested_qty___calculated_qty__total_qty_on_hand", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property suggested_qty___product_min_qty__total_qty_on_hand() As String
            Get
                Return ResourceManager.GetString("suggested_qty___product_min_qty__total_qty_on_hand", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property suggested_qty__product_max_qty__total_qty_on_hand() As String
            Get
                Return ResourceManager.GetString("suggested_qty__product_max_qty__total_qty_on_hand", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property summarized_statement() As String
            Get
                Return ResourceManager.GetString("summarized_statement", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property summary() As String
            Get
                Return ResourceManager.GetString("summary", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property sunday() As String
            Get
                Return ResourceManager.GetString("sunday", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property suppler_not_responded() As String
            Get
                Return ResourceManager.GetString("suppler_not_responded", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property supplied_by() As String
            Get
                Return ResourceManager.GetString("supplied_by", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property supplied_by_only() As String
            Get
                Return ResourceManager.GetString("supplied_by_only", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property supplied_product_code() As String
            Get
                Return ResourceManager.GetString("supplied_product_code", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property supplied_product_name() As String
            Get
                Return ResourceManager.GetString("supplied_product_name", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property supplier() As String
            Get
                Return ResourceManager.GetString("supplier", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property supplier_address() As String
            Get
                Return ResourceManager.GetString("supplier_address", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property supplier_approved() As String
            Get
                Return ResourceManager.GetString("supplier_approved", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property supplier_authorisation_code() As String
            Get
                Return ResourceManager.GetString("supplier_authorisation_code", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property supplier_available_quantity() As String
            Get
                Return ResourceManager.GetString("supplier_available_quantity", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property supplier_back_order_quantity() As String
            Get
                Return ResourceManager.GetString("supplier_back_order_quantity", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property supplier_category() As String
            Get
                Return ResourceManager.GetString("supplier_category", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property supplier_confirmed() As String
            Get
                Return ResourceManager.GetString("supplier_confirmed", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property supplier_credit_note() As String
            Get
                Return ResourceManager.GetString("supplier_credit_note", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property supplier_credit_note_pending() As String
            Get
                Return ResourceManager.GetString("supplier_credit_note_pending", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property supplier_credit_note_search() As String
            Get
                Return ResourceManager.GetString("supplier_credit_note_search", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property supplier_despatch() As String
            Get
                Return ResourceManager.GetString("supplier_despatch", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property supplier_id() As String
            Get
                Return ResourceManager.GetString("supplier_id", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property supplier_invoice_number() As String
            Get
                Return ResourceManager.GetString("supplier_invoice_number", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property supplier_invoice_pending() As String
            Get
                Return ResourceManager.GetString("supplier_invoice_pending", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property supplier_invoice_ref() As String
            Get
                Return ResourceManager.GetString("supplier_invoice_ref", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property supplier_invoice_reference() As String
            Get
                Return ResourceManager.GetString("supplier_invoice_reference", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property supplier_name() As String
            Get
                Return ResourceManager.GetString("supplier_name", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property supplier_not_responded() As String
            Get
                Return ResourceManager.GetString("supplier_not_responded", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property supplier_prices() As String
            Get
                Return ResourceManager.GetString("supplier_prices", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property supplier_product_code() As String
            Get
                Return ResourceManager.GetString("supplier_product_code", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property supplier_product_id() As String
            Get
                Return ResourceManager.GetString("supplier_product_id", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property supplier_reference() As String
            Get
                Return ResourceManager.GetString("supplier_reference", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property supplier_responded() As String
            Get
                Return ResourceManager.GetString("supplier_responded", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property supplier_response() As String
            Get
                Return ResourceManager.GetString("supplier_response", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property supplier_response_received() As String
            Get
                Return ResourceManager.GetString("supplier_response_received", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property supplier_return() As String
            Get
                Return ResourceManager.GetString("supplier_return", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property supplier_return_detail() As String
            Get
                Return ResourceManager.GetString("supplier_return_detail", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property supplier_return_note() As String
            Get
                Return ResourceManager.GetString("supplier_return_note", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property supplier_return_note_detail() As String
            Get
                Return ResourceManager.GetString("supplier_return_note_detail", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property supplier_return_policy() As String
            Get
                Return ResourceManager.GetString("supplier_return_policy", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property supplier_return_ref() As String
            Get
                Return ResourceManager.GetString("supplier_return_ref", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property supplier_return_reference() As String
            Get
                Return ResourceManager.GetString("supplier_return_reference", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property supplier_return_search() As String
            Get
                Return ResourceManager.GetString("supplier_return_search", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property supplier_return_type() As String
            Get
                Return ResourceManager.GetString("supplier_return_type", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property supplier_search() As String
            Get
                Return ResourceManager.GetString("supplier_search", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property supplier_type() As String
            Get
                Return ResourceManager.GetString("supplier_type", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property suppliercreditnoteid() As String
            Get
                Return ResourceManager.GetString("suppliercreditnoteid", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property supplierid() As String
            Get
                Return ResourceManager.GetString("supplierid", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property suppliers() As String
            Get
                Return ResourceManager.GetString("suppliers", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property suppliers_found() As String
            Get
                Return ResourceManager.GetString("suppliers_found", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property surname() As String
            Get
                Return ResourceManager.GetString("surname", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property suspect_duplicates() As String
            Get
                Return ResourceManager.GetString("suspect_duplicates", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property suspected_duplicate_leads() As String
            Get
                Return ResourceManager.GetString("suspected_duplicate_leads", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property suspend() As String
            Get
                Return ResourceManager.GetString("suspend", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property suspended() As String
            Get
                Return ResourceManager.GetString("suspended", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property suspended_connections() As String
            Get
                Return ResourceManager.GetString("suspended_connections", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property suspended_reason() As String
            Get
                Return ResourceManager.GetString("suspended_reason", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property synchronizer() As String
            Get
                Return ResourceManager.GetString("synchronizer", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property fentarex_ltd() As String
            Get
                Return ResourceManager.GetString("fentarex_ltd", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property system_identifier() As String
            Get
                Return ResourceManager.GetString("system_identifier", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property system_information() As String
            Get
                Return ResourceManager.GetString("system_information", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property system_running_out_of_memory() As String
            Get
                Return ResourceManager.GetString("system_running_out_of_memory", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property system_will_change_these_mismatching_values_appropriately() As String
            Get
                Return ResourceManager.GetString("system_will_change_these_mismatching_values_appropriately", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property system_will_change_these_values_appropriately_do_you_want_to_continue() As String
            Get
                Return ResourceManager.GetString("system_will_change_these_values_appropriately_do_you_want_to_continue", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property t() As String
            Get
                Return ResourceManager.GetString("t", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property t__point_selection() As String
            Get
                Return ResourceManager.GetString("t__point_selection", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property tab() As String
            Get
                Return ResourceManager.GetString("tab", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property target() As String
            Get
                Return ResourceManager.GetString("target", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property target_advanced_settings() As String
            Get
                Return ResourceManager.GetString("target_advanced_settings", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property target_breakdown() As String
            Get
                Return ResourceManager.GetString("target_breakdown", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property target_connections() As String
            Get
                Return ResourceManager.GetString("target_connections", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property target_days() As String
            Get
                Return ResourceManager.GetString("target_days", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property target_gp() As String
            Get
                Return ResourceManager.GetString("target_gp", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property targets_not_defined_click_here_to_set_up() As String
            Get
                Return ResourceManager.GetString("targets_not_defined_click_here_to_set_up", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property targets_not_defined_please_contact_your_system_administrator() As String
            Get
                Return ResourceManager.GetString("targets_not_defined_please_contact_your_system_administrator", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property tariff() As String
            Get
                Return ResourceManager.GetString("tariff", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property tariff_category() As String
            Get
                Return ResourceManager.GetString("tariff_category", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property tariff_change() As String
            Get
                Return ResourceManager.GetString("tariff_change", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property tariff_code() As String
            Get
                Return ResourceManager.GetString("tariff_code", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property tariff_commission() As String
            Get
                Return ResourceManager.GetString("tariff_commission", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property tariff_department() As String
            Get
                Return ResourceManager.GetString("tariff_department", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property tariff_handset_matrix() As String
            Get
                Return ResourceManager.GetString("tariff_handset_matrix", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property tariff_minutes() As String
            Get
                Return ResourceManager.GetString("tariff_minutes", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property tariff_name() As String
            Get
                Return ResourceManager.GetString("tariff_name", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property tariff_option() As String
            Get
                Return ResourceManager.GetString("tariff_option", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property tariff_options() As String
            Get
                Return ResourceManager.GetString("tariff_options", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property tariff_options_available_for_selected_connection() As String
            Get
                Return ResourceManager.GetString("tariff_options_available_for_selected_connection", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property tariff_profitability() As String
            Get
                Return ResourceManager.GetString("tariff_profitability", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property tariff_search() As String
            Get
                Return ResourceManager.GetString("tariff_search", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property tariff_type() As String
            Get
                Return ResourceManager.GetString("tariff_type", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property tariff_wizard() As String
            Get
                Return ResourceManager.GetString("tariff_wizard", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property tariffhandset_matrix() As String
            Get
                Return ResourceManager.GetString("tariffhandset_matrix", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property tariffs() As String
            Get
                Return ResourceManager.GetString("tariffs", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property tariffs_and_services_list() As String
            Get
                Return ResourceManager.GetString("tariffs_and_services_list", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property tariffs_available_for_handset() As String
            Get
                Return ResourceManager.GetString("tariffs_available_for_handset", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property tarrifs_and_services() As String
            Get
                Return ResourceManager.GetString("tarrifs_and_services", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property task() As String
            Get
                Return ResourceManager.GetString("task", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property task_type() As String
            Get
                Return ResourceManager.GetString("task_type", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property tasks() As String
            Get
                Return ResourceManager.GetString("tasks", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property tasksmore() As String
            Get
                Return ResourceManager.GetString("tasksmore", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property tax() As String
            Get
                Return ResourceManager.GetString("tax", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property tblownername() As String
            Get
                Return ResourceManager.GetString("tblownername", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property tc() As String
            Get
                Return ResourceManager.GetString("tc", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property tcs_read() As String
            Get
                Return ResourceManager.GetString("tcs_read", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property template_name() As String
            Get
                Return ResourceManager.GetString("template_name", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property templateid() As String
            Get
                Return ResourceManager.GetString("templateid", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property terminate() As String
            Get
                Return ResourceManager.GetString("terminate", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property terminate_and_claw_back() As String
            Get
                Return ResourceManager.GetString("terminate_and_claw_back", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property terms__conditions() As String
            Get
                Return ResourceManager.GetString("terms__conditions", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property terms_and_condition() As String
            Get
                Return ResourceManager.GetString("terms_and_condition", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property terms_and_conditions() As String
            Get
                Return ResourceManager.GetString("terms_and_conditions", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property test() As String
            Get
                Return ResourceManager.GetString("test", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property test_replenish_formula() As String
            Get
                Return ResourceManager.GetString("test_replenish_formula", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property testform() As String
            Get
                Return ResourceManager.GetString("testform", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property text() As String
            Get
                Return ResourceManager.GetString("text", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property text_on_invoice() As String
            Get
                Return ResourceManager.GetString("text_on_invoice", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property text_to_appear_on_invoice() As String
            Get
                Return ResourceManager.GetString("text_to_appear_on_invoice", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property textbox() As String
            Get
                Return ResourceManager.GetString("textbox", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property the() As String
            Get
                Return ResourceManager.GetString("the", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property the_above_columns_depict_the_totals_for_each_type() As String
            Get
                Return ResourceManager.GetString("the_above_columns_depict_the_totals_for_each_type", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property the_db_schema_updation_failed() As String
            Get
                Return ResourceManager.GetString("the_db_schema_updation_failed", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property the_db_schema_updation_was_successful() As String
            Get
                Return ResourceManager.GetString("the_db_schema_updation_was_successful", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property the_full_payment_for_this_sale_has_not_been_done() As String
            Get
                Return ResourceManager.GetString("the_full_payment_for_this_sale_has_not_been_done", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property the_full_refund_for_this_sale_has_not_been_done() As String
            Get
                Return ResourceManager.GetString("the_full_refund_for_this_sale_has_not_been_done", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property the_newest_available_db_schema_update_is_mandatory_you_cannot_use_the_system_wit() As String
            Get
                Return ResourceManager.GetString("the_newest_available_db_schema_update_is_mandatory_you_cannot_use_the_system_wit", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property the_ordered_quantity_exceeds_the_available_quantity_for_the_following_products() As String
            Get
                Return ResourceManager.GetString("the_ordered_quantity_exceeds_the_available_quantity_for_the_following_products", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property the_product_available_quantity_exceed() As String
            Get
                Return ResourceManager.GetString("the_product_available_quantity_exceed", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property the_product_you_selected_has_been_supplied_by_multiple_suppliers_please_select_a() As String
            Get
                Return ResourceManager.GetString("the_product_you_selected_has_been_supplied_by_multiple_suppliers_please_select_a", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property the_system_has_detected_the_availability_of_a_new_db_schema_update() As String
            Get
                Return ResourceManager.GetString("the_system_has_detected_the_availability_of_a_new_db_schema_update", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property the_system_has_detected_the_availability_of_a_new_db_schema_update_and_it_is_bein() As String
            Get
                Return ResourceManager.GetString("the_system_has_detected_the_availability_of_a_new_db_schema_update_and_it_is_bein", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property the_system_is_updating_the_db_schema_please_wait() As String
            Get
                Return ResourceManager.GetString("the_system_is_updating_the_db_schema_please_wait", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property the_talk_plan_you_selected_has_been_supplied_by_multiple_service_providers_pleas() As String
            Get
                Return ResourceManager.GetString("the_talk_plan_you_selected_has_been_supplied_by_multiple_service_providers_pleas", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property the_user_is_expected_to_select_the_location_where_the_scanned_item_should_go() As String
            Get
                Return ResourceManager.GetString("the_user_is_expected_to_select_the_location_where_the_scanned_item_should_go", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property there_are_no_handsets_supplied_by_this_service_provider() As String
            Get
                Return ResourceManager.GetString("there_are_no_handsets_supplied_by_this_service_provider", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property there_are_no_suppliers_for_selected_handset() As String
            Get
                Return ResourceManager.GetString("there_are_no_suppliers_for_selected_handset", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property there_are_no_suppliers_for_selected_tariff() As String
            Get
                Return ResourceManager.GetString("there_are_no_suppliers_for_selected_tariff", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property there_are_some_products_without_supplier_product_codes() As String
            Get
                Return ResourceManager.GetString("there_are_some_products_without_supplier_product_codes", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property this_item_cannot_be_added_please_use_connection_wizard_to_add_connectable_items() As String
            Get
                Return ResourceManager.GetString("this_item_cannot_be_added_please_use_connection_wizard_to_add_connectable_items", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property this_item_cannot_be_processed_directly() As String
            Get
                Return ResourceManager.GetString("this_item_cannot_be_processed_directly", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property this_item_cannot_be_removed() As String
            Get
                Return ResourceManager.GetString("this_item_cannot_be_removed", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property this_item_could_not_be_associated_with_a_connection_due_to_supplier_restriction() As String
            Get
                Return ResourceManager.GetString("this_item_could_not_be_associated_with_a_connection_due_to_supplier_restriction", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property this_method_allows_prospects_to_be_allocated_to_their_respective_account_manager() As String
            Get
                Return ResourceManager.GetString("this_method_allows_prospects_to_be_allocated_to_their_respective_account_manager", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property this_month() As String
            Get
                Return ResourceManager.GetString("this_month", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property this_months_performance_by() As String
            Get
                Return ResourceManager.GetString("this_months_performance_by", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property this_months_performance_by1() As String
            Get
                Return ResourceManager.GetString("this_months_performance_by1", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property this_payment_is_allocated_cannot_delete() As String
            Get
                Return ResourceManager.GetString("this_payment_is_allocated_cannot_delete", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property this_product_is_already_added_cannot_process_this_item() As String
            Get
                Return ResourceManager.GetString("this_product_is_already_added_cannot_process_this_item", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property this_product_is_not_supplied_by_the_selected_service_provider() As String
            Get
                Return ResourceManager.GetString("this_product_is_not_supplied_by_the_selected_service_provider", resourceCulture)
            End Get
        End Property
    End Class
End Namespace
