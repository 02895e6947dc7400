Namespace My.Resources

    Partial Public Class MyResources

        Public Shared ReadOnly Property RPT_account_no() As String
            Get
                Return ResourceManager.GetString("RPT_account_no", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_account_notmpremitlistdealerref() As String
            Get
                Return ResourceManager.GetString("RPT_account_notmpremitlistdealerref", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_account_number() As String
            Get
                Return ResourceManager.GetString("RPT_account_number", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_account_ref() As String
            Get
                Return ResourceManager.GetString("RPT_account_ref", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_account_statement() As String
            Get
                Return ResourceManager.GetString("RPT_account_statement", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_activated() As String
            Get
                Return ResourceManager.GetString("RPT_activated", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_activated_date() As String
            Get
                Return ResourceManager.GetString("RPT_activated_date", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_activation() As String
            Get
                Return ResourceManager.GetString("RPT_activation", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_activation_is_scheduled_the_handset_should_be_activated_and_ready_to_use_within__hours() As String
            Get
                Return ResourceManager.GetString("RPT_activation_is_scheduled_the_handset_should_be_activated_and_ready_to_use_within__" & _
                        "hours", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_actual_qty() As String
            Get
                Return ResourceManager.GetString("RPT_actual_qty", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_additional_information() As String
            Get
                Return ResourceManager.GetString("RPT_additional_information", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_addons() As String
            Get
                Return ResourceManager.GetString("RPT_addons", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_address() As String
            Get
                Return ResourceManager.GetString("RPT_address", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_address_ref() As String
            Get
                Return ResourceManager.GetString("RPT_address_ref", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_agefromreturn() As String
            Get
                Return ResourceManager.GetString("RPT_agefromreturn", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_agefromsale() As String
            Get
                Return ResourceManager.GetString("RPT_agefromsale", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_agefromsupplierreturn() As String
            Get
                Return ResourceManager.GetString("RPT_agefromsupplierreturn", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_agreement_no_agreement_no() As String
            Get
                Return ResourceManager.GetString("RPT_agreement_no_agreement_no", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_agreement_number() As String
            Get
                Return ResourceManager.GetString("RPT_agreement_number", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_all_prices_in_pound_sterling_unless_stated_otherwise() As String
            Get
                Return ResourceManager.GetString("RPT_all_prices_in_pound_sterling_unless_stated_otherwise", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_allocated() As String
            Get
                Return ResourceManager.GetString("RPT_allocated", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_amount() As String
            Get
                Return ResourceManager.GetString("RPT_amount", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_application_for_cover() As String
            Get
                Return ResourceManager.GetString("RPT_application_for_cover", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_authorisation_code() As String
            Get
                Return ResourceManager.GetString("RPT_authorisation_code", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_authorisation_issued_on() As String
            Get
                Return ResourceManager.GetString("RPT_authorisation_issued_on", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_authorised_by() As String
            Get
                Return ResourceManager.GetString("RPT_authorised_by", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_avarage_cost() As String
            Get
                Return ResourceManager.GetString("RPT_avarage_cost", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_averagecost() As String
            Get
                Return ResourceManager.GetString("RPT_averagecost", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_back_order() As String
            Get
                Return ResourceManager.GetString("RPT_back_order", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_bacs_payment_list() As String
            Get
                Return ResourceManager.GetString("RPT_bacs_payment_list", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_bacs_remittance_advice() As String
            Get
                Return ResourceManager.GetString("RPT_bacs_remittance_advice", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_bacs_sort_code() As String
            Get
                Return ResourceManager.GetString("RPT_bacs_sort_code", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_balance() As String
            Get
                Return ResourceManager.GetString("RPT_balance", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_bank() As String
            Get
                Return ResourceManager.GetString("RPT_bank", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_bank__building_society_account_number() As String
            Get
                Return ResourceManager.GetString("RPT_bank__building_society_account_number", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_bank_ac_no() As String
            Get
                Return ResourceManager.GetString("RPT_bank_ac_no", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_bank_account_no() As String
            Get
                Return ResourceManager.GetString("RPT_bank_account_no", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_bank_sort_code() As String
            Get
                Return ResourceManager.GetString("RPT_bank_sort_code", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_banks_and_building_societies_may_not_accept_direct_debit_instructions_for_some_types_of_account() As String
            Get
                Return ResourceManager.GetString("RPT_banks_and_building_societies_may_not_accept_direct_debit_instructions_for_some_type" & _
                        "s_of_account", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_bbm_no() As String
            Get
                Return ResourceManager.GetString("RPT_bbm_no", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_bcad_reference() As String
            Get
                Return ResourceManager.GetString("RPT_bcad_reference", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_before_signing_this_form_the_customer_should_read_the_conditions_provided_with_this_formby_signi() As String
            Get
                Return ResourceManager.GetString("RPT_before_signing_this_form_the_customer_should_read_the_conditions_provided_with_this_f" & _
                        "ormby_signi", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_branch() As String
            Get
                Return ResourceManager.GetString("RPT_branch", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_branch_name() As String
            Get
                Return ResourceManager.GetString("RPT_branch_name", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_branch_sort_code() As String
            Get
                Return ResourceManager.GetString("RPT_branch_sort_code", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_brought_forward() As String
            Get
                Return ResourceManager.GetString("RPT_brought_forward", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_card_number() As String
            Get
                Return ResourceManager.GetString("RPT_card_number", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_carried_forward() As String
            Get
                Return ResourceManager.GetString("RPT_carried_forward", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_cash() As String
            Get
                Return ResourceManager.GetString("RPT_cash", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_cash_back() As String
            Get
                Return ResourceManager.GetString("RPT_cash_back", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_cash_back_balance() As String
            Get
                Return ResourceManager.GetString("RPT_cash_back_balance", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_cash_back_can_be_redeemed_on_the_following_dates() As String
            Get
                Return ResourceManager.GetString("RPT_cash_back_can_be_redeemed_on_the_following_dates", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_cash_back_statement() As String
            Get
                Return ResourceManager.GetString("RPT_cash_back_statement", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_cash_back_value() As String
            Get
                Return ResourceManager.GetString("RPT_cash_back_value", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_cash_back_voucher() As String
            Get
                Return ResourceManager.GetString("RPT_cash_back_voucher", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_cd_card() As String
            Get
                Return ResourceManager.GetString("RPT_cd_card", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_channel() As String
            Get
                Return ResourceManager.GetString("RPT_channel", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_checked__by() As String
            Get
                Return ResourceManager.GetString("RPT_checked__by", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_checked_by() As String
            Get
                Return ResourceManager.GetString("RPT_checked_by", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_cheque() As String
            Get
                Return ResourceManager.GetString("RPT_cheque", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_cheques() As String
            Get
                Return ResourceManager.GetString("RPT_cheques", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_claim_due_date_between() As String
            Get
                Return ResourceManager.GetString("RPT_claim_due_date_between", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_claim_method() As String
            Get
                Return ResourceManager.GetString("RPT_claim_method", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_closing_balance() As String
            Get
                Return ResourceManager.GetString("RPT_closing_balance", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_cn_reference() As String
            Get
                Return ResourceManager.GetString("RPT_cn_reference", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_code() As String
            Get
                Return ResourceManager.GetString("RPT_code", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_commandcustomer_commandcustomeraddress() As String
            Get
                Return ResourceManager.GetString("RPT_commandcustomer_commandcustomeraddress", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_commandcustomer_commandcustomernocommandcustomeraddresscustomervat() As String
            Get
                Return ResourceManager.GetString("RPT_commandcustomer_commandcustomernocommandcustomeraddresscustomervat", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_commandcustomer_customernocommandcustomeraddresscustomervat() As String
            Get
                Return ResourceManager.GetString("RPT_commandcustomer_customernocommandcustomeraddresscustomervat", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_commandcustomercommandcustomeraddress() As String
            Get
                Return ResourceManager.GetString("RPT_commandcustomercommandcustomeraddress", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_commandproductcodeproductcodedivcommandproductname() As String
            Get
                Return ResourceManager.GetString("RPT_commandproductcodeproductcodedivcommandproductname", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_commission() As String
            Get
                Return ResourceManager.GetString("RPT_commission", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_commission_claim_report() As String
            Get
                Return ResourceManager.GetString("RPT_commission_claim_report", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_commission_dispute_detail__unrecognised_payments() As String
            Get
                Return ResourceManager.GetString("RPT_commission_dispute_detail__unrecognised_payments", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_commission_dispute_summary() As String
            Get
                Return ResourceManager.GetString("RPT_commission_dispute_summary", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_commission_for_period() As String
            Get
                Return ResourceManager.GetString("RPT_commission_for_period", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_commission_for_week_ending() As String
            Get
                Return ResourceManager.GetString("RPT_commission_for_week_ending", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_commission_paid() As String
            Get
                Return ResourceManager.GetString("RPT_commission_paid", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_commission_statement() As String
            Get
                Return ResourceManager.GetString("RPT_commission_statement", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_commissiondue_date() As String
            Get
                Return ResourceManager.GetString("RPT_commissiondue_date", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_company_reg() As String
            Get
                Return ResourceManager.GetString("RPT_company_reg", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_company_reg_no() As String
            Get
                Return ResourceManager.GetString("RPT_company_reg_no", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_company_reg_no1() As String
            Get
                Return ResourceManager.GetString("RPT_company_reg_no1", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_company_registration() As String
            Get
                Return ResourceManager.GetString("RPT_company_registration", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_companyname() As String
            Get
                Return ResourceManager.GetString("RPT_companyname", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_companyname_companyregistrationdisplay() As String
            Get
                Return ResourceManager.GetString("RPT_companyname_companyregistrationdisplay", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_component_type() As String
            Get
                Return ResourceManager.GetString("RPT_component_type", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_componentcode() As String
            Get
                Return ResourceManager.GetString("RPT_componentcode", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_componentname() As String
            Get
                Return ResourceManager.GetString("RPT_componentname", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_componentsupplier_code() As String
            Get
                Return ResourceManager.GetString("RPT_componentsupplier_code", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_connection_commission_dispute_report() As String
            Get
                Return ResourceManager.GetString("RPT_connection_commission_dispute_report", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_connection_date() As String
            Get
                Return ResourceManager.GetString("RPT_connection_date", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_connection_date1() As String
            Get
                Return ResourceManager.GetString("RPT_connection_date1", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_connection_details() As String
            Get
                Return ResourceManager.GetString("RPT_connection_details", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_connection_end__renewed_date() As String
            Get
                Return ResourceManager.GetString("RPT_connection_end__renewed_date", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_connection_list() As String
            Get
                Return ResourceManager.GetString("RPT_connection_list", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_connection_ref() As String
            Get
                Return ResourceManager.GetString("RPT_connection_ref", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_connection_total() As String
            Get
                Return ResourceManager.GetString("RPT_connection_total", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_connection_type() As String
            Get
                Return ResourceManager.GetString("RPT_connection_type", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_connection_type1() As String
            Get
                Return ResourceManager.GetString("RPT_connection_type1", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_connectionelement() As String
            Get
                Return ResourceManager.GetString("RPT_connectionelement", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_contact() As String
            Get
                Return ResourceManager.GetString("RPT_contact", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_contact_detail() As String
            Get
                Return ResourceManager.GetString("RPT_contact_detail", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_contact_person() As String
            Get
                Return ResourceManager.GetString("RPT_contact_person", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_container() As String
            Get
                Return ResourceManager.GetString("RPT_container", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_contract_details() As String
            Get
                Return ResourceManager.GetString("RPT_contract_details", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_contract_renewal_progress_report() As String
            Get
                Return ResourceManager.GetString("RPT_contract_renewal_progress_report", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_cost() As String
            Get
                Return ResourceManager.GetString("RPT_cost", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_cost_price() As String
            Get
                Return ResourceManager.GetString("RPT_cost_price", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_courier() As String
            Get
                Return ResourceManager.GetString("RPT_courier", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_courier_tracking_no() As String
            Get
                Return ResourceManager.GetString("RPT_courier_tracking_no", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_courier_tracking_number() As String
            Get
                Return ResourceManager.GetString("RPT_courier_tracking_number", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_created_by() As String
            Get
                Return ResourceManager.GetString("RPT_created_by", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_credit() As String
            Get
                Return ResourceManager.GetString("RPT_credit", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_credit_detail() As String
            Get
                Return ResourceManager.GetString("RPT_credit_detail", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_credit_limit() As String
            Get
                Return ResourceManager.GetString("RPT_credit_limit", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_credit_note() As String
            Get
                Return ResourceManager.GetString("RPT_credit_note", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_credited_amount() As String
            Get
                Return ResourceManager.GetString("RPT_credited_amount", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_credited_quantity() As String
            Get
                Return ResourceManager.GetString("RPT_credited_quantity", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_creditedamount() As String
            Get
                Return ResourceManager.GetString("RPT_creditedamount", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_crediteddate() As String
            Get
                Return ResourceManager.GetString("RPT_crediteddate", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_creditnoteref() As String
            Get
                Return ResourceManager.GetString("RPT_creditnoteref", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_criteria() As String
            Get
                Return ResourceManager.GetString("RPT_criteria", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_currencycommandcustomercreditlimit() As String
            Get
                Return ResourceManager.GetString("RPT_currencycommandcustomercreditlimit", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_currencycommandcustomeroutstandingamount() As String
            Get
                Return ResourceManager.GetString("RPT_currencycommandcustomeroutstandingamount", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_currencycommandinvoiceamount() As String
            Get
                Return ResourceManager.GetString("RPT_currencycommandinvoiceamount", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_currencycommandinvoicediscount() As String
            Get
                Return ResourceManager.GetString("RPT_currencycommandinvoicediscount", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_currencycommandinvoicetax() As String
            Get
                Return ResourceManager.GetString("RPT_currencycommandinvoicetax", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_currencycommandinvoicetotal() As String
            Get
                Return ResourceManager.GetString("RPT_currencycommandinvoicetotal", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_currencycommandlineamount() As String
            Get
                Return ResourceManager.GetString("RPT_currencycommandlineamount", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_currencycommandoutstandingamount() As String
            Get
                Return ResourceManager.GetString("RPT_currencycommandoutstandingamount", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_currencycommandtotal() As String
            Get
                Return ResourceManager.GetString("RPT_currencycommandtotal", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_currencycommandtotalvalue() As String
            Get
                Return ResourceManager.GetString("RPT_currencycommandtotalvalue", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_currencysum_commandlinerestockingfee() As String
            Get
                Return ResourceManager.GetString("RPT_currencysum_commandlinerestockingfee", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_currencysum_commandoutstandingamount_commandcustomerid() As String
            Get
                Return ResourceManager.GetString("RPT_currencysum_commandoutstandingamount_commandcustomerid", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_currencysum_commandtotal_commandcustomerid() As String
            Get
                Return ResourceManager.GetString("RPT_currencysum_commandtotal_commandcustomerid", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_currencysymbolcommandcashbackdue() As String
            Get
                Return ResourceManager.GetString("RPT_currencysymbolcommandcashbackdue", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_currencysymbolcommandcashbackvalue() As String
            Get
                Return ResourceManager.GetString("RPT_currencysymbolcommandcashbackvalue", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_currencysymbolcommandpurchase_price() As String
            Get
                Return ResourceManager.GetString("RPT_currencysymbolcommandpurchase_price", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_currencysymboltotalclaim() As String
            Get
                Return ResourceManager.GetString("RPT_currencysymboltotalclaim", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_current_address() As String
            Get
                Return ResourceManager.GetString("RPT_current_address", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_current_price() As String
            Get
                Return ResourceManager.GetString("RPT_current_price", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_customer() As String
            Get
                Return ResourceManager.GetString("RPT_customer", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_customer_name() As String
            Get
                Return ResourceManager.GetString("RPT_customer_name", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_customer_name__address() As String
            Get
                Return ResourceManager.GetString("RPT_customer_name__address", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_customer_name1() As String
            Get
                Return ResourceManager.GetString("RPT_customer_name1", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_customer_no() As String
            Get
                Return ResourceManager.GetString("RPT_customer_no", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_customer_signature() As String
            Get
                Return ResourceManager.GetString("RPT_customer_signature", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_customer_will_be_billed_at_their_home_address() As String
            Get
                Return ResourceManager.GetString("RPT_customer_will_be_billed_at_their_home_address", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_customerdealer__name() As String
            Get
                Return ResourceManager.GetString("RPT_customerdealer__name", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_customertype() As String
            Get
                Return ResourceManager.GetString("RPT_customertype", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_cutoff_date() As String
            Get
                Return ResourceManager.GetString("RPT_cutoff_date", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_date() As String
            Get
                Return ResourceManager.GetString("RPT_date", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_date__time() As String
            Get
                Return ResourceManager.GetString("RPT_date__time", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_date_claimed() As String
            Get
                Return ResourceManager.GetString("RPT_date_claimed", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_date_of_birthdate_of_birthdate_of_birth() As String
            Get
                Return ResourceManager.GetString("RPT_date_of_birthdate_of_birthdate_of_birth", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_date_period() As String
            Get
                Return ResourceManager.GetString("RPT_date_period", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_dateconnection_reference() As String
            Get
                Return ResourceManager.GetString("RPT_dateconnection_reference", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_days() As String
            Get
                Return ResourceManager.GetString("RPT_days", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_dealer() As String
            Get
                Return ResourceManager.GetString("RPT_dealer", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_dealer__distributor() As String
            Get
                Return ResourceManager.GetString("RPT_dealer__distributor", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_dealer_code() As String
            Get
                Return ResourceManager.GetString("RPT_dealer_code", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_dealer_name() As String
            Get
                Return ResourceManager.GetString("RPT_dealer_name", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_dealer_reference() As String
            Get
                Return ResourceManager.GetString("RPT_dealer_reference", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_dealer_return() As String
            Get
                Return ResourceManager.GetString("RPT_dealer_return", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_dealer_return_receive() As String
            Get
                Return ResourceManager.GetString("RPT_dealer_return_receive", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_dealerref() As String
            Get
                Return ResourceManager.GetString("RPT_dealerref", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_debit() As String
            Get
                Return ResourceManager.GetString("RPT_debit", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_debit_amount() As String
            Get
                Return ResourceManager.GetString("RPT_debit_amount", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_declaration() As String
            Get
                Return ResourceManager.GetString("RPT_declaration", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_default_supplier() As String
            Get
                Return ResourceManager.GetString("RPT_default_supplier", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_del_ref() As String
            Get
                Return ResourceManager.GetString("RPT_del_ref", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_delivary_address() As String
            Get
                Return ResourceManager.GetString("RPT_delivary_address", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_deliver_to() As String
            Get
                Return ResourceManager.GetString("RPT_deliver_to", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_delivery() As String
            Get
                Return ResourceManager.GetString("RPT_delivery", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_delivery_address() As String
            Get
                Return ResourceManager.GetString("RPT_delivery_address", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_delivery_cost() As String
            Get
                Return ResourceManager.GetString("RPT_delivery_cost", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_delivery_method() As String
            Get
                Return ResourceManager.GetString("RPT_delivery_method", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_delivery_reference() As String
            Get
                Return ResourceManager.GetString("RPT_delivery_reference", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_delivery_to() As String
            Get
                Return ResourceManager.GetString("RPT_delivery_to", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_deliveryaddress() As String
            Get
                Return ResourceManager.GetString("RPT_deliveryaddress", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_department() As String
            Get
                Return ResourceManager.GetString("RPT_department", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_description() As String
            Get
                Return ResourceManager.GetString("RPT_description", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_despatch_date() As String
            Get
                Return ResourceManager.GetString("RPT_despatch_date", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_despatch_no() As String
            Get
                Return ResourceManager.GetString("RPT_despatch_no", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_despatch_note() As String
            Get
                Return ResourceManager.GetString("RPT_despatch_note", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_despatch_reference() As String
            Get
                Return ResourceManager.GetString("RPT_despatch_reference", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_despatched_address() As String
            Get
                Return ResourceManager.GetString("RPT_despatched_address", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_despatched_by() As String
            Get
                Return ResourceManager.GetString("RPT_despatched_by", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_despatched_date() As String
            Get
                Return ResourceManager.GetString("RPT_despatched_date", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_detail() As String
            Get
                Return ResourceManager.GetString("RPT_detail", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_difference() As String
            Get
                Return ResourceManager.GetString("RPT_difference", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_direct_debit_instructions() As String
            Get
                Return ResourceManager.GetString("RPT_direct_debit_instructions", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_disconnected_components() As String
            Get
                Return ResourceManager.GetString("RPT_disconnected_components", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_disconnected_date() As String
            Get
                Return ResourceManager.GetString("RPT_disconnected_date", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_disconnected_date1() As String
            Get
                Return ResourceManager.GetString("RPT_disconnected_date1", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_discount() As String
            Get
                Return ResourceManager.GetString("RPT_discount", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_discrepancy() As String
            Get
                Return ResourceManager.GetString("RPT_discrepancy", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_document_ref() As String
            Get
                Return ResourceManager.GetString("RPT_document_ref", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_due_date() As String
            Get
                Return ResourceManager.GetString("RPT_due_date", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_due_datevaluevalue() As String
            Get
                Return ResourceManager.GetString("RPT_due_datevaluevalue", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_duration() As String
            Get
                Return ResourceManager.GetString("RPT_duration", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_effective_date() As String
            Get
                Return ResourceManager.GetString("RPT_effective_date", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_email() As String
            Get
                Return ResourceManager.GetString("RPT_email", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_employee() As String
            Get
                Return ResourceManager.GetString("RPT_employee", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_employee_group() As String
            Get
                Return ResourceManager.GetString("RPT_employee_group", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_employeeid() As String
            Get
                Return ResourceManager.GetString("RPT_employeeid", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_equipment() As String
            Get
                Return ResourceManager.GetString("RPT_equipment", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_ex_vat() As String
            Get
                Return ResourceManager.GetString("RPT_ex_vat", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_ex_vattext() As String
            Get
                Return ResourceManager.GetString("RPT_ex_vattext", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_exclude_products_with_back_order() As String
            Get
                Return ResourceManager.GetString("RPT_exclude_products_with_back_order", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_exclude_products_with_forecast() As String
            Get
                Return ResourceManager.GetString("RPT_exclude_products_with_forecast", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_existing__renewedtariff() As String
            Get
                Return ResourceManager.GetString("RPT_existing__renewedtariff", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_existing_renewed_handset() As String
            Get
                Return ResourceManager.GetString("RPT_existing_renewed_handset", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_expected_amount() As String
            Get
                Return ResourceManager.GetString("RPT_expected_amount", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_expected_duecommission() As String
            Get
                Return ResourceManager.GetString("RPT_expected_duecommission", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_expected_quantity() As String
            Get
                Return ResourceManager.GetString("RPT_expected_quantity", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_expected_totalcommission() As String
            Get
                Return ResourceManager.GetString("RPT_expected_totalcommission", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_expectedafter_days() As String
            Get
                Return ResourceManager.GetString("RPT_expectedafter_days", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_expectedamount() As String
            Get
                Return ResourceManager.GetString("RPT_expectedamount", resourceCulture)
            End Get
        End Property

    End Class
End Namespace
