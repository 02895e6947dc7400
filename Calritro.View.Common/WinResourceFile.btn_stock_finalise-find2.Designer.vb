Partial Public Class WinResourceFile

    Public Shared ReadOnly Property btn_stock_finalise() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("btn_stock_finalise", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property btn_stock_order() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("btn_stock_order", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property btn_stock_select() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("btn_stock_select", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property btn_stock_take() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("btn_stock_take", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property btn_supplier() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("btn_supplier", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property btn_workstation_reg() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("btn_workstation_reg", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property bu_advance() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("bu_advance", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property bu_advance1() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("bu_advance1", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property bu_in() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("bu_in", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property businessman_delete() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("businessman_delete", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property businessman_find() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("businessman_find", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property businessman_find24x24() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("businessman_find24x24", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property button_glass() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("button_glass", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property button_glass1() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("button_glass1", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property button_glass2() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("button_glass2", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property button_main_bg() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("button_main_bg", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property call_in_16x16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("call_in_16x16", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property call_out_16x16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("call_out_16x16", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property call_result() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("call_result", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property campaign_group() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("campaign_group", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property campaign_prospect() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("campaign_prospect", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property campain_category() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("campain_category", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property CancelItemFromConnection_Msg() As String
        Get
            Return ResourceManager.GetString("CancelItemFromConnection_Msg", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property cancelPO() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("cancelPO", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property cash_back() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("cash_back", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property cash_back1() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("cash_back1", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property chart() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("chart", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property check2() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("check2", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property check21() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("check21", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property check22() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("check22", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property check24x24() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("check24x24", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property checkbox() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("checkbox", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property checkbox_failed() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("checkbox_failed", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property checkbox_ok() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("checkbox_ok", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property checked_checkbox() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("checked_checkbox", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property clear_product() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("clear-product", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property clipboard() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("clipboard", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property clipboard1() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("clipboard1", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property clock_in() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("clock_in", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property clock_out() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("clock_out", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property comm_rpt() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("comm_rpt", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property company_workflow_setup() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("company_workflow_setup", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property CompleteOrder_msg() As String
        Get
            Return ResourceManager.GetString("CompleteOrder_msg", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property ConcurrencyErr_Msg() As String
        Get
            Return ResourceManager.GetString("ConcurrencyErr_Msg", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Confirm_Approval_msg() As String
        Get
            Return ResourceManager.GetString("Confirm_Approval_msg", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property ConnectedItem_Msg() As String
        Get
            Return ResourceManager.GetString("ConnectedItem_Msg", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property ConnectingVerifing_msg() As String
        Get
            Return ResourceManager.GetString("ConnectingVerifing_msg", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property ConnectionDateValidate_Msg() As String
        Get
            Return ResourceManager.GetString("ConnectionDateValidate_Msg", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property ConnectRejecting_Msg() As String
        Get
            Return ResourceManager.GetString("ConnectRejecting_Msg", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property creadit_check() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("creadit_check", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property Current_activity() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Current_activity", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property Cv2AvsValidation_msg() As String
        Get
            Return ResourceManager.GetString("Cv2AvsValidation_msg", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property d_board_button_active() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("d_board_button_active", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property d_board_button_inactive() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("d_board_button_inactive", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property d_board_new_bg() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("d_board_new_bg", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property d_board_new_header() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("d_board_new_header", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property data_add() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("data_add", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property data_edit() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("data_edit", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property data_edit234x24() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("data_edit234x24", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property data_edit234x241() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("data_edit234x241", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property data_gear() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("data_gear", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property data_information() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("data_information", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property data_into() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("data_into", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property data_next() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("data_next", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property data_ok() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("data_ok", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property data_scroll() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("data_scroll", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property data_view() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("data_view", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property data_warning() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("data_warning", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property DeaerReturnReceiveReject() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("DeaerReturnReceiveReject", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property Deal_Channel_Error_Msg() As String
        Get
            Return ResourceManager.GetString("Deal_Channel_Error_Msg", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Deal_Msg() As String
        Get
            Return ResourceManager.GetString("Deal_Msg", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property DealerReturnReceiveUndoReject() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("DealerReturnReceiveUndoReject", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property deals_bg() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("deals_bg", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property deals_bg_with_free() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("deals_bg_with_free", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property deals_selected_bg() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("deals_selected_bg", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property delete() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("delete", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property Delete_ConnectionSet_Confirm_Msg() As String
        Get
            Return ResourceManager.GetString("Delete_ConnectionSet_Confirm_Msg", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Delete_Deal_Confirm_Msg() As String
        Get
            Return ResourceManager.GetString("Delete_Deal_Confirm_Msg", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property delete_Rounrd_24x24() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("delete Rounrd 24x24", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property delete2() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("delete2", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property delete24x24() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("delete24x24", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property DeleteConfirmation_Msg() As String
        Get
            Return ResourceManager.GetString("DeleteConfirmation_Msg", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Different_Common_Msg() As String
        Get
            Return ResourceManager.GetString("Different_Common_Msg", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Discrepancy() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Discrepancy", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property discrepancy_reset() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("discrepancy_reset", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property discrepancy_start() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("discrepancy_start", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property disk_blue1() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("disk_blue1", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property disk_blue24x24() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("disk_blue24x24", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property doc() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("doc", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property document_certificate() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("document_certificate", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property document_certificate1() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("document_certificate1", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property document_check() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("document_check", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property document_dirty() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("document_dirty", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property document_error() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("document_error", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property document_gear() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("document_gear", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property document_gear1() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("document_gear1", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property document_gear11() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("document_gear11", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property document_into() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("document_into", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property document_into_24x24() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("document_into_24x24", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property document_lock() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("document_lock", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property document_out() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("document_out", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property document_out_24x24() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("document_out_24x24", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property document_stop() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("document_stop", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property document_stop1() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("document_stop1", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property document_warning() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("document_warning", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property door() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("door", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property edit() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("edit", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property edit1() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("edit1", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property element_view() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("element_view", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property email() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("email", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property Error_wav() As System.IO.UnmanagedMemoryStream
        Get
            Return ResourceManager.GetStream("Error_wav", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property Excess() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Excess", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property existing_products() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("existing-products", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property ExistingOrderInternetRef_Msg() As String
        Get
            Return ResourceManager.GetString("ExistingOrderInternetRef_Msg", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property ExistingOrderRef_Msg() As String
        Get
            Return ResourceManager.GetString("ExistingOrderRef_Msg", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property exit_24x24() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("exit 24x24", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property exit1() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("exit1", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property filter() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("filter", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property find() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("find", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property find_24x24() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("find 24x24", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property find_selection() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("find_selection", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property find1() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("find1", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property find2() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("find2", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

End Class
