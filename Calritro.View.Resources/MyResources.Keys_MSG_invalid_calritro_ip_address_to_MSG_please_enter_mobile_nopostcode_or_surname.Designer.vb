Namespace My.Resources

    Partial Public Class MyResources

        Public Shared ReadOnly Property MSG_invalid_calritro_ip_address() As String
            Get
                Return ResourceManager.GetString("MSG_invalid_calritro_ip_address", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_invalid_searching_criteria() As String
            Get
                Return ResourceManager.GetString("MSG_invalid_searching_criteria", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_invalid_supplier() As String
            Get
                Return ResourceManager.GetString("MSG_invalid_supplier", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_invoice_cannot_be_print() As String
            Get
                Return ResourceManager.GetString("MSG_invoice_cannot_be_print", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_invoice_date_cannot_be_a_future_date() As String
            Get
                Return ResourceManager.GetString("MSG_invoice_date_cannot_be_a_future_date", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_invoice_date_cannot_be_earlier_than_the_last_statement_date() As String
            Get
                Return ResourceManager.GetString("MSG_invoice_date_cannot_be_earlier_than_the_last_statement_date", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_invoice_date_successfully_updated() As String
            Get
                Return ResourceManager.GetString("MSG_invoice_date_successfully_updated", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_invoice_printing_failed() As String
            Get
                Return ResourceManager.GetString("MSG_invoice_printing_failed", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_invoice_reference_cannot_be_blank() As String
            Get
                Return ResourceManager.GetString("MSG_invoice_reference_cannot_be_blank", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_invoice_sending_failed() As String
            Get
                Return ResourceManager.GetString("MSG_invoice_sending_failed", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_it_appears_that_excel_is_not_installed_on_this_machine() As String
            Get
                Return ResourceManager.GetString("MSG_it_appears_that_excel_is_not_installed_on_this_machine", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_item_already_exist() As String
            Get
                Return ResourceManager.GetString("MSG_item_already_exist", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_item_already_received() As String
            Get
                Return ResourceManager.GetString("MSG_item_already_received", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_item_cannot_be_found_in_the_despatch_list() As String
            Get
                Return ResourceManager.GetString("MSG_item_cannot_be_found_in_the_despatch_list", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_item_cannot_be_found_in_the_despath_list() As String
            Get
                Return ResourceManager.GetString("MSG_item_cannot_be_found_in_the_despath_list", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_item_despatched_successfully() As String
            Get
                Return ResourceManager.GetString("MSG_item_despatched_successfully", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_item_undodespatched_successfully() As String
            Get
                Return ResourceManager.GetString("MSG_item_undodespatched_successfully", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_items() As String
            Get
                Return ResourceManager.GetString("MSG_items", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_items_already_returned_to_supplier_cannot_be_canceled() As String
            Get
                Return ResourceManager.GetString("MSG_items_already_returned_to_supplier_cannot_be_canceled", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_label_qty_cannot_be_zero() As String
            Get
                Return ResourceManager.GetString("MSG_label_qty_cannot_be_zero", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_last_account_statement_print_date_is() As String
            Get
                Return ResourceManager.GetString("MSG_last_account_statement_print_date_is", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_last_account_statment_print_date_is() As String
            Get
                Return ResourceManager.GetString("MSG_last_account_statment_print_date_is", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_lisence_updated() As String
            Get
                Return ResourceManager.GetString("MSG_lisence_updated", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_marketing_supplier_and_ebusiness_process_not_setup_correctly() As String
            Get
                Return ResourceManager.GetString("MSG_marketing_supplier_and_ebusiness_process_not_setup_correctly", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_matching_amount_of() As String
            Get
                Return ResourceManager.GetString("MSG_matching_amount_of", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_max_length_not_in_correct_format() As String
            Get
                Return ResourceManager.GetString("MSG_max_length_not_in_correct_format", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_message_should_not_exceed__characters() As String
            Get
                Return ResourceManager.GetString("MSG_message_should_not_exceed__characters", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_minimun_refresh_time_is_two_minutes() As String
            Get
                Return ResourceManager.GetString("MSG_minimun_refresh_time_is_two_minutes", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_multiple_address_matches_found_select_the_correct_current_address_to_proceed() As String
            Get
                Return ResourceManager.GetString("MSG_multiple_address_matches_found_select_the_correct_current_address_to_proceed", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_multiple_address_matches_found_select_the_correct_previous_address_to_proceed() As String
            Get
                Return ResourceManager.GetString("MSG_multiple_address_matches_found_select_the_correct_previous_address_to_proceed", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_multiple_connections_are_not_possible() As String
            Get
                Return ResourceManager.GetString("MSG_multiple_connections_are_not_possible", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_name_cannot_be_blank() As String
            Get
                Return ResourceManager.GetString("MSG_name_cannot_be_blank", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_name_is_required_please_enter_a_name() As String
            Get
                Return ResourceManager.GetString("MSG_name_is_required_please_enter_a_name", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_names_cannot_be_blank() As String
            Get
                Return ResourceManager.GetString("MSG_names_cannot_be_blank", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_networks() As String
            Get
                Return ResourceManager.GetString("MSG_networks", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_networks_tried_to_delete_has_been_used_cannot_delete() As String
            Get
                Return ResourceManager.GetString("MSG_networks_tried_to_delete_has_been_used_cannot_delete", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_no_active_channels_for_selected_site() As String
            Get
                Return ResourceManager.GetString("MSG_no_active_channels_for_selected_site", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_no_changes_found_to_save() As String
            Get
                Return ResourceManager.GetString("MSG_no_changes_found_to_save", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_no_changes_to_save() As String
            Get
                Return ResourceManager.GetString("MSG_no_changes_to_save", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_no_connections_found_to_connect() As String
            Get
                Return ResourceManager.GetString("MSG_no_connections_found_to_connect", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_no_connections_selected() As String
            Get
                Return ResourceManager.GetString("MSG_no_connections_selected", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_no_current_cashcheque_amount_available_for_banking() As String
            Get
                Return ResourceManager.GetString("MSG_no_current_cashcheque_amount_available_for_banking", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_no_data_available_to_export() As String
            Get
                Return ResourceManager.GetString("MSG_no_data_available_to_export", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_no_data_found_to_copy() As String
            Get
                Return ResourceManager.GetString("MSG_no_data_found_to_copy", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_no_data_to_export() As String
            Get
                Return ResourceManager.GetString("MSG_no_data_to_export", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_no_dealers_found_to_preview() As String
            Get
                Return ResourceManager.GetString("MSG_no_dealers_found_to_preview", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_no_despatch_selected() As String
            Get
                Return ResourceManager.GetString("MSG_no_despatch_selected", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_no_despatches_selected() As String
            Get
                Return ResourceManager.GetString("MSG_no_despatches_selected", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_no_discrepancies_generated_from_this_stock_take() As String
            Get
                Return ResourceManager.GetString("MSG_no_discrepancies_generated_from_this_stock_take", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_no_fields_are_selected() As String
            Get
                Return ResourceManager.GetString("MSG_no_fields_are_selected", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_no_file_attached() As String
            Get
                Return ResourceManager.GetString("MSG_no_file_attached", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_no_filter_fields_have_been_configured_for_this_section() As String
            Get
                Return ResourceManager.GetString("MSG_no_filter_fields_have_been_configured_for_this_section", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_no_insurance_record_found_in_this_sale_order() As String
            Get
                Return ResourceManager.GetString("MSG_no_insurance_record_found_in_this_sale_order", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_no_invoice_found_for_print_labels() As String
            Get
                Return ResourceManager.GetString("MSG_no_invoice_found_for_print_labels", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_no_invoice_selected() As String
            Get
                Return ResourceManager.GetString("MSG_no_invoice_selected", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_no_item_found_to_despatch_with_this_batch() As String
            Get
                Return ResourceManager.GetString("MSG_no_item_found_to_despatch_with_this_batch", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_no_items_selected() As String
            Get
                Return ResourceManager.GetString("MSG_no_items_selected", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_no_lead_records_found_to_validate() As String
            Get
                Return ResourceManager.GetString("MSG_no_lead_records_found_to_validate", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_no_locations_available_for_selected_site() As String
            Get
                Return ResourceManager.GetString("MSG_no_locations_available_for_selected_site", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_no_matching_records_found() As String
            Get
                Return ResourceManager.GetString("MSG_no_matching_records_found", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_no_orders_selected() As String
            Get
                Return ResourceManager.GetString("MSG_no_orders_selected", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_no_permission_to_reject_this_po() As String
            Get
                Return ResourceManager.GetString("MSG_no_permission_to_reject_this_po", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_no_permission_to_view_this_sale_order() As String
            Get
                Return ResourceManager.GetString("MSG_no_permission_to_view_this_sale_order", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_no_pick_list_selected() As String
            Get
                Return ResourceManager.GetString("MSG_no_pick_list_selected", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_no_po_selected() As String
            Get
                Return ResourceManager.GetString("MSG_no_po_selected", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_no_proper_rights_to_continue_with_marketing_campaign() As String
            Get
                Return ResourceManager.GetString("MSG_no_proper_rights_to_continue_with_marketing_campaign", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_no_prospects_found_to_be_copied() As String
            Get
                Return ResourceManager.GetString("MSG_no_prospects_found_to_be_copied", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_no_prospects_selected_to_return() As String
            Get
                Return ResourceManager.GetString("MSG_no_prospects_selected_to_return", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_no_prospects_to_be_viewed() As String
            Get
                Return ResourceManager.GetString("MSG_no_prospects_to_be_viewed", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_no_record_found() As String
            Get
                Return ResourceManager.GetString("MSG_no_record_found", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_no_records_available_for_the_selected_post_code() As String
            Get
                Return ResourceManager.GetString("MSG_no_records_available_for_the_selected_post_code", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_no_records_found_for_given_criteria() As String
            Get
                Return ResourceManager.GetString("MSG_no_records_found_for_given_criteria", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_no_records_found_for_the_selected_criteria() As String
            Get
                Return ResourceManager.GetString("MSG_no_records_found_for_the_selected_criteria", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_no_records_found_for_the_selected_period() As String
            Get
                Return ResourceManager.GetString("MSG_no_records_found_for_the_selected_period", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_no_records_found_to_mail() As String
            Get
                Return ResourceManager.GetString("MSG_no_records_found_to_mail", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_no_records_selected_to_mail() As String
            Get
                Return ResourceManager.GetString("MSG_no_records_selected_to_mail", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_no_records_to_be_exported() As String
            Get
                Return ResourceManager.GetString("MSG_no_records_to_be_exported", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_no_records_to_import() As String
            Get
                Return ResourceManager.GetString("MSG_no_records_to_import", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_no_sale_order_selected() As String
            Get
                Return ResourceManager.GetString("MSG_no_sale_order_selected", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_no_sale_orders_selected() As String
            Get
                Return ResourceManager.GetString("MSG_no_sale_orders_selected", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_no_search_result_found() As String
            Get
                Return ResourceManager.GetString("MSG_no_search_result_found", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_no_search_result_to_be_viewed() As String
            Get
                Return ResourceManager.GetString("MSG_no_search_result_to_be_viewed", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_no_search_results_to_be_viewed() As String
            Get
                Return ResourceManager.GetString("MSG_no_search_results_to_be_viewed", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_no_selected_items() As String
            Get
                Return ResourceManager.GetString("MSG_no_selected_items", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_no_selected_product_found_to_update() As String
            Get
                Return ResourceManager.GetString("MSG_no_selected_product_found_to_update", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_no_trackable_item_found() As String
            Get
                Return ResourceManager.GetString("MSG_no_trackable_item_found", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_oldest_transaction_date_is() As String
            Get
                Return ResourceManager.GetString("MSG_oldest_transaction_date_is", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_once_data_is_imported_using_this_validation_rule_you_will_not_be_able_to_undo_import_do_you_want() As String
            Get
                Return ResourceManager.GetString("MSG_once_data_is_imported_using_this_validation_rule_you_will_not_be_able_to_undo_import_do_you_want", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_once_finalised_you_cannot_make_changes_to_this_grn() As String
            Get
                Return ResourceManager.GetString("MSG_once_finalised_you_cannot_make_changes_to_this_grn", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_one_more_prospects_selected_have_already_been_processed_you_cannot_remove_them_from_the_campaign() As String
            Get
                Return ResourceManager.GetString("MSG_one_more_prospects_selected_have_already_been_processed_you_cannot_remove_them_from_" & _
                        "the_campaign", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_one_or_more_binbulk_barcodes_already_exists() As String
            Get
                Return ResourceManager.GetString("MSG_one_or_more_binbulk_barcodes_already_exists", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_one_or_more_binbulk_names_already_exists() As String
            Get
                Return ResourceManager.GetString("MSG_one_or_more_binbulk_names_already_exists", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_one_or_more_call_result_names_already_exists() As String
            Get
                Return ResourceManager.GetString("MSG_one_or_more_call_result_names_already_exists", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_one_or_more_campaign_category_names_already_exists() As String
            Get
                Return ResourceManager.GetString("MSG_one_or_more_campaign_category_names_already_exists", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_one_or_more_dates_entered_are_invalid_or_less_than_despatch_date() As String
            Get
                Return ResourceManager.GetString("MSG_one_or_more_dates_entered_are_invalid_or_less_than_despatch_date", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_one_or_more_items_you_have_selected_belong_to_another_site() As String
            Get
                Return ResourceManager.GetString("MSG_one_or_more_items_you_have_selected_belong_to_another_site", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_one_or_more_lead_source_names_already_exists() As String
            Get
                Return ResourceManager.GetString("MSG_one_or_more_lead_source_names_already_exists", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_one_or_more_sale_source_names_already_exists() As String
            Get
                Return ResourceManager.GetString("MSG_one_or_more_sale_source_names_already_exists", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_one_or_more_uru_profile_rules_already_exists() As String
            Get
                Return ResourceManager.GetString("MSG_one_or_more_uru_profile_rules_already_exists", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_only() As String
            Get
                Return ResourceManager.GetString("MSG_only", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_only_completed_invoices_are_sent_to_the_printer() As String
            Get
                Return ResourceManager.GetString("MSG_only_completed_invoices_are_sent_to_the_printer", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_only_completed_invoices_with_email_address_are_considered_for_email() As String
            Get
                Return ResourceManager.GetString("MSG_only_completed_invoices_with_email_address_are_considered_for_email", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_only_completed_purchase_orders_can_be_received() As String
            Get
                Return ResourceManager.GetString("MSG_only_completed_purchase_orders_can_be_received", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_only_one_instance_of_this_application_is_allowed() As String
            Get
                Return ResourceManager.GetString("MSG_only_one_instance_of_this_application_is_allowed", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_only_paid_commissions_can_be_clawed_back() As String
            Get
                Return ResourceManager.GetString("MSG_only_paid_commissions_can_be_clawed_back", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_outgoing_mail_server_is_not_provided() As String
            Get
                Return ResourceManager.GetString("MSG_outgoing_mail_server_is_not_provided", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_parameter_name_is_required_please_enter_a_parameter_name() As String
            Get
                Return ResourceManager.GetString("MSG_parameter_name_is_required_please_enter_a_parameter_name", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_parameter_type_is_required_please_select_a_parameter_type() As String
            Get
                Return ResourceManager.GetString("MSG_parameter_type_is_required_please_select_a_parameter_type", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_password_and_confirm_password_is_not_correct() As String
            Get
                Return ResourceManager.GetString("MSG_password_and_confirm_password_is_not_correct", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_password_cannot_be_blank() As String
            Get
                Return ResourceManager.GetString("MSG_password_cannot_be_blank", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_payment_amount_cannot_be_zero() As String
            Get
                Return ResourceManager.GetString("MSG_payment_amount_cannot_be_zero", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_payment_date_cannot_be_earlier_than_the_last_statement_date() As String
            Get
                Return ResourceManager.GetString("MSG_payment_date_cannot_be_earlier_than_the_last_statement_date", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_payment_date_is_earlier_than_the_last_account_statement_date_of_following_dealers_and_cannot_cre() As String
            Get
                Return ResourceManager.GetString("MSG_payment_date_is_earlier_than_the_last_account_statement_date_of_following_dealers_and_cannot_cre", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_payment_days_cannot_be_empty() As String
            Get
                Return ResourceManager.GetString("MSG_payment_days_cannot_be_empty", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_payment_days_cannot_be_negative() As String
            Get
                Return ResourceManager.GetString("MSG_payment_days_cannot_be_negative", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_payment_days_cannot_contain_decimal_places() As String
            Get
                Return ResourceManager.GetString("MSG_payment_days_cannot_contain_decimal_places", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_payment_days_length_is_too_long() As String
            Get
                Return ResourceManager.GetString("MSG_payment_days_length_is_too_long", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_payment_days_must_be_a_number() As String
            Get
                Return ResourceManager.GetString("MSG_payment_days_must_be_a_number", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_payment_information_saved_in_to() As String
            Get
                Return ResourceManager.GetString("MSG_payment_information_saved_in_to", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_payment_term_deleted_successfully() As String
            Get
                Return ResourceManager.GetString("MSG_payment_term_deleted_successfully", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_period_must_be_specified() As String
            Get
                Return ResourceManager.GetString("MSG_period_must_be_specified", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_please_add_valid_connection_volumebonus_combinations() As String
            Get
                Return ResourceManager.GetString("MSG_please_add_valid_connection_volumebonus_combinations", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_please_browse_a_audio_clip() As String
            Get
                Return ResourceManager.GetString("MSG_please_browse_a_audio_clip", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_please_browse_a_document() As String
            Get
                Return ResourceManager.GetString("MSG_please_browse_a_document", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_please_check_your_login_information() As String
            Get
                Return ResourceManager.GetString("MSG_please_check_your_login_information", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_please_close() As String
            Get
                Return ResourceManager.GetString("MSG_please_close", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_please_commit_the_row_before_you_attached() As String
            Get
                Return ResourceManager.GetString("MSG_please_commit_the_row_before_you_attached", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_please_complete_credit_check_for_all_connection() As String
            Get
                Return ResourceManager.GetString("MSG_please_complete_credit_check_for_all_connection", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_please_complete_cv_avs_check_for_the_customer() As String
            Get
                Return ResourceManager.GetString("MSG_please_complete_cv_avs_check_for_the_customer", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_please_complete_proof_for_all_connection() As String
            Get
                Return ResourceManager.GetString("MSG_please_complete_proof_for_all_connection", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_please_confirm_posting_bacs_payments_to_selected_dealers() As String
            Get
                Return ResourceManager.GetString("MSG_please_confirm_posting_bacs_payments_to_selected_dealers", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_please_confirm_the_password() As String
            Get
                Return ResourceManager.GetString("MSG_please_confirm_the_password", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_please_define_supplier_product_code_column() As String
            Get
                Return ResourceManager.GetString("MSG_please_define_supplier_product_code_column", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_please_enter() As String
            Get
                Return ResourceManager.GetString("MSG_please_enter", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_please_enter_a_bbm_code_to_continue() As String
            Get
                Return ResourceManager.GetString("MSG_please_enter_a_bbm_code_to_continue", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_please_enter_a_bin_name_first() As String
            Get
                Return ResourceManager.GetString("MSG_please_enter_a_bin_name_first", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_please_enter_a_bulk_name_first() As String
            Get
                Return ResourceManager.GetString("MSG_please_enter_a_bulk_name_first", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_please_enter_a_card_name_to_continue() As String
            Get
                Return ResourceManager.GetString("MSG_please_enter_a_card_name_to_continue", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_please_enter_a_card_no_to_continue() As String
            Get
                Return ResourceManager.GetString("MSG_please_enter_a_card_no_to_continue", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_please_enter_a_card_number_to_continue() As String
            Get
                Return ResourceManager.GetString("MSG_please_enter_a_card_number_to_continue", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_please_enter_a_configuration_name_to_save() As String
            Get
                Return ResourceManager.GetString("MSG_please_enter_a_configuration_name_to_save", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_please_enter_a_cutoff_date_or_date_period() As String
            Get
                Return ResourceManager.GetString("MSG_please_enter_a_cutoff_date_or_date_period", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_please_enter_a_data_in_numeric_format() As String
            Get
                Return ResourceManager.GetString("MSG_please_enter_a_data_in_numeric_format", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_please_enter_a_number_for_last_character() As String
            Get
                Return ResourceManager.GetString("MSG_please_enter_a_number_for_last_character", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_please_enter_a_numeric_value() As String
            Get
                Return ResourceManager.GetString("MSG_please_enter_a_numeric_value", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_please_enter_a_valid_amount() As String
            Get
                Return ResourceManager.GetString("MSG_please_enter_a_valid_amount", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_please_enter_a_valid_card_number() As String
            Get
                Return ResourceManager.GetString("MSG_please_enter_a_valid_card_number", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_please_enter_a_valid_cheque_number() As String
            Get
                Return ResourceManager.GetString("MSG_please_enter_a_valid_cheque_number", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_please_enter_a_valid_com_port_to_direct_printer() As String
            Get
                Return ResourceManager.GetString("MSG_please_enter_a_valid_com_port_to_direct_printer", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_please_enter_a_valid_date() As String
            Get
                Return ResourceManager.GetString("MSG_please_enter_a_valid_date", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_please_enter_a_valid_date_range() As String
            Get
                Return ResourceManager.GetString("MSG_please_enter_a_valid_date_range", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_please_enter_a_valid_duration() As String
            Get
                Return ResourceManager.GetString("MSG_please_enter_a_valid_duration", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_please_enter_a_valid_interval() As String
            Get
                Return ResourceManager.GetString("MSG_please_enter_a_valid_interval", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_please_enter_a_valid_quantity() As String
            Get
                Return ResourceManager.GetString("MSG_please_enter_a_valid_quantity", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_please_enter_a_valid_quantity_to_transfer() As String
            Get
                Return ResourceManager.GetString("MSG_please_enter_a_valid_quantity_to_transfer", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_please_enter_a_valid_value() As String
            Get
                Return ResourceManager.GetString("MSG_please_enter_a_valid_value", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_please_enter_a_value_for_bulk_name() As String
            Get
                Return ResourceManager.GetString("MSG_please_enter_a_value_for_bulk_name", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_please_enter_accelerator_type() As String
            Get
                Return ResourceManager.GetString("MSG_please_enter_accelerator_type", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_please_enter_account_code_to_continue() As String
            Get
                Return ResourceManager.GetString("MSG_please_enter_account_code_to_continue", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_please_enter_account_holders_name_to_continue() As String
            Get
                Return ResourceManager.GetString("MSG_please_enter_account_holders_name_to_continue", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_please_enter_address() As String
            Get
                Return ResourceManager.GetString("MSG_please_enter_address", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_please_enter_address_line() As String
            Get
                Return ResourceManager.GetString("MSG_please_enter_address_line", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_please_enter_an_amount_to_continue() As String
            Get
                Return ResourceManager.GetString("MSG_please_enter_an_amount_to_continue", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_please_enter_cheque_number_to_continue() As String
            Get
                Return ResourceManager.GetString("MSG_please_enter_cheque_number_to_continue", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_please_enter_city() As String
            Get
                Return ResourceManager.GetString("MSG_please_enter_city", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_please_enter_comments() As String
            Get
                Return ResourceManager.GetString("MSG_please_enter_comments", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_please_enter_communication_data() As String
            Get
                Return ResourceManager.GetString("MSG_please_enter_communication_data", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_please_enter_communication_type() As String
            Get
                Return ResourceManager.GetString("MSG_please_enter_communication_type", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_please_enter_conversation_date() As String
            Get
                Return ResourceManager.GetString("MSG_please_enter_conversation_date", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_please_enter_correct_date_period() As String
            Get
                Return ResourceManager.GetString("MSG_please_enter_correct_date_period", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_please_enter_data_in_numeric_format() As String
            Get
                Return ResourceManager.GetString("MSG_please_enter_data_in_numeric_format", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_please_enter_discount() As String
            Get
                Return ResourceManager.GetString("MSG_please_enter_discount", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_please_enter_duration() As String
            Get
                Return ResourceManager.GetString("MSG_please_enter_duration", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_please_enter_effective_date() As String
            Get
                Return ResourceManager.GetString("MSG_please_enter_effective_date", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_please_enter_email() As String
            Get
                Return ResourceManager.GetString("MSG_please_enter_email", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_please_enter_exchange_rate() As String
            Get
                Return ResourceManager.GetString("MSG_please_enter_exchange_rate", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_please_enter_expiry_date() As String
            Get
                Return ResourceManager.GetString("MSG_please_enter_expiry_date", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_please_enter_internal_note() As String
            Get
                Return ResourceManager.GetString("MSG_please_enter_internal_note", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_please_enter_last_name() As String
            Get
                Return ResourceManager.GetString("MSG_please_enter_last_name", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_please_enter_mobile_nopostcode_or_surname() As String
            Get
                Return ResourceManager.GetString("MSG_please_enter_mobile_nopostcode_or_surname", resourceCulture)
            End Get
        End Property

    End Class

End Namespace
