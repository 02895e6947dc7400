Namespace My.Resources

    Partial Public Class MyResources

        Public Shared ReadOnly Property MSG_cannot_reject_more_than_received_quantity() As String
            Get
                Return ResourceManager.GetString("MSG_cannot_reject_more_than_received_quantity", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_cannot_save() As String
            Get
                Return ResourceManager.GetString("MSG_cannot_save", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_cannot_select_this_dealer_since_the_selected_dealer_has_a_different_currency_than_the_dealer_alr() As String
            Get
                Return ResourceManager.GetString("MSG_cannot_select_this_dealer_since_the_selected_dealer_has_a_different_currency_than_the_dealer_alr", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_cannot_set_element_type() As String
            Get
                Return ResourceManager.GetString("MSG_cannot_set_element_type", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_cannot_undo_allocatepick_listsale_order_has_incompleted_despatch_notes() As String
            Get
                Return ResourceManager.GetString("MSG_cannot_undo_allocatepick_listsale_order_has_incompleted_despatch_notes", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_cannot_undo_allocatesale_order_has_incompleted_despatch_notes() As String
            Get
                Return ResourceManager.GetString("MSG_cannot_undo_allocatesale_order_has_incompleted_despatch_notes", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_cannot_undo_despatch_more_than_the_despatched_quantity() As String
            Get
                Return ResourceManager.GetString("MSG_cannot_undo_despatch_more_than_the_despatched_quantity", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_cannot_undo_disregard_items_which_are_not_disregarded_in_this_grn() As String
            Get
                Return ResourceManager.GetString("MSG_cannot_undo_disregard_items_which_are_not_disregarded_in_this_grn", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_cannot_undo_receive_items_which_are_not_received_in_this_grn() As String
            Get
                Return ResourceManager.GetString("MSG_cannot_undo_receive_items_which_are_not_received_in_this_grn", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_cannot_undo_reject_items_more_than_rejected_in_this_grn() As String
            Get
                Return ResourceManager.GetString("MSG_cannot_undo_reject_items_more_than_rejected_in_this_grn", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_cannot_undo_reject_items_which_are_not_rejected_in_this_grn() As String
            Get
                Return ResourceManager.GetString("MSG_cannot_undo_reject_items_which_are_not_rejected_in_this_grn", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_cant_remove_this_item() As String
            Get
                Return ResourceManager.GetString("MSG_cant_remove_this_item", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_card_no_cannot_be_less_than__characters() As String
            Get
                Return ResourceManager.GetString("MSG_card_no_cannot_be_less_than__characters", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_changes_applied() As String
            Get
                Return ResourceManager.GetString("MSG_changes_applied", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_changes_are_not_allowed_for() As String
            Get
                Return ResourceManager.GetString("MSG_changes_are_not_allowed_for", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_changes_saved_successfully() As String
            Get
                Return ResourceManager.GetString("MSG_changes_saved_successfully", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_changing_the_services_will_automatically_cancel_the_current_network_registration() As String
            Get
                Return ResourceManager.GetString("MSG_changing_the_services_will_automatically_cancel_the_current_network_registration", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_command_name_already_exists() As String
            Get
                Return ResourceManager.GetString("MSG_command_name_already_exists", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_commission_reference_is_mandatory_for_dealer_connection() As String
            Get
                Return ResourceManager.GetString("MSG_commission_reference_is_mandatory_for_dealer_connection", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_commission_statement_reversed_successfully() As String
            Get
                Return ResourceManager.GetString("MSG_commission_statement_reversed_successfully", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_commission_structure_is_changed_for_the_selected_effective_date_please_enter_the_commission_valu() As String
            Get
                Return ResourceManager.GetString("MSG_commission_structure_is_changed_for_the_selected_effective_date_please_enter_the_commission_valu", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_commission_structure_is_not_available_for_this_product_cannot_update() As String
            Get
                Return ResourceManager.GetString("MSG_commission_structure_is_not_available_for_this_product_cannot_update", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_commission_structure_is_not_defined() As String
            Get
                Return ResourceManager.GetString("MSG_commission_structure_is_not_defined", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_complete_process_was_not_completed_successfully() As String
            Get
                Return ResourceManager.GetString("MSG_complete_process_was_not_completed_successfully", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_configuration_saved_successfully() As String
            Get
                Return ResourceManager.GetString("MSG_configuration_saved_successfully", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_connection_bonus_can_not_be_empty() As String
            Get
                Return ResourceManager.GetString("MSG_connection_bonus_can_not_be_empty", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_connection_should_be_connected_before_returning() As String
            Get
                Return ResourceManager.GetString("MSG_connection_should_be_connected_before_returning", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_connection_volume_can_not_be_duplicated_in_same_group() As String
            Get
                Return ResourceManager.GetString("MSG_connection_volume_can_not_be_duplicated_in_same_group", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_connection_volume_can_not_be_empty() As String
            Get
                Return ResourceManager.GetString("MSG_connection_volume_can_not_be_empty", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_connections_you_have_selected_does_not_have_supplier_product_codes_definedtherefore_cannot_be_ex() As String
            Get
                Return ResourceManager.GetString("MSG_connections_you_have_selected_does_not_have_supplier_product_codes_definedtherefore_cannot_be_ex", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_couldnt_access_the_dpoint_please_try_again_later() As String
            Get
                Return ResourceManager.GetString("MSG_couldnt_access_the_dpoint_please_try_again_later", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_credit_card_has_expired() As String
            Get
                Return ResourceManager.GetString("MSG_credit_card_has_expired", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_credit_card_issue_date_is_invalid_for_its_expiry_date() As String
            Get
                Return ResourceManager.GetString("MSG_credit_card_issue_date_is_invalid_for_its_expiry_date", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_current_barcode_is_already_existing() As String
            Get
                Return ResourceManager.GetString("MSG_current_barcode_is_already_existing", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_current_bin_name_is_already_existing() As String
            Get
                Return ResourceManager.GetString("MSG_current_bin_name_is_already_existing", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_current_bulk_name_is_already_existing() As String
            Get
                Return ResourceManager.GetString("MSG_current_bulk_name_is_already_existing", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_current_call_details_have_not_been_saved_do_you_want_to_save_the_changes() As String
            Get
                Return ResourceManager.GetString("MSG_current_call_details_have_not_been_saved_do_you_want_to_save_the_changes", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_current_date_or_future_dates_cannot_be_selected() As String
            Get
                Return ResourceManager.GetString("MSG_current_date_or_future_dates_cannot_be_selected", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_customer_received_date_should_be_enterd_for_all_despatches_when_customer_delivery_status_is_set_() As String
            Get
                Return ResourceManager.GetString("MSG_customer_received_date_should_be_enterd_for_all_despatches_when_customer_delivery_status_is_set_", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_cutoff_date_is_earlier_than_or_same_as_the_last_sent_account_statement_date_of_following() As String
            Get
                Return ResourceManager.GetString("MSG_cutoff_date_is_earlier_than_or_same_as_the_last_sent_account_statement_date_of_following", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_cutoff_date_is_earlier_than_the_last_account_statement_date_of_following() As String
            Get
                Return ResourceManager.GetString("MSG_cutoff_date_is_earlier_than_the_last_account_statement_date_of_following", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_cv_issue_no_cannot_be_less_than__characters() As String
            Get
                Return ResourceManager.GetString("MSG_cv_issue_no_cannot_be_less_than__characters", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_data_error() As String
            Get
                Return ResourceManager.GetString("MSG_data_error", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_data_exported_successfully() As String
            Get
                Return ResourceManager.GetString("MSG_data_exported_successfully", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_data_not_found() As String
            Get
                Return ResourceManager.GetString("MSG_data_not_found", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_data_successfully_copied_to_the_clipboard() As String
            Get
                Return ResourceManager.GetString("MSG_data_successfully_copied_to_the_clipboard", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_deactivating_the_service_would_reduce_the_deposit_amount_required_during_activation() As String
            Get
                Return ResourceManager.GetString("MSG_deactivating_the_service_would_reduce_the_deposit_amount_required_during_activation", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_dealer_payments_are_updated_upto_the_date() As String
            Get
                Return ResourceManager.GetString("MSG_dealer_payments_are_updated_upto_the_date", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_deleted_items_already_in_use_for_some_products_changes_cannot_be_saved() As String
            Get
                Return ResourceManager.GetString("MSG_deleted_items_already_in_use_for_some_products_changes_cannot_be_saved", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_deleted_successfully() As String
            Get
                Return ResourceManager.GetString("MSG_deleted_successfully", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_delivery_method_is_required() As String
            Get
                Return ResourceManager.GetString("MSG_delivery_method_is_required", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_delivery_status_types_cannot_be_blank() As String
            Get
                Return ResourceManager.GetString("MSG_delivery_status_types_cannot_be_blank", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_deselecting_this_option_would_result_in_the_integrated_sale_process() As String
            Get
                Return ResourceManager.GetString("MSG_deselecting_this_option_would_result_in_the_integrated_sale_process", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_despatch_data_generated_an_invalid_xml_document() As String
            Get
                Return ResourceManager.GetString("MSG_despatch_data_generated_an_invalid_xml_document", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_despatch_printing_failed() As String
            Get
                Return ResourceManager.GetString("MSG_despatch_printing_failed", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_disconnected_date_should_not_be_less_than_the_connected_date() As String
            Get
                Return ResourceManager.GetString("MSG_disconnected_date_should_not_be_less_than_the_connected_date", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_disconnection_date_should_not_be_prior_to_connected_date() As String
            Get
                Return ResourceManager.GetString("MSG_disconnection_date_should_not_be_prior_to_connected_date", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_discrepancy_generated_successfully() As String
            Get
                Return ResourceManager.GetString("MSG_discrepancy_generated_successfully", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_dispatch_note() As String
            Get
                Return ResourceManager.GetString("MSG_dispatch_note", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_disregard_is_not_allowed_for_products_which_are_not_in_purchase_order() As String
            Get
                Return ResourceManager.GetString("MSG_disregard_is_not_allowed_for_products_which_are_not_in_purchase_order", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_do_you_want_delete_this_price_protection() As String
            Get
                Return ResourceManager.GetString("MSG_do_you_want_delete_this_price_protection", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_do_you_want_to_add_negative_values() As String
            Get
                Return ResourceManager.GetString("MSG_do_you_want_to_add_negative_values", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_do_you_want_to_assign_selected_sale_orderss_to_a_site() As String
            Get
                Return ResourceManager.GetString("MSG_do_you_want_to_assign_selected_sale_orderss_to_a_site", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_do_you_want_to_authorize_a_manual_sale() As String
            Get
                Return ResourceManager.GetString("MSG_do_you_want_to_authorize_a_manual_sale", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_do_you_want_to_cancel_sale_order() As String
            Get
                Return ResourceManager.GetString("MSG_do_you_want_to_cancel_sale_order", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_do_you_want_to_cancel_the_email() As String
            Get
                Return ResourceManager.GetString("MSG_do_you_want_to_cancel_the_email", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_do_you_want_to_cancel_the_selected_purchase_orders_sent_to_the_supplier() As String
            Get
                Return ResourceManager.GetString("MSG_do_you_want_to_cancel_the_selected_purchase_orders_sent_to_the_supplier", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_do_you_want_to_cancel_this_orders() As String
            Get
                Return ResourceManager.GetString("MSG_do_you_want_to_cancel_this_orders", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_do_you_want_to_complete_reviewing_this_stock_take() As String
            Get
                Return ResourceManager.GetString("MSG_do_you_want_to_complete_reviewing_this_stock_take", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_do_you_want_to_continue_with_the_original_sim_card() As String
            Get
                Return ResourceManager.GetString("MSG_do_you_want_to_continue_with_the_original_sim_card", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_do_you_want_to_convert_this_client_to_a_corporatebb_customer() As String
            Get
                Return ResourceManager.GetString("MSG_do_you_want_to_convert_this_client_to_a_corporatebb_customer", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_do_you_want_to_delete_this_profile() As String
            Get
                Return ResourceManager.GetString("MSG_do_you_want_to_delete_this_profile", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_do_you_want_to_delete_this_record() As String
            Get
                Return ResourceManager.GetString("MSG_do_you_want_to_delete_this_record", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_do_you_want_to_disconnect_and_claw_back_this_connection() As String
            Get
                Return ResourceManager.GetString("MSG_do_you_want_to_disconnect_and_claw_back_this_connection", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_do_you_want_to_exit_without_saving() As String
            Get
                Return ResourceManager.GetString("MSG_do_you_want_to_exit_without_saving", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_do_you_want_to_mark_selected_sale_orders_as_not_sent() As String
            Get
                Return ResourceManager.GetString("MSG_do_you_want_to_mark_selected_sale_orders_as_not_sent", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_do_you_want_to_match() As String
            Get
                Return ResourceManager.GetString("MSG_do_you_want_to_match", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_do_you_want_to_match_purchase_ledger() As String
            Get
                Return ResourceManager.GetString("MSG_do_you_want_to_match_purchase_ledger", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_do_you_want_to_match_sales_ledger() As String
            Get
                Return ResourceManager.GetString("MSG_do_you_want_to_match_sales_ledger", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_do_you_want_to_permanently_change_price() As String
            Get
                Return ResourceManager.GetString("MSG_do_you_want_to_permanently_change_price", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_do_you_want_to_print_credit_note() As String
            Get
                Return ResourceManager.GetString("MSG_do_you_want_to_print_credit_note", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_do_you_want_to_remain_existing_cash_back_of_returned_items_with_new_items() As String
            Get
                Return ResourceManager.GetString("MSG_do_you_want_to_remain_existing_cash_back_of_returned_items_with_new_items", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_do_you_want_to_save() As String
            Get
                Return ResourceManager.GetString("MSG_do_you_want_to_save", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_do_you_want_to_save_changes() As String
            Get
                Return ResourceManager.GetString("MSG_do_you_want_to_save_changes", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_do_you_want_to_save_the_changes() As String
            Get
                Return ResourceManager.GetString("MSG_do_you_want_to_save_the_changes", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_do_you_want_to_save_the_connection_without_credit_check() As String
            Get
                Return ResourceManager.GetString("MSG_do_you_want_to_save_the_connection_without_credit_check", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_do_you_want_to_save_the_connection_without_getting_required_proofs() As String
            Get
                Return ResourceManager.GetString("MSG_do_you_want_to_save_the_connection_without_getting_required_proofs", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_do_you_want_to_save_the_despatch_with_the_selected_batchs_and_selected_items() As String
            Get
                Return ResourceManager.GetString("MSG_do_you_want_to_save_the_despatch_with_the_selected_batchs_and_selected_items", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_do_you_want_to_setup_report_printer_now_to_continue_printing() As String
            Get
                Return ResourceManager.GetString("MSG_do_you_want_to_setup_report_printer_now_to_continue_printing", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_do_you_want_to_suspend_selected_sale_orders_to_be_sent_to_the_supplier() As String
            Get
                Return ResourceManager.GetString("MSG_do_you_want_to_suspend_selected_sale_orders_to_be_sent_to_the_supplier", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_do_you_want_to_upadte_this_dealer_permanently() As String
            Get
                Return ResourceManager.GetString("MSG_do_you_want_to_upadte_this_dealer_permanently", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_do_you_want_to_update_cash_back_for() As String
            Get
                Return ResourceManager.GetString("MSG_do_you_want_to_update_cash_back_for", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_do_you_want_to_update_cash_back_payment_term_changes_permanently() As String
            Get
                Return ResourceManager.GetString("MSG_do_you_want_to_update_cash_back_payment_term_changes_permanently", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_do_you_want_to_update_cash_back_permanently() As String
            Get
                Return ResourceManager.GetString("MSG_do_you_want_to_update_cash_back_permanently", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_do_you_want_to_update_commission_for() As String
            Get
                Return ResourceManager.GetString("MSG_do_you_want_to_update_commission_for", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_do_you_want_to_update_cost_changes_permanently() As String
            Get
                Return ResourceManager.GetString("MSG_do_you_want_to_update_cost_changes_permanently", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_do_you_want_to_update_price_changes_permanently() As String
            Get
                Return ResourceManager.GetString("MSG_do_you_want_to_update_price_changes_permanently", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_do_you_want_to_update_price_for() As String
            Get
                Return ResourceManager.GetString("MSG_do_you_want_to_update_price_for", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_do_you_want_to_update_staff_commission_for() As String
            Get
                Return ResourceManager.GetString("MSG_do_you_want_to_update_staff_commission_for", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_do_you_want_to_update_these_supplier_codes_permanently() As String
            Get
                Return ResourceManager.GetString("MSG_do_you_want_to_update_these_supplier_codes_permanently", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_do_you_want_to_view_the_supplier_return_order() As String
            Get
                Return ResourceManager.GetString("MSG_do_you_want_to_view_the_supplier_return_order", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_do_you_wish_to_create_as_a_corporate_customer() As String
            Get
                Return ResourceManager.GetString("MSG_do_you_wish_to_create_as_a_corporate_customer", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_do_you_wish_to_return_this_to_in_stock() As String
            Get
                Return ResourceManager.GetString("MSG_do_you_wish_to_return_this_to_in_stock", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_duplicate_parameter_names_found() As String
            Get
                Return ResourceManager.GetString("MSG_duplicate_parameter_names_found", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_duplicate_protection_entry() As String
            Get
                Return ResourceManager.GetString("MSG_duplicate_protection_entry", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_duration_cannot_be_zero() As String
            Get
                Return ResourceManager.GetString("MSG_duration_cannot_be_zero", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_ebusiness_process_not_set() As String
            Get
                Return ResourceManager.GetString("MSG_ebusiness_process_not_set", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_effective_date_cannot_be_blank() As String
            Get
                Return ResourceManager.GetString("MSG_effective_date_cannot_be_blank", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_effective_date_cannot_be_set_prior_to_connection_date() As String
            Get
                Return ResourceManager.GetString("MSG_effective_date_cannot_be_set_prior_to_connection_date", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_effective_date_must_be_today_or_a_future_date() As String
            Get
                Return ResourceManager.GetString("MSG_effective_date_must_be_today_or_a_future_date", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_effective_date_must_be_today_or_a_future_date_set_the_effective_date_first() As String
            Get
                Return ResourceManager.GetString("MSG_effective_date_must_be_today_or_a_future_date_set_the_effective_date_first", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_email_has_been_successfully_sent() As String
            Get
                Return ResourceManager.GetString("MSG_email_has_been_successfully_sent", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_email_sender_is_not_provided() As String
            Get
                Return ResourceManager.GetString("MSG_email_sender_is_not_provided", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_emailing_process_generated_an_error() As String
            Get
                Return ResourceManager.GetString("MSG_emailing_process_generated_an_error", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_ending_due_date_cannot_be_less_than_the_starting_due_date() As String
            Get
                Return ResourceManager.GetString("MSG_ending_due_date_cannot_be_less_than_the_starting_due_date", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_entered_amount_exceeds_the_outstanding_amount() As String
            Get
                Return ResourceManager.GetString("MSG_entered_amount_exceeds_the_outstanding_amount", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_entered_value_for() As String
            Get
                Return ResourceManager.GetString("MSG_entered_value_for", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_error_occured_while_creating_the_file() As String
            Get
                Return ResourceManager.GetString("MSG_error_occured_while_creating_the_file", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_error_occured_while_exporting_data() As String
            Get
                Return ResourceManager.GetString("MSG_error_occured_while_exporting_data", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_error_occured_while_getting_data() As String
            Get
                Return ResourceManager.GetString("MSG_error_occured_while_getting_data", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_error_occured_while_importing() As String
            Get
                Return ResourceManager.GetString("MSG_error_occured_while_importing", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_error_occured_while_retrieving_data() As String
            Get
                Return ResourceManager.GetString("MSG_error_occured_while_retrieving_data", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_error_occured_while_saving() As String
            Get
                Return ResourceManager.GetString("MSG_error_occured_while_saving", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_error_occured_while_setting_parameters() As String
            Get
                Return ResourceManager.GetString("MSG_error_occured_while_setting_parameters", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_errors_deleted_successfully() As String
            Get
                Return ResourceManager.GetString("MSG_errors_deleted_successfully", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_etopup_voucher_printing_failed() As String
            Get
                Return ResourceManager.GetString("MSG_etopup_voucher_printing_failed", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_exchange_not_allowed_for_this_item() As String
            Get
                Return ResourceManager.GetString("MSG_exchange_not_allowed_for_this_item", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_exchange_period_exceeded() As String
            Get
                Return ResourceManager.GetString("MSG_exchange_period_exceeded", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_exchange_rate_must_be_greater_than_zero() As String
            Get
                Return ResourceManager.GetString("MSG_exchange_rate_must_be_greater_than_zero", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_exchange_rate_unable_to_set_as_zero() As String
            Get
                Return ResourceManager.GetString("MSG_exchange_rate_unable_to_set_as_zero", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_expiry_cannot_be_on_a_past_date() As String
            Get
                Return ResourceManager.GetString("MSG_expiry_cannot_be_on_a_past_date", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_export_completed() As String
            Get
                Return ResourceManager.GetString("MSG_export_completed", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_export_to_excel_complete() As String
            Get
                Return ResourceManager.GetString("MSG_export_to_excel_complete", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_exported_successfully() As String
            Get
                Return ResourceManager.GetString("MSG_exported_successfully", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_faild_to_cancel_the_invoice() As String
            Get
                Return ResourceManager.GetString("MSG_faild_to_cancel_the_invoice", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_file_contains_no_valid_data_to_process() As String
            Get
                Return ResourceManager.GetString("MSG_file_contains_no_valid_data_to_process", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_file_does_not_exist() As String
            Get
                Return ResourceManager.GetString("MSG_file_does_not_exist", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_file_is_added_to_import_immediately() As String
            Get
                Return ResourceManager.GetString("MSG_file_is_added_to_import_immediately", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_file_is_added_to_import_in_normal_schedule_time() As String
            Get
                Return ResourceManager.GetString("MSG_file_is_added_to_import_in_normal_schedule_time", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_file_not_in_standard_format() As String
            Get
                Return ResourceManager.GetString("MSG_file_not_in_standard_format", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_file_not_in_the_correct_format_or_using_by_another_user() As String
            Get
                Return ResourceManager.GetString("MSG_file_not_in_the_correct_format_or_using_by_another_user", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_file_saved_successfully() As String
            Get
                Return ResourceManager.GetString("MSG_file_saved_successfully", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_following_address_lines_exceed_the_maximum_length_allowed_by_the_courier() As String
            Get
                Return ResourceManager.GetString("MSG_following_address_lines_exceed_the_maximum_length_allowed_by_the_courier", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_from_date_cannot_be_less_than_marketing_data_export_starting_date() As String
            Get
                Return ResourceManager.GetString("MSG_from_date_cannot_be_less_than_marketing_data_export_starting_date", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_from_value_cannot_be_zero_value() As String
            Get
                Return ResourceManager.GetString("MSG_from_value_cannot_be_zero_value", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_gp_by_tariff_category_module_not_found() As String
            Get
                Return ResourceManager.GetString("MSG_gp_by_tariff_category_module_not_found", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_griddoubleclick() As String
            Get
                Return ResourceManager.GetString("MSG_griddoubleclick", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_grn_successfully_updated() As String
            Get
                Return ResourceManager.GetString("MSG_grn_successfully_updated", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_identity_check_process_was_not_completed_successfully() As String
            Get
                Return ResourceManager.GetString("MSG_identity_check_process_was_not_completed_successfully", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_incomplete_product_details() As String
            Get
                Return ResourceManager.GetString("MSG_incomplete_product_details", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_information_saved_successfully() As String
            Get
                Return ResourceManager.GetString("MSG_information_saved_successfully", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_integrated_supplier_product_code_not_founddo_you_want_enter_now() As String
            Get
                Return ResourceManager.GetString("MSG_integrated_supplier_product_code_not_founddo_you_want_enter_now", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_invalid_content_in_file() As String
            Get
                Return ResourceManager.GetString("MSG_invalid_content_in_file", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_invalid_date_period() As String
            Get
                Return ResourceManager.GetString("MSG_invalid_date_period", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_invalid_date_range() As String
            Get
                Return ResourceManager.GetString("MSG_invalid_date_range", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_invalid_file_format() As String
            Get
                Return ResourceManager.GetString("MSG_invalid_file_format", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_invalid_file_type_selected() As String
            Get
                Return ResourceManager.GetString("MSG_invalid_file_type_selected", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_invalid_license_number() As String
            Get
                Return ResourceManager.GetString("MSG_invalid_license_number", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_invalid_map_field() As String
            Get
                Return ResourceManager.GetString("MSG_invalid_map_field", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_invalid_network_map() As String
            Get
                Return ResourceManager.GetString("MSG_invalid_network_map", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_invalid_number() As String
            Get
                Return ResourceManager.GetString("MSG_invalid_number", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_invalid_path() As String
            Get
                Return ResourceManager.GetString("MSG_invalid_path", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_invalid_product_for_this_supplier() As String
            Get
                Return ResourceManager.GetString("MSG_invalid_product_for_this_supplier", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_invalid_product_selection() As String
            Get
                Return ResourceManager.GetString("MSG_invalid_product_selection", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_invalid_quantity() As String
            Get
                Return ResourceManager.GetString("MSG_invalid_quantity", resourceCulture)
            End Get
        End Property

    End Class
End Namespace
