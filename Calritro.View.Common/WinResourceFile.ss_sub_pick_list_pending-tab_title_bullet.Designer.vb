Option Strict On
Option Explicit On


Partial Public Class WinResourceFile

    Public Shared ReadOnly Property ss_sub_pick_list_pending() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ss_sub_pick_list_pending", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property ss_sub_plus_16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ss_sub_plus_16", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property ss_sub_po_autho_pending_16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ss_sub_po_autho_pending_16", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property ss_sub_po_sup_del_pend_16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ss_sub_po_sup_del_pend_16", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property ss_sub_post_BACS_payments() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ss_sub_post_BACS_payments", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property ss_sub_preview() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ss_sub_preview", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property ss_sub_preview_connection() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ss_sub_preview_connection", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property ss_sub_preview_payments() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ss_sub_preview_payments", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property ss_sub_previous() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ss_sub_previous", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property ss_sub_price_change() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ss_sub_price_change", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property ss_sub_print() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ss_sub_print", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property ss_sub_product_price() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ss_sub_product_price", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property ss_sub_proof_review_pending() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ss_sub_proof_review_pending", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property ss_sub_proofs_pending() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ss_sub_proofs_pending", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property ss_sub_receive_all() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ss_sub_receive_all", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property ss_sub_receive_payment() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ss_sub_receive_payment", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property ss_sub_receive_payments() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ss_sub_receive_payments", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property ss_sub_receive_product() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ss_sub_receive_product", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property ss_sub_received_dealer() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ss_sub_received_dealer", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property ss_sub_reconciliation_unrecognise_payment1() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ss_sub_reconciliation_unrecognise_payment1", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property ss_sub_reject() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ss_sub_reject", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property ss_sub_rejectfile() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ss_sub_rejectfile", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property ss_sub_remove_product() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ss_sub_remove_product", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property ss_sub_replenishing_formula() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ss_sub_replenishing_formula", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property ss_sub_report_rights_16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ss_sub_report_rights_16", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property ss_sub_reserve_po() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ss_sub_reserve_po", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property ss_sub_reset() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ss_sub_reset", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property ss_sub_retail_16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ss_sub_retail_16", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property ss_sub_reverse() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ss_sub_reverse", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property ss_sub_reverse_commission_statement() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ss_sub_reverse_commission_statement", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property ss_sub_reverse_reserve_po() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ss_sub_reverse_reserve_po", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property ss_sub_run_contra_batch() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ss_sub_run_contra_batch", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property ss_sub_sale_16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ss_sub_sale_16", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property ss_sub_sale_order() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ss_sub_sale_order", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property ss_sub_sale_po_pending() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ss_sub_sale_po_pending", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property ss_sub_sales_person() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ss_sub_sales_person", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property ss_sub_save() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ss_sub_save", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property ss_sub_save_add() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ss_sub_save_add", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property ss_sub_save_folder() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ss_sub_save_folder", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property ss_sub_screen_rights_16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ss_sub_screen_rights_16", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property ss_sub_search_customer_16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ss_sub_search_customer_16", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property ss_sub_search_dealer_16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ss_sub_search_dealer_16", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property ss_sub_select_customer() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ss_sub_select_customer", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property ss_sub_select_product() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ss_sub_select_product", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property ss_sub_select_products() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ss_sub_select_products", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property ss_sub_send() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ss_sub_send", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property ss_sub_send_email() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ss_sub_send_email", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property ss_sub_sim_card() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ss_sub_sim_card", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property ss_sub_sim_card_16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ss_sub_sim_card_16", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property ss_sub_special_rights_16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ss_sub_special_rights_16", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property ss_sub_Stock_Level() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ss_sub_Stock_Level", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property ss_sub_stock_pending() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ss_sub_stock_pending", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property ss_sub_sup_invo_pen_16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ss_sub_sup_invo_pen_16", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property ss_sub_supplier_credit_pend() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ss_sub_supplier_credit_pend", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property ss_sub_supplier_despatch_() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ss_sub_supplier_despatch_", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property ss_sub_supplier_invoice_pending() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ss_sub_supplier_invoice_pending", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property ss_sub_tariff_16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ss_sub_tariff_16", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property ss_sub_to() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ss_sub_to", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property ss_sub_tools() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ss_sub_tools", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property ss_sub_un_match() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ss_sub_un_match", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property ss_sub_unallocate_stock() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ss_sub_unallocate_stock", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property ss_sub_undo_connect() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ss_sub_undo_connect", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property ss_sub_undo_despatch() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ss_sub_undo_despatch", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property ss_sub_undo_disregard() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ss_sub_undo_disregard", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property ss_sub_undo_receive() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ss_sub_undo_receive", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property ss_sub_undo_reject() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ss_sub_undo_reject", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property ss_sub_undo_Return() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ss_sub_undo_Return", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property ss_sub_up_arrow() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ss_sub_up_arrow", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property ss_sub_user_16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ss_sub_user_16", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property ss_sub_view_customer() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ss_sub_view_customer", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property ss_sub_view_fullsize() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ss_sub_view_fullsize", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property ss_sub_view_GP() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ss_sub_view_GP", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property ss_sub_view_note() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ss_sub_view_note", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property ss_sub_view_print_account() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ss_sub_view_print_account", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property ss_sub_volume_calculate() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ss_sub_volume_calculate", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property ss_sub_warehouse_16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ss_sub_warehouse_16", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property ss_text_comma() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ss_text_comma", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property ss_top_bar_clockin() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ss-top-bar-clockin", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property ss_top_bar_clockout() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ss-top-bar-clockout", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property ss_top_bar_data_refresh() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ss-top-bar-data-refresh", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property ss_top_bar_late() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ss_top_bar_late", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property ss_top_bar_shift_close() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ss-top-bar-shift-close", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property ss_top_bar_shift_open() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ss-top-bar-shift-open", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property ss_top_bar_signout() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ss-top-bar-signout", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property ss_welsano() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ss_welsano", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property ssw_login_03() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ssw_login_03", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property st_tab_end_a() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("st_tab_end_a", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property st_tab_start_ab() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("st_tab_start_ab", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property stock_age() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("stock_age", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property stock_disc1() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("stock_disc1", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property stock_disc2() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("stock_disc2", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property stock_disc3() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("stock_disc3", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property stock_pending() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("stock pending", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property stock_take_request() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("stock_take_request", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property Success_wav() As System.IO.UnmanagedMemoryStream
        Get
            Return ResourceManager.GetStream("Success_wav", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Suspected_Duplicates() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Suspected_Duplicates", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property suspend24X24png() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("suspend24X24png", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property System_ConcurrencyException() As String
        Get
            Return ResourceManager.GetString("System_ConcurrencyException", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property System_ConcurrencyExceptionMsg() As String
        Get
            Return ResourceManager.GetString("System_ConcurrencyExceptionMsg", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property System_DuplicateKeyException() As String
        Get
            Return ResourceManager.GetString("System_DuplicateKeyException", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property System_DuplicateKeyExceptionMsg() As String
        Get
            Return ResourceManager.GetString("System_DuplicateKeyExceptionMsg", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property System_ReferenceException() As String
        Get
            Return ResourceManager.GetString("System_ReferenceException", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property System_ReferenceExceptionMsg() As String
        Get
            Return ResourceManager.GetString("System_ReferenceExceptionMsg", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property tab_act_01() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("tab_act_01", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property tab_dis_02() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("tab_dis_02", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property tab_retail_4() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("tab_retail_4", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property tab_retail_5() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("tab_retail_5", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property tab_title_bg() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("tab_title_bg", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property tab_title_bullet() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("tab_title_bullet", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
End Class
