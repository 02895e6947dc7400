Namespace My.Resources

    Partial Public Class MyResources

        Public Shared ReadOnly Property please_enterscan_barcode_of_handset() As String
            Get
                Return ResourceManager.GetString("please_enterscan_barcode_of_handset", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property please_make_the_paymentrefund_to_complete_the_sale() As String
            Get
                Return ResourceManager.GetString("please_make_the_paymentrefund_to_complete_the_sale", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property please_remove_those_items_from_the_sale_order_to_continue() As String
            Get
                Return ResourceManager.GetString("please_remove_those_items_from_the_sale_order_to_continue", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property please_review_and_enter_connection_details() As String
            Get
                Return ResourceManager.GetString("please_review_and_enter_connection_details", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property please_save_the_customer_details_to_manage_documentation() As String
            Get
                Return ResourceManager.GetString("please_save_the_customer_details_to_manage_documentation", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property please_scan_in_the_item_to_be_despatched_or_enter_the_trackable_value_and_press_t() As String
            Get
                Return ResourceManager.GetString("please_scan_in_the_item_to_be_despatched_or_enter_the_trackable_value_and_press_t", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property please_scan_the_voucher_serial_or_click_on_the_button_to_search_for_a_voucher() As String
            Get
                Return ResourceManager.GetString("please_scan_the_voucher_serial_or_click_on_the_button_to_search_for_a_voucher", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property please_select() As String
            Get
                Return ResourceManager.GetString("please_select", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property please_select_a_customer_for_this_connection() As String
            Get
                Return ResourceManager.GetString("please_select_a_customer_for_this_connection", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property please_select_a_set_of_connections() As String
            Get
                Return ResourceManager.GetString("please_select_a_set_of_connections", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property please_select_a_stock_availability_option() As String
            Get
                Return ResourceManager.GetString("please_select_a_stock_availability_option", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property please_select_a_valid_customer_or_dealer() As String
            Get
                Return ResourceManager.GetString("please_select_a_valid_customer_or_dealer", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property please_select_a_valid_dealer() As String
            Get
                Return ResourceManager.GetString("please_select_a_valid_dealer", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property please_select_a_valid_invoice_to_preview() As String
            Get
                Return ResourceManager.GetString("please_select_a_valid_invoice_to_preview", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property please_select_at_least_a_tariff_to_continue_with_this_connection() As String
            Get
                Return ResourceManager.GetString("please_select_at_least_a_tariff_to_continue_with_this_connection", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property please_select_connection() As String
            Get
                Return ResourceManager.GetString("please_select_connection", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property please_select_location() As String
            Get
                Return ResourceManager.GetString("please_select_location", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property please_select_payment_terms_for() As String
            Get
                Return ResourceManager.GetString("please_select_payment_terms_for", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property please_select_product_to_continue() As String
            Get
                Return ResourceManager.GetString("please_select_product_to_continue", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property please_select_supplier() As String
            Get
                Return ResourceManager.GetString("please_select_supplier", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property please_select_the_customer() As String
            Get
                Return ResourceManager.GetString("please_select_the_customer", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property please_setup_at_least_one_active_location_with_sale_flag_on() As String
            Get
                Return ResourceManager.GetString("please_setup_at_least_one_active_location_with_sale_flag_on", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property please_setup_suppliers_for_handset() As String
            Get
                Return ResourceManager.GetString("please_setup_suppliers_for_handset", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property please_setup_suppliers_for_tariff() As String
            Get
                Return ResourceManager.GetString("please_setup_suppliers_for_tariff", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property please_specify() As String
            Get
                Return ResourceManager.GetString("please_specify", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property please_verify_and_select_the_card_counterfoil_you_have() As String
            Get
                Return ResourceManager.GetString("please_verify_and_select_the_card_counterfoil_you_have", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property please_verify_and_select_the_cheque_you_have() As String
            Get
                Return ResourceManager.GetString("please_verify_and_select_the_cheque_you_have", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property please_verify_and_select_the_gift_vouchers_you_have() As String
            Get
                Return ResourceManager.GetString("please_verify_and_select_the_gift_vouchers_you_have", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property please_wait() As String
            Get
                Return ResourceManager.GetString("please_wait", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property please_wait_for_few_minutes_your_database_will_be_updated_with_all_the_selected() As String
            Get
                Return ResourceManager.GetString("please_wait_for_few_minutes_your_database_will_be_updated_with_all_the_selected", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property po() As String
            Get
                Return ResourceManager.GetString("po", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property po_address() As String
            Get
                Return ResourceManager.GetString("po_address", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property po_authorisation_pending() As String
            Get
                Return ResourceManager.GetString("po_authorisation_pending", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property po_date() As String
            Get
                Return ResourceManager.GetString("po_date", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property po_email_address() As String
            Get
                Return ResourceManager.GetString("po_email_address", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property po_internal_note() As String
            Get
                Return ResourceManager.GetString("po_internal_note", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property po_note() As String
            Get
                Return ResourceManager.GetString("po_note", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property po_pending() As String
            Get
                Return ResourceManager.GetString("po_pending", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property po_price() As String
            Get
                Return ResourceManager.GetString("po_price", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property po_received() As String
            Get
                Return ResourceManager.GetString("po_received", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property po_reference() As String
            Get
                Return ResourceManager.GetString("po_reference", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property po_special_instructions() As String
            Get
                Return ResourceManager.GetString("po_special_instructions", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property po_supplier_delivery_pending() As String
            Get
                Return ResourceManager.GetString("po_supplier_delivery_pending", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property populate_prospects_using_scheduler() As String
            Get
                Return ResourceManager.GetString("populate_prospects_using_scheduler", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property port() As String
            Get
                Return ResourceManager.GetString("port", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property port_estimated_activation_date() As String
            Get
                Return ResourceManager.GetString("port_estimated_activation_date", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property port_no() As String
            Get
                Return ResourceManager.GetString("port_no", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property post() As String
            Get
                Return ResourceManager.GetString("post", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property post_bacs_payments() As String
            Get
                Return ResourceManager.GetString("post_bacs_payments", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property post_code() As String
            Get
                Return ResourceManager.GetString("post_code", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property post_code_searchselection() As String
            Get
                Return ResourceManager.GetString("post_code_searchselection", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property postal_delivery_reference() As String
            Get
                Return ResourceManager.GetString("postal_delivery_reference", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property postcode() As String
            Get
                Return ResourceManager.GetString("postcode", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property posted_date() As String
            Get
                Return ResourceManager.GetString("posted_date", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property posting_error() As String
            Get
                Return ResourceManager.GetString("posting_error", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property potential_connection_count() As String
            Get
                Return ResourceManager.GetString("potential_connection_count", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property potential_connections() As String
            Get
                Return ResourceManager.GetString("potential_connections", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property pre_sales_pipe_sale_orde_detail() As String
            Get
                Return ResourceManager.GetString("pre_sales_pipe_sale_orde_detail", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property preferred_po_send_method() As String
            Get
                Return ResourceManager.GetString("preferred_po_send_method", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property preferred_sales_channel() As String
            Get
                Return ResourceManager.GetString("preferred_sales_channel", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property premises_type() As String
            Get
                Return ResourceManager.GetString("premises_type", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property premium() As String
            Get
                Return ResourceManager.GetString("premium", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property prepay() As String
            Get
                Return ResourceManager.GetString("prepay", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property prepay_connection() As String
            Get
                Return ResourceManager.GetString("prepay_connection", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property prepay_products_sold() As String
            Get
                Return ResourceManager.GetString("prepay_products_sold", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property presale_pipeline_details() As String
            Get
                Return ResourceManager.GetString("presale_pipeline_details", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property presales_pipeline() As String
            Get
                Return ResourceManager.GetString("presales_pipeline", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property press_no_to_close() As String
            Get
                Return ResourceManager.GetString("press_no_to_close", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property press_yes_to_layaway() As String
            Get
                Return ResourceManager.GetString("press_yes_to_layaway", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property preview() As String
            Get
                Return ResourceManager.GetString("preview", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property preview_connections() As String
            Get
                Return ResourceManager.GetString("preview_connections", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property preview_details() As String
            Get
                Return ResourceManager.GetString("preview_details", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property preview_of_current_customer_information() As String
            Get
                Return ResourceManager.GetString("preview_of_current_customer_information", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property preview_payments() As String
            Get
                Return ResourceManager.GetString("preview_payments", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property preview_prospect_data() As String
            Get
                Return ResourceManager.GetString("preview_prospect_data", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property preview_remittance_advice() As String
            Get
                Return ResourceManager.GetString("preview_remittance_advice", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property preview_statement() As String
            Get
                Return ResourceManager.GetString("preview_statement", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property preview_summary() As String
            Get
                Return ResourceManager.GetString("preview_summary", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property previous() As String
            Get
                Return ResourceManager.GetString("previous", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property previous_address() As String
            Get
                Return ResourceManager.GetString("previous_address", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property previous_status() As String
            Get
                Return ResourceManager.GetString("previous_status", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property price() As String
            Get
                Return ResourceManager.GetString("price", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property price_change_permanently() As String
            Get
                Return ResourceManager.GetString("price_change_permanently", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property price_drop() As String
            Get
                Return ResourceManager.GetString("price_drop", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property price_history() As String
            Get
                Return ResourceManager.GetString("price_history", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property price_protection() As String
            Get
                Return ResourceManager.GetString("price_protection", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property price_protection_report() As String
            Get
                Return ResourceManager.GetString("price_protection_report", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property price_protection_value() As String
            Get
                Return ResourceManager.GetString("price_protection_value", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property price_setup() As String
            Get
                Return ResourceManager.GetString("price_setup", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property price_type() As String
            Get
                Return ResourceManager.GetString("price_type", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property price_view_ex() As String
            Get
                Return ResourceManager.GetString("price_view_ex", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property price_view_ex_tax() As String
            Get
                Return ResourceManager.GetString("price_view_ex_tax", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property price_view_excluding_vat() As String
            Get
                Return ResourceManager.GetString("price_view_excluding_vat", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property price_view_inc() As String
            Get
                Return ResourceManager.GetString("price_view_inc", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property price_view_inc_tax() As String
            Get
                Return ResourceManager.GetString("price_view_inc_tax", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property price_view_including_vat() As String
            Get
                Return ResourceManager.GetString("price_view_including_vat", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property print() As String
            Get
                Return ResourceManager.GetString("print", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property print__send() As String
            Get
                Return ResourceManager.GetString("print__send", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property print_acc_statement() As String
            Get
                Return ResourceManager.GetString("print_acc_statement", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property print_cash_back_voucher() As String
            Get
                Return ResourceManager.GetString("print_cash_back_voucher", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property print_connection() As String
            Get
                Return ResourceManager.GetString("print_connection", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property print_credit_note() As String
            Get
                Return ResourceManager.GetString("print_credit_note", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property print_credit_noteinvoice() As String
            Get
                Return ResourceManager.GetString("print_credit_noteinvoice", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property print_documents() As String
            Get
                Return ResourceManager.GetString("print_documents", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property print_in_customers_currency() As String
            Get
                Return ResourceManager.GetString("print_in_customers_currency", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property print_insurance_application() As String
            Get
                Return ResourceManager.GetString("print_insurance_application", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property print_invoice() As String
            Get
                Return ResourceManager.GetString("print_invoice", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property print_invoices() As String
            Get
                Return ResourceManager.GetString("print_invoices", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property print_item_list() As String
            Get
                Return ResourceManager.GetString("print_item_list", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property print_list() As String
            Get
                Return ResourceManager.GetString("print_list", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property print_payment_list() As String
            Get
                Return ResourceManager.GetString("print_payment_list", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property print_pick_lists() As String
            Get
                Return ResourceManager.GetString("print_pick_lists", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property print_preview() As String
            Get
                Return ResourceManager.GetString("print_preview", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property print_receipt() As String
            Get
                Return ResourceManager.GetString("print_receipt", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property print_remittance() As String
            Get
                Return ResourceManager.GetString("print_remittance", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property print_self_bill() As String
            Get
                Return ResourceManager.GetString("print_self_bill", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property print_trackable_data_on_invoice() As String
            Get
                Return ResourceManager.GetString("print_trackable_data_on_invoice", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property print_view() As String
            Get
                Return ResourceManager.GetString("print_view", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property printer() As String
            Get
                Return ResourceManager.GetString("printer", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property printer_setup() As String
            Get
                Return ResourceManager.GetString("printer_setup", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property printer_setup1() As String
            Get
                Return ResourceManager.GetString("printer_setup1", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property printers() As String
            Get
                Return ResourceManager.GetString("printers", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property printing() As String
            Get
                Return ResourceManager.GetString("printing", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property printing_invoiceself_billcredit_note() As String
            Get
                Return ResourceManager.GetString("printing_invoiceself_billcredit_note", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property printsend_documents() As String
            Get
                Return ResourceManager.GetString("printsend_documents", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property proceed_to_add_this_customer() As String
            Get
                Return ResourceManager.GetString("proceed_to_add_this_customer", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property process_campaign() As String
            Get
                Return ResourceManager.GetString("process_campaign", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property process_connections_in_server() As String
            Get
                Return ResourceManager.GetString("process_connections_in_server", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property process_date() As String
            Get
                Return ResourceManager.GetString("process_date", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property process_mode() As String
            Get
                Return ResourceManager.GetString("process_mode", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property process_name() As String
            Get
                Return ResourceManager.GetString("process_name", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property processed() As String
            Get
                Return ResourceManager.GetString("processed", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property product() As String
            Get
                Return ResourceManager.GetString("product", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property product__copy_of() As String
            Get
                Return ResourceManager.GetString("product__copy_of", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property product__new() As String
            Get
                Return ResourceManager.GetString("product__new", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property product_bar_code() As String
            Get
                Return ResourceManager.GetString("product_bar_code", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property product_catalogue_import() As String
            Get
                Return ResourceManager.GetString("product_catalogue_import", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property product_categories() As String
            Get
                Return ResourceManager.GetString("product_categories", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property product_category() As String
            Get
                Return ResourceManager.GetString("product_category", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property product_category_search() As String
            Get
                Return ResourceManager.GetString("product_category_search", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property product_class() As String
            Get
                Return ResourceManager.GetString("product_class", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property product_code() As String
            Get
                Return ResourceManager.GetString("product_code", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property product_code_or_barcode() As String
            Get
                Return ResourceManager.GetString("product_code_or_barcode", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property product_codebar_code() As String
            Get
                Return ResourceManager.GetString("product_codebar_code", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property product_codebarcode() As String
            Get
                Return ResourceManager.GetString("product_codebarcode", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property product_codebarcodetrackable_no() As String
            Get
                Return ResourceManager.GetString("product_codebarcodetrackable_no", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property product_combination() As String
            Get
                Return ResourceManager.GetString("product_combination", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property product_department() As String
            Get
                Return ResourceManager.GetString("product_department", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property product_details() As String
            Get
                Return ResourceManager.GetString("product_details", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property product_does_not_belong_to_this_despatch() As String
            Get
                Return ResourceManager.GetString("product_does_not_belong_to_this_despatch", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property product_download_schedule_history() As String
            Get
                Return ResourceManager.GetString("product_download_schedule_history", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property product_downloading_schedule() As String
            Get
                Return ResourceManager.GetString("product_downloading_schedule", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property product_filtration() As String
            Get
                Return ResourceManager.GetString("product_filtration", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property product_financial_detail() As String
            Get
                Return ResourceManager.GetString("product_financial_detail", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property product_id_code() As String
            Get
                Return ResourceManager.GetString("product_id_code", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property product_included() As String
            Get
                Return ResourceManager.GetString("product_included", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property product_lines_displayed() As String
            Get
                Return ResourceManager.GetString("product_lines_displayed", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property product_map() As String
            Get
                Return ResourceManager.GetString("product_map", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property product_matrix() As String
            Get
                Return ResourceManager.GetString("product_matrix", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property product_max_qty__total_qty_on_hand__calculated_qty_then() As String
            Get
                Return ResourceManager.GetString("product_max_qty__total_qty_on_hand__calculated_qty_then", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property product_name() As String
            Get
                Return ResourceManager.GetString("product_name", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property product_parameters() As String
            Get
                Return ResourceManager.GetString("product_parameters", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property product_price() As String
            Get
                Return ResourceManager.GetString("product_price", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property product_search() As String
            Get
                Return ResourceManager.GetString("product_search", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property product_setup() As String
            Get
                Return ResourceManager.GetString("product_setup", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property product_setup__copy_of() As String
            Get
                Return ResourceManager.GetString("product_setup__copy_of", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property product_setup__new() As String
            Get
                Return ResourceManager.GetString("product_setup__new", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property product_staff_commission_setup() As String
            Get
                Return ResourceManager.GetString("product_staff_commission_setup", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property product_staff_commission_setup_history() As String
            Get
                Return ResourceManager.GetString("product_staff_commission_setup_history", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property product_stock_levels() As String
            Get
                Return ResourceManager.GetString("product_stock_levels", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property product_supplier_details() As String
            Get
                Return ResourceManager.GetString("product_supplier_details", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property product_synchronizing() As String
            Get
                Return ResourceManager.GetString("product_synchronizing", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property product_you_entered_is_not_found() As String
            Get
                Return ResourceManager.GetString("product_you_entered_is_not_found", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property productid() As String
            Get
                Return ResourceManager.GetString("productid", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property products() As String
            Get
                Return ResourceManager.GetString("products", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property products_details() As String
            Get
                Return ResourceManager.GetString("products_details", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property products_found__products_displayed() As String
            Get
                Return ResourceManager.GetString("products_found__products_displayed", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property products_found__products_displayed_click_show_all_to_display_the_res() As String
            Get
                Return ResourceManager.GetString("products_found__products_displayed_click_show_all_to_display_the_res", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property products_in_return_pool() As String
            Get
                Return ResourceManager.GetString("products_in_return_pool", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property products_in_return_pool_filtered() As String
            Get
                Return ResourceManager.GetString("products_in_return_pool_filtered", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property products_list() As String
            Get
                Return ResourceManager.GetString("products_list", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property products_listed_selected() As String
            Get
                Return ResourceManager.GetString("products_listed_selected", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property products_name() As String
            Get
                Return ResourceManager.GetString("products_name", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property products_supplied_by() As String
            Get
                Return ResourceManager.GetString("products_supplied_by", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property profile() As String
            Get
                Return ResourceManager.GetString("profile", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property profit_margin() As String
            Get
                Return ResourceManager.GetString("profit_margin", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property profit_view() As String
            Get
                Return ResourceManager.GetString("profit_view", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property prompted_user_to_be_included_in_marketing_campaigns() As String
            Get
                Return ResourceManager.GetString("prompted_user_to_be_included_in_marketing_campaigns", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property proof() As String
            Get
                Return ResourceManager.GetString("proof", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property proof_category() As String
            Get
                Return ResourceManager.GetString("proof_category", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property proof_completed() As String
            Get
                Return ResourceManager.GetString("proof_completed", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property proof_review() As String
            Get
                Return ResourceManager.GetString("proof_review", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property proofs() As String
            Get
                Return ResourceManager.GetString("proofs", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property proofs_pending() As String
            Get
                Return ResourceManager.GetString("proofs_pending", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property proofs_review() As String
            Get
                Return ResourceManager.GetString("proofs_review", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property proofs_review_pending() As String
            Get
                Return ResourceManager.GetString("proofs_review_pending", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property proofs_review_status() As String
            Get
                Return ResourceManager.GetString("proofs_review_status", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property proposed_quantity() As String
            Get
                Return ResourceManager.GetString("proposed_quantity", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property prospect() As String
            Get
                Return ResourceManager.GetString("prospect", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property prospect_filter() As String
            Get
                Return ResourceManager.GetString("prospect_filter", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property prospect_list() As String
            Get
                Return ResourceManager.GetString("prospect_list", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property prospect_maintenance_plan() As String
            Get
                Return ResourceManager.GetString("prospect_maintenance_plan", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property prospect_name() As String
            Get
                Return ResourceManager.GetString("prospect_name", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property prospect_routing_rule_name() As String
            Get
                Return ResourceManager.GetString("prospect_routing_rule_name", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property prospect_routing_rules() As String
            Get
                Return ResourceManager.GetString("prospect_routing_rules", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property prospect_status() As String
            Get
                Return ResourceManager.GetString("prospect_status", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property prospect_type() As String
            Get
                Return ResourceManager.GetString("prospect_type", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property prospects() As String
            Get
                Return ResourceManager.GetString("prospects", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property prospects_without_account_managers_have_not_been_allocated() As String
            Get
                Return ResourceManager.GetString("prospects_without_account_managers_have_not_been_allocated", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property prospects_without_an_active_connection() As String
            Get
                Return ResourceManager.GetString("prospects_without_an_active_connection", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property proxy_server() As String
            Get
                Return ResourceManager.GetString("proxy_server", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property proxy_settings() As String
            Get
                Return ResourceManager.GetString("proxy_settings", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property publish_connection_indicators() As String
            Get
                Return ResourceManager.GetString("publish_connection_indicators", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property publish_details() As String
            Get
                Return ResourceManager.GetString("publish_details", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property publish_inventory_indicators() As String
            Get
                Return ResourceManager.GetString("publish_inventory_indicators", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property publish_margin_indicators() As String
            Get
                Return ResourceManager.GetString("publish_margin_indicators", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property publish_product_catalogue() As String
            Get
                Return ResourceManager.GetString("publish_product_catalogue", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property publish_sales_indicators() As String
            Get
                Return ResourceManager.GetString("publish_sales_indicators", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property purchase() As String
            Get
                Return ResourceManager.GetString("purchase", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property purchase_for() As String
            Get
                Return ResourceManager.GetString("purchase_for", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property purchase_ledger() As String
            Get
                Return ResourceManager.GetString("purchase_ledger", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property purchase_ledger_adjustment() As String
            Get
                Return ResourceManager.GetString("purchase_ledger_adjustment", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property purchase_ledger_balance() As String
            Get
                Return ResourceManager.GetString("purchase_ledger_balance", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property purchase_ledger_only() As String
            Get
                Return ResourceManager.GetString("purchase_ledger_only", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property purchase_ledger_payment() As String
            Get
                Return ResourceManager.GetString("purchase_ledger_payment", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property purchase_order() As String
            Get
                Return ResourceManager.GetString("purchase_order", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property purchase_order__ref() As String
            Get
                Return ResourceManager.GetString("purchase_order__ref", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property purchase_order_accepted() As String
            Get
                Return ResourceManager.GetString("purchase_order_accepted", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property purchase_order_batch_reference() As String
            Get
                Return ResourceManager.GetString("purchase_order_batch_reference", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property purchase_order_cancelled() As String
            Get
                Return ResourceManager.GetString("purchase_order_cancelled", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property purchase_order_date() As String
            Get
                Return ResourceManager.GetString("purchase_order_date", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property purchase_order_declined() As String
            Get
                Return ResourceManager.GetString("purchase_order_declined", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property purchase_order_price() As String
            Get
                Return ResourceManager.GetString("purchase_order_price", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property purchase_order_quick_add() As String
            Get
                Return ResourceManager.GetString("purchase_order_quick_add", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property purchase_order_reference() As String
            Get
                Return ResourceManager.GetString("purchase_order_reference", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property purchase_order_search() As String
            Get
                Return ResourceManager.GetString("purchase_order_search", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property purchase_orders() As String
            Get
                Return ResourceManager.GetString("purchase_orders", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property purchase_price() As String
            Get
                Return ResourceManager.GetString("purchase_price", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property purchase_quantity() As String
            Get
                Return ResourceManager.GetString("purchase_quantity", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property purchase_ref() As String
            Get
                Return ResourceManager.GetString("purchase_ref", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property purchased_by_customer() As String
            Get
                Return ResourceManager.GetString("purchased_by_customer", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property purchased_sites() As String
            Get
                Return ResourceManager.GetString("purchased_sites", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property purchasing_for() As String
            Get
                Return ResourceManager.GetString("purchasing_for", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property put__away() As String
            Get
                Return ResourceManager.GetString("put__away", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property put_unavailable_stock_to_back_orders() As String
            Get
                Return ResourceManager.GetString("put_unavailable_stock_to_back_orders", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property qty() As String
            Get
                Return ResourceManager.GetString("qty", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property qty_for_lable_print() As String
            Get
                Return ResourceManager.GetString("qty_for_lable_print", resourceCulture)
            End Get
        End Property
    End Class
End Namespace
