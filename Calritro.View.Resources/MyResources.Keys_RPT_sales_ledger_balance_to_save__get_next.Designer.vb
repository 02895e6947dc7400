Namespace My.Resources

    Partial Public Class MyResources

        Public Shared ReadOnly Property RPT_sales_ledger_balance() As String
            Get
                Return ResourceManager.GetString("RPT_sales_ledger_balance", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_sales_person_account_managerdealer() As String
            Get
                Return ResourceManager.GetString("RPT_sales_person_account_managerdealer", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_self_billed_invoice() As String
            Get
                Return ResourceManager.GetString("RPT_self_billed_invoice", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_selling___price() As String
            Get
                Return ResourceManager.GetString("RPT_selling___price", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_selling_price() As String
            Get
                Return ResourceManager.GetString("RPT_selling_price", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_sending_address() As String
            Get
                Return ResourceManager.GetString("RPT_sending_address", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_sending_status() As String
            Get
                Return ResourceManager.GetString("RPT_sending_status", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_service_provider() As String
            Get
                Return ResourceManager.GetString("RPT_service_provider", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_service_provider_total() As String
            Get
                Return ResourceManager.GetString("RPT_service_provider_total", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_ship_to() As String
            Get
                Return ResourceManager.GetString("RPT_ship_to", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_shipping_cost() As String
            Get
                Return ResourceManager.GetString("RPT_shipping_cost", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_should__be_made_payable_to() As String
            Get
                Return ResourceManager.GetString("RPT_should__be_made_payable_to", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_signature() As String
            Get
                Return ResourceManager.GetString("RPT_signature", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_signatures_date() As String
            Get
                Return ResourceManager.GetString("RPT_signatures_date", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_signed() As String
            Get
                Return ResourceManager.GetString("RPT_signed", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_sim_serial_nosim_serial_no() As String
            Get
                Return ResourceManager.GetString("RPT_sim_serial_nosim_serial_no", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_site() As String
            Get
                Return ResourceManager.GetString("RPT_site", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_siteid() As String
            Get
                Return ResourceManager.GetString("RPT_siteid", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_sold() As String
            Get
                Return ResourceManager.GetString("RPT_sold", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_sold_date() As String
            Get
                Return ResourceManager.GetString("RPT_sold_date", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_sold_date_between() As String
            Get
                Return ResourceManager.GetString("RPT_sold_date_between", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_solddate() As String
            Get
                Return ResourceManager.GetString("RPT_solddate", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_sort_code() As String
            Get
                Return ResourceManager.GetString("RPT_sort_code", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_srn_reference() As String
            Get
                Return ResourceManager.GetString("RPT_srn_reference", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_staff() As String
            Get
                Return ResourceManager.GetString("RPT_staff", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_statement() As String
            Get
                Return ResourceManager.GetString("RPT_statement", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_status() As String
            Get
                Return ResourceManager.GetString("RPT_status", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_status_for_period() As String
            Get
                Return ResourceManager.GetString("RPT_status_for_period", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_stock_forecast_report() As String
            Get
                Return ResourceManager.GetString("RPT_stock_forecast_report", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_stock_no() As String
            Get
                Return ResourceManager.GetString("RPT_stock_no", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_stock_number() As String
            Get
                Return ResourceManager.GetString("RPT_stock_number", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_stock_take() As String
            Get
                Return ResourceManager.GetString("RPT_stock_take", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_stock_transfer_no() As String
            Get
                Return ResourceManager.GetString("RPT_stock_transfer_no", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_stock_transfer_note() As String
            Get
                Return ResourceManager.GetString("RPT_stock_transfer_note", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_stocktransfer_no() As String
            Get
                Return ResourceManager.GetString("RPT_stocktransfer_no", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_store() As String
            Get
                Return ResourceManager.GetString("RPT_store", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_sub_total() As String
            Get
                Return ResourceManager.GetString("RPT_sub_total", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_subtotal() As String
            Get
                Return ResourceManager.GetString("RPT_subtotal", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_summarized_cash_back_statement() As String
            Get
                Return ResourceManager.GetString("RPT_summarized_cash_back_statement", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_supplier() As String
            Get
                Return ResourceManager.GetString("RPT_supplier", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_supplier_address() As String
            Get
                Return ResourceManager.GetString("RPT_supplier_address", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_supplier_credit_note() As String
            Get
                Return ResourceManager.GetString("RPT_supplier_credit_note", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_supplier_despatch_note() As String
            Get
                Return ResourceManager.GetString("RPT_supplier_despatch_note", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_supplier_product_code() As String
            Get
                Return ResourceManager.GetString("RPT_supplier_product_code", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_supplier_return_note() As String
            Get
                Return ResourceManager.GetString("RPT_supplier_return_note", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_supplier_return_reference() As String
            Get
                Return ResourceManager.GetString("RPT_supplier_return_reference", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_supplierreturneddate() As String
            Get
                Return ResourceManager.GetString("RPT_supplierreturneddate", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_target() As String
            Get
                Return ResourceManager.GetString("RPT_target", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_tariff() As String
            Get
                Return ResourceManager.GetString("RPT_tariff", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_tariffphonenumber() As String
            Get
                Return ResourceManager.GetString("RPT_tariffphonenumber", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_tarifftariff() As String
            Get
                Return ResourceManager.GetString("RPT_tarifftariff", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_tax() As String
            Get
                Return ResourceManager.GetString("RPT_tax", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_tel() As String
            Get
                Return ResourceManager.GetString("RPT_tel", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_terms() As String
            Get
                Return ResourceManager.GetString("RPT_terms", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_terms__conditions() As String
            Get
                Return ResourceManager.GetString("RPT_terms__conditions", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_terms_and_conditions() As String
            Get
                Return ResourceManager.GetString("RPT_terms_and_conditions", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_thank_you_for_your_custom() As String
            Get
                Return ResourceManager.GetString("RPT_thank_you_for_your_custom", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_the_following_amount_will_be_in_your_bank_account_on() As String
            Get
                Return ResourceManager.GetString("RPT_the_following_amount_will_be_in_your_bank_account_on", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_the_vat_shown_is_your_output_tax_due_to_hmrc() As String
            Get
                Return ResourceManager.GetString("RPT_the_vat_shown_is_your_output_tax_due_to_hmrc", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_this_voucher_is_related_to_the_purchase_of() As String
            Get
                Return ResourceManager.GetString("RPT_this_voucher_is_related_to_the_purchase_of", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_title() As String
            Get
                Return ResourceManager.GetString("RPT_title", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_to() As String
            Get
                Return ResourceManager.GetString("RPT_to", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_to_be_paid() As String
            Get
                Return ResourceManager.GetString("RPT_to_be_paid", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_tot__paid_commission() As String
            Get
                Return ResourceManager.GetString("RPT_tot__paid_commission", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_tot_add_on_commission() As String
            Get
                Return ResourceManager.GetString("RPT_tot_add_on_commission", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_tot_due_commission() As String
            Get
                Return ResourceManager.GetString("RPT_tot_due_commission", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_tot_handset_commission() As String
            Get
                Return ResourceManager.GetString("RPT_tot_handset_commission", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_total() As String
            Get
                Return ResourceManager.GetString("RPT_total", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_total_balance() As String
            Get
                Return ResourceManager.GetString("RPT_total_balance", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_total_claim_value() As String
            Get
                Return ResourceManager.GetString("RPT_total_claim_value", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_total_cost() As String
            Get
                Return ResourceManager.GetString("RPT_total_cost", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_total_for() As String
            Get
                Return ResourceManager.GetString("RPT_total_for", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_total_price() As String
            Get
                Return ResourceManager.GetString("RPT_total_price", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_total_qty() As String
            Get
                Return ResourceManager.GetString("RPT_total_qty", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_total_quantity() As String
            Get
                Return ResourceManager.GetString("RPT_total_quantity", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_total_tariff____commission() As String
            Get
                Return ResourceManager.GetString("RPT_total_tariff____commission", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_total_tax() As String
            Get
                Return ResourceManager.GetString("RPT_total_tax", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_total_value() As String
            Get
                Return ResourceManager.GetString("RPT_total_value", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_total_valuevalue() As String
            Get
                Return ResourceManager.GetString("RPT_total_valuevalue", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_totalbreakdown() As String
            Get
                Return ResourceManager.GetString("RPT_totalbreakdown", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_totalcashback() As String
            Get
                Return ResourceManager.GetString("RPT_totalcashback", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_totaloutstanding() As String
            Get
                Return ResourceManager.GetString("RPT_totaloutstanding", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_totals_for_sale_order() As String
            Get
                Return ResourceManager.GetString("RPT_totals_for_sale_order", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_trackable_details() As String
            Get
                Return ResourceManager.GetString("RPT_trackable_details", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_trackabledetail() As String
            Get
                Return ResourceManager.GetString("RPT_trackabledetail", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_tracking_number() As String
            Get
                Return ResourceManager.GetString("RPT_tracking_number", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_transefer_status() As String
            Get
                Return ResourceManager.GetString("RPT_transefer_status", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_transfer_status() As String
            Get
                Return ResourceManager.GetString("RPT_transfer_status", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_txtocommissionpaid() As String
            Get
                Return ResourceManager.GetString("RPT_txtocommissionpaid", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_txtocomponenttype() As String
            Get
                Return ResourceManager.GetString("RPT_txtocomponenttype", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_txtodateperiod() As String
            Get
                Return ResourceManager.GetString("RPT_txtodateperiod", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_txtodaterange() As String
            Get
                Return ResourceManager.GetString("RPT_txtodaterange", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_txtodays() As String
            Get
                Return ResourceManager.GetString("RPT_txtodays", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_txtoeffectivedate() As String
            Get
                Return ResourceManager.GetString("RPT_txtoeffectivedate", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_txtoemp() As String
            Get
                Return ResourceManager.GetString("RPT_txtoemp", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_txtoempgroup() As String
            Get
                Return ResourceManager.GetString("RPT_txtoempgroup", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_txtoexcludebackordereforecast() As String
            Get
                Return ResourceManager.GetString("RPT_txtoexcludebackordereforecast", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_txtoexcludeforecast() As String
            Get
                Return ResourceManager.GetString("RPT_txtoexcludeforecast", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_txtoincgp() As String
            Get
                Return ResourceManager.GetString("RPT_txtoincgp", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_txtoinctarget() As String
            Get
                Return ResourceManager.GetString("RPT_txtoinctarget", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_txtopricedrop() As String
            Get
                Return ResourceManager.GetString("RPT_txtopricedrop", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_txtoprod() As String
            Get
                Return ResourceManager.GetString("RPT_txtoprod", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_txtoprodcat() As String
            Get
                Return ResourceManager.GetString("RPT_txtoprodcat", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_txtoproddept() As String
            Get
                Return ResourceManager.GetString("RPT_txtoproddept", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_txtoproduct() As String
            Get
                Return ResourceManager.GetString("RPT_txtoproduct", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_txtopurchasedates() As String
            Get
                Return ResourceManager.GetString("RPT_txtopurchasedates", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_txtoregion() As String
            Get
                Return ResourceManager.GetString("RPT_txtoregion", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_txtoservicepro() As String
            Get
                Return ResourceManager.GetString("RPT_txtoservicepro", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_txtosite() As String
            Get
                Return ResourceManager.GetString("RPT_txtosite", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_txtosolddates() As String
            Get
                Return ResourceManager.GetString("RPT_txtosolddates", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_txtosupplier() As String
            Get
                Return ResourceManager.GetString("RPT_txtosupplier", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_txtowithbreakdown() As String
            Get
                Return ResourceManager.GetString("RPT_txtowithbreakdown", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_txtowithproductcategorybreakdown() As String
            Get
                Return ResourceManager.GetString("RPT_txtowithproductcategorybreakdown", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_type() As String
            Get
                Return ResourceManager.GetString("RPT_type", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_under_warranty__return() As String
            Get
                Return ResourceManager.GetString("RPT_under_warranty__return", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_unit_price() As String
            Get
                Return ResourceManager.GetString("RPT_unit_price", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_unrecognised_payments_dispute_report() As String
            Get
                Return ResourceManager.GetString("RPT_unrecognised_payments_dispute_report", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_user_details() As String
            Get
                Return ResourceManager.GetString("RPT_user_details", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_user_name() As String
            Get
                Return ResourceManager.GetString("RPT_user_name", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_value() As String
            Get
                Return ResourceManager.GetString("RPT_value", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_vat() As String
            Get
                Return ResourceManager.GetString("RPT_vat", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_vat_no() As String
            Get
                Return ResourceManager.GetString("RPT_vat_no", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_vat_reg_no() As String
            Get
                Return ResourceManager.GetString("RPT_vat_reg_no", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_vat_reg_no1() As String
            Get
                Return ResourceManager.GetString("RPT_vat_reg_no1", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_vat_reg_nocommandvatregnumber() As String
            Get
                Return ResourceManager.GetString("RPT_vat_reg_nocommandvatregnumber", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_vat_reg_novatnumber() As String
            Get
                Return ResourceManager.GetString("RPT_vat_reg_novatnumber", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_vat_registration_no_gb() As String
            Get
                Return ResourceManager.GetString("RPT_vat_registration_no_gb", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_vattext() As String
            Get
                Return ResourceManager.GetString("RPT_vattext", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_vc() As String
            Get
                Return ResourceManager.GetString("RPT_vc", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_voucher_number() As String
            Get
                Return ResourceManager.GetString("RPT_voucher_number", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_warranty__creditor_services__faraday_office_park_faraday_road_basingstoke_rg_qq() As String
            Get
                Return ResourceManager.GetString("RPT_warranty__creditor_services__faraday_office_park_faraday_road_basingstoke_rg_qq", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_weight() As String
            Get
                Return ResourceManager.GetString("RPT_weight", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_with_product_category_breakdown() As String
            Get
                Return ResourceManager.GetString("RPT_with_product_category_breakdown", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_with_site_breakdown() As String
            Get
                Return ResourceManager.GetString("RPT_with_site_breakdown", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_x() As String
            Get
                Return ResourceManager.GetString("RPT_x", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RPT_your_ref() As String
            Get
                Return ResourceManager.GetString("RPT_your_ref", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property rule() As String
            Get
                Return ResourceManager.GetString("rule", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property rule_name() As String
            Get
                Return ResourceManager.GetString("rule_name", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property run_contra() As String
            Get
                Return ResourceManager.GetString("run_contra", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property run_contra_batch() As String
            Get
                Return ResourceManager.GetString("run_contra_batch", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property run_now() As String
            Get
                Return ResourceManager.GetString("run_now", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property run_query() As String
            Get
                Return ResourceManager.GetString("run_query", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property s() As String
            Get
                Return ResourceManager.GetString("s", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property sagepay_key() As String
            Get
                Return ResourceManager.GetString("sagepay_key", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property sale() As String
            Get
                Return ResourceManager.GetString("sale", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property sale__bb() As String
            Get
                Return ResourceManager.GetString("sale__bb", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property sale__call_centre() As String
            Get
                Return ResourceManager.GetString("sale__call_centre", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property sale__distribution() As String
            Get
                Return ResourceManager.GetString("sale__distribution", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property sale__fulfilment() As String
            Get
                Return ResourceManager.GetString("sale__fulfilment", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property sale__pipeline() As String
            Get
                Return ResourceManager.GetString("sale__pipeline", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property sale__pipeline_detail() As String
            Get
                Return ResourceManager.GetString("sale__pipeline_detail", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property sale__retail() As String
            Get
                Return ResourceManager.GetString("sale__retail", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property sale_account_code() As String
            Get
                Return ResourceManager.GetString("sale_account_code", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property sale_admin() As String
            Get
                Return ResourceManager.GetString("sale_admin", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property sale_audio() As String
            Get
                Return ResourceManager.GetString("sale_audio", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property sale_channel() As String
            Get
                Return ResourceManager.GetString("sale_channel", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property sale_channels() As String
            Get
                Return ResourceManager.GetString("sale_channels", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property sale_date() As String
            Get
                Return ResourceManager.GetString("sale_date", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property sale_date_cannot_be_set_to_a_future_date() As String
            Get
                Return ResourceManager.GetString("sale_date_cannot_be_set_to_a_future_date", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property sale_date_is_different_from_connection_date() As String
            Get
                Return ResourceManager.GetString("sale_date_is_different_from_connection_date", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property sale_date_is_different_from_connection_date_note_that_cost_and_the_commission_will_be_reported_on_di() As String
            Get
                Return ResourceManager.GetString("sale_date_is_different_from_connection_date_note_that_cost_and_the_commission_will_be_report" & _
                        "ed_on_di", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property sale_delivery_instructions() As String
            Get
                Return ResourceManager.GetString("sale_delivery_instructions", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property sale_despatch() As String
            Get
                Return ResourceManager.GetString("sale_despatch", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property sale_from() As String
            Get
                Return ResourceManager.GetString("sale_from", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property sale_history() As String
            Get
                Return ResourceManager.GetString("sale_history", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property sale_invoice_note() As String
            Get
                Return ResourceManager.GetString("sale_invoice_note", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property sale_note() As String
            Get
                Return ResourceManager.GetString("sale_note", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property sale_number() As String
            Get
                Return ResourceManager.GetString("sale_number", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property sale_order() As String
            Get
                Return ResourceManager.GetString("sale_order", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property sale_order___external_call_centre() As String
            Get
                Return ResourceManager.GetString("sale_order___external_call_centre", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property sale_order__bb() As String
            Get
                Return ResourceManager.GetString("sale_order__bb", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property sale_order__call_centre() As String
            Get
                Return ResourceManager.GetString("sale_order__call_centre", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property sale_order__distribution() As String
            Get
                Return ResourceManager.GetString("sale_order__distribution", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property sale_order__internet() As String
            Get
                Return ResourceManager.GetString("sale_order__internet", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property sale_order_authorisation_pending() As String
            Get
                Return ResourceManager.GetString("sale_order_authorisation_pending", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property sale_order_do_not_contain_any_product() As String
            Get
                Return ResourceManager.GetString("sale_order_do_not_contain_any_product", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property sale_order_gp() As String
            Get
                Return ResourceManager.GetString("sale_order_gp", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property sale_order_ref() As String
            Get
                Return ResourceManager.GetString("sale_order_ref", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property sale_order_reference() As String
            Get
                Return ResourceManager.GetString("sale_order_reference", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property sale_order_search() As String
            Get
                Return ResourceManager.GetString("sale_order_search", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property sale_order_status() As String
            Get
                Return ResourceManager.GetString("sale_order_status", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property sale_order_type() As String
            Get
                Return ResourceManager.GetString("sale_order_type", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property sale_orderfulfilment_ref() As String
            Get
                Return ResourceManager.GetString("sale_orderfulfilment_ref", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property sale_orders() As String
            Get
                Return ResourceManager.GetString("sale_orders", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property sale_person() As String
            Get
                Return ResourceManager.GetString("sale_person", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property sale_persondealer_manager() As String
            Get
                Return ResourceManager.GetString("sale_persondealer_manager", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property sale_ref() As String
            Get
                Return ResourceManager.GetString("sale_ref", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property sale_reference() As String
            Get
                Return ResourceManager.GetString("sale_reference", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property sale_reference_no() As String
            Get
                Return ResourceManager.GetString("sale_reference_no", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property sale_report() As String
            Get
                Return ResourceManager.GetString("sale_report", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property sale_reprint() As String
            Get
                Return ResourceManager.GetString("sale_reprint", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property sale_return() As String
            Get
                Return ResourceManager.GetString("sale_return", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property sale_return_advanced_options() As String
            Get
                Return ResourceManager.GetString("sale_return_advanced_options", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property sale_return_authorisation_pending() As String
            Get
                Return ResourceManager.GetString("sale_return_authorisation_pending", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property sale_search() As String
            Get
                Return ResourceManager.GetString("sale_search", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property sale_source() As String
            Get
                Return ResourceManager.GetString("sale_source", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property sale_staff() As String
            Get
                Return ResourceManager.GetString("sale_staff", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property sale_to() As String
            Get
                Return ResourceManager.GetString("sale_to", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property saledespatch_ref() As String
            Get
                Return ResourceManager.GetString("saledespatch_ref", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property saleinv_ref() As String
            Get
                Return ResourceManager.GetString("saleinv_ref", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property salepipeline() As String
            Get
                Return ResourceManager.GetString("salepipeline", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property sales() As String
            Get
                Return ResourceManager.GetString("sales", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property sales__ledger_only() As String
            Get
                Return ResourceManager.GetString("sales__ledger_only", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property sales__ledger_payment() As String
            Get
                Return ResourceManager.GetString("sales__ledger_payment", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property sales_and_connection_summary() As String
            Get
                Return ResourceManager.GetString("sales_and_connection_summary", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property sales_channel() As String
            Get
                Return ResourceManager.GetString("sales_channel", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property sales_details() As String
            Get
                Return ResourceManager.GetString("sales_details", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property sales_history() As String
            Get
                Return ResourceManager.GetString("sales_history", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property sales_ledger() As String
            Get
                Return ResourceManager.GetString("sales_ledger", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property sales_ledger_adjustment() As String
            Get
                Return ResourceManager.GetString("sales_ledger_adjustment", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property sales_ledger_balance() As String
            Get
                Return ResourceManager.GetString("sales_ledger_balance", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property sales_ledger_payment() As String
            Get
                Return ResourceManager.GetString("sales_ledger_payment", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property sales_order_ref() As String
            Get
                Return ResourceManager.GetString("sales_order_ref", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property sales_person() As String
            Get
                Return ResourceManager.GetString("sales_person", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property sales_staff() As String
            Get
                Return ResourceManager.GetString("sales_staff", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property sales_trend() As String
            Get
                Return ResourceManager.GetString("sales_trend", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property sales_with_connections_not_allow() As String
            Get
                Return ResourceManager.GetString("sales_with_connections_not_allow", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property salesman() As String
            Get
                Return ResourceManager.GetString("salesman", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property calritro__top_performance() As String
            Get
                Return ResourceManager.GetString("calritro__top_performance", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property calritro__top_performance_for() As String
            Get
                Return ResourceManager.GetString("calritro__top_performance_for", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property calritro__top_performance_for_all_sites() As String
            Get
                Return ResourceManager.GetString("calritro__top_performance_for_all_sites", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property calritro_connect() As String
            Get
                Return ResourceManager.GetString("calritro_connect", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property calritro_connect__unlock() As String
            Get
                Return ResourceManager.GetString("calritro_connect__unlock", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property calritro_dealer() As String
            Get
                Return ResourceManager.GetString("calritro_dealer", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property calritro_dealer_code() As String
            Get
                Return ResourceManager.GetString("calritro_dealer_code", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property calritro_global_id() As String
            Get
                Return ResourceManager.GetString("calritro_global_id", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property calritro_login_details() As String
            Get
                Return ResourceManager.GetString("calritro_login_details", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property calritro_unique_key() As String
            Get
                Return ResourceManager.GetString("calritro_unique_key", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property calritro_user() As String
            Get
                Return ResourceManager.GetString("calritro_user", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property sample_rows() As String
            Get
                Return ResourceManager.GetString("sample_rows", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property saturday() As String
            Get
                Return ResourceManager.GetString("saturday", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property save() As String
            Get
                Return ResourceManager.GetString("save", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property save___close() As String
            Get
                Return ResourceManager.GetString("save___close", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property save__add() As String
            Get
                Return ResourceManager.GetString("save__add", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property save__close() As String
            Get
                Return ResourceManager.GetString("save__close", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property save__get_next() As String
            Get
                Return ResourceManager.GetString("save__get_next", resourceCulture)
            End Get
        End Property
    End Class
End Namespace
