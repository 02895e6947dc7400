Option Strict On
Option Explicit On


Partial Public Class WinResourceFile

    '''<summary>
    '''   Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property note24x24() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("note24x24", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''   Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property notebook() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("notebook", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''   Looks up a localized string.
    '''</summary>
    Public Shared ReadOnly Property NotSuppliedBy_Msg() As String
        Get
            Return ResourceManager.GetString("NotSuppliedBy_Msg", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''   Looks up a localized string.
    '''</summary>
    Public Shared ReadOnly Property NotValidItem_Msg() As String
        Get
            Return ResourceManager.GetString("NotValidItem_Msg", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''   Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property Obsolete2() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Obsolete2", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''   Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property office_building() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("office-building", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''   Looks up a localized string.
    '''</summary>
    Public Shared ReadOnly Property OrderCannotComplete_Msg() As String
        Get
            Return ResourceManager.GetString("OrderCannotComplete_Msg", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''   Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property out() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("out", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''   Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property Outbound_with_campaign() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Outbound_with_campaign", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''   Looks up a localized string.
    '''</summary>
    Public Shared ReadOnly Property PacNumberExpaired_msg() As String
        Get
            Return ResourceManager.GetString("PacNumberExpaired_msg", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''   Looks up a localized string.
    '''</summary>
    Public Shared ReadOnly Property PacNumberNotAvailable_msg() As String
        Get
            Return ResourceManager.GetString("PacNumberNotAvailable_msg", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''   Looks up a localized string.
    '''</summary>
    Public Shared ReadOnly Property Payment_Delete_Msg() As String
        Get
            Return ResourceManager.GetString("Payment_Delete_Msg", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''   Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property payment_in() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("payment_in", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''   Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property pdf() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("pdf", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''   Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property pending_call() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("pending call", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''   Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property pending_call1() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("pending call1", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''   Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property pending_call2() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("pending call2", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''   Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property pending_call3() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("pending call3", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''   Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property Phone_History_new_1() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Phone-History-new-1", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''   Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property plus() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("plus", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''   Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property pre_sales_pipeline() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("pre_sales_pipeline", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''   Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property prg_tpointllogo() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("prg_tpointllogo", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''   Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property printer_ok() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("printer_ok", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''   Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property printer_view() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("printer_view", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''   Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property printer2() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("printer2", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''   Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property printer21() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("printer21", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''   Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property processes_bg() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("processes_bg", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''   Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property Product_Matrix3() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Product-Matrix3", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''   Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property product_synchronizing() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("product-synchronizing", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''   Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property ProductDownLoad() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ProductDownLoad", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''   Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property progress_bg() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("progress_bg", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''   Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property progress_bg_greay() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("progress_bg_greay", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''   Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property progress_tpoin_logo() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("progress_tpoin_logo", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''   Looks up a localized string.
    '''</summary>
    Public Shared ReadOnly Property PromptMainTariff_Msg() As String
        Get
            Return ResourceManager.GetString("PromptMainTariff_Msg", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''   Looks up a localized string.
    '''</summary>
    Public Shared ReadOnly Property PromptPayment_msg() As String
        Get
            Return ResourceManager.GetString("PromptPayment_msg", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''   Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property prospect_Filter() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("prospect_Filter", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''   Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property prospect_maintenance_plan() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("prospect_maintenance_plan", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''   Looks up a localized string.
    '''</summary>
    Public Shared ReadOnly Property Quotation_Msg() As String
        Get
            Return ResourceManager.GetString("Quotation_Msg", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''   Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property receive_call_24x24() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("receive_call_24x24", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''   Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property receive_call_32x32() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("receive_call_32x32", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''   Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property received_pament_batch() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("received_pament_batch", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''   Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property refresh() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("refresh", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''   Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property refresh1() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("refresh1", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''   Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property refresh2() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("refresh2", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''   Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property Register_Connection_Return() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Register-Connection-Return", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''   Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property remind_later() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("remind_later", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''   Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property remotecontrol() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("remotecontrol", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''   Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property retail_group_bg() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("retail_group_bg", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''   Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property retail_group_bg1() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("retail_group_bg1", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''   Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property return_32_A() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("return_32_A", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''   Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property Review_Changes() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Review_Changes", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''   Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property review_complete() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("review_complete", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''   Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property row() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("row", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''   Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property sale() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("sale", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''   Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property sale1() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("sale1", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''   Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property save() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("save", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''   Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property save_as() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("save_as", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''   Looks up a localized string.
    '''</summary>
    Public Shared ReadOnly Property SaveChanges_msg() As String
        Get
            Return ResourceManager.GetString("SaveChanges_msg", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''   Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property scanner() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("scanner", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''   Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property schedule() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("schedule", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''   Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property search() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("search", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''   Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property security_agent1() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("security_agent1", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''   Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property shift_open() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("shift_open", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''   Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property shift_open1() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("shift_open1", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''   Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property shoppingbasket_delete() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("shoppingbasket_delete", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''   Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property Shortage() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Shortage", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''   Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property ss_account_code_setup() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ss_account_code_setup", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''   Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property ss_b2b_text() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ss_b2b_text", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''   Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property ss_b2b_text_inactive() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ss_b2b_text_inactive", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''   Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property ss_call_centre_text() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ss_call_centre_text", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''   Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property ss_call_centre_text_inactive() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ss_call_centre_text_inactive", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''   Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property SS_contra() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("SS_contra", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''   Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property ss_distribution_text() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ss_distribution_text", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''   Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property ss_distribution_text_inactive() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ss_distribution_text_inactive", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''   Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property ss_iconDealer_connection() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ss-iconDealer_connection", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''   Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property ss_iconDealer_connection_un() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ss-iconDealer_connection_un", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''   Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property ss_inner_bg() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ss_inner_bg", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''   Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property ss_inner_button_active() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ss_inner-button-active", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''   Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property ss_inner_button_click() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ss_inner_button_click", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''   Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property ss_inner_button_over() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ss_inner_button_over", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''   Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property ss_loading() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ss_loading", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''   Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property ss_login_advanced() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ss_login_advanced", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''   Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property ss_login_area_bg() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ss_login_area_bg", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''   Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property ss_login_cancel() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ss_login_cancel", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''   Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property ss_login_ok() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ss_login_ok", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''   Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property ss_login_calritro_logo() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ss_login_calritro_logo", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''   Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property ss_logo() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ss_logo", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''   Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property ss_logo_click_and_go_small() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ss_logo_click_and_go_small", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''   Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property ss_logo_clickgo_1() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ss_logo_clickgo_1", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''   Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property ss_logo_ent_1() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ss_logo_ent_1", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''   Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property ss_logo_enterprise_small() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ss_logo_enterprise_small", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''   Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property ss_logo_evolution_small() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ss_logo_evolution_small", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''   Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property ss_logo_large() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ss_logo_large", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''   Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property ss_m_icon_Accelerator() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ss-m-icon-Accelerator", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''   Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property ss_m_icon_Auto_Comi_Reconci() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ss_m_icon_Auto_Comi_Reconci", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''   Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property ss_m_icon_B2B() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ss-m-icon-B2B", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''   Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property ss_m_icon_Banking() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ss-m-icon-Banking", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''   Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property ss_m_icon_Bill_Settles() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ss-m-icon-Bill-Settles", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''   Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property ss_m_icon_Call_Centre() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ss-m-icon-Call-Centre", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''   Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property ss_m_icon_Cash_Back_Export_button() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ss_m_icon_Cash_Back_Export_button", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''   Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property ss_m_icon_Comi_disput_re() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ss-m-icon-Comi-disput-re", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''   Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property ss_m_icon_comi_dispute() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ss-m-icon-comi-dispute", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''   Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property ss_m_icon_Comi_Reconciliati() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ss-m-icon-Comi-Reconciliati", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''   Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property ss_m_icon_Comi_statment() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ss-m-icon-Comi-statment", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''   Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property ss_m_icon_comm_upfront() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ss_m_icon_comm_upfront", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''   Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property ss_m_icon_Connection_Export() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ss_m_icon_Connection_Export", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''   Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property ss_m_icon_ConnectionView16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ss_m_icon_ConnectionView16", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''   Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property ss_m_icon_ConnectionView24() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ss_m_icon_ConnectionView24", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''   Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property ss_m_icon_Consumer_Return() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ss-m-icon-Consumer-Return", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''   Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property ss_m_icon_Customer() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ss-m-icon-Customer", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''   Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property ss_m_icon_Customer_Account() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ss-m-icon-Customer-Account", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''   Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property ss_m_icon_Deal() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ss-m-icon-Deal", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''   Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property ss_m_icon_Dealer() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ss-m-icon-Dealer", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''   Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property ss_m_icon_Dealer_Payments() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ss-m-icon-Dealer-Payments", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
End Class
