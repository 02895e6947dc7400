Namespace My.Resources
    
    Partial Public Class MyResources
        
        Public Shared ReadOnly Property customer_not_found() As String
            Get
                Return ResourceManager.GetString("customer_not_found", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property customer_opportunities() As String
            Get
                Return ResourceManager.GetString("customer_opportunities", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property customer_order_ref() As String
            Get
                Return ResourceManager.GetString("customer_order_ref", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property customer_order_reference_is_used_for_another_order_sale_order_cannot_be_completed() As String
            Get
                Return ResourceManager.GetString("customer_order_reference_is_used_for_another_order_sale_order_cannot_be_complet"& _
                        "ed", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property customer_past_mailing() As String
            Get
                Return ResourceManager.GetString("customer_past_mailing", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property customer_past_sales() As String
            Get
                Return ResourceManager.GetString("customer_past_sales", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property customer_payments() As String
            Get
                Return ResourceManager.GetString("customer_payments", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property customer_phone() As String
            Get
                Return ResourceManager.GetString("customer_phone", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property customer_post_code() As String
            Get
                Return ResourceManager.GetString("customer_post_code", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property customer_purchase_order_received() As String
            Get
                Return ResourceManager.GetString("customer_purchase_order_received", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property customer_purchase_ref() As String
            Get
                Return ResourceManager.GetString("customer_purchase_ref", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property customer_receive_pending() As String
            Get
                Return ResourceManager.GetString("customer_receive_pending", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property customer_received() As String
            Get
                Return ResourceManager.GetString("customer_received", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property customer_received_date() As String
            Get
                Return ResourceManager.GetString("customer_received_date", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property customer_ref() As String
            Get
                Return ResourceManager.GetString("customer_ref", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property customer_reference() As String
            Get
                Return ResourceManager.GetString("customer_reference", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property customer_refunds() As String
            Get
                Return ResourceManager.GetString("customer_refunds", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property customer_search() As String
            Get
                Return ResourceManager.GetString("customer_search", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property customer_source() As String
            Get
                Return ResourceManager.GetString("customer_source", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property customer_stop_history() As String
            Get
                Return ResourceManager.GetString("customer_stop_history", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property customer_type() As String
            Get
                Return ResourceManager.GetString("customer_type", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property customer_will_continue_to_use_the_original_sim_card() As String
            Get
                Return ResourceManager.GetString("customer_will_continue_to_use_the_original_sim_card", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property customerdealer() As String
            Get
                Return ResourceManager.GetString("customerdealer", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property customerdealer_name() As String
            Get
                Return ResourceManager.GetString("customerdealer_name", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property customerdealer_order_ref() As String
            Get
                Return ResourceManager.GetString("customerdealer_order_ref", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property customerdealer_post_code() As String
            Get
                Return ResourceManager.GetString("customerdealer_post_code", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property customerdealer_reference() As String
            Get
                Return ResourceManager.GetString("customerdealer_reference", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property customerdeliverystatusid() As String
            Get
                Return ResourceManager.GetString("customerdeliverystatusid", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property customerhistoryid() As String
            Get
                Return ResourceManager.GetString("customerhistoryid", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property customerid() As String
            Get
                Return ResourceManager.GetString("customerid", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property customername() As String
            Get
                Return ResourceManager.GetString("customername", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property customertype() As String
            Get
                Return ResourceManager.GetString("customertype", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property customertypeid() As String
            Get
                Return ResourceManager.GetString("customertypeid", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property customre_source() As String
            Get
                Return ResourceManager.GetString("customre_source", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property cut_off_date() As String
            Get
                Return ResourceManager.GetString("cut_off_date", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property cutoff_date() As String
            Get
                Return ResourceManager.GetString("cutoff_date", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property cutoff_date1() As String
            Get
                Return ResourceManager.GetString("cutoff_date1", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property cv__avs_check_is_not_done() As String
            Get
                Return ResourceManager.GetString("cv__avs_check_is_not_done", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property cv__avs_check_status() As String
            Get
                Return ResourceManager.GetString("cv__avs_check_status", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property cv_issue_numberif_on_card() As String
            Get
                Return ResourceManager.GetString("cv_issue_numberif_on_card", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property cvavs() As String
            Get
                Return ResourceManager.GetString("cvavs", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property cvavs_check() As String
            Get
                Return ResourceManager.GetString("cvavs_check", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property cvavs_checked() As String
            Get
                Return ResourceManager.GetString("cvavs_checked", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property cvavs_pending() As String
            Get
                Return ResourceManager.GetString("cvavs_pending", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property cvavs_rejected() As String
            Get
                Return ResourceManager.GetString("cvavs_rejected", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property cvvavs_check() As String
            Get
                Return ResourceManager.GetString("cvvavs_check", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property d() As String
            Get
                Return ResourceManager.GetString("d", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property d_shrink_stock() As String
            Get
                Return ResourceManager.GetString("d_shrink_stock", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property daily() As String
            Get
                Return ResourceManager.GetString("daily", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property daily_average() As String
            Get
                Return ResourceManager.GetString("daily_average", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property daily_schedule() As String
            Get
                Return ResourceManager.GetString("daily_schedule", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property data_export() As String
            Get
                Return ResourceManager.GetString("data_export", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property data_export_lookup() As String
            Get
                Return ResourceManager.GetString("data_export_lookup", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property data_export_request() As String
            Get
                Return ResourceManager.GetString("data_export_request", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property data_exports() As String
            Get
                Return ResourceManager.GetString("data_exports", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property datatype_for_trackableformatname() As String
            Get
                Return ResourceManager.GetString("datatype_for_trackableformatname", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property date__time() As String
            Get
                Return ResourceManager.GetString("date__time", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property date_connected() As String
            Get
                Return ResourceManager.GetString("date_connected", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property date_connected__sold() As String
            Get
                Return ResourceManager.GetString("date_connected__sold", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property date_created() As String
            Get
                Return ResourceManager.GetString("date_created", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property date_disconnected__returned() As String
            Get
                Return ResourceManager.GetString("date_disconnected__returned", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property date_from() As String
            Get
                Return ResourceManager.GetString("date_from", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property date_joined() As String
            Get
                Return ResourceManager.GetString("date_joined", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property date_of_birth() As String
            Get
                Return ResourceManager.GetString("date_of_birth", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property date_period() As String
            Get
                Return ResourceManager.GetString("date_period", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property date_purchased_between() As String
            Get
                Return ResourceManager.GetString("date_purchased_between", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property date_registered() As String
            Get
                Return ResourceManager.GetString("date_registered", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property date_returned__exchanged() As String
            Get
                Return ResourceManager.GetString("date_returned__exchanged", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property date_sold() As String
            Get
                Return ResourceManager.GetString("date_sold", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property date_to() As String
            Get
                Return ResourceManager.GetString("date_to", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property day() As String
            Get
                Return ResourceManager.GetString("day", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property days() As String
            Get
                Return ResourceManager.GetString("days", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property days_over() As String
            Get
                Return ResourceManager.GetString("days_over", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property db_schema_update() As String
            Get
                Return ResourceManager.GetString("db_schema_update", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property ddmmyyyy() As String
            Get
                Return ResourceManager.GetString("ddmmyyyy", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property deal() As String
            Get
                Return ResourceManager.GetString("deal", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property deal_description() As String
            Get
                Return ResourceManager.GetString("deal_description", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property deal_name() As String
            Get
                Return ResourceManager.GetString("deal_name", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property deal_setup() As String
            Get
                Return ResourceManager.GetString("deal_setup", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property dealer() As String
            Get
                Return ResourceManager.GetString("dealer", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property dealer_advanced_duration() As String
            Get
                Return ResourceManager.GetString("dealer_advanced_duration", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property dealer_breakdown() As String
            Get
                Return ResourceManager.GetString("dealer_breakdown", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property dealer_category() As String
            Get
                Return ResourceManager.GetString("dealer_category", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property dealer_code() As String
            Get
                Return ResourceManager.GetString("dealer_code", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property dealer_commission_retention_rule() As String
            Get
                Return ResourceManager.GetString("dealer_commission_retention_rule", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property dealer_connection_details() As String
            Get
                Return ResourceManager.GetString("dealer_connection_details", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property dealer_connection_registration_manually() As String
            Get
                Return ResourceManager.GetString("dealer_connection_registration_manually", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property dealer_connections() As String
            Get
                Return ResourceManager.GetString("dealer_connections", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property dealer_due_date() As String
            Get
                Return ResourceManager.GetString("dealer_due_date", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property dealer_history() As String
            Get
                Return ResourceManager.GetString("dealer_history", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property dealer_history_list() As String
            Get
                Return ResourceManager.GetString("dealer_history_list", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property dealer_history_note() As String
            Get
                Return ResourceManager.GetString("dealer_history_note", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property dealer_identifier() As String
            Get
                Return ResourceManager.GetString("dealer_identifier", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property dealer_margin() As String
            Get
                Return ResourceManager.GetString("dealer_margin", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property dealer_name() As String
            Get
                Return ResourceManager.GetString("dealer_name", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property dealer_network_code() As String
            Get
                Return ResourceManager.GetString("dealer_network_code", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property dealer_networks() As String
            Get
                Return ResourceManager.GetString("dealer_networks", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property dealer_order_ref() As String
            Get
                Return ResourceManager.GetString("dealer_order_ref", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property dealer_payments() As String
            Get
                Return ResourceManager.GetString("dealer_payments", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property dealer_postcode() As String
            Get
                Return ResourceManager.GetString("dealer_postcode", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property dealer_price() As String
            Get
                Return ResourceManager.GetString("dealer_price", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property dealer_price_book_rule() As String
            Get
                Return ResourceManager.GetString("dealer_price_book_rule", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property dealer_price_margin() As String
            Get
                Return ResourceManager.GetString("dealer_price_margin", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property dealer_price_rule() As String
            Get
                Return ResourceManager.GetString("dealer_price_rule", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property dealer_price_special_rule() As String
            Get
                Return ResourceManager.GetString("dealer_price_special_rule", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property dealer_product_code() As String
            Get
                Return ResourceManager.GetString("dealer_product_code", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property dealer_reference() As String
            Get
                Return ResourceManager.GetString("dealer_reference", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property dealer_return() As String
            Get
                Return ResourceManager.GetString("dealer_return", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property dealer_return_authorization_pending() As String
            Get
                Return ResourceManager.GetString("dealer_return_authorization_pending", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property dealer_return_note() As String
            Get
                Return ResourceManager.GetString("dealer_return_note", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property dealer_return_receive() As String
            Get
                Return ResourceManager.GetString("dealer_return_receive", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property dealer_return_receive_pending() As String
            Get
                Return ResourceManager.GetString("dealer_return_receive_pending", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property dealer_return_receive_search() As String
            Get
                Return ResourceManager.GetString("dealer_return_receive_search", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property dealer_return_search() As String
            Get
                Return ResourceManager.GetString("dealer_return_search", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property dealer_return_type() As String
            Get
                Return ResourceManager.GetString("dealer_return_type", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property dealer_sale_breakdown() As String
            Get
                Return ResourceManager.GetString("dealer_sale_breakdown", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property dealer_search() As String
            Get
                Return ResourceManager.GetString("dealer_search", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property dealer_source() As String
            Get
                Return ResourceManager.GetString("dealer_source", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property dealer_special_price() As String
            Get
                Return ResourceManager.GetString("dealer_special_price", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property dealer_special_price_book_rule() As String
            Get
                Return ResourceManager.GetString("dealer_special_price_book_rule", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property dealer_special_price_margin() As String
            Get
                Return ResourceManager.GetString("dealer_special_price_margin", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property dealer_stop_history() As String
            Get
                Return ResourceManager.GetString("dealer_stop_history", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property dealercustomer() As String
            Get
                Return ResourceManager.GetString("dealercustomer", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property dealerid() As String
            Get
                Return ResourceManager.GetString("dealerid", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property dealers_listed__selected() As String
            Get
                Return ResourceManager.GetString("dealers_listed__selected", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property dealers_name() As String
            Get
                Return ResourceManager.GetString("dealers_name", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property dealpackage() As String
            Get
                Return ResourceManager.GetString("dealpackage", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property deals() As String
            Get
                Return ResourceManager.GetString("deals", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property deals__matrix() As String
            Get
                Return ResourceManager.GetString("deals__matrix", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property deals_and_metrix() As String
            Get
                Return ResourceManager.GetString("deals_and_metrix", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property deals_connection_wizard() As String
            Get
                Return ResourceManager.GetString("deals_connection_wizard", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property debit_adjustment() As String
            Get
                Return ResourceManager.GetString("debit_adjustment", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property debit_card() As String
            Get
                Return ResourceManager.GetString("debit_card", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property december() As String
            Get
                Return ResourceManager.GetString("december", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property decision_maker_identified() As String
            Get
                Return ResourceManager.GetString("decision_maker_identified", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property decreasing_quantity() As String
            Get
                Return ResourceManager.GetString("decreasing_quantity", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property default_binbulk() As String
            Get
                Return ResourceManager.GetString("default_binbulk", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property default_locations() As String
            Get
                Return ResourceManager.GetString("default_locations", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property default_sales_channel() As String
            Get
                Return ResourceManager.GetString("default_sales_channel", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property default_site() As String
            Get
                Return ResourceManager.GetString("default_site", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property default_supplier() As String
            Get
                Return ResourceManager.GetString("default_supplier", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property define_delivery_address_length() As String
            Get
                Return ResourceManager.GetString("define_delivery_address_length", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property define_or_edit_prospect_routing_rulesthis_will_allow_allocating_the_propects_to() As String
            Get
                Return ResourceManager.GetString("define_or_edit_prospect_routing_rulesthis_will_allow_allocating_the_propects_to"& _
                        "", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property define_supplier_product_codes() As String
            Get
                Return ResourceManager.GetString("define_supplier_product_codes", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property delete() As String
            Get
                Return ResourceManager.GetString("delete", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property delete_connection() As String
            Get
                Return ResourceManager.GetString("delete_connection", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property delete_contact() As String
            Get
                Return ResourceManager.GetString("delete_contact", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property delete_control() As String
            Get
                Return ResourceManager.GetString("delete_control", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property delete_statement_conflicted_with_column_reference_constraint() As String
            Get
                Return ResourceManager.GetString("delete_statement_conflicted_with_column_reference_constraint", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property delete_this_column() As String
            Get
                Return ResourceManager.GetString("delete_this_column", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property deleted() As String
            Get
                Return ResourceManager.GetString("deleted", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property delimiter() As String
            Get
                Return ResourceManager.GetString("delimiter", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property deliver_despatch() As String
            Get
                Return ResourceManager.GetString("deliver_despatch", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property deliver_to() As String
            Get
                Return ResourceManager.GetString("deliver_to", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property delivered() As String
            Get
                Return ResourceManager.GetString("delivered", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property delivery_address() As String
            Get
                Return ResourceManager.GetString("delivery_address", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property delivery_address_length() As String
            Get
                Return ResourceManager.GetString("delivery_address_length", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property delivery_charge() As String
            Get
                Return ResourceManager.GetString("delivery_charge", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property delivery_cost() As String
            Get
                Return ResourceManager.GetString("delivery_cost", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property delivery_cost_agreed() As String
            Get
                Return ResourceManager.GetString("delivery_cost_agreed", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property delivery_due_date() As String
            Get
                Return ResourceManager.GetString("delivery_due_date", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property delivery_instructions_max__printed_on_despatch_note() As String
            Get
                Return ResourceManager.GetString("delivery_instructions_max__printed_on_despatch_note", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property delivery_method() As String
            Get
                Return ResourceManager.GetString("delivery_method", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property delivery_note() As String
            Get
                Return ResourceManager.GetString("delivery_note", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property delivery_received() As String
            Get
                Return ResourceManager.GetString("delivery_received", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property delivery_ref() As String
            Get
                Return ResourceManager.GetString("delivery_ref", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property delivery_reference() As String
            Get
                Return ResourceManager.GetString("delivery_reference", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property delivery_selection() As String
            Get
                Return ResourceManager.GetString("delivery_selection", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property delivery_status() As String
            Get
                Return ResourceManager.GetString("delivery_status", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property delivery_terms() As String
            Get
                Return ResourceManager.GetString("delivery_terms", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property demographic_category() As String
            Get
                Return ResourceManager.GetString("demographic_category", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property department() As String
            Get
                Return ResourceManager.GetString("department", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property departments() As String
            Get
                Return ResourceManager.GetString("departments", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property deposit_amount() As String
            Get
                Return ResourceManager.GetString("deposit_amount", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property deposit_ref() As String
            Get
                Return ResourceManager.GetString("deposit_ref", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property deposit_value() As String
            Get
                Return ResourceManager.GetString("deposit_value", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property descrapancies() As String
            Get
                Return ResourceManager.GetString("descrapancies", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property description() As String
            Get
                Return ResourceManager.GetString("description", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property deselect_all() As String
            Get
                Return ResourceManager.GetString("deselect_all", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property deselect_all_add_on() As String
            Get
                Return ResourceManager.GetString("deselect_all_add_on", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property deselect_all_web() As String
            Get
                Return ResourceManager.GetString("deselect_all_web", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property designation() As String
            Get
                Return ResourceManager.GetString("designation", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property despatch() As String
            Get
                Return ResourceManager.GetString("despatch", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property despatch_collected() As String
            Get
                Return ResourceManager.GetString("despatch_collected", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property despatch_collection_pending() As String
            Get
                Return ResourceManager.GetString("despatch_collection_pending", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property despatch_confirmation_email() As String
            Get
                Return ResourceManager.GetString("despatch_confirmation_email", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property despatch_date() As String
            Get
                Return ResourceManager.GetString("despatch_date", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property despatch_delivery_pending() As String
            Get
                Return ResourceManager.GetString("despatch_delivery_pending", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property despatch_detail() As String
            Get
                Return ResourceManager.GetString("despatch_detail", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property despatch_details_export() As String
            Get
                Return ResourceManager.GetString("despatch_details_export", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property despatch_employee() As String
            Get
                Return ResourceManager.GetString("despatch_employee", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property despatch_goods() As String
            Get
                Return ResourceManager.GetString("despatch_goods", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property despatch_is_full_for_this_product_cannot_process_this_item() As String
            Get
                Return ResourceManager.GetString("despatch_is_full_for_this_product_cannot_process_this_item", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property despatch_item() As String
            Get
                Return ResourceManager.GetString("despatch_item", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property despatch_letter() As String
            Get
                Return ResourceManager.GetString("despatch_letter", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property despatch_method() As String
            Get
                Return ResourceManager.GetString("despatch_method", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property despatch_note() As String
            Get
                Return ResourceManager.GetString("despatch_note", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property despatch_note_format() As String
            Get
                Return ResourceManager.GetString("despatch_note_format", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property despatch_note_no() As String
            Get
                Return ResourceManager.GetString("despatch_note_no", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property despatch_note_number() As String
            Get
                Return ResourceManager.GetString("despatch_note_number", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property despatch_now() As String
            Get
                Return ResourceManager.GetString("despatch_now", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property despatch_pending() As String
            Get
                Return ResourceManager.GetString("despatch_pending", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property despatch_product__orange_samsung_d() As String
            Get
                Return ResourceManager.GetString("despatch_product__orange_samsung_d", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property despatch_products() As String
            Get
                Return ResourceManager.GetString("despatch_products", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property despatch_quantity() As String
            Get
                Return ResourceManager.GetString("despatch_quantity", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property despatch_ready() As String
            Get
                Return ResourceManager.GetString("despatch_ready", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property despatch_ref() As String
            Get
                Return ResourceManager.GetString("despatch_ref", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property despatch_reference() As String
            Get
                Return ResourceManager.GetString("despatch_reference", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property despatch_scan() As String
            Get
                Return ResourceManager.GetString("despatch_scan", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property despatch_search() As String
            Get
                Return ResourceManager.GetString("despatch_search", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property despatch_select() As String
            Get
                Return ResourceManager.GetString("despatch_select", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property despatch_status() As String
            Get
                Return ResourceManager.GetString("despatch_status", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property despatched() As String
            Get
                Return ResourceManager.GetString("despatched", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property despatched_by() As String
            Get
                Return ResourceManager.GetString("despatched_by", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property despatched_date() As String
            Get
                Return ResourceManager.GetString("despatched_date", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property despatched_from_supplier() As String
            Get
                Return ResourceManager.GetString("despatched_from_supplier", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property despatched_goods() As String
            Get
                Return ResourceManager.GetString("despatched_goods", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property despatched_product_search() As String
            Get
                Return ResourceManager.GetString("despatched_product_search", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property despatched_quantity() As String
            Get
                Return ResourceManager.GetString("despatched_quantity", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property despatched_site() As String
            Get
                Return ResourceManager.GetString("despatched_site", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property despatched_value() As String
            Get
                Return ResourceManager.GetString("despatched_value", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property despatchscan() As String
            Get
                Return ResourceManager.GetString("despatchscan", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property despatchselect() As String
            Get
                Return ResourceManager.GetString("despatchselect", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property detail() As String
            Get
                Return ResourceManager.GetString("detail", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property detail_font_colour() As String
            Get
                Return ResourceManager.GetString("detail_font_colour", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property details() As String
            Get
                Return ResourceManager.GetString("details", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property details_for() As String
            Get
                Return ResourceManager.GetString("details_for", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property dial_out_number() As String
            Get
                Return ResourceManager.GetString("dial_out_number", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property difference() As String
            Get
                Return ResourceManager.GetString("difference", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property diffrence() As String
            Get
                Return ResourceManager.GetString("diffrence", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property direct() As String
            Get
                Return ResourceManager.GetString("direct", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property direct_connection() As String
            Get
                Return ResourceManager.GetString("direct_connection", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property direct_debit() As String
            Get
                Return ResourceManager.GetString("direct_debit", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property direct_payment() As String
            Get
                Return ResourceManager.GetString("direct_payment", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property disable() As String
            Get
                Return ResourceManager.GetString("disable", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property disable_scheduler() As String
            Get
                Return ResourceManager.GetString("disable_scheduler", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property disabled() As String
            Get
                Return ResourceManager.GetString("disabled", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property discard_changes() As String
            Get
                Return ResourceManager.GetString("discard_changes", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property disconnect() As String
            Get
                Return ResourceManager.GetString("disconnect", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property disconnect_connection() As String
            Get
                Return ResourceManager.GetString("disconnect_connection", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property disconnect_connections() As String
            Get
                Return ResourceManager.GetString("disconnect_connections", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property disconnected() As String
            Get
                Return ResourceManager.GetString("disconnected", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property disconnected__returns() As String
            Get
                Return ResourceManager.GetString("disconnected__returns", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property disconnected_date() As String
            Get
                Return ResourceManager.GetString("disconnected_date", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property disconnected_date_from() As String
            Get
                Return ResourceManager.GetString("disconnected_date_from", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property disconnected_to() As String
            Get
                Return ResourceManager.GetString("disconnected_to", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property disconnection_date() As String
            Get
                Return ResourceManager.GetString("disconnection_date", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property disconnections() As String
            Get
                Return ResourceManager.GetString("disconnections", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property discount() As String
            Get
                Return ResourceManager.GetString("discount", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property discount_apply_per_item_basis() As String
            Get
                Return ResourceManager.GetString("discount_apply_per_item_basis", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property discrepancies() As String
            Get
                Return ResourceManager.GetString("discrepancies", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property discrepancy() As String
            Get
                Return ResourceManager.GetString("discrepancy", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property discrepancy_reason() As String
            Get
                Return ResourceManager.GetString("discrepancy_reason", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property discrepancy_record() As String
            Get
                Return ResourceManager.GetString("discrepancy_record", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property discrepancy_resolve() As String
            Get
                Return ResourceManager.GetString("discrepancy_resolve", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property discrepancy_resolving() As String
            Get
                Return ResourceManager.GetString("discrepancy_resolving", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property discrepancy_source() As String
            Get
                Return ResourceManager.GetString("discrepancy_source", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property discrepancy_type() As String
            Get
                Return ResourceManager.GetString("discrepancy_type", resourceCulture)
            End Get
        End Property
    End Class
End Namespace
