Namespace My.Resources

    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    Partial Public Class MyResources

        Public Shared ReadOnly Property auto_match() As String
            Get
                Return ResourceManager.GetString("auto_match", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property auto_refresh() As String
            Get
                Return ResourceManager.GetString("auto_refresh", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property auto_refresh_financial_detail() As String
            Get
                Return ResourceManager.GetString("auto_refresh_financial_detail", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property auto_refresh_product_detail() As String
            Get
                Return ResourceManager.GetString("auto_refresh_product_detail", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property auto_refund_the_balance() As String
            Get
                Return ResourceManager.GetString("auto_refund_the_balance", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property auto_settle_self_bills() As String
            Get
                Return ResourceManager.GetString("auto_settle_self_bills", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property available() As String
            Get
                Return ResourceManager.GetString("available", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property available_amount() As String
            Get
                Return ResourceManager.GetString("available_amount", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property available_quantity() As String
            Get
                Return ResourceManager.GetString("available_quantity", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property available_to_spend() As String
            Get
                Return ResourceManager.GetString("available_to_spend", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property avarage_cost() As String
            Get
                Return ResourceManager.GetString("avarage_cost", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property average_cost() As String
            Get
                Return ResourceManager.GetString("average_cost", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property average_daily_sale_quantity() As String
            Get
                Return ResourceManager.GetString("average_daily_sale_quantity", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property average_daily_sales() As String
            Get
                Return ResourceManager.GetString("average_daily_sales", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property average_daily_sales___x___reorder_period_in_days__total_qty_on_hand() As String
            Get
                Return ResourceManager.GetString("average_daily_sales___x___reorder_period_in_days__total_qty_on_hand", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property avg_cost_price_handset() As String
            Get
                Return ResourceManager.GetString("avg_cost_price_handset", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property avg_cost_price_handset1() As String
            Get
                Return ResourceManager.GetString("avg_cost_price_handset1", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property awaiting_approval() As String
            Get
                Return ResourceManager.GetString("awaiting_approval", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property awaiting_payment() As String
            Get
                Return ResourceManager.GetString("awaiting_payment", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property b() As String
            Get
                Return ResourceManager.GetString("b", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property b_add_to_stock_items_have_been_found() As String
            Get
                Return ResourceManager.GetString("b_add_to_stock_items_have_been_found", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property b_or_simply_type_the_amount_here() As String
            Get
                Return ResourceManager.GetString("b_or_simply_type_the_amount_here", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property b_resolve_connection_disputes_by() As String
            Get
                Return ResourceManager.GetString("b_resolve_connection_disputes_by", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property b_return_pool() As String
            Get
                Return ResourceManager.GetString("b_return_pool", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property b_shrink_return_pool_and_move_to_the_lost_pool() As String
            Get
                Return ResourceManager.GetString("b_shrink_return_pool_and_move_to_the_lost_pool", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property b_shrink_stock_on_hand() As String
            Get
                Return ResourceManager.GetString("b_shrink_stock_on_hand", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property back() As String
            Get
                Return ResourceManager.GetString("back", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property back_order_quantity() As String
            Get
                Return ResourceManager.GetString("back_order_quantity", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property back_orders_stock_pending() As String
            Get
                Return ResourceManager.GetString("back_orders_stock_pending", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property bacs() As String
            Get
                Return ResourceManager.GetString("bacs", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property balance() As String
            Get
                Return ResourceManager.GetString("balance", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property band() As String
            Get
                Return ResourceManager.GetString("band", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property bank() As String
            Get
                Return ResourceManager.GetString("bank", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property bank_address() As String
            Get
                Return ResourceManager.GetString("bank_address", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property bank_address_details() As String
            Get
                Return ResourceManager.GetString("bank_address_details", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property bank_cashcheques() As String
            Get
                Return ResourceManager.GetString("bank_cashcheques", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property bank_detail() As String
            Get
                Return ResourceManager.GetString("bank_detail", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property bank_details() As String
            Get
                Return ResourceManager.GetString("bank_details", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property bank_name() As String
            Get
                Return ResourceManager.GetString("bank_name", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property bank_reference() As String
            Get
                Return ResourceManager.GetString("bank_reference", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property banking() As String
            Get
                Return ResourceManager.GetString("banking", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property bar_code() As String
            Get
                Return ResourceManager.GetString("bar_code", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property bar_codes() As String
            Get
                Return ResourceManager.GetString("bar_codes", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property barcode() As String
            Get
                Return ResourceManager.GetString("barcode", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property base_query_builder() As String
            Get
                Return ResourceManager.GetString("base_query_builder", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property basic_allocation() As String
            Get
                Return ResourceManager.GetString("basic_allocation", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property basic_picture() As String
            Get
                Return ResourceManager.GetString("basic_picture", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property batch() As String
            Get
                Return ResourceManager.GetString("batch", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property batch_no() As String
            Get
                Return ResourceManager.GetString("batch_no", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property batch_number() As String
            Get
                Return ResourceManager.GetString("batch_number", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property batch_payment_receive() As String
            Get
                Return ResourceManager.GetString("batch_payment_receive", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property batch_purchase_order_export() As String
            Get
                Return ResourceManager.GetString("batch_purchase_order_export", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property batch_ref() As String
            Get
                Return ResourceManager.GetString("batch_ref", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property batch_reference() As String
            Get
                Return ResourceManager.GetString("batch_reference", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property baud_rate() As String
            Get
                Return ResourceManager.GetString("baud_rate", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property bb() As String
            Get
                Return ResourceManager.GetString("bb", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property bb_connections() As String
            Get
                Return ResourceManager.GetString("bb_connections", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property bb_despatch_items() As String
            Get
                Return ResourceManager.GetString("bb_despatch_items", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property bbm_code() As String
            Get
                Return ResourceManager.GetString("bbm_code", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property bbm_number() As String
            Get
                Return ResourceManager.GetString("bbm_number", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property bconnect() As String
            Get
                Return ResourceManager.GetString("bconnect", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property bdealerchange() As String
            Get
                Return ResourceManager.GetString("bdealerchange", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property bdealermissmatched() As String
            Get
                Return ResourceManager.GetString("bdealermissmatched", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property bdealernotfound() As String
            Get
                Return ResourceManager.GetString("bdealernotfound", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property before() As String
            Get
                Return ResourceManager.GetString("before", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property berror() As String
            Get
                Return ResourceManager.GetString("berror", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property billing_date() As String
            Get
                Return ResourceManager.GetString("billing_date", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property bin() As String
            Get
                Return ResourceManager.GetString("bin", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property bin__bulk() As String
            Get
                Return ResourceManager.GetString("bin__bulk", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property bin_default() As String
            Get
                Return ResourceManager.GetString("bin_default", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property bin_location() As String
            Get
                Return ResourceManager.GetString("bin_location", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property binbulk() As String
            Get
                Return ResourceManager.GetString("binbulk", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property birthday() As String
            Get
                Return ResourceManager.GetString("birthday", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property blank_password() As String
            Get
                Return ResourceManager.GetString("blank_password", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property blind_stock_take() As String
            Get
                Return ResourceManager.GetString("blind_stock_take", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property body() As String
            Get
                Return ResourceManager.GetString("body", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property bonus() As String
            Get
                Return ResourceManager.GetString("bonus", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property bonus_band() As String
            Get
                Return ResourceManager.GetString("bonus_band", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property bottom_grid_caption() As String
            Get
                Return ResourceManager.GetString("bottom_grid_caption", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property bottom_grid_detail() As String
            Get
                Return ResourceManager.GetString("bottom_grid_detail", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property branch_name() As String
            Get
                Return ResourceManager.GetString("branch_name", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property browse() As String
            Get
                Return ResourceManager.GetString("browse", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property budget() As String
            Get
                Return ResourceManager.GetString("budget", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property bulk() As String
            Get
                Return ResourceManager.GetString("bulk", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property bulk_area() As String
            Get
                Return ResourceManager.GetString("bulk_area", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property bulk_default() As String
            Get
                Return ResourceManager.GetString("bulk_default", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property bulk_receive() As String
            Get
                Return ResourceManager.GetString("bulk_receive", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property business() As String
            Get
                Return ResourceManager.GetString("business", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property business_talk__text___month_contract() As String
            Get
                Return ResourceManager.GetString("business_talk__text___month_contract", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property business_type() As String
            Get
                Return ResourceManager.GetString("business_type", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property businesstype() As String
            Get
                Return ResourceManager.GetString("businesstype", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property button() As String
            Get
                Return ResourceManager.GetString("button", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property buyback_product_search() As String
            Get
                Return ResourceManager.GetString("buyback_product_search", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property by() As String
            Get
                Return ResourceManager.GetString("by", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property by_current_service_provider() As String
            Get
                Return ResourceManager.GetString("by_current_service_provider", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property by_dealer() As String
            Get
                Return ResourceManager.GetString("by_dealer", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property by_despatch_date() As String
            Get
                Return ResourceManager.GetString("by_despatch_date", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property by_network() As String
            Get
                Return ResourceManager.GetString("by_network", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property c() As String
            Get
                Return ResourceManager.GetString("c", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property c_ignore_will_be_treated_as_excess() As String
            Get
                Return ResourceManager.GetString("c_ignore_will_be_treated_as_excess", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property c_resolve_unrecognised_payments_by() As String
            Get
                Return ResourceManager.GetString("c_resolve_unrecognised_payments_by", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property c_resolve_without_affecting_the_inventory() As String
            Get
                Return ResourceManager.GetString("c_resolve_without_affecting_the_inventory", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property c_write_off() As String
            Get
                Return ResourceManager.GetString("c_write_off", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property calculate__update() As String
            Get
                Return ResourceManager.GetString("calculate__update", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property calculate_network_volume_bonus() As String
            Get
                Return ResourceManager.GetString("calculate_network_volume_bonus", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property calculate_volume_bonus() As String
            Get
                Return ResourceManager.GetString("calculate_volume_bonus", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property calculated_qty__total_qty_on_hand__product_min_qty_then() As String
            Get
                Return ResourceManager.GetString("calculated_qty__total_qty_on_hand__product_min_qty_then", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property call_back_after() As String
            Get
                Return ResourceManager.GetString("call_back_after", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property call_back_date() As String
            Get
                Return ResourceManager.GetString("call_back_date", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property call_back_time() As String
            Get
                Return ResourceManager.GetString("call_back_time", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property call_center() As String
            Get
                Return ResourceManager.GetString("call_center", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property call_center__fulfillment() As String
            Get
                Return ResourceManager.GetString("call_center__fulfillment", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property call_center_fulfillment_sale() As String
            Get
                Return ResourceManager.GetString("call_center_fulfillment_sale", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property call_centre() As String
            Get
                Return ResourceManager.GetString("call_centre", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property call_performance() As String
            Get
                Return ResourceManager.GetString("call_performance", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property call_performance_sale_order_details() As String
            Get
                Return ResourceManager.GetString("call_performance_sale_order_details", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property call_result() As String
            Get
                Return ResourceManager.GetString("call_result", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property call_type() As String
            Get
                Return ResourceManager.GetString("call_type", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property call_view() As String
            Get
                Return ResourceManager.GetString("call_view", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property campaign() As String
            Get
                Return ResourceManager.GetString("campaign", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property campaign_category() As String
            Get
                Return ResourceManager.GetString("campaign_category", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property campaign_catogery() As String
            Get
                Return ResourceManager.GetString("campaign_catogery", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property campaign_channel() As String
            Get
                Return ResourceManager.GetString("campaign_channel", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property campaign_code() As String
            Get
                Return ResourceManager.GetString("campaign_code", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property campaign_group() As String
            Get
                Return ResourceManager.GetString("campaign_group", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property campaign_name() As String
            Get
                Return ResourceManager.GetString("campaign_name", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property campaign_notes() As String
            Get
                Return ResourceManager.GetString("campaign_notes", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property campaign_prospects() As String
            Get
                Return ResourceManager.GetString("campaign_prospects", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property campaign_search() As String
            Get
                Return ResourceManager.GetString("campaign_search", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property campaign_status() As String
            Get
                Return ResourceManager.GetString("campaign_status", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property campaigns() As String
            Get
                Return ResourceManager.GetString("campaigns", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property cancel() As String
            Get
                Return ResourceManager.GetString("cancel", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property cancel__unallocated_orders() As String
            Get
                Return ResourceManager.GetString("cancel__unallocated_orders", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property cancel_all() As String
            Get
                Return ResourceManager.GetString("cancel_all", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property cancel_despatch() As String
            Get
                Return ResourceManager.GetString("cancel_despatch", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property cancel_gra() As String
            Get
                Return ResourceManager.GetString("cancel_gra", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property cancel_grn() As String
            Get
                Return ResourceManager.GetString("cancel_grn", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property cancel_layaway() As String
            Get
                Return ResourceManager.GetString("cancel_layaway", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property cancel_order() As String
            Get
                Return ResourceManager.GetString("cancel_order", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property cancel_orders() As String
            Get
                Return ResourceManager.GetString("cancel_orders", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property cancel_po() As String
            Get
                Return ResourceManager.GetString("cancel_po", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property cancel_receive() As String
            Get
                Return ResourceManager.GetString("cancel_receive", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property cancel_remainder() As String
            Get
                Return ResourceManager.GetString("cancel_remainder", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property cancel_return() As String
            Get
                Return ResourceManager.GetString("cancel_return", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property cancel_sale_order() As String
            Get
                Return ResourceManager.GetString("cancel_sale_order", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property canceled() As String
            Get
                Return ResourceManager.GetString("canceled", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property canceled_sales() As String
            Get
                Return ResourceManager.GetString("canceled_sales", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property cancelled() As String
            Get
                Return ResourceManager.GetString("cancelled", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property cancelled_sales() As String
            Get
                Return ResourceManager.GetString("cancelled_sales", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property cannot_addupdate_the_record_it_is_already() As String
            Get
                Return ResourceManager.GetString("cannot_addupdate_the_record_it_is_already", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property cannot_delete_documents_that_are_already_being_used() As String
            Get
                Return ResourceManager.GetString("cannot_delete_documents_that_are_already_being_used", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property cannot_delete_the_record_it_has_been_used_by() As String
            Get
                Return ResourceManager.GetString("cannot_delete_the_record_it_has_been_used_by", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property cannot_despatch_more_than_the_allowed_quantity() As String
            Get
                Return ResourceManager.GetString("cannot_despatch_more_than_the_allowed_quantity", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property cannot_disregard_more_than_the_allowed_quantity() As String
            Get
                Return ResourceManager.GetString("cannot_disregard_more_than_the_allowed_quantity", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property cannot_undo_despatch_more_than_the_despatched_quantity() As String
            Get
                Return ResourceManager.GetString("cannot_undo_despatch_more_than_the_despatched_quantity", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property cannot_undodisregard_more_than_the_allowed_quantity() As String
            Get
                Return ResourceManager.GetString("cannot_undodisregard_more_than_the_allowed_quantity", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property cannot_updatedelete_the_record_it_has_been_changed_by() As String
            Get
                Return ResourceManager.GetString("cannot_updatedelete_the_record_it_has_been_changed_by", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property card() As String
            Get
                Return ResourceManager.GetString("card", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property card_no() As String
            Get
                Return ResourceManager.GetString("card_no", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property card_number() As String
            Get
                Return ResourceManager.GetString("card_number", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property card_type() As String
            Get
                Return ResourceManager.GetString("card_type", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property cards() As String
            Get
                Return ResourceManager.GetString("cards", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property cash() As String
            Get
                Return ResourceManager.GetString("cash", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property cash_back() As String
            Get
                Return ResourceManager.GetString("cash_back", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property cash_back_amount() As String
            Get
                Return ResourceManager.GetString("cash_back_amount", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property cash_back_claim() As String
            Get
                Return ResourceManager.GetString("cash_back_claim", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property cash_back_claim_bb() As String
            Get
                Return ResourceManager.GetString("cash_back_claim_bb", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property cash_back_claim_bb_search() As String
            Get
                Return ResourceManager.GetString("cash_back_claim_bb_search", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property cash_back_details() As String
            Get
                Return ResourceManager.GetString("cash_back_details", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property cash_back_discount() As String
            Get
                Return ResourceManager.GetString("cash_back_discount", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property cash_back_export() As String
            Get
                Return ResourceManager.GetString("cash_back_export", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property cash_back_handset() As String
            Get
                Return ResourceManager.GetString("cash_back_handset", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property cash_back_history_note() As String
            Get
                Return ResourceManager.GetString("cash_back_history_note", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property cash_back_price() As String
            Get
                Return ResourceManager.GetString("cash_back_price", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property cash_back_redemption() As String
            Get
                Return ResourceManager.GetString("cash_back_redemption", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property cash_back_stop_history() As String
            Get
                Return ResourceManager.GetString("cash_back_stop_history", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property cash_back_tariff() As String
            Get
                Return ResourceManager.GetString("cash_back_tariff", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property cash_back_view() As String
            Get
                Return ResourceManager.GetString("cash_back_view", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property cash_back_voucher() As String
            Get
                Return ResourceManager.GetString("cash_back_voucher", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property cash_back_voucher_reference() As String
            Get
                Return ResourceManager.GetString("cash_back_voucher_reference", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property cash_back_voucher_search() As String
            Get
                Return ResourceManager.GetString("cash_back_voucher_search", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property cash_count() As String
            Get
                Return ResourceManager.GetString("cash_count", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property cash_put_away() As String
            Get
                Return ResourceManager.GetString("cash_put_away", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property category() As String
            Get
                Return ResourceManager.GetString("category", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property category_cash_back() As String
            Get
                Return ResourceManager.GetString("category_cash_back", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property category_cash_back_payment_schedule() As String
            Get
                Return ResourceManager.GetString("category_cash_back_payment_schedule", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property category_commission() As String
            Get
                Return ResourceManager.GetString("category_commission", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property category_name() As String
            Get
                Return ResourceManager.GetString("category_name", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property cc() As String
            Get
                Return ResourceManager.GetString("cc", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property change() As String
            Get
                Return ResourceManager.GetString("change", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property change_cash_back_payment_term() As String
            Get
                Return ResourceManager.GetString("change_cash_back_payment_term", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property change_commission_element() As String
            Get
                Return ResourceManager.GetString("change_commission_element", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property change_connection_date() As String
            Get
                Return ResourceManager.GetString("change_connection_date", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property change_employee() As String
            Get
                Return ResourceManager.GetString("change_employee", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property change_handset() As String
            Get
                Return ResourceManager.GetString("change_handset", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property change_mapping() As String
            Get
                Return ResourceManager.GetString("change_mapping", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property change_network_password() As String
            Get
                Return ResourceManager.GetString("change_network_password", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property change_network_password_request() As String
            Get
                Return ResourceManager.GetString("change_network_password_request", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property change_password() As String
            Get
                Return ResourceManager.GetString("change_password", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property change_sim_card() As String
            Get
                Return ResourceManager.GetString("change_sim_card", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property change_status_of_selected_items_to() As String
            Get
                Return ResourceManager.GetString("change_status_of_selected_items_to", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property change_supplier_detail() As String
            Get
                Return ResourceManager.GetString("change_supplier_detail", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property change_supplier_product_code() As String
            Get
                Return ResourceManager.GetString("change_supplier_product_code", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property change_tariff() As String
            Get
                Return ResourceManager.GetString("change_tariff", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property changes_to_selected_customer_information() As String
            Get
                Return ResourceManager.GetString("changes_to_selected_customer_information", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property channel() As String
            Get
                Return ResourceManager.GetString("channel", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property channel_breakdown() As String
            Get
                Return ResourceManager.GetString("channel_breakdown", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property channel_sale_breakdown() As String
            Get
                Return ResourceManager.GetString("channel_sale_breakdown", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property channelid() As String
            Get
                Return ResourceManager.GetString("channelid", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property channels() As String
            Get
                Return ResourceManager.GetString("channels", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property channels_ordered_for() As String
            Get
                Return ResourceManager.GetString("channels_ordered_for", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property cheapest_supplierprice() As String
            Get
                Return ResourceManager.GetString("cheapest_supplierprice", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property check() As String
            Get
                Return ResourceManager.GetString("check", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property check_availability() As String
            Get
                Return ResourceManager.GetString("check_availability", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property check_avalibilty() As String
            Get
                Return ResourceManager.GetString("check_avalibilty", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property check_connectivity() As String
            Get
                Return ResourceManager.GetString("check_connectivity", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property check_notifications() As String
            Get
                Return ResourceManager.GetString("check_notifications", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property check_offers() As String
            Get
                Return ResourceManager.GetString("check_offers", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property cheque() As String
            Get
                Return ResourceManager.GetString("cheque", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property cheque_no() As String
            Get
                Return ResourceManager.GetString("cheque_no", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property cheque_number() As String
            Get
                Return ResourceManager.GetString("cheque_number", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property cheques() As String
            Get
                Return ResourceManager.GetString("cheques", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property cheques_count() As String
            Get
                Return ResourceManager.GetString("cheques_count", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property choose_other_components() As String
            Get
                Return ResourceManager.GetString("choose_other_components", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property city() As String
            Get
                Return ResourceManager.GetString("city", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property city_link() As String
            Get
                Return ResourceManager.GetString("city_link", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property citytown() As String
            Get
                Return ResourceManager.GetString("citytown", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property claiming_date() As String
            Get
                Return ResourceManager.GetString("claiming_date", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property claw_back() As String
            Get
                Return ResourceManager.GetString("claw_back", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property claw_back_file() As String
            Get
                Return ResourceManager.GetString("claw_back_file", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property claw_back_reason() As String
            Get
                Return ResourceManager.GetString("claw_back_reason", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property clawed_back() As String
            Get
                Return ResourceManager.GetString("clawed_back", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property clear() As String
            Get
                Return ResourceManager.GetString("clear", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property clear_errors() As String
            Get
                Return ResourceManager.GetString("clear_errors", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property clear_filter() As String
            Get
                Return ResourceManager.GetString("clear_filter", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property clear_products() As String
            Get
                Return ResourceManager.GetString("clear_products", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property clear_purchase_quantities() As String
            Get
                Return ResourceManager.GetString("clear_purchase_quantities", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property click_here_to_open_an_existing_despatch() As String
            Get
                Return ResourceManager.GetString("click_here_to_open_an_existing_despatch", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property click_here_to_pay_the_due_cash_back_amount_as_at_jan() As String
            Get
                Return ResourceManager.GetString("click_here_to_pay_the_due_cash_back_amount_as_at_jan", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property click_here_to_pay_the_due_cash_back_amount_as_at_today() As String
            Get
                Return ResourceManager.GetString("click_here_to_pay_the_due_cash_back_amount_as_at_today", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property click_here_to_pay_the_full_cash_back_amount_for_the_voucher() As String
            Get
                Return ResourceManager.GetString("click_here_to_pay_the_full_cash_back_amount_for_the_voucher", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property click_here_to_printview_credit_check_information_for_the_customer() As String
            Get
                Return ResourceManager.GetString("click_here_to_printview_credit_check_information_for_the_customer", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property click_show_all_to_display_the_rest_of_the_products() As String
            Get
                Return ResourceManager.GetString("click_show_all_to_display_the_rest_of_the_products", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property click_the_button_to_disregard_the_entered_item_quantity() As String
            Get
                Return ResourceManager.GetString("click_the_button_to_disregard_the_entered_item_quantity", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property click_the_button_to_refine_the_prospects_click_on_the_link_to_view_prospects() As String
            Get
                Return ResourceManager.GetString("click_the_button_to_refine_the_prospects_click_on_the_link_to_view_prospects", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property click_the_button_to_undo_disregard_the_entered_item_quantity() As String
            Get
                Return ResourceManager.GetString("click_the_button_to_undo_disregard_the_entered_item_quantity", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property click_to_allocate_to_the_selected_usersgroupssites() As String
            Get
                Return ResourceManager.GetString("click_to_allocate_to_the_selected_usersgroupssites", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property clientdealer() As String
            Get
                Return ResourceManager.GetString("clientdealer", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property clients_with_marketing_preferences() As String
            Get
                Return ResourceManager.GetString("clients_with_marketing_preferences", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property clock_in() As String
            Get
                Return ResourceManager.GetString("clock_in", resourceCulture)
            End Get
        End Property

    End Class
End Namespace
