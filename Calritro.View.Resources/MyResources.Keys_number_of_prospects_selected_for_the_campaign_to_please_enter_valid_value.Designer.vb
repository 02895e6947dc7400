Option Strict On
Option Explicit On


Namespace My.Resources

    Partial Public Class MyResources

        Public Shared ReadOnly Property number_of_prospects_selected_for_the_campaign() As String
            Get
                Return ResourceManager.GetString("number_of_prospects_selected_for_the_campaign", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property number_of_prospects_unallocated() As String
            Get
                Return ResourceManager.GetString("number_of_prospects_unallocated", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property number_porting() As String
            Get
                Return ResourceManager.GetString("number_porting", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property number_series() As String
            Get
                Return ResourceManager.GetString("number_series", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property objective() As String
            Get
                Return ResourceManager.GetString("objective", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property obsolete_products() As String
            Get
                Return ResourceManager.GetString("obsolete_products", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property occurs() As String
            Get
                Return ResourceManager.GetString("occurs", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property october() As String
            Get
                Return ResourceManager.GetString("october", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property of_every() As String
            Get
                Return ResourceManager.GetString("of_every", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property offer_id() As String
            Get
                Return ResourceManager.GetString("offer_id", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property offer_value() As String
            Get
                Return ResourceManager.GetString("offer_value", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property office_email() As String
            Get
                Return ResourceManager.GetString("office_email", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property office_phone() As String
            Get
                Return ResourceManager.GetString("office_phone", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property ok() As String
            Get
                Return ResourceManager.GetString("ok", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property old_location() As String
            Get
                Return ResourceManager.GetString("old_location", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property old_password() As String
            Get
                Return ResourceManager.GetString("old_password", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property old_price() As String
            Get
                Return ResourceManager.GetString("old_price", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property old_status() As String
            Get
                Return ResourceManager.GetString("old_status", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property older() As String
            Get
                Return ResourceManager.GetString("older", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property on_order() As String
            Get
                Return ResourceManager.GetString("on_order", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property on_order_quantity() As String
            Get
                Return ResourceManager.GetString("on_order_quantity", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property on_stop() As String
            Get
                Return ResourceManager.GetString("on_stop", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property only_accessory() As String
            Get
                Return ResourceManager.GetString("only_accessory", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property only_active() As String
            Get
                Return ResourceManager.GetString("only_active", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property only_backordered() As String
            Get
                Return ResourceManager.GetString("only_backordered", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property only_customers_own_by() As String
            Get
                Return ResourceManager.GetString("only_customers_own_by", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property only_customers_owned_by() As String
            Get
                Return ResourceManager.GetString("only_customers_owned_by", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property only_outstanding() As String
            Get
                Return ResourceManager.GetString("only_outstanding", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property only_show_phones_sold_between() As String
            Get
                Return ResourceManager.GetString("only_show_phones_sold_between", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property only_show_sales_with_inadequate_number_of_proofs() As String
            Get
                Return ResourceManager.GetString("only_show_sales_with_inadequate_number_of_proofs", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property only_suspected_duplicated() As String
            Get
                Return ResourceManager.GetString("only_suspected_duplicated", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property only_unallocated() As String
            Get
                Return ResourceManager.GetString("only_unallocated", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property open() As String
            Get
                Return ResourceManager.GetString("open", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property open_by() As String
            Get
                Return ResourceManager.GetString("open_by", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property open_connection() As String
            Get
                Return ResourceManager.GetString("open_connection", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property open_consumer_return() As String
            Get
                Return ResourceManager.GetString("open_consumer_return", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property open_grn() As String
            Get
                Return ResourceManager.GetString("open_grn", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property open_invoice() As String
            Get
                Return ResourceManager.GetString("open_invoice", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property open_po() As String
            Get
                Return ResourceManager.GetString("open_po", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property open_reconciliation() As String
            Get
                Return ResourceManager.GetString("open_reconciliation", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property open_sale() As String
            Get
                Return ResourceManager.GetString("open_sale", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property open_sale_order() As String
            Get
                Return ResourceManager.GetString("open_sale_order", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property open_shift() As String
            Get
                Return ResourceManager.GetString("open_shift", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property opened_by() As String
            Get
                Return ResourceManager.GetString("opened_by", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property opening_balance() As String
            Get
                Return ResourceManager.GetString("opening_balance", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property opening_cash() As String
            Get
                Return ResourceManager.GetString("opening_cash", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property opening_time() As String
            Get
                Return ResourceManager.GetString("opening_time", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property operating_system() As String
            Get
                Return ResourceManager.GetString("operating_system", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property operating_system_version() As String
            Get
                Return ResourceManager.GetString("operating_system_version", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property opportunities() As String
            Get
                Return ResourceManager.GetString("opportunities", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property opportunity() As String
            Get
                Return ResourceManager.GetString("opportunity", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property or_create_new_connection() As String
            Get
                Return ResourceManager.GetString("or_create_new_connection", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property or_search_again_using_the_advanced_search_option() As String
            Get
                Return ResourceManager.GetString("or_search_again_using_the_advanced_search_option", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property or_use_the_advanced_customer_search_to_locate_a_customer() As String
            Get
                Return ResourceManager.GetString("or_use_the_advanced_customer_search_to_locate_a_customer", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property order_amount() As String
            Get
                Return ResourceManager.GetString("order_amount", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property order_amount_exceed_the_amount_available_to_spend() As String
            Get
                Return ResourceManager.GetString("order_amount_exceed_the_amount_available_to_spend", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property order_amount_exceed_the_available_credit_balance_for_the_dealer_order_cannot_be_completed() As String
            Get
                Return ResourceManager.GetString("order_amount_exceed_the_available_credit_balance_for_the_dealer_order_cannot_be_co" & _
                        "mpleted", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property order_amount_exceed_the_sale_limit____of_the_channel() As String
            Get
                Return ResourceManager.GetString("order_amount_exceed_the_sale_limit____of_the_channel", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property order_cannot_be_completed() As String
            Get
                Return ResourceManager.GetString("order_cannot_be_completed", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property order_confirmation__email() As String
            Get
                Return ResourceManager.GetString("order_confirmation__email", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property order_date() As String
            Get
                Return ResourceManager.GetString("order_date", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property order_format_type() As String
            Get
                Return ResourceManager.GetString("order_format_type", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property order_history() As String
            Get
                Return ResourceManager.GetString("order_history", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property order_number() As String
            Get
                Return ResourceManager.GetString("order_number", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property order_products() As String
            Get
                Return ResourceManager.GetString("order_products", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property order_quantities_of_the_following_products_are_reduced() As String
            Get
                Return ResourceManager.GetString("order_quantities_of_the_following_products_are_reduced", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property order_ref() As String
            Get
                Return ResourceManager.GetString("order_ref", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property order_reference() As String
            Get
                Return ResourceManager.GetString("order_reference", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property order_sheet_operations() As String
            Get
                Return ResourceManager.GetString("order_sheet_operations", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property order_source() As String
            Get
                Return ResourceManager.GetString("order_source", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property order_status() As String
            Get
                Return ResourceManager.GetString("order_status", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property order_stock_transfer() As String
            Get
                Return ResourceManager.GetString("order_stock_transfer", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property order_type() As String
            Get
                Return ResourceManager.GetString("order_type", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property order_validate() As String
            Get
                Return ResourceManager.GetString("order_validate", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property order_validation_failed() As String
            Get
                Return ResourceManager.GetString("order_validation_failed", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property order_validation_note_max() As String
            Get
                Return ResourceManager.GetString("order_validation_note_max", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property order_validation_pending() As String
            Get
                Return ResourceManager.GetString("order_validation_pending", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property order_value() As String
            Get
                Return ResourceManager.GetString("order_value", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property ordered() As String
            Get
                Return ResourceManager.GetString("ordered", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property ordered_items() As String
            Get
                Return ResourceManager.GetString("ordered_items", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property ordered_products_only() As String
            Get
                Return ResourceManager.GetString("ordered_products_only", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property ordered_quantity() As String
            Get
                Return ResourceManager.GetString("ordered_quantity", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property ordertype() As String
            Get
                Return ResourceManager.GetString("ordertype", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property organisation_name() As String
            Get
                Return ResourceManager.GetString("organisation_name", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property original_invoice() As String
            Get
                Return ResourceManager.GetString("original_invoice", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property original_sale_order() As String
            Get
                Return ResourceManager.GetString("original_sale_order", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property other() As String
            Get
                Return ResourceManager.GetString("other", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property other_campaigns() As String
            Get
                Return ResourceManager.GetString("other_campaigns", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property other_serial_number() As String
            Get
                Return ResourceManager.GetString("other_serial_number", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property other_suppliers() As String
            Get
                Return ResourceManager.GetString("other_suppliers", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property other_tracking_numbers() As String
            Get
                Return ResourceManager.GetString("other_tracking_numbers", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property otherex_tvcinemabannerpaper_advert() As String
            Get
                Return ResourceManager.GetString("otherex_tvcinemabannerpaper_advert", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property our_product_code() As String
            Get
                Return ResourceManager.GetString("our_product_code", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property out_of_prospects_displayed() As String
            Get
                Return ResourceManager.GetString("out_of_prospects_displayed", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property outgoing_from() As String
            Get
                Return ResourceManager.GetString("outgoing_from", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property outgoing_server() As String
            Get
                Return ResourceManager.GetString("outgoing_server", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property outstanding() As String
            Get
                Return ResourceManager.GetString("outstanding", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property outstanding_amount() As String
            Get
                Return ResourceManager.GetString("outstanding_amount", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property outstanding_connections_only() As String
            Get
                Return ResourceManager.GetString("outstanding_connections_only", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property outstanding_credit_notes() As String
            Get
                Return ResourceManager.GetString("outstanding_credit_notes", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property outstanding_deliveries() As String
            Get
                Return ResourceManager.GetString("outstanding_deliveries", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property outstanding_deliveries_search() As String
            Get
                Return ResourceManager.GetString("outstanding_deliveries_search", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property outstanding_invoices() As String
            Get
                Return ResourceManager.GetString("outstanding_invoices", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property outstanding_only() As String
            Get
                Return ResourceManager.GetString("outstanding_only", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property outstanding_purchases() As String
            Get
                Return ResourceManager.GetString("outstanding_purchases", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property outstanding_receipts_and_payments() As String
            Get
                Return ResourceManager.GetString("outstanding_receipts_and_payments", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property outstanding_stock_return_search() As String
            Get
                Return ResourceManager.GetString("outstanding_stock_return_search", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property over_paid() As String
            Get
                Return ResourceManager.GetString("over_paid", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property own_product_gets_the_suppliers_purchased_price_in_the_fulfillment_process() As String
            Get
                Return ResourceManager.GetString("own_product_gets_the_suppliers_purchased_price_in_the_fulfillment_process", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property owns_credit_card() As String
            Get
                Return ResourceManager.GetString("owns_credit_card", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property pac_expiry_date() As String
            Get
                Return ResourceManager.GetString("pac_expiry_date", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property pac_no() As String
            Get
                Return ResourceManager.GetString("pac_no", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property pac_number() As String
            Get
                Return ResourceManager.GetString("pac_number", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property pac_number_is_expired() As String
            Get
                Return ResourceManager.GetString("pac_number_is_expired", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property pac_number_is_not_available() As String
            Get
                Return ResourceManager.GetString("pac_number_is_not_available", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property pac_number_pending() As String
            Get
                Return ResourceManager.GetString("pac_number_pending", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property page() As String
            Get
                Return ResourceManager.GetString("page", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property page__of() As String
            Get
                Return ResourceManager.GetString("page__of", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property page_refresh_time_sec() As String
            Get
                Return ResourceManager.GetString("page_refresh_time_sec", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property paid() As String
            Get
                Return ResourceManager.GetString("paid", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property paid_amount() As String
            Get
                Return ResourceManager.GetString("paid_amount", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property paid_dealer() As String
            Get
                Return ResourceManager.GetString("paid_dealer", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property paid_for_the_main_period() As String
            Get
                Return ResourceManager.GetString("paid_for_the_main_period", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property paid_in_this_statement() As String
            Get
                Return ResourceManager.GetString("paid_in_this_statement", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property parameters() As String
            Get
                Return ResourceManager.GetString("parameters", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property partial_delivery_accepted() As String
            Get
                Return ResourceManager.GetString("partial_delivery_accepted", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property partial_stock_take() As String
            Get
                Return ResourceManager.GetString("partial_stock_take", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property partially_despatched() As String
            Get
                Return ResourceManager.GetString("partially_despatched", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property partially_received() As String
            Get
                Return ResourceManager.GetString("partially_received", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property password() As String
            Get
                Return ResourceManager.GetString("password", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property password_expire_within() As String
            Get
                Return ResourceManager.GetString("password_expire_within", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property password_never_expires() As String
            Get
                Return ResourceManager.GetString("password_never_expires", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property password_of_email_account() As String
            Get
                Return ResourceManager.GetString("password_of_email_account", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property password_policy() As String
            Get
                Return ResourceManager.GetString("password_policy", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property password_you_entered_is_invalid() As String
            Get
                Return ResourceManager.GetString("password_you_entered_is_invalid", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property paste_to_this_column() As String
            Get
                Return ResourceManager.GetString("paste_to_this_column", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property paste_to_this_row() As String
            Get
                Return ResourceManager.GetString("paste_to_this_row", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property paste_trackable_numbers() As String
            Get
                Return ResourceManager.GetString("paste_trackable_numbers", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property pay() As String
            Get
                Return ResourceManager.GetString("pay", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property pay_all() As String
            Get
                Return ResourceManager.GetString("pay_all", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property pay_dealer() As String
            Get
                Return ResourceManager.GetString("pay_dealer", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property pay_due() As String
            Get
                Return ResourceManager.GetString("pay_due", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property pay_manually() As String
            Get
                Return ResourceManager.GetString("pay_manually", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property pay_regardless_of_comm_received() As String
            Get
                Return ResourceManager.GetString("pay_regardless_of_comm_received", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property payament_details() As String
            Get
                Return ResourceManager.GetString("payament_details", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property payament_term() As String
            Get
                Return ResourceManager.GetString("payament_term", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property payment() As String
            Get
                Return ResourceManager.GetString("payment", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property payment_by() As String
            Get
                Return ResourceManager.GetString("payment_by", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property payment_date() As String
            Get
                Return ResourceManager.GetString("payment_date", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property payment_days() As String
            Get
                Return ResourceManager.GetString("payment_days", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property payment_detail() As String
            Get
                Return ResourceManager.GetString("payment_detail", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property payment_details() As String
            Get
                Return ResourceManager.GetString("payment_details", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property payment_item() As String
            Get
                Return ResourceManager.GetString("payment_item", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property payment_method() As String
            Get
                Return ResourceManager.GetString("payment_method", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property payment_ref() As String
            Get
                Return ResourceManager.GetString("payment_ref", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property payment_reference() As String
            Get
                Return ResourceManager.GetString("payment_reference", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property payment_status() As String
            Get
                Return ResourceManager.GetString("payment_status", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property payment_term() As String
            Get
                Return ResourceManager.GetString("payment_term", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property payment_term_type() As String
            Get
                Return ResourceManager.GetString("payment_term_type", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property payment_terms() As String
            Get
                Return ResourceManager.GetString("payment_terms", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property payment_terms_schedule() As String
            Get
                Return ResourceManager.GetString("payment_terms_schedule", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property payments() As String
            Get
                Return ResourceManager.GetString("payments", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property payments_received() As String
            Get
                Return ResourceManager.GetString("payments_received", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property pending() As String
            Get
                Return ResourceManager.GetString("pending", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property pending_allocation() As String
            Get
                Return ResourceManager.GetString("pending_allocation", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property pending_calls() As String
            Get
                Return ResourceManager.GetString("pending_calls", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property pending_credit_notes_worth() As String
            Get
                Return ResourceManager.GetString("pending_credit_notes_worth", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property pending_despatch() As String
            Get
                Return ResourceManager.GetString("pending_despatch", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property pending_payments() As String
            Get
                Return ResourceManager.GetString("pending_payments", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property pending_pick_list() As String
            Get
                Return ResourceManager.GetString("pending_pick_list", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property pending_purchase_quantity() As String
            Get
                Return ResourceManager.GetString("pending_purchase_quantity", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property pending_purchases() As String
            Get
                Return ResourceManager.GetString("pending_purchases", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property pending_sale_despatch_search() As String
            Get
                Return ResourceManager.GetString("pending_sale_despatch_search", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property pending_sale_quantity() As String
            Get
                Return ResourceManager.GetString("pending_sale_quantity", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property pending_sales() As String
            Get
                Return ResourceManager.GetString("pending_sales", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property pending_self_bill_outstanding() As String
            Get
                Return ResourceManager.GetString("pending_self_bill_outstanding", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property pending_stock_takes() As String
            Get
                Return ResourceManager.GetString("pending_stock_takes", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property pending_supplier_credit_note_export() As String
            Get
                Return ResourceManager.GetString("pending_supplier_credit_note_export", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property pending_supplier_credit_note_import() As String
            Get
                Return ResourceManager.GetString("pending_supplier_credit_note_import", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property pending_supplier_credit_note_search() As String
            Get
                Return ResourceManager.GetString("pending_supplier_credit_note_search", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property pending_supplier_credit_notes() As String
            Get
                Return ResourceManager.GetString("pending_supplier_credit_notes", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property pending_supplier_despatch_search() As String
            Get
                Return ResourceManager.GetString("pending_supplier_despatch_search", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property pending_supplier_returns() As String
            Get
                Return ResourceManager.GetString("pending_supplier_returns", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property pending_supplier_returns_worth() As String
            Get
                Return ResourceManager.GetString("pending_supplier_returns_worth", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property perform_credit_check() As String
            Get
                Return ResourceManager.GetString("perform_credit_check", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property period() As String
            Get
                Return ResourceManager.GetString("period", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property period_days() As String
            Get
                Return ResourceManager.GetString("period_days", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property period_from() As String
            Get
                Return ResourceManager.GetString("period_from", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property period_from_date() As String
            Get
                Return ResourceManager.GetString("period_from_date", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property period_to() As String
            Get
                Return ResourceManager.GetString("period_to", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property period_to_date() As String
            Get
                Return ResourceManager.GetString("period_to_date", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property period_valid_months() As String
            Get
                Return ResourceManager.GetString("period_valid_months", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property permission() As String
            Get
                Return ResourceManager.GetString("permission", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property permission__password() As String
            Get
                Return ResourceManager.GetString("permission__password", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property personal() As String
            Get
                Return ResourceManager.GetString("personal", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property personal_customer() As String
            Get
                Return ResourceManager.GetString("personal_customer", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property personal_email() As String
            Get
                Return ResourceManager.GetString("personal_email", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property personal_lead() As String
            Get
                Return ResourceManager.GetString("personal_lead", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property petty_cash() As String
            Get
                Return ResourceManager.GetString("petty_cash", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property phone() As String
            Get
                Return ResourceManager.GetString("phone", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property phone_history() As String
            Get
                Return ResourceManager.GetString("phone_history", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property phone_is_picked_for_a_connection_on() As String
            Get
                Return ResourceManager.GetString("phone_is_picked_for_a_connection_on", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property phone_no() As String
            Get
                Return ResourceManager.GetString("phone_no", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property phone_number() As String
            Get
                Return ResourceManager.GetString("phone_number", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property phone_number__invoice() As String
            Get
                Return ResourceManager.GetString("phone_number__invoice", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property phone_number_on_sim() As String
            Get
                Return ResourceManager.GetString("phone_number_on_sim", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property phone_numbers() As String
            Get
                Return ResourceManager.GetString("phone_numbers", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property phone_numbers_are_not_entered_for_all_connections_do_you_want_to_finish() As String
            Get
                Return ResourceManager.GetString("phone_numbers_are_not_entered_for_all_connections_do_you_want_to_finish", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property phone_numbers_do_not_match() As String
            Get
                Return ResourceManager.GetString("phone_numbers_do_not_match", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property phonemobile_number() As String
            Get
                Return ResourceManager.GetString("phonemobile_number", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property pick_list_pending() As String
            Get
                Return ResourceManager.GetString("pick_list_pending", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property pick_list_printer() As String
            Get
                Return ResourceManager.GetString("pick_list_printer", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property picked_quantity() As String
            Get
                Return ResourceManager.GetString("picked_quantity", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property picture() As String
            Get
                Return ResourceManager.GetString("picture", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property pin_pad() As String
            Get
                Return ResourceManager.GetString("pin_pad", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property pipeline() As String
            Get
                Return ResourceManager.GetString("pipeline", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property pl_selected_cr_total() As String
            Get
                Return ResourceManager.GetString("pl_selected_cr_total", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property pl_selected_dr_total() As String
            Get
                Return ResourceManager.GetString("pl_selected_dr_total", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property please_change_the_connection_date_for_already_added_connections() As String
            Get
                Return ResourceManager.GetString("please_change_the_connection_date_for_already_added_connections", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property please_click_here_to_start_a_new_sale_order_despatch() As String
            Get
                Return ResourceManager.GetString("please_click_here_to_start_a_new_sale_order_despatch", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property please_click_here_to_start_a_site_despatchsite_transfer_created() As String
            Get
                Return ResourceManager.GetString("please_click_here_to_start_a_site_despatchsite_transfer_created", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property please_contact_your_administrator() As String
            Get
                Return ResourceManager.GetString("please_contact_your_administrator", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property please_enter() As String
            Get
                Return ResourceManager.GetString("please_enter", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property please_enter_a_trackable_format_number_to_continue() As String
            Get
                Return ResourceManager.GetString("please_enter_a_trackable_format_number_to_continue", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property please_enter_a_valid_date_range() As String
            Get
                Return ResourceManager.GetString("please_enter_a_valid_date_range", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property please_enter_account_name() As String
            Get
                Return ResourceManager.GetString("please_enter_account_name", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property please_enter_customer_first_name() As String
            Get
                Return ResourceManager.GetString("please_enter_customer_first_name", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property please_enter_customer_last_name() As String
            Get
                Return ResourceManager.GetString("please_enter_customer_last_name", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property please_enter_customer_post_code() As String
            Get
                Return ResourceManager.GetString("please_enter_customer_post_code", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property please_enter_datatype_for_trackableformatname() As String
            Get
                Return ResourceManager.GetString("please_enter_datatype_for_trackableformatname", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property please_enter_first_address_line() As String
            Get
                Return ResourceManager.GetString("please_enter_first_address_line", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property please_enter_make_of_the_handset() As String
            Get
                Return ResourceManager.GetString("please_enter_make_of_the_handset", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property please_enter_maximum_of_maxlength() As String
            Get
                Return ResourceManager.GetString("please_enter_maximum_of_maxlength", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property please_enter_minimum_of_minlength() As String
            Get
                Return ResourceManager.GetString("please_enter_minimum_of_minlength", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property please_enter_model_of_the_handset() As String
            Get
                Return ResourceManager.GetString("please_enter_model_of_the_handset", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property please_enter_quantity_to() As String
            Get
                Return ResourceManager.GetString("please_enter_quantity_to", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property please_enter_surname_and_post_code_of_the_customer_and_the_system_will_find_any_e() As String
            Get
                Return ResourceManager.GetString("please_enter_surname_and_post_code_of_the_customer_and_the_system_will_find_any_e", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property please_enter_the_petty_cash_expenditure_below() As String
            Get
                Return ResourceManager.GetString("please_enter_the_petty_cash_expenditure_below", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property please_enter_the_phone_number_for_this_connection() As String
            Get
                Return ResourceManager.GetString("please_enter_the_phone_number_for_this_connection", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property please_enter_the_reason_for_discrepancy_of() As String
            Get
                Return ResourceManager.GetString("please_enter_the_reason_for_discrepancy_of", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property please_enter_trackable_details() As String
            Get
                Return ResourceManager.GetString("please_enter_trackable_details", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property please_enter_trackable_details_for_the_following_components_for_new_connection() As String
            Get
                Return ResourceManager.GetString("please_enter_trackable_details_for_the_following_components_for_new_connection", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property please_enter_trackable_numbers() As String
            Get
                Return ResourceManager.GetString("please_enter_trackable_numbers", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property please_enter_user_account_information_which_has_privileges_to_continue_with_this() As String
            Get
                Return ResourceManager.GetString("please_enter_user_account_information_which_has_privileges_to_continue_with_this", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property please_enter_valid_prices_and_quantities() As String
            Get
                Return ResourceManager.GetString("please_enter_valid_prices_and_quantities", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property please_enter_valid_value() As String
            Get
                Return ResourceManager.GetString("please_enter_valid_value", resourceCulture)
            End Get
        End Property
    End Class
End Namespace
