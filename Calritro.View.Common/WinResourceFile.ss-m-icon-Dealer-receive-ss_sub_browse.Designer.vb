Partial Public Class WinResourceFile

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property ss_m_icon_Dealer_receive() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ss-m-icon-Dealer-receive", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property ss_m_icon_Dealer_Return() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ss-m-icon-Dealer-Return", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property ss_m_icon_Debtor_Report() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ss-m-icon-Debtor-Report", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property ss_m_icon_Department() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ss_m_icon_Department", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property ss_m_icon_Despatch() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ss-m-icon-Despatch", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property ss_m_icon_Discrepancy_rec() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ss-m-icon-Discrepancy-rec", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property ss_m_icon_Discrepancy_resol() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ss-m-icon-Discrepancy-resol", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property ss_m_icon_Distribution() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ss-m-icon-Distribution", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property ss_m_icon_External_Call_cen() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ss-m-icon-External-Call-cen", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property ss_m_icon_External_Call_cen_Welsano() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ss-m-icon-External-Call-cen_Welsano", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property ss_m_icon_Fulfilment_Sales() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ss-m-icon-Fulfilment-Sales", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property ss_m_icon_Insurance_Review() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ss-m-icon-Insurance-Review", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property ss_m_icon_Internal_Transfer() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ss-m-icon-Internal-Transfer", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property ss_m_icon_Manufacture() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ss_m_icon_Manufacture", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property ss_m_icon_network() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ss_m_icon_network", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property ss_m_icon_Petty_Cash() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ss-m-icon-Petty-Cash", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property ss_m_icon_Printers() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ss-m-icon-Printers", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property ss_m_icon_Product_Category() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ss-m-icon-Product-Category", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property ss_m_icon_Product_Price() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ss-m-icon-Product-Price", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property ss_m_icon_protection() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ss-m-icon-protection", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property ss_m_icon_Purchase() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ss-m-icon-Purchase", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property ss_m_icon_Receive_GRN_() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ss-m-icon-Receive(GRN)", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property ss_m_icon_Receive_Stock() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ss-m-icon-Receive-Stock", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property ss_m_icon_Redeem_Cash() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ss-m-icon-Redeem-Cash", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property ss_m_icon_reg_connection() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ss-m-icon-reg-connection", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property ss_m_icon_Retail() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ss-m-icon-Retail", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property ss_m_icon_Retail_full_Welsano() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ss-m-icon-Retail-full_Welsano", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property ss_m_icon_Return_Stock() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ss-m-icon-Return-Stock", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property ss_m_icon_Sale_Reprint() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ss-m-icon-Sale-Reprint", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property ss_m_icon_Schedule() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ss_m_icon_Schedule", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property ss_m_icon_Self_Bill() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ss-m-icon-Self-Bill", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property ss_m_icon_Site_Despatch() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ss-m-icon-Site-Despatch", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property ss_m_icon_Stock_Enquiry() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ss-m-icon-Stock-Enquiry", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property ss_m_icon_Stock_Forecast() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ss-m-icon-Stock-Forecast", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property ss_m_icon_Stock_Take() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ss-m-icon-Stock-Take", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property ss_m_icon_Stock_Transfer() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ss-m-icon-Stock-Transfer", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property ss_m_icon_Supplier_Return() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ss-m-icon-Supplier-Return", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property ss_m_icon_Text_Invoice() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ss-m-icon-Text-Invoice", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property ss_m_icon_User_Group() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ss-m-icon-User-Group", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property ss_m_icon_Volum_Bonus() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ss-m-icon-Volum-Bonus", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property ss_main_accounts() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ss_main_accounts", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property ss_main_activity_active_bg() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ss_main_activity_active_bg", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property ss_main_activity_over_bg() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ss_main_activity_over_bg", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property ss_main_admin_bg() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ss_main_admin_bg", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property ss_main_all_clock_out() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ss_main_all_clock_out", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property ss_main_bg() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ss_main-bg", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property ss_main_button_active() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ss_main-button-active", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property ss_main_button_click() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ss_main-button-click", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property ss_main_button_over() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ss_main-button-over", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property ss_main_corporate_customer() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ss_main_corporate_customer", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property ss_main_customer_category() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ss_main_customer_category", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property ss_main_customer_service() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ss_main_customer_service", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property ss_main_customer_source() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ss_main_customer_source", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property ss_main_dealer_category() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ss_main_dealer_category", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property ss_main_dealer_source() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ss_main_dealer_source", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property ss_main_employee_clock_in() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ss_main_employee_clock_in", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property ss_main_employee_clock_out() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ss_main_employee_clock_out", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property ss_main_employee_no_activity() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ss_main_employee_no_activity", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property ss_main_global_purchase_order() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ss_main_global_purchase_order", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property ss_main_invoice_report() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ss_main_invoice_report", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property ss_main_key_expand() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ss_main_key_expand", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property ss_main_key_expand_small() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ss_main_key_expand_small", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property ss_main_key_indicator_expand() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ss_main_key_indicator_expand", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property ss_main_loging_bg() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ss_main_loging_bg", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property ss_main_management() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ss_main_management", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property ss_main_product() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ss_main_product", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property ss_main_recent() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ss_main_recent", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property ss_main_refresh() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ss_main_refresh", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property ss_main_refresh_small() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ss_main_refresh_small", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property ss_main_sales() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ss_main_sales", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property ss_main_setup() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ss_main_setup", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property ss_main_site_16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ss_main_site_16", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property ss_main_site_no_activity() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ss_main_site_no_activity", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property ss_main_site_shift_close() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ss_main_site_shift_close", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property ss_main_site_shift_open() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ss_main_site_shift_open", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property ss_main_someone_clock_in() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ss_main_someone_clock_in", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property ss_main_splash() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ss_main_splash", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property ss_main_target() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ss_main_target", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property ss_main_user_category() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ss_main_user_category", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property ss_main_warehouse() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ss_main_warehouse", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property ss_main_web() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ss_main_web", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property ss_retail_text() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ss_retail_text", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property ss_retail_text_inactive() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ss_retail_text_inactive", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property ss_calritro_text() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ss_calritro_text", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property ss_sub__handset_16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ss_sub__handset_16", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property ss_sub_acceptfile() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ss_sub_acceptfile", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property ss_sub_accounts_16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ss_sub_accounts_16", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property ss_sub_acquire() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ss_sub_acquire", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property ss_sub_add() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ss_sub_add", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property ss_sub_add_credit_card() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ss_sub_add_credit_card", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property ss_sub_add_debit_card() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ss_sub_add_debit_card", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property ss_sub_add_free_text() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ss_sub_add_free_text", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property ss_sub_add_handset() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ss_sub_add_handset", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property ss_sub_add_handset_16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ss_sub_add_handset_16", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property ss_sub_add_tariff() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ss_sub_add_tariff", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property ss_sub_add_user_time() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ss_sub_add_user_time", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property ss_sub_advance() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ss_sub_advance", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property ss_sub_allocate_stock() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ss_sub_allocate_stock", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property ss_sub_apply() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ss_sub_apply", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property ss_sub_apply_16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ss_sub_apply_16", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property ss_sub_authorisation_pend() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ss_sub_authorisation_pend", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property ss_sub_b2b_16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ss_sub_b2b_16", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property ss_sub_backward() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ss_sub_backward", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property ss_sub_browse() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ss_sub_browse", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property
End Class
