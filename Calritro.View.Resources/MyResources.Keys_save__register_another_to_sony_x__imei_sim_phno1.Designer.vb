Option Strict On
Option Explicit On


Namespace My.Resources
    
    Partial Public Class MyResources
        
        Public Shared ReadOnly Property save__register_another() As String
            Get
                Return ResourceManager.GetString("save__register_another", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property save_and_close() As String
            Get
                Return ResourceManager.GetString("save_and_close", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property save_and_print() As String
            Get
                Return ResourceManager.GetString("save_and_print", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property save_as() As String
            Get
                Return ResourceManager.GetString("save_as", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property save_changes() As String
            Get
                Return ResourceManager.GetString("save_changes", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property save_order() As String
            Get
                Return ResourceManager.GetString("save_order", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property save_query() As String
            Get
                Return ResourceManager.GetString("save_query", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property save_to_file() As String
            Get
                Return ResourceManager.GetString("save_to_file", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property save_to_folder() As String
            Get
                Return ResourceManager.GetString("save_to_folder", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property savesend() As String
            Get
                Return ResourceManager.GetString("savesend", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property saving_prospects_and_comunication_history() As String
            Get
                Return ResourceManager.GetString("saving_prospects_and_comunication_history", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property scan_barcode() As String
            Get
                Return ResourceManager.GetString("scan_barcode", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property scan_barcode_on_receipt_or_item() As String
            Get
                Return ResourceManager.GetString("scan_barcode_on_receipt_or_item", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property scan_component() As String
            Get
                Return ResourceManager.GetString("scan_component", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property scan_deal_items() As String
            Get
                Return ResourceManager.GetString("scan_deal_items", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property scan_imei__barcode__serial_no() As String
            Get
                Return ResourceManager.GetString("scan_imei__barcode__serial_no", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property scan_item() As String
            Get
                Return ResourceManager.GetString("scan_item", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property scan_items() As String
            Get
                Return ResourceManager.GetString("scan_items", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property scan_phone_imei__bar_code() As String
            Get
                Return ResourceManager.GetString("scan_phone_imei__bar_code", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property scan_product_barcode() As String
            Get
                Return ResourceManager.GetString("scan_product_barcode", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property scan_product_barcodetrackable_no() As String
            Get
                Return ResourceManager.GetString("scan_product_barcodetrackable_no", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property scan_the_item() As String
            Get
                Return ResourceManager.GetString("scan_the_item", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property scan_trackable_number_or_product_barcode() As String
            Get
                Return ResourceManager.GetString("scan_trackable_number_or_product_barcode", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property scanenter() As String
            Get
                Return ResourceManager.GetString("scanenter", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property scanenter_item() As String
            Get
                Return ResourceManager.GetString("scanenter_item", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property scanenter_product_barcodecode() As String
            Get
                Return ResourceManager.GetString("scanenter_product_barcodecode", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property scantrackable_details() As String
            Get
                Return ResourceManager.GetString("scantrackable_details", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property schedule() As String
            Get
                Return ResourceManager.GetString("schedule", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property schedule_auto_refresh() As String
            Get
                Return ResourceManager.GetString("schedule_auto_refresh", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property schedule_datetime() As String
            Get
                Return ResourceManager.GetString("schedule_datetime", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property schedule_refresh_time() As String
            Get
                Return ResourceManager.GetString("schedule_refresh_time", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property schedule_time() As String
            Get
                Return ResourceManager.GetString("schedule_time", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property scheduler() As String
            Get
                Return ResourceManager.GetString("scheduler", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property search() As String
            Get
                Return ResourceManager.GetString("search", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property search_by_code_name_description_supplier_code_or_barcode() As String
            Get
                Return ResourceManager.GetString("search_by_code_name_description_supplier_code_or_barcode", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property search_by_name_reference_or_postcode() As String
            Get
                Return ResourceManager.GetString("search_by_name_reference_or_postcode", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property search_by_reference_name_or_description() As String
            Get
                Return ResourceManager.GetString("search_by_reference_name_or_description", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property search_by_site_name() As String
            Get
                Return ResourceManager.GetString("search_by_site_name", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property search_criteria() As String
            Get
                Return ResourceManager.GetString("search_criteria", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property search_customer() As String
            Get
                Return ResourceManager.GetString("search_customer", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property search_dealer() As String
            Get
                Return ResourceManager.GetString("search_dealer", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property search_for_handset() As String
            Get
                Return ResourceManager.GetString("search_for_handset", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property search_item() As String
            Get
                Return ResourceManager.GetString("search_item", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property search_phone_numberimeiconnection_reference() As String
            Get
                Return ResourceManager.GetString("search_phone_numberimeiconnection_reference", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property search_up() As String
            Get
                Return ResourceManager.GetString("search_up", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property search_within_results() As String
            Get
                Return ResourceManager.GetString("search_within_results", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property security_code() As String
            Get
                Return ResourceManager.GetString("security_code", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property security_details() As String
            Get
                Return ResourceManager.GetString("security_details", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property security_key() As String
            Get
                Return ResourceManager.GetString("security_key", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property see_previous() As String
            Get
                Return ResourceManager.GetString("see_previous", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property select_a_connection_to_manage() As String
            Get
                Return ResourceManager.GetString("select_a_connection_to_manage", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property select_a_file() As String
            Get
                Return ResourceManager.GetString("select_a_file", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property select_a_serial_number() As String
            Get
                Return ResourceManager.GetString("select_a_serial_number", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property select_a_sim() As String
            Get
                Return ResourceManager.GetString("select_a_sim", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property select_address() As String
            Get
                Return ResourceManager.GetString("select_address", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property select_all() As String
            Get
                Return ResourceManager.GetString("select_all", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property select_all_add_on() As String
            Get
                Return ResourceManager.GetString("select_all_add_on", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property select_all_addon() As String
            Get
                Return ResourceManager.GetString("select_all_addon", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property select_all_products() As String
            Get
                Return ResourceManager.GetString("select_all_products", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property select_all_web() As String
            Get
                Return ResourceManager.GetString("select_all_web", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property select_all_web1() As String
            Get
                Return ResourceManager.GetString("select_all_web1", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property select_all_with_bank_account() As String
            Get
                Return ResourceManager.GetString("select_all_with_bank_account", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property select_alldeselect_all() As String
            Get
                Return ResourceManager.GetString("select_alldeselect_all", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property select_batch() As String
            Get
                Return ResourceManager.GetString("select_batch", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property select_commission_elements_for() As String
            Get
                Return ResourceManager.GetString("select_commission_elements_for", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property select_connection_to_edit() As String
            Get
                Return ResourceManager.GetString("select_connection_to_edit", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property select_connection_to_remove() As String
            Get
                Return ResourceManager.GetString("select_connection_to_remove", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property select_connections_to_reconcile() As String
            Get
                Return ResourceManager.GetString("select_connections_to_reconcile", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property select_customer() As String
            Get
                Return ResourceManager.GetString("select_customer", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property select_date_and_time() As String
            Get
                Return ResourceManager.GetString("select_date_and_time", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property select_dealer() As String
            Get
                Return ResourceManager.GetString("select_dealer", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property select_disputes_to_resolve() As String
            Get
                Return ResourceManager.GetString("select_disputes_to_resolve", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property select_employee() As String
            Get
                Return ResourceManager.GetString("select_employee", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property select_export_type() As String
            Get
                Return ResourceManager.GetString("select_export_type", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property select_fields() As String
            Get
                Return ResourceManager.GetString("select_fields", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property select_file() As String
            Get
                Return ResourceManager.GetString("select_file", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property select_file_format() As String
            Get
                Return ResourceManager.GetString("select_file_format", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property select_item() As String
            Get
                Return ResourceManager.GetString("select_item", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property select_item_for() As String
            Get
                Return ResourceManager.GetString("select_item_for", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property select_items() As String
            Get
                Return ResourceManager.GetString("select_items", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property select_items_to_be_rejected_and_click_the_button() As String
            Get
                Return ResourceManager.GetString("select_items_to_be_rejected_and_click_the_button", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property select_items_to_be_undo_received_and_click_the_button() As String
            Get
                Return ResourceManager.GetString("select_items_to_be_undo_received_and_click_the_button", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property select_items_to_be_undo_rejected_and_click_the_button() As String
            Get
                Return ResourceManager.GetString("select_items_to_be_undo_rejected_and_click_the_button", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property select_items_to_return() As String
            Get
                Return ResourceManager.GetString("select_items_to_return", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property select_none() As String
            Get
                Return ResourceManager.GetString("select_none", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property select_products() As String
            Get
                Return ResourceManager.GetString("select_products", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property select_products_auto() As String
            Get
                Return ResourceManager.GetString("select_products_auto", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property select_products1() As String
            Get
                Return ResourceManager.GetString("select_products1", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property select_query() As String
            Get
                Return ResourceManager.GetString("select_query", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property select_sales_person() As String
            Get
                Return ResourceManager.GetString("select_sales_person", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property select_the_cash_back_step_you_wish_to_process_from_the_grid() As String
            Get
                Return ResourceManager.GetString("select_the_cash_back_step_you_wish_to_process_from_the_grid", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property select_the_items_from_the_list_and_press_the_button_above_to_undo_despacth() As String
            Get
                Return ResourceManager.GetString("select_the_items_from_the_list_and_press_the_button_above_to_undo_despacth", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property select_the_items_from_the_list_and_press_the_button_above_to_undo_despatch() As String
            Get
                Return ResourceManager.GetString("select_the_items_from_the_list_and_press_the_button_above_to_undo_despatch", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property select_the_location_and_items_from_that_location_to_be_despatched_and_click_the() As String
            Get
                Return ResourceManager.GetString("select_the_location_and_items_from_that_location_to_be_despatched_and_click_the", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property select_the_location_and_items_from_the_location_to_be_despatched_and_click_the_ab() As String
            Get
                Return ResourceManager.GetString("select_the_location_and_items_from_the_location_to_be_despatched_and_click_the_ab", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property select_the_location_and_set_quantity_of_items_to_be_despatched_and_click_the_abo() As String
            Get
                Return ResourceManager.GetString("select_the_location_and_set_quantity_of_items_to_be_despatched_and_click_the_abo", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property select_to_connect() As String
            Get
                Return ResourceManager.GetString("select_to_connect", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property select_transaction() As String
            Get
                Return ResourceManager.GetString("select_transaction", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property selectdeselect_all() As String
            Get
                Return ResourceManager.GetString("selectdeselect_all", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property [selected]() As String
            Get
                Return ResourceManager.GetString("selected", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property selected_categories() As String
            Get
                Return ResourceManager.GetString("selected_categories", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property selected_connectionset_of_connections() As String
            Get
                Return ResourceManager.GetString("selected_connectionset_of_connections", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property selected_days() As String
            Get
                Return ResourceManager.GetString("selected_days", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property selected_deal() As String
            Get
                Return ResourceManager.GetString("selected_deal", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property selected_document() As String
            Get
                Return ResourceManager.GetString("selected_document", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property selected_fields() As String
            Get
                Return ResourceManager.GetString("selected_fields", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property selected_handset_not_supplied_by() As String
            Get
                Return ResourceManager.GetString("selected_handset_not_supplied_by", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property selected_item_is_not_supplied_by_a_valid_supplier() As String
            Get
                Return ResourceManager.GetString("selected_item_is_not_supplied_by_a_valid_supplier", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property selected_item_not_in_handset_tariff_matrix() As String
            Get
                Return ResourceManager.GetString("selected_item_not_in_handset_tariff_matrix", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property selected_items_only() As String
            Get
                Return ResourceManager.GetString("selected_items_only", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property selected_not_found_set_as_underpaid() As String
            Get
                Return ResourceManager.GetString("selected_not_found_set_as_underpaid", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property selected_products_only() As String
            Get
                Return ResourceManager.GetString("selected_products_only", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property selected_trackable_item_not_found() As String
            Get
                Return ResourceManager.GetString("selected_trackable_item_not_found", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property selected_usersgroupssites() As String
            Get
                Return ResourceManager.GetString("selected_usersgroupssites", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property selectnew_query() As String
            Get
                Return ResourceManager.GetString("selectnew_query", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property self_bill() As String
            Get
                Return ResourceManager.GetString("self_bill", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property self_bill_free_text_commission() As String
            Get
                Return ResourceManager.GetString("self_bill_free_text_commission", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property self_bill_policy() As String
            Get
                Return ResourceManager.GetString("self_bill_policy", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property self_bill_settle() As String
            Get
                Return ResourceManager.GetString("self_bill_settle", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property self_bill_type() As String
            Get
                Return ResourceManager.GetString("self_bill_type", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property self_billed_commission() As String
            Get
                Return ResourceManager.GetString("self_billed_commission", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property seller_role() As String
            Get
                Return ResourceManager.GetString("seller_role", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property selling_price() As String
            Get
                Return ResourceManager.GetString("selling_price", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property selling_price_current() As String
            Get
                Return ResourceManager.GetString("selling_price_current", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property semicolon() As String
            Get
                Return ResourceManager.GetString("semicolon", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property send() As String
            Get
                Return ResourceManager.GetString("send", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property send_acc_statement() As String
            Get
                Return ResourceManager.GetString("send_acc_statement", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property send_address() As String
            Get
                Return ResourceManager.GetString("send_address", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property send_emails() As String
            Get
                Return ResourceManager.GetString("send_emails", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property send_for_supplier_authorisation() As String
            Get
                Return ResourceManager.GetString("send_for_supplier_authorisation", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property send_format() As String
            Get
                Return ResourceManager.GetString("send_format", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property send_method() As String
            Get
                Return ResourceManager.GetString("send_method", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property send_request_to() As String
            Get
                Return ResourceManager.GetString("send_request_to", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property send_to_credit_control() As String
            Get
                Return ResourceManager.GetString("send_to_credit_control", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property send_to_supplier() As String
            Get
                Return ResourceManager.GetString("send_to_supplier", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property sender() As String
            Get
                Return ResourceManager.GetString("sender", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property senders_email_address() As String
            Get
                Return ResourceManager.GetString("senders_email_address", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property sending_address() As String
            Get
                Return ResourceManager.GetString("sending_address", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property sending_mails() As String
            Get
                Return ResourceManager.GetString("sending_mails", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property sending_site() As String
            Get
                Return ResourceManager.GetString("sending_site", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property sendprint_acc_statement() As String
            Get
                Return ResourceManager.GetString("sendprint_acc_statement", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property sent() As String
            Get
                Return ResourceManager.GetString("sent", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property sent_quotation() As String
            Get
                Return ResourceManager.GetString("sent_quotation", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property sent_to() As String
            Get
                Return ResourceManager.GetString("sent_to", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property sent_to_supplier() As String
            Get
                Return ResourceManager.GetString("sent_to_supplier", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property sentence() As String
            Get
                Return ResourceManager.GetString("sentence", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property september() As String
            Get
                Return ResourceManager.GetString("september", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property sercive() As String
            Get
                Return ResourceManager.GetString("sercive", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property serial_number() As String
            Get
                Return ResourceManager.GetString("serial_number", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property server_url() As String
            Get
                Return ResourceManager.GetString("server_url", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property service() As String
            Get
                Return ResourceManager.GetString("service", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property service_address() As String
            Get
                Return ResourceManager.GetString("service_address", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property service_provider() As String
            Get
                Return ResourceManager.GetString("service_provider", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property service_providers() As String
            Get
                Return ResourceManager.GetString("service_providers", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property services() As String
            Get
                Return ResourceManager.GetString("services", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property services_available_for_selected_connection() As String
            Get
                Return ResourceManager.GetString("services_available_for_selected_connection", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property set_equipment() As String
            Get
                Return ResourceManager.GetString("set_equipment", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property set_number_of_days() As String
            Get
                Return ResourceManager.GetString("set_number_of_days", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property set_selected_as__fully_paid() As String
            Get
                Return ResourceManager.GetString("set_selected_as__fully_paid", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property set_selected_as_expected_paid() As String
            Get
                Return ResourceManager.GetString("set_selected_as_expected_paid", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property set_selected_status_as() As String
            Get
                Return ResourceManager.GetString("set_selected_status_as", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property settle_invoices_and_credit_notes() As String
            Get
                Return ResourceManager.GetString("settle_invoices_and_credit_notes", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property settled() As String
            Get
                Return ResourceManager.GetString("settled", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property setup() As String
            Get
                Return ResourceManager.GetString("setup", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property setup_payment_term() As String
            Get
                Return ResourceManager.GetString("setup_payment_term", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property sex() As String
            Get
                Return ResourceManager.GetString("sex", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property shared_account_manager() As String
            Get
                Return ResourceManager.GetString("shared_account_manager", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property sharer() As String
            Get
                Return ResourceManager.GetString("sharer", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property sharer_tariff() As String
            Get
                Return ResourceManager.GetString("sharer_tariff", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property shift_card_reconciliation() As String
            Get
                Return ResourceManager.GetString("shift_card_reconciliation", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property shift_cash_reconciliation() As String
            Get
                Return ResourceManager.GetString("shift_cash_reconciliation", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property shift_cheque_reconciliation() As String
            Get
                Return ResourceManager.GetString("shift_cheque_reconciliation", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property shift_close() As String
            Get
                Return ResourceManager.GetString("shift_close", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property shift_ended_by() As String
            Get
                Return ResourceManager.GetString("shift_ended_by", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property shift_gift_voucher_reconciliation() As String
            Get
                Return ResourceManager.GetString("shift_gift_voucher_reconciliation", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property shift_open() As String
            Get
                Return ResourceManager.GetString("shift_open", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property short_note_max__displayed_in_receipt() As String
            Get
                Return ResourceManager.GetString("short_note_max__displayed_in_receipt", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property shortage() As String
            Get
                Return ResourceManager.GetString("shortage", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property show() As String
            Get
                Return ResourceManager.GetString("show", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property show__advanced() As String
            Get
                Return ResourceManager.GetString("show__advanced", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property show_active_product_only() As String
            Get
                Return ResourceManager.GetString("show_active_product_only", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property show_advance() As String
            Get
                Return ResourceManager.GetString("show_advance", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property show_advanced() As String
            Get
                Return ResourceManager.GetString("show_advanced", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property show_all() As String
            Get
                Return ResourceManager.GetString("show_all", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property show_all_customers() As String
            Get
                Return ResourceManager.GetString("show_all_customers", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property show_allocated_products_only() As String
            Get
                Return ResourceManager.GetString("show_allocated_products_only", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property show_completed_tasks() As String
            Get
                Return ResourceManager.GetString("show_completed_tasks", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property show_delivery_address() As String
            Get
                Return ResourceManager.GetString("show_delivery_address", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property show_despatched_products_only() As String
            Get
                Return ResourceManager.GetString("show_despatched_products_only", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property show_gp() As String
            Get
                Return ResourceManager.GetString("show_gp", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property show_invoice_details() As String
            Get
                Return ResourceManager.GetString("show_invoice_details", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property show_key_indicators_for() As String
            Get
                Return ResourceManager.GetString("show_key_indicators_for", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property show_notifications_for() As String
            Get
                Return ResourceManager.GetString("show_notifications_for", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property show_outstanding_products_only() As String
            Get
                Return ResourceManager.GetString("show_outstanding_products_only", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property show_previous() As String
            Get
                Return ResourceManager.GetString("show_previous", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property show_selected_products_only() As String
            Get
                Return ResourceManager.GetString("show_selected_products_only", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property show_tariff_classes() As String
            Get
                Return ResourceManager.GetString("show_tariff_classes", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property show_unallocated() As String
            Get
                Return ResourceManager.GetString("show_unallocated", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property show_weekends() As String
            Get
                Return ResourceManager.GetString("show_weekends", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property showing__of() As String
            Get
                Return ResourceManager.GetString("showing__of", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property showing__of1() As String
            Get
                Return ResourceManager.GetString("showing__of1", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property shrink_stock_for() As String
            Get
                Return ResourceManager.GetString("shrink_stock_for", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property sign_out() As String
            Get
                Return ResourceManager.GetString("sign_out", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property signature() As String
            Get
                Return ResourceManager.GetString("signature", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property sim() As String
            Get
                Return ResourceManager.GetString("sim", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property sim_card() As String
            Get
                Return ResourceManager.GetString("sim_card", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property sim_card__sim() As String
            Get
                Return ResourceManager.GetString("sim_card__sim", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property sim_card_sim() As String
            Get
                Return ResourceManager.GetString("sim_card_sim", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property sim_despatched() As String
            Get
                Return ResourceManager.GetString("sim_despatched", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property sim_name() As String
            Get
                Return ResourceManager.GetString("sim_name", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property sim_phone_no() As String
            Get
                Return ResourceManager.GetString("sim_phone_no", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property sim_product() As String
            Get
                Return ResourceManager.GetString("sim_product", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property sim_serial() As String
            Get
                Return ResourceManager.GetString("sim_serial", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property sim_serial_number() As String
            Get
                Return ResourceManager.GetString("sim_serial_number", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property simdealerid() As String
            Get
                Return ResourceManager.GetString("simdealerid", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property simple() As String
            Get
                Return ResourceManager.GetString("simple", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property single_invoice_after_full_order_is_delivered() As String
            Get
                Return ResourceManager.GetString("single_invoice_after_full_order_is_delivered", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property site() As String
            Get
                Return ResourceManager.GetString("site", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property site_category() As String
            Get
                Return ResourceManager.GetString("site_category", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property site_code() As String
            Get
                Return ResourceManager.GetString("site_code", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property site_despatch() As String
            Get
                Return ResourceManager.GetString("site_despatch", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property site_id() As String
            Get
                Return ResourceManager.GetString("site_id", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property site_license() As String
            Get
                Return ResourceManager.GetString("site_license", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property site_management() As String
            Get
                Return ResourceManager.GetString("site_management", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property site_name() As String
            Get
                Return ResourceManager.GetString("site_name", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property site_search() As String
            Get
                Return ResourceManager.GetString("site_search", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property site_targets() As String
            Get
                Return ResourceManager.GetString("site_targets", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property site_transfer() As String
            Get
                Return ResourceManager.GetString("site_transfer", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property site_transfer_date() As String
            Get
                Return ResourceManager.GetString("site_transfer_date", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property site_type() As String
            Get
                Return ResourceManager.GetString("site_type", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property sites() As String
            Get
                Return ResourceManager.GetString("sites", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property skip_this_step_and_add_new_customer() As String
            Get
                Return ResourceManager.GetString("skip_this_step_and_add_new_customer", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property sl_selected_cr_total() As String
            Get
                Return ResourceManager.GetString("sl_selected_cr_total", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property sl_selected_dr_total() As String
            Get
                Return ResourceManager.GetString("sl_selected_dr_total", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property small_business() As String
            Get
                Return ResourceManager.GetString("small_business", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property smple() As String
            Get
                Return ResourceManager.GetString("smple", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property sms() As String
            Get
                Return ResourceManager.GetString("sms", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property smsexport_only() As String
            Get
                Return ResourceManager.GetString("smsexport_only", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property so_reference() As String
            Get
                Return ResourceManager.GetString("so_reference", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property sohoxt() As String
            Get
                Return ResourceManager.GetString("sohoxt", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property sold() As String
            Get
                Return ResourceManager.GetString("sold", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property sold_date() As String
            Get
                Return ResourceManager.GetString("sold_date", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property sold_model__imei() As String
            Get
                Return ResourceManager.GetString("sold_model__imei", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property sold_quantity() As String
            Get
                Return ResourceManager.GetString("sold_quantity", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property sold_tariff_name() As String
            Get
                Return ResourceManager.GetString("sold_tariff_name", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property some_error_occurred() As String
            Get
                Return ResourceManager.GetString("some_error_occurred", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property some_of_the_items_you_have_selected_are_already_sold_by_other_workstations() As String
            Get
                Return ResourceManager.GetString("some_of_the_items_you_have_selected_are_already_sold_by_other_workstations", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property some_other_screen() As String
            Get
                Return ResourceManager.GetString("some_other_screen", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property some_other_user() As String
            Get
                Return ResourceManager.GetString("some_other_user", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property sony_x() As String
            Get
                Return ResourceManager.GetString("sony_x", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property sony_x__imei_sim_phno() As String
            Get
                Return ResourceManager.GetString("sony_x__imei_sim_phno", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property sony_x__imei_sim_phno1() As String
            Get
                Return ResourceManager.GetString("sony_x__imei_sim_phno1", resourceCulture)
            End Get
        End Property
    End Class
End Namespace
