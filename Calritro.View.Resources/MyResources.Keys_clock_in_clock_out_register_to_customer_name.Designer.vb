Option Strict On
Option Explicit On

Namespace My.Resources

    Partial Public Class MyResources

        Public Shared ReadOnly Property clock_in_clock_out_register() As String
            Get
                Return ResourceManager.GetString("clock_in_clock_out_register", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property clock_in_method() As String
            Get
                Return ResourceManager.GetString("clock_in_method", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property clock_out() As String
            Get
                Return ResourceManager.GetString("clock_out", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property close() As String
            Get
                Return ResourceManager.GetString("close", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property close_order() As String
            Get
                Return ResourceManager.GetString("close_order", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property close1() As String
            Get
                Return ResourceManager.GetString("close1", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property closing_balance() As String
            Get
                Return ResourceManager.GetString("closing_balance", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property cn_reference() As String
            Get
                Return ResourceManager.GetString("cn_reference", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property cn_status() As String
            Get
                Return ResourceManager.GetString("cn_status", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property cn_total() As String
            Get
                Return ResourceManager.GetString("cn_total", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property code() As String
            Get
                Return ResourceManager.GetString("code", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property collect() As String
            Get
                Return ResourceManager.GetString("collect", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property collect_despatch() As String
            Get
                Return ResourceManager.GetString("collect_despatch", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property collected() As String
            Get
                Return ResourceManager.GetString("collected", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property collected_by() As String
            Get
                Return ResourceManager.GetString("collected_by", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property collected_by_moco() As String
            Get
                Return ResourceManager.GetString("collected_by_moco", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property collection() As String
            Get
                Return ResourceManager.GetString("collection", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property collection_date_time() As String
            Get
                Return ResourceManager.GetString("collection_date_time", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property collection_reference() As String
            Get
                Return ResourceManager.GetString("collection_reference", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property column_data_format() As String
            Get
                Return ResourceManager.GetString("column_data_format", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property com() As String
            Get
                Return ResourceManager.GetString("com", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property combobox() As String
            Get
                Return ResourceManager.GetString("combobox", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property comma() As String
            Get
                Return ResourceManager.GetString("comma", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property comment() As String
            Get
                Return ResourceManager.GetString("comment", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property commentnote() As String
            Get
                Return ResourceManager.GetString("commentnote", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property comments() As String
            Get
                Return ResourceManager.GetString("comments", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property commentwill_be_shown_in_credit_noteinvoice() As String
            Get
                Return ResourceManager.GetString("commentwill_be_shown_in_credit_noteinvoice", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property commission() As String
            Get
                Return ResourceManager.GetString("commission", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property commission_claim_report() As String
            Get
                Return ResourceManager.GetString("commission_claim_report", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property commission_claw_back() As String
            Get
                Return ResourceManager.GetString("commission_claw_back", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property commission_discrepancy_report() As String
            Get
                Return ResourceManager.GetString("commission_discrepancy_report", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property commission_dispute_detail__connections() As String
            Get
                Return ResourceManager.GetString("commission_dispute_detail__connections", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property commission_dispute_detail__unrecognised_payments() As String
            Get
                Return ResourceManager.GetString("commission_dispute_detail__unrecognised_payments", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property commission_dispute_query_method() As String
            Get
                Return ResourceManager.GetString("commission_dispute_query_method", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property commission_dispute_report() As String
            Get
                Return ResourceManager.GetString("commission_dispute_report", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property commission_dispute_summary() As String
            Get
                Return ResourceManager.GetString("commission_dispute_summary", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property commission_due() As String
            Get
                Return ResourceManager.GetString("commission_due", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property commission_elements_with_rules() As String
            Get
                Return ResourceManager.GetString("commission_elements_with_rules", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property commission_elements_without_rules() As String
            Get
                Return ResourceManager.GetString("commission_elements_without_rules", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property commission_for_handset() As String
            Get
                Return ResourceManager.GetString("commission_for_handset", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property commission_import() As String
            Get
                Return ResourceManager.GetString("commission_import", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property commission_import_option() As String
            Get
                Return ResourceManager.GetString("commission_import_option", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property commission_name() As String
            Get
                Return ResourceManager.GetString("commission_name", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property commission_not_yet_reconciled() As String
            Get
                Return ResourceManager.GetString("commission_not_yet_reconciled", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property commission_paid() As String
            Get
                Return ResourceManager.GetString("commission_paid", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property commission_payment() As String
            Get
                Return ResourceManager.GetString("commission_payment", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property commission_payment_history() As String
            Get
                Return ResourceManager.GetString("commission_payment_history", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property commission_query_email_address() As String
            Get
                Return ResourceManager.GetString("commission_query_email_address", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property commission_received() As String
            Get
                Return ResourceManager.GetString("commission_received", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property commission_received_status() As String
            Get
                Return ResourceManager.GetString("commission_received_status", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property commission_reconciled_up_to() As String
            Get
                Return ResourceManager.GetString("commission_reconciled_up_to", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property commission_reconciliation() As String
            Get
                Return ResourceManager.GetString("commission_reconciliation", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property commission_reconciliation__resolve_disputes() As String
            Get
                Return ResourceManager.GetString("commission_reconciliation__resolve_disputes", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property commission_reconciliation_auto() As String
            Get
                Return ResourceManager.GetString("commission_reconciliation_auto", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property commission_reconciliation_status() As String
            Get
                Return ResourceManager.GetString("commission_reconciliation_status", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property commission_reference() As String
            Get
                Return ResourceManager.GetString("commission_reference", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property commission_statement() As String
            Get
                Return ResourceManager.GetString("commission_statement", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property commission_statement_search() As String
            Get
                Return ResourceManager.GetString("commission_statement_search", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property commission_view() As String
            Get
                Return ResourceManager.GetString("commission_view", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property communication() As String
            Get
                Return ResourceManager.GetString("communication", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property communication_data() As String
            Get
                Return ResourceManager.GetString("communication_data", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property communication_history() As String
            Get
                Return ResourceManager.GetString("communication_history", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property communication_list() As String
            Get
                Return ResourceManager.GetString("communication_list", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property communication_type() As String
            Get
                Return ResourceManager.GetString("communication_type", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property company() As String
            Get
                Return ResourceManager.GetString("company", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property company_information() As String
            Get
                Return ResourceManager.GetString("company_information", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property company_management() As String
            Get
                Return ResourceManager.GetString("company_management", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property company_name() As String
            Get
                Return ResourceManager.GetString("company_name", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property company_reg_no() As String
            Get
                Return ResourceManager.GetString("company_reg_no", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property company_reg_no1() As String
            Get
                Return ResourceManager.GetString("company_reg_no1", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property company_reg_number() As String
            Get
                Return ResourceManager.GetString("company_reg_number", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property company_target() As String
            Get
                Return ResourceManager.GetString("company_target", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property company_target__monthly_breakdown_for() As String
            Get
                Return ResourceManager.GetString("company_target__monthly_breakdown_for", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property company_targets() As String
            Get
                Return ResourceManager.GetString("company_targets", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property company_vat_no() As String
            Get
                Return ResourceManager.GetString("company_vat_no", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property company_vat_number() As String
            Get
                Return ResourceManager.GetString("company_vat_number", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property company_workflow() As String
            Get
                Return ResourceManager.GetString("company_workflow", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property company_workflow_setup() As String
            Get
                Return ResourceManager.GetString("company_workflow_setup", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property complete() As String
            Get
                Return ResourceManager.GetString("complete", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property complete__save() As String
            Get
                Return ResourceManager.GetString("complete__save", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property complete_and_print_invoices() As String
            Get
                Return ResourceManager.GetString("complete_and_print_invoices", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property complete_connection() As String
            Get
                Return ResourceManager.GetString("complete_connection", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property complete_invoice() As String
            Get
                Return ResourceManager.GetString("complete_invoice", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property complete_invoices() As String
            Get
                Return ResourceManager.GetString("complete_invoices", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property complete_order() As String
            Get
                Return ResourceManager.GetString("complete_order", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property complete_with_no_discrepancies() As String
            Get
                Return ResourceManager.GetString("complete_with_no_discrepancies", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property completed() As String
            Get
                Return ResourceManager.GetString("completed", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property completed_order() As String
            Get
                Return ResourceManager.GetString("completed_order", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property component() As String
            Get
                Return ResourceManager.GetString("component", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property component_type() As String
            Get
                Return ResourceManager.GetString("component_type", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property components() As String
            Get
                Return ResourceManager.GetString("components", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property concurrency_violation() As String
            Get
                Return ResourceManager.GetString("concurrency_violation", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property configuration() As String
            Get
                Return ResourceManager.GetString("configuration", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property configure_connection_import() As String
            Get
                Return ResourceManager.GetString("configure_connection_import", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property confirm_and_allocated() As String
            Get
                Return ResourceManager.GetString("confirm_and_allocated", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property confirm_password() As String
            Get
                Return ResourceManager.GetString("confirm_password", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property confirm_reject() As String
            Get
                Return ResourceManager.GetString("confirm_reject", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property confirm_reject_returns() As String
            Get
                Return ResourceManager.GetString("confirm_reject_returns", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property confirmed_and_allocated() As String
            Get
                Return ResourceManager.GetString("confirmed_and_allocated", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property confirmed_and_allocated_and_backorder() As String
            Get
                Return ResourceManager.GetString("confirmed_and_allocated_and_backorder", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property confirmed_and_backorder() As String
            Get
                Return ResourceManager.GetString("confirmed_and_backorder", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property confirmed_and_credit_stop() As String
            Get
                Return ResourceManager.GetString("confirmed_and_credit_stop", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property confirmed_and_credit_stop_and_back_order() As String
            Get
                Return ResourceManager.GetString("confirmed_and_credit_stop_and_back_order", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property confirmed_and_credit_stop_and_backorder() As String
            Get
                Return ResourceManager.GetString("confirmed_and_credit_stop_and_backorder", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property connect() As String
            Get
                Return ResourceManager.GetString("connect", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property connected_date() As String
            Get
                Return ResourceManager.GetString("connected_date", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property connected_date__nov() As String
            Get
                Return ResourceManager.GetString("connected_date__nov", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property connectedsold() As String
            Get
                Return ResourceManager.GetString("connectedsold", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property connecting() As String
            Get
                Return ResourceManager.GetString("connecting", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property connection() As String
            Get
                Return ResourceManager.GetString("connection", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property connection_commission() As String
            Get
                Return ResourceManager.GetString("connection_commission", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property connection_component() As String
            Get
                Return ResourceManager.GetString("connection_component", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property connection_date() As String
            Get
                Return ResourceManager.GetString("connection_date", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property connection_date_cannot_be_set_to_a_future_date() As String
            Get
                Return ResourceManager.GetString("connection_date_cannot_be_set_to_a_future_date", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property connection_description() As String
            Get
                Return ResourceManager.GetString("connection_description", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property connection_descrition() As String
            Get
                Return ResourceManager.GetString("connection_descrition", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property connection_detail() As String
            Get
                Return ResourceManager.GetString("connection_detail", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property connection_detail_history() As String
            Get
                Return ResourceManager.GetString("connection_detail_history", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property connection_details() As String
            Get
                Return ResourceManager.GetString("connection_details", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property connection_export() As String
            Get
                Return ResourceManager.GetString("connection_export", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property connection_import() As String
            Get
                Return ResourceManager.GetString("connection_import", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property connection_import_configuration() As String
            Get
                Return ResourceManager.GetString("connection_import_configuration", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property connection_import_history() As String
            Get
                Return ResourceManager.GetString("connection_import_history", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property connection_import_map() As String
            Get
                Return ResourceManager.GetString("connection_import_map", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property connection_list() As String
            Get
                Return ResourceManager.GetString("connection_list", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property connection_name() As String
            Get
                Return ResourceManager.GetString("connection_name", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property connection_new__upgrade__prepay() As String
            Get
                Return ResourceManager.GetString("connection_new__upgrade__prepay", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property connection_pending() As String
            Get
                Return ResourceManager.GetString("connection_pending", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property connection_product_search() As String
            Get
                Return ResourceManager.GetString("connection_product_search", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property connection_ref() As String
            Get
                Return ResourceManager.GetString("connection_ref", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property connection_reference() As String
            Get
                Return ResourceManager.GetString("connection_reference", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property connection_renewal_date() As String
            Get
                Return ResourceManager.GetString("connection_renewal_date", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property connection_search() As String
            Get
                Return ResourceManager.GetString("connection_search", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property connection_status() As String
            Get
                Return ResourceManager.GetString("connection_status", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property connection_to_be_effected() As String
            Get
                Return ResourceManager.GetString("connection_to_be_effected", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property connection_type() As String
            Get
                Return ResourceManager.GetString("connection_type", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property connection_view() As String
            Get
                Return ResourceManager.GetString("connection_view", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property connection_wizard() As String
            Get
                Return ResourceManager.GetString("connection_wizard", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property connectiondefinitionid() As String
            Get
                Return ResourceManager.GetString("connectiondefinitionid", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property connectionid() As String
            Get
                Return ResourceManager.GetString("connectionid", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property connections() As String
            Get
                Return ResourceManager.GetString("connections", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property connections_with_discrepancy() As String
            Get
                Return ResourceManager.GetString("connections_with_discrepancy", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property consignee_name() As String
            Get
                Return ResourceManager.GetString("consignee_name", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property consumer() As String
            Get
                Return ResourceManager.GetString("consumer", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property consumer_price() As String
            Get
                Return ResourceManager.GetString("consumer_price", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property consumer_return() As String
            Get
                Return ResourceManager.GetString("consumer_return", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property consumer_return_options() As String
            Get
                Return ResourceManager.GetString("consumer_return_options", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property consumer_return_retail() As String
            Get
                Return ResourceManager.GetString("consumer_return_retail", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property consumer_returnexchange() As String
            Get
                Return ResourceManager.GetString("consumer_returnexchange", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property contact() As String
            Get
                Return ResourceManager.GetString("contact", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property contact_and_communication() As String
            Get
                Return ResourceManager.GetString("contact_and_communication", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property contact_details() As String
            Get
                Return ResourceManager.GetString("contact_details", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property contact_name() As String
            Get
                Return ResourceManager.GetString("contact_name", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property contact_person() As String
            Get
                Return ResourceManager.GetString("contact_person", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property contacts() As String
            Get
                Return ResourceManager.GetString("contacts", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property contacts__communication() As String
            Get
                Return ResourceManager.GetString("contacts__communication", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property contacts_and_communication() As String
            Get
                Return ResourceManager.GetString("contacts_and_communication", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property contain_single_item_as_maximum() As String
            Get
                Return ResourceManager.GetString("contain_single_item_as_maximum", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property contain_unlimited_items() As String
            Get
                Return ResourceManager.GetString("contain_unlimited_items", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property continue_login() As String
            Get
                Return ResourceManager.GetString("continue_login", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property continue_receive() As String
            Get
                Return ResourceManager.GetString("continue_receive", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property continue_to_ro() As String
            Get
                Return ResourceManager.GetString("continue_to_ro", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property contra() As String
            Get
                Return ResourceManager.GetString("contra", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property contra_date() As String
            Get
                Return ResourceManager.GetString("contra_date", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property contra_screen() As String
            Get
                Return ResourceManager.GetString("contra_screen", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property contra_value() As String
            Get
                Return ResourceManager.GetString("contra_value", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property contract() As String
            Get
                Return ResourceManager.GetString("contract", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property contract_agreement() As String
            Get
                Return ResourceManager.GetString("contract_agreement", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property contract_documents() As String
            Get
                Return ResourceManager.GetString("contract_documents", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property contract_end_date() As String
            Get
                Return ResourceManager.GetString("contract_end_date", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property contract_phone() As String
            Get
                Return ResourceManager.GetString("contract_phone", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property contract_tariff__months() As String
            Get
                Return ResourceManager.GetString("contract_tariff__months", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property contract_type() As String
            Get
                Return ResourceManager.GetString("contract_type", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property contracts() As String
            Get
                Return ResourceManager.GetString("contracts", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property conversation_date() As String
            Get
                Return ResourceManager.GetString("conversation_date", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property copies() As String
            Get
                Return ResourceManager.GetString("copies", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property copy() As String
            Get
                Return ResourceManager.GetString("copy", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property copy_of() As String
            Get
                Return ResourceManager.GetString("copy_of", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property copy_to_clipboard() As String
            Get
                Return ResourceManager.GetString("copy_to_clipboard", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property copyright() As String
            Get
                Return ResourceManager.GetString("copyright", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property corporate() As String
            Get
                Return ResourceManager.GetString("corporate", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property corporate_customer() As String
            Get
                Return ResourceManager.GetString("corporate_customer", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property corporate_lead() As String
            Get
                Return ResourceManager.GetString("corporate_lead", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property cost() As String
            Get
                Return ResourceManager.GetString("cost", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property cost_account_code() As String
            Get
                Return ResourceManager.GetString("cost_account_code", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property cost_centre_code() As String
            Get
                Return ResourceManager.GetString("cost_centre_code", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property cost_price() As String
            Get
                Return ResourceManager.GetString("cost_price", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property count_cash() As String
            Get
                Return ResourceManager.GetString("count_cash", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property country() As String
            Get
                Return ResourceManager.GetString("country", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property countrystate() As String
            Get
                Return ResourceManager.GetString("countrystate", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property countystate() As String
            Get
                Return ResourceManager.GetString("countystate", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property courier() As String
            Get
                Return ResourceManager.GetString("courier", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property courier_link() As String
            Get
                Return ResourceManager.GetString("courier_link", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property courier_name() As String
            Get
                Return ResourceManager.GetString("courier_name", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property courier_ref() As String
            Get
                Return ResourceManager.GetString("courier_ref", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property courier_search() As String
            Get
                Return ResourceManager.GetString("courier_search", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property courier_tracking_no() As String
            Get
                Return ResourceManager.GetString("courier_tracking_no", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property courier_tracking_number() As String
            Get
                Return ResourceManager.GetString("courier_tracking_number", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property created() As String
            Get
                Return ResourceManager.GetString("created", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property created_by() As String
            Get
                Return ResourceManager.GetString("created_by", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property creating_new_despatch() As String
            Get
                Return ResourceManager.GetString("creating_new_despatch", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property creating_new_note() As String
            Get
                Return ResourceManager.GetString("creating_new_note", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property creating_new_order() As String
            Get
                Return ResourceManager.GetString("creating_new_order", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property credit_adjustment() As String
            Get
                Return ResourceManager.GetString("credit_adjustment", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property credit_card() As String
            Get
                Return ResourceManager.GetString("credit_card", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property credit_category() As String
            Get
                Return ResourceManager.GetString("credit_category", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property credit_check() As String
            Get
                Return ResourceManager.GetString("credit_check", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property credit_check_pending() As String
            Get
                Return ResourceManager.GetString("credit_check_pending", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property credit_check_ref() As String
            Get
                Return ResourceManager.GetString("credit_check_ref", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property credit_check_result() As String
            Get
                Return ResourceManager.GetString("credit_check_result", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property credit_checked() As String
            Get
                Return ResourceManager.GetString("credit_checked", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property credit_control() As String
            Get
                Return ResourceManager.GetString("credit_control", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property credit_control_approved() As String
            Get
                Return ResourceManager.GetString("credit_control_approved", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property credit_control_pending() As String
            Get
                Return ResourceManager.GetString("credit_control_pending", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property credit_limit() As String
            Get
                Return ResourceManager.GetString("credit_limit", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property credit_note() As String
            Get
                Return ResourceManager.GetString("credit_note", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property credit_note_details() As String
            Get
                Return ResourceManager.GetString("credit_note_details", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property credit_note_lead_timein_days() As String
            Get
                Return ResourceManager.GetString("credit_note_lead_timein_days", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property credit_note_more_details() As String
            Get
                Return ResourceManager.GetString("credit_note_more_details", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property credit_note_raised() As String
            Get
                Return ResourceManager.GetString("credit_note_raised", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property credit_note_ref() As String
            Get
                Return ResourceManager.GetString("credit_note_ref", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property credit_note_reference() As String
            Get
                Return ResourceManager.GetString("credit_note_reference", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property credit_note_value() As String
            Get
                Return ResourceManager.GetString("credit_note_value", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property credit_rating() As String
            Get
                Return ResourceManager.GetString("credit_rating", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property credit_reference() As String
            Get
                Return ResourceManager.GetString("credit_reference", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property credit_result() As String
            Get
                Return ResourceManager.GetString("credit_result", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property creditdebit_card() As String
            Get
                Return ResourceManager.GetString("creditdebit_card", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property credited_amount() As String
            Get
                Return ResourceManager.GetString("credited_amount", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property credited_date() As String
            Get
                Return ResourceManager.GetString("credited_date", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property credited_value() As String
            Get
                Return ResourceManager.GetString("credited_value", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property criteria() As String
            Get
                Return ResourceManager.GetString("criteria", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property crm() As String
            Get
                Return ResourceManager.GetString("crm", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property currency() As String
            Get
                Return ResourceManager.GetString("currency", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property current() As String
            Get
                Return ResourceManager.GetString("current", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property current_address() As String
            Get
                Return ResourceManager.GetString("current_address", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property current_commission() As String
            Get
                Return ResourceManager.GetString("current_commission", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property current_contract_phone() As String
            Get
                Return ResourceManager.GetString("current_contract_phone", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property current_location() As String
            Get
                Return ResourceManager.GetString("current_location", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property current_service_provider() As String
            Get
                Return ResourceManager.GetString("current_service_provider", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property current_status() As String
            Get
                Return ResourceManager.GetString("current_status", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property current_tariff() As String
            Get
                Return ResourceManager.GetString("current_tariff", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property current_time() As String
            Get
                Return ResourceManager.GetString("current_time", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property current_total() As String
            Get
                Return ResourceManager.GetString("current_total", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property customer() As String
            Get
                Return ResourceManager.GetString("customer", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property customer____service() As String
            Get
                Return ResourceManager.GetString("customer____service", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property customer__dealer() As String
            Get
                Return ResourceManager.GetString("customer__dealer", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property customer__dealer_type() As String
            Get
                Return ResourceManager.GetString("customer__dealer_type", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property customer__lead() As String
            Get
                Return ResourceManager.GetString("customer__lead", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property customer_account() As String
            Get
                Return ResourceManager.GetString("customer_account", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property customer_batch_payment_receive() As String
            Get
                Return ResourceManager.GetString("customer_batch_payment_receive", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property customer_call() As String
            Get
                Return ResourceManager.GetString("customer_call", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property customer_calls_without_audio_clips() As String
            Get
                Return ResourceManager.GetString("customer_calls_without_audio_clips", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property customer_cash_back() As String
            Get
                Return ResourceManager.GetString("customer_cash_back", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property customer_category() As String
            Get
                Return ResourceManager.GetString("customer_category", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property customer_code() As String
            Get
                Return ResourceManager.GetString("customer_code", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property customer_created() As String
            Get
                Return ResourceManager.GetString("customer_created", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property customer_data_access_rights() As String
            Get
                Return ResourceManager.GetString("customer_data_access_rights", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property customer_delivery_status() As String
            Get
                Return ResourceManager.GetString("customer_delivery_status", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property customer_details() As String
            Get
                Return ResourceManager.GetString("customer_details", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property customer_doesnt_exist_in_the_database() As String
            Get
                Return ResourceManager.GetString("customer_doesnt_exist_in_the_database", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property customer_handset_subsidy_rule() As String
            Get
                Return ResourceManager.GetString("customer_handset_subsidy_rule", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property customer_history() As String
            Get
                Return ResourceManager.GetString("customer_history", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property customer_history_note() As String
            Get
                Return ResourceManager.GetString("customer_history_note", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property customer_information() As String
            Get
                Return ResourceManager.GetString("customer_information", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property customer_name() As String
            Get
                Return ResourceManager.GetString("customer_name", resourceCulture)
            End Get
        End Property

    End Class

End Namespace
