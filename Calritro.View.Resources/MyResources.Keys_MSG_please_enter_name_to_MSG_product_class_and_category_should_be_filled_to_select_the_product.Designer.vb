Namespace My.Resources

    Partial Public Class MyResources

        Public Shared ReadOnly Property MSG_please_enter_name() As String
            Get
                Return ResourceManager.GetString("MSG_please_enter_name", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_please_enter_network_name() As String
            Get
                Return ResourceManager.GetString("MSG_please_enter_network_name", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_please_enter_numaric_value_for_sale_value() As String
            Get
                Return ResourceManager.GetString("MSG_please_enter_numaric_value_for_sale_value", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_please_enter_numeric_value_for_sale_value() As String
            Get
                Return ResourceManager.GetString("MSG_please_enter_numeric_value_for_sale_value", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_please_enter_po_reference() As String
            Get
                Return ResourceManager.GetString("MSG_please_enter_po_reference", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_please_enter_post_code() As String
            Get
                Return ResourceManager.GetString("MSG_please_enter_post_code", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_please_enter_postcode_or_surname() As String
            Get
                Return ResourceManager.GetString("MSG_please_enter_postcode_or_surname", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_please_enter_ra_number() As String
            Get
                Return ResourceManager.GetString("MSG_please_enter_ra_number", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_please_enter_refresh_interval() As String
            Get
                Return ResourceManager.GetString("MSG_please_enter_refresh_interval", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_please_enter_regarding_date() As String
            Get
                Return ResourceManager.GetString("MSG_please_enter_regarding_date", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_please_enter_registered_name() As String
            Get
                Return ResourceManager.GetString("MSG_please_enter_registered_name", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_please_enter_security_code() As String
            Get
                Return ResourceManager.GetString("MSG_please_enter_security_code", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_please_enter_start_date() As String
            Get
                Return ResourceManager.GetString("MSG_please_enter_start_date", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_please_enter_supplier_product_code() As String
            Get
                Return ResourceManager.GetString("MSG_please_enter_supplier_product_code", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_please_enter_supplier_product_codes() As String
            Get
                Return ResourceManager.GetString("MSG_please_enter_supplier_product_codes", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_please_enter_the_bin_name() As String
            Get
                Return ResourceManager.GetString("MSG_please_enter_the_bin_name", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_please_enter_the_bin_name_first() As String
            Get
                Return ResourceManager.GetString("MSG_please_enter_the_bin_name_first", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_please_enter_the_bulk_name_first() As String
            Get
                Return ResourceManager.GetString("MSG_please_enter_the_bulk_name_first", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_please_enter_the_domain() As String
            Get
                Return ResourceManager.GetString("MSG_please_enter_the_domain", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_please_enter_the_interval() As String
            Get
                Return ResourceManager.GetString("MSG_please_enter_the_interval", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_please_enter_the_item_quantity_to_transfer() As String
            Get
                Return ResourceManager.GetString("MSG_please_enter_the_item_quantity_to_transfer", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_please_enter_the_license_number() As String
            Get
                Return ResourceManager.GetString("MSG_please_enter_the_license_number", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_please_enter_the_minimum_number_of_connections() As String
            Get
                Return ResourceManager.GetString("MSG_please_enter_the_minimum_number_of_connections", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_please_enter_the_name() As String
            Get
                Return ResourceManager.GetString("MSG_please_enter_the_name", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_please_enter_the_password() As String
            Get
                Return ResourceManager.GetString("MSG_please_enter_the_password", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_please_enter_the_payment_amount() As String
            Get
                Return ResourceManager.GetString("MSG_please_enter_the_payment_amount", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_please_enter_the_payment_reference() As String
            Get
                Return ResourceManager.GetString("MSG_please_enter_the_payment_reference", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_please_enter_the_port() As String
            Get
                Return ResourceManager.GetString("MSG_please_enter_the_port", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_please_enter_the_quantity() As String
            Get
                Return ResourceManager.GetString("MSG_please_enter_the_quantity", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_please_enter_the_server_address() As String
            Get
                Return ResourceManager.GetString("MSG_please_enter_the_server_address", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_please_enter_the_statement_reference() As String
            Get
                Return ResourceManager.GetString("MSG_please_enter_the_statement_reference", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_please_enter_the_user_name() As String
            Get
                Return ResourceManager.GetString("MSG_please_enter_the_user_name", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_please_enter_trackable_details() As String
            Get
                Return ResourceManager.GetString("MSG_please_enter_trackable_details", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_please_enter_trading_name() As String
            Get
                Return ResourceManager.GetString("MSG_please_enter_trading_name", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_please_enter_vaild_phone_number() As String
            Get
                Return ResourceManager.GetString("MSG_please_enter_vaild_phone_number", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_please_enter_valid_account_codes() As String
            Get
                Return ResourceManager.GetString("MSG_please_enter_valid_account_codes", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_please_enter_valid_account_codes_and_names() As String
            Get
                Return ResourceManager.GetString("MSG_please_enter_valid_account_codes_and_names", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_please_enter_valid_commission() As String
            Get
                Return ResourceManager.GetString("MSG_please_enter_valid_commission", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_please_enter_valid_date() As String
            Get
                Return ResourceManager.GetString("MSG_please_enter_valid_date", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_please_enter_valid_date_to_expiry_date() As String
            Get
                Return ResourceManager.GetString("MSG_please_enter_valid_date_to_expiry_date", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_please_enter_valid_date_to_start_date() As String
            Get
                Return ResourceManager.GetString("MSG_please_enter_valid_date_to_start_date", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_please_enter_valid_names() As String
            Get
                Return ResourceManager.GetString("MSG_please_enter_valid_names", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_please_enter_valid_page_refresh_time() As String
            Get
                Return ResourceManager.GetString("MSG_please_enter_valid_page_refresh_time", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_please_enter_valid_petty_cash_details() As String
            Get
                Return ResourceManager.GetString("MSG_please_enter_valid_petty_cash_details", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_please_enter_valid_price() As String
            Get
                Return ResourceManager.GetString("MSG_please_enter_valid_price", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_please_enter_valid_values() As String
            Get
                Return ResourceManager.GetString("MSG_please_enter_valid_values", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_please_fill_all_product_codes_to_save() As String
            Get
                Return ResourceManager.GetString("MSG_please_fill_all_product_codes_to_save", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_please_fill_all_product_codesnames_to_save() As String
            Get
                Return ResourceManager.GetString("MSG_please_fill_all_product_codesnames_to_save", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_please_fill_all_product_names_to_save() As String
            Get
                Return ResourceManager.GetString("MSG_please_fill_all_product_names_to_save", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_please_fill_page_refresh_time() As String
            Get
                Return ResourceManager.GetString("MSG_please_fill_page_refresh_time", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_please_fill_refresh_time() As String
            Get
                Return ResourceManager.GetString("MSG_please_fill_refresh_time", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_please_fill_the_commission_value() As String
            Get
                Return ResourceManager.GetString("MSG_please_fill_the_commission_value", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_please_fill_the_description() As String
            Get
                Return ResourceManager.GetString("MSG_please_fill_the_description", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_please_give_a_valid() As String
            Get
                Return ResourceManager.GetString("MSG_please_give_a_valid", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_please_input_a_numeric_value() As String
            Get
                Return ResourceManager.GetString("MSG_please_input_a_numeric_value", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_please_insert_a_note_to_proceed_with_stop() As String
            Get
                Return ResourceManager.GetString("MSG_please_insert_a_note_to_proceed_with_stop", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_please_insert_valid_numeric_value() As String
            Get
                Return ResourceManager.GetString("MSG_please_insert_valid_numeric_value", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_please_save_the_campaign_to_view_the_prospects() As String
            Get
                Return ResourceManager.GetString("MSG_please_save_the_campaign_to_view_the_prospects", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_please_save_the_lead_to_manage_the_activities() As String
            Get
                Return ResourceManager.GetString("MSG_please_save_the_lead_to_manage_the_activities", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_please_select() As String
            Get
                Return ResourceManager.GetString("MSG_please_select", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_please_select_a_call_result_for_current_call() As String
            Get
                Return ResourceManager.GetString("MSG_please_select_a_call_result_for_current_call", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_please_select_a_campaign() As String
            Get
                Return ResourceManager.GetString("MSG_please_select_a_campaign", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_please_select_a_campaign_to_view_details() As String
            Get
                Return ResourceManager.GetString("MSG_please_select_a_campaign_to_view_details", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_please_select_a_card_type_to_continue() As String
            Get
                Return ResourceManager.GetString("MSG_please_select_a_card_type_to_continue", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_please_select_a_channel() As String
            Get
                Return ResourceManager.GetString("MSG_please_select_a_channel", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_please_select_a_commission_rule() As String
            Get
                Return ResourceManager.GetString("MSG_please_select_a_commission_rule", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_please_select_a_connection() As String
            Get
                Return ResourceManager.GetString("MSG_please_select_a_connection", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_please_select_a_connection_first() As String
            Get
                Return ResourceManager.GetString("MSG_please_select_a_connection_first", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_please_select_a_customer() As String
            Get
                Return ResourceManager.GetString("MSG_please_select_a_customer", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_please_select_a_date_after_current_datetime() As String
            Get
                Return ResourceManager.GetString("MSG_please_select_a_date_after_current_datetime", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_please_select_a_dealer() As String
            Get
                Return ResourceManager.GetString("MSG_please_select_a_dealer", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_please_select_a_dealer_to_proceed() As String
            Get
                Return ResourceManager.GetString("MSG_please_select_a_dealer_to_proceed", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_please_select_a_destination_location_or_a_new_item_status_to_continue() As String
            Get
                Return ResourceManager.GetString("MSG_please_select_a_destination_location_or_a_new_item_status_to_continue", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_please_select_a_field() As String
            Get
                Return ResourceManager.GetString("MSG_please_select_a_field", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_please_select_a_filter() As String
            Get
                Return ResourceManager.GetString("MSG_please_select_a_filter", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_please_select_a_future_date() As String
            Get
                Return ResourceManager.GetString("MSG_please_select_a_future_date", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_please_select_a_handset_category() As String
            Get
                Return ResourceManager.GetString("MSG_please_select_a_handset_category", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_please_select_a_location() As String
            Get
                Return ResourceManager.GetString("MSG_please_select_a_location", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_please_select_a_location_to_receive() As String
            Get
                Return ResourceManager.GetString("MSG_please_select_a_location_to_receive", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_please_select_a_mail_merge_document_template() As String
            Get
                Return ResourceManager.GetString("MSG_please_select_a_mail_merge_document_template", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_please_select_a_past_date() As String
            Get
                Return ResourceManager.GetString("MSG_please_select_a_past_date", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_please_select_a_printer() As String
            Get
                Return ResourceManager.GetString("MSG_please_select_a_printer", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_please_select_a_product_to_exchange() As String
            Get
                Return ResourceManager.GetString("MSG_please_select_a_product_to_exchange", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_please_select_a_query_method() As String
            Get
                Return ResourceManager.GetString("MSG_please_select_a_query_method", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_please_select_a_record() As String
            Get
                Return ResourceManager.GetString("MSG_please_select_a_record", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_please_select_a_return_destination() As String
            Get
                Return ResourceManager.GetString("MSG_please_select_a_return_destination", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_please_select_a_return_reason() As String
            Get
                Return ResourceManager.GetString("MSG_please_select_a_return_reason", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_please_select_a_serial_number() As String
            Get
                Return ResourceManager.GetString("MSG_please_select_a_serial_number", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_please_select_a_sim_serial() As String
            Get
                Return ResourceManager.GetString("MSG_please_select_a_sim_serial", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_please_select_a_site() As String
            Get
                Return ResourceManager.GetString("MSG_please_select_a_site", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_please_select_a_staff() As String
            Get
                Return ResourceManager.GetString("MSG_please_select_a_staff", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_please_select_a_supplier() As String
            Get
                Return ResourceManager.GetString("MSG_please_select_a_supplier", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_please_select_a_tangible_item() As String
            Get
                Return ResourceManager.GetString("MSG_please_select_a_tangible_item", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_please_select_a_tariff_category() As String
            Get
                Return ResourceManager.GetString("MSG_please_select_a_tariff_category", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_please_select_a_tarrif() As String
            Get
                Return ResourceManager.GetString("MSG_please_select_a_tarrif", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_please_select_a_task() As String
            Get
                Return ResourceManager.GetString("MSG_please_select_a_task", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_please_select_a_user_to_assign_the_task() As String
            Get
                Return ResourceManager.GetString("MSG_please_select_a_user_to_assign_the_task", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_please_select_a_valid_file_path_to_save() As String
            Get
                Return ResourceManager.GetString("MSG_please_select_a_valid_file_path_to_save", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_please_select_a_valid_printer() As String
            Get
                Return ResourceManager.GetString("MSG_please_select_a_valid_printer", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_please_select_a_valid_purchase_order_or_a_despatch_note() As String
            Get
                Return ResourceManager.GetString("MSG_please_select_a_valid_purchase_order_or_a_despatch_note", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_please_select_a_worksheet_name_to_import_data() As String
            Get
                Return ResourceManager.GetString("MSG_please_select_a_worksheet_name_to_import_data", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_please_select_accelerator() As String
            Get
                Return ResourceManager.GetString("MSG_please_select_accelerator", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_please_select_address() As String
            Get
                Return ResourceManager.GetString("MSG_please_select_address", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_please_select_an_exchange_item() As String
            Get
                Return ResourceManager.GetString("MSG_please_select_an_exchange_item", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_please_select_an_export_request() As String
            Get
                Return ResourceManager.GetString("MSG_please_select_an_export_request", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_please_select_an_integration_type() As String
            Get
                Return ResourceManager.GetString("MSG_please_select_an_integration_type", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_please_select_an_item() As String
            Get
                Return ResourceManager.GetString("MSG_please_select_an_item", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_please_select_an_item_to_reject() As String
            Get
                Return ResourceManager.GetString("MSG_please_select_an_item_to_reject", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_please_select_any_other_element_type() As String
            Get
                Return ResourceManager.GetString("MSG_please_select_any_other_element_type", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_please_select_at_least_one_business_type() As String
            Get
                Return ResourceManager.GetString("MSG_please_select_at_least_one_business_type", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_please_select_at_least_one_completed_invoicecredit_note() As String
            Get
                Return ResourceManager.GetString("MSG_please_select_at_least_one_completed_invoicecredit_note", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_please_select_at_least_one_completed_invoicecredit_note_with_email_address_to_email() As String
            Get
                Return ResourceManager.GetString("MSG_please_select_at_least_one_completed_invoicecredit_note_with_email_address_to_em" & _
                        "ail", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_please_select_at_least_one_connection_type() As String
            Get
                Return ResourceManager.GetString("MSG_please_select_at_least_one_connection_type", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_please_select_at_least_one_dealer() As String
            Get
                Return ResourceManager.GetString("MSG_please_select_at_least_one_dealer", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_please_select_at_least_one_item() As String
            Get
                Return ResourceManager.GetString("MSG_please_select_at_least_one_item", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_please_select_at_least_one_item_to_continue() As String
            Get
                Return ResourceManager.GetString("MSG_please_select_at_least_one_item_to_continue", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_please_select_at_least_one_product_category() As String
            Get
                Return ResourceManager.GetString("MSG_please_select_at_least_one_product_category", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_please_select_at_least_one_sale_order() As String
            Get
                Return ResourceManager.GetString("MSG_please_select_at_least_one_sale_order", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_please_select_at_least_one_service_providernetwork() As String
            Get
                Return ResourceManager.GetString("MSG_please_select_at_least_one_service_providernetwork", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_please_select_at_least_two_matching_types_to_match() As String
            Get
                Return ResourceManager.GetString("MSG_please_select_at_least_two_matching_types_to_match", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_please_select_atleast_one_product_department() As String
            Get
                Return ResourceManager.GetString("MSG_please_select_atleast_one_product_department", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_please_select_atleast_one_product_to_save() As String
            Get
                Return ResourceManager.GetString("MSG_please_select_atleast_one_product_to_save", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_please_select_authorization() As String
            Get
                Return ResourceManager.GetString("MSG_please_select_authorization", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_please_select_base_query_types() As String
            Get
                Return ResourceManager.GetString("MSG_please_select_base_query_types", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_please_select_batchs_for_despatch() As String
            Get
                Return ResourceManager.GetString("MSG_please_select_batchs_for_despatch", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_please_select_call_back_time() As String
            Get
                Return ResourceManager.GetString("MSG_please_select_call_back_time", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_please_select_callback_after_time() As String
            Get
                Return ResourceManager.GetString("MSG_please_select_callback_after_time", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_please_select_campaigns_to_be_scheduled() As String
            Get
                Return ResourceManager.GetString("MSG_please_select_campaigns_to_be_scheduled", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_please_select_columns_to_be_exported() As String
            Get
                Return ResourceManager.GetString("MSG_please_select_columns_to_be_exported", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_please_select_commission_statement() As String
            Get
                Return ResourceManager.GetString("MSG_please_select_commission_statement", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_please_select_connection_to_delete() As String
            Get
                Return ResourceManager.GetString("MSG_please_select_connection_to_delete", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_please_select_connection_to_edit() As String
            Get
                Return ResourceManager.GetString("MSG_please_select_connection_to_edit", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_please_select_connection_to_setup_cash_back() As String
            Get
                Return ResourceManager.GetString("MSG_please_select_connection_to_setup_cash_back", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_please_select_connection_to_setup_cost() As String
            Get
                Return ResourceManager.GetString("MSG_please_select_connection_to_setup_cost", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_please_select_connection_to_setup_price() As String
            Get
                Return ResourceManager.GetString("MSG_please_select_connection_to_setup_price", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_please_select_customer() As String
            Get
                Return ResourceManager.GetString("MSG_please_select_customer", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_please_select_dealer() As String
            Get
                Return ResourceManager.GetString("MSG_please_select_dealer", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_please_select_dealers() As String
            Get
                Return ResourceManager.GetString("MSG_please_select_dealers", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_please_select_deposit_item() As String
            Get
                Return ResourceManager.GetString("MSG_please_select_deposit_item", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_please_select_networks() As String
            Get
                Return ResourceManager.GetString("MSG_please_select_networks", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_please_select_not_sent_sale_order() As String
            Get
                Return ResourceManager.GetString("MSG_please_select_not_sent_sale_order", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_please_select_one_or_more_payments_to_proceed() As String
            Get
                Return ResourceManager.GetString("MSG_please_select_one_or_more_payments_to_proceed", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_please_select_one_or_more_payments_to_view_bacs_payment_list() As String
            Get
                Return ResourceManager.GetString("MSG_please_select_one_or_more_payments_to_view_bacs_payment_list", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_please_select_orders() As String
            Get
                Return ResourceManager.GetString("MSG_please_select_orders", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_please_select_payment_making_dealers() As String
            Get
                Return ResourceManager.GetString("MSG_please_select_payment_making_dealers", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_please_select_products() As String
            Get
                Return ResourceManager.GetString("MSG_please_select_products", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_please_select_products_for_schedule() As String
            Get
                Return ResourceManager.GetString("MSG_please_select_products_for_schedule", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_please_select_products_or_trackable_items() As String
            Get
                Return ResourceManager.GetString("MSG_please_select_products_or_trackable_items", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_please_select_profile_to_continue_the_process() As String
            Get
                Return ResourceManager.GetString("MSG_please_select_profile_to_continue_the_process", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_please_select_prospects_to_change_the_status() As String
            Get
                Return ResourceManager.GetString("MSG_please_select_prospects_to_change_the_status", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_please_select_prospects_to_remove() As String
            Get
                Return ResourceManager.GetString("MSG_please_select_prospects_to_remove", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_please_select_prospects_to_update() As String
            Get
                Return ResourceManager.GetString("MSG_please_select_prospects_to_update", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_please_select_return_reason() As String
            Get
                Return ResourceManager.GetString("MSG_please_select_return_reason", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_please_select_row_to_delete() As String
            Get
                Return ResourceManager.GetString("MSG_please_select_row_to_delete", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_please_select_sale_order() As String
            Get
                Return ResourceManager.GetString("MSG_please_select_sale_order", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_please_select_sent_or_partially_despatched_sale_orders() As String
            Get
                Return ResourceManager.GetString("MSG_please_select_sent_or_partially_despatched_sale_orders", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_please_select_sent_or_suspended_sale_orders() As String
            Get
                Return ResourceManager.GetString("MSG_please_select_sent_or_suspended_sale_orders", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_please_select_the_channel() As String
            Get
                Return ResourceManager.GetString("MSG_please_select_the_channel", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_please_select_the_dealer_to_proceed() As String
            Get
                Return ResourceManager.GetString("MSG_please_select_the_dealer_to_proceed", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_please_select_the_employee() As String
            Get
                Return ResourceManager.GetString("MSG_please_select_the_employee", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_please_select_the_ending_due_date() As String
            Get
                Return ResourceManager.GetString("MSG_please_select_the_ending_due_date", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_please_select_the_network() As String
            Get
                Return ResourceManager.GetString("MSG_please_select_the_network", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_please_select_the_records_you_want_to_collect() As String
            Get
                Return ResourceManager.GetString("MSG_please_select_the_records_you_want_to_collect", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_please_select_the_site() As String
            Get
                Return ResourceManager.GetString("MSG_please_select_the_site", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_please_select_the_starting_due_date() As String
            Get
                Return ResourceManager.GetString("MSG_please_select_the_starting_due_date", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_please_select_the_transaction() As String
            Get
                Return ResourceManager.GetString("MSG_please_select_the_transaction", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_please_select_valid_account_types() As String
            Get
                Return ResourceManager.GetString("MSG_please_select_valid_account_types", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_please_select_valid_date_to_callback() As String
            Get
                Return ResourceManager.GetString("MSG_please_select_valid_date_to_callback", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_please_set_the_cost_for_selected_items() As String
            Get
                Return ResourceManager.GetString("MSG_please_set_the_cost_for_selected_items", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_please_setup_a_call_result_with_the_prospect_status_sold_to_continue_with_the_sale() As String
            Get
                Return ResourceManager.GetString("MSG_please_setup_a_call_result_with_the_prospect_status_sold_to_continue_with_the_sa" & _
                        "le", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_please_setup_customers_email_address_to_send_the_invoice() As String
            Get
                Return ResourceManager.GetString("MSG_please_setup_customers_email_address_to_send_the_invoice", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_please_setup_marketing_data_export_starting_date() As String
            Get
                Return ResourceManager.GetString("MSG_please_setup_marketing_data_export_starting_date", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_please_setup_marketing_supplier_and_ebusiness_process() As String
            Get
                Return ResourceManager.GetString("MSG_please_setup_marketing_supplier_and_ebusiness_process", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_please_specify_a_location() As String
            Get
                Return ResourceManager.GetString("MSG_please_specify_a_location", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_please_supply_credentials() As String
            Get
                Return ResourceManager.GetString("MSG_please_supply_credentials", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_please_use_maximum_of__lines_for_a_note() As String
            Get
                Return ResourceManager.GetString("MSG_please_use_maximum_of__lines_for_a_note", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_plese_enter_starting_trackable_number() As String
            Get
                Return ResourceManager.GetString("MSG_plese_enter_starting_trackable_number", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_plese_select_a_product_to_check_availability() As String
            Get
                Return ResourceManager.GetString("MSG_plese_select_a_product_to_check_availability", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_post_code_service_url_is_missing() As String
            Get
                Return ResourceManager.GetString("MSG_post_code_service_url_is_missing", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_price_protection_period_is_overlaping_existing_price_protections() As String
            Get
                Return ResourceManager.GetString("MSG_price_protection_period_is_overlaping_existing_price_protections", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_printing_process_generated_an_error() As String
            Get
                Return ResourceManager.GetString("MSG_printing_process_generated_an_error", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_printingemailing_process_generated_an_error() As String
            Get
                Return ResourceManager.GetString("MSG_printingemailing_process_generated_an_error", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_process_was_not_completed_successfully() As String
            Get
                Return ResourceManager.GetString("MSG_process_was_not_completed_successfully", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_processed_prospects_are_already_exists_in_previous_list() As String
            Get
                Return ResourceManager.GetString("MSG_processed_prospects_are_already_exists_in_previous_list", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_product_category_commission_structure_is_not_available_for_the_selected_effective_date_updation_() As String
            Get
                Return ResourceManager.GetString("MSG_product_category_commission_structure_is_not_available_for_the_selected_effective" & _
                        "_date_updation_", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_product_class_and_category_should_be_filled_to_select_the_product() As String
            Get
                Return ResourceManager.GetString("MSG_product_class_and_category_should_be_filled_to_select_the_product", resourceCulture)
            End Get
        End Property
    End Class
End Namespace
