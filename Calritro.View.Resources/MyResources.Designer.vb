Namespace My.Resources

    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Partial Public Class MyResources

        Private Shared resourceMan As Global.System.Resources.ResourceManager

        Private Shared resourceCulture As Global.System.Globalization.CultureInfo

        <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")>  _
        Friend Sub New()
            MyBase.New
        End Sub

        '''<summary>
        '''  Returns the cached ResourceManager instance used by this class.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Shared ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("Calritro.View.Resources.MyResources", GetType(MyResources).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property

        '''<summary>
        '''  Overrides the current thread's CurrentUICulture property for all
        '''  resource lookups using this strongly typed resource class.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Shared Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set
                resourceCulture = value
            End Set
        End Property

        Public Shared ReadOnly Property _boolean() As String
            Get
                Return ResourceManager.GetString("boolean", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property _call() As String
            Get
                Return ResourceManager.GetString("call", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property _date() As String
            Get
                Return ResourceManager.GetString("date", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property _default() As String
            Get
                Return ResourceManager.GetString("default", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property _else() As String
            Get
                Return ResourceManager.GetString("else", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property _error() As String
            Get
                Return ResourceManager.GetString("error", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property _event() As String
            Get
                Return ResourceManager.GetString("event", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property _if() As String
            Get
                Return ResourceManager.GetString("if", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property _new() As String
            Get
                Return ResourceManager.GetString("new", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property _next() As String
            Get
                Return ResourceManager.GetString("next", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property _on() As String
            Get
                Return ResourceManager.GetString("on", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property _option() As String
            Get
                Return ResourceManager.GetString("option", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property _partial() As String
            Get
                Return ResourceManager.GetString("partial", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property _return() As String
            Get
                Return ResourceManager.GetString("return", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property _select() As String
            Get
                Return ResourceManager.GetString("select", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property _stop() As String
            Get
                Return ResourceManager.GetString("stop", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property _to() As String
            Get
                Return ResourceManager.GetString("to", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property a() As String
            Get
                Return ResourceManager.GetString("a", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property a_concurrency_violation_was_identified_in_the_system_while_performing_the_update_information_has_bee() As String
            Get
                Return ResourceManager.GetString("a_concurrency_violation_was_identified_in_the_system_while_performing_the_update_information_has_bee", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property a_investigate() As String
            Get
                Return ResourceManager.GetString("a_investigate", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property a_please_enter_the_cash_by_counting_each_denomination() As String
            Get
                Return ResourceManager.GetString("a_please_enter_the_cash_by_counting_each_denomination", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property a_shrink_lost_pool() As String
            Get
                Return ResourceManager.GetString("a_shrink_lost_pool", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property a_shrink_lost_pool_and_write_off() As String
            Get
                Return ResourceManager.GetString("a_shrink_lost_pool_and_write_off", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property a_shrink_stock_on_hand_and_move_to_the_lost_pool() As String
            Get
                Return ResourceManager.GetString("a_shrink_stock_on_hand_and_move_to_the_lost_pool", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property a_shrink_stock_on_hand_return_pool_and_move_to_the_lost_pool() As String
            Get
                Return ResourceManager.GetString("a_shrink_stock_on_hand_return_pool_and_move_to_the_lost_pool", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property a_stock() As String
            Get
                Return ResourceManager.GetString("a_stock", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property absent_reason() As String
            Get
                Return ResourceManager.GetString("absent_reason", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property ac_holders_name() As String
            Get
                Return ResourceManager.GetString("ac_holders_name", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property accelerator() As String
            Get
                Return ResourceManager.GetString("accelerator", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property accelerator_type() As String
            Get
                Return ResourceManager.GetString("accelerator_type", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property acceleratorid() As String
            Get
                Return ResourceManager.GetString("acceleratorid", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property accept() As String
            Get
                Return ResourceManager.GetString("accept", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property accept_changes() As String
            Get
                Return ResourceManager.GetString("accept_changes", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property accept_file() As String
            Get
                Return ResourceManager.GetString("accept_file", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property accept_unrecognised_payments() As String
            Get
                Return ResourceManager.GetString("accept_unrecognised_payments", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property account() As String
            Get
                Return ResourceManager.GetString("account", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property account_age() As String
            Get
                Return ResourceManager.GetString("account_age", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property account_balance() As String
            Get
                Return ResourceManager.GetString("account_balance", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property account_category() As String
            Get
                Return ResourceManager.GetString("account_category", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property account_code() As String
            Get
                Return ResourceManager.GetString("account_code", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property account_code_setup() As String
            Get
                Return ResourceManager.GetString("account_code_setup", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property account_holder() As String
            Get
                Return ResourceManager.GetString("account_holder", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property account_id() As String
            Get
                Return ResourceManager.GetString("account_id", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property account_management() As String
            Get
                Return ResourceManager.GetString("account_management", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property account_manager() As String
            Get
                Return ResourceManager.GetString("account_manager", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property account_name() As String
            Get
                Return ResourceManager.GetString("account_name", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property account_no() As String
            Get
                Return ResourceManager.GetString("account_no", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property account_number() As String
            Get
                Return ResourceManager.GetString("account_number", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property account_review() As String
            Get
                Return ResourceManager.GetString("account_review", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property account_settlement() As String
            Get
                Return ResourceManager.GetString("account_settlement", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property account_statement() As String
            Get
                Return ResourceManager.GetString("account_statement", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property account_status() As String
            Get
                Return ResourceManager.GetString("account_status", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property accounts() As String
            Get
                Return ResourceManager.GetString("accounts", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property accounts_code() As String
            Get
                Return ResourceManager.GetString("accounts_code", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property accounts_status() As String
            Get
                Return ResourceManager.GetString("accounts_status", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property achieved_status() As String
            Get
                Return ResourceManager.GetString("achieved_status", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property acquire() As String
            Get
                Return ResourceManager.GetString("acquire", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property action_is_to_be_taken_if_duplicates_found_during_the_import() As String
            Get
                Return ResourceManager.GetString("action_is_to_be_taken_if_duplicates_found_during_the_import", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property actions() As String
            Get
                Return ResourceManager.GetString("actions", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property activated_date() As String
            Get
                Return ResourceManager.GetString("activated_date", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property activated_on() As String
            Get
                Return ResourceManager.GetString("activated_on", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property active() As String
            Get
                Return ResourceManager.GetString("active", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property active_connection_count() As String
            Get
                Return ResourceManager.GetString("active_connection_count", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property active_deals_only() As String
            Get
                Return ResourceManager.GetString("active_deals_only", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property active_employees_only() As String
            Get
                Return ResourceManager.GetString("active_employees_only", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property active_only() As String
            Get
                Return ResourceManager.GetString("active_only", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property active_product_only() As String
            Get
                Return ResourceManager.GetString("active_product_only", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property activity() As String
            Get
                Return ResourceManager.GetString("activity", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property activity_type() As String
            Get
                Return ResourceManager.GetString("activity_type", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property activity_types() As String
            Get
                Return ResourceManager.GetString("activity_types", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property add() As String
            Get
                Return ResourceManager.GetString("add", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property add__product() As String
            Get
                Return ResourceManager.GetString("add__product", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property add__remove_components() As String
            Get
                Return ResourceManager.GetString("add__remove_components", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property add_accelerator() As String
            Get
                Return ResourceManager.GetString("add_accelerator", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property add_buyback_product() As String
            Get
                Return ResourceManager.GetString("add_buyback_product", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property add_cheque() As String
            Get
                Return ResourceManager.GetString("add_cheque", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property add_commission_element() As String
            Get
                Return ResourceManager.GetString("add_commission_element", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property add_connection() As String
            Get
                Return ResourceManager.GetString("add_connection", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property add_credit_card() As String
            Get
                Return ResourceManager.GetString("add_credit_card", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property add_debit_card() As String
            Get
                Return ResourceManager.GetString("add_debit_card", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property add_difference_to_the_account() As String
            Get
                Return ResourceManager.GetString("add_difference_to_the_account", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property add_field() As String
            Get
                Return ResourceManager.GetString("add_field", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property add_filter() As String
            Get
                Return ResourceManager.GetString("add_filter", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property add_free_text() As String
            Get
                Return ResourceManager.GetString("add_free_text", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property add_groups() As String
            Get
                Return ResourceManager.GetString("add_groups", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property add_new() As String
            Get
                Return ResourceManager.GetString("add_new", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property add_new_connection() As String
            Get
                Return ResourceManager.GetString("add_new_connection", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property add_new_dealer() As String
            Get
                Return ResourceManager.GetString("add_new_dealer", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property add_new_price_protection() As String
            Get
                Return ResourceManager.GetString("add_new_price_protection", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property add_new_site() As String
            Get
                Return ResourceManager.GetString("add_new_site", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property add_new_trackable_item() As String
            Get
                Return ResourceManager.GetString("add_new_trackable_item", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property add_new_user() As String
            Get
                Return ResourceManager.GetString("add_new_user", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property add_note() As String
            Get
                Return ResourceManager.GetString("add_note", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property add_payment() As String
            Get
                Return ResourceManager.GetString("add_payment", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property add_product() As String
            Get
                Return ResourceManager.GetString("add_product", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property add_rule() As String
            Get
                Return ResourceManager.GetString("add_rule", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property add_selected_unattached_item_to_this_connection() As String
            Get
                Return ResourceManager.GetString("add_selected_unattached_item_to_this_connection", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property add_selected_unattached_phone_no() As String
            Get
                Return ResourceManager.GetString("add_selected_unattached_phone_no", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property add_seller_details() As String
            Get
                Return ResourceManager.GetString("add_seller_details", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property add_sites() As String
            Get
                Return ResourceManager.GetString("add_sites", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property add_supplier() As String
            Get
                Return ResourceManager.GetString("add_supplier", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property add_tariff_minutes() As String
            Get
                Return ResourceManager.GetString("add_tariff_minutes", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property add_tariffsupgrades() As String
            Get
                Return ResourceManager.GetString("add_tariffsupgrades", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property add_time_stamp() As String
            Get
                Return ResourceManager.GetString("add_time_stamp", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property add_unknown_tariff() As String
            Get
                Return ResourceManager.GetString("add_unknown_tariff", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property add_users() As String
            Get
                Return ResourceManager.GetString("add_users", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property added_date() As String
            Get
                Return ResourceManager.GetString("added_date", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property adding_a_payment_item() As String
            Get
                Return ResourceManager.GetString("adding_a_payment_item", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property additional_commission() As String
            Get
                Return ResourceManager.GetString("additional_commission", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property additional_info() As String
            Get
                Return ResourceManager.GetString("additional_info", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property addons() As String
            Get
                Return ResourceManager.GetString("addons", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property addremove_connection_components() As String
            Get
                Return ResourceManager.GetString("addremove_connection_components", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property address() As String
            Get
                Return ResourceManager.GetString("address", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property address__type() As String
            Get
                Return ResourceManager.GetString("address__type", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property address_details() As String
            Get
                Return ResourceManager.GetString("address_details", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property address_import() As String
            Get
                Return ResourceManager.GetString("address_import", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property address_key() As String
            Get
                Return ResourceManager.GetString("address_key", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property address_line() As String
            Get
                Return ResourceManager.GetString("address_line", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property address_lines() As String
            Get
                Return ResourceManager.GetString("address_lines", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property address_search() As String
            Get
                Return ResourceManager.GetString("address_search", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property address_select() As String
            Get
                Return ResourceManager.GetString("address_select", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property address_selection() As String
            Get
                Return ResourceManager.GetString("address_selection", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property address_type() As String
            Get
                Return ResourceManager.GetString("address_type", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property adhoc() As String
            Get
                Return ResourceManager.GetString("adhoc", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property adjustment() As String
            Get
                Return ResourceManager.GetString("adjustment", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property adjustment_category() As String
            Get
                Return ResourceManager.GetString("adjustment_category", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property adjustment_date() As String
            Get
                Return ResourceManager.GetString("adjustment_date", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property advance() As String
            Get
                Return ResourceManager.GetString("advance", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property advance_paid() As String
            Get
                Return ResourceManager.GetString("advance_paid", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property advanced() As String
            Get
                Return ResourceManager.GetString("advanced", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property advanced_allocation() As String
            Get
                Return ResourceManager.GetString("advanced_allocation", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property advanced_duration() As String
            Get
                Return ResourceManager.GetString("advanced_duration", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property advanced_options() As String
            Get
                Return ResourceManager.GetString("advanced_options", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property advanced_search() As String
            Get
                Return ResourceManager.GetString("advanced_search", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property advanced_search_options() As String
            Get
                Return ResourceManager.GetString("advanced_search_options", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property advanced_view() As String
            Get
                Return ResourceManager.GetString("advanced_view", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property after() As String
            Get
                Return ResourceManager.GetString("after", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property age() As String
            Get
                Return ResourceManager.GetString("age", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property age_days() As String
            Get
                Return ResourceManager.GetString("age_days", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property age_group() As String
            Get
                Return ResourceManager.GetString("age_group", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property aged_debt_over() As String
            Get
                Return ResourceManager.GetString("aged_debt_over", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property aged_debtor_report() As String
            Get
                Return ResourceManager.GetString("aged_debtor_report", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property aged_over() As String
            Get
                Return ResourceManager.GetString("aged_over", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property aged_stock() As String
            Get
                Return ResourceManager.GetString("aged_stock", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property aged_stock_worth() As String
            Get
                Return ResourceManager.GetString("aged_stock_worth", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property agreement_ref() As String
            Get
                Return ResourceManager.GetString("agreement_ref", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property agreement_reference() As String
            Get
                Return ResourceManager.GetString("agreement_reference", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property agreement_reference_is_mandatory_for_this_connection() As String
            Get
                Return ResourceManager.GetString("agreement_reference_is_mandatory_for_this_connection", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property airtime_value() As String
            Get
                Return ResourceManager.GetString("airtime_value", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property alerts() As String
            Get
                Return ResourceManager.GetString("alerts", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property all() As String
            Get
                Return ResourceManager.GetString("all", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property all_call_centre_orders_need_to_be_sent_to() As String
            Get
                Return ResourceManager.GetString("all_call_centre_orders_need_to_be_sent_to", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property all_channel() As String
            Get
                Return ResourceManager.GetString("all_channel", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property all_components_included() As String
            Get
                Return ResourceManager.GetString("all_components_included", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property all_customers() As String
            Get
                Return ResourceManager.GetString("all_customers", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property all_fields() As String
            Get
                Return ResourceManager.GetString("all_fields", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property all_internet_orders_need_to_be_sent_to() As String
            Get
                Return ResourceManager.GetString("all_internet_orders_need_to_be_sent_to", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property all_internet_orders_which_do_not_adhere_with_rules_bellow_need_to_be_sent_to() As String
            Get
                Return ResourceManager.GetString("all_internet_orders_which_do_not_adhere_with_rules_bellow_need_to_be_sent_to", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property all_internet_orders_which_do_not_adhere_with_rules_below() As String
            Get
                Return ResourceManager.GetString("all_internet_orders_which_do_not_adhere_with_rules_below", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property all_monetary_values_are_depicted_in_pense() As String
            Get
                Return ResourceManager.GetString("all_monetary_values_are_depicted_in_pense", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property all_outstanding() As String
            Get
                Return ResourceManager.GetString("all_outstanding", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property all_product_categories() As String
            Get
                Return ResourceManager.GetString("all_product_categories", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property all_products() As String
            Get
                Return ResourceManager.GetString("all_products", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property all_suppliers_products() As String
            Get
                Return ResourceManager.GetString("all_suppliers_products", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property allocate() As String
            Get
                Return ResourceManager.GetString("allocate", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property allocate_stock() As String
            Get
                Return ResourceManager.GetString("allocate_stock", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property allocate_to() As String
            Get
                Return ResourceManager.GetString("allocate_to", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property allocate_to_account_manager() As String
            Get
                Return ResourceManager.GetString("allocate_to_account_manager", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property allocate_to_originating_site() As String
            Get
                Return ResourceManager.GetString("allocate_to_originating_site", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property allocate_to_originating_site_will_automatically_assign_prospects_to_the_particul() As String
            Get
                Return ResourceManager.GetString("allocate_to_originating_site_will_automatically_assign_prospects_to_the_particul", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property allocate_to_pool() As String
            Get
                Return ResourceManager.GetString("allocate_to_pool", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property allocate_to_pool_will_randomly_assign_prospects_to_either_usersgroups_or_sites() As String
            Get
                Return ResourceManager.GetString("allocate_to_pool_will_randomly_assign_prospects_to_either_usersgroups_or_sites", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property allocate_to_specific() As String
            Get
                Return ResourceManager.GetString("allocate_to_specific", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property allocated() As String
            Get
                Return ResourceManager.GetString("allocated", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property allocated_amt() As String
            Get
                Return ResourceManager.GetString("allocated_amt", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property allocated_from() As String
            Get
                Return ResourceManager.GetString("allocated_from", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property allocated_quantity() As String
            Get
                Return ResourceManager.GetString("allocated_quantity", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property allocated_to() As String
            Get
                Return ResourceManager.GetString("allocated_to", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property allocation() As String
            Get
                Return ResourceManager.GetString("allocation", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property allocation_date() As String
            Get
                Return ResourceManager.GetString("allocation_date", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property allocation_details() As String
            Get
                Return ResourceManager.GetString("allocation_details", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property allocation_pending_quantity() As String
            Get
                Return ResourceManager.GetString("allocation_pending_quantity", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property allocation_type() As String
            Get
                Return ResourceManager.GetString("allocation_type", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property allocations_of_cash_back_credit_note() As String
            Get
                Return ResourceManager.GetString("allocations_of_cash_back_credit_note", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property allow_direct_access() As String
            Get
                Return ResourceManager.GetString("allow_direct_access", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property allow_edit() As String
            Get
                Return ResourceManager.GetString("allow_edit", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property allow_head_office_stock_transfers_only() As String
            Get
                Return ResourceManager.GetString("allow_head_office_stock_transfers_only", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property allow_quick_mode_sales() As String
            Get
                Return ResourceManager.GetString("allow_quick_mode_sales", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property already_paid() As String
            Get
                Return ResourceManager.GetString("already_paid", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property alt_agreement_ref() As String
            Get
                Return ResourceManager.GetString("alt_agreement_ref", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property alt_agreement_reference() As String
            Get
                Return ResourceManager.GetString("alt_agreement_reference", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property alt_reference_no() As String
            Get
                Return ResourceManager.GetString("alt_reference_no", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property alternate_agreement_reference_is_mandatory_for_this_connection() As String
            Get
                Return ResourceManager.GetString("alternate_agreement_reference_is_mandatory_for_this_connection", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property alternate_phone() As String
            Get
                Return ResourceManager.GetString("alternate_phone", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property alternative_address() As String
            Get
                Return ResourceManager.GetString("alternative_address", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property alternative_colour() As String
            Get
                Return ResourceManager.GetString("alternative_colour", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property alternative_dealer_reference() As String
            Get
                Return ResourceManager.GetString("alternative_dealer_reference", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property alternative_reference() As String
            Get
                Return ResourceManager.GetString("alternative_reference", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property amount() As String
            Get
                Return ResourceManager.GetString("amount", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property amount_due() As String
            Get
                Return ResourceManager.GetString("amount_due", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property amount_paid() As String
            Get
                Return ResourceManager.GetString("amount_paid", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property amount_to_bank() As String
            Get
                Return ResourceManager.GetString("amount_to_bank", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property an_error_occurred_unable_to_send_emails() As String
            Get
                Return ResourceManager.GetString("an_error_occurred_unable_to_send_emails", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property and_gp_might_not_be_accurate() As String
            Get
                Return ResourceManager.GetString("and_gp_might_not_be_accurate", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property any_notifications_useful_when_receiving_eg_designated_receiving_locations() As String
            Get
                Return ResourceManager.GetString("any_notifications_useful_when_receiving_eg_designated_receiving_locations", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property any_purchasing_notes_will_be_printed_on_the_purchase_order() As String
            Get
                Return ResourceManager.GetString("any_purchasing_notes_will_be_printed_on_the_purchase_order", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property apply() As String
            Get
                Return ResourceManager.GetString("apply", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property apply_company_to_sites() As String
            Get
                Return ResourceManager.GetString("apply_company_to_sites", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property apply_filter() As String
            Get
                Return ResourceManager.GetString("apply_filter", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property apply_to_employees() As String
            Get
                Return ResourceManager.GetString("apply_to_employees", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property apply_vat() As String
            Get
                Return ResourceManager.GetString("apply_vat", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property approved() As String
            Get
                Return ResourceManager.GetString("approved", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property approved_by() As String
            Get
                Return ResourceManager.GetString("approved_by", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property approved_by_admin_on() As String
            Get
                Return ResourceManager.GetString("approved_by_admin_on", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property approved_dealer() As String
            Get
                Return ResourceManager.GetString("approved_dealer", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property approved_networks() As String
            Get
                Return ResourceManager.GetString("approved_networks", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property april() As String
            Get
                Return ResourceManager.GetString("april", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property are_you_sure_you_want_to_delete() As String
            Get
                Return ResourceManager.GetString("are_you_sure_you_want_to_delete", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property are_you_sure_you_want_to_delete_the() As String
            Get
                Return ResourceManager.GetString("are_you_sure_you_want_to_delete_the", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property are_you_sure_you_want_to_layaway_this_sale() As String
            Get
                Return ResourceManager.GetString("are_you_sure_you_want_to_layaway_this_sale", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property area_code() As String
            Get
                Return ResourceManager.GetString("area_code", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property as_at() As String
            Get
                Return ResourceManager.GetString("as_at", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property as_at_jan() As String
            Get
                Return ResourceManager.GetString("as_at_jan", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property assessment_code() As String
            Get
                Return ResourceManager.GetString("assessment_code", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property assessment_rating() As String
            Get
                Return ResourceManager.GetString("assessment_rating", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property assign_to() As String
            Get
                Return ResourceManager.GetString("assign_to", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property assign_to_site() As String
            Get
                Return ResourceManager.GetString("assign_to_site", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property assigned_to() As String
            Get
                Return ResourceManager.GetString("assigned_to", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property assigned_to_site() As String
            Get
                Return ResourceManager.GetString("assigned_to_site", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property at() As String
            Get
                Return ResourceManager.GetString("at", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property atleast__documents_needed_for_this_connection() As String
            Get
                Return ResourceManager.GetString("atleast__documents_needed_for_this_connection", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property attach() As String
            Get
                Return ResourceManager.GetString("attach", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property attached_to_sale_order() As String
            Get
                Return ResourceManager.GetString("attached_to_sale_order", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property attachments() As String
            Get
                Return ResourceManager.GetString("attachments", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property attribute() As String
            Get
                Return ResourceManager.GetString("attribute", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property audio() As String
            Get
                Return ResourceManager.GetString("audio", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property audio_browse() As String
            Get
                Return ResourceManager.GetString("audio_browse", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property audio_playview() As String
            Get
                Return ResourceManager.GetString("audio_playview", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property auguest() As String
            Get
                Return ResourceManager.GetString("auguest", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property auth_code() As String
            Get
                Return ResourceManager.GetString("auth_code", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property authentication_code() As String
            Get
                Return ResourceManager.GetString("authentication_code", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property authorisation() As String
            Get
                Return ResourceManager.GetString("authorisation", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property authorisation_code() As String
            Get
                Return ResourceManager.GetString("authorisation_code", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property authorisation_issued_on() As String
            Get
                Return ResourceManager.GetString("authorisation_issued_on", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property authorisation_of_user_right() As String
            Get
                Return ResourceManager.GetString("authorisation_of_user_right", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property authorise() As String
            Get
                Return ResourceManager.GetString("authorise", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property authorised_by() As String
            Get
                Return ResourceManager.GetString("authorised_by", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property authorised_date() As String
            Get
                Return ResourceManager.GetString("authorised_date", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property authorization() As String
            Get
                Return ResourceManager.GetString("authorization", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property authorize() As String
            Get
                Return ResourceManager.GetString("authorize", resourceCulture)
            End Get
        End Property

    End Class
End Namespace
