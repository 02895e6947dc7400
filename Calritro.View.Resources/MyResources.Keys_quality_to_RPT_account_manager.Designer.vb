Option Strict On
Option Explicit On

Namespace My.Resources

    Partial Public Class MyResources

        Public Shared ReadOnly Property quality() As String
            Get
                Return ResourceManager.GetString("quality", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property quantity() As String
            Get
                Return ResourceManager.GetString("quantity", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property quantity_in_backorder() As String
            Get
                Return ResourceManager.GetString("quantity_in_backorder", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property quantity_in_order() As String
            Get
                Return ResourceManager.GetString("quantity_in_order", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property quantity_in_stock() As String
            Get
                Return ResourceManager.GetString("quantity_in_stock", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property quantity_on_hand__quantity_on_order____quantity_on_backorder() As String
            Get
                Return ResourceManager.GetString("quantity_on_hand__quantity_on_order____quantity_on_backorder", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property quantity_selected() As String
            Get
                Return ResourceManager.GetString("quantity_selected", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property quantity_to_reject() As String
            Get
                Return ResourceManager.GetString("quantity_to_reject", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property quantity_to_undo_despatch() As String
            Get
                Return ResourceManager.GetString("quantity_to_undo_despatch", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property quantity_to_undo_receive() As String
            Get
                Return ResourceManager.GetString("quantity_to_undo_receive", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property quantity_to_undo_reject() As String
            Get
                Return ResourceManager.GetString("quantity_to_undo_reject", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property query() As String
            Get
                Return ResourceManager.GetString("query", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property query__allocate() As String
            Get
                Return ResourceManager.GetString("query__allocate", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property query_name() As String
            Get
                Return ResourceManager.GetString("query_name", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property query_search() As String
            Get
                Return ResourceManager.GetString("query_search", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property query_status() As String
            Get
                Return ResourceManager.GetString("query_status", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property quotation() As String
            Get
                Return ResourceManager.GetString("quotation", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property quotation_pending() As String
            Get
                Return ResourceManager.GetString("quotation_pending", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property quote() As String
            Get
                Return ResourceManager.GetString("quote", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property ra_level() As String
            Get
                Return ResourceManager.GetString("ra_level", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property ra_number() As String
            Get
                Return ResourceManager.GetString("ra_number", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property ra_number1() As String
            Get
                Return ResourceManager.GetString("ra_number1", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property radiobutton() As String
            Get
                Return ResourceManager.GetString("radiobutton", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property raise_and_open_invoice() As String
            Get
                Return ResourceManager.GetString("raise_and_open_invoice", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property raise_invoice() As String
            Get
                Return ResourceManager.GetString("raise_invoice", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property re() As String
            Get
                Return ResourceManager.GetString("re", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property read() As String
            Get
                Return ResourceManager.GetString("read", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property read_terms_and_conditions() As String
            Get
                Return ResourceManager.GetString("read_terms_and_conditions", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property ready_to_import() As String
            Get
                Return ResourceManager.GetString("ready_to_import", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property realtime() As String
            Get
                Return ResourceManager.GetString("realtime", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property reason() As String
            Get
                Return ResourceManager.GetString("reason", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property reason_code() As String
            Get
                Return ResourceManager.GetString("reason_code", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property reason_text() As String
            Get
                Return ResourceManager.GetString("reason_text", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property reassign() As String
            Get
                Return ResourceManager.GetString("reassign", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property reassign_prospects_from() As String
            Get
                Return ResourceManager.GetString("reassign_prospects_from", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property receipt() As String
            Get
                Return ResourceManager.GetString("receipt", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property receipt_format() As String
            Get
                Return ResourceManager.GetString("receipt_format", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property receipt_printer() As String
            Get
                Return ResourceManager.GetString("receipt_printer", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property receive() As String
            Get
                Return ResourceManager.GetString("receive", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property receive_all() As String
            Get
                Return ResourceManager.GetString("receive_all", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property receive_buyback() As String
            Get
                Return ResourceManager.GetString("receive_buyback", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property receive_call() As String
            Get
                Return ResourceManager.GetString("receive_call", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property receive_format() As String
            Get
                Return ResourceManager.GetString("receive_format", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property receive_goods() As String
            Get
                Return ResourceManager.GetString("receive_goods", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property receive_grn() As String
            Get
                Return ResourceManager.GetString("receive_grn", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property receive_item() As String
            Get
                Return ResourceManager.GetString("receive_item", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property receive_item_from_file() As String
            Get
                Return ResourceManager.GetString("receive_item_from_file", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property receive_items() As String
            Get
                Return ResourceManager.GetString("receive_items", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property receive_method() As String
            Get
                Return ResourceManager.GetString("receive_method", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property receive_non_trackable_product() As String
            Get
                Return ResourceManager.GetString("receive_non_trackable_product", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property receive_payments() As String
            Get
                Return ResourceManager.GetString("receive_payments", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property receive_products() As String
            Get
                Return ResourceManager.GetString("receive_products", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property receive_returned_item() As String
            Get
                Return ResourceManager.GetString("receive_returned_item", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property receive_returned_stock__select_items_to_receive() As String
            Get
                Return ResourceManager.GetString("receive_returned_stock__select_items_to_receive", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property receive_stock() As String
            Get
                Return ResourceManager.GetString("receive_stock", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property receive_trackable_product() As String
            Get
                Return ResourceManager.GetString("receive_trackable_product", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property receive_trackable_product__orange_samsung_d() As String
            Get
                Return ResourceManager.GetString("receive_trackable_product__orange_samsung_d", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property received() As String
            Get
                Return ResourceManager.GetString("received", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property received_again() As String
            Get
                Return ResourceManager.GetString("received_again", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property received_at() As String
            Get
                Return ResourceManager.GetString("received_at", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property received_by() As String
            Get
                Return ResourceManager.GetString("received_by", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property received_credit_note() As String
            Get
                Return ResourceManager.GetString("received_credit_note", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property received_date() As String
            Get
                Return ResourceManager.GetString("received_date", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property received_from() As String
            Get
                Return ResourceManager.GetString("received_from", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property received_from_file() As String
            Get
                Return ResourceManager.GetString("received_from_file", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property received_goods() As String
            Get
                Return ResourceManager.GetString("received_goods", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property received_items() As String
            Get
                Return ResourceManager.GetString("received_items", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property received_items_only() As String
            Get
                Return ResourceManager.GetString("received_items_only", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property received_payments() As String
            Get
                Return ResourceManager.GetString("received_payments", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property received_products() As String
            Get
                Return ResourceManager.GetString("received_products", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property received_quantity() As String
            Get
                Return ResourceManager.GetString("received_quantity", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property received_value() As String
            Get
                Return ResourceManager.GetString("received_value", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property receiving_address() As String
            Get
                Return ResourceManager.GetString("receiving_address", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property receiving_item() As String
            Get
                Return ResourceManager.GetString("receiving_item", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property receiving_price() As String
            Get
                Return ResourceManager.GetString("receiving_price", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property receiving_quantity() As String
            Get
                Return ResourceManager.GetString("receiving_quantity", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property receiving_site() As String
            Get
                Return ResourceManager.GetString("receiving_site", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property receiving_status() As String
            Get
                Return ResourceManager.GetString("receiving_status", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property recent() As String
            Get
                Return ResourceManager.GetString("recent", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property recent_statements() As String
            Get
                Return ResourceManager.GetString("recent_statements", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property recieve_grn() As String
            Get
                Return ResourceManager.GetString("recieve_grn", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property recipient_type() As String
            Get
                Return ResourceManager.GetString("recipient_type", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property reconcile() As String
            Get
                Return ResourceManager.GetString("reconcile", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property reconciled_up_to() As String
            Get
                Return ResourceManager.GetString("reconciled_up_to", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property reconciled_up_to_dates() As String
            Get
                Return ResourceManager.GetString("reconciled_up_to_dates", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property reconciliation_discrepancy_reason() As String
            Get
                Return ResourceManager.GetString("reconciliation_discrepancy_reason", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property records_for_over_sold_items() As String
            Get
                Return ResourceManager.GetString("records_for_over_sold_items", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property recurring() As String
            Get
                Return ResourceManager.GetString("recurring", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property recurs_every() As String
            Get
                Return ResourceManager.GetString("recurs_every", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property redeem_cash_back() As String
            Get
                Return ResourceManager.GetString("redeem_cash_back", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property redeem_cash_backbb() As String
            Get
                Return ResourceManager.GetString("redeem_cash_backbb", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property reduce_the_order_quatity_of_the_follwing_products() As String
            Get
                Return ResourceManager.GetString("reduce_the_order_quatity_of_the_follwing_products", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property reenter_phone_number() As String
            Get
                Return ResourceManager.GetString("reenter_phone_number", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property ref() As String
            Get
                Return ResourceManager.GetString("ref", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property reference() As String
            Get
                Return ResourceManager.GetString("reference", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property reference_no() As String
            Get
                Return ResourceManager.GetString("reference_no", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property refesh_time_min() As String
            Get
                Return ResourceManager.GetString("refesh_time_min", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property refference() As String
            Get
                Return ResourceManager.GetString("refference", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property refineedit_query() As String
            Get
                Return ResourceManager.GetString("refineedit_query", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property refresh() As String
            Get
                Return ResourceManager.GetString("refresh", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property refresh_data() As String
            Get
                Return ResourceManager.GetString("refresh_data", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property refresh_data_after_sale() As String
            Get
                Return ResourceManager.GetString("refresh_data_after_sale", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property refresh_interval_m() As String
            Get
                Return ResourceManager.GetString("refresh_interval_m", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property refreshing() As String
            Get
                Return ResourceManager.GetString("refreshing", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property refund() As String
            Get
                Return ResourceManager.GetString("refund", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property reg_number() As String
            Get
                Return ResourceManager.GetString("reg_number", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property regarding_date() As String
            Get
                Return ResourceManager.GetString("regarding_date", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property region() As String
            Get
                Return ResourceManager.GetString("region", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property register() As String
            Get
                Return ResourceManager.GetString("register", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property register_connection() As String
            Get
                Return ResourceManager.GetString("register_connection", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property register_connection_auto() As String
            Get
                Return ResourceManager.GetString("register_connection_auto", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property register_connection_automatically_with_the_network() As String
            Get
                Return ResourceManager.GetString("register_connection_automatically_with_the_network", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property register_connection_return() As String
            Get
                Return ResourceManager.GetString("register_connection_return", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property register_dealer_connection_returnexchange() As String
            Get
                Return ResourceManager.GetString("register_dealer_connection_returnexchange", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property register_discrepancies() As String
            Get
                Return ResourceManager.GetString("register_discrepancies", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property register_handset() As String
            Get
                Return ResourceManager.GetString("register_handset", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property register_payment() As String
            Get
                Return ResourceManager.GetString("register_payment", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property register_unrecognised_payments() As String
            Get
                Return ResourceManager.GetString("register_unrecognised_payments", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property registered_date() As String
            Get
                Return ResourceManager.GetString("registered_date", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property registered_name() As String
            Get
                Return ResourceManager.GetString("registered_name", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property reject() As String
            Get
                Return ResourceManager.GetString("reject", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property reject_all_suspected_duplicates() As String
            Get
                Return ResourceManager.GetString("reject_all_suspected_duplicates", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property reject_file() As String
            Get
                Return ResourceManager.GetString("reject_file", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property reject_returns() As String
            Get
                Return ResourceManager.GetString("reject_returns", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property rejected() As String
            Get
                Return ResourceManager.GetString("rejected", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property rejected_dealer_returns() As String
            Get
                Return ResourceManager.GetString("rejected_dealer_returns", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property rejected_due_to_insufficient_stock() As String
            Get
                Return ResourceManager.GetString("rejected_due_to_insufficient_stock", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property rejected_po() As String
            Get
                Return ResourceManager.GetString("rejected_po", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property rejected_quantity() As String
            Get
                Return ResourceManager.GetString("rejected_quantity", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property rejected_returns_pending() As String
            Get
                Return ResourceManager.GetString("rejected_returns_pending", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property rejected_sale_orders() As String
            Get
                Return ResourceManager.GetString("rejected_sale_orders", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property rejected_sale_returns() As String
            Get
                Return ResourceManager.GetString("rejected_sale_returns", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property rejection_reason() As String
            Get
                Return ResourceManager.GetString("rejection_reason", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property release_all() As String
            Get
                Return ResourceManager.GetString("release_all", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property released_by() As String
            Get
                Return ResourceManager.GetString("released_by", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property remain_existing_cash_back() As String
            Get
                Return ResourceManager.GetString("remain_existing_cash_back", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property remind_later() As String
            Get
                Return ResourceManager.GetString("remind_later", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property remind_me_on() As String
            Get
                Return ResourceManager.GetString("remind_me_on", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property reminder_task() As String
            Get
                Return ResourceManager.GetString("reminder_task", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property reminder_to() As String
            Get
                Return ResourceManager.GetString("reminder_to", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property remittance_advice() As String
            Get
                Return ResourceManager.GetString("remittance_advice", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property remittance_advice_printed() As String
            Get
                Return ResourceManager.GetString("remittance_advice_printed", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property remove() As String
            Get
                Return ResourceManager.GetString("remove", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property remove_connection() As String
            Get
                Return ResourceManager.GetString("remove_connection", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property remove_connections() As String
            Get
                Return ResourceManager.GetString("remove_connections", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property remove_filter() As String
            Get
                Return ResourceManager.GetString("remove_filter", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property remove_item() As String
            Get
                Return ResourceManager.GetString("remove_item", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property remove_item_from() As String
            Get
                Return ResourceManager.GetString("remove_item_from", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property remove_or_add_unattached_phone_no() As String
            Get
                Return ResourceManager.GetString("remove_or_add_unattached_phone_no", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property remove_payment() As String
            Get
                Return ResourceManager.GetString("remove_payment", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property remove_phone_no() As String
            Get
                Return ResourceManager.GetString("remove_phone_no", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property remove_selected() As String
            Get
                Return ResourceManager.GetString("remove_selected", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property remove_stop() As String
            Get
                Return ResourceManager.GetString("remove_stop", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property renewal_date() As String
            Get
                Return ResourceManager.GetString("renewal_date", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property renewal_date_from() As String
            Get
                Return ResourceManager.GetString("renewal_date_from", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property renewal_date_to() As String
            Get
                Return ResourceManager.GetString("renewal_date_to", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property renewal_eligibility_date() As String
            Get
                Return ResourceManager.GetString("renewal_eligibility_date", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property reorder_period_in_days() As String
            Get
                Return ResourceManager.GetString("reorder_period_in_days", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property reorder_quantity() As String
            Get
                Return ResourceManager.GetString("reorder_quantity", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property reordering_type() As String
            Get
                Return ResourceManager.GetString("reordering_type", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property replace_all_suspected_duplicates() As String
            Get
                Return ResourceManager.GetString("replace_all_suspected_duplicates", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property replenishing_formula() As String
            Get
                Return ResourceManager.GetString("replenishing_formula", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property replenshing_formula() As String
            Get
                Return ResourceManager.GetString("replenshing_formula", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property reply() As String
            Get
                Return ResourceManager.GetString("reply", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property report_filter() As String
            Get
                Return ResourceManager.GetString("report_filter", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property report_printer() As String
            Get
                Return ResourceManager.GetString("report_printer", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property report_web_address() As String
            Get
                Return ResourceManager.GetString("report_web_address", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property reprint_pick_list() As String
            Get
                Return ResourceManager.GetString("reprint_pick_list", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property request_in_progress() As String
            Get
                Return ResourceManager.GetString("request_in_progress", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property request_progress() As String
            Get
                Return ResourceManager.GetString("request_progress", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property request_submitted_by() As String
            Get
                Return ResourceManager.GetString("request_submitted_by", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property request_submitted_on() As String
            Get
                Return ResourceManager.GetString("request_submitted_on", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property request_type() As String
            Get
                Return ResourceManager.GetString("request_type", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property require_clock_in() As String
            Get
                Return ResourceManager.GetString("require_clock_in", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property required_qty() As String
            Get
                Return ResourceManager.GetString("required_qty", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property requirement_pending() As String
            Get
                Return ResourceManager.GetString("requirement_pending", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property requirements() As String
            Get
                Return ResourceManager.GetString("requirements", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property resend_attempts() As String
            Get
                Return ResourceManager.GetString("resend_attempts", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property resend_to_supplier() As String
            Get
                Return ResourceManager.GetString("resend_to_supplier", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property reserve_comment() As String
            Get
                Return ResourceManager.GetString("reserve_comment", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property reserve_order() As String
            Get
                Return ResourceManager.GetString("reserve_order", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property reserved() As String
            Get
                Return ResourceManager.GetString("reserved", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property reserved_by() As String
            Get
                Return ResourceManager.GetString("reserved_by", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property reserved_comments() As String
            Get
                Return ResourceManager.GetString("reserved_comments", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property reserved_po() As String
            Get
                Return ResourceManager.GetString("reserved_po", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property reset() As String
            Get
                Return ResourceManager.GetString("reset", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property reset_based_on_company_target_equally() As String
            Get
                Return ResourceManager.GetString("reset_based_on_company_target_equally", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property reset_based_on_company_target_proportionally() As String
            Get
                Return ResourceManager.GetString("reset_based_on_company_target_proportionally", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property residential_status() As String
            Get
                Return ResourceManager.GetString("residential_status", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property resolve__no_adjustment() As String
            Get
                Return ResourceManager.GetString("resolve__no_adjustment", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property resolve__paid_amount_adjusted() As String
            Get
                Return ResourceManager.GetString("resolve__paid_amount_adjusted", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property resolve_commission_dispute() As String
            Get
                Return ResourceManager.GetString("resolve_commission_dispute", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property resolve_connection_disputes_by() As String
            Get
                Return ResourceManager.GetString("resolve_connection_disputes_by", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property resolve_discrepancy() As String
            Get
                Return ResourceManager.GetString("resolve_discrepancy", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property resolve_disputes() As String
            Get
                Return ResourceManager.GetString("resolve_disputes", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property resolve_reason() As String
            Get
                Return ResourceManager.GetString("resolve_reason", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property resolve_unrecognised_payments_by() As String
            Get
                Return ResourceManager.GetString("resolve_unrecognised_payments_by", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property resolved() As String
            Get
                Return ResourceManager.GetString("resolved", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property resolved_by() As String
            Get
                Return ResourceManager.GetString("resolved_by", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property resolved_date() As String
            Get
                Return ResourceManager.GetString("resolved_date", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property response_status() As String
            Get
                Return ResourceManager.GetString("response_status", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property restocking_fee() As String
            Get
                Return ResourceManager.GetString("restocking_fee", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property restore_default() As String
            Get
                Return ResourceManager.GetString("restore_default", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property result() As String
            Get
                Return ResourceManager.GetString("result", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property retail() As String
            Get
                Return ResourceManager.GetString("retail", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property retail_fulfillment_sale() As String
            Get
                Return ResourceManager.GetString("retail_fulfillment_sale", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property retrieve_layaway() As String
            Get
                Return ResourceManager.GetString("retrieve_layaway", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property retrieve_top() As String
            Get
                Return ResourceManager.GetString("retrieve_top", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property retry() As String
            Get
                Return ResourceManager.GetString("retry", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property return_all_components() As String
            Get
                Return ResourceManager.GetString("return_all_components", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property return_assigned_by() As String
            Get
                Return ResourceManager.GetString("return_assigned_by", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property return_authorisation_reference() As String
            Get
                Return ResourceManager.GetString("return_authorisation_reference", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property return_comment() As String
            Get
                Return ResourceManager.GetString("return_comment", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property return_date() As String
            Get
                Return ResourceManager.GetString("return_date", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property return_destination() As String
            Get
                Return ResourceManager.GetString("return_destination", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property return_details() As String
            Get
                Return ResourceManager.GetString("return_details", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property return_item() As String
            Get
                Return ResourceManager.GetString("return_item", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property return_item_detail() As String
            Get
                Return ResourceManager.GetString("return_item_detail", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property return_item_details() As String
            Get
                Return ResourceManager.GetString("return_item_details", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property return_location() As String
            Get
                Return ResourceManager.GetString("return_location", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property return_note() As String
            Get
                Return ResourceManager.GetString("return_note", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property return_number() As String
            Get
                Return ResourceManager.GetString("return_number", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property return_options() As String
            Get
                Return ResourceManager.GetString("return_options", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property return_options_for() As String
            Get
                Return ResourceManager.GetString("return_options_for", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property return_period_is_expired() As String
            Get
                Return ResourceManager.GetString("return_period_is_expired", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property return_pool() As String
            Get
                Return ResourceManager.GetString("return_pool", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property return_pool_qty() As String
            Get
                Return ResourceManager.GetString("return_pool_qty", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property return_reason() As String
            Get
                Return ResourceManager.GetString("return_reason", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property return_reference() As String
            Get
                Return ResourceManager.GetString("return_reference", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property return_site() As String
            Get
                Return ResourceManager.GetString("return_site", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property return_status() As String
            Get
                Return ResourceManager.GetString("return_status", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property return_stock() As String
            Get
                Return ResourceManager.GetString("return_stock", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property return_to_campaign() As String
            Get
                Return ResourceManager.GetString("return_to_campaign", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property return_windowin_days() As String
            Get
                Return ResourceManager.GetString("return_windowin_days", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property returned() As String
            Get
                Return ResourceManager.GetString("returned", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property returned__exchanged_model__imei() As String
            Get
                Return ResourceManager.GetString("returned__exchanged_model__imei", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property returned__exchanged_tariff_name() As String
            Get
                Return ResourceManager.GetString("returned__exchanged_tariff_name", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property returned_by() As String
            Get
                Return ResourceManager.GetString("returned_by", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property returned_date() As String
            Get
                Return ResourceManager.GetString("returned_date", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property returned_items() As String
            Get
                Return ResourceManager.GetString("returned_items", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property returned_quantity() As String
            Get
                Return ResourceManager.GetString("returned_quantity", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property returned_site() As String
            Get
                Return ResourceManager.GetString("returned_site", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property returnexchange() As String
            Get
                Return ResourceManager.GetString("returnexchange", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property returnexchange_details() As String
            Get
                Return ResourceManager.GetString("returnexchange_details", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property returning_site() As String
            Get
                Return ResourceManager.GetString("returning_site", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property reverse() As String
            Get
                Return ResourceManager.GetString("reverse", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property reverse_charge_vat_rule_applied() As String
            Get
                Return ResourceManager.GetString("reverse_charge_vat_rule_applied", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property reverse_statement() As String
            Get
                Return ResourceManager.GetString("reverse_statement", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property reverse_the_cash_back_redeemed_invoice() As String
            Get
                Return ResourceManager.GetString("reverse_the_cash_back_redeemed_invoice", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property review_changes() As String
            Get
                Return ResourceManager.GetString("review_changes", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property review_complete() As String
            Get
                Return ResourceManager.GetString("review_complete", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property review_payment_details() As String
            Get
                Return ResourceManager.GetString("review_payment_details", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property review_payments() As String
            Get
                Return ResourceManager.GetString("review_payments", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property review_proofs() As String
            Get
                Return ResourceManager.GetString("review_proofs", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property review_status() As String
            Get
                Return ResourceManager.GetString("review_status", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property ro_no() As String
            Get
                Return ResourceManager.GetString("ro_no", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property ro_reference() As String
            Get
                Return ResourceManager.GetString("ro_reference", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property roaming() As String
            Get
                Return ResourceManager.GetString("roaming", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property roaming_authorised() As String
            Get
                Return ResourceManager.GetString("roaming_authorised", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_ac_holders_name() As String
            Get
                Return ResourceManager.GetString("RPT_ac_holders_name", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_account_code() As String
            Get
                Return ResourceManager.GetString("RPT_account_code", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_account_holder() As String
            Get
                Return ResourceManager.GetString("RPT_account_holder", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_account_manager() As String
            Get
                Return ResourceManager.GetString("RPT_account_manager", resourceCulture)
            End Get
        End Property
    End Class
End Namespace
