Option Strict On
Option Explicit On


Namespace My.Resources

    Partial Public Class MyResources

        Public Shared ReadOnly Property MSG_total_banking_amount_cannot_be_greater_than_expected_amount() As String
            Get
                Return ResourceManager.GetString("MSG_total_banking_amount_cannot_be_greater_than_expected_amount", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_total_is_greater_than__do_you_want_to_update() As String
            Get
                Return ResourceManager.GetString("MSG_total_is_greater_than__do_you_want_to_update", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_trackable_item__already_entered() As String
            Get
                Return ResourceManager.GetString("MSG_trackable_item__already_entered", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_trackable_item_not_found() As String
            Get
                Return ResourceManager.GetString("MSG_trackable_item_not_found", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_trackable_item_not_found_for_this_product() As String
            Get
                Return ResourceManager.GetString("MSG_trackable_item_not_found_for_this_product", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_trackable_number_that_you_have_entered_already_exists_in_the_system_and_its_status_is_set_as() As String
            Get
                Return ResourceManager.GetString("MSG_trackable_number_that_you_have_entered_already_exists_in_the_system_and_its_status_is_set_as", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_transaction_value_cannot_be_below_zero_value() As String
            Get
                Return ResourceManager.GetString("MSG_transaction_value_cannot_be_below_zero_value", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_transfer_quantity_can_not_more_than_available_quantity() As String
            Get
                Return ResourceManager.GetString("MSG_transfer_quantity_can_not_more_than_available_quantity", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_transfer_quantity_cannot_be_greater_than_the_available_quantity() As String
            Get
                Return ResourceManager.GetString("MSG_transfer_quantity_cannot_be_greater_than_the_available_quantity", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_unable_to_add_connectable_items() As String
            Get
                Return ResourceManager.GetString("MSG_unable_to_add_connectable_items", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_unable_to_change() As String
            Get
                Return ResourceManager.GetString("MSG_unable_to_change", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_unable_to_find_fulfillment_suppliers() As String
            Get
                Return ResourceManager.GetString("MSG_unable_to_find_fulfillment_suppliers", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_unable_to_find_product_to() As String
            Get
                Return ResourceManager.GetString("MSG_unable_to_find_product_to", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_unable_to_find_supplier_product_code_for_selected_sim_card() As String
            Get
                Return ResourceManager.GetString("MSG_unable_to_find_supplier_product_code_for_selected_sim_card", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_unable_to_match_credit_note_to_another_credit_note() As String
            Get
                Return ResourceManager.GetString("MSG_unable_to_match_credit_note_to_another_credit_note", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_unable_to_match_customer_payment_to_another_customer_payment() As String
            Get
                Return ResourceManager.GetString("MSG_unable_to_match_customer_payment_to_another_customer_payment", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_unable_to_match_invoice_to_another_invoice() As String
            Get
                Return ResourceManager.GetString("MSG_unable_to_match_invoice_to_another_invoice", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_unable_to_match_refund_to_another_refund() As String
            Get
                Return ResourceManager.GetString("MSG_unable_to_match_refund_to_another_refund", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_unable_to_paste_on_sorted_column() As String
            Get
                Return ResourceManager.GetString("MSG_unable_to_paste_on_sorted_column", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_unable_to_process_this_delivery_type() As String
            Get
                Return ResourceManager.GetString("MSG_unable_to_process_this_delivery_type", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_unable_to_reject_quantity_more_than_return_quantity() As String
            Get
                Return ResourceManager.GetString("MSG_unable_to_reject_quantity_more_than_return_quantity", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_unable_to_remove_connection_items() As String
            Get
                Return ResourceManager.GetString("MSG_unable_to_remove_connection_items", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_unable_to_save() As String
            Get
                Return ResourceManager.GetString("MSG_unable_to_save", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_unable_to_save_payment_terms() As String
            Get
                Return ResourceManager.GetString("MSG_unable_to_save_payment_terms", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_unable_to_save_payment_terms_schedule() As String
            Get
                Return ResourceManager.GetString("MSG_unable_to_save_payment_terms_schedule", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_unable_to_start_the_sql_jobstart_the_job_server_manually_or_start_job_later() As String
            Get
                Return ResourceManager.GetString("MSG_unable_to_start_the_sql_jobstart_the_job_server_manually_or_start_job_later", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_unable_to_use_contra_type_to_this_process() As String
            Get
                Return ResourceManager.GetString("MSG_unable_to_use_contra_type_to_this_process", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_undo_disregard_is_not_allowed_for_products_which_are_not_in_purchase_order() As String
            Get
                Return ResourceManager.GetString("MSG_undo_disregard_is_not_allowed_for_products_which_are_not_in_purchase_order", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_unlocked_successfully() As String
            Get
                Return ResourceManager.GetString("MSG_unlocked_successfully", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_unrecognized_selection() As String
            Get
                Return ResourceManager.GetString("MSG_unrecognized_selection", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_update_failed() As String
            Get
                Return ResourceManager.GetString("MSG_update_failed", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_updated_successfully() As String
            Get
                Return ResourceManager.GetString("MSG_updated_successfully", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_updation_failed() As String
            Get
                Return ResourceManager.GetString("MSG_updation_failed", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_ups_server_is_busy() As String
            Get
                Return ResourceManager.GetString("MSG_ups_server_is_busy", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_ups_server_is_not_responded_system_timed_out() As String
            Get
                Return ResourceManager.GetString("MSG_ups_server_is_not_responded_system_timed_out", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_uru_check_failed() As String
            Get
                Return ResourceManager.GetString("MSG_uru_check_failed", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_uru_check_passed() As String
            Get
                Return ResourceManager.GetString("MSG_uru_check_passed", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_uru_service_error() As String
            Get
                Return ResourceManager.GetString("MSG_uru_service_error", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_used_accelerator_name() As String
            Get
                Return ResourceManager.GetString("MSG_used_accelerator_name", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_user_doesnt_have_rights_to_access_this_function() As String
            Get
                Return ResourceManager.GetString("MSG_user_doesnt_have_rights_to_access_this_function", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_user_doesnt_have_rights_to_over_receive_this_item() As String
            Get
                Return ResourceManager.GetString("MSG_user_doesnt_have_rights_to_over_receive_this_item", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_user_doesnt_have_rights_to_receive_this_item() As String
            Get
                Return ResourceManager.GetString("MSG_user_doesnt_have_rights_to_receive_this_item", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_user_doesnt_have_rights_to_undo_complete_grn() As String
            Get
                Return ResourceManager.GetString("MSG_user_doesnt_have_rights_to_undo_complete_grn", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_user_doesnt_have_rights_to_update_cost_changes_permanently() As String
            Get
                Return ResourceManager.GetString("MSG_user_doesnt_have_rights_to_update_cost_changes_permanently", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_user_group_name_cannot_be_blank() As String
            Get
                Return ResourceManager.GetString("MSG_user_group_name_cannot_be_blank", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_user_group_successfully_saved() As String
            Get
                Return ResourceManager.GetString("MSG_user_group_successfully_saved", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_user_name_cannot_be_blank() As String
            Get
                Return ResourceManager.GetString("MSG_user_name_cannot_be_blank", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_valid_supplier_not_found() As String
            Get
                Return ResourceManager.GetString("MSG_valid_supplier_not_found", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_validate_failed_process_was_not_completed_successfully() As String
            Get
                Return ResourceManager.GetString("MSG_validate_failed_process_was_not_completed_successfully", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_validate_process_was_not_completed_successfully() As String
            Get
                Return ResourceManager.GetString("MSG_validate_process_was_not_completed_successfully", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_validity_end_date_cannot_be_less_than_validity_start_date() As String
            Get
                Return ResourceManager.GetString("MSG_validity_end_date_cannot_be_less_than_validity_start_date", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_value_cannot_be_negative() As String
            Get
                Return ResourceManager.GetString("MSG_value_cannot_be_negative", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_value_for() As String
            Get
                Return ResourceManager.GetString("MSG_value_for", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_value_is_required() As String
            Get
                Return ResourceManager.GetString("MSG_value_is_required", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_value_length_is_too_long() As String
            Get
                Return ResourceManager.GetString("MSG_value_length_is_too_long", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_value_must_be_a_number() As String
            Get
                Return ResourceManager.GetString("MSG_value_must_be_a_number", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_value_should_be_numeric() As String
            Get
                Return ResourceManager.GetString("MSG_value_should_be_numeric", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_you_are_about_to_replace_all_suspected_duplicate_records_do_you_want_to_continue() As String
            Get
                Return ResourceManager.GetString("MSG_you_are_about_to_replace_all_suspected_duplicate_records_do_you_want_to_continue", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_you_are_going_to_close_the_screen_without_saving_do_you_want_to_save_the_changes() As String
            Get
                Return ResourceManager.GetString("MSG_you_are_going_to_close_the_screen_without_saving_do_you_want_to_save_the_changes", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_you_are_not_authorised_to_view_personal_customer() As String
            Get
                Return ResourceManager.GetString("MSG_you_are_not_authorised_to_view_personal_customer", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_you_are_not_authorized_to_view_corporate_customer() As String
            Get
                Return ResourceManager.GetString("MSG_you_are_not_authorized_to_view_corporate_customer", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_you_are_not_authorized_to_view_lead() As String
            Get
                Return ResourceManager.GetString("MSG_you_are_not_authorized_to_view_lead", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_you_are_not_authorized_to_view_personal_customer() As String
            Get
                Return ResourceManager.GetString("MSG_you_are_not_authorized_to_view_personal_customer", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_you_cannot_import_anymore_products_for_the_day_please_use_download_latter_option_instead() As String
            Get
                Return ResourceManager.GetString("MSG_you_cannot_import_anymore_products_for_the_day_please_use_download_latter_option_inste" & _
                        "ad", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_you_cannot_pay_this_amount() As String
            Get
                Return ResourceManager.GetString("MSG_you_cannot_pay_this_amount", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_you_cannot_reject_items_which_are_not_received_in_this_grn() As String
            Get
                Return ResourceManager.GetString("MSG_you_cannot_reject_items_which_are_not_received_in_this_grn", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_you_cannot_reject_more_than_the_quantity_received_by_this_grn() As String
            Get
                Return ResourceManager.GetString("MSG_you_cannot_reject_more_than_the_quantity_received_by_this_grn", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_you_cannot_schedule_anymore_product_downloads_for_the_day() As String
            Get
                Return ResourceManager.GetString("MSG_you_cannot_schedule_anymore_product_downloads_for_the_day", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_you_cannot_schedule_product_downloading_before() As String
            Get
                Return ResourceManager.GetString("MSG_you_cannot_schedule_product_downloading_before", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_you_cannot_select_products_more_than() As String
            Get
                Return ResourceManager.GetString("MSG_you_cannot_select_products_more_than", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_you_cant_select_distributionfulfilment_channel_and_other_channels_for_one_deal() As String
            Get
                Return ResourceManager.GetString("MSG_you_cant_select_distributionfulfilment_channel_and_other_channels_for_one_deal", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_you_do_not_have_smtp_service_installed_on_this() As String
            Get
                Return ResourceManager.GetString("MSG_you_do_not_have_smtp_service_installed_on_this", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_you_dont_have_permission_to_authorise_selected_orders() As String
            Get
                Return ResourceManager.GetString("MSG_you_dont_have_permission_to_authorise_selected_orders", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_you_dont_have_permission_to_reject_selected_orders() As String
            Get
                Return ResourceManager.GetString("MSG_you_dont_have_permission_to_reject_selected_orders", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_you_dont_have_permission_to_release_purchase_orders_with_allocated_sale_orders() As String
            Get
                Return ResourceManager.GetString("MSG_you_dont_have_permission_to_release_purchase_orders_with_allocated_sale_orders", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_you_dont_have_permission_to_validate_failed_selected_orders() As String
            Get
                Return ResourceManager.GetString("MSG_you_dont_have_permission_to_validate_failed_selected_orders", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_you_dont_have_permission_to_validate_selected_orders() As String
            Get
                Return ResourceManager.GetString("MSG_you_dont_have_permission_to_validate_selected_orders", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_you_dont_have_piviledges_to_access_this_screen() As String
            Get
                Return ResourceManager.GetString("MSG_you_dont_have_piviledges_to_access_this_screen", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_you_dont_have_rights_to_access_this_screen() As String
            Get
                Return ResourceManager.GetString("MSG_you_dont_have_rights_to_access_this_screen", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_you_dont_have_rights_to_change_cash_back_payment_term_permanently() As String
            Get
                Return ResourceManager.GetString("MSG_you_dont_have_rights_to_change_cash_back_payment_term_permanently", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_you_dont_have_rights_to_change_cash_back_permanently() As String
            Get
                Return ResourceManager.GetString("MSG_you_dont_have_rights_to_change_cash_back_permanently", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_you_dont_have_rights_to_change_cost_permanently() As String
            Get
                Return ResourceManager.GetString("MSG_you_dont_have_rights_to_change_cost_permanently", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_you_dont_have_rights_to_change_exchange_rates() As String
            Get
                Return ResourceManager.GetString("MSG_you_dont_have_rights_to_change_exchange_rates", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_you_dont_have_rights_to_change_exchange_rates_permanently() As String
            Get
                Return ResourceManager.GetString("MSG_you_dont_have_rights_to_change_exchange_rates_permanently", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_you_dont_have_rights_to_change_price_permanently() As String
            Get
                Return ResourceManager.GetString("MSG_you_dont_have_rights_to_change_price_permanently", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_you_have_already_selected_this_site() As String
            Get
                Return ResourceManager.GetString("MSG_you_have_already_selected_this_site", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_you_have_not_selected_any_fields() As String
            Get
                Return ResourceManager.GetString("MSG_you_have_not_selected_any_fields", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_you_have_selected_a_dealer_who_is_set_on_stop() As String
            Get
                Return ResourceManager.GetString("MSG_you_have_selected_a_dealer_who_is_set_on_stop", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_you_have_selected_invalid_data_file_or_file_has_opened_exclusively_by_another_process() As String
            Get
                Return ResourceManager.GetString("MSG_you_have_selected_invalid_data_file_or_file_has_opened_exclusively_by_another_process", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_you_have_selected_to_contra_a_total_of() As String
            Get
                Return ResourceManager.GetString("MSG_you_have_selected_to_contra_a_total_of", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_you_must_save_the_maintenance_plan_before_run() As String
            Get
                Return ResourceManager.GetString("MSG_you_must_save_the_maintenance_plan_before_run", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_you_must_select_at_least_one_record_to_process_this_action() As String
            Get
                Return ResourceManager.GetString("MSG_you_must_select_at_least_one_record_to_process_this_action", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_you_must_select_one_or_more_campaigns_to_run_the_job() As String
            Get
                Return ResourceManager.GetString("MSG_you_must_select_one_or_more_campaigns_to_run_the_job", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_you_need_to_have_rights_for_at_least_one_marketing_channel_to_create_marketing_campaigns() As String
            Get
                Return ResourceManager.GetString("MSG_you_need_to_have_rights_for_at_least_one_marketing_channel_to_create_marketing_campaign" & _
                        "s", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_you_will_permanently_remove_some_proceeded_prospects_data() As String
            Get
                Return ResourceManager.GetString("MSG_you_will_permanently_remove_some_proceeded_prospects_data", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_your_email_has_been_successfully_sent() As String
            Get
                Return ResourceManager.GetString("MSG_your_email_has_been_successfully_sent", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MSG_your_product_synchronising_settings_are_not_define_in_dpoint() As String
            Get
                Return ResourceManager.GetString("MSG_your_product_synchronising_settings_are_not_define_in_dpoint", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property multiple_address() As String
            Get
                Return ResourceManager.GetString("multiple_address", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property na() As String
            Get
                Return ResourceManager.GetString("na", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property name() As String
            Get
                Return ResourceManager.GetString("name", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property name_of_card() As String
            Get
                Return ResourceManager.GetString("name_of_card", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property name_on_invoice() As String
            Get
                Return ResourceManager.GetString("name_on_invoice", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property navigate() As String
            Get
                Return ResourceManager.GetString("navigate", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property navigate_selected() As String
            Get
                Return ResourceManager.GetString("navigate_selected", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property net() As String
            Get
                Return ResourceManager.GetString("net", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property net_amount() As String
            Get
                Return ResourceManager.GetString("net_amount", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property net_commission_deducted_from_selling_price() As String
            Get
                Return ResourceManager.GetString("net_commission_deducted_from_selling_price", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property net_connection_volume() As String
            Get
                Return ResourceManager.GetString("net_connection_volume", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property net_dealer() As String
            Get
                Return ResourceManager.GetString("net_dealer", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property net_dealer_special_dealer() As String
            Get
                Return ResourceManager.GetString("net_dealer_special_dealer", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property net_selling_price() As String
            Get
                Return ResourceManager.GetString("net_selling_price", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property net_value() As String
            Get
                Return ResourceManager.GetString("net_value", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property netsellingprice() As String
            Get
                Return ResourceManager.GetString("netsellingprice", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property network() As String
            Get
                Return ResourceManager.GetString("network", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property network__service_provider() As String
            Get
                Return ResourceManager.GetString("network__service_provider", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property network_change_password_request() As String
            Get
                Return ResourceManager.GetString("network_change_password_request", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property network_change_password_request_scheduler() As String
            Get
                Return ResourceManager.GetString("network_change_password_request_scheduler", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property network_enquiry() As String
            Get
                Return ResourceManager.GetString("network_enquiry", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property network_list() As String
            Get
                Return ResourceManager.GetString("network_list", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property network_map() As String
            Get
                Return ResourceManager.GetString("network_map", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property network_reference() As String
            Get
                Return ResourceManager.GetString("network_reference", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property network_reference_no() As String
            Get
                Return ResourceManager.GetString("network_reference_no", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property network_reference_number() As String
            Get
                Return ResourceManager.GetString("network_reference_number", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property network_volume_bonus_calculate() As String
            Get
                Return ResourceManager.GetString("network_volume_bonus_calculate", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property networks() As String
            Get
                Return ResourceManager.GetString("networks", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property networks_covered() As String
            Get
                Return ResourceManager.GetString("networks_covered", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property networkservice_provider() As String
            Get
                Return ResourceManager.GetString("networkservice_provider", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property networktype() As String
            Get
                Return ResourceManager.GetString("networktype", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property new_activity() As String
            Get
                Return ResourceManager.GetString("new_activity", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property new_bb() As String
            Get
                Return ResourceManager.GetString("new_bb", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property new_bin__bulk() As String
            Get
                Return ResourceManager.GetString("new_bin__bulk", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property new_blank() As String
            Get
                Return ResourceManager.GetString("new_blank", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property new_connection() As String
            Get
                Return ResourceManager.GetString("new_connection", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property new_contact() As String
            Get
                Return ResourceManager.GetString("new_contact", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property new_copy() As String
            Get
                Return ResourceManager.GetString("new_copy", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property new_copy1() As String
            Get
                Return ResourceManager.GetString("new_copy1", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property new_customer() As String
            Get
                Return ResourceManager.GetString("new_customer", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property new_dealer_return() As String
            Get
                Return ResourceManager.GetString("new_dealer_return", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property new_handset() As String
            Get
                Return ResourceManager.GetString("new_handset", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property new_location() As String
            Get
                Return ResourceManager.GetString("new_location", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property new_password() As String
            Get
                Return ResourceManager.GetString("new_password", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property new_personal() As String
            Get
                Return ResourceManager.GetString("new_personal", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property new_price() As String
            Get
                Return ResourceManager.GetString("new_price", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property new_products() As String
            Get
                Return ResourceManager.GetString("new_products", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property new_query() As String
            Get
                Return ResourceManager.GetString("new_query", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property new_receive_note() As String
            Get
                Return ResourceManager.GetString("new_receive_note", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property new_sale() As String
            Get
                Return ResourceManager.GetString("new_sale", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property new_same_customer() As String
            Get
                Return ResourceManager.GetString("new_same_customer", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property new_search() As String
            Get
                Return ResourceManager.GetString("new_search", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property new_sim_card() As String
            Get
                Return ResourceManager.GetString("new_sim_card", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property new_status() As String
            Get
                Return ResourceManager.GetString("new_status", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property new_stock_take() As String
            Get
                Return ResourceManager.GetString("new_stock_take", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property new_tariff() As String
            Get
                Return ResourceManager.GetString("new_tariff", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property new_task() As String
            Get
                Return ResourceManager.GetString("new_task", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property new_total() As String
            Get
                Return ResourceManager.GetString("new_total", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property newtrackables() As String
            Get
                Return ResourceManager.GetString("newtrackables", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property no() As String
            Get
                Return ResourceManager.GetString("no", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property no_distinct_product_found_cannot_process_this_item() As String
            Get
                Return ResourceManager.GetString("no_distinct_product_found_cannot_process_this_item", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property no_distinct_product_found_do_you_want_to_choose_system_selection() As String
            Get
                Return ResourceManager.GetString("no_distinct_product_found_do_you_want_to_choose_system_selection", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property no_end_date() As String
            Get
                Return ResourceManager.GetString("no_end_date", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property no_items_selected() As String
            Get
                Return ResourceManager.GetString("no_items_selected", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property no_of_connections() As String
            Get
                Return ResourceManager.GetString("no_of_connections", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property no_of_leads() As String
            Get
                Return ResourceManager.GetString("no_of_leads", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property no_payments_found_to_save() As String
            Get
                Return ResourceManager.GetString("no_payments_found_to_save", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property no_product_found() As String
            Get
                Return ResourceManager.GetString("no_product_found", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property no_update_later() As String
            Get
                Return ResourceManager.GetString("no_update_later", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property no_wait_until_the_other_user_updates() As String
            Get
                Return ResourceManager.GetString("no_wait_until_the_other_user_updates", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property nokia() As String
            Get
                Return ResourceManager.GetString("nokia", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property nokia___imei() As String
            Get
                Return ResourceManager.GetString("nokia___imei", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property nokia__imei() As String
            Get
                Return ResourceManager.GetString("nokia__imei", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property nokia_cover() As String
            Get
                Return ResourceManager.GetString("nokia_cover", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property non_connection_commission() As String
            Get
                Return ResourceManager.GetString("non_connection_commission", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property non_connection_report() As String
            Get
                Return ResourceManager.GetString("non_connection_report", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property non_received() As String
            Get
                Return ResourceManager.GetString("non_received", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property none() As String
            Get
                Return ResourceManager.GetString("none", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property none_received() As String
            Get
                Return ResourceManager.GetString("none_received", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property none_recieved() As String
            Get
                Return ResourceManager.GetString("none_recieved", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property normal() As String
            Get
                Return ResourceManager.GetString("normal", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property normal_price() As String
            Get
                Return ResourceManager.GetString("normal_price", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property not_allow_to_disregarded() As String
            Get
                Return ResourceManager.GetString("not_allow_to_disregarded", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property not_an_existing() As String
            Get
                Return ResourceManager.GetString("not_an_existing", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property not_an_valid_deal_for__channel() As String
            Get
                Return ResourceManager.GetString("not_an_valid_deal_for__channel", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property not_completed() As String
            Get
                Return ResourceManager.GetString("not_completed", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property not_paid() As String
            Get
                Return ResourceManager.GetString("not_paid", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property not_paid_unreconciled() As String
            Get
                Return ResourceManager.GetString("not_paid_unreconciled", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property not_responded() As String
            Get
                Return ResourceManager.GetString("not_responded", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property not_responed() As String
            Get
                Return ResourceManager.GetString("not_responed", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property not_selected() As String
            Get
                Return ResourceManager.GetString("not_selected", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property not_send() As String
            Get
                Return ResourceManager.GetString("not_send", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property not_sent() As String
            Get
                Return ResourceManager.GetString("not_sent", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property note() As String
            Get
                Return ResourceManager.GetString("note", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property note_gp_is_calculated_only_for_new_items() As String
            Get
                Return ResourceManager.GetString("note_gp_is_calculated_only_for_new_items", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property note_saving_this_will_set_it_to_incomplete() As String
            Get
                Return ResourceManager.GetString("note_saving_this_will_set_it_to_incomplete", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property note_that_cost_and_the_commission_will_be_reported_on_different_dates() As String
            Get
                Return ResourceManager.GetString("note_that_cost_and_the_commission_will_be_reported_on_different_dates", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property notes() As String
            Get
                Return ResourceManager.GetString("notes", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property notes__history() As String
            Get
                Return ResourceManager.GetString("notes__history", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property notes_for_call_center_staff_or_other_notes_regarding_the_campaign() As String
            Get
                Return ResourceManager.GetString("notes_for_call_center_staff_or_other_notes_regarding_the_campaign", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property notifyicon() As String
            Get
                Return ResourceManager.GetString("notifyicon", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property november() As String
            Get
                Return ResourceManager.GetString("november", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property number_of_connections_required() As String
            Get
                Return ResourceManager.GetString("number_of_connections_required", resourceCulture)
            End Get
        End Property
    End Class
End Namespace
