Option Strict On
Option Explicit On

Imports System


Partial Public Class WinResourceFile
    
    '''<summary>
    '''  Looks up a localized string.
    '''</summary>
    Public Shared ReadOnly Property frmSaleHandsetTariffServiceProviders_Text_Supplier() As String
        Get
            Return ResourceManager.GetString("frmSaleHandsetTariffServiceProviders_Text_Supplier", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized string.
    '''</summary>
    Public Shared ReadOnly Property frmSaleItemEdit_Text() As String
        Get
            Return ResourceManager.GetString("frmSaleItemEdit_Text", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized string.
    '''</summary>
    Public Shared ReadOnly Property frmSaleLayaway_Text() As String
        Get
            Return ResourceManager.GetString("frmSaleLayaway_Text", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized string.
    '''</summary>
    Public Shared ReadOnly Property frmSaleNote_Text() As String
        Get
            Return ResourceManager.GetString("frmSaleNote_Text", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized string.
    '''</summary>
    Public Shared ReadOnly Property frmSalePipeLineDetail_Text() As String
        Get
            Return ResourceManager.GetString("frmSalePipeLineDetail_Text", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized string.
    '''</summary>
    Public Shared ReadOnly Property frmSaleReturn_DefaultLocationValidation() As String
        Get
            Return ResourceManager.GetString("frmSaleReturn_DefaultLocationValidation", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized string.
    '''</summary>
    Public Shared ReadOnly Property frmSaleReturnExchange_txt() As String
        Get
            Return ResourceManager.GetString("frmSaleReturnExchange_txt", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized string.
    '''</summary>
    Public Shared ReadOnly Property frmSaleReturnForChannel_Text() As String
        Get
            Return ResourceManager.GetString("frmSaleReturnForChannel_Text", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized string.
    '''</summary>
    Public Shared ReadOnly Property frmSaleSearch_Text() As String
        Get
            Return ResourceManager.GetString("frmSaleSearch_Text", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized string.
    '''</summary>
    Public Shared ReadOnly Property frmSaleTariffHandsetMatrix_Text() As String
        Get
            Return ResourceManager.GetString("frmSaleTariffHandsetMatrix_Text", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized string.
    '''</summary>
    Public Shared ReadOnly Property FrmSelectConnection_Text_Deal_Delete() As String
        Get
            Return ResourceManager.GetString("FrmSelectConnection_Text_Deal_Delete", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized string.
    '''</summary>
    Public Shared ReadOnly Property FrmSelectConnection_Text_Deal_Edit() As String
        Get
            Return ResourceManager.GetString("FrmSelectConnection_Text_Deal_Edit", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized string.
    '''</summary>
    Public Shared ReadOnly Property FrmSelectConnection_Text_Upgrade_Connection() As String
        Get
            Return ResourceManager.GetString("FrmSelectConnection_Text_Upgrade_Connection", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized string.
    '''</summary>
    Public Shared ReadOnly Property frmSupplierSearch_text() As String
        Get
            Return ResourceManager.GetString("frmSupplierSearch_text", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized string.
    '''</summary>
    Public Shared ReadOnly Property frmTarget_Text() As String
        Get
            Return ResourceManager.GetString("frmTarget_Text", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized string.
    '''</summary>
    Public Shared ReadOnly Property frmTariff_Text() As String
        Get
            Return ResourceManager.GetString("frmTariff_Text", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized string.
    '''</summary>
    Public Shared ReadOnly Property frmTrackableItemAdd_LocationValidate() As String
        Get
            Return ResourceManager.GetString("frmTrackableItemAdd_LocationValidate", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized string.
    '''</summary>
    Public Shared ReadOnly Property frmTrackableItemAdd_SupplierValidate() As String
        Get
            Return ResourceManager.GetString("frmTrackableItemAdd_SupplierValidate", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized string.
    '''</summary>
    Public Shared ReadOnly Property frmTrackableItemAdd_Text() As String
        Get
            Return ResourceManager.GetString("frmTrackableItemAdd_Text", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized string.
    '''</summary>
    Public Shared ReadOnly Property frmTrackableItemAdd_TrackableItemAddConfirm() As String
        Get
            Return ResourceManager.GetString("frmTrackableItemAdd_TrackableItemAddConfirm", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized string.
    '''</summary>
    Public Shared ReadOnly Property frmTrackableItemAdd_TrackableItemValidate() As String
        Get
            Return ResourceManager.GetString("frmTrackableItemAdd_TrackableItemValidate", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized string.
    '''</summary>
    Public Shared ReadOnly Property frmTrackableItemAdd_ValidateDataType() As String
        Get
            Return ResourceManager.GetString("frmTrackableItemAdd_ValidateDataType", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized string.
    '''</summary>
    Public Shared ReadOnly Property frmTrackableItemAdd_ValidateMaxLength() As String
        Get
            Return ResourceManager.GetString("frmTrackableItemAdd_ValidateMaxLength", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized string.
    '''</summary>
    Public Shared ReadOnly Property frmTrackableItemAdd_ValidateMinLength() As String
        Get
            Return ResourceManager.GetString("frmTrackableItemAdd_ValidateMinLength", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized string.
    '''</summary>
    Public Shared ReadOnly Property frmTrackableItemAdd_ValidateTrackableNumber() As String
        Get
            Return ResourceManager.GetString("frmTrackableItemAdd_ValidateTrackableNumber", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized string.
    '''</summary>
    Public Shared ReadOnly Property frmUserRightsValidate_Text() As String
        Get
            Return ResourceManager.GetString("frmUserRightsValidate_Text", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized string.
    '''</summary>
    Public Shared ReadOnly Property frmUserRightsValidate_VerifyPasswordFail() As String
        Get
            Return ResourceManager.GetString("frmUserRightsValidate_VerifyPasswordFail", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized string.
    '''</summary>
    Public Shared ReadOnly Property frmUserRightsValidate_VerifyPrivilagesFail() As String
        Get
            Return ResourceManager.GetString("frmUserRightsValidate_VerifyPrivilagesFail", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized string.
    '''</summary>
    Public Shared ReadOnly Property frmViewNote_Text() As String
        Get
            Return ResourceManager.GetString("frmViewNote_Text", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized string.
    '''</summary>
    Public Shared ReadOnly Property From_To_DateValidationMsg() As String
        Get
            Return ResourceManager.GetString("From_To_DateValidationMsg", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property funnel_add() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("funnel_add", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property funnel_delete() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("funnel_delete", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property funnel_preferences() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("funnel_preferences", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property gear_ok() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("gear_ok", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property Generate() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Generate", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property Generate_and_run_now() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Generate_and_run_now", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property generate_discrepancies() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("generate_discrepancies", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property Greeting2009_3() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Greeting2009_3", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property Greeting2009_4() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Greeting2009_4", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property Gretting2009() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Gretting2009", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property Gretting2009_2() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Gretting2009_2", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property hand_money() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("hand_money", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property hand_offer() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("hand_offer", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property help() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("help", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property help2() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("help2", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property history() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("history", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property history1() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("history1", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property home() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("home", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property home1() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("home1", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property icon_cancel() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("icon_cancel", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property icon_log() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("icon_log", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property Ignore() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Ignore", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property Import_leads_32x32() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Import-leads-32x32", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property import_product() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("import-product", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized string.
    '''</summary>
    Public Shared ReadOnly Property IncompleteOrderWarning_msg() As String
        Get
            Return ResourceManager.GetString("IncompleteOrderWarning_msg", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property index_delete() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("index_delete", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property index_new() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("index_new", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property index_preferences() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("index_preferences", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property Inprogress() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Inprogress", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized string.
    '''</summary>
    Public Shared ReadOnly Property InvalidInput_Msg() As String
        Get
            Return ResourceManager.GetString("InvalidInput_Msg", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized string.
    '''</summary>
    Public Shared ReadOnly Property InvalidItem_Msg() As String
        Get
            Return ResourceManager.GetString("InvalidItem_Msg", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized string.
    '''</summary>
    Public Shared ReadOnly Property InventoryUpdateFailed_Msg() As String
        Get
            Return ResourceManager.GetString("InventoryUpdateFailed_Msg", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property key_01_green() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("key_01_green", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property key_02_red() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("key_02_red", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property key_2_bg() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("key_2_bg", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property key_2_btn_maxiize() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("key_2_btn_maxiize", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property key_bg() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("key_bg", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property key_btn_minimize() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("key_btn_minimize", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property key1() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("key1", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property key11() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("key11", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property key32() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("key32", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property l_bg_c1() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("l_bg_c1", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property l_bg_c2() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("l_bg_c2", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property layaway() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("layaway", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property layaway1() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("layaway1", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized string.
    '''</summary>
    Public Shared ReadOnly Property lblPostCode() As String
        Get
            Return ResourceManager.GetString("lblPostCode", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property lead_source() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("lead_source", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property loading_animation() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("loading_animation", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property loading_pm() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("loading_pm", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property lock() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("lock", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property lock_ok() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("lock_ok", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property lock_open_idle() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("lock_open_idle", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property lock1() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("lock1", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property loding_circle() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("loding_circle", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property log_line_bg() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("log_line_bg", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property login_title() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("login_title", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property logo() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("logo", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property m_bullet() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("m_bullet", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property mail_forward() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("mail_forward", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property mail_merge_template() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("mail_merge_template", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property mail_write() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("mail_write", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property main_bg() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("main-bg", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property main_button_active() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("main-button-active", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property main_title_bg() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("main-title-bg", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property make_call__24x24() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("make_call__24x24", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property make_call_32x32() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("make_call_32x32", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property marketing_campain() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("marketing_campain", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property media_play_green_16X16_() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("media_play_green_16X16_", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property media_play_green_24X24_() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("media_play_green_24X24_", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property message_new_new() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("message-new-new", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized string.
    '''</summary>
    Public Shared ReadOnly Property MinimumMargin_Msg() As String
        Get
            Return ResourceManager.GetString("MinimumMargin_Msg", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property minus() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("minus", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property moneybag_euro() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("moneybag_euro", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property n_bullet_w() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("n_bullet_w", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property n_title_o() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("n_title_o", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property nav_down_green() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("nav_down_green", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property nav_down_red() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("nav_down_red", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property nav_left_red() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("nav_left_red", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property nav_right_green() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("nav_right_green", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property navigate_minus() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("navigate_minus", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property navigate_minus_24x24() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("navigate_minus 24x24", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property navigate_plus() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("navigate_plus", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property navigate_plus_24x24() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("navigate_plus 24x24", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property navigate_plus1() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("navigate_plus1", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property navigate_plus11() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("navigate_plus11", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property new_note() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("new_note", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property new_product() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("new-product", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property NewFormBg() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("NewFormBg", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property no_proof() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("no_proof", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property node() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("node", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property NoPictureAvailable() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("NoPictureAvailable", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized string.
    '''</summary>
    Public Shared ReadOnly Property Not_Exist_Msg() As String
        Get
            Return ResourceManager.GetString("Not_Exist_Msg", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property not_sent_24X24_1() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("not_sent_24X24_1", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property note() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("note", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property note_add() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("note_add", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property note_edit() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("note_edit", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property note_edit24x24() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("note_edit24x24", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property note_new() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("note_new", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property note_pinned() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("note_pinned", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property note_view() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("note_view", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
End Class
